<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClassicSettings
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Classic1_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents IPAdd1_Label As System.Windows.Forms.Label
    Friend WithEvents Clasic1Name_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Name_Label As System.Windows.Forms.Label
    Friend WithEvents Classic1Port_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Port1_Label As System.Windows.Forms.Label
    Friend WithEvents Classic1IP_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents SerLabel1 As System.Windows.Forms.Label
    Friend WithEvents UnitsTCP_IPLabel4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AddSecondClassic_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents C1DeviNameLabText As System.Windows.Forms.Label
    Friend WithEvents CL1Show_KwhDay_Check As System.Windows.Forms.CheckBox
    Friend WithEvents Cl1Show_A_out_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL1Show_Watts_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL1Show_V_In_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL1AmpHours_Day_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL1Charge_Status_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL1Float_Time_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL18_Unused_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL1AUX_Check As System.Windows.Forms.CheckBox
    Friend WithEvents Classic2_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents CL2AUX_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL2AmpHours_Day_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL2Charge_Status_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL2Float_Time_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL2_TempBat_Checked As System.Windows.Forms.CheckBox
    Friend WithEvents CL2Show_KwhDay_Check As System.Windows.Forms.CheckBox
    Friend WithEvents Cl2Show_A_out_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL2Show_Watts_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL2Show_V_In_Check As System.Windows.Forms.CheckBox
    Friend WithEvents AddThirdClassic_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TestIp2_Button As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Classic2IP_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Clasic2Name_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Classic2Port_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents IPAdd2_Label As System.Windows.Forms.Label
    Friend WithEvents C2DevIPLabelTXT As System.Windows.Forms.Label
    Friend WithEvents Port2_Label As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CL2Show_V_Bat_Check As System.Windows.Forms.CheckBox
    Friend WithEvents C1ConTimeOutComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents C2ConTimeOutComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents C1_UpDate_TimeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Classic3_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents CL3Show_V_Bat_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL3AUX_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL3AmpHours_Day_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL3Charge_Status_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL3Float_Time_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL3_TempBat_Checked As System.Windows.Forms.CheckBox
    Friend WithEvents CL3Show_KwhDay_Check As System.Windows.Forms.CheckBox
    Friend WithEvents Cl3Show_A_out_Check As System.Windows.Forms.CheckBox
    Friend WithEvents C3DevIPLabelTXT As System.Windows.Forms.Label
    Friend WithEvents CL3Show_Watts_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL3Show_V_In_Check As System.Windows.Forms.CheckBox
    Friend WithEvents AddForthClassic_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TestIp3_Button As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Classic3IP_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Clasic3Name_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Classic3Port_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents IPAdd3_Label As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Port3_Label As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents C3DeviNameLabText As System.Windows.Forms.Label
    Friend WithEvents C3ConTimeOutComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cl_CommonGroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents C1DevIPLabelTXT As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TestIp1_Button As System.Windows.Forms.Button
    Friend WithEvents C1DevMACLabelTXT As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents C2DevIDLabelTXT As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents C2DevMACLabelTXT As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents C3DevMACLabelTXT As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents C3DevIDLabelTXT As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents C1DevIDLabelTXT As System.Windows.Forms.Label
End Class
