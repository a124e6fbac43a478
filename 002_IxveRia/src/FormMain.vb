' Holds the form's shared state: control arrays, bank counters, change flags, and file paths built
' from application settings when the form is created. Each path from settings goes through
' FuncEnvironmentCharacterChange, along with a progress tag and the setting's name. Log file names
' combine the program title, the current year and month, the computer name and the user name.
Imports System.Globalization

Partial Public Class FormMain

#Region "変数"
    Private ThisFormName As String = ""
    ''' <summary>
    ''' VB runs field initializers inside the constructor, so GetCurrentMethod returns ".ctor" here
    ''' and ModuleName becomes "FormMain..ctor".
    ''' </summary>
    Private ModuleName As String = "FormMain." & System.Reflection.MethodBase.GetCurrentMethod().Name
    Public LabelNoArray As Label()
    Public CheckBoxNameArray As CheckBox()
    Public TextBoxCommandArray As TextBox()
    Public TextBoxSourceArray As TextBox()
    Public TextBoxDestinationArray As TextBox()
    Public SourceArray() As Object
    Public DestinationArray() As Object
    Private i As Integer
    Private index As Integer
    Private Bangou As String
    Private Bank As String = ""
    Private BankCount As Integer = -1
    Private BankLimit As Integer = 9
    Private BankMax As Integer = 0
    Private VolumeLabelCount As Integer = 0
    Private CheckBoxNameMax As Integer = 0
    Private CheckBoxNameMaxOld As Integer = 0
    Private BankChousa As Boolean = False
    Private FormMainReadyFlag As Boolean = False
    Private BankNameError As Boolean = False
    Private TitleAutoClose As String = ""
    ''' <summary>
    ''' Uses the en-US culture so the abbreviation is English, such as "Mon", whatever the system
    ''' locale; it is fixed when the form is created.
    ''' </summary>
    Private DayOfWeek As String = Now.ToString("ddd", CultureInfo.CreateSpecificCulture("en-US"))
    ''' <summary>
    ''' The "n/16" tags passed with each setting number these calls in order, 1/16 through 7/16 in
    ''' this file.
    ''' </summary>
    Private BatPathName As String = FuncEnvironmentCharacterChange(ModuleName & "  1/16", My.Settings("BatPathName"), "My.Settings('BatPathName')")
    Private BatFileName As String = ""
    Private RobocopyLogPathName As String = FuncEnvironmentCharacterChange(ModuleName & "  2/16", My.Settings("RobocopyLogPathName"), "My.Settings('RobocopyLogPathName')")
    Private RobocopyLogFileName As String = "Robocopy.log"
    ''' <summary>
    ''' Built once from the value above, so a later change to RobocopyLogPathName does not update
    ''' it; "D:\Work" gives "D:\Work\Robocopy.log".
    ''' </summary>
    Private RobocopyLogPathFileName As String = RobocopyLogPathName & "\" & RobocopyLogFileName
    Private SummaryPathName As String = FuncEnvironmentCharacterChange(ModuleName & "  3/16", My.Settings("SummaryPathName"), "My.Settings('SummaryPathName')")
    Private SummaryFileName As String = "RobocopySummary.log"
    Private SummaryPathFileName As String = SummaryPathName & "\" & SummaryFileName
    Private AsRcSummaryExePathName As String = FuncEnvironmentCharacterChange(ModuleName & "  4/16", My.Settings("AsRcSummaryExePathName"), "My.Settings('AsRcSummaryExePathName')")
    Private AsRcSummaryExeFileName As String = FuncEnvironmentCharacterChange(ModuleName & "  5/16", My.Settings("AsRcSummaryExeFileName"), "My.Settings('AsRcSummaryExeFileName')")
    Private AsRcSummaryExePathFileName As String = AsRcSummaryExePathName & "\" & AsRcSummaryExeFileName
    Private LoggingPathName As String = FuncEnvironmentCharacterChange(ModuleName & "  6/16", My.Settings("LoggingPathName"), "My.Settings('LoggingPathName')")
    ''' <summary>
    ''' The "yyyy_MM" part makes the name change each month, but it is read only when the form is
    ''' created.
    ''' </summary>
    Private LoggingFileName As String = ProgramTitle & " " & Format(Now, "yyyy_MM") & " " & ComputerName & " " & UserName & ".Log"
    Private LoggingPathFileName As String = LoggingPathName & "\" & LoggingFileName
    ''' <summary>
    ''' Reads the same LoggingPathName setting as the main log, so the backup sits beside it and
    ''' differs only by the ".LogBak" extension.
    ''' </summary>
    Private LoggingBackupPathName As String = FuncEnvironmentCharacterChange(ModuleName & "  7/16", My.Settings("LoggingPathName"), "My.Settings('LoggingPathName')")
    Private LoggingBackupFileName As String = ProgramTitle & " " & Format(Now, "yyyy_MM") & " " & ComputerName & " " & UserName & ".LogBak"
    Private LoggingBackupPathFileName As String = LoggingBackupPathName & "\" & LoggingBackupFileName
    Private ValueSetFlagC As Boolean = False
    Private ValueSetFlagS As Boolean = False
    Private ValueSetFlagD As Boolean = False
    Private ValueUpdateFlagC As Boolean = False
    Private ValueUpdateFlagS As Boolean = False
    Private ValueUpdateFlagD As Boolean = False
    Private CommandType As String = ""
    Private Const FormMainHeightMax As Integer = 358
    Private Const FormMainWidthMax As Integer = 2560
    Private Const FormMainWidthMin As Integer = 772
    Private BatViewFlag As Boolean = False
    Private BatHeadSpace As String = Space(9)
    Private ReDirectCommand As String = ""
    Private ExtraCommand As String = ""
#End Region

    ''' <summary>
    ''' Field initializers run before InitializeComponent, so every settings-derived path already
    ''' exists when the designer controls are created.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
