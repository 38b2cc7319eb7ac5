Imports System.Drawing
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Xunit

Public Class MonitorTests

    <Fact>
    Public Sub PollFillsClassic1OnStartAndOnEachTick()
        Dim device = StartDevice(PollRegisters)
        PointSettings(device.Port)
        ' At the same scale as "5" becoming a 5000 ms interval in the dialog test, this is about 1
        ' ms, so the next tick follows the first poll almost at once.
        Settings.C1UpDateTime = "0.001"
        Dim form = ShowMain()
        ' Each expected text is the register from PollRegisters over ten: 532 gives 53.2 V, 987
        ' gives 98.7 V, 125 gives 12.5 A, 25 gives 2.5 Kwh.
        Assert.Equal("Float", form.ChargeStateLabel.Text)
        Assert.Equal("53.2 V", form.BatVoltLabel.Text)
        Assert.Equal("98.7 V", form.C1Data1.Text)
        Assert.Equal("650 W", form.C1Data2.Text)
        Assert.Equal("12.5 A", form.C1Data3.Text)
        Assert.Equal("2.5 Kwh", form.C1Data4.Text)
        Assert.Equal("47 Ah", form.C1Data5.Text)
        ' Register 4137 holds 150 s of float time, 2.5 minutes, which shows as whole minutes: "2
        ' m".
        Assert.Equal("2 m", form.C1Data6.Text)
        ' 25.3 C converted is 25.3 × 9 / 5 + 32 = 77.54, shown to one decimal as 77.5 F.
        Assert.Equal("77.5 F", form.C1Data7.Text)
        ' Register 4129 holds 16384, which PollRegisters lists as AUX 1 on and AUX 2 off, giving
        ' green and red.
        Assert.Equal("led_green", ImageName(form.AUG1LedBox.Image))
        Assert.Equal("led_red", ImageName(form.AUX2LedBox.Image))
        Assert.Equal("led_blue", ImageName(form.ConectLedBox1.Image))
        Assert.False(form.ErrorPicture_Box1.Visible)
        Assert.Equal("Classic Status Monitor   BAT : 53.2 V  Status : Float", form.Text)
        ' Only the start of the caption is fixed; what follows the comma is not checked.
        Assert.StartsWith("My Classic 1   IP :  127.0.0.1:" & device.Port & "  , ", form.Classic1GroupBox.Text)

        ' The next tick polls again and finds the device gone.
        device.Stop()
        ' Pump waits for the error picture for at most 10 seconds, so a failed wait surfaces at
        ' the assertion below rather than hanging.
        Pump(Function() form.ErrorPicture_Box1.Visible)
        Assert.Equal("led_yellow", ImageName(form.ConectLedBox1.Image))
        form.Close()
    End Sub

    <Fact>
    Public Sub UnreachableClassic1ShowsTheErrorWhileClassic2StillUpdates()
        Dim device = StartDevice(PollRegisters)
        Dim closed = ClosedPort()
        PointSettings(closed, device.Port)
        Dim form = ShowMain()
        Assert.True(form.ErrorPicture_Box1.Visible)
        ' The port in the message comes from the settings, so the test builds its expected text
        ' from the same closed port.
        Assert.Equal("C1 Not Available No Device Found At  Ip/Port  127.0.0.1:" & closed, form.ExceptionMessageTextLabel.Text)
        Assert.Equal("led_yellow", ImageName(form.ConectLedBox1.Image))
        Assert.Equal("650 W", form.C2Data2.Text)
        Assert.Equal("led_blue", ImageName(form.ConectLedBox2.Image))
        ' The total counts only Classic 2's 650 W, since Classic 1 gave no reading.
        Assert.Equal("650W", form.C1Data8.Text)
        form.Close()
        device.Stop()
    End Sub

    <Fact>
    Public Sub SilentClassic1IsAskedAgainBeforeTheErrorShows()
        ' Accepts one connection but never replies, so every request from the monitor runs into
        ' its read timeout.
        Dim silent As New TcpListener(IPAddress.Loopback, 0)
        silent.Start()
        Dim requests = 0
        Dim listen As New Thread(Sub()
                                     Using client = silent.AcceptTcpClient()
                                         Dim frame(11) As Byte
                                         ' Each Modbus read request the master sends is 12 bytes,
                                         ' so each Read here counts as one request until the
                                         ' monitor closes the socket.
                                         While client.GetStream().Read(frame, 0, 12) > 0
                                             requests += 1
                                         End While
                                     End Using
                                 End Sub)
        listen.IsBackground = True
        listen.Start()
        PointSettings(CType(silent.LocalEndpoint, IPEndPoint).Port)
        Dim form = ShowMain()
        ' Four requests are the first send plus the master's default three retries, each made
        ' after a timed-out read.
        Assert.Equal(4, requests)
        Assert.StartsWith("C1 Error Exception occurred", form.ExceptionMessageTextLabel.Text)
        Assert.True(form.ErrorPicture_Box1.Visible)
        form.Close()
        silent.Stop()
    End Sub

    <Fact>
    Public Sub Classic2And3FillTheirPanelsAndTotalWattsIsTheSum()
        ' device1 serves both Classic 1 and Classic 3, so those two panels show the same readings.
        Dim device1 = StartDevice(PollRegisters)
        Dim device2 = StartDevice({"4114 485", "4118 300", "4119 1024"})
        PointSettings(device1.Port, device2.Port, device1.Port)
        Dim form = ShowMain()
        Assert.Equal("48.5 V", form.C2DatBatVolt.Text)
        Assert.Equal("BulkMppt", form.C2DataChrState.Text)
        Assert.Equal("300 W", form.C2Data2.Text)
        Assert.Equal("Float", form.C3DataChrState.Text)
        Assert.Equal("650 W", form.C3Data2.Text)
        Assert.Equal("led_blue", ImageName(form.ConectLedBox2.Image))
        Assert.Equal("led_blue", ImageName(form.ConectLedBox3.Image))
        ' Total watts sum all three devices: 650 + 300 + 650 = 1600.
        Assert.Equal("1600W", form.C1Data8.Text)
        form.Close()
        device1.Stop()
        device2.Stop()
    End Sub

    <Fact>
    Public Sub DisplayBoxesHideAndShowReadingsAtLoad()
        ' No device is needed, because this test checks only which controls the settings hide at
        ' load.
        PointSettings(ClosedPort())
        Settings.CL1Show_V_In_Check = True
        Settings.CL1Show_Watts_Check = False
        Settings.CL1AUX_Check = False
        Settings.CL18_Unused_Check = True
        Dim form = ShowMain()
        Assert.True(form.C1Data1.Visible)
        Assert.False(form.C1Data2.Visible)
        Assert.False(form.C1L2.Visible)
        Assert.False(form.AUXLabel1.Visible)
        Assert.True(form.TotWattsBox.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub Classic3ReadingsFollowClassic3sOwnBoxes()
        Dim port3 = ClosedPort()
        ' Classic 2 stays off with port 0, while Classic 3 is on at a closed port; CL2 and CL3
        ' boxes are set opposite ways to show Classic 3 reads its own.
        PointSettings(ClosedPort(), 0, port3)
        Settings.Cl2Show_A_out_Check = True
        Settings.Cl3Show_A_out_Check = False
        Settings.CL2AmpHours_Day_Check = True
        Settings.CL3AmpHours_Day_Check = False
        Settings.CL2Charge_Status_Check = True
        Settings.CL3Charge_Status_Check = False
        Settings.Classic3Name = "Shed"
        Dim form = ShowMain()
        Assert.False(form.C3Data3.Visible)
        Assert.False(form.C3Data5.Visible)

        ' OnMouseUp is protected, so it is invoked by reflection to open the settings dialog as a
        ' click would.
        RaiseMouseUp(form.SettingsPictureBox1)
        Dialog.Clasic3Name_TextBox.Text = "Barn"
        Dialog.OK_Button.PerformClick()
        Assert.False(form.C3DataChrState.Visible)
        Assert.False(form.C3Data3.Visible)
        ' After OK the caption takes the name typed in the dialog, not the "Shed" set beforehand.
        Assert.StartsWith("Barn   IP :  127.0.0.1:" & port3 & "  , ", form.Classic3GroupBox.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub SettingsDialogStopsPollingAndOkOrCancelRestartsIt()
        Dim device = StartDevice(PollRegisters)
        PointSettings(device.Port)
        Settings.CL1Show_Watts_Check = True
        Settings.C1UpDateTime = "2"
        Dim form = ShowMain()
        ' Polling runs while the monitor is shown; opening the dialog must stop it.
        Assert.True(form.myTimer1.Enabled)

        RaiseMouseUp(form.SettingsPictureBox1)
        Dim settingsDialog = Dialog
        Assert.True(settingsDialog.Visible)
        Assert.False(form.myTimer1.Enabled)
        settingsDialog.AddSecondClassic_CheckBox.Checked = True
        Assert.True(form.Classic2GroupBox.Visible)
        settingsDialog.CL1Show_Watts_Check.Checked = False
        settingsDialog.C1ConTimeOutComboBox.SelectedItem = "10"
        settingsDialog.C1_UpDate_TimeComboBox.SelectedItem = "5"
        ' Choosing an item in a combo box changes these values at once, before OK is pressed.
        Assert.Equal("10", ClassicStatusMonitor3.ReadValue1.C1Con_TimeOut)
        Assert.Equal("5", ClassicStatusMonitor3.ReadValue1.C1UpDate_Time)
        settingsDialog.OK_Button.PerformClick()
        Assert.False(settingsDialog.Visible)
        Assert.False(form.C1Data2.Visible)
        ' OK clears the shown readings; the next poll fills them again.
        Assert.Equal("", form.C1Data1.Text)
        Assert.Equal("", form.BatVoltLabel.Text)
        Assert.True(form.myTimer1.Enabled)
        ' The "5" chosen in the dialog becomes a 5000 ms timer interval.
        Assert.Equal(5000, form.myTimer1.Interval)
        ' Reload reads the stored settings back, proving OK saved them rather than only holding
        ' them in memory.
        Settings.Reload()
        Assert.False(Settings.CL1Show_Watts_Check)
        Assert.True(Settings.AddSecondClassic_check)

        ' The timer is stopped first, so the Enabled check after Cancel shows that Cancel itself
        ' restarted it.
        form.myTimer1.Stop()
        RaiseMouseUp(form.SettingsPictureBox1)
        settingsDialog = Dialog
        Assert.False(form.myTimer1.Enabled)
        settingsDialog.Cancel_Button.PerformClick()
        Assert.False(settingsDialog.Visible)
        Assert.True(form.myTimer1.Enabled)
        form.Close()
        device.Stop()
    End Sub

    <Fact>
    Public Sub TestButtonShowsTheDeviceOrTheError()
        ' Among these registers, 4110 and 4111 hold 43981 and 4660, which are ABCD and 1234 in
        ' hex, shown as "1234 ABCD".
        Dim device = StartDevice({"4105 30874", "4106 13398", "4107 18", "4110 43981", "4111 4660",
                                  "4209 27715", "4210 29537", "4211 26995", "4212 12643", "20481 127", "20482 256"})
        PointSettings(ClosedPort())
        Dim form = ShowMain()
        RaiseMouseUp(form.SettingsPictureBox1)
        Dim settingsDialog = Dialog
        ' Only the dialog's port box is changed; the test button checks whatever it holds.
        settingsDialog.Classic1Port_TextBox.Text = device.Port.ToString()
        settingsDialog.TestIp1_Button.PerformClick()
        Assert.False(settingsDialog.SettingErrorTxtLabel.Visible)
        Assert.Equal("Classic1", settingsDialog.C1DeviNameLabText.Text)
        Assert.Equal("Classic1", settingsDialog.Clasic1Name_TextBox.Text)
        Assert.Equal("127.0.0.1", settingsDialog.C1DevIPLabelTXT.Text)
        Assert.Equal("1234 ABCD", settingsDialog.C1DevIDLabelTXT.Text)
        Assert.Equal("00:12:34:56:78:9A", settingsDialog.C1DevMACLabelTXT.Text)

        Dim closed = ClosedPort()
        settingsDialog.Classic1Port_TextBox.Text = closed.ToString()
        settingsDialog.TestIp1_Button.PerformClick()
        Assert.True(settingsDialog.SettingErrorTxtLabel.Visible)
        ' 10061 is the Windows Sockets code for a refused connection.
        Assert.Equal("C1 127.0.0.1 Refused Connection On Port :" & closed & " ErrorCode 10061", settingsDialog.SettingErrorTxtLabel.Text)
        settingsDialog.Cancel_Button.PerformClick()
        form.Close()
        device.Stop()
    End Sub

    <Fact>
    Public Sub WindowSizeAndPlaceAreSavedOnCloseAndRestoredOnStart()
        PointSettings(ClosedPort())
        Settings.MyMainFormSize = New Size(700, 190)
        Settings.MyMainFormLocation = New Point(60, 50)
        Dim form = ShowMain()
        Assert.Equal(New Size(700, 190), form.Size)
        Assert.Equal(New Point(60, 50), form.Location)
        form.Size = New Size(760, 200)
        form.Location = New Point(30, 20)
        ' Closing the form writes its size and place back into Settings.
        form.Close()
        Assert.Equal(New Size(760, 200), Settings.MyMainFormSize)
        Assert.Equal(New Point(30, 20), Settings.MyMainFormLocation)
    End Sub

    <Fact>
    Public Sub CaptionShowsOnlyTheNameInANarrowGroupBox()
        Dim port = ClosedPort()
        PointSettings(port)
        Settings.CL1Show_V_In_Check = False
        Settings.CL1Show_Watts_Check = False
        Settings.CL1Show_KwhDay_Check = False
        Dim form = ShowMain()
        ' With V in, watts and kWh hidden, the group box is narrow and its caption keeps only the
        ' name.
        Assert.True(form.Classic1GroupBox.Width < 150)
        Assert.Equal("My Classic 1", form.Classic1GroupBox.Text)
        form.C1Data1.Visible = True
        form.C1L1.Visible = True
        ' Showing a reading again widens the box, and the caption gains the IP and port.
        Assert.StartsWith("My Classic 1   IP :   127.0.0.1:" & port & "  , ", form.Classic1GroupBox.Text)
        form.Close()
    End Sub

End Class
