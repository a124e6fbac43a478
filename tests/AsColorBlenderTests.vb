''' <summary>
''' AsColorBlender through the built program: its controls are clicked where the form's own designer
''' layout puts them, the grid and sample colours are read off the screen, the copied colour off the
''' clipboard and the settings off the saved user.config (moving the window saves them).
''' </summary>
Public Class AsColorBlenderTests
    Implements IDisposable

    Private ReadOnly Run As New ProgramRun("001_AsColorBlender", "AsColorBlender")
    Private ReadOnly Layout As New AsColorBlender.FormMain
    Private Window As String

    Private Sub Start(ParamArray args As String())
        Run.Start(args)
        Window = Run.WaitMain("Ver 0.27 $")
    End Sub

    Private Sub Click(controlName As String)
        ProgramRun.ClickAt(ProgramRun.PointOf(Window, Layout, controlName))
    End Sub

    ''' <summary>The colour of grid cell PictureBox&lt;column&gt;&lt;row&gt;, both counted from 1.</summary>
    Private Function Cell(column As Integer, row As Integer) As Color
        Return ProgramRun.PixelAt(ProgramRun.PointOf(Window, Layout, "PictureBox" & Format(column, "00") & Format(row, "00")))
    End Function

    Private Function Sample(buttonName As String) As Color
        Return ProgramRun.PixelAt(ProgramRun.PointOf(Window, Layout, buttonName, 5, 5))
    End Function

    ''' <summary>A move raises ResizeEnd, which saves every setting; they are then read back.</summary>
    Private Function MoveAndReadSettings(left As Integer, top As Integer) As Dictionary(Of String, String)
        ProgramRun.Xdotool("windowmove " & Window & " " & left & " " & top)
        Threading.Thread.Sleep(1500)
        Return Run.SavedSettings()
    End Function

    ''' <summary>
    ''' Chooses On or Off. While Non is chosen the window is cut at Non's button and On and Off lie
    ''' past its edge, so they are reached from Non (checked by the first click, focused by the second) with the arrow keys (On and Off come before Non
    ''' in the tab order), and Space checks the one reached.
    ''' </summary>
    Private Sub Choose(sample As String)
        ProgramRun.ClickAt(ProgramRun.PointOf(Window, Layout, "RadioButtonNon", 6, 8))
        ProgramRun.ClickAt(ProgramRun.PointOf(Window, Layout, "RadioButtonNon", 6, 8))
        ProgramRun.Xdotool("key Up")
        If sample = "On" Then ProgramRun.Xdotool("key Up")
        ProgramRun.Xdotool("key space")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Shared Function Clipboard() As String
        Return Windows.Forms.Clipboard.GetText()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Layout.Dispose()
        Run.Dispose()
    End Sub

    <Fact>
    Public Sub StartPaintsTheGridFromTheSavedChannels()
        Start()
        Assert.Equal(Color.FromArgb(16, 0, 0), Cell(2, 1))
        Assert.Equal(Color.FromArgb(0, 0, 16), Cell(1, 2))
        Assert.Equal(Color.FromArgb(240, 0, 240), Cell(16, 16))
    End Sub

    <Fact>
    Public Sub ChannelButtonsKeepXAndYApartZTakesTheThirdAndTheChoiceIsKept()
        Start()
        Click("ButtonXGreen")
        Assert.Equal(Color.FromArgb(0, 16, 0), Cell(2, 1))
        Click("ButtonYGreen")
        Assert.Equal(Color.FromArgb(0, 0, 16), Cell(1, 2))
        Click("ButtonYRed")
        Assert.Equal(Color.FromArgb(16, 0, 0), Cell(1, 2))
        Click("ButtonZ064")
        Assert.Equal(Color.FromArgb(0, 0, 64), Cell(1, 1))

        Dim saved = MoveAndReadSettings(310, 310)
        Assert.Equal("Green", saved("LastColorX"))
        Assert.Equal("Red", saved("LastColorY"))
        Run.Process.Kill()
        Start()
        Assert.Equal(Color.FromArgb(0, 16, 0), Cell(2, 1))
        Assert.Equal(Color.FromArgb(16, 0, 0), Cell(1, 2))
    End Sub

    <Fact>
    Public Sub BaseStepAndAlphaButtonsAndTheStepListMoveTheGrid()
        Start()
        Click("ButtonX032")
        Assert.Equal(Color.FromArgb(32, 0, 0), Cell(1, 1))
        Click("ButtonZ064")
        Click("ButtonZ05")
        Assert.Equal(Color.FromArgb(32, 69, 0), Cell(1, 1))

        ' The step list drops down under its box; its first entry is 1.
        ProgramRun.ClickAt(ProgramRun.PointOf(Window, Layout, "ComboBoxStep", Layout.Controls("ComboBoxStep").Width - 8))
        Dim box = ProgramRun.PointOf(Window, Layout, "ComboBoxStep", 10, Layout.Controls("ComboBoxStep").Height + 8)
        ProgramRun.ClickAt(box)
        Assert.Equal(Color.FromArgb(33, 69, 0), Cell(2, 1))

        Click("ButtonA128")
        Click("PictureBox0201")
        Assert.Equal("143,33,69,0", Clipboard())
    End Sub

    <Fact>
    Public Sub AColumnPastTwoHundredFiftyFiveIsWhite()
        Start()
        Click("ButtonX240")
        Assert.Equal(Color.FromArgb(240, 0, 0), Cell(1, 1))
        Assert.Equal(Color.FromArgb(255, 255, 255), Cell(2, 1))
    End Sub

    <Fact>
    Public Sub ACellClickShowsAndCopiesItAndStoresItOnlyAsTheChosenSampleColour()
        Start()
        Click("PictureBox0201")
        Assert.Equal("255,16,0,0", Clipboard())
        Assert.NotEqual("16", MoveAndReadSettings(310, 310)("ColorOnRed"))

        Choose("On")
        Click("PictureBox0301")
        Assert.Equal("255,32,0,0", Clipboard())
        Assert.Equal(Color.FromArgb(32, 0, 0), Sample("Button00on"))
        Assert.Equal(Color.FromArgb(192, 192, 192), Sample("Button00off"))
        Assert.Equal("32", MoveAndReadSettings(320, 320)("ColorOnRed"))

        Choose("Off")
        Click("PictureBox0103")
        Assert.Equal(Color.FromArgb(0, 0, 32), Sample("Button07off"))
        Assert.Equal("32", MoveAndReadSettings(330, 330)("ColorOffBlue"))
    End Sub

    <Fact>
    Public Sub LeavingAColourBoxStoresItsNumberAndRepaintsTheSamples()
        Start()
        Choose("On")
        Click("TextBoxOnRed")
        ProgramRun.Xdotool("key ctrl+a")
        ProgramRun.Xdotool("type 200")
        ProgramRun.Xdotool("key Tab")
        Threading.Thread.Sleep(700)
        Assert.Equal(Color.FromArgb(200, 192, 0), Sample("Button03on"))
        ' Text that is no number from 0 to 255 is not stored, and the box shows the stored one again.
        For Each typed In {"abc", "300"}
            Click("TextBoxOnRed")
            ProgramRun.Xdotool("key ctrl+a")
            ProgramRun.Xdotool("type " & typed)
            ProgramRun.Xdotool("key Tab")
            Threading.Thread.Sleep(700)
            Click("TextBoxOnRed")
            ProgramRun.Xdotool("key ctrl+a ctrl+c")
            Threading.Thread.Sleep(300)
            Assert.Equal("200", Clipboard())
        Next
        Assert.Equal("200", MoveAndReadSettings(310, 310)("ColorOnRed"))
    End Sub

    <Fact>
    Public Sub SampleButtonsShowTheirTextOrImageAndAMissingImageIsReported()
        Start()
        MoveAndReadSettings(310, 310)
        Run.Process.Kill()
        Run.EditSettings(New Dictionary(Of String, String) From {{"ButtonFile0", "missing.png"}, {"ButtonFile1", "red.png"}, {"ButtonText2", "Hello"}})
        Dim images = Path.Combine(Run.Folder, "AsColorBlender_Image")
        Directory.CreateDirectory(images)
        Using red As New Bitmap(8, 8), g = Graphics.FromImage(red)
            g.Clear(Color.Red)
            red.Save(Path.Combine(images, "red.png"), Imaging.ImageFormat.Png)
        End Using

        Start()
        Choose("On")
        Assert.True(Run.Press("OK"), "missing image dialog")
        Threading.Thread.Sleep(1000)
        Assert.Equal(Color.FromArgb(255, 0, 0), ProgramRun.PixelAt(ProgramRun.PointOf(Window, Layout, "Button01on")))
        Assert.Equal(2, ProgramRun.Xdotool("search --onlyvisible --name ^Hello$").Split(CChar(vbLf)).Length)
    End Sub

    <Fact>
    Public Sub SettingScreenSavesReturnsDropsUnsavedChangesRestartsAndReachesItsHostPrograms()
        ' Before a Save the screen's last button is End, and it ends the program.
        Start()
        Click("ButtonSetting")
        Assert.True(Run.Press("End"))
        Assert.True(Run.WaitExit(30), "End ends")

        Start()
        Click("ButtonSetting")
        Dim setting = Run.WaitWindow("Setting 0.60")
        Threading.Thread.Sleep(1500)
        Assert.Equal("", ProgramRun.Xdotool("search --onlyvisible --name 'Ver 0.27 $'"))
        Using settingLayout As New AsColorBlender.FormSetting
            ' Grid rows are 15 pixels apart: the category, ButtonFile0 to 7, ButtonText0, ButtonText1.
            Dim grid = ProgramRun.PointOf(setting, settingLayout, "PropertyGrid", settingLayout.Controls("PropertyGrid").Width * 3 \ 4, 37)
            Dim edit = Sub(index As Integer, text As String)
                           Dim p = New Point(grid.X, grid.Y + 15 * index)
                           ProgramRun.ClickAt(p)
                           ProgramRun.ClickAt(p)
                           ProgramRun.Xdotool("key ctrl+a")
                           ProgramRun.Xdotool("type " & text)
                           ProgramRun.Xdotool("key Return")
                           Threading.Thread.Sleep(700)
                       End Sub
            edit(9, "Saved")
            Assert.Equal(Color.FromArgb(127, 255, 212), ProgramRun.PixelAt(ProgramRun.PointOf(setting, settingLayout, "ButtonSave", 5, 5)))
            Assert.True(Run.Press("Save"))
            Threading.Thread.Sleep(1000)
            Assert.Equal("Saved", Run.SavedSettings()("ButtonText0"))
            Assert.Equal(Color.FromArgb(255, 255, 0), ProgramRun.PixelAt(ProgramRun.PointOf(setting, settingLayout, "ButtonReStart", 5, 5)))

            Assert.True(Run.Press("User.Config.FilePath"))
            Assert.True(Run.Press("OK"), "config path dialog")
            Assert.True(Run.Press("F"))
            Assert.True(Run.Press("V"))
            Threading.Thread.Sleep(1500)
            Assert.Contains("EXPLORER.EXE: ", Run.Output.ToString())
            Assert.Contains("NotePad.EXE: ", Run.Output.ToString())

            edit(10, "Dropped")
            Assert.True(Run.Press("Return"))
            Window = Run.WaitWindow("Ver 0.27 $")
            Assert.NotEqual("", Window)
            Dim saved = MoveAndReadSettings(310, 310)
            Assert.Equal("Saved", saved("ButtonText0"))
            Assert.NotEqual("Dropped", saved("ButtonText1"))

            ' After a Save, ReStart ends this process and starts the program anew; Close on the new
            ' main window ends it.
            Click("ButtonSetting")
            Threading.Thread.Sleep(1500)
            edit(10, "Restarted")
            Assert.True(Run.Press("Save"))
            Assert.True(Run.Press("ReStart"))
        End Using
        Assert.True(Run.WaitExit(30), "ReStart ends the old process")
        ' The new process is found by the HOME it inherits; Mono cannot wait for it, as this
        ' test did not start it.
        Assert.Single(Run.Processes())
        Run.Process = Nothing
        Window = Run.WaitMain("Ver 0.27 $")
        Click("ButtonClose")
        Assert.True(Threading.SpinWait.SpinUntil(Function() Run.Processes().Count = 0, 30000), "Close ends")
    End Sub

    <Fact>
    Public Sub StartSwitchesHelpUnknownAndFormPositionReset()
        Run.Start("/H")
        Assert.True(Run.Press("OK"), "help dialog")
        Assert.True(Run.WaitExit(30))

        Run.Start("/bogus")
        Assert.True(Run.Press("OK"), "unknown switch dialog")
        Window = Run.WaitMain("Ver 0.27 $")
        Dim saved = MoveAndReadSettings(120, 130)
        Assert.Equal("120", saved("FormMain_Left"))
        Run.Process.Kill()

        Start("/F")
        Assert.Contains("Position: 300,300", ProgramRun.Xdotool("getwindowgeometry " & Window))
    End Sub
End Class
