''' <summary>
''' The screens inside the test process, on the program's own default form instances.
''' </summary>
Public Class ScreenTests
    Inherits GarsTest

    ''' <summary>
    ''' Controls.Find also searches nested containers, and Single throws when the name matches no
    ''' control or several.
    ''' </summary>
    Private Shared Function Find(ByVal form As Form, ByVal name As String) As Control
        Return form.Controls.Find(name, True).Single()
    End Function

    ''' <summary>
    ''' Each back button must dispose its screen and show MainForm again, so the second half starts
    ''' from a visible MainForm.
    ''' </summary>
    <Fact>
    Public Sub BackupAndRestoreHideMainFormUntilTheirBackButton()
        Dim main = Forms.MainForm
        main.Show()
        main.Button1.PerformClick()
        Dim backup = Forms.BackupForm
        Assert.True(backup.Visible)
        Assert.False(main.Visible)
        backup.Button6.PerformClick()
        Assert.True(backup.IsDisposed)
        Assert.True(main.Visible)

        main.Button2.PerformClick()
        Dim restore = Forms.RestoreForm
        Assert.True(restore.Visible)
        Assert.False(main.Visible)
        restore.Button6.PerformClick()
        Assert.True(restore.IsDisposed)
        Assert.True(main.Visible)
    End Sub

    ''' <summary>
    ''' Unlike the slot screens, the image explorer and PID screens leave MainForm visible, and
    ''' their close buttons dispose them.
    ''' </summary>
    <Fact>
    Public Sub ImageExplorerAndPidScreensOpenOverMainFormAndClose()
        Dim main = Forms.MainForm
        main.Show()
        main.Button3.PerformClick()
        Dim explorer = Forms.GExpForm
        Assert.True(explorer.Visible AndAlso main.Visible)
        explorer.Button5.PerformClick()
        Assert.True(explorer.IsDisposed)

        main.Button4.PerformClick()
        Dim pid = Forms.PIDTestForm
        Assert.True(pid.Visible AndAlso main.Visible)
        pid.Button2.PerformClick()
        Assert.True(pid.IsDisposed)
    End Sub

    ''' <summary>
    ''' Join is polled every 10 ms while DoEvents pumps messages, so work that the worker hands to
    ''' the UI thread can run instead of both threads waiting on each other.
    ''' </summary>
    <Fact>
    Public Sub AddTextToMainLogFromAnotherThreadLandsInMainTextBox()
        Dim main = Forms.MainForm
        main.Show()
        main.AddTextToMainLog("first" & vbNewLine)
        Dim worker As New Threading.Thread(Sub() main.AddTextToMainLog("from a worker" & vbNewLine))
        worker.Start()
        Do
            Application.DoEvents()
        Loop Until worker.Join(10)
        Assert.Equal("first" & vbNewLine & "from a worker" & vbNewLine, main.MainTextBox.Text)
    End Sub

    ''' <summary>
    ''' Each slot screen is created fresh through Activator. srcA, srcB and srcC are present and
    ''' srcD is absent, so slots A to C are enabled, D shows NotConfigured, and the batch button is
    ''' enabled at height 252.
    ''' </summary>
    <Theory, InlineData(GetType(BackupForm)), InlineData(GetType(RestoreForm))>
    Public Sub SlotScreenShowsConfiguredSlotsAndSizesBatchButton(ByVal screen As Type)
        Make("Config\Settings\srcA.txt", "Windows 10", "C: 100GB")
        Make("Config\Settings\srcB.txt", "Windows 7")
        Make("Config\Settings\srcC.txt", "Windows XP")
        Dim form = DirectCast(Activator.CreateInstance(screen), Form)
        form.Show()
        ' Both of srcA's lines come back, each followed by vbNewLine.
        Assert.Equal("Windows 10" & vbNewLine & "C: 100GB" & vbNewLine, Find(form, "Label2").Text)
        Assert.Equal("Windows 7" & vbNewLine, Find(form, "Label4").Text)
        Assert.True(Find(form, "Panel1").Enabled AndAlso Find(form, "Panel2").Enabled AndAlso Find(form, "Panel3").Enabled)
        Assert.Equal(NotConfigured, Find(form, "Label8").Text)
        Assert.False(Find(form, "Panel4").Enabled)
        Assert.True(Find(form, "Button5").Enabled)
        Assert.Equal(252, Find(form, "Button5").Height)
    End Sub

    ''' <summary>
    ''' With srcB missing, the batch button is disabled and its height is pinned at 338 instead of
    ''' 252, even though srcD exists.
    ''' </summary>
    <Theory, InlineData(GetType(BackupForm)), InlineData(GetType(RestoreForm))>
    Public Sub SlotScreenWithoutSrcBDisablesBatchButton(ByVal screen As Type)
        Make("Config\Settings\srcA.txt", "Windows 10")
        Make("Config\Settings\srcD.txt", "Windows XP")
        Dim form = DirectCast(Activator.CreateInstance(screen), Form)
        form.Show()
        Assert.Equal(NotConfigured, Find(form, "Label4").Text)
        Assert.False(Find(form, "Panel2").Enabled)
        Assert.False(Find(form, "Button5").Enabled)
        Assert.Equal(338, Find(form, "Button5").Height)
    End Sub

    ''' <summary>
    ''' Only BackupA.gho exists, so slot A keeps its start caption while slot B is labelled as
    ''' having no backup.
    ''' </summary>
    <Fact>
    Public Sub RestoreScreenMarksSlotsWithoutImage()
        Make("BackupA.gho", "image")
        Dim restore = Forms.RestoreForm
        restore.Show()
        Assert.Equal("복원 시작", restore.Button1.Text)
        Assert.Equal("백업 없음", restore.Button2.Text)
    End Sub

    ''' <summary>
    ''' Slot B is configured but has no BackupB.gho, so clicking it must open NotFoundForm with a
    ''' background image and leave ConGOC.cmd uncreated.
    ''' </summary>
    <Fact>
    Public Sub RestoreWithoutImageShowsNotFoundNoticeAndWritesNothing()
        Make("Config\Settings\srcB.txt", "Windows 7")
        Dim restore = Forms.RestoreForm
        restore.Show()
        restore.Button2.PerformClick()
        Dim notice = Forms.NotFoundForm
        Assert.True(notice.Visible)
        Assert.NotNull(notice.BackgroundImage)
        Assert.False(File.Exists(InGars("Config\ConGOC.cmd")))
        notice.Button1.PerformClick()
        Assert.True(notice.IsDisposed)
    End Sub

    <Fact>
    Public Sub ImageExplorerOffersOnlyExistingImagesAndOpensThem()
        Make("BackupA.gho", "image")
        Dim explorer = Forms.GExpForm
        explorer.Show()
        Assert.True(explorer.Button1.Enabled)
        Assert.False(explorer.Button2.Enabled)
        ' Hover reaches the protected OnMouseHover through reflection.
        Hover(explorer.Button1)
        ' The program joins GARSDir and the file name with a backslash, so the expected text uses
        ' "\" rather than InGars.
        Assert.Equal(GarsDir & "\BackupA.gho", explorer.Label3.Text)
        Hover(explorer.Button2)
        Assert.Equal(NotConfigured, explorer.Label3.Text)
        explorer.Button1.PerformClick()
        ' The log line gives the opened path and its size: "image" plus the one newline that
        ' WriteAllLines adds on a Unix line ending makes 6 bytes.
        Assert.Equal({"ghostexp: " & InGars("BackupA.gho") & ", 6 bytes"}, WaitForLines("Command\ghostexp.log"))
    End Sub

    ''' <summary>
    ''' Load appends vbCrLf after every line it reads, so each box ends with one, and with both
    ''' files present the button asks for a retest.
    ''' </summary>
    <Fact>
    Public Sub PidScreenShowsTestedListsAndAsksForRetest()
        Make("Config\Settings\PID_Win.txt", "Disk: 1", "Volume C")
        Make("Config\Settings\PID_Pe.txt", "Disk: 0")
        Dim pid = Forms.PIDTestForm
        pid.Show()
        Assert.Equal("Disk: 1" & vbCrLf & "Volume C" & vbCrLf, pid.TextBox1.Text)
        Assert.Equal("Disk: 0" & vbCrLf, pid.TextBox2.Text)
        Assert.Equal("Windows - PE : PID 일치 여부 다시 테스트하기", pid.Button1.Text)
    End Sub

    ''' <summary>
    ''' Without PID_Pe.txt the second box is disabled and shows the not-yet-tested notice, and Load
    ''' leaves the button's start caption unchanged.
    ''' </summary>
    <Fact>
    Public Sub PidScreenWithoutPeListAsksForTest()
        Make("Config\Settings\PID_Win.txt", "Disk: 1")
        Dim pid = Forms.PIDTestForm
        pid.Show()
        Assert.True(pid.TextBox1.Enabled)
        Assert.False(pid.TextBox2.Enabled)
        Assert.StartsWith("아직 테스트를 진행하지 않았습니다.", pid.TextBox2.Text)
        Assert.Equal("Windows - PE : PID 일치 여부 테스트 시작하기", pid.Button1.Text)
    End Sub
End Class
