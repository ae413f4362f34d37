''' <summary>
''' Checks that cClock raises its Alarm event exactly once, when IncrementSecond moves the time from
''' 6:59:59 onto the matching alarm string, and not at all when no alarm is set; the nAlarms field
''' counts the events raised within each test instance.
''' </summary>
Public Class cClockTests
    Private nAlarms As Integer

    Private Function ClockAt6_59_59() As cClock
        Dim c As New cClock
        AddHandler c.Alarm, Sub() nAlarms += 1
        c.SetTime(6, 59, 59)
        Return c
    End Function

    <Fact>
    Public Sub AlarmIsRaisedOnceWhenTheClockReachesTheAlarmTime()
        Dim c = ClockAt6_59_59()
        c.AlarmTime = "7:0:0"
        c.IncrementSecond()
        Assert.Equal({7, 0, 0}, {c.Hour, c.Minute, c.Second})
        Assert.Equal(1, nAlarms)
        c.IncrementSecond()
        Assert.Equal(1, nAlarms)
    End Sub

    <Fact>
    Public Sub NoAlarmIsRaisedWithoutAnAlarmTime()
        ClockAt6_59_59().IncrementSecond()
        Assert.Equal(0, nAlarms)
    End Sub
End Class
