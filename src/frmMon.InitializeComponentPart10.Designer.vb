Partial Friend Class frmMon
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナーで生成されたコード "
	
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMon))
        Me.IOPLED458.TabStop = False
        Me.IOPLED459.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED459.Location = New System.Drawing.Point(241, 486)
        Me.IOPLED459.Name = "IOPLED459"
        Me.IOPLED459.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED459.TabIndex = 854
        Me.IOPLED459.TabStop = False
        Me.IOPLED460.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED460.Location = New System.Drawing.Point(225, 486)
        Me.IOPLED460.Name = "IOPLED460"
        Me.IOPLED460.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED460.TabIndex = 854
        Me.IOPLED460.TabStop = False
        Me.IOPLED461.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED461.Location = New System.Drawing.Point(209, 486)
        Me.IOPLED461.Name = "IOPLED461"
        Me.IOPLED461.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED461.TabIndex = 854
        Me.IOPLED461.TabStop = False
        Me.IOPLED462.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED462.Location = New System.Drawing.Point(193, 486)
        Me.IOPLED462.Name = "IOPLED462"
        Me.IOPLED462.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED462.TabIndex = 854
        Me.IOPLED462.TabStop = False
        Me.IOPLED463.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED463.Location = New System.Drawing.Point(177, 486)
        Me.IOPLED463.Name = "IOPLED463"
        Me.IOPLED463.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED463.TabIndex = 854
        Me.IOPLED463.TabStop = False
        Me.IOPLED464.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED464.Location = New System.Drawing.Point(421, 499)
        Me.IOPLED464.Name = "IOPLED464"
        Me.IOPLED464.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED464.TabIndex = 854
        Me.IOPLED464.TabStop = False
        Me.IOPLED465.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED465.Location = New System.Drawing.Point(405, 499)
        Me.IOPLED465.Name = "IOPLED465"
        Me.IOPLED465.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED465.TabIndex = 854
        Me.IOPLED465.TabStop = False
        Me.IOPLED466.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED466.Location = New System.Drawing.Point(389, 499)
        Me.IOPLED466.Name = "IOPLED466"
        Me.IOPLED466.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED466.TabIndex = 854
        Me.IOPLED466.TabStop = False
        Me.IOPLED467.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED467.Location = New System.Drawing.Point(373, 499)
        Me.IOPLED467.Name = "IOPLED467"
        Me.IOPLED467.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED467.TabIndex = 854
        Me.IOPLED467.TabStop = False
        Me.IOPLED468.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED468.Location = New System.Drawing.Point(357, 499)
        Me.IOPLED468.Name = "IOPLED468"
        Me.IOPLED468.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED468.TabIndex = 854
        Me.IOPLED468.TabStop = False
        Me.IOPLED469.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED469.Location = New System.Drawing.Point(341, 499)
        Me.IOPLED469.Name = "IOPLED469"
        Me.IOPLED469.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED469.TabIndex = 854
        Me.IOPLED469.TabStop = False
        Me.IOPLED470.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED470.Location = New System.Drawing.Point(325, 499)
        Me.IOPLED470.Name = "IOPLED470"
        Me.IOPLED470.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED470.TabIndex = 854
        Me.IOPLED470.TabStop = False
        Me.IOPLED471.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED471.Location = New System.Drawing.Point(309, 499)
        Me.IOPLED471.Name = "IOPLED471"
        Me.IOPLED471.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED471.TabIndex = 854
        Me.IOPLED471.TabStop = False
        Me.IOPLED472.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED472.Location = New System.Drawing.Point(289, 499)
        Me.IOPLED472.Name = "IOPLED472"
        Me.IOPLED472.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED472.TabIndex = 854
        Me.IOPLED472.TabStop = False
        Me.IOPLED473.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED473.Location = New System.Drawing.Point(273, 499)
        Me.IOPLED473.Name = "IOPLED473"
        Me.IOPLED473.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED473.TabIndex = 854
        Me.IOPLED473.TabStop = False
        Me.IOPLED474.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED474.Location = New System.Drawing.Point(257, 499)
        Me.IOPLED474.Name = "IOPLED474"
        Me.IOPLED474.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED474.TabIndex = 854
        Me.IOPLED474.TabStop = False
        Me.IOPLED475.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED475.Location = New System.Drawing.Point(241, 499)
        Me.IOPLED475.Name = "IOPLED475"
        Me.IOPLED475.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED475.TabIndex = 854
        Me.IOPLED475.TabStop = False
        Me.IOPLED476.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED476.Location = New System.Drawing.Point(225, 499)
        Me.IOPLED476.Name = "IOPLED476"
        Me.IOPLED476.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED476.TabIndex = 854
        Me.IOPLED476.TabStop = False
        Me.IOPLED477.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED477.Location = New System.Drawing.Point(209, 499)
        Me.IOPLED477.Name = "IOPLED477"
        Me.IOPLED477.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED477.TabIndex = 854
        Me.IOPLED477.TabStop = False
        Me.IOPLED478.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED478.Location = New System.Drawing.Point(193, 499)
        Me.IOPLED478.Name = "IOPLED478"
        Me.IOPLED478.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED478.TabIndex = 854
        Me.IOPLED478.TabStop = False
        Me.IOPLED479.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED479.Location = New System.Drawing.Point(177, 499)
        Me.IOPLED479.Name = "IOPLED479"
        Me.IOPLED479.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED479.TabIndex = 854
        Me.IOPLED479.TabStop = False
        Me.IOPLED480.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED480.Location = New System.Drawing.Point(421, 512)
        Me.IOPLED480.Name = "IOPLED480"
        Me.IOPLED480.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED480.TabIndex = 854
        Me.IOPLED480.TabStop = False
        Me.IOPLED481.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED481.Location = New System.Drawing.Point(405, 512)
        Me.IOPLED481.Name = "IOPLED481"
        Me.IOPLED481.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED481.TabIndex = 854
        Me.IOPLED481.TabStop = False
        Me.IOPLED482.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED482.Location = New System.Drawing.Point(389, 512)
        Me.IOPLED482.Name = "IOPLED482"
        Me.IOPLED482.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED482.TabIndex = 854
        Me.IOPLED482.TabStop = False
        Me.IOPLED483.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED483.Location = New System.Drawing.Point(373, 512)
        Me.IOPLED483.Name = "IOPLED483"
        Me.IOPLED483.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED483.TabIndex = 854
        Me.IOPLED483.TabStop = False
        Me.IOPLED484.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED484.Location = New System.Drawing.Point(357, 512)
        Me.IOPLED484.Name = "IOPLED484"
        Me.IOPLED484.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED484.TabIndex = 854
        Me.IOPLED484.TabStop = False
        Me.IOPLED485.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED485.Location = New System.Drawing.Point(341, 512)
        Me.IOPLED485.Name = "IOPLED485"
        Me.IOPLED485.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED485.TabIndex = 854
        Me.IOPLED485.TabStop = False
        Me.IOPLED486.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED486.Location = New System.Drawing.Point(325, 512)
        Me.IOPLED486.Name = "IOPLED486"
        Me.IOPLED486.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED486.TabIndex = 854
        Me.IOPLED486.TabStop = False
        Me.IOPLED487.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED487.Location = New System.Drawing.Point(309, 512)
        Me.IOPLED487.Name = "IOPLED487"
        Me.IOPLED487.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED487.TabIndex = 854
        Me.IOPLED487.TabStop = False
        Me.IOPLED488.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED488.Location = New System.Drawing.Point(289, 512)
        Me.IOPLED488.Name = "IOPLED488"
        Me.IOPLED488.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED488.TabIndex = 854
        Me.IOPLED488.TabStop = False
        Me.IOPLED489.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED489.Location = New System.Drawing.Point(273, 512)
        Me.IOPLED489.Name = "IOPLED489"
        Me.IOPLED489.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED489.TabIndex = 854
        Me.IOPLED489.TabStop = False
        Me.IOPLED490.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED490.Location = New System.Drawing.Point(257, 512)
        Me.IOPLED490.Name = "IOPLED490"
        Me.IOPLED490.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED490.TabIndex = 854
        Me.IOPLED490.TabStop = False
        Me.IOPLED491.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED491.Location = New System.Drawing.Point(241, 512)
        Me.IOPLED491.Name = "IOPLED491"
        Me.IOPLED491.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED491.TabIndex = 854
        Me.IOPLED491.TabStop = False
        Me.IOPLED492.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED492.Location = New System.Drawing.Point(225, 512)
        Me.IOPLED492.Name = "IOPLED492"
        Me.IOPLED492.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED492.TabIndex = 854
        Me.IOPLED492.TabStop = False
        Me.IOPLED493.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED493.Location = New System.Drawing.Point(209, 512)
        Me.IOPLED493.Name = "IOPLED493"
        Me.IOPLED493.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED493.TabIndex = 854
        Me.IOPLED493.TabStop = False
        Me.IOPLED494.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED494.Location = New System.Drawing.Point(193, 512)
        Me.IOPLED494.Name = "IOPLED494"
        Me.IOPLED494.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED494.TabIndex = 854
        Me.IOPLED494.TabStop = False
        Me.IOPLED495.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED495.Location = New System.Drawing.Point(177, 512)
        Me.IOPLED495.Name = "IOPLED495"
        Me.IOPLED495.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED495.TabIndex = 854
        Me.IOPLED495.TabStop = False
        Me.IOPLED496.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED496.Location = New System.Drawing.Point(421, 525)
        Me.IOPLED496.Name = "IOPLED496"
        Me.IOPLED496.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED496.TabIndex = 854
        Me.IOPLED496.TabStop = False
        Me.IOPLED497.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED497.Location = New System.Drawing.Point(405, 525)
        Me.IOPLED497.Name = "IOPLED497"
        Me.IOPLED497.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED497.TabIndex = 854
        Me.IOPLED497.TabStop = False
        Me.IOPLED498.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED498.Location = New System.Drawing.Point(389, 525)
        Me.IOPLED498.Name = "IOPLED498"
        Me.IOPLED498.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED498.TabIndex = 854
        Me.IOPLED498.TabStop = False
        Me.IOPLED499.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED499.Location = New System.Drawing.Point(373, 525)
        Me.IOPLED499.Name = "IOPLED499"
        Me.IOPLED499.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED499.TabIndex = 854
        Me.IOPLED499.TabStop = False
        Me.IOPLED500.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED500.Location = New System.Drawing.Point(357, 525)
        Me.IOPLED500.Name = "IOPLED500"
        Me.IOPLED500.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED500.TabIndex = 854
        Me.IOPLED500.TabStop = False
        Me.IOPLED501.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED501.Location = New System.Drawing.Point(341, 525)
        Me.IOPLED501.Name = "IOPLED501"
        Me.IOPLED501.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED501.TabIndex = 854
        Me.IOPLED501.TabStop = False
        Me.IOPLED502.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED502.Location = New System.Drawing.Point(325, 525)
        Me.IOPLED502.Name = "IOPLED502"
        Me.IOPLED502.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED502.TabIndex = 854
        Me.IOPLED502.TabStop = False
        Me.IOPLED503.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED503.Location = New System.Drawing.Point(309, 525)
        Me.IOPLED503.Name = "IOPLED503"
        Me.IOPLED503.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED503.TabIndex = 854
        Me.IOPLED503.TabStop = False
        Me.IOPLED504.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED504.Location = New System.Drawing.Point(289, 525)
        Me.IOPLED504.Name = "IOPLED504"
        Me.IOPLED504.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED504.TabIndex = 854
        Me.IOPLED504.TabStop = False
        Me.IOPLED505.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED505.Location = New System.Drawing.Point(273, 525)
        Me.IOPLED505.Name = "IOPLED505"
        Me.IOPLED505.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED505.TabIndex = 854
        Me.IOPLED505.TabStop = False
        Me.IOPLED506.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED506.Location = New System.Drawing.Point(257, 525)
        Me.IOPLED506.Name = "IOPLED506"
        Me.IOPLED506.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED506.TabIndex = 854
        Me.IOPLED506.TabStop = False
        Me.IOPLED507.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED507.Location = New System.Drawing.Point(241, 525)
        Me.IOPLED507.Name = "IOPLED507"
        Me.IOPLED507.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED507.TabIndex = 854
        Me.IOPLED507.TabStop = False
        Me.IOPLED508.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED508.Location = New System.Drawing.Point(225, 525)
        Me.IOPLED508.Name = "IOPLED508"
        Me.IOPLED508.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED508.TabIndex = 854
        Me.IOPLED508.TabStop = False
        Me.IOPLED509.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED509.Location = New System.Drawing.Point(209, 525)
        Me.IOPLED509.Name = "IOPLED509"
        Me.IOPLED509.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED509.TabIndex = 854
        Me.IOPLED509.TabStop = False
        Me.IOPLED510.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED510.Location = New System.Drawing.Point(193, 525)
        Me.IOPLED510.Name = "IOPLED510"
        Me.IOPLED510.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED510.TabIndex = 854
        Me.IOPLED510.TabStop = False
        Me.IOPLED511.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED511.Location = New System.Drawing.Point(177, 525)
        Me.IOPLED511.Name = "IOPLED511"
        Me.IOPLED511.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED511.TabIndex = 854
        Me.IOPLED511.TabStop = False
        Me.FLnetBKLbl.Location = New System.Drawing.Point(3, 269)
        Me.FLnetBKLbl.Name = "FLnetBKLbl"
        Me.FLnetBKLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FLnetBKLbl.Size = New System.Drawing.Size(127, 234)
        Me.FLnetBKLbl.TabIndex = 855
        Me.FLnetBKLbl.Visible = False
        Me.mNodeNoText.AcceptsReturn = True
        Me.mNodeNoText.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mNodeNoText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mNodeNoText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mNodeNoText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mNodeNoText.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.mNodeNoText.Location = New System.Drawing.Point(95, 304)
        Me.mNodeNoText.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.mNodeNoText.MaxLength = 0
        Me.mNodeNoText.Name = "mNodeNoText"
        Me.mNodeNoText.ReadOnly = True
        Me.mNodeNoText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mNodeNoText.Size = New System.Drawing.Size(28, 19)
        Me.mNodeNoText.TabIndex = 857
        Me.mNodeNoText.Text = "254"
        Me.mNodeNoText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.mNodeNoText.Visible = False
        Me.mComMem1WtADDText.AcceptsReturn = True
        Me.mComMem1WtADDText.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mComMem1WtADDText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mComMem1WtADDText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mComMem1WtADDText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mComMem1WtADDText.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.mComMem1WtADDText.Location = New System.Drawing.Point(95, 333)
        Me.mComMem1WtADDText.MaxLength = 0
        Me.mComMem1WtADDText.Name = "mComMem1WtADDText"
        Me.mComMem1WtADDText.ReadOnly = True
        Me.mComMem1WtADDText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mComMem1WtADDText.Size = New System.Drawing.Size(28, 19)
        Me.mComMem1WtADDText.TabIndex = 867
        Me.mComMem1WtADDText.Text = "254"
        Me.mComMem1WtADDText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.mComMem1WtADDText.Visible = False
        Me.mComMem1RdADDText.AcceptsReturn = True
        Me.mComMem1RdADDText.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mComMem1RdADDText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mComMem1RdADDText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mComMem1RdADDText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mComMem1RdADDText.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.mComMem1RdADDText.Location = New System.Drawing.Point(95, 362)
        Me.mComMem1RdADDText.MaxLength = 0
        Me.mComMem1RdADDText.Name = "mComMem1RdADDText"
        Me.mComMem1RdADDText.ReadOnly = True
        Me.mComMem1RdADDText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mComMem1RdADDText.Size = New System.Drawing.Size(28, 19)
        Me.mComMem1RdADDText.TabIndex = 866
        Me.mComMem1RdADDText.Text = "254"
        Me.mComMem1RdADDText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.mComMem1RdADDText.Visible = False
        Me.mComMem2WtADDText.AcceptsReturn = True
        Me.mComMem2WtADDText.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mComMem2WtADDText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mComMem2WtADDText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mComMem2WtADDText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mComMem2WtADDText.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.mComMem2WtADDText.Location = New System.Drawing.Point(95, 391)
        Me.mComMem2WtADDText.MaxLength = 0
        Me.mComMem2WtADDText.Name = "mComMem2WtADDText"
        Me.mComMem2WtADDText.ReadOnly = True
        Me.mComMem2WtADDText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mComMem2WtADDText.Size = New System.Drawing.Size(28, 19)
        Me.mComMem2WtADDText.TabIndex = 865
        Me.mComMem2WtADDText.Text = "254"
        Me.mComMem2WtADDText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.mComMem2WtADDText.Visible = False
        Me.mComMem2RdADDText.AcceptsReturn = True
        Me.mComMem2RdADDText.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mComMem2RdADDText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mComMem2RdADDText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mComMem2RdADDText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mComMem2RdADDText.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.mComMem2RdADDText.Location = New System.Drawing.Point(95, 420)
        Me.mComMem2RdADDText.MaxLength = 0
        Me.mComMem2RdADDText.Name = "mComMem2RdADDText"
        Me.mComMem2RdADDText.ReadOnly = True
        Me.mComMem2RdADDText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mComMem2RdADDText.Size = New System.Drawing.Size(28, 19)
        Me.mComMem2RdADDText.TabIndex = 864
        Me.mComMem2RdADDText.Text = "254"
        Me.mComMem2RdADDText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.mComMem2RdADDText.Visible = False
        Me.mComMem2RdADDLbl.BackColor = System.Drawing.Color.Transparent
        Me.mComMem2RdADDLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.mComMem2RdADDLbl.ForeColor = System.Drawing.Color.Black
        Me.mComMem2RdADDLbl.Location = New System.Drawing.Point(8, 422)
        Me.mComMem2RdADDLbl.Name = "mComMem2RdADDLbl"
        Me.mComMem2RdADDLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mComMem2RdADDLbl.Size = New System.Drawing.Size(90, 19)
        Me.mComMem2RdADDLbl.TabIndex = 872
        Me.mComMem2RdADDLbl.Text = "領域2読込番地"
        Me.mComMem2RdADDLbl.Visible = False
        Me.mComMem2WtADDLbl.BackColor = System.Drawing.Color.Transparent
        Me.mComMem2WtADDLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.mComMem2WtADDLbl.ForeColor = System.Drawing.Color.Black
        Me.mComMem2WtADDLbl.Location = New System.Drawing.Point(8, 395)
        Me.mComMem2WtADDLbl.Name = "mComMem2WtADDLbl"
        Me.mComMem2WtADDLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mComMem2WtADDLbl.Size = New System.Drawing.Size(90, 19)
        Me.mComMem2WtADDLbl.TabIndex = 871
        Me.mComMem2WtADDLbl.Text = "領域2書込番地"
        Me.mComMem2WtADDLbl.Visible = False
        Me.mComMem1RdADDLbl.BackColor = System.Drawing.Color.Transparent
        Me.mComMem1RdADDLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.mComMem1RdADDLbl.ForeColor = System.Drawing.Color.Black
        Me.mComMem1RdADDLbl.Location = New System.Drawing.Point(8, 363)
        Me.mComMem1RdADDLbl.Name = "mComMem1RdADDLbl"
        Me.mComMem1RdADDLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mComMem1RdADDLbl.Size = New System.Drawing.Size(90, 19)
        Me.mComMem1RdADDLbl.TabIndex = 870
        Me.mComMem1RdADDLbl.Text = "領域1読込番地"
        Me.mComMem1RdADDLbl.Visible = False
        Me.mComMem1WtADDLbl.BackColor = System.Drawing.Color.Transparent
        Me.mComMem1WtADDLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.mComMem1WtADDLbl.ForeColor = System.Drawing.Color.Black
        Me.mComMem1WtADDLbl.Location = New System.Drawing.Point(8, 334)
        Me.mComMem1WtADDLbl.Name = "mComMem1WtADDLbl"
        Me.mComMem1WtADDLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mComMem1WtADDLbl.Size = New System.Drawing.Size(90, 19)
        Me.mComMem1WtADDLbl.TabIndex = 869
        Me.mComMem1WtADDLbl.Text = "領域1書込番地"
        Me.mComMem1WtADDLbl.Visible = False
        Me.mTokenMonTMText.AcceptsReturn = True
        Me.mTokenMonTMText.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mTokenMonTMText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mTokenMonTMText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mTokenMonTMText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mTokenMonTMText.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.mTokenMonTMText.Location = New System.Drawing.Point(95, 449)
        Me.mTokenMonTMText.MaxLength = 0
        Me.mTokenMonTMText.Name = "mTokenMonTMText"
        Me.mTokenMonTMText.ReadOnly = True
        Me.mTokenMonTMText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mTokenMonTMText.Size = New System.Drawing.Size(28, 19)
        Me.mTokenMonTMText.TabIndex = 863
        Me.mTokenMonTMText.Text = "254"
        Me.mTokenMonTMText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.mTokenMonTMText.Visible = False
        Me.mNodeNoLbl.BackColor = System.Drawing.Color.Transparent
        Me.mNodeNoLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.mNodeNoLbl.ForeColor = System.Drawing.Color.Black
        Me.mNodeNoLbl.Location = New System.Drawing.Point(8, 307)
        Me.mNodeNoLbl.Name = "mNodeNoLbl"
        Me.mNodeNoLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mNodeNoLbl.Size = New System.Drawing.Size(73, 19)
        Me.mNodeNoLbl.TabIndex = 862
        Me.mNodeNoLbl.Text = "ノード番号"
        Me.mNodeNoLbl.Visible = False
        Me.mNodeNAMEText.AcceptsReturn = True
        Me.mNodeNAMEText.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.mNodeNAMEText.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mNodeNAMEText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mNodeNAMEText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mNodeNAMEText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mNodeNAMEText.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.mNodeNAMEText.Location = New System.Drawing.Point(53, 280)
        Me.mNodeNAMEText.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.mNodeNAMEText.MaxLength = 0
        Me.mNodeNAMEText.Name = "mNodeNAMEText"
        Me.mNodeNAMEText.ReadOnly = True
        Me.mNodeNAMEText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mNodeNAMEText.Size = New System.Drawing.Size(73, 19)
        Me.mNodeNAMEText.TabIndex = 858
        Me.mNodeNAMEText.Text = "0123456789"
        Me.mNodeNAMEText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.mNodeNAMEText.Visible = False
        Me.mMinFlmGapText.AcceptsReturn = True
        Me.mMinFlmGapText.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mMinFlmGapText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mMinFlmGapText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mMinFlmGapText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mMinFlmGapText.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.mMinFlmGapText.Location = New System.Drawing.Point(95, 475)
        Me.mMinFlmGapText.MaxLength = 0
        Me.mMinFlmGapText.Name = "mMinFlmGapText"
        Me.mMinFlmGapText.ReadOnly = True
        Me.mMinFlmGapText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mMinFlmGapText.Size = New System.Drawing.Size(28, 19)
        Me.mMinFlmGapText.TabIndex = 861
        Me.mMinFlmGapText.Text = "254"
        Me.mMinFlmGapText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.mMinFlmGapText.Visible = False
        Me.mMinFlmGapText.WordWrap = False
        Me.mMinFlmGapLbl.BackColor = System.Drawing.Color.Transparent
        Me.mMinFlmGapLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.mMinFlmGapLbl.ForeColor = System.Drawing.Color.Black
        Me.mMinFlmGapLbl.Location = New System.Drawing.Point(8, 472)
        Me.mMinFlmGapLbl.Name = "mMinFlmGapLbl"
        Me.mMinFlmGapLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mMinFlmGapLbl.Size = New System.Drawing.Size(88, 28)
        Me.mMinFlmGapLbl.TabIndex = 860
        Me.mMinFlmGapLbl.Text = "最小ﾌﾚｰﾑ間隔" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    × 100us"
        Me.mMinFlmGapLbl.Visible = False
        Me.mTokenMonTMLbl.BackColor = System.Drawing.Color.Transparent
        Me.mTokenMonTMLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.mTokenMonTMLbl.ForeColor = System.Drawing.Color.Black
        Me.mTokenMonTMLbl.Location = New System.Drawing.Point(6, 450)
        Me.mTokenMonTMLbl.Name = "mTokenMonTMLbl"
        Me.mTokenMonTMLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mTokenMonTMLbl.Size = New System.Drawing.Size(92, 21)
        Me.mTokenMonTMLbl.TabIndex = 868
        Me.mTokenMonTMLbl.Text = "ﾄｰｸﾝ監視間隔ms"
        Me.mTokenMonTMLbl.Visible = False
        Me.mNodeNAMELbl.BackColor = System.Drawing.Color.Transparent
        Me.mNodeNAMELbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.mNodeNAMELbl.ForeColor = System.Drawing.Color.Black
        Me.mNodeNAMELbl.Location = New System.Drawing.Point(8, 283)
        Me.mNodeNAMELbl.Name = "mNodeNAMELbl"
        Me.mNodeNAMELbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mNodeNAMELbl.Size = New System.Drawing.Size(51, 16)
        Me.mNodeNAMELbl.TabIndex = 859
        Me.mNodeNAMELbl.Text = "ﾉｰﾄﾞ名"
        Me.mNodeNAMELbl.Visible = False
        Me.Shape1.BackColor = System.Drawing.Color.Black
        Me.Shape1.BorderColor = System.Drawing.Color.Black
        Me.Shape1.FillColor1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Shape1.FillColor2 = System.Drawing.Color.Black
        Me.Shape1.FillStyle = RLaboratory.Windows.FillStyles.Gradient
        Me.Shape1.Location = New System.Drawing.Point(303, 110)
        Me.Shape1.Name = "Shape1"
        Me.Shape1.Shape = RLaboratory.Windows.ShapeStyles.VerticalLine
        Me.Shape1.Size = New System.Drawing.Size(1, 426)
        Me.Shape1.TabIndex = 873
        Me.PiUaTRX.BackColor = System.Drawing.Color.White
        Me.PiUaTRX.Location = New System.Drawing.Point(743, 508)
        Me.PiUaTRX.Name = "PiUaTRX"
        Me.PiUaTRX.Size = New System.Drawing.Size(115, 57)
        Me.PiUaTRX.TabIndex = 874
        Me.PiUaTRX.TabStop = False
        Me.Com1.Enabled = True
        Me.Com1.Location = New System.Drawing.Point(754, 18)
        Me.Com1.Name = "Com1"
        Me.Com1.OcxState = CType(resources.GetObject("Com1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Com1.Size = New System.Drawing.Size(38, 38)
        Me.Com1.TabIndex = 332
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(860, 655)
        Me.Controls.Add(Me.SlbPaBtn)
        Me.Controls.Add(Me._Label5_1)
        Me.Controls.Add(Me.SlbPaLb)
        Me.Controls.Add(Me.LblUaTRX)
        Me.Controls.Add(Me.PiUaTRX)
        Me.Controls.Add(Me._Label5_0)
        Me.Controls.Add(Me.MonSlbErLbl)
        Me.Controls.Add(Me.Shape1)
        Me.Controls.Add(Me.IOPLED9)
        Me.Controls.Add(Me.IOPLED8)
        Me.Controls.Add(Me.IOPLED7)
        Me.Controls.Add(Me.IOPLED6)
        Me.Controls.Add(Me.IOPLED5)
        Me.Controls.Add(Me.IOPLED4)
        Me.Controls.Add(Me.IOPLED3)
        Me.Controls.Add(Me.IOPLED2)
        Me.Controls.Add(Me.IOPLED1)
        Me.Controls.Add(Me.IOPLED0)
        Me.Controls.Add(Me.IOPLED15)
        Me.Controls.Add(Me.IOPLED14)
        Me.Controls.Add(Me.IOPLED13)
        Me.Controls.Add(Me.IOPLED12)
        Me.Controls.Add(Me.IOPLED11)
        Me.Controls.Add(Me.IOPLED10)
        Me.Controls.Add(Me._lblInPort_1)
        Me.Controls.Add(Me.mTokenMonTMText)
        Me.Controls.Add(Me._UnSTOfChk_9)
        Me.Controls.Add(Me._UnSTOfChk_8)
        Me.Controls.Add(Me._UnSTOfChk_7)
        Me.Controls.Add(Me._UnSTOfChk_1)
        Me.Controls.Add(Me._UnSTOfChk_0)
        Me.Controls.Add(Me.UnitSTTx)
        Me.Controls.Add(Me.TolFlcansBtn)
        Me.Controls.Add(Me._IoBtUTx_0)
        Me.Controls.Add(Me._IoBtDTx_0)
        Me.Controls.Add(Me._IoBtUTx_1)
        Me.Controls.Add(Me._IoBtDTx_1)
        Me.Controls.Add(Me._IoBtUTx_2)
        Me.Controls.Add(Me._IoBtDTx_2)
        Me.Controls.Add(Me._IoBtUTx_3)
        Me.Controls.Add(Me._IoBtDTx_3)
        Me.Controls.Add(Me._IoBtUTx_4)
        Me.Controls.Add(Me._IoBtDTx_4)
        Me.Controls.Add(Me._IoBtUTx_5)
        Me.Controls.Add(Me._IoBtDTx_5)
        Me.Controls.Add(Me._IoBtUTx_6)
        Me.Controls.Add(Me._IoBtDTx_6)
        Me.Controls.Add(Me._IoBtUTx_7)
        Me.Controls.Add(Me._IoBtDTx_7)
        Me.Controls.Add(Me._IoBtUTx_8)
        Me.Controls.Add(Me._IoBtDTx_8)
        Me.Controls.Add(Me._IoBtUTx_9)
        Me.Controls.Add(Me._IoBtDTx_9)
        Me.Controls.Add(Me._IoBtUTx_10)
        Me.Controls.Add(Me._IoBtDTx_10)
        Me.Controls.Add(Me._IoBtUTx_11)
        Me.Controls.Add(Me._IoBtDTx_11)
        Me.Controls.Add(Me._IoBtUTx_12)
        Me.Controls.Add(Me._IoBtDTx_12)
        Me.Controls.Add(Me._IoBtUTx_13)
        Me.Controls.Add(Me._IoBtDTx_13)
        Me.Controls.Add(Me._IoBtUTx_14)
        Me.Controls.Add(Me._IoBtDTx_14)
        Me.Controls.Add(Me._IoBtUTx_15)
        Me.Controls.Add(Me._IoBtDTx_15)
        Me.Controls.Add(Me._IoBtUTx_16)
        Me.Controls.Add(Me._IoBtDTx_16)
        Me.Controls.Add(Me._IoBtUTx_17)
        Me.Controls.Add(Me._IoBtDTx_17)
        Me.Controls.Add(Me._IoBtUTx_18)
        Me.Controls.Add(Me._IoBtDTx_18)
        Me.Controls.Add(Me._IoBtUTx_19)
        Me.Controls.Add(Me._IoBtDTx_19)
        Me.Controls.Add(Me._IoBtUTx_20)
        Me.Controls.Add(Me._IoBtDTx_20)
        Me.Controls.Add(Me._IoBtUTx_21)
        Me.Controls.Add(Me._IoBtDTx_21)
        Me.Controls.Add(Me._IoBtUTx_22)
        Me.Controls.Add(Me._IoBtDTx_22)
        Me.Controls.Add(Me._IoBtUTx_23)
        Me.Controls.Add(Me._IoBtDTx_23)
        Me.Controls.Add(Me._IoBtUTx_24)
        Me.Controls.Add(Me._IoBtDTx_24)
        Me.Controls.Add(Me._IoBtUTx_25)
        Me.Controls.Add(Me._IoBtDTx_25)
        Me.Controls.Add(Me._IoBtUTx_26)
        Me.Controls.Add(Me._IoBtDTx_26)
        Me.Controls.Add(Me._IoBtUTx_27)
        Me.Controls.Add(Me._IoBtDTx_27)
        Me.Controls.Add(Me._IoBtUTx_28)
        Me.Controls.Add(Me._IoBtDTx_28)
        Me.Controls.Add(Me._IoBtUTx_29)
        Me.Controls.Add(Me._IoBtDTx_29)
        Me.Controls.Add(Me._IoBtUTx_30)
        Me.Controls.Add(Me._IoBtDTx_30)
        Me.Controls.Add(Me._IoBtUTx_31)
        Me.Controls.Add(Me._IoBtDTx_31)
        Me.Controls.Add(Me.mNodeNoText)
        Me.Controls.Add(Me.mComMem1WtADDText)
        Me.Controls.Add(Me.mComMem1RdADDText)
        Me.Controls.Add(Me.mComMem2WtADDText)
        Me.Controls.Add(Me.mComMem2RdADDText)
        Me.Controls.Add(Me.mComMem2RdADDLbl)
        Me.Controls.Add(Me.mComMem2WtADDLbl)
        Me.Controls.Add(Me.mComMem1RdADDLbl)
        Me.Controls.Add(Me.mComMem1WtADDLbl)
        Me.Controls.Add(Me.mNodeNoLbl)
        Me.Controls.Add(Me.mNodeNAMEText)
        Me.Controls.Add(Me.mMinFlmGapText)
        Me.Controls.Add(Me.mMinFlmGapLbl)
        Me.Controls.Add(Me.mNodeNAMELbl)
        Me.Controls.Add(Me.mTokenMonTMLbl)
        Me.Controls.Add(Me.FLnetBKLbl)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me._Label14_17)
        Me.Controls.Add(Me._Label14_16)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.IOPLED511)
        Me.Controls.Add(Me.IOPLED510)
        Me.Controls.Add(Me.IOPLED509)
        Me.Controls.Add(Me.IOPLED508)
        Me.Controls.Add(Me.IOPLED507)
        Me.Controls.Add(Me.IOPLED506)
        Me.Controls.Add(Me.IOPLED505)
        Me.Controls.Add(Me.IOPLED504)
        Me.Controls.Add(Me.IOPLED503)
        Me.Controls.Add(Me.IOPLED502)
        Me.Controls.Add(Me.IOPLED501)
        Me.Controls.Add(Me.IOPLED500)
        Me.Controls.Add(Me.IOPLED499)
        Me.Controls.Add(Me.IOPLED498)
        Me.Controls.Add(Me.IOPLED497)
        Me.Controls.Add(Me.IOPLED496)
        Me.Controls.Add(Me.IOPLED495)
        Me.Controls.Add(Me.IOPLED494)
        Me.Controls.Add(Me.IOPLED493)
        Me.Controls.Add(Me.IOPLED492)
        Me.Controls.Add(Me.IOPLED491)
        Me.Controls.Add(Me.IOPLED490)
        Me.Controls.Add(Me.IOPLED489)
        Me.Controls.Add(Me.IOPLED488)
        Me.Controls.Add(Me.IOPLED487)
        Me.Controls.Add(Me.IOPLED486)
        Me.Controls.Add(Me.IOPLED485)
        Me.Controls.Add(Me.IOPLED484)
        Me.Controls.Add(Me.IOPLED483)
        Me.Controls.Add(Me.IOPLED482)
        Me.Controls.Add(Me.IOPLED481)
        Me.Controls.Add(Me.IOPLED480)
        Me.Controls.Add(Me.IOPLED479)
        Me.Controls.Add(Me.IOPLED478)
        Me.Controls.Add(Me.IOPLED477)
        Me.Controls.Add(Me.IOPLED476)
        Me.Controls.Add(Me.IOPLED475)
        Me.Controls.Add(Me.IOPLED474)
        Me.Controls.Add(Me.IOPLED473)
        Me.Controls.Add(Me.IOPLED472)
        Me.Controls.Add(Me.IOPLED471)
        Me.Controls.Add(Me.IOPLED470)
        Me.Controls.Add(Me.IOPLED469)
        Me.Controls.Add(Me.IOPLED468)
        Me.Controls.Add(Me.IOPLED467)
        Me.Controls.Add(Me.IOPLED466)
        Me.Controls.Add(Me.IOPLED465)
        Me.Controls.Add(Me.IOPLED464)
        Me.Controls.Add(Me.IOPLED463)
        Me.Controls.Add(Me.IOPLED462)
        Me.Controls.Add(Me.IOPLED461)
        Me.Controls.Add(Me.IOPLED460)
        Me.Controls.Add(Me.IOPLED459)
        Me.Controls.Add(Me.IOPLED458)
        Me.Controls.Add(Me.IOPLED457)
        Me.Controls.Add(Me.IOPLED456)
        Me.Controls.Add(Me.IOPLED455)
        Me.Controls.Add(Me.IOPLED454)
        Me.Controls.Add(Me.IOPLED453)
        Me.Controls.Add(Me.IOPLED452)
        Me.Controls.Add(Me.IOPLED451)
        Me.Controls.Add(Me.IOPLED450)
        Me.Controls.Add(Me.IOPLED449)
        Me.Controls.Add(Me.IOPLED448)
        Me.Controls.Add(Me.IOPLED447)
        Me.Controls.Add(Me.IOPLED446)
        Me.Controls.Add(Me.IOPLED445)
        Me.Controls.Add(Me.IOPLED444)
        Me.Controls.Add(Me.IOPLED443)
        Me.Controls.Add(Me.IOPLED442)
        Me.Controls.Add(Me.IOPLED441)
        Me.Controls.Add(Me.IOPLED440)
        Me.Controls.Add(Me.IOPLED439)
        Me.Controls.Add(Me.IOPLED438)
        Me.Controls.Add(Me.IOPLED437)
        Me.Controls.Add(Me.IOPLED436)
        Me.Controls.Add(Me.IOPLED435)
        Me.Controls.Add(Me.IOPLED434)
        Me.Controls.Add(Me.IOPLED433)
        Me.Controls.Add(Me.IOPLED432)
        Me.Controls.Add(Me.IOPLED431)
        Me.Controls.Add(Me.IOPLED430)
        Me.Controls.Add(Me.IOPLED429)
        Me.Controls.Add(Me.IOPLED428)
        Me.Controls.Add(Me.IOPLED427)
        Me.Controls.Add(Me.IOPLED426)
        Me.Controls.Add(Me.IOPLED425)
        Me.Controls.Add(Me.IOPLED424)
        Me.Controls.Add(Me.IOPLED423)
        Me.Controls.Add(Me.IOPLED422)
        Me.Controls.Add(Me.IOPLED421)
        Me.Controls.Add(Me.IOPLED420)
        Me.Controls.Add(Me.IOPLED419)
        Me.Controls.Add(Me.IOPLED418)
        Me.Controls.Add(Me.IOPLED417)
        Me.Controls.Add(Me.IOPLED416)
        Me.Controls.Add(Me.IOPLED415)
        Me.Controls.Add(Me.IOPLED414)
        Me.Controls.Add(Me.IOPLED413)
        Me.Controls.Add(Me.IOPLED412)
        Me.Controls.Add(Me.IOPLED411)
        Me.Controls.Add(Me.IOPLED410)
        Me.Controls.Add(Me.IOPLED409)
        Me.Controls.Add(Me.IOPLED408)
        Me.Controls.Add(Me.IOPLED407)
        Me.Controls.Add(Me.IOPLED406)
        Me.Controls.Add(Me.IOPLED405)
        Me.Controls.Add(Me.IOPLED404)
        Me.Controls.Add(Me.IOPLED403)
        Me.Controls.Add(Me.IOPLED402)
        Me.Controls.Add(Me.IOPLED401)
        Me.Controls.Add(Me.IOPLED400)
        Me.Controls.Add(Me.IOPLED399)
        Me.Controls.Add(Me.IOPLED398)
        Me.Controls.Add(Me.IOPLED397)
        Me.Controls.Add(Me.IOPLED396)
        Me.Controls.Add(Me.IOPLED395)
        Me.Controls.Add(Me.IOPLED394)
        Me.Controls.Add(Me.IOPLED393)
        Me.Controls.Add(Me.IOPLED392)
        Me.Controls.Add(Me.IOPLED391)
        Me.Controls.Add(Me.IOPLED390)
        Me.Controls.Add(Me.IOPLED389)
        Me.Controls.Add(Me.IOPLED388)
        Me.Controls.Add(Me.IOPLED387)
        Me.Controls.Add(Me.IOPLED386)
        Me.Controls.Add(Me.IOPLED385)
        Me.Controls.Add(Me.IOPLED384)
        Me.Controls.Add(Me.IOPLED383)
        Me.Controls.Add(Me.IOPLED382)
        Me.Controls.Add(Me.IOPLED381)
        Me.Controls.Add(Me.IOPLED380)
        Me.Controls.Add(Me.IOPLED379)
        Me.Controls.Add(Me.IOPLED378)
        Me.Controls.Add(Me.IOPLED377)
        Me.Controls.Add(Me.IOPLED376)
        Me.Controls.Add(Me.IOPLED375)
        Me.Controls.Add(Me.IOPLED374)
        Me.Controls.Add(Me.IOPLED373)
        Me.Controls.Add(Me.IOPLED372)
        Me.Controls.Add(Me.IOPLED371)
        Me.Controls.Add(Me.IOPLED370)
        Me.Controls.Add(Me.IOPLED369)
        Me.Controls.Add(Me.IOPLED368)
        Me.Controls.Add(Me.IOPLED367)
        Me.Controls.Add(Me.IOPLED366)
        Me.Controls.Add(Me.IOPLED365)
        Me.Controls.Add(Me.IOPLED364)
        Me.Controls.Add(Me.IOPLED363)
        Me.Controls.Add(Me.IOPLED362)
        Me.Controls.Add(Me.IOPLED361)
        Me.Controls.Add(Me.IOPLED360)
        Me.Controls.Add(Me.IOPLED359)
        Me.Controls.Add(Me.IOPLED358)
        Me.Controls.Add(Me.IOPLED357)
        Me.Controls.Add(Me.IOPLED356)
        Me.Controls.Add(Me.IOPLED355)
        Me.Controls.Add(Me.IOPLED354)
        Me.Controls.Add(Me.IOPLED353)
        Me.Controls.Add(Me.IOPLED352)
        Me.Controls.Add(Me.IOPLED351)
        Me.Controls.Add(Me.IOPLED350)
        Me.Controls.Add(Me.IOPLED349)
        Me.Controls.Add(Me.IOPLED348)
        Me.Controls.Add(Me.IOPLED347)
        Me.Controls.Add(Me.IOPLED346)
        Me.Controls.Add(Me.IOPLED345)
        Me.Controls.Add(Me.IOPLED344)
        Me.Controls.Add(Me.IOPLED343)
        Me.Controls.Add(Me.IOPLED342)
        Me.Controls.Add(Me.IOPLED341)
        Me.Controls.Add(Me.IOPLED340)
        Me.Controls.Add(Me.IOPLED339)
        Me.Controls.Add(Me.IOPLED338)
        Me.Controls.Add(Me.IOPLED337)
        Me.Controls.Add(Me.IOPLED336)
        Me.Controls.Add(Me.IOPLED335)
        Me.Controls.Add(Me.IOPLED334)
        Me.Controls.Add(Me.IOPLED333)
        Me.Controls.Add(Me.IOPLED332)
        Me.Controls.Add(Me.IOPLED331)
        Me.Controls.Add(Me.IOPLED330)
        Me.Controls.Add(Me.IOPLED329)
        Me.Controls.Add(Me.IOPLED328)
        Me.Controls.Add(Me.IOPLED327)
        Me.Controls.Add(Me.IOPLED326)
        Me.Controls.Add(Me.IOPLED325)
        Me.Controls.Add(Me.IOPLED324)
        Me.Controls.Add(Me.IOPLED323)
        Me.Controls.Add(Me.IOPLED322)
        Me.Controls.Add(Me.IOPLED321)
        Me.Controls.Add(Me.IOPLED320)
        Me.Controls.Add(Me.IOPLED319)
        Me.Controls.Add(Me.IOPLED318)
        Me.Controls.Add(Me.IOPLED317)
        Me.Controls.Add(Me.IOPLED316)
        Me.Controls.Add(Me.IOPLED315)
        Me.Controls.Add(Me.IOPLED314)
        Me.Controls.Add(Me.IOPLED313)
        Me.Controls.Add(Me.IOPLED312)
        Me.Controls.Add(Me.IOPLED311)
        Me.Controls.Add(Me.IOPLED310)
        Me.Controls.Add(Me.IOPLED309)
        Me.Controls.Add(Me.IOPLED308)
        Me.Controls.Add(Me.IOPLED307)
        Me.Controls.Add(Me.IOPLED306)
        Me.Controls.Add(Me.IOPLED305)
        Me.Controls.Add(Me.IOPLED304)
        Me.Controls.Add(Me.IOPLED303)
        Me.Controls.Add(Me.IOPLED302)
        Me.Controls.Add(Me.IOPLED301)
        Me.Controls.Add(Me.IOPLED300)
        Me.Controls.Add(Me.IOPLED299)
        Me.Controls.Add(Me.IOPLED298)
        Me.Controls.Add(Me.IOPLED297)
        Me.Controls.Add(Me.IOPLED296)
        Me.Controls.Add(Me.IOPLED295)
        Me.Controls.Add(Me.IOPLED294)
        Me.Controls.Add(Me.IOPLED293)
        Me.Controls.Add(Me.IOPLED292)
        Me.Controls.Add(Me.IOPLED291)
        Me.Controls.Add(Me.IOPLED290)
        Me.Controls.Add(Me.IOPLED289)
        Me.Controls.Add(Me.IOPLED288)
        Me.Controls.Add(Me.IOPLED287)
        Me.Controls.Add(Me.IOPLED286)
        Me.Controls.Add(Me.IOPLED285)
        Me.Controls.Add(Me.IOPLED284)
        Me.Controls.Add(Me.IOPLED283)
        Me.Controls.Add(Me.IOPLED282)
        Me.Controls.Add(Me.IOPLED281)
        Me.Controls.Add(Me.IOPLED280)
        Me.Controls.Add(Me.IOPLED279)
        Me.Controls.Add(Me.IOPLED278)
        Me.Controls.Add(Me.IOPLED277)
        Me.Controls.Add(Me.IOPLED276)
        Me.Controls.Add(Me.IOPLED275)
        Me.Controls.Add(Me.IOPLED274)
        Me.Controls.Add(Me.IOPLED273)
        Me.Controls.Add(Me.IOPLED272)
        Me.Controls.Add(Me.IOPLED271)
        Me.Controls.Add(Me.IOPLED270)
        Me.Controls.Add(Me.IOPLED269)
        Me.Controls.Add(Me.IOPLED268)
    End Sub
#End Region 
End Class
