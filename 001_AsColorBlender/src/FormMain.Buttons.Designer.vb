Partial Class FormMain
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentButtons()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.LabelX14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelX13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelX13.Location = New System.Drawing.Point(494, 65)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(23, 12)
        Me.LabelX13.TabIndex = 307
        Me.LabelX13.Text = "13"
        Me.LabelX13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelY01
        '
        Me.LabelY01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelY01.Location = New System.Drawing.Point(78, 86)
        Me.LabelY01.Name = "LabelY01"
        Me.LabelY01.Size = New System.Drawing.Size(23, 12)
        Me.LabelY01.TabIndex = 311
        Me.LabelY01.Text = "1"
        Me.LabelY01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelY02
        '
        Me.LabelY02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelY02.Location = New System.Drawing.Point(78, 116)
        Me.LabelY02.Name = "LabelY02"
        Me.LabelY02.Size = New System.Drawing.Size(23, 12)
        Me.LabelY02.TabIndex = 312
        Me.LabelY02.Text = "2"
        Me.LabelY02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelY03
        '
        Me.LabelY03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelY03.Location = New System.Drawing.Point(78, 146)
        Me.LabelY03.Name = "LabelY03"
        Me.LabelY03.Size = New System.Drawing.Size(23, 12)
        Me.LabelY03.TabIndex = 313
        Me.LabelY03.Text = "3"
        Me.LabelY03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelY04
        '
        Me.LabelY04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelY04.Location = New System.Drawing.Point(78, 176)
        Me.LabelY04.Name = "LabelY04"
        Me.LabelY04.Size = New System.Drawing.Size(23, 12)
        Me.LabelY04.TabIndex = 314
        Me.LabelY04.Text = "4"
        Me.LabelY04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelY08
        '
        Me.LabelY08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelY08.Location = New System.Drawing.Point(78, 306)
        Me.LabelY08.Name = "LabelY08"
        Me.LabelY08.Size = New System.Drawing.Size(23, 12)
        Me.LabelY08.TabIndex = 318
        Me.LabelY08.Text = "8"
        Me.LabelY08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelY07
        '
        Me.LabelY07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelY07.Location = New System.Drawing.Point(78, 276)
        Me.LabelY07.Name = "LabelY07"
        Me.LabelY07.Size = New System.Drawing.Size(23, 12)
        Me.LabelY07.TabIndex = 317
        Me.LabelY07.Text = "7"
        Me.LabelY07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelY06
        '
        Me.LabelY06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelY06.Location = New System.Drawing.Point(78, 246)
        Me.LabelY06.Name = "LabelY06"
        Me.LabelY06.Size = New System.Drawing.Size(23, 12)
        Me.LabelY06.TabIndex = 316
        Me.LabelY06.Text = "6"
        Me.LabelY06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelY05
        '
        Me.LabelY05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelY05.Location = New System.Drawing.Point(78, 216)
        Me.LabelY05.Name = "LabelY05"
        Me.LabelY05.Size = New System.Drawing.Size(23, 12)
        Me.LabelY05.TabIndex = 315
        Me.LabelY05.Text = "5"
        Me.LabelY05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelY12
        '
        Me.LabelY12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelY12.Location = New System.Drawing.Point(78, 436)
        Me.LabelY12.Name = "LabelY12"
        Me.LabelY12.Size = New System.Drawing.Size(23, 12)
        Me.LabelY12.TabIndex = 322
        Me.LabelY12.Text = "12"
        Me.LabelY12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelY11
        '
        Me.LabelY11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelY11.Location = New System.Drawing.Point(78, 406)
        Me.LabelY11.Name = "LabelY11"
        Me.LabelY11.Size = New System.Drawing.Size(23, 12)
        Me.LabelY11.TabIndex = 321
        Me.LabelY11.Text = "11"
        Me.LabelY11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelY10
        '
        Me.LabelY10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelY10.Location = New System.Drawing.Point(78, 376)
        Me.LabelY10.Name = "LabelY10"
        Me.LabelY10.Size = New System.Drawing.Size(23, 12)
        Me.LabelY10.TabIndex = 320
        Me.LabelY10.Text = "10"
        Me.LabelY10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelY09
        '
        Me.LabelY09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelY09.Location = New System.Drawing.Point(78, 346)
        Me.LabelY09.Name = "LabelY09"
        Me.LabelY09.Size = New System.Drawing.Size(23, 12)
        Me.LabelY09.TabIndex = 319
        Me.LabelY09.Text = "9"
        Me.LabelY09.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelY16
        '
        Me.LabelY16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelY16.Location = New System.Drawing.Point(78, 566)
        Me.LabelY16.Name = "LabelY16"
        Me.LabelY16.Size = New System.Drawing.Size(23, 12)
        Me.LabelY16.TabIndex = 326
        Me.LabelY16.Text = "16"
        Me.LabelY16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelY15
        '
        Me.LabelY15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelY15.Location = New System.Drawing.Point(78, 536)
        Me.LabelY15.Name = "LabelY15"
        Me.LabelY15.Size = New System.Drawing.Size(23, 12)
        Me.LabelY15.TabIndex = 325
        Me.LabelY15.Text = "15"
        Me.LabelY15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelY14
        '
        Me.LabelY14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelY14.Location = New System.Drawing.Point(78, 506)
        Me.LabelY14.Name = "LabelY14"
        Me.LabelY14.Size = New System.Drawing.Size(23, 12)
        Me.LabelY14.TabIndex = 324
        Me.LabelY14.Text = "14"
        Me.LabelY14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelY13
        '
        Me.LabelY13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelY13.Location = New System.Drawing.Point(78, 476)
        Me.LabelY13.Name = "LabelY13"
        Me.LabelY13.Size = New System.Drawing.Size(23, 12)
        Me.LabelY13.TabIndex = 323
        Me.LabelY13.Text = "13"
        Me.LabelY13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ButtonX000
        '
        Me.ButtonX000.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonX000.Location = New System.Drawing.Point(96, 38)
        Me.ButtonX000.Name = "ButtonX000"
        Me.ButtonX000.Size = New System.Drawing.Size(32, 24)
        Me.ButtonX000.TabIndex = 344
        Me.ButtonX000.TabStop = False
        Me.ButtonX000.Text = "0"
        Me.ButtonX000.UseVisualStyleBackColor = True
        '
        'ButtonX016
        '
        Me.ButtonX016.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonX016.Location = New System.Drawing.Point(128, 38)
        Me.ButtonX016.Name = "ButtonX016"
        Me.ButtonX016.Size = New System.Drawing.Size(32, 24)
        Me.ButtonX016.TabIndex = 345
        Me.ButtonX016.TabStop = False
        Me.ButtonX016.Text = "16"
        Me.ButtonX016.UseVisualStyleBackColor = True
        '
        'ButtonX032
        '
        Me.ButtonX032.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonX032.Location = New System.Drawing.Point(160, 38)
        Me.ButtonX032.Name = "ButtonX032"
        Me.ButtonX032.Size = New System.Drawing.Size(32, 24)
        Me.ButtonX032.TabIndex = 346
        Me.ButtonX032.TabStop = False
        Me.ButtonX032.Text = "32"
        Me.ButtonX032.UseVisualStyleBackColor = True
        '
        'ButtonX048
        '
        Me.ButtonX048.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonX048.Location = New System.Drawing.Point(192, 38)
        Me.ButtonX048.Name = "ButtonX048"
        Me.ButtonX048.Size = New System.Drawing.Size(32, 24)
        Me.ButtonX048.TabIndex = 347
        Me.ButtonX048.TabStop = False
        Me.ButtonX048.Text = "48"
        Me.ButtonX048.UseVisualStyleBackColor = True
        '
        'ButtonX112
        '
        Me.ButtonX112.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonX112.Location = New System.Drawing.Point(322, 38)
        Me.ButtonX112.Name = "ButtonX112"
        Me.ButtonX112.Size = New System.Drawing.Size(32, 24)
        Me.ButtonX112.TabIndex = 351
        Me.ButtonX112.TabStop = False
        Me.ButtonX112.Text = "112"
        Me.ButtonX112.UseVisualStyleBackColor = True
        '
        'ButtonX096
        '
        Me.ButtonX096.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonX096.Location = New System.Drawing.Point(290, 38)
        Me.ButtonX096.Name = "ButtonX096"
        Me.ButtonX096.Size = New System.Drawing.Size(32, 24)
        Me.ButtonX096.TabIndex = 350
        Me.ButtonX096.TabStop = False
        Me.ButtonX096.Text = "96"
        Me.ButtonX096.UseVisualStyleBackColor = True
        '
        'ButtonX080
        '
        Me.ButtonX080.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonX080.Location = New System.Drawing.Point(258, 38)
        Me.ButtonX080.Name = "ButtonX080"
        Me.ButtonX080.Size = New System.Drawing.Size(32, 24)
        Me.ButtonX080.TabIndex = 349
        Me.ButtonX080.TabStop = False
        Me.ButtonX080.Text = "80"
        Me.ButtonX080.UseVisualStyleBackColor = True
        '
        'ButtonX064
        '
        Me.ButtonX064.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonX064.Location = New System.Drawing.Point(226, 38)
        Me.ButtonX064.Name = "ButtonX064"
        Me.ButtonX064.Size = New System.Drawing.Size(32, 24)
        Me.ButtonX064.TabIndex = 348
        Me.ButtonX064.TabStop = False
        Me.ButtonX064.Text = "64"
        Me.ButtonX064.UseVisualStyleBackColor = True
        '
        'ButtonX176
        '
        Me.ButtonX176.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonX176.Location = New System.Drawing.Point(452, 38)
        Me.ButtonX176.Name = "ButtonX176"
        Me.ButtonX176.Size = New System.Drawing.Size(32, 24)
        Me.ButtonX176.TabIndex = 355
        Me.ButtonX176.TabStop = False
        Me.ButtonX176.Text = "176"
        Me.ButtonX176.UseVisualStyleBackColor = True
        '
        'ButtonX160
        '
        Me.ButtonX160.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonX160.Location = New System.Drawing.Point(420, 38)
        Me.ButtonX160.Name = "ButtonX160"
        Me.ButtonX160.Size = New System.Drawing.Size(32, 24)
        Me.ButtonX160.TabIndex = 354
        Me.ButtonX160.TabStop = False
        Me.ButtonX160.Text = "160"
        Me.ButtonX160.UseVisualStyleBackColor = True
        '
        'ButtonX144
        '
        Me.ButtonX144.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonX144.Location = New System.Drawing.Point(388, 38)
        Me.ButtonX144.Name = "ButtonX144"
        Me.ButtonX144.Size = New System.Drawing.Size(32, 24)
        Me.ButtonX144.TabIndex = 353
        Me.ButtonX144.TabStop = False
        Me.ButtonX144.Text = "144"
        Me.ButtonX144.UseVisualStyleBackColor = True
        '
        'ButtonX128
        '
        Me.ButtonX128.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonX128.Location = New System.Drawing.Point(356, 38)
        Me.ButtonX128.Name = "ButtonX128"
        Me.ButtonX128.Size = New System.Drawing.Size(32, 24)
        Me.ButtonX128.TabIndex = 352
        Me.ButtonX128.TabStop = False
        Me.ButtonX128.Text = "128"
        Me.ButtonX128.UseVisualStyleBackColor = True
        '
        'ButtonX240
        '
        Me.ButtonX240.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonX240.Location = New System.Drawing.Point(582, 38)
        Me.ButtonX240.Name = "ButtonX240"
        Me.ButtonX240.Size = New System.Drawing.Size(32, 24)
        Me.ButtonX240.TabIndex = 359
        Me.ButtonX240.TabStop = False
        Me.ButtonX240.Text = "240"
        Me.ButtonX240.UseVisualStyleBackColor = True
        '
        'ButtonX224
        '
        Me.ButtonX224.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonX224.Location = New System.Drawing.Point(550, 38)
        Me.ButtonX224.Name = "ButtonX224"
        Me.ButtonX224.Size = New System.Drawing.Size(32, 24)
        Me.ButtonX224.TabIndex = 358
        Me.ButtonX224.TabStop = False
        Me.ButtonX224.Text = "224"
        Me.ButtonX224.UseVisualStyleBackColor = True
        '
        'ButtonX208
        '
        Me.ButtonX208.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonX208.Location = New System.Drawing.Point(518, 38)
        Me.ButtonX208.Name = "ButtonX208"
        Me.ButtonX208.Size = New System.Drawing.Size(32, 24)
        Me.ButtonX208.TabIndex = 357
        Me.ButtonX208.TabStop = False
        Me.ButtonX208.Text = "208"
        Me.ButtonX208.UseVisualStyleBackColor = True
        '
        'ButtonX192
        '
        Me.ButtonX192.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonX192.Location = New System.Drawing.Point(486, 38)
        Me.ButtonX192.Name = "ButtonX192"
        Me.ButtonX192.Size = New System.Drawing.Size(32, 24)
        Me.ButtonX192.TabIndex = 356
        Me.ButtonX192.TabStop = False
        Me.ButtonX192.Text = "192"
        Me.ButtonX192.UseVisualStyleBackColor = True
        '
        'ButtonZ240
        '
        Me.ButtonZ240.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ240.Location = New System.Drawing.Point(613, 560)
        Me.ButtonZ240.Name = "ButtonZ240"
        Me.ButtonZ240.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ240.TabIndex = 375
        Me.ButtonZ240.TabStop = False
        Me.ButtonZ240.Text = "240"
        Me.ButtonZ240.UseVisualStyleBackColor = True
        '
        'ButtonZ224
        '
        Me.ButtonZ224.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ224.Location = New System.Drawing.Point(613, 530)
        Me.ButtonZ224.Name = "ButtonZ224"
        Me.ButtonZ224.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ224.TabIndex = 374
        Me.ButtonZ224.TabStop = False
        Me.ButtonZ224.Text = "224"
        Me.ButtonZ224.UseVisualStyleBackColor = True
        '
        'ButtonZ208
        '
        Me.ButtonZ208.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ208.Location = New System.Drawing.Point(613, 500)
        Me.ButtonZ208.Name = "ButtonZ208"
        Me.ButtonZ208.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ208.TabIndex = 373
        Me.ButtonZ208.TabStop = False
        Me.ButtonZ208.Text = "208"
        Me.ButtonZ208.UseVisualStyleBackColor = True
        '
        'ButtonZ192
        '
        Me.ButtonZ192.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ192.Location = New System.Drawing.Point(613, 470)
        Me.ButtonZ192.Name = "ButtonZ192"
        Me.ButtonZ192.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ192.TabIndex = 372
        Me.ButtonZ192.TabStop = False
        Me.ButtonZ192.Text = "192"
        Me.ButtonZ192.UseVisualStyleBackColor = True
        '
        'ButtonZ176
        '
        Me.ButtonZ176.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ176.Location = New System.Drawing.Point(613, 430)
        Me.ButtonZ176.Name = "ButtonZ176"
        Me.ButtonZ176.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ176.TabIndex = 371
        Me.ButtonZ176.TabStop = False
        Me.ButtonZ176.Text = "176"
        Me.ButtonZ176.UseVisualStyleBackColor = True
        '
        'ButtonZ160
        '
        Me.ButtonZ160.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ160.Location = New System.Drawing.Point(613, 400)
        Me.ButtonZ160.Name = "ButtonZ160"
        Me.ButtonZ160.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ160.TabIndex = 370
        Me.ButtonZ160.TabStop = False
        Me.ButtonZ160.Text = "160"
        Me.ButtonZ160.UseVisualStyleBackColor = True
        '
        'ButtonZ144
        '
        Me.ButtonZ144.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ144.Location = New System.Drawing.Point(613, 370)
        Me.ButtonZ144.Name = "ButtonZ144"
        Me.ButtonZ144.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ144.TabIndex = 369
        Me.ButtonZ144.TabStop = False
        Me.ButtonZ144.Text = "144"
        Me.ButtonZ144.UseVisualStyleBackColor = True
        '
        'ButtonZ128
        '
        Me.ButtonZ128.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ128.Location = New System.Drawing.Point(613, 340)
        Me.ButtonZ128.Name = "ButtonZ128"
        Me.ButtonZ128.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ128.TabIndex = 368
        Me.ButtonZ128.TabStop = False
        Me.ButtonZ128.Text = "128"
        Me.ButtonZ128.UseVisualStyleBackColor = True
        '
        'ButtonZ112
        '
        Me.ButtonZ112.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ112.Location = New System.Drawing.Point(613, 300)
        Me.ButtonZ112.Name = "ButtonZ112"
        Me.ButtonZ112.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ112.TabIndex = 367
        Me.ButtonZ112.TabStop = False
        Me.ButtonZ112.Text = "112"
        Me.ButtonZ112.UseVisualStyleBackColor = True
        '
        'ButtonZ096
        '
        Me.ButtonZ096.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ096.Location = New System.Drawing.Point(613, 270)
        Me.ButtonZ096.Name = "ButtonZ096"
        Me.ButtonZ096.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ096.TabIndex = 366
        Me.ButtonZ096.TabStop = False
        Me.ButtonZ096.Text = "96"
        Me.ButtonZ096.UseVisualStyleBackColor = True
        '
        'ButtonZ080
        '
        Me.ButtonZ080.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ080.Location = New System.Drawing.Point(613, 240)
        Me.ButtonZ080.Name = "ButtonZ080"
        Me.ButtonZ080.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ080.TabIndex = 365
        Me.ButtonZ080.TabStop = False
        Me.ButtonZ080.Text = "80"
        Me.ButtonZ080.UseVisualStyleBackColor = True
        '
        'ButtonZ064
        '
        Me.ButtonZ064.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ064.Location = New System.Drawing.Point(613, 210)
        Me.ButtonZ064.Name = "ButtonZ064"
        Me.ButtonZ064.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ064.TabIndex = 364
        Me.ButtonZ064.TabStop = False
        Me.ButtonZ064.Text = "64"
        Me.ButtonZ064.UseVisualStyleBackColor = True
        '
        'ButtonZ048
        '
        Me.ButtonZ048.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ048.Location = New System.Drawing.Point(613, 170)
        Me.ButtonZ048.Name = "ButtonZ048"
        Me.ButtonZ048.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ048.TabIndex = 363
        Me.ButtonZ048.TabStop = False
        Me.ButtonZ048.Text = "48"
        Me.ButtonZ048.UseVisualStyleBackColor = True
        '
        'ButtonZ032
        '
        Me.ButtonZ032.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ032.Location = New System.Drawing.Point(613, 140)
        Me.ButtonZ032.Name = "ButtonZ032"
        Me.ButtonZ032.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ032.TabIndex = 362
        Me.ButtonZ032.TabStop = False
        Me.ButtonZ032.Text = "32"
        Me.ButtonZ032.UseVisualStyleBackColor = True
        '
        'ButtonZ016
        '
        Me.ButtonZ016.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ016.Location = New System.Drawing.Point(613, 110)
        Me.ButtonZ016.Name = "ButtonZ016"
        Me.ButtonZ016.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ016.TabIndex = 361
        Me.ButtonZ016.TabStop = False
        Me.ButtonZ016.Text = "16"
        Me.ButtonZ016.UseVisualStyleBackColor = True
        '
        'ButtonZ000
        '
        Me.ButtonZ000.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ000.Location = New System.Drawing.Point(613, 80)
        Me.ButtonZ000.Name = "ButtonZ000"
        Me.ButtonZ000.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ000.TabIndex = 360
        Me.ButtonZ000.TabStop = False
        Me.ButtonZ000.Text = "0"
        Me.ButtonZ000.UseVisualStyleBackColor = True
        '
        'ButtonY240
        '
        Me.ButtonY240.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonY240.Location = New System.Drawing.Point(40, 560)
        Me.ButtonY240.Name = "ButtonY240"
        Me.ButtonY240.Size = New System.Drawing.Size(32, 24)
        Me.ButtonY240.TabIndex = 391
        Me.ButtonY240.TabStop = False
        Me.ButtonY240.Text = "240"
        Me.ButtonY240.UseVisualStyleBackColor = True
        '
        'ButtonY224
        '
        Me.ButtonY224.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonY224.Location = New System.Drawing.Point(40, 530)
        Me.ButtonY224.Name = "ButtonY224"
        Me.ButtonY224.Size = New System.Drawing.Size(32, 24)
        Me.ButtonY224.TabIndex = 390
        Me.ButtonY224.TabStop = False
        Me.ButtonY224.Text = "224"
        Me.ButtonY224.UseVisualStyleBackColor = True
        '
        'ButtonY208
        '
        Me.ButtonY208.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonY208.Location = New System.Drawing.Point(40, 500)
        Me.ButtonY208.Name = "ButtonY208"
        Me.ButtonY208.Size = New System.Drawing.Size(32, 24)
        Me.ButtonY208.TabIndex = 389
        Me.ButtonY208.TabStop = False
        Me.ButtonY208.Text = "208"
        Me.ButtonY208.UseVisualStyleBackColor = True
        '
        'ButtonY192
        '
        Me.ButtonY192.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonY192.Location = New System.Drawing.Point(40, 470)
        Me.ButtonY192.Name = "ButtonY192"
        Me.ButtonY192.Size = New System.Drawing.Size(32, 24)
        Me.ButtonY192.TabIndex = 388
        Me.ButtonY192.TabStop = False
        Me.ButtonY192.Text = "192"
        Me.ButtonY192.UseVisualStyleBackColor = True
        '
        'ButtonY176
        '
        Me.ButtonY176.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonY176.Location = New System.Drawing.Point(40, 430)
        Me.ButtonY176.Name = "ButtonY176"
        Me.ButtonY176.Size = New System.Drawing.Size(32, 24)
        Me.ButtonY176.TabIndex = 387
        Me.ButtonY176.TabStop = False
        Me.ButtonY176.Text = "176"
        Me.ButtonY176.UseVisualStyleBackColor = True
        '
        'ButtonY160
        '
        Me.ButtonY160.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonY160.Location = New System.Drawing.Point(40, 400)
        Me.ButtonY160.Name = "ButtonY160"
        Me.ButtonY160.Size = New System.Drawing.Size(32, 24)
        Me.ButtonY160.TabIndex = 386
        Me.ButtonY160.TabStop = False
        Me.ButtonY160.Text = "160"
        Me.ButtonY160.UseVisualStyleBackColor = True
        '
        'ButtonY144
        '
        Me.ButtonY144.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonY144.Location = New System.Drawing.Point(40, 370)
        Me.ButtonY144.Name = "ButtonY144"
        Me.ButtonY144.Size = New System.Drawing.Size(32, 24)
        Me.ButtonY144.TabIndex = 385
        Me.ButtonY144.TabStop = False
        Me.ButtonY144.Text = "144"
        Me.ButtonY144.UseVisualStyleBackColor = True
        '
        'ButtonY128
        '
        Me.ButtonY128.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonY128.Location = New System.Drawing.Point(40, 340)
        Me.ButtonY128.Name = "ButtonY128"
        Me.ButtonY128.Size = New System.Drawing.Size(32, 24)
        Me.ButtonY128.TabIndex = 384
        Me.ButtonY128.TabStop = False
        Me.ButtonY128.Text = "128"
        Me.ButtonY128.UseVisualStyleBackColor = True
        '
        'ButtonY112
        '
        Me.ButtonY112.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonY112.Location = New System.Drawing.Point(40, 300)
        Me.ButtonY112.Name = "ButtonY112"
        Me.ButtonY112.Size = New System.Drawing.Size(32, 24)
        Me.ButtonY112.TabIndex = 383
        Me.ButtonY112.TabStop = False
        Me.ButtonY112.Text = "112"
        Me.ButtonY112.UseVisualStyleBackColor = True
        '
        'ButtonY096
        '
        Me.ButtonY096.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonY096.Location = New System.Drawing.Point(40, 270)
        Me.ButtonY096.Name = "ButtonY096"
        Me.ButtonY096.Size = New System.Drawing.Size(32, 24)
        Me.ButtonY096.TabIndex = 382
        Me.ButtonY096.TabStop = False
        Me.ButtonY096.Text = "96"
        Me.ButtonY096.UseVisualStyleBackColor = True
        '
        'ButtonY080
        '
        Me.ButtonY080.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonY080.Location = New System.Drawing.Point(40, 240)
        Me.ButtonY080.Name = "ButtonY080"
        Me.ButtonY080.Size = New System.Drawing.Size(32, 24)
        Me.ButtonY080.TabIndex = 381
        Me.ButtonY080.TabStop = False
        Me.ButtonY080.Text = "80"
        Me.ButtonY080.UseVisualStyleBackColor = True
        '
        'ButtonY064
        '
        Me.ButtonY064.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonY064.Location = New System.Drawing.Point(40, 210)
        Me.ButtonY064.Name = "ButtonY064"
        Me.ButtonY064.Size = New System.Drawing.Size(32, 24)
        Me.ButtonY064.TabIndex = 380
        Me.ButtonY064.TabStop = False
        Me.ButtonY064.Text = "64"
        Me.ButtonY064.UseVisualStyleBackColor = True
        '
        'ButtonY048
        '
        Me.ButtonY048.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonY048.Location = New System.Drawing.Point(40, 170)
        Me.ButtonY048.Name = "ButtonY048"
        Me.ButtonY048.Size = New System.Drawing.Size(32, 24)
        Me.ButtonY048.TabIndex = 379
        Me.ButtonY048.TabStop = False
        Me.ButtonY048.Text = "48"
        Me.ButtonY048.UseVisualStyleBackColor = True
        '
        'ButtonY032
        '
        Me.ButtonY032.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonY032.Location = New System.Drawing.Point(40, 140)
        Me.ButtonY032.Name = "ButtonY032"
        Me.ButtonY032.Size = New System.Drawing.Size(32, 24)
        Me.ButtonY032.TabIndex = 378
        Me.ButtonY032.TabStop = False
        Me.ButtonY032.Text = "32"
        Me.ButtonY032.UseVisualStyleBackColor = True
        '
        'ButtonY016
        '
        Me.ButtonY016.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonY016.Location = New System.Drawing.Point(40, 110)
        Me.ButtonY016.Name = "ButtonY016"
        Me.ButtonY016.Size = New System.Drawing.Size(32, 24)
        Me.ButtonY016.TabIndex = 377
        Me.ButtonY016.TabStop = False
        Me.ButtonY016.Text = "16"
        Me.ButtonY016.UseVisualStyleBackColor = True
        '
        'ButtonY000
        '
        Me.ButtonY000.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonY000.Location = New System.Drawing.Point(40, 80)
        Me.ButtonY000.Name = "ButtonY000"
        Me.ButtonY000.Size = New System.Drawing.Size(32, 24)
        Me.ButtonY000.TabIndex = 376
        Me.ButtonY000.TabStop = False
        Me.ButtonY000.Text = "0"
        Me.ButtonY000.UseVisualStyleBackColor = True
        '
        'ButtonZ15
        '
        Me.ButtonZ15.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ15.Location = New System.Drawing.Point(651, 560)
        Me.ButtonZ15.Name = "ButtonZ15"
        Me.ButtonZ15.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ15.TabIndex = 407
        Me.ButtonZ15.TabStop = False
        Me.ButtonZ15.Text = "15"
        Me.ButtonZ15.UseVisualStyleBackColor = True
        '
        'ButtonZ14
        '
        Me.ButtonZ14.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ14.Location = New System.Drawing.Point(651, 530)
        Me.ButtonZ14.Name = "ButtonZ14"
        Me.ButtonZ14.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ14.TabIndex = 406
        Me.ButtonZ14.TabStop = False
        Me.ButtonZ14.Text = "14"
        Me.ButtonZ14.UseVisualStyleBackColor = True
        '
        'ButtonZ13
        '
        Me.ButtonZ13.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ13.Location = New System.Drawing.Point(651, 500)
        Me.ButtonZ13.Name = "ButtonZ13"
        Me.ButtonZ13.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ13.TabIndex = 405
        Me.ButtonZ13.TabStop = False
        Me.ButtonZ13.Text = "13"
        Me.ButtonZ13.UseVisualStyleBackColor = True
        '
        'ButtonZ12
        '
        Me.ButtonZ12.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ12.Location = New System.Drawing.Point(651, 470)
        Me.ButtonZ12.Name = "ButtonZ12"
        Me.ButtonZ12.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ12.TabIndex = 404
        Me.ButtonZ12.TabStop = False
        Me.ButtonZ12.Text = "12"
        Me.ButtonZ12.UseVisualStyleBackColor = True
        '
        'ButtonZ11
        '
        Me.ButtonZ11.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ11.Location = New System.Drawing.Point(651, 430)
        Me.ButtonZ11.Name = "ButtonZ11"
        Me.ButtonZ11.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ11.TabIndex = 403
        Me.ButtonZ11.TabStop = False
        Me.ButtonZ11.Text = "11"
        Me.ButtonZ11.UseVisualStyleBackColor = True
        '
        'ButtonZ10
        '
        Me.ButtonZ10.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ10.Location = New System.Drawing.Point(651, 400)
        Me.ButtonZ10.Name = "ButtonZ10"
        Me.ButtonZ10.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ10.TabIndex = 402
        Me.ButtonZ10.TabStop = False
        Me.ButtonZ10.Text = "10"
        Me.ButtonZ10.UseVisualStyleBackColor = True
        '
        'ButtonZ09
        '
        Me.ButtonZ09.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ09.Location = New System.Drawing.Point(651, 370)
        Me.ButtonZ09.Name = "ButtonZ09"
        Me.ButtonZ09.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ09.TabIndex = 401
        Me.ButtonZ09.TabStop = False
        Me.ButtonZ09.Text = "9"
        Me.ButtonZ09.UseVisualStyleBackColor = True
        '
        'ButtonZ08
        '
        Me.ButtonZ08.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ08.Location = New System.Drawing.Point(651, 340)
        Me.ButtonZ08.Name = "ButtonZ08"
        Me.ButtonZ08.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ08.TabIndex = 400
        Me.ButtonZ08.TabStop = False
        Me.ButtonZ08.Text = "8"
        Me.ButtonZ08.UseVisualStyleBackColor = True
        '
        'ButtonZ07
        '
        Me.ButtonZ07.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ07.Location = New System.Drawing.Point(651, 300)
        Me.ButtonZ07.Name = "ButtonZ07"
        Me.ButtonZ07.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ07.TabIndex = 399
        Me.ButtonZ07.TabStop = False
        Me.ButtonZ07.Text = "7"
        Me.ButtonZ07.UseVisualStyleBackColor = True
        '
        'ButtonZ06
        '
        Me.ButtonZ06.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ06.Location = New System.Drawing.Point(651, 270)
        Me.ButtonZ06.Name = "ButtonZ06"
        Me.ButtonZ06.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ06.TabIndex = 398
        Me.ButtonZ06.TabStop = False
        Me.ButtonZ06.Text = "6"
        Me.ButtonZ06.UseVisualStyleBackColor = True
        '
        'ButtonZ05
        '
        Me.ButtonZ05.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ05.Location = New System.Drawing.Point(651, 240)
        Me.ButtonZ05.Name = "ButtonZ05"
        Me.ButtonZ05.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ05.TabIndex = 397
        Me.ButtonZ05.TabStop = False
        Me.ButtonZ05.Text = "5"
        Me.ButtonZ05.UseVisualStyleBackColor = True
        '
        'ButtonZ04
        '
        Me.ButtonZ04.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ04.Location = New System.Drawing.Point(651, 210)
        Me.ButtonZ04.Name = "ButtonZ04"
        Me.ButtonZ04.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ04.TabIndex = 396
        Me.ButtonZ04.TabStop = False
        Me.ButtonZ04.Text = "4"
        Me.ButtonZ04.UseVisualStyleBackColor = True
        '
        'ButtonZ03
        '
        Me.ButtonZ03.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ03.Location = New System.Drawing.Point(651, 170)
        Me.ButtonZ03.Name = "ButtonZ03"
        Me.ButtonZ03.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ03.TabIndex = 395
        Me.ButtonZ03.TabStop = False
        Me.ButtonZ03.Text = "3"
        Me.ButtonZ03.UseVisualStyleBackColor = True
        '
        'ButtonZ02
        '
        Me.ButtonZ02.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ02.Location = New System.Drawing.Point(651, 140)
        Me.ButtonZ02.Name = "ButtonZ02"
        Me.ButtonZ02.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ02.TabIndex = 394
        Me.ButtonZ02.TabStop = False
        Me.ButtonZ02.Text = "2"
        Me.ButtonZ02.UseVisualStyleBackColor = True
        '
        'ButtonZ01
        '
        Me.ButtonZ01.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ01.Location = New System.Drawing.Point(651, 110)
        Me.ButtonZ01.Name = "ButtonZ01"
        Me.ButtonZ01.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ01.TabIndex = 393
        Me.ButtonZ01.TabStop = False
        Me.ButtonZ01.Text = "1"
        Me.ButtonZ01.UseVisualStyleBackColor = True
        '
        'ButtonZ00
        '
        Me.ButtonZ00.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonZ00.Location = New System.Drawing.Point(651, 80)
        Me.ButtonZ00.Name = "ButtonZ00"
        Me.ButtonZ00.Size = New System.Drawing.Size(32, 24)
        Me.ButtonZ00.TabIndex = 392
        Me.ButtonZ00.TabStop = False
        Me.ButtonZ00.Text = "0"
        Me.ButtonZ00.UseVisualStyleBackColor = True
        '
        'ButtonXRed
        '
        Me.ButtonXRed.BackColor = System.Drawing.Color.Red
        Me.ButtonXRed.Location = New System.Drawing.Point(323, 12)
        Me.ButtonXRed.Name = "ButtonXRed"
        Me.ButtonXRed.Size = New System.Drawing.Size(20, 20)
        Me.ButtonXRed.TabIndex = 408
        Me.ButtonXRed.TabStop = False
        Me.ButtonXRed.UseVisualStyleBackColor = False
        '
        'ButtonYRed
        '
        Me.ButtonYRed.BackColor = System.Drawing.Color.Red
        Me.ButtonYRed.Location = New System.Drawing.Point(14, 301)
        Me.ButtonYRed.Name = "ButtonYRed"
        Me.ButtonYRed.Size = New System.Drawing.Size(20, 20)
        Me.ButtonYRed.TabIndex = 409
        Me.ButtonYRed.TabStop = False
        Me.ButtonYRed.UseVisualStyleBackColor = False
        '
        'ButtonXBlue
        '
        Me.ButtonXBlue.BackColor = System.Drawing.Color.Blue
        Me.ButtonXBlue.Location = New System.Drawing.Point(365, 12)
        Me.ButtonXBlue.Name = "ButtonXBlue"
        Me.ButtonXBlue.Size = New System.Drawing.Size(20, 20)
        Me.ButtonXBlue.TabIndex = 410
        Me.ButtonXBlue.TabStop = False
        Me.ButtonXBlue.UseVisualStyleBackColor = False
        '
        'ButtonYBlue
        '
        Me.ButtonYBlue.BackColor = System.Drawing.Color.Blue
        Me.ButtonYBlue.Location = New System.Drawing.Point(14, 343)
        Me.ButtonYBlue.Name = "ButtonYBlue"
        Me.ButtonYBlue.Size = New System.Drawing.Size(20, 20)
        Me.ButtonYBlue.TabIndex = 411
        Me.ButtonYBlue.TabStop = False
        Me.ButtonYBlue.UseVisualStyleBackColor = False
        '
        'ButtonXGreen
        '
        Me.ButtonXGreen.BackColor = System.Drawing.Color.Lime
        Me.ButtonXGreen.Location = New System.Drawing.Point(344, 12)
        Me.ButtonXGreen.Name = "ButtonXGreen"
        Me.ButtonXGreen.Size = New System.Drawing.Size(20, 20)
        Me.ButtonXGreen.TabIndex = 412
        Me.ButtonXGreen.TabStop = False
        Me.ButtonXGreen.UseVisualStyleBackColor = False
        '
        'ButtonYGreen
        '
        Me.ButtonYGreen.BackColor = System.Drawing.Color.Lime
        Me.ButtonYGreen.Location = New System.Drawing.Point(14, 322)
        Me.ButtonYGreen.Name = "ButtonYGreen"
        Me.ButtonYGreen.Size = New System.Drawing.Size(20, 20)
        Me.ButtonYGreen.TabIndex = 413
        Me.ButtonYGreen.TabStop = False
        Me.ButtonYGreen.UseVisualStyleBackColor = False
        '
        'TextBoxZ
        '
        Me.TextBoxZ.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxZ.Location = New System.Drawing.Point(642, 58)
        Me.TextBoxZ.Name = "TextBoxZ"
        Me.TextBoxZ.ReadOnly = True
        Me.TextBoxZ.Size = New System.Drawing.Size(41, 19)
        Me.TextBoxZ.TabIndex = 416
        Me.TextBoxZ.TabStop = False
        Me.TextBoxZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelColorZ
        '
        Me.LabelColorZ.AutoSize = True
        Me.LabelColorZ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelColorZ.Location = New System.Drawing.Point(640, 43)
        Me.LabelColorZ.Name = "LabelColorZ"
        Me.LabelColorZ.Size = New System.Drawing.Size(47, 12)
        Me.LabelColorZ.TabIndex = 417
        Me.LabelColorZ.Text = "Color Z"
        '
        'LabelColorX
        '
        Me.LabelColorX.AutoSize = True
        Me.LabelColorX.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelColorX.Location = New System.Drawing.Point(274, 17)
        Me.LabelColorX.Name = "LabelColorX"
        Me.LabelColorX.Size = New System.Drawing.Size(47, 12)
        Me.LabelColorX.TabIndex = 418
        Me.LabelColorX.Text = "Color X"
        '
        'ComboBoxStep
        '
        Me.ComboBoxStep.BackColor = System.Drawing.SystemColors.Control
        Me.ComboBoxStep.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBoxStep.FormattingEnabled = True
        Me.ComboBoxStep.Location = New System.Drawing.Point(20, 24)
        Me.ComboBoxStep.Name = "ComboBoxStep"
        Me.ComboBoxStep.Size = New System.Drawing.Size(45, 20)
        Me.ComboBoxStep.TabIndex = 420
        '
        'TextBoxStep
        '
        Me.TextBoxStep.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxStep.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxStep.Location = New System.Drawing.Point(20, 24)
        Me.TextBoxStep.Multiline = True
        Me.TextBoxStep.Name = "TextBoxStep"
        Me.TextBoxStep.Size = New System.Drawing.Size(30, 20)
        Me.TextBoxStep.TabIndex = 421
        Me.TextBoxStep.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelStep
        '
        Me.LabelStep.AutoSize = True
        Me.LabelStep.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelStep.Location = New System.Drawing.Point(12, 9)
        Me.LabelStep.Name = "LabelStep"
        Me.LabelStep.Size = New System.Drawing.Size(29, 12)
        Me.LabelStep.TabIndex = 422
        Me.LabelStep.Text = "Step"
        '
        'PictureBoxSizeChange
        '
        Me.PictureBoxSizeChange.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxSizeChange.Image = CType(resources.GetObject("PictureBoxSizeChange.Image"), System.Drawing.Image)
        Me.PictureBoxSizeChange.Location = New System.Drawing.Point(868, 655)
        Me.PictureBoxSizeChange.Name = "PictureBoxSizeChange"
        Me.PictureBoxSizeChange.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxSizeChange.TabIndex = 423
        Me.PictureBoxSizeChange.TabStop = False
        '
        'ButtonA15
        '
        Me.ButtonA15.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA15.Location = New System.Drawing.Point(582, 602)
        Me.ButtonA15.Name = "ButtonA15"
        Me.ButtonA15.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA15.TabIndex = 439
        Me.ButtonA15.TabStop = False
        Me.ButtonA15.Text = "15"
        Me.ButtonA15.UseVisualStyleBackColor = True
        '
        'ButtonA14
        '
        Me.ButtonA14.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA14.Location = New System.Drawing.Point(550, 602)
        Me.ButtonA14.Name = "ButtonA14"
        Me.ButtonA14.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA14.TabIndex = 438
        Me.ButtonA14.TabStop = False
        Me.ButtonA14.Text = "14"
        Me.ButtonA14.UseVisualStyleBackColor = True
        '
        'ButtonA13
        '
        Me.ButtonA13.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA13.Location = New System.Drawing.Point(518, 602)
        Me.ButtonA13.Name = "ButtonA13"
        Me.ButtonA13.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA13.TabIndex = 437
        Me.ButtonA13.TabStop = False
        Me.ButtonA13.Text = "13"
        Me.ButtonA13.UseVisualStyleBackColor = True
        '
        'ButtonA12
        '
        Me.ButtonA12.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA12.Location = New System.Drawing.Point(486, 602)
        Me.ButtonA12.Name = "ButtonA12"
        Me.ButtonA12.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA12.TabIndex = 436
        Me.ButtonA12.TabStop = False
        Me.ButtonA12.Text = "12"
        Me.ButtonA12.UseVisualStyleBackColor = True
        '
        'ButtonA11
        '
        Me.ButtonA11.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA11.Location = New System.Drawing.Point(452, 602)
        Me.ButtonA11.Name = "ButtonA11"
        Me.ButtonA11.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA11.TabIndex = 435
        Me.ButtonA11.TabStop = False
        Me.ButtonA11.Text = "11"
        Me.ButtonA11.UseVisualStyleBackColor = True
        '
        'ButtonA10
        '
        Me.ButtonA10.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA10.Location = New System.Drawing.Point(420, 602)
        Me.ButtonA10.Name = "ButtonA10"
        Me.ButtonA10.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA10.TabIndex = 434
        Me.ButtonA10.TabStop = False
        Me.ButtonA10.Text = "10"
        Me.ButtonA10.UseVisualStyleBackColor = True
        '
        'ButtonA09
        '
        Me.ButtonA09.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA09.Location = New System.Drawing.Point(388, 602)
        Me.ButtonA09.Name = "ButtonA09"
        Me.ButtonA09.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA09.TabIndex = 433
        Me.ButtonA09.TabStop = False
        Me.ButtonA09.Text = "9"
        Me.ButtonA09.UseVisualStyleBackColor = True
        '
        'ButtonA08
        '
        Me.ButtonA08.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA08.Location = New System.Drawing.Point(356, 602)
        Me.ButtonA08.Name = "ButtonA08"
        Me.ButtonA08.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA08.TabIndex = 432
        Me.ButtonA08.TabStop = False
        Me.ButtonA08.Text = "8"
        Me.ButtonA08.UseVisualStyleBackColor = True
        '
        'ButtonA07
        '
        Me.ButtonA07.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA07.Location = New System.Drawing.Point(322, 602)
        Me.ButtonA07.Name = "ButtonA07"
        Me.ButtonA07.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA07.TabIndex = 431
        Me.ButtonA07.TabStop = False
        Me.ButtonA07.Text = "7"
        Me.ButtonA07.UseVisualStyleBackColor = True
        '
        'ButtonA06
        '
        Me.ButtonA06.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA06.Location = New System.Drawing.Point(290, 602)
        Me.ButtonA06.Name = "ButtonA06"
        Me.ButtonA06.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA06.TabIndex = 430
        Me.ButtonA06.TabStop = False
        Me.ButtonA06.Text = "6"
        Me.ButtonA06.UseVisualStyleBackColor = True
        '
        'ButtonA05
        '
        Me.ButtonA05.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA05.Location = New System.Drawing.Point(258, 602)
        Me.ButtonA05.Name = "ButtonA05"
        Me.ButtonA05.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA05.TabIndex = 429
        Me.ButtonA05.TabStop = False
        Me.ButtonA05.Text = "5"
        Me.ButtonA05.UseVisualStyleBackColor = True
        '
        'ButtonA04
        '
        Me.ButtonA04.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA04.Location = New System.Drawing.Point(226, 602)
        Me.ButtonA04.Name = "ButtonA04"
        Me.ButtonA04.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA04.TabIndex = 428
        Me.ButtonA04.TabStop = False
        Me.ButtonA04.Text = "4"
        Me.ButtonA04.UseVisualStyleBackColor = True
        '
        'ButtonA03
        '
        Me.ButtonA03.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA03.Location = New System.Drawing.Point(192, 602)
        Me.ButtonA03.Name = "ButtonA03"
        Me.ButtonA03.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA03.TabIndex = 427
        Me.ButtonA03.TabStop = False
        Me.ButtonA03.Text = "3"
        Me.ButtonA03.UseVisualStyleBackColor = True
        '
        'ButtonA02
        '
        Me.ButtonA02.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA02.Location = New System.Drawing.Point(160, 602)
        Me.ButtonA02.Name = "ButtonA02"
        Me.ButtonA02.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA02.TabIndex = 426
        Me.ButtonA02.TabStop = False
        Me.ButtonA02.Text = "2"
        Me.ButtonA02.UseVisualStyleBackColor = True
        '
        'ButtonA01
        '
        Me.ButtonA01.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA01.Location = New System.Drawing.Point(128, 602)
        Me.ButtonA01.Name = "ButtonA01"
        Me.ButtonA01.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA01.TabIndex = 425
        Me.ButtonA01.TabStop = False
        Me.ButtonA01.Text = "1"
        Me.ButtonA01.UseVisualStyleBackColor = True
        '
        'ButtonA00
        '
        Me.ButtonA00.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA00.Location = New System.Drawing.Point(96, 602)
        Me.ButtonA00.Name = "ButtonA00"
        Me.ButtonA00.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA00.TabIndex = 424
        Me.ButtonA00.TabStop = False
        Me.ButtonA00.Text = "0"
        Me.ButtonA00.UseVisualStyleBackColor = True
        '
        'ButtonA240
        '
        Me.ButtonA240.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA240.Location = New System.Drawing.Point(582, 632)
        Me.ButtonA240.Name = "ButtonA240"
        Me.ButtonA240.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA240.TabIndex = 455
        Me.ButtonA240.TabStop = False
        Me.ButtonA240.Text = "240"
        Me.ButtonA240.UseVisualStyleBackColor = True
        '
        'ButtonA224
        '
        Me.ButtonA224.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA224.Location = New System.Drawing.Point(550, 632)
        Me.ButtonA224.Name = "ButtonA224"
        Me.ButtonA224.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA224.TabIndex = 454
        Me.ButtonA224.TabStop = False
        Me.ButtonA224.Text = "224"
        Me.ButtonA224.UseVisualStyleBackColor = True
        '
        'ButtonA208
        '
        Me.ButtonA208.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA208.Location = New System.Drawing.Point(518, 632)
        Me.ButtonA208.Name = "ButtonA208"
        Me.ButtonA208.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA208.TabIndex = 453
        Me.ButtonA208.TabStop = False
        Me.ButtonA208.Text = "208"
        Me.ButtonA208.UseVisualStyleBackColor = True
        '
        'ButtonA192
        '
        Me.ButtonA192.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA192.Location = New System.Drawing.Point(486, 632)
        Me.ButtonA192.Name = "ButtonA192"
        Me.ButtonA192.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA192.TabIndex = 452
        Me.ButtonA192.TabStop = False
        Me.ButtonA192.Text = "192"
        Me.ButtonA192.UseVisualStyleBackColor = True
        '
        'ButtonA176
        '
        Me.ButtonA176.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA176.Location = New System.Drawing.Point(452, 632)
        Me.ButtonA176.Name = "ButtonA176"
        Me.ButtonA176.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA176.TabIndex = 451
        Me.ButtonA176.TabStop = False
        Me.ButtonA176.Text = "176"
        Me.ButtonA176.UseVisualStyleBackColor = True
        '
        'ButtonA160
        '
        Me.ButtonA160.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA160.Location = New System.Drawing.Point(420, 632)
        Me.ButtonA160.Name = "ButtonA160"
        Me.ButtonA160.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA160.TabIndex = 450
        Me.ButtonA160.TabStop = False
        Me.ButtonA160.Text = "160"
        Me.ButtonA160.UseVisualStyleBackColor = True
        '
        'ButtonA144
        '
        Me.ButtonA144.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA144.Location = New System.Drawing.Point(388, 632)
        Me.ButtonA144.Name = "ButtonA144"
        Me.ButtonA144.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA144.TabIndex = 449
        Me.ButtonA144.TabStop = False
        Me.ButtonA144.Text = "144"
        Me.ButtonA144.UseVisualStyleBackColor = True
        '
        'ButtonA128
        '
        Me.ButtonA128.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA128.Location = New System.Drawing.Point(356, 632)
        Me.ButtonA128.Name = "ButtonA128"
        Me.ButtonA128.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA128.TabIndex = 448
        Me.ButtonA128.TabStop = False
        Me.ButtonA128.Text = "128"
        Me.ButtonA128.UseVisualStyleBackColor = True
        '
        'ButtonA112
        '
        Me.ButtonA112.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA112.Location = New System.Drawing.Point(322, 632)
        Me.ButtonA112.Name = "ButtonA112"
        Me.ButtonA112.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA112.TabIndex = 447
        Me.ButtonA112.TabStop = False
        Me.ButtonA112.Text = "112"
        Me.ButtonA112.UseVisualStyleBackColor = True
        '
        'ButtonA096
        '
        Me.ButtonA096.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA096.Location = New System.Drawing.Point(290, 632)
        Me.ButtonA096.Name = "ButtonA096"
        Me.ButtonA096.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA096.TabIndex = 446
        Me.ButtonA096.TabStop = False
        Me.ButtonA096.Text = "96"
        Me.ButtonA096.UseVisualStyleBackColor = True
        '
        'ButtonA080
        '
        Me.ButtonA080.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA080.Location = New System.Drawing.Point(258, 632)
        Me.ButtonA080.Name = "ButtonA080"
        Me.ButtonA080.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA080.TabIndex = 445
        Me.ButtonA080.TabStop = False
        Me.ButtonA080.Text = "80"
        Me.ButtonA080.UseVisualStyleBackColor = True
        '
        'ButtonA064
        '
        Me.ButtonA064.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA064.Location = New System.Drawing.Point(226, 632)
        Me.ButtonA064.Name = "ButtonA064"
        Me.ButtonA064.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA064.TabIndex = 444
        Me.ButtonA064.TabStop = False
        Me.ButtonA064.Text = "64"
        Me.ButtonA064.UseVisualStyleBackColor = True
        '
        'ButtonA048
        '
        Me.ButtonA048.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA048.Location = New System.Drawing.Point(192, 632)
        Me.ButtonA048.Name = "ButtonA048"
        Me.ButtonA048.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA048.TabIndex = 443
        Me.ButtonA048.TabStop = False
        Me.ButtonA048.Text = "48"
        Me.ButtonA048.UseVisualStyleBackColor = True
        '
        'ButtonA032
        '
        Me.ButtonA032.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA032.Location = New System.Drawing.Point(160, 632)
        Me.ButtonA032.Name = "ButtonA032"
        Me.ButtonA032.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA032.TabIndex = 442
        Me.ButtonA032.TabStop = False
        Me.ButtonA032.Text = "32"
        Me.ButtonA032.UseVisualStyleBackColor = True
        '
        'ButtonA016
        '
        Me.ButtonA016.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA016.Location = New System.Drawing.Point(128, 632)
        Me.ButtonA016.Name = "ButtonA016"
        Me.ButtonA016.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA016.TabIndex = 441
        Me.ButtonA016.TabStop = False
        Me.ButtonA016.Text = "16"
        Me.ButtonA016.UseVisualStyleBackColor = True
        '
        'ButtonA000
        '
        Me.ButtonA000.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA000.Location = New System.Drawing.Point(96, 632)
        Me.ButtonA000.Name = "ButtonA000"
        Me.ButtonA000.Size = New System.Drawing.Size(32, 24)
        Me.ButtonA000.TabIndex = 440
        Me.ButtonA000.TabStop = False
        Me.ButtonA000.Text = "0"
        Me.ButtonA000.UseVisualStyleBackColor = True
        '
        'LabelAlpha
        '
        Me.LabelAlpha.AutoSize = True
        Me.LabelAlpha.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelAlpha.Location = New System.Drawing.Point(47, 604)
        Me.LabelAlpha.Name = "LabelAlpha"
        Me.LabelAlpha.Size = New System.Drawing.Size(35, 12)
        Me.LabelAlpha.TabIndex = 457
        Me.LabelAlpha.Text = "Alpha"
        '
        'TextBoxAlpha
        '
        Me.TextBoxAlpha.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxAlpha.Location = New System.Drawing.Point(49, 619)
        Me.TextBoxAlpha.Name = "TextBoxAlpha"
        Me.TextBoxAlpha.ReadOnly = True
        Me.TextBoxAlpha.Size = New System.Drawing.Size(41, 19)
        Me.TextBoxAlpha.TabIndex = 456
        Me.TextBoxAlpha.TabStop = False
        Me.TextBoxAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelColorY
        '
        Me.LabelColorY.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelColorY.Location = New System.Drawing.Point(18, 207)
        Me.LabelColorY.Name = "LabelColorY"
        Me.LabelColorY.Size = New System.Drawing.Size(11, 87)
        Me.LabelColorY.TabIndex = 458
        Me.LabelColorY.Text = "Color　Y"
        '
        'Button00on
        '
        Me.Button00on.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button00on.BackColor = System.Drawing.SystemColors.Control
        Me.Button00on.Location = New System.Drawing.Point(754, 137)
        Me.Button00on.Name = "Button00on"
        Me.Button00on.Size = New System.Drawing.Size(54, 54)
        Me.Button00on.TabIndex = 459
        Me.Button00on.Text = "00om"
        Me.Button00on.UseVisualStyleBackColor = False
        '
        'Button00off
        '
        Me.Button00off.BackColor = System.Drawing.SystemColors.Control
        Me.Button00off.Location = New System.Drawing.Point(814, 137)
        Me.Button00off.Name = "Button00off"
        Me.Button00off.Size = New System.Drawing.Size(54, 54)
        Me.Button00off.TabIndex = 460
        Me.Button00off.Text = "00off"
        Me.Button00off.UseVisualStyleBackColor = False
        '
        'Button01on
        '
        Me.Button01on.BackColor = System.Drawing.SystemColors.Control
        Me.Button01on.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button01on.Location = New System.Drawing.Point(754, 197)
        Me.Button01on.Name = "Button01on"
        Me.Button01on.Size = New System.Drawing.Size(54, 54)
        Me.Button01on.TabIndex = 461
        Me.Button01on.Text = "01on"
        Me.Button01on.UseVisualStyleBackColor = False
        '
        'Button01off
        '
        Me.Button01off.BackColor = System.Drawing.SystemColors.Control
        Me.Button01off.Location = New System.Drawing.Point(814, 197)
        Me.Button01off.Name = "Button01off"
        Me.Button01off.Size = New System.Drawing.Size(54, 54)
        Me.Button01off.TabIndex = 462
        Me.Button01off.Text = "01off"
        Me.Button01off.UseVisualStyleBackColor = False
    End Sub

End Class
