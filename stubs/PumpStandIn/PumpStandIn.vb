' Stand-in for the dispensing pump on its Ethernet adapter, which cannot be had here. It listens
' on 127.0.0.1 only, one client at a time, echoes each command line and keeps named values.
' Usage: PumpStandIn.exe PORT [NAME=VALUE ...]
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module PumpStandIn
    Private ReadOnly Values As New Dictionary(Of String, String)
    Private ReadOnly Latin1 As Encoding = Encoding.GetEncoding(28591)
    ' The NAME=VALUE pairs of the command line: the values the pump starts with and FD puts back.
    Private StartingValues As String()

    Sub Main(args As String())
        StartingValues = args.Skip(1).ToArray()
        For Each pair In StartingValues
            Answer(pair)
        Next
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Console.WriteLine("Pump stand-in on 127.0.0.1:" & args(0))
        Do
            Using client = listener.AcceptTcpClient(), stream = client.GetStream()
                Serve(stream)
            End Using
        Loop
    End Sub

    Private Sub Serve(stream As NetworkStream)
        Dim line As New StringBuilder()
        Try
            Dim b As Integer = stream.ReadByte()
            While b >= 0
                If b = 13 Or b = 10 Then
                    If line.Length > 0 Then
                        ' Echo (echo mode 0) and answer go out in one write.
                        Dim reply = line.ToString() & vbCrLf & Answer(Unframe(line.ToString()))
                        Dim bytes = Latin1.GetBytes(reply)
                        stream.Write(bytes, 0, bytes.Length)
                        line.Clear()
                    End If
                Else
                    line.Append(ChrW(b))
                End If
                b = stream.ReadByte()
            End While
        Catch ex As Exception
            Console.WriteLine(ex.Message)
        End Try
    End Sub

    ''' <summary>Takes off party mode's leading "!" and checksum mode's last character.</summary>
    Private Function Unframe(line As String) As String
        If line.StartsWith("!") Then line = line.Substring(1)
        If line.Length > 0 AndAlso AscW(line(line.Length - 1)) >= 128 Then line = line.Substring(0, line.Length - 1)
        Return line.Trim()
    End Function

    ''' <summary>Carries out one command; returns its answer line, or "" for none.</summary>
    Private Function Answer(command As String) As String
        Console.WriteLine(command)
        If command.Contains("=") Then
            Dim parts = command.Split({"="c}, 2)
            Dim name = parts(0).Trim()
            If name = "" Or name.Contains(" ") Then Return "?" & vbCrLf
            Values(name) = parts(1).Trim()
            Return ""
        ElseIf command.StartsWith("PR ") Then
            Dim name = command.Substring(3).Trim()
            Return If(Values.ContainsKey(name), Values(name), "?") & vbCrLf
        ElseIf command = "FD" Then
            Values.Clear()
            For Each pair In StartingValues
                Answer(pair)
            Next
        End If
        Return ""
    End Function
End Module
