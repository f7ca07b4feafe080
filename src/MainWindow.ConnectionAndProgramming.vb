Imports System.IO

Partial Public Class MainWindow
    Inherits Form

    ''' <summary>
    ''' Busy-waits while pumping the message queue so the window keeps responding. Now.Ticks counts
    ''' 100 ns units, so mS * 10000 ticks is mS milliseconds; for example, 250 ms is 2,500,000
    ''' ticks. DoEvents runs at least once even for 0 or negative mS, and other event handlers can
    ''' run inside the wait.
    ''' </summary>
    Public Sub Wait(mS As Integer)

        Dim T As Long
        T = Now.Ticks
        Do
            Application.DoEvents()
        Loop Until Now.Ticks > T + (mS * 10000L)

    End Sub

    Private Sub ConnectToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConnectToolStripMenuItem.Click
        'Serial Connection
        If SerialToolStripMenuItem.Checked Then
            Try
                SerialPort1.PortName = ToolStripComboBoxPortName.Text
                SerialPort1.Open()
            Catch ex As Exception
                MsgBox(Err.Description)
            End Try

        'Ethernet Connection
        ElseIf EthernetToolStripMenuItem.Checked Then
            Try
                ' The previous client, connected or failed, is closed before it is replaced.
                ClientSocket.Close()
                ClientSocket = New System.Net.Sockets.TcpClient()
                ClientSocket.ReceiveTimeout = 2000
                ClientSocket.SendTimeout = 1000
                ClientSocket.ReceiveBufferSize = 100
                ' The port text is converted to an Integer implicitly; a non-numeric entry throws
                ' and lands in the Catch below.
                ClientSocket.Connect(ToolStripTextBoxEthernetIPAddress.Text, ToolStripTextBoxEthernetPort.Text)
            Catch ex As Exception
                MsgBox(Err.Description)
            End Try
        Else
            'No selection made, ask user
            MsgBox("No connection made")
        End If

        wasProgramming = True

    End Sub

    ''' <summary>
    ''' Closes at most one link per click, with an open serial port taking precedence; if both are
    ''' open, the socket needs a second click. Queued lines are cleared first so nothing from this
    ''' session is sent on the next connection.
    ''' </summary>
    Private Sub DisconnectToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DisconnectToolStripMenuItem.Click
        'Serial Connection
        If SerialPort1.IsOpen Then
            'Kill the buffer
            SendBuffer.Clear()

            SerialPort1.Close()
            Exit Sub
        End If

        'Ethernet Connection
        If ClientSocket.Connected Then
            'Kill the buffer
            SendBuffer.Clear()

            ClientSocket.Close()
            Exit Sub
        End If
    End Sub

    Private Sub ButtonClearTerminal_Click(sender As Object, e As EventArgs) Handles ButtonClearTerminal.Click
        RichTextBoxTerminalLog.Text = ""
    End Sub

    ''' <summary>
    ''' Builds a checksum character for a command string: the low byte of the sum of character
    ''' codes, negated in two's complement, with bit 7 set. Example "PR P": 80+82+32+80 = 274, low
    ''' byte 18, 255 Xor 18 = 237, plus 1 = 238, Or 128 = 238. An empty string gives 128.
    ''' </summary>
    Public Function checkSum(ByVal Sendvalue As String) As String

        Dim index As Integer
        Dim sum As Integer
        Dim lowByte As Byte
        Dim inverted As Byte
        Dim negated As Byte
        While index < Sendvalue.Length
            ' Only the low 8 bits of this running sum are used after masking below.
            sum = sum + Asc(Sendvalue.ElementAt(index))
            index = index + 1
        End While

        lowByte = sum And 255

        ' 255 Xor lowByte plus 1 equals 256 - lowByte, so lowByte + negated is 0 modulo 256.
        inverted = 255 Xor lowByte

        ' When lowByte is 0 the sum would be 256 and overflow a Byte, so that case maps straight to 0.
        If inverted = 255 Then
            negated = 0
        Else
            negated = inverted + 1
        End If

        ' Setting bit 7 keeps the result in 128..255 for every input.
        Dim checkByte As Byte = negated Or 128

        ' Chr maps 128..255 through the current system code page, so the character returned
        ' depends on the locale.
        Return Chr(checkByte)

    End Function

    Private Sub ToolStripComboBoxDeviceName_TextChanged(sender As Object, e As EventArgs) Handles ToolStripComboBoxDeviceName.TextChanged
        'Force only one character to be used
        If ToolStripComboBoxDeviceName.Text.Count > 1 Then
            ' With more than one character, only the one at index 1 is kept. With the caret at the
            ' end that is the key just typed, so a new letter replaces the old one; a pasted
            ' longer string keeps its second character. Assigning Text raises TextChanged again,
            ' where the length is then 1.
            ToolStripComboBoxDeviceName.Text = ToolStripComboBoxDeviceName.Text.ElementAt(1)
        End If

        'Force only uppercase
        ToolStripComboBoxDeviceName.Text = UCase(ToolStripComboBoxDeviceName.Text)

        'Keep the cursor at the end - Keeps backspace from triggering this event (TextChanged)
        ToolStripComboBoxDeviceName.SelectionStart = 1
        ToolStripComboBoxDeviceName.SelectionLength = 0

        'Assign from tool strip device name
        AddressPrefix = ToolStripComboBoxDeviceName.Text
    End Sub

    Private Sub FactoryReset(sender As Object, e As EventArgs) Handles ButtonClearProgram.Click
        Send("FD", True, False)
    End Sub

    Private Sub RestartPump(sender As Object, e As EventArgs) Handles Button2.Click
        Send("EX 1", True, False)
    End Sub

    ''' <summary>
    ''' Sends the selected script in a fixed order: SL 0 and FD, the script lines, then port, refill
    ''' and save settings, two S commands, EX 1, and read-backs of RR, ZS and VE. Everything runs on
    ''' the UI thread.
    ''' </summary>
    Private Sub ProgramPEM_Click(sender As Object, e As EventArgs) Handles ButtonProgramPEM.Click

        ProgramErrors = "Program Log:" & vbNewLine & vbNewLine & "Programing Started" & vbNewLine
        ProgramErrorsCount = 0
        ButtonProgramLog.Visible = True

        programCount = 0

        Dim Reader As System.IO.StreamReader
        Dim ProgramName As String = ""
        Dim line As String
        Dim commentPosition As Integer
        Dim lineCount As Integer
        ' Several selections share one script: ZP008 uses the V5 file, and ZP011 and CP0001 use
        ' the V6 file.
        Select Case ComboBoxProgramVersion.Text
            Case "Standard V8 (Current)"
                ProgramName = "ZP000-ELDETEC-V8.mxt"
            Case "Standard V7"
                ProgramName = "ZP000-ELDETEC-V7.mxt"
            Case "Standard V6"
                ProgramName = "ZP000-ELDETEC-V6.mxt"
            Case "Standard V5"
                ProgramName = "ZP000-ELDETEC-V5.mxt"
            Case "ZP001"
                ProgramName = "ZP001-Cannon-Digital_Dispense.mxt"
            Case "ZP004"
                ProgramName = "ZP004-TI-Drip_System.mxt"
            Case "ZP005"
                ProgramName = "ZP005-ELDETEC-Traid_Show_Demo.mxt"
            Case "ZP006"
                ProgramName = "ZP006-Pelririo-Digital_Dispense.mxt"
            Case "ZP007"
                ProgramName = "ZP007-Syralix-Constant_Dispense.mxt"
            Case "ZP008"
                ProgramName = "ZP000-ELDETEC-V5.mxt"
            Case "ZP009"
                ProgramName = "ZP009-Obnevan-V3.mxt"
            Case "ZP011", "CP0001"
                ProgramName = "ZP000-ELDETEC-V6.mxt"
            Case "ZP012"
                ProgramName = "ZP012-LAM_Austria-Digital_Valve_Signal-V1.mxt"
            Case "ZP013"
                ProgramName = "ZP013-Custom-Fab-Solutions.mxt"
            Case "ZP014"
                ProgramName = "ZP014-Syrafen-Analog_digital_dispense.mxt"
            Case "ZP016"
                ProgramName = "ZP016-4PortTradeShowDemo.mxt"
            Case "ZP017"
                ProgramName = "ZP017-Mimelin-Digital-Start-fast-operation.mxt"
            Case "ZP018"
                ProgramName = "ZP018-ELDETEC-PhotoResit.mxt"
            Case "ZP019"
                ProgramName = "ZP019-Syrafen-AnalogVolumeSet.mxt"
            Case "ZP020", "Digital Dispense Start"
                ProgramName = "ZP020-ELDETEC-V7-Digital-Start.mxt"
            Case "ZP021"
                ProgramName = "ZP021-Zentetor-Interlock_V3.mxt"
            Case "ZP022"
                ProgramName = "ZP022-Talvolia-Digital-Run_till_Stop.mxt"
            Case "ZP024"
                ProgramName = "ZP024-TOK_Digital_Dispense_with_Pause.mxt"
            Case "ZP025"
                ProgramName = "ZP025-Twist-Variable-Dispense-V2.mxt"
            Case "ZP026"
                ProgramName = "ZP026-Miravio-AutoRefill.mxt"
            Case "ZP027"
                ProgramName = "ZP027-Japan-Demo.mxt"
            Case "ZP028"
                ProgramName = "ZP028-JE-ConstantRun2.mxt"
            Case "ZP029"
                ProgramName = "ZP029-PelnoTix, analog volume set.mxt"
            Case "ZP031"
                ProgramName = "ZP031-Caldetec-No_Sensor_Feedback.mxt"


            Case "test"
                ProgramName = "Test_13_ml_Longevity.mxt"
            Case "test50"
                ProgramName = "Test_50_ml_Longevity.mxt"

            Case Else
                ProgramErrors = ProgramErrors & "Invaled program selection: " & ComboBoxProgramVersion.Text & vbNewLine
                ProgramErrorsCount += 1
                MsgBox("Invalid Program File")
                Exit Sub
        End Select

        ProgramErrors = ProgramErrors & "Valid Program Selection: " & ComboBoxProgramVersion.Text & vbNewLine

        Try
            ' Opened by bare file name, so it is resolved against the current working directory.
            Reader = New System.IO.StreamReader(ProgramName)
        Catch Err As Exception
            ProgramErrors = ProgramErrors & "Program file not found" & vbNewLine
            MsgBox("File not found.")
            ProgramErrorsCount += 1
            Exit Sub
        End Try

        ProgramErrors = ProgramErrors & "Program file found" & vbNewLine

        ProgressBarProgrammingStatus.Visible = True

        ' Repaints now so the progress bar shows before the long synchronous send loop.
        Update()

        'Delete anything in the current mxt
        Send("SL 0", False, True)

        'Force all contacts open after programming
        Send("FD", False, True)

        ProgramErrors = ProgramErrors & "Programming Started " & vbNewLine

        LabelProgrammingStatus.Text = "Start Programming"

        Update()

        Do
            line = Reader.ReadLine
            If Not line Is Nothing Then
                'Remove forward spaces
                Do Until line.Count = 0
                    If line(0) = " " Then
                        line = line.Remove(0, 1)
                    Else
                        Exit Do
                    End If
                Loop

                'Remove comments
                commentPosition = line.IndexOf("'")
                If Not commentPosition < 0 Then
                    line = line.Substring(0, commentPosition)
                End If

                'Remove trailing spaces
                Do Until line.Count = 0
                    If line(line.Count - 1) = " " Then
                        line = line.Remove(line.Count - 1, 1)
                    Else
                        Exit Do
                    End If
                Loop

                'Send line
                If line.Count > 0 Then
                    ' Blank and comment-only lines are skipped and not counted in lineCount.
                    Send(line, False, True)

                    'Increment program line counter
                    lineCount += 1
                Else
                    line = "."
                End If
            End If
        Loop Until line Is Nothing
        Reader.Close()

        ProgramErrors = ProgramErrors & "File sent." & vbNewLine & "File line count is: " & lineCount & vbNewLine

        Dim AuxForm As New TorlelioSpecial

        ' The message boxes here are modal, so the settings below are sent only after the user
        ' closes them. ZP008 sends EM=1 and PY=1 on top of the shared V5 script. AuxForm is shown
        ' non-modally, so the sequence continues while it is open.
        Select Case ComboBoxProgramVersion.Text
            Case "Standard V8 (Current)", "ZP000"
                MsgBox("Version 8: As of July 2023, Version 8 replaces version 6 fixing a bug that causes the pump to run slower the higher the cycle count gets." & vbNewLine &
                       "It is a recommended update for all pumps currently operating with version 6. " & vbNewLine &
                       " Note: This firmware update does not incorporate any of the changes made in version 7.")
            Case "Standard V7"
                MsgBox("Version 7: As of January 30 2019, Version 7 has been avaiable as an optional update. The following updates have been made:" & vbNewLine &
                       "1. Fixed max fill volume error to account for current settings." & vbNewLine &
                       "2. Fixed dispense before auto refill issue when pump is empty." & vbNewLine &
                       "3. Added dispense amount auto recovery after dispense is complete.")
            Case "Standard V6"
                MsgBox("Version 6: Pump shipped between February 14 2018 to January 30 2019 shipped with version 6 as the default, See manual for list of changes.")
            Case "Standard V5"
                MsgBox("Version 5: Pump shipped prior to February 14 2018 shipped with version 5 as the default, Note version 5 was the origial production version of the software.")
            Case "ZP001"
            Case "ZP008"
                Send("EM=1", False, True)
                Send("PY=1", False, True)
            Case "ZP011", "CP0001"
                AuxForm.Show()
            Case "ZP021"
                ShowFirmwareNotes(21)
            Case "ZP022"
                ShowFirmwareNotes(22)
            Case "ZP025"
                ShowFirmwareNotes(25)
            Case "ZP026"
                ShowFirmwareNotes(26)
            Case "ZP027"
                ShowFirmwareNotes(27)
            Case "ZP028"
                ShowFirmwareNotes(28)
            Case "ZP029"
                ShowFirmwareNotes(29)
            Case "ZP031"
                ShowFirmwareNotes(31)
        End Select


        'Send Port Information - Set number of ports
        Send("PR P", False, True)

        ' Convert.ToInt32 rounds a Decimal half to even: 2.5 sends 2 and 3.5 sends 4.
        Send("VE=" & Convert.ToInt32(NumericUpDownMaxPort.Value), False, True)

        ProgramErrors = ProgramErrors & "Port count set to: " & NumericUpDownMaxPort.Value & vbNewLine

        'Send Port Information - Set number of refill cycles
        Send("PR P", False, True)

        Send("RR=" & refillCount, False, True)

        ProgramErrors = ProgramErrors & "Refill count set to: " & refillCount & vbNewLine

        'Send Port Information - Set number of save cycles
        Send("PR P", False, True)

        Send("ZS=" & saveCount, False, True)

        ProgramErrors = ProgramErrors & "Save count set to: " & saveCount & vbNewLine

        'Force port to be in a ready state
        Send("PR P", False, True)

        'Dont let the port get idle
        Send("LK = 1", False, True)

        Send("PR P", False, True)

        'System error reset - starts the first cycle
        Send("S", False, True)

        'Restart the cycle successful
        'needed for digital dispense to run properly on powerup
        Send("PR P", False, True)

        Send("S", False, True)

        'Unlock the unit to leave user settings
        Send("PR P", False, True)

        Send("EX 1", False, True)

        'Make sure refill and save counts got set
        Send("PR P", False, True)

        Send("PR RR", False, True)

        Send("PR ZS", False, True)

        'Make sure volume got set
        Send("PR VE", False, True)

        TabControl1.TabPages.Remove(TabPageZP018)
        TabControl1.TabPages.Remove(TabPageZP022)
        TabControl1.TabPages.Remove(TabPageZP024)
        TabControl1.TabPages.Remove(TabPageZP025)

    End Sub


    Private Sub EthernetConfigruationToolToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EthernetConfigruationToolToolStripMenuItem.Click
        ' Started by bare file name, so it is looked up from the working directory and the system
        ' path.
        System.Diagnostics.Process.Start("ConfigTool107.exe")
    End Sub

    ''' <summary>
    ''' Issues the read commands in the order listed, each passing the background-communications
    ''' checkbox state as its first argument. Returns 0 on every path.
    ''' </summary>
    Function Get_Info() As Integer
        Send("PR P", CheckBoxBackgroundCommunications.Checked, False)

        'Read device name
        Send("PR P", CheckBoxBackgroundCommunications.Checked, False)

        Send("PR VJ", CheckBoxBackgroundCommunications.Checked, False)

        'read debounce period
        Send("PR VB", CheckBoxBackgroundCommunications.Checked, False)

        'Read total volume
        Send("PR VE", CheckBoxBackgroundCommunications.Checked, False)

        'Read pump run

        Send("PR A9", CheckBoxBackgroundCommunications.Checked, False)

        'digital volume

        Send("PR DV", CheckBoxBackgroundCommunications.Checked, False)

        'read refillvolume
        Send("PR RV", CheckBoxBackgroundCommunications.Checked, False)

        'save volume
        Send("PR SV", CheckBoxBackgroundCommunications.Checked, False)

        'vent volume
        Send("PR VV", CheckBoxBackgroundCommunications.Checked, False)

        'analog volume
        Send("PR RA", CheckBoxBackgroundCommunications.Checked, False)

        'read vents, digital dispense start time
        Send("PR VT", CheckBoxBackgroundCommunications.Checked, False)

        'read digital dispense start time
        Send("PR DT", CheckBoxBackgroundCommunications.Checked, False)

        'redd start button configuration
        Send("PR SB", CheckBoxBackgroundCommunications.Checked, False)

        'read evacuate menu info
        Send("PR EV", CheckBoxBackgroundCommunications.Checked, False)

        'read evacuate menu info
        Send("PR ZV", CheckBoxBackgroundCommunications.Checked, False)

        'Back around to the programming menu
        Send("PR RP", CheckBoxBackgroundCommunications.Checked, False)

        'vent time
        Send("PR VP", CheckBoxBackgroundCommunications.Checked, False)

        'read evacuate time
        Send("PR EP", CheckBoxBackgroundCommunications.Checked, False)

        'read digital dispense time
        Send("PR DP", CheckBoxBackgroundCommunications.Checked, False)

        'read save time
        Send("PR ZP", CheckBoxBackgroundCommunications.Checked, False)


        'program first digital dispense digital propotional period
        Send("PR RD", CheckBoxBackgroundCommunications.Checked, False)

        'program digital digital dispense digital period
        Send("PR VD", CheckBoxBackgroundCommunications.Checked, False)

        'read 2 port digital dispense Digital propotional period
        Send("PR DD", CheckBoxBackgroundCommunications.Checked, False)

        'read evacuate digital period
        Send("PR ED", CheckBoxBackgroundCommunications.Checked, False)

        'read save digital period
        Send("PR ZD", CheckBoxBackgroundCommunications.Checked, False)

        'read digital dispense digital target time
        Send("PR SD", CheckBoxBackgroundCommunications.Checked, False)


        'Read HC
        Send("PR HC", CheckBoxBackgroundCommunications.Checked, False)


        'Read RC
        Send("PR RC", CheckBoxBackgroundCommunications.Checked, False)

        'Read ER
        Send("PR ER", CheckBoxBackgroundCommunications.Checked, False)



        'Read WA
        Send("PR WA", CheckBoxBackgroundCommunications.Checked, False)

        'Read AA
        Send("PR AA", CheckBoxBackgroundCommunications.Checked, False)

        'Next line read I1
        Send("PR I1", CheckBoxBackgroundCommunications.Checked, False)


        'Refill actual 
        Send("PR DR", CheckBoxBackgroundCommunications.Checked, False)

        'Read refill count actual
        Send("PR RR", CheckBoxBackgroundCommunications.Checked, False)


        'save actual
        Send("PR ZS", CheckBoxBackgroundCommunications.Checked, False)

        'Read analog refill threshold
        Send("PR ZA", CheckBoxBackgroundCommunications.Checked, False)

        'analog refill set
        Send("PR ZT", CheckBoxBackgroundCommunications.Checked, False)

        Return (0)
    End Function

    ''' <summary>
    ''' Once the terminal input gets focus, pressing the Enter key clicks ButtonTerminalSend1.
    ''' </summary>
    Private Sub ComboBoxTerminalInput1_Enter(sender As Object, e As EventArgs) Handles ComboBoxTerminalInput1.Enter
        AcceptButton = ButtonTerminalSend1
    End Sub
End Class
