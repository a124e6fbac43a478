' Shows the application's My.Settings in a PropertyGrid and lets the user save the edits, throw
' them away, restart the program or end it. Load first restores the form's size and position from
' its own settings keys and offers to move a window that lies outside the allowed area. It also
' records the path of the per-user configuration file, which the path, folder and viewer buttons
' use. The first grid edit enables Save. Save writes the settings to disk and changes the restart
' button to "ReStart", while Return reloads the settings and goes back to FormMain. Resizing
' writes the window bounds back to the settings, and the error log appends its entries to one text
' file on the desktop.
Imports System.Configuration
Imports System.IO
Imports System.Reflection
Public Class FormSetting
    ' --------------------------------------------------------------------
    '  フォーム処理
    ' --------------------------------------------------------------------

    Private ThisFormName As String = Me.Name

    ' --------------------------------------------------------------------
    ' ***  エラーログ処理  ***

    Private SettingErrorFlag As Boolean = False
    Private ErrorLogCount As Integer = 0

    ' -------ファイル参照------------
    Private SettingPathFileName As String = ExecutePathName + "\" + ExecuteBaseName + ".exe.config"
    Private ExportPathFileName As String = ExecutePathName + "\" + ExecuteBaseName + ".Setting.Export.csv"
    Private ExcelPathFileName As String = ExecutePathName + "\" + ExecuteBaseName + ".Setting.Excel.xls"
    Private InportPathFileName As String = ExecutePathName + "\" + ExecuteBaseName + ".Setting.Inport.csv"

    ''' <summary>
    ''' Filled in FormSetting_Load from OpenExeConfiguration, and stays empty until Load has run.
    ''' </summary>
    Private UserConfigFilePath As String = ""   ' フォルダ構造解析で使用

    ' **

    ' *** ErrorLog ***
    Private ErrorLogPathName As String = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
    ''' <summary>
    ''' Empty until the first SettingErrorLog call names the file, so every later entry from this
    ''' instance goes into that same file.
    ''' </summary>
    Private ErrorLogFileName As String = ""

    ' -------------------------------------------------------------------
    ' -------------------------------------------------------------------


    ' -------------------------------------------------------------------
    ' フォームロード手順


    Public Sub FormSettingLoad(CallModule As String)
        Dim ThisMethodName = MethodBase.GetCurrentMethod().Name
        Dim FromMethodName = ThisFormName + "." + ThisMethodName


        ' The grid is bound to the live settings object, so edits change values in memory at once;
        ' they reach disk only through My.Settings.Save, and Reload throws them away.
        PropertyGrid.SelectedObject = My.Settings
        ButtonReturn.Select()

    End Sub

    Private Sub FormSetting_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim ThisMethodName = MethodBase.GetCurrentMethod().Name
        Dim FromMethodName = ThisFormName + "." + ThisMethodName


        Me.Text = DialogTitle + Me.Text

        ' Bounds keys are built from the form name, for example "FormSetting_Left", and the Object
        ' values rely on implicit conversion.
        Me.Left = My.Settings(Me.Name + "_Left")
        Me.Top = My.Settings(Me.Name + "_Top")
        Me.MaximizeBox = CBool(My.Settings(Me.Name + "_MaximizeBox"))

        If MaximizeBox Then

            ' Only the bitmap's size is used, and it is then released. It lifts MaximumSize from the
            ' designer's 1280x800 to the primary screen bounds, for example 1920x1080.
            Dim Bmp As Bitmap = New Bitmap(Screen.PrimaryScreen.Bounds.Width, Screen.PrimaryScreen.Bounds.Height)
            MaximumSize = Bmp.Size
            Bmp.Dispose()

        End If
        ' The size is set once the cap is raised, so a stored size past 1280x800 is kept.
        Me.Width = My.Settings(Me.Name + "_Width")
        Me.Height = My.Settings(Me.Name + "_Height")

        ' A window whose left edge is at or past WindowLimitX, or whose top edge is at or above 0
        ' (for example Top = -5), prompts the user to move it.
        If Me.Left <= WindowLimitX Or Me.Top <= 0 Then

            ' Breaks into the debugger only when one is attached; a normal run goes straight to
            ' the prompt.
            If (System.Diagnostics.Debugger.IsAttached) Then
                Stop
                Stop
            End If

            DialogMessage = "フォームの表示位置は次のとおりです。" + vbCrLf + vbCrLf +
                "    FoemSetting.Left,Top = " + CStr(Me.Left) + "," + CStr(Me.Top) + vbCrLf + vbCrLf +
                 "     はい(Y)" + vbTab + " 300,300 にします。" + vbCrLf +
                 "  いいえ(N)" + vbTab + " このまま続行します。"

            ' Because No is the default button, pressing Enter keeps the current position.
            DialogAnswer = MsgBox(DialogMessage,
                      vbYesNo Or vbInformation Or vbDefaultButton2,
                      DialogTitle)

            If DialogAnswer = vbYes Then
                Me.Left = 300
                Me.Top = 300
            Else

            End If

        End If

        'construct the config object
        Dim Config As Configuration =
                System.Configuration.ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.PerUserRoamingAndLocal)

        ' PerUserRoamingAndLocal gives the per-user local configuration file, which user-scoped
        ' settings are saved to.
        UserConfigFilePath = Config.FilePath

        ' パス変更されている場合は変更後のパスを採用する

        If Not File.Exists(SettingPathFileName) Then
            If File.Exists(ExecutePathName + "\" + ExecuteBaseName + ".exe.config") Then
                SettingPathFileName = ExecutePathName + "\" + ExecuteBaseName + ".exe.config"
            End If
        End If


        Timer1.Enabled = True

        ' The grid is bound last, after the bounds and the configuration path are set.
        FormSettingLoad(FromMethodName)

    End Sub


    Private Sub PropertyGrid_PropertyValueChanged(s As Object, e As PropertyValueChangedEventArgs) Handles PropertyGrid.PropertyValueChanged

        Dim ThisMethodName = MethodBase.GetCurrentMethod().Name
        Dim FromMethodName = ThisFormName + "." + ThisMethodName


        ' Only the first change does this: it enables Save, highlights it, and moves both focus
        ' and the Enter key to it. Later changes find it already enabled and leave it alone.
        If ButtonSave.Enabled = False Then
            ButtonSave.Enabled = True
            ButtonSave.BackColor = Color.Aquamarine
            ButtonSave.Select()     ' フォーカスセット
            AcceptButton = ButtonSave  ' エンターキー割当
        Else

        End If


    End Sub

    Private Sub ButtonSave_Click(sender As Object,
                                 e As EventArgs
                                 ) Handles ButtonSave.Click
        Dim ThisMethodName = MethodBase.GetCurrentMethod().Name
        Dim FromMethodName = ThisFormName + "." + ThisMethodName

        Cursor.Current = Cursors.WaitCursor

        ButtonReturn.BackColor = Color.FromKnownColor(KnownColor.Control)
        ' Reload after Save makes the grid show the values as read back from the stored
        ' configuration.
        My.Settings.Save()
        My.Settings.Reload()
        Refresh()

        Cursor.Current = Cursors.Default                                 ' ホームカーソルに戻す

        ButtonSave.BackColor = Color.FromKnownColor(KnownColor.Control)
        ButtonSave.Enabled = False

        ' This Text value works as a flag for ButtonReStart_Click: "ReStart" restarts the program,
        ' and any other text ends it.
        ButtonReStart.Text = "ReStart"      ' "End" -- "Restart"
        ButtonReStart.BackColor = Color.Yellow

        ButtonReStart.Select()

    End Sub

    Private Sub ButtonReturn_Click(sender As Object,
                                   e As EventArgs
                                   ) Handles ButtonReturn.Click

        Dim ThisMethodName = MethodBase.GetCurrentMethod().Name
        Dim FromMethodName = ThisFormName + "." + ThisMethodName

        Cursor.Current = Cursors.WaitCursor


        ButtonReturn.BackColor = Color.DeepSkyBlue

        ' The unsaved grid edits are dropped before FormMainLoad runs, so the main form reads only
        ' stored values.
        My.Settings.Reload()    ' キャンセル
        Refresh()
        ' This form closes first, then FormMain is shown and reloaded with this handler's caller
        ' label.
        Close()
        FormMain.Show()
        Cursor.Current = Cursors.Default
        FormMain.FormMainLoad(FromMethodName)

    End Sub

    Private Sub ButtonReStart_Click(sender As Object,
                                 e As EventArgs
                                 ) Handles ButtonReStart.Click
        Dim ThisMethodName = MethodBase.GetCurrentMethod().Name
        Dim FromMethodName = ThisFormName + "." + ThisMethodName


        ' Reached only after a Save, so the restarted program starts up with the saved settings.
        If ButtonReStart.Text = "ReStart" Then
            Application.Restart()
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor


        ButtonReStart.BackColor = Color.OrangeRed


        Refresh()
        ' After the form closes, the End statement that follows stops the whole program at once.
        Close()
        Cursor.Current = Cursors.Default


        End

    End Sub


    Private Sub FormSetting_ResizeEnd(sender As Object, e As EventArgs) Handles MyBase.ResizeEnd
        Dim ThisMethodName = MethodBase.GetCurrentMethod().Name
        Dim FromMethodName = ThisFormName + "." + ThisMethodName

        ' Bounds are stored only in the Normal state, so minimized or maximized sizes never
        ' replace the restored window size.
        If WindowState = FormWindowState.Normal Then        ' ウィンドウの状態チェック
            ' 保存データの書き込み
            My.Settings(Me.Name + "_Left") = Me.Left
            My.Settings(Me.Name + "_Top") = Me.Top
            My.Settings(Me.Name + "_Width") = Me.Width
            My.Settings(Me.Name + "_Height") = Me.Height
            ' Save writes every setting, so while grid edits wait for Save the bounds are left to
            ' that Save, and Return can still discard the edits.
            If ButtonSave.Enabled = False Then My.Settings.Save()
        End If

    End Sub

    Private Sub ButtonAdmin_Click(sender As Object, e As EventArgs)
        Dim ThisMethodName = MethodBase.GetCurrentMethod().Name
        Dim FromMethodName = ThisFormName + "." + ThisMethodName


        Hide()

    End Sub

    Private Sub ButtonGuide_Click(sender As Object, e As EventArgs)
        Dim ThisMethodName = MethodBase.GetCurrentMethod().Name
        Dim FromMethodName = ThisFormName + "." + ThisMethodName


        Hide()

    End Sub

    Private Sub PictureBoxSizeChange_Click(sender As Object, e As EventArgs) Handles PictureBoxSizeChange.Click
        Dim ThisMethodName = MethodBase.GetCurrentMethod().Name
        Dim FromMethodName = ThisFormName + "." + ThisMethodName

    End Sub

    Private Sub ComboBoxFormName_SelectedIndexChanged(sender As Object, e As EventArgs)
        Dim ThisMethodName = MethodBase.GetCurrentMethod().Name
        Dim FromMethodName = ThisFormName + "." + ThisMethodName

        ' Runs the grid binding again with this handler as the caller label.
        FormSettingLoad(FromMethodName)

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim ThisMethodName = MethodBase.GetCurrentMethod().Name
        Dim FromMethodName = ThisFormName + "." + ThisMethodName

    End Sub

    Private Sub ButtonUserConfigFilePath_Click(sender As Object, e As EventArgs) Handles ButtonUserConfigFilePath.Click

        Dim ThisMethodName = MethodBase.GetCurrentMethod().Name
        Dim FromMethodName = ThisFormName + "." + ThisMethodName


        ' The path passed in is the one captured in Load, so this shows an empty-path result if
        ' Load has not run.
        MsgBox(FuncFolderResolution(FromMethodName, UserConfigFilePath, "", 3, 2), vbOKOnly, "  User.Config.FilePath")

        ButtonReturn.Select()
    End Sub

    Private Sub ButtonFolder_Click(sender As Object, e As EventArgs) Handles ButtonFolder.Click
        Dim ThisMethodName = MethodBase.GetCurrentMethod().Name
        Dim FromMethodName = ThisFormName + "." + ThisMethodName

        ' Explorer's /select opens the containing folder with the file highlighted; the quotes
        ' keep paths with spaces intact. Using disposes the Process object right away and does not
        ' wait for Explorer.
        Using System.Diagnostics.Process.Start("EXPLORER.EXE", "/select,""" + UserConfigFilePath + """")
        End Using

        ButtonReturn.Select()
    End Sub

    Private Sub ButtonViewer_Click(sender As Object, e As EventArgs) Handles ButtonViewer.Click
        Dim ThisMethodName = MethodBase.GetCurrentMethod().Name
        Dim FromMethodName = ThisFormName + "." + ThisMethodName

        ' The path is quoted so that spaces in the user profile folder do not split it into
        ' several arguments.
        Using System.Diagnostics.Process.Start("NotePad.EXE", """" + UserConfigFilePath + """")
        End Using

        ButtonReturn.Select()
    End Sub

    '
    ' *** Setting ErrorLog ***
    Private Sub SettingErrorLog(CallModule As String, ErrorMessage As String)

        Dim ThisMethodName = MethodBase.GetCurrentMethod().Name
        Dim FromMethodName = ThisFormName + "." + ThisMethodName


        ' Each call raises the flag and the count before writing, so the count shown in the entry
        ' starts at 1.
        SettingErrorFlag = True
        ErrorLogCount += 1

        If ErrorLogFileName = "" Then
            ' The en-US culture keeps the day abbreviation (such as "Mon") the same whatever the
            ' UI culture is.
            Dim DayStr As String = Now().ToString("ddd", System.Globalization.CultureInfo.CreateSpecificCulture("en-US"))
            ' The name combines the program title, the date, the weekday and the time of the first
            ' error, with underscores in place of separators that are not allowed in file names.
            ErrorLogFileName = ProgramTitle + " " + Format(Now, "yyyy_MM_dd") + "  " + DayStr + "  " +
                               System.DateTime.Now.ToString("HH_mm_ss") + " SettingErrorLog.txt"
        End If

        ' Opened in append mode with Shift_JIS encoding, so entries from repeated calls add up in
        ' the same file.
        Dim SWSettingErrorLog As New StreamWriter(ErrorLogPathName + "\" + ErrorLogFileName, True, System.Text.Encoding.GetEncoding("Shift_JIS"))

        ' The form title header is written only before the first entry of this instance.
        If ErrorLogCount = 1 Then
            SWSettingErrorLog.Write(Me.Text + vbCrLf) ' TimeStamp区切り
            SWSettingErrorLog.Write(vbCrLf) ' TimeStamp区切り

        End If

        SWSettingErrorLog.Write(Format(Now, "yyyy/MM/dd") + "  " + Format(Now, "HH:mm:ss.fff") + vbCrLf)              ' Sequence区切り
        SWSettingErrorLog.Write("----------------------------------------------------------------" + vbCrLf)        ' LineItem区切り
        SWSettingErrorLog.Write("    ErrorCount = " + ErrorLogCount.ToString + vbCrLf)  ' LineItem区切り
        SWSettingErrorLog.Write(ErrorMessage + vbCrLf)
        SWSettingErrorLog.Write("----------------------------------------------------------------" + vbCrLf)        ' LineItem区切り
        SWSettingErrorLog.Write(vbCrLf) ' TimeStamp区切り
        ' The file is closed after each entry, so every entry is flushed to disk even if the
        ' program ends soon after.
        SWSettingErrorLog.Close()


    End Sub


    ' **
End Class
