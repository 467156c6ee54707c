' Shows the saved Windows and PE PID test output, and starts a new test. On load, the form reads
' PID_Win.txt and PID_Pe.txt from the folder in the GARSDir environment variable into two text
' boxes. A box is disabled when its file is missing. Button1 asks for confirmation, then rewrites
' PID_Win.txt from omnifs32 output and rewrites ConGOC.cmd with ModeOC=T. It then launches the
' reboot script and ends the process. Button2 plays a sound and closes the form.
Imports System.IO
Public Class PIDTestForm
    Public Declare Function PlaySound Lib "winmm.dll" Alias "PlaySoundA" (ByVal lpszName As String, ByVal hModule As Integer, ByVal dwFlags As Integer) As Integer
    Dim msg As String 'Prompt in message box
    Dim title As String 'Title of message box 
    Dim style As MsgBoxStyle
    Dim response As MsgBoxResult

    Private _GARSDir As String
    Private SkinFile As String

    ''' <summary>
    ''' With SND_ASYNC, PlaySound returns before the sound ends, so Button2 can close the form right
    ''' away.
    ''' </summary>
    Private Shared SND_ASYNC As Integer = &H1 '/* 비동기식 사운드 */ 
    Private Shared SND_MEMORY As Integer = &H4 '/* 정적 메모리에서 사운드 재생 */

    Private Sub PIDTestForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        _GARSDir = Environ("GARSDir")

        TextBox1.Text = ""
        TextBox2.Text = ""

        ' The button is relabelled as a repeat test only when both result files already exist.
        If File.Exists(_GARSDir & "\Config\Settings\PID_Win.txt") AndAlso File.Exists(_GARSDir & "\Config\Settings\PID_Pe.txt") Then
            Button1.Text = "Windows - PE : PID 일치 여부 다시 테스트하기"
        End If

        If File.Exists(_GARSDir & "\Config\Settings\PID_Win.txt") Then
            TextBox1.Enabled = True
            Dim Line As String
            ' Each line is re-appended with CRLF so the box shows the file line by line. File
            ' number 1 is closed after the loop, and the PE block uses number 2.
            FileOpen(1, _GARSDir & "\Config\Settings\PID_Win.txt", OpenMode.Input)
            Do While Not EOF(1)
                Line = LineInput(1)
                TextBox1.Text = TextBox1.Text & Line & vbCrLf
            Loop
            FileClose(1)
        Else
            TextBox1.Text = "아직 테스트를 진행하지 않았습니다." & vbCrLf & vbCrLf & "반드시 테스트를 진행하세요."
            TextBox1.Enabled = False

        End If

        If File.Exists(_GARSDir & "\Config\Settings\PID_Pe.txt") Then
            TextBox2.Enabled = True
            Dim Line As String
            FileOpen(2, _GARSDir & "\Config\Settings\PID_Pe.txt", OpenMode.Input)
            Do While Not EOF(2)
                Line = LineInput(2)
                TextBox2.Text = TextBox2.Text & Line & vbCrLf
            Loop
            FileClose(2)
        Else
            TextBox2.Text = "아직 테스트를 진행하지 않았습니다." & vbCrLf & vbCrLf & "반드시 테스트를 진행하세요."
            TextBox2.Enabled = False

        End If


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        title = "시스템 재시작" 'set the title
        msg = "윈도우를 종료하고 시스템을 재부팅하여 PID 테스트를 시작합니다." & vbCrLf & vbCrLf & "계속 진행하시겠습니까?" 'set the message
        style = MsgBoxStyle.OkCancel Or MsgBoxStyle.Information
        response = MsgBox(msg, style, title)

        If response = MsgBoxResult.Ok Then

            ' Every Shell waits for its command to finish. The Volume lines overwrite the file
            ' with >, then three blank lines and the Disk: lines are appended with >> in that
            ' order. The doubled outer quotes survive cmd /c stripping one pair.
            Shell("cmd /c """"%GARSDir%\Command\omnifs32.exe"" info | findstr Volume > ""%GARSDir%\Config\Settings\PID_Win.txt""""", AppWinStyle.Hide, True)
            Shell("cmd /c echo. >> ""%GARSDir%\Config\Settings\PID_Win.txt""", AppWinStyle.Hide, True)
            Shell("cmd /c echo. >> ""%GARSDir%\Config\Settings\PID_Win.txt""", AppWinStyle.Hide, True)
            Shell("cmd /c echo. >> ""%GARSDir%\Config\Settings\PID_Win.txt""", AppWinStyle.Hide, True)

            Shell("cmd /c """"%GARSDir%\Command\omnifs32.exe"" info | findstr Disk: >> ""%GARSDir%\Config\Settings\PID_Win.txt""""", AppWinStyle.Hide, True)

            Threading.Thread.Sleep(100)
            ' The first write uses >, so ConGOC.cmd is recreated before the remaining lines are
            ' appended. The last of these sets ModeOC to T.
            Shell("cmd /c echo rem PowerWindows Ghost Automated Recovery System - OneClick Configuration> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)
            Shell("cmd /c echo. >> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)
            Shell("cmd /c echo rem OneClick Boot Mode>> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)
            Shell("cmd /c echo rem G = GARS Boot     M = Menu Boot     B = Backup Boot     R = Restore Boot>> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)
            Shell("cmd /c echo. >> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)
            Shell("cmd /c echo set ModeOC=T>> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)
            Threading.Thread.Sleep(100)

            ' The reboot script is started without waiting, and End then stops the application at
            ' once instead of closing the form normally.
            Shell("cmd /c """"%GARSDir%\System\ReBoot.cmd""""", AppWinStyle.Hide, False)

            End
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        PlaySound(_GARSDir & "\System\Sound\Sound4.wav", 1, SND_ASYNC)
        Me.Close()
    End Sub
End Class
