''' <summary>
''' Class that manages the commands; MainForm creates it in Form Load.
''' </summary>
Public Class Commands

End Class
