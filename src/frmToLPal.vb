Friend Class frmToLPal
    Inherits System.Windows.Forms.Form
End Class
