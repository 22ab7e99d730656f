Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property PWTrue() As Boolean
            Get
                Return CType(Me("PWTrue"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("PWTrue") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property PW() As String
            Get
                Return CType(Me("PW"), String)
            End Get
            Set(ByVal value As String)
                Me("PW") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property HH() As Integer
            Get
                Return CType(Me("HH"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("HH") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property MM() As Integer
            Get
                Return CType(Me("MM"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("MM") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property SS() As Integer
            Get
                Return CType(Me("SS"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("SS") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property LimHidden() As Boolean
            Get
                Return CType(Me("LimHidden"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("LimHidden") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property PWProtected() As Boolean
            Get
                Return CType(Me("PWProtected"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("PWProtected") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property LimPower() As Integer
            Get
                Return CType(Me("LimPower"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("LimPower") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Limited() As Boolean
            Get
                Return CType(Me("Limited"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Limited") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Hidden() As Boolean
            Get
                Return CType(Me("Hidden"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Hidden") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property WhatsNew() As Boolean
            Get
                Return CType(Me("WhatsNew"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("WhatsNew") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("60")> _
        Public Property Opacity() As Integer
            Get
                Return CType(Me("Opacity"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Opacity") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property TopMost() As Boolean
            Get
                Return CType(Me("TopMost"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("TopMost") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property NoUseMsg() As Boolean
            Get
                Return CType(Me("NoUseMsg"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("NoUseMsg") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property LimitedNote() As Boolean
            Get
                Return CType(Me("LimitedNote"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("LimitedNote") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property DefaultPower() As Integer
            Get
                Return CType(Me("DefaultPower"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("DefaultPower") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.SolteNo.My.MySettings
            Get
                Return Global.SolteNo.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
