' Whenever the user picks a new item in one of three combo boxes on the settings form, its text is
' copied into the matching ReadValue1 member, so each selection is stored right away.
Imports Modbus
Imports Modbus.Device
Imports System
Imports System.IO.Ports
Imports System.Net.Sockets

Partial Public Class ClassicSettings
    Inherits System.Windows.Forms.Form

    Private Sub C2ConTimeOutComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C2ConTimeOutComboBox.SelectedIndexChanged
        ReadValue1.C2Con_TimeOut = C2ConTimeOutComboBox.Text
    End Sub
    Private Sub C3ConTimeOutComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C3ConTimeOutComboBox.SelectedIndexChanged
        ReadValue1.C3Con_TimeOut = C3ConTimeOutComboBox.Text
    End Sub
    Private Sub C1_UpDate_TimeComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1_UpDate_TimeComboBox.SelectedIndexChanged
        ReadValue1.C1UpDate_Time = C1_UpDate_TimeComboBox.Text
    End Sub

    ''' <summary>
    ''' InitializeComponent must run first so the combo boxes exist before any of their selection
    ''' handlers can fire.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
