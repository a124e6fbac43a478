' Draws a 16 by 16 grid of colour swatches in which two chosen RGB channels vary along the X and Y
' axes and the third stays fixed, and lets the user pick a swatch as the colour for sample
' buttons. The axis buttons set the shared ColorNameX, ColorNameY and ColorNameZ fields, store the
' choice in My.Settings, then call PictureColorUpdate, which reads ColorBaseX, ColorBaseY,
' ColorStep and the Z and alpha bases to fill PictureBoxArray. Clicking a swatch rebuilds its
' colour from the axis labels and TextBoxZ, copies it to the clipboard and, depending on the radio
' buttons, stores it as the On or Off sample colour. The remaining routines size the form for each
' radio choice, reapply the saved On and Off colours to the eight sample buttons of each array,
' and load button images from ImagePathName.
Option Explicit On

Imports System.Math
Imports System.Single
Imports Microsoft.VisualBasic 'Val()を使用するため
Imports System.Configuration
Imports System.IO
Imports System.Reflection

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Labels both axes, then fills the 256 swatches row by row, so the swatch for column IndexX
    ''' and row IndexY lands at PictureBoxArray index IndexY * 16 + IndexX. ColorNameX &amp;
    ''' ColorNameY picks which of red, green and blue each axis drives, and the remaining channel
    ''' takes ColorZ.
    ''' </summary>
    Sub PictureColorUpdate(ByVal CallModule As String)

        Dim ThisMethodName As String = Reflection.MethodBase.GetCurrentMethod.Name
        Dim ThisSubName As String = ThisFormName & "." & ThisMethodName

        Dim ColorX As Integer = 0
        Dim ColorY As Integer = 0
        ' The fixed third channel value. It is written to TextBoxZ at the end, and the swatch
        ' click handler reads it back from there.
        Dim ColorZ As Integer = ColorBaseZ + ColorBaseZs
        Dim ColorR As Integer = 0
        Dim ColorG As Integer = 0
        Dim ColorB As Integer = 0
        Dim IndexX As Integer = 0
        Dim IndexY As Integer = 0
        Dim IndexP As Integer = -1 'First index is 0.

        ' An axis step is shown only while its value stays within 255. For example, ColorBaseX =
        ' 128 and ColorStep = 16 give 128 to 240 for indexes 0 to 7; index 8 would be 256, so from
        ' there the label is blanked and the button disabled. The button caption is IndexX * 16
        ' whatever the step.
        For IndexX = 0 To 15
            If ColorBaseX + IndexX * ColorStep <= 255 Then
                LabelArrayX(IndexX).Text = ColorBaseX + IndexX * ColorStep
                ButtonArrayX(IndexX).Enabled = True
                ButtonArrayX(IndexX).Text = IndexX * 16
            Else
                LabelArrayX(IndexX).Text = ""
                ButtonArrayX(IndexX).Enabled = False
                ButtonArrayX(IndexX).Text = ""
            End If
        Next

        ' Same 255 rule for the Y axis labels and buttons.
        Dim IndexLabelY As Integer = 0
        For IndexLabelY = 0 To 15
            If ColorBaseY + IndexLabelY * ColorStep <= 255 Then
                LabelArrayY(IndexLabelY).Text = ColorBaseY + IndexLabelY * ColorStep
                ButtonArrayY(IndexLabelY).Enabled = True
                ButtonArrayY(IndexLabelY).Text = IndexLabelY * 16
            Else
                LabelArrayY(IndexLabelY).Text = ""
                ButtonArrayY(IndexLabelY).Enabled = False
                ButtonArrayY(IndexLabelY).Text = ""
            End If
        Next

        For IndexY = 0 To 15
            ColorY = ColorBaseY + IndexY * ColorStep
            For IndexX = 0 To 15
                ColorX = ColorBaseX + IndexX * ColorStep
                ' The joined axis names choose the channel mapping; for example "GreenRed" sends
                ' the X value to green, the Y value to red and ColorZ to blue. Any other pair,
                ' such as the same colour on both axes, shows a message and End stops the whole
                ' application.
                Select Case ColorNameX & ColorNameY
                    Case "RedBlue"
                        ColorR = ColorX
                        ColorB = ColorY
                        ColorG = ColorZ
                    Case "RedGreen"
                        ColorR = ColorX
                        ColorB = ColorZ
                        ColorG = ColorY
                    Case "BlueRed"
                        ColorR = ColorY
                        ColorB = ColorX
                        ColorG = ColorZ
                    Case "BlueGreen"
                        ColorR = ColorZ
                        ColorB = ColorX
                        ColorG = ColorY
                    Case "GreenRed"
                        ColorR = ColorY
                        ColorB = ColorZ
                        ColorG = ColorX
                    Case "GreenBlue"
                        ColorR = ColorZ
                        ColorB = ColorY
                        ColorG = ColorX
                    Case Else
                        MsgBox("Color error!")
                        End
                End Select
                IndexP = IndexP + 1
                ' Cells past 255 on either axis, or any cell when ColorZ is above 255, are painted
                ' opaque white instead of being passed to FromArgb.
                If (ColorR > 255 Or ColorG > 255 Or ColorB > 255) Then
                    PictureBoxArray(IndexP).BackColor = Color.FromArgb(255, 255, 255)
                Else
                    ' The alpha sum must stay within 0 to 255, or FromArgb throws
                    ' ArgumentException.
                    PictureBoxArray(IndexP).BackColor = Color.FromArgb(ColorBaseA + ColorBaseAs, ColorR, ColorG, ColorB)
                End If
            Next
        Next

        TextBoxZ.Text = ColorZ

    End Sub

#Region "Window Event"

    ''' <summary>
    ''' Makes red the X-axis colour: the red Y button is greyed and disabled, and the fixed channel
    ''' becomes whichever of blue or green Y does not use. If Y is already red, ColorNameZ is left
    ''' as it was.
    ''' </summary>
    Private Sub ButtonXRed_Click(sender As Object, e As EventArgs) Handles ButtonXRed.Click

        ' ThisSubName joins ThisFormName with this method's name, found by reflection, and is
        ' passed as CallModule to PictureColorUpdate.
        Dim ThisMethodName As String = Reflection.MethodBase.GetCurrentMethod.Name
        Dim ThisSubName As String = ThisFormName & "." & ThisMethodName

        ColorNameX = "Red"
        My.Settings("LastColorX") = ColorNameX
        ButtonYRed.BackColor = Color.LightGray
        ButtonYRed.Enabled = False
        ButtonYBlue.BackColor = Color.Blue
        ButtonYBlue.Enabled = True
        ButtonYGreen.BackColor = Color.Lime
        ButtonYGreen.Enabled = True
        Select Case ColorNameY
            Case "Red"
            Case "Blue"
                ColorNameZ = "Green"
            Case "Green"
                ColorNameZ = "Blue"
        End Select

        ' The X buttons are tinted by their current Enabled state, as last set, for instance by
        ' PictureColorUpdate; the grid itself is redrawn only after this loop.
        Dim IndexX As Integer = 0
        For IndexX = 0 To 15
            If ButtonArrayX(IndexX).Enabled Then
                ButtonArrayX(IndexX).ForeColor = Color.White
                ButtonArrayX(IndexX).BackColor = Color.Red
            Else
                ButtonArrayX(IndexX).ForeColor = Color.Black
                ButtonArrayX(IndexX).BackColor = Color.FromKnownColor(KnownColor.Control)
            End If
        Next

        ' PerformClick runs the Click handlers of the two Z buttons before the grid is redrawn, so
        ' whatever they change is in place when PictureColorUpdate reads it.
        ButtonZ000.PerformClick()
        ButtonZ00.PerformClick()

        PictureColorUpdate(ThisSubName)

        ' Moves focus to the close button, away from the button just clicked.
        ButtonClose.Select()

    End Sub

    ''' <summary>
    ''' Same sequence as the red X handler with blue: the blue Y button is disabled and ColorNameZ
    ''' becomes green or red, whichever Y does not use.
    ''' </summary>
    Private Sub ButtonXBlue_Click(sender As Object, e As EventArgs) Handles ButtonXBlue.Click

        Dim ThisMethodName As String = Reflection.MethodBase.GetCurrentMethod.Name
        Dim ThisSubName As String = ThisFormName & "." & ThisMethodName

        ColorNameX = "Blue"
        My.Settings("LastColorX") = ColorNameX
        ButtonYRed.BackColor = Color.Red
        ButtonYRed.Enabled = True
        ButtonYBlue.BackColor = Color.LightGray
        ButtonYBlue.Enabled = False
        ButtonYGreen.BackColor = Color.Lime
        ButtonYGreen.Enabled = True
        Select Case ColorNameY
            Case "Red"
                ColorNameZ = "Green"
            Case "Blue"
            Case "Green"
                ColorNameZ = "Red"
        End Select

        Dim IndexX As Integer = 0
        For IndexX = 0 To 15
            If ButtonArrayX(IndexX).Enabled Then
                ButtonArrayX(IndexX).ForeColor = Color.White
                ButtonArrayX(IndexX).BackColor = Color.Blue
            Else
                ButtonArrayX(IndexX).ForeColor = Color.Black
                ButtonArrayX(IndexX).BackColor = Color.FromKnownColor(KnownColor.Control)
            End If
        Next

        ButtonZ000.PerformClick()
        ButtonZ00.PerformClick()

        PictureColorUpdate(ThisSubName)

        ButtonClose.Select()

    End Sub

    ''' <summary>
    ''' Green version of the X handler. Its enabled X buttons get black text on lime, where the red
    ''' and blue handlers use white text.
    ''' </summary>
    Private Sub ButtonXGreen_Click(sender As Object, e As EventArgs) Handles ButtonXGreen.Click

        Dim ThisMethodName As String = Reflection.MethodBase.GetCurrentMethod.Name
        Dim ThisSubName As String = ThisFormName & "." & ThisMethodName

        ColorNameX = "Green"
        My.Settings("LastColorX") = ColorNameX
        ButtonYRed.BackColor = Color.Red
        ButtonYRed.Enabled = True
        ButtonYBlue.BackColor = Color.Blue
        ButtonYBlue.Enabled = True
        ButtonYGreen.BackColor = Color.LightGray
        ButtonYGreen.Enabled = False
        Select Case ColorNameY
            Case "Red"
                ColorNameZ = "Blue"
            Case "Blue"
                ColorNameZ = "Red"
            Case "Green"
        End Select

        Dim IndexX As Integer = 0
        For IndexX = 0 To 15
            If ButtonArrayX(IndexX).Enabled Then
                ButtonArrayX(IndexX).ForeColor = Color.Black
                ButtonArrayX(IndexX).BackColor = Color.Lime
            Else
                ButtonArrayX(IndexX).ForeColor = Color.Black
                ButtonArrayX(IndexX).BackColor = Color.FromKnownColor(KnownColor.Control)
            End If
        Next

        ButtonZ000.PerformClick()
        ButtonZ00.PerformClick()

        PictureColorUpdate(ThisSubName)

        ButtonClose.Select()

    End Sub

    ''' <summary>
    ''' Mirror of the X handlers for the Y axis: red is disabled on the X side, ColorNameZ becomes
    ''' the colour X does not use, and the Y buttons are tinted.
    ''' </summary>
    Private Sub ButtonYRed_Click(sender As Object, e As EventArgs) Handles ButtonYRed.Click

        Dim ThisMethodName As String = Reflection.MethodBase.GetCurrentMethod.Name
        Dim ThisSubName As String = ThisFormName & "." & ThisMethodName

        ColorNameY = "Red"
        My.Settings("LastColorY") = ColorNameY
        ButtonXRed.BackColor = Color.LightGray
        ButtonXRed.Enabled = False
        ButtonXBlue.BackColor = Color.Blue
        ButtonXBlue.Enabled = True
        ButtonXGreen.BackColor = Color.Lime
        ButtonXGreen.Enabled = True
        Select Case ColorNameX
            Case "Red"
            Case "Blue"
                ColorNameZ = "Green"
            Case "Green"
                ColorNameZ = "Blue"
        End Select

        Dim IndexY As Integer = 0
        For IndexY = 0 To 15
            If ButtonArrayY(IndexY).Enabled Then
                ButtonArrayY(IndexY).ForeColor = Color.White
                ButtonArrayY(IndexY).BackColor = Color.Red
            Else
                ButtonArrayY(IndexY).ForeColor = Color.Black
                ButtonArrayY(IndexY).BackColor = Color.FromKnownColor(KnownColor.Control)
            End If
        Next

        ButtonZ000.PerformClick()
        ButtonZ00.PerformClick()

        PictureColorUpdate(ThisSubName)

        ButtonClose.Select()

    End Sub

    ''' <summary>
    ''' Blue version of the Y handler; the blue X button is disabled and ColorNameZ becomes green or
    ''' red.
    ''' </summary>
    Private Sub ButtonYBlue_Click(sender As Object, e As EventArgs) Handles ButtonYBlue.Click

        Dim ThisMethodName As String = Reflection.MethodBase.GetCurrentMethod.Name
        Dim ThisSubName As String = ThisFormName & "." & ThisMethodName

        ColorNameY = "Blue"
        My.Settings("LastColorY") = ColorNameY
        ButtonXRed.BackColor = Color.Red
        ButtonXRed.Enabled = True
        ButtonXBlue.BackColor = Color.LightGray
        ButtonXBlue.Enabled = False
        ButtonXGreen.BackColor = Color.Lime
        ButtonXGreen.Enabled = True
        Select Case ColorNameX
            Case "Red"
                ColorNameZ = "Green"
            Case "Blue"
            Case "Green"
                ColorNameZ = "Red"
        End Select

        Dim IndexY As Integer = 0
        For IndexY = 0 To 15
            If ButtonArrayY(IndexY).Enabled Then
                ButtonArrayY(IndexY).ForeColor = Color.White
                ButtonArrayY(IndexY).BackColor = Color.Blue
            Else
                ButtonArrayY(IndexY).ForeColor = Color.Black
                ButtonArrayY(IndexY).BackColor = Color.FromKnownColor(KnownColor.Control)
            End If
        Next

        ButtonZ000.PerformClick()
        ButtonZ00.PerformClick()

        PictureColorUpdate(ThisSubName)

        ButtonClose.Select()

    End Sub

    ''' <summary>
    ''' Green version of the Y handler, tinting enabled Y buttons lime with black text.
    ''' </summary>
    Private Sub ButtonYGreen_Click(sender As Object, e As EventArgs) Handles ButtonYGreen.Click

        Dim ThisMethodName As String = Reflection.MethodBase.GetCurrentMethod.Name
        Dim ThisSubName As String = ThisFormName & "." & ThisMethodName

        ColorNameY = "Green"
        My.Settings("LastColorY") = ColorNameY
        ButtonXRed.BackColor = Color.Red
        ButtonXRed.Enabled = True
        ButtonXBlue.BackColor = Color.Blue
        ButtonXBlue.Enabled = True
        ButtonXGreen.BackColor = Color.LightGray
        ButtonXGreen.Enabled = False
        Select Case ColorNameX
            Case "Red"
                ColorNameZ = "Blue"
            Case "Blue"
                ColorNameZ = "Red"
            Case "Green"
        End Select

        Dim IndexY As Integer = 0
        For IndexY = 0 To 15
            If ButtonArrayY(IndexY).Enabled Then
                ButtonArrayY(IndexY).ForeColor = Color.Black
                ButtonArrayY(IndexY).BackColor = Color.Lime
            Else
                ButtonArrayY(IndexY).ForeColor = Color.Black
                ButtonArrayY(IndexY).BackColor = Color.FromKnownColor(KnownColor.Control)
            End If
        Next

        ButtonZ000.PerformClick()
        ButtonZ00.PerformClick()

        PictureColorUpdate(ThisSubName)

        ButtonClose.Select()

    End Sub

    ''' <summary>
    ''' Val reads the leading number of the combo text, so "32" gives 32 and text that does not
    ''' start with a digit gives 0. The parsed number is shown in TextBoxStep and read back from
    ''' there as ColorStep before the grid is redrawn. A step of 0 gives every column and row the
    ''' base value, so all swatches share one colour.
    ''' </summary>
    Private Sub ComboBoxStep_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxStep.SelectedIndexChanged

        Dim ThisMethodName As String = Reflection.MethodBase.GetCurrentMethod.Name
        Dim ThisSubName As String = ThisFormName & "." & ThisMethodName

        TextBoxStep.Text = Val(ComboBoxStep.Text)

        ColorStep = Val(TextBoxStep.Text)
        Call PictureColorUpdate(ThisSubName)

        ButtonClose.Select()

    End Sub

    ''' <summary>
    ''' Finds the clicked swatch by comparing sender with each PictureBoxArray entry, then rebuilds
    ''' its colour from the on-screen axis labels and TextBoxZ rather than from the swatch's
    ''' BackColor.
    ''' </summary>
    Private Sub PictureBoxSelect_Click(sender As Object, e As EventArgs) Handles PictureBox0101.Click

        Dim ThisMethodName As String = Reflection.MethodBase.GetCurrentMethod.Name
        Dim ThisSubName As String = ThisFormName & "." & ThisMethodName

        Dim IndexP As Integer = 0
        For IndexP = 0 To PictureBoxArray.Length - 1
            If PictureBoxArray(IndexP).Equals(sender) Then
                ' Index to grid position: the column is IndexP Mod 16 and the row is Int(IndexP /
                ' 16); index 37 gives column 5 and row 2, the same layout PictureColorUpdate
                ' fills.
                Dim ColorX As Integer = LabelArrayX(IndexP Mod 16).Text
                Dim ColorY As Integer = LabelArrayY(Int(IndexP / 16)).Text
                Dim ColorZ As Integer = TextBoxZ.Text
                ' Alpha is taken from TextBoxAlpha, whereas the grid was painted with ColorBaseA +
                ' ColorBaseAs.
                Dim ColorAlpha As Integer = TextBoxAlpha.Text
                Dim ColorR As Integer = 0
                Dim ColorG As Integer = 0
                Dim ColorB As Integer = 0
                ' Same axis-to-channel mapping as PictureColorUpdate; the two must change together
                ' or the picked values will not match the swatch that was clicked.
                Select Case ColorNameX & ColorNameY
                    Case "RedBlue"
                        ColorR = ColorX
                        ColorB = ColorY
                        ColorG = ColorZ
                    Case "RedGreen"
                        ColorR = ColorX
                        ColorB = ColorZ
                        ColorG = ColorY
                    Case "BlueRed"
                        ColorR = ColorY
                        ColorB = ColorX
                        ColorG = ColorZ
                    Case "BlueGreen"
                        ColorR = ColorZ
                        ColorB = ColorX
                        ColorG = ColorY
                    Case "GreenRed"
                        ColorR = ColorY
                        ColorB = ColorZ
                        ColorG = ColorX
                    Case "GreenBlue"
                        ColorR = ColorZ
                        ColorB = ColorY
                        ColorG = ColorX
                    Case Else
                        MsgBox("Color error!")
                        End
                End Select
                TextBoxAlpha2.Text = ColorAlpha
                TextBoxRed2.Text = ColorR
                TextBoxGreen2.Text = ColorG
                TextBoxBlue2.Text = ColorB
                ' The clipboard gets the four numbers as "alpha,red,green,blue", for example
                ' "255,64,0,128".
                Clipboard.SetText(ColorAlpha & "," & ColorR & "," & ColorG & "," & ColorB)

                Dim IndexB As Integer = 0
                ' Select Case True runs the branch of the first checked radio button; with Non
                ' checked the colour is only shown and copied, not stored.
                Select Case True
                    Case RadioButtonNon.Checked
                    Case RadioButtonOn.Checked
                        ' The On colour is saved in My.Settings, echoed in the On text boxes and
                        ' applied to all eight On sample buttons; the Off branch does the same for
                        ' the Off settings and buttons.
                        My.Settings("ColorOnAlpha") = ColorAlpha
                        My.Settings("ColorOnRed") = ColorR
                        My.Settings("ColorOnGreen") = ColorG
                        My.Settings("ColorOnBlue") = ColorB
                        TextBoxOnAlpha.Text = ColorAlpha
                        TextBoxOnRed.Text = ColorR
                        TextBoxOnGreen.Text = ColorG
                        TextBoxOnBlue.Text = ColorB
                        For IndexB = 0 To 7
                            ButtonSampleOnArray(IndexB).BackColor = Color.FromArgb(ColorAlpha, ColorR, ColorG, ColorB)
                        Next
                    Case RadioButtonOff.Checked
                        My.Settings("ColorOffAlpha") = ColorAlpha
                        My.Settings("ColorOffRed") = ColorR
                        My.Settings("ColorOffGreen") = ColorG
                        My.Settings("ColorOffBlue") = ColorB
                        TextBoxOffAlpha.Text = ColorAlpha
                        TextBoxOffRed.Text = ColorR
                        TextBoxOffGreen.Text = ColorG
                        TextBoxOffBlue.Text = ColorB
                        For IndexB = 0 To 7
                            ButtonSampleOffArray(IndexB).BackColor = Color.FromArgb(ColorAlpha, ColorR, ColorG, ColorB)
                        Next
                End Select
            End If
        Next

        ButtonClose.Select()

    End Sub

#End Region

    ''' <summary>
    ''' Shows an image or caption on sample button ButtonNumber in both the On and Off arrays.
    ''' ButtonNumber is a string that implicit conversion turns into a number where it is used as an
    ''' array index or in arithmetic.
    ''' </summary>
    Private Sub ImageDrawing(ByVal CallModule As String, ByVal ButtonNumber As String)

        Dim ThisMethodName As String = Reflection.MethodBase.GetCurrentMethod.Name
        Dim ThisSubName As String = ThisFormName & "." & ThisMethodName

        ' Setting names are formed by appending the number, so button 3 reads ButtonFile3 and
        ' ButtonText3.
        Dim ImageFileName As String = My.Settings.Item("ButtonFile" & ButtonNumber)

        If File.Exists(ImagePathName & "\" & ImageFileName) Then
            ButtonSampleOnArray(ButtonNumber).Text = ""
            ButtonSampleOnArray(ButtonNumber).BackgroundImageLayout = ImageLayout.Zoom
            ' The image is read from a file stream, which keeps the file open for as long as
            ' the Image lives, as Image.FromFile would. On and Off each load their own copy.
            ButtonSampleOnArray(ButtonNumber).BackgroundImage = Image.FromStream(File.OpenRead(ImagePathName & "\" & ImageFileName))

            ButtonSampleOffArray(ButtonNumber).Text = ""
            ButtonSampleOffArray(ButtonNumber).BackgroundImageLayout = ImageLayout.Zoom
            ButtonSampleOffArray(ButtonNumber).BackgroundImage = Image.FromStream(File.OpenRead(ImagePathName & "\" & ImageFileName))
        Else
            ' An empty file name means no image; the caption comes from ButtonText, or from
            ' ButtonFile when ButtonText is empty.
            If ImageFileName = "" Then
                If My.Settings.Item("ButtonText" & ButtonNumber) = "" Then
                    ButtonSampleOnArray(ButtonNumber).Text = My.Settings.Item("ButtonFile" & ButtonNumber)
                    ButtonSampleOffArray(ButtonNumber).Text = My.Settings.Item("ButtonFile" & ButtonNumber)
                Else
                    ButtonSampleOnArray(ButtonNumber).Text = My.Settings.Item("ButtonText" & ButtonNumber)
                    ButtonSampleOffArray(ButtonNumber).Text = My.Settings.Item("ButtonText" & ButtonNumber)
                End If
            Else
                ' A named file that is not found marks only the On button yellow and warns the
                ' user; the message says the path or file given for this button's image was not
                ' found and asks for it to be corrected in Setting.
                ButtonSampleOnArray(ButtonNumber).BackColor = Color.Yellow

                DialogMessage = "ボタン " & ButtonNumber.ToString & " の画像に指定している" & vbCrLf & vbCrLf & _
                                "    パス または ファイル が見つかりません。" & vbCrLf & vbCrLf & _
                                "パス名" & vbCrLf & FuncFolderResolution(ThisSubName, ImagePathName, "", 3, 2) & vbCrLf & vbCrLf & _
                                "ファイル名" & vbCrLf & ImageFileName & vbCrLf & vbCrLf & _
                                "Setting で修正してください。"
                ' ButtonNumber + 1 turns the zero-based number into the count shown in the title,
                ' so button "0" appears as 1 of 8.
                DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.Exclamation, DialogTitle & " " & (ButtonNumber + 1).ToString & " of 8")
            End If
        End If

    End Sub


    Private Sub RadioButtonNon_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNon.CheckedChanged

        Dim ThisMethodName As String = Reflection.MethodBase.GetCurrentMethod.Name
        Dim ThisSubName As String = ThisFormName & "." & ThisMethodName

        ' Equal minimum and maximum sizes fix the form at 712 by 708, narrower than the 898 used
        ' by the On and Off choices.
        Me.MinimumSize = New Size(712, 708)
        Me.MaximumSize = New Size(712, 708)

    End Sub

    ''' <summary>
    ''' CheckedChanged is raised when the radio button becomes checked and also when it becomes
    ''' unchecked, so this runs on both changes. ButtonSampleUpdate is called only while
    ''' ButtonSampleUpdateFlag is False; the form is then fixed at 898 by 708 and the saved On and
    ''' Off colours are reapplied.
    ''' </summary>
    Private Sub RadioButtonOn_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonOn.CheckedChanged

        Dim ThisMethodName As String = Reflection.MethodBase.GetCurrentMethod.Name
        Dim ThisSubName As String = ThisFormName & "." & ThisMethodName

        If Not ButtonSampleUpdateFlag Then
            Call ButtonSampleUpdate(ThisSubName)
        End If

        Me.MinimumSize = New Size(898, 708)
        Me.MaximumSize = New Size(898, 708)

        Call ButtonBackColorSetting(ThisSubName)

    End Sub

    ''' <summary>
    ''' Same steps as the On handler, for the Off radio button.
    ''' </summary>
    Private Sub RadioButtonOff_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonOff.CheckedChanged

        Dim ThisMethodName As String = Reflection.MethodBase.GetCurrentMethod.Name
        Dim ThisSubName As String = ThisFormName & "." & ThisMethodName

        If Not ButtonSampleUpdateFlag Then
            Call ButtonSampleUpdate(ThisSubName)
        End If

        Me.MinimumSize = New Size(898, 708)
        Me.MaximumSize = New Size(898, 708)

        Call ButtonBackColorSetting(ThisSubName)

    End Sub

    ''' <summary>
    ''' Copies the saved On and Off colours from My.Settings into the text boxes, then builds each
    ''' sample button's colour from that text. Each of the eight values must read as a whole number
    ''' from 0 to 255, or the conversion or FromArgb throws.
    ''' </summary>
    Private Sub ButtonBackColorSetting(ByVal CallModule As String)

        Dim ThisMethodName As String = Reflection.MethodBase.GetCurrentMethod.Name
        Dim ThisSubName As String = ThisFormName & "." & ThisMethodName

        Dim ButtonIndex As Integer = 0

        'Load color settings
        TextBoxOnAlpha.Text = My.Settings("ColorOnAlpha")
        TextBoxOnRed.Text = My.Settings("ColorOnRed")
        TextBoxOnGreen.Text = My.Settings("ColorOnGreen")
        TextBoxOnBlue.Text = My.Settings("ColorOnBlue")
        TextBoxOffAlpha.Text = My.Settings("ColorOffAlpha")
        TextBoxOffRed.Text = My.Settings("ColorOffRed")
        TextBoxOffGreen.Text = My.Settings("ColorOffGreen")
        TextBoxOffBlue.Text = My.Settings("ColorOffBlue")

        ' Every On button gets the same colour, and every Off button another, across indexes 0 to
        ' 7 of both sample arrays.
        For ButtonIndex = 0 To 7

            ButtonSampleOnArray(ButtonIndex).BackColor = Color.FromArgb(TextBoxOnAlpha.Text, TextBoxOnRed.Text, TextBoxOnGreen.Text, TextBoxOnBlue.Text)
            ButtonSampleOffArray(ButtonIndex).BackColor = Color.FromArgb(TextBoxOffAlpha.Text, TextBoxOffRed.Text, TextBoxOffGreen.Text, TextBoxOffBlue.Text)

        Next

        ButtonClose.Select()

    End Sub


    Private Sub ButtonSetting_Click(sender As Object, e As EventArgs) Handles ButtonSetting.Click

        Dim ThisMethodName As String = Reflection.MethodBase.GetCurrentMethod.Name
        Dim ThisSubName As String = ThisFormName & "." & ThisMethodName

        ' Hide keeps this form instance alive. Show opens FormSetting without blocking, so
        ' this handler returns at once.
        Me.Hide()
        FormSetting.Show()

    End Sub

End Class
