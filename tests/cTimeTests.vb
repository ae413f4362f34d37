Public Class cTimeTests
    ' 12:59:59 carries the second and the minute into 13:0:0; 23:59:59 also wraps the hour to 0:0:0.
    <Theory>
    <InlineData(12, 13)>
    <InlineData(23, 0)>
    Public Sub SetTimeStoresAndOneSecondCarriesIntoTheNextHour(intHour As Integer, intNextHour As Integer)
        Dim t As New cTime
        t.SetTime(intHour, 59, 59)
        Assert.Equal({intHour, 59, 59}, {t.Hour, t.Minute, t.Second})
        t.IncrementSecond()
        Assert.Equal({intNextHour, 0, 0}, {t.Hour, t.Minute, t.Second})
    End Sub
End Class
