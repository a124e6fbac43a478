''' <summary>
''' Expands %NAME% references in a path string into environment variable values, one pair of percent
''' signs per pass, and jumps back with GoTo until no % remains. Each pass finds the first % and the
''' next one. It asks Environment.ExpandEnvironmentVariables for that slice and splices the result
''' between the text before and after it. A lone %, or a name that expands to nothing or to itself,
''' is logged through LogErrorOut with the path laid out by FuncFolderResolution, may prompt the
''' user, and returns whatever was replaced so far. The counters and the dialog-suppress flag are
''' module-level, so they persist for the whole run.
''' </summary>
Module FunctionEnvironmentCharacterChange                                                                               ' 環境設定文字 %...%を実際の文字列に置き替え
    ''' <summary>
    ''' Counts every call for the whole run, empty input included, and is shown in each error report
    ''' so the failing call can be located.
    ''' </summary>
    Private CallCount As Integer = 0                                                                                    ' 呼び出し回数
    ''' <summary>
    ''' Running total of failed expansions across all calls; only ever incremented, never reset.
    ''' </summary>
    Private ErrorCount As Integer = 0                                                                                   ' エラー回数
    Private ExitDoFlag As Boolean = False                                                                               ' エラー処理抜け出しフラグ
    ''' <summary>
    ''' Once the user answers No, this stays True for the rest of the run, and every later failure
    ''' is logged without a dialog.
    ''' </summary>
    Private ErrorsContinueFlag As Boolean = False                                                                       ' エラー継続フラグ

    '===============================================================================
    '       環境設定文字の置き替え
    '            引数              説明
    '           ---------------------------------------------------------------
    '           CallModule        呼び出し元モジュール名
    '           OriginalPathName  環境設定文字を含む名称
    '           ItemName          項目名
    '===============================================================================
    Public Function FuncEnvironmentCharacterChange(ByVal CallModule As String,                                         ' 呼び出し元モジュール名
                                OriginalPathName As String,                                                             ' 環境設定文字を含む名称
                                ByVal ItemName As String                                                                ' 項目名
                                ) As String

        ' The method name labels both the dialog text and the LogErrorOut entries.
        Dim ThisMethod As String = System.Reflection.MethodBase.GetCurrentMethod.Name

        '===============================================================================
        '   実行開始プロセス
        '===============================================================================
        Dim WorkPathName As String = OriginalPathName
        ' A 0-based index from IndexOf, as is RightPosition below; RightPosition is -1 when the
        ' first % has no partner.
        Dim LeftPosition As Integer = 0
        Dim RightPosition As Integer = 0
        Dim ExtractCharacter As String = ""
        Dim ExchangeCharacter As String = ""
        ' Text after the closing %, kept for the splice.
        Dim RebuildCharacter As String = ""

        CallCount = CallCount + 1
        ' The entry value of LogOutFlag is saved here and put back at the end label, so the True
        ' set by an error branch does not outlive the call.
        Dim TempLogOutFlag As Boolean = LogOutFlag

        ' Empty input returns empty without any dialog or log.
        If OriginalPathName = "" Then
            FuncEnvironmentCharacterChange = ""
            GoTo LABEL_EndProcess
        End If

        ' Text without % is returned unchanged, and no expansion is attempted.
        If OriginalPathName.IndexOf("%") < 0 Then
            FuncEnvironmentCharacterChange = OriginalPathName
            GoTo LABEL_EndProcess
        End If

' Each pass resolves one pair; the text grows or shrinks with every splice, so both positions are
' searched again from the start of the current text.
LABEL_ReturnEnvironmentAcquisition:

        LeftPosition = WorkPathName.IndexOf("%")
        ' The search starts one past the first %, so for "%A%\x" LeftPosition is 0 and
        ' RightPosition is 2.
        RightPosition = WorkPathName.IndexOf("%", LeftPosition + 1)

        '===============================================================================
        '       全体が %……% のとき
        '===============================================================================
        If LeftPosition = 0 And RightPosition = (Len(WorkPathName) - 1) Then
            ' Reached only when the string is exactly one pair, such as "%TEMP%" (positions 0 and
            ' 5, length 6), so the whole text is expanded without splicing.
            ExtractCharacter = WorkPathName
            ExchangeCharacter = Environment.ExpandEnvironmentVariables(ExtractCharacter)

            ' Assigned before the check below. A failure that expands to an empty string therefore
            ' returns "", while one that comes back unchanged returns the original text.
            WorkPathName = ExchangeCharacter

            '==============================================================================
            '       設定がないかエラーのとき（C:\Users\%UserNmae%\Desktop\asdfg）
            '==============================================================================
            If (ExtractCharacter = ExchangeCharacter) Or ExchangeCharacter = "" Then
                LogOutFlag = True       ' エラー データはログ出力する
                ErrorCount = ErrorCount + 1
                ' Fills the shared DialogMessage with the call context and the current text, split
                ' into indented lines by FuncFolderResolution (2 spaces before, 2 per level).
                DialogMessage = "        Function = " & ThisMethod & vbCrLf &
                    "Source code line = 85" & vbCrLf &
                    "      CallModule = " & CallModule & vbCrLf &
                    "OriginalPathName = " & OriginalPathName & vbCrLf &
                    "        ItemName = " & ItemName & vbCrLf &
                    "       CallCount = " & CallCount.ToString & vbCrLf &
                    "      ErrorCount = " & ErrorCount.ToString & vbCrLf & vbCrLf &
                    "環境変数の展開に失敗しました。" & vbCrLf & vbCrLf &
                    "項目名  " & ItemName & vbCrLf &
                    "設定値  " & FuncFolderResolution(ThisMethod, WorkPathName, "", 2, 2) & vbCrLf
                ' The block starts with vbCrLf, not "------", so LogErrorOut adds its date and
                ' time prefix in front of the framed report.
                LogErrorOut(ThisMethod, vbCrLf & "==========================================" & vbCrLf &
                                                       DialogMessage &
                                              "==========================================" & vbCrLf)
                ' The question is appended only after logging, so the log keeps the report without
                ' the prompt.
                DialogMessage = DialogMessage & vbCrLf &
                                         "継続しますか？" & vbCrLf & vbCrLf &
                                         "    はい : 表示して継続    いいえ : 非表示で継続    キャンセル : 終了"

                If ErrorsContinueFlag = False Then
                    ' MsgBox returns 2 for Cancel, 7 for No and 6 for Yes. Yes matches no case, so
                    ' the run continues and the next failure asks again.
                    DialogAnswer = MsgBox(DialogMessage, vbQuestion + vbYesNoCancel, DialogTitle)
                    Select Case DialogAnswer
                        ' End stops the whole process at once, and the caller never receives a
                        ' result.
                        Case 2                               ' キャンセル
                            End
                        Case 7                               ' いいえ
                            ErrorsContinueFlag = True       ' 無視した場合はすべてのエラーを無視する
                    End Select
                End If
                GoTo LABEL_EndProcess
            End If
            ' A successful whole-string expansion skips the splice below and goes straight to the
            ' check for more %, so a value that itself holds %NAME% is expanded on the next pass.
            GoTo LABEL_Repetition

            '===============================================================================
            '   ％の数が奇数  % ％が足りに場合
            '===============================================================================
        ElseIf RightPosition = -1 Then '    % の数が合わないとき  C:\Users\%UserName\Desktop
            LogOutFlag = True       ' エラー データはログ出力する
            ErrorCount = ErrorCount + 1
            ' Unlike the whole-string report, the laid-out path stands on its own lines, and a
            ' closing line says the pairing % is missing.
            DialogMessage = "        Function = " & ThisMethod & vbCrLf &
                    "Source code line = 137" & vbCrLf &
                    "      CallModule = " & CallModule & vbCrLf &
                    "OriginalPathName = " & OriginalPathName & vbCrLf &
                    "        ItemName = " & ItemName & vbCrLf &
                    "       CallCount = " & CallCount.ToString & vbCrLf &
                    "      ErrorCount = " & ErrorCount.ToString & vbCrLf & vbCrLf &
                    "環境変数の展開に失敗しました。" & vbCrLf & vbCrLf &
                    "項目名  " & ItemName & vbCrLf & vbCrLf &
                    FuncFolderResolution(ThisMethod, WorkPathName, "", 2, 2) & vbCrLf & vbCrLf &
                    "対になる % が見つかりません。" & vbCrLf
            LogErrorOut(ThisMethod, vbCrLf & "==========================================" & vbCrLf &
                                                   DialogMessage &
                                               "==========================================" & vbCrLf)
            DialogMessage = DialogMessage & vbCrLf &
                                       "継続しますか？" & vbCrLf & vbCrLf &
                                       "    はい : 表示して継続    いいえ : 非表示で継続    キャンセル : 終了"
            If ErrorsContinueFlag = False Then
                DialogAnswer = MsgBox(DialogMessage, vbQuestion + vbYesNoCancel, DialogTitle)
                Select Case DialogAnswer
                    Case 2                               ' キャンセル
                        End
                    Case 7                               ' いいえ
                        ErrorsContinueFlag = True       ' 無視した場合はすべてのエラーを無視する
                End Select
            End If
            ' Pairs replaced on earlier passes stay replaced, and the unmatched % is returned as
            ' it is.
            GoTo LABEL_EndProcess
        End If

        '===============================================================================
        '       % ……… %の場合
        '           LeftPosiotion = 0
        '           RightPosiotion = 9 "C:\Users\" = 11文字 11 - 0 + 1
        '===============================================================================
        ExtractCharacter = Mid(WorkPathName, LeftPosition + 1, RightPosition - LeftPosition + 1)
        ' Mid is 1-based, hence LeftPosition + 1, and the length takes in both % signs. For
        ' "C:\Users\%USERNAME%\Desktop" the positions are 9 and 18, so Mid(..., 10, 10) gives
        ' "%USERNAME%".
        ExchangeCharacter = Environment.ExpandEnvironmentVariables(ExtractCharacter)

        ' ExpandEnvironmentVariables leaves an undefined name untouched, so an unchanged result
        ' means the variable is not set; an empty result is also treated as a failure.
        If (ExtractCharacter = ExchangeCharacter) Or ExchangeCharacter = "" Then
            LogOutFlag = True       ' エラー データはログ出力する
            ErrorCount = ErrorCount + 1
            ' The report names the unresolved slice, with its percent signs, as not set.
            DialogMessage = "        Function = " & ThisMethod & vbCrLf &
                    "Source code line = 185" & vbCrLf &
                    "      CallModule = " & CallModule & vbCrLf &
                    "OriginalPathName = " & OriginalPathName & vbCrLf &
                    "        ItemName = " & ItemName & vbCrLf &
                    "       CallCount = " & CallCount.ToString & vbCrLf &
                    "      ErrorCount = " & ErrorCount.ToString & vbCrLf & vbCrLf &
                    "環境変数の展開に失敗しました。" & vbCrLf & vbCrLf &
                    "項目名  " & ItemName & vbCrLf &
                    FuncFolderResolution(ThisMethod, WorkPathName, "", 2, 2) & vbCrLf & vbCrLf &
                    ExtractCharacter & " が未設定です。" & vbCrLf
            LogErrorOut(ThisMethod, vbCrLf & "==========================================" & vbCrLf &
                                                   DialogMessage &
                                               "==========================================" & vbCrLf)
            DialogMessage = DialogMessage & vbCrLf &
                                       "継続しますか？" & vbCrLf & vbCrLf &
                                       "    はい : 表示して継続    いいえ : 非表示で継続    キャンセル : 終了"
            If ErrorsContinueFlag = False Then
                DialogAnswer = MsgBox(DialogMessage, vbQuestion + vbYesNoCancel, DialogTitle)
                Select Case DialogAnswer
                    Case 2                               ' キャンセル
                        End
                    Case 7                               ' いいえ
                        ErrorsContinueFlag = True       ' 無視した場合はすべてのエラーを無視する
                End Select
            End If
            ' Replacements from earlier passes are kept in the returned text; this pair and any
            ' after it stay unexpanded.
            GoTo LABEL_EndProcess
        End If

        '===============================================================================
        '       再構築
        '           LeftPosiotion = 0
        '           RightPosiotion = 9 "C:\Users\" = 11文字 11 - 0 + 1
        '===============================================================================

        If LeftPosition = 0 Then                        '   %........................ 

            If RightPosition = Len(WorkPathName) Then   '   %........ で一個だけのとき
                WorkPathName = ExchangeCharacter        '   %UserProfile%だけ

            Else
                ' Keeps the text after the closing %. For "%TEMP%\x" (length 8, RightPosition 5),
                ' Right takes 8 - 5 - 1 = 2 characters, "\x".
                RebuildCharacter = Right(WorkPathName, Len(WorkPathName) - RightPosition - 1)
                WorkPathName = ExchangeCharacter & RebuildCharacter
            End If

        Else    '   文字.....% のとき
            If RightPosition = Len(WorkPathName) Then
                WorkPathName = Left(WorkPathName, LeftPosition) & ExchangeCharacter & RebuildCharacter
            Else
                ' Text before the first %; it is LeftPosition characters long because the index is
                ' 0-based.
                Dim LeftString As String = Left(WorkPathName, LeftPosition)
                ' For "C:\Users\%USERNAME%\Desktop" (length 27, RightPosition 18) this keeps 27 -
                ' 18 - 1 = 8 characters, "\Desktop"; a % at the very end leaves an empty tail.
                RebuildCharacter = Right(WorkPathName, Len(WorkPathName) - RightPosition - 1)
                WorkPathName = LeftString & ExchangeCharacter & RebuildCharacter
            End If
        End If

        '===============================================================================
        '       繰り返し
        '===============================================================================
LABEL_Repetition:
        ' Any % left, including one brought in by an expanded value, starts another pass; the loop
        ' ends only when none remain or an error jumps to the end.
        If WorkPathName.IndexOf("%") >= 0 Then GoTo LABEL_ReturnEnvironmentAcquisition

        '===============================================================================
        '   実行終了プロセス
        '===============================================================================
LABEL_EndProcess:
        ' Every path returns WorkPathName here, which takes the place of any value assigned to the
        ' function name earlier.
        FuncEnvironmentCharacterChange = WorkPathName
        LogOutFlag = TempLogOutFlag

End Function
End Module
