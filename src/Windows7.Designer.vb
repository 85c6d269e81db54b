Partial Class Windows7
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Windows7))
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel13 = New System.Windows.Forms.LinkLabel
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.PictureBox24 = New System.Windows.Forms.PictureBox
        Me.PictureBox28 = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.LinkLabel17 = New System.Windows.Forms.LinkLabel
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.LinkLabel16 = New System.Windows.Forms.LinkLabel
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.LinkLabel21 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel22 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel23 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel24 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel25 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel26 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel30 = New System.Windows.Forms.LinkLabel
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox25 = New System.Windows.Forms.PictureBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.welcomepanel = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.Aboutpanel = New System.Windows.Forms.Panel
        Me.LinkLabel49 = New System.Windows.Forms.LinkLabel
        Me.Label3 = New System.Windows.Forms.Label
        Me.LinkLabel31 = New System.Windows.Forms.LinkLabel
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox
        Me.ietips = New System.Windows.Forms.LinkLabel
        Me.beinpc = New System.Windows.Forms.LinkLabel
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LinkLabel32 = New System.Windows.Forms.LinkLabel
        Me.QuickRestoreMaker = New System.Windows.Forms.LinkLabel
        Me.CleanDesktop = New System.Windows.Forms.LinkLabel
        Me.HandyShortcuts = New System.Windows.Forms.LinkLabel
        Me.FixWMP = New System.Windows.Forms.LinkLabel
        Me.Prevent = New System.Windows.Forms.LinkLabel
        Me.UltimateWindowsTweaker = New System.Windows.Forms.LinkLabel
        Me.WindowsAccessPanel = New System.Windows.Forms.LinkLabel
        Me.FixWU = New System.Windows.Forms.LinkLabel
        Me.FixMSE = New System.Windows.Forms.LinkLabel
        Me.FixIE = New System.Windows.Forms.LinkLabel
        Me.FixWin = New System.Windows.Forms.LinkLabel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel
        Me.vcom = New System.Windows.Forms.PictureBox
        Me.vdir = New System.Windows.Forms.PictureBox
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel11 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel12 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel14 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel15 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel18 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel19 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel20 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel27 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel28 = New System.Windows.Forms.LinkLabel
        Me.vinf = New System.Windows.Forms.PictureBox
        Me.vico = New System.Windows.Forms.PictureBox
        Me.vfol = New System.Windows.Forms.PictureBox
        Me.vdri = New System.Windows.Forms.PictureBox
        Me.vexe = New System.Windows.Forms.PictureBox
        Me.vgif = New System.Windows.Forms.PictureBox
        Me.vvbmp = New System.Windows.Forms.PictureBox
        Me.vbmp = New System.Windows.Forms.PictureBox
        Me.vavi = New System.Windows.Forms.PictureBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.LinkLabel29 = New System.Windows.Forms.LinkLabel
        Me.vjpeg = New System.Windows.Forms.PictureBox
        Me.vxml = New System.Windows.Forms.PictureBox
        Me.LinkLabel33 = New System.Windows.Forms.LinkLabel
        Me.vzip = New System.Windows.Forms.PictureBox
        Me.LinkLabel34 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel35 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel36 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel37 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel38 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel39 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel40 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel41 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel42 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel43 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel44 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel45 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel46 = New System.Windows.Forms.LinkLabel
        Me.vvxml = New System.Windows.Forms.PictureBox
        Me.vwmv = New System.Windows.Forms.PictureBox
        Me.vwma = New System.Windows.Forms.PictureBox
        Me.vtif = New System.Windows.Forms.PictureBox
        Me.vreg = New System.Windows.Forms.PictureBox
        Me.vvbs = New System.Windows.Forms.PictureBox
        Me.vtxt = New System.Windows.Forms.PictureBox
        Me.vmsc = New System.Windows.Forms.PictureBox
        Me.vmpeg = New System.Windows.Forms.PictureBox
        Me.vmp3 = New System.Windows.Forms.PictureBox
        Me.vlnk = New System.Windows.Forms.PictureBox
        Me.vjs = New System.Windows.Forms.PictureBox
        Me.Windows7p1 = New System.Windows.Forms.LinkLabel
        Me.Windows7p2 = New System.Windows.Forms.LinkLabel
        Me.Welcome = New System.Windows.Forms.LinkLabel
        Me.PictureBox35 = New System.Windows.Forms.PictureBox
        Me.About = New System.Windows.Forms.LinkLabel
        Me.Vistap1 = New System.Windows.Forms.LinkLabel
        Me.Vistap2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel47 = New System.Windows.Forms.LinkLabel
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.welcomepanel.SuspendLayout()
        Me.Aboutpanel.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.vcom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vdir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vinf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vfol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vdri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vexe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vgif, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vvbmp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vbmp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vavi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.vjpeg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vxml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vzip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vvxml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vwmv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vwma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vtif, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vreg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vvbs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vtxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vmsc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vmpeg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vmp3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vlnk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vjs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Window
        Me.Panel2.Controls.Add(Me.LinkLabel1)
        Me.Panel2.Controls.Add(Me.PictureBox4)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.LinkLabel2)
        Me.Panel2.Controls.Add(Me.LinkLabel3)
        Me.Panel2.Controls.Add(Me.LinkLabel4)
        Me.Panel2.Controls.Add(Me.LinkLabel5)
        Me.Panel2.Controls.Add(Me.LinkLabel7)
        Me.Panel2.Controls.Add(Me.LinkLabel8)
        Me.Panel2.Controls.Add(Me.LinkLabel9)
        Me.Panel2.Controls.Add(Me.LinkLabel13)
        Me.Panel2.Controls.Add(Me.PictureBox17)
        Me.Panel2.Controls.Add(Me.PictureBox18)
        Me.Panel2.Controls.Add(Me.PictureBox19)
        Me.Panel2.Controls.Add(Me.PictureBox20)
        Me.Panel2.Controls.Add(Me.PictureBox21)
        Me.Panel2.Controls.Add(Me.PictureBox24)
        Me.Panel2.Controls.Add(Me.PictureBox28)
        Me.Panel2.Location = New System.Drawing.Point(168, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(696, 449)
        Me.Panel2.TabIndex = 6
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel1.Location = New System.Drawing.Point(180, 108)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(35, 15)
        Me.LinkLabel1.TabIndex = 35
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "COM"
        '
        'PictureBox4
        '
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(153, 24)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(92, 85)
        Me.PictureBox4.TabIndex = 34
        Me.PictureBox4.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(303, 20)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(92, 85)
        Me.PictureBox1.TabIndex = 33
        Me.PictureBox1.TabStop = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel2.Location = New System.Drawing.Point(460, 257)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(25, 15)
        Me.LinkLabel2.TabIndex = 27
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "INF"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel3.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel3.Location = New System.Drawing.Point(325, 257)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(29, 15)
        Me.LinkLabel3.TabIndex = 26
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "IMG"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel4.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel4.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel4.Location = New System.Drawing.Point(178, 257)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(27, 15)
        Me.LinkLabel4.TabIndex = 25
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "ICO"
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel5.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel5.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel5.Location = New System.Drawing.Point(601, 108)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(49, 15)
        Me.LinkLabel5.TabIndex = 24
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "FOLDER"
        '
        'LinkLabel7
        '
        Me.LinkLabel7.AutoSize = True
        Me.LinkLabel7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel7.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel7.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel7.Location = New System.Drawing.Point(41, 257)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(24, 15)
        Me.LinkLabel7.TabIndex = 22
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "GIF"
        '
        'LinkLabel8
        '
        Me.LinkLabel8.AutoSize = True
        Me.LinkLabel8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel8.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel8.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel8.Location = New System.Drawing.Point(464, 108)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(38, 15)
        Me.LinkLabel8.TabIndex = 21
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "DRIVE"
        '
        'LinkLabel9
        '
        Me.LinkLabel9.AutoSize = True
        Me.LinkLabel9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel9.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel9.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel9.Location = New System.Drawing.Point(300, 108)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(69, 15)
        Me.LinkLabel9.TabIndex = 20
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "DIRECTORY"
        '
        'LinkLabel13
        '
        Me.LinkLabel13.AutoSize = True
        Me.LinkLabel13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel13.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel13.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel13.Location = New System.Drawing.Point(44, 108)
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.Size = New System.Drawing.Size(32, 15)
        Me.LinkLabel13.TabIndex = 16
        Me.LinkLabel13.TabStop = True
        Me.LinkLabel13.Text = "BMP"
        '
        'PictureBox17
        '
        Me.PictureBox17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(433, 167)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(92, 85)
        Me.PictureBox17.TabIndex = 13
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(293, 167)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(92, 85)
        Me.PictureBox18.TabIndex = 12
        Me.PictureBox18.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(153, 167)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(92, 85)
        Me.PictureBox19.TabIndex = 11
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
        Me.PictureBox20.Location = New System.Drawing.Point(583, 24)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(92, 85)
        Me.PictureBox20.TabIndex = 10
        Me.PictureBox20.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(423, 24)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(104, 85)
        Me.PictureBox21.TabIndex = 9
        Me.PictureBox21.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox24.Image = CType(resources.GetObject("PictureBox24.Image"), System.Drawing.Image)
        Me.PictureBox24.Location = New System.Drawing.Point(12, 167)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(92, 71)
        Me.PictureBox24.TabIndex = 6
        Me.PictureBox24.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox28.Image = CType(resources.GetObject("PictureBox28.Image"), System.Drawing.Image)
        Me.PictureBox28.Location = New System.Drawing.Point(12, 24)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(92, 85)
        Me.PictureBox28.TabIndex = 2
        Me.PictureBox28.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Window
        Me.Panel1.Controls.Add(Me.LinkLabel17)
        Me.Panel1.Controls.Add(Me.PictureBox16)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.LinkLabel16)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.LinkLabel21)
        Me.Panel1.Controls.Add(Me.LinkLabel22)
        Me.Panel1.Controls.Add(Me.LinkLabel23)
        Me.Panel1.Controls.Add(Me.LinkLabel24)
        Me.Panel1.Controls.Add(Me.LinkLabel25)
        Me.Panel1.Controls.Add(Me.LinkLabel26)
        Me.Panel1.Controls.Add(Me.LinkLabel30)
        Me.Panel1.Controls.Add(Me.PictureBox8)
        Me.Panel1.Controls.Add(Me.PictureBox9)
        Me.Panel1.Controls.Add(Me.PictureBox10)
        Me.Panel1.Controls.Add(Me.PictureBox11)
        Me.Panel1.Controls.Add(Me.PictureBox12)
        Me.Panel1.Controls.Add(Me.PictureBox25)
        Me.Panel1.Location = New System.Drawing.Point(168, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(696, 449)
        Me.Panel1.TabIndex = 7
        '
        'LinkLabel17
        '
        Me.LinkLabel17.AutoSize = True
        Me.LinkLabel17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel17.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel17.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel17.Location = New System.Drawing.Point(43, 108)
        Me.LinkLabel17.Name = "LinkLabel17"
        Me.LinkLabel17.Size = New System.Drawing.Size(32, 15)
        Me.LinkLabel17.TabIndex = 35
        Me.LinkLabel17.TabStop = True
        Me.LinkLabel17.Text = "JPEG"
        '
        'PictureBox16
        '
        Me.PictureBox16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(12, 24)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(92, 73)
        Me.PictureBox16.TabIndex = 34
        Me.PictureBox16.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(578, 24)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(92, 85)
        Me.PictureBox2.TabIndex = 33
        Me.PictureBox2.TabStop = False
        '
        'LinkLabel16
        '
        Me.LinkLabel16.AutoSize = True
        Me.LinkLabel16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel16.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel16.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel16.Location = New System.Drawing.Point(469, 259)
        Me.LinkLabel16.Name = "LinkLabel16"
        Me.LinkLabel16.Size = New System.Drawing.Size(24, 15)
        Me.LinkLabel16.TabIndex = 29
        Me.LinkLabel16.TabStop = True
        Me.LinkLabel16.Text = "ZIP"
        '
        'PictureBox3
        '
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(439, 167)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(92, 91)
        Me.PictureBox3.TabIndex = 28
        Me.PictureBox3.TabStop = False
        '
        'LinkLabel21
        '
        Me.LinkLabel21.AutoSize = True
        Me.LinkLabel21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel21.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel21.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel21.Location = New System.Drawing.Point(341, 259)
        Me.LinkLabel21.Name = "LinkLabel21"
        Me.LinkLabel21.Size = New System.Drawing.Size(27, 15)
        Me.LinkLabel21.TabIndex = 23
        Me.LinkLabel21.TabStop = True
        Me.LinkLabel21.Text = "VBS"
        '
        'LinkLabel22
        '
        Me.LinkLabel22.AutoSize = True
        Me.LinkLabel22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel22.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel22.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel22.Location = New System.Drawing.Point(181, 259)
        Me.LinkLabel22.Name = "LinkLabel22"
        Me.LinkLabel22.Size = New System.Drawing.Size(34, 15)
        Me.LinkLabel22.TabIndex = 22
        Me.LinkLabel22.TabStop = True
        Me.LinkLabel22.Text = "TEXT"
        '
        'LinkLabel23
        '
        Me.LinkLabel23.AutoSize = True
        Me.LinkLabel23.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel23.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel23.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel23.Location = New System.Drawing.Point(35, 259)
        Me.LinkLabel23.Name = "LinkLabel23"
        Me.LinkLabel23.Size = New System.Drawing.Size(23, 15)
        Me.LinkLabel23.TabIndex = 21
        Me.LinkLabel23.TabStop = True
        Me.LinkLabel23.Text = "TIF"
        '
        'LinkLabel24
        '
        Me.LinkLabel24.AutoSize = True
        Me.LinkLabel24.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel24.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel24.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel24.Location = New System.Drawing.Point(605, 108)
        Me.LinkLabel24.Name = "LinkLabel24"
        Me.LinkLabel24.Size = New System.Drawing.Size(28, 15)
        Me.LinkLabel24.TabIndex = 20
        Me.LinkLabel24.TabStop = True
        Me.LinkLabel24.Text = "SCR"
        '
        'LinkLabel25
        '
        Me.LinkLabel25.AutoSize = True
        Me.LinkLabel25.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel25.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel25.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel25.Location = New System.Drawing.Point(465, 108)
        Me.LinkLabel25.Name = "LinkLabel25"
        Me.LinkLabel25.Size = New System.Drawing.Size(28, 15)
        Me.LinkLabel25.TabIndex = 19
        Me.LinkLabel25.TabStop = True
        Me.LinkLabel25.Text = "REG"
        '
        'LinkLabel26
        '
        Me.LinkLabel26.AutoSize = True
        Me.LinkLabel26.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel26.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel26.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel26.Location = New System.Drawing.Point(330, 108)
        Me.LinkLabel26.Name = "LinkLabel26"
        Me.LinkLabel26.Size = New System.Drawing.Size(32, 15)
        Me.LinkLabel26.TabIndex = 18
        Me.LinkLabel26.TabStop = True
        Me.LinkLabel26.Text = "MSC"
        '
        'LinkLabel30
        '
        Me.LinkLabel30.AutoSize = True
        Me.LinkLabel30.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel30.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel30.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel30.Location = New System.Drawing.Point(177, 108)
        Me.LinkLabel30.Name = "LinkLabel30"
        Me.LinkLabel30.Size = New System.Drawing.Size(17, 15)
        Me.LinkLabel30.TabIndex = 14
        Me.LinkLabel30.TabStop = True
        Me.LinkLabel30.Text = "JS"
        '
        'PictureBox8
        '
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(12, 167)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(104, 85)
        Me.PictureBox8.TabIndex = 9
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(435, 24)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(92, 85)
        Me.PictureBox9.TabIndex = 8
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(312, 169)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(92, 85)
        Me.PictureBox10.TabIndex = 7
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(155, 169)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(92, 99)
        Me.PictureBox11.TabIndex = 6
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(312, 33)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(92, 64)
        Me.PictureBox12.TabIndex = 4
        Me.PictureBox12.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox25.Image = CType(resources.GetObject("PictureBox25.Image"), System.Drawing.Image)
        Me.PictureBox25.Location = New System.Drawing.Point(155, 28)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(92, 88)
        Me.PictureBox25.TabIndex = 0
        Me.PictureBox25.TabStop = False
        '
        'welcomepanel
        '
        Me.welcomepanel.BackColor = System.Drawing.SystemColors.Window
        Me.welcomepanel.Controls.Add(Me.Label1)
        Me.welcomepanel.Controls.Add(Me.RichTextBox3)
        Me.welcomepanel.Controls.Add(Me.RichTextBox1)
        Me.welcomepanel.Location = New System.Drawing.Point(168, 0)
        Me.welcomepanel.Name = "welcomepanel"
        Me.welcomepanel.Size = New System.Drawing.Size(696, 449)
        Me.welcomepanel.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(236, 32)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "File Association Fixer"
        '
        'RichTextBox3
        '
        Me.RichTextBox3.BackColor = System.Drawing.SystemColors.Window
        Me.RichTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox3.Location = New System.Drawing.Point(12, 392)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.ReadOnly = True
        Me.RichTextBox3.Size = New System.Drawing.Size(654, 44)
        Me.RichTextBox3.TabIndex = 1
        Me.RichTextBox3.Text = "Based on the fixes by Alex Sample, this application has been developed by " & _
            "Sam Example, for Contoso Tips."
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(16, 63)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(657, 165)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'Aboutpanel
        '
        Me.Aboutpanel.BackColor = System.Drawing.SystemColors.Window
        Me.Aboutpanel.Controls.Add(Me.LinkLabel49)
        Me.Aboutpanel.Controls.Add(Me.Label3)
        Me.Aboutpanel.Controls.Add(Me.LinkLabel31)
        Me.Aboutpanel.Controls.Add(Me.Label2)
        Me.Aboutpanel.Controls.Add(Me.GroupBox1)
        Me.Aboutpanel.Controls.Add(Me.ietips)
        Me.Aboutpanel.Controls.Add(Me.beinpc)
        Me.Aboutpanel.Controls.Add(Me.Label16)
        Me.Aboutpanel.Controls.Add(Me.Label17)
        Me.Aboutpanel.Controls.Add(Me.GroupBox2)
        Me.Aboutpanel.Location = New System.Drawing.Point(168, 0)
        Me.Aboutpanel.Name = "Aboutpanel"
        Me.Aboutpanel.Size = New System.Drawing.Size(696, 449)
        Me.Aboutpanel.TabIndex = 12
        '
        'LinkLabel49
        '
        Me.LinkLabel49.AutoSize = True
        Me.LinkLabel49.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel49.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel49.Location = New System.Drawing.Point(639, 422)
        Me.LinkLabel49.Name = "LinkLabel49"
        Me.LinkLabel49.Size = New System.Drawing.Size(41, 17)
        Me.LinkLabel49.TabIndex = 25
        Me.LinkLabel49.TabStop = True
        Me.LinkLabel49.Text = "CTF"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(572, 422)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 17)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "Feedback :"
        '
        'LinkLabel31
        '
        Me.LinkLabel31.AutoSize = True
        Me.LinkLabel31.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel31.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel31.Location = New System.Drawing.Point(436, 422)
        Me.LinkLabel31.Name = "LinkLabel31"
        Me.LinkLabel31.Size = New System.Drawing.Size(116, 17)
        Me.LinkLabel31.TabIndex = 23
        Me.LinkLabel31.TabStop = True
        Me.LinkLabel31.Text = "Alex Sample"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(379, 422)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 17)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Thanks :"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RichTextBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(670, 288)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "END-USER LICENSE AGREEMENT"
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.SystemColors.Window
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox2.Location = New System.Drawing.Point(16, 19)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.ReadOnly = True
        Me.RichTextBox2.Size = New System.Drawing.Size(638, 266)
        Me.RichTextBox2.TabIndex = 16
        Me.RichTextBox2.Text = resources.GetString("RichTextBox2.Text")
        '
        'ietips
        '
        Me.ietips.AutoSize = True
        Me.ietips.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ietips.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.ietips.Location = New System.Drawing.Point(268, 422)
        Me.ietips.Name = "ietips"
        Me.ietips.Size = New System.Drawing.Size(91, 17)
        Me.ietips.TabIndex = 19
        Me.ietips.TabStop = True
        Me.ietips.Text = "Contoso Tips"
        '
        'beinpc
        '
        Me.beinpc.AutoSize = True
        Me.beinpc.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.beinpc.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.beinpc.Location = New System.Drawing.Point(90, 422)
        Me.beinpc.Name = "beinpc"
        Me.beinpc.Size = New System.Drawing.Size(104, 17)
        Me.beinpc.TabIndex = 18
        Me.beinpc.TabStop = True
        Me.beinpc.Text = "Sam Example"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(200, 422)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(71, 17)
        Me.Label16.TabIndex = 17
        Me.Label16.Text = "Publisher :"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(18, 422)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(76, 17)
        Me.Label17.TabIndex = 16
        Me.Label17.Text = "Developer :"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LinkLabel32)
        Me.GroupBox2.Controls.Add(Me.QuickRestoreMaker)
        Me.GroupBox2.Controls.Add(Me.CleanDesktop)
        Me.GroupBox2.Controls.Add(Me.HandyShortcuts)
        Me.GroupBox2.Controls.Add(Me.FixWMP)
        Me.GroupBox2.Controls.Add(Me.Prevent)
        Me.GroupBox2.Controls.Add(Me.UltimateWindowsTweaker)
        Me.GroupBox2.Controls.Add(Me.WindowsAccessPanel)
        Me.GroupBox2.Controls.Add(Me.FixWU)
        Me.GroupBox2.Controls.Add(Me.FixMSE)
        Me.GroupBox2.Controls.Add(Me.FixIE)
        Me.GroupBox2.Controls.Add(Me.FixWin)
        Me.GroupBox2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(16, 310)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(666, 100)
        Me.GroupBox2.TabIndex = 21
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Our other freeware:"
        '
        'LinkLabel32
        '
        Me.LinkLabel32.AutoSize = True
        Me.LinkLabel32.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel32.Location = New System.Drawing.Point(9, 61)
        Me.LinkLabel32.Name = "LinkLabel32"
        Me.LinkLabel32.Size = New System.Drawing.Size(116, 17)
        Me.LinkLabel32.TabIndex = 11
        Me.LinkLabel32.TabStop = True
        Me.LinkLabel32.Text = "GodMode Creator"
        '
        'QuickRestoreMaker
        '
        Me.QuickRestoreMaker.AutoSize = True
        Me.QuickRestoreMaker.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.QuickRestoreMaker.Location = New System.Drawing.Point(436, 61)
        Me.QuickRestoreMaker.Name = "QuickRestoreMaker"
        Me.QuickRestoreMaker.Size = New System.Drawing.Size(130, 17)
        Me.QuickRestoreMaker.TabIndex = 10
        Me.QuickRestoreMaker.TabStop = True
        Me.QuickRestoreMaker.Text = "Quick Restore Maker"
        '
        'CleanDesktop
        '
        Me.CleanDesktop.AutoSize = True
        Me.CleanDesktop.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.CleanDesktop.Location = New System.Drawing.Point(558, 32)
        Me.CleanDesktop.Name = "CleanDesktop"
        Me.CleanDesktop.Size = New System.Drawing.Size(92, 17)
        Me.CleanDesktop.TabIndex = 9
        Me.CleanDesktop.TabStop = True
        Me.CleanDesktop.Text = "Clean Desktop"
        '
        'HandyShortcuts
        '
        Me.HandyShortcuts.AutoSize = True
        Me.HandyShortcuts.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.HandyShortcuts.Location = New System.Drawing.Point(148, 61)
        Me.HandyShortcuts.Name = "HandyShortcuts"
        Me.HandyShortcuts.Size = New System.Drawing.Size(103, 17)
        Me.HandyShortcuts.TabIndex = 8
        Me.HandyShortcuts.TabStop = True
        Me.HandyShortcuts.Text = "Handy Shortcuts"
        '
        'FixWMP
        '
        Me.FixWMP.AutoSize = True
        Me.FixWMP.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.FixWMP.Location = New System.Drawing.Point(363, 32)
        Me.FixWMP.Name = "FixWMP"
        Me.FixWMP.Size = New System.Drawing.Size(58, 17)
        Me.FixWMP.TabIndex = 7
        Me.FixWMP.TabStop = True
        Me.FixWMP.Text = "Fix WMP"
        '
        'Prevent
        '
        Me.Prevent.AutoSize = True
        Me.Prevent.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Prevent.Location = New System.Drawing.Point(464, 32)
        Me.Prevent.Name = "Prevent"
        Me.Prevent.Size = New System.Drawing.Size(51, 17)
        Me.Prevent.TabIndex = 6
        Me.Prevent.TabStop = True
        Me.Prevent.Text = "Prevent"
        '
        'UltimateWindowsTweaker
        '
        Me.UltimateWindowsTweaker.AutoSize = True
        Me.UltimateWindowsTweaker.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.UltimateWindowsTweaker.Location = New System.Drawing.Point(589, 61)
        Me.UltimateWindowsTweaker.Name = "UltimateWindowsTweaker"
        Me.UltimateWindowsTweaker.Size = New System.Drawing.Size(57, 17)
        Me.UltimateWindowsTweaker.TabIndex = 5
        Me.UltimateWindowsTweaker.TabStop = True
        Me.UltimateWindowsTweaker.Text = "UWT 2.0"
        '
        'WindowsAccessPanel
        '
        Me.WindowsAccessPanel.AutoSize = True
        Me.WindowsAccessPanel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WindowsAccessPanel.Location = New System.Drawing.Point(274, 61)
        Me.WindowsAccessPanel.Name = "WindowsAccessPanel"
        Me.WindowsAccessPanel.Size = New System.Drawing.Size(139, 17)
        Me.WindowsAccessPanel.TabIndex = 4
        Me.WindowsAccessPanel.TabStop = True
        Me.WindowsAccessPanel.Text = "Windows Access Panel"
        '
        'FixWU
        '
        Me.FixWU.AutoSize = True
        Me.FixWU.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.FixWU.Location = New System.Drawing.Point(272, 32)
        Me.FixWU.Name = "FixWU"
        Me.FixWU.Size = New System.Drawing.Size(48, 17)
        Me.FixWU.TabIndex = 3
        Me.FixWU.TabStop = True
        Me.FixWU.Text = "Fix WU"
        '
        'FixMSE
        '
        Me.FixMSE.AutoSize = True
        Me.FixMSE.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.FixMSE.Location = New System.Drawing.Point(176, 32)
        Me.FixMSE.Name = "FixMSE"
        Me.FixMSE.Size = New System.Drawing.Size(53, 17)
        Me.FixMSE.TabIndex = 2
        Me.FixMSE.TabStop = True
        Me.FixMSE.Text = "Fix MSE"
        '
        'FixIE
        '
        Me.FixIE.AutoSize = True
        Me.FixIE.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.FixIE.Location = New System.Drawing.Point(96, 32)
        Me.FixIE.Name = "FixIE"
        Me.FixIE.Size = New System.Drawing.Size(37, 17)
        Me.FixIE.TabIndex = 1
        Me.FixIE.TabStop = True
        Me.FixIE.Text = "Fix IE"
        '
        'FixWin
        '
        Me.FixWin.AutoSize = True
        Me.FixWin.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.FixWin.Location = New System.Drawing.Point(8, 32)
        Me.FixWin.Name = "FixWin"
        Me.FixWin.Size = New System.Drawing.Size(45, 17)
        Me.FixWin.TabIndex = 0
        Me.FixWin.TabStop = True
        Me.FixWin.Text = "FixWin"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.Window
        Me.Panel3.Controls.Add(Me.LinkLabel6)
        Me.Panel3.Controls.Add(Me.vcom)
        Me.Panel3.Controls.Add(Me.vdir)
        Me.Panel3.Controls.Add(Me.LinkLabel10)
        Me.Panel3.Controls.Add(Me.LinkLabel11)
        Me.Panel3.Controls.Add(Me.LinkLabel12)
        Me.Panel3.Controls.Add(Me.LinkLabel14)
        Me.Panel3.Controls.Add(Me.LinkLabel15)
        Me.Panel3.Controls.Add(Me.LinkLabel18)
        Me.Panel3.Controls.Add(Me.LinkLabel19)
        Me.Panel3.Controls.Add(Me.LinkLabel20)
        Me.Panel3.Controls.Add(Me.LinkLabel27)
        Me.Panel3.Controls.Add(Me.LinkLabel28)
        Me.Panel3.Controls.Add(Me.vinf)
        Me.Panel3.Controls.Add(Me.vico)
        Me.Panel3.Controls.Add(Me.vfol)
        Me.Panel3.Controls.Add(Me.vdri)
        Me.Panel3.Controls.Add(Me.vexe)
        Me.Panel3.Controls.Add(Me.vgif)
        Me.Panel3.Controls.Add(Me.vvbmp)
        Me.Panel3.Controls.Add(Me.vbmp)
        Me.Panel3.Controls.Add(Me.vavi)
        Me.Panel3.Location = New System.Drawing.Point(168, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(696, 449)
        Me.Panel3.TabIndex = 14
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel6.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel6.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel6.Location = New System.Drawing.Point(462, 102)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(35, 15)
        Me.LinkLabel6.TabIndex = 35
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "COM"
        '
        'vcom
        '
        Me.vcom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vcom.Image = CType(resources.GetObject("vcom.Image"), System.Drawing.Image)
        Me.vcom.Location = New System.Drawing.Point(435, 16)
        Me.vcom.Name = "vcom"
        Me.vcom.Size = New System.Drawing.Size(92, 85)
        Me.vcom.TabIndex = 34
        Me.vcom.TabStop = False
        '
        'vdir
        '
        Me.vdir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vdir.Image = CType(resources.GetObject("vdir.Image"), System.Drawing.Image)
        Me.vdir.Location = New System.Drawing.Point(585, 14)
        Me.vdir.Name = "vdir"
        Me.vdir.Size = New System.Drawing.Size(92, 85)
        Me.vdir.TabIndex = 33
        Me.vdir.TabStop = False
        '
        'LinkLabel10
        '
        Me.LinkLabel10.AutoSize = True
        Me.LinkLabel10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel10.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel10.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel10.Location = New System.Drawing.Point(39, 425)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(25, 15)
        Me.LinkLabel10.TabIndex = 27
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = "INF"
        '
        'LinkLabel11
        '
        Me.LinkLabel11.AutoSize = True
        Me.LinkLabel11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel11.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel11.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel11.Location = New System.Drawing.Point(608, 266)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(27, 15)
        Me.LinkLabel11.TabIndex = 25
        Me.LinkLabel11.TabStop = True
        Me.LinkLabel11.Text = "ICO"
        '
        'LinkLabel12
        '
        Me.LinkLabel12.AutoSize = True
        Me.LinkLabel12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel12.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel12.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel12.Location = New System.Drawing.Point(312, 266)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(49, 15)
        Me.LinkLabel12.TabIndex = 24
        Me.LinkLabel12.TabStop = True
        Me.LinkLabel12.Text = "FOLDER"
        '
        'LinkLabel14
        '
        Me.LinkLabel14.AutoSize = True
        Me.LinkLabel14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel14.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel14.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel14.Location = New System.Drawing.Point(470, 266)
        Me.LinkLabel14.Name = "LinkLabel14"
        Me.LinkLabel14.Size = New System.Drawing.Size(24, 15)
        Me.LinkLabel14.TabIndex = 22
        Me.LinkLabel14.TabStop = True
        Me.LinkLabel14.Text = "GIF"
        '
        'LinkLabel15
        '
        Me.LinkLabel15.AutoSize = True
        Me.LinkLabel15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel15.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel15.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel15.Location = New System.Drawing.Point(55, 266)
        Me.LinkLabel15.Name = "LinkLabel15"
        Me.LinkLabel15.Size = New System.Drawing.Size(38, 15)
        Me.LinkLabel15.TabIndex = 21
        Me.LinkLabel15.TabStop = True
        Me.LinkLabel15.Text = "DRIVE"
        '
        'LinkLabel18
        '
        Me.LinkLabel18.AutoSize = True
        Me.LinkLabel18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel18.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel18.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel18.Location = New System.Drawing.Point(582, 102)
        Me.LinkLabel18.Name = "LinkLabel18"
        Me.LinkLabel18.Size = New System.Drawing.Size(69, 15)
        Me.LinkLabel18.TabIndex = 20
        Me.LinkLabel18.TabStop = True
        Me.LinkLabel18.Text = "DIRECTORY"
        '
        'LinkLabel19
        '
        Me.LinkLabel19.AutoSize = True
        Me.LinkLabel19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel19.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel19.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel19.Location = New System.Drawing.Point(181, 266)
        Me.LinkLabel19.Name = "LinkLabel19"
        Me.LinkLabel19.Size = New System.Drawing.Size(26, 15)
        Me.LinkLabel19.TabIndex = 19
        Me.LinkLabel19.TabStop = True
        Me.LinkLabel19.Text = "EXE"
        '
        'LinkLabel20
        '
        Me.LinkLabel20.AutoSize = True
        Me.LinkLabel20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel20.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel20.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel20.Location = New System.Drawing.Point(324, 102)
        Me.LinkLabel20.Name = "LinkLabel20"
        Me.LinkLabel20.Size = New System.Drawing.Size(32, 15)
        Me.LinkLabel20.TabIndex = 16
        Me.LinkLabel20.TabStop = True
        Me.LinkLabel20.Text = "BMP"
        '
        'LinkLabel27
        '
        Me.LinkLabel27.AutoSize = True
        Me.LinkLabel27.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel27.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel27.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel27.Location = New System.Drawing.Point(175, 102)
        Me.LinkLabel27.Name = "LinkLabel27"
        Me.LinkLabel27.Size = New System.Drawing.Size(29, 15)
        Me.LinkLabel27.TabIndex = 15
        Me.LinkLabel27.TabStop = True
        Me.LinkLabel27.Text = "BAT"
        '
        'LinkLabel28
        '
        Me.LinkLabel28.AutoSize = True
        Me.LinkLabel28.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel28.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel28.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel28.Location = New System.Drawing.Point(31, 102)
        Me.LinkLabel28.Name = "LinkLabel28"
        Me.LinkLabel28.Size = New System.Drawing.Size(25, 15)
        Me.LinkLabel28.TabIndex = 14
        Me.LinkLabel28.TabStop = True
        Me.LinkLabel28.Text = "AVI"
        '
        'vinf
        '
        Me.vinf.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vinf.Image = CType(resources.GetObject("vinf.Image"), System.Drawing.Image)
        Me.vinf.Location = New System.Drawing.Point(18, 334)
        Me.vinf.Name = "vinf"
        Me.vinf.Size = New System.Drawing.Size(92, 85)
        Me.vinf.TabIndex = 13
        Me.vinf.TabStop = False
        '
        'vico
        '
        Me.vico.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vico.Image = CType(resources.GetObject("vico.Image"), System.Drawing.Image)
        Me.vico.Location = New System.Drawing.Point(585, 175)
        Me.vico.Name = "vico"
        Me.vico.Size = New System.Drawing.Size(92, 85)
        Me.vico.TabIndex = 11
        Me.vico.TabStop = False
        '
        'vfol
        '
        Me.vfol.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vfol.Image = CType(resources.GetObject("vfol.Image"), System.Drawing.Image)
        Me.vfol.Location = New System.Drawing.Point(315, 175)
        Me.vfol.Name = "vfol"
        Me.vfol.Size = New System.Drawing.Size(92, 85)
        Me.vfol.TabIndex = 10
        Me.vfol.TabStop = False
        '
        'vdri
        '
        Me.vdri.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vdri.Image = CType(resources.GetObject("vdri.Image"), System.Drawing.Image)
        Me.vdri.Location = New System.Drawing.Point(14, 175)
        Me.vdri.Name = "vdri"
        Me.vdri.Size = New System.Drawing.Size(104, 85)
        Me.vdri.TabIndex = 9
        Me.vdri.TabStop = False
        '
        'vexe
        '
        Me.vexe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vexe.Image = CType(resources.GetObject("vexe.Image"), System.Drawing.Image)
        Me.vexe.Location = New System.Drawing.Point(164, 175)
        Me.vexe.Name = "vexe"
        Me.vexe.Size = New System.Drawing.Size(92, 85)
        Me.vexe.TabIndex = 8
        Me.vexe.TabStop = False
        '
        'vgif
        '
        Me.vgif.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vgif.Image = CType(resources.GetObject("vgif.Image"), System.Drawing.Image)
        Me.vgif.Location = New System.Drawing.Point(444, 183)
        Me.vgif.Name = "vgif"
        Me.vgif.Size = New System.Drawing.Size(92, 71)
        Me.vgif.TabIndex = 6
        Me.vgif.TabStop = False
        '
        'vvbmp
        '
        Me.vvbmp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vvbmp.Image = CType(resources.GetObject("vvbmp.Image"), System.Drawing.Image)
        Me.vvbmp.Location = New System.Drawing.Point(294, 16)
        Me.vvbmp.Name = "vvbmp"
        Me.vvbmp.Size = New System.Drawing.Size(92, 85)
        Me.vvbmp.TabIndex = 2
        Me.vvbmp.TabStop = False
        '
        'vbmp
        '
        Me.vbmp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vbmp.Image = CType(resources.GetObject("vbmp.Image"), System.Drawing.Image)
        Me.vbmp.Location = New System.Drawing.Point(149, 16)
        Me.vbmp.Name = "vbmp"
        Me.vbmp.Size = New System.Drawing.Size(98, 85)
        Me.vbmp.TabIndex = 1
        Me.vbmp.TabStop = False
        '
        'vavi
        '
        Me.vavi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vavi.Image = CType(resources.GetObject("vavi.Image"), System.Drawing.Image)
        Me.vavi.Location = New System.Drawing.Point(18, 12)
        Me.vavi.Name = "vavi"
        Me.vavi.Size = New System.Drawing.Size(92, 85)
        Me.vavi.TabIndex = 0
        Me.vavi.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.Window
        Me.Panel4.Controls.Add(Me.LinkLabel29)
        Me.Panel4.Controls.Add(Me.vjpeg)
        Me.Panel4.Controls.Add(Me.vxml)
        Me.Panel4.Controls.Add(Me.LinkLabel33)
        Me.Panel4.Controls.Add(Me.vzip)
        Me.Panel4.Controls.Add(Me.LinkLabel34)
        Me.Panel4.Controls.Add(Me.LinkLabel35)
        Me.Panel4.Controls.Add(Me.LinkLabel36)
        Me.Panel4.Controls.Add(Me.LinkLabel37)
        Me.Panel4.Controls.Add(Me.LinkLabel38)
        Me.Panel4.Controls.Add(Me.LinkLabel39)
        Me.Panel4.Controls.Add(Me.LinkLabel40)
        Me.Panel4.Controls.Add(Me.LinkLabel41)
        Me.Panel4.Controls.Add(Me.LinkLabel42)
        Me.Panel4.Controls.Add(Me.LinkLabel43)
        Me.Panel4.Controls.Add(Me.LinkLabel44)
        Me.Panel4.Controls.Add(Me.LinkLabel45)
        Me.Panel4.Controls.Add(Me.LinkLabel46)
        Me.Panel4.Controls.Add(Me.vvxml)
        Me.Panel4.Controls.Add(Me.vwmv)
        Me.Panel4.Controls.Add(Me.vwma)
        Me.Panel4.Controls.Add(Me.vtif)
        Me.Panel4.Controls.Add(Me.vreg)
        Me.Panel4.Controls.Add(Me.vvbs)
        Me.Panel4.Controls.Add(Me.vtxt)
        Me.Panel4.Controls.Add(Me.vmsc)
        Me.Panel4.Controls.Add(Me.vmpeg)
        Me.Panel4.Controls.Add(Me.vmp3)
        Me.Panel4.Controls.Add(Me.vlnk)
        Me.Panel4.Controls.Add(Me.vjs)
        Me.Panel4.Location = New System.Drawing.Point(168, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(696, 449)
        Me.Panel4.TabIndex = 15
        '
        'LinkLabel29
        '
        Me.LinkLabel29.AutoSize = True
        Me.LinkLabel29.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel29.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel29.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel29.Location = New System.Drawing.Point(43, 104)
        Me.LinkLabel29.Name = "LinkLabel29"
        Me.LinkLabel29.Size = New System.Drawing.Size(32, 15)
        Me.LinkLabel29.TabIndex = 35
        Me.LinkLabel29.TabStop = True
        Me.LinkLabel29.Text = "JPEG"
        '
        'vjpeg
        '
        Me.vjpeg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vjpeg.Image = CType(resources.GetObject("vjpeg.Image"), System.Drawing.Image)
        Me.vjpeg.Location = New System.Drawing.Point(12, 26)
        Me.vjpeg.Name = "vjpeg"
        Me.vjpeg.Size = New System.Drawing.Size(92, 73)
        Me.vjpeg.TabIndex = 34
        Me.vjpeg.TabStop = False
        '
        'vxml
        '
        Me.vxml.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vxml.Image = CType(resources.GetObject("vxml.Image"), System.Drawing.Image)
        Me.vxml.Location = New System.Drawing.Point(303, 169)
        Me.vxml.Name = "vxml"
        Me.vxml.Size = New System.Drawing.Size(92, 85)
        Me.vxml.TabIndex = 33
        Me.vxml.TabStop = False
        '
        'LinkLabel33
        '
        Me.LinkLabel33.AutoSize = True
        Me.LinkLabel33.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel33.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel33.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel33.Location = New System.Drawing.Point(613, 412)
        Me.LinkLabel33.Name = "LinkLabel33"
        Me.LinkLabel33.Size = New System.Drawing.Size(24, 15)
        Me.LinkLabel33.TabIndex = 29
        Me.LinkLabel33.TabStop = True
        Me.LinkLabel33.Text = "ZIP"
        '
        'vzip
        '
        Me.vzip.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vzip.Image = CType(resources.GetObject("vzip.Image"), System.Drawing.Image)
        Me.vzip.Location = New System.Drawing.Point(585, 324)
        Me.vzip.Name = "vzip"
        Me.vzip.Size = New System.Drawing.Size(92, 91)
        Me.vzip.TabIndex = 28
        Me.vzip.TabStop = False
        '
        'LinkLabel34
        '
        Me.LinkLabel34.AutoSize = True
        Me.LinkLabel34.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel34.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel34.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel34.Location = New System.Drawing.Point(474, 412)
        Me.LinkLabel34.Name = "LinkLabel34"
        Me.LinkLabel34.Size = New System.Drawing.Size(31, 15)
        Me.LinkLabel34.TabIndex = 26
        Me.LinkLabel34.TabStop = True
        Me.LinkLabel34.Text = "XML"
        '
        'LinkLabel35
        '
        Me.LinkLabel35.AutoSize = True
        Me.LinkLabel35.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel35.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel35.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel35.Location = New System.Drawing.Point(326, 412)
        Me.LinkLabel35.Name = "LinkLabel35"
        Me.LinkLabel35.Size = New System.Drawing.Size(36, 15)
        Me.LinkLabel35.TabIndex = 25
        Me.LinkLabel35.TabStop = True
        Me.LinkLabel35.Text = "WMV"
        '
        'LinkLabel36
        '
        Me.LinkLabel36.AutoSize = True
        Me.LinkLabel36.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel36.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel36.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel36.Location = New System.Drawing.Point(181, 412)
        Me.LinkLabel36.Name = "LinkLabel36"
        Me.LinkLabel36.Size = New System.Drawing.Size(37, 15)
        Me.LinkLabel36.TabIndex = 24
        Me.LinkLabel36.TabStop = True
        Me.LinkLabel36.Text = "WMA"
        '
        'LinkLabel37
        '
        Me.LinkLabel37.AutoSize = True
        Me.LinkLabel37.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel37.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel37.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel37.Location = New System.Drawing.Point(43, 412)
        Me.LinkLabel37.Name = "LinkLabel37"
        Me.LinkLabel37.Size = New System.Drawing.Size(27, 15)
        Me.LinkLabel37.TabIndex = 23
        Me.LinkLabel37.TabStop = True
        Me.LinkLabel37.Text = "VBS"
        '
        'LinkLabel38
        '
        Me.LinkLabel38.AutoSize = True
        Me.LinkLabel38.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel38.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel38.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel38.Location = New System.Drawing.Point(617, 263)
        Me.LinkLabel38.Name = "LinkLabel38"
        Me.LinkLabel38.Size = New System.Drawing.Size(34, 15)
        Me.LinkLabel38.TabIndex = 22
        Me.LinkLabel38.TabStop = True
        Me.LinkLabel38.Text = "TEXT"
        '
        'LinkLabel39
        '
        Me.LinkLabel39.AutoSize = True
        Me.LinkLabel39.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel39.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel39.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel39.Location = New System.Drawing.Point(469, 263)
        Me.LinkLabel39.Name = "LinkLabel39"
        Me.LinkLabel39.Size = New System.Drawing.Size(23, 15)
        Me.LinkLabel39.TabIndex = 21
        Me.LinkLabel39.TabStop = True
        Me.LinkLabel39.Text = "TIF"
        '
        'LinkLabel40
        '
        Me.LinkLabel40.AutoSize = True
        Me.LinkLabel40.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel40.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel40.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel40.Location = New System.Drawing.Point(324, 263)
        Me.LinkLabel40.Name = "LinkLabel40"
        Me.LinkLabel40.Size = New System.Drawing.Size(28, 15)
        Me.LinkLabel40.TabIndex = 20
        Me.LinkLabel40.TabStop = True
        Me.LinkLabel40.Text = "SCR"
        '
        'LinkLabel41
        '
        Me.LinkLabel41.AutoSize = True
        Me.LinkLabel41.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel41.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel41.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel41.Location = New System.Drawing.Point(187, 263)
        Me.LinkLabel41.Name = "LinkLabel41"
        Me.LinkLabel41.Size = New System.Drawing.Size(28, 15)
        Me.LinkLabel41.TabIndex = 19
        Me.LinkLabel41.TabStop = True
        Me.LinkLabel41.Text = "REG"
        '
        'LinkLabel42
        '
        Me.LinkLabel42.AutoSize = True
        Me.LinkLabel42.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel42.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel42.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel42.Location = New System.Drawing.Point(41, 263)
        Me.LinkLabel42.Name = "LinkLabel42"
        Me.LinkLabel42.Size = New System.Drawing.Size(32, 15)
        Me.LinkLabel42.TabIndex = 18
        Me.LinkLabel42.TabStop = True
        Me.LinkLabel42.Text = "MSC"
        '
        'LinkLabel43
        '
        Me.LinkLabel43.AutoSize = True
        Me.LinkLabel43.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel43.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel43.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel43.Location = New System.Drawing.Point(605, 104)
        Me.LinkLabel43.Name = "LinkLabel43"
        Me.LinkLabel43.Size = New System.Drawing.Size(39, 15)
        Me.LinkLabel43.TabIndex = 17
        Me.LinkLabel43.TabStop = True
        Me.LinkLabel43.Text = "MPEG"
        '
        'LinkLabel44
        '
        Me.LinkLabel44.AutoSize = True
        Me.LinkLabel44.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel44.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel44.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel44.Location = New System.Drawing.Point(465, 104)
        Me.LinkLabel44.Name = "LinkLabel44"
        Me.LinkLabel44.Size = New System.Drawing.Size(31, 15)
        Me.LinkLabel44.TabIndex = 16
        Me.LinkLabel44.TabStop = True
        Me.LinkLabel44.Text = "MP3"
        '
        'LinkLabel45
        '
        Me.LinkLabel45.AutoSize = True
        Me.LinkLabel45.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel45.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel45.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel45.Location = New System.Drawing.Point(330, 104)
        Me.LinkLabel45.Name = "LinkLabel45"
        Me.LinkLabel45.Size = New System.Drawing.Size(29, 15)
        Me.LinkLabel45.TabIndex = 15
        Me.LinkLabel45.TabStop = True
        Me.LinkLabel45.Text = "LNK"
        '
        'LinkLabel46
        '
        Me.LinkLabel46.AutoSize = True
        Me.LinkLabel46.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel46.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel46.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel46.Location = New System.Drawing.Point(192, 104)
        Me.LinkLabel46.Name = "LinkLabel46"
        Me.LinkLabel46.Size = New System.Drawing.Size(17, 15)
        Me.LinkLabel46.TabIndex = 14
        Me.LinkLabel46.TabStop = True
        Me.LinkLabel46.Text = "JS"
        '
        'vvxml
        '
        Me.vvxml.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vvxml.Image = CType(resources.GetObject("vvxml.Image"), System.Drawing.Image)
        Me.vvxml.Location = New System.Drawing.Point(444, 324)
        Me.vvxml.Name = "vvxml"
        Me.vvxml.Size = New System.Drawing.Size(92, 91)
        Me.vvxml.TabIndex = 12
        Me.vvxml.TabStop = False
        '
        'vwmv
        '
        Me.vwmv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vwmv.Image = CType(resources.GetObject("vwmv.Image"), System.Drawing.Image)
        Me.vwmv.Location = New System.Drawing.Point(303, 324)
        Me.vwmv.Name = "vwmv"
        Me.vwmv.Size = New System.Drawing.Size(92, 85)
        Me.vwmv.TabIndex = 11
        Me.vwmv.TabStop = False
        '
        'vwma
        '
        Me.vwma.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vwma.Image = CType(resources.GetObject("vwma.Image"), System.Drawing.Image)
        Me.vwma.Location = New System.Drawing.Point(164, 324)
        Me.vwma.Name = "vwma"
        Me.vwma.Size = New System.Drawing.Size(92, 85)
        Me.vwma.TabIndex = 10
        Me.vwma.TabStop = False
        '
        'vtif
        '
        Me.vtif.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vtif.Image = CType(resources.GetObject("vtif.Image"), System.Drawing.Image)
        Me.vtif.Location = New System.Drawing.Point(432, 169)
        Me.vtif.Name = "vtif"
        Me.vtif.Size = New System.Drawing.Size(104, 85)
        Me.vtif.TabIndex = 9
        Me.vtif.TabStop = False
        '
        'vreg
        '
        Me.vreg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vreg.Image = CType(resources.GetObject("vreg.Image"), System.Drawing.Image)
        Me.vreg.Location = New System.Drawing.Point(164, 169)
        Me.vreg.Name = "vreg"
        Me.vreg.Size = New System.Drawing.Size(92, 85)
        Me.vreg.TabIndex = 8
        Me.vreg.TabStop = False
        '
        'vvbs
        '
        Me.vvbs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vvbs.Image = CType(resources.GetObject("vvbs.Image"), System.Drawing.Image)
        Me.vvbs.Location = New System.Drawing.Point(14, 324)
        Me.vvbs.Name = "vvbs"
        Me.vvbs.Size = New System.Drawing.Size(92, 85)
        Me.vvbs.TabIndex = 7
        Me.vvbs.TabStop = False
        '
        'vtxt
        '
        Me.vtxt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vtxt.Image = CType(resources.GetObject("vtxt.Image"), System.Drawing.Image)
        Me.vtxt.Location = New System.Drawing.Point(585, 171)
        Me.vtxt.Name = "vtxt"
        Me.vtxt.Size = New System.Drawing.Size(92, 99)
        Me.vtxt.TabIndex = 6
        Me.vtxt.TabStop = False
        '
        'vmsc
        '
        Me.vmsc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vmsc.Image = CType(resources.GetObject("vmsc.Image"), System.Drawing.Image)
        Me.vmsc.Location = New System.Drawing.Point(23, 183)
        Me.vmsc.Name = "vmsc"
        Me.vmsc.Size = New System.Drawing.Size(92, 64)
        Me.vmsc.TabIndex = 4
        Me.vmsc.TabStop = False
        '
        'vmpeg
        '
        Me.vmpeg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vmpeg.Image = CType(resources.GetObject("vmpeg.Image"), System.Drawing.Image)
        Me.vmpeg.Location = New System.Drawing.Point(585, 14)
        Me.vmpeg.Name = "vmpeg"
        Me.vmpeg.Size = New System.Drawing.Size(92, 85)
        Me.vmpeg.TabIndex = 3
        Me.vmpeg.TabStop = False
        '
        'vmp3
        '
        Me.vmp3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vmp3.Image = CType(resources.GetObject("vmp3.Image"), System.Drawing.Image)
        Me.vmp3.Location = New System.Drawing.Point(444, 14)
        Me.vmp3.Name = "vmp3"
        Me.vmp3.Size = New System.Drawing.Size(92, 85)
        Me.vmp3.TabIndex = 2
        Me.vmp3.TabStop = False
        '
        'vlnk
        '
        Me.vlnk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vlnk.Image = CType(resources.GetObject("vlnk.Image"), System.Drawing.Image)
        Me.vlnk.Location = New System.Drawing.Point(297, 16)
        Me.vlnk.Name = "vlnk"
        Me.vlnk.Size = New System.Drawing.Size(98, 85)
        Me.vlnk.TabIndex = 1
        Me.vlnk.TabStop = False
        '
        'vjs
        '
        Me.vjs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vjs.Image = CType(resources.GetObject("vjs.Image"), System.Drawing.Image)
        Me.vjs.Location = New System.Drawing.Point(164, 21)
        Me.vjs.Name = "vjs"
        Me.vjs.Size = New System.Drawing.Size(92, 88)
        Me.vjs.TabIndex = 0
        Me.vjs.TabStop = False
        '
        'Windows7p1
        '
        Me.Windows7p1.AutoSize = True
        Me.Windows7p1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Windows7p1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Windows7p1.LinkColor = System.Drawing.Color.White
        Me.Windows7p1.Location = New System.Drawing.Point(12, 63)
        Me.Windows7p1.Name = "Windows7p1"
        Me.Windows7p1.Size = New System.Drawing.Size(88, 17)
        Me.Windows7p1.TabIndex = 8
        Me.Windows7p1.TabStop = True
        Me.Windows7p1.Text = "Fix Files (A - I)"
        '
        'Windows7p2
        '
        Me.Windows7p2.AutoSize = True
        Me.Windows7p2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Windows7p2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Windows7p2.LinkColor = System.Drawing.Color.White
        Me.Windows7p2.Location = New System.Drawing.Point(12, 102)
        Me.Windows7p2.Name = "Windows7p2"
        Me.Windows7p2.Size = New System.Drawing.Size(87, 17)
        Me.Windows7p2.TabIndex = 9
        Me.Windows7p2.TabStop = True
        Me.Windows7p2.Text = "Fix Files (I - Z)"
        '
        'Welcome
        '
        Me.Welcome.AutoSize = True
        Me.Welcome.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Welcome.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Welcome.LinkColor = System.Drawing.Color.White
        Me.Welcome.Location = New System.Drawing.Point(12, 24)
        Me.Welcome.Name = "Welcome"
        Me.Welcome.Size = New System.Drawing.Size(62, 17)
        Me.Welcome.TabIndex = 11
        Me.Welcome.TabStop = True
        Me.Welcome.Text = "Welcome"
        '
        'PictureBox35
        '
        Me.PictureBox35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox35.Image = CType(resources.GetObject("PictureBox35.Image"), System.Drawing.Image)
        Me.PictureBox35.Location = New System.Drawing.Point(38, 324)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(97, 86)
        Me.PictureBox35.TabIndex = 1
        Me.PictureBox35.TabStop = False
        '
        'About
        '
        Me.About.AutoSize = True
        Me.About.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.About.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.About.LinkColor = System.Drawing.Color.White
        Me.About.Location = New System.Drawing.Point(12, 141)
        Me.About.Name = "About"
        Me.About.Size = New System.Drawing.Size(43, 17)
        Me.About.TabIndex = 13
        Me.About.TabStop = True
        Me.About.Text = "About"
        '
        'Vistap1
        '
        Me.Vistap1.AutoSize = True
        Me.Vistap1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vistap1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Vistap1.LinkColor = System.Drawing.Color.White
        Me.Vistap1.Location = New System.Drawing.Point(12, 63)
        Me.Vistap1.Name = "Vistap1"
        Me.Vistap1.Size = New System.Drawing.Size(88, 17)
        Me.Vistap1.TabIndex = 16
        Me.Vistap1.TabStop = True
        Me.Vistap1.Text = "Fix Files (A - I)"
        '
        'Vistap2
        '
        Me.Vistap2.AutoSize = True
        Me.Vistap2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vistap2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Vistap2.LinkColor = System.Drawing.Color.White
        Me.Vistap2.Location = New System.Drawing.Point(12, 102)
        Me.Vistap2.Name = "Vistap2"
        Me.Vistap2.Size = New System.Drawing.Size(87, 17)
        Me.Vistap2.TabIndex = 17
        Me.Vistap2.TabStop = True
        Me.Vistap2.Text = "Fix Files (I - Z)"
        '
        'LinkLabel47
        '
        Me.LinkLabel47.AutoSize = True
        Me.LinkLabel47.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel47.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel47.LinkColor = System.Drawing.Color.White
        Me.LinkLabel47.Location = New System.Drawing.Point(19, 412)
        Me.LinkLabel47.Name = "LinkLabel47"
        Me.LinkLabel47.Size = New System.Drawing.Size(116, 17)
        Me.LinkLabel47.TabIndex = 18
        Me.LinkLabel47.TabStop = True
        Me.LinkLabel47.Text = "Contoso Tips"
        '
        'Windows7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Teal
        Me.ClientSize = New System.Drawing.Size(864, 448)
        Me.Controls.Add(Me.LinkLabel47)
        Me.Controls.Add(Me.Vistap2)
        Me.Controls.Add(Me.Vistap1)
        Me.Controls.Add(Me.About)
        Me.Controls.Add(Me.PictureBox35)
        Me.Controls.Add(Me.Welcome)
        Me.Controls.Add(Me.Windows7p2)
        Me.Controls.Add(Me.Windows7p1)
        Me.Controls.Add(Me.welcomepanel)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Aboutpanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Windows7"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "File Association Fixer v 1.0"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.welcomepanel.ResumeLayout(False)
        Me.welcomepanel.PerformLayout()
        Me.Aboutpanel.ResumeLayout(False)
        Me.Aboutpanel.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.vcom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vdir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vinf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vfol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vdri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vexe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vgif, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vvbmp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vbmp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vavi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.vjpeg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vxml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vzip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vvxml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vwmv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vwma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vtif, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vreg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vvbs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vtxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vmsc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vmpeg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vmp3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vlnk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vjs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
