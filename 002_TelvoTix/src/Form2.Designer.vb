<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Address = New System.Windows.Forms.TextBox
        Me.ConnectBut = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Xbox FTP Address:"
        '
        'Address
        '
        Me.Address.Location = New System.Drawing.Point(12, 35)
        Me.Address.Name = "Address"
        Me.Address.ReadOnly = True
        Me.Address.Size = New System.Drawing.Size(360, 20)
        Me.Address.TabIndex = 1
        '
        'ConnectBut
        '
        Me.ConnectBut.Location = New System.Drawing.Point(297, 65)
        Me.ConnectBut.Name = "ConnectBut"
        Me.ConnectBut.Size = New System.Drawing.Size(75, 23)
        Me.ConnectBut.TabIndex = 2
        Me.ConnectBut.Text = "Connect"
        Me.ConnectBut.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AcceptButton = Me.ConnectBut
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 100)
        Me.Controls.Add(Me.ConnectBut)
        Me.Controls.Add(Me.Address)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.Text = "Connect"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Address As System.Windows.Forms.TextBox
    Friend WithEvents ConnectBut As System.Windows.Forms.Button
End Class
