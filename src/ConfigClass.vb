''' <summary>
''' Support class for the configuration; MainForm creates it in Form Load.
''' </summary>
Public Class ConfigClass

End Class
