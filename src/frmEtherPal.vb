Imports VB = Microsoft.VisualBasic
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmEtherPal
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is False on the finalizer path, where other managed objects must not be
        ' touched, so components are released only on an explicit Dispose.
        If Disposing Then
            ' components stays Nothing when the designer added nothing that needs disposing.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' This runs in both cases so the form's own window handle is always released.
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
#End Region
	
	''' <summary>
	''' 131071 is the largest 17-bit value, 1FFFF in hex, so a device number at this limit needs
	''' five hex digits.
	''' </summary>
	Const PLCDVNOMAX As Integer = 131071
	''' <summary>
	''' 511 is 1FF in hex, the largest nine-bit value.
	''' </summary>
	Const PLCOMWMAX As Short = 511
	''' <summary>
	''' This equals Short.MaxValue, so any Short already passes this limit, and adding to a value at
	''' the limit in Short arithmetic overflows.
	''' </summary>
	Const PLCOMDMAX As Short = 32767
	''' <summary>
	''' The retry count is capped at 10.
	''' </summary>
	Const RETRYNMAX As Short = 10
	''' <summary>
	''' 2047 is 7FF in hex.
	''' </summary>
	Const PLCJTM10SMAX As Integer = 2047
	''' <summary>
	''' With PLCJTM10MAX this spans 4096 to 6143, which is 2048 values, the same count as 0 to
	''' PLCJTM10SMAX: 4096 + 2047 = 6143, or 1000 to 17FF in hex.
	''' </summary>
	Const PLCJTM10MIN As Integer = 4096
	Const PLCJTM10MAX As Integer = 6143
	''' <summary>
	''' 4095 is FFF in hex. PLCJTD10MAX, 12287, is 2FFF, which is 4095 + 8192.
	''' </summary>
	Const PLCJTD10SMAX As Integer = 4095
	Const PLCJTD10MAX As Integer = 12287
	
	Dim eth_selindex As Integer
	
End Class
