''' <summary>
''' Points the program at a temporary thermal-zone folder through ASTOYBOX_THERMAL_PATH. It then
''' checks the temperature label, the gauge dot and the CSV log as a zone file appears. The label is
''' polled with WaitUntil, because readings arrive on the form's timer. The variable is set back to
''' Nothing at the end, so later tests do not see this folder.
''' </summary>
Public Class CpuTemperatureTests
    Inherits TestEnvironment

    <Fact>
    Public Sub GaugeFollowsTheThermalZoneAndEachReadingIsLogged()
        Dim Zones = Path.Combine(Folder, "thermal")
        Directory.CreateDirectory(Zones)
        Environment.SetEnvironmentVariable("ASTOYBOX_THERMAL_PATH", Zones)
        AsToyBox.My.Settings.CpuTemp = True
        AsToyBox.My.Settings.CpuTempLog = True
        AsToyBox.My.Settings.CpuTempPathName = Folder
        Using New DialogAnswer()
            Dim Form = StartFormMain()
            ' A machine with no thermal zone: the timer tick shows no temperature.
            WaitUntil(Function() Form.LabelCpuTemp.Visible)
            Assert.Equal("--ﾟC", Form.LabelCpuTemp.Text)

            Directory.CreateDirectory(Path.Combine(Zones, "thermal_zone0"))
            ' The zone file holds millidegrees, so 45000 is shown as 45.
            File.WriteAllText(Path.Combine(Zones, "thermal_zone0", "temp"), "45000" & vbLf)
            WaitUntil(Function() Form.LabelCpuTemp.Text = "45ﾟC")
            Assert.Equal("45ﾟC", Form.LabelCpuTemp.Text)
            ' The dot's Top is (100 − temperature) × 6 + 5; at 45 that is 55 × 6 + 5 = 335.
            Assert.Equal((100 - 45) * 6 + 5, Form.LabelTempDot.Top)
            Assert.Equal(Color.Lime, Form.LabelTempDot.ForeColor)
            Dim Log = Directory.GetFiles(Folder, "CpuTempLog *.csv").Single()
            ' The log is written in Shift_JIS, and each line ends with the quoted reading.
            Assert.EndsWith(",""45ﾟC""", File.ReadAllLines(Log, Text.Encoding.GetEncoding("Shift_JIS")).Last())
        End Using
        Environment.SetEnvironmentVariable("ASTOYBOX_THERMAL_PATH", Nothing)
    End Sub
End Class
