Option Strict On
Option Explicit On

Namespace My

    ''' <summary>
    ''' The user settings: the window's bounds, read by FormMain_Load and saved by FormMain_ResizeEnd and on exit.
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
         Global.System.Configuration.DefaultSettingValueAttribute("400")>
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
         Global.System.Configuration.DefaultSettingValueAttribute("160")>
        Public Property FormMain_Height() As Integer
            Get
                Return CType(Me("FormMain_Height"), Integer)
            End Get
            Set(value As Integer)
                Me("FormMain_Height") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.AsRcSummary.My.MySettings
            Get
                Return Global.AsRcSummary.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
