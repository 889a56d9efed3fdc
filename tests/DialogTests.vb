''' <summary>
''' Checks that each dialog, constructed but never shown, puts an expected phrase in its TextBox1
''' control.
''' </summary>
Public Class DialogTests
    <Fact>
    Public Sub AboutShowsGameName()
        Assert.Contains("Игра линии 3 минимум в ряд", New Form2().Controls("TextBox1").Text)
    End Sub

    <Fact>
    Public Sub InstructionsLoadFromResources()
        ' Form3's text must already be set when the constructor returns, because no Load event
        ' runs here.
        Assert.Contains("минимум 3 в ряд", New Form3().Controls("TextBox1").Text)
    End Sub
End Class
