' The jobs through Form1 as the program starts it: a shown New Form1, so that Form1_Load runs.
Public Class Form1Tests
    Private Shared Function ShowForm() As Form1
        Dim f As New Form1
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub StartFillsTheDropDownsAtZeroAndSetEnablesThem()
        Using f = ShowForm()
            Assert.Equal("My Alarm Clock", f.Text)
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
            f.rbnAlarm.Checked = True
            Assert.Equal("Alarm", f.grpTime.Text)
            f.rbnTime.Checked = True
            Assert.Equal("Time", f.grpTime.Text)
        End Using
    End Sub
End Class
