Imports System.IO
Imports System.Text.RegularExpressions

''' <summary>
''' The queue, the exchange and what the window makes of the replies, against a pump played by
''' the test on 127.0.0.1.
''' </summary>
Public Class ExchangeTests
    ''' <summary>
    ''' True when expected appears as one unbroken run somewhere in commands; e.g. commands {A,B,C}
    ''' and expected {B,C} try i = 0 and 1 and match at i = 1; if expected is longer than commands
    ''' the upper bound is negative, the loop never runs and the result is False.
    ''' </summary>
    Private Shared Function Follows(commands As List(Of String), ParamArray expected As String()) As Boolean
        For i = 0 To commands.Count - expected.Length
            If commands.Skip(i).Take(expected.Length).SequenceEqual(expected) Then Return True
        Next
        Return False
    End Function

    ''' <summary>The terminal's text with line ends as LF alone (Mono's RichTextBox keeps CR LF).</summary>
    Private Shared Function Terminal(form As PEM_Interface.MainWindow) As String
        Return form.RichTextBoxTerminalLog.Text.Replace(vbCr, "")
    End Function

    <Fact>
    Public Sub ButtonsReachThePumpInOrderAndShowInTheTerminal()
        Ui.Run(Sub()
                   Dim pump As New TestPump()
                   Dim form = Ui.Connect(pump)
                   form.NumericUpDownDispenseAmount.Value = 2
                   form.ButtonDispense.PerformClick()
                   form.ButtonStopActions.PerformClick()
                   ' Commands() leaves out PR reads, so background polling between the clicks
                   ' cannot break the run; DT=1626 is the amount 2 times Conversion 813.
                   Assert.True(Ui.WaitFor(Function() Follows(pump.Commands(), "DT=1626", "DI=1", "QT=1", "SL 0")))
                   ' Each echoed line lands on its own terminal line, so DI=1 and QT=1 must appear
                   ' back to back.
                   Assert.True(Ui.WaitFor(Function() Terminal(form).Contains("DI=1" & vbLf & "QT=1" & vbLf)))
                   Assert.Equal("Pump Available", form.LabelPumpAvailable.Text)
                   Ui.Close(form)
               End Sub)
    End Sub

    <Fact>
    Public Sub TerminalCommandShowsItsReplyPlainOrAsLogLine()
        Ui.Run(Sub()
                   Dim pump As New TestPump()
                   ' TestPump matches answers only on the exact command text, and the terminal
                   ' expectation below shows the typed "pr zz" goes out as "PR ZZ".
                   pump.Answers("PR ZZ") = "7"
                   Dim form = Ui.Connect(pump)
                   form.TabControl1.SelectedTab = form.TabPageTerminal
                   form.ComboBoxTerminalInput1.Text = "pr zz"
                   form.ButtonTerminalSend1.PerformClick()
                   ' The history keeps the text as typed, lower case, at index 0.
                   Assert.Equal("pr zz", form.ComboBoxTerminalInput1.Items(0))
                   Assert.True(Ui.WaitFor(Function() Terminal(form).Contains("PR ZZ" & vbLf & "7" & vbLf)))
                   Assert.Equal("PR ZZ", form.LabelDataSent.Text)
                   Assert.Equal("7", form.LabelDataReceived.Text)
                   form.CheckBoxLogMode.Checked = True
                   form.ButtonTerminalSend1.PerformClick()
                   ' In log mode the whole exchange is one line: an h:m:s time, the command sent,
                   ' then the full response with echo and answer joined ("PR ZZ" + "7").
                   Assert.True(Ui.WaitFor(Function() Regex.IsMatch(Terminal(form), "\n\d+:\d+:\d+ PR ZZ PR ZZ7\n")))
                   Ui.Close(form)
               End Sub)
    End Sub

    <Fact>
    Public Sub PartyModeAndChecksumFrameTheLine()
        Ui.Run(Sub()
                   Dim pump As New TestPump()
                   Dim form = Ui.Connect(pump)
                   ' With programming mode on, no background reads go out (see
                   ' ProgrammingModeStopsBackgroundReads), and the framed refill line ends with
                   ' LF, unlike the CR-ended reads seen elsewhere.
                   form.CheckBoxProgrammingMode.Checked = True
                   form.Party1ToolStripMenuItem.PerformClick()
                   form.Checksum1ToolStripMenuItem.PerformClick()
                   form.ButtonRefill.PerformClick()
                   ' "!RI=1": 33+82+73+61+49 = 298 wraps to 42; 256-42 = 214, ended by LF.
                   Assert.True(Ui.WaitFor(Function() pump.Lines.Contains("!RI=1" & ChrW(214) & vbLf)))
                   Ui.Close(form)
               End Sub)
    End Sub

    <Fact>
    Public Sub ReadRepliesFillTheFieldsByKind()
        Ui.Run(Sub()
                   Dim pump As New TestPump()
                   pump.Answers("PR DT") = "1626"
                   pump.Answers("PR DV") = "813000"
                   pump.Answers("PR DP") = "2"
                   pump.Answers("PR ZA") = "1"
                   pump.Answers("PR AR") = "12"
                   pump.Answers("PR RR") = "5"
                   Dim form = Ui.Connect(pump)
                   form.TabControl1.SelectedTab = form.TabPageTerminal
                   ' The values in Answers reach the fields only through replies to reads; sending
                   ' PR AR from the terminal gets the exchange going.
                   form.ComboBoxTerminalInput1.Text = "PR AR"
                   form.ButtonTerminalSend1.PerformClick()
                   ' An amount is the pump's steps divided by Conversion (813), a port as is, and a
                   ' value past the field's Maximum is held at it.
                   Assert.True(Ui.WaitFor(Function() form.NumericUpDownDispenseAmount.Value = 2))
                   ' DV's 813000 is past the speed field's Maximum, so the field must sit at
                   ' Maximum rather than throw.
                   Assert.True(Ui.WaitFor(Function() form.NumericUpDownDispenseSpeed.Value = form.NumericUpDownDispenseSpeed.Maximum))
                   Assert.True(Ui.WaitFor(Function() form.NumericUpDownDispensePort.Value = 2))
                   Assert.True(Ui.WaitFor(Function() form.CheckBoxZeroToFill.Checked))
                   Assert.True(Ui.WaitFor(Function() form.LabelAmountRemaining.Text = "12"))
                   ' RR's reply is shown with the "Refills: " prefix, unlike AR's bare number
                   ' above.
                   Assert.True(Ui.WaitFor(Function() form.LabelRefills.Text = "Refills: 5"))
                   Ui.Close(form)
               End Sub)
    End Sub

    <Fact>
    Public Sub DispenseFieldsAreNotOverwrittenWhileEdited()
        Ui.Run(Sub()
                   Dim pump As New TestPump()
                   pump.Answers("PR DT") = "1626"
                   Dim form = Ui.Connect(pump)
                   ' 1626 steps / 813 = 2.
                   Assert.True(Ui.WaitFor(Function() form.NumericUpDownDispenseAmount.Value = 2))
                   ' Focusing the amount field is what marks it as being edited.
                   form.ActiveControl = form.NumericUpDownDispenseAmount
                   pump.Answers("PR DT") = "4065"
                   Dim seen = pump.Lines.Where(Function(l) l.StartsWith("PR DT")).Count()
                   ' The pump writes each reply before reading further, so seeing two new PR DT
                   ' lines means at least the first got 4065 back while the field had focus.
                   Assert.True(Ui.WaitFor(Function() pump.Lines.Where(Function(l) l.StartsWith("PR DT")).Count() >= seen + 2))
                   Assert.Equal(2D, form.NumericUpDownDispenseAmount.Value)
                   form.ActiveControl = form.NumericUpDownRefillAmount
                   ' Once focus moves away the pending 4065 is applied: 4065 / 813 = 5.
                   Assert.True(Ui.WaitFor(Function() form.NumericUpDownDispenseAmount.Value = 5))
                   Ui.Close(form)
               End Sub)
    End Sub

    <Fact>
    Public Sub AReadQueuedBeforeAWriteDoesNotPutTheOldValueBack()
        Ui.Run(Sub()
                   Dim pump As New TestPump()
                   pump.Answers("PR VE") = "4"
                   pump.Answers("PR DP") = "2"
                   Dim form = Ui.Connect(pump)
                   Assert.True(Ui.WaitFor(Function() form.NumericUpDownDispensePort.Value = 2))
                   ' Get_Info queues reads, PR DP among them, ahead of the write made on the next
                   ' line.
                   form.Get_Info()
                   form.NumericUpDownDispensePort.Value = 3
                   ' Once DP=3 has gone out, the PR DP queued before it has been answered; the
                   ' next read goes out only when nothing else is waiting.
                   Assert.True(Ui.WaitFor(Function() pump.Commands().Contains("DP=3")))
                   ' Taken after DP=3 was seen, so a later PR line shows reads have resumed and
                   ' the stale PR DP reply has already been handled.
                   Dim seen = pump.Lines.Count
                   Assert.True(Ui.WaitFor(Function() pump.Lines.Skip(seen).Any(Function(l) l.StartsWith("PR "))))
                   Assert.Equal(3D, form.NumericUpDownDispensePort.Value)
                   ' No later DP= write put the old 2 back on the pump.
                   Assert.Equal("DP=3", pump.Commands().Last(Function(c) c.StartsWith("DP=")))
                   Ui.Close(form)
               End Sub)
    End Sub

    <Fact>
    Public Sub PauseHoldsTheQueue()
        Ui.Run(Sub()
                   Dim pump As New TestPump()
                   Dim form = Ui.Connect(pump)
                   form.CheckBoxPauseBackgroundCom.Checked = True
                   ' A condition that never holds makes WaitFor a plain one-second wait that still
                   ' pumps messages.
                   Ui.WaitFor(Function() False, 1)
                   Dim seen = pump.Lines.Count
                   form.ButtonRefill.PerformClick()
                   Ui.WaitFor(Function() False, 1)
                   ' Not a single line, background reads included, reached the pump while paused.
                   Assert.Equal(seen, pump.Lines.Count)
                   form.CheckBoxPauseBackgroundCom.Checked = False
                   ' The refill was held, not dropped: RI=1 goes out once the pause is lifted.
                   Assert.True(Ui.WaitFor(Function() pump.Commands().Contains("RI=1")))
                   Ui.Close(form)
               End Sub)
    End Sub

    <Fact>
    Public Sub ProgrammingModeStopsBackgroundReads()
        Ui.Run(Sub()
                   Dim pump As New TestPump()
                   Dim form = Ui.Connect(pump)
                   ' Background reads end with CR; seeing the first PR ZT shows polling had
                   ' started before programming mode.
                   Assert.True(Ui.WaitFor(Function() pump.Lines.Contains("PR ZT" & vbCr)))
                   form.CheckBoxProgrammingMode.Checked = True
                   ' A buffer count of 0 means the queue has drained.
                   Assert.True(Ui.WaitFor(Function() form.LabelBufferCount.Text = "0"))
                   ' The half second lets a command already in flight finish before the baseline
                   ' count is taken.
                   Ui.WaitFor(Function() False, 0.5)
                   Dim seen = pump.Lines.Count
                   Ui.WaitFor(Function() False, 1)
                   Assert.Equal(seen, pump.Lines.Count)
                   Ui.Close(form)
               End Sub)
    End Sub

    <Fact>
    Public Sub ProgrammingSendsTheScriptAndCountsRefusedLines()
        Ui.Run(Sub()
                   Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
                   Directory.CreateDirectory(folder)
                   ' The script holds a comment-only line, a command with spacing and a trailing
                   ' comment, an empty line, a line the pump refuses, and whitespace only.
                   File.WriteAllLines(Path.Combine(folder, "ZP001-Cannon-Digital_Dispense.mxt"),
                                      {"' set up", "  vm=1000   ' speed", "", "BAD LINE", "    "})
                   Dim before = Environment.CurrentDirectory
                   Dim pump As New TestPump()
                   pump.Answers("BAD LINE") = "?"
                   Dim form = Ui.Connect(pump)
                   Try
                       Environment.CurrentDirectory = folder
                       form.CheckBoxProgrammingMode.Checked = True
                       form.TabControl1.SelectedTab = form.TabPageUpdate
                       form.ComboBoxProgramVersion.SelectedItem = "ZP001"
                       form.ButtonProgramPEM.PerformClick()
                       Assert.True(Ui.WaitFor(Function() form.LabelProgrammingStatus.Text.StartsWith("Programming Complete")))
                       Assert.Equal("Programming Complete, Errors: 1", form.LabelProgrammingStatus.Text)
                       ' Comment, empty and whitespace lines send nothing, "  vm=1000   ' speed"
                       ' goes out as VM=1000, and the "?" answer to BAD LINE is the one error
                       ' counted above.
                       Assert.True(Follows(pump.Commands(), "SL 0", "FD", "VM=1000", "BAD LINE", "VE=2"))
                       Assert.Equal(form.ProgressBarProgrammingStatus.Maximum, form.ProgressBarProgrammingStatus.Value)
                   Finally
                       ' CurrentDirectory is process-wide, so it is restored even when an
                       ' assertion fails, before later tests run.
                       Environment.CurrentDirectory = before
                       Ui.Close(form)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub DisconnectClearsTheQueue()
        Ui.Run(Sub()
                   Dim pump As New TestPump()
                   Dim form = Ui.Connect(pump)
                   form.CheckBoxProgrammingMode.Checked = True
                   For i = 1 To 20
                       form.Send("XX=" & i, True, False)
                   Next
                   form.DisconnectToolStripMenuItem.PerformClick()
                   Assert.True(Ui.WaitFor(Function() form.LabelConnectionStatus.Text = "No Connection"))
                   Ui.WaitFor(Function() False, 1)
                   ' At most one XX= line, one already on its way, may reach the pump after the
                   ' disconnect.
                   Assert.True(pump.Commands().Where(Function(c) c.StartsWith("XX=")).Count() <= 1)
                   Assert.Equal("0", form.LabelBufferCount.Text)
                   ' Closed directly, as the form is already disconnected.
                   form.Close()
               End Sub)
    End Sub
End Class
