Partial Class frmMon
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    Friend WithEvents IOPLED474 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED475 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED476 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED477 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED478 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED479 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED480 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED481 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED482 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED483 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED484 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED485 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED486 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED487 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED488 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED489 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED490 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED491 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED492 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED493 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED494 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED495 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED496 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED497 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED498 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED499 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED500 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED501 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED502 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED503 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED504 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED505 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED506 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED507 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED508 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED509 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED510 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED511 As System.Windows.Forms.PictureBox
    Public WithEvents FLnetBKLbl As System.Windows.Forms.Label
    Public WithEvents mNodeNoText As System.Windows.Forms.TextBox
    Public WithEvents mComMem1WtADDText As System.Windows.Forms.TextBox
    Public WithEvents mComMem1RdADDText As System.Windows.Forms.TextBox
    Public WithEvents mComMem2WtADDText As System.Windows.Forms.TextBox
    Public WithEvents mComMem2RdADDText As System.Windows.Forms.TextBox
    Public WithEvents mComMem2RdADDLbl As System.Windows.Forms.Label
    Public WithEvents mComMem2WtADDLbl As System.Windows.Forms.Label
    Public WithEvents mComMem1RdADDLbl As System.Windows.Forms.Label
    Public WithEvents mComMem1WtADDLbl As System.Windows.Forms.Label
    Public WithEvents mTokenMonTMText As System.Windows.Forms.TextBox
    Public WithEvents mNodeNoLbl As System.Windows.Forms.Label
    Public WithEvents mNodeNAMEText As System.Windows.Forms.TextBox
    Public WithEvents mMinFlmGapText As System.Windows.Forms.TextBox
    Public WithEvents mMinFlmGapLbl As System.Windows.Forms.Label
    Public WithEvents mTokenMonTMLbl As System.Windows.Forms.Label
    Public WithEvents mNodeNAMELbl As System.Windows.Forms.Label
    Friend WithEvents Shape1 As RLaboratory.Windows.Shape
    Friend WithEvents PiUaTRX As System.Windows.Forms.PictureBox
    Public WithEvents VScroll1 As System.Windows.Forms.VScrollBar
#End Region
End Class
