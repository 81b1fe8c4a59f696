Partial Public Class D3350
    Inherits System.Windows.Forms.Form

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

End Class
