<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmToLnDmon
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
    Public WithEvents ToLnDmLbl As System.Windows.Forms.Label
    Public WithEvents PrDtCoTitleLbl As System.Windows.Forms.Label
    Public WithEvents PrDtCoLbl As System.Windows.Forms.Label
    Public WithEvents ToLnDmGrid As System.Windows.Forms.DataGridView
    Public WithEvents NoCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents Wd1Col As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents Wd2Col As System.Windows.Forms.DataGridViewTextBoxColumn
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.HnENTBt = New System.Windows.Forms.Button
        Me.ToLnDmLbl = New System.Windows.Forms.Label
        Me.PrDtCoTitleLbl = New System.Windows.Forms.Label
        Me.PrDtCoLbl = New System.Windows.Forms.Label
        Me.ToLnDmGrid = New System.Windows.Forms.DataGridView
        Me.NoCol = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Wd1Col = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Wd2Col = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToLnDmGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Location = New System.Drawing.Point(97, 459)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(97, 32)
        Me.Image1.TabIndex = 5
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
        Me.HnENTBt.TabIndex = 1
        Me.HnENTBt.Text = "登録"
        Me.HnENTBt.UseVisualStyleBackColor = False
        '
        'ToLnDmLbl
        '
        Me.ToLnDmLbl.BackColor = System.Drawing.Color.Transparent
        Me.ToLnDmLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.ToLnDmLbl.ForeColor = System.Drawing.Color.Black
        Me.ToLnDmLbl.Location = New System.Drawing.Point(15, 12)
        Me.ToLnDmLbl.Name = "ToLnDmLbl"
        Me.ToLnDmLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToLnDmLbl.Size = New System.Drawing.Size(180, 16)
        Me.ToLnDmLbl.TabIndex = 2
        Me.ToLnDmLbl.Text = "受信データ監視条件(16進入力)"
        '
        'PrDtCoTitleLbl
        '
        Me.PrDtCoTitleLbl.BackColor = System.Drawing.Color.Transparent
        Me.PrDtCoTitleLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrDtCoTitleLbl.ForeColor = System.Drawing.Color.Black
        Me.PrDtCoTitleLbl.Location = New System.Drawing.Point(15, 33)
        Me.PrDtCoTitleLbl.Name = "PrDtCoTitleLbl"
        Me.PrDtCoTitleLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PrDtCoTitleLbl.Size = New System.Drawing.Size(70, 16)
        Me.PrDtCoTitleLbl.TabIndex = 3
        Me.PrDtCoTitleLbl.Text = "使用条件数"
        '
        'PrDtCoLbl
        '
        Me.PrDtCoLbl.BackColor = System.Drawing.Color.Transparent
        Me.PrDtCoLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrDtCoLbl.ForeColor = System.Drawing.Color.Black
        Me.PrDtCoLbl.Location = New System.Drawing.Point(90, 33)
        Me.PrDtCoLbl.Name = "PrDtCoLbl"
        Me.PrDtCoLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PrDtCoLbl.Size = New System.Drawing.Size(40, 16)
        Me.PrDtCoLbl.TabIndex = 4
        Me.PrDtCoLbl.Text = "0"
        '
        'ToLnDmGrid
        '
        Me.ToLnDmGrid.AllowUserToAddRows = False
        Me.ToLnDmGrid.AllowUserToDeleteRows = False
        Me.ToLnDmGrid.AllowUserToResizeRows = False
        Me.ToLnDmGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ToLnDmGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NoCol, Me.Wd1Col, Me.Wd2Col})
        Me.ToLnDmGrid.Location = New System.Drawing.Point(15, 55)
        Me.ToLnDmGrid.Name = "ToLnDmGrid"
        Me.ToLnDmGrid.RowHeadersVisible = False
        Me.ToLnDmGrid.RowTemplate.Height = 21
        Me.ToLnDmGrid.Size = New System.Drawing.Size(274, 396)
        Me.ToLnDmGrid.TabIndex = 0
        '
        'NoCol
        '
        Me.NoCol.HeaderText = "No."
        Me.NoCol.Name = "NoCol"
        Me.NoCol.ReadOnly = True
        Me.NoCol.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NoCol.Width = 50
        '
        'Wd1Col
        '
        Me.Wd1Col.HeaderText = "ワード1"
        Me.Wd1Col.Name = "Wd1Col"
        Me.Wd1Col.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Wd1Col.Width = 103
        '
        'Wd2Col
        '
        Me.Wd2Col.HeaderText = "ワード2"
        Me.Wd2Col.Name = "Wd2Col"
        Me.Wd2Col.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Wd2Col.Width = 103
        '
        'frmToLnDmon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(304, 503)
        Me.Controls.Add(Me.ToLnDmGrid)
        Me.Controls.Add(Me.PrDtCoLbl)
        Me.Controls.Add(Me.PrDtCoTitleLbl)
        Me.Controls.Add(Me.ToLnDmLbl)
        Me.Controls.Add(Me.HnENTBt)
        Me.Controls.Add(Me.Image1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmToLnDmon"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "受信データ監視設定"
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToLnDmGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
