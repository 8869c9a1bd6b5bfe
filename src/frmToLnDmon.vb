Friend Class frmToLnDmon
    Inherits System.Windows.Forms.Form
End Class
