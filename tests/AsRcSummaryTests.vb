''' <summary>
''' AsRcSummary: the command-line run, /WAIT, /EXTRA, /F, /H, an unknown argument and the saved
''' window bounds through the built program; the GUI's Input, Run and Reset through its own form.
''' </summary>
Public Class AsRcSummaryTests

    ''' <summary>
    ''' Builds a two-job log: Docs runs from 23:20:19.25 to 23:21:30.50 (71.25 seconds) with extra
    ''' and disk-full entries, and Pics runs from 23:21:31.00 to 23:21:40.75 (9.75 seconds) at a
    ''' speed of 1234567. The tests below assert on these exact figures.
    ''' </summary>
    Private Shared Function TwoJobLog(folder As String) As String
        Dim log As New RobocopyLog
        log.Job(1, 2, "Docs", "23:20:19.25", "23:21:30.50", extra:=True, diskFull:=True)
        log.Job(2, 2, "Pics", "23:21:31.00", "23:21:40.75", speed:=1234567)
        Dim logPath = Path.Combine(folder, "in.log")
        log.Save(logPath)
        Return logPath
    End Function

    Private Shared Function ReadSummary(summaryPath As String) As String
        ' Summaries are read as Shift_JIS; another encoding would not match the Japanese lines
        ' that the tests look for.
        Return File.ReadAllText(summaryPath, Text.Encoding.GetEncoding("Shift_JIS"))
    End Function

    ''' <summary>Runs the program on a log from the command line and reads the summary it wrote.</summary>
    Private Shared Function Summarise(run As ProgramRun, logPath As String, ParamArray switches As String()) As String
        ' Switches come first, then the log and summary paths in Windows form. The run must end on
        ' its own before the file is read, or the assert fails first.
        Dim summaryPath = Path.Combine(run.Work, "out.txt")
        run.Start(switches.Concat({ProgramRun.WinPath(logPath), ProgramRun.WinPath(summaryPath)}).ToArray())
        Assert.True(run.WaitExit(), "closes by itself")
        Return ReadSummary(summaryPath)
    End Function

    <Fact>
    Public Sub CommandLineRunsOnceWritesTheJobTableAndClosesAndExtraKeepsExtraLines()
        Using run As New ProgramRun("003_AsRcSummary", "AsRcSummary")
            Dim logPath = TwoJobLog(run.Work)
            Dim summary = Summarise(run, logPath)
            ' 71.25 seconds shows as 1'11.00", because a duration of a minute or more is kept to
            ' whole seconds. 9.75 seconds, under a minute, keeps its hundredths. The total of
            ' 81.00 seconds gives 1'21.00".
            Assert.Contains(" 1/2   23:20:19.25  23:21:30.50     1'11.00""  Robocopy  Docs", summary)
            Assert.Contains(" 2/2   23:21:31.00  23:21:40.75        9.75""  Robocopy  Pics", summary)
            Assert.Contains("Total     1'21.00""", summary)
            Assert.Contains("エラーが 1件ありました。", summary)
            Assert.Contains(" 69,553  Byte/Sec", summary)
            Assert.Contains(" 1,234,567  Byte/Sec", summary)
            ' Without /EXTRA the extra entries of the Docs job stay out of the summary; the next
            ' run, with /EXTRA, keeps them.
            Assert.DoesNotContain("EXTRA", summary)

            summary = Summarise(run, logPath, "/EXTRA")
            Assert.Contains("Dir                EXTRA  D:\Docs\old\", summary)
            Assert.Contains("    File           EXTRA  old.txt", summary)

            ' Started by bare name, with no folder in argv[0], it runs the same.
            run.StartName = "AsRcSummary.exe"
            Assert.Contains("Total     1'21.00""", Summarise(run, logPath))
        End Using
    End Sub

    <Fact>
    Public Sub ElevenJobsGiveElevenRowsDurationsRoundToWholeSecondsAndTheNotFoundPathKeepsItsLine()
        Using run As New ProgramRun("003_AsRcSummary", "AsRcSummary")
            Dim log As New RobocopyLog
            ' 119.60 seconds rounds up to 2'00.00". The notFound job also carries the missing-file
            ' lines asserted at the end.
            log.Job(1, 11, "Job1", "08:00:00.00", "08:01:59.60", notFound:=True)
            For job = 2 To 11
                ' Job n starts at minute n+8 and runs for 6.66 seconds, so job 2 starts at
                ' 08:10:00.00 and job 11 at 08:19:00.00. The total of 119.60 + 10 × 6.66 = 186.20
                ' seconds shows as 3'06.00".
                log.Job(job, 11, "Job" & job, "08:" & (job + 8) & ":00.00", "08:" & (job + 8) & ":06.66")
            Next
            Dim logPath = Path.Combine(run.Work, "in.log")
            log.Save(logPath)
            Dim summary = Summarise(run, logPath)
            Assert.Contains(" 1/11  08:00:00.00  08:01:59.60     2'00.00""  Robocopy  Job1 ", summary)
            Assert.Contains("11/11  08:19:00.00  08:19:06.66        6.66""  Robocopy  Job11 ", summary)
            Assert.Contains("Total     3'06.00""", summary)
            Assert.Contains("ファイル属性を変更しています " & vbCrLf & "D:\Job1\gone.txt" & vbCrLf & "指定されたファイルが見つかりません。", summary)
        End Using
    End Sub

    <Fact>
    Public Sub WaitFillsBothBoxesAndWaitsForRun()
        Using run As New ProgramRun("003_AsRcSummary", "AsRcSummary")
            Dim logPath = TwoJobLog(run.Work)
            Dim summaryPath = Path.Combine(run.Work, "out.txt")
            ' /WAIT fills both boxes from the paths but does not run. Two seconds later no summary
            ' exists and the process is still alive, and only pressing Run writes the summary.
            run.Start("/WAIT", ProgramRun.WinPath(logPath), ProgramRun.WinPath(summaryPath))
            Assert.NotEqual("", run.WaitWindow("^Input$"))
            Threading.Thread.Sleep(2000)
            Assert.False(File.Exists(summaryPath))
            Assert.False(run.Process.HasExited)
            Assert.True(run.Press("Run"))
            Threading.Thread.Sleep(3000)
            Assert.Contains("Total", ReadSummary(summaryPath))
            Assert.True(run.Press("Close"))
            Assert.True(run.WaitExit())
        End Using
    End Sub

    <Fact>
    Public Sub HelpEndsAndAnUnknownArgumentIsShownThenStartupGoesOn()
        Using run As New ProgramRun("003_AsRcSummary", "AsRcSummary")
            Dim logPath = TwoJobLog(run.Work)
            Dim summaryPath = Path.Combine(run.Work, "out.txt")
            ' /H shows help and ends before any run, so no summary is written even though both
            ' paths are given.
            run.Start("/H", ProgramRun.WinPath(logPath), ProgramRun.WinPath(summaryPath))
            Assert.True(run.Press("OK"), "help dialog")
            Assert.True(run.WaitExit())
            Assert.False(File.Exists(summaryPath))

            ' An unknown argument is reported, then start-up goes on: the run writes the summary
            ' and the program ends.
            run.Start("bogus", ProgramRun.WinPath(logPath), ProgramRun.WinPath(summaryPath))
            Assert.True(run.Press("OK"), "cannot be recognised dialog")
            Assert.True(run.WaitExit())
            Assert.True(File.Exists(summaryPath))
        End Using
    End Sub

    ''' <summary>
    ''' Starts with /WAIT and no paths so that the window stays open, then moves it, sizes it to 520
    ''' by 133 and closes it, which leaves its bounds in user.config.
    ''' </summary>
    Private Shared Sub MoveAndClose(run As ProgramRun, left As Integer, top As Integer)
        run.Start("/WAIT")
        Dim window = run.WaitWindow("Ver 0")
        Threading.Thread.Sleep(1000)
        ProgramRun.Xdotool("windowmove " & window & " " & left & " " & top)
        ProgramRun.Xdotool("windowsize " & window & " 520 133")
        Threading.Thread.Sleep(1000)
        Assert.True(run.Press("Close"))
        Assert.True(run.WaitExit())
    End Sub

    <Fact>
    Public Sub MovingTheWindowSavesItsBoundsAndTheNextStartUsesThem()
        Using run As New ProgramRun("003_AsRcSummary", "AsRcSummary")
            MoveAndClose(run, 150, 160)
            Dim saved = run.SavedSettings()
            Assert.Equal("150", saved("FormMain_Left"))
            Assert.Equal("160", saved("FormMain_Top"))
            ' The 520-pixel width set through xdotool is saved as 528.
            Assert.Equal("528", saved("FormMain_Width"))

            ' Mono centres a CenterScreen form after Load, so the saved size is what shows here.
            run.Start("/WAIT")
            Dim window = run.WaitWindow("Ver 0")
            Threading.Thread.Sleep(1000)
            Assert.Contains("Geometry: 520x133", ProgramRun.Xdotool("getwindowgeometry " & window))
        End Using
    End Sub

    <Fact>
    Public Sub FormPositionResetSavesThreeHundred()
        Using run As New ProgramRun("003_AsRcSummary", "AsRcSummary")
            MoveAndClose(run, 150, 160)
            Dim logPath = TwoJobLog(run.Work)
            ' /F with a log runs and ends, and the bounds saved earlier at 150,160 are replaced by
            ' 300,300.
            run.Start("/F", ProgramRun.WinPath(logPath), ProgramRun.WinPath(Path.Combine(run.Work, "out.txt")))
            Assert.True(run.WaitExit())
            Dim saved = run.SavedSettings()
            Assert.Equal("300", saved("FormMain_Left"))
            Assert.Equal("300", saved("FormMain_Top"))
        End Using
    End Sub

    <Fact>
    Public Sub InputIsRedUntilItExistsAndRunIsAllowedOncePerReset()
        ' This test drives the form in this process rather than the built program, so its files go
        ' to a fresh folder under the temp path.
        Dim folder = Path.Combine(Path.GetTempPath(), "ixtest-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim logPath = TwoJobLog(folder)
        Using form As New AsRcSummary.FormMain
            Dim input = CType(form.Controls("TextBoxInput"), TextBox)
            Dim output = CType(form.Controls("TextBoxOutput"), TextBox)
            Dim runButton = CType(form.Controls("ButtonRun"), Button)
            Dim resetButton = CType(form.Controls("ButtonReset"), Button)

            ' Each change of Input's text checks the file again. A path that does not exist turns
            ' the box red and disables Run; an existing one makes it black and enables Run.
            input.Text = logPath & ".missing"
            output.Text = Path.Combine(folder, "out.txt")
            Assert.Equal(Color.Red, input.ForeColor)
            Assert.False(runButton.Enabled)
            input.Text = logPath
            Assert.Equal(Color.Black, input.ForeColor)
            Assert.True(runButton.Enabled)

            ' The click is raised through OnClick, and the summary is read right after it with no
            ' wait.
            ProgramRun.Raise(runButton, "OnClick")
            Assert.Contains("Total     1'21.00""", ReadSummary(output.Text))
            ' After one run, Run stays off and Reset turns yellow; only Reset enables Run again.
            Assert.False(runButton.Enabled)
            Assert.Equal(Color.Yellow, resetButton.BackColor)
            ProgramRun.Raise(resetButton, "OnClick")
            Assert.True(runButton.Enabled)
        End Using
        Directory.Delete(folder, True)
    End Sub
End Class
