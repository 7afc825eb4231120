Imports Xunit

''' <summary>
''' Each pair of tests asserts the same expectations for ConsumSetup and ConsumUp.
''' </summary>
Public Class Module1Tests

    <Fact>
    Public Sub ConsumSetupStrLeft()
        Assert.Equal("Consum", ConsumSetup.Module1.StrLeft("Consumption", 6))
        ' A count of 9 on a three-character string expects the whole string back rather than an
        ' error.
        Assert.Equal("abc", ConsumSetup.Module1.StrLeft("abc", 9))
        ' Taking two characters from three spaces is expected to give an empty string, so
        ' whitespace is removed.
        Assert.Equal("", ConsumSetup.Module1.StrLeft("   ", 2))
    End Sub

    <Fact>
    Public Sub ConsumSetupStrRight()
        Assert.Equal("mption", ConsumSetup.Module1.StrRight("Consumption", 6))
        ' A count longer than the string also returns the whole string when taking from the right.
        Assert.Equal("abc", ConsumSetup.Module1.StrRight("abc", 9))
    End Sub

    <Fact>
    Public Sub ConsumUpStrLeft()
        Assert.Equal("Consum", ConsumUp.Module1.StrLeft("Consumption", 6))
        Assert.Equal("abc", ConsumUp.Module1.StrLeft("abc", 9))
        Assert.Equal("", ConsumUp.Module1.StrLeft("   ", 2))
    End Sub

    <Fact>
    Public Sub ConsumUpStrRight()
        Assert.Equal("mption", ConsumUp.Module1.StrRight("Consumption", 6))
        Assert.Equal("abc", ConsumUp.Module1.StrRight("abc", 9))
    End Sub

End Class
