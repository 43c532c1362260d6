Option Strict On
Option Explicit On


Namespace My
    
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)
        
        Private Shared addedHandler As Boolean
        
        Private Shared addedHandlerLockObject As New Object
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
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
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ImageFilePath() As String
            Get
                Return CType(Me("ImageFilePath"), String)
            End Get
            Set
                Me("ImageFilePath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property Columns() As Decimal
            Get
                Return CType(Me("Columns"), Decimal)
            End Get
            Set
                Me("Columns") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property Rows() As Decimal
            Get
                Return CType(Me("Rows"), Decimal)
            End Get
            Set
                Me("Rows") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("White")>  _
        Public Property OverlayForegroundColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("OverlayForegroundColor"), Global.System.Drawing.Color)
            End Get
            Set
                Me("OverlayForegroundColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Navy")>  _
        Public Property OverlayBackgroundColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("OverlayBackgroundColor"), Global.System.Drawing.Color)
            End Get
            Set
                Me("OverlayBackgroundColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 24pt, style=Bold")>  _
        Public Property OverlayFont() As Global.System.Drawing.Font
            Get
                Return CType(Me("OverlayFont"), Global.System.Drawing.Font)
            End Get
            Set
                Me("OverlayFont") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100, 100")>  _
        Public Property FormOptionsLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("FormOptionsLocation"), Global.System.Drawing.Point)
            End Get
            Set
                Me("FormOptionsLocation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("598, 370")>  _
        Public Property FormOptionsSize() As Global.System.Drawing.Size
            Get
                Return CType(Me("FormOptionsSize"), Global.System.Drawing.Size)
            End Get
            Set
                Me("FormOptionsSize") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module MySettingsProperty
        
        Friend ReadOnly Property Settings() As Global.HiddenImage.My.MySettings
            Get
                Return Global.HiddenImage.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
