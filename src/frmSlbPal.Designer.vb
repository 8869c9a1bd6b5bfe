<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSlbPal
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
    Public WithEvents SlbNoLbl As System.Windows.Forms.Label
    Public WithEvents StTypeLbl As System.Windows.Forms.Label
    Public WithEvents EMjSelLbl As System.Windows.Forms.Label
    Public WithEvents Rsg2Lbl As System.Windows.Forms.Label
    Public WithEvents SlbNoComb As System.Windows.Forms.ComboBox
    Public WithEvents StTypeComb As System.Windows.Forms.ComboBox
    Public WithEvents EMjSelComb As System.Windows.Forms.ComboBox
    Public WithEvents Rsg2Comb As System.Windows.Forms.ComboBox
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.HnENTBt = New System.Windows.Forms.Button
        Me.SlbNoLbl = New System.Windows.Forms.Label
        Me.StTypeLbl = New System.Windows.Forms.Label
        Me.EMjSelLbl = New System.Windows.Forms.Label
        Me.Rsg2Lbl = New System.Windows.Forms.Label
        Me.SlbNoComb = New System.Windows.Forms.ComboBox
        Me.StTypeComb = New System.Windows.Forms.ComboBox
        Me.EMjSelComb = New System.Windows.Forms.ComboBox
        Me.Rsg2Comb = New System.Windows.Forms.ComboBox
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Location = New System.Drawing.Point(97, 160)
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
        'SlbNoLbl
        '
        Me.SlbNoLbl.BackColor = System.Drawing.Color.Transparent
        Me.SlbNoLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.SlbNoLbl.ForeColor = System.Drawing.Color.Black
        Me.SlbNoLbl.Location = New System.Drawing.Point(15, 22)
        Me.SlbNoLbl.Name = "SlbNoLbl"
        Me.SlbNoLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SlbNoLbl.Size = New System.Drawing.Size(80, 16)
        Me.SlbNoLbl.TabIndex = 66
        Me.SlbNoLbl.Text = "局番号"
        '
        'StTypeLbl
        '
        Me.StTypeLbl.BackColor = System.Drawing.Color.Transparent
        Me.StTypeLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.StTypeLbl.ForeColor = System.Drawing.Color.Black
        Me.StTypeLbl.Location = New System.Drawing.Point(15, 62)
        Me.StTypeLbl.Name = "StTypeLbl"
        Me.StTypeLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StTypeLbl.Size = New System.Drawing.Size(80, 16)
        Me.StTypeLbl.TabIndex = 67
        Me.StTypeLbl.Text = "局種類"
        '
        'EMjSelLbl
        '
        Me.EMjSelLbl.BackColor = System.Drawing.Color.Transparent
        Me.EMjSelLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.EMjSelLbl.ForeColor = System.Drawing.Color.Black
        Me.EMjSelLbl.Location = New System.Drawing.Point(15, 92)
        Me.EMjSelLbl.Name = "EMjSelLbl"
        Me.EMjSelLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EMjSelLbl.Size = New System.Drawing.Size(80, 16)
        Me.EMjSelLbl.TabIndex = 68
        Me.EMjSelLbl.Text = "異常発生時"
        '
        'Rsg2Lbl
        '
        Me.Rsg2Lbl.BackColor = System.Drawing.Color.Transparent
        Me.Rsg2Lbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Rsg2Lbl.ForeColor = System.Drawing.Color.Black
        Me.Rsg2Lbl.Location = New System.Drawing.Point(15, 122)
        Me.Rsg2Lbl.Name = "Rsg2Lbl"
        Me.Rsg2Lbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Rsg2Lbl.Size = New System.Drawing.Size(80, 16)
        Me.Rsg2Lbl.TabIndex = 69
        Me.Rsg2Lbl.Text = "2連照合"
        '
        'SlbNoComb
        '
        Me.SlbNoComb.BackColor = System.Drawing.SystemColors.Window
        Me.SlbNoComb.Cursor = System.Windows.Forms.Cursors.Default
        Me.SlbNoComb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SlbNoComb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SlbNoComb.Location = New System.Drawing.Point(100, 19)
        Me.SlbNoComb.MaxDropDownItems = 16
        Me.SlbNoComb.Name = "SlbNoComb"
        Me.SlbNoComb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SlbNoComb.Size = New System.Drawing.Size(65, 20)
        Me.SlbNoComb.TabIndex = 0
        '
        'StTypeComb
        '
        Me.StTypeComb.BackColor = System.Drawing.SystemColors.Window
        Me.StTypeComb.Cursor = System.Windows.Forms.Cursors.Default
        Me.StTypeComb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StTypeComb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.StTypeComb.Location = New System.Drawing.Point(100, 59)
        Me.StTypeComb.Name = "StTypeComb"
        Me.StTypeComb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StTypeComb.Size = New System.Drawing.Size(110, 20)
        Me.StTypeComb.TabIndex = 1
        '
        'EMjSelComb
        '
        Me.EMjSelComb.BackColor = System.Drawing.SystemColors.Window
        Me.EMjSelComb.Cursor = System.Windows.Forms.Cursors.Default
        Me.EMjSelComb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EMjSelComb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EMjSelComb.Location = New System.Drawing.Point(100, 89)
        Me.EMjSelComb.Name = "EMjSelComb"
        Me.EMjSelComb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EMjSelComb.Size = New System.Drawing.Size(110, 20)
        Me.EMjSelComb.TabIndex = 2
        '
        'Rsg2Comb
        '
        Me.Rsg2Comb.BackColor = System.Drawing.SystemColors.Window
        Me.Rsg2Comb.Cursor = System.Windows.Forms.Cursors.Default
        Me.Rsg2Comb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Rsg2Comb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Rsg2Comb.Location = New System.Drawing.Point(100, 119)
        Me.Rsg2Comb.Name = "Rsg2Comb"
        Me.Rsg2Comb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Rsg2Comb.Size = New System.Drawing.Size(110, 20)
        Me.Rsg2Comb.TabIndex = 3
        '
        'frmSlbPal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 204)
        Me.Controls.Add(Me.Rsg2Comb)
        Me.Controls.Add(Me.EMjSelComb)
        Me.Controls.Add(Me.StTypeComb)
        Me.Controls.Add(Me.SlbNoComb)
        Me.Controls.Add(Me.Rsg2Lbl)
        Me.Controls.Add(Me.EMjSelLbl)
        Me.Controls.Add(Me.StTypeLbl)
        Me.Controls.Add(Me.SlbNoLbl)
        Me.Controls.Add(Me.HnENTBt)
        Me.Controls.Add(Me.Image1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSlbPal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "子局機能設定"
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
