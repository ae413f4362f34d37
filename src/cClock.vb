' Adds an alarm to the ticking time, raising Alarm when a one-second step lands exactly on the
' stored alarm text.
Option Explicit On 
Option Strict On

Public Class cClock
    Inherits cTime
    Public sAlarmTime As String
    Public Event Alarm()
    Public Property AlarmTime() As String
        Get
            AlarmTime = sAlarmTime
        End Get
        Set(ByVal Value As String)
            sAlarmTime = Value
        End Set
    End Property
    Public Overrides Sub IncrementSecond()
        MyBase.IncrementSecond()
        ' The text is unpadded, so a time of 7:05:00 matches only "7:5:0".
        If Hour & ":" & Minute & ":" & Second = sAlarmTime Then RaiseEvent Alarm()
    End Sub
End Class
