Partial Public Class D3350
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ReadStatButton_Click does nothing until this is True.
    ''' </summary>
    Public InitDone As Boolean = False
    Public Linduino As Boolean = False

    ''' <summary>
    ''' Each status command is built as "sS", write address, register, "sS", read address, "QRp";
    ''' register 1A gives "sS12S1AsS13QRp".
    ''' </summary>
    Public Write3350Addr As String = "12"
    Public Read3350Addr As String = "13"
    ''' <summary>
    ''' Cell readings copied from MCAP1 to MCAP4 when a measurement starts, or 0 when any cell shows
    ''' "--" or a sentinel.
    ''' </summary>
    Public StartCAP1Meas As Double = 0.0
    Public StartCAP2Meas As Double = 0.0
    Public StartCAP3Meas As Double = 0.0
    Public StartCAP4Meas As Double = 0.0
    ''' <summary>
    ''' While True, no starting cell readings are captured.
    ''' </summary>
    Public CheckCharger As Boolean = False

    Private SMBALERTAlarm As Boolean = False
    Private SMBALERTMonitor As Boolean = False
    Private ClearCAlarmColors As Boolean = False
    ''' <summary>
    ''' Set once the starting readings are captured; while True, SetMonStatus skips another capture.
    ''' </summary>
    Private NewCapMeasRunning As Boolean = False

    Public CapLSB As Double = 336.0 * 10 ^ -6 'LSB
    Public ZSCAPLSB As Double = 0.000056 'LSB
    Public ESRDivider As Double = 64.0
    Public VCAPxLSB As Double = 0.0001835
    Public VINVOUTLSB As Double = 0.00221
    Public VCAPLSB As Double = 0.001476
    Public IINICHRGMult As Double = 0.000001983

    Public DieTempLSB As Double = 0.028
    Public DieTempOffset As Double = 251.4

    ''' <summary>
    ''' All status register traffic goes through this one instance.
    ''' </summary>
    Private DC590B As New FTDIinterface

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call, not during
        ' finalization, when they may already have been collected.
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

End Class
