Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination77() As String
            Get
                Return CType(Me("DataDestination77"), String)
            End Get
            Set(value As String)
                Me("DataDestination77") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination78() As String
            Get
                Return CType(Me("DataDestination78"), String)
            End Get
            Set(value As String)
                Me("DataDestination78") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination79() As String
            Get
                Return CType(Me("DataDestination79"), String)
            End Get
            Set(value As String)
                Me("DataDestination79") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination80() As String
            Get
                Return CType(Me("DataDestination80"), String)
            End Get
            Set(value As String)
                Me("DataDestination80") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination81() As String
            Get
                Return CType(Me("DataDestination81"), String)
            End Get
            Set(value As String)
                Me("DataDestination81") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination82() As String
            Get
                Return CType(Me("DataDestination82"), String)
            End Get
            Set(value As String)
                Me("DataDestination82") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination83() As String
            Get
                Return CType(Me("DataDestination83"), String)
            End Get
            Set(value As String)
                Me("DataDestination83") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination84() As String
            Get
                Return CType(Me("DataDestination84"), String)
            End Get
            Set(value As String)
                Me("DataDestination84") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination85() As String
            Get
                Return CType(Me("DataDestination85"), String)
            End Get
            Set(value As String)
                Me("DataDestination85") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination86() As String
            Get
                Return CType(Me("DataDestination86"), String)
            End Get
            Set(value As String)
                Me("DataDestination86") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination87() As String
            Get
                Return CType(Me("DataDestination87"), String)
            End Get
            Set(value As String)
                Me("DataDestination87") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination88() As String
            Get
                Return CType(Me("DataDestination88"), String)
            End Get
            Set(value As String)
                Me("DataDestination88") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination89() As String
            Get
                Return CType(Me("DataDestination89"), String)
            End Get
            Set(value As String)
                Me("DataDestination89") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination90() As String
            Get
                Return CType(Me("DataDestination90"), String)
            End Get
            Set(value As String)
                Me("DataDestination90") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination91() As String
            Get
                Return CType(Me("DataDestination91"), String)
            End Get
            Set(value As String)
                Me("DataDestination91") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination92() As String
            Get
                Return CType(Me("DataDestination92"), String)
            End Get
            Set(value As String)
                Me("DataDestination92") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination93() As String
            Get
                Return CType(Me("DataDestination93"), String)
            End Get
            Set(value As String)
                Me("DataDestination93") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination94() As String
            Get
                Return CType(Me("DataDestination94"), String)
            End Get
            Set(value As String)
                Me("DataDestination94") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination95() As String
            Get
                Return CType(Me("DataDestination95"), String)
            End Get
            Set(value As String)
                Me("DataDestination95") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination96() As String
            Get
                Return CType(Me("DataDestination96"), String)
            End Get
            Set(value As String)
                Me("DataDestination96") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination97() As String
            Get
                Return CType(Me("DataDestination97"), String)
            End Get
            Set(value As String)
                Me("DataDestination97") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination98() As String
            Get
                Return CType(Me("DataDestination98"), String)
            End Get
            Set(value As String)
                Me("DataDestination98") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination99() As String
            Get
                Return CType(Me("DataDestination99"), String)
            End Get
            Set(value As String)
                Me("DataDestination99") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataName60() As String
            Get
                Return CType(Me("DataName60"), String)
            End Get
            Set(value As String)
                Me("DataName60") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataCommand60() As String
            Get
                Return CType(Me("DataCommand60"), String)
            End Get
            Set(value As String)
                Me("DataCommand60") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataSource60() As String
            Get
                Return CType(Me("DataSource60"), String)
            End Get
            Set(value As String)
                Me("DataSource60") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property AsRcSummaryExePathName() As String
            Get
                Return CType(Me("AsRcSummaryExePathName"), String)
            End Get
            Set(value As String)
                Me("AsRcSummaryExePathName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property AsRcSummaryExeFileName() As String
            Get
                Return CType(Me("AsRcSummaryExeFileName"), String)
            End Get
            Set(value As String)
                Me("AsRcSummaryExeFileName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property RobocopyLogPathName() As String
            Get
                Return CType(Me("RobocopyLogPathName"), String)
            End Get
            Set(value As String)
                Me("RobocopyLogPathName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property SummaryPathName() As String
            Get
                Return CType(Me("SummaryPathName"), String)
            End Get
            Set(value As String)
                Me("SummaryPathName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property BatPathName() As String
            Get
                Return CType(Me("BatPathName"), String)
            End Get
            Set(value As String)
                Me("BatPathName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property BatFileName() As String
            Get
                Return CType(Me("BatFileName"), String)
            End Get
            Set(value As String)
                Me("BatFileName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property LoggingPathName() As String
            Get
                Return CType(Me("LoggingPathName"), String)
            End Get
            Set(value As String)
                Me("LoggingPathName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("200")>
        Public Property TextBoxCommand_Width() As Integer
            Get
                Return CType(Me("TextBoxCommand_Width"), Integer)
            End Get
            Set(value As Integer)
                Me("TextBoxCommand_Width") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("S:\S15be_Fentevan_Secret\S15be_Data\Excel\システム")>
        Public Property ExecutionPathName() As String
            Get
                Return CType(Me("ExecutionPathName"), String)
            End Get
            Set(value As String)
                Me("ExecutionPathName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("主要ファイルのコピー.xls")>
        Public Property ExecutionFileName() As String
            Get
                Return CType(Me("ExecutionFileName"), String)
            End Get
            Set(value As String)
                Me("ExecutionFileName") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.IxveRia.My.MySettings
            Get
                Return Global.IxveRia.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
