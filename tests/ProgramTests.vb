''' <summary>
''' The program started as the README starts it, in a child process, clicked as a user would. A
''' confirmed job ends the program with End.
''' </summary>
Public Class ProgramTests
    Inherits GarsTest

    ''' <summary>
    ''' The seeded ConGOC.cmd holds two old lines, so a script that was appended to rather than
    ''' rebuilt would start with "set ModeOC=G" and run past six lines.
    ''' </summary>
    Public Sub New()
        Make("Config\Settings\srcA.txt", "Windows 10")
        Make("Config\Settings\srcB.txt", "Windows 7")
        Make("BackupA.gho", "image")
        Make("Config\ConGOC.cmd", "set ModeOC=G", "rem left from an earlier run")
    End Sub

    ''' <summary>
    ''' Waits up to ten seconds for End to stop the program; the rebuilt script must be exactly six
    ''' lines, with a rem header first and the set ModeOC line at index 5.
    ''' </summary>
    Private Sub AssertRestartedWithMode(ByVal program As Process, ByVal mode As String)
        Assert.True(program.WaitForExit(10000))
        Dim script = File.ReadAllLines(InGars("Config\ConGOC.cmd"))
        Assert.Equal(6, script.Length)
        Assert.StartsWith("rem ", script(0))
        Assert.Equal("set ModeOC=" & mode, script(5))
        ' ReBoot.cmd is started without waiting, so the log it leaves is polled for instead of
        ' read at once.
        Assert.Equal({"restart asked"}, WaitForLines("System\ReBoot.log"))
    End Sub

    <Fact>
    Public Sub StartOpensMainForm()
        StartProgram()
        Assert.False(Locate("백업 및 복원").IsEmpty)
    End Sub

    <Theory>
    <InlineData("백업", "백업 시작", "1B")>
    <InlineData("백업", "일괄 백업", "AB")>
    <InlineData("복원", "복원 시작", "1R")>
    <InlineData("복원", "일괄 복원", "AR")>
    Public Sub ConfirmedJobWritesBootScriptAndRestarts(ByVal screen As String, ByVal button As String, ByVal mode As String)
        Dim program = StartProgram()
        Click(screen)
        Click(button)
        Click("OK")
        AssertRestartedWithMode(program, mode)
    End Sub

    <Fact>
    Public Sub CancelWritesNothing()
        Dim program = StartProgram()
        Click("백업")
        Click("백업 시작")
        Click("Cancel")
        ' A second's wait gives a wrongly started job time to end the program or rewrite the
        ' seeded script.
        Threading.Thread.Sleep(1000)
        Assert.False(program.HasExited)
        Assert.Equal("set ModeOC=G", File.ReadAllLines(InGars("Config\ConGOC.cmd"))(0))
        Assert.False(File.Exists(InGars("System\ReBoot.log")))
    End Sub

    <Fact>
    Public Sub PidTestListsDisksAndRestarts()
        Dim program = StartProgram()
        Click("PID 테스트")
        Click("Windows - PE : PID 일치 여부 테스트 시작하기")
        Click("OK")
        AssertRestartedWithMode(program, "T")
        ' The expected file is rebuilt from the same omnifs32.exe output, filtered the way findstr
        ' filters it, with three empty lines for the echo separators between the Volume and Disk:
        ' lines.
        Dim info = Run(InGars("Command\omnifs32.exe"), "info").Split({ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
        Dim expected = info.Where(Function(l) l.Contains("Volume")).Concat({"", "", ""}).Concat(info.Where(Function(l) l.Contains("Disk:")))
        Assert.Equal(expected, File.ReadAllLines(InGars("Config\Settings\PID_Win.txt")))
    End Sub
End Class
