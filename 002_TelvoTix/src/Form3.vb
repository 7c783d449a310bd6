Public Class Form3

    Private Sub GoBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoBut.Click
        WebBrowser1.Navigate(WebAddress.Text)
    End Sub

    'Form1 hid itself to open this window; it comes back when this one closes
    Private Sub Form3_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Form1.Show()
    End Sub
End Class
