' Handles the Run button, whose caption picks one of three actions: restart the program with the
' same arguments, reset for a new selection, or build and run a copy script. In run mode it writes
' a Shift_JIS batch file. For each enabled, checked row whose folders both exist, the script runs
' that row's robocopy or xcopy command, with all output going into one shared log. Rows with a
' missing folder are reported instead. The script then runs a summary program over the log, keeps
' a dated copy of the summary, and waits for a key or a timeout. After the script ends, the form
' backs up the log, puts this run's rows at the head of the logging file, updates the last-run
' settings and labels, reads the copy time from the summary, and may close itself after a
' countdown. Failures in these file steps go to LogErrorOut, and then End stops the process.
Option Explicit On

Imports System.IO
Imports System.Text

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The caption moves through a cycle: any caption other than "ReStart" or "Reset" runs the
    ''' copy, which shows "Running" while busy and "Reset" when done, and "Reset" brings the caption
    ''' back to "Run". Paths, flags and row arrays are form-level fields shared with the rest of the
    ''' class.
    ''' </summary>
    Private Sub ButtonRun_Click(sender As Object, e As EventArgs) Handles ButtonRun.Click
        ' Tag of the form "FormName.ButtonRun_Click", passed to every LogErrorOut call and to
        ' FuncEnvironmentCharacterChange.
        Dim CallModule As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name
        Dim bRunFlag As Boolean
        Dim TotalCommandCount As Integer = 0
        Dim CommandCounter As Integer = 0
        Dim CommandText As String = ""
        Dim CommandName As String = ""
        Dim CommandOption As String = ""
        Dim Robocopy_Log_Start As Boolean = False
        Dim EchoStartLine As String = ""
        Dim EchoPadding As String
        Dim EchoPaddingCounter As Integer
        Dim RobocopyLogCopyFileName As String
        Dim RobocopyLogCopyPathFileName As String

        Select Case ButtonRun.Text
            Case "ReStart"
                LabelCtrlView.Visible = False
                ' Settings are saved before relaunch so that the new process starts from the
                ' current values.
                My.Settings.Save()

                Dim s As String = ""
                ' Element 0 is the executable path, so copying starts at 1. Each argument is
                ' quoted and a space goes before every one after the first: {exe, a, b c} gives
                ' "a" "b c" with quotes kept.
                Dim CommandLineArgs As String() = System.Environment.GetCommandLineArgs()
                For i As Integer = 1 To CommandLineArgs.Length - 1
                    If 1 < i Then
                        s += " "
                    End If
                    s += """" + CommandLineArgs(i) + """"
                Next
                ' Starts the new instance first, then exits. End then stops this process at once.
                Process.Start(Application.ExecutablePath, s)
                Application.Exit()
                End
            Case "Reset"
                ' Reset clears the bank selection and the saved AdjustmentDated value, turns the
                ' caption back to "Run", reloads the form through FormMainLoad and returns without
                ' building a script.
                BankChousa = False
                Bank = ""

                TextBoxBankName.Text = ""
                My.Settings("AdjustmentDated") = ""
                My.Settings.Save()
                TextBoxAdjustmentDated.Text = ""
                LabelAdjustmentDated.Enabled = False
                ButtonRun.Text = "Run"
                LabelCtrlView.Visible = True
                FormMainLoad(CallModule)
                '
                ButtonClose.Select()
                Return
            Case Else
                ' The mask covers every key and modifier bit, so holding any key (for example
                ' Shift) while clicking sets BatViewFlag. The script is then opened in Notepad and
                ' the user is asked before it runs.
                If (Control.ModifierKeys And (Keys.KeyCode Or Keys.Modifiers)) <> Keys.None Then
                    BatViewFlag = True
                End If
        End Select

        Cursor.Current = Cursors.WaitCursor

        ' Yellow marks that this run is set to close by itself. The flag can still be cleared
        ' below if a row has a missing folder.
        If AutoCloseFlag = True Then
            CheckBoxAutoClose.BackColor = Color.Yellow
        Else
            CheckBoxAutoClose.BackColor = Color.FromKnownColor(KnownColor.Control)
        End If

        '#############
        '#  初期設定
        '#############
        TotalCommandCount = 0
        CommandCounter = 0
        CommandText = ""
        CommandName = ""
        CommandOption = ""
        Robocopy_Log_Start = False
        EchoStartLine = ""
        ' Eleven slots (0 to 10). Only checked rows are filled, and the other slots stay Nothing.
        ' The row loops below stop at index 9.
        SourceArray = New Object(10) {}
        DestinationArray = New Object(10) {}

        ' The buttons are disabled so that no second run or settings change can start while the
        ' script is built and run.
        ButtonRun.Text = "Running"
        LabelCtrlView.Visible = False
        ButtonRun.ForeColor = Color.FromKnownColor(KnownColor.WindowText)     'Text の色
        ButtonRun.BackColor = Color.FromKnownColor(KnownColor.Control)
        ButtonRun.Enabled = False
        ButtonSetting.Enabled = False
        ButtonClose.Enabled = False

        '
        ' Bat File 作成
        '
        BatFileName = ExecuteBaseName & " " & ComputerName & " " & UserName & " " & Bank & ".bat"

        ' Append is False, so each run overwrites the script of the same name. Shift_JIS is used
        ' to encode the Japanese echo text.
        Dim sw As New StreamWriter(BatPathName + "\" + BatFileName, False, Encoding.GetEncoding("Shift_JIS"))
        ' BatHeadSpace is put before every generated line except the copy command itself and the
        ' blank lines around it.
        sw.Write(BatHeadSpace & "@echo off" & sw.NewLine)

        ' With auto close, the date header echo is left out and the TitleAutoClose marker is added
        ' to every window title set later.
        If AutoCloseFlag = True Then
            TitleAutoClose = "  ● Auto close ●"
        Else
            sw.Write(BatHeadSpace & "echo " & DialogTitle & "  " & Now() & sw.NewLine)
        End If

        '############################
        '#  Robocopy 動作の事前調整
        '############################
        For i = 0 To CheckBoxNameArray.Length - 1
            Select Case i
                Case 0
                    ' The Enabled state is read from the named checkbox for each index. Any index
                    ' above 9 shows an overflow message and ends the process.
                    bRunFlag = CheckBoxName0.Enabled
                Case 1
                    bRunFlag = CheckBoxName1.Enabled
                Case 2
                    bRunFlag = CheckBoxName2.Enabled
                Case 3
                    bRunFlag = CheckBoxName3.Enabled
                Case 4
                    bRunFlag = CheckBoxName4.Enabled
                Case 5
                    bRunFlag = CheckBoxName5.Enabled
                Case 6
                    bRunFlag = CheckBoxName6.Enabled
                Case 7
                    bRunFlag = CheckBoxName7.Enabled
                Case 8
                    bRunFlag = CheckBoxName8.Enabled
                Case 9
                    bRunFlag = CheckBoxName9.Enabled
                Case Else
                    DialogMessage = "CheckBoxNameArray Overflow! 1/3"
                    DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.Exclamation, DialogTitle)
                    End
            End Select

            If (bRunFlag = True) And CheckBoxNameArray(i).Checked = True Then
                ' Counts every enabled, checked row, whether or not its folders exist. The rows
                ' copied and the rows reported missing are therefore numbered together out of this
                ' one total.
                TotalCommandCount += 1
            End If
        Next

        '##################################
        '#  Robocopy 動作の実施条件を調整
        '##################################
        For i = 0 To CheckBoxNameArray.Length - 1
            If CheckBoxNameArray(i).Checked = True Then
                ' A path containing a space is wrapped in double quotes so that it reaches the
                ' command as one argument: C:\My Data becomes "C:\My Data". Paths with no space
                ' pass unchanged.
                If InStr(TextBoxSourceArray(i).Text, " ") = 0 Then
                    SourceArray(i) = TextBoxSourceArray(i).Text
                Else
                    SourceArray(i) = """" & TextBoxSourceArray(i).Text & """"
                End If

                If InStr(TextBoxDestinationArray(i).Text, " ") = 0 Then
                    DestinationArray(i) = TextBoxDestinationArray(i).Text
                Else
                    DestinationArray(i) = """" & TextBoxDestinationArray(i).Text & """"
                End If
            End If
        Next

        EchoPadding = ""
        EchoPaddingCounter = 0
        ' Day abbreviation in en-US (such as "Mon") whatever the system culture. It is used in the
        ' backup file names and the logging lines.
        DayOfWeek = Now().ToString("ddd", System.Globalization.CultureInfo.CreateSpecificCulture("en-US"))

        ' Robocopy_Log_Start was set False above, so these deletes are always written and the
        ' summary block below always runs. Old files must go first because the timestamp and XCOPY
        ' lines append with >>. The log is made again empty, so it is there for the summary and the
        ' backup copy even when no row is copied.
        If Robocopy_Log_Start = False Then
            sw.Write(BatHeadSpace & "if exist " & RobocopyLogPathFileName & " del " & RobocopyLogPathFileName & sw.NewLine)
            sw.Write(BatHeadSpace & "type nul >> " & RobocopyLogPathFileName & sw.NewLine)
            sw.Write(BatHeadSpace & "if exist " & SummaryPathFileName & " del " & SummaryPathFileName & sw.NewLine)
            Robocopy_Log_Start = True
        End If

        ' Copy time saved by the previous run for this bank. When present it is added to each
        ' window title, prefixed with a label.
        Dim TitleLastCopyTime As String = CType(My.Settings("LastCopyTime" & Bank), String)
        If TitleLastCopyTime <> "" Then
            TitleLastCopyTime = "  LastCopyTime " & TitleLastCopyTime
        End If

        '########################################
        '#  Folder Copy(RoboCopy) Main Execute
        '########################################
        For i = 0 To CheckBoxNameArray.Length - 1
            ' Second pass: a block is written only for rows that are enabled and checked and whose
            ' source and destination folders both exist now, while the script is being built.
            Select Case i
                Case 0
                    bRunFlag = CheckBoxName0.Enabled
                Case 1
                    bRunFlag = CheckBoxName1.Enabled
                Case 2
                    bRunFlag = CheckBoxName2.Enabled
                Case 3
                    bRunFlag = CheckBoxName3.Enabled
                Case 4
                    bRunFlag = CheckBoxName4.Enabled
                Case 5
                    bRunFlag = CheckBoxName5.Enabled
                Case 6
                    bRunFlag = CheckBoxName6.Enabled
                Case 7
                    bRunFlag = CheckBoxName7.Enabled
                Case 8
                    bRunFlag = CheckBoxName8.Enabled
                Case 9
                    bRunFlag = CheckBoxName9.Enabled
                Case Else
                    DialogMessage = "CheckBoxNameArray Overflow! 2/3"
                    DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.Exclamation, DialogTitle)
                    End
            End Select

            If (bRunFlag = True) And CheckBoxNameArray(i).Checked = True And Directory.Exists(TextBoxSourceArray(i).Text) = True And Directory.Exists(TextBoxDestinationArray(i).Text) = True Then
                sw.Write(BatHeadSpace & "@echo." & sw.NewLine)
                ' Numbering continues in the missing-folder loop below, so all numbered blocks
                ' together run from 1 up to TotalCommandCount.
                CommandCounter += 1
                CommandText = TextBoxCommandArray(i).Text
                ' Splits the command text at its first space: "robocopy /MIR /LOG+" gives
                ' CommandName "robocopy" and CommandOption "/MIR /LOG+". The added space lets a
                ' text with no space still yield its whole text as CommandName and no option.
                CommandName = Microsoft.VisualBasic.Left(CommandText & " ", InStr((CommandText & " "), " ") - 1)
                CommandOption = Mid(CommandText, InStr((CommandText & " "), " ") + 1)
                ' The two type strings are padded to the same width for the log timestamp lines.
                ' "xCopy    " also marks the xcopy-only header and footer below.
                CommandType = ""

                ' Only robocopy or xcopy is accepted, in any letter case. Any other command name
                ' shows a message and ends the process.
                Select Case UCase(CommandName)
                    Case "ROBOCOPY", "XCOPY"
                        Select Case UCase(CommandName)
                            Case "ROBOCOPY"
                                CommandType = "Robocopy "
                                ReDirectCommand = ""

                                ' Takes the last space-separated word of the options. If it is
                                ' /LOG or /LOG+, the log path is joined with a colon: "/MIR /LOG+"
                                ' becomes "/MIR /LOG+:<log>". Otherwise the path is added after a
                                ' space. If the options hold no space, the whole option text
                                ' counts as the last word.
                                Select Case UCase(Microsoft.VisualBasic.Right(CommandOption, (Len(CommandOption) - InStrRev(CommandOption, " "))))
                                    Case "/LOG", "/LOG+"
                                        CommandOption &= ":" & RobocopyLogPathFileName
                                    Case Else
                                        CommandOption &= " " & RobocopyLogPathFileName
                                End Select

                                ' Str puts a leading space before a positive number and Trim
                                ' removes it from the total. For counter 2 of 5 the title reads
                                ' "FolderCopy  2/5".
                                sw.Write(BatHeadSpace & "title ● FolderCopy " & Str(CommandCounter) & "/" & Trim(Str(TotalCommandCount)) & TitleLastCopyTime & TitleAutoClose & sw.NewLine)

                                ' Held back so that it can be written later with the source path
                                ' added. Its byte length also sets the padding below.
                                EchoStartLine = "@echo ▼" & Str(CommandCounter) & " of" & Str(TotalCommandCount) & _
                                            "  " & CheckBoxNameArray(i).Text & _
                                            " Start " & _
                                            CommandName
                                ' Start marker appended to the shared log. cmd replaces %time%
                                ' when the script runs, not when it is built.
                                sw.Write(BatHeadSpace & "@echo TimeStamp " & Str(CommandCounter) & " of" & Str(TotalCommandCount) & _
                                         " Start %time%  " & CommandType & " " & CheckBoxNameArray(i).Text & _
                                         " >> " & RobocopyLogPathFileName & sw.NewLine)

                            Case "XCOPY"
                                CommandType = "xCopy    "
                                ' XCOPY gets no log option here, so its console output is appended
                                ' to the same log with >>. For Robocopy, ReDirectCommand stays
                                ' empty and the log path goes through the option above.
                                ReDirectCommand = " >> " & RobocopyLogPathFileName
                                sw.Write(BatHeadSpace & "title ● FolderCopy " & Str(CommandCounter) & "/" & Trim(Str(TotalCommandCount)) & TitleLastCopyTime & TitleAutoClose & sw.NewLine)

                                EchoStartLine = "@echo ▼" & Str(CommandCounter) & " of" & Str(TotalCommandCount) & _
                                            "  " & CheckBoxNameArray(i).Text & _
                                            " Start " & _
                                            CommandName

                                sw.Write(BatHeadSpace & "@echo TimeStamp " & Str(CommandCounter) & " of" & Str(TotalCommandCount) & _
                                         " Start %time%  " & CommandType & " " & CheckBoxNameArray(i).Text & _
                                         " >> " & RobocopyLogPathFileName & sw.NewLine)
                        End Select

                        EchoPadding = ""
                        ' The padding is measured in Shift_JIS bytes, where ▼ counts as two. It
                        ' equals the width of the echoed first line plus its trailing space. For
                        ' "@echo ▼ 1 of 1  A Start robocopy" (33 bytes), 28 spaces line up the
                        ' destination and options under the source.
                        For EchoPaddingCounter = 1 To System.Text.Encoding.GetEncoding(932).GetByteCount(EchoStartLine) - 5
                            EchoPadding = EchoPadding & " "
                        Next
                        ' Three console lines: the start line with the source, then the
                        ' destination, then the final options, including the log path.
                        sw.Write(BatHeadSpace & EchoStartLine & " " & SourceArray(i) & vbCrLf & _
                                 BatHeadSpace & "@echo " & EchoPadding & DestinationArray(i) & vbCrLf & _
                                 BatHeadSpace & "@echo " & EchoPadding & CommandOption & sw.NewLine)

                        '# XCOPY はタイトルとフォルダーパスを分離する。
                        If CommandType = "xCopy    " Then
                            ' Writes a framed header into the log that names the source,
                            ' destination and options, before xcopy's own output is appended.
                            sw.Write(BatHeadSpace & "@echo. >> " & RobocopyLogPathFileName & sw.NewLine)
                            sw.Write(BatHeadSpace & "@echo ======================================================================================= >> " & RobocopyLogPathFileName & sw.NewLine)
                            sw.Write(BatHeadSpace & "@echo         XCOPY : ファイルとディレクトリ (サブディレクトリを含む) をコピー >> " & RobocopyLogPathFileName & sw.NewLine)
                            sw.Write(BatHeadSpace & "@echo --------------------------------------------------------------------------------------- >> " & RobocopyLogPathFileName & sw.NewLine)
                            sw.Write(BatHeadSpace & "@echo. >> " & RobocopyLogPathFileName & sw.NewLine)
                            sw.Write(BatHeadSpace & "@echo      コピー元 : " & SourceArray(i) & " >> " & RobocopyLogPathFileName & sw.NewLine)
                            sw.Write(BatHeadSpace & "@echo      コピー先 : " & DestinationArray(i) & " >> " & RobocopyLogPathFileName & sw.NewLine)
                            sw.Write(BatHeadSpace & "@echo. >> " & RobocopyLogPathFileName & sw.NewLine)
                            sw.Write(BatHeadSpace & "@echo    オプション : " & CommandOption & " >> " & RobocopyLogPathFileName & sw.NewLine)
                            sw.Write(BatHeadSpace & "@echo. >> " & RobocopyLogPathFileName & sw.NewLine)
                            sw.Write(BatHeadSpace & "@echo --------------------------------------------------------------------------------------- >> " & RobocopyLogPathFileName & sw.NewLine)
                        End If

                        sw.Write(BatHeadSpace & vbCrLf)
                        ' The real command line, written without BatHeadSpace. Robocopy gets the
                        ' log through its options, and xcopy gets it through the >> redirect.
                        sw.Write(CommandName & " " & SourceArray(i) & " " & DestinationArray(i) & " " & CommandOption & ReDirectCommand & sw.NewLine)
                        sw.Write(vbCrLf)

                        '# XCOPY はタイトルとフォルダーパスを分離する。
                        If CommandType = "xCopy    " Then
                            ' Closes the xcopy frame in the log after the command's appended
                            ' output.
                            sw.Write(BatHeadSpace & "@echo ======================================================================================= >> " & RobocopyLogPathFileName & sw.NewLine)
                            sw.Write(BatHeadSpace & "@echo. >> " & RobocopyLogPathFileName & sw.NewLine)
                        End If

                        ' End timestamp goes to the log, and the matching ▲ end line goes to the
                        ' console.
                        sw.Write(BatHeadSpace & "@echo TimeStamp " & Str(CommandCounter) & " of" & Str(TotalCommandCount) & " End   %time% >> " & RobocopyLogPathFileName & sw.NewLine)
                        sw.Write(BatHeadSpace & "@echo ▲" & Str(CommandCounter) & " of" & Str(TotalCommandCount) & "  " & CheckBoxNameArray(i).Text & " End " & CommandName & sw.NewLine)
                    Case Else
                        ' Unsupported command names end the process here, after this message.
                        DialogMessage = "指定されたコマンド '" & CommandName & "には対応してません。"
                        DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.Exclamation, DialogTitle)
                        End
                End Select
            End If
        Next

        '##########################################
        '#  Robocopy 動作の実施条件を満たさない場合
        '##########################################
        For i = 0 To CheckBoxNameArray.Length - 1
            ' Third pass: enabled, checked rows with a missing source or destination. They are
            ' numbered after the copied rows and reported with their raw, unquoted texts.
            Select Case i
                Case 0
                    bRunFlag = CheckBoxName0.Enabled
                Case 1
                    bRunFlag = CheckBoxName1.Enabled
                Case 2
                    bRunFlag = CheckBoxName2.Enabled
                Case 3
                    bRunFlag = CheckBoxName3.Enabled
                Case 4
                    bRunFlag = CheckBoxName4.Enabled
                Case 5
                    bRunFlag = CheckBoxName5.Enabled
                Case 6
                    bRunFlag = CheckBoxName6.Enabled
                Case 7
                    bRunFlag = CheckBoxName7.Enabled
                Case 8
                    bRunFlag = CheckBoxName8.Enabled
                Case 9
                    bRunFlag = CheckBoxName9.Enabled
                Case Else
                    DialogMessage = "CheckBoxNameArray Overflow! 3/3"
                    DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.Exclamation, DialogTitle)
                    End
            End Select

            If (bRunFlag = True) And CheckBoxNameArray(i).Checked = True And (Directory.Exists(TextBoxSourceArray(i).Text) = False Or Directory.Exists(TextBoxDestinationArray(i).Text) = False) Then
                sw.Write(BatHeadSpace & "@echo." & sw.NewLine)
                CommandCounter += 1
                sw.Write(BatHeadSpace & "@echo ▼" & Str(CommandCounter) & " of" & Str(TotalCommandCount) & "  " & CheckBoxNameArray(i).Text & " Start    " & TextBoxCommandArray(i).Text & " " & TextBoxSourceArray(i).Text & " " & TextBoxDestinationArray(i).Text & sw.NewLine)

                ' Each missing folder gets its own ◆ line, so a row may report both.
                If Directory.Exists(TextBoxSourceArray(i).Text) = False Then
                    sw.Write(BatHeadSpace & "@echo ◆ Source folder not found.  " & TextBoxSourceArray(i).Text & sw.NewLine)
                End If
                If Directory.Exists(TextBoxDestinationArray(i).Text) = False Then
                    sw.Write(BatHeadSpace & "@echo ◆ Destination folder not found.  " & TextBoxDestinationArray(i).Text & sw.NewLine)
                End If

                sw.Write(BatHeadSpace & "@echo ▲" & Str(CommandCounter) & " of" & Str(TotalCommandCount) & "  " & CheckBoxNameArray(i).Text & " End" & sw.NewLine)
                ' Clearing the flag makes the script end with a pause instead of a timeout, and it
                ' also stops the closing countdown at the end of this method.
                AutoCloseFlag = False
            End If
        Next
        sw.Write(BatHeadSpace & "@echo." & sw.NewLine)
        If Robocopy_Log_Start = True Then

            ' ExtraFlag adds the " /Extra " switch to the summary program's arguments.
            If ExtraFlag = True Then
                ExtraCommand = " /Extra "
            End If

            sw.Write(BatHeadSpace & "@echo." & sw.NewLine)
            sw.Write(BatHeadSpace & "title 〇● FolderCopy Summary." & TitleLastCopyTime & TitleAutoClose & sw.NewLine)

            ' Runs the summary program with the shared log as input and the summary file as
            ' output.
            sw.Write(BatHeadSpace & AsRcSummaryExePathFileName & " " & RobocopyLogPathFileName & " " & SummaryPathFileName & ExtraCommand & sw.NewLine)

            ' The timestamp is fixed when the script is built. Four characters (the extension) are
            ' cut from the summary path. "C:\L\Summary.log" with computer PC1 and bank A gives
            ' "C:\L\Summary PC1 A yyyy_MM_dd Mon HH_mm_ss.log".
            Dim _YMD As String = Format(Now(), "yyyy_MM_dd")
            Dim _HMS As String = Format(Now(), "HH_mm_ss")
            sw.Write(BatHeadSpace & "copy " & """" & SummaryPathFileName & """" _
                                          & " " & """" & Microsoft.VisualBasic.Left(SummaryPathFileName, (Microsoft.VisualBasic.Len(SummaryPathFileName) - 4)) _
                                         & " " & ComputerName _
                                         & " " & Bank _
                                         & " " & _YMD _
                                         & " " & DayOfWeek _
                                         & " " & _HMS _
                                         & ".log" & """" & sw.NewLine)

            sw.Write(BatHeadSpace & "title 〇〇● FolderCopy Type" & TitleLastCopyTime & TitleAutoClose & sw.NewLine)

            ' Shows the summary in the console before the script's closing step.
            sw.Write(BatHeadSpace & "type " & SummaryPathFileName & sw.NewLine)
        End If

        ' StrConv Wide turns "3" into the full-width digit used in the Japanese message. The same
        ' value, left narrow, is passed to timeout.
        Dim TimeoutSec As String = "3"
        sw.Write(BatHeadSpace & "title ■■■■ FolderCopy Complete." & TitleLastCopyTime & TitleAutoClose & sw.NewLine)
        If AutoCloseFlag = True Then
            sw.Write(BatHeadSpace & "@echo " & StrConv(TimeoutSec, VbStrConv.Wide) & "秒後にこの画面を閉じます。　お待ちください ..." & sw.NewLine)
            sw.Write(BatHeadSpace & "timeout " & TimeoutSec & " > Nul" & sw.NewLine)
        Else
            sw.Write(BatHeadSpace & "@echo この画面を閉じます。　何かキーを押してください。" & sw.NewLine)
            sw.Write(BatHeadSpace & "pause > nul" & sw.NewLine)
        End If
        ' The writer must be closed, which flushes its buffer, before the script is opened or run.
        sw.Close()

        '##############
        'Bat File View
        '##############
        If BatViewFlag = True Then
            Dim BatFile As String
            BatFile = BatPathName + "\" + BatFileName
            ' Quoted, as the name holds spaces, so the whole path reaches Notepad as one argument.
            Process.Start("notepad.exe", """" + BatFile + """")

            DialogMessage = "BAT を実行しますか？"
            DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, DialogTitle)
            If DialogAnswer <> MsgBoxResult.Yes Then
                End
            End If
        End If

        '--------------
        'Bat File Exec
        '--------------
        If System.IO.File.Exists(BatPathName + "\" + BatFileName + " - ショートカット.lnk") = True Then
            ' A shortcut next to the script is preferred, first the "- ショートカット.lnk" form and then
            ' "<name>.lnk". It is opened through the shell and waited on.
            System.Diagnostics.Process.Start(BatPathName + "\" + BatFileName + " - ショートカット.lnk").WaitForExit()
        ElseIf System.IO.File.Exists(BatPathName + "\" + BatFileName + ".lnk") = True Then
            System.Diagnostics.Process.Start(BatPathName + "\" + BatFileName + ".lnk").WaitForExit()
        Else
            ' The command processor is started by name on the script, so the script runs whether or
            ' not the system opens .bat files itself.
            Dim BatProcess As System.Diagnostics.Process = System.Diagnostics.Process.Start("cmd.exe", "/c """ + BatPathName + "\" + BatFileName + """")
            ' Lets the form repaint once before the blocking wait. The form does not respond again
            ' until the script exits.
            Application.DoEvents()
            BatProcess.WaitForExit()
        End If

        '#####################################
        '# Robocopy Log File の Backup & Clean Copy
        '#####################################
        RobocopyLogCopyFileName = Microsoft.VisualBasic.Left(RobocopyLogFileName, (Microsoft.VisualBasic.InStrRev(RobocopyLogFileName, ".") - 1)) + " " + Format(Now(), "yyyy_MM_dd") + " " + DayOfWeek + "  " + Format(Now(), "HH_mm_ss") + ".Log"
        RobocopyLogCopyPathFileName = RobocopyLogPathName + "\" + RobocopyLogCopyFileName

        Try
            ' File.Copy without overwrite throws if the name already exists. Any failure is logged
            ' with all the parts of the name, and then the process ends.
            System.IO.File.Copy(RobocopyLogPathFileName, RobocopyLogCopyPathFileName)
        Catch _Exception As Exception
            LogErrorOut(CallModule, CallModule + " Line 532")
            LogErrorOut(CallModule, "")
            LogErrorOut(CallModule, "      RobocopyLogPathFileName = '" & RobocopyLogPathFileName & "'")
            LogErrorOut(CallModule, "  RobocopyLogCopyPathFileName = '" & RobocopyLogCopyPathFileName & "'")
            LogErrorOut(CallModule, "")
            LogErrorOut(CallModule, "          RobocopyLogPathName = '" & RobocopyLogPathName & "'")
            LogErrorOut(CallModule, "          RobocopyLogFileName = '" & RobocopyLogFileName & "'")
            LogErrorOut(CallModule, "      RobocopyLogCopyFileName = '" & RobocopyLogCopyFileName & "'")
            LogErrorOut(CallModule, "")
            LogErrorOut(CallModule, _Exception.Message)
            End
        End Try

        '# File Logging Data Backup / copy
        '----------------------------------
        If System.IO.File.Exists(LoggingBackupPathFileName) = True Then
            ' Rotation: the old backup is removed, and the current logging file becomes the
            ' backup.
            System.IO.File.Delete(LoggingBackupPathFileName)
        End If

        If System.IO.File.Exists(LoggingPathFileName) = True Then
            System.IO.File.Move(LoggingPathFileName, LoggingBackupPathFileName)
        Else
            Try
                Dim objStream As StreamWriter
                ' With no logging file yet, an empty backup is created so that the reader below
                ' always finds a file to open.
                objStream = New System.IO.StreamWriter(LoggingBackupPathFileName, True, System.Text.Encoding.GetEncoding("Shift_JIS"))
                objStream.Close()
            Catch _Exception As Exception
                LogErrorOut(CallModule, CallModule + " Line 566")
                LogErrorOut(CallModule, "")
                LogErrorOut(CallModule, "     LoggingBackupPathFileName = '" & LoggingBackupPathFileName & "'")
                LogErrorOut(CallModule, "")
                LogErrorOut(CallModule, "               LoggingPathName = '" & LoggingPathName & "'")
                LogErrorOut(CallModule, "               LoggingFileName = '" & LoggingFileName & "'")
                LogErrorOut(CallModule, "")
                LogErrorOut(CallModule, _Exception.Message)
                End
            End Try
        End If
        ' Rebuilds the logging file newest first: this run's rows, then a separator, then every
        ' line of the previous content.
        Try
            Dim objStreamRead As StreamReader
            Dim objStreamWrite As StreamWriter

            objStreamRead = New StreamReader(LoggingBackupPathFileName, System.Text.Encoding.GetEncoding("Shift_JIS"))
            objStreamWrite = New StreamWriter(LoggingPathFileName, False, System.Text.Encoding.GetEncoding("Shift_JIS"))

            For i = 0 To CheckBoxNameArray.Length - 1

                ' Folders are checked again here, after the script has run, so the rows recorded
                ' can differ from the rows the script copied.
                If (CheckBoxNameArray(i).Enabled = True) And (CheckBoxNameArray(i).Checked = True) And Directory.Exists(TextBoxSourceArray(i).Text) = True And Directory.Exists(TextBoxDestinationArray(i).Text) = True Then
                    ' For a drive-letter destination such as "E:\Backup", the volume label of
                    ' drive E is added to the time line. Paths without a drive letter get the time
                    ' only.
                    If Mid(TextBoxDestinationArray(i).Text, 2, 1) = ":" Then
                        Dim MyDrive As New System.IO.DriveInfo(Microsoft.VisualBasic.Left(TextBoxDestinationArray(i).Text, 1))
                        objStreamWrite.Write(Format(Now(), "yyyy/MM/dd") + " " + DayOfWeek + "  " + Format(Now(), "HH:mm:ss") & "  " & MyDrive.VolumeLabel & vbCrLf)
                    Else
                        objStreamWrite.Write(Format(Now(), "yyyy/MM/dd") + " " + DayOfWeek + "  " + Format(Now(), "HH:mm:ss") & vbCrLf)
                    End If
                    objStreamWrite.Write("    " + TextBoxCommandArray(i).Text & vbCrLf & _
                                     "        " + TextBoxSourceArray(i).Text & vbCrLf & _
                                     "        " + TextBoxDestinationArray(i).Text & objStreamWrite.NewLine)
                End If
            Next

            objStreamWrite.Write("---------- ---  --------  ----------------------------" & vbCrLf)
            ' Peek returns -1 at the end of the stream, so each old line is copied exactly once.
            While objStreamRead.Peek() > -1
                objStreamWrite.Write(objStreamRead.ReadLine & vbCrLf)
            End While
            ' At the end of the stream ReadLine returns Nothing, which joins as an empty string,
            ' so this writes one more empty line.
            objStreamWrite.Write(objStreamRead.ReadLine & vbCrLf)
            objStreamWrite.Close()
            objStreamRead.Close()
        Catch _Exception As Exception
            ' The logged details include every row's source and destination text, to help trace
            ' which path caused the failure.
            LogErrorOut(CallModule, CallModule + " Line 618")
            LogErrorOut(CallModule, "")
            LogErrorOut(CallModule, " LoggingBackupPathFileName= '" & LoggingBackupPathFileName & "'")
            LogErrorOut(CallModule, "      LoggingPathFileName = '" & LoggingPathFileName & "'")
            LogErrorOut(CallModule, "")

            For i = 0 To CheckBoxNameArray.Length - 1
                LogErrorOut(CallModule, "     TextBoxSourceArray( " & i.ToString & " ) = '" & TextBoxSourceArray(i).Text & "'")
                LogErrorOut(CallModule, "TextBoxDestinationArray( " & i.ToString & " ) = '" & TextBoxDestinationArray(i).Text & "'")
                LogErrorOut(CallModule, "")
            Next

            LogErrorOut(CallModule, _Exception.Message)
            End
        End Try

        '####################################################
        '＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊
        '＊                             ＊
        '＊       F o l d e r   C o p y 完 了 通 知 開 始   ＊
        '＊                             ＊
        '＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊
        '####################################################
        If CheckBoxBeep.Checked = True Then
            System.Media.SystemSounds.Beep.Play()
            ' Setting TopMost on and straight off brings the form to the front once without
            ' keeping it above other windows.
            TopMost = True
            TopMost = False
        End If
        '####################################################
        '＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊
        '＊                             ＊
        '＊       F o l d e r   C o p y 完 了 通 知 終 了   ＊
        '＊                             ＊
        '＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊
        '####################################################

        ButtonRun.Text = "Reset"
        ' Yellow "Reset" caption: the next click goes through the Reset branch.
        ButtonRun.ForeColor = Color.Black
        ButtonRun.BackColor = Color.Yellow
        ButtonRun.Enabled = True
        LabelCtrlView.Visible = False
        ButtonSetting.Enabled = True
        ButtonClose.Enabled = True

        ButtonClose.Select()

        ' Saved as "yyyy/MM/dd HH:mm:ss", 19 characters per bank, which the label code below
        ' depends on.
        My.Settings("LastDateTime" & Bank) = Format(Now(), "yyyy/MM/dd") + " " + Format(Now(), "HH:mm:ss")

        TextBoxBankName.Text = CType(My.Settings("BankName" & Bank), String)

        '
        ' 前回運転日付の表示
        '
        Dim Dated As String = Microsoft.VisualBasic.Left(CType(My.Settings("LastDateTime" & Bank), String), 10)

        ' The first 10 characters are the date. The last 9 are the space and time, so a run today
        ' shows "     Today" followed by " HH:mm:ss". Older dates show the full stored text.
        If Dated = Format(Now().AddDays(0), "yyyy/MM/dd") Then
            LabelLastDateTime.Text = "     Today" + Microsoft.VisualBasic.Right(CType(My.Settings("LastDateTime" & Bank), String), 9)
        ElseIf Dated = Format(Now().AddDays(-1), "yyyy/MM/dd") Then
            LabelLastDateTime.Text = " Yesterday" + Microsoft.VisualBasic.Right(CType(My.Settings("LastDateTime" & Bank), String), 9)
        Else
            LabelLastDateTime.Text = CType(My.Settings("LastDateTime" & Bank), String)
        End If
        ColorSetting(CallModule)

        ' Repaints the updated labels and colours before the summary read and the countdown.
        Me.Refresh()

        Try
            Dim EnvSummaryPathFileName As String = ""
            EnvSummaryPathFileName = FuncEnvironmentCharacterChange(CallModule + "  8/16", SummaryPathFileName, "SummaryPathFileName")
            Dim sLine As String
            Dim sr As StreamReader = New StreamReader(EnvSummaryPathFileName, System.Text.Encoding.GetEncoding("Shift_JIS"))

            ' The summary file is read once the script has finished, so its total line reflects
            ' this run.
            While sr.Peek() > -1
                sLine = sr.ReadLine()
                ' The summary's total line starts with 26 spaces, "Total" and two more spaces. The
                ' time in the eleven characters from column 34, such as 1'21.00" or 9.75", becomes
                ' LastCopyTime, which the titles show on the next run. Only the first such line is
                ' used.
                If Microsoft.VisualBasic.Left(sLine, 31) = Space(26) & "Total" Then
                    My.Settings("LastCopyTime" & Bank) = Trim(Mid(sLine, 34, 11))
                    Exit While
                End If
            End While
            sr.Close()
        Catch _Exception As Exception
            LogErrorOut(CallModule, CallModule + "  Line 682")
            LogErrorOut(CallModule, "")
            LogErrorOut(CallModule, "SummaryPathFileName = '" & SummaryPathFileName & "'")
            LogErrorOut(CallModule, "")
            LogErrorOut(CallModule, _Exception.Message)
            End
        End Try

        ' Counts down from 7 to 0, blinking the checkbox with two 200 ms sleeps per step, about
        ' 3.2 seconds in all. DoEvents lets clicks be handled during the count.
        If AutoCloseFlag = True Then
            For intCount As Integer = 7 To 0 Step -1
                CheckBoxAutoClose.Text = "Auto close " + intCount.ToString
                CheckBoxAutoClose.BackColor = Color.Yellow
                System.Threading.Thread.Sleep(200)
                Application.DoEvents()
                CheckBoxAutoClose.BackColor = Color.FromKnownColor(KnownColor.Control)
                System.Threading.Thread.Sleep(200)
                Application.DoEvents()
                ' If AutoCloseFlag has become False during DoEvents, the caption and colour are
                ' restored and the method returns, leaving the form open.
                If AutoCloseFlag = False Then
                    CheckBoxAutoClose.BackColor = Color.FromKnownColor(KnownColor.WindowText)
                    CheckBoxAutoClose.Text = "Auto close"
                    CheckBoxAutoClose.BackColor = Color.FromKnownColor(KnownColor.Control)
                    Exit Sub
                End If
            Next
            ' Reached only when the full countdown ends with the flag still set.
            Me.Close()
        End If
    End Sub

End Class
