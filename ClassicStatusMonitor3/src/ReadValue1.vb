' Polls a Modbus TCP device through the Modbus library and turns the raw register words into
' display text. ReadRegisterValues opens a new connection to ipAddress and tcpPort and reads three
' register blocks. It leaves the results in shared module fields instead of returning them: the
' requested range goes to ReturnedRegisters, the block from 4200 to ReturnedRegisters42, and the
' block from 20480 to responseDataB. The Get functions format those shared arrays, so
' ReadRegisterValues must run first, and whether it worked is read from ExceptionMessage.
' ChargeState needs no prior read and only maps a stage code to a label.
Imports System.Text
Imports Modbus
Imports Modbus.Device
Imports System.Net.Sockets
Module ReadValue1

    Public Display_BatVoltValue As String
    Public Display_ChargStageValue As String
    Public Display_Aug1Value As String
    Public Display_Aug2Value As String

    Public UpdateTime As UInt32 = 80000  ' Milliseconds
    ''' <summary>
    ''' Every exit of ReadRegisterValues returns this value, so callers get register data from the
    ''' shared arrays, never from the return value.
    ''' </summary>
    Public Data0 As UInt16 = 0
    ''' <summary>
    ''' Together with tcpPort, this is the target of ReadRegisterValues; set both before calling to
    ''' poll another unit.
    ''' </summary>
    Public ipAddress As String = "192.168.0.100"
    Public tcpPort As Integer = 502
    Public slaveID As Byte = 10
    ''' <summary>
    ''' ReadRegisterValues clears this at the start of each call and every caught failure sets it,
    ''' so an empty value after a call means the connect and reads succeeded.
    ''' </summary>
    Public ExceptionMessage As String = ""
    Public ExceptionMessage1 As String = ""
    Public ExceptionMessage2 As String = ""
    Public ExceptionMessage3 As String = ""

    Public Classic1_Ip As String
    Public Classic1_Port As String
    Public Classic1_Name As String
    Public Classic1_Serial As String
    Public C1Con_TimeOut As String
    Public C1UpDate_Time As String

    Public Classic2_Ip As String
    Public Classic2_Port As String
    Public Classic2_Name As String
    Public Classic2_Serial As String
    Public C2Con_TimeOut As String

    Public Classic3_Ip As String
    Public Classic3_Port As String
    Public Classic3_Name As String
    Public Classic3_Serial As String
    Public C3Con_TimeOut As String

    ''' <summary>
    ''' Replaced on each ReadRegisterValues call, so each read uses its own connection.
    ''' </summary>
    Private tcpClient As TcpClient
    Public PortNum As Int16

    Public register As Short
    ''' <summary>
    ''' These are assigned only after a successful read and are not reset on failure, so they can
    ''' still hold an earlier call's data.
    ''' </summary>
    Public responseData As UInt16()
    Public responseDataB As UInt16()
    Public responseDataA As UInt16()
    Public responseData1 As UInt16()
    Public responseData2 As UInt16()
    Public responseData3 As UInt16()

    ''' <summary>
    ''' Integer copies of the register words, where index 0 is the first register read;
    ''' ReadRegisterValues re-dimensions them, so their length follows the last read, not the
    ''' declared 151 elements.
    ''' </summary>
    Public ReturnedRegisters(150) As Integer
    Public ReturnedRegisters42(150) As Integer

    Public ReturnedRegisters1(150) As Integer
    Public ReturnedRegisters2(150) As Integer
    Public ReturnedRegisters3(150) As Integer


    ' Modbus ReadHoldingRegisters
    Friend Function ReadRegisterValues(Register As Integer, NumbOf As Integer) As Object

        ' Reads NumbOf holding registers starting at Register, then the fixed 4200 and 20480
        ' blocks, all over one connection. All three reads happen before any copy, so a failed
        ' read leaves both result arrays as zero-filled below.
        Dim master As ModbusIpMaster
        Dim ReturnedLength As Integer

        ExceptionMessage = ""

        Try

            ' ReDim without Preserve zero-fills, so a failed read leaves zeros instead of the
            ' previous poll's values; GetDeviceId would then give "0000 0000".
            ReDim ReturnedRegisters(150)
            ReDim ReturnedRegisters42(100)

            ' The constructor connects synchronously and throws SocketException on failure, which
            ' the Select Case below turns into a message.
            tcpClient = New TcpClient(ipAddress, tcpPort)

            If tcpClient.Connected = True Then

                master = ModbusIpMaster.CreateIp(tcpClient)
                ' These transport settings apply to all three reads below: a 1000 ms read timeout
                ' and 3 retries.
                master.Transport.ReadTimeout = 1000
                master.Transport.Retries = 3

                ' Extended Firmware Information: Firmware Revision
                ' The Firmware Revision is available in 7 registers (4200-4206).
                ' The Firmware Revision is an ASCII string terminated by the NULL character (ASCII 00).
                ' Extended Firmware Information: USB-IP Module ID
                ' The USB-IP Module ID is a 5 character ASCII string located at register 4225.

                responseData = master.ReadHoldingRegisters(Register, NumbOf)

                ' READ FROM ADDRESS 4200 - 99 REGISTERS
                responseDataA = master.ReadHoldingRegisters(4200, 99)

                ' IF USING WAN MODULE WE CAN GET IP FROM REGISTERS FROM 20480
                responseDataB = master.ReadHoldingRegisters(20480, 10)

                Try

                    ReturnedLength = responseData.Length
                    ' The array is sized to exactly the returned count; for example, NumbOf = 12
                    ' gives indices 0 to 11. The fixed indices used by GetDeviceId and
                    ' GetDeviceMac therefore depend on the caller's range covering them.
                    ReDim ReturnedRegisters(0 To ReturnedLength - 1)

                    ' Array.Copy widens each UInt16 to Integer, so the values stay in the range 0
                    ' to 65535.
                    Array.Copy(responseData, ReturnedRegisters, ReturnedLength)

                    '**************************************
                    ReturnedLength = responseDataA.Length
                    ReDim ReturnedRegisters42(0 To ReturnedLength - 1)
                    Array.Copy(responseDataA, ReturnedRegisters42, ReturnedLength)

                    '**************************************

                Catch ex As Exception

                    ExceptionMessage = "Error occurred, ErrorCode: " + ex.Message

                End Try

            Else

                ExceptionMessage = "No Device Found At  Ip/Port  " + ipAddress + ":" + CStr(tcpPort)
                tcpClient.Close()

                ' RETURN ZERO
                Return Data0

            End If
            If tcpClient.Connected = True Then tcpClient.Close()

        Catch ex As System.Net.Sockets.SocketException

            ' Each listed socket error gets its own text, and Exit Try leaves the handler early;
            ' the Finally block still closes the client in either case.
            Select Case ex.SocketErrorCode


                Case SocketError.AccessDenied

                    ExceptionMessage = "Permission denied From Remote Device ErrorCode 10013"


                Case SocketError.Fault

                    ExceptionMessage = " Bad Ip Address? , ErrorCode  10014"

                    Exit Try

                Case SocketError.IsConnected

                    ExceptionMessage = " Socket is already connected,  ErrorCode 10156"

                Case SocketError.AddressNotAvailable

                    ExceptionMessage = "Requested Remote Ip address/Port Not Valid,  ErrorCode 10049"

                    ' Only this case also shows a modal box, so the calling thread waits until the
                    ' user dismisses it.
                    MsgBox("The Requested Remote Ip/Port " + ipAddress + ":" + CStr(tcpPort) +
                           " Is Not Available" + vbCr +
                           "Make sure Device on and Connected to Network." + vbCr +
                           " Make sure Settings, Ip Address/Port is correct. ErrorCode 10049")

                Case SocketError.TimedOut

                    ExceptionMessage = ipAddress + " Connection timeout, ErrorCode 10060"

                Case SocketError.ConnectionRefused

                    ExceptionMessage = ipAddress + " Refused Connection On Port :" + CStr(tcpPort) +
                        " ErrorCode 10061"

                    Exit Try

                Case Else

                    ' Codes not listed are reported by their numeric SocketError value.
                    ExceptionMessage = "Error occurred, ErrorCode: " + CStr(CInt(ex.SocketErrorCode))
                    Exit Try

            End Select

        Catch ex As InvalidOperationException

            ' This early Return still runs Finally, so the client is closed.
            ExceptionMessage = "Error:  " + ex.ToString

            ' RETURN ZERO
            Return Data0

        Catch ex As AccessViolationException

            ExceptionMessage = "Error AccessViolation occurred" + ex.ToString

        Catch ex As ArgumentNullException

            ExceptionMessage = "Error ArgumentNullException occurred" + ex.ToString

        Catch ex As Exception

            ExceptionMessage = "Error Exception occurred" + ex.ToString

        Finally

            ' Closed on every path, so a read that fails after the connect does not keep its socket.
            If tcpClient IsNot Nothing Then tcpClient.Close()

        End Try

        Return Data0

    End Function

    ' METHOD TO GET & ASIGN ACTUAL IDNAME VALUES FROM LIST

    Friend Function GetIdName(RegisterValue As Integer) As String

        ' Builds an eight-character name from ReturnedRegisters42 indices 9 to 12, which are
        ' registers 4209 to 4212 when the 4200 block was read. On a little-endian machine each
        ' register gives its low byte first, then its high byte, so 0x4241 becomes "AB". Zero
        ' bytes are appended as NUL characters.
        Dim NameString As String = ""
        Dim CharacterLetter As String = ""
        Dim ByteArray As Byte()
        Dim RegisterValue16 As UInt16
        Dim StartNo As Integer = 9
        Dim FinishNo As Integer = 12
        Dim Count As Integer

        ' The ASCII name programmed into the drive, two characters per register.
        ' METHOD TO GET & ASIGN ACTUAL IDNAME VALUES FROM LIST
        For Count = StartNo To FinishNo
            ' There is no Try here, so an array shorter than 13 elements throws to the caller;
            ' before any read the array is zero-filled and gives eight NULs.
            RegisterValue16 = ReturnedRegisters42(Count)

            ByteArray = BitConverter.GetBytes(RegisterValue16)
            CharacterLetter = ChrW(ByteArray(0))

            NameString = NameString + CharacterLetter

            CharacterLetter = ChrW(ByteArray(1))
            NameString = NameString + CharacterLetter
        Next

        Return NameString

    End Function

    Friend Function GetUnitIp(RegisterValue As Integer) As String

        ' Formats the bytes of responseDataB indices 1 and 2 as dotted decimal, low byte before
        ' high byte in each register, giving low1.high1.low2.high2. If responseDataB is Nothing or
        ' too short, the Catch swallows the error and the text built so far, possibly empty, is
        ' returned.
        Dim ByteString As String = ""
        Dim NameString As String = ""
        Dim StartNo As Integer
        Dim RegisterValue16 As UInt16
        Dim ByteArray As Byte()

        Try

            For StartNo = 1 To 2
                RegisterValue16 = responseDataB(StartNo)
                ByteArray = BitConverter.GetBytes(RegisterValue16)

                ' Assigning a Byte to a String gives its decimal text; for example, 200 becomes
                ' "200".
                ByteString = ByteArray(0)
                NameString = NameString + ByteString + "."

                ByteString = ByteArray(1)
                NameString = NameString + ByteString

                ' The separator is added only between the two registers, so the result has three
                ' dots.
                If StartNo = 1 Then NameString = NameString + "."
            Next

        Catch ex As Exception

        End Try

        Return NameString

    End Function

    Friend Function GetDeviceId(RegisterValue As Integer) As String

        ' Renders ReturnedRegisters indices 11 then 10 as two groups of four hex digits, high byte
        ' first, separated by a space; for example, 0x1A2B at 11 and 0x0304 at 10 give "1A2B
        ' 0304". The indices are relative to the Register start that was passed to
        ' ReadRegisterValues.
        Dim ReturnString As String

        ' For Classic with USB module, ID only available when connected to
        ' the USB gateway.
        ' For ethernet module ID available whether connected or not.
        ' METHOD TO GET & ASIGN ACTUAL SERVERID VALUES FROM LIST

        Dim HexString As String = ""
        Dim temp1 As String
        Dim temp2 As String
        Dim temp3 As String
        Dim ConvResp1 As UInt16
        Dim ByteArray As Byte()
        Dim no As Integer

        ReturnString = ""
        temp1 = ""
        temp2 = ""
        temp3 = ""

        Try
            ' GET DEVICE ID FROM LIST
            For no = 11 To 10 Step -1

                ConvResp1 = ReturnedRegisters(no)
                ByteArray = BitConverter.GetBytes(ConvResp1)

                temp1 = Hex(ByteArray(1))

                ' Hex of a byte gives one or two digits, so an odd length means one digit and a
                ' leading zero is added; for example, 0x0A gives "A", which becomes "0A".
                If Int(Len(temp1) / 2) * 2 <> Len(temp1) Then temp1 = "0" & temp1

                HexString = HexString + temp1

                temp2 = Hex(ByteArray(0))

                If Int(Len(temp2) / 2) * 2 <> Len(temp2) Then temp2 = "0" & temp2

                ' PUT SPACE AFTER FIRST REGISTER
                If no = 11 Then HexString = HexString + temp2 + " " Else HexString = HexString + temp2

                ' Updated on every pass, so if a later index is out of range and the Catch
                ' swallows it, the first group is still returned.
                ReturnString = HexString

            Next

        Catch ex As Exception

        End Try

        Return ReturnString

    End Function

    Friend Function GetDeviceMac(RegisterValue As Integer) As String

        ' Produces six colon-separated hex bytes from ReturnedRegisters indices 7, 6 and 5 in that
        ' order, high byte first within each register; for example, a word 0x0A0B contributes
        ' "0A:0B". An exception stops the loop and returns the part built so far.
        Dim temp1 As String = ""
        Dim temp2 As String = ""
        Dim HexString As String = ""
        Dim no As Integer
        Dim ConvResp1 As UInt16
        Dim ByteArray As Byte()

        Try
            ' GET DEVICE MAC FROM LIST
            For no = 7 To 5 Step -1

                ConvResp1 = ReturnedRegisters(no)
                ByteArray = BitConverter.GetBytes(ConvResp1)

                temp1 = Hex(ByteArray(1))

                If Int(Len(temp1) / 2) * 2 <> Len(temp1) Then temp1 = "0" & temp1

                ' The colon after the high byte is always added; only the low byte's trailing
                ' colon is left off on the last register.
                HexString = HexString + temp1 + ":"

                temp2 = Hex(ByteArray(0))

                If Int(Len(temp2) / 2) * 2 <> Len(temp2) Then temp2 = "0" & temp2

                ' DONT WANT COLON ON LAST - IE ONLY BETWEEN BYTES
                If no = 5 Then HexString = HexString + temp2 Else HexString = HexString + temp2 + ":"

            Next

        Catch ex As Exception

        End Try

        Return HexString

    End Function

    Friend Function ChargeState(RegisterValue As Integer) As String

        ' Maps a charge stage code to its label; any code not listed, such as 1, 2 or 8, returns
        ' "Unknown".
        Dim ReturnString As String = "Unknown"

        Select Case RegisterValue

            Case 0
                ReturnString = "Resting"

            Case 3
                ReturnString = "Absorb"

            Case 4
                ReturnString = "BulkMppt"

            Case 5
                ReturnString = "Float"

            Case 6
                ReturnString = "FloatMppt"

            Case 7
                ReturnString = "Equalize"

            Case 10
                ReturnString = "HyperVoc"

            Case 18
                ReturnString = "EqMppt"

            Case Else
                ReturnString = "Unknown"

        End Select

        Return ReturnString

    End Function

End Module
