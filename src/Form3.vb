''' <summary>
''' Declares a public class whose body adds no fields, methods or event handlers.
''' </summary>
Public Class Form3

End Class
