' Lets the user restore one of four saved system image slots, or every configured slot at once,
' after a restart. On load, each slot's label is filled from its settings text file under the
' directory named by the GARSDir environment variable. Panels for unconfigured slots are disabled,
' and the all-slots button is resized to match the configured slots. Each restore button asks for
' confirmation, rewrites the one-click configuration script with a mode value, launches the reboot
' script and ends the process. The message-box fields are reassigned on every click, so no click
' depends on an earlier one.
Imports System.IO

Public Class RestoreForm

    ''' <summary>
    ''' Scratch values for the confirmation dialog, shared by all five restore handlers and
    ''' overwritten before each use.
    ''' </summary>
    Private msg As String
    Private title As String
    Private style As MsgBoxStyle
    Private response As MsgBoxResult
#Region "FormLoad"
    ''' <summary>
    ''' Win32 PlaySound from winmm.dll, used for the feedback sounds in the click handlers.
    ''' </summary>
    Public Declare Function PlaySound Lib "winmm.dll" Alias "PlaySoundA" (ByVal lpszName As String, ByVal hModule As Integer, ByVal dwFlags As Integer) As Integer
    ''' <summary>
    ''' SND_ASYNC makes PlaySound return at once, so the form does not block while the sound plays.
    ''' </summary>
    Private Shared SND_ASYNC As Integer = 1
    Private Shared SND_MEMORY As Integer = 4
    ''' <summary>
    ''' Set only in RestoreForm_Load; every handler builds its paths from it, so Load must run
    ''' before any click.
    ''' </summary>
    Dim _GARSDir As String
    Dim SkinFile As String
    Private Sub RestoreForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        _GARSDir = Environ("GARSDir")
        SkinFile = _GARSDir & "\System\Skin\Skin\Skin.png"
        If Not IO.File.Exists(SkinFile) Then
        End If

        ' The slot labels are built by appending lines, so they are cleared first to stop text
        ' piling up if Load runs again.
        Label2.Text = "" : Label4.Text = "" : Label6.Text = "" : Label8.Text = ""

        ' Starting size for the all-slots button; the settings blocks below may overwrite it, and
        ' the last one that runs wins.
        Button5.Size = New System.Drawing.Size(80, 80)
        Button5.Enabled = True

        ' For each slot, whether its BackupX.gho image exists decides if the button keeps its
        ' caption or is relabelled as having no backup.
        If File.Exists(_GARSDir & "\BackupA.gho") Then Button1.Enabled = True Else Button1.Enabled = True : Button1.Text = "백업 없음"
        If File.Exists(_GARSDir & "\BackupB.gho") Then Button2.Enabled = True Else Button2.Enabled = True : Button2.Text = "백업 없음"
        If File.Exists(_GARSDir & "\BackupC.gho") Then Button3.Enabled = True Else Button3.Enabled = True : Button3.Text = "백업 없음"
        If File.Exists(_GARSDir & "\BackupD.gho") Then Button4.Enabled = True Else Button4.Enabled = True : Button4.Text = "백업 없음"

        If File.Exists(_GARSDir & "\Config\Settings\srcA.txt") Then
            Panel1.Enabled = True
            Dim line As String
            ' Each slot's block uses its own file number (1 to 4) and closes it before the next
            ' block opens another.
            FileOpen(1, _GARSDir & "\Config\Settings\srcA.txt", OpenMode.Input)
            Do Until EOF(1)
                ' LineInput strips the line terminator, so a newline is added back; an empty
                ' settings file leaves the label blank.
                line = LineInput(1)
                Label2.Text = Label2.Text + line + vbNewLine
            Loop
            FileClose(1)
        Else
            Label2.Text = "아직 구성되지 않았습니다."
            Panel1.Enabled = False
        End If

        If File.Exists(_GARSDir & "\Config\Settings\srcB.txt") Then
            Panel2.Enabled = True
            ' The button height grows by 86 per slot: 80, 166, 252, 338. Each block overwrites the
            ' previous size, so the last settings file found among B, C and D sets it. For
            ' example, with B and C present and D absent, the height ends at 252.
            Button5.Size = New System.Drawing.Size(80, 166)
            Dim line As String
            FileOpen(2, _GARSDir & "\Config\Settings\srcB.txt", OpenMode.Input)
            Do Until EOF(2)
                line = LineInput(2)
                Label4.Text = Label4.Text + line + vbNewLine
            Loop
            FileClose(2)
        Else
            Label4.Text = "아직 구성되지 않았습니다."
            Panel2.Enabled = False
            ' This is the only place the all-slots button is disabled, and it happens when slot B
            ' has no settings file.
            Button5.Enabled = False
            Button5.Size = New System.Drawing.Size(80, 80)
        End If

        If File.Exists(_GARSDir & "\Config\Settings\srcC.txt") Then
            Panel3.Enabled = True
            Button5.Size = New System.Drawing.Size(80, 252)
            Dim line As String
            FileOpen(3, _GARSDir & "\Config\Settings\srcC.txt", OpenMode.Input)
            Do Until EOF(3)
                line = LineInput(3)
                Label6.Text = Label6.Text + line + vbNewLine
            Loop
            FileClose(3)
        Else
            Label6.Text = "아직 구성되지 않았습니다."
            Panel3.Enabled = False
        End If

        If File.Exists(_GARSDir & "\Config\Settings\srcD.txt") Then
            Panel4.Enabled = True
            Button5.Size = New System.Drawing.Size(80, 338)
            Dim line As String
            FileOpen(4, _GARSDir & "\Config\Settings\srcD.txt", OpenMode.Input)
            Do Until EOF(4)
                line = LineInput(4)
                Label8.Text = Label8.Text + line + vbNewLine
            Loop
            FileClose(4)
        Else
            Label8.Text = "아직 구성되지 않았습니다."
            Panel4.Enabled = False
        End If

    End Sub
#End Region

#Region "Button1"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The image is checked again at click time because the file may have changed since the
        ' form loaded.
        If File.Exists(_GARSDir & "\BackupA.gho") Then
            title = "시스템 재시작"
            msg = "시스템을 재시작하여 제 1 윈도우의 자동 복원을 시작합니다." & vbCrLf & vbCrLf & "계속 진행하시겠습니까?"
            style = MsgBoxStyle.OkCancel + MsgBoxStyle.Information
            response = MsgBox(msg, style, title)
            If response = MsgBoxResult.Ok Then
                ' The single > creates or truncates ConGOC.cmd, and every later line appends with
                ' >>. Passing Wait = True makes each echo finish before the next one starts, which
                ' keeps the script lines in order.
                Shell("cmd /c echo rem PowerWindows Ghost Automated Recovery System - OneClick Configuration> ""%GARSDir%\Config\ConGOC.cmd""", vbHide, True)
                ' echo. writes an empty line into the script.
                Shell("cmd /c echo. >> ""%GARSDir%\Config\ConGOC.cmd""", vbHide, True)
                Shell("cmd /c echo rem OneClick Boot Mode>> ""%GARSDir%\Config\ConGOC.cmd""", vbHide, True)
                Shell("cmd /c echo rem G = GARS Boot     M = Menu Boot     B = Backup Boot     R = Restore Boot>> ""%GARSDir%\Config\ConGOC.cmd""", vbHide, True)
                Shell("cmd /c echo. >> ""%GARSDir%\Config\ConGOC.cmd""", vbHide, True)
                ' ModeOC is the slot digit followed by R, matching the "R = Restore Boot" key
                ' written two lines earlier. The other handlers write 2R, 3R and 4R, and the
                ' all-slots button writes AR.
                Shell("cmd /c echo set ModeOC=1R>> ""%GARSDir%\Config\ConGOC.cmd""", vbHide, True)
                ' Short pause before the reboot script is started; unlike the echo calls, that
                ' Shell does not wait.
                System.Threading.Thread.Sleep(100)
                ' cmd expands %GARSDir% from the process environment, the same variable Load
                ' reads. The doubled quotes keep the script path quoted even if it contains
                ' spaces. The End statement that follows stops the application at once, without
                ' further form events.
                Shell("cmd /c """"%GARSDir%\System\ReBoot.cmd""""", vbHide)
                End
            End If
        Else
            ' When the image is missing, an error sound plays and NotFoundForm is shown instead of
            ' restarting.
            PlaySound(_GARSDir + "\System\Sound\Sound6.wav", 1, SND_ASYNC)
            NotFoundForm.Show()
        End If
    End Sub
#End Region

#Region "Button2"
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If File.Exists(_GARSDir & "\BackupB.gho") Then
            title = "시스템 재시작"
            msg = "시스템을 재시작하여 제 2 윈도우의 자동 복원을 시작합니다." & vbCrLf & vbCrLf & "계속 진행하시겠습니까?"
            style = MsgBoxStyle.OkCancel + MsgBoxStyle.Information
            response = MsgBox(msg, style, title)
            If response = MsgBoxResult.Ok Then
                Shell("cmd /c echo rem PowerWindows Ghost Automated Recovery System - OneClick Configuration> ""%GARSDir%\Config\ConGOC.cmd""", vbHide, True)
                Shell("cmd /c echo. >> ""%GARSDir%\Config\ConGOC.cmd""", vbHide, True)
                Shell("cmd /c echo rem OneClick Boot Mode>> ""%GARSDir%\Config\ConGOC.cmd""", vbHide, True)
                Shell("cmd /c echo rem G = GARS Boot     M = Menu Boot     B = Backup Boot     R = Restore Boot>> ""%GARSDir%\Config\ConGOC.cmd""", vbHide, True)
                Shell("cmd /c echo. >> ""%GARSDir%\Config\ConGOC.cmd""", vbHide, True)
                Shell("cmd /c echo set ModeOC=2R>> ""%GARSDir%\Config\ConGOC.cmd""", vbHide, True)
                System.Threading.Thread.Sleep(100)
                Shell("cmd /c """"%GARSDir%\System\ReBoot.cmd""""", vbHide)
                End
            End If
        Else
            PlaySound(_GARSDir + "\System\Sound\Sound6.wav", 1, SND_ASYNC)
            NotFoundForm.Show()
        End If
    End Sub
#End Region

#Region "Button3"
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If File.Exists(_GARSDir & "\BackupC.gho") Then
            title = "시스템 재시작"
            msg = "시스템을 재시작하여 제 3 윈도우의 자동 복원을 시작합니다." & vbCrLf & vbCrLf & "계속 진행하시겠습니까?"
            style = MsgBoxStyle.OkCancel + MsgBoxStyle.Information
            response = MsgBox(msg, style, title)
            If response = MsgBoxResult.Ok Then
                Shell("cmd /c echo rem PowerWindows Ghost Automated Recovery System - OneClick Configuration> ""%GARSDir%\Config\ConGOC.cmd""", vbHide, True)
                Shell("cmd /c echo. >> ""%GARSDir%\Config\ConGOC.cmd""", vbHide, True)
                Shell("cmd /c echo rem OneClick Boot Mode>> ""%GARSDir%\Config\ConGOC.cmd""", vbHide, True)
                Shell("cmd /c echo rem G = GARS Boot     M = Menu Boot     B = Backup Boot     R = Restore Boot>> ""%GARSDir%\Config\ConGOC.cmd""", vbHide, True)
                Shell("cmd /c echo. >> ""%GARSDir%\Config\ConGOC.cmd""", vbHide, True)
                Shell("cmd /c echo set ModeOC=3R>> ""%GARSDir%\Config\ConGOC.cmd""", vbHide, True)
                System.Threading.Thread.Sleep(100)
                Shell("cmd /c """"%GARSDir%\System\ReBoot.cmd""""", vbHide)
                End
            End If
        Else
            PlaySound(_GARSDir + "\System\Sound\Sound6.wav", 1, SND_ASYNC)
            NotFoundForm.Show()
        End If
    End Sub
#End Region

#Region "Button4"
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If File.Exists(_GARSDir & "\BackupD.gho") Then
            title = "시스템 재시작"
            msg = "시스템을 재시작하여 제 4 윈도우의 자동 복원을 시작합니다." & vbCrLf & vbCrLf & "계속 진행하시겠습니까?"
            style = MsgBoxStyle.OkCancel + MsgBoxStyle.Information
            response = MsgBox(msg, style, title)
            If response = MsgBoxResult.Ok Then
                Shell("cmd /c echo rem PowerWindows Ghost Automated Recovery System - OneClick Configuration> ""%GARSDir%\Config\ConGOC.cmd""", vbHide, True)
                Shell("cmd /c echo. >> ""%GARSDir%\Config\ConGOC.cmd""", vbHide, True)
                Shell("cmd /c echo rem OneClick Boot Mode>> ""%GARSDir%\Config\ConGOC.cmd""", vbHide, True)
                Shell("cmd /c echo rem G = GARS Boot     M = Menu Boot     B = Backup Boot     R = Restore Boot>> ""%GARSDir%\Config\ConGOC.cmd""", vbHide, True)
                Shell("cmd /c echo. >> ""%GARSDir%\Config\ConGOC.cmd""", vbHide, True)
                Shell("cmd /c echo set ModeOC=4R>> ""%GARSDir%\Config\ConGOC.cmd""", vbHide, True)
                System.Threading.Thread.Sleep(100)
                Shell("cmd /c """"%GARSDir%\System\ReBoot.cmd""""", vbHide)
                End
            End If
        Else
            PlaySound(_GARSDir + "\System\Sound\Sound6.wav", 1, SND_ASYNC)
            NotFoundForm.Show()
        End If
    End Sub
#End Region

#Region "Button5"
    ''' <summary>
    ''' Unlike the slot buttons, this handler checks for no image files. It relies only on the
    ''' Enabled state set during Load.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        title = "시스템 재시작"
        msg = "시스템을 재시작하여 설정된 전체 윈도우들의 일괄 자동 복원을 시작합니다." & vbCrLf & vbCrLf & "계속 진행하시겠습니까?"
        style = MsgBoxStyle.OkCancel + MsgBoxStyle.Information
        response = MsgBox(msg, style, title)
        If response = MsgBoxResult.Ok Then
            Shell("cmd /c echo rem PowerWindows Ghost Automated Recovery System - OneClick Configuration> ""%GARSDir%\Config\ConGOC.cmd""", vbHide, True)
            Shell("cmd /c echo. >> ""%GARSDir%\Config\ConGOC.cmd""", vbHide, True)
            Shell("cmd /c echo rem OneClick Boot Mode>> ""%GARSDir%\Config\ConGOC.cmd""", vbHide, True)
            Shell("cmd /c echo rem G = GARS Boot     M = Menu Boot     B = Backup Boot     R = Restore Boot>> ""%GARSDir%\Config\ConGOC.cmd""", vbHide, True)
            Shell("cmd /c echo. >> ""%GARSDir%\Config\ConGOC.cmd""", vbHide, True)
            ' AR selects the combined restore of all configured slots.
            Shell("cmd /c echo set ModeOC=AR>> ""%GARSDir%\Config\ConGOC.cmd""", vbHide, True)
            System.Threading.Thread.Sleep(100)
            Shell("cmd /c """"%GARSDir%\System\ReBoot.cmd""""", vbHide)
            End
        End If
    End Sub
#End Region

#Region "Button6"
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Plays a sound, closes this form and returns to MainForm.
        PlaySound(_GARSDir + "\System\Sound\Sound4.wav", 1, SND_ASYNC)
        Close()
        MainForm.Show()
    End Sub
#End Region

End Class
