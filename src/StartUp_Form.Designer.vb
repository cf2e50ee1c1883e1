<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StartUp_Form
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StartUp_Form))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Force_LogOff_Command = New System.Windows.Forms.RadioButton()
        Me.Registry_Restart_Command = New System.Windows.Forms.RadioButton()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LogOff_Command = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Hibernate_Command = New System.Windows.Forms.RadioButton()
        Me.Abord_Command_Button = New System.Windows.Forms.Button()
        Me.Restart_Command = New System.Windows.Forms.RadioButton()
        Me.RunCommand_Button = New System.Windows.Forms.Button()
        Me.Shutdown_Command = New System.Windows.Forms.RadioButton()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.OvalShape3 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MainMenu = New System.Windows.Forms.MenuStrip()
        Me.ProgramMenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FreeUsefulProgramsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.VersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportBugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContactUsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.OvalShape1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Panel1.SuspendLayout
        CType(Me.PictureBox2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.MainMenu.SuspendLayout
        Me.SuspendLayout
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Force_LogOff_Command)
        Me.Panel1.Controls.Add(Me.Registry_Restart_Command)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.LogOff_Command)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Hibernate_Command)
        Me.Panel1.Controls.Add(Me.Abord_Command_Button)
        Me.Panel1.Controls.Add(Me.Restart_Command)
        Me.Panel1.Controls.Add(Me.RunCommand_Button)
        Me.Panel1.Controls.Add(Me.Shutdown_Command)
        Me.Panel1.Controls.Add(Me.ShapeContainer2)
        Me.Panel1.Location = New System.Drawing.Point(12, 68)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(523, 159)
        Me.Panel1.TabIndex = 2
        '
        'Force_LogOff_Command
        '
        Me.Force_LogOff_Command.AutoSize = true
        Me.Force_LogOff_Command.Location = New System.Drawing.Point(261, 40)
        Me.Force_LogOff_Command.Name = "Force_LogOff_Command"
        Me.Force_LogOff_Command.Size = New System.Drawing.Size(95, 17)
        Me.Force_LogOff_Command.TabIndex = 13
        Me.Force_LogOff_Command.TabStop = true
        Me.Force_LogOff_Command.Text = "Force Log Off"
        Me.Force_LogOff_Command.UseVisualStyleBackColor = true
        '
        'Registry_Restart_Command
        '
        Me.Registry_Restart_Command.AutoSize = true
        Me.Registry_Restart_Command.Location = New System.Drawing.Point(150, 40)
        Me.Registry_Restart_Command.Name = "Registry_Restart_Command"
        Me.Registry_Restart_Command.Size = New System.Drawing.Size(105, 17)
        Me.Registry_Restart_Command.TabIndex = 12
        Me.Registry_Restart_Command.TabStop = true
        Me.Registry_Restart_Command.Text = "Registry Restart"
        Me.Registry_Restart_Command.UseVisualStyleBackColor = true
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Gainsboro
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.ErrorImage = CType(resources.GetObject("PictureBox2.ErrorImage"),System.Drawing.Image)
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"),System.Drawing.Image)
        Me.PictureBox2.InitialImage = CType(resources.GetObject("PictureBox2.InitialImage"),System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(27, 31)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 10
        Me.PictureBox2.TabStop = false
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Gainsboro
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.ErrorImage = CType(resources.GetObject("PictureBox1.ErrorImage"),System.Drawing.Image)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"),System.Drawing.Image)
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"),System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(491, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(27, 31)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = false
        '
        'Label4
        '
        Me.Label4.AutoSize = true
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Semibold", 8.75!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(371, 139)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(123, 15)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Verifyng update file ..."
        '
        'LogOff_Command
        '
        Me.LogOff_Command.AutoSize = true
        Me.LogOff_Command.Location = New System.Drawing.Point(345, 17)
        Me.LogOff_Command.Name = "LogOff_Command"
        Me.LogOff_Command.Size = New System.Drawing.Size(64, 17)
        Me.LogOff_Command.TabIndex = 9
        Me.LogOff_Command.TabStop = true
        Me.LogOff_Command.Text = "Log Off"
        Me.LogOff_Command.UseVisualStyleBackColor = true
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Semibold", 8.75!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(4, 139)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(133, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "No Runnig Commads ..."
        '
        'Hibernate_Command
        '
        Me.Hibernate_Command.AutoSize = true
        Me.Hibernate_Command.Location = New System.Drawing.Point(263, 17)
        Me.Hibernate_Command.Name = "Hibernate_Command"
        Me.Hibernate_Command.Size = New System.Drawing.Size(76, 17)
        Me.Hibernate_Command.TabIndex = 8
        Me.Hibernate_Command.TabStop = true
        Me.Hibernate_Command.Text = "Hibernate"
        Me.Hibernate_Command.UseVisualStyleBackColor = true
        '
        'Abord_Command_Button
        '
        Me.Abord_Command_Button.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Abord_Command_Button.Enabled = false
        Me.Abord_Command_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Abord_Command_Button.Location = New System.Drawing.Point(278, 77)
        Me.Abord_Command_Button.Name = "Abord_Command_Button"
        Me.Abord_Command_Button.Size = New System.Drawing.Size(115, 34)
        Me.Abord_Command_Button.TabIndex = 3
        Me.Abord_Command_Button.Text = "Abord"
        Me.Abord_Command_Button.UseVisualStyleBackColor = false
        '
        'Restart_Command
        '
        Me.Restart_Command.AutoSize = true
        Me.Restart_Command.Location = New System.Drawing.Point(196, 17)
        Me.Restart_Command.Name = "Restart_Command"
        Me.Restart_Command.Size = New System.Drawing.Size(61, 17)
        Me.Restart_Command.TabIndex = 8
        Me.Restart_Command.TabStop = true
        Me.Restart_Command.Text = "Restart"
        Me.Restart_Command.UseVisualStyleBackColor = true
        '
        'RunCommand_Button
        '
        Me.RunCommand_Button.BackColor = System.Drawing.SystemColors.ControlLight
        Me.RunCommand_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RunCommand_Button.Location = New System.Drawing.Point(127, 77)
        Me.RunCommand_Button.Name = "RunCommand_Button"
        Me.RunCommand_Button.Size = New System.Drawing.Size(115, 34)
        Me.RunCommand_Button.TabIndex = 2
        Me.RunCommand_Button.Text = "Run"
        Me.RunCommand_Button.UseVisualStyleBackColor = false
        '
        'Shutdown_Command
        '
        Me.Shutdown_Command.AutoSize = true
        Me.Shutdown_Command.Location = New System.Drawing.Point(111, 17)
        Me.Shutdown_Command.Name = "Shutdown_Command"
        Me.Shutdown_Command.Size = New System.Drawing.Size(79, 17)
        Me.Shutdown_Command.TabIndex = 6
        Me.Shutdown_Command.TabStop = true
        Me.Shutdown_Command.Text = "Shutdown"
        Me.Shutdown_Command.UseVisualStyleBackColor = true
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.OvalShape3, Me.OvalShape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(521, 157)
        Me.ShapeContainer2.TabIndex = 11
        Me.ShapeContainer2.TabStop = false
        '
        'OvalShape3
        '
        Me.OvalShape3.BackColor = System.Drawing.Color.LightGray
        Me.OvalShape3.FillGradientColor = System.Drawing.Color.Gainsboro
        Me.OvalShape3.Location = New System.Drawing.Point(471, -36)
        Me.OvalShape3.Name = "OvalShape3"
        Me.OvalShape3.SelectionColor = System.Drawing.Color.LightGray
        Me.OvalShape3.Size = New System.Drawing.Size(97, 85)
        '
        'OvalShape2
        '
        Me.OvalShape2.Location = New System.Drawing.Point(-51, -34)
        Me.OvalShape2.Name = "OvalShape2"
        Me.OvalShape2.Size = New System.Drawing.Size(97, 85)
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Location = New System.Drawing.Point(166, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(219, 25)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Shutdown Control Panel"
        '
        'MainMenu
        '
        Me.MainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProgramMenuToolStripMenuItem, Me.AboutToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MainMenu.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu.Name = "MainMenu"
        Me.MainMenu.Size = New System.Drawing.Size(547, 24)
        Me.MainMenu.TabIndex = 4
        Me.MainMenu.Text = "Menu"
        '
        'ProgramMenuToolStripMenuItem
        '
        Me.ProgramMenuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CheckUpdatesToolStripMenuItem, Me.ToolStripSeparator1})
        Me.ProgramMenuToolStripMenuItem.Name = "ProgramMenuToolStripMenuItem"
        Me.ProgramMenuToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.ProgramMenuToolStripMenuItem.Text = "Program"
        '
        'CheckUpdatesToolStripMenuItem
        '
        Me.CheckUpdatesToolStripMenuItem.Name = "CheckUpdatesToolStripMenuItem"
        Me.CheckUpdatesToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.CheckUpdatesToolStripMenuItem.Text = "Check Updates"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(150, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FreeUsefulProgramsToolStripMenuItem, Me.ProgramToolStripMenuItem, Me.ToolStripSeparator2, Me.VersionToolStripMenuItem})
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'FreeUsefulProgramsToolStripMenuItem
        '
        Me.FreeUsefulProgramsToolStripMenuItem.Name = "FreeUsefulProgramsToolStripMenuItem"
        Me.FreeUsefulProgramsToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.FreeUsefulProgramsToolStripMenuItem.Text = "Example Software"
        '
        'ProgramToolStripMenuItem
        '
        Me.ProgramToolStripMenuItem.Name = "ProgramToolStripMenuItem"
        Me.ProgramToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.ProgramToolStripMenuItem.Text = "Program"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(183, 6)
        '
        'VersionToolStripMenuItem
        '
        Me.VersionToolStripMenuItem.Name = "VersionToolStripMenuItem"
        Me.VersionToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.VersionToolStripMenuItem.Text = "Version"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReportBugToolStripMenuItem, Me.ContactUsToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'ReportBugToolStripMenuItem
        '
        Me.ReportBugToolStripMenuItem.Name = "ReportBugToolStripMenuItem"
        Me.ReportBugToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.ReportBugToolStripMenuItem.Text = "Report Bug"
        '
        'ContactUsToolStripMenuItem
        '
        Me.ContactUsToolStripMenuItem.Name = "ContactUsToolStripMenuItem"
        Me.ContactUsToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.ContactUsToolStripMenuItem.Text = "Contact Us"
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.Location = New System.Drawing.Point(150, 241)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(247, 17)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Copyright  2013 - Example Software"
        '
        'Label5
        '
        Me.Label5.AutoSize = true
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Semibold", 8.75!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label5.Location = New System.Drawing.Point(489, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 15)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "1.0.0.4"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.OvalShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(547, 262)
        Me.ShapeContainer1.TabIndex = 7
        Me.ShapeContainer1.TabStop = false
        '
        'OvalShape1
        '
        Me.OvalShape1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.OvalShape1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.OvalShape1.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.OvalShape1.BorderWidth = 3
        Me.OvalShape1.Location = New System.Drawing.Point(150, -15)
        Me.OvalShape1.Name = "OvalShape1"
        Me.OvalShape1.Size = New System.Drawing.Size(247, 130)
        '
        'StartUp_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(547, 262)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.MainMenu)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.MainMenuStrip = Me.MainMenu
        Me.MaximizeBox = false
        Me.Name = "StartUp_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Shutdown Control Panel"
        Me.Panel1.ResumeLayout(false)
        Me.Panel1.PerformLayout
        CType(Me.PictureBox2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).EndInit
        Me.MainMenu.ResumeLayout(false)
        Me.MainMenu.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RunCommand_Button As System.Windows.Forms.Button
    Friend WithEvents Abord_Command_Button As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents ProgramMenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FreeUsefulProgramsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgramToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VersionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportBugToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContactUsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LogOff_Command As System.Windows.Forms.RadioButton
    Friend WithEvents Hibernate_Command As System.Windows.Forms.RadioButton
    Friend WithEvents Restart_Command As System.Windows.Forms.RadioButton
    Friend WithEvents Shutdown_Command As System.Windows.Forms.RadioButton
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents OvalShape1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents OvalShape3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Force_LogOff_Command As System.Windows.Forms.RadioButton
    Friend WithEvents Registry_Restart_Command As System.Windows.Forms.RadioButton

End Class
