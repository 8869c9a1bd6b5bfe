Partial Class frmMon
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        Me.IOPLED99.Name = "IOPLED99"
        Me.IOPLED99.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED99.TabIndex = 854
        Me.IOPLED99.TabStop = False
        '
        'IOPLED100
        '
        Me.IOPLED100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED100.Location = New System.Drawing.Point(357, 191)
        Me.IOPLED100.Name = "IOPLED100"
        Me.IOPLED100.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED100.TabIndex = 854
        Me.IOPLED100.TabStop = False
        '
        'IOPLED101
        '
        Me.IOPLED101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED101.Location = New System.Drawing.Point(341, 191)
        Me.IOPLED101.Name = "IOPLED101"
        Me.IOPLED101.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED101.TabIndex = 854
        Me.IOPLED101.TabStop = False
        '
        'IOPLED102
        '
        Me.IOPLED102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED102.Location = New System.Drawing.Point(325, 191)
        Me.IOPLED102.Name = "IOPLED102"
        Me.IOPLED102.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED102.TabIndex = 854
        Me.IOPLED102.TabStop = False
        '
        'IOPLED103
        '
        Me.IOPLED103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED103.Location = New System.Drawing.Point(309, 191)
        Me.IOPLED103.Name = "IOPLED103"
        Me.IOPLED103.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED103.TabIndex = 854
        Me.IOPLED103.TabStop = False
        '
        'IOPLED104
        '
        Me.IOPLED104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED104.Location = New System.Drawing.Point(289, 191)
        Me.IOPLED104.Name = "IOPLED104"
        Me.IOPLED104.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED104.TabIndex = 854
        Me.IOPLED104.TabStop = False
        '
        'IOPLED105
        '
        Me.IOPLED105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED105.Location = New System.Drawing.Point(273, 191)
        Me.IOPLED105.Name = "IOPLED105"
        Me.IOPLED105.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED105.TabIndex = 854
        Me.IOPLED105.TabStop = False
        '
        'IOPLED106
        '
        Me.IOPLED106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED106.Location = New System.Drawing.Point(257, 191)
        Me.IOPLED106.Name = "IOPLED106"
        Me.IOPLED106.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED106.TabIndex = 854
        Me.IOPLED106.TabStop = False
        '
        'IOPLED107
        '
        Me.IOPLED107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED107.Location = New System.Drawing.Point(241, 191)
        Me.IOPLED107.Name = "IOPLED107"
        Me.IOPLED107.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED107.TabIndex = 854
        Me.IOPLED107.TabStop = False
        '
        'IOPLED108
        '
        Me.IOPLED108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED108.Location = New System.Drawing.Point(225, 191)
        Me.IOPLED108.Name = "IOPLED108"
        Me.IOPLED108.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED108.TabIndex = 854
        Me.IOPLED108.TabStop = False
        '
        'IOPLED109
        '
        Me.IOPLED109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED109.Location = New System.Drawing.Point(209, 191)
        Me.IOPLED109.Name = "IOPLED109"
        Me.IOPLED109.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED109.TabIndex = 854
        Me.IOPLED109.TabStop = False
        '
        'IOPLED110
        '
        Me.IOPLED110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED110.Location = New System.Drawing.Point(193, 191)
        Me.IOPLED110.Name = "IOPLED110"
        Me.IOPLED110.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED110.TabIndex = 854
        Me.IOPLED110.TabStop = False
        '
        'IOPLED111
        '
        Me.IOPLED111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED111.Location = New System.Drawing.Point(177, 191)
        Me.IOPLED111.Name = "IOPLED111"
        Me.IOPLED111.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED111.TabIndex = 854
        Me.IOPLED111.TabStop = False
        '
        'IOPLED112
        '
        Me.IOPLED112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED112.Location = New System.Drawing.Point(421, 204)
        Me.IOPLED112.Name = "IOPLED112"
        Me.IOPLED112.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED112.TabIndex = 854
        Me.IOPLED112.TabStop = False
        '
        'IOPLED113
        '
        Me.IOPLED113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED113.Location = New System.Drawing.Point(405, 204)
        Me.IOPLED113.Name = "IOPLED113"
        Me.IOPLED113.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED113.TabIndex = 854
        Me.IOPLED113.TabStop = False
        '
        'IOPLED114
        '
        Me.IOPLED114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED114.Location = New System.Drawing.Point(389, 204)
        Me.IOPLED114.Name = "IOPLED114"
        Me.IOPLED114.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED114.TabIndex = 854
        Me.IOPLED114.TabStop = False
        '
        'IOPLED115
        '
        Me.IOPLED115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED115.Location = New System.Drawing.Point(373, 204)
        Me.IOPLED115.Name = "IOPLED115"
        Me.IOPLED115.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED115.TabIndex = 854
        Me.IOPLED115.TabStop = False
        '
        'IOPLED116
        '
        Me.IOPLED116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED116.Location = New System.Drawing.Point(357, 204)
        Me.IOPLED116.Name = "IOPLED116"
        Me.IOPLED116.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED116.TabIndex = 854
        Me.IOPLED116.TabStop = False
        '
        'IOPLED117
        '
        Me.IOPLED117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED117.Location = New System.Drawing.Point(341, 204)
        Me.IOPLED117.Name = "IOPLED117"
        Me.IOPLED117.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED117.TabIndex = 854
        Me.IOPLED117.TabStop = False
        '
        'IOPLED118
        '
        Me.IOPLED118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED118.Location = New System.Drawing.Point(325, 204)
        Me.IOPLED118.Name = "IOPLED118"
        Me.IOPLED118.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED118.TabIndex = 854
        Me.IOPLED118.TabStop = False
        '
        'IOPLED119
        '
        Me.IOPLED119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED119.Location = New System.Drawing.Point(309, 204)
        Me.IOPLED119.Name = "IOPLED119"
        Me.IOPLED119.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED119.TabIndex = 854
        Me.IOPLED119.TabStop = False
        '
        'IOPLED120
        '
        Me.IOPLED120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED120.Location = New System.Drawing.Point(289, 204)
        Me.IOPLED120.Name = "IOPLED120"
        Me.IOPLED120.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED120.TabIndex = 854
        Me.IOPLED120.TabStop = False
        '
        'IOPLED121
        '
        Me.IOPLED121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED121.Location = New System.Drawing.Point(273, 204)
        Me.IOPLED121.Name = "IOPLED121"
        Me.IOPLED121.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED121.TabIndex = 854
        Me.IOPLED121.TabStop = False
        '
        'IOPLED122
        '
        Me.IOPLED122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED122.Location = New System.Drawing.Point(257, 204)
        Me.IOPLED122.Name = "IOPLED122"
        Me.IOPLED122.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED122.TabIndex = 854
        Me.IOPLED122.TabStop = False
        '
        'IOPLED123
        '
        Me.IOPLED123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED123.Location = New System.Drawing.Point(241, 204)
        Me.IOPLED123.Name = "IOPLED123"
        Me.IOPLED123.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED123.TabIndex = 854
        Me.IOPLED123.TabStop = False
        '
        'IOPLED124
        '
        Me.IOPLED124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED124.Location = New System.Drawing.Point(225, 204)
        Me.IOPLED124.Name = "IOPLED124"
        Me.IOPLED124.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED124.TabIndex = 854
        Me.IOPLED124.TabStop = False
        '
        'IOPLED125
        '
        Me.IOPLED125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED125.Location = New System.Drawing.Point(209, 204)
        Me.IOPLED125.Name = "IOPLED125"
        Me.IOPLED125.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED125.TabIndex = 854
        Me.IOPLED125.TabStop = False
        '
        'IOPLED126
        '
        Me.IOPLED126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED126.Location = New System.Drawing.Point(193, 204)
        Me.IOPLED126.Name = "IOPLED126"
        Me.IOPLED126.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED126.TabIndex = 854
        Me.IOPLED126.TabStop = False
        '
        'IOPLED127
        '
        Me.IOPLED127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED127.Location = New System.Drawing.Point(177, 204)
        Me.IOPLED127.Name = "IOPLED127"
        Me.IOPLED127.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED127.TabIndex = 854
        Me.IOPLED127.TabStop = False
        '
        'IOPLED128
        '
        Me.IOPLED128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED128.Location = New System.Drawing.Point(421, 220)
        Me.IOPLED128.Name = "IOPLED128"
        Me.IOPLED128.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED128.TabIndex = 854
        Me.IOPLED128.TabStop = False
        '
        'IOPLED129
        '
        Me.IOPLED129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED129.Location = New System.Drawing.Point(405, 220)
        Me.IOPLED129.Name = "IOPLED129"
        Me.IOPLED129.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED129.TabIndex = 854
        Me.IOPLED129.TabStop = False
        '
        'IOPLED130
        '
        Me.IOPLED130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED130.Location = New System.Drawing.Point(389, 220)
        Me.IOPLED130.Name = "IOPLED130"
        Me.IOPLED130.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED130.TabIndex = 854
        Me.IOPLED130.TabStop = False
        '
        'IOPLED131
        '
        Me.IOPLED131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED131.Location = New System.Drawing.Point(373, 220)
        Me.IOPLED131.Name = "IOPLED131"
        Me.IOPLED131.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED131.TabIndex = 854
        Me.IOPLED131.TabStop = False
        '
        'IOPLED132
        '
        Me.IOPLED132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED132.Location = New System.Drawing.Point(357, 220)
        Me.IOPLED132.Name = "IOPLED132"
        Me.IOPLED132.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED132.TabIndex = 854
        Me.IOPLED132.TabStop = False
        '
        'IOPLED133
        '
        Me.IOPLED133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED133.Location = New System.Drawing.Point(341, 220)
        Me.IOPLED133.Name = "IOPLED133"
        Me.IOPLED133.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED133.TabIndex = 854
        Me.IOPLED133.TabStop = False
        '
        'IOPLED134
        '
        Me.IOPLED134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED134.Location = New System.Drawing.Point(325, 220)
        Me.IOPLED134.Name = "IOPLED134"
        Me.IOPLED134.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED134.TabIndex = 854
        Me.IOPLED134.TabStop = False
        '
        'IOPLED135
        '
        Me.IOPLED135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED135.Location = New System.Drawing.Point(309, 220)
        Me.IOPLED135.Name = "IOPLED135"
        Me.IOPLED135.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED135.TabIndex = 854
        Me.IOPLED135.TabStop = False
        '
        'IOPLED136
        '
        Me.IOPLED136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED136.Location = New System.Drawing.Point(289, 220)
        Me.IOPLED136.Name = "IOPLED136"
        Me.IOPLED136.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED136.TabIndex = 854
        Me.IOPLED136.TabStop = False
        '
        'IOPLED137
        '
        Me.IOPLED137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED137.Location = New System.Drawing.Point(273, 220)
        Me.IOPLED137.Name = "IOPLED137"
        Me.IOPLED137.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED137.TabIndex = 854
        Me.IOPLED137.TabStop = False
        '
        'IOPLED138
        '
        Me.IOPLED138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED138.Location = New System.Drawing.Point(257, 220)
        Me.IOPLED138.Name = "IOPLED138"
        Me.IOPLED138.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED138.TabIndex = 854
        Me.IOPLED138.TabStop = False
        '
        'IOPLED139
        '
        Me.IOPLED139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED139.Location = New System.Drawing.Point(241, 220)
        Me.IOPLED139.Name = "IOPLED139"
        Me.IOPLED139.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED139.TabIndex = 854
        Me.IOPLED139.TabStop = False
        '
        'IOPLED140
        '
        Me.IOPLED140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED140.Location = New System.Drawing.Point(225, 220)
        Me.IOPLED140.Name = "IOPLED140"
        Me.IOPLED140.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED140.TabIndex = 854
        Me.IOPLED140.TabStop = False
        '
        'IOPLED141
        '
        Me.IOPLED141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED141.Location = New System.Drawing.Point(209, 220)
        Me.IOPLED141.Name = "IOPLED141"
        Me.IOPLED141.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED141.TabIndex = 854
        Me.IOPLED141.TabStop = False
        '
        'IOPLED142
        '
        Me.IOPLED142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED142.Location = New System.Drawing.Point(193, 220)
        Me.IOPLED142.Name = "IOPLED142"
        Me.IOPLED142.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED142.TabIndex = 854
        Me.IOPLED142.TabStop = False
        '
        'IOPLED143
        '
        Me.IOPLED143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED143.Location = New System.Drawing.Point(177, 220)
        Me.IOPLED143.Name = "IOPLED143"
        Me.IOPLED143.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED143.TabIndex = 854
        Me.IOPLED143.TabStop = False
        '
        'IOPLED144
        '
        Me.IOPLED144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED144.Location = New System.Drawing.Point(421, 233)
        Me.IOPLED144.Name = "IOPLED144"
        Me.IOPLED144.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED144.TabIndex = 854
        Me.IOPLED144.TabStop = False
        '
        'IOPLED145
        '
        Me.IOPLED145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED145.Location = New System.Drawing.Point(405, 233)
        Me.IOPLED145.Name = "IOPLED145"
        Me.IOPLED145.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED145.TabIndex = 854
        Me.IOPLED145.TabStop = False
        '
        'IOPLED146
        '
        Me.IOPLED146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED146.Location = New System.Drawing.Point(389, 233)
        Me.IOPLED146.Name = "IOPLED146"
        Me.IOPLED146.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED146.TabIndex = 854
        Me.IOPLED146.TabStop = False
        '
        'IOPLED147
        '
        Me.IOPLED147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED147.Location = New System.Drawing.Point(373, 233)
        Me.IOPLED147.Name = "IOPLED147"
        Me.IOPLED147.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED147.TabIndex = 854
        Me.IOPLED147.TabStop = False
        '
        'IOPLED148
        '
        Me.IOPLED148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED148.Location = New System.Drawing.Point(357, 233)
        Me.IOPLED148.Name = "IOPLED148"
        Me.IOPLED148.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED148.TabIndex = 854
        Me.IOPLED148.TabStop = False
        '
        'IOPLED149
        '
        Me.IOPLED149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED149.Location = New System.Drawing.Point(341, 233)
        Me.IOPLED149.Name = "IOPLED149"
        Me.IOPLED149.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED149.TabIndex = 854
        Me.IOPLED149.TabStop = False
        '
        'IOPLED150
        '
        Me.IOPLED150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED150.Location = New System.Drawing.Point(325, 233)
        Me.IOPLED150.Name = "IOPLED150"
        Me.IOPLED150.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED150.TabIndex = 854
        Me.IOPLED150.TabStop = False
        '
        'IOPLED151
        '
        Me.IOPLED151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED151.Location = New System.Drawing.Point(309, 233)
        Me.IOPLED151.Name = "IOPLED151"
        Me.IOPLED151.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED151.TabIndex = 854
        Me.IOPLED151.TabStop = False
        '
        'IOPLED152
        '
        Me.IOPLED152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED152.Location = New System.Drawing.Point(289, 233)
        Me.IOPLED152.Name = "IOPLED152"
        Me.IOPLED152.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED152.TabIndex = 854
        Me.IOPLED152.TabStop = False
        '
        'IOPLED153
        '
        Me.IOPLED153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED153.Location = New System.Drawing.Point(273, 233)
        Me.IOPLED153.Name = "IOPLED153"
        Me.IOPLED153.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED153.TabIndex = 854
        Me.IOPLED153.TabStop = False
        '
        'IOPLED154
        '
        Me.IOPLED154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED154.Location = New System.Drawing.Point(257, 233)
        Me.IOPLED154.Name = "IOPLED154"
        Me.IOPLED154.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED154.TabIndex = 854
        Me.IOPLED154.TabStop = False
        '
        'IOPLED155
        '
        Me.IOPLED155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED155.Location = New System.Drawing.Point(241, 233)
        Me.IOPLED155.Name = "IOPLED155"
        Me.IOPLED155.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED155.TabIndex = 854
        Me.IOPLED155.TabStop = False
        '
        'IOPLED156
        '
        Me.IOPLED156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED156.Location = New System.Drawing.Point(225, 233)
        Me.IOPLED156.Name = "IOPLED156"
        Me.IOPLED156.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED156.TabIndex = 854
        Me.IOPLED156.TabStop = False
        '
        'IOPLED157
        '
        Me.IOPLED157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED157.Location = New System.Drawing.Point(209, 233)
        Me.IOPLED157.Name = "IOPLED157"
        Me.IOPLED157.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED157.TabIndex = 854
        Me.IOPLED157.TabStop = False
        '
        'IOPLED158
        '
        Me.IOPLED158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED158.Location = New System.Drawing.Point(193, 233)
        Me.IOPLED158.Name = "IOPLED158"
        Me.IOPLED158.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED158.TabIndex = 854
        Me.IOPLED158.TabStop = False
        '
        'IOPLED159
        '
        Me.IOPLED159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED159.Location = New System.Drawing.Point(177, 233)
        Me.IOPLED159.Name = "IOPLED159"
        Me.IOPLED159.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED159.TabIndex = 854
        Me.IOPLED159.TabStop = False
        '
        'IOPLED160
        '
        Me.IOPLED160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED160.Location = New System.Drawing.Point(421, 246)
        Me.IOPLED160.Name = "IOPLED160"
        Me.IOPLED160.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED160.TabIndex = 854
        Me.IOPLED160.TabStop = False
        '
        'IOPLED161
        '
        Me.IOPLED161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED161.Location = New System.Drawing.Point(405, 246)
        Me.IOPLED161.Name = "IOPLED161"
        Me.IOPLED161.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED161.TabIndex = 854
        Me.IOPLED161.TabStop = False
        '
        'IOPLED162
        '
        Me.IOPLED162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED162.Location = New System.Drawing.Point(389, 246)
        Me.IOPLED162.Name = "IOPLED162"
        Me.IOPLED162.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED162.TabIndex = 854
        Me.IOPLED162.TabStop = False
        '
        'IOPLED163
        '
        Me.IOPLED163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED163.Location = New System.Drawing.Point(373, 246)
        Me.IOPLED163.Name = "IOPLED163"
        Me.IOPLED163.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED163.TabIndex = 854
        Me.IOPLED163.TabStop = False
        '
        'IOPLED164
        '
        Me.IOPLED164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED164.Location = New System.Drawing.Point(357, 246)
        Me.IOPLED164.Name = "IOPLED164"
        Me.IOPLED164.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED164.TabIndex = 854
        Me.IOPLED164.TabStop = False
        '
        'IOPLED165
        '
        Me.IOPLED165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED165.Location = New System.Drawing.Point(341, 246)
        Me.IOPLED165.Name = "IOPLED165"
        Me.IOPLED165.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED165.TabIndex = 854
        Me.IOPLED165.TabStop = False
        '
        'IOPLED166
        '
        Me.IOPLED166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED166.Location = New System.Drawing.Point(325, 246)
        Me.IOPLED166.Name = "IOPLED166"
        Me.IOPLED166.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED166.TabIndex = 854
        Me.IOPLED166.TabStop = False
        '
        'IOPLED167
        '
        Me.IOPLED167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED167.Location = New System.Drawing.Point(309, 246)
        Me.IOPLED167.Name = "IOPLED167"
        Me.IOPLED167.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED167.TabIndex = 854
        Me.IOPLED167.TabStop = False
        '
        'IOPLED168
        '
        Me.IOPLED168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED168.Location = New System.Drawing.Point(289, 246)
        Me.IOPLED168.Name = "IOPLED168"
        Me.IOPLED168.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED168.TabIndex = 854
        Me.IOPLED168.TabStop = False
        '
        'IOPLED169
        '
        Me.IOPLED169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED169.Location = New System.Drawing.Point(273, 246)
        Me.IOPLED169.Name = "IOPLED169"
        Me.IOPLED169.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED169.TabIndex = 854
        Me.IOPLED169.TabStop = False
        '
        'IOPLED170
        '
        Me.IOPLED170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED170.Location = New System.Drawing.Point(257, 246)
        Me.IOPLED170.Name = "IOPLED170"
        Me.IOPLED170.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED170.TabIndex = 854
        Me.IOPLED170.TabStop = False
        '
        'IOPLED171
        '
        Me.IOPLED171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED171.Location = New System.Drawing.Point(241, 246)
        Me.IOPLED171.Name = "IOPLED171"
        Me.IOPLED171.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED171.TabIndex = 854
        Me.IOPLED171.TabStop = False
        '
        'IOPLED172
        '
        Me.IOPLED172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED172.Location = New System.Drawing.Point(225, 246)
        Me.IOPLED172.Name = "IOPLED172"
        Me.IOPLED172.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED172.TabIndex = 854
        Me.IOPLED172.TabStop = False
        '
        'IOPLED173
        '
        Me.IOPLED173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED173.Location = New System.Drawing.Point(209, 246)
        Me.IOPLED173.Name = "IOPLED173"
        Me.IOPLED173.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED173.TabIndex = 854
        Me.IOPLED173.TabStop = False
        '
        'IOPLED174
        '
        Me.IOPLED174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED174.Location = New System.Drawing.Point(193, 246)
        Me.IOPLED174.Name = "IOPLED174"
        Me.IOPLED174.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED174.TabIndex = 854
        Me.IOPLED174.TabStop = False
        '
        'IOPLED175
        '
        Me.IOPLED175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED175.Location = New System.Drawing.Point(177, 246)
        Me.IOPLED175.Name = "IOPLED175"
        Me.IOPLED175.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED175.TabIndex = 854
        Me.IOPLED175.TabStop = False
        '
        'IOPLED176
        '
        Me.IOPLED176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED176.Location = New System.Drawing.Point(421, 259)
        Me.IOPLED176.Name = "IOPLED176"
        Me.IOPLED176.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED176.TabIndex = 854
        Me.IOPLED176.TabStop = False
        '
        'IOPLED177
        '
        Me.IOPLED177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED177.Location = New System.Drawing.Point(405, 259)
        Me.IOPLED177.Name = "IOPLED177"
        Me.IOPLED177.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED177.TabIndex = 854
        Me.IOPLED177.TabStop = False
        '
        'IOPLED178
        '
        Me.IOPLED178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED178.Location = New System.Drawing.Point(389, 259)
        Me.IOPLED178.Name = "IOPLED178"
        Me.IOPLED178.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED178.TabIndex = 854
        Me.IOPLED178.TabStop = False
        '
        'IOPLED179
        '
        Me.IOPLED179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED179.Location = New System.Drawing.Point(373, 259)
        Me.IOPLED179.Name = "IOPLED179"
        Me.IOPLED179.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED179.TabIndex = 854
        Me.IOPLED179.TabStop = False
        '
        'IOPLED180
        '
        Me.IOPLED180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED180.Location = New System.Drawing.Point(357, 259)
        Me.IOPLED180.Name = "IOPLED180"
        Me.IOPLED180.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED180.TabIndex = 854
        Me.IOPLED180.TabStop = False
        '
        'IOPLED181
        '
        Me.IOPLED181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED181.Location = New System.Drawing.Point(341, 259)
        Me.IOPLED181.Name = "IOPLED181"
        Me.IOPLED181.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED181.TabIndex = 854
        Me.IOPLED181.TabStop = False
        '
        'IOPLED182
        '
        Me.IOPLED182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED182.Location = New System.Drawing.Point(325, 259)
        Me.IOPLED182.Name = "IOPLED182"
        Me.IOPLED182.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED182.TabIndex = 854
        Me.IOPLED182.TabStop = False
        '
        'IOPLED183
        '
        Me.IOPLED183.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED183.Location = New System.Drawing.Point(309, 259)
        Me.IOPLED183.Name = "IOPLED183"
        Me.IOPLED183.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED183.TabIndex = 854
        Me.IOPLED183.TabStop = False
        '
        'IOPLED184
        '
        Me.IOPLED184.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED184.Location = New System.Drawing.Point(289, 259)
        Me.IOPLED184.Name = "IOPLED184"
        Me.IOPLED184.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED184.TabIndex = 854
        Me.IOPLED184.TabStop = False
        '
        'IOPLED185
        '
        Me.IOPLED185.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED185.Location = New System.Drawing.Point(273, 259)
        Me.IOPLED185.Name = "IOPLED185"
        Me.IOPLED185.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED185.TabIndex = 854
        Me.IOPLED185.TabStop = False
        '
        'IOPLED186
        '
        Me.IOPLED186.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED186.Location = New System.Drawing.Point(257, 259)
        Me.IOPLED186.Name = "IOPLED186"
        Me.IOPLED186.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED186.TabIndex = 854
        Me.IOPLED186.TabStop = False
        '
        'IOPLED187
        '
        Me.IOPLED187.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED187.Location = New System.Drawing.Point(241, 259)
        Me.IOPLED187.Name = "IOPLED187"
        Me.IOPLED187.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED187.TabIndex = 854
        Me.IOPLED187.TabStop = False
        '
        'IOPLED188
        '
        Me.IOPLED188.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED188.Location = New System.Drawing.Point(225, 259)
        Me.IOPLED188.Name = "IOPLED188"
        Me.IOPLED188.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED188.TabIndex = 854
        Me.IOPLED188.TabStop = False
        '
        'IOPLED189
        '
        Me.IOPLED189.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED189.Location = New System.Drawing.Point(209, 259)
        Me.IOPLED189.Name = "IOPLED189"
        Me.IOPLED189.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED189.TabIndex = 854
        Me.IOPLED189.TabStop = False
        '
        'IOPLED190
        '
        Me.IOPLED190.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED190.Location = New System.Drawing.Point(193, 259)
        Me.IOPLED190.Name = "IOPLED190"
        Me.IOPLED190.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED190.TabIndex = 854
        Me.IOPLED190.TabStop = False
        '
        'IOPLED191
        '
        Me.IOPLED191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED191.Location = New System.Drawing.Point(177, 259)
        Me.IOPLED191.Name = "IOPLED191"
        Me.IOPLED191.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED191.TabIndex = 854
        Me.IOPLED191.TabStop = False
        '
        'IOPLED192
        '
        Me.IOPLED192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED192.Location = New System.Drawing.Point(421, 272)
        Me.IOPLED192.Name = "IOPLED192"
        Me.IOPLED192.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED192.TabIndex = 854
        Me.IOPLED192.TabStop = False
        '
        'IOPLED193
        '
        Me.IOPLED193.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED193.Location = New System.Drawing.Point(405, 272)
        Me.IOPLED193.Name = "IOPLED193"
        Me.IOPLED193.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED193.TabIndex = 854
        Me.IOPLED193.TabStop = False
        '
        'IOPLED194
        '
        Me.IOPLED194.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED194.Location = New System.Drawing.Point(389, 272)
        Me.IOPLED194.Name = "IOPLED194"
        Me.IOPLED194.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED194.TabIndex = 854
        Me.IOPLED194.TabStop = False
        '
        'IOPLED195
        '
        Me.IOPLED195.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED195.Location = New System.Drawing.Point(373, 272)
        Me.IOPLED195.Name = "IOPLED195"
        Me.IOPLED195.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED195.TabIndex = 854
        Me.IOPLED195.TabStop = False
        '
        'IOPLED196
        '
        Me.IOPLED196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED196.Location = New System.Drawing.Point(357, 272)
        Me.IOPLED196.Name = "IOPLED196"
        Me.IOPLED196.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED196.TabIndex = 854
        Me.IOPLED196.TabStop = False
        '
        'IOPLED197
        '
        Me.IOPLED197.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED197.Location = New System.Drawing.Point(341, 272)
        Me.IOPLED197.Name = "IOPLED197"
        Me.IOPLED197.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED197.TabIndex = 854
        Me.IOPLED197.TabStop = False
        '
        'IOPLED198
        '
        Me.IOPLED198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED198.Location = New System.Drawing.Point(325, 272)
        Me.IOPLED198.Name = "IOPLED198"
        Me.IOPLED198.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED198.TabIndex = 854
        Me.IOPLED198.TabStop = False
        '
        'IOPLED199
        '
        Me.IOPLED199.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED199.Location = New System.Drawing.Point(309, 272)
        Me.IOPLED199.Name = "IOPLED199"
        Me.IOPLED199.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED199.TabIndex = 854
        Me.IOPLED199.TabStop = False
        '
        'IOPLED200
        '
        Me.IOPLED200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED200.Location = New System.Drawing.Point(289, 272)
        Me.IOPLED200.Name = "IOPLED200"
        Me.IOPLED200.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED200.TabIndex = 854
        Me.IOPLED200.TabStop = False
        '
        'IOPLED201
        '
        Me.IOPLED201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED201.Location = New System.Drawing.Point(273, 272)
        Me.IOPLED201.Name = "IOPLED201"
        Me.IOPLED201.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED201.TabIndex = 854
        Me.IOPLED201.TabStop = False
        '
        'IOPLED202
        '
        Me.IOPLED202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED202.Location = New System.Drawing.Point(257, 272)
        Me.IOPLED202.Name = "IOPLED202"
        Me.IOPLED202.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED202.TabIndex = 854
        Me.IOPLED202.TabStop = False
        '
        'IOPLED203
        '
        Me.IOPLED203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED203.Location = New System.Drawing.Point(241, 272)
        Me.IOPLED203.Name = "IOPLED203"
        Me.IOPLED203.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED203.TabIndex = 854
        Me.IOPLED203.TabStop = False
        '
        'IOPLED204
        '
        Me.IOPLED204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED204.Location = New System.Drawing.Point(225, 272)
        Me.IOPLED204.Name = "IOPLED204"
        Me.IOPLED204.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED204.TabIndex = 854
        Me.IOPLED204.TabStop = False
        '
        'IOPLED205
        '
        Me.IOPLED205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED205.Location = New System.Drawing.Point(209, 272)
        Me.IOPLED205.Name = "IOPLED205"
        Me.IOPLED205.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED205.TabIndex = 854
        Me.IOPLED205.TabStop = False
        '
        'IOPLED206
        '
        Me.IOPLED206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED206.Location = New System.Drawing.Point(193, 272)
        Me.IOPLED206.Name = "IOPLED206"
        Me.IOPLED206.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED206.TabIndex = 854
        Me.IOPLED206.TabStop = False
        '
        'IOPLED207
        '
        Me.IOPLED207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED207.Location = New System.Drawing.Point(177, 272)
        Me.IOPLED207.Name = "IOPLED207"
        Me.IOPLED207.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED207.TabIndex = 854
        Me.IOPLED207.TabStop = False
        '
        'IOPLED208
        '
        Me.IOPLED208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED208.Location = New System.Drawing.Point(421, 285)
        Me.IOPLED208.Name = "IOPLED208"
        Me.IOPLED208.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED208.TabIndex = 854
        Me.IOPLED208.TabStop = False
        '
        'IOPLED209
        '
        Me.IOPLED209.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED209.Location = New System.Drawing.Point(405, 285)
        Me.IOPLED209.Name = "IOPLED209"
        Me.IOPLED209.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED209.TabIndex = 854
        Me.IOPLED209.TabStop = False
        '
        'IOPLED210
        '
        Me.IOPLED210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED210.Location = New System.Drawing.Point(389, 285)
        Me.IOPLED210.Name = "IOPLED210"
        Me.IOPLED210.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED210.TabIndex = 854
        Me.IOPLED210.TabStop = False
        '
        'IOPLED211
        '
        Me.IOPLED211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED211.Location = New System.Drawing.Point(373, 285)
        Me.IOPLED211.Name = "IOPLED211"
        Me.IOPLED211.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED211.TabIndex = 854
        Me.IOPLED211.TabStop = False
        '
        'IOPLED212
        '
        Me.IOPLED212.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED212.Location = New System.Drawing.Point(357, 285)
        Me.IOPLED212.Name = "IOPLED212"
        Me.IOPLED212.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED212.TabIndex = 854
        Me.IOPLED212.TabStop = False
        '
        'IOPLED213
        '
        Me.IOPLED213.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED213.Location = New System.Drawing.Point(341, 285)
        Me.IOPLED213.Name = "IOPLED213"
        Me.IOPLED213.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED213.TabIndex = 854
        Me.IOPLED213.TabStop = False
        '
        'IOPLED214
        '
        Me.IOPLED214.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED214.Location = New System.Drawing.Point(325, 285)
        Me.IOPLED214.Name = "IOPLED214"
        Me.IOPLED214.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED214.TabIndex = 854
        Me.IOPLED214.TabStop = False
        '
        'IOPLED215
        '
        Me.IOPLED215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED215.Location = New System.Drawing.Point(309, 285)
        Me.IOPLED215.Name = "IOPLED215"
        Me.IOPLED215.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED215.TabIndex = 854
        Me.IOPLED215.TabStop = False
        '
        'IOPLED216
        '
        Me.IOPLED216.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED216.Location = New System.Drawing.Point(289, 285)
        Me.IOPLED216.Name = "IOPLED216"
        Me.IOPLED216.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED216.TabIndex = 854
        Me.IOPLED216.TabStop = False
        '
        'IOPLED217
        '
        Me.IOPLED217.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED217.Location = New System.Drawing.Point(273, 285)
        Me.IOPLED217.Name = "IOPLED217"
        Me.IOPLED217.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED217.TabIndex = 854
        Me.IOPLED217.TabStop = False
        '
        'IOPLED218
        '
        Me.IOPLED218.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED218.Location = New System.Drawing.Point(257, 285)
        Me.IOPLED218.Name = "IOPLED218"
        Me.IOPLED218.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED218.TabIndex = 854
        Me.IOPLED218.TabStop = False
        '
        'IOPLED219
        '
        Me.IOPLED219.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED219.Location = New System.Drawing.Point(241, 285)
        Me.IOPLED219.Name = "IOPLED219"
        Me.IOPLED219.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED219.TabIndex = 854
        Me.IOPLED219.TabStop = False
        '
        'IOPLED220
        '
        Me.IOPLED220.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED220.Location = New System.Drawing.Point(225, 285)
        Me.IOPLED220.Name = "IOPLED220"
        Me.IOPLED220.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED220.TabIndex = 854
        Me.IOPLED220.TabStop = False
        '
        'IOPLED221
        '
        Me.IOPLED221.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED221.Location = New System.Drawing.Point(209, 285)
        Me.IOPLED221.Name = "IOPLED221"
        Me.IOPLED221.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED221.TabIndex = 854
        Me.IOPLED221.TabStop = False
        '
        'IOPLED222
        '
        Me.IOPLED222.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED222.Location = New System.Drawing.Point(193, 285)
        Me.IOPLED222.Name = "IOPLED222"
        Me.IOPLED222.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED222.TabIndex = 854
        Me.IOPLED222.TabStop = False
        '
        'IOPLED223
        '
        Me.IOPLED223.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED223.Location = New System.Drawing.Point(177, 285)
        Me.IOPLED223.Name = "IOPLED223"
        Me.IOPLED223.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED223.TabIndex = 854
        Me.IOPLED223.TabStop = False
        '
        'IOPLED224
        '
        Me.IOPLED224.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED224.Location = New System.Drawing.Point(421, 298)
        Me.IOPLED224.Name = "IOPLED224"
        Me.IOPLED224.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED224.TabIndex = 854
        Me.IOPLED224.TabStop = False
        '
        'IOPLED225
        '
        Me.IOPLED225.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED225.Location = New System.Drawing.Point(405, 298)
        Me.IOPLED225.Name = "IOPLED225"
        Me.IOPLED225.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED225.TabIndex = 854
        Me.IOPLED225.TabStop = False
        '
        'IOPLED226
        '
        Me.IOPLED226.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED226.Location = New System.Drawing.Point(389, 298)
        Me.IOPLED226.Name = "IOPLED226"
        Me.IOPLED226.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED226.TabIndex = 854
        Me.IOPLED226.TabStop = False
        '
        'IOPLED227
        '
        Me.IOPLED227.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED227.Location = New System.Drawing.Point(373, 298)
        Me.IOPLED227.Name = "IOPLED227"
        Me.IOPLED227.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED227.TabIndex = 854
        Me.IOPLED227.TabStop = False
        '
        'IOPLED228
        '
        Me.IOPLED228.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED228.Location = New System.Drawing.Point(357, 298)
        Me.IOPLED228.Name = "IOPLED228"
        Me.IOPLED228.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED228.TabIndex = 854
        Me.IOPLED228.TabStop = False
        '
        'IOPLED229
        '
        Me.IOPLED229.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED229.Location = New System.Drawing.Point(341, 298)
        Me.IOPLED229.Name = "IOPLED229"
        Me.IOPLED229.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED229.TabIndex = 854
        Me.IOPLED229.TabStop = False
        '
        'IOPLED230
        '
        Me.IOPLED230.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED230.Location = New System.Drawing.Point(325, 298)
        Me.IOPLED230.Name = "IOPLED230"
        Me.IOPLED230.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED230.TabIndex = 854
        Me.IOPLED230.TabStop = False
        '
        'IOPLED231
        '
        Me.IOPLED231.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED231.Location = New System.Drawing.Point(309, 298)
        Me.IOPLED231.Name = "IOPLED231"
        Me.IOPLED231.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED231.TabIndex = 854
        Me.IOPLED231.TabStop = False
        '
        'IOPLED232
        '
        Me.IOPLED232.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED232.Location = New System.Drawing.Point(289, 298)
        Me.IOPLED232.Name = "IOPLED232"
        Me.IOPLED232.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED232.TabIndex = 854
        Me.IOPLED232.TabStop = False
        '
        'IOPLED233
        '
        Me.IOPLED233.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED233.Location = New System.Drawing.Point(273, 298)
        Me.IOPLED233.Name = "IOPLED233"
        Me.IOPLED233.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED233.TabIndex = 854
        Me.IOPLED233.TabStop = False
        '
        'IOPLED234
        '
        Me.IOPLED234.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED234.Location = New System.Drawing.Point(257, 298)
        Me.IOPLED234.Name = "IOPLED234"
        Me.IOPLED234.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED234.TabIndex = 854
        Me.IOPLED234.TabStop = False
        '
        'IOPLED235
        '
        Me.IOPLED235.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED235.Location = New System.Drawing.Point(241, 298)
        Me.IOPLED235.Name = "IOPLED235"
        Me.IOPLED235.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED235.TabIndex = 854
        Me.IOPLED235.TabStop = False
        '
        'IOPLED236
        '
        Me.IOPLED236.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED236.Location = New System.Drawing.Point(225, 298)
        Me.IOPLED236.Name = "IOPLED236"
        Me.IOPLED236.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED236.TabIndex = 854
        Me.IOPLED236.TabStop = False
        '
        'IOPLED237
        '
        Me.IOPLED237.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED237.Location = New System.Drawing.Point(209, 298)
        Me.IOPLED237.Name = "IOPLED237"
        Me.IOPLED237.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED237.TabIndex = 854
        Me.IOPLED237.TabStop = False
        '
        'IOPLED238
        '
        Me.IOPLED238.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED238.Location = New System.Drawing.Point(193, 298)
        Me.IOPLED238.Name = "IOPLED238"
        Me.IOPLED238.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED238.TabIndex = 854
        Me.IOPLED238.TabStop = False
        '
        'IOPLED239
        '
        Me.IOPLED239.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED239.Location = New System.Drawing.Point(177, 298)
        Me.IOPLED239.Name = "IOPLED239"
        Me.IOPLED239.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED239.TabIndex = 854
        Me.IOPLED239.TabStop = False
        '
        'IOPLED240
        '
        Me.IOPLED240.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED240.Location = New System.Drawing.Point(421, 311)
        Me.IOPLED240.Name = "IOPLED240"
        Me.IOPLED240.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED240.TabIndex = 854
        Me.IOPLED240.TabStop = False
        '
        'IOPLED241
        '
        Me.IOPLED241.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED241.Location = New System.Drawing.Point(405, 311)
        Me.IOPLED241.Name = "IOPLED241"
        Me.IOPLED241.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED241.TabIndex = 854
        Me.IOPLED241.TabStop = False
        '
        'IOPLED242
        '
        Me.IOPLED242.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED242.Location = New System.Drawing.Point(389, 311)
        Me.IOPLED242.Name = "IOPLED242"
        Me.IOPLED242.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED242.TabIndex = 854
        Me.IOPLED242.TabStop = False
        '
        'IOPLED243
        '
        Me.IOPLED243.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED243.Location = New System.Drawing.Point(373, 311)
        Me.IOPLED243.Name = "IOPLED243"
        Me.IOPLED243.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED243.TabIndex = 854
        Me.IOPLED243.TabStop = False
        '
        'IOPLED244
        '
        Me.IOPLED244.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED244.Location = New System.Drawing.Point(357, 311)
        Me.IOPLED244.Name = "IOPLED244"
        Me.IOPLED244.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED244.TabIndex = 854
        Me.IOPLED244.TabStop = False
        '
        'IOPLED245
        '
        Me.IOPLED245.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED245.Location = New System.Drawing.Point(341, 311)
        Me.IOPLED245.Name = "IOPLED245"
        Me.IOPLED245.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED245.TabIndex = 854
        Me.IOPLED245.TabStop = False
        '
        'IOPLED246
        '
        Me.IOPLED246.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED246.Location = New System.Drawing.Point(325, 311)
        Me.IOPLED246.Name = "IOPLED246"
        Me.IOPLED246.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED246.TabIndex = 854
        Me.IOPLED246.TabStop = False
        '
        'IOPLED247
        '
        Me.IOPLED247.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED247.Location = New System.Drawing.Point(309, 311)
        Me.IOPLED247.Name = "IOPLED247"
        Me.IOPLED247.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED247.TabIndex = 854
        Me.IOPLED247.TabStop = False
        '
        'IOPLED248
        '
        Me.IOPLED248.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED248.Location = New System.Drawing.Point(289, 311)
        Me.IOPLED248.Name = "IOPLED248"
        Me.IOPLED248.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED248.TabIndex = 854
        Me.IOPLED248.TabStop = False
        '
        'IOPLED249
        '
        Me.IOPLED249.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED249.Location = New System.Drawing.Point(273, 311)
        Me.IOPLED249.Name = "IOPLED249"
        Me.IOPLED249.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED249.TabIndex = 854
        Me.IOPLED249.TabStop = False
        '
        'IOPLED250
        '
        Me.IOPLED250.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED250.Location = New System.Drawing.Point(257, 311)
        Me.IOPLED250.Name = "IOPLED250"
        Me.IOPLED250.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED250.TabIndex = 854
        Me.IOPLED250.TabStop = False
        '
        'IOPLED251
        '
        Me.IOPLED251.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED251.Location = New System.Drawing.Point(241, 311)
        Me.IOPLED251.Name = "IOPLED251"
        Me.IOPLED251.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED251.TabIndex = 854
        Me.IOPLED251.TabStop = False
        '
        'IOPLED252
        '
        Me.IOPLED252.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED252.Location = New System.Drawing.Point(225, 311)
        Me.IOPLED252.Name = "IOPLED252"
        Me.IOPLED252.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED252.TabIndex = 854
        Me.IOPLED252.TabStop = False
        '
        'IOPLED253
        '
        Me.IOPLED253.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED253.Location = New System.Drawing.Point(209, 311)
        Me.IOPLED253.Name = "IOPLED253"
        Me.IOPLED253.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED253.TabIndex = 854
        Me.IOPLED253.TabStop = False
        '
        'IOPLED254
        '
        Me.IOPLED254.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED254.Location = New System.Drawing.Point(193, 311)
        Me.IOPLED254.Name = "IOPLED254"
        Me.IOPLED254.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED254.TabIndex = 854
        Me.IOPLED254.TabStop = False
        '
        'IOPLED255
        '
        Me.IOPLED255.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED255.Location = New System.Drawing.Point(177, 311)
        Me.IOPLED255.Name = "IOPLED255"
        Me.IOPLED255.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED255.TabIndex = 854
        Me.IOPLED255.TabStop = False
        '
        'IOPLED256
        '
        Me.IOPLED256.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED256.Location = New System.Drawing.Point(421, 327)
        Me.IOPLED256.Name = "IOPLED256"
        Me.IOPLED256.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED256.TabIndex = 854
        Me.IOPLED256.TabStop = False
        '
        'IOPLED257
        '
        Me.IOPLED257.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED257.Location = New System.Drawing.Point(405, 327)
        Me.IOPLED257.Name = "IOPLED257"
        Me.IOPLED257.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED257.TabIndex = 854
        Me.IOPLED257.TabStop = False
        '
        'IOPLED258
        '
        Me.IOPLED258.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED258.Location = New System.Drawing.Point(389, 327)
        Me.IOPLED258.Name = "IOPLED258"
        Me.IOPLED258.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED258.TabIndex = 854
        Me.IOPLED258.TabStop = False
        '
        'IOPLED259
        '
        Me.IOPLED259.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED259.Location = New System.Drawing.Point(373, 327)
        Me.IOPLED259.Name = "IOPLED259"
        Me.IOPLED259.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED259.TabIndex = 854
        Me.IOPLED259.TabStop = False
        '
        'IOPLED260
        '
        Me.IOPLED260.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED260.Location = New System.Drawing.Point(357, 327)
        Me.IOPLED260.Name = "IOPLED260"
        Me.IOPLED260.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED260.TabIndex = 854
        Me.IOPLED260.TabStop = False
        '
        'IOPLED261
        '
        Me.IOPLED261.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED261.Location = New System.Drawing.Point(341, 327)
        Me.IOPLED261.Name = "IOPLED261"
        Me.IOPLED261.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED261.TabIndex = 854
        Me.IOPLED261.TabStop = False
        '
        'IOPLED262
        '
        Me.IOPLED262.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED262.Location = New System.Drawing.Point(325, 327)
        Me.IOPLED262.Name = "IOPLED262"
        Me.IOPLED262.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED262.TabIndex = 854
        Me.IOPLED262.TabStop = False
        '
        'IOPLED263
        '
        Me.IOPLED263.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED263.Location = New System.Drawing.Point(309, 327)
        Me.IOPLED263.Name = "IOPLED263"
        Me.IOPLED263.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED263.TabIndex = 854
        Me.IOPLED263.TabStop = False
        '
        'IOPLED264
        '
        Me.IOPLED264.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED264.Location = New System.Drawing.Point(289, 327)
        Me.IOPLED264.Name = "IOPLED264"
        Me.IOPLED264.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED264.TabIndex = 854
        Me.IOPLED264.TabStop = False
        '
        'IOPLED265
        '
        Me.IOPLED265.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED265.Location = New System.Drawing.Point(273, 327)
        Me.IOPLED265.Name = "IOPLED265"
        Me.IOPLED265.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED265.TabIndex = 854
        Me.IOPLED265.TabStop = False
        '
        'IOPLED266
        '
        Me.IOPLED266.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED266.Location = New System.Drawing.Point(257, 327)
        Me.IOPLED266.Name = "IOPLED266"
        Me.IOPLED266.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED266.TabIndex = 854
        Me.IOPLED266.TabStop = False
        '
        'IOPLED267
        '
        Me.IOPLED267.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED267.Location = New System.Drawing.Point(241, 327)
        Me.IOPLED267.Name = "IOPLED267"
        Me.IOPLED267.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED267.TabIndex = 854
        Me.IOPLED267.TabStop = False
        '
        'IOPLED268
        '
        Me.IOPLED268.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED268.Location = New System.Drawing.Point(225, 327)
        Me.IOPLED268.Name = "IOPLED268"
        Me.IOPLED268.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED268.TabIndex = 854
        Me.IOPLED268.TabStop = False
        '
        'IOPLED269
        '
        Me.IOPLED269.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED269.Location = New System.Drawing.Point(209, 327)
        Me.IOPLED269.Name = "IOPLED269"
        Me.IOPLED269.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED269.TabIndex = 854
        Me.IOPLED269.TabStop = False
        '
        'IOPLED270
        '
        Me.IOPLED270.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED270.Location = New System.Drawing.Point(193, 327)
        Me.IOPLED270.Name = "IOPLED270"
        Me.IOPLED270.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED270.TabIndex = 854
        Me.IOPLED270.TabStop = False
        '
        'IOPLED271
        '
        Me.IOPLED271.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED271.Location = New System.Drawing.Point(177, 327)
        Me.IOPLED271.Name = "IOPLED271"
        Me.IOPLED271.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED271.TabIndex = 854
        Me.IOPLED271.TabStop = False
        '
        'IOPLED272
        '
        Me.IOPLED272.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED272.Location = New System.Drawing.Point(421, 340)
        Me.IOPLED272.Name = "IOPLED272"
        Me.IOPLED272.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED272.TabIndex = 854
        Me.IOPLED272.TabStop = False
        '
        'IOPLED273
        '
        Me.IOPLED273.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED273.Location = New System.Drawing.Point(405, 340)
        Me.IOPLED273.Name = "IOPLED273"
        Me.IOPLED273.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED273.TabIndex = 854
        Me.IOPLED273.TabStop = False
        '
        'IOPLED274
        '
        Me.IOPLED274.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED274.Location = New System.Drawing.Point(389, 340)
        Me.IOPLED274.Name = "IOPLED274"
        Me.IOPLED274.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED274.TabIndex = 854
        Me.IOPLED274.TabStop = False
        '
        'IOPLED275
        '
        Me.IOPLED275.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED275.Location = New System.Drawing.Point(373, 340)
        Me.IOPLED275.Name = "IOPLED275"
        Me.IOPLED275.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED275.TabIndex = 854
        Me.IOPLED275.TabStop = False
        '
        'IOPLED276
        '
        Me.IOPLED276.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED276.Location = New System.Drawing.Point(357, 340)
        Me.IOPLED276.Name = "IOPLED276"
        Me.IOPLED276.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED276.TabIndex = 854
        Me.IOPLED276.TabStop = False
        '
        'IOPLED277
        '
        Me.IOPLED277.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED277.Location = New System.Drawing.Point(341, 340)
        Me.IOPLED277.Name = "IOPLED277"
        Me.IOPLED277.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED277.TabIndex = 854
        Me.IOPLED277.TabStop = False
        '
        'IOPLED278
        '
        Me.IOPLED278.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED278.Location = New System.Drawing.Point(325, 340)
        Me.IOPLED278.Name = "IOPLED278"
        Me.IOPLED278.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED278.TabIndex = 854
        Me.IOPLED278.TabStop = False
        '
        'IOPLED279
        '
        Me.IOPLED279.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub
#End Region 
End Class
