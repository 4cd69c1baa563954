<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_AlarmClock
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.LBL_CurrentTime = New System.Windows.Forms.Label
        Me.LBL_Time = New System.Windows.Forms.Label
        Me.CHK_SetAlarm = New System.Windows.Forms.CheckBox
        Me.DTP_Time = New System.Windows.Forms.DateTimePicker
        Me.TIMER = New System.Windows.Forms.Timer(Me.components)
        Me.CloudDigitalClock1 = New CloudToolkitN6.CloudDigitalClock
        Me.LBL_SetAlarm = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'LBL_CurrentTime
        '
        Me.LBL_CurrentTime.Font = New System.Drawing.Font("Segoe Condensed", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_CurrentTime.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LBL_CurrentTime.Image = My.Resources.Resources.Time
        Me.LBL_CurrentTime.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_CurrentTime.Location = New System.Drawing.Point(12, 106)
        Me.LBL_CurrentTime.Name = "LBL_CurrentTime"
        Me.LBL_CurrentTime.Size = New System.Drawing.Size(197, 66)
        Me.LBL_CurrentTime.TabIndex = 14
        Me.LBL_CurrentTime.Text = "CURRENT TIME"
        Me.LBL_CurrentTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBL_Time
        '
        Me.LBL_Time.Font = New System.Drawing.Font("Segoe Condensed", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Time.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LBL_Time.Location = New System.Drawing.Point(12, 182)
        Me.LBL_Time.Name = "LBL_Time"
        Me.LBL_Time.Size = New System.Drawing.Size(197, 29)
        Me.LBL_Time.TabIndex = 11
        '
        'CHK_SetAlarm
        '
        Me.CHK_SetAlarm.Font = New System.Drawing.Font("Segoe Condensed", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHK_SetAlarm.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CHK_SetAlarm.Location = New System.Drawing.Point(250, 220)
        Me.CHK_SetAlarm.Name = "CHK_SetAlarm"
        Me.CHK_SetAlarm.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CHK_SetAlarm.Size = New System.Drawing.Size(173, 29)
        Me.CHK_SetAlarm.TabIndex = 12
        Me.CHK_SetAlarm.Text = "ALARM ON"
        Me.CHK_SetAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CHK_SetAlarm.UseVisualStyleBackColor = True
        '
        'DTP_Time
        '
        Me.DTP_Time.CalendarFont = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_Time.CalendarTitleBackColor = System.Drawing.Color.Black
        Me.DTP_Time.CustomFormat = ""
        Me.DTP_Time.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.DTP_Time.Font = New System.Drawing.Font("Segoe Condensed", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_Time.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DTP_Time.Location = New System.Drawing.Point(226, 182)
        Me.DTP_Time.Name = "DTP_Time"
        Me.DTP_Time.ShowUpDown = True
        Me.DTP_Time.Size = New System.Drawing.Size(197, 32)
        Me.DTP_Time.TabIndex = 13
        '
        'TIMER
        '
        Me.TIMER.Enabled = True
        Me.TIMER.Interval = 10
        '
        'CloudDigitalClock1
        '
        Me.CloudDigitalClock1.BackColor = System.Drawing.Color.Transparent
        Me.CloudDigitalClock1.ColorLower_1 = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.CloudDigitalClock1.ColorLower_2 = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.CloudDigitalClock1.ColorUpper_1 = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.CloudDigitalClock1.ColorUpper_2 = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.CloudDigitalClock1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloudDigitalClock1.DateColor = System.Drawing.Color.White
        Me.CloudDigitalClock1.DateFont = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudDigitalClock1.DrawDate = True
        Me.CloudDigitalClock1.Location = New System.Drawing.Point(-1, -1)
        Me.CloudDigitalClock1.Name = "CloudDigitalClock1"
        Me.CloudDigitalClock1.NumberColor = System.Drawing.Color.White
        Me.CloudDigitalClock1.NumberFont = New System.Drawing.Font("Segoe UI", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudDigitalClock1.Size = New System.Drawing.Size(452, 87)
        Me.CloudDigitalClock1.TabIndex = 15
        '
        'LBL_SetAlarm
        '
        Me.LBL_SetAlarm.Font = New System.Drawing.Font("Segoe Condensed", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SetAlarm.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LBL_SetAlarm.Image = My.Resources.Resources.Alarm
        Me.LBL_SetAlarm.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_SetAlarm.Location = New System.Drawing.Point(226, 106)
        Me.LBL_SetAlarm.Name = "LBL_SetAlarm"
        Me.LBL_SetAlarm.Size = New System.Drawing.Size(197, 66)
        Me.LBL_SetAlarm.TabIndex = 16
        Me.LBL_SetAlarm.Text = "SET ALARM"
        Me.LBL_SetAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FRM_AlarmClock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Maroon
        Me.ClientSize = New System.Drawing.Size(435, 257)
        Me.Controls.Add(Me.LBL_SetAlarm)
        Me.Controls.Add(Me.CloudDigitalClock1)
        Me.Controls.Add(Me.LBL_CurrentTime)
        Me.Controls.Add(Me.LBL_Time)
        Me.Controls.Add(Me.CHK_SetAlarm)
        Me.Controls.Add(Me.DTP_Time)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FRM_AlarmClock"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ALARM CLOCK"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LBL_CurrentTime As System.Windows.Forms.Label
    Friend WithEvents LBL_Time As System.Windows.Forms.Label
    Friend WithEvents CHK_SetAlarm As System.Windows.Forms.CheckBox
    Friend WithEvents DTP_Time As System.Windows.Forms.DateTimePicker
    Friend WithEvents TIMER As System.Windows.Forms.Timer
    Friend WithEvents CloudDigitalClock1 As CloudToolkitN6.CloudDigitalClock
    Friend WithEvents LBL_SetAlarm As System.Windows.Forms.Label

End Class
