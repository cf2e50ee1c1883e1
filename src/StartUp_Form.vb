' Runs Windows shutdown.exe commands chosen on the form and checks online for a newer build. The
' run and abort handlers work as a pair, each enabling the other's button and setting the Label3
' status text. The load handler and the update menu item both download a version text file and
' compare it with Application.ProductVersion, writing the outcome to Label4. The load handler also
' writes it to the window title, while the menu item uses message boxes. The remaining handlers
' open web pages or other forms.
Imports System.Net
Imports System.IO


Public Class StartUp_Form

    ''' <summary>
    ''' Tests each option separately, in the order shutdown, hibernate, log off, restart, registry
    ''' restart, forced log off. Every checked option starts its own shutdown.exe call, and all of
    ''' them set Label3. If none is checked, nothing runs and the buttons stay as they are.
    ''' </summary>
    Private Sub RunCommand_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RunCommand_Button.Click

        If Shutdown_Command.Checked = True Then
            ' Shell returns without waiting, so the UI updates at once. Without a /t value,
            ' shutdown -s waits about 30 seconds, which is the window the status text and the
            ' abort button depend on.
            Shell("shutdown -s", AppWinStyle.MinimizedFocus)
            Abord_Command_Button.Enabled = True
            RunCommand_Button.Enabled = False
            Label3.ForeColor = Color.Maroon
            Label3.Text = "Your PC will turn off in aproximatle 30 seconds ..."

        End If

        If Hibernate_Command.Checked = True Then
            ' Hibernation starts at once with no timeout. The abort button still becomes enabled
            ' here, but shutdown -a has no pending timer to cancel.
            Shell("shutdown -h", AppWinStyle.MinimizedFocus)
            Abord_Command_Button.Enabled = True
            RunCommand_Button.Enabled = False
            Label3.ForeColor = Color.Maroon
            Label3.Text = "Launching Hibernate Mode ..."

        End If

        If LogOff_Command.Checked = True Then
            Shell("shutdown -l", AppWinStyle.MinimizedFocus)
            Abord_Command_Button.Enabled = True
            RunCommand_Button.Enabled = False
            Label3.ForeColor = Color.Maroon
            Label3.Text = "Logging off from user account ... "

        End If

        If Restart_Command.Checked = True Then
            Shell("shutdown -r", AppWinStyle.MinimizedFocus)
            Abord_Command_Button.Enabled = True
            RunCommand_Button.Enabled = False
            Label3.ForeColor = Color.Maroon
            Label3.Text = "Restarting your PC ..."

        End If

        If Registry_Restart_Command.Checked = True Then
            ' shutdown -g does a full shutdown and restart, then restarts registered applications.
            ' Like -s and -r, it uses the default timeout, so it can be aborted.
            Shell("shutdown -g", AppWinStyle.MinimizedFocus)
            Abord_Command_Button.Enabled = True
            RunCommand_Button.Enabled = False
            Label3.ForeColor = Color.Maroon
            Label3.Text = "In order to reboot registry, PC will restart too."

        End If

        If Force_LogOff_Command.Checked = True Then
            ' -f closes running applications without prompting them to save, so the log off cannot
            ' be held up by an open program.
            Shell("shutdown -l -f", AppWinStyle.MinimizedFocus)
            Abord_Command_Button.Enabled = True
            RunCommand_Button.Enabled = False
            Label3.ForeColor = Color.Maroon
            Label3.Text = "Forcing Log Off, Please wait..."

        End If

    End Sub
    ''' <summary>
    ''' Cancels a pending timed shutdown or restart with shutdown -a. It then restores the idle
    ''' state: run enabled, abort disabled, black status text and every option cleared, so the next
    ''' run starts with no selection.
    ''' </summary>
    Private Sub Abord_Command_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Abord_Command_Button.Click

        Shell("shutdown -a", AppWinStyle.MinimizedFocus)
        Abord_Command_Button.Enabled = False
        RunCommand_Button.Enabled = True
        Label3.ForeColor = Color.Black
        Label3.Text = "No Running Commands ..."
        Shutdown_Command.Checked = False
        Restart_Command.Checked = False
        LogOff_Command.Checked = False
        Hibernate_Command.Checked = False
        Registry_Restart_Command.Checked = False
        Force_LogOff_Command.Checked = False
 
    End Sub

    ''' <summary>
    ''' Does the same download and compare as the update menu item, but reports through Label4 and
    ''' the title bar only. When no network is available, the title is left as designed.
    ''' </summary>
    Private Sub StartUp_Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ProgramToolStripMenuItem.Enabled = True
        If My.Computer.Network.IsAvailable Then
            Me.Text = "Shutdown Control Panel - Checking Updates"
            Dim MyVersion As String
            Dim OnlineVersion As String
            Try
                ' GetResponse throws WebException for DNS, connection and HTTP error failures.
                ' Those are the only failures caught here, and each one ends the check with the
                ' title reset.
                Dim myWebRequest As HttpWebRequest = HttpWebRequest.Create("http://software.example/programs/shutdown_c_panel/new_version/version.txt")
                Dim myhttpWebResponse As HttpWebResponse = myWebRequest.GetResponse()
                Dim myWebSource As New StreamReader(myhttpWebResponse.GetResponseStream())
                OnlineVersion = myWebSource.ReadToEnd()
                myWebSource.Close()
            Catch ex As WebException
                Label4.Text = "Update check failed!"
                Me.Text = "Shutdown Control Panel"
                Exit Sub
            End Try
            MyVersion = Application.ProductVersion
            ' The downloaded text, trimmed, must be the running ProductVersion to count as up to
            ' date. Any other text, including an empty file, counts as a newer version.
            If OnlineVersion.Trim() = MyVersion Then
                Label4.Text = "Running latest version"
                Label4.ForeColor = Color.Black
                Me.Text = "Shutdown Control Panel"

            Else
                Label4.ForeColor = Color.Brown
                Label4.Text = "New version available"
                New_Version_Available.Show()
                Me.Text = "Shutdown Control Panel - New Version available"

            End If

        Else
            Label4.Text = "Network not available!"

        End If
    End Sub

    ''' <summary>
    ''' Same download and comparison as the load handler. Results and failures go to message boxes,
    ''' and the window title is not touched.
    ''' </summary>
    Private Sub CheckUpdatesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckUpdatesToolStripMenuItem.Click
        If My.Computer.Network.IsAvailable Then
            Dim MyVersion As String
            Dim OnlineVersion As String
            Try
                Dim myWebRequest As HttpWebRequest = HttpWebRequest.Create("http://software.example/programs/shutdown_c_panel/new_version/version.txt")
                Dim myhttpWebResponse As HttpWebResponse = myWebRequest.GetResponse()
                Dim myWebSource As New StreamReader(myhttpWebResponse.GetResponseStream())
                OnlineVersion = myWebSource.ReadToEnd()
                myWebSource.Close()
            Catch ex As WebException
                MessageBox.Show("The update server could not be reached. Please retry checking for updates later!", "Quaverex Updater v1.0beta (BelviLin)", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try
            MyVersion = Application.ProductVersion
            If OnlineVersion.Trim() = MyVersion Then
                Label4.Text = "Running latest version"
                Label4.ForeColor = Color.Black
                MessageBox.Show("No new updates available for download", "Quaverex Updater v1.0beta (BelviLin)", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Else
                Label4.ForeColor = Color.Brown
                Label4.Text = "New version available"
                New_Version_Available.Show()
            End If

        Else
            MessageBox.Show("In order to check something on internet, this computer needs to be connected to Local or Wireless network. Please check network and retry checking for updates!", "Quaverex Network Plug-In v1.2beta (BelviLin)", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End If

    End Sub

    Private Sub FreeUsefulProgramsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FreeUsefulProgramsToolStripMenuItem.Click
        ' On .NET Framework, Process.Start with a URL hands it to the shell, which opens the
        ' default browser.
        Process.Start("http://software.example")

    End Sub

    Private Sub VersionToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VersionToolStripMenuItem.Click
        ' Shows a fixed string, independent of the ProductVersion value that the update check
        ' compares.
        MsgBox("1.0.0.3")

    End Sub

    Private Sub ReportBugToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportBugToolStripMenuItem.Click
        Process.Start("http://software.example/report-bug")

    End Sub

    Private Sub ContactUsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactUsToolStripMenuItem.Click
        Process.Start("http://software.example/contact-us")

    End Sub
    Private Sub ProgramToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProgramToolStripMenuItem.Click
        MessageBox.Show("Shutdown Control Panel - It's a freeware program that helps you to shutdown, restart, hibernate or log of. Version: 1.0.0.3", "Program Info", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' Hidden handler that also sends shutdown -a, cancelling any pending timed shutdown. It does
    ''' not reset the buttons, the Label3 text or the options as the abort button does.
    ''' </summary>
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        Shell("shutdown -a", AppWinStyle.MinimizedFocus)
        Label2.Text = "Easter Egg found, Contact us for reward ;)"

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Process.Start("http://software.example/html/contact_mail.htm")

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Opens the default instance of the faq form without blocking, so this form stays usable.
        faq.Show()


    End Sub

End Class
