Namespace My

    ''' <summary>
    ''' The presets, in seconds, and the rounds. The application framework saves them on shutdown
    ''' (SaveMySettingsOnExit).
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Private Shared addedHandler As Boolean

        Private Shared Sub AutoSaveSettings(sender As Object, e As EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                If Not addedHandler Then
                    AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                    addedHandler = True
                End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("2700")>
        Public Property SWManual() As Integer
            Get
                Return CType(Me("SWManual"), Integer)
            End Get
            Set(value As Integer)
                Me("SWManual") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("240")>
        Public Property SBManual() As Integer
            Get
                Return CType(Me("SBManual"), Integer)
            End Get
            Set(value As Integer)
                Me("SBManual") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("1800")>
        Public Property SWProgress() As Integer
            Get
                Return CType(Me("SWProgress"), Integer)
            End Get
            Set(value As Integer)
                Me("SWProgress") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("60")>
        Public Property SBProgress() As Integer
            Get
                Return CType(Me("SBProgress"), Integer)
            End Get
            Set(value As Integer)
                Me("SBProgress") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("2700")>
        Public Property SWSmart() As Integer
            Get
                Return CType(Me("SWSmart"), Integer)
            End Get
            Set(value As Integer)
                Me("SWSmart") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("300")>
        Public Property SBSmart() As Integer
            Get
                Return CType(Me("SBSmart"), Integer)
            End Get
            Set(value As Integer)
                Me("SBSmart") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("3600")>
        Public Property SWEconomic() As Integer
            Get
                Return CType(Me("SWEconomic"), Integer)
            End Get
            Set(value As Integer)
                Me("SWEconomic") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("300")>
        Public Property SBEconomic() As Integer
            Get
                Return CType(Me("SBEconomic"), Integer)
            End Get
            Set(value As Integer)
                Me("SBEconomic") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("1")>
        Public Property SRound() As Integer
            Get
                Return CType(Me("SRound"), Integer)
            End Get
            Set(value As Integer)
                Me("SRound") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.Safety_Break_2._0._0.My.MySettings
            Get
                Return Global.Safety_Break_2._0._0.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
