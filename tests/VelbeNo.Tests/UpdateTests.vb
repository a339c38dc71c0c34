''' <summary>
''' Check for Updates against the update-server stand-in, which this process reaches as its HTTP
''' proxy, as the program does through http_proxy.
''' </summary>
Public Class UpdateTests

    ''' <summary>
    ''' Where the Settings tab downloads the latest version's number.
    ''' </summary>
    Private Const Download As String = "C:\\Temp\version.txt"

    Public Sub New()
        ' Under MONO_IOMAP, DownloadFile wants this folder, the stand-in for the Windows one.
        Directory.CreateDirectory("C:/Temp")
    End Sub

    <Fact>
    Public Sub SettingsTabDownloadsTheVersionThatCheckForUpdatesShows()
        Dim versionFile As String = Path.GetTempFileName()
        File.WriteAllText(versionFile, "7.6.5 and more")
        Dim port As Integer = FreePort()
        Dim serverExe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "UpdateServer.exe")
        Using server As Process = Process.Start(New ProcessStartInfo("mono", $"""{serverExe}"" {port} ""{versionFile}""") With {.UseShellExecute = False})
            Try
                WaitUntilListening(port)
                Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:" & port)
                Dim shown As New List(Of String)
                OnSta(Sub()
                          Dim main As frmSeaMain = StartMain()
                          Raise(main.pbSelfTab, "OnClick")
                          Raise(main.pbSettings, "OnClick")
                          Assert.True(main.pnlSettings.Visible)
                          Assert.False(main.fpanelSelf.Visible)
                          Assert.True(Highlighted(main.pbSettings))
                          WaitForDownload("7.6.5 and more")
                          shown.Add(ReadMessageBox(Sub() main.btnUpdate.PerformClick()))

                          ' A version shorter than five characters is shown whole.
                          File.WriteAllText(versionFile, "2.1" & vbLf)
                          Raise(main.pbSettings, "OnClick")
                          WaitForDownload("2.1" & vbLf)
                          shown.Add(ReadMessageBox(Sub() main.btnUpdate.PerformClick()))
                      End Sub)
                Assert.Equal({"Version 1.0.0 is currently installed. The latest version available is 7.6.5.",
                              "Version 1.0.0 is currently installed. The latest version available is 2.1."}, shown)
            Finally
                server.Kill()
                File.Delete(versionFile)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SettingsTabShowsAtOnceWhileTheServerDoesNotAnswer()
        ' The listener takes the connection but never answers it.
        Dim silent As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        silent.Start()
        Dim connection As Threading.Tasks.Task(Of Net.Sockets.TcpClient) = silent.AcceptTcpClientAsync()
        Try
            Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:" & CType(silent.LocalEndpoint, Net.IPEndPoint).Port)
            Dim shown As String = Nothing
            OnSta(Sub()
                      Dim main As frmSeaMain = StartMain()
                      Dim clicked As Date = Date.Now
                      Raise(main.pbSettings, "OnClick")
                      Assert.True(Date.Now < clicked.AddSeconds(10))
                      Assert.True(main.pnlSettings.Visible)
                      shown = ReadMessageBox(Sub() main.btnUpdate.PerformClick())
                  End Sub)
            Assert.Equal("Version 1.0.0 is currently installed. The latest version has not been downloaded.", shown)
        Finally
            ' Closing the connection fails the download, which then removes its file.
            If connection.Wait(10000) Then connection.Result.Close()
            silent.Stop()
            WaitUntil(Function() Not File.Exists(Download))
        End Try
    End Sub

    <Fact>
    Public Sub StartRemovesAnEarlierDownload()
        File.WriteAllText(Download, "1.0.1")
        OnSta(Sub() StartMain())
        Assert.False(My.Computer.FileSystem.FileExists(Download))
    End Sub

    Private Shared Function FreePort() As Integer
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
    End Function

    ''' <summary>
    ''' The Settings tab downloads on a worker thread: waits until the file holds the stand-in's text
    ''' and the download has let it go.
    ''' </summary>
    Private Shared Sub WaitForDownload(text As String)
        WaitUntil(Function()
                      Try
                          Return File.ReadAllText(Download) = text
                      Catch ex As IOException
                          Return False
                      End Try
                  End Function)
    End Sub

    Private Shared Sub WaitUntil(condition As Func(Of Boolean))
        Dim deadline As Date = Date.Now.AddSeconds(30)
        Do Until condition()
            Assert.True(Date.Now < deadline, "The wait timed out.")
            Application.DoEvents()
            Threading.Thread.Sleep(100)
        Loop
    End Sub

    Private Shared Sub WaitUntilListening(port As Integer)
        WaitUntil(Function()
                      Try
                          Using New Net.Sockets.TcpClient("127.0.0.1", port)
                          End Using
                          Return True
                      Catch ex As Net.Sockets.SocketException
                          Return False
                      End Try
                  End Function)
    End Sub

    ''' <summary>
    ''' Under Mono a MessageBox is a form in Application.OpenForms: a timer reads its text and
    ''' closes it while the click that showed it waits.
    ''' </summary>
    Private Shared Function ReadMessageBox(show As Action) As String
        Dim text As String = Nothing
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick,
                Sub()
                    Dim box As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(form) form.GetType().Name = "MessageBoxForm")
                    If box Is Nothing Then Return
                    timer.Stop()
                    text = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                    box.Close()
                End Sub
            timer.Start()
            show()
        End Using
        Return text
    End Function

End Class
