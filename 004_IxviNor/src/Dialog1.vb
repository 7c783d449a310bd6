Public Class Dialog1

    Private Sub CancelBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBut.Click
        Me.Close()
    End Sub

    'Adds the typed name to the game folder list and keeps it; Form1_Load puts it back in this box
    Private Sub SaveBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveBut.Click
        Form1.NameGames.Items.Add(GameNames.Text)
        My.Settings.TextSave = GameNames.Text
    End Sub

    Private Sub OkBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBut.Click
        Me.Close()
    End Sub
End Class
