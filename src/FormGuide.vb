Public Class FormGuide

    ''' <summary>
    ''' Shows the text put into TextBoxGuide, placed and sized from the FormGuide_ settings.
    ''' </summary>
    Private Sub FormGuide_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = DialogTitle
        Me.Left = My.Settings.Item(Me.Name & "_Left")
        Me.Top = My.Settings.Item(Me.Name & "_Top")
        Me.Width = My.Settings.Item(Me.Name & "_Width")
        Me.Height = My.Settings.Item(Me.Name & "_Height")
        Me.MaximizeBox = My.Settings.Item(Me.Name & "_MaximizeBox")
    End Sub

End Class
