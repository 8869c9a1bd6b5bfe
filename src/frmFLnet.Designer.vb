<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFLnet
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは、Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
	Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents HnENTBt As System.Windows.Forms.Button
    Public WithEvents NodeNoText As System.Windows.Forms.TextBox
    Public WithEvents NodeNAMEText As System.Windows.Forms.TextBox
    Public WithEvents NodeNAMELbl As System.Windows.Forms.Label
    Public WithEvents MinFlmGapLbl As System.Windows.Forms.Label
    Public WithEvents MinFlmGapText As System.Windows.Forms.TextBox
    Public WithEvents NodeNoLbl As System.Windows.Forms.Label
    Public WithEvents TokenMonTMText As System.Windows.Forms.TextBox
	Public WithEvents ComMem2RdADDText As System.Windows.Forms.TextBox
	Public WithEvents ComMem2WtADDText As System.Windows.Forms.TextBox
	Public WithEvents ComMem1RdADDText As System.Windows.Forms.TextBox
	Public WithEvents ComMem1WtADDText As System.Windows.Forms.TextBox
	Public WithEvents TokenMonTMLbl As System.Windows.Forms.Label
	Public WithEvents ComMem1WtADDLbl As System.Windows.Forms.Label
	Public WithEvents ComMem1RdADDLbl As System.Windows.Forms.Label
	Public WithEvents ComMem2WtLbl As System.Windows.Forms.Label
	Public WithEvents ComMem2RdADDLbl As System.Windows.Forms.Label
	Public WithEvents StsInfSysRegLbl As System.Windows.Forms.Label
	Public WithEvents CommandArLbl As System.Windows.Forms.Label
    Public WithEvents StsInfSysRegComb As System.Windows.Forms.ComboBox
    Public WithEvents CommandArComb As System.Windows.Forms.ComboBox
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFLnet))
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.HnENTBt = New System.Windows.Forms.Button
        Me.NodeNoText = New System.Windows.Forms.TextBox
        Me.NodeNAMEText = New System.Windows.Forms.TextBox
        Me.NodeNAMELbl = New System.Windows.Forms.Label
        Me.MinFlmGapLbl = New System.Windows.Forms.Label
        Me.MinFlmGapText = New System.Windows.Forms.TextBox
        Me.NodeNoLbl = New System.Windows.Forms.Label
        Me.TokenMonTMText = New System.Windows.Forms.TextBox
        Me.ComMem2RdADDText = New System.Windows.Forms.TextBox
        Me.ComMem2WtADDText = New System.Windows.Forms.TextBox
        Me.ComMem1RdADDText = New System.Windows.Forms.TextBox
        Me.ComMem1WtADDText = New System.Windows.Forms.TextBox
        Me.TokenMonTMLbl = New System.Windows.Forms.Label
        Me.ComMem1WtADDLbl = New System.Windows.Forms.Label
        Me.ComMem1RdADDLbl = New System.Windows.Forms.Label
        Me.ComMem2WtLbl = New System.Windows.Forms.Label
        Me.ComMem2RdADDLbl = New System.Windows.Forms.Label
        Me.StsInfSysRegLbl = New System.Windows.Forms.Label
        Me.CommandArLbl = New System.Windows.Forms.Label
        Me.StsInfSysRegComb = New System.Windows.Forms.ComboBox
        Me.CommandArComb = New System.Windows.Forms.ComboBox
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(97, 315)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(97, 32)
        Me.Image1.TabIndex = 15
        Me.Image1.TabStop = False
        '
        'HnENTBt
        '
        Me.HnENTBt.BackColor = System.Drawing.SystemColors.Control
        Me.HnENTBt.Cursor = System.Windows.Forms.Cursors.Default
        Me.HnENTBt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HnENTBt.Location = New System.Drawing.Point(204, 12)
        Me.HnENTBt.Name = "HnENTBt"
        Me.HnENTBt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HnENTBt.Size = New System.Drawing.Size(85, 33)
        Me.HnENTBt.TabIndex = 16
        Me.HnENTBt.Text = "登録"
        Me.HnENTBt.UseVisualStyleBackColor = False
        '
        'NodeNoText
        '
        Me.NodeNoText.AcceptsReturn = True
        Me.NodeNoText.BackColor = System.Drawing.SystemColors.Window
        Me.NodeNoText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NodeNoText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NodeNoText.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.NodeNoText.Location = New System.Drawing.Point(240, 56)
        Me.NodeNoText.MaxLength = 0
        Me.NodeNoText.Name = "NodeNoText"
        Me.NodeNoText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NodeNoText.Size = New System.Drawing.Size(31, 19)
        Me.NodeNoText.TabIndex = 17
        Me.NodeNoText.Text = "254"
        Me.NodeNoText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NodeNoText.Visible = False
        '
        'NodeNAMEText
        '
        Me.NodeNAMEText.AcceptsReturn = True
        Me.NodeNAMEText.BackColor = System.Drawing.SystemColors.Window
        Me.NodeNAMEText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NodeNAMEText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NodeNAMEText.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.NodeNAMEText.Location = New System.Drawing.Point(63, 19)
        Me.NodeNAMEText.MaxLength = 10
        Me.NodeNAMEText.Name = "NodeNAMEText"
        Me.NodeNAMEText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NodeNAMEText.Size = New System.Drawing.Size(73, 19)
        Me.NodeNAMEText.TabIndex = 18
        Me.NodeNAMEText.Text = "0123456789"
        Me.NodeNAMEText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NodeNAMELbl
        '
        Me.NodeNAMELbl.BackColor = System.Drawing.Color.Transparent
        Me.NodeNAMELbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.NodeNAMELbl.ForeColor = System.Drawing.Color.Black
        Me.NodeNAMELbl.Location = New System.Drawing.Point(15, 22)
        Me.NodeNAMELbl.Name = "NodeNAMELbl"
        Me.NodeNAMELbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NodeNAMELbl.Size = New System.Drawing.Size(51, 16)
        Me.NodeNAMELbl.TabIndex = 66
        Me.NodeNAMELbl.Text = "ノード名"
        '
        'MinFlmGapLbl
        '
        Me.MinFlmGapLbl.BackColor = System.Drawing.Color.Transparent
        Me.MinFlmGapLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.MinFlmGapLbl.ForeColor = System.Drawing.Color.Black
        Me.MinFlmGapLbl.Location = New System.Drawing.Point(32, 220)
        Me.MinFlmGapLbl.Name = "MinFlmGapLbl"
        Me.MinFlmGapLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MinFlmGapLbl.Size = New System.Drawing.Size(265, 21)
        Me.MinFlmGapLbl.TabIndex = 67
        Me.MinFlmGapLbl.Text = "最小許容フレーム間隔 　　        　   × 100us"
        '
        'MinFlmGapText
        '
        Me.MinFlmGapText.AcceptsReturn = True
        Me.MinFlmGapText.BackColor = System.Drawing.SystemColors.Window
        Me.MinFlmGapText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MinFlmGapText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MinFlmGapText.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.MinFlmGapText.Location = New System.Drawing.Point(180, 217)
        Me.MinFlmGapText.MaxLength = 0
        Me.MinFlmGapText.Name = "MinFlmGapText"
        Me.MinFlmGapText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MinFlmGapText.Size = New System.Drawing.Size(31, 19)
        Me.MinFlmGapText.TabIndex = 68
        Me.MinFlmGapText.Text = "254"
        Me.MinFlmGapText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NodeNoLbl
        '
        Me.NodeNoLbl.BackColor = System.Drawing.Color.Transparent
        Me.NodeNoLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.NodeNoLbl.ForeColor = System.Drawing.Color.Black
        Me.NodeNoLbl.Location = New System.Drawing.Point(15, 59)
        Me.NodeNoLbl.Name = "NodeNoLbl"
        Me.NodeNoLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NodeNoLbl.Size = New System.Drawing.Size(179, 19)
        Me.NodeNoLbl.TabIndex = 69
        Me.NodeNoLbl.Text = "ノード番号(多重ユニットIPアドレス)"
        Me.NodeNoLbl.Visible = False
        '
        'TokenMonTMText
        '
        Me.TokenMonTMText.AcceptsReturn = True
        Me.TokenMonTMText.BackColor = System.Drawing.SystemColors.Window
        Me.TokenMonTMText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TokenMonTMText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TokenMonTMText.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TokenMonTMText.Location = New System.Drawing.Point(180, 187)
        Me.TokenMonTMText.MaxLength = 0
        Me.TokenMonTMText.Name = "TokenMonTMText"
        Me.TokenMonTMText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TokenMonTMText.Size = New System.Drawing.Size(31, 19)
        Me.TokenMonTMText.TabIndex = 72
        Me.TokenMonTMText.Text = "254"
        Me.TokenMonTMText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ComMem2RdADDText
        '
        Me.ComMem2RdADDText.AcceptsReturn = True
        Me.ComMem2RdADDText.BackColor = System.Drawing.SystemColors.Window
        Me.ComMem2RdADDText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ComMem2RdADDText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComMem2RdADDText.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComMem2RdADDText.Location = New System.Drawing.Point(240, 160)
        Me.ComMem2RdADDText.MaxLength = 0
        Me.ComMem2RdADDText.Name = "ComMem2RdADDText"
        Me.ComMem2RdADDText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComMem2RdADDText.Size = New System.Drawing.Size(31, 19)
        Me.ComMem2RdADDText.TabIndex = 73
        Me.ComMem2RdADDText.Text = "254"
        Me.ComMem2RdADDText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ComMem2WtADDText
        '
        Me.ComMem2WtADDText.AcceptsReturn = True
        Me.ComMem2WtADDText.BackColor = System.Drawing.SystemColors.Window
        Me.ComMem2WtADDText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ComMem2WtADDText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComMem2WtADDText.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComMem2WtADDText.Location = New System.Drawing.Point(240, 135)
        Me.ComMem2WtADDText.MaxLength = 0
        Me.ComMem2WtADDText.Name = "ComMem2WtADDText"
        Me.ComMem2WtADDText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComMem2WtADDText.Size = New System.Drawing.Size(31, 19)
        Me.ComMem2WtADDText.TabIndex = 74
        Me.ComMem2WtADDText.Text = "254"
        Me.ComMem2WtADDText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ComMem1RdADDText
        '
        Me.ComMem1RdADDText.AcceptsReturn = True
        Me.ComMem1RdADDText.BackColor = System.Drawing.SystemColors.Window
        Me.ComMem1RdADDText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ComMem1RdADDText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComMem1RdADDText.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComMem1RdADDText.Location = New System.Drawing.Point(240, 106)
        Me.ComMem1RdADDText.MaxLength = 0
        Me.ComMem1RdADDText.Name = "ComMem1RdADDText"
        Me.ComMem1RdADDText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComMem1RdADDText.Size = New System.Drawing.Size(31, 19)
        Me.ComMem1RdADDText.TabIndex = 75
        Me.ComMem1RdADDText.Text = "254"
        Me.ComMem1RdADDText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ComMem1WtADDText
        '
        Me.ComMem1WtADDText.AcceptsReturn = True
        Me.ComMem1WtADDText.BackColor = System.Drawing.SystemColors.Window
        Me.ComMem1WtADDText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ComMem1WtADDText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComMem1WtADDText.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComMem1WtADDText.Location = New System.Drawing.Point(240, 81)
        Me.ComMem1WtADDText.MaxLength = 0
        Me.ComMem1WtADDText.Name = "ComMem1WtADDText"
        Me.ComMem1WtADDText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComMem1WtADDText.Size = New System.Drawing.Size(31, 19)
        Me.ComMem1WtADDText.TabIndex = 76
        Me.ComMem1WtADDText.Text = "254"
        Me.ComMem1WtADDText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TokenMonTMLbl
        '
        Me.TokenMonTMLbl.BackColor = System.Drawing.Color.Transparent
        Me.TokenMonTMLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.TokenMonTMLbl.ForeColor = System.Drawing.Color.Black
        Me.TokenMonTMLbl.Location = New System.Drawing.Point(32, 190)
        Me.TokenMonTMLbl.Name = "TokenMonTMLbl"
        Me.TokenMonTMLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TokenMonTMLbl.Size = New System.Drawing.Size(228, 21)
        Me.TokenMonTMLbl.TabIndex = 77
        Me.TokenMonTMLbl.Text = "トークン監視間隔 　    　            　  ms"
        '
        'ComMem1WtADDLbl
        '
        Me.ComMem1WtADDLbl.BackColor = System.Drawing.Color.Transparent
        Me.ComMem1WtADDLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComMem1WtADDLbl.ForeColor = System.Drawing.Color.Black
        Me.ComMem1WtADDLbl.Location = New System.Drawing.Point(15, 84)
        Me.ComMem1WtADDLbl.Name = "ComMem1WtADDLbl"
        Me.ComMem1WtADDLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComMem1WtADDLbl.Size = New System.Drawing.Size(226, 19)
        Me.ComMem1WtADDLbl.TabIndex = 78
        Me.ComMem1WtADDLbl.Text = "コモンメモリ領域1書込先頭番地(16進入力)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ComMem1RdADDLbl
        '
        Me.ComMem1RdADDLbl.BackColor = System.Drawing.Color.Transparent
        Me.ComMem1RdADDLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComMem1RdADDLbl.ForeColor = System.Drawing.Color.Black
        Me.ComMem1RdADDLbl.Location = New System.Drawing.Point(15, 108)
        Me.ComMem1RdADDLbl.Name = "ComMem1RdADDLbl"
        Me.ComMem1RdADDLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComMem1RdADDLbl.Size = New System.Drawing.Size(226, 19)
        Me.ComMem1RdADDLbl.TabIndex = 79
        Me.ComMem1RdADDLbl.Text = "コモンメモリ領域1読込先頭番地(16進入力)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ComMem2WtLbl
        '
        Me.ComMem2WtLbl.BackColor = System.Drawing.Color.Transparent
        Me.ComMem2WtLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComMem2WtLbl.ForeColor = System.Drawing.Color.Black
        Me.ComMem2WtLbl.Location = New System.Drawing.Point(15, 135)
        Me.ComMem2WtLbl.Name = "ComMem2WtLbl"
        Me.ComMem2WtLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComMem2WtLbl.Size = New System.Drawing.Size(219, 19)
        Me.ComMem2WtLbl.TabIndex = 80
        Me.ComMem2WtLbl.Text = "コモンメモリ領域2書込先頭番地(16進入力)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ComMem2RdADDLbl
        '
        Me.ComMem2RdADDLbl.BackColor = System.Drawing.Color.Transparent
        Me.ComMem2RdADDLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComMem2RdADDLbl.ForeColor = System.Drawing.Color.Black
        Me.ComMem2RdADDLbl.Location = New System.Drawing.Point(15, 160)
        Me.ComMem2RdADDLbl.Name = "ComMem2RdADDLbl"
        Me.ComMem2RdADDLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComMem2RdADDLbl.Size = New System.Drawing.Size(219, 19)
        Me.ComMem2RdADDLbl.TabIndex = 81
        Me.ComMem2RdADDLbl.Text = "コモンメモリ領域2読込先頭番地(16進入力)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'StsInfSysRegLbl
        '
        Me.StsInfSysRegLbl.BackColor = System.Drawing.Color.Transparent
        Me.StsInfSysRegLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.StsInfSysRegLbl.ForeColor = System.Drawing.Color.Black
        Me.StsInfSysRegLbl.Location = New System.Drawing.Point(15, 245)
        Me.StsInfSysRegLbl.Name = "StsInfSysRegLbl"
        Me.StsInfSysRegLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StsInfSysRegLbl.Size = New System.Drawing.Size(194, 19)
        Me.StsInfSysRegLbl.TabIndex = 82
        Me.StsInfSysRegLbl.Text = "ステータス情報/システムレジスタ配置"
        '
        'CommandArLbl
        '
        Me.CommandArLbl.BackColor = System.Drawing.Color.Transparent
        Me.CommandArLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandArLbl.ForeColor = System.Drawing.Color.Black
        Me.CommandArLbl.Location = New System.Drawing.Point(15, 270)
        Me.CommandArLbl.Name = "CommandArLbl"
        Me.CommandArLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandArLbl.Size = New System.Drawing.Size(179, 19)
        Me.CommandArLbl.TabIndex = 83
        Me.CommandArLbl.Text = "コマンド領域 使用/未使用"
        '
        'StsInfSysRegComb
        '
        Me.StsInfSysRegComb.BackColor = System.Drawing.SystemColors.Window
        Me.StsInfSysRegComb.Cursor = System.Windows.Forms.Cursors.Default
        Me.StsInfSysRegComb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.StsInfSysRegComb.Location = New System.Drawing.Point(215, 241)
        Me.StsInfSysRegComb.Name = "StsInfSysRegComb"
        Me.StsInfSysRegComb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StsInfSysRegComb.Size = New System.Drawing.Size(65, 20)
        Me.StsInfSysRegComb.TabIndex = 84
        Me.StsInfSysRegComb.Text = "領域1"
        '
        'CommandArComb
        '
        Me.CommandArComb.BackColor = System.Drawing.SystemColors.Window
        Me.CommandArComb.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandArComb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CommandArComb.Location = New System.Drawing.Point(215, 270)
        Me.CommandArComb.Name = "CommandArComb"
        Me.CommandArComb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandArComb.Size = New System.Drawing.Size(65, 20)
        Me.CommandArComb.TabIndex = 85
        Me.CommandArComb.Text = "使用"
        '
        'frmFLnet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(292, 359)
        Me.Controls.Add(Me.CommandArComb)
        Me.Controls.Add(Me.StsInfSysRegComb)
        Me.Controls.Add(Me.NodeNoText)
        Me.Controls.Add(Me.ComMem1WtADDText)
        Me.Controls.Add(Me.ComMem1RdADDText)
        Me.Controls.Add(Me.ComMem2WtADDText)
        Me.Controls.Add(Me.ComMem2RdADDText)
        Me.Controls.Add(Me.CommandArLbl)
        Me.Controls.Add(Me.StsInfSysRegLbl)
        Me.Controls.Add(Me.ComMem2RdADDLbl)
        Me.Controls.Add(Me.ComMem2WtLbl)
        Me.Controls.Add(Me.ComMem1RdADDLbl)
        Me.Controls.Add(Me.ComMem1WtADDLbl)
        Me.Controls.Add(Me.TokenMonTMText)
        Me.Controls.Add(Me.NodeNoLbl)
        Me.Controls.Add(Me.NodeNAMEText)
        Me.Controls.Add(Me.MinFlmGapText)
        Me.Controls.Add(Me.MinFlmGapLbl)
        Me.Controls.Add(Me.NodeNAMELbl)
        Me.Controls.Add(Me.HnENTBt)
        Me.Controls.Add(Me.Image1)
        Me.Controls.Add(Me.TokenMonTMLbl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmFLnet"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.Text = "FL-net設定"
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
