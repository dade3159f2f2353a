Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
#End If
#End Region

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

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Haemoglobin")> _
        Public Property hblb() As String
            Get
                Return CType(Me("hblb"), String)
            End Get
            Set(ByVal value As String)
                Me("hblb") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("g/dL")> _
        Public Property hbunit() As String
            Get
                Return CType(Me("hbunit"), String)
            End Get
            Set(ByVal value As String)
                Me("hbunit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Mean Corpuscular Volume")> _
        Public Property mcvlb() As String
            Get
                Return CType(Me("mcvlb"), String)
            End Get
            Set(ByVal value As String)
                Me("mcvlb") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("fL")> _
        Public Property mcvunit() As String
            Get
                Return CType(Me("mcvunit"), String)
            End Get
            Set(ByVal value As String)
                Me("mcvunit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("White blood cells")> _
        Public Property wbclb() As String
            Get
                Return CType(Me("wbclb"), String)
            End Get
            Set(ByVal value As String)
                Me("wbclb") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("x 10^9/L")> _
        Public Property wbcunit() As String
            Get
                Return CType(Me("wbcunit"), String)
            End Get
            Set(ByVal value As String)
                Me("wbcunit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Platelets")> _
        Public Property pltlb() As String
            Get
                Return CType(Me("pltlb"), String)
            End Get
            Set(ByVal value As String)
                Me("pltlb") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("x 10^9/L")> _
        Public Property pltunit() As String
            Get
                Return CType(Me("pltunit"), String)
            End Get
            Set(ByVal value As String)
                Me("pltunit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property rndonedp() As Boolean
            Get
                Return CType(Me("rndonedp"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("rndonedp") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property Sentenceout() As Boolean
            Get
                Return CType(Me("Sentenceout"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Sentenceout") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.cellcounter.My.MySettings
            Get
                Return Global.cellcounter.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
