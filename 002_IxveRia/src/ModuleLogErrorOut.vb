Imports System.IO                                                       ' StreamReader, StreamWriter
Imports System.Globalization

Module ModuleLogErrorOut
    Private LogErrorOutPathName As String = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
    Private LogErrorOutFileName As String = ""
    Private HeaderOutFlag As Boolean = False
    ''' <summary>
    ''' Public, unlike the private field of the same name in ModuleLogOut. Set when the module first
    ''' loads, and again at each Run for the names and history lines it writes.
    ''' </summary>
    Public DayOfWeek As String = (Now().ToString("ddd", CultureInfo.CreateSpecificCulture("en-US")))

    Public Sub LogErrorOut(ByVal CallModule As String, ByVal LogErrorOutData As String)                         ' コールモジュール名称, ログデータ

        Dim ThisMethod As String = System.Reflection.MethodBase.GetCurrentMethod.Name
        '===============================================================================
        '       エラーログ出力処理
        '===============================================================================
        '--------------------------------------------------
        '   エラーログ 初回
        '--------------------------------------------------
        If LogErrorOutFileName = "" Then
            ' ThisMethod here is always "LogErrorOut". The name is fixed by the first call, so one
            ' run writes to one file.
            LogErrorOutFileName = DialogTitlePrefix & ProgramTitle & " " & ThisMethod & " " & ComputerName & " " & UserName & " " & Format(Now(), "yyyy_MM_dd") & " " & DayOfWeek & " " & Format(Now(), "HH_mm_ss") & ".txt"
        End If

        Try
            Dim sw As New StreamWriter(LogErrorOutPathName & "\" & LogErrorOutFileName, True, System.Text.Encoding.GetEncoding("Shift_JIS"))

            '--------------------------------------------------
            '   初回ヘルダー書き込み
            '--------------------------------------------------
            If HeaderOutFlag = False Then
                ' The DialogTitle header is written only once per run, ahead of the first entry.
                HeaderOutFlag = True
                sw.Write(DialogTitle & vbCrLf)
                sw.Write(vbCrLf)
            End If

            '--------------------------------------------------
            '   log 書き込み　------ で始まるときは無加工で書き込み
            '--------------------------------------------------
            If Left(LogErrorOutData, 6) = "------" Then
                sw.Write(LogErrorOutData & vbCrLf)
            Else
                sw.Write(Format(Now(), "yyyy/MM/dd") & "  " & (DateTime.Now.ToString("HH:mm:ss.fff")) & "  " & LogErrorOutData & vbCrLf)
            End If
            sw.Close()
            '--------------------------------------------------
            '   エラー処理
            '--------------------------------------------------
        Catch ex As Exception
            ' The log cannot take the failure text, so it is shown, and the process then ends with End.
            DialogMessage = " ■ ModuleNmae = " & ThisMethod & " LineNoumber = 59" & vbCrLf & ex.Message
            DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.Exclamation, DialogTitle)
            End
        End Try
    End Sub
End Module
