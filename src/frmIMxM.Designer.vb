Partial Class frmIMxM
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIMxM))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabGeneral = New System.Windows.Forms.TabPage()
        Me.grpSystemLayout = New System.Windows.Forms.GroupBox()
        Me.picCPUIOSelected = New System.Windows.Forms.PictureBox()
        Me.picRelaySelected = New System.Windows.Forms.PictureBox()
        Me.picCPUIO4 = New System.Windows.Forms.PictureBox()
        Me.picCPUIO3 = New System.Windows.Forms.PictureBox()
        Me.picCPUIO2 = New System.Windows.Forms.PictureBox()
        Me.picCPUIO1 = New System.Windows.Forms.PictureBox()
        Me.picRelay3 = New System.Windows.Forms.PictureBox()
        Me.Picrelay2 = New System.Windows.Forms.PictureBox()
        Me.picRelay1 = New System.Windows.Forms.PictureBox()
        Me.picIMxM = New System.Windows.Forms.PictureBox()
        Me.grpSlotID = New System.Windows.Forms.GroupBox()
        Me.cboSlotID = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.chkSlot1Relay = New System.Windows.Forms.CheckBox()
        Me.chkSlot2Relay = New System.Windows.Forms.CheckBox()
        Me.chkSlot3Relay = New System.Windows.Forms.CheckBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.chkSlot1IO = New System.Windows.Forms.CheckBox()
        Me.chkSlot2IO = New System.Windows.Forms.CheckBox()
        Me.chkSlot3IO = New System.Windows.Forms.CheckBox()
        Me.chkSlot4IO = New System.Windows.Forms.CheckBox()
        Me.grpVersion = New System.Windows.Forms.GroupBox()
        Me.txtProjectString = New System.Windows.Forms.TextBox()
        Me.txtCustConfigVersion = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.cboUnitID = New System.Windows.Forms.ComboBox()
        Me.chkSlot4CM = New System.Windows.Forms.CheckBox()
        Me.lblIMxUnitID = New System.Windows.Forms.Label()
        Me.chkSlot3CM = New System.Windows.Forms.CheckBox()
        Me.chkSlot2CM = New System.Windows.Forms.CheckBox()
        Me.chkSlot1CM = New System.Windows.Forms.CheckBox()
        Me.tabAnalogueChannels = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.cmdAnaChEdit = New System.Windows.Forms.Button()
        Me.lstAnaChannels = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.colType = New System.Windows.Forms.ColumnHeader()
        Me.colName = New System.Windows.Forms.ColumnHeader()
        Me.colEU = New System.Windows.Forms.ColumnHeader()
        Me.colAlertLow = New System.Windows.Forms.ColumnHeader()
        Me.colAlertHigh = New System.Windows.Forms.ColumnHeader()
        Me.colDangerLow = New System.Windows.Forms.ColumnHeader()
        Me.colDangerHigh = New System.Windows.Forms.ColumnHeader()
        Me.tabDigitalChannels = New System.Windows.Forms.TabPage()
        Me.grpDigChannels = New System.Windows.Forms.GroupBox()
        Me.cmdDigChEdit = New System.Windows.Forms.Button()
        Me.lstDigChannels = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.Col2Type = New System.Windows.Forms.ColumnHeader()
        Me.Col2Name = New System.Windows.Forms.ColumnHeader()
        Me.colPulses = New System.Windows.Forms.ColumnHeader()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.grpRelays = New System.Windows.Forms.GroupBox()
        Me.cmdEditRelay = New System.Windows.Forms.Button()
        Me.lvRelays = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.cboStopBits2 = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.cboModBusBaudRate2 = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.cboModbusParity2 = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.cboModbusMode2 = New System.Windows.Forms.ComboBox()
        Me.lblModBusID2 = New System.Windows.Forms.Label()
        Me.cboModBusID2 = New System.Windows.Forms.ComboBox()
        Me.grpModbusSlot1 = New System.Windows.Forms.GroupBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.cboStopBits1 = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.cboModBusBaudRate1 = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.cboModbusParity1 = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.cboModbusMode1 = New System.Windows.Forms.ComboBox()
        Me.lblModBusID1 = New System.Windows.Forms.Label()
        Me.cboModBusID1 = New System.Windows.Forms.ComboBox()
        Me.tabPower = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.chkPowerAEnable = New System.Windows.Forms.CheckBox()
        Me.lbl16VAHighLevelmV = New System.Windows.Forms.Label()
        Me.lbl16VALowLevelmV = New System.Windows.Forms.Label()
        Me.lbl16VAAlarmEnterUnit = New System.Windows.Forms.Label()
        Me.lbl16VAAlarmLeaveTimeUnit = New System.Windows.Forms.Label()
        Me.txt16VAAlertLeaveTime = New System.Windows.Forms.TextBox()
        Me.lbl16VAAlarmLeaveTime = New System.Windows.Forms.Label()
        Me.txt16VAAlertEnter = New System.Windows.Forms.TextBox()
        Me.lbl16VAAlarmEnter = New System.Windows.Forms.Label()
        Me.txt16VAHysteresisLevel = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txt16VAHighLevel = New System.Windows.Forms.TextBox()
        Me.lbl16VAHighLevel = New System.Windows.Forms.Label()
        Me.txt16VALowLevel = New System.Windows.Forms.TextBox()
        Me.lbl16VALowLevel = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.chkPowerBEnable = New System.Windows.Forms.CheckBox()
        Me.lbl16VBHighLevelmV = New System.Windows.Forms.Label()
        Me.lbl16VBLowLevelmV = New System.Windows.Forms.Label()
        Me.lbl16VBAlarmEnterUnit = New System.Windows.Forms.Label()
        Me.lbl16VBAlarmLeaveTimeUnit = New System.Windows.Forms.Label()
        Me.txt16VBAlertLeaveTime = New System.Windows.Forms.TextBox()
        Me.lbl16VBAlarmLeaveTime = New System.Windows.Forms.Label()
        Me.txt16VBAlertEnter = New System.Windows.Forms.TextBox()
        Me.lbl16VBAlarmEnter = New System.Windows.Forms.Label()
        Me.txt16VBHysteresisLevel = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txt16VBHighLevel = New System.Windows.Forms.TextBox()
        Me.lbl16VBHighLevel = New System.Windows.Forms.Label()
        Me.txt16VBLowLevel = New System.Windows.Forms.TextBox()
        Me.lbl16VBLowLevel = New System.Windows.Forms.Label()
        Me.tabTemp = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtTempAlertLeaveTime = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtTempAlertEnterTime = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtTempHysteresis = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtTempHighLevel = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtTempLowLevel = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tabOut = New System.Windows.Forms.TabPage()
        Me.cboDisplay2Channel = New System.Windows.Forms.ComboBox()
        Me.cboDisplay1Channel = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboBNCDefaultDigCh = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboBNC2DefAnaChannel = New System.Windows.Forms.ComboBox()
        Me.cboBNC1DefAnaChannel = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        Me.grpSystemLayout.SuspendLayout()
        CType(Me.picCPUIOSelected, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRelaySelected, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCPUIO4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCPUIO3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCPUIO2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCPUIO1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRelay3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picrelay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRelay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picIMxM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSlotID.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.grpVersion.SuspendLayout()
        Me.tabAnalogueChannels.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.tabDigitalChannels.SuspendLayout()
        Me.grpDigChannels.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.grpRelays.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.grpModbusSlot1.SuspendLayout()
        Me.tabPower.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.tabTemp.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tabOut.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabGeneral)
        Me.TabControl1.Controls.Add(Me.tabAnalogueChannels)
        Me.TabControl1.Controls.Add(Me.tabDigitalChannels)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.tabPower)
        Me.TabControl1.Controls.Add(Me.tabTemp)
        Me.TabControl1.Controls.Add(Me.tabOut)
        Me.TabControl1.Location = New System.Drawing.Point(6, 6)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(795, 510)
        Me.TabControl1.TabIndex = 0
        '
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.grpSystemLayout)
        Me.tabGeneral.Controls.Add(Me.grpSlotID)
        Me.tabGeneral.Controls.Add(Me.GroupBox2)
        Me.tabGeneral.Controls.Add(Me.grpVersion)
        Me.tabGeneral.Controls.Add(Me.cboUnitID)
        Me.tabGeneral.Controls.Add(Me.chkSlot4CM)
        Me.tabGeneral.Controls.Add(Me.lblIMxUnitID)
        Me.tabGeneral.Controls.Add(Me.chkSlot3CM)
        Me.tabGeneral.Controls.Add(Me.chkSlot2CM)
        Me.tabGeneral.Controls.Add(Me.chkSlot1CM)
        Me.tabGeneral.Location = New System.Drawing.Point(4, 22)
        Me.tabGeneral.Name = "tabGeneral"
        Me.tabGeneral.Size = New System.Drawing.Size(787, 484)
        Me.tabGeneral.TabIndex = 6
        Me.tabGeneral.Text = "General"
        Me.tabGeneral.UseVisualStyleBackColor = True
        '
        'grpSystemLayout
        '
        Me.grpSystemLayout.Controls.Add(Me.picCPUIOSelected)
        Me.grpSystemLayout.Controls.Add(Me.picRelaySelected)
        Me.grpSystemLayout.Controls.Add(Me.picCPUIO4)
        Me.grpSystemLayout.Controls.Add(Me.picCPUIO3)
        Me.grpSystemLayout.Controls.Add(Me.picCPUIO2)
        Me.grpSystemLayout.Controls.Add(Me.picCPUIO1)
        Me.grpSystemLayout.Controls.Add(Me.picRelay3)
        Me.grpSystemLayout.Controls.Add(Me.Picrelay2)
        Me.grpSystemLayout.Controls.Add(Me.picRelay1)
        Me.grpSystemLayout.Controls.Add(Me.picIMxM)
        Me.grpSystemLayout.Location = New System.Drawing.Point(279, 14)
        Me.grpSystemLayout.Name = "grpSystemLayout"
        Me.grpSystemLayout.Size = New System.Drawing.Size(499, 301)
        Me.grpSystemLayout.TabIndex = 126
        Me.grpSystemLayout.TabStop = False
        Me.grpSystemLayout.Text = "Visualization of system setup"
        '
        'picCPUIOSelected
        '
        Me.picCPUIOSelected.Image = CType(resources.GetObject("picCPUIOSelected.Image"), System.Drawing.Image)
        Me.picCPUIOSelected.Location = New System.Drawing.Point(17, 135)
        Me.picCPUIOSelected.Name = "picCPUIOSelected"
        Me.picCPUIOSelected.Size = New System.Drawing.Size(61, 268)
        Me.picCPUIOSelected.TabIndex = 132
        Me.picCPUIOSelected.TabStop = False
        Me.picCPUIOSelected.Visible = False
        '
        'picRelaySelected
        '
        Me.picRelaySelected.Image = CType(resources.GetObject("picRelaySelected.Image"), System.Drawing.Image)
        Me.picRelaySelected.Location = New System.Drawing.Point(101, 135)
        Me.picRelaySelected.Name = "picRelaySelected"
        Me.picRelaySelected.Size = New System.Drawing.Size(22, 268)
        Me.picRelaySelected.TabIndex = 130
        Me.picRelaySelected.TabStop = False
        Me.picRelaySelected.Visible = False
        '
        'picCPUIO4
        '
        Me.picCPUIO4.Image = CType(resources.GetObject("picCPUIO4.Image"), System.Drawing.Image)
        Me.picCPUIO4.Location = New System.Drawing.Point(399, 20)
        Me.picCPUIO4.Name = "picCPUIO4"
        Me.picCPUIO4.Size = New System.Drawing.Size(61, 268)
        Me.picCPUIO4.TabIndex = 132
        Me.picCPUIO4.TabStop = False
        '
        'picCPUIO3
        '
        Me.picCPUIO3.Image = CType(resources.GetObject("picCPUIO3.Image"), System.Drawing.Image)
        Me.picCPUIO3.Location = New System.Drawing.Point(338, 20)
        Me.picCPUIO3.Name = "picCPUIO3"
        Me.picCPUIO3.Size = New System.Drawing.Size(61, 268)
        Me.picCPUIO3.TabIndex = 132
        Me.picCPUIO3.TabStop = False
        '
        'picCPUIO2
        '
        Me.picCPUIO2.Image = CType(resources.GetObject("picCPUIO2.Image"), System.Drawing.Image)
        Me.picCPUIO2.Location = New System.Drawing.Point(277, 20)
        Me.picCPUIO2.Name = "picCPUIO2"
        Me.picCPUIO2.Size = New System.Drawing.Size(61, 268)
        Me.picCPUIO2.TabIndex = 131
        Me.picCPUIO2.TabStop = False
        '
        'picCPUIO1
        '
        Me.picCPUIO1.Image = CType(resources.GetObject("picCPUIO1.Image"), System.Drawing.Image)
        Me.picCPUIO1.Location = New System.Drawing.Point(216, 20)
        Me.picCPUIO1.Name = "picCPUIO1"
        Me.picCPUIO1.Size = New System.Drawing.Size(61, 268)
        Me.picCPUIO1.TabIndex = 130
        Me.picCPUIO1.TabStop = False
        '
        'picRelay3
        '
        Me.picRelay3.Image = CType(resources.GetObject("picRelay3.Image"), System.Drawing.Image)
        Me.picRelay3.Location = New System.Drawing.Point(195, 20)
        Me.picRelay3.Name = "picRelay3"
        Me.picRelay3.Size = New System.Drawing.Size(22, 268)
        Me.picRelay3.TabIndex = 129
        Me.picRelay3.TabStop = False
        '
        'Picrelay2
        '
        Me.Picrelay2.Image = CType(resources.GetObject("Picrelay2.Image"), System.Drawing.Image)
        Me.Picrelay2.Location = New System.Drawing.Point(174, 20)
        Me.Picrelay2.Name = "Picrelay2"
        Me.Picrelay2.Size = New System.Drawing.Size(22, 268)
        Me.Picrelay2.TabIndex = 128
        Me.Picrelay2.TabStop = False
        '
        'picRelay1
        '
        Me.picRelay1.Image = CType(resources.GetObject("picRelay1.Image"), System.Drawing.Image)
        Me.picRelay1.Location = New System.Drawing.Point(154, 20)
        Me.picRelay1.Name = "picRelay1"
        Me.picRelay1.Size = New System.Drawing.Size(22, 268)
        Me.picRelay1.TabIndex = 127
        Me.picRelay1.TabStop = False
        '
        'picIMxM
        '
        Me.picIMxM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picIMxM.Image = CType(resources.GetObject("picIMxM.Image"), System.Drawing.Image)
        Me.picIMxM.Location = New System.Drawing.Point(6, 19)
        Me.picIMxM.Name = "picIMxM"
        Me.picIMxM.Size = New System.Drawing.Size(481, 270)
        Me.picIMxM.TabIndex = 0
        Me.picIMxM.TabStop = False
        '
        'grpSlotID
        '
        Me.grpSlotID.Controls.Add(Me.cboSlotID)
        Me.grpSlotID.Location = New System.Drawing.Point(8, 172)
        Me.grpSlotID.Name = "grpSlotID"
        Me.grpSlotID.Size = New System.Drawing.Size(265, 49)
        Me.grpSlotID.TabIndex = 2
        Me.grpSlotID.TabStop = False
        Me.grpSlotID.Text = "This configuration is for"
        '
        'cboSlotID
        '
        Me.cboSlotID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSlotID.FormattingEnabled = True
        Me.cboSlotID.Location = New System.Drawing.Point(12, 19)
        Me.cboSlotID.Name = "cboSlotID"
        Me.cboSlotID.Size = New System.Drawing.Size(121, 21)
        Me.cboSlotID.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox8)
        Me.GroupBox2.Controls.Add(Me.GroupBox7)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 14)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(265, 152)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "System setup"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.chkSlot1Relay)
        Me.GroupBox8.Controls.Add(Me.chkSlot2Relay)
        Me.GroupBox8.Controls.Add(Me.chkSlot3Relay)
        Me.GroupBox8.Location = New System.Drawing.Point(132, 20)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(127, 127)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Installed relay boards"
        '
        'chkSlot1Relay
        '
        Me.chkSlot1Relay.AutoSize = True
        Me.chkSlot1Relay.Enabled = False
        Me.chkSlot1Relay.Location = New System.Drawing.Point(6, 19)
        Me.chkSlot1Relay.Name = "chkSlot1Relay"
        Me.chkSlot1Relay.Size = New System.Drawing.Size(53, 17)
        Me.chkSlot1Relay.TabIndex = 0
        Me.chkSlot1Relay.Text = "Slot 1"
        Me.chkSlot1Relay.UseVisualStyleBackColor = True
        '
        'chkSlot2Relay
        '
        Me.chkSlot2Relay.AutoSize = True
        Me.chkSlot2Relay.Enabled = False
        Me.chkSlot2Relay.Location = New System.Drawing.Point(6, 39)
        Me.chkSlot2Relay.Name = "chkSlot2Relay"
        Me.chkSlot2Relay.Size = New System.Drawing.Size(53, 17)
        Me.chkSlot2Relay.TabIndex = 1
        Me.chkSlot2Relay.Text = "Slot 2"
        Me.chkSlot2Relay.UseVisualStyleBackColor = True
        '
        'chkSlot3Relay
        '
        Me.chkSlot3Relay.AutoSize = True
        Me.chkSlot3Relay.Enabled = False
        Me.chkSlot3Relay.Location = New System.Drawing.Point(6, 59)
        Me.chkSlot3Relay.Name = "chkSlot3Relay"
        Me.chkSlot3Relay.Size = New System.Drawing.Size(53, 17)
        Me.chkSlot3Relay.TabIndex = 2
        Me.chkSlot3Relay.Text = "Slot 3"
        Me.chkSlot3Relay.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.chkSlot1IO)
        Me.GroupBox7.Controls.Add(Me.chkSlot2IO)
        Me.GroupBox7.Controls.Add(Me.chkSlot3IO)
        Me.GroupBox7.Controls.Add(Me.chkSlot4IO)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 20)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(120, 126)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Installed IO boards"
        '
        'chkSlot1IO
        '
        Me.chkSlot1IO.AutoSize = True
        Me.chkSlot1IO.Location = New System.Drawing.Point(6, 19)
        Me.chkSlot1IO.Name = "chkSlot1IO"
        Me.chkSlot1IO.Size = New System.Drawing.Size(53, 17)
        Me.chkSlot1IO.TabIndex = 0
        Me.chkSlot1IO.Text = "Slot 1"
        Me.chkSlot1IO.UseVisualStyleBackColor = True
        '
        'chkSlot2IO
        '
        Me.chkSlot2IO.AutoSize = True
        Me.chkSlot2IO.Location = New System.Drawing.Point(6, 39)
        Me.chkSlot2IO.Name = "chkSlot2IO"
        Me.chkSlot2IO.Size = New System.Drawing.Size(53, 17)
        Me.chkSlot2IO.TabIndex = 1
        Me.chkSlot2IO.Text = "Slot 2"
        Me.chkSlot2IO.UseVisualStyleBackColor = True
        '
        'chkSlot3IO
        '
        Me.chkSlot3IO.AutoSize = True
        Me.chkSlot3IO.Location = New System.Drawing.Point(6, 58)
        Me.chkSlot3IO.Name = "chkSlot3IO"
        Me.chkSlot3IO.Size = New System.Drawing.Size(53, 17)
        Me.chkSlot3IO.TabIndex = 2
        Me.chkSlot3IO.Text = "Slot 3"
        Me.chkSlot3IO.UseVisualStyleBackColor = True
        '
        'chkSlot4IO
        '
        Me.chkSlot4IO.AutoSize = True
        Me.chkSlot4IO.Location = New System.Drawing.Point(6, 77)
        Me.chkSlot4IO.Name = "chkSlot4IO"
        Me.chkSlot4IO.Size = New System.Drawing.Size(53, 17)
        Me.chkSlot4IO.TabIndex = 3
        Me.chkSlot4IO.Text = "Slot 4"
        Me.chkSlot4IO.UseVisualStyleBackColor = True
        '
        'grpVersion
        '
        Me.grpVersion.Controls.Add(Me.txtProjectString)
        Me.grpVersion.Controls.Add(Me.txtCustConfigVersion)
        Me.grpVersion.Controls.Add(Me.Label43)
        Me.grpVersion.Controls.Add(Me.Label23)
        Me.grpVersion.Location = New System.Drawing.Point(8, 227)
        Me.grpVersion.Name = "grpVersion"
        Me.grpVersion.Size = New System.Drawing.Size(265, 88)
        Me.grpVersion.TabIndex = 3
        Me.grpVersion.TabStop = False
        Me.grpVersion.Text = "User information (optional)"
        '
        'txtProjectString
        '
        Me.txtProjectString.Location = New System.Drawing.Point(134, 54)
        Me.txtProjectString.MaxLength = 2
        Me.txtProjectString.Name = "txtProjectString"
        Me.txtProjectString.Size = New System.Drawing.Size(41, 20)
        Me.txtProjectString.TabIndex = 1
        '
        'txtCustConfigVersion
        '
        Me.txtCustConfigVersion.Location = New System.Drawing.Point(134, 28)
        Me.txtCustConfigVersion.MaxLength = 4
        Me.txtCustConfigVersion.Name = "txtCustConfigVersion"
        Me.txtCustConfigVersion.Size = New System.Drawing.Size(41, 20)
        Me.txtCustConfigVersion.TabIndex = 0
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(12, 57)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(101, 13)
        Me.Label43.TabIndex = 111
        Me.Label43.Text = "Configuration Label:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(12, 31)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(110, 13)
        Me.Label23.TabIndex = 110
        Me.Label23.Text = "Configuration Version:"
        '
        'cboUnitID
        '
        Me.cboUnitID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUnitID.FormattingEnabled = True
        Me.cboUnitID.Location = New System.Drawing.Point(597, 396)
        Me.cboUnitID.Name = "cboUnitID"
        Me.cboUnitID.Size = New System.Drawing.Size(66, 21)
        Me.cboUnitID.TabIndex = 113
        Me.cboUnitID.Visible = False
        '
        'chkSlot4CM
        '
        Me.chkSlot4CM.AutoSize = True
        Me.chkSlot4CM.Location = New System.Drawing.Point(591, 465)
        Me.chkSlot4CM.Name = "chkSlot4CM"
        Me.chkSlot4CM.Size = New System.Drawing.Size(72, 17)
        Me.chkSlot4CM.TabIndex = 124
        Me.chkSlot4CM.Text = "Slot 4 CM"
        Me.chkSlot4CM.UseVisualStyleBackColor = True
        Me.chkSlot4CM.Visible = False
        '
        'lblIMxUnitID
        '
        Me.lblIMxUnitID.AutoSize = True
        Me.lblIMxUnitID.Location = New System.Drawing.Point(526, 399)
        Me.lblIMxUnitID.Name = "lblIMxUnitID"
        Me.lblIMxUnitID.Size = New System.Drawing.Size(65, 13)
        Me.lblIMxUnitID.TabIndex = 114
        Me.lblIMxUnitID.Text = "IMX Unit ID:"
        Me.lblIMxUnitID.Visible = False
        '
        'chkSlot3CM
        '
        Me.chkSlot3CM.AutoSize = True
        Me.chkSlot3CM.Location = New System.Drawing.Point(591, 451)
        Me.chkSlot3CM.Name = "chkSlot3CM"
        Me.chkSlot3CM.Size = New System.Drawing.Size(72, 17)
        Me.chkSlot3CM.TabIndex = 123
        Me.chkSlot3CM.Text = "Slot 3 CM"
        Me.chkSlot3CM.UseVisualStyleBackColor = True
        Me.chkSlot3CM.Visible = False
        '
        'chkSlot2CM
        '
        Me.chkSlot2CM.AutoSize = True
        Me.chkSlot2CM.Location = New System.Drawing.Point(591, 437)
        Me.chkSlot2CM.Name = "chkSlot2CM"
        Me.chkSlot2CM.Size = New System.Drawing.Size(72, 17)
        Me.chkSlot2CM.TabIndex = 122
        Me.chkSlot2CM.Text = "Slot 2 CM"
        Me.chkSlot2CM.UseVisualStyleBackColor = True
        Me.chkSlot2CM.Visible = False
        '
        'chkSlot1CM
        '
        Me.chkSlot1CM.AutoSize = True
        Me.chkSlot1CM.Location = New System.Drawing.Point(591, 423)
        Me.chkSlot1CM.Name = "chkSlot1CM"
        Me.chkSlot1CM.Size = New System.Drawing.Size(72, 17)
        Me.chkSlot1CM.TabIndex = 121
        Me.chkSlot1CM.Text = "Slot 1 CM"
        Me.chkSlot1CM.UseVisualStyleBackColor = True
        Me.chkSlot1CM.Visible = False
        '
        'tabAnalogueChannels
        '
        Me.tabAnalogueChannels.Controls.Add(Me.GroupBox10)
        Me.tabAnalogueChannels.Location = New System.Drawing.Point(4, 22)
        Me.tabAnalogueChannels.Name = "tabAnalogueChannels"
        Me.tabAnalogueChannels.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAnalogueChannels.Size = New System.Drawing.Size(787, 484)
        Me.tabAnalogueChannels.TabIndex = 0
        Me.tabAnalogueChannels.Text = "Analogue channels"
        Me.tabAnalogueChannels.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.cmdAnaChEdit)
        Me.GroupBox10.Controls.Add(Me.lstAnaChannels)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(768, 466)
        Me.GroupBox10.TabIndex = 0
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Analogue channels"
        '
        'cmdAnaChEdit
        '
        Me.cmdAnaChEdit.Location = New System.Drawing.Point(665, 431)
        Me.cmdAnaChEdit.Name = "cmdAnaChEdit"
        Me.cmdAnaChEdit.Size = New System.Drawing.Size(97, 26)
        Me.cmdAnaChEdit.TabIndex = 1
        Me.cmdAnaChEdit.Text = "Edit"
        Me.cmdAnaChEdit.UseVisualStyleBackColor = True
        '
        'lstAnaChannels
        '
        Me.lstAnaChannels.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.colType, Me.colName, Me.colEU, Me.colAlertLow, Me.colAlertHigh, Me.colDangerLow, Me.colDangerHigh})
        Me.lstAnaChannels.FullRowSelect = True
        Me.lstAnaChannels.HideSelection = False
        Me.lstAnaChannels.Location = New System.Drawing.Point(18, 19)
        Me.lstAnaChannels.Name = "lstAnaChannels"
        Me.lstAnaChannels.Size = New System.Drawing.Size(744, 405)
        Me.lstAnaChannels.TabIndex = 0
        Me.lstAnaChannels.UseCompatibleStateImageBehavior = False
        Me.lstAnaChannels.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "No."
        Me.ColumnHeader1.Width = 42
        '
        'colType
        '
        Me.colType.Text = "Type"
        Me.colType.Width = 158
        '
        'colName
        '
        Me.colName.Text = "Name"
        Me.colName.Width = 131
        '
        'colEU
        '
        Me.colEU.Text = "E.U"
        Me.colEU.Width = 53
        '
        'colAlertLow
        '
        Me.colAlertLow.Text = "Alert Low"
        Me.colAlertLow.Width = 76
        '
        'colAlertHigh
        '
        Me.colAlertHigh.Text = "Alert High"
        Me.colAlertHigh.Width = 79
        '
        'colDangerLow
        '
        Me.colDangerLow.Text = "Danger Low"
        Me.colDangerLow.Width = 86
        '
        'colDangerHigh
        '
        Me.colDangerHigh.Text = "Danger High"
        Me.colDangerHigh.Width = 88
        '
        'tabDigitalChannels
        '
        Me.tabDigitalChannels.Controls.Add(Me.grpDigChannels)
        Me.tabDigitalChannels.Location = New System.Drawing.Point(4, 22)
        Me.tabDigitalChannels.Name = "tabDigitalChannels"
        Me.tabDigitalChannels.Size = New System.Drawing.Size(787, 484)
        Me.tabDigitalChannels.TabIndex = 7
        Me.tabDigitalChannels.Text = "Digital channels"
        Me.tabDigitalChannels.UseVisualStyleBackColor = True
        '
        'grpDigChannels
        '
        Me.grpDigChannels.Controls.Add(Me.cmdDigChEdit)
        Me.grpDigChannels.Controls.Add(Me.lstDigChannels)
        Me.grpDigChannels.Location = New System.Drawing.Point(6, 6)
        Me.grpDigChannels.Name = "grpDigChannels"
        Me.grpDigChannels.Size = New System.Drawing.Size(768, 466)
        Me.grpDigChannels.TabIndex = 0
        Me.grpDigChannels.TabStop = False
        Me.grpDigChannels.Text = "Digital channels"
        '
        'cmdDigChEdit
        '
        Me.cmdDigChEdit.Location = New System.Drawing.Point(671, 430)
        Me.cmdDigChEdit.Name = "cmdDigChEdit"
        Me.cmdDigChEdit.Size = New System.Drawing.Size(91, 26)
        Me.cmdDigChEdit.TabIndex = 1
        Me.cmdDigChEdit.Text = "Edit"
        Me.cmdDigChEdit.UseVisualStyleBackColor = True
        '
        'lstDigChannels
        '
        Me.lstDigChannels.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.Col2Type, Me.Col2Name, Me.colPulses})
        Me.lstDigChannels.FullRowSelect = True
        Me.lstDigChannels.HideSelection = False
        Me.lstDigChannels.Location = New System.Drawing.Point(18, 19)
        Me.lstDigChannels.Name = "lstDigChannels"
        Me.lstDigChannels.Size = New System.Drawing.Size(744, 405)
        Me.lstDigChannels.TabIndex = 0
        Me.lstDigChannels.UseCompatibleStateImageBehavior = False
        Me.lstDigChannels.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "No."
        Me.ColumnHeader3.Width = 41
        '
        'Col2Type
        '
        Me.Col2Type.Text = "Type"
        Me.Col2Type.Width = 176
        '
        'Col2Name
        '
        Me.Col2Name.Text = "Name"
        Me.Col2Name.Width = 171
        '
        'colPulses
        '
        Me.colPulses.Text = "Pulses per rev."
        Me.colPulses.Width = 88
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.grpRelays)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(787, 484)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Relays"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'grpRelays
        '
        Me.grpRelays.Controls.Add(Me.cmdEditRelay)
        Me.grpRelays.Controls.Add(Me.lvRelays)
        Me.grpRelays.Location = New System.Drawing.Point(6, 6)
        Me.grpRelays.Name = "grpRelays"
        Me.grpRelays.Size = New System.Drawing.Size(768, 466)
        Me.grpRelays.TabIndex = 0
        Me.grpRelays.TabStop = False
        Me.grpRelays.Text = "Relays"
        '
        'cmdEditRelay
        '
        Me.cmdEditRelay.Location = New System.Drawing.Point(665, 430)
        Me.cmdEditRelay.Name = "cmdEditRelay"
        Me.cmdEditRelay.Size = New System.Drawing.Size(97, 26)
        Me.cmdEditRelay.TabIndex = 1
        Me.cmdEditRelay.Text = "Edit"
        Me.cmdEditRelay.UseVisualStyleBackColor = True
        '
        'lvRelays
        '
        Me.lvRelays.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8})
        Me.lvRelays.FullRowSelect = True
        Me.lvRelays.HideSelection = False
        Me.lvRelays.Location = New System.Drawing.Point(18, 19)
        Me.lvRelays.Name = "lvRelays"
        Me.lvRelays.Size = New System.Drawing.Size(744, 405)
        Me.lvRelays.TabIndex = 0
        Me.lvRelays.UseCompatibleStateImageBehavior = False
        Me.lvRelays.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Number"
        Me.ColumnHeader2.Width = 109
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Enter delay"
        Me.ColumnHeader4.Width = 79
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Leave delay"
        Me.ColumnHeader5.Width = 91
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Latching"
        Me.ColumnHeader6.Width = 92
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Normally Energized"
        Me.ColumnHeader7.Width = 156
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Type"
        Me.ColumnHeader8.Width = 161
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.grpModbusSlot1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(787, 484)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Modbus"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Controls.Add(Me.cboStopBits2)
        Me.GroupBox5.Controls.Add(Me.Label28)
        Me.GroupBox5.Controls.Add(Me.cboModBusBaudRate2)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.cboModbusParity2)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.cboModbusMode2)
        Me.GroupBox5.Controls.Add(Me.lblModBusID2)
        Me.GroupBox5.Controls.Add(Me.cboModBusID2)
        Me.GroupBox5.Location = New System.Drawing.Point(391, 16)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(391, 177)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Modbus 2"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(42, 140)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(48, 13)
        Me.Label34.TabIndex = 143
        Me.Label34.Text = "Stop bits"
        '
        'cboStopBits2
        '
        Me.cboStopBits2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStopBits2.FormattingEnabled = True
        Me.cboStopBits2.Location = New System.Drawing.Point(220, 137)
        Me.cboStopBits2.Name = "cboStopBits2"
        Me.cboStopBits2.Size = New System.Drawing.Size(87, 21)
        Me.cboStopBits2.TabIndex = 4
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(42, 113)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(56, 13)
        Me.Label28.TabIndex = 139
        Me.Label28.Text = "Baud rate:"
        '
        'cboModBusBaudRate2
        '
        Me.cboModBusBaudRate2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboModBusBaudRate2.FormattingEnabled = True
        Me.cboModBusBaudRate2.Location = New System.Drawing.Point(220, 110)
        Me.cboModBusBaudRate2.Name = "cboModBusBaudRate2"
        Me.cboModBusBaudRate2.Size = New System.Drawing.Size(87, 21)
        Me.cboModBusBaudRate2.TabIndex = 3
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(42, 86)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(36, 13)
        Me.Label29.TabIndex = 137
        Me.Label29.Text = "Parity:"
        '
        'cboModbusParity2
        '
        Me.cboModbusParity2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboModbusParity2.FormattingEnabled = True
        Me.cboModbusParity2.Location = New System.Drawing.Point(220, 83)
        Me.cboModbusParity2.Name = "cboModbusParity2"
        Me.cboModbusParity2.Size = New System.Drawing.Size(87, 21)
        Me.cboModbusParity2.TabIndex = 2
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(41, 32)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(37, 13)
        Me.Label30.TabIndex = 135
        Me.Label30.Text = "Mode:"
        '
        'cboModbusMode2
        '
        Me.cboModbusMode2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboModbusMode2.FormattingEnabled = True
        Me.cboModbusMode2.Location = New System.Drawing.Point(220, 29)
        Me.cboModbusMode2.Name = "cboModbusMode2"
        Me.cboModbusMode2.Size = New System.Drawing.Size(87, 21)
        Me.cboModbusMode2.TabIndex = 0
        '
        'lblModBusID2
        '
        Me.lblModBusID2.AutoSize = True
        Me.lblModBusID2.Location = New System.Drawing.Point(42, 59)
        Me.lblModBusID2.Name = "lblModBusID2"
        Me.lblModBusID2.Size = New System.Drawing.Size(21, 13)
        Me.lblModBusID2.TabIndex = 133
        Me.lblModBusID2.Text = "ID:"
        '
        'cboModBusID2
        '
        Me.cboModBusID2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboModBusID2.FormattingEnabled = True
        Me.cboModBusID2.Location = New System.Drawing.Point(220, 56)
        Me.cboModBusID2.Name = "cboModBusID2"
        Me.cboModBusID2.Size = New System.Drawing.Size(87, 21)
        Me.cboModBusID2.TabIndex = 1
        '
        'grpModbusSlot1
        '
        Me.grpModbusSlot1.Controls.Add(Me.Label33)
        Me.grpModbusSlot1.Controls.Add(Me.cboStopBits1)
        Me.grpModbusSlot1.Controls.Add(Me.Label27)
        Me.grpModbusSlot1.Controls.Add(Me.cboModBusBaudRate1)
        Me.grpModbusSlot1.Controls.Add(Me.Label26)
        Me.grpModbusSlot1.Controls.Add(Me.cboModbusParity1)
        Me.grpModbusSlot1.Controls.Add(Me.Label25)
        Me.grpModbusSlot1.Controls.Add(Me.cboModbusMode1)
        Me.grpModbusSlot1.Controls.Add(Me.lblModBusID1)
        Me.grpModbusSlot1.Controls.Add(Me.cboModBusID1)
        Me.grpModbusSlot1.Location = New System.Drawing.Point(14, 16)
        Me.grpModbusSlot1.Name = "grpModbusSlot1"
        Me.grpModbusSlot1.Size = New System.Drawing.Size(371, 177)
        Me.grpModbusSlot1.TabIndex = 0
        Me.grpModbusSlot1.TabStop = False
        Me.grpModbusSlot1.Text = "Modbus 1"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(42, 140)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(48, 13)
        Me.Label33.TabIndex = 141
        Me.Label33.Text = "Stop bits"
        '
        'cboStopBits1
        '
        Me.cboStopBits1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStopBits1.FormattingEnabled = True
        Me.cboStopBits1.Location = New System.Drawing.Point(201, 137)
        Me.cboStopBits1.Name = "cboStopBits1"
        Me.cboStopBits1.Size = New System.Drawing.Size(87, 21)
        Me.cboStopBits1.TabIndex = 4
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(42, 113)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(56, 13)
        Me.Label27.TabIndex = 139
        Me.Label27.Text = "Baud rate:"
        '
        'cboModBusBaudRate1
        '
        Me.cboModBusBaudRate1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboModBusBaudRate1.FormattingEnabled = True
        Me.cboModBusBaudRate1.Location = New System.Drawing.Point(201, 110)
        Me.cboModBusBaudRate1.Name = "cboModBusBaudRate1"
        Me.cboModBusBaudRate1.Size = New System.Drawing.Size(87, 21)
        Me.cboModBusBaudRate1.TabIndex = 3
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(42, 86)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(36, 13)
        Me.Label26.TabIndex = 137
        Me.Label26.Text = "Parity:"
        '
        'cboModbusParity1
        '
        Me.cboModbusParity1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboModbusParity1.FormattingEnabled = True
        Me.cboModbusParity1.Location = New System.Drawing.Point(201, 83)
        Me.cboModbusParity1.Name = "cboModbusParity1"
        Me.cboModbusParity1.Size = New System.Drawing.Size(87, 21)
        Me.cboModbusParity1.TabIndex = 2
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(42, 32)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(37, 13)
        Me.Label25.TabIndex = 135
        Me.Label25.Text = "Mode:"
        '
        'cboModbusMode1
        '
        Me.cboModbusMode1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboModbusMode1.FormattingEnabled = True
        Me.cboModbusMode1.Location = New System.Drawing.Point(201, 29)
        Me.cboModbusMode1.Name = "cboModbusMode1"
        Me.cboModbusMode1.Size = New System.Drawing.Size(87, 21)
        Me.cboModbusMode1.TabIndex = 0
        '
        'lblModBusID1
        '
        Me.lblModBusID1.AutoSize = True
        Me.lblModBusID1.Location = New System.Drawing.Point(42, 59)
        Me.lblModBusID1.Name = "lblModBusID1"
        Me.lblModBusID1.Size = New System.Drawing.Size(21, 13)
        Me.lblModBusID1.TabIndex = 133
        Me.lblModBusID1.Text = "ID:"
        '
        'cboModBusID1
        '
        Me.cboModBusID1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboModBusID1.FormattingEnabled = True
        Me.cboModBusID1.Location = New System.Drawing.Point(201, 56)
        Me.cboModBusID1.Name = "cboModBusID1"
        Me.cboModBusID1.Size = New System.Drawing.Size(87, 21)
        Me.cboModBusID1.TabIndex = 1
        '
        'tabPower
        '
        Me.tabPower.Controls.Add(Me.GroupBox6)
        Me.tabPower.Controls.Add(Me.GroupBox3)
        Me.tabPower.Location = New System.Drawing.Point(4, 22)
        Me.tabPower.Name = "tabPower"
        Me.tabPower.Size = New System.Drawing.Size(787, 484)
        Me.tabPower.TabIndex = 3
        Me.tabPower.Text = "Power"
        Me.tabPower.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.chkPowerAEnable)
        Me.GroupBox6.Controls.Add(Me.lbl16VAHighLevelmV)
        Me.GroupBox6.Controls.Add(Me.lbl16VALowLevelmV)
        Me.GroupBox6.Controls.Add(Me.lbl16VAAlarmEnterUnit)
        Me.GroupBox6.Controls.Add(Me.lbl16VAAlarmLeaveTimeUnit)
        Me.GroupBox6.Controls.Add(Me.txt16VAAlertLeaveTime)
        Me.GroupBox6.Controls.Add(Me.lbl16VAAlarmLeaveTime)
        Me.GroupBox6.Controls.Add(Me.txt16VAAlertEnter)
        Me.GroupBox6.Controls.Add(Me.lbl16VAAlarmEnter)
        Me.GroupBox6.Controls.Add(Me.txt16VAHysteresisLevel)
        Me.GroupBox6.Controls.Add(Me.Label46)
        Me.GroupBox6.Controls.Add(Me.txt16VAHighLevel)
        Me.GroupBox6.Controls.Add(Me.lbl16VAHighLevel)
        Me.GroupBox6.Controls.Add(Me.txt16VALowLevel)
        Me.GroupBox6.Controls.Add(Me.lbl16VALowLevel)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(773, 70)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Power Supply Unit 1 Circuit Fault Check"
        '
        'chkPowerAEnable
        '
        Me.chkPowerAEnable.AutoSize = True
        Me.chkPowerAEnable.Location = New System.Drawing.Point(14, 32)
        Me.chkPowerAEnable.Name = "chkPowerAEnable"
        Me.chkPowerAEnable.Size = New System.Drawing.Size(59, 17)
        Me.chkPowerAEnable.TabIndex = 0
        Me.chkPowerAEnable.Text = "Enable"
        Me.chkPowerAEnable.UseVisualStyleBackColor = True
        '
        'lbl16VAHighLevelmV
        '
        Me.lbl16VAHighLevelmV.AutoSize = True
        Me.lbl16VAHighLevelmV.Enabled = False
        Me.lbl16VAHighLevelmV.Location = New System.Drawing.Point(462, 33)
        Me.lbl16VAHighLevelmV.Name = "lbl16VAHighLevelmV"
        Me.lbl16VAHighLevelmV.Size = New System.Drawing.Size(28, 13)
        Me.lbl16VAHighLevelmV.TabIndex = 12
        Me.lbl16VAHighLevelmV.Text = "[mV]"
        '
        'lbl16VALowLevelmV
        '
        Me.lbl16VALowLevelmV.AutoSize = True
        Me.lbl16VALowLevelmV.Enabled = False
        Me.lbl16VALowLevelmV.Location = New System.Drawing.Point(282, 33)
        Me.lbl16VALowLevelmV.Name = "lbl16VALowLevelmV"
        Me.lbl16VALowLevelmV.Size = New System.Drawing.Size(28, 13)
        Me.lbl16VALowLevelmV.TabIndex = 11
        Me.lbl16VALowLevelmV.Text = "[mV]"
        '
        'lbl16VAAlarmEnterUnit
        '
        Me.lbl16VAAlarmEnterUnit.AutoSize = True
        Me.lbl16VAAlarmEnterUnit.Location = New System.Drawing.Point(727, 57)
        Me.lbl16VAAlarmEnterUnit.Name = "lbl16VAAlarmEnterUnit"
        Me.lbl16VAAlarmEnterUnit.Size = New System.Drawing.Size(26, 13)
        Me.lbl16VAAlarmEnterUnit.TabIndex = 10
        Me.lbl16VAAlarmEnterUnit.Text = "[ms]"
        Me.lbl16VAAlarmEnterUnit.Visible = False
        '
        'lbl16VAAlarmLeaveTimeUnit
        '
        Me.lbl16VAAlarmLeaveTimeUnit.AutoSize = True
        Me.lbl16VAAlarmLeaveTimeUnit.Location = New System.Drawing.Point(727, 22)
        Me.lbl16VAAlarmLeaveTimeUnit.Name = "lbl16VAAlarmLeaveTimeUnit"
        Me.lbl16VAAlarmLeaveTimeUnit.Size = New System.Drawing.Size(26, 13)
        Me.lbl16VAAlarmLeaveTimeUnit.TabIndex = 5
        Me.lbl16VAAlarmLeaveTimeUnit.Text = "[ms]"
        Me.lbl16VAAlarmLeaveTimeUnit.Visible = False
        '
        'txt16VAAlertLeaveTime
        '
        Me.txt16VAAlertLeaveTime.Location = New System.Drawing.Point(655, 19)
        Me.txt16VAAlertLeaveTime.Name = "txt16VAAlertLeaveTime"
        Me.txt16VAAlertLeaveTime.Size = New System.Drawing.Size(66, 20)
        Me.txt16VAAlertLeaveTime.TabIndex = 9
        Me.txt16VAAlertLeaveTime.Visible = False
        '
        'lbl16VAAlarmLeaveTime
        '
        Me.lbl16VAAlarmLeaveTime.AutoSize = True
        Me.lbl16VAAlarmLeaveTime.Location = New System.Drawing.Point(563, 22)
        Me.lbl16VAAlarmLeaveTime.Name = "lbl16VAAlarmLeaveTime"
        Me.lbl16VAAlarmLeaveTime.Size = New System.Drawing.Size(86, 13)
        Me.lbl16VAAlarmLeaveTime.TabIndex = 8
        Me.lbl16VAAlarmLeaveTime.Text = "Alert Leave time:"
        Me.lbl16VAAlarmLeaveTime.Visible = False
        '
        'txt16VAAlertEnter
        '
        Me.txt16VAAlertEnter.Location = New System.Drawing.Point(646, 54)
        Me.txt16VAAlertEnter.Name = "txt16VAAlertEnter"
        Me.txt16VAAlertEnter.Size = New System.Drawing.Size(75, 20)
        Me.txt16VAAlertEnter.TabIndex = 7
        Me.txt16VAAlertEnter.Visible = False
        '
        'lbl16VAAlarmEnter
        '
        Me.lbl16VAAlarmEnter.AutoSize = True
        Me.lbl16VAAlarmEnter.Location = New System.Drawing.Point(558, 57)
        Me.lbl16VAAlarmEnter.Name = "lbl16VAAlarmEnter"
        Me.lbl16VAAlarmEnter.Size = New System.Drawing.Size(80, 13)
        Me.lbl16VAAlarmEnter.TabIndex = 6
        Me.lbl16VAAlarmEnter.Text = "Alert enter time:"
        Me.lbl16VAAlarmEnter.Visible = False
        '
        'txt16VAHysteresisLevel
        '
        Me.txt16VAHysteresisLevel.Location = New System.Drawing.Point(566, 33)
        Me.txt16VAHysteresisLevel.Name = "txt16VAHysteresisLevel"
        Me.txt16VAHysteresisLevel.Size = New System.Drawing.Size(66, 20)
        Me.txt16VAHysteresisLevel.TabIndex = 5
        Me.txt16VAHysteresisLevel.Visible = False
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(496, 36)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(58, 13)
        Me.Label46.TabIndex = 4
        Me.Label46.Text = "Hysteresis:"
        Me.Label46.Visible = False
        '
        'txt16VAHighLevel
        '
        Me.txt16VAHighLevel.Enabled = False
        Me.txt16VAHighLevel.Location = New System.Drawing.Point(392, 30)
        Me.txt16VAHighLevel.Name = "txt16VAHighLevel"
        Me.txt16VAHighLevel.Size = New System.Drawing.Size(66, 20)
        Me.txt16VAHighLevel.TabIndex = 2
        Me.txt16VAHighLevel.Text = "48000"
        '
        'lbl16VAHighLevel
        '
        Me.lbl16VAHighLevel.AutoSize = True
        Me.lbl16VAHighLevel.Enabled = False
        Me.lbl16VAHighLevel.Location = New System.Drawing.Point(322, 33)
        Me.lbl16VAHighLevel.Name = "lbl16VAHighLevel"
        Me.lbl16VAHighLevel.Size = New System.Drawing.Size(57, 13)
        Me.lbl16VAHighLevel.TabIndex = 2
        Me.lbl16VAHighLevel.Text = "High level:"
        '
        'txt16VALowLevel
        '
        Me.txt16VALowLevel.Enabled = False
        Me.txt16VALowLevel.Location = New System.Drawing.Point(201, 30)
        Me.txt16VALowLevel.Name = "txt16VALowLevel"
        Me.txt16VALowLevel.Size = New System.Drawing.Size(75, 20)
        Me.txt16VALowLevel.TabIndex = 1
        '
        'lbl16VALowLevel
        '
        Me.lbl16VALowLevel.AutoSize = True
        Me.lbl16VALowLevel.Enabled = False
        Me.lbl16VALowLevel.Location = New System.Drawing.Point(111, 33)
        Me.lbl16VALowLevel.Name = "lbl16VALowLevel"
        Me.lbl16VALowLevel.Size = New System.Drawing.Size(55, 13)
        Me.lbl16VALowLevel.TabIndex = 0
        Me.lbl16VALowLevel.Text = "Low level:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chkPowerBEnable)
        Me.GroupBox3.Controls.Add(Me.lbl16VBHighLevelmV)
        Me.GroupBox3.Controls.Add(Me.lbl16VBLowLevelmV)
        Me.GroupBox3.Controls.Add(Me.lbl16VBAlarmEnterUnit)
        Me.GroupBox3.Controls.Add(Me.lbl16VBAlarmLeaveTimeUnit)
        Me.GroupBox3.Controls.Add(Me.txt16VBAlertLeaveTime)
        Me.GroupBox3.Controls.Add(Me.lbl16VBAlarmLeaveTime)
        Me.GroupBox3.Controls.Add(Me.txt16VBAlertEnter)
        Me.GroupBox3.Controls.Add(Me.lbl16VBAlarmEnter)
        Me.GroupBox3.Controls.Add(Me.txt16VBHysteresisLevel)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.txt16VBHighLevel)
        Me.GroupBox3.Controls.Add(Me.lbl16VBHighLevel)
        Me.GroupBox3.Controls.Add(Me.txt16VBLowLevel)
        Me.GroupBox3.Controls.Add(Me.lbl16VBLowLevel)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 83)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(773, 72)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Power Supply Unit 2 Circuit Fault Check"
        '
        'chkPowerBEnable
        '
        Me.chkPowerBEnable.AutoSize = True
        Me.chkPowerBEnable.Location = New System.Drawing.Point(14, 31)
        Me.chkPowerBEnable.Name = "chkPowerBEnable"
        Me.chkPowerBEnable.Size = New System.Drawing.Size(59, 17)
        Me.chkPowerBEnable.TabIndex = 0
        Me.chkPowerBEnable.Text = "Enable"
        Me.chkPowerBEnable.UseVisualStyleBackColor = True
        '
        'lbl16VBHighLevelmV
        '
        Me.lbl16VBHighLevelmV.AutoSize = True
        Me.lbl16VBHighLevelmV.Enabled = False
        Me.lbl16VBHighLevelmV.Location = New System.Drawing.Point(462, 32)
        Me.lbl16VBHighLevelmV.Name = "lbl16VBHighLevelmV"
        Me.lbl16VBHighLevelmV.Size = New System.Drawing.Size(28, 13)
        Me.lbl16VBHighLevelmV.TabIndex = 12
        Me.lbl16VBHighLevelmV.Text = "[mV]"
        '
        'lbl16VBLowLevelmV
        '
        Me.lbl16VBLowLevelmV.AutoSize = True
        Me.lbl16VBLowLevelmV.Enabled = False
        Me.lbl16VBLowLevelmV.Location = New System.Drawing.Point(282, 32)
        Me.lbl16VBLowLevelmV.Name = "lbl16VBLowLevelmV"
        Me.lbl16VBLowLevelmV.Size = New System.Drawing.Size(28, 13)
        Me.lbl16VBLowLevelmV.TabIndex = 11
        Me.lbl16VBLowLevelmV.Text = "[mV]"
        '
        'lbl16VBAlarmEnterUnit
        '
        Me.lbl16VBAlarmEnterUnit.AutoSize = True
        Me.lbl16VBAlarmEnterUnit.Location = New System.Drawing.Point(718, 48)
        Me.lbl16VBAlarmEnterUnit.Name = "lbl16VBAlarmEnterUnit"
        Me.lbl16VBAlarmEnterUnit.Size = New System.Drawing.Size(26, 13)
        Me.lbl16VBAlarmEnterUnit.TabIndex = 10
        Me.lbl16VBAlarmEnterUnit.Text = "[ms]"
        Me.lbl16VBAlarmEnterUnit.Visible = False
        '
        'lbl16VBAlarmLeaveTimeUnit
        '
        Me.lbl16VBAlarmLeaveTimeUnit.AutoSize = True
        Me.lbl16VBAlarmLeaveTimeUnit.Location = New System.Drawing.Point(718, 22)
        Me.lbl16VBAlarmLeaveTimeUnit.Name = "lbl16VBAlarmLeaveTimeUnit"
        Me.lbl16VBAlarmLeaveTimeUnit.Size = New System.Drawing.Size(26, 13)
        Me.lbl16VBAlarmLeaveTimeUnit.TabIndex = 5
        Me.lbl16VBAlarmLeaveTimeUnit.Text = "[ms]"
        Me.lbl16VBAlarmLeaveTimeUnit.Visible = False
        '
        'txt16VBAlertLeaveTime
        '
        Me.txt16VBAlertLeaveTime.Location = New System.Drawing.Point(646, 19)
        Me.txt16VBAlertLeaveTime.Name = "txt16VBAlertLeaveTime"
        Me.txt16VBAlertLeaveTime.Size = New System.Drawing.Size(66, 20)
        Me.txt16VBAlertLeaveTime.TabIndex = 9
        Me.txt16VBAlertLeaveTime.Visible = False
        '
        'lbl16VBAlarmLeaveTime
        '
        Me.lbl16VBAlarmLeaveTime.AutoSize = True
        Me.lbl16VBAlarmLeaveTime.Location = New System.Drawing.Point(554, 22)
        Me.lbl16VBAlarmLeaveTime.Name = "lbl16VBAlarmLeaveTime"
        Me.lbl16VBAlarmLeaveTime.Size = New System.Drawing.Size(86, 13)
        Me.lbl16VBAlarmLeaveTime.TabIndex = 8
        Me.lbl16VBAlarmLeaveTime.Text = "Alert Leave time:"
        Me.lbl16VBAlarmLeaveTime.Visible = False
        '
        'txt16VBAlertEnter
        '
        Me.txt16VBAlertEnter.Location = New System.Drawing.Point(637, 45)
        Me.txt16VBAlertEnter.Name = "txt16VBAlertEnter"
        Me.txt16VBAlertEnter.Size = New System.Drawing.Size(75, 20)
        Me.txt16VBAlertEnter.TabIndex = 7
        Me.txt16VBAlertEnter.Visible = False
        '
        'lbl16VBAlarmEnter
        '
        Me.lbl16VBAlarmEnter.AutoSize = True
        Me.lbl16VBAlarmEnter.Location = New System.Drawing.Point(549, 48)
        Me.lbl16VBAlarmEnter.Name = "lbl16VBAlarmEnter"
        Me.lbl16VBAlarmEnter.Size = New System.Drawing.Size(80, 13)
        Me.lbl16VBAlarmEnter.TabIndex = 6
        Me.lbl16VBAlarmEnter.Text = "Alert enter time:"
        Me.lbl16VBAlarmEnter.Visible = False
        '
        'txt16VBHysteresisLevel
        '
        Me.txt16VBHysteresisLevel.Location = New System.Drawing.Point(566, 33)
        Me.txt16VBHysteresisLevel.Name = "txt16VBHysteresisLevel"
        Me.txt16VBHysteresisLevel.Size = New System.Drawing.Size(66, 20)
        Me.txt16VBHysteresisLevel.TabIndex = 5
        Me.txt16VBHysteresisLevel.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(496, 36)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(58, 13)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "Hysteresis:"
        Me.Label19.Visible = False
        '
        'txt16VBHighLevel
        '
        Me.txt16VBHighLevel.Enabled = False
        Me.txt16VBHighLevel.Location = New System.Drawing.Point(392, 29)
        Me.txt16VBHighLevel.Name = "txt16VBHighLevel"
        Me.txt16VBHighLevel.Size = New System.Drawing.Size(66, 20)
        Me.txt16VBHighLevel.TabIndex = 2
        Me.txt16VBHighLevel.Text = "48000"
        '
        'lbl16VBHighLevel
        '
        Me.lbl16VBHighLevel.AutoSize = True
        Me.lbl16VBHighLevel.Enabled = False
        Me.lbl16VBHighLevel.Location = New System.Drawing.Point(322, 32)
        Me.lbl16VBHighLevel.Name = "lbl16VBHighLevel"
        Me.lbl16VBHighLevel.Size = New System.Drawing.Size(57, 13)
        Me.lbl16VBHighLevel.TabIndex = 2
        Me.lbl16VBHighLevel.Text = "High level:"
        '
        'txt16VBLowLevel
        '
        Me.txt16VBLowLevel.Enabled = False
        Me.txt16VBLowLevel.Location = New System.Drawing.Point(201, 29)
        Me.txt16VBLowLevel.Name = "txt16VBLowLevel"
        Me.txt16VBLowLevel.Size = New System.Drawing.Size(75, 20)
        Me.txt16VBLowLevel.TabIndex = 1
        '
        'lbl16VBLowLevel
        '
        Me.lbl16VBLowLevel.AutoSize = True
        Me.lbl16VBLowLevel.Enabled = False
        Me.lbl16VBLowLevel.Location = New System.Drawing.Point(111, 32)
        Me.lbl16VBLowLevel.Name = "lbl16VBLowLevel"
        Me.lbl16VBLowLevel.Size = New System.Drawing.Size(55, 13)
        Me.lbl16VBLowLevel.TabIndex = 0
        Me.lbl16VBLowLevel.Text = "Low level:"
        '
        'tabTemp
        '
        Me.tabTemp.Controls.Add(Me.GroupBox1)
        Me.tabTemp.Location = New System.Drawing.Point(4, 22)
        Me.tabTemp.Name = "tabTemp"
        Me.tabTemp.Size = New System.Drawing.Size(787, 484)
        Me.tabTemp.TabIndex = 4
        Me.tabTemp.Text = "Temp"
        Me.tabTemp.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtTempAlertLeaveTime)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txtTempAlertEnterTime)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.txtTempHysteresis)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txtTempHighLevel)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtTempLowLevel)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(773, 52)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Temp"
        '
        'txtTempAlertLeaveTime
        '
        Me.txtTempAlertLeaveTime.Location = New System.Drawing.Point(701, 18)
        Me.txtTempAlertLeaveTime.Name = "txtTempAlertLeaveTime"
        Me.txtTempAlertLeaveTime.Size = New System.Drawing.Size(66, 20)
        Me.txtTempAlertLeaveTime.TabIndex = 9
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(609, 21)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(86, 13)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Alert Leave time:"
        '
        'txtTempAlertEnterTime
        '
        Me.txtTempAlertEnterTime.Location = New System.Drawing.Point(537, 18)
        Me.txtTempAlertEnterTime.Name = "txtTempAlertEnterTime"
        Me.txtTempAlertEnterTime.Size = New System.Drawing.Size(66, 20)
        Me.txtTempAlertEnterTime.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(446, 21)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 13)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "Alert enter time:"
        '
        'txtTempHysteresis
        '
        Me.txtTempHysteresis.Location = New System.Drawing.Point(370, 18)
        Me.txtTempHysteresis.Name = "txtTempHysteresis"
        Me.txtTempHysteresis.Size = New System.Drawing.Size(66, 20)
        Me.txtTempHysteresis.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(300, 21)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(58, 13)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Hysteresis:"
        '
        'txtTempHighLevel
        '
        Me.txtTempHighLevel.Location = New System.Drawing.Point(228, 18)
        Me.txtTempHighLevel.Name = "txtTempHighLevel"
        Me.txtTempHighLevel.Size = New System.Drawing.Size(66, 20)
        Me.txtTempHighLevel.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(158, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "High level:"
        '
        'txtTempLowLevel
        '
        Me.txtTempLowLevel.Location = New System.Drawing.Point(88, 18)
        Me.txtTempLowLevel.Name = "txtTempLowLevel"
        Me.txtTempLowLevel.Size = New System.Drawing.Size(66, 20)
        Me.txtTempLowLevel.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(18, 21)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Low level:"
        '
        'tabOut
        '
        Me.tabOut.Controls.Add(Me.cboDisplay2Channel)
        Me.tabOut.Controls.Add(Me.cboDisplay1Channel)
        Me.tabOut.Controls.Add(Me.Label6)
        Me.tabOut.Controls.Add(Me.Label5)
        Me.tabOut.Controls.Add(Me.cboBNCDefaultDigCh)
        Me.tabOut.Controls.Add(Me.Label4)
        Me.tabOut.Controls.Add(Me.cboBNC2DefAnaChannel)
        Me.tabOut.Controls.Add(Me.cboBNC1DefAnaChannel)
        Me.tabOut.Controls.Add(Me.Label3)
        Me.tabOut.Controls.Add(Me.Label2)
        Me.tabOut.Location = New System.Drawing.Point(4, 22)
        Me.tabOut.Name = "tabOut"
        Me.tabOut.Size = New System.Drawing.Size(787, 484)
        Me.tabOut.TabIndex = 5
        Me.tabOut.Text = "Output"
        Me.tabOut.UseVisualStyleBackColor = True
        '
        'cboDisplay2Channel
        '
        Me.cboDisplay2Channel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDisplay2Channel.FormattingEnabled = True
        Me.cboDisplay2Channel.Location = New System.Drawing.Point(131, 76)
        Me.cboDisplay2Channel.Name = "cboDisplay2Channel"
        Me.cboDisplay2Channel.Size = New System.Drawing.Size(81, 21)
        Me.cboDisplay2Channel.TabIndex = 101
        '
        'cboDisplay1Channel
        '
        Me.cboDisplay1Channel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDisplay1Channel.FormattingEnabled = True
        Me.cboDisplay1Channel.Location = New System.Drawing.Point(131, 43)
        Me.cboDisplay1Channel.Name = "cboDisplay1Channel"
        Me.cboDisplay1Channel.Size = New System.Drawing.Size(81, 21)
        Me.cboDisplay1Channel.TabIndex = 100
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 79)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 13)
        Me.Label6.TabIndex = 99
        Me.Label6.Text = "Display 2 Channel:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(95, 13)
        Me.Label5.TabIndex = 98
        Me.Label5.Text = "Display 1 Channel:"
        '
        'cboBNCDefaultDigCh
        '
        Me.cboBNCDefaultDigCh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBNCDefaultDigCh.FormattingEnabled = True
        Me.cboBNCDefaultDigCh.Location = New System.Drawing.Point(554, 76)
        Me.cboBNCDefaultDigCh.Name = "cboBNCDefaultDigCh"
        Me.cboBNCDefaultDigCh.Size = New System.Drawing.Size(80, 21)
        Me.cboBNCDefaultDigCh.TabIndex = 97
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(362, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(164, 13)
        Me.Label4.TabIndex = 96
        Me.Label4.Text = "BNC Default Output Dig channel:"
        '
        'cboBNC2DefAnaChannel
        '
        Me.cboBNC2DefAnaChannel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBNC2DefAnaChannel.FormattingEnabled = True
        Me.cboBNC2DefAnaChannel.Location = New System.Drawing.Point(554, 43)
        Me.cboBNC2DefAnaChannel.Name = "cboBNC2DefAnaChannel"
        Me.cboBNC2DefAnaChannel.Size = New System.Drawing.Size(80, 21)
        Me.cboBNC2DefAnaChannel.TabIndex = 95
        '
        'cboBNC1DefAnaChannel
        '
        Me.cboBNC1DefAnaChannel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBNC1DefAnaChannel.FormattingEnabled = True
        Me.cboBNC1DefAnaChannel.Location = New System.Drawing.Point(554, 9)
        Me.cboBNC1DefAnaChannel.Name = "cboBNC1DefAnaChannel"
        Me.cboBNC1DefAnaChannel.Size = New System.Drawing.Size(80, 21)
        Me.cboBNC1DefAnaChannel.TabIndex = 94
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(362, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(173, 13)
        Me.Label3.TabIndex = 93
        Me.Label3.Text = "BNC2 Default Output Ana channel:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(362, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(173, 13)
        Me.Label2.TabIndex = 92
        Me.Label2.Text = "BNC1 Default Output Ana channel:"
        '
        'cmdClose
        '
        Me.cmdClose.CausesValidation = False
        Me.cmdClose.Location = New System.Drawing.Point(704, 522)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(97, 26)
        Me.cmdClose.TabIndex = 130
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'frmIMxM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(809, 555)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmIMxM"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "IMxM"
        Me.TabControl1.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        Me.tabGeneral.PerformLayout()
        Me.grpSystemLayout.ResumeLayout(False)
        CType(Me.picCPUIOSelected, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRelaySelected, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCPUIO4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCPUIO3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCPUIO2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCPUIO1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRelay3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picrelay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRelay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picIMxM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSlotID.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.grpVersion.ResumeLayout(False)
        Me.grpVersion.PerformLayout()
        Me.tabAnalogueChannels.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.tabDigitalChannels.ResumeLayout(False)
        Me.grpDigChannels.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.grpRelays.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.grpModbusSlot1.ResumeLayout(False)
        Me.grpModbusSlot1.PerformLayout()
        Me.tabPower.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.tabTemp.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tabOut.ResumeLayout(False)
        Me.tabOut.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
