''' <summary>
''' IxveRia's part of the settings screen that it shares with AsColorBlender: the form-name list
''' that FormMain's ButtonSetting_Click fills, and the Guide button that hides this screen and
''' shows FormGuide, whose Return comes back here.
''' </summary>
Partial Public Class FormSetting

    Friend WithEvents ComboBoxFormName As ComboBox
    Friend WithEvents ButtonGuide As Button

    Public Sub New()
        InitializeComponent()

        ' Both sit left of Save on the bottom row and follow it when the form is resized.
        ComboBoxFormName = New ComboBox With {.Name = "ComboBoxFormName", .DropDownStyle = ComboBoxStyle.DropDownList,
                                              .Anchor = AnchorStyles.Bottom Or AnchorStyles.Left,
                                              .Bounds = New Rectangle(12, ButtonSave.Top + 5, 120, 20)}
        ButtonGuide = New Button With {.Name = "ButtonGuide", .Text = "Guide",
                                       .Anchor = AnchorStyles.Bottom Or AnchorStyles.Left,
                                       .Bounds = New Rectangle(138, ButtonSave.Top, ButtonSave.Width, ButtonSave.Height)}
        Controls.Add(ComboBoxFormName)
        Controls.Add(ButtonGuide)

        AddHandler ComboBoxFormName.SelectedIndexChanged, AddressOf ComboBoxFormName_SelectedIndexChanged
        AddHandler ButtonGuide.Click, AddressOf ButtonGuide_Click
        AddHandler ButtonGuide.Click, Sub() FormGuide.Show()
    End Sub

End Class
