Public Class MainForm

#Region " Global variable declaration "

    '#########################################
    'Window settings and support classes
    '#########################################
    Private g_Lang As Language              'support class for the multi-language choice
    Private g_Commands As Commands          'class that manage the commands
    ''' <summary>
    ''' Created in Form Load; Nothing before that event runs.
    ''' </summary>
    Private g_MyConfig As ConfigClass       'Support class for the configuration
    Private g_InitialSize As System.Drawing.Size    'startup form size

    '#########################################
    'Delegate for call thread function
    '#########################################
    Private Delegate Sub AddTextToMainLogDel(ByVal p_Message As String)

#End Region

#Region " Global functions "

    '#########################################
    'Add log text in main form
    '#########################################
    Public Sub AddTextToMainLog(ByVal p_Message As String)

        ' Controls may only be touched on the thread that created them, so calls from background
        ' threads are handed to the UI thread here.
        If MainTextBox.InvokeRequired Then
            Dim d As New AddTextToMainLogDel(AddressOf AddTextToMainLog)
            ' Invoke waits until the UI thread runs the call; there InvokeRequired is False, so
            ' the same method reaches the append branch.
            Me.Invoke(d, New Object() {p_Message})
        Else
            ' No line break is added, so callers must end each message with one.
            MainTextBox.AppendText(p_Message)
        End If


    End Sub

#End Region

#Region " MainForm form events "

    '#########################################
    'Form Load
    '#########################################
    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'init language support 
        g_Lang = New Language()
        'init config 
        g_MyConfig = New ConfigClass()

        'Init commands class
        g_Commands = New Commands()

        'set startup form state and save global form size
        Me.WindowState = FormWindowState.Normal
        ' Read after forcing Normal state, so this is the restored size rather than a maximized
        ' one.
        g_InitialSize = Me.Size

        'Load main configuration
        Call LoadMainConfig()

    End Sub

    '#########################################
    ' Form close
    '#########################################
    Private Sub MainForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        'Save main configuration
        Call SaveMainConfig()
    End Sub

#End Region

#Region " MainForm buttons "

    '#########################################
    'Open the screens; the back buttons of BackupForm and RestoreForm show this form again
    '#########################################
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
        BackupForm.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
        RestoreForm.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        GExpForm.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        PIDTestForm.Show()
    End Sub

#End Region

#Region " General form functions "

    ''----------------------------------------------------------------------------
    ' Load main configuration and set control values
    '----------------------------------------------------------------------------
    Private Sub LoadMainConfig()

    End Sub


    ''----------------------------------------------------------------------------
    ' Save main configuration changes
    '----------------------------------------------------------------------------
    Private Sub SaveMainConfig()


    End Sub


#End Region


End Class
