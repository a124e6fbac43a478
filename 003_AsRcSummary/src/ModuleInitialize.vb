' Holds the program-wide identity and settings values that the other modules read, and starts the
' run through Initialize. Fields such as ProgramName, ManualFileName and the Execute names are
' shared state. Initialize sets ProgramTitle, ProgramVersion and DialogTitle, then hands off to
' StartParameterAcquisition, which fills the remaining names and flags from the command line. The
' message boxes raised there use DialogTitle, so the title must be built before that call.
Option Explicit On
Option Strict On

Module ModuleInitialize

    Public ComputerName As String = System.Net.Dns.GetHostName()
    Public UserName As String = System.Environment.GetEnvironmentVariable("UserName")
    Public ProgramName As String = System.Diagnostics.Process.GetCurrentProcess.ProcessName & ".exe"
    Public ProgramTitle As String = System.Diagnostics.Process.GetCurrentProcess.ProcessName
    Public ProgramVersion As String = ""
    Public DialogTitle As String = ""
    Public DialogTitlePrefix As String = ""
    Public DialogMessage As String = ""
    Public DialogAnswer As Integer = 0
    Public DebugModeFlag As Boolean = False

    Public ExecutePathFileName As String = ""
    Public ExecutePathName As String = ""
    Public ExecuteFileName As String = ""
    Public ExecuteBaseName As String = ""
    Public HelpMessage As String
    ''' <summary>
    ''' Fixed when the module's fields are first initialized, from the process name, so it does not
    ''' follow the later ProgramTitle assignment in Initialize.
    ''' </summary>
    Public ManualFileName As String = ProgramTitle & "_Manual.pdf"
    Public OutputFileName As String
    Public LogOutFlag As Boolean = False
    Public CommandLineArgumentAll As String = ""
    Public ConfigBaseName As String = ""

    Public InputFileName As String = ""

    Public WaitFlag As Boolean = False
    Public ExtraFlag As Boolean = False

    Sub Initialize(CallModule As String)
        Dim ThisMethod As String = System.Reflection.MethodBase.GetCurrentMethod.Name

        ProgramTitle = "AsRcSummary"
        ' Each assignment overwrites the previous one, so only the final ProgramVersion line takes
        ' effect.
        ProgramVersion = "Ver 0.00  2023-12-10  Sun  23:47:19"
        ProgramVersion = "Ver 0.01  2023-12-24  Sun  13:07:19"
        ProgramVersion = "Ver 0.02  2023-12-24  Sun  15:52:19"
        ProgramVersion = "Ver 0.03  2023-12-24  Sun  16:25:19"
        ProgramVersion = "Ver 0.04  2023-12-24  Sun  16:48:19"
        ProgramVersion = "Ver 0.05  2024-01-16  Tue  19:13:19"
        ProgramVersion = "Ver 0.06  2024-01-19  Fri  22:34:19"
        ProgramVersion = "Ver 0.07  2024-01-28  Sun  00:33:19"
        ProgramVersion = "Ver 0.08  2024-01-28  Sun  00:51:19"
        ProgramVersion = "Ver 0.09  2024-01-30  Tue  20:40:19"
        ProgramVersion = "Ver 0.10  2024-01-30  Tue  23:42:19"
        ProgramVersion = "Ver 0.11  2024-01-31  Wed  17:43:19"
        ProgramVersion = "Ver 0.12  2024-01-31  Wed  22:26:19"
        ProgramVersion = "Ver 0.13  2024-02-01  Thu  23:27:19"
        ProgramVersion = "Ver 0.14  2024-02-02  Fri  01:12:19"
        ProgramVersion = "Ver 0.15  2024-02-02  Fri  01:51:19"
        ProgramVersion = "Ver 0.16  2024-02-02  Fri  03:39:19"
        ProgramVersion = "Ver 0.17  2024-02-02  Fri  04:24:19"
        ProgramVersion = "Ver 0.18  2024-02-05  Mon  16:18:19"
        ProgramVersion = "Ver 0.19  2024-02-06  Tue  18:42:19"
        ProgramVersion = "Ver 0.20  2024-02-06  Tue  18:52:19"
        ProgramVersion = "Ver 0.21  2024-02-06  Tue  19:04:19"
        ProgramVersion = "Ver 0.22  2024-02-08  Thu  23:20:19"


        ' Left(…, 9) keeps the version tag plus one space, e.g. "Ver 0.22 ". With the empty prefix
        ' and a process named AsRcSummary, the title reads "AsRcSummary.exe  Ver 0.22 ".
        DialogTitle = DialogTitlePrefix & ProgramName & "  " & Microsoft.VisualBasic.Strings.Left(ProgramVersion, 9)


        Call StartParameterAcquisition(ThisMethod)

    End Sub

End Module
