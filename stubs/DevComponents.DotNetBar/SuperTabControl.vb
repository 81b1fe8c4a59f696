' Stand-in for DotNetBar's SuperTabControl, written on top of the Windows Forms TabControl:
' one tab per SuperTabItem in Tabs, titled with the item's Text, showing its attached panel.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar

    Public Enum eTabItemColor
        Blue
        Cyan
        Orange
        Silver
    End Enum

    Public Enum eSuperTabStyle
        VisualStudio2008Dock
    End Enum

    Public Class BaseItem
        Inherits Component

        Public Property Name As String
        Public ReadOnly Property SubItems As New List(Of BaseItem)
    End Class

    Public Class SuperTabControlBox
        Inherits BaseItem

        Public ReadOnly Property CloseBox As New BaseItem
        Public ReadOnly Property MenuBox As New BaseItem
    End Class

    Public Class SuperTabItem
        Inherits BaseItem

        Public Property Text As String
        Public Property AttachedControl As Control
        Public Property AutoCollapseOnClick As Boolean = True
        Public Property CloseButtonVisible As Boolean = True
        Public Property GlobalItem As Boolean = True
        Public Property PredefinedColor As eTabItemColor
    End Class

    ''' <summary>The page of one tab: the AttachedControl of its SuperTabItem.</summary>
    Public Class SuperTabControlPanel
        Inherits TabPage

        Public Property TabItem As SuperTabItem
    End Class

    Public Class SuperTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private FirstTab As Integer

        Public ReadOnly Property ControlBox As New SuperTabControlBox
        Public ReadOnly Property Tabs As New List(Of BaseItem)
        ''' <summary>
        ''' In this stub, CloseButtonOnTabsVisible, ReorderTabsEnabled, SelectedTabFont, TabStyle
        ''' and TabVerticalSpacing are only stored and change nothing on screen, unlike DotNetBar,
        ''' where they show close buttons, let tabs be dragged, and style and space the tabs.
        ''' </summary>
        Public Property CloseButtonOnTabsVisible As Boolean
        Public Property ReorderTabsEnabled As Boolean
        Public Property SelectedTabFont As Font
        Public Property TabFont As Font
        Public Property TabStyle As eSuperTabStyle
        Public Property TabVerticalSpacing As Integer

        Public Property SelectedTabIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(ByVal value As Integer)
                FirstTab = value
                If value < TabCount Then SelectedIndex = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>Lays the pages out in the order of Tabs, each titled with its item's Text.</summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            TabPages.Clear()
            For Each Item As SuperTabItem In Tabs
                Dim Page As TabPage = TryCast(Item.AttachedControl, TabPage)
                If Page IsNot Nothing Then
                    Page.Text = Item.Text
                    TabPages.Add(Page)
                End If
            Next
            If TabFont IsNot Nothing Then Font = TabFont
            If FirstTab < TabCount Then SelectedIndex = FirstTab
        End Sub
    End Class

End Namespace
