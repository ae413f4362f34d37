' The jobs through Form1 as the program starts it: a shown New Form1, so that Form1_Load runs.
Public Class Form1Tests
    ''' <summary>
    ''' Show raises the Load event, so Form1_Load has filled and zeroed the drop-downs before any
    ''' assertion runs; each caller disposes the form through Using.
    ''' </summary>
    Private Shared Function ShowForm() As Form1
        Dim f As New Form1
        f.Show()
        Return f
    End Function

    ' Clicks Set, picks the time in the drop-downs and clicks Set again.
    Private Shared Sub SetDropDowns(f As Form1, sHour As String, sMinute As String, sSecond As String)
        ' The first click enables grpTime so the drop-downs can be edited, and the second click
        ' applies the chosen time either to the clock or to the alarm.
        f.btnSet.PerformClick()
        f.cboHours.Text = sHour
        f.cboMinutes.Text = sMinute
        f.cboSeconds.Text = sSecond
        f.btnSet.PerformClick()
    End Sub

    <Fact>
    Public Sub StartFillsTheDropDownsAtZeroAndSetEnablesThem()
        Using f = ShowForm()
            Assert.Equal("My Alarm Clock", f.Text)
            ' The items are stored as Integers 0 to 23, but the Text values below are compared as
            ' strings.
            Assert.Equal(Enumerable.Range(0, 24), f.cboHours.Items.Cast(Of Integer)())
            Assert.Equal(Enumerable.Range(0, 60), f.cboMinutes.Items.Cast(Of Integer)())
            Assert.Equal(Enumerable.Range(0, 60), f.cboSeconds.Items.Cast(Of Integer)())
            Assert.Equal({"0", "0", "0"}, {f.cboHours.Text, f.cboMinutes.Text, f.cboSeconds.Text})
            Assert.False(f.grpTime.Enabled)
            f.btnSet.PerformClick()
            Assert.True(f.grpTime.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub TheRadioButtonsLabelTheGroupAlarmOrTime()
        Using f = ShowForm()
            ' The group caption follows whichever radio button was checked last.
            f.rbnAlarm.Checked = True
            Assert.Equal("Alarm", f.grpTime.Text)
            f.rbnTime.Checked = True
            Assert.Equal("Time", f.grpTime.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SetTimeThenOneTickAdvancesTheShownClock()
        Using f = ShowForm()
            SetDropDowns(f, "23", "59", "59")
            ' One Tick of Timer1, as its interval would raise it.
            GetType(System.Windows.Forms.Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.Timer1, {EventArgs.Empty})
            ' Adding one second to 23:59:59 wraps to 0:0:0, and the tick writes that time back
            ' into the drop-downs as "0".
            Assert.Equal({"0", "0", "0"}, {f.cboHours.Text, f.cboMinutes.Text, f.cboSeconds.Text})
            ' After the Set and Tick sequence, the group is disabled again.
            Assert.False(f.grpTime.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub SetWithAlarmCheckedStoresTheAlarmTimeAndLeavesTheClock()
        Using f = ShowForm()
            f.rbnAlarm.Checked = True
            SetDropDowns(f, "7", "5", "0")
            ' The alarm is stored as an unpadded "H:M:S" string, so 7, 5 and 0 give "7:5:0" rather
            ' than "07:05:00".
            Assert.Equal("7:5:0", f.nClock.AlarmTime)
            ' The clock keeps the 0:0:0 it started at.
            Assert.Equal({0, 0, 0}, {f.nClock.Hour, f.nClock.Minute, f.nClock.Second})
        End Using
    End Sub
End Class
