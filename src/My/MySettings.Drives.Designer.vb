Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Drive2ForeColor5() As String
            Get
                Return CType(Me("Drive2ForeColor5"),String)
            End Get
            Set
                Me("Drive2ForeColor5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Drive2BackColor1() As String
            Get
                Return CType(Me("Drive2BackColor1"),String)
            End Get
            Set
                Me("Drive2BackColor1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Drive2BackColor2() As String
            Get
                Return CType(Me("Drive2BackColor2"),String)
            End Get
            Set
                Me("Drive2BackColor2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Drive2BackColor3() As String
            Get
                Return CType(Me("Drive2BackColor3"),String)
            End Get
            Set
                Me("Drive2BackColor3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Drive2BackColor4() As String
            Get
                Return CType(Me("Drive2BackColor4"),String)
            End Get
            Set
                Me("Drive2BackColor4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Drive2BackColor5() As String
            Get
                Return CType(Me("Drive2BackColor5"),String)
            End Get
            Set
                Me("Drive2BackColor5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TickTime() As String
            Get
                Return CType(Me("TickTime"),String)
            End Get
            Set
                Me("TickTime") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Red")>  _
        Public Property ButtonBackgroundColor1() As String
            Get
                Return CType(Me("ButtonBackgroundColor1"),String)
            End Get
            Set
                Me("ButtonBackgroundColor1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Yellow")>  _
        Public Property ButtonBackgroundColor2() As String
            Get
                Return CType(Me("ButtonBackgroundColor2"),String)
            End Get
            Set
                Me("ButtonBackgroundColor2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Blue")>  _
        Public Property ButtonBackgroundColor3() As String
            Get
                Return CType(Me("ButtonBackgroundColor3"),String)
            End Get
            Set
                Me("ButtonBackgroundColor3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("White")>  _
        Public Property ButtonBackgroundColor4() As String
            Get
                Return CType(Me("ButtonBackgroundColor4"),String)
            End Get
            Set
                Me("ButtonBackgroundColor4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonBackgroundColor5() As String
            Get
                Return CType(Me("ButtonBackgroundColor5"),String)
            End Get
            Set
                Me("ButtonBackgroundColor5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonBackgroundColor6() As String
            Get
                Return CType(Me("ButtonBackgroundColor6"),String)
            End Get
            Set
                Me("ButtonBackgroundColor6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonBackgroundColor7() As String
            Get
                Return CType(Me("ButtonBackgroundColor7"),String)
            End Get
            Set
                Me("ButtonBackgroundColor7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonBackgroundColor8() As String
            Get
                Return CType(Me("ButtonBackgroundColor8"),String)
            End Get
            Set
                Me("ButtonBackgroundColor8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Yellow")>  _
        Public Property DriveOnBackColorA() As String
            Get
                Return CType(Me("DriveOnBackColorA"),String)
            End Get
            Set
                Me("DriveOnBackColorA") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Yellow")>  _
        Public Property DriveOnBackColorB() As String
            Get
                Return CType(Me("DriveOnBackColorB"),String)
            End Get
            Set
                Me("DriveOnBackColorB") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Lime")>  _
        Public Property DriveOnBackColorC() As String
            Get
                Return CType(Me("DriveOnBackColorC"),String)
            End Get
            Set
                Me("DriveOnBackColorC") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Yellow")>  _
        Public Property DriveOnBackColorD() As String
            Get
                Return CType(Me("DriveOnBackColorD"),String)
            End Get
            Set
                Me("DriveOnBackColorD") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Yellow")>  _
        Public Property DriveOnBackColorE() As String
            Get
                Return CType(Me("DriveOnBackColorE"),String)
            End Get
            Set
                Me("DriveOnBackColorE") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Yellow")>  _
        Public Property DriveOnBackColorF() As String
            Get
                Return CType(Me("DriveOnBackColorF"),String)
            End Get
            Set
                Me("DriveOnBackColorF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Yellow")>  _
        Public Property DriveOnBackColorG() As String
            Get
                Return CType(Me("DriveOnBackColorG"),String)
            End Get
            Set
                Me("DriveOnBackColorG") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Yellow")>  _
        Public Property DriveOnBackColorH() As String
            Get
                Return CType(Me("DriveOnBackColorH"),String)
            End Get
            Set
                Me("DriveOnBackColorH") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Yellow")>  _
        Public Property DriveOnBackColorI() As String
            Get
                Return CType(Me("DriveOnBackColorI"),String)
            End Get
            Set
                Me("DriveOnBackColorI") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Yellow")>  _
        Public Property DriveOnBackColorJ() As String
            Get
                Return CType(Me("DriveOnBackColorJ"),String)
            End Get
            Set
                Me("DriveOnBackColorJ") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Yellow")>  _
        Public Property DriveOnBackColorK() As String
            Get
                Return CType(Me("DriveOnBackColorK"),String)
            End Get
            Set
                Me("DriveOnBackColorK") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Yellow")>  _
        Public Property DriveOnBackColorL() As String
            Get
                Return CType(Me("DriveOnBackColorL"),String)
            End Get
            Set
                Me("DriveOnBackColorL") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Yellow")>  _
        Public Property DriveOnBackColorM() As String
            Get
                Return CType(Me("DriveOnBackColorM"),String)
            End Get
            Set
                Me("DriveOnBackColorM") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Yellow")>  _
        Public Property DriveOnBackColorN() As String
            Get
                Return CType(Me("DriveOnBackColorN"),String)
            End Get
            Set
                Me("DriveOnBackColorN") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Yellow")>  _
        Public Property DriveOnBackColorO() As String
            Get
                Return CType(Me("DriveOnBackColorO"),String)
            End Get
            Set
                Me("DriveOnBackColorO") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Yellow")>  _
        Public Property DriveOnBackColorP() As String
            Get
                Return CType(Me("DriveOnBackColorP"),String)
            End Get
            Set
                Me("DriveOnBackColorP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Yellow")>  _
        Public Property DriveOnBackColorQ() As String
            Get
                Return CType(Me("DriveOnBackColorQ"),String)
            End Get
            Set
                Me("DriveOnBackColorQ") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Yellow")>  _
        Public Property DriveOnBackColorR() As String
            Get
                Return CType(Me("DriveOnBackColorR"),String)
            End Get
            Set
                Me("DriveOnBackColorR") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Yellow")>  _
        Public Property DriveOnBackColorS() As String
            Get
                Return CType(Me("DriveOnBackColorS"),String)
            End Get
            Set
                Me("DriveOnBackColorS") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Yellow")>  _
        Public Property DriveOnBackColorT() As String
            Get
                Return CType(Me("DriveOnBackColorT"),String)
            End Get
            Set
                Me("DriveOnBackColorT") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Yellow")>  _
        Public Property DriveOnBackColorU() As String
            Get
                Return CType(Me("DriveOnBackColorU"),String)
            End Get
            Set
                Me("DriveOnBackColorU") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Yellow")>  _
        Public Property DriveOnBackColorV() As String
            Get
                Return CType(Me("DriveOnBackColorV"),String)
            End Get
            Set
                Me("DriveOnBackColorV") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Yellow")>  _
        Public Property DriveOnBackColorW() As String
            Get
                Return CType(Me("DriveOnBackColorW"),String)
            End Get
            Set
                Me("DriveOnBackColorW") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Yellow")>  _
        Public Property DriveOnBackColorX() As String
            Get
                Return CType(Me("DriveOnBackColorX"),String)
            End Get
            Set
                Me("DriveOnBackColorX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Yellow")>  _
        Public Property DriveOnBackColorY() As String
            Get
                Return CType(Me("DriveOnBackColorY"),String)
            End Get
            Set
                Me("DriveOnBackColorY") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Yellow")>  _
        Public Property DriveOnBackColorZ() As String
            Get
                Return CType(Me("DriveOnBackColorZ"),String)
            End Get
            Set
                Me("DriveOnBackColorZ") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Lime")>  _
        Public Property SharedFolder1BackColor() As String
            Get
                Return CType(Me("SharedFolder1BackColor"),String)
            End Get
            Set
                Me("SharedFolder1BackColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Lime")>  _
        Public Property SharedFolder2BackColor() As String
            Get
                Return CType(Me("SharedFolder2BackColor"),String)
            End Get
            Set
                Me("SharedFolder2BackColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Lime")>  _
        Public Property SharedFolder3BackColor() As String
            Get
                Return CType(Me("SharedFolder3BackColor"),String)
            End Get
            Set
                Me("SharedFolder3BackColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("PC01\Users")>  _
        Public Property SharedFolder1Name() As String
            Get
                Return CType(Me("SharedFolder1Name"),String)
            End Get
            Set
                Me("SharedFolder1Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SharedFolder2Name() As String
            Get
                Return CType(Me("SharedFolder2Name"),String)
            End Get
            Set
                Me("SharedFolder2Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SharedFolder3Name() As String
            Get
                Return CType(Me("SharedFolder3Name"),String)
            End Get
            Set
                Me("SharedFolder3Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property DriveOnForeColorA() As String
            Get
                Return CType(Me("DriveOnForeColorA"),String)
            End Get
            Set
                Me("DriveOnForeColorA") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property DriveOnForeColorB() As String
            Get
                Return CType(Me("DriveOnForeColorB"),String)
            End Get
            Set
                Me("DriveOnForeColorB") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property DriveOnForeColorC() As String
            Get
                Return CType(Me("DriveOnForeColorC"),String)
            End Get
            Set
                Me("DriveOnForeColorC") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property DriveOnForeColorD() As String
            Get
                Return CType(Me("DriveOnForeColorD"),String)
            End Get
            Set
                Me("DriveOnForeColorD") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property DriveOnForeColorE() As String
            Get
                Return CType(Me("DriveOnForeColorE"),String)
            End Get
            Set
                Me("DriveOnForeColorE") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property DriveOnForeColorF() As String
            Get
                Return CType(Me("DriveOnForeColorF"),String)
            End Get
            Set
                Me("DriveOnForeColorF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property DriveOnForeColorG() As String
            Get
                Return CType(Me("DriveOnForeColorG"),String)
            End Get
            Set
                Me("DriveOnForeColorG") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property DriveOnForeColorH() As String
            Get
                Return CType(Me("DriveOnForeColorH"),String)
            End Get
            Set
                Me("DriveOnForeColorH") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property DriveOnForeColorI() As String
            Get
                Return CType(Me("DriveOnForeColorI"),String)
            End Get
            Set
                Me("DriveOnForeColorI") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property DriveOnForeColorJ() As String
            Get
                Return CType(Me("DriveOnForeColorJ"),String)
            End Get
            Set
                Me("DriveOnForeColorJ") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property DriveOnForeColorK() As String
            Get
                Return CType(Me("DriveOnForeColorK"),String)
            End Get
            Set
                Me("DriveOnForeColorK") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property DriveOnForeColorL() As String
            Get
                Return CType(Me("DriveOnForeColorL"),String)
            End Get
            Set
                Me("DriveOnForeColorL") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property DriveOnForeColorM() As String
            Get
                Return CType(Me("DriveOnForeColorM"),String)
            End Get
            Set
                Me("DriveOnForeColorM") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property DriveOnForeColorN() As String
            Get
                Return CType(Me("DriveOnForeColorN"),String)
            End Get
            Set
                Me("DriveOnForeColorN") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property DriveOnForeColorO() As String
            Get
                Return CType(Me("DriveOnForeColorO"),String)
            End Get
            Set
                Me("DriveOnForeColorO") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property DriveOnForeColorP() As String
            Get
                Return CType(Me("DriveOnForeColorP"),String)
            End Get
            Set
                Me("DriveOnForeColorP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property DriveOnForeColorQ() As String
            Get
                Return CType(Me("DriveOnForeColorQ"),String)
            End Get
            Set
                Me("DriveOnForeColorQ") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property DriveOnForeColorR() As String
            Get
                Return CType(Me("DriveOnForeColorR"),String)
            End Get
            Set
                Me("DriveOnForeColorR") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property DriveOnForeColorS() As String
            Get
                Return CType(Me("DriveOnForeColorS"),String)
            End Get
            Set
                Me("DriveOnForeColorS") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property DriveOnForeColorT() As String
            Get
                Return CType(Me("DriveOnForeColorT"),String)
            End Get
            Set
                Me("DriveOnForeColorT") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property DriveOnForeColorU() As String
            Get
                Return CType(Me("DriveOnForeColorU"),String)
            End Get
            Set
                Me("DriveOnForeColorU") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property DriveOnForeColorV() As String
            Get
                Return CType(Me("DriveOnForeColorV"),String)
            End Get
            Set
                Me("DriveOnForeColorV") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property DriveOnForeColorW() As String
            Get
                Return CType(Me("DriveOnForeColorW"),String)
            End Get
            Set
                Me("DriveOnForeColorW") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property DriveOnForeColorX() As String
            Get
                Return CType(Me("DriveOnForeColorX"),String)
            End Get
            Set
                Me("DriveOnForeColorX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property DriveOnForeColorY() As String
            Get
                Return CType(Me("DriveOnForeColorY"),String)
            End Get
            Set
                Me("DriveOnForeColorY") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property DriveOnForeColorZ() As String
            Get
                Return CType(Me("DriveOnForeColorZ"),String)
            End Get
            Set
                Me("DriveOnForeColorZ") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("WindowText")>  _
        Public Property DriveOffForeColorA() As String
            Get
                Return CType(Me("DriveOffForeColorA"),String)
            End Get
            Set
                Me("DriveOffForeColorA") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("WindowText")>  _
        Public Property DriveOffForeColorB() As String
            Get
                Return CType(Me("DriveOffForeColorB"),String)
            End Get
            Set
                Me("DriveOffForeColorB") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("WindowText")>  _
        Public Property DriveOffForeColorC() As String
            Get
                Return CType(Me("DriveOffForeColorC"),String)
            End Get
            Set
                Me("DriveOffForeColorC") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("WindowText")>  _
        Public Property DriveOffForeColorD() As String
            Get
                Return CType(Me("DriveOffForeColorD"),String)
            End Get
            Set
                Me("DriveOffForeColorD") = value
            End Set
        End Property
    End Class
End Namespace
