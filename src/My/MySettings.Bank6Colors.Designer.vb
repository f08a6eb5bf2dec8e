Namespace My
    
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage608() As String
            Get
                Return CType(Me("ButtonImage608"),String)
            End Get
            Set
                Me("ButtonImage608") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage609() As String
            Get
                Return CType(Me("ButtonImage609"),String)
            End Get
            Set
                Me("ButtonImage609") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage610() As String
            Get
                Return CType(Me("ButtonImage610"),String)
            End Get
            Set
                Me("ButtonImage610") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage611() As String
            Get
                Return CType(Me("ButtonImage611"),String)
            End Get
            Set
                Me("ButtonImage611") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage612() As String
            Get
                Return CType(Me("ButtonImage612"),String)
            End Get
            Set
                Me("ButtonImage612") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage613() As String
            Get
                Return CType(Me("ButtonImage613"),String)
            End Get
            Set
                Me("ButtonImage613") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage614() As String
            Get
                Return CType(Me("ButtonImage614"),String)
            End Get
            Set
                Me("ButtonImage614") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage615() As String
            Get
                Return CType(Me("ButtonImage615"),String)
            End Get
            Set
                Me("ButtonImage615") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage616() As String
            Get
                Return CType(Me("ButtonImage616"),String)
            End Get
            Set
                Me("ButtonImage616") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage617() As String
            Get
                Return CType(Me("ButtonImage617"),String)
            End Get
            Set
                Me("ButtonImage617") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage618() As String
            Get
                Return CType(Me("ButtonImage618"),String)
            End Get
            Set
                Me("ButtonImage618") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage619() As String
            Get
                Return CType(Me("ButtonImage619"),String)
            End Get
            Set
                Me("ButtonImage619") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage620() As String
            Get
                Return CType(Me("ButtonImage620"),String)
            End Get
            Set
                Me("ButtonImage620") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage621() As String
            Get
                Return CType(Me("ButtonImage621"),String)
            End Get
            Set
                Me("ButtonImage621") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage622() As String
            Get
                Return CType(Me("ButtonImage622"),String)
            End Get
            Set
                Me("ButtonImage622") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage623() As String
            Get
                Return CType(Me("ButtonImage623"),String)
            End Get
            Set
                Me("ButtonImage623") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage624() As String
            Get
                Return CType(Me("ButtonImage624"),String)
            End Get
            Set
                Me("ButtonImage624") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter601() As String
            Get
                Return CType(Me("ButtonParameter601"),String)
            End Get
            Set
                Me("ButtonParameter601") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter602() As String
            Get
                Return CType(Me("ButtonParameter602"),String)
            End Get
            Set
                Me("ButtonParameter602") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter603() As String
            Get
                Return CType(Me("ButtonParameter603"),String)
            End Get
            Set
                Me("ButtonParameter603") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter604() As String
            Get
                Return CType(Me("ButtonParameter604"),String)
            End Get
            Set
                Me("ButtonParameter604") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter605() As String
            Get
                Return CType(Me("ButtonParameter605"),String)
            End Get
            Set
                Me("ButtonParameter605") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter606() As String
            Get
                Return CType(Me("ButtonParameter606"),String)
            End Get
            Set
                Me("ButtonParameter606") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter607() As String
            Get
                Return CType(Me("ButtonParameter607"),String)
            End Get
            Set
                Me("ButtonParameter607") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter608() As String
            Get
                Return CType(Me("ButtonParameter608"),String)
            End Get
            Set
                Me("ButtonParameter608") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter609() As String
            Get
                Return CType(Me("ButtonParameter609"),String)
            End Get
            Set
                Me("ButtonParameter609") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter610() As String
            Get
                Return CType(Me("ButtonParameter610"),String)
            End Get
            Set
                Me("ButtonParameter610") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter611() As String
            Get
                Return CType(Me("ButtonParameter611"),String)
            End Get
            Set
                Me("ButtonParameter611") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter612() As String
            Get
                Return CType(Me("ButtonParameter612"),String)
            End Get
            Set
                Me("ButtonParameter612") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter613() As String
            Get
                Return CType(Me("ButtonParameter613"),String)
            End Get
            Set
                Me("ButtonParameter613") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter614() As String
            Get
                Return CType(Me("ButtonParameter614"),String)
            End Get
            Set
                Me("ButtonParameter614") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter615() As String
            Get
                Return CType(Me("ButtonParameter615"),String)
            End Get
            Set
                Me("ButtonParameter615") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter616() As String
            Get
                Return CType(Me("ButtonParameter616"),String)
            End Get
            Set
                Me("ButtonParameter616") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter617() As String
            Get
                Return CType(Me("ButtonParameter617"),String)
            End Get
            Set
                Me("ButtonParameter617") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter618() As String
            Get
                Return CType(Me("ButtonParameter618"),String)
            End Get
            Set
                Me("ButtonParameter618") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter619() As String
            Get
                Return CType(Me("ButtonParameter619"),String)
            End Get
            Set
                Me("ButtonParameter619") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter620() As String
            Get
                Return CType(Me("ButtonParameter620"),String)
            End Get
            Set
                Me("ButtonParameter620") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter621() As String
            Get
                Return CType(Me("ButtonParameter621"),String)
            End Get
            Set
                Me("ButtonParameter621") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter622() As String
            Get
                Return CType(Me("ButtonParameter622"),String)
            End Get
            Set
                Me("ButtonParameter622") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter623() As String
            Get
                Return CType(Me("ButtonParameter623"),String)
            End Get
            Set
                Me("ButtonParameter623") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter624() As String
            Get
                Return CType(Me("ButtonParameter624"),String)
            End Get
            Set
                Me("ButtonParameter624") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn601() As String
            Get
                Return CType(Me("ButtonColorOn601"),String)
            End Get
            Set
                Me("ButtonColorOn601") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn602() As String
            Get
                Return CType(Me("ButtonColorOn602"),String)
            End Get
            Set
                Me("ButtonColorOn602") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn603() As String
            Get
                Return CType(Me("ButtonColorOn603"),String)
            End Get
            Set
                Me("ButtonColorOn603") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn604() As String
            Get
                Return CType(Me("ButtonColorOn604"),String)
            End Get
            Set
                Me("ButtonColorOn604") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn605() As String
            Get
                Return CType(Me("ButtonColorOn605"),String)
            End Get
            Set
                Me("ButtonColorOn605") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn606() As String
            Get
                Return CType(Me("ButtonColorOn606"),String)
            End Get
            Set
                Me("ButtonColorOn606") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn607() As String
            Get
                Return CType(Me("ButtonColorOn607"),String)
            End Get
            Set
                Me("ButtonColorOn607") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn608() As String
            Get
                Return CType(Me("ButtonColorOn608"),String)
            End Get
            Set
                Me("ButtonColorOn608") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn609() As String
            Get
                Return CType(Me("ButtonColorOn609"),String)
            End Get
            Set
                Me("ButtonColorOn609") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn610() As String
            Get
                Return CType(Me("ButtonColorOn610"),String)
            End Get
            Set
                Me("ButtonColorOn610") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn611() As String
            Get
                Return CType(Me("ButtonColorOn611"),String)
            End Get
            Set
                Me("ButtonColorOn611") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn612() As String
            Get
                Return CType(Me("ButtonColorOn612"),String)
            End Get
            Set
                Me("ButtonColorOn612") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn613() As String
            Get
                Return CType(Me("ButtonColorOn613"),String)
            End Get
            Set
                Me("ButtonColorOn613") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn614() As String
            Get
                Return CType(Me("ButtonColorOn614"),String)
            End Get
            Set
                Me("ButtonColorOn614") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn615() As String
            Get
                Return CType(Me("ButtonColorOn615"),String)
            End Get
            Set
                Me("ButtonColorOn615") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn616() As String
            Get
                Return CType(Me("ButtonColorOn616"),String)
            End Get
            Set
                Me("ButtonColorOn616") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn617() As String
            Get
                Return CType(Me("ButtonColorOn617"),String)
            End Get
            Set
                Me("ButtonColorOn617") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn618() As String
            Get
                Return CType(Me("ButtonColorOn618"),String)
            End Get
            Set
                Me("ButtonColorOn618") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn619() As String
            Get
                Return CType(Me("ButtonColorOn619"),String)
            End Get
            Set
                Me("ButtonColorOn619") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn620() As String
            Get
                Return CType(Me("ButtonColorOn620"),String)
            End Get
            Set
                Me("ButtonColorOn620") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn621() As String
            Get
                Return CType(Me("ButtonColorOn621"),String)
            End Get
            Set
                Me("ButtonColorOn621") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn622() As String
            Get
                Return CType(Me("ButtonColorOn622"),String)
            End Get
            Set
                Me("ButtonColorOn622") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn623() As String
            Get
                Return CType(Me("ButtonColorOn623"),String)
            End Get
            Set
                Me("ButtonColorOn623") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn624() As String
            Get
                Return CType(Me("ButtonColorOn624"),String)
            End Get
            Set
                Me("ButtonColorOn624") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff601() As String
            Get
                Return CType(Me("ButtonColorOff601"),String)
            End Get
            Set
                Me("ButtonColorOff601") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff602() As String
            Get
                Return CType(Me("ButtonColorOff602"),String)
            End Get
            Set
                Me("ButtonColorOff602") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff603() As String
            Get
                Return CType(Me("ButtonColorOff603"),String)
            End Get
            Set
                Me("ButtonColorOff603") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff604() As String
            Get
                Return CType(Me("ButtonColorOff604"),String)
            End Get
            Set
                Me("ButtonColorOff604") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff605() As String
            Get
                Return CType(Me("ButtonColorOff605"),String)
            End Get
            Set
                Me("ButtonColorOff605") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff606() As String
            Get
                Return CType(Me("ButtonColorOff606"),String)
            End Get
            Set
                Me("ButtonColorOff606") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff607() As String
            Get
                Return CType(Me("ButtonColorOff607"),String)
            End Get
            Set
                Me("ButtonColorOff607") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff608() As String
            Get
                Return CType(Me("ButtonColorOff608"),String)
            End Get
            Set
                Me("ButtonColorOff608") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff609() As String
            Get
                Return CType(Me("ButtonColorOff609"),String)
            End Get
            Set
                Me("ButtonColorOff609") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff610() As String
            Get
                Return CType(Me("ButtonColorOff610"),String)
            End Get
            Set
                Me("ButtonColorOff610") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff611() As String
            Get
                Return CType(Me("ButtonColorOff611"),String)
            End Get
            Set
                Me("ButtonColorOff611") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff612() As String
            Get
                Return CType(Me("ButtonColorOff612"),String)
            End Get
            Set
                Me("ButtonColorOff612") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff613() As String
            Get
                Return CType(Me("ButtonColorOff613"),String)
            End Get
            Set
                Me("ButtonColorOff613") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff614() As String
            Get
                Return CType(Me("ButtonColorOff614"),String)
            End Get
            Set
                Me("ButtonColorOff614") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff615() As String
            Get
                Return CType(Me("ButtonColorOff615"),String)
            End Get
            Set
                Me("ButtonColorOff615") = value
            End Set
        End Property
    End Class
End Namespace
