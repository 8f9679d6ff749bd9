Partial Class FormMaterial
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMaterial))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelParameters = New System.Windows.Forms.Label()
        Me.TextBoxNotes = New System.Windows.Forms.TextBox()
        Me.ButtonMaterialCancel = New System.Windows.Forms.Button()
        Me.TextBoxParameters = New System.Windows.Forms.TextBox()
        Me.ButtonMaterialSave = New System.Windows.Forms.Button()
        Me.TextBoxMaterial = New System.Windows.Forms.TextBox()
        Me.CBComOutput = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CBComBlow = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CBComWorkType = New System.Windows.Forms.ComboBox()
        Me.TextBoxComSpeed = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CBComSpeedDefault = New System.Windows.Forms.CheckBox()
        Me.CBComPowerDefault = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBoxComPMax1 = New System.Windows.Forms.TextBox()
        Me.TextBoxComPMin1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CBComEnLaser1 = New System.Windows.Forms.CheckBox()
        Me.CBComEnLaser2 = New System.Windows.Forms.CheckBox()
        Me.TextBoxComPMin2 = New System.Windows.Forms.TextBox()
        Me.TextBoxComPMax2 = New System.Windows.Forms.TextBox()
        Me.CBComEnLaser3 = New System.Windows.Forms.CheckBox()
        Me.TextBoxComPMin3 = New System.Windows.Forms.TextBox()
        Me.TextBoxComPMax3 = New System.Windows.Forms.TextBox()
        Me.CBComEnLaser4 = New System.Windows.Forms.CheckBox()
        Me.TextBoxComPMin4 = New System.Windows.Forms.TextBox()
        Me.TextBoxComPMax4 = New System.Windows.Forms.TextBox()
        Me.CBEngInvert = New System.Windows.Forms.CheckBox()
        Me.CBEngEnOptim = New System.Windows.Forms.CheckBox()
        Me.CBEngOptDirect = New System.Windows.Forms.CheckBox()
        Me.CBEngOptMode = New System.Windows.Forms.CheckBox()
        Me.CBEngSlope = New System.Windows.Forms.CheckBox()
        Me.TextBoxEngSlopeLen = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CBEngThickFont = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CBEngType = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBoxEngSpace = New System.Windows.Forms.TextBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.CBAutoSyncronize = New System.Windows.Forms.CheckBox()
        Me.GBScanParam = New System.Windows.Forms.GroupBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.CBEngCutBlow = New System.Windows.Forms.ComboBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.TextBoxEngCutClose = New System.Windows.Forms.TextBox()
        Me.CBEngCutDefaultPower = New System.Windows.Forms.CheckBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.TextBoxEngCutOffDelay = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.TextBoxEngCutOnDelay = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.TextBoxEngCutPmin6 = New System.Windows.Forms.TextBox()
        Me.TextBoxEngCutPmax6 = New System.Windows.Forms.TextBox()
        Me.TextBoxEngCutPmin5 = New System.Windows.Forms.TextBox()
        Me.TextBoxEngCutPmax5 = New System.Windows.Forms.TextBox()
        Me.TextBoxEngCutPmin4 = New System.Windows.Forms.TextBox()
        Me.TextBoxEngCutPmax4 = New System.Windows.Forms.TextBox()
        Me.TextBoxEngCutPmin3 = New System.Windows.Forms.TextBox()
        Me.TextBoxEngCutPmax3 = New System.Windows.Forms.TextBox()
        Me.TextBoxEngCutPmin2 = New System.Windows.Forms.TextBox()
        Me.TextBoxEngCutPmax2 = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.TextBoxEngCutPmin1 = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.TextBoxEngCutPmax1 = New System.Windows.Forms.TextBox()
        Me.CBEngCutDefaultSpeed = New System.Windows.Forms.CheckBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.TextBoxEngCutSpeed = New System.Windows.Forms.TextBox()
        Me.CBEngEnCut = New System.Windows.Forms.CheckBox()
        Me.GBCutParam = New System.Windows.Forms.GroupBox()
        Me.TextBoxCutSewWidth = New System.Windows.Forms.TextBox()
        Me.TextBoxCutThroughPower6 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TextBoxCutThroughPower5 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.CBCutEnSew = New System.Windows.Forms.CheckBox()
        Me.TextBoxCutThroughPower4 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBoxCutThroughPower3 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBoxCutThroughPower2 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBoxCutThroughPower = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.CBCutThroughMode = New System.Windows.Forms.CheckBox()
        Me.TextBoxCutOffDelay = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBoxCutOnDelay = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBoxCutClose = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBoxComType = New System.Windows.Forms.ComboBox()
        Me.GBDotParam = New System.Windows.Forms.GroupBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.GBPenParam = New System.Windows.Forms.GroupBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.CBComEnLaser6 = New System.Windows.Forms.CheckBox()
        Me.CBComEnLaser5 = New System.Windows.Forms.CheckBox()
        Me.TextBoxComPMin5 = New System.Windows.Forms.TextBox()
        Me.CBComEnZ = New System.Windows.Forms.CheckBox()
        Me.CBComEnZDown = New System.Windows.Forms.CheckBox()
        Me.TextBoxComZDownPos = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TextBoxComZUpPos = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.CBComEnZUp = New System.Windows.Forms.CheckBox()
        Me.TextBoxComDotInterval = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.TextBoxComZSpeed = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TextBoxComPMin6 = New System.Windows.Forms.TextBox()
        Me.TextBoxComPMax6 = New System.Windows.Forms.TextBox()
        Me.TextBoxComPMax5 = New System.Windows.Forms.TextBox()
        Me.ButtonMaterialUpdate = New System.Windows.Forms.Button()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.GBScanParam.SuspendLayout()
        Me.GBCutParam.SuspendLayout()
        Me.GBDotParam.SuspendLayout()
        Me.GBPenParam.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Material:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(22, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Notes:"
        '
        'LabelParameters
        '
        Me.LabelParameters.AutoSize = True
        Me.LabelParameters.Location = New System.Drawing.Point(299, 65)
        Me.LabelParameters.Name = "LabelParameters"
        Me.LabelParameters.Size = New System.Drawing.Size(63, 13)
        Me.LabelParameters.TabIndex = 21
        Me.LabelParameters.Text = "Parameters:"
        '
        'TextBoxNotes
        '
        Me.TextBoxNotes.Location = New System.Drawing.Point(18, 82)
        Me.TextBoxNotes.Multiline = True
        Me.TextBoxNotes.Name = "TextBoxNotes"
        Me.TextBoxNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxNotes.Size = New System.Drawing.Size(258, 511)
        Me.TextBoxNotes.TabIndex = 14
        Me.TextBoxNotes.Text = "Notes:"
        '
        'ButtonMaterialCancel
        '
        Me.ButtonMaterialCancel.Location = New System.Drawing.Point(18, 628)
        Me.ButtonMaterialCancel.Name = "ButtonMaterialCancel"
        Me.ButtonMaterialCancel.Size = New System.Drawing.Size(164, 27)
        Me.ButtonMaterialCancel.TabIndex = 19
        Me.ButtonMaterialCancel.Text = "Cancel"
        Me.ButtonMaterialCancel.UseVisualStyleBackColor = True
        '
        'TextBoxParameters
        '
        Me.TextBoxParameters.Location = New System.Drawing.Point(296, 82)
        Me.TextBoxParameters.Multiline = True
        Me.TextBoxParameters.Name = "TextBoxParameters"
        Me.TextBoxParameters.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxParameters.Size = New System.Drawing.Size(227, 511)
        Me.TextBoxParameters.TabIndex = 15
        Me.TextBoxParameters.Text = "Parameters:"
        Me.TextBoxParameters.WordWrap = False
        '
        'ButtonMaterialSave
        '
        Me.ButtonMaterialSave.Location = New System.Drawing.Point(188, 627)
        Me.ButtonMaterialSave.Name = "ButtonMaterialSave"
        Me.ButtonMaterialSave.Size = New System.Drawing.Size(164, 28)
        Me.ButtonMaterialSave.TabIndex = 16
        Me.ButtonMaterialSave.Text = "Apply To Main"
        Me.ButtonMaterialSave.UseVisualStyleBackColor = True
        '
        'TextBoxMaterial
        '
        Me.TextBoxMaterial.Location = New System.Drawing.Point(18, 30)
        Me.TextBoxMaterial.Name = "TextBoxMaterial"
        Me.TextBoxMaterial.Size = New System.Drawing.Size(258, 20)
        Me.TextBoxMaterial.TabIndex = 24
        '
        'CBComOutput
        '
        Me.CBComOutput.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBComOutput.FormattingEnabled = True
        Me.CBComOutput.Items.AddRange(New Object() {"Yes", "No"})
        Me.CBComOutput.Location = New System.Drawing.Point(869, 52)
        Me.CBComOutput.Name = "CBComOutput"
        Me.CBComOutput.Size = New System.Drawing.Size(72, 21)
        Me.CBComOutput.TabIndex = 26
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(810, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 13)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "Is Output:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(808, 107)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 13)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "If Blowing:"
        '
        'CBComBlow
        '
        Me.CBComBlow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBComBlow.FormattingEnabled = True
        Me.CBComBlow.Items.AddRange(New Object() {"Yes", "No"})
        Me.CBComBlow.Location = New System.Drawing.Point(870, 104)
        Me.CBComBlow.Name = "CBComBlow"
        Me.CBComBlow.Size = New System.Drawing.Size(72, 21)
        Me.CBComBlow.TabIndex = 28
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(550, 107)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 13)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "Pocessing Mode:"
        '
        'CBComWorkType
        '
        Me.CBComWorkType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBComWorkType.FormattingEnabled = True
        Me.CBComWorkType.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CBComWorkType.Items.AddRange(New Object() {"Scan", "Cut", "Dot", "Pen"})
        Me.CBComWorkType.Location = New System.Drawing.Point(645, 104)
        Me.CBComWorkType.Name = "CBComWorkType"
        Me.CBComWorkType.Size = New System.Drawing.Size(72, 21)
        Me.CBComWorkType.TabIndex = 30
        '
        'TextBoxComSpeed
        '
        Me.TextBoxComSpeed.Location = New System.Drawing.Point(645, 79)
        Me.TextBoxComSpeed.Name = "TextBoxComSpeed"
        Me.TextBoxComSpeed.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxComSpeed.TabIndex = 32
        Me.TextBoxComSpeed.Text = "325"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(598, 81)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 13)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "Speed:"
        '
        'CBComSpeedDefault
        '
        Me.CBComSpeedDefault.AutoSize = True
        Me.CBComSpeedDefault.Location = New System.Drawing.Point(722, 81)
        Me.CBComSpeedDefault.Name = "CBComSpeedDefault"
        Me.CBComSpeedDefault.Size = New System.Drawing.Size(60, 17)
        Me.CBComSpeedDefault.TabIndex = 34
        Me.CBComSpeedDefault.Text = "Default"
        Me.CBComSpeedDefault.UseVisualStyleBackColor = True
        '
        'CBComPowerDefault
        '
        Me.CBComPowerDefault.AutoSize = True
        Me.CBComPowerDefault.Location = New System.Drawing.Point(741, 149)
        Me.CBComPowerDefault.Name = "CBComPowerDefault"
        Me.CBComPowerDefault.Size = New System.Drawing.Size(60, 17)
        Me.CBComPowerDefault.TabIndex = 37
        Me.CBComPowerDefault.Text = "Default"
        Me.CBComPowerDefault.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(584, 131)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 13)
        Me.Label7.TabIndex = 36
        Me.Label7.Text = "Min Power (%)"
        '
        'TextBoxComPMax1
        '
        Me.TextBoxComPMax1.Location = New System.Drawing.Point(664, 147)
        Me.TextBoxComPMax1.Name = "TextBoxComPMax1"
        Me.TextBoxComPMax1.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxComPMax1.TabIndex = 35
        Me.TextBoxComPMax1.Text = "22"
        '
        'TextBoxComPMin1
        '
        Me.TextBoxComPMin1.Location = New System.Drawing.Point(587, 147)
        Me.TextBoxComPMin1.Name = "TextBoxComPMin1"
        Me.TextBoxComPMin1.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxComPMin1.TabIndex = 38
        Me.TextBoxComPMin1.Text = "12"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(664, 131)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(77, 13)
        Me.Label8.TabIndex = 39
        Me.Label8.Text = "Max Power (%)"
        '
        'CBComEnLaser1
        '
        Me.CBComEnLaser1.AutoSize = True
        Me.CBComEnLaser1.Location = New System.Drawing.Point(547, 149)
        Me.CBComEnLaser1.Name = "CBComEnLaser1"
        Me.CBComEnLaser1.Size = New System.Drawing.Size(35, 17)
        Me.CBComEnLaser1.TabIndex = 40
        Me.CBComEnLaser1.Text = "1:"
        Me.CBComEnLaser1.UseVisualStyleBackColor = True
        '
        'CBComEnLaser2
        '
        Me.CBComEnLaser2.AutoSize = True
        Me.CBComEnLaser2.Location = New System.Drawing.Point(547, 174)
        Me.CBComEnLaser2.Name = "CBComEnLaser2"
        Me.CBComEnLaser2.Size = New System.Drawing.Size(35, 17)
        Me.CBComEnLaser2.TabIndex = 44
        Me.CBComEnLaser2.Text = "2:"
        Me.CBComEnLaser2.UseVisualStyleBackColor = True
        '
        'TextBoxComPMin2
        '
        Me.TextBoxComPMin2.Location = New System.Drawing.Point(586, 173)
        Me.TextBoxComPMin2.Name = "TextBoxComPMin2"
        Me.TextBoxComPMin2.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxComPMin2.TabIndex = 43
        Me.TextBoxComPMin2.Text = "14"
        '
        'TextBoxComPMax2
        '
        Me.TextBoxComPMax2.Location = New System.Drawing.Point(663, 173)
        Me.TextBoxComPMax2.Name = "TextBoxComPMax2"
        Me.TextBoxComPMax2.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxComPMax2.TabIndex = 41
        Me.TextBoxComPMax2.Text = "24"
        '
        'CBComEnLaser3
        '
        Me.CBComEnLaser3.AutoSize = True
        Me.CBComEnLaser3.Location = New System.Drawing.Point(547, 200)
        Me.CBComEnLaser3.Name = "CBComEnLaser3"
        Me.CBComEnLaser3.Size = New System.Drawing.Size(35, 17)
        Me.CBComEnLaser3.TabIndex = 48
        Me.CBComEnLaser3.Text = "3:"
        Me.CBComEnLaser3.UseVisualStyleBackColor = True
        '
        'TextBoxComPMin3
        '
        Me.TextBoxComPMin3.Location = New System.Drawing.Point(586, 199)
        Me.TextBoxComPMin3.Name = "TextBoxComPMin3"
        Me.TextBoxComPMin3.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxComPMin3.TabIndex = 47
        Me.TextBoxComPMin3.Text = "16"
        '
        'TextBoxComPMax3
        '
        Me.TextBoxComPMax3.Location = New System.Drawing.Point(663, 199)
        Me.TextBoxComPMax3.Name = "TextBoxComPMax3"
        Me.TextBoxComPMax3.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxComPMax3.TabIndex = 45
        Me.TextBoxComPMax3.Text = "26"
        '
        'CBComEnLaser4
        '
        Me.CBComEnLaser4.AutoSize = True
        Me.CBComEnLaser4.Location = New System.Drawing.Point(547, 226)
        Me.CBComEnLaser4.Name = "CBComEnLaser4"
        Me.CBComEnLaser4.Size = New System.Drawing.Size(35, 17)
        Me.CBComEnLaser4.TabIndex = 52
        Me.CBComEnLaser4.Text = "4:"
        Me.CBComEnLaser4.UseVisualStyleBackColor = True
        '
        'TextBoxComPMin4
        '
        Me.TextBoxComPMin4.Location = New System.Drawing.Point(586, 224)
        Me.TextBoxComPMin4.Name = "TextBoxComPMin4"
        Me.TextBoxComPMin4.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxComPMin4.TabIndex = 51
        Me.TextBoxComPMin4.Text = "18"
        '
        'TextBoxComPMax4
        '
        Me.TextBoxComPMax4.Location = New System.Drawing.Point(663, 225)
        Me.TextBoxComPMax4.Name = "TextBoxComPMax4"
        Me.TextBoxComPMax4.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxComPMax4.TabIndex = 49
        Me.TextBoxComPMax4.Text = "28"
        '
        'CBEngInvert
        '
        Me.CBEngInvert.AutoSize = True
        Me.CBEngInvert.Location = New System.Drawing.Point(27, 20)
        Me.CBEngInvert.Name = "CBEngInvert"
        Me.CBEngInvert.Size = New System.Drawing.Size(112, 17)
        Me.CBEngInvert.TabIndex = 53
        Me.CBEngInvert.Text = "Negative Engrave"
        Me.CBEngInvert.UseVisualStyleBackColor = True
        '
        'CBEngEnOptim
        '
        Me.CBEngEnOptim.AutoSize = True
        Me.CBEngEnOptim.Location = New System.Drawing.Point(145, 20)
        Me.CBEngEnOptim.Name = "CBEngEnOptim"
        Me.CBEngEnOptim.Size = New System.Drawing.Size(100, 17)
        Me.CBEngEnOptim.TabIndex = 54
        Me.CBEngEnOptim.Text = "Optimized Scan"
        Me.CBEngEnOptim.UseVisualStyleBackColor = True
        '
        'CBEngOptDirect
        '
        Me.CBEngOptDirect.AutoSize = True
        Me.CBEngOptDirect.Location = New System.Drawing.Point(27, 42)
        Me.CBEngOptDirect.Name = "CBEngOptDirect"
        Me.CBEngOptDirect.Size = New System.Drawing.Size(89, 17)
        Me.CBEngOptDirect.TabIndex = 55
        Me.CBEngOptDirect.Text = "Output Direct"
        Me.CBEngOptDirect.UseVisualStyleBackColor = True
        '
        'CBEngOptMode
        '
        Me.CBEngOptMode.AutoSize = True
        Me.CBEngOptMode.Location = New System.Drawing.Point(124, 42)
        Me.CBEngOptMode.Name = "CBEngOptMode"
        Me.CBEngOptMode.Size = New System.Drawing.Size(121, 17)
        Me.CBEngOptMode.TabIndex = 56
        Me.CBEngOptMode.Text = "Independant Output"
        Me.CBEngOptMode.UseVisualStyleBackColor = True
        '
        'CBEngSlope
        '
        Me.CBEngSlope.AutoSize = True
        Me.CBEngSlope.Location = New System.Drawing.Point(27, 65)
        Me.CBEngSlope.Name = "CBEngSlope"
        Me.CBEngSlope.Size = New System.Drawing.Size(85, 17)
        Me.CBEngSlope.TabIndex = 57
        Me.CBEngSlope.Text = "Ramp Effect"
        Me.CBEngSlope.UseVisualStyleBackColor = True
        '
        'TextBoxEngSlopeLen
        '
        Me.TextBoxEngSlopeLen.Location = New System.Drawing.Point(101, 89)
        Me.TextBoxEngSlopeLen.Name = "TextBoxEngSlopeLen"
        Me.TextBoxEngSlopeLen.Size = New System.Drawing.Size(61, 20)
        Me.TextBoxEngSlopeLen.TabIndex = 58
        Me.TextBoxEngSlopeLen.Text = "2.51"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 92)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(74, 13)
        Me.Label9.TabIndex = 59
        Me.Label9.Text = "Ramp Length:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(168, 91)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(23, 13)
        Me.Label10.TabIndex = 60
        Me.Label10.Text = "mm"
        '
        'CBEngThickFont
        '
        Me.CBEngThickFont.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBEngThickFont.FormattingEnabled = True
        Me.CBEngThickFont.Items.AddRange(New Object() {"Un-process", "Intagilo", "Rilievi"})
        Me.CBEngThickFont.Location = New System.Drawing.Point(101, 115)
        Me.CBEngThickFont.Name = "CBEngThickFont"
        Me.CBEngThickFont.Size = New System.Drawing.Size(116, 21)
        Me.CBEngThickFont.TabIndex = 61
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(20, 117)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(66, 13)
        Me.Label11.TabIndex = 62
        Me.Label11.Text = "Overstriking:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(20, 144)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 13)
        Me.Label12.TabIndex = 64
        Me.Label12.Text = "Scan Mode:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CBEngType
        '
        Me.CBEngType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBEngType.FormattingEnabled = True
        Me.CBEngType.Items.AddRange(New Object() {"X_unilateralism", "X_swing", "Y_unilateralism", "Y-swing"})
        Me.CBEngType.Location = New System.Drawing.Point(101, 141)
        Me.CBEngType.Name = "CBEngType"
        Me.CBEngType.Size = New System.Drawing.Size(116, 21)
        Me.CBEngType.TabIndex = 63
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(34, 171)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(45, 13)
        Me.Label14.TabIndex = 66
        Me.Label14.Text = "Interval:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxEngSpace
        '
        Me.TextBoxEngSpace.Location = New System.Drawing.Point(99, 168)
        Me.TextBoxEngSpace.Name = "TextBoxEngSpace"
        Me.TextBoxEngSpace.Size = New System.Drawing.Size(74, 20)
        Me.TextBoxEngSpace.TabIndex = 65
        Me.TextBoxEngSpace.Text = "0.070"
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(15, 207)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(164, 17)
        Me.CheckBox12.TabIndex = 69
        Me.CheckBox12.Text = "Enable engrave circle handle"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(29, 233)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(70, 13)
        Me.Label15.TabIndex = 71
        Me.Label15.Text = "Max diameter"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(105, 230)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(57, 20)
        Me.TextBox12.TabIndex = 70
        Me.TextBox12.Text = "10"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(175, 233)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(23, 13)
        Me.Label16.TabIndex = 72
        Me.Label16.Text = "mm"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(175, 256)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(23, 13)
        Me.Label17.TabIndex = 75
        Me.Label17.Text = "mm"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(12, 256)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 13)
        Me.Label18.TabIndex = 74
        Me.Label18.Text = "Alternative circle"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(105, 256)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(57, 20)
        Me.TextBox13.TabIndex = 73
        Me.TextBox13.Text = "10"
        '
        'CBAutoSyncronize
        '
        Me.CBAutoSyncronize.AutoSize = True
        Me.CBAutoSyncronize.Location = New System.Drawing.Point(592, 640)
        Me.CBAutoSyncronize.Name = "CBAutoSyncronize"
        Me.CBAutoSyncronize.Size = New System.Drawing.Size(250, 17)
        Me.CBAutoSyncronize.TabIndex = 76
        Me.CBAutoSyncronize.Text = "Auto synchronize when Modify laser parameters"
        Me.CBAutoSyncronize.UseVisualStyleBackColor = True
        '
        'GBScanParam
        '
        Me.GBScanParam.Controls.Add(Me.Label76)
        Me.GBScanParam.Controls.Add(Me.CBEngCutBlow)
        Me.GBScanParam.Controls.Add(Me.Label75)
        Me.GBScanParam.Controls.Add(Me.TextBoxEngCutClose)
        Me.GBScanParam.Controls.Add(Me.CBEngCutDefaultPower)
        Me.GBScanParam.Controls.Add(Me.Label73)
        Me.GBScanParam.Controls.Add(Me.TextBoxEngCutOffDelay)
        Me.GBScanParam.Controls.Add(Me.Label72)
        Me.GBScanParam.Controls.Add(Me.TextBoxEngCutOnDelay)
        Me.GBScanParam.Controls.Add(Me.Label71)
        Me.GBScanParam.Controls.Add(Me.Label70)
        Me.GBScanParam.Controls.Add(Me.Label69)
        Me.GBScanParam.Controls.Add(Me.Label68)
        Me.GBScanParam.Controls.Add(Me.Label67)
        Me.GBScanParam.Controls.Add(Me.Label66)
        Me.GBScanParam.Controls.Add(Me.TextBoxEngCutPmin6)
        Me.GBScanParam.Controls.Add(Me.TextBoxEngCutPmax6)
        Me.GBScanParam.Controls.Add(Me.TextBoxEngCutPmin5)
        Me.GBScanParam.Controls.Add(Me.TextBoxEngCutPmax5)
        Me.GBScanParam.Controls.Add(Me.TextBoxEngCutPmin4)
        Me.GBScanParam.Controls.Add(Me.TextBoxEngCutPmax4)
        Me.GBScanParam.Controls.Add(Me.TextBoxEngCutPmin3)
        Me.GBScanParam.Controls.Add(Me.TextBoxEngCutPmax3)
        Me.GBScanParam.Controls.Add(Me.TextBoxEngCutPmin2)
        Me.GBScanParam.Controls.Add(Me.TextBoxEngCutPmax2)
        Me.GBScanParam.Controls.Add(Me.Label64)
        Me.GBScanParam.Controls.Add(Me.TextBoxEngCutPmin1)
        Me.GBScanParam.Controls.Add(Me.Label65)
        Me.GBScanParam.Controls.Add(Me.TextBoxEngCutPmax1)
        Me.GBScanParam.Controls.Add(Me.CBEngCutDefaultSpeed)
        Me.GBScanParam.Controls.Add(Me.Label63)
        Me.GBScanParam.Controls.Add(Me.TextBoxEngCutSpeed)
        Me.GBScanParam.Controls.Add(Me.CBEngEnCut)
        Me.GBScanParam.Controls.Add(Me.CBEngInvert)
        Me.GBScanParam.Controls.Add(Me.CBEngEnOptim)
        Me.GBScanParam.Controls.Add(Me.Label17)
        Me.GBScanParam.Controls.Add(Me.CBEngOptDirect)
        Me.GBScanParam.Controls.Add(Me.Label18)
        Me.GBScanParam.Controls.Add(Me.CBEngOptMode)
        Me.GBScanParam.Controls.Add(Me.TextBox13)
        Me.GBScanParam.Controls.Add(Me.CBEngSlope)
        Me.GBScanParam.Controls.Add(Me.Label16)
        Me.GBScanParam.Controls.Add(Me.TextBoxEngSlopeLen)
        Me.GBScanParam.Controls.Add(Me.Label15)
        Me.GBScanParam.Controls.Add(Me.Label9)
        Me.GBScanParam.Controls.Add(Me.TextBox12)
        Me.GBScanParam.Controls.Add(Me.Label10)
        Me.GBScanParam.Controls.Add(Me.CheckBox12)
        Me.GBScanParam.Controls.Add(Me.CBEngThickFont)
        Me.GBScanParam.Controls.Add(Me.Label11)
        Me.GBScanParam.Controls.Add(Me.CBEngType)
        Me.GBScanParam.Controls.Add(Me.Label14)
        Me.GBScanParam.Controls.Add(Me.Label12)
        Me.GBScanParam.Controls.Add(Me.TextBoxEngSpace)
        Me.GBScanParam.Location = New System.Drawing.Point(544, 308)
        Me.GBScanParam.Name = "GBScanParam"
        Me.GBScanParam.Size = New System.Drawing.Size(560, 326)
        Me.GBScanParam.TabIndex = 77
        Me.GBScanParam.TabStop = False
        Me.GBScanParam.Text = "Scan Parameters"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(347, 220)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(56, 13)
        Me.Label76.TabIndex = 117
        Me.Label76.Text = "If Blowing:"
        '
        'CBEngCutBlow
        '
        Me.CBEngCutBlow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBEngCutBlow.FormattingEnabled = True
        Me.CBEngCutBlow.Items.AddRange(New Object() {"Yes", "No"})
        Me.CBEngCutBlow.Location = New System.Drawing.Point(405, 217)
        Me.CBEngCutBlow.Name = "CBEngCutBlow"
        Me.CBEngCutBlow.Size = New System.Drawing.Size(72, 21)
        Me.CBEngCutBlow.TabIndex = 116
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(368, 247)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(53, 13)
        Me.Label75.TabIndex = 115
        Me.Label75.Text = "Seal (mm)"
        '
        'TextBoxEngCutClose
        '
        Me.TextBoxEngCutClose.Location = New System.Drawing.Point(426, 244)
        Me.TextBoxEngCutClose.Name = "TextBoxEngCutClose"
        Me.TextBoxEngCutClose.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxEngCutClose.TabIndex = 114
        Me.TextBoxEngCutClose.Text = "0"
        '
        'CBEngCutDefaultPower
        '
        Me.CBEngCutDefaultPower.AutoSize = True
        Me.CBEngCutDefaultPower.Location = New System.Drawing.Point(484, 79)
        Me.CBEngCutDefaultPower.Name = "CBEngCutDefaultPower"
        Me.CBEngCutDefaultPower.Size = New System.Drawing.Size(60, 17)
        Me.CBEngCutDefaultPower.TabIndex = 113
        Me.CBEngCutDefaultPower.Text = "Default"
        Me.CBEngCutDefaultPower.UseVisualStyleBackColor = True
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(334, 299)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(87, 13)
        Me.Label73.TabIndex = 112
        Me.Label73.Text = "Close Delay (mS)"
        '
        'TextBoxEngCutOffDelay
        '
        Me.TextBoxEngCutOffDelay.Location = New System.Drawing.Point(426, 296)
        Me.TextBoxEngCutOffDelay.Name = "TextBoxEngCutOffDelay"
        Me.TextBoxEngCutOffDelay.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxEngCutOffDelay.TabIndex = 111
        Me.TextBoxEngCutOffDelay.Text = "0"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(334, 273)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(87, 13)
        Me.Label72.TabIndex = 110
        Me.Label72.Text = "Open Delay (mS)"
        '
        'TextBoxEngCutOnDelay
        '
        Me.TextBoxEngCutOnDelay.Location = New System.Drawing.Point(426, 270)
        Me.TextBoxEngCutOnDelay.Name = "TextBoxEngCutOnDelay"
        Me.TextBoxEngCutOnDelay.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxEngCutOnDelay.TabIndex = 109
        Me.TextBoxEngCutOnDelay.Text = "0"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(304, 208)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(20, 13)
        Me.Label71.TabIndex = 108
        Me.Label71.Text = "#6"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(303, 183)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(20, 13)
        Me.Label70.TabIndex = 107
        Me.Label70.Text = "#5"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(303, 158)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(20, 13)
        Me.Label69.TabIndex = 106
        Me.Label69.Text = "#4"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(303, 132)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(20, 13)
        Me.Label68.TabIndex = 105
        Me.Label68.Text = "#3"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(304, 106)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(20, 13)
        Me.Label67.TabIndex = 104
        Me.Label67.Text = "#2"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(304, 80)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(20, 13)
        Me.Label66.TabIndex = 103
        Me.Label66.Text = "#1"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxEngCutPmin6
        '
        Me.TextBoxEngCutPmin6.Location = New System.Drawing.Point(330, 191)
        Me.TextBoxEngCutPmin6.Name = "TextBoxEngCutPmin6"
        Me.TextBoxEngCutPmin6.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxEngCutPmin6.TabIndex = 102
        Me.TextBoxEngCutPmin6.Text = "18"
        '
        'TextBoxEngCutPmax6
        '
        Me.TextBoxEngCutPmax6.Location = New System.Drawing.Point(406, 191)
        Me.TextBoxEngCutPmax6.Name = "TextBoxEngCutPmax6"
        Me.TextBoxEngCutPmax6.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxEngCutPmax6.TabIndex = 101
        Me.TextBoxEngCutPmax6.Text = "28"
        '
        'TextBoxEngCutPmin5
        '
        Me.TextBoxEngCutPmin5.Location = New System.Drawing.Point(330, 168)
        Me.TextBoxEngCutPmin5.Name = "TextBoxEngCutPmin5"
        Me.TextBoxEngCutPmin5.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxEngCutPmin5.TabIndex = 100
        Me.TextBoxEngCutPmin5.Text = "16"
        '
        'TextBoxEngCutPmax5
        '
        Me.TextBoxEngCutPmax5.Location = New System.Drawing.Point(406, 168)
        Me.TextBoxEngCutPmax5.Name = "TextBoxEngCutPmax5"
        Me.TextBoxEngCutPmax5.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxEngCutPmax5.TabIndex = 99
        Me.TextBoxEngCutPmax5.Text = "26"
        '
        'TextBoxEngCutPmin4
        '
        Me.TextBoxEngCutPmin4.Location = New System.Drawing.Point(330, 146)
        Me.TextBoxEngCutPmin4.Name = "TextBoxEngCutPmin4"
        Me.TextBoxEngCutPmin4.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxEngCutPmin4.TabIndex = 98
        Me.TextBoxEngCutPmin4.Text = "18"
        '
        'TextBoxEngCutPmax4
        '
        Me.TextBoxEngCutPmax4.Location = New System.Drawing.Point(406, 146)
        Me.TextBoxEngCutPmax4.Name = "TextBoxEngCutPmax4"
        Me.TextBoxEngCutPmax4.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxEngCutPmax4.TabIndex = 97
        Me.TextBoxEngCutPmax4.Text = "28"
        '
        'TextBoxEngCutPmin3
        '
        Me.TextBoxEngCutPmin3.Location = New System.Drawing.Point(330, 123)
        Me.TextBoxEngCutPmin3.Name = "TextBoxEngCutPmin3"
        Me.TextBoxEngCutPmin3.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxEngCutPmin3.TabIndex = 96
        Me.TextBoxEngCutPmin3.Text = "16"
        '
        'TextBoxEngCutPmax3
        '
        Me.TextBoxEngCutPmax3.Location = New System.Drawing.Point(406, 123)
        Me.TextBoxEngCutPmax3.Name = "TextBoxEngCutPmax3"
        Me.TextBoxEngCutPmax3.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxEngCutPmax3.TabIndex = 95
        Me.TextBoxEngCutPmax3.Text = "26"
        '
        'TextBoxEngCutPmin2
        '
        Me.TextBoxEngCutPmin2.Location = New System.Drawing.Point(330, 100)
        Me.TextBoxEngCutPmin2.Name = "TextBoxEngCutPmin2"
        Me.TextBoxEngCutPmin2.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxEngCutPmin2.TabIndex = 94
        Me.TextBoxEngCutPmin2.Text = "14"
        '
        'TextBoxEngCutPmax2
        '
        Me.TextBoxEngCutPmax2.Location = New System.Drawing.Point(406, 100)
        Me.TextBoxEngCutPmax2.Name = "TextBoxEngCutPmax2"
        Me.TextBoxEngCutPmax2.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxEngCutPmax2.TabIndex = 93
        Me.TextBoxEngCutPmax2.Text = "24"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(407, 61)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(77, 13)
        Me.Label64.TabIndex = 92
        Me.Label64.Text = "Max Power (%)"
        '
        'TextBoxEngCutPmin1
        '
        Me.TextBoxEngCutPmin1.Location = New System.Drawing.Point(330, 77)
        Me.TextBoxEngCutPmin1.Name = "TextBoxEngCutPmin1"
        Me.TextBoxEngCutPmin1.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxEngCutPmin1.TabIndex = 91
        Me.TextBoxEngCutPmin1.Text = "12"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(327, 61)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(74, 13)
        Me.Label65.TabIndex = 90
        Me.Label65.Text = "Min Power (%)"
        '
        'TextBoxEngCutPmax1
        '
        Me.TextBoxEngCutPmax1.Location = New System.Drawing.Point(406, 77)
        Me.TextBoxEngCutPmax1.Name = "TextBoxEngCutPmax1"
        Me.TextBoxEngCutPmax1.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxEngCutPmax1.TabIndex = 89
        Me.TextBoxEngCutPmax1.Text = "22"
        '
        'CBEngCutDefaultSpeed
        '
        Me.CBEngCutDefaultSpeed.AutoSize = True
        Me.CBEngCutDefaultSpeed.Location = New System.Drawing.Point(407, 42)
        Me.CBEngCutDefaultSpeed.Name = "CBEngCutDefaultSpeed"
        Me.CBEngCutDefaultSpeed.Size = New System.Drawing.Size(60, 17)
        Me.CBEngCutDefaultSpeed.TabIndex = 79
        Me.CBEngCutDefaultSpeed.Text = "Default"
        Me.CBEngCutDefaultSpeed.UseVisualStyleBackColor = True
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(303, 40)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(41, 13)
        Me.Label63.TabIndex = 78
        Me.Label63.Text = "Speed:"
        '
        'TextBoxEngCutSpeed
        '
        Me.TextBoxEngCutSpeed.Location = New System.Drawing.Point(350, 37)
        Me.TextBoxEngCutSpeed.Name = "TextBoxEngCutSpeed"
        Me.TextBoxEngCutSpeed.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxEngCutSpeed.TabIndex = 77
        Me.TextBoxEngCutSpeed.Text = "325"
        '
        'CBEngEnCut
        '
        Me.CBEngEnCut.AutoSize = True
        Me.CBEngEnCut.Location = New System.Drawing.Point(294, 20)
        Me.CBEngEnCut.Name = "CBEngEnCut"
        Me.CBEngEnCut.Size = New System.Drawing.Size(103, 17)
        Me.CBEngEnCut.TabIndex = 76
        Me.CBEngEnCut.Text = "Cut After Sweep"
        Me.CBEngEnCut.UseVisualStyleBackColor = True
        '
        'GBCutParam
        '
        Me.GBCutParam.Controls.Add(Me.TextBoxCutSewWidth)
        Me.GBCutParam.Controls.Add(Me.TextBoxCutThroughPower6)
        Me.GBCutParam.Controls.Add(Me.Label57)
        Me.GBCutParam.Controls.Add(Me.Label51)
        Me.GBCutParam.Controls.Add(Me.Label52)
        Me.GBCutParam.Controls.Add(Me.Label58)
        Me.GBCutParam.Controls.Add(Me.TextBoxCutThroughPower5)
        Me.GBCutParam.Controls.Add(Me.Label53)
        Me.GBCutParam.Controls.Add(Me.Label54)
        Me.GBCutParam.Controls.Add(Me.CBCutEnSew)
        Me.GBCutParam.Controls.Add(Me.TextBoxCutThroughPower4)
        Me.GBCutParam.Controls.Add(Me.Label31)
        Me.GBCutParam.Controls.Add(Me.Label32)
        Me.GBCutParam.Controls.Add(Me.TextBoxCutThroughPower3)
        Me.GBCutParam.Controls.Add(Me.Label29)
        Me.GBCutParam.Controls.Add(Me.Label30)
        Me.GBCutParam.Controls.Add(Me.TextBoxCutThroughPower2)
        Me.GBCutParam.Controls.Add(Me.Label27)
        Me.GBCutParam.Controls.Add(Me.Label28)
        Me.GBCutParam.Controls.Add(Me.TextBoxCutThroughPower)
        Me.GBCutParam.Controls.Add(Me.Label25)
        Me.GBCutParam.Controls.Add(Me.Label26)
        Me.GBCutParam.Controls.Add(Me.CBCutThroughMode)
        Me.GBCutParam.Controls.Add(Me.TextBoxCutOffDelay)
        Me.GBCutParam.Controls.Add(Me.Label23)
        Me.GBCutParam.Controls.Add(Me.Label24)
        Me.GBCutParam.Controls.Add(Me.TextBoxCutOnDelay)
        Me.GBCutParam.Controls.Add(Me.Label21)
        Me.GBCutParam.Controls.Add(Me.Label22)
        Me.GBCutParam.Controls.Add(Me.TextBoxCutClose)
        Me.GBCutParam.Controls.Add(Me.Label19)
        Me.GBCutParam.Controls.Add(Me.Label20)
        Me.GBCutParam.Location = New System.Drawing.Point(166, 138)
        Me.GBCutParam.Name = "GBCutParam"
        Me.GBCutParam.Size = New System.Drawing.Size(429, 290)
        Me.GBCutParam.TabIndex = 78
        Me.GBCutParam.TabStop = False
        Me.GBCutParam.Text = "Cut Parameters"
        '
        'TextBoxCutSewWidth
        '
        Me.TextBoxCutSewWidth.Location = New System.Drawing.Point(329, 48)
        Me.TextBoxCutSewWidth.Name = "TextBoxCutSewWidth"
        Me.TextBoxCutSewWidth.Size = New System.Drawing.Size(42, 20)
        Me.TextBoxCutSewWidth.TabIndex = 77
        Me.TextBoxCutSewWidth.Text = "2.51"
        '
        'TextBoxCutThroughPower6
        '
        Me.TextBoxCutThroughPower6.Location = New System.Drawing.Point(124, 256)
        Me.TextBoxCutThroughPower6.Name = "TextBoxCutThroughPower6"
        Me.TextBoxCutThroughPower6.Size = New System.Drawing.Size(69, 20)
        Me.TextBoxCutThroughPower6.TabIndex = 86
        Me.TextBoxCutThroughPower6.Text = "25"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(261, 51)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(62, 13)
        Me.Label57.TabIndex = 78
        Me.Label57.Text = "Sew Width:"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(26, 260)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(92, 13)
        Me.Label51.TabIndex = 87
        Me.Label51.Text = "Through Power 6:"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(199, 259)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(15, 13)
        Me.Label52.TabIndex = 88
        Me.Label52.Text = "%"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(377, 50)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(23, 13)
        Me.Label58.TabIndex = 79
        Me.Label58.Text = "mm"
        '
        'TextBoxCutThroughPower5
        '
        Me.TextBoxCutThroughPower5.Location = New System.Drawing.Point(124, 230)
        Me.TextBoxCutThroughPower5.Name = "TextBoxCutThroughPower5"
        Me.TextBoxCutThroughPower5.Size = New System.Drawing.Size(69, 20)
        Me.TextBoxCutThroughPower5.TabIndex = 83
        Me.TextBoxCutThroughPower5.Text = "20"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(26, 234)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(92, 13)
        Me.Label53.TabIndex = 84
        Me.Label53.Text = "Through Power 5:"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(199, 233)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(15, 13)
        Me.Label54.TabIndex = 85
        Me.Label54.Text = "%"
        '
        'CBCutEnSew
        '
        Me.CBCutEnSew.AutoSize = True
        Me.CBCutEnSew.Location = New System.Drawing.Point(246, 28)
        Me.CBCutEnSew.Name = "CBCutEnSew"
        Me.CBCutEnSew.Size = New System.Drawing.Size(153, 17)
        Me.CBCutEnSew.TabIndex = 76
        Me.CBCutEnSew.Text = "Enable sew compensation:"
        Me.CBCutEnSew.UseVisualStyleBackColor = True
        '
        'TextBoxCutThroughPower4
        '
        Me.TextBoxCutThroughPower4.Location = New System.Drawing.Point(124, 204)
        Me.TextBoxCutThroughPower4.Name = "TextBoxCutThroughPower4"
        Me.TextBoxCutThroughPower4.Size = New System.Drawing.Size(69, 20)
        Me.TextBoxCutThroughPower4.TabIndex = 80
        Me.TextBoxCutThroughPower4.Text = "25"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(26, 208)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(92, 13)
        Me.Label31.TabIndex = 81
        Me.Label31.Text = "Through Power 4:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(199, 207)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(15, 13)
        Me.Label32.TabIndex = 82
        Me.Label32.Text = "%"
        '
        'TextBoxCutThroughPower3
        '
        Me.TextBoxCutThroughPower3.Location = New System.Drawing.Point(124, 178)
        Me.TextBoxCutThroughPower3.Name = "TextBoxCutThroughPower3"
        Me.TextBoxCutThroughPower3.Size = New System.Drawing.Size(69, 20)
        Me.TextBoxCutThroughPower3.TabIndex = 77
        Me.TextBoxCutThroughPower3.Text = "20"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(26, 182)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(92, 13)
        Me.Label29.TabIndex = 78
        Me.Label29.Text = "Through Power 3:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(199, 181)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(15, 13)
        Me.Label30.TabIndex = 79
        Me.Label30.Text = "%"
        '
        'TextBoxCutThroughPower2
        '
        Me.TextBoxCutThroughPower2.Location = New System.Drawing.Point(124, 153)
        Me.TextBoxCutThroughPower2.Name = "TextBoxCutThroughPower2"
        Me.TextBoxCutThroughPower2.Size = New System.Drawing.Size(69, 20)
        Me.TextBoxCutThroughPower2.TabIndex = 74
        Me.TextBoxCutThroughPower2.Text = "15"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(26, 157)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(92, 13)
        Me.Label27.TabIndex = 75
        Me.Label27.Text = "Through Power 2:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(199, 156)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(15, 13)
        Me.Label28.TabIndex = 76
        Me.Label28.Text = "%"
        '
        'TextBoxCutThroughPower
        '
        Me.TextBoxCutThroughPower.Location = New System.Drawing.Point(124, 127)
        Me.TextBoxCutThroughPower.Name = "TextBoxCutThroughPower"
        Me.TextBoxCutThroughPower.Size = New System.Drawing.Size(69, 20)
        Me.TextBoxCutThroughPower.TabIndex = 71
        Me.TextBoxCutThroughPower.Text = "10"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(26, 131)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(92, 13)
        Me.Label25.TabIndex = 72
        Me.Label25.Text = "Through Power 1:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(199, 130)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(15, 13)
        Me.Label26.TabIndex = 73
        Me.Label26.Text = "%"
        '
        'CBCutThroughMode
        '
        Me.CBCutThroughMode.AutoSize = True
        Me.CBCutThroughMode.Location = New System.Drawing.Point(124, 104)
        Me.CBCutThroughMode.Name = "CBCutThroughMode"
        Me.CBCutThroughMode.Size = New System.Drawing.Size(125, 17)
        Me.CBCutThroughMode.TabIndex = 70
        Me.CBCutThroughMode.Text = "Laser Through Mode"
        Me.CBCutThroughMode.UseVisualStyleBackColor = True
        '
        'TextBoxCutOffDelay
        '
        Me.TextBoxCutOffDelay.Location = New System.Drawing.Point(124, 78)
        Me.TextBoxCutOffDelay.Name = "TextBoxCutOffDelay"
        Me.TextBoxCutOffDelay.Size = New System.Drawing.Size(69, 20)
        Me.TextBoxCutOffDelay.TabIndex = 67
        Me.TextBoxCutOffDelay.Text = "0"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(52, 81)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(66, 13)
        Me.Label23.TabIndex = 68
        Me.Label23.Text = "Close Delay:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(199, 85)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(22, 13)
        Me.Label24.TabIndex = 69
        Me.Label24.Text = "mS"
        '
        'TextBoxCutOnDelay
        '
        Me.TextBoxCutOnDelay.Location = New System.Drawing.Point(124, 52)
        Me.TextBoxCutOnDelay.Name = "TextBoxCutOnDelay"
        Me.TextBoxCutOnDelay.Size = New System.Drawing.Size(69, 20)
        Me.TextBoxCutOnDelay.TabIndex = 64
        Me.TextBoxCutOnDelay.Text = "0"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(52, 55)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(66, 13)
        Me.Label21.TabIndex = 65
        Me.Label21.Text = "Open Delay:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(199, 59)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(22, 13)
        Me.Label22.TabIndex = 66
        Me.Label22.Text = "mS"
        '
        'TextBoxCutClose
        '
        Me.TextBoxCutClose.Location = New System.Drawing.Point(124, 26)
        Me.TextBoxCutClose.Name = "TextBoxCutClose"
        Me.TextBoxCutClose.Size = New System.Drawing.Size(69, 20)
        Me.TextBoxCutClose.TabIndex = 61
        Me.TextBoxCutClose.Text = "0.000"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(87, 29)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(31, 13)
        Me.Label19.TabIndex = 62
        Me.Label19.Text = "Seal:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(199, 33)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(23, 13)
        Me.Label20.TabIndex = 63
        Me.Label20.Text = "mm"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(564, 56)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(74, 13)
        Me.Label13.TabIndex = 80
        Me.Label13.Text = "Graphic Type:"
        '
        'ComboBoxComType
        '
        Me.ComboBoxComType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxComType.FormattingEnabled = True
        Me.ComboBoxComType.Items.AddRange(New Object() {"Vector", "Bmp"})
        Me.ComboBoxComType.Location = New System.Drawing.Point(645, 52)
        Me.ComboBoxComType.Name = "ComboBoxComType"
        Me.ComboBoxComType.Size = New System.Drawing.Size(72, 21)
        Me.ComboBoxComType.TabIndex = 79
        '
        'GBDotParam
        '
        Me.GBDotParam.Controls.Add(Me.CheckBox3)
        Me.GBDotParam.Controls.Add(Me.TextBox15)
        Me.GBDotParam.Controls.Add(Me.Label43)
        Me.GBDotParam.Controls.Add(Me.Label44)
        Me.GBDotParam.Controls.Add(Me.TextBox14)
        Me.GBDotParam.Controls.Add(Me.Label41)
        Me.GBDotParam.Controls.Add(Me.Label42)
        Me.GBDotParam.Controls.Add(Me.TextBox11)
        Me.GBDotParam.Controls.Add(Me.Label39)
        Me.GBDotParam.Controls.Add(Me.Label40)
        Me.GBDotParam.Controls.Add(Me.TextBox10)
        Me.GBDotParam.Controls.Add(Me.Label37)
        Me.GBDotParam.Controls.Add(Me.Label38)
        Me.GBDotParam.Controls.Add(Me.CheckBox2)
        Me.GBDotParam.Controls.Add(Me.TextBox8)
        Me.GBDotParam.Controls.Add(Me.Label33)
        Me.GBDotParam.Controls.Add(Me.Label34)
        Me.GBDotParam.Controls.Add(Me.TextBox9)
        Me.GBDotParam.Controls.Add(Me.Label35)
        Me.GBDotParam.Controls.Add(Me.Label36)
        Me.GBDotParam.Location = New System.Drawing.Point(54, 304)
        Me.GBDotParam.Name = "GBDotParam"
        Me.GBDotParam.Size = New System.Drawing.Size(322, 289)
        Me.GBDotParam.TabIndex = 81
        Me.GBDotParam.TabStop = False
        Me.GBDotParam.Text = "Dot Parameters"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(135, 234)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(77, 17)
        Me.CheckBox3.TabIndex = 89
        Me.CheckBox3.Text = "Center Dot"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(135, 208)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(69, 20)
        Me.TextBox15.TabIndex = 86
        Me.TextBox15.Text = "0"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(68, 211)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(63, 13)
        Me.Label43.TabIndex = 87
        Me.Label43.Text = "Dot Length:"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(210, 211)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(23, 13)
        Me.Label44.TabIndex = 88
        Me.Label44.Text = "mm"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(135, 156)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(69, 20)
        Me.TextBox14.TabIndex = 83
        Me.TextBox14.Text = "0.1"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(75, 160)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(53, 13)
        Me.Label41.TabIndex = 84
        Me.Label41.Text = "Dot Time:"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(211, 159)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(49, 13)
        Me.Label42.TabIndex = 85
        Me.Label42.Text = "Seconds"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(135, 182)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(69, 20)
        Me.TextBox11.TabIndex = 80
        Me.TextBox11.Text = "5"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(63, 183)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(65, 13)
        Me.Label39.TabIndex = 81
        Me.Label39.Text = "Dot Interval:"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(210, 185)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(23, 13)
        Me.Label40.TabIndex = 82
        Me.Label40.Text = "mm"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(137, 102)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(69, 20)
        Me.TextBox10.TabIndex = 77
        Me.TextBox10.Text = "50.0"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(48, 105)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(83, 13)
        Me.Label37.TabIndex = 78
        Me.Label37.Text = "Through Power:"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(212, 105)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(15, 13)
        Me.Label38.TabIndex = 79
        Me.Label38.Text = "%"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Location = New System.Drawing.Point(137, 79)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(125, 17)
        Me.CheckBox2.TabIndex = 76
        Me.CheckBox2.Text = "Laser Through Mode"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(137, 53)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(69, 20)
        Me.TextBox8.TabIndex = 73
        Me.TextBox8.Text = "0.000"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(65, 56)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(66, 13)
        Me.Label33.TabIndex = 74
        Me.Label33.Text = "Close Delay:"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(212, 60)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(22, 13)
        Me.Label34.TabIndex = 75
        Me.Label34.Text = "mS"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(137, 27)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(69, 20)
        Me.TextBox9.TabIndex = 70
        Me.TextBox9.Text = "0.000"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(65, 30)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(66, 13)
        Me.Label35.TabIndex = 71
        Me.Label35.Text = "Open Delay:"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(212, 34)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(22, 13)
        Me.Label36.TabIndex = 72
        Me.Label36.Text = "mS"
        '
        'GBPenParam
        '
        Me.GBPenParam.Controls.Add(Me.TextBox17)
        Me.GBPenParam.Controls.Add(Me.Label47)
        Me.GBPenParam.Controls.Add(Me.Label48)
        Me.GBPenParam.Controls.Add(Me.TextBox18)
        Me.GBPenParam.Controls.Add(Me.Label49)
        Me.GBPenParam.Controls.Add(Me.Label50)
        Me.GBPenParam.Controls.Add(Me.TextBox16)
        Me.GBPenParam.Controls.Add(Me.Label45)
        Me.GBPenParam.Controls.Add(Me.Label46)
        Me.GBPenParam.Location = New System.Drawing.Point(25, 326)
        Me.GBPenParam.Name = "GBPenParam"
        Me.GBPenParam.Size = New System.Drawing.Size(306, 266)
        Me.GBPenParam.TabIndex = 82
        Me.GBPenParam.TabStop = False
        Me.GBPenParam.Text = "Pen Parameters"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(110, 99)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(69, 20)
        Me.TextBox17.TabIndex = 73
        Me.TextBox17.Text = "0"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(26, 102)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(76, 13)
        Me.Label47.TabIndex = 74
        Me.Label47.Text = "Pen Up Delay:"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(185, 106)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(22, 13)
        Me.Label48.TabIndex = 75
        Me.Label48.Text = "mS"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(110, 73)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(69, 20)
        Me.TextBox18.TabIndex = 70
        Me.TextBox18.Text = "0"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(14, 76)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(90, 13)
        Me.Label49.TabIndex = 71
        Me.Label49.Text = "Pen Down Delay:"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(185, 80)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(22, 13)
        Me.Label50.TabIndex = 72
        Me.Label50.Text = "mS"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(110, 46)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(69, 20)
        Me.TextBox16.TabIndex = 64
        Me.TextBox16.Text = "0.000"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(73, 49)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(31, 13)
        Me.Label45.TabIndex = 65
        Me.Label45.Text = "Seal:"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(185, 53)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(23, 13)
        Me.Label46.TabIndex = 66
        Me.Label46.Text = "mm"
        '
        'CBComEnLaser6
        '
        Me.CBComEnLaser6.AutoSize = True
        Me.CBComEnLaser6.Location = New System.Drawing.Point(547, 277)
        Me.CBComEnLaser6.Name = "CBComEnLaser6"
        Me.CBComEnLaser6.Size = New System.Drawing.Size(35, 17)
        Me.CBComEnLaser6.TabIndex = 89
        Me.CBComEnLaser6.Text = "6:"
        Me.CBComEnLaser6.UseVisualStyleBackColor = True
        '
        'CBComEnLaser5
        '
        Me.CBComEnLaser5.AutoSize = True
        Me.CBComEnLaser5.Location = New System.Drawing.Point(547, 251)
        Me.CBComEnLaser5.Name = "CBComEnLaser5"
        Me.CBComEnLaser5.Size = New System.Drawing.Size(35, 17)
        Me.CBComEnLaser5.TabIndex = 86
        Me.CBComEnLaser5.Text = "5:"
        Me.CBComEnLaser5.UseVisualStyleBackColor = True
        '
        'TextBoxComPMin5
        '
        Me.TextBoxComPMin5.Location = New System.Drawing.Point(586, 250)
        Me.TextBoxComPMin5.Name = "TextBoxComPMin5"
        Me.TextBoxComPMin5.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxComPMin5.TabIndex = 85
        Me.TextBoxComPMin5.Text = "16"
        '
        'CBComEnZ
        '
        Me.CBComEnZ.AutoSize = True
        Me.CBComEnZ.Location = New System.Drawing.Point(826, 149)
        Me.CBComEnZ.Name = "CBComEnZ"
        Me.CBComEnZ.Size = New System.Drawing.Size(150, 17)
        Me.CBComEnZ.TabIndex = 90
        Me.CBComEnZ.Text = "Enable Pen Up and Down"
        Me.CBComEnZ.UseVisualStyleBackColor = True
        '
        'CBComEnZDown
        '
        Me.CBComEnZDown.AutoSize = True
        Me.CBComEnZDown.Location = New System.Drawing.Point(865, 168)
        Me.CBComEnZDown.Name = "CBComEnZDown"
        Me.CBComEnZDown.Size = New System.Drawing.Size(112, 17)
        Me.CBComEnZDown.TabIndex = 91
        Me.CBComEnZDown.Text = "Enable Pen Down"
        Me.CBComEnZDown.UseVisualStyleBackColor = True
        '
        'TextBoxComZDownPos
        '
        Me.TextBoxComZDownPos.Location = New System.Drawing.Point(897, 186)
        Me.TextBoxComZDownPos.Name = "TextBoxComZDownPos"
        Me.TextBoxComZDownPos.Size = New System.Drawing.Size(66, 20)
        Me.TextBoxComZDownPos.TabIndex = 92
        Me.TextBoxComZDownPos.Text = "2.51"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(969, 189)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(23, 13)
        Me.Label55.TabIndex = 93
        Me.Label55.Text = "mm"
        '
        'TextBoxComZUpPos
        '
        Me.TextBoxComZUpPos.Location = New System.Drawing.Point(897, 230)
        Me.TextBoxComZUpPos.Name = "TextBoxComZUpPos"
        Me.TextBoxComZUpPos.Size = New System.Drawing.Size(66, 20)
        Me.TextBoxComZUpPos.TabIndex = 95
        Me.TextBoxComZUpPos.Text = "2.51"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(969, 233)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(23, 13)
        Me.Label56.TabIndex = 96
        Me.Label56.Text = "mm"
        '
        'CBComEnZUp
        '
        Me.CBComEnZUp.AutoSize = True
        Me.CBComEnZUp.Location = New System.Drawing.Point(865, 212)
        Me.CBComEnZUp.Name = "CBComEnZUp"
        Me.CBComEnZUp.Size = New System.Drawing.Size(112, 17)
        Me.CBComEnZUp.TabIndex = 94
        Me.CBComEnZUp.Text = "Enable Pen Up"
        Me.CBComEnZUp.UseVisualStyleBackColor = True
        '
        'TextBoxComDotInterval
        '
        Me.TextBoxComDotInterval.Location = New System.Drawing.Point(897, 282)
        Me.TextBoxComDotInterval.Name = "TextBoxComDotInterval"
        Me.TextBoxComDotInterval.Size = New System.Drawing.Size(66, 20)
        Me.TextBoxComDotInterval.TabIndex = 97
        Me.TextBoxComDotInterval.Text = "2.51"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(826, 284)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(65, 13)
        Me.Label59.TabIndex = 98
        Me.Label59.Text = "Dot Interval:"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(969, 284)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(23, 13)
        Me.Label60.TabIndex = 99
        Me.Label60.Text = "mm"
        '
        'TextBoxComZSpeed
        '
        Me.TextBoxComZSpeed.Location = New System.Drawing.Point(897, 256)
        Me.TextBoxComZSpeed.Name = "TextBoxComZSpeed"
        Me.TextBoxComZSpeed.Size = New System.Drawing.Size(66, 20)
        Me.TextBoxComZSpeed.TabIndex = 100
        Me.TextBoxComZSpeed.Text = "2.51"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(840, 258)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(51, 13)
        Me.Label61.TabIndex = 101
        Me.Label61.Text = "Z Speed:"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(969, 258)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(47, 13)
        Me.Label62.TabIndex = 102
        Me.Label62.Text = "mm/Sec"
        '
        'TextBoxComPMin6
        '
        Me.TextBoxComPMin6.Location = New System.Drawing.Point(586, 275)
        Me.TextBoxComPMin6.Name = "TextBoxComPMin6"
        Me.TextBoxComPMin6.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxComPMin6.TabIndex = 88
        Me.TextBoxComPMin6.Text = "18"
        '
        'TextBoxComPMax6
        '
        Me.TextBoxComPMax6.Location = New System.Drawing.Point(663, 276)
        Me.TextBoxComPMax6.Name = "TextBoxComPMax6"
        Me.TextBoxComPMax6.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxComPMax6.TabIndex = 87
        Me.TextBoxComPMax6.Text = "28"
        '
        'TextBoxComPMax5
        '
        Me.TextBoxComPMax5.Location = New System.Drawing.Point(663, 250)
        Me.TextBoxComPMax5.Name = "TextBoxComPMax5"
        Me.TextBoxComPMax5.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxComPMax5.TabIndex = 84
        Me.TextBoxComPMax5.Text = "26"
        '
        'ButtonMaterialUpdate
        '
        Me.ButtonMaterialUpdate.Location = New System.Drawing.Point(358, 627)
        Me.ButtonMaterialUpdate.Name = "ButtonMaterialUpdate"
        Me.ButtonMaterialUpdate.Size = New System.Drawing.Size(164, 28)
        Me.ButtonMaterialUpdate.TabIndex = 103
        Me.ButtonMaterialUpdate.Text = "Update"
        Me.ButtonMaterialUpdate.UseVisualStyleBackColor = True
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Enabled = False
        Me.Label74.Location = New System.Drawing.Point(796, 81)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(68, 13)
        Me.Label74.TabIndex = 105
        Me.Label74.Text = "Repeat num:"
        '
        'TextBox3
        '
        Me.TextBox3.Enabled = False
        Me.TextBox3.Location = New System.Drawing.Point(870, 78)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(71, 20)
        Me.TextBox3.TabIndex = 106
        Me.TextBox3.Text = "1"
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Enabled = False
        Me.CheckBox4.Location = New System.Drawing.Point(957, 82)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 107
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'FormMaterial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1116, 681)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.ButtonMaterialUpdate)
        Me.Controls.Add(Me.GBCutParam)
        Me.Controls.Add(Me.TextBoxComZSpeed)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.TextBoxComDotInterval)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.TextBoxComZUpPos)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.CBComEnZUp)
        Me.Controls.Add(Me.TextBoxComZDownPos)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.CBComEnZDown)
        Me.Controls.Add(Me.CBComEnZ)
        Me.Controls.Add(Me.CBComEnLaser6)
        Me.Controls.Add(Me.TextBoxComPMin6)
        Me.Controls.Add(Me.TextBoxComPMax6)
        Me.Controls.Add(Me.CBComEnLaser5)
        Me.Controls.Add(Me.TextBoxComPMin5)
        Me.Controls.Add(Me.TextBoxComPMax5)
        Me.Controls.Add(Me.GBPenParam)
        Me.Controls.Add(Me.GBDotParam)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.ComboBoxComType)
        Me.Controls.Add(Me.GBScanParam)
        Me.Controls.Add(Me.CBAutoSyncronize)
        Me.Controls.Add(Me.CBComEnLaser4)
        Me.Controls.Add(Me.TextBoxComPMin4)
        Me.Controls.Add(Me.TextBoxComPMax4)
        Me.Controls.Add(Me.CBComEnLaser3)
        Me.Controls.Add(Me.TextBoxComPMin3)
        Me.Controls.Add(Me.TextBoxComPMax3)
        Me.Controls.Add(Me.CBComEnLaser2)
        Me.Controls.Add(Me.TextBoxComPMin2)
        Me.Controls.Add(Me.TextBoxComPMax2)
        Me.Controls.Add(Me.CBComEnLaser1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBoxComPMin1)
        Me.Controls.Add(Me.CBComPowerDefault)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBoxComPMax1)
        Me.Controls.Add(Me.CBComSpeedDefault)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBoxComSpeed)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CBComWorkType)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CBComBlow)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CBComOutput)
        Me.Controls.Add(Me.TextBoxMaterial)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabelParameters)
        Me.Controls.Add(Me.TextBoxNotes)
        Me.Controls.Add(Me.ButtonMaterialCancel)
        Me.Controls.Add(Me.TextBoxParameters)
        Me.Controls.Add(Me.ButtonMaterialSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormMaterial"
        Me.Text = "Material Settings"
        Me.GBScanParam.ResumeLayout(False)
        Me.GBScanParam.PerformLayout()
        Me.GBCutParam.ResumeLayout(False)
        Me.GBCutParam.PerformLayout()
        Me.GBDotParam.ResumeLayout(False)
        Me.GBDotParam.PerformLayout()
        Me.GBPenParam.ResumeLayout(False)
        Me.GBPenParam.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
