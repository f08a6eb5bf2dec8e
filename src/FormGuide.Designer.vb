<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormGuide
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
        Me.TextBoxGuide = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TextBoxGuide
        '
        Me.TextBoxGuide.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxGuide.Multiline = True
        Me.TextBoxGuide.Name = "TextBoxGuide"
        Me.TextBoxGuide.ReadOnly = True
        Me.TextBoxGuide.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxGuide.TabIndex = 0
        Me.TextBoxGuide.WordWrap = False
        '
        'FormGuide
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 261)
        Me.Controls.Add(Me.TextBoxGuide)
        Me.Name = "FormGuide"
        Me.Text = "AsToyBox  Ver x.xx"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxGuide As System.Windows.Forms.TextBox
End Class
