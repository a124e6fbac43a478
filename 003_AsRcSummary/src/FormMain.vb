' Turns a Shift_JIS Robocopy log, in which each run is wrapped by TimeStamp Start and End lines,
' into a reformatted copy, then appends a per-job summary table and an error list. FormMain_Load
' restores the window bounds that FormMain_ResizeEnd saves, and when both path boxes are already
' filled and WaitFlag is False it runs the conversion at once and closes the form. ButtonRun_Click
' reads the log line by line and uses the count of separator lines (m) to tell which part of a run
' it is in. It writes each kept line in order, and it stores the directory and file count rows for
' each job so the End stamp can join them into the table. The text-change handlers enable Run only
' when the input file exists and an output path is given; after a run, Run stays disabled until
' Reset is clicked or a path is edited. CheckBoxExtra sets ExtraFlag, which decides whether EXTRA
' rows are written.
Imports System.IO

Public Class FormMain
    ''' <summary>
    ''' Set from Me.Name when the form loads; each handler joins it with its own method name, and
    ''' FormMain_Load passes the result to Initialize.
    ''' </summary>
    Private ThisFormName As String = ""

    Private Sub FormMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim ThisSubName As String

        ThisFormName = Me.Name
        ThisSubName = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name
        Call Initialize(ThisSubName)
        Me.Text = DialogTitle

        ' The keys are the form name plus _Left, _Top, _Width and _Height, the same keys
        ' FormMain_ResizeEnd writes. They are applied before the possible auto-run, so the form
        ' appears at its saved place during it.
        Me.Left = My.Settings.Item(Me.Name & "_Left")
        Me.Top = My.Settings.Item(Me.Name & "_Top")
        Me.Width = My.Settings.Item(Me.Name & "_Width")
        Me.Height = My.Settings.Item(Me.Name & "_Height")

        ' Both path boxes must be non-empty and WaitFlag False; then the whole conversion runs
        ' inside Load and the form closes without any user action.
        If TextBoxInput.Text <> "" And TextBoxOutput.Text <> "" And Not WaitFlag Then
            ' Run is disabled in the designer, and PerformClick raises Click only on a button that
            ' can be selected: enabled, on a form already shown.
            ButtonRun.Enabled = True
            Call Me.Show()
            Call ButtonRun.PerformClick()
            ' PerformClick runs ButtonRun_Click synchronously, so the output file is complete
            ' before this one-second pause and the Close that follows.
            Threading.Thread.Sleep(1000)
            Call Me.Close()
        End If

        ' This is set after the auto-run, so the auto-run uses ExtraFlag as it stands.
        ' CheckedChanged is raised only when the value changes, and it writes the same value back
        ' to ExtraFlag.
        CheckBoxExtra.Checked = ExtraFlag

    End Sub

    ''' <summary>
    ''' Each job must appear as a Start stamp, then the Robocopy log with its summary, then an End
    ''' stamp. The End stamp joins in the directory and file rows already stored under the job's
    ''' index.
    ''' </summary>
    Private Sub ButtonRun_Click(sender As Object, e As EventArgs) Handles ButtonRun.Click
        Dim ThisSubName As String
        Dim sr As StreamReader, sw As StreamWriter
        Dim InLineStr As String = ""
        Dim LineBuf As String = ""
        Dim ErrLine As String = ""
        Dim ErrCount As Integer = 0

        Dim m As Integer = 0

        Dim ReadOneline As Boolean = False
        Dim i As Integer
        Dim TimeStr As String = ""
        Dim TimeStr2 As String = ""
        Dim YoubiStr As Date
        Dim DateStr As String = ""

        ' Each summary row holds six count cells of ten characters. ColStart is set per row to the
        ' column of its first cell.
        Dim ColCount As Integer = 6
        Dim ColWidth As Integer = 10

        Dim ColStart As Integer = 7

        Dim s As String = ""
        Dim s1 As String = ""
        Dim s2 As String = ""
        ' Last directory path seen in the file list; file rows print it in front of their name.
        Dim DirectoryPath As String = ""
        Dim s4 As String = ""

        Dim OutputStr As String = ""
        Dim OutputStrBef As String = ""

        Dim TimeSta As Single, TimeEnd As Single, TimeStay As Single = 0.0!, TimeStayTotal As Single = 0.0!
        Dim MinInt As Integer
        Dim SecLng As Long
        Dim LogFileData(10) As String
        Dim FileData(1, 10) As String
        Dim FileDataInt As Integer = 0
        Dim SumData As String = ""
        Dim JobTableHeader As String = ""

        ThisSubName = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name

        ' Every FileData slot starts as EmptyRow, so a job whose log has no summary rows still
        ' prints a row of dashes and dots in the table.
        Dim EmptyRow As String = "             -            .         .         .         .         .         ."
        For i = 0 To 10
            FileData(0, i) = EmptyRow
            FileData(1, i) = EmptyRow
        Next
        m = 0
        LogFileData(0) = " No.   Start        End          Time         Command   Name                     種類         合計 コピー済み スキップ    不一致      失敗    Extras" & vbCrLf &
                  "-----  -----------  -----------  -----------  --------  ---------------  ------------   ----------  --------  --------  --------  --------  --------"
        ' Written once after the loop, above all job rows collected in SumData.
        JobTableHeader = " No.   Start        End          Time         Command   Name                     種類         合計 コピー済み スキップ    不一致      失敗    Extras" & vbCrLf &
                   "-----  -----------  -----------  -----------  --------  ---------------  ------------   ----------  --------  --------  --------  --------  --------"

        ' The input is read and the output written as Shift_JIS. The output file is overwritten,
        ' not appended to, because the second argument is False.
        sr = New StreamReader(TextBoxInput.Text, System.Text.Encoding.GetEncoding("Shift_JIS"))
        sw = New StreamWriter(TextBoxOutput.Text, False, System.Text.Encoding.GetEncoding("Shift_JIS"))

        Do Until sr.Peek = -1

            InLineStr = sr.ReadLine
            OutputStr = InLineStr
            ' ReadOneline decides, at the end of the iteration, whether OutputStr is written; each
            ' branch that drops a line sets it False.
            ReadOneline = True

            ' Each Start stamp opens a new job number. The count is taken before Case 0 reads the
            ' same line, so that job's times and counts use the new index. FileData and
            ' LogFileData start with indexes 0 to 10, ten stamped jobs as an IxveRia bank has rows,
            ' and grow by one placeholder slot for each job past the tenth.
            If Strings.Left(InLineStr, 10) = "TimeStamp " And InStr(InLineStr, " Start ") <> 0 Then
                FileDataInt = FileDataInt + 1
                If FileDataInt > UBound(LogFileData) Then
                    ReDim Preserve LogFileData(FileDataInt)
                    ReDim Preserve FileData(1, FileDataInt)
                    FileData(0, FileDataInt) = EmptyRow
                    FileData(1, FileDataInt) = EmptyRow
                End If
            End If


            ' Separator lines and the three error messages are matched before the section number
            ' m, so they are handled in every section. m goes up by one at each separator, so
            ' sections 1 to 4 follow the first to fourth separators, and the End line sets m to 5.
            Select Case InLineStr
                Case "-------------------------------------------------------------------------------"
                    ' Only the separator that makes m equal 1 is replaced by an = rule; any later
                    ' separator of this kind stays dashed, lengthened by eight dashes.
                    OutputStr = OutputStr & "--------"
                    m = m + 1
                    If m = 1 Then OutputStr = "======================================================================================="
                Case "------------------------------------------------------------------------------"
                    ' The gaps in this rule fall after 8 and after 8+2+14+2 = 26 characters, the
                    ' same 26-character label width that Case 3 gives its Dir and File rows.
                    OutputStr = "--------  --------------  -------------------------------------------------------------"
                    m = m + 1

                Case "ディスクに十分な空き領域がありません。"
                    ' The previous input line, kept in OutputStrBef, holds the failed operation.
                    ' It is split just after the message phrase: InStr's start plus 18 ends s1 on
                    ' the trailing space of this 19-character phrase, and s2 keeps the path. If
                    ' the phrase is absent, InStr gives 0 and s1 is the first 18 characters.
                    ErrCount = ErrCount + 1
                    s1 = Strings.Left(OutputStrBef, InStr(OutputStrBef, "コピー先ディレクトリを作成しています ") + 18)
                    s2 = Strings.Right(OutputStrBef, Len(OutputStrBef) - Len(s1))
                    ' Each error adds four lines to ErrLine: the operation text, the path, the
                    ' message and a blank line. They are printed after the job table, while the
                    ' message line itself is still written in place.
                    ErrLine = ErrLine & s1 & vbCrLf & s2 & vbCrLf & InLineStr & vbCrLf & vbCrLf

                Case "ファイルまたはディレクトリが壊れているため、読み取ることができません。"
                    ErrCount = ErrCount + 1
                    ' Same split as above; 13 is this phrase's 14 characters, counting its
                    ' trailing space, minus one.
                    s1 = Strings.Left(OutputStrBef, InStr(OutputStrBef, "ファイルをコピーしています ") + 13)
                    s2 = Strings.Right(OutputStrBef, Len(OutputStrBef) - Len(s1))
                    ErrLine = ErrLine & s1 & vbCrLf & s2 & vbCrLf & InLineStr & vbCrLf & vbCrLf

                Case "指定されたファイルが見つかりません。"
                    ErrCount = ErrCount + 1
                    ' Same split again; 14 is this phrase's 15 characters, counting its trailing
                    ' space, minus one.
                    s1 = Strings.Left(OutputStrBef, InStr(OutputStrBef, "ファイル属性を変更しています ") + 14)
                    s2 = Strings.Right(OutputStrBef, Len(OutputStrBef) - Len(s1))
                    ErrLine = ErrLine & s1 & vbCrLf & s2 & vbCrLf & InLineStr & vbCrLf & vbCrLf

                Case Else
                    Select Case m

                        Case 0  'この文字列が出るまでは処理しない
                            ' Outside a Robocopy run only TimeStamp lines are used; any other line
                            ' passes through unchanged.
                            If Strings.Left(InLineStr, 9) = "TimeStamp" Then

                                If InStr(InLineStr, "Start ") <> 0 Then

                                    ' When column 16 is a space, the two-character fields are read
                                    ' at 11 and 17; otherwise they are read one column further
                                    ' right, at 12 and 18. The row starts with those fields joined
                                    ' by a slash, then the 11 characters after "Start ", so the
                                    ' start time sits at columns 8 to 18.
                                    If Mid(InLineStr, 16, 1) = " " Then
                                        LogFileData(0) = Mid(InLineStr, 11, 2) & "/" & Mid(InLineStr, 17, 2) & "  " & Mid(InLineStr, InStr(InLineStr, "Start ") + 6, 11) & "  "
                                    Else
                                        LogFileData(0) = Mid(InLineStr, 12, 2) & "/" & Mid(InLineStr, 18, 2) & "  " & Mid(InLineStr, InStr(InLineStr, "Start ") + 6, 11) & "  "
                                    End If
                                    ' The job name is the text after column 37, trimmed, then
                                    ' padded or cut to exactly 25 characters.
                                    LogFileData(1) = Strings.Left(Trim(Strings.Right(InLineStr, Len(InLineStr) - 37)) + Space(25), 25)
                                    ' Clearing both strings makes the check after the Select drop
                                    ' this stamp line, and it leaves OutputStrBef empty for the
                                    ' next line.
                                    InLineStr = ""
                                    OutputStrBef = ""
                                End If
                                If InStr(InLineStr, "End   ") <> 0 Then
                                    LogFileData(0) = LogFileData(0) & Mid(InLineStr, InStr(InLineStr, "End   ") + 6, 11)
                                    ' The row is now date (5), two spaces, start (11), two spaces
                                    ' and end (11), so the start is at column 8 and the end at
                                    ' column 21. Each time is read as hours at 1–2, minutes at
                                    ' 4–5, and seconds with fraction at 7–11.
                                    TimeStr2 = Mid(LogFileData(0), 8, 11)
                                    TimeSta = Val(Mid(TimeStr2, 1, 2)) * 3600 + Val(Mid(TimeStr2, 4, 2)) * 60 + Val(Mid(TimeStr2, 7, 5))
                                    TimeStr2 = Mid(LogFileData(0), 21, 11)
                                    TimeEnd = Val(Mid(TimeStr2, 1, 2)) * 3600 + Val(Mid(TimeStr2, 4, 2)) * 60 + Val(Mid(TimeStr2, 7, 5))
                                    '　　　他からの日付またがり　　'
                                    If TimeSta > TimeEnd Then TimeEnd = TimeEnd + 86400
                                    ' For example, a start of 23:59:50.00 and an end of
                                    ' 00:00:10.00 give 86390 and 10. The end becomes 86410, so the
                                    ' duration is 20 seconds.
                                    TimeStay = TimeEnd - TimeSta
                                    TimeStayTotal = TimeStayTotal + TimeStay

                                    ' Up to 60 seconds the duration is shown as seconds with two
                                    ' decimals, and longer as minutes'seconds". The duration is
                                    ' rounded to whole seconds before it is split, so the seconds
                                    ' always print as .00 and 119.6 s shows as 2'00.00".
                                    ' For example, 4283.25 s gives 71 and 23, shown as "
                                    ' 71'23.00"". Both branches are 13 characters wide.
                                    If 60 < TimeStay Then
                                        MinInt = Int(CLng(TimeStay) / 60)
                                        SecLng = CLng(TimeStay) - MinInt * 60
                                        ' Up to the directory cells the row is 5+2+11+2+11+13+2+25
                                        ' = 71 characters, so Space(71) puts the file row's cells
                                        ' directly under the directory row's cells.
                                        LogFileData(0) = LogFileData(0) & Strings.Right("      " & Format(MinInt, "###0"), 6) & "'" & Format(SecLng, "00.00") & """" & "  " & LogFileData(1) & FileData(0, FileDataInt) & vbCrLf & Space(71) & FileData(1, FileDataInt) & vbCrLf
                                        LogFileData(FileDataInt) = LogFileData(0)
                                    Else
                                        LogFileData(0) = LogFileData(0) & Strings.Right("            " & Format(TimeStay, "###,##0.00"), 12) & """" & "  " & LogFileData(1) & FileData(0, FileDataInt) & vbCrLf & Space(71) & FileData(1, FileDataInt) & vbCrLf
                                        LogFileData(FileDataInt) = LogFileData(0)
                                    End If
                                    ' SumData collects each finished row in the order the End
                                    ' stamps appear. The two work slots are then cleared, so the
                                    ' next Start builds a fresh row.
                                    SumData = SumData & LogFileData(0)
                                    LogFileData(0) = ""
                                    LogFileData(1) = ""
                                    InLineStr = ""
                                    OutputStrBef = ""

                                End If
                            End If
                        ' Lines between the first and second separator have trailing spaces cut,
                        ' and the Robocopy banner is replaced by a re-spaced form.
                        Case 1

                            OutputStr = Strings.RTrim(OutputStr)
                            If Trim(InLineStr) = "ROBOCOPY     ::     Windows の堅牢性の高いファイル コピー" Then
                                OutputStr = "     Robocopy : Windows の堅牢性の高いファイル コピー                              "
                            End If
                        Case 2
                            If Strings.Left(InLineStr, 6) = "  開始: " Then
                                OutputStr = "        " & OutputStr
                                TimeStr = OutputStr
                                ' The start line is not written here. It is kept in TimeStr and
                                ' written at the End line, just before the end time.
                                ReadOneline = False
                                YoubiStr = CDate(Strings.Right(OutputStr, Len(OutputStr) - 17))
                            ElseIf Strings.Left(InLineStr, 10) = "   コピー元 = " Then
                                ' The two-space prefix moves the source line's "=" from column 9
                                ' to column 11, where the destination line already has it. Both
                                ' then become ":", so the two labels align.
                                OutputStr = "  " & OutputStr
                                If Mid(OutputStr, 11, 1) = "=" Then Mid(OutputStr, 11, 1) = ":"

                            ElseIf Strings.Left(InLineStr, 10) = "   コピー元 : " Then
                                OutputStr = "  " & OutputStr

                            ElseIf Strings.Left(InLineStr, 12) = "     コピー先 = " Then
                                OutputStr = OutputStr & ""
                                If Mid(OutputStr, 11, 1) = "=" Then Mid(OutputStr, 11, 1) = ":"

                            ElseIf Strings.Left(InLineStr, 13) = "    ファイル: *.*" Then
                                ' The file-filter line and tab-indented continuation lines are
                                ' dropped.
                                ReadOneline = False
                            ElseIf Strings.Left(InLineStr, 5) = vbTab & "    " Then
                                ReadOneline = False
                            ElseIf Strings.Left(InLineStr, 8) = "  オプション:" Then
                                ' The line is rebuilt as a space, the 7-character label, a space,
                                ' the colon from column 8, and the rest with trailing spaces cut.
                                OutputStr = " " & Strings.Left(InLineStr, 7) & " " & Mid(InLineStr, 8, 1) & Strings.RTrim(Strings.Right(InLineStr, Len(InLineStr) - 8))
                            End If
                        Case 3

                            ' The eleven characters from column 2 identify the kind of file-list
                            ' row. Each rewritten row starts with a 26-character label (kind, then
                            ' status), so the paths line up under the rule that replaces the
                            ' shorter separator.
                            s = Mid(InLineStr, 2, 11)
                            Select Case s
                                Case "           "
                                    ReadOneline = False
                                Case "*EXTRA Dir "
                                    ' EXTRA rows keep only the text after the last tab. They are
                                    ' written only while ExtraFlag is True.
                                    s1 = Strings.Right(OutputStr, Len(OutputStr) - InStrRev(OutputStr, vbTab))
                                    OutputStr = "Dir                EXTRA  " & s1
                                    ReadOneline = ExtraFlag
                                Case "  *EXTRA Fi"
                                    s1 = Strings.Right(OutputStr, Len(OutputStr) - InStrRev(OutputStr, vbTab))
                                    OutputStr = "    File           EXTRA  " & s1
                                    ReadOneline = ExtraFlag
                                Case "新しいディレクトリ  "
                                    ' A directory line ending in "\" gives an empty s1, so its row
                                    ' shows DirectoryPath alone.
                                    If Strings.Right(OutputStr, 1) = "\" Then
                                        s1 = ""
                                    Else
                                        s1 = Strings.Right(OutputStr, Len(OutputStr) - InStrRev(OutputStr, vbTab))
                                    End If
                                    ' DirectoryPath holds the last directory path, taken as the text after
                                    ' the first tab found from column 2. File rows below are
                                    ' printed as DirectoryPath followed by the file name.
                                    DirectoryPath = Strings.Right(InLineStr, Len(InLineStr) - InStr(2, InLineStr, vbTab))
                                    OutputStr = "新しいディレクトリ  " & DirectoryPath & s1
                                    OutputStr = "Dir       New             " & DirectoryPath & s1
                                Case "  新しいファイル" & vbTab & vbTab
                                    s1 = Strings.Right(OutputStr, Len(OutputStr) - InStrRev(OutputStr, vbTab))
                                    ' File rows join the stored DirectoryPath with the file name
                                    ' taken after the last tab.
                                    OutputStr = "    新しいファイル  " & DirectoryPath & s1
                                    OutputStr = "    File  New             " & DirectoryPath & s1
                                Case "        新しい"
                                    s1 = Strings.Right(OutputStr, Len(OutputStr) - InStrRev(OutputStr, vbTab))
                                    OutputStr = "            新しい  " & DirectoryPath & s1
                                    OutputStr = "    File      Update      " & DirectoryPath & s1
                                ' Mid returns an empty string for a line shorter than two
                                ' characters, so such lines are dropped here.
                                Case ""
                                    ReadOneline = False
                                Case Else
                                    ' Progress lines, with "%" at column 6 or "%  " at columns 4
                                    ' to 6, are dropped; any other line is written unchanged.
                                    If Mid(InLineStr, 4, 3) = "%  " Or Mid(InLineStr, 6, 1) = "%" Then
                                        ReadOneline = False
                                    End If
                            End Select

                        Case 4

                            s = Strings.Left(InLineStr, 9)
                            Select Case s
                                Case "         "
                                    ' The column-title row is written at once, compacted if it
                                    ' matches exactly. OutputStr then becomes the dash rule, which
                                    ' the normal write below emits right after it.
                                    If OutputStr = "                  合計     コピー済み      スキップ       不一致        失敗    Extras" Then
                                        OutputStr = "                       合計 コピー済み スキップ    不一致      失敗    Extras"
                                    End If
                                    sw.WriteLine(OutputStr)
                                    OutputStr = "-------------- : ----------  --------  --------  --------  --------  --------"
                                Case "   ディレクトリ"
                                    OutputStr = OutputStr & ""
                                    ' This shifts the six-character label one column left, leaving
                                    ' a space before the colon.
                                    Mid(OutputStr, 3, 7) = Mid(OutputStr, 4, 6) & " "
                                    ' Keeping the first 11 characters and the last 60 drops the
                                    ' padding between the label and the six 10-character count
                                    ' cells, so the cells start at column 12, the value of
                                    ' ColStart.
                                    OutputStr = Strings.Left(OutputStr, 11) & Strings.Right(OutputStr, 60)
                                    ColStart = 12
                                    For i = 1 To ColCount
                                        s1 = Mid(OutputStr, ColStart + (i - 1) * ColWidth, ColWidth)
                                        ' The position of the last space shows the digit count. At
                                        ' 7–9 the number has 1–3 digits, and a lone 0 becomes "-";
                                        ' at 4–6 it has 4–6 digits and gets one comma; at 1–3 it
                                        ' has 7–9 digits and gets two. For example, "      1234"
                                        ' becomes "     1,234" and "   1234567" becomes "
                                        ' 1,234,567".
                                        Select Case InStrRev(s1, " ")
                                            Case 7, 8, 9
                                                If Trim(s1) = "0" Then
                                                    Mid(s1, 10, 1) = "-"
                                                End If
                                            Case 4, 5, 6
                                                s1 = Strings.Right(Strings.Left(s1, 7) & "," & Strings.Right(s1, 3), 10)
                                            Case 1, 2, 3
                                                s1 = Strings.Right(Strings.Left(s1, 4) & "," & Mid(s1, 5, 3) & "," & Strings.Right(s1, 3), 10)
                                        End Select

                                        Mid(OutputStr, ColStart + (i - 1) * ColWidth, ColWidth) = s1
                                    Next
                                    ' Stored as the current job's directory row; the End stamp
                                    ' places it in the table.
                                    FileData(0, FileDataInt) = OutputStr
                                Case "     ファイル"
                                    OutputStr = "  " & OutputStr
                                    ' The prefix and this shift leave ファイル at columns 7–10, with a
                                    ' space before the colon.
                                    Mid(OutputStr, 7, 5) = Mid(OutputStr, 8, 4) & " "
                                    OutputStr = Strings.Left(OutputStr, 13) & Strings.Right(OutputStr, 60)
                                    ' In Shift_JIS, ディレクトリ is six two-byte characters and ファイル
                                    ' four. So the 11 characters before the directory cells and
                                    ' the 13 before the file cells are both 17 bytes, and so are
                                    ' the 14 before the バイト cells and the 15 before the 時間 cells.
                                    ' The cells of all four rows therefore start at the same
                                    ' column of the output file.
                                    ColStart = 14
                                    For i = 1 To ColCount
                                        s1 = Mid(OutputStr, ColStart + (i - 1) * ColWidth, ColWidth)
                                        Select Case InStrRev(s1, " ")
                                            Case 7, 8, 9
                                                If Trim(s1) = "0" Then
                                                    Mid(s1, 10, 1) = "-"
                                                End If
                                            Case 4, 5, 6
                                                s1 = Strings.Right(Strings.Left(s1, 7) & "," & Strings.Right(s1, 3), 10)
                                            Case 1, 2, 3
                                                s1 = Strings.Right(Strings.Left(s1, 4) & "," & Mid(s1, 5, 3) & "," & Strings.Right(s1, 3), 10)
                                        End Select

                                        Mid(OutputStr, ColStart + (i - 1) * ColWidth, ColWidth) = s1
                                    Next
                                    ' Stored as the job's file row, shown under the directory row
                                    ' in the table.
                                    FileData(1, FileDataInt) = OutputStr
                                Case "      バイト"
                                    OutputStr = "   " & OutputStr
                                    Mid(OutputStr, 9, 4) = Mid(OutputStr, 10, 3) & " "
                                    OutputStr = Strings.Left(OutputStr, 15) & " " & Strings.Right(OutputStr, 58)
                                    ColStart = 15
                                    ' Byte cells get no commas; only a lone 0 becomes "-".
                                    For i = 1 To ColCount
                                        s1 = Mid(OutputStr, ColStart + (i - 1) * ColWidth, ColWidth)
                                        If Trim(s1) = "0" Then
                                            Mid(s1, 10, 1) = "-"
                                        End If
                                        Mid(OutputStr, ColStart + (i - 1) * ColWidth, ColWidth) = s1
                                    Next

                                Case "       時刻"
                                    OutputStr = "    " & OutputStr
                                    Mid(OutputStr, 11, 3) = Mid(OutputStr, 12, 2) & " "
                                    OutputStr = Strings.Left(OutputStr, 17) & " " & Strings.Right(OutputStr, 57)
                                    ' 時刻 is relabelled 時間; both are two characters, so the columns
                                    ' do not move.
                                    Mid(OutputStr, InStr(OutputStr, "時刻"), 2) = "時間"
                                    ColStart = 16
                                    For i = 1 To ColCount
                                        s1 = Mid(OutputStr, ColStart + (i - 1) * ColWidth, ColWidth)
                                        ' Leading spaces, zeros and colons are blanked up to the
                                        ' first other character, and an all-blank result becomes
                                        ' "-". For example, "   0:01:05" becomes "      1:05" and
                                        ' "   0:00:00" becomes "         -".
                                        For p = 1 To Len(s1)
                                            s2 = Mid(s1, p, 1)
                                            If s2 = " " Or s2 = "0" Or s2 = ":" Then
                                                Mid(s1, p, 1) = " "
                                            Else
                                                Exit For
                                            End If
                                        Next
                                        If Trim(s1) = "" Then
                                            Mid(s1, 10, 1) = "-"
                                        End If

                                        Mid(OutputStr, ColStart + (i - 1) * ColWidth, ColWidth) = s1
                                    Next

                                Case "       速度"
                                    ' The label moves one column left. When columns 11–17 are
                                    ' blank, columns 11–20 are removed and four spaces are added
                                    ' at the front, so the line gets five characters shorter.
                                    Mid(OutputStr, 7, 3) = Mid(OutputStr, 8, 2) & " "
                                    If (Mid(OutputStr, 11, 7)) = "       " Then
                                        OutputStr = "    " & Strings.Left(OutputStr, 10) & " " & Strings.Right(OutputStr, Len(OutputStr) - 20)
                                    End If
                                    ' For a bytes-per-second line, everything after column 26 is
                                    ' replaced by " Byte/Sec". The nine-character number then gets
                                    ' commas: a last space at 3–5 means 4–6 digits and one comma,
                                    ' and at 1–2 means 7–8 digits and two commas, so "  1234567"
                                    ' becomes "1,234,567". Numbers of 1–3 digits stay as they are.
                                    If Strings.Right(OutputStr, 6) = " バイト/秒" Then
                                        OutputStr = Strings.Left(OutputStr, 26) & " Byte/Sec"
                                        ' The cell is the nine columns 17 to 25 that the number
                                        ' is written back to below.
                                        s1 = Mid(OutputStr, 17, 9)
                                        Select Case InStrRev(s1, " ")
                                            Case 3, 4, 5
                                                s1 = Strings.Right(Strings.Left(s1, 6) & "," & Strings.Right(s1, 3), 9)
                                            Case 1, 2
                                                s1 = Strings.Right(Strings.Left(s1, 3) & "," & Mid(s1, 4, 3) & "," & Strings.Right(s1, 3), 9)
                                            Case 6
                                            Case 7
                                            Case 8
                                        End Select

                                        ' s1 has nine characters, so this Mid statement replaces
                                        ' only columns 17 to 25, even though ten are named.
                                        Mid(OutputStr, 17, 10) = s1
                                        ' Exit Select leaves the Select on the row label, so the
                                        ' MB/min check is skipped.
                                        Exit Select
                                    End If
                                    If Strings.Right(OutputStr, 5) = " MB/分" Then
                                        OutputStr = Strings.Left(OutputStr, 26) & " MB/Min"
                                        ' When column 18 holds a character, columns 16–18 move one
                                        ' column left into 15–17 and a comma goes at column 18;
                                        ' the line length stays the same.
                                        If Mid(OutputStr, 18, 1) = " " Then
                                            Exit Select
                                        Else
                                            OutputStr = Strings.Left(OutputStr, 14) & Mid(OutputStr, 16, 3) & "," & Strings.Right(OutputStr, Len(OutputStr) - 18)
                                        End If
                                    End If
                                Case "   終了: 20"
                                    sw.WriteLine("")
                                    ' The saved start line loses three of its eight added spaces,
                                    ' and its label moves one column left. With the four spaces
                                    ' added below, this puts 開始 at columns 11–12 and the date at
                                    ' column 16, as in the end line built further down.
                                    TimeStr = Strings.Right(TimeStr, Len(TimeStr) - 3)
                                    Mid(TimeStr, 7, 3) = Mid(TimeStr, 8, 2) & " "
                                    LineBuf = OutputStr
                                    DateStr = "    " & TimeStr
                                    ' The year, month and day marks become "/", "/" and a space.
                                    ' The replacement is one character, so the Mid statement
                                    ' overwrites only 日 even though two characters are named.
                                    ' Month and day, after the year's slash at column 20, are
                                    ' zero-padded, so "yyyy年1月5日 10:00:00" becomes "yyyy/01/05
                                    ' 10:00:00".
                                    Mid(DateStr, InStr(DateStr, "年"), 1) = "/"
                                    Mid(DateStr, InStr(DateStr, "月"), 1) = "/"
                                    Mid(DateStr, InStr(DateStr, "日"), 2) = " "
                                    s = Strings.Left(DateStr, 20)
                                    s4 = Strings.Right(DateStr, 10)
                                    s2 = Trim(Mid(DateStr, 21, 5))
                                    s1 = Strings.Right("0" & Strings.Left(s2, InStr(s2, "/") - 1), 2)
                                    s2 = Strings.Right("0" & Strings.Right(s2, Len(s2) - InStr(s2, "/")), 2)
                                    DateStr = s & s1 & "/" & s2 & s4
                                    OutputStr = DateStr
                                    sw.WriteLine(OutputStr)
                                    OutputStr = LineBuf

                                    OutputStr = "        " & OutputStr
                                    ' The label moves one column left, which puts 終了 at columns
                                    ' 11–12 and the date at column 16.
                                    Mid(OutputStr, 7, 7) = Mid(OutputStr, 8, 6) & " "
                                    ' Setting m to 5 makes the check after the Select write the
                                    ' closing rule and return to section 0 once this end line is
                                    ' written.
                                    m = 5

                                    YoubiStr = CDate(Strings.Right(OutputStr, Len(OutputStr) - 18))

                                    ' The end line gets the same date rewrite as the start line.
                                    DateStr = OutputStr
                                    Mid(DateStr, InStr(DateStr, "年"), 1) = "/"
                                    Mid(DateStr, InStr(DateStr, "月"), 1) = "/"
                                    Mid(DateStr, InStr(DateStr, "日"), 2) = " "
                                    s = Strings.Left(DateStr, 20)
                                    s4 = Strings.Right(DateStr, 10)
                                    s2 = Trim(Mid(DateStr, 21, 5))
                                    s1 = Strings.Right("0" & Strings.Left(s2, InStr(s2, "/") - 1), 2)
                                    s2 = Strings.Right("0" & Strings.Right(s2, Len(s2) - InStr(s2, "/")), 2)
                                    DateStr = s & s1 & "/" & s2 & s4
                                    OutputStr = DateStr
                            End Select
                    End Select
            End Select

            ' A blank input line is dropped when the line before it was also blank or was a
            ' cleared stamp line, so runs of blank lines shrink to one.
            If InLineStr = "" And OutputStrBef = "" Then
                ReadOneline = False
            End If

            If ReadOneline Then
                sw.WriteLine(OutputStr)
            End If

            If m = 5 Then
                ' The closing = rule is written only after at least one Start stamp has been
                ' counted.
                If FileDataInt <> 0 Then
                    sw.WriteLine("")
                    sw.WriteLine("====================================================================================================================================================")
                End If
                m = 0
            End If

            ' Lines with ":" at column 24 but not at column 21 also set DirectoryPath, so later file rows
            ' take that path.
            If Mid(InLineStr, 21, 1) <> ":" And Mid(InLineStr, 24, 1) = ":" Then
                DirectoryPath = Strings.Right(InLineStr, Len(InLineStr) - InStr(2, InLineStr, vbTab))
            End If
            ' Kept as the previous line for the error cases and the blank-line check; stamp lines
            ' leave it empty.
            OutputStrBef = InLineStr

        Loop
        ' The total follows the same minutes-and-seconds rule as the rows. For example, 61 seconds
        ' gives 1 and 1, shown as "   1'01.00"", and 45.5 seconds shows as "45.50"".
        If TimeStayTotal > 60 Then
            MinInt = Int(CLng(TimeStayTotal) / 60)
            SecLng = CLng(TimeStayTotal) - MinInt * 60
            LogFileData(0) = Space(26) & "Total  " & Strings.Right("     " & Format(MinInt, "####0"), 4) & "'" & Format(SecLng, "00.00") & """"
        Else
            LogFileData(0) = Space(26) & "Total  " & Strings.Right("             " & Format(TimeStayTotal, "###,##0.00"), 10) & """"
        End If
        ' The header is written even when no Start stamp was seen; the rows, the rule and the
        ' total follow only when at least one was.
        sw.WriteLine(JobTableHeader)
        If FileDataInt <> 0 Then
            sw.WriteLine(SumData & "-----  -----------  -----------  -----------  --------  ---------------  ------------   ----------  --------  --------  --------  --------  --------" & vbCrLf & LogFileData(0))
            sw.WriteLine("")
            sw.WriteLine("====================================================================================================================================================")
            sw.WriteLine("")
        End If

        ' The error block lists each failed operation from ErrLine, followed by the error count.
        If ErrCount > 0 Then
            sw.WriteLine("★★★★★★★★★★★★★★★★★★★★★★★★★★★★★★★★★★★★")
            sw.WriteLine("")
            sw.WriteLine(ErrLine)
            sw.WriteLine("      エラーが " & ErrCount.ToString & "件ありました。")
            sw.WriteLine("")
            sw.WriteLine("★★★★★★★★★★★★★★★★★★★★★★★★★★★★★★★★★★★★")
            sw.WriteLine("")
        End If

        ' Run stays disabled until Reset is clicked or a path box changes while the pair is valid.
        ButtonRun.Enabled = False
        ButtonReset.Enabled = True
        ButtonReset.BackColor = Color.Yellow
        sr.Close()
        sw.Close()
    End Sub

    Private Sub ButtonClose_Click(sender As Object, e As EventArgs) Handles ButtonClose.Click

        Call Me.Close()
    End Sub

    Private Sub TextBoxInput_TextChanged(sender As Object, e As EventArgs) Handles TextBoxInput.TextChanged
        ' The input path turns red while no file exists there. Run needs an existing input file
        ' and any non-empty output path, which the run creates or overwrites.
        If File.Exists(TextBoxInput.Text) Then
            TextBoxInput.ForeColor = Color.Black
        Else
            TextBoxInput.ForeColor = Color.Red
        End If
        If File.Exists(TextBoxInput.Text) And TextBoxOutput.Text <> "" Then
            ButtonRun.Enabled = True
        Else
            ButtonRun.Enabled = False
        End If
    End Sub

    Private Sub TextBoxOutput_TextChanged(sender As Object, e As EventArgs) Handles TextBoxOutput.TextChanged
        ' Same rule as for the input box, so a change to either box re-evaluates Run.
        If File.Exists(TextBoxInput.Text) And TextBoxOutput.Text <> "" Then
            ButtonRun.Enabled = True
        Else
            ButtonRun.Enabled = False
        End If
    End Sub

    Private Sub ButtonReset_Click(sender As Object, e As EventArgs) Handles ButtonReset.Click
        ' Re-enables Run for another conversion and returns Reset to its normal colour and
        ' disabled state.
        ButtonRun.Enabled = True
        ButtonReset.BackColor = Color.FromKnownColor(KnownColor.Control)
        ButtonReset.Enabled = False
    End Sub

    ''' <summary>
    ''' ResizeEnd is also raised when the user finishes moving the form, so both position and size
    ''' are saved, under the keys FormMain_Load reads.
    ''' </summary>
    Private Sub FormMain_ResizeEnd(sender As Object, e As EventArgs) Handles MyBase.ResizeEnd
        Dim ThisSubName As String

        ThisSubName = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name

        My.Settings.Item(Me.Name & "_Left") = Me.Left
        My.Settings.Item(Me.Name & "_Top") = Me.Top
        My.Settings.Item(Me.Name & "_Width") = Me.Width
        My.Settings.Item(Me.Name & "_Height") = Me.Height
        My.Settings.Save()

    End Sub

    Private Sub CheckBoxExtra_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxExtra.CheckedChanged
        ' ExtraFlag is the shared flag ButtonRun_Click reads for EXTRA rows, so a change applies
        ' from the next run.
        ExtraFlag = CheckBoxExtra.Checked
    End Sub


End Class
