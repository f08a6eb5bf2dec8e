Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff712() As String
            Get
                Return CType(Me("ButtonColorOff712"),String)
            End Get
            Set
                Me("ButtonColorOff712") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff713() As String
            Get
                Return CType(Me("ButtonColorOff713"),String)
            End Get
            Set
                Me("ButtonColorOff713") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff714() As String
            Get
                Return CType(Me("ButtonColorOff714"),String)
            End Get
            Set
                Me("ButtonColorOff714") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff715() As String
            Get
                Return CType(Me("ButtonColorOff715"),String)
            End Get
            Set
                Me("ButtonColorOff715") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff716() As String
            Get
                Return CType(Me("ButtonColorOff716"),String)
            End Get
            Set
                Me("ButtonColorOff716") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff717() As String
            Get
                Return CType(Me("ButtonColorOff717"),String)
            End Get
            Set
                Me("ButtonColorOff717") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff718() As String
            Get
                Return CType(Me("ButtonColorOff718"),String)
            End Get
            Set
                Me("ButtonColorOff718") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff719() As String
            Get
                Return CType(Me("ButtonColorOff719"),String)
            End Get
            Set
                Me("ButtonColorOff719") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff720() As String
            Get
                Return CType(Me("ButtonColorOff720"),String)
            End Get
            Set
                Me("ButtonColorOff720") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff721() As String
            Get
                Return CType(Me("ButtonColorOff721"),String)
            End Get
            Set
                Me("ButtonColorOff721") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff722() As String
            Get
                Return CType(Me("ButtonColorOff722"),String)
            End Get
            Set
                Me("ButtonColorOff722") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff723() As String
            Get
                Return CType(Me("ButtonColorOff723"),String)
            End Get
            Set
                Me("ButtonColorOff723") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff724() As String
            Get
                Return CType(Me("ButtonColorOff724"),String)
            End Get
            Set
                Me("ButtonColorOff724") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath801() As String
            Get
                Return CType(Me("ButtonPath801"),String)
            End Get
            Set
                Me("ButtonPath801") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath802() As String
            Get
                Return CType(Me("ButtonPath802"),String)
            End Get
            Set
                Me("ButtonPath802") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath803() As String
            Get
                Return CType(Me("ButtonPath803"),String)
            End Get
            Set
                Me("ButtonPath803") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath804() As String
            Get
                Return CType(Me("ButtonPath804"),String)
            End Get
            Set
                Me("ButtonPath804") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath805() As String
            Get
                Return CType(Me("ButtonPath805"),String)
            End Get
            Set
                Me("ButtonPath805") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath806() As String
            Get
                Return CType(Me("ButtonPath806"),String)
            End Get
            Set
                Me("ButtonPath806") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath807() As String
            Get
                Return CType(Me("ButtonPath807"),String)
            End Get
            Set
                Me("ButtonPath807") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath808() As String
            Get
                Return CType(Me("ButtonPath808"),String)
            End Get
            Set
                Me("ButtonPath808") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath809() As String
            Get
                Return CType(Me("ButtonPath809"),String)
            End Get
            Set
                Me("ButtonPath809") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath810() As String
            Get
                Return CType(Me("ButtonPath810"),String)
            End Get
            Set
                Me("ButtonPath810") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath811() As String
            Get
                Return CType(Me("ButtonPath811"),String)
            End Get
            Set
                Me("ButtonPath811") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath812() As String
            Get
                Return CType(Me("ButtonPath812"),String)
            End Get
            Set
                Me("ButtonPath812") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath813() As String
            Get
                Return CType(Me("ButtonPath813"),String)
            End Get
            Set
                Me("ButtonPath813") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath814() As String
            Get
                Return CType(Me("ButtonPath814"),String)
            End Get
            Set
                Me("ButtonPath814") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath815() As String
            Get
                Return CType(Me("ButtonPath815"),String)
            End Get
            Set
                Me("ButtonPath815") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath816() As String
            Get
                Return CType(Me("ButtonPath816"),String)
            End Get
            Set
                Me("ButtonPath816") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath817() As String
            Get
                Return CType(Me("ButtonPath817"),String)
            End Get
            Set
                Me("ButtonPath817") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath818() As String
            Get
                Return CType(Me("ButtonPath818"),String)
            End Get
            Set
                Me("ButtonPath818") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath819() As String
            Get
                Return CType(Me("ButtonPath819"),String)
            End Get
            Set
                Me("ButtonPath819") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath820() As String
            Get
                Return CType(Me("ButtonPath820"),String)
            End Get
            Set
                Me("ButtonPath820") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath821() As String
            Get
                Return CType(Me("ButtonPath821"),String)
            End Get
            Set
                Me("ButtonPath821") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath822() As String
            Get
                Return CType(Me("ButtonPath822"),String)
            End Get
            Set
                Me("ButtonPath822") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath823() As String
            Get
                Return CType(Me("ButtonPath823"),String)
            End Get
            Set
                Me("ButtonPath823") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath824() As String
            Get
                Return CType(Me("ButtonPath824"),String)
            End Get
            Set
                Me("ButtonPath824") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile801() As String
            Get
                Return CType(Me("ButtonFile801"),String)
            End Get
            Set
                Me("ButtonFile801") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile802() As String
            Get
                Return CType(Me("ButtonFile802"),String)
            End Get
            Set
                Me("ButtonFile802") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile803() As String
            Get
                Return CType(Me("ButtonFile803"),String)
            End Get
            Set
                Me("ButtonFile803") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile804() As String
            Get
                Return CType(Me("ButtonFile804"),String)
            End Get
            Set
                Me("ButtonFile804") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile805() As String
            Get
                Return CType(Me("ButtonFile805"),String)
            End Get
            Set
                Me("ButtonFile805") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile806() As String
            Get
                Return CType(Me("ButtonFile806"),String)
            End Get
            Set
                Me("ButtonFile806") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile807() As String
            Get
                Return CType(Me("ButtonFile807"),String)
            End Get
            Set
                Me("ButtonFile807") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile808() As String
            Get
                Return CType(Me("ButtonFile808"),String)
            End Get
            Set
                Me("ButtonFile808") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile809() As String
            Get
                Return CType(Me("ButtonFile809"),String)
            End Get
            Set
                Me("ButtonFile809") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile810() As String
            Get
                Return CType(Me("ButtonFile810"),String)
            End Get
            Set
                Me("ButtonFile810") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile811() As String
            Get
                Return CType(Me("ButtonFile811"),String)
            End Get
            Set
                Me("ButtonFile811") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile812() As String
            Get
                Return CType(Me("ButtonFile812"),String)
            End Get
            Set
                Me("ButtonFile812") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile813() As String
            Get
                Return CType(Me("ButtonFile813"),String)
            End Get
            Set
                Me("ButtonFile813") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile814() As String
            Get
                Return CType(Me("ButtonFile814"),String)
            End Get
            Set
                Me("ButtonFile814") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile815() As String
            Get
                Return CType(Me("ButtonFile815"),String)
            End Get
            Set
                Me("ButtonFile815") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile816() As String
            Get
                Return CType(Me("ButtonFile816"),String)
            End Get
            Set
                Me("ButtonFile816") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile817() As String
            Get
                Return CType(Me("ButtonFile817"),String)
            End Get
            Set
                Me("ButtonFile817") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile818() As String
            Get
                Return CType(Me("ButtonFile818"),String)
            End Get
            Set
                Me("ButtonFile818") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile819() As String
            Get
                Return CType(Me("ButtonFile819"),String)
            End Get
            Set
                Me("ButtonFile819") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile820() As String
            Get
                Return CType(Me("ButtonFile820"),String)
            End Get
            Set
                Me("ButtonFile820") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile821() As String
            Get
                Return CType(Me("ButtonFile821"),String)
            End Get
            Set
                Me("ButtonFile821") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile822() As String
            Get
                Return CType(Me("ButtonFile822"),String)
            End Get
            Set
                Me("ButtonFile822") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile823() As String
            Get
                Return CType(Me("ButtonFile823"),String)
            End Get
            Set
                Me("ButtonFile823") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile824() As String
            Get
                Return CType(Me("ButtonFile824"),String)
            End Get
            Set
                Me("ButtonFile824") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText801() As String
            Get
                Return CType(Me("ButtonText801"),String)
            End Get
            Set
                Me("ButtonText801") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText802() As String
            Get
                Return CType(Me("ButtonText802"),String)
            End Get
            Set
                Me("ButtonText802") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText803() As String
            Get
                Return CType(Me("ButtonText803"),String)
            End Get
            Set
                Me("ButtonText803") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText804() As String
            Get
                Return CType(Me("ButtonText804"),String)
            End Get
            Set
                Me("ButtonText804") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText805() As String
            Get
                Return CType(Me("ButtonText805"),String)
            End Get
            Set
                Me("ButtonText805") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText806() As String
            Get
                Return CType(Me("ButtonText806"),String)
            End Get
            Set
                Me("ButtonText806") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText807() As String
            Get
                Return CType(Me("ButtonText807"),String)
            End Get
            Set
                Me("ButtonText807") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText808() As String
            Get
                Return CType(Me("ButtonText808"),String)
            End Get
            Set
                Me("ButtonText808") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText809() As String
            Get
                Return CType(Me("ButtonText809"),String)
            End Get
            Set
                Me("ButtonText809") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText810() As String
            Get
                Return CType(Me("ButtonText810"),String)
            End Get
            Set
                Me("ButtonText810") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText811() As String
            Get
                Return CType(Me("ButtonText811"),String)
            End Get
            Set
                Me("ButtonText811") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText812() As String
            Get
                Return CType(Me("ButtonText812"),String)
            End Get
            Set
                Me("ButtonText812") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText813() As String
            Get
                Return CType(Me("ButtonText813"),String)
            End Get
            Set
                Me("ButtonText813") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText814() As String
            Get
                Return CType(Me("ButtonText814"),String)
            End Get
            Set
                Me("ButtonText814") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText815() As String
            Get
                Return CType(Me("ButtonText815"),String)
            End Get
            Set
                Me("ButtonText815") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText816() As String
            Get
                Return CType(Me("ButtonText816"),String)
            End Get
            Set
                Me("ButtonText816") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText817() As String
            Get
                Return CType(Me("ButtonText817"),String)
            End Get
            Set
                Me("ButtonText817") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText818() As String
            Get
                Return CType(Me("ButtonText818"),String)
            End Get
            Set
                Me("ButtonText818") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText819() As String
            Get
                Return CType(Me("ButtonText819"),String)
            End Get
            Set
                Me("ButtonText819") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText820() As String
            Get
                Return CType(Me("ButtonText820"),String)
            End Get
            Set
                Me("ButtonText820") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText821() As String
            Get
                Return CType(Me("ButtonText821"),String)
            End Get
            Set
                Me("ButtonText821") = value
            End Set
        End Property
    End Class
End Namespace
