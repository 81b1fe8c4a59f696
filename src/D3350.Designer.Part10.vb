Partial Class D3350
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(D3350))
        Dim SuperTooltipInfo41 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo42 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo43 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo44 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo45 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo46 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo47 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo48 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo49 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo50 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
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
        Dim SuperTooltipInfo1 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo2 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo3 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        SuperTooltipInfo41.BodyText = "When ""1"" allows the clear the alarm_vcap_uv bit is set. This bit clears itself when the alarm_vcap_uv bit is cleared."
        SuperTooltipInfo41.HeaderText = "VCAP Undervoltage Clear Button"
        Me.SuperTooltip1.SetSuperTooltip(Me.CheckCVCAPUV, SuperTooltipInfo41)
        Me.CheckCVCAPUV.TabIndex = 224
        Me.CheckCVCAPUV.Text = "0"
        Me.CheckCVCAPUV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckCVCAPUV.UseVisualStyleBackColor = False
        Me.LabelDTCold.BackColor = System.Drawing.Color.Transparent
        Me.LabelDTCold.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelDTCold.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDTCold.Location = New System.Drawing.Point(59, 127)
        Me.LabelDTCold.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelDTCold.Name = "LabelDTCold"
        Me.LabelDTCold.Size = New System.Drawing.Size(132, 27)
        SuperTooltipInfo42.BodyText = "This bit is set when a die temperature cold alarm has been triggered."
        SuperTooltipInfo42.HeaderText = "Die Temperature Cold bit Indicator"
        Me.SuperTooltip1.SetSuperTooltip(Me.LabelDTCold, SuperTooltipInfo42)
        Me.LabelDTCold.TabIndex = 201
        Me.LabelDTCold.Text = "Die Temp Cold (0)"
        Me.LabelDTCold.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelICUC.BackColor = System.Drawing.Color.Transparent
        Me.LabelICUC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelICUC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelICUC.Location = New System.Drawing.Point(59, 154)
        Me.LabelICUC.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelICUC.Name = "LabelICUC"
        Me.LabelICUC.Size = New System.Drawing.Size(132, 27)
        SuperTooltipInfo43.BodyText = "This bit is set when a charge undercurrent  alarm has been triggered."
        SuperTooltipInfo43.HeaderText = "Charger Undercurrent bit Indicator"
        Me.SuperTooltip1.SetSuperTooltip(Me.LabelICUC, SuperTooltipInfo43)
        Me.LabelICUC.TabIndex = 204
        Me.LabelICUC.Text = "Chrg UC (0)"
        Me.LabelICUC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(76, 25)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(99, 18)
        Me.Label5.TabIndex = 189
        Me.Label5.Text = "ALARM (Bit)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.LabelVCAPUV.BackColor = System.Drawing.Color.Transparent
        Me.LabelVCAPUV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelVCAPUV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVCAPUV.Location = New System.Drawing.Point(59, 289)
        Me.LabelVCAPUV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelVCAPUV.Name = "LabelVCAPUV"
        Me.LabelVCAPUV.Size = New System.Drawing.Size(132, 27)
        SuperTooltipInfo44.BodyText = "This bit is set when a vcap undervoltage alarm has been triggered."
        SuperTooltipInfo44.HeaderText = "VCAP Undervoltage bit Indicator"
        Me.SuperTooltip1.SetSuperTooltip(Me.LabelVCAPUV, SuperTooltipInfo44)
        Me.LabelVCAPUV.TabIndex = 223
        Me.LabelVCAPUV.Text = "VCAP UV (0)"
        Me.LabelVCAPUV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelVOUTUV.BackColor = System.Drawing.Color.Transparent
        Me.LabelVOUTUV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelVOUTUV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVOUTUV.Location = New System.Drawing.Point(59, 235)
        Me.LabelVOUTUV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelVOUTUV.Name = "LabelVOUTUV"
        Me.LabelVOUTUV.Size = New System.Drawing.Size(132, 27)
        SuperTooltipInfo45.BodyText = "This bit is set when a vount undervoltage alarm has been triggered."
        SuperTooltipInfo45.HeaderText = "VOUT Undervoltage bit Indicator"
        Me.SuperTooltip1.SetSuperTooltip(Me.LabelVOUTUV, SuperTooltipInfo45)
        Me.LabelVOUTUV.TabIndex = 213
        Me.LabelVOUTUV.Text = "VOUT UV (0)"
        Me.LabelVOUTUV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelCAPOV.BackColor = System.Drawing.Color.Transparent
        Me.LabelCAPOV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCAPOV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCAPOV.Location = New System.Drawing.Point(59, 424)
        Me.LabelCAPOV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelCAPOV.Name = "LabelCAPOV"
        Me.LabelCAPOV.Size = New System.Drawing.Size(132, 27)
        SuperTooltipInfo46.BodyText = "This bit is set when a cap overvoltage alarm has been triggered."
        SuperTooltipInfo46.HeaderText = "CAPx pin Overvoltage bit Indicator"
        Me.SuperTooltip1.SetSuperTooltip(Me.LabelCAPOV, SuperTooltipInfo46)
        Me.LabelCAPOV.TabIndex = 244
        Me.LabelCAPOV.Text = "CAP OV (0)"
        Me.LabelCAPOV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMESRHi.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMESRHi.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMESRHi.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMESRHi.Location = New System.Drawing.Point(7, 73)
        Me.CheckMESRHi.Name = "CheckMESRHi"
        Me.CheckMESRHi.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo47.BodyText = "When ""1"" allows the SMBALERT to set when the alarm_esr_hi bit is set. "
        SuperTooltipInfo47.HeaderText = "ESR High Mask Button"
        Me.SuperTooltip1.SetSuperTooltip(Me.CheckMESRHi, SuperTooltipInfo47)
        Me.CheckMESRHi.TabIndex = 194
        Me.CheckMESRHi.Text = "0"
        Me.CheckMESRHi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMESRHi.UseVisualStyleBackColor = False
        Me.LabelVINOV.BackColor = System.Drawing.Color.Transparent
        Me.LabelVINOV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelVINOV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVINOV.Location = New System.Drawing.Point(59, 316)
        Me.LabelVINOV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelVINOV.Name = "LabelVINOV"
        Me.LabelVINOV.Size = New System.Drawing.Size(132, 27)
        SuperTooltipInfo48.BodyText = "This bit is set when a vin overvoltage alarm has been triggered."
        SuperTooltipInfo48.HeaderText = "VIN Overvoltage bit Indicator"
        Me.SuperTooltip1.SetSuperTooltip(Me.LabelVINOV, SuperTooltipInfo48)
        Me.LabelVINOV.TabIndex = 228
        Me.LabelVINOV.Text = "VIN OV (0)"
        Me.LabelVINOV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckCGPMonUV.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckCGPMonUV.BackColor = System.Drawing.Color.LightCoral
        Me.CheckCGPMonUV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCGPMonUV.Location = New System.Drawing.Point(192, 397)
        Me.CheckCGPMonUV.Name = "CheckCGPMonUV"
        Me.CheckCGPMonUV.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo49.BodyText = "When ""1"" allows the clear the alarm_gpi_uv bit is set. This bit clears itself when the alarm_gpi_uv bit is cleared."
        SuperTooltipInfo49.HeaderText = "GPI Undervoltage Clear Button"
        Me.SuperTooltip1.SetSuperTooltip(Me.CheckCGPMonUV, SuperTooltipInfo49)
        Me.CheckCGPMonUV.TabIndex = 242
        Me.CheckCGPMonUV.Text = "0"
        Me.CheckCGPMonUV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckCGPMonUV.UseVisualStyleBackColor = False
        Me.CheckCVOUTOV.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckCVOUTOV.BackColor = System.Drawing.Color.LightCoral
        Me.CheckCVOUTOV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCVOUTOV.Location = New System.Drawing.Point(192, 208)
        Me.CheckCVOUTOV.Name = "CheckCVOUTOV"
        Me.CheckCVOUTOV.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo50.BodyText = "When ""1"" allows the clear the alarm_vout_ov bit is set. This bit clears itself when the alarm_vout_ov bit is cleared."
        SuperTooltipInfo50.HeaderText = "VOUT Overvoltage Clear Button"
        Me.SuperTooltip1.SetSuperTooltip(Me.CheckCVOUTOV, SuperTooltipInfo50)
        Me.CheckCVOUTOV.TabIndex = 211
        Me.CheckCVOUTOV.Text = "0"
        Me.CheckCVOUTOV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckCVOUTOV.UseVisualStyleBackColor = False
        Me.CheckMVINUV.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMVINUV.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMVINUV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMVINUV.Location = New System.Drawing.Point(7, 343)
        Me.CheckMVINUV.Name = "CheckMVINUV"
        Me.CheckMVINUV.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo51.BodyText = "When ""1"" allows the SMBALERT to set when the alarm_vin_uv bit is set. "
        SuperTooltipInfo51.HeaderText = "VIN undervoltage Mask Button"
        Me.SuperTooltip1.SetSuperTooltip(Me.CheckMVINUV, SuperTooltipInfo51)
        Me.CheckMVINUV.TabIndex = 232
        Me.CheckMVINUV.Text = "0"
        Me.CheckMVINUV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMVINUV.UseVisualStyleBackColor = False
        Me.CheckCVINOV.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckCVINOV.BackColor = System.Drawing.Color.LightCoral
        Me.CheckCVINOV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCVINOV.Location = New System.Drawing.Point(192, 316)
        Me.CheckCVINOV.Name = "CheckCVINOV"
        Me.CheckCVINOV.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo52.BodyText = "When ""1"" allows the clear the alarm_vin_ov bit is set. This bit clears itself when the alarm_vin_ov bit is cleared."
        SuperTooltipInfo52.HeaderText = "VIN Overvoltage Clear Button"
        Me.SuperTooltip1.SetSuperTooltip(Me.CheckCVINOV, SuperTooltipInfo52)
        Me.CheckCVINOV.TabIndex = 229
        Me.CheckCVINOV.Text = "0"
        Me.CheckCVINOV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckCVINOV.UseVisualStyleBackColor = False
        Me.CheckCDTCold.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckCDTCold.BackColor = System.Drawing.Color.LightCoral
        Me.CheckCDTCold.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCDTCold.Location = New System.Drawing.Point(192, 127)
        Me.CheckCDTCold.Name = "CheckCDTCold"
        Me.CheckCDTCold.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo53.BodyText = "When ""1"" allows the clear the alarm_dtemp_cold bit is set. This bit clears itself when the alarm_dtemp_cold bit is cleared."
        SuperTooltipInfo53.HeaderText = "Die Temperature Cold Clear Button"
        Me.SuperTooltip1.SetSuperTooltip(Me.CheckCDTCold, SuperTooltipInfo53)
        Me.CheckCDTCold.TabIndex = 202
        Me.CheckCDTCold.Text = "0"
        Me.CheckCDTCold.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckCDTCold.UseVisualStyleBackColor = False
        Me.CheckMICUC.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMICUC.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMICUC.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMICUC.Location = New System.Drawing.Point(7, 154)
        Me.CheckMICUC.Name = "CheckMICUC"
        Me.CheckMICUC.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo54.BodyText = "When ""1"" allows the SMBALERT to set when the alarm_ichg_uc bit is set. "
        SuperTooltipInfo54.HeaderText = "Charger Undercurrent Mask Button"
        Me.SuperTooltip1.SetSuperTooltip(Me.CheckMICUC, SuperTooltipInfo54)
        Me.CheckMICUC.TabIndex = 203
        Me.CheckMICUC.Text = "0"
        Me.CheckMICUC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMICUC.UseVisualStyleBackColor = False
        Me.CheckMVINOV.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMVINOV.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMVINOV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMVINOV.Location = New System.Drawing.Point(7, 316)
        Me.CheckMVINOV.Name = "CheckMVINOV"
        Me.CheckMVINOV.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo55.BodyText = "When ""1"" allows the SMBALERT to set when the alarm_vin_ov bit is set. "
        SuperTooltipInfo55.HeaderText = "VIN Overvoltage Mask Button"
        Me.SuperTooltip1.SetSuperTooltip(Me.CheckMVINOV, SuperTooltipInfo55)
        Me.CheckMVINOV.TabIndex = 226
        Me.CheckMVINOV.Text = "0"
        Me.CheckMVINOV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMVINOV.UseVisualStyleBackColor = False
        Me.CheckCCAPLo.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckCCAPLo.BackColor = System.Drawing.Color.LightCoral
        Me.CheckCCAPLo.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCCAPLo.Location = New System.Drawing.Point(192, 46)
        Me.CheckCCAPLo.Name = "CheckCCAPLo"
        Me.CheckCCAPLo.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo56.BodyText = "When ""1"" allows the clear the alarm_cap_lo bit is set. This bit clears itself when the alarm_cap_lo bit is cleared."
        SuperTooltipInfo56.HeaderText = "Capacitance Low Clear Button"
        Me.SuperTooltip1.SetSuperTooltip(Me.CheckCCAPLo, SuperTooltipInfo56)
        Me.CheckCCAPLo.TabIndex = 193
        Me.CheckCCAPLo.Text = "0"
        Me.CheckCCAPLo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckCCAPLo.UseVisualStyleBackColor = False
        Me.CheckMVOUTUV.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMVOUTUV.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMVOUTUV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMVOUTUV.Location = New System.Drawing.Point(7, 235)
        Me.CheckMVOUTUV.Name = "CheckMVOUTUV"
        Me.CheckMVOUTUV.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo57.BodyText = "When ""1"" allows the SMBALERT to set when the alarm_vout_uv bit is set. "
        SuperTooltipInfo57.HeaderText = "VOUT Undervoltage Mask Button"
        Me.SuperTooltip1.SetSuperTooltip(Me.CheckMVOUTUV, SuperTooltipInfo57)
        Me.CheckMVOUTUV.TabIndex = 212
        Me.CheckMVOUTUV.Text = "0"
        Me.CheckMVOUTUV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMVOUTUV.UseVisualStyleBackColor = False
        Me.CheckMCAPOV.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMCAPOV.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMCAPOV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMCAPOV.Location = New System.Drawing.Point(7, 424)
        Me.CheckMCAPOV.Name = "CheckMCAPOV"
        Me.CheckMCAPOV.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo58.BodyText = "When ""1"" allows the SMBALERT to set when the alarm_cap_ov bit is set. "
        SuperTooltipInfo58.HeaderText = "CAPx pin Overvoltage Mask Button"
        Me.SuperTooltip1.SetSuperTooltip(Me.CheckMCAPOV, SuperTooltipInfo58)
        Me.CheckMCAPOV.TabIndex = 243
        Me.CheckMCAPOV.Text = "0"
        Me.CheckMCAPOV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMCAPOV.UseVisualStyleBackColor = False
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(194, 23)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 20)
        Me.Label3.TabIndex = 190
        Me.Label3.Text = "Clear"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CheckMESRLowQ.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMESRLowQ.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMESRLowQ.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMESRLowQ.Location = New System.Drawing.Point(59, 576)
        Me.CheckMESRLowQ.Name = "CheckMESRLowQ"
        Me.CheckMESRLowQ.Size = New System.Drawing.Size(51, 27)
        Me.CheckMESRLowQ.TabIndex = 212
        Me.CheckMESRLowQ.Text = "0"
        Me.CheckMESRLowQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMESRLowQ.UseVisualStyleBackColor = False
        Me.CheckMESRLowQ.Visible = False
        Me.LabelESRLowQor.BackColor = System.Drawing.Color.Transparent
        Me.LabelESRLowQor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelESRLowQor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelESRLowQor.Location = New System.Drawing.Point(111, 576)
        Me.LabelESRLowQor.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelESRLowQor.Name = "LabelESRLowQor"
        Me.LabelESRLowQor.Size = New System.Drawing.Size(110, 27)
        Me.LabelESRLowQor.TabIndex = 213
        Me.LabelESRLowQor.Text = "ESR Low Qual (0)"
        Me.LabelESRLowQor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelESRLowQor.Visible = False
        Me.superTabItem15.AttachedControl = Me.superTabControlPanel15
        Me.superTabItem15.CloseButtonVisible = False
        Me.superTabItem15.GlobalItem = False
        Me.superTabItem15.Name = "superTabItem15"
        Me.superTabItem15.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Orange
        Me.superTabItem15.Text = "Monitor Status/Alarms"
        Me.LabelMeasuring.BackColor = System.Drawing.Color.PaleGreen
        Me.LabelMeasuring.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelMeasuring.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMeasuring.Location = New System.Drawing.Point(273, 171)
        Me.LabelMeasuring.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelMeasuring.Name = "LabelMeasuring"
        Me.LabelMeasuring.Size = New System.Drawing.Size(121, 36)
        SuperTooltipInfo59.BodyText = "Displays the status of the CAP measurement:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pending" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "In Process" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CAP Failed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CAP Done"
        SuperTooltipInfo59.FooterVisible = False
        SuperTooltipInfo59.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.LabelMeasuring, SuperTooltipInfo59)
        Me.LabelMeasuring.TabIndex = 390
        Me.LabelMeasuring.Text = "--"
        Me.LabelMeasuring.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelMeasuring.Visible = False
        Me.Label1.BackColor = System.Drawing.Color.Silver
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(265, 235)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(77, 60)
        Me.Label1.TabIndex = 489
        Me.Label1.Text = "Number of Caps Selected"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ReadStatButton.BackColor = System.Drawing.SystemColors.Control
        Me.ReadStatButton.Location = New System.Drawing.Point(24, 624)
        Me.ReadStatButton.Margin = New System.Windows.Forms.Padding(2)
        Me.ReadStatButton.Name = "ReadStatButton"
        Me.ReadStatButton.Size = New System.Drawing.Size(86, 44)
        SuperTooltipInfo60.BodyText = "Reads the values in the ADC and Status Registers and checks the SMBALERT pin"
        SuperTooltipInfo60.FooterVisible = False
        SuperTooltipInfo60.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.ReadStatButton, SuperTooltipInfo60)
        Me.ReadStatButton.TabIndex = 492
        Me.ReadStatButton.Text = "Read" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Values"
        Me.ReadStatButton.UseVisualStyleBackColor = True
        Me.CheckUpdateEN.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckUpdateEN.BackColor = System.Drawing.Color.LightCoral
        Me.CheckUpdateEN.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckUpdateEN.Location = New System.Drawing.Point(115, 624)
        Me.CheckUpdateEN.Name = "CheckUpdateEN"
        Me.CheckUpdateEN.Size = New System.Drawing.Size(86, 44)
        SuperTooltipInfo61.FooterVisible = False
        SuperTooltipInfo61.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.CheckUpdateEN, SuperTooltipInfo61)
        Me.CheckUpdateEN.TabIndex = 491
        Me.CheckUpdateEN.Text = "Auto Update Disabled"
        Me.CheckUpdateEN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckUpdateEN.UseVisualStyleBackColor = False
        Me.LabelAlarm.BackColor = System.Drawing.Color.PaleGreen
        Me.LabelAlarm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelAlarm.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAlarm.Location = New System.Drawing.Point(282, 390)
        Me.LabelAlarm.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelAlarm.Name = "LabelAlarm"
        Me.LabelAlarm.Size = New System.Drawing.Size(102, 63)
        SuperTooltipInfo1.BodyText = "Detects if the SMBALERT pin is low"
        SuperTooltipInfo1.FooterVisible = False
        SuperTooltipInfo1.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.LabelAlarm, SuperTooltipInfo1)
        Me.LabelAlarm.TabIndex = 494
        Me.LabelAlarm.Text = "No SMBALERT Detected"
        Me.LabelAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdSMBUS.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSMBUS.Location = New System.Drawing.Point(282, 470)
        Me.cmdSMBUS.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdSMBUS.Name = "cmdSMBUS"
        Me.cmdSMBUS.Size = New System.Drawing.Size(102, 64)
        SuperTooltipInfo2.BodyText = "Sends an Alert Response Address and allows the LTC3350 to respond and clear the SMBALERT"
        SuperTooltipInfo2.FooterVisible = False
        SuperTooltipInfo2.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.cmdSMBUS, SuperTooltipInfo2)
        Me.cmdSMBUS.TabIndex = 495
        Me.cmdSMBUS.Text = "Clear" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SMBUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ALERT"
        Me.cmdSMBUS.UseVisualStyleBackColor = True
        Me.Label129.BackColor = System.Drawing.Color.Silver
        Me.Label129.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label129.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label129.Location = New System.Drawing.Point(275, 65)
        Me.Label129.Name = "Label129"
        Me.Label129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label129.Size = New System.Drawing.Size(117, 51)
        Me.Label129.TabIndex = 496
        Me.Label129.Text = "CAP and ESR Measurement"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SuperTooltip1
        '
        Me.SuperTooltip1.DefaultTooltipSettings = SuperTooltipInfo3
        Me.SuperTooltip1.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        '
        'D3350
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1038, 697)
        Me.Controls.Add(Me.UpdateButton)
        Me.Controls.Add(Me.Label129)
        Me.Controls.Add(Me.cmdSMBUS)
        Me.Controls.Add(Me.LabelAlarm)
        Me.Controls.Add(Me.ReadStatButton)
        Me.Controls.Add(Me.CheckUpdateEN)
        Me.Controls.Add(Me.NumCap)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabelMeasuring)
        Me.Controls.Add(Me.ReadAllButton)
        Me.Controls.Add(Me.superTabControl4)
        Me.Controls.Add(Me.DTempREAD)
        Me.Controls.Add(Me.MDTemp)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.CheckStartCAPESR)
        Me.Controls.Add(Me.ICHRGREAD)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.MICHRG)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.IINREAD)
        Me.Controls.Add(Me.MIIN)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.LabelBstCI)
        Me.Controls.Add(Me.VOUTREAD)
        Me.Controls.Add(Me.cmdQSView)
        Me.Controls.Add(Me.MVOUT)
        Me.Controls.Add(Me.Logo)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.CAPRead)
        Me.Controls.Add(Me.VCAPREAD)
        Me.Controls.Add(Me.Label97)
        Me.Controls.Add(Me.MVCAP)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.MCAP)
        Me.Controls.Add(Me.VINREAD)
        Me.Controls.Add(Me.MVIN)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.MESR)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.ESRRead)
        Me.Controls.Add(Me.GPMonREAD)
        Me.Controls.Add(Me.MGPMon)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.MCAP1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.CAP1READ)
        Me.Controls.Add(Me.CAP4READ)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.MCAP4)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.MCAP2)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.CAP2READ)
        Me.Controls.Add(Me.CAP3READ)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.MCAP3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.WriteStopButton)
        Me.Controls.Add(Me.ReadSelectedButton)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label24)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 25)
        Me.MaximumSize = New System.Drawing.Size(1500, 829)
        Me.Name = "D3350"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LTC3350"
        CType(Me.Logo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.superTabControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.superTabControl4.ResumeLayout(False)
        Me.superTabControlPanel4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.superTabControlPanel17.ResumeLayout(False)
        Me.superTabControlPanel17.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.superTabControlPanel26.ResumeLayout(False)
        Me.superTabControlPanel26.PerformLayout()
        Me.superTabControlPanel15.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
