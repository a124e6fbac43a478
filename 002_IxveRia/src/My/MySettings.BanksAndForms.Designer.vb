Option Strict On
Option Explicit On

Namespace My

    ''' <summary>
    ''' The rest of the user settings and the shared instance that My.Settings returns: the rows' data keys that the other files do not declare, every bank's name, drive, label, colours and last run, the forms' bounds, and the run options. With no bank named, the program starts on an empty list.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Shared Sub AutoSaveSettings(sender As Global.System.Object, e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataName10() As String
            Get
                Return CType(Me("DataName10"), String)
            End Get
            Set(value As String)
                Me("DataName10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataCommand10() As String
            Get
                Return CType(Me("DataCommand10"), String)
            End Get
            Set(value As String)
                Me("DataCommand10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataSource10() As String
            Get
                Return CType(Me("DataSource10"), String)
            End Get
            Set(value As String)
                Me("DataSource10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination10() As String
            Get
                Return CType(Me("DataDestination10"), String)
            End Get
            Set(value As String)
                Me("DataDestination10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property DataCheckFlag10() As Boolean
            Get
                Return CType(Me("DataCheckFlag10"), Boolean)
            End Get
            Set(value As Boolean)
                Me("DataCheckFlag10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataName11() As String
            Get
                Return CType(Me("DataName11"), String)
            End Get
            Set(value As String)
                Me("DataName11") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataCommand11() As String
            Get
                Return CType(Me("DataCommand11"), String)
            End Get
            Set(value As String)
                Me("DataCommand11") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataSource11() As String
            Get
                Return CType(Me("DataSource11"), String)
            End Get
            Set(value As String)
                Me("DataSource11") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination11() As String
            Get
                Return CType(Me("DataDestination11"), String)
            End Get
            Set(value As String)
                Me("DataDestination11") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property DataCheckFlag11() As Boolean
            Get
                Return CType(Me("DataCheckFlag11"), Boolean)
            End Get
            Set(value As Boolean)
                Me("DataCheckFlag11") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataName12() As String
            Get
                Return CType(Me("DataName12"), String)
            End Get
            Set(value As String)
                Me("DataName12") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataCommand12() As String
            Get
                Return CType(Me("DataCommand12"), String)
            End Get
            Set(value As String)
                Me("DataCommand12") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataSource12() As String
            Get
                Return CType(Me("DataSource12"), String)
            End Get
            Set(value As String)
                Me("DataSource12") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination12() As String
            Get
                Return CType(Me("DataDestination12"), String)
            End Get
            Set(value As String)
                Me("DataDestination12") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property DataCheckFlag12() As Boolean
            Get
                Return CType(Me("DataCheckFlag12"), Boolean)
            End Get
            Set(value As Boolean)
                Me("DataCheckFlag12") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataName13() As String
            Get
                Return CType(Me("DataName13"), String)
            End Get
            Set(value As String)
                Me("DataName13") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataCommand13() As String
            Get
                Return CType(Me("DataCommand13"), String)
            End Get
            Set(value As String)
                Me("DataCommand13") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataSource13() As String
            Get
                Return CType(Me("DataSource13"), String)
            End Get
            Set(value As String)
                Me("DataSource13") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination13() As String
            Get
                Return CType(Me("DataDestination13"), String)
            End Get
            Set(value As String)
                Me("DataDestination13") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property DataCheckFlag13() As Boolean
            Get
                Return CType(Me("DataCheckFlag13"), Boolean)
            End Get
            Set(value As Boolean)
                Me("DataCheckFlag13") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataName14() As String
            Get
                Return CType(Me("DataName14"), String)
            End Get
            Set(value As String)
                Me("DataName14") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataCommand14() As String
            Get
                Return CType(Me("DataCommand14"), String)
            End Get
            Set(value As String)
                Me("DataCommand14") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataSource14() As String
            Get
                Return CType(Me("DataSource14"), String)
            End Get
            Set(value As String)
                Me("DataSource14") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination14() As String
            Get
                Return CType(Me("DataDestination14"), String)
            End Get
            Set(value As String)
                Me("DataDestination14") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property DataCheckFlag14() As Boolean
            Get
                Return CType(Me("DataCheckFlag14"), Boolean)
            End Get
            Set(value As Boolean)
                Me("DataCheckFlag14") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataName15() As String
            Get
                Return CType(Me("DataName15"), String)
            End Get
            Set(value As String)
                Me("DataName15") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataCommand15() As String
            Get
                Return CType(Me("DataCommand15"), String)
            End Get
            Set(value As String)
                Me("DataCommand15") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataSource15() As String
            Get
                Return CType(Me("DataSource15"), String)
            End Get
            Set(value As String)
                Me("DataSource15") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination15() As String
            Get
                Return CType(Me("DataDestination15"), String)
            End Get
            Set(value As String)
                Me("DataDestination15") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property DataCheckFlag15() As Boolean
            Get
                Return CType(Me("DataCheckFlag15"), Boolean)
            End Get
            Set(value As Boolean)
                Me("DataCheckFlag15") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataCommand20() As String
            Get
                Return CType(Me("DataCommand20"), String)
            End Get
            Set(value As String)
                Me("DataCommand20") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property DataCheckFlag20() As Boolean
            Get
                Return CType(Me("DataCheckFlag20"), Boolean)
            End Get
            Set(value As Boolean)
                Me("DataCheckFlag20") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataCommand21() As String
            Get
                Return CType(Me("DataCommand21"), String)
            End Get
            Set(value As String)
                Me("DataCommand21") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property DataCheckFlag21() As Boolean
            Get
                Return CType(Me("DataCheckFlag21"), Boolean)
            End Get
            Set(value As Boolean)
                Me("DataCheckFlag21") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataCommand22() As String
            Get
                Return CType(Me("DataCommand22"), String)
            End Get
            Set(value As String)
                Me("DataCommand22") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property DataCheckFlag22() As Boolean
            Get
                Return CType(Me("DataCheckFlag22"), Boolean)
            End Get
            Set(value As Boolean)
                Me("DataCheckFlag22") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataCommand23() As String
            Get
                Return CType(Me("DataCommand23"), String)
            End Get
            Set(value As String)
                Me("DataCommand23") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property DataCheckFlag23() As Boolean
            Get
                Return CType(Me("DataCheckFlag23"), Boolean)
            End Get
            Set(value As Boolean)
                Me("DataCheckFlag23") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataCommand24() As String
            Get
                Return CType(Me("DataCommand24"), String)
            End Get
            Set(value As String)
                Me("DataCommand24") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property DataCheckFlag24() As Boolean
            Get
                Return CType(Me("DataCheckFlag24"), Boolean)
            End Get
            Set(value As Boolean)
                Me("DataCheckFlag24") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataCommand25() As String
            Get
                Return CType(Me("DataCommand25"), String)
            End Get
            Set(value As String)
                Me("DataCommand25") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property DataCheckFlag25() As Boolean
            Get
                Return CType(Me("DataCheckFlag25"), Boolean)
            End Get
            Set(value As Boolean)
                Me("DataCheckFlag25") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataCommand30() As String
            Get
                Return CType(Me("DataCommand30"), String)
            End Get
            Set(value As String)
                Me("DataCommand30") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property DataCheckFlag30() As Boolean
            Get
                Return CType(Me("DataCheckFlag30"), Boolean)
            End Get
            Set(value As Boolean)
                Me("DataCheckFlag30") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataCommand31() As String
            Get
                Return CType(Me("DataCommand31"), String)
            End Get
            Set(value As String)
                Me("DataCommand31") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property DataCheckFlag31() As Boolean
            Get
                Return CType(Me("DataCheckFlag31"), Boolean)
            End Get
            Set(value As Boolean)
                Me("DataCheckFlag31") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataCommand32() As String
            Get
                Return CType(Me("DataCommand32"), String)
            End Get
            Set(value As String)
                Me("DataCommand32") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property DataCheckFlag32() As Boolean
            Get
                Return CType(Me("DataCheckFlag32"), Boolean)
            End Get
            Set(value As Boolean)
                Me("DataCheckFlag32") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataCommand33() As String
            Get
                Return CType(Me("DataCommand33"), String)
            End Get
            Set(value As String)
                Me("DataCommand33") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property DataCheckFlag33() As Boolean
            Get
                Return CType(Me("DataCheckFlag33"), Boolean)
            End Get
            Set(value As Boolean)
                Me("DataCheckFlag33") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataCommand34() As String
            Get
                Return CType(Me("DataCommand34"), String)
            End Get
            Set(value As String)
                Me("DataCommand34") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property DataCheckFlag34() As Boolean
            Get
                Return CType(Me("DataCheckFlag34"), Boolean)
            End Get
            Set(value As Boolean)
                Me("DataCheckFlag34") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property DataCheckFlag35() As Boolean
            Get
                Return CType(Me("DataCheckFlag35"), Boolean)
            End Get
            Set(value As Boolean)
                Me("DataCheckFlag35") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataName40() As String
            Get
                Return CType(Me("DataName40"), String)
            End Get
            Set(value As String)
                Me("DataName40") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataSource40() As String
            Get
                Return CType(Me("DataSource40"), String)
            End Get
            Set(value As String)
                Me("DataSource40") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataName41() As String
            Get
                Return CType(Me("DataName41"), String)
            End Get
            Set(value As String)
                Me("DataName41") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataSource41() As String
            Get
                Return CType(Me("DataSource41"), String)
            End Get
            Set(value As String)
                Me("DataSource41") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataName42() As String
            Get
                Return CType(Me("DataName42"), String)
            End Get
            Set(value As String)
                Me("DataName42") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataSource42() As String
            Get
                Return CType(Me("DataSource42"), String)
            End Get
            Set(value As String)
                Me("DataSource42") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataName43() As String
            Get
                Return CType(Me("DataName43"), String)
            End Get
            Set(value As String)
                Me("DataName43") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataSource43() As String
            Get
                Return CType(Me("DataSource43"), String)
            End Get
            Set(value As String)
                Me("DataSource43") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataName44() As String
            Get
                Return CType(Me("DataName44"), String)
            End Get
            Set(value As String)
                Me("DataName44") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataSource44() As String
            Get
                Return CType(Me("DataSource44"), String)
            End Get
            Set(value As String)
                Me("DataSource44") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataName45() As String
            Get
                Return CType(Me("DataName45"), String)
            End Get
            Set(value As String)
                Me("DataName45") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataSource45() As String
            Get
                Return CType(Me("DataSource45"), String)
            End Get
            Set(value As String)
                Me("DataSource45") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataName46() As String
            Get
                Return CType(Me("DataName46"), String)
            End Get
            Set(value As String)
                Me("DataName46") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataSource46() As String
            Get
                Return CType(Me("DataSource46"), String)
            End Get
            Set(value As String)
                Me("DataSource46") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataName47() As String
            Get
                Return CType(Me("DataName47"), String)
            End Get
            Set(value As String)
                Me("DataName47") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataSource47() As String
            Get
                Return CType(Me("DataSource47"), String)
            End Get
            Set(value As String)
                Me("DataSource47") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataName48() As String
            Get
                Return CType(Me("DataName48"), String)
            End Get
            Set(value As String)
                Me("DataName48") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataSource48() As String
            Get
                Return CType(Me("DataSource48"), String)
            End Get
            Set(value As String)
                Me("DataSource48") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataName49() As String
            Get
                Return CType(Me("DataName49"), String)
            End Get
            Set(value As String)
                Me("DataName49") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataSource49() As String
            Get
                Return CType(Me("DataSource49"), String)
            End Get
            Set(value As String)
                Me("DataSource49") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataName50() As String
            Get
                Return CType(Me("DataName50"), String)
            End Get
            Set(value As String)
                Me("DataName50") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataSource50() As String
            Get
                Return CType(Me("DataSource50"), String)
            End Get
            Set(value As String)
                Me("DataSource50") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataName51() As String
            Get
                Return CType(Me("DataName51"), String)
            End Get
            Set(value As String)
                Me("DataName51") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataSource51() As String
            Get
                Return CType(Me("DataSource51"), String)
            End Get
            Set(value As String)
                Me("DataSource51") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataName52() As String
            Get
                Return CType(Me("DataName52"), String)
            End Get
            Set(value As String)
                Me("DataName52") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataSource52() As String
            Get
                Return CType(Me("DataSource52"), String)
            End Get
            Set(value As String)
                Me("DataSource52") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataName53() As String
            Get
                Return CType(Me("DataName53"), String)
            End Get
            Set(value As String)
                Me("DataName53") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataSource53() As String
            Get
                Return CType(Me("DataSource53"), String)
            End Get
            Set(value As String)
                Me("DataSource53") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataName54() As String
            Get
                Return CType(Me("DataName54"), String)
            End Get
            Set(value As String)
                Me("DataName54") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataSource54() As String
            Get
                Return CType(Me("DataSource54"), String)
            End Get
            Set(value As String)
                Me("DataSource54") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataName55() As String
            Get
                Return CType(Me("DataName55"), String)
            End Get
            Set(value As String)
                Me("DataName55") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataSource55() As String
            Get
                Return CType(Me("DataSource55"), String)
            End Get
            Set(value As String)
                Me("DataSource55") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination55() As String
            Get
                Return CType(Me("DataDestination55"), String)
            End Get
            Set(value As String)
                Me("DataDestination55") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataName56() As String
            Get
                Return CType(Me("DataName56"), String)
            End Get
            Set(value As String)
                Me("DataName56") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataSource56() As String
            Get
                Return CType(Me("DataSource56"), String)
            End Get
            Set(value As String)
                Me("DataSource56") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination56() As String
            Get
                Return CType(Me("DataDestination56"), String)
            End Get
            Set(value As String)
                Me("DataDestination56") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataName57() As String
            Get
                Return CType(Me("DataName57"), String)
            End Get
            Set(value As String)
                Me("DataName57") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataSource57() As String
            Get
                Return CType(Me("DataSource57"), String)
            End Get
            Set(value As String)
                Me("DataSource57") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination57() As String
            Get
                Return CType(Me("DataDestination57"), String)
            End Get
            Set(value As String)
                Me("DataDestination57") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataName58() As String
            Get
                Return CType(Me("DataName58"), String)
            End Get
            Set(value As String)
                Me("DataName58") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataSource58() As String
            Get
                Return CType(Me("DataSource58"), String)
            End Get
            Set(value As String)
                Me("DataSource58") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination58() As String
            Get
                Return CType(Me("DataDestination58"), String)
            End Get
            Set(value As String)
                Me("DataDestination58") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataName59() As String
            Get
                Return CType(Me("DataName59"), String)
            End Get
            Set(value As String)
                Me("DataName59") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataSource59() As String
            Get
                Return CType(Me("DataSource59"), String)
            End Get
            Set(value As String)
                Me("DataSource59") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DataDestination59() As String
            Get
                Return CType(Me("DataDestination59"), String)
            End Get
            Set(value As String)
                Me("DataDestination59") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property BankName0() As String
            Get
                Return CType(Me("BankName0"), String)
            End Get
            Set(value As String)
                Me("BankName0") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DriveName0() As String
            Get
                Return CType(Me("DriveName0"), String)
            End Get
            Set(value As String)
                Me("DriveName0") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property VolumeLabel0() As String
            Get
                Return CType(Me("VolumeLabel0"), String)
            End Get
            Set(value As String)
                Me("VolumeLabel0") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property BankName1() As String
            Get
                Return CType(Me("BankName1"), String)
            End Get
            Set(value As String)
                Me("BankName1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property LastDateTime1() As String
            Get
                Return CType(Me("LastDateTime1"), String)
            End Get
            Set(value As String)
                Me("LastDateTime1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property LastCopyTime1() As String
            Get
                Return CType(Me("LastCopyTime1"), String)
            End Get
            Set(value As String)
                Me("LastCopyTime1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property BankName2() As String
            Get
                Return CType(Me("BankName2"), String)
            End Get
            Set(value As String)
                Me("BankName2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property LastDateTime2() As String
            Get
                Return CType(Me("LastDateTime2"), String)
            End Get
            Set(value As String)
                Me("LastDateTime2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property LastCopyTime2() As String
            Get
                Return CType(Me("LastCopyTime2"), String)
            End Get
            Set(value As String)
                Me("LastCopyTime2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property BankName3() As String
            Get
                Return CType(Me("BankName3"), String)
            End Get
            Set(value As String)
                Me("BankName3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property LastDateTime3() As String
            Get
                Return CType(Me("LastDateTime3"), String)
            End Get
            Set(value As String)
                Me("LastDateTime3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property LastCopyTime3() As String
            Get
                Return CType(Me("LastCopyTime3"), String)
            End Get
            Set(value As String)
                Me("LastCopyTime3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property BankName4() As String
            Get
                Return CType(Me("BankName4"), String)
            End Get
            Set(value As String)
                Me("BankName4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DriveName4() As String
            Get
                Return CType(Me("DriveName4"), String)
            End Get
            Set(value As String)
                Me("DriveName4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property VolumeLabel4() As String
            Get
                Return CType(Me("VolumeLabel4"), String)
            End Get
            Set(value As String)
                Me("VolumeLabel4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property ForeColor4() As String
            Get
                Return CType(Me("ForeColor4"), String)
            End Get
            Set(value As String)
                Me("ForeColor4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property BackColor4() As String
            Get
                Return CType(Me("BackColor4"), String)
            End Get
            Set(value As String)
                Me("BackColor4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property LastDateTime4() As String
            Get
                Return CType(Me("LastDateTime4"), String)
            End Get
            Set(value As String)
                Me("LastDateTime4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property LastCopyTime4() As String
            Get
                Return CType(Me("LastCopyTime4"), String)
            End Get
            Set(value As String)
                Me("LastCopyTime4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property BankName5() As String
            Get
                Return CType(Me("BankName5"), String)
            End Get
            Set(value As String)
                Me("BankName5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DriveName5() As String
            Get
                Return CType(Me("DriveName5"), String)
            End Get
            Set(value As String)
                Me("DriveName5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property VolumeLabel5() As String
            Get
                Return CType(Me("VolumeLabel5"), String)
            End Get
            Set(value As String)
                Me("VolumeLabel5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property ForeColor5() As String
            Get
                Return CType(Me("ForeColor5"), String)
            End Get
            Set(value As String)
                Me("ForeColor5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property BackColor5() As String
            Get
                Return CType(Me("BackColor5"), String)
            End Get
            Set(value As String)
                Me("BackColor5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property LastDateTime5() As String
            Get
                Return CType(Me("LastDateTime5"), String)
            End Get
            Set(value As String)
                Me("LastDateTime5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property LastCopyTime5() As String
            Get
                Return CType(Me("LastCopyTime5"), String)
            End Get
            Set(value As String)
                Me("LastCopyTime5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property BankName6() As String
            Get
                Return CType(Me("BankName6"), String)
            End Get
            Set(value As String)
                Me("BankName6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DriveName6() As String
            Get
                Return CType(Me("DriveName6"), String)
            End Get
            Set(value As String)
                Me("DriveName6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property VolumeLabel6() As String
            Get
                Return CType(Me("VolumeLabel6"), String)
            End Get
            Set(value As String)
                Me("VolumeLabel6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property BankName7() As String
            Get
                Return CType(Me("BankName7"), String)
            End Get
            Set(value As String)
                Me("BankName7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DriveName7() As String
            Get
                Return CType(Me("DriveName7"), String)
            End Get
            Set(value As String)
                Me("DriveName7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property VolumeLabel7() As String
            Get
                Return CType(Me("VolumeLabel7"), String)
            End Get
            Set(value As String)
                Me("VolumeLabel7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property BankName8() As String
            Get
                Return CType(Me("BankName8"), String)
            End Get
            Set(value As String)
                Me("BankName8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DriveName8() As String
            Get
                Return CType(Me("DriveName8"), String)
            End Get
            Set(value As String)
                Me("DriveName8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property VolumeLabel8() As String
            Get
                Return CType(Me("VolumeLabel8"), String)
            End Get
            Set(value As String)
                Me("VolumeLabel8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property BankName9() As String
            Get
                Return CType(Me("BankName9"), String)
            End Get
            Set(value As String)
                Me("BankName9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property VolumeLabel9() As String
            Get
                Return CType(Me("VolumeLabel9"), String)
            End Get
            Set(value As String)
                Me("VolumeLabel9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("300")>
        Public Property FormMain_Left() As Integer
            Get
                Return CType(Me("FormMain_Left"), Integer)
            End Get
            Set(value As Integer)
                Me("FormMain_Left") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("300")>
        Public Property FormMain_Top() As Integer
            Get
                Return CType(Me("FormMain_Top"), Integer)
            End Get
            Set(value As Integer)
                Me("FormMain_Top") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("782")>
        Public Property FormMain_Width() As Integer
            Get
                Return CType(Me("FormMain_Width"), Integer)
            End Get
            Set(value As Integer)
                Me("FormMain_Width") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("358")>
        Public Property FormMain_Height() As Integer
            Get
                Return CType(Me("FormMain_Height"), Integer)
            End Get
            Set(value As Integer)
                Me("FormMain_Height") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property FormMain_MaximizeBox() As Boolean
            Get
                Return CType(Me("FormMain_MaximizeBox"), Boolean)
            End Get
            Set(value As Boolean)
                Me("FormMain_MaximizeBox") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("300")>
        Public Property FormGuide_Left() As Integer
            Get
                Return CType(Me("FormGuide_Left"), Integer)
            End Get
            Set(value As Integer)
                Me("FormGuide_Left") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("300")>
        Public Property FormGuide_Top() As Integer
            Get
                Return CType(Me("FormGuide_Top"), Integer)
            End Get
            Set(value As Integer)
                Me("FormGuide_Top") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("500")>
        Public Property FormGuide_Width() As Integer
            Get
                Return CType(Me("FormGuide_Width"), Integer)
            End Get
            Set(value As Integer)
                Me("FormGuide_Width") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("500")>
        Public Property FormGuide_Height() As Integer
            Get
                Return CType(Me("FormGuide_Height"), Integer)
            End Get
            Set(value As Integer)
                Me("FormGuide_Height") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property FormGuide_MaximizeBox() As Boolean
            Get
                Return CType(Me("FormGuide_MaximizeBox"), Boolean)
            End Get
            Set(value As Boolean)
                Me("FormGuide_MaximizeBox") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("300")>
        Public Property FormSetting_Left() As Integer
            Get
                Return CType(Me("FormSetting_Left"), Integer)
            End Get
            Set(value As Integer)
                Me("FormSetting_Left") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("300")>
        Public Property FormSetting_Top() As Integer
            Get
                Return CType(Me("FormSetting_Top"), Integer)
            End Get
            Set(value As Integer)
                Me("FormSetting_Top") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("500")>
        Public Property FormSetting_Width() As Integer
            Get
                Return CType(Me("FormSetting_Width"), Integer)
            End Get
            Set(value As Integer)
                Me("FormSetting_Width") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("600")>
        Public Property FormSetting_Height() As Integer
            Get
                Return CType(Me("FormSetting_Height"), Integer)
            End Get
            Set(value As Integer)
                Me("FormSetting_Height") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property FormSetting_MaximizeBox() As Boolean
            Get
                Return CType(Me("FormSetting_MaximizeBox"), Boolean)
            End Get
            Set(value As Boolean)
                Me("FormSetting_MaximizeBox") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("300")>
        Public Property FormAdmin_Left() As Integer
            Get
                Return CType(Me("FormAdmin_Left"), Integer)
            End Get
            Set(value As Integer)
                Me("FormAdmin_Left") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("300")>
        Public Property FormAdmin_Top() As Integer
            Get
                Return CType(Me("FormAdmin_Top"), Integer)
            End Get
            Set(value As Integer)
                Me("FormAdmin_Top") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property AdjustmentDated() As String
            Get
                Return CType(Me("AdjustmentDated"), String)
            End Get
            Set(value As String)
                Me("AdjustmentDated") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property AutoCloseFlag() As Boolean
            Get
                Return CType(Me("AutoCloseFlag"), Boolean)
            End Get
            Set(value As Boolean)
                Me("AutoCloseFlag") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property BeepFlag() As Boolean
            Get
                Return CType(Me("BeepFlag"), Boolean)
            End Get
            Set(value As Boolean)
                Me("BeepFlag") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property MinimumEqHidden() As Boolean
            Get
                Return CType(Me("MinimumEqHidden"), Boolean)
            End Get
            Set(value As Boolean)
                Me("MinimumEqHidden") = value
            End Set
        End Property
    End Class
End Namespace
