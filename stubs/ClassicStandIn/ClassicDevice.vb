' Classic stand-in: a plain Modbus TCP server on 127.0.0.1 that plays the charge controller here,
' since the device itself can't be had. It serves the register and discrete input values of a
' text file (see classic.txt) to one client after another until it is stopped.
' Start: mono ClassicStandIn.exe PORT REGISTER-FILE
Imports System.Collections.Generic
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Public Class ClassicDevice

    Private ReadOnly registers As New Dictionary(Of Integer, UShort)
    Private ReadOnly inputs As New Dictionary(Of Integer, Boolean)
    Private listener As TcpListener

    ' Each line is "ADDRESS VALUE" for a holding register or "input ADDRESS 0|1" for a discrete
    ' input, with wire addresses; blank lines and lines starting with # are passed over.
    Public Sub New(registerFile As String)
        For Each line In File.ReadAllLines(registerFile)
            Dim words = line.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
            If words.Length = 0 OrElse words(0).StartsWith("#") Then Continue For
            If words(0).ToLowerInvariant() = "input" Then
                inputs(CInt(words(1))) = CInt(words(2)) <> 0
            Else
                registers(CInt(words(0))) = CUShort(words(1))
            End If
        Next
    End Sub

    ' The port listened on; Start with port 0 takes a free one.
    Public ReadOnly Property Port As Integer
        Get
            Return CType(listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Public Sub Start(listenPort As Integer)
        listener = New TcpListener(IPAddress.Loopback, listenPort)
        listener.Start()
        Dim server As New Thread(AddressOf Serve)
        server.IsBackground = True
        server.Start()
    End Sub

    Public Sub [Stop]()
        listener.Stop()
    End Sub

    Private Sub Serve()
        Do
            Dim client As TcpClient
            Try
                client = listener.AcceptTcpClient()
            Catch ex As Exception
                Return
            End Try
            Try
                Using client
                    Dim stream = client.GetStream()
                    Do
                        Dim header = ReadExactly(stream, 7)
                        If header Is Nothing Then Exit Do
                        Dim pdu = ReadExactly(stream, (CInt(header(4)) << 8 Or header(5)) - 1)
                        If pdu Is Nothing Then Exit Do
                        Dim reply = Answer(pdu)
                        Dim frame(6 + reply.Length) As Byte
                        Array.Copy(header, frame, 4)
                        frame(4) = CByte((reply.Length + 1) >> 8)
                        frame(5) = CByte((reply.Length + 1) And &HFF)
                        frame(6) = header(6)
                        Array.Copy(reply, 0, frame, 7, reply.Length)
                        stream.Write(frame, 0, frame.Length)
                    Loop
                End Using
            Catch ex As IOException
            End Try
        Loop
    End Sub

    ' Function 3 and function 2 from the file's values, 0 where it lists none; an exception reply
    ' for any other function (code 1) or a count the protocol does not allow (code 3).
    Private Function Answer(pdu As Byte()) As Byte()
        Dim functionCode = pdu(0)
        If (functionCode <> 3 AndAlso functionCode <> 2) OrElse pdu.Length < 5 Then Return {CByte(functionCode Or &H80), 1}
        Dim start = CInt(pdu(1)) << 8 Or pdu(2)
        Dim count = CInt(pdu(3)) << 8 Or pdu(4)
        If functionCode = 3 Then
            If count < 1 OrElse count > 125 Then Return {CByte(&H83), 3}
            Dim reply(1 + 2 * count) As Byte
            reply(0) = 3
            reply(1) = CByte(2 * count)
            For i = 0 To count - 1
                Dim value As UShort = 0
                registers.TryGetValue(start + i, value)
                reply(2 + 2 * i) = CByte(value >> 8)
                reply(3 + 2 * i) = CByte(value And &HFF)
            Next
            Return reply
        End If
        If count < 1 OrElse count > 2000 Then Return {CByte(&H82), 3}
        Dim bits(1 + (count + 7) \ 8) As Byte
        bits(0) = 2
        bits(1) = CByte((count + 7) \ 8)
        For i = 0 To count - 1
            Dim value As Boolean
            If inputs.TryGetValue(start + i, value) AndAlso value Then bits(2 + i \ 8) = bits(2 + i \ 8) Or CByte(1 << (i Mod 8))
        Next
        Return bits
    End Function

    ' Nothing when the client closes the connection first.
    Private Shared Function ReadExactly(stream As NetworkStream, count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim offset = 0
        While offset < count
            Dim read = stream.Read(buffer, offset, count - offset)
            If read = 0 Then Return Nothing
            offset += read
        End While
        Return buffer
    End Function

    Public Shared Sub Main(args As String())
        Dim device As New ClassicDevice(args(1))
        device.Start(CInt(args(0)))
        Console.WriteLine("Classic stand-in serving " & args(1) & " on 127.0.0.1:" & device.Port)
        Thread.Sleep(Timeout.Infinite)
    End Sub

End Class
