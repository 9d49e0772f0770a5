<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DateTime
    Inherits SystemInformation.TaskPanelBase

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lblDateTime As System.Windows.Forms.Label
    Friend WithEvents picDateTime As System.Windows.Forms.PictureBox
    Friend WithEvents lblLocalDateTime As System.Windows.Forms.Label
    Friend WithEvents lblOffsetFromUTC As System.Windows.Forms.Label
    Friend WithEvents lblTimeZone As System.Windows.Forms.Label
    Friend WithEvents lblCurrentDateTime As System.Windows.Forms.Label
    Friend WithEvents lblSeparator As System.Windows.Forms.Label
    Friend WithEvents lblUniversal As System.Windows.Forms.Label
    Friend WithEvents lblUniversalDateTime As System.Windows.Forms.Label
    Friend WithEvents lblLocal As System.Windows.Forms.Label
    Friend WithEvents lblDaylightEndDate As System.Windows.Forms.Label
    Friend WithEvents lblDaylightStartTime As System.Windows.Forms.Label
    Friend WithEvents lblDaylightStartDate As System.Windows.Forms.Label
    Friend WithEvents lblDaylight As System.Windows.Forms.Label
    Friend WithEvents lblDaylightSeparator As System.Windows.Forms.Label
    Friend WithEvents lblDaylightEndTime As System.Windows.Forms.Label
    Friend WithEvents tmrDateTime As System.Windows.Forms.Timer
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblDateTime = New System.Windows.Forms.Label()
        Me.picDateTime = New System.Windows.Forms.PictureBox()
        Me.lblLocalDateTime = New System.Windows.Forms.Label()
        Me.lblOffsetFromUTC = New System.Windows.Forms.Label()
        Me.lblTimeZone = New System.Windows.Forms.Label()
        Me.lblCurrentDateTime = New System.Windows.Forms.Label()
        Me.lblSeparator = New System.Windows.Forms.Label()
        Me.lblUniversal = New System.Windows.Forms.Label()
        Me.lblUniversalDateTime = New System.Windows.Forms.Label()
        Me.lblLocal = New System.Windows.Forms.Label()
        Me.lblDaylightEndDate = New System.Windows.Forms.Label()
        Me.lblDaylightStartTime = New System.Windows.Forms.Label()
        Me.lblDaylightStartDate = New System.Windows.Forms.Label()
        Me.lblDaylight = New System.Windows.Forms.Label()
        Me.lblDaylightSeparator = New System.Windows.Forms.Label()
        Me.lblDaylightEndTime = New System.Windows.Forms.Label()
        Me.tmrDateTime = New System.Windows.Forms.Timer(Me.components)
        Me.lblOffset = New System.Windows.Forms.Label()
        Me.lblZone = New System.Windows.Forms.Label()
        Me.lblStartDate = New System.Windows.Forms.Label()
        Me.lblStartTime = New System.Windows.Forms.Label()
        Me.lblEndDate = New System.Windows.Forms.Label()
        Me.lblEndTime = New System.Windows.Forms.Label()
        CType(Me.picDateTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblDateTime
        '
        Me.lblDateTime.AutoSize = True
        Me.lblDateTime.BackColor = System.Drawing.Color.Transparent
        Me.lblDateTime.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateTime.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblDateTime.Location = New System.Drawing.Point(80, 31)
        Me.lblDateTime.Name = "lblDateTime"
        Me.lblDateTime.Size = New System.Drawing.Size(136, 18)
        Me.lblDateTime.TabIndex = 3
        Me.lblDateTime.Text = "Date and Time"
        '
        'picDateTime
        '
        Me.picDateTime.BackColor = System.Drawing.Color.Transparent
        Me.picDateTime.Image = Global.SystemInformation.My.Resources.Resources.Date_Time_48x48
        Me.picDateTime.Location = New System.Drawing.Point(16, 16)
        Me.picDateTime.Name = "picDateTime"
        Me.picDateTime.Size = New System.Drawing.Size(48, 48)
        Me.picDateTime.TabIndex = 2
        Me.picDateTime.TabStop = False
        '
        'lblLocalDateTime
        '
        Me.lblLocalDateTime.AutoSize = True
        Me.lblLocalDateTime.BackColor = System.Drawing.Color.Transparent
        Me.lblLocalDateTime.Location = New System.Drawing.Point(240, 152)
        Me.lblLocalDateTime.Name = "lblLocalDateTime"
        Me.lblLocalDateTime.Size = New System.Drawing.Size(0, 15)
        Me.lblLocalDateTime.TabIndex = 19
        '
        'lblOffsetFromUTC
        '
        Me.lblOffsetFromUTC.AutoSize = True
        Me.lblOffsetFromUTC.BackColor = System.Drawing.Color.Transparent
        Me.lblOffsetFromUTC.Location = New System.Drawing.Point(240, 128)
        Me.lblOffsetFromUTC.Name = "lblOffsetFromUTC"
        Me.lblOffsetFromUTC.Size = New System.Drawing.Size(0, 15)
        Me.lblOffsetFromUTC.TabIndex = 18
        '
        'lblTimeZone
        '
        Me.lblTimeZone.AutoSize = True
        Me.lblTimeZone.BackColor = System.Drawing.Color.Transparent
        Me.lblTimeZone.Location = New System.Drawing.Point(240, 104)
        Me.lblTimeZone.Name = "lblTimeZone"
        Me.lblTimeZone.Size = New System.Drawing.Size(0, 15)
        Me.lblTimeZone.TabIndex = 17
        '
        'lblCurrentDateTime
        '
        Me.lblCurrentDateTime.AutoSize = True
        Me.lblCurrentDateTime.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrentDateTime.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentDateTime.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblCurrentDateTime.Location = New System.Drawing.Point(80, 70)
        Me.lblCurrentDateTime.Name = "lblCurrentDateTime"
        Me.lblCurrentDateTime.Size = New System.Drawing.Size(171, 16)
        Me.lblCurrentDateTime.TabIndex = 16
        Me.lblCurrentDateTime.Text = "Current Date and Time"
        '
        'lblSeparator
        '
        Me.lblSeparator.BackColor = System.Drawing.Color.Black
        Me.lblSeparator.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSeparator.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblSeparator.Location = New System.Drawing.Point(80, 94)
        Me.lblSeparator.Name = "lblSeparator"
        Me.lblSeparator.Size = New System.Drawing.Size(411, 3)
        Me.lblSeparator.TabIndex = 15
        '
        'lblUniversal
        '
        Me.lblUniversal.AutoSize = True
        Me.lblUniversal.BackColor = System.Drawing.Color.Transparent
        Me.lblUniversal.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblUniversal.Location = New System.Drawing.Point(80, 176)
        Me.lblUniversal.Name = "lblUniversal"
        Me.lblUniversal.Size = New System.Drawing.Size(138, 15)
        Me.lblUniversal.TabIndex = 20
        Me.lblUniversal.Text = "Universal Date and Time:"
        '
        'lblUniversalDateTime
        '
        Me.lblUniversalDateTime.AutoSize = True
        Me.lblUniversalDateTime.BackColor = System.Drawing.Color.Transparent
        Me.lblUniversalDateTime.Location = New System.Drawing.Point(240, 176)
        Me.lblUniversalDateTime.Name = "lblUniversalDateTime"
        Me.lblUniversalDateTime.Size = New System.Drawing.Size(0, 15)
        Me.lblUniversalDateTime.TabIndex = 21
        '
        'lblLocal
        '
        Me.lblLocal.AutoSize = True
        Me.lblLocal.BackColor = System.Drawing.Color.Transparent
        Me.lblLocal.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblLocal.Location = New System.Drawing.Point(80, 152)
        Me.lblLocal.Name = "lblLocal"
        Me.lblLocal.Size = New System.Drawing.Size(118, 15)
        Me.lblLocal.TabIndex = 23
        Me.lblLocal.Text = "Local Date and Time:"
        '
        'lblDaylightEndDate
        '
        Me.lblDaylightEndDate.AutoSize = True
        Me.lblDaylightEndDate.BackColor = System.Drawing.Color.Transparent
        Me.lblDaylightEndDate.Location = New System.Drawing.Point(240, 294)
        Me.lblDaylightEndDate.Name = "lblDaylightEndDate"
        Me.lblDaylightEndDate.Size = New System.Drawing.Size(0, 15)
        Me.lblDaylightEndDate.TabIndex = 29
        '
        'lblDaylightStartTime
        '
        Me.lblDaylightStartTime.AutoSize = True
        Me.lblDaylightStartTime.BackColor = System.Drawing.Color.Transparent
        Me.lblDaylightStartTime.Location = New System.Drawing.Point(240, 269)
        Me.lblDaylightStartTime.Name = "lblDaylightStartTime"
        Me.lblDaylightStartTime.Size = New System.Drawing.Size(0, 15)
        Me.lblDaylightStartTime.TabIndex = 27
        '
        'lblDaylightStartDate
        '
        Me.lblDaylightStartDate.AutoSize = True
        Me.lblDaylightStartDate.BackColor = System.Drawing.Color.Transparent
        Me.lblDaylightStartDate.Location = New System.Drawing.Point(240, 244)
        Me.lblDaylightStartDate.Name = "lblDaylightStartDate"
        Me.lblDaylightStartDate.Size = New System.Drawing.Size(0, 15)
        Me.lblDaylightStartDate.TabIndex = 26
        '
        'lblDaylight
        '
        Me.lblDaylight.AutoSize = True
        Me.lblDaylight.BackColor = System.Drawing.Color.Transparent
        Me.lblDaylight.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDaylight.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblDaylight.Location = New System.Drawing.Point(80, 208)
        Me.lblDaylight.Name = "lblDaylight"
        Me.lblDaylight.Size = New System.Drawing.Size(280, 16)
        Me.lblDaylight.TabIndex = 25
        Me.lblDaylight.Text = "Daylight Savings Time Is Not In Effect"
        '
        'lblDaylightSeparator
        '
        Me.lblDaylightSeparator.BackColor = System.Drawing.Color.Black
        Me.lblDaylightSeparator.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDaylightSeparator.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblDaylightSeparator.Location = New System.Drawing.Point(80, 232)
        Me.lblDaylightSeparator.Name = "lblDaylightSeparator"
        Me.lblDaylightSeparator.Size = New System.Drawing.Size(411, 3)
        Me.lblDaylightSeparator.TabIndex = 24
        '
        'lblDaylightEndTime
        '
        Me.lblDaylightEndTime.AutoSize = True
        Me.lblDaylightEndTime.BackColor = System.Drawing.Color.Transparent
        Me.lblDaylightEndTime.Location = New System.Drawing.Point(240, 319)
        Me.lblDaylightEndTime.Name = "lblDaylightEndTime"
        Me.lblDaylightEndTime.Size = New System.Drawing.Size(0, 15)
        Me.lblDaylightEndTime.TabIndex = 30
        '
        'tmrDateTime
        '
        Me.tmrDateTime.Interval = 1000
        '
        'lblOffset
        '
        Me.lblOffset.AutoSize = True
        Me.lblOffset.BackColor = System.Drawing.Color.Transparent
        Me.lblOffset.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblOffset.Location = New System.Drawing.Point(80, 128)
        Me.lblOffset.Name = "lblOffset"
        Me.lblOffset.Size = New System.Drawing.Size(147, 15)
        Me.lblOffset.TabIndex = 34
        Me.lblOffset.Text = "Offset from Univeral Time:"
        '
        'lblZone
        '
        Me.lblZone.AutoSize = True
        Me.lblZone.BackColor = System.Drawing.Color.Transparent
        Me.lblZone.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblZone.Location = New System.Drawing.Point(80, 104)
        Me.lblZone.Name = "lblZone"
        Me.lblZone.Size = New System.Drawing.Size(67, 15)
        Me.lblZone.TabIndex = 35
        Me.lblZone.Text = "Time Zone:"
        '
        'lblStartDate
        '
        Me.lblStartDate.AutoSize = True
        Me.lblStartDate.BackColor = System.Drawing.Color.Transparent
        Me.lblStartDate.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblStartDate.Location = New System.Drawing.Point(80, 244)
        Me.lblStartDate.Name = "lblStartDate"
        Me.lblStartDate.Size = New System.Drawing.Size(151, 15)
        Me.lblStartDate.TabIndex = 36
        Me.lblStartDate.Text = "Daylight Savings Start Date:"
        '
        'lblStartTime
        '
        Me.lblStartTime.AutoSize = True
        Me.lblStartTime.BackColor = System.Drawing.Color.Transparent
        Me.lblStartTime.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblStartTime.Location = New System.Drawing.Point(80, 269)
        Me.lblStartTime.Name = "lblStartTime"
        Me.lblStartTime.Size = New System.Drawing.Size(157, 15)
        Me.lblStartTime.TabIndex = 37
        Me.lblStartTime.Text = "Daylight Savings Start Time: "
        '
        'lblEndDate
        '
        Me.lblEndDate.AutoSize = True
        Me.lblEndDate.BackColor = System.Drawing.Color.Transparent
        Me.lblEndDate.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblEndDate.Location = New System.Drawing.Point(80, 294)
        Me.lblEndDate.Name = "lblEndDate"
        Me.lblEndDate.Size = New System.Drawing.Size(150, 15)
        Me.lblEndDate.TabIndex = 38
        Me.lblEndDate.Text = "Daylight Savings End Date: "
        '
        'lblEndTime
        '
        Me.lblEndTime.AutoSize = True
        Me.lblEndTime.BackColor = System.Drawing.Color.Transparent
        Me.lblEndTime.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblEndTime.Location = New System.Drawing.Point(80, 319)
        Me.lblEndTime.Name = "lblEndTime"
        Me.lblEndTime.Size = New System.Drawing.Size(148, 15)
        Me.lblEndTime.TabIndex = 39
        Me.lblEndTime.Text = "Daylight Saving End Time: "
        '
        'DateTime
        '
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = Global.SystemInformation.My.Resources.Resources.Background_Off_White
        Me.Controls.Add(Me.lblEndTime)
        Me.Controls.Add(Me.lblEndDate)
        Me.Controls.Add(Me.lblStartTime)
        Me.Controls.Add(Me.lblStartDate)
        Me.Controls.Add(Me.lblZone)
        Me.Controls.Add(Me.lblOffset)
        Me.Controls.Add(Me.lblDaylightEndTime)
        Me.Controls.Add(Me.lblDaylightEndDate)
        Me.Controls.Add(Me.lblDaylightStartTime)
        Me.Controls.Add(Me.lblDaylightStartDate)
        Me.Controls.Add(Me.lblDaylight)
        Me.Controls.Add(Me.lblDaylightSeparator)
        Me.Controls.Add(Me.lblLocal)
        Me.Controls.Add(Me.lblUniversalDateTime)
        Me.Controls.Add(Me.lblUniversal)
        Me.Controls.Add(Me.lblLocalDateTime)
        Me.Controls.Add(Me.lblOffsetFromUTC)
        Me.Controls.Add(Me.lblTimeZone)
        Me.Controls.Add(Me.lblCurrentDateTime)
        Me.Controls.Add(Me.lblSeparator)
        Me.Controls.Add(Me.lblDateTime)
        Me.Controls.Add(Me.picDateTime)
        Me.Name = "DateTime"
        CType(Me.picDateTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblOffset As System.Windows.Forms.Label
    Friend WithEvents lblZone As System.Windows.Forms.Label
    Friend WithEvents lblStartDate As System.Windows.Forms.Label
    Friend WithEvents lblStartTime As System.Windows.Forms.Label
    Friend WithEvents lblEndDate As System.Windows.Forms.Label
    Friend WithEvents lblEndTime As System.Windows.Forms.Label

End Class
