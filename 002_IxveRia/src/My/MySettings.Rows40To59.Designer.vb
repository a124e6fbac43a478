Option Strict On
Option Explicit On


Namespace My
    
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataName39() As String
            Get
                Return CType(Me("DataName39"),String)
            End Get
            Set
                Me("DataName39") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataSource16() As String
            Get
                Return CType(Me("DataSource16"),String)
            End Get
            Set
                Me("DataSource16") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataSource17() As String
            Get
                Return CType(Me("DataSource17"),String)
            End Get
            Set
                Me("DataSource17") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataSource18() As String
            Get
                Return CType(Me("DataSource18"),String)
            End Get
            Set
                Me("DataSource18") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataSource19() As String
            Get
                Return CType(Me("DataSource19"),String)
            End Get
            Set
                Me("DataSource19") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataSource26() As String
            Get
                Return CType(Me("DataSource26"),String)
            End Get
            Set
                Me("DataSource26") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataSource27() As String
            Get
                Return CType(Me("DataSource27"),String)
            End Get
            Set
                Me("DataSource27") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataSource28() As String
            Get
                Return CType(Me("DataSource28"),String)
            End Get
            Set
                Me("DataSource28") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataSource29() As String
            Get
                Return CType(Me("DataSource29"),String)
            End Get
            Set
                Me("DataSource29") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataSource36() As String
            Get
                Return CType(Me("DataSource36"),String)
            End Get
            Set
                Me("DataSource36") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataSource37() As String
            Get
                Return CType(Me("DataSource37"),String)
            End Get
            Set
                Me("DataSource37") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataSource38() As String
            Get
                Return CType(Me("DataSource38"),String)
            End Get
            Set
                Me("DataSource38") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataSource39() As String
            Get
                Return CType(Me("DataSource39"),String)
            End Get
            Set
                Me("DataSource39") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BankNameLast() As String
            Get
                Return CType(Me("BankNameLast"),String)
            End Get
            Set
                Me("BankNameLast") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property VolumeLabel1() As String
            Get
                Return CType(Me("VolumeLabel1"),String)
            End Get
            Set
                Me("VolumeLabel1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property VolumeLabel2() As String
            Get
                Return CType(Me("VolumeLabel2"),String)
            End Get
            Set
                Me("VolumeLabel2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property VolumeLabel3() As String
            Get
                Return CType(Me("VolumeLabel3"),String)
            End Get
            Set
                Me("VolumeLabel3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DriveName1() As String
            Get
                Return CType(Me("DriveName1"),String)
            End Get
            Set
                Me("DriveName1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DriveName2() As String
            Get
                Return CType(Me("DriveName2"),String)
            End Get
            Set
                Me("DriveName2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DriveName3() As String
            Get
                Return CType(Me("DriveName3"),String)
            End Get
            Set
                Me("DriveName3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ForeColor1() As String
            Get
                Return CType(Me("ForeColor1"),String)
            End Get
            Set
                Me("ForeColor1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ForeColor2() As String
            Get
                Return CType(Me("ForeColor2"),String)
            End Get
            Set
                Me("ForeColor2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ForeColor3() As String
            Get
                Return CType(Me("ForeColor3"),String)
            End Get
            Set
                Me("ForeColor3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BackColor1() As String
            Get
                Return CType(Me("BackColor1"),String)
            End Get
            Set
                Me("BackColor1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BackColor2() As String
            Get
                Return CType(Me("BackColor2"),String)
            End Get
            Set
                Me("BackColor2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BackColor3() As String
            Get
                Return CType(Me("BackColor3"),String)
            End Get
            Set
                Me("BackColor3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property AutoHeightFlag() As Boolean
            Get
                Return CType(Me("AutoHeightFlag"),Boolean)
            End Get
            Set
                Me("AutoHeightFlag") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag40() As Boolean
            Get
                Return CType(Me("DataCheckFlag40"),Boolean)
            End Get
            Set
                Me("DataCheckFlag40") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag41() As Boolean
            Get
                Return CType(Me("DataCheckFlag41"),Boolean)
            End Get
            Set
                Me("DataCheckFlag41") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag42() As Boolean
            Get
                Return CType(Me("DataCheckFlag42"),Boolean)
            End Get
            Set
                Me("DataCheckFlag42") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag43() As Boolean
            Get
                Return CType(Me("DataCheckFlag43"),Boolean)
            End Get
            Set
                Me("DataCheckFlag43") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag44() As Boolean
            Get
                Return CType(Me("DataCheckFlag44"),Boolean)
            End Get
            Set
                Me("DataCheckFlag44") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag45() As Boolean
            Get
                Return CType(Me("DataCheckFlag45"),Boolean)
            End Get
            Set
                Me("DataCheckFlag45") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag46() As Boolean
            Get
                Return CType(Me("DataCheckFlag46"),Boolean)
            End Get
            Set
                Me("DataCheckFlag46") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag47() As Boolean
            Get
                Return CType(Me("DataCheckFlag47"),Boolean)
            End Get
            Set
                Me("DataCheckFlag47") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag48() As Boolean
            Get
                Return CType(Me("DataCheckFlag48"),Boolean)
            End Get
            Set
                Me("DataCheckFlag48") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag49() As Boolean
            Get
                Return CType(Me("DataCheckFlag49"),Boolean)
            End Get
            Set
                Me("DataCheckFlag49") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag50() As Boolean
            Get
                Return CType(Me("DataCheckFlag50"),Boolean)
            End Get
            Set
                Me("DataCheckFlag50") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag51() As Boolean
            Get
                Return CType(Me("DataCheckFlag51"),Boolean)
            End Get
            Set
                Me("DataCheckFlag51") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag52() As Boolean
            Get
                Return CType(Me("DataCheckFlag52"),Boolean)
            End Get
            Set
                Me("DataCheckFlag52") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag53() As Boolean
            Get
                Return CType(Me("DataCheckFlag53"),Boolean)
            End Get
            Set
                Me("DataCheckFlag53") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag54() As Boolean
            Get
                Return CType(Me("DataCheckFlag54"),Boolean)
            End Get
            Set
                Me("DataCheckFlag54") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag55() As Boolean
            Get
                Return CType(Me("DataCheckFlag55"),Boolean)
            End Get
            Set
                Me("DataCheckFlag55") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag56() As Boolean
            Get
                Return CType(Me("DataCheckFlag56"),Boolean)
            End Get
            Set
                Me("DataCheckFlag56") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag57() As Boolean
            Get
                Return CType(Me("DataCheckFlag57"),Boolean)
            End Get
            Set
                Me("DataCheckFlag57") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag58() As Boolean
            Get
                Return CType(Me("DataCheckFlag58"),Boolean)
            End Get
            Set
                Me("DataCheckFlag58") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DataCheckFlag59() As Boolean
            Get
                Return CType(Me("DataCheckFlag59"),Boolean)
            End Get
            Set
                Me("DataCheckFlag59") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataCommand40() As String
            Get
                Return CType(Me("DataCommand40"),String)
            End Get
            Set
                Me("DataCommand40") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataCommand41() As String
            Get
                Return CType(Me("DataCommand41"),String)
            End Get
            Set
                Me("DataCommand41") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataCommand42() As String
            Get
                Return CType(Me("DataCommand42"),String)
            End Get
            Set
                Me("DataCommand42") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataCommand43() As String
            Get
                Return CType(Me("DataCommand43"),String)
            End Get
            Set
                Me("DataCommand43") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataCommand44() As String
            Get
                Return CType(Me("DataCommand44"),String)
            End Get
            Set
                Me("DataCommand44") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataCommand45() As String
            Get
                Return CType(Me("DataCommand45"),String)
            End Get
            Set
                Me("DataCommand45") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataCommand46() As String
            Get
                Return CType(Me("DataCommand46"),String)
            End Get
            Set
                Me("DataCommand46") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataCommand47() As String
            Get
                Return CType(Me("DataCommand47"),String)
            End Get
            Set
                Me("DataCommand47") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataCommand48() As String
            Get
                Return CType(Me("DataCommand48"),String)
            End Get
            Set
                Me("DataCommand48") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataCommand49() As String
            Get
                Return CType(Me("DataCommand49"),String)
            End Get
            Set
                Me("DataCommand49") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataCommand50() As String
            Get
                Return CType(Me("DataCommand50"),String)
            End Get
            Set
                Me("DataCommand50") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataCommand51() As String
            Get
                Return CType(Me("DataCommand51"),String)
            End Get
            Set
                Me("DataCommand51") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataCommand52() As String
            Get
                Return CType(Me("DataCommand52"),String)
            End Get
            Set
                Me("DataCommand52") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataCommand53() As String
            Get
                Return CType(Me("DataCommand53"),String)
            End Get
            Set
                Me("DataCommand53") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataCommand54() As String
            Get
                Return CType(Me("DataCommand54"),String)
            End Get
            Set
                Me("DataCommand54") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataCommand55() As String
            Get
                Return CType(Me("DataCommand55"),String)
            End Get
            Set
                Me("DataCommand55") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataCommand56() As String
            Get
                Return CType(Me("DataCommand56"),String)
            End Get
            Set
                Me("DataCommand56") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataCommand57() As String
            Get
                Return CType(Me("DataCommand57"),String)
            End Get
            Set
                Me("DataCommand57") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataCommand58() As String
            Get
                Return CType(Me("DataCommand58"),String)
            End Get
            Set
                Me("DataCommand58") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataCommand59() As String
            Get
                Return CType(Me("DataCommand59"),String)
            End Get
            Set
                Me("DataCommand59") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataDestination40() As String
            Get
                Return CType(Me("DataDestination40"),String)
            End Get
            Set
                Me("DataDestination40") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataDestination41() As String
            Get
                Return CType(Me("DataDestination41"),String)
            End Get
            Set
                Me("DataDestination41") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataDestination42() As String
            Get
                Return CType(Me("DataDestination42"),String)
            End Get
            Set
                Me("DataDestination42") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataDestination43() As String
            Get
                Return CType(Me("DataDestination43"),String)
            End Get
            Set
                Me("DataDestination43") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataDestination44() As String
            Get
                Return CType(Me("DataDestination44"),String)
            End Get
            Set
                Me("DataDestination44") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataDestination45() As String
            Get
                Return CType(Me("DataDestination45"),String)
            End Get
            Set
                Me("DataDestination45") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataDestination46() As String
            Get
                Return CType(Me("DataDestination46"),String)
            End Get
            Set
                Me("DataDestination46") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataDestination47() As String
            Get
                Return CType(Me("DataDestination47"),String)
            End Get
            Set
                Me("DataDestination47") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataDestination48() As String
            Get
                Return CType(Me("DataDestination48"),String)
            End Get
            Set
                Me("DataDestination48") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataDestination49() As String
            Get
                Return CType(Me("DataDestination49"),String)
            End Get
            Set
                Me("DataDestination49") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataDestination50() As String
            Get
                Return CType(Me("DataDestination50"),String)
            End Get
            Set
                Me("DataDestination50") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataDestination51() As String
            Get
                Return CType(Me("DataDestination51"),String)
            End Get
            Set
                Me("DataDestination51") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataDestination52() As String
            Get
                Return CType(Me("DataDestination52"),String)
            End Get
            Set
                Me("DataDestination52") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataDestination53() As String
            Get
                Return CType(Me("DataDestination53"),String)
            End Get
            Set
                Me("DataDestination53") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DataDestination54() As String
            Get
                Return CType(Me("DataDestination54"),String)
            End Get
            Set
                Me("DataDestination54") = value
            End Set
        End Property
    End Class
End Namespace
