Imports System.Reflection

Public Class FormSetting

    Private ThisFormName As String = Me.Name

    ''' <summary>
    ''' Lists every My.Settings value in the grid, where each can be edited. Placed and sized from
    ''' the FormSetting_ settings, as FormMain uses its own.
    ''' </summary>
    Private Sub FormSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim CallModule As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name

        Me.Text = DialogTitle
        Me.Left = My.Settings.Item(Me.Name & "_Left")
        Me.Top = My.Settings.Item(Me.Name & "_Top")
        Me.Width = My.Settings.Item(Me.Name & "_Width")
        Me.Height = My.Settings.Item(Me.Name & "_Height")
        Me.MaximizeBox = My.Settings.Item(Me.Name & "_MaximizeBox")

        PropertyGridSetting.SelectedObject = My.Settings

        ' The guide is offered only when started with /ButtonGuide=True.
        ButtonGuide.Visible = ButtonGuideFlag
    End Sub

    Private Sub ButtonReStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReStart.Click
        Dim CallModule As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Me.Refresh()

        ' Saved before Application.Restart because the restart ends this process.
        My.Settings("ReStart") = True
        My.Settings.Save()
        Application.Restart()

    End Sub

    Private Sub ButtonReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonReturn.Click
        Dim CallModule As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name

        Me.Hide()
        Me.Close()
        FormMain.Show()

        '別のFormからコードを呼ぶ
        FormMain.FormMainLoad(CallModule)
    End Sub

    Private Sub ButtonGuide_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonGuide.Click
        ' Filled here too, as FormSetting may have been opened by /FormSetting=Show.
        FormGuide.TextBoxGuide.Text = FormGuideMessage
        FormGuide.Show()
    End Sub

End Class
