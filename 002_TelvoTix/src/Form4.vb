Public Class Form4

    Private Sub CloseBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseBut.Click
        Me.Close()
    End Sub
End Class
