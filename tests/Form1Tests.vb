Imports System.Text.RegularExpressions
Imports Xunit

Public Class Form1Tests

    ' Runs a command and returns what it printed.
    Private Shared Function Run(file As String, args As String) As String
        Dim info As New ProcessStartInfo(file, args) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p = Process.Start(info)
            ' Reading all output before waiting avoids a hang if the child fills the pipe and
            ' blocks while WaitForExit is pending.
            Dim text = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return text
        End Using
    End Function

    <Fact>
    Public Sub ProgramOpensForm1AndCloseButtonEndsIt()
        ' CodeBase, not Location: the runner loads a shadow copy that lacks BJZ.exe.config.
        Dim exe = New Uri(GetType(Form1).Assembly.CodeBase).LocalPath
        Using app = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Dim closeButton As Match = Match.Empty
            Dim deadline = DateTime.Now.AddSeconds(30)
            ' Polls every half second, stopping once the button shows up, the program exits early,
            ' or 30 seconds pass.
            Do Until closeButton.Success OrElse app.HasExited OrElse DateTime.Now > deadline
                Threading.Thread.Sleep(500)
                ' The regex captures the hex window id printed before a window whose quoted name
                ' is 关闭.
                closeButton = Regex.Match(Run("xwininfo", "-root -tree"), "(0x[0-9a-f]+) ""关闭""")
            Loop
            ' Killing here keeps a still-running program from outliving the failed assertion
            ' below.
            If Not closeButton.Success AndAlso Not app.HasExited Then app.Kill()
            Assert.True(closeButton.Success, "the window with 关闭 never opened")

            ' Clicks the left button at offset 20,20 inside the 关闭 window found above.
            Run("xdotool", "mousemove --window " & closeButton.Groups(1).Value & " 20 20 click 1")
            Dim ended = app.WaitForExit(10000)
            If Not ended Then app.Kill()
            Assert.True(ended, "关闭 did not end the program")
            Assert.Equal(0, app.ExitCode)
        End Using
    End Sub

    <Fact>
    Public Sub StartButtonShowsOneOfTheFiftyStudents()
        Using form As New Form1()
            form.Show()
            Assert.Equal("别紧张", form.Label1.Text)
            For i = 1 To 5
                form.Button1.PerformClick()
                ' Accepts only two-digit numbers 01 through 50, so 学生00, 学生51 or 学生5 fail.
                Assert.Matches("^学生(0[1-9]|[1-4][0-9]|50)$", form.Label1.Text)
            Next
        End Using
    End Sub
End Class
