' Builds the main form's state for one "bank", a numbered set of up to ten copy rows held in
' My.Settings under keys that end in a bank index and a row digit. It picks the bank from the
' saved bank names and, on the first load only, from a drive whose volume label matches a stored
' one. It then fills the ten parallel control arrays from that bank's settings and enables only
' the rows whose folders exist. Last, it resolves the output folders and the helper exe path,
' ending the process when one is missing. Bank must be settled before any row key is built, and
' the arrays must exist before handlers and rows are touched.
Option Strict Off
Option Explicit On

Partial Public Class FormMain
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Can run more than once per session: the drive scan is gated by BankChousa and the first-load
  ''' block by an empty TextBoxBankName, while everything else is rebuilt on each call.
  ''' </summary>
  Public Sub FormMainLoad(ByVal CallModule As String)
    ' Used as the caller tag passed to ColorSetting, FuncEnvironmentCharacterChange,
    ' FuncFolderResolution and TextBoxWidthUpdate.
    Dim ThisSubName As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name

    ' With Option Strict Off the setting is converted late-bound to Boolean.
    MaximizeBox = My.Settings(Me.Name & "_MaximizeBox")
    If MaximizeBox = True Then
      ' Create a new bitmap, read its size and release it.
      Dim bmp As New Bitmap(Screen.PrimaryScreen.Bounds.Width, Screen.PrimaryScreen.Bounds.Height)
      ' Caps the maximized size at the primary screen's bounds.
      MaximumSize = bmp.Size
      bmp.Dispose()
    End If

    '///// BankName をセット
    ComboBoxBankName.Items.Clear()
    ComboBoxBankName.Text = ""
    ' BankMax counts non-empty names, not the highest index: names at 0 and 3 give BankMax 2.
    BankMax = 0
    ' BankLimit is inclusive. Trim(Str(n)) is needed because Str puts a leading space on positive
    ' numbers, so 3 gives " 3" and the key would become "BankName 3".
    For BankCount = 0 To BankLimit
      If My.Settings("BankName" & Trim(Str(BankCount))) <> "" Then
        ComboBoxBankName.Items.Add(My.Settings("BankName" & Trim(Str(BankCount))))
        ' Assignments on a match are unconditional, so a later match overwrites an earlier choice.
        ' Names at 0 and 2 with BankNameLast equal to name 2 give Bank "0" from the fallback
        ' below, then "2".
        If SetBankName = "" Then
          If My.Settings("BankNameLast") = My.Settings("BankName" & Trim(Str(BankCount))) Then
            Bank = BankCount.ToString
          End If
        Else
          If SetBankName = My.Settings("BankName" & Trim(Str(BankCount))) Then
            Bank = BankCount.ToString
          End If
        End If
        ' If nothing has matched yet, the first non-empty name becomes the bank. Bank is not
        ' cleared at the top, so a value from an earlier call also blocks this fallback.
        If Bank = "" Then
          Bank = BankCount.ToString
        End If
        BankMax = BankMax + 1
      End If
    Next BankCount
    '///// BankName をセット

#Region "1回目の ローディング時に　DriveName に一致する BankNo を　Bank に設定します。"
    ' Runs only while BankChousa is False. Setting it first keeps later reloads from rescanning
    ' drives and overriding the user's chosen bank.
    If BankChousa = False Then
      BankChousa = True
      For BankCount = 0 To BankLimit
        If My.Settings("DriveName" & Trim(Str(BankCount))) <> "" Then
          Dim DriveName As String = My.Settings("DriveName" & Trim(Str(BankCount)))
          Dim di As New System.IO.DriveInfo(DriveName)
          ' IsReady is False for absent or empty drives, so those banks are skipped without
          ' reading a label. Label comparison ignores case, and the first match wins.
          If di.IsReady Then
            If UCase(di.VolumeLabel) = UCase(My.Settings("VolumeLabel" & Trim(Str(BankCount)))) Then
              Bank = BankCount.ToString
              ' Recording the matched name in BankNameLast lets later calls with an empty
              ' SetBankName select the same bank by name.
              My.Settings("BankNameLast") = My.Settings("BankName" & Trim(Str(BankCount)))
              Exit For
            End If
          End If
        End If
      Next BankCount
    End If

#End Region 'END:1回目の ローディング時に　DriveName に一致する BankNo を　Bank に設定します。

#Region "　Bank 未セット時の処理"
    ' Bank is empty here only when no BankName key has text and no drive matched. BankNameError
    ' later turns ButtonSetting yellow, and "0" lets the row keys still form.
    If Bank = "" Then
      BankNameError = True
      DialogMessage = "BankName が一つも指定されていません。" & vbCrLf & vbCrLf &
                      "    " & "Setting を実行して指定してください。"
      DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.Exclamation, DialogTitle)

      Bank = "0"
    End If
#End Region '　Bank 未セット時の処理

#Region "１回目の　FormMainLoad 時に　ColorSetting を実行"
    ' Bank is never empty at this point, so an empty TextBoxBankName is what limits this block to
    ' the first load.
    If Bank <> "" And TextBoxBankName.Text = "" Then
      TextBoxBankName.Text = My.Settings("BankName" & Bank)
      ' Assumes LastDateTime starts with a yyyy/MM/dd date. The "/" in the Format pattern is the
      ' current culture's date separator, so the stored text must use that same separator to
      ' match.
      Dim Dated As String = Strings.Left(My.Settings("LastDateTime" & Bank), 10)
      If Dated = Format(Now.AddDays(0), "yyyy/MM/dd") Then   ' Today
        ' Both prefixes are ten characters wide ("     Today" and " Yesterday"), so the last nine
        ' characters of the stored value line up in the label.
        LabelLastDateTime.Text = "     Today" & Strings.Right(My.Settings("LastDateTime" & Bank), 9)
      ElseIf Dated = Format(Now.AddDays(-1), "yyyy/MM/dd") Then   ' Yesterday
        LabelLastDateTime.Text = " Yesterday" & Strings.Right(My.Settings("LastDateTime" & Bank), 9)
      Else
        LabelLastDateTime.Text = My.Settings("LastDateTime" & Bank)
      End If
      ColorSetting(ThisSubName)
      ' Repaints now, before the slower folder checks below.
      Me.Refresh()
    End If
#End Region '１回目の　FormMainLoad 時に　ColorSetting を実行

#Region "Control の Original Data"
    ' Index i in every array is row i. Later loops index all five arrays with
    ' CheckBoxNameArray.Length, so they must stay the same length and order.
    LabelNoArray = New Label() {LabelNo0, LabelNo1, LabelNo2, LabelNo3, LabelNo4, LabelNo5, LabelNo6, LabelNo7, LabelNo8, LabelNo9}
    CheckBoxNameArray = New CheckBox() {CheckBoxName0,
                                        CheckBoxName1,
                                        CheckBoxName2,
                                        CheckBoxName3,
                                        CheckBoxName4,
                                        CheckBoxName5,
                                        CheckBoxName6,
                                        CheckBoxName7,
                                        CheckBoxName8,
                                        CheckBoxName9}
    TextBoxCommandArray = New TextBox() {TextBoxCommand0,
                                        TextBoxCommand1,
                                        TextBoxCommand2,
                                        TextBoxCommand3,
                                        TextBoxCommand4,
                                        TextBoxCommand5,
                                        TextBoxCommand6,
                                        TextBoxCommand7,
                                        TextBoxCommand8,
                                        TextBoxCommand9}
    TextBoxSourceArray = New TextBox() {TextBoxSource0,
                                        TextBoxSource1,
                                        TextBoxSource2,
                                        TextBoxSource3,
                                        TextBoxSource4,
                                        TextBoxSource5,
                                        TextBoxSource6,
                                        TextBoxSource7,
                                        TextBoxSource8,
                                        TextBoxSource9}

    TextBoxDestinationArray = New TextBox() {TextBoxDestination0,
                                        TextBoxDestination1,
                                        TextBoxDestination2,
                                        TextBoxDestination3,
                                        TextBoxDestination4,
                                        TextBoxDestination5,
                                        TextBoxDestination6,
                                        TextBoxDestination7,
                                        TextBoxDestination8,
                                        TextBoxDestination9}
#End Region 'Control の Original Data

#Region "Check の動作で CheckBoxName_Click が走るように設定。"
    ' One shared handler per event serves all ten rows. Each is removed before it is added, so a
    ' later load, or a Handles clause on row 0, leaves one copy of it. The check box handler has
    ' an extra optional parameter, so it is held as one EventHandler that both lines use.
    Dim CheckBoxNameClick As EventHandler = AddressOf CheckBoxNameUpdate_Click
    For i = 0 To CheckBoxNameArray.Length - 1
      RemoveHandler CheckBoxNameArray(i).Click, CheckBoxNameClick
      RemoveHandler TextBoxCommandArray(i).Click, AddressOf TextBoxCommandUpdate_Click
      RemoveHandler TextBoxSourceArray(i).Click, AddressOf TextBoxSourceUpdate_Click
      RemoveHandler TextBoxDestinationArray(i).Click, AddressOf TextBoxDestinationUpdate_Click
      RemoveHandler TextBoxCommandArray(i).Leave, AddressOf TextBoxCommandUpdate_Leave
      RemoveHandler TextBoxSourceArray(i).Leave, AddressOf TextBoxSourceUpdate_Leave
      RemoveHandler TextBoxDestinationArray(i).Leave, AddressOf TextBoxDestinationUpdate_Leave
      AddHandler CheckBoxNameArray(i).Click, CheckBoxNameClick
      AddHandler TextBoxCommandArray(i).Click, AddressOf TextBoxCommandUpdate_Click
      AddHandler TextBoxSourceArray(i).Click, AddressOf TextBoxSourceUpdate_Click
      AddHandler TextBoxDestinationArray(i).Click, AddressOf TextBoxDestinationUpdate_Click
      AddHandler TextBoxCommandArray(i).Leave, AddressOf TextBoxCommandUpdate_Leave
      AddHandler TextBoxSourceArray(i).Leave, AddressOf TextBoxSourceUpdate_Leave
      AddHandler TextBoxDestinationArray(i).Leave, AddressOf TextBoxDestinationUpdate_Leave
    Next i
#End Region 'Check の動作で CheckBoxName_Click が走るように設定。

    '////////////////////////////////////////////////////////////////////////////////////////////
    For i = 0 To CheckBoxNameArray.Length - 1
      ' Resets the defaults so that only the checks below can disable a row, turn text red or turn
      ' ButtonSetting yellow. The ButtonRun lines give the same result on every pass.
      CheckBoxNameArray(i).Enabled = True
      TextBoxSourceArray(i).ForeColor = Color.FromKnownColor(KnownColor.ControlText)
      TextBoxDestinationArray(i).ForeColor = Color.FromKnownColor(KnownColor.ControlText)
      ButtonRun.Enabled = False
      ButtonRun.ForeColor = Color.FromKnownColor(KnownColor.WindowText)
      ButtonRun.BackColor = Color.FromKnownColor(KnownColor.Control)
      ButtonSetting.BackColor = Color.FromKnownColor(KnownColor.Control)
    Next i
    '////////////////////////////////////////////////////////////////////////////////////////////

#Region "CheckBoxNameFlagのセットのセット"
    For i = 0 To CheckBoxNameArray.Length - 1
      Bangou = Trim(Str(i))
      ' The key is bank then row digit: bank "2" row 7 reads "DataCheckFlag27". With single-digit
      ' rows, bank "12" row 3 ("…123") cannot clash with bank "1".
      CheckBoxNameArray(i).Checked = My.Settings("DataCheckFlag" & Bank & Bangou)
    Next i
#End Region 'CheckBoxNameFlagのセットのセット

#Region "Yesterday & Today"
    Dim TextBoxTemp, TextBoxPrefix, TextBoxSuffix, DayOfWeek As String
    TextBoxTemp = ""
    TextBoxPrefix = ""
    TextBoxSuffix = ""
    DayOfWeek = ""
    Dim DateTimeToday As Date = Date.Today
    Dim DateTimeAdjusted As Date
    '/////////////////////////////////////////////////////////////////////////////////////////////////////////
    If Val(My.Settings("AdjustmentDated")) <> 0 Then
      Me.TextBoxAdjustmentDated.Text = My.Settings("AdjustmentDated")
      DateTimeAdjusted = DateTimeToday.AddDays((Val(TextBoxAdjustmentDated.Text)))
      TextBoxAdjustmentDated.Enabled = True
      LabelAdjustmentDated.Enabled = True
    Else
      DateTimeAdjusted = DateTimeToday
      Me.TextBoxAdjustmentDated.Text = ""
      TextBoxAdjustmentDated.Enabled = False
      LabelAdjustmentDated.Enabled = False
    End If
    ' Builds "number_abbreviation" with en-US names so the machine's culture doesn't change it:
    ' Monday gives "1_Mon", Sunday "0_Sun".
    DayOfWeek = Trim(Str(DateTimeAdjusted.DayOfWeek)) & "_" & DateTimeAdjusted.ToString("ddd", System.Globalization.CultureInfo.CreateSpecificCulture("en-US")) '(数値指定)_(文字列指定)
    '/////////////////////////////////////////////////////////////////////////////////////////////////////////
#End Region 'Yesterday & Today

#Region "　LabelNoArrayのセット"
    For i = 0 To CheckBoxNameArray.Length - 1
      Bangou = Trim(Str(i))
      ' Shows the bank and row together, so bank "2" row 7 reads "27".
      LabelNoArray(i).Text = Bank & Bangou      '・・・・・・・・・・・・・・・・・・・・　Change
      CheckBoxNameArray(i).Text = My.Settings("DataName" & Bank & Bangou)       '・・・・・　Change
      TextBoxCommandArray(i).Text = My.Settings("DataCommand" & Bank & Bangou)       '・・・・・　Change
      ' The row shows the converted text, but the placeholder test below runs on the raw setting.
      TextBoxTemp = FunctionEnvironmentCharacterChange.FuncEnvironmentCharacterChange(ThisSubName & "  9/16", My.Settings("DataSource" & Bank & Bangou), "My.Settings('DataSource" & Bank & Bangou & "')")
      ' InStr returns a position; under Option Strict Off, False compares as 0, so this branch is
      ' "placeholder not present".
      If InStr(My.Settings("DataSource" & Bank & Bangou), "#N_DayOfWeek") = False Then
        TextBoxSourceArray(i).Text = TextBoxTemp          '・・・・・・・・・・・・・・・・・・・・　Change
      Else
        ' Everything from the first "#" to the last "#" is replaced by the weekday text:
        ' "X\#N_DayOfWeek#\Y" becomes "X\" & "1_Mon" & "\Y".
        TextBoxPrefix = Strings.Left(TextBoxTemp, InStr(TextBoxTemp, "#") - 1)
        TextBoxSuffix = Strings.Right(TextBoxTemp, Len(TextBoxTemp) - InStrRev(TextBoxTemp, "#"))
        TextBoxSourceArray(i).Text = TextBoxPrefix & DayOfWeek & TextBoxSuffix     '・・・・・・・・・・・・・・・・・・・・　Change
      End If
      ' Destination follows the same conversion and weekday substitution as the source.
      TextBoxTemp = FunctionEnvironmentCharacterChange.FuncEnvironmentCharacterChange(ThisSubName & " 10/16", My.Settings("DataDestination" & Bank & Bangou), "My.Settings('DataDestination" & Bank & Bangou & "')")
      If InStr(My.Settings("DataDestination" & Bank & Bangou), "#N_DayOfWeek") = False Then
        TextBoxDestinationArray(i).Text = TextBoxTemp     '・・・・・・・・・・・・・・・・・・・・　Change
      Else
        TextBoxPrefix = Strings.Left(TextBoxTemp, InStr(TextBoxTemp, "#") - 1)
        TextBoxSuffix = Strings.Right(TextBoxTemp, Len(TextBoxTemp) - InStrRev(TextBoxTemp, "#"))
        TextBoxDestinationArray(i).Text = TextBoxPrefix & DayOfWeek & TextBoxSuffix    '・・・・・・・・・・・・・・・・・・・・　Change
      End If
    Next i
#End Region 'LabelNoArrayのセット

    For i = 0 To CheckBoxNameArray.Length - 1
      LabelNoArray(i).Enabled = True
      ' A row with any empty field is disabled. Continue skips the folder checks, so blank rows
      ' are not painted red.
      If CheckBoxNameArray(i).Text = "" Or TextBoxCommandArray(i).Text = "" Or
         TextBoxSourceArray(i).Text = "" Or TextBoxDestinationArray(i).Text = "" Then
        LabelNoArray(i).Enabled = False
        CheckBoxNameArray(i).Enabled = False
        Continue For
      End If
      ' SourceFolder が存在しない場合の処理
      If System.IO.Directory.Exists(TextBoxSourceArray(i).Text) = False Then
        LabelNoArray(i).Enabled = False
        CheckBoxNameArray(i).Enabled = False
        TextBoxSourceArray(i).ForeColor = Color.Red
        TextBoxSourceArray(i).BackColor = Color.FromKnownColor(KnownColor.Control)
        ButtonSetting.BackColor = Color.Yellow
      End If
      ' DestinationFolder が存在しない場合の処理 
      If System.IO.Directory.Exists(TextBoxDestinationArray(i).Text) = False Then
        LabelNoArray(i).Enabled = False
        CheckBoxNameArray(i).Enabled = False
        TextBoxDestinationArray(i).ForeColor = Color.Red
        TextBoxDestinationArray(i).BackColor = Color.FromKnownColor(KnownColor.Control)
        ButtonSetting.BackColor = Color.Yellow
      End If
    Next i

    '////////////////////////////////////////////////////////////////////////////////////////////
    ButtonRun.Enabled = False
    For i = 0 To CheckBoxNameArray.Length - 1
      ' Only rows that will run get white boxes. This also overrides the grey set on
      ' missing-folder boxes above, with the same result.
      If CheckBoxNameArray(i).Checked = True And CheckBoxNameArray(i).Enabled = True Then
        TextBoxCommandArray(i).BackColor = Color.FromKnownColor(KnownColor.White)
        TextBoxSourceArray(i).BackColor = Color.FromKnownColor(KnownColor.White)
        TextBoxDestinationArray(i).BackColor = Color.FromKnownColor(KnownColor.White)
      Else
        TextBoxCommandArray(i).BackColor = Color.FromKnownColor(KnownColor.Control)
        TextBoxSourceArray(i).BackColor = Color.FromKnownColor(KnownColor.Control)
        TextBoxDestinationArray(i).BackColor = Color.FromKnownColor(KnownColor.Control)
      End If
    Next i

    ' Run is enabled when at least one row is both enabled and checked. The "Reset" caption gets
    ' yellow and hides LabelCtrlView instead of the lime Run look.
    For i = 0 To CheckBoxNameArray.Length - 1
      If CheckBoxNameArray(i).Enabled = True And CheckBoxNameArray(i).Checked = True Then
        ButtonRun.Enabled = True
        If ButtonRun.Text = "Reset" Then
          ButtonRun.ForeColor = Color.Black
          ButtonRun.BackColor = Color.Yellow
          LabelCtrlView.Visible = False
        Else
          ButtonRun.ForeColor = Color.Black
          ButtonRun.BackColor = Color.Lime
        End If
        Me.Refresh()
        Exit For
      End If
    Next i

    ' Moves the form 25 pixels per unit of difference: old 6 and new 8 give -50 (up), pinned at 0
    ' if that would go off the top. The current value is kept for the next call.
    Dim ExtendedTop As Integer = (CheckBoxNameMaxOld - CheckBoxNameMax) * 25
    If Me.Top + ExtendedTop < 0 Then
      Me.Top = 0
    Else
      Me.Top = Me.Top + ExtendedTop
    End If
    CheckBoxNameMaxOld = CheckBoxNameMax

    ' Set after the rows are filled but before the path checks, which end the process on failure.
    FormMainReadyFlag = True        '//// 2015/12/18 Add

    ' Changing Width twice raises the size events and a layout pass while leaving the width
    ' unchanged.
    Me.Width = Me.Width + 1
    Me.Width = Me.Width - 1
    If BankNameError = True Then
      ButtonSetting.BackColor = Color.Yellow
    End If


    '/////////////////////////  BatPathName  /////////////////////////
    BatPathName = FunctionEnvironmentCharacterChange.FuncEnvironmentCharacterChange(ThisSubName & " 11/16", My.Settings("BatPathName"), "My.Settings('PatPathName')")
    ' An empty setting falls back to a folder beside the executable, such as "<exe
    ' folder>\<base>_Bat".
    If BatPathName = "" Then
      BatPathName = ExecutePathName & "\" & ExecuteBaseName & "_Bat"
    End If
    BatFileName = ""
    ' End stops the whole process at once after the message, so no closing events run.
    If System.IO.Directory.Exists(BatPathName) = False Then
      If BatPathName = "" Then
        DialogMessage = ".bat の出力用パス が未指定です。" & vbCrLf & vbCrLf &
                        "    " & "Setting で  BatPathName  を設定してください。"
        DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.Exclamation, DialogTitle)
        End
      Else
        ' FuncFolderResolution's result for the missing path is placed in the message.
        DialogMessage = ".bat の出力用パス が見つかりません。" & vbCrLf & vbCrLf & FunctionFolderResolution.FuncFolderResolution(ThisSubName, BatPathName, "", 0, 2) & vbCrLf & vbCrLf &
                        "フォルダーを作るか" & " Setting で  BatPathName  を設定してください。"
        DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.Exclamation, DialogTitle)
        End
      End If
    End If
    '/////////////////////////  RobocopyLogPathName  /////////////////////////
    RobocopyLogPathName = FunctionEnvironmentCharacterChange.FuncEnvironmentCharacterChange(ThisSubName & " 12/16", My.Settings("RobocopyLogPathName"), "My.Settings('RobocopyLogPathName')")
    If RobocopyLogPathName = "" Then
      RobocopyLogPathName = ExecutePathName & "\" & ExecuteBaseName & "_RobocopyLog"
    End If

    ' The log file name is fixed; only the folder is configurable.
    RobocopyLogFileName = "Robocopy.log"
    RobocopyLogPathFileName = RobocopyLogPathName & "\" & RobocopyLogFileName
    ' Only the combined path is quoted when it contains a space, so it stays one command-line
    ' token. RobocopyLogPathName stays unquoted for Directory.Exists.
    If InStr(RobocopyLogPathFileName, " ") <> 0 Then
      RobocopyLogPathFileName = """" & RobocopyLogPathFileName & """"
    End If

    If System.IO.Directory.Exists(RobocopyLogPathName) = False Then
      If RobocopyLogPathName = "" Then
        DialogMessage = "Robocopy のログ出力用パス が未指定です。" & vbCrLf & vbCrLf &
                        "    " & "Setting で  RobocopyLogPathName  を設定してください。"
        DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.Exclamation, DialogTitle)
        End
      Else
        DialogMessage = "Robocopy のログ出力用パス が見つかりません。" & vbCrLf & vbCrLf & FunctionFolderResolution.FuncFolderResolution(ThisSubName, RobocopyLogPathName, "", 0, 2) & vbCrLf & vbCrLf &
                        "フォルダーを作るか" & " Setting で  RobocopyLogPathName  を設定してください。"
        DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.Exclamation, DialogTitle)
        End
      End If
    End If

    '/////////////////////////  SummaryPathName  /////////////////////////
    SummaryPathName = FunctionEnvironmentCharacterChange.FuncEnvironmentCharacterChange(ThisSubName & " 13/16", My.Settings("SummaryPathName"), "My.Settings('SummaryPathName')")
    ' Same fallback pattern as the bat folder, using the "_Summary" suffix.
    If SummaryPathName = "" Then
      SummaryPathName = ExecutePathName & "\" & ExecuteBaseName & "_Summary"
    End If

    SummaryFileName = "RobocopySummary.log"
    SummaryPathFileName = SummaryPathName & "\" & SummaryFileName
    ' The quoting rule matches the Robocopy log path, and again only the combined path is quoted.
    If InStr(SummaryPathFileName, " ") <> 0 Then
      SummaryPathFileName = """" & SummaryPathFileName & """"
    End If

    If System.IO.Directory.Exists(SummaryPathName) = False Then
      If SummaryPathName = "" Then
        DialogMessage = "Summary の出力用パス が未指定です。" & vbCrLf & vbCrLf &
                        "    " & "Setting で  SummaryPathName  を設定してください。"
        DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.Exclamation, DialogTitle)
        End
      Else
        DialogMessage = "Summary の出力用パス が見つかりません。" & vbCrLf & vbCrLf & FunctionFolderResolution.FuncFolderResolution(ThisSubName, SummaryPathName, "", 0, 2) & vbCrLf & vbCrLf &
                        "フォルダーを作るか" & " Setting で  SummaryPathName  を設定してください。"
        DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.Exclamation, DialogTitle)
        End
      End If
    End If

    '/////////////////////////  AsRcSummaryExeName  /////////////////////////
    AsRcSummaryExePathName = FunctionEnvironmentCharacterChange.FuncEnvironmentCharacterChange(ThisSubName & " 14/16", My.Settings("AsRcSummaryExePathName"), "My.Settings('AsRcSummaryExePathName')")
    ' An empty path means the executable's own folder, and an empty file name means
    ' "AsRcSummary.exe".
    If AsRcSummaryExePathName = "" Then
      AsRcSummaryExePathName = ExecutePathName
    End If

    AsRcSummaryExeFileName = FunctionEnvironmentCharacterChange.FuncEnvironmentCharacterChange(ThisSubName & " 15/16", My.Settings("AsRcSummaryExeFileName"), "My.Settings('AsRcSummaryExeFileName')")
    If AsRcSummaryExeFileName = "" Then
      AsRcSummaryExeFileName = "AsRcSummary.exe"
    End If
    AsRcSummaryExePathFileName = AsRcSummaryExePathName & "\" & AsRcSummaryExeFileName
    If InStr(AsRcSummaryExePathFileName, " ") <> 0 Then
      AsRcSummaryExePathFileName = """" & AsRcSummaryExePathFileName & """"
    End If

    ' The existence tests use the unquoted parts. An existing folder without the file and a
    ' missing folder each end the process, with different messages.
    If System.IO.Directory.Exists(AsRcSummaryExePathName) = True Then
      If System.IO.File.Exists(AsRcSummaryExePathName & "\" & AsRcSummaryExeFileName) = False Then
        DialogMessage = "AsRcSummary.exe のパス が未指定です。" & vbCrLf & vbCrLf &
                        "    " & "Setting で  AsRcSummaryExePathName  を設定してください。"
        DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.Exclamation, DialogTitle)
        End
      End If
    Else
      If AsRcSummaryExePathName = "" Then
        DialogMessage = "AsRcSummary.exe のパス が未指定です。" & vbCrLf & vbCrLf &
                        "    " & "Setting で  AsRcSummaryExePathName  を設定してください。"
        DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.Exclamation, DialogTitle)
        End
      Else
        DialogMessage = "Summary の出力用パス が見つかりません。" & vbCrLf & vbCrLf & FunctionFolderResolution.FuncFolderResolution(ThisSubName, AsRcSummaryExePathName, "", 0, 2) & vbCrLf & vbCrLf &
                        "フォルダーを作るか" & " Setting で  SummaryExePathName  を設定してください。"
        DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.Exclamation, DialogTitle)
        End
      End If
    End If

    '/////////////////////////  LoggingPathName  /////////////////////////
    LoggingPathName = FunctionEnvironmentCharacterChange.FuncEnvironmentCharacterChange(ThisSubName & " 16/16", My.Settings("LoggingPathName"), "My.Settings('LoggingPathName')")
    If LoggingPathName = "" Then
      LoggingPathName = ExecutePathName & "\" & ExecuteBaseName & "_Logging"
    End If

    ' The yyyy_MM part gives a new log file each month per computer and user. The backup uses the
    ' same name with ".LogBak" in the same folder.
    LoggingFileName = ProgramTitle & " " & Format(Now, "yyyy_MM") & " " & ComputerName & " " & UserName & ".Log"
    LoggingPathFileName = LoggingPathName & "\" & LoggingFileName

    LoggingBackupFileName = ProgramTitle & " " & Format(Now, "yyyy_MM") & " " & ComputerName & " " & UserName & ".LogBak"
    LoggingBackupPathFileName = LoggingPathName & "\" & LoggingBackupFileName

    ' The names are built before this check, but nothing is written to the folder in this method.
    If System.IO.Directory.Exists(LoggingPathName) = False Then
      If LoggingPathName = "" Then
        DialogMessage = "Logging の出力パス が未指定です。" & vbCrLf & vbCrLf &
                        "    " & "Setting で  LoggingPathName  を設定してください。"
        DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.Exclamation, DialogTitle)
        End
      Else
        DialogMessage = "Logging の出力パス が見つかりません。" & vbCrLf & vbCrLf & FunctionFolderResolution.FuncFolderResolution(ThisSubName, LoggingPathName, "", 0, 2) & vbCrLf & vbCrLf &
                        "フォルダーを作るか" & " Setting で  LoggingPathName  を設定してください。"
        DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.Exclamation, DialogTitle)
        End
      End If
    End If

    '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////

    For i = 0 To TextBoxCommandArray.Length - 1
      ' One saved width applies to all ten command boxes, and TextBoxWidthUpdate is called after
      ' that.
      TextBoxCommandArray(i).Width = My.Settings("TextBoxCommand_Width")
    Next i

    TextBoxWidthUpdate(ThisSubName)

    ' Focus ends on ButtonClose, so no row text box starts with focus.
    ButtonClose.Select()
  End Sub
End Class
