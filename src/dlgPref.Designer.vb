<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgPref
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
    Public WithEvents PortText As System.Windows.Forms.TextBox
    Public WithEvents PortLbl As System.Windows.Forms.Label
    Public WithEvents ComPortLbl As System.Windows.Forms.Label
    Public WithEvents ComPortComb As System.Windows.Forms.ComboBox
    Public WithEvents OKBtn As System.Windows.Forms.Button
    Public WithEvents CancelBtn As System.Windows.Forms.Button
    Public WithEvents UaTXTstBtn As System.Windows.Forms.Button
    Public WithEvents UaRXTstBtn As System.Windows.Forms.Button
    Public WithEvents OfLnFLChk As System.Windows.Forms.CheckBox
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.PortText = New System.Windows.Forms.TextBox
        Me.PortLbl = New System.Windows.Forms.Label
        Me.ComPortLbl = New System.Windows.Forms.Label
        Me.ComPortComb = New System.Windows.Forms.ComboBox
        Me.OKBtn = New System.Windows.Forms.Button
        Me.CancelBtn = New System.Windows.Forms.Button
        Me.UaTXTstBtn = New System.Windows.Forms.Button
        Me.UaRXTstBtn = New System.Windows.Forms.Button
        Me.OfLnFLChk = New System.Windows.Forms.CheckBox
        Me.Image1 = New System.Windows.Forms.PictureBox
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PortText
        '
        Me.PortText.AcceptsReturn = True
        Me.PortText.BackColor = System.Drawing.SystemColors.Window
        Me.PortText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PortText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PortText.Location = New System.Drawing.Point(12, 30)
        Me.PortText.MaxLength = 0
        Me.PortText.Multiline = True
        Me.PortText.Name = "PortText"
        Me.PortText.ReadOnly = True
        Me.PortText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PortText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.PortText.Size = New System.Drawing.Size(360, 150)
        Me.PortText.TabIndex = 0
        Me.PortText.TabStop = False
        '
        'PortLbl
        '
        Me.PortLbl.BackColor = System.Drawing.Color.Transparent
        Me.PortLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.PortLbl.ForeColor = System.Drawing.Color.Black
        Me.PortLbl.Location = New System.Drawing.Point(12, 12)
        Me.PortLbl.Name = "PortLbl"
        Me.PortLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PortLbl.Size = New System.Drawing.Size(240, 16)
        Me.PortLbl.TabIndex = 10
        Me.PortLbl.Text = "このパソコンのシリアル通信ポート"
        '
        'ComPortLbl
        '
        Me.ComPortLbl.BackColor = System.Drawing.Color.Transparent
        Me.ComPortLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComPortLbl.ForeColor = System.Drawing.Color.Black
        Me.ComPortLbl.Location = New System.Drawing.Point(388, 12)
        Me.ComPortLbl.Name = "ComPortLbl"
        Me.ComPortLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComPortLbl.Size = New System.Drawing.Size(120, 16)
        Me.ComPortLbl.TabIndex = 11
        Me.ComPortLbl.Text = "通信COMポート"
        '
        'ComPortComb
        '
        Me.ComPortComb.BackColor = System.Drawing.SystemColors.Window
        Me.ComPortComb.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComPortComb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComPortComb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComPortComb.Location = New System.Drawing.Point(388, 30)
        Me.ComPortComb.Name = "ComPortComb"
        Me.ComPortComb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComPortComb.Size = New System.Drawing.Size(120, 20)
        Me.ComPortComb.TabIndex = 1
        '
        'OKBtn
        '
        Me.OKBtn.BackColor = System.Drawing.SystemColors.Control
        Me.OKBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.OKBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OKBtn.Location = New System.Drawing.Point(388, 70)
        Me.OKBtn.Name = "OKBtn"
        Me.OKBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OKBtn.Size = New System.Drawing.Size(120, 33)
        Me.OKBtn.TabIndex = 2
        Me.OKBtn.Text = "OK"
        Me.OKBtn.UseVisualStyleBackColor = False
        '
        'CancelBtn
        '
        Me.CancelBtn.BackColor = System.Drawing.SystemColors.Control
        Me.CancelBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.CancelBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CancelBtn.Location = New System.Drawing.Point(388, 110)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CancelBtn.Size = New System.Drawing.Size(120, 33)
        Me.CancelBtn.TabIndex = 3
        Me.CancelBtn.Text = "ｷｬﾝｾﾙ"
        Me.CancelBtn.UseVisualStyleBackColor = False
        '
        'UaTXTstBtn
        '
        Me.UaTXTstBtn.BackColor = System.Drawing.SystemColors.Control
        Me.UaTXTstBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.UaTXTstBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UaTXTstBtn.Location = New System.Drawing.Point(296, 191)
        Me.UaTXTstBtn.Name = "UaTXTstBtn"
        Me.UaTXTstBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UaTXTstBtn.Size = New System.Drawing.Size(103, 33)
        Me.UaTXTstBtn.TabIndex = 5
        Me.UaTXTstBtn.Text = "UART送信TEST"
        Me.UaTXTstBtn.UseVisualStyleBackColor = False
        '
        'UaRXTstBtn
        '
        Me.UaRXTstBtn.BackColor = System.Drawing.SystemColors.Control
        Me.UaRXTstBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.UaRXTstBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UaRXTstBtn.Location = New System.Drawing.Point(405, 191)
        Me.UaRXTstBtn.Name = "UaRXTstBtn"
        Me.UaRXTstBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UaRXTstBtn.Size = New System.Drawing.Size(103, 33)
        Me.UaRXTstBtn.TabIndex = 6
        Me.UaRXTstBtn.Text = "UART受信TEST"
        Me.UaRXTstBtn.UseVisualStyleBackColor = False
        '
        'OfLnFLChk
        '
        Me.OfLnFLChk.BackColor = System.Drawing.Color.Transparent
        Me.OfLnFLChk.Cursor = System.Windows.Forms.Cursors.Default
        Me.OfLnFLChk.ForeColor = System.Drawing.Color.Black
        Me.OfLnFLChk.Location = New System.Drawing.Point(45, 191)
        Me.OfLnFLChk.Name = "OfLnFLChk"
        Me.OfLnFLChk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OfLnFLChk.Size = New System.Drawing.Size(240, 21)
        Me.OfLnFLChk.TabIndex = 4
        Me.OfLnFLChk.Text = "未接続時 FL-netユニットとして設定する"
        Me.OfLnFLChk.UseVisualStyleBackColor = False
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Location = New System.Drawing.Point(45, 221)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(97, 32)
        Me.Image1.TabIndex = 12
        Me.Image1.TabStop = False
        '
        'dlgPref
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 268)
        Me.Controls.Add(Me.Image1)
        Me.Controls.Add(Me.OfLnFLChk)
        Me.Controls.Add(Me.UaRXTstBtn)
        Me.Controls.Add(Me.UaTXTstBtn)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.OKBtn)
        Me.Controls.Add(Me.ComPortComb)
        Me.Controls.Add(Me.ComPortLbl)
        Me.Controls.Add(Me.PortLbl)
        Me.Controls.Add(Me.PortText)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgPref"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "サポートツール設定"
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
