Partial Class FormMain
    Inherits System.Windows.Forms.Form


    '''<summary>
    '''デザイナ サポートに必要なメソッドです。このメソッドの内容を
    '''コード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentForm()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.Button02on.BackColor = System.Drawing.SystemColors.Control
        Me.Button02on.Location = New System.Drawing.Point(754, 257)
        Me.Button02on.Name = "Button02on"
        Me.Button02on.Size = New System.Drawing.Size(54, 54)
        Me.Button02on.TabIndex = 463
        Me.Button02on.Text = "02on"
        Me.Button02on.UseVisualStyleBackColor = False
        '
        'Button02off
        '
        Me.Button02off.BackColor = System.Drawing.SystemColors.Control
        Me.Button02off.Location = New System.Drawing.Point(814, 257)
        Me.Button02off.Name = "Button02off"
        Me.Button02off.Size = New System.Drawing.Size(54, 54)
        Me.Button02off.TabIndex = 464
        Me.Button02off.Text = "02off"
        Me.Button02off.UseVisualStyleBackColor = False
        '
        'Button03off
        '
        Me.Button03off.BackColor = System.Drawing.SystemColors.Control
        Me.Button03off.Location = New System.Drawing.Point(814, 317)
        Me.Button03off.Name = "Button03off"
        Me.Button03off.Size = New System.Drawing.Size(54, 54)
        Me.Button03off.TabIndex = 466
        Me.Button03off.Text = "03off"
        Me.Button03off.UseVisualStyleBackColor = False
        '
        'Button04on
        '
        Me.Button04on.BackColor = System.Drawing.SystemColors.Control
        Me.Button04on.Location = New System.Drawing.Point(754, 377)
        Me.Button04on.Name = "Button04on"
        Me.Button04on.Size = New System.Drawing.Size(54, 54)
        Me.Button04on.TabIndex = 467
        Me.Button04on.Text = "04on"
        Me.Button04on.UseVisualStyleBackColor = False
        '
        'Button05on
        '
        Me.Button05on.BackColor = System.Drawing.SystemColors.Control
        Me.Button05on.Location = New System.Drawing.Point(754, 437)
        Me.Button05on.Name = "Button05on"
        Me.Button05on.Size = New System.Drawing.Size(54, 54)
        Me.Button05on.TabIndex = 468
        Me.Button05on.Text = "05on"
        Me.Button05on.UseVisualStyleBackColor = False
        '
        'Button06on
        '
        Me.Button06on.BackColor = System.Drawing.SystemColors.Control
        Me.Button06on.Location = New System.Drawing.Point(754, 497)
        Me.Button06on.Name = "Button06on"
        Me.Button06on.Size = New System.Drawing.Size(54, 54)
        Me.Button06on.TabIndex = 469
        Me.Button06on.Text = "06on"
        Me.Button06on.UseVisualStyleBackColor = False
        '
        'Button07on
        '
        Me.Button07on.BackColor = System.Drawing.SystemColors.Control
        Me.Button07on.Location = New System.Drawing.Point(754, 557)
        Me.Button07on.Name = "Button07on"
        Me.Button07on.Size = New System.Drawing.Size(54, 54)
        Me.Button07on.TabIndex = 470
        Me.Button07on.Text = "07on"
        Me.Button07on.UseVisualStyleBackColor = False
        '
        'Button04off
        '
        Me.Button04off.BackColor = System.Drawing.SystemColors.Control
        Me.Button04off.Location = New System.Drawing.Point(814, 377)
        Me.Button04off.Name = "Button04off"
        Me.Button04off.Size = New System.Drawing.Size(54, 54)
        Me.Button04off.TabIndex = 471
        Me.Button04off.Text = "04off"
        Me.Button04off.UseVisualStyleBackColor = False
        '
        'Button05off
        '
        Me.Button05off.BackColor = System.Drawing.SystemColors.Control
        Me.Button05off.Location = New System.Drawing.Point(814, 437)
        Me.Button05off.Name = "Button05off"
        Me.Button05off.Size = New System.Drawing.Size(54, 54)
        Me.Button05off.TabIndex = 472
        Me.Button05off.Text = "05off"
        Me.Button05off.UseVisualStyleBackColor = False
        '
        'Button06off
        '
        Me.Button06off.BackColor = System.Drawing.SystemColors.Control
        Me.Button06off.Location = New System.Drawing.Point(814, 497)
        Me.Button06off.Name = "Button06off"
        Me.Button06off.Size = New System.Drawing.Size(54, 54)
        Me.Button06off.TabIndex = 473
        Me.Button06off.Text = "06off"
        Me.Button06off.UseVisualStyleBackColor = False
        '
        'Button07off
        '
        Me.Button07off.BackColor = System.Drawing.SystemColors.Control
        Me.Button07off.Location = New System.Drawing.Point(814, 557)
        Me.Button07off.Name = "Button07off"
        Me.Button07off.Size = New System.Drawing.Size(54, 54)
        Me.Button07off.TabIndex = 474
        Me.Button07off.Text = "07off"
        Me.Button07off.UseVisualStyleBackColor = False
        '
        'LabelAlphaOn
        '
        Me.LabelAlphaOn.AutoSize = True
        Me.LabelAlphaOn.Location = New System.Drawing.Point(709, 41)
        Me.LabelAlphaOn.Name = "LabelAlphaOn"
        Me.LabelAlphaOn.Size = New System.Drawing.Size(35, 12)
        Me.LabelAlphaOn.TabIndex = 475
        Me.LabelAlphaOn.Text = "Alpha"
        '
        'LabelRed
        '
        Me.LabelRed.AutoSize = True
        Me.LabelRed.Location = New System.Drawing.Point(709, 66)
        Me.LabelRed.Name = "LabelRed"
        Me.LabelRed.Size = New System.Drawing.Size(23, 12)
        Me.LabelRed.TabIndex = 476
        Me.LabelRed.Text = "Red"
        '
        'LabelGreen
        '
        Me.LabelGreen.AutoSize = True
        Me.LabelGreen.Location = New System.Drawing.Point(709, 90)
        Me.LabelGreen.Name = "LabelGreen"
        Me.LabelGreen.Size = New System.Drawing.Size(35, 12)
        Me.LabelGreen.TabIndex = 477
        Me.LabelGreen.Text = "Green"
        '
        'LabelBlue
        '
        Me.LabelBlue.AutoSize = True
        Me.LabelBlue.Location = New System.Drawing.Point(709, 115)
        Me.LabelBlue.Name = "LabelBlue"
        Me.LabelBlue.Size = New System.Drawing.Size(29, 12)
        Me.LabelBlue.TabIndex = 478
        Me.LabelBlue.Text = "Blue"
        '
        'TextBoxOnBlue
        '
        Me.TextBoxOnBlue.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxOnBlue.Location = New System.Drawing.Point(754, 112)
        Me.TextBoxOnBlue.Name = "TextBoxOnBlue"
        Me.TextBoxOnBlue.Size = New System.Drawing.Size(54, 19)
        Me.TextBoxOnBlue.TabIndex = 479
        Me.TextBoxOnBlue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxOnGreen
        '
        Me.TextBoxOnGreen.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxOnGreen.Location = New System.Drawing.Point(754, 87)
        Me.TextBoxOnGreen.Name = "TextBoxOnGreen"
        Me.TextBoxOnGreen.Size = New System.Drawing.Size(54, 19)
        Me.TextBoxOnGreen.TabIndex = 480
        Me.TextBoxOnGreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxOnRed
        '
        Me.TextBoxOnRed.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxOnRed.Location = New System.Drawing.Point(754, 63)
        Me.TextBoxOnRed.Name = "TextBoxOnRed"
        Me.TextBoxOnRed.Size = New System.Drawing.Size(54, 19)
        Me.TextBoxOnRed.TabIndex = 481
        Me.TextBoxOnRed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxOnAlpha
        '
        Me.TextBoxOnAlpha.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxOnAlpha.Location = New System.Drawing.Point(754, 38)
        Me.TextBoxOnAlpha.Name = "TextBoxOnAlpha"
        Me.TextBoxOnAlpha.Size = New System.Drawing.Size(54, 19)
        Me.TextBoxOnAlpha.TabIndex = 482
        Me.TextBoxOnAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxOffAlpha
        '
        Me.TextBoxOffAlpha.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxOffAlpha.Location = New System.Drawing.Point(814, 38)
        Me.TextBoxOffAlpha.Name = "TextBoxOffAlpha"
        Me.TextBoxOffAlpha.Size = New System.Drawing.Size(54, 19)
        Me.TextBoxOffAlpha.TabIndex = 486
        Me.TextBoxOffAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxOffRed
        '
        Me.TextBoxOffRed.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxOffRed.Location = New System.Drawing.Point(814, 63)
        Me.TextBoxOffRed.Name = "TextBoxOffRed"
        Me.TextBoxOffRed.Size = New System.Drawing.Size(54, 19)
        Me.TextBoxOffRed.TabIndex = 485
        Me.TextBoxOffRed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxOffGreen
        '
        Me.TextBoxOffGreen.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxOffGreen.Location = New System.Drawing.Point(814, 87)
        Me.TextBoxOffGreen.Name = "TextBoxOffGreen"
        Me.TextBoxOffGreen.Size = New System.Drawing.Size(54, 19)
        Me.TextBoxOffGreen.TabIndex = 484
        Me.TextBoxOffGreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxOffBlue
        '
        Me.TextBoxOffBlue.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxOffBlue.Location = New System.Drawing.Point(814, 112)
        Me.TextBoxOffBlue.Name = "TextBoxOffBlue"
        Me.TextBoxOffBlue.Size = New System.Drawing.Size(54, 19)
        Me.TextBoxOffBlue.TabIndex = 483
        Me.TextBoxOffBlue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RadioButtonOn
        '
        Me.RadioButtonOn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButtonOn.AutoSize = True
        Me.RadioButtonOn.Location = New System.Drawing.Point(754, 13)
        Me.RadioButtonOn.Name = "RadioButtonOn"
        Me.RadioButtonOn.Size = New System.Drawing.Size(35, 16)
        Me.RadioButtonOn.TabIndex = 487
        Me.RadioButtonOn.TabStop = True
        Me.RadioButtonOn.Text = "On"
        Me.RadioButtonOn.UseVisualStyleBackColor = True
        '
        'RadioButtonOff
        '
        Me.RadioButtonOff.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButtonOff.AutoSize = True
        Me.RadioButtonOff.Location = New System.Drawing.Point(814, 13)
        Me.RadioButtonOff.Name = "RadioButtonOff"
        Me.RadioButtonOff.Size = New System.Drawing.Size(41, 16)
        Me.RadioButtonOff.TabIndex = 488
        Me.RadioButtonOff.TabStop = True
        Me.RadioButtonOff.Text = "Off"
        Me.RadioButtonOff.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.RadioButtonOff.UseVisualStyleBackColor = True
        '
        'RadioButtonNon
        '
        Me.RadioButtonNon.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButtonNon.AutoSize = True
        Me.RadioButtonNon.Checked = True
        Me.RadioButtonNon.Location = New System.Drawing.Point(694, 12)
        Me.RadioButtonNon.Name = "RadioButtonNon"
        Me.RadioButtonNon.Size = New System.Drawing.Size(41, 16)
        Me.RadioButtonNon.TabIndex = 489
        Me.RadioButtonNon.TabStop = True
        Me.RadioButtonNon.Text = "Non"
        Me.RadioButtonNon.UseVisualStyleBackColor = True
        '
        'ButtonSetting
        '
        Me.ButtonSetting.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonSetting.Location = New System.Drawing.Point(623, 595)
        Me.ButtonSetting.Name = "ButtonSetting"
        Me.ButtonSetting.Size = New System.Drawing.Size(60, 30)
        Me.ButtonSetting.TabIndex = 490
        Me.ButtonSetting.Text = "Setting"
        Me.ButtonSetting.UseVisualStyleBackColor = True
        '
        'LabelAlpha2
        '
        Me.LabelAlpha2.AutoSize = True
        Me.LabelAlpha2.Location = New System.Drawing.Point(96, 3)
        Me.LabelAlpha2.Name = "LabelAlpha2"
        Me.LabelAlpha2.Size = New System.Drawing.Size(35, 12)
        Me.LabelAlpha2.TabIndex = 491
        Me.LabelAlpha2.Text = "Alpha"
        '
        'TextBoxAlpha2
        '
        Me.TextBoxAlpha2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxAlpha2.Location = New System.Drawing.Point(96, 17)
        Me.TextBoxAlpha2.Name = "TextBoxAlpha2"
        Me.TextBoxAlpha2.Size = New System.Drawing.Size(30, 19)
        Me.TextBoxAlpha2.TabIndex = 492
        Me.TextBoxAlpha2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxRed2
        '
        Me.TextBoxRed2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxRed2.Location = New System.Drawing.Point(138, 17)
        Me.TextBoxRed2.Name = "TextBoxRed2"
        Me.TextBoxRed2.Size = New System.Drawing.Size(30, 19)
        Me.TextBoxRed2.TabIndex = 493
        Me.TextBoxRed2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxGreen2
        '
        Me.TextBoxGreen2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxGreen2.Location = New System.Drawing.Point(178, 17)
        Me.TextBoxGreen2.Name = "TextBoxGreen2"
        Me.TextBoxGreen2.Size = New System.Drawing.Size(30, 19)
        Me.TextBoxGreen2.TabIndex = 494
        Me.TextBoxGreen2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxBlue2
        '
        Me.TextBoxBlue2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxBlue2.Location = New System.Drawing.Point(218, 18)
        Me.TextBoxBlue2.Name = "TextBoxBlue2"
        Me.TextBoxBlue2.Size = New System.Drawing.Size(30, 19)
        Me.TextBoxBlue2.TabIndex = 495
        Me.TextBoxBlue2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelRed2
        '
        Me.LabelRed2.AutoSize = True
        Me.LabelRed2.Location = New System.Drawing.Point(136, 2)
        Me.LabelRed2.Name = "LabelRed2"
        Me.LabelRed2.Size = New System.Drawing.Size(23, 12)
        Me.LabelRed2.TabIndex = 496
        Me.LabelRed2.Text = "Red"
        '
        'LabelGreen2
        '
        Me.LabelGreen2.AutoSize = True
        Me.LabelGreen2.Location = New System.Drawing.Point(176, 2)
        Me.LabelGreen2.Name = "LabelGreen2"
        Me.LabelGreen2.Size = New System.Drawing.Size(35, 12)
        Me.LabelGreen2.TabIndex = 497
        Me.LabelGreen2.Text = "Green"
        '
        'LabelBlue2
        '
        Me.LabelBlue2.AutoSize = True
        Me.LabelBlue2.Location = New System.Drawing.Point(216, 3)
        Me.LabelBlue2.Name = "LabelBlue2"
        Me.LabelBlue2.Size = New System.Drawing.Size(29, 12)
        Me.LabelBlue2.TabIndex = 498
        Me.LabelBlue2.Text = "Blue"
        '
        'Button03on
        '
        Me.Button03on.BackColor = System.Drawing.SystemColors.Control
        Me.Button03on.Location = New System.Drawing.Point(754, 317)
        Me.Button03on.Name = "Button03on"
        Me.Button03on.Size = New System.Drawing.Size(54, 54)
        Me.Button03on.TabIndex = 465
        Me.Button03on.Text = "03on"
        Me.Button03on.UseVisualStyleBackColor = False
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(882, 669)
        Me.Controls.Add(Me.LabelBlue2)
        Me.Controls.Add(Me.LabelGreen2)
        Me.Controls.Add(Me.LabelRed2)
        Me.Controls.Add(Me.TextBoxBlue2)
        Me.Controls.Add(Me.TextBoxGreen2)
        Me.Controls.Add(Me.TextBoxRed2)
        Me.Controls.Add(Me.TextBoxAlpha2)
        Me.Controls.Add(Me.LabelAlpha2)
        Me.Controls.Add(Me.ButtonSetting)
        Me.Controls.Add(Me.RadioButtonNon)
        Me.Controls.Add(Me.RadioButtonOff)
        Me.Controls.Add(Me.RadioButtonOn)
        Me.Controls.Add(Me.TextBoxOffAlpha)
        Me.Controls.Add(Me.TextBoxOffRed)
        Me.Controls.Add(Me.TextBoxOffGreen)
        Me.Controls.Add(Me.TextBoxOffBlue)
        Me.Controls.Add(Me.TextBoxOnAlpha)
        Me.Controls.Add(Me.TextBoxOnRed)
        Me.Controls.Add(Me.TextBoxOnGreen)
        Me.Controls.Add(Me.TextBoxOnBlue)
        Me.Controls.Add(Me.LabelBlue)
        Me.Controls.Add(Me.LabelGreen)
        Me.Controls.Add(Me.LabelRed)
        Me.Controls.Add(Me.LabelAlphaOn)
        Me.Controls.Add(Me.Button07off)
        Me.Controls.Add(Me.Button06off)
        Me.Controls.Add(Me.Button05off)
        Me.Controls.Add(Me.Button04off)
        Me.Controls.Add(Me.Button07on)
        Me.Controls.Add(Me.Button06on)
        Me.Controls.Add(Me.Button05on)
        Me.Controls.Add(Me.Button04on)
        Me.Controls.Add(Me.Button03off)
        Me.Controls.Add(Me.Button03on)
        Me.Controls.Add(Me.Button02off)
        Me.Controls.Add(Me.Button02on)
        Me.Controls.Add(Me.Button01off)
        Me.Controls.Add(Me.Button01on)
        Me.Controls.Add(Me.Button00off)
        Me.Controls.Add(Me.Button00on)
        Me.Controls.Add(Me.LabelColorY)
        Me.Controls.Add(Me.LabelAlpha)
        Me.Controls.Add(Me.TextBoxAlpha)
        Me.Controls.Add(Me.ButtonA240)
        Me.Controls.Add(Me.ButtonA224)
        Me.Controls.Add(Me.ButtonA208)
        Me.Controls.Add(Me.ButtonA192)
        Me.Controls.Add(Me.ButtonA176)
        Me.Controls.Add(Me.ButtonA160)
        Me.Controls.Add(Me.ButtonA144)
        Me.Controls.Add(Me.ButtonA128)
        Me.Controls.Add(Me.ButtonA112)
        Me.Controls.Add(Me.ButtonA096)
        Me.Controls.Add(Me.ButtonA080)
        Me.Controls.Add(Me.ButtonA064)
        Me.Controls.Add(Me.ButtonA048)
        Me.Controls.Add(Me.ButtonA032)
        Me.Controls.Add(Me.ButtonA016)
        Me.Controls.Add(Me.ButtonA000)
        Me.Controls.Add(Me.ButtonA15)
        Me.Controls.Add(Me.ButtonA14)
        Me.Controls.Add(Me.ButtonA13)
        Me.Controls.Add(Me.ButtonA12)
        Me.Controls.Add(Me.ButtonA11)
        Me.Controls.Add(Me.ButtonA10)
        Me.Controls.Add(Me.ButtonA09)
        Me.Controls.Add(Me.ButtonA08)
        Me.Controls.Add(Me.ButtonA07)
        Me.Controls.Add(Me.ButtonA06)
        Me.Controls.Add(Me.ButtonA05)
        Me.Controls.Add(Me.ButtonA04)
        Me.Controls.Add(Me.ButtonA03)
        Me.Controls.Add(Me.ButtonA02)
        Me.Controls.Add(Me.ButtonA01)
        Me.Controls.Add(Me.ButtonA00)
        Me.Controls.Add(Me.LabelStep)
        Me.Controls.Add(Me.TextBoxStep)
        Me.Controls.Add(Me.ComboBoxStep)
        Me.Controls.Add(Me.LabelColorX)
        Me.Controls.Add(Me.LabelColorZ)
        Me.Controls.Add(Me.TextBoxZ)
        Me.Controls.Add(Me.ButtonYGreen)
        Me.Controls.Add(Me.ButtonXGreen)
        Me.Controls.Add(Me.ButtonYBlue)
        Me.Controls.Add(Me.ButtonXBlue)
        Me.Controls.Add(Me.ButtonYRed)
        Me.Controls.Add(Me.ButtonXRed)
        Me.Controls.Add(Me.ButtonZ15)
        Me.Controls.Add(Me.ButtonZ14)
        Me.Controls.Add(Me.ButtonZ13)
        Me.Controls.Add(Me.ButtonZ12)
        Me.Controls.Add(Me.ButtonZ11)
        Me.Controls.Add(Me.ButtonZ10)
        Me.Controls.Add(Me.ButtonZ09)
        Me.Controls.Add(Me.ButtonZ08)
        Me.Controls.Add(Me.ButtonZ07)
        Me.Controls.Add(Me.ButtonZ06)
        Me.Controls.Add(Me.ButtonZ05)
        Me.Controls.Add(Me.ButtonZ04)
        Me.Controls.Add(Me.ButtonZ03)
        Me.Controls.Add(Me.ButtonZ02)
        Me.Controls.Add(Me.ButtonZ01)
        Me.Controls.Add(Me.ButtonZ00)
        Me.Controls.Add(Me.ButtonY240)
        Me.Controls.Add(Me.ButtonY224)
        Me.Controls.Add(Me.ButtonY208)
        Me.Controls.Add(Me.ButtonY192)
        Me.Controls.Add(Me.ButtonY176)
        Me.Controls.Add(Me.ButtonY160)
        Me.Controls.Add(Me.ButtonY144)
        Me.Controls.Add(Me.ButtonY128)
        Me.Controls.Add(Me.ButtonY112)
        Me.Controls.Add(Me.ButtonY096)
        Me.Controls.Add(Me.ButtonY080)
        Me.Controls.Add(Me.ButtonY064)
        Me.Controls.Add(Me.ButtonY048)
        Me.Controls.Add(Me.ButtonY032)
        Me.Controls.Add(Me.ButtonY016)
        Me.Controls.Add(Me.ButtonY000)
        Me.Controls.Add(Me.ButtonZ240)
        Me.Controls.Add(Me.ButtonZ224)
        Me.Controls.Add(Me.ButtonZ208)
        Me.Controls.Add(Me.ButtonZ192)
        Me.Controls.Add(Me.ButtonZ176)
        Me.Controls.Add(Me.ButtonZ160)
        Me.Controls.Add(Me.ButtonZ144)
        Me.Controls.Add(Me.ButtonZ128)
        Me.Controls.Add(Me.ButtonZ112)
        Me.Controls.Add(Me.ButtonZ096)
        Me.Controls.Add(Me.ButtonZ080)
        Me.Controls.Add(Me.ButtonZ064)
        Me.Controls.Add(Me.ButtonZ048)
        Me.Controls.Add(Me.ButtonZ032)
        Me.Controls.Add(Me.ButtonZ016)
        Me.Controls.Add(Me.ButtonZ000)
        Me.Controls.Add(Me.ButtonX240)
        Me.Controls.Add(Me.ButtonX224)
        Me.Controls.Add(Me.ButtonX208)
        Me.Controls.Add(Me.ButtonX192)
        Me.Controls.Add(Me.ButtonX176)
        Me.Controls.Add(Me.ButtonX160)
        Me.Controls.Add(Me.ButtonX144)
        Me.Controls.Add(Me.ButtonX128)
        Me.Controls.Add(Me.ButtonX112)
        Me.Controls.Add(Me.ButtonX096)
        Me.Controls.Add(Me.ButtonX080)
        Me.Controls.Add(Me.ButtonX064)
        Me.Controls.Add(Me.ButtonX048)
        Me.Controls.Add(Me.ButtonX032)
        Me.Controls.Add(Me.ButtonX016)
        Me.Controls.Add(Me.ButtonX000)
        Me.Controls.Add(Me.LabelY16)
        Me.Controls.Add(Me.LabelY15)
        Me.Controls.Add(Me.LabelY14)
        Me.Controls.Add(Me.LabelY13)
        Me.Controls.Add(Me.LabelY12)
        Me.Controls.Add(Me.LabelY11)
        Me.Controls.Add(Me.LabelY10)
        Me.Controls.Add(Me.LabelY09)
        Me.Controls.Add(Me.LabelY08)
        Me.Controls.Add(Me.LabelY07)
        Me.Controls.Add(Me.LabelY06)
        Me.Controls.Add(Me.LabelY05)
        Me.Controls.Add(Me.LabelY04)
        Me.Controls.Add(Me.LabelY03)
        Me.Controls.Add(Me.LabelY02)
        Me.Controls.Add(Me.LabelY01)
        Me.Controls.Add(Me.LabelX16)
        Me.Controls.Add(Me.LabelX15)
        Me.Controls.Add(Me.LabelX14)
        Me.Controls.Add(Me.LabelX13)
        Me.Controls.Add(Me.LabelX12)
        Me.Controls.Add(Me.LabelX11)
        Me.Controls.Add(Me.LabelX10)
        Me.Controls.Add(Me.LabelX09)
        Me.Controls.Add(Me.LabelX08)
        Me.Controls.Add(Me.LabelX07)
        Me.Controls.Add(Me.LabelX06)
        Me.Controls.Add(Me.LabelX05)
        Me.Controls.Add(Me.LabelX04)
        Me.Controls.Add(Me.LabelX03)
        Me.Controls.Add(Me.LabelX02)
        Me.Controls.Add(Me.LabelX01)
        Me.Controls.Add(Me.PictureBox0116)
        Me.Controls.Add(Me.PictureBox0216)
        Me.Controls.Add(Me.PictureBox0316)
        Me.Controls.Add(Me.PictureBox0416)
        Me.Controls.Add(Me.PictureBox0516)
        Me.Controls.Add(Me.PictureBox0616)
        Me.Controls.Add(Me.PictureBox0716)
        Me.Controls.Add(Me.PictureBox0816)
        Me.Controls.Add(Me.PictureBox0916)
        Me.Controls.Add(Me.PictureBox1016)
        Me.Controls.Add(Me.PictureBox1116)
        Me.Controls.Add(Me.PictureBox1216)
        Me.Controls.Add(Me.PictureBox1316)
        Me.Controls.Add(Me.PictureBox1416)
        Me.Controls.Add(Me.PictureBox1516)
        Me.Controls.Add(Me.PictureBox1616)
        Me.Controls.Add(Me.PictureBox0115)
        Me.Controls.Add(Me.PictureBox0215)
        Me.Controls.Add(Me.PictureBox0315)
        Me.Controls.Add(Me.PictureBox0415)
        Me.Controls.Add(Me.PictureBox0515)
        Me.Controls.Add(Me.PictureBox0615)
        Me.Controls.Add(Me.PictureBox0715)
        Me.Controls.Add(Me.PictureBox0815)
        Me.Controls.Add(Me.PictureBox0915)
        Me.Controls.Add(Me.PictureBox1015)
        Me.Controls.Add(Me.PictureBox1115)
        Me.Controls.Add(Me.PictureBox1215)
        Me.Controls.Add(Me.PictureBox1315)
        Me.Controls.Add(Me.PictureBox1415)
        Me.Controls.Add(Me.PictureBox1515)
        Me.Controls.Add(Me.PictureBox1615)
        Me.Controls.Add(Me.PictureBox0114)
        Me.Controls.Add(Me.PictureBox0214)
        Me.Controls.Add(Me.PictureBox0314)
        Me.Controls.Add(Me.PictureBox0414)
        Me.Controls.Add(Me.PictureBox0514)
        Me.Controls.Add(Me.PictureBox0614)
        Me.Controls.Add(Me.PictureBox0714)
        Me.Controls.Add(Me.PictureBox0814)
        Me.Controls.Add(Me.PictureBox0914)
        Me.Controls.Add(Me.PictureBox1014)
        Me.Controls.Add(Me.PictureBox1114)
        Me.Controls.Add(Me.PictureBox1214)
        Me.Controls.Add(Me.PictureBox1314)
        Me.Controls.Add(Me.PictureBox1414)
        Me.Controls.Add(Me.PictureBox1514)
        Me.Controls.Add(Me.PictureBox1614)
        Me.Controls.Add(Me.PictureBox0113)
        Me.Controls.Add(Me.PictureBox0213)
        Me.Controls.Add(Me.PictureBox0313)
        Me.Controls.Add(Me.PictureBox0413)
        Me.Controls.Add(Me.PictureBox0513)
        Me.Controls.Add(Me.PictureBox0613)
        Me.Controls.Add(Me.PictureBox0713)
        Me.Controls.Add(Me.PictureBox0813)
        Me.Controls.Add(Me.PictureBox0913)
        Me.Controls.Add(Me.PictureBox1013)
        Me.Controls.Add(Me.PictureBox1113)
        Me.Controls.Add(Me.PictureBox1213)
        Me.Controls.Add(Me.PictureBox1313)
        Me.Controls.Add(Me.PictureBox1413)
        Me.Controls.Add(Me.PictureBox1513)
        Me.Controls.Add(Me.PictureBox1613)
        Me.Controls.Add(Me.PictureBox0112)
        Me.Controls.Add(Me.PictureBox0212)
        Me.Controls.Add(Me.PictureBox0312)
        Me.Controls.Add(Me.PictureBox0412)
        Me.Controls.Add(Me.PictureBox0512)
        Me.Controls.Add(Me.PictureBox0612)
        Me.Controls.Add(Me.PictureBox0712)
        Me.Controls.Add(Me.PictureBox0812)
        Me.Controls.Add(Me.PictureBox0912)
        Me.Controls.Add(Me.PictureBox1012)
        Me.Controls.Add(Me.PictureBox1112)
        Me.Controls.Add(Me.PictureBox1212)
        Me.Controls.Add(Me.PictureBox1312)
        Me.Controls.Add(Me.PictureBox1412)
        Me.Controls.Add(Me.PictureBox1512)
        Me.Controls.Add(Me.PictureBox1612)
        Me.Controls.Add(Me.PictureBox0111)
        Me.Controls.Add(Me.PictureBox0211)
        Me.Controls.Add(Me.PictureBox0311)
        Me.Controls.Add(Me.PictureBox0411)
        Me.Controls.Add(Me.PictureBox0511)
        Me.Controls.Add(Me.PictureBox0611)
        Me.Controls.Add(Me.PictureBox0711)
        Me.Controls.Add(Me.PictureBox0811)
        Me.Controls.Add(Me.PictureBox0911)
        Me.Controls.Add(Me.PictureBox1011)
        Me.Controls.Add(Me.PictureBox1111)
        Me.Controls.Add(Me.PictureBox1211)
        Me.Controls.Add(Me.PictureBox1311)
        Me.Controls.Add(Me.PictureBox1411)
        Me.Controls.Add(Me.PictureBox1511)
        Me.Controls.Add(Me.PictureBox1611)
        Me.Controls.Add(Me.PictureBox0110)
        Me.Controls.Add(Me.PictureBox0210)
        Me.Controls.Add(Me.PictureBox0310)
        Me.Controls.Add(Me.PictureBox0410)
        Me.Controls.Add(Me.PictureBox0510)
        Me.Controls.Add(Me.PictureBox0610)
        Me.Controls.Add(Me.PictureBox0710)
        Me.Controls.Add(Me.PictureBox0810)
        Me.Controls.Add(Me.PictureBox0910)
        Me.Controls.Add(Me.PictureBox1010)
        Me.Controls.Add(Me.PictureBox1110)
        Me.Controls.Add(Me.PictureBox1210)
        Me.Controls.Add(Me.PictureBox1310)
        Me.Controls.Add(Me.PictureBox1410)
        Me.Controls.Add(Me.PictureBox1510)
        Me.Controls.Add(Me.PictureBox1610)
        Me.Controls.Add(Me.PictureBox0109)
        Me.Controls.Add(Me.PictureBox0209)
        Me.Controls.Add(Me.PictureBox0309)
        Me.Controls.Add(Me.PictureBox0409)
        Me.Controls.Add(Me.PictureBox0509)
        Me.Controls.Add(Me.PictureBox0609)
        Me.Controls.Add(Me.PictureBox0709)
        Me.Controls.Add(Me.PictureBox0809)
        Me.Controls.Add(Me.PictureBox0909)
        Me.Controls.Add(Me.PictureBox1009)
        Me.Controls.Add(Me.PictureBox1109)
        Me.Controls.Add(Me.PictureBox1209)
        Me.Controls.Add(Me.PictureBox1309)
        Me.Controls.Add(Me.PictureBox1409)
        Me.Controls.Add(Me.PictureBox1509)
        Me.Controls.Add(Me.PictureBox1609)
        Me.Controls.Add(Me.PictureBox0108)
        Me.Controls.Add(Me.PictureBox0208)
        Me.Controls.Add(Me.PictureBox0308)
        Me.Controls.Add(Me.PictureBox0408)
        Me.Controls.Add(Me.PictureBox0508)
        Me.Controls.Add(Me.PictureBox0608)
        Me.Controls.Add(Me.PictureBox0708)
        Me.Controls.Add(Me.PictureBox0808)
        Me.Controls.Add(Me.PictureBox0908)
        Me.Controls.Add(Me.PictureBox1008)
        Me.Controls.Add(Me.PictureBox1108)
        Me.Controls.Add(Me.PictureBox1208)
        Me.Controls.Add(Me.PictureBox1308)
        Me.Controls.Add(Me.PictureBox1408)
        Me.Controls.Add(Me.PictureBox1508)
        Me.Controls.Add(Me.PictureBox1608)
        Me.Controls.Add(Me.PictureBox0107)
        Me.Controls.Add(Me.PictureBox0207)
        Me.Controls.Add(Me.PictureBox0307)
        Me.Controls.Add(Me.PictureBox0407)
        Me.Controls.Add(Me.PictureBox0507)
        Me.Controls.Add(Me.PictureBox0607)
        Me.Controls.Add(Me.PictureBox0707)
        Me.Controls.Add(Me.PictureBox0807)
        Me.Controls.Add(Me.PictureBox0907)
        Me.Controls.Add(Me.PictureBox1007)
        Me.Controls.Add(Me.PictureBox1107)
        Me.Controls.Add(Me.PictureBox1207)
        Me.Controls.Add(Me.PictureBox1307)
        Me.Controls.Add(Me.PictureBox1407)
        Me.Controls.Add(Me.PictureBox1507)
        Me.Controls.Add(Me.PictureBox1607)
        Me.Controls.Add(Me.PictureBox0104)
        Me.Controls.Add(Me.PictureBox0204)
        Me.Controls.Add(Me.PictureBox0304)
        Me.Controls.Add(Me.PictureBox0404)
        Me.Controls.Add(Me.PictureBox0504)
        Me.Controls.Add(Me.PictureBox0604)
        Me.Controls.Add(Me.PictureBox0704)
        Me.Controls.Add(Me.PictureBox0804)
        Me.Controls.Add(Me.PictureBox0904)
        Me.Controls.Add(Me.PictureBox1004)
        Me.Controls.Add(Me.PictureBox1104)
        Me.Controls.Add(Me.PictureBox1204)
        Me.Controls.Add(Me.PictureBox1304)
        Me.Controls.Add(Me.PictureBox1404)
        Me.Controls.Add(Me.PictureBox1504)
        Me.Controls.Add(Me.PictureBox1604)
        Me.Controls.Add(Me.PictureBox0103)
        Me.Controls.Add(Me.PictureBox0203)
        Me.Controls.Add(Me.PictureBox0303)
        Me.Controls.Add(Me.PictureBox0403)
        Me.Controls.Add(Me.PictureBox0503)
        Me.Controls.Add(Me.PictureBox0603)
        Me.Controls.Add(Me.PictureBox0703)
        Me.Controls.Add(Me.PictureBox0803)
        Me.Controls.Add(Me.PictureBox0903)
        Me.Controls.Add(Me.PictureBox1003)
        Me.Controls.Add(Me.PictureBox1103)
        Me.Controls.Add(Me.PictureBox1203)
        Me.Controls.Add(Me.PictureBox1303)
        Me.Controls.Add(Me.PictureBox1403)
        Me.Controls.Add(Me.PictureBox1503)
        Me.Controls.Add(Me.PictureBox1603)
        Me.Controls.Add(Me.PictureBox0106)
        Me.Controls.Add(Me.PictureBox0206)
        Me.Controls.Add(Me.PictureBox0306)
        Me.Controls.Add(Me.PictureBox0406)
        Me.Controls.Add(Me.PictureBox0506)
        Me.Controls.Add(Me.PictureBox0606)
        Me.Controls.Add(Me.PictureBox0706)
        Me.Controls.Add(Me.PictureBox0806)
        Me.Controls.Add(Me.PictureBox0906)
        Me.Controls.Add(Me.PictureBox1006)
        Me.Controls.Add(Me.PictureBox1106)
        Me.Controls.Add(Me.PictureBox1206)
        Me.Controls.Add(Me.PictureBox1306)
        Me.Controls.Add(Me.PictureBox1406)
        Me.Controls.Add(Me.PictureBox1506)
        Me.Controls.Add(Me.PictureBox1606)
        Me.Controls.Add(Me.PictureBox0105)
        Me.Controls.Add(Me.PictureBox0205)
        Me.Controls.Add(Me.PictureBox0305)
        Me.Controls.Add(Me.PictureBox0405)
        Me.Controls.Add(Me.PictureBox0505)
        Me.Controls.Add(Me.PictureBox0605)
        Me.Controls.Add(Me.PictureBox0705)
        Me.Controls.Add(Me.PictureBox0805)
        Me.Controls.Add(Me.PictureBox0905)
        Me.Controls.Add(Me.PictureBox1005)
        Me.Controls.Add(Me.PictureBox1105)
        Me.Controls.Add(Me.PictureBox1205)
        Me.Controls.Add(Me.PictureBox1305)
        Me.Controls.Add(Me.PictureBox1405)
        Me.Controls.Add(Me.PictureBox1505)
        Me.Controls.Add(Me.PictureBox1605)
        Me.Controls.Add(Me.PictureBox0102)
        Me.Controls.Add(Me.PictureBox0202)
        Me.Controls.Add(Me.PictureBox0302)
        Me.Controls.Add(Me.PictureBox0402)
        Me.Controls.Add(Me.PictureBox0502)
        Me.Controls.Add(Me.PictureBox0602)
        Me.Controls.Add(Me.PictureBox0702)
        Me.Controls.Add(Me.PictureBox0802)
        Me.Controls.Add(Me.PictureBox0902)
        Me.Controls.Add(Me.PictureBox1002)
        Me.Controls.Add(Me.PictureBox1102)
        Me.Controls.Add(Me.PictureBox1202)
        Me.Controls.Add(Me.PictureBox1302)
        Me.Controls.Add(Me.PictureBox1402)
        Me.Controls.Add(Me.PictureBox1502)
        Me.Controls.Add(Me.PictureBox1602)
        Me.Controls.Add(Me.PictureBox1601)
        Me.Controls.Add(Me.PictureBox1501)
        Me.Controls.Add(Me.PictureBox1401)
        Me.Controls.Add(Me.PictureBox1301)
        Me.Controls.Add(Me.PictureBox1201)
        Me.Controls.Add(Me.PictureBox1101)
        Me.Controls.Add(Me.PictureBox1001)
        Me.Controls.Add(Me.PictureBox0901)
        Me.Controls.Add(Me.PictureBox0801)
        Me.Controls.Add(Me.PictureBox0701)
        Me.Controls.Add(Me.PictureBox0601)
        Me.Controls.Add(Me.PictureBox0501)
        Me.Controls.Add(Me.PictureBox0401)
        Me.Controls.Add(Me.PictureBox0301)
        Me.Controls.Add(Me.PictureBox0201)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.PictureBox0101)
        Me.Controls.Add(Me.PictureBoxSizeChange)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FormMain"
        Me.Text = "ColorBlender  Ver x.xx"
        CType(Me.PictureBox0101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0201, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0301, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0401, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0501, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0601, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0701, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0801, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0901, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1001, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1201, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1301, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1401, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1501, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1601, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0202, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0302, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0402, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0502, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0602, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0702, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0802, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0902, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1002, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1202, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1302, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1402, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1502, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1602, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0205, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0305, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0405, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0505, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0605, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0705, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0805, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0905, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1005, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1205, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1305, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1405, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1505, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1605, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0206, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0306, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0406, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0506, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0606, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0706, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0806, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0906, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1006, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1206, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1306, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
