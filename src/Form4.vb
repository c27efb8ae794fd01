''' <summary>
''' Form whose Load handler is empty, so it adds no behaviour of its own.
''' </summary>
Public Class Form4
    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
