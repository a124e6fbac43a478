''' <summary>
''' Turns a full folder path into a multi-line string with one folder level per line, each deeper
''' level indented further. The root, meaning a drive with its first folder or a \\server name,
''' forms the first line after HeadTitle. Each later "\segment" keeps its leading backslash and is
''' indented by HeadSpace plus TabSpace per level. An empty path asks the user whether to carry on
''' or end the process.
''' </summary>
Module FunctionFolderResolution                                                                                         ' フォルダーを分解する

    '   フォルダーのフルパスを階層ごとに字下げして分解した文字列を返す
    Public Function FuncFolderResolution(ByVal CallModule As String,                                                    ' コールモジュール名称
                                         TargetPathName As String,                                                      ' フォルダーのフルパス
                                         HeadTitle As String,                                                           ' ヘッダータイトル
                                         HeadSpace As Integer,                                                          ' 行頭スペース
                                         TabSpace As Integer                                                            ' スペース
                                         ) As String
        Dim ThisMethod As String = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim WorkFolder As String
        Dim ReturnString As String
        Dim i As Integer = 0

        If TargetPathName = "" Then
            DialogMessage = "FuncFolderResolution が引数無しで呼び出されました。" & vbCrLf & vbCrLf &
                                "呼び出し元モジュール名" & vbCrLf &
                                CallModule & vbCrLf & vbCrLf &
                                "無視して継続します。"
            ' Yes returns an empty string and lets the caller carry on; No ends the whole process
            ' with End.
            DialogAnswer = MsgBox(DialogMessage, vbQuestion + vbYesNo, DialogTitle)
            If DialogAnswer = vbYes Then
                FuncFolderResolution = ""
                Exit Function
            Else
                End
            End If
        End If

        ' A name with no backslash comes back as one line, HeadTitle plus the name, with no indent
        ' and no line break.
        If InStr(TargetPathName, "\") = 0 Then
            FuncFolderResolution = HeadTitle & TargetPathName
            Exit Function
        End If

        WorkFolder = TargetPathName

        '===============================================================================
        '   ネットワークパス
        '===============================================================================
        If Left(WorkFolder, 2) = "\\" Then
            ' For "\\srv\share\a", InStr(3) gives 6, so the first line is "\\srv" and "\share\a"
            ' remains. A server name alone, as the drive branch does, is the whole first line.
            If InStr(3, WorkFolder, "\") = 0 Then
                ReturnString = HeadTitle & WorkFolder & vbCrLf
                WorkFolder = ""
            Else
                ReturnString = HeadTitle & Left(WorkFolder, InStr(3, WorkFolder, "\") - 1) & vbCrLf
                WorkFolder = Right(WorkFolder, Len(WorkFolder) - InStr(3, WorkFolder, "\") + 1)
            End If
        Else
            '===============================================================================
            '   ドライブパス
            '===============================================================================
            If InStr(4, WorkFolder, "\") = 0 Then
                ' InStr starts at 4 to pass over the backslash after the drive letter, so the
                ' first line holds the drive and first folder; with no later backslash, as in
                ' "C:\Users", the whole path is that line.
                ReturnString = HeadTitle & WorkFolder & vbCrLf
                WorkFolder = ""
            Else
                ' For "C:\Users\me\Desktop" the next backslash is at 9, so the first line is
                ' "C:\Users" and "\me\Desktop" remains, with its backslash kept.
                ReturnString = HeadTitle & Left(WorkFolder, InStr(4, WorkFolder, "\") - 1) & vbCrLf
                WorkFolder = Right(WorkFolder, Len(WorkFolder) - InStr(4, WorkFolder, "\") + 1)
            End If
        End If

        ' InStr starts at 2 to skip the remainder's own leading backslash; each pass moves one
        ' "\segment" onto its own line.
        Do While InStr(2, WorkFolder, "\") <> 0
            i = i + 1
            ' Level i is indented i * TabSpace + HeadSpace spaces, so with 2 and 2 "\me" gets 4
            ' spaces.
            ReturnString = ReturnString & Space((i * TabSpace) + HeadSpace) & Left(WorkFolder, InStr(2, WorkFolder, "\") - 1) & vbCrLf
            WorkFolder = Right(WorkFolder, Len(WorkFolder) - InStr(2, WorkFolder, "\") + 1)
        Loop
        ' The last segment sits one level deeper than the loop's last line, so "\Desktop" gets 6
        ' spaces in the example; when the whole path fit on the first line, only spaces follow the
        ' line break.
        FuncFolderResolution = ReturnString & Space(((i + 1) * TabSpace) + HeadSpace) & WorkFolder
End Function
End Module
