Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("WindowText")> _
        Public Property DriveOffForeColorE() As String
            Get
                Return CType(Me("DriveOffForeColorE"), String)
            End Get
            Set(value As String)
                Me("DriveOffForeColorE") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("WindowText")> _
        Public Property DriveOffForeColorF() As String
            Get
                Return CType(Me("DriveOffForeColorF"), String)
            End Get
            Set(value As String)
                Me("DriveOffForeColorF") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("WindowText")> _
        Public Property DriveOffForeColorG() As String
            Get
                Return CType(Me("DriveOffForeColorG"), String)
            End Get
            Set(value As String)
                Me("DriveOffForeColorG") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("WindowText")> _
        Public Property DriveOffForeColorH() As String
            Get
                Return CType(Me("DriveOffForeColorH"), String)
            End Get
            Set(value As String)
                Me("DriveOffForeColorH") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("WindowText")> _
        Public Property DriveOffForeColorI() As String
            Get
                Return CType(Me("DriveOffForeColorI"), String)
            End Get
            Set(value As String)
                Me("DriveOffForeColorI") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("WindowText")> _
        Public Property DriveOffForeColorJ() As String
            Get
                Return CType(Me("DriveOffForeColorJ"), String)
            End Get
            Set(value As String)
                Me("DriveOffForeColorJ") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("WindowText")> _
        Public Property DriveOffForeColorK() As String
            Get
                Return CType(Me("DriveOffForeColorK"), String)
            End Get
            Set(value As String)
                Me("DriveOffForeColorK") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("WindowText")> _
        Public Property DriveOffForeColorL() As String
            Get
                Return CType(Me("DriveOffForeColorL"), String)
            End Get
            Set(value As String)
                Me("DriveOffForeColorL") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("WindowText")> _
        Public Property DriveOffForeColorM() As String
            Get
                Return CType(Me("DriveOffForeColorM"), String)
            End Get
            Set(value As String)
                Me("DriveOffForeColorM") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("WindowText")> _
        Public Property DriveOffForeColorN() As String
            Get
                Return CType(Me("DriveOffForeColorN"), String)
            End Get
            Set(value As String)
                Me("DriveOffForeColorN") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("WindowText")> _
        Public Property DriveOffForeColorO() As String
            Get
                Return CType(Me("DriveOffForeColorO"), String)
            End Get
            Set(value As String)
                Me("DriveOffForeColorO") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("WindowText")> _
        Public Property DriveOffForeColorP() As String
            Get
                Return CType(Me("DriveOffForeColorP"), String)
            End Get
            Set(value As String)
                Me("DriveOffForeColorP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("WindowText")> _
        Public Property DriveOffForeColorQ() As String
            Get
                Return CType(Me("DriveOffForeColorQ"), String)
            End Get
            Set(value As String)
                Me("DriveOffForeColorQ") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("WindowText")> _
        Public Property DriveOffForeColorR() As String
            Get
                Return CType(Me("DriveOffForeColorR"), String)
            End Get
            Set(value As String)
                Me("DriveOffForeColorR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("WindowText")> _
        Public Property DriveOffForeColorS() As String
            Get
                Return CType(Me("DriveOffForeColorS"), String)
            End Get
            Set(value As String)
                Me("DriveOffForeColorS") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("WindowText")> _
        Public Property DriveOffForeColorT() As String
            Get
                Return CType(Me("DriveOffForeColorT"), String)
            End Get
            Set(value As String)
                Me("DriveOffForeColorT") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("WindowText")> _
        Public Property DriveOffForeColorU() As String
            Get
                Return CType(Me("DriveOffForeColorU"), String)
            End Get
            Set(value As String)
                Me("DriveOffForeColorU") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("WindowText")> _
        Public Property DriveOffForeColorV() As String
            Get
                Return CType(Me("DriveOffForeColorV"), String)
            End Get
            Set(value As String)
                Me("DriveOffForeColorV") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("WindowText")> _
        Public Property DriveOffForeColorW() As String
            Get
                Return CType(Me("DriveOffForeColorW"), String)
            End Get
            Set(value As String)
                Me("DriveOffForeColorW") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("WindowText")> _
        Public Property DriveOffForeColorX() As String
            Get
                Return CType(Me("DriveOffForeColorX"), String)
            End Get
            Set(value As String)
                Me("DriveOffForeColorX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("WindowText")> _
        Public Property DriveOffForeColorY() As String
            Get
                Return CType(Me("DriveOffForeColorY"), String)
            End Get
            Set(value As String)
                Me("DriveOffForeColorY") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("WindowText")> _
        Public Property DriveOffForeColorZ() As String
            Get
                Return CType(Me("DriveOffForeColorZ"), String)
            End Get
            Set(value As String)
                Me("DriveOffForeColorZ") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("Control")> _
        Public Property DriveOffBackColorA() As String
            Get
                Return CType(Me("DriveOffBackColorA"), String)
            End Get
            Set(value As String)
                Me("DriveOffBackColorA") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("Control")> _
        Public Property DriveOffBackColorB() As String
            Get
                Return CType(Me("DriveOffBackColorB"), String)
            End Get
            Set(value As String)
                Me("DriveOffBackColorB") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("Control")> _
        Public Property DriveOffBackColorC() As String
            Get
                Return CType(Me("DriveOffBackColorC"), String)
            End Get
            Set(value As String)
                Me("DriveOffBackColorC") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("Control")> _
        Public Property DriveOffBackColorD() As String
            Get
                Return CType(Me("DriveOffBackColorD"), String)
            End Get
            Set(value As String)
                Me("DriveOffBackColorD") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("Control")> _
        Public Property DriveOffBackColorE() As String
            Get
                Return CType(Me("DriveOffBackColorE"), String)
            End Get
            Set(value As String)
                Me("DriveOffBackColorE") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("Control")> _
        Public Property DriveOffBackColorF() As String
            Get
                Return CType(Me("DriveOffBackColorF"), String)
            End Get
            Set(value As String)
                Me("DriveOffBackColorF") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("Control")> _
        Public Property DriveOffBackColorG() As String
            Get
                Return CType(Me("DriveOffBackColorG"), String)
            End Get
            Set(value As String)
                Me("DriveOffBackColorG") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("Control")> _
        Public Property DriveOffBackColorH() As String
            Get
                Return CType(Me("DriveOffBackColorH"), String)
            End Get
            Set(value As String)
                Me("DriveOffBackColorH") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("Control")> _
        Public Property DriveOffBackColorI() As String
            Get
                Return CType(Me("DriveOffBackColorI"), String)
            End Get
            Set(value As String)
                Me("DriveOffBackColorI") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("Control")> _
        Public Property DriveOffBackColorJ() As String
            Get
                Return CType(Me("DriveOffBackColorJ"), String)
            End Get
            Set(value As String)
                Me("DriveOffBackColorJ") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("Control")> _
        Public Property DriveOffBackColorK() As String
            Get
                Return CType(Me("DriveOffBackColorK"), String)
            End Get
            Set(value As String)
                Me("DriveOffBackColorK") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("Control")> _
        Public Property DriveOffBackColorL() As String
            Get
                Return CType(Me("DriveOffBackColorL"), String)
            End Get
            Set(value As String)
                Me("DriveOffBackColorL") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("Control")> _
        Public Property DriveOffBackColorM() As String
            Get
                Return CType(Me("DriveOffBackColorM"), String)
            End Get
            Set(value As String)
                Me("DriveOffBackColorM") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("Control")> _
        Public Property DriveOffBackColorN() As String
            Get
                Return CType(Me("DriveOffBackColorN"), String)
            End Get
            Set(value As String)
                Me("DriveOffBackColorN") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("Control")> _
        Public Property DriveOffBackColorO() As String
            Get
                Return CType(Me("DriveOffBackColorO"), String)
            End Get
            Set(value As String)
                Me("DriveOffBackColorO") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("Control")> _
        Public Property DriveOffBackColorP() As String
            Get
                Return CType(Me("DriveOffBackColorP"), String)
            End Get
            Set(value As String)
                Me("DriveOffBackColorP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("Control")> _
        Public Property DriveOffBackColorQ() As String
            Get
                Return CType(Me("DriveOffBackColorQ"), String)
            End Get
            Set(value As String)
                Me("DriveOffBackColorQ") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("Control")> _
        Public Property DriveOffBackColorR() As String
            Get
                Return CType(Me("DriveOffBackColorR"), String)
            End Get
            Set(value As String)
                Me("DriveOffBackColorR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("Control")> _
        Public Property DriveOffBackColorS() As String
            Get
                Return CType(Me("DriveOffBackColorS"), String)
            End Get
            Set(value As String)
                Me("DriveOffBackColorS") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("Control")> _
        Public Property DriveOffBackColorT() As String
            Get
                Return CType(Me("DriveOffBackColorT"), String)
            End Get
            Set(value As String)
                Me("DriveOffBackColorT") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("Control")> _
        Public Property DriveOffBackColorU() As String
            Get
                Return CType(Me("DriveOffBackColorU"), String)
            End Get
            Set(value As String)
                Me("DriveOffBackColorU") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("Control")> _
        Public Property DriveOffBackColorV() As String
            Get
                Return CType(Me("DriveOffBackColorV"), String)
            End Get
            Set(value As String)
                Me("DriveOffBackColorV") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("Control")> _
        Public Property DriveOffBackColorW() As String
            Get
                Return CType(Me("DriveOffBackColorW"), String)
            End Get
            Set(value As String)
                Me("DriveOffBackColorW") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("Control")> _
        Public Property DriveOffBackColorX() As String
            Get
                Return CType(Me("DriveOffBackColorX"), String)
            End Get
            Set(value As String)
                Me("DriveOffBackColorX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("Control")> _
        Public Property DriveOffBackColorY() As String
            Get
                Return CType(Me("DriveOffBackColorY"), String)
            End Get
            Set(value As String)
                Me("DriveOffBackColorY") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("Control")> _
        Public Property DriveOffBackColorZ() As String
            Get
                Return CType(Me("DriveOffBackColorZ"), String)
            End Get
            Set(value As String)
                Me("DriveOffBackColorZ") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property MySettingCount() As Integer
            Get
                Return CType(Me("MySettingCount"), Integer)
            End Get
            Set(value As Integer)
                Me("MySettingCount") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.AsToyBox.My.MySettings
            Get
                Return Global.AsToyBox.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
