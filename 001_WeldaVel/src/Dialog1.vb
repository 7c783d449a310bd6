''' <summary>
''' Dialog that adds the typed game name to Form1's GameDir list and stores it as OptGameSave;
''' Cancel and OK only close it.
''' </summary>
Public Class Dialog1

    Private Sub CancelBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBut.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The dialog stays open after saving; repeated saves add duplicate list entries, while the
    ''' setting keeps just the latest name.
    ''' </summary>
    Private Sub SaveBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveBut.Click
        Form1.GameDir.Items.Add(GameName.Text)
        My.Settings.OptGameSave = GameName.Text
    End Sub

    Private Sub OkBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBut.Click
        Me.Close()
    End Sub
End Class
