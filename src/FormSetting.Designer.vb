<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSetting
    Inherits System.Windows.Forms.Form

    'Form は Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナに必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PropertyGridSetting = New System.Windows.Forms.PropertyGrid()
        Me.ButtonReStart = New System.Windows.Forms.Button()
        Me.ButtonReturn = New System.Windows.Forms.Button()
        Me.ButtonGuide = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'PropertyGridSetting
        '
        Me.PropertyGridSetting.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropertyGridSetting.Location = New System.Drawing.Point(12, 12)
        Me.PropertyGridSetting.Name = "PropertyGridSetting"
        Me.PropertyGridSetting.PropertySort = System.Windows.Forms.PropertySort.Alphabetical
        Me.PropertyGridSetting.Size = New System.Drawing.Size(660, 339)
        Me.PropertyGridSetting.TabIndex = 0
        Me.PropertyGridSetting.ToolbarVisible = False
        '
        'ButtonReStart
        '
        Me.ButtonReStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonReStart.Location = New System.Drawing.Point(532, 361)
        Me.ButtonReStart.Name = "ButtonReStart"
        Me.ButtonReStart.Size = New System.Drawing.Size(66, 30)
        Me.ButtonReStart.TabIndex = 1
        Me.ButtonReStart.Text = "ReStart"
        Me.ButtonReStart.UseVisualStyleBackColor = False
        '
        'ButtonReturn
        '
        Me.ButtonReturn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonReturn.BackColor = System.Drawing.Color.SkyBlue
        Me.ButtonReturn.Location = New System.Drawing.Point(606, 361)
        Me.ButtonReturn.Name = "ButtonReturn"
        Me.ButtonReturn.Size = New System.Drawing.Size(66, 30)
        Me.ButtonReturn.TabIndex = 2
        Me.ButtonReturn.Text = "Return"
        Me.ButtonReturn.UseVisualStyleBackColor = False
        '
        'ButtonGuide
        '
        Me.ButtonGuide.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonGuide.Location = New System.Drawing.Point(12, 361)
        Me.ButtonGuide.Name = "ButtonGuide"
        Me.ButtonGuide.Size = New System.Drawing.Size(66, 30)
        Me.ButtonGuide.TabIndex = 3
        Me.ButtonGuide.Text = "Guide"
        Me.ButtonGuide.UseVisualStyleBackColor = True
        '
        'FormSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonReturn
        Me.ClientSize = New System.Drawing.Size(684, 399)
        Me.Controls.Add(Me.ButtonGuide)
        Me.Controls.Add(Me.ButtonReturn)
        Me.Controls.Add(Me.ButtonReStart)
        Me.Controls.Add(Me.PropertyGridSetting)
        Me.Name = "FormSetting"
        Me.Text = "AsToyBox  Ver x.xx"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PropertyGridSetting As System.Windows.Forms.PropertyGrid
    Friend WithEvents ButtonReStart As System.Windows.Forms.Button
    Friend WithEvents ButtonReturn As System.Windows.Forms.Button
    Friend WithEvents ButtonGuide As System.Windows.Forms.Button
End Class
