' Stand-in for FTDI's managed D2XX wrapper (FTD2XX_NET.FTDI), with only the members the program
' calls, and a plain stand-in for the device behind it: one DC590B USB adapter, description
' "USB SERIAL CONTROLLER", with an LTC3350 on its I2C bus. Each FTDI object is a fresh device.
'
' Write takes the adapter's command text, one character at a time: "s" I2C start, "p" stop,
' "S" and two hex digits sends a byte (the first after "s" is the 8-bit address, odd = read),
' "Q" and "R" each read one byte and queue it as two hex digits ("NN" when no device answered
' the address). Every other character queues nothing. Read takes what Write queued.
'
' On the bus: the LTC3350 at 12/13 (16-bit registers, low byte first), the adapter's own GPIO
' port at C0/C1 (two bytes; bit &H08 of the second reads the SMBALERT line, low while the LTC3350
' holds its alert), and the SMBus Alert Response Address 19.
' When LTC3350_REGISTERS names a text file, the registers are preset from it on open: one
' "RR=HHHH" a line (hex register = hex word), lines starting with "#" skipped.
Imports System.IO
Imports System.Text

Namespace FTD2XX_NET

    Public Class FTDI

        Public Enum FT_STATUS
            FT_OK
            FT_DEVICE_NOT_FOUND
            FT_DEVICE_NOT_OPENED
        End Enum

        Private Const AdapterDescription As String = "USB SERIAL CONTROLLER"
        Private Const ChipAddress As Integer = &H12
        Private Const GpioAddress As Integer = &HC0
        Private Const AlertResponseAddress As Integer = &H19
        Private Const SMBAlertLine As Integer = &H8
        Private Const NoAnswer As String = "NN"

        Private IsOpen As Boolean
        Private ReadOnly Replies As New StringBuilder
        Private ReadOnly Registers(255) As Integer
        Private ReadOnly GpioPort(1) As Integer
        Private AlertHeld As Boolean

        ' The transaction under way: its address (-1 until sent) and the bytes sent and read since.
        Private Address As Integer = -1
        Private BytesSent As Integer
        Private BytesRead As Integer
        Private RegisterPointer As Integer
        Private LowByte As Integer

        Public Function OpenByDescription(ByVal description As String) As FT_STATUS
            If description <> AdapterDescription Then Return FT_STATUS.FT_DEVICE_NOT_FOUND
            Dim PresetFile As String = Environment.GetEnvironmentVariable("LTC3350_REGISTERS")
            If Not String.IsNullOrEmpty(PresetFile) Then
                For Each Line As String In File.ReadAllLines(PresetFile)
                    Line = Line.Trim()
                    If Line = "" OrElse Line.StartsWith("#") Then Continue For
                    Dim Parts() As String = Line.Split("="c)
                    Registers(Convert.ToInt32(Parts(0).Trim(), 16)) = Convert.ToInt32(Parts(1).Trim(), 16)
                Next
                CheckAlert()
            End If
            IsOpen = True
            Return FT_STATUS.FT_OK
        End Function

        Public Function Write(ByVal dataBuffer As String, ByVal numBytesToWrite As Integer, ByRef numBytesWritten As UInteger) As FT_STATUS
            numBytesWritten = 0
            If Not IsOpen Then Return FT_STATUS.FT_DEVICE_NOT_OPENED
            Dim Position As Integer = 0
            Do While Position < numBytesToWrite
                Select Case dataBuffer(Position)
                    Case "s"c, "p"c
                        Address = -1
                    Case "S"c
                        SendByte(Convert.ToInt32(dataBuffer.Substring(Position + 1, 2), 16))
                        Position += 2
                    Case "Q"c, "R"c
                        Replies.Append(ReadByte())
                End Select
                Position += 1
            Loop
            numBytesWritten = CUInt(numBytesToWrite)
            Return FT_STATUS.FT_OK
        End Function

        Public Function Read(ByRef dataBuffer As String, ByVal numBytesToRead As UInteger, ByRef numBytesRead As UInteger) As FT_STATUS
            numBytesRead = 0
            dataBuffer = ""
            If Not IsOpen Then Return FT_STATUS.FT_DEVICE_NOT_OPENED
            Dim Count As Integer = CInt(Math.Min(numBytesToRead, CUInt(Replies.Length)))
            dataBuffer = Replies.ToString(0, Count)
            Replies.Remove(0, Count)
            numBytesRead = CUInt(Count)
            Return FT_STATUS.FT_OK
        End Function

        Public Function Close() As FT_STATUS
            IsOpen = False
            Return FT_STATUS.FT_OK
        End Function

        Private Sub SendByte(ByVal Value As Integer)
            If Address = -1 Then
                Address = Value
                BytesSent = 0
                BytesRead = 0
                Return
            End If
            BytesSent += 1
            If Address = ChipAddress Then
                Select Case BytesSent
                    Case 1
                        RegisterPointer = Value
                    Case 2
                        LowByte = Value
                    Case 3
                        Registers(RegisterPointer) = LowByte Or (Value << 8)
                        CheckAlert()
                End Select
            ElseIf Address = GpioAddress AndAlso BytesSent <= 2 Then
                GpioPort(BytesSent - 1) = Value
            End If
        End Sub

        Private Function ReadByte() As String
            Dim Value As Integer
            Select Case Address
                Case ChipAddress Or 1
                    Value = (Registers(RegisterPointer) >> (8 * (BytesRead Mod 2))) And &HFF
                Case GpioAddress Or 1
                    If BytesRead > 1 Then Return NoAnswer
                    Value = GpioPort(BytesRead)
                    If BytesRead = 1 Then
                        Value = If(AlertHeld, Value And Not SMBAlertLine, Value Or SMBAlertLine)
                    End If
                Case AlertResponseAddress
                    If Not AlertHeld Then Return NoAnswer
                    AlertHeld = False
                    Value = ChipAddress
                Case Else
                    Return NoAnswer
            End Select
            BytesRead += 1
            Return Value.ToString("X2")
        End Function

        ''' <summary>The LTC3350 holds its alert while an alarm or monitor bit is set under its mask.</summary>
        Private Sub CheckAlert()
            If (Registers(&H1D) And Registers(&H1)) <> 0 OrElse (Registers(&H1C) And Registers(&H2)) <> 0 Then
                AlertHeld = True
            End If
        End Sub

    End Class

End Namespace
