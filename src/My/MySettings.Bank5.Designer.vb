Option Strict On
Option Explicit On


Namespace My
    
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage514() As String
            Get
                Return CType(Me("ButtonImage514"),String)
            End Get
            Set
                Me("ButtonImage514") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage515() As String
            Get
                Return CType(Me("ButtonImage515"),String)
            End Get
            Set
                Me("ButtonImage515") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage516() As String
            Get
                Return CType(Me("ButtonImage516"),String)
            End Get
            Set
                Me("ButtonImage516") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage517() As String
            Get
                Return CType(Me("ButtonImage517"),String)
            End Get
            Set
                Me("ButtonImage517") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage518() As String
            Get
                Return CType(Me("ButtonImage518"),String)
            End Get
            Set
                Me("ButtonImage518") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage519() As String
            Get
                Return CType(Me("ButtonImage519"),String)
            End Get
            Set
                Me("ButtonImage519") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage520() As String
            Get
                Return CType(Me("ButtonImage520"),String)
            End Get
            Set
                Me("ButtonImage520") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage521() As String
            Get
                Return CType(Me("ButtonImage521"),String)
            End Get
            Set
                Me("ButtonImage521") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage522() As String
            Get
                Return CType(Me("ButtonImage522"),String)
            End Get
            Set
                Me("ButtonImage522") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage523() As String
            Get
                Return CType(Me("ButtonImage523"),String)
            End Get
            Set
                Me("ButtonImage523") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage524() As String
            Get
                Return CType(Me("ButtonImage524"),String)
            End Get
            Set
                Me("ButtonImage524") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter500() As String
            Get
                Return CType(Me("ButtonParameter500"),String)
            End Get
            Set
                Me("ButtonParameter500") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter501() As String
            Get
                Return CType(Me("ButtonParameter501"),String)
            End Get
            Set
                Me("ButtonParameter501") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter502() As String
            Get
                Return CType(Me("ButtonParameter502"),String)
            End Get
            Set
                Me("ButtonParameter502") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter503() As String
            Get
                Return CType(Me("ButtonParameter503"),String)
            End Get
            Set
                Me("ButtonParameter503") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter504() As String
            Get
                Return CType(Me("ButtonParameter504"),String)
            End Get
            Set
                Me("ButtonParameter504") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter505() As String
            Get
                Return CType(Me("ButtonParameter505"),String)
            End Get
            Set
                Me("ButtonParameter505") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter506() As String
            Get
                Return CType(Me("ButtonParameter506"),String)
            End Get
            Set
                Me("ButtonParameter506") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter507() As String
            Get
                Return CType(Me("ButtonParameter507"),String)
            End Get
            Set
                Me("ButtonParameter507") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter508() As String
            Get
                Return CType(Me("ButtonParameter508"),String)
            End Get
            Set
                Me("ButtonParameter508") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter509() As String
            Get
                Return CType(Me("ButtonParameter509"),String)
            End Get
            Set
                Me("ButtonParameter509") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter510() As String
            Get
                Return CType(Me("ButtonParameter510"),String)
            End Get
            Set
                Me("ButtonParameter510") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter511() As String
            Get
                Return CType(Me("ButtonParameter511"),String)
            End Get
            Set
                Me("ButtonParameter511") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter512() As String
            Get
                Return CType(Me("ButtonParameter512"),String)
            End Get
            Set
                Me("ButtonParameter512") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter513() As String
            Get
                Return CType(Me("ButtonParameter513"),String)
            End Get
            Set
                Me("ButtonParameter513") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter514() As String
            Get
                Return CType(Me("ButtonParameter514"),String)
            End Get
            Set
                Me("ButtonParameter514") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter515() As String
            Get
                Return CType(Me("ButtonParameter515"),String)
            End Get
            Set
                Me("ButtonParameter515") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter516() As String
            Get
                Return CType(Me("ButtonParameter516"),String)
            End Get
            Set
                Me("ButtonParameter516") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter517() As String
            Get
                Return CType(Me("ButtonParameter517"),String)
            End Get
            Set
                Me("ButtonParameter517") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter518() As String
            Get
                Return CType(Me("ButtonParameter518"),String)
            End Get
            Set
                Me("ButtonParameter518") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter519() As String
            Get
                Return CType(Me("ButtonParameter519"),String)
            End Get
            Set
                Me("ButtonParameter519") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter520() As String
            Get
                Return CType(Me("ButtonParameter520"),String)
            End Get
            Set
                Me("ButtonParameter520") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter521() As String
            Get
                Return CType(Me("ButtonParameter521"),String)
            End Get
            Set
                Me("ButtonParameter521") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter522() As String
            Get
                Return CType(Me("ButtonParameter522"),String)
            End Get
            Set
                Me("ButtonParameter522") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter523() As String
            Get
                Return CType(Me("ButtonParameter523"),String)
            End Get
            Set
                Me("ButtonParameter523") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter524() As String
            Get
                Return CType(Me("ButtonParameter524"),String)
            End Get
            Set
                Me("ButtonParameter524") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath500() As String
            Get
                Return CType(Me("ButtonPath500"),String)
            End Get
            Set
                Me("ButtonPath500") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath501() As String
            Get
                Return CType(Me("ButtonPath501"),String)
            End Get
            Set
                Me("ButtonPath501") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath502() As String
            Get
                Return CType(Me("ButtonPath502"),String)
            End Get
            Set
                Me("ButtonPath502") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath503() As String
            Get
                Return CType(Me("ButtonPath503"),String)
            End Get
            Set
                Me("ButtonPath503") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath504() As String
            Get
                Return CType(Me("ButtonPath504"),String)
            End Get
            Set
                Me("ButtonPath504") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath505() As String
            Get
                Return CType(Me("ButtonPath505"),String)
            End Get
            Set
                Me("ButtonPath505") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath506() As String
            Get
                Return CType(Me("ButtonPath506"),String)
            End Get
            Set
                Me("ButtonPath506") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath507() As String
            Get
                Return CType(Me("ButtonPath507"),String)
            End Get
            Set
                Me("ButtonPath507") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath508() As String
            Get
                Return CType(Me("ButtonPath508"),String)
            End Get
            Set
                Me("ButtonPath508") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath509() As String
            Get
                Return CType(Me("ButtonPath509"),String)
            End Get
            Set
                Me("ButtonPath509") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath510() As String
            Get
                Return CType(Me("ButtonPath510"),String)
            End Get
            Set
                Me("ButtonPath510") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath511() As String
            Get
                Return CType(Me("ButtonPath511"),String)
            End Get
            Set
                Me("ButtonPath511") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath512() As String
            Get
                Return CType(Me("ButtonPath512"),String)
            End Get
            Set
                Me("ButtonPath512") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath513() As String
            Get
                Return CType(Me("ButtonPath513"),String)
            End Get
            Set
                Me("ButtonPath513") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath514() As String
            Get
                Return CType(Me("ButtonPath514"),String)
            End Get
            Set
                Me("ButtonPath514") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath515() As String
            Get
                Return CType(Me("ButtonPath515"),String)
            End Get
            Set
                Me("ButtonPath515") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath516() As String
            Get
                Return CType(Me("ButtonPath516"),String)
            End Get
            Set
                Me("ButtonPath516") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath517() As String
            Get
                Return CType(Me("ButtonPath517"),String)
            End Get
            Set
                Me("ButtonPath517") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath518() As String
            Get
                Return CType(Me("ButtonPath518"),String)
            End Get
            Set
                Me("ButtonPath518") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath519() As String
            Get
                Return CType(Me("ButtonPath519"),String)
            End Get
            Set
                Me("ButtonPath519") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath520() As String
            Get
                Return CType(Me("ButtonPath520"),String)
            End Get
            Set
                Me("ButtonPath520") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath521() As String
            Get
                Return CType(Me("ButtonPath521"),String)
            End Get
            Set
                Me("ButtonPath521") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath522() As String
            Get
                Return CType(Me("ButtonPath522"),String)
            End Get
            Set
                Me("ButtonPath522") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath523() As String
            Get
                Return CType(Me("ButtonPath523"),String)
            End Get
            Set
                Me("ButtonPath523") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath524() As String
            Get
                Return CType(Me("ButtonPath524"),String)
            End Get
            Set
                Me("ButtonPath524") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText500() As String
            Get
                Return CType(Me("ButtonText500"),String)
            End Get
            Set
                Me("ButtonText500") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText501() As String
            Get
                Return CType(Me("ButtonText501"),String)
            End Get
            Set
                Me("ButtonText501") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText502() As String
            Get
                Return CType(Me("ButtonText502"),String)
            End Get
            Set
                Me("ButtonText502") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText503() As String
            Get
                Return CType(Me("ButtonText503"),String)
            End Get
            Set
                Me("ButtonText503") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText504() As String
            Get
                Return CType(Me("ButtonText504"),String)
            End Get
            Set
                Me("ButtonText504") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText505() As String
            Get
                Return CType(Me("ButtonText505"),String)
            End Get
            Set
                Me("ButtonText505") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText506() As String
            Get
                Return CType(Me("ButtonText506"),String)
            End Get
            Set
                Me("ButtonText506") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText507() As String
            Get
                Return CType(Me("ButtonText507"),String)
            End Get
            Set
                Me("ButtonText507") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText508() As String
            Get
                Return CType(Me("ButtonText508"),String)
            End Get
            Set
                Me("ButtonText508") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText509() As String
            Get
                Return CType(Me("ButtonText509"),String)
            End Get
            Set
                Me("ButtonText509") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText510() As String
            Get
                Return CType(Me("ButtonText510"),String)
            End Get
            Set
                Me("ButtonText510") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText511() As String
            Get
                Return CType(Me("ButtonText511"),String)
            End Get
            Set
                Me("ButtonText511") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText512() As String
            Get
                Return CType(Me("ButtonText512"),String)
            End Get
            Set
                Me("ButtonText512") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText513() As String
            Get
                Return CType(Me("ButtonText513"),String)
            End Get
            Set
                Me("ButtonText513") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText514() As String
            Get
                Return CType(Me("ButtonText514"),String)
            End Get
            Set
                Me("ButtonText514") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText515() As String
            Get
                Return CType(Me("ButtonText515"),String)
            End Get
            Set
                Me("ButtonText515") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText516() As String
            Get
                Return CType(Me("ButtonText516"),String)
            End Get
            Set
                Me("ButtonText516") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText517() As String
            Get
                Return CType(Me("ButtonText517"),String)
            End Get
            Set
                Me("ButtonText517") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText518() As String
            Get
                Return CType(Me("ButtonText518"),String)
            End Get
            Set
                Me("ButtonText518") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText519() As String
            Get
                Return CType(Me("ButtonText519"),String)
            End Get
            Set
                Me("ButtonText519") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText520() As String
            Get
                Return CType(Me("ButtonText520"),String)
            End Get
            Set
                Me("ButtonText520") = value
            End Set
        End Property
    End Class
End Namespace
