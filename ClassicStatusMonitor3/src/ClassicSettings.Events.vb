' Lets the user edit settings for up to three units and applies them to the shared ReadValue1
' reader and the ClassicMain window. Load stops ClassicMain's timer, and FormClosing restarts it,
' so no timer tick runs while this dialog can change ReadValue1. While the dialog is open, the
' test buttons point ReadValue1 at a typed address and port, call ReadRegisterValues(4100, 99),
' and show the identity values or the error message it returns. OK saves My.Settings, copies the
' saved values into ReadValue1, sets which rows ClassicMain shows, clears their values and closes
' the dialog, which then fires FormClosing.
Imports Modbus.Device

Partial Public Class ClassicSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves My.Settings first and then reads the connection values back from it, so ReadValue1
    ''' gets the stored values even where a handler such as the timeout combo box wrote something
    ''' else into ReadValue1 earlier. The add-second and add-third flags written further down come
    ''' after this Save call.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

        My.Settings.Save()
        ReadValue1.Classic1_Ip = My.Settings.Classic1IP
        ReadValue1.Classic1_Port = My.Settings.Classic1Port
        ReadValue1.Classic1_Name = My.Settings.Classic1Name
        ReadValue1.C1Con_TimeOut = My.Settings.C1ConTimeOut
        ' Only the first unit's update time is copied here; the second and third blocks copy no
        ' update time, and FormClosing also uses only C1UpDateTime.
        ReadValue1.C1UpDate_Time = My.Settings.C1UpDateTime

        ReadValue1.Classic2_Ip = My.Settings.Classic2IP
        ReadValue1.Classic2_Port = My.Settings.Classic2Port
        ReadValue1.Classic2_Name = My.Settings.Classic2Name
        ReadValue1.C2Con_TimeOut = My.Settings.C2ConTimeOut

        ReadValue1.Classic3_Ip = My.Settings.Classic3IP
        ReadValue1.Classic3_Port = My.Settings.Classic3Port
        ReadValue1.Classic3_Name = My.Settings.Classic3Name
        ReadValue1.C3Con_TimeOut = My.Settings.C3ConTimeOut

        With ClassicMain
            ' The caption is the name, then "   IP :  ", the address, ":" and the port, then "  ,
            ' " and the current time of day in short form. For example, name Unit A on port 502 at
            ' 10:45 gives "Unit A   IP :  <address>:502  , 10:45 AM". The time is when OK was
            ' pressed.
            .Classic1GroupBox.Text = (ReadValue1.Classic1_Name) & "   IP :  " & ReadValue1.Classic1_Ip & ":" & ReadValue1.Classic1_Port & "  , " & TimeOfDay.ToShortTimeString
        End With

        ' Each display setting switches a value label (C1DataN) and its caption label (C1LN)
        ' together, so neither one is ever left showing on its own.
        If My.Settings.CL1Show_V_In_Check = True Then
            ClassicMain.C1Data1.Visible = True
            ClassicMain.C1L1.Visible = True
        Else
            ClassicMain.C1Data1.Visible = False
            ClassicMain.C1L1.Visible = False
        End If

        If My.Settings.CL1Show_Watts_Check = True Then
            ClassicMain.C1Data2.Visible = True
            ClassicMain.C1L2.Visible = True
        Else
            ClassicMain.C1Data2.Visible = False
            ClassicMain.C1L2.Visible = False
        End If

        If My.Settings.Cl1Show_A_out_Check = True Then
            ClassicMain.C1Data3.Visible = True
            ClassicMain.C1L3.Visible = True
        Else
            ClassicMain.C1Data3.Visible = False
            ClassicMain.C1L3.Visible = False
        End If

        If My.Settings.CL1Show_KwhDay_Check = True Then
            ClassicMain.C1Data4.Visible = True
            ClassicMain.C1L4.Visible = True
        Else
            ClassicMain.C1Data4.Visible = False
            ClassicMain.C1L4.Visible = False
        End If

        If My.Settings.CL1AmpHours_Day_Check = True Then
            ClassicMain.C1Data5.Visible = True
            ClassicMain.C1L5.Visible = True
        Else
            ClassicMain.C1Data5.Visible = False
            ClassicMain.C1L5.Visible = False
        End If

        ' The charge state has no caption pair in this block: only ChargeStateLabel itself is
        ' shown or hidden.
        If My.Settings.CL1Charge_Status_Check = True Then
            ClassicMain.ChargeStateLabel.Visible = True
        Else
            ClassicMain.ChargeStateLabel.Visible = False
        End If

        If My.Settings.CL1AUX_Check = True Then
            ClassicMain.CL1AUG_TableLayoutPa.Visible = True
            ClassicMain.AUXLabel1.Visible = True
        Else
            ClassicMain.CL1AUG_TableLayoutPa.Visible = False
            ClassicMain.AUXLabel1.Visible = False
        End If

        If My.Settings.CL1Float_Time_Check = True Then
            ClassicMain.C1Data6.Visible = True
            ClassicMain.C1L6.Visible = True
        Else
            ClassicMain.C1Data6.Visible = False
            ClassicMain.C1L6.Visible = False
        End If

        ' The setting named CL18_Unused_Check controls C1Data8 and TotWattsBox together.
        If My.Settings.CL18_Unused_Check = True Then
            ClassicMain.C1Data8.Visible = True
            ClassicMain.TotWattsBox.Visible = True
        Else
            ClassicMain.C1Data8.Visible = False
            ClassicMain.TotWattsBox.Visible = False
        End If

        ' Reads the dialog's checkbox instead of the stored setting and writes the result back to
        ' My.Settings, matching what AddSecondClassic_CheckBox_CheckedChanged already did.
        If AddSecondClassic_CheckBox.Checked = True Then
            ClassicMain.Classic2GroupBox.Visible = True
            My.Settings.AddSecondClassic_check = True
        Else
            ClassicMain.Classic2GroupBox.Visible = False
            My.Settings.AddSecondClassic_check = False
        End If

        ' The caption is rebuilt even when the second group box is hidden, so it is already
        ' current if the box is turned on later.
        With ClassicMain
            .Classic2GroupBox.Text = (ReadValue1.Classic2_Name) & "   IP :  " & ReadValue1.Classic2_Ip & ":" & ReadValue1.Classic2_Port & "  , " & TimeOfDay.ToShortTimeString
        End With

        ' The second and third units each have battery voltage, charge state and a seventh row
        ' (C2Data7/C2L7) that this method toggles. The first unit's seventh row is only cleared
        ' further down, and its visibility is not changed here.
        If My.Settings.CL2Show_V_Bat_Check = True Then
            ClassicMain.C2LBatv.Visible = True
            ClassicMain.C2DatBatVolt.Visible = True
        Else
            ClassicMain.C2LBatv.Visible = False
            ClassicMain.C2DatBatVolt.Visible = False
        End If

        If My.Settings.CL2Charge_Status_Check = True Then
            ClassicMain.C2DataChrState.Visible = True
            ClassicMain.Cl2ChrgStatLab.Visible = True
        Else
            ClassicMain.C2DataChrState.Visible = False
            ClassicMain.Cl2ChrgStatLab.Visible = False
        End If

        If My.Settings.CL2Show_V_In_Check = True Then
            ClassicMain.C2Data1.Visible = True
            ClassicMain.C2L1.Visible = True
        Else
            ClassicMain.C2Data1.Visible = False
            ClassicMain.C2L1.Visible = False
        End If

        If My.Settings.CL2Show_Watts_Check = True Then
            ClassicMain.C2Data2.Visible = True
            ClassicMain.C2L2.Visible = True
        Else
            ClassicMain.C2Data2.Visible = False
            ClassicMain.C2L2.Visible = False
        End If

        If My.Settings.Cl2Show_A_out_Check = True Then
            ClassicMain.C2Data3.Visible = True
            ClassicMain.C2L3.Visible = True
        Else
            ClassicMain.C2Data3.Visible = False
            ClassicMain.C2L3.Visible = False
        End If

        If My.Settings.CL2Show_KwhDay_Check = True Then
            ClassicMain.C2Data4.Visible = True
            ClassicMain.C2L4.Visible = True
        Else
            ClassicMain.C2Data4.Visible = False
            ClassicMain.C2L4.Visible = False
        End If

        If My.Settings.CL2AmpHours_Day_Check = True Then
            ClassicMain.C2Data5.Visible = True
            ClassicMain.C2L5.Visible = True
        Else
            ClassicMain.C2Data5.Visible = False
            ClassicMain.C2L5.Visible = False
        End If

        If My.Settings.CL2AUX_Check = True Then
            ClassicMain.CL2AUG_TableLayoutPanelTableLayoutPanel.Visible = True
            ClassicMain.AUXC2Label.Visible = True
        Else
            ClassicMain.CL2AUG_TableLayoutPanelTableLayoutPanel.Visible = False
            ClassicMain.AUXC2Label.Visible = False
        End If

        If My.Settings.CL2Float_Time_Check = True Then
            ClassicMain.C2Data6.Visible = True
            ClassicMain.C2L6.Visible = True
        Else
            ClassicMain.C2Data6.Visible = False
            ClassicMain.C2L6.Visible = False
        End If

        If My.Settings.CL2_TempBat_Checked = True Then
            ClassicMain.C2Data7.Visible = True
            ClassicMain.C2L7.Visible = True
        Else
            ClassicMain.C2Data7.Visible = False
            ClassicMain.C2L7.Visible = False
        End If

        ' Works the same way as the second-unit checkbox above: it sets the third group box's
        ' visibility and the stored flag from the dialog's checkbox.
        If AddThirdClassic_CheckBox.Checked = True Then
            ClassicMain.Classic3GroupBox.Visible = True
            My.Settings.AddThirdClassic_Check = True
        Else
            ClassicMain.Classic3GroupBox.Visible = False
            My.Settings.AddThirdClassic_Check = False
        End If

        With ClassicMain
            .Classic3GroupBox.Text = (ReadValue1.Classic3_Name) & "   IP :  " & ReadValue1.Classic3_Ip & ":" & ReadValue1.Classic3_Port & "  , " & TimeOfDay.ToShortTimeString
        End With

        If My.Settings.CL3Show_V_Bat_Check = True Then
            ClassicMain.C3LBatv.Visible = True
            ClassicMain.C3DatBatVolt.Visible = True
        Else
            ClassicMain.C3LBatv.Visible = False
            ClassicMain.C3DatBatVolt.Visible = False
        End If

        If My.Settings.CL3Charge_Status_Check = True Then
            ClassicMain.C3DataChrState.Visible = True
            ClassicMain.Cl3ChrgStatLab.Visible = True
        Else
            ClassicMain.C3DataChrState.Visible = False
            ClassicMain.Cl3ChrgStatLab.Visible = False
        End If

        If My.Settings.CL3Show_V_In_Check = True Then
            ClassicMain.C3Data1.Visible = True
            ClassicMain.C3L1.Visible = True
        Else
            ClassicMain.C3Data1.Visible = False
            ClassicMain.C3L1.Visible = False
        End If

        If My.Settings.CL3Show_Watts_Check = True Then
            ClassicMain.C3Data2.Visible = True
            ClassicMain.C3L2.Visible = True
        Else
            ClassicMain.C3Data2.Visible = False
            ClassicMain.C3L2.Visible = False
        End If

        If My.Settings.Cl3Show_A_out_Check = True Then
            ClassicMain.C3Data3.Visible = True
            ClassicMain.C3L3.Visible = True
        Else
            ClassicMain.C3Data3.Visible = False
            ClassicMain.C3L3.Visible = False
        End If

        If My.Settings.CL3Show_KwhDay_Check = True Then
            ClassicMain.C3Data4.Visible = True
            ClassicMain.C3L4.Visible = True
        Else
            ClassicMain.C3Data4.Visible = False
            ClassicMain.C3L4.Visible = False
        End If

        If My.Settings.CL3AmpHours_Day_Check = True Then
            ClassicMain.C3Data5.Visible = True
            ClassicMain.C3L5.Visible = True
        Else
            ClassicMain.C3Data5.Visible = False
            ClassicMain.C3L5.Visible = False
        End If

        If My.Settings.CL3AUX_Check = True Then
            ClassicMain.CL3AUG_TableLayoutPanelTableLayoutPanel.Visible = True
            ClassicMain.AUXC3Label.Visible = True
        Else
            ClassicMain.CL3AUG_TableLayoutPanelTableLayoutPanel.Visible = False
            ClassicMain.AUXC3Label.Visible = False
        End If

        If My.Settings.CL3Float_Time_Check = True Then
            ClassicMain.C3Data6.Visible = True
            ClassicMain.C3L6.Visible = True
        Else
            ClassicMain.C3Data6.Visible = False
            ClassicMain.C3L6.Visible = False
        End If

        If My.Settings.CL3_TempBat_Checked = True Then
            ClassicMain.C3Data7.Visible = True
            ClassicMain.C3L7.Visible = True
        Else
            ClassicMain.C3Data7.Visible = False
            ClassicMain.C3L7.Visible = False
        End If

        ' Clears every value label on ClassicMain so that readings taken before the change are not
        ' left on screen under the new layout. BatVoltLabel is cleared, but its visibility is not
        ' set anywhere in this method.
        ClassicMain.BatVoltLabel.Text = ""
        ClassicMain.ChargeStateLabel.Text = ""
        ClassicMain.C1Data1.Text = ""
        ClassicMain.C1Data2.Text = ""
        ClassicMain.C1Data3.Text = ""
        ClassicMain.C1Data4.Text = ""
        ClassicMain.C1Data5.Text = ""
        ClassicMain.C1Data6.Text = ""
        ClassicMain.C1Data7.Text = ""
        ClassicMain.C1Data8.Text = ""
        ClassicMain.C2DatBatVolt.Text = ""
        ClassicMain.C2DataChrState.Text = ""
        ClassicMain.C2Data1.Text = ""
        ClassicMain.C2Data2.Text = ""
        ClassicMain.C2Data3.Text = ""
        ClassicMain.C2Data4.Text = ""
        ClassicMain.C2Data5.Text = ""
        ClassicMain.C2Data6.Text = ""
        ClassicMain.C2Data7.Text = ""
        ClassicMain.C3DatBatVolt.Text = ""
        ClassicMain.C3DataChrState.Text = ""
        ClassicMain.C3Data1.Text = ""
        ClassicMain.C3Data2.Text = ""
        ClassicMain.C3Data3.Text = ""
        ClassicMain.C3Data4.Text = ""
        ClassicMain.C3Data5.Text = ""
        ClassicMain.C3Data6.Text = ""
        ClassicMain.C3Data7.Text = ""
        ' Closing raises FormClosing, which restarts ClassicMain's timer. Nothing after this line
        ' runs inside this dialog.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Runs on every close path, including the title-bar close button, and not only on OK. The
    ''' timer is therefore restarted even when nothing was saved.
    ''' </summary>
    Private Sub ClassicSettings_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Multiplies the stored value by 60000, the number of milliseconds in a minute; for
        ' example, 5 becomes 300000.
        ReadValue1.UpdateTime = My.Settings.C1UpDateTime * 60000
        ' The first tick comes after a fixed 5000 ms, whatever UpdateTime holds.
        ClassicMain.myTimer1.Interval = 5000
        ClassicMain.myTimer1.Enabled = True
        ClassicMain.myTimer1.Start()

    End Sub

    ''' <summary>
    ''' Stops ClassicMain's timer before anything else. This matters because the test buttons
    ''' overwrite ReadValue1.ipAddress and tcpPort, and a tick during that time would use whatever
    ''' address was last tested.
    ''' </summary>
    Private Sub ClassicSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClassicMain.myTimer1.Enabled = False
        ClassicMain.myTimer1.Stop()
        If My.Settings.AddSecondClassic_check = True Then
            Me.Classic2_GroupBox.Visible = True
            ClassicMain.Classic2GroupBox.Visible = True
            ' Setting CheckState raises CheckedChanged whenever the checked state actually
            ' changes. AddSecondClassic_CheckBox_CheckedChanged then runs and writes back the same
            ' flag and visibility, so the values stay the same.
            Me.AddSecondClassic_CheckBox.CheckState = CheckState.Checked
        Else
            Me.Classic2_GroupBox.Visible = False
            ClassicMain.Classic2GroupBox.Visible = False
            Me.AddSecondClassic_CheckBox.CheckState = CheckState.Unchecked
        End If

        If My.Settings.AddThirdClassic_Check = True Then
            Me.Classic3_GroupBox.Visible = True
            ClassicMain.Classic3GroupBox.Visible = True
            Me.AddThirdClassic_CheckBox.CheckState = CheckState.Checked
        Else
            Me.Classic3_GroupBox.Visible = False
            ClassicMain.Classic3GroupBox.Visible = False
            Me.AddThirdClassic_CheckBox.CheckState = CheckState.Unchecked
        End If

    End Sub

    ''' <summary>
    ''' Applies the change at once to both this dialog's Classic2_GroupBox and ClassicMain's
    ''' Classic2GroupBox. The flag is held only in memory until My.Settings.Save runs in the OK
    ''' handler.
    ''' </summary>
    Private Sub AddSecondClassic_CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddSecondClassic_CheckBox.CheckedChanged

        If AddSecondClassic_CheckBox.Checked = True Then
            ClassicMain.Classic2GroupBox.Visible = True
            My.Settings.AddSecondClassic_check = True
            Me.Classic2_GroupBox.Visible = True
        Else
            Me.Classic2_GroupBox.Visible = False
            ClassicMain.Classic2GroupBox.Visible = False
            My.Settings.AddSecondClassic_check = False
        End If

    End Sub

    ''' <summary>
    ''' Same live toggle as for the second unit, here for the third unit's group boxes and
    ''' AddThirdClassic_Check.
    ''' </summary>
    Private Sub AddThirdClassic_CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddThirdClassic_CheckBox.CheckedChanged

        If AddThirdClassic_CheckBox.Checked = True Then
            ClassicMain.Classic3GroupBox.Visible = True
            My.Settings.AddThirdClassic_Check = True
            Me.Classic3_GroupBox.Visible = True

        Else

            Me.Classic3_GroupBox.Visible = False
            ClassicMain.Classic3GroupBox.Visible = False
            My.Settings.AddThirdClassic_Check = False

        End If

    End Sub

    ''' <summary>
    ''' Uses the address and port typed in the boxes, not the saved ones, so an unsaved address can
    ''' be tested. tcpPort is assigned the text of the port box as it stands. ReadValue1 is left
    ''' pointing at this unit afterwards. OK then reassigns the ClassicN fields but not ipAddress or
    ''' tcpPort.
    ''' </summary>
    Private Sub TestIp1_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestIp1_Button.Click

        ReadValue1.ipAddress = Classic1IP_TextBox.Text
        ReadValue1.tcpPort = Classic1Port_TextBox.Text
        ReadValue1.ReadRegisterValues(4100, 99)

        ' The error label is shared by all three test buttons. The "C1 " prefix shows which unit
        ' the latest message belongs to, and the label is shown only when ExceptionMessage is not
        ' empty.
        SettingErrorTxtLabel.Text = ("C1 ") & (ReadValue1.ExceptionMessage)
        If ReadValue1.ExceptionMessage <> "" Then SettingErrorTxtLabel.Visible = True Else SettingErrorTxtLabel.Visible = False
        ' The identity getters are called with 1 whether or not the read reported an error. The
        ' name box is overwritten with the name read from the device, so OK will save that name if
        ' it is pressed next.
        C1DeviNameLabText.Text = (ReadValue1.GetIdName(1))
        Clasic1Name_TextBox.Text = (ReadValue1.GetIdName(1))
        C1DevIPLabelTXT.Text = (ReadValue1.GetUnitIp(1))
        C1DevIDLabelTXT.Text = (ReadValue1.GetDeviceId(1))
        C1DevMACLabelTXT.Text = (ReadValue1.GetDeviceMac(1))

    End Sub

    ''' <summary>
    ''' Same steps as TestIp1_Button_Click, but with the second unit's boxes and labels and the
    ''' prefix "C2 ". Any earlier message in the shared error label is replaced.
    ''' </summary>
    Private Sub TestIp2_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestIp2_Button.Click

        ReadValue1.ipAddress = Classic2IP_TextBox.Text
        ReadValue1.tcpPort = Classic2Port_TextBox.Text
        ReadValue1.ReadRegisterValues(4100, 99)

        SettingErrorTxtLabel.Text = ("C2 ") & (ReadValue1.ExceptionMessage)
        If ReadValue1.ExceptionMessage <> "" Then SettingErrorTxtLabel.Visible = True Else SettingErrorTxtLabel.Visible = False
        C2DeviNameLabText.Text = (ReadValue1.GetIdName(1))
        Clasic2Name_TextBox.Text = (ReadValue1.GetIdName(1))
        C2DevIPLabelTXT.Text = (ReadValue1.GetUnitIp(1))
        C2DevIDLabelTXT.Text = (ReadValue1.GetDeviceId(1))
        C2DevMACLabelTXT.Text = (ReadValue1.GetDeviceMac(1))

    End Sub

    ''' <summary>
    ''' Same steps for the third unit with the prefix "C3 ". It too leaves ReadValue1 pointing at
    ''' the tested address and port.
    ''' </summary>
    Private Sub TestIp3_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestIp3_Button.Click

        ReadValue1.ipAddress = Classic3IP_TextBox.Text
        ReadValue1.tcpPort = Classic3Port_TextBox.Text
        ReadValue1.ReadRegisterValues(4100, 99)

        SettingErrorTxtLabel.Text = ("C3 ") & (ReadValue1.ExceptionMessage)
        If ReadValue1.ExceptionMessage <> "" Then SettingErrorTxtLabel.Visible = True Else SettingErrorTxtLabel.Visible = False
        C3DeviNameLabText.Text = (ReadValue1.GetIdName(1))
        Clasic3Name_TextBox.Text = (ReadValue1.GetIdName(1))
        C3DevIPLabelTXT.Text = (ReadValue1.GetUnitIp(1))
        C3DevIDLabelTXT.Text = (ReadValue1.GetDeviceId(1))
        C3DevMACLabelTXT.Text = (ReadValue1.GetDeviceMac(1))

    End Sub

    ''' <summary>
    ''' Writes the combo box's text straight into ReadValue1 each time the selection changes, before
    ''' OK is pressed. When OK is pressed, this value is replaced by My.Settings.C1ConTimeOut. Of
    ''' the three units, only the first has such a handler here.
    ''' </summary>
    Private Sub C1ConTimeOutComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1ConTimeOutComboBox.SelectedIndexChanged

        ReadValue1.C1Con_TimeOut = C1ConTimeOutComboBox.Text

    End Sub

End Class
