Namespace My
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "8.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("192.168.0.100")>  _
        Public Property Classic1IP() As String
            Get
                Return CType(Me("Classic1IP"),String)
            End Get
            Set
                Me("Classic1IP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("502")>  _
        Public Property Classic1Port() As String
            Get
                Return CType(Me("Classic1Port"),String)
            End Get
            Set
                Me("Classic1Port") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("My Classic 1")>  _
        Public Property Classic1Name() As String
            Get
                Return CType(Me("Classic1Name"),String)
            End Get
            Set
                Me("Classic1Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AddSecondClassic_check() As Boolean
            Get
                Return CType(Me("AddSecondClassic_check"),Boolean)
            End Get
            Set
                Me("AddSecondClassic_check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CL1Show_V_In_Check() As Boolean
            Get
                Return CType(Me("CL1Show_V_In_Check"),Boolean)
            End Get
            Set
                Me("CL1Show_V_In_Check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CL1Show_Watts_Check() As Boolean
            Get
                Return CType(Me("CL1Show_Watts_Check"),Boolean)
            End Get
            Set
                Me("CL1Show_Watts_Check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Cl1Show_A_out_Check() As Boolean
            Get
                Return CType(Me("Cl1Show_A_out_Check"),Boolean)
            End Get
            Set
                Me("Cl1Show_A_out_Check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CL1Show_KwhDay_Check() As Boolean
            Get
                Return CType(Me("CL1Show_KwhDay_Check"),Boolean)
            End Get
            Set
                Me("CL1Show_KwhDay_Check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CLL1AmpHours_Day_Check() As Boolean
            Get
                Return CType(Me("CLL1AmpHours_Day_Check"),Boolean)
            End Get
            Set
                Me("CLL1AmpHours_Day_Check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CL1Charge_Status_Check() As Boolean
            Get
                Return CType(Me("CL1Charge_Status_Check"),Boolean)
            End Get
            Set
                Me("CL1Charge_Status_Check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CL1Float_Time_Check() As Boolean
            Get
                Return CType(Me("CL1Float_Time_Check"),Boolean)
            End Get
            Set
                Me("CL1Float_Time_Check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CL18_Unused_Check() As Boolean
            Get
                Return CType(Me("CL18_Unused_Check"),Boolean)
            End Get
            Set
                Me("CL18_Unused_Check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CL1AmpHours_Day_Check() As Boolean
            Get
                Return CType(Me("CL1AmpHours_Day_Check"),Boolean)
            End Get
            Set
                Me("CL1AmpHours_Day_Check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CL1AUX_Check() As Boolean
            Get
                Return CType(Me("CL1AUX_Check"),Boolean)
            End Get
            Set
                Me("CL1AUX_Check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("127.0.0.1")>  _
        Public Property Classic2IP() As String
            Get
                Return CType(Me("Classic2IP"),String)
            End Get
            Set
                Me("Classic2IP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("502")>  _
        Public Property Classic2Port() As String
            Get
                Return CType(Me("Classic2Port"),String)
            End Get
            Set
                Me("Classic2Port") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("My Classic 2")>  _
        Public Property Classic2Name() As String
            Get
                Return CType(Me("Classic2Name"),String)
            End Get
            Set
                Me("Classic2Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CL2Show_V_In_Check() As Boolean
            Get
                Return CType(Me("CL2Show_V_In_Check"),Boolean)
            End Get
            Set
                Me("CL2Show_V_In_Check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CL2Show_Watts_Check() As Boolean
            Get
                Return CType(Me("CL2Show_Watts_Check"),Boolean)
            End Get
            Set
                Me("CL2Show_Watts_Check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Cl2Show_A_out_Check() As Boolean
            Get
                Return CType(Me("Cl2Show_A_out_Check"),Boolean)
            End Get
            Set
                Me("Cl2Show_A_out_Check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CL2Show_KwhDay_Check() As Boolean
            Get
                Return CType(Me("CL2Show_KwhDay_Check"),Boolean)
            End Get
            Set
                Me("CL2Show_KwhDay_Check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CL2AmpHours_Day_Check() As Boolean
            Get
                Return CType(Me("CL2AmpHours_Day_Check"),Boolean)
            End Get
            Set
                Me("CL2AmpHours_Day_Check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CL2Charge_Status_Check() As Boolean
            Get
                Return CType(Me("CL2Charge_Status_Check"),Boolean)
            End Get
            Set
                Me("CL2Charge_Status_Check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CL2Float_Time_Check() As Boolean
            Get
                Return CType(Me("CL2Float_Time_Check"),Boolean)
            End Get
            Set
                Me("CL2Float_Time_Check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CL2AUX_Check() As Boolean
            Get
                Return CType(Me("CL2AUX_Check"),Boolean)
            End Get
            Set
                Me("CL2AUX_Check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CL28_Unused_Check() As Boolean
            Get
                Return CType(Me("CL28_Unused_Check"),Boolean)
            End Get
            Set
                Me("CL28_Unused_Check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AddSecondClassic_CheckBox() As Boolean
            Get
                Return CType(Me("AddSecondClassic_CheckBox"),Boolean)
            End Get
            Set
                Me("AddSecondClassic_CheckBox") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AddThirdClassic_Check() As Boolean
            Get
                Return CType(Me("AddThirdClassic_Check"),Boolean)
            End Get
            Set
                Me("AddThirdClassic_Check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CL2Show_V_Bat_Check() As Boolean
            Get
                Return CType(Me("CL2Show_V_Bat_Check"),Boolean)
            End Get
            Set
                Me("CL2Show_V_Bat_Check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CL2_TempBat_Checked() As Boolean
            Get
                Return CType(Me("CL2_TempBat_Checked"),Boolean)
            End Get
            Set
                Me("CL2_TempBat_Checked") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property C2ConTimeOut() As String
            Get
                Return CType(Me("C2ConTimeOut"),String)
            End Get
            Set
                Me("C2ConTimeOut") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property C1ConTimeOut() As String
            Get
                Return CType(Me("C1ConTimeOut"),String)
            End Get
            Set
                Me("C1ConTimeOut") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1.5")>  _
        Public Property C1UpDateTime() As String
            Get
                Return CType(Me("C1UpDateTime"),String)
            End Get
            Set
                Me("C1UpDateTime") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100, 100")>  _
        Public Property MyMainFormLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("MyMainFormLocation"),Global.System.Drawing.Point)
            End Get
            Set
                Me("MyMainFormLocation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("729, 174")>  _
        Public Property MyMainFormSize() As Global.System.Drawing.Size
            Get
                Return CType(Me("MyMainFormSize"),Global.System.Drawing.Size)
            End Get
            Set
                Me("MyMainFormSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("127.0.0.1")>  _
        Public Property Classic3IP() As String
            Get
                Return CType(Me("Classic3IP"),String)
            End Get
            Set
                Me("Classic3IP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("502")>  _
        Public Property Classic3Port() As String
            Get
                Return CType(Me("Classic3Port"),String)
            End Get
            Set
                Me("Classic3Port") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("My Classic 3")>  _
        Public Property Classic3Name() As String
            Get
                Return CType(Me("Classic3Name"),String)
            End Get
            Set
                Me("Classic3Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property C3ConTimeOut() As String
            Get
                Return CType(Me("C3ConTimeOut"),String)
            End Get
            Set
                Me("C3ConTimeOut") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CL3Show_V_Bat_Check() As Boolean
            Get
                Return CType(Me("CL3Show_V_Bat_Check"),Boolean)
            End Get
            Set
                Me("CL3Show_V_Bat_Check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CL3Show_V_In_Check() As Boolean
            Get
                Return CType(Me("CL3Show_V_In_Check"),Boolean)
            End Get
            Set
                Me("CL3Show_V_In_Check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CL3Show_Watts_Check() As Boolean
            Get
                Return CType(Me("CL3Show_Watts_Check"),Boolean)
            End Get
            Set
                Me("CL3Show_Watts_Check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Cl3Show_A_out_Check() As Boolean
            Get
                Return CType(Me("Cl3Show_A_out_Check"),Boolean)
            End Get
            Set
                Me("Cl3Show_A_out_Check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CL3Show_KwhDay_Check() As Boolean
            Get
                Return CType(Me("CL3Show_KwhDay_Check"),Boolean)
            End Get
            Set
                Me("CL3Show_KwhDay_Check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CL3Charge_Status_Check() As Boolean
            Get
                Return CType(Me("CL3Charge_Status_Check"),Boolean)
            End Get
            Set
                Me("CL3Charge_Status_Check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CL3AmpHours_Day_Check() As Boolean
            Get
                Return CType(Me("CL3AmpHours_Day_Check"),Boolean)
            End Get
            Set
                Me("CL3AmpHours_Day_Check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CL3AUX_Check() As Boolean
            Get
                Return CType(Me("CL3AUX_Check"),Boolean)
            End Get
            Set
                Me("CL3AUX_Check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CL3Float_Time_Check() As Boolean
            Get
                Return CType(Me("CL3Float_Time_Check"),Boolean)
            End Get
            Set
                Me("CL3Float_Time_Check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CL3_TempBat_Checked() As Boolean
            Get
                Return CType(Me("CL3_TempBat_Checked"),Boolean)
            End Get
            Set
                Me("CL3_TempBat_Checked") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Classic1Ser() As String
            Get
                Return CType(Me("Classic1Ser"),String)
            End Get
            Set
                Me("Classic1Ser") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Classic2Ser() As String
            Get
                Return CType(Me("Classic2Ser"),String)
            End Get
            Set
                Me("Classic2Ser") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Classic3Ser() As String
            Get
                Return CType(Me("Classic3Ser"),String)
            End Get
            Set
                Me("Classic3Ser") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As MySettings
            Get
                Return MySettings.Default
            End Get
        End Property
    End Module
End Namespace
