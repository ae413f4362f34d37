Partial Public Class Form1

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cboHours As System.Windows.Forms.ComboBox
    Friend WithEvents cboMinutes As System.Windows.Forms.ComboBox
    Friend WithEvents cboSeconds As System.Windows.Forms.ComboBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents grpTime As System.Windows.Forms.GroupBox
    Friend WithEvents rbnAlarm As System.Windows.Forms.RadioButton
    Friend WithEvents rbnTime As System.Windows.Forms.RadioButton
    Friend WithEvents lblSeconds As System.Windows.Forms.Label
    Friend WithEvents lblMinutes As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.grpTime = New System.Windows.Forms.GroupBox()
        Me.cboSeconds = New System.Windows.Forms.ComboBox()
        Me.cboMinutes = New System.Windows.Forms.ComboBox()
        Me.cboHours = New System.Windows.Forms.ComboBox()
        Me.lblSeconds = New System.Windows.Forms.Label()
        Me.lblMinutes = New System.Windows.Forms.Label()
        Me.lblHours = New System.Windows.Forms.Label()
        Me.btnSet = New System.Windows.Forms.Button()
        Me.grpAlarm = New System.Windows.Forms.GroupBox()
        Me.rbnAlarm = New System.Windows.Forms.RadioButton()
        Me.rbnTime = New System.Windows.Forms.RadioButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.grpTime.SuspendLayout()
        Me.grpAlarm.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpTime
        '
        Me.grpTime.Controls.AddRange(New System.Windows.Forms.Control() {Me.cboSeconds, Me.cboMinutes, Me.cboHours, Me.lblSeconds, Me.lblMinutes, Me.lblHours})
        Me.grpTime.Enabled = False
        Me.grpTime.Location = New System.Drawing.Point(32, 40)
        Me.grpTime.Name = "grpTime"
        Me.grpTime.Size = New System.Drawing.Size(192, 72)
        Me.grpTime.TabIndex = 0
        Me.grpTime.TabStop = False
        Me.grpTime.Text = "Time"
        '
        'cboSeconds
        '
        Me.cboSeconds.Location = New System.Drawing.Point(136, 40)
        Me.cboSeconds.Name = "cboSeconds"
        Me.cboSeconds.Size = New System.Drawing.Size(48, 21)
        Me.cboSeconds.TabIndex = 5
        '
        'cboMinutes
        '
        Me.cboMinutes.Location = New System.Drawing.Point(72, 40)
        Me.cboMinutes.Name = "cboMinutes"
        Me.cboMinutes.Size = New System.Drawing.Size(48, 21)
        Me.cboMinutes.TabIndex = 4
        '
        'cboHours
        '
        Me.cboHours.Location = New System.Drawing.Point(8, 40)
        Me.cboHours.Name = "cboHours"
        Me.cboHours.Size = New System.Drawing.Size(48, 21)
        Me.cboHours.TabIndex = 3
        '
        'lblSeconds
        '
        Me.lblSeconds.Location = New System.Drawing.Point(136, 24)
        Me.lblSeconds.Name = "lblSeconds"
        Me.lblSeconds.Size = New System.Drawing.Size(48, 16)
        Me.lblSeconds.TabIndex = 2
        Me.lblSeconds.Text = "Seconds"
        '
        'lblMinutes
        '
        Me.lblMinutes.Location = New System.Drawing.Point(72, 24)
        Me.lblMinutes.Name = "lblMinutes"
        Me.lblMinutes.Size = New System.Drawing.Size(48, 16)
        Me.lblMinutes.TabIndex = 1
        Me.lblMinutes.Text = "Minutes"
        Me.lblMinutes.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblHours
        '
        Me.lblHours.Location = New System.Drawing.Point(16, 24)
        Me.lblHours.Name = "lblHours"
        Me.lblHours.Size = New System.Drawing.Size(40, 16)
        Me.lblHours.TabIndex = 0
        Me.lblHours.Text = "Hours"
        '
        'btnSet
        '
        Me.btnSet.Location = New System.Drawing.Point(168, 160)
        Me.btnSet.Name = "btnSet"
        Me.btnSet.TabIndex = 6
        Me.btnSet.Text = "Set"
        '
        'grpAlarm
        '
        Me.grpAlarm.Controls.AddRange(New System.Windows.Forms.Control() {Me.rbnAlarm, Me.rbnTime})
        Me.grpAlarm.Location = New System.Drawing.Point(32, 136)
        Me.grpAlarm.Name = "grpAlarm"
        Me.grpAlarm.Size = New System.Drawing.Size(104, 64)
        Me.grpAlarm.TabIndex = 7
        Me.grpAlarm.TabStop = False
        '
        'rbnAlarm
        '
        Me.rbnAlarm.Location = New System.Drawing.Point(8, 40)
        Me.rbnAlarm.Name = "rbnAlarm"
        Me.rbnAlarm.Size = New System.Drawing.Size(72, 16)
        Me.rbnAlarm.TabIndex = 1
        Me.rbnAlarm.Text = "Alarm"
        '
        'rbnTime
        '
        Me.rbnTime.Location = New System.Drawing.Point(8, 16)
        Me.rbnTime.Name = "rbnTime"
        Me.rbnTime.Size = New System.Drawing.Size(72, 16)
        Me.rbnTime.TabIndex = 0
        Me.rbnTime.Text = "Time"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(256, 222)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.grpAlarm, Me.grpTime, Me.btnSet})
        Me.Name = "Form1"
        Me.Text = "My Alarm Clock"
        Me.grpTime.ResumeLayout(False)
        Me.grpAlarm.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblHours As System.Windows.Forms.Label
    Friend WithEvents btnSet As System.Windows.Forms.Button
    Friend WithEvents grpAlarm As System.Windows.Forms.GroupBox

#End Region

End Class
