' Handles the main window's menu choices and action controls, turning them into uppercase device
' command strings that wait in SendBuffer for a background sender. Each radio-style menu group
' works in two steps: a Click handler moves the check mark, and the matching CheckStateChanged
' handler applies the setting (port baud rate, _emValue, UseAddressPrefix, UseChecksum, visible
' fields). Buttons and numeric boxes carry a command mnemonic in their Tag, so one shared handler
' builds "TAG=value" from whichever control raised the event, scaling amounts by Conversion first.
' Send only queues commands; a 20 ms timer started at load launches BackgroundWorkerSend whenever
' it is idle.
Imports System.IO.Ports
Imports System.Net.Sockets
Imports System.IO
Imports System.Text

Partial Public Class MainWindow
    Inherits System.Windows.Forms.Form


    'Holds the header for the window
    Public WindowHeader As String = "PEM Interface: " & " Version 2.8.0"
    'the window Header is set to the window text

    'Timer for background worker to regularly save to file and send commands
    Private WithEvents backgroundWorkerTimer As New Timer
    'enables and disables the background worker copying information from the text box to file
    Dim ProgrammingMode As Integer = 0
    'false means that the device cannot be connected to

    Dim deviceAvailable As Integer = 0
    'Holds events before they are sent to the device so you can see then output to text when they are sent
    Private SendBuffer As New ArrayList
    Private HoldBackgroundworker As Boolean = False
    'holds the program error in chronlogical order
    Private ProgramErrors As String = ""
    'holds the number of program errors so they can be displayed
    Private ProgramErrorsCount As Integer = 0
    'last step of a send and receive reached, shown in its error message
    Dim exchangeStep As Integer = 0
    'tracks if the edit changed is being called by clicking on the dispense amount or speed value. 
    Dim dispenseEditing As Boolean = False

    'variables to hold the pump statuses
    Dim _emValue As Integer = 0
    ''' <summary>
    ''' Set to 0 or 1 by Party_CheckStateChanged; party mode 1 also shows the device name selector.
    ''' </summary>
    Dim UseAddressPrefix As Integer = 0
    ''' <summary>
    ''' Set to 0 or 1 by Checksum_CheckStateChanged from the Checksum Mode menu.
    ''' </summary>
    Dim UseChecksum As Integer = 0
    ''' <summary>
    ''' Upper bound for any valve port value in PortChanged; with 2, only ports 1 and 2 are queued
    ''' and anything else is clamped back into 1..2.
    ''' </summary>
    Dim _veValue As Integer = 2
    Dim AddressPrefix As String = "!"
    Dim _coValue As Integer = 0
    Dim _firmwareVersion As Integer = 0
    Dim _standardFirmwareVersion As Integer = 0
    Dim _analogSpeedMultiplier As Integer = 0
    Dim _i5Value As Integer = 0

    ''' <summary>
    ''' Multiplier from the amount shown in a numeric box to the integer count sent; 1.5 gives 1.5 *
    ''' 813 = 1219.5, which the Integer assignment rounds to even, 1220.
    ''' </summary>
    Dim Conversion As Double = 813
    ''' <summary>
    ''' Counts commands queued with programming = True; only Send increments it.
    ''' </summary>
    Dim programCount As Integer = 0
    Dim wasProgramming As Boolean = False
    Dim refillCount As Integer = 0
    Dim saveCount As Integer = 0
    'keeps track of the number of times a save has been pushed. There is a delay for communication and needs to be reset if a button has not been pushed in along time.

    Dim ClientSocket As New TcpClient
    Dim OutStream As Byte() = Encoding.ASCII.GetBytes("Message to be sent")

    ''' <summary>
    ''' InitializeComponent has to run before any control or handler in this class is touched.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Sets the starting state of the menus and tabs, then starts both background paths.
    ''' </summary>
    Private Sub MainWindow_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = WindowHeader
        '//set default behavior
        SerialToolStripMenuItem.Checked = True
        Baud9600ToolStripMenuItem.Checked = True
        Echo0ToolStripMenuItem.Checked = True
        Party0ToolStripMenuItem.Checked = True
        CheckSum0ToolStripMenuItem.Checked = True
        ' All three tooltips start off; only ToolTipInfo is switched on later, by
        ' CheckBoxInfoBoxes.
        ToolTipInfo.Active = False
        ToolTipWarning.Active = False
        ToolTipError.Active = False

        ' Requires the device name combo to hold at least one item, or setting index 0 throws.
        ToolStripComboBoxDeviceName.SelectedIndex = 0
        LabelPumpAvailable.Text = "Pump Not Available"
        ' Shows the conversion factor in its box; 813 must lie inside that box's Minimum and
        ' Maximum or the assignment throws.
        NumericUpDownStepConversion.Value = Conversion

        ' RunWorkerAsync throws if the worker is already busy, so this depends on Load running
        ' once.
        BackgroundWorkerDemo.RunWorkerAsync()
        'starts the background worker

        'remove all devices from the view with the exception of the ZP028 device
        TabControl1.TabPages.Remove(TabPageZP018)
        ' The same four tabs are removed again in Connection_Click, so switching connection type
        ' also leaves only the remaining device pages shown.
        TabControl1.TabPages.Remove(TabPageZP022)
        TabControl1.TabPages.Remove(TabPageZP024)
        TabControl1.TabPages.Remove(TabPageZP025)
        'sets the notifcation to be empty
        LabelNotification.Text = ""

        ' Calls the drop-down handler directly so the port list is filled before a selection is
        ' made; with no serial ports the combo stays unselected.
        ToolStripComboBoxPortName_DropDown(sender, e)
        ' Guards SelectedIndex = 0, which would throw on an empty list.
        If ToolStripComboBoxPortName.Items.Count > 0 Then
            ToolStripComboBoxPortName.SelectedIndex = 0
        End If

        ' Started last, so the first send attempt comes only after every default above is in
        ' place.
        With backgroundWorkerTimer
            .Interval = 20
            .Enabled = True
        End With

    End Sub


    'Background worker can only start the background worker again after it has been initialized.  This allows for the background worker to wait for periods between writes
    Private Sub backgroundWorkerTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles backgroundWorkerTimer.Tick

        ' The timer is stopped before the worker is launched so that further ticks do nothing
        ' while it runs; this handler never restarts the timer, so it stays stopped until Start is
        ' called again. Checking IsBusy avoids RunWorkerAsync throwing on a busy worker.
        If Not BackgroundWorkerSend.IsBusy = True Then
            backgroundWorkerTimer.Stop()
            BackgroundWorkerSend.RunWorkerAsync()
        End If

    End Sub


    ''' <summary>
    ''' Finds a control by its Tag, searching the form's controls and four more levels of nesting
    ''' below them, five levels in all. At each level a control's children are searched before the
    ''' control itself, so the first match found in that order wins. Controls nested deeper are not
    ''' reached, and Nothing is returned when no match exists. With no As clause the result is an
    ''' Object, so callers use late binding such as .value.
    ''' </summary>
    Private Function FindTaggedControl(ByVal variableName As String)

        ' For programing code generation
        'Search the form for all controls of type 'control'

        For Each ctrl As Control In Me.Controls

            'If you control has children.
            If (ctrl.HasChildren) Then
                'loop through the children of that control

                For Each containerControl As Control In ctrl.Controls
                    If containerControl.HasChildren Then
                        For Each containerControlZ As Control In containerControl.Controls
                            If containerControlZ.HasChildren Then
                                For Each containerControlY As Control In containerControlZ.Controls
                                    If containerControlY.HasChildren Then
                                        For Each containerControlX As Control In containerControlY.Controls
                                            ' The Nothing check is needed because calling Equals
                                            ' on a missing Tag throws. Equals matches only a Tag
                                            ' that is a String with exactly the same text.
                                            If Not containerControlX.Tag Is Nothing Then
                                                If containerControlX.Tag.Equals(variableName) Then
                                                    Return containerControlX
                                                End If
                                            End If
                                        Next
                                    End If

                                    ' A match among this control's children has already returned,
                                    ' so a parent with the same tag is found only when none of its
                                    ' children match.
                                    If Not containerControlY.Tag Is Nothing Then
                                        If containerControlY.Tag.Equals(variableName) Then
                                            Return containerControlY
                                        End If
                                    End If

                                Next
                            End If

                            If Not containerControlZ.Tag Is Nothing Then
                                If containerControlZ.Tag.Equals(variableName) Then
                                    Return containerControlZ
                                End If
                            End If

                        Next
                    End If

                    If Not containerControl.Tag Is Nothing Then
                        If containerControl.Tag.Equals(variableName) Then
                            Return containerControl
                        End If
                    End If

                Next
            End If

            If Not ctrl.Tag Is Nothing Then
                If ctrl.Tag.Equals(variableName) Then
                    Return ctrl
                End If
            End If

        Next

        ' PortChanged sets .value on the result, which throws if Nothing comes back here.
        Return Nothing
    End Function


    'responsilbe for changing the status of the connection menu strip and changes the visiblity the drop-down
    Private Sub Connection_Click(sender As Object, e As EventArgs) Handles SerialToolStripMenuItem.Click, EthernetToolStripMenuItem.Click
        'Console.writeline is also part of the .net framework and can be helpful for simple feedback for the programmer. 
        If sender Is SerialToolStripMenuItem Then
            'Marks checked if serial.checked = true is chosen
            Console.WriteLine("serial connection selected")
            ' Only the check marks change here; Connection_CheckStateChanged then switches the
            ' visible address fields.
            SerialToolStripMenuItem.Checked = True
            EthernetToolStripMenuItem.Checked = False
        ElseIf sender Is EthernetToolStripMenuItem Then
            'Make sure checked if Ethernet is chosen
            Console.WriteLine("ethernet connection selected")
            SerialToolStripMenuItem.Checked = False
            EthernetToolStripMenuItem.Checked = True
        End If
        'remove all devices from the view with the exception of the ZP028 device
        TabControl1.TabPages.Remove(TabPageZP018)
        TabControl1.TabPages.Remove(TabPageZP022)
        TabControl1.TabPages.Remove(TabPageZP024)
        TabControl1.TabPages.Remove(TabPageZP025)

    End Sub

    ''' <summary>
    ''' Fires for both items when the selection moves; the item being unchecked fails both
    ''' conditions, so only the newly checked item updates the menu.
    ''' </summary>
    Private Sub Connection_CheckStateChanged(sender As Object, e As EventArgs) Handles SerialToolStripMenuItem.CheckStateChanged, EthernetToolStripMenuItem.CheckStateChanged
        'If the serial Menue Item is Checked updates  boxes and drop downs
        If sender Is SerialToolStripMenuItem And SerialToolStripMenuItem.Checked = True Then

            'If serial port is selected checked as opposed to Ethernet
            ConnectionToolStripMenuItem.Text = "Connection: Serial"
            ' Serial mode hides the IP address and port fields and shows the serial port combo;
            ' Ethernet does the reverse.
            ToolStripTextBoxEthernetIPAddress.Visible = False
            ToolStripTextBoxEthernetPort.Visible = False
            IPAddressToolStripMenuItem.Visible = False
            ToolStripComboBoxPortName.Visible = True

        ElseIf sender Is EthernetToolStripMenuItem And EthernetToolStripMenuItem.Checked = True Then


            ConnectionToolStripMenuItem.Text = "Connection: Ethernet"
            ToolStripTextBoxEthernetIPAddress.Visible = True
            ToolStripTextBoxEthernetPort.Visible = True
            IPAddressToolStripMenuItem.Visible = True
            ToolStripComboBoxPortName.Visible = False

        End If
    End Sub

    Private Sub ToolStripComboBoxPortName_DropDown(sender As Object, e As EventArgs) Handles ToolStripComboBoxPortName.DropDown

        ' Clearing first means each opening of the list shows the current ports with no leftovers
        ' or duplicates.
        ToolStripComboBoxPortName.Items.Clear()


        For Each PortName As String In My.Computer.Ports.SerialPortNames
            ToolStripComboBoxPortName.Items.Add(PortName)
        Next

    End Sub


    ''' <summary>
    ''' Radio behaviour: each branch checks exactly one baud item and unchecks the other four, which
    ''' fires Baud_CheckStateChanged.
    ''' </summary>
    Private Sub Baud_Click(sender As Object, e As EventArgs) Handles Baud4800ToolStripMenuItem.Click, Baud9600ToolStripMenuItem.Click, Baud19200ToolStripMenuItem.Click, Baud38400ToolStripMenuItem.Click, Baud115200ToolStripMenuItem.Click
        'changes baud rate after click and changes value check

        If sender Is Baud4800ToolStripMenuItem Then
            Console.WriteLine("serial Baud Rate 4800")

            Baud4800ToolStripMenuItem.Checked = True
            Baud9600ToolStripMenuItem.Checked = False
            Baud38400ToolStripMenuItem.Checked = False
            Baud19200ToolStripMenuItem.Checked = False
            Baud115200ToolStripMenuItem.Checked = False
        ElseIf sender Is Baud9600ToolStripMenuItem Then
            Console.WriteLine("serial Baud Rate 9600")

            Baud4800ToolStripMenuItem.Checked = False
            Baud9600ToolStripMenuItem.Checked = True
            Baud38400ToolStripMenuItem.Checked = False
            Baud19200ToolStripMenuItem.Checked = False
            Baud115200ToolStripMenuItem.Checked = False

        ElseIf sender Is Baud38400ToolStripMenuItem Then
            Console.WriteLine("serial Baud Rate 38400")

            Baud4800ToolStripMenuItem.Checked = False
            Baud9600ToolStripMenuItem.Checked = False
            Baud38400ToolStripMenuItem.Checked = True
            Baud19200ToolStripMenuItem.Checked = False
            Baud115200ToolStripMenuItem.Checked = False

        ElseIf sender Is Baud19200ToolStripMenuItem Then
            Console.WriteLine("serial Baud Rate 19200")

            Baud4800ToolStripMenuItem.Checked = False
            Baud9600ToolStripMenuItem.Checked = False
            Baud38400ToolStripMenuItem.Checked = False
            Baud19200ToolStripMenuItem.Checked = True
            Baud115200ToolStripMenuItem.Checked = False
        ElseIf sender Is Baud115200ToolStripMenuItem Then
            Console.WriteLine("serial Baud Rate 115200")

            Baud4800ToolStripMenuItem.Checked = False
            Baud9600ToolStripMenuItem.Checked = False
            Baud38400ToolStripMenuItem.Checked = False
            Baud19200ToolStripMenuItem.Checked = False
            Baud115200ToolStripMenuItem.Checked = True
        End If


    End Sub

    ''' <summary>
    ''' Only the item that became checked passes its condition, so exactly one BaudRate assignment
    ''' happens per selection.
    ''' </summary>
    Private Sub Baud_CheckStateChanged(sender As Object, e As EventArgs) Handles Baud4800ToolStripMenuItem.CheckStateChanged, Baud9600ToolStripMenuItem.CheckStateChanged, Baud19200ToolStripMenuItem.CheckStateChanged, Baud38400ToolStripMenuItem.CheckStateChanged, Baud115200ToolStripMenuItem.CheckStateChanged
        'changes basd rate

        If sender Is Baud4800ToolStripMenuItem And Baud4800ToolStripMenuItem.Checked = True Then

            BaudRateToolStripMenuItem.Text = "Baud: 4800"
            ' The rate goes straight onto SerialPort1's BaudRate property; choosing 4800 also sets
            ' the menu text to "Baud: 4800".
            SerialPort1.BaudRate = 4800

        ElseIf sender Is Baud9600ToolStripMenuItem And Baud9600ToolStripMenuItem.Checked = True Then

            BaudRateToolStripMenuItem.Text = "Baud: 9600"
            SerialPort1.BaudRate = 9600

        ElseIf sender Is Baud19200ToolStripMenuItem And Baud19200ToolStripMenuItem.Checked = True Then

            BaudRateToolStripMenuItem.Text = "Baud: 19200"
            SerialPort1.BaudRate = 19200

        ElseIf sender Is Baud38400ToolStripMenuItem And Baud38400ToolStripMenuItem.Checked = True Then

            BaudRateToolStripMenuItem.Text = "Baud: 38400"
            SerialPort1.BaudRate = 38400

        ElseIf sender Is Baud115200ToolStripMenuItem And Baud115200ToolStripMenuItem.Checked = True Then

            BaudRateToolStripMenuItem.Text = "Baud: 115200"
            SerialPort1.BaudRate = 115200
        End If

    End Sub

    ''' <summary>
    ''' Same radio pattern as Baud_Click; Echo_CheckStateChanged then stores the number.
    ''' </summary>
    Private Sub Echo_Click(sender As Object, e As EventArgs) Handles Echo0ToolStripMenuItem.Click, Echo1ToolStripMenuItem.Click, Echo2ToolStripMenuItem.Click, Echo3ToolStripMenuItem.Click
        'select the echo mode
        If sender Is Echo0ToolStripMenuItem Then
            Console.WriteLine("Echo Mode: 0 selected")
            Echo0ToolStripMenuItem.Checked = True
            Echo1ToolStripMenuItem.Checked = False
            Echo2ToolStripMenuItem.Checked = False
            Echo3ToolStripMenuItem.Checked = False

        ElseIf sender Is Echo1ToolStripMenuItem Then
            Console.WriteLine("Echo Mode: 1 selected")
            Echo0ToolStripMenuItem.Checked = False
            Echo1ToolStripMenuItem.Checked = True
            Echo2ToolStripMenuItem.Checked = False
            Echo3ToolStripMenuItem.Checked = False

        ElseIf sender Is Echo2ToolStripMenuItem Then
            Console.WriteLine("Echo Mode: 2 selected")
            Echo0ToolStripMenuItem.Checked = False
            Echo1ToolStripMenuItem.Checked = False
            Echo2ToolStripMenuItem.Checked = True
            Echo3ToolStripMenuItem.Checked = False

        ElseIf sender Is Echo3ToolStripMenuItem Then
            Console.WriteLine("Echo Mode: 3 selected")
            Echo0ToolStripMenuItem.Checked = False
            Echo1ToolStripMenuItem.Checked = False
            Echo2ToolStripMenuItem.Checked = False
            Echo3ToolStripMenuItem.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Stores the chosen echo mode 0 to 3 in _emValue and shows it in the menu title.
    ''' </summary>
    Private Sub Echo_CheckStateChanged(sender As Object, e As EventArgs) Handles Echo0ToolStripMenuItem.CheckStateChanged, Echo1ToolStripMenuItem.CheckStateChanged, Echo2ToolStripMenuItem.CheckStateChanged, Echo3ToolStripMenuItem.CheckStateChanged
        'changes echo mode

        If sender Is Echo0ToolStripMenuItem And Echo0ToolStripMenuItem.Checked = True Then
            EchoModeToolStripMenuItem.Text = "Echo Mode: 0"
            _emValue = 0
        ElseIf sender Is Echo1ToolStripMenuItem And Echo1ToolStripMenuItem.Checked = True Then
            EchoModeToolStripMenuItem.Text = "Echo Mode: 1"
            _emValue = 1
        ElseIf sender Is Echo2ToolStripMenuItem And Echo2ToolStripMenuItem.Checked = True Then
            EchoModeToolStripMenuItem.Text = "Echo Mode: 2"
            _emValue = 2
        ElseIf sender Is Echo3ToolStripMenuItem And Echo3ToolStripMenuItem.Checked = True Then
            EchoModeToolStripMenuItem.Text = "Echo Mode: 3"
            _emValue = 3
        End If

    End Sub
    ''' <summary>
    ''' Checks one of the two party mode items; Party_CheckStateChanged applies it.
    ''' </summary>
    Private Sub Party_Click(sender As Object, e As EventArgs) Handles Party1ToolStripMenuItem.Click, Party0ToolStripMenuItem.Click


        'Selects the party mode
        If sender Is Party0ToolStripMenuItem Then
            Console.WriteLine("Party Mode: 0 selected")
            Party0ToolStripMenuItem.Checked = True
            Party1ToolStripMenuItem.Checked = False
        ElseIf sender Is Party1ToolStripMenuItem Then
            Console.WriteLine("Party Mode: 1 selected")
            Party0ToolStripMenuItem.Checked = False
            Party1ToolStripMenuItem.Checked = True

        End If
    End Sub

    ''' <summary>
    ''' Party mode 1 shows the device name menu and combo and sets UseAddressPrefix to 1; mode 0
    ''' hides them and sets it to 0.
    ''' </summary>
    Private Sub Party_CheckStateChanged(sender As Object, e As EventArgs) Handles Party1ToolStripMenuItem.CheckStateChanged, Party0ToolStripMenuItem.CheckStateChanged
        'Changes party mode on click
        If sender Is Party0ToolStripMenuItem And Party0ToolStripMenuItem.Checked = True Then
            PartyModeToolStripMenuItem.Text = "Party Mode: 0"
            DeviceNameToolStripMenuItem.Visible = False
            ToolStripComboBoxDeviceName.Visible = False
            UseAddressPrefix = 0

        ElseIf sender Is Party1ToolStripMenuItem And Party1ToolStripMenuItem.Checked = True Then
            PartyModeToolStripMenuItem.Text = "Party Mode: 1"
            DeviceNameToolStripMenuItem.Visible = True
            ToolStripComboBoxDeviceName.Visible = True
            UseAddressPrefix = 1
        End If


    End Sub

    ''' <summary>
    ''' Checks one of the two checksum items; Checksum_CheckStateChanged applies it.
    ''' </summary>
    Private Sub Checksum_Click(sender As Object, e As EventArgs) Handles CheckSum0ToolStripMenuItem.Click, Checksum1ToolStripMenuItem.Click

        If sender Is CheckSum0ToolStripMenuItem Then
            Console.WriteLine("CheckSum Mode: 0 selected")
            CheckSum0ToolStripMenuItem.Checked = True
            Checksum1ToolStripMenuItem.Checked = False

        ElseIf sender Is Checksum1ToolStripMenuItem Then
            Console.WriteLine("CheckSum Mode: 1 selected")
            CheckSum0ToolStripMenuItem.Checked = False
            Checksum1ToolStripMenuItem.Checked = True

        End If
    End Sub

    ''' <summary>
    ''' Mirrors the chosen checksum mode into UseChecksum as 0 or 1.
    ''' </summary>
    Private Sub Checksum_CheckStateChanged(sender As Object, e As EventArgs) Handles CheckSum0ToolStripMenuItem.CheckStateChanged, Checksum1ToolStripMenuItem.CheckStateChanged
        'changes label text and checksum mode

        If sender Is CheckSum0ToolStripMenuItem And CheckSum0ToolStripMenuItem.Checked = True Then
            ChecksumModeToolStripMenuItem.Text = "Checksum Mode: 0"
            UseChecksum = 0

        ElseIf sender Is Checksum1ToolStripMenuItem And Checksum1ToolStripMenuItem.Checked = True Then
            ChecksumModeToolStripMenuItem.Text = "Checksum Mode: 1"
            UseChecksum = 1

        End If

    End Sub

    ''' <summary>
    ''' Queues rather than transmits: the command is uppercased and stored with its two flags as a
    ''' three-item ArrayList in the fixed order command, alwaysPrint, programming, so whatever reads
    ''' SendBuffer has to read by index. Send("dt=1220", True) queues {"DT=1220", True, False}. The
    ''' return value is 0 every time.
    ''' </summary>
    Public Function Send(command As String, alwaysPrint As Boolean, Optional programming As Boolean = False) As Integer
        Dim items As New ArrayList
        items.Add(UCase(command))
        items.Add(alwaysPrint)
        items.Add(programming)
        If programming Then
            ' count the number of programing commands sent
            programCount += 1
        End If
        ' Commands stay in the order they were queued, which handlers such as StartAction_Click
        ' rely on.
        SendBuffer.Add(items)
        Return 0

    End Function

    ''' <summary>
    ''' Each button's Tag is its command mnemonic, and the button queues "TAG=1"; a button on this
    ''' list without a Tag makes Tag.Equals throw. Dispense first queues the target, so with an
    ''' amount of 2 it sends "DT=1626" (2 * 813) and then "DI=1". QT is followed by "SL 0".
    ''' </summary>
    Private Sub StartAction_Click(sender As Button, e As EventArgs) Handles ButtonRefill.Click, ButtonDispense.Click, ButtonSuckBack.Click, ButtonEmpty.Click, ButtonZero.Click, ButtonClearErrors.Click, ButtonStopActions.Click, ButtonSave.Click, ButtonPatternedDispense.Click
        If sender.Tag.Equals("DI") Then
            ' Assigning the Double to an Integer rounds to the nearest whole count, halves going
            ' to even.
            Dim volume As Integer = Convert.ToDouble(NumericUpDownDispenseAmount.Value) * Conversion
            Send("DT=" & volume, True)
        End If

        Send(sender.Tag & "=1", True)

        If sender.Tag.Equals("QT") Then
            Send("SL 0", True)
        End If
    End Sub

    ''' <summary>
    ''' Queues a valve port as "TAG=n" when n lies in 1.._veValue. DP and SP are kept equal: if SP
    ''' changes to 2, setting the DP box raises this handler for DP, which queues "DP=2" and sets SP
    ''' to its current value, which raises no further event; back here "DP=2" is queued again. SP
    ''' itself is never sent under its own tag.
    ''' </summary>
    Private Sub PortChanged(sender As NumericUpDown, e As EventArgs) Handles NumericUpDownVentPort.ValueChanged, NumericUpDownEmptyPort.ValueChanged, NumericUpDownRefillPort.ValueChanged, NumericUpDownSuckBackPort.ValueChanged, NumericUpDownDispensePort.ValueChanged, NumericUpDownZeroPort.ValueChanged

        'Keeps track of which port each object is
        If sender.Tag Is Nothing Then
            ' Controls without a Tag are ignored, so a box can be filled in code before it is
            ' tagged without queuing anything.
            Return
        End If

        If sender.Value >= 1 And sender.Value <= _veValue Then
            Dim i As Integer = Convert.ToInt32(sender.Value)
            If sender.Tag.Equals("DP") Then
                Send(sender.Tag & "=" & i, True)
                FindTaggedControl("SP").value = i

            ElseIf sender.Tag.Equals("SP") Then
                FindTaggedControl("DP").value = i
                Send("DP=" & i, True)
            Else
                Send(sender.Tag & "=" & i, True)
            End If
        Else
            ' Clamping changes Value, which raises ValueChanged again with a valid number; with
            ' _veValue 2, entering 3 sets the box to 2 and the re-entered handler queues "TAG=2".
            Console.WriteLine("invalid port")
            If sender.Value < 1 Then
                sender.Value = 1
            Else
                sender.Value = _veValue
            End If
        End If

    End Sub

    ''' <summary>
    ''' Amount and speed boxes are scaled by Conversion and queued as "TAG=count". Counts above 2
    ''' are always sent; 0 to 2 are sent only for the listed tags; negative counts are only logged.
    ''' For example, 0.002 * 813 = 1.626 rounds to 2, which is queued for "DT" but only logged for
    ''' "DV".
    ''' </summary>
    Private Sub AmountChanged(sender As NumericUpDown, e As EventArgs) Handles NumericUpDownAD.ValueChanged, NumericUpDownDispenseVolume5.ValueChanged, NumericUpDownDispenseVolume4.ValueChanged, NumericUpDownDispenseVolume3.ValueChanged, NumericUpDownDispenseVolume2.ValueChanged, NumericUpDownDispenseVolume1.ValueChanged, NumericUpDownVentAmount.ValueChanged, NumericUpDownVentSpeed.ValueChanged, NumericUpDownRefillAmount.ValueChanged, NumericUpDownRefillSpeed.ValueChanged, NumericUpDownDispenseAmount.ValueChanged, NumericUpDownDispenseSpeed.ValueChanged, NumericUpDownDispenseSpeed5.ValueChanged, NumericUpDownDispenseSpeed4.ValueChanged, NumericUpDownDispenseSpeed3.ValueChanged, NumericUpDownDispenseSpeed2.ValueChanged, NumericUpDownDispenseSpeed1.ValueChanged, NumericUpDownSuckBackAmount.ValueChanged, NumericUpDownSuckBackSpeed.ValueChanged, NumericUpDownEmptySpeed.ValueChanged, NumericUpDownZeroSpeed.ValueChanged

        If sender.Tag Is Nothing Then
            Return
        End If

        ' convert the value displayed to be sent
        dispenseChange(sender, e)
        Dim volume As Integer = Convert.ToDouble(sender.Value) * Conversion
        If volume > 2 Then
            Send(sender.Tag & "=" & volume, True)
        ElseIf volume >= 0 Then
            Select Case sender.Tag
                Case "VT", "VV", "SV", "SB", "DT", "Z1", "Z2", "Z3", "Z4", "Z5"
                    Send(sender.Tag & "=" & volume, True)
                Case Else
                    Console.WriteLine("invalid value")
            End Select
        Else
            Console.WriteLine("invalid value")
        End If
    End Sub

    ''' <summary>
    ''' For the DT, DV, DY and DZ boxes, recomputes the dispense time shown in the labels from the
    ''' main dispense amount and speed boxes, whichever box raised the event. Dispense time is
    ''' amount / speed * 1000 ms, and the signal delay is DZ - DY + that time. With amount 0.5,
    ''' speed 0.25, DZ 100 and DY 300, this gives 2000 ms and 1800 ms.
    ''' </summary>
    Public Sub dispenseChange(sender As NumericUpDown, e As EventArgs)
        If sender.Tag = "DT" Or sender.Tag = "DV" Or sender.Tag = "DY" Or sender.Tag = "DZ" Then
            ' A speed of 0 skips the whole update, which avoids dividing by zero and leaves the
            ' old labels in place.
            If NumericUpDownDispenseSpeed.Value > 0 Then
                'figure out the time for a dispense event
                Dim dispenseTime As Integer = Convert.ToInt32(NumericUpDownDispenseAmount.Value / NumericUpDownDispenseSpeed.Value * 1000)
                Dim signalDelay As Integer = Convert.ToInt32(NumericUpDownDZ.Value - NumericUpDownDY.Value + dispenseTime)
                LabelDispenseTime.Text = dispenseTime & " ms"
                LabelDispenseSignal.Text = signalDelay & " ms"

                ' Zero or a negative signal delay means the delays use up the whole dispense, so
                ' the warning is shown; otherwise it is blanked with a space.
                If 0 >= signalDelay Then
                    LabelDispenseTimeError.Text = "Dispense Error Will Occure. Signal " & vbNewLine & "delays are too large for set dispense."
                Else
                    LabelDispenseTimeError.Text = " "
                End If

            End If
        End If
    End Sub


    ''' <summary>
    ''' Sends hold times, signal delays and currents as plain rounded integers, without applying
    ''' Conversion. Calling dispenseChange here lets DY and DZ changes refresh the dispense timing
    ''' labels.
    ''' </summary>
    Private Sub HoldChanged(sender As NumericUpDown, e As EventArgs) Handles NumericUpDownVentHold.ValueChanged, NumericUpDownEmptyHold.ValueChanged, NumericUpDownRefillHold.ValueChanged, NumericUpDownSuckBackHold.ValueChanged, NumericUpDownDispenseHold.ValueChanged, NumericUpDownZeroHold.ValueChanged, NumericUpDownDY.ValueChanged, NumericUpDownDZ.ValueChanged, NumericUpDownRunCurrent.ValueChanged, NumericUpDownHoldCurrent.ValueChanged
        'Keeps track of which hold each object is for
        If sender.Tag Is Nothing Then
            Return
        End If
        ' convert the value displayed to be sent
        dispenseChange(sender, e)
        Dim hold As Integer = Convert.ToInt32(sender.Value)
        Send(sender.Tag & "=" & hold, True)

    End Sub

    Private Sub ButtonTerminalSend1_Click(sender As Object, e As EventArgs) Handles ButtonTerminalSend1.Click
        ' The typed text is queued as is, and Send uppercases it.
        Send(ComboBoxTerminalInput1.Text, True)
        ' Requires the combo to hold at least one item, since Items(0) throws on an empty list. A
        ' command is added to the top of the history unless it already is the top entry, so
        ' repeating it adds no copy, but older copies further down stay.
        If Not ComboBoxTerminalInput1.Items(0).Equals(ComboBoxTerminalInput1.Text) Then
            ComboBoxTerminalInput1.Items.Insert(0, ComboBoxTerminalInput1.Text)
        End If

    End Sub

    ''' <summary>
    ''' Same as the first terminal, for its own input box and history.
    ''' </summary>
    Private Sub ButtonTerminalSend2_Click(sender As Object, e As EventArgs) Handles ButtonTerminalSend2.Click
        Send(ComboBoxTerminalInput2.Text, True)
        If Not ComboBoxTerminalInput2.Items(0).Equals(ComboBoxTerminalInput2.Text) Then
            ComboBoxTerminalInput2.Items.Insert(0, ComboBoxTerminalInput2.Text)

        End If
    End Sub


    ''' <summary>
    ''' The button's Tag holds the state value, and the same value is queued for outputs O2, O3, O4,
    ''' O9, O10 and O11, in that order.
    ''' </summary>
    Private Sub AllValveChange(sender As Button, e As EventArgs) Handles ButtonOpenAllValves.Click, ButtonCloseAllValves.Click
        Send("O2=" & sender.Tag, True)
        Send("O3=" & sender.Tag, True)
        Send("O4=" & sender.Tag, True)
        Send("O9=" & sender.Tag, True)
        Send("O10=" & sender.Tag, True)
        Send("O11=" & sender.Tag, True)
    End Sub

    Private Sub CheckBoxProgrammingMode_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxProgrammingMode.CheckedChanged
        ' ProgrammingMode follows the checkbox as 1 or 0, and the programming controls are enabled
        ' only while it is checked.
        If CheckBoxProgrammingMode.Checked Then
            ProgrammingMode = 1
            NumericUpDownMaxPort.Enabled = True
            ComboBoxProgramVersion.Enabled = True
            ButtonProgramPEM.Enabled = True
            ButtonClearProgram.Enabled = True
        Else
            ProgrammingMode = 0
            NumericUpDownMaxPort.Enabled = False
            ComboBoxProgramVersion.Enabled = False
            ButtonProgramPEM.Enabled = False
            ButtonClearProgram.Enabled = False
        End If
    End Sub

    Private Sub CheckBoxInfoBoxes_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxInfoBoxes.CheckedChanged
        ' Only the info tooltip follows this checkbox; the warning and error tooltips stay as Load
        ' set them.
        If CheckBoxInfoBoxes.Checked Then
            ToolTipInfo.Active = True
        Else
            ToolTipInfo.Active = False
        End If
    End Sub

End Class
