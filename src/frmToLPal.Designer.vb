<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmToLPal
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
    Public WithEvents ModeLbl As System.Windows.Forms.Label
    Public WithEvents ModeComb As System.Windows.Forms.ComboBox
    Public WithEvents EndADDLbl As System.Windows.Forms.Label
    Public WithEvents EndADDText As System.Windows.Forms.TextBox
    Public WithEvents TolTypeLbl As System.Windows.Forms.Label
    Public WithEvents TolTypeComb As System.Windows.Forms.ComboBox
    Public WithEvents SlbATCLbl As System.Windows.Forms.Label
    Public WithEvents SlbATCComb As System.Windows.Forms.ComboBox
    Public WithEvents LineEstLbl As System.Windows.Forms.Label
    Public WithEvents LineEstText As System.Windows.Forms.TextBox
    Public WithEvents TolDrvLbl As System.Windows.Forms.Label
    Public WithEvents TolDrvComb As System.Windows.Forms.ComboBox
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.HnENTBt = New System.Windows.Forms.Button
        Me.ModeLbl = New System.Windows.Forms.Label
        Me.ModeComb = New System.Windows.Forms.ComboBox
        Me.EndADDLbl = New System.Windows.Forms.Label
        Me.EndADDText = New System.Windows.Forms.TextBox
        Me.TolTypeLbl = New System.Windows.Forms.Label
        Me.TolTypeComb = New System.Windows.Forms.ComboBox
        Me.SlbATCLbl = New System.Windows.Forms.Label
        Me.SlbATCComb = New System.Windows.Forms.ComboBox
        Me.LineEstLbl = New System.Windows.Forms.Label
        Me.LineEstText = New System.Windows.Forms.TextBox
        Me.TolDrvLbl = New System.Windows.Forms.Label
        Me.TolDrvComb = New System.Windows.Forms.ComboBox
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Location = New System.Drawing.Point(97, 230)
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
        Me.HnENTBt.TabIndex = 6
        Me.HnENTBt.Text = "登録"
        Me.HnENTBt.UseVisualStyleBackColor = False
        '
        'ModeLbl
        '
        Me.ModeLbl.BackColor = System.Drawing.Color.Transparent
        Me.ModeLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.ModeLbl.ForeColor = System.Drawing.Color.Black
        Me.ModeLbl.Location = New System.Drawing.Point(15, 62)
        Me.ModeLbl.Name = "ModeLbl"
        Me.ModeLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ModeLbl.Size = New System.Drawing.Size(130, 19)
        Me.ModeLbl.TabIndex = 16
        Me.ModeLbl.Text = "モード"
        '
        'ModeComb
        '
        Me.ModeComb.BackColor = System.Drawing.SystemColors.Window
        Me.ModeComb.Cursor = System.Windows.Forms.Cursors.Default
        Me.ModeComb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ModeComb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ModeComb.Location = New System.Drawing.Point(150, 58)
        Me.ModeComb.Name = "ModeComb"
        Me.ModeComb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ModeComb.Size = New System.Drawing.Size(139, 20)
        Me.ModeComb.TabIndex = 0
        '
        'TolTypeLbl
        '
        Me.TolTypeLbl.BackColor = System.Drawing.Color.Transparent
        Me.TolTypeLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.TolTypeLbl.ForeColor = System.Drawing.Color.Black
        Me.TolTypeLbl.Location = New System.Drawing.Point(15, 90)
        Me.TolTypeLbl.Name = "TolTypeLbl"
        Me.TolTypeLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TolTypeLbl.Size = New System.Drawing.Size(130, 19)
        Me.TolTypeLbl.TabIndex = 17
        Me.TolTypeLbl.Text = "伝送速度"
        '
        'TolTypeComb
        '
        Me.TolTypeComb.BackColor = System.Drawing.SystemColors.Window
        Me.TolTypeComb.Cursor = System.Windows.Forms.Cursors.Default
        Me.TolTypeComb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TolTypeComb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TolTypeComb.Location = New System.Drawing.Point(150, 86)
        Me.TolTypeComb.Name = "TolTypeComb"
        Me.TolTypeComb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TolTypeComb.Size = New System.Drawing.Size(85, 20)
        Me.TolTypeComb.TabIndex = 1
        '
        'EndADDLbl
        '
        Me.EndADDLbl.BackColor = System.Drawing.Color.Transparent
        Me.EndADDLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.EndADDLbl.ForeColor = System.Drawing.Color.Black
        Me.EndADDLbl.Location = New System.Drawing.Point(15, 118)
        Me.EndADDLbl.Name = "EndADDLbl"
        Me.EndADDLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EndADDLbl.Size = New System.Drawing.Size(130, 19)
        Me.EndADDLbl.TabIndex = 18
        Me.EndADDLbl.Text = "最終子局Ch番号"
        '
        'EndADDText
        '
        Me.EndADDText.AcceptsReturn = True
        Me.EndADDText.BackColor = System.Drawing.SystemColors.Window
        Me.EndADDText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EndADDText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EndADDText.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.EndADDText.Location = New System.Drawing.Point(150, 115)
        Me.EndADDText.MaxLength = 0
        Me.EndADDText.Name = "EndADDText"
        Me.EndADDText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EndADDText.Size = New System.Drawing.Size(37, 19)
        Me.EndADDText.TabIndex = 2
        Me.EndADDText.Text = "255"
        Me.EndADDText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SlbATCLbl
        '
        Me.SlbATCLbl.BackColor = System.Drawing.Color.Transparent
        Me.SlbATCLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.SlbATCLbl.ForeColor = System.Drawing.Color.Black
        Me.SlbATCLbl.Location = New System.Drawing.Point(15, 146)
        Me.SlbATCLbl.Name = "SlbATCLbl"
        Me.SlbATCLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SlbATCLbl.Size = New System.Drawing.Size(130, 19)
        Me.SlbATCLbl.TabIndex = 19
        Me.SlbATCLbl.Text = "子局設定"
        '
        'SlbATCComb
        '
        Me.SlbATCComb.BackColor = System.Drawing.SystemColors.Window
        Me.SlbATCComb.Cursor = System.Windows.Forms.Cursors.Default
        Me.SlbATCComb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SlbATCComb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SlbATCComb.Location = New System.Drawing.Point(150, 142)
        Me.SlbATCComb.Name = "SlbATCComb"
        Me.SlbATCComb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SlbATCComb.Size = New System.Drawing.Size(85, 20)
        Me.SlbATCComb.TabIndex = 3
        '
        'LineEstLbl
        '
        Me.LineEstLbl.BackColor = System.Drawing.Color.Transparent
        Me.LineEstLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineEstLbl.ForeColor = System.Drawing.Color.Black
        Me.LineEstLbl.Location = New System.Drawing.Point(15, 174)
        Me.LineEstLbl.Name = "LineEstLbl"
        Me.LineEstLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LineEstLbl.Size = New System.Drawing.Size(130, 19)
        Me.LineEstLbl.TabIndex = 20
        Me.LineEstLbl.Text = "子局回線確立ｽｷｬﾝ回数"
        '
        'LineEstText
        '
        Me.LineEstText.AcceptsReturn = True
        Me.LineEstText.BackColor = System.Drawing.SystemColors.Window
        Me.LineEstText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LineEstText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LineEstText.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.LineEstText.Location = New System.Drawing.Point(150, 171)
        Me.LineEstText.MaxLength = 0
        Me.LineEstText.Name = "LineEstText"
        Me.LineEstText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LineEstText.Size = New System.Drawing.Size(37, 19)
        Me.LineEstText.TabIndex = 4
        Me.LineEstText.Text = "1000"
        Me.LineEstText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TolDrvLbl
        '
        Me.TolDrvLbl.BackColor = System.Drawing.Color.Transparent
        Me.TolDrvLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.TolDrvLbl.ForeColor = System.Drawing.Color.Black
        Me.TolDrvLbl.Location = New System.Drawing.Point(15, 202)
        Me.TolDrvLbl.Name = "TolDrvLbl"
        Me.TolDrvLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TolDrvLbl.Size = New System.Drawing.Size(130, 19)
        Me.TolDrvLbl.TabIndex = 21
        Me.TolDrvLbl.Text = "多重運転方法"
        '
        'TolDrvComb
        '
        Me.TolDrvComb.BackColor = System.Drawing.SystemColors.Window
        Me.TolDrvComb.Cursor = System.Windows.Forms.Cursors.Default
        Me.TolDrvComb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TolDrvComb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TolDrvComb.Location = New System.Drawing.Point(150, 198)
        Me.TolDrvComb.Name = "TolDrvComb"
        Me.TolDrvComb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TolDrvComb.Size = New System.Drawing.Size(139, 20)
        Me.TolDrvComb.TabIndex = 5
        '
        'frmToLPal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(301, 274)
        Me.Controls.Add(Me.TolDrvComb)
        Me.Controls.Add(Me.SlbATCComb)
        Me.Controls.Add(Me.TolTypeComb)
        Me.Controls.Add(Me.ModeComb)
        Me.Controls.Add(Me.LineEstText)
        Me.Controls.Add(Me.EndADDText)
        Me.Controls.Add(Me.TolDrvLbl)
        Me.Controls.Add(Me.LineEstLbl)
        Me.Controls.Add(Me.SlbATCLbl)
        Me.Controls.Add(Me.EndADDLbl)
        Me.Controls.Add(Me.TolTypeLbl)
        Me.Controls.Add(Me.ModeLbl)
        Me.Controls.Add(Me.HnENTBt)
        Me.Controls.Add(Me.Image1)
        Me.Name = "frmToLPal"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.Text = "多重設定"
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
