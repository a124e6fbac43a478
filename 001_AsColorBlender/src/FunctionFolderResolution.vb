''' <summary>
''' Splits a backslash path into a multi-line, indented listing with one folder segment per line.
''' HeadTitle precedes the first segment, and each later segment is indented by its depth times
''' TabSpace plus HeadSpace. Empty input raises a Yes/No box through the shared DialogMessage,
''' DialogAnswer and DialogTitle fields.
''' </summary>
Module FunctionFolderResolution

    ' フォルダパス名を整形して返す共通関数
    ' TargetPathName  : 解釈対象のフォルダパス文字列
    ' HeadTitle       : 先頭行の行頭に付加する文字列
    ' 整形後のフォルダパス文字列を返す

    Public Function FuncFolderResolution(ByVal CallModule As String,
                                         ByVal TargetPathName As String,
                                         ByVal HeadTitle As String,
                                         ByVal HeadSpace As Integer,
                                         ByVal TabSpace As Integer) As String
        Dim CurrentMethodName As String
        CurrentMethodName = System.Reflection.MethodBase.GetCurrentMethod.Name

        ' フォルダー名記述が０バイトのとき警告表示し、空文字列を返す

        If TargetPathName = "" Then
            DialogMessage = "FuncFolderResolution が引数無しで呼び出されました。" &
                            vbCrLf &
                            vbCrLf & "呼び出し元モジュール名" &
                            vbCrLf & CallModule &
                            vbCrLf &
                            vbCrLf & "無視して継続します。"
            DialogAnswer = MsgBox(DialogMessage, vbYesNo + vbExclamation, DialogTitle)
            ' Yes returns an empty string, but No runs End, which stops the whole program.
            If DialogAnswer = vbYes Then
                ' Yes ボタンが押された
                FuncFolderResolution = ""
            Else
                ' No ボタンが押された
                End
            End If
            Exit Function
        End If

        ' フォルダー名記述が \ 無しのとき、HeadTitle & TargetPathName を返す
        If InStr(TargetPathName, "\") = 0 Then
            FuncFolderResolution = HeadTitle & TargetPathName
            Exit Function
        End If

        ' HeaderTitle + \\server\share\user\name のフォルダーパス名を
        ' HeaderTitle + \\server\share
        '             \user
        '                \name
        ' に整形し、かつ処理前の空白をそのまま残したい
        ' HeadTitle にはSpaceおよびfor next ネストの最大値に合わせたSpaceを含めたい

        Dim WorkPathName As String : WorkPathName = TargetPathName
        Dim CurrentStack As String
        Dim NestCount As Integer = 0

        ' The search for the head's closing backslash starts at 3 after a \\ prefix and at 4
        ' otherwise, so \\ or a drive root like C:\ stays in the head. The remainder keeps its
        ' leading backslash.
        If Left(WorkPathName, 2) = "\\" Then
            If InStr(3, WorkPathName, "\") = 0 Then
                CurrentStack = HeadTitle & WorkPathName & vbCrLf
                WorkPathName = ""
            Else
                CurrentStack = HeadTitle & Left(WorkPathName, InStr(3, WorkPathName, "\") - 1) & vbCrLf
                WorkPathName = Right(WorkPathName, Len(WorkPathName) - InStr(3, WorkPathName, "\") + 1)
            End If
        Else
            If InStr(4, WorkPathName, "\") = 0 Then
                CurrentStack = HeadTitle & WorkPathName & vbCrLf
                WorkPathName = ""
            Else
                CurrentStack = HeadTitle & Left(WorkPathName, InStr(4, WorkPathName, "\") - 1) & vbCrLf
                WorkPathName = Right(WorkPathName, Len(WorkPathName) - InStr(4, WorkPathName, "\") + 1)
            End If
        End If

        Do While InStr(2, WorkPathName, "\") <> 0
            NestCount = NestCount + 1
            CurrentStack += Space(NestCount * TabSpace + HeadSpace) & Left(WorkPathName, InStr(2, WorkPathName, "\") - 1) & vbCrLf
            WorkPathName = Right(WorkPathName, Len(WorkPathName) - InStr(2, WorkPathName, "\") + 1)
        Loop

        ' The last segment gets one more indent level (14 spaces for "\name" above) and no
        ' trailing line break.
        FuncFolderResolution = CurrentStack & Space((NestCount + 1) * TabSpace + HeadSpace) & WorkPathName

    End Function

End Module
