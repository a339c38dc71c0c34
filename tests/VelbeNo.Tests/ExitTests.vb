''' <summary>
''' Exit ends the process with End, so this runs the real VelbeNo.exe under Mono as a child process
''' and drives it with xdotool, as a user would.
''' </summary>
Public Class ExitTests

    <Fact>
    Public Sub ExitKeepsTheFocusedFieldsTextSavesTheSettingsAndEndsTheProgram()
        Dim selfTab, nameField, exitPicture As Size
        Dim selfFile As String = Nothing
        OnSta(Sub()
                  Dim main As frmSeaMain = StartMain()
                  Raise(main.pbSelfTab, "OnClick")
                  selfTab = Spot(main, main.pbSelfTab)
                  nameField = Spot(main, main.txtSelfName)
                  exitPicture = Spot(main, main.pbExit)
                  selfFile = main.xSelfDataBaseData
              End Sub)
        Dim settingsHome As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim start As New ProcessStartInfo("mono", "VelbeNo.exe") With {.UseShellExecute = False, .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory}
        start.EnvironmentVariables("XDG_DATA_HOME") = settingsHome

        Dim before As String() = WindowsTitled("VelbeNo")
        Using program As Process = Process.Start(start)
            Dim window As Point = WaitForNewWindow("VelbeNo", before)
            ClickAt(window + selfTab)
            ClickAt(window + nameField)
            Xdotool("type --delay 50 ""Exit Test""")
            ClickAt(window + exitPicture)
            Assert.True(program.WaitForExit(30000), "the program did not end")
        End Using

        Assert.Contains("<Name>Exit Test</Name>", File.ReadAllText(selfFile))
        Assert.NotEmpty(Directory.GetFiles(settingsHome, "user.config", SearchOption.AllDirectories))
        Directory.Delete(settingsHome, recursive:=True)
    End Sub

    ''' <summary>
    ''' A point a quarter of the way into a control, from the window's corner. Mono lays the child's
    ''' fields out a few pixels higher than this process does, so the point stays clear of the edges.
    ''' </summary>
    Private Shared Function Spot(main As Form, control As Control) As Size
        Return CType(main.PointToClient(control.PointToScreen(New Point(control.Width \ 2, control.Height \ 4))), Size)
    End Function

    ''' <summary>
    ''' Waits for a window with the title that was not there before, and gives its corner.
    ''' </summary>
    Private Shared Function WaitForNewWindow(title As String, before As String()) As Point
        Dim deadline As Date = Date.Now.AddSeconds(30)
        Do
            For Each window As String In WindowsTitled(title).Except(before)
                Dim geometry As String = Xdotool("getwindowgeometry --shell " & window)
                If geometry.Contains("X=") Then
                    Threading.Thread.Sleep(1000)
                    Return New Point(ShellValue(geometry, "X"), ShellValue(geometry, "Y"))
                End If
            Next
            Assert.True(Date.Now < deadline, "no new window titled " & title)
            Threading.Thread.Sleep(250)
        Loop
    End Function

    Private Shared Function WindowsTitled(title As String) As String()
        Return Xdotool("search --onlyvisible --name ""^" & title & "$""").Split({ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    Private Shared Function ShellValue(shellLines As String, name As String) As Integer
        Return CInt(shellLines.Split(ControlChars.Lf).First(Function(line) line.StartsWith(name & "=")).Substring(name.Length + 1))
    End Function

End Class
