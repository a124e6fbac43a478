''' <summary>
''' Program-wide values shared by every module.
''' </summary>
Module ModuleInitialize

    Public ComputerName As String = System.Net.Dns.GetHostName()    ' Computer Name 取得
    Public UserName As String = System.Environment.GetEnvironmentVariable("UserName")   ' UserName 取得

    ''' <summary>
    ''' Both names come from the running process; ProgramTitle is replaced in Initialize.
    ''' </summary>
    Public ProgramName As String = System.Diagnostics.Process.GetCurrentProcess().ProcessName & ".exe" ' Program Name 取得
    Public ProgramTitle As String = System.Diagnostics.Process.GetCurrentProcess().ProcessName ' Program Title 取得
    Public ProgramVersion As String = ""    ' Program Version 初期化
    Public DialogTitle As String = ""       ' メッセージボックス見出し初期化
    Public DialogTitlePrefix As String = "" ' メッセージボックス前付け見出し初期化
    Public DialogMessage As String = ""     ' メッセージボックス詳細メッセージ
    Public DialogAnswer As Integer = 0      ' メッセージボックス回答：Yes = 6, No = 7

    Public DebugModeFlag As Boolean = False ' デバッグモード判定フラグ

    Public ExecutePathFileName As String = ""   ' 本プログラム自身のフルパス名
    Public ExecutePathName As String = ""       ' 本プログラム自身のパス名
    Public ExecuteFileName As String = ""       ' 本プログラム自身のファイル名
    Public ExecuteBaseName As String = ""       ' 本プログラム自身のベース名

    ''' <summary>
    ''' Built when the module is first used, from the process name, before Initialize replaces
    ''' ProgramTitle.
    ''' </summary>
    Public ManualFileName As String = ProgramTitle & "_Manual.pdf" ' マニュアル文書ファイル名

    Public HelpMessage As String    ' メッセージボックス用ヘルプメッセージ
    Public CommandLineArgumentAll As String = "" ' 実行コマンド全文格納用

    '*************************************************************************************
    '** フォームオブジェクト間相対位置・サイズ決定キーワード（"Left", "Top", "Width", "Height"）と座標間隔値
    '*************************************************************************************

    Public WindowLimitX As Integer = 0        ' フォーム横座標境界
    Public ExcelInstallFlag As Boolean = False

    Public Sub Initialize(ByVal CallModule As String)

        Dim CurrentMethodName As String = System.Reflection.MethodBase.GetCurrentMethod.Name

        ProgramTitle = "AsColorBlender"

        ' Only the last assignment takes effect, so a new version line must go last.
        ProgramVersion = "Ver 0.00  2016-05-08  Sun  04:08:19"              ' コンソールアプリ全般に使えるスクリプト
        ProgramVersion = "Ver 0.23  2024-02-16  Fri  22:38:19"              ' 色ダイアログと色プレビューを
        ProgramVersion = "Ver 0.24  2024-02-16  Fri  23:14:19"              ' 載せ換えた
        ProgramVersion = "Ver 0.25  2024-02-16  Fri  23:27:19"              ' Escキーでキャンセル
        ProgramVersion = "Ver 0.26  2024-02-17  Sat  11:45:19"              ' タイトルバーのキャンセルボタン消去
        ProgramVersion = "Ver 0.27  2024-02-17  Sat  18:36:19"              ' HTML最下部行ダブルクリックでcopy to clipboard Done!
                                                                            ' タイトルバーの不要ボタン削除、 窓のサイズ変更できない
                                                                            ' 手書きのリセットボタンで初期ウインドウサイズ復帰

        'Format like this Ver x.xx yyyy-mm-dd ddd hh:mm:ss

        DialogTitle = DialogTitlePrefix & ProgramName & "  " & Left(ProgramVersion, 9)

        ' Runs after DialogTitle is set, because the switch dialogs use it as their title.
        StartCommandAcquisition(CurrentMethodName)

    End Sub

End Module
