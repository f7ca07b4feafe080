Imports System.Collections.Concurrent
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The pump, played by a test on 127.0.0.1: it keeps each line as it arrives (terminator
''' included), echoes it and answers from Answers in the same write.
''' </summary>
Public Class TestPump
    ''' <summary>
    ''' Port 0 has the system choose a free port, read back into Port in the constructor.
    ''' </summary>
    Private ReadOnly listener As New TcpListener(IPAddress.Loopback, 0)
    Public ReadOnly Lines As New ConcurrentQueue(Of String)
    Public ReadOnly Answers As New ConcurrentDictionary(Of String, String)
    Public ReadOnly Port As Integer

    Public Sub New()
        listener.Start()
        Port = CType(listener.LocalEndpoint, IPEndPoint).Port
        ' A background thread does not keep the test process alive after the tests end.
        Dim serving As New Thread(AddressOf Serve) With {.IsBackground = True}
        serving.Start()
    End Sub

    Private Sub Serve()
        Dim latin1 = Text.Encoding.GetEncoding(28591)
        Try
            ' Only one client is accepted; when it disconnects ReadByte returns -1 and Finally
            ' stops the listener, so each TestPump serves a single connection.
            Using client = listener.AcceptTcpClient(), stream = client.GetStream()
                Dim line As String = ""
                Dim b As Integer = stream.ReadByte()
                While b >= 0
                    ' ChrW of the raw byte keeps checksum characters of 128 and up, such as
                    ' ChrW(214), intact in Lines.
                    line &= ChrW(b)
                    ' CR and LF each end a line, so CR followed by LF would give a second line
                    ' holding LF alone.
                    If b = 10 Or b = 13 Then
                        Lines.Enqueue(line)
                        Dim command = line.TrimEnd(vbCr, vbLf)
                        Dim reply = command & vbCrLf
                        ' The key is the line without terminators but with any party "!" or
                        ' checksum character left in, so framed lines only match keys that include
                        ' them.
                        If Answers.ContainsKey(command) Then reply &= Answers(command) & vbCrLf
                        Dim bytes = latin1.GetBytes(reply)
                        stream.Write(bytes, 0, bytes.Length)
                        line = ""
                    End If
                    b = stream.ReadByte()
                End While
            End Using
        Catch ex As Exception
        Finally
            listener.Stop()
        End Try
    End Sub

    ''' <summary>The commands received, without terminators, background reads ("PR ") left out.</summary>
    Public Function Commands() As List(Of String)
        Return Lines.Select(Function(l) l.TrimEnd(vbCr, vbLf)).Where(Function(l) Not l.StartsWith("PR ")).ToList()
    End Function
End Class

''' <summary>
''' Runs each test on one long-lived UI thread, as the program runs its window, and pumps its
''' message loop while a test waits.
''' </summary>
Public Module Ui
    ''' <summary>
    ''' Test bodies queue here and one thread runs them in order.
    ''' </summary>
    Private ReadOnly work As New BlockingCollection(Of Action)

    Sub New()
        ' More ready pool threads let the form's thread-pool work start without the pool's gradual
        ' ramp-up.
        ThreadPool.SetMinThreads(32, 32)
        Dim thread As New Thread(Sub()
                                     ' With this context installed, BackgroundWorker events
                                     ' started from this thread come back to it.
                                     SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
                                     For Each item In work.GetConsumingEnumerable()
                                         item()
                                     Next
                                 End Sub) With {.IsBackground = True}
        ' WinForms controls need a single-threaded apartment.
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
    End Sub

    Public Sub Run(test As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim()
            work.Add(Sub()
                         Try
                             test()
                         Catch ex As Exception
                             failure = ex
                         End Try
                         done.Set()
                     End Sub)
            done.Wait()
        End Using
        ' Rethrown on the caller's thread with the original as inner exception, so the test
        ' framework reports the failure.
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Public Function WaitFor(condition As Func(Of Boolean), Optional seconds As Double = 20) As Boolean
        Dim deadline = Now.AddSeconds(seconds)
        ' The test body holds the UI thread, so DoEvents is what lets the form's queued events and
        ' worker callbacks run while waiting.
        Do Until condition() Or Now > deadline
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
        ' A condition that comes true right at the deadline still counts.
        Return condition()
    End Function

    ''' <summary>Opens the main window and connects it over Ethernet to the pump on 127.0.0.1.</summary>
    Public Function Connect(pump As TestPump) As PEM_Interface.MainWindow
        Dim form As New PEM_Interface.MainWindow()
        form.Show()
        form.EthernetToolStripMenuItem.PerformClick()
        form.ToolStripTextBoxEthernetIPAddress.Text = "127.0.0.1"
        form.ToolStripTextBoxEthernetPort.Text = pump.Port
        form.ConnectToolStripMenuItem.PerformClick()
        Assert.True(WaitFor(Function() form.LabelConnectionStatus.Text = "Connected"))
        Return form
    End Function

    Public Sub Close(form As PEM_Interface.MainWindow)
        form.DisconnectToolStripMenuItem.PerformClick()
        ' Waits up to five seconds for the send worker to finish before closing, whether or not it
        ' does.
        WaitFor(Function() Not form.BackgroundWorkerSend.IsBusy, 5)
        form.Close()
    End Sub
End Module
