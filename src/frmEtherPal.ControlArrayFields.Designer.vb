Partial Friend Class frmEtherPal
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents ParDtCoLb As System.Windows.Forms.Label
    Public WithEvents DecChgBtn As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents IpAddText As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents IpAddTextPLC As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents PLCCOmComb As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents PLCDvsetBtn As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents PLCdvComb As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents PLCdvNoHEXText As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents PLCdvNoText As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents SbNtMskText As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
#End Region 
End Class
