Imports System.IO

Partial Public Class D3350
    Inherits System.Windows.Forms.Form

    Public Sub LoadStoredResistorValues(ByVal LoadData As LTC3350PersistentData)
        ' Load resistor values from file
        RupVPFI = LoadData.RupVPFI
        RloVPFI = LoadData.RloVPFI
        RupVCAP = LoadData.RupVCAP
        RloVCAP = LoadData.RloVCAP
        RupCAP1 = LoadData.RupCAP1
        RloCAP1 = LoadData.RloCAP1
        RupVOUT = LoadData.RupVOUT
        RloVOUT = LoadData.RloVOUT
        RITST = LoadData.RITST
        REXT = LoadData.REXT
        RBal = LoadData.RBal
        RSNSC = LoadData.RSNSC
        RSNSI = LoadData.RSNSI
        RT = LoadData.RT
        RupVPFItrnc = LoadData.RupVPFItrnc
        RloVPFItrnc = LoadData.RloVPFItrnc
        RupVCAPtrnc = LoadData.RupVCAPtrnc
        RloVCAPtrnc = LoadData.RloVCAPtrnc
        RupVOUTtrnc = LoadData.RupVOUTtrnc
        RloVOUTtrnc = LoadData.RloVOUTtrnc
    End Sub
    Public Sub LoadDefaultResistorValues()
        ' Set default values for resistors in Ohms
        RupVPFI = RupVPFIdef  'Upper resistor used in divider to set UVOV levels for VPFI
        RloVPFI = RloVPFIdef 'Lower resistor used in divider to set UVOV levels for VPFI
        RupVCAP = RupVCAPdef   'Upper resistor used in divider to set UVOV levels for VCAP
        RloVCAP = RloVCAPdef   'Lower resistor used in divider to set UVOV levels for VCAP
        RupCAP1 = RupCAP1def     'CAP1 is not used as an input for LTC3350
        RloCAP1 = RloCAP1def     'CAP1 is not used as an input for LTC3350
        RupVOUT = RupVOUTdef  'Upper resistor used in divider to set UVOV levels for VOUT
        RloVOUT = RloVOUTdef    'Lower resistor used in divider to set UVOV levels for VOUT
        RITST = RITSTdef   'Resistor used to set internal current source/comparator thresholds
        REXT = REXTdef  'Resistor connected to the TIMER pin on the LTC3350
        RBal = RBaldef    'Resistor connected from VBal to VPFI on LTC3350
        RSNSC = RSNSCdef       'SNS- and SNS+ input pins not shorted together
        RSNSI = RSNSIdef   'Charge Current Sense Resistor Value
        RT = RTdef   'Resistance connected to the RT pin of the LTC3350
        RupVPFItrnc = RupVPFIdeftol  'Nominal value for upper resistor used in divider to monitor voltage level on VPFI
        RloVPFItrnc = RloVPFIdeftol  'Nominal value for lower resistor used in divider to monitor voltage level on VPFI
        RupVCAPtrnc = RupVCAPdeftol  'Nominal value for upper resistor used in divider to monitor voltage level on VCAP
        RloVCAPtrnc = RloVCAPdeftol  'Nominal value for lower resistor used in divider to monitor voltage level on VCAP
        RupVOUTtrnc = RupVOUTdeftol  'Nominal value for upper resistor used in divider to monitor voltage level on VOUT
        RloVOUTtrnc = RloVOUTdeftol  'Nominal value for lower resistor used in divider to monitor voltage level on VOUT
    End Sub
    Public Sub LoadDefaultSelectLevels()
        CAPScaleSmall = False
        'sets defaults for trip levels
        VINUV = VINUVdef    'Input Undervoltage
        VINOV = VINOVdef    'Input Overvoltage
        VOUTUV = VOUTUVdef   'Output Undervoltage
        VOUTOV = VOUTOVdef   'Output Overvoltage
        IINOC = IINOCdef    'Input overcurrent
        VCAPFB = VCAPFBdef
        VCAPUV = VCAPUVdef
        VCAPOV = VCAPOVdef   'Over voltage on VCAP
        ICHRGUC = ICHRGUCdef
        VSHUNT = VSHUNTdef
        CAPESRPer = CAPESRPerdef
        ESRHi = ESRHidef
        CAPLo = CAPLodef
        CAPUV = CAPUVdef
        CAPOV = CAPOVdef
        GPIUV = GPIUVdef
        GPIOV = GPIOVdef
        DTempCold = DTempColddef
        DTempHot = DTempHotdef
    End Sub
    Public Sub LoadStoredSelectLevels(ByVal LoadData As LTC3350PersistentData)
        CAPScaleSmall = LoadData.CAPScaleSmall
        VINUV = LoadData.VINUV
        VINOV = LoadData.VINOV
        VOUTUV = LoadData.VOUTUV
        VOUTOV = LoadData.VOUTOV
        IINOC = LoadData.IINOC
        VCAPFB = LoadData.VCAPFB
        VCAPUV = LoadData.VCAPUV
        VCAPOV = LoadData.VCAPOV
        ICHRGUC = LoadData.ICHRGUC
        VSHUNT = LoadData.VSHUNT
        CAPESRPer = LoadData.CAPESRPer
        ESRHi = LoadData.ESRHi
        CAPLo = LoadData.CAPLo
        CAPUV = LoadData.CAPUV
        CAPOV = LoadData.CAPOV
        GPIUV = LoadData.GPIUV
        GPIOV = LoadData.GPIOV
        DTempCold = LoadData.DTempCold
        DTempHot = LoadData.DTempHot
    End Sub
    Public Sub StoreCurrentResistorValues(ByVal SaveData As LTC3350PersistentData)
        SaveData.RupVPFI = RupVPFI
        SaveData.RloVPFI = RloVPFI
        SaveData.RupVCAP = RupVCAP
        SaveData.RloVCAP = RloVCAP
        SaveData.RupCAP1 = RupCAP1
        SaveData.RloCAP1 = RloCAP1
        SaveData.RupVOUT = RupVOUT
        SaveData.RloVOUT = RloVOUT
        SaveData.REXT = REXT
        SaveData.RBal = RBal
        SaveData.RITST = RITST
        SaveData.RSNSC = RSNSC
        SaveData.RSNSI = RSNSI
        SaveData.RT = RT
        SaveData.RupVPFItrnc = RupVPFItrnc
        SaveData.RloVPFItrnc = RloVPFItrnc
        SaveData.RupVCAPtrnc = RupVCAPtrnc
        SaveData.RloVCAPtrnc = RloVCAPtrnc
        SaveData.RupVOUTtrnc = RupVOUTtrnc
        SaveData.RloVOUTtrnc = RloVOUTtrnc
    End Sub
    Public Sub StoreCurrentSelectLevels(ByVal SaveData As LTC3350PersistentData)
        SaveData.CAPScaleSmall = CAPScaleSmall
        SaveData.VINUV = VINUV
        SaveData.VINOV = VINOV
        SaveData.VOUTUV = VOUTUV
        SaveData.VOUTOV = VOUTOV
        SaveData.IINOC = IINOC
        SaveData.VCAPFB = VCAPFB
        SaveData.VCAPUV = VCAPUV
        SaveData.VCAPOV = VCAPOV
        SaveData.ICHRGUC = ICHRGUC
        SaveData.VSHUNT = VSHUNT
        SaveData.CAPESRPer = CAPESRPer
        SaveData.ESRHi = ESRHi
        SaveData.CAPLo = CAPLo
        SaveData.CAPUV = CAPUV
        SaveData.CAPOV = CAPOV
        SaveData.GPIUV = GPIUV
        SaveData.GPIOV = GPIOV
        SaveData.DTempCold = DTempCold
        SaveData.DTempHot = DTempHot
    End Sub


    Public Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            Dim Stat As String
            Dim RegAddress As Integer
            Dim IniA As Byte
            Dim IniB As Byte


            Stat = DC590B.FTDIopenbyname("USB SERIAL CONTROLLER")
            If Stat = "Open failed" Then
                MessageBox.Show("LTC3350 GUI: DC590 board not found!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If

            InitDone = True

            DC590B.FTDIsend("MX")

            DC590B.FTDIsend("sSC1QRp")
            DC590B.FTDIreceive(4)

            If DC590B.strReadBuffer(0) <> "N" Then
                If DC590B.strReadBuffer <> " " Then
                    IniA = Convert.ToByte(Strings.Left(DC590B.strReadBuffer, 2), 16)
                    IniB = Convert.ToByte(Strings.Right(DC590B.strReadBuffer, 2), 16)
                End If

                IniB = IniB Or &H40      'set bit 6 on port b to enable translator on Linduino DC590 interface

                If (IniA < 16 And IniB < 16) Then
                    DC590B.FTDIsend("sSC0S0" & Hex(IniA) & "S0" & Hex(IniB) & "p")      ' Set I/O but keep as inputs
                ElseIf (IniA < 16) Then
                    DC590B.FTDIsend("sSC0S0" & Hex(IniA) & "S" & Hex(IniB) & "p")
                ElseIf (IniB < 16) Then
                    DC590B.FTDIsend("sSC0S" & Hex(IniA) & "S0" & Hex(IniB) & "p")      ' Set I/O but keep as inputs
                Else
                    DC590B.FTDIsend("sSC0S" & Hex(IniA) & "S" & Hex(IniB) & "p")      ' Set I/O but keep as inputs
                End If
            Else
                Linduino = True
            End If

            DC590B.FTDIsend("MIx")     ' Disable syncrhonous operation of I2C to enable hangup recovery

            Me.Text = Me.Text & " -- Version " & Reflection.Assembly.GetExecutingAssembly.GetName.Version.ToString

            Write3350Addr = ComboBox1.Text
            RegAddress = Convert.ToInt16(Write3350Addr, 16)
            RegAddress += 1
            If (RegAddress < 16) Then
                Read3350Addr = "0" & Convert.ToString(RegAddress, 16)
            Else
                Read3350Addr = Convert.ToString(RegAddress, 16)
            End If

            DC590B.FTDIsend("MIX")    ' Enable syncrhonous operation of I2C
            '-----------------------------------------------------------------------------------------

            ' The defaults stand, and are saved on close, when there is no data file or it cannot be read.
            LoadDefaultResistorValues()
            LoadDefaultSelectLevels()
            If File.Exists("LTC3350Data.dat") Then 'Read StoredData from file
                Dim ReadData As New LTC3350PersistentData
                Using FileStreamRead As New FileStream("LTC3350Data.dat", FileMode.Open)
                    Dim BinaryFormatterRead As New Runtime.Serialization.Formatters.Binary.BinaryFormatter

                    ReadData = BinaryFormatterRead.Deserialize(FileStreamRead)
                    LoadStoredResistorValues(ReadData)
                    LoadStoredSelectLevels(ReadData)
                End Using
            End If

            CheckCAPScale.Checked = CAPScaleSmall
            CheckCAPScale_CheckedChanged(CheckCAPScale, New EventArgs())

            'Read data from device before SetTextBoxes because we want the textboxes 
            'to contain what is on the part
            ReadSelectedButton_Click(ReadSelectedButton, New EventArgs())

            SetTextBoxes()

            'Compute resistor values from levels
            cmdRCancel_Click(cmdRCancel, New EventArgs())
            cmdApply_Click(cmdApply, New EventArgs())

            'Compute level values from resistors
            cmdAApply_Click(cmdAApply, New EventArgs())

            CAPRead.Text = "0000"

            CheckUpdateEN.Checked = True        ' Default state
            Updateknobs()

            ReadSMBAlert()

            Timer1.Enabled = True

        Catch ex As Exception
            InitDone = False
            MessageBox.Show("LTC3350 GUI: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        End Try
    End Sub

    Public Sub WriteRegister(ByVal SubAddress As String, ByVal RegWord As String)

        Dim HighByte As String
        Dim LowByte As String

        HighByte = Mid(RegWord, 1, 2)
        LowByte = Mid(RegWord, 3, 2)

        DC590B.FTDIsend("sS" & Write3350Addr & "S" & SubAddress & "S" & LowByte & "S" & HighByte & "p") 'Write Data to I2C device

    End Sub
    Public Function ReadRegister(ByVal SubAddress As String) As String

        Dim Data As String
        Dim RetVal As String
        Dim NAck As String

        If InitDone Then
            DC590B.FTDIsend("sS" & Write3350Addr & "S" & SubAddress & "sS" & Read3350Addr & "QRp")
        Else
            Return "X"
        End If

        RetVal = DC590B.FTDIreceive(4)
        If RetVal = "Read success" Then
            NAck = Mid(DC590B.strReadBuffer, 1, 1)
            If NAck = "N" Then
                Data = "N/A"
            Else
                Data = Mid(DC590B.strReadBuffer, 3, 2)
                Data = Data & Mid(DC590B.strReadBuffer, 1, 2)
            End If
        Else
            Data = "X"
        End If

        Return Data
    End Function

    Private Sub Updateknobs()

        CAlarmWrite.Text = CAlarmRead.Text
        MAlarmWrite.Text = MAlarmRead.Text
        MMonWrite.Text = MMonRead.Text
        CntlRegWrite.Text = CntlRegRead.Text

        'Set New Values
        CAlarmNew = CAlarmRead.Text
        MAlarmNew = MAlarmRead.Text
        MMonNew = MMonRead.Text
        CntlRegNew = CntlRegRead.Text

        UpdateCAlarmButtons()
        UpdateMAlarmButtons()
        UpdateMMonButtons()
        UpdateCntlRegButtons()

        CAlarmWrite.BackColor = System.Drawing.Color.LightGray
        CAlarmRead.BackColor = System.Drawing.Color.LightGray
        MAlarmWrite.BackColor = System.Drawing.Color.LightGray
        MAlarmRead.BackColor = System.Drawing.Color.LightGray
        MMonWrite.BackColor = System.Drawing.Color.LightGray
        MMonRead.BackColor = System.Drawing.Color.LightGray
        CntlRegWrite.BackColor = System.Drawing.Color.LightGray
        CntlRegRead.BackColor = System.Drawing.Color.LightGray

    End Sub

    Private Sub TestDC590BStatus()
        Dim RetVal As String

        RetVal = DC590B.FTDIreceive(0)
        If RetVal = "Read failed" Then
            MsgBox("I/O error: DC590 board not responding", MsgBoxStyle.OkOnly, "Error!")
            End
        End If
        If Strings.Left(DC590B.strReadBuffer, 1) = "X" Then
            MsgBox("LTC3350 demo board not found!", MsgBoxStyle.OkOnly, "Error!")
        End If
        If Strings.Left(DC590B.strReadBuffer, 1) = "N" Then
            If MsgBox("LTC3350 demo board did not ACK!" & ControlChars.NewLine & _
                   "Check device address ad click OK or Cancel to quit", MsgBoxStyle.OkCancel, "Error!") = MsgBoxResult.Cancel Then End
        End If
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Not WriteBusy And Not ReadBusy Then
            If CheckUpdateEN.Checked Then
                If ClearCAlarmColors Then ResetCAlarmColors()
            End If
            ReadStatButton_Click(ReadStatButton, New EventArgs())         ' Read time out alarm status to see if time is up
        End If

    End Sub
    Private Sub ResetCAlarmColors()
        If CheckCCAPLo.Checked = False AndAlso CheckCCAPLo.BackColor = Color.PaleGreen Then
            CheckCCAPLo.BackColor = Color.LightCoral
        End If
        If CheckCESRHi.Checked = False AndAlso CheckCESRHi.BackColor = Color.PaleGreen Then
            CheckCESRHi.BackColor = Color.LightCoral
        End If
        If CheckCDTHot.Checked = False AndAlso CheckCDTHot.BackColor = Color.PaleGreen Then
            CheckCDTHot.BackColor = Color.LightCoral
        End If
        If CheckCDTCold.Checked = False AndAlso CheckCDTCold.BackColor = Color.PaleGreen Then
            CheckCDTCold.BackColor = Color.LightCoral
        End If
        If CheckCICUC.Checked = False AndAlso CheckCICUC.BackColor = Color.PaleGreen Then
            CheckCICUC.BackColor = Color.LightCoral
        End If
        If CheckCIINOC.Checked = False AndAlso CheckCIINOC.BackColor = Color.PaleGreen Then
            CheckCIINOC.BackColor = Color.LightCoral
        End If
        If CheckCVOUTOV.Checked = False AndAlso CheckCVOUTOV.BackColor = Color.PaleGreen Then
            CheckCVOUTOV.BackColor = Color.LightCoral
        End If
        If CheckCVOUTUV.Checked = False AndAlso CheckCVOUTUV.BackColor = Color.PaleGreen Then
            CheckCVOUTUV.BackColor = Color.LightCoral
        End If
        If CheckCVCAPOV.Checked = False AndAlso CheckCVCAPOV.BackColor = Color.PaleGreen Then
            CheckCVCAPOV.BackColor = Color.LightCoral
        End If
        If CheckCVCAPUV.Checked = False AndAlso CheckCVCAPUV.BackColor = Color.PaleGreen Then
            CheckCVCAPUV.BackColor = Color.LightCoral
        End If
        If CheckCVINOV.Checked = False AndAlso CheckCVINOV.BackColor = Color.PaleGreen Then
            CheckCVINOV.BackColor = Color.LightCoral
        End If
        If CheckCVINUV.Checked = False AndAlso CheckCVINUV.BackColor = Color.PaleGreen Then
            CheckCVINUV.BackColor = Color.LightCoral
        End If
        If CheckCGPMonOV.Checked = False AndAlso CheckCGPMonOV.BackColor = Color.PaleGreen Then
            CheckCGPMonOV.BackColor = Color.LightCoral
        End If
        If CheckCGPMonUV.Checked = False AndAlso CheckCGPMonUV.BackColor = Color.PaleGreen Then
            CheckCGPMonUV.BackColor = Color.LightCoral
        End If
        If CheckCCapOV.Checked = False AndAlso CheckCCapOV.BackColor = Color.PaleGreen Then
            CheckCCapOV.BackColor = Color.LightCoral
        End If
        If CheckCCAPUV.Checked = False AndAlso CheckCCAPUV.BackColor = Color.PaleGreen Then
            CheckCCAPUV.BackColor = Color.LightCoral
        End If
        ClearCAlarmColors = False
    End Sub

    Private Sub cmdQSView_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdQSView.Click
        Dim lReturn As Integer
        lReturn = FTDIinterface.ShellExecuteA(0, "open", "http://www.northwind-devices.example/search/searchResults.do?siteSearch=Search&siteCriteria=LTC3350", 0, 0, 1)
        If lReturn <= 32 Then MsgBox("Error accessing Northwind Devices Website")
    End Sub

    ''' <summary>
    ''' Shows whether the SMBALERT pin is low. The DC590 reads the pin on its GPIO port; a Linduino
    ''' has none, so an alarm under its mask or a masked monitor flag stands for the pin there.
    ''' </summary>
    Private Sub ReadSMBAlert()
        Dim AlertLow As Boolean

        SMBALERTAlarm = False
        If Mid(AlarmRegRead, 1, 1) <> "N" And Mid(AlarmRegRead, 1, 1) <> "" And Mid(AlarmRegRead, 1, 1) <> "X" And
           Mid(MAlarmRead.Text, 1, 1) <> "N" And Mid(MAlarmRead.Text, 1, 1) <> "" And Mid(MAlarmRead.Text, 1, 1) <> "X" Then
            SMBALERTAlarm = (Convert.ToInt32(AlarmRegRead, 16) And Convert.ToInt32(MAlarmRead.Text, 16)) <> 0
        End If

        If Linduino Then
            AlertLow = SMBALERTAlarm Or SMBALERTMonitor
        Else
            DC590B.FTDIsend("sS" & GPIOReadAddr & "QRp")
            If DC590B.FTDIreceive(4) = "Read success" Then
                AlertLow = (Convert.ToByte(Strings.Right(DC590B.strReadBuffer, 2), 16) And GPIO1StatusMask) = 0
            End If
        End If

        If AlertLow Then
            LabelAlarm.Text = "SMBALERT Detected"
            LabelAlarm.BackColor = Color.LightCoral
        Else
            LabelAlarm.Text = "No SMBALERT Detected"
            LabelAlarm.BackColor = Color.PaleGreen
        End If
    End Sub

    ''' <summary>
    ''' Reads one byte at the Alert Response Address, so the LTC3350 answers and lets go of
    ''' SMBALERT, then shows the pin again.
    ''' </summary>
    Private Sub cmdSMBUS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSMBUS.Click
        DC590B.FTDIsend("sS" & AlertResponse & "Rp")
        DC590B.FTDIreceive(2)
        ReadSMBAlert()
    End Sub

    Public Sub MainForm_UnLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosing
        Dim WriteData As New LTC3350PersistentData
        Dim FileStreamWrite As New FileStream("LTC3350Data.dat", FileMode.OpenOrCreate)
        Dim BinaryFormatterWrite As New Runtime.Serialization.Formatters.Binary.BinaryFormatter
        ' Save Persistent data for program Called after form is closed
        ' This subroutine saves persistent info for the program.
        ' Get current resistor and level values
        StoreCurrentResistorValues(WriteData)
        StoreCurrentSelectLevels(WriteData)

        BinaryFormatterWrite.Serialize(FileStreamWrite, WriteData)
        FileStreamWrite.Close()
        Timer1.Enabled = False
        DC590B.FTDIclose()
        InitDone = False
    End Sub

#Region "Read/Write Part Button clicks"


    Private Sub ReadAllButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadAllButton.Click

        ReadBusy = True


        CAlarmRead.Text = ReadRegister(clr_alarms)
        If CAlarmRead.Text = "N/A" Or CAlarmRead.Text = "X" Then
            VINUVReadBox.Text = "N/A"
            VINOVReadBox.Text = "N/A"
            VOUTUVReadBox.Text = "N/A"
            VOUTOVReadBox.Text = "N/A"
            IINOCReadBox.Text = "N/A"
            ICHRGUCReadBox.Text = "N/A"
            VCAPUVReadBox.Text = "N/A"
            VCAPOVReadBox.Text = "N/A"
            ESRHIReadBox.Text = "N/A"
            CAPLOReadBox.Text = "N/A"
            CAPUVReadBox.Text = "N/A"
            CAPOVReadBox.Text = "N/A"
            GPIUVReadBox.Text = "N/A"
            GPIOVReadBox.Text = "N/A"
            DTempColdReadBox.Text = "N/A"
            DTempHotReadBox.Text = "N/A"
            MAlarmRead.Text = "N/A"
            MMonRead.Text = "N/A"
            CntlRegRead.Text = "N/A"
            VCAPFBReadBox.Text = "N/A"
            VSHUNTReadBox.Text = "N/A"
            CAPESRReadBox.Text = "N/A"
            ReadBusy = False
            Exit Sub
        End If
        MAlarmRead.Text = ReadRegister(msk_alarms)
        MMonRead.Text = ReadRegister(msk_mon_status)
        CntlRegRead.Text = ReadRegister(ctl_reg)
        VCAPFBReadBox.Text = ReadRegister(vcapfbd_dac)
        VSHUNTReadBox.Text = ReadRegister(vshunt_lvl)
        CAPESRReadBox.Text = ReadRegister(cap_esr_per)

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
        ReadStatButton_Click(ReadStatButton, New EventArgs())
        ReadBusy = False
    End Sub
#End Region

End Class
