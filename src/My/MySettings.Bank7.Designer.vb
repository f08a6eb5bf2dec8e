Option Strict On
Option Explicit On


Namespace My
    
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff616() As String
            Get
                Return CType(Me("ButtonColorOff616"),String)
            End Get
            Set
                Me("ButtonColorOff616") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff617() As String
            Get
                Return CType(Me("ButtonColorOff617"),String)
            End Get
            Set
                Me("ButtonColorOff617") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff618() As String
            Get
                Return CType(Me("ButtonColorOff618"),String)
            End Get
            Set
                Me("ButtonColorOff618") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff619() As String
            Get
                Return CType(Me("ButtonColorOff619"),String)
            End Get
            Set
                Me("ButtonColorOff619") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff620() As String
            Get
                Return CType(Me("ButtonColorOff620"),String)
            End Get
            Set
                Me("ButtonColorOff620") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff621() As String
            Get
                Return CType(Me("ButtonColorOff621"),String)
            End Get
            Set
                Me("ButtonColorOff621") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff622() As String
            Get
                Return CType(Me("ButtonColorOff622"),String)
            End Get
            Set
                Me("ButtonColorOff622") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff623() As String
            Get
                Return CType(Me("ButtonColorOff623"),String)
            End Get
            Set
                Me("ButtonColorOff623") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff624() As String
            Get
                Return CType(Me("ButtonColorOff624"),String)
            End Get
            Set
                Me("ButtonColorOff624") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath701() As String
            Get
                Return CType(Me("ButtonPath701"),String)
            End Get
            Set
                Me("ButtonPath701") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath702() As String
            Get
                Return CType(Me("ButtonPath702"),String)
            End Get
            Set
                Me("ButtonPath702") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath703() As String
            Get
                Return CType(Me("ButtonPath703"),String)
            End Get
            Set
                Me("ButtonPath703") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath704() As String
            Get
                Return CType(Me("ButtonPath704"),String)
            End Get
            Set
                Me("ButtonPath704") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath705() As String
            Get
                Return CType(Me("ButtonPath705"),String)
            End Get
            Set
                Me("ButtonPath705") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath706() As String
            Get
                Return CType(Me("ButtonPath706"),String)
            End Get
            Set
                Me("ButtonPath706") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath707() As String
            Get
                Return CType(Me("ButtonPath707"),String)
            End Get
            Set
                Me("ButtonPath707") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath708() As String
            Get
                Return CType(Me("ButtonPath708"),String)
            End Get
            Set
                Me("ButtonPath708") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath709() As String
            Get
                Return CType(Me("ButtonPath709"),String)
            End Get
            Set
                Me("ButtonPath709") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath710() As String
            Get
                Return CType(Me("ButtonPath710"),String)
            End Get
            Set
                Me("ButtonPath710") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath711() As String
            Get
                Return CType(Me("ButtonPath711"),String)
            End Get
            Set
                Me("ButtonPath711") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath712() As String
            Get
                Return CType(Me("ButtonPath712"),String)
            End Get
            Set
                Me("ButtonPath712") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath713() As String
            Get
                Return CType(Me("ButtonPath713"),String)
            End Get
            Set
                Me("ButtonPath713") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath714() As String
            Get
                Return CType(Me("ButtonPath714"),String)
            End Get
            Set
                Me("ButtonPath714") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath715() As String
            Get
                Return CType(Me("ButtonPath715"),String)
            End Get
            Set
                Me("ButtonPath715") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath716() As String
            Get
                Return CType(Me("ButtonPath716"),String)
            End Get
            Set
                Me("ButtonPath716") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath717() As String
            Get
                Return CType(Me("ButtonPath717"),String)
            End Get
            Set
                Me("ButtonPath717") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath718() As String
            Get
                Return CType(Me("ButtonPath718"),String)
            End Get
            Set
                Me("ButtonPath718") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath719() As String
            Get
                Return CType(Me("ButtonPath719"),String)
            End Get
            Set
                Me("ButtonPath719") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath720() As String
            Get
                Return CType(Me("ButtonPath720"),String)
            End Get
            Set
                Me("ButtonPath720") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath721() As String
            Get
                Return CType(Me("ButtonPath721"),String)
            End Get
            Set
                Me("ButtonPath721") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath722() As String
            Get
                Return CType(Me("ButtonPath722"),String)
            End Get
            Set
                Me("ButtonPath722") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath723() As String
            Get
                Return CType(Me("ButtonPath723"),String)
            End Get
            Set
                Me("ButtonPath723") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath724() As String
            Get
                Return CType(Me("ButtonPath724"),String)
            End Get
            Set
                Me("ButtonPath724") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile701() As String
            Get
                Return CType(Me("ButtonFile701"),String)
            End Get
            Set
                Me("ButtonFile701") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile702() As String
            Get
                Return CType(Me("ButtonFile702"),String)
            End Get
            Set
                Me("ButtonFile702") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile703() As String
            Get
                Return CType(Me("ButtonFile703"),String)
            End Get
            Set
                Me("ButtonFile703") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile704() As String
            Get
                Return CType(Me("ButtonFile704"),String)
            End Get
            Set
                Me("ButtonFile704") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile705() As String
            Get
                Return CType(Me("ButtonFile705"),String)
            End Get
            Set
                Me("ButtonFile705") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile706() As String
            Get
                Return CType(Me("ButtonFile706"),String)
            End Get
            Set
                Me("ButtonFile706") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile707() As String
            Get
                Return CType(Me("ButtonFile707"),String)
            End Get
            Set
                Me("ButtonFile707") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile708() As String
            Get
                Return CType(Me("ButtonFile708"),String)
            End Get
            Set
                Me("ButtonFile708") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile709() As String
            Get
                Return CType(Me("ButtonFile709"),String)
            End Get
            Set
                Me("ButtonFile709") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile710() As String
            Get
                Return CType(Me("ButtonFile710"),String)
            End Get
            Set
                Me("ButtonFile710") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile711() As String
            Get
                Return CType(Me("ButtonFile711"),String)
            End Get
            Set
                Me("ButtonFile711") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile712() As String
            Get
                Return CType(Me("ButtonFile712"),String)
            End Get
            Set
                Me("ButtonFile712") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile713() As String
            Get
                Return CType(Me("ButtonFile713"),String)
            End Get
            Set
                Me("ButtonFile713") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile714() As String
            Get
                Return CType(Me("ButtonFile714"),String)
            End Get
            Set
                Me("ButtonFile714") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile715() As String
            Get
                Return CType(Me("ButtonFile715"),String)
            End Get
            Set
                Me("ButtonFile715") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile716() As String
            Get
                Return CType(Me("ButtonFile716"),String)
            End Get
            Set
                Me("ButtonFile716") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile717() As String
            Get
                Return CType(Me("ButtonFile717"),String)
            End Get
            Set
                Me("ButtonFile717") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile718() As String
            Get
                Return CType(Me("ButtonFile718"),String)
            End Get
            Set
                Me("ButtonFile718") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile719() As String
            Get
                Return CType(Me("ButtonFile719"),String)
            End Get
            Set
                Me("ButtonFile719") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile720() As String
            Get
                Return CType(Me("ButtonFile720"),String)
            End Get
            Set
                Me("ButtonFile720") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile721() As String
            Get
                Return CType(Me("ButtonFile721"),String)
            End Get
            Set
                Me("ButtonFile721") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile722() As String
            Get
                Return CType(Me("ButtonFile722"),String)
            End Get
            Set
                Me("ButtonFile722") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile723() As String
            Get
                Return CType(Me("ButtonFile723"),String)
            End Get
            Set
                Me("ButtonFile723") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile724() As String
            Get
                Return CType(Me("ButtonFile724"),String)
            End Get
            Set
                Me("ButtonFile724") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText701() As String
            Get
                Return CType(Me("ButtonText701"),String)
            End Get
            Set
                Me("ButtonText701") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText702() As String
            Get
                Return CType(Me("ButtonText702"),String)
            End Get
            Set
                Me("ButtonText702") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText703() As String
            Get
                Return CType(Me("ButtonText703"),String)
            End Get
            Set
                Me("ButtonText703") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText704() As String
            Get
                Return CType(Me("ButtonText704"),String)
            End Get
            Set
                Me("ButtonText704") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText705() As String
            Get
                Return CType(Me("ButtonText705"),String)
            End Get
            Set
                Me("ButtonText705") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText706() As String
            Get
                Return CType(Me("ButtonText706"),String)
            End Get
            Set
                Me("ButtonText706") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText707() As String
            Get
                Return CType(Me("ButtonText707"),String)
            End Get
            Set
                Me("ButtonText707") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText708() As String
            Get
                Return CType(Me("ButtonText708"),String)
            End Get
            Set
                Me("ButtonText708") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText709() As String
            Get
                Return CType(Me("ButtonText709"),String)
            End Get
            Set
                Me("ButtonText709") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText710() As String
            Get
                Return CType(Me("ButtonText710"),String)
            End Get
            Set
                Me("ButtonText710") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText711() As String
            Get
                Return CType(Me("ButtonText711"),String)
            End Get
            Set
                Me("ButtonText711") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText712() As String
            Get
                Return CType(Me("ButtonText712"),String)
            End Get
            Set
                Me("ButtonText712") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText713() As String
            Get
                Return CType(Me("ButtonText713"),String)
            End Get
            Set
                Me("ButtonText713") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText714() As String
            Get
                Return CType(Me("ButtonText714"),String)
            End Get
            Set
                Me("ButtonText714") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText715() As String
            Get
                Return CType(Me("ButtonText715"),String)
            End Get
            Set
                Me("ButtonText715") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText716() As String
            Get
                Return CType(Me("ButtonText716"),String)
            End Get
            Set
                Me("ButtonText716") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText717() As String
            Get
                Return CType(Me("ButtonText717"),String)
            End Get
            Set
                Me("ButtonText717") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText718() As String
            Get
                Return CType(Me("ButtonText718"),String)
            End Get
            Set
                Me("ButtonText718") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText719() As String
            Get
                Return CType(Me("ButtonText719"),String)
            End Get
            Set
                Me("ButtonText719") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText720() As String
            Get
                Return CType(Me("ButtonText720"),String)
            End Get
            Set
                Me("ButtonText720") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText721() As String
            Get
                Return CType(Me("ButtonText721"),String)
            End Get
            Set
                Me("ButtonText721") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText722() As String
            Get
                Return CType(Me("ButtonText722"),String)
            End Get
            Set
                Me("ButtonText722") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText723() As String
            Get
                Return CType(Me("ButtonText723"),String)
            End Get
            Set
                Me("ButtonText723") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText724() As String
            Get
                Return CType(Me("ButtonText724"),String)
            End Get
            Set
                Me("ButtonText724") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage701() As String
            Get
                Return CType(Me("ButtonImage701"),String)
            End Get
            Set
                Me("ButtonImage701") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage702() As String
            Get
                Return CType(Me("ButtonImage702"),String)
            End Get
            Set
                Me("ButtonImage702") = value
            End Set
        End Property
        
    End Class
End Namespace
