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
        Dim sText As String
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

    End Sub
    Private Sub ShowTime()


    End Sub

    Private Sub SetTime()


    End Sub

    Private Sub AlarmHandler()


        MsgBox("ALARM at ", , )
    End Sub

    Private Sub rbnAlarm_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbnAlarm.CheckedChanged
        grpTime.Text = "Alarm"
    End Sub

    Private Sub rbnTime_CheckedChanged(ByVal sender As System.Object, _
                ByVal e As System.EventArgs) Handles rbnTime.CheckedChanged
        grpTime.Text = "Time"
    End Sub

    Private Sub cmdSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSet.Click
        ' grpTime is disabled in the designer, so the drop-downs can only be used after Set is
        ' clicked.
        grpTime.Enabled = True
    End Sub
End Class
