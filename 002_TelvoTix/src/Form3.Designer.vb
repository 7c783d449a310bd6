<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.WebAddress = New System.Windows.Forms.TextBox
        Me.GoBut = New System.Windows.Forms.Button
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.SuspendLayout()
        '
        'WebAddress
        '
        Me.WebAddress.Location = New System.Drawing.Point(12, 12)
        Me.WebAddress.Name = "WebAddress"
        Me.WebAddress.Size = New System.Drawing.Size(519, 20)
        Me.WebAddress.TabIndex = 0
        '
        'GoBut
        '
        Me.GoBut.Location = New System.Drawing.Point(537, 10)
        Me.GoBut.Name = "GoBut"
        Me.GoBut.Size = New System.Drawing.Size(75, 23)
        Me.GoBut.TabIndex = 1
        Me.GoBut.Text = "Go"
        Me.GoBut.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.Location = New System.Drawing.Point(12, 39)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(600, 390)
        Me.WebBrowser1.TabIndex = 2
        '
        'Form3
        '
        Me.AcceptButton = Me.GoBut
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 441)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.GoBut)
        Me.Controls.Add(Me.WebAddress)
        Me.Name = "Form3"
        Me.Text = "Web Browser"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WebAddress As System.Windows.Forms.TextBox
    Friend WithEvents GoBut As System.Windows.Forms.Button
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
End Class
