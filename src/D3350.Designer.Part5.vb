Partial Public Class D3350
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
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
        Me.IBalval.Size = New System.Drawing.Size(50, 22)
        SuperTooltipInfo1.BodyText = "Displays the calculated capacitor measurement test current in mA based on the entered RITST value. This entry is updated when the Apply or Restore Defaults buttons are clicked."
        SuperTooltipInfo1.HeaderText = "Capacitor Measurement Test Current"
        Me.SuperTooltip1.SetSuperTooltip(Me.IBalval, SuperTooltipInfo1)
        Me.IBalval.TabIndex = 188
        Me.IBalval.Text = "0"
        Me.IBalval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label195
        '
        Me.Label195.BackColor = System.Drawing.Color.Transparent
        Me.Label195.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label195.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label195.Location = New System.Drawing.Point(61, 216)
        Me.Label195.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label195.Name = "Label195"
        Me.Label195.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label195.Size = New System.Drawing.Size(35, 17)
        Me.Label195.TabIndex = 187
        Me.Label195.Text = "mA"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label196
        '
        Me.Label196.BackColor = System.Drawing.Color.Transparent
        Me.Label196.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label196.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label196.Location = New System.Drawing.Point(4, 122)
        Me.Label196.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label196.Name = "Label196"
        Me.Label196.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label196.Size = New System.Drawing.Size(87, 42)
        Me.Label196.TabIndex = 186
        Me.Label196.Text = "Total" & vbCrLf & "RBalance"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'RBalval
        '
        Me.RBalval.AcceptsReturn = True
        Me.RBalval.BackColor = System.Drawing.Color.White
        Me.RBalval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RBalval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBalval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RBalval.Location = New System.Drawing.Point(13, 166)
        Me.RBalval.Margin = New System.Windows.Forms.Padding(2)
        Me.RBalval.MaxLength = 0
        Me.RBalval.Name = "RBalval"
        Me.RBalval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RBalval.Size = New System.Drawing.Size(50, 22)
        SuperTooltipInfo2.BodyText = "Enter the RITST resistor value in Ω to set the capacitor measurement test current. This entry is updated when the Apply or Restore Defaults buttons are clicked. "
        SuperTooltipInfo2.HeaderText = "ITST Resistor Value"
        Me.SuperTooltip1.SetSuperTooltip(Me.RBalval, SuperTooltipInfo2)
        Me.RBalval.TabIndex = 185
        Me.RBalval.Text = "OPEN"
        Me.RBalval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label197
        '
        Me.Label197.BackColor = System.Drawing.Color.Transparent
        Me.Label197.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label197.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label197.Location = New System.Drawing.Point(61, 169)
        Me.Label197.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label197.Name = "Label197"
        Me.Label197.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label197.Size = New System.Drawing.Size(23, 17)
        Me.Label197.TabIndex = 184
        Me.Label197.Text = "Ω"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label182
        '
        Me.Label182.BackColor = System.Drawing.Color.Transparent
        Me.Label182.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label182.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label182.Location = New System.Drawing.Point(97, 74)
        Me.Label182.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label182.Name = "Label182"
        Me.Label182.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label182.Size = New System.Drawing.Size(60, 20)
        Me.Label182.TabIndex = 183
        Me.Label182.Text = "IEXT"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'IEXTval
        '
        Me.IEXTval.AcceptsReturn = True
        Me.IEXTval.BackColor = System.Drawing.Color.LightGray
        Me.IEXTval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.IEXTval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IEXTval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.IEXTval.Location = New System.Drawing.Point(101, 96)
        Me.IEXTval.Margin = New System.Windows.Forms.Padding(2)
        Me.IEXTval.MaxLength = 0
        Me.IEXTval.Name = "IEXTval"
        Me.IEXTval.ReadOnly = True
        Me.IEXTval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IEXTval.Size = New System.Drawing.Size(50, 22)
        SuperTooltipInfo3.BodyText = "Displays the calculated capacitor measurement test current in mA based on the entered RITST value. This entry is updated when the Apply or Restore Defaults buttons are clicked."
        SuperTooltipInfo3.HeaderText = "Capacitor Measurement Test Current"
        Me.SuperTooltip1.SetSuperTooltip(Me.IEXTval, SuperTooltipInfo3)
        Me.IEXTval.TabIndex = 182
        Me.IEXTval.Text = "0"
        Me.IEXTval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label183
        '
        Me.Label183.BackColor = System.Drawing.Color.Transparent
        Me.Label183.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label183.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label183.Location = New System.Drawing.Point(149, 99)
        Me.Label183.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label183.Name = "Label183"
        Me.Label183.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label183.Size = New System.Drawing.Size(35, 17)
        Me.Label183.TabIndex = 181
        Me.Label183.Text = "mA"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label184
        '
        Me.Label184.BackColor = System.Drawing.Color.Transparent
        Me.Label184.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label184.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label184.Location = New System.Drawing.Point(97, 27)
        Me.Label184.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label184.Name = "Label184"
        Me.Label184.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label184.Size = New System.Drawing.Size(60, 20)
        Me.Label184.TabIndex = 180
        Me.Label184.Text = "REXT"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'REXTval
        '
        Me.REXTval.AcceptsReturn = True
        Me.REXTval.BackColor = System.Drawing.Color.White
        Me.REXTval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.REXTval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.REXTval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.REXTval.Location = New System.Drawing.Point(101, 49)
        Me.REXTval.Margin = New System.Windows.Forms.Padding(2)
        Me.REXTval.MaxLength = 0
        Me.REXTval.Name = "REXTval"
        Me.REXTval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.REXTval.Size = New System.Drawing.Size(50, 22)
        SuperTooltipInfo4.BodyText = "Enter the RITST resistor value in Ω to set the capacitor measurement test current. This entry is updated when the Apply or Restore Defaults buttons are clicked. "
        SuperTooltipInfo4.HeaderText = "ITST Resistor Value"
        Me.SuperTooltip1.SetSuperTooltip(Me.REXTval, SuperTooltipInfo4)
        Me.REXTval.TabIndex = 179
        Me.REXTval.Text = "OPEN"
        Me.REXTval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label185
        '
        Me.Label185.BackColor = System.Drawing.Color.Transparent
        Me.Label185.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label185.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label185.Location = New System.Drawing.Point(149, 52)
        Me.Label185.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label185.Name = "Label185"
        Me.Label185.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label185.Size = New System.Drawing.Size(23, 17)
        Me.Label185.TabIndex = 178
        Me.Label185.Text = "Ω"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label130
        '
        Me.Label130.BackColor = System.Drawing.Color.Transparent
        Me.Label130.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label130.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label130.Location = New System.Drawing.Point(168, 239)
        Me.Label130.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label130.Size = New System.Drawing.Size(107, 20)
        Me.Label130.TabIndex = 177
        Me.Label130.Text = "IBoost Peak"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'IBoostval
        '
        Me.IBoostval.AcceptsReturn = True
        Me.IBoostval.BackColor = System.Drawing.Color.LightGray
        Me.IBoostval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.IBoostval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IBoostval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.IBoostval.Location = New System.Drawing.Point(191, 261)
        Me.IBoostval.Margin = New System.Windows.Forms.Padding(2)
        Me.IBoostval.MaxLength = 0
        Me.IBoostval.Name = "IBoostval"
        Me.IBoostval.ReadOnly = True
        Me.IBoostval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IBoostval.Size = New System.Drawing.Size(50, 22)
        SuperTooltipInfo5.BodyText = "Displays the calculated peak boost current setting in Amps based on the entered RSNSC value. This entry is updated when the Apply or Restore Defaults buttons are clicked."
        SuperTooltipInfo5.HeaderText = "Peak Boost Current Setting"
        Me.SuperTooltip1.SetSuperTooltip(Me.IBoostval, SuperTooltipInfo5)
        Me.IBoostval.TabIndex = 176
        Me.IBoostval.Text = "0"
        Me.IBoostval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label180
        '
        Me.Label180.BackColor = System.Drawing.Color.Transparent
        Me.Label180.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label180.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label180.Location = New System.Drawing.Point(237, 264)
        Me.Label180.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label180.Name = "Label180"
        Me.Label180.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label180.Size = New System.Drawing.Size(23, 17)
        Me.Label180.TabIndex = 175
        Me.Label180.Text = "A"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label135
        '
        Me.Label135.BackColor = System.Drawing.Color.Transparent
        Me.Label135.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label135.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label135.Location = New System.Drawing.Point(95, 190)
        Me.Label135.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label135.Name = "Label135"
        Me.Label135.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label135.Size = New System.Drawing.Size(70, 20)
        Me.Label135.TabIndex = 174
        Me.Label135.Text = "IIN Max"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'IINval
        '
        Me.IINval.AcceptsReturn = True
        Me.IINval.BackColor = System.Drawing.Color.LightGray
        Me.IINval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.IINval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IINval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.IINval.Location = New System.Drawing.Point(100, 212)
        Me.IINval.Margin = New System.Windows.Forms.Padding(2)
        Me.IINval.MaxLength = 0
        Me.IINval.Name = "IINval"
        Me.IINval.ReadOnly = True
        Me.IINval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IINval.Size = New System.Drawing.Size(50, 22)
        SuperTooltipInfo6.BodyText = "Displays the calculated input current limit setting in Amps based on the entered RSNSI value. This entry is updated when the Apply or Restore Defaults buttons are clicked."
        SuperTooltipInfo6.HeaderText = "Input Current Limit Setting"
        Me.SuperTooltip1.SetSuperTooltip(Me.IINval, SuperTooltipInfo6)
        Me.IINval.TabIndex = 173
        Me.IINval.Text = "0"
        Me.IINval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label136
        '
        Me.Label136.BackColor = System.Drawing.Color.Transparent
        Me.Label136.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label136.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label136.Location = New System.Drawing.Point(147, 215)
        Me.Label136.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label136.Name = "Label136"
        Me.Label136.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label136.Size = New System.Drawing.Size(23, 17)
        Me.Label136.TabIndex = 172
        Me.Label136.Text = "A"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label141
        '
        Me.Label141.BackColor = System.Drawing.Color.Transparent
        Me.Label141.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label141.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label141.Location = New System.Drawing.Point(95, 144)
        Me.Label141.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label141.Name = "Label141"
        Me.Label141.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label141.Size = New System.Drawing.Size(70, 20)
        Me.Label141.TabIndex = 171
        Me.Label141.Text = "RSNSI"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'RSNSIval
        '
        Me.RSNSIval.AcceptsReturn = True
        Me.RSNSIval.BackColor = System.Drawing.Color.White
        Me.RSNSIval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RSNSIval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RSNSIval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RSNSIval.Location = New System.Drawing.Point(100, 166)
        Me.RSNSIval.Margin = New System.Windows.Forms.Padding(2)
        Me.RSNSIval.MaxLength = 0
        Me.RSNSIval.Name = "RSNSIval"
        Me.RSNSIval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RSNSIval.Size = New System.Drawing.Size(50, 22)
        SuperTooltipInfo7.HeaderText = "RSNSI Resistor Value"
        Me.SuperTooltip1.SetSuperTooltip(Me.RSNSIval, SuperTooltipInfo7)
        Me.RSNSIval.TabIndex = 170
        Me.RSNSIval.Text = cap_lo_lvl
        Me.RSNSIval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label142
        '
        Me.Label142.BackColor = System.Drawing.Color.Transparent
        Me.Label142.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label142.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label142.Location = New System.Drawing.Point(147, 169)
        Me.Label142.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label142.Name = "Label142"
        Me.Label142.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label142.Size = New System.Drawing.Size(35, 17)
        Me.Label142.TabIndex = 169
        Me.Label142.Text = "mΩ"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.Color.Transparent
        Me.Label137.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label137.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label137.Location = New System.Drawing.Point(178, 190)
        Me.Label137.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label137.Name = "Label137"
        Me.Label137.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label137.Size = New System.Drawing.Size(97, 20)
        Me.Label137.TabIndex = 168
        Me.Label137.Text = "ICHRG Max"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ICHRGval
        '
        Me.ICHRGval.AcceptsReturn = True
        Me.ICHRGval.BackColor = System.Drawing.Color.LightGray
        Me.ICHRGval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ICHRGval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ICHRGval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ICHRGval.Location = New System.Drawing.Point(191, 212)
        Me.ICHRGval.Margin = New System.Windows.Forms.Padding(2)
        Me.ICHRGval.MaxLength = 0
        Me.ICHRGval.Name = "ICHRGval"
        Me.ICHRGval.ReadOnly = True
        Me.ICHRGval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ICHRGval.Size = New System.Drawing.Size(50, 22)
        SuperTooltipInfo8.BodyText = "Displays the calculated charge current setting in Amps based on the entered RSNSC value. This entry is updated when the Apply or Restore Defaults buttons are clicked."
        SuperTooltipInfo8.HeaderText = "Maximum Charge Current Setting"
        Me.SuperTooltip1.SetSuperTooltip(Me.ICHRGval, SuperTooltipInfo8)
        Me.ICHRGval.TabIndex = 167
        Me.ICHRGval.Text = "0"
        Me.ICHRGval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.Color.Transparent
        Me.Label138.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label138.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label138.Location = New System.Drawing.Point(237, 215)
        Me.Label138.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label138.Name = "Label138"
        Me.Label138.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label138.Size = New System.Drawing.Size(23, 17)
        Me.Label138.TabIndex = 166
        Me.Label138.Text = "A"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label143
        '
        Me.Label143.BackColor = System.Drawing.Color.Transparent
        Me.Label143.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label143.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label143.Location = New System.Drawing.Point(185, 144)
        Me.Label143.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label143.Name = "Label143"
        Me.Label143.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label143.Size = New System.Drawing.Size(70, 20)
        Me.Label143.TabIndex = 165
        Me.Label143.Text = "RSNSC"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'RSNSCval
        '
        Me.RSNSCval.AcceptsReturn = True
        Me.RSNSCval.BackColor = System.Drawing.Color.White
        Me.RSNSCval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RSNSCval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RSNSCval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RSNSCval.Location = New System.Drawing.Point(191, 166)
        Me.RSNSCval.Margin = New System.Windows.Forms.Padding(2)
        Me.RSNSCval.MaxLength = 0
        Me.RSNSCval.Name = "RSNSCval"
        Me.RSNSCval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RSNSCval.Size = New System.Drawing.Size(50, 22)
        SuperTooltipInfo9.BodyText = "Enter the RSNSC resistor value in mΩ to set the peak boost current and maximum charge current. This entry is updated when the Apply or Restore Defaults buttons are clicked. "
        SuperTooltipInfo9.HeaderText = "RSNSC Sense Resistor Value"
        Me.SuperTooltip1.SetSuperTooltip(Me.RSNSCval, SuperTooltipInfo9)
        Me.RSNSCval.TabIndex = 164
        Me.RSNSCval.Text = "8"
        Me.RSNSCval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label144
        '
        Me.Label144.BackColor = System.Drawing.Color.Transparent
        Me.Label144.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label144.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label144.Location = New System.Drawing.Point(237, 169)
        Me.Label144.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label144.Name = "Label144"
        Me.Label144.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label144.Size = New System.Drawing.Size(35, 17)
        Me.Label144.TabIndex = 163
        Me.Label144.Text = "mΩ"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label131
        '
        Me.Label131.BackColor = System.Drawing.Color.Transparent
        Me.Label131.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label131.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label131.Location = New System.Drawing.Point(187, 74)
        Me.Label131.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label131.Name = "Label131"
        Me.Label131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label131.Size = New System.Drawing.Size(60, 20)
        Me.Label131.TabIndex = 162
        Me.Label131.Text = "FOSC"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'FOSCVal
        '
        Me.FOSCVal.AcceptsReturn = True
        Me.FOSCVal.BackColor = System.Drawing.Color.LightGray
        Me.FOSCVal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FOSCVal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FOSCVal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FOSCVal.Location = New System.Drawing.Point(191, 96)
        Me.FOSCVal.Margin = New System.Windows.Forms.Padding(2)
        Me.FOSCVal.MaxLength = 0
        Me.FOSCVal.Name = "FOSCVal"
        Me.FOSCVal.ReadOnly = True
        Me.FOSCVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FOSCVal.Size = New System.Drawing.Size(50, 22)
        SuperTooltipInfo10.BodyText = "Displays the calculated oscillator frequency in KHz based on the entered RT value. This entry is updated when the Apply or Restore Defaults buttons are clicked."
        SuperTooltipInfo10.HeaderText = "Oscillator Frequency"
        Me.SuperTooltip1.SetSuperTooltip(Me.FOSCVal, SuperTooltipInfo10)
        Me.FOSCVal.TabIndex = 161
        Me.FOSCVal.Text = "0"
        Me.FOSCVal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.Color.Transparent
        Me.Label132.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label132.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label132.Location = New System.Drawing.Point(239, 99)
        Me.Label132.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label132.Name = "Label132"
        Me.Label132.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label132.Size = New System.Drawing.Size(35, 17)
        Me.Label132.TabIndex = 160
        Me.Label132.Text = "KHz"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label133
        '
        Me.Label133.BackColor = System.Drawing.Color.Transparent
        Me.Label133.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label133.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label133.Location = New System.Drawing.Point(187, 27)
        Me.Label133.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label133.Name = "Label133"
        Me.Label133.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label133.Size = New System.Drawing.Size(60, 20)
        Me.Label133.TabIndex = 159
        Me.Label133.Text = "RT"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'RTVal
        '
        Me.RTVal.AcceptsReturn = True
        Me.RTVal.BackColor = System.Drawing.Color.White
        Me.RTVal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RTVal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTVal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RTVal.Location = New System.Drawing.Point(191, 49)
        Me.RTVal.Margin = New System.Windows.Forms.Padding(2)
        Me.RTVal.MaxLength = 0
        Me.RTVal.Name = "RTVal"
        Me.RTVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RTVal.Size = New System.Drawing.Size(50, 22)
        SuperTooltipInfo11.BodyText = "Enter the RT resistor value in kΩ to set the switching frequency. This entry is updated when the Apply or Restore Defaults buttons are clicked. "
        SuperTooltipInfo11.HeaderText = "RT Resistor Value"
        Me.SuperTooltip1.SetSuperTooltip(Me.RTVal, SuperTooltipInfo11)
        Me.RTVal.TabIndex = 158
        Me.RTVal.Text = "107"
        Me.RTVal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.Color.Transparent
        Me.Label134.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label134.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label134.Location = New System.Drawing.Point(245, 52)
        Me.Label134.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label134.Name = "Label134"
        Me.Label134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label134.Size = New System.Drawing.Size(23, 17)
        Me.Label134.TabIndex = 157
        Me.Label134.Text = "KΩ"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label139
        '
        Me.Label139.BackColor = System.Drawing.Color.Transparent
        Me.Label139.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label139.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label139.Location = New System.Drawing.Point(9, 74)
        Me.Label139.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label139.Name = "Label139"
        Me.Label139.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label139.Size = New System.Drawing.Size(60, 20)
        Me.Label139.TabIndex = 150
        Me.Label139.Text = "ITST"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ITSTval
        '
        Me.ITSTval.AcceptsReturn = True
        Me.ITSTval.BackColor = System.Drawing.Color.LightGray
        Me.ITSTval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ITSTval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ITSTval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ITSTval.Location = New System.Drawing.Point(13, 96)
        Me.ITSTval.Margin = New System.Windows.Forms.Padding(2)
        Me.ITSTval.MaxLength = 0
        Me.ITSTval.Name = "ITSTval"
        Me.ITSTval.ReadOnly = True
        Me.ITSTval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ITSTval.Size = New System.Drawing.Size(50, 22)
        SuperTooltipInfo12.BodyText = "Displays the calculated capacitor measurement test current in mA based on the entered RITST value. This entry is updated when the Apply or Restore Defaults buttons are clicked."
        SuperTooltipInfo12.HeaderText = "Capacitor Measurement Test Current"
        Me.SuperTooltip1.SetSuperTooltip(Me.ITSTval, SuperTooltipInfo12)
        Me.ITSTval.TabIndex = 149
        Me.ITSTval.Text = "0"
        Me.ITSTval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label140
        '
        Me.Label140.BackColor = System.Drawing.Color.Transparent
        Me.Label140.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label140.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label140.Location = New System.Drawing.Point(61, 99)
        Me.Label140.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label140.Name = "Label140"
        Me.Label140.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label140.Size = New System.Drawing.Size(35, 17)
        Me.Label140.TabIndex = 148
        Me.Label140.Text = "mA"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label145
        '
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label145.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label145.Location = New System.Drawing.Point(9, 27)
        Me.Label145.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label145.Name = "Label145"
        Me.Label145.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label145.Size = New System.Drawing.Size(60, 20)
        Me.Label145.TabIndex = 147
        Me.Label145.Text = "RITST"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'RITSTval
        '
        Me.RITSTval.AcceptsReturn = True
        Me.RITSTval.BackColor = System.Drawing.Color.White
        Me.RITSTval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RITSTval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RITSTval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RITSTval.Location = New System.Drawing.Point(9, 49)
        Me.RITSTval.Margin = New System.Windows.Forms.Padding(2)
        Me.RITSTval.MaxLength = 0
        Me.RITSTval.Name = "RITSTval"
        Me.RITSTval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RITSTval.Size = New System.Drawing.Size(62, 22)
        SuperTooltipInfo13.BodyText = "Enter the RITST resistor value in Ω to set the capacitor measurement test current. This entry is updated when the Apply or Restore Defaults buttons are clicked. "
        SuperTooltipInfo13.HeaderText = "ITST Resistor Value"
        Me.SuperTooltip1.SetSuperTooltip(Me.RITSTval, SuperTooltipInfo13)
        Me.RITSTval.TabIndex = 146
        Me.RITSTval.Text = "121"
        Me.RITSTval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RloLDO1vallabel
        '
        Me.RloLDO1vallabel.BackColor = System.Drawing.Color.Transparent
        Me.RloLDO1vallabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.RloLDO1vallabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RloLDO1vallabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RloLDO1vallabel.Location = New System.Drawing.Point(70, 52)
        Me.RloLDO1vallabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.RloLDO1vallabel.Name = "RloLDO1vallabel"
        Me.RloLDO1vallabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RloLDO1vallabel.Size = New System.Drawing.Size(23, 17)
        Me.RloLDO1vallabel.TabIndex = 145
        Me.RloLDO1vallabel.Text = "Ω"
        Me.RloLDO1vallabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.RloVOUTsens)
        Me.GroupBox6.Controls.Add(Me.SenssumVOUT)
        Me.GroupBox6.Controls.Add(Me.RupVOUTsens)
        Me.GroupBox6.Controls.Add(Me.RloVOUTtol)
        Me.GroupBox6.Controls.Add(Me.RloVOUTval)
        Me.GroupBox6.Controls.Add(Me.RupVOUTval)
        Me.GroupBox6.Controls.Add(Me.RupVOUTtol)
        Me.GroupBox6.Controls.Add(Me.Label166)
        Me.GroupBox6.Controls.Add(Me.VOUTBoostBox)
        Me.GroupBox6.Controls.Add(Me.Label167)
        Me.GroupBox6.Controls.Add(Me.Label168)
        Me.GroupBox6.Controls.Add(Me.Label169)
        Me.GroupBox6.Controls.Add(Me.Label170)
        Me.GroupBox6.Controls.Add(Me.Label171)
        Me.GroupBox6.Controls.Add(Me.Label172)
        Me.GroupBox6.Controls.Add(Me.Label173)
        Me.GroupBox6.Controls.Add(Me.Label174)
        Me.GroupBox6.Controls.Add(Me.Label175)
        Me.GroupBox6.Controls.Add(Me.Label176)
        Me.GroupBox6.Controls.Add(Me.Label177)
        Me.GroupBox6.Controls.Add(Me.Label178)
        Me.GroupBox6.Controls.Add(Me.Label179)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox6.Location = New System.Drawing.Point(316, 25)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(262, 254)
        Me.GroupBox6.TabIndex = 493
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "VOUT Resistor Settings"
        '
        'RloVOUTsens
        '
        Me.RloVOUTsens.AcceptsReturn = True
        Me.RloVOUTsens.BackColor = System.Drawing.Color.LightGray
        Me.RloVOUTsens.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RloVOUTsens.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RloVOUTsens.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RloVOUTsens.Location = New System.Drawing.Point(160, 221)
        Me.RloVOUTsens.Margin = New System.Windows.Forms.Padding(2)
        Me.RloVOUTsens.MaxLength = 0
        Me.RloVOUTsens.Name = "RloVOUTsens"
        Me.RloVOUTsens.ReadOnly = True
        Me.RloVOUTsens.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RloVOUTsens.Size = New System.Drawing.Size(34, 22)
        SuperTooltipInfo14.BodyText = "Displays the maximum error due to the tolerence of the VOUT feedback network bottom resistor."
        Me.SuperTooltip1.SetSuperTooltip(Me.RloVOUTsens, SuperTooltipInfo14)
        Me.RloVOUTsens.TabIndex = 522
        Me.RloVOUTsens.Text = "0"
        Me.RloVOUTsens.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SenssumVOUT
        '
        Me.SenssumVOUT.AcceptsReturn = True
        Me.SenssumVOUT.BackColor = System.Drawing.Color.LightGray
        Me.SenssumVOUT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SenssumVOUT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenssumVOUT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SenssumVOUT.Location = New System.Drawing.Point(160, 66)
        Me.SenssumVOUT.Margin = New System.Windows.Forms.Padding(2)
        Me.SenssumVOUT.MaxLength = 0
        Me.SenssumVOUT.Name = "SenssumVOUT"
        Me.SenssumVOUT.ReadOnly = True
        Me.SenssumVOUT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenssumVOUT.Size = New System.Drawing.Size(34, 22)
        SuperTooltipInfo15.BodyText = "Displays the maximum total error from VOUT resistor network tolerance."
        Me.SuperTooltip1.SetSuperTooltip(Me.SenssumVOUT, SuperTooltipInfo15)
        Me.SenssumVOUT.TabIndex = 521
        Me.SenssumVOUT.Text = "0"
        Me.SenssumVOUT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RupVOUTsens
        '
        Me.RupVOUTsens.AcceptsReturn = True
        Me.RupVOUTsens.BackColor = System.Drawing.Color.LightGray
        Me.RupVOUTsens.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RupVOUTsens.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RupVOUTsens.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RupVOUTsens.Location = New System.Drawing.Point(160, 143)
        Me.RupVOUTsens.Margin = New System.Windows.Forms.Padding(2)
        Me.RupVOUTsens.MaxLength = 0
        Me.RupVOUTsens.Name = "RupVOUTsens"
        Me.RupVOUTsens.ReadOnly = True
        Me.RupVOUTsens.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RupVOUTsens.Size = New System.Drawing.Size(34, 22)
        SuperTooltipInfo16.BodyText = "Displays the maximum error due to the tolerence of the VOUT feedback network top resistor."
        Me.SuperTooltip1.SetSuperTooltip(Me.RupVOUTsens, SuperTooltipInfo16)
        Me.RupVOUTsens.TabIndex = 520
        Me.RupVOUTsens.Text = "0"
        Me.RupVOUTsens.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RloVOUTtol
        '
        Me.RloVOUTtol.AcceptsReturn = True
        Me.RloVOUTtol.BackColor = System.Drawing.Color.White
        Me.RloVOUTtol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RloVOUTtol.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RloVOUTtol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RloVOUTtol.Location = New System.Drawing.Point(43, 221)
        Me.RloVOUTtol.Margin = New System.Windows.Forms.Padding(2)
        Me.RloVOUTtol.MaxLength = 0
        Me.RloVOUTtol.Name = "RloVOUTtol"
        Me.RloVOUTtol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RloVOUTtol.Size = New System.Drawing.Size(26, 22)
        SuperTooltipInfo17.BodyText = "Enter the tolerence of the bottom resistor of the VOUT FB resistor network in percent. This entry is updated when the Apply or Restore Defaults buttons are clicked. "
        SuperTooltipInfo17.HeaderText = "VOUT FB Network Bottom Resistor"
        Me.SuperTooltip1.SetSuperTooltip(Me.RloVOUTtol, SuperTooltipInfo17)
        Me.RloVOUTtol.TabIndex = 519
        Me.RloVOUTtol.Text = "1"
        Me.RloVOUTtol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RloVOUTval
        '
        Me.RloVOUTval.AcceptsReturn = True
        Me.RloVOUTval.BackColor = System.Drawing.Color.White
        Me.RloVOUTval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RloVOUTval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RloVOUTval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RloVOUTval.Location = New System.Drawing.Point(19, 195)
        Me.RloVOUTval.Margin = New System.Windows.Forms.Padding(2)
        Me.RloVOUTval.MaxLength = 0
        Me.RloVOUTval.Name = "RloVOUTval"
        Me.RloVOUTval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RloVOUTval.Size = New System.Drawing.Size(50, 22)
        SuperTooltipInfo18.BodyText = "Enter the bottom resistor value of the VOUT feedback resistor network in KΩ. This entry is updated when the Apply or Restore Defaults buttons are clicked. "
        SuperTooltipInfo18.HeaderText = "VOUT Feedback Network Bottom Resistor"
        Me.SuperTooltip1.SetSuperTooltip(Me.RloVOUTval, SuperTooltipInfo18)
        Me.RloVOUTval.TabIndex = 518
        Me.RloVOUTval.Text = "210"
        Me.RloVOUTval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RupVOUTval
        '
        Me.RupVOUTval.AcceptsReturn = True
        Me.RupVOUTval.BackColor = System.Drawing.Color.White
        Me.RupVOUTval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RupVOUTval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RupVOUTval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RupVOUTval.Location = New System.Drawing.Point(19, 118)
        Me.RupVOUTval.Margin = New System.Windows.Forms.Padding(2)
        Me.RupVOUTval.MaxLength = 0
        Me.RupVOUTval.Name = "RupVOUTval"
        Me.RupVOUTval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RupVOUTval.Size = New System.Drawing.Size(50, 22)
        SuperTooltipInfo19.BodyText = "Enter the top resistor value of the VOUT feedback resistor network in KΩ. This entry is updated when the Apply or Restore Defaults buttons are clicked. "
        SuperTooltipInfo19.HeaderText = "VOUT Feedback Network Top Resistor"
        Me.SuperTooltip1.SetSuperTooltip(Me.RupVOUTval, SuperTooltipInfo19)
        Me.RupVOUTval.TabIndex = 516
        Me.RupVOUTval.Text = "665"
        Me.RupVOUTval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RupVOUTtol
        '
        Me.RupVOUTtol.AcceptsReturn = True
        Me.RupVOUTtol.BackColor = System.Drawing.Color.White
        Me.RupVOUTtol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RupVOUTtol.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RupVOUTtol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RupVOUTtol.Location = New System.Drawing.Point(42, 143)
        Me.RupVOUTtol.Margin = New System.Windows.Forms.Padding(2)
        Me.RupVOUTtol.MaxLength = 0
        Me.RupVOUTtol.Name = "RupVOUTtol"
        Me.RupVOUTtol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RupVOUTtol.Size = New System.Drawing.Size(26, 22)
        SuperTooltipInfo20.BodyText = "Enter the tolerence of the top resistor of the VOUT FB resistor network in percent. This entry is updated when the Apply or Restore Defaults buttons are clicked. "
        SuperTooltipInfo20.HeaderText = "Tolerence of the VOUT FB Resistor Network Top Resistor"
        Me.SuperTooltip1.SetSuperTooltip(Me.RupVOUTtol, SuperTooltipInfo20)
        Me.RupVOUTtol.TabIndex = 517
        Me.RupVOUTtol.Text = "1"
        Me.RupVOUTtol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label166
        '
        Me.Label166.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(5, 27)
        Me.Label166.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(93, 33)
        Me.Label166.TabIndex = 508
        Me.Label166.Text = "VOUT Boost" & vbCrLf & "Setpoint"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'VOUTBoostBox
        '
        Me.VOUTBoostBox.AcceptsReturn = True
        Me.VOUTBoostBox.BackColor = System.Drawing.Color.LightGray
        Me.VOUTBoostBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VOUTBoostBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VOUTBoostBox.ForeColor = System.Drawing.Color.Black
        Me.VOUTBoostBox.Location = New System.Drawing.Point(19, 66)
        Me.VOUTBoostBox.MaxLength = 0
        Me.VOUTBoostBox.Name = "VOUTBoostBox"
        Me.VOUTBoostBox.ReadOnly = True
        Me.VOUTBoostBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VOUTBoostBox.Size = New System.Drawing.Size(49, 22)
        SuperTooltipInfo21.HeaderText = "VOUT Boost Setpoint"
        Me.SuperTooltip1.SetSuperTooltip(Me.VOUTBoostBox, SuperTooltipInfo21)
        Me.VOUTBoostBox.TabIndex = 506
        Me.VOUTBoostBox.TabStop = False
        Me.VOUTBoostBox.Text = "0"
        Me.VOUTBoostBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label167
        '
        Me.Label167.BackColor = System.Drawing.Color.Transparent
        Me.Label167.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label167.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label167.Location = New System.Drawing.Point(74, 67)
        Me.Label167.Name = "Label167"
        Me.Label167.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label167.Size = New System.Drawing.Size(19, 18)
        Me.Label167.TabIndex = 507
        Me.Label167.Text = "V"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label168
        '
        Me.Label168.BackColor = System.Drawing.Color.Transparent
        Me.Label168.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label168.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label168.Location = New System.Drawing.Point(199, 220)
        Me.Label168.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label168.Name = "Label168"
        Me.Label168.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label168.Size = New System.Drawing.Size(19, 18)
        Me.Label168.TabIndex = 144
        Me.Label168.Text = "%"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label169
        '
        Me.Label169.BackColor = System.Drawing.Color.Transparent
        Me.Label169.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label169.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
