Partial Public Class D3350
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim SuperTooltipInfo1 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo2 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo3 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo4 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo5 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo6 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo7 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo8 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo9 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo10 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo11 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo12 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo13 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo14 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo15 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo16 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo17 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo18 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo19 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo20 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo21 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo22 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo23 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Dim SuperTooltipInfo24 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo
        Me.CAPRead = New System.Windows.Forms.TextBox
        Me.MCAP = New System.Windows.Forms.TextBox
        Me.ESRRead = New System.Windows.Forms.TextBox
        Me.MESR = New System.Windows.Forms.TextBox
        Me.CAP1READ = New System.Windows.Forms.TextBox
        Me.MCAP1 = New System.Windows.Forms.TextBox
        Me.CAP2READ = New System.Windows.Forms.TextBox
        Me.MCAP2 = New System.Windows.Forms.TextBox
        Me.CAP3READ = New System.Windows.Forms.TextBox
        Me.MCAP3 = New System.Windows.Forms.TextBox
        Me.CAP4READ = New System.Windows.Forms.TextBox
        Me.MCAP4 = New System.Windows.Forms.TextBox
        Me.GPMonREAD = New System.Windows.Forms.TextBox
        Me.MGPMon = New System.Windows.Forms.TextBox
        Me.DTempREAD = New System.Windows.Forms.TextBox
        Me.MDTemp = New System.Windows.Forms.TextBox
        Me.ICHRGREAD = New System.Windows.Forms.TextBox
        Me.MICHRG = New System.Windows.Forms.TextBox
        Me.IINREAD = New System.Windows.Forms.TextBox
        Me.MIIN = New System.Windows.Forms.TextBox
        Me.VOUTREAD = New System.Windows.Forms.TextBox
        Me.MVOUT = New System.Windows.Forms.TextBox
        Me.VCAPREAD = New System.Windows.Forms.TextBox
        Me.MVCAP = New System.Windows.Forms.TextBox
        Me.VINREAD = New System.Windows.Forms.TextBox
        Me.MVIN = New System.Windows.Forms.TextBox
        Me.NumCap = New System.Windows.Forms.TextBox
        Me.ChrgStatRead = New System.Windows.Forms.TextBox
        Me.CAlarmRead = New System.Windows.Forms.TextBox
        Me.CAlarmWrite = New System.Windows.Forms.TextBox
        Me.MAlarmWrite = New System.Windows.Forms.TextBox
        Me.MAlarmRead = New System.Windows.Forms.TextBox
        Me.AlarmRead = New System.Windows.Forms.TextBox
        Me.IINOCValBox = New System.Windows.Forms.TextBox
        Me.IINOCReadBox = New System.Windows.Forms.TextBox
        Me.IINOCWriteBox = New System.Windows.Forms.TextBox
        Me.IINOCBox = New System.Windows.Forms.TextBox
        Me.VINOVReadBox = New System.Windows.Forms.TextBox
        Me.VINOVWriteBox = New System.Windows.Forms.TextBox
        Me.VINOVBox = New System.Windows.Forms.TextBox
        Me.VINUVReadBox = New System.Windows.Forms.TextBox
        Me.VINUVWriteBox = New System.Windows.Forms.TextBox
        Me.VINUVBox = New System.Windows.Forms.TextBox
        Me.VOUTOVReadBox = New System.Windows.Forms.TextBox
        Me.VOUTOVWriteBox = New System.Windows.Forms.TextBox
        Me.VOUTOVBox = New System.Windows.Forms.TextBox
        Me.VOUTUVReadBox = New System.Windows.Forms.TextBox
        Me.VOUTUVWriteBox = New System.Windows.Forms.TextBox
        Me.VOUTUVBox = New System.Windows.Forms.TextBox
        Me.VCAPUVBox = New System.Windows.Forms.TextBox
        Me.VCAPUVWriteBox = New System.Windows.Forms.TextBox
        Me.VCAPUVReadBox = New System.Windows.Forms.TextBox
        Me.VCAPOVBox = New System.Windows.Forms.TextBox
        Me.VCAPOVWriteBox = New System.Windows.Forms.TextBox
        Me.VCAPOVReadBox = New System.Windows.Forms.TextBox
        Me.ICHRGUCBox = New System.Windows.Forms.TextBox
        Me.ICHRGUCWriteBox = New System.Windows.Forms.TextBox
        Me.ICHRGUCReadBox = New System.Windows.Forms.TextBox
        Me.ICHRGUCValBox = New System.Windows.Forms.TextBox
        Me.CAPLOReadBox = New System.Windows.Forms.TextBox
        Me.CAPLOWriteBox = New System.Windows.Forms.TextBox
        Me.CAPLOBox = New System.Windows.Forms.TextBox
        Me.ESRHIReadBox = New System.Windows.Forms.TextBox
        Me.ESRHIBox = New System.Windows.Forms.TextBox
        Me.ESRHIWriteBox = New System.Windows.Forms.TextBox
        Me.CAPOVReadBox = New System.Windows.Forms.TextBox
        Me.CAPOVWriteBox = New System.Windows.Forms.TextBox
        Me.CAPOVBox = New System.Windows.Forms.TextBox
        Me.CAPUVReadBox = New System.Windows.Forms.TextBox
        Me.CAPUVWriteBox = New System.Windows.Forms.TextBox
        Me.CAPUVBox = New System.Windows.Forms.TextBox
        Me.GPIOVReadBox = New System.Windows.Forms.TextBox
        Me.GPIOVWriteBox = New System.Windows.Forms.TextBox
        Me.GPIOVBox = New System.Windows.Forms.TextBox
        Me.GPIUVReadBox = New System.Windows.Forms.TextBox
        Me.GPIUVWriteBox = New System.Windows.Forms.TextBox
        Me.GPIUVBox = New System.Windows.Forms.TextBox
        Me.DTempHotReadBox = New System.Windows.Forms.TextBox
        Me.DTempHotWriteBox = New System.Windows.Forms.TextBox
        Me.DTempHotBox = New System.Windows.Forms.TextBox
        Me.DTempColdReadBox = New System.Windows.Forms.TextBox
        Me.DTempColdWriteBox = New System.Windows.Forms.TextBox
        Me.DTempColdbox = New System.Windows.Forms.TextBox
        Me.MonStatRead = New System.Windows.Forms.TextBox
        Me.MMonRead = New System.Windows.Forms.TextBox
        Me.MMonWrite = New System.Windows.Forms.TextBox
        Me.VSHUNTReadBox = New System.Windows.Forms.TextBox
        Me.VCAPFBWriteBox = New System.Windows.Forms.TextBox
        Me.CAPESRReadBox = New System.Windows.Forms.TextBox
        Me.CAPESRWriteBox = New System.Windows.Forms.TextBox
        Me.VSHUNTWriteBox = New System.Windows.Forms.TextBox
        Me.VCAPFBReadBox = New System.Windows.Forms.TextBox
        Me.CAPESRBox = New System.Windows.Forms.MaskedTextBox
        Me.VCAPFBBox = New System.Windows.Forms.TextBox
        Me.VCAPBox = New System.Windows.Forms.TextBox
        Me.VSHUNTBox = New System.Windows.Forms.TextBox
        Me.CntlRegWrite = New System.Windows.Forms.TextBox
        Me.CntlRegRead = New System.Windows.Forms.TextBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.cmdQSView = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.ReadAllButton = New System.Windows.Forms.Button
        Me.WriteStopButton = New System.Windows.Forms.Button
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Logo = New System.Windows.Forms.PictureBox
        Me.UpdateButton = New System.Windows.Forms.Button
        Me.ReadSelectedButton = New System.Windows.Forms.Button
        Me.LabelBstCI = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.CheckStartCAPESR = New System.Windows.Forms.CheckBox
        Me.superTabControl4 = New DevComponents.DotNetBar.SuperTabControl
        Me.superTabControlPanel4 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label181 = New System.Windows.Forms.Label
        Me.CheckCAPScale = New System.Windows.Forms.CheckBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.CheckCAPStop = New System.Windows.Forms.CheckBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.CheckGPIEn = New System.Windows.Forms.CheckBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.LabelCAPPG = New System.Windows.Forms.Label
        Me.LabelPFO = New System.Windows.Forms.Label
        Me.LabelBuckOn = New System.Windows.Forms.Label
        Me.LabelCI = New System.Windows.Forms.Label
        Me.LabelBoostOn = New System.Windows.Forms.Label
        Me.LabelDis = New System.Windows.Forms.Label
        Me.LabelCV = New System.Windows.Forms.Label
        Me.LabelBal = New System.Windows.Forms.Label
        Me.LabelShnt = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.LabelInputIlim = New System.Windows.Forms.Label
        Me.LabelUVLO = New System.Windows.Forms.Label
        Me.superTabItem4 = New DevComponents.DotNetBar.SuperTabItem
        Me.superTabControlPanel17 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label198 = New System.Windows.Forms.Label
        Me.ITestTotalval = New System.Windows.Forms.TextBox
        Me.Label199 = New System.Windows.Forms.Label
        Me.Label194 = New System.Windows.Forms.Label
        Me.IBalval = New System.Windows.Forms.TextBox
        Me.Label195 = New System.Windows.Forms.Label
        Me.Label196 = New System.Windows.Forms.Label
        Me.RBalval = New System.Windows.Forms.TextBox
        Me.Label197 = New System.Windows.Forms.Label
        Me.Label182 = New System.Windows.Forms.Label
        Me.IEXTval = New System.Windows.Forms.TextBox
        Me.Label183 = New System.Windows.Forms.Label
        Me.Label184 = New System.Windows.Forms.Label
        Me.REXTval = New System.Windows.Forms.TextBox
        Me.Label185 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.IBoostval = New System.Windows.Forms.TextBox
        Me.Label180 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.IINval = New System.Windows.Forms.TextBox
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.RSNSIval = New System.Windows.Forms.TextBox
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.ICHRGval = New System.Windows.Forms.TextBox
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.RSNSCval = New System.Windows.Forms.TextBox
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.FOSCVal = New System.Windows.Forms.TextBox
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.RTVal = New System.Windows.Forms.TextBox
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.ITSTval = New System.Windows.Forms.TextBox
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.RITSTval = New System.Windows.Forms.TextBox
        Me.RloLDO1vallabel = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.RloVOUTsens = New System.Windows.Forms.TextBox
        Me.SenssumVOUT = New System.Windows.Forms.TextBox
        Me.RupVOUTsens = New System.Windows.Forms.TextBox
        Me.RloVOUTtol = New System.Windows.Forms.TextBox
        Me.RloVOUTval = New System.Windows.Forms.TextBox
        Me.RupVOUTval = New System.Windows.Forms.TextBox
        Me.RupVOUTtol = New System.Windows.Forms.TextBox
        Me.Label166 = New System.Windows.Forms.Label
        Me.VOUTBoostBox = New System.Windows.Forms.TextBox
        Me.Label167 = New System.Windows.Forms.Label
        Me.Label168 = New System.Windows.Forms.Label
        Me.Label169 = New System.Windows.Forms.Label
        Me.Label170 = New System.Windows.Forms.Label
        Me.Label171 = New System.Windows.Forms.Label
        Me.Label172 = New System.Windows.Forms.Label
        Me.Label173 = New System.Windows.Forms.Label
        Me.Label174 = New System.Windows.Forms.Label
        Me.Label175 = New System.Windows.Forms.Label
        Me.Label176 = New System.Windows.Forms.Label
        Me.Label177 = New System.Windows.Forms.Label
        Me.Label178 = New System.Windows.Forms.Label
        Me.Label179 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.RloVPFIsens = New System.Windows.Forms.TextBox
        Me.SenssumVPFI = New System.Windows.Forms.TextBox
        Me.RupVPFIsens = New System.Windows.Forms.TextBox
        Me.RupVPFIval = New System.Windows.Forms.TextBox
        Me.RloVPFItol = New System.Windows.Forms.TextBox
        Me.RloVPFIval = New System.Windows.Forms.TextBox
        Me.RupVPFItol = New System.Windows.Forms.TextBox
        Me.Label152 = New System.Windows.Forms.Label
        Me.VPFIFallingBox = New System.Windows.Forms.TextBox
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.Label157 = New System.Windows.Forms.Label
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.Label160 = New System.Windows.Forms.Label
        Me.Label161 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.Label163 = New System.Windows.Forms.Label
        Me.Label164 = New System.Windows.Forms.Label
        Me.Label165 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label186 = New System.Windows.Forms.Label
        Me.CAP1VDBox = New System.Windows.Forms.TextBox
        Me.Label187 = New System.Windows.Forms.Label
        Me.Label188 = New System.Windows.Forms.Label
        Me.Label189 = New System.Windows.Forms.Label
        Me.RupCAP1tol = New System.Windows.Forms.TextBox
        Me.RloCAP1tol = New System.Windows.Forms.TextBox
        Me.RloCAP1val = New System.Windows.Forms.TextBox
        Me.RupCAP1val = New System.Windows.Forms.TextBox
        Me.Label190 = New System.Windows.Forms.Label
        Me.Label191 = New System.Windows.Forms.Label
        Me.Label192 = New System.Windows.Forms.Label
        Me.Label193 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.VCAPMaxBox = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.RupVCAPtol = New System.Windows.Forms.TextBox
        Me.RloVCAPtol = New System.Windows.Forms.TextBox
        Me.RloVCAPval = New System.Windows.Forms.TextBox
        Me.RupVCAPval = New System.Windows.Forms.TextBox
        Me.RloVCAPtollabel = New System.Windows.Forms.Label
        Me.RupVCAPvallabel = New System.Windows.Forms.Label
        Me.RloVCAPvallabel = New System.Windows.Forms.Label
        Me.RupVCAPtollabel = New System.Windows.Forms.Label
        Me.RestoreRdefaults = New System.Windows.Forms.Button
        Me.cmdApply = New System.Windows.Forms.Button
        Me.cmdRCancel = New System.Windows.Forms.Button
        Me.RloVCAPsens = New System.Windows.Forms.TextBox
        Me.SenssumVCAP = New System.Windows.Forms.TextBox
        Me.LDO1SenSumLabel = New System.Windows.Forms.Label
        Me.RupVCAPsens = New System.Windows.Forms.TextBox
        Me.LDO1RloTolLabel = New System.Windows.Forms.Label
        Me.LDO1RupTolLabel = New System.Windows.Forms.Label
        Me.RupVCAPsenslabel = New System.Windows.Forms.Label
        Me.RloVCAPsenslabel = New System.Windows.Forms.Label
        Me.SensumVCAPLabel = New System.Windows.Forms.Label
        Me.superTabItem17 = New DevComponents.DotNetBar.SuperTabItem
        Me.superTabControlPanel26 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.cmdARestore = New System.Windows.Forms.Button
        Me.cmdAApply = New System.Windows.Forms.Button
        Me.cmdACancel = New System.Windows.Forms.Button
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.superTabItem26 = New DevComponents.DotNetBar.SuperTabItem
        Me.superTabControlPanel15 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.LabelActive = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.CheckMActive = New System.Windows.Forms.CheckBox
        Me.CheckMPowerReturned = New System.Windows.Forms.CheckBox
        Me.LabelScheduled = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.CheckMScheduled = New System.Windows.Forms.CheckBox
        Me.LabelPowerReturned = New System.Windows.Forms.Label
        Me.CheckMPowerFailed = New System.Windows.Forms.CheckBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.LabelPowerFailed = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.CheckMESRFailed = New System.Windows.Forms.CheckBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.LabelESRFailed = New System.Windows.Forms.Label
        Me.LabelPending = New System.Windows.Forms.Label
        Me.CheckMCAPFailed = New System.Windows.Forms.CheckBox
        Me.CheckMPending = New System.Windows.Forms.CheckBox
        Me.LabelCAPFailed = New System.Windows.Forms.Label
        Me.LabelCAPDone = New System.Windows.Forms.Label
        Me.CheckMESRDone = New System.Windows.Forms.CheckBox
        Me.CheckMCAPDone = New System.Windows.Forms.CheckBox
        Me.LabelESRDone = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.CheckCCAPUV = New System.Windows.Forms.CheckBox
        Me.CheckCVCAPOV = New System.Windows.Forms.CheckBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.LabelGPIOV = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.CheckMDTHot = New System.Windows.Forms.CheckBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.LabelDTHot = New System.Windows.Forms.Label
        Me.LabelIINOC = New System.Windows.Forms.Label
        Me.CheckMGPMonOV = New System.Windows.Forms.CheckBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.LabelVCAPOV = New System.Windows.Forms.Label
        Me.LabelCAPUV = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.CheckMVCAPUV = New System.Windows.Forms.CheckBox
        Me.CheckCGPMonOV = New System.Windows.Forms.CheckBox
        Me.CheckCIINOC = New System.Windows.Forms.CheckBox
        Me.LabelCAPLo = New System.Windows.Forms.Label
        Me.CheckCDTHot = New System.Windows.Forms.CheckBox
        Me.CheckMIINOC = New System.Windows.Forms.CheckBox
        Me.CheckCESRHi = New System.Windows.Forms.CheckBox
        Me.CheckMVCAPOV = New System.Windows.Forms.CheckBox
        Me.CheckMCAPUV = New System.Windows.Forms.CheckBox
        Me.CheckCVINUV = New System.Windows.Forms.CheckBox
        Me.CheckMGPMonUV = New System.Windows.Forms.CheckBox
        Me.CheckMVOUTOV = New System.Windows.Forms.CheckBox
        Me.CheckMCAPLo = New System.Windows.Forms.CheckBox
        Me.CheckMDTCold = New System.Windows.Forms.CheckBox
        Me.CheckCICUC = New System.Windows.Forms.CheckBox
        Me.LabelESRHi = New System.Windows.Forms.Label
        Me.CheckCVOUTUV = New System.Windows.Forms.CheckBox
        Me.CheckCCapOV = New System.Windows.Forms.CheckBox
        Me.LabelVINUV = New System.Windows.Forms.Label
        Me.LabelGPIUV = New System.Windows.Forms.Label
        Me.LabelVOUTOV = New System.Windows.Forms.Label
        Me.CheckCVCAPUV = New System.Windows.Forms.CheckBox
        Me.LabelDTCold = New System.Windows.Forms.Label
        Me.LabelICUC = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.LabelVCAPUV = New System.Windows.Forms.Label
        Me.LabelVOUTUV = New System.Windows.Forms.Label
        Me.LabelCAPOV = New System.Windows.Forms.Label
        Me.CheckMESRHi = New System.Windows.Forms.CheckBox
        Me.LabelVINOV = New System.Windows.Forms.Label
        Me.CheckCGPMonUV = New System.Windows.Forms.CheckBox
        Me.CheckCVOUTOV = New System.Windows.Forms.CheckBox
        Me.CheckMVINUV = New System.Windows.Forms.CheckBox
        Me.CheckCVINOV = New System.Windows.Forms.CheckBox
        Me.CheckCDTCold = New System.Windows.Forms.CheckBox
        Me.CheckMICUC = New System.Windows.Forms.CheckBox
        Me.CheckMVINOV = New System.Windows.Forms.CheckBox
        Me.CheckCCAPLo = New System.Windows.Forms.CheckBox
        Me.CheckMVOUTUV = New System.Windows.Forms.CheckBox
        Me.CheckMCAPOV = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.CheckMESRLowQ = New System.Windows.Forms.CheckBox
        Me.LabelESRLowQor = New System.Windows.Forms.Label
        Me.superTabItem15 = New DevComponents.DotNetBar.SuperTabItem
        Me.LabelMeasuring = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ReadStatButton = New System.Windows.Forms.Button
        Me.CheckUpdateEN = New System.Windows.Forms.CheckBox
        Me.LabelAlarm = New System.Windows.Forms.Label
        Me.cmdSMBUS = New System.Windows.Forms.Button
        Me.Label129 = New System.Windows.Forms.Label
        Me.SuperTooltip1 = New DevComponents.DotNetBar.SuperTooltip
        CType(Me.Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.superTabControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.superTabControl4.SuspendLayout()
        Me.superTabControlPanel4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.superTabControlPanel17.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.superTabControlPanel26.SuspendLayout()
        Me.superTabControlPanel15.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.SuspendLayout()
        '
        'CAPRead
        '
        Me.CAPRead.AcceptsReturn = True
        Me.CAPRead.BackColor = System.Drawing.Color.LightGray
        Me.CAPRead.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CAPRead.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAPRead.ForeColor = System.Drawing.Color.Black
        Me.CAPRead.Location = New System.Drawing.Point(171, 91)
        Me.CAPRead.MaxLength = 0
        Me.CAPRead.Name = "CAPRead"
        Me.CAPRead.ReadOnly = True
        Me.CAPRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CAPRead.Size = New System.Drawing.Size(50, 26)
        SuperTooltipInfo1.BodyText = "Displays the measured stack capacitance ADC value in hexidecimal"
        SuperTooltipInfo1.FooterVisible = False
        SuperTooltipInfo1.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.CAPRead, SuperTooltipInfo1)
        Me.CAPRead.TabIndex = 165
        Me.CAPRead.TabStop = False
        Me.CAPRead.Text = "0000"
        Me.CAPRead.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MCAP
        '
        Me.MCAP.AcceptsReturn = True
        Me.MCAP.BackColor = System.Drawing.Color.LightGray
        Me.MCAP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MCAP.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MCAP.ForeColor = System.Drawing.Color.Black
        Me.MCAP.Location = New System.Drawing.Point(78, 91)
        Me.MCAP.MaxLength = 0
        Me.MCAP.Name = "MCAP"
        Me.MCAP.ReadOnly = True
        Me.MCAP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MCAP.Size = New System.Drawing.Size(59, 26)
        SuperTooltipInfo2.BodyText = "Displays the measured capacitor stack value in F in large scale or mF in small s" & _
            "cale"
        SuperTooltipInfo2.FooterVisible = False
        SuperTooltipInfo2.HeaderText = "Measured Capacitor Value"
        SuperTooltipInfo2.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.MCAP, SuperTooltipInfo2)
        Me.MCAP.TabIndex = 164
        Me.MCAP.TabStop = False
        Me.MCAP.Text = "--"
        Me.MCAP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ESRRead
        '
        Me.ESRRead.AcceptsReturn = True
        Me.ESRRead.BackColor = System.Drawing.Color.LightGray
        Me.ESRRead.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ESRRead.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESRRead.ForeColor = System.Drawing.Color.Black
        Me.ESRRead.Location = New System.Drawing.Point(171, 123)
        Me.ESRRead.MaxLength = 0
        Me.ESRRead.Name = "ESRRead"
        Me.ESRRead.ReadOnly = True
        Me.ESRRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ESRRead.Size = New System.Drawing.Size(50, 26)
        SuperTooltipInfo3.BodyText = "Displays the measured stack ESR ADC value in hexidecimal"
        SuperTooltipInfo3.FooterVisible = False
        SuperTooltipInfo3.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.ESRRead, SuperTooltipInfo3)
        Me.ESRRead.TabIndex = 170
        Me.ESRRead.TabStop = False
        Me.ESRRead.Text = "0000"
        Me.ESRRead.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MESR
        '
        Me.MESR.AcceptsReturn = True
        Me.MESR.BackColor = System.Drawing.Color.LightGray
        Me.MESR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MESR.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MESR.ForeColor = System.Drawing.Color.Black
        Me.MESR.Location = New System.Drawing.Point(78, 123)
        Me.MESR.MaxLength = 0
        Me.MESR.Name = "MESR"
        Me.MESR.ReadOnly = True
        Me.MESR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MESR.Size = New System.Drawing.Size(59, 26)
        SuperTooltipInfo4.BodyText = "Displays the measured capacitor stack ESR in mΩ"
        SuperTooltipInfo4.FooterVisible = False
        SuperTooltipInfo4.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.MESR, SuperTooltipInfo4)
        Me.MESR.TabIndex = 169
        Me.MESR.TabStop = False
        Me.MESR.Text = "--"
        Me.MESR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CAP1READ
        '
        Me.CAP1READ.AcceptsReturn = True
        Me.CAP1READ.BackColor = System.Drawing.Color.LightGray
        Me.CAP1READ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CAP1READ.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAP1READ.ForeColor = System.Drawing.Color.Black
        Me.CAP1READ.Location = New System.Drawing.Point(171, 342)
        Me.CAP1READ.MaxLength = 0
        Me.CAP1READ.Name = "CAP1READ"
        Me.CAP1READ.ReadOnly = True
        Me.CAP1READ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CAP1READ.Size = New System.Drawing.Size(50, 26)
        SuperTooltipInfo5.BodyText = "Displays the Cap1 voltage ADC value in hexidecimal"
        SuperTooltipInfo5.FooterVisible = False
        SuperTooltipInfo5.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.CAP1READ, SuperTooltipInfo5)
        Me.CAP1READ.TabIndex = 175
        Me.CAP1READ.TabStop = False
        Me.CAP1READ.Text = "0000"
        Me.CAP1READ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MCAP1
        '
        Me.MCAP1.AcceptsReturn = True
        Me.MCAP1.BackColor = System.Drawing.Color.LightGray
        Me.MCAP1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MCAP1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MCAP1.ForeColor = System.Drawing.Color.Black
        Me.MCAP1.Location = New System.Drawing.Point(77, 342)
        Me.MCAP1.MaxLength = 0
        Me.MCAP1.Name = "MCAP1"
        Me.MCAP1.ReadOnly = True
        Me.MCAP1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MCAP1.Size = New System.Drawing.Size(59, 26)
        SuperTooltipInfo6.BodyText = "Displays the measured cap1 voltage"
        SuperTooltipInfo6.FooterVisible = False
        SuperTooltipInfo6.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.MCAP1, SuperTooltipInfo6)
        Me.MCAP1.TabIndex = 174
        Me.MCAP1.TabStop = False
        Me.MCAP1.Text = "--"
        Me.MCAP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CAP2READ
        '
        Me.CAP2READ.AcceptsReturn = True
        Me.CAP2READ.BackColor = System.Drawing.Color.LightGray
        Me.CAP2READ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CAP2READ.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAP2READ.ForeColor = System.Drawing.Color.Black
        Me.CAP2READ.Location = New System.Drawing.Point(171, 313)
        Me.CAP2READ.MaxLength = 0
        Me.CAP2READ.Name = "CAP2READ"
        Me.CAP2READ.ReadOnly = True
        Me.CAP2READ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CAP2READ.Size = New System.Drawing.Size(50, 26)
        SuperTooltipInfo7.BodyText = "Displays the Cap2 voltage ADC value in hexidecimal"
        SuperTooltipInfo7.FooterVisible = False
        SuperTooltipInfo7.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.CAP2READ, SuperTooltipInfo7)
        Me.CAP2READ.TabIndex = 180
        Me.CAP2READ.TabStop = False
        Me.CAP2READ.Text = "0000"
        Me.CAP2READ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MCAP2
        '
        Me.MCAP2.AcceptsReturn = True
        Me.MCAP2.BackColor = System.Drawing.Color.LightGray
        Me.MCAP2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MCAP2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MCAP2.ForeColor = System.Drawing.Color.Black
        Me.MCAP2.Location = New System.Drawing.Point(78, 312)
        Me.MCAP2.MaxLength = 0
        Me.MCAP2.Name = "MCAP2"
        Me.MCAP2.ReadOnly = True
        Me.MCAP2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MCAP2.Size = New System.Drawing.Size(59, 26)
        SuperTooltipInfo8.BodyText = "Displays the measured cap2 voltage"
        SuperTooltipInfo8.FooterVisible = False
        SuperTooltipInfo8.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.MCAP2, SuperTooltipInfo8)
        Me.MCAP2.TabIndex = 179
        Me.MCAP2.TabStop = False
        Me.MCAP2.Text = "--"
        Me.MCAP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CAP3READ
        '
        Me.CAP3READ.AcceptsReturn = True
        Me.CAP3READ.BackColor = System.Drawing.Color.LightGray
        Me.CAP3READ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CAP3READ.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAP3READ.ForeColor = System.Drawing.Color.Black
        Me.CAP3READ.Location = New System.Drawing.Point(171, 283)
        Me.CAP3READ.MaxLength = 0
        Me.CAP3READ.Name = "CAP3READ"
        Me.CAP3READ.ReadOnly = True
        Me.CAP3READ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CAP3READ.Size = New System.Drawing.Size(50, 26)
        SuperTooltipInfo9.BodyText = "Displays the Cap3 voltage ADC value in hexidecimal"
        SuperTooltipInfo9.FooterVisible = False
        SuperTooltipInfo9.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.CAP3READ, SuperTooltipInfo9)
        Me.CAP3READ.TabIndex = 185
        Me.CAP3READ.TabStop = False
        Me.CAP3READ.Text = "0000"
        Me.CAP3READ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MCAP3
        '
        Me.MCAP3.AcceptsReturn = True
        Me.MCAP3.BackColor = System.Drawing.Color.LightGray
        Me.MCAP3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MCAP3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MCAP3.ForeColor = System.Drawing.Color.Black
        Me.MCAP3.Location = New System.Drawing.Point(78, 282)
        Me.MCAP3.MaxLength = 0
        Me.MCAP3.Name = "MCAP3"
        Me.MCAP3.ReadOnly = True
        Me.MCAP3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MCAP3.Size = New System.Drawing.Size(59, 26)
        SuperTooltipInfo10.BodyText = "Displays the measured cap3 voltage"
        SuperTooltipInfo10.FooterVisible = False
        SuperTooltipInfo10.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.MCAP3, SuperTooltipInfo10)
        Me.MCAP3.TabIndex = 184
        Me.MCAP3.TabStop = False
        Me.MCAP3.Text = "--"
        Me.MCAP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CAP4READ
        '
        Me.CAP4READ.AcceptsReturn = True
        Me.CAP4READ.BackColor = System.Drawing.Color.LightGray
        Me.CAP4READ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CAP4READ.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAP4READ.ForeColor = System.Drawing.Color.Black
        Me.CAP4READ.Location = New System.Drawing.Point(171, 252)
        Me.CAP4READ.MaxLength = 0
        Me.CAP4READ.Name = "CAP4READ"
        Me.CAP4READ.ReadOnly = True
        Me.CAP4READ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CAP4READ.Size = New System.Drawing.Size(50, 26)
        SuperTooltipInfo11.BodyText = "Displays the Cap4 voltage ADC value in hexidecimal"
        SuperTooltipInfo11.FooterVisible = False
        SuperTooltipInfo11.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.CAP4READ, SuperTooltipInfo11)
        Me.CAP4READ.TabIndex = 189
        Me.CAP4READ.TabStop = False
        Me.CAP4READ.Text = "0000"
        Me.CAP4READ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MCAP4
        '
        Me.MCAP4.AcceptsReturn = True
        Me.MCAP4.BackColor = System.Drawing.Color.LightGray
        Me.MCAP4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MCAP4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MCAP4.ForeColor = System.Drawing.Color.Black
        Me.MCAP4.Location = New System.Drawing.Point(78, 252)
        Me.MCAP4.MaxLength = 0
        Me.MCAP4.Name = "MCAP4"
        Me.MCAP4.ReadOnly = True
        Me.MCAP4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MCAP4.Size = New System.Drawing.Size(59, 26)
        SuperTooltipInfo12.BodyText = "Displays the measured cap4 voltage"
        SuperTooltipInfo12.FooterVisible = False
        SuperTooltipInfo12.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.MCAP4, SuperTooltipInfo12)
        Me.MCAP4.TabIndex = 188
        Me.MCAP4.TabStop = False
        Me.MCAP4.Text = "--"
        Me.MCAP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GPMonREAD
        '
        Me.GPMonREAD.AcceptsReturn = True
        Me.GPMonREAD.BackColor = System.Drawing.Color.LightGray
        Me.GPMonREAD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.GPMonREAD.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPMonREAD.ForeColor = System.Drawing.Color.Black
        Me.GPMonREAD.Location = New System.Drawing.Point(171, 503)
        Me.GPMonREAD.MaxLength = 0
        Me.GPMonREAD.Name = "GPMonREAD"
        Me.GPMonREAD.ReadOnly = True
        Me.GPMonREAD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GPMonREAD.Size = New System.Drawing.Size(50, 26)
        SuperTooltipInfo13.BodyText = "Displays the General Purpose Input ADC value in hexidecimal"
        SuperTooltipInfo13.FooterVisible = False
        SuperTooltipInfo13.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.GPMonREAD, SuperTooltipInfo13)
        Me.GPMonREAD.TabIndex = 193
        Me.GPMonREAD.TabStop = False
        Me.GPMonREAD.Text = "0000"
        Me.GPMonREAD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MGPMon
        '
        Me.MGPMon.AcceptsReturn = True
        Me.MGPMon.BackColor = System.Drawing.Color.LightGray
        Me.MGPMon.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MGPMon.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MGPMon.ForeColor = System.Drawing.Color.Black
        Me.MGPMon.Location = New System.Drawing.Point(77, 503)
        Me.MGPMon.MaxLength = 0
        Me.MGPMon.Name = "MGPMon"
        Me.MGPMon.ReadOnly = True
        Me.MGPMon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MGPMon.Size = New System.Drawing.Size(59, 26)
        SuperTooltipInfo14.BodyText = "Displays the measured General Purposed Input in voltage"
        SuperTooltipInfo14.FooterVisible = False
        SuperTooltipInfo14.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.MGPMon, SuperTooltipInfo14)
        Me.MGPMon.TabIndex = 192
        Me.MGPMon.TabStop = False
        Me.MGPMon.Text = "--"
        Me.MGPMon.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DTempREAD
        '
        Me.DTempREAD.AcceptsReturn = True
        Me.DTempREAD.BackColor = System.Drawing.Color.LightGray
        Me.DTempREAD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DTempREAD.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTempREAD.ForeColor = System.Drawing.Color.Black
        Me.DTempREAD.Location = New System.Drawing.Point(171, 554)
        Me.DTempREAD.MaxLength = 0
        Me.DTempREAD.Name = "DTempREAD"
        Me.DTempREAD.ReadOnly = True
        Me.DTempREAD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTempREAD.Size = New System.Drawing.Size(50, 26)
        SuperTooltipInfo15.BodyText = "Displays the Die Temperature ADC value in hexidecimal"
        SuperTooltipInfo15.FooterVisible = False
        SuperTooltipInfo15.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.DTempREAD, SuperTooltipInfo15)
        Me.DTempREAD.TabIndex = 217
        Me.DTempREAD.TabStop = False
        Me.DTempREAD.Text = "0000"
        Me.DTempREAD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MDTemp
        '
        Me.MDTemp.AcceptsReturn = True
        Me.MDTemp.BackColor = System.Drawing.Color.LightGray
        Me.MDTemp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MDTemp.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MDTemp.ForeColor = System.Drawing.Color.Black
        Me.MDTemp.Location = New System.Drawing.Point(78, 554)
        Me.MDTemp.MaxLength = 0
        Me.MDTemp.Name = "MDTemp"
        Me.MDTemp.ReadOnly = True
        Me.MDTemp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MDTemp.Size = New System.Drawing.Size(59, 26)
        SuperTooltipInfo16.BodyText = "Displays the measured die temperature in °C"
        SuperTooltipInfo16.FooterVisible = False
        SuperTooltipInfo16.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.MDTemp, SuperTooltipInfo16)
        Me.MDTemp.TabIndex = 216
        Me.MDTemp.TabStop = False
        Me.MDTemp.Text = "--"
        Me.MDTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ICHRGREAD
        '
        Me.ICHRGREAD.AcceptsReturn = True
        Me.ICHRGREAD.BackColor = System.Drawing.Color.LightGray
        Me.ICHRGREAD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ICHRGREAD.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ICHRGREAD.ForeColor = System.Drawing.Color.Black
        Me.ICHRGREAD.Location = New System.Drawing.Point(171, 203)
        Me.ICHRGREAD.MaxLength = 0
        Me.ICHRGREAD.Name = "ICHRGREAD"
        Me.ICHRGREAD.ReadOnly = True
        Me.ICHRGREAD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ICHRGREAD.Size = New System.Drawing.Size(50, 26)
        SuperTooltipInfo17.BodyText = "Displays the stack current ADC value in hexidecimal"
        SuperTooltipInfo17.FooterVisible = False
        SuperTooltipInfo17.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.ICHRGREAD, SuperTooltipInfo17)
        Me.ICHRGREAD.TabIndex = 213
        Me.ICHRGREAD.TabStop = False
        Me.ICHRGREAD.Text = "0000"
        Me.ICHRGREAD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MICHRG
        '
        Me.MICHRG.AcceptsReturn = True
        Me.MICHRG.BackColor = System.Drawing.Color.LightGray
        Me.MICHRG.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MICHRG.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MICHRG.ForeColor = System.Drawing.Color.Black
        Me.MICHRG.Location = New System.Drawing.Point(77, 203)
        Me.MICHRG.MaxLength = 0
        Me.MICHRG.Name = "MICHRG"
        Me.MICHRG.ReadOnly = True
        Me.MICHRG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MICHRG.Size = New System.Drawing.Size(59, 26)
        SuperTooltipInfo18.BodyText = "Displays the measured capacitor stack current in amps"
        SuperTooltipInfo18.FooterVisible = False
        SuperTooltipInfo18.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.MICHRG, SuperTooltipInfo18)
        Me.MICHRG.TabIndex = 212
        Me.MICHRG.TabStop = False
        Me.MICHRG.Text = "--"
        Me.MICHRG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IINREAD
        '
        Me.IINREAD.AcceptsReturn = True
        Me.IINREAD.BackColor = System.Drawing.Color.LightGray
        Me.IINREAD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.IINREAD.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IINREAD.ForeColor = System.Drawing.Color.Black
        Me.IINREAD.Location = New System.Drawing.Point(171, 420)
        Me.IINREAD.MaxLength = 0
        Me.IINREAD.Name = "IINREAD"
        Me.IINREAD.ReadOnly = True
        Me.IINREAD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IINREAD.Size = New System.Drawing.Size(50, 26)
        SuperTooltipInfo19.BodyText = "Displays the Input Current ADC value in hexidecimal"
        SuperTooltipInfo19.FooterVisible = False
        SuperTooltipInfo19.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.IINREAD, SuperTooltipInfo19)
        Me.IINREAD.TabIndex = 209
        Me.IINREAD.TabStop = False
        Me.IINREAD.Text = "0000"
        Me.IINREAD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MIIN
        '
        Me.MIIN.AcceptsReturn = True
        Me.MIIN.BackColor = System.Drawing.Color.LightGray
        Me.MIIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MIIN.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MIIN.ForeColor = System.Drawing.Color.Black
        Me.MIIN.Location = New System.Drawing.Point(77, 420)
        Me.MIIN.MaxLength = 0
        Me.MIIN.Name = "MIIN"
        Me.MIIN.ReadOnly = True
        Me.MIIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MIIN.Size = New System.Drawing.Size(59, 26)
        SuperTooltipInfo20.BodyText = "Displays the measured input current"
        SuperTooltipInfo20.FooterVisible = False
        SuperTooltipInfo20.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.MIIN, SuperTooltipInfo20)
        Me.MIIN.TabIndex = 208
        Me.MIIN.TabStop = False
        Me.MIIN.Text = "--"
        Me.MIIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VOUTREAD
        '
        Me.VOUTREAD.AcceptsReturn = True
        Me.VOUTREAD.BackColor = System.Drawing.Color.LightGray
        Me.VOUTREAD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VOUTREAD.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VOUTREAD.ForeColor = System.Drawing.Color.Black
        Me.VOUTREAD.Location = New System.Drawing.Point(171, 453)
        Me.VOUTREAD.MaxLength = 0
        Me.VOUTREAD.Name = "VOUTREAD"
        Me.VOUTREAD.ReadOnly = True
        Me.VOUTREAD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VOUTREAD.Size = New System.Drawing.Size(50, 26)
        SuperTooltipInfo21.BodyText = "Displays the Ouput Voltage ADC value in hexidecimal"
        SuperTooltipInfo21.FooterVisible = False
        SuperTooltipInfo21.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.VOUTREAD, SuperTooltipInfo21)
        Me.VOUTREAD.TabIndex = 205
        Me.VOUTREAD.TabStop = False
        Me.VOUTREAD.Text = "0000"
        Me.VOUTREAD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MVOUT
        '
        Me.MVOUT.AcceptsReturn = True
        Me.MVOUT.BackColor = System.Drawing.Color.LightGray
        Me.MVOUT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MVOUT.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MVOUT.ForeColor = System.Drawing.Color.Black
        Me.MVOUT.Location = New System.Drawing.Point(77, 452)
        Me.MVOUT.MaxLength = 0
        Me.MVOUT.Name = "MVOUT"
        Me.MVOUT.ReadOnly = True
        Me.MVOUT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MVOUT.Size = New System.Drawing.Size(59, 26)
        SuperTooltipInfo22.BodyText = "Displays the measured output voltage"
        SuperTooltipInfo22.FooterVisible = False
        SuperTooltipInfo22.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.MVOUT, SuperTooltipInfo22)
        Me.MVOUT.TabIndex = 204
        Me.MVOUT.TabStop = False
        Me.MVOUT.Text = "--"
        Me.MVOUT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VCAPREAD
        '
        Me.VCAPREAD.AcceptsReturn = True
        Me.VCAPREAD.BackColor = System.Drawing.Color.LightGray
        Me.VCAPREAD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VCAPREAD.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VCAPREAD.ForeColor = System.Drawing.Color.Black
        Me.VCAPREAD.Location = New System.Drawing.Point(171, 171)
        Me.VCAPREAD.MaxLength = 0
        Me.VCAPREAD.Name = "VCAPREAD"
        Me.VCAPREAD.ReadOnly = True
        Me.VCAPREAD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VCAPREAD.Size = New System.Drawing.Size(50, 26)
        SuperTooltipInfo23.BodyText = "Displays the capacitor stack voltage ADC value in hexidecimal"
        SuperTooltipInfo23.FooterVisible = False
        SuperTooltipInfo23.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.VCAPREAD, SuperTooltipInfo23)
        Me.VCAPREAD.TabIndex = 201
        Me.VCAPREAD.TabStop = False
        Me.VCAPREAD.Text = "0000"
        Me.VCAPREAD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MVCAP
        '
        Me.MVCAP.AcceptsReturn = True
        Me.MVCAP.BackColor = System.Drawing.Color.LightGray
        Me.MVCAP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MVCAP.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MVCAP.ForeColor = System.Drawing.Color.Black
        Me.MVCAP.Location = New System.Drawing.Point(78, 171)
        Me.MVCAP.MaxLength = 0
        Me.MVCAP.Name = "MVCAP"
        Me.MVCAP.ReadOnly = True
        Me.MVCAP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MVCAP.Size = New System.Drawing.Size(59, 26)
        SuperTooltipInfo24.BodyText = "Displays the measured capacitor stack voltage"
        SuperTooltipInfo24.FooterVisible = False
        SuperTooltipInfo24.HeaderVisible = False
        Me.SuperTooltip1.SetSuperTooltip(Me.MVCAP, SuperTooltipInfo24)
        Me.MVCAP.TabIndex = 200
        Me.MVCAP.TabStop = False
        Me.MVCAP.Text = "--"
        Me.MVCAP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VINREAD
        '
        Me.VINREAD.AcceptsReturn = True
        Me.VINREAD.BackColor = System.Drawing.Color.LightGray
        Me.VINREAD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VINREAD.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VINREAD.ForeColor = System.Drawing.Color.Black
        Me.VINREAD.Location = New System.Drawing.Point(171, 390)
        Me.VINREAD.MaxLength = 0
        Me.VINREAD.Name = "VINREAD"
        Me.VINREAD.ReadOnly = True
        Me.VINREAD.RightToLeft = System.Windows.Forms.RightToLeft.No
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
    End Sub

#End Region

End Class
