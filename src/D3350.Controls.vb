Imports System
Imports System.Threading
Imports TellaLix.GUI
Imports System.Windows
Imports System.Drawing.Bitmap
Imports System.Windows.Forms
Imports DevComponents.DotNetBar
Imports DevComponents.Editors

Partial Public Class D3350
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents ties any Handles clauses to whatever instance this field holds. Assigning a new
    ''' control at run time moves the handlers to it, and assigning Nothing detaches them.
    ''' </summary>
    Public WithEvents cmdQSView As System.Windows.Forms.Button
    Public WithEvents Logo As System.Windows.Forms.PictureBox
    Public WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' Public fields can be read and written from outside this assembly. Renaming one of these text
    ''' boxes or changing its type can break callers beyond this form, while the Friend controls are
    ''' only visible inside the assembly.
    ''' </summary>
    Public WithEvents CAPRead As System.Windows.Forms.TextBox
    Public WithEvents MCAP As System.Windows.Forms.TextBox
    Public WithEvents Label73 As System.Windows.Forms.Label
    Public WithEvents Label85 As System.Windows.Forms.Label
    Public WithEvents DTempREAD As System.Windows.Forms.TextBox
    Public WithEvents MDTemp As System.Windows.Forms.TextBox
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents ICHRGREAD As System.Windows.Forms.TextBox
    Public WithEvents MICHRG As System.Windows.Forms.TextBox
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents IINREAD As System.Windows.Forms.TextBox
    Public WithEvents MIIN As System.Windows.Forms.TextBox
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents VOUTREAD As System.Windows.Forms.TextBox
    Public WithEvents MVOUT As System.Windows.Forms.TextBox
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents VCAPREAD As System.Windows.Forms.TextBox
    Public WithEvents MVCAP As System.Windows.Forms.TextBox
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents VINREAD As System.Windows.Forms.TextBox
    Public WithEvents MVIN As System.Windows.Forms.TextBox
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents GPMonREAD As System.Windows.Forms.TextBox
    Public WithEvents MGPMon As System.Windows.Forms.TextBox
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents CAP4READ As System.Windows.Forms.TextBox
    Public WithEvents MCAP4 As System.Windows.Forms.TextBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents CAP3READ As System.Windows.Forms.TextBox
    Public WithEvents MCAP3 As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents CAP2READ As System.Windows.Forms.TextBox
    Public WithEvents MCAP2 As System.Windows.Forms.TextBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents CAP1READ As System.Windows.Forms.TextBox
    Public WithEvents MCAP1 As System.Windows.Forms.TextBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents ESRRead As System.Windows.Forms.TextBox
    Public WithEvents MESR As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Dim at class level makes these tab fields Private, unlike the Public and Friend controls
    ''' around them. Only code inside this class can reach them, so any access from elsewhere has to
    ''' go through members of the class.
    ''' </summary>
    Dim WithEvents superTabControl4 As DevComponents.DotNetBar.SuperTabControl
    Dim WithEvents superTabControlPanel15 As DevComponents.DotNetBar.SuperTabControlPanel
    Dim WithEvents superTabItem15 As DevComponents.DotNetBar.SuperTabItem
    Dim WithEvents superTabControlPanel4 As DevComponents.DotNetBar.SuperTabControlPanel
    Dim WithEvents superTabItem4 As DevComponents.DotNetBar.SuperTabItem
    Dim WithEvents superTabControlPanel26 As DevComponents.DotNetBar.SuperTabControlPanel
    Dim WithEvents superTabItem26 As DevComponents.DotNetBar.SuperTabItem
    Dim WithEvents superTabControlPanel17 As DevComponents.DotNetBar.SuperTabControlPanel
    Dim WithEvents superTabItem17 As DevComponents.DotNetBar.SuperTabItem
    Public WithEvents NumCap As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label

#Region "GUI"
    ''' <summary>
    ''' Public, unlike the Friend labels, so code outside this assembly can reach this box.
    ''' Narrowing it to Friend would stop any such caller from compiling.
    ''' </summary>
    Public WithEvents ChrgStatRead As System.Windows.Forms.TextBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each limit uses the same set of a value box, a write box and a read box. Renaming one member
    ''' means renaming every Handles clause and designer reference to it in the other parts of this
    ''' partial class as well.
    ''' </summary>
    Public WithEvents DTempHotReadBox As System.Windows.Forms.TextBox
    Public WithEvents DTempHotWriteBox As System.Windows.Forms.TextBox
    Public WithEvents Label101 As System.Windows.Forms.Label
    Public WithEvents Label102 As System.Windows.Forms.Label
    Public WithEvents DTempHotBox As System.Windows.Forms.TextBox
    Public WithEvents DTempColdReadBox As System.Windows.Forms.TextBox
    Public WithEvents DTempColdWriteBox As System.Windows.Forms.TextBox
    Public WithEvents Label104 As System.Windows.Forms.Label
    Public WithEvents Label105 As System.Windows.Forms.Label
    Public WithEvents DTempColdbox As System.Windows.Forms.TextBox
    Public WithEvents Label121 As System.Windows.Forms.Label
    Public WithEvents Label122 As System.Windows.Forms.Label
    Public WithEvents Label89 As System.Windows.Forms.Label
    Public WithEvents Label90 As System.Windows.Forms.Label
    Public WithEvents GPIOVReadBox As System.Windows.Forms.TextBox
    Public WithEvents GPIOVWriteBox As System.Windows.Forms.TextBox
    Public WithEvents Label107 As System.Windows.Forms.Label
    Public WithEvents Label108 As System.Windows.Forms.Label
    Public WithEvents GPIOVBox As System.Windows.Forms.TextBox
    Public WithEvents GPIUVReadBox As System.Windows.Forms.TextBox
    Public WithEvents GPIUVWriteBox As System.Windows.Forms.TextBox
    Public WithEvents Label110 As System.Windows.Forms.Label
    Public WithEvents Label111 As System.Windows.Forms.Label
    Public WithEvents GPIUVBox As System.Windows.Forms.TextBox
    Public WithEvents Label91 As System.Windows.Forms.Label
    Public WithEvents Label92 As System.Windows.Forms.Label
    Public WithEvents CAPOVReadBox As System.Windows.Forms.TextBox
    Public WithEvents CAPOVWriteBox As System.Windows.Forms.TextBox
    Public WithEvents Label113 As System.Windows.Forms.Label
    Public WithEvents Label114 As System.Windows.Forms.Label
    Public WithEvents CAPOVBox As System.Windows.Forms.TextBox
    Public WithEvents CAPUVReadBox As System.Windows.Forms.TextBox
    Public WithEvents CAPUVWriteBox As System.Windows.Forms.TextBox
    Public WithEvents Label116 As System.Windows.Forms.Label
    Public WithEvents Label117 As System.Windows.Forms.Label
    Public WithEvents CAPUVBox As System.Windows.Forms.TextBox
    Public WithEvents ESRHIReadBox As System.Windows.Forms.TextBox
    Public WithEvents ESRHIBox As System.Windows.Forms.TextBox
    Public WithEvents Label123 As System.Windows.Forms.Label
    Public WithEvents Label99 As System.Windows.Forms.Label
    Public WithEvents ESRHIWriteBox As System.Windows.Forms.TextBox
    Public WithEvents Label98 As System.Windows.Forms.Label
    Public WithEvents CAPLOReadBox As System.Windows.Forms.TextBox
    Public WithEvents CAPLOWriteBox As System.Windows.Forms.TextBox
    Public WithEvents Label94 As System.Windows.Forms.Label
    Public WithEvents Label95 As System.Windows.Forms.Label
    Public WithEvents CAPLOBox As System.Windows.Forms.TextBox
    Public WithEvents Label124 As System.Windows.Forms.Label
    Public WithEvents Label82 As System.Windows.Forms.Label
    Public WithEvents ICHRGUCBox As System.Windows.Forms.TextBox
    Public WithEvents Label65 As System.Windows.Forms.Label
    Public WithEvents Label64 As System.Windows.Forms.Label
    Public WithEvents ICHRGUCWriteBox As System.Windows.Forms.TextBox
    Public WithEvents ICHRGUCReadBox As System.Windows.Forms.TextBox
    Public WithEvents Label62 As System.Windows.Forms.Label
    ''' <summary>
    ''' ICHRGUC carries a fourth box beyond the value, write and read boxes the other limits have,
    ''' so code that walks the limits by that pattern must allow for it.
    ''' </summary>
    Public WithEvents ICHRGUCValBox As System.Windows.Forms.TextBox
    Public WithEvents Label79 As System.Windows.Forms.Label
    Public WithEvents Label83 As System.Windows.Forms.Label
    Public WithEvents Label61 As System.Windows.Forms.Label
#End Region

    Public WithEvents VCAPUVBox As System.Windows.Forms.TextBox
    Public WithEvents Label80 As System.Windows.Forms.Label
    Public WithEvents Label78 As System.Windows.Forms.Label
    Public WithEvents VCAPUVWriteBox As System.Windows.Forms.TextBox
    Public WithEvents VCAPUVReadBox As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Public WithEvents VCAPOVBox As System.Windows.Forms.TextBox
    Public WithEvents Label69 As System.Windows.Forms.Label
    Public WithEvents Label68 As System.Windows.Forms.Label
    Public WithEvents VCAPOVWriteBox As System.Windows.Forms.TextBox
    Public WithEvents VCAPOVReadBox As System.Windows.Forms.TextBox
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Public WithEvents VOUTOVReadBox As System.Windows.Forms.TextBox
    Public WithEvents VOUTOVWriteBox As System.Windows.Forms.TextBox
    Public WithEvents Label50 As System.Windows.Forms.Label
    Public WithEvents Label51 As System.Windows.Forms.Label
    Public WithEvents VOUTOVBox As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Public WithEvents VOUTUVReadBox As System.Windows.Forms.TextBox
    Public WithEvents VOUTUVWriteBox As System.Windows.Forms.TextBox
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents VOUTUVBox As System.Windows.Forms.TextBox
    Public WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents IINOCValBox As System.Windows.Forms.TextBox
    Public WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Public WithEvents IINOCReadBox As System.Windows.Forms.TextBox
    Public WithEvents IINOCWriteBox As System.Windows.Forms.TextBox
    Public WithEvents Label54 As System.Windows.Forms.Label
    Public WithEvents Label55 As System.Windows.Forms.Label
    Public WithEvents IINOCBox As System.Windows.Forms.TextBox
    Public WithEvents Label67 As System.Windows.Forms.Label
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Public WithEvents VINOVReadBox As System.Windows.Forms.TextBox
    Public WithEvents VINOVWriteBox As System.Windows.Forms.TextBox
    Public WithEvents Label48 As System.Windows.Forms.Label
    Public WithEvents Label52 As System.Windows.Forms.Label
    Public WithEvents VINOVBox As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Public WithEvents VINUVReadBox As System.Windows.Forms.TextBox
    Public WithEvents VINUVWriteBox As System.Windows.Forms.TextBox
    Public WithEvents Label58 As System.Windows.Forms.Label
    Public WithEvents Label59 As System.Windows.Forms.Label
    Public WithEvents VINUVBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CheckCCAPUV As System.Windows.Forms.CheckBox
    Public WithEvents CAlarmRead As System.Windows.Forms.TextBox
    Friend WithEvents CheckCVCAPOV As System.Windows.Forms.CheckBox
    Public WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents LabelGPIOV As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents CheckMDTHot As System.Windows.Forms.CheckBox
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents CAlarmWrite As System.Windows.Forms.TextBox
    Friend WithEvents LabelDTHot As System.Windows.Forms.Label
    Public WithEvents MAlarmWrite As System.Windows.Forms.TextBox
    Friend WithEvents LabelIINOC As System.Windows.Forms.Label
    Public WithEvents MAlarmRead As System.Windows.Forms.TextBox
    Friend WithEvents CheckMGPMonOV As System.Windows.Forms.CheckBox
    Public WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents LabelVCAPOV As System.Windows.Forms.Label
    Public WithEvents AlarmRead As System.Windows.Forms.TextBox
    Friend WithEvents LabelCAPUV As System.Windows.Forms.Label
    Public WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents CheckMVCAPUV As System.Windows.Forms.CheckBox
    Friend WithEvents CheckCGPMonOV As System.Windows.Forms.CheckBox
    Friend WithEvents CheckCIINOC As System.Windows.Forms.CheckBox
    Friend WithEvents LabelCAPLo As System.Windows.Forms.Label

    Friend WithEvents CheckCDTHot As System.Windows.Forms.CheckBox
    Friend WithEvents CheckMIINOC As System.Windows.Forms.CheckBox
    Friend WithEvents CheckCESRHi As System.Windows.Forms.CheckBox
    Friend WithEvents CheckMVCAPOV As System.Windows.Forms.CheckBox
    Friend WithEvents CheckMCAPUV As System.Windows.Forms.CheckBox
    Friend WithEvents CheckCVINUV As System.Windows.Forms.CheckBox
    Friend WithEvents CheckMGPMonUV As System.Windows.Forms.CheckBox
    Friend WithEvents CheckMVOUTOV As System.Windows.Forms.CheckBox
    Friend WithEvents CheckMCAPLo As System.Windows.Forms.CheckBox
    Friend WithEvents CheckMDTCold As System.Windows.Forms.CheckBox
    Friend WithEvents CheckCICUC As System.Windows.Forms.CheckBox
    Friend WithEvents LabelESRHi As System.Windows.Forms.Label
    Friend WithEvents CheckCVOUTUV As System.Windows.Forms.CheckBox
    Friend WithEvents CheckCCapOV As System.Windows.Forms.CheckBox
    Friend WithEvents LabelVINUV As System.Windows.Forms.Label
    Friend WithEvents LabelGPIUV As System.Windows.Forms.Label
    Friend WithEvents LabelVOUTOV As System.Windows.Forms.Label
    Friend WithEvents CheckCVCAPUV As System.Windows.Forms.CheckBox
    Friend WithEvents LabelDTCold As System.Windows.Forms.Label
    Friend WithEvents LabelICUC As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LabelVCAPUV As System.Windows.Forms.Label
    Friend WithEvents LabelVOUTUV As System.Windows.Forms.Label
    Friend WithEvents LabelCAPOV As System.Windows.Forms.Label
    Friend WithEvents CheckMESRHi As System.Windows.Forms.CheckBox
    Friend WithEvents LabelVINOV As System.Windows.Forms.Label
    Friend WithEvents CheckCGPMonUV As System.Windows.Forms.CheckBox
    Friend WithEvents CheckCVOUTOV As System.Windows.Forms.CheckBox
    Friend WithEvents CheckMVINUV As System.Windows.Forms.CheckBox
    Friend WithEvents CheckCVINOV As System.Windows.Forms.CheckBox
    Friend WithEvents CheckCDTCold As System.Windows.Forms.CheckBox
    Friend WithEvents CheckMICUC As System.Windows.Forms.CheckBox
    Friend WithEvents CheckMVINOV As System.Windows.Forms.CheckBox
    Friend WithEvents CheckCCAPLo As System.Windows.Forms.CheckBox
    Friend WithEvents CheckMVOUTUV As System.Windows.Forms.CheckBox
    Friend WithEvents CheckMCAPOV As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RestoreRdefaults As System.Windows.Forms.Button
    Public WithEvents cmdApply As System.Windows.Forms.Button
    Public WithEvents cmdRCancel As System.Windows.Forms.Button
    Public WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Public WithEvents VCAPMaxBox As System.Windows.Forms.TextBox
    Public WithEvents Label60 As System.Windows.Forms.Label
    Public WithEvents RloVCAPsens As System.Windows.Forms.TextBox
    Public WithEvents SenssumVCAP As System.Windows.Forms.TextBox
    Public WithEvents LDO1SenSumLabel As System.Windows.Forms.Label
    Public WithEvents RupVCAPsens As System.Windows.Forms.TextBox
    Public WithEvents LDO1RloTolLabel As System.Windows.Forms.Label
    Public WithEvents LDO1RupTolLabel As System.Windows.Forms.Label
    Public WithEvents RupVCAPsenslabel As System.Windows.Forms.Label
    Public WithEvents RloVCAPsenslabel As System.Windows.Forms.Label
    Public WithEvents SensumVCAPLabel As System.Windows.Forms.Label
    Public WithEvents Label125 As System.Windows.Forms.Label
    Public WithEvents Label126 As System.Windows.Forms.Label
    Public WithEvents RupVCAPtol As System.Windows.Forms.TextBox
    Public WithEvents RloVCAPtol As System.Windows.Forms.TextBox
    Public WithEvents RloVCAPval As System.Windows.Forms.TextBox
    Public WithEvents RupVCAPval As System.Windows.Forms.TextBox
    Public WithEvents RloVCAPtollabel As System.Windows.Forms.Label
    Public WithEvents RupVCAPvallabel As System.Windows.Forms.Label
    Public WithEvents RloVCAPvallabel As System.Windows.Forms.Label

    Public WithEvents RupVCAPtollabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Public WithEvents RloVPFIsens As System.Windows.Forms.TextBox
    Public WithEvents SenssumVPFI As System.Windows.Forms.TextBox
    Public WithEvents RupVPFIsens As System.Windows.Forms.TextBox
    Public WithEvents RupVPFIval As System.Windows.Forms.TextBox
    Public WithEvents RloVPFItol As System.Windows.Forms.TextBox
    Public WithEvents RloVPFIval As System.Windows.Forms.TextBox
    Public WithEvents RupVPFItol As System.Windows.Forms.TextBox
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Public WithEvents VPFIFallingBox As System.Windows.Forms.TextBox
    Public WithEvents Label153 As System.Windows.Forms.Label
    Public WithEvents Label154 As System.Windows.Forms.Label
    Public WithEvents Label155 As System.Windows.Forms.Label
    Public WithEvents Label156 As System.Windows.Forms.Label
    Public WithEvents Label157 As System.Windows.Forms.Label
    Public WithEvents Label158 As System.Windows.Forms.Label
    Public WithEvents Label159 As System.Windows.Forms.Label
    Public WithEvents Label160 As System.Windows.Forms.Label
    Public WithEvents Label161 As System.Windows.Forms.Label
    Public WithEvents Label162 As System.Windows.Forms.Label
    Public WithEvents Label163 As System.Windows.Forms.Label
    Public WithEvents Label164 As System.Windows.Forms.Label
    Public WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Public WithEvents VOUTBoostBox As System.Windows.Forms.TextBox
    Public WithEvents Label167 As System.Windows.Forms.Label
    Public WithEvents Label168 As System.Windows.Forms.Label
    Public WithEvents Label169 As System.Windows.Forms.Label
    Public WithEvents Label170 As System.Windows.Forms.Label
    Public WithEvents Label171 As System.Windows.Forms.Label
    Public WithEvents Label172 As System.Windows.Forms.Label
    Public WithEvents Label173 As System.Windows.Forms.Label
    Public WithEvents Label174 As System.Windows.Forms.Label
    Public WithEvents Label175 As System.Windows.Forms.Label
    Public WithEvents Label176 As System.Windows.Forms.Label
    Public WithEvents Label177 As System.Windows.Forms.Label
    Public WithEvents Label178 As System.Windows.Forms.Label
    Public WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Public WithEvents Label135 As System.Windows.Forms.Label
    Public WithEvents IINval As System.Windows.Forms.TextBox
    Public WithEvents Label136 As System.Windows.Forms.Label
    Public WithEvents Label141 As System.Windows.Forms.Label
    Public WithEvents RSNSIval As System.Windows.Forms.TextBox
    Public WithEvents Label142 As System.Windows.Forms.Label
    Public WithEvents Label137 As System.Windows.Forms.Label
    Public WithEvents ICHRGval As System.Windows.Forms.TextBox
    Public WithEvents Label138 As System.Windows.Forms.Label
    Public WithEvents Label143 As System.Windows.Forms.Label
    Public WithEvents RSNSCval As System.Windows.Forms.TextBox
    Public WithEvents Label144 As System.Windows.Forms.Label
    Public WithEvents Label131 As System.Windows.Forms.Label
    Public WithEvents FOSCVal As System.Windows.Forms.TextBox
    Public WithEvents Label132 As System.Windows.Forms.Label
    Public WithEvents Label133 As System.Windows.Forms.Label
    Public WithEvents RTVal As System.Windows.Forms.TextBox
    Public WithEvents Label134 As System.Windows.Forms.Label
    Public WithEvents Label139 As System.Windows.Forms.Label
    Public WithEvents ITSTval As System.Windows.Forms.TextBox
    Public WithEvents Label140 As System.Windows.Forms.Label
    Public WithEvents Label145 As System.Windows.Forms.Label
    Public WithEvents RITSTval As System.Windows.Forms.TextBox
    Public WithEvents RloLDO1vallabel As System.Windows.Forms.Label
    Public WithEvents RloVOUTsens As System.Windows.Forms.TextBox
    Public WithEvents SenssumVOUT As System.Windows.Forms.TextBox
    Public WithEvents RupVOUTsens As System.Windows.Forms.TextBox
    Public WithEvents RloVOUTtol As System.Windows.Forms.TextBox
    Public WithEvents RloVOUTval As System.Windows.Forms.TextBox
    Public WithEvents RupVOUTval As System.Windows.Forms.TextBox
    Public WithEvents RupVOUTtol As System.Windows.Forms.TextBox
    Public WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents cmdARestore As System.Windows.Forms.Button
    Public WithEvents cmdAApply As System.Windows.Forms.Button
    Public WithEvents cmdACancel As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelActive As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents CheckMActive As System.Windows.Forms.CheckBox
    Friend WithEvents CheckMPowerReturned As System.Windows.Forms.CheckBox
    Friend WithEvents LabelScheduled As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label

    Friend WithEvents CheckMScheduled As System.Windows.Forms.CheckBox
    Friend WithEvents LabelPowerReturned As System.Windows.Forms.Label
    Public WithEvents MonStatRead As System.Windows.Forms.TextBox
    Friend WithEvents CheckMPowerFailed As System.Windows.Forms.CheckBox
    Public WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents LabelPowerFailed As System.Windows.Forms.Label
    Public WithEvents MMonRead As System.Windows.Forms.TextBox
    Friend WithEvents CheckMESRLowQ As System.Windows.Forms.CheckBox
    Public WithEvents MMonWrite As System.Windows.Forms.TextBox
    Friend WithEvents LabelESRLowQor As System.Windows.Forms.Label
    Public WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents CheckMESRFailed As System.Windows.Forms.CheckBox
    Public WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents LabelESRFailed As System.Windows.Forms.Label
    Friend WithEvents LabelPending As System.Windows.Forms.Label
    Friend WithEvents CheckMCAPFailed As System.Windows.Forms.CheckBox
    Friend WithEvents CheckMPending As System.Windows.Forms.CheckBox
    Friend WithEvents LabelCAPFailed As System.Windows.Forms.Label
    Friend WithEvents LabelCAPDone As System.Windows.Forms.Label
    Friend WithEvents CheckMESRDone As System.Windows.Forms.CheckBox
    Friend WithEvents CheckMCAPDone As System.Windows.Forms.CheckBox
    Friend WithEvents LabelESRDone As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Public WithEvents Label88 As System.Windows.Forms.Label
    Public WithEvents Label84 As System.Windows.Forms.Label
    Public WithEvents VSHUNTReadBox As System.Windows.Forms.TextBox
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Public WithEvents VCAPFBWriteBox As System.Windows.Forms.TextBox
    Public WithEvents Label147 As System.Windows.Forms.Label
    Public WithEvents Label148 As System.Windows.Forms.Label
    Public WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Public WithEvents CAPESRReadBox As System.Windows.Forms.TextBox
    Public WithEvents CAPESRWriteBox As System.Windows.Forms.TextBox
    Public WithEvents Label119 As System.Windows.Forms.Label
    Public WithEvents Label120 As System.Windows.Forms.Label
    Public WithEvents VSHUNTWriteBox As System.Windows.Forms.TextBox
    Public WithEvents VCAPFBReadBox As System.Windows.Forms.TextBox
    Friend WithEvents CAPESRBox As System.Windows.Forms.MaskedTextBox
    Public WithEvents VCAPFBBox As System.Windows.Forms.TextBox
    Public WithEvents VCAPBox As System.Windows.Forms.TextBox
    Public WithEvents VSHUNTBox As System.Windows.Forms.TextBox
    Public WithEvents Label150 As System.Windows.Forms.Label
    Public WithEvents Label127 As System.Windows.Forms.Label
    Public WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents CheckGPIEn As System.Windows.Forms.CheckBox
    Public WithEvents CntlRegWrite As System.Windows.Forms.TextBox
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents CntlRegRead As System.Windows.Forms.TextBox
    Public WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents CheckCAPStop As System.Windows.Forms.CheckBox
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents CheckCAPScale As System.Windows.Forms.CheckBox
    Public WithEvents Label198 As System.Windows.Forms.Label
    Public WithEvents ITestTotalval As System.Windows.Forms.TextBox
    Public WithEvents Label199 As System.Windows.Forms.Label
    Public WithEvents Label194 As System.Windows.Forms.Label
    Public WithEvents IBalval As System.Windows.Forms.TextBox
    Public WithEvents Label195 As System.Windows.Forms.Label
    Public WithEvents Label196 As System.Windows.Forms.Label
    Public WithEvents RBalval As System.Windows.Forms.TextBox
    Public WithEvents Label197 As System.Windows.Forms.Label
    Public WithEvents Label182 As System.Windows.Forms.Label
    Public WithEvents IEXTval As System.Windows.Forms.TextBox
    Public WithEvents Label183 As System.Windows.Forms.Label
    Public WithEvents Label184 As System.Windows.Forms.Label
    Public WithEvents REXTval As System.Windows.Forms.TextBox
    Public WithEvents Label185 As System.Windows.Forms.Label
    Public WithEvents Label130 As System.Windows.Forms.Label
    Public WithEvents IBoostval As System.Windows.Forms.TextBox
    Public WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Public WithEvents CAP1VDBox As System.Windows.Forms.TextBox

End Class
