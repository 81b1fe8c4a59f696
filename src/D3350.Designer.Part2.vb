Partial Public Class D3350
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim SuperTooltipInfo1 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo2 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo3 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo4 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo5 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo6 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo7 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo8 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo9 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo10 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo11 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo12 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo13 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo14 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo15 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo16 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo17 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo18 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo19 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo20 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo21 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo22 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo23 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo24 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        '
        'VINREAD
        '
        Me.VINREAD.Size = New System.Drawing.Size(50, 26)
        SuperTooltipInfo1.BodyText = "Displays the VIN ADC value in hexidecimal"
        SuperTooltipInfo1.FooterVisible = False
        SuperTooltipInfo1.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.VINREAD, SuperTooltipInfo1)
        Me.VINREAD.TabIndex = 197
        Me.VINREAD.TabStop = False
        Me.VINREAD.Text = "0000"
        Me.VINREAD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MVIN
        '
        Me.MVIN.AcceptsReturn = True
        Me.MVIN.BackColor = System.Drawing.Color.LightGray
        Me.MVIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MVIN.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MVIN.ForeColor = System.Drawing.Color.Black
        Me.MVIN.Location = New System.Drawing.Point(77, 390)
        Me.MVIN.MaxLength = 0
        Me.MVIN.Name = "MVIN"
        Me.MVIN.ReadOnly = True
        Me.MVIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MVIN.Size = New System.Drawing.Size(59, 26)
        SuperTooltipInfo2.BodyText = "Displays the measured input voltage"
        SuperTooltipInfo2.FooterVisible = False
        SuperTooltipInfo2.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.MVIN, SuperTooltipInfo2)
        Me.MVIN.TabIndex = 196
        Me.MVIN.TabStop = False
        Me.MVIN.Text = "--"
        Me.MVIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumCap
        '
        Me.NumCap.AcceptsReturn = True
        Me.NumCap.BackColor = System.Drawing.Color.LightGray
        Me.NumCap.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NumCap.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumCap.ForeColor = System.Drawing.Color.Black
        Me.NumCap.Location = New System.Drawing.Point(344, 252)
        Me.NumCap.MaxLength = 0
        Me.NumCap.Name = "NumCap"
        Me.NumCap.ReadOnly = True
        Me.NumCap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumCap.Size = New System.Drawing.Size(50, 26)
        SuperTooltipInfo3.BodyText = "Displays the of capacitors selected from the CAP_SLCTx pins"
        SuperTooltipInfo3.FooterVisible = False
        SuperTooltipInfo3.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.NumCap, SuperTooltipInfo3)
        Me.NumCap.TabIndex = 488
        Me.NumCap.TabStop = False
        Me.NumCap.Text = "--"
        Me.NumCap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ChrgStatRead
        '
        Me.ChrgStatRead.AcceptsReturn = True
        Me.ChrgStatRead.BackColor = System.Drawing.Color.LightGray
        Me.ChrgStatRead.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ChrgStatRead.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChrgStatRead.ForeColor = System.Drawing.Color.Black
        Me.ChrgStatRead.Location = New System.Drawing.Point(37, 397)
        Me.ChrgStatRead.MaxLength = 0
        Me.ChrgStatRead.Name = "ChrgStatRead"
        Me.ChrgStatRead.ReadOnly = True
        Me.ChrgStatRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChrgStatRead.Size = New System.Drawing.Size(50, 26)
        SuperTooltipInfo4.BodyText = "Displays the contents of the Charger Status Register in hexidecimal"
        SuperTooltipInfo4.FooterVisible = False
        SuperTooltipInfo4.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.ChrgStatRead, SuperTooltipInfo4)
        Me.ChrgStatRead.TabIndex = 185
        Me.ChrgStatRead.TabStop = False
        Me.ChrgStatRead.Text = "0000"
        Me.ChrgStatRead.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CAlarmRead
        '
        Me.CAlarmRead.AcceptsReturn = True
        Me.CAlarmRead.BackColor = System.Drawing.Color.LightGray
        Me.CAlarmRead.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CAlarmRead.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAlarmRead.ForeColor = System.Drawing.Color.Black
        Me.CAlarmRead.Location = New System.Drawing.Point(192, 557)
        Me.CAlarmRead.MaxLength = 0
        Me.CAlarmRead.Name = "CAlarmRead"
        Me.CAlarmRead.ReadOnly = True
        Me.CAlarmRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CAlarmRead.Size = New System.Drawing.Size(50, 26)
        SuperTooltipInfo5.BodyText = "Displays what was last read from the clr_alarms register in hexideximal."
        Me.SuperTooltip1.SetSuperTooltip(Me.CAlarmRead, SuperTooltipInfo5)
        Me.CAlarmRead.TabIndex = 231
        Me.CAlarmRead.TabStop = False
        Me.CAlarmRead.Text = "0000"
        Me.CAlarmRead.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CAlarmWrite
        '
        Me.CAlarmWrite.AcceptsReturn = True
        Me.CAlarmWrite.BackColor = System.Drawing.Color.LightGray
        Me.CAlarmWrite.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CAlarmWrite.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAlarmWrite.ForeColor = System.Drawing.Color.Black
        Me.CAlarmWrite.Location = New System.Drawing.Point(192, 503)
        Me.CAlarmWrite.MaxLength = 0
        Me.CAlarmWrite.Name = "CAlarmWrite"
        Me.CAlarmWrite.ReadOnly = True
        Me.CAlarmWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CAlarmWrite.Size = New System.Drawing.Size(50, 26)
        SuperTooltipInfo6.BodyText = "Displays what was last written to the clr_alarms register in hexideximal."
        Me.SuperTooltip1.SetSuperTooltip(Me.CAlarmWrite, SuperTooltipInfo6)
        Me.CAlarmWrite.TabIndex = 230
        Me.CAlarmWrite.TabStop = False
        Me.CAlarmWrite.Text = "0000"
        Me.CAlarmWrite.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MAlarmWrite
        '
        Me.MAlarmWrite.AcceptsReturn = True
        Me.MAlarmWrite.BackColor = System.Drawing.Color.LightGray
        Me.MAlarmWrite.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MAlarmWrite.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MAlarmWrite.ForeColor = System.Drawing.Color.Black
        Me.MAlarmWrite.Location = New System.Drawing.Point(7, 503)
        Me.MAlarmWrite.MaxLength = 0
        Me.MAlarmWrite.Name = "MAlarmWrite"
        Me.MAlarmWrite.ReadOnly = True
        Me.MAlarmWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MAlarmWrite.Size = New System.Drawing.Size(50, 26)
        SuperTooltipInfo7.BodyText = "Displays what was last written to the msk_alarms register in hexideximal."
        Me.SuperTooltip1.SetSuperTooltip(Me.MAlarmWrite, SuperTooltipInfo7)
        Me.MAlarmWrite.TabIndex = 215
        Me.MAlarmWrite.TabStop = False
        Me.MAlarmWrite.Text = "0000"
        Me.MAlarmWrite.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MAlarmRead
        '
        Me.MAlarmRead.AcceptsReturn = True
        Me.MAlarmRead.BackColor = System.Drawing.Color.LightGray
        Me.MAlarmRead.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MAlarmRead.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MAlarmRead.ForeColor = System.Drawing.Color.Black
        Me.MAlarmRead.Location = New System.Drawing.Point(7, 557)
        Me.MAlarmRead.MaxLength = 0
        Me.MAlarmRead.Name = "MAlarmRead"
        Me.MAlarmRead.ReadOnly = True
        Me.MAlarmRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MAlarmRead.Size = New System.Drawing.Size(50, 26)
        SuperTooltipInfo8.BodyText = "Displays what was last read from the msk_alarms register in hexideximal."
        Me.SuperTooltip1.SetSuperTooltip(Me.MAlarmRead, SuperTooltipInfo8)
        Me.MAlarmRead.TabIndex = 217
        Me.MAlarmRead.TabStop = False
        Me.MAlarmRead.Text = "0000"
        Me.MAlarmRead.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AlarmRead
        '
        Me.AlarmRead.AcceptsReturn = True
        Me.AlarmRead.BackColor = System.Drawing.Color.LightGray
        Me.AlarmRead.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AlarmRead.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmRead.ForeColor = System.Drawing.Color.Black
        Me.AlarmRead.Location = New System.Drawing.Point(100, 557)
        Me.AlarmRead.MaxLength = 0
        Me.AlarmRead.Name = "AlarmRead"
        Me.AlarmRead.ReadOnly = True
        Me.AlarmRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AlarmRead.Size = New System.Drawing.Size(50, 26)
        SuperTooltipInfo9.BodyText = "Displays what was last read from the alarm_reg register in hexideximal."
        Me.SuperTooltip1.SetSuperTooltip(Me.AlarmRead, SuperTooltipInfo9)
        Me.AlarmRead.TabIndex = 225
        Me.AlarmRead.TabStop = False
        Me.AlarmRead.Text = "0000"
        Me.AlarmRead.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IINOCValBox
        '
        Me.IINOCValBox.AcceptsReturn = True
        Me.IINOCValBox.BackColor = System.Drawing.Color.White
        Me.IINOCValBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.IINOCValBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IINOCValBox.ForeColor = System.Drawing.Color.Black
        Me.IINOCValBox.Location = New System.Drawing.Point(186, 50)
        Me.IINOCValBox.MaxLength = 0
        Me.IINOCValBox.Name = "IINOCValBox"
        Me.IINOCValBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IINOCValBox.Size = New System.Drawing.Size(64, 26)
        SuperTooltipInfo10.BodyText = "Enter a input overcurrent threshold in Amps for the Input Overcurrent Alarm. Thi" & _
            "s also sets the RSNSI sense voltage that trips the alarm."
        SuperTooltipInfo10.HeaderText = "Input Overcurrent Alarm"
        Me.SuperTooltip1.SetSuperTooltip(Me.IINOCValBox, SuperTooltipInfo10)
        Me.IINOCValBox.TabIndex = 421
        Me.IINOCValBox.TabStop = False
        Me.IINOCValBox.Text = "0"
        Me.IINOCValBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IINOCReadBox
        '
        Me.IINOCReadBox.AcceptsReturn = True
        Me.IINOCReadBox.BackColor = System.Drawing.Color.LightGray
        Me.IINOCReadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.IINOCReadBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IINOCReadBox.ForeColor = System.Drawing.Color.Black
        Me.IINOCReadBox.Location = New System.Drawing.Point(192, 135)
        Me.IINOCReadBox.MaxLength = 0
        Me.IINOCReadBox.Name = "IINOCReadBox"
        Me.IINOCReadBox.ReadOnly = True
        Me.IINOCReadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IINOCReadBox.Size = New System.Drawing.Size(50, 26)
        Me.IINOCReadBox.TabIndex = 417
        Me.IINOCReadBox.TabStop = False
        Me.IINOCReadBox.Text = "0000"
        Me.IINOCReadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IINOCWriteBox
        '
        Me.IINOCWriteBox.AcceptsReturn = True
        Me.IINOCWriteBox.BackColor = System.Drawing.Color.LightGray
        Me.IINOCWriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.IINOCWriteBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IINOCWriteBox.ForeColor = System.Drawing.Color.Black
        Me.IINOCWriteBox.Location = New System.Drawing.Point(192, 92)
        Me.IINOCWriteBox.MaxLength = 0
        Me.IINOCWriteBox.Name = "IINOCWriteBox"
        Me.IINOCWriteBox.ReadOnly = True
        Me.IINOCWriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IINOCWriteBox.Size = New System.Drawing.Size(50, 26)
        Me.IINOCWriteBox.TabIndex = 416
        Me.IINOCWriteBox.TabStop = False
        Me.IINOCWriteBox.Text = "0000"
        Me.IINOCWriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IINOCBox
        '
        Me.IINOCBox.AcceptsReturn = True
        Me.IINOCBox.BackColor = System.Drawing.Color.White
        Me.IINOCBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.IINOCBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IINOCBox.ForeColor = System.Drawing.Color.Black
        Me.IINOCBox.Location = New System.Drawing.Point(186, 178)
        Me.IINOCBox.MaxLength = 0
        Me.IINOCBox.Name = "IINOCBox"
        Me.IINOCBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IINOCBox.Size = New System.Drawing.Size(64, 26)
        SuperTooltipInfo11.BodyText = "Enter a RSNSI sense voltage threshold for the Input Overcurrent Alarm. This also " & _
            "updates the input overcurrent textbox with the correct value in Amps."
        SuperTooltipInfo11.HeaderText = "Input Overcurrent Alarm Sense Voltage Threshold"
        Me.SuperTooltip1.SetSuperTooltip(Me.IINOCBox, SuperTooltipInfo11)
        Me.IINOCBox.TabIndex = 415
        Me.IINOCBox.TabStop = False
        Me.IINOCBox.Text = "0.000"
        Me.IINOCBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VINOVReadBox
        '
        Me.VINOVReadBox.AcceptsReturn = True
        Me.VINOVReadBox.BackColor = System.Drawing.Color.LightGray
        Me.VINOVReadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VINOVReadBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VINOVReadBox.ForeColor = System.Drawing.Color.Black
        Me.VINOVReadBox.Location = New System.Drawing.Point(103, 135)
        Me.VINOVReadBox.MaxLength = 0
        Me.VINOVReadBox.Name = "VINOVReadBox"
        Me.VINOVReadBox.ReadOnly = True
        Me.VINOVReadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VINOVReadBox.Size = New System.Drawing.Size(50, 26)
        Me.VINOVReadBox.TabIndex = 409
        Me.VINOVReadBox.TabStop = False
        Me.VINOVReadBox.Text = "0000"
        Me.VINOVReadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VINOVWriteBox
        '
        Me.VINOVWriteBox.AcceptsReturn = True
        Me.VINOVWriteBox.BackColor = System.Drawing.Color.LightGray
        Me.VINOVWriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VINOVWriteBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VINOVWriteBox.ForeColor = System.Drawing.Color.Black
        Me.VINOVWriteBox.Location = New System.Drawing.Point(103, 92)
        Me.VINOVWriteBox.MaxLength = 0
        Me.VINOVWriteBox.Name = "VINOVWriteBox"
        Me.VINOVWriteBox.ReadOnly = True
        Me.VINOVWriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VINOVWriteBox.Size = New System.Drawing.Size(50, 26)
        Me.VINOVWriteBox.TabIndex = 408
        Me.VINOVWriteBox.TabStop = False
        Me.VINOVWriteBox.Text = "0000"
        Me.VINOVWriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VINOVBox
        '
        Me.VINOVBox.AcceptsReturn = True
        Me.VINOVBox.BackColor = System.Drawing.Color.White
        Me.VINOVBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VINOVBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VINOVBox.ForeColor = System.Drawing.Color.Black
        Me.VINOVBox.Location = New System.Drawing.Point(96, 49)
        Me.VINOVBox.MaxLength = 0
        Me.VINOVBox.Name = "VINOVBox"
        Me.VINOVBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VINOVBox.Size = New System.Drawing.Size(64, 26)
        SuperTooltipInfo12.BodyText = "Enter a VIN overvoltage threshold for the VIN Overvoltage Alarm."
        SuperTooltipInfo12.HeaderText = "VIN Overvoltage Alarm"
        Me.SuperTooltip1.SetSuperTooltip(Me.VINOVBox, SuperTooltipInfo12)
        Me.VINOVBox.TabIndex = 407
        Me.VINOVBox.TabStop = False
        Me.VINOVBox.Text = "0"
        Me.VINOVBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VINUVReadBox
        '
        Me.VINUVReadBox.AcceptsReturn = True
        Me.VINUVReadBox.BackColor = System.Drawing.Color.LightGray
        Me.VINUVReadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VINUVReadBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VINUVReadBox.ForeColor = System.Drawing.Color.Black
        Me.VINUVReadBox.Location = New System.Drawing.Point(16, 135)
        Me.VINUVReadBox.MaxLength = 0
        Me.VINUVReadBox.Name = "VINUVReadBox"
        Me.VINUVReadBox.ReadOnly = True
        Me.VINUVReadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VINUVReadBox.Size = New System.Drawing.Size(50, 26)
        Me.VINUVReadBox.TabIndex = 403
        Me.VINUVReadBox.TabStop = False
        Me.VINUVReadBox.Text = "0000"
        Me.VINUVReadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VINUVWriteBox
        '
        Me.VINUVWriteBox.AcceptsReturn = True
        Me.VINUVWriteBox.BackColor = System.Drawing.Color.LightGray
        Me.VINUVWriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VINUVWriteBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VINUVWriteBox.ForeColor = System.Drawing.Color.Black
        Me.VINUVWriteBox.Location = New System.Drawing.Point(16, 92)
        Me.VINUVWriteBox.MaxLength = 0
        Me.VINUVWriteBox.Name = "VINUVWriteBox"
        Me.VINUVWriteBox.ReadOnly = True
        Me.VINUVWriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VINUVWriteBox.Size = New System.Drawing.Size(50, 26)
        Me.VINUVWriteBox.TabIndex = 402
        Me.VINUVWriteBox.TabStop = False
        Me.VINUVWriteBox.Text = "0000"
        Me.VINUVWriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VINUVBox
        '
        Me.VINUVBox.AcceptsReturn = True
        Me.VINUVBox.BackColor = System.Drawing.Color.White
        Me.VINUVBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VINUVBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VINUVBox.ForeColor = System.Drawing.Color.Black
        Me.VINUVBox.Location = New System.Drawing.Point(9, 49)
        Me.VINUVBox.MaxLength = 0
        Me.VINUVBox.Name = "VINUVBox"
        Me.VINUVBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VINUVBox.Size = New System.Drawing.Size(64, 26)
        SuperTooltipInfo13.BodyText = "Enter a VIN undervoltage threshold for the VIN Undervoltage Alarm."
        SuperTooltipInfo13.HeaderText = "VIN Undervoltage Alarm"
        Me.SuperTooltip1.SetSuperTooltip(Me.VINUVBox, SuperTooltipInfo13)
        Me.VINUVBox.TabIndex = 401
        Me.VINUVBox.TabStop = False
        Me.VINUVBox.Text = "0"
        Me.VINUVBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VOUTOVReadBox
        '
        Me.VOUTOVReadBox.AcceptsReturn = True
        Me.VOUTOVReadBox.BackColor = System.Drawing.Color.LightGray
        Me.VOUTOVReadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VOUTOVReadBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VOUTOVReadBox.ForeColor = System.Drawing.Color.Black
        Me.VOUTOVReadBox.Location = New System.Drawing.Point(481, 135)
        Me.VOUTOVReadBox.MaxLength = 0
        Me.VOUTOVReadBox.Name = "VOUTOVReadBox"
        Me.VOUTOVReadBox.ReadOnly = True
        Me.VOUTOVReadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VOUTOVReadBox.Size = New System.Drawing.Size(50, 26)
        Me.VOUTOVReadBox.TabIndex = 433
        Me.VOUTOVReadBox.TabStop = False
        Me.VOUTOVReadBox.Text = "0000"
        Me.VOUTOVReadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VOUTOVWriteBox
        '
        Me.VOUTOVWriteBox.AcceptsReturn = True
        Me.VOUTOVWriteBox.BackColor = System.Drawing.Color.LightGray
        Me.VOUTOVWriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VOUTOVWriteBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VOUTOVWriteBox.ForeColor = System.Drawing.Color.Black
        Me.VOUTOVWriteBox.Location = New System.Drawing.Point(481, 92)
        Me.VOUTOVWriteBox.MaxLength = 0
        Me.VOUTOVWriteBox.Name = "VOUTOVWriteBox"
        Me.VOUTOVWriteBox.ReadOnly = True
        Me.VOUTOVWriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VOUTOVWriteBox.Size = New System.Drawing.Size(50, 26)
        Me.VOUTOVWriteBox.TabIndex = 432
        Me.VOUTOVWriteBox.TabStop = False
        Me.VOUTOVWriteBox.Text = "0000"
        Me.VOUTOVWriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VOUTOVBox
        '
        Me.VOUTOVBox.AcceptsReturn = True
        Me.VOUTOVBox.BackColor = System.Drawing.Color.White
        Me.VOUTOVBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VOUTOVBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VOUTOVBox.ForeColor = System.Drawing.Color.Black
        Me.VOUTOVBox.Location = New System.Drawing.Point(474, 49)
        Me.VOUTOVBox.MaxLength = 0
        Me.VOUTOVBox.Name = "VOUTOVBox"
        Me.VOUTOVBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VOUTOVBox.Size = New System.Drawing.Size(64, 26)
        SuperTooltipInfo14.BodyText = "Enter a VOUT Overvoltage threshold for the VOUT Overvoltage Alarm. "
        SuperTooltipInfo14.HeaderText = "VOUT Overvoltage Alarm"
        Me.SuperTooltip1.SetSuperTooltip(Me.VOUTOVBox, SuperTooltipInfo14)
        Me.VOUTOVBox.TabIndex = 431
        Me.VOUTOVBox.TabStop = False
        Me.VOUTOVBox.Text = "0"
        Me.VOUTOVBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VOUTUVReadBox
        '
        Me.VOUTUVReadBox.AcceptsReturn = True
        Me.VOUTUVReadBox.BackColor = System.Drawing.Color.LightGray
        Me.VOUTUVReadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VOUTUVReadBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VOUTUVReadBox.ForeColor = System.Drawing.Color.Black
        Me.VOUTUVReadBox.Location = New System.Drawing.Point(394, 135)
        Me.VOUTUVReadBox.MaxLength = 0
        Me.VOUTUVReadBox.Name = "VOUTUVReadBox"
        Me.VOUTUVReadBox.ReadOnly = True
        Me.VOUTUVReadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VOUTUVReadBox.Size = New System.Drawing.Size(50, 26)
        Me.VOUTUVReadBox.TabIndex = 427
        Me.VOUTUVReadBox.TabStop = False
        Me.VOUTUVReadBox.Text = "0000"
        Me.VOUTUVReadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VOUTUVWriteBox
        '
        Me.VOUTUVWriteBox.AcceptsReturn = True
        Me.VOUTUVWriteBox.BackColor = System.Drawing.Color.LightGray
        Me.VOUTUVWriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VOUTUVWriteBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VOUTUVWriteBox.ForeColor = System.Drawing.Color.Black
        Me.VOUTUVWriteBox.Location = New System.Drawing.Point(394, 92)
        Me.VOUTUVWriteBox.MaxLength = 0
        Me.VOUTUVWriteBox.Name = "VOUTUVWriteBox"
        Me.VOUTUVWriteBox.ReadOnly = True
        Me.VOUTUVWriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VOUTUVWriteBox.Size = New System.Drawing.Size(50, 26)
        Me.VOUTUVWriteBox.TabIndex = 426
        Me.VOUTUVWriteBox.TabStop = False
        Me.VOUTUVWriteBox.Text = "0000"
        Me.VOUTUVWriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VOUTUVBox
        '
        Me.VOUTUVBox.AcceptsReturn = True
        Me.VOUTUVBox.BackColor = System.Drawing.Color.White
        Me.VOUTUVBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VOUTUVBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VOUTUVBox.ForeColor = System.Drawing.Color.Black
        Me.VOUTUVBox.Location = New System.Drawing.Point(387, 49)
        Me.VOUTUVBox.MaxLength = 0
        Me.VOUTUVBox.Name = "VOUTUVBox"
        Me.VOUTUVBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VOUTUVBox.Size = New System.Drawing.Size(64, 26)
        SuperTooltipInfo15.BodyText = "Enter a VOUT undervoltage threshold for the VOUT Undervoltage Alarm. "
        SuperTooltipInfo15.HeaderText = "VOUT Undervoltage Alarm"
        Me.SuperTooltip1.SetSuperTooltip(Me.VOUTUVBox, SuperTooltipInfo15)
        Me.VOUTUVBox.TabIndex = 425
        Me.VOUTUVBox.TabStop = False
        Me.VOUTUVBox.Text = "0"
        Me.VOUTUVBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VCAPUVBox
        '
        Me.VCAPUVBox.AcceptsReturn = True
        Me.VCAPUVBox.BackColor = System.Drawing.Color.White
        Me.VCAPUVBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VCAPUVBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VCAPUVBox.ForeColor = System.Drawing.Color.Black
        Me.VCAPUVBox.Location = New System.Drawing.Point(9, 255)
        Me.VCAPUVBox.MaxLength = 0
        Me.VCAPUVBox.Name = "VCAPUVBox"
        Me.VCAPUVBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VCAPUVBox.Size = New System.Drawing.Size(64, 26)
        SuperTooltipInfo16.BodyText = "Enter a VCAP undervoltage threshold for the VCAP Undervoltage Alarm. "
        SuperTooltipInfo16.HeaderText = "VCAP Undervoltage Alarm"
        Me.SuperTooltip1.SetSuperTooltip(Me.VCAPUVBox, SuperTooltipInfo16)
        Me.VCAPUVBox.TabIndex = 439
        Me.VCAPUVBox.TabStop = False
        Me.VCAPUVBox.Text = "0"
        Me.VCAPUVBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VCAPUVWriteBox
        '
        Me.VCAPUVWriteBox.AcceptsReturn = True
        Me.VCAPUVWriteBox.BackColor = System.Drawing.Color.LightGray
        Me.VCAPUVWriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VCAPUVWriteBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VCAPUVWriteBox.ForeColor = System.Drawing.Color.Black
        Me.VCAPUVWriteBox.Location = New System.Drawing.Point(16, 298)
        Me.VCAPUVWriteBox.MaxLength = 0
        Me.VCAPUVWriteBox.Name = "VCAPUVWriteBox"
        Me.VCAPUVWriteBox.ReadOnly = True
        Me.VCAPUVWriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VCAPUVWriteBox.Size = New System.Drawing.Size(50, 26)
        Me.VCAPUVWriteBox.TabIndex = 440
        Me.VCAPUVWriteBox.TabStop = False
        Me.VCAPUVWriteBox.Text = "0000"
        Me.VCAPUVWriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VCAPUVReadBox
        '
        Me.VCAPUVReadBox.AcceptsReturn = True
        Me.VCAPUVReadBox.BackColor = System.Drawing.Color.LightGray
        Me.VCAPUVReadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VCAPUVReadBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VCAPUVReadBox.ForeColor = System.Drawing.Color.Black
        Me.VCAPUVReadBox.Location = New System.Drawing.Point(16, 341)
        Me.VCAPUVReadBox.MaxLength = 0
        Me.VCAPUVReadBox.Name = "VCAPUVReadBox"
        Me.VCAPUVReadBox.ReadOnly = True
        Me.VCAPUVReadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VCAPUVReadBox.Size = New System.Drawing.Size(50, 26)
        Me.VCAPUVReadBox.TabIndex = 441
        Me.VCAPUVReadBox.TabStop = False
        Me.VCAPUVReadBox.Text = "0000"
        Me.VCAPUVReadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VCAPOVBox
        '
        Me.VCAPOVBox.AcceptsReturn = True
        Me.VCAPOVBox.BackColor = System.Drawing.Color.White
        Me.VCAPOVBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VCAPOVBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VCAPOVBox.ForeColor = System.Drawing.Color.Black
        Me.VCAPOVBox.Location = New System.Drawing.Point(96, 255)
        Me.VCAPOVBox.MaxLength = 0
        Me.VCAPOVBox.Name = "VCAPOVBox"
        Me.VCAPOVBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VCAPOVBox.Size = New System.Drawing.Size(64, 26)
        SuperTooltipInfo17.BodyText = "Enter a VCAP Overvoltage threshold for the VCAP Overvoltage Alarm. "
        SuperTooltipInfo17.HeaderText = "VCAP Overvoltage Alarm"
        Me.SuperTooltip1.SetSuperTooltip(Me.VCAPOVBox, SuperTooltipInfo17)
        Me.VCAPOVBox.TabIndex = 445
        Me.VCAPOVBox.TabStop = False
        Me.VCAPOVBox.Text = "0"
        Me.VCAPOVBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VCAPOVWriteBox
        '
        Me.VCAPOVWriteBox.AcceptsReturn = True
        Me.VCAPOVWriteBox.BackColor = System.Drawing.Color.LightGray
        Me.VCAPOVWriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VCAPOVWriteBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VCAPOVWriteBox.ForeColor = System.Drawing.Color.Black
        Me.VCAPOVWriteBox.Location = New System.Drawing.Point(103, 298)
        Me.VCAPOVWriteBox.MaxLength = 0
        Me.VCAPOVWriteBox.Name = "VCAPOVWriteBox"
        Me.VCAPOVWriteBox.ReadOnly = True
        Me.VCAPOVWriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VCAPOVWriteBox.Size = New System.Drawing.Size(50, 26)
        Me.VCAPOVWriteBox.TabIndex = 446
        Me.VCAPOVWriteBox.TabStop = False
        Me.VCAPOVWriteBox.Text = "0000"
        Me.VCAPOVWriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VCAPOVReadBox
        '
        Me.VCAPOVReadBox.AcceptsReturn = True
        Me.VCAPOVReadBox.BackColor = System.Drawing.Color.LightGray
        Me.VCAPOVReadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VCAPOVReadBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VCAPOVReadBox.ForeColor = System.Drawing.Color.Black
        Me.VCAPOVReadBox.Location = New System.Drawing.Point(103, 341)
        Me.VCAPOVReadBox.MaxLength = 0
        Me.VCAPOVReadBox.Name = "VCAPOVReadBox"
        Me.VCAPOVReadBox.ReadOnly = True
        Me.VCAPOVReadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VCAPOVReadBox.Size = New System.Drawing.Size(50, 26)
        Me.VCAPOVReadBox.TabIndex = 447
        Me.VCAPOVReadBox.TabStop = False
        Me.VCAPOVReadBox.Text = "0000"
        Me.VCAPOVReadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ICHRGUCBox
        '
        Me.ICHRGUCBox.AcceptsReturn = True
        Me.ICHRGUCBox.BackColor = System.Drawing.Color.White
        Me.ICHRGUCBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ICHRGUCBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ICHRGUCBox.ForeColor = System.Drawing.Color.Black
        Me.ICHRGUCBox.Location = New System.Drawing.Point(387, 384)
        Me.ICHRGUCBox.MaxLength = 0
        Me.ICHRGUCBox.Name = "ICHRGUCBox"
        Me.ICHRGUCBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ICHRGUCBox.Size = New System.Drawing.Size(64, 26)
        SuperTooltipInfo18.BodyText = "Enter a RSNSC sense voltage threshold for the Charger Undercurrent Alarm. This a" & _
            "lso updates the Charger undercurrent textbox with the correct value in Amps."
        SuperTooltipInfo18.HeaderText = "Charger Undercurrent Sense Voltage Threshold"
        Me.SuperTooltip1.SetSuperTooltip(Me.ICHRGUCBox, SuperTooltipInfo18)
        Me.ICHRGUCBox.TabIndex = 453
        Me.ICHRGUCBox.TabStop = False
        Me.ICHRGUCBox.Text = "0"
        Me.ICHRGUCBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ICHRGUCWriteBox
        '
        Me.ICHRGUCWriteBox.AcceptsReturn = True
        Me.ICHRGUCWriteBox.BackColor = System.Drawing.Color.LightGray
        Me.ICHRGUCWriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ICHRGUCWriteBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ICHRGUCWriteBox.ForeColor = System.Drawing.Color.Black
        Me.ICHRGUCWriteBox.Location = New System.Drawing.Point(394, 298)
        Me.ICHRGUCWriteBox.MaxLength = 0
        Me.ICHRGUCWriteBox.Name = "ICHRGUCWriteBox"
        Me.ICHRGUCWriteBox.ReadOnly = True
        Me.ICHRGUCWriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ICHRGUCWriteBox.Size = New System.Drawing.Size(50, 26)
        Me.ICHRGUCWriteBox.TabIndex = 454
        Me.ICHRGUCWriteBox.TabStop = False
        Me.ICHRGUCWriteBox.Text = "0000"
        Me.ICHRGUCWriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ICHRGUCReadBox
        '
        Me.ICHRGUCReadBox.AcceptsReturn = True
        Me.ICHRGUCReadBox.BackColor = System.Drawing.Color.LightGray
        Me.ICHRGUCReadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ICHRGUCReadBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ICHRGUCReadBox.ForeColor = System.Drawing.Color.Black
        Me.ICHRGUCReadBox.Location = New System.Drawing.Point(394, 341)
        Me.ICHRGUCReadBox.MaxLength = 0
        Me.ICHRGUCReadBox.Name = "ICHRGUCReadBox"
        Me.ICHRGUCReadBox.ReadOnly = True
        Me.ICHRGUCReadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ICHRGUCReadBox.Size = New System.Drawing.Size(50, 26)
        Me.ICHRGUCReadBox.TabIndex = 455
        Me.ICHRGUCReadBox.TabStop = False
        Me.ICHRGUCReadBox.Text = "0000"
        Me.ICHRGUCReadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ICHRGUCValBox
        '
        Me.ICHRGUCValBox.AcceptsReturn = True
        Me.ICHRGUCValBox.BackColor = System.Drawing.Color.White
        Me.ICHRGUCValBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ICHRGUCValBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ICHRGUCValBox.ForeColor = System.Drawing.Color.Black
        Me.ICHRGUCValBox.Location = New System.Drawing.Point(387, 255)
        Me.ICHRGUCValBox.MaxLength = 0
        Me.ICHRGUCValBox.Name = "ICHRGUCValBox"
        Me.ICHRGUCValBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ICHRGUCValBox.Size = New System.Drawing.Size(64, 26)
        SuperTooltipInfo19.BodyText = "Enter a charger undercurrent threshold for the Charger Undercurrent Alarm. This " & _
            "will set the RSNSC sense voltage threshold for the Alarm."
        SuperTooltipInfo19.HeaderText = "Charger Undercurrent Alarm"
        Me.SuperTooltip1.SetSuperTooltip(Me.ICHRGUCValBox, SuperTooltipInfo19)
        Me.ICHRGUCValBox.TabIndex = 459
        Me.ICHRGUCValBox.TabStop = False
        Me.ICHRGUCValBox.Text = "0"
        Me.ICHRGUCValBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CAPLOReadBox
        '
        Me.CAPLOReadBox.AcceptsReturn = True
        Me.CAPLOReadBox.BackColor = System.Drawing.Color.LightGray
        Me.CAPLOReadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CAPLOReadBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAPLOReadBox.ForeColor = System.Drawing.Color.Black
        Me.CAPLOReadBox.Location = New System.Drawing.Point(193, 342)
        Me.CAPLOReadBox.MaxLength = 0
        Me.CAPLOReadBox.Name = "CAPLOReadBox"
        Me.CAPLOReadBox.ReadOnly = True
        Me.CAPLOReadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CAPLOReadBox.Size = New System.Drawing.Size(50, 26)
        Me.CAPLOReadBox.TabIndex = 487
        Me.CAPLOReadBox.TabStop = False
        Me.CAPLOReadBox.Text = "0000"
        Me.CAPLOReadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CAPLOWriteBox
        '
        Me.CAPLOWriteBox.AcceptsReturn = True
        Me.CAPLOWriteBox.BackColor = System.Drawing.Color.LightGray
        Me.CAPLOWriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CAPLOWriteBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAPLOWriteBox.ForeColor = System.Drawing.Color.Black
        Me.CAPLOWriteBox.Location = New System.Drawing.Point(193, 299)
        Me.CAPLOWriteBox.MaxLength = 0
        Me.CAPLOWriteBox.Name = "CAPLOWriteBox"
        Me.CAPLOWriteBox.ReadOnly = True
        Me.CAPLOWriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CAPLOWriteBox.Size = New System.Drawing.Size(50, 26)
        Me.CAPLOWriteBox.TabIndex = 486
        Me.CAPLOWriteBox.TabStop = False
        Me.CAPLOWriteBox.Text = "0000"
        Me.CAPLOWriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CAPLOBox
        '
        Me.CAPLOBox.AcceptsReturn = True
        Me.CAPLOBox.BackColor = System.Drawing.Color.White
        Me.CAPLOBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAPLOBox.ForeColor = System.Drawing.Color.Black
        Me.CAPLOBox.Location = New System.Drawing.Point(186, 256)
        Me.CAPLOBox.MaxLength = 0
        Me.CAPLOBox.Name = "CAPLOBox"
        Me.CAPLOBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CAPLOBox.Size = New System.Drawing.Size(64, 26)
        SuperTooltipInfo20.BodyText = "Enter a capacitance threshold in Farads for large scale or mFarads for small scal" & _
            "e."
        SuperTooltipInfo20.HeaderText = "CAP Measurment Low Alarm"
        Me.SuperTooltip1.SetSuperTooltip(Me.CAPLOBox, SuperTooltipInfo20)
        Me.CAPLOBox.TabIndex = 485
        Me.CAPLOBox.TabStop = False
        Me.CAPLOBox.Text = "0"
        Me.CAPLOBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ESRHIReadBox
        '
        Me.ESRHIReadBox.AcceptsReturn = True
        Me.ESRHIReadBox.BackColor = System.Drawing.Color.LightGray
        Me.ESRHIReadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ESRHIReadBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESRHIReadBox.ForeColor = System.Drawing.Color.Black
        Me.ESRHIReadBox.Location = New System.Drawing.Point(292, 341)
        Me.ESRHIReadBox.MaxLength = 0
        Me.ESRHIReadBox.Name = "ESRHIReadBox"
        Me.ESRHIReadBox.ReadOnly = True
        Me.ESRHIReadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ESRHIReadBox.Size = New System.Drawing.Size(50, 26)
        Me.ESRHIReadBox.TabIndex = 506
        Me.ESRHIReadBox.TabStop = False
        Me.ESRHIReadBox.Text = "0000"
        Me.ESRHIReadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ESRHIBox
        '
        Me.ESRHIBox.AcceptsReturn = True
        Me.ESRHIBox.BackColor = System.Drawing.Color.White
        Me.ESRHIBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ESRHIBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESRHIBox.ForeColor = System.Drawing.Color.Black
        Me.ESRHIBox.Location = New System.Drawing.Point(285, 255)
        Me.ESRHIBox.MaxLength = 0
        Me.ESRHIBox.Name = "ESRHIBox"
        Me.ESRHIBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ESRHIBox.Size = New System.Drawing.Size(64, 26)
        SuperTooltipInfo21.BodyText = "Enter an ESR threshold in mΩ."
        SuperTooltipInfo21.HeaderText = "ESR Measurement High Alarm"
        Me.SuperTooltip1.SetSuperTooltip(Me.ESRHIBox, SuperTooltipInfo21)
        Me.ESRHIBox.TabIndex = 504
        Me.ESRHIBox.TabStop = False
        Me.ESRHIBox.Text = "0"
        Me.ESRHIBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ESRHIWriteBox
        '
        Me.ESRHIWriteBox.AcceptsReturn = True
        Me.ESRHIWriteBox.BackColor = System.Drawing.Color.LightGray
        Me.ESRHIWriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ESRHIWriteBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESRHIWriteBox.ForeColor = System.Drawing.Color.Black
        Me.ESRHIWriteBox.Location = New System.Drawing.Point(292, 298)
        Me.ESRHIWriteBox.MaxLength = 0
        Me.ESRHIWriteBox.Name = "ESRHIWriteBox"
        Me.ESRHIWriteBox.ReadOnly = True
        Me.ESRHIWriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ESRHIWriteBox.Size = New System.Drawing.Size(50, 26)
        Me.ESRHIWriteBox.TabIndex = 505
        Me.ESRHIWriteBox.TabStop = False
        Me.ESRHIWriteBox.Text = "0000"
        Me.ESRHIWriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CAPOVReadBox
        '
        Me.CAPOVReadBox.AcceptsReturn = True
        Me.CAPOVReadBox.BackColor = System.Drawing.Color.LightGray
        Me.CAPOVReadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CAPOVReadBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAPOVReadBox.ForeColor = System.Drawing.Color.Black
        Me.CAPOVReadBox.Location = New System.Drawing.Point(103, 560)
        Me.CAPOVReadBox.MaxLength = 0
        Me.CAPOVReadBox.Name = "CAPOVReadBox"
        Me.CAPOVReadBox.ReadOnly = True
        Me.CAPOVReadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CAPOVReadBox.Size = New System.Drawing.Size(50, 26)
        Me.CAPOVReadBox.TabIndex = 519
        Me.CAPOVReadBox.TabStop = False
        Me.CAPOVReadBox.Text = "0000"
        Me.CAPOVReadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CAPOVWriteBox
        '
        Me.CAPOVWriteBox.AcceptsReturn = True
        Me.CAPOVWriteBox.BackColor = System.Drawing.Color.LightGray
        Me.CAPOVWriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CAPOVWriteBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAPOVWriteBox.ForeColor = System.Drawing.Color.Black
        Me.CAPOVWriteBox.Location = New System.Drawing.Point(103, 513)
        Me.CAPOVWriteBox.MaxLength = 0
        Me.CAPOVWriteBox.Name = "CAPOVWriteBox"
        Me.CAPOVWriteBox.ReadOnly = True
        Me.CAPOVWriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CAPOVWriteBox.Size = New System.Drawing.Size(50, 26)
        Me.CAPOVWriteBox.TabIndex = 518
        Me.CAPOVWriteBox.TabStop = False
        Me.CAPOVWriteBox.Text = "0000"
        Me.CAPOVWriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CAPOVBox
        '
        Me.CAPOVBox.AcceptsReturn = True
        Me.CAPOVBox.BackColor = System.Drawing.Color.White
        Me.CAPOVBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CAPOVBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAPOVBox.ForeColor = System.Drawing.Color.Black
        Me.CAPOVBox.Location = New System.Drawing.Point(96, 466)
        Me.CAPOVBox.MaxLength = 0
        Me.CAPOVBox.Name = "CAPOVBox"
        Me.CAPOVBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CAPOVBox.Size = New System.Drawing.Size(64, 26)
        SuperTooltipInfo22.BodyText = "Enter an CAP Overvoltage threshold in volts to trip an alarm when any of the CAP " & _
            "pins are above the CAP Overvoltage threshold."
        SuperTooltipInfo22.HeaderText = "CAP Overvoltage Alarm"
        Me.SuperTooltip1.SetSuperTooltip(Me.CAPOVBox, SuperTooltipInfo22)
        Me.CAPOVBox.TabIndex = 517
        Me.CAPOVBox.TabStop = False
        Me.CAPOVBox.Text = "0"
        Me.CAPOVBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CAPUVReadBox
        '
        Me.CAPUVReadBox.AcceptsReturn = True
        Me.CAPUVReadBox.BackColor = System.Drawing.Color.LightGray
        Me.CAPUVReadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CAPUVReadBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAPUVReadBox.ForeColor = System.Drawing.Color.Black
        Me.CAPUVReadBox.Location = New System.Drawing.Point(16, 560)
        Me.CAPUVReadBox.MaxLength = 0
        Me.CAPUVReadBox.Name = "CAPUVReadBox"
        Me.CAPUVReadBox.ReadOnly = True
        Me.CAPUVReadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CAPUVReadBox.Size = New System.Drawing.Size(50, 26)
        Me.CAPUVReadBox.TabIndex = 513
        Me.CAPUVReadBox.TabStop = False
        Me.CAPUVReadBox.Text = "0000"
        Me.CAPUVReadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CAPUVWriteBox
        '
        Me.CAPUVWriteBox.AcceptsReturn = True
        Me.CAPUVWriteBox.BackColor = System.Drawing.Color.LightGray
        Me.CAPUVWriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CAPUVWriteBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAPUVWriteBox.ForeColor = System.Drawing.Color.Black
        Me.CAPUVWriteBox.Location = New System.Drawing.Point(16, 513)
        Me.CAPUVWriteBox.MaxLength = 0
        Me.CAPUVWriteBox.Name = "CAPUVWriteBox"
        Me.CAPUVWriteBox.ReadOnly = True
        Me.CAPUVWriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CAPUVWriteBox.Size = New System.Drawing.Size(50, 26)
        Me.CAPUVWriteBox.TabIndex = 512
        Me.CAPUVWriteBox.TabStop = False
        Me.CAPUVWriteBox.Text = "0000"
        Me.CAPUVWriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CAPUVBox
        '
        Me.CAPUVBox.AcceptsReturn = True
        Me.CAPUVBox.BackColor = System.Drawing.Color.White
        Me.CAPUVBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CAPUVBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAPUVBox.ForeColor = System.Drawing.Color.Black
        Me.CAPUVBox.Location = New System.Drawing.Point(9, 466)
        Me.CAPUVBox.MaxLength = 0
        Me.CAPUVBox.Name = "CAPUVBox"
        Me.CAPUVBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CAPUVBox.Size = New System.Drawing.Size(64, 26)
        SuperTooltipInfo23.BodyText = "Enter an CAP undervoltage threshold in volts to trip an alarm when any of the CAP" & _
            " pins are below the CAP undervoltage threshold."
        SuperTooltipInfo23.HeaderText = "CAP Undervoltage Alarm"
        Me.SuperTooltip1.SetSuperTooltip(Me.CAPUVBox, SuperTooltipInfo23)
        Me.CAPUVBox.TabIndex = 511
        Me.CAPUVBox.TabStop = False
        Me.CAPUVBox.Text = "0"
        Me.CAPUVBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GPIOVReadBox
        '
        Me.GPIOVReadBox.AcceptsReturn = True
        Me.GPIOVReadBox.BackColor = System.Drawing.Color.LightGray
        Me.GPIOVReadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.GPIOVReadBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOVReadBox.ForeColor = System.Drawing.Color.Black
        Me.GPIOVReadBox.Location = New System.Drawing.Point(292, 560)
        Me.GPIOVReadBox.MaxLength = 0
        Me.GPIOVReadBox.Name = "GPIOVReadBox"
        Me.GPIOVReadBox.ReadOnly = True
        Me.GPIOVReadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GPIOVReadBox.Size = New System.Drawing.Size(50, 26)
        Me.GPIOVReadBox.TabIndex = 533
        Me.GPIOVReadBox.TabStop = False
        Me.GPIOVReadBox.Text = "0000"
        Me.GPIOVReadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GPIOVWriteBox
        '
        Me.GPIOVWriteBox.AcceptsReturn = True
        Me.GPIOVWriteBox.BackColor = System.Drawing.Color.LightGray
        Me.GPIOVWriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.GPIOVWriteBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOVWriteBox.ForeColor = System.Drawing.Color.Black
        Me.GPIOVWriteBox.Location = New System.Drawing.Point(292, 513)
        Me.GPIOVWriteBox.MaxLength = 0
        Me.GPIOVWriteBox.Name = "GPIOVWriteBox"
        Me.GPIOVWriteBox.ReadOnly = True
        Me.GPIOVWriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GPIOVWriteBox.Size = New System.Drawing.Size(50, 26)
        Me.GPIOVWriteBox.TabIndex = 532
        Me.GPIOVWriteBox.TabStop = False
        Me.GPIOVWriteBox.Text = "0000"
        Me.GPIOVWriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GPIOVBox
        '
        Me.GPIOVBox.AcceptsReturn = True
        Me.GPIOVBox.BackColor = System.Drawing.Color.White
        Me.GPIOVBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.GPIOVBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIOVBox.ForeColor = System.Drawing.Color.Black
        Me.GPIOVBox.Location = New System.Drawing.Point(285, 466)
        Me.GPIOVBox.MaxLength = 0
        Me.GPIOVBox.Name = "GPIOVBox"
        Me.GPIOVBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GPIOVBox.Size = New System.Drawing.Size(64, 26)
        SuperTooltipInfo24.BodyText = "Enter a GPI overvoltage threshold in volts to trip an alarm when GPI pin is above" & _
            " the GPI overvoltage threshold."
        SuperTooltipInfo24.HeaderText = "GPI Overvoltage Alarm"
        Me.SuperTooltip1.SetSuperTooltip(Me.GPIOVBox, SuperTooltipInfo24)
        Me.GPIOVBox.TabIndex = 531
        Me.GPIOVBox.TabStop = False
        Me.GPIOVBox.Text = "0"
        Me.GPIOVBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GPIUVReadBox
        '
        Me.GPIUVReadBox.AcceptsReturn = True
        Me.GPIUVReadBox.BackColor = System.Drawing.Color.LightGray
        Me.GPIUVReadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.GPIUVReadBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIUVReadBox.ForeColor = System.Drawing.Color.Black
        Me.GPIUVReadBox.Location = New System.Drawing.Point(193, 561)
        Me.GPIUVReadBox.MaxLength = 0
        Me.GPIUVReadBox.Name = "GPIUVReadBox"
        Me.GPIUVReadBox.ReadOnly = True
        Me.GPIUVReadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GPIUVReadBox.Size = New System.Drawing.Size(50, 26)
        Me.GPIUVReadBox.TabIndex = 527
        Me.GPIUVReadBox.TabStop = False
        Me.GPIUVReadBox.Text = "0000"
        Me.GPIUVReadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GPIUVWriteBox
        '
        Me.GPIUVWriteBox.AcceptsReturn = True
        Me.GPIUVWriteBox.BackColor = System.Drawing.Color.LightGray
        Me.GPIUVWriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.GPIUVWriteBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPIUVWriteBox.ForeColor = System.Drawing.Color.Black
        Me.GPIUVWriteBox.Location = New System.Drawing.Point(193, 514)
        Me.GPIUVWriteBox.MaxLength = 0
        Me.GPIUVWriteBox.Name = "GPIUVWriteBox"
    End Sub
#End Region
End Class
