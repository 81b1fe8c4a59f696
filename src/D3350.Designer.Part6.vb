Partial Class D3350
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim SuperTooltipInfo63 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo64 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo65 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo66 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo67 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo68 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo69 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo70 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo71 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo72 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo73 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo74 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo75 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo76 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Me.Label169.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label169.Location = New System.Drawing.Point(199, 143)
        Me.Label169.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label169.Name = "Label169"
        Me.Label169.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label169.Size = New System.Drawing.Size(19, 18)
        Me.Label169.TabIndex = 145
        Me.Label169.Text = "%"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label170
        '
        Me.Label170.BackColor = System.Drawing.Color.Transparent
        Me.Label170.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label170.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label170.Location = New System.Drawing.Point(199, 67)
        Me.Label170.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label170.Name = "Label170"
        Me.Label170.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label170.Size = New System.Drawing.Size(19, 18)
        Me.Label170.TabIndex = 146
        Me.Label170.Text = "%"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label171
        '
        Me.Label171.BackColor = System.Drawing.Color.Transparent
        Me.Label171.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label171.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label171.Location = New System.Drawing.Point(112, 108)
        Me.Label171.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label171.Name = "Label171"
        Me.Label171.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label171.Size = New System.Drawing.Size(137, 30)
        Me.Label171.TabIndex = 147
        Me.Label171.Text = "Error budget RTop tolerance sensitivity"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label172
        '
        Me.Label172.BackColor = System.Drawing.Color.Transparent
        Me.Label172.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label172.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label172.Location = New System.Drawing.Point(114, 188)
        Me.Label172.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label172.Name = "Label172"
        Me.Label172.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label172.Size = New System.Drawing.Size(137, 30)
        Me.Label172.TabIndex = 148
        Me.Label172.Text = "Error budget RBot tolerance sensitivity"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label173
        '
        Me.Label173.BackColor = System.Drawing.Color.Transparent
        Me.Label173.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label173.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label173.Location = New System.Drawing.Point(114, 30)
        Me.Label173.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label173.Name = "Label173"
        Me.Label173.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label173.Size = New System.Drawing.Size(137, 30)
        Me.Label173.TabIndex = 149
        Me.Label173.Text = "Total error budget sensitivity the sum"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label174
        '
        Me.Label174.BackColor = System.Drawing.Color.Transparent
        Me.Label174.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label174.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label174.Location = New System.Drawing.Point(23, 174)
        Me.Label174.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label174.Name = "Label174"
        Me.Label174.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label174.Size = New System.Drawing.Size(55, 20)
        Me.Label174.TabIndex = 143
        Me.Label174.Text = "RBot"
        '
        'Label175
        '
        Me.Label175.BackColor = System.Drawing.Color.Transparent
        Me.Label175.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label175.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label175.Location = New System.Drawing.Point(23, 95)
        Me.Label175.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label175.Name = "Label175"
        Me.Label175.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label175.Size = New System.Drawing.Size(55, 20)
        Me.Label175.TabIndex = 142
        Me.Label175.Text = "RTop"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label176
        '
        Me.Label176.BackColor = System.Drawing.Color.Transparent
        Me.Label176.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label176.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label176.Location = New System.Drawing.Point(73, 222)
        Me.Label176.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label176.Name = "Label176"
        Me.Label176.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label176.Size = New System.Drawing.Size(17, 17)
        Me.Label176.TabIndex = 137
        Me.Label176.Text = "%"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label177
        '
        Me.Label177.BackColor = System.Drawing.Color.Transparent
        Me.Label177.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label177.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label177.Location = New System.Drawing.Point(73, 120)
        Me.Label177.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label177.Name = "Label177"
        Me.Label177.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label177.Size = New System.Drawing.Size(34, 18)
        Me.Label177.TabIndex = 134
        Me.Label177.Text = "KΩ"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label178
        '
        Me.Label178.BackColor = System.Drawing.Color.Transparent
        Me.Label178.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label178.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label178.Location = New System.Drawing.Point(73, 198)
        Me.Label178.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label178.Name = "Label178"
        Me.Label178.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label178.Size = New System.Drawing.Size(33, 17)
        Me.Label178.TabIndex = 136
        Me.Label178.Text = "KΩ"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label179
        '
        Me.Label179.BackColor = System.Drawing.Color.Transparent
        Me.Label179.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label179.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label179.Location = New System.Drawing.Point(74, 143)
        Me.Label179.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label179.Name = "Label179"
        Me.Label179.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label179.Size = New System.Drawing.Size(18, 18)
        Me.Label179.TabIndex = 135
        Me.Label179.Text = "%"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.RloVPFIsens)
        Me.GroupBox5.Controls.Add(Me.SenssumVPFI)
        Me.GroupBox5.Controls.Add(Me.RupVPFIsens)
        Me.GroupBox5.Controls.Add(Me.RupVPFIval)
        Me.GroupBox5.Controls.Add(Me.RloVPFItol)
        Me.GroupBox5.Controls.Add(Me.RloVPFIval)
        Me.GroupBox5.Controls.Add(Me.RupVPFItol)
        Me.GroupBox5.Controls.Add(Me.Label152)
        Me.GroupBox5.Controls.Add(Me.VPFIFallingBox)
        Me.GroupBox5.Controls.Add(Me.Label153)
        Me.GroupBox5.Controls.Add(Me.Label154)
        Me.GroupBox5.Controls.Add(Me.Label155)
        Me.GroupBox5.Controls.Add(Me.Label156)
        Me.GroupBox5.Controls.Add(Me.Label157)
        Me.GroupBox5.Controls.Add(Me.Label158)
        Me.GroupBox5.Controls.Add(Me.Label159)
        Me.GroupBox5.Controls.Add(Me.Label160)
        Me.GroupBox5.Controls.Add(Me.Label161)
        Me.GroupBox5.Controls.Add(Me.Label162)
        Me.GroupBox5.Controls.Add(Me.Label163)
        Me.GroupBox5.Controls.Add(Me.Label164)
        Me.GroupBox5.Controls.Add(Me.Label165)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox5.Location = New System.Drawing.Point(16, 23)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(286, 254)
        Me.GroupBox5.TabIndex = 492
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "VPFI Resistor Settings"
        '
        'RloVPFIsens
        '
        Me.RloVPFIsens.AcceptsReturn = True
        Me.RloVPFIsens.BackColor = System.Drawing.Color.LightGray
        Me.RloVPFIsens.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RloVPFIsens.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RloVPFIsens.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RloVPFIsens.Location = New System.Drawing.Point(180, 222)
        Me.RloVPFIsens.Margin = New System.Windows.Forms.Padding(2)
        Me.RloVPFIsens.MaxLength = 0
        Me.RloVPFIsens.Name = "RloVPFIsens"
        Me.RloVPFIsens.ReadOnly = True
        Me.RloVPFIsens.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RloVPFIsens.Size = New System.Drawing.Size(34, 22)
        SuperTooltipInfo63.BodyText = "Displays the maximum error due to the tolerence of the PFI bottom resistor."
        Me.SuperTooltip1.SetSuperTooltip(Me.RloVPFIsens, SuperTooltipInfo63)
        Me.RloVPFIsens.TabIndex = 515
        Me.RloVPFIsens.Text = "0"
        Me.RloVPFIsens.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SenssumVPFI
        '
        Me.SenssumVPFI.AcceptsReturn = True
        Me.SenssumVPFI.BackColor = System.Drawing.Color.LightGray
        Me.SenssumVPFI.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SenssumVPFI.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenssumVPFI.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SenssumVPFI.Location = New System.Drawing.Point(180, 68)
        Me.SenssumVPFI.Margin = New System.Windows.Forms.Padding(2)
        Me.SenssumVPFI.MaxLength = 0
        Me.SenssumVPFI.Name = "SenssumVPFI"
        Me.SenssumVPFI.ReadOnly = True
        Me.SenssumVPFI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenssumVPFI.Size = New System.Drawing.Size(34, 22)
        SuperTooltipInfo64.BodyText = "Displays the maximum total error from PFI resistor network tolerance."
        Me.SuperTooltip1.SetSuperTooltip(Me.SenssumVPFI, SuperTooltipInfo64)
        Me.SenssumVPFI.TabIndex = 514
        Me.SenssumVPFI.Text = "0"
        Me.SenssumVPFI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RupVPFIsens
        '
        Me.RupVPFIsens.AcceptsReturn = True
        Me.RupVPFIsens.BackColor = System.Drawing.Color.LightGray
        Me.RupVPFIsens.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RupVPFIsens.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RupVPFIsens.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RupVPFIsens.Location = New System.Drawing.Point(180, 143)
        Me.RupVPFIsens.Margin = New System.Windows.Forms.Padding(2)
        Me.RupVPFIsens.MaxLength = 0
        Me.RupVPFIsens.Name = "RupVPFIsens"
        Me.RupVPFIsens.ReadOnly = True
        Me.RupVPFIsens.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RupVPFIsens.Size = New System.Drawing.Size(34, 22)
        SuperTooltipInfo65.BodyText = "Displays the maximum error due to the tolerence of the PFI top resistor."
        Me.SuperTooltip1.SetSuperTooltip(Me.RupVPFIsens, SuperTooltipInfo65)
        Me.RupVPFIsens.TabIndex = 513
        Me.RupVPFIsens.Text = "0"
        Me.RupVPFIsens.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RupVPFIval
        '
        Me.RupVPFIval.AcceptsReturn = True
        Me.RupVPFIval.BackColor = System.Drawing.Color.White
        Me.RupVPFIval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RupVPFIval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RupVPFIval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RupVPFIval.Location = New System.Drawing.Point(34, 118)
        Me.RupVPFIval.Margin = New System.Windows.Forms.Padding(2)
        Me.RupVPFIval.MaxLength = 0
        Me.RupVPFIval.Name = "RupVPFIval"
        Me.RupVPFIval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RupVPFIval.Size = New System.Drawing.Size(50, 22)
        SuperTooltipInfo66.BodyText = "Enter the top resistor value of the PFI resistor network in KΩ. This entry is up" & _
    "dated when the Apply or Restore Defaults buttons are clicked. "
        SuperTooltipInfo66.HeaderText = "PFI Resistor Network Top Resistor Value"
        Me.SuperTooltip1.SetSuperTooltip(Me.RupVPFIval, SuperTooltipInfo66)
        Me.RupVPFIval.TabIndex = 509
        Me.RupVPFIval.Text = "806"
        Me.RupVPFIval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RloVPFItol
        '
        Me.RloVPFItol.AcceptsReturn = True
        Me.RloVPFItol.BackColor = System.Drawing.Color.White
        Me.RloVPFItol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RloVPFItol.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RloVPFItol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RloVPFItol.Location = New System.Drawing.Point(57, 221)
        Me.RloVPFItol.Margin = New System.Windows.Forms.Padding(2)
        Me.RloVPFItol.MaxLength = 0
        Me.RloVPFItol.Name = "RloVPFItol"
        Me.RloVPFItol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RloVPFItol.Size = New System.Drawing.Size(26, 22)
        SuperTooltipInfo67.BodyText = "Enter the tolerence of the bottom resistor of the PFI resistor network in percen" & _
    "t. This entry is updated when the Apply or Restore Defaults buttons are clicked" & _
    ". "
        SuperTooltipInfo67.HeaderText = "Tolerence of PFI Bottom Resistor"
        Me.SuperTooltip1.SetSuperTooltip(Me.RloVPFItol, SuperTooltipInfo67)
        Me.RloVPFItol.TabIndex = 512
        Me.RloVPFItol.Text = "1"
        Me.RloVPFItol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RloVPFIval
        '
        Me.RloVPFIval.AcceptsReturn = True
        Me.RloVPFIval.BackColor = System.Drawing.Color.White
        Me.RloVPFIval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RloVPFIval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RloVPFIval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RloVPFIval.Location = New System.Drawing.Point(33, 195)
        Me.RloVPFIval.Margin = New System.Windows.Forms.Padding(2)
        Me.RloVPFIval.MaxLength = 0
        Me.RloVPFIval.Name = "RloVPFIval"
        Me.RloVPFIval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RloVPFIval.Size = New System.Drawing.Size(50, 22)
        SuperTooltipInfo68.BodyText = "Enter the bottom resistor value of the PFI resistor network in KΩ. This entry is" & _
    " updated when the Apply or Restore Defaults buttons are clicked. "
        SuperTooltipInfo68.HeaderText = "PFI Resistor Network Bottom Resistor Value"
        Me.SuperTooltip1.SetSuperTooltip(Me.RloVPFIval, SuperTooltipInfo68)
        Me.RloVPFIval.TabIndex = 511
        Me.RloVPFIval.Text = "100"
        Me.RloVPFIval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RupVPFItol
        '
        Me.RupVPFItol.AcceptsReturn = True
        Me.RupVPFItol.BackColor = System.Drawing.Color.White
        Me.RupVPFItol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RupVPFItol.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RupVPFItol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RupVPFItol.Location = New System.Drawing.Point(57, 143)
        Me.RupVPFItol.Margin = New System.Windows.Forms.Padding(2)
        Me.RupVPFItol.MaxLength = 0
        Me.RupVPFItol.Name = "RupVPFItol"
        Me.RupVPFItol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RupVPFItol.Size = New System.Drawing.Size(26, 22)
        SuperTooltipInfo69.BodyText = "Enter the tolerence of the top resistor of the PFI resistor network in percent." & _
    " This entry is updated when the Apply or Restore Defaults buttons are clicked. "
        SuperTooltipInfo69.HeaderText = "Tolerence of PFI Top Resistor"
        Me.SuperTooltip1.SetSuperTooltip(Me.RupVPFItol, SuperTooltipInfo69)
        Me.RupVPFItol.TabIndex = 510
        Me.RupVPFItol.Text = "1"
        Me.RupVPFItol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label152
        '
        Me.Label152.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(12, 28)
        Me.Label152.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(93, 33)
        Me.Label152.TabIndex = 508
        Me.Label152.Text = "VPFI Falling" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Setpoint"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'VPFIFallingBox
        '
        Me.VPFIFallingBox.AcceptsReturn = True
        Me.VPFIFallingBox.BackColor = System.Drawing.Color.LightGray
        Me.VPFIFallingBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VPFIFallingBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VPFIFallingBox.ForeColor = System.Drawing.Color.Black
        Me.VPFIFallingBox.Location = New System.Drawing.Point(34, 67)
        Me.VPFIFallingBox.MaxLength = 0
        Me.VPFIFallingBox.Name = "VPFIFallingBox"
        Me.VPFIFallingBox.ReadOnly = True
        Me.VPFIFallingBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VPFIFallingBox.Size = New System.Drawing.Size(50, 22)
        SuperTooltipInfo70.HeaderText = "Input Power Fail Falling Voltage Threshold"
        Me.SuperTooltip1.SetSuperTooltip(Me.VPFIFallingBox, SuperTooltipInfo70)
        Me.VPFIFallingBox.TabIndex = 506
        Me.VPFIFallingBox.TabStop = False
        Me.VPFIFallingBox.Text = "0"
        Me.VPFIFallingBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label153
        '
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label153.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label153.Location = New System.Drawing.Point(88, 68)
        Me.Label153.Name = "Label153"
        Me.Label153.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label153.Size = New System.Drawing.Size(19, 18)
        Me.Label153.TabIndex = 507
        Me.Label153.Text = "V"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label154
        '
        Me.Label154.BackColor = System.Drawing.Color.Transparent
        Me.Label154.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label154.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label154.Location = New System.Drawing.Point(218, 222)
        Me.Label154.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label154.Name = "Label154"
        Me.Label154.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label154.Size = New System.Drawing.Size(19, 18)
        Me.Label154.TabIndex = 144
        Me.Label154.Text = "%"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label155
        '
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label155.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label155.Location = New System.Drawing.Point(218, 145)
        Me.Label155.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label155.Name = "Label155"
        Me.Label155.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label155.Size = New System.Drawing.Size(19, 18)
        Me.Label155.TabIndex = 145
        Me.Label155.Text = "%"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label156
        '
        Me.Label156.BackColor = System.Drawing.Color.Transparent
        Me.Label156.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label156.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label156.Location = New System.Drawing.Point(218, 69)
        Me.Label156.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label156.Name = "Label156"
        Me.Label156.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label156.Size = New System.Drawing.Size(19, 18)
        Me.Label156.TabIndex = 146
        Me.Label156.Text = "%"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label157
        '
        Me.Label157.BackColor = System.Drawing.Color.Transparent
        Me.Label157.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label157.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label157.Location = New System.Drawing.Point(131, 111)
        Me.Label157.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label157.Name = "Label157"
        Me.Label157.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label157.Size = New System.Drawing.Size(137, 30)
        Me.Label157.TabIndex = 147
        Me.Label157.Text = "Error budget RTop tolerance sensitivity"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label158
        '
        Me.Label158.BackColor = System.Drawing.Color.Transparent
        Me.Label158.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label158.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label158.Location = New System.Drawing.Point(131, 188)
        Me.Label158.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label158.Name = "Label158"
        Me.Label158.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label158.Size = New System.Drawing.Size(137, 30)
        Me.Label158.TabIndex = 148
        Me.Label158.Text = "Error budget RBot tolerance sensitivity"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label159
        '
        Me.Label159.BackColor = System.Drawing.Color.Transparent
        Me.Label159.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label159.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label159.Location = New System.Drawing.Point(131, 32)
        Me.Label159.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label159.Name = "Label159"
        Me.Label159.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label159.Size = New System.Drawing.Size(137, 30)
        Me.Label159.TabIndex = 149
        Me.Label159.Text = "Total error budget sensitivity the sum"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label160
        '
        Me.Label160.BackColor = System.Drawing.Color.Transparent
        Me.Label160.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label160.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label160.Location = New System.Drawing.Point(30, 175)
        Me.Label160.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label160.Name = "Label160"
        Me.Label160.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label160.Size = New System.Drawing.Size(55, 20)
        Me.Label160.TabIndex = 143
        Me.Label160.Text = "RBot"
        '
        'Label161
        '
        Me.Label161.BackColor = System.Drawing.Color.Transparent
        Me.Label161.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label161.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label161.Location = New System.Drawing.Point(30, 96)
        Me.Label161.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label161.Name = "Label161"
        Me.Label161.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label161.Size = New System.Drawing.Size(55, 20)
        Me.Label161.TabIndex = 142
        Me.Label161.Text = "RTop"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label162
        '
        Me.Label162.BackColor = System.Drawing.Color.Transparent
        Me.Label162.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label162.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label162.Location = New System.Drawing.Point(88, 222)
        Me.Label162.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label162.Name = "Label162"
        Me.Label162.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label162.Size = New System.Drawing.Size(17, 17)
        Me.Label162.TabIndex = 137
        Me.Label162.Text = "%"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label163
        '
        Me.Label163.BackColor = System.Drawing.Color.Transparent
        Me.Label163.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label163.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label163.Location = New System.Drawing.Point(88, 120)
        Me.Label163.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label163.Name = "Label163"
        Me.Label163.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label163.Size = New System.Drawing.Size(34, 18)
        Me.Label163.TabIndex = 134
        Me.Label163.Text = "KΩ"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label164
        '
        Me.Label164.BackColor = System.Drawing.Color.Transparent
        Me.Label164.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label164.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label164.Location = New System.Drawing.Point(88, 198)
        Me.Label164.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label164.Name = "Label164"
        Me.Label164.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label164.Size = New System.Drawing.Size(33, 17)
        Me.Label164.TabIndex = 136
        Me.Label164.Text = "KΩ"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label165
        '
        Me.Label165.BackColor = System.Drawing.Color.Transparent
        Me.Label165.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label165.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label165.Location = New System.Drawing.Point(89, 143)
        Me.Label165.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label165.Name = "Label165"
        Me.Label165.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label165.Size = New System.Drawing.Size(18, 18)
        Me.Label165.TabIndex = 135
        Me.Label165.Text = "%"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.Label186)
        Me.GroupBox4.Controls.Add(Me.CAP1VDBox)
        Me.GroupBox4.Controls.Add(Me.Label187)
        Me.GroupBox4.Controls.Add(Me.Label188)
        Me.GroupBox4.Controls.Add(Me.Label189)
        Me.GroupBox4.Controls.Add(Me.RupCAP1tol)
        Me.GroupBox4.Controls.Add(Me.RloCAP1tol)
        Me.GroupBox4.Controls.Add(Me.RloCAP1val)
        Me.GroupBox4.Controls.Add(Me.RupCAP1val)
        Me.GroupBox4.Controls.Add(Me.Label190)
        Me.GroupBox4.Controls.Add(Me.Label191)
        Me.GroupBox4.Controls.Add(Me.Label192)
        Me.GroupBox4.Controls.Add(Me.Label193)
        Me.GroupBox4.Controls.Add(Me.Label151)
        Me.GroupBox4.Controls.Add(Me.VCAPMaxBox)
        Me.GroupBox4.Controls.Add(Me.Label60)
        Me.GroupBox4.Controls.Add(Me.Label125)
        Me.GroupBox4.Controls.Add(Me.Label126)
        Me.GroupBox4.Controls.Add(Me.RupVCAPtol)
        Me.GroupBox4.Controls.Add(Me.RloVCAPtol)
        Me.GroupBox4.Controls.Add(Me.RloVCAPval)
        Me.GroupBox4.Controls.Add(Me.RupVCAPval)
        Me.GroupBox4.Controls.Add(Me.RloVCAPtollabel)
        Me.GroupBox4.Controls.Add(Me.RupVCAPvallabel)
        Me.GroupBox4.Controls.Add(Me.RloVCAPvallabel)
        Me.GroupBox4.Controls.Add(Me.RupVCAPtollabel)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox4.Location = New System.Drawing.Point(316, 291)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(262, 254)
        Me.GroupBox4.TabIndex = 491
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "VCAP Resistor Settings"
        '
        'Label186
        '
        Me.Label186.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(137, 27)
        Me.Label186.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(112, 33)
        Me.Label186.TabIndex = 521
        Me.Label186.Text = "CAP1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Voltage Divider"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CAP1VDBox
        '
        Me.CAP1VDBox.AcceptsReturn = True
        Me.CAP1VDBox.BackColor = System.Drawing.Color.LightGray
        Me.CAP1VDBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CAP1VDBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAP1VDBox.ForeColor = System.Drawing.Color.Black
        Me.CAP1VDBox.Location = New System.Drawing.Point(167, 66)
        Me.CAP1VDBox.MaxLength = 0
        Me.CAP1VDBox.Name = "CAP1VDBox"
        Me.CAP1VDBox.ReadOnly = True
        Me.CAP1VDBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CAP1VDBox.Size = New System.Drawing.Size(50, 22)
        SuperTooltipInfo71.HeaderText = "VCAP Maximum Voltage Setting"
        Me.SuperTooltip1.SetSuperTooltip(Me.CAP1VDBox, SuperTooltipInfo71)
        Me.CAP1VDBox.TabIndex = 519
        Me.CAP1VDBox.TabStop = False
        Me.CAP1VDBox.Text = "CAP1"
        Me.CAP1VDBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.Transparent
        Me.Label187.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label187.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label187.Location = New System.Drawing.Point(222, 67)
        Me.Label187.Name = "Label187"
        Me.Label187.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label187.Size = New System.Drawing.Size(19, 18)
        Me.Label187.TabIndex = 520
        Me.Label187.Text = "V"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label188
        '
        Me.Label188.BackColor = System.Drawing.Color.Transparent
        Me.Label188.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label188.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label188.Location = New System.Drawing.Point(163, 174)
        Me.Label188.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label188.Name = "Label188"
        Me.Label188.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label188.Size = New System.Drawing.Size(55, 20)
        Me.Label188.TabIndex = 518
        Me.Label188.Text = "RBot"
        '
        'Label189
        '
        Me.Label189.BackColor = System.Drawing.Color.Transparent
        Me.Label189.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label189.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label189.Location = New System.Drawing.Point(163, 95)
        Me.Label189.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label189.Name = "Label189"
        Me.Label189.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label189.Size = New System.Drawing.Size(55, 20)
        Me.Label189.TabIndex = 517
        Me.Label189.Text = "RTop"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'RupCAP1tol
        '
        Me.RupCAP1tol.AcceptsReturn = True
        Me.RupCAP1tol.BackColor = System.Drawing.Color.White
        Me.RupCAP1tol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RupCAP1tol.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RupCAP1tol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RupCAP1tol.Location = New System.Drawing.Point(190, 142)
        Me.RupCAP1tol.Margin = New System.Windows.Forms.Padding(2)
        Me.RupCAP1tol.MaxLength = 0
        Me.RupCAP1tol.Name = "RupCAP1tol"
        Me.RupCAP1tol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RupCAP1tol.Size = New System.Drawing.Size(26, 22)
        SuperTooltipInfo72.BodyText = "Enter the tolerence of the top resistor of the VCAP resistor network in percent." & _
    " This entry is updated when the Apply or Restore Defaults buttons are clicked. "
        SuperTooltipInfo72.HeaderText = "Tolerence of the CAPFB top Resistor"
        Me.SuperTooltip1.SetSuperTooltip(Me.RupCAP1tol, SuperTooltipInfo72)
        Me.RupCAP1tol.TabIndex = 514
        Me.RupCAP1tol.Text = "1"
        Me.RupCAP1tol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RupCAP1tol.Visible = False
        '
        'RloCAP1tol
        '
        Me.RloCAP1tol.AcceptsReturn = True
        Me.RloCAP1tol.BackColor = System.Drawing.Color.White
        Me.RloCAP1tol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RloCAP1tol.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RloCAP1tol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RloCAP1tol.Location = New System.Drawing.Point(190, 220)
        Me.RloCAP1tol.Margin = New System.Windows.Forms.Padding(2)
        Me.RloCAP1tol.MaxLength = 0
        Me.RloCAP1tol.Name = "RloCAP1tol"
        Me.RloCAP1tol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RloCAP1tol.Size = New System.Drawing.Size(26, 22)
        SuperTooltipInfo73.BodyText = "Enter the tolerence of the bottom resistor of the VCAP resistor network in percen" & _
    "t. This entry is updated when the Apply or Restore Defaults buttons are clicked" & _
    ". "
        SuperTooltipInfo73.HeaderText = "Tolerence of the Bottom VCAP Resistor"
        Me.SuperTooltip1.SetSuperTooltip(Me.RloCAP1tol, SuperTooltipInfo73)
        Me.RloCAP1tol.TabIndex = 516
        Me.RloCAP1tol.Text = "1"
        Me.RloCAP1tol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RloCAP1tol.Visible = False
        '
        'RloCAP1val
        '
        Me.RloCAP1val.AcceptsReturn = True
        Me.RloCAP1val.BackColor = System.Drawing.Color.White
        Me.RloCAP1val.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RloCAP1val.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RloCAP1val.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RloCAP1val.Location = New System.Drawing.Point(166, 194)
        Me.RloCAP1val.Margin = New System.Windows.Forms.Padding(2)
        Me.RloCAP1val.MaxLength = 0
        Me.RloCAP1val.Name = "RloCAP1val"
        Me.RloCAP1val.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RloCAP1val.Size = New System.Drawing.Size(50, 22)
        SuperTooltipInfo74.BodyText = "Enter the bottom resistor value of the VCAP feedback resistor network in KΩ. This" & _
    " entry is updated when the Apply or Restore Defaults buttons are clicked. "
        SuperTooltipInfo74.HeaderText = "VCAP Feedback Bottom Resistor Setting"
        Me.SuperTooltip1.SetSuperTooltip(Me.RloCAP1val, SuperTooltipInfo74)
        Me.RloCAP1val.TabIndex = 515
        Me.RloCAP1val.Text = "OPEN"
        Me.RloCAP1val.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RupCAP1val
        '
        Me.RupCAP1val.AcceptsReturn = True
        Me.RupCAP1val.BackColor = System.Drawing.Color.White
        Me.RupCAP1val.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RupCAP1val.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RupCAP1val.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RupCAP1val.Location = New System.Drawing.Point(167, 117)
        Me.RupCAP1val.Margin = New System.Windows.Forms.Padding(2)
        Me.RupCAP1val.MaxLength = 0
        Me.RupCAP1val.Name = "RupCAP1val"
        Me.RupCAP1val.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RupCAP1val.Size = New System.Drawing.Size(50, 22)
        SuperTooltipInfo75.BodyText = "Enter the top resistor value of the VCAP feedback resistor network in KΩ. This en" & _
    "try is updated when the Apply or Restore Defaults buttons are clicked. "
        SuperTooltipInfo75.HeaderText = "VCAP Feedback Top Resistor Setting"
        Me.SuperTooltip1.SetSuperTooltip(Me.RupCAP1val, SuperTooltipInfo75)
        Me.RupCAP1val.TabIndex = 513
        Me.RupCAP1val.Text = "OPEN"
        Me.RupCAP1val.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label190
        '
        Me.Label190.BackColor = System.Drawing.Color.Transparent
        Me.Label190.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label190.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label190.Location = New System.Drawing.Point(221, 221)
        Me.Label190.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label190.Name = "Label190"
        Me.Label190.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label190.Size = New System.Drawing.Size(17, 17)
        Me.Label190.TabIndex = 512
        Me.Label190.Text = "%"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label190.Visible = False
        '
        'Label191
        '
        Me.Label191.BackColor = System.Drawing.Color.Transparent
        Me.Label191.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label191.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label191.Location = New System.Drawing.Point(221, 119)
        Me.Label191.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label191.Name = "Label191"
        Me.Label191.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label191.Size = New System.Drawing.Size(34, 18)
        Me.Label191.TabIndex = 509
        Me.Label191.Text = "KΩ"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label192
        '
        Me.Label192.BackColor = System.Drawing.Color.Transparent
        Me.Label192.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label192.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label192.Location = New System.Drawing.Point(221, 197)
        Me.Label192.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label192.Name = "Label192"
        Me.Label192.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label192.Size = New System.Drawing.Size(33, 17)
        Me.Label192.TabIndex = 511
        Me.Label192.Text = "KΩ"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label193
        '
        Me.Label193.BackColor = System.Drawing.Color.Transparent
        Me.Label193.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label193.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label193.Location = New System.Drawing.Point(222, 142)
        Me.Label193.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label193.Name = "Label193"
        Me.Label193.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label193.Size = New System.Drawing.Size(18, 18)
        Me.Label193.TabIndex = 510
        Me.Label193.Text = "%"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label193.Visible = False
        '
        'Label151
        '
        Me.Label151.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(12, 27)
        Me.Label151.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(95, 33)
        Me.Label151.TabIndex = 508
        Me.Label151.Text = "VCAP" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Max Setpoint"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'VCAPMaxBox
        '
        Me.VCAPMaxBox.AcceptsReturn = True
        Me.VCAPMaxBox.BackColor = System.Drawing.Color.LightGray
        Me.VCAPMaxBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VCAPMaxBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VCAPMaxBox.ForeColor = System.Drawing.Color.Black
        Me.VCAPMaxBox.Location = New System.Drawing.Point(34, 66)
        Me.VCAPMaxBox.MaxLength = 0
        Me.VCAPMaxBox.Name = "VCAPMaxBox"
        Me.VCAPMaxBox.ReadOnly = True
        Me.VCAPMaxBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VCAPMaxBox.Size = New System.Drawing.Size(50, 22)
        SuperTooltipInfo76.HeaderText = "VCAP Maximum Voltage Setting"
        Me.SuperTooltip1.SetSuperTooltip(Me.VCAPMaxBox, SuperTooltipInfo76)
        Me.VCAPMaxBox.TabIndex = 506
        Me.VCAPMaxBox.TabStop = False
        Me.VCAPMaxBox.Text = "0"
        Me.VCAPMaxBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label60.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.Location = New System.Drawing.Point(89, 67)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(19, 18)
        Me.Label60.TabIndex = 507
        Me.Label60.Text = "V"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label125
        '
        Me.Label125.BackColor = System.Drawing.Color.Transparent
        Me.Label125.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label125.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label125.Location = New System.Drawing.Point(30, 174)
        Me.Label125.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label125.Size = New System.Drawing.Size(55, 20)
        Me.Label125.TabIndex = 143
        Me.Label125.Text = "RBot"
        '
        'Label126
        '
        Me.Label126.BackColor = System.Drawing.Color.Transparent
        Me.Label126.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label126.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label126.Location = New System.Drawing.Point(30, 95)
        Me.Label126.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label126.Name = "Label126"
    End Sub

End Class
