<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMain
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

    Friend WithEvents ButtonRun As System.Windows.Forms.Button
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents ButtonSetting As System.Windows.Forms.Button
    Friend WithEvents CheckBoxName1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxCommand1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSource1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDestination1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDestination2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSource2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCommand2 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxName2 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxDestination3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSource3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCommand3 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxName3 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxDestination0 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSource0 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCommand0 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxName0 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAutoClose As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxDestination4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSource4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCommand4 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxName4 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxDestination5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSource5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCommand5 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxName5 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelName As System.Windows.Forms.Label
    Friend WithEvents LabelCommandAndParameter As System.Windows.Forms.Label
    Friend WithEvents LabelSource As System.Windows.Forms.Label
    Friend WithEvents LabelDestination As System.Windows.Forms.Label
    Friend WithEvents LabelAdjustmentDated As System.Windows.Forms.Label
    Friend WithEvents TextBoxAdjustmentDated As System.Windows.Forms.TextBox
    Friend WithEvents PictureBoxSizeChange As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBoxBankName As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxBankName As System.Windows.Forms.TextBox
    Friend WithEvents LabelBankSelect As System.Windows.Forms.Label
    Friend WithEvents TextBoxDestination9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSource9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCommand9 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxName9 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxDestination8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSource8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCommand8 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxName8 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxDestination7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSource7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCommand7 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxName7 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxDestination6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSource6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCommand6 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxName6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAutoHeight As System.Windows.Forms.CheckBox
    Friend WithEvents LabelNo0 As System.Windows.Forms.Label
    Friend WithEvents LabelNo1 As System.Windows.Forms.Label
    Friend WithEvents LabelNo2 As System.Windows.Forms.Label
    Friend WithEvents LabelNo3 As System.Windows.Forms.Label
    Friend WithEvents LabelNo4 As System.Windows.Forms.Label
    Friend WithEvents LabelNo5 As System.Windows.Forms.Label
    Friend WithEvents LabelNo6 As System.Windows.Forms.Label
    Friend WithEvents LabelNo7 As System.Windows.Forms.Label
    Friend WithEvents LabelNo8 As System.Windows.Forms.Label
    Friend WithEvents LabelNo9 As System.Windows.Forms.Label
    Friend WithEvents LabelNo As System.Windows.Forms.Label
    Friend WithEvents CheckBoxBeep As System.Windows.Forms.CheckBox
    Friend WithEvents LabelLastDateTime As System.Windows.Forms.Label
    Friend WithEvents ButtonLogView As System.Windows.Forms.Button
    Friend WithEvents ButtonMin As System.Windows.Forms.Button
    Friend WithEvents ButtonMax As System.Windows.Forms.Button
    Friend WithEvents LabelAgencyFentevan As System.Windows.Forms.Label
    Friend WithEvents LabelCtrlView As System.Windows.Forms.Label

End Class
