Partial Class ClassicSettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ClassicSettings))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.SettingErrorTxtLabel = New System.Windows.Forms.Label()
        Me.Classic1_GroupBox = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.C1DevMACLabelTXT = New System.Windows.Forms.Label()
        Me.C1DevIPLabelTXT = New System.Windows.Forms.Label()
        Me.C1DeviNameLabText = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.C1DevIDLabelTXT = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CL1AUX_Check = New System.Windows.Forms.CheckBox()
        Me.TestIp1_Button = New System.Windows.Forms.Button()
        Me.CL1AmpHours_Day_Check = New System.Windows.Forms.CheckBox()
        Me.CL1Charge_Status_Check = New System.Windows.Forms.CheckBox()
        Me.CL1Float_Time_Check = New System.Windows.Forms.CheckBox()
        Me.CL1Show_KwhDay_Check = New System.Windows.Forms.CheckBox()
        Me.Cl1Show_A_out_Check = New System.Windows.Forms.CheckBox()
        Me.CL1Show_Watts_Check = New System.Windows.Forms.CheckBox()
        Me.CL1Show_V_In_Check = New System.Windows.Forms.CheckBox()
        Me.AddSecondClassic_CheckBox = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Classic1IP_TextBox = New System.Windows.Forms.TextBox()
        Me.Clasic1Name_TextBox = New System.Windows.Forms.TextBox()
        Me.Classic1Port_TextBox = New System.Windows.Forms.TextBox()
        Me.IPAdd1_Label = New System.Windows.Forms.Label()
        Me.Name_Label = New System.Windows.Forms.Label()
        Me.Port1_Label = New System.Windows.Forms.Label()
        Me.UnitsTCP_IPLabel4 = New System.Windows.Forms.Label()
        Me.C1ConTimeOutComboBox = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SerLabel1 = New System.Windows.Forms.Label()
        Me.Classic2_GroupBox = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.C2DevMACLabelTXT = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.C2DevIDLabelTXT = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.C2DevIPLabelTXT = New System.Windows.Forms.Label()
        Me.C2DeviNameLabText = New System.Windows.Forms.Label()
        Me.CL2Show_V_Bat_Check = New System.Windows.Forms.CheckBox()
        Me.CL2AUX_Check = New System.Windows.Forms.CheckBox()
        Me.CL2AmpHours_Day_Check = New System.Windows.Forms.CheckBox()
        Me.CL2Charge_Status_Check = New System.Windows.Forms.CheckBox()
        Me.CL2Float_Time_Check = New System.Windows.Forms.CheckBox()
        Me.CL2_TempBat_Checked = New System.Windows.Forms.CheckBox()
        Me.CL2Show_KwhDay_Check = New System.Windows.Forms.CheckBox()
        Me.Cl2Show_A_out_Check = New System.Windows.Forms.CheckBox()
        Me.CL2Show_Watts_Check = New System.Windows.Forms.CheckBox()
        Me.CL2Show_V_In_Check = New System.Windows.Forms.CheckBox()
        Me.AddThirdClassic_CheckBox = New System.Windows.Forms.CheckBox()
        Me.TestIp2_Button = New System.Windows.Forms.Button()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Classic2IP_TextBox = New System.Windows.Forms.TextBox()
        Me.Clasic2Name_TextBox = New System.Windows.Forms.TextBox()
        Me.Classic2Port_TextBox = New System.Windows.Forms.TextBox()
        Me.IPAdd2_Label = New System.Windows.Forms.Label()
        Me.Port2_Label = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.C2ConTimeOutComboBox = New System.Windows.Forms.ComboBox()
        Me.Classic3_GroupBox = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.C3DevMACLabelTXT = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.C3DevIDLabelTXT = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.C3DevIPLabelTXT = New System.Windows.Forms.Label()
        Me.C3DeviNameLabText = New System.Windows.Forms.Label()
        Me.CL3Show_V_Bat_Check = New System.Windows.Forms.CheckBox()
        Me.CL3AUX_Check = New System.Windows.Forms.CheckBox()
        Me.CL3AmpHours_Day_Check = New System.Windows.Forms.CheckBox()
        Me.CL3Charge_Status_Check = New System.Windows.Forms.CheckBox()
        Me.CL3Float_Time_Check = New System.Windows.Forms.CheckBox()
        Me.CL3_TempBat_Checked = New System.Windows.Forms.CheckBox()
        Me.CL3Show_KwhDay_Check = New System.Windows.Forms.CheckBox()
        Me.Cl3Show_A_out_Check = New System.Windows.Forms.CheckBox()
        Me.CL3Show_Watts_Check = New System.Windows.Forms.CheckBox()
        Me.CL3Show_V_In_Check = New System.Windows.Forms.CheckBox()
        Me.AddForthClassic_CheckBox = New System.Windows.Forms.CheckBox()
        Me.TestIp3_Button = New System.Windows.Forms.Button()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Classic3IP_TextBox = New System.Windows.Forms.TextBox()
        Me.Clasic3Name_TextBox = New System.Windows.Forms.TextBox()
        Me.Classic3Port_TextBox = New System.Windows.Forms.TextBox()
        Me.IPAdd3_Label = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Port3_Label = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.C3ConTimeOutComboBox = New System.Windows.Forms.ComboBox()
        Me.Cl_CommonGroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CL18_Unused_Check = New System.Windows.Forms.CheckBox()
        Me.C1_UpDate_TimeComboBox = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Classic1_GroupBox.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Classic2_GroupBox.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Classic3_GroupBox.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Cl_CommonGroupBox1.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackgroundImage = Global.ClassicStatusMonitor3.My.Resources.Resources.backgroundsmall
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel5.SetColumnSpan(Me.TableLayoutPanel1, 3)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.65839!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.34161!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 36.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.SettingErrorTxtLabel, 0, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 440)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(711, 56)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(457, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(63, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(299, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(95, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'SettingErrorTxtLabel
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.SettingErrorTxtLabel, 3)
        Me.SettingErrorTxtLabel.Location = New System.Drawing.Point(3, 29)
        Me.SettingErrorTxtLabel.Name = "SettingErrorTxtLabel"
        Me.SettingErrorTxtLabel.Size = New System.Drawing.Size(705, 27)
        Me.SettingErrorTxtLabel.TabIndex = 22
        Me.SettingErrorTxtLabel.Visible = False
        '
        'Classic1_GroupBox
        '
        Me.Classic1_GroupBox.BackgroundImage = CType(resources.GetObject("Classic1_GroupBox.BackgroundImage"), System.Drawing.Image)
        Me.Classic1_GroupBox.Controls.Add(Me.TableLayoutPanel6)
        Me.Classic1_GroupBox.Controls.Add(Me.CL1AUX_Check)
        Me.Classic1_GroupBox.Controls.Add(Me.TestIp1_Button)
        Me.Classic1_GroupBox.Controls.Add(Me.CL1AmpHours_Day_Check)
        Me.Classic1_GroupBox.Controls.Add(Me.CL1Charge_Status_Check)
        Me.Classic1_GroupBox.Controls.Add(Me.CL1Float_Time_Check)
        Me.Classic1_GroupBox.Controls.Add(Me.CL1Show_KwhDay_Check)
        Me.Classic1_GroupBox.Controls.Add(Me.Cl1Show_A_out_Check)
        Me.Classic1_GroupBox.Controls.Add(Me.CL1Show_Watts_Check)
        Me.Classic1_GroupBox.Controls.Add(Me.CL1Show_V_In_Check)
        Me.Classic1_GroupBox.Controls.Add(Me.AddSecondClassic_CheckBox)
        Me.Classic1_GroupBox.Controls.Add(Me.TableLayoutPanel2)
        Me.Classic1_GroupBox.ForeColor = System.Drawing.Color.Navy
        Me.Classic1_GroupBox.Location = New System.Drawing.Point(3, 3)
        Me.Classic1_GroupBox.Name = "Classic1_GroupBox"
        Me.Classic1_GroupBox.Size = New System.Drawing.Size(700, 125)
        Me.Classic1_GroupBox.TabIndex = 1
        Me.Classic1_GroupBox.TabStop = False
        Me.Classic1_GroupBox.Text = "Classic 1 Settings"
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.BackgroundImage = Global.ClassicStatusMonitor3.My.Resources.Resources.backgroundsmall
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 36.79245!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 63.20755!))
        Me.TableLayoutPanel6.Controls.Add(Me.C1DevMACLabelTXT, 1, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.C1DevIPLabelTXT, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.C1DeviNameLabText, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label8, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Label11, 0, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.C1DevIDLabelTXT, 1, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.Label5, 0, 2)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(481, 42)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 5
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(212, 79)
        Me.TableLayoutPanel6.TabIndex = 22
        '
        'C1DevMACLabelTXT
        '
        Me.C1DevMACLabelTXT.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C1DevMACLabelTXT.BackColor = System.Drawing.Color.Gainsboro
        Me.C1DevMACLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1DevMACLabelTXT.Location = New System.Drawing.Point(80, 62)
        Me.C1DevMACLabelTXT.Name = "C1DevMACLabelTXT"
        Me.C1DevMACLabelTXT.Size = New System.Drawing.Size(129, 15)
        Me.C1DevMACLabelTXT.TabIndex = 26
        Me.C1DevMACLabelTXT.Text = "Device MAC ADD"
        Me.C1DevMACLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1DevIPLabelTXT
        '
        Me.C1DevIPLabelTXT.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C1DevIPLabelTXT.BackColor = System.Drawing.Color.Gainsboro
        Me.C1DevIPLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1DevIPLabelTXT.Location = New System.Drawing.Point(80, 22)
        Me.C1DevIPLabelTXT.Name = "C1DevIPLabelTXT"
        Me.C1DevIPLabelTXT.Size = New System.Drawing.Size(129, 16)
        Me.C1DevIPLabelTXT.TabIndex = 21
        Me.C1DevIPLabelTXT.Text = "Device IP"
        Me.C1DevIPLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1DeviNameLabText
        '
        Me.C1DeviNameLabText.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C1DeviNameLabText.BackColor = System.Drawing.Color.Gainsboro
        Me.C1DeviNameLabText.Cursor = System.Windows.Forms.Cursors.Default
        Me.C1DeviNameLabText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.C1DeviNameLabText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1DeviNameLabText.Location = New System.Drawing.Point(80, 2)
        Me.C1DeviNameLabText.Name = "C1DeviNameLabText"
        Me.C1DeviNameLabText.Size = New System.Drawing.Size(129, 15)
        Me.C1DeviNameLabText.TabIndex = 12
        Me.C1DeviNameLabText.Text = "Dev Name"
        Me.C1DeviNameLabText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label2.BackColor = System.Drawing.Color.Silver
        Me.Label2.Location = New System.Drawing.Point(3, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 15)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Dev Name"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label8.BackColor = System.Drawing.Color.Silver
        Me.Label8.Location = New System.Drawing.Point(3, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(71, 15)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "Device IP"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label11.BackColor = System.Drawing.Color.Silver
        Me.Label11.Location = New System.Drawing.Point(3, 62)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(71, 15)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "Device MAC"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1DevIDLabelTXT
        '
        Me.C1DevIDLabelTXT.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C1DevIDLabelTXT.BackColor = System.Drawing.Color.Gainsboro
        Me.C1DevIDLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1DevIDLabelTXT.Location = New System.Drawing.Point(80, 42)
        Me.C1DevIDLabelTXT.Name = "C1DevIDLabelTXT"
        Me.C1DevIDLabelTXT.Size = New System.Drawing.Size(129, 16)
        Me.C1DevIDLabelTXT.TabIndex = 25
        Me.C1DevIDLabelTXT.Text = "Device ID"
        Me.C1DevIDLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label5.BackColor = System.Drawing.Color.Silver
        Me.Label5.Location = New System.Drawing.Point(3, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 15)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "Device ID"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CL1AUX_Check
        '
        Me.CL1AUX_Check.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CL1AUX_Check.AutoSize = True
        Me.CL1AUX_Check.BackgroundImage = CType(resources.GetObject("CL1AUX_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL1AUX_Check.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.CL1AUX_Check
        Me.CL1AUX_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL1AUX_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "CL1AUX_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL1AUX_Check.Location = New System.Drawing.Point(258, 86)
        Me.CL1AUX_Check.Name = "CL1AUX_Check"
        Me.CL1AUX_Check.Size = New System.Drawing.Size(81, 17)
        Me.CL1AUX_Check.TabIndex = 19
        Me.CL1AUX_Check.Text = "Show_AUX"
        Me.CL1AUX_Check.UseVisualStyleBackColor = True
        '
        'TestIp1_Button
        '
        Me.TestIp1_Button.Location = New System.Drawing.Point(522, 13)
        Me.TestIp1_Button.Name = "TestIp1_Button"
        Me.TestIp1_Button.Size = New System.Drawing.Size(128, 23)
        Me.TestIp1_Button.TabIndex = 9
        Me.TestIp1_Button.Text = "Test Classic 1 Tcp / Ip"
        Me.TestIp1_Button.UseVisualStyleBackColor = True
        '
        'CL1AmpHours_Day_Check
        '
        Me.CL1AmpHours_Day_Check.AutoSize = True
        Me.CL1AmpHours_Day_Check.BackgroundImage = CType(resources.GetObject("CL1AmpHours_Day_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL1AmpHours_Day_Check.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.CL1AmpHours_Day_Check
        Me.CL1AmpHours_Day_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "CL1AmpHours_Day_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL1AmpHours_Day_Check.Location = New System.Drawing.Point(152, 86)
        Me.CL1AmpHours_Day_Check.Name = "CL1AmpHours_Day_Check"
        Me.CL1AmpHours_Day_Check.Size = New System.Drawing.Size(100, 17)
        Me.CL1AmpHours_Day_Check.TabIndex = 18
        Me.CL1AmpHours_Day_Check.Text = "AmpHours_Day"
        Me.CL1AmpHours_Day_Check.UseVisualStyleBackColor = True
        '
        'CL1Charge_Status_Check
        '
        Me.CL1Charge_Status_Check.AutoSize = True
        Me.CL1Charge_Status_Check.BackgroundImage = CType(resources.GetObject("CL1Charge_Status_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL1Charge_Status_Check.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.CL1Charge_Status_Check
        Me.CL1Charge_Status_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL1Charge_Status_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "CL1Charge_Status_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL1Charge_Status_Check.Location = New System.Drawing.Point(17, 86)
        Me.CL1Charge_Status_Check.Name = "CL1Charge_Status_Check"
        Me.CL1Charge_Status_Check.Size = New System.Drawing.Size(129, 17)
        Me.CL1Charge_Status_Check.TabIndex = 17
        Me.CL1Charge_Status_Check.Text = "Show_Charge_Status"
        Me.CL1Charge_Status_Check.UseVisualStyleBackColor = True
        '
        'CL1Float_Time_Check
        '
        Me.CL1Float_Time_Check.AutoSize = True
        Me.CL1Float_Time_Check.BackgroundImage = CType(resources.GetObject("CL1Float_Time_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL1Float_Time_Check.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.CL1Float_Time_Check
        Me.CL1Float_Time_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL1Float_Time_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "CL1Float_Time_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL1Float_Time_Check.Location = New System.Drawing.Point(343, 86)
        Me.CL1Float_Time_Check.Name = "CL1Float_Time_Check"
        Me.CL1Float_Time_Check.Size = New System.Drawing.Size(111, 17)
        Me.CL1Float_Time_Check.TabIndex = 16
        Me.CL1Float_Time_Check.Text = "Show_Float_Time"
        Me.CL1Float_Time_Check.UseVisualStyleBackColor = True
        '
        'CL1Show_KwhDay_Check
        '
        Me.CL1Show_KwhDay_Check.AutoSize = True
        Me.CL1Show_KwhDay_Check.BackgroundImage = CType(resources.GetObject("CL1Show_KwhDay_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL1Show_KwhDay_Check.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.CL1Show_KwhDay_Check
        Me.CL1Show_KwhDay_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL1Show_KwhDay_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "CL1Show_KwhDay_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL1Show_KwhDay_Check.Location = New System.Drawing.Point(299, 68)
        Me.CL1Show_KwhDay_Check.Name = "CL1Show_KwhDay_Check"
        Me.CL1Show_KwhDay_Check.Size = New System.Drawing.Size(99, 17)
        Me.CL1Show_KwhDay_Check.TabIndex = 14
        Me.CL1Show_KwhDay_Check.Text = "Show_KwhDay"
        Me.CL1Show_KwhDay_Check.UseVisualStyleBackColor = True
        '
        'Cl1Show_A_out_Check
        '
        Me.Cl1Show_A_out_Check.AutoSize = True
        Me.Cl1Show_A_out_Check.BackgroundImage = CType(resources.GetObject("Cl1Show_A_out_Check.BackgroundImage"), System.Drawing.Image)
        Me.Cl1Show_A_out_Check.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.Cl1Show_A_out_Check
        Me.Cl1Show_A_out_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "Cl1Show_A_out_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Cl1Show_A_out_Check.Location = New System.Drawing.Point(204, 68)
        Me.Cl1Show_A_out_Check.Name = "Cl1Show_A_out_Check"
        Me.Cl1Show_A_out_Check.Size = New System.Drawing.Size(87, 17)
        Me.Cl1Show_A_out_Check.TabIndex = 13
        Me.Cl1Show_A_out_Check.Text = "Show_A_out"
        Me.Cl1Show_A_out_Check.UseVisualStyleBackColor = True
        '
        'CL1Show_Watts_Check
        '
        Me.CL1Show_Watts_Check.AutoSize = True
        Me.CL1Show_Watts_Check.BackgroundImage = CType(resources.GetObject("CL1Show_Watts_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL1Show_Watts_Check.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.CL1Show_Watts_Check
        Me.CL1Show_Watts_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL1Show_Watts_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "CL1Show_Watts_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL1Show_Watts_Check.Location = New System.Drawing.Point(107, 68)
        Me.CL1Show_Watts_Check.Name = "CL1Show_Watts_Check"
        Me.CL1Show_Watts_Check.Size = New System.Drawing.Size(87, 17)
        Me.CL1Show_Watts_Check.TabIndex = 12
        Me.CL1Show_Watts_Check.Text = "Show_Watts"
        Me.CL1Show_Watts_Check.UseVisualStyleBackColor = True
        '
        'CL1Show_V_In_Check
        '
        Me.CL1Show_V_In_Check.AutoSize = True
        Me.CL1Show_V_In_Check.BackgroundImage = CType(resources.GetObject("CL1Show_V_In_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL1Show_V_In_Check.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.CL1Show_V_In_Check
        Me.CL1Show_V_In_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL1Show_V_In_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "CL1Show_V_In_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL1Show_V_In_Check.Location = New System.Drawing.Point(17, 68)
        Me.CL1Show_V_In_Check.Name = "CL1Show_V_In_Check"
        Me.CL1Show_V_In_Check.Size = New System.Drawing.Size(81, 17)
        Me.CL1Show_V_In_Check.TabIndex = 11
        Me.CL1Show_V_In_Check.Text = "Show_V_In"
        Me.CL1Show_V_In_Check.UseVisualStyleBackColor = True
        '
        'AddSecondClassic_CheckBox
        '
        Me.AddSecondClassic_CheckBox.AutoSize = True
        Me.AddSecondClassic_CheckBox.BackgroundImage = CType(resources.GetObject("AddSecondClassic_CheckBox.BackgroundImage"), System.Drawing.Image)
        Me.AddSecondClassic_CheckBox.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.AddSecondClassic_CheckBox
        Me.AddSecondClassic_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "AddSecondClassic_CheckBox", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AddSecondClassic_CheckBox.Location = New System.Drawing.Point(17, 104)
        Me.AddSecondClassic_CheckBox.Name = "AddSecondClassic_CheckBox"
        Me.AddSecondClassic_CheckBox.Size = New System.Drawing.Size(121, 17)
        Me.AddSecondClassic_CheckBox.TabIndex = 10
        Me.AddSecondClassic_CheckBox.Text = "Add Second Classic"
        Me.AddSecondClassic_CheckBox.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackgroundImage = Global.ClassicStatusMonitor3.My.Resources.Resources.backgroundsmall
        Me.TableLayoutPanel2.ColumnCount = 7
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Classic1IP_TextBox, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Clasic1Name_TextBox, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Classic1Port_TextBox, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.IPAdd1_Label, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Name_Label, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Port1_Label, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.UnitsTCP_IPLabel4, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.C1ConTimeOutComboBox, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 3, 1)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(11, 20)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 37.69276!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 62.30724!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(456, 42)
        Me.TableLayoutPanel2.TabIndex = 8
        '
        'Classic1IP_TextBox
        '
        Me.Classic1IP_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.ClassicStatusMonitor3.My.MySettings.Default, "Classic1IP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Classic1IP_TextBox.Location = New System.Drawing.Point(3, 18)
        Me.Classic1IP_TextBox.Name = "Classic1IP_TextBox"
        Me.Classic1IP_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Classic1IP_TextBox.TabIndex = 1
        Me.Classic1IP_TextBox.Text = Global.ClassicStatusMonitor3.My.MySettings.Default.Classic1IP
        Me.Classic1IP_TextBox.WordWrap = False
        '
        'Clasic1Name_TextBox
        '
        Me.Clasic1Name_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.ClassicStatusMonitor3.My.MySettings.Default, "Classic1Name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Clasic1Name_TextBox.Location = New System.Drawing.Point(153, 18)
        Me.Clasic1Name_TextBox.Name = "Clasic1Name_TextBox"
        Me.Clasic1Name_TextBox.Size = New System.Drawing.Size(73, 20)
        Me.Clasic1Name_TextBox.TabIndex = 5
        Me.Clasic1Name_TextBox.Text = Global.ClassicStatusMonitor3.My.MySettings.Default.Classic1Name
        Me.Clasic1Name_TextBox.WordWrap = False
        '
        'Classic1Port_TextBox
        '
        Me.Classic1Port_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.ClassicStatusMonitor3.My.MySettings.Default, "Classic1Port", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Classic1Port_TextBox.Location = New System.Drawing.Point(109, 18)
        Me.Classic1Port_TextBox.Name = "Classic1Port_TextBox"
        Me.Classic1Port_TextBox.Size = New System.Drawing.Size(38, 20)
        Me.Classic1Port_TextBox.TabIndex = 3
        Me.Classic1Port_TextBox.Text = Global.ClassicStatusMonitor3.My.MySettings.Default.Classic1Port
        Me.Classic1Port_TextBox.WordWrap = False
        '
        'IPAdd1_Label
        '
        Me.IPAdd1_Label.AutoSize = True
        Me.IPAdd1_Label.BackColor = System.Drawing.Color.Silver
        Me.IPAdd1_Label.Location = New System.Drawing.Point(3, 0)
        Me.IPAdd1_Label.Name = "IPAdd1_Label"
        Me.IPAdd1_Label.Size = New System.Drawing.Size(20, 13)
        Me.IPAdd1_Label.TabIndex = 0
        Me.IPAdd1_Label.Text = "IP "
        Me.IPAdd1_Label.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Name_Label
        '
        Me.Name_Label.AutoSize = True
        Me.Name_Label.BackColor = System.Drawing.Color.Silver
        Me.Name_Label.Location = New System.Drawing.Point(153, 0)
        Me.Name_Label.Name = "Name_Label"
        Me.Name_Label.Size = New System.Drawing.Size(35, 13)
        Me.Name_Label.TabIndex = 4
        Me.Name_Label.Text = "Name"
        Me.Name_Label.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Port1_Label
        '
        Me.Port1_Label.AutoSize = True
        Me.Port1_Label.BackColor = System.Drawing.Color.Silver
        Me.Port1_Label.Location = New System.Drawing.Point(109, 0)
        Me.Port1_Label.Name = "Port1_Label"
        Me.Port1_Label.Size = New System.Drawing.Size(36, 13)
        Me.Port1_Label.TabIndex = 2
        Me.Port1_Label.Text = "Port #"
        Me.Port1_Label.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'UnitsTCP_IPLabel4
        '
        Me.UnitsTCP_IPLabel4.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel2.SetColumnSpan(Me.UnitsTCP_IPLabel4, 2)
        Me.UnitsTCP_IPLabel4.Location = New System.Drawing.Point(232, 0)
        Me.UnitsTCP_IPLabel4.Name = "UnitsTCP_IPLabel4"
        Me.UnitsTCP_IPLabel4.Size = New System.Drawing.Size(129, 13)
        Me.UnitsTCP_IPLabel4.TabIndex = 10
        Me.UnitsTCP_IPLabel4.Text = "Conection Time Out"
        Me.UnitsTCP_IPLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1ConTimeOutComboBox
        '
        Me.C1ConTimeOutComboBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.C1ConTimeOutComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.ClassicStatusMonitor3.My.MySettings.Default, "C1ConTimeOut", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C1ConTimeOutComboBox.FormatString = "N0"
        Me.C1ConTimeOutComboBox.FormattingEnabled = True
        Me.C1ConTimeOutComboBox.Items.AddRange(New Object() {"8", "10", "12", "14", "16", "18", "20", "30", "60"})
        Me.C1ConTimeOutComboBox.Location = New System.Drawing.Point(310, 18)
        Me.C1ConTimeOutComboBox.Name = "C1ConTimeOutComboBox"
        Me.C1ConTimeOutComboBox.Size = New System.Drawing.Size(42, 21)
        Me.C1ConTimeOutComboBox.TabIndex = 13
        Me.C1ConTimeOutComboBox.Text = Global.ClassicStatusMonitor3.My.MySettings.Default.C1ConTimeOut
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(232, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 27)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Time Out Sec"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SerLabel1
        '
        Me.SerLabel1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SerLabel1.BackColor = System.Drawing.Color.Silver
        Me.SerLabel1.Location = New System.Drawing.Point(146, 17)
        Me.SerLabel1.Name = "SerLabel1"
        Me.SerLabel1.Size = New System.Drawing.Size(119, 13)
        Me.SerLabel1.TabIndex = 6
        Me.SerLabel1.Text = "UpDate Time In Min"
        Me.SerLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Classic2_GroupBox
        '
        Me.Classic2_GroupBox.BackgroundImage = CType(resources.GetObject("Classic2_GroupBox.BackgroundImage"), System.Drawing.Image)
        Me.Classic2_GroupBox.Controls.Add(Me.TableLayoutPanel8)
        Me.Classic2_GroupBox.Controls.Add(Me.CL2Show_V_Bat_Check)
        Me.Classic2_GroupBox.Controls.Add(Me.CL2AUX_Check)
        Me.Classic2_GroupBox.Controls.Add(Me.CL2AmpHours_Day_Check)
        Me.Classic2_GroupBox.Controls.Add(Me.CL2Charge_Status_Check)
        Me.Classic2_GroupBox.Controls.Add(Me.CL2Float_Time_Check)
        Me.Classic2_GroupBox.Controls.Add(Me.CL2_TempBat_Checked)
        Me.Classic2_GroupBox.Controls.Add(Me.CL2Show_KwhDay_Check)
        Me.Classic2_GroupBox.Controls.Add(Me.Cl2Show_A_out_Check)
        Me.Classic2_GroupBox.Controls.Add(Me.CL2Show_Watts_Check)
        Me.Classic2_GroupBox.Controls.Add(Me.CL2Show_V_In_Check)
        Me.Classic2_GroupBox.Controls.Add(Me.AddThirdClassic_CheckBox)
        Me.Classic2_GroupBox.Controls.Add(Me.TestIp2_Button)
        Me.Classic2_GroupBox.Controls.Add(Me.TableLayoutPanel3)
        Me.Classic2_GroupBox.ForeColor = System.Drawing.Color.Navy
        Me.Classic2_GroupBox.Location = New System.Drawing.Point(3, 134)
        Me.Classic2_GroupBox.Name = "Classic2_GroupBox"
        Me.Classic2_GroupBox.Size = New System.Drawing.Size(700, 125)
        Me.Classic2_GroupBox.TabIndex = 3
        Me.Classic2_GroupBox.TabStop = False
        Me.Classic2_GroupBox.Text = "Classic 2 Settings"
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.BackgroundImage = Global.ClassicStatusMonitor3.My.Resources.Resources.backgroundsmall
        Me.TableLayoutPanel8.ColumnCount = 2
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 36.79245!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 63.20755!))
        Me.TableLayoutPanel8.Controls.Add(Me.C2DevMACLabelTXT, 1, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.Label22, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label23, 0, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label24, 0, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.C2DevIDLabelTXT, 1, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.Label26, 0, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.C2DevIPLabelTXT, 1, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.C2DeviNameLabText, 1, 0)
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(478, 41)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 5
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(212, 79)
        Me.TableLayoutPanel8.TabIndex = 23
        '
        'C2DevMACLabelTXT
        '
        Me.C2DevMACLabelTXT.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C2DevMACLabelTXT.BackColor = System.Drawing.Color.Gainsboro
        Me.C2DevMACLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C2DevMACLabelTXT.Location = New System.Drawing.Point(80, 62)
        Me.C2DevMACLabelTXT.Name = "C2DevMACLabelTXT"
        Me.C2DevMACLabelTXT.Size = New System.Drawing.Size(129, 15)
        Me.C2DevMACLabelTXT.TabIndex = 26
        Me.C2DevMACLabelTXT.Text = "Device MAC ADD"
        Me.C2DevMACLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label22.BackColor = System.Drawing.Color.Silver
        Me.Label22.Location = New System.Drawing.Point(3, 2)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(71, 15)
        Me.Label22.TabIndex = 9
        Me.Label22.Text = "Dev Name"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label23.BackColor = System.Drawing.Color.Silver
        Me.Label23.Location = New System.Drawing.Point(3, 22)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(71, 15)
        Me.Label23.TabIndex = 23
        Me.Label23.Text = "Device IP"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label24.BackColor = System.Drawing.Color.Silver
        Me.Label24.Location = New System.Drawing.Point(3, 62)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(71, 15)
        Me.Label24.TabIndex = 24
        Me.Label24.Text = "Device MAC"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2DevIDLabelTXT
        '
        Me.C2DevIDLabelTXT.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C2DevIDLabelTXT.BackColor = System.Drawing.Color.Gainsboro
        Me.C2DevIDLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C2DevIDLabelTXT.Location = New System.Drawing.Point(80, 42)
        Me.C2DevIDLabelTXT.Name = "C2DevIDLabelTXT"
        Me.C2DevIDLabelTXT.Size = New System.Drawing.Size(129, 16)
        Me.C2DevIDLabelTXT.TabIndex = 25
        Me.C2DevIDLabelTXT.Text = "Device ID"
        Me.C2DevIDLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label26.BackColor = System.Drawing.Color.Silver
        Me.Label26.Location = New System.Drawing.Point(3, 42)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(71, 15)
        Me.Label26.TabIndex = 22
        Me.Label26.Text = "Device ID"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2DevIPLabelTXT
        '
        Me.C2DevIPLabelTXT.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C2DevIPLabelTXT.BackColor = System.Drawing.Color.Gainsboro
        Me.C2DevIPLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C2DevIPLabelTXT.Location = New System.Drawing.Point(80, 22)
        Me.C2DevIPLabelTXT.Name = "C2DevIPLabelTXT"
        Me.C2DevIPLabelTXT.Size = New System.Drawing.Size(129, 15)
        Me.C2DevIPLabelTXT.TabIndex = 6
        Me.C2DevIPLabelTXT.Text = "Device IP"
        Me.C2DevIPLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2DeviNameLabText
        '
        Me.C2DeviNameLabText.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C2DeviNameLabText.BackColor = System.Drawing.Color.Gainsboro
        Me.C2DeviNameLabText.Cursor = System.Windows.Forms.Cursors.Default
        Me.C2DeviNameLabText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.C2DeviNameLabText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2DeviNameLabText.ForeColor = System.Drawing.Color.DarkBlue
        Me.C2DeviNameLabText.Location = New System.Drawing.Point(80, 2)
        Me.C2DeviNameLabText.Name = "C2DeviNameLabText"
        Me.C2DeviNameLabText.Size = New System.Drawing.Size(129, 15)
        Me.C2DeviNameLabText.TabIndex = 12
        Me.C2DeviNameLabText.Text = "Dev Name"
        Me.C2DeviNameLabText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CL2Show_V_Bat_Check
        '
        Me.CL2Show_V_Bat_Check.AutoSize = True
        Me.CL2Show_V_Bat_Check.BackgroundImage = CType(resources.GetObject("CL2Show_V_Bat_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL2Show_V_Bat_Check.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.CL2Show_V_Bat_Check
        Me.CL2Show_V_Bat_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "CL2Show_V_Bat_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL2Show_V_Bat_Check.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL2Show_V_Bat_Check.Location = New System.Drawing.Point(283, 104)
        Me.CL2Show_V_Bat_Check.Name = "CL2Show_V_Bat_Check"
        Me.CL2Show_V_Bat_Check.Size = New System.Drawing.Size(52, 17)
        Me.CL2Show_V_Bat_Check.TabIndex = 20
        Me.CL2Show_V_Bat_Check.Text = "Bat V"
        Me.CL2Show_V_Bat_Check.UseVisualStyleBackColor = True
        '
        'CL2AUX_Check
        '
        Me.CL2AUX_Check.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CL2AUX_Check.AutoSize = True
        Me.CL2AUX_Check.BackgroundImage = CType(resources.GetObject("CL2AUX_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL2AUX_Check.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.CL2AUX_Check
        Me.CL2AUX_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL2AUX_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "CL2AUX_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL2AUX_Check.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL2AUX_Check.Location = New System.Drawing.Point(254, 85)
        Me.CL2AUX_Check.Name = "CL2AUX_Check"
        Me.CL2AUX_Check.Size = New System.Drawing.Size(81, 17)
        Me.CL2AUX_Check.TabIndex = 19
        Me.CL2AUX_Check.Text = "Show_AUX"
        Me.CL2AUX_Check.UseVisualStyleBackColor = True
        '
        'CL2AmpHours_Day_Check
        '
        Me.CL2AmpHours_Day_Check.AutoSize = True
        Me.CL2AmpHours_Day_Check.BackgroundImage = CType(resources.GetObject("CL2AmpHours_Day_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL2AmpHours_Day_Check.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.CL2AmpHours_Day_Check
        Me.CL2AmpHours_Day_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "CL2AmpHours_Day_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL2AmpHours_Day_Check.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL2AmpHours_Day_Check.Location = New System.Drawing.Point(146, 85)
        Me.CL2AmpHours_Day_Check.Name = "CL2AmpHours_Day_Check"
        Me.CL2AmpHours_Day_Check.Size = New System.Drawing.Size(100, 17)
        Me.CL2AmpHours_Day_Check.TabIndex = 18
        Me.CL2AmpHours_Day_Check.Text = "AmpHours_Day"
        Me.CL2AmpHours_Day_Check.UseVisualStyleBackColor = True
        '
        'CL2Charge_Status_Check
        '
        Me.CL2Charge_Status_Check.AutoSize = True
        Me.CL2Charge_Status_Check.BackgroundImage = CType(resources.GetObject("CL2Charge_Status_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL2Charge_Status_Check.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.CL2Charge_Status_Check
        Me.CL2Charge_Status_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "CL2Charge_Status_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL2Charge_Status_Check.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL2Charge_Status_Check.Location = New System.Drawing.Point(17, 85)
        Me.CL2Charge_Status_Check.Name = "CL2Charge_Status_Check"
        Me.CL2Charge_Status_Check.Size = New System.Drawing.Size(129, 17)
        Me.CL2Charge_Status_Check.TabIndex = 17
        Me.CL2Charge_Status_Check.Tag = " "
        Me.CL2Charge_Status_Check.Text = "Show_Charge_Status"
        Me.CL2Charge_Status_Check.UseVisualStyleBackColor = True
        '
        'CL2Float_Time_Check
        '
        Me.CL2Float_Time_Check.AutoSize = True
        Me.CL2Float_Time_Check.BackgroundImage = CType(resources.GetObject("CL2Float_Time_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL2Float_Time_Check.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.CL2Float_Time_Check
        Me.CL2Float_Time_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL2Float_Time_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "CL2Float_Time_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL2Float_Time_Check.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL2Float_Time_Check.Location = New System.Drawing.Point(344, 85)
        Me.CL2Float_Time_Check.Name = "CL2Float_Time_Check"
        Me.CL2Float_Time_Check.Size = New System.Drawing.Size(111, 17)
        Me.CL2Float_Time_Check.TabIndex = 16
        Me.CL2Float_Time_Check.Text = "Show_Float_Time"
        Me.CL2Float_Time_Check.UseVisualStyleBackColor = True
        '
        'CL2_TempBat_Checked
        '
        Me.CL2_TempBat_Checked.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CL2_TempBat_Checked.AutoSize = True
        Me.CL2_TempBat_Checked.BackgroundImage = CType(resources.GetObject("CL2_TempBat_Checked.BackgroundImage"), System.Drawing.Image)
        Me.CL2_TempBat_Checked.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.CL2_TempBat_Checked
        Me.CL2_TempBat_Checked.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "CL2_TempBat_Checked", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL2_TempBat_Checked.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL2_TempBat_Checked.Location = New System.Drawing.Point(350, 103)
        Me.CL2_TempBat_Checked.Name = "CL2_TempBat_Checked"
        Me.CL2_TempBat_Checked.Size = New System.Drawing.Size(105, 17)
        Me.CL2_TempBat_Checked.TabIndex = 15
        Me.CL2_TempBat_Checked.Text = "Show_Temp Bat"
        Me.CL2_TempBat_Checked.UseVisualStyleBackColor = True
        '
        'CL2Show_KwhDay_Check
        '
        Me.CL2Show_KwhDay_Check.AutoSize = True
        Me.CL2Show_KwhDay_Check.BackgroundImage = CType(resources.GetObject("CL2Show_KwhDay_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL2Show_KwhDay_Check.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.CL2Show_KwhDay_Check
        Me.CL2Show_KwhDay_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL2Show_KwhDay_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "CL2Show_KwhDay_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL2Show_KwhDay_Check.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL2Show_KwhDay_Check.Location = New System.Drawing.Point(306, 65)
        Me.CL2Show_KwhDay_Check.Name = "CL2Show_KwhDay_Check"
        Me.CL2Show_KwhDay_Check.Size = New System.Drawing.Size(99, 17)
        Me.CL2Show_KwhDay_Check.TabIndex = 14
        Me.CL2Show_KwhDay_Check.Text = "Show_KwhDay"
        Me.CL2Show_KwhDay_Check.UseVisualStyleBackColor = True
        '
        'Cl2Show_A_out_Check
        '
        Me.Cl2Show_A_out_Check.AutoSize = True
        Me.Cl2Show_A_out_Check.BackgroundImage = CType(resources.GetObject("Cl2Show_A_out_Check.BackgroundImage"), System.Drawing.Image)
        Me.Cl2Show_A_out_Check.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.Cl2Show_A_out_Check
        Me.Cl2Show_A_out_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "Cl2Show_A_out_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Cl2Show_A_out_Check.ForeColor = System.Drawing.Color.DarkBlue
        Me.Cl2Show_A_out_Check.Location = New System.Drawing.Point(206, 67)
        Me.Cl2Show_A_out_Check.Name = "Cl2Show_A_out_Check"
        Me.Cl2Show_A_out_Check.Size = New System.Drawing.Size(87, 17)
        Me.Cl2Show_A_out_Check.TabIndex = 13
        Me.Cl2Show_A_out_Check.Text = "Show_A_out"
        Me.Cl2Show_A_out_Check.UseVisualStyleBackColor = True
        '
        'CL2Show_Watts_Check
        '
        Me.CL2Show_Watts_Check.AutoSize = True
        Me.CL2Show_Watts_Check.BackgroundImage = CType(resources.GetObject("CL2Show_Watts_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL2Show_Watts_Check.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.CL2Show_Watts_Check
        Me.CL2Show_Watts_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL2Show_Watts_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "CL2Show_Watts_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL2Show_Watts_Check.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL2Show_Watts_Check.Location = New System.Drawing.Point(109, 67)
        Me.CL2Show_Watts_Check.Name = "CL2Show_Watts_Check"
        Me.CL2Show_Watts_Check.Size = New System.Drawing.Size(87, 17)
        Me.CL2Show_Watts_Check.TabIndex = 12
        Me.CL2Show_Watts_Check.Text = "Show_Watts"
        Me.CL2Show_Watts_Check.UseVisualStyleBackColor = True
        '
        'CL2Show_V_In_Check
        '
        Me.CL2Show_V_In_Check.AutoSize = True
        Me.CL2Show_V_In_Check.BackgroundImage = CType(resources.GetObject("CL2Show_V_In_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL2Show_V_In_Check.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.CL2Show_V_In_Check
        Me.CL2Show_V_In_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL2Show_V_In_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "CL2Show_V_In_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL2Show_V_In_Check.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL2Show_V_In_Check.Location = New System.Drawing.Point(17, 67)
        Me.CL2Show_V_In_Check.Name = "CL2Show_V_In_Check"
        Me.CL2Show_V_In_Check.Size = New System.Drawing.Size(81, 17)
        Me.CL2Show_V_In_Check.TabIndex = 11
        Me.CL2Show_V_In_Check.Text = "Show_V_In"
        Me.CL2Show_V_In_Check.UseVisualStyleBackColor = True
        '
        'AddThirdClassic_CheckBox
        '
        Me.AddThirdClassic_CheckBox.AutoSize = True
        Me.AddThirdClassic_CheckBox.BackgroundImage = CType(resources.GetObject("AddThirdClassic_CheckBox.BackgroundImage"), System.Drawing.Image)
        Me.AddThirdClassic_CheckBox.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.AddThirdClassic_Check
        Me.AddThirdClassic_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "AddThirdClassic_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AddThirdClassic_CheckBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.AddThirdClassic_CheckBox.Location = New System.Drawing.Point(17, 103)
        Me.AddThirdClassic_CheckBox.Name = "AddThirdClassic_CheckBox"
        Me.AddThirdClassic_CheckBox.Size = New System.Drawing.Size(108, 17)
        Me.AddThirdClassic_CheckBox.TabIndex = 10
        Me.AddThirdClassic_CheckBox.Text = "Add Third Classic"
        Me.AddThirdClassic_CheckBox.UseVisualStyleBackColor = True
        '
        'TestIp2_Button
        '
        Me.TestIp2_Button.Location = New System.Drawing.Point(522, 12)
        Me.TestIp2_Button.Name = "TestIp2_Button"
        Me.TestIp2_Button.Size = New System.Drawing.Size(128, 23)
        Me.TestIp2_Button.TabIndex = 9
        Me.TestIp2_Button.Text = "Test Classic 2 Tcp / Ip"
        Me.TestIp2_Button.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackgroundImage = Global.ClassicStatusMonitor3.My.Resources.Resources.backgroundsmall
        Me.TableLayoutPanel3.ColumnCount = 6
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.Controls.Add(Me.Classic2IP_TextBox, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Clasic2Name_TextBox, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Classic2Port_TextBox, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.IPAdd2_Label, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Port2_Label, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label7, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label1, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label10, 3, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.C2ConTimeOutComboBox, 4, 1)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(11, 20)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 37.69276!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 62.30724!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(444, 42)
        Me.TableLayoutPanel3.TabIndex = 8
        '
        'Classic2IP_TextBox
        '
        Me.Classic2IP_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.ClassicStatusMonitor3.My.MySettings.Default, "Classic2IP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Classic2IP_TextBox.Location = New System.Drawing.Point(3, 18)
        Me.Classic2IP_TextBox.Name = "Classic2IP_TextBox"
        Me.Classic2IP_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Classic2IP_TextBox.TabIndex = 1
        Me.Classic2IP_TextBox.Text = Global.ClassicStatusMonitor3.My.MySettings.Default.Classic2IP
        Me.Classic2IP_TextBox.WordWrap = False
        '
        'Clasic2Name_TextBox
        '
        Me.Clasic2Name_TextBox.AcceptsTab = True
        Me.Clasic2Name_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.ClassicStatusMonitor3.My.MySettings.Default, "Classic2Name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Clasic2Name_TextBox.Location = New System.Drawing.Point(153, 18)
        Me.Clasic2Name_TextBox.Name = "Clasic2Name_TextBox"
        Me.Clasic2Name_TextBox.Size = New System.Drawing.Size(73, 20)
        Me.Clasic2Name_TextBox.TabIndex = 5
        Me.Clasic2Name_TextBox.Text = Global.ClassicStatusMonitor3.My.MySettings.Default.Classic2Name
        Me.Clasic2Name_TextBox.WordWrap = False
        '
        'Classic2Port_TextBox
        '
        Me.Classic2Port_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.ClassicStatusMonitor3.My.MySettings.Default, "Classic2Port", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Classic2Port_TextBox.Location = New System.Drawing.Point(109, 18)
        Me.Classic2Port_TextBox.Name = "Classic2Port_TextBox"
        Me.Classic2Port_TextBox.Size = New System.Drawing.Size(38, 20)
        Me.Classic2Port_TextBox.TabIndex = 3
        Me.Classic2Port_TextBox.Text = Global.ClassicStatusMonitor3.My.MySettings.Default.Classic2Port
        Me.Classic2Port_TextBox.WordWrap = False
        '
        'IPAdd2_Label
        '
        Me.IPAdd2_Label.AutoSize = True
        Me.IPAdd2_Label.BackColor = System.Drawing.Color.Silver
        Me.IPAdd2_Label.ForeColor = System.Drawing.Color.DarkBlue
        Me.IPAdd2_Label.Location = New System.Drawing.Point(3, 0)
        Me.IPAdd2_Label.Name = "IPAdd2_Label"
        Me.IPAdd2_Label.Size = New System.Drawing.Size(20, 13)
        Me.IPAdd2_Label.TabIndex = 0
        Me.IPAdd2_Label.Text = "IP "
        Me.IPAdd2_Label.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Port2_Label
        '
        Me.Port2_Label.AutoSize = True
        Me.Port2_Label.BackColor = System.Drawing.Color.Silver
        Me.Port2_Label.ForeColor = System.Drawing.Color.DarkBlue
        Me.Port2_Label.Location = New System.Drawing.Point(153, 0)
        Me.Port2_Label.Name = "Port2_Label"
        Me.Port2_Label.Size = New System.Drawing.Size(35, 13)
        Me.Port2_Label.TabIndex = 4
        Me.Port2_Label.Text = "Name"
        Me.Port2_Label.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Silver
        Me.Label7.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label7.Location = New System.Drawing.Point(109, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Port #"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label1, 2)
        Me.Label1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1.Location = New System.Drawing.Point(232, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(129, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Conection Time Out"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(232, 15)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 27)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Time Out Sec"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2ConTimeOutComboBox
        '
        Me.C2ConTimeOutComboBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.C2ConTimeOutComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.ClassicStatusMonitor3.My.MySettings.Default, "C2ConTimeOut", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C2ConTimeOutComboBox.FormattingEnabled = True
        Me.C2ConTimeOutComboBox.Items.AddRange(New Object() {"8", "10", "12", "14", "16", "18", "20", "30", "60"})
        Me.C2ConTimeOutComboBox.Location = New System.Drawing.Point(310, 18)
        Me.C2ConTimeOutComboBox.Name = "C2ConTimeOutComboBox"
        Me.C2ConTimeOutComboBox.Size = New System.Drawing.Size(43, 21)
        Me.C2ConTimeOutComboBox.TabIndex = 14
        Me.C2ConTimeOutComboBox.Text = Global.ClassicStatusMonitor3.My.MySettings.Default.C2ConTimeOut
        '
        'Classic3_GroupBox
        '
        Me.Classic3_GroupBox.BackgroundImage = CType(resources.GetObject("Classic3_GroupBox.BackgroundImage"), System.Drawing.Image)
        Me.Classic3_GroupBox.Controls.Add(Me.TableLayoutPanel9)
        Me.Classic3_GroupBox.Controls.Add(Me.CL3Show_V_Bat_Check)
        Me.Classic3_GroupBox.Controls.Add(Me.CL3AUX_Check)
        Me.Classic3_GroupBox.Controls.Add(Me.CL3AmpHours_Day_Check)
        Me.Classic3_GroupBox.Controls.Add(Me.CL3Charge_Status_Check)
        Me.Classic3_GroupBox.Controls.Add(Me.CL3Float_Time_Check)
        Me.Classic3_GroupBox.Controls.Add(Me.CL3_TempBat_Checked)
        Me.Classic3_GroupBox.Controls.Add(Me.CL3Show_KwhDay_Check)
        Me.Classic3_GroupBox.Controls.Add(Me.Cl3Show_A_out_Check)
        Me.Classic3_GroupBox.Controls.Add(Me.CL3Show_Watts_Check)
        Me.Classic3_GroupBox.Controls.Add(Me.CL3Show_V_In_Check)
        Me.Classic3_GroupBox.Controls.Add(Me.AddForthClassic_CheckBox)
        Me.Classic3_GroupBox.Controls.Add(Me.TestIp3_Button)
        Me.Classic3_GroupBox.Controls.Add(Me.TableLayoutPanel4)
        Me.Classic3_GroupBox.ForeColor = System.Drawing.Color.Navy
        Me.Classic3_GroupBox.Location = New System.Drawing.Point(3, 265)
        Me.Classic3_GroupBox.Name = "Classic3_GroupBox"
        Me.Classic3_GroupBox.Size = New System.Drawing.Size(700, 125)
        Me.Classic3_GroupBox.TabIndex = 22
        Me.Classic3_GroupBox.TabStop = False
        Me.Classic3_GroupBox.Text = "Classic 3 Settings"
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.BackgroundImage = Global.ClassicStatusMonitor3.My.Resources.Resources.backgroundsmall
        Me.TableLayoutPanel9.ColumnCount = 2
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 36.79245!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 63.20755!))
        Me.TableLayoutPanel9.Controls.Add(Me.C3DevMACLabelTXT, 1, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.Label12, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label15, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.Label19, 0, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.C3DevIDLabelTXT, 1, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.Label21, 0, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.C3DevIPLabelTXT, 1, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.C3DeviNameLabText, 1, 0)
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(480, 42)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 5
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(212, 79)
        Me.TableLayoutPanel9.TabIndex = 24
        '
        'C3DevMACLabelTXT
        '
        Me.C3DevMACLabelTXT.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C3DevMACLabelTXT.BackColor = System.Drawing.Color.Gainsboro
        Me.C3DevMACLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C3DevMACLabelTXT.Location = New System.Drawing.Point(80, 62)
        Me.C3DevMACLabelTXT.Name = "C3DevMACLabelTXT"
        Me.C3DevMACLabelTXT.Size = New System.Drawing.Size(129, 15)
        Me.C3DevMACLabelTXT.TabIndex = 26
        Me.C3DevMACLabelTXT.Text = "Device MAC ADD"
        Me.C3DevMACLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label12.BackColor = System.Drawing.Color.Silver
        Me.Label12.Location = New System.Drawing.Point(3, 2)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(71, 15)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "Dev Name"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label15.BackColor = System.Drawing.Color.Silver
        Me.Label15.Location = New System.Drawing.Point(3, 22)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(71, 15)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "Device IP"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label19.BackColor = System.Drawing.Color.Silver
        Me.Label19.Location = New System.Drawing.Point(3, 62)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(71, 15)
        Me.Label19.TabIndex = 24
        Me.Label19.Text = "Device MAC"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3DevIDLabelTXT
        '
        Me.C3DevIDLabelTXT.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C3DevIDLabelTXT.BackColor = System.Drawing.Color.Gainsboro
        Me.C3DevIDLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C3DevIDLabelTXT.Location = New System.Drawing.Point(80, 42)
        Me.C3DevIDLabelTXT.Name = "C3DevIDLabelTXT"
        Me.C3DevIDLabelTXT.Size = New System.Drawing.Size(129, 15)
        Me.C3DevIDLabelTXT.TabIndex = 25
        Me.C3DevIDLabelTXT.Text = "Device ID"
        Me.C3DevIDLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label21.BackColor = System.Drawing.Color.Silver
        Me.Label21.Location = New System.Drawing.Point(3, 42)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(71, 15)
        Me.Label21.TabIndex = 22
        Me.Label21.Text = "Device ID"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3DevIPLabelTXT
        '
        Me.C3DevIPLabelTXT.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C3DevIPLabelTXT.BackColor = System.Drawing.Color.Gainsboro
        Me.C3DevIPLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C3DevIPLabelTXT.Location = New System.Drawing.Point(80, 22)
        Me.C3DevIPLabelTXT.Name = "C3DevIPLabelTXT"
        Me.C3DevIPLabelTXT.Size = New System.Drawing.Size(129, 15)
        Me.C3DevIPLabelTXT.TabIndex = 6
        Me.C3DevIPLabelTXT.Text = "Device IP"
        Me.C3DevIPLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3DeviNameLabText
        '
        Me.C3DeviNameLabText.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C3DeviNameLabText.BackColor = System.Drawing.Color.Gainsboro
        Me.C3DeviNameLabText.Cursor = System.Windows.Forms.Cursors.Default
        Me.C3DeviNameLabText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.C3DeviNameLabText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C3DeviNameLabText.ForeColor = System.Drawing.Color.DarkBlue
        Me.C3DeviNameLabText.Location = New System.Drawing.Point(80, 2)
        Me.C3DeviNameLabText.Name = "C3DeviNameLabText"
        Me.C3DeviNameLabText.Size = New System.Drawing.Size(129, 15)
        Me.C3DeviNameLabText.TabIndex = 12
        Me.C3DeviNameLabText.Text = "Dev Name"
        Me.C3DeviNameLabText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CL3Show_V_Bat_Check
        '
        Me.CL3Show_V_Bat_Check.AutoSize = True
        Me.CL3Show_V_Bat_Check.BackgroundImage = CType(resources.GetObject("CL3Show_V_Bat_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL3Show_V_Bat_Check.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.CL3Show_V_Bat_Check
        Me.CL3Show_V_Bat_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "CL3Show_V_Bat_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL3Show_V_Bat_Check.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL3Show_V_Bat_Check.Location = New System.Drawing.Point(283, 107)
        Me.CL3Show_V_Bat_Check.Name = "CL3Show_V_Bat_Check"
        Me.CL3Show_V_Bat_Check.Size = New System.Drawing.Size(52, 17)
        Me.CL3Show_V_Bat_Check.TabIndex = 20
        Me.CL3Show_V_Bat_Check.Text = "Bat V"
        Me.CL3Show_V_Bat_Check.UseVisualStyleBackColor = True
        '
        'CL3AUX_Check
        '
        Me.CL3AUX_Check.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CL3AUX_Check.AutoSize = True
        Me.CL3AUX_Check.BackgroundImage = CType(resources.GetObject("CL3AUX_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL3AUX_Check.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.CL3AUX_Check
        Me.CL3AUX_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL3AUX_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "CL3AUX_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL3AUX_Check.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL3AUX_Check.Location = New System.Drawing.Point(254, 88)
        Me.CL3AUX_Check.Name = "CL3AUX_Check"
        Me.CL3AUX_Check.Size = New System.Drawing.Size(81, 17)
        Me.CL3AUX_Check.TabIndex = 19
        Me.CL3AUX_Check.Text = "Show_AUX"
        Me.CL3AUX_Check.UseVisualStyleBackColor = True
        '
        'CL3AmpHours_Day_Check
        '
        Me.CL3AmpHours_Day_Check.AutoSize = True
        Me.CL3AmpHours_Day_Check.BackgroundImage = CType(resources.GetObject("CL3AmpHours_Day_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL3AmpHours_Day_Check.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.CL3AmpHours_Day_Check
        Me.CL3AmpHours_Day_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "CL3AmpHours_Day_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL3AmpHours_Day_Check.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL3AmpHours_Day_Check.Location = New System.Drawing.Point(146, 88)
        Me.CL3AmpHours_Day_Check.Name = "CL3AmpHours_Day_Check"
        Me.CL3AmpHours_Day_Check.Size = New System.Drawing.Size(100, 17)
        Me.CL3AmpHours_Day_Check.TabIndex = 18
        Me.CL3AmpHours_Day_Check.Text = "AmpHours_Day"
        Me.CL3AmpHours_Day_Check.UseVisualStyleBackColor = True
        '
        'CL3Charge_Status_Check
        '
        Me.CL3Charge_Status_Check.AutoSize = True
        Me.CL3Charge_Status_Check.BackgroundImage = CType(resources.GetObject("CL3Charge_Status_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL3Charge_Status_Check.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.CL3Charge_Status_Check
        Me.CL3Charge_Status_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "CL3Charge_Status_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL3Charge_Status_Check.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL3Charge_Status_Check.Location = New System.Drawing.Point(17, 88)
        Me.CL3Charge_Status_Check.Name = "CL3Charge_Status_Check"
        Me.CL3Charge_Status_Check.Size = New System.Drawing.Size(129, 17)
        Me.CL3Charge_Status_Check.TabIndex = 17
        Me.CL3Charge_Status_Check.Tag = " "
        Me.CL3Charge_Status_Check.Text = "Show_Charge_Status"
        Me.CL3Charge_Status_Check.UseVisualStyleBackColor = True
        '
        'CL3Float_Time_Check
        '
        Me.CL3Float_Time_Check.AutoSize = True
        Me.CL3Float_Time_Check.BackgroundImage = CType(resources.GetObject("CL3Float_Time_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL3Float_Time_Check.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.CL3Float_Time_Check
        Me.CL3Float_Time_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "CL3Float_Time_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL3Float_Time_Check.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL3Float_Time_Check.Location = New System.Drawing.Point(344, 88)
        Me.CL3Float_Time_Check.Name = "CL3Float_Time_Check"
        Me.CL3Float_Time_Check.Size = New System.Drawing.Size(111, 17)
        Me.CL3Float_Time_Check.TabIndex = 16
        Me.CL3Float_Time_Check.Text = "Show_Float_Time"
        Me.CL3Float_Time_Check.UseVisualStyleBackColor = True
        '
        'CL3_TempBat_Checked
        '
        Me.CL3_TempBat_Checked.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CL3_TempBat_Checked.AutoSize = True
        Me.CL3_TempBat_Checked.BackgroundImage = CType(resources.GetObject("CL3_TempBat_Checked.BackgroundImage"), System.Drawing.Image)
        Me.CL3_TempBat_Checked.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.CL3_TempBat_Checked
        Me.CL3_TempBat_Checked.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "CL3_TempBat_Checked", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL3_TempBat_Checked.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL3_TempBat_Checked.Location = New System.Drawing.Point(350, 106)
        Me.CL3_TempBat_Checked.Name = "CL3_TempBat_Checked"
        Me.CL3_TempBat_Checked.Size = New System.Drawing.Size(105, 17)
        Me.CL3_TempBat_Checked.TabIndex = 15
        Me.CL3_TempBat_Checked.Text = "Show_Temp Bat"
        Me.CL3_TempBat_Checked.UseVisualStyleBackColor = True
        '
        'CL3Show_KwhDay_Check
        '
        Me.CL3Show_KwhDay_Check.AutoSize = True
        Me.CL3Show_KwhDay_Check.BackgroundImage = CType(resources.GetObject("CL3Show_KwhDay_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL3Show_KwhDay_Check.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.CL3Show_KwhDay_Check
        Me.CL3Show_KwhDay_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL3Show_KwhDay_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "CL3Show_KwhDay_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL3Show_KwhDay_Check.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL3Show_KwhDay_Check.Location = New System.Drawing.Point(306, 66)
        Me.CL3Show_KwhDay_Check.Name = "CL3Show_KwhDay_Check"
        Me.CL3Show_KwhDay_Check.Size = New System.Drawing.Size(99, 17)
        Me.CL3Show_KwhDay_Check.TabIndex = 14
        Me.CL3Show_KwhDay_Check.Text = "Show_KwhDay"
        Me.CL3Show_KwhDay_Check.UseVisualStyleBackColor = True
        '
        'Cl3Show_A_out_Check
        '
        Me.Cl3Show_A_out_Check.AutoSize = True
        Me.Cl3Show_A_out_Check.BackgroundImage = CType(resources.GetObject("Cl3Show_A_out_Check.BackgroundImage"), System.Drawing.Image)
        Me.Cl3Show_A_out_Check.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.Cl3Show_A_out_Check
        Me.Cl3Show_A_out_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "Cl3Show_A_out_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Cl3Show_A_out_Check.ForeColor = System.Drawing.Color.DarkBlue
        Me.Cl3Show_A_out_Check.Location = New System.Drawing.Point(206, 68)
        Me.Cl3Show_A_out_Check.Name = "Cl3Show_A_out_Check"
        Me.Cl3Show_A_out_Check.Size = New System.Drawing.Size(87, 17)
        Me.Cl3Show_A_out_Check.TabIndex = 13
        Me.Cl3Show_A_out_Check.Text = "Show_A_out"
        Me.Cl3Show_A_out_Check.UseVisualStyleBackColor = True
        '
        'CL3Show_Watts_Check
        '
        Me.CL3Show_Watts_Check.AutoSize = True
        Me.CL3Show_Watts_Check.BackgroundImage = CType(resources.GetObject("CL3Show_Watts_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL3Show_Watts_Check.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.CL3Show_Watts_Check
        Me.CL3Show_Watts_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL3Show_Watts_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "CL3Show_Watts_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL3Show_Watts_Check.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL3Show_Watts_Check.Location = New System.Drawing.Point(109, 68)
        Me.CL3Show_Watts_Check.Name = "CL3Show_Watts_Check"
        Me.CL3Show_Watts_Check.Size = New System.Drawing.Size(87, 17)
        Me.CL3Show_Watts_Check.TabIndex = 12
        Me.CL3Show_Watts_Check.Text = "Show_Watts"
        Me.CL3Show_Watts_Check.UseVisualStyleBackColor = True
        '
        'CL3Show_V_In_Check
        '
        Me.CL3Show_V_In_Check.AutoSize = True
        Me.CL3Show_V_In_Check.BackgroundImage = CType(resources.GetObject("CL3Show_V_In_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL3Show_V_In_Check.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.CL3Show_V_In_Check
        Me.CL3Show_V_In_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL3Show_V_In_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "CL3Show_V_In_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL3Show_V_In_Check.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL3Show_V_In_Check.Location = New System.Drawing.Point(17, 68)
        Me.CL3Show_V_In_Check.Name = "CL3Show_V_In_Check"
        Me.CL3Show_V_In_Check.Size = New System.Drawing.Size(81, 17)
        Me.CL3Show_V_In_Check.TabIndex = 11
        Me.CL3Show_V_In_Check.Text = "Show_V_In"
        Me.CL3Show_V_In_Check.UseVisualStyleBackColor = True
        '
        'AddForthClassic_CheckBox
        '
        Me.AddForthClassic_CheckBox.AutoSize = True
        Me.AddForthClassic_CheckBox.BackgroundImage = CType(resources.GetObject("AddForthClassic_CheckBox.BackgroundImage"), System.Drawing.Image)
        Me.AddForthClassic_CheckBox.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.AddThirdClassic_Check
        Me.AddForthClassic_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "AddThirdClassic_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AddForthClassic_CheckBox.Enabled = False
        Me.AddForthClassic_CheckBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.AddForthClassic_CheckBox.Location = New System.Drawing.Point(17, 106)
        Me.AddForthClassic_CheckBox.Name = "AddForthClassic_CheckBox"
        Me.AddForthClassic_CheckBox.Size = New System.Drawing.Size(108, 17)
        Me.AddForthClassic_CheckBox.TabIndex = 10
        Me.AddForthClassic_CheckBox.Text = "Add Forth Classic"
        Me.AddForthClassic_CheckBox.UseVisualStyleBackColor = True
        Me.AddForthClassic_CheckBox.Visible = False
        '
        'TestIp3_Button
        '
        Me.TestIp3_Button.Location = New System.Drawing.Point(528, 13)
        Me.TestIp3_Button.Name = "TestIp3_Button"
        Me.TestIp3_Button.Size = New System.Drawing.Size(128, 23)
        Me.TestIp3_Button.TabIndex = 9
        Me.TestIp3_Button.Text = "Test Classic 3 Tcp / Ip"
        Me.TestIp3_Button.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.BackgroundImage = Global.ClassicStatusMonitor3.My.Resources.Resources.backgroundsmall
        Me.TableLayoutPanel4.ColumnCount = 6
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.Controls.Add(Me.Classic3IP_TextBox, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Clasic3Name_TextBox, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Classic3Port_TextBox, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.IPAdd3_Label, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label9, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Port3_Label, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label13, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label14, 3, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.C3ConTimeOutComboBox, 4, 1)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(11, 20)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 37.69276!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 62.30724!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(444, 42)
        Me.TableLayoutPanel4.TabIndex = 8
        '
        'Classic3IP_TextBox
        '
        Me.Classic3IP_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.ClassicStatusMonitor3.My.MySettings.Default, "Classic3IP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Classic3IP_TextBox.Location = New System.Drawing.Point(3, 18)
        Me.Classic3IP_TextBox.Name = "Classic3IP_TextBox"
        Me.Classic3IP_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Classic3IP_TextBox.TabIndex = 1
        Me.Classic3IP_TextBox.Text = Global.ClassicStatusMonitor3.My.MySettings.Default.Classic3IP
        Me.Classic3IP_TextBox.WordWrap = False
        '
        'Clasic3Name_TextBox
        '
        Me.Clasic3Name_TextBox.AcceptsTab = True
        Me.Clasic3Name_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.ClassicStatusMonitor3.My.MySettings.Default, "Classic3Name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Clasic3Name_TextBox.Location = New System.Drawing.Point(153, 18)
        Me.Clasic3Name_TextBox.Name = "Clasic3Name_TextBox"
        Me.Clasic3Name_TextBox.Size = New System.Drawing.Size(73, 20)
        Me.Clasic3Name_TextBox.TabIndex = 5
        Me.Clasic3Name_TextBox.Text = Global.ClassicStatusMonitor3.My.MySettings.Default.Classic3Name
        Me.Clasic3Name_TextBox.WordWrap = False
        '
        'Classic3Port_TextBox
        '
        Me.Classic3Port_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.ClassicStatusMonitor3.My.MySettings.Default, "Classic3Port", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Classic3Port_TextBox.Location = New System.Drawing.Point(109, 18)
        Me.Classic3Port_TextBox.Name = "Classic3Port_TextBox"
        Me.Classic3Port_TextBox.Size = New System.Drawing.Size(38, 20)
        Me.Classic3Port_TextBox.TabIndex = 3
        Me.Classic3Port_TextBox.Text = Global.ClassicStatusMonitor3.My.MySettings.Default.Classic3Port
        Me.Classic3Port_TextBox.WordWrap = False
        '
        'IPAdd3_Label
        '
        Me.IPAdd3_Label.AutoSize = True
        Me.IPAdd3_Label.BackColor = System.Drawing.Color.Silver
        Me.IPAdd3_Label.ForeColor = System.Drawing.Color.DarkBlue
        Me.IPAdd3_Label.Location = New System.Drawing.Point(3, 0)
        Me.IPAdd3_Label.Name = "IPAdd3_Label"
        Me.IPAdd3_Label.Size = New System.Drawing.Size(20, 13)
        Me.IPAdd3_Label.TabIndex = 0
        Me.IPAdd3_Label.Text = "IP "
        Me.IPAdd3_Label.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Silver
        Me.Label9.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label9.Location = New System.Drawing.Point(153, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 13)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Name"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Port3_Label
        '
        Me.Port3_Label.AutoSize = True
        Me.Port3_Label.BackColor = System.Drawing.Color.Silver
        Me.Port3_Label.ForeColor = System.Drawing.Color.DarkBlue
        Me.Port3_Label.Location = New System.Drawing.Point(109, 0)
        Me.Port3_Label.Name = "Port3_Label"
        Me.Port3_Label.Size = New System.Drawing.Size(36, 13)
        Me.Port3_Label.TabIndex = 2
        Me.Port3_Label.Text = "Port #"
        Me.Port3_Label.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel4.SetColumnSpan(Me.Label13, 2)
        Me.Label13.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label13.Location = New System.Drawing.Point(232, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(129, 13)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "Conection Time Out"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(232, 15)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 27)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "Time Out Sec"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3ConTimeOutComboBox
        '
        Me.C3ConTimeOutComboBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.C3ConTimeOutComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.ClassicStatusMonitor3.My.MySettings.Default, "C3ConTimeOut", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C3ConTimeOutComboBox.FormattingEnabled = True
        Me.C3ConTimeOutComboBox.Items.AddRange(New Object() {"8", "10", "12", "14", "16", "18", "20", "30", "60"})
        Me.C3ConTimeOutComboBox.Location = New System.Drawing.Point(310, 18)
        Me.C3ConTimeOutComboBox.Name = "C3ConTimeOutComboBox"
        Me.C3ConTimeOutComboBox.Size = New System.Drawing.Size(43, 21)
        Me.C3ConTimeOutComboBox.TabIndex = 14
        Me.C3ConTimeOutComboBox.Text = Global.ClassicStatusMonitor3.My.MySettings.Default.C3ConTimeOut
        '
        'Cl_CommonGroupBox1
        '
        Me.Cl_CommonGroupBox1.BackgroundImage = Global.ClassicStatusMonitor3.My.Resources.Resources.backgroundsmall
        Me.Cl_CommonGroupBox1.Controls.Add(Me.CL18_Unused_Check)
        Me.Cl_CommonGroupBox1.Controls.Add(Me.C1_UpDate_TimeComboBox)
        Me.Cl_CommonGroupBox1.Controls.Add(Me.SerLabel1)
        Me.Cl_CommonGroupBox1.Location = New System.Drawing.Point(3, 396)
        Me.Cl_CommonGroupBox1.Name = "Cl_CommonGroupBox1"
        Me.Cl_CommonGroupBox1.Size = New System.Drawing.Size(632, 38)
        Me.Cl_CommonGroupBox1.TabIndex = 23
        Me.Cl_CommonGroupBox1.TabStop = False
        '
        'CL18_Unused_Check
        '
        Me.CL18_Unused_Check.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CL18_Unused_Check.AutoSize = True
        Me.CL18_Unused_Check.BackgroundImage = CType(resources.GetObject("CL18_Unused_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL18_Unused_Check.Checked = Global.ClassicStatusMonitor3.My.MySettings.Default.CL18_Unused_Check
        Me.CL18_Unused_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatusMonitor3.My.MySettings.Default, "CL18_Unused_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL18_Unused_Check.Location = New System.Drawing.Point(6, 15)
        Me.CL18_Unused_Check.Name = "CL18_Unused_Check"
        Me.CL18_Unused_Check.Size = New System.Drawing.Size(114, 17)
        Me.CL18_Unused_Check.TabIndex = 15
        Me.CL18_Unused_Check.Text = "Show_Total Watts"
        Me.CL18_Unused_Check.UseVisualStyleBackColor = True
        '
        'C1_UpDate_TimeComboBox
        '
        Me.C1_UpDate_TimeComboBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C1_UpDate_TimeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.ClassicStatusMonitor3.My.MySettings.Default, "C1UpDateTime", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C1_UpDate_TimeComboBox.FormatString = "N1"
        Me.C1_UpDate_TimeComboBox.FormattingEnabled = True
        Me.C1_UpDate_TimeComboBox.Items.AddRange(New Object() {"0.5", "1.5", "2", "3", "4", "5", "10", "20", "30"})
        Me.C1_UpDate_TimeComboBox.Location = New System.Drawing.Point(271, 11)
        Me.C1_UpDate_TimeComboBox.Name = "C1_UpDate_TimeComboBox"
        Me.C1_UpDate_TimeComboBox.Size = New System.Drawing.Size(53, 21)
        Me.C1_UpDate_TimeComboBox.TabIndex = 21
        Me.C1_UpDate_TimeComboBox.Text = Global.ClassicStatusMonitor3.My.MySettings.Default.C1UpDateTime
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.BackgroundImage = Global.ClassicStatusMonitor3.My.Resources.Resources.backgroundsmall
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.Classic2_GroupBox, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Cl_CommonGroupBox1, 0, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Classic3_GroupBox, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Classic1_GroupBox, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.TableLayoutPanel1, 0, 5)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(1, 12)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 6
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(717, 496)
        Me.TableLayoutPanel5.TabIndex = 24
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.BackgroundImage = Global.ClassicStatusMonitor3.My.Resources.Resources.backgroundsmall
        Me.TableLayoutPanel7.ColumnCount = 2
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 36.79245!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 63.20755!))
        Me.TableLayoutPanel7.Controls.Add(Me.Label16, 1, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.Label17, 1, 1)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 4
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel7.TabIndex = 0
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Silver
        Me.Label16.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label16.Location = New System.Drawing.Point(76, 60)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(121, 15)
        Me.Label16.TabIndex = 26
        Me.Label16.Text = "Device MAC ADD"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Silver
        Me.Label17.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label17.Location = New System.Drawing.Point(76, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(121, 16)
        Me.Label17.TabIndex = 21
        Me.Label17.Text = "Device IP"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label18.BackColor = System.Drawing.Color.Silver
        Me.Label18.Cursor = System.Windows.Forms.Cursors.No
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(80, 2)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(129, 15)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "Dev Name"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClassicSettings
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackgroundImage = Global.ClassicStatusMonitor3.My.Resources.Resources.backgroundsmall
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(730, 520)
        Me.Controls.Add(Me.TableLayoutPanel5)
        Me.ForeColor = System.Drawing.Color.DarkBlue
        Me.Name = "ClassicSettings"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Classic Settings"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Classic1_GroupBox.ResumeLayout(False)
        Me.Classic1_GroupBox.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Classic2_GroupBox.ResumeLayout(False)
        Me.Classic2_GroupBox.PerformLayout()
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.Classic3_GroupBox.ResumeLayout(False)
        Me.Classic3_GroupBox.PerformLayout()
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.Cl_CommonGroupBox1.ResumeLayout(False)
        Me.Cl_CommonGroupBox1.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
