<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class faq
    Inherits System.Windows.Forms.Form

    'Opened by a click on the help picture of StartUp_Form.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox1.Location = New System.Drawing.Point(12, 12)
        Me.TextBox1.Multiline = true
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = true
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(400, 250)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = "What does each option run?" & vbCrLf & _
            "Run hands the checked option to the Windows shutdown command: Shutdown runs shutdown -s, Hibernate shutdown -h, Log Off shutdown -l, Restart shutdown -r, Registry Restart shutdown -g and Force Log Off shutdown -l -f." & vbCrLf & vbCrLf & _
            "What does Abord do?" & vbCrLf & _
            "It runs shutdown -a, which cancels only a countdown that is still pending. It then enables Run again and clears the options." & vbCrLf & vbCrLf & _
            "What does the update check compare?" & vbCrLf & _
            "At start and from Program > Check Updates, the version file on the Example Software site is read: if it is the running program's version, you run the latest version; otherwise a new version is reported."
        '
        'faq
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(424, 274)
        Me.Controls.Add(Me.TextBox1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = false
        Me.MinimizeBox = false
        Me.Name = "faq"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FAQ"
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

End Class
