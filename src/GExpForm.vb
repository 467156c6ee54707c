''' <summary>
''' Offers four backup image slots, A to D, each a .gho file in the directory named by the GARSDir
''' environment variable. Load reads that directory into _GARSDir and enables each slot's button
''' only when its file exists. Hovering over a button puts the file's path, or a not-configured
''' message, in Label3. Clicking plays a sound and opens that image with ghostexp.exe. Every other
''' handler builds its paths from _GARSDir, so they depend on Load having run first.
''' </summary>
Public Class GExpForm
    ''' <summary>
    ''' Uses the ANSI entry point, so lpszName is marshalled as an ANSI string. Here it is always
    ''' passed a file path.
    ''' </summary>
    Public Declare Ansi Function PlaySound Lib "winmm.dll" Alias "PlaySoundA" (ByVal lpszName As String, ByVal hModule As Integer, ByVal dwFlags As Integer) As Integer
    Private Shared SND_ASYNC As Integer = &H1 '사운드의 재생이 비동기적임을 지정합니다.
    Private Shared SND_MEMORY As Integer = &H4 'pszSound 파라미터가 메모리 상의 파일 이미지임을 지정합니다
    Private _GARSDir As String
    Private SkinFile As String
    Private Sub GExpForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Read once per form load; files added or removed later do not change the buttons until
        ' the form is loaded again.
        _GARSDir = Environ("GARSDir")
        ' Left blank until the pointer rests on one of the slot buttons.
        Label3.Text = ""
        If IO.File.Exists(_GARSDir & "\BackupA.gho") Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If
        If IO.File.Exists(_GARSDir & "\BackupB.gho") Then
            Button2.Enabled = True
        Else
            Button2.Enabled = False
        End If
        If IO.File.Exists(_GARSDir & "\BackupC.gho") Then
            Button3.Enabled = True
        Else
            Button3.Enabled = False
        End If
        If IO.File.Exists(_GARSDir & "\BackupD.gho") Then
            Button4.Enabled = True
        Else
            Button4.Enabled = False
        End If
    End Sub

    Private Sub Button1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseHover
        ' Checks the file again when the pointer hovers, so the label reflects the disk as it is
        ' now rather than as it was at load.
        If IO.File.Exists(_GARSDir & "\BackupA.gho") Then
            Label3.Text = ""
            Label3.Text = _GARSDir & "\BackupA.gho"
        Else
            Label3.Text = "아직 구성되지 않았습니다."
        End If
    End Sub

    Private Sub Button2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseHover
        If IO.File.Exists(_GARSDir & "\BackupB.gho") Then
            Label3.Text = ""
            Label3.Text = _GARSDir & "\BackupB.gho"
        Else
            Label3.Text = "아직 구성되지 않았습니다."
        End If

    End Sub

   
    Private Sub Button3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseHover
        If IO.File.Exists(_GARSDir & "\BackupC.gho") Then
            Label3.Text = ""
            Label3.Text = _GARSDir & "\BackupC.gho"
        Else
            Label3.Text = "아직 구성되지 않았습니다."
        End If
    End Sub

    Private Sub Button4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseHover
        If IO.File.Exists(_GARSDir & "\BackupD.gho") Then
            Label3.Text = ""
            Label3.Text = _GARSDir & "\BackupD.gho"
        Else
            Label3.Text = "아직 구성되지 않았습니다."
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' SND_ASYNC returns at once, so the viewer launches while the sound is still playing.
        PlaySound(_GARSDir & "\System\Sound\Sound3.wav", 1, SND_ASYNC)
        ' Both the executable and the image path are wrapped in quotes so that a GARSDir
        ' containing spaces still splits into one program and one argument. Shell does not wait
        ' for the viewer to exit.
        Shell("""" & _GARSDir & "\Command\ghostexp.exe"" """ & _GARSDir & "\BackupA.gho""", AppWinStyle.NormalFocus)
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        PlaySound(_GARSDir & "\System\Sound\Sound3.wav", 1, SND_ASYNC)
        Shell("""" & _GARSDir & "\Command\ghostexp.exe"" """ & _GARSDir & "\BackupB.gho""", AppWinStyle.NormalFocus)
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        PlaySound(_GARSDir & "\System\Sound\Sound3.wav", 1, SND_ASYNC)
        Shell("""" & _GARSDir & "\Command\ghostexp.exe"" """ & _GARSDir & "\BackupC.gho""", AppWinStyle.NormalFocus)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        PlaySound(_GARSDir & "\System\Sound\Sound3.wav", 1, SND_ASYNC)
        Shell("""" & _GARSDir & "\Command\ghostexp.exe"" """ & _GARSDir & "\BackupD.gho""", AppWinStyle.NormalFocus)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Starts the closing sound asynchronously, then closes the form straight away.
        PlaySound(_GARSDir & "\System\Sound\Sound4.wav", 1, SND_ASYNC)
        Me.Close()
    End Sub
End Class
