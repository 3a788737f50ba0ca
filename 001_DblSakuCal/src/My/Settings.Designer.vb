Option Strict On
Option Explicit On


Namespace My
    
    ''' <summary>
    ''' コンクリートブロック基礎の設定（単位系、設定の自動保存、参考値連動）。ユーザーごとに保存される。
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "8.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property
        
        ''' <summary>True = SI単位系 [kN]、False = CGS単位系 [kgf]</summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property tsmTaniTrans() As Boolean
            Get
                Return CType(Me("tsmTaniTrans"),Boolean)
            End Get
            Set
                Me("tsmTaniTrans") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property AutoSave() As Boolean
            Get
                Return CType(Me("AutoSave"),Boolean)
            End Get
            Set
                Me("AutoSave") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property SankouchiRendou() As Boolean
            Get
                Return CType(Me("SankouchiRendou"),Boolean)
            End Get
            Set
                Me("SankouchiRendou") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.DblSakuCal.My.MySettings
            Get
                Return Global.DblSakuCal.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
