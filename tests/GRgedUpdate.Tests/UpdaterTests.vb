' Runs the built GRgedUpdate.exe from its own build folder, as a user would, against the update
' server stand-in (stubs/UpdateServer) on a free local port, reached through http_proxy. The server's
' certificate for updates.example is trusted in m_config alone, the programs' ApplicationData folder.
Public Class UpdaterTests
    Implements IDisposable

    Private ReadOnly m_here As String = AppDomain.CurrentDomain.BaseDirectory
    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own served folder, with
    ''' m_config inside it.
    ''' </summary>
    Private ReadOnly m_served As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly m_config As String = Path.Combine(m_served, "config")
    Private ReadOnly m_server As Process
    Private ReadOnly m_proxy As String

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(m_served, "GRged"))
        ' A fresh GUID makes the content unique, so the test can't pass on a stale copy.
        File.WriteAllText(Path.Combine(m_served, "GRged", "GRstubs.js"), "// stubs " & Guid.NewGuid().ToString())
        File.Copy(Path.Combine(m_here, "GRged-Setup.exe"), Path.Combine(m_served, "GRged", "GRged-Setup.exe"))
        Dim certificate As String = Path.Combine(m_served, "updates")
        run("openssl", "req -x509 -newkey rsa:2048 -nodes -subj /CN=updates.example -addext subjectAltName=DNS:updates.example -keyout " & certificate & ".key -out " & certificate & ".crt")
        ' Packs the key and certificate into a PFX with an empty password and SHA1/3DES algorithms
        ' for the server to load.
        run("openssl", "pkcs12 -export -passout pass: -certpbe PBE-SHA1-3DES -keypbe PBE-SHA1-3DES -macalg sha1 -inkey " & certificate & ".key -in " & certificate & ".crt -out " & certificate & ".pfx")
        run("cert-sync", "--user " & certificate & ".crt")
        m_server = startMono(Path.Combine(m_here, "UpdateServer.exe"), """" & m_served & """ " & certificate & ".pfx")
        ' The server's first output line ends with its proxy address; until m_proxy is set, start
        ' adds no http_proxy, so openssl and cert-sync run without one.
        m_proxy = m_server.StandardOutput.ReadLine().Split(" "c).Last()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m_server.Kill()
    End Sub

    <Fact>
    Public Sub Stubs_WritesServedStubsFile()
        Dim folder As String = updaterFolder()
        Dim written As String = Path.Combine(folder, "JScript", "GRstubs.js")
        ' Deleted first so the wait below sees only the updater's own write; the length check
        ' skips the moment when the file exists but is still empty.
        File.Delete(written)
        Dim updater As Process = startMono(Path.Combine(folder, "GRgedUpdate.exe"), "/STUBS")
        Try
            ' The "Update completed!" box waits for a click, so the file is awaited instead.
            waitFor(Function() File.Exists(written) AndAlso New FileInfo(written).Length > 0)
            Assert.Equal(File.ReadAllText(Path.Combine(m_served, "GRged", "GRstubs.js")), File.ReadAllText(written))
        Finally
            updater.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub Update_DownloadsSetupAndStartsIt()
        ' Empty arguments take the full update path; the installer must land in m_config byte for
        ' byte, and the setup it starts is expected to log m_config as its working folder.
        Dim updater As Process = startMono(Path.Combine(updaterFolder(), "GRgedUpdate.exe"), "")
        Assert.True(updater.WaitForExit(60000), "the updater didn't exit")
        Assert.Equal(File.ReadAllBytes(Path.Combine(m_served, "GRged", "GRged-Setup.exe")), File.ReadAllBytes(Path.Combine(m_config, "GRged-Setup.exe")))
        Dim log As String = Path.Combine(m_config, "GRged-Setup.log")
        waitFor(Function() File.Exists(log))
        Assert.Contains("GRged-Setup started in " & m_config, File.ReadAllText(log))
    End Sub

    ' The updater's own build folder, which holds the JScript folder that its build lays out.
    Private Function updaterFolder() As String
        Dim bin As New DirectoryInfo(m_here)
        ' From tests/GRgedUpdate.Tests/bin/X/Y, five Parent steps reach the folder holding tests,
        ' and X/Y are reused under GRgedUpdate/src/bin.
        Return Path.Combine(bin.Parent.Parent.Parent.Parent.Parent.FullName, "GRgedUpdate", "src", "bin", bin.Parent.Name, bin.Name)
    End Function

    ' Starts a program with mono, with m_config as its ApplicationData folder.
    Private Function startMono(ByVal program As String, ByVal arguments As String) As Process
        Return start("mono", """" & program & """ " & arguments)
    End Function

    Private Sub run(ByVal program As String, ByVal arguments As String)
        Dim command As Process = start(program, arguments)
        ' Output is read to the end before waiting, so a full pipe can't stall the child.
        command.StandardOutput.ReadToEnd()
        command.WaitForExit()
        Assert.Equal(0, command.ExitCode)
    End Sub

    Private Function start(ByVal program As String, ByVal arguments As String) As Process
        Dim info As New ProcessStartInfo(program, arguments)
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        ' MONO_IOMAP=all lets Mono resolve the backslash paths the updater builds; XDG_CONFIG_HOME
        ' is where Mono puts ApplicationData.
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        info.EnvironmentVariables("XDG_CONFIG_HOME") = m_config
        If m_proxy IsNot Nothing Then info.EnvironmentVariables("http_proxy") = m_proxy
        Return Process.Start(info)
    End Function

    Private Shared Sub waitFor(ByVal condition As Func(Of Boolean))
        ' 120 tries, 500 ms apart, allow about a minute; the last check supplies the failure
        ' message.
        For tries As Integer = 1 To 120
            If condition() Then Return
            Threading.Thread.Sleep(500)
        Next
        Assert.True(condition(), "timed out")
    End Sub
End Class
