Partial Class frmIMxMAnaChannel
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.GrpSettings = New System.Windows.Forms.GroupBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.grpGeneralSettings = New System.Windows.Forms.GroupBox()
        Me.lbl4_20mA = New System.Windows.Forms.Label()
        Me.chk4_20mA = New System.Windows.Forms.CheckBox()
        Me.lblSpeedChannel = New System.Windows.Forms.Label()
        Me.cboSpeedChannel = New System.Windows.Forms.ComboBox()
        Me.lblFilter = New System.Windows.Forms.Label()
        Me.lblMathMethod = New System.Windows.Forms.Label()
        Me.cboFilter = New System.Windows.Forms.ComboBox()
        Me.cboEU = New System.Windows.Forms.ComboBox()
        Me.lblEU = New System.Windows.Forms.Label()
        Me.cboMathMethod = New System.Windows.Forms.ComboBox()
        Me.lblRectType = New System.Windows.Forms.Label()
        Me.cboRectifyingType = New System.Windows.Forms.ComboBox()
        Me.cboChannelType = New System.Windows.Forms.ComboBox()
        Me.lblCombinationCalc = New System.Windows.Forms.Label()
        Me.grpSensitivity = New System.Windows.Forms.GroupBox()
        Me.lblSensitivityUnit = New System.Windows.Forms.Label()
        Me.lblCrossOverVal = New System.Windows.Forms.Label()
        Me.txtCrossOver = New System.Windows.Forms.TextBox()
        Me.lblCrossOver = New System.Windows.Forms.Label()
        Me.lblZeroLevelUnit = New System.Windows.Forms.Label()
        Me.txtSensitivity = New System.Windows.Forms.TextBox()
        Me.lblSensitivity = New System.Windows.Forms.Label()
        Me.txtZeroLevel = New System.Windows.Forms.TextBox()
        Me.lblZeroLevel = New System.Windows.Forms.Label()
        Me.grpCableCheck = New System.Windows.Forms.GroupBox()
        Me.lblCableMaxUnit = New System.Windows.Forms.Label()
        Me.lblCableMinUnit = New System.Windows.Forms.Label()
        Me.txtCableMin = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtCableMax = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.chkCFLatching = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.grpScale = New System.Windows.Forms.GroupBox()
        Me.GrpTargetPositiveDirection = New System.Windows.Forms.GroupBox()
        Me.rbInactive = New System.Windows.Forms.RadioButton()
        Me.rbActive = New System.Windows.Forms.RadioButton()
        Me.chkInvertProbeDirection = New System.Windows.Forms.CheckBox()
        Me.lblMaxScaleUnit = New System.Windows.Forms.Label()
        Me.lblMinScaleUnit = New System.Windows.Forms.Label()
        Me.txtMinScale = New System.Windows.Forms.TextBox()
        Me.lblMinScale = New System.Windows.Forms.Label()
        Me.txtMaxScale = New System.Windows.Forms.TextBox()
        Me.lblMaxScale = New System.Windows.Forms.Label()
        Me.grpAlertSettings = New System.Windows.Forms.GroupBox()
        Me.lblAlertHysteresisUnit = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtTripMultFactorAlert = New System.Windows.Forms.TextBox()
        Me.lblTripMultFactorAlert = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblAlertHighUnit = New System.Windows.Forms.Label()
        Me.lblAlertLowUnit = New System.Windows.Forms.Label()
        Me.txtAlertHysteresis = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtAlertLeaveTime = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtAlertLow = New System.Windows.Forms.TextBox()
        Me.txtAlertEnterTime = New System.Windows.Forms.TextBox()
        Me.lblAlertLevelLow = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblAlertLevelHigh = New System.Windows.Forms.Label()
        Me.txtAlertHigh = New System.Windows.Forms.TextBox()
        Me.cboCombinationCalc = New System.Windows.Forms.ComboBox()
        Me.grpDanger = New System.Windows.Forms.GroupBox()
        Me.lblDangerHysteresisUnit = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtTripMultFactorDanger = New System.Windows.Forms.TextBox()
        Me.lblTripMultFactorDanger = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblDangerHighLevelUnit = New System.Windows.Forms.Label()
        Me.lblDangerLowLevelUnit = New System.Windows.Forms.Label()
        Me.txtDangerEnterTime = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtDangerHighLevel = New System.Windows.Forms.TextBox()
        Me.lblDangerHigh = New System.Windows.Forms.Label()
        Me.txtDangerLowLevel = New System.Windows.Forms.TextBox()
        Me.lblDangerLow = New System.Windows.Forms.Label()
        Me.txtDangerHysteresis = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtDangerLeaveTime = New System.Windows.Forms.TextBox()
        Me.lblChannelType = New System.Windows.Forms.Label()
        Me.chkChannelVoting = New System.Windows.Forms.CheckBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.GrpSettings.SuspendLayout()
        Me.grpGeneralSettings.SuspendLayout()
        Me.grpSensitivity.SuspendLayout()
        Me.grpCableCheck.SuspendLayout()
        Me.grpScale.SuspendLayout()
        Me.GrpTargetPositiveDirection.SuspendLayout()
        Me.grpAlertSettings.SuspendLayout()
        Me.grpDanger.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdOK
        '
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdOK.Location = New System.Drawing.Point(502, 478)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(97, 26)
        Me.cmdOK.TabIndex = 8
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(605, 478)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(97, 26)
        Me.cmdCancel.TabIndex = 9
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'GrpSettings
        '
        Me.GrpSettings.Controls.Add(Me.txtName)
        Me.GrpSettings.Controls.Add(Me.lblName)
        Me.GrpSettings.Controls.Add(Me.grpGeneralSettings)
        Me.GrpSettings.Controls.Add(Me.cboChannelType)
        Me.GrpSettings.Controls.Add(Me.lblCombinationCalc)
        Me.GrpSettings.Controls.Add(Me.grpSensitivity)
        Me.GrpSettings.Controls.Add(Me.grpCableCheck)
        Me.GrpSettings.Controls.Add(Me.grpScale)
        Me.GrpSettings.Controls.Add(Me.grpAlertSettings)
        Me.GrpSettings.Controls.Add(Me.cboCombinationCalc)
        Me.GrpSettings.Controls.Add(Me.grpDanger)
        Me.GrpSettings.Controls.Add(Me.lblChannelType)
        Me.GrpSettings.Location = New System.Drawing.Point(12, 4)
        Me.GrpSettings.Name = "GrpSettings"
        Me.GrpSettings.Size = New System.Drawing.Size(690, 468)
        Me.GrpSettings.TabIndex = 73
        Me.GrpSettings.TabStop = False
        Me.GrpSettings.Text = "Settings"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(338, 16)
        Me.txtName.MaxLength = 20
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(136, 20)
        Me.txtName.TabIndex = 1
        Me.txtName.Visible = False
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(249, 19)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(38, 13)
        Me.lblName.TabIndex = 84
        Me.lblName.Text = "Name:"
        Me.lblName.Visible = False
        '
        'grpGeneralSettings
        '
        Me.grpGeneralSettings.Controls.Add(Me.lbl4_20mA)
        Me.grpGeneralSettings.Controls.Add(Me.chk4_20mA)
        Me.grpGeneralSettings.Controls.Add(Me.lblSpeedChannel)
        Me.grpGeneralSettings.Controls.Add(Me.cboSpeedChannel)
        Me.grpGeneralSettings.Controls.Add(Me.lblFilter)
        Me.grpGeneralSettings.Controls.Add(Me.lblMathMethod)
        Me.grpGeneralSettings.Controls.Add(Me.cboFilter)
        Me.grpGeneralSettings.Controls.Add(Me.cboEU)
        Me.grpGeneralSettings.Controls.Add(Me.lblEU)
        Me.grpGeneralSettings.Controls.Add(Me.cboMathMethod)
        Me.grpGeneralSettings.Controls.Add(Me.lblRectType)
        Me.grpGeneralSettings.Controls.Add(Me.cboRectifyingType)
        Me.grpGeneralSettings.Location = New System.Drawing.Point(9, 40)
        Me.grpGeneralSettings.Name = "grpGeneralSettings"
        Me.grpGeneralSettings.Size = New System.Drawing.Size(441, 99)
        Me.grpGeneralSettings.TabIndex = 2
        Me.grpGeneralSettings.TabStop = False
        Me.grpGeneralSettings.Text = "General Settings"
        '
        'lbl4_20mA
        '
        Me.lbl4_20mA.AutoSize = True
        Me.lbl4_20mA.Location = New System.Drawing.Point(240, 49)
        Me.lbl4_20mA.Name = "lbl4_20mA"
        Me.lbl4_20mA.Size = New System.Drawing.Size(84, 13)
        Me.lbl4_20mA.TabIndex = 87
        Me.lbl4_20mA.Text = "4-20 mA Output:"
        '
        'chk4_20mA
        '
        Me.chk4_20mA.AutoSize = True
        Me.chk4_20mA.Location = New System.Drawing.Point(329, 49)
        Me.chk4_20mA.Name = "chk4_20mA"
        Me.chk4_20mA.Size = New System.Drawing.Size(15, 14)
        Me.chk4_20mA.TabIndex = 3
        Me.chk4_20mA.UseVisualStyleBackColor = True
        '
        'lblSpeedChannel
        '
        Me.lblSpeedChannel.AutoSize = True
        Me.lblSpeedChannel.Location = New System.Drawing.Point(240, 74)
        Me.lblSpeedChannel.Name = "lblSpeedChannel"
        Me.lblSpeedChannel.Size = New System.Drawing.Size(82, 13)
        Me.lblSpeedChannel.TabIndex = 38
        Me.lblSpeedChannel.Text = "Speed channel:"
        Me.lblSpeedChannel.Visible = False
        '
        'cboSpeedChannel
        '
        Me.cboSpeedChannel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSpeedChannel.FormattingEnabled = True
        Me.cboSpeedChannel.Location = New System.Drawing.Point(329, 71)
        Me.cboSpeedChannel.Name = "cboSpeedChannel"
        Me.cboSpeedChannel.Size = New System.Drawing.Size(97, 21)
        Me.cboSpeedChannel.TabIndex = 5
        Me.cboSpeedChannel.Visible = False
        '
        'lblFilter
        '
        Me.lblFilter.AutoSize = True
        Me.lblFilter.Location = New System.Drawing.Point(240, 22)
        Me.lblFilter.Name = "lblFilter"
        Me.lblFilter.Size = New System.Drawing.Size(32, 13)
        Me.lblFilter.TabIndex = 43
        Me.lblFilter.Text = "Filter:"
        '
        'lblMathMethod
        '
        Me.lblMathMethod.AutoSize = True
        Me.lblMathMethod.Location = New System.Drawing.Point(11, 21)
        Me.lblMathMethod.Name = "lblMathMethod"
        Me.lblMathMethod.Size = New System.Drawing.Size(73, 13)
        Me.lblMathMethod.TabIndex = 82
        Me.lblMathMethod.Text = "Math Method:"
        '
        'cboFilter
        '
        Me.cboFilter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFilter.FormattingEnabled = True
        Me.cboFilter.Location = New System.Drawing.Point(329, 19)
        Me.cboFilter.Name = "cboFilter"
        Me.cboFilter.Size = New System.Drawing.Size(97, 21)
        Me.cboFilter.TabIndex = 1
        '
        'cboEU
        '
        Me.cboEU.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEU.FormattingEnabled = True
        Me.cboEU.Location = New System.Drawing.Point(101, 45)
        Me.cboEU.Name = "cboEU"
        Me.cboEU.Size = New System.Drawing.Size(136, 21)
        Me.cboEU.TabIndex = 0
        '
        'lblEU
        '
        Me.lblEU.AutoSize = True
        Me.lblEU.Location = New System.Drawing.Point(11, 48)
        Me.lblEU.Name = "lblEU"
        Me.lblEU.Size = New System.Drawing.Size(25, 13)
        Me.lblEU.TabIndex = 34
        Me.lblEU.Text = "EU:"
        '
        'cboMathMethod
        '
        Me.cboMathMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMathMethod.FormattingEnabled = True
        Me.cboMathMethod.Location = New System.Drawing.Point(100, 18)
        Me.cboMathMethod.Name = "cboMathMethod"
        Me.cboMathMethod.Size = New System.Drawing.Size(136, 21)
        Me.cboMathMethod.TabIndex = 4
        '
        'lblRectType
        '
        Me.lblRectType.AutoSize = True
        Me.lblRectType.Location = New System.Drawing.Point(11, 74)
        Me.lblRectType.Name = "lblRectType"
        Me.lblRectType.Size = New System.Drawing.Size(84, 13)
        Me.lblRectType.TabIndex = 81
        Me.lblRectType.Text = "Rectifying Type:"
        '
        'cboRectifyingType
        '
        Me.cboRectifyingType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRectifyingType.FormattingEnabled = True
        Me.cboRectifyingType.Location = New System.Drawing.Point(101, 71)
        Me.cboRectifyingType.Name = "cboRectifyingType"
        Me.cboRectifyingType.Size = New System.Drawing.Size(136, 21)
        Me.cboRectifyingType.TabIndex = 2
        '
        'cboChannelType
        '
        Me.cboChannelType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboChannelType.FormattingEnabled = True
        Me.cboChannelType.Location = New System.Drawing.Point(86, 15)
        Me.cboChannelType.Name = "cboChannelType"
        Me.cboChannelType.Size = New System.Drawing.Size(159, 21)
        Me.cboChannelType.TabIndex = 0
        '
        'lblCombinationCalc
        '
        Me.lblCombinationCalc.AutoSize = True
        Me.lblCombinationCalc.Location = New System.Drawing.Point(487, 19)
        Me.lblCombinationCalc.Name = "lblCombinationCalc"
        Me.lblCombinationCalc.Size = New System.Drawing.Size(64, 13)
        Me.lblCombinationCalc.TabIndex = 83
        Me.lblCombinationCalc.Text = "Comb. Calc:"
        Me.lblCombinationCalc.Visible = False
        '
        'grpSensitivity
        '
        Me.grpSensitivity.Controls.Add(Me.lblSensitivityUnit)
        Me.grpSensitivity.Controls.Add(Me.lblCrossOverVal)
        Me.grpSensitivity.Controls.Add(Me.txtCrossOver)
        Me.grpSensitivity.Controls.Add(Me.lblCrossOver)
        Me.grpSensitivity.Controls.Add(Me.lblZeroLevelUnit)
        Me.grpSensitivity.Controls.Add(Me.txtSensitivity)
        Me.grpSensitivity.Controls.Add(Me.lblSensitivity)
        Me.grpSensitivity.Controls.Add(Me.txtZeroLevel)
        Me.grpSensitivity.Controls.Add(Me.lblZeroLevel)
        Me.grpSensitivity.Location = New System.Drawing.Point(456, 40)
        Me.grpSensitivity.Name = "grpSensitivity"
        Me.grpSensitivity.Size = New System.Drawing.Size(221, 99)
        Me.grpSensitivity.TabIndex = 3
        Me.grpSensitivity.TabStop = False
        Me.grpSensitivity.Text = "Sensor settings"
        '
        'lblSensitivityUnit
        '
        Me.lblSensitivityUnit.AutoSize = True
        Me.lblSensitivityUnit.Location = New System.Drawing.Point(121, 23)
        Me.lblSensitivityUnit.Name = "lblSensitivityUnit"
        Me.lblSensitivityUnit.Size = New System.Drawing.Size(13, 13)
        Me.lblSensitivityUnit.TabIndex = 86
        Me.lblSensitivityUnit.Text = "[]"
        '
        'lblCrossOverVal
        '
        Me.lblCrossOverVal.AutoSize = True
        Me.lblCrossOverVal.Location = New System.Drawing.Point(121, 75)
        Me.lblCrossOverVal.Name = "lblCrossOverVal"
        Me.lblCrossOverVal.Size = New System.Drawing.Size(28, 13)
        Me.lblCrossOverVal.TabIndex = 85
        Me.lblCrossOverVal.Text = "[mV]"
        '
        'txtCrossOver
        '
        Me.txtCrossOver.Location = New System.Drawing.Point(72, 71)
        Me.txtCrossOver.Name = "txtCrossOver"
        Me.txtCrossOver.Size = New System.Drawing.Size(43, 20)
        Me.txtCrossOver.TabIndex = 83
        '
        'lblCrossOver
        '
        Me.lblCrossOver.AutoSize = True
        Me.lblCrossOver.Location = New System.Drawing.Point(9, 75)
        Me.lblCrossOver.Name = "lblCrossOver"
        Me.lblCrossOver.Size = New System.Drawing.Size(57, 13)
        Me.lblCrossOver.TabIndex = 84
        Me.lblCrossOver.Text = "Crossover:"
        '
        'lblZeroLevelUnit
        '
        Me.lblZeroLevelUnit.AutoSize = True
        Me.lblZeroLevelUnit.Location = New System.Drawing.Point(121, 49)
        Me.lblZeroLevelUnit.Name = "lblZeroLevelUnit"
        Me.lblZeroLevelUnit.Size = New System.Drawing.Size(28, 13)
        Me.lblZeroLevelUnit.TabIndex = 82
        Me.lblZeroLevelUnit.Text = "[mV]"
        '
        'txtSensitivity
        '
        Me.txtSensitivity.Location = New System.Drawing.Point(72, 19)
        Me.txtSensitivity.Name = "txtSensitivity"
        Me.txtSensitivity.Size = New System.Drawing.Size(43, 20)
        Me.txtSensitivity.TabIndex = 0
        '
        'lblSensitivity
        '
        Me.lblSensitivity.AutoSize = True
        Me.lblSensitivity.Location = New System.Drawing.Point(9, 22)
        Me.lblSensitivity.Name = "lblSensitivity"
        Me.lblSensitivity.Size = New System.Drawing.Size(57, 13)
        Me.lblSensitivity.TabIndex = 80
        Me.lblSensitivity.Text = "Sensitivity:"
        '
        'txtZeroLevel
        '
        Me.txtZeroLevel.Location = New System.Drawing.Point(72, 45)
        Me.txtZeroLevel.Name = "txtZeroLevel"
        Me.txtZeroLevel.Size = New System.Drawing.Size(43, 20)
        Me.txtZeroLevel.TabIndex = 2
        '
        'lblZeroLevel
        '
        Me.lblZeroLevel.AutoSize = True
        Me.lblZeroLevel.Location = New System.Drawing.Point(9, 48)
        Me.lblZeroLevel.Name = "lblZeroLevel"
        Me.lblZeroLevel.Size = New System.Drawing.Size(57, 13)
        Me.lblZeroLevel.TabIndex = 78
        Me.lblZeroLevel.Text = "Zero level:"
        '
        'grpCableCheck
        '
        Me.grpCableCheck.Controls.Add(Me.lblCableMaxUnit)
        Me.grpCableCheck.Controls.Add(Me.lblCableMinUnit)
        Me.grpCableCheck.Controls.Add(Me.txtCableMin)
        Me.grpCableCheck.Controls.Add(Me.Label12)
        Me.grpCableCheck.Controls.Add(Me.txtCableMax)
        Me.grpCableCheck.Controls.Add(Me.Label11)
        Me.grpCableCheck.Controls.Add(Me.chkCFLatching)
        Me.grpCableCheck.Controls.Add(Me.Label20)
        Me.grpCableCheck.Location = New System.Drawing.Point(11, 406)
        Me.grpCableCheck.Name = "grpCableCheck"
        Me.grpCableCheck.Size = New System.Drawing.Size(666, 54)
        Me.grpCableCheck.TabIndex = 7
        Me.grpCableCheck.TabStop = False
        Me.grpCableCheck.Text = "Sensor Ok"
        '
        'lblCableMaxUnit
        '
        Me.lblCableMaxUnit.AutoSize = True
        Me.lblCableMaxUnit.Location = New System.Drawing.Point(334, 22)
        Me.lblCableMaxUnit.Name = "lblCableMaxUnit"
        Me.lblCableMaxUnit.Size = New System.Drawing.Size(28, 13)
        Me.lblCableMaxUnit.TabIndex = 77
        Me.lblCableMaxUnit.Text = "[mV]"
        '
        'lblCableMinUnit
        '
        Me.lblCableMinUnit.AutoSize = True
        Me.lblCableMinUnit.Location = New System.Drawing.Point(151, 22)
        Me.lblCableMinUnit.Name = "lblCableMinUnit"
        Me.lblCableMinUnit.Size = New System.Drawing.Size(28, 13)
        Me.lblCableMinUnit.TabIndex = 76
        Me.lblCableMinUnit.Text = "[mV]"
        '
        'txtCableMin
        '
        Me.txtCableMin.Location = New System.Drawing.Point(78, 19)
        Me.txtCableMin.Name = "txtCableMin"
        Me.txtCableMin.Size = New System.Drawing.Size(70, 20)
        Me.txtCableMin.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(27, 13)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Min:"
        '
        'txtCableMax
        '
        Me.txtCableMax.Location = New System.Drawing.Point(259, 19)
        Me.txtCableMax.Name = "txtCableMax"
        Me.txtCableMax.Size = New System.Drawing.Size(72, 20)
        Me.txtCableMax.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(196, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(30, 13)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "Max:"
        '
        'chkCFLatching
        '
        Me.chkCFLatching.AutoSize = True
        Me.chkCFLatching.Location = New System.Drawing.Point(514, 21)
        Me.chkCFLatching.Name = "chkCFLatching"
        Me.chkCFLatching.Size = New System.Drawing.Size(15, 14)
        Me.chkCFLatching.TabIndex = 2
        Me.chkCFLatching.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(370, 22)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(108, 13)
        Me.Label20.TabIndex = 67
        Me.Label20.Text = "Latching sensor fault:"
        '
        'grpScale
        '
        Me.grpScale.Controls.Add(Me.GrpTargetPositiveDirection)
        Me.grpScale.Controls.Add(Me.chkInvertProbeDirection)
        Me.grpScale.Controls.Add(Me.lblMaxScaleUnit)
        Me.grpScale.Controls.Add(Me.lblMinScaleUnit)
        Me.grpScale.Controls.Add(Me.txtMinScale)
        Me.grpScale.Controls.Add(Me.lblMinScale)
        Me.grpScale.Controls.Add(Me.txtMaxScale)
        Me.grpScale.Controls.Add(Me.lblMaxScale)
        Me.grpScale.Location = New System.Drawing.Point(8, 145)
        Me.grpScale.Name = "grpScale"
        Me.grpScale.Size = New System.Drawing.Size(669, 81)
        Me.grpScale.TabIndex = 4
        Me.grpScale.TabStop = False
        Me.grpScale.Text = "Scale"
        '
        'GrpTargetPositiveDirection
        '
        Me.GrpTargetPositiveDirection.Controls.Add(Me.rbInactive)
        Me.GrpTargetPositiveDirection.Controls.Add(Me.rbActive)
        Me.GrpTargetPositiveDirection.Location = New System.Drawing.Point(376, 11)
        Me.GrpTargetPositiveDirection.Name = "GrpTargetPositiveDirection"
        Me.GrpTargetPositiveDirection.Size = New System.Drawing.Size(287, 61)
        Me.GrpTargetPositiveDirection.TabIndex = 78
        Me.GrpTargetPositiveDirection.TabStop = False
        Me.GrpTargetPositiveDirection.Text = "Target Positive Direction"
        Me.GrpTargetPositiveDirection.Visible = False
        '
        'rbInactive
        '
        Me.rbInactive.AutoSize = True
        Me.rbInactive.Location = New System.Drawing.Point(10, 38)
        Me.rbInactive.Name = "rbInactive"
        Me.rbInactive.Size = New System.Drawing.Size(192, 17)
        Me.rbInactive.TabIndex = 1
        Me.rbInactive.Text = "Inactive / Counter (Towards Probe)"
        Me.rbInactive.UseVisualStyleBackColor = True
        '
        'rbActive
        '
        Me.rbActive.AutoSize = True
        Me.rbActive.Checked = True
        Me.rbActive.Location = New System.Drawing.Point(10, 17)
        Me.rbActive.Name = "rbActive"
        Me.rbActive.Size = New System.Drawing.Size(191, 17)
        Me.rbActive.TabIndex = 0
        Me.rbActive.TabStop = True
        Me.rbActive.Text = "Active / Normal (Away From Probe)"
        Me.rbActive.UseVisualStyleBackColor = True
        '
        'chkInvertProbeDirection
        '
        Me.chkInvertProbeDirection.AutoSize = True
        Me.chkInvertProbeDirection.Location = New System.Drawing.Point(388, 37)
        Me.chkInvertProbeDirection.Name = "chkInvertProbeDirection"
        Me.chkInvertProbeDirection.Size = New System.Drawing.Size(126, 17)
        Me.chkInvertProbeDirection.TabIndex = 77
        Me.chkInvertProbeDirection.Text = "Invert probe direction"
        Me.chkInvertProbeDirection.UseVisualStyleBackColor = True
        '
        'lblMaxScaleUnit
        '
        Me.lblMaxScaleUnit.AutoSize = True
        Me.lblMaxScaleUnit.Location = New System.Drawing.Point(334, 38)
        Me.lblMaxScaleUnit.Name = "lblMaxScaleUnit"
        Me.lblMaxScaleUnit.Size = New System.Drawing.Size(13, 13)
        Me.lblMaxScaleUnit.TabIndex = 76
        Me.lblMaxScaleUnit.Text = "[]"
        '
        'lblMinScaleUnit
        '
        Me.lblMinScaleUnit.AutoSize = True
        Me.lblMinScaleUnit.Location = New System.Drawing.Point(151, 38)
        Me.lblMinScaleUnit.Name = "lblMinScaleUnit"
        Me.lblMinScaleUnit.Size = New System.Drawing.Size(13, 13)
        Me.lblMinScaleUnit.TabIndex = 75
        Me.lblMinScaleUnit.Text = "[]"
        '
        'txtMinScale
        '
        Me.txtMinScale.Location = New System.Drawing.Point(78, 35)
        Me.txtMinScale.Name = "txtMinScale"
        Me.txtMinScale.Size = New System.Drawing.Size(70, 20)
        Me.txtMinScale.TabIndex = 0
        '
        'lblMinScale
        '
        Me.lblMinScale.AutoSize = True
        Me.lblMinScale.Location = New System.Drawing.Point(12, 38)
        Me.lblMinScale.Name = "lblMinScale"
        Me.lblMinScale.Size = New System.Drawing.Size(27, 13)
        Me.lblMinScale.TabIndex = 24
        Me.lblMinScale.Text = "Min:"
        '
        'txtMaxScale
        '
        Me.txtMaxScale.Location = New System.Drawing.Point(260, 35)
        Me.txtMaxScale.Name = "txtMaxScale"
        Me.txtMaxScale.Size = New System.Drawing.Size(72, 20)
        Me.txtMaxScale.TabIndex = 1
        '
        'lblMaxScale
        '
        Me.lblMaxScale.AutoSize = True
        Me.lblMaxScale.Location = New System.Drawing.Point(195, 37)
        Me.lblMaxScale.Name = "lblMaxScale"
        Me.lblMaxScale.Size = New System.Drawing.Size(30, 13)
        Me.lblMaxScale.TabIndex = 24
        Me.lblMaxScale.Text = "Max:"
        '
        'grpAlertSettings
        '
        Me.grpAlertSettings.Controls.Add(Me.lblAlertHysteresisUnit)
        Me.grpAlertSettings.Controls.Add(Me.Label26)
        Me.grpAlertSettings.Controls.Add(Me.txtTripMultFactorAlert)
        Me.grpAlertSettings.Controls.Add(Me.lblTripMultFactorAlert)
        Me.grpAlertSettings.Controls.Add(Me.Label14)
        Me.grpAlertSettings.Controls.Add(Me.lblAlertHighUnit)
        Me.grpAlertSettings.Controls.Add(Me.lblAlertLowUnit)
        Me.grpAlertSettings.Controls.Add(Me.txtAlertHysteresis)
        Me.grpAlertSettings.Controls.Add(Me.Label3)
        Me.grpAlertSettings.Controls.Add(Me.txtAlertLeaveTime)
        Me.grpAlertSettings.Controls.Add(Me.Label2)
        Me.grpAlertSettings.Controls.Add(Me.txtAlertLow)
        Me.grpAlertSettings.Controls.Add(Me.txtAlertEnterTime)
        Me.grpAlertSettings.Controls.Add(Me.lblAlertLevelLow)
        Me.grpAlertSettings.Controls.Add(Me.Label4)
        Me.grpAlertSettings.Controls.Add(Me.lblAlertLevelHigh)
        Me.grpAlertSettings.Controls.Add(Me.txtAlertHigh)
        Me.grpAlertSettings.Location = New System.Drawing.Point(8, 232)
        Me.grpAlertSettings.Name = "grpAlertSettings"
        Me.grpAlertSettings.Size = New System.Drawing.Size(669, 81)
        Me.grpAlertSettings.TabIndex = 5
        Me.grpAlertSettings.TabStop = False
        Me.grpAlertSettings.Text = "Alert settings"
        '
        'lblAlertHysteresisUnit
        '
        Me.lblAlertHysteresisUnit.AutoSize = True
        Me.lblAlertHysteresisUnit.Location = New System.Drawing.Point(547, 48)
        Me.lblAlertHysteresisUnit.Name = "lblAlertHysteresisUnit"
        Me.lblAlertHysteresisUnit.Size = New System.Drawing.Size(13, 13)
        Me.lblAlertHysteresisUnit.TabIndex = 78
        Me.lblAlertHysteresisUnit.Text = "[]"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(335, 47)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(26, 13)
        Me.Label26.TabIndex = 77
        Me.Label26.Text = "[ms]"
        '
        'txtTripMultFactorAlert
        '
        Me.txtTripMultFactorAlert.Location = New System.Drawing.Point(474, 19)
        Me.txtTripMultFactorAlert.Name = "txtTripMultFactorAlert"
        Me.txtTripMultFactorAlert.Size = New System.Drawing.Size(70, 20)
        Me.txtTripMultFactorAlert.TabIndex = 2
        '
        'lblTripMultFactorAlert
        '
        Me.lblTripMultFactorAlert.AutoSize = True
        Me.lblTripMultFactorAlert.Location = New System.Drawing.Point(385, 22)
        Me.lblTripMultFactorAlert.Name = "lblTripMultFactorAlert"
        Me.lblTripMultFactorAlert.Size = New System.Drawing.Size(83, 13)
        Me.lblTripMultFactorAlert.TabIndex = 71
        Me.lblTripMultFactorAlert.Text = "Trip mult. factor:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(151, 48)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(26, 13)
        Me.Label14.TabIndex = 76
        Me.Label14.Text = "[ms]"
        '
        'lblAlertHighUnit
        '
        Me.lblAlertHighUnit.AutoSize = True
        Me.lblAlertHighUnit.Location = New System.Drawing.Point(334, 22)
        Me.lblAlertHighUnit.Name = "lblAlertHighUnit"
        Me.lblAlertHighUnit.Size = New System.Drawing.Size(13, 13)
        Me.lblAlertHighUnit.TabIndex = 75
        Me.lblAlertHighUnit.Text = "[]"
        '
        'lblAlertLowUnit
        '
        Me.lblAlertLowUnit.AutoSize = True
        Me.lblAlertLowUnit.Location = New System.Drawing.Point(153, 22)
        Me.lblAlertLowUnit.Name = "lblAlertLowUnit"
        Me.lblAlertLowUnit.Size = New System.Drawing.Size(13, 13)
        Me.lblAlertLowUnit.TabIndex = 74
        Me.lblAlertLowUnit.Text = "[]"
        '
        'txtAlertHysteresis
        '
        Me.txtAlertHysteresis.Location = New System.Drawing.Point(474, 45)
        Me.txtAlertHysteresis.Name = "txtAlertHysteresis"
        Me.txtAlertHysteresis.Size = New System.Drawing.Size(70, 20)
        Me.txtAlertHysteresis.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(412, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 13)
        Me.Label3.TabIndex = 55
        Me.Label3.Text = "Hysteresis:"
        '
        'txtAlertLeaveTime
        '
        Me.txtAlertLeaveTime.Location = New System.Drawing.Point(260, 44)
        Me.txtAlertLeaveTime.Name = "txtAlertLeaveTime"
        Me.txtAlertLeaveTime.Size = New System.Drawing.Size(72, 20)
        Me.txtAlertLeaveTime.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(195, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 13)
        Me.Label2.TabIndex = 56
        Me.Label2.Text = "Leave time:"
        '
        'txtAlertLow
        '
        Me.txtAlertLow.Location = New System.Drawing.Point(78, 19)
        Me.txtAlertLow.Name = "txtAlertLow"
        Me.txtAlertLow.Size = New System.Drawing.Size(71, 20)
        Me.txtAlertLow.TabIndex = 0
        '
        'txtAlertEnterTime
        '
        Me.txtAlertEnterTime.Location = New System.Drawing.Point(78, 45)
        Me.txtAlertEnterTime.Name = "txtAlertEnterTime"
        Me.txtAlertEnterTime.Size = New System.Drawing.Size(71, 20)
        Me.txtAlertEnterTime.TabIndex = 3
        '
        'lblAlertLevelLow
        '
        Me.lblAlertLevelLow.AutoSize = True
        Me.lblAlertLevelLow.Location = New System.Drawing.Point(12, 22)
        Me.lblAlertLevelLow.Name = "lblAlertLevelLow"
        Me.lblAlertLevelLow.Size = New System.Drawing.Size(30, 13)
        Me.lblAlertLevelLow.TabIndex = 51
        Me.lblAlertLevelLow.Text = "Low:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 13)
        Me.Label4.TabIndex = 57
        Me.Label4.Text = "Enter time:"
        '
        'lblAlertLevelHigh
        '
        Me.lblAlertLevelHigh.AutoSize = True
        Me.lblAlertLevelHigh.Location = New System.Drawing.Point(195, 22)
        Me.lblAlertLevelHigh.Name = "lblAlertLevelHigh"
        Me.lblAlertLevelHigh.Size = New System.Drawing.Size(32, 13)
        Me.lblAlertLevelHigh.TabIndex = 52
        Me.lblAlertLevelHigh.Text = "High:"
        '
        'txtAlertHigh
        '
        Me.txtAlertHigh.Location = New System.Drawing.Point(260, 19)
        Me.txtAlertHigh.Name = "txtAlertHigh"
        Me.txtAlertHigh.Size = New System.Drawing.Size(72, 20)
        Me.txtAlertHigh.TabIndex = 1
        '
        'cboCombinationCalc
        '
        Me.cboCombinationCalc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCombinationCalc.FormattingEnabled = True
        Me.cboCombinationCalc.Location = New System.Drawing.Point(575, 16)
        Me.cboCombinationCalc.Name = "cboCombinationCalc"
        Me.cboCombinationCalc.Size = New System.Drawing.Size(97, 21)
        Me.cboCombinationCalc.TabIndex = 1
        Me.cboCombinationCalc.Visible = False
        '
        'grpDanger
        '
        Me.grpDanger.Controls.Add(Me.lblDangerHysteresisUnit)
        Me.grpDanger.Controls.Add(Me.Label7)
        Me.grpDanger.Controls.Add(Me.txtTripMultFactorDanger)
        Me.grpDanger.Controls.Add(Me.lblTripMultFactorDanger)
        Me.grpDanger.Controls.Add(Me.Label28)
        Me.grpDanger.Controls.Add(Me.Label25)
        Me.grpDanger.Controls.Add(Me.lblDangerHighLevelUnit)
        Me.grpDanger.Controls.Add(Me.lblDangerLowLevelUnit)
        Me.grpDanger.Controls.Add(Me.txtDangerEnterTime)
        Me.grpDanger.Controls.Add(Me.Label6)
        Me.grpDanger.Controls.Add(Me.txtDangerHighLevel)
        Me.grpDanger.Controls.Add(Me.lblDangerHigh)
        Me.grpDanger.Controls.Add(Me.txtDangerLowLevel)
        Me.grpDanger.Controls.Add(Me.lblDangerLow)
        Me.grpDanger.Controls.Add(Me.txtDangerHysteresis)
        Me.grpDanger.Controls.Add(Me.Label8)
        Me.grpDanger.Controls.Add(Me.txtDangerLeaveTime)
        Me.grpDanger.Location = New System.Drawing.Point(10, 319)
        Me.grpDanger.Name = "grpDanger"
        Me.grpDanger.Size = New System.Drawing.Size(667, 81)
        Me.grpDanger.TabIndex = 6
        Me.grpDanger.TabStop = False
        Me.grpDanger.Text = "Danger settings"
        '
        'lblDangerHysteresisUnit
        '
        Me.lblDangerHysteresisUnit.AutoSize = True
        Me.lblDangerHysteresisUnit.Location = New System.Drawing.Point(545, 52)
        Me.lblDangerHysteresisUnit.Name = "lblDangerHysteresisUnit"
        Me.lblDangerHysteresisUnit.Size = New System.Drawing.Size(13, 13)
        Me.lblDangerHysteresisUnit.TabIndex = 82
        Me.lblDangerHysteresisUnit.Text = "[]"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(193, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(62, 13)
        Me.Label7.TabIndex = 81
        Me.Label7.Text = "Leave time:"
        '
        'txtTripMultFactorDanger
        '
        Me.txtTripMultFactorDanger.Location = New System.Drawing.Point(472, 23)
        Me.txtTripMultFactorDanger.Name = "txtTripMultFactorDanger"
        Me.txtTripMultFactorDanger.Size = New System.Drawing.Size(70, 20)
        Me.txtTripMultFactorDanger.TabIndex = 2
        '
        'lblTripMultFactorDanger
        '
        Me.lblTripMultFactorDanger.AutoSize = True
        Me.lblTripMultFactorDanger.Location = New System.Drawing.Point(383, 26)
        Me.lblTripMultFactorDanger.Name = "lblTripMultFactorDanger"
        Me.lblTripMultFactorDanger.Size = New System.Drawing.Size(83, 13)
        Me.lblTripMultFactorDanger.TabIndex = 79
        Me.lblTripMultFactorDanger.Text = "Trip mult. factor:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(151, 52)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(26, 13)
        Me.Label28.TabIndex = 78
        Me.Label28.Text = "[ms]"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(336, 52)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(26, 13)
        Me.Label25.TabIndex = 77
        Me.Label25.Text = "[ms]"
        '
        'lblDangerHighLevelUnit
        '
        Me.lblDangerHighLevelUnit.AutoSize = True
        Me.lblDangerHighLevelUnit.Location = New System.Drawing.Point(334, 26)
        Me.lblDangerHighLevelUnit.Name = "lblDangerHighLevelUnit"
        Me.lblDangerHighLevelUnit.Size = New System.Drawing.Size(13, 13)
        Me.lblDangerHighLevelUnit.TabIndex = 76
        Me.lblDangerHighLevelUnit.Text = "[]"
        '
        'lblDangerLowLevelUnit
        '
        Me.lblDangerLowLevelUnit.AutoSize = True
        Me.lblDangerLowLevelUnit.Location = New System.Drawing.Point(151, 26)
        Me.lblDangerLowLevelUnit.Name = "lblDangerLowLevelUnit"
        Me.lblDangerLowLevelUnit.Size = New System.Drawing.Size(13, 13)
        Me.lblDangerLowLevelUnit.TabIndex = 75
        Me.lblDangerLowLevelUnit.Text = "[]"
        '
        'txtDangerEnterTime
        '
        Me.txtDangerEnterTime.Location = New System.Drawing.Point(78, 49)
        Me.txtDangerEnterTime.Name = "txtDangerEnterTime"
        Me.txtDangerEnterTime.Size = New System.Drawing.Size(71, 20)
        Me.txtDangerEnterTime.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 52)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 13)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Enter Time:"
        '
        'txtDangerHighLevel
        '
        Me.txtDangerHighLevel.Location = New System.Drawing.Point(260, 23)
        Me.txtDangerHighLevel.Name = "txtDangerHighLevel"
        Me.txtDangerHighLevel.Size = New System.Drawing.Size(72, 20)
        Me.txtDangerHighLevel.TabIndex = 1
        '
        'lblDangerHigh
        '
        Me.lblDangerHigh.AutoSize = True
        Me.lblDangerHigh.Location = New System.Drawing.Point(195, 26)
        Me.lblDangerHigh.Name = "lblDangerHigh"
        Me.lblDangerHigh.Size = New System.Drawing.Size(32, 13)
        Me.lblDangerHigh.TabIndex = 16
        Me.lblDangerHigh.Text = "High:"
        '
        'txtDangerLowLevel
        '
        Me.txtDangerLowLevel.Location = New System.Drawing.Point(78, 23)
        Me.txtDangerLowLevel.Name = "txtDangerLowLevel"
        Me.txtDangerLowLevel.Size = New System.Drawing.Size(71, 20)
        Me.txtDangerLowLevel.TabIndex = 0
        '
        'lblDangerLow
        '
        Me.lblDangerLow.AutoSize = True
        Me.lblDangerLow.Location = New System.Drawing.Point(10, 26)
        Me.lblDangerLow.Name = "lblDangerLow"
        Me.lblDangerLow.Size = New System.Drawing.Size(30, 13)
        Me.lblDangerLow.TabIndex = 12
        Me.lblDangerLow.Text = "Low:"
        '
        'txtDangerHysteresis
        '
        Me.txtDangerHysteresis.Location = New System.Drawing.Point(472, 49)
        Me.txtDangerHysteresis.Name = "txtDangerHysteresis"
        Me.txtDangerHysteresis.Size = New System.Drawing.Size(70, 20)
        Me.txtDangerHysteresis.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(409, 52)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Hysteresis:"
        '
        'txtDangerLeaveTime
        '
        Me.txtDangerLeaveTime.Location = New System.Drawing.Point(260, 49)
        Me.txtDangerLeaveTime.Name = "txtDangerLeaveTime"
        Me.txtDangerLeaveTime.Size = New System.Drawing.Size(72, 20)
        Me.txtDangerLeaveTime.TabIndex = 4
        '
        'lblChannelType
        '
        Me.lblChannelType.AutoSize = True
        Me.lblChannelType.Location = New System.Drawing.Point(20, 19)
        Me.lblChannelType.Name = "lblChannelType"
        Me.lblChannelType.Size = New System.Drawing.Size(34, 13)
        Me.lblChannelType.TabIndex = 67
        Me.lblChannelType.Text = "Type:"
        '
        'chkChannelVoting
        '
        Me.chkChannelVoting.AutoSize = True
        Me.chkChannelVoting.Location = New System.Drawing.Point(282, 491)
        Me.chkChannelVoting.Name = "chkChannelVoting"
        Me.chkChannelVoting.Size = New System.Drawing.Size(15, 14)
        Me.chkChannelVoting.TabIndex = 70
        Me.chkChannelVoting.UseVisualStyleBackColor = True
        Me.chkChannelVoting.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(196, 491)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(81, 13)
        Me.Label22.TabIndex = 69
        Me.Label22.Text = "Channel voting:"
        Me.Label22.Visible = False
        '
        'frmIMxMAnaChannel
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(711, 516)
        Me.Controls.Add(Me.GrpSettings)
        Me.Controls.Add(Me.chkChannelVoting)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmIMxMAnaChannel"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Channel settings"
        Me.GrpSettings.ResumeLayout(False)
        Me.GrpSettings.PerformLayout()
        Me.grpGeneralSettings.ResumeLayout(False)
        Me.grpGeneralSettings.PerformLayout()
        Me.grpSensitivity.ResumeLayout(False)
        Me.grpSensitivity.PerformLayout()
        Me.grpCableCheck.ResumeLayout(False)
        Me.grpCableCheck.PerformLayout()
        Me.grpScale.ResumeLayout(False)
        Me.grpScale.PerformLayout()
        Me.GrpTargetPositiveDirection.ResumeLayout(False)
        Me.GrpTargetPositiveDirection.PerformLayout()
        Me.grpAlertSettings.ResumeLayout(False)
        Me.grpAlertSettings.PerformLayout()
        Me.grpDanger.ResumeLayout(False)
        Me.grpDanger.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
