Partial Class FormMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents RadioButtonNon As RadioButton
    Friend WithEvents ButtonSetting As Button
    Friend WithEvents LabelAlpha2 As Label
    Friend WithEvents TextBoxAlpha2 As TextBox
    Friend WithEvents TextBoxRed2 As TextBox
    Friend WithEvents TextBoxGreen2 As TextBox
    Friend WithEvents TextBoxBlue2 As TextBox
    Friend WithEvents LabelRed2 As Label
    Friend WithEvents LabelGreen2 As Label
    Friend WithEvents LabelBlue2 As Label
    Friend WithEvents Button03on As Button
End Class
