Partial Friend Class frmEtherPal
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEtherPal))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._PLCdvComb_4 = New System.Windows.Forms.ComboBox()
        Me._PLCdvComb_3 = New System.Windows.Forms.ComboBox()
        Me._PLCdvComb_2 = New System.Windows.Forms.ComboBox()
        Me._PLCdvComb_1 = New System.Windows.Forms.ComboBox()
        Me._PLCdvComb_0 = New System.Windows.Forms.ComboBox()
        Me.EthPROComb = New System.Windows.Forms.ComboBox()
        Me.MateNodeText = New System.Windows.Forms.TextBox()
        Me.MyNodeText = New System.Windows.Forms.TextBox()
        Me.RetryNMBText = New System.Windows.Forms.TextBox()
        Me._PLCCOmComb_5 = New System.Windows.Forms.ComboBox()
        Me.Text3 = New System.Windows.Forms.TextBox()
        Me._PLCDvsetBtn_4 = New System.Windows.Forms.Button()
        Me._DecChgBtn_4 = New System.Windows.Forms.Button()
        Me._PLCDvsetBtn_3 = New System.Windows.Forms.Button()
        Me._DecChgBtn_3 = New System.Windows.Forms.Button()
        Me._PLCDvsetBtn_2 = New System.Windows.Forms.Button()
        Me._DecChgBtn_2 = New System.Windows.Forms.Button()
        Me._PLCDvsetBtn_1 = New System.Windows.Forms.Button()
        Me._DecChgBtn_1 = New System.Windows.Forms.Button()
        Me._PLCDvsetBtn_0 = New System.Windows.Forms.Button()
        Me._DecChgBtn_0 = New System.Windows.Forms.Button()
        Me._PLCdvNoHEXText_4 = New System.Windows.Forms.TextBox()
        Me._PLCdvNoHEXText_3 = New System.Windows.Forms.TextBox()
        Me._PLCdvNoHEXText_2 = New System.Windows.Forms.TextBox()
        Me._PLCdvNoHEXText_1 = New System.Windows.Forms.TextBox()
        Me._PLCdvNoHEXText_0 = New System.Windows.Forms.TextBox()
        Me._IpAddTextPLC_3 = New System.Windows.Forms.TextBox()
        Me._IpAddTextPLC_2 = New System.Windows.Forms.TextBox()
        Me._IpAddTextPLC_1 = New System.Windows.Forms.TextBox()
        Me._IpAddTextPLC_0 = New System.Windows.Forms.TextBox()
        Me.Text2 = New System.Windows.Forms.TextBox()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me._PLCdvNoText_4 = New System.Windows.Forms.TextBox()
        Me._PLCdvNoText_3 = New System.Windows.Forms.TextBox()
        Me._PLCdvNoText_2 = New System.Windows.Forms.TextBox()
        Me._PLCdvNoText_1 = New System.Windows.Forms.TextBox()
        Me._PLCdvNoText_0 = New System.Windows.Forms.TextBox()
        Me._SbNtMskText_2 = New System.Windows.Forms.TextBox()
        Me._IpAddText_3 = New System.Windows.Forms.TextBox()
        Me.TxINTVText = New System.Windows.Forms.TextBox()
        Me._SbNtMskText_1 = New System.Windows.Forms.TextBox()
        Me._SbNtMskText_0 = New System.Windows.Forms.TextBox()
        Me._SbNtMskText_3 = New System.Windows.Forms.TextBox()
        Me._IpAddText_2 = New System.Windows.Forms.TextBox()
        Me._IpAddText_1 = New System.Windows.Forms.TextBox()
        Me._IpAddText_0 = New System.Windows.Forms.TextBox()
        Me.HnENTBt = New System.Windows.Forms.Button()
        Me._Label1_22 = New System.Windows.Forms.Label()
        Me._Label1_21 = New System.Windows.Forms.Label()
        Me._Label1_19 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me._Label1_20 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me._Label1_18 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me._Label1_17 = New System.Windows.Forms.Label()
        Me._Label1_16 = New System.Windows.Forms.Label()
        Me._Label1_15 = New System.Windows.Forms.Label()
        Me._Label1_14 = New System.Windows.Forms.Label()
        Me._Label1_13 = New System.Windows.Forms.Label()
        Me._Label1_12 = New System.Windows.Forms.Label()
        Me._Label1_11 = New System.Windows.Forms.Label()
        Me.Image1 = New System.Windows.Forms.PictureBox()
        Me._Label1_10 = New System.Windows.Forms.Label()
        Me._Label1_9 = New System.Windows.Forms.Label()
        Me._Label1_8 = New System.Windows.Forms.Label()
        Me._Label1_7 = New System.Windows.Forms.Label()
        Me._Label1_6 = New System.Windows.Forms.Label()
        Me._Label1_5 = New System.Windows.Forms.Label()
        Me._Label1_4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me._Label1_2 = New System.Windows.Forms.Label()
        Me._Label1_3 = New System.Windows.Forms.Label()
        Me._Label1_1 = New System.Windows.Forms.Label()
        Me._Label1_0 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ParDtCoLb = New System.Windows.Forms.Label()
        Me.DecChgBtn = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.IpAddText = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.IpAddTextPLC = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.PLCCOmComb = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.PLCDvsetBtn = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.PLCdvComb = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.PLCdvNoHEXText = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.PLCdvNoText = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.SbNtMskText = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DecChgBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IpAddText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IpAddTextPLC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PLCCOmComb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PLCDvsetBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PLCdvComb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PLCdvNoHEXText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PLCdvNoText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SbNtMskText, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_PLCdvComb_4
        '
        Me._PLCdvComb_4.BackColor = System.Drawing.SystemColors.Window
        Me._PLCdvComb_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._PLCdvComb_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._PLCdvComb_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PLCdvComb_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PLCdvComb.SetIndex(Me._PLCdvComb_4, CType(4, Short))
        Me._PLCdvComb_4.Location = New System.Drawing.Point(148, 282)
        Me._PLCdvComb_4.Name = "_PLCdvComb_4"
        Me._PLCdvComb_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PLCdvComb_4.Size = New System.Drawing.Size(137, 20)
        Me._PLCdvComb_4.TabIndex = 38
        Me.ToolTip1.SetToolTip(Me._PLCdvComb_4, "ビット入力X")
        '
        '_PLCdvComb_3
        '
        Me._PLCdvComb_3.BackColor = System.Drawing.SystemColors.Window
        Me._PLCdvComb_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._PLCdvComb_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._PLCdvComb_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PLCdvComb_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PLCdvComb.SetIndex(Me._PLCdvComb_3, CType(3, Short))
        Me._PLCdvComb_3.Location = New System.Drawing.Point(148, 260)
        Me._PLCdvComb_3.Name = "_PLCdvComb_3"
        Me._PLCdvComb_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PLCdvComb_3.Size = New System.Drawing.Size(137, 20)
        Me._PLCdvComb_3.TabIndex = 33
        Me.ToolTip1.SetToolTip(Me._PLCdvComb_3, "ビット入力X")
        '
        '_PLCdvComb_2
        '
        Me._PLCdvComb_2.BackColor = System.Drawing.SystemColors.Window
        Me._PLCdvComb_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._PLCdvComb_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._PLCdvComb_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PLCdvComb_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PLCdvComb.SetIndex(Me._PLCdvComb_2, CType(2, Short))
        Me._PLCdvComb_2.Location = New System.Drawing.Point(148, 239)
        Me._PLCdvComb_2.Name = "_PLCdvComb_2"
        Me._PLCdvComb_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PLCdvComb_2.Size = New System.Drawing.Size(137, 20)
        Me._PLCdvComb_2.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me._PLCdvComb_2, "ビット入力X")
        '
        '_PLCdvComb_1
        '
        Me._PLCdvComb_1.BackColor = System.Drawing.SystemColors.Window
        Me._PLCdvComb_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._PLCdvComb_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._PLCdvComb_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PLCdvComb_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PLCdvComb.SetIndex(Me._PLCdvComb_1, CType(1, Short))
        Me._PLCdvComb_1.Location = New System.Drawing.Point(148, 217)
        Me._PLCdvComb_1.Name = "_PLCdvComb_1"
        Me._PLCdvComb_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PLCdvComb_1.Size = New System.Drawing.Size(137, 20)
        Me._PLCdvComb_1.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me._PLCdvComb_1, "ビット入力X")
        '
        '_PLCdvComb_0
        '
        Me._PLCdvComb_0.BackColor = System.Drawing.SystemColors.Window
        Me._PLCdvComb_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._PLCdvComb_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._PLCdvComb_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PLCdvComb_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PLCdvComb.SetIndex(Me._PLCdvComb_0, CType(0, Short))
        Me._PLCdvComb_0.Location = New System.Drawing.Point(148, 196)
        Me._PLCdvComb_0.Name = "_PLCdvComb_0"
        Me._PLCdvComb_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PLCdvComb_0.Size = New System.Drawing.Size(137, 20)
        Me._PLCdvComb_0.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me._PLCdvComb_0, "ビット入力X")
        '
        'EthPROComb
        '
        Me.EthPROComb.BackColor = System.Drawing.SystemColors.Window
        Me.EthPROComb.Cursor = System.Windows.Forms.Cursors.Default
        Me.EthPROComb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EthPROComb.Location = New System.Drawing.Point(176, 8)
        Me.EthPROComb.Name = "EthPROComb"
        Me.EthPROComb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EthPROComb.Size = New System.Drawing.Size(223, 20)
        Me.EthPROComb.TabIndex = 77
        Me.EthPROComb.Text = "三菱PLC MCﾌﾟﾛﾄｺﾙ3Eﾌﾚｰﾑ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'MateNodeText
        '
        Me.MateNodeText.AcceptsReturn = True
        Me.MateNodeText.BackColor = System.Drawing.SystemColors.Window
        Me.MateNodeText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MateNodeText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MateNodeText.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.MateNodeText.Location = New System.Drawing.Point(285, 312)
        Me.MateNodeText.MaxLength = 0
        Me.MateNodeText.Name = "MateNodeText"
        Me.MateNodeText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MateNodeText.Size = New System.Drawing.Size(36, 19)
        Me.MateNodeText.TabIndex = 76
        Me.MateNodeText.Text = "2"
        Me.MateNodeText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MyNodeText
        '
        Me.MyNodeText.AcceptsReturn = True
        Me.MyNodeText.BackColor = System.Drawing.SystemColors.Window
        Me.MyNodeText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MyNodeText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MyNodeText.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.MyNodeText.Location = New System.Drawing.Point(430, 312)
        Me.MyNodeText.MaxLength = 0
        Me.MyNodeText.Name = "MyNodeText"
        Me.MyNodeText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MyNodeText.Size = New System.Drawing.Size(36, 19)
        Me.MyNodeText.TabIndex = 75
        Me.MyNodeText.Text = "1"
        Me.MyNodeText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RetryNMBText
        '
        Me.RetryNMBText.AcceptsReturn = True
        Me.RetryNMBText.BackColor = System.Drawing.SystemColors.Window
        Me.RetryNMBText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RetryNMBText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RetryNMBText.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.RetryNMBText.Location = New System.Drawing.Point(152, 313)
        Me.RetryNMBText.MaxLength = 0
        Me.RetryNMBText.Name = "RetryNMBText"
        Me.RetryNMBText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RetryNMBText.Size = New System.Drawing.Size(36, 19)
        Me.RetryNMBText.TabIndex = 71
        Me.RetryNMBText.Text = "1"
        Me.RetryNMBText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_PLCCOmComb_5
        '
        Me._PLCCOmComb_5.BackColor = System.Drawing.SystemColors.Window
        Me._PLCCOmComb_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._PLCCOmComb_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._PLCCOmComb_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PLCCOmComb_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PLCCOmComb.SetIndex(Me._PLCCOmComb_5, CType(5, Short))
        Me._PLCCOmComb_5.Location = New System.Drawing.Point(151, 158)
        Me._PLCCOmComb_5.Name = "_PLCCOmComb_5"
        Me._PLCCOmComb_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PLCCOmComb_5.Size = New System.Drawing.Size(93, 20)
        Me._PLCCOmComb_5.TabIndex = 69
        '
        'Text3
        '
        Me.Text3.AcceptsReturn = True
        Me.Text3.BackColor = System.Drawing.SystemColors.Window
        Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text3.Location = New System.Drawing.Point(434, 104)
        Me.Text3.MaxLength = 0
        Me.Text3.Name = "Text3"
        Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text3.Size = New System.Drawing.Size(32, 19)
        Me.Text3.TabIndex = 2
        Me.Text3.Text = "40"
        Me.Text3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_PLCDvsetBtn_4
        '
        Me._PLCDvsetBtn_4.BackColor = System.Drawing.SystemColors.Control
        Me._PLCDvsetBtn_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._PLCDvsetBtn_4.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PLCDvsetBtn_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PLCDvsetBtn.SetIndex(Me._PLCDvsetBtn_4, CType(4, Short))
        Me._PLCDvsetBtn_4.Location = New System.Drawing.Point(429, 282)
        Me._PLCDvsetBtn_4.Name = "_PLCDvsetBtn_4"
        Me._PLCDvsetBtn_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PLCDvsetBtn_4.Size = New System.Drawing.Size(37, 18)
        Me._PLCDvsetBtn_4.TabIndex = 42
        Me._PLCDvsetBtn_4.Text = "設定"
        Me._PLCDvsetBtn_4.UseVisualStyleBackColor = False
        '
        '_DecChgBtn_4
        '
        Me._DecChgBtn_4.BackColor = System.Drawing.SystemColors.Control
        Me._DecChgBtn_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._DecChgBtn_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._DecChgBtn_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DecChgBtn.SetIndex(Me._DecChgBtn_4, CType(4, Short))
        Me._DecChgBtn_4.Location = New System.Drawing.Point(342, 282)
        Me._DecChgBtn_4.Name = "_DecChgBtn_4"
        Me._DecChgBtn_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DecChgBtn_4.Size = New System.Drawing.Size(83, 18)
        Me._DecChgBtn_4.TabIndex = 41
        Me._DecChgBtn_4.Text = "10進変換設定"
        Me._DecChgBtn_4.UseVisualStyleBackColor = False
        '
        '_PLCDvsetBtn_3
        '
        Me._PLCDvsetBtn_3.BackColor = System.Drawing.SystemColors.Control
        Me._PLCDvsetBtn_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._PLCDvsetBtn_3.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PLCDvsetBtn_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PLCDvsetBtn.SetIndex(Me._PLCDvsetBtn_3, CType(3, Short))
        Me._PLCDvsetBtn_3.Location = New System.Drawing.Point(429, 260)
        Me._PLCDvsetBtn_3.Name = "_PLCDvsetBtn_3"
        Me._PLCDvsetBtn_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PLCDvsetBtn_3.Size = New System.Drawing.Size(37, 18)
        Me._PLCDvsetBtn_3.TabIndex = 37
        Me._PLCDvsetBtn_3.Text = "設定"
        Me._PLCDvsetBtn_3.UseVisualStyleBackColor = False
        '
        '_DecChgBtn_3
        '
        Me._DecChgBtn_3.BackColor = System.Drawing.SystemColors.Control
        Me._DecChgBtn_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._DecChgBtn_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._DecChgBtn_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DecChgBtn.SetIndex(Me._DecChgBtn_3, CType(3, Short))
        Me._DecChgBtn_3.Location = New System.Drawing.Point(342, 260)
        Me._DecChgBtn_3.Name = "_DecChgBtn_3"
        Me._DecChgBtn_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DecChgBtn_3.Size = New System.Drawing.Size(83, 18)
        Me._DecChgBtn_3.TabIndex = 36
        Me._DecChgBtn_3.Text = "10進変換設定"
        Me._DecChgBtn_3.UseVisualStyleBackColor = False
        '
        '_PLCDvsetBtn_2
        '
        Me._PLCDvsetBtn_2.BackColor = System.Drawing.SystemColors.Control
        Me._PLCDvsetBtn_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._PLCDvsetBtn_2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PLCDvsetBtn_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PLCDvsetBtn.SetIndex(Me._PLCDvsetBtn_2, CType(2, Short))
        Me._PLCDvsetBtn_2.Location = New System.Drawing.Point(429, 239)
        Me._PLCDvsetBtn_2.Name = "_PLCDvsetBtn_2"
        Me._PLCDvsetBtn_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PLCDvsetBtn_2.Size = New System.Drawing.Size(37, 18)
        Me._PLCDvsetBtn_2.TabIndex = 32
        Me._PLCDvsetBtn_2.Text = "設定"
        Me._PLCDvsetBtn_2.UseVisualStyleBackColor = False
        '
        '_DecChgBtn_2
        '
        Me._DecChgBtn_2.BackColor = System.Drawing.SystemColors.Control
        Me._DecChgBtn_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._DecChgBtn_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._DecChgBtn_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DecChgBtn.SetIndex(Me._DecChgBtn_2, CType(2, Short))
        Me._DecChgBtn_2.Location = New System.Drawing.Point(342, 239)
        Me._DecChgBtn_2.Name = "_DecChgBtn_2"
        Me._DecChgBtn_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DecChgBtn_2.Size = New System.Drawing.Size(83, 18)
        Me._DecChgBtn_2.TabIndex = 31
        Me._DecChgBtn_2.Text = "10進変換設定"
        Me._DecChgBtn_2.UseVisualStyleBackColor = False
        '
        '_PLCDvsetBtn_1
        '
        Me._PLCDvsetBtn_1.BackColor = System.Drawing.SystemColors.Control
        Me._PLCDvsetBtn_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._PLCDvsetBtn_1.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PLCDvsetBtn_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PLCDvsetBtn.SetIndex(Me._PLCDvsetBtn_1, CType(1, Short))
        Me._PLCDvsetBtn_1.Location = New System.Drawing.Point(429, 217)
        Me._PLCDvsetBtn_1.Name = "_PLCDvsetBtn_1"
        Me._PLCDvsetBtn_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PLCDvsetBtn_1.Size = New System.Drawing.Size(37, 18)
        Me._PLCDvsetBtn_1.TabIndex = 27
        Me._PLCDvsetBtn_1.Text = "設定"
        Me._PLCDvsetBtn_1.UseVisualStyleBackColor = False
        '
        '_DecChgBtn_1
        '
        Me._DecChgBtn_1.BackColor = System.Drawing.SystemColors.Control
        Me._DecChgBtn_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._DecChgBtn_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._DecChgBtn_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DecChgBtn.SetIndex(Me._DecChgBtn_1, CType(1, Short))
        Me._DecChgBtn_1.Location = New System.Drawing.Point(342, 217)
        Me._DecChgBtn_1.Name = "_DecChgBtn_1"
        Me._DecChgBtn_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DecChgBtn_1.Size = New System.Drawing.Size(83, 18)
        Me._DecChgBtn_1.TabIndex = 25
        Me._DecChgBtn_1.Text = "10進変換設定"
        Me._DecChgBtn_1.UseVisualStyleBackColor = False
        '
        '_PLCDvsetBtn_0
        '
        Me._PLCDvsetBtn_0.BackColor = System.Drawing.SystemColors.Control
        Me._PLCDvsetBtn_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._PLCDvsetBtn_0.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._PLCDvsetBtn_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PLCDvsetBtn.SetIndex(Me._PLCDvsetBtn_0, CType(0, Short))
        Me._PLCDvsetBtn_0.Location = New System.Drawing.Point(429, 196)
        Me._PLCDvsetBtn_0.Name = "_PLCDvsetBtn_0"
        Me._PLCDvsetBtn_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PLCDvsetBtn_0.Size = New System.Drawing.Size(37, 18)
        Me._PLCDvsetBtn_0.TabIndex = 21
        Me._PLCDvsetBtn_0.Text = "設定"
        Me._PLCDvsetBtn_0.UseVisualStyleBackColor = False
        '
        '_DecChgBtn_0
        '
        Me._DecChgBtn_0.BackColor = System.Drawing.SystemColors.Control
        Me._DecChgBtn_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._DecChgBtn_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._DecChgBtn_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DecChgBtn.SetIndex(Me._DecChgBtn_0, CType(0, Short))
        Me._DecChgBtn_0.Location = New System.Drawing.Point(342, 196)
        Me._DecChgBtn_0.Name = "_DecChgBtn_0"
        Me._DecChgBtn_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DecChgBtn_0.Size = New System.Drawing.Size(83, 18)
        Me._DecChgBtn_0.TabIndex = 20
        Me._DecChgBtn_0.Text = "10進変換設定"
        Me._DecChgBtn_0.UseVisualStyleBackColor = False
        '
        '_PLCdvNoHEXText_4
        '
        Me._PLCdvNoHEXText_4.AcceptsReturn = True
        Me._PLCdvNoHEXText_4.BackColor = System.Drawing.SystemColors.Window
        Me._PLCdvNoHEXText_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PLCdvNoHEXText_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._PLCdvNoHEXText_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.PLCdvNoHEXText.SetIndex(Me._PLCdvNoHEXText_4, CType(4, Short))
        Me._PLCdvNoHEXText_4.Location = New System.Drawing.Point(290, 282)
        Me._PLCdvNoHEXText_4.MaxLength = 0
        Me._PLCdvNoHEXText_4.Name = "_PLCdvNoHEXText_4"
        Me._PLCdvNoHEXText_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PLCdvNoHEXText_4.Size = New System.Drawing.Size(46, 19)
        Me._PLCdvNoHEXText_4.TabIndex = 40
        Me._PLCdvNoHEXText_4.Text = "65535"
        Me._PLCdvNoHEXText_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_PLCdvNoHEXText_3
        '
        Me._PLCdvNoHEXText_3.AcceptsReturn = True
        Me._PLCdvNoHEXText_3.BackColor = System.Drawing.SystemColors.Window
        Me._PLCdvNoHEXText_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PLCdvNoHEXText_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._PLCdvNoHEXText_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.PLCdvNoHEXText.SetIndex(Me._PLCdvNoHEXText_3, CType(3, Short))
        Me._PLCdvNoHEXText_3.Location = New System.Drawing.Point(290, 260)
        Me._PLCdvNoHEXText_3.MaxLength = 0
        Me._PLCdvNoHEXText_3.Name = "_PLCdvNoHEXText_3"
        Me._PLCdvNoHEXText_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PLCdvNoHEXText_3.Size = New System.Drawing.Size(46, 19)
        Me._PLCdvNoHEXText_3.TabIndex = 35
        Me._PLCdvNoHEXText_3.Text = "65535"
        Me._PLCdvNoHEXText_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_PLCdvNoHEXText_2
        '
        Me._PLCdvNoHEXText_2.AcceptsReturn = True
        Me._PLCdvNoHEXText_2.BackColor = System.Drawing.SystemColors.Window
        Me._PLCdvNoHEXText_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PLCdvNoHEXText_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._PLCdvNoHEXText_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.PLCdvNoHEXText.SetIndex(Me._PLCdvNoHEXText_2, CType(2, Short))
        Me._PLCdvNoHEXText_2.Location = New System.Drawing.Point(290, 239)
        Me._PLCdvNoHEXText_2.MaxLength = 0
        Me._PLCdvNoHEXText_2.Name = "_PLCdvNoHEXText_2"
        Me._PLCdvNoHEXText_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PLCdvNoHEXText_2.Size = New System.Drawing.Size(46, 19)
        Me._PLCdvNoHEXText_2.TabIndex = 30
        Me._PLCdvNoHEXText_2.Text = "65535"
        Me._PLCdvNoHEXText_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_PLCdvNoHEXText_1
        '
        Me._PLCdvNoHEXText_1.AcceptsReturn = True
        Me._PLCdvNoHEXText_1.BackColor = System.Drawing.SystemColors.Window
        Me._PLCdvNoHEXText_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PLCdvNoHEXText_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._PLCdvNoHEXText_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.PLCdvNoHEXText.SetIndex(Me._PLCdvNoHEXText_1, CType(1, Short))
        Me._PLCdvNoHEXText_1.Location = New System.Drawing.Point(290, 217)
        Me._PLCdvNoHEXText_1.MaxLength = 0
        Me._PLCdvNoHEXText_1.Name = "_PLCdvNoHEXText_1"
        Me._PLCdvNoHEXText_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PLCdvNoHEXText_1.Size = New System.Drawing.Size(46, 19)
        Me._PLCdvNoHEXText_1.TabIndex = 24
        Me._PLCdvNoHEXText_1.Text = "65535"
        Me._PLCdvNoHEXText_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_PLCdvNoHEXText_0
        '
        Me._PLCdvNoHEXText_0.AcceptsReturn = True
        Me._PLCdvNoHEXText_0.BackColor = System.Drawing.SystemColors.Window
        Me._PLCdvNoHEXText_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PLCdvNoHEXText_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._PLCdvNoHEXText_0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.PLCdvNoHEXText.SetIndex(Me._PLCdvNoHEXText_0, CType(0, Short))
        Me._PLCdvNoHEXText_0.Location = New System.Drawing.Point(290, 196)
        Me._PLCdvNoHEXText_0.MaxLength = 0
        Me._PLCdvNoHEXText_0.Name = "_PLCdvNoHEXText_0"
        Me._PLCdvNoHEXText_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PLCdvNoHEXText_0.Size = New System.Drawing.Size(46, 19)
        Me._PLCdvNoHEXText_0.TabIndex = 19
        Me._PLCdvNoHEXText_0.Text = "65535"
        Me._PLCdvNoHEXText_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IpAddTextPLC_3
        '
        Me._IpAddTextPLC_3.AcceptsReturn = True
        Me._IpAddTextPLC_3.BackColor = System.Drawing.SystemColors.Window
        Me._IpAddTextPLC_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IpAddTextPLC_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IpAddTextPLC_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IpAddTextPLC.SetIndex(Me._IpAddTextPLC_3, CType(3, Short))
        Me._IpAddTextPLC_3.Location = New System.Drawing.Point(216, 107)
        Me._IpAddTextPLC_3.MaxLength = 0
        Me._IpAddTextPLC_3.Name = "_IpAddTextPLC_3"
        Me._IpAddTextPLC_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IpAddTextPLC_3.Size = New System.Drawing.Size(32, 19)
        Me._IpAddTextPLC_3.TabIndex = 16
        Me._IpAddTextPLC_3.Text = "255"
        Me._IpAddTextPLC_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_IpAddTextPLC_2
        '
        Me._IpAddTextPLC_2.AcceptsReturn = True
        Me._IpAddTextPLC_2.BackColor = System.Drawing.SystemColors.Window
        Me._IpAddTextPLC_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IpAddTextPLC_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IpAddTextPLC_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IpAddTextPLC.SetIndex(Me._IpAddTextPLC_2, CType(2, Short))
        Me._IpAddTextPLC_2.Location = New System.Drawing.Point(176, 108)
        Me._IpAddTextPLC_2.MaxLength = 0
        Me._IpAddTextPLC_2.Name = "_IpAddTextPLC_2"
        Me._IpAddTextPLC_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IpAddTextPLC_2.Size = New System.Drawing.Size(32, 19)
        Me._IpAddTextPLC_2.TabIndex = 15
        Me._IpAddTextPLC_2.Text = "255"
        Me._IpAddTextPLC_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_IpAddTextPLC_1
        '
        Me._IpAddTextPLC_1.AcceptsReturn = True
        Me._IpAddTextPLC_1.BackColor = System.Drawing.SystemColors.Window
        Me._IpAddTextPLC_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IpAddTextPLC_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IpAddTextPLC_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IpAddTextPLC.SetIndex(Me._IpAddTextPLC_1, CType(1, Short))
        Me._IpAddTextPLC_1.Location = New System.Drawing.Point(137, 108)
        Me._IpAddTextPLC_1.MaxLength = 0
        Me._IpAddTextPLC_1.Name = "_IpAddTextPLC_1"
        Me._IpAddTextPLC_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IpAddTextPLC_1.Size = New System.Drawing.Size(32, 19)
        Me._IpAddTextPLC_1.TabIndex = 14
        Me._IpAddTextPLC_1.Text = "255"
        Me._IpAddTextPLC_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_IpAddTextPLC_0
        '
        Me._IpAddTextPLC_0.AcceptsReturn = True
        Me._IpAddTextPLC_0.BackColor = System.Drawing.SystemColors.Window
        Me._IpAddTextPLC_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IpAddTextPLC_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IpAddTextPLC_0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IpAddTextPLC.SetIndex(Me._IpAddTextPLC_0, CType(0, Short))
        Me._IpAddTextPLC_0.Location = New System.Drawing.Point(94, 108)
        Me._IpAddTextPLC_0.MaxLength = 0
        Me._IpAddTextPLC_0.Name = "_IpAddTextPLC_0"
        Me._IpAddTextPLC_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IpAddTextPLC_0.Size = New System.Drawing.Size(32, 19)
        Me._IpAddTextPLC_0.TabIndex = 13
        Me._IpAddTextPLC_0.Text = "255"
        Me._IpAddTextPLC_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text2
        '
        Me.Text2.AcceptsReturn = True
        Me.Text2.BackColor = System.Drawing.SystemColors.Window
        Me.Text2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text2.Location = New System.Drawing.Point(318, 108)
        Me.Text2.MaxLength = 0
        Me.Text2.Name = "Text2"
        Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text2.Size = New System.Drawing.Size(37, 19)
        Me.Text2.TabIndex = 4
        Me.Text2.Text = "65535"
        Me.Text2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Control
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text1.Location = New System.Drawing.Point(320, 46)
        Me.Text1.MaxLength = 0
        Me.Text1.Name = "Text1"
        Me.Text1.ReadOnly = True
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(37, 19)
        Me.Text1.TabIndex = 3
        Me.Text1.Text = "65535"
        Me.Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_PLCdvNoText_4
        '
        Me._PLCdvNoText_4.AcceptsReturn = True
        Me._PLCdvNoText_4.BackColor = System.Drawing.SystemColors.Window
        Me._PLCdvNoText_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PLCdvNoText_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PLCdvNoText_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._PLCdvNoText_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.PLCdvNoText.SetIndex(Me._PLCdvNoText_4, CType(4, Short))
        Me._PLCdvNoText_4.Location = New System.Drawing.Point(468, 282)
        Me._PLCdvNoText_4.MaxLength = 0
        Me._PLCdvNoText_4.Name = "_PLCdvNoText_4"
        Me._PLCdvNoText_4.ReadOnly = True
        Me._PLCdvNoText_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PLCdvNoText_4.Size = New System.Drawing.Size(62, 19)
        Me._PLCdvNoText_4.TabIndex = 39
        Me._PLCdvNoText_4.Text = "123456"
        Me._PLCdvNoText_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_PLCdvNoText_3
        '
        Me._PLCdvNoText_3.AcceptsReturn = True
        Me._PLCdvNoText_3.BackColor = System.Drawing.SystemColors.Window
        Me._PLCdvNoText_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PLCdvNoText_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PLCdvNoText_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._PLCdvNoText_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.PLCdvNoText.SetIndex(Me._PLCdvNoText_3, CType(3, Short))
        Me._PLCdvNoText_3.Location = New System.Drawing.Point(468, 260)
        Me._PLCdvNoText_3.MaxLength = 0
        Me._PLCdvNoText_3.Name = "_PLCdvNoText_3"
        Me._PLCdvNoText_3.ReadOnly = True
        Me._PLCdvNoText_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PLCdvNoText_3.Size = New System.Drawing.Size(62, 19)
        Me._PLCdvNoText_3.TabIndex = 34
        Me._PLCdvNoText_3.Text = "123456"
        Me._PLCdvNoText_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_PLCdvNoText_2
        '
        Me._PLCdvNoText_2.AcceptsReturn = True
        Me._PLCdvNoText_2.BackColor = System.Drawing.SystemColors.Window
        Me._PLCdvNoText_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PLCdvNoText_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PLCdvNoText_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._PLCdvNoText_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.PLCdvNoText.SetIndex(Me._PLCdvNoText_2, CType(2, Short))
        Me._PLCdvNoText_2.Location = New System.Drawing.Point(468, 239)
        Me._PLCdvNoText_2.MaxLength = 0
        Me._PLCdvNoText_2.Name = "_PLCdvNoText_2"
        Me._PLCdvNoText_2.ReadOnly = True
        Me._PLCdvNoText_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PLCdvNoText_2.Size = New System.Drawing.Size(62, 19)
        Me._PLCdvNoText_2.TabIndex = 29
        Me._PLCdvNoText_2.Text = "123456"
        Me._PLCdvNoText_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_PLCdvNoText_1
        '
        Me._PLCdvNoText_1.AcceptsReturn = True
        Me._PLCdvNoText_1.BackColor = System.Drawing.SystemColors.Window
        Me._PLCdvNoText_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PLCdvNoText_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PLCdvNoText_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._PLCdvNoText_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.PLCdvNoText.SetIndex(Me._PLCdvNoText_1, CType(1, Short))
        Me._PLCdvNoText_1.Location = New System.Drawing.Point(468, 217)
        Me._PLCdvNoText_1.MaxLength = 0
        Me._PLCdvNoText_1.Name = "_PLCdvNoText_1"
        Me._PLCdvNoText_1.ReadOnly = True
        Me._PLCdvNoText_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PLCdvNoText_1.Size = New System.Drawing.Size(62, 19)
        Me._PLCdvNoText_1.TabIndex = 23
        Me._PLCdvNoText_1.Text = "123456"
        Me._PLCdvNoText_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_PLCdvNoText_0
        '
        Me._PLCdvNoText_0.AcceptsReturn = True
        Me._PLCdvNoText_0.BackColor = System.Drawing.SystemColors.Window
        Me._PLCdvNoText_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PLCdvNoText_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._PLCdvNoText_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._PLCdvNoText_0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.PLCdvNoText.SetIndex(Me._PLCdvNoText_0, CType(0, Short))
        Me._PLCdvNoText_0.Location = New System.Drawing.Point(468, 196)
        Me._PLCdvNoText_0.MaxLength = 0
        Me._PLCdvNoText_0.Name = "_PLCdvNoText_0"
        Me._PLCdvNoText_0.ReadOnly = True
        Me._PLCdvNoText_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PLCdvNoText_0.Size = New System.Drawing.Size(62, 19)
        Me._PLCdvNoText_0.TabIndex = 18
        Me._PLCdvNoText_0.Text = "123456"
        Me._PLCdvNoText_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_SbNtMskText_2
        '
        Me._SbNtMskText_2.AcceptsReturn = True
        Me._SbNtMskText_2.BackColor = System.Drawing.SystemColors.Window
        Me._SbNtMskText_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._SbNtMskText_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._SbNtMskText_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.SbNtMskText.SetIndex(Me._SbNtMskText_2, CType(2, Short))
        Me._SbNtMskText_2.Location = New System.Drawing.Point(176, 68)
        Me._SbNtMskText_2.MaxLength = 0
        Me._SbNtMskText_2.Name = "_SbNtMskText_2"
        Me._SbNtMskText_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._SbNtMskText_2.Size = New System.Drawing.Size(33, 19)
        Me._SbNtMskText_2.TabIndex = 11
        Me._SbNtMskText_2.Text = "255"
        Me._SbNtMskText_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_IpAddText_3
        '
        Me._IpAddText_3.AcceptsReturn = True
        Me._IpAddText_3.BackColor = System.Drawing.SystemColors.Window
        Me._IpAddText_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IpAddText_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IpAddText_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IpAddText.SetIndex(Me._IpAddText_3, CType(3, Short))
        Me._IpAddText_3.Location = New System.Drawing.Point(216, 46)
        Me._IpAddText_3.MaxLength = 0
        Me._IpAddText_3.Name = "_IpAddText_3"
        Me._IpAddText_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IpAddText_3.Size = New System.Drawing.Size(33, 19)
        Me._IpAddText_3.TabIndex = 8
        Me._IpAddText_3.Text = "255"
        Me._IpAddText_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxINTVText
        '
        Me.TxINTVText.AcceptsReturn = True
        Me.TxINTVText.BackColor = System.Drawing.SystemColors.Window
        Me.TxINTVText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxINTVText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxINTVText.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TxINTVText.Location = New System.Drawing.Point(434, 79)
        Me.TxINTVText.MaxLength = 0
        Me.TxINTVText.Name = "TxINTVText"
        Me.TxINTVText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxINTVText.Size = New System.Drawing.Size(44, 19)
        Me.TxINTVText.TabIndex = 1
        Me.TxINTVText.Text = "60000"
        Me.TxINTVText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_SbNtMskText_1
        '
        Me._SbNtMskText_1.AcceptsReturn = True
        Me._SbNtMskText_1.BackColor = System.Drawing.SystemColors.Window
        Me._SbNtMskText_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._SbNtMskText_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._SbNtMskText_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.SbNtMskText.SetIndex(Me._SbNtMskText_1, CType(1, Short))
        Me._SbNtMskText_1.Location = New System.Drawing.Point(136, 68)
        Me._SbNtMskText_1.MaxLength = 0
        Me._SbNtMskText_1.Name = "_SbNtMskText_1"
        Me._SbNtMskText_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._SbNtMskText_1.Size = New System.Drawing.Size(33, 19)
        Me._SbNtMskText_1.TabIndex = 10
        Me._SbNtMskText_1.Text = "255"
        Me._SbNtMskText_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_SbNtMskText_0
        '
        Me._SbNtMskText_0.AcceptsReturn = True
        Me._SbNtMskText_0.BackColor = System.Drawing.SystemColors.Window
        Me._SbNtMskText_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._SbNtMskText_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._SbNtMskText_0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.SbNtMskText.SetIndex(Me._SbNtMskText_0, CType(0, Short))
        Me._SbNtMskText_0.Location = New System.Drawing.Point(94, 68)
        Me._SbNtMskText_0.MaxLength = 0
        Me._SbNtMskText_0.Name = "_SbNtMskText_0"
        Me._SbNtMskText_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._SbNtMskText_0.Size = New System.Drawing.Size(33, 19)
        Me._SbNtMskText_0.TabIndex = 9
        Me._SbNtMskText_0.Text = "255"
        Me._SbNtMskText_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_SbNtMskText_3
        '
        Me._SbNtMskText_3.AcceptsReturn = True
        Me._SbNtMskText_3.BackColor = System.Drawing.SystemColors.Window
        Me._SbNtMskText_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._SbNtMskText_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._SbNtMskText_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.SbNtMskText.SetIndex(Me._SbNtMskText_3, CType(3, Short))
        Me._SbNtMskText_3.Location = New System.Drawing.Point(216, 68)
        Me._SbNtMskText_3.MaxLength = 0
        Me._SbNtMskText_3.Name = "_SbNtMskText_3"
        Me._SbNtMskText_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._SbNtMskText_3.Size = New System.Drawing.Size(33, 19)
        Me._SbNtMskText_3.TabIndex = 12
        Me._SbNtMskText_3.Text = "255"
        Me._SbNtMskText_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_IpAddText_2
        '
        Me._IpAddText_2.AcceptsReturn = True
        Me._IpAddText_2.BackColor = System.Drawing.SystemColors.Window
        Me._IpAddText_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IpAddText_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IpAddText_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IpAddText.SetIndex(Me._IpAddText_2, CType(2, Short))
        Me._IpAddText_2.Location = New System.Drawing.Point(176, 46)
        Me._IpAddText_2.MaxLength = 0
        Me._IpAddText_2.Name = "_IpAddText_2"
        Me._IpAddText_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IpAddText_2.Size = New System.Drawing.Size(33, 19)
        Me._IpAddText_2.TabIndex = 7
        Me._IpAddText_2.Text = "255"
        Me._IpAddText_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_IpAddText_1
        '
        Me._IpAddText_1.AcceptsReturn = True
        Me._IpAddText_1.BackColor = System.Drawing.SystemColors.Window
        Me._IpAddText_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IpAddText_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IpAddText_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IpAddText.SetIndex(Me._IpAddText_1, CType(1, Short))
        Me._IpAddText_1.Location = New System.Drawing.Point(136, 46)
        Me._IpAddText_1.MaxLength = 0
        Me._IpAddText_1.Name = "_IpAddText_1"
        Me._IpAddText_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IpAddText_1.Size = New System.Drawing.Size(32, 19)
        Me._IpAddText_1.TabIndex = 6
        Me._IpAddText_1.Text = "255"
        Me._IpAddText_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_IpAddText_0
        '
        Me._IpAddText_0.AcceptsReturn = True
        Me._IpAddText_0.BackColor = System.Drawing.SystemColors.Window
        Me._IpAddText_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IpAddText_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IpAddText_0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IpAddText.SetIndex(Me._IpAddText_0, CType(0, Short))
        Me._IpAddText_0.Location = New System.Drawing.Point(94, 46)
        Me._IpAddText_0.MaxLength = 0
        Me._IpAddText_0.Name = "_IpAddText_0"
        Me._IpAddText_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IpAddText_0.Size = New System.Drawing.Size(33, 19)
        Me._IpAddText_0.TabIndex = 5
        Me._IpAddText_0.Text = "255"
        Me._IpAddText_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HnENTBt
        '
        Me.HnENTBt.BackColor = System.Drawing.SystemColors.Control
        Me.HnENTBt.Cursor = System.Windows.Forms.Cursors.Default
        Me.HnENTBt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HnENTBt.Location = New System.Drawing.Point(420, 29)
        Me.HnENTBt.Name = "HnENTBt"
        Me.HnENTBt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HnENTBt.Size = New System.Drawing.Size(85, 33)
        Me.HnENTBt.TabIndex = 0
        Me.HnENTBt.Text = "登録"
        Me.HnENTBt.UseVisualStyleBackColor = False
        '
        '_Label1_22
        '
        Me._Label1_22.BackColor = System.Drawing.Color.Transparent
        Me._Label1_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_22.ForeColor = System.Drawing.Color.Black
        Me.Label1.SetIndex(Me._Label1_22, CType(22, Short))
        Me._Label1_22.Location = New System.Drawing.Point(336, 314)
        Me._Label1_22.Name = "_Label1_22"
        Me._Label1_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_22.Size = New System.Drawing.Size(89, 18)
        Me._Label1_22.TabIndex = 74
        Me._Label1_22.Text = "相手ノード番号"
        Me._Label1_22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_21
        '
        Me._Label1_21.BackColor = System.Drawing.Color.Transparent
        Me._Label1_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_21.ForeColor = System.Drawing.Color.Black
        Me.Label1.SetIndex(Me._Label1_21, CType(21, Short))
        Me._Label1_21.Location = New System.Drawing.Point(200, 316)
        Me._Label1_21.Name = "_Label1_21"
        Me._Label1_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_21.Size = New System.Drawing.Size(81, 18)
        Me._Label1_21.TabIndex = 73
        Me._Label1_21.Text = "自局ノード番号"
        Me._Label1_21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_19
        '
        Me._Label1_19.BackColor = System.Drawing.Color.Transparent
        Me._Label1_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_19.ForeColor = System.Drawing.Color.Black
        Me.Label1.SetIndex(Me._Label1_19, CType(19, Short))
        Me._Label1_19.Location = New System.Drawing.Point(72, 316)
        Me._Label1_19.Name = "_Label1_19"
        Me._Label1_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_19.Size = New System.Drawing.Size(73, 18)
        Me._Label1_19.TabIndex = 72
        Me._Label1_19.Text = "リトライ回数"
        Me._Label1_19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(366, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(168, 57)
        Me.Label8.TabIndex = 70
        '
        '_Label1_20
        '
        Me._Label1_20.BackColor = System.Drawing.Color.Transparent
        Me._Label1_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_20.ForeColor = System.Drawing.Color.Black
        Me.Label1.SetIndex(Me._Label1_20, CType(20, Short))
        Me._Label1_20.Location = New System.Drawing.Point(56, 160)
        Me._Label1_20.Name = "_Label1_20"
        Me._Label1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_20.Size = New System.Drawing.Size(87, 18)
        Me._Label1_20.TabIndex = 68
        Me._Label1_20.Text = "コマンドレジスタ"
        Me._Label1_20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(109, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(87, 14)
        Me.Label7.TabIndex = 67
        Me.Label7.Text = "ﾌﾟﾛﾄｺﾙ選択"
        '
        '_Label1_18
        '
        Me._Label1_18.BackColor = System.Drawing.Color.Transparent
        Me._Label1_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_18.ForeColor = System.Drawing.Color.Black
        Me.Label1.SetIndex(Me._Label1_18, CType(18, Short))
        Me._Label1_18.Location = New System.Drawing.Point(264, 65)
        Me._Label1_18.Name = "_Label1_18"
        Me._Label1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_18.Size = New System.Drawing.Size(69, 18)
        Me._Label1_18.TabIndex = 66
        Me._Label1_18.Text = "（ 固定 ）"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(372, 107)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(158, 16)
        Me.Label5.TabIndex = 65
        Me.Label5.Text = "タイムアウト 　　        ×250ms"
        '
        '_Label1_17
        '
        Me._Label1_17.BackColor = System.Drawing.Color.Transparent
        Me._Label1_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_17.ForeColor = System.Drawing.Color.Black
        Me.Label1.SetIndex(Me._Label1_17, CType(17, Short))
        Me._Label1_17.Location = New System.Drawing.Point(389, 180)
        Me._Label1_17.Name = "_Label1_17"
        Me._Label1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_17.Size = New System.Drawing.Size(66, 22)
        Me._Label1_17.TabIndex = 64
        Me._Label1_17.Text = "設定へ転送"
        '
        '_Label1_16
        '
        Me._Label1_16.BackColor = System.Drawing.Color.Transparent
        Me._Label1_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_16.ForeColor = System.Drawing.Color.Black
        Me.Label1.SetIndex(Me._Label1_16, CType(16, Short))
        Me._Label1_16.Location = New System.Drawing.Point(286, 181)
        Me._Label1_16.Name = "_Label1_16"
        Me._Label1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_16.Size = New System.Drawing.Size(96, 16)
        Me._Label1_16.TabIndex = 63
        Me._Label1_16.Text = "入力(10進,16進)"
        '
        '_Label1_15
        '
        Me._Label1_15.BackColor = System.Drawing.Color.Transparent
        Me._Label1_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_15.ForeColor = System.Drawing.Color.Black
        Me.Label1.SetIndex(Me._Label1_15, CType(15, Short))
        Me._Label1_15.Location = New System.Drawing.Point(470, 180)
        Me._Label1_15.Name = "_Label1_15"
        Me._Label1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_15.Size = New System.Drawing.Size(64, 16)
        Me._Label1_15.TabIndex = 62
        Me._Label1_15.Text = "設定(10進)"
        '
        '_Label1_14
        '
        Me._Label1_14.BackColor = System.Drawing.Color.Transparent
        Me._Label1_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_14.ForeColor = System.Drawing.Color.Black
        Me.Label1.SetIndex(Me._Label1_14, CType(14, Short))
        Me._Label1_14.Location = New System.Drawing.Point(261, 112)
        Me._Label1_14.Name = "_Label1_14"
        Me._Label1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_14.Size = New System.Drawing.Size(69, 18)
        Me._Label1_14.TabIndex = 61
        Me._Label1_14.Text = "ポート番号"
        '
        '_Label1_13
        '
        Me._Label1_13.BackColor = System.Drawing.Color.Transparent
        Me._Label1_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_13.ForeColor = System.Drawing.Color.Black
        Me.Label1.SetIndex(Me._Label1_13, CType(13, Short))
        Me._Label1_13.Location = New System.Drawing.Point(39, 112)
        Me._Label1_13.Name = "_Label1_13"
        Me._Label1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_13.Size = New System.Drawing.Size(59, 16)
        Me._Label1_13.TabIndex = 59
        Me._Label1_13.Text = "IPアドレス"
        '
        '_Label1_12
        '
        Me._Label1_12.BackColor = System.Drawing.Color.Transparent
        Me._Label1_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_12.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_12.ForeColor = System.Drawing.Color.Black
        Me.Label1.SetIndex(Me._Label1_12, CType(12, Short))
        Me._Label1_12.Location = New System.Drawing.Point(129, 105)
        Me._Label1_12.Name = "_Label1_12"
        Me._Label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_12.Size = New System.Drawing.Size(112, 20)
        Me._Label1_12.TabIndex = 58
        Me._Label1_12.Text = "．  ．  ．"
        '
        '_Label1_11
        '
        Me._Label1_11.BackColor = System.Drawing.Color.Transparent
        Me._Label1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_11.ForeColor = System.Drawing.Color.Black
        Me.Label1.SetIndex(Me._Label1_11, CType(11, Short))
        Me._Label1_11.Location = New System.Drawing.Point(264, 50)
        Me._Label1_11.Name = "_Label1_11"
        Me._Label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_11.Size = New System.Drawing.Size(69, 18)
        Me._Label1_11.TabIndex = 57
        Me._Label1_11.Text = "ポート番号"
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(239, 339)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(97, 32)
        Me.Image1.TabIndex = 78
        Me.Image1.TabStop = False
        '
        '_Label1_10
        '
        Me._Label1_10.BackColor = System.Drawing.Color.Transparent
        Me._Label1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_10.ForeColor = System.Drawing.Color.Black
        Me.Label1.SetIndex(Me._Label1_10, CType(10, Short))
        Me._Label1_10.Location = New System.Drawing.Point(8, 288)
        Me._Label1_10.Name = "_Label1_10"
        Me._Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_10.Size = New System.Drawing.Size(137, 18)
        Me._Label1_10.TabIndex = 55
        Me._Label1_10.Text = "コマンドレジスタ"
        Me._Label1_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_9
        '
        Me._Label1_9.BackColor = System.Drawing.Color.Transparent
        Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_9.ForeColor = System.Drawing.Color.Black
        Me.Label1.SetIndex(Me._Label1_9, CType(9, Short))
        Me._Label1_9.Location = New System.Drawing.Point(5, 264)
        Me._Label1_9.Name = "_Label1_9"
        Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_9.Size = New System.Drawing.Size(140, 18)
        Me._Label1_9.TabIndex = 54
        Me._Label1_9.Text = "システムレジスタ"
        Me._Label1_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_8
        '
        Me._Label1_8.BackColor = System.Drawing.Color.Transparent
        Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_8.ForeColor = System.Drawing.Color.Black
        Me.Label1.SetIndex(Me._Label1_8, CType(8, Short))
        Me._Label1_8.Location = New System.Drawing.Point(10, 240)
        Me._Label1_8.Name = "_Label1_8"
        Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_8.Size = New System.Drawing.Size(135, 18)
        Me._Label1_8.TabIndex = 53
        Me._Label1_8.Text = "多重送信データ"
        Me._Label1_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_7
        '
        Me._Label1_7.BackColor = System.Drawing.Color.Transparent
        Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_7.ForeColor = System.Drawing.Color.Black
        Me.Label1.SetIndex(Me._Label1_7, CType(7, Short))
        Me._Label1_7.Location = New System.Drawing.Point(8, 220)
        Me._Label1_7.Name = "_Label1_7"
        Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_7.Size = New System.Drawing.Size(138, 18)
        Me._Label1_7.TabIndex = 52
        Me._Label1_7.Text = "多重受信データ/異常来歴"
        Me._Label1_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_6
        '
        Me._Label1_6.BackColor = System.Drawing.Color.Transparent
        Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_6.ForeColor = System.Drawing.Color.Black
        Me.Label1.SetIndex(Me._Label1_6, CType(6, Short))
        Me._Label1_6.Location = New System.Drawing.Point(362, 158)
        Me._Label1_6.Name = "_Label1_6"
        Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_6.Size = New System.Drawing.Size(99, 16)
        Me._Label1_6.TabIndex = 51
        Me._Label1_6.Text = "開始デバイス番号"
        '
        '_Label1_5
        '
        Me._Label1_5.BackColor = System.Drawing.Color.Transparent
        Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_5.ForeColor = System.Drawing.Color.Black
        Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
        Me._Label1_5.Location = New System.Drawing.Point(180, 196)
        Me._Label1_5.Name = "_Label1_5"
        Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_5.Size = New System.Drawing.Size(48, 22)
        Me._Label1_5.TabIndex = 50
        Me._Label1_5.Text = "デバイス"
        '
        '_Label1_4
        '
        Me._Label1_4.BackColor = System.Drawing.Color.Transparent
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.ForeColor = System.Drawing.Color.Black
        Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
        Me._Label1_4.Location = New System.Drawing.Point(56, 201)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(89, 18)
        Me._Label1_4.TabIndex = 49
        Me._Label1_4.Text = "ステータス情報"
        Me._Label1_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(3, 142)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(537, 167)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "PLC設定"
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.Color.Transparent
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_2.ForeColor = System.Drawing.Color.Black
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(130, 48)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(112, 20)
        Me._Label1_2.TabIndex = 47
        Me._Label1_2.Text = "．  ．  ．"
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.Color.Transparent
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_3.ForeColor = System.Drawing.Color.Black
        Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
        Me._Label1_3.Location = New System.Drawing.Point(130, 68)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(106, 20)
        Me._Label1_3.TabIndex = 46
        Me._Label1_3.Text = "．  ．  ．"
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.Color.Transparent
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.ForeColor = System.Drawing.Color.Black
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(10, 70)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(106, 18)
        Me._Label1_1.TabIndex = 45
        Me._Label1_1.Text = "サブネットマスク"
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.Color.Transparent
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.ForeColor = System.Drawing.Color.Black
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(40, 49)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(59, 16)
        Me._Label1_0.TabIndex = 44
        Me._Label1_0.Text = "IPアドレス"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(372, 83)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(142, 12)
        Me.Label6.TabIndex = 43
        Me.Label6.Text = "送信間隔                ms"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(8, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(356, 58)
        Me.Label3.TabIndex = 56
        Me.Label3.Text = " 多重ユニット"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(8, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(356, 37)
        Me.Label4.TabIndex = 60
        Me.Label4.Text = " PLC"
        '
        'ParDtCoLb
        '
        Me.ParDtCoLb.BackColor = System.Drawing.Color.Transparent
        Me.ParDtCoLb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ParDtCoLb.Cursor = System.Windows.Forms.Cursors.Default
        Me.ParDtCoLb.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ParDtCoLb.Location = New System.Drawing.Point(4, 0)
        Me.ParDtCoLb.Name = "ParDtCoLb"
        Me.ParDtCoLb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ParDtCoLb.Size = New System.Drawing.Size(537, 137)
        Me.ParDtCoLb.TabIndex = 26
        Me.ParDtCoLb.Text = " Ethernet 通信設定"
        '
        'frmEtherPal
        '
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(545, 375)
        Me.Controls.Add(Me.TxINTVText)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.EthPROComb)
        Me.Controls.Add(Me.MateNodeText)
        Me.Controls.Add(Me.MyNodeText)
        Me.Controls.Add(Me.RetryNMBText)
        Me.Controls.Add(Me._PLCCOmComb_5)
        Me.Controls.Add(Me._PLCDvsetBtn_4)
        Me.Controls.Add(Me._DecChgBtn_4)
        Me.Controls.Add(Me._PLCDvsetBtn_3)
        Me.Controls.Add(Me._DecChgBtn_3)
        Me.Controls.Add(Me._PLCDvsetBtn_2)
        Me.Controls.Add(Me._DecChgBtn_2)
        Me.Controls.Add(Me._PLCDvsetBtn_1)
        Me.Controls.Add(Me._DecChgBtn_1)
        Me.Controls.Add(Me._PLCDvsetBtn_0)
        Me.Controls.Add(Me._DecChgBtn_0)
        Me.Controls.Add(Me._PLCdvNoHEXText_4)
        Me.Controls.Add(Me._PLCdvNoHEXText_3)
        Me.Controls.Add(Me._PLCdvNoHEXText_2)
        Me.Controls.Add(Me._PLCdvNoHEXText_1)
        Me.Controls.Add(Me._PLCdvNoHEXText_0)
        Me.Controls.Add(Me._IpAddTextPLC_3)
        Me.Controls.Add(Me._IpAddTextPLC_2)
        Me.Controls.Add(Me._IpAddTextPLC_1)
        Me.Controls.Add(Me._IpAddTextPLC_0)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me._PLCdvNoText_4)
        Me.Controls.Add(Me._PLCdvNoText_3)
        Me.Controls.Add(Me._PLCdvNoText_2)
        Me.Controls.Add(Me._PLCdvComb_4)
        Me.Controls.Add(Me._PLCdvComb_3)
        Me.Controls.Add(Me._PLCdvComb_2)
        Me.Controls.Add(Me._PLCdvNoText_1)
        Me.Controls.Add(Me._PLCdvComb_1)
        Me.Controls.Add(Me._PLCdvNoText_0)
        Me.Controls.Add(Me._PLCdvComb_0)
        Me.Controls.Add(Me._SbNtMskText_2)
        Me.Controls.Add(Me._IpAddText_3)
        Me.Controls.Add(Me._SbNtMskText_1)
        Me.Controls.Add(Me._SbNtMskText_0)
        Me.Controls.Add(Me._SbNtMskText_3)
        Me.Controls.Add(Me._IpAddText_2)
        Me.Controls.Add(Me._IpAddText_1)
        Me.Controls.Add(Me._IpAddText_0)
        Me.Controls.Add(Me.HnENTBt)
        Me.Controls.Add(Me._Label1_22)
        Me.Controls.Add(Me._Label1_21)
        Me.Controls.Add(Me._Label1_19)
        Me.Controls.Add(Me._Label1_20)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me._Label1_18)
        Me.Controls.Add(Me._Label1_17)
        Me.Controls.Add(Me._Label1_16)
        Me.Controls.Add(Me._Label1_15)
        Me.Controls.Add(Me._Label1_14)
        Me.Controls.Add(Me._Label1_13)
        Me.Controls.Add(Me._Label1_12)
        Me.Controls.Add(Me._Label1_11)
        Me.Controls.Add(Me.Image1)
        Me.Controls.Add(Me._Label1_10)
        Me.Controls.Add(Me._Label1_9)
        Me.Controls.Add(Me._Label1_8)
        Me.Controls.Add(Me._Label1_7)
        Me.Controls.Add(Me._Label1_6)
        Me.Controls.Add(Me._Label1_5)
        Me.Controls.Add(Me._Label1_4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me._Label1_2)
        Me.Controls.Add(Me._Label1_3)
        Me.Controls.Add(Me._Label1_1)
        Me.Controls.Add(Me._Label1_0)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ParDtCoLb)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 38)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEtherPal"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ethernet通信、PLC設定"
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DecChgBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IpAddText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IpAddTextPLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PLCCOmComb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PLCDvsetBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PLCdvComb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PLCdvNoHEXText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PLCdvNoText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SbNtMskText, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
