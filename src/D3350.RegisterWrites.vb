' Turns the register-editing controls on the D3350 form into hex register values, writes them with
' WriteRegister and reads them back with ReadRegister. A control's BackColor doubles as its state:
' PaleGoldenrod marks a write box as pending or a read box as due for a refresh, and LightGray
' marks it as settled. The Update* builders pack checkbox states into a bit value, put its hex
' text in the write box and mark both that write box and its read box. WriteStopButton_Click then
' writes every pending register, waits, calls ReadSelectedButton_Click to read the marked ones,
' and copies the readback of the clear-alarm and control registers into their write boxes.
' WriteBusy and ReadBusy are raised while these sequences run.
Option Explicit On

Partial Public Class D3350
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Toggles the value-32 bit of the clear-alarm register. The write is sent at once only when
    ''' CheckUpdateEN is on and the box has just been checked; unchecking only rebuilds the pending
    ''' hex text.
    ''' </summary>
    Private Sub CheckCVINOV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckCVINOV.CheckedChanged
        If CheckCVINOV.Checked Then
            CheckCVINOV.Text = "1"
        Else : CheckCVINOV.Text = "0"
        End If
        ' Rebuilds the whole register from all sixteen C-alarm boxes, not just this one, and marks
        ' CAlarmWrite and CAlarmRead pending.
        UpdateC_AlarmReg()
        CheckCVINOV.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked And CheckCVINOV.Checked Then WriteStopButton_Click(WriteStopButton, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Same pattern as CheckCVINOV, for the value-16 bit.
    ''' </summary>
    Private Sub CheckCVINUV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckCVINUV.CheckedChanged
        If CheckCVINUV.Checked Then
            CheckCVINUV.Text = "1"
        Else : CheckCVINUV.Text = "0"
        End If
        UpdateC_AlarmReg()
        CheckCVINUV.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked And CheckCVINUV.Checked Then WriteStopButton_Click(WriteStopButton, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Same pattern, for the value-8 bit.
    ''' </summary>
    Private Sub CheckCGPMonOV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckCGPMonOV.CheckedChanged
        If CheckCGPMonOV.Checked Then
            CheckCGPMonOV.Text = "1"
        Else : CheckCGPMonOV.Text = "0"
        End If
        UpdateC_AlarmReg()
        CheckCGPMonOV.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked And CheckCGPMonOV.Checked Then WriteStopButton_Click(WriteStopButton, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Same pattern, for the value-4 bit.
    ''' </summary>
    Private Sub CheckCGPMonUV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckCGPMonUV.CheckedChanged
        If CheckCGPMonUV.Checked Then
            CheckCGPMonUV.Text = "1"
        Else : CheckCGPMonUV.Text = "0"
        End If
        UpdateC_AlarmReg()
        CheckCGPMonUV.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked And CheckCGPMonUV.Checked Then WriteStopButton_Click(WriteStopButton, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Same pattern, for the value-2 bit.
    ''' </summary>
    Private Sub CheckCCAPOV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckCCapOV.CheckedChanged
        If CheckCCapOV.Checked Then
            CheckCCapOV.Text = "1"
        Else : CheckCCapOV.Text = "0"
        End If
        UpdateC_AlarmReg()
        CheckCCapOV.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked And CheckCCapOV.Checked Then WriteStopButton_Click(WriteStopButton, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Same pattern, for the value-1 bit.
    ''' </summary>
    Private Sub CheckCCAPUV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckCCAPUV.CheckedChanged
        If CheckCCAPUV.Checked Then
            CheckCCAPUV.Text = "1"
        Else : CheckCCAPUV.Text = "0"
        End If
        UpdateC_AlarmReg()
        CheckCCAPUV.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked And CheckCCAPUV.Checked Then WriteStopButton_Click(WriteStopButton, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Pushes every register and every numeric setting to the device in one pass, then reads back.
    ''' </summary>
    Private Sub UpdateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateButton.Click
        WriteBusy = True
        Update_CntlReg()
        UpdateM_AlarmReg()
        UpdateC_AlarmReg()
        UpdateM_MonitorReg()
        ' Passes a synthetic Enter key to each box's KeyDown handler so each one applies its
        ' value, just as if the user had pressed Enter there.
        VCAPFBBox_KeyDown(VCAPFBBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        VSHUNTBox_KeyDown(VSHUNTBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        CAPESRBox_KeyDown(CAPESRBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        cmdAApply_Click(cmdApply, New System.EventArgs())
        ' Marks all four write boxes pending just before the write, so each register is sent
        ' whatever colors the handlers called above left on them.
        CntlRegWrite.BackColor = Color.PaleGoldenrod
        MAlarmWrite.BackColor = Color.PaleGoldenrod
        CAlarmWrite.BackColor = Color.PaleGoldenrod
        MMonWrite.BackColor = Color.PaleGoldenrod
        WriteStopButton_Click(WriteStopButton, New System.EventArgs())
        If ClearCAlarmColors Then ResetCAlarmColors()
        ' This pause runs after WriteStopButton_Click has already cleared WriteBusy, so the flag
        ' is raised again only for the length of the sleep.
        System.Threading.Thread.Sleep(300)
        WriteBusy = False
    End Sub

    ''' <summary>
    ''' Each mask checkbox owns one bit, from CheckMCAPLo at bit 15 (32768) down to CheckMCAPUV at
    ''' bit 0 (1). For example, CheckMCAPLo plus CheckMVINOV gives 32768 + 32 = 32800 = &amp;H8020,
    ''' which is above 4095 and gets no padding, so the text is "8020".
    ''' </summary>
    Private Sub UpdateM_AlarmReg()
        Dim new_bin As Integer
        Dim new_hex As String

        If CheckMCAPLo.Checked Then
            new_bin = 32768
        Else : new_bin = 0
        End If
        If CheckMESRHi.Checked Then new_bin = new_bin + 16384

        If CheckMDTHot.Checked Then new_bin = new_bin + 8192
        If CheckMDTCold.Checked Then new_bin = new_bin + 4096
        If CheckMICUC.Checked Then new_bin = new_bin + 2048
        If CheckMIINOC.Checked Then new_bin = new_bin + 1024

        If CheckMVOUTOV.Checked Then new_bin = new_bin + 512
        If CheckMVOUTUV.Checked Then new_bin = new_bin + 256
        If CheckMVCAPOV.Checked Then new_bin = new_bin + 128
        If CheckMVCAPUV.Checked Then new_bin = new_bin + 64
        If CheckMVINOV.Checked Then new_bin = new_bin + 32
        If CheckMVINUV.Checked Then new_bin = new_bin + 16
        If CheckMGPMonOV.Checked Then new_bin = new_bin + 8
        If CheckMGPMonUV.Checked Then new_bin = new_bin + 4
        If CheckMCAPOV.Checked Then new_bin = new_bin + 2
        If CheckMCAPUV.Checked Then new_bin = new_bin + 1

        ' Pads to four hex digits. For example, 20 gives "00" + "14" = "0014", 291 gives "0123",
        ' and 5 gives "0005".
        If new_bin > 4095 Then
            new_hex = Hex(new_bin)
        ElseIf new_bin > 255 Then
            new_hex = "0" + Hex(new_bin)
        ElseIf new_bin > 15 Then
            new_hex = "00" + Hex(new_bin)
        Else : new_hex = "000" + Hex(new_bin)
        End If
        ' The read box is marked too, so the next ReadSelectedButton_Click fetches this register
        ' again.
        MAlarmWrite.BackColor = Color.PaleGoldenrod
        MAlarmWrite.Text = new_hex
        MAlarmRead.BackColor = Color.PaleGoldenrod
    End Sub

    ''' <summary>
    ''' Same bit layout as UpdateM_AlarmReg, built from the C-prefixed boxes.
    ''' </summary>
    Private Sub UpdateC_AlarmReg()
        Dim new_bin As Integer
        Dim new_hex As String

        If CheckCCAPLo.Checked Then
            new_bin = 32768
        Else : new_bin = 0
        End If
        If CheckCESRHi.Checked Then new_bin = new_bin + 16384

        If CheckCDTHot.Checked Then new_bin = new_bin + 8192
        If CheckCDTCold.Checked Then new_bin = new_bin + 4096
        If CheckCICUC.Checked Then new_bin = new_bin + 2048
        If CheckCIINOC.Checked Then new_bin = new_bin + 1024

        If CheckCVOUTOV.Checked Then new_bin = new_bin + 512
        If CheckCVOUTUV.Checked Then new_bin = new_bin + 256
        If CheckCVCAPOV.Checked Then new_bin = new_bin + 128
        If CheckCVCAPUV.Checked Then new_bin = new_bin + 64
        If CheckCVINOV.Checked Then new_bin = new_bin + 32
        If CheckCVINUV.Checked Then new_bin = new_bin + 16
        If CheckCGPMonOV.Checked Then new_bin = new_bin + 8
        If CheckCGPMonUV.Checked Then new_bin = new_bin + 4
        If CheckCCapOV.Checked Then new_bin = new_bin + 2
        If CheckCCAPUV.Checked Then new_bin = new_bin + 1

        ' Same four-digit padding as in UpdateM_AlarmReg.
        If new_bin > 4095 Then
            new_hex = Hex(new_bin)
        ElseIf new_bin > 255 Then
            new_hex = "0" + Hex(new_bin)
        ElseIf new_bin > 15 Then
            new_hex = "00" + Hex(new_bin)
        Else : new_hex = "000" + Hex(new_bin)
        End If
        CAlarmWrite.BackColor = Color.PaleGoldenrod
        CAlarmWrite.Text = new_hex
        CAlarmRead.BackColor = Color.PaleGoldenrod
    End Sub

    ''' <summary>
    ''' Only ten bits are used here, so the largest value is 1023 (&amp;H3FF). That is why there is
    ''' no branch for values above 4095.
    ''' </summary>
    Private Sub UpdateM_MonitorReg()
        Dim new_bin As Integer
        Dim new_hex As String
        If CheckMPowerReturned.Checked Then
            new_bin = 512
        Else : new_bin = 0
        End If
        If CheckMPowerFailed.Checked Then new_bin = new_bin + 256

        If CheckMESRLowQ.Checked Then new_bin = new_bin + 128
        If CheckMESRFailed.Checked Then new_bin = new_bin + 64
        If CheckMCAPFailed.Checked Then new_bin = new_bin + 32
        If CheckMESRDone.Checked Then new_bin = new_bin + 16
        If CheckMCAPDone.Checked Then new_bin = new_bin + 8
        If CheckMPending.Checked Then new_bin = new_bin + 4
        If CheckMScheduled.Checked Then new_bin = new_bin + 2
        If CheckMActive.Checked Then new_bin = new_bin + 1

        ' Example: CheckMPowerFailed plus CheckMActive gives 256 + 1 = 257 = &H101, which becomes
        ' "0101".
        If new_bin > 255 Then
            new_hex = "0" + Hex(new_bin)
        ElseIf new_bin > 15 Then
            new_hex = "00" + Hex(new_bin)
        Else : new_hex = "000" + Hex(new_bin)
        End If
        MMonWrite.BackColor = Color.PaleGoldenrod
        MMonWrite.Text = new_hex
        MMonRead.BackColor = Color.PaleGoldenrod
    End Sub

    ''' <summary>
    ''' Any write box marked PaleGoldenrod is sent; a gray box is skipped. The clear-alarm register
    ''' is written first, then the mask, monitor and control registers.
    ''' </summary>
    Private Sub WriteStopButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WriteStopButton.Click
        WriteBusy = True

        If CAlarmWrite.BackColor = Color.PaleGoldenrod Then WriteRegister(clr_alarms, CAlarmWrite.Text)

        If MAlarmWrite.BackColor = Color.PaleGoldenrod Then WriteRegister(msk_alarms, MAlarmWrite.Text)
        If MMonWrite.BackColor = Color.PaleGoldenrod Then WriteRegister(msk_mon_status, MMonWrite.Text)
        If CntlRegWrite.BackColor = Color.PaleGoldenrod Then WriteRegister(ctl_reg, CntlRegWrite.Text)

        ' In a one-line If, both statements after Then are conditional, so the buttons are only
        ' refreshed for a register that was actually pending. These two boxes are grayed before
        ' the readback, while the clear-alarm and control boxes stay marked so the blocks below
        ' still run.
        If MAlarmWrite.BackColor = Color.PaleGoldenrod Then MAlarmWrite.BackColor = Color.LightGray : UpdateMAlarmButtons()
        If MMonWrite.BackColor = Color.PaleGoldenrod Then MMonWrite.BackColor = Color.LightGray : UpdateMMonButtons()
        ' Gives the device 500 ms before the readback.
        System.Threading.Thread.Sleep(500)
        ' Reads only the registers whose read box is still PaleGoldenrod, which is the set marked
        ' by the Update* builders.
        ReadSelectedButton_Click(ReadSelectedButton, New System.EventArgs())

        If CAlarmWrite.BackColor = Color.PaleGoldenrod Then
            CAlarmWrite.Text = CAlarmRead.Text
            ' A readback whose first character is "N" or "X", or which is empty, is not used to
            ' set the checkboxes. The write box still takes the text.
            If Mid(CAlarmRead.Text, 1, 1) <> "N" And Mid(CAlarmRead.Text, 1, 1) <> "" And Mid(CAlarmRead.Text, 1, 1) <> "X" Then UpdateCAlarmButtons()
            CAlarmWrite.BackColor = Color.LightGray
            CAlarmRead.BackColor = Color.LightGray
        End If
        If CntlRegWrite.BackColor = Color.PaleGoldenrod Then
            CntlRegWrite.Text = CntlRegRead.Text
            ' CheckCAPScale stays PaleGoldenrod after its own CheckedChanged, so this block runs
            ' on the first write after the scale is toggled.
            If CheckCAPScale.BackColor = Color.PaleGoldenrod Then
                CAPScaleSmall = True
                SetMeasCap()
                ' SetMeasCap always runs with CAPScaleSmall True, and the flag is cleared
                ' afterwards only on the large-scale path. CAPLOBox is rescaled between the two
                ' unit systems. For example, 2.5 F becomes "2500" mF, and 2500 mF becomes "2.500"
                ' F.
                If CheckCAPScale.Checked Then
                    Label124.Text = "mF"
                    CAPLOBox.Text = Format((Convert.ToSingle(CAPLOBox.Text)) * 1000, "0")
                Else : CAPScaleSmall = False
                    Label124.Text = "F"
                    CAPLOBox.Text = Format((Convert.ToSingle(CAPLOBox.Text)) / 1000, "0.000")
                End If
                ' Re-applies the settings so the rescaled CAPLOBox value takes effect.
                cmdAApply_Click(cmdApply, New System.EventArgs())
            End If
            If Mid(CntlRegRead.Text, 1, 1) <> "N" And Mid(CntlRegRead.Text, 1, 1) <> "" And Mid(CntlRegRead.Text, 1, 1) <> "X" Then UpdateCntlRegButtons()
            CntlRegWrite.BackColor = Color.LightGray
            CntlRegRead.BackColor = Color.LightGray
        End If
        WriteNoStop = False
        WriteBusy = False
    End Sub

    ''' <summary>
    ''' Writes only when the cap_meas_stop bit in the new control value differs from the bit last
    ''' read back. A toggle that returns to the device's current state sends nothing.
    ''' </summary>
    Private Sub CheckCAPStop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckCAPStop.CheckedChanged
        If CheckCAPStop.Checked Then
            CheckCAPStop.Text = "HI"
        Else : CheckCAPStop.Text = "LO"
        End If
        Update_CntlReg()
        CheckCAPStop.BackColor = Color.PaleGoldenrod
        Dim NewState As Byte
        Dim PrevState As Byte
        ' Takes the third and fourth characters of each box as one hex byte. Both boxes must hold
        ' hex digits in those positions for Convert.ToByte to succeed.
        NewState = Convert.ToByte(Mid(CntlRegWrite.Text, 3, 2), 16)
        PrevState = Convert.ToByte(Mid(CntlRegRead.Text, 3, 2), 16)
        If (NewState And cap_meas_stop) <> (PrevState And cap_meas_stop) Then
            WriteStopButton_Click(WriteStopButton, New System.EventArgs())
        End If
    End Sub

    ''' <summary>
    ''' Unlike the alarm boxes, this writes on both check and uncheck whenever CheckUpdateEN is on.
    ''' </summary>
    Private Sub CheckGPIEn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckGPIEn.CheckedChanged
        If CheckGPIEn.Checked Then
            CheckGPIEn.Text = "ON"
        Else : CheckGPIEn.Text = "OFF"
        End If
        Update_CntlReg()
        CheckGPIEn.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked Then WriteStopButton_Click(WriteStopButton, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Only marks the box and, when CheckUpdateEN is on, writes. The unit change is applied inside
    ''' WriteStopButton_Click once the box is seen as pending.
    ''' </summary>
    Private Sub CheckCAPScale_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckCAPScale.CheckedChanged
        If CheckCAPScale.Checked Then
            CheckCAPScale.Text = "SMALL"
        Else : CheckCAPScale.Text = "LARGE"
        End If
        Update_CntlReg()
        CheckCAPScale.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked Then WriteStopButton_Click(WriteStopButton, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Records the four capacitance readings as the starting point of a measurement, then writes
    ''' the control register directly rather than through WriteStopButton_Click.
    ''' </summary>
    Private Sub CheckStartCAPESR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckStartCAPESR.CheckedChanged
        WriteBusy = True
        ' The first-character test applies only to MCAP1; the other three are only tested against
        ' "--".
        If Mid(MCAP1.Text, 1, 1) <> "N" And Mid(MCAP1.Text, 1, 1) <> "" And Mid(MCAP1.Text, 1, 1) <> "X" And MCAP1.Text <> "--" And MCAP2.Text <> "--" And MCAP3.Text <> "--" And MCAP4.Text <> "--" Then
            ' When the box is being cleared or CheckCharger is set, the earlier snapshot is left
            ' as it is. When a cell has no reading, all four are set to 0.
            If CheckStartCAPESR.Checked And Not CheckCharger Then
                StartCAP1Meas = Convert.ToDouble(MCAP1.Text)
                StartCAP2Meas = Convert.ToDouble(MCAP2.Text)
                StartCAP3Meas = Convert.ToDouble(MCAP3.Text)
                StartCAP4Meas = Convert.ToDouble(MCAP4.Text)
                NewCapMeasRunning = True
            End If
        Else
            StartCAP1Meas = 0
            StartCAP2Meas = 0
            StartCAP3Meas = 0
            StartCAP4Meas = 0
        End If

        Update_CntlReg()
        ' Update_CntlReg has also marked CntlRegRead, so the readback below refreshes it.
        WriteRegister(ctl_reg, CntlRegWrite.Text)
        System.Threading.Thread.Sleep(500)

        ReadSelectedButton_Click(ReadSelectedButton, New System.EventArgs())

        CntlRegWrite.Text = CntlRegRead.Text
        If Mid(CntlRegRead.Text, 1, 1) <> "N" And Mid(CntlRegRead.Text, 1, 1) <> "" And Mid(CntlRegRead.Text, 1, 1) <> "X" Then UpdateCntlRegButtons()
        CntlRegWrite.BackColor = Color.LightGray
        CntlRegRead.BackColor = Color.LightGray
        WriteBusy = False
        ' Clearing the box raises CheckedChanged again. That second pass takes no snapshot and
        ' writes the control register without strt_capesr, so the start bit is only set for one
        ' write.
        CheckStartCAPESR.Checked = False

    End Sub

    ''' <summary>
    ''' Bit values come from GPI_en, strt_capesr, cap_scale_small and cap_meas_stop.
    ''' </summary>
    Private Sub Update_CntlReg()
        Dim new_bin As Integer
        If CheckGPIEn.Checked Then
            new_bin = GPI_en
        Else : new_bin = 0
        End If
        If CheckStartCAPESR.Checked Then new_bin = new_bin + strt_capesr
        If CheckCAPScale.Checked Then new_bin = new_bin + cap_scale_small
        If CheckCAPStop.Checked Then new_bin = new_bin + cap_meas_stop
        Dim new_hex As String
        ' Three zeros are always prefixed, so the text is four characters only when new_bin is at
        ' most 15. For example, 5 gives "0005", while 16 gives "00010".
        new_hex = "000" + Hex(new_bin)
        CntlRegWrite.BackColor = Color.PaleGoldenrod
        CntlRegWrite.Text = new_hex
        CntlRegRead.BackColor = Color.PaleGoldenrod
    End Sub

    ''' <summary>
    ''' Reads each register whose read box is PaleGoldenrod and grays that box. The result is placed
    ''' as text, unchanged, even when it is not hex.
    ''' </summary>
    Private Sub ReadSelectedButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadSelectedButton.Click
        ReadBusy = True
        If CAlarmRead.BackColor = Color.PaleGoldenrod Then
            CAlarmRead.Text = ReadRegister(clr_alarms)
            CAlarmRead.BackColor = Color.LightGray
        End If
        If MAlarmRead.BackColor = Color.PaleGoldenrod Then
            MAlarmRead.Text = ReadRegister(msk_alarms)
            MAlarmRead.BackColor = Color.LightGray
        End If
        If MMonRead.BackColor = Color.PaleGoldenrod Then
            MMonRead.Text = ReadRegister(msk_mon_status)
            MMonRead.BackColor = Color.LightGray
        End If
        If CntlRegRead.BackColor = Color.PaleGoldenrod Then
            CntlRegRead.Text = ReadRegister(ctl_reg)
            CntlRegRead.BackColor = Color.LightGray
        End If
        ReadBusy = False
    End Sub

End Class
