Partial Class frmMon
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	Public WithEvents _UnSTOfChk_9 As System.Windows.Forms.CheckBox
	Public WithEvents _UnSTOfChk_8 As System.Windows.Forms.CheckBox
	Public WithEvents FileOpnBtn As System.Windows.Forms.Button
	Public WithEvents _UnSTOfChk_2 As System.Windows.Forms.CheckBox
	Public WithEvents _UnSTOfChk_7 As System.Windows.Forms.CheckBox
	Public WithEvents _UnSTOfChk_1 As System.Windows.Forms.CheckBox
	Public WithEvents _UnSTOfChk_0 As System.Windows.Forms.CheckBox
	Public WithEvents UnitSTTx As System.Windows.Forms.TextBox
	Public WithEvents TolFlcansBtn As System.Windows.Forms.Button
	Public WithEvents _UnSTOfChk_6 As System.Windows.Forms.CheckBox
	Public WithEvents _UnSTOfChk_5 As System.Windows.Forms.CheckBox
	Public WithEvents _UnSTOfChk_4 As System.Windows.Forms.CheckBox
	Public WithEvents _UnSTOfChk_3 As System.Windows.Forms.CheckBox
	Public WithEvents TolPalRdBtn As System.Windows.Forms.Button
	Public WithEvents TolConeBtn As System.Windows.Forms.Button
	Public WithEvents FileWBtn As System.Windows.Forms.Button
	Public WithEvents FileText As System.Windows.Forms.TextBox
	Public WithEvents FileRBtn As System.Windows.Forms.Button
	Public WithEvents EmDspBtn As System.Windows.Forms.Button
	Public WithEvents cmdToolPref As System.Windows.Forms.Button
	Public WithEvents EthSecPBtn As System.Windows.Forms.Button
	Public WithEvents ToLnDmonPal As System.Windows.Forms.Button
	Public WithEvents tmrRcvTimeout As System.Windows.Forms.Timer
	Public WithEvents Com1 As AxMSCommLib.AxMSComm
	Public WithEvents tmrRedrawMon As System.Windows.Forms.Timer
	Public WithEvents cmdMon As System.Windows.Forms.Button
	Public WithEvents ToLPalBtn As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents DspTpComb As System.Windows.Forms.ComboBox
	Public WithEvents _IoBtUTx_0 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtUTx_1 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtUTx_2 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtUTx_3 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtUTx_4 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtUTx_5 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtUTx_6 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtUTx_7 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtUTx_8 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtUTx_9 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtUTx_10 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtUTx_11 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtUTx_12 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtUTx_13 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtUTx_14 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtUTx_15 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtUTx_16 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtUTx_17 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtUTx_18 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtUTx_19 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtUTx_20 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtUTx_21 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtUTx_22 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtUTx_23 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtUTx_24 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtUTx_25 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtUTx_26 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtUTx_27 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtUTx_28 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtUTx_29 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtUTx_30 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtUTx_31 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtDTx_0 As System.Windows.Forms.TextBox
	Public WithEvents _IoBtDTx_1 As System.Windows.Forms.TextBox
#End Region
End Class
