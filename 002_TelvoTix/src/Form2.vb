Public Class Form2

    'Builds the Xbox's FTP address from the boxes on Form1
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'A folder name typed into gnc is used instead of the one picked in gn
        Dim folder As String = Form1.gn.Text
        If Form1.gnc.Text <> "" Then
            folder = Form1.gnc.Text
        End If
        Address.Text = "ftp://" & Form1.user.Text & ":" & Form1.pass.Text & "@" & Form1.ip.Text & "/" & Form1.ComboBox1.Text & Form1.games & "/" & folder & "/maps"
    End Sub

    Private Sub ConnectBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConnectBut.Click
        Form1.xboxwb.Navigate(Address.Text)
        Me.Close()
    End Sub
End Class
