Partial Class MainWindow
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainWindow))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ConnectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SerialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EthernetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.EthernetConfigruationToolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IPAddressToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBoxEthernetIPAddress = New System.Windows.Forms.ToolStripTextBox()
        Me.PortToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBoxEthernetPort = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripComboBoxPortName = New System.Windows.Forms.ToolStripComboBox()
        Me.BaudRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Baud4800ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Baud9600ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Baud19200ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Baud38400ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Baud115200ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EchoModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Echo0ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Echo1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Echo2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Echo3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PartyModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Party0ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Party1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeviceNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripComboBoxDeviceName = New System.Windows.Forms.ToolStripComboBox()
        Me.ChecksumModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckSum0ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Checksum1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConnectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisconnectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ButtonRefill = New System.Windows.Forms.Button()
        Me.ButtonVent = New System.Windows.Forms.Button()
        Me.ButtonDispense = New System.Windows.Forms.Button()
        Me.ButtonSuckBack = New System.Windows.Forms.Button()
        Me.ButtonEmpty = New System.Windows.Forms.Button()
        Me.ButtonZero = New System.Windows.Forms.Button()
        Me.NumericUpDownVentPort = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownRefillPort = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownRefillAmount = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownRefillSpeed = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownRefillHold = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownVentHold = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownVentSpeed = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownVentAmount = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownDispensePort = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownDispenseAmount = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownDispenseSpeed = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownDispenseHold = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownSuckBackPort = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownSuckBackAmount = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownSuckBackSpeed = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownSuckBackHold = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownEmptyPort = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownEmptySpeed = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownEmptyHold = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownZeroPort = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownZeroSpeed = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownZeroHold = New System.Windows.Forms.NumericUpDown()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonClearErrors = New System.Windows.Forms.Button()
        Me.ButtonStopActions = New System.Windows.Forms.Button()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonPause = New System.Windows.Forms.Button()
        Me.ButtonResume = New System.Windows.Forms.Button()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.ProgressBarAmountAvailable = New System.Windows.Forms.ProgressBar()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelRemainingText = New System.Windows.Forms.Label()
        Me.LabelAmountRemaining = New System.Windows.Forms.Label()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.LabelAmountAvailable = New System.Windows.Forms.Label()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelReady = New System.Windows.Forms.Label()
        Me.LabelMotorMoving = New System.Windows.Forms.Label()
        Me.LabelMotorStall = New System.Windows.Forms.Label()
        Me.LabelRefillRequired = New System.Windows.Forms.Label()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelErrorNumber = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LabelValveClosing = New System.Windows.Forms.Label()
        Me.LabelSensor = New System.Windows.Forms.Label()
        Me.LabelValveOpening = New System.Windows.Forms.Label()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ButtonStartConstRun = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.NumericUpDownRunCurrent = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownHoldCurrent = New System.Windows.Forms.NumericUpDown()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.LabelConnectionStatus = New System.Windows.Forms.Label()
        Me.LabelNotification = New System.Windows.Forms.Label()
        Me.TableLayoutPanel16 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelStatusNumber = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageDocs = New System.Windows.Forms.TabPage()
        Me.CheckBoxShowErrosToolTip = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ButtonPDF = New System.Windows.Forms.Button()
        Me.CheckBoxInfoBoxes = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabPageTerminal = New System.Windows.Forms.TabPage()
        Me.CheckBoxDemo = New System.Windows.Forms.CheckBox()
        Me.CheckBoxShowAllComErrors = New System.Windows.Forms.CheckBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.CheckBoxPauseBackgroundCom = New System.Windows.Forms.CheckBox()
        Me.LabelTimeStamp = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.CheckBoxLogMode = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.LabelBufferCount = New System.Windows.Forms.Label()
        Me.ButtonClearTerminal = New System.Windows.Forms.Button()
        Me.CheckBoxBackgroundCommunications = New System.Windows.Forms.CheckBox()
        Me.RichTextBoxTerminalLog = New System.Windows.Forms.RichTextBox()
        Me.ComboBoxTerminalInput2 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxTerminalInput1 = New System.Windows.Forms.ComboBox()
        Me.ButtonTerminalSend2 = New System.Windows.Forms.Button()
        Me.ButtonTerminalSend1 = New System.Windows.Forms.Button()
        Me.TabPageValves = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonOpenValve1 = New System.Windows.Forms.Button()
        Me.ButtonCloseValve1 = New System.Windows.Forms.Button()
        Me.ButtonOpenValve2 = New System.Windows.Forms.Button()
        Me.ButtonCloseValve2 = New System.Windows.Forms.Button()
        Me.ButtonOpenValve3 = New System.Windows.Forms.Button()
        Me.ButtonCloseValve3 = New System.Windows.Forms.Button()
        Me.ButtonOpenValve4 = New System.Windows.Forms.Button()
        Me.ButtonCloseValve4 = New System.Windows.Forms.Button()
        Me.ButtonOpenValve5 = New System.Windows.Forms.Button()
        Me.ButtonCloseValve5 = New System.Windows.Forms.Button()
        Me.ButtonOpenValve6 = New System.Windows.Forms.Button()
        Me.ButtonCloseValve6 = New System.Windows.Forms.Button()
        Me.ButtonOpenAllValves = New System.Windows.Forms.Button()
        Me.ButtonCloseAllValves = New System.Windows.Forms.Button()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonOpenValve1Only = New System.Windows.Forms.Button()
        Me.ButtonOpenValve2Only = New System.Windows.Forms.Button()
        Me.ButtonOpenValve3Only = New System.Windows.Forms.Button()
        Me.ButtonOpenValve4Only = New System.Windows.Forms.Button()
        Me.ButtonOpenValve5Only = New System.Windows.Forms.Button()
        Me.ButtonOpenValve6Only = New System.Windows.Forms.Button()
        Me.ButtonCloseValve = New System.Windows.Forms.Button()
        Me.TabPageUpdate = New System.Windows.Forms.TabPage()
        Me.ButtonFirmwareNotes = New System.Windows.Forms.Button()
        Me.LabelFirmware = New System.Windows.Forms.Label()
        Me.LabelFirmwareVersion = New System.Windows.Forms.Label()
        Me.LabelRefills = New System.Windows.Forms.Label()
        Me.LabelSaves = New System.Windows.Forms.Label()
        Me.LabelProgrammingStatus = New System.Windows.Forms.Label()
        Me.LabelDataReceived = New System.Windows.Forms.Label()
        Me.LabelDataSent = New System.Windows.Forms.Label()
        Me.ProgressBarProgrammingStatus = New System.Windows.Forms.ProgressBar()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ButtonClearProgram = New System.Windows.Forms.Button()
        Me.ButtonProgramLog = New System.Windows.Forms.Button()
        Me.ButtonProgramPEM = New System.Windows.Forms.Button()
        Me.ComboBoxProgramVersion = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NumericUpDownMaxPort = New System.Windows.Forms.NumericUpDown()
        Me.LabelPumpAvailable = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CheckBoxProgrammingMode = New System.Windows.Forms.CheckBox()
        Me.TabPageAdvanced = New System.Windows.Forms.TabPage()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.NumericUpDownStepConversion = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBoxStopAtHardStop = New System.Windows.Forms.CheckBox()
        Me.CheckBoxZeroToFill = New System.Windows.Forms.CheckBox()
        Me.TextBoxDeviceName = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ButtonBD11 = New System.Windows.Forms.Button()
        Me.ButtonBD38 = New System.Windows.Forms.Button()
        Me.ButtonBD96 = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ButtonBD19 = New System.Windows.Forms.Button()
        Me.ButtonBD48 = New System.Windows.Forms.Button()
        Me.ButtonCK1 = New System.Windows.Forms.Button()
        Me.ButtonCK0 = New System.Windows.Forms.Button()
        Me.ButtonEM3 = New System.Windows.Forms.Button()
        Me.ButtonPY1 = New System.Windows.Forms.Button()
        Me.ButtonEM2 = New System.Windows.Forms.Button()
        Me.ButtonPY0 = New System.Windows.Forms.Button()
        Me.ButtonEM1 = New System.Windows.Forms.Button()
        Me.ButtonEM0 = New System.Windows.Forms.Button()
        Me.TabPageZP018 = New System.Windows.Forms.TabPage()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.LabelDispenseTimeError = New System.Windows.Forms.Label()
        Me.LabelDispenseSignal = New System.Windows.Forms.Label()
        Me.LabelDispenseTime = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.NumericUpDownDZ = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownDY = New System.Windows.Forms.NumericUpDown()
        Me.TabPageZP022 = New System.Windows.Forms.TabPage()
        Me.LabelAnalogSpeedRange = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.NumericUpDownAnalogSpeedMultiplier = New System.Windows.Forms.NumericUpDown()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.TabPageZP025 = New System.Windows.Forms.TabPage()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.ButtonPatternedDispense = New System.Windows.Forms.Button()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.NumericUpDownDispenseSpeed5 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownDispenseSpeed4 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownDispenseSpeed3 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownDispenseSpeed2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownDispenseSpeed1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownDispenseVolume5 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownDispenseVolume4 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownDispenseVolume3 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownDispenseVolume2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownDispenseVolume1 = New System.Windows.Forms.NumericUpDown()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TabPageZP024 = New System.Windows.Forms.TabPage()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.NumericUpDownAD = New System.Windows.Forms.NumericUpDown()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.ToolTipInfo = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTipWarning = New System.Windows.Forms.ToolTip(Me.components)
        Me.BackgroundWorkerSend = New System.ComponentModel.BackgroundWorker()
        Me.ToolTipError = New System.Windows.Forms.ToolTip(Me.components)
        Me.BackgroundWorkerDemo = New System.ComponentModel.BackgroundWorker()
        Me.MenuStrip1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.NumericUpDownVentPort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownRefillPort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownRefillAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownRefillSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownRefillHold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownVentHold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownVentSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownVentAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDispensePort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDispenseAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDispenseSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDispenseHold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSuckBackPort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSuckBackAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSuckBackSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSuckBackHold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownEmptyPort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownEmptySpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownEmptyHold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownZeroPort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownZeroSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownZeroHold, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        CType(Me.NumericUpDownRunCurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownHoldCurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel14.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPageDocs.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageTerminal.SuspendLayout()
        Me.TabPageValves.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.TabPageUpdate.SuspendLayout()
        CType(Me.NumericUpDownMaxPort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageAdvanced.SuspendLayout()
        CType(Me.NumericUpDownStepConversion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageZP018.SuspendLayout()
        CType(Me.NumericUpDownDZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDY, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageZP022.SuspendLayout()
        CType(Me.NumericUpDownAnalogSpeedMultiplier, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageZP025.SuspendLayout()
        CType(Me.NumericUpDownDispenseSpeed5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDispenseSpeed4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDispenseSpeed3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDispenseSpeed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDispenseSpeed1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDispenseVolume5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDispenseVolume4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDispenseVolume3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDispenseVolume2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDispenseVolume1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageZP024.SuspendLayout()
        CType(Me.NumericUpDownAD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConnectionToolStripMenuItem, Me.IPAddressToolStripMenuItem, Me.ToolStripTextBoxEthernetIPAddress, Me.PortToolStripMenuItem, Me.ToolStripTextBoxEthernetPort, Me.ToolStripComboBoxPortName, Me.BaudRateToolStripMenuItem, Me.EchoModeToolStripMenuItem, Me.PartyModeToolStripMenuItem, Me.DeviceNameToolStripMenuItem, Me.ToolStripComboBoxDeviceName, Me.ChecksumModeToolStripMenuItem, Me.ConnectToolStripMenuItem, Me.DisconnectToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(878, 27)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ConnectionToolStripMenuItem
        '
        Me.ConnectionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SerialToolStripMenuItem, Me.EthernetToolStripMenuItem, Me.ToolStripSeparator1, Me.EthernetConfigruationToolToolStripMenuItem})
        Me.ConnectionToolStripMenuItem.Name = "ConnectionToolStripMenuItem"
        Me.ConnectionToolStripMenuItem.Size = New System.Drawing.Size(84, 23)
        Me.ConnectionToolStripMenuItem.Text = "Connection:"
        '
        'SerialToolStripMenuItem
        '
        Me.SerialToolStripMenuItem.Name = "SerialToolStripMenuItem"
        Me.SerialToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SerialToolStripMenuItem.Text = "Serial"
        '
        'EthernetToolStripMenuItem
        '
        Me.EthernetToolStripMenuItem.Name = "EthernetToolStripMenuItem"
        Me.EthernetToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.EthernetToolStripMenuItem.Text = "Ethernet"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(217, 6)
        '
        'EthernetConfigruationToolToolStripMenuItem
        '
        Me.EthernetConfigruationToolToolStripMenuItem.Name = "EthernetConfigruationToolToolStripMenuItem"
        Me.EthernetConfigruationToolToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.EthernetConfigruationToolToolStripMenuItem.Text = "Ethernet Configruation Tool"
        '
        'IPAddressToolStripMenuItem
        '
        Me.IPAddressToolStripMenuItem.Name = "IPAddressToolStripMenuItem"
        Me.IPAddressToolStripMenuItem.Size = New System.Drawing.Size(77, 23)
        Me.IPAddressToolStripMenuItem.Text = "IP Address:"
        '
        'ToolStripTextBoxEthernetIPAddress
        '
        Me.ToolStripTextBoxEthernetIPAddress.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBoxEthernetIPAddress.Name = "ToolStripTextBoxEthernetIPAddress"
        Me.ToolStripTextBoxEthernetIPAddress.Size = New System.Drawing.Size(100, 23)
        Me.ToolStripTextBoxEthernetIPAddress.Text = "100.100.100.100"
        '
        'PortToolStripMenuItem
        '
        Me.PortToolStripMenuItem.Name = "PortToolStripMenuItem"
        Me.PortToolStripMenuItem.Size = New System.Drawing.Size(44, 23)
        Me.PortToolStripMenuItem.Text = "Port:"
        '
        'ToolStripTextBoxEthernetPort
        '
        Me.ToolStripTextBoxEthernetPort.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBoxEthernetPort.Name = "ToolStripTextBoxEthernetPort"
        Me.ToolStripTextBoxEthernetPort.Size = New System.Drawing.Size(30, 23)
        Me.ToolStripTextBoxEthernetPort.Text = "23"
        '
        'ToolStripComboBoxPortName
        '
        Me.ToolStripComboBoxPortName.DropDownWidth = 50
        Me.ToolStripComboBoxPortName.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripComboBoxPortName.Name = "ToolStripComboBoxPortName"
        Me.ToolStripComboBoxPortName.Size = New System.Drawing.Size(75, 23)
        Me.ToolStripComboBoxPortName.Text = "Select Port"
        '
        'BaudRateToolStripMenuItem
        '
        Me.BaudRateToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Baud4800ToolStripMenuItem, Me.Baud9600ToolStripMenuItem, Me.Baud19200ToolStripMenuItem, Me.Baud38400ToolStripMenuItem, Me.Baud115200ToolStripMenuItem})
        Me.BaudRateToolStripMenuItem.Name = "BaudRateToolStripMenuItem"
        Me.BaudRateToolStripMenuItem.Size = New System.Drawing.Size(75, 23)
        Me.BaudRateToolStripMenuItem.Tag = ""
        Me.BaudRateToolStripMenuItem.Text = "Baud Rate:"
        '
        'Baud4800ToolStripMenuItem
        '
        Me.Baud4800ToolStripMenuItem.Name = "Baud4800ToolStripMenuItem"
        Me.Baud4800ToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.Baud4800ToolStripMenuItem.Text = "4800"
        '
        'Baud9600ToolStripMenuItem
        '
        Me.Baud9600ToolStripMenuItem.Name = "Baud9600ToolStripMenuItem"
        Me.Baud9600ToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.Baud9600ToolStripMenuItem.Text = "9600"
        '
        'Baud19200ToolStripMenuItem
        '
        Me.Baud19200ToolStripMenuItem.Name = "Baud19200ToolStripMenuItem"
        Me.Baud19200ToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.Baud19200ToolStripMenuItem.Text = "19200"
        '
        'Baud38400ToolStripMenuItem
        '
        Me.Baud38400ToolStripMenuItem.Name = "Baud38400ToolStripMenuItem"
        Me.Baud38400ToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.Baud38400ToolStripMenuItem.Text = "38400"
        '
        'Baud115200ToolStripMenuItem
        '
        Me.Baud115200ToolStripMenuItem.Name = "Baud115200ToolStripMenuItem"
        Me.Baud115200ToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.Baud115200ToolStripMenuItem.Text = "115200"
        '
        'EchoModeToolStripMenuItem
        '
        Me.EchoModeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Echo0ToolStripMenuItem, Me.Echo1ToolStripMenuItem, Me.Echo2ToolStripMenuItem, Me.Echo3ToolStripMenuItem})
        Me.EchoModeToolStripMenuItem.Name = "EchoModeToolStripMenuItem"
        Me.EchoModeToolStripMenuItem.Size = New System.Drawing.Size(82, 23)
        Me.EchoModeToolStripMenuItem.Text = "Echo Mode:"
        '
        'Echo0ToolStripMenuItem
        '
        Me.Echo0ToolStripMenuItem.Name = "Echo0ToolStripMenuItem"
        Me.Echo0ToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.Echo0ToolStripMenuItem.Text = "0: Echo All"
        '
        'Echo1ToolStripMenuItem
        '
        Me.Echo1ToolStripMenuItem.Name = "Echo1ToolStripMenuItem"
        Me.Echo1ToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.Echo1ToolStripMenuItem.Text = "1: Echo CR & LF"
        '
        'Echo2ToolStripMenuItem
        '
        Me.Echo2ToolStripMenuItem.Name = "Echo2ToolStripMenuItem"
        Me.Echo2ToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.Echo2ToolStripMenuItem.Text = "2: No Echo"
        '
        'Echo3ToolStripMenuItem
        '
        Me.Echo3ToolStripMenuItem.Name = "Echo3ToolStripMenuItem"
        Me.Echo3ToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.Echo3ToolStripMenuItem.Text = "3: Echo After Command"
        '
        'PartyModeToolStripMenuItem
        '
        Me.PartyModeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Party0ToolStripMenuItem, Me.Party1ToolStripMenuItem})
        Me.PartyModeToolStripMenuItem.Name = "PartyModeToolStripMenuItem"
        Me.PartyModeToolStripMenuItem.Size = New System.Drawing.Size(83, 23)
        Me.PartyModeToolStripMenuItem.Text = "Party Mode:"
        '
        'Party0ToolStripMenuItem
        '
        Me.Party0ToolStripMenuItem.Name = "Party0ToolStripMenuItem"
        Me.Party0ToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.Party0ToolStripMenuItem.Text = "0: Off"
        '
        'Party1ToolStripMenuItem
        '
        Me.Party1ToolStripMenuItem.Name = "Party1ToolStripMenuItem"
        Me.Party1ToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.Party1ToolStripMenuItem.Text = "1: On"
        '
        'DeviceNameToolStripMenuItem
        '
        Me.DeviceNameToolStripMenuItem.Name = "DeviceNameToolStripMenuItem"
        Me.DeviceNameToolStripMenuItem.Size = New System.Drawing.Size(92, 23)
        Me.DeviceNameToolStripMenuItem.Text = "Device Name:"
        '
        'ToolStripComboBoxDeviceName
        '
        Me.ToolStripComboBoxDeviceName.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripComboBoxDeviceName.Items.AddRange(New Object() {"!", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.ToolStripComboBoxDeviceName.Name = "ToolStripComboBoxDeviceName"
        Me.ToolStripComboBoxDeviceName.Size = New System.Drawing.Size(75, 23)
        '
        'ChecksumModeToolStripMenuItem
        '
        Me.ChecksumModeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CheckSum0ToolStripMenuItem, Me.Checksum1ToolStripMenuItem})
        Me.ChecksumModeToolStripMenuItem.Name = "ChecksumModeToolStripMenuItem"
        Me.ChecksumModeToolStripMenuItem.Size = New System.Drawing.Size(112, 23)
        Me.ChecksumModeToolStripMenuItem.Text = "Checksum Mode:"
        '
        'CheckSum0ToolStripMenuItem
        '
        Me.CheckSum0ToolStripMenuItem.Name = "CheckSum0ToolStripMenuItem"
        Me.CheckSum0ToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.CheckSum0ToolStripMenuItem.Text = "0: Off"
        '
        'Checksum1ToolStripMenuItem
        '
        Me.Checksum1ToolStripMenuItem.Name = "Checksum1ToolStripMenuItem"
        Me.Checksum1ToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.Checksum1ToolStripMenuItem.Text = "1: On"
        '
        'ConnectToolStripMenuItem
        '
        Me.ConnectToolStripMenuItem.Name = "ConnectToolStripMenuItem"
        Me.ConnectToolStripMenuItem.Size = New System.Drawing.Size(64, 23)
        Me.ConnectToolStripMenuItem.Text = "Connect"
        '
        'DisconnectToolStripMenuItem
        '
        Me.DisconnectToolStripMenuItem.Name = "DisconnectToolStripMenuItem"
        Me.DisconnectToolStripMenuItem.Size = New System.Drawing.Size(78, 23)
        Me.DisconnectToolStripMenuItem.Text = "Disconnect"
        '
        'SerialPort1
        '
        Me.SerialPort1.ReadTimeout = 10
        Me.SerialPort1.WriteTimeout = 10
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 333.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TabControl1, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 27)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(878, 593)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel4, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel5, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel7, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel10, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel13, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel14, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel16, 0, 4)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 7
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 53.37261!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.298219!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.301206!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.21142!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.81655!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(539, 587)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel4.ColumnCount = 5
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.33126!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.16719!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.16719!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.16719!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.16719!))
        Me.TableLayoutPanel4.Controls.Add(Me.Label10, 4, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label9, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label8, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label7, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label6, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.ButtonRefill, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.ButtonVent, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.ButtonDispense, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.ButtonSuckBack, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.ButtonEmpty, 0, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.ButtonZero, 0, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.NumericUpDownVentPort, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.NumericUpDownRefillPort, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.NumericUpDownRefillAmount, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.NumericUpDownRefillSpeed, 3, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.NumericUpDownRefillHold, 4, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.NumericUpDownVentHold, 4, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.NumericUpDownVentSpeed, 3, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.NumericUpDownVentAmount, 2, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.NumericUpDownDispensePort, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.NumericUpDownDispenseAmount, 2, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.NumericUpDownDispenseSpeed, 3, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.NumericUpDownDispenseHold, 4, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.NumericUpDownSuckBackPort, 1, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.NumericUpDownSuckBackAmount, 2, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.NumericUpDownSuckBackSpeed, 3, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.NumericUpDownSuckBackHold, 4, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.NumericUpDownEmptyPort, 1, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.NumericUpDownEmptySpeed, 3, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.NumericUpDownEmptyHold, 4, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.NumericUpDownZeroPort, 1, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.NumericUpDownZeroSpeed, 3, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.NumericUpDownZeroHold, 4, 6)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 43)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 7
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(533, 264)
        Me.TableLayoutPanel4.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(433, 1)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 36)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Hold Time [mSec]"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipInfo.SetToolTip(Me.Label10, "Hold Time: [mSec]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "After each motor motor there is an alloted hold time to give the fluid " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "time t" &
        "o stabalize it's internal pressure before the valve closes. ")
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(331, 1)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(95, 36)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Speed [ml/sec]"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipInfo.SetToolTip(Me.Label9, resources.GetString("Label9.ToolTip"))
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(229, 1)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(95, 36)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Amount [ml]"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipInfo.SetToolTip(Me.Label8, resources.GetString("Label8.ToolTip"))
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(127, 1)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(95, 36)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Port"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipInfo.SetToolTip(Me.Label7, "Port:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Indicates what valve is to be operated during each action.")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(4, 1)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(116, 36)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Action"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipInfo.SetToolTip(Me.Label6, "Actions:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Consist of a sequensce of motor and valve operations to pump fluid in" &
        " a specified manor. ")
        '
        'ButtonRefill
        '
        Me.ButtonRefill.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonRefill.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonRefill.Location = New System.Drawing.Point(4, 41)
        Me.ButtonRefill.Name = "ButtonRefill"
        Me.ButtonRefill.Size = New System.Drawing.Size(116, 30)
        Me.ButtonRefill.TabIndex = 0
        Me.ButtonRefill.Tag = "RI"
        Me.ButtonRefill.Text = "Refill"
        Me.ToolTipInfo.SetToolTip(Me.ButtonRefill, resources.GetString("ButtonRefill.ToolTip"))
        Me.ButtonRefill.UseVisualStyleBackColor = True
        '
        'ButtonVent
        '
        Me.ButtonVent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonVent.Enabled = False
        Me.ButtonVent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonVent.Location = New System.Drawing.Point(4, 78)
        Me.ButtonVent.Name = "ButtonVent"
        Me.ButtonVent.Size = New System.Drawing.Size(116, 30)
        Me.ButtonVent.TabIndex = 1
        Me.ButtonVent.Tag = "VI"
        Me.ButtonVent.Text = "Vent"
        Me.ToolTipInfo.SetToolTip(Me.ButtonVent, "Vent Actiono:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This action cannot be performed outside of the refill actio" &
        "n." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Thus this button is inactive. ")
        Me.ButtonVent.UseVisualStyleBackColor = True
        '
        'ButtonDispense
        '
        Me.ButtonDispense.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonDispense.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDispense.Location = New System.Drawing.Point(4, 115)
        Me.ButtonDispense.Name = "ButtonDispense"
        Me.ButtonDispense.Size = New System.Drawing.Size(116, 30)
        Me.ButtonDispense.TabIndex = 2
        Me.ButtonDispense.Tag = "DI"
        Me.ButtonDispense.Text = "Dispense"
        Me.ToolTipInfo.SetToolTip(Me.ButtonDispense, resources.GetString("ButtonDispense.ToolTip"))
        Me.ButtonDispense.UseVisualStyleBackColor = True
        '
        'ButtonSuckBack
        '
        Me.ButtonSuckBack.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonSuckBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSuckBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSuckBack.Location = New System.Drawing.Point(4, 152)
        Me.ButtonSuckBack.Name = "ButtonSuckBack"
        Me.ButtonSuckBack.Size = New System.Drawing.Size(116, 30)
        Me.ButtonSuckBack.TabIndex = 3
        Me.ButtonSuckBack.Tag = "SO"
        Me.ButtonSuckBack.Text = "Suck Back"
        Me.ToolTipInfo.SetToolTip(Me.ButtonSuckBack, resources.GetString("ButtonSuckBack.ToolTip"))
        Me.ButtonSuckBack.UseVisualStyleBackColor = True
        '
        'ButtonEmpty
        '
        Me.ButtonEmpty.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEmpty.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonEmpty.Location = New System.Drawing.Point(4, 189)
        Me.ButtonEmpty.Name = "ButtonEmpty"
        Me.ButtonEmpty.Size = New System.Drawing.Size(116, 30)
        Me.ButtonEmpty.TabIndex = 4
        Me.ButtonEmpty.Tag = "EI"
        Me.ButtonEmpty.Text = "Empty"
        Me.ToolTipInfo.SetToolTip(Me.ButtonEmpty, resources.GetString("ButtonEmpty.ToolTip"))
        Me.ButtonEmpty.UseVisualStyleBackColor = True
        '
        'ButtonZero
        '
        Me.ButtonZero.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonZero.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonZero.Location = New System.Drawing.Point(4, 226)
        Me.ButtonZero.Name = "ButtonZero"
        Me.ButtonZero.Size = New System.Drawing.Size(116, 34)
        Me.ButtonZero.TabIndex = 5
        Me.ButtonZero.Tag = "ZI"
        Me.ButtonZero.Text = "Zero"
        Me.ToolTipInfo.SetToolTip(Me.ButtonZero, resources.GetString("ButtonZero.ToolTip"))
        Me.ButtonZero.UseVisualStyleBackColor = True
        '
        'NumericUpDownVentPort
        '
        Me.NumericUpDownVentPort.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDownVentPort.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownVentPort.Location = New System.Drawing.Point(127, 78)
        Me.NumericUpDownVentPort.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDownVentPort.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownVentPort.Name = "NumericUpDownVentPort"
        Me.NumericUpDownVentPort.Size = New System.Drawing.Size(95, 22)
        Me.NumericUpDownVentPort.TabIndex = 11
        Me.NumericUpDownVentPort.Tag = "VP"
        Me.NumericUpDownVentPort.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipInfo.SetToolTip(Me.NumericUpDownVentPort, resources.GetString("NumericUpDownVentPort.ToolTip"))
        Me.NumericUpDownVentPort.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownRefillPort
        '
        Me.NumericUpDownRefillPort.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDownRefillPort.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownRefillPort.Location = New System.Drawing.Point(127, 41)
        Me.NumericUpDownRefillPort.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDownRefillPort.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownRefillPort.Name = "NumericUpDownRefillPort"
        Me.NumericUpDownRefillPort.Size = New System.Drawing.Size(95, 22)
        Me.NumericUpDownRefillPort.TabIndex = 11
        Me.NumericUpDownRefillPort.Tag = "RP"
        Me.NumericUpDownRefillPort.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipInfo.SetToolTip(Me.NumericUpDownRefillPort, resources.GetString("NumericUpDownRefillPort.ToolTip"))
        Me.NumericUpDownRefillPort.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownRefillAmount
        '
        Me.NumericUpDownRefillAmount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDownRefillAmount.DecimalPlaces = 3
        Me.NumericUpDownRefillAmount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownRefillAmount.Location = New System.Drawing.Point(229, 41)
        Me.NumericUpDownRefillAmount.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDownRefillAmount.Name = "NumericUpDownRefillAmount"
        Me.NumericUpDownRefillAmount.Size = New System.Drawing.Size(95, 22)
        Me.NumericUpDownRefillAmount.TabIndex = 11
        Me.NumericUpDownRefillAmount.Tag = "RA"
        Me.NumericUpDownRefillAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipInfo.SetToolTip(Me.NumericUpDownRefillAmount, resources.GetString("NumericUpDownRefillAmount.ToolTip"))
        '
        'NumericUpDownRefillSpeed
        '
        Me.NumericUpDownRefillSpeed.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDownRefillSpeed.DecimalPlaces = 3
        Me.NumericUpDownRefillSpeed.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownRefillSpeed.Location = New System.Drawing.Point(331, 41)
        Me.NumericUpDownRefillSpeed.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NumericUpDownRefillSpeed.Name = "NumericUpDownRefillSpeed"
        Me.NumericUpDownRefillSpeed.Size = New System.Drawing.Size(95, 22)
        Me.NumericUpDownRefillSpeed.TabIndex = 11
        Me.NumericUpDownRefillSpeed.Tag = "RV"
        Me.NumericUpDownRefillSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipInfo.SetToolTip(Me.NumericUpDownRefillSpeed, resources.GetString("NumericUpDownRefillSpeed.ToolTip"))
        '
        'NumericUpDownRefillHold
        '
        Me.NumericUpDownRefillHold.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDownRefillHold.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownRefillHold.Location = New System.Drawing.Point(433, 41)
        Me.NumericUpDownRefillHold.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDownRefillHold.Name = "NumericUpDownRefillHold"
        Me.NumericUpDownRefillHold.Size = New System.Drawing.Size(96, 22)
        Me.NumericUpDownRefillHold.TabIndex = 11
        Me.NumericUpDownRefillHold.Tag = "RD"
        Me.NumericUpDownRefillHold.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipInfo.SetToolTip(Me.NumericUpDownRefillHold, resources.GetString("NumericUpDownRefillHold.ToolTip"))
        '
        'NumericUpDownVentHold
        '
        Me.NumericUpDownVentHold.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDownVentHold.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownVentHold.Location = New System.Drawing.Point(433, 78)
        Me.NumericUpDownVentHold.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDownVentHold.Name = "NumericUpDownVentHold"
        Me.NumericUpDownVentHold.Size = New System.Drawing.Size(96, 22)
        Me.NumericUpDownVentHold.TabIndex = 11
        Me.NumericUpDownVentHold.Tag = "VD"
        Me.NumericUpDownVentHold.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipInfo.SetToolTip(Me.NumericUpDownVentHold, resources.GetString("NumericUpDownVentHold.ToolTip"))
        '
        'NumericUpDownVentSpeed
        '
        Me.NumericUpDownVentSpeed.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDownVentSpeed.DecimalPlaces = 3
        Me.NumericUpDownVentSpeed.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownVentSpeed.Location = New System.Drawing.Point(331, 78)
        Me.NumericUpDownVentSpeed.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NumericUpDownVentSpeed.Name = "NumericUpDownVentSpeed"
        Me.NumericUpDownVentSpeed.Size = New System.Drawing.Size(95, 22)
        Me.NumericUpDownVentSpeed.TabIndex = 11
        Me.NumericUpDownVentSpeed.Tag = "VV"
        Me.NumericUpDownVentSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipInfo.SetToolTip(Me.NumericUpDownVentSpeed, resources.GetString("NumericUpDownVentSpeed.ToolTip"))
        '
        'NumericUpDownVentAmount
        '
        Me.NumericUpDownVentAmount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDownVentAmount.DecimalPlaces = 3
        Me.NumericUpDownVentAmount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownVentAmount.Location = New System.Drawing.Point(229, 78)
        Me.NumericUpDownVentAmount.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDownVentAmount.Name = "NumericUpDownVentAmount"
        Me.NumericUpDownVentAmount.Size = New System.Drawing.Size(95, 22)
        Me.NumericUpDownVentAmount.TabIndex = 11
        Me.NumericUpDownVentAmount.Tag = "VT"
        Me.NumericUpDownVentAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipInfo.SetToolTip(Me.NumericUpDownVentAmount, resources.GetString("NumericUpDownVentAmount.ToolTip"))
        '
        'NumericUpDownDispensePort
        '
        Me.NumericUpDownDispensePort.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDownDispensePort.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownDispensePort.Location = New System.Drawing.Point(127, 115)
        Me.NumericUpDownDispensePort.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDownDispensePort.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownDispensePort.Name = "NumericUpDownDispensePort"
        Me.NumericUpDownDispensePort.Size = New System.Drawing.Size(95, 22)
        Me.NumericUpDownDispensePort.TabIndex = 11
        Me.NumericUpDownDispensePort.Tag = "DP"
        Me.NumericUpDownDispensePort.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipInfo.SetToolTip(Me.NumericUpDownDispensePort, resources.GetString("NumericUpDownDispensePort.ToolTip"))
        Me.NumericUpDownDispensePort.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownDispenseAmount
        '
        Me.NumericUpDownDispenseAmount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDownDispenseAmount.DecimalPlaces = 3
        Me.NumericUpDownDispenseAmount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownDispenseAmount.Location = New System.Drawing.Point(229, 115)
        Me.NumericUpDownDispenseAmount.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.NumericUpDownDispenseAmount.Name = "NumericUpDownDispenseAmount"
        Me.NumericUpDownDispenseAmount.Size = New System.Drawing.Size(95, 22)
        Me.NumericUpDownDispenseAmount.TabIndex = 11
        Me.NumericUpDownDispenseAmount.Tag = "DT"
        Me.NumericUpDownDispenseAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipInfo.SetToolTip(Me.NumericUpDownDispenseAmount, resources.GetString("NumericUpDownDispenseAmount.ToolTip"))
        Me.NumericUpDownDispenseAmount.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'NumericUpDownDispenseSpeed
        '
        Me.NumericUpDownDispenseSpeed.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDownDispenseSpeed.DecimalPlaces = 3
        Me.NumericUpDownDispenseSpeed.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownDispenseSpeed.Location = New System.Drawing.Point(331, 115)
        Me.NumericUpDownDispenseSpeed.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NumericUpDownDispenseSpeed.Name = "NumericUpDownDispenseSpeed"
        Me.NumericUpDownDispenseSpeed.Size = New System.Drawing.Size(95, 22)
        Me.NumericUpDownDispenseSpeed.TabIndex = 11
        Me.NumericUpDownDispenseSpeed.Tag = "DV"
        Me.NumericUpDownDispenseSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipInfo.SetToolTip(Me.NumericUpDownDispenseSpeed, resources.GetString("NumericUpDownDispenseSpeed.ToolTip"))
        '
        'NumericUpDownDispenseHold
        '
        Me.NumericUpDownDispenseHold.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDownDispenseHold.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownDispenseHold.Location = New System.Drawing.Point(433, 115)
        Me.NumericUpDownDispenseHold.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.InitializeStatusAndTerminal()
        Me.InitializeValvesUpdateAndAdvanced()
        Me.InitializeFirmwareTabs()
    End Sub

End Class
