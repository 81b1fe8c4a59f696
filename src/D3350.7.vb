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

End Class
