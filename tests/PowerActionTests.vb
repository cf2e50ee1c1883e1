''' <summary>
''' Checks what the main window passes to the shutdown command for each power option, and how its
''' status label and buttons respond. Each test opens a window whose update check finds the current
''' version. It then acts through a button or a label click and reads the shutdown log through
''' Recorded, which waits up to five seconds because the command returns before it writes.
''' </summary>
Public Class PowerActionTests
    Inherits MainWindowTests

    ''' <summary>
    ''' Each row gives a radio button's Name in Panel1, the exact argument line the log must hold,
    ''' and the status text shown after Run. For example, Force_LogOff_Command must log the single
    ''' line "-l -f".
    ''' </summary>
    <Theory>
    <InlineData("Shutdown_Command", "-s", "Your PC will turn off in aproximatle 30 seconds ...")>
    <InlineData("Hibernate_Command", "-h", "Launching Hibernate Mode ...")>
    <InlineData("LogOff_Command", "-l", "Logging off from user account ... ")>
    <InlineData("Restart_Command", "-r", "Restarting your PC ...")>
    <InlineData("Registry_Restart_Command", "-g", "In order to reboot registry, PC will restart too.")>
    <InlineData("Force_LogOff_Command", "-l -f", "Forcing Log Off, Please wait...")>
    Public Sub Run_HandsTheCheckedOptionToShutdown(ByVal optionName As String, ByVal args As String, ByVal status As String)
        Dim form As StartUp_Form = ShowMainWindow(True)
        ' Controls(optionName) finds the control by its Name, so a renamed button gives Nothing
        ' and reading Checked throws NullReferenceException.
        CType(form.Panel1.Controls(optionName), RadioButton).Checked = True
        form.RunCommand_Button.PerformClick()
        Assert.Equal({args}, Recorded(1))
        Assert.Equal(status, form.Label3.Text)
        Assert.Equal(Color.Maroon, form.Label3.ForeColor)
        Assert.True(form.Abord_Command_Button.Enabled)
        Assert.False(form.RunCommand_Button.Enabled)
    End Sub

    <Fact>
    Public Sub Run_WithNoOption_RunsNothing()
        Dim form As StartUp_Form = ShowMainWindow(True)
        form.RunCommand_Button.PerformClick()
        ' With nothing checked, the log is never written, so Recorded(1) waits its full five
        ' seconds and returns an empty array.
        Assert.Empty(Recorded(1))
        Assert.True(form.RunCommand_Button.Enabled)
        Assert.False(form.Abord_Command_Button.Enabled)
    End Sub

    <Fact>
    Public Sub Abord_AfterRun_CancelsAndClearsEveryOption()
        Dim form As StartUp_Form = ShowMainWindow(True)
        form.Force_LogOff_Command.Checked = True
        form.RunCommand_Button.PerformClick()
        Recorded(1) ' waits for -l -f, so that the log holds Run before Abord
        form.Abord_Command_Button.PerformClick()
        Assert.Equal({"-l -f", "-a"}, Recorded(2))
        Assert.Equal("No Running Commands ...", form.Label3.Text)
        Assert.Equal(Color.Black, form.Label3.ForeColor)
        Assert.True(form.RunCommand_Button.Enabled)
        Assert.False(form.Abord_Command_Button.Enabled)
        ' Abord must clear every radio button in Panel1, not only the one that ran.
        Assert.DoesNotContain(form.Panel1.Controls.OfType(Of RadioButton)(), Function(r) r.Checked)
    End Sub

    <Fact>
    Public Sub VersionLabel_AbortsAndShowsEasterEgg()
        Dim form As StartUp_Form = ShowMainWindow(True)
        ' A Label has no PerformClick, so ClickOn invokes its protected OnClick through
        ' reflection.
        ClickOn(form.Label5)
        Assert.Equal({"-a"}, Recorded(1))
        Assert.Equal("Easter Egg found, Contact us for reward ;)", form.Label2.Text)
    End Sub

End Class
