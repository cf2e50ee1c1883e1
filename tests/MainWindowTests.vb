<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Puts the program, once a run, on what it needs here: the shutdown stand-in first on PATH with
''' its log in a temporary file, and the update-server stand-in on a free port, reached through
''' http_proxy. Each test begins with an empty log and ends with every window closed.
''' </summary>
Public MustInherit Class MainWindowTests
    Implements IDisposable

    Private Shared ReadOnly ShutdownLog As String = Path.GetTempFileName()
    Private Shared ReadOnly ServerFolder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private Shared ReadOnly VersionFile As String = Path.Combine(ServerFolder, "programs/shutdown_c_panel/new_version/version.txt")

    Shared Sub New()
        Dim stubs As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs"))
        Environment.SetEnvironmentVariable("PATH", stubs & ":" & Environment.GetEnvironmentVariable("PATH"))
        Environment.SetEnvironmentVariable("SHUTDOWN_LOG", ShutdownLog)
        Directory.CreateDirectory(Path.GetDirectoryName(VersionFile))
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        Dim server As New Threading.Thread(Sub() UpdateServer.Program.Main({port.ToString(), ServerFolder}))
        server.IsBackground = True
        server.Start()
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & port & "/")
        For i As Integer = 1 To 50
            Try
                Using client As New Net.Sockets.TcpClient("127.0.0.1", port)
                End Using
                Exit For
            Catch ex As Net.Sockets.SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
    End Sub

    Protected Sub New()
        File.Delete(ShutdownLog)
    End Sub

    ''' <summary>Serves text as the version file, or no file (404) for Nothing.</summary>
    Protected Shared Sub ServeVersion(ByVal text As String)
        If text Is Nothing Then File.Delete(VersionFile) Else File.WriteAllText(VersionFile, text)
    End Sub

    ''' <summary>Shows a new main window; its update check reads the version that its label shows, or an empty file.</summary>
    Protected Shared Function ShowMainWindow(ByVal latest As Boolean) As StartUp_Form
        Dim form As New StartUp_Form()
        ServeVersion(If(latest, form.Label5.Text, ""))
        form.Show()
        Return form
    End Function

    ''' <summary>The stand-in's log, once it holds count lines or 5 seconds have passed (Shell returns at once).</summary>
    Protected Shared Function Recorded(ByVal count As Integer) As String()
        Dim lines As String() = {}
        For i As Integer = 1 To 50
            If File.Exists(ShutdownLog) Then lines = File.ReadAllLines(ShutdownLog)
            If lines.Length >= count Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return lines
    End Function

    Protected Shared Sub ClickOn(ByVal target As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>Does click, then closes the message box it opens and returns its caption and text.</summary>
    Protected Shared Function MessageBoxOf(ByVal click As Action) As String()
        Dim shown As String() = Nothing
        Dim timer As New Timer()
        timer.Interval = 100
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    Dim text As FieldInfo = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If text IsNot Nothing Then
                        timer.Stop()
                        shown = {box.Text, CStr(text.GetValue(box))}
                        box.Close()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        click()
        timer.Dispose()
        Return shown
    End Function

    Protected Shared Function IsOpen(Of T As Form)() As Boolean
        Return Application.OpenForms.OfType(Of T)().Any()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            open.Close()
        Next
    End Sub

End Class
