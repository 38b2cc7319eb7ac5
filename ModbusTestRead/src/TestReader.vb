' Reads a block of Modbus holding registers from a device over TCP when the start button is
' pressed, and shows the values in several formats. Text-change handlers keep the public Test_
' fields in step with the address, port, start-register and count boxes, and the load handler
' seeds the address and port from the defaults. The click handler parses the start and count boxes
' again, opens a new TcpClient and reads through a ModbusIpMaster. It fills up to ten per-register
' boxes, then builds decimal, hex and binary strings for every register read. Socket failures are
' turned into specific messages, and the client is closed afterwards.
Imports System.Net
Imports System.Net.Sockets
Imports Modbus.Device


Public Class TestReader

    ''' <summary>
    ''' These defaults are copied into the address and port boxes at load; 502 is the standard
    ''' Modbus TCP port.
    ''' </summary>
    Public ipAddress As String = "192.168.0.100"
    Public tcpPort As Integer = 502
    ''' <summary>
    ''' The start and count values are overwritten by the text handlers and again by the click
    ''' handler before any read.
    ''' </summary>
    Public Test_StartRegister As Integer = 4101
    Public Test_NumbOf As Integer = 4

    Public Test_ipAddress As String
    Public Test_tcpPort As UShort
    ''' <summary>
    ''' The client is kept as a field across clicks; each click replaces it with a new connection
    ''' and closes it at the end.
    ''' </summary>
    Public IpClient As TcpClient
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Test_ipAddress = TextBox1.Text
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        ' Empty or not a port number gives 0, which the Read reports as not available.
        UShort.TryParse(TextBox2.Text, Test_tcpPort)
    End Sub

    Private Sub StartButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton1.Click
        Try
            ' The box holds a 1-based register number and the read uses a 0-based address, so 4101
            ' becomes 4100. Entering 0 gives -1, so CUShort throws, and the message box ends the
            ' click before any connection is made.
            Test_StartRegister = CUShort(StartRegisterTextBox.Text - 1)
            Test_NumbOf = CUShort(NumOfRegisterTextBox.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' Clearing the boxes first means that boxes beyond the registers read stay empty.
        Data1TextBox.Text = ""
        Data2TextBox.Text = ""
        Data3TextBox.Text = ""
        Data4TextBox.Text = ""
        Data5TextBox.Text = ""
        Data6TextBox.Text = ""
        Data7TextBox.Text = ""
        Data8TextBox.Text = ""
        Data9TextBox.Text = ""
        Data10TextBox.Text = ""
        HexTextBox.Text = ""
        DecTextBox.Text = ""
        Try
            Try
                IpClient = New TcpClient(Test_ipAddress, Test_tcpPort)
                Dim master As ModbusIpMaster = ModbusIpMaster.CreateIp(IpClient)
                ' Its length is the number of registers read, and it bounds the loop below.
                Dim valModbusUshort As UInt16() = master.ReadHoldingRegisters(Test_StartRegister, Test_NumbOf)
                ' With fewer than ten registers, the first out-of-range index throws and the empty
                ' catch skips the rest, leaving those boxes blank. Registers past the tenth appear
                ' only in the strings built below.
                Try
                    Data1TextBox.Text = valModbusUshort(0)
                    Data2TextBox.Text = valModbusUshort(1)
                    Data3TextBox.Text = valModbusUshort(2)
                    Data4TextBox.Text = valModbusUshort(3)
                    Data5TextBox.Text = valModbusUshort(4)
                    Data6TextBox.Text = valModbusUshort(5)
                    Data7TextBox.Text = valModbusUshort(6)
                    Data8TextBox.Text = valModbusUshort(7)
                    Data9TextBox.Text = valModbusUshort(8)
                    Data10TextBox.Text = valModbusUshort(9)
                Catch
                End Try

                Dim r As Integer

                Dim temp1s As String = ""
                Dim temp2s As String = ""
                Dim strDecs As String = ""
                Dim tempValh1 As String = ""
                Dim tempValr1 As String = ""
                Dim Strhexs As String = ""
                Dim strbin As String = ""
                Dim tempVal As UInt16
                Dim bytes() As Byte
                ' Each pass appends one register to the decimal, hex and binary strings and
                ' rewrites the boxes, so after the last pass they hold the whole block. The last
                ' register gets no trailing separator.
                For r = 0 To valModbusUshort.Length - 1

                    tempVal = valModbusUshort(r)
                    ' GetBytes gives the low byte first on a little-endian machine, so bytes(1) is
                    ' the high byte and is written first: 4660 (0x1234) gives "18 | 52".
                    bytes = BitConverter.GetBytes(tempVal)
                    temp1s = bytes(1)
                    strDecs = strDecs & temp1s & " | "
                    temp2s = bytes(0)
                    If r = valModbusUshort.Length - 1 Then
                        strDecs = strDecs & temp2s
                    Else
                        strDecs = strDecs & temp2s & "   -   "
                    End If
                    DecTextBox.Text = strDecs

                    tempValh1 = Hex(bytes(1))
                    ' Hex of a byte is one or two digits; an odd length gets a leading zero, so 10
                    ' becomes "0A" and every byte shows as two digits.
                    If Int(Len(tempValh1) / 2) * 2 <> Len(tempValh1) Then
                        tempValh1 = "0" & tempValh1
                    End If

                    Strhexs = Strhexs & tempValh1 & " | "

                    tempValr1 = Hex(bytes(0))
                    If Int(Len(tempValr1) / 2) * 2 <> Len(tempValr1) Then
                        tempValr1 = "0" & tempValr1
                    End If

                    If r = valModbusUshort.Length - 1 Then
                        Strhexs = Strhexs & tempValr1
                    Else
                        Strhexs = Strhexs & tempValr1 & "   -   "
                    End If

                    HexTextBox.Text = Strhexs

                    If r = valModbusUshort.Length - 1 Then
                        ' The whole 16-bit value is padded to sixteen digits, so 5 becomes
                        ' 0000000000000101.
                        strbin = strbin & Convert.ToString(CInt(tempVal), 2).PadLeft(16, "0")
                    Else
                        strbin = strbin & Convert.ToString(CInt(tempVal), 2).PadLeft(16, "0") & "   -   "
                    End If
                    BinTextBox.Text = strbin
                Next
            Catch ex As Sockets.SocketException
                ' The trailing number in each message is the numeric Winsock code of that
                ' SocketError value.
                Select Case ex.SocketErrorCode
                    Case Sockets.SocketError.AccessDenied
                        MsgBox("Permission denied From Remote Device 10013")
                    Case Sockets.SocketError.Fault
                        MsgBox(" Bad Ip Address  10014")
                    Case Sockets.SocketError.ConnectionRefused
                        MsgBox("The Requested Remote Ip/Port " & Test_ipAddress & ":" & Test_tcpPort & _
                               vbCr & " Is Not Available, Maybe Buzzy" & vbCr & " Make sure Device on and Connected to Network." & vbCr _
                                & " Make sure Settings, Ip Address/Port is correct. 10061")
                    Case Sockets.SocketError.AddressNotAvailable
                        MsgBox("The Requested Remote Ip/Port " & Test_ipAddress & ":" & Test_tcpPort & _
                               " Is Not Available" & vbCr & "Make sure Device on and Connected to Network." & vbCr & " Make sure Settings, Ip Address/Port is correct.  10049")
                    Case Else
                        MsgBox("Error occurred" & ex.SocketErrorCode)
                End Select
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Finally
            ' This runs whether the read succeeded or threw, so the socket is released after any
            ' failure.
            If IpClient IsNot Nothing AndAlso IpClient.Connected Then
                IpClient.Close()
            End If
        End Try

        ' IpClient may still hold the previous click's client if the constructor threw.
        If IpClient IsNot Nothing Then
            IpClient.Close()
        End If

    End Sub

    ''' <summary>
    ''' Assigning the boxes also raises their TextChanged handlers; the fields are then set directly
    ''' as well.
    ''' </summary>
    Private Sub TestReader_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        TextBox1.Text = ipAddress
        TextBox2.Text = tcpPort
        Test_ipAddress = ipAddress
        Test_tcpPort = tcpPort
    End Sub

    ''' <summary>
    ''' A non-numeric entry clears the box. The click handler parses the box again before reading.
    ''' </summary>
    Private Sub NumOfRegisterTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumOfRegisterTextBox.TextChanged
        If IsNumeric(Trim(NumOfRegisterTextBox.Text)) = True Then
            Test_NumbOf = NumOfRegisterTextBox.Text
        Else
            NumOfRegisterTextBox.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' This stores the number as typed, without the minus one that the click handler applies.
    ''' </summary>
    Private Sub StartRegisterTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartRegisterTextBox.TextChanged
        If IsNumeric(Trim(StartRegisterTextBox.Text)) = True Then
            Test_StartRegister = StartRegisterTextBox.Text
        Else
            StartRegisterTextBox.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Opens a fixed web page with the shell's default handler.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.nordetec.com/firmware.php")
    End Sub
End Class
