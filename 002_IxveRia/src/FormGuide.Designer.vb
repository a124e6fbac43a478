<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormGuide
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormGuide))
        Me.TextBoxGuide = New System.Windows.Forms.TextBox()
        Me.ButtonEnd = New System.Windows.Forms.Button()
        Me.ButtonReturn = New System.Windows.Forms.Button()
        Me.ButtonManual = New System.Windows.Forms.Button()
        Me.ButtonManualXls = New System.Windows.Forms.Button()
        Me.PictureBoxSizeChange = New System.Windows.Forms.PictureBox()
        Me.ButtonExplorer = New System.Windows.Forms.Button()
        Me.ButtonExecution = New System.Windows.Forms.Button()
        CType(Me.PictureBoxSizeChange, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBoxGuide
        '
        Me.TextBoxGuide.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxGuide.Location = New System.Drawing.Point(12, 12)
        Me.TextBoxGuide.Multiline = True
        Me.TextBoxGuide.Name = "TextBoxGuide"
        Me.TextBoxGuide.Size = New System.Drawing.Size(460, 401)
        Me.TextBoxGuide.TabIndex = 1
        Me.TextBoxGuide.Text = "TextBoxGuide"
        '
        'ButtonEnd
        '
        Me.ButtonEnd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonEnd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonEnd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEnd.Location = New System.Drawing.Point(412, 419)
        Me.ButtonEnd.Name = "ButtonEnd"
        Me.ButtonEnd.Size = New System.Drawing.Size(60, 30)
        Me.ButtonEnd.TabIndex = 7
        Me.ButtonEnd.Text = "End"
        Me.ButtonEnd.UseVisualStyleBackColor = True
        '
        'ButtonReturn
        '
        Me.ButtonReturn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonReturn.BackColor = System.Drawing.Color.SkyBlue
        Me.ButtonReturn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonReturn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonReturn.Location = New System.Drawing.Point(346, 419)
        Me.ButtonReturn.Name = "ButtonReturn"
        Me.ButtonReturn.Size = New System.Drawing.Size(60, 30)
        Me.ButtonReturn.TabIndex = 6
        Me.ButtonReturn.Text = "Return"
        Me.ButtonReturn.UseVisualStyleBackColor = False
        '
        'ButtonManual
        '
        Me.ButtonManual.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonManual.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonManual.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonManual.Location = New System.Drawing.Point(280, 419)
        Me.ButtonManual.Name = "ButtonManual"
        Me.ButtonManual.Size = New System.Drawing.Size(60, 30)
        Me.ButtonManual.TabIndex = 32
        Me.ButtonManual.Text = "Manual"
        Me.ButtonManual.UseVisualStyleBackColor = True
        '
        'ButtonManualXls
        '
        Me.ButtonManualXls.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonManualXls.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonManualXls.Enabled = False
        Me.ButtonManualXls.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonManualXls.Location = New System.Drawing.Point(162, 419)
        Me.ButtonManualXls.Name = "ButtonManualXls"
        Me.ButtonManualXls.Size = New System.Drawing.Size(78, 30)
        Me.ButtonManualXls.TabIndex = 36
        Me.ButtonManualXls.Text = "Manual.xls"
        Me.ButtonManualXls.UseVisualStyleBackColor = True
        '
        'PictureBoxSizeChange
        '
        Me.PictureBoxSizeChange.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxSizeChange.Image = CType(resources.GetObject("PictureBoxSizeChange.Image"), System.Drawing.Image)
        Me.PictureBoxSizeChange.Location = New System.Drawing.Point(470, 447)
        Me.PictureBoxSizeChange.Name = "PictureBoxSizeChange"
        Me.PictureBoxSizeChange.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxSizeChange.TabIndex = 37
        Me.PictureBoxSizeChange.TabStop = False
        '
        'ButtonExplorer
        '
        Me.ButtonExplorer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonExplorer.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonExplorer.Location = New System.Drawing.Point(90, 419)
        Me.ButtonExplorer.Name = "ButtonExplorer"
        Me.ButtonExplorer.Size = New System.Drawing.Size(66, 30)
        Me.ButtonExplorer.TabIndex = 68
        Me.ButtonExplorer.Text = "Explorer"
        Me.ButtonExplorer.UseVisualStyleBackColor = True
        '
        'ButtonExecution
        '
        Me.ButtonExecution.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonExecution.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonExecution.Location = New System.Drawing.Point(12, 419)
        Me.ButtonExecution.Name = "ButtonExecution"
        Me.ButtonExecution.Size = New System.Drawing.Size(72, 30)
        Me.ButtonExecution.TabIndex = 69
        Me.ButtonExecution.Text = "Execution"
        Me.ButtonExecution.UseVisualStyleBackColor = True
        '
        'FormGuide
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 461)
        Me.Controls.Add(Me.ButtonExecution)
        Me.Controls.Add(Me.ButtonExplorer)
        Me.Controls.Add(Me.ButtonManualXls)
        Me.Controls.Add(Me.ButtonManual)
        Me.Controls.Add(Me.ButtonEnd)
        Me.Controls.Add(Me.ButtonReturn)
        Me.Controls.Add(Me.TextBoxGuide)
        Me.Controls.Add(Me.PictureBoxSizeChange)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1280, 800)
        Me.MinimumSize = New System.Drawing.Size(500, 500)
        Me.Name = "FormGuide"
        Me.Text = "[ Guide 0.17 ]"
        CType(Me.PictureBoxSizeChange, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxGuide As Windows.Forms.TextBox
    Friend WithEvents ButtonEnd As Windows.Forms.Button
    Friend WithEvents ButtonReturn As Windows.Forms.Button
    Friend WithEvents ButtonManual As Windows.Forms.Button
    Friend WithEvents ButtonManualXls As Windows.Forms.Button
    Friend WithEvents PictureBoxSizeChange As Windows.Forms.PictureBox
    Friend WithEvents ButtonExplorer As Windows.Forms.Button
    Friend WithEvents ButtonExecution As Windows.Forms.Button
End Class
