Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage703() As String
            Get
                Return CType(Me("ButtonImage703"),String)
            End Get
            Set
                Me("ButtonImage703") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage704() As String
            Get
                Return CType(Me("ButtonImage704"),String)
            End Get
            Set
                Me("ButtonImage704") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage705() As String
            Get
                Return CType(Me("ButtonImage705"),String)
            End Get
            Set
                Me("ButtonImage705") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage706() As String
            Get
                Return CType(Me("ButtonImage706"),String)
            End Get
            Set
                Me("ButtonImage706") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage707() As String
            Get
                Return CType(Me("ButtonImage707"),String)
            End Get
            Set
                Me("ButtonImage707") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage708() As String
            Get
                Return CType(Me("ButtonImage708"),String)
            End Get
            Set
                Me("ButtonImage708") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage709() As String
            Get
                Return CType(Me("ButtonImage709"),String)
            End Get
            Set
                Me("ButtonImage709") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage710() As String
            Get
                Return CType(Me("ButtonImage710"),String)
            End Get
            Set
                Me("ButtonImage710") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage711() As String
            Get
                Return CType(Me("ButtonImage711"),String)
            End Get
            Set
                Me("ButtonImage711") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage712() As String
            Get
                Return CType(Me("ButtonImage712"),String)
            End Get
            Set
                Me("ButtonImage712") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage713() As String
            Get
                Return CType(Me("ButtonImage713"),String)
            End Get
            Set
                Me("ButtonImage713") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage714() As String
            Get
                Return CType(Me("ButtonImage714"),String)
            End Get
            Set
                Me("ButtonImage714") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage715() As String
            Get
                Return CType(Me("ButtonImage715"),String)
            End Get
            Set
                Me("ButtonImage715") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage716() As String
            Get
                Return CType(Me("ButtonImage716"),String)
            End Get
            Set
                Me("ButtonImage716") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage717() As String
            Get
                Return CType(Me("ButtonImage717"),String)
            End Get
            Set
                Me("ButtonImage717") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage718() As String
            Get
                Return CType(Me("ButtonImage718"),String)
            End Get
            Set
                Me("ButtonImage718") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage719() As String
            Get
                Return CType(Me("ButtonImage719"),String)
            End Get
            Set
                Me("ButtonImage719") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage720() As String
            Get
                Return CType(Me("ButtonImage720"),String)
            End Get
            Set
                Me("ButtonImage720") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage721() As String
            Get
                Return CType(Me("ButtonImage721"),String)
            End Get
            Set
                Me("ButtonImage721") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage722() As String
            Get
                Return CType(Me("ButtonImage722"),String)
            End Get
            Set
                Me("ButtonImage722") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage723() As String
            Get
                Return CType(Me("ButtonImage723"),String)
            End Get
            Set
                Me("ButtonImage723") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage724() As String
            Get
                Return CType(Me("ButtonImage724"),String)
            End Get
            Set
                Me("ButtonImage724") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter701() As String
            Get
                Return CType(Me("ButtonParameter701"),String)
            End Get
            Set
                Me("ButtonParameter701") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter702() As String
            Get
                Return CType(Me("ButtonParameter702"),String)
            End Get
            Set
                Me("ButtonParameter702") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter703() As String
            Get
                Return CType(Me("ButtonParameter703"),String)
            End Get
            Set
                Me("ButtonParameter703") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter704() As String
            Get
                Return CType(Me("ButtonParameter704"),String)
            End Get
            Set
                Me("ButtonParameter704") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter705() As String
            Get
                Return CType(Me("ButtonParameter705"),String)
            End Get
            Set
                Me("ButtonParameter705") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter706() As String
            Get
                Return CType(Me("ButtonParameter706"),String)
            End Get
            Set
                Me("ButtonParameter706") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter707() As String
            Get
                Return CType(Me("ButtonParameter707"),String)
            End Get
            Set
                Me("ButtonParameter707") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter708() As String
            Get
                Return CType(Me("ButtonParameter708"),String)
            End Get
            Set
                Me("ButtonParameter708") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter709() As String
            Get
                Return CType(Me("ButtonParameter709"),String)
            End Get
            Set
                Me("ButtonParameter709") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter710() As String
            Get
                Return CType(Me("ButtonParameter710"),String)
            End Get
            Set
                Me("ButtonParameter710") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter711() As String
            Get
                Return CType(Me("ButtonParameter711"),String)
            End Get
            Set
                Me("ButtonParameter711") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter712() As String
            Get
                Return CType(Me("ButtonParameter712"),String)
            End Get
            Set
                Me("ButtonParameter712") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter713() As String
            Get
                Return CType(Me("ButtonParameter713"),String)
            End Get
            Set
                Me("ButtonParameter713") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter714() As String
            Get
                Return CType(Me("ButtonParameter714"),String)
            End Get
            Set
                Me("ButtonParameter714") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter715() As String
            Get
                Return CType(Me("ButtonParameter715"),String)
            End Get
            Set
                Me("ButtonParameter715") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter716() As String
            Get
                Return CType(Me("ButtonParameter716"),String)
            End Get
            Set
                Me("ButtonParameter716") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter717() As String
            Get
                Return CType(Me("ButtonParameter717"),String)
            End Get
            Set
                Me("ButtonParameter717") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter718() As String
            Get
                Return CType(Me("ButtonParameter718"),String)
            End Get
            Set
                Me("ButtonParameter718") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter719() As String
            Get
                Return CType(Me("ButtonParameter719"),String)
            End Get
            Set
                Me("ButtonParameter719") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter720() As String
            Get
                Return CType(Me("ButtonParameter720"),String)
            End Get
            Set
                Me("ButtonParameter720") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter721() As String
            Get
                Return CType(Me("ButtonParameter721"),String)
            End Get
            Set
                Me("ButtonParameter721") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter722() As String
            Get
                Return CType(Me("ButtonParameter722"),String)
            End Get
            Set
                Me("ButtonParameter722") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter723() As String
            Get
                Return CType(Me("ButtonParameter723"),String)
            End Get
            Set
                Me("ButtonParameter723") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter724() As String
            Get
                Return CType(Me("ButtonParameter724"),String)
            End Get
            Set
                Me("ButtonParameter724") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn701() As String
            Get
                Return CType(Me("ButtonColorOn701"),String)
            End Get
            Set
                Me("ButtonColorOn701") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn702() As String
            Get
                Return CType(Me("ButtonColorOn702"),String)
            End Get
            Set
                Me("ButtonColorOn702") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn703() As String
            Get
                Return CType(Me("ButtonColorOn703"),String)
            End Get
            Set
                Me("ButtonColorOn703") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn704() As String
            Get
                Return CType(Me("ButtonColorOn704"),String)
            End Get
            Set
                Me("ButtonColorOn704") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn705() As String
            Get
                Return CType(Me("ButtonColorOn705"),String)
            End Get
            Set
                Me("ButtonColorOn705") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn706() As String
            Get
                Return CType(Me("ButtonColorOn706"),String)
            End Get
            Set
                Me("ButtonColorOn706") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn707() As String
            Get
                Return CType(Me("ButtonColorOn707"),String)
            End Get
            Set
                Me("ButtonColorOn707") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn708() As String
            Get
                Return CType(Me("ButtonColorOn708"),String)
            End Get
            Set
                Me("ButtonColorOn708") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn709() As String
            Get
                Return CType(Me("ButtonColorOn709"),String)
            End Get
            Set
                Me("ButtonColorOn709") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn710() As String
            Get
                Return CType(Me("ButtonColorOn710"),String)
            End Get
            Set
                Me("ButtonColorOn710") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn711() As String
            Get
                Return CType(Me("ButtonColorOn711"),String)
            End Get
            Set
                Me("ButtonColorOn711") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn712() As String
            Get
                Return CType(Me("ButtonColorOn712"),String)
            End Get
            Set
                Me("ButtonColorOn712") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn713() As String
            Get
                Return CType(Me("ButtonColorOn713"),String)
            End Get
            Set
                Me("ButtonColorOn713") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn714() As String
            Get
                Return CType(Me("ButtonColorOn714"),String)
            End Get
            Set
                Me("ButtonColorOn714") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn715() As String
            Get
                Return CType(Me("ButtonColorOn715"),String)
            End Get
            Set
                Me("ButtonColorOn715") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn716() As String
            Get
                Return CType(Me("ButtonColorOn716"),String)
            End Get
            Set
                Me("ButtonColorOn716") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn717() As String
            Get
                Return CType(Me("ButtonColorOn717"),String)
            End Get
            Set
                Me("ButtonColorOn717") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn718() As String
            Get
                Return CType(Me("ButtonColorOn718"),String)
            End Get
            Set
                Me("ButtonColorOn718") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn719() As String
            Get
                Return CType(Me("ButtonColorOn719"),String)
            End Get
            Set
                Me("ButtonColorOn719") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn720() As String
            Get
                Return CType(Me("ButtonColorOn720"),String)
            End Get
            Set
                Me("ButtonColorOn720") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn721() As String
            Get
                Return CType(Me("ButtonColorOn721"),String)
            End Get
            Set
                Me("ButtonColorOn721") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn722() As String
            Get
                Return CType(Me("ButtonColorOn722"),String)
            End Get
            Set
                Me("ButtonColorOn722") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn723() As String
            Get
                Return CType(Me("ButtonColorOn723"),String)
            End Get
            Set
                Me("ButtonColorOn723") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn724() As String
            Get
                Return CType(Me("ButtonColorOn724"),String)
            End Get
            Set
                Me("ButtonColorOn724") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff701() As String
            Get
                Return CType(Me("ButtonColorOff701"),String)
            End Get
            Set
                Me("ButtonColorOff701") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff702() As String
            Get
                Return CType(Me("ButtonColorOff702"),String)
            End Get
            Set
                Me("ButtonColorOff702") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff703() As String
            Get
                Return CType(Me("ButtonColorOff703"),String)
            End Get
            Set
                Me("ButtonColorOff703") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff704() As String
            Get
                Return CType(Me("ButtonColorOff704"),String)
            End Get
            Set
                Me("ButtonColorOff704") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff705() As String
            Get
                Return CType(Me("ButtonColorOff705"),String)
            End Get
            Set
                Me("ButtonColorOff705") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff706() As String
            Get
                Return CType(Me("ButtonColorOff706"),String)
            End Get
            Set
                Me("ButtonColorOff706") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff707() As String
            Get
                Return CType(Me("ButtonColorOff707"),String)
            End Get
            Set
                Me("ButtonColorOff707") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff708() As String
            Get
                Return CType(Me("ButtonColorOff708"),String)
            End Get
            Set
                Me("ButtonColorOff708") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff709() As String
            Get
                Return CType(Me("ButtonColorOff709"),String)
            End Get
            Set
                Me("ButtonColorOff709") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff710() As String
            Get
                Return CType(Me("ButtonColorOff710"),String)
            End Get
            Set
                Me("ButtonColorOff710") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff711() As String
            Get
                Return CType(Me("ButtonColorOff711"),String)
            End Get
            Set
                Me("ButtonColorOff711") = value
            End Set
        End Property
    End Class
End Namespace
