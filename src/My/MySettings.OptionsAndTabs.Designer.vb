Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunParameter5() As String
            Get
                Return CType(Me("RunParameter5"),String)
            End Get
            Set
                Me("RunParameter5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunParameter6() As String
            Get
                Return CType(Me("RunParameter6"),String)
            End Get
            Set
                Me("RunParameter6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunParameter7() As String
            Get
                Return CType(Me("RunParameter7"),String)
            End Get
            Set
                Me("RunParameter7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunParameter8() As String
            Get
                Return CType(Me("RunParameter8"),String)
            End Get
            Set
                Me("RunParameter8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RunParameter9() As String
            Get
                Return CType(Me("RunParameter9"),String)
            End Get
            Set
                Me("RunParameter9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CpuTemp() As Boolean
            Get
                Return CType(Me("CpuTemp"),Boolean)
            End Get
            Set
                Me("CpuTemp") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CpuTempLog() As Boolean
            Get
                Return CType(Me("CpuTempLog"),Boolean)
            End Get
            Set
                Me("CpuTempLog") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ProcessingRequestAgentPathName() As String
            Get
                Return CType(Me("ProcessingRequestAgentPathName"),String)
            End Get
            Set
                Me("ProcessingRequestAgentPathName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("%UserProfile%\Desktop")>  _
        Public Property CpuTempPathName() As String
            Get
                Return CType(Me("CpuTempPathName"),String)
            End Get
            Set
                Me("CpuTempPathName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FormMainFitting() As Boolean
            Get
                Return CType(Me("FormMainFitting"),Boolean)
            End Get
            Set
                Me("FormMainFitting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FormMainFittingLeftMin() As Integer
            Get
                Return CType(Me("FormMainFittingLeftMin"),Integer)
            End Get
            Set
                Me("FormMainFittingLeftMin") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FormMainFittingLeftMax() As Integer
            Get
                Return CType(Me("FormMainFittingLeftMax"),Integer)
            End Get
            Set
                Me("FormMainFittingLeftMax") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FormMainFittingRightMin() As Integer
            Get
                Return CType(Me("FormMainFittingRightMin"),Integer)
            End Get
            Set
                Me("FormMainFittingRightMin") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FormMainFittingRightMax() As Integer
            Get
                Return CType(Me("FormMainFittingRightMax"),Integer)
            End Get
            Set
                Me("FormMainFittingRightMax") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FormShadow() As Boolean
            Get
                Return CType(Me("FormShadow"),Boolean)
            End Get
            Set
                Me("FormShadow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("7")>  _
        Public Property ShadowDot() As Integer
            Get
                Return CType(Me("ShadowDot"),Integer)
            End Get
            Set
                Me("ShadowDot") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property DifferentProcessExcel() As Boolean
            Get
                Return CType(Me("DifferentProcessExcel"),Boolean)
            End Get
            Set
                Me("DifferentProcessExcel") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CursorName() As String
            Get
                Return CType(Me("CursorName"),String)
            End Get
            Set
                Me("CursorName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReStart() As Boolean
            Get
                Return CType(Me("ReStart"),Boolean)
            End Get
            Set
                Me("ReStart") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Drive1Letter() As String
            Get
                Return CType(Me("Drive1Letter"),String)
            End Get
            Set
                Me("Drive1Letter") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Drive2Letter() As String
            Get
                Return CType(Me("Drive2Letter"),String)
            End Get
            Set
                Me("Drive2Letter") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property TabPageStartIndex() As Integer
            Get
                Return CType(Me("TabPageStartIndex"),Integer)
            End Get
            Set
                Me("TabPageStartIndex") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FormMain_MaximizeBox() As Boolean
            Get
                Return CType(Me("FormMain_MaximizeBox"),Boolean)
            End Get
            Set
                Me("FormMain_MaximizeBox") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageText1() As String
            Get
                Return CType(Me("TabPageText1"),String)
            End Get
            Set
                Me("TabPageText1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageText2() As String
            Get
                Return CType(Me("TabPageText2"),String)
            End Get
            Set
                Me("TabPageText2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageText3() As String
            Get
                Return CType(Me("TabPageText3"),String)
            End Get
            Set
                Me("TabPageText3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageText4() As String
            Get
                Return CType(Me("TabPageText4"),String)
            End Get
            Set
                Me("TabPageText4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageText5() As String
            Get
                Return CType(Me("TabPageText5"),String)
            End Get
            Set
                Me("TabPageText5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageText6() As String
            Get
                Return CType(Me("TabPageText6"),String)
            End Get
            Set
                Me("TabPageText6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageText7() As String
            Get
                Return CType(Me("TabPageText7"),String)
            End Get
            Set
                Me("TabPageText7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageText8() As String
            Get
                Return CType(Me("TabPageText8"),String)
            End Get
            Set
                Me("TabPageText8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageBackColorSelect1() As String
            Get
                Return CType(Me("TabPageBackColorSelect1"),String)
            End Get
            Set
                Me("TabPageBackColorSelect1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageBackColorSelect2() As String
            Get
                Return CType(Me("TabPageBackColorSelect2"),String)
            End Get
            Set
                Me("TabPageBackColorSelect2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageBackColorSelect3() As String
            Get
                Return CType(Me("TabPageBackColorSelect3"),String)
            End Get
            Set
                Me("TabPageBackColorSelect3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageBackColorSelect4() As String
            Get
                Return CType(Me("TabPageBackColorSelect4"),String)
            End Get
            Set
                Me("TabPageBackColorSelect4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageBackColorSelect5() As String
            Get
                Return CType(Me("TabPageBackColorSelect5"),String)
            End Get
            Set
                Me("TabPageBackColorSelect5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageBackColorSelect6() As String
            Get
                Return CType(Me("TabPageBackColorSelect6"),String)
            End Get
            Set
                Me("TabPageBackColorSelect6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageBackColorSelect7() As String
            Get
                Return CType(Me("TabPageBackColorSelect7"),String)
            End Get
            Set
                Me("TabPageBackColorSelect7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageBackColorSelect8() As String
            Get
                Return CType(Me("TabPageBackColorSelect8"),String)
            End Get
            Set
                Me("TabPageBackColorSelect8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageBackColorNonSelect1() As String
            Get
                Return CType(Me("TabPageBackColorNonSelect1"),String)
            End Get
            Set
                Me("TabPageBackColorNonSelect1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageBackColorNonSelect2() As String
            Get
                Return CType(Me("TabPageBackColorNonSelect2"),String)
            End Get
            Set
                Me("TabPageBackColorNonSelect2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageBackColorNonSelect3() As String
            Get
                Return CType(Me("TabPageBackColorNonSelect3"),String)
            End Get
            Set
                Me("TabPageBackColorNonSelect3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageBackColorNonSelect4() As String
            Get
                Return CType(Me("TabPageBackColorNonSelect4"),String)
            End Get
            Set
                Me("TabPageBackColorNonSelect4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageBackColorNonSelect5() As String
            Get
                Return CType(Me("TabPageBackColorNonSelect5"),String)
            End Get
            Set
                Me("TabPageBackColorNonSelect5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageBackColorNonSelect6() As String
            Get
                Return CType(Me("TabPageBackColorNonSelect6"),String)
            End Get
            Set
                Me("TabPageBackColorNonSelect6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageBackColorNonSelect7() As String
            Get
                Return CType(Me("TabPageBackColorNonSelect7"),String)
            End Get
            Set
                Me("TabPageBackColorNonSelect7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageBackColorNonSelect8() As String
            Get
                Return CType(Me("TabPageBackColorNonSelect8"),String)
            End Get
            Set
                Me("TabPageBackColorNonSelect8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageForeColorSelect1() As String
            Get
                Return CType(Me("TabPageForeColorSelect1"),String)
            End Get
            Set
                Me("TabPageForeColorSelect1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageForeColorSelect2() As String
            Get
                Return CType(Me("TabPageForeColorSelect2"),String)
            End Get
            Set
                Me("TabPageForeColorSelect2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageForeColorSelect3() As String
            Get
                Return CType(Me("TabPageForeColorSelect3"),String)
            End Get
            Set
                Me("TabPageForeColorSelect3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageForeColorSelect4() As String
            Get
                Return CType(Me("TabPageForeColorSelect4"),String)
            End Get
            Set
                Me("TabPageForeColorSelect4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageForeColorSelect5() As String
            Get
                Return CType(Me("TabPageForeColorSelect5"),String)
            End Get
            Set
                Me("TabPageForeColorSelect5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageForeColorSelect6() As String
            Get
                Return CType(Me("TabPageForeColorSelect6"),String)
            End Get
            Set
                Me("TabPageForeColorSelect6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageForeColorSelect7() As String
            Get
                Return CType(Me("TabPageForeColorSelect7"),String)
            End Get
            Set
                Me("TabPageForeColorSelect7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageForeColorSelect8() As String
            Get
                Return CType(Me("TabPageForeColorSelect8"),String)
            End Get
            Set
                Me("TabPageForeColorSelect8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageForeColorNonSelect1() As String
            Get
                Return CType(Me("TabPageForeColorNonSelect1"),String)
            End Get
            Set
                Me("TabPageForeColorNonSelect1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageForeColorNonSelect2() As String
            Get
                Return CType(Me("TabPageForeColorNonSelect2"),String)
            End Get
            Set
                Me("TabPageForeColorNonSelect2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageForeColorNonSelect3() As String
            Get
                Return CType(Me("TabPageForeColorNonSelect3"),String)
            End Get
            Set
                Me("TabPageForeColorNonSelect3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageForeColorNonSelect4() As String
            Get
                Return CType(Me("TabPageForeColorNonSelect4"),String)
            End Get
            Set
                Me("TabPageForeColorNonSelect4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageForeColorNonSelect5() As String
            Get
                Return CType(Me("TabPageForeColorNonSelect5"),String)
            End Get
            Set
                Me("TabPageForeColorNonSelect5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageForeColorNonSelect6() As String
            Get
                Return CType(Me("TabPageForeColorNonSelect6"),String)
            End Get
            Set
                Me("TabPageForeColorNonSelect6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageForeColorNonSelect7() As String
            Get
                Return CType(Me("TabPageForeColorNonSelect7"),String)
            End Get
            Set
                Me("TabPageForeColorNonSelect7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TabPageForeColorNonSelect8() As String
            Get
                Return CType(Me("TabPageForeColorNonSelect8"),String)
            End Get
            Set
                Me("TabPageForeColorNonSelect8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Drive1ForeColor1() As String
            Get
                Return CType(Me("Drive1ForeColor1"),String)
            End Get
            Set
                Me("Drive1ForeColor1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Drive1ForeColor2() As String
            Get
                Return CType(Me("Drive1ForeColor2"),String)
            End Get
            Set
                Me("Drive1ForeColor2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Drive1ForeColor3() As String
            Get
                Return CType(Me("Drive1ForeColor3"),String)
            End Get
            Set
                Me("Drive1ForeColor3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Drive1ForeColor4() As String
            Get
                Return CType(Me("Drive1ForeColor4"),String)
            End Get
            Set
                Me("Drive1ForeColor4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Drive1ForeColor5() As String
            Get
                Return CType(Me("Drive1ForeColor5"),String)
            End Get
            Set
                Me("Drive1ForeColor5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Drive1BackColor1() As String
            Get
                Return CType(Me("Drive1BackColor1"),String)
            End Get
            Set
                Me("Drive1BackColor1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Drive1BackColor2() As String
            Get
                Return CType(Me("Drive1BackColor2"),String)
            End Get
            Set
                Me("Drive1BackColor2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Drive1BackColor3() As String
            Get
                Return CType(Me("Drive1BackColor3"),String)
            End Get
            Set
                Me("Drive1BackColor3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Drive1BackColor4() As String
            Get
                Return CType(Me("Drive1BackColor4"),String)
            End Get
            Set
                Me("Drive1BackColor4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Drive1BackColor5() As String
            Get
                Return CType(Me("Drive1BackColor5"),String)
            End Get
            Set
                Me("Drive1BackColor5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Drive2ForeColor1() As String
            Get
                Return CType(Me("Drive2ForeColor1"),String)
            End Get
            Set
                Me("Drive2ForeColor1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Drive2ForeColor2() As String
            Get
                Return CType(Me("Drive2ForeColor2"),String)
            End Get
            Set
                Me("Drive2ForeColor2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Drive2ForeColor3() As String
            Get
                Return CType(Me("Drive2ForeColor3"),String)
            End Get
            Set
                Me("Drive2ForeColor3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Drive2ForeColor4() As String
            Get
                Return CType(Me("Drive2ForeColor4"),String)
            End Get
            Set
                Me("Drive2ForeColor4") = value
            End Set
        End Property
    End Class
End Namespace
