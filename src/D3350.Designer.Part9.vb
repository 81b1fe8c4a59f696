Partial Public Class D3350
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim SuperTooltipInfo142 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo143 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo144 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo145 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo146 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo147 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo148 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo149 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo150 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo151 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo152 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo153 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo154 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo155 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo156 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo157 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo158 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo159 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo160 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo161 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo162 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo163 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo164 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo165 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo166 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo167 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo168 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo169 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo170 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo171 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo172 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo173 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo174 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo175 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo176 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo177 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo178 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo179 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo180 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo181 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        CheckMESRFailed.Location = New System.Drawing.Point(3, 97)
        CheckMESRFailed.Name = "CheckMESRFailed"
        CheckMESRFailed.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo142.BodyText = "When ""1"" allows the SMBALERT to set on a rising edge of the mon_esr_failed bit. "
        SuperTooltipInfo142.HeaderText = "ESR Measurement Failed Mask Button"
        Me.SuperTooltip1.SetSuperTooltip(CheckMESRFailed, SuperTooltipInfo142)
        CheckMESRFailed.TabIndex = 214
        CheckMESRFailed.Text = "0"
        CheckMESRFailed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckMESRFailed.UseVisualStyleBackColor = False
        Label76.BackColor = System.Drawing.Color.Transparent
        Label76.Cursor = System.Windows.Forms.Cursors.Default
        Label76.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label76.ForeColor = System.Drawing.SystemColors.ControlText
        Label76.Location = New System.Drawing.Point(11, 378)
        Label76.Name = "Label76"
        Label76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label76.Size = New System.Drawing.Size(38, 17)
        Label76.TabIndex = 226
        Label76.Text = "Read"
        Label76.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        LabelESRFailed.BackColor = System.Drawing.Color.Transparent
        LabelESRFailed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelESRFailed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelESRFailed.Location = New System.Drawing.Point(55, 97)
        LabelESRFailed.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelESRFailed.Name = "LabelESRFailed"
        LabelESRFailed.Size = New System.Drawing.Size(110, 27)
        SuperTooltipInfo143.BodyText = "This bit is set when the last attempted ESR measurement was unable to complete. "
        SuperTooltipInfo143.HeaderText = "ESR Measurement Failed bit Indicator"
        Me.SuperTooltip1.SetSuperTooltip(LabelESRFailed, SuperTooltipInfo143)
        LabelESRFailed.TabIndex = 215
        LabelESRFailed.Text = "ESR Failed (0)"
        LabelESRFailed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LabelPending.BackColor = System.Drawing.Color.Transparent
        LabelPending.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelPending.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelPending.Location = New System.Drawing.Point(55, 205)
        LabelPending.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelPending.Name = "LabelPending"
        LabelPending.Size = New System.Drawing.Size(110, 27)
        SuperTooltipInfo144.BodyText = "This bit is set when waiting for satisfactory conditions to perform a capacitance" & _
            "/ESR measurement. "
        SuperTooltipInfo144.HeaderText = "Pending CAP/ESR Measurement bit Indicator"
        Me.SuperTooltip1.SetSuperTooltip(LabelPending, SuperTooltipInfo144)
        LabelPending.TabIndex = 223
        LabelPending.Text = "Pending Meas (0)"
        LabelPending.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckMCAPFailed.Appearance = System.Windows.Forms.Appearance.Button
        CheckMCAPFailed.BackColor = System.Drawing.Color.LightCoral
        CheckMCAPFailed.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckMCAPFailed.Location = New System.Drawing.Point(3, 124)
        CheckMCAPFailed.Name = "CheckMCAPFailed"
        CheckMCAPFailed.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo145.BodyText = "When ""1"" allows the SMBALERT to set on a rising edge of the mon_cap_failed bit. "
        SuperTooltipInfo145.HeaderText = "Capacitance Measurement Failed Mask Button"
        Me.SuperTooltip1.SetSuperTooltip(CheckMCAPFailed, SuperTooltipInfo145)
        CheckMCAPFailed.TabIndex = 216
        CheckMCAPFailed.Text = "0"
        CheckMCAPFailed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckMCAPFailed.UseVisualStyleBackColor = False
        CheckMPending.Appearance = System.Windows.Forms.Appearance.Button
        CheckMPending.BackColor = System.Drawing.Color.LightCoral
        CheckMPending.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckMPending.Location = New System.Drawing.Point(3, 205)
        CheckMPending.Name = "CheckMPending"
        CheckMPending.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo146.BodyText = "When ""1"" allows the SMBALERT to set on a rising edge of the mon_capesr_pending bi" & _
            "t. "
        SuperTooltipInfo146.HeaderText = "Pending CAP/ESR Measurement Mask Button"
        Me.SuperTooltip1.SetSuperTooltip(CheckMPending, SuperTooltipInfo146)
        CheckMPending.TabIndex = 222
        CheckMPending.Text = "0"
        CheckMPending.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckMPending.UseVisualStyleBackColor = False
        LabelCAPFailed.BackColor = System.Drawing.Color.Transparent
        LabelCAPFailed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelCAPFailed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelCAPFailed.Location = New System.Drawing.Point(55, 124)
        LabelCAPFailed.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelCAPFailed.Name = "LabelCAPFailed"
        LabelCAPFailed.Size = New System.Drawing.Size(110, 27)
        SuperTooltipInfo147.BodyText = "This bit is set when the last attempted capacitance measurement was unable to comp" & _
            "lete. "
        SuperTooltipInfo147.HeaderText = "Capacitance Measurement Failed bit Indicator"
        Me.SuperTooltip1.SetSuperTooltip(LabelCAPFailed, SuperTooltipInfo147)
        LabelCAPFailed.TabIndex = 217
        LabelCAPFailed.Text = "CAP Failed (0)"
        LabelCAPFailed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LabelCAPDone.BackColor = System.Drawing.Color.Transparent
        LabelCAPDone.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelCAPDone.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelCAPDone.Location = New System.Drawing.Point(55, 178)
        LabelCAPDone.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelCAPDone.Name = "LabelCAPDone"
        LabelCAPDone.Size = New System.Drawing.Size(110, 27)
        SuperTooltipInfo148.BodyText = "This bit is set when the last capacitance measurement has completed. "
        SuperTooltipInfo148.HeaderText = "Capacitance Measurement Done bit Indicator"
        Me.SuperTooltip1.SetSuperTooltip(LabelCAPDone, SuperTooltipInfo148)
        LabelCAPDone.TabIndex = 221
        LabelCAPDone.Text = "CAP Done (0)"
        LabelCAPDone.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckMESRDone.Appearance = System.Windows.Forms.Appearance.Button
        CheckMESRDone.BackColor = System.Drawing.Color.LightCoral
        CheckMESRDone.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckMESRDone.Location = New System.Drawing.Point(3, 151)
        CheckMESRDone.Name = "CheckMESRDone"
        CheckMESRDone.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo149.BodyText = "When ""1"" allows the SMBALERT to set on a rising edge of the mon_esr_done bit. "
        SuperTooltipInfo149.HeaderText = "ESR Measurement Done Mask Button"
        Me.SuperTooltip1.SetSuperTooltip(CheckMESRDone, SuperTooltipInfo149)
        CheckMESRDone.TabIndex = 218
        CheckMESRDone.Text = "0"
        CheckMESRDone.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckMESRDone.UseVisualStyleBackColor = False
        CheckMCAPDone.Appearance = System.Windows.Forms.Appearance.Button
        CheckMCAPDone.BackColor = System.Drawing.Color.LightCoral
        CheckMCAPDone.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckMCAPDone.Location = New System.Drawing.Point(3, 178)
        CheckMCAPDone.Name = "CheckMCAPDone"
        CheckMCAPDone.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo150.BodyText = "When ""1"" allows the SMBALERT to set on a rising edge of the mon_cap_done bit. "
        SuperTooltipInfo150.HeaderText = "Capacitance Measurement Done Mask Button"
        Me.SuperTooltip1.SetSuperTooltip(CheckMCAPDone, SuperTooltipInfo150)
        CheckMCAPDone.TabIndex = 220
        CheckMCAPDone.Text = "0"
        CheckMCAPDone.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckMCAPDone.UseVisualStyleBackColor = False
        LabelESRDone.BackColor = System.Drawing.Color.Transparent
        LabelESRDone.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelESRDone.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelESRDone.Location = New System.Drawing.Point(55, 151)
        LabelESRDone.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelESRDone.Name = "LabelESRDone"
        LabelESRDone.Size = New System.Drawing.Size(110, 27)
        SuperTooltipInfo151.BodyText = "This bit is set when the last ESR measurement has completed. "
        SuperTooltipInfo151.HeaderText = "ESR Measurement Done bit Indicator"
        Me.SuperTooltip1.SetSuperTooltip(LabelESRDone, SuperTooltipInfo151)
        LabelESRDone.TabIndex = 219
        LabelESRDone.Text = "ESR Done (0)"
        LabelESRDone.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        GroupBox8.BackColor = System.Drawing.Color.Transparent
        GroupBox8.Controls.Add(Label6)
        GroupBox8.Controls.Add(CheckCCAPUV)
        GroupBox8.Controls.Add(CAlarmRead)
        GroupBox8.Controls.Add(CheckCVCAPOV)
        GroupBox8.Controls.Add(Label71)
        GroupBox8.Controls.Add(LabelGPIOV)
        GroupBox8.Controls.Add(Label21)
        GroupBox8.Controls.Add(CheckMDTHot)
        GroupBox8.Controls.Add(Label20)
        GroupBox8.Controls.Add(CAlarmWrite)
        GroupBox8.Controls.Add(LabelDTHot)
        GroupBox8.Controls.Add(MAlarmWrite)
        GroupBox8.Controls.Add(LabelIINOC)
        GroupBox8.Controls.Add(MAlarmRead)
        GroupBox8.Controls.Add(CheckMGPMonOV)
        GroupBox8.Controls.Add(Label70)
        GroupBox8.Controls.Add(LabelVCAPOV)
        GroupBox8.Controls.Add(AlarmRead)
        GroupBox8.Controls.Add(LabelCAPUV)
        GroupBox8.Controls.Add(Label72)
        GroupBox8.Controls.Add(CheckMVCAPUV)
        GroupBox8.Controls.Add(CheckCGPMonOV)
        GroupBox8.Controls.Add(CheckCIINOC)
        GroupBox8.Controls.Add(LabelCAPLo)
        GroupBox8.Controls.Add(CheckCDTHot)
        GroupBox8.Controls.Add(CheckMIINOC)
        GroupBox8.Controls.Add(CheckCESRHi)
        GroupBox8.Controls.Add(CheckMVCAPOV)
        GroupBox8.Controls.Add(CheckMCAPUV)
        GroupBox8.Controls.Add(CheckCVINUV)
        GroupBox8.Controls.Add(CheckMGPMonUV)
        GroupBox8.Controls.Add(CheckMVOUTOV)
        GroupBox8.Controls.Add(CheckMCAPLo)
        GroupBox8.Controls.Add(CheckMDTCold)
        GroupBox8.Controls.Add(CheckCICUC)
        GroupBox8.Controls.Add(LabelESRHi)
        GroupBox8.Controls.Add(CheckCVOUTUV)
        GroupBox8.Controls.Add(CheckCCapOV)
        GroupBox8.Controls.Add(LabelVINUV)
        GroupBox8.Controls.Add(LabelGPIUV)
        GroupBox8.Controls.Add(LabelVOUTOV)
        GroupBox8.Controls.Add(CheckCVCAPUV)
        GroupBox8.Controls.Add(LabelDTCold)
        GroupBox8.Controls.Add(LabelICUC)
        GroupBox8.Controls.Add(Label5)
        GroupBox8.Controls.Add(LabelVCAPUV)
        GroupBox8.Controls.Add(LabelVOUTUV)
        GroupBox8.Controls.Add(LabelCAPOV)
        GroupBox8.Controls.Add(CheckMESRHi)
        GroupBox8.Controls.Add(LabelVINOV)
        GroupBox8.Controls.Add(CheckCGPMonUV)
        GroupBox8.Controls.Add(CheckCVOUTOV)
        GroupBox8.Controls.Add(CheckMVINUV)
        GroupBox8.Controls.Add(CheckCVINOV)
        GroupBox8.Controls.Add(CheckCDTCold)
        GroupBox8.Controls.Add(CheckMICUC)
        GroupBox8.Controls.Add(CheckMVINOV)
        GroupBox8.Controls.Add(CheckCCAPLo)
        GroupBox8.Controls.Add(CheckMVOUTUV)
        GroupBox8.Controls.Add(CheckMCAPOV)
        GroupBox8.Controls.Add(Label3)
        GroupBox8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        GroupBox8.Location = New System.Drawing.Point(269, 21)
        GroupBox8.Name = "GroupBox8"
        GroupBox8.Size = New System.Drawing.Size(246, 594)
        GroupBox8.TabIndex = 189
        GroupBox8.TabStop = False
        GroupBox8.Text = "ALARMS"
        Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(7, 23)
        Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(50, 20)
        Label6.TabIndex = 191
        Label6.Text = "Mask"
        Label6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        CheckCCAPUV.Appearance = System.Windows.Forms.Appearance.Button
        CheckCCAPUV.BackColor = System.Drawing.Color.LightCoral
        CheckCCAPUV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckCCAPUV.Location = New System.Drawing.Point(192, 451)
        CheckCCAPUV.Name = "CheckCCAPUV"
        CheckCCAPUV.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo152.BodyText = "When ""1"" allows the clear the alarm_cap_uv bit is set. This bit clears itself whe" & _
            "n the alarm_cap_uv bit is cleared."
        SuperTooltipInfo152.HeaderText = "CAPx pin Undervoltage Clear Button"
        Me.SuperTooltip1.SetSuperTooltip(CheckCCAPUV, SuperTooltipInfo152)
        CheckCCAPUV.TabIndex = 248
        CheckCCAPUV.Text = "0"
        CheckCCAPUV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckCCAPUV.UseVisualStyleBackColor = False
        CheckCVCAPOV.Appearance = System.Windows.Forms.Appearance.Button
        CheckCVCAPOV.BackColor = System.Drawing.Color.LightCoral
        CheckCVCAPOV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckCVCAPOV.Location = New System.Drawing.Point(192, 262)
        CheckCVCAPOV.Name = "CheckCVCAPOV"
        CheckCVCAPOV.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo153.BodyText = "When ""1"" allows the clear the alarm_vcap_ov bit is set. This bit clears itself wh" & _
            "en the alarm_vcap_ov bit is cleared."
        SuperTooltipInfo153.HeaderText = "VCAP Overvoltage Clear Button"
        Me.SuperTooltip1.SetSuperTooltip(CheckCVCAPOV, SuperTooltipInfo153)
        CheckCVCAPOV.TabIndex = 219
        CheckCVCAPOV.Text = "0"
        CheckCVCAPOV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckCVCAPOV.UseVisualStyleBackColor = False
        Label71.BackColor = System.Drawing.Color.Transparent
        Label71.Cursor = System.Windows.Forms.Cursors.Default
        Label71.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Label71.Location = New System.Drawing.Point(194, 482)
        Label71.Name = "Label71"
        Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label71.Size = New System.Drawing.Size(46, 18)
        Label71.TabIndex = 235
        Label71.Text = "Write"
        Label71.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        LabelGPIOV.BackColor = System.Drawing.Color.Transparent
        LabelGPIOV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelGPIOV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelGPIOV.Location = New System.Drawing.Point(59, 370)
        LabelGPIOV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelGPIOV.Name = "LabelGPIOV"
        LabelGPIOV.Size = New System.Drawing.Size(132, 27)
        SuperTooltipInfo154.BodyText = "This bit is set when a GPI overvoltage alarm has been triggered."
        SuperTooltipInfo154.HeaderText = "GPI Overvoltage bit Indicator"
        Me.SuperTooltip1.SetSuperTooltip(LabelGPIOV, SuperTooltipInfo154)
        LabelGPIOV.TabIndex = 238
        LabelGPIOV.Text = "GPI OV (0)"
        LabelGPIOV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label21.BackColor = System.Drawing.Color.Transparent
        Label21.Cursor = System.Windows.Forms.Cursors.Default
        Label21.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Label21.Location = New System.Drawing.Point(9, 536)
        Label21.Name = "Label21"
        Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label21.Size = New System.Drawing.Size(46, 17)
        Label21.TabIndex = 220
        Label21.Text = "Read"
        Label21.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        CheckMDTHot.Appearance = System.Windows.Forms.Appearance.Button
        CheckMDTHot.BackColor = System.Drawing.Color.LightCoral
        CheckMDTHot.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckMDTHot.Location = New System.Drawing.Point(7, 100)
        CheckMDTHot.Name = "CheckMDTHot"
        CheckMDTHot.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo155.BodyText = "When ""1"" allows the SMBALERT to set when the alarm_dtemp_hot bit is set. "
        SuperTooltipInfo155.HeaderText = "Die Temperature Hot  Mask Button"
        Me.SuperTooltip1.SetSuperTooltip(CheckMDTHot, SuperTooltipInfo155)
        CheckMDTHot.TabIndex = 197
        CheckMDTHot.Text = "0"
        CheckMDTHot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckMDTHot.UseVisualStyleBackColor = False
        Label20.BackColor = System.Drawing.Color.Transparent
        Label20.Cursor = System.Windows.Forms.Cursors.Default
        Label20.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Label20.Location = New System.Drawing.Point(9, 482)
        Label20.Name = "Label20"
        Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label20.Size = New System.Drawing.Size(46, 18)
        Label20.TabIndex = 221
        Label20.Text = "Write"
        Label20.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        LabelDTHot.BackColor = System.Drawing.Color.Transparent
        LabelDTHot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelDTHot.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelDTHot.Location = New System.Drawing.Point(59, 100)
        LabelDTHot.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelDTHot.Name = "LabelDTHot"
        LabelDTHot.Size = New System.Drawing.Size(132, 27)
        SuperTooltipInfo156.BodyText = "This bit is set when a die temperature hot alarm has been triggered."
        SuperTooltipInfo156.HeaderText = "Die Temperature Hot bit Indicator"
        Me.SuperTooltip1.SetSuperTooltip(LabelDTHot, SuperTooltipInfo156)
        LabelDTHot.TabIndex = 198
        LabelDTHot.Text = "Die Temp Hot (0)"
        LabelDTHot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LabelIINOC.BackColor = System.Drawing.Color.Transparent
        LabelIINOC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelIINOC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelIINOC.Location = New System.Drawing.Point(59, 181)
        LabelIINOC.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelIINOC.Name = "LabelIINOC"
        LabelIINOC.Size = New System.Drawing.Size(132, 27)
        SuperTooltipInfo157.BodyText = "This bit is set when an input overcurrent alarm has been triggered."
        SuperTooltipInfo157.HeaderText = "Input Overcurrent bit Indicator"
        Me.SuperTooltip1.SetSuperTooltip(LabelIINOC, SuperTooltipInfo157)
        LabelIINOC.TabIndex = 207
        LabelIINOC.Text = "Input OC (0)"
        LabelIINOC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckMGPMonOV.Appearance = System.Windows.Forms.Appearance.Button
        CheckMGPMonOV.BackColor = System.Drawing.Color.LightCoral
        CheckMGPMonOV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckMGPMonOV.Location = New System.Drawing.Point(7, 370)
        CheckMGPMonOV.Name = "CheckMGPMonOV"
        CheckMGPMonOV.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo158.BodyText = "When ""1"" allows the SMBALERT to set when the alarm_gpi_ov bit is set. "
        SuperTooltipInfo158.HeaderText = "GPI Overvoltage Mask Button"
        Me.SuperTooltip1.SetSuperTooltip(CheckMGPMonOV, SuperTooltipInfo158)
        CheckMGPMonOV.TabIndex = 237
        CheckMGPMonOV.Text = "0"
        CheckMGPMonOV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckMGPMonOV.UseVisualStyleBackColor = False
        Label70.BackColor = System.Drawing.Color.Transparent
        Label70.Cursor = System.Windows.Forms.Cursors.Default
        Label70.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Label70.Location = New System.Drawing.Point(103, 536)
        Label70.Name = "Label70"
        Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label70.Size = New System.Drawing.Size(45, 17)
        Label70.TabIndex = 227
        Label70.Text = "Read"
        Label70.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        LabelVCAPOV.BackColor = System.Drawing.Color.Transparent
        LabelVCAPOV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelVCAPOV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelVCAPOV.Location = New System.Drawing.Point(59, 262)
        LabelVCAPOV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelVCAPOV.Name = "LabelVCAPOV"
        LabelVCAPOV.Size = New System.Drawing.Size(132, 27)
        SuperTooltipInfo159.BodyText = "This bit is set when a vcap overvoltage alarm has been triggered."
        SuperTooltipInfo159.HeaderText = "VCAP Overvoltage bit Indicator"
        Me.SuperTooltip1.SetSuperTooltip(LabelVCAPOV, SuperTooltipInfo159)
        LabelVCAPOV.TabIndex = 218
        LabelVCAPOV.Text = "VCAP OV (0)"
        LabelVCAPOV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LabelCAPUV.BackColor = System.Drawing.Color.Transparent
        LabelCAPUV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelCAPUV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelCAPUV.Location = New System.Drawing.Point(59, 451)
        LabelCAPUV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelCAPUV.Name = "LabelCAPUV"
        LabelCAPUV.Size = New System.Drawing.Size(132, 27)
        SuperTooltipInfo160.BodyText = "This bit is set when a cap undervoltage alarm has been triggered."
        SuperTooltipInfo160.HeaderText = "CAPx pin Undervoltage bit Indicator"
        Me.SuperTooltip1.SetSuperTooltip(LabelCAPUV, SuperTooltipInfo160)
        LabelCAPUV.TabIndex = 247
        LabelCAPUV.Text = "CAP UV (0)"
        LabelCAPUV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label72.BackColor = System.Drawing.Color.Transparent
        Label72.Cursor = System.Windows.Forms.Cursors.Default
        Label72.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Label72.Location = New System.Drawing.Point(195, 536)
        Label72.Name = "Label72"
        Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label72.Size = New System.Drawing.Size(44, 17)
        Label72.TabIndex = 233
        Label72.Text = "Read"
        Label72.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        CheckMVCAPUV.Appearance = System.Windows.Forms.Appearance.Button
        CheckMVCAPUV.BackColor = System.Drawing.Color.LightCoral
        CheckMVCAPUV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckMVCAPUV.Location = New System.Drawing.Point(7, 289)
        CheckMVCAPUV.Name = "CheckMVCAPUV"
        CheckMVCAPUV.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo161.BodyText = "When ""1"" allows the SMBALERT to set when the alarm_vcap_uv bit is set. "
        SuperTooltipInfo161.HeaderText = "VCAP Undervoltage Mask Button"
        Me.SuperTooltip1.SetSuperTooltip(CheckMVCAPUV, SuperTooltipInfo161)
        CheckMVCAPUV.TabIndex = 222
        CheckMVCAPUV.Text = "0"
        CheckMVCAPUV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckMVCAPUV.UseVisualStyleBackColor = False
        CheckCGPMonOV.Appearance = System.Windows.Forms.Appearance.Button
        CheckCGPMonOV.BackColor = System.Drawing.Color.LightCoral
        CheckCGPMonOV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckCGPMonOV.Location = New System.Drawing.Point(192, 370)
        CheckCGPMonOV.Name = "CheckCGPMonOV"
        CheckCGPMonOV.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo162.BodyText = "When ""1"" allows the clear the alarm_gpi_ov bit is set. This bit clears itself whe" & _
            "n the alarm_gpi_ov bit is cleared."
        SuperTooltipInfo162.HeaderText = "GPI Overvoltage Clear Button"
        Me.SuperTooltip1.SetSuperTooltip(CheckCGPMonOV, SuperTooltipInfo162)
        CheckCGPMonOV.TabIndex = 239
        CheckCGPMonOV.Text = "0"
        CheckCGPMonOV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckCGPMonOV.UseVisualStyleBackColor = False
        CheckCIINOC.Appearance = System.Windows.Forms.Appearance.Button
        CheckCIINOC.BackColor = System.Drawing.Color.LightCoral
        CheckCIINOC.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckCIINOC.Location = New System.Drawing.Point(192, 181)
        CheckCIINOC.Name = "CheckCIINOC"
        CheckCIINOC.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo163.BodyText = "When ""1"" allows the clear the alarm_iin_oc bit is set. This bit clears itself whe" & _
            "n the alarm_iin_oc bit is cleared."
        SuperTooltipInfo163.HeaderText = "Input Overcurrent Clear Button"
        Me.SuperTooltip1.SetSuperTooltip(CheckCIINOC, SuperTooltipInfo163)
        CheckCIINOC.TabIndex = 208
        CheckCIINOC.Text = "0"
        CheckCIINOC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckCIINOC.UseVisualStyleBackColor = False
        LabelCAPLo.BackColor = System.Drawing.Color.Transparent
        LabelCAPLo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelCAPLo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelCAPLo.Location = New System.Drawing.Point(59, 46)
        LabelCAPLo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelCAPLo.Name = "LabelCAPLo"
        LabelCAPLo.Size = New System.Drawing.Size(132, 27)
        SuperTooltipInfo164.BodyText = "This bit is set when a capacitance low alarm has been triggered."
        SuperTooltipInfo164.HeaderText = "Capacitance Low bit Indicator"
        Me.SuperTooltip1.SetSuperTooltip(LabelCAPLo, SuperTooltipInfo164)
        LabelCAPLo.TabIndex = 192
        LabelCAPLo.Text = "Capacitance Low (0)"
        LabelCAPLo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckCDTHot.Appearance = System.Windows.Forms.Appearance.Button
        CheckCDTHot.BackColor = System.Drawing.Color.LightCoral
        CheckCDTHot.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckCDTHot.Location = New System.Drawing.Point(192, 100)
        CheckCDTHot.Name = "CheckCDTHot"
        CheckCDTHot.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo165.BodyText = "When ""1"" allows the clear the alarm_dtemp_hoti bit is set. This bit clears itself" & _
            " when the alarm_dtemp_hot bit is cleared."
        SuperTooltipInfo165.HeaderText = "Die Temperature Hot  Clear Button"
        Me.SuperTooltip1.SetSuperTooltip(CheckCDTHot, SuperTooltipInfo165)
        CheckCDTHot.TabIndex = 199
        CheckCDTHot.Text = "0"
        CheckCDTHot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckCDTHot.UseVisualStyleBackColor = False
        CheckMIINOC.Appearance = System.Windows.Forms.Appearance.Button
        CheckMIINOC.BackColor = System.Drawing.Color.LightCoral
        CheckMIINOC.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckMIINOC.Location = New System.Drawing.Point(7, 181)
        CheckMIINOC.Name = "CheckMIINOC"
        CheckMIINOC.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo166.BodyText = "When ""1"" allows the SMBALERT to set when the alarm_iin_oc bit is set. "
        SuperTooltipInfo166.HeaderText = "Input Overcurrent Mask Button"
        Me.SuperTooltip1.SetSuperTooltip(CheckMIINOC, SuperTooltipInfo166)
        CheckMIINOC.TabIndex = 206
        CheckMIINOC.Text = "0"
        CheckMIINOC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckMIINOC.UseVisualStyleBackColor = False
        CheckCESRHi.Appearance = System.Windows.Forms.Appearance.Button
        CheckCESRHi.BackColor = System.Drawing.Color.LightCoral
        CheckCESRHi.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckCESRHi.Location = New System.Drawing.Point(192, 73)
        CheckCESRHi.Name = "CheckCESRHi"
        CheckCESRHi.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo167.BodyText = "When ""1"" allows the clear the alarm_esr_hi bit is set. This bit clears itself whe" & _
            "n the alarm_esr_hi bit is cleared."
        SuperTooltipInfo167.HeaderText = "ESR High Clear Button"
        Me.SuperTooltip1.SetSuperTooltip(CheckCESRHi, SuperTooltipInfo167)
        CheckCESRHi.TabIndex = 196
        CheckCESRHi.Text = "0"
        CheckCESRHi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckCESRHi.UseVisualStyleBackColor = False
        CheckMVCAPOV.Appearance = System.Windows.Forms.Appearance.Button
        CheckMVCAPOV.BackColor = System.Drawing.Color.LightCoral
        CheckMVCAPOV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckMVCAPOV.Location = New System.Drawing.Point(7, 262)
        CheckMVCAPOV.Name = "CheckMVCAPOV"
        CheckMVCAPOV.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo168.BodyText = "When ""1"" allows the SMBALERT to set when the alarm_vcap_ov bit is set. "
        SuperTooltipInfo168.HeaderText = "VCAP Overvoltage Mask Button"
        Me.SuperTooltip1.SetSuperTooltip(CheckMVCAPOV, SuperTooltipInfo168)
        CheckMVCAPOV.TabIndex = 216
        CheckMVCAPOV.Text = "0"
        CheckMVCAPOV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckMVCAPOV.UseVisualStyleBackColor = False
        CheckMCAPUV.Appearance = System.Windows.Forms.Appearance.Button
        CheckMCAPUV.BackColor = System.Drawing.Color.LightCoral
        CheckMCAPUV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckMCAPUV.Location = New System.Drawing.Point(7, 451)
        CheckMCAPUV.Name = "CheckMCAPUV"
        CheckMCAPUV.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo169.BodyText = "When ""1"" allows the SMBALERT to set when the alarm_cap_uv bit is set. "
        SuperTooltipInfo169.HeaderText = "CAPx pin Undervoltage Mask Button"
        Me.SuperTooltip1.SetSuperTooltip(CheckMCAPUV, SuperTooltipInfo169)
        CheckMCAPUV.TabIndex = 246
        CheckMCAPUV.Text = "0"
        CheckMCAPUV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckMCAPUV.UseVisualStyleBackColor = False
        CheckCVINUV.Appearance = System.Windows.Forms.Appearance.Button
        CheckCVINUV.BackColor = System.Drawing.Color.LightCoral
        CheckCVINUV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckCVINUV.Location = New System.Drawing.Point(192, 343)
        CheckCVINUV.Name = "CheckCVINUV"
        CheckCVINUV.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo170.BodyText = "When ""1"" allows the clear the alarm_vin_uv bit is set. This bit clears itself whe" & _
            "n the alarm_vin_uv bit is cleared."
        SuperTooltipInfo170.HeaderText = "VIN undervoltage Clear Button"
        Me.SuperTooltip1.SetSuperTooltip(CheckCVINUV, SuperTooltipInfo170)
        CheckCVINUV.TabIndex = 236
        CheckCVINUV.Text = "0"
        CheckCVINUV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckCVINUV.UseVisualStyleBackColor = False
        CheckMGPMonUV.Appearance = System.Windows.Forms.Appearance.Button
        CheckMGPMonUV.BackColor = System.Drawing.Color.LightCoral
        CheckMGPMonUV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckMGPMonUV.Location = New System.Drawing.Point(7, 397)
        CheckMGPMonUV.Name = "CheckMGPMonUV"
        CheckMGPMonUV.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo171.BodyText = "When ""1"" allows the SMBALERT to set when the alarm_gpi_uv bit is set. "
        SuperTooltipInfo171.HeaderText = "GPI Undervoltage Mask Button"
        Me.SuperTooltip1.SetSuperTooltip(CheckMGPMonUV, SuperTooltipInfo171)
        CheckMGPMonUV.TabIndex = 240
        CheckMGPMonUV.Text = "0"
        CheckMGPMonUV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckMGPMonUV.UseVisualStyleBackColor = False
        CheckMVOUTOV.Appearance = System.Windows.Forms.Appearance.Button
        CheckMVOUTOV.BackColor = System.Drawing.Color.LightCoral
        CheckMVOUTOV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckMVOUTOV.Location = New System.Drawing.Point(7, 208)
        CheckMVOUTOV.Name = "CheckMVOUTOV"
        CheckMVOUTOV.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo172.BodyText = "When ""1"" allows the SMBALERT to set when the alarm_vout_ov bit is set. "
        SuperTooltipInfo172.HeaderText = "VOUT Overvoltage Mask Button "
        Me.SuperTooltip1.SetSuperTooltip(CheckMVOUTOV, SuperTooltipInfo172)
        CheckMVOUTOV.TabIndex = 209
        CheckMVOUTOV.Text = "0"
        CheckMVOUTOV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckMVOUTOV.UseVisualStyleBackColor = False
        CheckMCAPLo.Appearance = System.Windows.Forms.Appearance.Button
        CheckMCAPLo.BackColor = System.Drawing.Color.LightCoral
        CheckMCAPLo.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckMCAPLo.Location = New System.Drawing.Point(7, 46)
        CheckMCAPLo.Name = "CheckMCAPLo"
        CheckMCAPLo.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo173.BodyText = "When ""1"" allows the SMBALERT to set when the alarm_cap_lo bit is set. "
        SuperTooltipInfo173.HeaderText = "Capacitance Low Mask Button"
        Me.SuperTooltip1.SetSuperTooltip(CheckMCAPLo, SuperTooltipInfo173)
        CheckMCAPLo.TabIndex = 188
        CheckMCAPLo.Text = "0"
        CheckMCAPLo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckMCAPLo.UseVisualStyleBackColor = False
        CheckMDTCold.Appearance = System.Windows.Forms.Appearance.Button
        CheckMDTCold.BackColor = System.Drawing.Color.LightCoral
        CheckMDTCold.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckMDTCold.Location = New System.Drawing.Point(7, 127)
        CheckMDTCold.Name = "CheckMDTCold"
        CheckMDTCold.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo174.BodyText = "When ""1"" allows the SMBALERT to set when the alarm_dtemp_cold bit is set. "
        SuperTooltipInfo174.HeaderText = "Die Temperature Cold Mask Button"
        Me.SuperTooltip1.SetSuperTooltip(CheckMDTCold, SuperTooltipInfo174)
        CheckMDTCold.TabIndex = 200
        CheckMDTCold.Text = "0"
        CheckMDTCold.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckMDTCold.UseVisualStyleBackColor = False
        CheckCICUC.Appearance = System.Windows.Forms.Appearance.Button
        CheckCICUC.BackColor = System.Drawing.Color.LightCoral
        CheckCICUC.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckCICUC.Location = New System.Drawing.Point(192, 154)
        CheckCICUC.Name = "CheckCICUC"
        CheckCICUC.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo175.BodyText = "When ""1"" allows the clear the alarm_ichg_uc bit is set. This bit clears itself wh" & _
            "en the alarm_ichg_uc bit is cleared."
        SuperTooltipInfo175.HeaderText = "Charger Undercurrent Clear Button"
        Me.SuperTooltip1.SetSuperTooltip(CheckCICUC, SuperTooltipInfo175)
        CheckCICUC.TabIndex = 205
        CheckCICUC.Text = "0"
        CheckCICUC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckCICUC.UseVisualStyleBackColor = False
        LabelESRHi.BackColor = System.Drawing.Color.Transparent
        LabelESRHi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelESRHi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelESRHi.Location = New System.Drawing.Point(59, 73)
        LabelESRHi.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelESRHi.Name = "LabelESRHi"
        LabelESRHi.Size = New System.Drawing.Size(132, 27)
        SuperTooltipInfo176.BodyText = "This bit is set when an ESR high alarm has been triggered."
        SuperTooltipInfo176.HeaderText = "ESR High bit Indicator"
        Me.SuperTooltip1.SetSuperTooltip(LabelESRHi, SuperTooltipInfo176)
        LabelESRHi.TabIndex = 195
        LabelESRHi.Text = "ESR High (0)"
        LabelESRHi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckCVOUTUV.Appearance = System.Windows.Forms.Appearance.Button
        CheckCVOUTUV.BackColor = System.Drawing.Color.LightCoral
        CheckCVOUTUV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckCVOUTUV.Location = New System.Drawing.Point(192, 235)
        CheckCVOUTUV.Name = "CheckCVOUTUV"
        CheckCVOUTUV.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo177.BodyText = "When ""1"" allows the clear the alarm_vout_uv bit is set. This bit clears itself wh" & _
            "en the alarm_vout_uv bit is cleared."
        SuperTooltipInfo177.HeaderText = "VOUT Undervoltage Clear Button"
        Me.SuperTooltip1.SetSuperTooltip(CheckCVOUTUV, SuperTooltipInfo177)
        CheckCVOUTUV.TabIndex = 214
        CheckCVOUTUV.Text = "0"
        CheckCVOUTUV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckCVOUTUV.UseVisualStyleBackColor = False
        CheckCCapOV.Appearance = System.Windows.Forms.Appearance.Button
        CheckCCapOV.BackColor = System.Drawing.Color.LightCoral
        CheckCCapOV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckCCapOV.Location = New System.Drawing.Point(192, 424)
        CheckCCapOV.Name = "CheckCCapOV"
        CheckCCapOV.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo178.BodyText = "When ""1"" allows the clear the alarm_cap_ov bit is set. This bit clears itself whe" & _
            "n the alarm_cap_ov bit is cleared."
        SuperTooltipInfo178.HeaderText = "CAPx pin Overvoltage Clear Button"
        Me.SuperTooltip1.SetSuperTooltip(CheckCCapOV, SuperTooltipInfo178)
        CheckCCapOV.TabIndex = 245
        CheckCCapOV.Text = "0"
        CheckCCapOV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckCCapOV.UseVisualStyleBackColor = False
        LabelVINUV.BackColor = System.Drawing.Color.Transparent
        LabelVINUV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelVINUV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelVINUV.Location = New System.Drawing.Point(59, 343)
        LabelVINUV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelVINUV.Name = "LabelVINUV"
        LabelVINUV.Size = New System.Drawing.Size(132, 27)
        SuperTooltipInfo179.BodyText = "This bit is set when a vin undervoltage alarm has been triggered."
        SuperTooltipInfo179.HeaderText = "VIN undervoltage bit Indicator"
        Me.SuperTooltip1.SetSuperTooltip(LabelVINUV, SuperTooltipInfo179)
        LabelVINUV.TabIndex = 234
        LabelVINUV.Text = "VIN UV (0)"
        LabelVINUV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LabelGPIUV.BackColor = System.Drawing.Color.Transparent
        LabelGPIUV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelGPIUV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelGPIUV.Location = New System.Drawing.Point(59, 397)
        LabelGPIUV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelGPIUV.Name = "LabelGPIUV"
        LabelGPIUV.Size = New System.Drawing.Size(132, 27)
        SuperTooltipInfo180.BodyText = "This bit is set when a GPI undervoltage alarm has been triggered."
        SuperTooltipInfo180.HeaderText = "GPI Undervoltage bit Indicator"
        Me.SuperTooltip1.SetSuperTooltip(LabelGPIUV, SuperTooltipInfo180)
        LabelGPIUV.TabIndex = 241
        LabelGPIUV.Text = "GPI UV (0)"
        LabelGPIUV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LabelVOUTOV.BackColor = System.Drawing.Color.Transparent
        LabelVOUTOV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelVOUTOV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelVOUTOV.Location = New System.Drawing.Point(59, 208)
        LabelVOUTOV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelVOUTOV.Name = "LabelVOUTOV"
        LabelVOUTOV.Size = New System.Drawing.Size(132, 27)
        SuperTooltipInfo181.BodyText = "This bit is set when a vout overvoltage alarm has been triggered."
        SuperTooltipInfo181.HeaderText = "VOUT Overvoltage bit Indicator"
        Me.SuperTooltip1.SetSuperTooltip(LabelVOUTOV, SuperTooltipInfo181)
        LabelVOUTOV.TabIndex = 210
        LabelVOUTOV.Text = "VOUT OV (0)"
        LabelVOUTOV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckCVCAPUV.Appearance = System.Windows.Forms.Appearance.Button
        CheckCVCAPUV.BackColor = System.Drawing.Color.LightCoral
        CheckCVCAPUV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckCVCAPUV.Location = New System.Drawing.Point(192, 289)
        CheckCVCAPUV.Name = "CheckCVCAPUV"
        CheckCVCAPUV.Size = New System.Drawing.Size(51, 27)
    End Sub

End Class
