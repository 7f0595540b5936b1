''' <summary>
''' Checks that Transform moves letters thirteen places, wrapping past Z, keeps case and
''' punctuation, and returns empty input unchanged.
''' </summary>
Public Class Rot13HelperTests
    <Fact>
    Public Sub TransformTurnsLettersThirteenPlaces()
        Assert.Equal("Uryyb, Jbeyq! KLM abc", Rot13Helper.Transform("Hello, World! XYZ nop", ""))
        Assert.Equal("", Rot13Helper.Transform("", ""))
    End Sub
End Class
