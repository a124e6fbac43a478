Partial Class FormMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentGrid()
        '
        'PictureBox0306
        '
        Me.PictureBox0306.Location = New System.Drawing.Point(163, 240)
        Me.PictureBox0306.Name = "PictureBox0306"
        Me.PictureBox0306.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0306.TabIndex = 100
        Me.PictureBox0306.TabStop = False
        '
        'PictureBox0406
        '
        Me.PictureBox0406.Location = New System.Drawing.Point(193, 240)
        Me.PictureBox0406.Name = "PictureBox0406"
        Me.PictureBox0406.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0406.TabIndex = 99
        Me.PictureBox0406.TabStop = False
        '
        'PictureBox0506
        '
        Me.PictureBox0506.Location = New System.Drawing.Point(233, 240)
        Me.PictureBox0506.Name = "PictureBox0506"
        Me.PictureBox0506.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0506.TabIndex = 98
        Me.PictureBox0506.TabStop = False
        '
        'PictureBox0606
        '
        Me.PictureBox0606.Location = New System.Drawing.Point(263, 240)
        Me.PictureBox0606.Name = "PictureBox0606"
        Me.PictureBox0606.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0606.TabIndex = 97
        Me.PictureBox0606.TabStop = False
        '
        'PictureBox0706
        '
        Me.PictureBox0706.Location = New System.Drawing.Point(293, 240)
        Me.PictureBox0706.Name = "PictureBox0706"
        Me.PictureBox0706.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0706.TabIndex = 96
        Me.PictureBox0706.TabStop = False
        '
        'PictureBox0806
        '
        Me.PictureBox0806.Location = New System.Drawing.Point(323, 240)
        Me.PictureBox0806.Name = "PictureBox0806"
        Me.PictureBox0806.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0806.TabIndex = 95
        Me.PictureBox0806.TabStop = False
        '
        'PictureBox0906
        '
        Me.PictureBox0906.Location = New System.Drawing.Point(363, 240)
        Me.PictureBox0906.Name = "PictureBox0906"
        Me.PictureBox0906.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0906.TabIndex = 94
        Me.PictureBox0906.TabStop = False
        '
        'PictureBox1006
        '
        Me.PictureBox1006.Location = New System.Drawing.Point(393, 240)
        Me.PictureBox1006.Name = "PictureBox1006"
        Me.PictureBox1006.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1006.TabIndex = 93
        Me.PictureBox1006.TabStop = False
        '
        'PictureBox1106
        '
        Me.PictureBox1106.Location = New System.Drawing.Point(423, 240)
        Me.PictureBox1106.Name = "PictureBox1106"
        Me.PictureBox1106.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1106.TabIndex = 92
        Me.PictureBox1106.TabStop = False
        '
        'PictureBox1206
        '
        Me.PictureBox1206.Location = New System.Drawing.Point(453, 240)
        Me.PictureBox1206.Name = "PictureBox1206"
        Me.PictureBox1206.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1206.TabIndex = 91
        Me.PictureBox1206.TabStop = False
        '
        'PictureBox1306
        '
        Me.PictureBox1306.Location = New System.Drawing.Point(493, 240)
        Me.PictureBox1306.Name = "PictureBox1306"
        Me.PictureBox1306.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1306.TabIndex = 90
        Me.PictureBox1306.TabStop = False
        '
        'PictureBox1406
        '
        Me.PictureBox1406.Location = New System.Drawing.Point(523, 240)
        Me.PictureBox1406.Name = "PictureBox1406"
        Me.PictureBox1406.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1406.TabIndex = 89
        Me.PictureBox1406.TabStop = False
        '
        'PictureBox1506
        '
        Me.PictureBox1506.Location = New System.Drawing.Point(553, 240)
        Me.PictureBox1506.Name = "PictureBox1506"
        Me.PictureBox1506.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1506.TabIndex = 88
        Me.PictureBox1506.TabStop = False
        '
        'PictureBox1606
        '
        Me.PictureBox1606.Location = New System.Drawing.Point(583, 240)
        Me.PictureBox1606.Name = "PictureBox1606"
        Me.PictureBox1606.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1606.TabIndex = 87
        Me.PictureBox1606.TabStop = False
        '
        'PictureBox0103
        '
        Me.PictureBox0103.Location = New System.Drawing.Point(103, 140)
        Me.PictureBox0103.Name = "PictureBox0103"
        Me.PictureBox0103.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0103.TabIndex = 118
        Me.PictureBox0103.TabStop = False
        '
        'PictureBox0203
        '
        Me.PictureBox0203.Location = New System.Drawing.Point(133, 140)
        Me.PictureBox0203.Name = "PictureBox0203"
        Me.PictureBox0203.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0203.TabIndex = 117
        Me.PictureBox0203.TabStop = False
        '
        'PictureBox0303
        '
        Me.PictureBox0303.Location = New System.Drawing.Point(163, 140)
        Me.PictureBox0303.Name = "PictureBox0303"
        Me.PictureBox0303.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0303.TabIndex = 116
        Me.PictureBox0303.TabStop = False
        '
        'PictureBox0403
        '
        Me.PictureBox0403.Location = New System.Drawing.Point(193, 140)
        Me.PictureBox0403.Name = "PictureBox0403"
        Me.PictureBox0403.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0403.TabIndex = 115
        Me.PictureBox0403.TabStop = False
        '
        'PictureBox0503
        '
        Me.PictureBox0503.Location = New System.Drawing.Point(233, 140)
        Me.PictureBox0503.Name = "PictureBox0503"
        Me.PictureBox0503.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0503.TabIndex = 114
        Me.PictureBox0503.TabStop = False
        '
        'PictureBox0603
        '
        Me.PictureBox0603.Location = New System.Drawing.Point(263, 140)
        Me.PictureBox0603.Name = "PictureBox0603"
        Me.PictureBox0603.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0603.TabIndex = 113
        Me.PictureBox0603.TabStop = False
        '
        'PictureBox0703
        '
        Me.PictureBox0703.Location = New System.Drawing.Point(293, 140)
        Me.PictureBox0703.Name = "PictureBox0703"
        Me.PictureBox0703.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0703.TabIndex = 112
        Me.PictureBox0703.TabStop = False
        '
        'PictureBox0803
        '
        Me.PictureBox0803.Location = New System.Drawing.Point(323, 140)
        Me.PictureBox0803.Name = "PictureBox0803"
        Me.PictureBox0803.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0803.TabIndex = 111
        Me.PictureBox0803.TabStop = False
        '
        'PictureBox0903
        '
        Me.PictureBox0903.Location = New System.Drawing.Point(363, 140)
        Me.PictureBox0903.Name = "PictureBox0903"
        Me.PictureBox0903.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0903.TabIndex = 110
        Me.PictureBox0903.TabStop = False
        '
        'PictureBox1003
        '
        Me.PictureBox1003.Location = New System.Drawing.Point(393, 140)
        Me.PictureBox1003.Name = "PictureBox1003"
        Me.PictureBox1003.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1003.TabIndex = 109
        Me.PictureBox1003.TabStop = False
        '
        'PictureBox1103
        '
        Me.PictureBox1103.Location = New System.Drawing.Point(423, 140)
        Me.PictureBox1103.Name = "PictureBox1103"
        Me.PictureBox1103.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1103.TabIndex = 108
        Me.PictureBox1103.TabStop = False
        '
        'PictureBox1203
        '
        Me.PictureBox1203.Location = New System.Drawing.Point(453, 140)
        Me.PictureBox1203.Name = "PictureBox1203"
        Me.PictureBox1203.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1203.TabIndex = 107
        Me.PictureBox1203.TabStop = False
        '
        'PictureBox1303
        '
        Me.PictureBox1303.Location = New System.Drawing.Point(493, 140)
        Me.PictureBox1303.Name = "PictureBox1303"
        Me.PictureBox1303.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1303.TabIndex = 106
        Me.PictureBox1303.TabStop = False
        '
        'PictureBox1403
        '
        Me.PictureBox1403.Location = New System.Drawing.Point(523, 140)
        Me.PictureBox1403.Name = "PictureBox1403"
        Me.PictureBox1403.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1403.TabIndex = 105
        Me.PictureBox1403.TabStop = False
        '
        'PictureBox1503
        '
        Me.PictureBox1503.Location = New System.Drawing.Point(553, 140)
        Me.PictureBox1503.Name = "PictureBox1503"
        Me.PictureBox1503.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1503.TabIndex = 104
        Me.PictureBox1503.TabStop = False
        '
        'PictureBox1603
        '
        Me.PictureBox1603.Location = New System.Drawing.Point(583, 140)
        Me.PictureBox1603.Name = "PictureBox1603"
        Me.PictureBox1603.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1603.TabIndex = 103
        Me.PictureBox1603.TabStop = False
        '
        'PictureBox0104
        '
        Me.PictureBox0104.Location = New System.Drawing.Point(103, 170)
        Me.PictureBox0104.Name = "PictureBox0104"
        Me.PictureBox0104.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0104.TabIndex = 134
        Me.PictureBox0104.TabStop = False
        '
        'PictureBox0204
        '
        Me.PictureBox0204.Location = New System.Drawing.Point(133, 170)
        Me.PictureBox0204.Name = "PictureBox0204"
        Me.PictureBox0204.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0204.TabIndex = 133
        Me.PictureBox0204.TabStop = False
        '
        'PictureBox0304
        '
        Me.PictureBox0304.Location = New System.Drawing.Point(163, 170)
        Me.PictureBox0304.Name = "PictureBox0304"
        Me.PictureBox0304.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0304.TabIndex = 132
        Me.PictureBox0304.TabStop = False
        '
        'PictureBox0404
        '
        Me.PictureBox0404.Location = New System.Drawing.Point(193, 170)
        Me.PictureBox0404.Name = "PictureBox0404"
        Me.PictureBox0404.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0404.TabIndex = 131
        Me.PictureBox0404.TabStop = False
        '
        'PictureBox0504
        '
        Me.PictureBox0504.Location = New System.Drawing.Point(233, 170)
        Me.PictureBox0504.Name = "PictureBox0504"
        Me.PictureBox0504.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0504.TabIndex = 130
        Me.PictureBox0504.TabStop = False
        '
        'PictureBox0604
        '
        Me.PictureBox0604.Location = New System.Drawing.Point(263, 170)
        Me.PictureBox0604.Name = "PictureBox0604"
        Me.PictureBox0604.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0604.TabIndex = 129
        Me.PictureBox0604.TabStop = False
        '
        'PictureBox0704
        '
        Me.PictureBox0704.Location = New System.Drawing.Point(293, 170)
        Me.PictureBox0704.Name = "PictureBox0704"
        Me.PictureBox0704.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0704.TabIndex = 128
        Me.PictureBox0704.TabStop = False
        '
        'PictureBox0804
        '
        Me.PictureBox0804.Location = New System.Drawing.Point(323, 170)
        Me.PictureBox0804.Name = "PictureBox0804"
        Me.PictureBox0804.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0804.TabIndex = 127
        Me.PictureBox0804.TabStop = False
        '
        'PictureBox0904
        '
        Me.PictureBox0904.Location = New System.Drawing.Point(363, 170)
        Me.PictureBox0904.Name = "PictureBox0904"
        Me.PictureBox0904.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0904.TabIndex = 126
        Me.PictureBox0904.TabStop = False
        '
        'PictureBox1004
        '
        Me.PictureBox1004.Location = New System.Drawing.Point(393, 170)
        Me.PictureBox1004.Name = "PictureBox1004"
        Me.PictureBox1004.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1004.TabIndex = 125
        Me.PictureBox1004.TabStop = False
        '
        'PictureBox1104
        '
        Me.PictureBox1104.Location = New System.Drawing.Point(423, 170)
        Me.PictureBox1104.Name = "PictureBox1104"
        Me.PictureBox1104.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1104.TabIndex = 124
        Me.PictureBox1104.TabStop = False
        '
        'PictureBox1204
        '
        Me.PictureBox1204.Location = New System.Drawing.Point(453, 170)
        Me.PictureBox1204.Name = "PictureBox1204"
        Me.PictureBox1204.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1204.TabIndex = 123
        Me.PictureBox1204.TabStop = False
        '
        'PictureBox1304
        '
        Me.PictureBox1304.Location = New System.Drawing.Point(493, 170)
        Me.PictureBox1304.Name = "PictureBox1304"
        Me.PictureBox1304.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1304.TabIndex = 122
        Me.PictureBox1304.TabStop = False
        '
        'PictureBox1404
        '
        Me.PictureBox1404.Location = New System.Drawing.Point(523, 170)
        Me.PictureBox1404.Name = "PictureBox1404"
        Me.PictureBox1404.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1404.TabIndex = 121
        Me.PictureBox1404.TabStop = False
        '
        'PictureBox1504
        '
        Me.PictureBox1504.Location = New System.Drawing.Point(553, 170)
        Me.PictureBox1504.Name = "PictureBox1504"
        Me.PictureBox1504.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1504.TabIndex = 120
        Me.PictureBox1504.TabStop = False
        '
        'PictureBox1604
        '
        Me.PictureBox1604.Location = New System.Drawing.Point(583, 170)
        Me.PictureBox1604.Name = "PictureBox1604"
        Me.PictureBox1604.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1604.TabIndex = 119
        Me.PictureBox1604.TabStop = False
        '
        'PictureBox0107
        '
        Me.PictureBox0107.Location = New System.Drawing.Point(103, 270)
        Me.PictureBox0107.Name = "PictureBox0107"
        Me.PictureBox0107.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0107.TabIndex = 150
        Me.PictureBox0107.TabStop = False
        '
        'PictureBox0207
        '
        Me.PictureBox0207.Location = New System.Drawing.Point(133, 270)
        Me.PictureBox0207.Name = "PictureBox0207"
        Me.PictureBox0207.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0207.TabIndex = 149
        Me.PictureBox0207.TabStop = False
        '
        'PictureBox0307
        '
        Me.PictureBox0307.Location = New System.Drawing.Point(163, 270)
        Me.PictureBox0307.Name = "PictureBox0307"
        Me.PictureBox0307.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0307.TabIndex = 148
        Me.PictureBox0307.TabStop = False
        '
        'PictureBox0407
        '
        Me.PictureBox0407.Location = New System.Drawing.Point(193, 270)
        Me.PictureBox0407.Name = "PictureBox0407"
        Me.PictureBox0407.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0407.TabIndex = 147
        Me.PictureBox0407.TabStop = False
        '
        'PictureBox0507
        '
        Me.PictureBox0507.Location = New System.Drawing.Point(233, 270)
        Me.PictureBox0507.Name = "PictureBox0507"
        Me.PictureBox0507.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0507.TabIndex = 146
        Me.PictureBox0507.TabStop = False
        '
        'PictureBox0607
        '
        Me.PictureBox0607.Location = New System.Drawing.Point(263, 270)
        Me.PictureBox0607.Name = "PictureBox0607"
        Me.PictureBox0607.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0607.TabIndex = 145
        Me.PictureBox0607.TabStop = False
        '
        'PictureBox0707
        '
        Me.PictureBox0707.Location = New System.Drawing.Point(293, 270)
        Me.PictureBox0707.Name = "PictureBox0707"
        Me.PictureBox0707.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0707.TabIndex = 144
        Me.PictureBox0707.TabStop = False
        '
        'PictureBox0807
        '
        Me.PictureBox0807.Location = New System.Drawing.Point(323, 270)
        Me.PictureBox0807.Name = "PictureBox0807"
        Me.PictureBox0807.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0807.TabIndex = 143
        Me.PictureBox0807.TabStop = False
        '
        'PictureBox0907
        '
        Me.PictureBox0907.Location = New System.Drawing.Point(363, 270)
        Me.PictureBox0907.Name = "PictureBox0907"
        Me.PictureBox0907.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0907.TabIndex = 142
        Me.PictureBox0907.TabStop = False
        '
        'PictureBox1007
        '
        Me.PictureBox1007.Location = New System.Drawing.Point(393, 270)
        Me.PictureBox1007.Name = "PictureBox1007"
        Me.PictureBox1007.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1007.TabIndex = 141
        Me.PictureBox1007.TabStop = False
        '
        'PictureBox1107
        '
        Me.PictureBox1107.Location = New System.Drawing.Point(423, 270)
        Me.PictureBox1107.Name = "PictureBox1107"
        Me.PictureBox1107.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1107.TabIndex = 140
        Me.PictureBox1107.TabStop = False
        '
        'PictureBox1207
        '
        Me.PictureBox1207.Location = New System.Drawing.Point(453, 270)
        Me.PictureBox1207.Name = "PictureBox1207"
        Me.PictureBox1207.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1207.TabIndex = 139
        Me.PictureBox1207.TabStop = False
        '
        'PictureBox1307
        '
        Me.PictureBox1307.Location = New System.Drawing.Point(493, 270)
        Me.PictureBox1307.Name = "PictureBox1307"
        Me.PictureBox1307.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1307.TabIndex = 138
        Me.PictureBox1307.TabStop = False
        '
        'PictureBox1407
        '
        Me.PictureBox1407.Location = New System.Drawing.Point(523, 270)
        Me.PictureBox1407.Name = "PictureBox1407"
        Me.PictureBox1407.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1407.TabIndex = 137
        Me.PictureBox1407.TabStop = False
        '
        'PictureBox1507
        '
        Me.PictureBox1507.Location = New System.Drawing.Point(553, 270)
        Me.PictureBox1507.Name = "PictureBox1507"
        Me.PictureBox1507.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1507.TabIndex = 136
        Me.PictureBox1507.TabStop = False
        '
        'PictureBox1607
        '
        Me.PictureBox1607.Location = New System.Drawing.Point(583, 270)
        Me.PictureBox1607.Name = "PictureBox1607"
        Me.PictureBox1607.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1607.TabIndex = 135
        Me.PictureBox1607.TabStop = False
        '
        'PictureBox0108
        '
        Me.PictureBox0108.Location = New System.Drawing.Point(103, 300)
        Me.PictureBox0108.Name = "PictureBox0108"
        Me.PictureBox0108.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0108.TabIndex = 166
        Me.PictureBox0108.TabStop = False
        '
        'PictureBox0208
        '
        Me.PictureBox0208.Location = New System.Drawing.Point(133, 300)
        Me.PictureBox0208.Name = "PictureBox0208"
        Me.PictureBox0208.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0208.TabIndex = 165
        Me.PictureBox0208.TabStop = False
        '
        'PictureBox0308
        '
        Me.PictureBox0308.Location = New System.Drawing.Point(163, 300)
        Me.PictureBox0308.Name = "PictureBox0308"
        Me.PictureBox0308.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0308.TabIndex = 164
        Me.PictureBox0308.TabStop = False
        '
        'PictureBox0408
        '
        Me.PictureBox0408.Location = New System.Drawing.Point(193, 300)
        Me.PictureBox0408.Name = "PictureBox0408"
        Me.PictureBox0408.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0408.TabIndex = 163
        Me.PictureBox0408.TabStop = False
        '
        'PictureBox0508
        '
        Me.PictureBox0508.Location = New System.Drawing.Point(233, 300)
        Me.PictureBox0508.Name = "PictureBox0508"
        Me.PictureBox0508.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0508.TabIndex = 162
        Me.PictureBox0508.TabStop = False
        '
        'PictureBox0608
        '
        Me.PictureBox0608.Location = New System.Drawing.Point(263, 300)
        Me.PictureBox0608.Name = "PictureBox0608"
        Me.PictureBox0608.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0608.TabIndex = 161
        Me.PictureBox0608.TabStop = False
        '
        'PictureBox0708
        '
        Me.PictureBox0708.Location = New System.Drawing.Point(293, 300)
        Me.PictureBox0708.Name = "PictureBox0708"
        Me.PictureBox0708.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0708.TabIndex = 160
        Me.PictureBox0708.TabStop = False
        '
        'PictureBox0808
        '
        Me.PictureBox0808.Location = New System.Drawing.Point(323, 300)
        Me.PictureBox0808.Name = "PictureBox0808"
        Me.PictureBox0808.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0808.TabIndex = 159
        Me.PictureBox0808.TabStop = False
        '
        'PictureBox0908
        '
        Me.PictureBox0908.Location = New System.Drawing.Point(363, 300)
        Me.PictureBox0908.Name = "PictureBox0908"
        Me.PictureBox0908.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0908.TabIndex = 158
        Me.PictureBox0908.TabStop = False
        '
        'PictureBox1008
        '
        Me.PictureBox1008.Location = New System.Drawing.Point(393, 300)
        Me.PictureBox1008.Name = "PictureBox1008"
        Me.PictureBox1008.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1008.TabIndex = 157
        Me.PictureBox1008.TabStop = False
        '
        'PictureBox1108
        '
        Me.PictureBox1108.Location = New System.Drawing.Point(423, 300)
        Me.PictureBox1108.Name = "PictureBox1108"
        Me.PictureBox1108.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1108.TabIndex = 156
        Me.PictureBox1108.TabStop = False
        '
        'PictureBox1208
        '
        Me.PictureBox1208.Location = New System.Drawing.Point(453, 300)
        Me.PictureBox1208.Name = "PictureBox1208"
        Me.PictureBox1208.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1208.TabIndex = 155
        Me.PictureBox1208.TabStop = False
        '
        'PictureBox1308
        '
        Me.PictureBox1308.Location = New System.Drawing.Point(493, 300)
        Me.PictureBox1308.Name = "PictureBox1308"
        Me.PictureBox1308.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1308.TabIndex = 154
        Me.PictureBox1308.TabStop = False
        '
        'PictureBox1408
        '
        Me.PictureBox1408.Location = New System.Drawing.Point(523, 300)
        Me.PictureBox1408.Name = "PictureBox1408"
        Me.PictureBox1408.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1408.TabIndex = 153
        Me.PictureBox1408.TabStop = False
        '
        'PictureBox1508
        '
        Me.PictureBox1508.Location = New System.Drawing.Point(553, 300)
        Me.PictureBox1508.Name = "PictureBox1508"
        Me.PictureBox1508.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1508.TabIndex = 152
        Me.PictureBox1508.TabStop = False
        '
        'PictureBox1608
        '
        Me.PictureBox1608.Location = New System.Drawing.Point(583, 300)
        Me.PictureBox1608.Name = "PictureBox1608"
        Me.PictureBox1608.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1608.TabIndex = 151
        Me.PictureBox1608.TabStop = False
        '
        'PictureBox0109
        '
        Me.PictureBox0109.Location = New System.Drawing.Point(103, 340)
        Me.PictureBox0109.Name = "PictureBox0109"
        Me.PictureBox0109.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0109.TabIndex = 182
        Me.PictureBox0109.TabStop = False
        '
        'PictureBox0209
        '
        Me.PictureBox0209.Location = New System.Drawing.Point(133, 340)
        Me.PictureBox0209.Name = "PictureBox0209"
        Me.PictureBox0209.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0209.TabIndex = 181
        Me.PictureBox0209.TabStop = False
        '
        'PictureBox0309
        '
        Me.PictureBox0309.Location = New System.Drawing.Point(163, 340)
        Me.PictureBox0309.Name = "PictureBox0309"
        Me.PictureBox0309.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0309.TabIndex = 180
        Me.PictureBox0309.TabStop = False
        '
        'PictureBox0409
        '
        Me.PictureBox0409.Location = New System.Drawing.Point(193, 340)
        Me.PictureBox0409.Name = "PictureBox0409"
        Me.PictureBox0409.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0409.TabIndex = 179
        Me.PictureBox0409.TabStop = False
        '
        'PictureBox0509
        '
        Me.PictureBox0509.Location = New System.Drawing.Point(233, 340)
        Me.PictureBox0509.Name = "PictureBox0509"
        Me.PictureBox0509.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0509.TabIndex = 178
        Me.PictureBox0509.TabStop = False
        '
        'PictureBox0609
        '
        Me.PictureBox0609.Location = New System.Drawing.Point(263, 340)
        Me.PictureBox0609.Name = "PictureBox0609"
        Me.PictureBox0609.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0609.TabIndex = 177
        Me.PictureBox0609.TabStop = False
        '
        'PictureBox0709
        '
        Me.PictureBox0709.Location = New System.Drawing.Point(293, 340)
        Me.PictureBox0709.Name = "PictureBox0709"
        Me.PictureBox0709.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0709.TabIndex = 176
        Me.PictureBox0709.TabStop = False
        '
        'PictureBox0809
        '
        Me.PictureBox0809.Location = New System.Drawing.Point(323, 340)
        Me.PictureBox0809.Name = "PictureBox0809"
        Me.PictureBox0809.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0809.TabIndex = 175
        Me.PictureBox0809.TabStop = False
        '
        'PictureBox0909
        '
        Me.PictureBox0909.Location = New System.Drawing.Point(363, 340)
        Me.PictureBox0909.Name = "PictureBox0909"
        Me.PictureBox0909.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0909.TabIndex = 174
        Me.PictureBox0909.TabStop = False
        '
        'PictureBox1009
        '
        Me.PictureBox1009.Location = New System.Drawing.Point(393, 340)
        Me.PictureBox1009.Name = "PictureBox1009"
        Me.PictureBox1009.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1009.TabIndex = 173
        Me.PictureBox1009.TabStop = False
        '
        'PictureBox1109
        '
        Me.PictureBox1109.Location = New System.Drawing.Point(423, 340)
        Me.PictureBox1109.Name = "PictureBox1109"
        Me.PictureBox1109.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1109.TabIndex = 172
        Me.PictureBox1109.TabStop = False
        '
        'PictureBox1209
        '
        Me.PictureBox1209.Location = New System.Drawing.Point(453, 340)
        Me.PictureBox1209.Name = "PictureBox1209"
        Me.PictureBox1209.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1209.TabIndex = 171
        Me.PictureBox1209.TabStop = False
        '
        'PictureBox1309
        '
        Me.PictureBox1309.Location = New System.Drawing.Point(493, 340)
        Me.PictureBox1309.Name = "PictureBox1309"
        Me.PictureBox1309.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1309.TabIndex = 170
        Me.PictureBox1309.TabStop = False
        '
        'PictureBox1409
        '
        Me.PictureBox1409.Location = New System.Drawing.Point(523, 340)
        Me.PictureBox1409.Name = "PictureBox1409"
        Me.PictureBox1409.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1409.TabIndex = 169
        Me.PictureBox1409.TabStop = False
        '
        'PictureBox1509
        '
        Me.PictureBox1509.Location = New System.Drawing.Point(553, 340)
        Me.PictureBox1509.Name = "PictureBox1509"
        Me.PictureBox1509.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1509.TabIndex = 168
        Me.PictureBox1509.TabStop = False
        '
        'PictureBox1609
        '
        Me.PictureBox1609.Location = New System.Drawing.Point(583, 340)
        Me.PictureBox1609.Name = "PictureBox1609"
        Me.PictureBox1609.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1609.TabIndex = 167
        Me.PictureBox1609.TabStop = False
        '
        'PictureBox0110
        '
        Me.PictureBox0110.Location = New System.Drawing.Point(103, 370)
        Me.PictureBox0110.Name = "PictureBox0110"
        Me.PictureBox0110.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0110.TabIndex = 198
        Me.PictureBox0110.TabStop = False
        '
        'PictureBox0210
        '
        Me.PictureBox0210.Location = New System.Drawing.Point(133, 370)
        Me.PictureBox0210.Name = "PictureBox0210"
        Me.PictureBox0210.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0210.TabIndex = 197
        Me.PictureBox0210.TabStop = False
        '
        'PictureBox0310
        '
        Me.PictureBox0310.Location = New System.Drawing.Point(163, 370)
        Me.PictureBox0310.Name = "PictureBox0310"
        Me.PictureBox0310.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0310.TabIndex = 196
        Me.PictureBox0310.TabStop = False
        '
        'PictureBox0410
        '
        Me.PictureBox0410.Location = New System.Drawing.Point(193, 370)
        Me.PictureBox0410.Name = "PictureBox0410"
        Me.PictureBox0410.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0410.TabIndex = 195
        Me.PictureBox0410.TabStop = False
        '
        'PictureBox0510
        '
        Me.PictureBox0510.Location = New System.Drawing.Point(233, 370)
        Me.PictureBox0510.Name = "PictureBox0510"
        Me.PictureBox0510.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0510.TabIndex = 194
        Me.PictureBox0510.TabStop = False
        '
        'PictureBox0610
        '
        Me.PictureBox0610.Location = New System.Drawing.Point(263, 370)
        Me.PictureBox0610.Name = "PictureBox0610"
        Me.PictureBox0610.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0610.TabIndex = 193
        Me.PictureBox0610.TabStop = False
        '
        'PictureBox0710
        '
        Me.PictureBox0710.Location = New System.Drawing.Point(293, 370)
        Me.PictureBox0710.Name = "PictureBox0710"
        Me.PictureBox0710.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0710.TabIndex = 192
        Me.PictureBox0710.TabStop = False
        '
        'PictureBox0810
        '
        Me.PictureBox0810.Location = New System.Drawing.Point(323, 370)
        Me.PictureBox0810.Name = "PictureBox0810"
        Me.PictureBox0810.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0810.TabIndex = 191
        Me.PictureBox0810.TabStop = False
        '
        'PictureBox0910
        '
        Me.PictureBox0910.Location = New System.Drawing.Point(363, 370)
        Me.PictureBox0910.Name = "PictureBox0910"
        Me.PictureBox0910.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0910.TabIndex = 190
        Me.PictureBox0910.TabStop = False
        '
        'PictureBox1010
        '
        Me.PictureBox1010.Location = New System.Drawing.Point(393, 370)
        Me.PictureBox1010.Name = "PictureBox1010"
        Me.PictureBox1010.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1010.TabIndex = 189
        Me.PictureBox1010.TabStop = False
        '
        'PictureBox1110
        '
        Me.PictureBox1110.Location = New System.Drawing.Point(423, 370)
        Me.PictureBox1110.Name = "PictureBox1110"
        Me.PictureBox1110.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1110.TabIndex = 188
        Me.PictureBox1110.TabStop = False
        '
        'PictureBox1210
        '
        Me.PictureBox1210.Location = New System.Drawing.Point(453, 370)
        Me.PictureBox1210.Name = "PictureBox1210"
        Me.PictureBox1210.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1210.TabIndex = 187
        Me.PictureBox1210.TabStop = False
        '
        'PictureBox1310
        '
        Me.PictureBox1310.Location = New System.Drawing.Point(493, 370)
        Me.PictureBox1310.Name = "PictureBox1310"
        Me.PictureBox1310.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1310.TabIndex = 186
        Me.PictureBox1310.TabStop = False
        '
        'PictureBox1410
        '
        Me.PictureBox1410.Location = New System.Drawing.Point(523, 370)
        Me.PictureBox1410.Name = "PictureBox1410"
        Me.PictureBox1410.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1410.TabIndex = 185
        Me.PictureBox1410.TabStop = False
        '
        'PictureBox1510
        '
        Me.PictureBox1510.Location = New System.Drawing.Point(553, 370)
        Me.PictureBox1510.Name = "PictureBox1510"
        Me.PictureBox1510.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1510.TabIndex = 184
        Me.PictureBox1510.TabStop = False
        '
        'PictureBox1610
        '
        Me.PictureBox1610.Location = New System.Drawing.Point(583, 370)
        Me.PictureBox1610.Name = "PictureBox1610"
        Me.PictureBox1610.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1610.TabIndex = 183
        Me.PictureBox1610.TabStop = False
        '
        'PictureBox0111
        '
        Me.PictureBox0111.Location = New System.Drawing.Point(103, 400)
        Me.PictureBox0111.Name = "PictureBox0111"
        Me.PictureBox0111.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0111.TabIndex = 214
        Me.PictureBox0111.TabStop = False
        '
        'PictureBox0211
        '
        Me.PictureBox0211.Location = New System.Drawing.Point(133, 400)
        Me.PictureBox0211.Name = "PictureBox0211"
        Me.PictureBox0211.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0211.TabIndex = 213
        Me.PictureBox0211.TabStop = False
        '
        'PictureBox0311
        '
        Me.PictureBox0311.Location = New System.Drawing.Point(163, 400)
        Me.PictureBox0311.Name = "PictureBox0311"
        Me.PictureBox0311.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0311.TabIndex = 212
        Me.PictureBox0311.TabStop = False
        '
        'PictureBox0411
        '
        Me.PictureBox0411.Location = New System.Drawing.Point(193, 400)
        Me.PictureBox0411.Name = "PictureBox0411"
        Me.PictureBox0411.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0411.TabIndex = 211
        Me.PictureBox0411.TabStop = False
        '
        'PictureBox0511
        '
        Me.PictureBox0511.Location = New System.Drawing.Point(233, 400)
        Me.PictureBox0511.Name = "PictureBox0511"
        Me.PictureBox0511.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0511.TabIndex = 210
        Me.PictureBox0511.TabStop = False
        '
        'PictureBox0611
        '
        Me.PictureBox0611.Location = New System.Drawing.Point(263, 400)
        Me.PictureBox0611.Name = "PictureBox0611"
        Me.PictureBox0611.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0611.TabIndex = 209
        Me.PictureBox0611.TabStop = False
        '
        'PictureBox0711
        '
        Me.PictureBox0711.Location = New System.Drawing.Point(293, 400)
        Me.PictureBox0711.Name = "PictureBox0711"
        Me.PictureBox0711.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0711.TabIndex = 208
        Me.PictureBox0711.TabStop = False
        '
        'PictureBox0811
        '
        Me.PictureBox0811.Location = New System.Drawing.Point(323, 400)
        Me.PictureBox0811.Name = "PictureBox0811"
        Me.PictureBox0811.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0811.TabIndex = 207
        Me.PictureBox0811.TabStop = False
        '
        'PictureBox0911
        '
        Me.PictureBox0911.Location = New System.Drawing.Point(363, 400)
        Me.PictureBox0911.Name = "PictureBox0911"
        Me.PictureBox0911.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0911.TabIndex = 206
        Me.PictureBox0911.TabStop = False
        '
        'PictureBox1011
        '
        Me.PictureBox1011.Location = New System.Drawing.Point(393, 400)
        Me.PictureBox1011.Name = "PictureBox1011"
        Me.PictureBox1011.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1011.TabIndex = 205
        Me.PictureBox1011.TabStop = False
        '
        'PictureBox1111
        '
        Me.PictureBox1111.Location = New System.Drawing.Point(423, 400)
        Me.PictureBox1111.Name = "PictureBox1111"
        Me.PictureBox1111.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1111.TabIndex = 204
        Me.PictureBox1111.TabStop = False
        '
        'PictureBox1211
        '
        Me.PictureBox1211.Location = New System.Drawing.Point(453, 400)
        Me.PictureBox1211.Name = "PictureBox1211"
        Me.PictureBox1211.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1211.TabIndex = 203
        Me.PictureBox1211.TabStop = False
        '
        'PictureBox1311
        '
        Me.PictureBox1311.Location = New System.Drawing.Point(493, 400)
        Me.PictureBox1311.Name = "PictureBox1311"
        Me.PictureBox1311.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1311.TabIndex = 202
        Me.PictureBox1311.TabStop = False
        '
        'PictureBox1411
        '
        Me.PictureBox1411.Location = New System.Drawing.Point(523, 400)
        Me.PictureBox1411.Name = "PictureBox1411"
        Me.PictureBox1411.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1411.TabIndex = 201
        Me.PictureBox1411.TabStop = False
        '
        'PictureBox1511
        '
        Me.PictureBox1511.Location = New System.Drawing.Point(553, 400)
        Me.PictureBox1511.Name = "PictureBox1511"
        Me.PictureBox1511.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1511.TabIndex = 200
        Me.PictureBox1511.TabStop = False
        '
        'PictureBox1611
        '
        Me.PictureBox1611.Location = New System.Drawing.Point(583, 400)
        Me.PictureBox1611.Name = "PictureBox1611"
        Me.PictureBox1611.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1611.TabIndex = 199
        Me.PictureBox1611.TabStop = False
        '
        'PictureBox0112
        '
        Me.PictureBox0112.Location = New System.Drawing.Point(103, 430)
        Me.PictureBox0112.Name = "PictureBox0112"
        Me.PictureBox0112.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0112.TabIndex = 230
        Me.PictureBox0112.TabStop = False
        '
        'PictureBox0212
        '
        Me.PictureBox0212.Location = New System.Drawing.Point(133, 430)
        Me.PictureBox0212.Name = "PictureBox0212"
        Me.PictureBox0212.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0212.TabIndex = 229
        Me.PictureBox0212.TabStop = False
        '
        'PictureBox0312
        '
        Me.PictureBox0312.Location = New System.Drawing.Point(163, 430)
        Me.PictureBox0312.Name = "PictureBox0312"
        Me.PictureBox0312.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0312.TabIndex = 228
        Me.PictureBox0312.TabStop = False
        '
        'PictureBox0412
        '
        Me.PictureBox0412.Location = New System.Drawing.Point(193, 430)
        Me.PictureBox0412.Name = "PictureBox0412"
        Me.PictureBox0412.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0412.TabIndex = 227
        Me.PictureBox0412.TabStop = False
        '
        'PictureBox0512
        '
        Me.PictureBox0512.Location = New System.Drawing.Point(233, 430)
        Me.PictureBox0512.Name = "PictureBox0512"
        Me.PictureBox0512.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0512.TabIndex = 226
        Me.PictureBox0512.TabStop = False
        '
        'PictureBox0612
        '
        Me.PictureBox0612.Location = New System.Drawing.Point(263, 430)
        Me.PictureBox0612.Name = "PictureBox0612"
        Me.PictureBox0612.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0612.TabIndex = 225
        Me.PictureBox0612.TabStop = False
        '
        'PictureBox0712
        '
        Me.PictureBox0712.Location = New System.Drawing.Point(293, 430)
        Me.PictureBox0712.Name = "PictureBox0712"
        Me.PictureBox0712.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0712.TabIndex = 224
        Me.PictureBox0712.TabStop = False
        '
        'PictureBox0812
        '
        Me.PictureBox0812.Location = New System.Drawing.Point(323, 430)
        Me.PictureBox0812.Name = "PictureBox0812"
        Me.PictureBox0812.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0812.TabIndex = 223
        Me.PictureBox0812.TabStop = False
        '
        'PictureBox0912
        '
        Me.PictureBox0912.Location = New System.Drawing.Point(363, 430)
        Me.PictureBox0912.Name = "PictureBox0912"
        Me.PictureBox0912.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0912.TabIndex = 222
        Me.PictureBox0912.TabStop = False
        '
        'PictureBox1012
        '
        Me.PictureBox1012.Location = New System.Drawing.Point(393, 430)
        Me.PictureBox1012.Name = "PictureBox1012"
        Me.PictureBox1012.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1012.TabIndex = 221
        Me.PictureBox1012.TabStop = False
        '
        'PictureBox1112
        '
        Me.PictureBox1112.Location = New System.Drawing.Point(423, 430)
        Me.PictureBox1112.Name = "PictureBox1112"
        Me.PictureBox1112.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1112.TabIndex = 220
        Me.PictureBox1112.TabStop = False
        '
        'PictureBox1212
        '
        Me.PictureBox1212.Location = New System.Drawing.Point(453, 430)
        Me.PictureBox1212.Name = "PictureBox1212"
        Me.PictureBox1212.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1212.TabIndex = 219
        Me.PictureBox1212.TabStop = False
        '
        'PictureBox1312
        '
        Me.PictureBox1312.Location = New System.Drawing.Point(493, 430)
        Me.PictureBox1312.Name = "PictureBox1312"
        Me.PictureBox1312.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1312.TabIndex = 218
        Me.PictureBox1312.TabStop = False
        '
        'PictureBox1412
        '
        Me.PictureBox1412.Location = New System.Drawing.Point(523, 430)
        Me.PictureBox1412.Name = "PictureBox1412"
        Me.PictureBox1412.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1412.TabIndex = 217
        Me.PictureBox1412.TabStop = False
        '
        'PictureBox1512
        '
        Me.PictureBox1512.Location = New System.Drawing.Point(553, 430)
        Me.PictureBox1512.Name = "PictureBox1512"
        Me.PictureBox1512.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1512.TabIndex = 216
        Me.PictureBox1512.TabStop = False
        '
        'PictureBox1612
        '
        Me.PictureBox1612.Location = New System.Drawing.Point(583, 430)
        Me.PictureBox1612.Name = "PictureBox1612"
        Me.PictureBox1612.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1612.TabIndex = 215
        Me.PictureBox1612.TabStop = False
        '
        'PictureBox0113
        '
        Me.PictureBox0113.Location = New System.Drawing.Point(103, 470)
        Me.PictureBox0113.Name = "PictureBox0113"
        Me.PictureBox0113.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0113.TabIndex = 246
        Me.PictureBox0113.TabStop = False
        '
        'PictureBox0213
        '
        Me.PictureBox0213.Location = New System.Drawing.Point(133, 470)
        Me.PictureBox0213.Name = "PictureBox0213"
        Me.PictureBox0213.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0213.TabIndex = 245
        Me.PictureBox0213.TabStop = False
        '
        'PictureBox0313
        '
        Me.PictureBox0313.Location = New System.Drawing.Point(163, 470)
        Me.PictureBox0313.Name = "PictureBox0313"
        Me.PictureBox0313.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0313.TabIndex = 244
        Me.PictureBox0313.TabStop = False
        '
        'PictureBox0413
        '
        Me.PictureBox0413.Location = New System.Drawing.Point(193, 470)
        Me.PictureBox0413.Name = "PictureBox0413"
        Me.PictureBox0413.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0413.TabIndex = 243
        Me.PictureBox0413.TabStop = False
        '
        'PictureBox0513
        '
        Me.PictureBox0513.Location = New System.Drawing.Point(233, 470)
        Me.PictureBox0513.Name = "PictureBox0513"
        Me.PictureBox0513.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0513.TabIndex = 242
        Me.PictureBox0513.TabStop = False
        '
        'PictureBox0613
        '
        Me.PictureBox0613.Location = New System.Drawing.Point(263, 470)
        Me.PictureBox0613.Name = "PictureBox0613"
        Me.PictureBox0613.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0613.TabIndex = 241
        Me.PictureBox0613.TabStop = False
        '
        'PictureBox0713
        '
        Me.PictureBox0713.Location = New System.Drawing.Point(293, 470)
        Me.PictureBox0713.Name = "PictureBox0713"
        Me.PictureBox0713.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0713.TabIndex = 240
        Me.PictureBox0713.TabStop = False
        '
        'PictureBox0813
        '
        Me.PictureBox0813.Location = New System.Drawing.Point(323, 470)
        Me.PictureBox0813.Name = "PictureBox0813"
        Me.PictureBox0813.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0813.TabIndex = 239
        Me.PictureBox0813.TabStop = False
        '
        'PictureBox0913
        '
        Me.PictureBox0913.Location = New System.Drawing.Point(363, 470)
        Me.PictureBox0913.Name = "PictureBox0913"
        Me.PictureBox0913.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0913.TabIndex = 238
        Me.PictureBox0913.TabStop = False
        '
        'PictureBox1013
        '
        Me.PictureBox1013.Location = New System.Drawing.Point(393, 470)
        Me.PictureBox1013.Name = "PictureBox1013"
        Me.PictureBox1013.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1013.TabIndex = 237
        Me.PictureBox1013.TabStop = False
        '
        'PictureBox1113
        '
        Me.PictureBox1113.Location = New System.Drawing.Point(423, 470)
        Me.PictureBox1113.Name = "PictureBox1113"
        Me.PictureBox1113.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1113.TabIndex = 236
        Me.PictureBox1113.TabStop = False
        '
        'PictureBox1213
        '
        Me.PictureBox1213.Location = New System.Drawing.Point(453, 470)
        Me.PictureBox1213.Name = "PictureBox1213"
        Me.PictureBox1213.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1213.TabIndex = 235
        Me.PictureBox1213.TabStop = False
        '
        'PictureBox1313
        '
        Me.PictureBox1313.Location = New System.Drawing.Point(493, 470)
        Me.PictureBox1313.Name = "PictureBox1313"
        Me.PictureBox1313.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1313.TabIndex = 234
        Me.PictureBox1313.TabStop = False
        '
        'PictureBox1413
        '
        Me.PictureBox1413.Location = New System.Drawing.Point(523, 470)
        Me.PictureBox1413.Name = "PictureBox1413"
        Me.PictureBox1413.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1413.TabIndex = 233
        Me.PictureBox1413.TabStop = False
        '
        'PictureBox1513
        '
        Me.PictureBox1513.Location = New System.Drawing.Point(553, 470)
        Me.PictureBox1513.Name = "PictureBox1513"
        Me.PictureBox1513.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1513.TabIndex = 232
        Me.PictureBox1513.TabStop = False
        '
        'PictureBox1613
        '
        Me.PictureBox1613.Location = New System.Drawing.Point(583, 470)
        Me.PictureBox1613.Name = "PictureBox1613"
        Me.PictureBox1613.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1613.TabIndex = 231
        Me.PictureBox1613.TabStop = False
        '
        'PictureBox0114
        '
        Me.PictureBox0114.Location = New System.Drawing.Point(103, 500)
        Me.PictureBox0114.Name = "PictureBox0114"
        Me.PictureBox0114.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0114.TabIndex = 262
        Me.PictureBox0114.TabStop = False
        '
        'PictureBox0214
        '
        Me.PictureBox0214.Location = New System.Drawing.Point(133, 500)
        Me.PictureBox0214.Name = "PictureBox0214"
        Me.PictureBox0214.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0214.TabIndex = 261
        Me.PictureBox0214.TabStop = False
        '
        'PictureBox0314
        '
        Me.PictureBox0314.Location = New System.Drawing.Point(163, 500)
        Me.PictureBox0314.Name = "PictureBox0314"
        Me.PictureBox0314.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0314.TabIndex = 260
        Me.PictureBox0314.TabStop = False
        '
        'PictureBox0414
        '
        Me.PictureBox0414.Location = New System.Drawing.Point(193, 500)
        Me.PictureBox0414.Name = "PictureBox0414"
        Me.PictureBox0414.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0414.TabIndex = 259
        Me.PictureBox0414.TabStop = False
        '
        'PictureBox0514
        '
        Me.PictureBox0514.Location = New System.Drawing.Point(233, 500)
        Me.PictureBox0514.Name = "PictureBox0514"
        Me.PictureBox0514.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0514.TabIndex = 258
        Me.PictureBox0514.TabStop = False
        '
        'PictureBox0614
        '
        Me.PictureBox0614.Location = New System.Drawing.Point(263, 500)
        Me.PictureBox0614.Name = "PictureBox0614"
        Me.PictureBox0614.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0614.TabIndex = 257
        Me.PictureBox0614.TabStop = False
        '
        'PictureBox0714
        '
        Me.PictureBox0714.Location = New System.Drawing.Point(293, 500)
        Me.PictureBox0714.Name = "PictureBox0714"
        Me.PictureBox0714.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0714.TabIndex = 256
        Me.PictureBox0714.TabStop = False
        '
        'PictureBox0814
        '
        Me.PictureBox0814.Location = New System.Drawing.Point(323, 500)
        Me.PictureBox0814.Name = "PictureBox0814"
        Me.PictureBox0814.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0814.TabIndex = 255
        Me.PictureBox0814.TabStop = False
        '
        'PictureBox0914
        '
        Me.PictureBox0914.Location = New System.Drawing.Point(363, 500)
        Me.PictureBox0914.Name = "PictureBox0914"
        Me.PictureBox0914.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0914.TabIndex = 254
        Me.PictureBox0914.TabStop = False
        '
        'PictureBox1014
        '
        Me.PictureBox1014.Location = New System.Drawing.Point(393, 500)
        Me.PictureBox1014.Name = "PictureBox1014"
        Me.PictureBox1014.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1014.TabIndex = 253
        Me.PictureBox1014.TabStop = False
        '
        'PictureBox1114
        '
        Me.PictureBox1114.Location = New System.Drawing.Point(423, 500)
        Me.PictureBox1114.Name = "PictureBox1114"
        Me.PictureBox1114.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1114.TabIndex = 252
        Me.PictureBox1114.TabStop = False
        '
        'PictureBox1214
        '
        Me.PictureBox1214.Location = New System.Drawing.Point(453, 500)
        Me.PictureBox1214.Name = "PictureBox1214"
        Me.PictureBox1214.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1214.TabIndex = 251
        Me.PictureBox1214.TabStop = False
        '
        'PictureBox1314
        '
        Me.PictureBox1314.Location = New System.Drawing.Point(493, 500)
        Me.PictureBox1314.Name = "PictureBox1314"
        Me.PictureBox1314.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1314.TabIndex = 250
        Me.PictureBox1314.TabStop = False
        '
        'PictureBox1414
        '
        Me.PictureBox1414.Location = New System.Drawing.Point(523, 500)
        Me.PictureBox1414.Name = "PictureBox1414"
        Me.PictureBox1414.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1414.TabIndex = 249
        Me.PictureBox1414.TabStop = False
        '
        'PictureBox1514
        '
        Me.PictureBox1514.Location = New System.Drawing.Point(553, 500)
        Me.PictureBox1514.Name = "PictureBox1514"
        Me.PictureBox1514.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1514.TabIndex = 248
        Me.PictureBox1514.TabStop = False
        '
        'PictureBox1614
        '
        Me.PictureBox1614.Location = New System.Drawing.Point(583, 500)
        Me.PictureBox1614.Name = "PictureBox1614"
        Me.PictureBox1614.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1614.TabIndex = 247
        Me.PictureBox1614.TabStop = False
        '
        'PictureBox0115
        '
        Me.PictureBox0115.Location = New System.Drawing.Point(103, 530)
        Me.PictureBox0115.Name = "PictureBox0115"
        Me.PictureBox0115.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0115.TabIndex = 278
        Me.PictureBox0115.TabStop = False
        '
        'PictureBox0215
        '
        Me.PictureBox0215.Location = New System.Drawing.Point(133, 530)
        Me.PictureBox0215.Name = "PictureBox0215"
        Me.PictureBox0215.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0215.TabIndex = 277
        Me.PictureBox0215.TabStop = False
        '
        'PictureBox0315
        '
        Me.PictureBox0315.Location = New System.Drawing.Point(163, 530)
        Me.PictureBox0315.Name = "PictureBox0315"
        Me.PictureBox0315.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0315.TabIndex = 276
        Me.PictureBox0315.TabStop = False
        '
        'PictureBox0415
        '
        Me.PictureBox0415.Location = New System.Drawing.Point(193, 530)
        Me.PictureBox0415.Name = "PictureBox0415"
        Me.PictureBox0415.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0415.TabIndex = 275
        Me.PictureBox0415.TabStop = False
        '
        'PictureBox0515
        '
        Me.PictureBox0515.Location = New System.Drawing.Point(233, 530)
        Me.PictureBox0515.Name = "PictureBox0515"
        Me.PictureBox0515.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0515.TabIndex = 274
        Me.PictureBox0515.TabStop = False
        '
        'PictureBox0615
        '
        Me.PictureBox0615.Location = New System.Drawing.Point(263, 530)
        Me.PictureBox0615.Name = "PictureBox0615"
        Me.PictureBox0615.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0615.TabIndex = 273
        Me.PictureBox0615.TabStop = False
        '
        'PictureBox0715
        '
        Me.PictureBox0715.Location = New System.Drawing.Point(293, 530)
        Me.PictureBox0715.Name = "PictureBox0715"
        Me.PictureBox0715.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0715.TabIndex = 272
        Me.PictureBox0715.TabStop = False
        '
        'PictureBox0815
        '
        Me.PictureBox0815.Location = New System.Drawing.Point(323, 530)
        Me.PictureBox0815.Name = "PictureBox0815"
        Me.PictureBox0815.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0815.TabIndex = 271
        Me.PictureBox0815.TabStop = False
        '
        'PictureBox0915
        '
        Me.PictureBox0915.Location = New System.Drawing.Point(363, 530)
        Me.PictureBox0915.Name = "PictureBox0915"
        Me.PictureBox0915.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0915.TabIndex = 270
        Me.PictureBox0915.TabStop = False
        '
        'PictureBox1015
        '
        Me.PictureBox1015.Location = New System.Drawing.Point(393, 530)
        Me.PictureBox1015.Name = "PictureBox1015"
        Me.PictureBox1015.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1015.TabIndex = 269
        Me.PictureBox1015.TabStop = False
        '
        'PictureBox1115
        '
        Me.PictureBox1115.Location = New System.Drawing.Point(423, 530)
        Me.PictureBox1115.Name = "PictureBox1115"
        Me.PictureBox1115.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1115.TabIndex = 268
        Me.PictureBox1115.TabStop = False
        '
        'PictureBox1215
        '
        Me.PictureBox1215.Location = New System.Drawing.Point(453, 530)
        Me.PictureBox1215.Name = "PictureBox1215"
        Me.PictureBox1215.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1215.TabIndex = 267
        Me.PictureBox1215.TabStop = False
        '
        'PictureBox1315
        '
        Me.PictureBox1315.Location = New System.Drawing.Point(493, 530)
        Me.PictureBox1315.Name = "PictureBox1315"
        Me.PictureBox1315.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1315.TabIndex = 266
        Me.PictureBox1315.TabStop = False
        '
        'PictureBox1415
        '
        Me.PictureBox1415.Location = New System.Drawing.Point(523, 530)
        Me.PictureBox1415.Name = "PictureBox1415"
        Me.PictureBox1415.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1415.TabIndex = 265
        Me.PictureBox1415.TabStop = False
        '
        'PictureBox1515
        '
        Me.PictureBox1515.Location = New System.Drawing.Point(553, 530)
        Me.PictureBox1515.Name = "PictureBox1515"
        Me.PictureBox1515.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1515.TabIndex = 264
        Me.PictureBox1515.TabStop = False
        '
        'PictureBox1615
        '
        Me.PictureBox1615.Location = New System.Drawing.Point(583, 530)
        Me.PictureBox1615.Name = "PictureBox1615"
        Me.PictureBox1615.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1615.TabIndex = 263
        Me.PictureBox1615.TabStop = False
        '
        'PictureBox0116
        '
        Me.PictureBox0116.Location = New System.Drawing.Point(103, 560)
        Me.PictureBox0116.Name = "PictureBox0116"
        Me.PictureBox0116.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0116.TabIndex = 294
        Me.PictureBox0116.TabStop = False
        '
        'PictureBox0216
        '
        Me.PictureBox0216.Location = New System.Drawing.Point(133, 560)
        Me.PictureBox0216.Name = "PictureBox0216"
        Me.PictureBox0216.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0216.TabIndex = 293
        Me.PictureBox0216.TabStop = False
        '
        'PictureBox0316
        '
        Me.PictureBox0316.Location = New System.Drawing.Point(163, 560)
        Me.PictureBox0316.Name = "PictureBox0316"
        Me.PictureBox0316.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0316.TabIndex = 292
        Me.PictureBox0316.TabStop = False
        '
        'PictureBox0416
        '
        Me.PictureBox0416.Location = New System.Drawing.Point(193, 560)
        Me.PictureBox0416.Name = "PictureBox0416"
        Me.PictureBox0416.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0416.TabIndex = 291
        Me.PictureBox0416.TabStop = False
        '
        'PictureBox0516
        '
        Me.PictureBox0516.Location = New System.Drawing.Point(233, 560)
        Me.PictureBox0516.Name = "PictureBox0516"
        Me.PictureBox0516.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0516.TabIndex = 290
        Me.PictureBox0516.TabStop = False
        '
        'PictureBox0616
        '
        Me.PictureBox0616.Location = New System.Drawing.Point(263, 560)
        Me.PictureBox0616.Name = "PictureBox0616"
        Me.PictureBox0616.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0616.TabIndex = 289
        Me.PictureBox0616.TabStop = False
        '
        'PictureBox0716
        '
        Me.PictureBox0716.Location = New System.Drawing.Point(293, 560)
        Me.PictureBox0716.Name = "PictureBox0716"
        Me.PictureBox0716.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0716.TabIndex = 288
        Me.PictureBox0716.TabStop = False
        '
        'PictureBox0816
        '
        Me.PictureBox0816.Location = New System.Drawing.Point(323, 560)
        Me.PictureBox0816.Name = "PictureBox0816"
        Me.PictureBox0816.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0816.TabIndex = 287
        Me.PictureBox0816.TabStop = False
        '
        'PictureBox0916
        '
        Me.PictureBox0916.Location = New System.Drawing.Point(363, 560)
        Me.PictureBox0916.Name = "PictureBox0916"
        Me.PictureBox0916.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox0916.TabIndex = 286
        Me.PictureBox0916.TabStop = False
        '
        'PictureBox1016
        '
        Me.PictureBox1016.Location = New System.Drawing.Point(393, 560)
        Me.PictureBox1016.Name = "PictureBox1016"
        Me.PictureBox1016.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1016.TabIndex = 285
        Me.PictureBox1016.TabStop = False
        '
        'PictureBox1116
        '
        Me.PictureBox1116.Location = New System.Drawing.Point(423, 560)
        Me.PictureBox1116.Name = "PictureBox1116"
        Me.PictureBox1116.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1116.TabIndex = 284
        Me.PictureBox1116.TabStop = False
        '
        'PictureBox1216
        '
        Me.PictureBox1216.Location = New System.Drawing.Point(453, 560)
        Me.PictureBox1216.Name = "PictureBox1216"
        Me.PictureBox1216.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1216.TabIndex = 283
        Me.PictureBox1216.TabStop = False
        '
        'PictureBox1316
        '
        Me.PictureBox1316.Location = New System.Drawing.Point(493, 560)
        Me.PictureBox1316.Name = "PictureBox1316"
        Me.PictureBox1316.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1316.TabIndex = 282
        Me.PictureBox1316.TabStop = False
        '
        'PictureBox1416
        '
        Me.PictureBox1416.Location = New System.Drawing.Point(523, 560)
        Me.PictureBox1416.Name = "PictureBox1416"
        Me.PictureBox1416.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1416.TabIndex = 281
        Me.PictureBox1416.TabStop = False
        '
        'PictureBox1516
        '
        Me.PictureBox1516.Location = New System.Drawing.Point(553, 560)
        Me.PictureBox1516.Name = "PictureBox1516"
        Me.PictureBox1516.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1516.TabIndex = 280
        Me.PictureBox1516.TabStop = False
        '
        'PictureBox1616
        '
        Me.PictureBox1616.Location = New System.Drawing.Point(583, 560)
        Me.PictureBox1616.Name = "PictureBox1616"
        Me.PictureBox1616.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1616.TabIndex = 279
        Me.PictureBox1616.TabStop = False
        '
        'LabelX01
        '
        Me.LabelX01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelX01.Location = New System.Drawing.Point(104, 65)
        Me.LabelX01.Name = "LabelX01"
        Me.LabelX01.Size = New System.Drawing.Size(24, 12)
        Me.LabelX01.TabIndex = 295
        Me.LabelX01.Text = "1"
        Me.LabelX01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelX02
        '
        Me.LabelX02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelX02.Location = New System.Drawing.Point(134, 65)
        Me.LabelX02.Name = "LabelX02"
        Me.LabelX02.Size = New System.Drawing.Size(23, 12)
        Me.LabelX02.TabIndex = 296
        Me.LabelX02.Text = "2"
        Me.LabelX02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelX03
        '
        Me.LabelX03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelX03.Location = New System.Drawing.Point(164, 65)
        Me.LabelX03.Name = "LabelX03"
        Me.LabelX03.Size = New System.Drawing.Size(23, 12)
        Me.LabelX03.TabIndex = 297
        Me.LabelX03.Text = "3"
        Me.LabelX03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelX04
        '
        Me.LabelX04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelX04.Location = New System.Drawing.Point(194, 65)
        Me.LabelX04.Name = "LabelX04"
        Me.LabelX04.Size = New System.Drawing.Size(23, 12)
        Me.LabelX04.TabIndex = 298
        Me.LabelX04.Text = "4"
        Me.LabelX04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelX08
        '
        Me.LabelX08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelX08.Location = New System.Drawing.Point(324, 65)
        Me.LabelX08.Name = "LabelX08"
        Me.LabelX08.Size = New System.Drawing.Size(23, 12)
        Me.LabelX08.TabIndex = 302
        Me.LabelX08.Text = "8"
        Me.LabelX08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelX07
        '
        Me.LabelX07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelX07.Location = New System.Drawing.Point(294, 65)
        Me.LabelX07.Name = "LabelX07"
        Me.LabelX07.Size = New System.Drawing.Size(23, 12)
        Me.LabelX07.TabIndex = 301
        Me.LabelX07.Text = "7"
        Me.LabelX07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelX06
        '
        Me.LabelX06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelX06.Location = New System.Drawing.Point(264, 65)
        Me.LabelX06.Name = "LabelX06"
        Me.LabelX06.Size = New System.Drawing.Size(23, 12)
        Me.LabelX06.TabIndex = 300
        Me.LabelX06.Text = "6"
        Me.LabelX06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelX05
        '
        Me.LabelX05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelX05.Location = New System.Drawing.Point(234, 65)
        Me.LabelX05.Name = "LabelX05"
        Me.LabelX05.Size = New System.Drawing.Size(23, 12)
        Me.LabelX05.TabIndex = 299
        Me.LabelX05.Text = "5"
        Me.LabelX05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelX12
        '
        Me.LabelX12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelX12.Location = New System.Drawing.Point(454, 65)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(23, 12)
        Me.LabelX12.TabIndex = 306
        Me.LabelX12.Text = "12"
        Me.LabelX12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelX11
        '
        Me.LabelX11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelX11.Location = New System.Drawing.Point(424, 65)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(23, 12)
        Me.LabelX11.TabIndex = 305
        Me.LabelX11.Text = "11"
        Me.LabelX11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelX10
        '
        Me.LabelX10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelX10.Location = New System.Drawing.Point(394, 65)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(23, 12)
        Me.LabelX10.TabIndex = 304
        Me.LabelX10.Text = "10"
        Me.LabelX10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelX09
        '
        Me.LabelX09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelX09.Location = New System.Drawing.Point(364, 65)
        Me.LabelX09.Name = "LabelX09"
        Me.LabelX09.Size = New System.Drawing.Size(23, 12)
        Me.LabelX09.TabIndex = 303
        Me.LabelX09.Text = "9"
        Me.LabelX09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelX16
        '
        Me.LabelX16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelX16.Location = New System.Drawing.Point(584, 65)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(23, 12)
        Me.LabelX16.TabIndex = 310
        Me.LabelX16.Text = "16"
        Me.LabelX16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelX15
        '
        Me.LabelX15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelX15.Location = New System.Drawing.Point(554, 65)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(23, 12)
        Me.LabelX15.TabIndex = 309
        Me.LabelX15.Text = "15"
        Me.LabelX15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelX14
        '
        Me.LabelX14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelX14.Location = New System.Drawing.Point(524, 65)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(23, 12)
        Me.LabelX14.TabIndex = 308
        Me.LabelX14.Text = "14"
    End Sub

End Class
