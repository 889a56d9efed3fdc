''' <summary>
''' Opens the About dialog and, once it is closed, the Instructions dialog.
''' </summary>
Module Program
    Sub Main()
        Call New Form2().ShowDialog()
        Call New Form3().ShowDialog()
    End Sub
End Module
