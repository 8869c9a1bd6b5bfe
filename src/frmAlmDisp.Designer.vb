<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAlmDisp
#Region "Windows フォーム デザイナーで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは、Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'Form は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents AlmCLRBtn As System.Windows.Forms.Button
	Public WithEvents _Check1_11 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_10 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_9 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_8 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_7 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_6 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_5 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_4 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_3 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_2 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_1 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_0 As System.Windows.Forms.CheckBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Image2 As System.Windows.Forms.PictureBox
	Public WithEvents _Label4_1 As System.Windows.Forms.Label
	Public WithEvents _Label4_0 As System.Windows.Forms.Label
	Public WithEvents Image1 As System.Windows.Forms.PictureBox
	Public WithEvents _NowIjou_11 As System.Windows.Forms.Label
	Public WithEvents _NowIjou_10 As System.Windows.Forms.Label
	Public WithEvents _NowIjou_9 As System.Windows.Forms.Label
	Public WithEvents _IjouRai_4 As System.Windows.Forms.Label
	Public WithEvents _IjouRai_3 As System.Windows.Forms.Label
	Public WithEvents _IjouRai_2 As System.Windows.Forms.Label
	Public WithEvents _IjouRai_1 As System.Windows.Forms.Label
	Public WithEvents _IjouRai_0 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents _Label1_9 As System.Windows.Forms.Label
	Public WithEvents _NowIjou_8 As System.Windows.Forms.Label
	Public WithEvents _NowIjou_7 As System.Windows.Forms.Label
	Public WithEvents _NowIjou_6 As System.Windows.Forms.Label
	Public WithEvents _NowIjou_5 As System.Windows.Forms.Label
	Public WithEvents _NowIjou_4 As System.Windows.Forms.Label
	Public WithEvents _NowIjou_3 As System.Windows.Forms.Label
	Public WithEvents _NowIjou_1 As System.Windows.Forms.Label
	Public WithEvents _NowIjou_0 As System.Windows.Forms.Label
	Public WithEvents _NowIjou_2 As System.Windows.Forms.Label
	Public WithEvents ParDtCoLb As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Check1 As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents IjouRai As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label4 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents NowIjou As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更してください。  コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAlmDisp))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.AlmCLRBtn = New System.Windows.Forms.Button
		Me._Check1_11 = New System.Windows.Forms.CheckBox
		Me._Check1_10 = New System.Windows.Forms.CheckBox
		Me._Check1_9 = New System.Windows.Forms.CheckBox
		Me._Check1_8 = New System.Windows.Forms.CheckBox
		Me._Check1_7 = New System.Windows.Forms.CheckBox
		Me._Check1_6 = New System.Windows.Forms.CheckBox
		Me._Check1_5 = New System.Windows.Forms.CheckBox
		Me._Check1_4 = New System.Windows.Forms.CheckBox
		Me._Check1_3 = New System.Windows.Forms.CheckBox
		Me._Check1_2 = New System.Windows.Forms.CheckBox
		Me._Check1_1 = New System.Windows.Forms.CheckBox
		Me._Check1_0 = New System.Windows.Forms.CheckBox
		Me.Command1 = New System.Windows.Forms.Button
		Me.Image2 = New System.Windows.Forms.PictureBox
		Me._Label4_1 = New System.Windows.Forms.Label
		Me._Label4_0 = New System.Windows.Forms.Label
		Me.Image1 = New System.Windows.Forms.PictureBox
		Me._NowIjou_11 = New System.Windows.Forms.Label
		Me._NowIjou_10 = New System.Windows.Forms.Label
		Me._NowIjou_9 = New System.Windows.Forms.Label
		Me._IjouRai_4 = New System.Windows.Forms.Label
		Me._IjouRai_3 = New System.Windows.Forms.Label
		Me._IjouRai_2 = New System.Windows.Forms.Label
		Me._IjouRai_1 = New System.Windows.Forms.Label
		Me._IjouRai_0 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me._Label1_9 = New System.Windows.Forms.Label
		Me._NowIjou_8 = New System.Windows.Forms.Label
		Me._NowIjou_7 = New System.Windows.Forms.Label
		Me._NowIjou_6 = New System.Windows.Forms.Label
		Me._NowIjou_5 = New System.Windows.Forms.Label
		Me._NowIjou_4 = New System.Windows.Forms.Label
		Me._NowIjou_3 = New System.Windows.Forms.Label
		Me._NowIjou_1 = New System.Windows.Forms.Label
		Me._NowIjou_0 = New System.Windows.Forms.Label
		Me._NowIjou_2 = New System.Windows.Forms.Label
		Me.ParDtCoLb = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Check1 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.IjouRai = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.NowIjou = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Check1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IjouRai, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NowIjou, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'AlmCLRBtn
		'
		Me.AlmCLRBtn.BackColor = System.Drawing.SystemColors.Control
		Me.AlmCLRBtn.Cursor = System.Windows.Forms.Cursors.Default
		Me.AlmCLRBtn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.AlmCLRBtn.Location = New System.Drawing.Point(503, 160)
		Me.AlmCLRBtn.Name = "AlmCLRBtn"
		Me.AlmCLRBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AlmCLRBtn.Size = New System.Drawing.Size(122, 32)
		Me.AlmCLRBtn.TabIndex = 36
		Me.AlmCLRBtn.Text = "異常来歴消去"
		Me.AlmCLRBtn.UseVisualStyleBackColor = False
		Me.AlmCLRBtn.Visible = False
		'
		'_Check1_11
		'
		Me._Check1_11.BackColor = System.Drawing.Color.White
		Me._Check1_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_11, CType(11, Short))
		Me._Check1_11.Location = New System.Drawing.Point(12, 244)
		Me._Check1_11.Name = "_Check1_11"
		Me._Check1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_11.Size = New System.Drawing.Size(12, 14)
		Me._Check1_11.TabIndex = 11
		Me._Check1_11.UseVisualStyleBackColor = False
		Me._Check1_11.Visible = False
		'
		'_Check1_10
		'
		Me._Check1_10.BackColor = System.Drawing.Color.White
		Me._Check1_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_10, CType(10, Short))
		Me._Check1_10.Location = New System.Drawing.Point(12, 225)
		Me._Check1_10.Name = "_Check1_10"
		Me._Check1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_10.Size = New System.Drawing.Size(12, 14)
		Me._Check1_10.TabIndex = 10
		Me._Check1_10.UseVisualStyleBackColor = False
		Me._Check1_10.Visible = False
		'
		'_Check1_9
		'
		Me._Check1_9.BackColor = System.Drawing.Color.White
		Me._Check1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_9, CType(9, Short))
		Me._Check1_9.Location = New System.Drawing.Point(12, 206)
		Me._Check1_9.Name = "_Check1_9"
		Me._Check1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_9.Size = New System.Drawing.Size(11, 14)
		Me._Check1_9.TabIndex = 9
		Me._Check1_9.UseVisualStyleBackColor = False
		Me._Check1_9.Visible = False
		'
		'_Check1_8
		'
		Me._Check1_8.BackColor = System.Drawing.Color.White
		Me._Check1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_8, CType(8, Short))
		Me._Check1_8.Location = New System.Drawing.Point(12, 186)
		Me._Check1_8.Name = "_Check1_8"
		Me._Check1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_8.Size = New System.Drawing.Size(11, 14)
		Me._Check1_8.TabIndex = 8
		Me._Check1_8.UseVisualStyleBackColor = False
		Me._Check1_8.Visible = False
		'
		'_Check1_7
		'
		Me._Check1_7.BackColor = System.Drawing.Color.White
		Me._Check1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_7, CType(7, Short))
		Me._Check1_7.Location = New System.Drawing.Point(12, 167)
		Me._Check1_7.Name = "_Check1_7"
		Me._Check1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_7.Size = New System.Drawing.Size(11, 13)
		Me._Check1_7.TabIndex = 7
		Me._Check1_7.UseVisualStyleBackColor = False
		Me._Check1_7.Visible = False
		'
		'_Check1_6
		'
		Me._Check1_6.BackColor = System.Drawing.Color.White
		Me._Check1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_6, CType(6, Short))
		Me._Check1_6.Location = New System.Drawing.Point(12, 149)
		Me._Check1_6.Name = "_Check1_6"
		Me._Check1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_6.Size = New System.Drawing.Size(11, 12)
		Me._Check1_6.TabIndex = 6
		Me._Check1_6.UseVisualStyleBackColor = False
		Me._Check1_6.Visible = False
		'
		'_Check1_5
		'
		Me._Check1_5.BackColor = System.Drawing.Color.White
		Me._Check1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_5, CType(5, Short))
		Me._Check1_5.Location = New System.Drawing.Point(12, 129)
		Me._Check1_5.Name = "_Check1_5"
		Me._Check1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_5.Size = New System.Drawing.Size(11, 13)
		Me._Check1_5.TabIndex = 5
		Me._Check1_5.UseVisualStyleBackColor = False
		Me._Check1_5.Visible = False
		'
		'_Check1_4
		'
		Me._Check1_4.BackColor = System.Drawing.Color.White
		Me._Check1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_4, CType(4, Short))
		Me._Check1_4.Location = New System.Drawing.Point(12, 110)
		Me._Check1_4.Name = "_Check1_4"
		Me._Check1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_4.Size = New System.Drawing.Size(12, 13)
		Me._Check1_4.TabIndex = 4
		Me._Check1_4.UseVisualStyleBackColor = False
		Me._Check1_4.Visible = False
		'
		'_Check1_3
		'
		Me._Check1_3.BackColor = System.Drawing.Color.White
		Me._Check1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_3, CType(3, Short))
		Me._Check1_3.Location = New System.Drawing.Point(12, 90)
		Me._Check1_3.Name = "_Check1_3"
		Me._Check1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_3.Size = New System.Drawing.Size(11, 14)
		Me._Check1_3.TabIndex = 3
		Me._Check1_3.UseVisualStyleBackColor = False
		Me._Check1_3.Visible = False
		'
		'_Check1_2
		'
		Me._Check1_2.BackColor = System.Drawing.Color.White
		Me._Check1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_2, CType(2, Short))
		Me._Check1_2.Location = New System.Drawing.Point(12, 71)
		Me._Check1_2.Name = "_Check1_2"
		Me._Check1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_2.Size = New System.Drawing.Size(11, 14)
		Me._Check1_2.TabIndex = 2
		Me._Check1_2.UseVisualStyleBackColor = False
		Me._Check1_2.Visible = False
		'
		'_Check1_1
		'
		Me._Check1_1.BackColor = System.Drawing.Color.White
		Me._Check1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_1, CType(1, Short))
		Me._Check1_1.Location = New System.Drawing.Point(12, 52)
		Me._Check1_1.Name = "_Check1_1"
		Me._Check1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_1.Size = New System.Drawing.Size(12, 14)
		Me._Check1_1.TabIndex = 1
		Me._Check1_1.UseVisualStyleBackColor = False
		Me._Check1_1.Visible = False
		'
		'_Check1_0
		'
		Me._Check1_0.BackColor = System.Drawing.Color.White
		Me._Check1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_0, CType(0, Short))
		Me._Check1_0.Location = New System.Drawing.Point(12, 32)
		Me._Check1_0.Name = "_Check1_0"
		Me._Check1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_0.Size = New System.Drawing.Size(12, 14)
		Me._Check1_0.TabIndex = 0
		Me._Check1_0.UseVisualStyleBackColor = False
		Me._Check1_0.Visible = False
		'
		'Command1
		'
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(345, 160)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(122, 32)
		Me.Command1.TabIndex = 12
		Me.Command1.Text = "閉じる"
		Me.Command1.UseVisualStyleBackColor = False
		'
		'Image2
		'
		Me.Image2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image2.Image = CType(resources.GetObject("Image2.Image"), System.Drawing.Image)
		Me.Image2.Location = New System.Drawing.Point(326, 43)
		Me.Image2.Name = "Image2"
		Me.Image2.Size = New System.Drawing.Size(15, 70)
		Me.Image2.TabIndex = 37
		Me.Image2.TabStop = False
		'
		'_Label4_1
		'
		Me._Label4_1.BackColor = System.Drawing.Color.Transparent
		Me._Label4_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label4.SetIndex(Me._Label4_1, CType(1, Short))
		Me._Label4_1.Location = New System.Drawing.Point(324, 117)
		Me._Label4_1.Name = "_Label4_1"
		Me._Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_1.Size = New System.Drawing.Size(20, 20)
		Me._Label4_1.TabIndex = 35
		Me._Label4_1.Text = "旧"
		Me._Label4_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label4_0
		'
		Me._Label4_0.BackColor = System.Drawing.Color.Transparent
		Me._Label4_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label4.SetIndex(Me._Label4_0, CType(0, Short))
		Me._Label4_0.Location = New System.Drawing.Point(324, 29)
		Me._Label4_0.Name = "_Label4_0"
		Me._Label4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_0.Size = New System.Drawing.Size(20, 20)
		Me._Label4_0.TabIndex = 34
		Me._Label4_0.Text = "新"
		Me._Label4_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Image1
		'
		Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
		Me.Image1.Location = New System.Drawing.Point(442, 233)
		Me.Image1.Name = "Image1"
		Me.Image1.Size = New System.Drawing.Size(97, 32)
		Me.Image1.TabIndex = 38
		Me.Image1.TabStop = False
		'
		'_NowIjou_11
		'
		Me._NowIjou_11.BackColor = System.Drawing.SystemColors.Control
		Me._NowIjou_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._NowIjou_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._NowIjou_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.NowIjou.SetIndex(Me._NowIjou_11, CType(11, Short))
		Me._NowIjou_11.Location = New System.Drawing.Point(9, 242)
		Me._NowIjou_11.Name = "_NowIjou_11"
		Me._NowIjou_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._NowIjou_11.Size = New System.Drawing.Size(296, 17)
		Me._NowIjou_11.TabIndex = 32
		Me._NowIjou_11.Text = "　　Ｅ４２ ＲＳ４８５通信異常"
		'
		'_NowIjou_10
		'
		Me._NowIjou_10.BackColor = System.Drawing.SystemColors.Control
		Me._NowIjou_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._NowIjou_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._NowIjou_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.NowIjou.SetIndex(Me._NowIjou_10, CType(10, Short))
		Me._NowIjou_10.Location = New System.Drawing.Point(9, 223)
		Me._NowIjou_10.Name = "_NowIjou_10"
		Me._NowIjou_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._NowIjou_10.Size = New System.Drawing.Size(296, 17)
		Me._NowIjou_10.TabIndex = 31
		Me._NowIjou_10.Text = "　　Ｅ４１ ＲＳ４２２通信異常"
		'
		'_NowIjou_9
		'
		Me._NowIjou_9.BackColor = System.Drawing.SystemColors.Control
		Me._NowIjou_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._NowIjou_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._NowIjou_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.NowIjou.SetIndex(Me._NowIjou_9, CType(9, Short))
		Me._NowIjou_9.Location = New System.Drawing.Point(9, 204)
		Me._NowIjou_9.Name = "_NowIjou_9"
		Me._NowIjou_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._NowIjou_9.Size = New System.Drawing.Size(296, 17)
		Me._NowIjou_9.TabIndex = 30
		Me._NowIjou_9.Text = "　　Ｅ３１ ＵＳＢ通信異常"
		'
		'_IjouRai_4
		'
		Me._IjouRai_4.BackColor = System.Drawing.SystemColors.Control
		Me._IjouRai_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._IjouRai_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._IjouRai_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IjouRai.SetIndex(Me._IjouRai_4, CType(4, Short))
		Me._IjouRai_4.Location = New System.Drawing.Point(347, 112)
		Me._IjouRai_4.Name = "_IjouRai_4"
		Me._IjouRai_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IjouRai_4.Size = New System.Drawing.Size(300, 18)
		Me._IjouRai_4.TabIndex = 29
		Me._IjouRai_4.Text = "5"
		'
		'_IjouRai_3
		'
		Me._IjouRai_3.BackColor = System.Drawing.SystemColors.Control
		Me._IjouRai_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._IjouRai_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._IjouRai_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IjouRai.SetIndex(Me._IjouRai_3, CType(3, Short))
		Me._IjouRai_3.Location = New System.Drawing.Point(347, 91)
		Me._IjouRai_3.Name = "_IjouRai_3"
		Me._IjouRai_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IjouRai_3.Size = New System.Drawing.Size(300, 18)
		Me._IjouRai_3.TabIndex = 28
		Me._IjouRai_3.Text = "4"
		'
		'_IjouRai_2
		'
		Me._IjouRai_2.BackColor = System.Drawing.SystemColors.Control
		Me._IjouRai_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._IjouRai_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._IjouRai_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IjouRai.SetIndex(Me._IjouRai_2, CType(2, Short))
		Me._IjouRai_2.Location = New System.Drawing.Point(347, 69)
		Me._IjouRai_2.Name = "_IjouRai_2"
		Me._IjouRai_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IjouRai_2.Size = New System.Drawing.Size(300, 18)
		Me._IjouRai_2.TabIndex = 27
		Me._IjouRai_2.Text = "3"
		'
		'_IjouRai_1
		'
		Me._IjouRai_1.BackColor = System.Drawing.SystemColors.Control
		Me._IjouRai_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._IjouRai_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._IjouRai_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IjouRai.SetIndex(Me._IjouRai_1, CType(1, Short))
		Me._IjouRai_1.Location = New System.Drawing.Point(347, 49)
		Me._IjouRai_1.Name = "_IjouRai_1"
		Me._IjouRai_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IjouRai_1.Size = New System.Drawing.Size(300, 18)
		Me._IjouRai_1.TabIndex = 26
		Me._IjouRai_1.Text = "2"
		'
		'_IjouRai_0
		'
		Me._IjouRai_0.BackColor = System.Drawing.SystemColors.Control
		Me._IjouRai_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._IjouRai_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._IjouRai_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IjouRai.SetIndex(Me._IjouRai_0, CType(0, Short))
		Me._IjouRai_0.Location = New System.Drawing.Point(347, 29)
		Me._IjouRai_0.Name = "_IjouRai_0"
		Me._IjouRai_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IjouRai_0.Size = New System.Drawing.Size(300, 18)
		Me._IjouRai_0.TabIndex = 25
		Me._IjouRai_0.Text = "1  Ｅ０１　機器異常（ＲＯＭ、多重ＧＡ）"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.Transparent
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(469, 12)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(82, 17)
		Me.Label3.TabIndex = 24
		Me.Label3.Text = "異常来歴"
		'
		'_Label1_9
		'
		Me._Label1_9.BackColor = System.Drawing.Color.Transparent
		Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_9, CType(9, Short))
		Me._Label1_9.Location = New System.Drawing.Point(112, 14)
		Me._Label1_9.Name = "_Label1_9"
		Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_9.Size = New System.Drawing.Size(81, 16)
		Me._Label1_9.TabIndex = 21
		Me._Label1_9.Text = "現在発生異常"
		'
		'_NowIjou_8
		'
		Me._NowIjou_8.BackColor = System.Drawing.SystemColors.Control
		Me._NowIjou_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._NowIjou_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._NowIjou_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.NowIjou.SetIndex(Me._NowIjou_8, CType(8, Short))
		Me._NowIjou_8.Location = New System.Drawing.Point(9, 185)
		Me._NowIjou_8.Name = "_NowIjou_8"
		Me._NowIjou_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._NowIjou_8.Size = New System.Drawing.Size(296, 17)
		Me._NowIjou_8.TabIndex = 20
		Me._NowIjou_8.Text = "　　Ｅ２２ Ethernet通信異常(ｺﾏﾝﾄﾞ)"
		'
		'_NowIjou_7
		'
		Me._NowIjou_7.BackColor = System.Drawing.SystemColors.Control
		Me._NowIjou_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._NowIjou_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._NowIjou_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.NowIjou.SetIndex(Me._NowIjou_7, CType(7, Short))
		Me._NowIjou_7.Location = New System.Drawing.Point(9, 165)
		Me._NowIjou_7.Name = "_NowIjou_7"
		Me._NowIjou_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._NowIjou_7.Size = New System.Drawing.Size(296, 17)
		Me._NowIjou_7.TabIndex = 33
		Me._NowIjou_7.Text = "　　Ｅ２１ Ethernet・FL-net通信異常（接続）"
		'
		'_NowIjou_6
		'
		Me._NowIjou_6.BackColor = System.Drawing.SystemColors.Control
		Me._NowIjou_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._NowIjou_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._NowIjou_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.NowIjou.SetIndex(Me._NowIjou_6, CType(6, Short))
		Me._NowIjou_6.Location = New System.Drawing.Point(9, 146)
		Me._NowIjou_6.Name = "_NowIjou_6"
		Me._NowIjou_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._NowIjou_6.Size = New System.Drawing.Size(296, 17)
		Me._NowIjou_6.TabIndex = 19
		Me._NowIjou_6.Text = "　　Ｅ１４ 多重電源異常"
		'
		'_NowIjou_5
		'
		Me._NowIjou_5.BackColor = System.Drawing.SystemColors.Control
		Me._NowIjou_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._NowIjou_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._NowIjou_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.NowIjou.SetIndex(Me._NowIjou_5, CType(5, Short))
		Me._NowIjou_5.Location = New System.Drawing.Point(9, 127)
		Me._NowIjou_5.Name = "_NowIjou_5"
		Me._NowIjou_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._NowIjou_5.Size = New System.Drawing.Size(296, 17)
		Me._NowIjou_5.TabIndex = 18
		Me._NowIjou_5.Text = "　　Ｅ１３ 子局エラー"
		'
		'_NowIjou_4
		'
		Me._NowIjou_4.BackColor = System.Drawing.SystemColors.Control
		Me._NowIjou_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._NowIjou_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._NowIjou_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.NowIjou.SetIndex(Me._NowIjou_4, CType(4, Short))
		Me._NowIjou_4.Location = New System.Drawing.Point(9, 108)
		Me._NowIjou_4.Name = "_NowIjou_4"
		Me._NowIjou_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._NowIjou_4.Size = New System.Drawing.Size(296, 17)
		Me._NowIjou_4.TabIndex = 17
		Me._NowIjou_4.Text = "　　Ｅ１２ 多重伝送異常"
		'
		'_NowIjou_3
		'
		Me._NowIjou_3.BackColor = System.Drawing.SystemColors.Control
		Me._NowIjou_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._NowIjou_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._NowIjou_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.NowIjou.SetIndex(Me._NowIjou_3, CType(3, Short))
		Me._NowIjou_3.Location = New System.Drawing.Point(9, 89)
		Me._NowIjou_3.Name = "_NowIjou_3"
		Me._NowIjou_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._NowIjou_3.Size = New System.Drawing.Size(296, 17)
		Me._NowIjou_3.TabIndex = 16
		Me._NowIjou_3.Text = "　　Ｅ１１ マスターエラー"
		'
		'_NowIjou_1
		'
		Me._NowIjou_1.BackColor = System.Drawing.SystemColors.Control
		Me._NowIjou_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._NowIjou_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._NowIjou_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.NowIjou.SetIndex(Me._NowIjou_1, CType(1, Short))
		Me._NowIjou_1.Location = New System.Drawing.Point(9, 50)
		Me._NowIjou_1.Name = "_NowIjou_1"
		Me._NowIjou_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._NowIjou_1.Size = New System.Drawing.Size(296, 17)
		Me._NowIjou_1.TabIndex = 15
		Me._NowIjou_1.Text = "　　Ｅ０２ 機器異常（ＥＥＰＲＯM）"
		'
		'_NowIjou_0
		'
		Me._NowIjou_0.BackColor = System.Drawing.SystemColors.Control
		Me._NowIjou_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._NowIjou_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._NowIjou_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.NowIjou.SetIndex(Me._NowIjou_0, CType(0, Short))
		Me._NowIjou_0.Location = New System.Drawing.Point(9, 31)
		Me._NowIjou_0.Name = "_NowIjou_0"
		Me._NowIjou_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._NowIjou_0.Size = New System.Drawing.Size(296, 17)
		Me._NowIjou_0.TabIndex = 14
		Me._NowIjou_0.Text = "    Ｅ０１ 機器異常（ＲＯＭ、多重ＧＡ）"
		'
		'_NowIjou_2
		'
		Me._NowIjou_2.BackColor = System.Drawing.SystemColors.Control
		Me._NowIjou_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._NowIjou_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._NowIjou_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.NowIjou.SetIndex(Me._NowIjou_2, CType(2, Short))
		Me._NowIjou_2.Location = New System.Drawing.Point(9, 69)
		Me._NowIjou_2.Name = "_NowIjou_2"
		Me._NowIjou_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._NowIjou_2.Size = New System.Drawing.Size(296, 17)
		Me._NowIjou_2.TabIndex = 13
		Me._NowIjou_2.Text = "　　Ｅ０３ 機器異常（ウォッチドックエラー）"
		'
		'ParDtCoLb
		'
		Me.ParDtCoLb.BackColor = System.Drawing.Color.Transparent
		Me.ParDtCoLb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ParDtCoLb.Cursor = System.Windows.Forms.Cursors.Default
		Me.ParDtCoLb.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ParDtCoLb.Location = New System.Drawing.Point(2, 8)
		Me.ParDtCoLb.Name = "ParDtCoLb"
		Me.ParDtCoLb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ParDtCoLb.Size = New System.Drawing.Size(310, 256)
		Me.ParDtCoLb.TabIndex = 22
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(320, 8)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(336, 128)
		Me.Label2.TabIndex = 23
		'
		'IjouRai
		'
		'
		'Label1
		'
		'
		'Label4
		'
		'
		'NowIjou
		'
		'
		'frmAlmDisp
		'
		Me.AutoSize = True
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(658, 280)
		Me.Controls.Add(Me._Check1_0)
		Me.Controls.Add(Me._NowIjou_0)
		Me.Controls.Add(Me.AlmCLRBtn)
		Me.Controls.Add(Me._Check1_11)
		Me.Controls.Add(Me._Check1_10)
		Me.Controls.Add(Me._Check1_9)
		Me.Controls.Add(Me._Check1_8)
		Me.Controls.Add(Me._Check1_7)
		Me.Controls.Add(Me._Check1_6)
		Me.Controls.Add(Me._Check1_5)
		Me.Controls.Add(Me._Check1_4)
		Me.Controls.Add(Me._Check1_3)
		Me.Controls.Add(Me._Check1_2)
		Me.Controls.Add(Me._Check1_1)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Image2)
		Me.Controls.Add(Me._Label4_1)
		Me.Controls.Add(Me._Label4_0)
		Me.Controls.Add(Me.Image1)
		Me.Controls.Add(Me._NowIjou_11)
		Me.Controls.Add(Me._NowIjou_10)
		Me.Controls.Add(Me._NowIjou_9)
		Me.Controls.Add(Me._IjouRai_4)
		Me.Controls.Add(Me._IjouRai_3)
		Me.Controls.Add(Me._IjouRai_2)
		Me.Controls.Add(Me._IjouRai_1)
		Me.Controls.Add(Me._IjouRai_0)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me._Label1_9)
		Me.Controls.Add(Me._NowIjou_8)
		Me.Controls.Add(Me._NowIjou_7)
		Me.Controls.Add(Me._NowIjou_6)
		Me.Controls.Add(Me._NowIjou_5)
		Me.Controls.Add(Me._NowIjou_4)
		Me.Controls.Add(Me._NowIjou_3)
		Me.Controls.Add(Me._NowIjou_1)
		Me.Controls.Add(Me._NowIjou_2)
		Me.Controls.Add(Me.ParDtCoLb)
		Me.Controls.Add(Me.Label2)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(3, 18)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmAlmDisp"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "異常詳細表示"
		CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Check1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IjouRai, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.NowIjou, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
