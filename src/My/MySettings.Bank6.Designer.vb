Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiTextNo5() As String
            Get
                Return CType(Me("ExiTextNo5"),String)
            End Get
            Set
                Me("ExiTextNo5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("128,240,240,0")>  _
        Public Property ColorError() As String
            Get
                Return CType(Me("ColorError"),String)
            End Get
            Set
                Me("ColorError") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1000")>  _
        Public Property IntervalTime() As Integer
            Get
                Return CType(Me("IntervalTime"),Integer)
            End Get
            Set
                Me("IntervalTime") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath600() As String
            Get
                Return CType(Me("ButtonPath600"),String)
            End Get
            Set
                Me("ButtonPath600") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath601() As String
            Get
                Return CType(Me("ButtonPath601"),String)
            End Get
            Set
                Me("ButtonPath601") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath602() As String
            Get
                Return CType(Me("ButtonPath602"),String)
            End Get
            Set
                Me("ButtonPath602") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath603() As String
            Get
                Return CType(Me("ButtonPath603"),String)
            End Get
            Set
                Me("ButtonPath603") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath604() As String
            Get
                Return CType(Me("ButtonPath604"),String)
            End Get
            Set
                Me("ButtonPath604") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath605() As String
            Get
                Return CType(Me("ButtonPath605"),String)
            End Get
            Set
                Me("ButtonPath605") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath606() As String
            Get
                Return CType(Me("ButtonPath606"),String)
            End Get
            Set
                Me("ButtonPath606") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath607() As String
            Get
                Return CType(Me("ButtonPath607"),String)
            End Get
            Set
                Me("ButtonPath607") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath608() As String
            Get
                Return CType(Me("ButtonPath608"),String)
            End Get
            Set
                Me("ButtonPath608") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath609() As String
            Get
                Return CType(Me("ButtonPath609"),String)
            End Get
            Set
                Me("ButtonPath609") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath610() As String
            Get
                Return CType(Me("ButtonPath610"),String)
            End Get
            Set
                Me("ButtonPath610") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath611() As String
            Get
                Return CType(Me("ButtonPath611"),String)
            End Get
            Set
                Me("ButtonPath611") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath612() As String
            Get
                Return CType(Me("ButtonPath612"),String)
            End Get
            Set
                Me("ButtonPath612") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath613() As String
            Get
                Return CType(Me("ButtonPath613"),String)
            End Get
            Set
                Me("ButtonPath613") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath614() As String
            Get
                Return CType(Me("ButtonPath614"),String)
            End Get
            Set
                Me("ButtonPath614") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath615() As String
            Get
                Return CType(Me("ButtonPath615"),String)
            End Get
            Set
                Me("ButtonPath615") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath616() As String
            Get
                Return CType(Me("ButtonPath616"),String)
            End Get
            Set
                Me("ButtonPath616") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath617() As String
            Get
                Return CType(Me("ButtonPath617"),String)
            End Get
            Set
                Me("ButtonPath617") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath618() As String
            Get
                Return CType(Me("ButtonPath618"),String)
            End Get
            Set
                Me("ButtonPath618") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath619() As String
            Get
                Return CType(Me("ButtonPath619"),String)
            End Get
            Set
                Me("ButtonPath619") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath620() As String
            Get
                Return CType(Me("ButtonPath620"),String)
            End Get
            Set
                Me("ButtonPath620") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath621() As String
            Get
                Return CType(Me("ButtonPath621"),String)
            End Get
            Set
                Me("ButtonPath621") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath622() As String
            Get
                Return CType(Me("ButtonPath622"),String)
            End Get
            Set
                Me("ButtonPath622") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath623() As String
            Get
                Return CType(Me("ButtonPath623"),String)
            End Get
            Set
                Me("ButtonPath623") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath624() As String
            Get
                Return CType(Me("ButtonPath624"),String)
            End Get
            Set
                Me("ButtonPath624") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile601() As String
            Get
                Return CType(Me("ButtonFile601"),String)
            End Get
            Set
                Me("ButtonFile601") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile602() As String
            Get
                Return CType(Me("ButtonFile602"),String)
            End Get
            Set
                Me("ButtonFile602") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile603() As String
            Get
                Return CType(Me("ButtonFile603"),String)
            End Get
            Set
                Me("ButtonFile603") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile604() As String
            Get
                Return CType(Me("ButtonFile604"),String)
            End Get
            Set
                Me("ButtonFile604") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile605() As String
            Get
                Return CType(Me("ButtonFile605"),String)
            End Get
            Set
                Me("ButtonFile605") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile606() As String
            Get
                Return CType(Me("ButtonFile606"),String)
            End Get
            Set
                Me("ButtonFile606") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile607() As String
            Get
                Return CType(Me("ButtonFile607"),String)
            End Get
            Set
                Me("ButtonFile607") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile608() As String
            Get
                Return CType(Me("ButtonFile608"),String)
            End Get
            Set
                Me("ButtonFile608") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile609() As String
            Get
                Return CType(Me("ButtonFile609"),String)
            End Get
            Set
                Me("ButtonFile609") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile610() As String
            Get
                Return CType(Me("ButtonFile610"),String)
            End Get
            Set
                Me("ButtonFile610") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile611() As String
            Get
                Return CType(Me("ButtonFile611"),String)
            End Get
            Set
                Me("ButtonFile611") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile612() As String
            Get
                Return CType(Me("ButtonFile612"),String)
            End Get
            Set
                Me("ButtonFile612") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile613() As String
            Get
                Return CType(Me("ButtonFile613"),String)
            End Get
            Set
                Me("ButtonFile613") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile614() As String
            Get
                Return CType(Me("ButtonFile614"),String)
            End Get
            Set
                Me("ButtonFile614") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile615() As String
            Get
                Return CType(Me("ButtonFile615"),String)
            End Get
            Set
                Me("ButtonFile615") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile616() As String
            Get
                Return CType(Me("ButtonFile616"),String)
            End Get
            Set
                Me("ButtonFile616") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile617() As String
            Get
                Return CType(Me("ButtonFile617"),String)
            End Get
            Set
                Me("ButtonFile617") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile618() As String
            Get
                Return CType(Me("ButtonFile618"),String)
            End Get
            Set
                Me("ButtonFile618") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile619() As String
            Get
                Return CType(Me("ButtonFile619"),String)
            End Get
            Set
                Me("ButtonFile619") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile620() As String
            Get
                Return CType(Me("ButtonFile620"),String)
            End Get
            Set
                Me("ButtonFile620") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile621() As String
            Get
                Return CType(Me("ButtonFile621"),String)
            End Get
            Set
                Me("ButtonFile621") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile622() As String
            Get
                Return CType(Me("ButtonFile622"),String)
            End Get
            Set
                Me("ButtonFile622") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile623() As String
            Get
                Return CType(Me("ButtonFile623"),String)
            End Get
            Set
                Me("ButtonFile623") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile624() As String
            Get
                Return CType(Me("ButtonFile624"),String)
            End Get
            Set
                Me("ButtonFile624") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText601() As String
            Get
                Return CType(Me("ButtonText601"),String)
            End Get
            Set
                Me("ButtonText601") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText602() As String
            Get
                Return CType(Me("ButtonText602"),String)
            End Get
            Set
                Me("ButtonText602") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText603() As String
            Get
                Return CType(Me("ButtonText603"),String)
            End Get
            Set
                Me("ButtonText603") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText604() As String
            Get
                Return CType(Me("ButtonText604"),String)
            End Get
            Set
                Me("ButtonText604") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText605() As String
            Get
                Return CType(Me("ButtonText605"),String)
            End Get
            Set
                Me("ButtonText605") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText606() As String
            Get
                Return CType(Me("ButtonText606"),String)
            End Get
            Set
                Me("ButtonText606") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText607() As String
            Get
                Return CType(Me("ButtonText607"),String)
            End Get
            Set
                Me("ButtonText607") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText608() As String
            Get
                Return CType(Me("ButtonText608"),String)
            End Get
            Set
                Me("ButtonText608") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText609() As String
            Get
                Return CType(Me("ButtonText609"),String)
            End Get
            Set
                Me("ButtonText609") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText610() As String
            Get
                Return CType(Me("ButtonText610"),String)
            End Get
            Set
                Me("ButtonText610") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText611() As String
            Get
                Return CType(Me("ButtonText611"),String)
            End Get
            Set
                Me("ButtonText611") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText612() As String
            Get
                Return CType(Me("ButtonText612"),String)
            End Get
            Set
                Me("ButtonText612") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText613() As String
            Get
                Return CType(Me("ButtonText613"),String)
            End Get
            Set
                Me("ButtonText613") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText614() As String
            Get
                Return CType(Me("ButtonText614"),String)
            End Get
            Set
                Me("ButtonText614") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText615() As String
            Get
                Return CType(Me("ButtonText615"),String)
            End Get
            Set
                Me("ButtonText615") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText616() As String
            Get
                Return CType(Me("ButtonText616"),String)
            End Get
            Set
                Me("ButtonText616") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText617() As String
            Get
                Return CType(Me("ButtonText617"),String)
            End Get
            Set
                Me("ButtonText617") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText618() As String
            Get
                Return CType(Me("ButtonText618"),String)
            End Get
            Set
                Me("ButtonText618") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText619() As String
            Get
                Return CType(Me("ButtonText619"),String)
            End Get
            Set
                Me("ButtonText619") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText620() As String
            Get
                Return CType(Me("ButtonText620"),String)
            End Get
            Set
                Me("ButtonText620") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText621() As String
            Get
                Return CType(Me("ButtonText621"),String)
            End Get
            Set
                Me("ButtonText621") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText622() As String
            Get
                Return CType(Me("ButtonText622"),String)
            End Get
            Set
                Me("ButtonText622") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText623() As String
            Get
                Return CType(Me("ButtonText623"),String)
            End Get
            Set
                Me("ButtonText623") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText624() As String
            Get
                Return CType(Me("ButtonText624"),String)
            End Get
            Set
                Me("ButtonText624") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage601() As String
            Get
                Return CType(Me("ButtonImage601"),String)
            End Get
            Set
                Me("ButtonImage601") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage602() As String
            Get
                Return CType(Me("ButtonImage602"),String)
            End Get
            Set
                Me("ButtonImage602") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage603() As String
            Get
                Return CType(Me("ButtonImage603"),String)
            End Get
            Set
                Me("ButtonImage603") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage604() As String
            Get
                Return CType(Me("ButtonImage604"),String)
            End Get
            Set
                Me("ButtonImage604") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage605() As String
            Get
                Return CType(Me("ButtonImage605"),String)
            End Get
            Set
                Me("ButtonImage605") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage606() As String
            Get
                Return CType(Me("ButtonImage606"),String)
            End Get
            Set
                Me("ButtonImage606") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage607() As String
            Get
                Return CType(Me("ButtonImage607"),String)
            End Get
            Set
                Me("ButtonImage607") = value
            End Set
        End Property
    End Class
End Namespace
