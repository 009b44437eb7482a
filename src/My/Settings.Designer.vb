Namespace My
    
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property SlideTimer() As Integer
            Get
                Return CType(Me("SlideTimer"), Integer)
            End Get
            Set
                Me("SlideTimer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property WhiteBackground() As Boolean
            Get
                Return CType(Me("WhiteBackground"), Boolean)
            End Get
            Set
                Me("WhiteBackground") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Random() As Boolean
            Get
                Return CType(Me("Random"), Boolean)
            End Get
            Set
                Me("Random") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FileName() As Boolean
            Get
                Return CType(Me("FileName"), Boolean)
            End Get
            Set
                Me("FileName") = value
            End Set
        End Property
    End Class
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module MySettingsProperty
        
        Friend ReadOnly Property Settings() As Global.SlideShow.My.MySettings
            Get
                Return Global.SlideShow.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
