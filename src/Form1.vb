Option Strict On
Option Explicit On

Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    <STAThread()> Public Shared Sub Main()
        Application.Run(New Form1)
    End Sub

    Public nTime As New cTime
    Public nClock As New cClock
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        ' Hours stop at 23 while minutes and seconds go on to 59, so the shared range 0 to 23 is
        ' filled in one loop.
        For i = 0 To 23
            cboHours.Items.Add(i)
            cboMinutes.Items.Add(i)
            cboSeconds.Items.Add(i)
        Next
        For i = 24 To 59
            cboMinutes.Items.Add(i)
            cboSeconds.Items.Add(i)
        Next
        ' Each list starts at zero, the value the cTime fields start at.
        cboHours.Text = "0"
        cboMinutes.Text = "0"
        cboSeconds.Text = "0"
        ShowTime()
        AddHandler nClock.Alarm, AddressOf AlarmHandler
        Timer1.Start()

    End Sub
    Private Sub ShowTime()
        ' While grpTime is enabled a new time is being picked, so the running clock is not shown.
        If Not grpTime.Enabled Then
            cboHours.Text = CStr(nClock.Hour)
            cboMinutes.Text = CStr(nClock.Minute)
            cboSeconds.Text = CStr(nClock.Second)
        End If
    End Sub

    Private Sub SetTime()
        Dim intHour As Integer = CInt(cboHours.Text)
        Dim intMinute As Integer = CInt(cboMinutes.Text)
        Dim intSecond As Integer = CInt(cboSeconds.Text)
        If rbnAlarm.Checked Then
            nClock.AlarmTime = intHour & ":" & intMinute & ":" & intSecond
        Else
            nClock.SetTime(intHour, intMinute, intSecond)
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        nClock.IncrementSecond()
        ShowTime()
    End Sub

    Private Sub AlarmHandler()
        MsgBox("ALARM at " & nClock.AlarmTime)
    End Sub

    Private Sub rbnAlarm_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbnAlarm.CheckedChanged
        grpTime.Text = "Alarm"
    End Sub

    Private Sub rbnTime_CheckedChanged(ByVal sender As System.Object, _
                ByVal e As System.EventArgs) Handles rbnTime.CheckedChanged
        grpTime.Text = "Time"
    End Sub

    Private Sub btnSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSet.Click
        ' grpTime is disabled in the designer, so the drop-downs can only be used after Set is
        ' clicked; clicking it again stores the picked time and disables them.
        If grpTime.Enabled Then SetTime()
        grpTime.Enabled = Not grpTime.Enabled
    End Sub
End Class
