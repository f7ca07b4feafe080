Imports System.ComponentModel
Imports System.IO.Ports
Imports System.Net.Sockets
Imports System.Threading

Partial Public Class MainWindow
    Inherits System.Windows.Forms.Form

#Region "Thread Safe Callbacks"
    Private Sub BackgroundWorkerSend_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerSend.DoWork

        If (HoldBackgroundworker) Then Exit Sub
        commandTransaction = New sendResult()
        Dim TimeNow As DateTime = DateTime.Now
        ' The parts are not zero-padded, so 9:05:03 appears as "9:5:3".
        commandTransaction.timeStamp = TimeNow.Hour.ToString & ":" & TimeNow.Minute.ToString & ":" & TimeNow.Second.ToString

        If SendBuffer.Count > 0 Then
            ' Each queue entry is an ArrayList of command, print flag and program code, in that
            ' order.
            Dim SendEventArguments As ArrayList = SendBuffer.Item(0)
            commandTransaction.originalCommand = SendEventArguments.Item(0)
            commandTransaction.shouldPrint = SendEventArguments.Item(1)
            commandTransaction.programCode = SendEventArguments.Item(2)
            ' The entry is removed before sending, so a failed exchange is not retried.
            SendBuffer.RemoveAt(0)

            If commandTransaction.originalCommand.Contains("PR ") Then
                ' The tag is everything after the first three characters, taken before tabs are
                ' removed.
                commandTransaction.tag = commandTransaction.originalCommand.Substring(3, commandTransaction.originalCommand.Count - 3)
                commandTransaction.responseExpected = True
            End If
            If commandTransaction.originalCommand.Contains(vbTab) Then
                commandTransaction.originalCommand = commandTransaction.originalCommand.Replace(vbTab, "")
            End If

            If (UseAddressPrefix <> 0) Then
                commandTransaction.convertedCommand = AddressPrefix & commandTransaction.originalCommand
            Else
                commandTransaction.convertedCommand = commandTransaction.originalCommand
            End If


            commandTransaction.checkSum = checkSum(commandTransaction.convertedCommand)

            If UseChecksum <> 0 Then commandTransaction.convertedCommand = commandTransaction.convertedCommand & commandTransaction.checkSum
            ' The Integer flags are combined bitwise, so a nonzero result (either flag set) ends
            ' the line with LF, while plain commands end with CR.
            If UseChecksum Or UseAddressPrefix Then
                commandTransaction.convertedCommand = commandTransaction.convertedCommand & vbLf
            Else
                commandTransaction.convertedCommand = commandTransaction.convertedCommand & vbCr
            End If

            Try
                If SerialPort1.IsOpen Then
                    commandTransaction.connection = True
                    ' Unsolicited bytes are drained first so they are not taken as part of this
                    ' command's reply.
                    While SerialPort1.BytesToRead > 0
                        commandTransaction.responseBeforeCommand = commandTransaction.responseBeforeCommand & Chr(SerialPort1.ReadChar())
                    End While
                    Dim k As Integer
                    For k = 1 To commandTransaction.convertedCommand.Length
                        Dim TempBytes As Byte() = New Byte() {Asc(Mid(commandTransaction.convertedCommand, k, 1))}
                        SerialPort1.Write(TempBytes, 0, TempBytes.Length)
                    Next
                    Wait(50)
                    ' Reading stops as soon as the buffer is empty, with a 1 ms pause between
                    ' characters.
                    While SerialPort1.BytesToRead > 0
                        commandTransaction.responseFull = commandTransaction.responseFull & Chr(SerialPort1.ReadChar())
                        Wait(1)
                    End While

                ElseIf ClientSocket.Connected Then
                    ' exchangeStep records the last step reached and is shown in the error message.
                    exchangeStep = 0
                    commandTransaction.connection = True
                    ' This buffer holds 101 bytes; only the bytes the read filled are appended.
                    Dim instream(100) As Byte
                    exchangeStep = 2
                    If (ClientSocket.GetStream().DataAvailable) Then
                        exchangeStep = 3
                        Try
                            Dim count As Integer = ClientSocket.GetStream().Read(instream, 0, instream.Length)
                            exchangeStep = 4
                            commandTransaction.responseBeforeCommand = String.Empty
                            For Each asciibyte In instream.Take(count)
                                commandTransaction.responseBeforeCommand = commandTransaction.responseBeforeCommand & ChrW(asciibyte)
                            Next
                        Catch ex As Exception
                        End Try


                    End If

                    ' Each character goes out as its own byte, as on the serial line, so the checksum
                    ' character (128 to 255) is not lost to ASCII's "?".
                    OutStream = commandTransaction.convertedCommand.Select(Function(c) CByte(Asc(c))).ToArray()
                    exchangeStep = 5
                    ClientSocket.GetStream().Write(OutStream, 0, OutStream.Length)
                    exchangeStep = 6
                    Wait(50)
                    Dim instream2(100) As Byte
                    ' A single Read takes at most 101 bytes. Any remainder is collected before the
                    ' next command.
                    ClientSocket.GetStream().Read(instream2, 0, instream2.Length)
                    exchangeStep = 7
                    commandTransaction.responseFull = String.Empty
                    ' Bytes below 32 are dropped, including the zero padding, CR and LF, but ACK (6)
                    ' and NAK (21) are kept so that ackReceived and nakReceived are set as on serial.
                    For Each asciibyte In instream2
                        If (asciibyte > 31 Or asciibyte = 6 Or asciibyte = 21) Then commandTransaction.responseFull = commandTransaction.responseFull & ChrW(asciibyte)
                    Next
                    exchangeStep = 8
                Else
                    commandTransaction.connection = False
                End If
            Catch ex As Exception

                If ClientSocket.Connected Or SerialPort1.IsOpen Then
                    If CheckBoxShowAllComErrors.Checked Then
                        commandTransaction.responseBeforeCommand = commandTransaction.responseBeforeCommand & vbCrLf & " Message Send/Receive Error: " & exchangeStep & " " & ex.Message
                    Else
                        MsgBox("Message Send/Receive Error: " & exchangeStep & ", " & ex.Message)
                    End If
                End If
            End Try

            Try
                If commandTransaction.responseFull.Count > 0 Then
                    commandTransaction.responded = True
                    Dim j As Integer = 0
                    While commandTransaction.responseFull.Count > j
                        ' Printable ASCII from 32 to 126 is copied as is. Any other character is
                        ' written as its code, for example CR as "<13>".
                        If (Convert.ToInt32(CChar(commandTransaction.responseFull.Substring(j, 1))) > 31) And (Convert.ToInt32(CChar(commandTransaction.responseFull.Substring(j, 1))) < 127) Then
                            commandTransaction.responseFullNonPrinting = commandTransaction.responseFullNonPrinting & commandTransaction.responseFull.Substring(j, 1)
                        Else
                            commandTransaction.responseFullNonPrinting = commandTransaction.responseFullNonPrinting & "<" & Convert.ToInt32(CChar(commandTransaction.responseFull.Substring(j, 1))) & ">"
                        End If
                        j = j + 1
                    End While

                    If commandTransaction.responseFull.Contains("?") Then commandTransaction.questionReceived = True
                    If commandTransaction.responseFull.Contains(Chr(6)) Then commandTransaction.ackReceived = True
                    If commandTransaction.responseFull.Contains(Chr(21)) Then commandTransaction.nakReceived = True
                    If commandTransaction.responseFull.Contains(commandTransaction.originalCommand) Then
                        ' The echo is the converted command less its terminator, placed by where the
                        ' command stands in the reply, so text before it or a prefix the device did
                        ' not echo is allowed for. For example, a converted command "PR X" plus CR
                        ' has length 5, so with the echo at 0 the text from index 4 onward is kept.
                        ' A reply that ends inside the echo leaves nothing.
                        Dim echoStart As Integer = commandTransaction.responseFull.IndexOf(commandTransaction.originalCommand, StringComparison.Ordinal) - commandTransaction.convertedCommand.IndexOf(commandTransaction.originalCommand, StringComparison.Ordinal)
                        Dim startIndex As Integer = Math.Min(echoStart + commandTransaction.convertedCommand.Count - 1, commandTransaction.responseFull.Count)
                        Dim endIndex As Integer = commandTransaction.responseFull.Count
                        commandTransaction.echoed = True
                        commandTransaction.responseWithoutEcho = commandTransaction.responseFull.Substring(startIndex, endIndex - startIndex)
                    Else
                        commandTransaction.responseWithoutEcho = commandTransaction.responseFull
                        commandTransaction.echoed = False
                    End If
                    j = 0
                    While j < commandTransaction.responseWithoutEcho.Count
                        Dim c As Char = commandTransaction.responseWithoutEcho.ElementAt(j)
                        ' Digits, '-' and '.' are gathered up to the end of the first number in the
                        ' reply, so "X=-1.5 V2" yields "-1.5".
                        If (c = "-" Or c = "." Or c = "0" Or c = "1" Or c = "2" Or c = "3" Or c = "4" Or c = "5" Or c = "6" Or c = "7" Or c = "8" Or c = "9") Then
                            commandTransaction.responseNumeric = commandTransaction.responseNumeric & c
                        ElseIf commandTransaction.responseNumeric.Count > 0 Then
                            Exit While
                        End If
                        j = j + 1

                    End While
                    If commandTransaction.responseNumeric.Count > 0 Then
                        commandTransaction.responseInteger = commandTransaction.responseNumeric
                        ' Text that is not one valid number, such as "1.2.3", throws on
                        ' conversion, and the exception is swallowed below.
                        commandTransaction.responseFloat = trunc(commandTransaction.responseNumeric)
                    End If
                End If
                Console.WriteLine(commandTransaction.originalCommand & " " & commandTransaction.responseFull)

            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after each DoWork: shows the exchange DoWork gathered, fills the
    ''' fields from read replies, queues the background reads and starts the timer again.
    ''' </summary>
    Private Sub BackgroundWorkerSend_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerSend.RunWorkerCompleted
        ' While held, DoWork made no new transaction, so the last one is not handled again.
        If e.Error Is Nothing And Not HoldBackgroundworker Then
            Dim t As sendResult = commandTransaction
            LabelTimeStamp.Text = t.timeStamp
            If t.originalCommand <> "" Then
                Dim reply As String = t.responseWithoutEcho.Trim()
                If t.connection And t.shouldPrint Then
                    Dim before As String = t.responseBeforeCommand.Trim()
                    If before <> "" Then RichTextBoxTerminalLog.AppendText(before & vbNewLine)
                    If CheckBoxLogMode.Checked Then
                        RichTextBoxTerminalLog.AppendText(t.timeStamp & " " & t.originalCommand & " " & t.responseFullNonPrinting & vbNewLine)
                    Else
                        RichTextBoxTerminalLog.AppendText(t.originalCommand & vbNewLine)
                        If reply <> "" Then RichTextBoxTerminalLog.AppendText(reply & vbNewLine)
                    End If
                    RichTextBoxTerminalLog.SelectionStart = RichTextBoxTerminalLog.TextLength
                    RichTextBoxTerminalLog.ScrollToCaret()
                End If
                deviceAvailable = If(t.responded, 1, 0)
                LabelPumpAvailable.Text = If(t.responded, "Pump Available", "Pump Not Available")
                LabelDataSent.Text = t.originalCommand
                LabelDataReceived.Text = reply
                If t.responseExpected And t.responseNumeric <> "" Then ShowReadValue(t)
                If t.programCode Then ShowProgrammingProgress(t)
            End If
        End If
        HoldBackgroundworker = CheckBoxPauseBackgroundCom.Checked
        Dim linkOpen As Boolean = SerialPort1.IsOpen Or ClientSocket.Connected
        LabelConnectionStatus.Text = If(linkOpen, "Connected", "No Connection")
        If linkOpen And SendBuffer.Count = 0 And ProgrammingMode = 0 And Not HoldBackgroundworker Then Get_Info()
        LabelBufferCount.Text = SendBuffer.Count
        backgroundWorkerTimer.Start()
    End Sub

    ''' <summary>
    ''' Puts the number of a "PR XX" reply into the control tagged XX, each field taking the inverse
    ''' of what its own ValueChanged handler sends.
    ''' </summary>
    Private Sub ShowReadValue(t As sendResult)
        Select Case t.tag
            Case "RR"
                refillCount = t.responseInteger
                LabelRefills.Text = "Refills: " & refillCount
            Case "ZS"
                saveCount = t.responseInteger
                LabelSaves.Text = "Saves: " & saveCount
            Case "VE"
                _veValue = t.responseInteger
        End Select
        ' A write of the same name still queued is newer than this reply; leave the field as the user set it.
        If SendBuffer.Cast(Of ArrayList)().Any(Function(items) CStr(items(0)).StartsWith(t.tag & "=")) Then Exit Sub
        Dim field As Control = FindTaggedControl(t.tag)
        If TypeOf field Is NumericUpDown Then
            If dispenseEditing And (t.tag = "DT" Or t.tag = "DV") Then Exit Sub
            Dim box As NumericUpDown = field
            ' Only the amount and speed fields (AmountChanged) show decimals; they send the value
            ' times Conversion, while port, hold and the other whole-number fields send it as is.
            Dim value As Decimal = t.responseFloat
            If box.DecimalPlaces > 0 Then value = value / Conversion
            box.Value = Math.Min(box.Maximum, Math.Max(box.Minimum, value))
        ElseIf TypeOf field Is CheckBox Then
            CType(field, CheckBox).Checked = (t.responseInteger = 1)
        ElseIf TypeOf field Is Label Then
            field.Text = t.responseNumeric
        End If
    End Sub

    ''' <summary>
    ''' Moves the programming progress on and logs a programming line that failed.
    ''' </summary>
    Private Sub ShowProgrammingProgress(t As sendResult)
        If t.questionReceived Or t.nakReceived Or Not t.responded Then
            ProgramErrors = ProgramErrors & "Error: " & t.originalCommand & " replied: " & t.responseFullNonPrinting & vbNewLine
            ProgramErrorsCount += 1
        End If
        ' What is still queued for programming is not done yet.
        Dim waiting As Integer = SendBuffer.Cast(Of ArrayList)().Count(Function(items) items(2))
        Dim done As Integer = programCount - waiting
        ProgressBarProgrammingStatus.Maximum = programCount
        ProgressBarProgrammingStatus.Value = Math.Max(0, done)
        LabelProgrammingStatus.Text = "Programming: " & done & " of " & programCount
        If waiting = 0 Then
            LabelProgrammingStatus.Text = "Programming Complete, Errors: " & ProgramErrorsCount
            ProgramErrors = ProgramErrors & "Programming Complete" & vbNewLine & "Errors: " & ProgramErrorsCount & vbNewLine
        End If
    End Sub
#End Region

    Public Function trunc(ByVal value As Double) As Double
        ' Cuts off past the third decimal: 1.23456 becomes 1234.56, then 1234, then 1.234. Decimal
        ' keeps 0.29 * 1000 at 290 where Double gives 289.99..., and holds large values.
        Return Fix(CDec(value) * 1000) / 1000
    End Function

End Class
