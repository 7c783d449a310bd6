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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SaveBut = New System.Windows.Forms.Button
        Me.CancelBut = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.GameName = New System.Windows.Forms.TextBox
        Me.YesRad = New System.Windows.Forms.RadioButton
        Me.NoRad = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.OkBut = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'SaveBut
        '
        Me.SaveBut.Location = New System.Drawing.Point(167, 104)
        Me.SaveBut.Name = "SaveBut"
        Me.SaveBut.Size = New System.Drawing.Size(75, 23)
        Me.SaveBut.TabIndex = 0
        Me.SaveBut.Text = "Save"
        Me.SaveBut.UseVisualStyleBackColor = True
        '
        'CancelBut
        '
        Me.CancelBut.Location = New System.Drawing.Point(248, 104)
        Me.CancelBut.Name = "CancelBut"
        Me.CancelBut.Size = New System.Drawing.Size(75, 23)
        Me.CancelBut.TabIndex = 1
        Me.CancelBut.Text = "Cancel"
        Me.CancelBut.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(230, 52)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Halo 2 Folder name (EG: Halo 2; Halo 2 Clean; " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Halo 2 Modded; etc.)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please Type them he" & _
            "re:"
        '
        'GameName
        '
        Me.GameName.Location = New System.Drawing.Point(135, 41)
        Me.GameName.Name = "GameName"
        Me.GameName.Size = New System.Drawing.Size(189, 20)
        Me.GameName.TabIndex = 3
        '
        'YesRad
        '
        Me.YesRad.AutoSize = True
        Me.YesRad.Location = New System.Drawing.Point(236, 81)
        Me.YesRad.Name = "YesRad"
        Me.YesRad.Size = New System.Drawing.Size(43, 17)
        Me.YesRad.TabIndex = 4
        Me.YesRad.TabStop = True
        Me.YesRad.Text = "Yes"
        Me.YesRad.UseVisualStyleBackColor = True
        '
        'NoRad
        '
        Me.NoRad.AutoSize = True
        Me.NoRad.Location = New System.Drawing.Point(285, 81)
        Me.NoRad.Name = "NoRad"
        Me.NoRad.Size = New System.Drawing.Size(39, 17)
        Me.NoRad.TabIndex = 5
        Me.NoRad.TabStop = True
        Me.NoRad.Text = "No"
        Me.NoRad.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(220, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Hide the ""Delete All Saved Settings"" Button: "
        '
        'OkBut
        '
        Me.OkBut.Location = New System.Drawing.Point(90, 105)
        Me.OkBut.Name = "OkBut"
        Me.OkBut.Size = New System.Drawing.Size(71, 22)
        Me.OkBut.TabIndex = 7
        Me.OkBut.Text = "Ok"
        Me.OkBut.UseVisualStyleBackColor = True
        '
        'Dialog1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(336, 137)
        Me.Controls.Add(Me.OkBut)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.NoRad)
        Me.Controls.Add(Me.YesRad)
        Me.Controls.Add(Me.GameName)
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
    Friend WithEvents GameName As System.Windows.Forms.TextBox
    Friend WithEvents YesRad As System.Windows.Forms.RadioButton
    Friend WithEvents NoRad As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OkBut As System.Windows.Forms.Button
End Class
