Option Strict On
Option Explicit On


Namespace My
    
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile108() As String
            Get
                Return CType(Me("ButtonFile108"),String)
            End Get
            Set
                Me("ButtonFile108") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile109() As String
            Get
                Return CType(Me("ButtonFile109"),String)
            End Get
            Set
                Me("ButtonFile109") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile110() As String
            Get
                Return CType(Me("ButtonFile110"),String)
            End Get
            Set
                Me("ButtonFile110") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile111() As String
            Get
                Return CType(Me("ButtonFile111"),String)
            End Get
            Set
                Me("ButtonFile111") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile112() As String
            Get
                Return CType(Me("ButtonFile112"),String)
            End Get
            Set
                Me("ButtonFile112") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile113() As String
            Get
                Return CType(Me("ButtonFile113"),String)
            End Get
            Set
                Me("ButtonFile113") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile114() As String
            Get
                Return CType(Me("ButtonFile114"),String)
            End Get
            Set
                Me("ButtonFile114") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile115() As String
            Get
                Return CType(Me("ButtonFile115"),String)
            End Get
            Set
                Me("ButtonFile115") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile116() As String
            Get
                Return CType(Me("ButtonFile116"),String)
            End Get
            Set
                Me("ButtonFile116") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile117() As String
            Get
                Return CType(Me("ButtonFile117"),String)
            End Get
            Set
                Me("ButtonFile117") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile118() As String
            Get
                Return CType(Me("ButtonFile118"),String)
            End Get
            Set
                Me("ButtonFile118") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile119() As String
            Get
                Return CType(Me("ButtonFile119"),String)
            End Get
            Set
                Me("ButtonFile119") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile120() As String
            Get
                Return CType(Me("ButtonFile120"),String)
            End Get
            Set
                Me("ButtonFile120") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile121() As String
            Get
                Return CType(Me("ButtonFile121"),String)
            End Get
            Set
                Me("ButtonFile121") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile122() As String
            Get
                Return CType(Me("ButtonFile122"),String)
            End Get
            Set
                Me("ButtonFile122") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile123() As String
            Get
                Return CType(Me("ButtonFile123"),String)
            End Get
            Set
                Me("ButtonFile123") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile124() As String
            Get
                Return CType(Me("ButtonFile124"),String)
            End Get
            Set
                Me("ButtonFile124") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("48,48,0,0")>  _
        Public Property ColorOff() As String
            Get
                Return CType(Me("ColorOff"),String)
            End Get
            Set
                Me("ColorOff") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("255,255,224,240")>  _
        Public Property ColorOn() As String
            Get
                Return CType(Me("ColorOn"),String)
            End Get
            Set
                Me("ColorOn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter100() As String
            Get
                Return CType(Me("ButtonParameter100"),String)
            End Get
            Set
                Me("ButtonParameter100") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter101() As String
            Get
                Return CType(Me("ButtonParameter101"),String)
            End Get
            Set
                Me("ButtonParameter101") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter102() As String
            Get
                Return CType(Me("ButtonParameter102"),String)
            End Get
            Set
                Me("ButtonParameter102") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter103() As String
            Get
                Return CType(Me("ButtonParameter103"),String)
            End Get
            Set
                Me("ButtonParameter103") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter104() As String
            Get
                Return CType(Me("ButtonParameter104"),String)
            End Get
            Set
                Me("ButtonParameter104") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter105() As String
            Get
                Return CType(Me("ButtonParameter105"),String)
            End Get
            Set
                Me("ButtonParameter105") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter106() As String
            Get
                Return CType(Me("ButtonParameter106"),String)
            End Get
            Set
                Me("ButtonParameter106") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter107() As String
            Get
                Return CType(Me("ButtonParameter107"),String)
            End Get
            Set
                Me("ButtonParameter107") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter108() As String
            Get
                Return CType(Me("ButtonParameter108"),String)
            End Get
            Set
                Me("ButtonParameter108") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter109() As String
            Get
                Return CType(Me("ButtonParameter109"),String)
            End Get
            Set
                Me("ButtonParameter109") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter110() As String
            Get
                Return CType(Me("ButtonParameter110"),String)
            End Get
            Set
                Me("ButtonParameter110") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter111() As String
            Get
                Return CType(Me("ButtonParameter111"),String)
            End Get
            Set
                Me("ButtonParameter111") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter112() As String
            Get
                Return CType(Me("ButtonParameter112"),String)
            End Get
            Set
                Me("ButtonParameter112") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter113() As String
            Get
                Return CType(Me("ButtonParameter113"),String)
            End Get
            Set
                Me("ButtonParameter113") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter114() As String
            Get
                Return CType(Me("ButtonParameter114"),String)
            End Get
            Set
                Me("ButtonParameter114") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter115() As String
            Get
                Return CType(Me("ButtonParameter115"),String)
            End Get
            Set
                Me("ButtonParameter115") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter116() As String
            Get
                Return CType(Me("ButtonParameter116"),String)
            End Get
            Set
                Me("ButtonParameter116") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter117() As String
            Get
                Return CType(Me("ButtonParameter117"),String)
            End Get
            Set
                Me("ButtonParameter117") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter118() As String
            Get
                Return CType(Me("ButtonParameter118"),String)
            End Get
            Set
                Me("ButtonParameter118") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter119() As String
            Get
                Return CType(Me("ButtonParameter119"),String)
            End Get
            Set
                Me("ButtonParameter119") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter120() As String
            Get
                Return CType(Me("ButtonParameter120"),String)
            End Get
            Set
                Me("ButtonParameter120") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter121() As String
            Get
                Return CType(Me("ButtonParameter121"),String)
            End Get
            Set
                Me("ButtonParameter121") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter122() As String
            Get
                Return CType(Me("ButtonParameter122"),String)
            End Get
            Set
                Me("ButtonParameter122") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter123() As String
            Get
                Return CType(Me("ButtonParameter123"),String)
            End Get
            Set
                Me("ButtonParameter123") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter124() As String
            Get
                Return CType(Me("ButtonParameter124"),String)
            End Get
            Set
                Me("ButtonParameter124") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn100() As String
            Get
                Return CType(Me("ButtonColorOn100"),String)
            End Get
            Set
                Me("ButtonColorOn100") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn101() As String
            Get
                Return CType(Me("ButtonColorOn101"),String)
            End Get
            Set
                Me("ButtonColorOn101") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn102() As String
            Get
                Return CType(Me("ButtonColorOn102"),String)
            End Get
            Set
                Me("ButtonColorOn102") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn103() As String
            Get
                Return CType(Me("ButtonColorOn103"),String)
            End Get
            Set
                Me("ButtonColorOn103") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn104() As String
            Get
                Return CType(Me("ButtonColorOn104"),String)
            End Get
            Set
                Me("ButtonColorOn104") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn105() As String
            Get
                Return CType(Me("ButtonColorOn105"),String)
            End Get
            Set
                Me("ButtonColorOn105") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn106() As String
            Get
                Return CType(Me("ButtonColorOn106"),String)
            End Get
            Set
                Me("ButtonColorOn106") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn107() As String
            Get
                Return CType(Me("ButtonColorOn107"),String)
            End Get
            Set
                Me("ButtonColorOn107") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn108() As String
            Get
                Return CType(Me("ButtonColorOn108"),String)
            End Get
            Set
                Me("ButtonColorOn108") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn109() As String
            Get
                Return CType(Me("ButtonColorOn109"),String)
            End Get
            Set
                Me("ButtonColorOn109") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn110() As String
            Get
                Return CType(Me("ButtonColorOn110"),String)
            End Get
            Set
                Me("ButtonColorOn110") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn111() As String
            Get
                Return CType(Me("ButtonColorOn111"),String)
            End Get
            Set
                Me("ButtonColorOn111") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn112() As String
            Get
                Return CType(Me("ButtonColorOn112"),String)
            End Get
            Set
                Me("ButtonColorOn112") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn113() As String
            Get
                Return CType(Me("ButtonColorOn113"),String)
            End Get
            Set
                Me("ButtonColorOn113") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn114() As String
            Get
                Return CType(Me("ButtonColorOn114"),String)
            End Get
            Set
                Me("ButtonColorOn114") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn115() As String
            Get
                Return CType(Me("ButtonColorOn115"),String)
            End Get
            Set
                Me("ButtonColorOn115") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn116() As String
            Get
                Return CType(Me("ButtonColorOn116"),String)
            End Get
            Set
                Me("ButtonColorOn116") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn117() As String
            Get
                Return CType(Me("ButtonColorOn117"),String)
            End Get
            Set
                Me("ButtonColorOn117") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn118() As String
            Get
                Return CType(Me("ButtonColorOn118"),String)
            End Get
            Set
                Me("ButtonColorOn118") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn119() As String
            Get
                Return CType(Me("ButtonColorOn119"),String)
            End Get
            Set
                Me("ButtonColorOn119") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn120() As String
            Get
                Return CType(Me("ButtonColorOn120"),String)
            End Get
            Set
                Me("ButtonColorOn120") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn121() As String
            Get
                Return CType(Me("ButtonColorOn121"),String)
            End Get
            Set
                Me("ButtonColorOn121") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn122() As String
            Get
                Return CType(Me("ButtonColorOn122"),String)
            End Get
            Set
                Me("ButtonColorOn122") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn123() As String
            Get
                Return CType(Me("ButtonColorOn123"),String)
            End Get
            Set
                Me("ButtonColorOn123") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn124() As String
            Get
                Return CType(Me("ButtonColorOn124"),String)
            End Get
            Set
                Me("ButtonColorOn124") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff100() As String
            Get
                Return CType(Me("ButtonColorOff100"),String)
            End Get
            Set
                Me("ButtonColorOff100") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff101() As String
            Get
                Return CType(Me("ButtonColorOff101"),String)
            End Get
            Set
                Me("ButtonColorOff101") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff102() As String
            Get
                Return CType(Me("ButtonColorOff102"),String)
            End Get
            Set
                Me("ButtonColorOff102") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff103() As String
            Get
                Return CType(Me("ButtonColorOff103"),String)
            End Get
            Set
                Me("ButtonColorOff103") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff104() As String
            Get
                Return CType(Me("ButtonColorOff104"),String)
            End Get
            Set
                Me("ButtonColorOff104") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff105() As String
            Get
                Return CType(Me("ButtonColorOff105"),String)
            End Get
            Set
                Me("ButtonColorOff105") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff106() As String
            Get
                Return CType(Me("ButtonColorOff106"),String)
            End Get
            Set
                Me("ButtonColorOff106") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff107() As String
            Get
                Return CType(Me("ButtonColorOff107"),String)
            End Get
            Set
                Me("ButtonColorOff107") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff108() As String
            Get
                Return CType(Me("ButtonColorOff108"),String)
            End Get
            Set
                Me("ButtonColorOff108") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff109() As String
            Get
                Return CType(Me("ButtonColorOff109"),String)
            End Get
            Set
                Me("ButtonColorOff109") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff110() As String
            Get
                Return CType(Me("ButtonColorOff110"),String)
            End Get
            Set
                Me("ButtonColorOff110") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff111() As String
            Get
                Return CType(Me("ButtonColorOff111"),String)
            End Get
            Set
                Me("ButtonColorOff111") = value
            End Set
        End Property
        
    End Class
End Namespace
