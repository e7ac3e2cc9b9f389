Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TabControl3 = New System.Windows.Forms.TabControl
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.btniPhone4s18 = New System.Windows.Forms.Button
        Me.btniPhone4s11 = New System.Windows.Forms.Button
        Me.btniPhone4s12 = New System.Windows.Forms.Button
        Me.btniPhone4s13 = New System.Windows.Forms.Button
        Me.btniPhone4s14 = New System.Windows.Forms.Button
        Me.btniPhone4s15 = New System.Windows.Forms.Button
        Me.btniPhone4s16 = New System.Windows.Forms.Button
        Me.btniPhone4s17 = New System.Windows.Forms.Button
        Me.btniPhone4s10 = New System.Windows.Forms.Button
        Me.btniPhone4s9 = New System.Windows.Forms.Button
        Me.btniPhone4s8 = New System.Windows.Forms.Button
        Me.btniPhone4s7 = New System.Windows.Forms.Button
        Me.btniPhone4s6 = New System.Windows.Forms.Button
        Me.btniPhone4s5 = New System.Windows.Forms.Button
        Me.btniPhone4s4 = New System.Windows.Forms.Button
        Me.btniPhone4s3 = New System.Windows.Forms.Button
        Me.btniPhone4s2 = New System.Windows.Forms.Button
        Me.btniPhone4s1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.picMyImage = New System.Windows.Forms.PictureBox
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.btn3Gs14 = New System.Windows.Forms.Button
        Me.btn3Gs13 = New System.Windows.Forms.Button
        Me.btn3Gs12 = New System.Windows.Forms.Button
        Me.btn3Gs11 = New System.Windows.Forms.Button
        Me.btn3Gs10 = New System.Windows.Forms.Button
        Me.btn3Gs9 = New System.Windows.Forms.Button
        Me.btn3Gs8 = New System.Windows.Forms.Button
        Me.btn3Gs7 = New System.Windows.Forms.Button
        Me.btn3Gs6 = New System.Windows.Forms.Button
        Me.btn3Gs5 = New System.Windows.Forms.Button
        Me.btn3Gs4 = New System.Windows.Forms.Button
        Me.btn3Gs3 = New System.Windows.Forms.Button
        Me.btn3Gs2 = New System.Windows.Forms.Button
        Me.btn3Gs1 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox3gs = New System.Windows.Forms.PictureBox
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.Button43 = New System.Windows.Forms.Button
        Me.Button42 = New System.Windows.Forms.Button
        Me.Button41 = New System.Windows.Forms.Button
        Me.Button40 = New System.Windows.Forms.Button
        Me.Button39 = New System.Windows.Forms.Button
        Me.Button38 = New System.Windows.Forms.Button
        Me.Button37 = New System.Windows.Forms.Button
        Me.Button36 = New System.Windows.Forms.Button
        Me.Button35 = New System.Windows.Forms.Button
        Me.Button34 = New System.Windows.Forms.Button
        Me.Button33 = New System.Windows.Forms.Button
        Me.Button32 = New System.Windows.Forms.Button
        Me.Button31 = New System.Windows.Forms.Button
        Me.Button30 = New System.Windows.Forms.Button
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button28 = New System.Windows.Forms.Button
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TabControl4 = New System.Windows.Forms.TabControl
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.Button117 = New System.Windows.Forms.Button
        Me.Button116 = New System.Windows.Forms.Button
        Me.Button115 = New System.Windows.Forms.Button
        Me.Button114 = New System.Windows.Forms.Button
        Me.Button113 = New System.Windows.Forms.Button
        Me.Button112 = New System.Windows.Forms.Button
        Me.Button111 = New System.Windows.Forms.Button
        Me.Button110 = New System.Windows.Forms.Button
        Me.Button109 = New System.Windows.Forms.Button
        Me.Button108 = New System.Windows.Forms.Button
        Me.Button107 = New System.Windows.Forms.Button
        Me.Button106 = New System.Windows.Forms.Button
        Me.Button105 = New System.Windows.Forms.Button
        Me.Button104 = New System.Windows.Forms.Button
        Me.Button103 = New System.Windows.Forms.Button
        Me.Button102 = New System.Windows.Forms.Button
        Me.Button101 = New System.Windows.Forms.Button
        Me.Button100 = New System.Windows.Forms.Button
        Me.Button99 = New System.Windows.Forms.Button
        Me.Button98 = New System.Windows.Forms.Button
        Me.Button97 = New System.Windows.Forms.Button
        Me.Button96 = New System.Windows.Forms.Button
        Me.Button95 = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.Button132 = New System.Windows.Forms.Button
        Me.Button131 = New System.Windows.Forms.Button
        Me.Button130 = New System.Windows.Forms.Button
        Me.Button129 = New System.Windows.Forms.Button
        Me.Button128 = New System.Windows.Forms.Button
        Me.Button127 = New System.Windows.Forms.Button
        Me.Button126 = New System.Windows.Forms.Button
        Me.Button125 = New System.Windows.Forms.Button
        Me.Button124 = New System.Windows.Forms.Button
        Me.Button123 = New System.Windows.Forms.Button
        Me.Button122 = New System.Windows.Forms.Button
        Me.Button121 = New System.Windows.Forms.Button
        Me.Button120 = New System.Windows.Forms.Button
        Me.Button119 = New System.Windows.Forms.Button
        Me.Button118 = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.Label12 = New System.Windows.Forms.Label
        Me.Button148 = New System.Windows.Forms.Button
        Me.Button147 = New System.Windows.Forms.Button
        Me.Button146 = New System.Windows.Forms.Button
        Me.Button145 = New System.Windows.Forms.Button
        Me.Button144 = New System.Windows.Forms.Button
        Me.Button143 = New System.Windows.Forms.Button
        Me.Button142 = New System.Windows.Forms.Button
        Me.Button141 = New System.Windows.Forms.Button
        Me.Button140 = New System.Windows.Forms.Button
        Me.Button139 = New System.Windows.Forms.Button
        Me.Button138 = New System.Windows.Forms.Button
        Me.Button137 = New System.Windows.Forms.Button
        Me.Button136 = New System.Windows.Forms.Button
        Me.Button135 = New System.Windows.Forms.Button
        Me.Button134 = New System.Windows.Forms.Button
        Me.Button133 = New System.Windows.Forms.Button
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.Label13 = New System.Windows.Forms.Label
        Me.Button162 = New System.Windows.Forms.Button
        Me.Button161 = New System.Windows.Forms.Button
        Me.Button160 = New System.Windows.Forms.Button
        Me.Button159 = New System.Windows.Forms.Button
        Me.Button158 = New System.Windows.Forms.Button
        Me.Button157 = New System.Windows.Forms.Button
        Me.Button156 = New System.Windows.Forms.Button
        Me.Button155 = New System.Windows.Forms.Button
        Me.Button154 = New System.Windows.Forms.Button
        Me.Button153 = New System.Windows.Forms.Button
        Me.Button152 = New System.Windows.Forms.Button
        Me.Button151 = New System.Windows.Forms.Button
        Me.Button150 = New System.Windows.Forms.Button
        Me.Button149 = New System.Windows.Forms.Button
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.TabControl5 = New System.Windows.Forms.TabControl
        Me.TabPage17 = New System.Windows.Forms.TabPage
        Me.Button70 = New System.Windows.Forms.Button
        Me.Button69 = New System.Windows.Forms.Button
        Me.Button68 = New System.Windows.Forms.Button
        Me.Button67 = New System.Windows.Forms.Button
        Me.Button66 = New System.Windows.Forms.Button
        Me.Button65 = New System.Windows.Forms.Button
        Me.Button64 = New System.Windows.Forms.Button
        Me.Button63 = New System.Windows.Forms.Button
        Me.Button62 = New System.Windows.Forms.Button
        Me.Button61 = New System.Windows.Forms.Button
        Me.Button60 = New System.Windows.Forms.Button
        Me.Button59 = New System.Windows.Forms.Button
        Me.Button58 = New System.Windows.Forms.Button
        Me.Button57 = New System.Windows.Forms.Button
        Me.Button56 = New System.Windows.Forms.Button
        Me.Button55 = New System.Windows.Forms.Button
        Me.Button54 = New System.Windows.Forms.Button
        Me.Button53 = New System.Windows.Forms.Button
        Me.Button52 = New System.Windows.Forms.Button
        Me.Button51 = New System.Windows.Forms.Button
        Me.Button50 = New System.Windows.Forms.Button
        Me.Button49 = New System.Windows.Forms.Button
        Me.Button48 = New System.Windows.Forms.Button
        Me.Button47 = New System.Windows.Forms.Button
        Me.Button46 = New System.Windows.Forms.Button
        Me.Button45 = New System.Windows.Forms.Button
        Me.Button44 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TabPage18 = New System.Windows.Forms.TabPage
        Me.Button77 = New System.Windows.Forms.Button
        Me.Button76 = New System.Windows.Forms.Button
        Me.Button75 = New System.Windows.Forms.Button
        Me.Button74 = New System.Windows.Forms.Button
        Me.Button73 = New System.Windows.Forms.Button
        Me.Button71 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.TabPage19 = New System.Windows.Forms.TabPage
        Me.Button94 = New System.Windows.Forms.Button
        Me.Button93 = New System.Windows.Forms.Button
        Me.Button92 = New System.Windows.Forms.Button
        Me.Button91 = New System.Windows.Forms.Button
        Me.Button90 = New System.Windows.Forms.Button
        Me.Button89 = New System.Windows.Forms.Button
        Me.Button88 = New System.Windows.Forms.Button
        Me.Button87 = New System.Windows.Forms.Button
        Me.Button86 = New System.Windows.Forms.Button
        Me.Button85 = New System.Windows.Forms.Button
        Me.Button84 = New System.Windows.Forms.Button
        Me.Button83 = New System.Windows.Forms.Button
        Me.Button82 = New System.Windows.Forms.Button
        Me.Button81 = New System.Windows.Forms.Button
        Me.Button80 = New System.Windows.Forms.Button
        Me.Button79 = New System.Windows.Forms.Button
        Me.Button78 = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.TabPage15 = New System.Windows.Forms.TabPage
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.IPhone4SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IPhone4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IPhone4A4ICToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IPhone4LCDLightProblemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IPhone4MicProblem2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IPhone4MicProblemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IPhone4MicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IPhone4NoBuzzerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IPhone4ShortedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IPhone4Shorted1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IPhone4Shorted2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IPhone4USBICToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IPhone4USBOrChargingProblemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IPhone4WIFIProblemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IPhone3GsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LightsCOILToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GsNoDisplayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GsAntennaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GsCameraProblemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GsCameraSolutionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GsDisplayProblemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GsEarpieceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GsMotherboardDiagram1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GsMotherboardDiagram2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GsRepairError96ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GsBacklightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GsLightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GsSwitchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GsSwitch2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IPhone3GToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GChargingProblemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GChargingProblem1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GEarpieceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GHomeButtonProblemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GHomeButtonProblem1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GHomeButtonWaysToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GLogicDiagramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GMotherboardDiagram1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GMotherboardDiagram2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GSignalDropsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GSimProblemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GWeakSignalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GSimJumperToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GLightSencorConnectorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GLightSolutionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IPad3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IPad2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Ipad2MicProblemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Ipad2NoLightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IPad1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IPodTouch4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Ipod4ScrumbleDisplayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Ipod4ChargingProblemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Ipod4SoundsProblemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IPodTouch3GToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Ipod3DeadProblemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IPodTouch2GToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Ipod1gWhiteScreenProblemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TabPage16 = New System.Windows.Forms.TabPage
        Me.Label10 = New System.Windows.Forms.Label
        Me.Button72 = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label11 = New System.Windows.Forms.Label
        Me.Button163 = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.picMyImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.PictureBox3gs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage11.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage13.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.TabControl5.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage18.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage19.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage15.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage15)
        Me.TabControl1.Controls.Add(Me.TabPage16)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(736, 589)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Black
        Me.TabPage1.Controls.Add(Me.TabControl2)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(728, 560)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TearDown"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Location = New System.Drawing.Point(0, 0)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(732, 564)
        Me.TabControl2.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Black
        Me.TabPage3.Controls.Add(Me.TabControl3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(724, 536)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "iPhone"
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage6)
        Me.TabControl3.Controls.Add(Me.TabPage7)
        Me.TabControl3.Controls.Add(Me.TabPage8)
        Me.TabControl3.Controls.Add(Me.TabPage9)
        Me.TabControl3.Location = New System.Drawing.Point(-4, 0)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(732, 539)
        Me.TabControl3.TabIndex = 0
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabPage6.Controls.Add(Me.btniPhone4s18)
        Me.TabPage6.Controls.Add(Me.btniPhone4s11)
        Me.TabPage6.Controls.Add(Me.btniPhone4s12)
        Me.TabPage6.Controls.Add(Me.btniPhone4s13)
        Me.TabPage6.Controls.Add(Me.btniPhone4s14)
        Me.TabPage6.Controls.Add(Me.btniPhone4s15)
        Me.TabPage6.Controls.Add(Me.btniPhone4s16)
        Me.TabPage6.Controls.Add(Me.btniPhone4s17)
        Me.TabPage6.Controls.Add(Me.btniPhone4s10)
        Me.TabPage6.Controls.Add(Me.btniPhone4s9)
        Me.TabPage6.Controls.Add(Me.btniPhone4s8)
        Me.TabPage6.Controls.Add(Me.btniPhone4s7)
        Me.TabPage6.Controls.Add(Me.btniPhone4s6)
        Me.TabPage6.Controls.Add(Me.btniPhone4s5)
        Me.TabPage6.Controls.Add(Me.btniPhone4s4)
        Me.TabPage6.Controls.Add(Me.btniPhone4s3)
        Me.TabPage6.Controls.Add(Me.btniPhone4s2)
        Me.TabPage6.Controls.Add(Me.btniPhone4s1)
        Me.TabPage6.Controls.Add(Me.Label1)
        Me.TabPage6.Controls.Add(Me.picMyImage)
        Me.TabPage6.Location = New System.Drawing.Point(4, 24)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(724, 511)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.Text = "iPhone4s"
        '
        'btniPhone4s18
        '
        Me.btniPhone4s18.Location = New System.Drawing.Point(77, 478)
        Me.btniPhone4s18.Name = "btniPhone4s18"
        Me.btniPhone4s18.Size = New System.Drawing.Size(67, 23)
        Me.btniPhone4s18.TabIndex = 19
        Me.btniPhone4s18.Text = "Step18"
        Me.btniPhone4s18.UseVisualStyleBackColor = True
        '
        'btniPhone4s11
        '
        Me.btniPhone4s11.Location = New System.Drawing.Point(77, 92)
        Me.btniPhone4s11.Name = "btniPhone4s11"
        Me.btniPhone4s11.Size = New System.Drawing.Size(67, 23)
        Me.btniPhone4s11.TabIndex = 18
        Me.btniPhone4s11.Text = "Step11"
        Me.btniPhone4s11.UseVisualStyleBackColor = True
        '
        'btniPhone4s12
        '
        Me.btniPhone4s12.Location = New System.Drawing.Point(77, 150)
        Me.btniPhone4s12.Name = "btniPhone4s12"
        Me.btniPhone4s12.Size = New System.Drawing.Size(67, 23)
        Me.btniPhone4s12.TabIndex = 17
        Me.btniPhone4s12.Text = "Step12"
        Me.btniPhone4s12.UseVisualStyleBackColor = True
        '
        'btniPhone4s13
        '
        Me.btniPhone4s13.Location = New System.Drawing.Point(77, 207)
        Me.btniPhone4s13.Name = "btniPhone4s13"
        Me.btniPhone4s13.Size = New System.Drawing.Size(67, 23)
        Me.btniPhone4s13.TabIndex = 16
        Me.btniPhone4s13.Text = "Step13"
        Me.btniPhone4s13.UseVisualStyleBackColor = True
        '
        'btniPhone4s14
        '
        Me.btniPhone4s14.Location = New System.Drawing.Point(77, 264)
        Me.btniPhone4s14.Name = "btniPhone4s14"
        Me.btniPhone4s14.Size = New System.Drawing.Size(67, 23)
        Me.btniPhone4s14.TabIndex = 15
        Me.btniPhone4s14.Text = "Step14"
        Me.btniPhone4s14.UseVisualStyleBackColor = True
        '
        'btniPhone4s15
        '
        Me.btniPhone4s15.Location = New System.Drawing.Point(77, 319)
        Me.btniPhone4s15.Name = "btniPhone4s15"
        Me.btniPhone4s15.Size = New System.Drawing.Size(67, 23)
        Me.btniPhone4s15.TabIndex = 14
        Me.btniPhone4s15.Text = "Step15"
        Me.btniPhone4s15.UseVisualStyleBackColor = True
        '
        'btniPhone4s16
        '
        Me.btniPhone4s16.Location = New System.Drawing.Point(77, 376)
        Me.btniPhone4s16.Name = "btniPhone4s16"
        Me.btniPhone4s16.Size = New System.Drawing.Size(67, 23)
        Me.btniPhone4s16.TabIndex = 13
        Me.btniPhone4s16.Text = "Step16"
        Me.btniPhone4s16.UseVisualStyleBackColor = True
        '
        'btniPhone4s17
        '
        Me.btniPhone4s17.Location = New System.Drawing.Point(77, 427)
        Me.btniPhone4s17.Name = "btniPhone4s17"
        Me.btniPhone4s17.Size = New System.Drawing.Size(67, 23)
        Me.btniPhone4s17.TabIndex = 12
        Me.btniPhone4s17.Text = "Step17"
        Me.btniPhone4s17.UseVisualStyleBackColor = True
        '
        'btniPhone4s10
        '
        Me.btniPhone4s10.Location = New System.Drawing.Point(77, 37)
        Me.btniPhone4s10.Name = "btniPhone4s10"
        Me.btniPhone4s10.Size = New System.Drawing.Size(67, 23)
        Me.btniPhone4s10.TabIndex = 11
        Me.btniPhone4s10.Text = "Step10"
        Me.btniPhone4s10.UseVisualStyleBackColor = True
        '
        'btniPhone4s9
        '
        Me.btniPhone4s9.Location = New System.Drawing.Point(6, 478)
        Me.btniPhone4s9.Name = "btniPhone4s9"
        Me.btniPhone4s9.Size = New System.Drawing.Size(65, 23)
        Me.btniPhone4s9.TabIndex = 10
        Me.btniPhone4s9.Text = "Step9"
        Me.btniPhone4s9.UseVisualStyleBackColor = True
        '
        'btniPhone4s8
        '
        Me.btniPhone4s8.Location = New System.Drawing.Point(6, 427)
        Me.btniPhone4s8.Name = "btniPhone4s8"
        Me.btniPhone4s8.Size = New System.Drawing.Size(65, 23)
        Me.btniPhone4s8.TabIndex = 9
        Me.btniPhone4s8.Text = "Step8"
        Me.btniPhone4s8.UseVisualStyleBackColor = True
        '
        'btniPhone4s7
        '
        Me.btniPhone4s7.Location = New System.Drawing.Point(6, 376)
        Me.btniPhone4s7.Name = "btniPhone4s7"
        Me.btniPhone4s7.Size = New System.Drawing.Size(65, 23)
        Me.btniPhone4s7.TabIndex = 8
        Me.btniPhone4s7.Text = "Step7"
        Me.btniPhone4s7.UseVisualStyleBackColor = True
        '
        'btniPhone4s6
        '
        Me.btniPhone4s6.Location = New System.Drawing.Point(6, 319)
        Me.btniPhone4s6.Name = "btniPhone4s6"
        Me.btniPhone4s6.Size = New System.Drawing.Size(65, 23)
        Me.btniPhone4s6.TabIndex = 7
        Me.btniPhone4s6.Text = "Step6"
        Me.btniPhone4s6.UseVisualStyleBackColor = True
        '
        'btniPhone4s5
        '
        Me.btniPhone4s5.Location = New System.Drawing.Point(6, 264)
        Me.btniPhone4s5.Name = "btniPhone4s5"
        Me.btniPhone4s5.Size = New System.Drawing.Size(65, 23)
        Me.btniPhone4s5.TabIndex = 6
        Me.btniPhone4s5.Text = "Step5"
        Me.btniPhone4s5.UseVisualStyleBackColor = True
        '
        'btniPhone4s4
        '
        Me.btniPhone4s4.Location = New System.Drawing.Point(6, 207)
        Me.btniPhone4s4.Name = "btniPhone4s4"
        Me.btniPhone4s4.Size = New System.Drawing.Size(65, 23)
        Me.btniPhone4s4.TabIndex = 5
        Me.btniPhone4s4.Text = "Step4"
        Me.btniPhone4s4.UseVisualStyleBackColor = True
        '
        'btniPhone4s3
        '
        Me.btniPhone4s3.Location = New System.Drawing.Point(6, 150)
        Me.btniPhone4s3.Name = "btniPhone4s3"
        Me.btniPhone4s3.Size = New System.Drawing.Size(65, 23)
        Me.btniPhone4s3.TabIndex = 4
        Me.btniPhone4s3.Text = "Step3"
        Me.btniPhone4s3.UseVisualStyleBackColor = True
        '
        'btniPhone4s2
        '
        Me.btniPhone4s2.Location = New System.Drawing.Point(6, 92)
        Me.btniPhone4s2.Name = "btniPhone4s2"
        Me.btniPhone4s2.Size = New System.Drawing.Size(65, 23)
        Me.btniPhone4s2.TabIndex = 3
        Me.btniPhone4s2.Text = "Step2"
        Me.btniPhone4s2.UseVisualStyleBackColor = True
        '
        'btniPhone4s1
        '
        Me.btniPhone4s1.Location = New System.Drawing.Point(6, 37)
        Me.btniPhone4s1.Name = "btniPhone4s1"
        Me.btniPhone4s1.Size = New System.Drawing.Size(65, 23)
        Me.btniPhone4s1.TabIndex = 2
        Me.btniPhone4s1.Text = "Step1"
        Me.btniPhone4s1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(338, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(206, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "iPhone 4S Teardown"
        '
        'picMyImage
        '
        Me.picMyImage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picMyImage.Image = CType(resources.GetObject("picMyImage.Image"), System.Drawing.Image)
        Me.picMyImage.Location = New System.Drawing.Point(150, 30)
        Me.picMyImage.Name = "picMyImage"
        Me.picMyImage.Size = New System.Drawing.Size(564, 475)
        Me.picMyImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMyImage.TabIndex = 0
        Me.picMyImage.TabStop = False
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabPage7.Controls.Add(Me.btn3Gs14)
        Me.TabPage7.Controls.Add(Me.btn3Gs13)
        Me.TabPage7.Controls.Add(Me.btn3Gs12)
        Me.TabPage7.Controls.Add(Me.btn3Gs11)
        Me.TabPage7.Controls.Add(Me.btn3Gs10)
        Me.TabPage7.Controls.Add(Me.btn3Gs9)
        Me.TabPage7.Controls.Add(Me.btn3Gs8)
        Me.TabPage7.Controls.Add(Me.btn3Gs7)
        Me.TabPage7.Controls.Add(Me.btn3Gs6)
        Me.TabPage7.Controls.Add(Me.btn3Gs5)
        Me.TabPage7.Controls.Add(Me.btn3Gs4)
        Me.TabPage7.Controls.Add(Me.btn3Gs3)
        Me.TabPage7.Controls.Add(Me.btn3Gs2)
        Me.TabPage7.Controls.Add(Me.btn3Gs1)
        Me.TabPage7.Controls.Add(Me.Label2)
        Me.TabPage7.Controls.Add(Me.PictureBox3gs)
        Me.TabPage7.Location = New System.Drawing.Point(4, 24)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(724, 511)
        Me.TabPage7.TabIndex = 1
        Me.TabPage7.Text = "iPhone3Gs"
        '
        'btn3Gs14
        '
        Me.btn3Gs14.Location = New System.Drawing.Point(73, 463)
        Me.btn3Gs14.Name = "btn3Gs14"
        Me.btn3Gs14.Size = New System.Drawing.Size(61, 23)
        Me.btn3Gs14.TabIndex = 15
        Me.btn3Gs14.Text = "Step14"
        Me.btn3Gs14.UseVisualStyleBackColor = True
        '
        'btn3Gs13
        '
        Me.btn3Gs13.Location = New System.Drawing.Point(73, 398)
        Me.btn3Gs13.Name = "btn3Gs13"
        Me.btn3Gs13.Size = New System.Drawing.Size(61, 23)
        Me.btn3Gs13.TabIndex = 14
        Me.btn3Gs13.Text = "Step13"
        Me.btn3Gs13.UseVisualStyleBackColor = True
        '
        'btn3Gs12
        '
        Me.btn3Gs12.Location = New System.Drawing.Point(73, 322)
        Me.btn3Gs12.Name = "btn3Gs12"
        Me.btn3Gs12.Size = New System.Drawing.Size(61, 23)
        Me.btn3Gs12.TabIndex = 13
        Me.btn3Gs12.Text = "Step12"
        Me.btn3Gs12.UseVisualStyleBackColor = True
        '
        'btn3Gs11
        '
        Me.btn3Gs11.Location = New System.Drawing.Point(73, 257)
        Me.btn3Gs11.Name = "btn3Gs11"
        Me.btn3Gs11.Size = New System.Drawing.Size(61, 23)
        Me.btn3Gs11.TabIndex = 12
        Me.btn3Gs11.Text = "Step11"
        Me.btn3Gs11.UseVisualStyleBackColor = True
        '
        'btn3Gs10
        '
        Me.btn3Gs10.Location = New System.Drawing.Point(73, 182)
        Me.btn3Gs10.Name = "btn3Gs10"
        Me.btn3Gs10.Size = New System.Drawing.Size(61, 23)
        Me.btn3Gs10.TabIndex = 11
        Me.btn3Gs10.Text = "Step10"
        Me.btn3Gs10.UseVisualStyleBackColor = True
        '
        'btn3Gs9
        '
        Me.btn3Gs9.Location = New System.Drawing.Point(73, 104)
        Me.btn3Gs9.Name = "btn3Gs9"
        Me.btn3Gs9.Size = New System.Drawing.Size(61, 23)
        Me.btn3Gs9.TabIndex = 10
        Me.btn3Gs9.Text = "Step9"
        Me.btn3Gs9.UseVisualStyleBackColor = True
        '
        'btn3Gs8
        '
        Me.btn3Gs8.Location = New System.Drawing.Point(75, 30)
        Me.btn3Gs8.Name = "btn3Gs8"
        Me.btn3Gs8.Size = New System.Drawing.Size(61, 23)
        Me.btn3Gs8.TabIndex = 9
        Me.btn3Gs8.Text = "Step8"
        Me.btn3Gs8.UseVisualStyleBackColor = True
        '
        'btn3Gs7
        '
        Me.btn3Gs7.Location = New System.Drawing.Point(8, 463)
        Me.btn3Gs7.Name = "btn3Gs7"
        Me.btn3Gs7.Size = New System.Drawing.Size(61, 23)
        Me.btn3Gs7.TabIndex = 8
        Me.btn3Gs7.Text = "Step7"
        Me.btn3Gs7.UseVisualStyleBackColor = True
        '
        'btn3Gs6
        '
        Me.btn3Gs6.Location = New System.Drawing.Point(8, 398)
        Me.btn3Gs6.Name = "btn3Gs6"
        Me.btn3Gs6.Size = New System.Drawing.Size(61, 23)
        Me.btn3Gs6.TabIndex = 7
        Me.btn3Gs6.Text = "Step6"
        Me.btn3Gs6.UseVisualStyleBackColor = True
        '
        'btn3Gs5
        '
        Me.btn3Gs5.Location = New System.Drawing.Point(8, 322)
        Me.btn3Gs5.Name = "btn3Gs5"
        Me.btn3Gs5.Size = New System.Drawing.Size(61, 23)
        Me.btn3Gs5.TabIndex = 6
        Me.btn3Gs5.Text = "Step5"
        Me.btn3Gs5.UseVisualStyleBackColor = True
        '
        'btn3Gs4
        '
        Me.btn3Gs4.Location = New System.Drawing.Point(8, 257)
        Me.btn3Gs4.Name = "btn3Gs4"
        Me.btn3Gs4.Size = New System.Drawing.Size(61, 23)
        Me.btn3Gs4.TabIndex = 5
        Me.btn3Gs4.Text = "Step4"
        Me.btn3Gs4.UseVisualStyleBackColor = True
        '
        'btn3Gs3
        '
        Me.btn3Gs3.Location = New System.Drawing.Point(8, 182)
        Me.btn3Gs3.Name = "btn3Gs3"
        Me.btn3Gs3.Size = New System.Drawing.Size(61, 23)
        Me.btn3Gs3.TabIndex = 4
        Me.btn3Gs3.Text = "Step3"
        Me.btn3Gs3.UseVisualStyleBackColor = True
        '
        'btn3Gs2
        '
        Me.btn3Gs2.Location = New System.Drawing.Point(8, 104)
        Me.btn3Gs2.Name = "btn3Gs2"
        Me.btn3Gs2.Size = New System.Drawing.Size(61, 23)
        Me.btn3Gs2.TabIndex = 3
        Me.btn3Gs2.Text = "Step2"
        Me.btn3Gs2.UseVisualStyleBackColor = True
        '
        'btn3Gs1
        '
        Me.btn3Gs1.Location = New System.Drawing.Point(8, 30)
        Me.btn3Gs1.Name = "btn3Gs1"
        Me.btn3Gs1.Size = New System.Drawing.Size(61, 23)
        Me.btn3Gs1.TabIndex = 2
        Me.btn3Gs1.Text = "Step1"
        Me.btn3Gs1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(319, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(218, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "iPhone 3Gs Teardown"
        '
        'PictureBox3gs
        '
        Me.PictureBox3gs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox3gs.Image = CType(resources.GetObject("PictureBox3gs.Image"), System.Drawing.Image)
        Me.PictureBox3gs.Location = New System.Drawing.Point(149, 30)
        Me.PictureBox3gs.Name = "PictureBox3gs"
        Me.PictureBox3gs.Size = New System.Drawing.Size(565, 475)
        Me.PictureBox3gs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3gs.TabIndex = 0
        Me.PictureBox3gs.TabStop = False
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabPage8.Controls.Add(Me.Button23)
        Me.TabPage8.Controls.Add(Me.Button22)
        Me.TabPage8.Controls.Add(Me.Button21)
        Me.TabPage8.Controls.Add(Me.Button20)
        Me.TabPage8.Controls.Add(Me.Button19)
        Me.TabPage8.Controls.Add(Me.Button18)
        Me.TabPage8.Controls.Add(Me.Button17)
        Me.TabPage8.Controls.Add(Me.Button16)
        Me.TabPage8.Controls.Add(Me.Button15)
        Me.TabPage8.Controls.Add(Me.Button14)
        Me.TabPage8.Controls.Add(Me.Button13)
        Me.TabPage8.Controls.Add(Me.Button12)
        Me.TabPage8.Controls.Add(Me.Button11)
        Me.TabPage8.Controls.Add(Me.Button10)
        Me.TabPage8.Controls.Add(Me.Button9)
        Me.TabPage8.Controls.Add(Me.Button8)
        Me.TabPage8.Controls.Add(Me.Button7)
        Me.TabPage8.Controls.Add(Me.Button6)
        Me.TabPage8.Controls.Add(Me.Button5)
        Me.TabPage8.Controls.Add(Me.Button4)
        Me.TabPage8.Controls.Add(Me.Button3)
        Me.TabPage8.Controls.Add(Me.Button2)
        Me.TabPage8.Controls.Add(Me.Button1)
        Me.TabPage8.Controls.Add(Me.Label3)
        Me.TabPage8.Controls.Add(Me.PictureBox2)
        Me.TabPage8.Location = New System.Drawing.Point(4, 24)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(724, 511)
        Me.TabPage8.TabIndex = 2
        Me.TabPage8.Text = "iPhone3G"
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(40, 483)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(75, 23)
        Me.Button23.TabIndex = 24
        Me.Button23.Text = "Step23"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(87, 451)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(75, 23)
        Me.Button22.TabIndex = 23
        Me.Button22.Text = "Step22"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(86, 410)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(75, 23)
        Me.Button21.TabIndex = 22
        Me.Button21.Text = "Step21"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(86, 366)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(75, 23)
        Me.Button20.TabIndex = 21
        Me.Button20.Text = "Step20"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(86, 322)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(75, 23)
        Me.Button19.TabIndex = 20
        Me.Button19.Text = "Step19"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(86, 276)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(75, 23)
        Me.Button18.TabIndex = 19
        Me.Button18.Text = "Step18"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(87, 233)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(75, 23)
        Me.Button17.TabIndex = 18
        Me.Button17.Text = "Step17"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(86, 191)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(75, 23)
        Me.Button16.TabIndex = 17
        Me.Button16.Text = "Step16"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(86, 148)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(75, 23)
        Me.Button15.TabIndex = 16
        Me.Button15.Text = "Step15"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(86, 107)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(75, 23)
        Me.Button14.TabIndex = 15
        Me.Button14.Text = "Step14"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(86, 66)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(75, 23)
        Me.Button13.TabIndex = 14
        Me.Button13.Text = "Step13"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(86, 26)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(75, 23)
        Me.Button12.TabIndex = 13
        Me.Button12.Text = "Step12"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(6, 451)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 23)
        Me.Button11.TabIndex = 12
        Me.Button11.Text = "Step11"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(6, 410)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 11
        Me.Button10.Text = "Step10"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(6, 366)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 10
        Me.Button9.Text = "Step9"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(6, 322)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 9
        Me.Button8.Text = "Step8"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(6, 276)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 8
        Me.Button7.Text = "Step7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(6, 233)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "Step6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(6, 191)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "Step5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(6, 148)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "Step4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(6, 107)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Step3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(6, 66)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Step2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(6, 26)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Step1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(352, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(208, 24)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "iPhone 3G Teardown"
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(167, 30)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(547, 471)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabPage9.Controls.Add(Me.Button43)
        Me.TabPage9.Controls.Add(Me.Button42)
        Me.TabPage9.Controls.Add(Me.Button41)
        Me.TabPage9.Controls.Add(Me.Button40)
        Me.TabPage9.Controls.Add(Me.Button39)
        Me.TabPage9.Controls.Add(Me.Button38)
        Me.TabPage9.Controls.Add(Me.Button37)
        Me.TabPage9.Controls.Add(Me.Button36)
        Me.TabPage9.Controls.Add(Me.Button35)
        Me.TabPage9.Controls.Add(Me.Button34)
        Me.TabPage9.Controls.Add(Me.Button33)
        Me.TabPage9.Controls.Add(Me.Button32)
        Me.TabPage9.Controls.Add(Me.Button31)
        Me.TabPage9.Controls.Add(Me.Button30)
        Me.TabPage9.Controls.Add(Me.Button29)
        Me.TabPage9.Controls.Add(Me.Button28)
        Me.TabPage9.Controls.Add(Me.Button27)
        Me.TabPage9.Controls.Add(Me.Button26)
        Me.TabPage9.Controls.Add(Me.Button25)
        Me.TabPage9.Controls.Add(Me.Button24)
        Me.TabPage9.Controls.Add(Me.Label4)
        Me.TabPage9.Controls.Add(Me.PictureBox3)
        Me.TabPage9.Location = New System.Drawing.Point(4, 24)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(724, 511)
        Me.TabPage9.TabIndex = 3
        Me.TabPage9.Text = "iPhone2G"
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(87, 478)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(75, 23)
        Me.Button43.TabIndex = 21
        Me.Button43.Text = "Step20"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(86, 429)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(75, 23)
        Me.Button42.TabIndex = 20
        Me.Button42.Text = "Step19"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(86, 374)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(75, 23)
        Me.Button41.TabIndex = 19
        Me.Button41.Text = "Step18"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(86, 319)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(75, 23)
        Me.Button40.TabIndex = 18
        Me.Button40.Text = "Step17"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(86, 268)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(75, 23)
        Me.Button39.TabIndex = 17
        Me.Button39.Text = "Step16"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(86, 216)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(75, 23)
        Me.Button38.TabIndex = 16
        Me.Button38.Text = "Step15"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(86, 170)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(75, 23)
        Me.Button37.TabIndex = 15
        Me.Button37.Text = "Step14"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(86, 123)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(75, 23)
        Me.Button36.TabIndex = 14
        Me.Button36.Text = "Step13"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(87, 78)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(75, 23)
        Me.Button35.TabIndex = 13
        Me.Button35.Text = "Step12"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(86, 30)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(75, 23)
        Me.Button34.TabIndex = 12
        Me.Button34.Text = "Step11"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(6, 478)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(75, 23)
        Me.Button33.TabIndex = 11
        Me.Button33.Text = "Step10"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(6, 429)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(75, 23)
        Me.Button32.TabIndex = 10
        Me.Button32.Text = "Step9"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(6, 374)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(75, 23)
        Me.Button31.TabIndex = 9
        Me.Button31.Text = "Step8"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(6, 319)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(75, 23)
        Me.Button30.TabIndex = 8
        Me.Button30.Text = "Step7"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(6, 268)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(75, 23)
        Me.Button29.TabIndex = 7
        Me.Button29.Text = "Step6"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(6, 216)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(75, 23)
        Me.Button28.TabIndex = 6
        Me.Button28.Text = "Step5"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(6, 170)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(75, 23)
        Me.Button27.TabIndex = 5
        Me.Button27.Text = "Step4"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(6, 123)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(75, 23)
        Me.Button26.TabIndex = 4
        Me.Button26.Text = "Step3"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(6, 78)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(75, 23)
        Me.Button25.TabIndex = 3
        Me.Button25.Text = "Step2"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(6, 30)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(75, 23)
        Me.Button24.TabIndex = 2
        Me.Button24.Text = "Step1"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(321, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(208, 24)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "iPhone 2G Teardown"
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(167, 30)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(551, 475)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Black
        Me.TabPage4.Controls.Add(Me.TabControl4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(724, 536)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "iPod Touch"
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage10)
        Me.TabControl4.Controls.Add(Me.TabPage11)
        Me.TabControl4.Controls.Add(Me.TabPage12)
        Me.TabControl4.Controls.Add(Me.TabPage13)
        Me.TabControl4.Location = New System.Drawing.Point(-8, 0)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(732, 539)
        Me.TabControl4.TabIndex = 0
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabPage10.Controls.Add(Me.Button117)
        Me.TabPage10.Controls.Add(Me.Button116)
        Me.TabPage10.Controls.Add(Me.Button115)
        Me.TabPage10.Controls.Add(Me.Button114)
        Me.TabPage10.Controls.Add(Me.Button113)
        Me.TabPage10.Controls.Add(Me.Button112)
        Me.TabPage10.Controls.Add(Me.Button111)
        Me.TabPage10.Controls.Add(Me.Button110)
        Me.TabPage10.Controls.Add(Me.Button109)
        Me.TabPage10.Controls.Add(Me.Button108)
        Me.TabPage10.Controls.Add(Me.Button107)
        Me.TabPage10.Controls.Add(Me.Button106)
        Me.TabPage10.Controls.Add(Me.Button105)
        Me.TabPage10.Controls.Add(Me.Button104)
        Me.TabPage10.Controls.Add(Me.Button103)
        Me.TabPage10.Controls.Add(Me.Button102)
        Me.TabPage10.Controls.Add(Me.Button101)
        Me.TabPage10.Controls.Add(Me.Button100)
        Me.TabPage10.Controls.Add(Me.Button99)
        Me.TabPage10.Controls.Add(Me.Button98)
        Me.TabPage10.Controls.Add(Me.Button97)
        Me.TabPage10.Controls.Add(Me.Button96)
        Me.TabPage10.Controls.Add(Me.Button95)
        Me.TabPage10.Controls.Add(Me.Label8)
        Me.TabPage10.Controls.Add(Me.PictureBox4)
        Me.TabPage10.Location = New System.Drawing.Point(4, 24)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(724, 511)
        Me.TabPage10.TabIndex = 0
        Me.TabPage10.Text = "iPod Touch 4G"
        '
        'Button117
        '
        Me.Button117.Location = New System.Drawing.Point(10, 459)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(65, 23)
        Me.Button117.TabIndex = 24
        Me.Button117.Text = "Step11"
        Me.Button117.UseVisualStyleBackColor = True
        '
        'Button116
        '
        Me.Button116.Location = New System.Drawing.Point(10, 417)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(65, 23)
        Me.Button116.TabIndex = 23
        Me.Button116.Text = "Step10"
        Me.Button116.UseVisualStyleBackColor = True
        '
        'Button115
        '
        Me.Button115.Location = New System.Drawing.Point(10, 388)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(65, 23)
        Me.Button115.TabIndex = 22
        Me.Button115.Text = "Step9"
        Me.Button115.UseVisualStyleBackColor = True
        '
        'Button114
        '
        Me.Button114.Location = New System.Drawing.Point(10, 344)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(65, 23)
        Me.Button114.TabIndex = 21
        Me.Button114.Text = "Step8"
        Me.Button114.UseVisualStyleBackColor = True
        '
        'Button113
        '
        Me.Button113.Location = New System.Drawing.Point(10, 301)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(65, 23)
        Me.Button113.TabIndex = 20
        Me.Button113.Text = "Step7"
        Me.Button113.UseVisualStyleBackColor = True
        '
        'Button112
        '
        Me.Button112.Location = New System.Drawing.Point(10, 259)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(65, 23)
        Me.Button112.TabIndex = 19
        Me.Button112.Text = "Step6"
        Me.Button112.UseVisualStyleBackColor = True
        '
        'Button111
        '
        Me.Button111.Location = New System.Drawing.Point(10, 219)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(65, 23)
        Me.Button111.TabIndex = 18
        Me.Button111.Text = "Step5"
        Me.Button111.UseVisualStyleBackColor = True
        '
        'Button110
        '
        Me.Button110.Location = New System.Drawing.Point(81, 459)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(65, 23)
        Me.Button110.TabIndex = 17
        Me.Button110.Text = "Step22"
        Me.Button110.UseVisualStyleBackColor = True
        '
        'Button109
        '
        Me.Button109.Location = New System.Drawing.Point(81, 417)
        Me.Button109.Name = "Button109"
        Me.Button109.Size = New System.Drawing.Size(65, 23)
        Me.Button109.TabIndex = 16
        Me.Button109.Text = "Step21"
        Me.Button109.UseVisualStyleBackColor = True
        '
        'Button108
        '
        Me.Button108.Location = New System.Drawing.Point(81, 388)
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(65, 23)
        Me.Button108.TabIndex = 15
        Me.Button108.Text = "Step20"
        Me.Button108.UseVisualStyleBackColor = True
        '
        'Button107
        '
        Me.Button107.Location = New System.Drawing.Point(81, 344)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(65, 23)
        Me.Button107.TabIndex = 14
        Me.Button107.Text = "Step19"
        Me.Button107.UseVisualStyleBackColor = True
        '
        'Button106
        '
        Me.Button106.Location = New System.Drawing.Point(81, 301)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(65, 23)
        Me.Button106.TabIndex = 13
        Me.Button106.Text = "Step18"
        Me.Button106.UseVisualStyleBackColor = True
        '
        'Button105
        '
        Me.Button105.Location = New System.Drawing.Point(81, 259)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(65, 23)
        Me.Button105.TabIndex = 12
        Me.Button105.Text = "Step17"
        Me.Button105.UseVisualStyleBackColor = True
        '
        'Button104
        '
        Me.Button104.Location = New System.Drawing.Point(81, 219)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(65, 23)
        Me.Button104.TabIndex = 11
        Me.Button104.Text = "Step16"
        Me.Button104.UseVisualStyleBackColor = True
        '
        'Button103
        '
        Me.Button103.Location = New System.Drawing.Point(81, 173)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(65, 23)
        Me.Button103.TabIndex = 10
        Me.Button103.Text = "Step15"
        Me.Button103.UseVisualStyleBackColor = True
        '
        'Button102
        '
        Me.Button102.Location = New System.Drawing.Point(10, 173)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(65, 23)
        Me.Button102.TabIndex = 9
        Me.Button102.Text = "Step4"
        Me.Button102.UseVisualStyleBackColor = True
        '
        'Button101
        '
        Me.Button101.Location = New System.Drawing.Point(10, 130)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(65, 23)
        Me.Button101.TabIndex = 8
        Me.Button101.Text = "Step3"
        Me.Button101.UseVisualStyleBackColor = True
        '
        'Button100
        '
        Me.Button100.Location = New System.Drawing.Point(81, 130)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(65, 23)
        Me.Button100.TabIndex = 7
        Me.Button100.Text = "Step14"
        Me.Button100.UseVisualStyleBackColor = True
        '
        'Button99
        '
        Me.Button99.Location = New System.Drawing.Point(10, 89)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(65, 23)
        Me.Button99.TabIndex = 6
        Me.Button99.Text = "Step2"
        Me.Button99.UseVisualStyleBackColor = True
        '
        'Button98
        '
        Me.Button98.Location = New System.Drawing.Point(81, 89)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(65, 23)
        Me.Button98.TabIndex = 5
        Me.Button98.Text = "Step13"
        Me.Button98.UseVisualStyleBackColor = True
        '
        'Button97
        '
        Me.Button97.Location = New System.Drawing.Point(10, 51)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(65, 23)
        Me.Button97.TabIndex = 4
        Me.Button97.Text = "Step1"
        Me.Button97.UseVisualStyleBackColor = True
        '
        'Button96
        '
        Me.Button96.Location = New System.Drawing.Point(81, 51)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(65, 23)
        Me.Button96.TabIndex = 3
        Me.Button96.Text = "Step12"
        Me.Button96.UseVisualStyleBackColor = True
        '
        'Button95
        '
        Me.Button95.Location = New System.Drawing.Point(40, 488)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(75, 23)
        Me.Button95.TabIndex = 2
        Me.Button95.Text = "Step23"
        Me.Button95.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Lime
        Me.Label8.Location = New System.Drawing.Point(325, 15)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(237, 24)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "iPod Touch 4 TearDown"
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(156, 51)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(562, 450)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabPage11.Controls.Add(Me.Button132)
        Me.TabPage11.Controls.Add(Me.Button131)
        Me.TabPage11.Controls.Add(Me.Button130)
        Me.TabPage11.Controls.Add(Me.Button129)
        Me.TabPage11.Controls.Add(Me.Button128)
        Me.TabPage11.Controls.Add(Me.Button127)
        Me.TabPage11.Controls.Add(Me.Button126)
        Me.TabPage11.Controls.Add(Me.Button125)
        Me.TabPage11.Controls.Add(Me.Button124)
        Me.TabPage11.Controls.Add(Me.Button123)
        Me.TabPage11.Controls.Add(Me.Button122)
        Me.TabPage11.Controls.Add(Me.Button121)
        Me.TabPage11.Controls.Add(Me.Button120)
        Me.TabPage11.Controls.Add(Me.Button119)
        Me.TabPage11.Controls.Add(Me.Button118)
        Me.TabPage11.Controls.Add(Me.Label9)
        Me.TabPage11.Controls.Add(Me.PictureBox5)
        Me.TabPage11.Location = New System.Drawing.Point(4, 24)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(724, 511)
        Me.TabPage11.TabIndex = 1
        Me.TabPage11.Text = "iPod Touch 3G"
        '
        'Button132
        '
        Me.Button132.Location = New System.Drawing.Point(10, 419)
        Me.Button132.Name = "Button132"
        Me.Button132.Size = New System.Drawing.Size(65, 23)
        Me.Button132.TabIndex = 16
        Me.Button132.Text = "Step7"
        Me.Button132.UseVisualStyleBackColor = True
        '
        'Button131
        '
        Me.Button131.Location = New System.Drawing.Point(10, 356)
        Me.Button131.Name = "Button131"
        Me.Button131.Size = New System.Drawing.Size(65, 23)
        Me.Button131.TabIndex = 15
        Me.Button131.Text = "Step6"
        Me.Button131.UseVisualStyleBackColor = True
        '
        'Button130
        '
        Me.Button130.Location = New System.Drawing.Point(10, 286)
        Me.Button130.Name = "Button130"
        Me.Button130.Size = New System.Drawing.Size(65, 23)
        Me.Button130.TabIndex = 14
        Me.Button130.Text = "Step5"
        Me.Button130.UseVisualStyleBackColor = True
        '
        'Button129
        '
        Me.Button129.Location = New System.Drawing.Point(10, 219)
        Me.Button129.Name = "Button129"
        Me.Button129.Size = New System.Drawing.Size(65, 23)
        Me.Button129.TabIndex = 13
        Me.Button129.Text = "Step4"
        Me.Button129.UseVisualStyleBackColor = True
        '
        'Button128
        '
        Me.Button128.Location = New System.Drawing.Point(10, 154)
        Me.Button128.Name = "Button128"
        Me.Button128.Size = New System.Drawing.Size(65, 23)
        Me.Button128.TabIndex = 12
        Me.Button128.Text = "Step3"
        Me.Button128.UseVisualStyleBackColor = True
        '
        'Button127
        '
        Me.Button127.Location = New System.Drawing.Point(10, 94)
        Me.Button127.Name = "Button127"
        Me.Button127.Size = New System.Drawing.Size(65, 23)
        Me.Button127.TabIndex = 11
        Me.Button127.Text = "Step2"
        Me.Button127.UseVisualStyleBackColor = True
        '
        'Button126
        '
        Me.Button126.Location = New System.Drawing.Point(10, 38)
        Me.Button126.Name = "Button126"
        Me.Button126.Size = New System.Drawing.Size(65, 23)
        Me.Button126.TabIndex = 10
        Me.Button126.Text = "Step1"
        Me.Button126.UseVisualStyleBackColor = True
        '
        'Button125
        '
        Me.Button125.Location = New System.Drawing.Point(81, 419)
        Me.Button125.Name = "Button125"
        Me.Button125.Size = New System.Drawing.Size(65, 23)
        Me.Button125.TabIndex = 9
        Me.Button125.Text = "Step14"
        Me.Button125.UseVisualStyleBackColor = True
        '
        'Button124
        '
        Me.Button124.Location = New System.Drawing.Point(81, 356)
        Me.Button124.Name = "Button124"
        Me.Button124.Size = New System.Drawing.Size(65, 23)
        Me.Button124.TabIndex = 8
        Me.Button124.Text = "Step13"
        Me.Button124.UseVisualStyleBackColor = True
        '
        'Button123
        '
        Me.Button123.Location = New System.Drawing.Point(81, 286)
        Me.Button123.Name = "Button123"
        Me.Button123.Size = New System.Drawing.Size(65, 23)
        Me.Button123.TabIndex = 7
        Me.Button123.Text = "Step12"
        Me.Button123.UseVisualStyleBackColor = True
        '
        'Button122
        '
        Me.Button122.Location = New System.Drawing.Point(81, 219)
        Me.Button122.Name = "Button122"
        Me.Button122.Size = New System.Drawing.Size(65, 23)
        Me.Button122.TabIndex = 6
        Me.Button122.Text = "Step11"
        Me.Button122.UseVisualStyleBackColor = True
        '
        'Button121
        '
        Me.Button121.Location = New System.Drawing.Point(81, 154)
        Me.Button121.Name = "Button121"
        Me.Button121.Size = New System.Drawing.Size(65, 23)
        Me.Button121.TabIndex = 5
        Me.Button121.Text = "Step10"
        Me.Button121.UseVisualStyleBackColor = True
        '
        'Button120
        '
        Me.Button120.Location = New System.Drawing.Point(81, 94)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(65, 23)
        Me.Button120.TabIndex = 4
        Me.Button120.Text = "Step9"
        Me.Button120.UseVisualStyleBackColor = True
        '
        'Button119
        '
        Me.Button119.Location = New System.Drawing.Point(81, 38)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(65, 23)
        Me.Button119.TabIndex = 3
        Me.Button119.Text = "Step8"
        Me.Button119.UseVisualStyleBackColor = True
        '
        'Button118
        '
        Me.Button118.Location = New System.Drawing.Point(42, 468)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(75, 23)
        Me.Button118.TabIndex = 2
        Me.Button118.Text = "Step15"
        Me.Button118.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Lime
        Me.Label9.Location = New System.Drawing.Point(317, 3)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(252, 24)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "iPod Touch 3G TearDown"
        '
        'PictureBox5
        '
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(152, 38)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(566, 467)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 0
        Me.PictureBox5.TabStop = False
        '
        'TabPage12
        '
        Me.TabPage12.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabPage12.Controls.Add(Me.Label12)
        Me.TabPage12.Controls.Add(Me.Button148)
        Me.TabPage12.Controls.Add(Me.Button147)
        Me.TabPage12.Controls.Add(Me.Button146)
        Me.TabPage12.Controls.Add(Me.Button145)
        Me.TabPage12.Controls.Add(Me.Button144)
        Me.TabPage12.Controls.Add(Me.Button143)
        Me.TabPage12.Controls.Add(Me.Button142)
        Me.TabPage12.Controls.Add(Me.Button141)
        Me.TabPage12.Controls.Add(Me.Button140)
        Me.TabPage12.Controls.Add(Me.Button139)
        Me.TabPage12.Controls.Add(Me.Button138)
        Me.TabPage12.Controls.Add(Me.Button137)
        Me.TabPage12.Controls.Add(Me.Button136)
        Me.TabPage12.Controls.Add(Me.Button135)
        Me.TabPage12.Controls.Add(Me.Button134)
        Me.TabPage12.Controls.Add(Me.Button133)
        Me.TabPage12.Controls.Add(Me.PictureBox6)
        Me.TabPage12.Location = New System.Drawing.Point(4, 24)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(724, 511)
        Me.TabPage12.TabIndex = 2
        Me.TabPage12.Text = "iPod Touch 2G"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Lime
        Me.Label12.Location = New System.Drawing.Point(324, 3)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(252, 24)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "iPod Touch 2G TearDown"
        '
        'Button148
        '
        Me.Button148.Location = New System.Drawing.Point(10, 467)
        Me.Button148.Name = "Button148"
        Me.Button148.Size = New System.Drawing.Size(67, 23)
        Me.Button148.TabIndex = 16
        Me.Button148.Text = "Step8"
        Me.Button148.UseVisualStyleBackColor = True
        '
        'Button147
        '
        Me.Button147.Location = New System.Drawing.Point(10, 415)
        Me.Button147.Name = "Button147"
        Me.Button147.Size = New System.Drawing.Size(67, 23)
        Me.Button147.TabIndex = 15
        Me.Button147.Text = "Step7"
        Me.Button147.UseVisualStyleBackColor = True
        '
        'Button146
        '
        Me.Button146.Location = New System.Drawing.Point(10, 362)
        Me.Button146.Name = "Button146"
        Me.Button146.Size = New System.Drawing.Size(67, 23)
        Me.Button146.TabIndex = 14
        Me.Button146.Text = "Step6"
        Me.Button146.UseVisualStyleBackColor = True
        '
        'Button145
        '
        Me.Button145.Location = New System.Drawing.Point(7, 305)
        Me.Button145.Name = "Button145"
        Me.Button145.Size = New System.Drawing.Size(67, 23)
        Me.Button145.TabIndex = 13
        Me.Button145.Text = "Step5"
        Me.Button145.UseVisualStyleBackColor = True
        '
        'Button144
        '
        Me.Button144.Location = New System.Drawing.Point(10, 248)
        Me.Button144.Name = "Button144"
        Me.Button144.Size = New System.Drawing.Size(67, 23)
        Me.Button144.TabIndex = 12
        Me.Button144.Text = "Step4"
        Me.Button144.UseVisualStyleBackColor = True
        '
        'Button143
        '
        Me.Button143.Location = New System.Drawing.Point(10, 181)
        Me.Button143.Name = "Button143"
        Me.Button143.Size = New System.Drawing.Size(67, 23)
        Me.Button143.TabIndex = 11
        Me.Button143.Text = "Step3"
        Me.Button143.UseVisualStyleBackColor = True
        '
        'Button142
        '
        Me.Button142.Location = New System.Drawing.Point(10, 112)
        Me.Button142.Name = "Button142"
        Me.Button142.Size = New System.Drawing.Size(67, 23)
        Me.Button142.TabIndex = 10
        Me.Button142.Text = "Step2"
        Me.Button142.UseVisualStyleBackColor = True
        '
        'Button141
        '
        Me.Button141.Location = New System.Drawing.Point(10, 49)
        Me.Button141.Name = "Button141"
        Me.Button141.Size = New System.Drawing.Size(65, 23)
        Me.Button141.TabIndex = 9
        Me.Button141.Text = "Step1"
        Me.Button141.UseVisualStyleBackColor = True
        '
        'Button140
        '
        Me.Button140.Location = New System.Drawing.Point(81, 467)
        Me.Button140.Name = "Button140"
        Me.Button140.Size = New System.Drawing.Size(63, 23)
        Me.Button140.TabIndex = 8
        Me.Button140.Text = "Step16"
        Me.Button140.UseVisualStyleBackColor = True
        '
        'Button139
        '
        Me.Button139.Location = New System.Drawing.Point(79, 415)
        Me.Button139.Name = "Button139"
        Me.Button139.Size = New System.Drawing.Size(63, 23)
        Me.Button139.TabIndex = 7
        Me.Button139.Text = "Step15"
        Me.Button139.UseVisualStyleBackColor = True
        '
        'Button138
        '
        Me.Button138.Location = New System.Drawing.Point(80, 362)
        Me.Button138.Name = "Button138"
        Me.Button138.Size = New System.Drawing.Size(63, 23)
        Me.Button138.TabIndex = 6
        Me.Button138.Text = "Step14"
        Me.Button138.UseVisualStyleBackColor = True
        '
        'Button137
        '
        Me.Button137.Location = New System.Drawing.Point(80, 305)
        Me.Button137.Name = "Button137"
        Me.Button137.Size = New System.Drawing.Size(63, 23)
        Me.Button137.TabIndex = 5
        Me.Button137.Text = "Step13"
        Me.Button137.UseVisualStyleBackColor = True
        '
        'Button136
        '
        Me.Button136.Location = New System.Drawing.Point(79, 248)
        Me.Button136.Name = "Button136"
        Me.Button136.Size = New System.Drawing.Size(63, 23)
        Me.Button136.TabIndex = 4
        Me.Button136.Text = "Step12"
        Me.Button136.UseVisualStyleBackColor = True
        '
        'Button135
        '
        Me.Button135.Location = New System.Drawing.Point(83, 181)
        Me.Button135.Name = "Button135"
        Me.Button135.Size = New System.Drawing.Size(63, 23)
        Me.Button135.TabIndex = 3
        Me.Button135.Text = "Step11"
        Me.Button135.UseVisualStyleBackColor = True
        '
        'Button134
        '
        Me.Button134.Location = New System.Drawing.Point(79, 112)
        Me.Button134.Name = "Button134"
        Me.Button134.Size = New System.Drawing.Size(63, 23)
        Me.Button134.TabIndex = 2
        Me.Button134.Text = "Step10"
        Me.Button134.UseVisualStyleBackColor = True
        '
        'Button133
        '
        Me.Button133.Location = New System.Drawing.Point(79, 49)
        Me.Button133.Name = "Button133"
        Me.Button133.Size = New System.Drawing.Size(63, 23)
        Me.Button133.TabIndex = 1
        Me.Button133.Text = "Step9"
        Me.Button133.UseVisualStyleBackColor = True
        '
        'PictureBox6
        '
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(160, 36)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(558, 469)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 0
        Me.PictureBox6.TabStop = False
        '
        'TabPage13
        '
        Me.TabPage13.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabPage13.Controls.Add(Me.Label13)
        Me.TabPage13.Controls.Add(Me.Button162)
        Me.TabPage13.Controls.Add(Me.Button161)
        Me.TabPage13.Controls.Add(Me.Button160)
        Me.TabPage13.Controls.Add(Me.Button159)
        Me.TabPage13.Controls.Add(Me.Button158)
        Me.TabPage13.Controls.Add(Me.Button157)
        Me.TabPage13.Controls.Add(Me.Button156)
        Me.TabPage13.Controls.Add(Me.Button155)
        Me.TabPage13.Controls.Add(Me.Button154)
        Me.TabPage13.Controls.Add(Me.Button153)
        Me.TabPage13.Controls.Add(Me.Button152)
        Me.TabPage13.Controls.Add(Me.Button151)
        Me.TabPage13.Controls.Add(Me.Button150)
        Me.TabPage13.Controls.Add(Me.Button149)
        Me.TabPage13.Controls.Add(Me.PictureBox7)
        Me.TabPage13.Location = New System.Drawing.Point(4, 24)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(724, 511)
        Me.TabPage13.TabIndex = 3
        Me.TabPage13.Text = "iPod Touch 1G"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Lime
        Me.Label13.Location = New System.Drawing.Point(313, 3)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(252, 24)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "iPod Touch 1G TearDown"
        '
        'Button162
        '
        Me.Button162.Location = New System.Drawing.Point(10, 459)
        Me.Button162.Name = "Button162"
        Me.Button162.Size = New System.Drawing.Size(61, 23)
        Me.Button162.TabIndex = 14
        Me.Button162.Text = "Step7"
        Me.Button162.UseVisualStyleBackColor = True
        '
        'Button161
        '
        Me.Button161.Location = New System.Drawing.Point(10, 389)
        Me.Button161.Name = "Button161"
        Me.Button161.Size = New System.Drawing.Size(61, 23)
        Me.Button161.TabIndex = 13
        Me.Button161.Text = "Step6"
        Me.Button161.UseVisualStyleBackColor = True
        '
        'Button160
        '
        Me.Button160.Location = New System.Drawing.Point(10, 324)
        Me.Button160.Name = "Button160"
        Me.Button160.Size = New System.Drawing.Size(61, 23)
        Me.Button160.TabIndex = 12
        Me.Button160.Text = "Step5"
        Me.Button160.UseVisualStyleBackColor = True
        '
        'Button159
        '
        Me.Button159.Location = New System.Drawing.Point(10, 252)
        Me.Button159.Name = "Button159"
        Me.Button159.Size = New System.Drawing.Size(61, 23)
        Me.Button159.TabIndex = 11
        Me.Button159.Text = "Step4"
        Me.Button159.UseVisualStyleBackColor = True
        '
        'Button158
        '
        Me.Button158.Location = New System.Drawing.Point(10, 186)
        Me.Button158.Name = "Button158"
        Me.Button158.Size = New System.Drawing.Size(61, 23)
        Me.Button158.TabIndex = 10
        Me.Button158.Text = "Step3"
        Me.Button158.UseVisualStyleBackColor = True
        '
        'Button157
        '
        Me.Button157.Location = New System.Drawing.Point(10, 122)
        Me.Button157.Name = "Button157"
        Me.Button157.Size = New System.Drawing.Size(61, 23)
        Me.Button157.TabIndex = 9
        Me.Button157.Text = "Step2"
        Me.Button157.UseVisualStyleBackColor = True
        '
        'Button156
        '
        Me.Button156.Location = New System.Drawing.Point(10, 69)
        Me.Button156.Name = "Button156"
        Me.Button156.Size = New System.Drawing.Size(61, 23)
        Me.Button156.TabIndex = 8
        Me.Button156.Text = "Step1"
        Me.Button156.UseVisualStyleBackColor = True
        '
        'Button155
        '
        Me.Button155.Location = New System.Drawing.Point(91, 459)
        Me.Button155.Name = "Button155"
        Me.Button155.Size = New System.Drawing.Size(63, 23)
        Me.Button155.TabIndex = 7
        Me.Button155.Text = "Step14"
        Me.Button155.UseVisualStyleBackColor = True
        '
        'Button154
        '
        Me.Button154.Location = New System.Drawing.Point(91, 389)
        Me.Button154.Name = "Button154"
        Me.Button154.Size = New System.Drawing.Size(63, 23)
        Me.Button154.TabIndex = 6
        Me.Button154.Text = "Step13"
        Me.Button154.UseVisualStyleBackColor = True
        '
        'Button153
        '
        Me.Button153.Location = New System.Drawing.Point(91, 324)
        Me.Button153.Name = "Button153"
        Me.Button153.Size = New System.Drawing.Size(63, 23)
        Me.Button153.TabIndex = 5
        Me.Button153.Text = "Step12"
        Me.Button153.UseVisualStyleBackColor = True
        '
        'Button152
        '
        Me.Button152.Location = New System.Drawing.Point(91, 252)
        Me.Button152.Name = "Button152"
        Me.Button152.Size = New System.Drawing.Size(63, 23)
        Me.Button152.TabIndex = 4
        Me.Button152.Text = "Step11"
        Me.Button152.UseVisualStyleBackColor = True
        '
        'Button151
        '
        Me.Button151.Location = New System.Drawing.Point(91, 186)
        Me.Button151.Name = "Button151"
        Me.Button151.Size = New System.Drawing.Size(63, 23)
        Me.Button151.TabIndex = 3
        Me.Button151.Text = "Step10"
        Me.Button151.UseVisualStyleBackColor = True
        '
        'Button150
        '
        Me.Button150.Location = New System.Drawing.Point(91, 122)
        Me.Button150.Name = "Button150"
        Me.Button150.Size = New System.Drawing.Size(63, 23)
        Me.Button150.TabIndex = 2
        Me.Button150.Text = "Step9"
        Me.Button150.UseVisualStyleBackColor = True
        '
        'Button149
        '
        Me.Button149.Location = New System.Drawing.Point(91, 69)
        Me.Button149.Name = "Button149"
        Me.Button149.Size = New System.Drawing.Size(63, 23)
        Me.Button149.TabIndex = 1
        Me.Button149.Text = "Step8"
        Me.Button149.UseVisualStyleBackColor = True
        '
        'PictureBox7
        '
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(160, 41)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(558, 464)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 0
        Me.PictureBox7.TabStop = False
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.Black
        Me.TabPage5.Controls.Add(Me.TabControl5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 24)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(724, 536)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "iPad"
        '
        'TabControl5
        '
        Me.TabControl5.Controls.Add(Me.TabPage17)
        Me.TabControl5.Controls.Add(Me.TabPage18)
        Me.TabControl5.Controls.Add(Me.TabPage19)
        Me.TabControl5.Location = New System.Drawing.Point(0, 0)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(728, 540)
        Me.TabControl5.TabIndex = 0
        '
        'TabPage17
        '
        Me.TabPage17.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabPage17.Controls.Add(Me.Button70)
        Me.TabPage17.Controls.Add(Me.Button69)
        Me.TabPage17.Controls.Add(Me.Button68)
        Me.TabPage17.Controls.Add(Me.Button67)
        Me.TabPage17.Controls.Add(Me.Button66)
        Me.TabPage17.Controls.Add(Me.Button65)
        Me.TabPage17.Controls.Add(Me.Button64)
        Me.TabPage17.Controls.Add(Me.Button63)
        Me.TabPage17.Controls.Add(Me.Button62)
        Me.TabPage17.Controls.Add(Me.Button61)
        Me.TabPage17.Controls.Add(Me.Button60)
        Me.TabPage17.Controls.Add(Me.Button59)
        Me.TabPage17.Controls.Add(Me.Button58)
        Me.TabPage17.Controls.Add(Me.Button57)
        Me.TabPage17.Controls.Add(Me.Button56)
        Me.TabPage17.Controls.Add(Me.Button55)
        Me.TabPage17.Controls.Add(Me.Button54)
        Me.TabPage17.Controls.Add(Me.Button53)
        Me.TabPage17.Controls.Add(Me.Button52)
        Me.TabPage17.Controls.Add(Me.Button51)
        Me.TabPage17.Controls.Add(Me.Button50)
        Me.TabPage17.Controls.Add(Me.Button49)
        Me.TabPage17.Controls.Add(Me.Button48)
        Me.TabPage17.Controls.Add(Me.Button47)
        Me.TabPage17.Controls.Add(Me.Button46)
        Me.TabPage17.Controls.Add(Me.Button45)
        Me.TabPage17.Controls.Add(Me.Button44)
        Me.TabPage17.Controls.Add(Me.Label5)
        Me.TabPage17.Controls.Add(Me.PictureBox1)
        Me.TabPage17.Location = New System.Drawing.Point(4, 24)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage17.Size = New System.Drawing.Size(720, 512)
        Me.TabPage17.TabIndex = 0
        Me.TabPage17.Text = "iPad3"
        '
        'Button70
        '
        Me.Button70.Location = New System.Drawing.Point(40, 478)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(75, 23)
        Me.Button70.TabIndex = 28
        Me.Button70.Text = "Step27"
        Me.Button70.UseVisualStyleBackColor = True
        '
        'Button69
        '
        Me.Button69.Location = New System.Drawing.Point(80, 449)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(75, 23)
        Me.Button69.TabIndex = 27
        Me.Button69.Text = "Step26"
        Me.Button69.UseVisualStyleBackColor = True
        '
        'Button68
        '
        Me.Button68.Location = New System.Drawing.Point(80, 411)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(75, 23)
        Me.Button68.TabIndex = 26
        Me.Button68.Text = "Step25"
        Me.Button68.UseVisualStyleBackColor = True
        '
        'Button67
        '
        Me.Button67.Location = New System.Drawing.Point(80, 373)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(75, 23)
        Me.Button67.TabIndex = 25
        Me.Button67.Text = "Step24"
        Me.Button67.UseVisualStyleBackColor = True
        '
        'Button66
        '
        Me.Button66.Location = New System.Drawing.Point(80, 335)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(75, 23)
        Me.Button66.TabIndex = 24
        Me.Button66.Text = "Step23"
        Me.Button66.UseVisualStyleBackColor = True
        '
        'Button65
        '
        Me.Button65.Location = New System.Drawing.Point(80, 295)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(75, 23)
        Me.Button65.TabIndex = 23
        Me.Button65.Text = "Step22"
        Me.Button65.UseVisualStyleBackColor = True
        '
        'Button64
        '
        Me.Button64.Location = New System.Drawing.Point(80, 256)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(75, 23)
        Me.Button64.TabIndex = 22
        Me.Button64.Text = "Step21"
        Me.Button64.UseVisualStyleBackColor = True
        '
        'Button63
        '
        Me.Button63.Location = New System.Drawing.Point(80, 218)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(75, 23)
        Me.Button63.TabIndex = 21
        Me.Button63.Text = "Step20"
        Me.Button63.UseVisualStyleBackColor = True
        '
        'Button62
        '
        Me.Button62.Location = New System.Drawing.Point(80, 189)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(75, 23)
        Me.Button62.TabIndex = 20
        Me.Button62.Text = "Step19"
        Me.Button62.UseVisualStyleBackColor = True
        '
        'Button61
        '
        Me.Button61.Location = New System.Drawing.Point(80, 146)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(75, 23)
        Me.Button61.TabIndex = 19
        Me.Button61.Text = "Step18"
        Me.Button61.UseVisualStyleBackColor = True
        '
        'Button60
        '
        Me.Button60.Location = New System.Drawing.Point(80, 117)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(75, 23)
        Me.Button60.TabIndex = 18
        Me.Button60.Text = "Step17"
        Me.Button60.UseVisualStyleBackColor = True
        '
        'Button59
        '
        Me.Button59.Location = New System.Drawing.Point(80, 88)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(75, 23)
        Me.Button59.TabIndex = 17
        Me.Button59.Text = "Step16"
        Me.Button59.UseVisualStyleBackColor = True
        '
        'Button58
        '
        Me.Button58.Location = New System.Drawing.Point(80, 59)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(75, 23)
        Me.Button58.TabIndex = 16
        Me.Button58.Text = "Step15"
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Button57
        '
        Me.Button57.Location = New System.Drawing.Point(80, 30)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(75, 23)
        Me.Button57.TabIndex = 15
        Me.Button57.Text = "Step14"
        Me.Button57.UseVisualStyleBackColor = True
        '
        'Button56
        '
        Me.Button56.Location = New System.Drawing.Point(3, 449)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(75, 23)
        Me.Button56.TabIndex = 14
        Me.Button56.Text = "Step13"
        Me.Button56.UseVisualStyleBackColor = True
        '
        'Button55
        '
        Me.Button55.Location = New System.Drawing.Point(3, 411)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(75, 23)
        Me.Button55.TabIndex = 13
        Me.Button55.Text = "Step12"
        Me.Button55.UseVisualStyleBackColor = True
        '
        'Button54
        '
        Me.Button54.Location = New System.Drawing.Point(3, 373)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(75, 23)
        Me.Button54.TabIndex = 12
        Me.Button54.Text = "Step11"
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.Location = New System.Drawing.Point(3, 335)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(75, 23)
        Me.Button53.TabIndex = 11
        Me.Button53.Text = "Step10"
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Button52
        '
        Me.Button52.Location = New System.Drawing.Point(3, 295)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(75, 23)
        Me.Button52.TabIndex = 10
        Me.Button52.Text = "Step9"
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(3, 256)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(75, 23)
        Me.Button51.TabIndex = 9
        Me.Button51.Text = "Step8"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.Location = New System.Drawing.Point(3, 218)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(75, 23)
        Me.Button50.TabIndex = 8
        Me.Button50.Text = "Step7"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Location = New System.Drawing.Point(3, 189)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(75, 23)
        Me.Button49.TabIndex = 7
        Me.Button49.Text = "Step6"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Button48
        '
        Me.Button48.Location = New System.Drawing.Point(3, 146)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(75, 23)
        Me.Button48.TabIndex = 6
        Me.Button48.Text = "Step5"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.Location = New System.Drawing.Point(3, 117)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(75, 23)
        Me.Button47.TabIndex = 5
        Me.Button47.Text = "Step4"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(3, 88)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(75, 23)
        Me.Button46.TabIndex = 4
        Me.Button46.Text = "Step3"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(3, 59)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(75, 23)
        Me.Button45.TabIndex = 3
        Me.Button45.Text = "Step2"
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(3, 30)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(75, 23)
        Me.Button44.TabIndex = 2
        Me.Button44.Text = "Step1"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(355, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(168, 24)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "iPad 3 Teardown"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(158, 30)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(556, 476)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'TabPage18
        '
        Me.TabPage18.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabPage18.Controls.Add(Me.Button77)
        Me.TabPage18.Controls.Add(Me.Button76)
        Me.TabPage18.Controls.Add(Me.Button75)
        Me.TabPage18.Controls.Add(Me.Button74)
        Me.TabPage18.Controls.Add(Me.Button73)
        Me.TabPage18.Controls.Add(Me.Button71)
        Me.TabPage18.Controls.Add(Me.Label6)
        Me.TabPage18.Controls.Add(Me.PictureBox8)
        Me.TabPage18.Location = New System.Drawing.Point(4, 24)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage18.Size = New System.Drawing.Size(720, 512)
        Me.TabPage18.TabIndex = 1
        Me.TabPage18.Text = "iPad2"
        '
        'Button77
        '
        Me.Button77.Location = New System.Drawing.Point(16, 464)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(75, 23)
        Me.Button77.TabIndex = 7
        Me.Button77.Text = "Image6"
        Me.Button77.UseVisualStyleBackColor = True
        '
        'Button76
        '
        Me.Button76.Location = New System.Drawing.Point(16, 382)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(75, 23)
        Me.Button76.TabIndex = 6
        Me.Button76.Text = "Image5"
        Me.Button76.UseVisualStyleBackColor = True
        '
        'Button75
        '
        Me.Button75.Location = New System.Drawing.Point(16, 309)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(75, 23)
        Me.Button75.TabIndex = 5
        Me.Button75.Text = "Image4"
        Me.Button75.UseVisualStyleBackColor = True
        '
        'Button74
        '
        Me.Button74.Location = New System.Drawing.Point(16, 230)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(75, 23)
        Me.Button74.TabIndex = 4
        Me.Button74.Text = "Image3"
        Me.Button74.UseVisualStyleBackColor = True
        '
        'Button73
        '
        Me.Button73.Location = New System.Drawing.Point(16, 149)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(75, 23)
        Me.Button73.TabIndex = 3
        Me.Button73.Text = "Image2"
        Me.Button73.UseVisualStyleBackColor = True
        '
        'Button71
        '
        Me.Button71.Location = New System.Drawing.Point(16, 69)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(75, 23)
        Me.Button71.TabIndex = 2
        Me.Button71.Text = "Image1"
        Me.Button71.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Lime
        Me.Label6.Location = New System.Drawing.Point(318, 13)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(164, 24)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "iPad2 TearDown"
        '
        'PictureBox8
        '
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(114, 54)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(596, 447)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 0
        Me.PictureBox8.TabStop = False
        '
        'TabPage19
        '
        Me.TabPage19.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabPage19.Controls.Add(Me.Button94)
        Me.TabPage19.Controls.Add(Me.Button93)
        Me.TabPage19.Controls.Add(Me.Button92)
        Me.TabPage19.Controls.Add(Me.Button91)
        Me.TabPage19.Controls.Add(Me.Button90)
        Me.TabPage19.Controls.Add(Me.Button89)
        Me.TabPage19.Controls.Add(Me.Button88)
        Me.TabPage19.Controls.Add(Me.Button87)
        Me.TabPage19.Controls.Add(Me.Button86)
        Me.TabPage19.Controls.Add(Me.Button85)
        Me.TabPage19.Controls.Add(Me.Button84)
        Me.TabPage19.Controls.Add(Me.Button83)
        Me.TabPage19.Controls.Add(Me.Button82)
        Me.TabPage19.Controls.Add(Me.Button81)
        Me.TabPage19.Controls.Add(Me.Button80)
        Me.TabPage19.Controls.Add(Me.Button79)
        Me.TabPage19.Controls.Add(Me.Button78)
        Me.TabPage19.Controls.Add(Me.Label7)
        Me.TabPage19.Controls.Add(Me.PictureBox9)
        Me.TabPage19.Location = New System.Drawing.Point(4, 24)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage19.Size = New System.Drawing.Size(720, 512)
        Me.TabPage19.TabIndex = 2
        Me.TabPage19.Text = "iPad1"
        '
        'Button94
        '
        Me.Button94.Location = New System.Drawing.Point(42, 478)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(63, 23)
        Me.Button94.TabIndex = 18
        Me.Button94.Text = "Step17"
        Me.Button94.UseVisualStyleBackColor = True
        '
        'Button93
        '
        Me.Button93.Location = New System.Drawing.Point(8, 435)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(63, 23)
        Me.Button93.TabIndex = 17
        Me.Button93.Text = "Step8"
        Me.Button93.UseVisualStyleBackColor = True
        '
        'Button92
        '
        Me.Button92.Location = New System.Drawing.Point(8, 381)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(63, 23)
        Me.Button92.TabIndex = 16
        Me.Button92.Text = "Step7"
        Me.Button92.UseVisualStyleBackColor = True
        '
        'Button91
        '
        Me.Button91.Location = New System.Drawing.Point(8, 323)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(63, 23)
        Me.Button91.TabIndex = 15
        Me.Button91.Text = "Step6"
        Me.Button91.UseVisualStyleBackColor = True
        '
        'Button90
        '
        Me.Button90.Location = New System.Drawing.Point(8, 267)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(63, 23)
        Me.Button90.TabIndex = 14
        Me.Button90.Text = "Step5"
        Me.Button90.UseVisualStyleBackColor = True
        '
        'Button89
        '
        Me.Button89.Location = New System.Drawing.Point(8, 208)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(63, 23)
        Me.Button89.TabIndex = 13
        Me.Button89.Text = "Step4"
        Me.Button89.UseVisualStyleBackColor = True
        '
        'Button88
        '
        Me.Button88.Location = New System.Drawing.Point(8, 152)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(63, 23)
        Me.Button88.TabIndex = 12
        Me.Button88.Text = "Step3"
        Me.Button88.UseVisualStyleBackColor = True
        '
        'Button87
        '
        Me.Button87.Location = New System.Drawing.Point(77, 152)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(63, 23)
        Me.Button87.TabIndex = 11
        Me.Button87.Text = "Step11"
        Me.Button87.UseVisualStyleBackColor = True
        '
        'Button86
        '
        Me.Button86.Location = New System.Drawing.Point(8, 99)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(63, 23)
        Me.Button86.TabIndex = 10
        Me.Button86.Text = "Step2"
        Me.Button86.UseVisualStyleBackColor = True
        '
        'Button85
        '
        Me.Button85.Location = New System.Drawing.Point(8, 52)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(63, 23)
        Me.Button85.TabIndex = 9
        Me.Button85.Text = "Step1"
        Me.Button85.UseVisualStyleBackColor = True
        '
        'Button84
        '
        Me.Button84.Location = New System.Drawing.Point(77, 435)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(63, 23)
        Me.Button84.TabIndex = 8
        Me.Button84.Text = "Step16"
        Me.Button84.UseVisualStyleBackColor = True
        '
        'Button83
        '
        Me.Button83.Location = New System.Drawing.Point(77, 381)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(63, 23)
        Me.Button83.TabIndex = 7
        Me.Button83.Text = "Step15"
        Me.Button83.UseVisualStyleBackColor = True
        '
        'Button82
        '
        Me.Button82.Location = New System.Drawing.Point(77, 323)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(63, 23)
        Me.Button82.TabIndex = 6
        Me.Button82.Text = "Step14"
        Me.Button82.UseVisualStyleBackColor = True
        '
        'Button81
        '
        Me.Button81.Location = New System.Drawing.Point(77, 267)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(63, 23)
        Me.Button81.TabIndex = 5
        Me.Button81.Text = "Step13"
        Me.Button81.UseVisualStyleBackColor = True
        '
        'Button80
        '
        Me.Button80.Location = New System.Drawing.Point(77, 208)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(63, 23)
        Me.Button80.TabIndex = 4
        Me.Button80.Text = "Step12"
        Me.Button80.UseVisualStyleBackColor = True
        '
        'Button79
        '
        Me.Button79.Location = New System.Drawing.Point(77, 99)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(63, 23)
        Me.Button79.TabIndex = 3
        Me.Button79.Text = "Step10"
        Me.Button79.UseVisualStyleBackColor = True
        '
        'Button78
        '
        Me.Button78.Location = New System.Drawing.Point(77, 52)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(63, 23)
        Me.Button78.TabIndex = 2
        Me.Button78.Text = "Step9"
        Me.Button78.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(328, 13)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(164, 24)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "iPad1 TearDown"
        '
        'PictureBox9
        '
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(146, 40)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(564, 461)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 0
        Me.PictureBox9.TabStop = False
        '
        'TabPage15
        '
        Me.TabPage15.BackColor = System.Drawing.Color.Gray
        Me.TabPage15.Controls.Add(Me.PictureBox10)
        Me.TabPage15.Controls.Add(Me.MenuStrip1)
        Me.TabPage15.Location = New System.Drawing.Point(4, 25)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(728, 560)
        Me.TabPage15.TabIndex = 3
        Me.TabPage15.Text = "Repair Hints"
        '
        'PictureBox10
        '
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(8, 76)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(710, 473)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 1
        Me.PictureBox10.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IPhone4SToolStripMenuItem, Me.IPhone4ToolStripMenuItem, Me.IPhone3GsToolStripMenuItem, Me.IPhone3GToolStripMenuItem, Me.IPad3ToolStripMenuItem, Me.IPad2ToolStripMenuItem, Me.IPad1ToolStripMenuItem, Me.IPodTouch4ToolStripMenuItem, Me.IPodTouch3GToolStripMenuItem, Me.IPodTouch2GToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(3, 3)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(722, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'IPhone4SToolStripMenuItem
        '
        Me.IPhone4SToolStripMenuItem.Name = "IPhone4SToolStripMenuItem"
        Me.IPhone4SToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.IPhone4SToolStripMenuItem.Text = "iPhone4S"
        '
        'IPhone4ToolStripMenuItem
        '
        Me.IPhone4ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IPhone4A4ICToolStripMenuItem, Me.IPhone4LCDLightProblemToolStripMenuItem, Me.IPhone4MicProblem2ToolStripMenuItem, Me.IPhone4MicProblemToolStripMenuItem, Me.IPhone4MicToolStripMenuItem, Me.IPhone4NoBuzzerToolStripMenuItem, Me.IPhone4ShortedToolStripMenuItem, Me.IPhone4Shorted1ToolStripMenuItem, Me.IPhone4Shorted2ToolStripMenuItem, Me.IPhone4USBICToolStripMenuItem, Me.IPhone4USBOrChargingProblemToolStripMenuItem, Me.IPhone4WIFIProblemToolStripMenuItem})
        Me.IPhone4ToolStripMenuItem.Name = "IPhone4ToolStripMenuItem"
        Me.IPhone4ToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.IPhone4ToolStripMenuItem.Text = "iPhone4"
        '
        'IPhone4A4ICToolStripMenuItem
        '
        Me.IPhone4A4ICToolStripMenuItem.Name = "IPhone4A4ICToolStripMenuItem"
        Me.IPhone4A4ICToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.IPhone4A4ICToolStripMenuItem.Text = "iPhone4 A4 IC"
        '
        'IPhone4LCDLightProblemToolStripMenuItem
        '
        Me.IPhone4LCDLightProblemToolStripMenuItem.Name = "IPhone4LCDLightProblemToolStripMenuItem"
        Me.IPhone4LCDLightProblemToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.IPhone4LCDLightProblemToolStripMenuItem.Text = "iPhone4 LCD light Problem"
        '
        'IPhone4MicProblem2ToolStripMenuItem
        '
        Me.IPhone4MicProblem2ToolStripMenuItem.Name = "IPhone4MicProblem2ToolStripMenuItem"
        Me.IPhone4MicProblem2ToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.IPhone4MicProblem2ToolStripMenuItem.Text = "iPhone4 Mic Problem 2"
        '
        'IPhone4MicProblemToolStripMenuItem
        '
        Me.IPhone4MicProblemToolStripMenuItem.Name = "IPhone4MicProblemToolStripMenuItem"
        Me.IPhone4MicProblemToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.IPhone4MicProblemToolStripMenuItem.Text = "iPhone4 Mic Problem"
        '
        'IPhone4MicToolStripMenuItem
        '
        Me.IPhone4MicToolStripMenuItem.Name = "IPhone4MicToolStripMenuItem"
        Me.IPhone4MicToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.IPhone4MicToolStripMenuItem.Text = "iPhone4 Mic"
        '
        'IPhone4NoBuzzerToolStripMenuItem
        '
        Me.IPhone4NoBuzzerToolStripMenuItem.Name = "IPhone4NoBuzzerToolStripMenuItem"
        Me.IPhone4NoBuzzerToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.IPhone4NoBuzzerToolStripMenuItem.Text = "iPhone4 No Buzzer"
        '
        'IPhone4ShortedToolStripMenuItem
        '
        Me.IPhone4ShortedToolStripMenuItem.Name = "IPhone4ShortedToolStripMenuItem"
        Me.IPhone4ShortedToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.IPhone4ShortedToolStripMenuItem.Text = "iPhone4 Shorted"
        '
        'IPhone4Shorted1ToolStripMenuItem
        '
        Me.IPhone4Shorted1ToolStripMenuItem.Name = "IPhone4Shorted1ToolStripMenuItem"
        Me.IPhone4Shorted1ToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.IPhone4Shorted1ToolStripMenuItem.Text = "iPhone4 Shorted1"
        '
        'IPhone4Shorted2ToolStripMenuItem
        '
        Me.IPhone4Shorted2ToolStripMenuItem.Name = "IPhone4Shorted2ToolStripMenuItem"
        Me.IPhone4Shorted2ToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.IPhone4Shorted2ToolStripMenuItem.Text = "iPhone4 Shorted2"
        '
        'IPhone4USBICToolStripMenuItem
        '
        Me.IPhone4USBICToolStripMenuItem.Name = "IPhone4USBICToolStripMenuItem"
        Me.IPhone4USBICToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.IPhone4USBICToolStripMenuItem.Text = "iPhone4 USB IC"
        '
        'IPhone4USBOrChargingProblemToolStripMenuItem
        '
        Me.IPhone4USBOrChargingProblemToolStripMenuItem.Name = "IPhone4USBOrChargingProblemToolStripMenuItem"
        Me.IPhone4USBOrChargingProblemToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.IPhone4USBOrChargingProblemToolStripMenuItem.Text = "iPhone4 USB or Charging Problem"
        '
        'IPhone4WIFIProblemToolStripMenuItem
        '
        Me.IPhone4WIFIProblemToolStripMenuItem.Name = "IPhone4WIFIProblemToolStripMenuItem"
        Me.IPhone4WIFIProblemToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.IPhone4WIFIProblemToolStripMenuItem.Text = "iPhone4 WIFI Problem"
        '
        'IPhone3GsToolStripMenuItem
        '
        Me.IPhone3GsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LightsCOILToolStripMenuItem, Me.GsNoDisplayToolStripMenuItem, Me.GsAntennaToolStripMenuItem, Me.GsCameraProblemToolStripMenuItem, Me.GsCameraSolutionToolStripMenuItem, Me.GsDisplayProblemToolStripMenuItem, Me.GsEarpieceToolStripMenuItem, Me.GsMotherboardDiagram1ToolStripMenuItem, Me.GsMotherboardDiagram2ToolStripMenuItem, Me.GsRepairError96ToolStripMenuItem, Me.GsBacklightToolStripMenuItem, Me.GsLightToolStripMenuItem, Me.GsSwitchToolStripMenuItem, Me.GsSwitch2ToolStripMenuItem})
        Me.IPhone3GsToolStripMenuItem.Name = "IPhone3GsToolStripMenuItem"
        Me.IPhone3GsToolStripMenuItem.Size = New System.Drawing.Size(75, 20)
        Me.IPhone3GsToolStripMenuItem.Text = "iPhone3Gs"
        '
        'LightsCOILToolStripMenuItem
        '
        Me.LightsCOILToolStripMenuItem.Name = "LightsCOILToolStripMenuItem"
        Me.LightsCOILToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.LightsCOILToolStripMenuItem.Text = "Lights COIL"
        '
        'GsNoDisplayToolStripMenuItem
        '
        Me.GsNoDisplayToolStripMenuItem.Name = "GsNoDisplayToolStripMenuItem"
        Me.GsNoDisplayToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.GsNoDisplayToolStripMenuItem.Text = "3gs No Display"
        '
        'GsAntennaToolStripMenuItem
        '
        Me.GsAntennaToolStripMenuItem.Name = "GsAntennaToolStripMenuItem"
        Me.GsAntennaToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.GsAntennaToolStripMenuItem.Text = "3gs antenna"
        '
        'GsCameraProblemToolStripMenuItem
        '
        Me.GsCameraProblemToolStripMenuItem.Name = "GsCameraProblemToolStripMenuItem"
        Me.GsCameraProblemToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.GsCameraProblemToolStripMenuItem.Text = "3gs camera problem"
        '
        'GsCameraSolutionToolStripMenuItem
        '
        Me.GsCameraSolutionToolStripMenuItem.Name = "GsCameraSolutionToolStripMenuItem"
        Me.GsCameraSolutionToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.GsCameraSolutionToolStripMenuItem.Text = "3gs camera solution"
        '
        'GsDisplayProblemToolStripMenuItem
        '
        Me.GsDisplayProblemToolStripMenuItem.Name = "GsDisplayProblemToolStripMenuItem"
        Me.GsDisplayProblemToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.GsDisplayProblemToolStripMenuItem.Text = "3gs display problem"
        '
        'GsEarpieceToolStripMenuItem
        '
        Me.GsEarpieceToolStripMenuItem.Name = "GsEarpieceToolStripMenuItem"
        Me.GsEarpieceToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.GsEarpieceToolStripMenuItem.Text = "3gs earpiece"
        '
        'GsMotherboardDiagram1ToolStripMenuItem
        '
        Me.GsMotherboardDiagram1ToolStripMenuItem.Name = "GsMotherboardDiagram1ToolStripMenuItem"
        Me.GsMotherboardDiagram1ToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.GsMotherboardDiagram1ToolStripMenuItem.Text = "3gs motherboard diagram1"
        '
        'GsMotherboardDiagram2ToolStripMenuItem
        '
        Me.GsMotherboardDiagram2ToolStripMenuItem.Name = "GsMotherboardDiagram2ToolStripMenuItem"
        Me.GsMotherboardDiagram2ToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.GsMotherboardDiagram2ToolStripMenuItem.Text = "3gs motherboard diagram2"
        '
        'GsRepairError96ToolStripMenuItem
        '
        Me.GsRepairError96ToolStripMenuItem.Name = "GsRepairError96ToolStripMenuItem"
        Me.GsRepairError96ToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.GsRepairError96ToolStripMenuItem.Text = "3gs repair error 9 &  6"
        '
        'GsBacklightToolStripMenuItem
        '
        Me.GsBacklightToolStripMenuItem.Name = "GsBacklightToolStripMenuItem"
        Me.GsBacklightToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.GsBacklightToolStripMenuItem.Text = "3gs backlight"
        '
        'GsLightToolStripMenuItem
        '
        Me.GsLightToolStripMenuItem.Name = "GsLightToolStripMenuItem"
        Me.GsLightToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.GsLightToolStripMenuItem.Text = "3gs Light"
        '
        'GsSwitchToolStripMenuItem
        '
        Me.GsSwitchToolStripMenuItem.Name = "GsSwitchToolStripMenuItem"
        Me.GsSwitchToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.GsSwitchToolStripMenuItem.Text = "3gs switch"
        '
        'GsSwitch2ToolStripMenuItem
        '
        Me.GsSwitch2ToolStripMenuItem.Name = "GsSwitch2ToolStripMenuItem"
        Me.GsSwitch2ToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.GsSwitch2ToolStripMenuItem.Text = "3gs switch 2"
        '
        'IPhone3GToolStripMenuItem
        '
        Me.IPhone3GToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GChargingProblemToolStripMenuItem, Me.GChargingProblem1ToolStripMenuItem, Me.GEarpieceToolStripMenuItem, Me.GHomeButtonProblemToolStripMenuItem, Me.GHomeButtonProblem1ToolStripMenuItem, Me.GHomeButtonWaysToolStripMenuItem, Me.GLogicDiagramToolStripMenuItem, Me.GMotherboardDiagram1ToolStripMenuItem, Me.GMotherboardDiagram2ToolStripMenuItem, Me.GSignalDropsToolStripMenuItem, Me.GSimProblemToolStripMenuItem, Me.GWeakSignalToolStripMenuItem, Me.GSimJumperToolStripMenuItem, Me.GLightSencorConnectorToolStripMenuItem, Me.GLightSolutionToolStripMenuItem})
        Me.IPhone3GToolStripMenuItem.Name = "IPhone3GToolStripMenuItem"
        Me.IPhone3GToolStripMenuItem.Size = New System.Drawing.Size(70, 20)
        Me.IPhone3GToolStripMenuItem.Text = "iPhone3G"
        '
        'GChargingProblemToolStripMenuItem
        '
        Me.GChargingProblemToolStripMenuItem.Name = "GChargingProblemToolStripMenuItem"
        Me.GChargingProblemToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.GChargingProblemToolStripMenuItem.Text = "3g charging problem"
        '
        'GChargingProblem1ToolStripMenuItem
        '
        Me.GChargingProblem1ToolStripMenuItem.Name = "GChargingProblem1ToolStripMenuItem"
        Me.GChargingProblem1ToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.GChargingProblem1ToolStripMenuItem.Text = "3g charging problem1"
        '
        'GEarpieceToolStripMenuItem
        '
        Me.GEarpieceToolStripMenuItem.Name = "GEarpieceToolStripMenuItem"
        Me.GEarpieceToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.GEarpieceToolStripMenuItem.Text = "3g Earpiece"
        '
        'GHomeButtonProblemToolStripMenuItem
        '
        Me.GHomeButtonProblemToolStripMenuItem.Name = "GHomeButtonProblemToolStripMenuItem"
        Me.GHomeButtonProblemToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.GHomeButtonProblemToolStripMenuItem.Text = "3g Home button problem"
        '
        'GHomeButtonProblem1ToolStripMenuItem
        '
        Me.GHomeButtonProblem1ToolStripMenuItem.Name = "GHomeButtonProblem1ToolStripMenuItem"
        Me.GHomeButtonProblem1ToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.GHomeButtonProblem1ToolStripMenuItem.Text = "3g Home button problem1"
        '
        'GHomeButtonWaysToolStripMenuItem
        '
        Me.GHomeButtonWaysToolStripMenuItem.Name = "GHomeButtonWaysToolStripMenuItem"
        Me.GHomeButtonWaysToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.GHomeButtonWaysToolStripMenuItem.Text = "3g Home button ways"
        '
        'GLogicDiagramToolStripMenuItem
        '
        Me.GLogicDiagramToolStripMenuItem.Name = "GLogicDiagramToolStripMenuItem"
        Me.GLogicDiagramToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.GLogicDiagramToolStripMenuItem.Text = "3g logic diagram"
        '
        'GMotherboardDiagram1ToolStripMenuItem
        '
        Me.GMotherboardDiagram1ToolStripMenuItem.Name = "GMotherboardDiagram1ToolStripMenuItem"
        Me.GMotherboardDiagram1ToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.GMotherboardDiagram1ToolStripMenuItem.Text = "3g motherboard Diagram1"
        '
        'GMotherboardDiagram2ToolStripMenuItem
        '
        Me.GMotherboardDiagram2ToolStripMenuItem.Name = "GMotherboardDiagram2ToolStripMenuItem"
        Me.GMotherboardDiagram2ToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.GMotherboardDiagram2ToolStripMenuItem.Text = "3g motherboard Diagram2"
        '
        'GSignalDropsToolStripMenuItem
        '
        Me.GSignalDropsToolStripMenuItem.Name = "GSignalDropsToolStripMenuItem"
        Me.GSignalDropsToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.GSignalDropsToolStripMenuItem.Text = "3g Signal drops"
        '
        'GSimProblemToolStripMenuItem
        '
        Me.GSimProblemToolStripMenuItem.Name = "GSimProblemToolStripMenuItem"
        Me.GSimProblemToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.GSimProblemToolStripMenuItem.Text = "3g sim problem"
        '
        'GWeakSignalToolStripMenuItem
        '
        Me.GWeakSignalToolStripMenuItem.Name = "GWeakSignalToolStripMenuItem"
        Me.GWeakSignalToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.GWeakSignalToolStripMenuItem.Text = "3g weak signal"
        '
        'GSimJumperToolStripMenuItem
        '
        Me.GSimJumperToolStripMenuItem.Name = "GSimJumperToolStripMenuItem"
        Me.GSimJumperToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.GSimJumperToolStripMenuItem.Text = "3g sim jumper"
        '
        'GLightSencorConnectorToolStripMenuItem
        '
        Me.GLightSencorConnectorToolStripMenuItem.Name = "GLightSencorConnectorToolStripMenuItem"
        Me.GLightSencorConnectorToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.GLightSencorConnectorToolStripMenuItem.Text = "3g light sencor connector"
        '
        'GLightSolutionToolStripMenuItem
        '
        Me.GLightSolutionToolStripMenuItem.Name = "GLightSolutionToolStripMenuItem"
        Me.GLightSolutionToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.GLightSolutionToolStripMenuItem.Text = "3g Light solution"
        '
        'IPad3ToolStripMenuItem
        '
        Me.IPad3ToolStripMenuItem.Name = "IPad3ToolStripMenuItem"
        Me.IPad3ToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.IPad3ToolStripMenuItem.Text = "iPad3"
        '
        'IPad2ToolStripMenuItem
        '
        Me.IPad2ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Ipad2MicProblemToolStripMenuItem, Me.Ipad2NoLightToolStripMenuItem})
        Me.IPad2ToolStripMenuItem.Name = "IPad2ToolStripMenuItem"
        Me.IPad2ToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.IPad2ToolStripMenuItem.Text = "iPad2"
        '
        'Ipad2MicProblemToolStripMenuItem
        '
        Me.Ipad2MicProblemToolStripMenuItem.Name = "Ipad2MicProblemToolStripMenuItem"
        Me.Ipad2MicProblemToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.Ipad2MicProblemToolStripMenuItem.Text = "ipad2 mic problem"
        '
        'Ipad2NoLightToolStripMenuItem
        '
        Me.Ipad2NoLightToolStripMenuItem.Name = "Ipad2NoLightToolStripMenuItem"
        Me.Ipad2NoLightToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.Ipad2NoLightToolStripMenuItem.Text = "ipad2 no light"
        '
        'IPad1ToolStripMenuItem
        '
        Me.IPad1ToolStripMenuItem.Name = "IPad1ToolStripMenuItem"
        Me.IPad1ToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.IPad1ToolStripMenuItem.Text = "iPad1"
        '
        'IPodTouch4ToolStripMenuItem
        '
        Me.IPodTouch4ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Ipod4ScrumbleDisplayToolStripMenuItem, Me.Ipod4ChargingProblemToolStripMenuItem, Me.Ipod4SoundsProblemToolStripMenuItem})
        Me.IPodTouch4ToolStripMenuItem.Name = "IPodTouch4ToolStripMenuItem"
        Me.IPodTouch4ToolStripMenuItem.Size = New System.Drawing.Size(94, 20)
        Me.IPodTouch4ToolStripMenuItem.Text = "iPod Touch4G"
        '
        'Ipod4ScrumbleDisplayToolStripMenuItem
        '
        Me.Ipod4ScrumbleDisplayToolStripMenuItem.Name = "Ipod4ScrumbleDisplayToolStripMenuItem"
        Me.Ipod4ScrumbleDisplayToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.Ipod4ScrumbleDisplayToolStripMenuItem.Text = "ipod4 scrumble display"
        '
        'Ipod4ChargingProblemToolStripMenuItem
        '
        Me.Ipod4ChargingProblemToolStripMenuItem.Name = "Ipod4ChargingProblemToolStripMenuItem"
        Me.Ipod4ChargingProblemToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.Ipod4ChargingProblemToolStripMenuItem.Text = "ipod4 charging problem"
        '
        'Ipod4SoundsProblemToolStripMenuItem
        '
        Me.Ipod4SoundsProblemToolStripMenuItem.Name = "Ipod4SoundsProblemToolStripMenuItem"
        Me.Ipod4SoundsProblemToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.Ipod4SoundsProblemToolStripMenuItem.Text = "ipod4 sounds problem"
        '
        'IPodTouch3GToolStripMenuItem
        '
        Me.IPodTouch3GToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Ipod3DeadProblemToolStripMenuItem})
        Me.IPodTouch3GToolStripMenuItem.Name = "IPodTouch3GToolStripMenuItem"
        Me.IPodTouch3GToolStripMenuItem.Size = New System.Drawing.Size(94, 20)
        Me.IPodTouch3GToolStripMenuItem.Text = "iPod Touch3G"
        '
        'Ipod3DeadProblemToolStripMenuItem
        '
        Me.Ipod3DeadProblemToolStripMenuItem.Name = "Ipod3DeadProblemToolStripMenuItem"
        Me.Ipod3DeadProblemToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.Ipod3DeadProblemToolStripMenuItem.Text = "ipod3g Dead problem"
        '
        'IPodTouch2GToolStripMenuItem
        '
        Me.IPodTouch2GToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Ipod1gWhiteScreenProblemToolStripMenuItem})
        Me.IPodTouch2GToolStripMenuItem.Name = "IPodTouch2GToolStripMenuItem"
        Me.IPodTouch2GToolStripMenuItem.Size = New System.Drawing.Size(94, 20)
        Me.IPodTouch2GToolStripMenuItem.Text = "iPod Touch2G"
        '
        'Ipod1gWhiteScreenProblemToolStripMenuItem
        '
        Me.Ipod1gWhiteScreenProblemToolStripMenuItem.Name = "Ipod1gWhiteScreenProblemToolStripMenuItem"
        Me.Ipod1gWhiteScreenProblemToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.Ipod1gWhiteScreenProblemToolStripMenuItem.Text = "ipod1g white screen problem"
        '
        'TabPage16
        '
        Me.TabPage16.BackColor = System.Drawing.Color.DarkSlateGray
        Me.TabPage16.Controls.Add(Me.Label14)
        Me.TabPage16.Controls.Add(Me.Button163)
        Me.TabPage16.Controls.Add(Me.Label11)
        Me.TabPage16.Controls.Add(Me.Label10)
        Me.TabPage16.Controls.Add(Me.Button72)
        Me.TabPage16.Location = New System.Drawing.Point(4, 25)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(728, 560)
        Me.TabPage16.TabIndex = 4
        Me.TabPage16.Text = "ABOUT"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(655, 3)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(0, 16)
        Me.Label10.TabIndex = 1
        '
        'Button72
        '
        Me.Button72.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button72.Location = New System.Drawing.Point(251, 154)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(241, 45)
        Me.Button72.TabIndex = 0
        Me.Button72.Text = "www.gsmsandwich.com.ph/forum"
        Me.Button72.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(217, 69)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(307, 48)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Thanks to the Original author of the Images." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _
            "      Support Forums"
        '
        'Button163
        '
        Me.Button163.ForeColor = System.Drawing.Color.Purple
        Me.Button163.Location = New System.Drawing.Point(264, 252)
        Me.Button163.Name = "Button163"
        Me.Button163.Size = New System.Drawing.Size(209, 41)
        Me.Button163.TabIndex = 3
        Me.Button163.Text = "www.repairguides.example"
        Me.Button163.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(277, 371)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(196, 48)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "         Contact us @" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "contact@repairguides.example"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(734, 586)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Apple Guides V1.0 By Jalleno"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.picMyImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.PictureBox3gs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabControl5.ResumeLayout(False)
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage17.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage18.ResumeLayout(False)
        Me.TabPage18.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage19.ResumeLayout(False)
        Me.TabPage19.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage16.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
