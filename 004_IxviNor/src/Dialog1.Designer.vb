<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog1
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
        Me.SaveBut = New System.Windows.Forms.Button
        Me.CancelBut = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.GameNames = New System.Windows.Forms.TextBox
        Me.OkBut = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'SaveBut
        '
        Me.SaveBut.Location = New System.Drawing.Point(167, 70)
        Me.SaveBut.Name = "SaveBut"
        Me.SaveBut.Size = New System.Drawing.Size(75, 23)
        Me.SaveBut.TabIndex = 2
        Me.SaveBut.Text = "Save"
        Me.SaveBut.UseVisualStyleBackColor = True
        '
        'CancelBut
        '
        Me.CancelBut.Location = New System.Drawing.Point(248, 70)
        Me.CancelBut.Name = "CancelBut"
        Me.CancelBut.Size = New System.Drawing.Size(75, 23)
        Me.CancelBut.TabIndex = 3
        Me.CancelBut.Text = "Cancel"
        Me.CancelBut.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Name of Game Folder, please type it here:"
        '
        'GameNames
        '
        Me.GameNames.Location = New System.Drawing.Point(15, 35)
        Me.GameNames.Name = "GameNames"
        Me.GameNames.Size = New System.Drawing.Size(308, 20)
        Me.GameNames.TabIndex = 1
        '
        'OkBut
        '
        Me.OkBut.Location = New System.Drawing.Point(90, 71)
        Me.OkBut.Name = "OkBut"
        Me.OkBut.Size = New System.Drawing.Size(71, 22)
        Me.OkBut.TabIndex = 4
        Me.OkBut.Text = "Ok"
        Me.OkBut.UseVisualStyleBackColor = True
        '
        'Dialog1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(336, 105)
        Me.Controls.Add(Me.OkBut)
        Me.Controls.Add(Me.GameNames)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CancelBut)
        Me.Controls.Add(Me.SaveBut)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Options"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SaveBut As System.Windows.Forms.Button
    Friend WithEvents CancelBut As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GameNames As System.Windows.Forms.TextBox
    Friend WithEvents OkBut As System.Windows.Forms.Button
End Class
