Partial Class ClassicMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ClassicMain))
        Me.Classic1GroupBox = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.CL1AUG_TableLayoutPa = New System.Windows.Forms.TableLayoutPanel()
        Me.AUX2LedBox = New System.Windows.Forms.PictureBox()
        Me.AUG1LedBox = New System.Windows.Forms.PictureBox()
        Me.C1L5 = New System.Windows.Forms.Label()
        Me.C1L4 = New System.Windows.Forms.Label()
        Me.AUXLabel1 = New System.Windows.Forms.Label()
        Me.C1L3 = New System.Windows.Forms.Label()
        Me.C1L2 = New System.Windows.Forms.Label()
        Me.C1L1 = New System.Windows.Forms.Label()
        Me.C1Data1 = New System.Windows.Forms.Label()
        Me.C1Data5 = New System.Windows.Forms.Label()
        Me.C1Data3 = New System.Windows.Forms.Label()
        Me.C1Data4 = New System.Windows.Forms.Label()
        Me.C1Data2 = New System.Windows.Forms.Label()
        Me.C1L6 = New System.Windows.Forms.Label()
        Me.C1Data6 = New System.Windows.Forms.Label()
        Me.ConectLedBox1 = New System.Windows.Forms.PictureBox()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ConectToSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClassicSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.myTimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ExceptionMessageTextLabel = New System.Windows.Forms.Label()
        Me.SettingsPictureBox1 = New System.Windows.Forms.PictureBox()
        Me.SettingsPictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.StatUsPicBox1 = New System.Windows.Forms.PictureBox()
        Me.ChargeStateLabel = New System.Windows.Forms.Label()
        Me.C1Data8 = New System.Windows.Forms.Label()
        Me.BatVoltLabel = New System.Windows.Forms.Label()
        Me.C1Data7 = New System.Windows.Forms.Label()
        Me.TotWattsBox = New System.Windows.Forms.PictureBox()
        Me.ErrorPicture_Box1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.AUG1Label = New System.Windows.Forms.Label()
        Me.AUG1LedRedBox = New System.Windows.Forms.PictureBox()
        Me.Classic2GroupBox = New System.Windows.Forms.GroupBox()
        Me.ConectLedBox2 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.Cl2ChrgStatLab = New System.Windows.Forms.Label()
        Me.C2DataChrState = New System.Windows.Forms.Label()
        Me.C2L7 = New System.Windows.Forms.Label()
        Me.C2LBatv = New System.Windows.Forms.Label()
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.AUX2LedRedC2Box = New System.Windows.Forms.PictureBox()
        Me.AUX1LedRedC2Box = New System.Windows.Forms.PictureBox()
        Me.C2L5 = New System.Windows.Forms.Label()
        Me.C2L4 = New System.Windows.Forms.Label()
        Me.AUXC2Label = New System.Windows.Forms.Label()
        Me.C2L3 = New System.Windows.Forms.Label()
        Me.C2L2 = New System.Windows.Forms.Label()
        Me.C2L1 = New System.Windows.Forms.Label()
        Me.C2Data1 = New System.Windows.Forms.Label()
        Me.C2Data5 = New System.Windows.Forms.Label()
        Me.C2Data3 = New System.Windows.Forms.Label()
        Me.C2Data4 = New System.Windows.Forms.Label()
        Me.C2Data2 = New System.Windows.Forms.Label()
        Me.C2L6 = New System.Windows.Forms.Label()
        Me.C2Data6 = New System.Windows.Forms.Label()
        Me.C2Data7 = New System.Windows.Forms.Label()
        Me.C2DatBatVolt = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Classic3GroupBox = New System.Windows.Forms.GroupBox()
        Me.ConectLedBox3 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.Cl3ChrgStatLab = New System.Windows.Forms.Label()
        Me.C3DataChrState = New System.Windows.Forms.Label()
        Me.C3L7 = New System.Windows.Forms.Label()
        Me.C3LBatv = New System.Windows.Forms.Label()
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.AUX2LedRedC3Box = New System.Windows.Forms.PictureBox()
        Me.AUX1LedRedC3Box = New System.Windows.Forms.PictureBox()
        Me.C3L5 = New System.Windows.Forms.Label()
        Me.C3L4 = New System.Windows.Forms.Label()
        Me.AUXC3Label = New System.Windows.Forms.Label()
        Me.C3L3 = New System.Windows.Forms.Label()
        Me.C3L2 = New System.Windows.Forms.Label()
        Me.C3L1 = New System.Windows.Forms.Label()
        Me.C3Data1 = New System.Windows.Forms.Label()
        Me.C3Data5 = New System.Windows.Forms.Label()
        Me.C3Data3 = New System.Windows.Forms.Label()
        Me.C3Data4 = New System.Windows.Forms.Label()
        Me.C3Data2 = New System.Windows.Forms.Label()
        Me.C3L6 = New System.Windows.Forms.Label()
        Me.C3Data6 = New System.Windows.Forms.Label()
        Me.C3Data7 = New System.Windows.Forms.Label()
        Me.C3DatBatVolt = New System.Windows.Forms.Label()
        Me.Classic1GroupBox.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.CL1AUG_TableLayoutPa.SuspendLayout()
        CType(Me.AUX2LedBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AUG1LedBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConectLedBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SettingsPictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SettingsPictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.StatUsPicBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotWattsBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorPicture_Box1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.AUG1LedRedBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Classic2GroupBox.SuspendLayout()
        CType(Me.ConectLedBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.SuspendLayout()
        CType(Me.AUX2LedRedC2Box, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AUX1LedRedC2Box, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Classic3GroupBox.SuspendLayout()
        CType(Me.ConectLedBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.SuspendLayout()
        CType(Me.AUX2LedRedC3Box, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AUX1LedRedC3Box, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Classic1GroupBox
        '
        Me.Classic1GroupBox.AutoSize = True
        Me.Classic1GroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Classic1GroupBox.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.Classic1GroupBox.Controls.Add(Me.TableLayoutPanel1)
        Me.Classic1GroupBox.Controls.Add(Me.ConectLedBox1)
        Me.Classic1GroupBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Classic1GroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Classic1GroupBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.Classic1GroupBox.Location = New System.Drawing.Point(107, 9)
        Me.Classic1GroupBox.MaximumSize = New System.Drawing.Size(0, 67)
        Me.Classic1GroupBox.MinimumSize = New System.Drawing.Size(0, 67)
        Me.Classic1GroupBox.Name = "Classic1GroupBox"
        Me.Classic1GroupBox.Size = New System.Drawing.Size(409, 67)
        Me.Classic1GroupBox.TabIndex = 2
        Me.Classic1GroupBox.TabStop = False
        Me.Classic1GroupBox.Text = "Classic One"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 8
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.CL1AUG_TableLayoutPa, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.C1L5, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.C1L4, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.AUXLabel1, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.C1L3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.C1L2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.C1L1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.C1Data1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.C1Data5, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.C1Data3, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.C1Data4, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.C1Data2, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.C1L6, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.C1Data6, 7, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(14, 29)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(389, 30)
        Me.TableLayoutPanel1.TabIndex = 4
        '
        'CL1AUG_TableLayoutPa
        '
        Me.CL1AUG_TableLayoutPa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CL1AUG_TableLayoutPa.BackColor = System.Drawing.Color.LightGray
        Me.CL1AUG_TableLayoutPa.ColumnCount = 2
        Me.CL1AUG_TableLayoutPa.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CL1AUG_TableLayoutPa.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CL1AUG_TableLayoutPa.Controls.Add(Me.AUX2LedBox, 1, 0)
        Me.CL1AUG_TableLayoutPa.Controls.Add(Me.AUG1LedBox, 0, 0)
        Me.CL1AUG_TableLayoutPa.Location = New System.Drawing.Point(280, 15)
        Me.CL1AUG_TableLayoutPa.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CL1AUG_TableLayoutPa.Name = "CL1AUG_TableLayoutPa"
        Me.CL1AUG_TableLayoutPa.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.CL1AUG_TableLayoutPa.RowCount = 1
        Me.CL1AUG_TableLayoutPa.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.CL1AUG_TableLayoutPa.Size = New System.Drawing.Size(64, 14)
        Me.CL1AUG_TableLayoutPa.TabIndex = 106
        '
        'AUX2LedBox
        '
        Me.AUX2LedBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AUX2LedBox.Image = My.Resources.Resources.led_red
        Me.AUX2LedBox.Location = New System.Drawing.Point(47, 2)
        Me.AUX2LedBox.Margin = New System.Windows.Forms.Padding(2)
        Me.AUX2LedBox.Name = "AUX2LedBox"
        Me.AUX2LedBox.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.AUX2LedBox.Size = New System.Drawing.Size(12, 11)
        Me.AUX2LedBox.TabIndex = 101
        Me.AUX2LedBox.TabStop = False
        '
        'AUG1LedBox
        '
        Me.AUG1LedBox.Image = My.Resources.Resources.led_red
        Me.AUG1LedBox.Location = New System.Drawing.Point(5, 2)
        Me.AUG1LedBox.Margin = New System.Windows.Forms.Padding(2)
        Me.AUG1LedBox.Name = "AUG1LedBox"
        Me.AUG1LedBox.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.AUG1LedBox.Size = New System.Drawing.Size(12, 11)
        Me.AUG1LedBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.AUG1LedBox.TabIndex = 101
        Me.AUG1LedBox.TabStop = False
        '
        'C1L5
        '
        Me.C1L5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1L5.AutoSize = True
        Me.C1L5.BackColor = System.Drawing.Color.Transparent
        Me.C1L5.Location = New System.Drawing.Point(227, 0)
        Me.C1L5.Name = "C1L5"
        Me.C1L5.Size = New System.Drawing.Size(50, 13)
        Me.C1L5.TabIndex = 8
        Me.C1L5.Text = "Label5"
        Me.C1L5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1L4
        '
        Me.C1L4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1L4.AutoSize = True
        Me.C1L4.BackColor = System.Drawing.Color.Transparent
        Me.C1L4.Location = New System.Drawing.Point(171, 0)
        Me.C1L4.Name = "C1L4"
        Me.C1L4.Size = New System.Drawing.Size(50, 13)
        Me.C1L4.TabIndex = 7
        Me.C1L4.Text = "Label4"
        Me.C1L4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AUXLabel1
        '
        Me.AUXLabel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AUXLabel1.BackColor = System.Drawing.Color.Transparent
        Me.AUXLabel1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AUXLabel1.ForeColor = System.Drawing.Color.DarkBlue
        Me.AUXLabel1.Location = New System.Drawing.Point(283, 0)
        Me.AUXLabel1.MinimumSize = New System.Drawing.Size(36, 13)
        Me.AUXLabel1.Name = "AUXLabel1"
        Me.AUXLabel1.Size = New System.Drawing.Size(58, 13)
        Me.AUXLabel1.TabIndex = 101
        Me.AUXLabel1.Text = "1.AUX.2"
        Me.AUXLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1L3
        '
        Me.C1L3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1L3.AutoSize = True
        Me.C1L3.BackColor = System.Drawing.Color.Transparent
        Me.C1L3.Location = New System.Drawing.Point(115, 0)
        Me.C1L3.Name = "C1L3"
        Me.C1L3.Size = New System.Drawing.Size(50, 13)
        Me.C1L3.TabIndex = 6
        Me.C1L3.Text = "Label3"
        Me.C1L3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1L2
        '
        Me.C1L2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1L2.AutoSize = True
        Me.C1L2.BackColor = System.Drawing.Color.Transparent
        Me.C1L2.Location = New System.Drawing.Point(59, 0)
        Me.C1L2.Name = "C1L2"
        Me.C1L2.Size = New System.Drawing.Size(50, 13)
        Me.C1L2.TabIndex = 5
        Me.C1L2.Text = "Label2"
        Me.C1L2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1L1
        '
        Me.C1L1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1L1.AutoSize = True
        Me.C1L1.BackColor = System.Drawing.Color.Transparent
        Me.C1L1.Location = New System.Drawing.Point(3, 0)
        Me.C1L1.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C1L1.Name = "C1L1"
        Me.C1L1.Size = New System.Drawing.Size(50, 13)
        Me.C1L1.TabIndex = 4
        Me.C1L1.Text = "Label1"
        Me.C1L1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1Data1
        '
        Me.C1Data1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1Data1.AutoSize = True
        Me.C1Data1.BackColor = System.Drawing.Color.LightGray
        Me.C1Data1.Location = New System.Drawing.Point(3, 16)
        Me.C1Data1.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C1Data1.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C1Data1.Name = "C1Data1"
        Me.C1Data1.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C1Data1.Size = New System.Drawing.Size(50, 13)
        Me.C1Data1.TabIndex = 20
        Me.C1Data1.Text = "Dat1"
        Me.C1Data1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1Data5
        '
        Me.C1Data5.AutoSize = True
        Me.C1Data5.BackColor = System.Drawing.Color.LightGray
        Me.C1Data5.Location = New System.Drawing.Point(227, 16)
        Me.C1Data5.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C1Data5.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C1Data5.Name = "C1Data5"
        Me.C1Data5.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C1Data5.Size = New System.Drawing.Size(50, 13)
        Me.C1Data5.TabIndex = 16
        Me.C1Data5.Text = "Dat5"
        Me.C1Data5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1Data3
        '
        Me.C1Data3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1Data3.AutoSize = True
        Me.C1Data3.BackColor = System.Drawing.Color.LightGray
        Me.C1Data3.Location = New System.Drawing.Point(115, 16)
        Me.C1Data3.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C1Data3.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C1Data3.Name = "C1Data3"
        Me.C1Data3.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C1Data3.Size = New System.Drawing.Size(50, 13)
        Me.C1Data3.TabIndex = 15
        Me.C1Data3.Text = "Dat3"
        Me.C1Data3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1Data4
        '
        Me.C1Data4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1Data4.AutoSize = True
        Me.C1Data4.BackColor = System.Drawing.Color.LightGray
        Me.C1Data4.Location = New System.Drawing.Point(171, 16)
        Me.C1Data4.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C1Data4.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C1Data4.Name = "C1Data4"
        Me.C1Data4.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C1Data4.Size = New System.Drawing.Size(50, 13)
        Me.C1Data4.TabIndex = 14
        Me.C1Data4.Text = "Dat4"
        Me.C1Data4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1Data2
        '
        Me.C1Data2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1Data2.AutoSize = True
        Me.C1Data2.BackColor = System.Drawing.Color.LightGray
        Me.C1Data2.Location = New System.Drawing.Point(59, 16)
        Me.C1Data2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C1Data2.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C1Data2.Name = "C1Data2"
        Me.C1Data2.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C1Data2.Size = New System.Drawing.Size(50, 13)
        Me.C1Data2.TabIndex = 19
        Me.C1Data2.Text = "Dat2"
        Me.C1Data2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1L6
        '
        Me.C1L6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1L6.AutoSize = True
        Me.C1L6.BackColor = System.Drawing.Color.Transparent
        Me.C1L6.Location = New System.Drawing.Point(347, 0)
        Me.C1L6.Name = "C1L6"
        Me.C1L6.Size = New System.Drawing.Size(39, 13)
        Me.C1L6.TabIndex = 9
        Me.C1L6.Text = "Label6"
        Me.C1L6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1Data6
        '
        Me.C1Data6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1Data6.AutoSize = True
        Me.C1Data6.BackColor = System.Drawing.Color.LightGray
        Me.C1Data6.Location = New System.Drawing.Point(345, 16)
        Me.C1Data6.Margin = New System.Windows.Forms.Padding(1, 3, 1, 1)
        Me.C1Data6.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C1Data6.Name = "C1Data6"
        Me.C1Data6.Size = New System.Drawing.Size(43, 13)
        Me.C1Data6.TabIndex = 18
        Me.C1Data6.Text = "Dat6"
        Me.C1Data6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ConectLedBox1
        '
        Me.ConectLedBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ConectLedBox1.Image = CType(resources.GetObject("ConectLedBox1.Image"), System.Drawing.Image)
        Me.ConectLedBox1.Location = New System.Drawing.Point(0, 27)
        Me.ConectLedBox1.Name = "ConectLedBox1"
        Me.ConectLedBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.ConectLedBox1.Size = New System.Drawing.Size(15, 14)
        Me.ConectLedBox1.TabIndex = 104
        Me.ConectLedBox1.TabStop = False
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(46, 22)
        Me.ToolStripLabel1.Text = "Settings"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConectToSetupToolStripMenuItem, Me.ClassicSetupToolStripMenuItem})
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(13, 22)
        Me.ToolStripDropDownButton1.Text = "ToolStripDropDownButton1"
        '
        'ConectToSetupToolStripMenuItem
        '
        Me.ConectToSetupToolStripMenuItem.Name = "ConectToSetupToolStripMenuItem"
        Me.ConectToSetupToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.ConectToSetupToolStripMenuItem.Text = "Conect To Setup"
        '
        'ClassicSetupToolStripMenuItem
        '
        Me.ClassicSetupToolStripMenuItem.Name = "ClassicSetupToolStripMenuItem"
        Me.ClassicSetupToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.ClassicSetupToolStripMenuItem.Text = "Classic Setup"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(46, 22)
        Me.ToolStripLabel2.Text = "Settings"
        '
        'myTimer1
        '
        Me.myTimer1.Interval = 5000
        '
        'ExceptionMessageTextLabel
        '
        Me.ExceptionMessageTextLabel.AutoSize = True
        Me.ExceptionMessageTextLabel.BackColor = System.Drawing.Color.Transparent
        Me.ExceptionMessageTextLabel.ForeColor = System.Drawing.Color.DarkBlue
        Me.ExceptionMessageTextLabel.Location = New System.Drawing.Point(28, 5)
        Me.ExceptionMessageTextLabel.Name = "ExceptionMessageTextLabel"
        Me.ExceptionMessageTextLabel.Size = New System.Drawing.Size(0, 13)
        Me.ExceptionMessageTextLabel.TabIndex = 7
        Me.ExceptionMessageTextLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SettingsPictureBox1
        '
        Me.SettingsPictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.SettingsPictureBox1.Image = My.Resources.Resources.settings1s
        Me.SettingsPictureBox1.Location = New System.Drawing.Point(-3, 4)
        Me.SettingsPictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.SettingsPictureBox1.Name = "SettingsPictureBox1"
        Me.SettingsPictureBox1.Padding = New System.Windows.Forms.Padding(0, 4, 4, 0)
        Me.SettingsPictureBox1.Size = New System.Drawing.Size(25, 104)
        Me.SettingsPictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.SettingsPictureBox1.TabIndex = 8
        Me.SettingsPictureBox1.TabStop = False
        '
        'SettingsPictureBox2
        '
        Me.SettingsPictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.SettingsPictureBox2.Image = My.Resources.Resources.settings4
        Me.SettingsPictureBox2.Location = New System.Drawing.Point(-6, 4)
        Me.SettingsPictureBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.SettingsPictureBox2.Name = "SettingsPictureBox2"
        Me.SettingsPictureBox2.Padding = New System.Windows.Forms.Padding(0, 4, 4, 0)
        Me.SettingsPictureBox2.Size = New System.Drawing.Size(28, 104)
        Me.SettingsPictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.SettingsPictureBox2.TabIndex = 9
        Me.SettingsPictureBox2.TabStop = False
        Me.SettingsPictureBox2.Visible = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.StatUsPicBox1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ChargeStateLabel, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.C1Data8, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.BatVoltLabel, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.C1Data7, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.TotWattsBox, 0, 4)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(22, 7)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 6
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(81, 101)
        Me.TableLayoutPanel2.TabIndex = 12
        '
        'StatUsPicBox1
        '
        Me.StatUsPicBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.StatUsPicBox1.Image = My.Resources.Resources.batstatus
        Me.StatUsPicBox1.Location = New System.Drawing.Point(4, 5)
        Me.StatUsPicBox1.Margin = New System.Windows.Forms.Padding(4, 5, 3, 1)
        Me.StatUsPicBox1.Name = "StatUsPicBox1"
        Me.StatUsPicBox1.Size = New System.Drawing.Size(74, 12)
        Me.StatUsPicBox1.TabIndex = 13
        Me.StatUsPicBox1.TabStop = False
        '
        'ChargeStateLabel
        '
        Me.ChargeStateLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ChargeStateLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ChargeStateLabel.ForeColor = System.Drawing.Color.DarkBlue
        Me.ChargeStateLabel.Location = New System.Drawing.Point(12, 20)
        Me.ChargeStateLabel.MinimumSize = New System.Drawing.Size(56, 0)
        Me.ChargeStateLabel.Name = "ChargeStateLabel"
        Me.ChargeStateLabel.Size = New System.Drawing.Size(56, 13)
        Me.ChargeStateLabel.TabIndex = 99
        Me.ChargeStateLabel.Text = "Chr State"
        Me.ChargeStateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1Data8
        '
        Me.C1Data8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.C1Data8.AutoSize = True
        Me.C1Data8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C1Data8.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1Data8.Location = New System.Drawing.Point(12, 86)
        Me.C1Data8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 4)
        Me.C1Data8.MinimumSize = New System.Drawing.Size(56, 0)
        Me.C1Data8.Name = "C1Data8"
        Me.C1Data8.Size = New System.Drawing.Size(56, 13)
        Me.C1Data8.TabIndex = 107
        Me.C1Data8.Text = "Dat8"
        Me.C1Data8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BatVoltLabel
        '
        Me.BatVoltLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BatVoltLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BatVoltLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BatVoltLabel.ForeColor = System.Drawing.Color.DarkBlue
        Me.BatVoltLabel.Location = New System.Drawing.Point(12, 37)
        Me.BatVoltLabel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 2)
        Me.BatVoltLabel.MinimumSize = New System.Drawing.Size(56, 0)
        Me.BatVoltLabel.Name = "BatVoltLabel"
        Me.BatVoltLabel.Size = New System.Drawing.Size(56, 13)
        Me.BatVoltLabel.TabIndex = 98
        Me.BatVoltLabel.Text = "BatV"
        Me.BatVoltLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1Data7
        '
        Me.C1Data7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.C1Data7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C1Data7.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1Data7.Location = New System.Drawing.Point(12, 55)
        Me.C1Data7.Margin = New System.Windows.Forms.Padding(5, 3, 5, 0)
        Me.C1Data7.MinimumSize = New System.Drawing.Size(56, 0)
        Me.C1Data7.Name = "C1Data7"
        Me.C1Data7.Size = New System.Drawing.Size(56, 13)
        Me.C1Data7.TabIndex = 10
        Me.C1Data7.Text = "Dat7"
        Me.C1Data7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotWattsBox
        '
        Me.TotWattsBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotWattsBox.BackColor = System.Drawing.Color.Transparent
        Me.TotWattsBox.Image = My.Resources.Resources.totalwatt
        Me.TotWattsBox.Location = New System.Drawing.Point(5, 72)
        Me.TotWattsBox.Margin = New System.Windows.Forms.Padding(0, 4, 0, 2)
        Me.TotWattsBox.Name = "TotWattsBox"
        Me.TotWattsBox.Size = New System.Drawing.Size(70, 12)
        Me.TotWattsBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.TotWattsBox.TabIndex = 108
        Me.TotWattsBox.TabStop = False
        '
        'ErrorPicture_Box1
        '
        Me.ErrorPicture_Box1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ErrorPicture_Box1.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.ErrorPicture_Box1.Image = My.Resources.Resources.expoint
        Me.ErrorPicture_Box1.Location = New System.Drawing.Point(2, 7)
        Me.ErrorPicture_Box1.Margin = New System.Windows.Forms.Padding(2)
        Me.ErrorPicture_Box1.Name = "ErrorPicture_Box1"
        Me.ErrorPicture_Box1.Size = New System.Drawing.Size(16, 35)
        Me.ErrorPicture_Box1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ErrorPicture_Box1.TabIndex = 102
        Me.ErrorPicture_Box1.TabStop = False
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.AutoSize = True
        Me.TableLayoutPanel3.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 58.33333!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 41.66667!))
        Me.TableLayoutPanel3.Controls.Add(Me.AUG1Label, 0, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'AUG1Label
        '
        Me.AUG1Label.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.AUG1Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AUG1Label.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AUG1Label.ForeColor = System.Drawing.Color.DarkBlue
        Me.AUG1Label.Location = New System.Drawing.Point(3, 43)
        Me.AUG1Label.MinimumSize = New System.Drawing.Size(36, 13)
        Me.AUG1Label.Name = "AUG1Label"
        Me.AUG1Label.Size = New System.Drawing.Size(36, 13)
        Me.AUG1Label.TabIndex = 101
        Me.AUG1Label.Text = "AUG1"
        Me.AUG1Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AUG1LedRedBox
        '
        Me.AUG1LedRedBox.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.AUG1LedRedBox.Image = My.Resources.Resources.led_red
        Me.AUG1LedRedBox.Location = New System.Drawing.Point(58, 2)
        Me.AUG1LedRedBox.Margin = New System.Windows.Forms.Padding(2)
        Me.AUG1LedRedBox.Name = "AUG1LedRedBox"
        Me.AUG1LedRedBox.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.AUG1LedRedBox.Size = New System.Drawing.Size(12, 11)
        Me.AUG1LedRedBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.AUG1LedRedBox.TabIndex = 101
        Me.AUG1LedRedBox.TabStop = False
        '
        'Classic2GroupBox
        '
        Me.Classic2GroupBox.AutoSize = True
        Me.Classic2GroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Classic2GroupBox.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.Classic2GroupBox.Controls.Add(Me.ConectLedBox2)
        Me.Classic2GroupBox.Controls.Add(Me.TableLayoutPanel5)
        Me.Classic2GroupBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Classic2GroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Classic2GroupBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.Classic2GroupBox.Location = New System.Drawing.Point(107, 79)
        Me.Classic2GroupBox.MaximumSize = New System.Drawing.Size(0, 67)
        Me.Classic2GroupBox.MinimumSize = New System.Drawing.Size(0, 67)
        Me.Classic2GroupBox.Name = "Classic2GroupBox"
        Me.Classic2GroupBox.Size = New System.Drawing.Size(595, 67)
        Me.Classic2GroupBox.TabIndex = 103
        Me.Classic2GroupBox.TabStop = False
        Me.Classic2GroupBox.Text = "Classic Two"
        '
        'ConectLedBox2
        '
        Me.ConectLedBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ConectLedBox2.Image = CType(resources.GetObject("ConectLedBox2.Image"), System.Drawing.Image)
        Me.ConectLedBox2.Location = New System.Drawing.Point(0, 25)
        Me.ConectLedBox2.Name = "ConectLedBox2"
        Me.ConectLedBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.ConectLedBox2.Size = New System.Drawing.Size(15, 15)
        Me.ConectLedBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ConectLedBox2.TabIndex = 105
        Me.ConectLedBox2.TabStop = False
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.AutoSize = True
        Me.TableLayoutPanel5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel5.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel5.ColumnCount = 11
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.Cl2ChrgStatLab, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.C2DataChrState, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.C2L7, 10, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.C2LBatv, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.CL2AUG_TableLayoutPanelTableLayoutPanel, 7, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.C2L5, 6, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.C2L4, 5, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.AUXC2Label, 7, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.C2L3, 4, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.C2L2, 3, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.C2L1, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.C2Data1, 2, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.C2Data5, 6, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.C2Data3, 4, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.C2Data4, 5, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.C2Data2, 3, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.C2L6, 9, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.C2Data6, 9, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.C2Data7, 10, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.C2DatBatVolt, 0, 1)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(12, 26)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(577, 30)
        Me.TableLayoutPanel5.TabIndex = 4
        '
        'Cl2ChrgStatLab
        '
        Me.Cl2ChrgStatLab.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cl2ChrgStatLab.AutoSize = True
        Me.Cl2ChrgStatLab.BackColor = System.Drawing.Color.Transparent
        Me.Cl2ChrgStatLab.Location = New System.Drawing.Point(59, 0)
        Me.Cl2ChrgStatLab.MaximumSize = New System.Drawing.Size(0, 44)
        Me.Cl2ChrgStatLab.Name = "Cl2ChrgStatLab"
        Me.Cl2ChrgStatLab.Size = New System.Drawing.Size(69, 13)
        Me.Cl2ChrgStatLab.TabIndex = 110
        Me.Cl2ChrgStatLab.Text = "Charge State"
        Me.Cl2ChrgStatLab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2DataChrState
        '
        Me.C2DataChrState.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2DataChrState.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C2DataChrState.Location = New System.Drawing.Point(59, 16)
        Me.C2DataChrState.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C2DataChrState.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C2DataChrState.Name = "C2DataChrState"
        Me.C2DataChrState.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C2DataChrState.Size = New System.Drawing.Size(69, 13)
        Me.C2DataChrState.TabIndex = 104
        Me.C2DataChrState.Text = "ChrState"
        Me.C2DataChrState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2L7
        '
        Me.C2L7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2L7.AutoSize = True
        Me.C2L7.BackColor = System.Drawing.Color.Transparent
        Me.C2L7.Location = New System.Drawing.Point(531, 0)
        Me.C2L7.Name = "C2L7"
        Me.C2L7.Size = New System.Drawing.Size(43, 13)
        Me.C2L7.TabIndex = 104
        Me.C2L7.Text = "Label7"
        Me.C2L7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2LBatv
        '
        Me.C2LBatv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2LBatv.AutoSize = True
        Me.C2LBatv.BackColor = System.Drawing.Color.Transparent
        Me.C2LBatv.Location = New System.Drawing.Point(3, 0)
        Me.C2LBatv.Name = "C2LBatv"
        Me.C2LBatv.Size = New System.Drawing.Size(50, 13)
        Me.C2LBatv.TabIndex = 108
        Me.C2LBatv.Text = "Bat V"
        Me.C2LBatv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CL2AUG_TableLayoutPanelTableLayoutPanel
        '
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.ColumnCount = 2
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.Controls.Add(Me.AUX2LedRedC2Box, 1, 0)
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.Controls.Add(Me.AUX1LedRedC2Box, 0, 0)
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.Location = New System.Drawing.Point(411, 15)
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.Name = "CL2AUG_TableLayoutPanelTableLayoutPanel"
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.RowCount = 1
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.Size = New System.Drawing.Size(64, 14)
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.TabIndex = 106
        '
        'AUX2LedRedC2Box
        '
        Me.AUX2LedRedC2Box.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AUX2LedRedC2Box.Image = My.Resources.Resources.led_red
        Me.AUX2LedRedC2Box.Location = New System.Drawing.Point(47, 2)
        Me.AUX2LedRedC2Box.Margin = New System.Windows.Forms.Padding(2)
        Me.AUX2LedRedC2Box.Name = "AUX2LedRedC2Box"
        Me.AUX2LedRedC2Box.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.AUX2LedRedC2Box.Size = New System.Drawing.Size(12, 11)
        Me.AUX2LedRedC2Box.TabIndex = 101
        Me.AUX2LedRedC2Box.TabStop = False
        '
        'AUX1LedRedC2Box
        '
        Me.AUX1LedRedC2Box.Image = My.Resources.Resources.led_red
        Me.AUX1LedRedC2Box.Location = New System.Drawing.Point(5, 2)
        Me.AUX1LedRedC2Box.Margin = New System.Windows.Forms.Padding(2)
        Me.AUX1LedRedC2Box.Name = "AUX1LedRedC2Box"
        Me.AUX1LedRedC2Box.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.AUX1LedRedC2Box.Size = New System.Drawing.Size(12, 11)
        Me.AUX1LedRedC2Box.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.AUX1LedRedC2Box.TabIndex = 101
        Me.AUX1LedRedC2Box.TabStop = False
        '
        'C2L5
        '
        Me.C2L5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2L5.AutoSize = True
        Me.C2L5.BackColor = System.Drawing.Color.Transparent
        Me.C2L5.Location = New System.Drawing.Point(358, 0)
        Me.C2L5.Name = "C2L5"
        Me.C2L5.Size = New System.Drawing.Size(50, 13)
        Me.C2L5.TabIndex = 8
        Me.C2L5.Text = "Label5"
        Me.C2L5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2L4
        '
        Me.C2L4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2L4.AutoSize = True
        Me.C2L4.BackColor = System.Drawing.Color.Transparent
        Me.C2L4.Location = New System.Drawing.Point(302, 0)
        Me.C2L4.Name = "C2L4"
        Me.C2L4.Size = New System.Drawing.Size(50, 13)
        Me.C2L4.TabIndex = 7
        Me.C2L4.Text = "Label4"
        Me.C2L4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AUXC2Label
        '
        Me.AUXC2Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AUXC2Label.BackColor = System.Drawing.Color.Transparent
        Me.AUXC2Label.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AUXC2Label.ForeColor = System.Drawing.Color.DarkBlue
        Me.AUXC2Label.Location = New System.Drawing.Point(414, 0)
        Me.AUXC2Label.MinimumSize = New System.Drawing.Size(36, 13)
        Me.AUXC2Label.Name = "AUXC2Label"
        Me.AUXC2Label.Size = New System.Drawing.Size(58, 13)
        Me.AUXC2Label.TabIndex = 101
        Me.AUXC2Label.Text = "1.AUX.2"
        Me.AUXC2Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2L3
        '
        Me.C2L3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2L3.AutoSize = True
        Me.C2L3.BackColor = System.Drawing.Color.Transparent
        Me.C2L3.Location = New System.Drawing.Point(246, 0)
        Me.C2L3.Name = "C2L3"
        Me.C2L3.Size = New System.Drawing.Size(50, 13)
        Me.C2L3.TabIndex = 6
        Me.C2L3.Text = "Label3"
        Me.C2L3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2L2
        '
        Me.C2L2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2L2.AutoSize = True
        Me.C2L2.BackColor = System.Drawing.Color.Transparent
        Me.C2L2.Location = New System.Drawing.Point(190, 0)
        Me.C2L2.Name = "C2L2"
        Me.C2L2.Size = New System.Drawing.Size(50, 13)
        Me.C2L2.TabIndex = 5
        Me.C2L2.Text = "Label2"
        Me.C2L2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2L1
        '
        Me.C2L1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2L1.AutoSize = True
        Me.C2L1.BackColor = System.Drawing.Color.Transparent
        Me.C2L1.Location = New System.Drawing.Point(134, 0)
        Me.C2L1.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C2L1.Name = "C2L1"
        Me.C2L1.Size = New System.Drawing.Size(50, 13)
        Me.C2L1.TabIndex = 4
        Me.C2L1.Text = "Label1"
        Me.C2L1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2Data1
        '
        Me.C2Data1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2Data1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C2Data1.Location = New System.Drawing.Point(134, 16)
        Me.C2Data1.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C2Data1.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C2Data1.Name = "C2Data1"
        Me.C2Data1.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C2Data1.Size = New System.Drawing.Size(50, 13)
        Me.C2Data1.TabIndex = 20
        Me.C2Data1.Text = "Dat1"
        Me.C2Data1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2Data5
        '
        Me.C2Data5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2Data5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C2Data5.Location = New System.Drawing.Point(358, 16)
        Me.C2Data5.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C2Data5.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C2Data5.Name = "C2Data5"
        Me.C2Data5.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C2Data5.Size = New System.Drawing.Size(50, 13)
        Me.C2Data5.TabIndex = 16
        Me.C2Data5.Text = "Dat5"
        Me.C2Data5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2Data3
        '
        Me.C2Data3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2Data3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C2Data3.Location = New System.Drawing.Point(246, 16)
        Me.C2Data3.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C2Data3.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C2Data3.Name = "C2Data3"
        Me.C2Data3.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C2Data3.Size = New System.Drawing.Size(50, 13)
        Me.C2Data3.TabIndex = 15
        Me.C2Data3.Text = "Dat3"
        Me.C2Data3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2Data4
        '
        Me.C2Data4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2Data4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C2Data4.Location = New System.Drawing.Point(302, 16)
        Me.C2Data4.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C2Data4.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C2Data4.Name = "C2Data4"
        Me.C2Data4.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C2Data4.Size = New System.Drawing.Size(50, 13)
        Me.C2Data4.TabIndex = 14
        Me.C2Data4.Text = "Dat4"
        Me.C2Data4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2Data2
        '
        Me.C2Data2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2Data2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C2Data2.Location = New System.Drawing.Point(190, 16)
        Me.C2Data2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C2Data2.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C2Data2.Name = "C2Data2"
        Me.C2Data2.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C2Data2.Size = New System.Drawing.Size(50, 13)
        Me.C2Data2.TabIndex = 19
        Me.C2Data2.Text = "Dat2"
        Me.C2Data2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2L6
        '
        Me.C2L6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2L6.AutoSize = True
        Me.C2L6.BackColor = System.Drawing.Color.Transparent
        Me.C2L6.Location = New System.Drawing.Point(478, 0)
        Me.C2L6.Name = "C2L6"
        Me.C2L6.Size = New System.Drawing.Size(47, 13)
        Me.C2L6.TabIndex = 9
        Me.C2L6.Text = "Label6"
        Me.C2L6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2Data6
        '
        Me.C2Data6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2Data6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C2Data6.Location = New System.Drawing.Point(478, 16)
        Me.C2Data6.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C2Data6.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C2Data6.Name = "C2Data6"
        Me.C2Data6.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C2Data6.Size = New System.Drawing.Size(47, 13)
        Me.C2Data6.TabIndex = 18
        Me.C2Data6.Text = "Dat6"
        Me.C2Data6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2Data7
        '
        Me.C2Data7.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C2Data7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2Data7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C2Data7.Location = New System.Drawing.Point(531, 16)
        Me.C2Data7.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C2Data7.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C2Data7.Name = "C2Data7"
        Me.C2Data7.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C2Data7.Size = New System.Drawing.Size(43, 13)
        Me.C2Data7.TabIndex = 107
        Me.C2Data7.Text = "Dat7"
        Me.C2Data7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2DatBatVolt
        '
        Me.C2DatBatVolt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2DatBatVolt.AutoSize = True
        Me.C2DatBatVolt.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C2DatBatVolt.Location = New System.Drawing.Point(3, 16)
        Me.C2DatBatVolt.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C2DatBatVolt.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C2DatBatVolt.Name = "C2DatBatVolt"
        Me.C2DatBatVolt.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C2DatBatVolt.Size = New System.Drawing.Size(50, 13)
        Me.C2DatBatVolt.TabIndex = 109
        Me.C2DatBatVolt.Text = "BatV"
        Me.C2DatBatVolt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.462604!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 96.5374!))
        Me.TableLayoutPanel4.Controls.Add(Me.ExceptionMessageTextLabel, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.ErrorPicture_Box1, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(4, 235)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(722, 44)
        Me.TableLayoutPanel4.TabIndex = 104
        '
        'Classic3GroupBox
        '
        Me.Classic3GroupBox.AutoSize = True
        Me.Classic3GroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Classic3GroupBox.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.Classic3GroupBox.Controls.Add(Me.ConectLedBox3)
        Me.Classic3GroupBox.Controls.Add(Me.TableLayoutPanel6)
        Me.Classic3GroupBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Classic3GroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Classic3GroupBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.Classic3GroupBox.Location = New System.Drawing.Point(107, 152)
        Me.Classic3GroupBox.MaximumSize = New System.Drawing.Size(0, 67)
        Me.Classic3GroupBox.MinimumSize = New System.Drawing.Size(0, 67)
        Me.Classic3GroupBox.Name = "Classic3GroupBox"
        Me.Classic3GroupBox.Size = New System.Drawing.Size(595, 67)
        Me.Classic3GroupBox.TabIndex = 105
        Me.Classic3GroupBox.TabStop = False
        Me.Classic3GroupBox.Text = "Classic Three"
        '
        'ConectLedBox3
        '
        Me.ConectLedBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ConectLedBox3.Image = CType(resources.GetObject("ConectLedBox3.Image"), System.Drawing.Image)
        Me.ConectLedBox3.Location = New System.Drawing.Point(0, 25)
        Me.ConectLedBox3.Name = "ConectLedBox3"
        Me.ConectLedBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.ConectLedBox3.Size = New System.Drawing.Size(15, 15)
        Me.ConectLedBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ConectLedBox3.TabIndex = 105
        Me.ConectLedBox3.TabStop = False
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.AutoSize = True
        Me.TableLayoutPanel6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel6.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel6.ColumnCount = 11
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.Cl3ChrgStatLab, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.C3DataChrState, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.C3L7, 10, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.C3LBatv, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.CL3AUG_TableLayoutPanelTableLayoutPanel, 7, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.C3L5, 6, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.C3L4, 5, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.AUXC3Label, 7, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.C3L3, 4, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.C3L2, 3, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.C3L1, 2, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.C3Data1, 2, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.C3Data5, 6, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.C3Data3, 4, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.C3Data4, 5, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.C3Data2, 3, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.C3L6, 9, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.C3Data6, 9, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.C3Data7, 10, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.C3DatBatVolt, 0, 1)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(12, 26)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 2
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(577, 30)
        Me.TableLayoutPanel6.TabIndex = 4
        '
        'Cl3ChrgStatLab
        '
        Me.Cl3ChrgStatLab.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cl3ChrgStatLab.AutoSize = True
        Me.Cl3ChrgStatLab.BackColor = System.Drawing.Color.Transparent
        Me.Cl3ChrgStatLab.Location = New System.Drawing.Point(59, 0)
        Me.Cl3ChrgStatLab.MaximumSize = New System.Drawing.Size(0, 44)
        Me.Cl3ChrgStatLab.Name = "Cl3ChrgStatLab"
        Me.Cl3ChrgStatLab.Size = New System.Drawing.Size(69, 13)
        Me.Cl3ChrgStatLab.TabIndex = 110
        Me.Cl3ChrgStatLab.Text = "Charge State"
        Me.Cl3ChrgStatLab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3DataChrState
        '
        Me.C3DataChrState.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3DataChrState.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C3DataChrState.Location = New System.Drawing.Point(59, 16)
        Me.C3DataChrState.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C3DataChrState.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C3DataChrState.Name = "C3DataChrState"
        Me.C3DataChrState.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C3DataChrState.Size = New System.Drawing.Size(69, 13)
        Me.C3DataChrState.TabIndex = 104
        Me.C3DataChrState.Text = "ChrState"
        Me.C3DataChrState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3L7
        '
        Me.C3L7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3L7.AutoSize = True
        Me.C3L7.BackColor = System.Drawing.Color.Transparent
        Me.C3L7.Location = New System.Drawing.Point(531, 0)
        Me.C3L7.Name = "C3L7"
        Me.C3L7.Size = New System.Drawing.Size(43, 13)
        Me.C3L7.TabIndex = 104
        Me.C3L7.Text = "Label7"
        Me.C3L7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3LBatv
        '
        Me.C3LBatv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3LBatv.AutoSize = True
        Me.C3LBatv.BackColor = System.Drawing.Color.Transparent
        Me.C3LBatv.Location = New System.Drawing.Point(3, 0)
        Me.C3LBatv.Name = "C3LBatv"
        Me.C3LBatv.Size = New System.Drawing.Size(50, 13)
        Me.C3LBatv.TabIndex = 108
        Me.C3LBatv.Text = "Bat V"
        Me.C3LBatv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CL3AUG_TableLayoutPanelTableLayoutPanel
        '
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.ColumnCount = 2
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.Controls.Add(Me.AUX2LedRedC3Box, 1, 0)
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.Controls.Add(Me.AUX1LedRedC3Box, 0, 0)
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.Location = New System.Drawing.Point(411, 15)
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.Name = "CL3AUG_TableLayoutPanelTableLayoutPanel"
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.RowCount = 1
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.Size = New System.Drawing.Size(64, 14)
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.TabIndex = 106
        '
        'AUX2LedRedC3Box
        '
        Me.AUX2LedRedC3Box.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AUX2LedRedC3Box.Image = My.Resources.Resources.led_red
        Me.AUX2LedRedC3Box.Location = New System.Drawing.Point(47, 2)
        Me.AUX2LedRedC3Box.Margin = New System.Windows.Forms.Padding(2)
        Me.AUX2LedRedC3Box.Name = "AUX2LedRedC3Box"
        Me.AUX2LedRedC3Box.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.AUX2LedRedC3Box.Size = New System.Drawing.Size(12, 11)
        Me.AUX2LedRedC3Box.TabIndex = 101
        Me.AUX2LedRedC3Box.TabStop = False
        '
        'AUX1LedRedC3Box
        '
        Me.AUX1LedRedC3Box.Image = My.Resources.Resources.led_red
        Me.AUX1LedRedC3Box.Location = New System.Drawing.Point(5, 2)
        Me.AUX1LedRedC3Box.Margin = New System.Windows.Forms.Padding(2)
        Me.AUX1LedRedC3Box.Name = "AUX1LedRedC3Box"
        Me.AUX1LedRedC3Box.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.AUX1LedRedC3Box.Size = New System.Drawing.Size(12, 11)
        Me.AUX1LedRedC3Box.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.AUX1LedRedC3Box.TabIndex = 101
        Me.AUX1LedRedC3Box.TabStop = False
        '
        'C3L5
        '
        Me.C3L5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3L5.AutoSize = True
        Me.C3L5.BackColor = System.Drawing.Color.Transparent
        Me.C3L5.Location = New System.Drawing.Point(358, 0)
        Me.C3L5.Name = "C3L5"
        Me.C3L5.Size = New System.Drawing.Size(50, 13)
        Me.C3L5.TabIndex = 8
        Me.C3L5.Text = "Label5"
        Me.C3L5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3L4
        '
        Me.C3L4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3L4.AutoSize = True
        Me.C3L4.BackColor = System.Drawing.Color.Transparent
        Me.C3L4.Location = New System.Drawing.Point(302, 0)
        Me.C3L4.Name = "C3L4"
        Me.C3L4.Size = New System.Drawing.Size(50, 13)
        Me.C3L4.TabIndex = 7
        Me.C3L4.Text = "Label4"
        Me.C3L4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AUXC3Label
        '
        Me.AUXC3Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AUXC3Label.BackColor = System.Drawing.Color.Transparent
        Me.AUXC3Label.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AUXC3Label.ForeColor = System.Drawing.Color.DarkBlue
        Me.AUXC3Label.Location = New System.Drawing.Point(414, 0)
        Me.AUXC3Label.MinimumSize = New System.Drawing.Size(36, 13)
        Me.AUXC3Label.Name = "AUXC3Label"
        Me.AUXC3Label.Size = New System.Drawing.Size(58, 13)
        Me.AUXC3Label.TabIndex = 101
        Me.AUXC3Label.Text = "1.AUX.2"
        Me.AUXC3Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3L3
        '
        Me.C3L3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3L3.AutoSize = True
        Me.C3L3.BackColor = System.Drawing.Color.Transparent
        Me.C3L3.Location = New System.Drawing.Point(246, 0)
        Me.C3L3.Name = "C3L3"
        Me.C3L3.Size = New System.Drawing.Size(50, 13)
        Me.C3L3.TabIndex = 6
        Me.C3L3.Text = "Label3"
        Me.C3L3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3L2
        '
        Me.C3L2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3L2.AutoSize = True
        Me.C3L2.BackColor = System.Drawing.Color.Transparent
        Me.C3L2.Location = New System.Drawing.Point(190, 0)
        Me.C3L2.Name = "C3L2"
        Me.C3L2.Size = New System.Drawing.Size(50, 13)
        Me.C3L2.TabIndex = 5
        Me.C3L2.Text = "Label2"
        Me.C3L2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3L1
        '
        Me.C3L1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3L1.AutoSize = True
        Me.C3L1.BackColor = System.Drawing.Color.Transparent
        Me.C3L1.Location = New System.Drawing.Point(134, 0)
        Me.C3L1.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C3L1.Name = "C3L1"
        Me.C3L1.Size = New System.Drawing.Size(50, 13)
        Me.C3L1.TabIndex = 4
        Me.C3L1.Text = "Label1"
        Me.C3L1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3Data1
        '
        Me.C3Data1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3Data1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C3Data1.Location = New System.Drawing.Point(134, 16)
        Me.C3Data1.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C3Data1.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C3Data1.Name = "C3Data1"
        Me.C3Data1.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C3Data1.Size = New System.Drawing.Size(50, 13)
        Me.C3Data1.TabIndex = 20
        Me.C3Data1.Text = "Dat1"
        Me.C3Data1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3Data5
        '
        Me.C3Data5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3Data5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C3Data5.Location = New System.Drawing.Point(358, 16)
        Me.C3Data5.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C3Data5.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C3Data5.Name = "C3Data5"
        Me.C3Data5.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C3Data5.Size = New System.Drawing.Size(50, 13)
        Me.C3Data5.TabIndex = 16
        Me.C3Data5.Text = "Dat5"
        Me.C3Data5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3Data3
        '
        Me.C3Data3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3Data3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C3Data3.Location = New System.Drawing.Point(246, 16)
        Me.C3Data3.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C3Data3.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C3Data3.Name = "C3Data3"
        Me.C3Data3.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C3Data3.Size = New System.Drawing.Size(50, 13)
        Me.C3Data3.TabIndex = 15
        Me.C3Data3.Text = "Dat3"
        Me.C3Data3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3Data4
        '
        Me.C3Data4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3Data4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C3Data4.Location = New System.Drawing.Point(302, 16)
        Me.C3Data4.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C3Data4.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C3Data4.Name = "C3Data4"
        Me.C3Data4.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C3Data4.Size = New System.Drawing.Size(50, 13)
        Me.C3Data4.TabIndex = 14
        Me.C3Data4.Text = "Dat4"
        Me.C3Data4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3Data2
        '
        Me.C3Data2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3Data2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C3Data2.Location = New System.Drawing.Point(190, 16)
        Me.C3Data2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C3Data2.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C3Data2.Name = "C3Data2"
        Me.C3Data2.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C3Data2.Size = New System.Drawing.Size(50, 13)
        Me.C3Data2.TabIndex = 19
        Me.C3Data2.Text = "Dat2"
        Me.C3Data2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3L6
        '
        Me.C3L6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3L6.AutoSize = True
        Me.C3L6.BackColor = System.Drawing.Color.Transparent
        Me.C3L6.Location = New System.Drawing.Point(478, 0)
        Me.C3L6.Name = "C3L6"
        Me.C3L6.Size = New System.Drawing.Size(47, 13)
        Me.C3L6.TabIndex = 9
        Me.C3L6.Text = "Label6"
        Me.C3L6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3Data6
        '
        Me.C3Data6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3Data6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C3Data6.Location = New System.Drawing.Point(478, 16)
        Me.C3Data6.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C3Data6.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C3Data6.Name = "C3Data6"
        Me.C3Data6.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C3Data6.Size = New System.Drawing.Size(47, 13)
        Me.C3Data6.TabIndex = 18
        Me.C3Data6.Text = "Dat6"
        Me.C3Data6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3Data7
        '
        Me.C3Data7.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C3Data7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3Data7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C3Data7.Location = New System.Drawing.Point(531, 16)
        Me.C3Data7.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C3Data7.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C3Data7.Name = "C3Data7"
        Me.C3Data7.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C3Data7.Size = New System.Drawing.Size(43, 13)
        Me.C3Data7.TabIndex = 107
        Me.C3Data7.Text = "Dat7"
        Me.C3Data7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3DatBatVolt
        '
        Me.C3DatBatVolt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3DatBatVolt.AutoSize = True
        Me.C3DatBatVolt.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C3DatBatVolt.Location = New System.Drawing.Point(3, 16)
        Me.C3DatBatVolt.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C3DatBatVolt.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C3DatBatVolt.Name = "C3DatBatVolt"
        Me.C3DatBatVolt.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C3DatBatVolt.Size = New System.Drawing.Size(50, 13)
        Me.C3DatBatVolt.TabIndex = 109
        Me.C3DatBatVolt.Text = "BatV"
        Me.C3DatBatVolt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClassicMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.ClientSize = New System.Drawing.Size(736, 279)
        Me.Controls.Add(Me.Classic3GroupBox)
        Me.Controls.Add(Me.TableLayoutPanel4)
        Me.Controls.Add(Me.Classic2GroupBox)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.SettingsPictureBox2)
        Me.Controls.Add(Me.SettingsPictureBox1)
        Me.Controls.Add(Me.Classic1GroupBox)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(100, 100)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(300, 158)
        Me.Name = "ClassicMain"
        Me.Padding = New System.Windows.Forms.Padding(4, 0, 10, 0)
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.Text = "Classic Status Monitor"
        Me.Classic1GroupBox.ResumeLayout(False)
        Me.Classic1GroupBox.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.CL1AUG_TableLayoutPa.ResumeLayout(False)
        Me.CL1AUG_TableLayoutPa.PerformLayout()
        CType(Me.AUX2LedBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AUG1LedBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConectLedBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SettingsPictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SettingsPictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.StatUsPicBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotWattsBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorPicture_Box1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.AUG1LedRedBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Classic2GroupBox.ResumeLayout(False)
        Me.Classic2GroupBox.PerformLayout()
        CType(Me.ConectLedBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.ResumeLayout(False)
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.PerformLayout()
        CType(Me.AUX2LedRedC2Box, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AUX1LedRedC2Box, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.Classic3GroupBox.ResumeLayout(False)
        Me.Classic3GroupBox.PerformLayout()
        CType(Me.ConectLedBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.ResumeLayout(False)
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.PerformLayout()
        CType(Me.AUX2LedRedC3Box, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AUX1LedRedC3Box, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
