' Partial FormMain class holding the main window's event handlers: it saves window size, flags and
' the text of each row to My.Settings, and applies the bank chosen in the combo box. The shared
' field Bank, set by the bank combo handler, is the key suffix that ColorSetting and the row text
' box handlers use to read and write per-bank settings, so a bank must be chosen before those
' handlers touch settings. Layout handlers change the heights and widths of the rows of controls
' kept in parallel arrays indexed by row number, and TextBoxWidthUpdate places the source and
' destination columns. FormMainReadyFlag gates the layout and text box work until the form is
' ready.
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    '
    '
    '   Event-Handles
    '
    Private Sub FormMain_Resize(sender As System.Object, e As System.EventArgs) Handles Me.Resize
        ' Column layout is recomputed only after FormMainReadyFlag is set; TextBoxWidthUpdate
        ' checks the flag again itself.
        Dim CallModule As String = ThisFormName & "." & System.Reflection.MethodInfo.GetCurrentMethod.Name
        If (FormMainReadyFlag = True) Then
            TextBoxWidthUpdate(CallModule)
        End If
    End Sub 'FormMain_Resize
    '
    Private Sub ButtonClose_Click(sender As Object, e As EventArgs) Handles ButtonClose.Click
        Dim CallModule As String = ThisFormName & "." & System.Reflection.MethodInfo.GetCurrentMethod.Name
        Me.Close()
    End Sub 'ButtonClose_Click
    '
    Private Sub FormMain_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' On closing, AdjustmentDated is cleared and the two check box states are written back, so
        ' the next start sees them.
        Dim CallModule As String = ThisFormName & "." & System.Reflection.MethodInfo.GetCurrentMethod.Name
        My.Settings("AdjustmentDated") = ""
        My.Settings("AutoHeightFlag") = CheckBoxAutoHeight.Checked
        My.Settings("BeepFlag") = CheckBoxBeep.Checked
        ' Save persists every value written to My.Settings so far, including values other handlers
        ' set without saving.
        My.Settings.Save()
    End Sub 'FormMain_Closing
    '
    Private Sub ButtonSetting_Click(sender As Object, e As EventArgs) Handles ButtonSetting.Click
        ' The settings form's combo box is cleared before it is filled, so opening it again does
        ' not duplicate the four form names.
        Dim CallModule As String = ThisFormName & "." & System.Reflection.MethodInfo.GetCurrentMethod.Name
        FormSetting.ComboBoxFormName.Items.Clear()
        FormSetting.ComboBoxFormName.Items.Add("FormAdmin")
        FormSetting.ComboBoxFormName.Items.Add("FormGuide")
        FormSetting.ComboBoxFormName.Items.Add("FormMain")
        FormSetting.ComboBoxFormName.Items.Add("FormSetting")
        ' FormGuide's text is set before the main form is hidden and the settings form shown.
        FormGuide.TextBoxGuide.Text = FormGuideMessage
        Me.Hide()
        FormSetting.Show()
    End Sub 'ButtonSetting_Click
    '
    Private Sub CheckBoxAutoClose_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAutoClose.CheckedChanged
        Dim CallModule As String = ThisFormName & "." & System.Reflection.MethodInfo.GetCurrentMethod.Name
        '
        AutoCloseFlag = CheckBoxAutoClose.Checked
        ' A checked box is highlighted yellow; unchecking restores the standard control color.
        If (AutoCloseFlag = True) Then
            CheckBoxAutoClose.BackColor = Color.Yellow
        Else
            CheckBoxAutoClose.BackColor = Color.FromKnownColor(KnownColor.Control)
        End If
        If (System.Diagnostics.Debugger.IsAttached) Then
            System.Diagnostics.Debugger.Break() ' Debug
            System.Diagnostics.Debugger.Break() ' Debug
        End If
        ' The new value is written to My.Settings but is only saved to disk by a later Save call,
        ' such as the one in FormMain_Closing.
        My.Settings("AutoCloseFlag") = AutoCloseFlag
        FormMainLoad(CallModule)
        '
    End Sub 'CheckBoxAutoClose_CheckedChanged
    '
    Private Sub ComboBoxBankName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxBankName.SelectedIndexChanged
        ' Finds the settings slot whose stored bank name equals the combo text and makes it
        ' current by setting the shared field Bank. When two slots hold the same name, the
        ' lower-numbered one wins because the loop exits at the first match.
        Dim CallModule As String = ThisFormName & "." & System.Reflection.MethodInfo.GetCurrentMethod.Name
        '
        For BankCount = 0 To BankLimit
            ' Str adds a leading space for non-negative numbers, so Trim is needed to get a clean
            ' key suffix: for BankCount 3, Str gives " 3" and Bank becomes "3", giving keys such
            ' as "BankName3".
            Bank = Trim(Str(BankCount))
            If (ComboBoxBankName.Text = My.Settings("BankName" & Bank)) Then
                TextBoxBankName.Text = My.Settings("BankName" & Bank)
                ' ColorSetting reads the ForeColor and BackColor keys for the Bank just set, so it
                ' must run after Bank is assigned.
                ColorSetting(CallModule)
                My.Settings("BankNameLast") = My.Settings("BankName" & Bank)
                Dim Dated As String
                ' The first ten characters of the stored time are compared with today's and
                ' yesterday's dates in yyyy/MM/dd form. On a match, the label shows "Today" or
                ' "Yesterday" plus the last nine characters of the stored value; otherwise the
                ' whole stored value is shown.
                Dated = Strings.Left(My.Settings("LastDateTime" & Bank), 10)
                If (Dated = Format(Now.AddDays(0), "yyyy/MM/dd")) Then
                    LabelLastDateTime.Text = "     Today" & Strings.Right(My.Settings("LastDateTime" & Bank), 9)
                ElseIf (Dated = Format(Now.AddDays(-1), "yyyy/MM/dd")) Then
                    LabelLastDateTime.Text = " Yesterday" & Strings.Right(My.Settings("LastDateTime" & Bank), 9)
                Else
                    LabelLastDateTime.Text = My.Settings("LastDateTime" & Bank)
                End If
                ' When the run button reads "Reset", clicking it in code runs its own handler for
                ' the newly chosen bank.
                If (ButtonRun.Text = "Reset") Then
                    LabelCtrlView.Visible = False
                    ButtonRun.PerformClick()
                Else
                End If
                Me.Refresh()
                Exit For
            End If
        Next
        ' This runs even when no bank name matched the combo text, in which case Bank is left on
        ' the last slot searched.
        FormMainLoad(CallModule)
        '
    End Sub 'ComboBoxBankName_SelectedIndexChanged
    '
    Private Sub ComboBoxBankName_Click(sender As Object, e As EventArgs) Handles ComboBoxBankName.Click
        Dim CallModule As String = ThisFormName & "." & System.Reflection.MethodInfo.GetCurrentMethod.Name
        '
        FormMainLoad(CallModule)
        '
    End Sub 'ComboBoxBankName_Click
    ''' <summary>
    ''' Sets the bank name text box's colors from the current bank's ForeColor and BackColor
    ''' settings. An empty setting gives black text or a white background. A value with at least two
    ''' commas is read as red, green and blue numbers; any other value is read as a color name.
    ''' Failures show a warning dialog quoting the value.
    ''' </summary>
    Private Sub ColorSetting(ByVal CallModule As String)
        Dim ThisMethodName As String = System.Reflection.MethodInfo.GetCurrentMethod.Name
        Dim FullMethodName As String = ThisFormName & "." & ThisMethodName
        '
        Dim ForeColorErrorFlag As Boolean = False
        Dim BackColorErrorFlag As Boolean = False
        '
        If (My.Settings("ForeColor" & Bank) = "") Then
            TextBoxBankName.ForeColor = Color.Black
        Else
            Dim ForeColorString As String = My.Settings("ForeColor" & Bank)
            ' The first and last comma positions differ only when there are two or more commas; a
            ' value with one comma or none goes to the color name branch.
            If (InStr(ForeColorString, ",") <> InStrRev(ForeColorString, ",")) Then
                ' Text before the first comma is the red part: for "255,128,0" the first comma is
                ' at 4, so Left takes "255". A part that is no number sends the setting to the
                ' error branch, as one out of range does.
                Try
                    Dim Red As Integer = Strings.Left(ForeColorString, InStr(ForeColorString, ",") - 1)
                    ' Green is the text between the first and last commas: for "255,128,0" the
                    ' commas are at 4 and 8, so Mid takes 8 - 4 - 1 = 3 characters from 5, giving
                    ' "128". With four parts, such as "1,2,3,4", this takes "2,3", which fails
                    ' conversion.
                    Dim Green As Integer = Mid(ForeColorString, InStr(ForeColorString, ",") + 1, InStrRev(ForeColorString, ",") - InStr(ForeColorString, ",") - 1)
                    ' Blue is everything after the last comma: for "255,128,0" that is Right of 9
                    ' - 8 = 1 character, "0".
                    Dim Blue As Integer = Strings.Right(ForeColorString, Len(ForeColorString) - InStrRev(ForeColorString, ","))
                    ' FromArgb throws ArgumentException for a part outside 0 to 255, which lands
                    ' in the same Catch as a non-numeric part.
                    TextBoxBankName.ForeColor = Color.FromArgb(Red, Green, Blue)
                Catch ex As Exception
                    ForeColorErrorFlag = True
                    DialogMessage = "指定された文字色の数値 '" & ForeColorString & "' は" & vbCrLf & vbCrLf & _
                                    "    設定できませんでした。"
                    DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.Exclamation, DialogTitle)
                End Try
            Else ' RGB記述でない場合（＝文字色名称の場合）は下記のとおり処理
                Try
                    Dim ForeColorName As Color = Color.FromName(ForeColorString)
                    ' FromName does not throw for an unknown name, so that is sent to the error branch here.
                    If Not ForeColorName.IsKnownColor Then Throw New ArgumentException(ForeColorString)
                    TextBoxBankName.ForeColor = ForeColorName
                Catch ex As Exception
                    ForeColorErrorFlag = True
                    DialogMessage = "指定された文字色の名前 '" & ForeColorString & "' は" & vbCrLf & vbCrLf & _
                                    "    設定できませんでした。"
                    DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.Exclamation, DialogTitle)
                End Try
            End If ' RGB記述でない場合
        End If ' ForeColor設定が空でないか？
        '
        If (My.Settings("BackColor" & Bank) = "") Then
            TextBoxBankName.BackColor = Color.White
        Else
            Dim BackColorString As String = My.Settings("BackColor" & Bank)
            If (InStr(BackColorString, ",") <> InStrRev(BackColorString, ",")) Then
                Try
                    Dim Red As Integer = Strings.Left(BackColorString, InStr(BackColorString, ",") - 1)
                    Dim Green As Integer = Mid(BackColorString, InStr(BackColorString, ",") + 1, InStrRev(BackColorString, ",") - InStr(BackColorString, ",") - 1)
                    Dim Blue As Integer = Strings.Right(BackColorString, Len(BackColorString) - InStrRev(BackColorString, ","))
                    TextBoxBankName.BackColor = Color.FromArgb(Red, Green, Blue)
                Catch ex As Exception
                    BackColorErrorFlag = True
                    DialogMessage = "指定された背景色の数値 '" & BackColorString & "' は" & vbCrLf & vbCrLf & _
                                    "    設定できませんでした。"
                    DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.Exclamation, DialogTitle)
                End Try
            Else
                Try
                    Dim BackColorName As Color = Color.FromName(BackColorString)
                    If Not BackColorName.IsKnownColor Then Throw New ArgumentException(BackColorString)
                    TextBoxBankName.BackColor = BackColorName
                Catch ex As Exception
                    BackColorErrorFlag = True
                    DialogMessage = "指定された背景色の名前 '" & BackColorString & "' は" & vbCrLf & vbCrLf & _
                                    "    設定できませんでした。"
                    DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.Exclamation, DialogTitle)
                End Try
            End If ' RGB記述でない場合
        End If ' BackColor設定が空でないか？
        ' If either color failed, both are overridden with red on white, even the one that parsed,
        ' so the bad setting is visible.
        If (ForeColorErrorFlag Or BackColorErrorFlag) Then
            TextBoxBankName.ForeColor = Color.Red
            TextBoxBankName.BackColor = Color.White
        End If
    End Sub 'ColorSetting
    '
    Private Sub CheckBoxAutoHeight_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAutoHeight.CheckedChanged
        Dim ThisMethodName As String = System.Reflection.MethodInfo.GetCurrentMethod.Name
        Dim FullMethodName As String = ThisFormName & "." & ThisMethodName
        '
        If (CheckBoxAutoHeight.Checked = True) Then
            ' CheckBoxNameMax becomes the highest row index whose check box has text. If every
            ' check box is empty, it stays at 9.
            CheckBoxNameMax = 9
            For i = CheckBoxNameArray.Length - 1 To 0 Step -1
                If (CheckBoxNameArray(i).Text <> "") Then
                    CheckBoxNameMax = i
                    Exit For
                End If
            Next
            ' The size limits are opened before Height is set because a form clamps its size to
            ' MinimumSize and MaximumSize, and the old limits could block the new height.
            Me.MaximumSize = New Size(FormMainWidthMax, FormMainHeightMax)
            Me.MinimumSize = New Size(734, 125 + 8)
            ' Row 0 is never hidden; rows 1 to CheckBoxNameMax are shown and later rows hidden,
            ' across all five parallel control arrays.
            For i = 1 To CheckBoxNameArray.Length - 1
                If (i <= CheckBoxNameMax) Then
                    LabelNoArray(i).Show()
                    CheckBoxNameArray(i).Show()
                    TextBoxCommandArray(i).Show()
                    TextBoxSourceArray(i).Show()
                    TextBoxDestinationArray(i).Show()
                Else
                    LabelNoArray(i).Hide()
                    CheckBoxNameArray(i).Hide()
                    TextBoxCommandArray(i).Hide()
                    TextBoxSourceArray(i).Hide()
                    TextBoxDestinationArray(i).Hide()
                End If
            Next
            ' Each row adds 25 pixels: with CheckBoxNameMax 3 the height is 133 + 75 = 208.
            Me.Height = 133 + (CheckBoxNameMax * 25)
            ' Min and max height are both fixed to FormMainHeightMax less 25 per hidden row, so
            ' the user can resize only the width; with CheckBoxNameMax 3 that is six rows, or 150
            ' pixels, less.
            Me.MaximumSize = New Size(FormMainWidthMax, (FormMainHeightMax - (((9 - CheckBoxNameMax) * 25))))
            Me.MinimumSize = New Size(FormMainWidthMin, (FormMainHeightMax - (((9 - CheckBoxNameMax) * 25))))
        Else
            ' With auto height off, the full height is restored and every row shown again, with
            ' height locked to FormMainHeightMax.
            Me.Height = FormMainHeightMax
            Me.MaximumSize = New Size(FormMainWidthMax, FormMainHeightMax)
            Me.MinimumSize = New Size(FormMainWidthMin, FormMainHeightMax)
            For i = 1 To CheckBoxNameArray.Length - 1
                LabelNoArray(i).Show()
                CheckBoxNameArray(i).Show()
                TextBoxCommandArray(i).Show()
                TextBoxSourceArray(i).Show()
                TextBoxDestinationArray(i).Show()
            Next
        End If
    End Sub 'CheckBoxAutoHeight_CheckedChanged
    '
    Private Sub CheckBoxBeep_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxBeep.CheckedChanged
        Dim CallModule As String = ThisFormName & "." & System.Reflection.MethodInfo.GetCurrentMethod.Name
        ' No beep sounds before FormMainReadyFlag is set, even if the box becomes checked.
        If (FormMainReadyFlag And CheckBoxBeep.Checked) Then
            System.Media.SystemSounds.Beep.Play()
        End If
    End Sub 'CheckBoxBeep_CheckedChanged
    '
    Private Sub FormMain_ResizeEnd(sender As System.Object, e As System.EventArgs) Handles Me.ResizeEnd
        Dim CallModule As String = ThisFormName & "." & System.Reflection.MethodInfo.GetCurrentMethod.Name
        ' Bounds are stored only in the Normal state, so a minimized or maximized size never
        ' replaces the saved position and size.
        If (Me.WindowState = FormWindowState.Normal) Then
            My.Settings(Me.Name & "_Left") = Me.Left
            My.Settings(Me.Name & "_Top") = Me.Top
            My.Settings(Me.Name & "_Width") = Me.Width
            My.Settings(Me.Name & "_Height") = Me.Height
            My.Settings.Save()
        End If
    End Sub 'FormMain_ResizeEnd
    '
    Private Sub ButtonLogView_Click(sender As Object, e As EventArgs) Handles ButtonLogView.Click
        Dim CallModule As String = ThisFormName & "." & System.Reflection.MethodInfo.GetCurrentMethod.Name
        ' Process.Start on a file path opens it with the program the shell links to its file type;
        ' focus then moves to the close button.
        Process.Start(LoggingPathName & "\" & LoggingFileName)
        ButtonClose.Select()
    End Sub 'ButtonLogView_Click
    '
    Private Sub TextBoxCommandUpdate_Click(sender As Object, e As EventArgs) Handles TextBoxCommand0.Click
        ' Clicking a command box reloads the saved value for its bank and row, replacing any
        ' unsaved text in it, and switches the run button to an orange-red "ReStart".
        Dim CallModule As String = ThisFormName & "." & System.Reflection.MethodInfo.GetCurrentMethod.Name
        ValueUpdateFlagS = False
        ValueUpdateFlagD = False
        ValueSetFlagC = False
        ValueSetFlagS = False
        ValueSetFlagD = False
        If (FormMainReadyFlag And (ValueSetFlagC = False)) Then
            ' DataNo is the row index found by matching sender by reference in the array; it stays
            ' -1 if sender is not in the array, and then nothing is loaded.
            Dim DataNo As Integer = -1
            For i As Integer = 0 To TextBoxCommandArray.Length - 1
                If (TextBoxCommandArray(i).Equals(sender)) Then
                    DataNo = i
                    Exit For
                End If
            Next
            If (DataNo > -1) Then
                ' The key joins the prefix, Bank and the row number: bank "2", row 3 gives
                ' "DataCommand23".
                TextBoxCommandArray(DataNo).Text = My.Settings("DataCommand" & Bank & DataNo.ToString)
                ButtonRun.Enabled = True
                ButtonRun.Text = "ReStart"
                ButtonRun.ForeColor = Color.White
                ButtonRun.BackColor = Color.OrangeRed
                LabelCtrlView.Visible = False
            End If
            ValueSetFlagC = True
        End If
    End Sub 'TextBoxCommandUpdate_Click
    '
    Private Sub TextBoxCommandUpdate_Leave(sender As Object, e As EventArgs) Handles TextBoxCommand0.Leave
        Dim CallModule As String = ThisFormName & "." & System.Reflection.MethodInfo.GetCurrentMethod.Name
        ' On leaving a command box, its text is written to the same bank-and-row key the Click
        ' handler reads, so the next Click shows it.
        ValueUpdateFlagC = False
        ValueUpdateFlagS = False
        ValueUpdateFlagD = False
        ValueSetFlagS = False
        ValueSetFlagD = False
        If (FormMainReadyFlag And (ValueUpdateFlagC = False)) Then
            Dim DataNo As Integer = -1
            For i As Integer = 0 To TextBoxCommandArray.Length - 1
                If (TextBoxCommandArray(i).Equals(sender)) Then
                    DataNo = i
                    Exit For
                End If
            Next
            If (DataNo > -1) Then
                My.Settings("DataCommand" & Bank & DataNo.ToString) = TextBoxCommandArray(DataNo).Text
            End If
            ValueUpdateFlagC = True
        End If
    End Sub 'TextBoxCommandUpdate_Leave
    '
    Private Sub TextBoxSourceUpdate_Click(sender As Object, e As EventArgs) Handles TextBoxSource0.Click
        ' Same reload-and-ReStart steps as the command box handler, for the source column and the
        ' DataSource keys.
        Dim CallModule As String = ThisFormName & "." & System.Reflection.MethodInfo.GetCurrentMethod.Name
        ValueUpdateFlagC = False
        ValueUpdateFlagD = False
        ValueSetFlagC = False
        ValueSetFlagS = False
        ValueSetFlagD = False
        If (FormMainReadyFlag And (ValueSetFlagS = False)) Then
            Dim DataNo As Integer = -1
            For i As Integer = 0 To TextBoxSourceArray.Length - 1
                If (TextBoxSourceArray(i).Equals(sender)) Then
                    DataNo = i
                    Exit For
                End If
            Next
            If (DataNo > -1) Then
                TextBoxSourceArray(DataNo).Text = My.Settings("DataSource" & Bank & DataNo.ToString)
                ButtonRun.Enabled = True
                ButtonRun.Text = "ReStart"
                ButtonRun.ForeColor = Color.White
                ButtonRun.BackColor = Color.OrangeRed
                LabelCtrlView.Visible = False
            End If
            ValueSetFlagS = True
        End If
    End Sub 'TextBoxSourceUpdate_Click
    '
    Private Sub TextBoxSourceUpdate_Leave(sender As Object, e As EventArgs) Handles TextBoxSource0.Leave
        ' Writes the source box text to its DataSource key for the current Bank and row.
        Dim CallModule As String = ThisFormName & "." & System.Reflection.MethodInfo.GetCurrentMethod.Name
        ValueUpdateFlagC = False
        ValueUpdateFlagS = False
        ValueUpdateFlagD = False
        ValueSetFlagC = False
        ValueSetFlagD = False
        If (FormMainReadyFlag And (ValueUpdateFlagS = False)) Then
            Dim DataNo As Integer = -1
            For i As Integer = 0 To TextBoxSourceArray.Length - 1
                If (TextBoxSourceArray(i).Equals(sender)) Then
                    DataNo = i
                    Exit For
                End If
            Next
            If (DataNo > -1) Then
                My.Settings("DataSource" & Bank & DataNo.ToString) = TextBoxSourceArray(DataNo).Text
            End If
            ValueUpdateFlagS = True
        End If
    End Sub 'TextBoxSourceUpdate_Leave
    '
    Private Sub TextBoxDestinationUpdate_Click(sender As Object, e As EventArgs) Handles TextBoxDestination0.Click
        ' Reloads the destination box from its DataDestination key for the current Bank and row
        ' and switches the run button to ReStart.
        Dim CallModule As String = ThisFormName & "." & System.Reflection.MethodInfo.GetCurrentMethod.Name
        ValueUpdateFlagC = False
        ValueUpdateFlagD = False
        ValueSetFlagS = False
        ValueSetFlagC = False
        ValueSetFlagD = False
        If (FormMainReadyFlag And (ValueSetFlagS = False)) Then
            Dim DataNo As Integer = -1
            For i As Integer = 0 To TextBoxDestinationArray.Length - 1
                If (TextBoxDestinationArray(i).Equals(sender)) Then
                    DataNo = i
                    Exit For
                End If
            Next
            If (DataNo > -1) Then
                TextBoxDestinationArray(DataNo).Text = My.Settings("DataDestination" & Bank & DataNo.ToString)
                ButtonRun.Enabled = True
                ButtonRun.Text = "ReStart"
                ButtonRun.ForeColor = Color.White
                ButtonRun.BackColor = Color.OrangeRed
                LabelCtrlView.Visible = False
            End If
            ValueSetFlagS = True
        End If
    End Sub 'TextBoxDestinationUpdate_Click
    '
    Private Sub TextBoxDestinationUpdate_Leave(sender As Object, e As EventArgs) Handles TextBoxDestination0.Leave
        ' Writes the destination box text to its DataDestination key for the current Bank and row.
        Dim CallModule As String = ThisFormName & "." & System.Reflection.MethodInfo.GetCurrentMethod.Name
        ValueUpdateFlagC = False
        ValueUpdateFlagS = False
        ValueUpdateFlagD = False
        ValueSetFlagC = False
        ValueSetFlagD = False
        If (FormMainReadyFlag And (ValueUpdateFlagS = False)) Then
            Dim DataNo As Integer = -1
            For i As Integer = 0 To TextBoxDestinationArray.Length - 1
                If (TextBoxDestinationArray(i).Equals(sender)) Then
                    DataNo = i
                    Exit For
                End If
            Next
            If (DataNo > -1) Then
                My.Settings("DataDestination" & Bank & DataNo.ToString) = TextBoxDestinationArray(DataNo).Text
            End If
            ValueUpdateFlagS = True
        End If
    End Sub 'TextBoxDestinationUpdate_Leave
    '
    Private Sub ButtonMin_Click(sender As Object, e As EventArgs) Handles ButtonMin.Click
        ' Each click narrows every command box and the form by 10 pixels, but only while the first
        ' box is at least 190 wide, so steps from 190 stop at 180. The button is disabled only at
        ' exactly 180; a width such as 185 neither shrinks nor disables it.
        Dim CallModule As String = ThisFormName & "." & System.Reflection.MethodInfo.GetCurrentMethod.Name
        '
        If (TextBoxCommandArray(0).Width >= 190) Then
            For i = 0 To TextBoxCommandArray.Length - 1
                TextBoxCommandArray(i).Width = TextBoxCommandArray(i).Width - 10
            Next
            ' The width of box 0 is stored as the width of the whole column.
            My.Settings("TextBoxCommand_Width") = TextBoxCommandArray(0).Width
            Me.Width = Me.Width - 10
            TextBoxWidthUpdate(CallModule)
        Else
        End If
        If (TextBoxCommandArray(0).Width = 180) Then
            ButtonMin.Enabled = False
        Else
        End If
        ButtonClose.Select()
    End Sub 'ButtonMin_Click
    '
    Private Sub ButtonMax_Click(sender As Object, e As EventArgs) Handles ButtonMax.Click
        Dim CallModule As String = ThisFormName & "." & System.Reflection.MethodInfo.GetCurrentMethod.Name
        '
        For i = 0 To TextBoxCommandArray.Length - 1
            ' Widening has no lower-limit check, and each click re-enables the narrow button.
            TextBoxCommandArray(i).Width = TextBoxCommandArray(i).Width + 10
        Next
        My.Settings("TextBoxCommand_Width") = TextBoxCommandArray(0).Width
        ButtonMin.Enabled = True
        ' The form grows by the same 10 pixels, so the extra command width is not taken from the
        ' other columns; TextBoxWidthUpdate then places them.
        Me.Width = Me.Width + 10
        TextBoxWidthUpdate(CallModule)
        ButtonClose.Select()
    End Sub 'ButtonMax_Click
    '
    '   Generic Sub Procedures
    '
    Private Sub TextBoxWidthUpdate(ByVal CallModule As String)
        ' Places the source and destination columns to the right of the command column, splitting
        ' the width that remains equally between them.
        Dim ThisMethodName As String = System.Reflection.MethodInfo.GetCurrentMethod.Name
        Dim FullMethodName As String = ThisFormName & "." & ThisMethodName
        '
        If (FormMainReadyFlag = True) Then
            Dim Left1 As Integer = TextBoxCommand0.Left
            Dim Width1 As Integer = TextBoxCommand0.Width
            ' LeftOffset is how far the command column is wider than 180.
            Dim LeftOffset As Integer = ((TextBoxCommand0.Width - 180))
            ' For a form 800 wide and command boxes 200 wide, LeftOffset is 20 and each column
            ' gets (800 - 20 - 314 - 36) / 2 = 215. The / gives a Double, rounded to Integer on
            ' assignment.
            Dim WidthOffset As Integer = ((Me.Width - LeftOffset - 314 - 36) / 2)
            Dim Width2 As Integer = WidthOffset
            ' Each column starts 8 pixels after the one before it ends: Left2 = Left1 + 200 + 8 in
            ' the example above, and Left3 = Left2 + 215 + 8.
            Dim Left2 As Integer = Left1 + Width1 + 8
            Dim Left3 As Integer = Left2 + Width2 + 8
            ' The loop runs over the check box array's length, so the source and destination
            ' arrays must be at least that long.
            For i = 0 To CheckBoxNameArray.Length - 1
                TextBoxSourceArray(i).Left = Left2
                TextBoxSourceArray(i).Width = Width2
                TextBoxDestinationArray(i).Left = Left3
                TextBoxDestinationArray(i).Width = WidthOffset
            Next
            ' The column headings are moved with their columns so they stay aligned.
            LabelSource.Left = Left2
            LabelDestination.Left = Left3
            Me.Refresh()
        Else
        End If
    End Sub 'TextBoxWidthUpdate
    '
    Private Sub TextBoxDestination8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxDestination8.TextChanged
    End Sub 'TextBoxDestination8_TextChanged
    '
End Class
