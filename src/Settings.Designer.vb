Option Strict On
Option Explicit On


<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0")>  _
Friend NotInheritable Class Settings
    Inherits Global.System.Configuration.ApplicationSettingsBase
    
    Private Shared defaultInstance As Settings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New Settings), Settings)
    
    Public Shared ReadOnly Property [Default]() As Settings
        Get
            Return defaultInstance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
    Public Property BackGround() As Integer
        Get
            Return CType(Me("BackGround"),Integer)
        End Get
        Set
            Me("BackGround") = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("[black]")>  _
    Public Property FontColor() As String
        Get
            Return CType(Me("FontColor"),String)
        End Get
        Set
            Me("FontColor") = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
    Public Property AutoLoad() As Boolean
        Get
            Return CType(Me("AutoLoad"),Boolean)
        End Get
        Set
            Me("AutoLoad") = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
    Public Property WinStateMin() As Boolean
        Get
            Return CType(Me("WinStateMin"),Boolean)
        End Get
        Set
            Me("WinStateMin") = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
    Public Property Baloon() As Integer
        Get
            Return CType(Me("Baloon"),Integer)
        End Get
        Set
            Me("Baloon") = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("172.22.192.94")>  _
    Public Property serverIP() As String
        Get
            Return CType(Me("serverIP"),String)
        End Get
        Set
            Me("serverIP") = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("")>  _
    Public Property NikName() As String
        Get
            Return CType(Me("NikName"),String)
        End Get
        Set
            Me("NikName") = value
        End Set
    End Property
End Class
