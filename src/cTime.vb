' Keeps a 24-hour time of day in public hour, minute and second fields and advances it one second
' at a time. Each field that passes its limit resets to 0 and carries into the next, with the hour
' wrapping from 23 to 0.
Option Strict On
Option Explicit On

Public Class cTime

    Public intHour As Integer
    Public intMinute As Integer
    Public intSecond As Integer

    'Read only Properties, can't be written to 
    'like Time.Hour = 3
    Public ReadOnly Property Hour() As Integer
        Get
            Hour = intHour
        End Get
    End Property
    Public ReadOnly Property Minute() As Integer
        Get
            Minute = intMinute
        End Get
    End Property
    Public ReadOnly Property Second() As Integer
        Get
            Second = intSecond
        End Get
    End Property
    ''' <summary>
    ''' Values are stored without range checks; the next increment resets any out-of-range field it
    ''' reaches to 0.
    ''' </summary>
    Public Sub SetTime(ByVal intHour As Integer, ByVal intMinute As Integer, ByVal intSecond As Integer)
        Me.intHour = intHour
        Me.intMinute = intMinute
        Me.intSecond = intSecond
    End Sub
    Public Overridable Sub IncrementSecond()
        intSecond += 1
        ' For example, 23:59:59 carries through all three fields to 0:0:0.
        If intSecond < 0 OrElse intSecond >= 60 Then
            IncrementMinute()
            intSecond = 0
        End If
    End Sub
    Public Sub IncrementMinute()
        intMinute += 1
        If intMinute < 0 OrElse intMinute >= 60 Then
            IncrementHour()
            intMinute = 0
        End If
    End Sub
    Public Sub IncrementHour()
        intHour += 1
        If intHour < 0 OrElse intHour >= 24 Then
            intHour = 0
        End If
    End Sub

    Public Sub New()
        SetTime(0, 0, 0)
    End Sub
End Class
