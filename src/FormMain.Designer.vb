Partial Class FormMain
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.ButtonSetting = New System.Windows.Forms.Button()
        Me.TextBoxPasoconKidouJikan = New System.Windows.Forms.TextBox()
        Me.ButtonHidden = New System.Windows.Forms.Button()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Button00 = New System.Windows.Forms.Button()
        Me.Button01 = New System.Windows.Forms.Button()
        Me.Button02 = New System.Windows.Forms.Button()
        Me.Button03 = New System.Windows.Forms.Button()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TimerInterval = New System.Windows.Forms.Timer(Me.components)
        Me.Button04 = New System.Windows.Forms.Button()
        Me.Button05 = New System.Windows.Forms.Button()
        Me.Button06 = New System.Windows.Forms.Button()
        Me.Button07 = New System.Windows.Forms.Button()
        Me.Button08 = New System.Windows.Forms.Button()
        Me.Button09 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.CheckBoxTopMost = New System.Windows.Forms.CheckBox()
        Me.TimerExplorer = New System.Windows.Forms.Timer(Me.components)
        Me.LabelCount = New System.Windows.Forms.Label()
        Me.PictureBoxSizeChange = New System.Windows.Forms.PictureBox()
        Me.ComboBoxInterval = New System.Windows.Forms.ComboBox()
        Me.TextBoxInterval = New System.Windows.Forms.TextBox()
        Me.LabelNetwork = New System.Windows.Forms.Label()
        Me.LabelCpuTemp = New System.Windows.Forms.Label()
        Me.LabelTempDot = New System.Windows.Forms.Label()
        Me.LabelTemp70 = New System.Windows.Forms.Label()
        Me.LabelTemp80 = New System.Windows.Forms.Label()
        Me.LabelTemp90 = New System.Windows.Forms.Label()
        Me.LabelTemp100 = New System.Windows.Forms.Label()
        Me.LabelTemp60 = New System.Windows.Forms.Label()
        Me.LabelTemp50 = New System.Windows.Forms.Label()
        Me.LabelTemp40 = New System.Windows.Forms.Label()
        Me.TextBoxDrive1 = New System.Windows.Forms.TextBox()
        Me.TextBoxDrive2 = New System.Windows.Forms.TextBox()
        Me.PictureBoxButtonBackground = New System.Windows.Forms.PictureBox()
        Me.ListBoxSort = New System.Windows.Forms.ListBox()
        Me.TextBoxDriveA = New System.Windows.Forms.TextBox()
        Me.TextBoxDriveC = New System.Windows.Forms.TextBox()
        Me.TextBoxDriveE = New System.Windows.Forms.TextBox()
        Me.TextBoxDriveG = New System.Windows.Forms.TextBox()
        Me.TextBoxDriveI = New System.Windows.Forms.TextBox()
        Me.TextBoxDriveK = New System.Windows.Forms.TextBox()
        Me.TextBoxDriveM = New System.Windows.Forms.TextBox()
        Me.TextBoxDriveO = New System.Windows.Forms.TextBox()
        Me.TextBoxDriveQ = New System.Windows.Forms.TextBox()
        Me.TextBoxDriveS = New System.Windows.Forms.TextBox()
        Me.TextBoxDriveU = New System.Windows.Forms.TextBox()
        Me.TextBoxDriveW = New System.Windows.Forms.TextBox()
        Me.TextBoxDriveY = New System.Windows.Forms.TextBox()
        Me.TextBoxDriveZ = New System.Windows.Forms.TextBox()
        Me.TextBoxDriveX = New System.Windows.Forms.TextBox()
        Me.TextBoxDriveV = New System.Windows.Forms.TextBox()
        Me.TextBoxDriveT = New System.Windows.Forms.TextBox()
        Me.TextBoxDriveR = New System.Windows.Forms.TextBox()
        Me.TextBoxDriveP = New System.Windows.Forms.TextBox()
        Me.TextBoxDriveN = New System.Windows.Forms.TextBox()
        Me.TextBoxDriveL = New System.Windows.Forms.TextBox()
        Me.TextBoxDriveJ = New System.Windows.Forms.TextBox()
        Me.TextBoxDriveH = New System.Windows.Forms.TextBox()
        Me.TextBoxDriveF = New System.Windows.Forms.TextBox()
        Me.TextBoxDriveD = New System.Windows.Forms.TextBox()
        Me.TextBoxDriveB = New System.Windows.Forms.TextBox()
        Me.TextBoxSharedFolderName3 = New System.Windows.Forms.TextBox()
        Me.TextBoxSharedFolderName2 = New System.Windows.Forms.TextBox()
        Me.TextBoxSharedFolderName1 = New System.Windows.Forms.TextBox()
        CType(Me.PictureBoxSizeChange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxButtonBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonClose
        '
        Me.ButtonClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonClose.BackColor = System.Drawing.Color.SkyBlue
        Me.ButtonClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonClose.Location = New System.Drawing.Point(253, 383)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(54, 30)
        Me.ButtonClose.TabIndex = 0
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = False
        '
        'ButtonSetting
        '
        Me.ButtonSetting.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonSetting.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSetting.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonSetting.Location = New System.Drawing.Point(133, 383)
        Me.ButtonSetting.Name = "ButtonSetting"
        Me.ButtonSetting.Size = New System.Drawing.Size(54, 30)
        Me.ButtonSetting.TabIndex = 2
        Me.ButtonSetting.Text = "Setting"
        Me.ButtonSetting.UseVisualStyleBackColor = False
        '
        'TextBoxPasoconKidouJikan
        '
        Me.TextBoxPasoconKidouJikan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBoxPasoconKidouJikan.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxPasoconKidouJikan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBoxPasoconKidouJikan.Location = New System.Drawing.Point(14, 367)
        Me.TextBoxPasoconKidouJikan.Multiline = True
        Me.TextBoxPasoconKidouJikan.Name = "TextBoxPasoconKidouJikan"
        Me.TextBoxPasoconKidouJikan.Size = New System.Drawing.Size(93, 18)
        Me.TextBoxPasoconKidouJikan.TabIndex = 21
        Me.TextBoxPasoconKidouJikan.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonHidden
        '
        Me.ButtonHidden.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonHidden.BackColor = System.Drawing.Color.GreenYellow
        Me.ButtonHidden.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonHidden.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonHidden.Location = New System.Drawing.Point(193, 383)
        Me.ButtonHidden.Name = "ButtonHidden"
        Me.ButtonHidden.Size = New System.Drawing.Size(54, 30)
        Me.ButtonHidden.TabIndex = 32
        Me.ButtonHidden.Text = "Hidden"
        Me.ButtonHidden.UseVisualStyleBackColor = False
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "TaskTrayToyBox"
        '
        'Button00
        '
        Me.Button00.BackColor = System.Drawing.SystemColors.Control
        Me.Button00.Location = New System.Drawing.Point(14, 12)
        Me.Button00.Name = "Button00"
        Me.Button00.Size = New System.Drawing.Size(54, 54)
        Me.Button00.TabIndex = 34
        Me.Button00.Text = "00"
        Me.Button00.UseVisualStyleBackColor = False
        '
        'Button01
        '
        Me.Button01.BackColor = System.Drawing.SystemColors.Control
        Me.Button01.Location = New System.Drawing.Point(74, 12)
        Me.Button01.Name = "Button01"
        Me.Button01.Size = New System.Drawing.Size(54, 54)
        Me.Button01.TabIndex = 35
        Me.Button01.Text = "01"
        Me.Button01.UseVisualStyleBackColor = False
        '
        'Button02
        '
        Me.Button02.BackColor = System.Drawing.SystemColors.Control
        Me.Button02.Location = New System.Drawing.Point(134, 12)
        Me.Button02.Name = "Button02"
        Me.Button02.Size = New System.Drawing.Size(54, 54)
        Me.Button02.TabIndex = 36
        Me.Button02.Text = "02"
        Me.Button02.UseVisualStyleBackColor = False
        '
        'Button03
        '
        Me.Button03.BackColor = System.Drawing.SystemColors.Control
        Me.Button03.Location = New System.Drawing.Point(194, 12)
        Me.Button03.Name = "Button03"
        Me.Button03.Size = New System.Drawing.Size(54, 54)
        Me.Button03.TabIndex = 37
        Me.Button03.Text = "03"
        Me.Button03.UseVisualStyleBackColor = False
        '
        'TimerInterval
        '
        Me.TimerInterval.Interval = 3000
        '
        'Button04
        '
        Me.Button04.BackColor = System.Drawing.SystemColors.Control
        Me.Button04.Location = New System.Drawing.Point(254, 12)
        Me.Button04.Name = "Button04"
        Me.Button04.Size = New System.Drawing.Size(54, 54)
        Me.Button04.TabIndex = 38
        Me.Button04.Text = "04"
        Me.Button04.UseVisualStyleBackColor = False
        '
        'Button05
        '
        Me.Button05.BackColor = System.Drawing.SystemColors.Control
        Me.Button05.Location = New System.Drawing.Point(14, 72)
        Me.Button05.Name = "Button05"
        Me.Button05.Size = New System.Drawing.Size(54, 54)
        Me.Button05.TabIndex = 39
        Me.Button05.Text = "05"
        Me.Button05.UseVisualStyleBackColor = False
        '
        'Button06
        '
        Me.Button06.BackColor = System.Drawing.SystemColors.Control
        Me.Button06.Location = New System.Drawing.Point(74, 72)
        Me.Button06.Name = "Button06"
        Me.Button06.Size = New System.Drawing.Size(54, 54)
        Me.Button06.TabIndex = 40
        Me.Button06.Text = "06"
        Me.Button06.UseVisualStyleBackColor = False
        '
        'Button07
        '
        Me.Button07.BackColor = System.Drawing.SystemColors.Control
        Me.Button07.Location = New System.Drawing.Point(134, 72)
        Me.Button07.Name = "Button07"
        Me.Button07.Size = New System.Drawing.Size(54, 54)
        Me.Button07.TabIndex = 41
        Me.Button07.Text = "07"
        Me.Button07.UseVisualStyleBackColor = False
        '
        'Button08
        '
        Me.Button08.BackColor = System.Drawing.SystemColors.Control
        Me.Button08.Location = New System.Drawing.Point(194, 72)
        Me.Button08.Name = "Button08"
        Me.Button08.Size = New System.Drawing.Size(54, 54)
        Me.Button08.TabIndex = 42
        Me.Button08.Text = "08"
        Me.Button08.UseVisualStyleBackColor = False
        '
        'Button09
        '
        Me.Button09.BackColor = System.Drawing.SystemColors.Control
        Me.Button09.Location = New System.Drawing.Point(254, 72)
        Me.Button09.Name = "Button09"
        Me.Button09.Size = New System.Drawing.Size(54, 54)
        Me.Button09.TabIndex = 43
        Me.Button09.Text = "09"
        Me.Button09.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.SystemColors.Control
        Me.Button10.Location = New System.Drawing.Point(14, 132)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(54, 54)
        Me.Button10.TabIndex = 44
        Me.Button10.Text = "10"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.SystemColors.Control
        Me.Button11.Location = New System.Drawing.Point(74, 132)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(54, 54)
        Me.Button11.TabIndex = 45
        Me.Button11.Text = "11"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.SystemColors.Control
        Me.Button12.Location = New System.Drawing.Point(134, 132)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(54, 54)
        Me.Button12.TabIndex = 46
        Me.Button12.Text = "12"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.SystemColors.Control
        Me.Button13.Location = New System.Drawing.Point(194, 132)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(54, 54)
        Me.Button13.TabIndex = 47
        Me.Button13.Text = "13"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.SystemColors.Control
        Me.Button14.Location = New System.Drawing.Point(254, 132)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(54, 54)
        Me.Button14.TabIndex = 48
        Me.Button14.Text = "14"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.SystemColors.Control
        Me.Button15.Location = New System.Drawing.Point(14, 192)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(54, 54)
        Me.Button15.TabIndex = 49
        Me.Button15.Text = "15"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.SystemColors.Control
        Me.Button16.Location = New System.Drawing.Point(74, 192)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(54, 54)
        Me.Button16.TabIndex = 50
        Me.Button16.Text = "16"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.SystemColors.Control
        Me.Button17.Location = New System.Drawing.Point(134, 192)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(54, 54)
        Me.Button17.TabIndex = 51
        Me.Button17.Text = "17"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.SystemColors.Control
        Me.Button18.Location = New System.Drawing.Point(194, 192)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(54, 54)
        Me.Button18.TabIndex = 52
        Me.Button18.Text = "18"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.SystemColors.Control
        Me.Button19.Location = New System.Drawing.Point(254, 192)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(54, 54)
        Me.Button19.TabIndex = 53
        Me.Button19.Text = "19"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.SystemColors.Control
        Me.Button20.Location = New System.Drawing.Point(14, 252)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(54, 54)
        Me.Button20.TabIndex = 54
        Me.Button20.Text = "20"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.SystemColors.Control
        Me.Button21.Location = New System.Drawing.Point(74, 252)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(54, 54)
        Me.Button21.TabIndex = 55
        Me.Button21.Text = "21"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.SystemColors.Control
        Me.Button22.Location = New System.Drawing.Point(134, 252)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(54, 54)
        Me.Button22.TabIndex = 56
        Me.Button22.Text = "22"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.SystemColors.Control
        Me.Button23.Location = New System.Drawing.Point(194, 252)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(54, 54)
        Me.Button23.TabIndex = 57
        Me.Button23.Text = "23"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.SystemColors.Control
        Me.Button24.Location = New System.Drawing.Point(254, 252)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(54, 54)
        Me.Button24.TabIndex = 58
        Me.Button24.Text = "24"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(14, 312)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(294, TabControlHeightMax)
        Me.TabControl.TabIndex = 60
        '
        'CheckBoxTopMost
        '
        Me.CheckBoxTopMost.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxTopMost.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxTopMost.Location = New System.Drawing.Point(14, 388)
        Me.CheckBoxTopMost.Name = "CheckBoxTopMost"
        Me.CheckBoxTopMost.Size = New System.Drawing.Size(48, 28)
        Me.CheckBoxTopMost.TabIndex = 61
        Me.CheckBoxTopMost.Text = "Top most"
        Me.CheckBoxTopMost.UseVisualStyleBackColor = True
        '
        'TimerExplorer
        '
        Me.TimerExplorer.Interval = 3000
        '
        'LabelCount
        '
        Me.LabelCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelCount.BackColor = System.Drawing.Color.Yellow
        Me.LabelCount.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelCount.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelCount.Location = New System.Drawing.Point(286, 369)
        Me.LabelCount.Name = "LabelCount"
        Me.LabelCount.Size = New System.Drawing.Size(18, 12)
        Me.LabelCount.TabIndex = 63
        Me.LabelCount.Text = "24"
        Me.LabelCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBoxSizeChange
        '
        Me.PictureBoxSizeChange.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxSizeChange.Image = CType(resources.GetObject("PictureBoxSizeChange.Image"), System.Drawing.Image)
        Me.PictureBoxSizeChange.Location = New System.Drawing.Point(362, 409)
        Me.PictureBoxSizeChange.Name = "PictureBoxSizeChange"
        Me.PictureBoxSizeChange.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxSizeChange.TabIndex = 33
        Me.PictureBoxSizeChange.TabStop = False
        '
        'ComboBoxInterval
        '
        Me.ComboBoxInterval.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxInterval.FormattingEnabled = True
        Me.ComboBoxInterval.Location = New System.Drawing.Point(62, 392)
        Me.ComboBoxInterval.Name = "ComboBoxInterval"
        Me.ComboBoxInterval.Size = New System.Drawing.Size(44, 20)
        Me.ComboBoxInterval.TabIndex = 64
        '
        'TextBoxInterval
        '
        Me.TextBoxInterval.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBoxInterval.Location = New System.Drawing.Point(62, 392)
        Me.TextBoxInterval.Multiline = True
        Me.TextBoxInterval.Name = "TextBoxInterval"
        Me.TextBoxInterval.ReadOnly = True
        Me.TextBoxInterval.Size = New System.Drawing.Size(28, 20)
        Me.TextBoxInterval.TabIndex = 65
        Me.TextBoxInterval.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelNetwork
        '
        Me.LabelNetwork.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelNetwork.AutoSize = True
        Me.LabelNetwork.BackColor = System.Drawing.SystemColors.Control
        Me.LabelNetwork.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelNetwork.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelNetwork.Location = New System.Drawing.Point(138, 370)
        Me.LabelNetwork.Name = "LabelNetwork"
        Me.LabelNetwork.Size = New System.Drawing.Size(47, 12)
        Me.LabelNetwork.TabIndex = 67
        Me.LabelNetwork.Text = "Network"
        Me.LabelNetwork.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelNetwork.Visible = False
        '
        'LabelCpuTemp
        '
        Me.LabelCpuTemp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelCpuTemp.AutoSize = True
        Me.LabelCpuTemp.Location = New System.Drawing.Point(256, 368)
        Me.LabelCpuTemp.Name = "LabelCpuTemp"
        Me.LabelCpuTemp.Size = New System.Drawing.Size(29, 12)
        Me.LabelCpuTemp.TabIndex = 68
        Me.LabelCpuTemp.Text = "--ﾟC"
        Me.LabelCpuTemp.Visible = False
        '
        'LabelTempDot
        '
        Me.LabelTempDot.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelTempDot.ForeColor = System.Drawing.Color.Lime
        Me.LabelTempDot.Location = New System.Drawing.Point(1, 325)
        Me.LabelTempDot.Name = "LabelTempDot"
        Me.LabelTempDot.Size = New System.Drawing.Size(12, 11)
        Me.LabelTempDot.TabIndex = 70
        Me.LabelTempDot.Text = "●"
        Me.LabelTempDot.Visible = False
        '
        'LabelTemp70
        '
        Me.LabelTemp70.AutoSize = True
        Me.LabelTemp70.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelTemp70.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LabelTemp70.Location = New System.Drawing.Point(0, 184)
        Me.LabelTemp70.Name = "LabelTemp70"
        Me.LabelTemp70.Size = New System.Drawing.Size(17, 12)
        Me.LabelTemp70.TabIndex = 71
        Me.LabelTemp70.Text = "70"
        Me.LabelTemp70.Visible = False
        '
        'LabelTemp80
        '
        Me.LabelTemp80.AutoSize = True
        Me.LabelTemp80.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelTemp80.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LabelTemp80.Location = New System.Drawing.Point(0, 124)
        Me.LabelTemp80.Name = "LabelTemp80"
        Me.LabelTemp80.Size = New System.Drawing.Size(17, 12)
        Me.LabelTemp80.TabIndex = 72
        Me.LabelTemp80.Text = "80"
        Me.LabelTemp80.Visible = False
        '
        'LabelTemp90
        '
        Me.LabelTemp90.AutoSize = True
        Me.LabelTemp90.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelTemp90.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LabelTemp90.Location = New System.Drawing.Point(0, 64)
        Me.LabelTemp90.Name = "LabelTemp90"
        Me.LabelTemp90.Size = New System.Drawing.Size(17, 12)
        Me.LabelTemp90.TabIndex = 73
        Me.LabelTemp90.Text = "90"
        Me.LabelTemp90.Visible = False
        '
        'LabelTemp100
        '
        Me.LabelTemp100.AutoSize = True
        Me.LabelTemp100.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelTemp100.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LabelTemp100.Location = New System.Drawing.Point(0, 1)
        Me.LabelTemp100.Name = "LabelTemp100"
        Me.LabelTemp100.Size = New System.Drawing.Size(35, 12)
        Me.LabelTemp100.TabIndex = 74
        Me.LabelTemp100.Text = "100℃"
        Me.LabelTemp100.Visible = False
        '
        'LabelTemp60
        '
        Me.LabelTemp60.AutoSize = True
        Me.LabelTemp60.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelTemp60.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LabelTemp60.Location = New System.Drawing.Point(0, 244)
        Me.LabelTemp60.Name = "LabelTemp60"
        Me.LabelTemp60.Size = New System.Drawing.Size(17, 12)
        Me.LabelTemp60.TabIndex = 75
        Me.LabelTemp60.Text = "60"
        Me.LabelTemp60.Visible = False
        '
        'LabelTemp50
        '
        Me.LabelTemp50.AutoSize = True
        Me.LabelTemp50.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelTemp50.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LabelTemp50.Location = New System.Drawing.Point(0, 304)
        Me.LabelTemp50.Name = "LabelTemp50"
        Me.LabelTemp50.Size = New System.Drawing.Size(17, 12)
        Me.LabelTemp50.TabIndex = 76
        Me.LabelTemp50.Text = "50"
        Me.LabelTemp50.Visible = False
        '
        'LabelTemp40
        '
        Me.LabelTemp40.AutoSize = True
        Me.LabelTemp40.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelTemp40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LabelTemp40.Location = New System.Drawing.Point(0, 364)
        Me.LabelTemp40.Name = "LabelTemp40"
        Me.LabelTemp40.Size = New System.Drawing.Size(17, 12)
        Me.LabelTemp40.TabIndex = 77
        Me.LabelTemp40.Text = "40"
        Me.LabelTemp40.Visible = False
        '
        'TextBoxDrive1
        '
        Me.TextBoxDrive1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBoxDrive1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDrive1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDrive1.Location = New System.Drawing.Point(110, 368)
        Me.TextBoxDrive1.Name = "TextBoxDrive1"
        Me.TextBoxDrive1.ReadOnly = True
        Me.TextBoxDrive1.Size = New System.Drawing.Size(20, 19)
        Me.TextBoxDrive1.TabIndex = 78
        Me.TextBoxDrive1.Text = "E:"
        Me.TextBoxDrive1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxDrive2
        '
        Me.TextBoxDrive2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBoxDrive2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDrive2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDrive2.Location = New System.Drawing.Point(110, 393)
        Me.TextBoxDrive2.Name = "TextBoxDrive2"
        Me.TextBoxDrive2.ReadOnly = True
        Me.TextBoxDrive2.Size = New System.Drawing.Size(20, 19)
        Me.TextBoxDrive2.TabIndex = 79
        Me.TextBoxDrive2.Text = "S:"
        Me.TextBoxDrive2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PictureBoxButtonBackground
        '
        Me.PictureBoxButtonBackground.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBoxButtonBackground.Location = New System.Drawing.Point(15, 13)
        Me.PictureBoxButtonBackground.Name = "PictureBoxButtonBackground"
        Me.PictureBoxButtonBackground.Size = New System.Drawing.Size(292, 292)
        Me.PictureBoxButtonBackground.TabIndex = 81
        Me.PictureBoxButtonBackground.TabStop = False
        '
        'ListBoxSort
        '
        Me.ListBoxSort.FormattingEnabled = True
        Me.ListBoxSort.ItemHeight = 12
        Me.ListBoxSort.Location = New System.Drawing.Point(145, 207)
        Me.ListBoxSort.Name = "ListBoxSort"
        Me.ListBoxSort.Size = New System.Drawing.Size(120, 88)
        Me.ListBoxSort.TabIndex = 82
        Me.ListBoxSort.Visible = False
        '
        'TextBoxDriveA
        '
        Me.TextBoxDriveA.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDriveA.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDriveA.Location = New System.Drawing.Point(320, 13)
        Me.TextBoxDriveA.Name = "TextBoxDriveA"
        Me.TextBoxDriveA.ReadOnly = True
        Me.TextBoxDriveA.Size = New System.Drawing.Size(20, 19)
        Me.TextBoxDriveA.TabIndex = 83
        Me.TextBoxDriveA.Text = "Ａ"
        Me.TextBoxDriveA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDriveC
        '
        Me.TextBoxDriveC.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDriveC.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDriveC.Location = New System.Drawing.Point(320, 38)
        Me.TextBoxDriveC.Name = "TextBoxDriveC"
        Me.TextBoxDriveC.ReadOnly = True
        Me.TextBoxDriveC.Size = New System.Drawing.Size(20, 19)
        Me.TextBoxDriveC.TabIndex = 84
        Me.TextBoxDriveC.Text = "Ｃ"
        Me.TextBoxDriveC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDriveE
        '
        Me.TextBoxDriveE.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDriveE.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDriveE.Location = New System.Drawing.Point(320, 63)
        Me.TextBoxDriveE.Name = "TextBoxDriveE"
        Me.TextBoxDriveE.ReadOnly = True
        Me.TextBoxDriveE.Size = New System.Drawing.Size(20, 19)
        Me.TextBoxDriveE.TabIndex = 85
        Me.TextBoxDriveE.Text = "Ｅ"
        Me.TextBoxDriveE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDriveG
        '
        Me.TextBoxDriveG.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDriveG.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDriveG.Location = New System.Drawing.Point(320, 88)
        Me.TextBoxDriveG.Name = "TextBoxDriveG"
        Me.TextBoxDriveG.ReadOnly = True
        Me.TextBoxDriveG.Size = New System.Drawing.Size(20, 19)
        Me.TextBoxDriveG.TabIndex = 86
        Me.TextBoxDriveG.Text = "Ｇ"
        Me.TextBoxDriveG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDriveI
        '
        Me.TextBoxDriveI.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDriveI.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDriveI.Location = New System.Drawing.Point(320, 113)
        Me.TextBoxDriveI.Name = "TextBoxDriveI"
        Me.TextBoxDriveI.ReadOnly = True
        Me.TextBoxDriveI.Size = New System.Drawing.Size(20, 19)
        Me.TextBoxDriveI.TabIndex = 87
        Me.TextBoxDriveI.Text = "Ｉ"
        Me.TextBoxDriveI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDriveK
        '
        Me.TextBoxDriveK.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDriveK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDriveK.Location = New System.Drawing.Point(320, 138)
        Me.TextBoxDriveK.Name = "TextBoxDriveK"
        Me.TextBoxDriveK.ReadOnly = True
        Me.TextBoxDriveK.Size = New System.Drawing.Size(20, 19)
        Me.TextBoxDriveK.TabIndex = 88
        Me.TextBoxDriveK.Text = "Ｋ"
        Me.TextBoxDriveK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDriveM
        '
        Me.TextBoxDriveM.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDriveM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDriveM.Location = New System.Drawing.Point(320, 163)
        Me.TextBoxDriveM.Name = "TextBoxDriveM"
        Me.TextBoxDriveM.ReadOnly = True
        Me.TextBoxDriveM.Size = New System.Drawing.Size(20, 19)
        Me.TextBoxDriveM.TabIndex = 89
        Me.TextBoxDriveM.Text = "Ｍ"
        Me.TextBoxDriveM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDriveO
        '
        Me.TextBoxDriveO.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDriveO.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDriveO.Location = New System.Drawing.Point(320, 188)
        Me.TextBoxDriveO.Name = "TextBoxDriveO"
        Me.TextBoxDriveO.ReadOnly = True
        Me.TextBoxDriveO.Size = New System.Drawing.Size(20, 19)
        Me.TextBoxDriveO.TabIndex = 90
        Me.TextBoxDriveO.Text = "Ｏ"
        Me.TextBoxDriveO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDriveQ
        '
        Me.TextBoxDriveQ.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDriveQ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDriveQ.Location = New System.Drawing.Point(320, 213)
        Me.TextBoxDriveQ.Name = "TextBoxDriveQ"
        Me.TextBoxDriveQ.ReadOnly = True
        Me.TextBoxDriveQ.Size = New System.Drawing.Size(20, 19)
        Me.TextBoxDriveQ.TabIndex = 91
        Me.TextBoxDriveQ.Text = "Ｑ"
        Me.TextBoxDriveQ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDriveS
        '
        Me.TextBoxDriveS.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDriveS.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDriveS.Location = New System.Drawing.Point(320, 238)
        Me.TextBoxDriveS.Name = "TextBoxDriveS"
        Me.TextBoxDriveS.ReadOnly = True
        Me.TextBoxDriveS.Size = New System.Drawing.Size(20, 19)
        Me.TextBoxDriveS.TabIndex = 92
        Me.TextBoxDriveS.Text = "Ｓ"
        Me.TextBoxDriveS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDriveU
        '
        Me.TextBoxDriveU.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDriveU.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDriveU.Location = New System.Drawing.Point(320, 263)
        Me.TextBoxDriveU.Name = "TextBoxDriveU"
        Me.TextBoxDriveU.ReadOnly = True
        Me.TextBoxDriveU.Size = New System.Drawing.Size(20, 19)
        Me.TextBoxDriveU.TabIndex = 93
        Me.TextBoxDriveU.Text = "Ｕ"
        Me.TextBoxDriveU.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDriveW
        '
        Me.TextBoxDriveW.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDriveW.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDriveW.Location = New System.Drawing.Point(320, 288)
        Me.TextBoxDriveW.Name = "TextBoxDriveW"
        Me.TextBoxDriveW.ReadOnly = True
        Me.TextBoxDriveW.Size = New System.Drawing.Size(20, 19)
        Me.TextBoxDriveW.TabIndex = 94
        Me.TextBoxDriveW.Text = "Ｗ"
        Me.TextBoxDriveW.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDriveY
        '
        Me.TextBoxDriveY.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDriveY.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDriveY.Location = New System.Drawing.Point(320, 313)
        Me.TextBoxDriveY.Name = "TextBoxDriveY"
        Me.TextBoxDriveY.ReadOnly = True
        Me.TextBoxDriveY.Size = New System.Drawing.Size(20, 19)
        Me.TextBoxDriveY.TabIndex = 95
        Me.TextBoxDriveY.Text = "Ｙ"
        Me.TextBoxDriveY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDriveZ
        '
        Me.TextBoxDriveZ.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDriveZ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDriveZ.Location = New System.Drawing.Point(346, 313)
        Me.TextBoxDriveZ.Name = "TextBoxDriveZ"
        Me.TextBoxDriveZ.ReadOnly = True
        Me.TextBoxDriveZ.Size = New System.Drawing.Size(20, 19)
        Me.TextBoxDriveZ.TabIndex = 108
        Me.TextBoxDriveZ.Text = "Ｚ"
        Me.TextBoxDriveZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDriveX
        '
        Me.TextBoxDriveX.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDriveX.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDriveX.Location = New System.Drawing.Point(346, 288)
        Me.TextBoxDriveX.Name = "TextBoxDriveX"
        Me.TextBoxDriveX.ReadOnly = True
        Me.TextBoxDriveX.Size = New System.Drawing.Size(20, 19)
        Me.TextBoxDriveX.TabIndex = 107
        Me.TextBoxDriveX.Text = "Ｘ"
        Me.TextBoxDriveX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDriveV
        '
        Me.TextBoxDriveV.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDriveV.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDriveV.Location = New System.Drawing.Point(346, 263)
        Me.TextBoxDriveV.Name = "TextBoxDriveV"
        Me.TextBoxDriveV.ReadOnly = True
        Me.TextBoxDriveV.Size = New System.Drawing.Size(20, 19)
        Me.TextBoxDriveV.TabIndex = 106
        Me.TextBoxDriveV.Text = "Ｖ"
        Me.TextBoxDriveV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDriveT
        '
        Me.TextBoxDriveT.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDriveT.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDriveT.Location = New System.Drawing.Point(346, 238)
        Me.TextBoxDriveT.Name = "TextBoxDriveT"
        Me.TextBoxDriveT.ReadOnly = True
        Me.TextBoxDriveT.Size = New System.Drawing.Size(20, 19)
        Me.TextBoxDriveT.TabIndex = 105
        Me.TextBoxDriveT.Text = "Ｔ"
        Me.TextBoxDriveT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDriveR
        '
        Me.TextBoxDriveR.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDriveR.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDriveR.Location = New System.Drawing.Point(346, 213)
        Me.TextBoxDriveR.Name = "TextBoxDriveR"
        Me.TextBoxDriveR.ReadOnly = True
        Me.TextBoxDriveR.Size = New System.Drawing.Size(20, 19)
        Me.TextBoxDriveR.TabIndex = 104
        Me.TextBoxDriveR.Text = "Ｒ"
        Me.TextBoxDriveR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDriveP
        '
        Me.TextBoxDriveP.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDriveP.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDriveP.Location = New System.Drawing.Point(346, 188)
        Me.TextBoxDriveP.Name = "TextBoxDriveP"
        Me.TextBoxDriveP.ReadOnly = True
        Me.TextBoxDriveP.Size = New System.Drawing.Size(20, 19)
        Me.TextBoxDriveP.TabIndex = 103
        Me.TextBoxDriveP.Text = "Ｐ"
        Me.TextBoxDriveP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDriveN
        '
        Me.TextBoxDriveN.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDriveN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDriveN.Location = New System.Drawing.Point(346, 163)
        Me.TextBoxDriveN.Name = "TextBoxDriveN"
        Me.TextBoxDriveN.ReadOnly = True
        Me.TextBoxDriveN.Size = New System.Drawing.Size(20, 19)
        Me.TextBoxDriveN.TabIndex = 102
        Me.TextBoxDriveN.Text = "Ｎ"
        Me.TextBoxDriveN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDriveL
        '
        Me.TextBoxDriveL.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDriveL.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDriveL.Location = New System.Drawing.Point(346, 138)
        Me.TextBoxDriveL.Name = "TextBoxDriveL"
        Me.TextBoxDriveL.ReadOnly = True
        Me.TextBoxDriveL.Size = New System.Drawing.Size(20, 19)
        Me.TextBoxDriveL.TabIndex = 101
        Me.TextBoxDriveL.Text = "Ｌ"
        Me.TextBoxDriveL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDriveJ
        '
        Me.TextBoxDriveJ.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDriveJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDriveJ.Location = New System.Drawing.Point(346, 113)
        Me.TextBoxDriveJ.Name = "TextBoxDriveJ"
        Me.TextBoxDriveJ.ReadOnly = True
        Me.TextBoxDriveJ.Size = New System.Drawing.Size(20, 19)
        Me.TextBoxDriveJ.TabIndex = 100
        Me.TextBoxDriveJ.Text = "Ｊ"
        Me.TextBoxDriveJ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDriveH
        '
        Me.TextBoxDriveH.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDriveH.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDriveH.Location = New System.Drawing.Point(346, 88)
        Me.TextBoxDriveH.Name = "TextBoxDriveH"
        Me.TextBoxDriveH.ReadOnly = True
        Me.TextBoxDriveH.Size = New System.Drawing.Size(20, 19)
        Me.TextBoxDriveH.TabIndex = 99
        Me.TextBoxDriveH.Text = "Ｈ"
        Me.TextBoxDriveH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDriveF
        '
        Me.TextBoxDriveF.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDriveF.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDriveF.Location = New System.Drawing.Point(346, 63)
        Me.TextBoxDriveF.Name = "TextBoxDriveF"
        Me.TextBoxDriveF.ReadOnly = True
        Me.TextBoxDriveF.Size = New System.Drawing.Size(20, 19)
        Me.TextBoxDriveF.TabIndex = 98
        Me.TextBoxDriveF.Text = "Ｆ"
        Me.TextBoxDriveF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDriveD
        '
        Me.TextBoxDriveD.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDriveD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDriveD.Location = New System.Drawing.Point(346, 38)
        Me.TextBoxDriveD.Name = "TextBoxDriveD"
        Me.TextBoxDriveD.ReadOnly = True
        Me.TextBoxDriveD.Size = New System.Drawing.Size(20, 19)
        Me.TextBoxDriveD.TabIndex = 97
        Me.TextBoxDriveD.Text = "Ｄ"
        Me.TextBoxDriveD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDriveB
        '
        Me.TextBoxDriveB.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDriveB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxDriveB.Location = New System.Drawing.Point(346, 13)
        Me.TextBoxDriveB.Name = "TextBoxDriveB"
        Me.TextBoxDriveB.ReadOnly = True
        Me.TextBoxDriveB.Size = New System.Drawing.Size(20, 19)
        Me.TextBoxDriveB.TabIndex = 96
        Me.TextBoxDriveB.Text = "Ｂ"
        Me.TextBoxDriveB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxSharedFolderName3
        '
        Me.TextBoxSharedFolderName3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBoxSharedFolderName3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxSharedFolderName3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSharedFolderName3.Location = New System.Drawing.Point(320, 343)
        Me.TextBoxSharedFolderName3.Name = "TextBoxSharedFolderName3"
        Me.TextBoxSharedFolderName3.ReadOnly = True
        Me.TextBoxSharedFolderName3.Size = New System.Drawing.Size(46, 19)
        Me.TextBoxSharedFolderName3.TabIndex = 109
        Me.TextBoxSharedFolderName3.Text = "Shared3"
        '
        'TextBoxSharedFolderName2
        '
        Me.TextBoxSharedFolderName2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBoxSharedFolderName2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxSharedFolderName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSharedFolderName2.Location = New System.Drawing.Point(320, 368)
        Me.TextBoxSharedFolderName2.Name = "TextBoxSharedFolderName2"
        Me.TextBoxSharedFolderName2.ReadOnly = True
        Me.TextBoxSharedFolderName2.Size = New System.Drawing.Size(70, 19)
        Me.TextBoxSharedFolderName2.TabIndex = 111
        Me.TextBoxSharedFolderName2.Text = "Shared2"
        '
        'TextBoxSharedFolderName1
        '
        Me.TextBoxSharedFolderName1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBoxSharedFolderName1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxSharedFolderName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSharedFolderName1.Location = New System.Drawing.Point(320, 393)
        Me.TextBoxSharedFolderName1.Name = "TextBoxSharedFolderName1"
        Me.TextBoxSharedFolderName1.ReadOnly = True
        Me.TextBoxSharedFolderName1.Size = New System.Drawing.Size(70, 19)
        Me.TextBoxSharedFolderName1.TabIndex = 112
        Me.TextBoxSharedFolderName1.Text = "Shared1"
        '
        'FormMain
        '
        Me.AcceptButton = Me.ButtonHidden
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.ButtonHidden
        Me.ClientSize = New System.Drawing.Size(376, 423)
        Me.Controls.Add(Me.TextBoxSharedFolderName1)
        Me.Controls.Add(Me.TextBoxSharedFolderName2)
        Me.Controls.Add(Me.TextBoxSharedFolderName3)
        Me.Controls.Add(Me.TextBoxDriveZ)
        Me.Controls.Add(Me.TextBoxDriveX)
        Me.Controls.Add(Me.TextBoxDriveV)
        Me.Controls.Add(Me.TextBoxDriveT)
        Me.Controls.Add(Me.TextBoxDriveR)
        Me.Controls.Add(Me.TextBoxDriveP)
        Me.Controls.Add(Me.TextBoxDriveN)
        Me.Controls.Add(Me.TextBoxDriveL)
        Me.Controls.Add(Me.TextBoxDriveJ)
        Me.Controls.Add(Me.TextBoxDriveH)
        Me.Controls.Add(Me.TextBoxDriveF)
        Me.Controls.Add(Me.TextBoxDriveD)
        Me.Controls.Add(Me.TextBoxDriveB)
        Me.Controls.Add(Me.TextBoxDriveY)
        Me.Controls.Add(Me.TextBoxDriveW)
        Me.Controls.Add(Me.TextBoxDriveU)
        Me.Controls.Add(Me.TextBoxDriveS)
        Me.Controls.Add(Me.TextBoxDriveQ)
        Me.Controls.Add(Me.TextBoxDriveO)
        Me.Controls.Add(Me.TextBoxDriveM)
        Me.Controls.Add(Me.TextBoxDriveK)
        Me.Controls.Add(Me.TextBoxDriveI)
        Me.Controls.Add(Me.TextBoxDriveG)
        Me.Controls.Add(Me.TextBoxDriveE)
        Me.Controls.Add(Me.TextBoxDriveC)
        Me.Controls.Add(Me.TextBoxDriveA)
        Me.Controls.Add(Me.ListBoxSort)
        Me.Controls.Add(Me.LabelTempDot)
        Me.Controls.Add(Me.TextBoxDrive2)
        Me.Controls.Add(Me.TextBoxDrive1)
        Me.Controls.Add(Me.LabelCount)
        Me.Controls.Add(Me.TextBoxInterval)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button05)
        Me.Controls.Add(Me.Button00)
        Me.Controls.Add(Me.LabelCpuTemp)
        Me.Controls.Add(Me.LabelNetwork)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button09)
        Me.Controls.Add(Me.Button08)
        Me.Controls.Add(Me.Button07)
        Me.Controls.Add(Me.Button06)
        Me.Controls.Add(Me.Button04)
        Me.Controls.Add(Me.Button03)
        Me.Controls.Add(Me.Button02)
        Me.Controls.Add(Me.Button01)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonHidden)
        Me.Controls.Add(Me.TextBoxPasoconKidouJikan)
        Me.Controls.Add(Me.ButtonSetting)
        Me.Controls.Add(Me.PictureBoxSizeChange)
        Me.Controls.Add(Me.ComboBoxInterval)
        Me.Controls.Add(Me.LabelTemp70)
        Me.Controls.Add(Me.LabelTemp60)
        Me.Controls.Add(Me.LabelTemp80)
        Me.Controls.Add(Me.LabelTemp90)
        Me.Controls.Add(Me.LabelTemp100)
        Me.Controls.Add(Me.LabelTemp50)
        Me.Controls.Add(Me.LabelTemp40)
        Me.Controls.Add(Me.CheckBoxTopMost)
        Me.Controls.Add(Me.PictureBoxButtonBackground)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(FormWidthMax, FormHeightMax)
        Me.MinimumSize = New System.Drawing.Size(FormWidthMin, FormHeightMin)
        Me.Name = "FormMain"
        Me.ShowInTaskbar = False
        Me.Text = "AsToyBox  Ver x.xx"
        CType(Me.PictureBoxSizeChange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxButtonBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
