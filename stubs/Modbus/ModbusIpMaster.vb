' Modbus library replacement: a small Modbus TCP master written for this project, standing in for
' the NModbus package (not served here). It holds only the members the programs call:
' ModbusIpMaster.CreateIp, Transport.ReadTimeout/Retries, ReadHoldingRegisters and ReadInputs.
Imports System.IO
Imports System.Net.Sockets

Namespace Modbus.Device

    ''' <summary>
    ''' Timeout and retry settings for the requests of one master.
    ''' </summary>
    Public Class ModbusTransport
        ' Milliseconds a read of the reply may wait.
        Public Property ReadTimeout As Integer = System.Threading.Timeout.Infinite
        ' How many more times a request that timed out is sent again.
        Public Property Retries As Integer = 3
    End Class

    ''' <summary>
    ''' Modbus TCP master over a connected TcpClient.
    ''' </summary>
    Public Class ModbusIpMaster

        Private ReadOnly client As TcpClient
        Private transactionId As UShort

        Public ReadOnly Property Transport As New ModbusTransport

        Private Sub New(tcpClient As TcpClient)
            client = tcpClient
        End Sub

        Public Shared Function CreateIp(tcpClient As TcpClient) As ModbusIpMaster
            Return New ModbusIpMaster(tcpClient)
        End Function

        ' Function 3, addressed to unit 255 as Modbus TCP does for a device reached directly.
        Public Function ReadHoldingRegisters(startAddress As UShort, numberOfPoints As UShort) As UShort()
            Dim data = Request(&HFF, 3, startAddress, numberOfPoints)
            Dim registers(numberOfPoints - 1) As UShort
            For i = 0 To numberOfPoints - 1
                registers(i) = CUShort(data(2 * i)) << 8 Or data(2 * i + 1)
            Next
            Return registers
        End Function

        ' Function 2; the discrete inputs come packed eight to a byte, lowest address in the lowest bit.
        Public Function ReadInputs(slaveAddress As Byte, startAddress As UShort, numberOfPoints As UShort) As Boolean()
            Dim data = Request(slaveAddress, 2, startAddress, numberOfPoints)
            Dim inputs(numberOfPoints - 1) As Boolean
            For i = 0 To numberOfPoints - 1
                inputs(i) = (data(i \ 8) >> (i Mod 8) And 1) = 1
            Next
            Return inputs
        End Function

        ' Sends one read request and returns the data bytes of its reply, after the byte count.
        Private Function Request(unit As Byte, functionCode As Byte, startAddress As UShort, count As UShort) As Byte()
            Dim stream = client.GetStream()
            stream.ReadTimeout = Transport.ReadTimeout
            Dim attempt = 0
            Do
                transactionId = CUShort((transactionId + 1) And &HFFFF)
                Dim frame As Byte() = {CByte(transactionId >> 8), CByte(transactionId And &HFF), 0, 0, 0, 6, unit, functionCode,
                                       CByte(startAddress >> 8), CByte(startAddress And &HFF), CByte(count >> 8), CByte(count And &HFF)}
                stream.Write(frame, 0, frame.Length)
                Try
                    Return ReadReply(stream, functionCode)
                Catch ex As IOException When attempt < Transport.Retries AndAlso TimedOut(ex)
                    attempt += 1
                End Try
            Loop
        End Function

        ' A read that waited longer than ReadTimeout; Mono reports it as WouldBlock.
        Private Shared Function TimedOut(ex As IOException) As Boolean
            Dim inner = TryCast(ex.InnerException, SocketException)
            Return inner IsNot Nothing AndAlso
                (inner.SocketErrorCode = SocketError.TimedOut OrElse inner.SocketErrorCode = SocketError.WouldBlock)
        End Function

        ' Reads replies until the one for the current transaction arrives.
        Private Function ReadReply(stream As NetworkStream, functionCode As Byte) As Byte()
            Do
                Dim header = ReadExactly(stream, 7)
                Dim length = CInt(header(4)) << 8 Or header(5)
                Dim pdu = ReadExactly(stream, length - 1)
                If (CInt(header(0)) << 8 Or header(1)) <> transactionId Then Continue Do
                If pdu(0) = (functionCode Or &H80) Then
                    Throw New IOException(String.Format("Function {0}: the device answered with exception code {1}.", functionCode, pdu(1)))
                End If
                If pdu(0) <> functionCode Then Throw New IOException("The reply has function code " & pdu(0) & ".")
                Dim data(pdu(1) - 1) As Byte
                Array.Copy(pdu, 2, data, 0, data.Length)
                Return data
            Loop
        End Function

        Private Shared Function ReadExactly(stream As NetworkStream, count As Integer) As Byte()
            Dim buffer(count - 1) As Byte
            Dim offset = 0
            While offset < count
                Dim read = stream.Read(buffer, offset, count - offset)
                If read = 0 Then Throw New IOException("The connection was closed by the device.")
                offset += read
            End While
            Return buffer
        End Function

    End Class

End Namespace
