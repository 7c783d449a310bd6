'Shown by "Connect to Xbox" when the boxes no longer give the address that Configure Settings stored
Public Class Dialog2

    Private Sub OkBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBut.Click
        Me.Close()
    End Sub
End Class
