' Converts voltages typed on this form into the hex words of a device's threshold and feedback
' registers, and turns raw hex readings into a displayed charge current and die temperature. Each
' threshold box handler rounds the typed value to a whole number of LSB steps and shows the
' rounded voltage back. It then stages a four-digit 16-bit hex word in the matching write box and
' highlights the box when the text differs from the stored field. The VCAPFB and VCAP handlers
' write the feedback DAC register at once, read it back and then call CalculateITST. LostFocus
' handlers replay the KeyDown handler with a synthetic Enter key, and no KeyDown handler acts
' until InitDone is set. Monitor-bit checkboxes show their state as 1 or 0, call
' UpdateM_MonitorReg, and call the write button handler when auto update is enabled.
Partial Public Class D3350
    Inherits System.Windows.Forms.Form

#Region "Members"
#Region "FORM ROUTINES"

    ''' <summary>
    ''' Shows the charge current from the hex reading in MeasICHRGRead, or N/A and -- when the
    ''' reading is unusable. The scan checks at most the first four characters and stops on N or X.
    ''' Mid returns an empty string past the end of the text, so a reading shorter than four
    ''' characters also counts as unusable.
    ''' </summary>
    Private Sub SetICHRG()
        Dim ICHRG As Double
        Dim hexval As Integer
        Dim ichrgtemp As String = ""
        Dim Cnt As Integer = 1
        ' After this loop ichrgtemp holds the last character examined. It passes the test below
        ' only if the loop ran all four passes without exiting.
        For i As UInt16 = 1 To 4
            ichrgtemp = Mid(MeasICHRGRead, Cnt, 1)
            If ichrgtemp = "N" Or ichrgtemp = "" Or ichrgtemp = "X" Then Exit For
            Cnt += 1
        Next i

        If ichrgtemp <> "N" And ichrgtemp <> "" And ichrgtemp <> "X" Then

            ' The count comes from ConvertTwosCompliment applied to the whole reading, while the
            ' read box shows the raw text unchanged.
            hexval = ConvertTwosCompliment(MeasICHRGRead)
            ICHRGREAD.Text = MeasICHRGRead
            ' An RSNSC of zero or below would make the division meaningless, so the current box
            ' shows /0 instead of a number.
            If RSNSC > 0 Then
                ' Current = IINICHRGMult * 1000 * count / RSNSC. For example, a count of 100 with
                ' RSNSC 10 gives IINICHRGMult * 10000, shown to three decimals.
                ICHRG = IINICHRGMult * 1000
                ICHRG = ICHRG * hexval / RSNSC
                MICHRG.Text = Format(ICHRG, "0.000")
            Else
                MICHRG.Text = "/0"
            End If
        Else
            ICHRGREAD.Text = "N/A"
            MICHRG.Text = "--"
        End If
    End Sub

    ''' <summary>
    ''' Uses the same four-character validity scan as SetICHRG. A reading with N or X in its first
    ''' four characters, or one shorter than four, shows N/A and --.
    ''' </summary>
    Private Sub SetDTemp()
        Dim DTEMP As Double
        Dim hexval As Integer
        Dim dtemptemp As String = ""
        Dim CNT As Integer = 1
        For i As UInt16 = 1 To 4
            dtemptemp = Mid(MeasDTempRead, CNT, 1)
            If dtemptemp = "N" Or dtemptemp = "" Or dtemptemp = "X" Then Exit For
            CNT += 1
        Next i
        If dtemptemp <> "N" And dtemptemp <> "" And dtemptemp <> "X" Then
            DTempREAD.Text = MeasDTempRead
            ' The word is parsed as an unsigned count: Convert.ToInt32 with base 16 maps a
            ' four-digit word to 0 through 65535, so 0100 becomes 256 and FFFF becomes 65535.
            hexval = Convert.ToInt32(MeasDTempRead, 16)
            ' Temperature is linear in the count: DieTempLSB per step, minus DieTempOffset. A
            ' count of 256 gives 256 * DieTempLSB - DieTempOffset, shown to one decimal.
            DTEMP = DieTempLSB * hexval
            DTEMP -= DieTempOffset
            MDTemp.Text = Format(DTEMP, "0.0")
        Else
            DTempREAD.Text = "N/A"
            MDTemp.Text = "--"
        End If

    End Sub

    ''' <summary>
    ''' Only changes the look and caption of this checkbox. Its Checked state is what the
    ''' monitor-bit handlers test before calling the write button handler.
    ''' </summary>
    Private Sub CheckUpdateEN_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckUpdateEN.CheckedChanged
        If CheckUpdateEN.Checked Then
            CheckUpdateEN.BackColor = System.Drawing.Color.PaleGreen
            CheckUpdateEN.Text = "Auto Update Enabled"
        Else
            CheckUpdateEN.BackColor = System.Drawing.Color.LightCoral
            CheckUpdateEN.Text = "Auto Update Disabled"
        End If
    End Sub
#End Region ' FORM ROUTINES

#Region "EVENTS"

    ''' <summary>
    ''' Leaving the box replays the Enter handling, so a value typed without pressing Enter is still
    ''' validated and written. The synthetic Enter still does nothing before InitDone is set.
    ''' </summary>
    Private Sub VCAPFBBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles VCAPFBBox.LostFocus
        VCAPFBBox_KeyDown(VCAPFBBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>
    ''' Same replay for VCAPBox, so leaving it applies the VCAP value as if Enter had been pressed.
    ''' </summary>
    Private Sub VCAPBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles VCAPBox.LostFocus
        VCAPBox_KeyDown(VCAPBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>
    ''' Replays Enter through CAPESRBox_KeyDown when the box loses focus.
    ''' </summary>
    Private Sub CAPESRBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CAPESRBox.LostFocus
        CAPESRBox_KeyDown(CAPESRBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>
    ''' Replays Enter through VSHUNTBox_KeyDown when the box loses focus.
    ''' </summary>
    Private Sub VSHUNTBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles VSHUNTBox.LostFocus
        VSHUNTBox_KeyDown(VSHUNTBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>
    ''' The caption mirrors the bit value as 1 or 0, and the pale goldenrod background marks the box
    ''' as changed. CheckedChanged also fires when code sets Checked, so a programmatic refresh runs
    ''' this same path, including the write when auto update is on.
    ''' </summary>
    Private Sub CheckMPowerReturned_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMPowerReturned.CheckedChanged
        If CheckMPowerReturned.Checked Then
            CheckMPowerReturned.Text = "1"
        Else
            CheckMPowerReturned.Text = "0"
        End If
        UpdateM_MonitorReg()
        CheckMPowerReturned.BackColor = Color.PaleGoldenrod
        ' With auto update enabled, the change is pushed at once by calling the write button
        ' handler. Otherwise it waits until the user presses that button.
        If CheckUpdateEN.Checked Then WriteStopButton_Click(WriteStopButton, New System.EventArgs)
    End Sub

    ''' <summary>
    ''' Same sequence as CheckMPowerReturned_CheckedChanged for this bit: caption,
    ''' UpdateM_MonitorReg, highlight, then the optional immediate write.
    ''' </summary>
    Private Sub CheckMPowerFailed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMPowerFailed.CheckedChanged
        If CheckMPowerFailed.Checked Then
            CheckMPowerFailed.Text = "1"
        Else
            CheckMPowerFailed.Text = "0"
        End If
        UpdateM_MonitorReg()
        CheckMPowerFailed.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked Then WriteStopButton_Click(WriteStopButton, New System.EventArgs)
    End Sub

    ''' <summary>
    ''' Same four-step sequence for this monitor bit.
    ''' </summary>
    Private Sub CheckMESRLowQ_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMESRLowQ.CheckedChanged
        If CheckMESRLowQ.Checked Then
            CheckMESRLowQ.Text = "1"
        Else
            CheckMESRLowQ.Text = "0"
        End If
        UpdateM_MonitorReg()
        CheckMESRLowQ.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked Then WriteStopButton_Click(WriteStopButton, New System.EventArgs)
    End Sub

    ''' <summary>
    ''' Same four-step sequence for this monitor bit.
    ''' </summary>
    Private Sub CheckMESRFailed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMESRFailed.CheckedChanged
        If CheckMESRFailed.Checked Then
            CheckMESRFailed.Text = "1"
        Else
            CheckMESRFailed.Text = "0"
        End If
        UpdateM_MonitorReg()
        CheckMESRFailed.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked Then WriteStopButton_Click(WriteStopButton, New System.EventArgs)
    End Sub

    ''' <summary>
    ''' Same four-step sequence for this monitor bit.
    ''' </summary>
    Private Sub CheckMCAPFailed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMCAPFailed.CheckedChanged
        If CheckMCAPFailed.Checked Then
            CheckMCAPFailed.Text = "1"
        Else
            CheckMCAPFailed.Text = "0"
        End If
        UpdateM_MonitorReg()
        CheckMCAPFailed.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked Then WriteStopButton_Click(WriteStopButton, New System.EventArgs)
    End Sub

    ''' <summary>
    ''' Same four-step sequence for this monitor bit.
    ''' </summary>
    Private Sub CheckMESRDone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMESRDone.CheckedChanged
        If CheckMESRDone.Checked Then
            CheckMESRDone.Text = "1"
        Else
            CheckMESRDone.Text = "0"
        End If
        UpdateM_MonitorReg()
        CheckMESRDone.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked Then WriteStopButton_Click(WriteStopButton, New System.EventArgs)
    End Sub

    ''' <summary>
    ''' Same four-step sequence for this monitor bit.
    ''' </summary>
    Private Sub CheckMCAPDone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMCAPDone.CheckedChanged
        If CheckMCAPDone.Checked Then
            CheckMCAPDone.Text = "1"
        Else
            CheckMCAPDone.Text = "0"
        End If
        UpdateM_MonitorReg()
        CheckMCAPDone.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked Then WriteStopButton_Click(WriteStopButton, New System.EventArgs)
    End Sub

    ''' <summary>
    ''' Same four-step sequence for this monitor bit.
    ''' </summary>
    Private Sub CheckMPending_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMPending.CheckedChanged
        If CheckMPending.Checked Then
            CheckMPending.Text = "1"
        Else
            CheckMPending.Text = "0"
        End If
        UpdateM_MonitorReg()
        CheckMPending.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked Then WriteStopButton_Click(WriteStopButton, New System.EventArgs)
    End Sub

    ''' <summary>
    ''' Same four-step sequence for this monitor bit.
    ''' </summary>
    Private Sub CheckMScheduled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMScheduled.CheckedChanged
        If CheckMScheduled.Checked Then
            CheckMScheduled.Text = "1"
        Else
            CheckMScheduled.Text = "0"
        End If
        UpdateM_MonitorReg()
        CheckMScheduled.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked Then WriteStopButton_Click(WriteStopButton, New System.EventArgs)
    End Sub

    ''' <summary>
    ''' Same four-step sequence for this monitor bit.
    ''' </summary>
    Private Sub CheckMActive_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMActive.CheckedChanged
        If CheckMActive.Checked Then
            CheckMActive.Text = "1"
        Else
            CheckMActive.Text = "0"
        End If
        UpdateM_MonitorReg()
        CheckMActive.BackColor = Color.PaleGoldenrod
        If CheckUpdateEN.Checked Then WriteStopButton_Click(WriteStopButton, New System.EventArgs)
    End Sub


    ''' <summary>
    ''' Rounds the typed feedback voltage onto a grid of 0.6375 V plus 0.0375 V per step, writes the
    ''' step to vcapfbd_dac and reads it back. For example, 1.0 gives (1.0 - 0.6375) / 0.0375 =
    ''' 9.67, which rounds to 10. That is shown as 1.0125 and written as 000A.
    ''' </summary>
    Private Sub VCAPFBBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VCAPFBBox.KeyDown
        If e.KeyCode = Keys.Enter And InitDone Then
            Dim tempnum As Single
            Dim tempword As Single
            If Single.TryParse(VCAPFBBox.Text, tempword) Then
                ' Accepted inputs run from 0.6 to 1.21. Inputs below 0.6375 are clamped to step 0
                ' by the next test, and 1.21 gives 15.27, which rounds to step 15. The step
                ' therefore fits one hex digit, and "000" plus Hex always makes a four-character
                ' word.
                If tempword >= 0.6 And tempword <= 1.21 Then
                    ' WriteBusy stays True across the register write and read-back, and is cleared
                    ' before CalculateITST runs.
                    WriteBusy = True
                    tempnum = Convert.ToSingle(VCAPFBBox.Text) - 0.6375
                    If tempnum < 0 Then
                        tempnum = 0
                    End If
                    ' Math.Round rounds a value exactly halfway between two steps to the even
                    ' step.
                    tempnum = Math.Round((tempnum / 0.0375), 0) 'Go from VCAPFB voltage to VCAPFB bits
                    tempword = tempnum * 0.0375 + 0.6375 'Calcuate the VCAPFB voltage
                    VCAPFBBox.Text = Format(tempword, "0.0000")
                    ' VCAPFB stores the rounded grid voltage, not the typed one. VCAPBox is
                    ' derived from it through VCAPMult, so both boxes show the same setting.
                    VCAPFB = tempword
                    tempword = VCAPMult * tempword
                    VCAPBox.Text = Format(tempword, "0.000")
                    VCAPFBWriteBox.Text = "000" + Hex(tempnum)
                    WriteRegister(vcapfbd_dac, VCAPFBWriteBox.Text)
                    ' The read box shows what the device returned after the write, so any
                    ' difference from the write box is visible.
                    VCAPFBReadBox.Text = ReadRegister(vcapfbd_dac)
                    WriteBusy = False
                    ' Runs only on the accepted path, after VCAPFB and the register have been
                    ' updated.
                    CalculateITST()
                Else
                    ' A rejected value resets both boxes to the 1.2 V feedback display but leaves
                    ' VCAPFB and the register unchanged.
                    MessageBox.Show("Please enter a number between 0.6375 and 1.2", "Warning", MessageBoxButtons.OK)
                    VCAPFBBox.Text = Format(1.2, "0.0000")
                    VCAPBox.Text = Format(VCAPMult * 1.2, "0.000")
                End If
            Else
                ' Text that does not parse resets the display the same way, without a message.
                VCAPFBBox.Text = Format(1.2, "0.0000")
                VCAPBox.Text = Format(VCAPMult * 1.2, "0.000")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Divides the typed VCAP voltage by VCAPMult to get a feedback voltage, then uses the same
    ''' step grid as VCAPFBBox_KeyDown, clamped to steps 0 through 15. With VCAPMult 2, entering 2.5
    ''' gives 1.25, and (1.25 - 0.6375) / 0.0375 = 16.33 rounds to 16. That is clamped to 15, so
    ''' 1.2000 and 2.400 are shown and 000F is written.
    ''' </summary>
    Private Sub VCAPBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VCAPBox.KeyDown
        If e.KeyCode = Keys.Enter And InitDone Then
            Dim tempnum, tempword, max, min As Double
            If Double.TryParse(VCAPBox.Text, tempword) Then
                ' A VCAPMult of zero would make the division undefined, so the entry is refused
                ' with a message and nothing is written.
                If VCAPMult <> 0 Then
                    ' max and min appear only in the warning text. The test below accepts 0 up to
                    ' max + 5, and the clamp to step 15 brings anything above max back to the top
                    ' of the grid.
                    max = Math.Round((VCAPMult * 1.2), 3)
                    min = Math.Round((VCAPMult * 0.6375), 3)
                    If tempword >= 0 And tempword <= (max + 5) Then

                        WriteBusy = True
                        tempword = tempword / VCAPMult
                        tempnum = tempword - 0.6375
                        tempnum = Math.Round((tempnum / 0.0375), 0) 'Go from VCAPFB voltage to VCAPFB bits
                        ' Inputs under VCAPMult * 0.6375 give a negative step and are clamped to
                        ' step 0, the 0.6375 V feedback level.
                        If tempnum < 0 Then
                            tempnum = 0
                        ElseIf tempnum > 15 Then
                            tempnum = 15
                        End If

                        tempword = tempnum * 0.0375 + 0.6375 'Calcuate the VCAPFB voltage
                        VCAPFBBox.Text = Format(tempword, "0.0000")
                        VCAPFB = tempword
                        ' VCAPBox is rewritten from the clamped step, so an entry outside the grid
                        ' is replaced by the voltage actually written.
                        tempword = VCAPMult * tempword
                        VCAPBox.Text = Format(tempword, "0.000")
                        VCAPFBWriteBox.Text = "000" + Hex(tempnum)
                        WriteRegister(vcapfbd_dac, VCAPFBWriteBox.Text)
                        VCAPFBReadBox.Text = ReadRegister(vcapfbd_dac)
                        WriteBusy = False
                        CalculateITST()
                    Else
                        ' The same rejection reset as the VCAPFB handler: display only, with no
                        ' change to VCAPFB or the register.
                        MessageBox.Show("Please enter a number between " & min & "V and " & max & "V", "Warning", MessageBoxButtons.OK)
                        VCAPFBBox.Text = Format(1.2, "0.0000")
                        VCAPBox.Text = Format(VCAPMult * 1.2, "0.000")
                    End If
                Else
                    MessageBox.Show("VCAP Resistor FB network incorrect. Please select the Resistor Change button and fix.", "Warning", MessageBoxButtons.OK)
                End If
            Else
                VCAPFBBox.Text = Format(1.2, "0.0000")
                VCAPBox.Text = Format(VCAPMult * 1.2, "0.000")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Converts the typed voltage to a whole number of VCAPxLSB steps and stages it as a 16-bit hex
    ''' word in CAPUVWriteBox. Unlike the VCAPFB handlers, it writes no register. A negative count
    ''' is stored as 65536 plus the count, its 16-bit two's complement, so -3 becomes 65533 and is
    ''' staged as FFFD.
    ''' </summary>
    Private Sub CAPUVBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CAPUVBox.KeyDown
        If e.KeyCode = Keys.Enter And InitDone Then
            Dim tempnum As Single
            Dim tempword As Single
            If Single.TryParse(CAPUVBox.Text, tempword) Then
                If tempword >= -6.0127 And tempword <= 6.0127 Then
                    tempnum = tempword  'Go from VCAP voltage to VCAP bits
                    tempnum = Math.Round((tempnum / VCAPxLSB), 0)
                    ' tempword keeps the signed count, so the displayed voltage stays negative for
                    ' negative inputs. tempnum is then shifted to the unsigned form used for the
                    ' hex word.
                    tempword = tempnum 'Calcuate the VCAP Voltage
                    If tempnum < 0 Then
                        tempnum = (65536 + tempnum)
                    End If

                    tempword = tempword * VCAPxLSB 'Calcuate the VCAP Voltage
                    CAPUVBox.Text = Format(tempword, "0.0000")
                    ' Hex omits leading zeros, so these branches pad to four digits. A count of 20
                    ' gives 14, padded to 0014. A count of 300 gives 12C, padded to 012C. A count
                    ' above 4095 already has four digits.
                    If tempnum > 4095 Then
                        CAPUVWriteBox.Text = Hex(tempnum)
                    ElseIf tempnum > 255 Then
                        CAPUVWriteBox.Text = "0" + Hex(tempnum)
                    ElseIf tempnum > 15 Then
                        CAPUVWriteBox.Text = "00" + Hex(tempnum)
                    Else
                        CAPUVWriteBox.Text = "000" + Hex(tempnum)
                    End If
                Else
                    MessageBox.Show("Please enter a number between -6.0127 and 6.0127", "Warning", MessageBoxButtons.OK)
                    ' Out-of-range input is replaced by 0.0000, not by the stored CAPUV, and the
                    ' write box keeps its previous word.
                    CAPUVBox.Text = "0.0000"
                End If
                ' The box is highlighted when the rounded text differs from the stored CAPUV
                ' formatted the same way, marking a value not yet applied; matching text restores
                ' white. On unparsable text, the outer branch resets the text but leaves the
                ' colour as it was.
                If CAPUVBox.Text <> Format(CAPUV, "0.0000") Then
                    CAPUVBox.BackColor = Color.PaleGoldenrod
                Else
                    CAPUVBox.BackColor = Color.White
                End If
            Else
                CAPUVBox.Text = "0.0000"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Replays Enter so that leaving the box rounds and stages the value the same way.
    ''' </summary>
    Private Sub CAPUVBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CAPUVBox.LostFocus
        CAPUVBox_KeyDown(CAPUVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>
    ''' Same conversion as CAPUVBox_KeyDown, using VCAPxLSB and the ±6.0127 range, staged in
    ''' CAPOVWriteBox and compared against the stored CAPOV.
    ''' </summary>
    Private Sub CAPOVBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CAPOVBox.KeyDown
        If e.KeyCode = Keys.Enter And InitDone Then
            Dim tempnum As Single
            Dim tempword As Single
            If Single.TryParse(CAPOVBox.Text, tempword) Then
                If tempword >= -6.0127 And tempword <= 6.0127 Then
                    tempnum = tempword  'Go from VCAP voltage to VCAP bits
                    tempnum = Math.Round((tempnum / VCAPxLSB), 0)
                    tempword = tempnum 'Calcuate the VCAP Voltage
                    If tempnum < 0 Then
                        tempnum = (65536 + tempnum)
                    End If
                    tempword = tempword * VCAPxLSB 'Calcuate the VCAP Voltage
                    CAPOVBox.Text = Format(tempword, "0.0000")
                    If tempnum > 4095 Then
                        CAPOVWriteBox.Text = Hex(tempnum)
                    ElseIf tempnum > 255 Then
                        CAPOVWriteBox.Text = "0" + Hex(tempnum)
                    ElseIf tempnum > 15 Then
                        CAPOVWriteBox.Text = "00" + Hex(tempnum)
                    Else
                        CAPOVWriteBox.Text = "000" + Hex(tempnum)
                    End If
                Else
                    MessageBox.Show("Please enter a number between -6.0127 and 6.0127", "Warning", MessageBoxButtons.OK)
                    CAPOVBox.Text = "0.0000"
                End If
                If CAPOVBox.Text <> Format(CAPOV, "0.0000") Then
                    CAPOVBox.BackColor = Color.PaleGoldenrod
                Else
                    CAPOVBox.BackColor = Color.White
                End If
            Else
                CAPOVBox.Text = "0.0000"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Replays Enter when the box loses focus.
    ''' </summary>
    Private Sub CAPOVBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CAPOVBox.LostFocus
        CAPOVBox_KeyDown(CAPOVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>
    ''' Same conversion, using VCAPxLSB and the ±6.0127 range, staged in GPIUVWriteBox and compared
    ''' against the stored GPIUV.
    ''' </summary>
    Private Sub GPIUVBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GPIUVBox.KeyDown
        If e.KeyCode = Keys.Enter And InitDone Then
            Dim tempnum As Single
            Dim tempword As Single
            If Single.TryParse(GPIUVBox.Text, tempword) Then
                If tempword >= -6.0127 And tempword <= 6.0127 Then
                    tempnum = tempword  'Go from VCAP voltage to VCAP bits
                    tempnum = Math.Round((tempnum / VCAPxLSB), 0)
                    tempword = tempnum 'Calcuate the VCAP Voltage
                    If tempnum < 0 Then
                        tempnum = (65536 + tempnum)
                    End If
                    tempword = tempword * VCAPxLSB 'Calcuate the VCAP Voltage
                    GPIUVBox.Text = Format(tempword, "0.0000")
                    If tempnum > 4095 Then
                        GPIUVWriteBox.Text = Hex(tempnum)
                    ElseIf tempnum > 255 Then
                        GPIUVWriteBox.Text = "0" + Hex(tempnum)
                    ElseIf tempnum > 15 Then
                        GPIUVWriteBox.Text = "00" + Hex(tempnum)
                    Else
                        GPIUVWriteBox.Text = "000" + Hex(tempnum)
                    End If
                Else
                    MessageBox.Show("Please enter a number between -6.0127 and 6.0127", "Warning", MessageBoxButtons.OK)
                    GPIUVBox.Text = "0.0000"
                End If
                If GPIUVBox.Text <> Format(GPIUV, "0.0000") Then
                    GPIUVBox.BackColor = Color.PaleGoldenrod
                Else
                    GPIUVBox.BackColor = Color.White
                End If
            Else
                GPIUVBox.Text = "0.0000"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Replays Enter when the box loses focus.
    ''' </summary>
    Private Sub GPIUVBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GPIUVBox.LostFocus
        GPIUVBox_KeyDown(GPIUVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>
    ''' Same conversion, using VCAPxLSB and the ±6.0127 range, staged in GPIOVWriteBox and compared
    ''' against the stored GPIOV.
    ''' </summary>
    Private Sub GPIOVBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GPIOVBox.KeyDown
        If e.KeyCode = Keys.Enter And InitDone Then
            Dim tempnum As Single
            Dim tempword As Single
            If Single.TryParse(GPIOVBox.Text, tempword) Then
                If tempword >= -6.0127 And tempword <= 6.0127 Then
                    tempnum = tempword  'Go from VCAP voltage to VCAP bits
                    tempnum = Math.Round((tempnum / VCAPxLSB), 0)
                    tempword = tempnum 'Calcuate the VCAP Voltage
                    If tempnum < 0 Then
                        tempnum = (65536 + tempnum)
                    End If
                    tempword = tempword * VCAPxLSB 'Calcuate the VCAP Voltage
                    GPIOVBox.Text = Format(tempword, "0.0000")
                    If tempnum > 4095 Then
                        GPIOVWriteBox.Text = Hex(tempnum)
                    ElseIf tempnum > 255 Then
                        GPIOVWriteBox.Text = "0" + Hex(tempnum)
                    ElseIf tempnum > 15 Then
                        GPIOVWriteBox.Text = "00" + Hex(tempnum)
                    Else
                        GPIOVWriteBox.Text = "000" + Hex(tempnum)
                    End If
                Else
                    MessageBox.Show("Please enter a number between -6.0127 and 6.0127", "Warning", MessageBoxButtons.OK)
                    GPIOVBox.Text = "0.0000"
                End If
                If GPIOVBox.Text <> Format(GPIOV, "0.0000") Then
                    GPIOVBox.BackColor = Color.PaleGoldenrod
                Else
                    GPIOVBox.BackColor = Color.White
                End If
            Else
                GPIOVBox.Text = "0.0000"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Replays Enter when the box loses focus.
    ''' </summary>
    Private Sub GPIOVBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GPIOVBox.LostFocus
        GPIOVBox_KeyDown(GPIOVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
    End Sub


    ''' <summary>
    ''' Uses VINVOUTLSB and a ±72.415 range. Out-of-range or unparsable input restores the stored
    ''' VINUV rather than 0.0000, so an out-of-range entry always ends with the text equal to VINUV
    ''' and a white box.
    ''' </summary>
    Private Sub VINUVBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VINUVBox.KeyDown
        If e.KeyCode = Keys.Enter And InitDone Then
            Dim tempnum As Single
            Dim tempword As Single
            If Single.TryParse(VINUVBox.Text, tempword) Then
                If tempword >= -72.415 And tempword <= 72.415 Then
                    tempnum = tempword  'Go from VCAP voltage to VCAP bits
                    tempnum = Math.Round((tempnum / VINVOUTLSB), 0)
                    tempword = tempnum 'Calcuate the VCAP Voltage
                    If tempnum < 0 Then
                        tempnum = (65536 + tempnum)
                    End If
                    tempword = tempword * VINVOUTLSB 'Calcuate the VCAP Voltage
                    VINUVBox.Text = Format(tempword, "0.0000")
                    If tempnum > 4095 Then
                        VINUVWriteBox.Text = Hex(tempnum)
                    ElseIf tempnum > 255 Then
                        VINUVWriteBox.Text = "0" + Hex(tempnum)
                    ElseIf tempnum > 15 Then
                        VINUVWriteBox.Text = "00" + Hex(tempnum)
                    Else
                        VINUVWriteBox.Text = "000" + Hex(tempnum)
                    End If
                Else
                    MessageBox.Show("Please enter a number between -72.415 and 72.415", "Warning", MessageBoxButtons.OK)
                    VINUVBox.Text = Format(VINUV, "0.0000")
                End If
                If VINUVBox.Text <> Format(VINUV, "0.0000") Then
                    VINUVBox.BackColor = Color.PaleGoldenrod
                Else
                    VINUVBox.BackColor = Color.White
                End If
            Else
                VINUVBox.Text = Format(VINUV, "0.0000")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Replays Enter when the box loses focus.
    ''' </summary>
    Private Sub VINUVBox_Lostfocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles VINUVBox.LostFocus
        VINUVBox_KeyDown(VINUVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>
    ''' Same as VINUVBox_KeyDown, but staged in VINOVWriteBox and restored from and compared against
    ''' the stored VINOV.
    ''' </summary>
    Private Sub VINOVBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VINOVBox.KeyDown
        If e.KeyCode = Keys.Enter And InitDone Then
            Dim tempnum As Single
            Dim tempword As Single
            If Single.TryParse(VINOVBox.Text, tempword) Then
                If tempword >= -72.415 And tempword <= 72.415 Then
                    tempnum = tempword  'Go from VCAP voltage to VCAP bits
                    tempnum = Math.Round((tempnum / VINVOUTLSB), 0)
                    tempword = tempnum 'Calcuate the VCAP Voltage
                    If tempnum < 0 Then
                        tempnum = (65536 + tempnum)
                    End If
                    tempword = tempword * VINVOUTLSB 'Calcuate the VCAP Voltage
                    VINOVBox.Text = Format(tempword, "0.0000")
                    If tempnum > 4095 Then
                        VINOVWriteBox.Text = Hex(tempnum)
                    ElseIf tempnum > 255 Then
                        VINOVWriteBox.Text = "0" + Hex(tempnum)
                    ElseIf tempnum > 15 Then
                        VINOVWriteBox.Text = "00" + Hex(tempnum)
                    Else
                        VINOVWriteBox.Text = "000" + Hex(tempnum)
                    End If
                Else
                    MessageBox.Show("Please enter a number between -72.415 and 72.415", "Warning", MessageBoxButtons.OK)
                    VINOVBox.Text = Format(VINOV, "0.0000")
                End If
                If VINOVBox.Text <> Format(VINOV, "0.0000") Then
                    VINOVBox.BackColor = Color.PaleGoldenrod
                Else
                    VINOVBox.BackColor = Color.White
                End If
            Else
                VINOVBox.Text = Format(VINOV, "0.0000")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Replays Enter when the box loses focus.
    ''' </summary>
    Private Sub VINOVBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles VINOVBox.LostFocus
        VINOVBox_KeyDown(VINOVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>
    ''' Uses VCAPLSB and a ±48.3641 range. The range test and the step count read the text again
    ''' with Convert.ToSingle rather than using tempword. Rejected or unparsable input resets to
    ''' 0.0000.
    ''' </summary>
    Private Sub VCAPUVBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VCAPUVBox.KeyDown
        If e.KeyCode = Keys.Enter And InitDone Then
            Dim tempnum As Single
            Dim tempword As Single
            If Single.TryParse(VCAPUVBox.Text, tempword) Then
                If Convert.ToSingle(VCAPUVBox.Text) >= -48.3641 And Convert.ToSingle(VCAPUVBox.Text) <= 48.3641 Then
                    tempnum = Convert.ToSingle(VCAPUVBox.Text)  'Go from VCAP voltage to VCAP bits
                    tempnum = Math.Round((tempnum / VCAPLSB), 0)
                    tempword = tempnum 'Calcuate the VCAP Voltage
                    If tempnum < 0 Then
                        tempnum = (65536 + tempnum)
                    End If
                    tempword = tempword * VCAPLSB 'Calcuate the VCAP Voltage
                    VCAPUVBox.Text = Format(tempword, "0.0000")
                    If tempnum > 4095 Then
                        VCAPUVWriteBox.Text = Hex(tempnum)
                    ElseIf tempnum > 255 Then
                        VCAPUVWriteBox.Text = "0" + Hex(tempnum)
                    ElseIf tempnum > 15 Then
                        VCAPUVWriteBox.Text = "00" + Hex(tempnum)
                    Else
                        VCAPUVWriteBox.Text = "000" + Hex(tempnum)
                    End If
                Else
                    MessageBox.Show("Please enter a number between -48.3641 and 48.3641", "Warning", MessageBoxButtons.OK)
                    VCAPUVBox.Text = "0.0000"
                End If
                If VCAPUVBox.Text <> Format(VCAPUV, "0.0000") Then
                    VCAPUVBox.BackColor = Color.PaleGoldenrod
                Else
                    VCAPUVBox.BackColor = Color.White
                End If
            Else
                VCAPUVBox.Text = "0.0000"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Replays Enter when the box loses focus.
    ''' </summary>
    Private Sub VCAPUVBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles VCAPUVBox.LostFocus
        VCAPUVBox_KeyDown(VCAPUVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>
    ''' Same as VCAPUVBox_KeyDown, using VCAPLSB and the ±48.3641 range, but tested and rounded from
    ''' tempword. The result is staged in VCAPOVWriteBox and compared against the stored VCAPOV.
    ''' </summary>
    Private Sub VCAPOVBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VCAPOVBox.KeyDown
        If e.KeyCode = Keys.Enter And InitDone Then
            Dim tempnum As Single
            Dim tempword As Single
            If Single.TryParse(VCAPOVBox.Text, tempword) Then
                If tempword >= -48.3641 And tempword <= 48.3641 Then
                    tempnum = tempword  'Go from VCAP voltage to VCAP bits
                    tempnum = Math.Round((tempnum / VCAPLSB), 0)
                    tempword = tempnum 'Calcuate the VCAP Voltage
                    If tempnum < 0 Then
                        tempnum = (65536 + tempnum)
                    End If
                    tempword = tempword * VCAPLSB 'Calcuate the VCAP Voltage
                    VCAPOVBox.Text = Format(tempword, "0.0000")
                    If tempnum > 4095 Then
                        VCAPOVWriteBox.Text = Hex(tempnum)
                    ElseIf tempnum > 255 Then
                        VCAPOVWriteBox.Text = "0" + Hex(tempnum)
                    ElseIf tempnum > 15 Then
                        VCAPOVWriteBox.Text = "00" + Hex(tempnum)
                    Else
                        VCAPOVWriteBox.Text = "000" + Hex(tempnum)
                    End If
                Else
                    MessageBox.Show("Please enter a number between -48.3641 and 48.3641", "Warning", MessageBoxButtons.OK)
                    VCAPOVBox.Text = "0.0000"
                End If
                If VCAPOVBox.Text <> Format(VCAPOV, "0.0000") Then
                    VCAPOVBox.BackColor = Color.PaleGoldenrod
                Else
                    VCAPOVBox.BackColor = Color.White
                End If
            Else
                VCAPOVBox.Text = "0.0000"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Replays Enter when the box loses focus.
    ''' </summary>
    Private Sub VCAPOVBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles VCAPOVBox.LostFocus
        VCAPOVBox_KeyDown(VCAPOVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
    End Sub
#End Region ' EVENTS

#End Region ' Members
End Class 'D3350
