Imports System.Threading
Imports System.Math

Partial Public Class D3350
    Inherits System.Windows.Forms.Form
#Region "Form Functions"

#Region "Read Alarms"
    ''' <summary>
    ''' Shows the alarm register as hex in AlarmRead and drives one label per bit. A set bit turns
    ''' its label LightCoral with "(1)", and a clear bit turns it LightGray with "(0)". Example:
    ''' "8001" sets only Capacitance Low and CAP UV.
    ''' </summary>
    Private Sub SetAlarmStatus()
        Dim ReadByte As Byte
        Dim TempAlarm As String = ""
        Dim I As Integer
        'Make sure Alarm Register Read Was Successful (No Hex Values)
        For I = 1 To 4
            ' The scan stops at the first "N", "X" or empty character. Mid returns "" past the
            ' end, so a string shorter than four characters is rejected too. With no bad
            ' character, TempAlarm ends as the fourth character, which passes the test below.
            TempAlarm = Mid(AlarmRegRead, I, 1)
            If TempAlarm = "N" Or TempAlarm = "" Or TempAlarm = "X" Then
                'Don't update alarm
                Exit For
            End If
        Next
        ' On a rejected read the flag labels keep what they last showed; only AlarmRead changes.
        If TempAlarm = "N" Or TempAlarm = "" Or TempAlarm = "X" Then
            'Don't update alarm
            AlarmRead.Text = "N/A"
            Exit Sub
        End If
        AlarmRead.Text = AlarmRegRead
        'First Set the Input Alarms
        TempAlarm = Mid(AlarmRegRead, 1, 2)
        ' The first two hex characters are the high byte. Bit 7 down to bit 0 map to the eight
        ' labels in the order below.
        ReadByte = Convert.ToByte(TempAlarm, 16)
        If (ReadByte And cap_lo) = cap_lo Then
            'Set Capacitance Low Alarm to On
            LabelCAPLo.Text = "Capacitance Low (1)"
            LabelCAPLo.BackColor = Color.LightCoral
        Else
            'Set Capacitance Low Alarm to Off
            LabelCAPLo.Text = "Capacitance Low (0)"
            LabelCAPLo.BackColor = Color.LightGray
        End If
        If (ReadByte And esr_hi) = esr_hi Then
            'Set ESR High Alarm to On
            LabelESRHi.Text = "ESR High (1)"
            LabelESRHi.BackColor = Color.LightCoral
        Else
            'Set ESR High Alarm to Off
            LabelESRHi.Text = "ESR High (0)"
            LabelESRHi.BackColor = Color.LightGray
        End If
        If (ReadByte And dtemp_hot) = dtemp_hot Then
            'Set Die Temp Hot Alarm to On
            LabelDTHot.Text = "Die Temp Hot (1)"
            LabelDTHot.BackColor = Color.LightCoral
        Else
            'Set Die Temp Hot Alarm to Off
            LabelDTHot.Text = "Die Temp Hot (0)"
            LabelDTHot.BackColor = Color.LightGray
        End If
        If (ReadByte And dtemp_cold) = dtemp_cold Then
            'Set Die Temp Cold Alarm to On
            LabelDTCold.Text = "Die Temp Cold (1)"
            LabelDTCold.BackColor = Color.LightCoral
        Else
            'Set Die Temp Cold Alarm to Off
            LabelDTCold.Text = "Die Temp Cold (0)"
            LabelDTCold.BackColor = Color.LightGray
        End If
        If (ReadByte And ichrg_uc) = ichrg_uc Then
            'Set Charge UC Alarm to On
            LabelICUC.Text = "Chrg UC (1)"
            LabelICUC.BackColor = Color.LightCoral
        Else
            'Set Charge UC Alarm to Off
            LabelICUC.Text = "Chrg UC (0)"
            LabelICUC.BackColor = Color.LightGray
        End If
        If (ReadByte And iin_oc) = iin_oc Then
            'Set IIN OC Alarm to On
            LabelIINOC.Text = "Input OC (1)"
            LabelIINOC.BackColor = Color.LightCoral
        Else
            'Set IIN OC Alarm to Off
            LabelIINOC.Text = "Input OC (0)"
            LabelIINOC.BackColor = Color.LightGray
        End If
        If (ReadByte And vout_ov) = vout_ov Then
            'Set VOUT OV Alarm to On
            LabelVOUTOV.Text = "VOUT OV (1)"
            LabelVOUTOV.BackColor = Color.LightCoral
        Else
            'Set VOUT OV Alarm to Off
            LabelVOUTOV.Text = "VOUT OV (0)"
            LabelVOUTOV.BackColor = Color.LightGray
        End If
        If (ReadByte And vout_uv) = vout_uv Then
            'Set VOUT UV Alarm to On
            LabelVOUTUV.Text = "VOUT UV (1)"
            LabelVOUTUV.BackColor = Color.LightCoral
        Else
            'Set VOUT UV Alarm to Off
            LabelVOUTUV.Text = "VOUT UV (0)"
            LabelVOUTUV.BackColor = Color.LightGray
        End If
        'Update input alarms
        TempAlarm = Mid(AlarmRegRead, 3, 2)
        ' The third and fourth hex characters are the low byte, with its own eight flags. Anything
        ' past the fourth character is ignored.
        ReadByte = Convert.ToByte(TempAlarm, 16)
        If (ReadByte And vcap_ov) = vcap_ov Then
            'Set VCAP OV to On
            LabelVCAPOV.Text = "VCAP OV (1)"
            LabelVCAPOV.BackColor = Color.LightCoral
        Else
            'Set VCAP OV to Off
            LabelVCAPOV.Text = "VCAP OV (0)"
            LabelVCAPOV.BackColor = Color.LightGray
        End If
        If (ReadByte And vcap_uv) = vcap_uv Then
            'Set VCAP UV to On
            LabelVCAPUV.Text = "VCAP UV (1)"
            LabelVCAPUV.BackColor = Color.LightCoral
        Else
            'Set VCAP UV to Off
            LabelVCAPUV.Text = "VCAP UV (0)"
            LabelVCAPUV.BackColor = Color.LightGray
        End If
        If (ReadByte And vin_ov) = vin_ov Then
            'Set VIN OV to On
            LabelVINOV.Text = "VIN OV (1)"
            LabelVINOV.BackColor = Color.LightCoral
        Else
            'Set VIN OV to Off
            LabelVINOV.Text = "VIN OV (0)"
            LabelVINOV.BackColor = Color.LightGray
        End If
        If (ReadByte And vin_uv) = vin_uv Then
            'Set VIN UV to On
            LabelVINUV.Text = "VIN UV (1)"
            LabelVINUV.BackColor = Color.LightCoral
        Else
            'Set VIN UV to Off
            LabelVINUV.Text = "VIN UV (0)"
            LabelVINUV.BackColor = Color.LightGray
        End If
        If (ReadByte And GPI_ov) = GPI_ov Then
            'Set GPI OV to On
            LabelGPIOV.Text = "GPI OV (1)"
            LabelGPIOV.BackColor = Color.LightCoral
        Else
            'Set GPI OV to Off
            LabelGPIOV.Text = "GPI OV (0)"
            LabelGPIOV.BackColor = Color.LightGray
        End If
        If (ReadByte And GPI_uv) = GPI_uv Then
            'Set GPI UV to On
            LabelGPIUV.Text = "GPI UV (1)"
            LabelGPIUV.BackColor = Color.LightCoral
        Else
            'Set GPI UV to Off
            LabelGPIUV.Text = "GPI UV (0)"
            LabelGPIUV.BackColor = Color.LightGray
        End If
        If (ReadByte And cap_ov) = cap_ov Then
            'Set CAP OV to On
            LabelCAPOV.Text = "CAP OV (1)"
            LabelCAPOV.BackColor = Color.LightCoral
        Else
            'Set CAP OV to Off
            LabelCAPOV.Text = "CAP OV (0)"
            LabelCAPOV.BackColor = Color.LightGray
        End If
        If (ReadByte And cap_uv) = cap_uv Then
            'Set CAP UV to On
            LabelCAPUV.Text = "CAP UV (1)"
            LabelCAPUV.BackColor = Color.LightCoral
        Else
            'Set CAP UV to Off
            LabelCAPUV.Text = "CAP UV (0)"
            LabelCAPUV.BackColor = Color.LightGray
        End If
    End Sub 'Determine Alarm State and Display
#End Region
#Region "Convert Twos Compliment Function"
    ''' <summary>
    ''' Reads the first four hex characters as a signed 16-bit value, high byte first. Example:
    ''' "7FFF" gives 32767, and "FFFF" gives 127*256+255-32768 = -1. A string shorter than four
    ''' characters returns 0.
    ''' </summary>
    Private Function ConvertTwosCompliment(ByVal ValueRead As String) As Integer
        Dim ReadByte1 As Byte
        Dim ReadByte2 As Byte
        Dim ReadValue As Integer
        Dim SignBit As Boolean

        If Len(ValueRead) >= 4 Then
            ReadByte1 = Convert.ToByte(Mid(ValueRead, 1, 2), 16)
            'Strip The Sign Bit
            If (ReadByte1 And ADSign) = ADSign Then
                SignBit = True
            Else 'False Sign Bit
                SignBit = False
            End If
            'Remove Sign Bit from High Byte
            ReadByte1 = ReadByte1 And ADHighValue
            ReadValue = ReadByte1
            'Move values to high byte
            ReadValue = ReadValue * 256
            'Add remaining 2 low bytes
            ReadByte2 = Convert.ToByte(Mid(ValueRead, 3, 2), 16)
            ReadValue = ReadValue + ReadByte2
            'Convert based on Sign Bit
            If SignBit Then 'Signed - Subtract off 0x8000 (32768)
                ' Clearing bit 15 and then subtracting 32768 gives that bit a weight of -32768.
                ReadValue = ReadValue - 32768
            End If
            'Update Function Value
            ConvertTwosCompliment = ReadValue
        End If
    End Function 'Takes ValueRead and converts to Integer
#End Region
#Region "Measure Capacitance"
    ''' <summary>
    ''' Converts the capacitance count in MeasCapRead to F or mF for display. It needs StartCAP1Meas
    ''' non-zero, plus either both CAP1 divider resistors or a NumCap of 1 to 4.
    ''' </summary>
    Private Sub SetMeasCap()

        Dim MeasAVGCAP As Double
        Dim MeasCAPCounts As Integer
        Dim MeasCurCAP As Double
        Dim TestCurrent As Double
        Dim ESRCurrent As Double
        Dim BalCurrent As Double
        Dim ExtCurrent As Double
        Dim InternalCurrent As Double

        Dim V1Colon As Double
        Dim VTotalColon As Double
        Dim ESRNoDropColon As Double
        Dim EXTColon As Double
        Dim ReadEXTCurrent As Double
        Dim CapMeasTime As Double

        Dim TempCapRead As String = ""
        Dim I As Integer
        'Make sure Meas Cap Read Was Successful (No Hex Values)
        For I = 1 To 4
            TempCapRead = Mid(MeasCapRead, I, 1)
            If TempCapRead = "N" Or TempCapRead = "" Or TempCapRead = "X" Then
                'Don't update MCAP
                Exit For
            End If
        Next
        If TempCapRead = "N" Or TempCapRead = "" Or TempCapRead = "X" Then
            'Don't update MCAP
            CAPRead.Text = "N/A"
            MCAP.Text = "--"
            Exit Sub
        End If

        If StartCAP1Meas = 0 Then
            'Don't update MCAP
            CAPRead.Text = "N/A"
            MCAP.Text = "--"
            Exit Sub
        End If

        ESRCurrent = 0
        BalCurrent = 0
        ExtCurrent = 0
        InternalCurrent = 0
        If (RloCAP1 > 0 And RupCAP1 > 0) Then
            'Calculate Capacitance Measurement Wait Time
            InternalCurrent = (StartCAP1Meas * (RloCAP1 + RupCAP1)) / RloCAP1
            ' These are reciprocals, so TestCurrent ends as the parallel combination of the CAP1
            ' divider, the VCAP divider, RBal and REXT. The divider sums enter multiplied by 1000,
            ' while RBal and REXT enter as they stand. Example: two 400000 legs alone give 200000.
            ESRCurrent = 1 / ((RloCAP1 + RupCAP1) * 1000)
            BalCurrent = 1 / ((RloVCAP + RupVCAP) * 1000)
            ReadEXTCurrent = (RloCAP1 + RupCAP1) * 0.1 / RloCAP1
            If RBal > 0 Then
                ExtCurrent = 1 / RBal
                TestCurrent = 1 / (ESRCurrent + BalCurrent + ExtCurrent)
            Else
                TestCurrent = 1 / (ESRCurrent + BalCurrent)
            End If
            If REXT > 0 Then
                TestCurrent = 1 / ((1 / TestCurrent) + (1 / REXT))
            End If
        Else
            ' Without divider resistors, the start points of the first NumCap cells are summed. A
            ' NumCap outside 1 to 4 returns before CAPRead and MCAP are written, so they keep
            ' their last text.
            If CInt(NumCap.Text) = 1 Then
                InternalCurrent = StartCAP1Meas
                ReadEXTCurrent = 0.1
            ElseIf CInt(NumCap.Text) = 2 Then
                InternalCurrent = StartCAP1Meas + StartCAP2Meas
                ReadEXTCurrent = 0.1
            ElseIf CInt(NumCap.Text) = 3 Then
                InternalCurrent = StartCAP1Meas + StartCAP2Meas + StartCAP3Meas
                ReadEXTCurrent = 0.1
            ElseIf CInt(NumCap.Text) = 4 Then
                InternalCurrent = StartCAP1Meas + StartCAP2Meas + StartCAP3Meas + StartCAP4Meas
                ReadEXTCurrent = 0.1
            Else
                ReadEXTCurrent = 0
                InternalCurrent = 0
                Exit Sub
            End If
        End If
        ' Example: with ReadEXTCurrent 0.1, the wait-time terms are only added above 1.2.
        If InternalCurrent > 2 * ReadEXTCurrent + 1 Then
            'Add times in for VCAP discharge
            If (RloCAP1 > 0 And RupCAP1 > 0) Then
                ' ESRNoDropColon is set only here; in the other branch it stays at its initial 0.
                ESRNoDropColon = (InternalCurrent - ReadEXTCurrent) / (RloVCAP + RupVCAP)
                V1Colon = (InternalCurrent - ReadEXTCurrent) / (RloCAP1 + RupCAP1)
            Else
                V1Colon = 0
            End If
            If RBal > 0 Then
                VTotalColon = ((InternalCurrent - ReadEXTCurrent) * 1000) / RBal
            Else
                VTotalColon = 0
            End If
            If REXT > 0 Then
                EXTColon = ((InternalCurrent - ReadEXTCurrent) * 1000) / REXT
            Else
                EXTColon = 0
            End If

            'Calculate Time
            CapMeasTime = ESRNoDropColon + V1Colon + VTotalColon + EXTColon
        Else
            CapMeasTime = 0
        End If

        If RITST > 0 Then
            ' This term is added whether or not the wait-time terms above were.
            CapMeasTime = CapMeasTime + (1197 / RITST)
        End If

        CAPRead.Text = MeasCapRead
        ' Parsed as unsigned hex, unlike the voltages: "FFFF" gives 65535, not -1.
        MeasCAPCounts = Convert.ToInt32(MeasCapRead, 16)
        If (RloCAP1 > 0 And RupCAP1 > 0) And InternalCurrent > 2 * ReadEXTCurrent + 1 Then
            ' Since InternalCurrent = StartCAP1Meas*(1+RupCAP1/RloCAP1), the Log argument reduces
            ' to 1-0.2/StartCAP1Meas. That argument is positive only when StartCAP1Meas is above
            ' 0.2. Example: 0.6 gives -Log(2/3) ≈ 0.405.
            MeasCurCAP = -Log(1 - (0.2 / InternalCurrent) * (1 + (RupCAP1 / RloCAP1)))
            MeasAVGCAP = (MeasCAPCounts * ZSCAPLSB * RT * 1000) / (MeasCurCAP * TestCurrent)
        ElseIf CapMeasTime > 0 Then
            ' If neither formula applies, MeasAVGCAP stays 0 and shows as 0.000.
            MeasAVGCAP = (MeasCAPCounts * ZSCAPLSB * RT * CapMeasTime) / 0.2
        End If
        ' The button's BackColor is the unit toggle; LightCoral selects the mF display.
        If CheckCAPScale.BackColor = Color.LightCoral Then
            'Convert measurement to mF
            Label97.Text = "mF"
            MeasAVGCAP = MeasAVGCAP * 10
            If MeasAVGCAP >= 1000 Then
                MCAP.Text = Format(MeasAVGCAP, "0")
            Else
                MCAP.Text = Format(MeasAVGCAP, "0.0")
            End If
        Else
            Label97.Text = "F"
            If MeasAVGCAP >= 10 Then
                MCAP.Text = Format(MeasAVGCAP, "0.00")
            Else
                MCAP.Text = Format(MeasAVGCAP, "0.000")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Polls the four cell voltages until their sum over NumCap cells is within 0.1 of the summed
    ''' start points. On each pass that falls short, the feedback setting is re-ramped. ICheck
    ''' limits the loop to at most 21 passes.
    ''' </summary>
    Private Sub CheckCharging()
        Dim VelReadbackTempString As String
        Dim VCAPV1 As Double
        Dim VCAPV2 As Double
        Dim VCAPV3 As Double
        Dim VCAPV4 As Double
        Dim FBVoltageTemp As String
        Dim FBVoltage As Double
        Dim VCAPV1Total As Double
        Dim VCAPCheckTotal As Double
        Dim ICheck As Integer = 0
        'Run Forever while CAP Check is Running
        CheckCharger = True
        Do While NewCapMeasRunning = True
            ' Each pass waits TimeLSB first. The calling thread is held for every wait here and in
            ' the ramp below.
            Thread.Sleep(TimeLSB)
            'Read VCAP1 Voltage Directly
            DC590B.FTDIsend("sS" & Write3350Addr & "S20sS" & Read3350Addr & "QRp")
            'Read VCAP2 Voltage Directly
            DC590B.FTDIsend("sS" & Write3350Addr & "S21sS" & Read3350Addr & "QRp")
            'Read VCAP3 Voltage Directly
            DC590B.FTDIsend("sS" & Write3350Addr & "S22sS" & Read3350Addr & "QRp")
            'Read VCAP4 Voltage Directly
            DC590B.FTDIsend("sS" & Write3350Addr & "S23sS" & Read3350Addr & "QRp")
            ' The four reads are queued before one receive of 16 characters: four registers of two
            ' bytes, two hex characters per byte.
            If DC590B.FTDIreceive(16) = "Read success" Then
                'Extract value for VCAP1
                VelReadbackTempString = Mid(DC590B.strReadBuffer, 1, 1)
                ' A leading "N" marks the whole batch as failed, so all four cells go to N/A
                ' together. SetVCAPn are not called then, so MCAP1 to MCAP4 keep their last text.
                If VelReadbackTempString = "N" Then
                    MeasVCAP1Read = "N/A"
                    MeasVCAP2Read = "N/A"
                    MeasVCAP3Read = "N/A"
                    MeasVCAP4Read = "N/A"
                Else
                    ' Each register arrives low byte first, so the two pairs are swapped to give
                    ' ConvertTwosCompliment the high byte first. Example: "3412" becomes "1234".
                    MeasVCAP1Read = Mid(DC590B.strReadBuffer, 3, 2)
                    MeasVCAP1Read = MeasVCAP1Read & Mid(DC590B.strReadBuffer, 1, 2)
                    MeasVCAP2Read = Mid(DC590B.strReadBuffer, 7, 2)
                    MeasVCAP2Read = MeasVCAP2Read & Mid(DC590B.strReadBuffer, 5, 2)
                    MeasVCAP3Read = Mid(DC590B.strReadBuffer, 11, 2)
                    MeasVCAP3Read = MeasVCAP3Read & Mid(DC590B.strReadBuffer, 9, 2)
                    MeasVCAP4Read = Mid(DC590B.strReadBuffer, 15, 2)
                    MeasVCAP4Read = MeasVCAP4Read & Mid(DC590B.strReadBuffer, 13, 2)
                    SetVCAP1()
                    SetVCAP2()
                    SetVCAP3()
                    SetVCAP4()

                End If
            End If
            If Mid(MCAP1.Text, 1, 1) <> "N" And Mid(MCAP1.Text, 1, 1) <> "" And Mid(MCAP1.Text, 1, 1) <> "X" And MCAP1.Text <> "--" And MCAP2.Text <> "--" And MCAP3.Text <> "--" And MCAP4.Text <> "--" Then
                VCAPV1 = Convert.ToDouble(MCAP1.Text)
                VCAPV2 = Convert.ToDouble(MCAP2.Text)
                VCAPV3 = Convert.ToDouble(MCAP3.Text)
                VCAPV4 = Convert.ToDouble(MCAP4.Text)
                If CInt(NumCap.Text) = 1 Then
                    VCAPV1Total = VCAPV1
                    VCAPCheckTotal = StartCAP1Meas
                ElseIf CInt(NumCap.Text) = 2 Then
                    VCAPV1Total = VCAPV1 + VCAPV2
                    VCAPCheckTotal = StartCAP1Meas + StartCAP2Meas
                ElseIf CInt(NumCap.Text) = 3 Then
                    VCAPV1Total = VCAPV1 + VCAPV2 + VCAPV3
                    VCAPCheckTotal = StartCAP1Meas + StartCAP2Meas + StartCAP3Meas
                ElseIf CInt(NumCap.Text) = 4 Then
                    VCAPV1Total = VCAPV1 + VCAPV2 + VCAPV3 + VCAPV4
                    VCAPCheckTotal = StartCAP1Meas + StartCAP2Meas + StartCAP3Meas + StartCAP4Meas
                Else
                    VCAPV1Total = 0
                    ' This return and the Exit Sub below leave the method with CheckCharger still
                    ' True.
                    Exit Sub
                End If

                ' Example: start points of 1.2 and 1.2 on two cells finish once the cells sum
                ' above 2.3.
                If VCAPV1Total > VCAPCheckTotal - 0.1 Then
                    'Done Charging-Exit Loop
                    NewCapMeasRunning = False
                Else
                    'Adjust FB since V1 hasn't exceeded its Start of Meas CAP1 point
                    FBVoltageTemp = VCAPFBBox.Text
                    ' The feedback is dropped to 0.6375 and walked back up in 0.0375 steps to the
                    ' text saved above. Each step is committed through the same Enter handler as a
                    ' typed value. Example: a saved "0.7500" passes through 0.6750, 0.7125 and
                    ' 0.7500.
                    VCAPFBBox.Text = Convert.ToString(0.6375)
                    VCAPFBBox_KeyDown(VCAPFBBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
                    FBVoltage = Convert.ToDouble(VCAPFBBox.Text)
                    ' The walk ends only on an exact text match. The saved text must equal 0.6375
                    ' plus a whole number of 0.0375 steps, in "0.0000" format.
                    Do While VCAPFBBox.Text <> FBVoltageTemp
                        Thread.Sleep(TimeLSB)
                        FBVoltage = FBVoltage + 0.0375
                        VCAPFBBox.Text = Format(FBVoltage, "0.0000")
                        VCAPFBBox_KeyDown(VCAPFBBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
                    Loop
                End If
                ICheck = ICheck + 1
                ' Stops after 21 adjustment passes even if the cells never reach the target.
                If ICheck > 20 Then
                    NewCapMeasRunning = False
                End If
            Else
                Exit Sub
            End If
        Loop
        CheckCharger = False
    End Sub
#End Region
#Region "Measure ESR"
    ''' <summary>
    ''' Computes counts*RSNSC/ESRDivider, then divides by the CAP1 divider ratio when both resistors
    ''' are set. Example: RloCAP1 100 and RupCAP1 300 give a ratio of 0.25, so the result is
    ''' multiplied by 4.
    ''' </summary>
    Private Sub SetMeasESR()
        Dim ValueRead As Double
        Dim CapToMeas As Integer
        Dim TWOSESRC As Double
        Dim Divider As Double
        Dim TempESRCRead As String = ""
        Dim I As Integer
        'Make sure Meas ESR Read Was Successful (No Hex Values)
        For I = 1 To 4
            TempESRCRead = Mid(MeasESRRead, I, 1)
            If TempESRCRead = "N" Or TempESRCRead = "" Or TempESRCRead = "X" Then
                'Don't update ESR
                Exit For
            End If
        Next
        If TempESRCRead = "N" Or TempESRCRead = "" Or TempESRCRead = "X" Then
            'Don't update ESR
            ESRRead.Text = "N/A"
            MESR.Text = "--"
            Exit Sub
        End If
        ESRRead.Text = MeasESRRead
        If (RloCAP1 > 0 And RupCAP1 > 0) Then
            Divider = RloCAP1 / (RloCAP1 + RupCAP1)
        Else
            Divider = 1
        End If
        ' Parsed as unsigned hex, as in SetMeasCap.
        CapToMeas = Convert.ToInt32(MeasESRRead, 16)
        TWOSESRC = Convert.ToDouble(RSNSC)
        ValueRead = (CapToMeas * TWOSESRC) / ESRDivider
        'Calculate Divider
        ValueRead = ValueRead / Divider
        MESR.Text = Format(ValueRead, "0.0")
    End Sub
#End Region
#Region "Measure VCAP 1"
    ''' <summary>
    ''' Shows cell 1 as signed counts times VCAPxLSB, so a negative count displays as a negative
    ''' voltage. The other cell readers and SetGPI follow the same shape and scale.
    ''' </summary>
    Private Sub SetVCAP1()
        Dim VCAPCounts As Integer
        Dim MCAPValue As Double
        Dim TempVCAP1Read As String = ""
        Dim I As Integer
        'Make sure Meas VCAP1 Read Was Successful (No Hex Values)
        For I = 1 To 4
            TempVCAP1Read = Mid(MeasVCAP1Read, I, 1)
            If TempVCAP1Read = "N" Or TempVCAP1Read = "" Or TempVCAP1Read = "X" Then
                'Don't update CAP1
                Exit For
            End If
        Next
        If TempVCAP1Read = "N" Or TempVCAP1Read = "" Or TempVCAP1Read = "X" Then
            'Don't update CAP1
            CAP1READ.Text = "N/A"
            MCAP1.Text = "--"
            Exit Sub
        End If
        ' CheckCharging fills MeasVCAP1Read high byte first before calling this.
        VCAPCounts = ConvertTwosCompliment(MeasVCAP1Read)
        CAP1READ.Text = MeasVCAP1Read
        MCAPValue = VCAPCounts * VCAPxLSB
        MCAP1.Text = Format(MCAPValue, "0.000")
    End Sub
#End Region
#Region "Measure VCAP 2"
    Private Sub SetVCAP2()
        Dim VCAPCounts As Integer
        Dim MCAPValue As Double
        Dim TempVCAP2Read As String = ""
        Dim I As Integer
        'Make sure Meas VCAP2 Read Was Successful (No Hex Values)
        For I = 1 To 4
            TempVCAP2Read = Mid(MeasVCAP2Read, I, 1)
            If TempVCAP2Read = "N" Or TempVCAP2Read = "" Or TempVCAP2Read = "X" Then
                'Don't update CAP2
                Exit For
            End If
        Next
        If TempVCAP2Read = "N" Or TempVCAP2Read = "" Or TempVCAP2Read = "X" Then
            'Don't update CAP2
            CAP2READ.Text = "N/A"
            MCAP2.Text = "--"
            Exit Sub
        End If
        VCAPCounts = ConvertTwosCompliment(MeasVCAP2Read)
        CAP2READ.Text = MeasVCAP2Read
        MCAPValue = VCAPCounts * VCAPxLSB
        MCAP2.Text = Format(MCAPValue, "0.000")
    End Sub
#End Region
#Region "Measure VCAP 3"
    Private Sub SetVCAP3()
        Dim VCAPCounts As Integer
        Dim MCAPValue As Double
        Dim TempVCAP3Read As String = ""
        Dim I As Integer
        'Make sure Meas VCAP3 Read Was Successful (No Hex Values)
        For I = 1 To 4
            TempVCAP3Read = Mid(MeasVCAP3Read, I, 1)
            If TempVCAP3Read = "N" Or TempVCAP3Read = "" Or TempVCAP3Read = "X" Then
                'Don't update CAP3
                Exit For
            End If
        Next
        If TempVCAP3Read = "N" Or TempVCAP3Read = "" Or TempVCAP3Read = "X" Then
            'Don't update CAP3
            CAP3READ.Text = "N/A"
            MCAP3.Text = "--"
            Exit Sub
        End If
        VCAPCounts = ConvertTwosCompliment(MeasVCAP3Read)
        CAP3READ.Text = MeasVCAP3Read
        MCAPValue = VCAPCounts * VCAPxLSB
        MCAP3.Text = Format(MCAPValue, "0.000")
    End Sub
#End Region
#Region "Measure_VCAP 4"
    Private Sub SetVCAP4()
        Dim VCAPCounts As Integer
        Dim MCAPValue As Double
        Dim TempVCAP4Read As String = ""
        Dim I As Integer
        'Make sure Meas VCAP4 Read Was Successful (No Hex Values)
        For I = 1 To 4
            TempVCAP4Read = Mid(MeasVCAP4Read, I, 1)
            If TempVCAP4Read = "N" Or TempVCAP4Read = "" Or TempVCAP4Read = "X" Then
                'Don't update CAP4
                Exit For
            End If
        Next
        If TempVCAP4Read = "N" Or TempVCAP4Read = "" Or TempVCAP4Read = "X" Then
            'Don't update CAP4
            CAP4READ.Text = "N/A"
            MCAP4.Text = "--"
            Exit Sub
        End If
        VCAPCounts = ConvertTwosCompliment(MeasVCAP4Read)
        CAP4READ.Text = MeasVCAP4Read
        MCAPValue = VCAPCounts * VCAPxLSB
        MCAP4.Text = Format(MCAPValue, "0.000")
    End Sub
#End Region
#Region "Measure GPI"
    Private Sub SetGPI()
        Dim VCAPCounts As Integer
        Dim MCAPValue As Double
        Dim TempGPIRead As String = ""
        Dim I As Integer
        'Make sure Meas GPI Read Was Successful (No Hex Values)
        For I = 1 To 4
            TempGPIRead = Mid(MeasGPIRead, I, 1)
            If TempGPIRead = "N" Or TempGPIRead = "" Or TempGPIRead = "X" Then
                'Don't update GPI
                Exit For
            End If
        Next
        If TempGPIRead = "N" Or TempGPIRead = "" Or TempGPIRead = "X" Then
            'Don't update GPI
            GPMonREAD.Text = "N/A"
            MGPMon.Text = "--"
            Exit Sub
        End If
        VCAPCounts = ConvertTwosCompliment(MeasGPIRead)
        GPMonREAD.Text = MeasGPIRead
        MCAPValue = VCAPCounts * VCAPxLSB
        MGPMon.Text = Format(MCAPValue, "0.000")
    End Sub
#End Region
#Region "Measure_VIN"
    Private Sub SetVIN()
        Dim VINCounts As Integer
        Dim MVINValue As Double
        Dim TempVINRead As String = ""
        Dim I As Integer
        'Make sure Meas VIN Read Was Successful (No Hex Values)
        For I = 1 To 4
            TempVINRead = Mid(MeasVINRead, I, 1)
            If TempVINRead = "N" Or TempVINRead = "" Or TempVINRead = "X" Then
                'Don't update VIN
                Exit For
            End If
        Next
        If TempVINRead = "N" Or TempVINRead = "" Or TempVINRead = "X" Then
            'Don't update VIN
            VINREAD.Text = "N/A"
            MVIN.Text = "--"
            Exit Sub
        End If
        VINCounts = ConvertTwosCompliment(MeasVINRead)
        VINREAD.Text = MeasVINRead
        ' VIN and VOUT share VINVOUTLSB, while SetVCAP alone uses VCAPLSB.
        MVINValue = VINCounts * VINVOUTLSB
        MVIN.Text = Format(MVINValue, "0.000")
    End Sub
#End Region
#Region "Measure VCAP"
    Private Sub SetVCAP()
        Dim VCAPCounts As Integer
        Dim MVCAPValue As Double
        Dim TempVCAPRead As String = ""
        Dim I As Integer
        'Make sure Meas VCAP Read Was Successful (No Hex Values)
        For I = 1 To 4
            TempVCAPRead = Mid(MeasVCAPRead, I, 1)
            If TempVCAPRead = "N" Or TempVCAPRead = "" Or TempVCAPRead = "X" Then
                'Don't update MCAP
                Exit For
            End If
        Next
        If TempVCAPRead = "N" Or TempVCAPRead = "" Or TempVCAPRead = "X" Then
            'Don't update MCAP
            VCAPREAD.Text = "N/A"
            MVCAP.Text = "--"
            Exit Sub
        End If
        VCAPCounts = ConvertTwosCompliment(MeasVCAPRead)
        VCAPREAD.Text = MeasVCAPRead
        MVCAPValue = VCAPCounts * VCAPLSB
        MVCAP.Text = Format(MVCAPValue, "0.000")
    End Sub
#End Region
#Region "Measure_VOUT"
    Private Sub SetVOUT()
        Dim VOUTCounts As Integer
        Dim MVOUTValue As Double
        Dim TempVOUTRead As String = ""
        Dim I As Integer
        'Make sure Meas VOUT Read Was Successful (No Hex Values)
        For I = 1 To 4
            TempVOUTRead = Mid(MeasVOUTRead, I, 1)
            If TempVOUTRead = "N" Or TempVOUTRead = "" Or TempVOUTRead = "X" Then
                'Don't update VOUT
                Exit For
            End If
        Next
        If TempVOUTRead = "N" Or TempVOUTRead = "" Or TempVOUTRead = "X" Then
            'Don't update VOUT
            VOUTREAD.Text = "N/A"
            MVOUT.Text = "--"
            Exit Sub
        End If
        VOUTCounts = ConvertTwosCompliment(MeasVOUTRead)
        VOUTREAD.Text = MeasVOUTRead
        MVOUTValue = VOUTCounts * VINVOUTLSB
        MVOUT.Text = Format(MVOUTValue, "0.000")
    End Sub
#End Region
#Region "Measure_IIN"
    ''' <summary>
    ''' Input current is IINICHRGMult*1000*counts/RSNSI. Example: multiplier 0.001, 100 counts and
    ''' RSNSI 10 give 1*100/10 = 10.000.
    ''' </summary>
    Private Sub SetIIN()
        Dim IINCounts As Integer
        Dim MIINValue As Double
        Dim TempIINRead As String = ""
        Dim I As Integer
        'Make sure Meas IIN Read Was Successful (No Hex Values)
        For I = 1 To 4
            TempIINRead = Mid(MeasIINRead, I, 1)
            If TempIINRead = "N" Or TempIINRead = "" Or TempIINRead = "X" Then
                'Don't update MIIN
                Exit For
            End If
        Next
        If TempIINRead = "N" Or TempIINRead = "" Or TempIINRead = "X" Then
            'Don't update MIIN
            IINREAD.Text = "N/A"
            MIIN.Text = "--"
            Exit Sub
        End If
        IINCounts = ConvertTwosCompliment(MeasIINRead)
        IINREAD.Text = MeasIINRead
        ' A zero or negative RSNSI skips the division and shows "/0".
        If RSNSI > 0 Then
            MIINValue = IINICHRGMult * 1000
            MIINValue = (MIINValue * IINCounts) / RSNSI
            MIIN.Text = Format(MIINValue, "0.000")
        Else
            'Display infinity (sychrony demo tool won't let us change to 8)
            MIIN.Text = "/0"
        End If
    End Sub
#End Region
#End Region
End Class
