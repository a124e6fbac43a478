''' <summary>
''' IxveRia through the built program, started on settings that a first start saved and the test
''' then filled in (banks, rows, folders of its own); its buttons are pressed by their text or where
''' the form's designer layout puts them, and the results read off the screen and user.config.
''' </summary>
Public MustInherit Class IxveRiaProgram
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own instance, and so a fresh program run, layout form and settings
    ''' dictionary. Layout is never shown; it only gives control positions and sizes for PointOf.
    ''' </summary>
    Protected ReadOnly Run As New ProgramRun("002_IxveRia", "IxveRia")
    Protected ReadOnly Layout As New IxveRia.FormMain
    ''' <summary>
    ''' Keys and values collected by Row and by the tests, which Prepare writes into user.config
    ''' after the first start.
    ''' </summary>
    Protected ReadOnly Settings As New Dictionary(Of String, String)
    Protected Window As String

    ''' <summary>
    ''' Yellow marks a button that calls for attention: Setting after a problem at start, Run after
    ''' a run with errors, and AutoClose when it is on. Lime is Run's colour when a checked row can
    ''' run.
    ''' </summary>
    Protected Shared ReadOnly Yellow As Color = Color.FromArgb(255, 255, 0)
    Protected Shared ReadOnly Lime As Color = Color.FromArgb(0, 255, 0)

    Public Sub Dispose() Implements IDisposable.Dispose
        Layout.Dispose()
        Run.Dispose()
    End Sub

    ''' <summary>A folder of the test's own, made, and written the Windows way for a setting.</summary>
    Protected Function Folder(name As String) As String
        ' CreateDirectory does nothing when the folder exists, so calling Folder twice with one
        ' name returns the same path, and a second call makes a deleted folder again.
        Directory.CreateDirectory(Path.Combine(Run.Work, name))
        Return ProgramRun.WinPath(Path.Combine(Run.Work, name))
    End Function

    Protected Sub Row(bank As Integer, number As Integer, name As String, command As String, source As String, destination As String,
                      Optional checked As Boolean = False)
        ' Keys join the prefix, the bank digit and the row digit, so bank 3, row 2 gives
        ' DataSource32 and DataCheckFlag32. An unchecked row writes no flag.
        Settings("DataName" & bank & number) = name
        Settings("DataCommand" & bank & number) = command
        Settings("DataSource" & bank & number) = source
        Settings("DataDestination" & bank & number) = destination
        If checked Then Settings("DataCheckFlag" & bank & number) = "True"
    End Sub

    ''' <summary>A first start saves every setting; the test's values are then written in.</summary>
    Protected Sub Prepare()
        ' Files whose paths contain /IxveRia_ are deleted, so Batch's Single and the counts of
        ' logs and summaries see only this test's run; the folders themselves stay.
        For Each leftover In Directory.GetFiles(Run.Folder, "*", SearchOption.AllDirectories).Where(Function(f) f.Contains("/IxveRia_"))
            File.Delete(leftover)
        Next
        ' With no bank, the first start shows a dialog, then Close saves every setting. The test's
        ' values are written in only once the process has ended.
        Run.Start()
        Assert.True(Run.Press("OK"), "no bank dialog")
        Assert.NotEqual("", Run.WaitWindow("Ver 2.70 $"))
        Assert.True(Run.Press("Close"))
        Assert.True(Run.WaitExit(30))
        Run.EditSettings(Settings)
    End Sub

    Protected Sub StartMain(ParamArray args As String())
        Run.Start(args)
        Window = Run.WaitMain("Ver 2.70 $")
    End Sub

    Protected Sub CloseMain()
        Assert.True(Run.Press("Close"))
        Assert.True(Run.WaitExit(30))
    End Sub

    Protected Function Has(windowName As String) As Boolean
        Return Shows("^" & windowName & "$")
    End Function

    Protected Function Shows(namePattern As String) As Boolean
        ' xdotool prints the ids of matching visible windows, so an empty result means none. A
        ' row's name or a button's text is found the same way as a title.
        Return ProgramRun.Xdotool("search --onlyvisible --name '" & namePattern & "'") <> ""
    End Function

    Protected Function Pixel(controlName As String, Optional dx As Integer = 4) As Color
        ' Reads 4 pixels down and, by default, 4 across inside the control; a larger dx reaches a
        ' mark near its right edge.
        Return ProgramRun.PixelAt(ProgramRun.PointOf(Window, Layout, controlName, dx, 4))
    End Function

    Protected Sub Click(controlName As String)
        ProgramRun.ClickAt(ProgramRun.PointOf(Window, Layout, controlName))
    End Sub
End Class

''' <summary>IxveRia's window, banks, rows, settings screen, guide and start switches.</summary>
Public Class IxveRiaTests
    Inherits IxveRiaProgram

    <Fact>
    Public Sub WithNoBankTheDialogComesThenTheWindowWithSettingMarked()
        Run.Start()
        Assert.True(Run.Press("OK"), "no bank dialog")
        Window = Run.WaitWindow("Ver 2.70 $")
        ' The pause gives the window time to paint before its pixel is read.
        Threading.Thread.Sleep(1500)
        Assert.Equal(Yellow, Pixel("ButtonSetting"))
    End Sub

    <Fact>
    Public Sub TheBankIsTheChosenOneTheLastUsedOrTheFirstNamed()
        Settings("BankName1") = "Alpha"
        Settings("BankName2") = "Beta"
        ' On a plain start BankNameLast picks Beta, and /SetBankName picks Alpha over it. A
        ' BankNameLast that names no bank falls back to the first named bank, Alpha in slot 1,
        ' since slot 0 has none.
        Settings("BankNameLast") = "Beta"
        Row(1, 0, "AlphaRow", "robocopy /MIR", Folder("a"), Folder("b"))
        Row(2, 0, "BetaRow", "robocopy /MIR", Folder("a"), Folder("b"))
        Prepare()
        StartMain()
        Assert.True(Has("BetaRow"))
        CloseMain()
        StartMain("/SetBankName=""Alpha""")
        Assert.True(Has("AlphaRow"))
        CloseMain()
        Run.EditSettings(New Dictionary(Of String, String) From {{"BankNameLast", "Nowhere"}})
        StartMain()
        Assert.True(Has("AlphaRow"))
    End Sub

    <Fact>
    Public Sub ChoosingAnotherBankRefillsItsRowsLastRunAndColours()
        ' Beta sits in slot 5, past the count of named banks.
        Settings("BankName0") = "Alpha"
        ' Alpha's blue back colour shows on TextBoxBankName.
        Settings("BackColor0") = "0,0,255"
        Settings("BankName5") = "Beta"
        ' The letter O makes this colour no number, and 300 is past 255. Each brings its own
        ' dialog when Beta is chosen, and the bank name box then shows white.
        Settings("ForeColor5") = "0,O,0"
        Settings("BackColor5") = "300,0,0"
        ' Today's date with a fixed time comes back as the last run, shown as "     Today
        ' 12:34:56".
        Settings("LastDateTime5") = Format(Now, "yyyy/MM/dd") & " 12:34:56"
        Settings("BankNameLast") = "Alpha"
        Row(0, 0, "AlphaRow", "robocopy /MIR", Folder("a"), Folder("b"))
        Row(5, 0, "BetaRow", "robocopy /MIR", Folder("a"), Folder("b"))
        Prepare()
        StartMain()
        Assert.Equal(Color.FromArgb(0, 0, 255), Pixel("TextBoxBankName"))

        ' Find also searches nested controls.
        Dim combo = Layout.Controls.Find("ComboBoxBankName", True)(0)
        ' A click on the list would reload the form and close the list: the second entry is
        ' chosen by pressing on the arrow and letting go over the entry.
        Dim arrow = ProgramRun.PointOf(Window, Layout, "ComboBoxBankName", combo.Width - 8)
        ProgramRun.Xdotool("mousemove " & arrow.X & " " & arrow.Y & " mousedown 1")
        Threading.Thread.Sleep(700)
        ' The first entry lies 8 pixels below the box; the second is taken 14 pixels further down.
        Dim entry = ProgramRun.PointOf(Window, Layout, "ComboBoxBankName", 10, combo.Height + 8 + 14)
        ProgramRun.Xdotool("mousemove " & entry.X & " " & entry.Y)
        Threading.Thread.Sleep(300)
        ProgramRun.Xdotool("mouseup 1")
        Assert.True(Run.Press("OK"), "colour that is no number dialog")
        Threading.Thread.Sleep(1000)
        Assert.True(Run.Press("OK"), "colour out of range dialog")
        Threading.Thread.Sleep(1000)
        Assert.True(Has("BetaRow"))
        Assert.True(Has("     Today 12:34:56"))
        Assert.Equal(Color.FromArgb(255, 255, 255), Pixel("TextBoxBankName"))
    End Sub

    <Fact>
    Public Sub PathsTakeEnvironmentNamesAndTheShiftedDayOfWeek()
        Dim yesterday = Date.Today.AddDays(-1)
        ' Makes the folder that the destination resolves to, named from yesterday's day number and
        ' English short day name, for example 0_Sun when yesterday was a Sunday. AdjustmentDated
        ' -1 moves the day back by one.
        Folder(CInt(yesterday.DayOfWeek) & "_" & yesterday.ToString("ddd", Globalization.CultureInfo.CreateSpecificCulture("en-US")))
        Folder("src")
        ' IXTEST_ROOT is set in the program's environment and written into both paths for the
        ' program to expand.
        Run.Variables("IXTEST_ROOT") = ProgramRun.WinPath(Run.Work)
        Settings("BankName0") = "Alpha"
        Settings("AdjustmentDated") = "-1"
        Row(0, 0, "DayRow", "robocopy /MIR", "%IXTEST_ROOT%\src", "%IXTEST_ROOT%\#N_DayOfWeek#")
        Prepare()
        StartMain()
        ' Setting not being yellow, and Run turning lime once the row is checked, show that both
        ' paths resolved to folders that exist.
        Assert.NotEqual(Yellow, Pixel("ButtonSetting"))
        Click("CheckBoxName0")
        Assert.Equal(Lime, Pixel("ButtonRun"))
    End Sub

    <Fact>
    Public Sub AnUnsetNameOrALonePercentAsksYesNoOrCancel()
        Settings("BankName0") = "Alpha"
        ' BadRow has an unset name in its source and a lone percent in its destination; BadRow2
        ' has only unset names.
        Row(0, 0, "BadRow", "robocopy /MIR", "%IXTEST_UNSET%\src", Folder("b") & "\50%")
        Row(0, 1, "BadRow2", "robocopy /MIR", "%IXTEST_UNSET%\x", "%IXTEST_UNSET%\y")
        Prepare()
        ' Yes shows the next error too; No hides the rest and the window comes.
        Run.Start()
        Assert.True(Run.Press("Yes"), "unset name")
        Assert.True(Run.Press("No"), "lone percent")
        Window = Run.WaitWindow("Ver 2.70 $")
        Assert.NotEqual("", Window)
        Assert.False(Has("Yes"))
        Run.Process.Kill()

        Run.Start()
        Assert.True(Run.Press("Cancel"))
        Assert.True(Run.WaitExit(30))

        ' With no desktop folder for the error log, the failure is shown and the program ends.
        Directory.Delete(Path.Combine(Run.Home, "Desktop"), True)
        ' Home's Desktop stays deleted for the rest of this test, so the error log cannot be
        ' written there.
        Run.Start()
        Assert.True(Run.Press("OK"), "error log failure")
        Assert.True(Run.WaitExit(30))
    End Sub

    <Fact>
    Public Sub ARowWithAMissingFolderIsDisabledAndSettingMarked()
        Settings("BankName0") = "Alpha"
        ' The destination does not exist. Setting turns yellow, and checking the row leaves Run
        ' unlit.
        Row(0, 0, "LostRow", "robocopy /MIR", Folder("a"), Folder("a") & "\missing")
        Prepare()
        StartMain()
        Assert.Equal(Yellow, Pixel("ButtonSetting"))
        Click("CheckBoxName0")
        Assert.NotEqual(Lime, Pixel("ButtonRun"))
    End Sub

    <Fact>
    Public Sub AMissingWorkFolderOrAsRcSummaryEndsTheProgram()
        Settings("BankName0") = "Alpha"
        Prepare()
        ' Directory.Delete without recursion needs the folder empty, as Prepare left it. The
        ' program then reports the missing folder and ends.
        Directory.Delete(Path.Combine(Run.Folder, "IxveRia_Summary"))
        Run.Start()
        Assert.True(Run.Press("OK"), "missing Summary folder")
        Assert.True(Run.WaitExit(30))

        Directory.CreateDirectory(Path.Combine(Run.Folder, "IxveRia_Summary"))
        ' With the folder back, removing AsRcSummary.exe from the program folder brings the second
        ' fatal dialog.
        File.Delete(Path.Combine(Run.Folder, "AsRcSummary.exe"))
        Run.Start()
        Assert.True(Run.Press("OK"), "missing AsRcSummary.exe")
        Assert.True(Run.WaitExit(30))
    End Sub

    <Fact>
    Public Sub RowChecksAndTextsAreKeptPerBankAndRow()
        Settings("BankName3") = "Gamma"
        Row(3, 2, "EditRow", "robocopy /MIR", Folder("a"), Folder("b"))
        Prepare()
        StartMain()
        ' Bank 3 is the only named one, so it opens. Row 2's check lights Run and is saved as
        ' DataCheckFlag32.
        Click("CheckBoxName2")
        Assert.Equal(Lime, Pixel("ButtonRun"))
        Click("TextBoxSource2")
        ' Entering a row's text box brings ReStart into view.
        Assert.True(Has("ReStart"))
        ProgramRun.Xdotool("key ctrl+a")
        ' Backslashes are doubled so that the typed text arrives with single ones, as the
        ' comparison of DataSource32 with Folder("c") shows. Tab leaves the box so the text is
        ' kept.
        ProgramRun.Xdotool("type " & Folder("c").Replace("\", "\\"))
        ProgramRun.Xdotool("key Tab")
        CloseMain()
        Dim saved = Run.SavedSettings()
        Assert.Equal("True", saved("DataCheckFlag32"))
        Assert.Equal(Folder("c"), saved("DataSource32"))
    End Sub

    <Fact>
    Public Sub WidthHeightBeepAndAutoCloseButtonsAreKept()
        Settings("BankName0") = "Alpha"
        Row(0, 0, "One", "robocopy /MIR", Folder("a"), Folder("b"))
        Row(0, 1, "Two", "robocopy /MIR", Folder("a"), Folder("b"))
        Settings("AutoHeightFlag") = "False"
        Prepare()
        StartMain()
        ' ButtonMax widens the command column, which is saved as 210; AutoHeight, off in the
        ' settings, is turned on.
        Click("ButtonMax")
        Click("CheckBoxAutoHeight")
        ' With two rows the window height comes to 133 + 25 - 27 = 131.
        Assert.Contains("x" & (133 + 25 - 27), ProgramRun.Xdotool("getwindowgeometry " & Window))
        Click("CheckBoxBeep")
        Click("CheckBoxAutoClose")
        Assert.Equal(Yellow, Pixel("CheckBoxAutoClose", Layout.Controls.Find("CheckBoxAutoClose", True)(0).Width - 3))
        ' A move saves the position at once, before Close.
        ProgramRun.Xdotool("windowmove " & Window & " 120 130")
        Threading.Thread.Sleep(1000)
        Assert.Equal("120", Run.SavedSettings()("FormMain_Left"))
        CloseMain()
        Dim saved = Run.SavedSettings()
        Assert.Equal("210", saved("TextBoxCommand_Width"))
        Assert.Equal("True", saved("AutoHeightFlag"))
        Assert.Equal("True", saved("BeepFlag"))
        Assert.Equal("True", saved("AutoCloseFlag"))
    End Sub

    <Fact>
    Public Sub SettingScreenSavesReturnsAndReachesTheGuide()
        Settings("BankName0") = "Alpha"
        Prepare()
        StartMain()
        Click("ButtonSetting")
        Dim setting = Run.WaitWindow("Setting 0.60")
        Threading.Thread.Sleep(1500)
        Assert.False(Shows("Ver 2.70 $"))

        ' Guide hides the settings screen. Its Explorer button writes the program folder to the
        ' output, and Return brings the settings screen back.
        Assert.True(Run.Press("Guide"))
        Assert.NotEqual("", Run.WaitWindow("Guide 0.17"))
        Assert.True(Run.Press("Explorer"))
        Threading.Thread.Sleep(1500)
        Assert.Contains("EXPLORER.EXE: " & Run.Folder, Run.Output.ToString())
        Assert.True(Run.Press("Return"))
        setting = Run.WaitWindow("Setting 0.60")
        Threading.Thread.Sleep(1000)

        Using settingLayout As New IxveRia.FormSetting
            ' Grid rows are 15 pixels apart: the category, then AdjustmentDated.
            Dim p = ProgramRun.PointOf(setting, settingLayout, "PropertyGrid", settingLayout.Controls("PropertyGrid").Width * 3 \ 4, 37 + 15)
            ' The first click selects the grid row, and the second puts it into editing.
            ProgramRun.ClickAt(p)
            ProgramRun.ClickAt(p)
            ' The -- ends xdotool's options, so -1 is typed instead of being read as an option.
            ProgramRun.Xdotool("type -- -1")
            ProgramRun.Xdotool("key Return")
            Threading.Thread.Sleep(700)
        End Using
        ' Save writes AdjustmentDated to user.config at once, before the screen is left.
        Assert.True(Run.Press("Save"))
        Threading.Thread.Sleep(1000)
        Assert.Equal("-1", Run.SavedSettings()("AdjustmentDated"))
        Assert.True(Run.Press("Return"))
        Window = Run.WaitWindow("Ver 2.70 $")
        Assert.NotEqual("", Window)
        Assert.True(Shows("Ver 2.70 $"))
    End Sub

    <Fact>
    Public Sub GuideExecutionStartsTheProgramAgainAndEndEnds()
        Settings("BankName0") = "Alpha"
        Prepare()
        StartMain()
        Click("ButtonSetting")
        Assert.True(Run.Press("Guide"))
        Assert.True(Run.Press("Execution"))
        ' Execution starts the program again. The main window is polled for up to 30 seconds, then
        ' End is pressed and the process is awaited.
        Dim until = Now.AddSeconds(30)
        Do While ProgramRun.Xdotool("search --onlyvisible --name 'Ver 2.70 $'") = "" And Now < until
            Threading.Thread.Sleep(300)
        Loop
        Assert.NotEqual("", ProgramRun.Xdotool("search --onlyvisible --name 'Ver 2.70 $'"))
        Assert.True(Run.Press("End"))
        Assert.True(Run.WaitExit(30))
    End Sub

    <Fact>
    Public Sub StartSwitches()
        Settings("BankName0") = "Alpha"
        Prepare()
        Run.Start("/H")
        Assert.True(Run.Press("OK"), "help")
        Assert.True(Run.WaitExit(30))

        ' The unknown switch brings one dialog. The other three switches are taken, and /AutoClose
        ' shows as the yellow mark on its check box.
        Run.Start("/bogus", "/LogOut", "/Extra", "/AutoClose")
        Assert.True(Run.Press("OK"), "unknown switch")
        Window = Run.WaitWindow("Ver 2.70 $")
        Threading.Thread.Sleep(1500)
        Assert.Equal(Yellow, Pixel("CheckBoxAutoClose", Layout.Controls.Find("CheckBoxAutoClose", True)(0).Width - 3))
        ' Moving the main window saves a position other than 300, which /F then resets.
        ProgramRun.Xdotool("windowmove " & Window & " 120 130")
        Threading.Thread.Sleep(1000)
        CloseMain()

        ' /F resets the Left of all four forms to 300.
        StartMain("/F")
        CloseMain()
        Dim saved = Run.SavedSettings()
        For Each form In {"FormMain", "FormSetting", "FormGuide", "FormAdmin"}
            Assert.Equal("300", saved(form & "_Left"))
        Next

        ' The main window is minimized behind the settings screen (with no window manager here
        ' it stays in view); Return is off and ReStart red.
        Run.Start("/FormSettingShow")
        ' Started with /FormSettingShow, the settings screen comes first: ReStart is red and
        ' Return lacks its sky-blue colour.
        Dim setting = Run.WaitWindow("Setting 0.60")
        Threading.Thread.Sleep(1500)
        Using settingLayout As New IxveRia.FormSetting
            Assert.Equal(Color.FromArgb(255, 0, 0), ProgramRun.PixelAt(ProgramRun.PointOf(setting, settingLayout, "ButtonReStart", 4, 4)))
            Assert.NotEqual(Color.SkyBlue.ToArgb(), ProgramRun.PixelAt(ProgramRun.PointOf(setting, settingLayout, "ButtonReturn", 4, 4)).ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub FolderResolutionSplitsDriveAndServerPaths()
        ' The function is reached by reflection on the built assembly and invoked as a Shared
        ' method, hence the Nothing target.
        Dim resolution = GetType(IxveRia.FormMain).Assembly.GetType("IxveRia.FunctionFolderResolution").GetMethod("FuncFolderResolution")
        ' Each part after the first goes on its own line, indented by the first number plus the
        ' second number per level. With 2 and 2, \b gets 4 spaces and \c gets 6, and a drive keeps
        ' its first folder on the first line.
        Assert.Equal("> C:\a" & vbCrLf & "    \b" & vbCrLf & "      \c",
                     resolution.Invoke(Nothing, {"test", "C:\a\b\c", "> ", 2, 2}))
        ' A server path keeps \\srv alone on the first line. With 0 and 2, the share gets 2 spaces
        ' and the folder 4.
        Assert.Equal("\\srv" & vbCrLf & "  \share" & vbCrLf & "    \dir",
                     resolution.Invoke(Nothing, {"test", "\\srv\share\dir", "", 0, 2}))
        ' A name with no backslash comes back as the prefix plus the name.
        Assert.Equal("> name", resolution.Invoke(Nothing, {"test", "name", "> ", 2, 2}))
    End Sub
End Class

''' <summary>
''' IxveRia's Run: the batch it writes, carried out by the stand-ins of stubs/, the copies, logs,
''' summary and history it leaves, and the branches of the run.
''' </summary>
Public Class IxveRiaRunTests
    Inherits IxveRiaProgram

    ''' <summary>
    ''' Each source gets a.txt and sub\b.txt, both holding the folder name. Copied looks for
    ''' sub\b.txt, so only a copy that goes into subfolders counts.
    ''' </summary>
    Private Function Source(name As String) As String
        Dim folderPath = Folder(name)
        File.WriteAllText(Path.Combine(Run.Work, name, "a.txt"), name)
        Directory.CreateDirectory(Path.Combine(Run.Work, name, "sub"))
        File.WriteAllText(Path.Combine(Run.Work, name, "sub", "b.txt"), name)
        Return folderPath
    End Function

    Private Shared Function ReadSjis(filePath As String) As String
        Return File.ReadAllText(filePath, Text.Encoding.GetEncoding("Shift_JIS"))
    End Function

    Private Function Batch() As String
        ' Single fails unless exactly one batch file exists, which Prepare's clean-up makes
        ' possible.
        Return ReadSjis(Directory.GetFiles(Path.Combine(Run.Folder, "IxveRia_Bat")).Single())
    End Function

    Private Sub HoldShiftAndClick(controlName As String)
        ProgramRun.Xdotool("windowfocus " & Window)
        Dim p = ProgramRun.PointOf(Window, Layout, controlName)
        ' Shift is held only around the click, with short pauses so that the program sees it down
        ' when Run is clicked.
        ProgramRun.Xdotool("mousemove " & p.X & " " & p.Y & " sleep 0.3 keydown shift sleep 0.3 click 1 sleep 0.3 keyup shift")
    End Sub

    Private Function Copied(name As String) As Boolean
        Return File.Exists(Path.Combine(Run.Work, name, "sub", "b.txt"))
    End Function

    <Fact>
    Public Sub AutoRunCopiesBothRowsSummarisesKeepsTheHistoryAndCloses()
        Settings("BankName0") = "Alpha"
        Row(0, 0, "Docs", "robocopy /MIR /LOG+", Source("src1"), Folder("dst1"), checked:=True)
        Row(0, 1, "Pics", "xcopy /E /Y", Source("src2"), Folder("dst2"), checked:=True)
        Settings("AutoHeightFlag") = "True"
        Prepare()
        ' /AutoRun starts the run at once and /AutoClose ends the program after it; 120 seconds
        ' covers the countdown.
        Run.Start("/AutoRun", "/AutoClose")
        Assert.True(Run.WaitExit(120), "the form counts down and closes")
        Assert.True(Copied("dst1"))
        Assert.True(Copied("dst2"))
        Assert.Contains("timeout 3 > Nul", Batch())

        Dim logs = Directory.GetFiles(Path.Combine(Run.Folder, "IxveRia_RobocopyLog"))
        ' The list of logs goes into the failure message, to show which files appeared when the
        ' count is wrong.
        Assert.True(2 = logs.Length, String.Join(" | ", logs))
        Assert.Contains(logs, Function(f) f.EndsWith("Robocopy.log"))
        Dim summaries = Directory.GetFiles(Path.Combine(Run.Folder, "IxveRia_Summary"))
        ' There are two summaries, each holding both rows: 1/2, Docs by robocopy, Pics by xcopy,
        ' and the total line.
        Assert.Equal(2, summaries.Length)
        For Each summary In summaries
            Dim text = ReadSjis(summary)
            Assert.Contains(" 1/2 ", text)
            Assert.Contains("Robocopy  Docs", text)
            Assert.Contains("xCopy     Pics", text)
            Assert.Contains(Space(26) & "Total  ", text)
        Next
        ' The history file starts with today's date and lists each command with its source
        ' indented under it.
        Dim history = ReadSjis(Directory.GetFiles(Path.Combine(Run.Folder, "IxveRia_Logging")).Single(Function(f) f.EndsWith(".Log")))
        Assert.StartsWith(Format(Now, "yyyy/MM/dd"), history)
        Assert.Contains("    robocopy /MIR /LOG+" & vbCrLf & "        " & Folder("src1"), history)
        Assert.Contains("    xcopy /E /Y" & vbCrLf & "        " & Folder("src2"), history)

        Dim saved = Run.SavedSettings()
        Assert.StartsWith(Format(Now, "yyyy/MM/dd"), saved("LastDateTime0"))
        ' LastCopyTime0 ends with a seconds mark; the second run puts it into the batch's title
        ' line.
        Assert.EndsWith("""", saved("LastCopyTime0"))
        Assert.Equal("True", saved("AutoHeightFlag"))
        Run.Start("/AutoRun", "/AutoClose")
        Assert.True(Run.WaitExit(120))
        Assert.Contains("title ● FolderCopy  1/2  LastCopyTime " & saved("LastCopyTime0"), Batch())
    End Sub

    <Fact>
    Public Sub TheLogPathJoinsLogAndLogPlusWithAColonAndAnythingElseWithASpace()
        Settings("BankName0") = "Alpha"
        Row(0, 0, "Plus", "robocopy /MIR /LOG+", Source("src1"), Folder("dst1"), checked:=True)
        Row(0, 1, "Log", "robocopy /E /LOG", Source("src2"), Folder("dst2"), checked:=True)
        Row(0, 2, "Other", "robocopy /E", Source("src3"), Folder("dst3"), checked:=True)
        Prepare()
        Run.Start("/AutoRun", "/AutoClose")
        Assert.True(Run.WaitExit(120))
        ' The log path as the batch writes it, mixing / and \ after the program folder.
        Dim logPath = Run.Folder & "/.\IxveRia_RobocopyLog\Robocopy.log"
        Dim text = Batch()
        ' /LOG+ and /LOG take the path after a colon; a command with neither gets it after a
        ' space.
        Assert.Contains(" /MIR /LOG+:" & logPath, text)
        Assert.Contains(" /E /LOG:" & logPath, text)
        Assert.Contains(" /E " & logPath, text)
        Assert.True(Copied("dst1"))
        Assert.True(Copied("dst2"))
    End Sub

    <Fact>
    Public Sub ACheckedRowWhoseFolderWentMissingIsReportedTheRestCopiedAndTheBatchPauses()
        Settings("BankName0") = "Alpha"
        Row(0, 0, "Docs", "robocopy /MIR /LOG+", Source("src1"), Folder("dst1"), checked:=True)
        Row(0, 1, "Gone", "robocopy /MIR /LOG+", Source("gone"), Folder("dst2"), checked:=True)
        Prepare()
        StartMain()
        ' The folder is removed after start, so the row was checked while it existed; Run then
        ' finds it missing.
        Directory.Delete(Path.Combine(Run.Work, "gone"), True)
        Click("ButtonRun")
        Assert.NotEqual("", Run.WaitWindow("^Reset$", 90))
        Threading.Thread.Sleep(1000)
        Dim text = Batch()
        ' Folder("gone") with \gone removed and added back gives the same path. The batch names
        ' the missing source and pauses at its end, and the window shows Reset when the run is
        ' done.
        Assert.Contains("@echo ◆ Source folder not found.  " & Folder("gone").Replace("\gone", "") & "\gone", text)
        Assert.EndsWith("pause > nul", text.TrimEnd())
        Assert.True(Copied("dst1"))
        Assert.False(Copied("dst2"))
        Assert.Equal(Yellow, Pixel("ButtonRun"))
        Assert.True(Shows("^     Today [0-9][0-9]:[0-9][0-9]:[0-9][0-9]$"))

        ' With the folder of every checked row missing, the run still ends with its history kept.
        Click("ButtonRun")
        Directory.Delete(Path.Combine(Run.Work, "src1"), True)
        ' Folder("gone") in the assertion above made that folder again.
        Directory.Delete(Path.Combine(Run.Work, "gone"), True)
        Click("ButtonRun")
        ' Counts runs by the separator that each history entry holds, over every .Log file; the
        ' second run is awaited for up to 90 seconds.
        Dim runs = Function() Directory.GetFiles(Path.Combine(Run.Folder, "IxveRia_Logging")).Where(Function(f) f.EndsWith(".Log")).Sum(Function(f) ReadSjis(f).Split({"---------- ---"}, StringSplitOptions.None).Length - 1)
        Assert.True(Threading.SpinWait.SpinUntil(Function() runs() = 2, 90000), "second run in the history")
        Assert.NotEqual("", Run.WaitWindow("^Reset$", 30))
    End Sub

    <Fact>
    Public Sub RunWithAKeyHeldShowsTheBatchThenNoEndsAndYesRuns()
        Settings("BankName0") = "Alpha"
        Row(0, 0, "Docs", "robocopy /MIR /LOG+", Source("src1"), Folder("dst1"), checked:=True)
        Prepare()
        StartMain()
        HoldShiftAndClick("ButtonRun")
        ' With No, the batch has been shown in NotePad, as the output records, and the program
        ' ends without copying.
        Assert.True(Run.Press("No"), "run the batch?")
        Assert.True(Run.WaitExit(30))
        Assert.Contains("NotePad.EXE: ", Run.Output.ToString())
        Assert.Contains("@echo off", Run.Output.ToString())
        Assert.False(Copied("dst1"))

        StartMain()
        HoldShiftAndClick("ButtonRun")
        ' Yes runs the batch, which copies the row.
        Assert.True(Run.Press("Yes"), "run the batch?")
        Assert.NotEqual("", Run.WaitWindow("^Reset$", 90))
        Assert.True(Copied("dst1"))
    End Sub

    <Fact>
    Public Sub AnUnsupportedCommandWordIsReportedAndEndsTheProgram()
        Settings("BankName0") = "Alpha"
        ' fastcopy is a command word the program does not take: it reports the word and ends
        ' before copying.
        Row(0, 0, "Odd", "fastcopy /X", Source("src1"), Folder("dst1"), checked:=True)
        Prepare()
        StartMain()
        Click("ButtonRun")
        Assert.True(Run.Press("OK"), "not supported")
        Assert.True(Run.WaitExit(30))
        Assert.False(Copied("dst1"))
    End Sub
End Class
