Partial Class frmMon
    Inherits System.Windows.Forms.Form

    'メモ:以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me._IoBtUTx_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_1, CType(1, Short))
        Me._IoBtUTx_1.Location = New System.Drawing.Point(451, 123)
        Me._IoBtUTx_1.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me._IoBtUTx_1.MaxLength = 0
        Me._IoBtUTx_1.Name = "_IoBtUTx_1"
        Me._IoBtUTx_1.ReadOnly = True
        Me._IoBtUTx_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_1.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_1.TabIndex = 249
        Me._IoBtUTx_1.TabStop = False
        Me._IoBtUTx_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtUTx_2
        '
        Me._IoBtUTx_2.AcceptsReturn = True
        Me._IoBtUTx_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtUTx_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_2, CType(2, Short))
        Me._IoBtUTx_2.Location = New System.Drawing.Point(451, 136)
        Me._IoBtUTx_2.MaxLength = 0
        Me._IoBtUTx_2.Name = "_IoBtUTx_2"
        Me._IoBtUTx_2.ReadOnly = True
        Me._IoBtUTx_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_2.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_2.TabIndex = 251
        Me._IoBtUTx_2.TabStop = False
        Me._IoBtUTx_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtUTx_3
        '
        Me._IoBtUTx_3.AcceptsReturn = True
        Me._IoBtUTx_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtUTx_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_3, CType(3, Short))
        Me._IoBtUTx_3.Location = New System.Drawing.Point(451, 149)
        Me._IoBtUTx_3.MaxLength = 0
        Me._IoBtUTx_3.Name = "_IoBtUTx_3"
        Me._IoBtUTx_3.ReadOnly = True
        Me._IoBtUTx_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_3.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_3.TabIndex = 253
        Me._IoBtUTx_3.TabStop = False
        Me._IoBtUTx_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtUTx_4
        '
        Me._IoBtUTx_4.AcceptsReturn = True
        Me._IoBtUTx_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtUTx_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_4, CType(4, Short))
        Me._IoBtUTx_4.Location = New System.Drawing.Point(451, 162)
        Me._IoBtUTx_4.MaxLength = 0
        Me._IoBtUTx_4.Name = "_IoBtUTx_4"
        Me._IoBtUTx_4.ReadOnly = True
        Me._IoBtUTx_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_4.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_4.TabIndex = 255
        Me._IoBtUTx_4.TabStop = False
        Me._IoBtUTx_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtUTx_5
        '
        Me._IoBtUTx_5.AcceptsReturn = True
        Me._IoBtUTx_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtUTx_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_5, CType(5, Short))
        Me._IoBtUTx_5.Location = New System.Drawing.Point(451, 175)
        Me._IoBtUTx_5.MaxLength = 0
        Me._IoBtUTx_5.Name = "_IoBtUTx_5"
        Me._IoBtUTx_5.ReadOnly = True
        Me._IoBtUTx_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_5.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_5.TabIndex = 257
        Me._IoBtUTx_5.TabStop = False
        Me._IoBtUTx_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtUTx_6
        '
        Me._IoBtUTx_6.AcceptsReturn = True
        Me._IoBtUTx_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtUTx_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_6, CType(6, Short))
        Me._IoBtUTx_6.Location = New System.Drawing.Point(451, 188)
        Me._IoBtUTx_6.MaxLength = 0
        Me._IoBtUTx_6.Name = "_IoBtUTx_6"
        Me._IoBtUTx_6.ReadOnly = True
        Me._IoBtUTx_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_6.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_6.TabIndex = 259
        Me._IoBtUTx_6.TabStop = False
        Me._IoBtUTx_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtUTx_7
        '
        Me._IoBtUTx_7.AcceptsReturn = True
        Me._IoBtUTx_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtUTx_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_7, CType(7, Short))
        Me._IoBtUTx_7.Location = New System.Drawing.Point(451, 201)
        Me._IoBtUTx_7.MaxLength = 0
        Me._IoBtUTx_7.Name = "_IoBtUTx_7"
        Me._IoBtUTx_7.ReadOnly = True
        Me._IoBtUTx_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_7.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_7.TabIndex = 261
        Me._IoBtUTx_7.TabStop = False
        Me._IoBtUTx_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtUTx_8
        '
        Me._IoBtUTx_8.AcceptsReturn = True
        Me._IoBtUTx_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtUTx_8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_8, CType(8, Short))
        Me._IoBtUTx_8.Location = New System.Drawing.Point(451, 217)
        Me._IoBtUTx_8.MaxLength = 0
        Me._IoBtUTx_8.Name = "_IoBtUTx_8"
        Me._IoBtUTx_8.ReadOnly = True
        Me._IoBtUTx_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_8.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_8.TabIndex = 263
        Me._IoBtUTx_8.TabStop = False
        Me._IoBtUTx_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtUTx_9
        '
        Me._IoBtUTx_9.AcceptsReturn = True
        Me._IoBtUTx_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtUTx_9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_9, CType(9, Short))
        Me._IoBtUTx_9.Location = New System.Drawing.Point(451, 230)
        Me._IoBtUTx_9.MaxLength = 0
        Me._IoBtUTx_9.Name = "_IoBtUTx_9"
        Me._IoBtUTx_9.ReadOnly = True
        Me._IoBtUTx_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_9.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_9.TabIndex = 265
        Me._IoBtUTx_9.TabStop = False
        Me._IoBtUTx_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtUTx_10
        '
        Me._IoBtUTx_10.AcceptsReturn = True
        Me._IoBtUTx_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtUTx_10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_10, CType(10, Short))
        Me._IoBtUTx_10.Location = New System.Drawing.Point(451, 243)
        Me._IoBtUTx_10.MaxLength = 0
        Me._IoBtUTx_10.Name = "_IoBtUTx_10"
        Me._IoBtUTx_10.ReadOnly = True
        Me._IoBtUTx_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_10.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_10.TabIndex = 267
        Me._IoBtUTx_10.TabStop = False
        Me._IoBtUTx_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtUTx_11
        '
        Me._IoBtUTx_11.AcceptsReturn = True
        Me._IoBtUTx_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtUTx_11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_11, CType(11, Short))
        Me._IoBtUTx_11.Location = New System.Drawing.Point(451, 256)
        Me._IoBtUTx_11.MaxLength = 0
        Me._IoBtUTx_11.Name = "_IoBtUTx_11"
        Me._IoBtUTx_11.ReadOnly = True
        Me._IoBtUTx_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_11.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_11.TabIndex = 269
        Me._IoBtUTx_11.TabStop = False
        Me._IoBtUTx_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtUTx_12
        '
        Me._IoBtUTx_12.AcceptsReturn = True
        Me._IoBtUTx_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_12.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtUTx_12.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_12, CType(12, Short))
        Me._IoBtUTx_12.Location = New System.Drawing.Point(451, 269)
        Me._IoBtUTx_12.MaxLength = 0
        Me._IoBtUTx_12.Name = "_IoBtUTx_12"
        Me._IoBtUTx_12.ReadOnly = True
        Me._IoBtUTx_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_12.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_12.TabIndex = 271
        Me._IoBtUTx_12.TabStop = False
        Me._IoBtUTx_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtUTx_13
        '
        Me._IoBtUTx_13.AcceptsReturn = True
        Me._IoBtUTx_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_13.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtUTx_13.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_13, CType(13, Short))
        Me._IoBtUTx_13.Location = New System.Drawing.Point(451, 282)
        Me._IoBtUTx_13.MaxLength = 0
        Me._IoBtUTx_13.Name = "_IoBtUTx_13"
        Me._IoBtUTx_13.ReadOnly = True
        Me._IoBtUTx_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_13.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_13.TabIndex = 273
        Me._IoBtUTx_13.TabStop = False
        Me._IoBtUTx_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtUTx_14
        '
        Me._IoBtUTx_14.AcceptsReturn = True
        Me._IoBtUTx_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_14.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtUTx_14.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_14, CType(14, Short))
        Me._IoBtUTx_14.Location = New System.Drawing.Point(451, 295)
        Me._IoBtUTx_14.MaxLength = 0
        Me._IoBtUTx_14.Name = "_IoBtUTx_14"
        Me._IoBtUTx_14.ReadOnly = True
        Me._IoBtUTx_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_14.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_14.TabIndex = 275
        Me._IoBtUTx_14.TabStop = False
        Me._IoBtUTx_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtUTx_15
        '
        Me._IoBtUTx_15.AcceptsReturn = True
        Me._IoBtUTx_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_15.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtUTx_15.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_15, CType(15, Short))
        Me._IoBtUTx_15.Location = New System.Drawing.Point(451, 308)
        Me._IoBtUTx_15.MaxLength = 0
        Me._IoBtUTx_15.Name = "_IoBtUTx_15"
        Me._IoBtUTx_15.ReadOnly = True
        Me._IoBtUTx_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_15.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_15.TabIndex = 277
        Me._IoBtUTx_15.TabStop = False
        Me._IoBtUTx_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtUTx_16
        '
        Me._IoBtUTx_16.AcceptsReturn = True
        Me._IoBtUTx_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_16.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtUTx_16.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_16, CType(16, Short))
        Me._IoBtUTx_16.Location = New System.Drawing.Point(451, 324)
        Me._IoBtUTx_16.MaxLength = 0
        Me._IoBtUTx_16.Name = "_IoBtUTx_16"
        Me._IoBtUTx_16.ReadOnly = True
        Me._IoBtUTx_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_16.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_16.TabIndex = 279
        Me._IoBtUTx_16.TabStop = False
        Me._IoBtUTx_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtUTx_17
        '
        Me._IoBtUTx_17.AcceptsReturn = True
        Me._IoBtUTx_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_17.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtUTx_17.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_17, CType(17, Short))
        Me._IoBtUTx_17.Location = New System.Drawing.Point(451, 337)
        Me._IoBtUTx_17.MaxLength = 0
        Me._IoBtUTx_17.Name = "_IoBtUTx_17"
        Me._IoBtUTx_17.ReadOnly = True
        Me._IoBtUTx_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_17.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_17.TabIndex = 281
        Me._IoBtUTx_17.TabStop = False
        Me._IoBtUTx_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtUTx_18
        '
        Me._IoBtUTx_18.AcceptsReturn = True
        Me._IoBtUTx_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_18.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtUTx_18.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_18, CType(18, Short))
        Me._IoBtUTx_18.Location = New System.Drawing.Point(451, 350)
        Me._IoBtUTx_18.MaxLength = 0
        Me._IoBtUTx_18.Name = "_IoBtUTx_18"
        Me._IoBtUTx_18.ReadOnly = True
        Me._IoBtUTx_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_18.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_18.TabIndex = 283
        Me._IoBtUTx_18.TabStop = False
        Me._IoBtUTx_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtUTx_19
        '
        Me._IoBtUTx_19.AcceptsReturn = True
        Me._IoBtUTx_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_19.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtUTx_19.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_19, CType(19, Short))
        Me._IoBtUTx_19.Location = New System.Drawing.Point(451, 363)
        Me._IoBtUTx_19.MaxLength = 0
        Me._IoBtUTx_19.Name = "_IoBtUTx_19"
        Me._IoBtUTx_19.ReadOnly = True
        Me._IoBtUTx_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_19.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_19.TabIndex = 285
        Me._IoBtUTx_19.TabStop = False
        Me._IoBtUTx_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtUTx_20
        '
        Me._IoBtUTx_20.AcceptsReturn = True
        Me._IoBtUTx_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_20.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtUTx_20.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_20, CType(20, Short))
        Me._IoBtUTx_20.Location = New System.Drawing.Point(451, 376)
        Me._IoBtUTx_20.MaxLength = 0
        Me._IoBtUTx_20.Name = "_IoBtUTx_20"
        Me._IoBtUTx_20.ReadOnly = True
        Me._IoBtUTx_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_20.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_20.TabIndex = 287
        Me._IoBtUTx_20.TabStop = False
        Me._IoBtUTx_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtUTx_21
        '
        Me._IoBtUTx_21.AcceptsReturn = True
        Me._IoBtUTx_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_21.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtUTx_21.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_21, CType(21, Short))
        Me._IoBtUTx_21.Location = New System.Drawing.Point(451, 389)
        Me._IoBtUTx_21.MaxLength = 0
        Me._IoBtUTx_21.Name = "_IoBtUTx_21"
        Me._IoBtUTx_21.ReadOnly = True
        Me._IoBtUTx_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_21.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_21.TabIndex = 289
        Me._IoBtUTx_21.TabStop = False
        Me._IoBtUTx_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtUTx_22
        '
        Me._IoBtUTx_22.AcceptsReturn = True
        Me._IoBtUTx_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_22.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtUTx_22.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_22, CType(22, Short))
        Me._IoBtUTx_22.Location = New System.Drawing.Point(451, 402)
        Me._IoBtUTx_22.MaxLength = 0
        Me._IoBtUTx_22.Name = "_IoBtUTx_22"
        Me._IoBtUTx_22.ReadOnly = True
        Me._IoBtUTx_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_22.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_22.TabIndex = 291
        Me._IoBtUTx_22.TabStop = False
        Me._IoBtUTx_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtUTx_23
        '
        Me._IoBtUTx_23.AcceptsReturn = True
        Me._IoBtUTx_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_23.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtUTx_23.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_23, CType(23, Short))
        Me._IoBtUTx_23.Location = New System.Drawing.Point(451, 415)
        Me._IoBtUTx_23.MaxLength = 0
        Me._IoBtUTx_23.Name = "_IoBtUTx_23"
        Me._IoBtUTx_23.ReadOnly = True
        Me._IoBtUTx_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_23.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_23.TabIndex = 293
        Me._IoBtUTx_23.TabStop = False
        Me._IoBtUTx_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtUTx_24
        '
        Me._IoBtUTx_24.AcceptsReturn = True
        Me._IoBtUTx_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_24.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtUTx_24.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_24, CType(24, Short))
        Me._IoBtUTx_24.Location = New System.Drawing.Point(451, 431)
        Me._IoBtUTx_24.MaxLength = 0
        Me._IoBtUTx_24.Name = "_IoBtUTx_24"
        Me._IoBtUTx_24.ReadOnly = True
        Me._IoBtUTx_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_24.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_24.TabIndex = 295
        Me._IoBtUTx_24.TabStop = False
        Me._IoBtUTx_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtUTx_25
        '
        Me._IoBtUTx_25.AcceptsReturn = True
        Me._IoBtUTx_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_25.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtUTx_25.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_25, CType(25, Short))
        Me._IoBtUTx_25.Location = New System.Drawing.Point(451, 444)
        Me._IoBtUTx_25.MaxLength = 0
        Me._IoBtUTx_25.Name = "_IoBtUTx_25"
        Me._IoBtUTx_25.ReadOnly = True
        Me._IoBtUTx_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_25.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_25.TabIndex = 297
        Me._IoBtUTx_25.TabStop = False
        Me._IoBtUTx_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtUTx_26
        '
        Me._IoBtUTx_26.AcceptsReturn = True
        Me._IoBtUTx_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_26.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtUTx_26.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_26, CType(26, Short))
        Me._IoBtUTx_26.Location = New System.Drawing.Point(451, 457)
        Me._IoBtUTx_26.MaxLength = 0
        Me._IoBtUTx_26.Name = "_IoBtUTx_26"
        Me._IoBtUTx_26.ReadOnly = True
        Me._IoBtUTx_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_26.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_26.TabIndex = 299
        Me._IoBtUTx_26.TabStop = False
        Me._IoBtUTx_26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtUTx_27
        '
        Me._IoBtUTx_27.AcceptsReturn = True
        Me._IoBtUTx_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_27.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_27.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtUTx_27.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_27, CType(27, Short))
        Me._IoBtUTx_27.Location = New System.Drawing.Point(451, 470)
        Me._IoBtUTx_27.MaxLength = 0
        Me._IoBtUTx_27.Name = "_IoBtUTx_27"
        Me._IoBtUTx_27.ReadOnly = True
        Me._IoBtUTx_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_27.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_27.TabIndex = 301
        Me._IoBtUTx_27.TabStop = False
        Me._IoBtUTx_27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtUTx_28
        '
        Me._IoBtUTx_28.AcceptsReturn = True
        Me._IoBtUTx_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_28.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_28.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_28.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtUTx_28.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_28, CType(28, Short))
        Me._IoBtUTx_28.Location = New System.Drawing.Point(451, 483)
        Me._IoBtUTx_28.MaxLength = 0
        Me._IoBtUTx_28.Name = "_IoBtUTx_28"
        Me._IoBtUTx_28.ReadOnly = True
        Me._IoBtUTx_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_28.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_28.TabIndex = 303
        Me._IoBtUTx_28.TabStop = False
        Me._IoBtUTx_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtUTx_29
        '
        Me._IoBtUTx_29.AcceptsReturn = True
        Me._IoBtUTx_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_29.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_29.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtUTx_29.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_29, CType(29, Short))
        Me._IoBtUTx_29.Location = New System.Drawing.Point(451, 496)
        Me._IoBtUTx_29.MaxLength = 0
        Me._IoBtUTx_29.Name = "_IoBtUTx_29"
        Me._IoBtUTx_29.ReadOnly = True
        Me._IoBtUTx_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_29.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_29.TabIndex = 305
        Me._IoBtUTx_29.TabStop = False
        Me._IoBtUTx_29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtUTx_30
        '
        Me._IoBtUTx_30.AcceptsReturn = True
        Me._IoBtUTx_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_30.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtUTx_30.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_30, CType(30, Short))
        Me._IoBtUTx_30.Location = New System.Drawing.Point(451, 509)
        Me._IoBtUTx_30.MaxLength = 0
        Me._IoBtUTx_30.Name = "_IoBtUTx_30"
        Me._IoBtUTx_30.ReadOnly = True
        Me._IoBtUTx_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_30.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_30.TabIndex = 307
        Me._IoBtUTx_30.TabStop = False
        Me._IoBtUTx_30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtUTx_31
        '
        Me._IoBtUTx_31.AcceptsReturn = True
        Me._IoBtUTx_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_31.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtUTx_31.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_31, CType(31, Short))
        Me._IoBtUTx_31.Location = New System.Drawing.Point(451, 522)
        Me._IoBtUTx_31.MaxLength = 0
        Me._IoBtUTx_31.Name = "_IoBtUTx_31"
        Me._IoBtUTx_31.ReadOnly = True
        Me._IoBtUTx_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_31.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_31.TabIndex = 309
        Me._IoBtUTx_31.TabStop = False
        Me._IoBtUTx_31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtDTx_0
        '
        Me._IoBtDTx_0.AcceptsReturn = True
        Me._IoBtDTx_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtDTx_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtDTx_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtDTx_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtDTx_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtDTx_0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtDTx.SetIndex(Me._IoBtDTx_0, CType(0, Short))
        Me._IoBtDTx_0.Location = New System.Drawing.Point(489, 110)
        Me._IoBtDTx_0.MaxLength = 0
        Me._IoBtDTx_0.Name = "_IoBtDTx_0"
        Me._IoBtDTx_0.ReadOnly = True
        Me._IoBtDTx_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtDTx_0.Size = New System.Drawing.Size(35, 17)
        Me._IoBtDTx_0.TabIndex = 248
        Me._IoBtDTx_0.TabStop = False
        Me._IoBtDTx_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtDTx_1
        '
        Me._IoBtDTx_1.AcceptsReturn = True
        Me._IoBtDTx_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtDTx_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtDTx_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtDTx_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtDTx_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtDTx_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtDTx.SetIndex(Me._IoBtDTx_1, CType(1, Short))
        Me._IoBtDTx_1.Location = New System.Drawing.Point(489, 123)
        Me._IoBtDTx_1.MaxLength = 0
        Me._IoBtDTx_1.Name = "_IoBtDTx_1"
        Me._IoBtDTx_1.ReadOnly = True
        Me._IoBtDTx_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtDTx_1.Size = New System.Drawing.Size(35, 17)
        Me._IoBtDTx_1.TabIndex = 250
        Me._IoBtDTx_1.TabStop = False
        Me._IoBtDTx_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtDTx_2
        '
        Me._IoBtDTx_2.AcceptsReturn = True
        Me._IoBtDTx_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtDTx_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtDTx_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtDTx_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtDTx_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtDTx_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtDTx.SetIndex(Me._IoBtDTx_2, CType(2, Short))
        Me._IoBtDTx_2.Location = New System.Drawing.Point(489, 136)
        Me._IoBtDTx_2.MaxLength = 0
        Me._IoBtDTx_2.Name = "_IoBtDTx_2"
        Me._IoBtDTx_2.ReadOnly = True
        Me._IoBtDTx_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtDTx_2.Size = New System.Drawing.Size(35, 17)
        Me._IoBtDTx_2.TabIndex = 252
        Me._IoBtDTx_2.TabStop = False
        Me._IoBtDTx_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtDTx_3
        '
        Me._IoBtDTx_3.AcceptsReturn = True
        Me._IoBtDTx_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtDTx_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtDTx_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtDTx_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtDTx_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtDTx_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtDTx.SetIndex(Me._IoBtDTx_3, CType(3, Short))
        Me._IoBtDTx_3.Location = New System.Drawing.Point(489, 149)
        Me._IoBtDTx_3.MaxLength = 0
        Me._IoBtDTx_3.Name = "_IoBtDTx_3"
        Me._IoBtDTx_3.ReadOnly = True
        Me._IoBtDTx_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtDTx_3.Size = New System.Drawing.Size(35, 17)
        Me._IoBtDTx_3.TabIndex = 254
        Me._IoBtDTx_3.TabStop = False
        Me._IoBtDTx_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtDTx_4
        '
        Me._IoBtDTx_4.AcceptsReturn = True
        Me._IoBtDTx_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtDTx_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtDTx_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtDTx_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtDTx_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtDTx_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtDTx.SetIndex(Me._IoBtDTx_4, CType(4, Short))
        Me._IoBtDTx_4.Location = New System.Drawing.Point(489, 162)
        Me._IoBtDTx_4.MaxLength = 0
        Me._IoBtDTx_4.Name = "_IoBtDTx_4"
        Me._IoBtDTx_4.ReadOnly = True
        Me._IoBtDTx_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtDTx_4.Size = New System.Drawing.Size(35, 17)
        Me._IoBtDTx_4.TabIndex = 256
        Me._IoBtDTx_4.TabStop = False
        Me._IoBtDTx_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtDTx_5
        '
        Me._IoBtDTx_5.AcceptsReturn = True
        Me._IoBtDTx_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtDTx_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtDTx_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtDTx_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtDTx_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtDTx_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtDTx.SetIndex(Me._IoBtDTx_5, CType(5, Short))
        Me._IoBtDTx_5.Location = New System.Drawing.Point(489, 175)
        Me._IoBtDTx_5.MaxLength = 0
        Me._IoBtDTx_5.Name = "_IoBtDTx_5"
        Me._IoBtDTx_5.ReadOnly = True
        Me._IoBtDTx_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtDTx_5.Size = New System.Drawing.Size(35, 17)
        Me._IoBtDTx_5.TabIndex = 258
        Me._IoBtDTx_5.TabStop = False
        Me._IoBtDTx_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtDTx_6
        '
        Me._IoBtDTx_6.AcceptsReturn = True
        Me._IoBtDTx_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtDTx_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtDTx_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtDTx_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtDTx_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtDTx_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtDTx.SetIndex(Me._IoBtDTx_6, CType(6, Short))
        Me._IoBtDTx_6.Location = New System.Drawing.Point(489, 188)
        Me._IoBtDTx_6.MaxLength = 0
        Me._IoBtDTx_6.Name = "_IoBtDTx_6"
        Me._IoBtDTx_6.ReadOnly = True
        Me._IoBtDTx_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtDTx_6.Size = New System.Drawing.Size(35, 17)
        Me._IoBtDTx_6.TabIndex = 260
        Me._IoBtDTx_6.TabStop = False
        Me._IoBtDTx_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtDTx_7
        '
        Me._IoBtDTx_7.AcceptsReturn = True
        Me._IoBtDTx_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtDTx_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtDTx_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtDTx_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtDTx_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtDTx_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtDTx.SetIndex(Me._IoBtDTx_7, CType(7, Short))
        Me._IoBtDTx_7.Location = New System.Drawing.Point(489, 201)
        Me._IoBtDTx_7.MaxLength = 0
        Me._IoBtDTx_7.Name = "_IoBtDTx_7"
        Me._IoBtDTx_7.ReadOnly = True
        Me._IoBtDTx_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtDTx_7.Size = New System.Drawing.Size(35, 17)
        Me._IoBtDTx_7.TabIndex = 262
        Me._IoBtDTx_7.TabStop = False
        Me._IoBtDTx_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtDTx_8
        '
        Me._IoBtDTx_8.AcceptsReturn = True
        Me._IoBtDTx_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtDTx_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtDTx_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtDTx_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtDTx_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtDTx_8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtDTx.SetIndex(Me._IoBtDTx_8, CType(8, Short))
        Me._IoBtDTx_8.Location = New System.Drawing.Point(489, 217)
        Me._IoBtDTx_8.MaxLength = 0
        Me._IoBtDTx_8.Name = "_IoBtDTx_8"
        Me._IoBtDTx_8.ReadOnly = True
        Me._IoBtDTx_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtDTx_8.Size = New System.Drawing.Size(35, 17)
        Me._IoBtDTx_8.TabIndex = 264
        Me._IoBtDTx_8.TabStop = False
        Me._IoBtDTx_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtDTx_9
        '
        Me._IoBtDTx_9.AcceptsReturn = True
        Me._IoBtDTx_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtDTx_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtDTx_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtDTx_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtDTx_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtDTx_9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtDTx.SetIndex(Me._IoBtDTx_9, CType(9, Short))
        Me._IoBtDTx_9.Location = New System.Drawing.Point(489, 230)
        Me._IoBtDTx_9.MaxLength = 0
        Me._IoBtDTx_9.Name = "_IoBtDTx_9"
        Me._IoBtDTx_9.ReadOnly = True
        Me._IoBtDTx_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtDTx_9.Size = New System.Drawing.Size(35, 17)
        Me._IoBtDTx_9.TabIndex = 266
        Me._IoBtDTx_9.TabStop = False
        Me._IoBtDTx_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtDTx_10
        '
        Me._IoBtDTx_10.AcceptsReturn = True
        Me._IoBtDTx_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtDTx_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtDTx_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtDTx_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtDTx_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtDTx_10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtDTx.SetIndex(Me._IoBtDTx_10, CType(10, Short))
        Me._IoBtDTx_10.Location = New System.Drawing.Point(489, 243)
        Me._IoBtDTx_10.MaxLength = 0
        Me._IoBtDTx_10.Name = "_IoBtDTx_10"
        Me._IoBtDTx_10.ReadOnly = True
        Me._IoBtDTx_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtDTx_10.Size = New System.Drawing.Size(35, 17)
        Me._IoBtDTx_10.TabIndex = 268
        Me._IoBtDTx_10.TabStop = False
        Me._IoBtDTx_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtDTx_11
        '
        Me._IoBtDTx_11.AcceptsReturn = True
        Me._IoBtDTx_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtDTx_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtDTx_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtDTx_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtDTx_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtDTx_11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtDTx.SetIndex(Me._IoBtDTx_11, CType(11, Short))
        Me._IoBtDTx_11.Location = New System.Drawing.Point(489, 256)
        Me._IoBtDTx_11.MaxLength = 0
        Me._IoBtDTx_11.Name = "_IoBtDTx_11"
        Me._IoBtDTx_11.ReadOnly = True
        Me._IoBtDTx_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtDTx_11.Size = New System.Drawing.Size(35, 17)
        Me._IoBtDTx_11.TabIndex = 270
        Me._IoBtDTx_11.TabStop = False
        Me._IoBtDTx_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtDTx_12
        '
        Me._IoBtDTx_12.AcceptsReturn = True
        Me._IoBtDTx_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtDTx_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtDTx_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtDTx_12.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtDTx_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtDTx_12.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtDTx.SetIndex(Me._IoBtDTx_12, CType(12, Short))
        Me._IoBtDTx_12.Location = New System.Drawing.Point(489, 269)
        Me._IoBtDTx_12.MaxLength = 0
        Me._IoBtDTx_12.Name = "_IoBtDTx_12"
        Me._IoBtDTx_12.ReadOnly = True
        Me._IoBtDTx_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtDTx_12.Size = New System.Drawing.Size(35, 17)
        Me._IoBtDTx_12.TabIndex = 272
        Me._IoBtDTx_12.TabStop = False
        Me._IoBtDTx_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtDTx_13
        '
        Me._IoBtDTx_13.AcceptsReturn = True
        Me._IoBtDTx_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtDTx_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtDTx_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtDTx_13.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtDTx_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtDTx_13.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtDTx.SetIndex(Me._IoBtDTx_13, CType(13, Short))
        Me._IoBtDTx_13.Location = New System.Drawing.Point(489, 282)
        Me._IoBtDTx_13.MaxLength = 0
        Me._IoBtDTx_13.Name = "_IoBtDTx_13"
        Me._IoBtDTx_13.ReadOnly = True
        Me._IoBtDTx_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtDTx_13.Size = New System.Drawing.Size(35, 17)
        Me._IoBtDTx_13.TabIndex = 274
        Me._IoBtDTx_13.TabStop = False
        Me._IoBtDTx_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtDTx_14
        '
        Me._IoBtDTx_14.AcceptsReturn = True
        Me._IoBtDTx_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtDTx_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtDTx_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtDTx_14.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtDTx_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtDTx_14.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtDTx.SetIndex(Me._IoBtDTx_14, CType(14, Short))
        Me._IoBtDTx_14.Location = New System.Drawing.Point(489, 295)
        Me._IoBtDTx_14.MaxLength = 0
        Me._IoBtDTx_14.Name = "_IoBtDTx_14"
        Me._IoBtDTx_14.ReadOnly = True
        Me._IoBtDTx_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtDTx_14.Size = New System.Drawing.Size(35, 17)
        Me._IoBtDTx_14.TabIndex = 276
        Me._IoBtDTx_14.TabStop = False
        Me._IoBtDTx_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtDTx_15
        '
        Me._IoBtDTx_15.AcceptsReturn = True
        Me._IoBtDTx_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtDTx_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtDTx_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtDTx_15.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtDTx_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtDTx_15.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtDTx.SetIndex(Me._IoBtDTx_15, CType(15, Short))
        Me._IoBtDTx_15.Location = New System.Drawing.Point(489, 308)
        Me._IoBtDTx_15.MaxLength = 0
        Me._IoBtDTx_15.Name = "_IoBtDTx_15"
        Me._IoBtDTx_15.ReadOnly = True
        Me._IoBtDTx_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtDTx_15.Size = New System.Drawing.Size(35, 17)
        Me._IoBtDTx_15.TabIndex = 278
        Me._IoBtDTx_15.TabStop = False
        Me._IoBtDTx_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtDTx_16
        '
        Me._IoBtDTx_16.AcceptsReturn = True
        Me._IoBtDTx_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtDTx_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtDTx_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtDTx_16.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtDTx_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtDTx_16.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtDTx.SetIndex(Me._IoBtDTx_16, CType(16, Short))
        Me._IoBtDTx_16.Location = New System.Drawing.Point(489, 324)
        Me._IoBtDTx_16.MaxLength = 0
        Me._IoBtDTx_16.Name = "_IoBtDTx_16"
        Me._IoBtDTx_16.ReadOnly = True
        Me._IoBtDTx_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtDTx_16.Size = New System.Drawing.Size(35, 17)
        Me._IoBtDTx_16.TabIndex = 280
        Me._IoBtDTx_16.TabStop = False
        Me._IoBtDTx_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtDTx_17
        '
        Me._IoBtDTx_17.AcceptsReturn = True
        Me._IoBtDTx_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtDTx_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtDTx_17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtDTx_17.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtDTx_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtDTx_17.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtDTx.SetIndex(Me._IoBtDTx_17, CType(17, Short))
        Me._IoBtDTx_17.Location = New System.Drawing.Point(489, 337)
        Me._IoBtDTx_17.MaxLength = 0
        Me._IoBtDTx_17.Name = "_IoBtDTx_17"
        Me._IoBtDTx_17.ReadOnly = True
        Me._IoBtDTx_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtDTx_17.Size = New System.Drawing.Size(35, 17)
        Me._IoBtDTx_17.TabIndex = 282
        Me._IoBtDTx_17.TabStop = False
        Me._IoBtDTx_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtDTx_18
        '
        Me._IoBtDTx_18.AcceptsReturn = True
        Me._IoBtDTx_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtDTx_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtDTx_18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtDTx_18.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtDTx_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtDTx_18.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtDTx.SetIndex(Me._IoBtDTx_18, CType(18, Short))
        Me._IoBtDTx_18.Location = New System.Drawing.Point(489, 350)
        Me._IoBtDTx_18.MaxLength = 0
        Me._IoBtDTx_18.Name = "_IoBtDTx_18"
        Me._IoBtDTx_18.ReadOnly = True
        Me._IoBtDTx_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtDTx_18.Size = New System.Drawing.Size(35, 17)
        Me._IoBtDTx_18.TabIndex = 284
        Me._IoBtDTx_18.TabStop = False
        Me._IoBtDTx_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtDTx_19
        '
        Me._IoBtDTx_19.AcceptsReturn = True
        Me._IoBtDTx_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtDTx_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtDTx_19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtDTx_19.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtDTx_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtDTx_19.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtDTx.SetIndex(Me._IoBtDTx_19, CType(19, Short))
        Me._IoBtDTx_19.Location = New System.Drawing.Point(489, 363)
        Me._IoBtDTx_19.MaxLength = 0
        Me._IoBtDTx_19.Name = "_IoBtDTx_19"
        Me._IoBtDTx_19.ReadOnly = True
        Me._IoBtDTx_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtDTx_19.Size = New System.Drawing.Size(35, 17)
        Me._IoBtDTx_19.TabIndex = 286
        Me._IoBtDTx_19.TabStop = False
        Me._IoBtDTx_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtDTx_20
        '
        Me._IoBtDTx_20.AcceptsReturn = True
        Me._IoBtDTx_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtDTx_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtDTx_20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtDTx_20.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtDTx_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtDTx_20.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtDTx.SetIndex(Me._IoBtDTx_20, CType(20, Short))
        Me._IoBtDTx_20.Location = New System.Drawing.Point(489, 376)
        Me._IoBtDTx_20.MaxLength = 0
        Me._IoBtDTx_20.Name = "_IoBtDTx_20"
        Me._IoBtDTx_20.ReadOnly = True
        Me._IoBtDTx_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtDTx_20.Size = New System.Drawing.Size(35, 17)
        Me._IoBtDTx_20.TabIndex = 288
        Me._IoBtDTx_20.TabStop = False
        Me._IoBtDTx_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtDTx_21
        '
        Me._IoBtDTx_21.AcceptsReturn = True
        Me._IoBtDTx_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtDTx_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtDTx_21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtDTx_21.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtDTx_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtDTx_21.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtDTx.SetIndex(Me._IoBtDTx_21, CType(21, Short))
        Me._IoBtDTx_21.Location = New System.Drawing.Point(489, 389)
        Me._IoBtDTx_21.MaxLength = 0
        Me._IoBtDTx_21.Name = "_IoBtDTx_21"
        Me._IoBtDTx_21.ReadOnly = True
        Me._IoBtDTx_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtDTx_21.Size = New System.Drawing.Size(35, 17)
        Me._IoBtDTx_21.TabIndex = 290
        Me._IoBtDTx_21.TabStop = False
        Me._IoBtDTx_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtDTx_22
        '
        Me._IoBtDTx_22.AcceptsReturn = True
        Me._IoBtDTx_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtDTx_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub
End Class
