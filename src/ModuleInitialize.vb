'**********************************************************************************
'*     Module_Initialize
'**********************************************************************************
Option Strict Off
Option Explicit On

Imports System
Imports System.Management
Imports System.Math

Module ModuleInitialize

    Public HelpMessage As String
    ''' <summary>
    ''' The host name comes from the DNS resolver. These field initializers run once, when the
    ''' module is first used.
    ''' </summary>
    Public ComputerName As String = System.Net.Dns.GetHostName()
    ''' <summary>
    ''' Taken from the UserName environment variable; it is Nothing if that variable is not set.
    ''' </summary>
    Public UserName As String = System.Environment.GetEnvironmentVariable("UserName")
    ''' <summary>
    ''' Both come from the running process's name, so they follow the executable's file name;
    ''' Initialize later replaces ProgramTitle.
    ''' </summary>
    Public ProgramName As String = System.Diagnostics.Process.GetCurrentProcess().ProcessName & ".exe"
    Public ProgramTitle As String = System.Diagnostics.Process.GetCurrentProcess().ProcessName
    Public ProgramVersion As String = ""
    Public DebugModeFlag As Boolean = False
    Public DialogTitle As String = ""
    Public DialogTitlePrefix As String = ""
    Public DialogMessage As String = ""
    Public DialogAnswer As Integer = 0
    Public ExecuteDriveName As String = ""
    Public ExecutePathFileName As String = ""
    Public ExecutePathName As String = ""
    Public ExecuteFileName As String = ""
    Public ExecuteBaseName As String = ""
    ''' <summary>
    ''' Built from ProgramTitle when the module is initialized, which is before Initialize runs, so
    ''' these names use the process name and not the fixed title set there.
    ''' </summary>
    Public ManualFileName As String = ProgramTitle & "_Manual 基本.pdf"
    Public ManualXlsFileName As String = ProgramTitle & "_Manual 基本.xls"

    Public CommandLineArgumentAll As String = ""

    Public SpecialDirectryGetFlag As Boolean = False
    Public EnvironmentVariableGetFlag As Boolean = False
    Public FormPositionNoCheck As Boolean = False
    Public LogOutFlag As Boolean = False
    Public LogDebugOutFlag As Boolean = False
    Public ShowMode As Boolean = False
    Public AlarmFlag As Boolean = False
    Public AlarmBank As Integer = -1
    Public FormShadowFlag As Boolean = False
    Public ShadowDot As Integer = 7             'フォームの影

    Public FormMainFittingSetFlag As Boolean = False
    Public FormMainFittingCount As Integer = 0
    Public WindowLimitX As Integer = 0
    Public WindowMainWidth As Integer = -1

    Public ExcelInstallFlag As Boolean = False
    Public DateTimeAlarmFlag As Boolean = False
    Public AlarmButtonNumber As String = ""

    Public FuncLatestFileNameGetErrorFlag As Boolean = False
    Public FuncTodayFileNameGetErrorFlag As Boolean = False

    Public UserConfigPathFile As String = ""
    Public FormSettingShowFlag As Boolean = False
    Public ButtonAdminFlag As Boolean = False
    Public ButtonGuideFlag As Boolean = False

    Public DebugBuildFlag As Boolean = False
    Public DebugAttachedFlag As Boolean = False

    Public FormGuideMessage As String = ""


    ''' <summary>
    ''' Sets the program title and version, builds the dialog title from them, and calls
    ''' StartParameterAcquisition as its last step.
    ''' </summary>
    Public Sub Initialize(ByVal CallModule As String)
        '**********************************************************************************
        '*     初期処理
        '**********************************************************************************
        '
        '引数　　：CallModule      I   呼び出し元モジュール名
        '戻り値　：なし
        '
        '機能説明：初期処理
        '
        '備考　　：
        '
        '**********************************************************************************

        Dim FuncName As String = System.Reflection.MethodBase.GetCurrentMethod.Name

        ProgramTitle = "AsToyBox"
        ' Each assignment replaces the one before it, so only the last ProgramVersion value stays.
        ProgramVersion = "Ver 0.00  2016-06-08  Wed  19:46:19"
        ProgramVersion = "Ver 3.81i 2025-02-15  Sat  19:54:19"
        ProgramVersion = "Ver 3.81j 2025-03-09  Sun  12:23:19"
        ProgramVersion = "Ver 3.82  2025-03-09  Sun  15:04:19"

        ' The version has to be set before this line. DialogTitle joins DialogTitlePrefix, which
        ' is empty unless set earlier, the process-based ProgramName and the first nine characters
        ' of the version.
        DialogTitle = DialogTitlePrefix & ProgramName & "  " & Left(ProgramVersion, 9)

        '******************************************************************************
        '    Start Parameter Acquisition
        '******************************************************************************
        StartParameterAcquisition(FuncName)

    End Sub

End Module
'**********************************************************************************
'*     Module_Initialize  End
'**********************************************************************************
