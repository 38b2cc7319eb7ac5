' Polls one networked device over Modbus TCP and stores what it reads in fields of ReadValue1.
' GetClassic3Data opens a TCP connection with a bounded wait, reads a block of holding registers
' and copies them into ReturnedRegisters3. Failures are not rethrown: each becomes a text message
' in ExceptionMessage3 and the method returns. The IP, port and connect timeout come from
' ReadValue1, so they must be set before the call.
#Region " Imports "

Imports System.IO.Ports
Imports System
Imports System.Threading
Imports System.Drawing.Design
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices

Imports System.Security
Imports System.Security.Cryptography

Imports System.Xml.XPath
Imports System.Threading.Thread
Imports System.Net.Sockets

Imports System.Windows.Forms
Imports System.Drawing.Text

Imports System.CodeDom.Compiler
Imports System.ComponentModel.Design
Imports System.ComponentModel.Design.Serialization
Imports Microsoft.VisualBasic.ApplicationServices
#End Region

Partial Public Class ClassicMain
    Inherits System.Windows.Forms.Form

#Region "Modbus Variables"

    ' Get Ip And Port Of Classic System From Form Variable


    Friend Sub GetClassic3Data()
        ' New Int32(150) has 151 elements (indexes 0 to 150), so callers still find an array when
        ' the connection fails; on success it is replaced by one sized to the reply.
        ReadValue1.ReturnedRegisters3 = New Int32(150) {}



        'Start 2-10-08
        Dim BoolConnected As Boolean
        Try


            Dim client As TcpClient = New TcpClient

            Try

                ' The connect is started asynchronously so the wait below can be capped instead of
                ' relying on the socket's own connect timeout.
                Dim connectResult3 As IAsyncResult = client.BeginConnect(ReadValue1.Classic3_Ip, CInt(ReadValue1.Classic3_Port), Nothing, Nothing)
                Dim C3AvailWaitHandle As WaitHandle = connectResult3.AsyncWaitHandle

                Try

                    ' C3Con_TimeOut is taken as seconds; if the handle is not signalled in time,
                    ' the client is closed and a TimeoutException is thrown so the handler just
                    ' below sets the message and leaves.
                    If Not connectResult3.AsyncWaitHandle.WaitOne(System.TimeSpan.FromSeconds(ReadValue1.C3Con_TimeOut), False) Then
                        client.Close()
                        ReadValue1.ExceptionMessage3 = "C3 No Device Found At " & ReadValue1.Classic3_Ip & ":" & ReadValue1.Classic3_Port
                        Throw New TimeoutException()
                    End If

                    BoolConnected = True

                    ' EndConnect finishes the attempt and throws a SocketException if the connect
                    ' failed, which the outer handler turns into a message.
                    client.EndConnect(connectResult3)
                Catch ex As TimeoutException
                    BoolConnected = False
                    ReadValue1.ExceptionMessage3 = "  C3 No Device Found Or Connection timed out At " & ReadValue1.Classic3_Ip & ":" & ReadValue1.Classic3_Port
                    ' Exit Sub inside the Try still runs both Finally blocks, closing the wait
                    ' handle and disposing the client.
                    Exit Sub

                Finally
                    C3AvailWaitHandle.Close()

                End Try
                ' End 2-10-08


                If BoolConnected = True And client.Connected = True Then

                    Dim master_C3 As Modbus.Device.ModbusIpMaster = Modbus.Device.ModbusIpMaster.CreateIp(client)
                    ' Each Modbus request waits up to 1000 ms and is retried 3 times.
                    master_C3.Transport.ReadTimeout = 1000
                    master_C3.Transport.Retries = 3

                    ' The start address is 101 + 4000 = 4101 and 50 registers are requested; the
                    ' reply's actual length drives the array built below.
                    ReadValue1.responseData3 = master_C3.ReadHoldingRegisters(101 + 4000, 50)
                    client.Close()

                    Dim iCount3 As Integer
                    iCount3 = ReadValue1.responseData3.Length
                    ' The array is resized to the reply, e.g. a 50-value reply gives New Int32(49)
                    ' with indexes 0 to 49.
                    ReadValue1.ReturnedRegisters3 = New Int32(iCount3 - 1) {}

                    Array.Copy(ReadValue1.responseData3, ReadValue1.ReturnedRegisters3, iCount3)

                Else

                    ReadValue1.ExceptionMessage3 = "C3 Not Available No Device Found At  Ip/Port  " & ReadValue1.Classic3_Ip & ":" & ReadValue1.Classic3_Port ' 1-15-08
                End If

            Finally
                If client IsNot Nothing Then client.Dispose()
            End Try
        Catch ex As SocketException
            ' Known socket error codes become readable messages; AddressNotAvailable also shows a
            ' message box, which blocks this call until it is dismissed.
            Select Case ex.SocketErrorCode
                Case SocketError.AccessDenied
                    ReadValue1.ExceptionMessage3 = "C3 Permission denied From Remote Device 10013 "

                Case SocketError.Fault
                    ReadValue1.ExceptionMessage3 = "C3 Bad Ip Address  10014 "

                Case SocketError.TimedOut
                    ReadValue1.ExceptionMessage3 = ReadValue1.Classic3_Ip & "  C3 Connection timeout,  Not Available or Lost Connection" '1-15-08

                Case SocketError.ConnectionRefused
                    ReadValue1.ExceptionMessage3 = ReadValue1.Classic3_Ip & "  C3 Refused Connection On Port :" & ReadValue1.Classic3_Port & "  10061" '1-15-08

                Case SocketError.IsConnected
                    ReadValue1.ExceptionMessage3 = "C3 Socket is already connected 10156"

                Case SocketError.AddressNotAvailable
                    ReadValue1.ExceptionMessage3 = "C3 Requested Remote Ip address/Port Not Valid  10049"
                    MsgBox("C3 The Requested Remote Ip/Port " & ReadValue1.Classic3_Ip & ":" & ReadValue1.Classic3_Port & " Is Not Available " & vbCr & "Make sure Device on and Connected to Network." & vbCr & " Make sure Settings, Ip Address/Port is correct.  10049")
                Case Else
                    ReadValue1.ExceptionMessage3 = "C3 Error occurred" & CStr(ex.SocketErrorCode)
                    Exit Sub
            End Select
        Catch ex As InvalidOperationException
            ' The remaining handlers store the exception's full ToString text, which includes the
            ' stack trace.
            ReadValue1.ExceptionMessage3 = "C3 Error:  " & ex.ToString
        Catch ex As AccessViolationException
            ReadValue1.ExceptionMessage3 = "C3 Error AccessViolation occurred " & ex.ToString
        Catch ex As ArgumentNullException
            ReadValue1.ExceptionMessage3 = "C3 Error ArgumentNullException occurred " & ex.ToString
        Catch ex As Exception
            ReadValue1.ExceptionMessage3 = "C3 Error Exception occurred " & ex.ToString
            Exit Sub
        End Try

    End Sub

#End Region

End Class
