Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff807() As String
            Get
                Return CType(Me("ButtonColorOff807"),String)
            End Get
            Set
                Me("ButtonColorOff807") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff808() As String
            Get
                Return CType(Me("ButtonColorOff808"),String)
            End Get
            Set
                Me("ButtonColorOff808") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff809() As String
            Get
                Return CType(Me("ButtonColorOff809"),String)
            End Get
            Set
                Me("ButtonColorOff809") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff810() As String
            Get
                Return CType(Me("ButtonColorOff810"),String)
            End Get
            Set
                Me("ButtonColorOff810") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff811() As String
            Get
                Return CType(Me("ButtonColorOff811"),String)
            End Get
            Set
                Me("ButtonColorOff811") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff812() As String
            Get
                Return CType(Me("ButtonColorOff812"),String)
            End Get
            Set
                Me("ButtonColorOff812") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff813() As String
            Get
                Return CType(Me("ButtonColorOff813"),String)
            End Get
            Set
                Me("ButtonColorOff813") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff814() As String
            Get
                Return CType(Me("ButtonColorOff814"),String)
            End Get
            Set
                Me("ButtonColorOff814") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff815() As String
            Get
                Return CType(Me("ButtonColorOff815"),String)
            End Get
            Set
                Me("ButtonColorOff815") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff816() As String
            Get
                Return CType(Me("ButtonColorOff816"),String)
            End Get
            Set
                Me("ButtonColorOff816") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff817() As String
            Get
                Return CType(Me("ButtonColorOff817"),String)
            End Get
            Set
                Me("ButtonColorOff817") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff818() As String
            Get
                Return CType(Me("ButtonColorOff818"),String)
            End Get
            Set
                Me("ButtonColorOff818") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff819() As String
            Get
                Return CType(Me("ButtonColorOff819"),String)
            End Get
            Set
                Me("ButtonColorOff819") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff820() As String
            Get
                Return CType(Me("ButtonColorOff820"),String)
            End Get
            Set
                Me("ButtonColorOff820") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff821() As String
            Get
                Return CType(Me("ButtonColorOff821"),String)
            End Get
            Set
                Me("ButtonColorOff821") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff822() As String
            Get
                Return CType(Me("ButtonColorOff822"),String)
            End Get
            Set
                Me("ButtonColorOff822") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff823() As String
            Get
                Return CType(Me("ButtonColorOff823"),String)
            End Get
            Set
                Me("ButtonColorOff823") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff824() As String
            Get
                Return CType(Me("ButtonColorOff824"),String)
            End Get
            Set
                Me("ButtonColorOff824") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff600() As String
            Get
                Return CType(Me("ButtonColorOff600"),String)
            End Get
            Set
                Me("ButtonColorOff600") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff700() As String
            Get
                Return CType(Me("ButtonColorOff700"),String)
            End Get
            Set
                Me("ButtonColorOff700") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOff800() As String
            Get
                Return CType(Me("ButtonColorOff800"),String)
            End Get
            Set
                Me("ButtonColorOff800") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn600() As String
            Get
                Return CType(Me("ButtonColorOn600"),String)
            End Get
            Set
                Me("ButtonColorOn600") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn700() As String
            Get
                Return CType(Me("ButtonColorOn700"),String)
            End Get
            Set
                Me("ButtonColorOn700") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonColorOn800() As String
            Get
                Return CType(Me("ButtonColorOn800"),String)
            End Get
            Set
                Me("ButtonColorOn800") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile600() As String
            Get
                Return CType(Me("ButtonFile600"),String)
            End Get
            Set
                Me("ButtonFile600") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile700() As String
            Get
                Return CType(Me("ButtonFile700"),String)
            End Get
            Set
                Me("ButtonFile700") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonFile800() As String
            Get
                Return CType(Me("ButtonFile800"),String)
            End Get
            Set
                Me("ButtonFile800") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage600() As String
            Get
                Return CType(Me("ButtonImage600"),String)
            End Get
            Set
                Me("ButtonImage600") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage700() As String
            Get
                Return CType(Me("ButtonImage700"),String)
            End Get
            Set
                Me("ButtonImage700") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonImage800() As String
            Get
                Return CType(Me("ButtonImage800"),String)
            End Get
            Set
                Me("ButtonImage800") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter600() As String
            Get
                Return CType(Me("ButtonParameter600"),String)
            End Get
            Set
                Me("ButtonParameter600") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter700() As String
            Get
                Return CType(Me("ButtonParameter700"),String)
            End Get
            Set
                Me("ButtonParameter700") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonParameter800() As String
            Get
                Return CType(Me("ButtonParameter800"),String)
            End Get
            Set
                Me("ButtonParameter800") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath700() As String
            Get
                Return CType(Me("ButtonPath700"),String)
            End Get
            Set
                Me("ButtonPath700") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonPath800() As String
            Get
                Return CType(Me("ButtonPath800"),String)
            End Get
            Set
                Me("ButtonPath800") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText600() As String
            Get
                Return CType(Me("ButtonText600"),String)
            End Get
            Set
                Me("ButtonText600") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText700() As String
            Get
                Return CType(Me("ButtonText700"),String)
            End Get
            Set
                Me("ButtonText700") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText800() As String
            Get
                Return CType(Me("ButtonText800"),String)
            End Get
            Set
                Me("ButtonText800") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunBank0() As String
            Get
                Return CType(Me("RunBank0"),String)
            End Get
            Set
                Me("RunBank0") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunBank1() As String
            Get
                Return CType(Me("RunBank1"),String)
            End Get
            Set
                Me("RunBank1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunBank2() As String
            Get
                Return CType(Me("RunBank2"),String)
            End Get
            Set
                Me("RunBank2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunBank3() As String
            Get
                Return CType(Me("RunBank3"),String)
            End Get
            Set
                Me("RunBank3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunBank4() As String
            Get
                Return CType(Me("RunBank4"),String)
            End Get
            Set
                Me("RunBank4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunBank5() As String
            Get
                Return CType(Me("RunBank5"),String)
            End Get
            Set
                Me("RunBank5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunBank6() As String
            Get
                Return CType(Me("RunBank6"),String)
            End Get
            Set
                Me("RunBank6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunBank7() As String
            Get
                Return CType(Me("RunBank7"),String)
            End Get
            Set
                Me("RunBank7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunBank8() As String
            Get
                Return CType(Me("RunBank8"),String)
            End Get
            Set
                Me("RunBank8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunBank9() As String
            Get
                Return CType(Me("RunBank9"),String)
            End Get
            Set
                Me("RunBank9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunBangou0() As String
            Get
                Return CType(Me("RunBangou0"),String)
            End Get
            Set
                Me("RunBangou0") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunBangou1() As String
            Get
                Return CType(Me("RunBangou1"),String)
            End Get
            Set
                Me("RunBangou1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunBangou2() As String
            Get
                Return CType(Me("RunBangou2"),String)
            End Get
            Set
                Me("RunBangou2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunBangou3() As String
            Get
                Return CType(Me("RunBangou3"),String)
            End Get
            Set
                Me("RunBangou3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunBangou4() As String
            Get
                Return CType(Me("RunBangou4"),String)
            End Get
            Set
                Me("RunBangou4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunBangou5() As String
            Get
                Return CType(Me("RunBangou5"),String)
            End Get
            Set
                Me("RunBangou5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunBangou6() As String
            Get
                Return CType(Me("RunBangou6"),String)
            End Get
            Set
                Me("RunBangou6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunBangou7() As String
            Get
                Return CType(Me("RunBangou7"),String)
            End Get
            Set
                Me("RunBangou7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunBangou8() As String
            Get
                Return CType(Me("RunBangou8"),String)
            End Get
            Set
                Me("RunBangou8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunBangou9() As String
            Get
                Return CType(Me("RunBangou9"),String)
            End Get
            Set
                Me("RunBangou9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunPath0() As String
            Get
                Return CType(Me("RunPath0"),String)
            End Get
            Set
                Me("RunPath0") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunPath1() As String
            Get
                Return CType(Me("RunPath1"),String)
            End Get
            Set
                Me("RunPath1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunPath2() As String
            Get
                Return CType(Me("RunPath2"),String)
            End Get
            Set
                Me("RunPath2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunPath3() As String
            Get
                Return CType(Me("RunPath3"),String)
            End Get
            Set
                Me("RunPath3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunPath4() As String
            Get
                Return CType(Me("RunPath4"),String)
            End Get
            Set
                Me("RunPath4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunPath5() As String
            Get
                Return CType(Me("RunPath5"),String)
            End Get
            Set
                Me("RunPath5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunPath6() As String
            Get
                Return CType(Me("RunPath6"),String)
            End Get
            Set
                Me("RunPath6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunPath7() As String
            Get
                Return CType(Me("RunPath7"),String)
            End Get
            Set
                Me("RunPath7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunPath8() As String
            Get
                Return CType(Me("RunPath8"),String)
            End Get
            Set
                Me("RunPath8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunPath9() As String
            Get
                Return CType(Me("RunPath9"),String)
            End Get
            Set
                Me("RunPath9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunFile0() As String
            Get
                Return CType(Me("RunFile0"),String)
            End Get
            Set
                Me("RunFile0") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunFile1() As String
            Get
                Return CType(Me("RunFile1"),String)
            End Get
            Set
                Me("RunFile1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunFile2() As String
            Get
                Return CType(Me("RunFile2"),String)
            End Get
            Set
                Me("RunFile2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunFile3() As String
            Get
                Return CType(Me("RunFile3"),String)
            End Get
            Set
                Me("RunFile3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunFile4() As String
            Get
                Return CType(Me("RunFile4"),String)
            End Get
            Set
                Me("RunFile4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunFile5() As String
            Get
                Return CType(Me("RunFile5"),String)
            End Get
            Set
                Me("RunFile5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunFile6() As String
            Get
                Return CType(Me("RunFile6"),String)
            End Get
            Set
                Me("RunFile6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunFile7() As String
            Get
                Return CType(Me("RunFile7"),String)
            End Get
            Set
                Me("RunFile7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunFile8() As String
            Get
                Return CType(Me("RunFile8"),String)
            End Get
            Set
                Me("RunFile8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunFile9() As String
            Get
                Return CType(Me("RunFile9"),String)
            End Get
            Set
                Me("RunFile9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunParameter0() As String
            Get
                Return CType(Me("RunParameter0"),String)
            End Get
            Set
                Me("RunParameter0") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunParameter1() As String
            Get
                Return CType(Me("RunParameter1"),String)
            End Get
            Set
                Me("RunParameter1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunParameter2() As String
            Get
                Return CType(Me("RunParameter2"),String)
            End Get
            Set
                Me("RunParameter2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunParameter3() As String
            Get
                Return CType(Me("RunParameter3"),String)
            End Get
            Set
                Me("RunParameter3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunParameter4() As String
            Get
                Return CType(Me("RunParameter4"),String)
            End Get
            Set
                Me("RunParameter4") = value
            End Set
        End Property
    End Class
End Namespace
