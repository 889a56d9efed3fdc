''' <summary>
''' Handles the base class's Load event with a handler whose body does nothing.
''' </summary>
Public Class Form2
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
