Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText822() As String
            Get
                Return CType(Me("ButtonText822"),String)
            End Get
            Set
                Me("ButtonText822") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText823() As String
            Get
                Return CType(Me("ButtonText823"),String)
            End Get
            Set
                Me("ButtonText823") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText824() As String
            Get
                Return CType(Me("ButtonText824"),String)
            End Get
            Set
                Me("ButtonText824") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage801() As String
            Get
                Return CType(Me("ButtonImage801"),String)
            End Get
            Set
                Me("ButtonImage801") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage802() As String
            Get
                Return CType(Me("ButtonImage802"),String)
            End Get
            Set
                Me("ButtonImage802") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage803() As String
            Get
                Return CType(Me("ButtonImage803"),String)
            End Get
            Set
                Me("ButtonImage803") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage804() As String
            Get
                Return CType(Me("ButtonImage804"),String)
            End Get
            Set
                Me("ButtonImage804") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage805() As String
            Get
                Return CType(Me("ButtonImage805"),String)
            End Get
            Set
                Me("ButtonImage805") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage806() As String
            Get
                Return CType(Me("ButtonImage806"),String)
            End Get
            Set
                Me("ButtonImage806") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage807() As String
            Get
                Return CType(Me("ButtonImage807"),String)
            End Get
            Set
                Me("ButtonImage807") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage808() As String
            Get
                Return CType(Me("ButtonImage808"),String)
            End Get
            Set
                Me("ButtonImage808") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage809() As String
            Get
                Return CType(Me("ButtonImage809"),String)
            End Get
            Set
                Me("ButtonImage809") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage810() As String
            Get
                Return CType(Me("ButtonImage810"),String)
            End Get
            Set
                Me("ButtonImage810") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage811() As String
            Get
                Return CType(Me("ButtonImage811"),String)
            End Get
            Set
                Me("ButtonImage811") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage812() As String
            Get
                Return CType(Me("ButtonImage812"),String)
            End Get
            Set
                Me("ButtonImage812") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage813() As String
            Get
                Return CType(Me("ButtonImage813"),String)
            End Get
            Set
                Me("ButtonImage813") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage814() As String
            Get
                Return CType(Me("ButtonImage814"),String)
            End Get
            Set
                Me("ButtonImage814") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage815() As String
            Get
                Return CType(Me("ButtonImage815"),String)
            End Get
            Set
                Me("ButtonImage815") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage816() As String
            Get
                Return CType(Me("ButtonImage816"),String)
            End Get
            Set
                Me("ButtonImage816") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage817() As String
            Get
                Return CType(Me("ButtonImage817"),String)
            End Get
            Set
                Me("ButtonImage817") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage818() As String
            Get
                Return CType(Me("ButtonImage818"),String)
            End Get
            Set
                Me("ButtonImage818") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage819() As String
            Get
                Return CType(Me("ButtonImage819"),String)
            End Get
            Set
                Me("ButtonImage819") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage820() As String
            Get
                Return CType(Me("ButtonImage820"),String)
            End Get
            Set
                Me("ButtonImage820") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage821() As String
            Get
                Return CType(Me("ButtonImage821"),String)
            End Get
            Set
                Me("ButtonImage821") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage822() As String
            Get
                Return CType(Me("ButtonImage822"),String)
            End Get
            Set
                Me("ButtonImage822") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage823() As String
            Get
                Return CType(Me("ButtonImage823"),String)
            End Get
            Set
                Me("ButtonImage823") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage824() As String
            Get
                Return CType(Me("ButtonImage824"),String)
            End Get
            Set
                Me("ButtonImage824") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter801() As String
            Get
                Return CType(Me("ButtonParameter801"),String)
            End Get
            Set
                Me("ButtonParameter801") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter802() As String
            Get
                Return CType(Me("ButtonParameter802"),String)
            End Get
            Set
                Me("ButtonParameter802") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter803() As String
            Get
                Return CType(Me("ButtonParameter803"),String)
            End Get
            Set
                Me("ButtonParameter803") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter804() As String
            Get
                Return CType(Me("ButtonParameter804"),String)
            End Get
            Set
                Me("ButtonParameter804") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter805() As String
            Get
                Return CType(Me("ButtonParameter805"),String)
            End Get
            Set
                Me("ButtonParameter805") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter806() As String
            Get
                Return CType(Me("ButtonParameter806"),String)
            End Get
            Set
                Me("ButtonParameter806") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter807() As String
            Get
                Return CType(Me("ButtonParameter807"),String)
            End Get
            Set
                Me("ButtonParameter807") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter808() As String
            Get
                Return CType(Me("ButtonParameter808"),String)
            End Get
            Set
                Me("ButtonParameter808") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter809() As String
            Get
                Return CType(Me("ButtonParameter809"),String)
            End Get
            Set
                Me("ButtonParameter809") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter810() As String
            Get
                Return CType(Me("ButtonParameter810"),String)
            End Get
            Set
                Me("ButtonParameter810") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter811() As String
            Get
                Return CType(Me("ButtonParameter811"),String)
            End Get
            Set
                Me("ButtonParameter811") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter812() As String
            Get
                Return CType(Me("ButtonParameter812"),String)
            End Get
            Set
                Me("ButtonParameter812") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter813() As String
            Get
                Return CType(Me("ButtonParameter813"),String)
            End Get
            Set
                Me("ButtonParameter813") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter814() As String
            Get
                Return CType(Me("ButtonParameter814"),String)
            End Get
            Set
                Me("ButtonParameter814") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter815() As String
            Get
                Return CType(Me("ButtonParameter815"),String)
            End Get
            Set
                Me("ButtonParameter815") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter816() As String
            Get
                Return CType(Me("ButtonParameter816"),String)
            End Get
            Set
                Me("ButtonParameter816") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter817() As String
            Get
                Return CType(Me("ButtonParameter817"),String)
            End Get
            Set
                Me("ButtonParameter817") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter818() As String
            Get
                Return CType(Me("ButtonParameter818"),String)
            End Get
            Set
                Me("ButtonParameter818") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter819() As String
            Get
                Return CType(Me("ButtonParameter819"),String)
            End Get
            Set
                Me("ButtonParameter819") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter820() As String
            Get
                Return CType(Me("ButtonParameter820"),String)
            End Get
            Set
                Me("ButtonParameter820") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter821() As String
            Get
                Return CType(Me("ButtonParameter821"),String)
            End Get
            Set
                Me("ButtonParameter821") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter822() As String
            Get
                Return CType(Me("ButtonParameter822"),String)
            End Get
            Set
                Me("ButtonParameter822") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter823() As String
            Get
                Return CType(Me("ButtonParameter823"),String)
            End Get
            Set
                Me("ButtonParameter823") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter824() As String
            Get
                Return CType(Me("ButtonParameter824"),String)
            End Get
            Set
                Me("ButtonParameter824") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn801() As String
            Get
                Return CType(Me("ButtonColorOn801"),String)
            End Get
            Set
                Me("ButtonColorOn801") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn802() As String
            Get
                Return CType(Me("ButtonColorOn802"),String)
            End Get
            Set
                Me("ButtonColorOn802") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn803() As String
            Get
                Return CType(Me("ButtonColorOn803"),String)
            End Get
            Set
                Me("ButtonColorOn803") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn804() As String
            Get
                Return CType(Me("ButtonColorOn804"),String)
            End Get
            Set
                Me("ButtonColorOn804") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn805() As String
            Get
                Return CType(Me("ButtonColorOn805"),String)
            End Get
            Set
                Me("ButtonColorOn805") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn806() As String
            Get
                Return CType(Me("ButtonColorOn806"),String)
            End Get
            Set
                Me("ButtonColorOn806") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn807() As String
            Get
                Return CType(Me("ButtonColorOn807"),String)
            End Get
            Set
                Me("ButtonColorOn807") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn808() As String
            Get
                Return CType(Me("ButtonColorOn808"),String)
            End Get
            Set
                Me("ButtonColorOn808") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn809() As String
            Get
                Return CType(Me("ButtonColorOn809"),String)
            End Get
            Set
                Me("ButtonColorOn809") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn810() As String
            Get
                Return CType(Me("ButtonColorOn810"),String)
            End Get
            Set
                Me("ButtonColorOn810") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn811() As String
            Get
                Return CType(Me("ButtonColorOn811"),String)
            End Get
            Set
                Me("ButtonColorOn811") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn812() As String
            Get
                Return CType(Me("ButtonColorOn812"),String)
            End Get
            Set
                Me("ButtonColorOn812") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn813() As String
            Get
                Return CType(Me("ButtonColorOn813"),String)
            End Get
            Set
                Me("ButtonColorOn813") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn814() As String
            Get
                Return CType(Me("ButtonColorOn814"),String)
            End Get
            Set
                Me("ButtonColorOn814") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn815() As String
            Get
                Return CType(Me("ButtonColorOn815"),String)
            End Get
            Set
                Me("ButtonColorOn815") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn816() As String
            Get
                Return CType(Me("ButtonColorOn816"),String)
            End Get
            Set
                Me("ButtonColorOn816") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn817() As String
            Get
                Return CType(Me("ButtonColorOn817"),String)
            End Get
            Set
                Me("ButtonColorOn817") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn818() As String
            Get
                Return CType(Me("ButtonColorOn818"),String)
            End Get
            Set
                Me("ButtonColorOn818") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn819() As String
            Get
                Return CType(Me("ButtonColorOn819"),String)
            End Get
            Set
                Me("ButtonColorOn819") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn820() As String
            Get
                Return CType(Me("ButtonColorOn820"),String)
            End Get
            Set
                Me("ButtonColorOn820") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn821() As String
            Get
                Return CType(Me("ButtonColorOn821"),String)
            End Get
            Set
                Me("ButtonColorOn821") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn822() As String
            Get
                Return CType(Me("ButtonColorOn822"),String)
            End Get
            Set
                Me("ButtonColorOn822") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn823() As String
            Get
                Return CType(Me("ButtonColorOn823"),String)
            End Get
            Set
                Me("ButtonColorOn823") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn824() As String
            Get
                Return CType(Me("ButtonColorOn824"),String)
            End Get
            Set
                Me("ButtonColorOn824") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff801() As String
            Get
                Return CType(Me("ButtonColorOff801"),String)
            End Get
            Set
                Me("ButtonColorOff801") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff802() As String
            Get
                Return CType(Me("ButtonColorOff802"),String)
            End Get
            Set
                Me("ButtonColorOff802") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff803() As String
            Get
                Return CType(Me("ButtonColorOff803"),String)
            End Get
            Set
                Me("ButtonColorOff803") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff804() As String
            Get
                Return CType(Me("ButtonColorOff804"),String)
            End Get
            Set
                Me("ButtonColorOff804") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff805() As String
            Get
                Return CType(Me("ButtonColorOff805"),String)
            End Get
            Set
                Me("ButtonColorOff805") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff806() As String
            Get
                Return CType(Me("ButtonColorOff806"),String)
            End Get
            Set
                Me("ButtonColorOff806") = value
            End Set
        End Property
    End Class
End Namespace
