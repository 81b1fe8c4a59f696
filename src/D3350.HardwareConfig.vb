' Turns the alarm thresholds and resistor values on the hardware-configuration form into stored
' fields, register words and derived readouts. Each alarm box's Enter handler converts its entry
' into a count and puts it as four hex digits in a matching write box; the handlers skip this work
' until InitDone is True. cmdAApply_Click parses the boxes into fields, replays every Enter
' handler, then writes each level through WriteRegister and reads it back with ReadRegister.
' cmdApply_Click range-checks and stores the resistors, then derives divider gains, currents and
' sensitivities from them. The cancel and restore buttons repopulate the boxes from the stored
' fields, and SetTextBoxes also replays the handlers so the write boxes match.
Partial Public Class D3350
    Inherits System.Windows.Forms.Form


#Region "Control Event Handlers"

    ''' <summary>
    ''' On Enter, converts the typed low-capacitance threshold into a register count. It builds the
    ''' total test current ITTotal from the resistor network, derives the largest value 65535 counts
    ''' can represent, and rounds the entry to a whole count. It shows the snapped value back in the
    ''' box and puts the count in CAPLOWriteBox. It writes nothing to the chip; cmdAApply_Click does
    ''' that later from CAPLOWriteBox.
    ''' </summary>
    Private Sub CAPLOBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CAPLOBox.KeyDown
        Dim CAPScaleNew As Single
        Dim CAPScaleMax As Double
        Dim CAPScaleCalc As Single
        Dim CAPTemp As Double
        Dim ReadVal As Double
        Dim ITDt1Max As Double
        Dim ITDt1Max2 As Double
        Dim CAP1Max As Double
        Dim RBalMax As Double
        Dim REXTMax As Double
        Dim ITTotal As Double

        ' RITST is a divisor and RT a factor below. These checks run for any key, before the Enter
        ' test, so a zero value warns on every keystroke.
        If RITST = 0 Then
            MessageBox.Show("RITST resistor must be greater than 0", "Warning", MessageBoxButtons.OK)
            Exit Sub
        End If

        If RT = 0 Then
            MessageBox.Show("RT resistor must be greater than 0", "Warning", MessageBoxButtons.OK)
            Exit Sub
        End If

        If e.KeyCode = Keys.Enter And InitDone = True Then
            CAPScaleMax = CDbl(VCAPMaxBox.Text)
            If RupCAP1 > 0 And RloCAP1 > 0 Then
                ' Scales 0.1 by the CAP1 divider gain: RloCAP1 = 100 and RupCAP1 = 300 give 400 ×
                ' 0.1 / 100 = 0.4. An OPEN resistor is held as -1, which fails the > 0 test and
                ' leaves 0.1.
                CAP1Max = ((RloCAP1 + RupCAP1) * 0.1) / RloCAP1
            Else
                CAP1Max = 0.1
            End If

            ' The divider and resistor currents count only when the VCAP maximum exceeds twice
            ' CAP1Max plus 1, which is 1.8 for CAP1Max = 0.4. Otherwise ITTotal starts at 0 and
            ' only the RITST term below contributes.
            If CAPScaleMax > (CAP1Max * 2) + 1.0 Then
                ITDt1Max = (CAPScaleMax - CAP1Max) / (RloVCAP + RupVCAP)

                If RloCAP1 > 0 And RupCAP1 > 0 Then
                    ITDt1Max2 = (CAPScaleMax - CAP1Max) / (RloCAP1 + RupCAP1)
                Else : ITDt1Max2 = 0
                End If


                If RBal > 0 Then
                    ' Each branch current uses the headroom CAPScaleMax − CAP1Max. The RBal and
                    ' REXT terms are scaled by 1000 and the divider terms are not. A value of -1
                    ' (OPEN) or 0 contributes nothing.
                    RBalMax = ((CAPScaleMax - CAP1Max) * 1000) / (RBal)
                Else
                    RBalMax = 0
                End If

                If REXT > 0 Then
                    REXTMax = ((CAPScaleMax - CAP1Max) * 1000) / (REXT)
                Else : REXTMax = 0
                End If

                ITTotal = ITDt1Max + ITDt1Max2 + RBalMax + REXTMax

            Else
                ITTotal = 0
            End If

            ' The RITST term is always added: RITST = 1200 adds 1.
            ITTotal += 1200 / RITST

            ' Upper limit for the entry is the full 16-bit count times RT × ITTotal × ZSCAPLSB,
            ' multiplied by 10 on the mF scale. For example, a product of 0.01 gives 655.35 in F
            ' or 6553.5 in mF.
            CAPTemp = 65535.0F * RT * ITTotal * ZSCAPLSB
            If Label124.Text = "mF" Then
                CAPTemp = CAPTemp * 10
            End If

            'Read scale.
            CAPRead.Text = MeasCapRead
            ReadVal = Convert.ToInt32(MeasCapRead, 16)

            ' Text that does not parse skips the range message and resets the box to zero in the
            ' current unit.
            If Single.TryParse(CAPLOBox.Text, CAPScaleNew) Then
                If CAPScaleNew >= 0 And CAPScaleNew <= CAPTemp Then

                    If Label124.Text = "mF" Then
                        ' On the mF scale the count is entry / (RT × ITTotal × ZSCAPLSB) / 10,
                        ' rounded. With a product of 0.01, an entry of 5 becomes 500 / 10 = 50
                        ' counts, and the box shows 50 × 0.01 × 10 = "5".
                        CAPScaleNew = CAPScaleNew / (RT * ITTotal * ZSCAPLSB)

                        CAPScaleNew = CAPScaleNew / 10
                        CAPScaleNew = Math.Round(CAPScaleNew, 0)

                        CAPScaleCalc = CAPScaleNew * RT * ITTotal

                        CAPScaleCalc = CAPScaleCalc * 10

                        CAPLOBox.Text = Format(CAPScaleCalc * ZSCAPLSB, "0")

                    Else
                        ' On the F scale the count is entry / product, rounded. With a product of
                        ' 0.01, an entry of 1.234 gives 123.4, so 123 counts, and the box shows
                        ' the snapped value 1.23.
                        CAPScaleNew = CAPScaleNew / (RT * ITTotal * ZSCAPLSB)
                        CAPScaleNew = Math.Round(CAPScaleNew, 0)

                        CAPScaleCalc = CAPScaleNew * RT * ITTotal * ZSCAPLSB
                        If CAPScaleCalc * ZSCAPLSB >= 10 Then
                            CAPLOBox.Text = Format(CAPScaleCalc, "0.00")
                        Else : CAPLOBox.Text = Format(CAPScaleCalc, "0.000")
                        End If
                    End If

                    ' Left-pads the hex to four digits: 123 is "7B" and becomes "007B". The range
                    ' check keeps the count at or below 65535, so it never needs more than four
                    ' digits.
                    If CAPScaleNew > 4095 Then
                        CAPLOWriteBox.Text = Hex(CAPScaleNew)

                    ElseIf CAPScaleNew > 255 Then
                        CAPLOWriteBox.Text = "0" + Hex(CAPScaleNew)

                    ElseIf CAPScaleNew > 15 Then
                        CAPLOWriteBox.Text = "00" + Hex(CAPScaleNew)
                    Else
                        CAPLOWriteBox.Text = "000" + Hex(CAPScaleNew)

                    End If
                Else
                    ' CheckCAPScale is LightCoral exactly when SetTextBoxes chose the mF scale, so
                    ' its colour picks the unit for the message and the reset text.
                    If CheckCAPScale.BackColor = Color.LightCoral Then

                        MessageBox.Show("Please enter a number between 0mF and " & CAPTemp & "mF", "Warning", MessageBoxButtons.OK)
                        CAPLOBox.Text = Format(0, "0")
                        Label97.Text = "mF"
                    Else
                        MessageBox.Show("Please enter a number between 0F and " & CAPTemp & "F", "Warning", MessageBoxButtons.OK)
                        CAPLOBox.Text = Format(0, "0.000")
                        Label97.Text = "F"
                    End If


                End If

            Else
                If CheckCAPScale.BackColor = Color.LightCoral Then
                    CAPLOBox.Text = Format(0, "0")
                    Label97.Text = "mF"
                Else
                    CAPLOBox.Text = Format(0, "0.000")
                    Label97.Text = "F"
                End If
            End If

            ' Highlights the box when its text differs from the applied CAPLo, formatted in the
            ' current unit. A matching value, including one reset to zero when CAPLo is 0, leaves
            ' it white.
            If Label97.Text = "mF" And Not CAPLOBox.Text = Format(CAPLo, "0") Then
                CAPLOBox.BackColor = Color.PaleGoldenrod
            ElseIf Label97.Text = "F" And Not CAPLOBox.Text = Format(CAPLo, "0.000") Then
                CAPLOBox.BackColor = Color.PaleGoldenrod
            Else
                CAPLOBox.BackColor = Color.White
            End If
        End If
    End Sub

    ''' <summary>
    ''' Parses a duration from fixed character positions: hours in characters 1–3, minutes in 5–6
    ''' and seconds in 8–9. The duration is stored in 10-second units, so 65535 units equals 655350
    ''' s, which is 182h 2m 30s. Unlike the alarm levels, the count is written to cap_esr_per at
    ''' once and read back.
    ''' </summary>
    Private Sub CAPESRBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CAPESRBox.KeyDown
        Dim ESRTemp As String
        Dim ReadingFrac As Double
        Dim RsltTime As Double

        Dim SecondsVal As Double
        Dim HoursVal As Double
        Dim MinutesVal As Double
        Dim SecondsStr As String
        Dim HoursStr As String
        Dim MinutesStr As String

        If e.KeyCode = Keys.Enter And InitDone = True Then
            ESRTemp = CAPESRBox.Text

            SecondsStr = Mid(ESRTemp, 8, 2)
            If Double.TryParse(SecondsStr, SecondsVal) = False Then SecondsVal = 0
            MinutesStr = Mid(ESRTemp, 5, 2)
            If Double.TryParse(MinutesStr, MinutesVal) = False Then MinutesVal = 0
            HoursStr = Mid(ESRTemp, 1, 3)
            If Double.TryParse(HoursStr, HoursVal) = False Then HoursVal = 0
            ' A field that fails to parse counts as 0 rather than rejecting the entry.
            RsltTime = (HoursVal * 3600) + (MinutesVal * 60) + SecondsVal
            ' Converts to 10-second units: 1h 2m 34s is 3754 s, which gives 375.4 and rounds to
            ' 375. Math.Round rounds midpoints to even, so 375.5 becomes 376 and 376.5 also
            ' becomes 376.
            RsltTime = Math.Round(RsltTime / 10.0)
            If RsltTime >= 0 And RsltTime <= 65535 Then
                ' WriteBusy stays True for the span of the write and its read-back.
                WriteBusy = True
                ReadingFrac = RsltTime * 10.0
                ' Splits the rounded count back into hours, minutes and seconds, so the box shows
                ' the stored period: 375 units is 3750 s, which is 1h 2m 30s.
                HoursVal = Math.Truncate(ReadingFrac / 3600.0)
                MinutesVal = ReadingFrac - (HoursVal * 3600)
                MinutesVal = Math.Truncate(MinutesVal / 60)
                SecondsVal = ReadingFrac - (HoursVal * 3600)
                SecondsVal = SecondsVal - (MinutesVal * 60)
                SecondsVal = Math.Round(SecondsVal, 0)

                ' Pads hours to three digits. At 100 hours or more, HoursStr keeps the three
                ' characters taken from the input.
                If HoursVal < 10 Then
                    HoursStr = "00" + Convert.ToString(HoursVal)
                ElseIf HoursVal < 100 Then
                    HoursStr = "0" + Convert.ToString(HoursVal)
                End If

                If MinutesVal < 10 Then
                    MinutesStr = "0" + Convert.ToString(MinutesVal)
                Else : MinutesStr = Convert.ToString(MinutesVal)
                End If

                If SecondsVal < 10 Then
                    SecondsStr = "0" + Convert.ToString(SecondsVal)
                Else : SecondsStr = Convert.ToString(SecondsVal)
                End If

                ' Joins the parts with no separators, giving a seven-character form such as
                ' "0010230", the same length as the reset text.
                CAPESRBox.Text = HoursStr + MinutesStr + SecondsStr


                If RsltTime > 4095 Then
                    CAPESRWriteBox.Text = Hex(RsltTime)

                ElseIf RsltTime > 255 Then
                    CAPESRWriteBox.Text = "0" + Hex(RsltTime)

                ElseIf RsltTime > 15 Then
                    CAPESRWriteBox.Text = "00" + Hex(RsltTime)
                Else
                    CAPESRWriteBox.Text = "000" + Hex(RsltTime)

                End If


                ' Sends the four-digit hex count and shows what the register returns.
                WriteRegister(cap_esr_per, CAPESRWriteBox.Text)

                CAPESRReadBox.Text = ReadRegister(cap_esr_per)
                WriteBusy = False
            Else
                MessageBox.Show("Please enter a number between 0s and 182h 2m 30s", "Warning", MessageBoxButtons.OK)
                CAPESRBox.Text = "0000000"

            End If

        End If
    End Sub

    ''' <summary>
    ''' The order of steps matters. All 16 boxes are first parsed into fields, and Convert.ToSingle
    ''' throws on text that is not a number. Next, each Enter handler is replayed so its write box
    ''' encodes the newly stored value. Only then are the 16 registers written and each one read
    ''' back.
    ''' </summary>
    Private Sub cmdAApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAApply.Click
        VINUV = Convert.ToSingle(VINUVBox.Text)
        VINOV = Convert.ToSingle(VINOVBox.Text)
        VOUTUV = Convert.ToSingle(VOUTUVBox.Text)
        VOUTOV = Convert.ToSingle(VOUTOVBox.Text)
        IINOC = Convert.ToSingle(IINOCBox.Text)
        VCAPUV = Convert.ToSingle(VCAPUVBox.Text)
        VCAPOV = Convert.ToSingle(VCAPOVBox.Text)
        ICHRGUC = Convert.ToSingle(ICHRGUCBox.Text)
        ESRHi = Convert.ToSingle(ESRHIBox.Text)
        ' CAPLo is stored before CAPLOBox_KeyDown is replayed, so that handler's highlight check
        ' compares against the newly applied value.
        CAPLo = Convert.ToSingle(CAPLOBox.Text)
        CAPUV = Convert.ToSingle(CAPUVBox.Text)
        CAPOV = Convert.ToSingle(CAPOVBox.Text)
        GPIUV = Convert.ToSingle(GPIUVBox.Text)
        GPIOV = Convert.ToSingle(GPIOVBox.Text)
        DTempCold = Convert.ToSingle(DTempColdbox.Text)
        DTempHot = Convert.ToSingle(DTempHotBox.Text)


        VCAPUVBox_KeyDown(VCAPUVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        VCAPOVBox_KeyDown(VCAPOVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        VINUVBox_KeyDown(VINUVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        VINOVBox_KeyDown(VINOVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        VOUTUVBox_KeyDown(VOUTUVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        VOUTOVBox_KeyDown(VOUTOVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        IINOCBox_KeyDown(IINOCBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        ICHRGUCBox_KeyDown(ICHRGUCBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        ESRHIBox_KeyDown(ESRHIBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        CAPLOBox_KeyDown(CAPLOBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        CAPUVBox_KeyDown(CAPUVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        CAPOVBox_KeyDown(CAPOVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        GPIUVBox_KeyDown(GPIUVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        GPIOVBox_KeyDown(GPIOVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        DTempColdbox_Keydown(DTempColdbox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        DTempHotbox_KeyDown(DTempHotBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))

        WriteRegister(vin_uv_lvl, VINUVWriteBox.Text)
        WriteRegister(vin_ov_lvl, VINOVWriteBox.Text)
        WriteRegister(vout_uv_lvl, VOUTUVWriteBox.Text)
        WriteRegister(vout_ov_lvl, VOUTOVWriteBox.Text)
        WriteRegister(iin_oc_lvl, IINOCWriteBox.Text)
        WriteRegister(ichrg_uc_lvl, ICHRGUCWriteBox.Text)
        WriteRegister(vcap_uv_lvl, VCAPUVWriteBox.Text)
        WriteRegister(vcap_ov_lvl, VCAPOVWriteBox.Text)
        WriteRegister(esr_hi_lvl, ESRHIWriteBox.Text)
        WriteRegister(cap_lo_lvl, CAPLOWriteBox.Text)
        WriteRegister(cap_uv_lvl, CAPUVWriteBox.Text)
        WriteRegister(cap_ov_lvl, CAPOVWriteBox.Text)
        WriteRegister(GPI_uv_lvl, GPIUVWriteBox.Text)
        WriteRegister(GPI_ov_lvl, GPIOVWriteBox.Text)
        WriteRegister(dtemp_cold_lvl, DTempColdWriteBox.Text)
        WriteRegister(dtemp_hot_lvl, DTempHotWriteBox.Text)

        VINUVReadBox.Text = ReadRegister(vin_uv_lvl)
        VINOVReadBox.Text = ReadRegister(vin_ov_lvl)
        VOUTUVReadBox.Text = ReadRegister(vout_uv_lvl)
        VOUTOVReadBox.Text = ReadRegister(vout_ov_lvl)
        IINOCReadBox.Text = ReadRegister(iin_oc_lvl)
        ICHRGUCReadBox.Text = ReadRegister(ichrg_uc_lvl)
        VCAPUVReadBox.Text = ReadRegister(vcap_uv_lvl)
        VCAPOVReadBox.Text = ReadRegister(vcap_ov_lvl)
        ESRHIReadBox.Text = ReadRegister(esr_hi_lvl)
        CAPLOReadBox.Text = ReadRegister(cap_lo_lvl)
        CAPUVReadBox.Text = ReadRegister(cap_uv_lvl)
        CAPOVReadBox.Text = ReadRegister(cap_ov_lvl)
        GPIUVReadBox.Text = ReadRegister(GPI_uv_lvl)
        GPIOVReadBox.Text = ReadRegister(GPI_ov_lvl)
        DTempColdReadBox.Text = ReadRegister(dtemp_cold_lvl)
        DTempHotReadBox.Text = ReadRegister(dtemp_hot_lvl)
        ' With every level applied, all alarm-box highlights are cleared.
        RestoreAlarmColors()
    End Sub

    ''' <summary>
    ''' Discards edits by redisplaying the stored fields; nothing is written to the chip.
    ''' </summary>
    Private Sub cmdACancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdACancel.Click
        SetTextBoxes()

    End Sub

    ''' <summary>
    ''' The range checks run first: on failure they revert the divider text to the stored values, so
    ''' the parse that follows re-stores the old pair. The values are then derived from the stored
    ''' resistors and shown; nothing is written to the chip here.
    ''' </summary>
    Private Sub cmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdApply.Click
        errorcheckresrangeVPFI()
        errorcheckresrangeVCAP()
        errorcheckresrangeVOUT()

        RupVPFI = Convert.ToSingle(RupVPFIval.Text)
        RloVPFI = Convert.ToSingle(RloVPFIval.Text)
        RupVCAP = Convert.ToSingle(RupVCAPval.Text)
        RloVCAP = Convert.ToSingle(RloVCAPval.Text)

        ' The bounds are compared as strings, by character order. Text outside them, such as
        ' "OPEN", is stored as -1, which the CAP1, RBal and REXT calculations treat as an absent
        ' resistor.
        If RupCAP1val.Text > "0" And RupCAP1val.Text < "99999999" Then
            RupCAP1 = Convert.ToSingle(RupCAP1val.Text)
        Else
            RupCAP1val.Text = "OPEN"
            RupCAP1 = -1
        End If

        If RloCAP1val.Text > "0" And RloCAP1val.Text < "99999999" Then
            RloCAP1 = Convert.ToSingle(RloCAP1val.Text)
        Else
            RloCAP1val.Text = "OPEN"
            RloCAP1 = -1
        End If

        RupVOUT = Convert.ToSingle(RupVOUTval.Text)
        RloVOUT = Convert.ToSingle(RloVOUTval.Text)
        RITST = Convert.ToSingle(RITSTval.Text)

        If REXTval.Text > "0" And REXTval.Text < "99999999" Then
            REXT = Convert.ToSingle(REXTval.Text)
        Else
            REXTval.Text = "OPEN"
            REXT = -1
        End If

        If RBalval.Text > "0" And RBalval.Text < "99999999" Then
            RBal = Convert.ToSingle(RBalval.Text)
        Else
            RBalval.Text = "OPEN"
            RBal = -1
        End If

        RSNSC = Convert.ToSingle(RSNSCval.Text)
        RSNSI = Convert.ToSingle(RSNSIval.Text)
        RT = Convert.ToSingle(RTVal.Text)

        RupVPFItrnc = Convert.ToSingle(RupVPFItol.Text)
        RloVPFItrnc = Convert.ToSingle(RloVPFItol.Text)
        RupVCAPtrnc = Convert.ToSingle(RupVCAPtol.Text)
        RloVCAPtrnc = Convert.ToSingle(RloVCAPtol.Text)
        RupVOUTtrnc = Convert.ToSingle(RupVOUTtol.Text)
        RloVOUTtrnc = Convert.ToSingle(RloVOUTtol.Text)

        ' Each divider gain is Rup / Rlo + 1: Rup = 300 and Rlo = 100 give 4.
        VPFIMult = RupVPFI / RloVPFI + 1
        VCAPMult = RupVCAP / RloVCAP + 1
        VOUTMult = RupVOUT / RloVOUT + 1

        VPFIFallingBox.Text = Format(VPFIFallingFB * VPFIMult, "0.000")
        VCAPMaxBox.Text = Format(VCAPMaxFB * VCAPMult, "0.000")
        VOUTBoostBox.Text = Format(VOUTFB * VOUTMult, "0.000")
        ' VCAPCurrent is read back from the formatted text, so it carries the three-decimal
        ' rounding.
        VCAPCurrent = Convert.ToDouble(VCAPMaxBox.Text)

        If RupCAP1 <> -1 And RloCAP1 <> -1 Then
            ' With CAP1Mult = (Rlo + Rup) / Rlo, a VCAP maximum of 4.8 and a gain of 4 show 1.200.
            ' If either CAP1 resistor is OPEN, the gain is 1 and the box shows "CAP1".
            CAP1Mult = (RloCAP1 + RupCAP1) / RloCAP1
            CAP1VDBox.Text = Format(VCAPMaxFB * VCAPMult / CAP1Mult, "0.000")
        Else
            CAP1Mult = 1
            CAP1VDBox.Text = "CAP1"
        End If

        ' Each sensitivity is Rup / (Rup + Rlo) times that resistor's tolerance. Rup = 300, Rlo =
        ' 100 and tolerances of 1 give 0.75 each, and the sum lines below add the pair, giving
        ' 1.5.
        RupVPFIsens.Text = Math.Round(RupVPFI / (RupVPFI + RloVPFI) * RupVPFItrnc, 2)
        RloVPFIsens.Text = Math.Round(RupVPFI / (RupVPFI + RloVPFI) * RloVPFItrnc, 2)
        RupVCAPsens.Text = Math.Round(RupVCAP / (RupVCAP + RloVCAP) * RupVCAPtrnc, 2)
        RloVCAPsens.Text = Math.Round(RupVCAP / (RupVCAP + RloVCAP) * RloVCAPtrnc, 2)
        RupVOUTsens.Text = Math.Round(RupVOUT / (RupVOUT + RloVOUT) * RupVOUTtrnc, 2)
        RloVOUTsens.Text = Math.Round(RupVOUT / (RupVOUT + RloVOUT) * RloVOUTtrnc, 2)

        ' Each current is a reference divided by its sense resistor. The frequency is 53500 / RT,
        ' so RT = 107 shows 500.0.
        ICHRGval.Text = Math.Round(SNSCRef / RSNSC, 2)
        IBoostval.Text = Math.Round(SNSBRef / RSNSC, 2)
        IINval.Text = Math.Round(ISNSRef / RSNSI, 2)
        FOSCVal.Text = Math.Round(53500 / RT, 1)

        VCAPFBBox_KeyDown(VCAPFBBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))

        SenssumVPFI.Text = Math.Round(RupVPFI / (RupVPFI + RloVPFI) * RupVPFItrnc + RupVPFI / (RupVPFI + RloVPFI) * RloVPFItrnc, 2)
        SenssumVCAP.Text = Math.Round(RupVCAP / (RupVCAP + RloVCAP) * RupVCAPtrnc + RupVCAP / (RupVCAP + RloVCAP) * RloVCAPtrnc, 2)
        SenssumVOUT.Text = Math.Round(RupVOUT / (RupVOUT + RloVOUT) * RupVOUTtrnc + RupVOUT / (RupVOUT + RloVOUT) * RloVOUTtrnc, 2)

        ' The resistor boxes now match the stored values, so their highlights are cleared.
        RestoreResistorColors()
    End Sub

    ''' <summary>
    ''' Puts the applied resistor values and tolerances back into the Hardware Config boxes,
    ''' showing OPEN for a resistor held as -1.
    ''' </summary>
    Private Sub cmdRCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRCancel.Click
        RupVPFIval.Text = CStr(RupVPFI)
        RloVPFIval.Text = CStr(RloVPFI)
        RupVCAPval.Text = CStr(RupVCAP)
        RloVCAPval.Text = CStr(RloVCAP)
        If RupCAP1 = -1 Then RupCAP1val.Text = "OPEN" Else RupCAP1val.Text = CStr(RupCAP1)
        If RloCAP1 = -1 Then RloCAP1val.Text = "OPEN" Else RloCAP1val.Text = CStr(RloCAP1)
        RupVOUTval.Text = CStr(RupVOUT)
        RloVOUTval.Text = CStr(RloVOUT)
        RITSTval.Text = CStr(RITST)
        If REXT = -1 Then REXTval.Text = "OPEN" Else REXTval.Text = CStr(REXT)
        If RBal = -1 Then RBalval.Text = "OPEN" Else RBalval.Text = CStr(RBal)
        RSNSCval.Text = CStr(RSNSC)
        RSNSIval.Text = CStr(RSNSI)
        RTVal.Text = CStr(RT)

        RupVPFItol.Text = CStr(RupVPFItrnc)
        RloVPFItol.Text = CStr(RloVPFItrnc)
        RupVCAPtol.Text = CStr(RupVCAPtrnc)
        RloVCAPtol.Text = CStr(RloVCAPtrnc)
        RupVOUTtol.Text = CStr(RupVOUTtrnc)
        RloVOUTtol.Text = CStr(RloVOUTtrnc)

        RestoreResistorColors()
    End Sub

    ''' <summary>
    ''' The defaults must be copied into the boxes before cmdApply_Click runs, because that handler
    ''' reads the boxes rather than the fields.
    ''' </summary>
    Private Sub RestoreRdefaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreRdefaults.Click
        LoadDefaultResistorValues()
        cmdRCancel_Click(cmdRCancel, New System.EventArgs())
        cmdApply_Click(cmdApply, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Restores the default alarm levels and writes them to the chip, which is then read back.
    ''' </summary>
    Private Sub cmdARestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdARestore.Click
        ' SetTextBoxes has to run before the apply, since cmdAApply_Click parses the levels from
        ' the boxes.
        LoadDefaultSelectLevels()
        SetTextBoxes()
        cmdAApply_Click(cmdAApply, New System.EventArgs())
    End Sub

    Private Sub RestoreAlarmColors()
        For Each Box As TextBox In {VINUVBox, VINOVBox, VOUTUVBox, VOUTOVBox, IINOCBox, IINOCValBox, ICHRGUCBox, ICHRGUCValBox,
                                    VCAPUVBox, VCAPOVBox, ESRHIBox, CAPLOBox, CAPUVBox, CAPOVBox, GPIUVBox, GPIOVBox, DTempColdbox, DTempHotBox}
            Box.BackColor = Color.White
        Next
    End Sub

    Private Sub RestoreResistorColors()
        For Each Box As TextBox In {RupVPFIval, RloVPFIval, RupVCAPval, RloVCAPval, RupCAP1val, RloCAP1val, RupVOUTval, RloVOUTval,
                                    RITSTval, REXTval, RBalval, RSNSCval, RSNSIval, RTVal,
                                    RupVPFItol, RloVPFItol, RupVCAPtol, RloVCAPtol, RupCAP1tol, RloCAP1tol, RupVOUTtol, RloVOUTtol}
            Box.BackColor = Color.White
        Next
    End Sub

#End Region


    ''' <summary>
    ''' Shows the stored fields in the alarm boxes and sets both unit labels and the CheckCAPScale
    ''' colour from CAPScaleSmall; CAPLOBox_KeyDown later reads that colour to choose mF or F. It
    ''' then replays each box's Enter handler so the write boxes hold the encoding of the shown
    ''' values. Nothing is written to the chip.
    ''' </summary>
    Sub SetTextBoxes()

        If CAPScaleSmall Then
            Label97.Text = "mF"
            Label124.Text = "mF"
            CheckCAPScale.Checked = True
            CheckCAPScale.BackColor = Color.LightCoral
        Else
            Label97.Text = "F"
            Label124.Text = "F"
            CheckCAPScale.Checked = False
            CheckCAPScale.BackColor = Color.PaleGreen
        End If

        VINUVBox.Text = Format(VINUV, "0.0000")
        VINOVBox.Text = Format(VINOV, "0.0000")
        VOUTUVBox.Text = Format(VOUTUV, "0.0000")
        VOUTOVBox.Text = Format(VOUTOV, "0.0000")
        IINOCBox.Text = Format(IINOC, "0.000")
        VCAPUVBox.Text = Format(VCAPUV, "0.0000")
        VCAPOVBox.Text = Format(VCAPOV, "0.0000")

        ICHRGUCBox.Text = Format(ICHRGUC, "0.000")
        ESRHIBox.Text = Format(ESRHi, "0.000")
        ' CAPLo is always shown with three decimals here; the CAPLOBox replay below then reformats
        ' it to the current scale.
        CAPLOBox.Text = Format(CAPLo, "0.000")
        CAPUVBox.Text = Format(CAPUV, "0.0000")
        CAPOVBox.Text = Format(CAPOV, "0.0000")

        GPIUVBox.Text = Format(GPIUV, "0.0000")
        GPIOVBox.Text = Format(GPIOV, "0.0000")
        DTempColdbox.Text = Format(DTempCold, "0.0")
        DTempHotBox.Text = Format(DTempHot, "0.0")
        VCAPFBBox.Text = Format(VCAPFB, "0.0000")
        VSHUNTBox.Text = Format(VSHUNT, "0.0000")

        VCAPUVBox_KeyDown(VCAPUVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        VCAPOVBox_KeyDown(VCAPOVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        VINUVBox_KeyDown(VINUVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        VINOVBox_KeyDown(VINOVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        VOUTUVBox_KeyDown(VOUTUVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        VOUTOVBox_KeyDown(VOUTOVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        IINOCBox_KeyDown(IINOCBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        ICHRGUCBox_KeyDown(ICHRGUCBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        ESRHIBox_KeyDown(ESRHIBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        CAPLOBox_KeyDown(CAPLOBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        CAPUVBox_KeyDown(CAPUVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        CAPOVBox_KeyDown(CAPOVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        GPIUVBox_KeyDown(GPIUVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        GPIOVBox_KeyDown(GPIOVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        DTempColdbox_Keydown(DTempColdbox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
        DTempHotbox_KeyDown(DTempHotBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))

    End Sub


#Region "Form Feedback Subs"
    ''' <summary>
    ''' Computes each branch of the test current and shows it. The REXT and RBal branches are
    ''' VCAPMult × VCAPFB × 1000 / R: with a gain of 4, VCAPFB = 1.2 and REXT = 4800, the REXT
    ''' branch is 1.0. Unlike CAPLOBox_KeyDown, the branches use the full VCAPMult × VCAPFB rather
    ''' than the headroom above CAP1Max.
    ''' </summary>
    Private Sub CalculateITST()
        Dim VCAP1VoltageDelta As Double
        Dim VCAP2VoltageDelta As Double
        Dim RBalCurr As Double
        Dim RExtCurr As Double
        Dim ITSTCurr As Double
        Dim ITestTotal As Double

        ' A zero VCAPFB is replaced with its default, and the field keeps that value afterwards.
        If VCAPFB = 0 Then VCAPFB = VCAPFBdef

        If REXT <> -1 And REXT <> 0 Then
            VCAP1VoltageDelta = ((VCAPMult * VCAPFB * 1000.0F) / REXT)
            IEXTval.Text = Math.Round(VCAP1VoltageDelta, 1)
        Else
            IEXTval.Text = "0"
            VCAP1VoltageDelta = 0
        End If

        If RBal <> -1 And RBal <> 0 Then
            VCAP2VoltageDelta = ((VCAPMult * VCAPFB * 1000.0F) / RBal)
            IBalval.Text = Math.Round(VCAP2VoltageDelta, 2)
        Else
            IBalval.Text = "0"
            VCAP2VoltageDelta = 0
        End If

        ' The ITST current is 1200 / RITST. Above 1000 ohms it is below 1.2 and is shown with four
        ' decimals instead of two.
        ITSTCurr = (1200.0F) / RITST
        If RITST > 1000 Then
            ITSTval.Text = Math.Round(ITSTCurr, 4)
        Else : ITSTval.Text = Math.Round(ITSTCurr, 2)
        End If

        ' The divider branches carry no 1000 factor, as in CAPLOBox_KeyDown.
        RBalCurr = VCAPMult * VCAPFB / (RloVCAP + RupVCAP)
        ' With RloCAP1 or RupCAP1 OPEN or 0, the CAP1 divider adds no current.
        If RloCAP1 > 0 And RupCAP1 > 0 Then
            RExtCurr = (VCAPMult * VCAPFB) / (RloCAP1 + RupCAP1)
        Else : RExtCurr = 0
        End If

        ITestTotal = VCAP2VoltageDelta + RExtCurr + VCAP1VoltageDelta + RBalCurr + ITSTCurr
        ' The number of decimals falls as the total grows: 123.456 shows as 123.5 and 5.4321 as
        ' 5.432.
        If ITestTotal > 1000 Then
            ITestTotalval.Text = Math.Round(ITestTotal, 0)
        ElseIf ITestTotal > 100 Then
            ITestTotalval.Text = Math.Round(ITestTotal, 1)
        ElseIf ITestTotal > 10 Then
            ITestTotalval.Text = Math.Round(ITestTotal, 2)
        Else : ITestTotalval.Text = Math.Round(ITestTotal, 3)
        End If
    End Sub

    ''' <summary>
    ''' Accepts the pair when the divider gain times 1.185 is at least VPFIMin (4.4) and the gain
    ''' times 1.2 is at most VPFIMax (35). For example, Rup/Rlo = 3 gives 4.74 and 4.8, both inside. On failure the text
    ''' reverts to the stored values. CDbl throws on text that is not a number.
    ''' </summary>
    Private Sub errorcheckresrangeVPFI()
        If (1 + CDbl(RupVPFIval.Text) / CDbl(RloVPFIval.Text)) * 1.185 < VPFIMin Or (1 + CDbl(RupVPFIval.Text) / CDbl(RloVPFIval.Text)) * 1.2 > VPFIMax Then
            MessageBox.Show("This combination of resistors is not compatible with the operating range of regulator VPFI", "Warning", MessageBoxButtons.OK)
            RupVPFIval.Text = CStr(RupVPFI)
            RloVPFIval.Text = CStr(RloVPFI)
        End If
    End Sub

    ''' <summary>
    ''' Same check for VCAP, using 1.105 for both bounds: the gain times 1.105 must lie between
    ''' VCAPMin and VCAPMax.
    ''' </summary>
    Private Sub errorcheckresrangeVCAP()
        If (1 + CDbl(RupVCAPval.Text) / CDbl(RloVCAPval.Text)) * 1.105 < VCAPMin Or (1 + CDbl(RupVCAPval.Text) / CDbl(RloVCAPval.Text)) * 1.105 > VCAPMax Then
            MessageBox.Show("This combination of resistors is not compatible with the operating range of regulator VCAP", "Warning", MessageBoxButtons.OK)
            RupVCAPval.Text = CStr(RupVCAP)
            RloVCAPval.Text = CStr(RloVCAP)
        End If
    End Sub

    ''' <summary>
    ''' Same check for VOUT: the gain times VOUTFB must lie between VOUTMin and VOUTMax.
    ''' </summary>
    Private Sub errorcheckresrangeVOUT()
        If (1 + CDbl(RupVOUTval.Text) / CDbl(RloVOUTval.Text)) * VOUTFB < VOUTMin Or (1 + CDbl(RupVOUTval.Text) / CDbl(RloVOUTval.Text)) * VOUTFB > VOUTMax Then
            MessageBox.Show("This combination of resistors is not compatible with the operating range of regulator VOUT", "Warning", MessageBoxButtons.OK)
            RupVOUTval.Text = CStr(RupVOUT)
            RloVOUTval.Text = CStr(RloVOUT)
        End If
    End Sub

#End Region


End Class
