Friend Class dlgPref
    Inherits System.Windows.Forms.Form
    Public OfLnFLChk As New System.Windows.Forms.CheckBox
    Public Image1 As New System.Windows.Forms.PictureBox
End Class
