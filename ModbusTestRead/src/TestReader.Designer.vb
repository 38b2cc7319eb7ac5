<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TestReader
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TestReader))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.StartButton1 = New System.Windows.Forms.Button()
        Me.Data1TextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Data2TextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Data3TextBox = New System.Windows.Forms.TextBox()
        Me.StartRegisterTextBox = New System.Windows.Forms.TextBox()
        Me.StartRegisterLabel = New System.Windows.Forms.Label()
        Me.NumOfRegisterTextBox = New System.Windows.Forms.TextBox()
        Me.NumOfRegisterLabel = New System.Windows.Forms.Label()
        Me.HexTextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Data8TextBox = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Data7TextBox = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Data6TextBox = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.DecTextBox = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Data10TextBox = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Data9TextBox = New System.Windows.Forms.TextBox()
        Me.Data4TextBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Data5TextBox = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.BinTextBox = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(16, 19)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.DarkGray
        Me.Label1.Location = New System.Drawing.Point(17, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Device IP Address"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.DarkGray
        Me.Label2.Location = New System.Drawing.Point(133, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Port #"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(132, 19)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(45, 20)
        Me.TextBox2.TabIndex = 3
        '
        'StartButton1
        '
        Me.StartButton1.Location = New System.Drawing.Point(424, 17)
        Me.StartButton1.Name = "StartButton1"
        Me.StartButton1.Size = New System.Drawing.Size(75, 23)
        Me.StartButton1.TabIndex = 4
        Me.StartButton1.Text = "Read"
        Me.StartButton1.UseVisualStyleBackColor = True
        '
        'Data1TextBox
        '
        Me.Data1TextBox.Location = New System.Drawing.Point(55, 101)
        Me.Data1TextBox.Name = "Data1TextBox"
        Me.Data1TextBox.Size = New System.Drawing.Size(72, 20)
        Me.Data1TextBox.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.DarkGray
        Me.Label3.Location = New System.Drawing.Point(13, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Data1"
        '
        'Data2TextBox
        '
        Me.Data2TextBox.Location = New System.Drawing.Point(175, 101)
        Me.Data2TextBox.Name = "Data2TextBox"
        Me.Data2TextBox.Size = New System.Drawing.Size(72, 20)
        Me.Data2TextBox.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.DarkGray
        Me.Label4.Location = New System.Drawing.Point(133, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Data2"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.DarkGray
        Me.Label6.Location = New System.Drawing.Point(255, 105)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Data3"
        '
        'Data3TextBox
        '
        Me.Data3TextBox.Location = New System.Drawing.Point(297, 102)
        Me.Data3TextBox.Name = "Data3TextBox"
        Me.Data3TextBox.Size = New System.Drawing.Size(72, 20)
        Me.Data3TextBox.TabIndex = 10
        '
        'StartRegisterTextBox
        '
        Me.StartRegisterTextBox.Location = New System.Drawing.Point(187, 20)
        Me.StartRegisterTextBox.Name = "StartRegisterTextBox"
        Me.StartRegisterTextBox.Size = New System.Drawing.Size(68, 20)
        Me.StartRegisterTextBox.TabIndex = 14
        Me.StartRegisterTextBox.Text = "4101"
        '
        'StartRegisterLabel
        '
        Me.StartRegisterLabel.AutoSize = True
        Me.StartRegisterLabel.BackColor = System.Drawing.Color.DarkGray
        Me.StartRegisterLabel.Location = New System.Drawing.Point(184, 4)
        Me.StartRegisterLabel.Name = "StartRegisterLabel"
        Me.StartRegisterLabel.Size = New System.Drawing.Size(71, 13)
        Me.StartRegisterLabel.TabIndex = 15
        Me.StartRegisterLabel.Text = "Start Register"
        '
        'NumOfRegisterTextBox
        '
        Me.NumOfRegisterTextBox.Location = New System.Drawing.Point(278, 20)
        Me.NumOfRegisterTextBox.Name = "NumOfRegisterTextBox"
        Me.NumOfRegisterTextBox.Size = New System.Drawing.Size(27, 20)
        Me.NumOfRegisterTextBox.TabIndex = 16
        Me.NumOfRegisterTextBox.Text = "10"
        '
        'NumOfRegisterLabel
        '
        Me.NumOfRegisterLabel.AutoSize = True
        Me.NumOfRegisterLabel.BackColor = System.Drawing.Color.DarkGray
        Me.NumOfRegisterLabel.Location = New System.Drawing.Point(275, 3)
        Me.NumOfRegisterLabel.Name = "NumOfRegisterLabel"
        Me.NumOfRegisterLabel.Size = New System.Drawing.Size(71, 13)
        Me.NumOfRegisterLabel.TabIndex = 17
        Me.NumOfRegisterLabel.Text = "# of  Register"
        '
        'HexTextBox
        '
        Me.HexTextBox.Location = New System.Drawing.Point(16, 222)
        Me.HexTextBox.Name = "HexTextBox"
        Me.HexTextBox.Size = New System.Drawing.Size(596, 20)
        Me.HexTextBox.TabIndex = 19
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.DarkGray
        Me.Label7.Location = New System.Drawing.Point(153, 44)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(310, 13)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Register Value = Classic map Value  / # of  Must Be 1 to 10 max"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Silver
        Me.Label8.Location = New System.Drawing.Point(17, 166)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(165, 13)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Dec MSB : LSB 1 to 10 Registers"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.DarkGray
        Me.Label9.Location = New System.Drawing.Point(256, 130)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 13)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "Data8"
        '
        'Data8TextBox
        '
        Me.Data8TextBox.Location = New System.Drawing.Point(298, 127)
        Me.Data8TextBox.Name = "Data8TextBox"
        Me.Data8TextBox.Size = New System.Drawing.Size(72, 20)
        Me.Data8TextBox.TabIndex = 28
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.DarkGray
        Me.Label10.Location = New System.Drawing.Point(133, 131)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(36, 13)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "Data7"
        '
        'Data7TextBox
        '
        Me.Data7TextBox.Location = New System.Drawing.Point(175, 128)
        Me.Data7TextBox.Name = "Data7TextBox"
        Me.Data7TextBox.Size = New System.Drawing.Size(72, 20)
        Me.Data7TextBox.TabIndex = 26
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.DarkGray
        Me.Label11.Location = New System.Drawing.Point(14, 130)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 13)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "Data6"
        '
        'Data6TextBox
        '
        Me.Data6TextBox.Location = New System.Drawing.Point(56, 127)
        Me.Data6TextBox.Name = "Data6TextBox"
        Me.Data6TextBox.Size = New System.Drawing.Size(72, 20)
        Me.Data6TextBox.TabIndex = 24
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Silver
        Me.Label13.Location = New System.Drawing.Point(19, 206)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(164, 13)
        Me.Label13.TabIndex = 37
        Me.Label13.Text = "Hex MSB : LSB 1 to 10 Registers"
        '
        'DecTextBox
        '
        Me.DecTextBox.Location = New System.Drawing.Point(16, 182)
        Me.DecTextBox.Name = "DecTextBox"
        Me.DecTextBox.Size = New System.Drawing.Size(596, 20)
        Me.DecTextBox.TabIndex = 36
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.DarkGray
        Me.Label15.Location = New System.Drawing.Point(498, 131)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(42, 13)
        Me.Label15.TabIndex = 33
        Me.Label15.Text = "Data10"
        '
        'Data10TextBox
        '
        Me.Data10TextBox.Location = New System.Drawing.Point(540, 128)
        Me.Data10TextBox.Name = "Data10TextBox"
        Me.Data10TextBox.Size = New System.Drawing.Size(72, 20)
        Me.Data10TextBox.TabIndex = 32
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.DarkGray
        Me.Label16.Location = New System.Drawing.Point(377, 131)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(36, 13)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "Data9"
        '
        'Data9TextBox
        '
        Me.Data9TextBox.Location = New System.Drawing.Point(419, 128)
        Me.Data9TextBox.Name = "Data9TextBox"
        Me.Data9TextBox.Size = New System.Drawing.Size(72, 20)
        Me.Data9TextBox.TabIndex = 30
        '
        'Data4TextBox
        '
        Me.Data4TextBox.Location = New System.Drawing.Point(419, 101)
        Me.Data4TextBox.Name = "Data4TextBox"
        Me.Data4TextBox.Size = New System.Drawing.Size(72, 20)
        Me.Data4TextBox.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.DarkGray
        Me.Label5.Location = New System.Drawing.Point(377, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(36, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Data4"
        '
        'Data5TextBox
        '
        Me.Data5TextBox.Location = New System.Drawing.Point(540, 101)
        Me.Data5TextBox.Name = "Data5TextBox"
        Me.Data5TextBox.Size = New System.Drawing.Size(72, 20)
        Me.Data5TextBox.TabIndex = 22
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.DarkGray
        Me.Label12.Location = New System.Drawing.Point(498, 104)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(36, 13)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Data5"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Silver
        Me.Label14.Location = New System.Drawing.Point(19, 248)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(105, 13)
        Me.Label14.TabIndex = 39
        Me.Label14.Text = "Bin 1 to 10 Registers"
        '
        'BinTextBox
        '
        Me.BinTextBox.Location = New System.Drawing.Point(16, 264)
        Me.BinTextBox.Multiline = True
        Me.BinTextBox.Name = "BinTextBox"
        Me.BinTextBox.Size = New System.Drawing.Size(596, 38)
        Me.BinTextBox.TabIndex = 38
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Silver
        Me.Label17.Location = New System.Drawing.Point(19, 86)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(247, 13)
        Me.Label17.TabIndex = 40
        Me.Label17.Text = "Decimal Value of Registers Value 1 to 10 Registers"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.DarkGray
        Me.LinkLabel1.Location = New System.Drawing.Point(88, 62)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(452, 13)
        Me.LinkLabel1.TabIndex = 42
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Classic Register Modbus Network Spec Sheet  can be found at nordetec.com/firm" & _
            "ware.php"
        '
        'TestReader
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.ClientSize = New System.Drawing.Size(640, 321)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.BinTextBox)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.DecTextBox)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Data10TextBox)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Data9TextBox)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Data8TextBox)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Data7TextBox)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Data6TextBox)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Data5TextBox)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.HexTextBox)
        Me.Controls.Add(Me.NumOfRegisterLabel)
        Me.Controls.Add(Me.NumOfRegisterTextBox)
        Me.Controls.Add(Me.StartRegisterLabel)
        Me.Controls.Add(Me.StartRegisterTextBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Data4TextBox)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Data3TextBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Data2TextBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Data1TextBox)
        Me.Controls.Add(Me.StartButton1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "TestReader"
        Me.Text = "Classic Modbus Reader"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents StartButton1 As System.Windows.Forms.Button
    Friend WithEvents Data1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Data2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Data3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents StartRegisterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StartRegisterLabel As System.Windows.Forms.Label
    Friend WithEvents NumOfRegisterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NumOfRegisterLabel As System.Windows.Forms.Label
    Friend WithEvents HexTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Data8TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Data7TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Data6TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents DecTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Data10TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Data9TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Data4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Data5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents BinTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel

End Class
