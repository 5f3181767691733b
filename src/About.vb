''' <summary>
''' Holds the About form's code; its one button click handler is empty.
''' </summary>
Public Class About

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
