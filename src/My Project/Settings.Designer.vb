Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

#If _MyType = "WindowsForms" Then
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        Private Shared Sub AutoSaveSettings(sender As Global.System.Object, e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
#End If

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
#If _MyType = "WindowsForms" Then
                If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("AssistantPro")>
        Public ReadOnly Property ProjectNick() As String
            Get
                Return CType(Me("ProjectNick"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("localhost")>
        Public ReadOnly Property DBServer() As String
            Get
                Return CType(Me("DBServer"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("curricula_pass")>
        Public ReadOnly Property DBPassword() As String
            Get
                Return CType(Me("DBPassword"), String)
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("09/01/2024 00:00:00")>
        Public Property DayOn() As Date
            Get
                Return CType(Me("DayOn"), Date)
            End Get
            Set
                Me("DayOn") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property CodeSchool() As Integer
            Get
                Return CType(Me("CodeSchool"), Integer)
            End Get
            Set
                Me("CodeSchool") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property FilterSP() As Integer
            Get
                Return CType(Me("FilterSP"), Integer)
            End Get
            Set
                Me("FilterSP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("-4")>
        Public Property FilterCP() As Integer
            Get
                Return CType(Me("FilterCP"), Integer)
            End Get
            Set
                Me("FilterCP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property FilterTOG() As Integer
            Get
                Return CType(Me("FilterTOG"), Integer)
            End Get
            Set
                Me("FilterTOG") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("1")>
        Public Property Parallel1() As Integer
            Get
                Return CType(Me("Parallel1"), Integer)
            End Get
            Set
                Me("Parallel1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("11")>
        Public Property Parallel2() As Integer
            Get
                Return CType(Me("Parallel2"), Integer)
            End Get
            Set
                Me("Parallel2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("1")>
        Public Property TypeOfSubjectsSort() As Integer
            Get
                Return CType(Me("TypeOfSubjectsSort"), Integer)
            End Get
            Set
                Me("TypeOfSubjectsSort") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.AssistantPro.My.MySettings
            Get
                Return Global.AssistantPro.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
