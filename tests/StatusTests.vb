''' <summary>
''' Activating the main form colours each bank-1 button by the state of its program and then applies
''' the attribute and existence rules, which set both colour and text. The button settings numbered
''' 1xx feed Button00 to Button06 in turn. The test also checks printer-name substitution in a label
''' and, through ProcessCheck, whether a parameter path containing a space is found.
''' </summary>
Public Class StatusTests
    Inherits TestEnvironment

    <Fact>
    Public Sub ActivationColoursRunningIdleAndMissingProgramsAndAppliesTheRules()
        Dim Sleeper = Path.Combine(Folder, "astoynap")
        ' A copy of sleep under the button's file name, so that a process of that name is running
        ' while the form checks.
        File.Copy("/bin/sleep", Sleeper)
        File.WriteAllText(Path.Combine(Folder, "idle.sh"), "")
        File.WriteAllText(Path.Combine(Folder, "ro.txt"), "")
        ' The attribute rule for button 03 matches on this read-only flag.
        File.SetAttributes(Path.Combine(Folder, "ro.txt"), FileAttributes.ReadOnly)
        With AsToyBox.My.Settings
            .ButtonPath100 = Folder : .ButtonFile100 = "astoynap"
            .ButtonPath101 = Folder : .ButtonFile101 = "idle.sh"
            .ButtonPath102 = Folder : .ButtonFile102 = "missing.sh"
            .ButtonPath103 = Folder : .ButtonFile103 = "idle.sh"
            .AttBank1 = "1" : .AttBangou1 = "03" : .AttPath1 = Folder : .AttFile1 = "ro.txt"
            .AttColorROnly1 = "Blue" : .AttTextROnly1 = "Locked"
            .ButtonPath104 = Folder : .ButtonFile104 = "idle.sh"
            .ExiBank1 = "1" : .ExiBangou1 = "04" : .ExiPath1 = Folder : .ExiFile1 = "gone.txt"
            .ExiColorNo1 = "Green" : .ExiTextNo1 = "Gone"
            .ButtonPath105 = Folder : .ButtonFile105 = "idle.sh" : .ButtonText105 = "$DefaultPrinterName$"
            .ButtonPath106 = Folder : .ButtonFile106 = "missing.sh" : .ButtonParameter106 = Path.Combine(Folder, "my notes.txt")
        End With
        ' The 30-second argument keeps the copy alive throughout the assertions.
        Using Running = Process.Start(Sleeper, "30"), Answer As New DialogAnswer()
            Dim Form = StartFormMain()
            ' OnActivated is protected, so it is invoked by reflection; the colouring runs on
            ' activation.
            Raise(Form, "OnActivated", EventArgs.Empty)

            Assert.Equal(Color.FromArgb(255, 255, 224, 240).ToArgb(), Form.Button00.BackColor.ToArgb())
            Assert.Equal(Color.FromArgb(48, 48, 0, 0).ToArgb(), Form.Button01.BackColor.ToArgb())
            Assert.Equal(Color.FromArgb(128, 240, 240, 0).ToArgb(), Form.Button02.BackColor.ToArgb())
            Assert.Equal(Color.Blue.ToArgb(), Form.Button03.BackColor.ToArgb())
            Assert.Equal("Locked", Form.Button03.Text)
            Assert.Equal(Color.Green.ToArgb(), Form.Button04.BackColor.ToArgb())
            Assert.Equal("Gone", Form.Button04.Text)
            ' No printer here: the label shows the default printer's (empty) name.
            Assert.Equal(New Drawing.Printing.PrintDocument().PrinterSettings.PrinterName, Form.Button05.Text)
            Assert.Equal(Color.GreenYellow, Form.Button05.BackColor)
            Assert.NotEqual("", Form.TextBoxPasoconKidouJikan.Text)
            ' A parameter file whose path holds a space is found.
            File.WriteAllText(Path.Combine(Folder, "my notes.txt"), "")
            ' Arguments "1" and "06" point at bank 1, button 06, so ButtonParameter106 is the path
            ' checked.
            Form.ProcessCheck("test", "1", "06")
            ' ParameterExists is private and can only be read by reflection.
            Assert.True(CBool(GetType(FormMain).GetField("ParameterExists", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Form)))
            Running.Kill()
        End Using
    End Sub
End Class
