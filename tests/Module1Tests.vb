''' <summary>
''' Expects both functions to return the whole text when the length exceeds it, and StrLeft to
''' return an empty string for all-space text.
''' </summary>
Public Class Module1Tests

    <Fact>
    Sub StrLeftTakesLeftCharacters()
        Assert.Equal("AB", StrLeft("ABCDE", 2))
        Assert.Equal("ABC", StrLeft("ABC", 7))
        Assert.Equal("", StrLeft("   ", 2))
    End Sub

    <Fact>
    Sub StrRightTakesRightCharacters()
        Assert.Equal("DE", StrRight("ABCDE", 2))
        Assert.Equal("ABC", StrRight("ABC", 7))
    End Sub

End Class
