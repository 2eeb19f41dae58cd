''' <summary>
''' Runs the built program as its users do (mono on the X display) and works it with xdotool.
''' Both tests stand in this one class, so that xunit never has two windows of the program open at once.
''' </summary>
Public Class ProgramTests

    Private Shared Function Run(ByVal file As String, ByVal arguments As String) As String
        Dim info As New ProcessStartInfo(file, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p As Process = Process.Start(info)
            Dim output As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return output
        End Using
    End Function

    ''' <summary>The ids of the visible windows named so, once at least one shows (30 seconds at most).</summary>
    Private Shared Function Visible(ByVal name As String) As String()
        Return Run("timeout", "30 xdotool search --sync --onlyvisible --name ^" & name & "$").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    Private Shared Function StartProgram() As Process
        Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WindowsApplication1.exe")
        Return Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
    End Function

    Private Shared Sub EndProgram(ByVal program As Process)
        If Not program.HasExited Then program.Kill()
        program.WaitForExit()
    End Sub

    <Fact>
    Public Sub StartShowsTheWindowEDWithOneBeendenButton()
        Dim program As Process = StartProgram()
        Try
            Assert.Single(Visible("ED"))
            Assert.Single(Visible("Beenden"))
        Finally
            EndProgram(program)
        End Try
    End Sub

    <Fact>
    Public Sub BeendenEndsTheProgramAndAClickBesideItDoesNot()
        Dim program As Process = StartProgram()
        Try
            Dim window As String = Visible("ED").Single()
            Dim button As String = Visible("Beenden").Single()
            Run("xdotool", "mousemove --window " & window & " 10 10 click 1")
            Assert.False(program.WaitForExit(2000))
            Run("xdotool", "mousemove --window " & button & " 20 10 click 1")
            Assert.True(program.WaitForExit(10000))
            Assert.Equal(0, program.ExitCode)
        Finally
            EndProgram(program)
        End Try
    End Sub
End Class
