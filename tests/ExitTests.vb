Imports System.Diagnostics

Public Class ExitTests
    Private Shared Function Xdotool(ByVal arguments As String) As String
        ' Runs xdotool under timeout with a 30-second limit, so a search that never matches cannot
        ' hang the test; all output is read before WaitForExit so the pipe never fills and blocks
        ' the child.
        Dim tool As Process = Process.Start(New ProcessStartInfo("timeout", "30 xdotool " & arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim output As String = tool.StandardOutput.ReadToEnd()
        tool.WaitForExit()
        Return output
    End Function

    ' Exit runs End, which stops the whole process, so the program runs in a process of its own
    ' and a mouse click on the Exit menu ends it.
    <Fact>
    Public Sub ExitMenuEndsTheProgram()
        Dim target As Point
        Gui.Run(Sub()
                    Dim main As frmmain = App.Start(True)
                    Dim item As Rectangle = main.ExitToolStripMenuItem.Bounds
                    ' The Exit item's centre is in menu-strip coordinates; converting it through
                    ' the screen gives a point relative to the form's client area, which is later
                    ' added to the window origin that xdotool reports.
                    target = main.PointToClient(main.MenuStrip1.PointToScreen(New Point(item.X + item.Width \ 2, item.Y + item.Height \ 2)))
                    main.Dispose()
                End Sub)
        Dim program As Process = Process.Start(New ProcessStartInfo("mono", """" & IO.Path.Combine(Windows.Forms.Application.StartupPath, "draletix.exe") & """") With {.UseShellExecute = False})
        Try
            ' --sync blocks until a visible window whose title starts with the given text exists;
            ' only the first window id is used.
            Dim window As String = Xdotool("search --sync --onlyvisible --name ""^Tecno Inventory""").Split(CChar(vbLf))(0)
            Dim geometry As String = Xdotool("getwindowgeometry --shell " & window)
            ' getwindowgeometry --shell prints KEY=value lines, so X and Y are read from the lines
            ' beginning "X=" and "Y=".
            Dim x As Integer = CInt(geometry.Split(CChar(vbLf)).First(Function(l) l.StartsWith("X=")).Substring(2))
            Dim y As Integer = CInt(geometry.Split(CChar(vbLf)).First(Function(l) l.StartsWith("Y=")).Substring(2))
            Threading.Thread.Sleep(1000)
            Xdotool(String.Format("mousemove {0} {1} click 1", x + target.X, y + target.Y))
            ' The program must end within 20 seconds of the click and exit with code 0.
            Assert.True(program.WaitForExit(20000))
            Assert.Equal(0, program.ExitCode)
        Finally
            ' Runs even when an assertion fails, so the separate program is not left running after
            ' the test.
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub
End Class
