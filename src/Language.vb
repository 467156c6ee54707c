''' <summary>
''' Support class for the multi-language choice; MainForm creates it in Form Load.
''' </summary>
Public Class Language

End Class
