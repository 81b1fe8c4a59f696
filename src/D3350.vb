' Declares the controls and the fixed tables and working fields of a Windows form: register
' sub-addresses kept as two-digit hexadecimal strings, single-bit byte masks that pick flags out
' of a register's high or low byte, default component values and thresholds, allowed ranges, and
' public fields for the current settings. Several registers have a pair of string fields, one for
' the value read and one for the value to write, and three Boolean flags mark whether a write or a
' read is under way.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class D3350
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is declared WithEvents, so methods of this class can attach to its events with
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents WriteStopButton As System.Windows.Forms.Button
    Friend WithEvents UpdateButton As System.Windows.Forms.Button
    Friend WithEvents ReadSelectedButton As System.Windows.Forms.Button
    Friend WithEvents ReadAllButton As System.Windows.Forms.Button
    Friend WithEvents LabelBstCI As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckStartCAPESR As System.Windows.Forms.CheckBox
    Friend WithEvents LabelMeasuring As System.Windows.Forms.Label
    Friend WithEvents ReadStatButton As System.Windows.Forms.Button
    Friend WithEvents CheckUpdateEN As System.Windows.Forms.CheckBox
    Friend WithEvents LabelAlarm As System.Windows.Forms.Label
    Friend WithEvents cmdSMBUS As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents LabelCAPPG As System.Windows.Forms.Label
    Friend WithEvents LabelPFO As System.Windows.Forms.Label
    Friend WithEvents LabelBuckOn As System.Windows.Forms.Label
    Friend WithEvents LabelCI As System.Windows.Forms.Label
    Friend WithEvents LabelBoostOn As System.Windows.Forms.Label
    Friend WithEvents LabelDis As System.Windows.Forms.Label
    Friend WithEvents LabelCV As System.Windows.Forms.Label
    Friend WithEvents LabelBal As System.Windows.Forms.Label
    Friend WithEvents LabelShnt As System.Windows.Forms.Label
    Friend WithEvents LabelInputIlim As System.Windows.Forms.Label
    Friend WithEvents LabelUVLO As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label

    ''' <summary>
    ''' Sub-addresses are held as two-character hex strings, not numbers. Any value built from them
    ''' is text and must keep both digits, for example "0A" rather than "A".
    ''' </summary>
    Private Const clr_alarms As String = "00"
    Private Const msk_alarms As String = "01"
    Private Const msk_mon_status As String = "02"
    Private Const SubAddress3 As String = "03"
    ''' <summary>
    ''' These two sub-addresses sit apart from the 00 to 2A block used by the other registers.
    ''' </summary>
    Private Const GPIOWriteAddr As String = "C0"
    Private Const GPIOReadAddr As String = "C1"

    ''' <summary>
    ''' Both masks have a single bit set, so a byte And-ed with one is non-zero only when that bit
    ''' is set. For example &amp;H48 And &amp;H40 gives &amp;H40 and &amp;H48 And &amp;H08 gives
    ''' &amp;H08, so both flags read as set.
    ''' </summary>
    Private Const GPIO1DirMask As Byte = &H40 ' B6
    Private Const GPIO1StatusMask As Byte = &H8 'B3
    Private Const cap_esr_per As String = "04"
    Private Const vcapfbd_dac As String = "05"
    Private Const vshunt_lvl As String = "06"
    Private Const cap_uv_lvl As String = "07"
    Private Const cap_ov_lvl As String = "08"
    Private Const GPI_uv_lvl As String = "09"
    Private Const GPI_ov_lvl As String = "0A"
    Private Const vin_uv_lvl As String = "0B"
    Private Const vin_ov_lvl As String = "0C"
    Private Const vcap_uv_lvl As String = "0D"
    Private Const vcap_ov_lvl As String = "0E"
    Private Const vout_uv_lvl As String = "0F"
    Private Const vout_ov_lvl As String = "10"
    Private Const iin_oc_lvl As String = "11"
    Private Const ichrg_uc_lvl As String = "12"
    Private Const dtemp_cold_lvl As String = "13"
    Private Const dtemp_hot_lvl As String = "14"
    Private Const esr_hi_lvl As String = "15"
    Private Const cap_lo_lvl As String = "16"
    Private Const ctl_reg As String = "17"
    Private Const AlertResponse As String = "19"
    Private Const num_caps As String = "1A"
    Private Const chrg_status As String = "1B"
    Private Const mon_status As String = "1C"
    Private Const alarm_reg As String = "1D"
    Private Const meas_cap As String = "1E"
    Private Const meas_esr As String = "1F"
    Private Const meas_vcap1 As String = "20"
    Private Const meas_vcap2 As String = "21"
    Private Const meas_vcap3 As String = "22"
    Private Const meas_vcap4 As String = "23"
    Private Const meas_GPI As String = "24"
    Private Const meas_vin As String = "25"
    Private Const meas_vcap As String = "26"
    Private Const meas_vout As String = "27"
    Private Const meas_iin As String = "28"
    Private Const meas_ichrg As String = "29"
    Private Const meas_dtemp As String = "2A"


    ' Alarm bits, high byte (alarm_reg, msk_alarms, clr_alarms)
    Private Const cap_lo As Byte = &H80 'B7
    ''' <summary>
    ''' Every alarm mask is one bit, so several alarms can be tested at once. For example, a high
    ''' byte of &amp;H84 has cap_lo (&amp;H80) and iin_oc (&amp;H04) set and no others.
    ''' </summary>
    Private Const esr_hi As Byte = &H40 'B6
    Private Const dtemp_hot As Byte = &H20 'B5
    Private Const dtemp_cold As Byte = &H10 'B4
    Private Const ichrg_uc As Byte = &H8 'B3
    Private Const iin_oc As Byte = &H4 'B2
    Private Const vout_ov As Byte = &H2 'B1
    Private Const vout_uv As Byte = &H1 'B0

    ' Alarm bits, low byte
    Private Const vcap_ov As Byte = &H80 'B7
    ''' <summary>
    ''' These masks reuse the bit values of the high-byte set, so a mask only has meaning when
    ''' tested against the right byte. &amp;H80 is cap_lo in the high byte but vcap_ov in the low
    ''' byte.
    ''' </summary>
    Private Const vcap_uv As Byte = &H40 'B6
    Private Const vin_ov As Byte = &H20 'B5
    Private Const vin_uv As Byte = &H10 'B4
    Private Const GPI_ov As Byte = &H8 'B3
    Private Const GPI_uv As Byte = &H4 'B2
    Private Const cap_ov As Byte = &H2 'B1
    Private Const cap_uv As Byte = &H1 'B0

    ' Control register bits (ctl_reg)
    Private Const cap_scale_small As Byte = &H8 'B3
    ''' <summary>
    ''' Control bits combine with Or. strt_capesr Or GPI_en gives &amp;H03, and adding
    ''' cap_scale_small gives &amp;H0B.
    ''' </summary>
    Private Const cap_meas_stop As Byte = &H4 'B2
    Private Const GPI_en As Byte = &H2 'B1
    Private Const strt_capesr As Byte = &H1 'B0

    ' Charger status bits, high byte (chrg_status)
    Private Const pfo As Byte = &H8 'B3
    ''' <summary>
    ''' Only B3, B1 and B0 of the charger status high byte have masks here. A high byte of &amp;H04
    ''' matches none of them.
    ''' </summary>
    Private Const ci As Byte = &H2 'B1
    Private Const dis As Byte = &H1 'B0

    ' Charger status bits, low byte
    Private Const bal As Byte = &H80 'B7
    ''' <summary>
    ''' All eight bits of the low byte have a mask. A value of &amp;H05 sets cv and buck_on.
    ''' </summary>
    Private Const shnt As Byte = &H40 'B6
    Private Const cappg As Byte = &H20 'B5
    Private Const inpt_ilim As Byte = &H10 'B4
    Private Const uvlo As Byte = &H8 'B3
    Private Const cv As Byte = &H4 'B2
    Private Const boost_on As Byte = &H2 'B1
    Private Const buck_on As Byte = &H1 'B0

    ' Monitor status bits, high byte (mon_status, msk_mon_status)
    Private Const power_returned As Byte = &H2 'B1
    ''' <summary>
    ''' Only B1 and B0 of the monitor status high byte are named.
    ''' </summary>
    Private Const power_failed As Byte = &H1 'B0

    ' Monitor status bits, low byte
    Private Const esr_low_qor As Byte = &H80 'B7
    ''' <summary>
    ''' A low byte of &amp;H18 sets both esr_done (&amp;H10) and cap_done (&amp;H08).
    ''' </summary>
    Private Const esr_failed As Byte = &H40 'B6
    Private Const cap_failed As Byte = &H20 'B5
    Private Const esr_done As Byte = &H10 'B4
    Private Const cap_done As Byte = &H8 'B3
    Private Const pending As Byte = &H4 'B2
    Private Const scheduled As Byte = &H2 'B1
    Private Const active As Byte = &H1 'B0

    ''' <summary>
    ''' The defaults are Single constants. Those marked measured carry four-digit fractions rather
    ''' than round numbers.
    ''' </summary>
    Private Const VINUVdef As Single = 10.8003 'measured
    Private Const VINOVdef As Single = 13.2003 'measured
    ''' <summary>
    ''' This is computed at compile time as 0.352 / 0.01, which is 35.2.
    ''' </summary>
    Private Const IINOCdef As Single = 0.352 / 0.01 'Rsns = 0.01
    Private Const IINOCValdef As Single = 2.2 'measured
    Private Const VOUTUVdef As Single = 5.4012 'measured
    Private Const VOUTOVdef As Single = 13.2003 'measured
    Private Const VCAPFBdef As Single = 1.2 'default
    Private Const VCAPdef As Single = 10.007 'measured
    Private Const VCAPUVdef As Single = 9.8995 'measured
    Private Const VCAPOVdef As Single = 10.1003 'measured
    Private Const ICHRGUCdef As Single = 3.199  'measured
    Private Const ICHRGUCValdef As Single = 0.533 'measured
    Private Const VSHUNTdef As Single = 2.7057 'measured
    Private Const CAPESRPerdef As Single = 0
    ''' <summary>
    ''' The hex literal &amp;H88 is converted to the Single 136.
    ''' </summary>
    Private Const ESRHidef As Single = &H88
    Private Const CAPLodef As Single = 0 'measured
    Private Const CAPUVdef As Single = 2.2501 'measured
    Private Const CAPOVdef As Single = 2.7 'measured
    Private Const GPIUVdef As Single = 0 'measured
    Private Const GPIOVdef As Single = 5 'measured
    ''' <summary>
    ''' The cold default is negative, so any field that takes it must accept values below zero.
    ''' </summary>
    Private Const DTempColddef As Single = -40 'measured
    Private Const DTempHotdef As Single = 125 'measured
    Private Const TimeLSB As Integer = 10
    ''' <summary>
    ''' The ! suffix types these literals as Single. RupVOUTdef at 649 has no suffix, but its
    ''' integer literal converts to the same Single value.
    ''' </summary>
    Private Const RupVPFIdef As Single = 787.0!
    Private Const RloVPFIdef As Single = 100.0!
    Private Const RupVCAPdef As Single = 866.0!
    ''' <summary>
    ''' With VCAPMaxFB of 1.2, these divider values agree with VCAPdef: 1.2 × (1 + 866/118) ≈ 1.2 ×
    ''' 8.339 ≈ 10.007.
    ''' </summary>
    Private Const RloVCAPdef As Single = 118.0!
    ' -1 stands for an OPEN (unfitted) resistor, here and in RloCAP1def, REXTdef and RBaldef.
    Private Const RupCAP1def As Single = -1
    Private Const RloCAP1def As Single = -1
    Private Const RupVOUTdef As Single = 649
    Private Const RloVOUTdef As Single = 162.0!
    Private Const RITSTdef As Single = 121.0!
    Private Const REXTdef As Single = -1
    Private Const RBaldef As Single = -1
    ''' <summary>
    ''' RSNSCdef (6), RSNSIdef (16), RTdef (71.5) and RITSTdef (121) each lie inside the matching
    ''' Min/Max range declared below.
    ''' </summary>
    Private Const RSNSCdef As Single = 6
    Private Const RSNSIdef As Single = 16
    Private Const RTdef As Single = 71.5
    ''' <summary>
    ''' Every tolerance default is 1, one for each upper and lower divider resistor.
    ''' </summary>
    Private Const RupVPFIdeftol As Single = 1
    Private Const RloVPFIdeftol As Single = 1
    Private Const RupVCAPdeftol As Single = 1
    Private Const RloVCAPdeftol As Single = 1
    Private Const RupCAP1deftol As Single = 1
    Private Const RloCAP1deftol As Single = 1
    Private Const RupVOUTdeftol As Single = 1
    Private Const RloVOUTdeftol As Single = 1
    ''' <summary>
    ''' These four reference values are fixed and have no user-set counterpart among the fields
    ''' below.
    ''' </summary>
    Private Const ITSTRef As Single = 1.2
    Private Const SNSCRef As Single = 32
    Private Const SNSBRef As Single = 58
    Private Const ISNSRef As Single = 32

    ''' <summary>
    ''' VPFIFallingFB (1.17) is 0.03 below the other two feedback values of 1.2.
    ''' </summary>
    Private Const VPFIFallingFB As Single = 1.17
    Private Const VOUTFB As Single = 1.2
    Private Const VCAPMaxFB As Single = 1.2

    ''' <summary>
    ''' The limits come in Min/Max pairs with Min below Max. VCAPMin equals VCAPMaxFB (1.2), and
    ''' CAP1 spans 0 to 5.5.
    ''' </summary>
    Private Const VPFIMin As Single = 4.4
    Private Const VPFIMax As Single = 35
    Private Const VCAPMin As Single = 1.2
    Private Const VCAPMax As Single = 100
    Private Const CAP1Min As Single = 0
    Private Const CAP1Max As Single = 5.5
    Private Const VOUTMin As Single = 4.4
    Private Const VOUTMax As Single = 100
    ''' <summary>
    ''' The RITST range spans four decades, from 100 to 1,000,000.
    ''' </summary>
    Private Const RITSTMin As Single = 100
    Private Const RITSTMax As Single = 1000000
    Private Const RSNSIMin As Single = 1
    Private Const RSNSIMax As Single = 100
    Private Const RSNSCMin As Single = 1
    Private Const RSNSCMax As Single = 100
    Private Const RTMin As Single = 53.6
    Private Const RTMax As Single = 268

    ''' <summary>
    ''' The public resistor fields share names with the def constants but start at 0, the Single
    ''' default, until code assigns them. A field that holds -1 follows the OPEN convention noted
    ''' for the defaults.
    ''' </summary>
    Public RupVPFI As Single
    Public RloVPFI As Single
    Public RupVCAP As Single
    Public RloVCAP As Single
    Public RupCAP1 As Single
    Public RloCAP1 As Single
    Public RupVOUT As Single
    Public RloVOUT As Single
    Public RITST As Single
    Public REXT As Single
    Public RBal As Single
    Public RSNSC As Single
    Public RSNSI As Single

    ''' <summary>
    ''' RT, ITST and IEXT have no def constant of their own, apart from RTdef for RT.
    ''' </summary>
    Public RT As Single
    Public ITST As Single
    Public IEXT As Single

    Public ICHRG As Single
    Public IIN As Single

    ''' <summary>
    ''' The trnc and Mult fields exist only for the VPFI, VCAP, VOUT and (for Mult) CAP1 dividers.
    ''' </summary>
    Public RupVPFItrnc As Single
    Public RloVPFItrnc As Single
    Public RupVCAPtrnc As Single
    Public RloVCAPtrnc As Single
    Public RupVOUTtrnc As Single
    Public RloVOUTtrnc As Single
    Public VPFIMult As Single
    Public VCAPMult As Single
    Public CAP1Mult As Single
    Public VOUTMult As Single

    ''' <summary>
    ''' Each threshold field pairs with a def constant of the same stem and starts at 0, not at that
    ''' default, until code copies it in.
    ''' </summary>
    Public VINUV As Single
    Public VINOV As Single
    Public VOUTUV As Single
    Public VOUTOV As Single
    Public IINOC As Single
    Public VCAPFB As Single
    Public VCAPUV As Single
    Public VCAPOV As Single
    Public ICHRGUC As Single
    Public VSHUNT As Single
    Public CAPESRPer As Single
    Public ESRHi As Single
    Public CAPLo As Single
    Public CAPUV As Single
    Public CAPOV As Single
    Public GPIUV As Single
    Public GPIOV As Single
    Public DTempCold As Single
    Public DTempHot As Single
    ''' <summary>
    ''' This Boolean has the same name stem as the cap_scale_small control bit (&amp;H08).
    ''' </summary>
    Public CAPScaleSmall As Boolean

    ''' <summary>
    ''' This field is a Double, unlike the Single fields around it.
    ''' </summary>
    Public VCAPCurrent As Double

    Private CAlarmNew As String 'Clear Alarms Writes
    Private MAlarmNew As String 'Mask Alarm Writes
    Private MMonNew As String 'Mask Monitor Writes
    Private CntlRegNew As String 'Control Register Write

    Private CAlarmOld As String 'Clear Alarms Reads
    Private MAlarmOld As String 'Mask Alarm Reads
    Private MMonOld As String 'Monitor Status Reads
    Private CntlRegOld As String 'Control Register Reads

    ''' <summary>
    ''' Each Read field pairs with the sub-address constant of the same name, from num_caps (1A) to
    ''' meas_dtemp (2A), and holds a String. Nothing of them is converted to a number in this
    ''' declaration block.
    ''' </summary>
    Private NumCapsRead As String 'number of caps
    Private ChrgStatusRead As String 'charge status
    Private MonStatusRead As String 'monitor status
    Private AlarmRegRead As String 'check alarm register
    Private MeasCapRead As String 'measure capacity
    Private MeasESRRead As String 'measure esr
    Private MeasVCAP1Read As String '4 measure capacitor voltages 
    Private MeasVCAP2Read As String '4 measure capacitor voltages 
    Private MeasVCAP3Read As String '4 measure capacitor voltages 
    Private MeasVCAP4Read As String '4 measure capacitor voltages 
    Private MeasGPIRead As String 'measure GPI
    Private MeasVINRead As String 'measure VIN
    Private MeasVCAPRead As String 'measure VCAP
    Private MeasVOUTRead As String 'measure VOUT
    Private MeasIINRead As String 'measure IIN
    Private MeasICHRGRead As String 'measure ICHRG
    Private MeasDTempRead As String 'measure die temperature

    ''' <summary>
    ''' The two masks split a byte into B7 and the bits below it. For &amp;H85, And &amp;H80 gives
    ''' &amp;H80 and And &amp;H7F gives &amp;H05.
    ''' </summary>
    Private Const ADHighValue As Byte = &H7F 'B7:B0
    Private Const ADSign As Byte = &H80 'B7 0= Positive 
    ''' <summary>
    ''' The three flags start as False, the Boolean default.
    ''' </summary>
    Private WriteBusy As Boolean
    Private WriteNoStop As Boolean
    Private ReadBusy As Boolean
End Class
