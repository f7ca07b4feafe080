' Partial form code that turns control events into text commands for the connected pump through
' Send and keeps the form's Enter key and helper state in step with the control that has focus.
' Each group of numeric inputs makes its own action button the form's AcceptButton, and the
' dispense amount and speed boxes raise and clear dispenseEditing on Enter and Leave. Checkboxes,
' valve buttons and value boxes each send one command per change, and the step conversion box also
' stores Conversion, which the analog speed range label divides by. ShowFirmwareNotes maps a
' firmware number to a fixed note text, while a background worker restarts itself after each run
' to repeat the demo commands.
Partial Public Class MainWindow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Focusing the terminal input makes Enter press ButtonTerminalSend2.
    ''' </summary>
    Private Sub ComboBoxTerminalInput2_Enter(sender As Object, e As EventArgs) Handles ComboBoxTerminalInput2.Enter
        ' Setting AcceptButton makes the Enter key click ButtonTerminalSend2 for as long as no
        ' other Enter handler below reassigns it.
        Me.AcceptButton = ButtonTerminalSend2
    End Sub

    ''' <summary>
    ''' Focusing any of the eight refill or vent inputs makes Enter click ButtonRefill, so editing a
    ''' value and pressing Enter starts a refill.
    ''' </summary>
    Private Sub refill_Enter(sender As Object, e As EventArgs) Handles NumericUpDownVentPort.Enter, NumericUpDownRefillAmount.Enter, NumericUpDownVentSpeed.Enter, NumericUpDownRefillSpeed.Enter, NumericUpDownVentHold.Enter, NumericUpDownRefillPort.Enter, NumericUpDownRefillHold.Enter, NumericUpDownVentAmount.Enter
        Me.AcceptButton = ButtonRefill
    End Sub

    Private Sub Dispense_Enter(sender As Object, e As EventArgs) Handles NumericUpDownDispenseAmount.Enter, NumericUpDownDispenseSpeed.Enter, NumericUpDownDispenseHold.Enter, NumericUpDownDispensePort.Enter, NumericUpDownSuckBackPort.Enter, NumericUpDownSuckBackAmount.Enter, NumericUpDownSuckBackHold.Enter, NumericUpDownSuckBackSpeed.Enter
        ' Each input group below makes its own action button the AcceptButton, so the button that
        ' Enter clicks always follows the group last focused.
        Me.AcceptButton = ButtonDispense
        ' Only the amount and speed boxes raise dispenseEditing, and Dispense_Leave clears it for
        ' those same two boxes. The port, hold and suck back boxes change AcceptButton but leave
        ' the flag alone.
        If sender Is NumericUpDownDispenseAmount Or sender Is NumericUpDownDispenseSpeed Then
            dispenseEditing = True
        End If
    End Sub

    ''' <summary>
    ''' Focusing any empty input makes Enter click ButtonEmpty.
    ''' </summary>
    Private Sub Empty_Enter(sender As Object, e As EventArgs) Handles NumericUpDownEmptySpeed.Enter, NumericUpDownEmptyHold.Enter, NumericUpDownEmptyPort.Enter
        Me.AcceptButton = ButtonEmpty
    End Sub

    ''' <summary>
    ''' Focusing any zero input makes Enter click ButtonZero.
    ''' </summary>
    Private Sub Zero_Enter(sender As Object, e As EventArgs) Handles NumericUpDownZeroSpeed.Enter, NumericUpDownZeroHold.Enter, NumericUpDownZeroPort.Enter
        Me.AcceptButton = ButtonZero
    End Sub

    Private Sub TextBoxDeviceName_TextChanged(sender As Object, e As EventArgs) Handles TextBoxDeviceName.TextChanged
        ' Count and ElementAt treat the text as a character sequence. Because the caret is parked
        ' after the single character, the next keystroke lands at index 1, and keeping index 1
        ' makes typing replace the name. For example, "A" plus a typed "b" gives "Ab", which is
        ' cut to "b", then raised to "B", and then "B" is sent.
        If TextBoxDeviceName.Text.Count > 1 Then
            'Restrict input
            TextBoxDeviceName.Text = TextBoxDeviceName.Text.ElementAt(1)
            ' Assigning Text inside this handler raises TextChanged again. The nested call sees a
            ' single character and runs the rest of the handler for it, so the name is sent once.
            Exit Sub
        End If
        ' Raising the text to upper case also re-enters this handler, so only the nested call with
        ' the upper-case text reaches the send. A name that is already upper case passes through
        ' this check unchanged.
        If TextBoxDeviceName.Text <> UCase(TextBoxDeviceName.Text) Then
            TextBoxDeviceName.Text = UCase(TextBoxDeviceName.Text) ' Set it to UC
            Exit Sub
        End If
        ' Placing the caret at position 1 with nothing selected puts it after the single
        ' character, which is what lets the next keystroke land at index 1 for the trim above.
        TextBoxDeviceName.SelectionStart = 1 ' start at pos 1
        TextBoxDeviceName.SelectionLength = 0 ' select just that pos

        ' A "!" or an empty box is not sent. The box is reset to AddressPrefix instead, and that
        ' assignment runs this handler again with the prefix as the text.
        If TextBoxDeviceName.Text.Equals("!") Or TextBoxDeviceName.Text.Equals("") Then
            TextBoxDeviceName.Text = AddressPrefix
        Else
            ' The name is wrapped in double quotes inside the command, so for B the device
            ' receives DN "B".
            Send("DN """ & TextBoxDeviceName.Text & """", True, False)
        End If
    End Sub

    Private Sub CheckBoxZeroToFill_CheckedChanged(sender As CheckBox, e As EventArgs) Handles CheckBoxZeroToFill.CheckedChanged
        ' CheckedChanged fires on changes made from code as well as on clicks, so setting Checked
        ' programmatically also sends ZA. The ZP009 note text describes ZA=0 as zero to empty and
        ' ZA=1 as zero to fill.
        If sender.Checked = True Then
            Send("ZA=1", True, False)
        Else
            Send("ZA=0", True, False)
        End If
    End Sub

    Private Sub CheckBoxStopAtHardStop_CheckedChanged(sender As CheckBox, e As EventArgs) Handles CheckBoxStopAtHardStop.CheckedChanged
        ' As with ZA, every change of Checked, including one made from code, sends ZT=1 or ZT=0.
        If sender.Checked = True Then
            Send("ZT=1", True, False)
        Else
            Send("ZT=0", True, False)
        End If
    End Sub

    Private Sub NumericUpDownStepConversion_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownStepConversion.ValueChanged
        ' The value is stored and sent only while DisconnectToolStripMenuItem is visible. A change
        ' made while it is hidden leaves Conversion unchanged, and nothing is sent.
        If DisconnectToolStripMenuItem.Visible = True Then
            ' Conversion is stored before the send, so the analog speed range label, which divides
            ' by it, uses the new value on its next update.
            Conversion = NumericUpDownStepConversion.Value
            ' Unlike the fixed True passed by most handlers here, the second argument follows
            ' CheckBoxBackgroundCommunications, and Get_Info is called right after the send.
            Send("A9=" & NumericUpDownStepConversion.Value, CheckBoxBackgroundCommunications.Checked, False)
            Get_Info()
        End If
    End Sub

    Private Sub ValveChange(sender As Object, e As EventArgs) Handles ButtonOpenValve1.Click, ButtonOpenValve2.Click, ButtonOpenValve3.Click, ButtonOpenValve4.Click, ButtonOpenValve5.Click, ButtonOpenValve6.Click, ButtonCloseValve6.Click, ButtonCloseValve5.Click, ButtonCloseValve4.Click, ButtonCloseValve3.Click, ButtonCloseValve2.Click, ButtonCloseValve1.Click, ButtonCK1.Click, ButtonOpenValve3Only.Click, ButtonCK0.Click, ButtonOpenValve2Only.Click, ButtonEM3.Click, ButtonOpenValve1Only.Click, ButtonPY1.Click, ButtonEM2.Click, ButtonEM1.Click, ButtonPY0.Click, ButtonOpenValve6Only.Click, ButtonOpenValve5Only.Click, ButtonOpenValve4Only.Click, ButtonEM0.Click, ButtonCloseValve.Click, ButtonBD11.Click, ButtonBD38.Click, ButtonBD96.Click, ButtonBD19.Click, ButtonBD48.Click
        ' The command text is the clicked button's Tag, late-bound through Object, so the buttons
        ' share one handler. A new valve or setting button needs its Tag set to the command and
        ' must be added to this Handles list.
        Send(sender.Tag, True, False)
    End Sub

    Private Sub ButtonPDF_Click(sender As Object, e As EventArgs) Handles ButtonPDF.Click
        ' The relative file name resolves against the current working directory and opens in the
        ' shell's associated viewer. If the file is not found there, the error is shown.
        Try
            Process.Start("pem050_manual_v205.pdf")
        Catch ex As Exception
            ' Inside the Catch, Err holds the caught exception, so Err.Description is the same
            ' text as the exception's message.
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub ButtonStartConstRun_Click(sender As Object, e As EventArgs) Handles ButtonStartConstRun.Click
        ' The button toggles on _coValue without changing it itself, so what it does next depends
        ' on whatever value the field holds when it is clicked.
        If _coValue = 1 Then
            ' When _coValue is 1, CO, RI and DI are set to 0 and then QT=1 and SL 0 are sent. The
            ' ZP025 note text names QT=1 as the stop actions command that returns the pump to
            ' idle. Any other _coValue only sends CO=1.
            Send("CO=0", True, False)
            Send("RI=0", True, False)
            Send("DI=0", True, False)
            Send("QT=1", True, False)
            Send("SL 0", True, False)
        Else
            Send("CO=1", True, False)
        End If

    End Sub


    Private Sub CheckBoxShowErrosToolTip_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxShowErrosToolTip.CheckedChanged
        ' The two tooltips are switched together, so the checkbox turns both the warning and the
        ' error tips on or off at once.
        If CheckBoxShowErrosToolTip.Checked = True Then
            ToolTipWarning.Active = True
            ToolTipError.Active = True
        Else
            ToolTipWarning.Active = False
            ToolTipError.Active = False
        End If
    End Sub

    ''' <summary>
    ''' Ten amount and speed inputs get the same DecimalPlaces and Increment, while the hold and
    ''' port inputs are left alone. For example, resolution(2, 0.01) makes each arrow click step by
    ''' 0.01 and show two decimals.
    ''' </summary>
    Private Sub resolution(Decimals As Integer, increment As Decimal)
        NumericUpDownRefillAmount.DecimalPlaces = Decimals
        NumericUpDownVentAmount.DecimalPlaces = Decimals
        NumericUpDownDispenseAmount.DecimalPlaces = Decimals
        NumericUpDownSuckBackAmount.DecimalPlaces = Decimals
        NumericUpDownRefillSpeed.DecimalPlaces = Decimals
        NumericUpDownVentSpeed.DecimalPlaces = Decimals
        NumericUpDownDispenseSpeed.DecimalPlaces = Decimals
        NumericUpDownSuckBackSpeed.DecimalPlaces = Decimals
        NumericUpDownEmptySpeed.DecimalPlaces = Decimals
        NumericUpDownZeroSpeed.DecimalPlaces = Decimals

        NumericUpDownRefillAmount.Increment = increment
        NumericUpDownVentAmount.Increment = increment
        NumericUpDownDispenseAmount.Increment = increment
        NumericUpDownSuckBackAmount.Increment = increment
        NumericUpDownRefillSpeed.Increment = increment
        NumericUpDownVentSpeed.Increment = increment
        NumericUpDownDispenseSpeed.Increment = increment
        NumericUpDownSuckBackSpeed.Increment = increment
        NumericUpDownEmptySpeed.Increment = increment
        NumericUpDownZeroSpeed.Increment = increment
    End Sub

    Private Sub ButtonProgramLog_Click(sender As Object, e As EventArgs) Handles ButtonProgramLog.Click
        ' An empty ProgramErrors shows nothing, so the button has no visible effect until some
        ' text has been added to it.
        If ProgramErrors <> "" Then
            MsgBox(ProgramErrors, , "Program Log")
        End If
    End Sub

    Private Sub BackgroundWorkerDemo_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerDemo.DoWork
        ' DoWork runs on a worker thread and reads CheckBoxDemo once per cycle. Unchecking the box
        ' stops the three sends from the next cycle on, but the loop keeps running.
        If CheckBoxDemo.Checked Then
            Send("RI=1", CheckBoxBackgroundCommunications.Checked, False)
            Send("DT=10000", CheckBoxBackgroundCommunications.Checked, False)
            Send("DI=1", CheckBoxBackgroundCommunications.Checked, False)
        End If
        ' Each cycle waits 60000 ms, which is 60 seconds, after its sends, so one cycle lasts
        ' about a minute plus the time the sends take.
        System.Threading.Thread.Sleep(60000)
    End Sub

    Private Sub BackgroundWorkerDemo_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerDemo.RunWorkerCompleted
        ' Restarting in RunWorkerCompleted makes the worker repeat without end once it has been
        ' started. Calling RunWorkerAsync works here because by this point the worker is no longer
        ' busy.
        BackgroundWorkerDemo.RunWorkerAsync()
    End Sub

    Private Sub Dispense_Leave(sender As Object, e As EventArgs) Handles NumericUpDownDispenseAmount.Leave, NumericUpDownDispenseSpeed.Leave
        ' This clears the flag that Dispense_Enter raises for the same two boxes.
        dispenseEditing = False
    End Sub

    Private Sub ButtonFirmwareNotes_Click(sender As Object, e As EventArgs) Handles ButtonFirmwareNotes.Click
        ' The value in _firmwareVersion is passed unchanged, and the returned status is ignored,
        ' so an unknown version simply shows nothing.
        ShowFirmwareNotes(_firmwareVersion)
    End Sub

    ''' <summary>
    ''' Returns 0 after showing the note for a known version, and 1 without showing any message box
    ''' for an unknown one. Version 0 picks its note by _standardFirmwareVersion. For example,
    ''' version 0 with a standard version of 6 shows the version 6 text and returns 0, while version
    ''' 3 returns 1.
    ''' </summary>
    Public Function ShowFirmwareNotes(version As Integer) As Integer
        Dim ErrorHappened As Integer = 0
        ' ErrorMsg holds the note text itself, built up line by line with vbCrLf.
        Dim ErrorMsg As String = ""
        Select Case version
            Case 0

                ' A standard version other than 5, 6 or 7 has no entry either, as an unknown version.
                Select Case _standardFirmwareVersion
                    Case 5
                        ErrorMsg = "Standard Firmware See Manual:" & vbCrLf
                        ErrorMsg = ErrorMsg & vbCrLf
                        ErrorMsg = ErrorMsg & "Version 5: Original release: Pump shipped prior to " & vbCrLf
                        ErrorMsg = ErrorMsg & "           February 14 2018 shipped with version 5 " & vbCrLf
                        ErrorMsg = ErrorMsg & "           as the default, " & vbCrLf
                    Case 6
                        ErrorMsg = "Standard Firmware See Manual:" & vbCrLf
                        ErrorMsg = ErrorMsg & vbCrLf
                        ErrorMsg = ErrorMsg & "Version 6: Pump shipped after February 14 2018 " & vbCrLf
                        ErrorMsg = ErrorMsg & "           shipped with version 6 as the default, " & vbCrLf
                        ErrorMsg = ErrorMsg & "           See manual for list of changes." & vbCrLf
                    Case 7
                        ErrorMsg = "Standard Firmware See Manual:" & vbCrLf
                        ErrorMsg = ErrorMsg & vbCrLf
                        ErrorMsg = ErrorMsg & "Version 7: As of January 30 2019, Version 7 has " & vbCrLf
                        ErrorMsg = ErrorMsg & "           been available as an optional update. " & vbCrLf
                        ErrorMsg = ErrorMsg & "           The following updates have been made " & vbCrLf
                        ErrorMsg = ErrorMsg & "             1. Fixed max fill volume error to " & vbCrLf
                        ErrorMsg = ErrorMsg & "                account for current settings. " & vbCrLf
                        ErrorMsg = ErrorMsg & "             2. Fixed dispense before auto refill " & vbCrLf
                        ErrorMsg = ErrorMsg & "                issue when pump is empty " & vbCrLf
                        ErrorMsg = ErrorMsg & "             3. Added dispense amount auto recovery " & vbCrLf
                        ErrorMsg = ErrorMsg & "                after dispense is complete."
                    Case Else
                        ' This early return skips the MsgBox at the end, so the "No Notes
                        ' Available" text assigned here is not displayed.
                        ErrorHappened = 1
                        ErrorMsg = "No Notes Available"
                        Return ErrorHappened

                End Select
            ' Each numbered case below only builds text and then falls through to the shared
            ' MsgBox. Numbers with no case, such as 2, 3, 8 and 10, reach Case Else.
            Case 1
                ErrorMsg = "Firmware ZP001:" & vbCrLf
                ErrorMsg = ErrorMsg & vbCrLf
                ErrorMsg = ErrorMsg & "This firmware contains all functions from standard " & vbCrLf
                ErrorMsg = ErrorMsg & "firmware Version 5 plus a digital interface to start " & vbCrLf
                ErrorMsg = ErrorMsg & "dispense predefined in interface (separate interface " & vbCrLf
                ErrorMsg = ErrorMsg & "available upon request)" & vbCrLf
                ErrorMsg = ErrorMsg & vbCrLf
                ErrorMsg = ErrorMsg & "  Digital port one (NPN): " & vbCrLf
                ErrorMsg = ErrorMsg & "    Input to start dispense from port 2  " & vbCrLf
                ErrorMsg = ErrorMsg & " " & vbCrLf
                ErrorMsg = ErrorMsg & "  Digital port 2 (NPN): " & vbCrLf
                ErrorMsg = ErrorMsg & "    Output dispense in process signal. "
            Case 4
                ErrorMsg = "Firmware ZP004" & vbCrLf
                ErrorMsg = ErrorMsg & vbCrLf
                ErrorMsg = ErrorMsg & "Feedback drip system: Use analyzer feedback to very " & vbCrLf
                ErrorMsg = ErrorMsg & "flow rate of drip. Constant slow operation; with a " & vbCrLf
                ErrorMsg = ErrorMsg & "fast refill. " & vbCrLf
                ErrorMsg = ErrorMsg & vbCrLf
                ErrorMsg = ErrorMsg & "Uses Analog input for feedback system. With a digital " & vbCrLf
                ErrorMsg = ErrorMsg & "enable input and digtiatl output indicating the pump " & vbCrLf
                ErrorMsg = ErrorMsg & "is operational."
            Case 5
                ErrorMsg = "Firmware ZP005: " & vbCrLf
                ErrorMsg = ErrorMsg & vbCrLf
                ErrorMsg = ErrorMsg & "Firmware for demo setup at trade show:  Have pump " & vbCrLf
                ErrorMsg = ErrorMsg & "perform a predefined dispense routine for use in " & vbCrLf
                ErrorMsg = ErrorMsg & "demonstrations. "
            Case 6
                ErrorMsg = "Firmware ZP006:" & vbCrLf
                ErrorMsg = ErrorMsg & vbCrLf
                ErrorMsg = ErrorMsg & "Firmware used for 3 port pump dispense out of two " & vbCrLf
                ErrorMsg = ErrorMsg & "ports. When signal is received pump will refill " & vbCrLf
                ErrorMsg = ErrorMsg & "specified amount, then dispense out of port 2 if " & vbCrLf
                ErrorMsg = ErrorMsg & "signal 1 is received and dispense out of port 3 " & vbCrLf
                ErrorMsg = ErrorMsg & "if signal 2 is received. Additional information " & vbCrLf
                ErrorMsg = ErrorMsg & "in logic flow chart. Requires separate interface " & vbCrLf
                ErrorMsg = ErrorMsg & "available upon request"
            Case 7
                ErrorMsg = "Firmware ZP007:" & vbCrLf
                ErrorMsg = ErrorMsg & vbCrLf
                ErrorMsg = ErrorMsg & "For constant slow operation application. " & vbCrLf
                ErrorMsg = ErrorMsg & "Reduced motor current."
            Case 9
                ErrorMsg = "Firmware ZP009: " & vbCrLf
                ErrorMsg = ErrorMsg & vbCrLf
                ErrorMsg = ErrorMsg & "Modified Version based upon firmware version 6" & vbCrLf
                ErrorMsg = ErrorMsg & "  * Set zero to fill as a default for your program (Variable ZA, " & vbCrLf
                ErrorMsg = ErrorMsg & "    value of 0 is 'Zero To empty', a value of 1 is 'Zero To fill') " & vbCrLf
                ErrorMsg = ErrorMsg & "  * The default digital signals as requested. 'S12=11,1,1', and " & vbCrLf
                ErrorMsg = ErrorMsg & "    'S11=19,1,1'" & vbCrLf
                ErrorMsg = ErrorMsg & "  * The pump skips the zero routine at startup. " & vbCrLf
                ErrorMsg = ErrorMsg & "  * Set the default run current to 50 and the default hold current " & vbCrLf
                ErrorMsg = ErrorMsg & "    to 0. (Just so that there was plenty of head room. You shouldn’t " & vbCrLf
                ErrorMsg = ErrorMsg & "    have any issues with overheating at 50%)"
            Case 11
                ErrorMsg = "Unique IP Address assignment" & vbCrLf
                ErrorMsg = ErrorMsg & vbCrLf
                ErrorMsg = ErrorMsg & "  Fixed IP Address: yes" & vbCrLf
                ErrorMsg = ErrorMsg & "  Device IP Address:  192.168.2.3:23" & vbCrLf
                ErrorMsg = ErrorMsg & "  Subnet Mask:  255.255.255.0" & vbCrLf
                ErrorMsg = ErrorMsg & "  Gateway: 192.168.2.1" & vbCrLf
                ErrorMsg = ErrorMsg & "  DNS Server:  192.168.2.1" & vbCrLf
                ErrorMsg = ErrorMsg & "  Select Case Operation mode For Device: TCP Server" & vbCrLf
                ErrorMsg = ErrorMsg & "  Remote IP Host Name:  192.168.11.200:5000"
            Case 12
                ErrorMsg = "Use one of the Digital outputs as a dispense indicator"
            Case 13
                ErrorMsg = "Pump operation with minimal delay. Removed anything that could " & vbCrLf
                ErrorMsg = ErrorMsg & "slow down operation." & vbCrLf
                ErrorMsg = ErrorMsg & "  * Removed Vent, and Back lash features." & vbCrLf
                ErrorMsg = ErrorMsg & "  * Removed Error logging, valve notifications, and reorganized " & vbCrLf
                ErrorMsg = ErrorMsg & "    main loop" & vbCrLf
                ErrorMsg = ErrorMsg & "  * Removed destination redundancy. (asking the motor to hit the " & vbCrLf
                ErrorMsg = ErrorMsg & "    final position multiple times)"
            Case 14
                ErrorMsg = "Set dispense volume with analog input 0-10 VDC = 0-50 ml" & vbCrLf
                ErrorMsg = ErrorMsg & "Start dispense with digital signal High" & vbCrLf
                ErrorMsg = ErrorMsg & "Show Action in process with digital output High"
            Case 16
                ErrorMsg = "Trade Show demo:" & vbCrLf
                ErrorMsg = ErrorMsg & "4 port pump with specified operational pattern. If CO=1 (default)" & vbCrLf
                ErrorMsg = ErrorMsg & "Refill Port 1, 25 mL" & vbCrLf
                ErrorMsg = ErrorMsg & "Refill Port 2, 50 ml (total)" & vbCrLf
                ErrorMsg = ErrorMsg & "Dispense port 3, 15 ml" & vbCrLf
                ErrorMsg = ErrorMsg & "Dispense port 4, 35 ml"
            Case 17
                ErrorMsg = "Set Dispense start with digital input" & vbCrLf
                ErrorMsg = ErrorMsg & "Retain Dispense Amount After dispense" & vbCrLf
                ErrorMsg = ErrorMsg & "Auto Refill After Dispense" & vbCrLf
                ErrorMsg = ErrorMsg & "Optimized for Fast operation"
            Case 18
                ErrorMsg = "Disable port 2 and force it to be open all the time. " & vbCrLf
                ErrorMsg = ErrorMsg & "Use digital output to indicate to tool when to actuate external valve. "
            Case 19
                ErrorMsg = "Analog signal mean volume as 0 to 50, 4-20 configuration" & vbCrLf
                ErrorMsg = ErrorMsg & "digital 1 = output motor moving signal, ground = true" & vbCrLf
                ErrorMsg = ErrorMsg & "digital 2 = input, to start dispense, 24 VDC - true "
            Case 20
                ErrorMsg = "Digital input" & vbCrLf
                ErrorMsg = ErrorMsg & "Set Dispense start with digital input" & vbCrLf
                ErrorMsg = ErrorMsg & "Retain Dispense Amount After dispense" & vbCrLf
                ErrorMsg = ErrorMsg & "Auto Refill After Dispense"
            Case 21
                ErrorMsg = "Digital input 1 (Pin 5) is defined as an interlock. Power 5-24 VDC is required on this pin to complete the interlock.  "
            Case 22
                ErrorMsg = "This software has the following changes made from the ELDETEC standard version 6:" & vbCrLf
                ' vbTab after each bullet character puts a tab stop between the bullet and its
                ' text in the message box.
                ErrorMsg = ErrorMsg & "•" & vbTab & "If the ground signal is sent to digital input 1 then the pump will start dispense sequence " & vbCrLf
                ErrorMsg = ErrorMsg & "•" & vbTab & "The pump will continue to dispense till either the digital signal stops or the pump is empty. " & vbCrLf
                ErrorMsg = ErrorMsg & "•" & vbTab & "The speed of the pump is defined by the analog input 0-10 VDC. " & vbCrLf
                ErrorMsg = ErrorMsg & "•" & vbTab & "The pump will auto refill after each dispense assuming the pump’s internal volume is less than the refill volume" & vbCrLf
                ErrorMsg = ErrorMsg & "•" & vbTab & "I set this pump to zero to fill, so the very first fill after startup will be overfilled to the upper hard stop. " & vbCrLf
                ErrorMsg = ErrorMsg & "  * Defaults configured: VP=3, DP=1, RP=2"
            Case 25
                ErrorMsg = "This software has the following changes made from ELDETEC standard version 7:" & vbCrLf
                ErrorMsg = ErrorMsg & "• Added patterned dispense to an advanced settings tab on the interface called 'ZP025'" & vbCrLf
                ErrorMsg = ErrorMsg & "• There are 5 dispenses you can define, " & vbCrLf
                ErrorMsg = ErrorMsg & "  o Z1 = Dispense amount for first step,       " & vbCrLf
                ErrorMsg = ErrorMsg & "      Z6 = Dispense Speed for first step" & vbCrLf
                ErrorMsg = ErrorMsg & "  o Z2 = Dispense amount for second step,      " & vbCrLf
                ErrorMsg = ErrorMsg & "      Z7 = Dispense Speed for second step" & vbCrLf
                ErrorMsg = ErrorMsg & "  o Z3 = Dispense amount for third step,       " & vbCrLf
                ErrorMsg = ErrorMsg & "      Z8 = Dispense Speed for third step" & vbCrLf
                ErrorMsg = ErrorMsg & "  o Z4 = Dispense amount for fourth step,      " & vbCrLf
                ErrorMsg = ErrorMsg & "      Z9 = Dispense Speed for fourth step" & vbCrLf
                ErrorMsg = ErrorMsg & "  o Z5 = Dispense amount for fifth step,       " & vbCrLf
                ErrorMsg = ErrorMsg & "      Z0 = Dispense Speed for fifth step" & vbCrLf
                ErrorMsg = ErrorMsg & "• To bypass a given step set a dispense amount to zero and dispense speed to zero. " & vbCrLf
                ' A trailing & continues the expression on the next line, so these four source
                ' lines produce a single bullet that ends with one vbCrLf.
                ErrorMsg = ErrorMsg & "• Don’t set a zero dispense speed unless the dispense amount is also zero. " &
                                      "If dispense amount is greater than zero and dispense " &
                                      "speed is set to zero then this will cause the firmware to lock up. " &
                                      "If this scenario is set executed then use the stop actions command " &
                                      "'QT=1' to return to idle status. " & vbCrLf
                ErrorMsg = ErrorMsg & "• The full patterned dispense needs to occur in one stroke. " &
                                      "If current pump volume is less than amount required then pump " &
                                      "will auto refill before dispense starts. Recommended to fill pump " &
                                      "before starting dispense if you want to control start time of dispense. " & vbCrLf
                ErrorMsg = ErrorMsg & "  o Note: if dispense volume is greater than dispense amount then dispense will not start. (refill will still occur)" & vbCrLf
                ErrorMsg = ErrorMsg & "• To start a patterned dispense use command 'DM=1'" & vbCrLf
                ErrorMsg = ErrorMsg & "• To have settings keep through power cycles set desired values then save " &
                                      "settings before power cycling" & vbCrLf
                ErrorMsg = ErrorMsg & "• Note: pump internal logging is disabled in this firmware version" & vbCrLf
                ErrorMsg = ErrorMsg & "• Note: with each patterned dispense an overshoot error will occur. " &
                                      "expected to follow this pattern: " & vbCrLf
                ErrorMsg = ErrorMsg & "  o [Dispense Overshoot or Error]  = 0.0063 * [Dispense Speed]   " & "{units in ml}" & vbCrLf
            Case 26
                ErrorMsg = "Auto refill with dispense amount such that pump always ends on zero"
            Case 27
                ' These later cases build the whole text in one concatenated expression that
                ' starts with a blank line, instead of appending line by line.
                ErrorMsg = vbCrLf &
                           "ZP027 – demo program. " & vbCrLf &
                           "The pump will have the following operational sequence:" & vbCrLf &
                           "•" & vbTab & "Refill pump to Refill amount default set to 4100 steps (port 1)" & vbCrLf &
                           "•" & vbTab & "Vent pump to vent amount default set to 200 steps (port 2)" & vbCrLf &
                           "•" & vbTab & "Dispense pump to refill amount default set to 4100 steps (port 4)" & vbCrLf &
                           "•" & vbTab & "Suck back suck back amount default set to 5000 steps (port 4)" & vbCrLf &
                           "•" & vbTab & "Refill pump to Refill amount default set to 4100 steps (port 1)" & vbCrLf &
                           "•" & vbTab & "Vent pump to vent amount default set to 200 steps (port 2)" & vbCrLf &
                           "•" & vbTab & "Dispense pump to refill amount default set to 4100 steps (port 3)" & vbCrLf &
                           "•" & vbTab & "Suck back suck back amount default set to 5000 steps (port 3)" & vbCrLf &
                           "•" & vbTab & "Repeat" & vbCrLf &
                           vbCrLf &
                           "All parameters can be adjusted in the interface to make the pump behave " & vbCrLf &
                           "differently. If parameters are changed you will need to save settings " & vbCrLf &
                           "before powering off the device so the settings will stay when power " & vbCrLf &
                           "it turned off. " & vbCrLf
            Case 28
                ErrorMsg = vbCrLf &
                           "ZP028 – Constant run with digital input " & vbCrLf &
                           "When digital input 1 is pulled low. Then the pump will start pumping " & vbCrLf &
                           "until the digital signal is no longer pulled low. then the pumping " & vbCrLf &
                           "will stop and the pump will refill in preperation for the next dispense. " & vbCrLf
            Case 29
                ErrorMsg = vbCrLf &
                           "ZP029 – Digital operation with analog set " & vbCrLf &
                           "When digital input 1 is pulled high the pump will do a dispense for" & vbCrLf &
                           "the volume indicated by a 4-20 mA input signal that is sacled to mean" & vbCrLf &
                           "0-150ml.  " & vbCrLf
            Case 31
                ErrorMsg = vbCrLf &
                           "ZP031 – Version 6 of ELDETEC standard software except removed sensor feedback.  " & vbCrLf
            Case Else
                ' This is the same early return with 1 as the standard-version branch, so no
                ' message box appears here either.
                ErrorHappened = 1
                ErrorMsg = "No Notes Available"
                Return ErrorHappened

        End Select

        ' The box is reached only from the cases that assigned a note, with ErrorHappened still 0.
        MsgBox(ErrorMsg)

        Return ErrorHappened
    End Function

    Private Sub NumericUpDownAnalogSpeedMultiplier_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownAnalogSpeedMultiplier.ValueChanged
        ' IM is sent before the sign check, so a multiplier of 0 is sent too, and only the label
        ' text changes for it.
        Send("IM=" & NumericUpDownAnalogSpeedMultiplier.Value, True, False)
        ' The range runs from 1 to 1023 times the multiplier, divided by Conversion, so Conversion
        ' must be nonzero here. For example, a multiplier of 2 with Conversion 100 gives 0.02 and
        ' 20.46, shown as "00.020 - 20.46".
        Dim min As Decimal = NumericUpDownAnalogSpeedMultiplier.Value * 1 / Conversion
        Dim max As Decimal = NumericUpDownAnalogSpeedMultiplier.Value * 1023 / Conversion
        If NumericUpDownAnalogSpeedMultiplier.Value > 0 Then
            ' The two ends use different formats: the minimum gets three decimals and the maximum
            ' two, and both are padded to at least two integer digits.
            LabelAnalogSpeedRange.Text = min.ToString("00.000") & " - " & max.ToString("00.00")
        Else
            LabelAnalogSpeedRange.Text = "Use interface to set speed."
        End If

    End Sub

    ''' <summary>
    ''' PS pauses the current run, and ButtonResume's RS continues it. Neither checks the pump state
    ''' first.
    ''' </summary>
    Private Sub ButtonPause_Click(sender As Object, e As EventArgs) Handles ButtonPause.Click
        Send("PS", True, False)
    End Sub

    Private Sub ButtonResume_Click(sender As Object, e As EventArgs) Handles ButtonResume.Click
        Send("RS", True, False)
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The component container is disposed only on an explicit Dispose and not during
            ' finalization, and the Finally block ensures the base form is disposed even if that
            ' throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
