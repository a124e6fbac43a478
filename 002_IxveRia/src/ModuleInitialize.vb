' Holds the process-wide state that the other modules read and write: machine and program names,
' the shared dialog title, message and answer, the log switch, paths of the running program, and
' flags set from the command line. Initialize fixes the program title and version and builds
' DialogTitle from them. Only then does it parse the command line, so any message box shown during
' parsing carries the finished title.
Imports System.Net                          ' Dns

Module ModuleInitialize
    ''' <summary>
    ''' Host name from Dns; it becomes part of the error log file name.
    ''' </summary>
    Public ComputerName As String = Dns.GetHostName()                                                               ' コンピュータ名
    ''' <summary>
    ''' Read from the UserName environment variable. GetEnvironmentVariable returns Nothing when the
    ''' variable is not set. The value is also part of the error log file name.
    ''' </summary>
    Public UserName As String = Environment.GetEnvironmentVariable("UserName")                                      ' ユーザ名
    ''' <summary>
    ''' Process name plus ".exe"; DialogTitle uses this rather than the file name actually started.
    ''' </summary>
    Public ProgramName As String = System.Diagnostics.Process.GetCurrentProcess.ProcessName & ".exe"               ' プログラム名
    ''' <summary>
    ''' Starts as the process name and is replaced in Initialize; each log file name takes whichever
    ''' value this holds at its first write.
    ''' </summary>
    Public ProgramTitle As String = System.Diagnostics.Process.GetCurrentProcess.ProcessName                       ' プログラムタイトル
    Public ProgramVersion As String = ""                                                                            ' プログラムバージョン

    ''' <summary>
    ''' Built in Initialize; it is the caption of every message box and the header line of the error
    ''' log.
    ''' </summary>
    Public DialogTitle As String = ""                                                                               ' ダイアログタイトル
    ''' <summary>
    ''' Empty unless set before Initialize; it heads both DialogTitle and the error log file name.
    ''' </summary>
    Public DialogTitlePrefix As String = ""                                                                         ' ダイアログタイトルプレフィックス
    ''' <summary>
    ''' One shared message buffer: each error report overwrites it, and so does
    ''' FuncFolderResolution's empty-path prompt.
    ''' </summary>
    Public DialogMessage As String = ""                                                                             ' ダイアログメッセージ
    Public DialogAnswer As Integer = 0                                                                              ' 応答

    Public DebugModeFlag As Boolean = False                                                                         ' デバッグモードフラグ
    Public ExecutePathFileName As String = ""                                                                       ' 実行しているプログラムのフルパス ファイル名
    Public ExecutePathName As String = ""                                                                           ' 実行しているプログラムのパス名
    Public ExecuteFileName As String = ""                                                                           ' 実行しているプログラムのファイル名
    Public ExecuteBaseName As String = ""                                                                           ' 実行しているプログラムのベース名
    Public HelpMessage As String                                                                                    ' /? /H /Help パラメーターヘルプメッセージ
    ''' <summary>
    ''' Field initializers run before Initialize resets ProgramTitle, so both manual names are built
    ''' from the process name, not from "IxveRia".
    ''' </summary>
    Public ManualFileName As String = ProgramTitle & "_Manual.pdf"                                                  ' 取扱説明書ファイル名
    Public ManualXlsFileName As String = ProgramTitle & "_Manual.xls"                                               ' 取扱説明書方眼紙ファイル名

    ''' <summary>
    ''' Turns LogOut on; it is set by the /LogOut switch, and FuncEnvironmentCharacterChange raises
    ''' it only for the length of one call.
    ''' </summary>
    Public LogOutFlag As Boolean = False                                                                            ' ログ出力フラグ

    Public FormGuideMessage As String = ""                                                                          ' フォーム説明文章
    Public ConfigBaseName As String = ""                                                                            ' 設定ファイル ベース名称
    Public ResolutionPathName As String = ""                                                                        ' ユーザーズドキュメント パス名
    Public AutoRunFlag As Boolean = False                                                                           ' 自動実行フラグ
    Public AutoCloseFlag As Boolean = False                                                                         ' 完了時自動終了フラグ
    ''' <summary>
    ''' Every argument after the program path, each followed by one space.
    ''' </summary>
    Public CommandLineArgumentAll As String = ""                                                                    ' 起動パラメータ全部
    Public FormSettingShowFlag As Boolean = False                                                                       ' フォーム設定フラグ
    Public SetBankName As String = ""                           ' 銀行支店 名称 自動ログオンのとき
    Public WindowLimitX As Integer = 0                                                                              ' X座標 最大値

    Public ExcelInstallFlag As Boolean = False                                                                      ' Excel インストール済みフラグ

    Public ExtraFlag As Boolean = False                                                                             ' Extra フラグ

    ''' <summary>
    ''' Must run before anything relies on DialogTitle.
    ''' </summary>
    Public Sub Initialize(ByVal CallModule As String)                                                               ' コールモジュール名称
        Dim ThisMethod As String = System.Reflection.MethodBase.GetCurrentMethod.Name
        ProgramTitle = "IxveRia"
        ' Only the last of these assignments takes effect.
        ProgramVersion = "Ver 0.00  2015-12-11  Fri  19:16:19"
        ProgramVersion = "Ver 2.66  2024-02-07  Wed  15:07:19"
        ProgramVersion = "Ver 2.67  2024-02-10  Sat  12:13:19"
        ProgramVersion = "Ver 2.68  2024-02-13  Tue  20:02:19"
        ProgramVersion = "Ver 2.69  2024-02-13  Tue  22:05:19"
        ProgramVersion = "Ver 2.70  2024-02-16  Fri  13:20:19"
        ProgramVersion = "Ver 2.70  2024-02-16  Fri  20:30:19"
        ProgramVersion = "Ver 2.70  2024-02-18  Sun  16:41:19"

        ' Left(..., 9) keeps only the version part, e.g. "Ver 2.70 " with its trailing space, and
        ' drops the rest of the string.
        DialogTitle = DialogTitlePrefix & ProgramName & "  " & Left(ProgramVersion, 9)

        '-------------------------------------------------------------------------------
        '   起動コマンドの取得と判定
        '-------------------------------------------------------------------------------
        StartCommandAcquisition(ThisMethod)
    End Sub
End Module
