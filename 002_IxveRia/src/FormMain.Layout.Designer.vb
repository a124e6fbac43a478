Partial Class FormMain
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.ButtonRun = New System.Windows.Forms.Button()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.ButtonSetting = New System.Windows.Forms.Button()
        Me.CheckBoxName1 = New System.Windows.Forms.CheckBox()
        Me.TextBoxCommand1 = New System.Windows.Forms.TextBox()
        Me.TextBoxSource1 = New System.Windows.Forms.TextBox()
        Me.TextBoxDestination1 = New System.Windows.Forms.TextBox()
        Me.TextBoxDestination2 = New System.Windows.Forms.TextBox()
        Me.TextBoxSource2 = New System.Windows.Forms.TextBox()
        Me.TextBoxCommand2 = New System.Windows.Forms.TextBox()
        Me.CheckBoxName2 = New System.Windows.Forms.CheckBox()
        Me.TextBoxDestination3 = New System.Windows.Forms.TextBox()
        Me.TextBoxSource3 = New System.Windows.Forms.TextBox()
        Me.TextBoxCommand3 = New System.Windows.Forms.TextBox()
        Me.CheckBoxName3 = New System.Windows.Forms.CheckBox()
        Me.TextBoxDestination0 = New System.Windows.Forms.TextBox()
        Me.TextBoxSource0 = New System.Windows.Forms.TextBox()
        Me.TextBoxCommand0 = New System.Windows.Forms.TextBox()
        Me.CheckBoxName0 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAutoClose = New System.Windows.Forms.CheckBox()
        Me.TextBoxDestination4 = New System.Windows.Forms.TextBox()
        Me.TextBoxSource4 = New System.Windows.Forms.TextBox()
        Me.TextBoxCommand4 = New System.Windows.Forms.TextBox()
        Me.CheckBoxName4 = New System.Windows.Forms.CheckBox()
        Me.TextBoxDestination5 = New System.Windows.Forms.TextBox()
        Me.TextBoxSource5 = New System.Windows.Forms.TextBox()
        Me.TextBoxCommand5 = New System.Windows.Forms.TextBox()
        Me.CheckBoxName5 = New System.Windows.Forms.CheckBox()
        Me.LabelName = New System.Windows.Forms.Label()
        Me.LabelCommandAndParameter = New System.Windows.Forms.Label()
        Me.LabelSource = New System.Windows.Forms.Label()
        Me.LabelDestination = New System.Windows.Forms.Label()
        Me.LabelAdjustmentDated = New System.Windows.Forms.Label()
        Me.TextBoxAdjustmentDated = New System.Windows.Forms.TextBox()
        Me.PictureBoxSizeChange = New System.Windows.Forms.PictureBox()
        Me.ComboBoxBankName = New System.Windows.Forms.ComboBox()
        Me.TextBoxBankName = New System.Windows.Forms.TextBox()
        Me.LabelBankSelect = New System.Windows.Forms.Label()
        Me.TextBoxDestination9 = New System.Windows.Forms.TextBox()
        Me.TextBoxSource9 = New System.Windows.Forms.TextBox()
        Me.TextBoxCommand9 = New System.Windows.Forms.TextBox()
        Me.CheckBoxName9 = New System.Windows.Forms.CheckBox()
        Me.TextBoxDestination8 = New System.Windows.Forms.TextBox()
        Me.TextBoxSource8 = New System.Windows.Forms.TextBox()
        Me.TextBoxCommand8 = New System.Windows.Forms.TextBox()
        Me.CheckBoxName8 = New System.Windows.Forms.CheckBox()
        Me.TextBoxDestination7 = New System.Windows.Forms.TextBox()
        Me.TextBoxSource7 = New System.Windows.Forms.TextBox()
        Me.TextBoxCommand7 = New System.Windows.Forms.TextBox()
        Me.CheckBoxName7 = New System.Windows.Forms.CheckBox()
        Me.TextBoxDestination6 = New System.Windows.Forms.TextBox()
        Me.TextBoxSource6 = New System.Windows.Forms.TextBox()
        Me.TextBoxCommand6 = New System.Windows.Forms.TextBox()
        Me.CheckBoxName6 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAutoHeight = New System.Windows.Forms.CheckBox()
        Me.LabelNo0 = New System.Windows.Forms.Label()
        Me.LabelNo1 = New System.Windows.Forms.Label()
        Me.LabelNo2 = New System.Windows.Forms.Label()
        Me.LabelNo3 = New System.Windows.Forms.Label()
        Me.LabelNo4 = New System.Windows.Forms.Label()
        Me.LabelNo5 = New System.Windows.Forms.Label()
        Me.LabelNo6 = New System.Windows.Forms.Label()
        Me.LabelNo7 = New System.Windows.Forms.Label()
        Me.LabelNo8 = New System.Windows.Forms.Label()
        Me.LabelNo9 = New System.Windows.Forms.Label()
        Me.LabelNo = New System.Windows.Forms.Label()
        Me.CheckBoxBeep = New System.Windows.Forms.CheckBox()
        Me.LabelLastDateTime = New System.Windows.Forms.Label()
        Me.ButtonLogView = New System.Windows.Forms.Button()
        Me.ButtonMin = New System.Windows.Forms.Button()
        Me.ButtonMax = New System.Windows.Forms.Button()
        Me.LabelAgencyFentevan = New System.Windows.Forms.Label()
        Me.LabelCtrlView = New System.Windows.Forms.Label()
        CType(Me.PictureBoxSizeChange, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonRun
        '
        Me.ButtonRun.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonRun.Enabled = False
        Me.ButtonRun.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonRun.Location = New System.Drawing.Point(571, 277)
        Me.ButtonRun.Name = "ButtonRun"
        Me.ButtonRun.Size = New System.Drawing.Size(60, 30)
        Me.ButtonRun.TabIndex = 1
        Me.ButtonRun.Text = "Run"
        Me.ButtonRun.UseVisualStyleBackColor = True
        '
        'ButtonClose
        '
        Me.ButtonClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonClose.BackColor = System.Drawing.Color.SkyBlue
        Me.ButtonClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonClose.Location = New System.Drawing.Point(703, 277)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(60, 30)
        Me.ButtonClose.TabIndex = 0
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = False
        '
        'ButtonSetting
        '
        Me.ButtonSetting.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSetting.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonSetting.Location = New System.Drawing.Point(637, 277)
        Me.ButtonSetting.Name = "ButtonSetting"
        Me.ButtonSetting.Size = New System.Drawing.Size(60, 30)
        Me.ButtonSetting.TabIndex = 2
        Me.ButtonSetting.Text = "Setting"
        Me.ButtonSetting.UseVisualStyleBackColor = True
        '
        'CheckBoxName1
        '
        Me.CheckBoxName1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxName1.Location = New System.Drawing.Point(22, 50)
        Me.CheckBoxName1.Name = "CheckBoxName1"
        Me.CheckBoxName1.Size = New System.Drawing.Size(102, 16)
        Me.CheckBoxName1.TabIndex = 3
        Me.CheckBoxName1.Text = "CheckBoxName1"
        Me.CheckBoxName1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxName1.UseVisualStyleBackColor = True
        '
        'TextBoxCommand1
        '
        Me.TextBoxCommand1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxCommand1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxCommand1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCommand1.Location = New System.Drawing.Point(128, 49)
        Me.TextBoxCommand1.Name = "TextBoxCommand1"
        Me.TextBoxCommand1.Size = New System.Drawing.Size(200, 19)
        Me.TextBoxCommand1.TabIndex = 4
        Me.TextBoxCommand1.TabStop = False
        Me.TextBoxCommand1.Text = "TextBoxCommand1"
        '
        'TextBoxSource1
        '
        Me.TextBoxSource1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxSource1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSource1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxSource1.Location = New System.Drawing.Point(337, 51)
        Me.TextBoxSource1.Name = "TextBoxSource1"
        Me.TextBoxSource1.Size = New System.Drawing.Size(210, 19)
        Me.TextBoxSource1.TabIndex = 5
        Me.TextBoxSource1.TabStop = False
        Me.TextBoxSource1.Text = "TextBoxSource1"
        '
        'TextBoxDestination1
        '
        Me.TextBoxDestination1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDestination1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDestination1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDestination1.Location = New System.Drawing.Point(553, 50)
        Me.TextBoxDestination1.Name = "TextBoxDestination1"
        Me.TextBoxDestination1.Size = New System.Drawing.Size(210, 19)
        Me.TextBoxDestination1.TabIndex = 6
        Me.TextBoxDestination1.TabStop = False
        Me.TextBoxDestination1.Text = "TextBoxDestination1"
        '
        'TextBoxDestination2
        '
        Me.TextBoxDestination2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDestination2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDestination2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDestination2.Location = New System.Drawing.Point(553, 76)
        Me.TextBoxDestination2.Name = "TextBoxDestination2"
        Me.TextBoxDestination2.Size = New System.Drawing.Size(210, 19)
        Me.TextBoxDestination2.TabIndex = 10
        Me.TextBoxDestination2.TabStop = False
        Me.TextBoxDestination2.Text = "TextBoxDestination2"
        '
        'TextBoxSource2
        '
        Me.TextBoxSource2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxSource2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSource2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxSource2.Location = New System.Drawing.Point(337, 76)
        Me.TextBoxSource2.Name = "TextBoxSource2"
        Me.TextBoxSource2.Size = New System.Drawing.Size(210, 19)
        Me.TextBoxSource2.TabIndex = 9
        Me.TextBoxSource2.TabStop = False
        Me.TextBoxSource2.Text = "TextBoxSource2"
        '
        'TextBoxCommand2
        '
        Me.TextBoxCommand2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxCommand2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxCommand2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCommand2.Location = New System.Drawing.Point(128, 74)
        Me.TextBoxCommand2.Name = "TextBoxCommand2"
        Me.TextBoxCommand2.Size = New System.Drawing.Size(200, 19)
        Me.TextBoxCommand2.TabIndex = 8
        Me.TextBoxCommand2.TabStop = False
        Me.TextBoxCommand2.Text = "TextBoxCommand2"
        '
        'CheckBoxName2
        '
        Me.CheckBoxName2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxName2.Location = New System.Drawing.Point(22, 76)
        Me.CheckBoxName2.Name = "CheckBoxName2"
        Me.CheckBoxName2.Size = New System.Drawing.Size(102, 16)
        Me.CheckBoxName2.TabIndex = 7
        Me.CheckBoxName2.Text = "CheckBoxName2"
        Me.CheckBoxName2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxName2.UseVisualStyleBackColor = True
        '
        'TextBoxDestination3
        '
        Me.TextBoxDestination3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDestination3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDestination3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDestination3.Location = New System.Drawing.Point(553, 101)
        Me.TextBoxDestination3.Name = "TextBoxDestination3"
        Me.TextBoxDestination3.Size = New System.Drawing.Size(210, 19)
        Me.TextBoxDestination3.TabIndex = 14
        Me.TextBoxDestination3.TabStop = False
        Me.TextBoxDestination3.Text = "TextBoxDestination3"
        '
        'TextBoxSource3
        '
        Me.TextBoxSource3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxSource3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSource3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxSource3.Location = New System.Drawing.Point(337, 101)
        Me.TextBoxSource3.Name = "TextBoxSource3"
        Me.TextBoxSource3.Size = New System.Drawing.Size(210, 19)
        Me.TextBoxSource3.TabIndex = 13
        Me.TextBoxSource3.TabStop = False
        Me.TextBoxSource3.Text = "TextBoxSource3"
        '
        'TextBoxCommand3
        '
        Me.TextBoxCommand3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxCommand3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxCommand3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCommand3.Location = New System.Drawing.Point(128, 99)
        Me.TextBoxCommand3.Name = "TextBoxCommand3"
        Me.TextBoxCommand3.Size = New System.Drawing.Size(200, 19)
        Me.TextBoxCommand3.TabIndex = 12
        Me.TextBoxCommand3.TabStop = False
        Me.TextBoxCommand3.Text = "TextBoxCommand3"
        '
        'CheckBoxName3
        '
        Me.CheckBoxName3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxName3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxName3.Location = New System.Drawing.Point(22, 101)
        Me.CheckBoxName3.Name = "CheckBoxName3"
        Me.CheckBoxName3.Size = New System.Drawing.Size(102, 16)
        Me.CheckBoxName3.TabIndex = 11
        Me.CheckBoxName3.Text = "CheckBoxName3"
        Me.CheckBoxName3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxName3.UseVisualStyleBackColor = True
        '
        'TextBoxDestination0
        '
        Me.TextBoxDestination0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDestination0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDestination0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDestination0.Location = New System.Drawing.Point(553, 26)
        Me.TextBoxDestination0.Name = "TextBoxDestination0"
        Me.TextBoxDestination0.Size = New System.Drawing.Size(210, 19)
        Me.TextBoxDestination0.TabIndex = 18
        Me.TextBoxDestination0.TabStop = False
        Me.TextBoxDestination0.Text = "TextBoxDestination0"
        '
        'TextBoxSource0
        '
        Me.TextBoxSource0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxSource0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSource0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxSource0.Location = New System.Drawing.Point(337, 26)
        Me.TextBoxSource0.Name = "TextBoxSource0"
        Me.TextBoxSource0.Size = New System.Drawing.Size(210, 19)
        Me.TextBoxSource0.TabIndex = 17
        Me.TextBoxSource0.TabStop = False
        Me.TextBoxSource0.Text = "TextBoxSource0"
        '
        'TextBoxCommand0
        '
        Me.TextBoxCommand0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxCommand0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxCommand0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCommand0.Location = New System.Drawing.Point(128, 26)
        Me.TextBoxCommand0.Name = "TextBoxCommand0"
        Me.TextBoxCommand0.Size = New System.Drawing.Size(200, 19)
        Me.TextBoxCommand0.TabIndex = 16
        Me.TextBoxCommand0.TabStop = False
        Me.TextBoxCommand0.Text = "TextBoxCommand0"
        '
        'CheckBoxName0
        '
        Me.CheckBoxName0.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxName0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxName0.Location = New System.Drawing.Point(22, 26)
        Me.CheckBoxName0.Name = "CheckBoxName0"
        Me.CheckBoxName0.Size = New System.Drawing.Size(102, 17)
        Me.CheckBoxName0.TabIndex = 15
        Me.CheckBoxName0.Text = "CheckBoxName0"
        Me.CheckBoxName0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxName0.UseVisualStyleBackColor = True
        '
        'CheckBoxAutoClose
        '
        Me.CheckBoxAutoClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxAutoClose.AutoSize = True
        Me.CheckBoxAutoClose.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBoxAutoClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxAutoClose.Location = New System.Drawing.Point(21, 291)
        Me.CheckBoxAutoClose.Name = "CheckBoxAutoClose"
        Me.CheckBoxAutoClose.Size = New System.Drawing.Size(84, 16)
        Me.CheckBoxAutoClose.TabIndex = 19
        Me.CheckBoxAutoClose.TabStop = False
        Me.CheckBoxAutoClose.Text = "Auto close"
        Me.CheckBoxAutoClose.UseVisualStyleBackColor = False
        '
        'TextBoxDestination4
        '
        Me.TextBoxDestination4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDestination4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDestination4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDestination4.Location = New System.Drawing.Point(553, 126)
        Me.TextBoxDestination4.Name = "TextBoxDestination4"
        Me.TextBoxDestination4.Size = New System.Drawing.Size(210, 19)
        Me.TextBoxDestination4.TabIndex = 23
        Me.TextBoxDestination4.TabStop = False
        Me.TextBoxDestination4.Text = "TextBoxDestination4"
        '
        'TextBoxSource4
        '
        Me.TextBoxSource4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxSource4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSource4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxSource4.Location = New System.Drawing.Point(337, 126)
        Me.TextBoxSource4.Name = "TextBoxSource4"
        Me.TextBoxSource4.Size = New System.Drawing.Size(210, 19)
        Me.TextBoxSource4.TabIndex = 22
        Me.TextBoxSource4.TabStop = False
        Me.TextBoxSource4.Text = "TextBoxSource4"
        '
        'TextBoxCommand4
        '
        Me.TextBoxCommand4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxCommand4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxCommand4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCommand4.Location = New System.Drawing.Point(128, 124)
        Me.TextBoxCommand4.Name = "TextBoxCommand4"
        Me.TextBoxCommand4.Size = New System.Drawing.Size(200, 19)
        Me.TextBoxCommand4.TabIndex = 21
        Me.TextBoxCommand4.TabStop = False
        Me.TextBoxCommand4.Text = "TextBoxCommand4"
        '
        'CheckBoxName4
        '
        Me.CheckBoxName4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxName4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxName4.Location = New System.Drawing.Point(22, 126)
        Me.CheckBoxName4.Name = "CheckBoxName4"
        Me.CheckBoxName4.Size = New System.Drawing.Size(102, 16)
        Me.CheckBoxName4.TabIndex = 20
        Me.CheckBoxName4.Text = "CheckBoxName4"
        Me.CheckBoxName4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxName4.UseVisualStyleBackColor = True
        '
        'TextBoxDestination5
        '
        Me.TextBoxDestination5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDestination5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDestination5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDestination5.Location = New System.Drawing.Point(553, 151)
        Me.TextBoxDestination5.Name = "TextBoxDestination5"
        Me.TextBoxDestination5.Size = New System.Drawing.Size(210, 19)
        Me.TextBoxDestination5.TabIndex = 27
        Me.TextBoxDestination5.TabStop = False
        Me.TextBoxDestination5.Text = "TextBoxDestination5"
        '
        'TextBoxSource5
        '
        Me.TextBoxSource5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxSource5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSource5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxSource5.Location = New System.Drawing.Point(337, 151)
        Me.TextBoxSource5.Name = "TextBoxSource5"
        Me.TextBoxSource5.Size = New System.Drawing.Size(210, 19)
        Me.TextBoxSource5.TabIndex = 26
        Me.TextBoxSource5.TabStop = False
        Me.TextBoxSource5.Text = "TextBoxSource5"
        '
        'TextBoxCommand5
        '
        Me.TextBoxCommand5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxCommand5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxCommand5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCommand5.Location = New System.Drawing.Point(128, 149)
        Me.TextBoxCommand5.Name = "TextBoxCommand5"
        Me.TextBoxCommand5.Size = New System.Drawing.Size(200, 19)
        Me.TextBoxCommand5.TabIndex = 25
        Me.TextBoxCommand5.TabStop = False
        Me.TextBoxCommand5.Text = "TextBoxCommand5"
        '
        'CheckBoxName5
        '
        Me.CheckBoxName5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxName5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxName5.Location = New System.Drawing.Point(22, 151)
        Me.CheckBoxName5.Name = "CheckBoxName5"
        Me.CheckBoxName5.Size = New System.Drawing.Size(102, 16)
        Me.CheckBoxName5.TabIndex = 24
        Me.CheckBoxName5.Text = "CheckBoxName5"
        Me.CheckBoxName5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxName5.UseVisualStyleBackColor = True
        '
        'LabelName
        '
        Me.LabelName.AutoSize = True
        Me.LabelName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelName.Location = New System.Drawing.Point(74, 9)
        Me.LabelName.Name = "LabelName"
        Me.LabelName.Size = New System.Drawing.Size(29, 12)
        Me.LabelName.TabIndex = 28
        Me.LabelName.Text = "Name"
        '
        'LabelCommandAndParameter
        '
        Me.LabelCommandAndParameter.AutoSize = True
        Me.LabelCommandAndParameter.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelCommandAndParameter.Location = New System.Drawing.Point(128, 9)
        Me.LabelCommandAndParameter.Name = "LabelCommandAndParameter"
        Me.LabelCommandAndParameter.Size = New System.Drawing.Size(131, 12)
        Me.LabelCommandAndParameter.TabIndex = 29
        Me.LabelCommandAndParameter.Text = "Command and Parameter"
        '
        'LabelSource
        '
        Me.LabelSource.AutoSize = True
        Me.LabelSource.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSource.Location = New System.Drawing.Point(337, 11)
        Me.LabelSource.Name = "LabelSource"
        Me.LabelSource.Size = New System.Drawing.Size(41, 12)
        Me.LabelSource.TabIndex = 30
        Me.LabelSource.Text = "Source"
        '
        'LabelDestination
        '
        Me.LabelDestination.AutoSize = True
        Me.LabelDestination.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelDestination.Location = New System.Drawing.Point(553, 11)
        Me.LabelDestination.Name = "LabelDestination"
        Me.LabelDestination.Size = New System.Drawing.Size(71, 12)
        Me.LabelDestination.TabIndex = 31
        Me.LabelDestination.Text = "Destination"
        '
        'LabelAdjustmentDated
        '
        Me.LabelAdjustmentDated.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelAdjustmentDated.Enabled = False
        Me.LabelAdjustmentDated.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelAdjustmentDated.Location = New System.Drawing.Point(483, 275)
        Me.LabelAdjustmentDated.Name = "LabelAdjustmentDated"
        Me.LabelAdjustmentDated.Size = New System.Drawing.Size(82, 30)
        Me.LabelAdjustmentDated.TabIndex = 32
        Me.LabelAdjustmentDated.Text = "Adjustment dated"
        '
        'TextBoxAdjustmentDated
        '
        Me.TextBoxAdjustmentDated.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxAdjustmentDated.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxAdjustmentDated.Enabled = False
        Me.TextBoxAdjustmentDated.Location = New System.Drawing.Point(524, 289)
        Me.TextBoxAdjustmentDated.Name = "TextBoxAdjustmentDated"
        Me.TextBoxAdjustmentDated.Size = New System.Drawing.Size(31, 19)
        Me.TextBoxAdjustmentDated.TabIndex = 33
        Me.TextBoxAdjustmentDated.TabStop = False
        Me.TextBoxAdjustmentDated.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBoxSizeChange
        '
        Me.PictureBoxSizeChange.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxSizeChange.Image = CType(resources.GetObject("PictureBoxSizeChange.Image"), System.Drawing.Image)
        Me.PictureBoxSizeChange.Location = New System.Drawing.Point(760, 305)
        Me.PictureBoxSizeChange.Name = "PictureBoxSizeChange"
        Me.PictureBoxSizeChange.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxSizeChange.TabIndex = 34
        Me.PictureBoxSizeChange.TabStop = False
        '
        'ComboBoxBankName
        '
        Me.ComboBoxBankName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxBankName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBoxBankName.FormattingEnabled = True
        Me.ComboBoxBankName.Location = New System.Drawing.Point(128, 289)
        Me.ComboBoxBankName.Name = "ComboBoxBankName"
        Me.ComboBoxBankName.Size = New System.Drawing.Size(217, 20)
        Me.ComboBoxBankName.TabIndex = 35
        Me.ComboBoxBankName.TabStop = False
        '
        'TextBoxBankName
        '
        Me.TextBoxBankName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBoxBankName.BackColor = System.Drawing.Color.White
        Me.TextBoxBankName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxBankName.ForeColor = System.Drawing.Color.Black
        Me.TextBoxBankName.Location = New System.Drawing.Point(128, 289)
        Me.TextBoxBankName.Multiline = True
        Me.TextBoxBankName.Name = "TextBoxBankName"
        Me.TextBoxBankName.Size = New System.Drawing.Size(201, 20)
        Me.TextBoxBankName.TabIndex = 36
        Me.TextBoxBankName.TabStop = False
        '
        'LabelBankSelect
        '
        Me.LabelBankSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelBankSelect.AutoSize = True
        Me.LabelBankSelect.Location = New System.Drawing.Point(128, 274)
        Me.LabelBankSelect.Name = "LabelBankSelect"
        Me.LabelBankSelect.Size = New System.Drawing.Size(71, 12)
        Me.LabelBankSelect.TabIndex = 37
        Me.LabelBankSelect.Text = "Bank select"
        '
        'TextBoxDestination9
        '
        Me.TextBoxDestination9.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDestination9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDestination9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDestination9.Location = New System.Drawing.Point(553, 251)
        Me.TextBoxDestination9.Name = "TextBoxDestination9"
        Me.TextBoxDestination9.Size = New System.Drawing.Size(210, 19)
        Me.TextBoxDestination9.TabIndex = 53
        Me.TextBoxDestination9.TabStop = False
        Me.TextBoxDestination9.Text = "TextBoxDestination9"
        '
        'TextBoxSource9
        '
        Me.TextBoxSource9.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxSource9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSource9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxSource9.Location = New System.Drawing.Point(337, 251)
        Me.TextBoxSource9.Name = "TextBoxSource9"
        Me.TextBoxSource9.Size = New System.Drawing.Size(210, 19)
        Me.TextBoxSource9.TabIndex = 52
        Me.TextBoxSource9.TabStop = False
        Me.TextBoxSource9.Text = "TextBoxSource9"
        '
        'TextBoxCommand9
        '
        Me.TextBoxCommand9.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxCommand9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxCommand9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCommand9.Location = New System.Drawing.Point(128, 249)
        Me.TextBoxCommand9.Name = "TextBoxCommand9"
        Me.TextBoxCommand9.Size = New System.Drawing.Size(200, 19)
        Me.TextBoxCommand9.TabIndex = 51
        Me.TextBoxCommand9.TabStop = False
        Me.TextBoxCommand9.Text = "TextBoxCommand9"
        '
        'CheckBoxName9
        '
        Me.CheckBoxName9.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxName9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxName9.Location = New System.Drawing.Point(22, 251)
        Me.CheckBoxName9.Name = "CheckBoxName9"
        Me.CheckBoxName9.Size = New System.Drawing.Size(102, 16)
        Me.CheckBoxName9.TabIndex = 50
        Me.CheckBoxName9.Text = "CheckBoxName9"
        Me.CheckBoxName9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxName9.UseVisualStyleBackColor = True
        '
        'TextBoxDestination8
        '
        Me.TextBoxDestination8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDestination8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDestination8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDestination8.Location = New System.Drawing.Point(553, 226)
        Me.TextBoxDestination8.Name = "TextBoxDestination8"
        Me.TextBoxDestination8.Size = New System.Drawing.Size(210, 19)
        Me.TextBoxDestination8.TabIndex = 49
        Me.TextBoxDestination8.TabStop = False
        Me.TextBoxDestination8.Text = "TextBoxDestination8"
        '
        'TextBoxSource8
        '
        Me.TextBoxSource8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxSource8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSource8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxSource8.Location = New System.Drawing.Point(337, 226)
        Me.TextBoxSource8.Name = "TextBoxSource8"
        Me.TextBoxSource8.Size = New System.Drawing.Size(210, 19)
        Me.TextBoxSource8.TabIndex = 48
        Me.TextBoxSource8.TabStop = False
        Me.TextBoxSource8.Text = "TextBoxSource8"
        '
        'TextBoxCommand8
        '
        Me.TextBoxCommand8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxCommand8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxCommand8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCommand8.Location = New System.Drawing.Point(128, 224)
        Me.TextBoxCommand8.Name = "TextBoxCommand8"
        Me.TextBoxCommand8.Size = New System.Drawing.Size(200, 19)
        Me.TextBoxCommand8.TabIndex = 47
        Me.TextBoxCommand8.TabStop = False
        Me.TextBoxCommand8.Text = "TextBoxCommand8"
        '
        'CheckBoxName8
        '
        Me.CheckBoxName8.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxName8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxName8.Location = New System.Drawing.Point(22, 226)
        Me.CheckBoxName8.Name = "CheckBoxName8"
        Me.CheckBoxName8.Size = New System.Drawing.Size(102, 16)
        Me.CheckBoxName8.TabIndex = 46
        Me.CheckBoxName8.Text = "CheckBoxName8"
        Me.CheckBoxName8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxName8.UseVisualStyleBackColor = True
        '
        'TextBoxDestination7
        '
        Me.TextBoxDestination7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDestination7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDestination7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDestination7.Location = New System.Drawing.Point(553, 201)
        Me.TextBoxDestination7.Name = "TextBoxDestination7"
        Me.TextBoxDestination7.Size = New System.Drawing.Size(210, 19)
        Me.TextBoxDestination7.TabIndex = 45
        Me.TextBoxDestination7.TabStop = False
        Me.TextBoxDestination7.Text = "TextBoxDestination7"
        '
        'TextBoxSource7
        '
        Me.TextBoxSource7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxSource7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSource7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxSource7.Location = New System.Drawing.Point(337, 201)
        Me.TextBoxSource7.Name = "TextBoxSource7"
        Me.TextBoxSource7.Size = New System.Drawing.Size(210, 19)
        Me.TextBoxSource7.TabIndex = 44
        Me.TextBoxSource7.TabStop = False
        Me.TextBoxSource7.Text = "TextBoxSource7"
        '
        'TextBoxCommand7
        '
        Me.TextBoxCommand7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxCommand7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxCommand7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCommand7.Location = New System.Drawing.Point(128, 199)
        Me.TextBoxCommand7.Name = "TextBoxCommand7"
        Me.TextBoxCommand7.Size = New System.Drawing.Size(200, 19)
        Me.TextBoxCommand7.TabIndex = 43
        Me.TextBoxCommand7.TabStop = False
        Me.TextBoxCommand7.Text = "TextBoxCommand7"
        '
        'CheckBoxName7
        '
        Me.CheckBoxName7.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxName7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxName7.Location = New System.Drawing.Point(22, 201)
        Me.CheckBoxName7.Name = "CheckBoxName7"
        Me.CheckBoxName7.Size = New System.Drawing.Size(102, 16)
        Me.CheckBoxName7.TabIndex = 42
        Me.CheckBoxName7.Text = "CheckBoxName7"
        Me.CheckBoxName7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxName7.UseVisualStyleBackColor = True
        '
        'TextBoxDestination6
        '
        Me.TextBoxDestination6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDestination6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDestination6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDestination6.Location = New System.Drawing.Point(553, 176)
        Me.TextBoxDestination6.Name = "TextBoxDestination6"
        Me.TextBoxDestination6.Size = New System.Drawing.Size(210, 19)
        Me.TextBoxDestination6.TabIndex = 41
        Me.TextBoxDestination6.TabStop = False
        Me.TextBoxDestination6.Text = "TextBoxDestination6"
        '
        'TextBoxSource6
        '
        Me.TextBoxSource6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxSource6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSource6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxSource6.Location = New System.Drawing.Point(337, 176)
        Me.TextBoxSource6.Name = "TextBoxSource6"
        Me.TextBoxSource6.Size = New System.Drawing.Size(210, 19)
        Me.TextBoxSource6.TabIndex = 40
        Me.TextBoxSource6.TabStop = False
        Me.TextBoxSource6.Text = "TextBoxSource6"
        '
        'TextBoxCommand6
        '
        Me.TextBoxCommand6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxCommand6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxCommand6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCommand6.Location = New System.Drawing.Point(128, 174)
        Me.TextBoxCommand6.Name = "TextBoxCommand6"
        Me.TextBoxCommand6.Size = New System.Drawing.Size(200, 19)
        Me.TextBoxCommand6.TabIndex = 39
        Me.TextBoxCommand6.TabStop = False
        Me.TextBoxCommand6.Text = "TextBoxCommand6"
        '
        'CheckBoxName6
        '
        Me.CheckBoxName6.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxName6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxName6.Location = New System.Drawing.Point(22, 176)
        Me.CheckBoxName6.Name = "CheckBoxName6"
        Me.CheckBoxName6.Size = New System.Drawing.Size(102, 16)
        Me.CheckBoxName6.TabIndex = 38
        Me.CheckBoxName6.Text = "CheckBoxName6"
        Me.CheckBoxName6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxName6.UseVisualStyleBackColor = True
        '
        'CheckBoxAutoHeight
        '
        Me.CheckBoxAutoHeight.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxAutoHeight.AutoSize = True
        Me.CheckBoxAutoHeight.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBoxAutoHeight.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxAutoHeight.Location = New System.Drawing.Point(21, 274)
        Me.CheckBoxAutoHeight.Name = "CheckBoxAutoHeight"
        Me.CheckBoxAutoHeight.Size = New System.Drawing.Size(90, 16)
        Me.CheckBoxAutoHeight.TabIndex = 54
        Me.CheckBoxAutoHeight.TabStop = False
        Me.CheckBoxAutoHeight.Text = "Auto height"
        Me.CheckBoxAutoHeight.UseVisualStyleBackColor = False
        '
        'LabelNo0
        '
        Me.LabelNo0.AutoSize = True
        Me.LabelNo0.Location = New System.Drawing.Point(4, 26)
        Me.LabelNo0.Name = "LabelNo0"
        Me.LabelNo0.Size = New System.Drawing.Size(17, 12)
        Me.LabelNo0.TabIndex = 55
        Me.LabelNo0.Text = "00"
        '
        'LabelNo1
        '
        Me.LabelNo1.AutoSize = True
        Me.LabelNo1.Location = New System.Drawing.Point(4, 50)
        Me.LabelNo1.Name = "LabelNo1"
        Me.LabelNo1.Size = New System.Drawing.Size(17, 12)
        Me.LabelNo1.TabIndex = 56
        Me.LabelNo1.Text = "00"
        '
        'LabelNo2
        '
        Me.LabelNo2.AutoSize = True
        Me.LabelNo2.Location = New System.Drawing.Point(4, 76)
        Me.LabelNo2.Name = "LabelNo2"
        Me.LabelNo2.Size = New System.Drawing.Size(17, 12)
        Me.LabelNo2.TabIndex = 57
        Me.LabelNo2.Text = "00"
        '
        'LabelNo3
        '
        Me.LabelNo3.AutoSize = True
        Me.LabelNo3.Location = New System.Drawing.Point(4, 101)
        Me.LabelNo3.Name = "LabelNo3"
        Me.LabelNo3.Size = New System.Drawing.Size(17, 12)
        Me.LabelNo3.TabIndex = 58
        Me.LabelNo3.Text = "00"
        '
        'LabelNo4
        '
        Me.LabelNo4.AutoSize = True
        Me.LabelNo4.Location = New System.Drawing.Point(4, 124)
        Me.LabelNo4.Name = "LabelNo4"
        Me.LabelNo4.Size = New System.Drawing.Size(17, 12)
        Me.LabelNo4.TabIndex = 59
        Me.LabelNo4.Text = "00"
        '
        'LabelNo5
        '
        Me.LabelNo5.AutoSize = True
        Me.LabelNo5.Location = New System.Drawing.Point(4, 151)
        Me.LabelNo5.Name = "LabelNo5"
        Me.LabelNo5.Size = New System.Drawing.Size(17, 12)
        Me.LabelNo5.TabIndex = 60
        Me.LabelNo5.Text = "00"
        '
        'LabelNo6
        '
        Me.LabelNo6.AutoSize = True
        Me.LabelNo6.Location = New System.Drawing.Point(4, 176)
        Me.LabelNo6.Name = "LabelNo6"
        Me.LabelNo6.Size = New System.Drawing.Size(17, 12)
        Me.LabelNo6.TabIndex = 62
        Me.LabelNo6.Text = "00"
        '
        'LabelNo7
        '
        Me.LabelNo7.AutoSize = True
        Me.LabelNo7.Location = New System.Drawing.Point(4, 199)
        Me.LabelNo7.Name = "LabelNo7"
        Me.LabelNo7.Size = New System.Drawing.Size(17, 12)
        Me.LabelNo7.TabIndex = 63
        Me.LabelNo7.Text = "00"
        '
        'LabelNo8
        '
        Me.LabelNo8.AutoSize = True
        Me.LabelNo8.Location = New System.Drawing.Point(4, 224)
        Me.LabelNo8.Name = "LabelNo8"
        Me.LabelNo8.Size = New System.Drawing.Size(17, 12)
        Me.LabelNo8.TabIndex = 64
        Me.LabelNo8.Text = "00"
        '
        'LabelNo9
        '
        Me.LabelNo9.AutoSize = True
        Me.LabelNo9.Location = New System.Drawing.Point(4, 251)
        Me.LabelNo9.Name = "LabelNo9"
        Me.LabelNo9.Size = New System.Drawing.Size(17, 12)
        Me.LabelNo9.TabIndex = 65
        Me.LabelNo9.Text = "00"
        '
        'LabelNo
        '
        Me.LabelNo.AutoSize = True
        Me.LabelNo.Location = New System.Drawing.Point(4, 9)
        Me.LabelNo.Name = "LabelNo"
        Me.LabelNo.Size = New System.Drawing.Size(23, 12)
        Me.LabelNo.TabIndex = 66
        Me.LabelNo.Text = "No."
        '
        'CheckBoxBeep
        '
        Me.CheckBoxBeep.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxBeep.AutoSize = True
        Me.CheckBoxBeep.Location = New System.Drawing.Point(359, 296)
        Me.CheckBoxBeep.Name = "CheckBoxBeep"
        Me.CheckBoxBeep.Size = New System.Drawing.Size(48, 16)
        Me.CheckBoxBeep.TabIndex = 67
        Me.CheckBoxBeep.Text = "Beep"
        Me.CheckBoxBeep.UseVisualStyleBackColor = True
        '
        'LabelLastDateTime
        '
        Me.LabelLastDateTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelLastDateTime.AutoSize = True
        Me.LabelLastDateTime.Location = New System.Drawing.Point(213, 275)
        Me.LabelLastDateTime.Name = "LabelLastDateTime"
        Me.LabelLastDateTime.Size = New System.Drawing.Size(119, 12)
        Me.LabelLastDateTime.TabIndex = 68
        Me.LabelLastDateTime.Text = "2017/03/30 19:32:00"
        Me.LabelLastDateTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ButtonLogView
        '
        Me.ButtonLogView.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonLogView.Enabled = False
        Me.ButtonLogView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonLogView.Location = New System.Drawing.Point(FormMainHeightMax, 274)
        Me.ButtonLogView.Name = "ButtonLogView"
        Me.ButtonLogView.Size = New System.Drawing.Size(96, 19)
        Me.ButtonLogView.TabIndex = 69
        Me.ButtonLogView.Text = "Logging view"
        Me.ButtonLogView.UseVisualStyleBackColor = True
        '
        'ButtonMin
        '
        Me.ButtonMin.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonMin.Location = New System.Drawing.Point(269, 4)
        Me.ButtonMin.Name = "ButtonMin"
        Me.ButtonMin.Size = New System.Drawing.Size(17, 16)
        Me.ButtonMin.TabIndex = 70
        Me.ButtonMin.Text = "←"
        Me.ButtonMin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonMin.UseVisualStyleBackColor = True
        '
        'ButtonMax
        '
        Me.ButtonMax.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonMax.Location = New System.Drawing.Point(290, 4)
        Me.ButtonMax.Name = "ButtonMax"
        Me.ButtonMax.Size = New System.Drawing.Size(17, 16)
        Me.ButtonMax.TabIndex = 71
        Me.ButtonMax.Text = "→"
        Me.ButtonMax.UseVisualStyleBackColor = True
        '
        'LabelAgencyFentevan
        '
        Me.LabelAgencyFentevan.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelAgencyFentevan.AutoSize = True
        Me.LabelAgencyFentevan.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAgencyFentevan.Location = New System.Drawing.Point(674, 2)
        Me.LabelAgencyFentevan.Name = "LabelAgencyFentevan"
        Me.LabelAgencyFentevan.Size = New System.Drawing.Size(91, 14)
        Me.LabelAgencyFentevan.TabIndex = 72
        Me.LabelAgencyFentevan.Text = "agency FENTEVAN"
        '
        'LabelCtrlView
        '
        Me.LabelCtrlView.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelCtrlView.AutoSize = True
        Me.LabelCtrlView.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelCtrlView.Location = New System.Drawing.Point(574, 308)
        Me.LabelCtrlView.Name = "LabelCtrlView"
        Me.LabelCtrlView.Size = New System.Drawing.Size(56, 11)
        Me.LabelCtrlView.TabIndex = 73
        Me.LabelCtrlView.Text = "Ctrl + View"
        '
        'FormMain
        '
        Me.AcceptButton = Me.ButtonClose
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonClose
        Me.ClientSize = New System.Drawing.Size(774, 319)
        Me.Controls.Add(Me.LabelCtrlView)
        Me.Controls.Add(Me.LabelAgencyFentevan)
        Me.Controls.Add(Me.ButtonMax)
        Me.Controls.Add(Me.ButtonMin)
        Me.Controls.Add(Me.ButtonLogView)
        Me.Controls.Add(Me.LabelLastDateTime)
        Me.Controls.Add(Me.CheckBoxBeep)
        Me.Controls.Add(Me.LabelNo)
        Me.Controls.Add(Me.LabelNo9)
        Me.Controls.Add(Me.LabelNo8)
        Me.Controls.Add(Me.LabelNo7)
        Me.Controls.Add(Me.LabelNo6)
        Me.Controls.Add(Me.LabelNo5)
        Me.Controls.Add(Me.LabelNo4)
        Me.Controls.Add(Me.LabelNo3)
        Me.Controls.Add(Me.LabelNo2)
        Me.Controls.Add(Me.LabelNo1)
        Me.Controls.Add(Me.LabelNo0)
        Me.Controls.Add(Me.CheckBoxAutoHeight)
        Me.Controls.Add(Me.LabelBankSelect)
        Me.Controls.Add(Me.TextBoxBankName)
        Me.Controls.Add(Me.ComboBoxBankName)
        Me.Controls.Add(Me.TextBoxAdjustmentDated)
        Me.Controls.Add(Me.LabelAdjustmentDated)
        Me.Controls.Add(Me.CheckBoxAutoClose)
        Me.Controls.Add(Me.ButtonSetting)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonRun)
        Me.Controls.Add(Me.TextBoxDestination9)
        Me.Controls.Add(Me.TextBoxSource9)
        Me.Controls.Add(Me.TextBoxCommand9)
        Me.Controls.Add(Me.CheckBoxName9)
        Me.Controls.Add(Me.TextBoxDestination8)
        Me.Controls.Add(Me.TextBoxSource8)
        Me.Controls.Add(Me.TextBoxCommand8)
        Me.Controls.Add(Me.CheckBoxName8)
        Me.Controls.Add(Me.TextBoxDestination7)
        Me.Controls.Add(Me.TextBoxSource7)
        Me.Controls.Add(Me.TextBoxCommand7)
        Me.Controls.Add(Me.CheckBoxName7)
        Me.Controls.Add(Me.TextBoxDestination6)
        Me.Controls.Add(Me.TextBoxSource6)
        Me.Controls.Add(Me.TextBoxCommand6)
        Me.Controls.Add(Me.CheckBoxName6)
        Me.Controls.Add(Me.LabelDestination)
        Me.Controls.Add(Me.LabelSource)
        Me.Controls.Add(Me.LabelCommandAndParameter)
        Me.Controls.Add(Me.LabelName)
        Me.Controls.Add(Me.TextBoxDestination5)
        Me.Controls.Add(Me.TextBoxSource5)
        Me.Controls.Add(Me.TextBoxCommand5)
        Me.Controls.Add(Me.CheckBoxName5)
        Me.Controls.Add(Me.TextBoxDestination4)
        Me.Controls.Add(Me.TextBoxSource4)
        Me.Controls.Add(Me.TextBoxCommand4)
        Me.Controls.Add(Me.CheckBoxName4)
        Me.Controls.Add(Me.TextBoxDestination0)
        Me.Controls.Add(Me.TextBoxSource0)
        Me.Controls.Add(Me.TextBoxCommand0)
        Me.Controls.Add(Me.CheckBoxName0)
        Me.Controls.Add(Me.TextBoxDestination3)
        Me.Controls.Add(Me.TextBoxSource3)
        Me.Controls.Add(Me.TextBoxCommand3)
        Me.Controls.Add(Me.CheckBoxName3)
        Me.Controls.Add(Me.TextBoxDestination2)
        Me.Controls.Add(Me.TextBoxSource2)
        Me.Controls.Add(Me.TextBoxCommand2)
        Me.Controls.Add(Me.CheckBoxName2)
        Me.Controls.Add(Me.TextBoxDestination1)
        Me.Controls.Add(Me.TextBoxSource1)
        Me.Controls.Add(Me.TextBoxCommand1)
        Me.Controls.Add(Me.CheckBoxName1)
        Me.Controls.Add(Me.PictureBoxSizeChange)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(FormMainWidthMax, FormMainHeightMax)
        Me.MinimumSize = New System.Drawing.Size(FormMainWidthMin, 133)
        Me.Name = "FormMain"
        Me.Text = "FolderCopy  Ver x.xx"
        CType(Me.PictureBoxSizeChange, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
