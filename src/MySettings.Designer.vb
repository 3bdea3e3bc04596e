Option Strict On
Option Explicit On


<Global.System.Runtime.CompilerServices.CompilerGenerated(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.6.0.0"),  _
 Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Friend NotInheritable Class MySettings
    Inherits Global.System.Configuration.ApplicationSettingsBase
    
    Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)
    
    Public Shared ReadOnly Property [Default]() As MySettings
        Get
            Return defaultInstance
        End Get
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
    Public Property WindowXPos() As Double
        Get
            Return CType(Me(StringTable.ahv(-825787507)),Double)
        End Get
        Set
            Me(StringTable.ahv(-825787507)) = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
    Public Property WindowYPos() As Double
        Get
            Return CType(Me(StringTable.ahv(-825787494)),Double)
        End Get
        Set
            Me(StringTable.ahv(-825787494)) = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("388")>  _
    Public Property WindowWidth() As Double
        Get
            Return CType(Me(StringTable.ahv(-825787413)),Double)
        End Get
        Set
            Me(StringTable.ahv(-825787413)) = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("450")>  _
    Public Property WindowHeight() As Double
        Get
            Return CType(Me(StringTable.ahv(-825787399)),Double)
        End Get
        Set
            Me(StringTable.ahv(-825787399)) = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
    Public Property MesetaIgnored() As Boolean
        Get
            Return CType(Me(StringTable.ahv(-825787452)),Boolean)
        End Get
        Set
            Me(StringTable.ahv(-825787452)) = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
    Public Property ToolsIgnored() As Boolean
        Get
            Return CType(Me(StringTable.ahv(-825787440)),Boolean)
        End Get
        Set
            Me(StringTable.ahv(-825787440)) = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
    Public Property OrangeIgnored() As Boolean
        Get
            Return CType(Me(StringTable.ahv(-825787585)),Boolean)
        End Get
        Set
            Me(StringTable.ahv(-825787585)) = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
    Public Property BlueIgnored() As Boolean
        Get
            Return CType(Me(StringTable.ahv(-825787637)),Boolean)
        End Get
        Set
            Me(StringTable.ahv(-825787637)) = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
    Public Property OtherPlayersIgnored() As Boolean
        Get
            Return CType(Me(StringTable.ahv(-825787623)),Boolean)
        End Get
        Set
            Me(StringTable.ahv(-825787623)) = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
    Public Property RareSoundSetting() As Boolean
        Get
            Return CType(Me(StringTable.ahv(-825787521)),Boolean)
        End Get
        Set
            Me(StringTable.ahv(-825787521)) = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("128")>  _
    Public Property OpacityMain() As Integer
        Get
            Return CType(Me(StringTable.ahv(-825787578)),Integer)
        End Get
        Set
            Me(StringTable.ahv(-825787578)) = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
    Public Property AlwaysOnTop() As Boolean
        Get
            Return CType(Me(StringTable.ahv(-825787564)),Boolean)
        End Get
        Set
            Me(StringTable.ahv(-825787564)) = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("a")>  _
    Public Property soundFile() As String
        Get
            Return CType(Me(StringTable.ahv(-825787742)),String)
        End Get
        Set
            Me(StringTable.ahv(-825787742)) = value
        End Set
    End Property
End Class
