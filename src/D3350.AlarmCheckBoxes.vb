' Keeps the alarm, monitor and control checkboxes of the form in step with four-hex-digit register
' strings held in text boxes, and turns the user's checkbox toggles back into register updates.
' The Update…Buttons methods split a string such as CAlarmRead.Text into a high byte (characters
' 1–2) and a low byte (characters 3–4), test named bit masks against them, then set each box's
' Checked state and a green or coral color. Whenever Checked actually changes, the box's
' CheckedChanged handler runs at once: it writes "1" or "0" into the box text, calls
' UpdateM_AlarmReg or UpdateC_AlarmReg, paints the box goldenrod and may call
' WriteStopButton_Click when CheckUpdateEN is checked. The Update methods assign BackColor after
' Checked, so their color replaces the handler's goldenrod, while a box the user clicked stays
' goldenrod until the next repaint. A separate handler derives the read address from the chosen
' write address.
Partial Public Class D3350
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Repaints the sixteen C alarm boxes from CAlarmRead.Text. A set bit gives checked and green.
    ''' A clear bit on a box that is still checked is treated as an alarm that has gone away: the
    ''' box is unchecked, left green and ClearCAlarmColors is raised. A clear bit on an unchecked
    ''' box gives coral. Green therefore means the bit is set now or was set at the previous
    ''' refresh.
    ''' </summary>
    Private Sub UpdateCAlarmButtons()
        Dim ReadReg As Byte
        ' Mid takes characters 1–2, the high-order byte of the four-digit word, so "3C0F" gives
        ' &H3C = 60 here and "0F" = 15 later. Non-hex characters make Convert.ToByte throw a
        ' FormatException, and no box is updated after that point.
        ReadReg = Convert.ToByte(Mid(CAlarmRead.Text, 1, 2), 16)
        ' Comparing the masked value with the mask itself means every bit in the mask must be set,
        ' not just one of them.
        If ((ReadReg And cap_lo) = cap_lo) Then
            ' If the box was unchecked, this raises CheckCCAPLo_CheckedChanged, which can call
            ' WriteStopButton_Click before the next line runs. If the box was already checked,
            ' nothing is raised.
            CheckCCAPLo.Checked = True
            ' Assigned after Checked on purpose, so it overrides the goldenrod the handler just
            ' applied.
            CheckCCAPLo.BackColor = Color.PaleGreen
        ElseIf CheckCCAPLo.Checked = True Then 'Faulted and cleared
            ' Unchecking raises the handler, which skips the write for an unchecked box and only
            ' refreshes the register and the text.
            CheckCCAPLo.Checked = False
            ' Kept green rather than coral so the operator can still see which alarm had fired.
            CheckCCAPLo.BackColor = Color.PaleGreen
            ' This method only ever sets the flag to True and never resets it, so a single dropped
            ' bit among the sixteen is enough to leave it raised.
            ClearCAlarmColors = True
        Else
            ' Bit clear now and box already clear: the steady "no alarm" state.
            CheckCCAPLo.BackColor = Color.LightCoral
        End If

        ' The seven blocks below repeat the same three-way test for the other high-byte masks,
        ' each with its own box.
        If ((ReadReg And esr_hi) = esr_hi) Then
            CheckCESRHi.Checked = True
            CheckCESRHi.BackColor = Color.PaleGreen
        ElseIf CheckCESRHi.Checked = True Then 'Faulted and cleared
            CheckCESRHi.Checked = False
            CheckCESRHi.BackColor = Color.PaleGreen
            ClearCAlarmColors = True
        Else
            CheckCESRHi.BackColor = Color.LightCoral
        End If

        ' Same pattern as above; the bit for this box comes from the high byte.
        If ((ReadReg And dtemp_hot) = dtemp_hot) Then
            CheckCDTHot.Checked = True
            CheckCDTHot.BackColor = Color.PaleGreen
        ElseIf CheckCDTHot.Checked = True Then 'Faulted and cleared
            CheckCDTHot.Checked = False
            CheckCDTHot.BackColor = Color.PaleGreen
            ClearCAlarmColors = True
        Else
            CheckCDTHot.BackColor = Color.LightCoral
        End If

        If ((ReadReg And dtemp_cold) = dtemp_cold) Then
            CheckCDTCold.Checked = True
            CheckCDTCold.BackColor = Color.PaleGreen
        ElseIf CheckCDTCold.Checked = True Then 'Faulted and cleared
            CheckCDTCold.Checked = False
            CheckCDTCold.BackColor = Color.PaleGreen
            ClearCAlarmColors = True
        Else
            CheckCDTCold.BackColor = Color.LightCoral
        End If

        ' Same three-way test as above.
        If ((ReadReg And ichrg_uc) = ichrg_uc) Then
            CheckCICUC.Checked = True
            CheckCICUC.BackColor = Color.PaleGreen
        ElseIf CheckCICUC.Checked = True Then 'Faulted and cleared
            CheckCICUC.Checked = False
            CheckCICUC.BackColor = Color.PaleGreen
            ClearCAlarmColors = True
        Else
            CheckCICUC.BackColor = Color.LightCoral
        End If

        If ((ReadReg And iin_oc) = iin_oc) Then
            CheckCIINOC.Checked = True
            CheckCIINOC.BackColor = Color.PaleGreen
        ElseIf CheckCIINOC.Checked = True Then 'Faulted and cleared
            CheckCIINOC.Checked = False
            CheckCIINOC.BackColor = Color.PaleGreen
            ClearCAlarmColors = True
        Else
            CheckCIINOC.BackColor = Color.LightCoral
        End If

        ' The last two high-byte masks; after them ReadReg is overwritten with the low byte.
        If ((ReadReg And vout_ov) = vout_ov) Then
            CheckCVOUTOV.Checked = True
            CheckCVOUTOV.BackColor = Color.PaleGreen
        ElseIf CheckCVOUTOV.Checked = True Then 'Faulted and cleared
            CheckCVOUTOV.Checked = False
            CheckCVOUTOV.BackColor = Color.PaleGreen
            ClearCAlarmColors = True
        Else
            CheckCVOUTOV.BackColor = Color.LightCoral
        End If

        If ((ReadReg And vout_uv) = vout_uv) Then
            CheckCVOUTUV.Checked = True
            CheckCVOUTUV.BackColor = Color.PaleGreen
        ElseIf CheckCVOUTUV.Checked = True Then 'Faulted and cleared
            CheckCVOUTUV.Checked = False
            CheckCVOUTUV.BackColor = Color.PaleGreen
            ClearCAlarmColors = True
        Else
            CheckCVOUTUV.BackColor = Color.LightCoral
        End If

        ' Reuses ReadReg for characters 3–4. From here on, the masks are tested against the low
        ' byte, so the same mask name would mean a different bit position than above.
        ReadReg = Convert.ToByte(Mid(CAlarmRead.Text, 3, 2), 16)
        ' The eight low-byte blocks follow the same set / faulted-and-cleared / clear rules and
        ' can also raise ClearCAlarmColors.
        If ((ReadReg And vcap_ov) = vcap_ov) Then
            CheckCVCAPOV.Checked = True
            CheckCVCAPOV.BackColor = Color.PaleGreen
        ElseIf CheckCVCAPOV.Checked = True Then 'Faulted and cleared
            CheckCVCAPOV.Checked = False
            CheckCVCAPOV.BackColor = Color.PaleGreen
            ClearCAlarmColors = True
        Else
            CheckCVCAPOV.BackColor = Color.LightCoral
        End If

        If ((ReadReg And vcap_uv) = vcap_uv) Then
            CheckCVCAPUV.Checked = True
            CheckCVCAPUV.BackColor = Color.PaleGreen
        ElseIf CheckCVCAPUV.Checked = True Then 'Faulted and cleared
            CheckCVCAPUV.Checked = False
            CheckCVCAPUV.BackColor = Color.PaleGreen
            ClearCAlarmColors = True
        Else
            CheckCVCAPUV.BackColor = Color.LightCoral
        End If

        ' Same rules for the input-voltage masks.
        If ((ReadReg And vin_ov) = vin_ov) Then
            CheckCVINOV.Checked = True
            CheckCVINOV.BackColor = Color.PaleGreen
        ElseIf CheckCVINOV.Checked = True Then 'Faulted and cleared
            CheckCVINOV.Checked = False
            CheckCVINOV.BackColor = Color.PaleGreen
            ClearCAlarmColors = True
        Else
            CheckCVINOV.BackColor = Color.LightCoral
        End If

        If ((ReadReg And vin_uv) = vin_uv) Then
            CheckCVINUV.Checked = True
            CheckCVINUV.BackColor = Color.PaleGreen
        ElseIf CheckCVINUV.Checked = True Then 'Faulted and cleared
            CheckCVINUV.Checked = False
            CheckCVINUV.BackColor = Color.PaleGreen
            ClearCAlarmColors = True
        Else
            CheckCVINUV.BackColor = Color.LightCoral
        End If

        ' Same rules for the GPI over/under masks, which come from the low byte.
        If ((ReadReg And GPI_ov) = GPI_ov) Then
            CheckCGPMonOV.Checked = True
            CheckCGPMonOV.BackColor = Color.PaleGreen
        ElseIf CheckCGPMonOV.Checked = True Then 'Faulted and cleared
            CheckCGPMonOV.Checked = False
            CheckCGPMonOV.BackColor = Color.PaleGreen
            ClearCAlarmColors = True
        Else
            CheckCGPMonOV.BackColor = Color.LightCoral
        End If

        If ((ReadReg And GPI_uv) = GPI_uv) Then
            CheckCGPMonUV.Checked = True
            CheckCGPMonUV.BackColor = Color.PaleGreen
        ElseIf CheckCGPMonUV.Checked = True Then 'Faulted and cleared
            CheckCGPMonUV.Checked = False
            CheckCGPMonUV.BackColor = Color.PaleGreen
            ClearCAlarmColors = True
        Else
            CheckCGPMonUV.BackColor = Color.LightCoral
        End If

        ' The last two low-byte masks, with the same three outcomes.
        If ((ReadReg And cap_ov) = cap_ov) Then
            CheckCCapOV.Checked = True
            CheckCCapOV.BackColor = Color.PaleGreen
        ElseIf CheckCCapOV.Checked = True Then 'Faulted and cleared
            CheckCCapOV.Checked = False
            CheckCCapOV.BackColor = Color.PaleGreen
            ClearCAlarmColors = True
        Else
            CheckCCapOV.BackColor = Color.LightCoral
        End If

        If ((ReadReg And cap_uv) = cap_uv) Then
            CheckCCAPUV.Checked = True
            CheckCCAPUV.BackColor = Color.PaleGreen
        ElseIf CheckCCAPUV.Checked = True Then 'Faulted and cleared
            CheckCCAPUV.Checked = False
            CheckCCAPUV.BackColor = Color.PaleGreen
            ClearCAlarmColors = True
        Else
            CheckCCAPUV.BackColor = Color.LightCoral
        End If
    End Sub
    ''' <summary>
    ''' Repaints the sixteen M alarm boxes from MAlarmWrite.Text. Unlike the C version, this is a
    ''' plain two-way mapping with no memory of the previous state: set gives checked and green,
    ''' clear gives unchecked and coral.
    ''' </summary>
    Private Sub UpdateMAlarmButtons()
        Dim ReadReg As Byte
        ' Same split as the C method: characters 1–2 are the high byte and 3–4 the low byte, with
        ' the same mask names and the same layout.
        ReadReg = Convert.ToByte(Mid(MAlarmWrite.Text, 1, 2), 16)
        If ((ReadReg And cap_lo) = cap_lo) Then
            ' Any change here raises CheckMCAPLo_CheckedChanged. That handler calls
            ' UpdateM_AlarmReg and, with CheckUpdateEN checked, calls WriteStopButton_Click for
            ' either direction, so repainting can trigger writes.
            CheckMCAPLo.Checked = True
            CheckMCAPLo.BackColor = Color.PaleGreen
        Else
            ' Unchecking also raises the handler, because the M handlers do not look at the new
            ' state before writing.
            CheckMCAPLo.Checked = False
            ' Coral is applied after the handler returns, so it replaces the goldenrod.
            CheckMCAPLo.BackColor = Color.LightCoral
        End If

        If ((ReadReg And esr_hi) = esr_hi) Then
            CheckMESRHi.Checked = True
            CheckMESRHi.BackColor = Color.PaleGreen
        Else
            CheckMESRHi.Checked = False
            CheckMESRHi.BackColor = Color.LightCoral
        End If

        ' Same two-way mapping for the temperature masks.
        If ((ReadReg And dtemp_hot) = dtemp_hot) Then
            CheckMDTHot.Checked = True
            CheckMDTHot.BackColor = Color.PaleGreen
        Else
            CheckMDTHot.Checked = False
            CheckMDTHot.BackColor = Color.LightCoral
        End If

        If ((ReadReg And dtemp_cold) = dtemp_cold) Then
            CheckMDTCold.Checked = True
            CheckMDTCold.BackColor = Color.PaleGreen
        Else
            CheckMDTCold.Checked = False
            CheckMDTCold.BackColor = Color.LightCoral
        End If

        If ((ReadReg And ichrg_uc) = ichrg_uc) Then
            CheckMICUC.Checked = True
            CheckMICUC.BackColor = Color.PaleGreen
        Else
            CheckMICUC.Checked = False
            CheckMICUC.BackColor = Color.LightCoral
        End If

        ' Same mapping; each change still goes through its handler.
        If ((ReadReg And iin_oc) = iin_oc) Then
            CheckMIINOC.Checked = True
            CheckMIINOC.BackColor = Color.PaleGreen
        Else
            CheckMIINOC.Checked = False
            CheckMIINOC.BackColor = Color.LightCoral
        End If

        If ((ReadReg And vout_ov) = vout_ov) Then
            CheckMVOUTOV.Checked = True
            CheckMVOUTOV.BackColor = Color.PaleGreen
        Else
            CheckMVOUTOV.Checked = False
            CheckMVOUTOV.BackColor = Color.LightCoral
        End If

        If ((ReadReg And vout_uv) = vout_uv) Then
            CheckMVOUTUV.Checked = True
            CheckMVOUTUV.BackColor = Color.PaleGreen
        Else
            CheckMVOUTUV.Checked = False
            CheckMVOUTUV.BackColor = Color.LightCoral
        End If

        ' Low byte of MAlarmWrite.Text, tested with the same low-byte masks as the C method.
        ReadReg = Convert.ToByte(Mid(MAlarmWrite.Text, 3, 2), 16)
        If ((ReadReg And vcap_ov) = vcap_ov) Then
            CheckMVCAPOV.Checked = True
            CheckMVCAPOV.BackColor = Color.PaleGreen
        Else
            CheckMVCAPOV.Checked = False
            CheckMVCAPOV.BackColor = Color.LightCoral
        End If

        If ((ReadReg And vcap_uv) = vcap_uv) Then
            CheckMVCAPUV.Checked = True
            CheckMVCAPUV.BackColor = Color.PaleGreen
        Else
            CheckMVCAPUV.Checked = False
            CheckMVCAPUV.BackColor = Color.LightCoral
        End If

        ' Same two-way mapping for the input-voltage masks.
        If ((ReadReg And vin_ov) = vin_ov) Then
            CheckMVINOV.Checked = True
            CheckMVINOV.BackColor = Color.PaleGreen
        Else
            CheckMVINOV.Checked = False
            CheckMVINOV.BackColor = Color.LightCoral
        End If

        If ((ReadReg And vin_uv) = vin_uv) Then
            CheckMVINUV.Checked = True
            CheckMVINUV.BackColor = Color.PaleGreen
        Else
            CheckMVINUV.Checked = False
            CheckMVINUV.BackColor = Color.LightCoral
        End If

        If ((ReadReg And GPI_ov) = GPI_ov) Then
            CheckMGPMonOV.Checked = True
            CheckMGPMonOV.BackColor = Color.PaleGreen
        Else
            CheckMGPMonOV.Checked = False
            CheckMGPMonOV.BackColor = Color.LightCoral
        End If

        If ((ReadReg And GPI_uv) = GPI_uv) Then
            CheckMGPMonUV.Checked = True
            CheckMGPMonUV.BackColor = Color.PaleGreen
        Else
            CheckMGPMonUV.Checked = False
            CheckMGPMonUV.BackColor = Color.LightCoral
        End If

        ' The last two low-byte masks of the M register.
        If ((ReadReg And cap_ov) = cap_ov) Then
            CheckMCAPOV.Checked = True
            CheckMCAPOV.BackColor = Color.PaleGreen
        Else
            CheckMCAPOV.Checked = False
            CheckMCAPOV.BackColor = Color.LightCoral
        End If

        If ((ReadReg And cap_uv) = cap_uv) Then
            CheckMCAPUV.Checked = True
            CheckMCAPUV.BackColor = Color.PaleGreen
        Else
            CheckMCAPUV.Checked = False
            CheckMCAPUV.BackColor = Color.LightCoral
        End If
    End Sub
    ''' <summary>
    ''' Repaints the M monitor boxes from MMonWrite.Text. Two flags come from the high byte and
    ''' eight from the low byte, using the plain set-is-green, clear-is-coral mapping.
    ''' </summary>
    Private Sub UpdateMMonButtons()
        Dim ReadReg As Byte
        ' Only two masks are tested in the high byte, so any other bits set there do not change
        ' any box.
        ReadReg = Convert.ToByte(Mid(MMonWrite.Text, 1, 2), 16)
        If ((ReadReg And power_returned) = power_returned) Then
            CheckMPowerReturned.Checked = True
            CheckMPowerReturned.BackColor = Color.PaleGreen
        Else
            CheckMPowerReturned.Checked = False
            CheckMPowerReturned.BackColor = Color.LightCoral
        End If

        If ((ReadReg And power_failed) = power_failed) Then
            CheckMPowerFailed.Checked = True
            CheckMPowerFailed.BackColor = Color.PaleGreen
        Else
            CheckMPowerFailed.Checked = False
            CheckMPowerFailed.BackColor = Color.LightCoral
        End If

        ' The low byte carries the remaining eight status flags.
        ReadReg = Convert.ToByte(Mid(MMonWrite.Text, 3, 2), 16)
        ' Each flag is tested on its own, so several boxes can be checked at the same time.
        If ((ReadReg And esr_low_qor) = esr_low_qor) Then
            CheckMESRLowQ.Checked = True
            CheckMESRLowQ.BackColor = Color.PaleGreen
        Else
            CheckMESRLowQ.Checked = False
            CheckMESRLowQ.BackColor = Color.LightCoral
        End If

        If ((ReadReg And esr_failed) = esr_failed) Then
            CheckMESRFailed.Checked = True
            CheckMESRFailed.BackColor = Color.PaleGreen
        Else
            CheckMESRFailed.Checked = False
            CheckMESRFailed.BackColor = Color.LightCoral
        End If

        If ((ReadReg And cap_failed) = cap_failed) Then
            CheckMCAPFailed.Checked = True
            CheckMCAPFailed.BackColor = Color.PaleGreen
        Else
            CheckMCAPFailed.Checked = False
            CheckMCAPFailed.BackColor = Color.LightCoral
        End If

        If ((ReadReg And esr_done) = esr_done) Then
            CheckMESRDone.Checked = True
            CheckMESRDone.BackColor = Color.PaleGreen
        Else
            CheckMESRDone.Checked = False
            CheckMESRDone.BackColor = Color.LightCoral
        End If

        ' Same two-way mapping for the remaining status flags.
        If ((ReadReg And cap_done) = cap_done) Then
            CheckMCAPDone.Checked = True
            CheckMCAPDone.BackColor = Color.PaleGreen
        Else
            CheckMCAPDone.Checked = False
            CheckMCAPDone.BackColor = Color.LightCoral
        End If

        If ((ReadReg And pending) = pending) Then
            CheckMPending.Checked = True
            CheckMPending.BackColor = Color.PaleGreen
        Else
            CheckMPending.Checked = False
            CheckMPending.BackColor = Color.LightCoral
        End If

        If ((ReadReg And scheduled) = scheduled) Then
            CheckMScheduled.Checked = True
            CheckMScheduled.BackColor = Color.PaleGreen
        Else
            CheckMScheduled.Checked = False
            CheckMScheduled.BackColor = Color.LightCoral
        End If

        If ((ReadReg And active) = active) Then
            CheckMActive.Checked = True
            CheckMActive.BackColor = Color.PaleGreen
        Else
            CheckMActive.Checked = False
            CheckMActive.BackColor = Color.LightCoral
        End If
    End Sub
    ''' <summary>
    ''' Repaints the control-register boxes from the low byte of CntlRegWrite.Text only. Two of its
    ''' four flags use inverted colors, and a set stop bit also clears two run flags.
    ''' </summary>
    Private Sub UpdateCntlRegButtons()
        Dim ReadReg As Byte
        ' Starts at character 3, so the high byte of CntlRegWrite.Text is never looked at by this
        ' method.
        ReadReg = Convert.ToByte(Mid(CntlRegWrite.Text, 3, 2), 16)
        ' Normal coloring: set gives green, clear gives coral.
        If ((ReadReg And GPI_en) = GPI_en) Then
            CheckGPIEn.Checked = True
            CheckGPIEn.BackColor = Color.PaleGreen
        Else
            CheckGPIEn.Checked = False
            CheckGPIEn.BackColor = Color.LightCoral
        End If

        If ((ReadReg And strt_capesr) = strt_capesr) Then
            CheckStartCAPESR.Checked = True
            CheckStartCAPESR.BackColor = Color.PaleGreen
        Else
            CheckStartCAPESR.Checked = False
            CheckStartCAPESR.BackColor = Color.LightCoral
        End If

        ' Colors are inverted here: a set scale bit shows coral and a clear one shows green, while
        ' Checked still follows the bit.
        If ((ReadReg And cap_scale_small) = cap_scale_small) Then
            CheckCAPScale.Checked = True
            CheckCAPScale.BackColor = Color.LightCoral
        Else
            CheckCAPScale.Checked = False
            CheckCAPScale.BackColor = Color.PaleGreen
        End If

        ' Also inverted: a set stop bit shows coral.
        If ((ReadReg And cap_meas_stop) = cap_meas_stop) Then
            CheckCAPStop.Checked = True
            CheckCAPStop.BackColor = Color.LightCoral
            ' Whenever the stop bit is seen set, NewCapMeasRunning and CheckCharger both end up
            ' False, whatever they were before.
            If NewCapMeasRunning Then
                NewCapMeasRunning = False
            End If
            If CheckCharger = True Then
                CheckCharger = False
            End If
        Else
            ' A clear stop bit leaves both run flags as they are.
            CheckCAPStop.Checked = False
            CheckCAPStop.BackColor = Color.PaleGreen
        End If
    End Sub

    ''' <summary>
    ''' Takes the write address from the combo box text as hex and sets the read address to one more
    ''' than it, as a hex string.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The selected text is stored unchanged, so any case or padding the user chose is kept in
        ' Write3350Addr.
        Write3350Addr = ComboBox1.Text
        Dim Temp As Integer
        ' Parses as base 16, so text that is not valid hex throws a FormatException before
        ' Read3350Addr is changed.
        Temp = Convert.ToInt16(Write3350Addr, 16)
        ' Example: "0A" parses to 10, becomes 11 and ends up as "0b"; "7E" gives 126, then 127,
        ' then "7f".
        Temp = Temp + 1
        ' Convert.ToString with base 16 gives lowercase digits and no leading zero, so values
        ' below 16 are padded by hand to two characters. An entry of FF gives 256, which is
        ' written as the three-digit "100".
        If Temp < 16 Then
            Read3350Addr = "0" & Convert.ToString(Temp, 16)
        Else
            Read3350Addr = Convert.ToString(Temp, 16)
        End If
    End Sub
    ''' <summary>
    ''' Runs both when the user clicks the box and when UpdateMAlarmButtons sets Checked, so the
    ''' register update and the optional write happen in either case.
    ''' </summary>
    Private Sub CheckMCAPLo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckMCAPLo.CheckedChanged
        If CheckMCAPLo.Checked = True Then
            ' The text mirrors the bit value, so the box shows "1" or "0" in place of a label.
            CheckMCAPLo.Text = "1"
        Else
            CheckMCAPLo.Text = "0"
        End If
        ' Called before the write handler, so any register update it makes is complete when
        ' WriteStopButton_Click runs.
        UpdateM_AlarmReg()
        ' Goldenrod stays for a user click until the next repaint. After a programmatic change,
        ' the Update method overwrites it straight away.
        CheckMCAPLo.BackColor = Color.PaleGoldenrod
        ' Calls the button handler directly with a new EventArgs, so every toggle in either
        ' direction triggers it while CheckUpdateEN is checked.
        If CheckUpdateEN.Checked = True Then
            WriteStopButton_Click(WriteStopButton, New System.EventArgs)
        End If
    End Sub
    ''' <summary>
    ''' Same sequence as CheckMCAPLo_CheckedChanged, for its own box.
    ''' </summary>
    Private Sub CheckMESRHi_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckMESRHi.CheckedChanged
        If CheckMESRHi.Checked = True Then
            CheckMESRHi.Text = "1"
        Else
            CheckMESRHi.Text = "0"
        End If
        UpdateM_AlarmReg()
        CheckMESRHi.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked = True Then
            WriteStopButton_Click(WriteStopButton, New System.EventArgs)
        End If
    End Sub
    ''' <summary>
    ''' Same text, register, goldenrod and conditional-write sequence as the other M handlers.
    ''' </summary>
    Private Sub CheckMDTHot_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckMDTHot.CheckedChanged
        If CheckMDTHot.Checked = True Then
            CheckMDTHot.Text = "1"
        Else
            CheckMDTHot.Text = "0"
        End If
        UpdateM_AlarmReg()
        CheckMDTHot.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked = True Then
            WriteStopButton_Click(WriteStopButton, New System.EventArgs)
        End If
    End Sub
    Private Sub CheckMDTCold_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckMDTCold.CheckedChanged
        If CheckMDTCold.Checked = True Then
            CheckMDTCold.Text = "1"
        Else
            CheckMDTCold.Text = "0"
        End If
        UpdateM_AlarmReg()
        CheckMDTCold.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked = True Then
            WriteStopButton_Click(WriteStopButton, New System.EventArgs)
        End If
    End Sub
    ''' <summary>
    ''' Same M-handler sequence; the write fires for both checking and unchecking.
    ''' </summary>
    Private Sub CheckMICUC_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckMICUC.CheckedChanged
        If CheckMICUC.Checked = True Then
            CheckMICUC.Text = "1"
        Else
            CheckMICUC.Text = "0"
        End If
        UpdateM_AlarmReg()
        CheckMICUC.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked = True Then
            WriteStopButton_Click(WriteStopButton, New System.EventArgs)
        End If
    End Sub
    Private Sub CheckMIINOC_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckMIINOC.CheckedChanged
        If CheckMIINOC.Checked = True Then
            CheckMIINOC.Text = "1"
        Else
            CheckMIINOC.Text = "0"
        End If
        UpdateM_AlarmReg()
        CheckMIINOC.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked = True Then
            WriteStopButton_Click(WriteStopButton, New System.EventArgs)
        End If
    End Sub
    ''' <summary>
    ''' Same M-handler sequence for the output-voltage boxes.
    ''' </summary>
    Private Sub CheckMVOUTOV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckMVOUTOV.CheckedChanged
        If CheckMVOUTOV.Checked = True Then
            CheckMVOUTOV.Text = "1"
        Else
            CheckMVOUTOV.Text = "0"
        End If
        UpdateM_AlarmReg()
        CheckMVOUTOV.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked = True Then
            WriteStopButton_Click(WriteStopButton, New System.EventArgs)
        End If
    End Sub
    Private Sub CheckMVOUTUV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckMVOUTUV.CheckedChanged
        If CheckMVOUTUV.Checked = True Then
            CheckMVOUTUV.Text = "1"
        Else
            CheckMVOUTUV.Text = "0"
        End If
        UpdateM_AlarmReg()
        CheckMVOUTUV.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked = True Then
            WriteStopButton_Click(WriteStopButton, New System.EventArgs)
        End If
    End Sub
    ''' <summary>
    ''' Same M-handler sequence for the boxes driven by the low byte.
    ''' </summary>
    Private Sub CheckMVCAPOV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckMVCAPOV.CheckedChanged
        If CheckMVCAPOV.Checked = True Then
            CheckMVCAPOV.Text = "1"
        Else
            CheckMVCAPOV.Text = "0"
        End If
        UpdateM_AlarmReg()
        CheckMVCAPOV.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked = True Then
            WriteStopButton_Click(WriteStopButton, New System.EventArgs)
        End If
    End Sub
    Private Sub CheckMVCAPUV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckMVCAPUV.CheckedChanged
        If CheckMVCAPUV.Checked = True Then
            CheckMVCAPUV.Text = "1"
        Else
            CheckMVCAPUV.Text = "0"
        End If
        UpdateM_AlarmReg()
        CheckMVCAPUV.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked = True Then
            WriteStopButton_Click(WriteStopButton, New System.EventArgs)
        End If
    End Sub
    ''' <summary>
    ''' Same M-handler sequence.
    ''' </summary>
    Private Sub CheckMVINOV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckMVINOV.CheckedChanged
        If CheckMVINOV.Checked = True Then
            CheckMVINOV.Text = "1"
        Else
            CheckMVINOV.Text = "0"
        End If
        UpdateM_AlarmReg()
        CheckMVINOV.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked = True Then
            WriteStopButton_Click(WriteStopButton, New System.EventArgs)
        End If
    End Sub
    Private Sub CheckMVINUV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckMVINUV.CheckedChanged
        If CheckMVINUV.Checked = True Then
            CheckMVINUV.Text = "1"
        Else
            CheckMVINUV.Text = "0"
        End If
        UpdateM_AlarmReg()
        CheckMVINUV.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked = True Then
            WriteStopButton_Click(WriteStopButton, New System.EventArgs)
        End If
    End Sub
    ''' <summary>
    ''' Same M-handler sequence for the GPI boxes.
    ''' </summary>
    Private Sub CheckMGPMonOV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckMGPMonOV.CheckedChanged
        If CheckMGPMonOV.Checked = True Then
            CheckMGPMonOV.Text = "1"
        Else
            CheckMGPMonOV.Text = "0"
        End If
        UpdateM_AlarmReg()
        CheckMGPMonOV.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked = True Then
            WriteStopButton_Click(WriteStopButton, New System.EventArgs)
        End If
    End Sub
    Private Sub CheckMGPMonUV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckMGPMonUV.CheckedChanged
        If CheckMGPMonUV.Checked = True Then
            CheckMGPMonUV.Text = "1"
        Else
            CheckMGPMonUV.Text = "0"
        End If
        UpdateM_AlarmReg()
        CheckMGPMonUV.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked = True Then
            WriteStopButton_Click(WriteStopButton, New System.EventArgs)
        End If
    End Sub
    ''' <summary>
    ''' Same M-handler sequence for the last two M alarm boxes.
    ''' </summary>
    Private Sub CheckMCAPOV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckMCAPOV.CheckedChanged
        If CheckMCAPOV.Checked = True Then
            CheckMCAPOV.Text = "1"
        Else
            CheckMCAPOV.Text = "0"
        End If
        UpdateM_AlarmReg()
        CheckMCAPOV.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked = True Then
            WriteStopButton_Click(WriteStopButton, New System.EventArgs)
        End If
    End Sub
    Private Sub CheckMCAPUV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckMCAPUV.CheckedChanged
        If CheckMCAPUV.Checked = True Then
            CheckMCAPUV.Text = "1"
        Else
            CheckMCAPUV.Text = "0"
        End If
        UpdateM_AlarmReg()
        CheckMCAPUV.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked = True Then
            WriteStopButton_Click(WriteStopButton, New System.EventArgs)
        End If
    End Sub
    ''' <summary>
    ''' C-side version of the handler. It refreshes the C register through UpdateC_AlarmReg and
    ''' writes only when the box becomes checked.
    ''' </summary>
    Private Sub CheckCCAPLo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckCCAPLo.CheckedChanged
        If CheckCCAPLo.Checked = True Then
            CheckCCAPLo.Text = "1"
        Else
            CheckCCAPLo.Text = "0"
        End If
        ' Runs on every change, including the uncheck that UpdateCAlarmButtons makes when an alarm
        ' clears, so the register is updated even when no write follows.
        UpdateC_AlarmReg()
        CheckCCAPLo.BackColor = Color.PaleGoldenrod
        ' Both conditions must hold. Unchecking never triggers WriteStopButton_Click, so the
        ' faulted-and-cleared path in UpdateCAlarmButtons does not cause a write. "And" here is
        ' not short-circuit, but both operands are plain property reads.
        If CheckUpdateEN.Checked = True And CheckCCAPLo.Checked = True Then
            WriteStopButton_Click(WriteStopButton, New System.EventArgs)
        End If
    End Sub
    ''' <summary>
    ''' Same C-handler rules: text and register on every change, a write only when the box becomes
    ''' checked.
    ''' </summary>
    Private Sub CheckCESRHi_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckCESRHi.CheckedChanged
        If CheckCESRHi.Checked = True Then
            CheckCESRHi.Text = "1"
        Else
            CheckCESRHi.Text = "0"
        End If
        UpdateC_AlarmReg()
        CheckCESRHi.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked = True And CheckCESRHi.Checked = True Then
            WriteStopButton_Click(WriteStopButton, New System.EventArgs)
        End If
    End Sub
    ''' <summary>
    ''' Same C-handler rules for the temperature box.
    ''' </summary>
    Private Sub CheckCDTHot_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckCDTHot.CheckedChanged
        If CheckCDTHot.Checked = True Then
            CheckCDTHot.Text = "1"
        Else
            CheckCDTHot.Text = "0"
        End If
        UpdateC_AlarmReg()
        CheckCDTHot.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked = True And CheckCDTHot.Checked = True Then
            WriteStopButton_Click(WriteStopButton, New System.EventArgs)
        End If
    End Sub
    Private Sub CheckCDTCold_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckCDTCold.CheckedChanged
        If CheckCDTCold.Checked = True Then
            CheckCDTCold.Text = "1"
        Else
            CheckCDTCold.Text = "0"
        End If
        UpdateC_AlarmReg()
        CheckCDTCold.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked = True And CheckCDTCold.Checked = True Then
            WriteStopButton_Click(WriteStopButton, New System.EventArgs)
        End If
    End Sub
    ''' <summary>
    ''' Same C-handler rules.
    ''' </summary>
    Private Sub CheckCICUC_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckCICUC.CheckedChanged
        If CheckCICUC.Checked = True Then
            CheckCICUC.Text = "1"
        Else
            CheckCICUC.Text = "0"
        End If
        UpdateC_AlarmReg()
        CheckCICUC.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked = True And CheckCICUC.Checked = True Then
            WriteStopButton_Click(WriteStopButton, New System.EventArgs)
        End If
    End Sub
    Private Sub CheckCIINOC_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckCIINOC.CheckedChanged
        If CheckCIINOC.Checked = True Then
            CheckCIINOC.Text = "1"
        Else
            CheckCIINOC.Text = "0"
        End If
        UpdateC_AlarmReg()
        CheckCIINOC.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked = True And CheckCIINOC.Checked = True Then
            WriteStopButton_Click(WriteStopButton, New System.EventArgs)
        End If
    End Sub
    ''' <summary>
    ''' Same C-handler rules for the output-voltage boxes.
    ''' </summary>
    Private Sub CheckCVOUTOV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckCVOUTOV.CheckedChanged
        If CheckCVOUTOV.Checked = True Then
            CheckCVOUTOV.Text = "1"
        Else
            CheckCVOUTOV.Text = "0"
        End If
        UpdateC_AlarmReg()
        CheckCVOUTOV.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked = True And CheckCVOUTOV.Checked = True Then
            WriteStopButton_Click(WriteStopButton, New System.EventArgs)
        End If
    End Sub
    Private Sub CheckCVOUTUV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckCVOUTUV.CheckedChanged
        If CheckCVOUTUV.Checked = True Then
            CheckCVOUTUV.Text = "1"
        Else
            CheckCVOUTUV.Text = "0"
        End If
        UpdateC_AlarmReg()
        CheckCVOUTUV.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked = True And CheckCVOUTUV.Checked = True Then
            WriteStopButton_Click(WriteStopButton, New System.EventArgs)
        End If
    End Sub
    ''' <summary>
    ''' Same C-handler rules for the boxes driven by the low byte.
    ''' </summary>
    Private Sub CheckCVCAPOV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckCVCAPOV.CheckedChanged
        If CheckCVCAPOV.Checked = True Then
            CheckCVCAPOV.Text = "1"
        Else
            CheckCVCAPOV.Text = "0"
        End If
        UpdateC_AlarmReg()
        CheckCVCAPOV.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked = True And CheckCVCAPOV.Checked = True Then
            WriteStopButton_Click(WriteStopButton, New System.EventArgs)
        End If
    End Sub
    ''' <summary>
    ''' Last C handler here. It follows the same rules, so a write happens only when this box
    ''' changes to checked.
    ''' </summary>
    Private Sub CheckCVCAPUV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckCVCAPUV.CheckedChanged
        If CheckCVCAPUV.Checked = True Then
            CheckCVCAPUV.Text = "1"
        Else
            CheckCVCAPUV.Text = "0"
        End If
        UpdateC_AlarmReg()
        CheckCVCAPUV.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked = True And CheckCVCAPUV.Checked = True Then
            WriteStopButton_Click(WriteStopButton, New System.EventArgs)
        End If
    End Sub
End Class
