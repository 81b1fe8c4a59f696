Imports FTD2XX_NET

Namespace Global.TellaLix.DemoBoards

    ''' <summary>
    ''' The link to the DC590B USB adapter: command text goes out through FTDI's D2XX wrapper and
    ''' the adapter's replies come back as characters.
    ''' </summary>
    Public Class FTDIinterface

        Private ReadOnly Device As New FTDI

        ''' <summary>The characters the last FTDIreceive took.</summary>
        Public strReadBuffer As String = ""

        Public Function FTDIopenbyname(ByVal name As String) As String
            If Device.OpenByDescription(name) <> FTDI.FT_STATUS.FT_OK Then Return "Open failed"
            Return "Open success"
        End Function

        Public Sub FTDIsend(ByVal command As String)
            Dim Written As UInteger
            Device.Write(command, command.Length, Written)
        End Sub

        Public Function FTDIreceive(ByVal count As Integer) As String
            Dim Received As UInteger
            If Device.Read(strReadBuffer, CUInt(count), Received) = FTDI.FT_STATUS.FT_OK AndAlso Received = count Then
                Return "Read success"
            End If
            Return "Read failed"
        End Function

        Public Sub FTDIclose()
            Device.Close()
        End Sub

        ''' <summary>
        ''' Hands file to the system to open: on Unix to xdg-open, which opens it with the desktop's
        ''' program for it (a web page in its browser), elsewhere to the shell. Like the Windows call
        ''' of this name, returns a value above 32 when it was handed on and 32 or less when that failed.
        ''' </summary>
        Public Shared Function ShellExecuteA(ByVal hwnd As Integer, ByVal operation As String, ByVal file As String, ByVal parameters As String, ByVal directory As String, ByVal showCmd As Integer) As Integer
            Try
                If Environment.OSVersion.Platform = PlatformID.Unix Then
                    Process.Start("xdg-open", file)
                Else
                    Process.Start(file)
                End If
                Return 33
            Catch ex As Exception
                Return 0
            End Try
        End Function

    End Class

End Namespace
