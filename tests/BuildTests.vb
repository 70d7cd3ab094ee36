''' <summary>
''' Checks that numericonly on Class3 returns False for a digit and for 8, the backspace code, but
''' True for a letter.
''' </summary>
Public Class BuildTests
    <Fact>
    Public Sub NumericOnlyLetsDigitsAndBackspaceThrough()
        Dim rule As New Class3
        Assert.False(rule.numericonly(Asc("7")))
        Assert.False(rule.numericonly(8))
        Assert.True(rule.numericonly(Asc("a")))
    End Sub
End Class
