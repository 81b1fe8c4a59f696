Partial Class D3350
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()

        Dim SuperTooltipInfo51 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo52 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo53 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo54 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo55 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo56 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo57 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo58 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo59 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo60 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo61 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo62 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo63 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Label126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label126.Size = New System.Drawing.Size(55, 20)
        Label126.TabIndex = 142
        Label126.Text = "RTop"
        Label126.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        RupVCAPtol.AcceptsReturn = True
        RupVCAPtol.BackColor = System.Drawing.Color.White
        RupVCAPtol.Cursor = System.Windows.Forms.Cursors.IBeam
        RupVCAPtol.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RupVCAPtol.ForeColor = System.Drawing.SystemColors.WindowText
        RupVCAPtol.Location = New System.Drawing.Point(57, 142)
        RupVCAPtol.Margin = New System.Windows.Forms.Padding(2)
        RupVCAPtol.MaxLength = 0
        RupVCAPtol.Name = "RupVCAPtol"
        RupVCAPtol.RightToLeft = System.Windows.Forms.RightToLeft.No
        RupVCAPtol.Size = New System.Drawing.Size(26, 22)
        SuperTooltipInfo51.BodyText = "Enter the tolerence of the top resistor of the VCAP resistor network in percent. " & _
            "This entry is updated when the Apply or Restore Defaults buttons are clicked. "
        SuperTooltipInfo51.HeaderText = "Tolerence of the CAPFB top Resistor"
        Me.SuperTooltip1.SetSuperTooltip(RupVCAPtol, SuperTooltipInfo51)
        RupVCAPtol.TabIndex = 139
        RupVCAPtol.Text = "1"
        RupVCAPtol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        RupVCAPtol.Visible = False
        RloVCAPtol.AcceptsReturn = True
        RloVCAPtol.BackColor = System.Drawing.Color.White
        RloVCAPtol.Cursor = System.Windows.Forms.Cursors.IBeam
        RloVCAPtol.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RloVCAPtol.ForeColor = System.Drawing.SystemColors.WindowText
        RloVCAPtol.Location = New System.Drawing.Point(57, 220)
        RloVCAPtol.Margin = New System.Windows.Forms.Padding(2)
        RloVCAPtol.MaxLength = 0
        RloVCAPtol.Name = "RloVCAPtol"
        RloVCAPtol.RightToLeft = System.Windows.Forms.RightToLeft.No
        RloVCAPtol.Size = New System.Drawing.Size(26, 22)
        SuperTooltipInfo52.BodyText = "Enter the tolerence of the bottom resistor of the VCAP resistor network in percen" & _
            "t. This entry is updated when the Apply or Restore Defaults buttons are clicked." & _
            " "
        SuperTooltipInfo52.HeaderText = "Tolerence of the Bottom VCAP Resistor"
        Me.SuperTooltip1.SetSuperTooltip(RloVCAPtol, SuperTooltipInfo52)
        RloVCAPtol.TabIndex = 141
        RloVCAPtol.Text = "1"
        RloVCAPtol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        RloVCAPtol.Visible = False
        RloVCAPval.AcceptsReturn = True
        RloVCAPval.BackColor = System.Drawing.Color.White
        RloVCAPval.Cursor = System.Windows.Forms.Cursors.IBeam
        RloVCAPval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RloVCAPval.ForeColor = System.Drawing.SystemColors.WindowText
        RloVCAPval.Location = New System.Drawing.Point(33, 194)
        RloVCAPval.Margin = New System.Windows.Forms.Padding(2)
        RloVCAPval.MaxLength = 0
        RloVCAPval.Name = "RloVCAPval"
        RloVCAPval.RightToLeft = System.Windows.Forms.RightToLeft.No
        RloVCAPval.Size = New System.Drawing.Size(50, 22)
        SuperTooltipInfo53.BodyText = "Enter the bottom resistor value of the VCAP feedback resistor network in KΩ. This" & _
            " entry is updated when the Apply or Restore Defaults buttons are clicked. "
        SuperTooltipInfo53.HeaderText = "VCAP Feedback Bottom Resistor Setting"
        Me.SuperTooltip1.SetSuperTooltip(RloVCAPval, SuperTooltipInfo53)
        RloVCAPval.TabIndex = 140
        RloVCAPval.Text = "118"
        RloVCAPval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        RupVCAPval.AcceptsReturn = True
        RupVCAPval.BackColor = System.Drawing.Color.White
        RupVCAPval.Cursor = System.Windows.Forms.Cursors.IBeam
        RupVCAPval.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RupVCAPval.ForeColor = System.Drawing.SystemColors.WindowText
        RupVCAPval.Location = New System.Drawing.Point(34, 117)
        RupVCAPval.Margin = New System.Windows.Forms.Padding(2)
        RupVCAPval.MaxLength = 0
        RupVCAPval.Name = "RupVCAPval"
        RupVCAPval.RightToLeft = System.Windows.Forms.RightToLeft.No
        RupVCAPval.Size = New System.Drawing.Size(50, 22)
        SuperTooltipInfo54.BodyText = "Enter the top resistor value of the VCAP feedback resistor network in KΩ. This en" & _
            "try is updated when the Apply or Restore Defaults buttons are clicked. "
        SuperTooltipInfo54.HeaderText = "VCAP Feedback Top Resistor Setting"
        Me.SuperTooltip1.SetSuperTooltip(RupVCAPval, SuperTooltipInfo54)
        RupVCAPval.TabIndex = 138
        RupVCAPval.Text = "590"
        RupVCAPval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        RloVCAPtollabel.BackColor = System.Drawing.Color.Transparent
        RloVCAPtollabel.Cursor = System.Windows.Forms.Cursors.Default
        RloVCAPtollabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RloVCAPtollabel.ForeColor = System.Drawing.SystemColors.ControlText
        RloVCAPtollabel.Location = New System.Drawing.Point(88, 221)
        RloVCAPtollabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        RloVCAPtollabel.Name = "RloVCAPtollabel"
        RloVCAPtollabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        RloVCAPtollabel.Size = New System.Drawing.Size(17, 17)
        RloVCAPtollabel.TabIndex = 137
        RloVCAPtollabel.Text = "%"
        RloVCAPtollabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        RloVCAPtollabel.Visible = False
        RupVCAPvallabel.BackColor = System.Drawing.Color.Transparent
        RupVCAPvallabel.Cursor = System.Windows.Forms.Cursors.Default
        RupVCAPvallabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RupVCAPvallabel.ForeColor = System.Drawing.SystemColors.ControlText
        RupVCAPvallabel.Location = New System.Drawing.Point(88, 119)
        RupVCAPvallabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        RupVCAPvallabel.Name = "RupVCAPvallabel"
        RupVCAPvallabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        RupVCAPvallabel.Size = New System.Drawing.Size(34, 18)
        RupVCAPvallabel.TabIndex = 134
        RupVCAPvallabel.Text = "KΩ"
        RupVCAPvallabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        RloVCAPvallabel.BackColor = System.Drawing.Color.Transparent
        RloVCAPvallabel.Cursor = System.Windows.Forms.Cursors.Default
        RloVCAPvallabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RloVCAPvallabel.ForeColor = System.Drawing.SystemColors.ControlText
        RloVCAPvallabel.Location = New System.Drawing.Point(88, 197)
        RloVCAPvallabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        RloVCAPvallabel.Name = "RloVCAPvallabel"
        RloVCAPvallabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        RloVCAPvallabel.Size = New System.Drawing.Size(33, 17)
        RloVCAPvallabel.TabIndex = 136
        RloVCAPvallabel.Text = "KΩ"
        RloVCAPvallabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        RupVCAPtollabel.BackColor = System.Drawing.Color.Transparent
        RupVCAPtollabel.Cursor = System.Windows.Forms.Cursors.Default
        RupVCAPtollabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RupVCAPtollabel.ForeColor = System.Drawing.SystemColors.ControlText
        RupVCAPtollabel.Location = New System.Drawing.Point(89, 142)
        RupVCAPtollabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        RupVCAPtollabel.Name = "RupVCAPtollabel"
        RupVCAPtollabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        RupVCAPtollabel.Size = New System.Drawing.Size(18, 18)
        RupVCAPtollabel.TabIndex = 135
        RupVCAPtollabel.Text = "%"
        RupVCAPtollabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        RupVCAPtollabel.Visible = False
        RestoreRdefaults.BackColor = System.Drawing.SystemColors.Control
        RestoreRdefaults.Location = New System.Drawing.Point(289, 598)
        RestoreRdefaults.Margin = New System.Windows.Forms.Padding(2)
        RestoreRdefaults.Name = "RestoreRdefaults"
        RestoreRdefaults.Size = New System.Drawing.Size(136, 27)
        SuperTooltipInfo55.BodyText = "Sets the default values to all of the Hardware Config Tab textboxes and variable." & _
            ""
        SuperTooltipInfo55.HeaderText = "Hardware Config Tab Restore Defaults Button"
        Me.SuperTooltip1.SetSuperTooltip(RestoreRdefaults, SuperTooltipInfo55)
        RestoreRdefaults.TabIndex = 398
        RestoreRdefaults.Text = "Restore Defaults"
        RestoreRdefaults.UseVisualStyleBackColor = False
        cmdApply.BackColor = System.Drawing.SystemColors.Control
        cmdApply.Cursor = System.Windows.Forms.Cursors.Default
        cmdApply.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmdApply.ForeColor = System.Drawing.SystemColors.ControlText
        cmdApply.Location = New System.Drawing.Point(110, 599)
        cmdApply.Margin = New System.Windows.Forms.Padding(2)
        cmdApply.Name = "cmdApply"
        cmdApply.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmdApply.Size = New System.Drawing.Size(74, 26)
        SuperTooltipInfo56.BodyText = "Updates all of the Hardware Config Tab variables entered in the Hardware Config T" & _
            "ab textboxes. "
        SuperTooltipInfo56.HeaderText = "Hardware Config Apply Button"
        Me.SuperTooltip1.SetSuperTooltip(cmdApply, SuperTooltipInfo56)
        cmdApply.TabIndex = 396
        cmdApply.Text = "Apply"
        cmdApply.UseVisualStyleBackColor = False
        cmdRCancel.BackColor = System.Drawing.SystemColors.Control
        cmdRCancel.Cursor = System.Windows.Forms.Cursors.Default
        cmdRCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        cmdRCancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmdRCancel.ForeColor = System.Drawing.SystemColors.ControlText
        cmdRCancel.Location = New System.Drawing.Point(200, 599)
        cmdRCancel.Margin = New System.Windows.Forms.Padding(2)
        cmdRCancel.Name = "cmdRCancel"
        cmdRCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmdRCancel.Size = New System.Drawing.Size(74, 26)
        SuperTooltipInfo57.BodyText = "Returns all of the changes made to the Hardware Config Tab since the last changes" & _
            " were applied."
        SuperTooltipInfo57.HeaderText = "Hardware Config Tab Cancel Button"
        Me.SuperTooltip1.SetSuperTooltip(cmdRCancel, SuperTooltipInfo57)
        cmdRCancel.TabIndex = 395
        cmdRCancel.Text = "Cancel"
        cmdRCancel.UseVisualStyleBackColor = False
        RloVCAPsens.AcceptsReturn = True
        RloVCAPsens.BackColor = System.Drawing.Color.LightGray
        RloVCAPsens.Cursor = System.Windows.Forms.Cursors.IBeam
        RloVCAPsens.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RloVCAPsens.ForeColor = System.Drawing.SystemColors.WindowText
        RloVCAPsens.Location = New System.Drawing.Point(486, 590)
        RloVCAPsens.Margin = New System.Windows.Forms.Padding(2)
        RloVCAPsens.MaxLength = 0
        RloVCAPsens.Name = "RloVCAPsens"
        RloVCAPsens.ReadOnly = True
        RloVCAPsens.RightToLeft = System.Windows.Forms.RightToLeft.No
        RloVCAPsens.Size = New System.Drawing.Size(35, 22)
        SuperTooltipInfo58.BodyText = "Displays the maximum error due to the tolerence of the VCAP feedback network bott" & _
            "ome resistor."
        Me.SuperTooltip1.SetSuperTooltip(RloVCAPsens, SuperTooltipInfo58)
        RloVCAPsens.TabIndex = 503
        RloVCAPsens.Text = "0.25"
        RloVCAPsens.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        RloVCAPsens.Visible = False
        SenssumVCAP.AcceptsReturn = True
        SenssumVCAP.BackColor = System.Drawing.Color.LightGray
        SenssumVCAP.Cursor = System.Windows.Forms.Cursors.IBeam
        SenssumVCAP.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SenssumVCAP.ForeColor = System.Drawing.SystemColors.WindowText
        SenssumVCAP.Location = New System.Drawing.Point(486, 436)
        SenssumVCAP.Margin = New System.Windows.Forms.Padding(2)
        SenssumVCAP.MaxLength = 0
        SenssumVCAP.Name = "SenssumVCAP"
        SenssumVCAP.ReadOnly = True
        SenssumVCAP.RightToLeft = System.Windows.Forms.RightToLeft.No
        SenssumVCAP.Size = New System.Drawing.Size(35, 22)
        SuperTooltipInfo59.BodyText = "Displays the maximum total error from VCAP feedback resistor network tolerance."
        Me.SuperTooltip1.SetSuperTooltip(SenssumVCAP, SuperTooltipInfo59)
        SenssumVCAP.TabIndex = 502
        SenssumVCAP.Text = "2"
        SenssumVCAP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        SenssumVCAP.Visible = False
        LDO1SenSumLabel.BackColor = System.Drawing.Color.Transparent
        LDO1SenSumLabel.Cursor = System.Windows.Forms.Cursors.Default
        LDO1SenSumLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LDO1SenSumLabel.ForeColor = System.Drawing.SystemColors.ControlText
        LDO1SenSumLabel.Location = New System.Drawing.Point(526, 590)
        LDO1SenSumLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LDO1SenSumLabel.Name = "LDO1SenSumLabel"
        LDO1SenSumLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        LDO1SenSumLabel.Size = New System.Drawing.Size(19, 18)
        LDO1SenSumLabel.TabIndex = 495
        LDO1SenSumLabel.Text = "%"
        LDO1SenSumLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LDO1SenSumLabel.Visible = False
        RupVCAPsens.AcceptsReturn = True
        RupVCAPsens.BackColor = System.Drawing.Color.LightGray
        RupVCAPsens.Cursor = System.Windows.Forms.Cursors.IBeam
        RupVCAPsens.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RupVCAPsens.ForeColor = System.Drawing.SystemColors.WindowText
        RupVCAPsens.Location = New System.Drawing.Point(486, 511)
        RupVCAPsens.Margin = New System.Windows.Forms.Padding(2)
        RupVCAPsens.MaxLength = 0
        RupVCAPsens.Name = "RupVCAPsens"
        RupVCAPsens.ReadOnly = True
        RupVCAPsens.RightToLeft = System.Windows.Forms.RightToLeft.No
        RupVCAPsens.Size = New System.Drawing.Size(35, 22)
        SuperTooltipInfo60.BodyText = "Displays the maximum error due to the tolerence of the VCAP feedback network top " & _
            "resistor."
        Me.SuperTooltip1.SetSuperTooltip(RupVCAPsens, SuperTooltipInfo60)
        RupVCAPsens.TabIndex = 501
        RupVCAPsens.Text = "0.25"
        RupVCAPsens.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        RupVCAPsens.Visible = False
        LDO1RloTolLabel.BackColor = System.Drawing.Color.Transparent
        LDO1RloTolLabel.Cursor = System.Windows.Forms.Cursors.Default
        LDO1RloTolLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LDO1RloTolLabel.ForeColor = System.Drawing.SystemColors.ControlText
        LDO1RloTolLabel.Location = New System.Drawing.Point(526, 513)
        LDO1RloTolLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LDO1RloTolLabel.Name = "LDO1RloTolLabel"
        LDO1RloTolLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        LDO1RloTolLabel.Size = New System.Drawing.Size(19, 18)
        LDO1RloTolLabel.TabIndex = 496
        LDO1RloTolLabel.Text = "%"
        LDO1RloTolLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LDO1RloTolLabel.Visible = False
        LDO1RupTolLabel.BackColor = System.Drawing.Color.Transparent
        LDO1RupTolLabel.Cursor = System.Windows.Forms.Cursors.Default
        LDO1RupTolLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LDO1RupTolLabel.ForeColor = System.Drawing.SystemColors.ControlText
        LDO1RupTolLabel.Location = New System.Drawing.Point(526, 437)
        LDO1RupTolLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LDO1RupTolLabel.Name = "LDO1RupTolLabel"
        LDO1RupTolLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        LDO1RupTolLabel.Size = New System.Drawing.Size(19, 18)
        LDO1RupTolLabel.TabIndex = 497
        LDO1RupTolLabel.Text = "%"
        LDO1RupTolLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LDO1RupTolLabel.Visible = False
        RupVCAPsenslabel.BackColor = System.Drawing.Color.Transparent
        RupVCAPsenslabel.Cursor = System.Windows.Forms.Cursors.Default
        RupVCAPsenslabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RupVCAPsenslabel.ForeColor = System.Drawing.SystemColors.ControlText
        RupVCAPsenslabel.Location = New System.Drawing.Point(441, 479)
        RupVCAPsenslabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        RupVCAPsenslabel.Name = "RupVCAPsenslabel"
        RupVCAPsenslabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        RupVCAPsenslabel.Size = New System.Drawing.Size(137, 30)
        RupVCAPsenslabel.TabIndex = 498
        RupVCAPsenslabel.Text = "Error budget RTop tolerance sensitivity"
        RupVCAPsenslabel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        RupVCAPsenslabel.Visible = False
        RloVCAPsenslabel.BackColor = System.Drawing.Color.Transparent
        RloVCAPsenslabel.Cursor = System.Windows.Forms.Cursors.Default
        RloVCAPsenslabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RloVCAPsenslabel.ForeColor = System.Drawing.SystemColors.ControlText
        RloVCAPsenslabel.Location = New System.Drawing.Point(441, 556)
        RloVCAPsenslabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        RloVCAPsenslabel.Name = "RloVCAPsenslabel"
        RloVCAPsenslabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        RloVCAPsenslabel.Size = New System.Drawing.Size(137, 30)
        RloVCAPsenslabel.TabIndex = 499
        RloVCAPsenslabel.Text = "Error budget RBot tolerance sensitivity"
        RloVCAPsenslabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        RloVCAPsenslabel.Visible = False
        SensumVCAPLabel.BackColor = System.Drawing.Color.Transparent
        SensumVCAPLabel.Cursor = System.Windows.Forms.Cursors.Default
        SensumVCAPLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SensumVCAPLabel.ForeColor = System.Drawing.SystemColors.ControlText
        SensumVCAPLabel.Location = New System.Drawing.Point(439, 400)
        SensumVCAPLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        SensumVCAPLabel.Name = "SensumVCAPLabel"
        SensumVCAPLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        SensumVCAPLabel.Size = New System.Drawing.Size(137, 30)
        SensumVCAPLabel.TabIndex = 500
        SensumVCAPLabel.Text = "Total error budget sensitivity the sum"
        SensumVCAPLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        SensumVCAPLabel.Visible = False
        superTabItem17.AttachedControl = Me.superTabControlPanel17
        superTabItem17.CloseButtonVisible = False
        superTabItem17.GlobalItem = False
        superTabItem17.Name = "superTabItem17"
        superTabItem17.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Cyan
        superTabItem17.Text = "Hardware Config"
        superTabControlPanel26.Controls.Add(cmdARestore)
        superTabControlPanel26.Controls.Add(cmdAApply)
        superTabControlPanel26.Controls.Add(cmdACancel)
        superTabControlPanel26.Controls.Add(DTempColdbox)
        superTabControlPanel26.Controls.Add(Label100)
        superTabControlPanel26.Controls.Add(DTempHotReadBox)
        superTabControlPanel26.Controls.Add(DTempHotWriteBox)
        superTabControlPanel26.Controls.Add(Label101)
        superTabControlPanel26.Controls.Add(Label102)
        superTabControlPanel26.Controls.Add(DTempHotBox)
        superTabControlPanel26.Controls.Add(Label103)
        superTabControlPanel26.Controls.Add(DTempColdReadBox)
        superTabControlPanel26.Controls.Add(DTempColdWriteBox)
        superTabControlPanel26.Controls.Add(Label104)
        superTabControlPanel26.Controls.Add(Label105)
        superTabControlPanel26.Controls.Add(Label121)
        superTabControlPanel26.Controls.Add(Label122)
        superTabControlPanel26.Controls.Add(Label89)
        superTabControlPanel26.Controls.Add(Label90)
        superTabControlPanel26.Controls.Add(Label106)
        superTabControlPanel26.Controls.Add(GPIOVReadBox)
        superTabControlPanel26.Controls.Add(GPIOVWriteBox)
        superTabControlPanel26.Controls.Add(Label107)
        superTabControlPanel26.Controls.Add(Label108)
        superTabControlPanel26.Controls.Add(GPIOVBox)
        superTabControlPanel26.Controls.Add(Label109)
        superTabControlPanel26.Controls.Add(GPIUVReadBox)
        superTabControlPanel26.Controls.Add(GPIUVWriteBox)
        superTabControlPanel26.Controls.Add(Label110)
        superTabControlPanel26.Controls.Add(Label111)
        superTabControlPanel26.Controls.Add(GPIUVBox)
        superTabControlPanel26.Controls.Add(Label91)
        superTabControlPanel26.Controls.Add(Label112)
        superTabControlPanel26.Controls.Add(CAPOVReadBox)
        superTabControlPanel26.Controls.Add(CAPOVWriteBox)
        superTabControlPanel26.Controls.Add(Label113)
        superTabControlPanel26.Controls.Add(Label114)
        superTabControlPanel26.Controls.Add(CAPOVBox)
        superTabControlPanel26.Controls.Add(Label115)
        superTabControlPanel26.Controls.Add(CAPUVReadBox)
        superTabControlPanel26.Controls.Add(CAPUVWriteBox)
        superTabControlPanel26.Controls.Add(Label116)
        superTabControlPanel26.Controls.Add(Label117)
        superTabControlPanel26.Controls.Add(Label96)
        superTabControlPanel26.Controls.Add(ESRHIReadBox)
        superTabControlPanel26.Controls.Add(ESRHIWriteBox)
        superTabControlPanel26.Controls.Add(Label98)
        superTabControlPanel26.Controls.Add(Label93)
        superTabControlPanel26.Controls.Add(CAPLOReadBox)
        superTabControlPanel26.Controls.Add(CAPLOWriteBox)
        superTabControlPanel26.Controls.Add(Label94)
        superTabControlPanel26.Controls.Add(Label63)
        superTabControlPanel26.Controls.Add(Label82)
        superTabControlPanel26.Controls.Add(ICHRGUCBox)
        superTabControlPanel26.Controls.Add(Label64)
        superTabControlPanel26.Controls.Add(ICHRGUCWriteBox)
        superTabControlPanel26.Controls.Add(ICHRGUCReadBox)
        superTabControlPanel26.Controls.Add(Label79)
        superTabControlPanel26.Controls.Add(Label83)
        superTabControlPanel26.Controls.Add(Label66)
        superTabControlPanel26.Controls.Add(Label61)
        superTabControlPanel26.Controls.Add(VCAPUVBox)
        superTabControlPanel26.Controls.Add(Label78)
        superTabControlPanel26.Controls.Add(VCAPUVWriteBox)
        superTabControlPanel26.Controls.Add(VCAPUVReadBox)
        superTabControlPanel26.Controls.Add(Label77)
        superTabControlPanel26.Controls.Add(VCAPOVBox)
        superTabControlPanel26.Controls.Add(Label68)
        superTabControlPanel26.Controls.Add(VCAPOVWriteBox)
        superTabControlPanel26.Controls.Add(VCAPOVReadBox)
        superTabControlPanel26.Controls.Add(Label49)
        superTabControlPanel26.Controls.Add(VOUTOVReadBox)
        superTabControlPanel26.Controls.Add(VOUTOVWriteBox)
        superTabControlPanel26.Controls.Add(Label50)
        superTabControlPanel26.Controls.Add(Label51)
        superTabControlPanel26.Controls.Add(VOUTOVBox)
        superTabControlPanel26.Controls.Add(Label43)
        superTabControlPanel26.Controls.Add(VOUTUVReadBox)
        superTabControlPanel26.Controls.Add(VOUTUVWriteBox)
        superTabControlPanel26.Controls.Add(Label44)
        superTabControlPanel26.Controls.Add(Label45)
        superTabControlPanel26.Controls.Add(VOUTUVBox)
        superTabControlPanel26.Controls.Add(Label39)
        superTabControlPanel26.Controls.Add(IINOCValBox)
        superTabControlPanel26.Controls.Add(Label53)
        superTabControlPanel26.Controls.Add(IINOCReadBox)
        superTabControlPanel26.Controls.Add(IINOCWriteBox)
        superTabControlPanel26.Controls.Add(Label54)
        superTabControlPanel26.Controls.Add(Label55)
        superTabControlPanel26.Controls.Add(IINOCBox)
        superTabControlPanel26.Controls.Add(Label67)
        superTabControlPanel26.Controls.Add(Label40)
        superTabControlPanel26.Controls.Add(Label41)
        superTabControlPanel26.Controls.Add(Label47)
        superTabControlPanel26.Controls.Add(VINOVReadBox)
        superTabControlPanel26.Controls.Add(VINOVWriteBox)
        superTabControlPanel26.Controls.Add(Label48)
        superTabControlPanel26.Controls.Add(Label52)
        superTabControlPanel26.Controls.Add(VINOVBox)
        superTabControlPanel26.Controls.Add(Label56)
        superTabControlPanel26.Controls.Add(VINUVReadBox)
        superTabControlPanel26.Controls.Add(VINUVWriteBox)
        superTabControlPanel26.Controls.Add(Label58)
        superTabControlPanel26.Controls.Add(Label59)
        superTabControlPanel26.Controls.Add(VINUVBox)
        superTabControlPanel26.Controls.Add(Label99)
        superTabControlPanel26.Controls.Add(Label95)
        superTabControlPanel26.Controls.Add(Label65)
        superTabControlPanel26.Controls.Add(Label80)
        superTabControlPanel26.Controls.Add(Label69)
        superTabControlPanel26.Controls.Add(CAPLOBox)
        superTabControlPanel26.Controls.Add(ESRHIBox)
        superTabControlPanel26.Controls.Add(CAPUVBox)
        superTabControlPanel26.Controls.Add(Label92)
        superTabControlPanel26.Controls.Add(Label123)
        superTabControlPanel26.Controls.Add(ICHRGUCValBox)
        superTabControlPanel26.Controls.Add(Label62)
        superTabControlPanel26.Controls.Add(Label57)
        superTabControlPanel26.Controls.Add(Label13)
        superTabControlPanel26.Controls.Add(Label42)
        superTabControlPanel26.Controls.Add(Label46)
        superTabControlPanel26.Controls.Add(Label124)
        superTabControlPanel26.Dock = System.Windows.Forms.DockStyle.Fill
        superTabControlPanel26.Location = New System.Drawing.Point(0, 0)
        superTabControlPanel26.Name = "superTabControlPanel26"
        superTabControlPanel26.Size = New System.Drawing.Size(583, 667)
        superTabControlPanel26.TabIndex = 0
        superTabControlPanel26.TabItem = superTabItem26
        cmdARestore.BackColor = System.Drawing.SystemColors.Control
        cmdARestore.Location = New System.Drawing.Point(285, 603)
        cmdARestore.Margin = New System.Windows.Forms.Padding(2)
        cmdARestore.Name = "cmdARestore"
        cmdARestore.Size = New System.Drawing.Size(141, 26)
        SuperTooltipInfo61.HeaderText = "Restore Defaults Alarm Setting Button"
        Me.SuperTooltip1.SetSuperTooltip(cmdARestore, SuperTooltipInfo61)
        cmdARestore.TabIndex = 557
        cmdARestore.Text = "Restore Defaults"
        cmdARestore.UseVisualStyleBackColor = False
        cmdAApply.BackColor = System.Drawing.SystemColors.Control
        cmdAApply.Cursor = System.Windows.Forms.Cursors.Default
        cmdAApply.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmdAApply.ForeColor = System.Drawing.SystemColors.ControlText
        cmdAApply.Location = New System.Drawing.Point(91, 604)
        cmdAApply.Margin = New System.Windows.Forms.Padding(2)
        cmdAApply.Name = "cmdAApply"
        cmdAApply.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmdAApply.Size = New System.Drawing.Size(74, 26)
        SuperTooltipInfo62.HeaderText = "Apply Alarm Settings"
        Me.SuperTooltip1.SetSuperTooltip(cmdAApply, SuperTooltipInfo62)
        cmdAApply.TabIndex = 555
        cmdAApply.Text = "Apply"
        cmdAApply.UseVisualStyleBackColor = False
        cmdACancel.BackColor = System.Drawing.SystemColors.Control
        cmdACancel.Cursor = System.Windows.Forms.Cursors.Default
        cmdACancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        cmdACancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmdACancel.ForeColor = System.Drawing.SystemColors.ControlText
        cmdACancel.Location = New System.Drawing.Point(186, 603)
        cmdACancel.Margin = New System.Windows.Forms.Padding(2)
        cmdACancel.Name = "cmdACancel"
        cmdACancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmdACancel.Size = New System.Drawing.Size(74, 26)
        SuperTooltipInfo63.BodyText = "Returns all of the changes made to the alarm settings since the last changes were" & _
            " applied. The registers are not written to or read from with this button."
        SuperTooltipInfo63.HeaderText = "Alarm Setting Cancel Button"
        Me.SuperTooltip1.SetSuperTooltip(cmdACancel, SuperTooltipInfo63)
        cmdACancel.TabIndex = 554
        cmdACancel.Text = "Cancel"
        cmdACancel.UseVisualStyleBackColor = False
        Label100.BackColor = System.Drawing.Color.Transparent
        Label100.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label100.Location = New System.Drawing.Point(465, 425)
        Label100.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label100.Name = "Label100"
        Label100.Size = New System.Drawing.Size(83, 38)
        Label100.TabIndex = 550
        Label100.Text = "Die Temp Hot"
        Label100.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label101.BackColor = System.Drawing.Color.Transparent
        Label101.Cursor = System.Windows.Forms.Cursors.Default
        Label101.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label101.ForeColor = System.Drawing.SystemColors.ControlText
        Label101.Location = New System.Drawing.Point(483, 493)
        Label101.Name = "Label101"
        Label101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label101.Size = New System.Drawing.Size(47, 18)
        Label101.TabIndex = 549
        Label101.Text = "Write"
        Label101.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label102.BackColor = System.Drawing.Color.Transparent
        Label102.Cursor = System.Windows.Forms.Cursors.Default
        Label102.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label102.ForeColor = System.Drawing.SystemColors.ControlText
        Label102.Location = New System.Drawing.Point(481, 542)
        Label102.Name = "Label102"
        Label102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label102.Size = New System.Drawing.Size(50, 17)
        Label102.TabIndex = 548
        Label102.Text = "Read"
        Label102.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label103.BackColor = System.Drawing.Color.Transparent
        Label103.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label103.Location = New System.Drawing.Point(377, 425)
        Label103.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label103.Name = "Label103"
        Label103.Size = New System.Drawing.Size(85, 38)
        Label103.TabIndex = 544
        Label103.Text = "Die Temp Cold"
        Label103.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label104.BackColor = System.Drawing.Color.Transparent
        Label104.Cursor = System.Windows.Forms.Cursors.Default
        Label104.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label104.ForeColor = System.Drawing.SystemColors.ControlText
        Label104.Location = New System.Drawing.Point(396, 493)
        Label104.Name = "Label104"
        Label104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label104.Size = New System.Drawing.Size(47, 18)
        Label104.TabIndex = 543
        Label104.Text = "Write"
        Label104.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label105.BackColor = System.Drawing.Color.Transparent
        Label105.Cursor = System.Windows.Forms.Cursors.Default
        Label105.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label105.ForeColor = System.Drawing.SystemColors.ControlText
        Label105.Location = New System.Drawing.Point(394, 542)
        Label105.Name = "Label105"
        Label105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label105.Size = New System.Drawing.Size(50, 17)
        Label105.TabIndex = 542
        Label105.Text = "Read"
        Label105.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label121.BackColor = System.Drawing.Color.Transparent
        Label121.Cursor = System.Windows.Forms.Cursors.Default
        Label121.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label121.ForeColor = System.Drawing.SystemColors.ControlText
        Label121.Location = New System.Drawing.Point(448, 469)
        Label121.Name = "Label121"
        Label121.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label121.Size = New System.Drawing.Size(31, 18)
        Label121.TabIndex = 551
        Label121.Text = "°C"
        Label121.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label122.BackColor = System.Drawing.Color.Transparent
        Label122.Cursor = System.Windows.Forms.Cursors.Default
        Label122.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label122.ForeColor = System.Drawing.SystemColors.ControlText
        Label122.Location = New System.Drawing.Point(495, 467)
        Label122.Name = "Label122"
        Label122.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label122.Size = New System.Drawing.Size(23, 18)
        Label122.TabIndex = 552
        Label122.Text = "°C"
        Label122.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Label89.BackColor = System.Drawing.Color.Transparent
        Label89.Cursor = System.Windows.Forms.Cursors.Default
        Label89.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label89.ForeColor = System.Drawing.SystemColors.ControlText
        Label89.Location = New System.Drawing.Point(349, 469)
        Label89.Name = "Label89"
        Label89.Size = New System.Drawing.Size(14, 18)
        Label89.TabIndex = 538
        Label89.Text = "V"
        Label89.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label90.BackColor = System.Drawing.Color.Transparent
        Label90.Cursor = System.Windows.Forms.Cursors.Default
        Label90.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label90.ForeColor = System.Drawing.SystemColors.ControlText
        Label90.Location = New System.Drawing.Point(251, 470)
        Label90.Name = "Label90"
        Label90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label90.Size = New System.Drawing.Size(14, 18)
        Label90.TabIndex = 537
        Label90.Text = "V"
        Label90.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label106.BackColor = System.Drawing.Color.Transparent
        Label106.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label106.Location = New System.Drawing.Point(285, 446)
        Label106.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label106.Name = "Label106"
        Label106.Size = New System.Drawing.Size(65, 17)
        Label106.TabIndex = 536
        Label106.Text = "GPI OV"
        Label106.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label107.BackColor = System.Drawing.Color.Transparent
        Label107.Cursor = System.Windows.Forms.Cursors.Default
        Label107.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label107.ForeColor = System.Drawing.SystemColors.ControlText
        Label107.Location = New System.Drawing.Point(294, 493)
        Label107.Name = "Label107"
        Label107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label107.Size = New System.Drawing.Size(47, 18)
        Label107.TabIndex = 535
        Label107.Text = "Write"
        Label107.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label108.BackColor = System.Drawing.Color.Transparent
        Label108.Cursor = System.Windows.Forms.Cursors.Default
        Label108.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label108.ForeColor = System.Drawing.SystemColors.ControlText
        Label108.Location = New System.Drawing.Point(292, 542)
        Label108.Name = "Label108"
        Label108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label108.Size = New System.Drawing.Size(50, 17)
        Label108.TabIndex = 534
        Label108.Text = "Read"
        Label108.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label109.BackColor = System.Drawing.Color.Transparent
        Label109.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label109.Location = New System.Drawing.Point(186, 447)
        Label109.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label109.Name = "Label109"
        Label109.Size = New System.Drawing.Size(65, 17)
        Label109.TabIndex = 530
        Label109.Text = "GPI UV"
        Label109.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label110.BackColor = System.Drawing.Color.Transparent
        Label110.Cursor = System.Windows.Forms.Cursors.Default
        Label110.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label110.ForeColor = System.Drawing.SystemColors.ControlText
        Label110.Location = New System.Drawing.Point(195, 494)
        Label110.Name = "Label110"
        Label110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label110.Size = New System.Drawing.Size(47, 18)
        Label110.TabIndex = 529
        Label110.Text = "Write"
        Label110.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label111.BackColor = System.Drawing.Color.Transparent
        Label111.Cursor = System.Windows.Forms.Cursors.Default
        Label111.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label111.ForeColor = System.Drawing.SystemColors.ControlText
        Label111.Location = New System.Drawing.Point(193, 543)
        Label111.Name = "Label111"
        Label111.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label111.Size = New System.Drawing.Size(50, 17)
        Label111.TabIndex = 528
        Label111.Text = "Read"
        Label111.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label91.BackColor = System.Drawing.Color.Transparent
        Label91.Cursor = System.Windows.Forms.Cursors.Default
        Label91.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label91.ForeColor = System.Drawing.SystemColors.ControlText
        Label91.Location = New System.Drawing.Point(162, 471)
        Label91.Name = "Label91"
        Label91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label91.Size = New System.Drawing.Size(14, 18)
        Label91.TabIndex = 524
        Label91.Text = "V"
        Label91.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label112.BackColor = System.Drawing.Color.Transparent
        Label112.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label112.Location = New System.Drawing.Point(91, 445)
        Label112.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label112.Name = "Label112"
        Label112.Size = New System.Drawing.Size(74, 18)
        Label112.TabIndex = 522
        Label112.Text = "CAP OV"
        Label112.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label113.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
