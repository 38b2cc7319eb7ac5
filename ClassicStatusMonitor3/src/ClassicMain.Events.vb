' Sets up the main window for up to three networked devices and polls the first one on a timer. On
' load it copies each device's address, port, name and timeouts from saved settings into the
' shared ReadValue1 object, and shows or hides each display field and its label from the saved
' checkboxes. Because Load finishes before Shown, ReadValue1.UpdateTime is always set before Shown
' runs the first Classic1UpDate and starts myTimer1, and the timer then repeats that update.
' GetClassic1Data and GetClassic2Data each connect with a time limit and read 50 Modbus holding
' registers into ReadValue1. They report failures through ReadValue1's ExceptionMessage fields
' instead of letting exceptions escape.
Imports System.Net.Sockets

Imports System.Threading
Imports Modbus.Device
Imports Modbus
Partial Public Class ClassicMain
    Inherits System.Windows.Forms.Form


    Private Sub ClassicMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Window size and position come back from settings before any layout decisions below, so
        ' the width checks on the group boxes see the restored size.
        Me.Size = My.Settings.MyMainFormSize
        Me.Location = My.Settings.MyMainFormLocation

        ' These ReadValue1 fields become the single source the connect and register-read code
        ' uses, so they must be filled here before the first update in ClassicMain_Shown.
        ReadValue1.Classic1_Ip = My.Settings.Classic1IP
        ReadValue1.Classic1_Port = My.Settings.Classic1Port
        ReadValue1.Classic1_Name = My.Settings.Classic1Name
        ReadValue1.Classic1_Serial = My.Settings.Classic1Ser

        ReadValue1.C1Con_TimeOut = My.Settings.C1ConTimeOut
        ReadValue1.C1UpDate_Time = My.Settings.C1UpDateTime
        ' The setting is in minutes and the timer needs milliseconds, so 2 minutes gives 2 * 60000
        ' = 120000 ms. Timer.Interval must be at least 1, so C1UpDate_Time must be a positive
        ' number for the Interval assignment in ClassicMain_Shown to succeed.
        ReadValue1.UpdateTime = ReadValue1.C1UpDate_Time * 60000

        If (My.Settings.AddSecondClassic_check = True) Then
            Classic2GroupBox.Visible = True
        Else
            Classic2GroupBox.Visible = False
        End If

        If (My.Settings.AddThirdClassic_Check = True) Then
            Classic3GroupBox.Visible = True
        Else
            Classic3GroupBox.Visible = False
        End If

        ' The title has room for the address only at 150 pixels or more. For example, a box 140
        ' wide shows just the name, while one 200 wide shows "name   IP :  addr:port  , time". The
        ' time is the current time of day when the title is built, not the time of the last read.
        If Classic1GroupBox.Width >= 150 Then
            Classic1GroupBox.Text = My.Settings.Classic1Name & "   IP :  " & My.Settings.Classic1IP & ":" & My.Settings.Classic1Port & "  , " & TimeOfDay.ToShortTimeString
        Else
            Classic1GroupBox.Text = My.Settings.Classic1Name
        End If


        ' Each saved checkbox switches a data control and its caption label together, so a field
        ' is never shown without its label or the reverse.
        If My.Settings.CL1Show_V_In_Check = True Then
            C1Data1.Visible = True
            C1L1.Visible = True
        Else
            C1Data1.Visible = False
            C1L1.Visible = False
        End If

        If My.Settings.CL1Show_Watts_Check = True Then
            C1Data2.Visible = True
            C1L2.Visible = True
        Else
            C1Data2.Visible = False
            C1L2.Visible = False
        End If

        If My.Settings.Cl1Show_A_out_Check = True Then
            C1Data3.Visible = True
            C1L3.Visible = True
        Else
            C1Data3.Visible = False
            C1L3.Visible = False
        End If

        If My.Settings.CL1Show_KwhDay_Check = True Then
            C1Data4.Visible = True
            C1L4.Visible = True
        Else
            C1Data4.Visible = False
            C1L4.Visible = False
        End If

        If My.Settings.CL1AmpHours_Day_Check = True Then
            C1Data5.Visible = True
            C1L5.Visible = True
        Else
            C1Data5.Visible = False
            C1L5.Visible = False
        End If

        If My.Settings.CL1Charge_Status_Check = True Then
            ChargeStateLabel.Visible = True
        Else
            ChargeStateLabel.Visible = False
        End If

        If My.Settings.CL1AUX_Check = True Then
            CL1AUG_TableLayoutPa.Visible = True
            AUXLabel1.Visible = True
        Else
            CL1AUG_TableLayoutPa.Visible = False
            AUXLabel1.Visible = False
        End If

        If My.Settings.CL1Float_Time_Check = True Then
            C1Data6.Visible = True
            C1L6.Visible = True
        Else
            C1Data6.Visible = False
            C1L6.Visible = False
        End If

        ' This flag pairs C1Data8 with TotWattsBox rather than with a C1L label, so both of these
        ' controls hide and show as one.
        If My.Settings.CL18_Unused_Check = True Then
            C1Data8.Visible = True
            TotWattsBox.Visible = True
        Else
            C1Data8.Visible = False
            TotWattsBox.Visible = False
        End If

        ' Device 2 gets address, port, name and timeout but no serial number, unlike device 1.
        ReadValue1.Classic2_Ip = My.Settings.Classic2IP
        ReadValue1.Classic2_Port = My.Settings.Classic2Port
        ReadValue1.Classic2_Name = My.Settings.Classic2Name
        ReadValue1.C2Con_TimeOut = My.Settings.C2ConTimeOut

        ' Uses the same 150-pixel rule as the first box, and Classic2GroupBox_SizeChanged keeps
        ' applying it whenever the box is resized.
        If Classic2GroupBox.Width >= 150 Then
            Classic2GroupBox.Text = My.Settings.Classic2Name & "   IP :  " & My.Settings.Classic2IP & ":" & My.Settings.Classic2Port & "  , " & TimeOfDay.ToShortTimeString
        Else
            Classic2GroupBox.Text = My.Settings.Classic2Name
        End If


        If (My.Settings.AddSecondClassic_check = True) Then
            Classic2GroupBox.Visible = True
        Else
            Classic2GroupBox.Visible = False
        End If

        ' Device 2 has a battery-voltage field and a battery-temperature field
        ' (CL2_TempBat_Checked below) that the device 1 block does not switch.
        If My.Settings.CL2Show_V_Bat_Check = True Then
            C2DatBatVolt.Visible = True
            C2LBatv.Visible = True
        Else
            C2DatBatVolt.Visible = False
            C2LBatv.Visible = False
        End If

        If My.Settings.CL2Show_V_In_Check = True Then
            C2Data1.Visible = True
            C2L1.Visible = True
        Else
            C2Data1.Visible = False
            C2L1.Visible = False

        End If

        If My.Settings.CL2Show_Watts_Check = True Then
            C2Data2.Visible = True
            C2L2.Visible = True
        Else
            C2Data2.Visible = False
            C2L2.Visible = False
        End If

        If My.Settings.Cl2Show_A_out_Check = True Then
            C2Data3.Visible = True
            C2L3.Visible = True

        Else
            C2Data3.Visible = False
            C2L3.Visible = False
        End If

        If My.Settings.CL2Show_KwhDay_Check = True Then
            C2Data4.Visible = True
            C2L4.Visible = True
        Else
            C2Data4.Visible = False
            C2L4.Visible = False
        End If

        If My.Settings.CL2AmpHours_Day_Check = True Then
            C2Data5.Visible = True
            C2L5.Visible = True
        Else
            C2Data5.Visible = False
            C2L5.Visible = False
        End If

        If My.Settings.CL2Charge_Status_Check = True Then
            C2DataChrState.Visible = True
            Cl2ChrgStatLab.Visible = True
        Else
            C2DataChrState.Visible = False
            Cl2ChrgStatLab.Visible = False
        End If

        If My.Settings.CL2AUX_Check = True Then
            CL2AUG_TableLayoutPanelTableLayoutPanel.Visible = True
            AUXC2Label.Visible = True
        Else
            CL2AUG_TableLayoutPanelTableLayoutPanel.Visible = False
            AUXC2Label.Visible = False
        End If

        If My.Settings.CL2Float_Time_Check = True Then
            C2Data6.Visible = True
            C2L6.Visible = True
        Else
            C2Data6.Visible = False
            C2L6.Visible = False
        End If

        If My.Settings.CL2_TempBat_Checked = True Then
            C2Data7.Visible = True
            C2L7.Visible = True
        Else
            C2Data7.Visible = False
            C2L7.Visible = False
        End If

        ' Device 3 is configured exactly like device 2, field for field.
        ReadValue1.Classic3_Ip = My.Settings.Classic3IP
        ReadValue1.Classic3_Port = My.Settings.Classic3Port
        ReadValue1.Classic3_Name = My.Settings.Classic3Name
        ReadValue1.C3Con_TimeOut = My.Settings.C3ConTimeOut

        If Classic3GroupBox.Width >= 150 Then
            Classic3GroupBox.Text = My.Settings.Classic3Name & "   IP :  " & My.Settings.Classic3IP & ":" & My.Settings.Classic3Port & "  , " & TimeOfDay.ToShortTimeString
        Else
            Classic3GroupBox.Text = My.Settings.Classic3Name
        End If


        If (My.Settings.AddThirdClassic_Check = True) Then
            Classic3GroupBox.Visible = True
        Else
            Classic3GroupBox.Visible = False
        End If

        ' The same paired-visibility rule applies to all of device 3's data controls and labels.
        If My.Settings.CL3Show_V_Bat_Check = True Then
            C3DatBatVolt.Visible = True
            C3LBatv.Visible = True
        Else
            C3DatBatVolt.Visible = False
            C3LBatv.Visible = False
        End If

        If My.Settings.CL3Show_V_In_Check = True Then
            C3Data1.Visible = True
            C3L1.Visible = True
        Else
            C3Data1.Visible = False
            C3L1.Visible = False
        End If

        If My.Settings.CL3Show_Watts_Check = True Then
            C3Data2.Visible = True
            C3L2.Visible = True
        Else
            C3Data2.Visible = False
            C3L2.Visible = False
        End If


        If My.Settings.Cl3Show_A_out_Check = True Then
            C3Data3.Visible = True
            C3L3.Visible = True
        Else
            C3Data3.Visible = False
            C3L3.Visible = False
        End If

        If My.Settings.CL3Show_KwhDay_Check = True Then
            C3Data4.Visible = True
            C3L4.Visible = True
        Else
            C3Data4.Visible = False
            C3L4.Visible = False
        End If

        If My.Settings.CL3AmpHours_Day_Check = True Then
            C3Data5.Visible = True
            C3L5.Visible = True
        Else
            C3Data5.Visible = False
            C3L5.Visible = False
        End If

        If My.Settings.CL3Charge_Status_Check = True Then
            C3DataChrState.Visible = True
            Cl3ChrgStatLab.Visible = True
        Else
            C3DataChrState.Visible = False
            Cl3ChrgStatLab.Visible = False
        End If

        If My.Settings.CL3AUX_Check = True Then
            CL3AUG_TableLayoutPanelTableLayoutPanel.Visible = True
            AUXC3Label.Visible = True
        Else
            CL3AUG_TableLayoutPanelTableLayoutPanel.Visible = False
            AUXC3Label.Visible = False
        End If

        If My.Settings.CL3Float_Time_Check = True Then
            C3Data6.Visible = True
            C3L6.Visible = True
        Else
            C3Data6.Visible = False
            C3L6.Visible = False
        End If

        If My.Settings.CL3_TempBat_Checked = True Then
            C3Data7.Visible = True
            C3L7.Visible = True
        Else
            C3Data7.Visible = False
            C3L7.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Runs the first update at once instead of waiting a full interval, then arms the repeating
    ''' timer with the interval computed in ClassicMain_Load.
    ''' </summary>
    Private Sub ClassicMain_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Classic1UpDate()

        ' Setting Interval before Enabled means the first tick fires one full UpdateTime after the
        ' initial update.
        myTimer1.Interval = ReadValue1.UpdateTime
        myTimer1.Enabled = True
        myTimer1.Start()
    End Sub


    
    ''' <summary>
    ''' Stops the timer before working, so the next interval is counted from the end of this update,
    ''' not from this tick.
    ''' </summary>
    Private Sub myTimer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles myTimer1.Tick
        myTimer1.Enabled = False
        myTimer1.Stop()
        ' While the settings form is open no update runs and the timer is left stopped, so ticks
        ' end here until something starts myTimer1 again.
        If ClassicSettings.Visible Then
        Else
            Classic1UpDate()

            ' Interval is read again from ReadValue1 on each tick, so a changed UpdateTime takes
            ' effect on the next cycle without restarting the form.
            myTimer1.Interval = ReadValue1.UpdateTime
            myTimer1.Enabled = True
            myTimer1.Start()

        End If
    End Sub

    ''' <summary>
    ''' Hovering over the first settings image reveals the second one. That second image hides
    ''' itself in its own MouseLeave handler.
    ''' </summary>
    Private Sub SettingsPictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles SettingsPictureBox1.MouseHover
        SettingsPictureBox2.Visible = True
    End Sub

    ''' <summary>
    ''' A single ClassicSettings form is reused. If it is already open it is only brought forward,
    ''' and otherwise it is made visible.
    ''' </summary>
    Private Sub SettingsPictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SettingsPictureBox1.MouseUp

        If ClassicSettings.Visible Then
            ClassicSettings.BringToFront()
        Else
            ClassicSettings.Visible = True
        End If
    End Sub

    Private Sub SettingsPictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles SettingsPictureBox2.MouseHover
        SettingsPictureBox2.Visible = True
    End Sub

    Private Sub SettingsPictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles SettingsPictureBox2.MouseLeave
        SettingsPictureBox2.Visible = False
    End Sub
    ''' <summary>
    ''' Unlike the first image, this one restores an already open settings window to normal size and
    ''' re-enables its maximize box instead of only raising it.
    ''' </summary>
    Private Sub SettingsPictureBox2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SettingsPictureBox2.MouseUp
        If ClassicSettings.Visible Then
            ClassicSettings.WindowState = FormWindowState.Normal
            ClassicSettings.MaximizeBox = True
        Else
            ClassicSettings.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' This handler is wired to both Classic1GroupBox and Classic2GroupBox SizeChanged, so resizing
    ''' either box rebuilds the first box's title. It takes name, address and port from ReadValue1
    ''' rather than from My.Settings.
    ''' </summary>
    Private Sub Classic1GroupBox_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Classic1GroupBox.SizeChanged, Classic2GroupBox.SizeChanged
        If Classic1GroupBox.Width >= 150 Then
            Classic1GroupBox.Text = ReadValue1.Classic1_Name & "   IP :   " & ReadValue1.Classic1_Ip & ":" & ReadValue1.Classic1_Port & "  , " & TimeOfDay.ToShortTimeString
        Else
            Classic1GroupBox.Text = ReadValue1.Classic1_Name
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the second box title with the name from My.Settings, but the address and port from
    ''' ReadValue1.
    ''' </summary>
    Private Sub Classic2GroupBox_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Classic2GroupBox.SizeChanged
        If Classic2GroupBox.Width >= 150 Then
            Classic2GroupBox.Text = My.Settings.Classic2Name & "   IP :  " & ReadValue1.Classic2_Ip & ":" & ReadValue1.Classic2_Port & "  , " & TimeOfDay.ToShortTimeString
        Else
            Classic2GroupBox.Text = My.Settings.Classic2Name
        End If

    End Sub

    Private Sub Classic3GroupBox_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Classic3GroupBox.SizeChanged
        If Classic3GroupBox.Width >= 150 Then
            Classic3GroupBox.Text = My.Settings.Classic3Name & "   IP :  " & ReadValue1.Classic3_Ip & ":" & ReadValue1.Classic3_Port & "  , " & TimeOfDay.ToShortTimeString
        Else
            Classic3GroupBox.Text = My.Settings.Classic3Name
        End If


    End Sub
    ''' <summary>
    ''' Connects to device 1, reads its registers into ReadValue1.ReturnedRegisters1, and records
    ''' any failure in ExceptionMessage1. Callers must check that message and the array length; no
    ''' exception leaves this method.
    ''' </summary>
    Friend Sub GetClassic1Data()
        ' All three messages are cleared here, so any device 2 or 3 message from an earlier cycle
        ' is gone once device 1 is read.
        ReadValue1.ExceptionMessage1 = ""
        ReadValue1.ExceptionMessage2 = ""
        ReadValue1.ExceptionMessage3 = ""

        ' ReDim without Preserve allocates a fresh zero-filled array of 151 elements (0 to 150).
        ' Any failure path therefore leaves 151 zeros rather than the previous cycle's values.
        ReDim ReadValue1.ReturnedRegisters1(150)
        Try

            Using Client1 = New System.Net.Sockets.TcpClient()
                ' BeginConnect starts the connection in the background, so the wait below can
                ' enforce the configured timeout.
                Dim connectResult1 As IAsyncResult = Client1.BeginConnect(ReadValue1.Classic1_Ip, ReadValue1.Classic1_Port, Nothing, Nothing)
                Dim C1AvailWaitHandle = connectResult1.AsyncWaitHandle

                Dim asyncWaitResult As Boolean
                Try
                    ' Waits at most C1Con_TimeOut seconds, so a setting of 5 gives a 5-second
                    ' limit. The result is True if the connect attempt finished in time, whether
                    ' it succeeded or failed.
                    asyncWaitResult = connectResult1.AsyncWaitHandle.WaitOne(TimeSpan.FromSeconds(CDbl(ReadValue1.C1Con_TimeOut)), False)

                    If Not asyncWaitResult Then
                        Client1.Close()
                        ReadValue1.ExceptionMessage1 = "C1 No Device Found At " & ReadValue1.Classic1_Ip & ":" & ReadValue1.Classic1_Port
                        ' This throw is caught by the handler just below, which overwrites the
                        ' message set above and returns. Leaving the Using block then disposes the
                        ' client.
                        Throw New TimeoutException
                    End If

                Catch ex As TimeoutException
                    asyncWaitResult = False
                    C1AvailWaitHandle.Close()
                    ReadValue1.ExceptionMessage1 = "  C1 No Device Found Or Connection timed out At " & ReadValue1.Classic1_Ip & ":" & ReadValue1.Classic1_Port
                    ' Returning here skips the Modbus read, so ReturnedRegisters1 keeps the 151
                    ' zeros from the ReDim above.
                    Return
                End Try
                ' The connect completed in time; its wait handle is no longer needed.
                C1AvailWaitHandle.Close()

                ' A connect attempt that ended in an error still signals the wait handle.
                ' Connected is then False and the Else branch records the failure. And evaluates
                ' both operands.
                If asyncWaitResult And Client1.Connected Then

                    ' The Modbus master sends its requests over the already connected TcpClient.
                    Dim master As ModbusIpMaster = ModbusIpMaster.CreateIp(Client1)
                    ' Each response gets 1000 ms, and a failed request is retried up to 3 times
                    ' before the read throws. The outer catches then turn that error into a
                    ' message.
                    master.Transport.ReadTimeout = 1000
                    master.Transport.Retries = 3
                    ' Reads 50 consecutive holding registers starting at address 4101. On success
                    ' the result has 50 entries, which replace the 151-element placeholder.
                    ReadValue1.responseData1 = master.ReadHoldingRegisters(4101, 50)
                    ' The socket is closed as soon as the registers are in hand, because the copy
                    ' below needs only the returned array.
                    Client1.Close()
                    Dim length As Integer = ReadValue1.responseData1.Length
                    ' The array is resized to exactly the returned count, so 50 registers give
                    ' indices 0 to 49.
                    ReDim ReadValue1.ReturnedRegisters1(length - 1)
                    Array.Copy(ReadValue1.responseData1, ReadValue1.ReturnedRegisters1, length)

                Else
                    ReadValue1.ExceptionMessage1 = "C1 Not Available No Device Found At  Ip/Port  " & ReadValue1.Classic1_Ip & ":" & ReadValue1.Classic1_Port

                End If
            End Using

        Catch ex As System.Net.Sockets.SocketException
            ' Maps the socket error code to a readable message. Each message is prefixed C1 so the
            ' display can tell which device failed.
            Select Case ex.SocketErrorCode
                Case Sockets.SocketError.AccessDenied

                    ReadValue1.ExceptionMessage1 = "C1 Permission denied From Remote Device 10013"
                Case Sockets.SocketError.Fault

                    ReadValue1.ExceptionMessage1 = "C1 Bad Ip Address  10014 "
                Case Sockets.SocketError.TimedOut

                    ReadValue1.ExceptionMessage1 = ReadValue1.Classic1_Ip & "  C1 Connection timeout,  Not Available or Lost Connection"
                Case Sockets.SocketError.ConnectionRefused

                    ReadValue1.ExceptionMessage1 = ReadValue1.Classic1_Ip & "  C1 Refused Connection On Port :" & ReadValue1.Classic1_Port & "  10061"
                Case Sockets.SocketError.IsConnected

                    ReadValue1.ExceptionMessage1 = "C1 Socket is already connected 10156"
                Case Sockets.SocketError.AddressNotAvailable

                    ReadValue1.ExceptionMessage1 = "C1 Requested Remote Ip address/Port Not Valid  10049"
                    ' Only this error also shows a modal message box. The box blocks the caller,
                    ' and the timer stays stopped, until the user closes it.
                    MsgBox("C1 The Requested Remote Ip/Port " & ReadValue1.Classic1_Ip & ":" & ReadValue1.Classic1_Port & " Is Not Available" & ControlChars.Cr & "Make sure Device on and Connected to Network." & ControlChars.Cr & " Make sure Settings, Ip Address/Port is correct.  10049")
                Case Else
                    ' Any other socket error falls back to a generic message that includes the
                    ' error code.
                    ReadValue1.ExceptionMessage1 = "Error occurred" & CType(ex.SocketErrorCode, String)
            End Select
        Catch ex As System.InvalidOperationException
            ' ex.ToString includes the stack trace, so these messages can be long.
            ReadValue1.ExceptionMessage1 = "C1 Error:  " & ex.ToString

        Catch ex As System.AccessViolationException
            'Can occur if your write buffer, say, is longer than the buffer you have
            'allocated (not possible in C# (without "unsafe"), but possible in C++/CLI,
            'for example).  It can also occur when using some database stuff (IBM DB2).
            ReadValue1.ExceptionMessage1 = "C1 Error AccessViolation occurred" & ex.ToString

        Catch ex As System.ArgumentNullException
            ReadValue1.ExceptionMessage1 = "C1 Error ArgumentNullException occurred " & ex.ToString

        Catch ex As System.Exception
            ' This last catch turns every remaining exception into a message, so a failed read
            ' never ends the polling cycle with an exception.
            ReadValue1.ExceptionMessage1 = "C1 Error Exception occurred" & ex.ToString
        End Try

    End Sub
    ''' <summary>
    ''' Reads device 2 in the same way as GetClassic1Data, filling ReturnedRegisters2 and
    ''' ExceptionMessage2. It clears none of the messages at the start.
    ''' </summary>
    Friend Sub GetClassic2Data()

        ' Zero-fills 151 elements so that any failure leaves zeros in ReturnedRegisters2 rather
        ' than old readings.
        ReDim ReadValue1.ReturnedRegisters2(150)

        Try

            Using tcpClient2 = New System.Net.Sockets.TcpClient()

                ' The connect starts asynchronously so the wait below can apply C2Con_TimeOut.
                Dim connectResult As IAsyncResult = tcpClient2.BeginConnect(ReadValue1.Classic2_Ip, ReadValue1.Classic2_Port, Nothing, Nothing)
                Dim C2AvailWaitHandle = connectResult.AsyncWaitHandle

                'Wait for the connection to complete, or for timeout
                Dim asyncWaitResult As Boolean
                Try
                    ' C2Con_TimeOut is in seconds, the same as device 1's timeout.
                    asyncWaitResult = connectResult.AsyncWaitHandle.WaitOne(TimeSpan.FromSeconds(CDbl(ReadValue1.C2Con_TimeOut)), False)

                    If Not asyncWaitResult Then
                        tcpClient2.Close()
                        ReadValue1.ExceptionMessage2 = "C2 No Device Found At " & ReadValue1.Classic2_Ip
                        ' This throw is caught by the handler just below, which replaces the
                        ' message and returns. The Finally clause still closes the wait handle,
                        ' and the Using block disposes the client.
                        Throw New TimeoutException
                    Else
                        ' EndConnect finishes the attempt and raises a SocketException if the
                        ' connection failed, such as a refused port. The outer SocketException
                        ' catch then reports it, instead of the Connected check below.
                        tcpClient2.EndConnect(connectResult)
                    End If

                Catch ex As TimeoutException
                    asyncWaitResult = False
                    ReadValue1.ExceptionMessage2 = "  C2 No Device Found Or Connection timed out At " & ReadValue1.Classic2_Ip & ":" & ReadValue1.Classic2_Port

                    Return
                Finally
                    ' Finally closes the wait handle on every path, including the early Return on
                    ' timeout.
                    C2AvailWaitHandle.Close()

                End Try

                ' After EndConnect succeeds, Connected should be True, so the Else branch mainly
                ' covers a connection that dropped before this check.
                If asyncWaitResult And tcpClient2.Connected Then
                    Dim master As ModbusIpMaster = ModbusIpMaster.CreateIp(tcpClient2)
                    master.Transport.ReadTimeout = 1000
                    master.Transport.Retries = 3

                    ' Same register window as device 1: 50 registers from address 4101, 1000 ms
                    ' per response, up to 3 retries.
                    ReadValue1.responseData2 = master.ReadHoldingRegisters(4101, 50)
                    tcpClient2.Close()
                    Dim length As Integer = ReadValue1.responseData2.Length
                    ' The array shrinks to the returned count, so callers index 0 to length - 1,
                    ' which is 0 to 49 for a full read.
                    ReDim ReadValue1.ReturnedRegisters2(length - 1)
                    Array.Copy(ReadValue1.responseData2, ReadValue1.ReturnedRegisters2, length)
                Else
                    ReadValue1.ExceptionMessage2 = "C2 Not Available No Device Found At  Ip/Port  " & ReadValue1.Classic2_Ip & ":" & ReadValue1.Classic2_Port
                End If
            End Using
        Catch ex As System.Net.Sockets.SocketException
            ' Socket errors are translated just as for device 1, but with a C2 prefix.
            Select Case ex.SocketErrorCode
                Case Sockets.SocketError.AccessDenied

                    ReadValue1.ExceptionMessage2 = "C2 Permission denied From Remote Device 10013"
                Case Sockets.SocketError.Fault

                    ReadValue1.ExceptionMessage2 = "C2 Bad Ip Address  10014 "
                Case Sockets.SocketError.TimedOut

                    ReadValue1.ExceptionMessage2 = ReadValue1.Classic2_Ip & "  C2 Connection timeout,  Not Available or Lost Connection"
                Case Sockets.SocketError.ConnectionRefused

                    ReadValue1.ExceptionMessage2 = ReadValue1.Classic2_Ip & "  C2 Refused Connection On Port :" & ReadValue1.Classic2_Port & "  10061"
                Case Sockets.SocketError.IsConnected

                    ReadValue1.ExceptionMessage2 = "C2 Socket is already connected 10156"
                Case Sockets.SocketError.AddressNotAvailable

                    ReadValue1.ExceptionMessage2 = "C2 Requested Remote Ip address/Port Not Valid  10049"
                    ' As for device 1, only the unavailable-address error also raises a blocking
                    ' message box.
                    MsgBox("C2 The Requested Remote Ip/Port " & ReadValue1.Classic2_Ip & ":" & ReadValue1.Classic2_Port & " Is Not Available" & ControlChars.Cr & "Make sure Device on and Connected to Network." & ControlChars.Cr & " Make sure Settings, Ip Address/Port is correct.  10049")
                Case Else
                    ReadValue1.ExceptionMessage2 = "C2 Error occurred" & CType(ex.SocketErrorCode, String)
            End Select
        Catch ex As System.InvalidOperationException
            ReadValue1.ExceptionMessage2 = "C2 Error:  " & ex.ToString

        Catch ex As System.AccessViolationException
            'Can occur if your write buffer, say, is longer than the buffer you have
            'allocated (not possible in C# (without "unsafe"), but possible in C++/CLI,
            'for example).  It can also occur when using some database stuff (IBM DB2).
            ReadValue1.ExceptionMessage2 = "C2 Error AccessViolation occurred" & ex.ToString

        Catch ex As System.ArgumentNullException
            ReadValue1.ExceptionMessage2 = "C2 Error ArgumentNullException occurred " & ex.ToString
        Catch ex As System.Exception
            ' Catches every remaining exception, so errors from the Modbus read or the array copy
            ' end up in ExceptionMessage2 and never reach the caller.
            ReadValue1.ExceptionMessage2 = "C2 Error Exception occurred" & ex.ToString
        End Try

    End Sub

End Class
