'The About window shared with 001_WeldaVel (AboutBox1), which Form1 hides itself to show
Public Class About
    Inherits AboutBox1

    Private Sub About_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Form1.Show()
    End Sub
End Class
