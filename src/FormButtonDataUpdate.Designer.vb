<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormButtonDataUpdate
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
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormButtonDataUpdate))
        Me.ButtonReStart = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.LabelPath = New System.Windows.Forms.Label()
        Me.TextBoxFile = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBoxPath = New System.Windows.Forms.TextBox()
        Me.TextBoxText = New System.Windows.Forms.TextBox()
        Me.TextBoxImage = New System.Windows.Forms.TextBox()
        Me.TextBoxParameter = New System.Windows.Forms.TextBox()
        Me.TextBoxColorOn = New System.Windows.Forms.TextBox()
        Me.TextBoxColorOff = New System.Windows.Forms.TextBox()
        Me.LabelButtonBank = New System.Windows.Forms.Label()
        Me.TextBoxBank = New System.Windows.Forms.TextBox()
        Me.TextBoxBangou = New System.Windows.Forms.TextBox()
        Me.LabelBangou = New System.Windows.Forms.Label()
        Me.ButtonClear = New System.Windows.Forms.Button()
        Me.CheckBoxInternalCommand = New System.Windows.Forms.CheckBox()
        Me.CheckBoxDateTimeAlarm = New System.Windows.Forms.CheckBox()
        Me.CheckBoxParameter = New System.Windows.Forms.CheckBox()
        Me.PictureBoxSizeChange = New System.Windows.Forms.PictureBox()
        Me.RadioButtonName = New System.Windows.Forms.RadioButton()
        Me.RadioButtonMdd1 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonHmm1 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonClear = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSpace = New System.Windows.Forms.RadioButton()
        Me.RadioButtonHmm2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonMdd2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonAuto = New System.Windows.Forms.RadioButton()
        Me.Button1d = New System.Windows.Forms.Button()
        Me.Button1H = New System.Windows.Forms.Button()
        Me.Button10m = New System.Windows.Forms.Button()
        Me.Button1M = New System.Windows.Forms.Button()
        Me.Button1Min = New System.Windows.Forms.Button()
        CType(Me.PictureBoxSizeChange, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonReStart
        '
        Me.ButtonReStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonReStart.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonReStart.Enabled = False
        Me.ButtonReStart.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonReStart.Location = New System.Drawing.Point(246, 357)
        Me.ButtonReStart.Name = "ButtonReStart"
        Me.ButtonReStart.Size = New System.Drawing.Size(60, 30)
        Me.ButtonReStart.TabIndex = 0
        Me.ButtonReStart.TabStop = False
        Me.ButtonReStart.Text = "ReStart"
        Me.ButtonReStart.UseVisualStyleBackColor = False
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonCancel.Location = New System.Drawing.Point(180, 357)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(60, 30)
        Me.ButtonCancel.TabIndex = 1
        Me.ButtonCancel.TabStop = False
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'LabelPath
        '
        Me.LabelPath.AutoSize = True
        Me.LabelPath.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelPath.Location = New System.Drawing.Point(44, 13)
        Me.LabelPath.Name = "LabelPath"
        Me.LabelPath.Size = New System.Drawing.Size(29, 12)
        Me.LabelPath.TabIndex = 2
        Me.LabelPath.Text = "Path"
        Me.LabelPath.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxFile
        '
        Me.TextBoxFile.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxFile.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxFile.Location = New System.Drawing.Point(80, 60)
        Me.TextBoxFile.Name = "TextBoxFile"
        Me.TextBoxFile.Size = New System.Drawing.Size(226, 19)
        Me.TextBoxFile.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(20, 329)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "ColorOff"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(44, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "File"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(44, 113)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Text"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(38, 208)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 12)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Image"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(14, 234)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 12)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Parameter"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(26, 303)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(47, 12)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "ColorOn"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxPath
        '
        Me.TextBoxPath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxPath.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxPath.Location = New System.Drawing.Point(80, 10)
        Me.TextBoxPath.Name = "TextBoxPath"
        Me.TextBoxPath.Size = New System.Drawing.Size(226, 19)
        Me.TextBoxPath.TabIndex = 0
        '
        'TextBoxText
        '
        Me.TextBoxText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxText.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxText.Location = New System.Drawing.Point(80, 110)
        Me.TextBoxText.Name = "TextBoxText"
        Me.TextBoxText.Size = New System.Drawing.Size(226, 19)
        Me.TextBoxText.TabIndex = 2
        '
        'TextBoxImage
        '
        Me.TextBoxImage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxImage.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxImage.Location = New System.Drawing.Point(79, 205)
        Me.TextBoxImage.Name = "TextBoxImage"
        Me.TextBoxImage.Size = New System.Drawing.Size(226, 19)
        Me.TextBoxImage.TabIndex = 3
        '
        'TextBoxParameter
        '
        Me.TextBoxParameter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxParameter.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxParameter.Location = New System.Drawing.Point(79, 231)
        Me.TextBoxParameter.Name = "TextBoxParameter"
        Me.TextBoxParameter.Size = New System.Drawing.Size(226, 19)
        Me.TextBoxParameter.TabIndex = 4
        '
        'TextBoxColorOn
        '
        Me.TextBoxColorOn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxColorOn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxColorOn.Location = New System.Drawing.Point(79, 300)
        Me.TextBoxColorOn.Name = "TextBoxColorOn"
        Me.TextBoxColorOn.Size = New System.Drawing.Size(226, 19)
        Me.TextBoxColorOn.TabIndex = 5
        '
        'TextBoxColorOff
        '
        Me.TextBoxColorOff.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxColorOff.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxColorOff.Location = New System.Drawing.Point(79, 326)
        Me.TextBoxColorOff.Name = "TextBoxColorOff"
        Me.TextBoxColorOff.Size = New System.Drawing.Size(226, 19)
        Me.TextBoxColorOff.TabIndex = 6
        '
        'LabelButtonBank
        '
        Me.LabelButtonBank.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelButtonBank.AutoSize = True
        Me.LabelButtonBank.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelButtonBank.Location = New System.Drawing.Point(10, 353)
        Me.LabelButtonBank.Name = "LabelButtonBank"
        Me.LabelButtonBank.Size = New System.Drawing.Size(29, 12)
        Me.LabelButtonBank.TabIndex = 16
        Me.LabelButtonBank.Text = "Bank"
        Me.LabelButtonBank.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxBank
        '
        Me.TextBoxBank.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBoxBank.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxBank.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxBank.Location = New System.Drawing.Point(12, 368)
        Me.TextBoxBank.Name = "TextBoxBank"
        Me.TextBoxBank.ReadOnly = True
        Me.TextBoxBank.Size = New System.Drawing.Size(24, 19)
        Me.TextBoxBank.TabIndex = 17
        Me.TextBoxBank.TabStop = False
        Me.TextBoxBank.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxBangou
        '
        Me.TextBoxBangou.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBoxBangou.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxBangou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxBangou.Location = New System.Drawing.Point(54, 368)
        Me.TextBoxBangou.Name = "TextBoxBangou"
        Me.TextBoxBangou.ReadOnly = True
        Me.TextBoxBangou.Size = New System.Drawing.Size(36, 19)
        Me.TextBoxBangou.TabIndex = 19
        Me.TextBoxBangou.TabStop = False
        Me.TextBoxBangou.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelBangou
        '
        Me.LabelBangou.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelBangou.AutoSize = True
        Me.LabelBangou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelBangou.Location = New System.Drawing.Point(52, 353)
        Me.LabelBangou.Name = "LabelBangou"
        Me.LabelBangou.Size = New System.Drawing.Size(41, 12)
        Me.LabelBangou.TabIndex = 18
        Me.LabelBangou.Text = "Bangou"
        Me.LabelBangou.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonClear
        '
        Me.ButtonClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonClear.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonClear.Location = New System.Drawing.Point(114, 357)
        Me.ButtonClear.Name = "ButtonClear"
        Me.ButtonClear.Size = New System.Drawing.Size(60, 30)
        Me.ButtonClear.TabIndex = 20
        Me.ButtonClear.TabStop = False
        Me.ButtonClear.Text = "Clear"
        Me.ButtonClear.UseVisualStyleBackColor = True
        '
        'CheckBoxInternalCommand
        '
        Me.CheckBoxInternalCommand.AutoSize = True
        Me.CheckBoxInternalCommand.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxInternalCommand.Location = New System.Drawing.Point(80, 35)
        Me.CheckBoxInternalCommand.Name = "CheckBoxInternalCommand"
        Me.CheckBoxInternalCommand.Size = New System.Drawing.Size(114, 16)
        Me.CheckBoxInternalCommand.TabIndex = 21
        Me.CheckBoxInternalCommand.TabStop = False
        Me.CheckBoxInternalCommand.Text = "InternalCommand"
        Me.CheckBoxInternalCommand.UseVisualStyleBackColor = True
        '
        'CheckBoxDateTimeAlarm
        '
        Me.CheckBoxDateTimeAlarm.AutoSize = True
        Me.CheckBoxDateTimeAlarm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxDateTimeAlarm.Location = New System.Drawing.Point(80, 85)
        Me.CheckBoxDateTimeAlarm.Name = "CheckBoxDateTimeAlarm"
        Me.CheckBoxDateTimeAlarm.Size = New System.Drawing.Size(102, 16)
        Me.CheckBoxDateTimeAlarm.TabIndex = 22
        Me.CheckBoxDateTimeAlarm.TabStop = False
        Me.CheckBoxDateTimeAlarm.Text = "DateTimeAlarm"
        Me.CheckBoxDateTimeAlarm.UseVisualStyleBackColor = True
        '
        'CheckBoxParameter
        '
        Me.CheckBoxParameter.AutoSize = True
        Me.CheckBoxParameter.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxParameter.Location = New System.Drawing.Point(79, 256)
        Me.CheckBoxParameter.Name = "CheckBoxParameter"
        Me.CheckBoxParameter.Size = New System.Drawing.Size(138, 16)
        Me.CheckBoxParameter.TabIndex = 23
        Me.CheckBoxParameter.TabStop = False
        Me.CheckBoxParameter.Text = "yyyy/MM/dd HH:mm:00"
        Me.CheckBoxParameter.UseVisualStyleBackColor = True
        '
        'PictureBoxSizeChange
        '
        Me.PictureBoxSizeChange.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxSizeChange.Image = CType(resources.GetObject("PictureBoxSizeChange.Image"), System.Drawing.Image)
        Me.PictureBoxSizeChange.Location = New System.Drawing.Point(304, 385)
        Me.PictureBoxSizeChange.Name = "PictureBoxSizeChange"
        Me.PictureBoxSizeChange.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxSizeChange.TabIndex = 34
        Me.PictureBoxSizeChange.TabStop = False
        '
        'RadioButtonName
        '
        Me.RadioButtonName.AutoSize = True
        Me.RadioButtonName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonName.Location = New System.Drawing.Point(80, 157)
        Me.RadioButtonName.Name = "RadioButtonName"
        Me.RadioButtonName.Size = New System.Drawing.Size(47, 16)
        Me.RadioButtonName.TabIndex = 35
        Me.RadioButtonName.Text = "Name"
        Me.RadioButtonName.UseVisualStyleBackColor = True
        '
        'RadioButtonMdd1
        '
        Me.RadioButtonMdd1.AutoSize = True
        Me.RadioButtonMdd1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonMdd1.Location = New System.Drawing.Point(199, 157)
        Me.RadioButtonMdd1.Name = "RadioButtonMdd1"
        Me.RadioButtonMdd1.Size = New System.Drawing.Size(53, 16)
        Me.RadioButtonMdd1.TabIndex = 36
        Me.RadioButtonMdd1.Text = "M/dd1"
        Me.RadioButtonMdd1.UseVisualStyleBackColor = True
        '
        'RadioButtonHmm1
        '
        Me.RadioButtonHmm1.AutoSize = True
        Me.RadioButtonHmm1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonHmm1.Location = New System.Drawing.Point(252, 157)
        Me.RadioButtonHmm1.Name = "RadioButtonHmm1"
        Me.RadioButtonHmm1.Size = New System.Drawing.Size(53, 16)
        Me.RadioButtonHmm1.TabIndex = 37
        Me.RadioButtonHmm1.Text = "H:mm1"
        Me.RadioButtonHmm1.UseVisualStyleBackColor = True
        '
        'RadioButtonClear
        '
        Me.RadioButtonClear.AutoSize = True
        Me.RadioButtonClear.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClear.Location = New System.Drawing.Point(80, 135)
        Me.RadioButtonClear.Name = "RadioButtonClear"
        Me.RadioButtonClear.Size = New System.Drawing.Size(53, 16)
        Me.RadioButtonClear.TabIndex = 38
        Me.RadioButtonClear.Text = "Clear"
        Me.RadioButtonClear.UseVisualStyleBackColor = True
        '
        'RadioButtonSpace
        '
        Me.RadioButtonSpace.AutoSize = True
        Me.RadioButtonSpace.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonSpace.Location = New System.Drawing.Point(80, 179)
        Me.RadioButtonSpace.Name = "RadioButtonSpace"
        Me.RadioButtonSpace.Size = New System.Drawing.Size(65, 16)
        Me.RadioButtonSpace.TabIndex = 39
        Me.RadioButtonSpace.Text = "(Space)"
        Me.RadioButtonSpace.UseVisualStyleBackColor = True
        '
        'RadioButtonHmm2
        '
        Me.RadioButtonHmm2.AutoSize = True
        Me.RadioButtonHmm2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonHmm2.Location = New System.Drawing.Point(252, 179)
        Me.RadioButtonHmm2.Name = "RadioButtonHmm2"
        Me.RadioButtonHmm2.Size = New System.Drawing.Size(53, 16)
        Me.RadioButtonHmm2.TabIndex = 41
        Me.RadioButtonHmm2.Text = "H:mm2"
        Me.RadioButtonHmm2.UseVisualStyleBackColor = True
        '
        'RadioButtonMdd2
        '
        Me.RadioButtonMdd2.AutoSize = True
        Me.RadioButtonMdd2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonMdd2.Location = New System.Drawing.Point(199, 179)
        Me.RadioButtonMdd2.Name = "RadioButtonMdd2"
        Me.RadioButtonMdd2.Size = New System.Drawing.Size(53, 16)
        Me.RadioButtonMdd2.TabIndex = 40
        Me.RadioButtonMdd2.Text = "M/dd2"
        Me.RadioButtonMdd2.UseVisualStyleBackColor = True
        '
        'RadioButtonAuto
        '
        Me.RadioButtonAuto.AutoSize = True
        Me.RadioButtonAuto.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonAuto.Location = New System.Drawing.Point(139, 135)
        Me.RadioButtonAuto.Name = "RadioButtonAuto"
        Me.RadioButtonAuto.Size = New System.Drawing.Size(47, 16)
        Me.RadioButtonAuto.TabIndex = 42
        Me.RadioButtonAuto.Text = "Auto"
        Me.RadioButtonAuto.UseVisualStyleBackColor = True
        '
        'Button1d
        '
        Me.Button1d.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1d.Location = New System.Drawing.Point(175, 276)
        Me.Button1d.Name = "Button1d"
        Me.Button1d.Size = New System.Drawing.Size(26, 18)
        Me.Button1d.TabIndex = 43
        Me.Button1d.TabStop = False
        Me.Button1d.Text = "1d"
        Me.Button1d.UseVisualStyleBackColor = True
        '
        'Button1H
        '
        Me.Button1H.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1H.Location = New System.Drawing.Point(207, 276)
        Me.Button1H.Name = "Button1H"
        Me.Button1H.Size = New System.Drawing.Size(26, 18)
        Me.Button1H.TabIndex = 44
        Me.Button1H.TabStop = False
        Me.Button1H.Text = "1H"
        Me.Button1H.UseVisualStyleBackColor = True
        '
        'Button10m
        '
        Me.Button10m.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button10m.Location = New System.Drawing.Point(239, 276)
        Me.Button10m.Name = "Button10m"
        Me.Button10m.Size = New System.Drawing.Size(32, 18)
        Me.Button10m.TabIndex = 45
        Me.Button10m.TabStop = False
        Me.Button10m.Text = "10m"
        Me.Button10m.UseVisualStyleBackColor = True
        '
        'Button1M
        '
        Me.Button1M.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1M.Location = New System.Drawing.Point(143, 276)
        Me.Button1M.Name = "Button1M"
        Me.Button1M.Size = New System.Drawing.Size(26, 18)
        Me.Button1M.TabIndex = 46
        Me.Button1M.TabStop = False
        Me.Button1M.Text = "1M"
        Me.Button1M.UseVisualStyleBackColor = True
        '
        'Button1Min
        '
        Me.Button1Min.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1Min.Location = New System.Drawing.Point(277, 276)
        Me.Button1Min.Name = "Button1Min"
        Me.Button1Min.Size = New System.Drawing.Size(26, 18)
        Me.Button1Min.TabIndex = 47
        Me.Button1Min.TabStop = False
        Me.Button1Min.Text = "1m"
        Me.Button1Min.UseVisualStyleBackColor = True
        '
        'FormButtonDataUpdate
        '
        Me.AcceptButton = Me.ButtonCancel
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(318, 399)
        Me.Controls.Add(Me.Button1Min)
        Me.Controls.Add(Me.Button1M)
        Me.Controls.Add(Me.Button10m)
        Me.Controls.Add(Me.Button1H)
        Me.Controls.Add(Me.Button1d)
        Me.Controls.Add(Me.RadioButtonAuto)
        Me.Controls.Add(Me.RadioButtonHmm2)
        Me.Controls.Add(Me.RadioButtonMdd2)
        Me.Controls.Add(Me.RadioButtonSpace)
        Me.Controls.Add(Me.RadioButtonClear)
        Me.Controls.Add(Me.RadioButtonHmm1)
        Me.Controls.Add(Me.RadioButtonMdd1)
        Me.Controls.Add(Me.RadioButtonName)
        Me.Controls.Add(Me.PictureBoxSizeChange)
        Me.Controls.Add(Me.CheckBoxParameter)
        Me.Controls.Add(Me.CheckBoxDateTimeAlarm)
        Me.Controls.Add(Me.CheckBoxInternalCommand)
        Me.Controls.Add(Me.ButtonClear)
        Me.Controls.Add(Me.TextBoxBangou)
        Me.Controls.Add(Me.LabelBangou)
        Me.Controls.Add(Me.TextBoxBank)
        Me.Controls.Add(Me.LabelButtonBank)
        Me.Controls.Add(Me.TextBoxColorOff)
        Me.Controls.Add(Me.TextBoxColorOn)
        Me.Controls.Add(Me.TextBoxParameter)
        Me.Controls.Add(Me.TextBoxImage)
        Me.Controls.Add(Me.TextBoxText)
        Me.Controls.Add(Me.TextBoxPath)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxFile)
        Me.Controls.Add(Me.LabelPath)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonReStart)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(800, 438)
        Me.MinimumSize = New System.Drawing.Size(334, 438)
        Me.Name = "FormButtonDataUpdate"
        Me.Text = "AsToyBox  Ver x.xx"
        CType(Me.PictureBoxSizeChange, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonReStart As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents LabelPath As System.Windows.Forms.Label
    Friend WithEvents TextBoxFile As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPath As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxText As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxImage As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxParameter As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxColorOn As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxColorOff As System.Windows.Forms.TextBox
    Friend WithEvents LabelButtonBank As System.Windows.Forms.Label
    Friend WithEvents TextBoxBank As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxBangou As System.Windows.Forms.TextBox
    Friend WithEvents LabelBangou As System.Windows.Forms.Label
    Friend WithEvents ButtonClear As System.Windows.Forms.Button
    Friend WithEvents CheckBoxInternalCommand As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDateTimeAlarm As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxParameter As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBoxSizeChange As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButtonName As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonMdd1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonHmm1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonClear As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSpace As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonHmm2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonMdd2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonAuto As System.Windows.Forms.RadioButton
    Friend WithEvents Button1d As System.Windows.Forms.Button
    Friend WithEvents Button1H As System.Windows.Forms.Button
    Friend WithEvents Button10m As System.Windows.Forms.Button
    Friend WithEvents Button1M As System.Windows.Forms.Button
    Friend WithEvents Button1Min As System.Windows.Forms.Button
End Class
