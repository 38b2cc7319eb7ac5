Partial Public Class ClassicMain
    Inherits System.Windows.Forms.Form

    Sub Main()

        Classic1UpDate()

    End Sub

    Sub Classic1UpDate()

        ' Yellow marks a read in progress. It turns blue only after a good read, so on failure it
        ' stays yellow.
        ConectLedBox1.Image = My.Resources.led_yellow

        ' Totals are reset on every pass, so a controller that is disabled or fails adds 0 to the
        ' sum in Classic2And3UpDate instead of an old reading.
        TWatts1 = 0
        TWatts2 = 0
        TWatts3 = 0

        ReadValue1.Classic1_Ip = My.Settings.Classic1IP

        ReadValue1.Classic1_Port = My.Settings.Classic1Port

        ReadValue1.C1Con_TimeOut = My.Settings.C1ConTimeOut

        ErrorPicture_Box1.Visible = False

        ExceptionMessageTextLabel.Text = ""

        GetClassic1Data()

        ' A read with 151 registers or with none counts as failed. Classic2And3UpDate still runs
        ' before the exit, so controllers 2 and 3 and the total watts are refreshed even when
        ' controller 1 fails.
        If ReadValue1.ReturnedRegisters1.Length = 151 Or ReadValue1.ReturnedRegisters1.Length = 0 Then

            ExceptionMessageTextLabel.Text = ReadValue1.ExceptionMessage1

            ErrorPicture_Box1.Visible = True

            Classic2And3UpDate()

            Exit Sub

        End If

        ReadValue1.ExceptionMessage1 = ""

        ' Charge state is the high byte of register 18. Example: 0x0403 gives 4.
        Dim ChrState, BatVolt, Tempint, Watts, Temp, TempFahrenheit As Decimal

        'Charge state data
        ChrState = ReadValue1.ReturnedRegisters1(18) >> 8

        'Call function to get charge status text
        Dim ChrStateInf As String = (ReadValue1.ChargeState(ChrState))

        'Send charge status to label
        ChargeStateLabel.Text = ChrStateInf

        'Battery Voltage
        BatVolt = ReadValue1.ReturnedRegisters1(13)

        ' The register holds tenths of a volt. Example: 532 gives 53.2 V.
        BatVolt = BatVolt / 10

        'Send data values to labels
        BatVoltLabel.Text = BatVolt & " V"

        Dim AuxRegister As UInt32 = CUInt(ReadValue1.ReturnedRegisters1(28))

        'Send AUG1 LED status to graphics box
        Dim Aux1Bit As UInt32 = AuxRegister << 17
        ' The left shift by 17 moves bit 14 of register 28 into the top bit, and the right shift
        ' by 31 leaves 0 or 1. Example: 0x4000 gives 1, 0x8000 gives 0.
        Aux1Bit >>= 31

        If Aux1Bit = 1 Then
            AUG1LedBox.Image = My.Resources.led_green
        Else
            AUG1LedBox.Image = My.Resources.led_red
        End If


        'Send AUX2 LED status to graphics box
        Dim Aux2Bit As UInt32

        ' Write status of aux2 to Aux2Bit
        Aux2Bit = AuxRegister << 16

        ' With a shift of 16 this keeps bit 15 of register 28 instead. Example: 0x8000 gives 1.
        Aux2Bit >>= 31

        If Aux2Bit = 1 Then
            AUX2LedBox.Image = My.Resources.led_green
        Else
            AUX2LedBox.Image = My.Resources.led_red
        End If

        ' Input voltage
        Tempint = ReadValue1.ReturnedRegisters1(14)

        Tempint = Tempint / 10

        C1L1.Text = "Volts In"

        C1Data1.Text = Tempint & " V"

        'Watts
        Watts = ReadValue1.ReturnedRegisters1(17)

        ' TWatts1 keeps the watts for the combined total shown by Classic2And3UpDate.
        TWatts1 = Convert.ToUInt32(Watts)

        C1L2.Text = "Watts"

        'Assign watts value to label
        C1Data2.Text = TWatts1 & " W"

        ' Amps out
        Tempint = ReadValue1.ReturnedRegisters1(15)

        Tempint = Tempint / 10

        ' Add label "Amps Out"
        C1L3.Text = "Amps Out"

        ' Add label Amps to label "Amps Out"
        C1Data3.Text = Tempint & " A"

        Temp = ReadValue1.ReturnedRegisters1(16)

        ' The value is in tenths of a kWh. Example: 25 gives 2.5 Kwh.
        Tempint = (Temp) / 10

        C1L4.Text = "KWH Day"
        C1Data4.Text = Tempint & " Kwh"

        Temp = ReadValue1.ReturnedRegisters1(23)

        Tempint = Temp

        C1L5.Text = "AH Day"
        C1Data5.Text = Tempint & " Ah"

        Temp = ReadValue1.ReturnedRegisters1(36)
        ' Int truncates the division by 60 to whole minutes. Example: 150 gives 2 m.
        Dim TempString As String = Int((Temp) / 60)

        C1L6.Text = "Float T"
        C1Data6.Text = TempString & " m"

        Temp = ReadValue1.ReturnedRegisters1(30)

        ' The register is tenths of a degree Celsius, converted to Fahrenheit. Example: 253 gives
        ' 77.54, which rounds to 77.5 F.
        TempFahrenheit = Temp / 10 * 9 / 5 + 32

        'Round temperature to one decimal place
        TempFahrenheit = Math.Round(TempFahrenheit, 1)

        C1Data7.Text = TempFahrenheit & " F"

        'Pass Classic Name, port, ip to Classic1GroupBox
        'Display time in GroupBox
        If Classic1GroupBox.Width >= 150 Then
            ' Below 150 pixels wide, only the name is shown, so the IP, port and time are not cut
            ' off in a narrow box.
            Classic1GroupBox.Text = ReadValue1.Classic1_Name & " " & "  IP :  " & ReadValue1.Classic1_Ip & ":" & ReadValue1.Classic1_Port &
                                                               "  , " & TimeOfDay.ToShortTimeString
        Else
            Classic1GroupBox.Text = ReadValue1.Classic1_Name
        End If

        '   Show data in Title Bar
        Text = "Classic Status Monitor" & "   " & "BAT : " & BatVoltLabel.Text & "  " & "Status : " & ChargeStateLabel.Text

        'Set up error condition
        If ReadValue1.ExceptionMessage1 = "" Then
            ErrorPicture_Box1.Visible = False
            ConectLedBox1.Image = My.Resources.led_blue
        Else
            ErrorPicture_Box1.Visible = True
            ExceptionMessageTextLabel.Text = ReadValue1.ExceptionMessage1
        End If

        Classic2And3UpDate()


    End Sub


    ''' <summary>
    ''' Controllers 2 and 3 are read only when their settings are checked. An unchecked one gets the
    ''' empty LED and keeps 0 watts from the reset.
    ''' </summary>
    Private Sub Classic2And3UpDate()

        If My.Settings.AddSecondClassic_check Then

            ConectLedBox2.Image = My.Resources.led_yellow

            Classic2UpDate()

        Else
            ConectLedBox2.Image = My.Resources.led_none
        End If

        If My.Settings.AddThirdClassic_Check Then

            ConectLedBox3.Image = My.Resources.led_yellow

            Classic3UpDate()

        Else

            ConectLedBox3.Image = My.Resources.led_none

        End If

        ' This runs after both optional updates, so it includes their watts. Example: 300 + 0 +
        ' 125 gives "425W".
        C1Data8.Text = TWatts1 + TWatts2 + TWatts3 & "W"

    End Sub

    ''' <summary>
    ''' Reads controller 2 and fills its panel. Errors share the single message label and error
    ''' picture with controller 1, so a message here replaces controller 1's message.
    ''' </summary>
    Private Sub Classic2UpDate()

        ReadValue1.Classic2_Ip = My.Settings.Classic2IP

        ReadValue1.Classic2_Port = My.Settings.Classic2Port

        ReadValue1.C2Con_TimeOut = My.Settings.C2ConTimeOut

        GetClassic2Data()

        ' On failure the labels keep their previous values and the LED stays yellow. The group box
        ' title is not updated either.
        If ReadValue1.ReturnedRegisters2.Length = 151 Or ReadValue1.ReturnedRegisters2.Length = 0 Then

            ExceptionMessageTextLabel.Text = ReadValue1.ExceptionMessage2

            ErrorPicture_Box1.Visible = True

            Exit Sub

        End If

        ' Fields are filled only when at most 149 registers came back. The title and LED below are
        ' updated either way.
        If ReadValue1.ReturnedRegisters2.Length <= 149 Then

            Dim ChrState, BatVolt, Tempint, Watts, Temp, TempFahrenheit As Decimal

            'Charge state data
            ChrState = ReadValue1.ReturnedRegisters2(18) >> 8

            'Call function to get charge status text
            Dim ChrStateInf As String = (ReadValue1.ChargeState(ChrState))

            'Send charge status to label
            C2DataChrState.Text = ChrStateInf

            '   Battery Voltage
            BatVolt = ReadValue1.ReturnedRegisters2(13)

            BatVolt = BatVolt / 10

            ' Send data values to labels
            C2DatBatVolt.Text = BatVolt & " V"

            C2LBatv.Text = "Battery"

            Dim AuxRegister As UInt32 = CUInt(ReadValue1.ReturnedRegisters2(28))

            'Send AUG1 LED status to graphics box
            Dim Aux1Bit As UInt32 = AuxRegister << 17
            Aux1Bit >>= 31

            If Aux1Bit = 1 Then
                AUX1LedRedC2Box.Image = My.Resources.led_green
            Else
                AUX1LedRedC2Box.Image = My.Resources.led_red
            End If

            'Send AUG2 LED status to graphics box
            Dim Aux2Bit As UInt32

            Aux2Bit = AuxRegister << 16
            Aux2Bit >>= 31

            If Aux2Bit = 1 Then
                AUX2LedRedC2Box.Image = My.Resources.led_green
            Else
                AUX2LedRedC2Box.Image = My.Resources.led_red
            End If

            ' Input voltage
            Tempint = ReadValue1.ReturnedRegisters2(14)

            Tempint = Tempint / 10

            C2L1.Text = "Volts In"

            C2Data1.Text = Tempint & " V"

            'Watts
            Watts = ReadValue1.ReturnedRegisters2(17)

            ' TWatts2 is set only on this path, so it stays 0 unless the fields above were filled.
            TWatts2 = Convert.ToUInt32(Watts)

            C2L2.Text = "Watts"

            'Assign watts value to label
            C2Data2.Text = TWatts2 & " W"

            ' Amps out
            Tempint = ReadValue1.ReturnedRegisters2(15)

            Tempint = Tempint / 10

            ' Add label "Amps Out"
            C2L3.Text = "Amps Out"

            ' Add label Amps to label "Amps Out"
            C2Data3.Text = Tempint & " A"

            Temp = ReadValue1.ReturnedRegisters2(16)

            Tempint = (Temp) / 10

            C2L4.Text = "KWH Day"
            C2Data4.Text = Tempint & " Kwh"

            Temp = ReadValue1.ReturnedRegisters2(23)

            Tempint = Temp

            C2L5.Text = "AH Day"
            C2Data5.Text = Tempint & " Ah"

            Temp = ReadValue1.ReturnedRegisters2(36)
            Dim TempString As String = Int((Temp) / 60)

            C2L6.Text = "Float T"
            C2Data6.Text = TempString & " m"

            Temp = ReadValue1.ReturnedRegisters2(30)

            TempFahrenheit = Temp / 10 * 9 / 5 + 32

            'Round temperature to one decimal place
            TempFahrenheit = Math.Round(TempFahrenheit, 1)

            C2L7.Text = "Temp"

            C2Data7.Text = TempFahrenheit & " F"

        End If

        'Pass Classic Name, port, ip to Classic2GroupBox
        'Display time in GroupBox
        If Classic2GroupBox.Width >= 150 Then
            ' The title reads the name, IP and port from settings, unlike controller 1, which
            ' reads them from ReadValue1.
            Classic2GroupBox.Text = My.Settings.Classic2Name & " " & "  IP :  " & My.Settings.Classic2IP & ":" & My.Settings.Classic2Port &
                                                               "  , " & TimeOfDay.ToShortTimeString
        Else
            Classic2GroupBox.Text = My.Settings.Classic2Name
        End If


        'Set up error condition
        If ReadValue1.ExceptionMessage2 = "" Then
            ConectLedBox2.Image = My.Resources.led_blue
        Else
            ExceptionMessageTextLabel.Text = ReadValue1.ExceptionMessage2
            ErrorPicture_Box1.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Reads controller 3. Unlike controller 2, there is no early exit, so the title and LED always
    ''' update after GetClassic3Data.
    ''' </summary>
    Private Sub Classic3UpDate()

        ReadValue1.Classic3_Ip = My.Settings.Classic3IP

        ReadValue1.Classic3_Port = My.Settings.Classic3Port

        ReadValue1.C3Con_TimeOut = My.Settings.C3ConTimeOut

        GetClassic3Data()

        ' Registers are decoded only when at most 149 came back, matching the rule for controller
        ' 2.
        If ReadValue1.ReturnedRegisters3.Length <= 149 Then

            Dim ChrState, BatVolt, Tempint, Watts, Temp, TempFahrenheit As Decimal

            'Charge state data
            ChrState = ReadValue1.ReturnedRegisters3(18) >> 8

            'Call function to get charge status text
            Dim ChrStateInf As String = (ReadValue1.ChargeState(ChrState))

            'Send charge status to label
            C3DataChrState.Text = ChrStateInf

            '   Battery Voltage
            BatVolt = ReadValue1.ReturnedRegisters3(13)

            BatVolt = BatVolt / 10

            ' Send data values to labels
            C3DatBatVolt.Text = BatVolt & " V"

            C3LBatv.Text = "Battery"

            Dim AuxRegister As UInt32 = CUInt(ReadValue1.ReturnedRegisters3(28))

            'Send AUG1 LED status to graphics box
            Dim Aux1Bit As UInt32 = AuxRegister << 17
            Aux1Bit >>= 31

            If Aux1Bit = 1 Then
                AUX1LedRedC3Box.Image = My.Resources.led_green
            Else
                AUX1LedRedC3Box.Image = My.Resources.led_red
            End If

            'Send AUG2 LED status to graphics box
            Dim Aux2Bit As UInt32

            Aux2Bit = AuxRegister << 16
            Aux2Bit >>= 31

            If Aux2Bit = 1 Then
                AUX2LedRedC3Box.Image = My.Resources.led_green
            Else
                AUX2LedRedC3Box.Image = My.Resources.led_red
            End If

            ' Input voltage
            Tempint = ReadValue1.ReturnedRegisters3(14)

            Tempint = Tempint / 10

            C3L1.Text = "Volts In"

            C3Data1.Text = Tempint & " V"

            'Watts
            Watts = ReadValue1.ReturnedRegisters3(17)

            ' TWatts3 keeps the watts for the combined total shown by Classic2And3UpDate.
            TWatts3 = Convert.ToUInt32(Watts)

            C3L2.Text = "Watts"

            'Assign watts value to label
            C3Data2.Text = TWatts3 & " W"

            ' Amps out
            Tempint = ReadValue1.ReturnedRegisters3(15)

            Tempint = Tempint / 10

            ' Add label "Amps Out"
            C3L3.Text = "Amps Out"

            ' Add label Amps to label "Amps Out"
            C3Data3.Text = Tempint & " A"

            Temp = ReadValue1.ReturnedRegisters3(16)

            Tempint = (Temp) / 10

            C3L4.Text = "KWH Day"
            C3Data4.Text = Tempint & " Kwh"

            Temp = ReadValue1.ReturnedRegisters3(23)

            Tempint = Temp

            C3L5.Text = "AH Day"
            C3Data5.Text = Tempint & " Ah"

            Temp = ReadValue1.ReturnedRegisters3(36)
            Dim TempString As String = Int((Temp) / 60)

            C3L6.Text = "Float T"
            C3Data6.Text = TempString & " m"

            Temp = ReadValue1.ReturnedRegisters3(30)

            TempFahrenheit = Temp / 10 * 9 / 5 + 32

            'Round temperature to one decimal place
            TempFahrenheit = Math.Round(TempFahrenheit, 1)

            C3L7.Text = "Temp"

            C3Data7.Text = TempFahrenheit & " F"

        End If

        'Pass Classic Name, port, ip to Classic3GroupBox
        'Display time in GroupBox
        If Classic3GroupBox.Width >= 150 Then
            Classic3GroupBox.Text = My.Settings.Classic3Name & " " & "  IP :  " & My.Settings.Classic3IP & ":" & My.Settings.Classic3Port &
                                                               "  , " & TimeOfDay.ToShortTimeString
        Else
            Classic3GroupBox.Text = My.Settings.Classic3Name
        End If


        'Set up error condition
        If ReadValue1.ExceptionMessage3 = "" Then
            ConectLedBox3.Image = My.Resources.led_blue
        Else
            ExceptionMessageTextLabel.Text = ReadValue1.ExceptionMessage3
            ErrorPicture_Box1.Visible = True
        End If

    End Sub

#Region " Form Closing Save To Settings "

    ''' <summary>
    ''' Size and location are stored only in the Normal state, so maximized or minimized bounds are
    ''' never saved as the window's size.
    ''' </summary>
    Private Sub ClassicMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Capture and save current form size to user settings.
        If Me.WindowState = FormWindowState.Normal Then
            My.Settings.MyMainFormSize = Me.Size
            My.Settings.MyMainFormLocation = Me.Location
        End If

        '  Insure that all changes have been saved.
        My.Settings.Save()

    End Sub

#End Region

End Class
