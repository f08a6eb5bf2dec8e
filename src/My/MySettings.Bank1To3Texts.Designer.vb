Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText112() As String
            Get
                Return CType(Me("ButtonText112"),String)
            End Get
            Set
                Me("ButtonText112") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText113() As String
            Get
                Return CType(Me("ButtonText113"),String)
            End Get
            Set
                Me("ButtonText113") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText114() As String
            Get
                Return CType(Me("ButtonText114"),String)
            End Get
            Set
                Me("ButtonText114") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText115() As String
            Get
                Return CType(Me("ButtonText115"),String)
            End Get
            Set
                Me("ButtonText115") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText116() As String
            Get
                Return CType(Me("ButtonText116"),String)
            End Get
            Set
                Me("ButtonText116") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText117() As String
            Get
                Return CType(Me("ButtonText117"),String)
            End Get
            Set
                Me("ButtonText117") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText118() As String
            Get
                Return CType(Me("ButtonText118"),String)
            End Get
            Set
                Me("ButtonText118") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText119() As String
            Get
                Return CType(Me("ButtonText119"),String)
            End Get
            Set
                Me("ButtonText119") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText120() As String
            Get
                Return CType(Me("ButtonText120"),String)
            End Get
            Set
                Me("ButtonText120") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText121() As String
            Get
                Return CType(Me("ButtonText121"),String)
            End Get
            Set
                Me("ButtonText121") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText122() As String
            Get
                Return CType(Me("ButtonText122"),String)
            End Get
            Set
                Me("ButtonText122") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText123() As String
            Get
                Return CType(Me("ButtonText123"),String)
            End Get
            Set
                Me("ButtonText123") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText124() As String
            Get
                Return CType(Me("ButtonText124"),String)
            End Get
            Set
                Me("ButtonText124") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText200() As String
            Get
                Return CType(Me("ButtonText200"),String)
            End Get
            Set
                Me("ButtonText200") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText201() As String
            Get
                Return CType(Me("ButtonText201"),String)
            End Get
            Set
                Me("ButtonText201") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText202() As String
            Get
                Return CType(Me("ButtonText202"),String)
            End Get
            Set
                Me("ButtonText202") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText203() As String
            Get
                Return CType(Me("ButtonText203"),String)
            End Get
            Set
                Me("ButtonText203") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText204() As String
            Get
                Return CType(Me("ButtonText204"),String)
            End Get
            Set
                Me("ButtonText204") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText205() As String
            Get
                Return CType(Me("ButtonText205"),String)
            End Get
            Set
                Me("ButtonText205") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText206() As String
            Get
                Return CType(Me("ButtonText206"),String)
            End Get
            Set
                Me("ButtonText206") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText207() As String
            Get
                Return CType(Me("ButtonText207"),String)
            End Get
            Set
                Me("ButtonText207") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText208() As String
            Get
                Return CType(Me("ButtonText208"),String)
            End Get
            Set
                Me("ButtonText208") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText209() As String
            Get
                Return CType(Me("ButtonText209"),String)
            End Get
            Set
                Me("ButtonText209") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText210() As String
            Get
                Return CType(Me("ButtonText210"),String)
            End Get
            Set
                Me("ButtonText210") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText211() As String
            Get
                Return CType(Me("ButtonText211"),String)
            End Get
            Set
                Me("ButtonText211") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText212() As String
            Get
                Return CType(Me("ButtonText212"),String)
            End Get
            Set
                Me("ButtonText212") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText213() As String
            Get
                Return CType(Me("ButtonText213"),String)
            End Get
            Set
                Me("ButtonText213") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText214() As String
            Get
                Return CType(Me("ButtonText214"),String)
            End Get
            Set
                Me("ButtonText214") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText215() As String
            Get
                Return CType(Me("ButtonText215"),String)
            End Get
            Set
                Me("ButtonText215") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText216() As String
            Get
                Return CType(Me("ButtonText216"),String)
            End Get
            Set
                Me("ButtonText216") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText217() As String
            Get
                Return CType(Me("ButtonText217"),String)
            End Get
            Set
                Me("ButtonText217") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText218() As String
            Get
                Return CType(Me("ButtonText218"),String)
            End Get
            Set
                Me("ButtonText218") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText219() As String
            Get
                Return CType(Me("ButtonText219"),String)
            End Get
            Set
                Me("ButtonText219") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText220() As String
            Get
                Return CType(Me("ButtonText220"),String)
            End Get
            Set
                Me("ButtonText220") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText221() As String
            Get
                Return CType(Me("ButtonText221"),String)
            End Get
            Set
                Me("ButtonText221") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText222() As String
            Get
                Return CType(Me("ButtonText222"),String)
            End Get
            Set
                Me("ButtonText222") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText223() As String
            Get
                Return CType(Me("ButtonText223"),String)
            End Get
            Set
                Me("ButtonText223") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText224() As String
            Get
                Return CType(Me("ButtonText224"),String)
            End Get
            Set
                Me("ButtonText224") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText300() As String
            Get
                Return CType(Me("ButtonText300"),String)
            End Get
            Set
                Me("ButtonText300") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText301() As String
            Get
                Return CType(Me("ButtonText301"),String)
            End Get
            Set
                Me("ButtonText301") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText302() As String
            Get
                Return CType(Me("ButtonText302"),String)
            End Get
            Set
                Me("ButtonText302") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText303() As String
            Get
                Return CType(Me("ButtonText303"),String)
            End Get
            Set
                Me("ButtonText303") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText304() As String
            Get
                Return CType(Me("ButtonText304"),String)
            End Get
            Set
                Me("ButtonText304") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText305() As String
            Get
                Return CType(Me("ButtonText305"),String)
            End Get
            Set
                Me("ButtonText305") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText306() As String
            Get
                Return CType(Me("ButtonText306"),String)
            End Get
            Set
                Me("ButtonText306") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText307() As String
            Get
                Return CType(Me("ButtonText307"),String)
            End Get
            Set
                Me("ButtonText307") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText308() As String
            Get
                Return CType(Me("ButtonText308"),String)
            End Get
            Set
                Me("ButtonText308") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText309() As String
            Get
                Return CType(Me("ButtonText309"),String)
            End Get
            Set
                Me("ButtonText309") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText310() As String
            Get
                Return CType(Me("ButtonText310"),String)
            End Get
            Set
                Me("ButtonText310") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText311() As String
            Get
                Return CType(Me("ButtonText311"),String)
            End Get
            Set
                Me("ButtonText311") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText312() As String
            Get
                Return CType(Me("ButtonText312"),String)
            End Get
            Set
                Me("ButtonText312") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText313() As String
            Get
                Return CType(Me("ButtonText313"),String)
            End Get
            Set
                Me("ButtonText313") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText314() As String
            Get
                Return CType(Me("ButtonText314"),String)
            End Get
            Set
                Me("ButtonText314") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText315() As String
            Get
                Return CType(Me("ButtonText315"),String)
            End Get
            Set
                Me("ButtonText315") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText316() As String
            Get
                Return CType(Me("ButtonText316"),String)
            End Get
            Set
                Me("ButtonText316") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText317() As String
            Get
                Return CType(Me("ButtonText317"),String)
            End Get
            Set
                Me("ButtonText317") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText318() As String
            Get
                Return CType(Me("ButtonText318"),String)
            End Get
            Set
                Me("ButtonText318") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText319() As String
            Get
                Return CType(Me("ButtonText319"),String)
            End Get
            Set
                Me("ButtonText319") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText320() As String
            Get
                Return CType(Me("ButtonText320"),String)
            End Get
            Set
                Me("ButtonText320") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText321() As String
            Get
                Return CType(Me("ButtonText321"),String)
            End Get
            Set
                Me("ButtonText321") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText322() As String
            Get
                Return CType(Me("ButtonText322"),String)
            End Get
            Set
                Me("ButtonText322") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText323() As String
            Get
                Return CType(Me("ButtonText323"),String)
            End Get
            Set
                Me("ButtonText323") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText324() As String
            Get
                Return CType(Me("ButtonText324"),String)
            End Get
            Set
                Me("ButtonText324") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff400() As String
            Get
                Return CType(Me("ButtonColorOff400"),String)
            End Get
            Set
                Me("ButtonColorOff400") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff401() As String
            Get
                Return CType(Me("ButtonColorOff401"),String)
            End Get
            Set
                Me("ButtonColorOff401") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff402() As String
            Get
                Return CType(Me("ButtonColorOff402"),String)
            End Get
            Set
                Me("ButtonColorOff402") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff403() As String
            Get
                Return CType(Me("ButtonColorOff403"),String)
            End Get
            Set
                Me("ButtonColorOff403") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff404() As String
            Get
                Return CType(Me("ButtonColorOff404"),String)
            End Get
            Set
                Me("ButtonColorOff404") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff405() As String
            Get
                Return CType(Me("ButtonColorOff405"),String)
            End Get
            Set
                Me("ButtonColorOff405") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff406() As String
            Get
                Return CType(Me("ButtonColorOff406"),String)
            End Get
            Set
                Me("ButtonColorOff406") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff407() As String
            Get
                Return CType(Me("ButtonColorOff407"),String)
            End Get
            Set
                Me("ButtonColorOff407") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff408() As String
            Get
                Return CType(Me("ButtonColorOff408"),String)
            End Get
            Set
                Me("ButtonColorOff408") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff409() As String
            Get
                Return CType(Me("ButtonColorOff409"),String)
            End Get
            Set
                Me("ButtonColorOff409") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff410() As String
            Get
                Return CType(Me("ButtonColorOff410"),String)
            End Get
            Set
                Me("ButtonColorOff410") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff411() As String
            Get
                Return CType(Me("ButtonColorOff411"),String)
            End Get
            Set
                Me("ButtonColorOff411") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff412() As String
            Get
                Return CType(Me("ButtonColorOff412"),String)
            End Get
            Set
                Me("ButtonColorOff412") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff413() As String
            Get
                Return CType(Me("ButtonColorOff413"),String)
            End Get
            Set
                Me("ButtonColorOff413") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff414() As String
            Get
                Return CType(Me("ButtonColorOff414"),String)
            End Get
            Set
                Me("ButtonColorOff414") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff415() As String
            Get
                Return CType(Me("ButtonColorOff415"),String)
            End Get
            Set
                Me("ButtonColorOff415") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff416() As String
            Get
                Return CType(Me("ButtonColorOff416"),String)
            End Get
            Set
                Me("ButtonColorOff416") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff417() As String
            Get
                Return CType(Me("ButtonColorOff417"),String)
            End Get
            Set
                Me("ButtonColorOff417") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff418() As String
            Get
                Return CType(Me("ButtonColorOff418"),String)
            End Get
            Set
                Me("ButtonColorOff418") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff419() As String
            Get
                Return CType(Me("ButtonColorOff419"),String)
            End Get
            Set
                Me("ButtonColorOff419") = value
            End Set
        End Property
    End Class
End Namespace
