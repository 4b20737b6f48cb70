Imports Microsoft.Win32
Imports System.Net
Imports System.IO

Public Class Updater
    ''' <summary>
    ''' With exactly one argument equal to "/STUBS" (case-sensitive), it only refreshes the stubs
    ''' script and exits; any other arguments run the full update, which downloads the installer
    ''' into ApplicationData, starts it elevated and exits without waiting.
    ''' </summary>
    Private Sub Updater_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim buffer As Byte() = New Byte(1023) {}
        Dim app As New Process

        If My.Application.CommandLineArgs.Count = 1 Then
            If My.Application.CommandLineArgs(0) = "/STUBS" Then
                Call updateStubs()
                ProgressBar1.Value = ProgressBar1.Maximum
                MessageBox.Show("Update completed!", "Done!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Application.Exit()
                Exit Sub
            End If
        End If

        ' Shown and painted first because GetResponse and the copy loop below run on the UI
        ' thread.
        Me.Show()
        Application.DoEvents()
        Dim request As WebRequest = WebRequest.Create("https://updates.example/GRged/GRged-Setup.exe")
        Dim resp As WebResponse = request.GetResponse
        Dim so As System.IO.Stream = resp.GetResponseStream()
        ' ContentLength is -1 when the server sends no length; the clamp then makes Maximum 0, so
        ' the check in the loop never moves the bar.
        ProgressBar1.Maximum = Math.Max(resp.ContentLength, 0)
        ProgressBar1.Value = 0
        Dim bytesRead, intCounter As Integer
        intCounter = 0

        Dim sw As System.IO.Stream = System.IO.File.Create(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\GRged-Setup.exe")
        Try
            Do
                bytesRead = so.Read(buffer, 0, buffer.Length)
                If bytesRead <= 0 Then
                    Exit Do
                End If
                sw.Write(buffer, 0, bytesRead)
                intCounter += bytesRead
                ' Keeps Value below Maximum; for example, with Maximum 5000 and reads that fill
                ' the 1024-byte buffer, the bar shows 1024, 2048, 3072 and 4096 but never 5000.
                If intCounter < ProgressBar1.Maximum Then
                    ProgressBar1.Value = intCounter
                End If
                Application.DoEvents()
            Loop
        Finally
            so.Close()
            sw.Close()
            resp.Close()
        End Try
        sw.Dispose()
        sw = Nothing
        app.StartInfo.WorkingDirectory = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        app.StartInfo.FileName = app.StartInfo.WorkingDirectory & "\GRged-Setup.exe"
        app.StartInfo.UseShellExecute = True
        ' The runas verb asks the shell to start the setup elevated, and it only takes effect with
        ' UseShellExecute True.
        app.StartInfo.Verb = "runas"
        app.Start()
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Overwrites JScript\GRstubs.js beside the executable with the downloaded text; the
    ''' StreamWriter fails if the JScript folder is missing.
    ''' </summary>
    Private Sub updateStubs()
        Dim content As String = getWebContent("https://updates.example/GRged/GRstubs.js")
        Dim fs As New StreamWriter(String.Format("{0}\JScript\GRstubs.js", My.Application.Info.DirectoryPath))
        fs.Write(content)
        fs.Close()
        fs.Dispose()
        fs = Nothing
    End Sub

    Private Function getWebContent(ByVal url As String) As String
        Dim request As WebRequest = WebRequest.Create(url)
        Dim resp As WebResponse = request.GetResponse
        Dim sr As StreamReader = New StreamReader(resp.GetResponseStream())
        Dim content As String
        Try
            content = sr.ReadToEnd
        Finally
            sr.Close()
        End Try
        sr.Dispose()
        sr = Nothing
        Return content
    End Function
End Class
