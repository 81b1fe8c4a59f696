Partial Public Class D3350
    Inherits System.Windows.Forms.Form
#Region "Form Elements"

#Region "Charger and Control Reg"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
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
        Me.ComboBox1.Items.AddRange(New Object() {"00", "02", "04", "06", "08", "0A", "0C", "0E", "10", "12", "14", "16", "18", "1A", "1C", "1E", "20", "22", "24", "26", "28", "2A", "2C", "2E", "30", "32", "34", "36", "38", "3A", "3C", "3E", "40", "42", "44", "46", "48", "4A", "4C", "4E", "50", "52", "54", "56", "58", "5A", "5C", "5E", "60", "62", "64", "66", "68", "6A", "6E", "70", "72", "74", "76", "78", "7A", "7C", "7E", "80", "82", "84", "86", "88", "8A", "8C", "8E", "90", "92", "94", "96", "98", "9A", "9C", "9E", "A0", "A2", "A4", "A6", "A8", "AA", "AC", "AE", "B0", "B2", "B4", "B6", "B8", "BA", "BC", "BE", "C0", "C2", "C4", "C6", "C8", "CA", "CC", "CE", "D0", "D2", "D4", "D6", "D8", "DA", "DC", "DE", "E0", "E2", "E4", "E6", "E8", "EA", "EC", "EE", "F0", "F2", "F4", "F6", "F8", "FA", "FC", "FE"})
        Me.ComboBox1.Location = New System.Drawing.Point(480, -27)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(40, 24)
        Me.ComboBox1.TabIndex = 225
        Me.ComboBox1.Text = ichrg_uc_lvl
        Me.CheckStartCAPESR.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckStartCAPESR.BackColor = System.Drawing.Color.LightCoral
        Me.CheckStartCAPESR.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckStartCAPESR.Location = New System.Drawing.Point(292, 119)
        Me.CheckStartCAPESR.Name = "CheckStartCAPESR"
        Me.CheckStartCAPESR.Size = New System.Drawing.Size(83, 38)
        SuperTooltipInfo1.BodyText = "Starts a Capacitor and ESR measurement when the capacitor is charged and ready"
        SuperTooltipInfo1.FooterVisible = False
        SuperTooltipInfo1.HeaderText = "CAP Measurement Start Button"
        Me.SuperTooltip1.SetSuperTooltip(Me.CheckStartCAPESR, SuperTooltipInfo1)
        Me.CheckStartCAPESR.TabIndex = 188
        Me.CheckStartCAPESR.Text = "START"
        Me.CheckStartCAPESR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckStartCAPESR.UseVisualStyleBackColor = False
        '
        'superTabControl4
        '
        Me.superTabControl4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.superTabControl4.CloseButtonOnTabsVisible = True
        '
        '
        '
        Me.superTabControl4.ControlBox.CloseBox.Name = ""
        '
        '
        '
        Me.superTabControl4.ControlBox.MenuBox.Name = ""
        Me.superTabControl4.ControlBox.Name = ""
        Me.superTabControl4.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.superTabControl4.ControlBox.MenuBox, Me.superTabControl4.ControlBox.CloseBox})
        Me.superTabControl4.Controls.Add(Me.superTabControlPanel4)
        Me.superTabControl4.Controls.Add(Me.superTabControlPanel17)
        Me.superTabControl4.Controls.Add(Me.superTabControlPanel26)
        Me.superTabControl4.Controls.Add(Me.superTabControlPanel15)
        Me.superTabControl4.Location = New System.Drawing.Point(448, 23)
        Me.superTabControl4.Name = "superTabControl4"
        Me.superTabControl4.ReorderTabsEnabled = True
        Me.superTabControl4.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.superTabControl4.SelectedTabIndex = 0
        Me.superTabControl4.Size = New System.Drawing.Size(583, 667)
        Me.superTabControl4.TabFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.superTabControl4.TabIndex = 229
        Me.superTabControl4.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.superTabItem4, Me.superTabItem15, Me.superTabItem26, Me.superTabItem17})
        Me.superTabControl4.TabStyle = DevComponents.DotNetBar.eSuperTabStyle.VisualStudio2008Dock
        Me.superTabControl4.TabVerticalSpacing = 2
        Me.superTabControl4.Text = "superTabControl4"
        '
        'superTabControlPanel4
        '
        Me.superTabControlPanel4.Controls.Add(Me.GroupBox3)
        Me.superTabControlPanel4.Controls.Add(Me.GroupBox2)
        Me.superTabControlPanel4.Controls.Add(Me.GroupBox1)
        Me.superTabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.superTabControlPanel4.Location = New System.Drawing.Point(0, 22)
        Me.superTabControlPanel4.Name = "superTabControlPanel4"
        Me.superTabControlPanel4.Size = New System.Drawing.Size(583, 645)
        Me.superTabControlPanel4.TabIndex = 1
        Me.superTabControlPanel4.TabItem = Me.superTabItem4
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Label81)
        Me.GroupBox3.Controls.Add(Me.Label88)
        Me.GroupBox3.Controls.Add(Me.Label84)
        Me.GroupBox3.Controls.Add(Me.VSHUNTReadBox)
        Me.GroupBox3.Controls.Add(Me.Label146)
        Me.GroupBox3.Controls.Add(Me.VCAPFBWriteBox)
        Me.GroupBox3.Controls.Add(Me.Label147)
        Me.GroupBox3.Controls.Add(Me.Label148)
        Me.GroupBox3.Controls.Add(Me.Label149)
        Me.GroupBox3.Controls.Add(Me.Label118)
        Me.GroupBox3.Controls.Add(Me.CAPESRReadBox)
        Me.GroupBox3.Controls.Add(Me.CAPESRWriteBox)
        Me.GroupBox3.Controls.Add(Me.Label119)
        Me.GroupBox3.Controls.Add(Me.Label120)
        Me.GroupBox3.Controls.Add(Me.VSHUNTWriteBox)
        Me.GroupBox3.Controls.Add(Me.VCAPFBReadBox)
        Me.GroupBox3.Controls.Add(Me.CAPESRBox)
        Me.GroupBox3.Controls.Add(Me.VCAPFBBox)
        Me.GroupBox3.Controls.Add(Me.VCAPBox)
        Me.GroupBox3.Controls.Add(Me.VSHUNTBox)
        Me.GroupBox3.Controls.Add(Me.Label150)
        Me.GroupBox3.Controls.Add(Me.Label127)
        Me.GroupBox3.Controls.Add(Me.Label128)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox3.Location = New System.Drawing.Point(223, 24)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(116, 601)
        Me.GroupBox3.TabIndex = 493
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "CAP Controls"
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(2, 445)
        Me.Label81.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(114, 19)
        Me.Label81.TabIndex = 506
        Me.Label81.Text = "VSHUNT"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label88.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label88.Location = New System.Drawing.Point(35, 547)
        Me.Label88.Name = "Label88"
        Me.Label88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label88.Size = New System.Drawing.Size(50, 17)
        Me.Label88.TabIndex = 510
        Me.Label88.Text = "Read"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label84.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label84.Location = New System.Drawing.Point(40, 496)
        Me.Label84.Name = "Label84"
        Me.Label84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label84.Size = New System.Drawing.Size(47, 18)
        Me.Label84.TabIndex = 511
        Me.Label84.Text = "Write"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label146
        '
        Me.Label146.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(27, 209)
        Me.Label146.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(65, 37)
        Me.Label146.TabIndex = 504
        Me.Label146.Text = "VCAP" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FB"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label147
        '
        Me.Label147.BackColor = System.Drawing.Color.Transparent
        Me.Label147.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label147.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label147.Location = New System.Drawing.Point(36, 278)
        Me.Label147.Name = "Label147"
        Me.Label147.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label147.Size = New System.Drawing.Size(47, 18)
        Me.Label147.TabIndex = 503
        Me.Label147.Text = "Write"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label148
        '
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label148.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label148.Location = New System.Drawing.Point(35, 330)
        Me.Label148.Name = "Label148"
        Me.Label148.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label148.Size = New System.Drawing.Size(50, 17)
        Me.Label148.TabIndex = 502
        Me.Label148.Text = "Read"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label149
        '
        Me.Label149.BackColor = System.Drawing.Color.Transparent
        Me.Label149.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label149.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label149.Location = New System.Drawing.Point(10, 379)
        Me.Label149.Name = "Label149"
        Me.Label149.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label149.Size = New System.Drawing.Size(99, 17)
        Me.Label149.TabIndex = 499
        Me.Label149.Text = "VCAP"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label118
        '
        Me.Label118.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(3, 23)
        Me.Label118.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(114, 39)
        Me.Label118.TabIndex = 490
        Me.Label118.Text = "CAP ESR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Period"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label119
        '
        Me.Label119.BackColor = System.Drawing.Color.Transparent
        Me.Label119.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label119.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label119.Location = New System.Drawing.Point(36, 94)
        Me.Label119.Name = "Label119"
        Me.Label119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label119.Size = New System.Drawing.Size(47, 18)
        Me.Label119.TabIndex = 489
        Me.Label119.Text = "Write"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.Color.Transparent
        Me.Label120.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label120.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label120.Location = New System.Drawing.Point(35, 146)
        Me.Label120.Name = "Label120"
        Me.Label120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label120.Size = New System.Drawing.Size(50, 17)
        Me.Label120.TabIndex = 488
        Me.Label120.Text = "Read"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label150
        '
        Me.Label150.BackColor = System.Drawing.Color.Transparent
        Me.Label150.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label150.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label150.Location = New System.Drawing.Point(91, 252)
        Me.Label150.Name = "Label150"
        Me.Label150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label150.Size = New System.Drawing.Size(19, 18)
        Me.Label150.TabIndex = 505
        Me.Label150.Text = "V"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label127
        '
        Me.Label127.BackColor = System.Drawing.Color.Transparent
        Me.Label127.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label127.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label127.Location = New System.Drawing.Point(91, 402)
        Me.Label127.Name = "Label127"
        Me.Label127.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label127.Size = New System.Drawing.Size(19, 18)
        Me.Label127.TabIndex = 512
        Me.Label127.Text = "V"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label128
        '
        Me.Label128.BackColor = System.Drawing.Color.Transparent
        Me.Label128.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label128.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label128.Location = New System.Drawing.Point(91, 470)
        Me.Label128.Name = "Label128"
        Me.Label128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label128.Size = New System.Drawing.Size(19, 18)
        Me.Label128.TabIndex = 513
        Me.Label128.Text = "V"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Label181)
        Me.GroupBox2.Controls.Add(Me.CheckCAPScale)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.CheckCAPStop)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.CheckGPIEn)
        Me.GroupBox2.Controls.Add(Me.CntlRegWrite)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.CntlRegRead)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox2.Location = New System.Drawing.Point(368, 24)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(126, 399)
        Me.GroupBox2.TabIndex = 492
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Control Reg"
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.Color.Transparent
        Me.Label181.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.Location = New System.Drawing.Point(5, 120)
        Me.Label181.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(116, 19)
        Me.Label181.TabIndex = 194
        Me.Label181.Text = "CAP SCALE"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CheckCAPScale
        '
        Me.CheckCAPScale.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckCAPScale.BackColor = System.Drawing.Color.PaleGreen
        Me.CheckCAPScale.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCAPScale.Location = New System.Drawing.Point(18, 139)
        Me.CheckCAPScale.Name = "CheckCAPScale"
        Me.CheckCAPScale.Size = New System.Drawing.Size(87, 32)
        SuperTooltipInfo2.BodyText = "Sets the capacitor measurement scale. Scale = ÷100 when set to increase the resol" & _
    "ution for smaller capacitors."
        SuperTooltipInfo2.HeaderText = "Control Register Bit 3"
        Me.SuperTooltip1.SetSuperTooltip(Me.CheckCAPScale, SuperTooltipInfo2)
        Me.CheckCAPScale.TabIndex = 193
        Me.CheckCAPScale.Text = "LARGE"
        Me.CheckCAPScale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckCAPScale.UseVisualStyleBackColor = False
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(5, 22)
        Me.Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(116, 41)
        Me.Label36.TabIndex = 192
        Me.Label36.Text = "Stop CAP Measurement"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CheckCAPStop
        '
        Me.CheckCAPStop.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckCAPStop.BackColor = System.Drawing.Color.PaleGreen
        Me.CheckCAPStop.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCAPStop.Location = New System.Drawing.Point(34, 64)
        Me.CheckCAPStop.Name = "CheckCAPStop"
        Me.CheckCAPStop.Size = New System.Drawing.Size(59, 32)
        SuperTooltipInfo3.BodyText = "Stops an active CAP/ESR measurement when set."
        SuperTooltipInfo3.HeaderText = "Control Register Bit 2"
        Me.SuperTooltip1.SetSuperTooltip(Me.CheckCAPStop, SuperTooltipInfo3)
        Me.CheckCAPStop.TabIndex = 191
        Me.CheckCAPStop.Text = "LO"
        Me.CheckCAPStop.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckCAPStop.UseVisualStyleBackColor = False
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(5, 187)
        Me.Label35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(116, 40)
        Me.Label35.TabIndex = 190
        Me.Label35.Text = "GPI BUFFER ENABLE"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CheckGPIEn
        '
        Me.CheckGPIEn.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckGPIEn.BackColor = System.Drawing.Color.LightCoral
        Me.CheckGPIEn.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckGPIEn.Location = New System.Drawing.Point(34, 229)
        Me.CheckGPIEn.Name = "CheckGPIEn"
        Me.CheckGPIEn.Size = New System.Drawing.Size(59, 32)
        SuperTooltipInfo4.BodyText = "The GPI Buffer EN bit enables the input buffer on the GPI bit when set. The GPI p" & _
    "in is measured without the input buffer when this bit is zero."
        SuperTooltipInfo4.HeaderText = "Control Register Bit 2"
        Me.SuperTooltip1.SetSuperTooltip(Me.CheckGPIEn, SuperTooltipInfo4)
        Me.CheckGPIEn.TabIndex = 189
        Me.CheckGPIEn.Text = "OFF"
        Me.CheckGPIEn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckGPIEn.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(41, 278)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(44, 17)
        Me.Label18.TabIndex = 172
        Me.Label18.Text = "Write"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(41, 328)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(44, 17)
        Me.Label38.TabIndex = 170
        Me.Label38.Text = "Read"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.LabelCAPPG)
        Me.GroupBox1.Controls.Add(Me.LabelPFO)
        Me.GroupBox1.Controls.Add(Me.LabelBuckOn)
        Me.GroupBox1.Controls.Add(Me.LabelCI)
        Me.GroupBox1.Controls.Add(Me.LabelBoostOn)
        Me.GroupBox1.Controls.Add(Me.LabelDis)
        Me.GroupBox1.Controls.Add(Me.LabelCV)
        Me.GroupBox1.Controls.Add(Me.LabelBal)
        Me.GroupBox1.Controls.Add(Me.ChrgStatRead)
        Me.GroupBox1.Controls.Add(Me.LabelShnt)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.LabelInputIlim)
        Me.GroupBox1.Controls.Add(Me.LabelUVLO)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox1.Location = New System.Drawing.Point(70, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(124, 435)
        Me.GroupBox1.TabIndex = 207
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Charger Status"
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(25, 21)
        Me.Label37.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(90, 18)
        Me.Label37.TabIndex = 191
        Me.Label37.Text = "STATUS (Bit)"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelCAPPG
        '
        Me.LabelCAPPG.BackColor = System.Drawing.Color.Transparent
        Me.LabelCAPPG.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCAPPG.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCAPPG.Location = New System.Drawing.Point(5, 177)
        Me.LabelCAPPG.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelCAPPG.Name = "LabelCAPPG"
        Me.LabelCAPPG.Size = New System.Drawing.Size(115, 27)
        SuperTooltipInfo5.BodyText = "Bit = 1 when capacitor stack voltage is above the power good threshold"
        SuperTooltipInfo5.HeaderText = "Charge Status Register bit 5"
        Me.SuperTooltip1.SetSuperTooltip(Me.LabelCAPPG, SuperTooltipInfo5)
        Me.LabelCAPPG.TabIndex = 190
        Me.LabelCAPPG.Text = "CAP PGood (0)"
        Me.LabelCAPPG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPFO
        '
        Me.LabelPFO.BackColor = System.Drawing.Color.Transparent
        Me.LabelPFO.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelPFO.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPFO.Location = New System.Drawing.Point(5, 42)
        Me.LabelPFO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelPFO.Name = "LabelPFO"
        Me.LabelPFO.Size = New System.Drawing.Size(115, 27)
        SuperTooltipInfo6.BodyText = "Bit = 1 when PFI is low"
        SuperTooltipInfo6.FooterVisible = False
        SuperTooltipInfo6.HeaderText = "Charge Status Register bit 11"
        Me.SuperTooltip1.SetSuperTooltip(Me.LabelPFO, SuperTooltipInfo6)
        Me.LabelPFO.TabIndex = 178
        Me.LabelPFO.Text = "Power Failed (0)"
        Me.LabelPFO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBuckOn
        '
        Me.LabelBuckOn.BackColor = System.Drawing.Color.Transparent
        Me.LabelBuckOn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelBuckOn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBuckOn.Location = New System.Drawing.Point(5, 312)
        Me.LabelBuckOn.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelBuckOn.Name = "LabelBuckOn"
        Me.LabelBuckOn.Size = New System.Drawing.Size(115, 27)
        SuperTooltipInfo7.BodyText = "Bit = 1 when the controller is in charge mode"
        SuperTooltipInfo7.FooterVisible = False
        SuperTooltipInfo7.HeaderText = "Charge Status Register bit 0"
        Me.SuperTooltip1.SetSuperTooltip(Me.LabelBuckOn, SuperTooltipInfo7)
        Me.LabelBuckOn.TabIndex = 189
        Me.LabelBuckOn.Text = "Buck (0)"
        Me.LabelBuckOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCI
        '
        Me.LabelCI.BackColor = System.Drawing.Color.Transparent
        Me.LabelCI.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCI.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCI.Location = New System.Drawing.Point(5, 69)
        Me.LabelCI.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelCI.Name = "LabelCI"
        Me.LabelCI.Size = New System.Drawing.Size(115, 27)
        SuperTooltipInfo8.BodyText = "Bit = 1 when Charger is in Constant Current Mode"
        SuperTooltipInfo8.FooterVisible = False
        SuperTooltipInfo8.HeaderText = "Charge Status Register bit 9"
        Me.SuperTooltip1.SetSuperTooltip(Me.LabelCI, SuperTooltipInfo8)
        Me.LabelCI.TabIndex = 179
        Me.LabelCI.Text = "CI Mode (0)"
        Me.LabelCI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoostOn
        '
        Me.LabelBoostOn.BackColor = System.Drawing.Color.Transparent
        Me.LabelBoostOn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelBoostOn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBoostOn.Location = New System.Drawing.Point(5, 285)
        Me.LabelBoostOn.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelBoostOn.Name = "LabelBoostOn"
        Me.LabelBoostOn.Size = New System.Drawing.Size(115, 27)
        SuperTooltipInfo9.BodyText = "Bit = when the controller is in backup mode"
        SuperTooltipInfo9.FooterVisible = False
        SuperTooltipInfo9.HeaderText = "Charge Status Register bit 1"
        Me.SuperTooltip1.SetSuperTooltip(Me.LabelBoostOn, SuperTooltipInfo9)
        Me.LabelBoostOn.TabIndex = 188
        Me.LabelBoostOn.Text = "Boost (0)"
        Me.LabelBoostOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDis
        '
        Me.LabelDis.BackColor = System.Drawing.Color.Transparent
        Me.LabelDis.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelDis.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDis.Location = New System.Drawing.Point(5, 96)
        Me.LabelDis.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelDis.Name = "LabelDis"
        Me.LabelDis.Size = New System.Drawing.Size(115, 27)
        SuperTooltipInfo10.BodyText = "Bit = 1 when charger is temporarily disabled for capacitance measurement"
        SuperTooltipInfo10.FooterVisible = False
        SuperTooltipInfo10.HeaderText = "Charge Status Register bit 8"
        Me.SuperTooltip1.SetSuperTooltip(Me.LabelDis, SuperTooltipInfo10)
        Me.LabelDis.TabIndex = 180
        Me.LabelDis.Text = "Disabled (0)"
        Me.LabelDis.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCV
        '
        Me.LabelCV.BackColor = System.Drawing.Color.Transparent
        Me.LabelCV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCV.Location = New System.Drawing.Point(5, 258)
        Me.LabelCV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelCV.Name = "LabelCV"
        Me.LabelCV.Size = New System.Drawing.Size(115, 27)
        SuperTooltipInfo11.BodyText = "Bit = 1 when the charger is in Constant Voltage Mode"
        SuperTooltipInfo11.FooterVisible = False
        SuperTooltipInfo11.HeaderText = "Charge Status Register bit 2"
        Me.SuperTooltip1.SetSuperTooltip(Me.LabelCV, SuperTooltipInfo11)
        Me.LabelCV.TabIndex = 187
        Me.LabelCV.Text = "CV Mode (0)"
        Me.LabelCV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBal
        '
        Me.LabelBal.BackColor = System.Drawing.Color.Transparent
        Me.LabelBal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelBal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBal.Location = New System.Drawing.Point(5, 123)
        Me.LabelBal.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelBal.Name = "LabelBal"
        Me.LabelBal.Size = New System.Drawing.Size(115, 27)
        SuperTooltipInfo12.BodyText = "Bit = 1 when capacitor manager is balancing"
        SuperTooltipInfo12.HeaderText = "Charge Status Register bit 7"
        Me.SuperTooltip1.SetSuperTooltip(Me.LabelBal, SuperTooltipInfo12)
        Me.LabelBal.TabIndex = 181
        Me.LabelBal.Text = "Balancing (0)"
        Me.LabelBal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelShnt
        '
        Me.LabelShnt.BackColor = System.Drawing.Color.Transparent
        Me.LabelShnt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelShnt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelShnt.Location = New System.Drawing.Point(5, 150)
        Me.LabelShnt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelShnt.Name = "LabelShnt"
        Me.LabelShnt.Size = New System.Drawing.Size(115, 27)
        SuperTooltipInfo13.BodyText = "Bit = 1 when capacitor manager is shunting"
        SuperTooltipInfo13.HeaderText = "Charge Status Register bit 6"
        Me.SuperTooltip1.SetSuperTooltip(Me.LabelShnt, SuperTooltipInfo13)
        Me.LabelShnt.TabIndex = 182
        Me.LabelShnt.Text = "Shunting (0)"
        Me.LabelShnt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(43, 377)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(44, 17)
        Me.Label7.TabIndex = 186
        Me.Label7.Text = "Read"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LabelInputIlim
        '
        Me.LabelInputIlim.BackColor = System.Drawing.Color.Transparent
        Me.LabelInputIlim.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelInputIlim.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInputIlim.Location = New System.Drawing.Point(5, 204)
        Me.LabelInputIlim.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelInputIlim.Name = "LabelInputIlim"
        Me.LabelInputIlim.Size = New System.Drawing.Size(115, 27)
        SuperTooltipInfo14.BodyText = "Bit = 1 when the charger is in input current limit"
        SuperTooltipInfo14.FooterVisible = False
        SuperTooltipInfo14.HeaderText = "Charge Status Register bit 4"
        Me.SuperTooltip1.SetSuperTooltip(Me.LabelInputIlim, SuperTooltipInfo14)
        Me.LabelInputIlim.TabIndex = 183
        Me.LabelInputIlim.Text = "Input CL (0)"
        Me.LabelInputIlim.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelUVLO
        '
        Me.LabelUVLO.BackColor = System.Drawing.Color.Transparent
        Me.LabelUVLO.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelUVLO.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUVLO.Location = New System.Drawing.Point(5, 231)
        Me.LabelUVLO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelUVLO.Name = "LabelUVLO"
        Me.LabelUVLO.Size = New System.Drawing.Size(115, 27)
        SuperTooltipInfo15.BodyText = "Bit = 1 when the charger is in UVLO"
        SuperTooltipInfo15.FooterVisible = False
        SuperTooltipInfo15.HeaderText = "Charge Status Register bit 3"
        Me.SuperTooltip1.SetSuperTooltip(Me.LabelUVLO, SuperTooltipInfo15)
        Me.LabelUVLO.TabIndex = 184
        Me.LabelUVLO.Text = "UVLO (0)"
        Me.LabelUVLO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'superTabItem4
        '
        Me.superTabItem4.AttachedControl = Me.superTabControlPanel4
        Me.superTabItem4.AutoCollapseOnClick = False
        Me.superTabItem4.CloseButtonVisible = False
        Me.superTabItem4.GlobalItem = False
        Me.superTabItem4.Name = "superTabItem4"
        Me.superTabItem4.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Silver
        Me.superTabItem4.Text = "Charger/Control"
        '
        'superTabControlPanel17
        '
        Me.superTabControlPanel17.Controls.Add(Me.GroupBox7)
        Me.superTabControlPanel17.Controls.Add(Me.GroupBox6)
        Me.superTabControlPanel17.Controls.Add(Me.GroupBox5)
        Me.superTabControlPanel17.Controls.Add(Me.GroupBox4)
        Me.superTabControlPanel17.Controls.Add(Me.RestoreRdefaults)
        Me.superTabControlPanel17.Controls.Add(Me.cmdApply)
        Me.superTabControlPanel17.Controls.Add(Me.cmdRCancel)
        Me.superTabControlPanel17.Controls.Add(Me.RloVCAPsens)
        Me.superTabControlPanel17.Controls.Add(Me.SenssumVCAP)
        Me.superTabControlPanel17.Controls.Add(Me.LDO1SenSumLabel)
        Me.superTabControlPanel17.Controls.Add(Me.RupVCAPsens)
        Me.superTabControlPanel17.Controls.Add(Me.LDO1RloTolLabel)
        Me.superTabControlPanel17.Controls.Add(Me.LDO1RupTolLabel)
        Me.superTabControlPanel17.Controls.Add(Me.RupVCAPsenslabel)
        Me.superTabControlPanel17.Controls.Add(Me.RloVCAPsenslabel)
        Me.superTabControlPanel17.Controls.Add(Me.SensumVCAPLabel)
        Me.superTabControlPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.superTabControlPanel17.Location = New System.Drawing.Point(0, 0)
        Me.superTabControlPanel17.Name = "superTabControlPanel17"
        Me.superTabControlPanel17.Size = New System.Drawing.Size(583, 667)
        Me.superTabControlPanel17.TabIndex = 2
        Me.superTabControlPanel17.TabItem = Me.superTabItem17
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.Label198)
        Me.GroupBox7.Controls.Add(Me.ITestTotalval)
        Me.GroupBox7.Controls.Add(Me.Label199)
        Me.GroupBox7.Controls.Add(Me.Label194)
        Me.GroupBox7.Controls.Add(Me.IBalval)
        Me.GroupBox7.Controls.Add(Me.Label195)
        Me.GroupBox7.Controls.Add(Me.Label196)
        Me.GroupBox7.Controls.Add(Me.RBalval)
        Me.GroupBox7.Controls.Add(Me.Label197)
        Me.GroupBox7.Controls.Add(Me.Label182)
        Me.GroupBox7.Controls.Add(Me.IEXTval)
        Me.GroupBox7.Controls.Add(Me.Label183)
        Me.GroupBox7.Controls.Add(Me.Label184)
        Me.GroupBox7.Controls.Add(Me.REXTval)
        Me.GroupBox7.Controls.Add(Me.Label185)
        Me.GroupBox7.Controls.Add(Me.Label130)
        Me.GroupBox7.Controls.Add(Me.IBoostval)
        Me.GroupBox7.Controls.Add(Me.Label180)
        Me.GroupBox7.Controls.Add(Me.Label135)
        Me.GroupBox7.Controls.Add(Me.IINval)
        Me.GroupBox7.Controls.Add(Me.Label136)
        Me.GroupBox7.Controls.Add(Me.Label141)
        Me.GroupBox7.Controls.Add(Me.RSNSIval)
        Me.GroupBox7.Controls.Add(Me.Label142)
        Me.GroupBox7.Controls.Add(Me.Label137)
        Me.GroupBox7.Controls.Add(Me.ICHRGval)
        Me.GroupBox7.Controls.Add(Me.Label138)
        Me.GroupBox7.Controls.Add(Me.Label143)
        Me.GroupBox7.Controls.Add(Me.RSNSCval)
        Me.GroupBox7.Controls.Add(Me.Label144)
        Me.GroupBox7.Controls.Add(Me.Label131)
        Me.GroupBox7.Controls.Add(Me.FOSCVal)
        Me.GroupBox7.Controls.Add(Me.Label132)
        Me.GroupBox7.Controls.Add(Me.Label133)
        Me.GroupBox7.Controls.Add(Me.RTVal)
        Me.GroupBox7.Controls.Add(Me.Label134)
        Me.GroupBox7.Controls.Add(Me.Label139)
        Me.GroupBox7.Controls.Add(Me.ITSTval)
        Me.GroupBox7.Controls.Add(Me.Label140)
        Me.GroupBox7.Controls.Add(Me.Label145)
        Me.GroupBox7.Controls.Add(Me.RITSTval)
        Me.GroupBox7.Controls.Add(Me.RloLDO1vallabel)
        Me.GroupBox7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox7.Location = New System.Drawing.Point(18, 291)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(284, 296)
        Me.GroupBox7.TabIndex = 494
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Current and OSC Resistor Settings"
        '
        'Label198
        '
        Me.Label198.BackColor = System.Drawing.Color.Transparent
        Me.Label198.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label198.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label198.Location = New System.Drawing.Point(15, 239)
        Me.Label198.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label198.Name = "Label198"
        Me.Label198.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label198.Size = New System.Drawing.Size(157, 20)
        Me.Label198.TabIndex = 192
        Me.Label198.Text = "I Test Total"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ITestTotalval
        '
        Me.ITestTotalval.AcceptsReturn = True
        Me.ITestTotalval.BackColor = System.Drawing.Color.LightGray
        Me.ITestTotalval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ITestTotalval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ITestTotalval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ITestTotalval.Location = New System.Drawing.Point(61, 261)
        Me.ITestTotalval.Margin = New System.Windows.Forms.Padding(2)
        Me.ITestTotalval.MaxLength = 0
        Me.ITestTotalval.Name = "ITestTotalval"
        Me.ITestTotalval.ReadOnly = True
        Me.ITestTotalval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ITestTotalval.Size = New System.Drawing.Size(50, 22)
        SuperTooltipInfo16.BodyText = "Displays the calculated capacitor measurement test current in mA based on the ent" & _
    "ered RITST value. This entry is updated when the Apply or Restore Defaults button" & _
    "s are clicked."
        SuperTooltipInfo16.HeaderText = "Capacitor Measurement Test Current"
        Me.SuperTooltip1.SetSuperTooltip(Me.ITestTotalval, SuperTooltipInfo16)
        Me.ITestTotalval.TabIndex = 191
        Me.ITestTotalval.Text = "0"
        Me.ITestTotalval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label199
        '
        Me.Label199.BackColor = System.Drawing.Color.Transparent
        Me.Label199.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label199.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label199.Location = New System.Drawing.Point(109, 264)
        Me.Label199.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label199.Name = "Label199"
        Me.Label199.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label199.Size = New System.Drawing.Size(35, 17)
        Me.Label199.TabIndex = 190
        Me.Label199.Text = "mA"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label194
        '
        Me.Label194.BackColor = System.Drawing.Color.Transparent
        Me.Label194.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label194.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label194.Location = New System.Drawing.Point(5, 191)
        Me.Label194.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label194.Name = "Label194"
        Me.Label194.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label194.Size = New System.Drawing.Size(82, 20)
        Me.Label194.TabIndex = 189
        Me.Label194.Text = "I Balance"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'IBalval
        '
        Me.IBalval.AcceptsReturn = True
        Me.IBalval.BackColor = System.Drawing.Color.LightGray
        Me.IBalval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.IBalval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IBalval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.IBalval.Location = New System.Drawing.Point(13, 213)
        Me.IBalval.Margin = New System.Windows.Forms.Padding(2)
        Me.IBalval.MaxLength = 0
        Me.IBalval.Name = "IBalval"
        Me.IBalval.ReadOnly = True
        Me.IBalval.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub
#End Region
#End Region
End Class
