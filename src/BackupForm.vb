' Shows which of four backup slots are configured and, once the user confirms, restarts the
' machine into the chosen backup. Load reads srcA to srcD from the GARSDir Config\Settings folder
' into four labels, enables the matching panels and stretches the batch button to span the
' configured rows. Each backup button rewrites Config\ConGOC.cmd with a ModeOC value, starts
' System\ReBoot.cmd without waiting and then ends the process. The last button plays a sound and
' returns to MainForm.
Imports System.IO
Public Class BackupForm

    ''' <summary>
    ''' Declared through the ANSI entry point, so the path is marshaled as an ANSI string. Button6
    ''' passes SND_ASYNC, so the call returns while the sound is still playing.
    ''' </summary>
    Public Declare Function PlaySound Lib "winmm.dll" Alias "PlaySoundA" (ByVal lpszName As String, ByVal hModule As Integer, ByVal dwFlags As Integer) As Integer
    Private Shared SND_ASYNC As Integer = &H1
    Private Shared SND_MEMORY As Integer = &H4

    ''' <summary>
    ''' Scratch fields shared by the five confirmation handlers. Each handler overwrites all four
    ''' before using them, so no value carries over from one click to the next.
    ''' </summary>
    Dim msg, title As String
    Dim style As MsgBoxStyle
    Dim response As MsgBoxResult

    ''' <summary>
    ''' Set once in Load from the GARSDir environment variable. The Load file checks build their
    ''' paths from it, while the Shell commands let cmd expand %GARSDir% itself.
    ''' </summary>
    Dim _GARSDir, SkinFile As String

    Private Sub BackupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        _GARSDir = Environ("GARSDir")

        SkinFile = _GARSDir + "\System\Skin\Skin\Skin.png"

        Dim Line As String

        If File.Exists(SkinFile) = False Then
        End If

        ' Cleared first because each read loop below appends to its label instead of assigning it.
        Label2.Text = ""
        Label4.Text = ""
        Label6.Text = ""
        Label8.Text = ""

        ' This is the height for one row. Each later block that finds its file sets a fixed taller
        ' height, 86 pixels per row, so the last existing file among srcB, srcC and srcD decides
        ' the final size. For example, with srcA, srcB and srcC present and srcD absent, the
        ' height goes 80, then 166, then 252, and the srcD block leaves it at 252.
        Button5.Size = New Size(80, 80)

        Button5.Enabled = True

        ' srcA sets only Panel1 and Label2. Unlike srcB, it never changes Button5.
        If File.Exists(_GARSDir + "\Config\Settings\srcA.txt") = True Then
            Panel1.Enabled = True

            ' Each slot uses its own legacy file number and closes it before the next block opens
            ' another. Every line read gets a newline appended, so the label ends with a trailing
            ' line break.
            FileOpen(1, _GARSDir + "\Config\Settings\srcA.txt", OpenMode.Input)

            Do While EOF(1) = False
                Line = LineInput(1)
                Label2.Text = Label2.Text + Line + vbNewLine
            Loop
            FileClose(1)
        Else
            Label2.Text = "아직 구성되지 않았습니다."
            Panel1.Enabled = False
        End If
        ' srcB is the only file that decides whether Button5 stays enabled, and its block also
        ' sets the two-row height.
        If File.Exists(_GARSDir + "\Config\Settings\srcB.txt") = True Then
            Panel2.Enabled = True
            Button5.Size = New Size(80, 166)

            FileOpen(2, _GARSDir + "\Config\Settings\srcB.txt", OpenMode.Input)

            Do While EOF(2) = False
                Line = LineInput(2)
                Label4.Text = Label4.Text + Line + vbNewLine
            Loop
            FileClose(2)
        Else
            Label4.Text = "아직 구성되지 않았습니다."
            Panel2.Enabled = False
            ' Without srcB the batch button is disabled and kept one row tall; the srcC and srcD
            ' blocks can still change its height.
            Button5.Enabled = False
            Button5.Size = New Size(80, 80)
        End If
        ' Sets the three-row height even when srcB was missing. In that case the button is tall
        ' but stays disabled.
        If File.Exists(_GARSDir + "\Config\Settings\srcC.txt") = True Then
            Panel3.Enabled = True
            Button5.Size = New Size(80, 252)

            FileOpen(3, _GARSDir + "\Config\Settings\srcC.txt", OpenMode.Input)

            Do While EOF(3) = False
                Line = LineInput(3)
                Label6.Text = Label6.Text + Line + vbNewLine
            Loop
            FileClose(3)
        Else
            Label6.Text = "아직 구성되지 않았습니다."
            Panel3.Enabled = False
        End If
        ' Four rows is the largest height the button can reach.
        If File.Exists(_GARSDir + "\Config\Settings\srcD.txt") = True Then
            Panel4.Enabled = True
            Button5.Size = New Size(80, 338)

            FileOpen(4, _GARSDir + "\Config\Settings\srcD.txt", OpenMode.Input)

            Do While EOF(4) = False
                Line = LineInput(4)
                Label8.Text = Label8.Text + Line + vbNewLine
            Loop
            FileClose(4)
        Else
            Label8.Text = "아직 구성되지 않았습니다."
            Panel4.Enabled = False
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        title = "시스템 재시작"
        msg = "시스템을 재시작하여 제 1 윈도우의 자동 백업을 시작합니다." + vbNewLine + vbNewLine + "계속 진행하시겠습니까?"
        style = MsgBoxStyle.OkCancel + MsgBoxStyle.Information
        response = MsgBox(msg, style, title)
        If response = MsgBoxResult.Ok Then

            ' The first echo uses a single >, so ConGOC.cmd is recreated on each confirmed click.
            ' Every later echo appends with >>. Passing True makes each Shell wait for its cmd to
            ' finish, which keeps the lines in order.
            Shell("cmd /c echo rem EvreNix Ghost Automated Recovery System - OneClick Configuration> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)
            Shell("cmd /c echo. >> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)
            Shell("cmd /c echo rem OneClick Boot Mode>> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)
            Shell("cmd /c echo rem G = GARS Boot     M = Menu Boot     B = Backup Boot     R = Restore Boot>> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)
            Shell("cmd /c echo. >> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)
            ' No space comes before >>, so the written line is exactly "set ModeOC=1B". A space
            ' there would be echoed into the file and become part of the variable's value.
            Shell("cmd /c echo set ModeOC=1B>> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)

            ' The pause comes after every script line has been written and before the restart
            ' script is launched.
            System.Threading.Thread.Sleep(100)

            ' The call does not wait.
            ' %GARSDir% is expanded by cmd from the same environment variable read at load.
            Shell("cmd /c """"%GARSDir%\System\ReBoot.cmd""""", AppWinStyle.Hide)

            End

        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        title = "시스템 재시작"
        ' Runs the same sequence as Button1. Only the slot number in the message and the ModeOC
        ' value 2B differ.
        msg = "시스템을 재시작하여 제 2 윈도우의 자동 백업을 시작합니다." + vbNewLine + vbNewLine + "계속 진행하시겠습니까?"
        style = MsgBoxStyle.OkCancel + MsgBoxStyle.Information
        response = MsgBox(msg, style, title)
        If response = MsgBoxResult.Ok Then

            Shell("cmd /c echo rem EvreNix Ghost Automated Recovery System - OneClick Configuration> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)
            Shell("cmd /c echo. >> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)
            Shell("cmd /c echo rem OneClick Boot Mode>> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)
            Shell("cmd /c echo rem G = GARS Boot     M = Menu Boot     B = Backup Boot     R = Restore Boot>> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)
            Shell("cmd /c echo. >> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)
            Shell("cmd /c echo set ModeOC=2B>> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)

            System.Threading.Thread.Sleep(100)

            ' The doubled quotes reach cmd as ""...ReBoot.cmd"". Because cmd /c strips the
            ' outermost pair, the path remains quoted if GARSDir contains spaces. The End that
            ' follows stops the process at once.
            Shell("cmd /c """"%GARSDir%\System\ReBoot.cmd""""", AppWinStyle.Hide)

            End

        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        title = "시스템 재시작"
        msg = "시스템을 재시작하여 제 3 윈도우의 자동 백업을 시작합니다." + vbNewLine + vbNewLine + "계속 진행하시겠습니까?"
        style = MsgBoxStyle.OkCancel + MsgBoxStyle.Information
        response = MsgBox(msg, style, title)
        If response = MsgBoxResult.Ok Then

            Shell("cmd /c echo rem EvreNix Ghost Automated Recovery System - OneClick Configuration> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)
            Shell("cmd /c echo. >> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)
            Shell("cmd /c echo rem OneClick Boot Mode>> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)
            Shell("cmd /c echo rem G = GARS Boot     M = Menu Boot     B = Backup Boot     R = Restore Boot>> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)
            Shell("cmd /c echo. >> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)
            ' Writes ModeOC=3B. All other lines of the script match the other buttons.
            Shell("cmd /c echo set ModeOC=3B>> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)

            System.Threading.Thread.Sleep(100)

            Shell("cmd /c """"%GARSDir%\System\ReBoot.cmd""""", AppWinStyle.Hide)

            End

        End If

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        title = "시스템 재시작"
        msg = "시스템을 재시작하여 제 4 윈도우의 자동 백업을 시작합니다." + vbNewLine + vbNewLine + "계속 진행하시겠습니까?"
        style = MsgBoxStyle.OkCancel + MsgBoxStyle.Information
        response = MsgBox(msg, style, title)
        If response = MsgBoxResult.Ok Then

            Shell("cmd /c echo rem EvreNix Ghost Automated Recovery System - OneClick Configuration> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)
            Shell("cmd /c echo. >> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)
            Shell("cmd /c echo rem OneClick Boot Mode>> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)
            Shell("cmd /c echo rem G = GARS Boot     M = Menu Boot     B = Backup Boot     R = Restore Boot>> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)
            Shell("cmd /c echo. >> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)
            ' Writes ModeOC=4B. All other lines of the script match the other buttons.
            Shell("cmd /c echo set ModeOC=4B>> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)

            System.Threading.Thread.Sleep(100)

            Shell("cmd /c """"%GARSDir%\System\ReBoot.cmd""""", AppWinStyle.Hide)

            End

        End If

    End Sub

    ''' <summary>
    ''' Available only when srcB exists, because Load disables it otherwise.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        title = "시스템 재시작"
        msg = "시스템을 재시작하여 설정된 전체 윈도우들의 일괄 자동 백업을 시작합니다." + vbNewLine + vbNewLine + "계속 진행하시겠습니까?"
        style = MsgBoxStyle.OkCancel + MsgBoxStyle.Information
        response = MsgBox(msg, style, title)
        If response = MsgBoxResult.Ok Then

            Shell("cmd /c echo rem EvreNix Ghost Automated Recovery System - OneClick Configuration> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)
            Shell("cmd /c echo. >> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)
            Shell("cmd /c echo rem OneClick Boot Mode>> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)
            Shell("cmd /c echo rem G = GARS Boot     M = Menu Boot     B = Backup Boot     R = Restore Boot>> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)
            Shell("cmd /c echo. >> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)
            ' AB is the batch value, used for every configured slot rather than a single numbered
            ' one.
            Shell("cmd /c echo set ModeOC=AB>> ""%GARSDir%\Config\ConGOC.cmd""", AppWinStyle.Hide, True)

            System.Threading.Thread.Sleep(100)

            Shell("cmd /c """"%GARSDir%\System\ReBoot.cmd""""", AppWinStyle.Hide)

            End

        End If

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Asynchronous playback lets the form close and MainForm appear without waiting for the
        ' sound.
        PlaySound(_GARSDir + "\System\Sound\Sound4.wav", 1, SND_ASYNC)

        ' Closes this form first and then shows MainForm's default instance.
        Me.Close()
        MainForm.Show()

    End Sub

End Class
