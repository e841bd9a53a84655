''' <summary>
''' Checks that StrLeft and StrRight return leading or trailing characters, the whole string when
''' the count exceeds its length, and, for StrLeft, an empty string for an all-blank input.
''' </summary>
Public Class Module1Tests

    <Fact>
    Sub StrLeftTakesFirstCharacters()
        Assert.Equal("AB", StrLeft("ABCDE", 2))
    End Sub

    <Fact>
    Sub StrLeftPastEndGivesWholeString()
        Assert.Equal("ABC", StrLeft("ABC", 5))
    End Sub

    <Fact>
    Sub StrLeftOfBlankGivesEmpty()
        Assert.Equal("", StrLeft("   ", 2))
    End Sub

    <Fact>
    Sub StrRightTakesLastCharacters()
        Assert.Equal("DE", StrRight("ABCDE", 2))
    End Sub

    <Fact>
    Sub StrRightPastEndGivesWholeString()
        Assert.Equal("ABC", StrRight("ABC", 5))
    End Sub

End Class
