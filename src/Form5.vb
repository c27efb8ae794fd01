''' <summary>
''' Form with an empty Load handler, carrying no logic of its own.
''' </summary>
Public Class Form5
    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
