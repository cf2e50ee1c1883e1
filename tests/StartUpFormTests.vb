''' <summary>
''' Checks the main window's title, update label and update dialogs against the version file on the
''' local server. ShowMainWindow(True) serves Label5's text, so the check finds the current version.
''' An empty file counts as a newer version, and a missing file answers 404, which is reported as a
''' failed check or an unreachable server. ServeVersion can change the file after the window opens,
''' so a menu check can get a different answer than the startup check did. MessageBoxOf returns the
''' caption and text of the box it closes.
''' </summary>
Public Class StartUpFormTests
    Inherits MainWindowTests

    <Fact>
    Public Sub Start_OpensTitledAndFindsItsVersionOnline()
        Dim form As StartUp_Form = ShowMainWindow(True)
        Assert.Equal("Shutdown Control Panel", form.Text)
        Assert.Equal("Running latest version", form.Label4.Text)
        Assert.False(IsOpen(Of New_Version_Available)())
    End Sub

    <Fact>
    Public Sub Start_WithEmptyVersionFile_ReportsNewVersion()
        Dim form As StartUp_Form = ShowMainWindow(False)
        Assert.Equal("New version available", form.Label4.Text)
        Assert.Equal("Shutdown Control Panel - New Version available", form.Text)
        Assert.True(IsOpen(Of New_Version_Available)())
    End Sub

    <Fact>
    Public Sub Start_WithoutVersionFile_OpensAndSaysCheckFailed()
        Dim form As New StartUp_Form()
        ' The file is removed before Show because the test expects the window to check for updates
        ' when it is shown.
        ServeVersion(Nothing)
        form.Show()
        Assert.Equal("Update check failed!", form.Label4.Text)
        Assert.Equal("Shutdown Control Panel", form.Text)
    End Sub

    <Fact>
    Public Sub CheckUpdates_WithoutVersionFile_SaysServerNotReached()
        Dim form As StartUp_Form = ShowMainWindow(True)
        ' The startup check already saw the current version, so only the menu check meets the 404.
        ServeVersion(Nothing)
        Assert.Equal({"Quaverex Updater v1.0beta (BelviLin)", "The update server could not be reached. Please retry checking for updates later!"},
                     MessageBoxOf(Sub() form.CheckUpdatesToolStripMenuItem.PerformClick()))
    End Sub

    <Fact>
    Public Sub CheckUpdates_WithLatestVersion_SaysNoUpdatesEachTime()
        ' Under Mono an unclosed response keeps its connection, and only two are allowed: the third check
        ' in a row answers only if each check closes its response.
        Dim form As StartUp_Form = ShowMainWindow(True)
        For i As Integer = 1 To 3
            ' Index 1 of the array that MessageBoxOf returns is the message text, and index 0 is
            ' the caption.
            Assert.Equal("No new updates available for download", MessageBoxOf(Sub() form.CheckUpdatesToolStripMenuItem.PerformClick())(1))
        Next
        Assert.False(IsOpen(Of New_Version_Available)())
    End Sub

    <Fact>
    Public Sub CheckUpdates_WithEmptyVersionFile_OpensNewVersionWindow()
        Dim form As StartUp_Form = ShowMainWindow(True)
        ' After a start that found the current version, the menu check now reads an empty file and
        ' must switch to the new-version state.
        ServeVersion("")
        form.CheckUpdatesToolStripMenuItem.PerformClick()
        Assert.True(IsOpen(Of New_Version_Available)())
        Assert.Equal("New version available", form.Label4.Text)
    End Sub

    <Fact>
    Public Sub AboutMenus_ShowTheirTexts()
        Dim form As StartUp_Form = ShowMainWindow(True)
        Assert.Equal({"Program Info", "Shutdown Control Panel - It's a freeware program that helps you to shutdown, restart, hibernate or log of. Version: 1.0.0.3"},
                     MessageBoxOf(Sub() form.ProgramToolStripMenuItem.PerformClick()))
        Assert.Equal("1.0.0.3", MessageBoxOf(Sub() form.VersionToolStripMenuItem.PerformClick())(1))
    End Sub

    <Fact>
    Public Sub HelpPicture_OpensFaq()
        Dim form As StartUp_Form = ShowMainWindow(True)
        ' PictureBox has no PerformClick, so its OnClick is invoked through reflection.
        ClickOn(form.PictureBox1)
        Assert.True(IsOpen(Of faq)())
    End Sub

End Class
