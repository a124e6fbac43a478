' Handles the main form's row check boxes and its startup. A click saves that row's checked state
' to settings, then sets the Run button's colors and the row text box colors from the check boxes.
' Load calls Initialize and then restores the saved bounds, asking to reset the position if it
' lies outside the screens. It then restores the AutoClose and Beep boxes and calls FormMainLoad
' to build the rows before showing the form. Only after that can it auto-click Run, open
' FormSetting, or probe for Excel. CheckBoxNameArray and the three text box arrays are read by the
' same index, so they must line up row for row.
Imports System.Runtime.InteropServices
Imports System.Drawing.Rectangle
Imports System.IO
Imports System.Reflection
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    '   ===============================================================

    '   ===============================================================================
    '   チェックボックスをクリックした場合の処理
    '       チェックボックスのチェック状況を、My.settings.DataCheckFlagnn（nnは番号）に保存
    '       Runステータスのチェック
    '       チェックされているものがない場合には、 RunステータスをDisabledへ(初期値）
    Public Sub CheckBoxNameUpdate_Click(sender As Object, e As EventArgs, Optional DataNumber As String = "")

        Dim SubName As String = ThisFormName & "." & System.Reflection.MethodInfo.GetCurrentMethod.Name

        '   ==============================================================================
        '       CheckBoxの番号を探し、Indexに格納する
        '       保存フォーマットは、My.settings.DataCheckFlagnn（nn=番号）である
        '       保存は、 checked or unchecked をBoolean (True or False)として保存

        index = -1
        ' Finds the sender by reference among the row check boxes. If it is not found, index stays
        ' -1 and nothing is saved. For the fourth box, i = 3 and Str(3) gives " 3", which Trim
        ' turns into "3", so the key is "DataCheckFlag" & Bank & "3".
        For i = 0 To CheckBoxNameArray.Length - 1
            If CheckBoxNameArray(i).Equals(sender) Then
                index = i
                Bangou = Trim(Str(i))
                My.Settings.Item("DataCheckFlag" & Bank & Bangou) = CheckBoxNameArray(i).Checked
                Exit For
            End If
        Next

        '       runボタンを無効の状態としておく

        ButtonRun.Enabled = False
        ' The disabled look is set first, so that when no box is checked the loop below leaves Run
        ' disabled with system colors.
        ButtonRun.ForeColor = Color.FromKnownColor(KnownColor.WindowText)
        ButtonRun.BackColor = Color.FromKnownColor(KnownColor.Control)

        For i = 0 To CheckBoxNameArray.Length - 1
            If CheckBoxNameArray(i).Checked Then                    ' --- チェックボックスの一つでもチェックされている --
                ButtonRun.Enabled = True                            ' --- runボタン有効
                ' Run is painted yellow with the label hidden while its text is "Reset", and lime
                ' with the label shown otherwise. One checked box is enough, so the loop stops at
                ' the first.
                If ButtonRun.Text = "Reset" Then                    ' --- テキストがResetだったら
                    ButtonRun.ForeColor = Color.Black               ' --- runの文字を黒へ
                    ButtonRun.BackColor = Color.Yellow              ' --- runbをYellowへ
                    LabelCtrlView.Visible = False                   ' --- NeedCtrlC label を不可視へ
                Else                                                ' --- テキストがReset以外だったら
                    ButtonRun.ForeColor = Color.Black               ' --- runの文字を黒へ
                    ButtonRun.BackColor = Color.Lime                ' --- runbをLimeへ
                    LabelCtrlView.Visible = True                    ' --- NeedCtrlC Labelを可視にする
                End If
                Exit For ' --- for i ループの脱出
            End If
        Next

        ' ------ チェックのステータスに応じてテキストボックスのBackColorを変える
        For i = 0 To CheckBoxNameArray.Length - 1
            ' A row is white only when its box is both checked and enabled, so a checked but
            ' disabled row keeps the Control color. VB's And evaluates both operands.
            If CheckBoxNameArray(i).Checked And CheckBoxNameArray(i).Enabled Then      ' check有り
                TextBoxCommandArray(i).BackColor = Color.FromKnownColor(KnownColor.White)
                TextBoxSourceArray(i).BackColor = Color.FromKnownColor(KnownColor.White)
                TextBoxDestinationArray(i).BackColor = Color.FromKnownColor(KnownColor.White)
            Else                                                                ' check無し 
                TextBoxCommandArray(i).BackColor = Color.FromKnownColor(KnownColor.Control)
                TextBoxSourceArray(i).BackColor = Color.FromKnownColor(KnownColor.Control)
                TextBoxDestinationArray(i).BackColor = Color.FromKnownColor(KnownColor.Control)
            End If
        Next


    End Sub

    '   ========================================================================
    '   ========================================================================
    Private Sub FormMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '   ------------------------------------------------------------------------
        ThisFormName = Me.Name
        Dim SubName As String = ThisFormName & "." & System.Reflection.MethodInfo.GetCurrentMethod.Name
        ' The form stays hidden while Initialize and the saved bounds are applied; Me.Show further
        ' down makes it visible.
        Me.Hide()                        ' 自分自身を隠す
        '   --------------------------------------------------------------------------------------
        '   
        Initialize(SubName)                                    ' 初期設定

        Text = DialogTitle

        ' The keys are built from the form's Name, so a form named X reads X_Left, X_Top, X_Width
        ' and X_Height.
        Left = My.Settings.Item(Me.Name & "_Left")
        Top = My.Settings.Item(Me.Name & "_Top")
        Width = My.Settings.Item(Me.Name & "_Width")
        Height = My.Settings.Item(Me.Name & "_Height")

        '   --------------------------------------------------------------------------------------
        '   --- 各画面の位置とサイズを調べる
        '   --------------------------------------------------------------------------------------
        Dim s As Screen
        '   --------------------------------------------------------------------------------------
        '   --- 現在の設定をMessageに入れる
        '   --------------------------------------------------------------------------------------
        DialogMessage = ""
        ' WindowLimitX is only ever lowered, to the leftmost screen edge. A monitor at X = -1920
        ' left of the primary makes the limit -1920.
        For Each s In Screen.AllScreens
            DialogMessage = DialogMessage & "デバイス名  :  " & s.DeviceName & vbCrLf _
                & "        X , Y  :  " & s.Bounds.X & " , " & s.Bounds.Y & vbCrLf _
                & " 高さ x 幅  :  " & s.Bounds.Height & " x " & s.Bounds.Width & vbCrLf _
                & vbCrLf
            If s.Bounds.X < WindowLimitX Then       ' デフォルトのWindowLimitX より小さい場合
                WindowLimitX = s.Bounds.X           ' WindowLimitX を更新
            End If
        Next
        DialogMessage = DialogMessage & "Window Limit X  :  " & WindowLimitX
        '   --------------------------------------------------------------------------------------
        '   --- Window Limitを超えていたり、頭一部がWindowLimitXより左にあるならば、Dialogを表示
        '   --------------------------------------------------------------------------------------
        If (Left <= WindowLimitX) Or (Top <= 0) Then
            ' The screen list built above is replaced here by the position question.
            DialogMessage = "フォームの表示位置は次のとおりです。" & vbCrLf & vbCrLf _
                & "    FoemMain.Left,Top = " & Left & "," & Top & vbCrLf _
                & vbCrLf _
                & "     はい(Y)" & vbTab & " 300,300 にします。" & vbCrLf _
                & "  いいえ(N)" & vbTab & " このまま続行します。"
            ' DefaultButton2 makes No the default, so pressing Enter keeps the saved position.
            ' Only Yes moves the form to 300,300.
            DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.YesNo + MsgBoxStyle.Information + MsgBoxStyle.DefaultButton2, DialogTitle)
            If DialogAnswer = vbYes Then
                Left = 300 ' デフォルト値
                Top = 300 ' デフォルト値
            End If
        End If  ' ウィンドウリミット超えのおわり

        '   --- ＡｕｔｏＣｌｏｓｅＦｌａｇの準備
        If Not AutoCloseFlag Then ' AutoCloseFlagはログファイルリード中に変更されている可能性有り。
            ' This runs only while the flag is False. When it is already True, the box is not
            ' loaded from settings here, and the flag alone turns it yellow below.
            CheckBoxAutoClose.Checked = My.Settings.Item("AutoCloseFlag")
            AutoCloseFlag = CheckBoxAutoClose.Checked
        End If
        If AutoCloseFlag Then
            CheckBoxAutoClose.BackColor = Color.Yellow
        Else
            CheckBoxAutoClose.BackColor = Color.FromKnownColor(KnownColor.Control)
        End If
        CheckBoxBeep.Checked = My.Settings.Item("BeepFlag")
        '   ---
        BankChousa = False          ' テキストボックス指定のシフトファンクション
        '   --------------------------------------------------------------------------------------
        '   
        '   --- ログファイルの読込や処理をして、フォームの原型を作る
        FormMainLoad(SubName)

        ' The log view button is enabled only if the log file exists at load time.
        ButtonLogView.Enabled = File.Exists(LoggingPathFileName)

        ' The size-change picture box can be used only in debug mode.
        PictureBoxSizeChange.Enabled = DebugModeFlag
        '   --- -----------------------------------------------------------------------
        '   
        '   --- フォームの最終
        ButtonClose.Select()                                    ' CloseへFocus（区別しやすい色へ）
        ' The form becomes visible before the automatic Run click and before FormSetting is
        ' considered.
        Me.Show()
        '   -------------------------------------------------------------------------
        '   
        ' Set before the automatic Run: an /AutoClose run saves the box into AutoHeightFlag.
        CheckBoxAutoHeight.Checked = My.Settings.Item("AutoHeightFlag")
        '   --- 自動実行が指定されていたら、ボタンを押したことにする
        If AutoRunFlag Then
            ' Raises the Run button's click as if the user pressed it, after the AutoHeight box
            ' has been set from settings.
            ButtonRun.PerformClick()
        End If
        '   --- ------------------------------------------------------------
        '   
        If FormSettingShowFlag Then
            ' Only the settings window is left to use. Return is disabled and ReStart is shown
            ' red, while the main form is minimized and hidden.
            With FormSetting
                .ButtonReturn.BackColor = Color.FromKnownColor(KnownColor.Control)
                .ButtonReturn.Enabled = False
                .ButtonReStart.ForeColor = Color.White
                .ButtonReStart.BackColor = Color.Red
                .Show()
            End With
            WindowState = FormWindowState.Minimized
            Me.Hide()
        End If
        '   --- ---------------------------------------------------------------------------
        '   Excelがインストールされているか???
        '   ---------------------------------------------------------------------------
        ' Mono has no COM registry and throws NotImplementedException for any ProgID; there Excel
        ' counts as not installed.
        Try
            ' GetTypeFromProgID returns Nothing when no Excel ProgID is registered. The flag is
            ' only ever set True here and never cleared.
            If Type.GetTypeFromProgID("Excel.Application") IsNot Nothing Then
                ExcelInstallFlag = True
            End If
        Catch ex As NotImplementedException
        End Try
        '   --- ------------------------------------------------------------
        '   

    End Sub


End Class
