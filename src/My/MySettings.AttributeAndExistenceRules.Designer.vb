Option Strict On
Option Explicit On


Namespace My
    
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText521() As String
            Get
                Return CType(Me("ButtonText521"),String)
            End Get
            Set
                Me("ButtonText521") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText522() As String
            Get
                Return CType(Me("ButtonText522"),String)
            End Get
            Set
                Me("ButtonText522") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText523() As String
            Get
                Return CType(Me("ButtonText523"),String)
            End Get
            Set
                Me("ButtonText523") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ButtonText524() As String
            Get
                Return CType(Me("ButtonText524"),String)
            End Get
            Set
                Me("ButtonText524") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttBangou1() As String
            Get
                Return CType(Me("AttBangou1"),String)
            End Get
            Set
                Me("AttBangou1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttBangou2() As String
            Get
                Return CType(Me("AttBangou2"),String)
            End Get
            Set
                Me("AttBangou2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttBangou3() As String
            Get
                Return CType(Me("AttBangou3"),String)
            End Get
            Set
                Me("AttBangou3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttBangou4() As String
            Get
                Return CType(Me("AttBangou4"),String)
            End Get
            Set
                Me("AttBangou4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttBangou5() As String
            Get
                Return CType(Me("AttBangou5"),String)
            End Get
            Set
                Me("AttBangou5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttBank1() As String
            Get
                Return CType(Me("AttBank1"),String)
            End Get
            Set
                Me("AttBank1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttBank2() As String
            Get
                Return CType(Me("AttBank2"),String)
            End Get
            Set
                Me("AttBank2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttBank3() As String
            Get
                Return CType(Me("AttBank3"),String)
            End Get
            Set
                Me("AttBank3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttBank4() As String
            Get
                Return CType(Me("AttBank4"),String)
            End Get
            Set
                Me("AttBank4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttBank5() As String
            Get
                Return CType(Me("AttBank5"),String)
            End Get
            Set
                Me("AttBank5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttColorRWrite1() As String
            Get
                Return CType(Me("AttColorRWrite1"),String)
            End Get
            Set
                Me("AttColorRWrite1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttColorRWrite2() As String
            Get
                Return CType(Me("AttColorRWrite2"),String)
            End Get
            Set
                Me("AttColorRWrite2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttColorRWrite3() As String
            Get
                Return CType(Me("AttColorRWrite3"),String)
            End Get
            Set
                Me("AttColorRWrite3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttColorRWrite4() As String
            Get
                Return CType(Me("AttColorRWrite4"),String)
            End Get
            Set
                Me("AttColorRWrite4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttColorRWrite5() As String
            Get
                Return CType(Me("AttColorRWrite5"),String)
            End Get
            Set
                Me("AttColorRWrite5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttColorROnly1() As String
            Get
                Return CType(Me("AttColorROnly1"),String)
            End Get
            Set
                Me("AttColorROnly1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttColorROnly2() As String
            Get
                Return CType(Me("AttColorROnly2"),String)
            End Get
            Set
                Me("AttColorROnly2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttColorROnly3() As String
            Get
                Return CType(Me("AttColorROnly3"),String)
            End Get
            Set
                Me("AttColorROnly3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttColorROnly4() As String
            Get
                Return CType(Me("AttColorROnly4"),String)
            End Get
            Set
                Me("AttColorROnly4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttColorROnly5() As String
            Get
                Return CType(Me("AttColorROnly5"),String)
            End Get
            Set
                Me("AttColorROnly5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttFile1() As String
            Get
                Return CType(Me("AttFile1"),String)
            End Get
            Set
                Me("AttFile1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttFile2() As String
            Get
                Return CType(Me("AttFile2"),String)
            End Get
            Set
                Me("AttFile2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttFile3() As String
            Get
                Return CType(Me("AttFile3"),String)
            End Get
            Set
                Me("AttFile3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttFile4() As String
            Get
                Return CType(Me("AttFile4"),String)
            End Get
            Set
                Me("AttFile4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttFile5() As String
            Get
                Return CType(Me("AttFile5"),String)
            End Get
            Set
                Me("AttFile5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttPath1() As String
            Get
                Return CType(Me("AttPath1"),String)
            End Get
            Set
                Me("AttPath1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttPath2() As String
            Get
                Return CType(Me("AttPath2"),String)
            End Get
            Set
                Me("AttPath2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttPath3() As String
            Get
                Return CType(Me("AttPath3"),String)
            End Get
            Set
                Me("AttPath3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttPath4() As String
            Get
                Return CType(Me("AttPath4"),String)
            End Get
            Set
                Me("AttPath4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttPath5() As String
            Get
                Return CType(Me("AttPath5"),String)
            End Get
            Set
                Me("AttPath5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttTextROnly1() As String
            Get
                Return CType(Me("AttTextROnly1"),String)
            End Get
            Set
                Me("AttTextROnly1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttTextROnly2() As String
            Get
                Return CType(Me("AttTextROnly2"),String)
            End Get
            Set
                Me("AttTextROnly2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttTextROnly3() As String
            Get
                Return CType(Me("AttTextROnly3"),String)
            End Get
            Set
                Me("AttTextROnly3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttTextROnly4() As String
            Get
                Return CType(Me("AttTextROnly4"),String)
            End Get
            Set
                Me("AttTextROnly4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttTextROnly5() As String
            Get
                Return CType(Me("AttTextROnly5"),String)
            End Get
            Set
                Me("AttTextROnly5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttTextRWrite1() As String
            Get
                Return CType(Me("AttTextRWrite1"),String)
            End Get
            Set
                Me("AttTextRWrite1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttTextRWrite2() As String
            Get
                Return CType(Me("AttTextRWrite2"),String)
            End Get
            Set
                Me("AttTextRWrite2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttTextRWrite3() As String
            Get
                Return CType(Me("AttTextRWrite3"),String)
            End Get
            Set
                Me("AttTextRWrite3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttTextRWrite4() As String
            Get
                Return CType(Me("AttTextRWrite4"),String)
            End Get
            Set
                Me("AttTextRWrite4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AttTextRWrite5() As String
            Get
                Return CType(Me("AttTextRWrite5"),String)
            End Get
            Set
                Me("AttTextRWrite5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiBangou1() As String
            Get
                Return CType(Me("ExiBangou1"),String)
            End Get
            Set
                Me("ExiBangou1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiBangou2() As String
            Get
                Return CType(Me("ExiBangou2"),String)
            End Get
            Set
                Me("ExiBangou2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiBangou3() As String
            Get
                Return CType(Me("ExiBangou3"),String)
            End Get
            Set
                Me("ExiBangou3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiBangou4() As String
            Get
                Return CType(Me("ExiBangou4"),String)
            End Get
            Set
                Me("ExiBangou4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiBangou5() As String
            Get
                Return CType(Me("ExiBangou5"),String)
            End Get
            Set
                Me("ExiBangou5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiBank1() As String
            Get
                Return CType(Me("ExiBank1"),String)
            End Get
            Set
                Me("ExiBank1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiBank2() As String
            Get
                Return CType(Me("ExiBank2"),String)
            End Get
            Set
                Me("ExiBank2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiBank3() As String
            Get
                Return CType(Me("ExiBank3"),String)
            End Get
            Set
                Me("ExiBank3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiBank4() As String
            Get
                Return CType(Me("ExiBank4"),String)
            End Get
            Set
                Me("ExiBank4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiBank5() As String
            Get
                Return CType(Me("ExiBank5"),String)
            End Get
            Set
                Me("ExiBank5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiColorExi1() As String
            Get
                Return CType(Me("ExiColorExi1"),String)
            End Get
            Set
                Me("ExiColorExi1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiColorExi2() As String
            Get
                Return CType(Me("ExiColorExi2"),String)
            End Get
            Set
                Me("ExiColorExi2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiColorExi3() As String
            Get
                Return CType(Me("ExiColorExi3"),String)
            End Get
            Set
                Me("ExiColorExi3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiColorExi4() As String
            Get
                Return CType(Me("ExiColorExi4"),String)
            End Get
            Set
                Me("ExiColorExi4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiColorExi5() As String
            Get
                Return CType(Me("ExiColorExi5"),String)
            End Get
            Set
                Me("ExiColorExi5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiColorNo1() As String
            Get
                Return CType(Me("ExiColorNo1"),String)
            End Get
            Set
                Me("ExiColorNo1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiColorNo2() As String
            Get
                Return CType(Me("ExiColorNo2"),String)
            End Get
            Set
                Me("ExiColorNo2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiColorNo3() As String
            Get
                Return CType(Me("ExiColorNo3"),String)
            End Get
            Set
                Me("ExiColorNo3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiColorNo4() As String
            Get
                Return CType(Me("ExiColorNo4"),String)
            End Get
            Set
                Me("ExiColorNo4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiColorNo5() As String
            Get
                Return CType(Me("ExiColorNo5"),String)
            End Get
            Set
                Me("ExiColorNo5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiFile1() As String
            Get
                Return CType(Me("ExiFile1"),String)
            End Get
            Set
                Me("ExiFile1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiFile2() As String
            Get
                Return CType(Me("ExiFile2"),String)
            End Get
            Set
                Me("ExiFile2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiFile3() As String
            Get
                Return CType(Me("ExiFile3"),String)
            End Get
            Set
                Me("ExiFile3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiFile4() As String
            Get
                Return CType(Me("ExiFile4"),String)
            End Get
            Set
                Me("ExiFile4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiFile5() As String
            Get
                Return CType(Me("ExiFile5"),String)
            End Get
            Set
                Me("ExiFile5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiPath1() As String
            Get
                Return CType(Me("ExiPath1"),String)
            End Get
            Set
                Me("ExiPath1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiPath2() As String
            Get
                Return CType(Me("ExiPath2"),String)
            End Get
            Set
                Me("ExiPath2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiPath3() As String
            Get
                Return CType(Me("ExiPath3"),String)
            End Get
            Set
                Me("ExiPath3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiPath4() As String
            Get
                Return CType(Me("ExiPath4"),String)
            End Get
            Set
                Me("ExiPath4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiPath5() As String
            Get
                Return CType(Me("ExiPath5"),String)
            End Get
            Set
                Me("ExiPath5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiTextExi1() As String
            Get
                Return CType(Me("ExiTextExi1"),String)
            End Get
            Set
                Me("ExiTextExi1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiTextExi2() As String
            Get
                Return CType(Me("ExiTextExi2"),String)
            End Get
            Set
                Me("ExiTextExi2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiTextExi3() As String
            Get
                Return CType(Me("ExiTextExi3"),String)
            End Get
            Set
                Me("ExiTextExi3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiTextExi4() As String
            Get
                Return CType(Me("ExiTextExi4"),String)
            End Get
            Set
                Me("ExiTextExi4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiTextExi5() As String
            Get
                Return CType(Me("ExiTextExi5"),String)
            End Get
            Set
                Me("ExiTextExi5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiTextNo1() As String
            Get
                Return CType(Me("ExiTextNo1"),String)
            End Get
            Set
                Me("ExiTextNo1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiTextNo2() As String
            Get
                Return CType(Me("ExiTextNo2"),String)
            End Get
            Set
                Me("ExiTextNo2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiTextNo3() As String
            Get
                Return CType(Me("ExiTextNo3"),String)
            End Get
            Set
                Me("ExiTextNo3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExiTextNo4() As String
            Get
                Return CType(Me("ExiTextNo4"),String)
            End Get
            Set
                Me("ExiTextNo4") = value
            End Set
        End Property
        
    End Class
End Namespace
