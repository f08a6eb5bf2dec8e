''' <summary>
''' Sets three Run slots to one script that touches a file named after its parameter. Three
''' DateTimeRunOn buttons point at them: once and past due, daily and past due, and two days ahead.
''' After start, both due runs happen; the once-only button becomes DateTimeRunOff0 and the daily
''' one moves to tomorrow at the same time. Clicking the future button runs it at once and switches
''' it off.
''' </summary>
Public Class ScheduledRunTests
    Inherits TestEnvironment

    <Fact>
    Public Sub DueRunsStartTheirProgramAndAreSwitchedOffOrReArmedAndAClickRunsAtOnce()
        WriteScript("run.sh", "touch """ & Folder & "/$1.ran""")
        Dim Past = Format(Now.AddMinutes(-1), "yyyy/MM/dd HH:mm:ss")
        With AsToyBox.My.Settings
            ' The digit after DateTimeRunOn chooses the RunPath/RunFile/RunParameter slot with
            ' that number.
            For Each Run In {"0", "1", "2"}
                .Item("RunPath" & Run) = Folder
                .Item("RunFile" & Run) = "run.sh"
                .Item("RunParameter" & Run) = "run" & Run
            Next
            .ButtonPath100 = "InternalCommand" : .ButtonFile100 = "DateTimeRunOn0" : .ButtonParameter100 = Past
            .ButtonPath101 = "InternalCommand" : .ButtonFile101 = "DateTimeRunOn1" : .ButtonParameter101 = Past & " +1d"
            .ButtonPath102 = "InternalCommand" : .ButtonFile102 = "DateTimeRunOn2" : .ButtonParameter102 = Format(Now.AddDays(2), "yyyy/MM/dd HH:mm:ss")
        End With
        Using New DialogAnswer()
            Dim Form = StartFormMain()
            ' The runs start on the form's timer, so the test polls until both marker files exist.
            WaitUntil(Function() File.Exists(Path.Combine(Folder, "run0.ran")) AndAlso File.Exists(Path.Combine(Folder, "run1.ran")))
            Assert.True(File.Exists(Path.Combine(Folder, "run0.ran")))
            Assert.True(File.Exists(Path.Combine(Folder, "run1.ran")))
            Assert.Equal("DateTimeRunOff0", AsToyBox.My.Settings.ButtonFile100)
            ' Mid(Past, 11) is the space and "HH:mm:ss", so re-arming changes only the date and
            ' keeps the time and the " +1d" rule.
            Assert.Equal(Format(Today.AddDays(1), "yyyy/MM/dd") & Mid(Past, 11) & " +1d", AsToyBox.My.Settings.ButtonParameter101)
            ' Button 102 is two days ahead, so nothing has run for it yet.
            Assert.False(File.Exists(Path.Combine(Folder, "run2.ran")))

            Form.Button02.PerformClick()
            WaitUntil(Function() File.Exists(Path.Combine(Folder, "run2.ran")))
            Assert.True(File.Exists(Path.Combine(Folder, "run2.ran")))
            Assert.Equal("DateTimeRunOff2", AsToyBox.My.Settings.ButtonFile102)
        End Using
    End Sub
End Class
