''' <summary>
''' Writes a Shift_JIS robocopy log of the kind IxveRia's batch leaves: each job wrapped in
''' "TimeStamp n of m Start/End hh:mm:ss.ss" lines, with the separators, header, file list and
''' totals block that AsRcSummary parses.
''' </summary>
Public Class RobocopyLog
    ''' <summary>
    ''' Holds every log line in the order Job adds them; Save writes them all, so each Job for a log
    ''' must come before Save.
    ''' </summary>
    Private ReadOnly Lines As New List(Of String)

    Public Sub Job(number As Integer, total As Integer, name As String, startTime As String, endTime As String,
                   Optional extra As Boolean = False, Optional diskFull As Boolean = False,
                   Optional notFound As Boolean = False, Optional speed As Integer = 69553)
        ' Str puts a space before a non-negative number, so Job(1, 3, ...) gives "TimeStamp  1 of
        ' 3", with two spaces after TimeStamp.
        Dim stamp = "TimeStamp " & Str(number) & " of" & Str(total)
        Lines.Add(stamp & " Start " & startTime & "  Robocopy  " & name)
        Lines.Add("")
        Lines.Add(New String("-"c, 79))
        Lines.Add("   ROBOCOPY     ::     Windows の堅牢性の高いファイル コピー                              ")
        Lines.Add(New String("-"c, 79))
        Lines.Add("")
        ' Left keeps only hh:mm:ss of the time, so "23:19:14.25" becomes "23:19:14"; the TimeStamp
        ' lines keep the full time.
        Lines.Add("  開始: 2024年2月8日 " & Left(startTime, 8))
        Lines.Add("   コピー元 : C:\" & name & "\")
        Lines.Add("     コピー先 : D:\" & name & "\")
        Lines.Add("")
        Lines.Add("    ファイル: *.*")
        Lines.Add(vbTab & "    ")
        Lines.Add("  オプション: *.* /S /E /DCOPY:DA /COPY:DAT /R:1000000 /W:30 ")
        Lines.Add("")
        Lines.Add(New String("-"c, 78))
        Lines.Add("")
        Lines.Add(vbTab & "新しいディレクトリ  " & vbTab & "     2" & vbTab & "C:\" & name & "\")
        Lines.Add(vbTab & "  新しいファイル" & vbTab & vbTab & "     100" & vbTab & "a.txt")
        Lines.Add(vbTab & "  新しいファイル" & vbTab & vbTab & "     100" & vbTab & "b.txt")
        ' The extra, diskFull and notFound options add lines only to the file list; the totals
        ' block below stays the same whatever they are.
        If extra Then
            Lines.Add(vbTab & "*EXTRA Dir        -1" & vbTab & "D:\" & name & "\old\")
            Lines.Add(vbTab & "  *EXTRA File" & vbTab & vbTab & "      12" & vbTab & "old.txt")
        End If
        If diskFull Then
            Lines.Add("2024/02/08 23:20:19 エラー 112 (0x00000070) コピー先ディレクトリを作成しています D:\" & name & "\x\")
            Lines.Add("ディスクに十分な空き領域がありません。")
        End If
        If notFound Then
            Lines.Add("2024/02/08 23:20:19 エラー 2 (0x00000002) ファイル属性を変更しています D:\" & name & "\gone.txt")
            Lines.Add("指定されたファイルが見つかりません。")
        End If
        Lines.Add("")
        Lines.Add(New String("-"c, 78))
        Lines.Add("")
        Lines.Add("                  合計     コピー済み      スキップ       不一致        失敗    Extras")
        Lines.Add("   ディレクトリ:         1         1         0         0         0         0")
        Lines.Add("     ファイル:         2         2         0         0         0         0")
        Lines.Add("      バイト:      4521      4521         0         0         0         0")
        Lines.Add("       時刻:   0:01:05   0:00:00                       0:00:00   0:00:00")
        ' Right-aligns the speed in 20 columns: the default 69553 becomes 15 spaces followed by
        ' 69553.
        Lines.Add("       速度:" & Right(Space(20) & speed, 20) & " バイト/秒")
        Lines.Add("   終了: 2024年2月8日 " & Left(endTime, 8))
        Lines.Add("")
        Lines.Add(stamp & " End   " & endTime & " ")
    End Sub

    Public Sub Save(path As String)
        ' Lines are joined with CRLF, and a final CRLF ends the last one; the text is written in
        ' Shift_JIS, the encoding of the logs being imitated.
        File.WriteAllText(path, String.Join(vbCrLf, Lines) & vbCrLf, Text.Encoding.GetEncoding("Shift_JIS"))
    End Sub
End Class
