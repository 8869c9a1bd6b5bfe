' Designer-generated part of a form that declares its component container, a tooltip and an
' open-file dialog for other form code to use.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmMon
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public CommonDialog1Open As System.Windows.Forms.OpenFileDialog
#End Region
    Private TolUatxTM As Short
End Class
