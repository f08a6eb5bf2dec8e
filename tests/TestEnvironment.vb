''' <summary>
''' Puts My.Settings back to its defaults before each test and closes the forms the test opened,
''' so every test starts the program's forms afresh.
''' </summary>
Public MustInherit Class TestEnvironment
    Implements IDisposable

    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "AsToyBoxTest" & Guid.NewGuid().ToString("N"))

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        For Each Value As Configuration.SettingsPropertyValue In AsToyBox.My.MySettings.Default.PropertyValues
            Value.SerializedValue = Value.Property.DefaultValue
            Value.Deserialized = False
        Next
        ' Run-time state the modules keep between starts of the form; the form stays shown, as
        ' with /Show, so that its buttons can be clicked.
        ModuleInitialize.ShowMode = True
        ModuleInitialize.FormSettingShowFlag = False
        ModuleInitialize.ButtonGuideFlag = False
        ModuleInitialize.LogOutFlag = False
        ModuleInitialize.FormMainFittingSetFlag = False
        ModuleInitialize.FormMainFittingCount = 0
        AsToyBox.My.Settings.ButtonImagePath = Folder
    End Sub

    ''' <summary>The main form as the program makes it: My.Forms' default instance, shown.</summary>
    Protected Function StartFormMain() As FormMain
        Dim Form = AsToyBox.My.MyProject.Forms.FormMain
        Form.Show()
        Return Form
    End Function

    ''' <summary>Writes an executable shell script of one command into Folder.</summary>
    Protected Sub WriteScript(ByVal Name As String, ByVal Command As String)
        File.WriteAllText(Path.Combine(Folder, Name), "#!/bin/sh" & vbLf & Command & vbLf)
        Process.Start("chmod", "+x """ & Path.Combine(Folder, Name) & """").WaitForExit()
    End Sub

    ''' <summary>Lets the program run (its timers tick) until the condition holds, 10 s at most.</summary>
    Protected Shared Sub WaitUntil(ByVal Condition As Func(Of Boolean))
        Dim Waited = Stopwatch.StartNew()
        Do Until Condition() OrElse Waited.ElapsedMilliseconds > 10000
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>Runs a member the framework raises (an event handler, OnActivated, ...).</summary>
    Protected Shared Function Raise(ByVal Target As Object, ByVal Name As String, ParamArray Arguments() As Object) As Object
        Dim Flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance
        Dim Type = Target.GetType()
        Do Until Type.GetMethod(Name, Flags) IsNot Nothing
            Type = Type.BaseType
        Loop
        Return Type.GetMethod(Name, Flags).Invoke(Target, Arguments)
    End Function

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        For Each Open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            Open.Dispose()
        Next
        AsToyBox.My.MyProject.Forms.FormMain = Nothing
        Directory.Delete(Folder, True)
    End Sub
End Class
