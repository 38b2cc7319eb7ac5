' Designer half of the ClassicMain form: it declares the labels, picture boxes and layout panels
' that make up the display, holds three counters and three TCP client references, builds the form
' through InitializeComponent on construction and releases the component container on disposal.
Imports System.Net.Sockets

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ClassicMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, and assigning a new control to a
    ''' field moves those handlers to it.
    ''' </summary>
    Friend WithEvents ConectLedBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cl3ChrgStatLab As System.Windows.Forms.Label
    Friend WithEvents C3DataChrState As System.Windows.Forms.Label
    Friend WithEvents C3L7 As System.Windows.Forms.Label
    Friend WithEvents C3LBatv As System.Windows.Forms.Label
    Friend WithEvents CL3AUG_TableLayoutPanelTableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents AUX2LedRedC3Box As System.Windows.Forms.PictureBox
    Friend WithEvents AUX1LedRedC3Box As System.Windows.Forms.PictureBox
    Friend WithEvents C3L5 As System.Windows.Forms.Label
    Friend WithEvents C3L4 As System.Windows.Forms.Label
    Friend WithEvents AUXC3Label As System.Windows.Forms.Label
    Friend WithEvents C3L3 As System.Windows.Forms.Label
    Friend WithEvents C3L2 As System.Windows.Forms.Label
    Friend WithEvents C3L1 As System.Windows.Forms.Label
    Friend WithEvents C3Data1 As System.Windows.Forms.Label
    Friend WithEvents C3Data5 As System.Windows.Forms.Label
    Friend WithEvents C3Data3 As System.Windows.Forms.Label
    Friend WithEvents C3Data4 As System.Windows.Forms.Label
    Friend WithEvents C3Data2 As System.Windows.Forms.Label
    Friend WithEvents C3L6 As System.Windows.Forms.Label
    Friend WithEvents C3Data6 As System.Windows.Forms.Label
    Friend WithEvents C3Data7 As System.Windows.Forms.Label
    Friend WithEvents C3DatBatVolt As System.Windows.Forms.Label

    ''' <summary>
    ''' UInteger values start at 0 and span 0 to 4294967295, so going below zero raises
    ''' OverflowException while overflow checks are on.
    ''' </summary>
    Public TWatts1 As UInteger
    Public TWatts2 As UInteger
    Public TWatts3 As UInteger

    ''' <summary>
    ''' These references stay Nothing until a client is assigned.
    ''' </summary>
    Dim tcpClient1 As TcpClient
    Dim tcpClient2 As TcpClient
    Dim tcpClient3 As TcpClient

    ''' <summary>
    ''' Code added to this constructor that reads a control field belongs after InitializeComponent.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base Form is disposed even if disposing the container throws.
        Try
            ' On the finalizer path, where disposing is False, the managed components are left
            ' alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
