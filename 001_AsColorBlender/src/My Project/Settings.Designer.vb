Option Strict On
Option Explicit On

Namespace My

    ''' <summary>
    ''' The user settings: window positions, the last X and Y channels, the On and Off sample colours, the sample buttons' image files and texts, and the setting screen's bounds.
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
         Global.System.Configuration.DefaultSettingValueAttribute("Red")>
        Public Property LastColorX() As String
            Get
                Return CType(Me("LastColorX"), String)
            End Get
            Set(value As String)
                Me("LastColorX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Blue")>
        Public Property LastColorY() As String
            Get
                Return CType(Me("LastColorY"), String)
            End Get
            Set(value As String)
                Me("LastColorY") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("255")>
        Public Property ColorOnAlpha() As Integer
            Get
                Return CType(Me("ColorOnAlpha"), Integer)
            End Get
            Set(value As Integer)
                Me("ColorOnAlpha") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property ColorOnRed() As Integer
            Get
                Return CType(Me("ColorOnRed"), Integer)
            End Get
            Set(value As Integer)
                Me("ColorOnRed") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("192")>
        Public Property ColorOnGreen() As Integer
            Get
                Return CType(Me("ColorOnGreen"), Integer)
            End Get
            Set(value As Integer)
                Me("ColorOnGreen") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property ColorOnBlue() As Integer
            Get
                Return CType(Me("ColorOnBlue"), Integer)
            End Get
            Set(value As Integer)
                Me("ColorOnBlue") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("255")>
        Public Property ColorOffAlpha() As Integer
            Get
                Return CType(Me("ColorOffAlpha"), Integer)
            End Get
            Set(value As Integer)
                Me("ColorOffAlpha") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("192")>
        Public Property ColorOffRed() As Integer
            Get
                Return CType(Me("ColorOffRed"), Integer)
            End Get
            Set(value As Integer)
                Me("ColorOffRed") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("192")>
        Public Property ColorOffGreen() As Integer
            Get
                Return CType(Me("ColorOffGreen"), Integer)
            End Get
            Set(value As Integer)
                Me("ColorOffGreen") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("192")>
        Public Property ColorOffBlue() As Integer
            Get
                Return CType(Me("ColorOffBlue"), Integer)
            End Get
            Set(value As Integer)
                Me("ColorOffBlue") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property ButtonFile0() As String
            Get
                Return CType(Me("ButtonFile0"), String)
            End Get
            Set(value As String)
                Me("ButtonFile0") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property ButtonFile1() As String
            Get
                Return CType(Me("ButtonFile1"), String)
            End Get
            Set(value As String)
                Me("ButtonFile1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property ButtonFile2() As String
            Get
                Return CType(Me("ButtonFile2"), String)
            End Get
            Set(value As String)
                Me("ButtonFile2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property ButtonFile3() As String
            Get
                Return CType(Me("ButtonFile3"), String)
            End Get
            Set(value As String)
                Me("ButtonFile3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property ButtonFile4() As String
            Get
                Return CType(Me("ButtonFile4"), String)
            End Get
            Set(value As String)
                Me("ButtonFile4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property ButtonFile5() As String
            Get
                Return CType(Me("ButtonFile5"), String)
            End Get
            Set(value As String)
                Me("ButtonFile5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property ButtonFile6() As String
            Get
                Return CType(Me("ButtonFile6"), String)
            End Get
            Set(value As String)
                Me("ButtonFile6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property ButtonFile7() As String
            Get
                Return CType(Me("ButtonFile7"), String)
            End Get
            Set(value As String)
                Me("ButtonFile7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Button0")>
        Public Property ButtonText0() As String
            Get
                Return CType(Me("ButtonText0"), String)
            End Get
            Set(value As String)
                Me("ButtonText0") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Button1")>
        Public Property ButtonText1() As String
            Get
                Return CType(Me("ButtonText1"), String)
            End Get
            Set(value As String)
                Me("ButtonText1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Button2")>
        Public Property ButtonText2() As String
            Get
                Return CType(Me("ButtonText2"), String)
            End Get
            Set(value As String)
                Me("ButtonText2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Button3")>
        Public Property ButtonText3() As String
            Get
                Return CType(Me("ButtonText3"), String)
            End Get
            Set(value As String)
                Me("ButtonText3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Button4")>
        Public Property ButtonText4() As String
            Get
                Return CType(Me("ButtonText4"), String)
            End Get
            Set(value As String)
                Me("ButtonText4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Button5")>
        Public Property ButtonText5() As String
            Get
                Return CType(Me("ButtonText5"), String)
            End Get
            Set(value As String)
                Me("ButtonText5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Button6")>
        Public Property ButtonText6() As String
            Get
                Return CType(Me("ButtonText6"), String)
            End Get
            Set(value As String)
                Me("ButtonText6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Button7")>
        Public Property ButtonText7() As String
            Get
                Return CType(Me("ButtonText7"), String)
            End Get
            Set(value As String)
                Me("ButtonText7") = value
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
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.AsColorBlender.My.MySettings
            Get
                Return Global.AsColorBlender.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
