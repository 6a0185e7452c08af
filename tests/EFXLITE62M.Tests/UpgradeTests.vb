'The upgrade check against the stand-in update server in stubs/
Public Class UpgradeTests
    Implements IDisposable

    ''' <summary>
    ''' A new empty temporary folder for each test instance, holding the files the server hands out.
    ''' </summary>
    ReadOnly served As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    ''' <summary>
    ''' Where the upgrade writes both files; Dispose deletes them after each test.
    ''' </summary>
    ReadOnly versionFile As String = Path.Combine(ProgramFolder, "EFXLITE_62M.ver")
    ReadOnly programFile As String = Path.Combine(ProgramFolder, "EFXLITE_62M.exe")
    Dim server As Process

    ''' <summary>
    ''' Port 0 lets the system pick an unused loopback port; the listener is stopped so that the
    ''' port is free again for the caller.
    ''' </summary>
    Function FreePort() As Integer
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        FreePort = CType(listener.LocalEndpoint, Net.IPEndPoint).Port
        listener.Stop()
    End Function

    'Starts the stand-in on the served folder; the program reaches it as its proxy
    Sub StartServer(ByVal version As String)
        File.WriteAllText(Path.Combine(served, "EFXLITE_62M.ver"), version & vbLf)
        File.WriteAllBytes(Path.Combine(served, "EFXLITE_62M.exe"), {77, 90, 1, 2, 3})
        Dim port As Integer = FreePort()
        server = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "UpdateServer.exe") & """ """ & served & """ " & port) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Reading the server's first output line holds the test until the server has printed it.
        server.StandardOutput.ReadLine()
        ' Requests made through the default proxy now reach the local server, whatever host they
        ' name.
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("127.0.0.1", port)
    End Sub

    'Double-click on the title, Yes, then the upgrade's own message
    Function Upgrade() As String
        Using f = NewForm()
            ' Yes answers the upgrade question and OK closes the result message; Texts keeps both
            ' texts in order.
            Dim boxes As New MessageBoxAnswers(DialogResult.Yes, DialogResult.OK)
            Raise(f.lab설정, "OnDoubleClick")
            Assert.Equal(" Upgrade Ready ? ", boxes.Texts(0))
            Return boxes.Texts(1)
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If server IsNot Nothing Then server.Kill()
        File.Delete(versionFile)
        File.Delete(programFile)
    End Sub

    <Fact>
    Public Sub NewerVersion_BothFilesArriveAndTheMessageNamesIt()
        StartServer("2.0.10")
        Dim message As String = Upgrade()

        Assert.StartsWith("Version 2.0.10 downloaded", message)
        Assert.Equal("2.0.10", File.ReadAllLines(versionFile)(0))
        ' The program file must arrive byte for byte as served.
        Assert.Equal({77, 90, 1, 2, 3}, File.ReadAllBytes(programFile).Select(Function(b) CInt(b)))
    End Sub

    <Fact>
    Public Sub SameVersion_IsUpToDateAndNoProgramIsDownloaded()
        'The same version as 2.0.05, compared as versions, not as text
        StartServer("2.0.5")
        Assert.Contains("up to date", Upgrade())
        Assert.False(File.Exists(programFile))
    End Sub

    <Fact>
    Public Sub NoServer_TheFailureIsReported()
        ' A port just released with nothing listening on it, so the download cannot connect.
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("127.0.0.1", FreePort())
        Assert.StartsWith("Upgrade failed", Upgrade())
        Assert.False(File.Exists(programFile))
    End Sub

End Class
