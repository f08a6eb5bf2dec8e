Namespace My
    
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile217() As String
            Get
                Return CType(Me("ButtonFile217"),String)
            End Get
            Set
                Me("ButtonFile217") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile218() As String
            Get
                Return CType(Me("ButtonFile218"),String)
            End Get
            Set
                Me("ButtonFile218") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile219() As String
            Get
                Return CType(Me("ButtonFile219"),String)
            End Get
            Set
                Me("ButtonFile219") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile220() As String
            Get
                Return CType(Me("ButtonFile220"),String)
            End Get
            Set
                Me("ButtonFile220") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile221() As String
            Get
                Return CType(Me("ButtonFile221"),String)
            End Get
            Set
                Me("ButtonFile221") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile222() As String
            Get
                Return CType(Me("ButtonFile222"),String)
            End Get
            Set
                Me("ButtonFile222") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile223() As String
            Get
                Return CType(Me("ButtonFile223"),String)
            End Get
            Set
                Me("ButtonFile223") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile224() As String
            Get
                Return CType(Me("ButtonFile224"),String)
            End Get
            Set
                Me("ButtonFile224") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage200() As String
            Get
                Return CType(Me("ButtonImage200"),String)
            End Get
            Set
                Me("ButtonImage200") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage201() As String
            Get
                Return CType(Me("ButtonImage201"),String)
            End Get
            Set
                Me("ButtonImage201") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage202() As String
            Get
                Return CType(Me("ButtonImage202"),String)
            End Get
            Set
                Me("ButtonImage202") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage203() As String
            Get
                Return CType(Me("ButtonImage203"),String)
            End Get
            Set
                Me("ButtonImage203") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage204() As String
            Get
                Return CType(Me("ButtonImage204"),String)
            End Get
            Set
                Me("ButtonImage204") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage205() As String
            Get
                Return CType(Me("ButtonImage205"),String)
            End Get
            Set
                Me("ButtonImage205") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage206() As String
            Get
                Return CType(Me("ButtonImage206"),String)
            End Get
            Set
                Me("ButtonImage206") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage207() As String
            Get
                Return CType(Me("ButtonImage207"),String)
            End Get
            Set
                Me("ButtonImage207") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage208() As String
            Get
                Return CType(Me("ButtonImage208"),String)
            End Get
            Set
                Me("ButtonImage208") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage209() As String
            Get
                Return CType(Me("ButtonImage209"),String)
            End Get
            Set
                Me("ButtonImage209") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage210() As String
            Get
                Return CType(Me("ButtonImage210"),String)
            End Get
            Set
                Me("ButtonImage210") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage211() As String
            Get
                Return CType(Me("ButtonImage211"),String)
            End Get
            Set
                Me("ButtonImage211") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage212() As String
            Get
                Return CType(Me("ButtonImage212"),String)
            End Get
            Set
                Me("ButtonImage212") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage213() As String
            Get
                Return CType(Me("ButtonImage213"),String)
            End Get
            Set
                Me("ButtonImage213") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage214() As String
            Get
                Return CType(Me("ButtonImage214"),String)
            End Get
            Set
                Me("ButtonImage214") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage215() As String
            Get
                Return CType(Me("ButtonImage215"),String)
            End Get
            Set
                Me("ButtonImage215") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage216() As String
            Get
                Return CType(Me("ButtonImage216"),String)
            End Get
            Set
                Me("ButtonImage216") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage217() As String
            Get
                Return CType(Me("ButtonImage217"),String)
            End Get
            Set
                Me("ButtonImage217") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage218() As String
            Get
                Return CType(Me("ButtonImage218"),String)
            End Get
            Set
                Me("ButtonImage218") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage219() As String
            Get
                Return CType(Me("ButtonImage219"),String)
            End Get
            Set
                Me("ButtonImage219") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage220() As String
            Get
                Return CType(Me("ButtonImage220"),String)
            End Get
            Set
                Me("ButtonImage220") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage221() As String
            Get
                Return CType(Me("ButtonImage221"),String)
            End Get
            Set
                Me("ButtonImage221") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage222() As String
            Get
                Return CType(Me("ButtonImage222"),String)
            End Get
            Set
                Me("ButtonImage222") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage223() As String
            Get
                Return CType(Me("ButtonImage223"),String)
            End Get
            Set
                Me("ButtonImage223") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage224() As String
            Get
                Return CType(Me("ButtonImage224"),String)
            End Get
            Set
                Me("ButtonImage224") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter200() As String
            Get
                Return CType(Me("ButtonParameter200"),String)
            End Get
            Set
                Me("ButtonParameter200") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter201() As String
            Get
                Return CType(Me("ButtonParameter201"),String)
            End Get
            Set
                Me("ButtonParameter201") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter202() As String
            Get
                Return CType(Me("ButtonParameter202"),String)
            End Get
            Set
                Me("ButtonParameter202") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter203() As String
            Get
                Return CType(Me("ButtonParameter203"),String)
            End Get
            Set
                Me("ButtonParameter203") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter204() As String
            Get
                Return CType(Me("ButtonParameter204"),String)
            End Get
            Set
                Me("ButtonParameter204") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter205() As String
            Get
                Return CType(Me("ButtonParameter205"),String)
            End Get
            Set
                Me("ButtonParameter205") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter206() As String
            Get
                Return CType(Me("ButtonParameter206"),String)
            End Get
            Set
                Me("ButtonParameter206") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter207() As String
            Get
                Return CType(Me("ButtonParameter207"),String)
            End Get
            Set
                Me("ButtonParameter207") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter208() As String
            Get
                Return CType(Me("ButtonParameter208"),String)
            End Get
            Set
                Me("ButtonParameter208") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter209() As String
            Get
                Return CType(Me("ButtonParameter209"),String)
            End Get
            Set
                Me("ButtonParameter209") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter210() As String
            Get
                Return CType(Me("ButtonParameter210"),String)
            End Get
            Set
                Me("ButtonParameter210") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter211() As String
            Get
                Return CType(Me("ButtonParameter211"),String)
            End Get
            Set
                Me("ButtonParameter211") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter212() As String
            Get
                Return CType(Me("ButtonParameter212"),String)
            End Get
            Set
                Me("ButtonParameter212") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter213() As String
            Get
                Return CType(Me("ButtonParameter213"),String)
            End Get
            Set
                Me("ButtonParameter213") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter214() As String
            Get
                Return CType(Me("ButtonParameter214"),String)
            End Get
            Set
                Me("ButtonParameter214") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter215() As String
            Get
                Return CType(Me("ButtonParameter215"),String)
            End Get
            Set
                Me("ButtonParameter215") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter216() As String
            Get
                Return CType(Me("ButtonParameter216"),String)
            End Get
            Set
                Me("ButtonParameter216") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter217() As String
            Get
                Return CType(Me("ButtonParameter217"),String)
            End Get
            Set
                Me("ButtonParameter217") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter218() As String
            Get
                Return CType(Me("ButtonParameter218"),String)
            End Get
            Set
                Me("ButtonParameter218") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter219() As String
            Get
                Return CType(Me("ButtonParameter219"),String)
            End Get
            Set
                Me("ButtonParameter219") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter220() As String
            Get
                Return CType(Me("ButtonParameter220"),String)
            End Get
            Set
                Me("ButtonParameter220") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter221() As String
            Get
                Return CType(Me("ButtonParameter221"),String)
            End Get
            Set
                Me("ButtonParameter221") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter222() As String
            Get
                Return CType(Me("ButtonParameter222"),String)
            End Get
            Set
                Me("ButtonParameter222") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter223() As String
            Get
                Return CType(Me("ButtonParameter223"),String)
            End Get
            Set
                Me("ButtonParameter223") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter224() As String
            Get
                Return CType(Me("ButtonParameter224"),String)
            End Get
            Set
                Me("ButtonParameter224") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath200() As String
            Get
                Return CType(Me("ButtonPath200"),String)
            End Get
            Set
                Me("ButtonPath200") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath201() As String
            Get
                Return CType(Me("ButtonPath201"),String)
            End Get
            Set
                Me("ButtonPath201") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath202() As String
            Get
                Return CType(Me("ButtonPath202"),String)
            End Get
            Set
                Me("ButtonPath202") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath203() As String
            Get
                Return CType(Me("ButtonPath203"),String)
            End Get
            Set
                Me("ButtonPath203") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath204() As String
            Get
                Return CType(Me("ButtonPath204"),String)
            End Get
            Set
                Me("ButtonPath204") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath205() As String
            Get
                Return CType(Me("ButtonPath205"),String)
            End Get
            Set
                Me("ButtonPath205") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath206() As String
            Get
                Return CType(Me("ButtonPath206"),String)
            End Get
            Set
                Me("ButtonPath206") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath207() As String
            Get
                Return CType(Me("ButtonPath207"),String)
            End Get
            Set
                Me("ButtonPath207") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath208() As String
            Get
                Return CType(Me("ButtonPath208"),String)
            End Get
            Set
                Me("ButtonPath208") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath209() As String
            Get
                Return CType(Me("ButtonPath209"),String)
            End Get
            Set
                Me("ButtonPath209") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath210() As String
            Get
                Return CType(Me("ButtonPath210"),String)
            End Get
            Set
                Me("ButtonPath210") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath211() As String
            Get
                Return CType(Me("ButtonPath211"),String)
            End Get
            Set
                Me("ButtonPath211") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath212() As String
            Get
                Return CType(Me("ButtonPath212"),String)
            End Get
            Set
                Me("ButtonPath212") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath213() As String
            Get
                Return CType(Me("ButtonPath213"),String)
            End Get
            Set
                Me("ButtonPath213") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath214() As String
            Get
                Return CType(Me("ButtonPath214"),String)
            End Get
            Set
                Me("ButtonPath214") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath215() As String
            Get
                Return CType(Me("ButtonPath215"),String)
            End Get
            Set
                Me("ButtonPath215") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath216() As String
            Get
                Return CType(Me("ButtonPath216"),String)
            End Get
            Set
                Me("ButtonPath216") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath217() As String
            Get
                Return CType(Me("ButtonPath217"),String)
            End Get
            Set
                Me("ButtonPath217") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath218() As String
            Get
                Return CType(Me("ButtonPath218"),String)
            End Get
            Set
                Me("ButtonPath218") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath219() As String
            Get
                Return CType(Me("ButtonPath219"),String)
            End Get
            Set
                Me("ButtonPath219") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath220() As String
            Get
                Return CType(Me("ButtonPath220"),String)
            End Get
            Set
                Me("ButtonPath220") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath221() As String
            Get
                Return CType(Me("ButtonPath221"),String)
            End Get
            Set
                Me("ButtonPath221") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath222() As String
            Get
                Return CType(Me("ButtonPath222"),String)
            End Get
            Set
                Me("ButtonPath222") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath223() As String
            Get
                Return CType(Me("ButtonPath223"),String)
            End Get
            Set
                Me("ButtonPath223") = value
            End Set
        End Property
        
    End Class
End Namespace
