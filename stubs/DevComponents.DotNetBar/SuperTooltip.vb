' Stand-in for DotNetBar's SuperTooltip, written on top of the Windows Forms ToolTip:
' a control's tooltip shows the header and body of its SuperTooltipInfo on hover.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar

    Public Class SuperTooltipInfo
        Public Property HeaderText As String = ""
        Public Property BodyText As String = ""
        Public Property HeaderVisible As Boolean = True
        Public Property FooterVisible As Boolean = True
    End Class

    Public Class SuperTooltip
        Inherits Component

        Private ReadOnly Tip As New ToolTip With {.ShowAlways = True} ' shows on hover whether or not its window is active

        Public Property DefaultTooltipSettings As SuperTooltipInfo
        ''' <summary>Only kept; nothing checks it.</summary>
        Public Property LicenseKey As String

        Public Sub SetSuperTooltip(ByVal Target As Control, ByVal Info As SuperTooltipInfo)
            Dim Text As String = Info.BodyText
            If Info.HeaderVisible AndAlso Info.HeaderText <> "" Then
                Text = Info.HeaderText & Environment.NewLine & Text
            End If
            Tip.SetToolTip(Target, Text)
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
