Option Strict On
Option Explicit On


Namespace My
    
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff112() As String
            Get
                Return CType(Me("ButtonColorOff112"),String)
            End Get
            Set
                Me("ButtonColorOff112") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff113() As String
            Get
                Return CType(Me("ButtonColorOff113"),String)
            End Get
            Set
                Me("ButtonColorOff113") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff114() As String
            Get
                Return CType(Me("ButtonColorOff114"),String)
            End Get
            Set
                Me("ButtonColorOff114") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff115() As String
            Get
                Return CType(Me("ButtonColorOff115"),String)
            End Get
            Set
                Me("ButtonColorOff115") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff116() As String
            Get
                Return CType(Me("ButtonColorOff116"),String)
            End Get
            Set
                Me("ButtonColorOff116") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff117() As String
            Get
                Return CType(Me("ButtonColorOff117"),String)
            End Get
            Set
                Me("ButtonColorOff117") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff118() As String
            Get
                Return CType(Me("ButtonColorOff118"),String)
            End Get
            Set
                Me("ButtonColorOff118") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff119() As String
            Get
                Return CType(Me("ButtonColorOff119"),String)
            End Get
            Set
                Me("ButtonColorOff119") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff120() As String
            Get
                Return CType(Me("ButtonColorOff120"),String)
            End Get
            Set
                Me("ButtonColorOff120") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff121() As String
            Get
                Return CType(Me("ButtonColorOff121"),String)
            End Get
            Set
                Me("ButtonColorOff121") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff122() As String
            Get
                Return CType(Me("ButtonColorOff122"),String)
            End Get
            Set
                Me("ButtonColorOff122") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff123() As String
            Get
                Return CType(Me("ButtonColorOff123"),String)
            End Get
            Set
                Me("ButtonColorOff123") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff124() As String
            Get
                Return CType(Me("ButtonColorOff124"),String)
            End Get
            Set
                Me("ButtonColorOff124") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff200() As String
            Get
                Return CType(Me("ButtonColorOff200"),String)
            End Get
            Set
                Me("ButtonColorOff200") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff201() As String
            Get
                Return CType(Me("ButtonColorOff201"),String)
            End Get
            Set
                Me("ButtonColorOff201") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff202() As String
            Get
                Return CType(Me("ButtonColorOff202"),String)
            End Get
            Set
                Me("ButtonColorOff202") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff203() As String
            Get
                Return CType(Me("ButtonColorOff203"),String)
            End Get
            Set
                Me("ButtonColorOff203") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff204() As String
            Get
                Return CType(Me("ButtonColorOff204"),String)
            End Get
            Set
                Me("ButtonColorOff204") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff205() As String
            Get
                Return CType(Me("ButtonColorOff205"),String)
            End Get
            Set
                Me("ButtonColorOff205") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff206() As String
            Get
                Return CType(Me("ButtonColorOff206"),String)
            End Get
            Set
                Me("ButtonColorOff206") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff207() As String
            Get
                Return CType(Me("ButtonColorOff207"),String)
            End Get
            Set
                Me("ButtonColorOff207") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff208() As String
            Get
                Return CType(Me("ButtonColorOff208"),String)
            End Get
            Set
                Me("ButtonColorOff208") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff209() As String
            Get
                Return CType(Me("ButtonColorOff209"),String)
            End Get
            Set
                Me("ButtonColorOff209") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff210() As String
            Get
                Return CType(Me("ButtonColorOff210"),String)
            End Get
            Set
                Me("ButtonColorOff210") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff211() As String
            Get
                Return CType(Me("ButtonColorOff211"),String)
            End Get
            Set
                Me("ButtonColorOff211") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff212() As String
            Get
                Return CType(Me("ButtonColorOff212"),String)
            End Get
            Set
                Me("ButtonColorOff212") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff213() As String
            Get
                Return CType(Me("ButtonColorOff213"),String)
            End Get
            Set
                Me("ButtonColorOff213") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff214() As String
            Get
                Return CType(Me("ButtonColorOff214"),String)
            End Get
            Set
                Me("ButtonColorOff214") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff215() As String
            Get
                Return CType(Me("ButtonColorOff215"),String)
            End Get
            Set
                Me("ButtonColorOff215") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff216() As String
            Get
                Return CType(Me("ButtonColorOff216"),String)
            End Get
            Set
                Me("ButtonColorOff216") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff217() As String
            Get
                Return CType(Me("ButtonColorOff217"),String)
            End Get
            Set
                Me("ButtonColorOff217") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff218() As String
            Get
                Return CType(Me("ButtonColorOff218"),String)
            End Get
            Set
                Me("ButtonColorOff218") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff219() As String
            Get
                Return CType(Me("ButtonColorOff219"),String)
            End Get
            Set
                Me("ButtonColorOff219") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff220() As String
            Get
                Return CType(Me("ButtonColorOff220"),String)
            End Get
            Set
                Me("ButtonColorOff220") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff221() As String
            Get
                Return CType(Me("ButtonColorOff221"),String)
            End Get
            Set
                Me("ButtonColorOff221") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff222() As String
            Get
                Return CType(Me("ButtonColorOff222"),String)
            End Get
            Set
                Me("ButtonColorOff222") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff223() As String
            Get
                Return CType(Me("ButtonColorOff223"),String)
            End Get
            Set
                Me("ButtonColorOff223") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff224() As String
            Get
                Return CType(Me("ButtonColorOff224"),String)
            End Get
            Set
                Me("ButtonColorOff224") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn200() As String
            Get
                Return CType(Me("ButtonColorOn200"),String)
            End Get
            Set
                Me("ButtonColorOn200") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn201() As String
            Get
                Return CType(Me("ButtonColorOn201"),String)
            End Get
            Set
                Me("ButtonColorOn201") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn202() As String
            Get
                Return CType(Me("ButtonColorOn202"),String)
            End Get
            Set
                Me("ButtonColorOn202") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn203() As String
            Get
                Return CType(Me("ButtonColorOn203"),String)
            End Get
            Set
                Me("ButtonColorOn203") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn204() As String
            Get
                Return CType(Me("ButtonColorOn204"),String)
            End Get
            Set
                Me("ButtonColorOn204") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn205() As String
            Get
                Return CType(Me("ButtonColorOn205"),String)
            End Get
            Set
                Me("ButtonColorOn205") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn206() As String
            Get
                Return CType(Me("ButtonColorOn206"),String)
            End Get
            Set
                Me("ButtonColorOn206") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn207() As String
            Get
                Return CType(Me("ButtonColorOn207"),String)
            End Get
            Set
                Me("ButtonColorOn207") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn208() As String
            Get
                Return CType(Me("ButtonColorOn208"),String)
            End Get
            Set
                Me("ButtonColorOn208") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn209() As String
            Get
                Return CType(Me("ButtonColorOn209"),String)
            End Get
            Set
                Me("ButtonColorOn209") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn210() As String
            Get
                Return CType(Me("ButtonColorOn210"),String)
            End Get
            Set
                Me("ButtonColorOn210") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn211() As String
            Get
                Return CType(Me("ButtonColorOn211"),String)
            End Get
            Set
                Me("ButtonColorOn211") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn212() As String
            Get
                Return CType(Me("ButtonColorOn212"),String)
            End Get
            Set
                Me("ButtonColorOn212") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn213() As String
            Get
                Return CType(Me("ButtonColorOn213"),String)
            End Get
            Set
                Me("ButtonColorOn213") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn214() As String
            Get
                Return CType(Me("ButtonColorOn214"),String)
            End Get
            Set
                Me("ButtonColorOn214") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn215() As String
            Get
                Return CType(Me("ButtonColorOn215"),String)
            End Get
            Set
                Me("ButtonColorOn215") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn216() As String
            Get
                Return CType(Me("ButtonColorOn216"),String)
            End Get
            Set
                Me("ButtonColorOn216") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn217() As String
            Get
                Return CType(Me("ButtonColorOn217"),String)
            End Get
            Set
                Me("ButtonColorOn217") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn218() As String
            Get
                Return CType(Me("ButtonColorOn218"),String)
            End Get
            Set
                Me("ButtonColorOn218") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn219() As String
            Get
                Return CType(Me("ButtonColorOn219"),String)
            End Get
            Set
                Me("ButtonColorOn219") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn220() As String
            Get
                Return CType(Me("ButtonColorOn220"),String)
            End Get
            Set
                Me("ButtonColorOn220") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn221() As String
            Get
                Return CType(Me("ButtonColorOn221"),String)
            End Get
            Set
                Me("ButtonColorOn221") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn222() As String
            Get
                Return CType(Me("ButtonColorOn222"),String)
            End Get
            Set
                Me("ButtonColorOn222") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn223() As String
            Get
                Return CType(Me("ButtonColorOn223"),String)
            End Get
            Set
                Me("ButtonColorOn223") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn224() As String
            Get
                Return CType(Me("ButtonColorOn224"),String)
            End Get
            Set
                Me("ButtonColorOn224") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile200() As String
            Get
                Return CType(Me("ButtonFile200"),String)
            End Get
            Set
                Me("ButtonFile200") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile201() As String
            Get
                Return CType(Me("ButtonFile201"),String)
            End Get
            Set
                Me("ButtonFile201") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile202() As String
            Get
                Return CType(Me("ButtonFile202"),String)
            End Get
            Set
                Me("ButtonFile202") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile203() As String
            Get
                Return CType(Me("ButtonFile203"),String)
            End Get
            Set
                Me("ButtonFile203") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile204() As String
            Get
                Return CType(Me("ButtonFile204"),String)
            End Get
            Set
                Me("ButtonFile204") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile205() As String
            Get
                Return CType(Me("ButtonFile205"),String)
            End Get
            Set
                Me("ButtonFile205") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile206() As String
            Get
                Return CType(Me("ButtonFile206"),String)
            End Get
            Set
                Me("ButtonFile206") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile207() As String
            Get
                Return CType(Me("ButtonFile207"),String)
            End Get
            Set
                Me("ButtonFile207") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile208() As String
            Get
                Return CType(Me("ButtonFile208"),String)
            End Get
            Set
                Me("ButtonFile208") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile209() As String
            Get
                Return CType(Me("ButtonFile209"),String)
            End Get
            Set
                Me("ButtonFile209") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile210() As String
            Get
                Return CType(Me("ButtonFile210"),String)
            End Get
            Set
                Me("ButtonFile210") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile211() As String
            Get
                Return CType(Me("ButtonFile211"),String)
            End Get
            Set
                Me("ButtonFile211") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile212() As String
            Get
                Return CType(Me("ButtonFile212"),String)
            End Get
            Set
                Me("ButtonFile212") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile213() As String
            Get
                Return CType(Me("ButtonFile213"),String)
            End Get
            Set
                Me("ButtonFile213") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile214() As String
            Get
                Return CType(Me("ButtonFile214"),String)
            End Get
            Set
                Me("ButtonFile214") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile215() As String
            Get
                Return CType(Me("ButtonFile215"),String)
            End Get
            Set
                Me("ButtonFile215") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile216() As String
            Get
                Return CType(Me("ButtonFile216"),String)
            End Get
            Set
                Me("ButtonFile216") = value
            End Set
        End Property
    End Class
End Namespace
