Imports System.Diagnostics
Imports System.Reflection

''' <summary>
''' Runs one built program as its own process, the way it runs here: from a copy of its output
''' folder, under Mono with MONO_IOMAP=all, a backslash argv[0] (".\Name.exe"), a HOME of its own
''' (Mono keeps user.config there) and stubs/ first on PATH. Its windows and dialogs are found and
''' pressed with xdotool on the test's X display.
''' </summary>
Public Class ProgramRun
    Implements IDisposable

    ''' <summary>The repository's root, four levels above tests/bin/Configuration/net48.</summary>
    Public Shared ReadOnly Root As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))
    Public Shared ReadOnly Configuration As String = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory).Parent.Name

    Public ReadOnly Work As String
    Public ReadOnly Folder As String
    Public ReadOnly Home As String
    Public ReadOnly ExeName As String
    Public Process As Process
    ''' <summary>The program's argv[0]; a bare name starts it as it would be started from its own folder.</summary>
    Public StartName As String
    Public Output As New Text.StringBuilder
    ''' <summary>Variables set for the program on top of the test's own.</summary>
    Public ReadOnly Variables As New Dictionary(Of String, String)

    ''' <summary>Copies the program's output folder, e.g. ("003_AsRcSummary", "AsRcSummary").</summary>
    Public Sub New(part As String, name As String)
        Work = Path.Combine(Path.GetTempPath(), "ixtest-" & Guid.NewGuid().ToString("N"))
        Folder = Path.Combine(Work, name)
        Home = Path.Combine(Work, "home")
        ExeName = name & ".exe"
        StartName = ".\" & ExeName
        Directory.CreateDirectory(Path.Combine(Home, "Desktop"))
        Copy(Path.Combine(Root, part, "src", "bin", Configuration, "net48"), Folder)
    End Sub

    Public Shared Sub Copy(source As String, target As String)
        Directory.CreateDirectory(target)
        For Each f In Directory.GetFiles(source)
            File.Copy(f, Path.Combine(target, Path.GetFileName(f)), True)
        Next
        For Each d In Directory.GetDirectories(source)
            Copy(d, Path.Combine(target, Path.GetFileName(d)))
        Next
    End Sub

    ''' <summary>A path of this machine written the Windows way: /tmp/a/b becomes \\tmp\a\b.</summary>
    Public Shared Function WinPath(unixPath As String) As String
        Return "\" & unixPath.Replace("/", "\")
    End Function

    Public Sub Start(ParamArray args As String())
        Dim info As New ProcessStartInfo("mono") With {
            .Arguments = String.Join(" ", {"'" & StartName & "'"}.Concat(args.Select(Function(a) "'" & a & "'"))),
            .WorkingDirectory = Folder,
            .UseShellExecute = False,
            .RedirectStandardOutput = True,
            .RedirectStandardError = True,
            .RedirectStandardInput = True}
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        info.EnvironmentVariables("HOME") = Home
        info.EnvironmentVariables("PATH") = Path.Combine(Root, "stubs") & ":" & Environment.GetEnvironmentVariable("PATH")
        For Each variable In Variables
            info.EnvironmentVariables(variable.Key) = variable.Value
        Next
        Process = New Process With {.StartInfo = info}
        AddHandler Process.OutputDataReceived, AddressOf Received
        AddHandler Process.ErrorDataReceived, AddressOf Received
        Process.Start()
        Process.BeginOutputReadLine()
        Process.BeginErrorReadLine()
        ' No key will come: a "pause" in a batch it runs goes on at once.
        Process.StandardInput.Close()
    End Sub

    Private Sub Received(sender As Object, e As DataReceivedEventArgs)
        SyncLock Output
            Output.AppendLine(e.Data)
        End SyncLock
    End Sub

    ''' <summary>True when the program ended by itself within the time.</summary>
    Public Function WaitExit(Optional seconds As Integer = 60) As Boolean
        Return Process.WaitForExit(seconds * 1000)
    End Function

    Public Shared Function Xdotool(args As String) As String
        Dim info As New ProcessStartInfo("xdotool", args) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Using p = Diagnostics.Process.Start(info)
            Dim text = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return text.Trim()
        End Using
    End Function

    ''' <summary>Waits for a visible window whose name matches the pattern; "" when none came.</summary>
    Public Function WaitWindow(namePattern As String, Optional seconds As Integer = 30) As String
        Dim until = Now.AddSeconds(seconds)
        Do
            Dim found = Xdotool("search --onlyvisible --name '" & namePattern & "'")
            If found <> "" Then Return found.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Last()
            If Process IsNot Nothing AndAlso Process.HasExited Then Return ""
            Threading.Thread.Sleep(300)
        Loop While Now < until
        Return ""
    End Function

    ''' <summary>Waits for the program's main window and gives it time to settle after it shows.</summary>
    Public Function WaitMain(namePattern As String) As String
        Dim window = WaitWindow(namePattern)
        Assert.NotEqual("", window)
        Threading.Thread.Sleep(1500)
        Return window
    End Function

    ''' <summary>Clicks the button (or other control window) whose text is exactly the given one.</summary>
    Public Function Press(buttonText As String, Optional seconds As Integer = 30) As Boolean
        Dim id = WaitWindow("^" & buttonText & "$", seconds)
        If id = "" Then Return False
        Threading.Thread.Sleep(500)
        Xdotool("mousemove --window " & id & " 5 5 click 1")
        Return True
    End Function

    ''' <summary>
    ''' The screen point inside a control of the program's window, from the same form's designer
    ''' layout at the window's present size: the control's centre, or the given offset from its top left corner.
    ''' </summary>
    Public Shared Function PointOf(window As String, layout As Form, controlName As String, Optional dx As Integer = -1, Optional dy As Integer = -1) As Point
        Dim size = Xdotool("getwindowgeometry " & window).Split({"Geometry: "}, StringSplitOptions.None)(1).Split("x"c)
        layout.MinimumSize = Drawing.Size.Empty
        layout.MaximumSize = Drawing.Size.Empty
        layout.ClientSize = New Size(CInt(size(0)), CInt(size(1)))
        Dim control = layout.Controls.Find(controlName, True)(0)
        Dim p = Corner(window)
        p.Offset(If(dx < 0, control.Width \ 2, dx), If(dy < 0, control.Height \ 2, dy))
        Do While control IsNot layout
            p.Offset(control.Left, control.Top)
            control = control.Parent
        Loop
        Return p
    End Function

    ''' <summary>The screen point of a window's top left corner.</summary>
    Public Shared Function Corner(window As String) As Point
        Dim position = Xdotool("getwindowgeometry " & window).Split({"Position: "}, StringSplitOptions.None)(1).Split(" "c)(0).Split(","c)
        Return New Point(CInt(position(0)), CInt(position(1)))
    End Function

    Public Shared Sub ClickAt(p As Point)
        Xdotool("mousemove " & p.X & " " & p.Y & " click 1")
        Threading.Thread.Sleep(700)
    End Sub

    Public Shared Function PixelAt(p As Point) As Color
        Using bmp As New Bitmap(1, 1), g = Graphics.FromImage(bmp)
            g.CopyFromScreen(p, Point.Empty, New Size(1, 1))
            Return Color.FromArgb(bmp.GetPixel(0, 0).ToArgb())
        End Using
    End Function

    ''' <summary>The settings that the program saved in its user.config, by name.</summary>
    Public Function SavedSettings() As Dictionary(Of String, String)
        Dim result As New Dictionary(Of String, String)
        For Each config In Directory.GetFiles(Home, "user.config", SearchOption.AllDirectories)
            For Each setting In XDocument.Load(config).Descendants("setting")
                result(setting.@name) = setting.<value>.Value.Trim()
            Next
        Next
        Return result
    End Function

    ''' <summary>Changes values in the user.config that the program saved before.</summary>
    Public Sub EditSettings(values As Dictionary(Of String, String))
        Dim config = Directory.GetFiles(Home, "user.config", SearchOption.AllDirectories).Single()
        Dim document = XDocument.Load(config)
        For Each setting In document.Descendants("setting")
            If values.ContainsKey(setting.@name) Then setting.<value>.Single().Value = values(setting.@name)
        Next
        document.Save(config)
    End Sub

    ''' <summary>
    ''' The ids of the running processes with this run's HOME: the program, the programs it started
    ''' and the new process it restarted itself as.
    ''' </summary>
    Public Function Processes() As List(Of Integer)
        Dim found As New List(Of Integer)
        For Each proc In Directory.GetDirectories("/proc").Where(Function(d) IsNumeric(Path.GetFileName(d)))
            Try
                ' Kernel threads, with an empty command line, have no environment to read.
                If File.ReadAllText(Path.Combine(proc, "cmdline")) <> "" AndAlso
                   (vbNullChar & File.ReadAllText(Path.Combine(proc, "environ"))).Contains(vbNullChar & "HOME=" & Home & vbNullChar) Then
                    found.Add(CInt(Path.GetFileName(proc)))
                End If
            Catch ex As Exception
            End Try
        Next
        Return found
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Process IsNot Nothing AndAlso Not Process.HasExited Then Process.Kill()
        ' Programs that this one started go too.
        For Each id In Processes()
            Try
                Diagnostics.Process.GetProcessById(id).Kill()
            Catch ex As Exception
            End Try
        Next
        Try
            Directory.Delete(Work, True)
        Catch ex As IOException
        End Try
    End Sub

    ''' <summary>Raises a control's event as a user would, through its protected On... method.</summary>
    Public Shared Sub Raise(control As Object, eventMethod As String)
        control.GetType().GetMethod(eventMethod, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(EventArgs)}, Nothing).Invoke(control, {EventArgs.Empty})
    End Sub
End Class
