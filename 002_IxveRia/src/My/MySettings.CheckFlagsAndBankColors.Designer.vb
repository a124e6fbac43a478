Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DriveName9() As String
            Get
                Return CType(Me("DriveName9"),String)
            End Get
            Set
                Me("DriveName9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ForeColor0() As String
            Get
                Return CType(Me("ForeColor0"),String)
            End Get
            Set
                Me("ForeColor0") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ForeColor6() As String
            Get
                Return CType(Me("ForeColor6"),String)
            End Get
            Set
                Me("ForeColor6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ForeColor7() As String
            Get
                Return CType(Me("ForeColor7"),String)
            End Get
            Set
                Me("ForeColor7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ForeColor8() As String
            Get
                Return CType(Me("ForeColor8"),String)
            End Get
            Set
                Me("ForeColor8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ForeColor9() As String
            Get
                Return CType(Me("ForeColor9"),String)
            End Get
            Set
                Me("ForeColor9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BackColor0() As String
            Get
                Return CType(Me("BackColor0"),String)
            End Get
            Set
                Me("BackColor0") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BackColor6() As String
            Get
                Return CType(Me("BackColor6"),String)
            End Get
            Set
                Me("BackColor6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BackColor7() As String
            Get
                Return CType(Me("BackColor7"),String)
            End Get
            Set
                Me("BackColor7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BackColor8() As String
            Get
                Return CType(Me("BackColor8"),String)
            End Get
            Set
                Me("BackColor8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BackColor9() As String
            Get
                Return CType(Me("BackColor9"),String)
            End Get
            Set
                Me("BackColor9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PostProcess0() As Boolean
            Get
                Return CType(Me("PostProcess0"),Boolean)
            End Get
            Set
                Me("PostProcess0") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PostProcess6() As Boolean
            Get
                Return CType(Me("PostProcess6"),Boolean)
            End Get
            Set
                Me("PostProcess6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PostProcess7() As Boolean
            Get
                Return CType(Me("PostProcess7"),Boolean)
            End Get
            Set
                Me("PostProcess7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PostProcess8() As Boolean
            Get
                Return CType(Me("PostProcess8"),Boolean)
            End Get
            Set
                Me("PostProcess8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PostProcess9() As Boolean
            Get
                Return CType(Me("PostProcess9"),Boolean)
            End Get
            Set
                Me("PostProcess9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LastDateTime0() As String
            Get
                Return CType(Me("LastDateTime0"),String)
            End Get
            Set
                Me("LastDateTime0") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LastDateTime6() As String
            Get
                Return CType(Me("LastDateTime6"),String)
            End Get
            Set
                Me("LastDateTime6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LastDateTime7() As String
            Get
                Return CType(Me("LastDateTime7"),String)
            End Get
            Set
                Me("LastDateTime7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LastDateTime8() As String
            Get
                Return CType(Me("LastDateTime8"),String)
            End Get
            Set
                Me("LastDateTime8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LastDateTime9() As String
            Get
                Return CType(Me("LastDateTime9"),String)
            End Get
            Set
                Me("LastDateTime9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LastCopyTime0() As String
            Get
                Return CType(Me("LastCopyTime0"),String)
            End Get
            Set
                Me("LastCopyTime0") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LastCopyTime6() As String
            Get
                Return CType(Me("LastCopyTime6"),String)
            End Get
            Set
                Me("LastCopyTime6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LastCopyTime7() As String
            Get
                Return CType(Me("LastCopyTime7"),String)
            End Get
            Set
                Me("LastCopyTime7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LastCopyTime8() As String
            Get
                Return CType(Me("LastCopyTime8"),String)
            End Get
            Set
                Me("LastCopyTime8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LastCopyTime9() As String
            Get
                Return CType(Me("LastCopyTime9"),String)
            End Get
            Set
                Me("LastCopyTime9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag00() As Boolean
            Get
                Return CType(Me("DataCheckFlag00"),Boolean)
            End Get
            Set
                Me("DataCheckFlag00") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag01() As Boolean
            Get
                Return CType(Me("DataCheckFlag01"),Boolean)
            End Get
            Set
                Me("DataCheckFlag01") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag02() As Boolean
            Get
                Return CType(Me("DataCheckFlag02"),Boolean)
            End Get
            Set
                Me("DataCheckFlag02") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag03() As Boolean
            Get
                Return CType(Me("DataCheckFlag03"),Boolean)
            End Get
            Set
                Me("DataCheckFlag03") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag04() As Boolean
            Get
                Return CType(Me("DataCheckFlag04"),Boolean)
            End Get
            Set
                Me("DataCheckFlag04") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag05() As Boolean
            Get
                Return CType(Me("DataCheckFlag05"),Boolean)
            End Get
            Set
                Me("DataCheckFlag05") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag06() As Boolean
            Get
                Return CType(Me("DataCheckFlag06"),Boolean)
            End Get
            Set
                Me("DataCheckFlag06") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag07() As Boolean
            Get
                Return CType(Me("DataCheckFlag07"),Boolean)
            End Get
            Set
                Me("DataCheckFlag07") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag08() As Boolean
            Get
                Return CType(Me("DataCheckFlag08"),Boolean)
            End Get
            Set
                Me("DataCheckFlag08") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag09() As Boolean
            Get
                Return CType(Me("DataCheckFlag09"),Boolean)
            End Get
            Set
                Me("DataCheckFlag09") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag60() As Boolean
            Get
                Return CType(Me("DataCheckFlag60"),Boolean)
            End Get
            Set
                Me("DataCheckFlag60") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag61() As Boolean
            Get
                Return CType(Me("DataCheckFlag61"),Boolean)
            End Get
            Set
                Me("DataCheckFlag61") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag62() As Boolean
            Get
                Return CType(Me("DataCheckFlag62"),Boolean)
            End Get
            Set
                Me("DataCheckFlag62") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag63() As Boolean
            Get
                Return CType(Me("DataCheckFlag63"),Boolean)
            End Get
            Set
                Me("DataCheckFlag63") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag64() As Boolean
            Get
                Return CType(Me("DataCheckFlag64"),Boolean)
            End Get
            Set
                Me("DataCheckFlag64") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag65() As Boolean
            Get
                Return CType(Me("DataCheckFlag65"),Boolean)
            End Get
            Set
                Me("DataCheckFlag65") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag66() As Boolean
            Get
                Return CType(Me("DataCheckFlag66"),Boolean)
            End Get
            Set
                Me("DataCheckFlag66") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag67() As Boolean
            Get
                Return CType(Me("DataCheckFlag67"),Boolean)
            End Get
            Set
                Me("DataCheckFlag67") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag68() As Boolean
            Get
                Return CType(Me("DataCheckFlag68"),Boolean)
            End Get
            Set
                Me("DataCheckFlag68") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag69() As Boolean
            Get
                Return CType(Me("DataCheckFlag69"),Boolean)
            End Get
            Set
                Me("DataCheckFlag69") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag70() As Boolean
            Get
                Return CType(Me("DataCheckFlag70"),Boolean)
            End Get
            Set
                Me("DataCheckFlag70") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag71() As Boolean
            Get
                Return CType(Me("DataCheckFlag71"),Boolean)
            End Get
            Set
                Me("DataCheckFlag71") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag72() As Boolean
            Get
                Return CType(Me("DataCheckFlag72"),Boolean)
            End Get
            Set
                Me("DataCheckFlag72") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag73() As Boolean
            Get
                Return CType(Me("DataCheckFlag73"),Boolean)
            End Get
            Set
                Me("DataCheckFlag73") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag74() As Boolean
            Get
                Return CType(Me("DataCheckFlag74"),Boolean)
            End Get
            Set
                Me("DataCheckFlag74") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag75() As Boolean
            Get
                Return CType(Me("DataCheckFlag75"),Boolean)
            End Get
            Set
                Me("DataCheckFlag75") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag76() As Boolean
            Get
                Return CType(Me("DataCheckFlag76"),Boolean)
            End Get
            Set
                Me("DataCheckFlag76") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag77() As Boolean
            Get
                Return CType(Me("DataCheckFlag77"),Boolean)
            End Get
            Set
                Me("DataCheckFlag77") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag78() As Boolean
            Get
                Return CType(Me("DataCheckFlag78"),Boolean)
            End Get
            Set
                Me("DataCheckFlag78") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag79() As Boolean
            Get
                Return CType(Me("DataCheckFlag79"),Boolean)
            End Get
            Set
                Me("DataCheckFlag79") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag80() As Boolean
            Get
                Return CType(Me("DataCheckFlag80"),Boolean)
            End Get
            Set
                Me("DataCheckFlag80") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag81() As Boolean
            Get
                Return CType(Me("DataCheckFlag81"),Boolean)
            End Get
            Set
                Me("DataCheckFlag81") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag82() As Boolean
            Get
                Return CType(Me("DataCheckFlag82"),Boolean)
            End Get
            Set
                Me("DataCheckFlag82") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag83() As Boolean
            Get
                Return CType(Me("DataCheckFlag83"),Boolean)
            End Get
            Set
                Me("DataCheckFlag83") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag84() As Boolean
            Get
                Return CType(Me("DataCheckFlag84"),Boolean)
            End Get
            Set
                Me("DataCheckFlag84") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag85() As Boolean
            Get
                Return CType(Me("DataCheckFlag85"),Boolean)
            End Get
            Set
                Me("DataCheckFlag85") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag86() As Boolean
            Get
                Return CType(Me("DataCheckFlag86"),Boolean)
            End Get
            Set
                Me("DataCheckFlag86") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag87() As Boolean
            Get
                Return CType(Me("DataCheckFlag87"),Boolean)
            End Get
            Set
                Me("DataCheckFlag87") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag88() As Boolean
            Get
                Return CType(Me("DataCheckFlag88"),Boolean)
            End Get
            Set
                Me("DataCheckFlag88") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag89() As Boolean
            Get
                Return CType(Me("DataCheckFlag89"),Boolean)
            End Get
            Set
                Me("DataCheckFlag89") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag90() As Boolean
            Get
                Return CType(Me("DataCheckFlag90"),Boolean)
            End Get
            Set
                Me("DataCheckFlag90") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag91() As Boolean
            Get
                Return CType(Me("DataCheckFlag91"),Boolean)
            End Get
            Set
                Me("DataCheckFlag91") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag92() As Boolean
            Get
                Return CType(Me("DataCheckFlag92"),Boolean)
            End Get
            Set
                Me("DataCheckFlag92") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag93() As Boolean
            Get
                Return CType(Me("DataCheckFlag93"),Boolean)
            End Get
            Set
                Me("DataCheckFlag93") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag94() As Boolean
            Get
                Return CType(Me("DataCheckFlag94"),Boolean)
            End Get
            Set
                Me("DataCheckFlag94") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag95() As Boolean
            Get
                Return CType(Me("DataCheckFlag95"),Boolean)
            End Get
            Set
                Me("DataCheckFlag95") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag96() As Boolean
            Get
                Return CType(Me("DataCheckFlag96"),Boolean)
            End Get
            Set
                Me("DataCheckFlag96") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag97() As Boolean
            Get
                Return CType(Me("DataCheckFlag97"),Boolean)
            End Get
            Set
                Me("DataCheckFlag97") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag98() As Boolean
            Get
                Return CType(Me("DataCheckFlag98"),Boolean)
            End Get
            Set
                Me("DataCheckFlag98") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag99() As Boolean
            Get
                Return CType(Me("DataCheckFlag99"),Boolean)
            End Get
            Set
                Me("DataCheckFlag99") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataName00() As String
            Get
                Return CType(Me("DataName00"),String)
            End Get
            Set
                Me("DataName00") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataName01() As String
            Get
                Return CType(Me("DataName01"),String)
            End Get
            Set
                Me("DataName01") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataName02() As String
            Get
                Return CType(Me("DataName02"),String)
            End Get
            Set
                Me("DataName02") = value
            End Set
        End Property
    End Class
End Namespace
