' Declares the main form's designer-side fields and its disposal logic; the field initializers run
' once when the form is constructed. Controls, layout constants and state flags are held here for
' the rest of the partial class. Per-button launch data lives in parallel arrays sharing one
' index. Colour components, drive letters and CPU-temperature log settings are kept as plain
' fields, several seeded from My.Settings at construction.
Imports System.Management                           'CPU情報に必要(Add-Referenceに追加しておく事)
Imports System.Runtime.InteropServices
Imports System.Net.Sockets
Imports System.Threading
Imports System.Net.NetworkInformation


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Form disposal still runs even if disposing the
        ' component container throws.
        Try
            ' Components are released only on an explicit Dispose call (disposing True), not
            ' during finalization, and only if the container was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers bind to these text boxes with Handles clauses; the set skips
    ''' every other drive letter (B, D, F … V).
    ''' </summary>
    Friend WithEvents TextBoxDriveV As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDriveT As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDriveR As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDriveP As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDriveN As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDriveL As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDriveJ As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDriveH As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDriveF As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDriveD As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDriveB As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSharedFolderName3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSharedFolderName2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSharedFolderName1 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Computed once at construction with the en-US culture, so "ddd" yields an English
    ''' abbreviation such as "Mon" whatever the system culture is; the value is not refreshed if the
    ''' form stays open past midnight.
    ''' </summary>
    Public DayOfWeek As String = Now.ToString("ddd", System.Globalization.CultureInfo.CreateSpecificCulture("en-US"))

    'フォーム名管理用
    Dim ThisFormName As String = Me.Name

    'フォームロード済フラグ
    Dim FormMainradyFlag As Boolean = False

    Dim ButtonArray As Button()

    Public FormShow As Boolean = False              'フォーム表示フラグ

    Public UpdateInvalid As Boolean = False

    'フォームアイコンのパス名とファイル名
    Public IconImagePathName As String = ""
    Public IconImageFileName As String = ""

    'ボタン設置上の変数(任意⇒FormMain_Activated内で自動入力される)
    Public Bank As String = "1"
    ''' <summary>
    ''' Kept as a two-character string, so a value such as "00" keeps its leading zero.
    ''' </summary>
    Public Bangou As String = "00"
    Public AttNo As String = "1"
    Public ExiNo As String = "1"

    'フォーム読み込みの終了フラグ
    Public FormMainReadyFLag As Boolean = False

    Public TimerExplorerFlag As Boolean = False

    ' 変数の宣言
    Dim PathFileExists As Boolean = False           ' パスの存在有無
    Dim ParameterExists As Boolean = False          ' パラメータの存在有無

    Dim ProcessName As String = ""                  ' エクスプローラーのプロセス名
    Dim PathNameValue As String = ""                ' パス名
    Dim FileNameValue As String = ""                ' ファイル名
    Dim ExtensionValue As String = ""               ' 拡張子
    Dim ParameterValue As String = ""               ' コマンドラインパラメータ
    Dim ProcessTitle As String = ""                 ' プロセスタイトル
    Dim ParameterAfter As String = ""               ' パラメータ後半(+パラメータ前半分 = 短縮名)

    Dim CommonProcess As Boolean = False            '共通処理用

    Dim ProcessFound As Boolean = False             ' プロセスの発見有無
    Dim TitleFound As Boolean = False               ' プロセスタイトルの発見有無

    ''' <summary>
    ''' -1 marks "no index yet", which can never be a valid array position.
    ''' </summary>
    Dim index As Integer = -1

    ' アイコンボタンの色彩管理
    Dim MojiAlpha As String = ""
    Dim MojiRed As String = ""
    Dim MojiGreen As String = ""
    Dim MojiBlue As String = ""

    ''' <summary>
    ''' Each colour component starts at -1, outside the 0–255 range a real ARGB component uses, so
    ''' an unset value can be told apart from black or transparent.
    ''' </summary>
    Dim ColorAlpha As Integer = -1                  '文字色(選択状態)
    Dim ColorRed As Integer = -1
    Dim ColorGreen As Integer = -1
    Dim ColorBlue As Integer = -1

    Dim ColorOnAlpha As Integer = -1                '背景の色彩・不透明度(起動中)
    Dim ColorOnRed As Integer = -1
    Dim ColorOnGreen As Integer = -1
    Dim ColorOnBlue As Integer = -1

    Dim ColorOffAlpha As Integer = -1               '背景の色彩・不透明度(未起動中)
    Dim ColorOffRed As Integer = -1
    Dim ColorOffGreen As Integer = -1
    Dim ColorOffBlue As Integer = -1

    ' ボタンごとの情報を管理
    Dim ArrayMax As Integer = 899                   'Array.index = 0 ~ arraymax
    Dim PathArray(ArrayMax) As String
    Dim FileArray(ArrayMax) As String
    Dim ParameterArray(ArrayMax) As String
    ''' <summary>
    ''' Uses the same index as PathArray, FileArray and ParameterArray, so entry i in each array
    ''' describes the same button.
    ''' </summary>
    Dim pIdArray(ArrayMax) As Integer               '起動中のプロセスIDを保存・Array.index = 0 ~ arraymax

    'タブコントロールの管理用
    Dim TabControlCount As Integer = 0              'TabControlのタブページの数をINDEXから取り出す
    Dim TabPageIndex As String = ""                 'TabPageのINDEX

    '日時配列の宣言
    Dim DateTimeArrayButton As String()
    Dim DateTimeArraySetting As String()
    Dim DateTimeArrayMax As Integer = 25
    Dim DateTimeArrayCount As Integer = 0

    '自動実行用
    Dim RunPathName As String = ""
    Dim RunFileName As String = ""
    Dim RunParameter As String = ""
    Dim RunBangou As String = ""

    'CPU温度記録パス
    Dim CpuTempLogPathName As String = FuncEnvironmentVariableChange("FormMain.Top", My.Settings.Item("CpuTempPathName"), "CPU温度記録パス")
    ''' <summary>
    ''' The date is fixed when the form is built with the pattern yyyy_MM_dd, so a form left running
    ''' past midnight keeps writing to the earlier day's file name.
    ''' </summary>
    Dim CpuTempLogFileName As String = "CpuTempLog " & ComputerName & " " & Format(Now, "yyyy_MM_dd") & ".csv"
    Dim CpuTempFlag As Boolean = False
    Dim CpuTempLogFlag As Boolean = False
    Dim CpuTempCancelFlag As Boolean = False
    Dim CpuTempErrorFlag As Boolean = False

    Dim CpuTempValue As Integer = 0

    Dim LabelTempTop As Integer = 0

    '処理依頼のパス名とファイル名
    Dim ProcessingRequestAgentPathName As String = My.Settings.Item("ProcessingRequestAgentPathName")
    Dim ProcessingRequestAgentFileName As String = "ProcessingRequestAgent.exe"

    'ボタン画像のエラーフラグ
    Dim ButtonGazouErrorFlag As Boolean = False

    'フォーム高さ
    ''' <summary>
    ''' This range of 45 - 25 = 20 equals the form-height range of 462 - 442 = 20.
    ''' </summary>
    Const TabControlHeightMax As Integer = 45       'タブコントロール高さ最大値
    Const FormHeightMin As Integer = 442            'フォーム高さ最低値
    Const FormHeightMax As Integer = 462            'フォーム高さ最大値
    Dim FormHeightSet As Integer = 0                'フォームの高さセット

    'フォーム幅

    Dim FormMainFittingLeftMin As Integer = 0
    Dim FormMainFittingLeftMax As Integer = 0

    Dim FormMainFittingRightMin As Integer = 0
    Dim FormMainFittingRightMax As Integer = 0

    Dim FormMainFittingAddition As Integer = 0


    '複数起動確認用
    Dim CtrlKeyClickFlag As Boolean = False
    Dim CheckRunbangou As String = ""
    Dim CheckRunPath As String = ""
    Dim CheckRunFile As String = ""
    Dim CheckRunExistFlag As Boolean = False

    'IconImage用
    Dim AsToyBox_Green As Icon = My.Resources.AsToyBox_Green
    ''' <summary>
    ''' Both icons are loaded from resources once per form instance and kept for its lifetime.
    ''' </summary>
    Dim AsToyBox_Red As Icon = My.Resources.AsToyBox_Red

    Dim IconImageErrorFlag As Boolean = False
    ''' <summary>
    ''' UCase makes the configured letter upper case regardless of how it was typed in the settings.
    ''' </summary>
    Dim Drive1Letter As String = UCase(My.Settings.Item("Drive1Letter"))
    Dim Drive2Letter As String = UCase(My.Settings.Item("Drive2Letter"))
    Dim TextBoxDriveArray As TextBox()
    Dim Drive1 As String = ""
    Dim Drive2 As String = ""
    Dim DriveNumber As Integer = 0
    ''' <summary>
    ''' -1 means no drive position has been found yet.
    ''' </summary>
    Dim DriveIchi As Integer = -1
    Dim DriveLetter As String = ""
    ''' <summary>
    ''' Matches the 26 letters A to Z available as drive letters.
    ''' </summary>
    Dim DriveLetterLength As Integer = 26
    Dim DriveThisTime As String = ""
    Dim DriveLastTime As String = ""

    Dim DriveReady As Boolean = False

End Class
