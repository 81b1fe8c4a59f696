' Reads the status and measurement registers of an I2C device through the DC590B FTDI link and
' shows the results on this form. ReadStatButton_Click sends the register reads, splits the hex
' reply into one module-level string per register, and calls the Set routines. SetNumCaps,
' SetChrgStatus and SetMonStatus each check their string for a sentinel ("N", "X" or empty) before
' decoding bits into label text and colours. The click handler then branches on label texts that
' SetMonStatus writes, so SetMonStatus must run before those tests and before ReadSMBAlert.
Option Explicit On
Option Infer Off

Partial Public Class D3350
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs one full status poll. A first read of the capacitor-count register acts as a presence
    ''' probe. The remaining sixteen registers are then fetched in one batch, decoded, and followed
    ''' by measurement-progress handling.
    ''' </summary>
    Private Sub ReadStatButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadStatButton.Click

        ' Nothing is sent and ReadBusy is left untouched until initialisation has finished.
        If InitDone Then

            ' ReadBusy stays True for the whole exchange. It is cleared on the early N/A exit and
            ' again at the end of the successful path.
            ReadBusy = True
            '******************
            '* Read Status Registers
            '******************
            Dim strErr As String

            ' Read the number of caps.
            '-------------------------
            With DC590B
                ' The characters after the write address and "S" select the register, 1A here.
                ' This register is read alone with a 4-character receive, so a missing device is
                ' caught before the sixteen-register batch is queued.
                .FTDIsend("sS" & Write3350Addr & "S1AsS" & Read3350Addr & "QRp")

                ' Any reply other than "Read success" leaves NumCapsRead as "X", which SetNumCaps
                ' later shows as N/A.
                If .FTDIreceive(4) = "Read success" Then
                    ' Must strip off read response value for only the fixed number of bytes.
                    strErr = Mid(.strReadBuffer, 1, 1)
                    ' A leading "N" sets all seventeen display boxes to N/A and leaves without
                    ' sending any of the other register reads.
                    If strErr = "N" Then
                        ' The I2C device is not present for the selected I2C address (write address).
                        NumCap.Text = "N/A"
                        ChrgStatRead.Text = "N/A"
                        MonStatRead.Text = "N/A"
                        AlarmRead.Text = "N/A"
                        CAPRead.Text = "N/A"
                        ESRRead.Text = "N/A"
                        CAP1READ.Text = "N/A"
                        CAP2READ.Text = "N/A"
                        CAP3READ.Text = "N/A"
                        CAP4READ.Text = "N/A"
                        GPMonREAD.Text = "N/A"
                        VINREAD.Text = "N/A"
                        VCAPREAD.Text = "N/A"
                        VOUTREAD.Text = "N/A"
                        IINREAD.Text = "N/A"
                        ICHRGREAD.Text = "N/A"
                        DTempREAD.Text = "N/A"
                        ReadBusy = False
                        Exit Sub
                    End If

                    ' The reply lists the low byte first, so the two character pairs are swapped
                    ' to give high-byte-first hex. For example, a buffer starting "0300" yields
                    ' "0003".
                    NumCapsRead = Mid(.strReadBuffer, 3, 2)
                    NumCapsRead = NumCapsRead & Mid(.strReadBuffer, 1, 2)
                Else
                    ' If the read is unsuccessful then the response code should be "X"
                    NumCapsRead = "X"
                End If
                ' Read the Charger status register
                '---------------------------------
                .FTDIsend("sS" & Write3350Addr & "S1BsS" & Read3350Addr & "QRp")
                ' Read the Monitor Status register
                '---------------------------------
                .FTDIsend("sS" & Write3350Addr & "S1CsS" & Read3350Addr & "QRp")
                ' Read the Alarm register
                '-----------------------
                .FTDIsend("sS" & Write3350Addr & "S1DsS" & Read3350Addr & "QRp")
                ' Read the Meas Cap register in hex format.
                '------------------------------------------------
                .FTDIsend("sS" & Write3350Addr & "S1EsS" & Read3350Addr & "QRp")
                ' Read the Meas ESR register in hex format.
                '------------------------------------------------
                .FTDIsend("sS" & Write3350Addr & "S1FsS" & Read3350Addr & "QRp")
                ' Read the Meas CAP1 register.
                '-----------------------
                .FTDIsend("sS" & Write3350Addr & "S20sS" & Read3350Addr & "QRp")
                ' Read the Meas CAP2 register.
                '-----------------------
                .FTDIsend("sS" & Write3350Addr & "S21sS" & Read3350Addr & "QRp")
                ' Read the Meas CAP3 register.
                '-----------------------
                .FTDIsend("sS" & Write3350Addr & "S22sS" & Read3350Addr & "QRp")
                ' Read the Meas CAP4 register.
                '-----------------------
                .FTDIsend("sS" & Write3350Addr & "S23sS" & Read3350Addr & "QRp")
                ' Read the Meas GPIO register.
                '-----------------------
                .FTDIsend("sS" & Write3350Addr & "S24sS" & Read3350Addr & "QRp")
                ' Read the Meas VIN register.
                '-----------------------
                .FTDIsend("sS" & Write3350Addr & "S25sS" & Read3350Addr & "QRp")
                ' Read the Meas VCAP register.
                '-----------------------
                .FTDIsend("sS" & Write3350Addr & "S26sS" & Read3350Addr & "QRp")
                ' Read the Meas VOUT register.
                '-----------------------
                .FTDIsend("sS" & Write3350Addr & "S27sS" & Read3350Addr & "QRp")
                ' Read the Meas IIN register.
                '-----------------------
                .FTDIsend("sS" & Write3350Addr & "S28sS" & Read3350Addr & "QRp")
                ' Read the Meas ICHRG register.
                '-----------------------
                .FTDIsend("sS" & Write3350Addr & "S29sS" & Read3350Addr & "QRp")
                ' Read the Meas DTemp register.
                '-----------------------
                .FTDIsend("sS" & Write3350Addr & "S2AsS" & Read3350Addr & "QRp")
                'Done, now to grab the returned bits.

                If .FTDIreceive(64) = "Read success" Then
                    ' Must strip off read response value for only the fixed number of bytes.
                    strErr = Mid(.strReadBuffer, 1, 1)
                    ' With a leading "N" only the module strings become N/A. No Set routine runs
                    ' on this path, so the on-screen labels keep their previous values.
                    If strErr = "N" Then
                        ' The I2C device is not present for the selected I2C address (write address).
                        ChrgStatusRead = "N/A"
                        MonStatusRead = "N/A"
                        AlarmRegRead = "N/A"
                        MeasCapRead = "N/A"
                        MeasESRRead = "N/A"
                        MeasVCAP1Read = "N/A"
                        MeasVCAP2Read = "N/A"
                        MeasVCAP3Read = "N/A"
                        MeasVCAP4Read = "N/A"
                        MeasGPIRead = "N/A"
                        MeasVINRead = "N/A"
                        MeasVCAPRead = "N/A"
                        MeasVOUTRead = "N/A"
                        MeasIINRead = "N/A"
                        MeasICHRGRead = "N/A"
                        MeasDTempRead = "N/A"
                    Else
                        ' The sixteen queued reads (registers 1B through 2A) arrive as one
                        ' 64-character reply of 4 characters each. Register k, counting from 0,
                        ' occupies characters 4k+1 to 4k+4, and each pair is swapped as for the
                        ' count: ChrgStatus uses 3-4 then 1-2, and DTemp uses 63-64 then 61-62.
                        ChrgStatusRead = Mid(.strReadBuffer, 3, 2)
                        ChrgStatusRead = ChrgStatusRead & Mid(.strReadBuffer, 1, 2)
                        MonStatusRead = Mid(.strReadBuffer, 7, 2)
                        MonStatusRead = MonStatusRead & Mid(.strReadBuffer, 5, 2)
                        AlarmRegRead = Mid(.strReadBuffer, 11, 2)
                        AlarmRegRead = AlarmRegRead & Mid(.strReadBuffer, 9, 2)
                        MeasCapRead = Mid(.strReadBuffer, 15, 2)
                        MeasCapRead = MeasCapRead & Mid(.strReadBuffer, 13, 2)
                        MeasESRRead = Mid(.strReadBuffer, 19, 2)
                        MeasESRRead = MeasESRRead & Mid(.strReadBuffer, 17, 2)
                        MeasVCAP1Read = Mid(.strReadBuffer, 23, 2)
                        MeasVCAP1Read = MeasVCAP1Read & Mid(.strReadBuffer, 21, 2)
                        MeasVCAP2Read = Mid(.strReadBuffer, 27, 2)
                        MeasVCAP2Read = MeasVCAP2Read & Mid(.strReadBuffer, 25, 2)
                        MeasVCAP3Read = Mid(.strReadBuffer, 31, 2)
                        MeasVCAP3Read = MeasVCAP3Read & Mid(.strReadBuffer, 29, 2)
                        MeasVCAP4Read = Mid(.strReadBuffer, 35, 2)
                        MeasVCAP4Read = MeasVCAP4Read & Mid(.strReadBuffer, 33, 2)
                        MeasGPIRead = Mid(.strReadBuffer, 39, 2)
                        MeasGPIRead = MeasGPIRead & Mid(.strReadBuffer, 37, 2)
                        MeasVINRead = Mid(.strReadBuffer, 43, 2)
                        MeasVINRead = MeasVINRead & Mid(.strReadBuffer, 41, 2)
                        MeasVCAPRead = Mid(.strReadBuffer, 47, 2)
                        MeasVCAPRead = MeasVCAPRead & Mid(.strReadBuffer, 45, 2)
                        MeasVOUTRead = Mid(.strReadBuffer, 51, 2)
                        MeasVOUTRead = MeasVOUTRead & Mid(.strReadBuffer, 49, 2)
                        MeasIINRead = Mid(.strReadBuffer, 55, 2)
                        MeasIINRead = MeasIINRead & Mid(.strReadBuffer, 53, 2)
                        MeasICHRGRead = Mid(.strReadBuffer, 59, 2)
                        MeasICHRGRead = MeasICHRGRead & Mid(.strReadBuffer, 57, 2)
                        MeasDTempRead = Mid(.strReadBuffer, 63, 2)
                        MeasDTempRead = MeasDTempRead & Mid(.strReadBuffer, 61, 2)

                        ' NumCapsRead was filled by the separate first read. If the batch receive
                        ' fails, these routines are skipped entirely and NumCapsRead is
                        ' overwritten with "X" instead.
                        SetNumCaps()
                        SetChrgStatus()
                        SetMonStatus()
                        SetAlarmStatus()

                        ' These tests compare against the exact label texts written by
                        ' SetMonStatus. Changing those strings there silently disables this branch
                        ' and the ESR test below.
                        If LabelActive.Text = "Active Meas (0)" Then
                            ' Reached only when SetMonStatus showed the active bit clear and the
                            ' pending bit set. After a 50 ms pause, the monitor status register
                            ' alone is read again to see whether the pending request has started.
                            If LabelPending.Text = "Pending Meas (1)" Then
                                ' Read current measurement in progress
                                System.Threading.Thread.Sleep(50)
                                ' Register 1C is the monitor status register, so this 4-character
                                ' reply has the same layout as the batch slice at characters 5-8.
                                .FTDIsend("sS" & Write3350Addr & "S1CsS" & Read3350Addr & "QRp")
                                If .FTDIreceive(4) = "Read success" Then
                                    ' Must strip off read response value for only the fixed number of bytes.
                                    strErr = Mid(.strReadBuffer, 1, 1)
                                    ' A failed or "N" re-read only changes MonStatusRead.
                                    ' SetMonStatus is not called, so LabelPending still holds the
                                    ' earlier "(1)" text, and the test below then checks the box
                                    ' to cancel.
                                    If strErr = "N" Then
                                        MonStatusRead = "N/A"
                                    Else
                                        MonStatusRead = Mid(.strReadBuffer, 3, 2)
                                        MonStatusRead = MonStatusRead & Mid(.strReadBuffer, 1, 2)
                                        SetMonStatus()
                                    End If
                                Else
                                    ' If the read is unsuccessful then the response code should be "X"
                                    MonStatusRead = "X"
                                End If
                            End If
                            ' This test sees the labels as refreshed by the re-read, if one
                            ' succeeded. A measurement still pending after the pause leads to
                            ' cancellation rather than evaluation.
                            If LabelPending.Text = "Pending Meas (1)" Then
                                ' Try to Cancel all Measurements
                                CheckCAPStop.Checked = True

                            ElseIf NewCapMeasRunning Then

                                ' NewCapMeasRunning is set by SetMonStatus once an active
                                ' measurement starts with numeric MCAP values.
                                SetMeasCap()
                                ' Because the outer test requires "Active Meas (0)", this branch
                                ' runs on a read after the active bit has dropped while a start
                                ' snapshot from SetMonStatus is still flagged. In other words, it
                                ' handles a measurement that has just finished.
                                CheckCharging()
                            End If
                        End If

                        ' The ESR result is processed only when the ESR-done bit was set in this
                        ' same read.
                        If LabelESRDone.Text = "ESR Done (1)" Then
                            SetMeasESR()
                        End If

                        ' These measurement displays are refreshed on every successful batch read,
                        ' whatever the measurement state.
                        SetVCAP1()
                        SetVCAP2()
                        SetVCAP3()
                        SetVCAP4()
                        SetGPI()
                        SetVIN()
                        SetVCAP()
                        SetVOUT()
                        SetIIN()
                        SetICHRG()
                        SetDTemp()

                        ' Runs after SetMonStatus so that SMBALERTMonitor reflects this read.
                        ReadSMBAlert()

                    End If
                Else
                    ' If the read is unsuccessful then the response code should be "X"
                    NumCapsRead = "X"
                End If

            End With
            ' Reached on every path except the early N/A exit, which clears the flag itself.
            ReadBusy = False
        End If

    End Sub

    ''' <summary>
    ''' Shows the capacitor count taken from the low two bits of the count register, plus one, so
    ''' the displayed value always lies between 1 and 4.
    ''' </summary>
    Private Sub SetNumCaps()

        Dim HexText As String, chrByte As Byte
        HexText = ""

        ' HexText ends as the last character examined. It is a sentinel or "" only when one was met,
        ' since hex digits never include "N" or "X".
        For i As Integer = 1 To 4
            HexText = Mid(NumCapsRead, i, 1)
            If HexText = "N" Or HexText = "" Or HexText = "X" Then Exit For
        Next

        If HexText <> "N" And HexText <> "" And HexText <> "X" Then
            ' Characters 3-4 hold the low byte after the swap. For "0003": 03 And 3 = 3, plus 1
            ' gives 4. For "0000" the result is 1.
            HexText = Mid(NumCapsRead, 3, 2)
            chrByte = Convert.ToByte(HexText, 16)
            chrByte = chrByte And &H3
            chrByte += 1

            ' The Byte is converted implicitly to its decimal text.
            NumCap.Text = chrByte
        Else
            NumCap.Text = "N/A"
        End If

    End Sub

    ''' <summary>
    ''' Shows the raw 4-digit charger status hex and sets one label per tested flag. Each label
    ''' shows "(1)" or "(0)" with a colour: coral for fault-type flags, pale green for
    ''' normal-operation flags, grey when clear.
    ''' </summary>
    Private Sub SetChrgStatus()

        Dim HexText As String, chrByte As Byte
        HexText = ""

        ' Uses the same sentinel scan as SetNumCaps. Only a string of four non-sentinel characters
        ' is decoded; anything else shows N/A and leaves every flag label unchanged.
        For i As Integer = 1 To 4
            HexText = Mid(ChrgStatusRead, i, 1)
            If HexText = "N" Or HexText = "" Or HexText = "X" Then Exit For
        Next

        If HexText <> "N" And HexText <> "" And HexText <> "X" Then
            ChrgStatRead.Text = ChrgStatusRead

            ' The first two characters are the high byte after the swap, so pfo, ci and dis are
            ' masks within that byte, not 16-bit masks.
            HexText = Mid(ChrgStatusRead, 1, 2)
            chrByte = Convert.ToByte(HexText, 16)

            ' Bit 11 Power Failed
            '---------------
            If (chrByte And pfo) = pfo Then
                LabelPFO.Text = "Power Failed (1)"
                LabelPFO.BackColor = Color.LightCoral
            Else
                LabelPFO.Text = "Power Failed (0)"
                LabelPFO.BackColor = Color.LightGray
            End If

            ' Bit 9 CI Mode 
            '---------------
            If (chrByte And ci) = ci Then
                LabelCI.Text = "CI Mode (1)"
                LabelCI.BackColor = Color.PaleGreen
            Else
                LabelCI.Text = "CI Mode (0)"
                LabelCI.BackColor = Color.LightGray
            End If

            ' Bit 8 Disabled 
            '---------------
            If (chrByte And dis) = dis Then
                LabelDis.Text = "Disabled (1)"
                LabelDis.BackColor = Color.LightCoral
            Else
                LabelDis.Text = "Disabled (0)"
                LabelDis.BackColor = Color.LightGray
            End If

            ' Read the Low byte second, Bit 0 - Bit 7
            HexText = Mid(ChrgStatusRead, 3, 2)
            ' The second pair is the low byte, and the remaining eight masks are tested against
            ' it.
            chrByte = Convert.ToByte(HexText, 16)

            ' Bit 7 Current Balancing Mode
            '-------------------
            If (chrByte And bal) = bal Then
                LabelBal.Text = "Balancing (1)"
                LabelBal.BackColor = Color.LightCoral
            Else
                LabelBal.Text = "Balancing (0)"
                LabelBal.BackColor = Color.LightGray
            End If

            ' Bit 6 Current shunting
            '-------------------
            If (chrByte And shnt) = shnt Then
                LabelShnt.Text = "Shunting (1)"
                LabelShnt.BackColor = Color.LightCoral
            Else
                LabelShnt.Text = "Shunting (0)"
                LabelShnt.BackColor = Color.LightGray
            End If

            ' Bit 5 CAP PGood
            '----------------
            If (chrByte And cappg) = cappg Then
                LabelCAPPG.Text = "CAP PGood (1)"
                LabelCAPPG.BackColor = Color.PaleGreen
            Else
                LabelCAPPG.Text = "CAP PGood (0)"
                LabelCAPPG.BackColor = Color.LightGray
            End If

            ' Bit 4 Input CL
            '----------------
            If (chrByte And inpt_ilim) = inpt_ilim Then
                LabelInputIlim.Text = "Input CL (1)"
                LabelInputIlim.BackColor = Color.LightCoral
            Else
                LabelInputIlim.Text = "Input CL (0)"
                LabelInputIlim.BackColor = Color.LightGray
            End If

            ' Bit 3 UVLO 
            '----------------
            If (chrByte And uvlo) = uvlo Then
                LabelUVLO.Text = "UVLO (1)"
                LabelUVLO.BackColor = Color.LightCoral
            Else
                LabelUVLO.Text = "UVLO (0)"
                LabelUVLO.BackColor = Color.LightGray
            End If

            ' Bit 2 CV Mode 
            '----------------
            If (chrByte And cv) = cv Then
                LabelCV.Text = "CV Mode (1)"
                LabelCV.BackColor = Color.LightCoral
            Else
                LabelCV.Text = "CV Mode (0)"
                LabelCV.BackColor = Color.LightGray
            End If

            ' Bit 1 Boost 
            '----------------
            If (chrByte And boost_on) = boost_on Then
                LabelBoostOn.Text = "Boost (1)"
                LabelBoostOn.BackColor = Color.PaleGreen
            Else
                LabelBoostOn.Text = "Boost (0)"
                LabelBoostOn.BackColor = Color.LightGray
            End If

            ' Bit 0 Buck 
            '----------------
            If (chrByte And buck_on) = buck_on Then
                LabelBuckOn.Text = "Buck (1)"
                LabelBuckOn.BackColor = Color.PaleGreen
            Else
                LabelBuckOn.Text = "Buck (0)"
                LabelBuckOn.BackColor = Color.LightGray
            End If
        Else
            ChrgStatRead.Text = "N/A"
        End If
    End Sub

    ''' <summary>
    ''' Decodes the monitor status register into flag labels and a summary label, LabelMeasuring. It
    ''' recomputes SMBALERTMonitor, may re-read the control register when a capacitance measurement
    ''' failed, and records starting capacitor values when an active measurement begins.
    ''' </summary>
    Private Sub SetMonStatus()

        Dim HexText As String, chrByte As Byte, CntlReadByte As Byte, CntlWriteByte As Byte
        Dim MeasurementBitSet As Boolean
        HexText = ""
        MeasurementBitSet = False

        ' Same sentinel scan as in SetNumCaps. On a sentinel, only MonStatRead and LabelMeasuring
        ' change, and SMBALERTMonitor keeps its earlier value.
        For i As Integer = 1 To 4
            HexText = Mid(MonStatusRead, i, 1)
            If HexText = "N" Or HexText = "" Or HexText = "X" Then Exit For
        Next

        If HexText <> "N" And HexText <> "" And HexText <> "X" Then
            MonStatRead.Text = MonStatusRead

            ' Cleared before decoding. It ends True only if at least one set bit has its matching
            ' CheckM box showing a pale green back colour, which this code treats as that alert
            ' being enabled.
            SMBALERTMonitor = False
            HexText = Mid(MonStatusRead, 1, 2)
            chrByte = Convert.ToByte(HexText, 16)

            ' Bit 9 Power returned
            '-----------------
            If (chrByte And power_returned) = power_returned Then
                LabelPowerReturned.Text = "Power RTNed (1)"
                LabelPowerReturned.BackColor = Color.PaleGreen
                If CheckMPowerReturned.BackColor = Color.PaleGreen Then SMBALERTMonitor = True
            Else
                LabelPowerReturned.Text = "PWR RTNed (0)"
                LabelPowerReturned.BackColor = Color.LightGray
            End If

            ' Bit 8 power failed
            '-----------------
            If (chrByte And power_failed) = power_failed Then
                LabelPowerFailed.Text = "Power Failed (1)"
                LabelPowerFailed.BackColor = Color.LightCoral
                If CheckMPowerFailed.BackColor = Color.PaleGreen Then SMBALERTMonitor = True
            Else
                LabelPowerFailed.Text = "Power Failed (0)"
                LabelPowerFailed.BackColor = Color.LightGray
            End If

            ' Read the Low byte second, Bit 0 - Bit 7
            HexText = Mid(MonStatusRead, 3, 2)
            chrByte = Convert.ToByte(HexText, 16)

            ' Bit 7 Low esr quality
            '-----------------
            If (chrByte And esr_low_qor) = esr_low_qor Then
                LabelESRLowQor.Text = "ESR Low Qual (1)"
                LabelESRLowQor.BackColor = Color.LightCoral
                If CheckMESRLowQ.BackColor = Color.PaleGreen Then SMBALERTMonitor = True
            Else
                LabelESRLowQor.Text = "ESR Low Qual (0)"
                LabelESRLowQor.BackColor = Color.LightGray
            End If

            ' Bit 6 esr Failed
            '-----------------
            If (chrByte And esr_failed) = esr_failed Then
                LabelESRFailed.Text = "ESR Failed (1)"
                LabelESRFailed.BackColor = Color.LightCoral
                ' Several bits write LabelMeasuring, and later branches overwrite earlier ones.
                ' Active ("In Process") wins over Pending, Pending over Meas Done, and Meas Done
                ' over CAP Failed and ESR Failed.
                LabelMeasuring.Visible = True
                LabelMeasuring.BackColor = Color.LightCoral
                LabelMeasuring.Text = "ESR Failed"
                If CheckMESRFailed.BackColor = Color.PaleGreen Then SMBALERTMonitor = True
            Else
                LabelESRFailed.Text = "ESR Failed (0)"
                LabelESRFailed.BackColor = Color.LightGray
            End If

            ' Bit 5 cap failed
            '-----------------
            If (chrByte And cap_failed) = cap_failed Then
                LabelCAPFailed.Text = "CAP Failed (1)"
                LabelCAPFailed.BackColor = Color.LightCoral
                LabelMeasuring.Visible = True
                LabelMeasuring.BackColor = Color.LightCoral
                LabelMeasuring.Text = "CAP Failed"
                ' MeasurementBitSet becomes True only for bits 5, 3, 2 and 0. An ESR failure alone
                ' therefore ends with LabelMeasuring hidden at the end of this routine.
                MeasurementBitSet = True
                ' The gold colour marks the control register box while it is re-read. It is reset
                ' to grey only when the stop bit below differs.
                CntlRegRead.BackColor = Color.PaleGoldenrod
                ' Re-reads the control register by calling the button handler directly, so
                ' CntlRegRead.Text holds the current device value before the comparison.
                ReadSelectedButton_Click(ReadSelectedButton, New System.EventArgs())

                HexText = Mid(CntlRegRead.Text, 1, 1)
                If HexText <> "N" And HexText <> "" And HexText <> "X" Then
                    CntlWriteByte = Convert.ToByte(CntlRegWrite.Text, 16)
                    CntlReadByte = Convert.ToByte(CntlRegRead.Text, 16)
                    ' Only the cap_meas_stop bit is compared. If the device's value differs from
                    ' the pending write value, the whole read value is copied into the write box
                    ' so the buttons reflect the device.
                    If (CntlWriteByte And cap_meas_stop) <> (CntlReadByte And cap_meas_stop) Then
                        CntlRegWrite.Text = CntlRegRead.Text
                        UpdateCntlRegButtons()
                        CntlRegWrite.BackColor = Color.LightGray
                        CntlRegRead.BackColor = Color.LightGray
                    End If
                End If
                If CheckMCAPFailed.BackColor = Color.PaleGreen Then SMBALERTMonitor = True
            Else
                LabelCAPFailed.Text = "CAP Failed (0)"
                LabelCAPFailed.BackColor = Color.LightGray
            End If

            ' Bit 4 esr Done
            '-----------------
            If (chrByte And esr_done) = esr_done Then
                LabelESRDone.Text = "ESR Done (1)"
                LabelESRDone.BackColor = Color.PaleGreen
                If CheckMESRDone.BackColor = Color.PaleGreen Then SMBALERTMonitor = True
            Else
                LabelESRDone.Text = "ESR Done (0)"
                LabelESRDone.BackColor = Color.LightGray
            End If

            ' Bit 3 cap Done
            '-----------------
            If (chrByte And cap_done) = cap_done Then
                LabelCAPDone.Text = "CAP Done (1)"
                LabelCAPDone.BackColor = Color.PaleGreen

                ' chrByte is still the low byte here. "Meas Done" is shown only when neither the
                ' active bit nor the ESR-failed bit is set in this same byte; otherwise an earlier
                ' failure text stays visible.
                If (chrByte And active) <> active And (chrByte And esr_failed) <> esr_failed Then
                    LabelMeasuring.Visible = True
                    LabelMeasuring.BackColor = Color.PaleGreen
                    LabelMeasuring.Text = "Meas Done"
                End If

                MeasurementBitSet = True
                If CheckMCAPDone.BackColor = Color.PaleGreen Then SMBALERTMonitor = True
            Else
                LabelCAPDone.Text = "CAP Done (0)"
                LabelCAPDone.BackColor = Color.LightGray
            End If

            ' Bit 2 Pending meas
            '------------------
            If (chrByte And pending) = pending Then
                LabelPending.Text = "Pending Meas (1)"
                LabelPending.BackColor = Color.LightCoral
                LabelMeasuring.Visible = True
                LabelMeasuring.BackColor = Color.LightCoral
                LabelMeasuring.Text = "Pending"

                MeasurementBitSet = True
                If CheckMPending.BackColor = Color.PaleGreen Then SMBALERTMonitor = True
            Else
                LabelPending.Text = "Pending Meas (0)"
                LabelPending.BackColor = Color.LightGray
            End If

            ' Bit 1 Scheduled meas
            '---------------------
            If (chrByte And scheduled) = scheduled Then
                LabelScheduled.Text = "Scheduled M. (1)"
                LabelScheduled.BackColor = Color.LightCoral
                If CheckMScheduled.BackColor = Color.PaleGreen Then SMBALERTMonitor = True
            Else
                LabelScheduled.Text = "Scheduled M. (0)"
                LabelScheduled.BackColor = Color.LightGray
            End If

            ' Bit 0 Active meas
            '----------------
            If (chrByte And active) = active Then
                LabelActive.Text = "Active Meas (1)"
                LabelActive.BackColor = Color.PaleGreen
                LabelMeasuring.Visible = True
                LabelMeasuring.BackColor = Color.PaleGreen
                LabelMeasuring.Text = "In Process"
                ' A snapshot is taken only once per measurement, and not while CheckCharger is
                ' set. After NewCapMeasRunning becomes True, later reads with the active bit set
                ' leave the stored start values alone.
                If Not NewCapMeasRunning And Not CheckCharger Then
                    ' Read the actual measurements when going to Active cap reading.
                    HexText = Mid(MCAP1.Text, 1, 1)
                    If HexText <> "N" And HexText <> "" And HexText <> "X" And MCAP1.Text <> "--" And MCAP2.Text <> "--" And MCAP3.Text <> "--" And MCAP4.Text <> "--" Then
                        StartCAP1Meas = Convert.ToDouble(MCAP1.Text)
                        StartCAP2Meas = Convert.ToDouble(MCAP2.Text)
                        StartCAP3Meas = Convert.ToDouble(MCAP3.Text)
                        StartCAP4Meas = Convert.ToDouble(MCAP4.Text)
                        NewCapMeasRunning = True
                    Else
                        ' With no usable start values, the starts are zeroed and NewCapMeasRunning
                        ' stays False, so the next read showing an active measurement tries the
                        ' snapshot again.
                        StartCAP1Meas = 0
                        StartCAP2Meas = 0
                        StartCAP3Meas = 0
                        StartCAP4Meas = 0
                    End If
                End If
                MeasurementBitSet = True
                If CheckMActive.BackColor = Color.PaleGreen Then SMBALERTMonitor = True
            Else
                LabelActive.Text = "Active Meas (0)"
                LabelActive.BackColor = Color.LightGray
            End If

            ' The summary label is hidden when none of the CAP-failed, CAP-done, pending or active
            ' bits is set, even if an ESR failure set its text earlier.
            If Not MeasurementBitSet Then
                LabelMeasuring.Visible = False
                LabelMeasuring.Text = "--"
            End If
        Else
            ' On a sentinel the flag labels keep their last decoded state; only the raw box and
            ' the summary label change.
            MonStatRead.Text = "N/A"
            LabelMeasuring.Visible = False
        End If

    End Sub
End Class
