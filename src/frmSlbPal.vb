Friend Class frmSlbPal
    Inherits System.Windows.Forms.Form
End Class
