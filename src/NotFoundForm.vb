''' <summary>
''' Form whose only shown behavior is closing itself when Button1 is clicked.
''' </summary>
Public Class NotFoundForm

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()

    End Sub
End Class
