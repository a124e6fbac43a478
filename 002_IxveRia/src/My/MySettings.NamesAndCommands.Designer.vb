Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName03() As String
            Get
                Return CType(Me("DataName03"), String)
            End Get
            Set(value As String)
                Me("DataName03") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName04() As String
            Get
                Return CType(Me("DataName04"), String)
            End Get
            Set(value As String)
                Me("DataName04") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName05() As String
            Get
                Return CType(Me("DataName05"), String)
            End Get
            Set(value As String)
                Me("DataName05") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName06() As String
            Get
                Return CType(Me("DataName06"), String)
            End Get
            Set(value As String)
                Me("DataName06") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName07() As String
            Get
                Return CType(Me("DataName07"), String)
            End Get
            Set(value As String)
                Me("DataName07") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName08() As String
            Get
                Return CType(Me("DataName08"), String)
            End Get
            Set(value As String)
                Me("DataName08") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName09() As String
            Get
                Return CType(Me("DataName09"), String)
            End Get
            Set(value As String)
                Me("DataName09") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName61() As String
            Get
                Return CType(Me("DataName61"), String)
            End Get
            Set(value As String)
                Me("DataName61") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName62() As String
            Get
                Return CType(Me("DataName62"), String)
            End Get
            Set(value As String)
                Me("DataName62") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName63() As String
            Get
                Return CType(Me("DataName63"), String)
            End Get
            Set(value As String)
                Me("DataName63") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName64() As String
            Get
                Return CType(Me("DataName64"), String)
            End Get
            Set(value As String)
                Me("DataName64") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName65() As String
            Get
                Return CType(Me("DataName65"), String)
            End Get
            Set(value As String)
                Me("DataName65") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName66() As String
            Get
                Return CType(Me("DataName66"), String)
            End Get
            Set(value As String)
                Me("DataName66") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName67() As String
            Get
                Return CType(Me("DataName67"), String)
            End Get
            Set(value As String)
                Me("DataName67") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName68() As String
            Get
                Return CType(Me("DataName68"), String)
            End Get
            Set(value As String)
                Me("DataName68") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName69() As String
            Get
                Return CType(Me("DataName69"), String)
            End Get
            Set(value As String)
                Me("DataName69") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName70() As String
            Get
                Return CType(Me("DataName70"), String)
            End Get
            Set(value As String)
                Me("DataName70") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName71() As String
            Get
                Return CType(Me("DataName71"), String)
            End Get
            Set(value As String)
                Me("DataName71") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName72() As String
            Get
                Return CType(Me("DataName72"), String)
            End Get
            Set(value As String)
                Me("DataName72") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName73() As String
            Get
                Return CType(Me("DataName73"), String)
            End Get
            Set(value As String)
                Me("DataName73") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName74() As String
            Get
                Return CType(Me("DataName74"), String)
            End Get
            Set(value As String)
                Me("DataName74") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName75() As String
            Get
                Return CType(Me("DataName75"), String)
            End Get
            Set(value As String)
                Me("DataName75") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName76() As String
            Get
                Return CType(Me("DataName76"), String)
            End Get
            Set(value As String)
                Me("DataName76") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName77() As String
            Get
                Return CType(Me("DataName77"), String)
            End Get
            Set(value As String)
                Me("DataName77") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName78() As String
            Get
                Return CType(Me("DataName78"), String)
            End Get
            Set(value As String)
                Me("DataName78") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName79() As String
            Get
                Return CType(Me("DataName79"), String)
            End Get
            Set(value As String)
                Me("DataName79") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName80() As String
            Get
                Return CType(Me("DataName80"), String)
            End Get
            Set(value As String)
                Me("DataName80") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName81() As String
            Get
                Return CType(Me("DataName81"), String)
            End Get
            Set(value As String)
                Me("DataName81") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName82() As String
            Get
                Return CType(Me("DataName82"), String)
            End Get
            Set(value As String)
                Me("DataName82") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName83() As String
            Get
                Return CType(Me("DataName83"), String)
            End Get
            Set(value As String)
                Me("DataName83") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName84() As String
            Get
                Return CType(Me("DataName84"), String)
            End Get
            Set(value As String)
                Me("DataName84") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName85() As String
            Get
                Return CType(Me("DataName85"), String)
            End Get
            Set(value As String)
                Me("DataName85") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName86() As String
            Get
                Return CType(Me("DataName86"), String)
            End Get
            Set(value As String)
                Me("DataName86") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName87() As String
            Get
                Return CType(Me("DataName87"), String)
            End Get
            Set(value As String)
                Me("DataName87") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName88() As String
            Get
                Return CType(Me("DataName88"), String)
            End Get
            Set(value As String)
                Me("DataName88") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName89() As String
            Get
                Return CType(Me("DataName89"), String)
            End Get
            Set(value As String)
                Me("DataName89") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName90() As String
            Get
                Return CType(Me("DataName90"), String)
            End Get
            Set(value As String)
                Me("DataName90") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName91() As String
            Get
                Return CType(Me("DataName91"), String)
            End Get
            Set(value As String)
                Me("DataName91") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName92() As String
            Get
                Return CType(Me("DataName92"), String)
            End Get
            Set(value As String)
                Me("DataName92") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName93() As String
            Get
                Return CType(Me("DataName93"), String)
            End Get
            Set(value As String)
                Me("DataName93") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName94() As String
            Get
                Return CType(Me("DataName94"), String)
            End Get
            Set(value As String)
                Me("DataName94") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName95() As String
            Get
                Return CType(Me("DataName95"), String)
            End Get
            Set(value As String)
                Me("DataName95") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName96() As String
            Get
                Return CType(Me("DataName96"), String)
            End Get
            Set(value As String)
                Me("DataName96") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName97() As String
            Get
                Return CType(Me("DataName97"), String)
            End Get
            Set(value As String)
                Me("DataName97") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName98() As String
            Get
                Return CType(Me("DataName98"), String)
            End Get
            Set(value As String)
                Me("DataName98") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataName99() As String
            Get
                Return CType(Me("DataName99"), String)
            End Get
            Set(value As String)
                Me("DataName99") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand00() As String
            Get
                Return CType(Me("DataCommand00"), String)
            End Get
            Set(value As String)
                Me("DataCommand00") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand01() As String
            Get
                Return CType(Me("DataCommand01"), String)
            End Get
            Set(value As String)
                Me("DataCommand01") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand02() As String
            Get
                Return CType(Me("DataCommand02"), String)
            End Get
            Set(value As String)
                Me("DataCommand02") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand03() As String
            Get
                Return CType(Me("DataCommand03"), String)
            End Get
            Set(value As String)
                Me("DataCommand03") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand04() As String
            Get
                Return CType(Me("DataCommand04"), String)
            End Get
            Set(value As String)
                Me("DataCommand04") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand05() As String
            Get
                Return CType(Me("DataCommand05"), String)
            End Get
            Set(value As String)
                Me("DataCommand05") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand06() As String
            Get
                Return CType(Me("DataCommand06"), String)
            End Get
            Set(value As String)
                Me("DataCommand06") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand07() As String
            Get
                Return CType(Me("DataCommand07"), String)
            End Get
            Set(value As String)
                Me("DataCommand07") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand08() As String
            Get
                Return CType(Me("DataCommand08"), String)
            End Get
            Set(value As String)
                Me("DataCommand08") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand09() As String
            Get
                Return CType(Me("DataCommand09"), String)
            End Get
            Set(value As String)
                Me("DataCommand09") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand61() As String
            Get
                Return CType(Me("DataCommand61"), String)
            End Get
            Set(value As String)
                Me("DataCommand61") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand62() As String
            Get
                Return CType(Me("DataCommand62"), String)
            End Get
            Set(value As String)
                Me("DataCommand62") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand63() As String
            Get
                Return CType(Me("DataCommand63"), String)
            End Get
            Set(value As String)
                Me("DataCommand63") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand64() As String
            Get
                Return CType(Me("DataCommand64"), String)
            End Get
            Set(value As String)
                Me("DataCommand64") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand65() As String
            Get
                Return CType(Me("DataCommand65"), String)
            End Get
            Set(value As String)
                Me("DataCommand65") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand66() As String
            Get
                Return CType(Me("DataCommand66"), String)
            End Get
            Set(value As String)
                Me("DataCommand66") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand67() As String
            Get
                Return CType(Me("DataCommand67"), String)
            End Get
            Set(value As String)
                Me("DataCommand67") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand68() As String
            Get
                Return CType(Me("DataCommand68"), String)
            End Get
            Set(value As String)
                Me("DataCommand68") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand69() As String
            Get
                Return CType(Me("DataCommand69"), String)
            End Get
            Set(value As String)
                Me("DataCommand69") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand70() As String
            Get
                Return CType(Me("DataCommand70"), String)
            End Get
            Set(value As String)
                Me("DataCommand70") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand71() As String
            Get
                Return CType(Me("DataCommand71"), String)
            End Get
            Set(value As String)
                Me("DataCommand71") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand72() As String
            Get
                Return CType(Me("DataCommand72"), String)
            End Get
            Set(value As String)
                Me("DataCommand72") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand73() As String
            Get
                Return CType(Me("DataCommand73"), String)
            End Get
            Set(value As String)
                Me("DataCommand73") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand74() As String
            Get
                Return CType(Me("DataCommand74"), String)
            End Get
            Set(value As String)
                Me("DataCommand74") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand75() As String
            Get
                Return CType(Me("DataCommand75"), String)
            End Get
            Set(value As String)
                Me("DataCommand75") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand76() As String
            Get
                Return CType(Me("DataCommand76"), String)
            End Get
            Set(value As String)
                Me("DataCommand76") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand77() As String
            Get
                Return CType(Me("DataCommand77"), String)
            End Get
            Set(value As String)
                Me("DataCommand77") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand78() As String
            Get
                Return CType(Me("DataCommand78"), String)
            End Get
            Set(value As String)
                Me("DataCommand78") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand79() As String
            Get
                Return CType(Me("DataCommand79"), String)
            End Get
            Set(value As String)
                Me("DataCommand79") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand80() As String
            Get
                Return CType(Me("DataCommand80"), String)
            End Get
            Set(value As String)
                Me("DataCommand80") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand81() As String
            Get
                Return CType(Me("DataCommand81"), String)
            End Get
            Set(value As String)
                Me("DataCommand81") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand82() As String
            Get
                Return CType(Me("DataCommand82"), String)
            End Get
            Set(value As String)
                Me("DataCommand82") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand83() As String
            Get
                Return CType(Me("DataCommand83"), String)
            End Get
            Set(value As String)
                Me("DataCommand83") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand84() As String
            Get
                Return CType(Me("DataCommand84"), String)
            End Get
            Set(value As String)
                Me("DataCommand84") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand85() As String
            Get
                Return CType(Me("DataCommand85"), String)
            End Get
            Set(value As String)
                Me("DataCommand85") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand86() As String
            Get
                Return CType(Me("DataCommand86"), String)
            End Get
            Set(value As String)
                Me("DataCommand86") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand87() As String
            Get
                Return CType(Me("DataCommand87"), String)
            End Get
            Set(value As String)
                Me("DataCommand87") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand88() As String
            Get
                Return CType(Me("DataCommand88"), String)
            End Get
            Set(value As String)
                Me("DataCommand88") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand89() As String
            Get
                Return CType(Me("DataCommand89"), String)
            End Get
            Set(value As String)
                Me("DataCommand89") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValue("")> _
        Public Property DataCommand90() As String
            Get
                Return CType(Me("DataCommand90"), String)
            End Get
            Set(value As String)
                Me("DataCommand90") = value
            End Set
        End Property
    End Class
End Namespace
