Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers the program's message boxes while a test runs, as its user would: each box shown is
''' recorded in Messages and answered with the next button text given when it has that button,
''' else with its first button.
''' </summary>
Public NotInheritable Class DialogAnswer
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly Answers As Queue(Of String)
    Private WithEvents Timer As New Timer With {.Interval = 50}

    Public Sub New(ParamArray answers() As String)
        Me.Answers = New Queue(Of String)(answers)
        Timer.Start()
    End Sub

    Private Sub Timer_Tick(sender As Object, e As EventArgs) Handles Timer.Tick
        For Each Box As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Box.GetType().Name <> "MessageBoxForm" OrElse Not Box.Visible Then Continue For
            Messages.Add(CStr(Box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Box)))
            Dim Buttons = Box.Controls.OfType(Of Button)().ToList()
            If Answers.Count > 0 AndAlso Buttons.Any(Function(b) b.Text = Answers.Peek()) Then
                Dim Answer = Answers.Dequeue()
                Buttons.First(Function(b) b.Text = Answer).PerformClick()
            Else
                Buttons(0).PerformClick()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Timer.Dispose()
    End Sub
End Class
