Partial Class frm45_Petajab
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ChartArea9 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend7 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea10 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend8 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series8 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm45_Petajab))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.pRight = New System.Windows.Forms.Panel()
        Me.pRiwayat = New System.Windows.Forms.Panel()
        Me.pHeadRw = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PicL5 = New System.Windows.Forms.PictureBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PicL4 = New System.Windows.Forms.PictureBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PicL3 = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PicL2 = New System.Windows.Forms.PictureBox()
        Me.pPendik = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PicL1 = New System.Windows.Forms.PictureBox()
        Me.P3 = New System.Windows.Forms.Panel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.DGVLatPim = New System.Windows.Forms.DataGridView()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtPim1 = New System.Windows.Forms.TextBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.lblLatPim = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtPim8 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtPim5 = New System.Windows.Forms.TextBox()
        Me.txtPim4 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtPim7 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtPim6 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtPim3 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtPim2 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtPim0 = New System.Windows.Forms.TextBox()
        Me.P4 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.grdLat = New System.Windows.Forms.DataGridView()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel66 = New System.Windows.Forms.Panel()
        Me.Panel65 = New System.Windows.Forms.Panel()
        Me.Panel64 = New System.Windows.Forms.Panel()
        Me.Panel63 = New System.Windows.Forms.Panel()
        Me.Panel62 = New System.Windows.Forms.Panel()
        Me.Panel61 = New System.Windows.Forms.Panel()
        Me.Panel60 = New System.Windows.Forms.Panel()
        Me.Panel59 = New System.Windows.Forms.Panel()
        Me.lblLat = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.tDik7 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.tDik4 = New System.Windows.Forms.TextBox()
        Me.tDik3 = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.tDik6 = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.tDik5 = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.tDik2 = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.tDik1 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.tDik0 = New System.Windows.Forms.TextBox()
        Me.P2 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.grdDik = New System.Windows.Forms.DataGridView()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel58 = New System.Windows.Forms.Panel()
        Me.Panel57 = New System.Windows.Forms.Panel()
        Me.Panel56 = New System.Windows.Forms.Panel()
        Me.Panel55 = New System.Windows.Forms.Panel()
        Me.Panel54 = New System.Windows.Forms.Panel()
        Me.Panel53 = New System.Windows.Forms.Panel()
        Me.Panel52 = New System.Windows.Forms.Panel()
        Me.Panel51 = New System.Windows.Forms.Panel()
        Me.Panel50 = New System.Windows.Forms.Panel()
        Me.txtDik8 = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.txtDik7 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.txtDik4 = New System.Windows.Forms.TextBox()
        Me.txtDik3 = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.txtDik6 = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.txtDik5 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.txtDik2 = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.txtDik1 = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.txtDik0 = New System.Windows.Forms.TextBox()
        Me.p1 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.grdJab = New System.Windows.Forms.DataGridView()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.lblJabatan = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.tJab5 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.tJab2 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.tJab3 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.tJab4 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.tJab1 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.tJab0 = New System.Windows.Forms.TextBox()
        Me.P5 = New System.Windows.Forms.Panel()
        Me.pChart0 = New System.Windows.Forms.Panel()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Panel79 = New System.Windows.Forms.Panel()
        Me.Panel84 = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.pChart1 = New System.Windows.Forms.Panel()
        Me.Chart2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Panel81 = New System.Windows.Forms.Panel()
        Me.Panel85 = New System.Windows.Forms.Panel()
        Me.lblPresensi = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txt4 = New System.Windows.Forms.TextBox()
        Me.txt0 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pic = New System.Windows.Forms.PictureBox()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.txt3 = New System.Windows.Forms.TextBox()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt7 = New System.Windows.Forms.TextBox()
        Me.txt5 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt6 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pTree = New System.Windows.Forms.Panel()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.pTop = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.Panel2.SuspendLayout()
        Me.pRight.SuspendLayout()
        Me.pRiwayat.SuspendLayout()
        Me.pHeadRw.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.PicL5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.PicL4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.PicL3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.PicL2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pPendik.SuspendLayout()
        CType(Me.PicL1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P3.SuspendLayout()
        Me.Panel23.SuspendLayout()
        CType(Me.DGVLatPim, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        Me.P4.SuspendLayout()
        Me.Panel13.SuspendLayout()
        CType(Me.grdLat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        Me.P2.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.grdDik, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.p1.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.grdJab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.P5.SuspendLayout()
        Me.pChart0.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel79.SuspendLayout()
        Me.pChart1.SuspendLayout()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel81.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pTree.SuspendLayout()
        Me.pTop.SuspendLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Panel2.Controls.Add(Me.pRight)
        Me.Panel2.Controls.Add(Me.pTree)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 96)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1864, 694)
        Me.Panel2.TabIndex = 221
        '
        'pRight
        '
        Me.pRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.pRight.Controls.Add(Me.pRiwayat)
        Me.pRight.Controls.Add(Me.Panel4)
        Me.pRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pRight.Location = New System.Drawing.Point(736, 0)
        Me.pRight.Name = "pRight"
        Me.pRight.Size = New System.Drawing.Size(1128, 694)
        Me.pRight.TabIndex = 249
        '
        'pRiwayat
        '
        Me.pRiwayat.Controls.Add(Me.pHeadRw)
        Me.pRiwayat.Controls.Add(Me.P3)
        Me.pRiwayat.Controls.Add(Me.P4)
        Me.pRiwayat.Controls.Add(Me.P2)
        Me.pRiwayat.Controls.Add(Me.p1)
        Me.pRiwayat.Controls.Add(Me.P5)
        Me.pRiwayat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pRiwayat.Location = New System.Drawing.Point(0, 261)
        Me.pRiwayat.Name = "pRiwayat"
        Me.pRiwayat.Size = New System.Drawing.Size(1128, 433)
        Me.pRiwayat.TabIndex = 285
        '
        'pHeadRw
        '
        Me.pHeadRw.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.pHeadRw.Controls.Add(Me.Panel7)
        Me.pHeadRw.Controls.Add(Me.Panel6)
        Me.pHeadRw.Controls.Add(Me.Panel5)
        Me.pHeadRw.Controls.Add(Me.Panel3)
        Me.pHeadRw.Controls.Add(Me.pPendik)
        Me.pHeadRw.Location = New System.Drawing.Point(0, 0)
        Me.pHeadRw.Name = "pHeadRw"
        Me.pHeadRw.Size = New System.Drawing.Size(933, 35)
        Me.pHeadRw.TabIndex = 6
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.Panel7.Controls.Add(Me.Label14)
        Me.Panel7.Controls.Add(Me.PicL5)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel7.Location = New System.Drawing.Point(606, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(132, 35)
        Me.Panel7.TabIndex = 7
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri Light", 10.0!)
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(41, 5)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(65, 24)
        Me.Label14.TabIndex = 269
        Me.Label14.Text = "Kinerja"
        '
        'PicL5
        '
        Me.PicL5.Dock = System.Windows.Forms.DockStyle.Left
        Me.PicL5.Image = My.Resources.Resources.BlackRightArrowTua
        Me.PicL5.Location = New System.Drawing.Point(0, 0)
        Me.PicL5.Name = "PicL5"
        Me.PicL5.Size = New System.Drawing.Size(35, 35)
        Me.PicL5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicL5.TabIndex = 2
        Me.PicL5.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.Panel6.Controls.Add(Me.Label13)
        Me.Panel6.Controls.Add(Me.PicL4)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel6.Location = New System.Drawing.Point(437, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(169, 35)
        Me.Panel6.TabIndex = 6
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri Light", 10.0!)
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(40, 5)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(109, 24)
        Me.Label13.TabIndex = 269
        Me.Label13.Text = "Diklat Teknis"
        '
        'PicL4
        '
        Me.PicL4.Dock = System.Windows.Forms.DockStyle.Left
        Me.PicL4.Image = My.Resources.Resources.BlackRightArrowTua
        Me.PicL4.Location = New System.Drawing.Point(0, 0)
        Me.PicL4.Name = "PicL4"
        Me.PicL4.Size = New System.Drawing.Size(35, 35)
        Me.PicL4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicL4.TabIndex = 2
        Me.PicL4.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.Panel5.Controls.Add(Me.Label12)
        Me.Panel5.Controls.Add(Me.PicL3)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(287, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(150, 35)
        Me.Panel5.TabIndex = 5
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri Light", 10.0!)
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(40, 5)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 24)
        Me.Label12.TabIndex = 269
        Me.Label12.Text = "Diklat Pim"
        '
        'PicL3
        '
        Me.PicL3.Dock = System.Windows.Forms.DockStyle.Left
        Me.PicL3.Image = My.Resources.Resources.BlackRightArrowTua
        Me.PicL3.Location = New System.Drawing.Point(0, 0)
        Me.PicL3.Name = "PicL3"
        Me.PicL3.Size = New System.Drawing.Size(35, 35)
        Me.PicL3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicL3.TabIndex = 2
        Me.PicL3.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.PicL2)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(130, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(157, 35)
        Me.Panel3.TabIndex = 4
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri Light", 10.0!)
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(39, 5)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 24)
        Me.Label11.TabIndex = 269
        Me.Label11.Text = "Pendidikan"
        '
        'PicL2
        '
        Me.PicL2.Dock = System.Windows.Forms.DockStyle.Left
        Me.PicL2.Image = My.Resources.Resources.BlackRightArrowTua
        Me.PicL2.Location = New System.Drawing.Point(0, 0)
        Me.PicL2.Name = "PicL2"
        Me.PicL2.Size = New System.Drawing.Size(35, 35)
        Me.PicL2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicL2.TabIndex = 2
        Me.PicL2.TabStop = False
        '
        'pPendik
        '
        Me.pPendik.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.pPendik.Controls.Add(Me.Label10)
        Me.pPendik.Controls.Add(Me.PicL1)
        Me.pPendik.Dock = System.Windows.Forms.DockStyle.Left
        Me.pPendik.Location = New System.Drawing.Point(0, 0)
        Me.pPendik.Name = "pPendik"
        Me.pPendik.Size = New System.Drawing.Size(130, 35)
        Me.pPendik.TabIndex = 3
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri Light", 10.0!)
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(40, 5)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(70, 24)
        Me.Label10.TabIndex = 269
        Me.Label10.Text = "Jabatan"
        '
        'PicL1
        '
        Me.PicL1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PicL1.Image = My.Resources.Resources.BlackRightArrowTua
        Me.PicL1.Location = New System.Drawing.Point(0, 0)
        Me.PicL1.Name = "PicL1"
        Me.PicL1.Size = New System.Drawing.Size(35, 35)
        Me.PicL1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicL1.TabIndex = 2
        Me.PicL1.TabStop = False
        '
        'P3
        '
        Me.P3.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.P3.Controls.Add(Me.Panel23)
        Me.P3.Controls.Add(Me.Panel14)
        Me.P3.Location = New System.Drawing.Point(20, 72)
        Me.P3.Name = "P3"
        Me.P3.Size = New System.Drawing.Size(1055, 12)
        Me.P3.TabIndex = 3
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.DGVLatPim)
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel23.Location = New System.Drawing.Point(0, 219)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(1055, 0)
        Me.Panel23.TabIndex = 3
        '
        'DGVLatPim
        '
        Me.DGVLatPim.AllowUserToAddRows = False
        Me.DGVLatPim.AllowUserToDeleteRows = False
        Me.DGVLatPim.AllowUserToOrderColumns = True
        Me.DGVLatPim.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.DGVLatPim.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVLatPim.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVLatPim.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVLatPim.EnableHeadersVisualStyles = False
        Me.DGVLatPim.Location = New System.Drawing.Point(0, 0)
        Me.DGVLatPim.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.DGVLatPim.Name = "DGVLatPim"
        Me.DGVLatPim.ReadOnly = True
        Me.DGVLatPim.Size = New System.Drawing.Size(1055, 0)
        Me.DGVLatPim.TabIndex = 345
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.Panel24)
        Me.Panel14.Controls.Add(Me.Label24)
        Me.Panel14.Controls.Add(Me.txtPim1)
        Me.Panel14.Controls.Add(Me.Panel15)
        Me.Panel14.Controls.Add(Me.Panel16)
        Me.Panel14.Controls.Add(Me.Panel17)
        Me.Panel14.Controls.Add(Me.Panel18)
        Me.Panel14.Controls.Add(Me.Panel19)
        Me.Panel14.Controls.Add(Me.Panel20)
        Me.Panel14.Controls.Add(Me.Panel21)
        Me.Panel14.Controls.Add(Me.Panel22)
        Me.Panel14.Controls.Add(Me.lblLatPim)
        Me.Panel14.Controls.Add(Me.Label16)
        Me.Panel14.Controls.Add(Me.txtPim8)
        Me.Panel14.Controls.Add(Me.Label17)
        Me.Panel14.Controls.Add(Me.Label18)
        Me.Panel14.Controls.Add(Me.txtPim5)
        Me.Panel14.Controls.Add(Me.txtPim4)
        Me.Panel14.Controls.Add(Me.Label19)
        Me.Panel14.Controls.Add(Me.txtPim7)
        Me.Panel14.Controls.Add(Me.Label20)
        Me.Panel14.Controls.Add(Me.txtPim6)
        Me.Panel14.Controls.Add(Me.Label21)
        Me.Panel14.Controls.Add(Me.txtPim3)
        Me.Panel14.Controls.Add(Me.Label22)
        Me.Panel14.Controls.Add(Me.txtPim2)
        Me.Panel14.Controls.Add(Me.Label23)
        Me.Panel14.Controls.Add(Me.txtPim0)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel14.Location = New System.Drawing.Point(0, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(1055, 219)
        Me.Panel14.TabIndex = 2
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.White
        Me.Panel24.Location = New System.Drawing.Point(433, 48)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(283, 1)
        Me.Panel24.TabIndex = 395
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(365, 23)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(61, 25)
        Me.Label24.TabIndex = 394
        Me.Label24.Text = "Lokasi"
        '
        'txtPim1
        '
        Me.txtPim1.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.txtPim1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPim1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPim1.ForeColor = System.Drawing.Color.White
        Me.txtPim1.Location = New System.Drawing.Point(433, 20)
        Me.txtPim1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPim1.Name = "txtPim1"
        Me.txtPim1.Size = New System.Drawing.Size(283, 24)
        Me.txtPim1.TabIndex = 393
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.White
        Me.Panel15.Location = New System.Drawing.Point(150, 86)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(298, 1)
        Me.Panel15.TabIndex = 392
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.White
        Me.Panel16.Location = New System.Drawing.Point(713, 165)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(116, 1)
        Me.Panel16.TabIndex = 391
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.White
        Me.Panel17.Location = New System.Drawing.Point(333, 125)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(116, 1)
        Me.Panel17.TabIndex = 390
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.White
        Me.Panel18.Location = New System.Drawing.Point(116, 125)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(116, 1)
        Me.Panel18.TabIndex = 389
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.White
        Me.Panel19.Location = New System.Drawing.Point(597, 125)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(116, 1)
        Me.Panel19.TabIndex = 388
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.White
        Me.Panel20.Location = New System.Drawing.Point(116, 165)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(458, 1)
        Me.Panel20.TabIndex = 387
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.White
        Me.Panel21.Location = New System.Drawing.Point(597, 86)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(116, 1)
        Me.Panel21.TabIndex = 386
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.White
        Me.Panel22.Location = New System.Drawing.Point(264, 47)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(71, 1)
        Me.Panel22.TabIndex = 385
        '
        'lblLatPim
        '
        Me.lblLatPim.AutoSize = True
        Me.lblLatPim.BackColor = System.Drawing.Color.Transparent
        Me.lblLatPim.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLatPim.ForeColor = System.Drawing.Color.White
        Me.lblLatPim.Location = New System.Drawing.Point(9, 182)
        Me.lblLatPim.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLatPim.Name = "lblLatPim"
        Me.lblLatPim.Size = New System.Drawing.Size(320, 25)
        Me.lblLatPim.TabIndex = 364
        Me.lblLatPim.Text = "Telah mengikuti diklat kepemimpinan : "
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(622, 140)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(73, 25)
        Me.Label16.TabIndex = 375
        Me.Label16.Text = "Tanggal"
        '
        'txtPim8
        '
        Me.txtPim8.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.txtPim8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPim8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPim8.ForeColor = System.Drawing.Color.White
        Me.txtPim8.Location = New System.Drawing.Point(713, 137)
        Me.txtPim8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPim8.Name = "txtPim8"
        Me.txtPim8.Size = New System.Drawing.Size(116, 24)
        Me.txtPim8.TabIndex = 374
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(9, 140)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(87, 25)
        Me.Label17.TabIndex = 373
        Me.Label17.Text = "No STTPL"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(41, 100)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(55, 25)
        Me.Label18.TabIndex = 372
        Me.Label18.Text = "Mulai"
        '
        'txtPim5
        '
        Me.txtPim5.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.txtPim5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPim5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPim5.ForeColor = System.Drawing.Color.White
        Me.txtPim5.Location = New System.Drawing.Point(333, 97)
        Me.txtPim5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPim5.Name = "txtPim5"
        Me.txtPim5.Size = New System.Drawing.Size(116, 24)
        Me.txtPim5.TabIndex = 371
        '
        'txtPim4
        '
        Me.txtPim4.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.txtPim4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPim4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPim4.ForeColor = System.Drawing.Color.White
        Me.txtPim4.Location = New System.Drawing.Point(116, 97)
        Me.txtPim4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPim4.Name = "txtPim4"
        Me.txtPim4.Size = New System.Drawing.Size(116, 24)
        Me.txtPim4.TabIndex = 370
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(510, 100)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(74, 25)
        Me.Label19.TabIndex = 369
        Me.Label19.Text = "Jml Jam"
        '
        'txtPim7
        '
        Me.txtPim7.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.txtPim7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPim7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPim7.ForeColor = System.Drawing.Color.White
        Me.txtPim7.Location = New System.Drawing.Point(116, 137)
        Me.txtPim7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPim7.Name = "txtPim7"
        Me.txtPim7.Size = New System.Drawing.Size(458, 24)
        Me.txtPim7.TabIndex = 368
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(247, 100)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(71, 25)
        Me.Label20.TabIndex = 367
        Me.Label20.Text = "Sampai"
        '
        'txtPim6
        '
        Me.txtPim6.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.txtPim6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPim6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPim6.ForeColor = System.Drawing.Color.White
        Me.txtPim6.Location = New System.Drawing.Point(597, 97)
        Me.txtPim6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPim6.Name = "txtPim6"
        Me.txtPim6.Size = New System.Drawing.Size(116, 24)
        Me.txtPim6.TabIndex = 366
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(497, 61)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(88, 25)
        Me.Label21.TabIndex = 365
        Me.Label21.Text = "Angkatan"
        '
        'txtPim3
        '
        Me.txtPim3.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.txtPim3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPim3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPim3.ForeColor = System.Drawing.Color.White
        Me.txtPim3.Location = New System.Drawing.Point(597, 58)
        Me.txtPim3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPim3.Name = "txtPim3"
        Me.txtPim3.Size = New System.Drawing.Size(116, 24)
        Me.txtPim3.TabIndex = 363
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(13, 22)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(244, 25)
        Me.Label22.TabIndex = 362
        Me.Label22.Text = "Diklat Kepemimpinan Tingkat"
        '
        'txtPim2
        '
        Me.txtPim2.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.txtPim2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPim2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPim2.ForeColor = System.Drawing.Color.White
        Me.txtPim2.Location = New System.Drawing.Point(150, 58)
        Me.txtPim2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPim2.Name = "txtPim2"
        Me.txtPim2.Size = New System.Drawing.Size(298, 24)
        Me.txtPim2.TabIndex = 361
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(12, 61)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(127, 25)
        Me.Label23.TabIndex = 360
        Me.Label23.Text = "Penyelenggara"
        '
        'txtPim0
        '
        Me.txtPim0.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.txtPim0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPim0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPim0.ForeColor = System.Drawing.Color.White
        Me.txtPim0.Location = New System.Drawing.Point(264, 19)
        Me.txtPim0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPim0.Name = "txtPim0"
        Me.txtPim0.Size = New System.Drawing.Size(71, 24)
        Me.txtPim0.TabIndex = 359
        '
        'P4
        '
        Me.P4.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.P4.Controls.Add(Me.Panel13)
        Me.P4.Controls.Add(Me.Panel12)
        Me.P4.Location = New System.Drawing.Point(22, 90)
        Me.P4.Name = "P4"
        Me.P4.Size = New System.Drawing.Size(1053, 10)
        Me.P4.TabIndex = 4
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.grdLat)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(0, 219)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1053, 0)
        Me.Panel13.TabIndex = 2
        '
        'grdLat
        '
        Me.grdLat.AllowUserToAddRows = False
        Me.grdLat.AllowUserToDeleteRows = False
        Me.grdLat.AllowUserToOrderColumns = True
        Me.grdLat.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.grdLat.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdLat.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdLat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdLat.EnableHeadersVisualStyles = False
        Me.grdLat.Location = New System.Drawing.Point(0, 0)
        Me.grdLat.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grdLat.Name = "grdLat"
        Me.grdLat.ReadOnly = True
        Me.grdLat.Size = New System.Drawing.Size(1053, 0)
        Me.grdLat.TabIndex = 344
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.Panel66)
        Me.Panel12.Controls.Add(Me.Panel65)
        Me.Panel12.Controls.Add(Me.Panel64)
        Me.Panel12.Controls.Add(Me.Panel63)
        Me.Panel12.Controls.Add(Me.Panel62)
        Me.Panel12.Controls.Add(Me.Panel61)
        Me.Panel12.Controls.Add(Me.Panel60)
        Me.Panel12.Controls.Add(Me.Panel59)
        Me.Panel12.Controls.Add(Me.lblLat)
        Me.Panel12.Controls.Add(Me.Label73)
        Me.Panel12.Controls.Add(Me.tDik7)
        Me.Panel12.Controls.Add(Me.Label74)
        Me.Panel12.Controls.Add(Me.Label75)
        Me.Panel12.Controls.Add(Me.tDik4)
        Me.Panel12.Controls.Add(Me.tDik3)
        Me.Panel12.Controls.Add(Me.Label76)
        Me.Panel12.Controls.Add(Me.tDik6)
        Me.Panel12.Controls.Add(Me.Label77)
        Me.Panel12.Controls.Add(Me.tDik5)
        Me.Panel12.Controls.Add(Me.Label78)
        Me.Panel12.Controls.Add(Me.tDik2)
        Me.Panel12.Controls.Add(Me.Label79)
        Me.Panel12.Controls.Add(Me.tDik1)
        Me.Panel12.Controls.Add(Me.Label80)
        Me.Panel12.Controls.Add(Me.tDik0)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel12.Location = New System.Drawing.Point(0, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(1053, 219)
        Me.Panel12.TabIndex = 1
        '
        'Panel66
        '
        Me.Panel66.BackColor = System.Drawing.Color.White
        Me.Panel66.Location = New System.Drawing.Point(116, 86)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(256, 1)
        Me.Panel66.TabIndex = 392
        '
        'Panel65
        '
        Me.Panel65.BackColor = System.Drawing.Color.White
        Me.Panel65.Location = New System.Drawing.Point(713, 165)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(116, 1)
        Me.Panel65.TabIndex = 391
        '
        'Panel64
        '
        Me.Panel64.BackColor = System.Drawing.Color.White
        Me.Panel64.Location = New System.Drawing.Point(333, 125)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(116, 1)
        Me.Panel64.TabIndex = 390
        '
        'Panel63
        '
        Me.Panel63.BackColor = System.Drawing.Color.White
        Me.Panel63.Location = New System.Drawing.Point(116, 125)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(116, 1)
        Me.Panel63.TabIndex = 389
        '
        'Panel62
        '
        Me.Panel62.BackColor = System.Drawing.Color.White
        Me.Panel62.Location = New System.Drawing.Point(597, 125)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(116, 1)
        Me.Panel62.TabIndex = 388
        '
        'Panel61
        '
        Me.Panel61.BackColor = System.Drawing.Color.White
        Me.Panel61.Location = New System.Drawing.Point(116, 165)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(458, 1)
        Me.Panel61.TabIndex = 387
        '
        'Panel60
        '
        Me.Panel60.BackColor = System.Drawing.Color.White
        Me.Panel60.Location = New System.Drawing.Point(597, 86)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(458, 1)
        Me.Panel60.TabIndex = 386
        '
        'Panel59
        '
        Me.Panel59.BackColor = System.Drawing.Color.White
        Me.Panel59.Location = New System.Drawing.Point(116, 47)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(939, 1)
        Me.Panel59.TabIndex = 385
        '
        'lblLat
        '
        Me.lblLat.AutoSize = True
        Me.lblLat.BackColor = System.Drawing.Color.Transparent
        Me.lblLat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLat.ForeColor = System.Drawing.Color.White
        Me.lblLat.Location = New System.Drawing.Point(9, 182)
        Me.lblLat.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLat.Name = "lblLat"
        Me.lblLat.Size = New System.Drawing.Size(450, 25)
        Me.lblLat.TabIndex = 364
        Me.lblLat.Text = "Telah mengikuti diklat teknis dan fungsional sebanyak : "
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Location = New System.Drawing.Point(622, 140)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(82, 25)
        Me.Label73.TabIndex = 375
        Me.Label73.Text = "Tanggal :"
        '
        'tDik7
        '
        Me.tDik7.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.tDik7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tDik7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tDik7.ForeColor = System.Drawing.Color.White
        Me.tDik7.Location = New System.Drawing.Point(713, 137)
        Me.tDik7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tDik7.Name = "tDik7"
        Me.tDik7.Size = New System.Drawing.Size(116, 24)
        Me.tDik7.TabIndex = 374
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Location = New System.Drawing.Point(9, 140)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(96, 25)
        Me.Label74.TabIndex = 373
        Me.Label74.Text = "No STTPL :"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Location = New System.Drawing.Point(41, 100)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(64, 25)
        Me.Label75.TabIndex = 372
        Me.Label75.Text = "Mulai :"
        '
        'tDik4
        '
        Me.tDik4.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.tDik4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tDik4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tDik4.ForeColor = System.Drawing.Color.White
        Me.tDik4.Location = New System.Drawing.Point(333, 97)
        Me.tDik4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tDik4.Name = "tDik4"
        Me.tDik4.Size = New System.Drawing.Size(116, 24)
        Me.tDik4.TabIndex = 371
        '
        'tDik3
        '
        Me.tDik3.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.tDik3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tDik3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tDik3.ForeColor = System.Drawing.Color.White
        Me.tDik3.Location = New System.Drawing.Point(116, 97)
        Me.tDik3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tDik3.Name = "tDik3"
        Me.tDik3.Size = New System.Drawing.Size(116, 24)
        Me.tDik3.TabIndex = 370
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Location = New System.Drawing.Point(500, 100)
        Me.Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(83, 25)
        Me.Label76.TabIndex = 369
        Me.Label76.Text = "Jml Jam :"
        '
        'tDik6
        '
        Me.tDik6.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.tDik6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tDik6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tDik6.ForeColor = System.Drawing.Color.White
        Me.tDik6.Location = New System.Drawing.Point(116, 137)
        Me.tDik6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tDik6.Name = "tDik6"
        Me.tDik6.Size = New System.Drawing.Size(458, 24)
        Me.tDik6.TabIndex = 368
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Location = New System.Drawing.Point(247, 100)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(80, 25)
        Me.Label77.TabIndex = 367
        Me.Label77.Text = "Sampai :"
        '
        'tDik5
        '
        Me.tDik5.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.tDik5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tDik5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tDik5.ForeColor = System.Drawing.Color.White
        Me.tDik5.Location = New System.Drawing.Point(597, 97)
        Me.tDik5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tDik5.Name = "tDik5"
        Me.tDik5.Size = New System.Drawing.Size(116, 24)
        Me.tDik5.TabIndex = 366
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.White
        Me.Label78.Location = New System.Drawing.Point(450, 61)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(136, 25)
        Me.Label78.TabIndex = 365
        Me.Label78.Text = "Penyelenggara :"
        '
        'tDik2
        '
        Me.tDik2.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.tDik2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tDik2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tDik2.ForeColor = System.Drawing.Color.White
        Me.tDik2.Location = New System.Drawing.Point(597, 58)
        Me.tDik2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tDik2.Name = "tDik2"
        Me.tDik2.Size = New System.Drawing.Size(458, 24)
        Me.tDik2.TabIndex = 363
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.White
        Me.Label79.Location = New System.Drawing.Point(39, 22)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(66, 25)
        Me.Label79.TabIndex = 362
        Me.Label79.Text = "Diklat :"
        '
        'tDik1
        '
        Me.tDik1.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.tDik1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tDik1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tDik1.ForeColor = System.Drawing.Color.White
        Me.tDik1.Location = New System.Drawing.Point(116, 58)
        Me.tDik1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tDik1.Name = "tDik1"
        Me.tDik1.Size = New System.Drawing.Size(256, 24)
        Me.tDik1.TabIndex = 361
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.White
        Me.Label80.Location = New System.Drawing.Point(35, 61)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(70, 25)
        Me.Label80.TabIndex = 360
        Me.Label80.Text = "Lokasi :"
        '
        'tDik0
        '
        Me.tDik0.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.tDik0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tDik0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tDik0.ForeColor = System.Drawing.Color.White
        Me.tDik0.Location = New System.Drawing.Point(116, 19)
        Me.tDik0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tDik0.Name = "tDik0"
        Me.tDik0.Size = New System.Drawing.Size(939, 24)
        Me.tDik0.TabIndex = 359
        '
        'P2
        '
        Me.P2.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.P2.Controls.Add(Me.Panel11)
        Me.P2.Controls.Add(Me.Panel10)
        Me.P2.Location = New System.Drawing.Point(4, 56)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(1040, 10)
        Me.P2.TabIndex = 2
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.grdDik)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(0, 205)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1040, 0)
        Me.Panel11.TabIndex = 2
        '
        'grdDik
        '
        Me.grdDik.AllowUserToAddRows = False
        Me.grdDik.AllowUserToDeleteRows = False
        Me.grdDik.AllowUserToOrderColumns = True
        Me.grdDik.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.grdDik.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdDik.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdDik.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdDik.EnableHeadersVisualStyles = False
        Me.grdDik.Location = New System.Drawing.Point(0, 0)
        Me.grdDik.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grdDik.Name = "grdDik"
        Me.grdDik.ReadOnly = True
        Me.grdDik.Size = New System.Drawing.Size(1040, 0)
        Me.grdDik.TabIndex = 182
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Panel58)
        Me.Panel10.Controls.Add(Me.Panel57)
        Me.Panel10.Controls.Add(Me.Panel56)
        Me.Panel10.Controls.Add(Me.Panel55)
        Me.Panel10.Controls.Add(Me.Panel54)
        Me.Panel10.Controls.Add(Me.Panel53)
        Me.Panel10.Controls.Add(Me.Panel52)
        Me.Panel10.Controls.Add(Me.Panel51)
        Me.Panel10.Controls.Add(Me.Panel50)
        Me.Panel10.Controls.Add(Me.txtDik8)
        Me.Panel10.Controls.Add(Me.Label65)
        Me.Panel10.Controls.Add(Me.txtDik7)
        Me.Panel10.Controls.Add(Me.Label66)
        Me.Panel10.Controls.Add(Me.Label67)
        Me.Panel10.Controls.Add(Me.txtDik4)
        Me.Panel10.Controls.Add(Me.txtDik3)
        Me.Panel10.Controls.Add(Me.Label68)
        Me.Panel10.Controls.Add(Me.txtDik6)
        Me.Panel10.Controls.Add(Me.Label69)
        Me.Panel10.Controls.Add(Me.txtDik5)
        Me.Panel10.Controls.Add(Me.Label70)
        Me.Panel10.Controls.Add(Me.txtDik2)
        Me.Panel10.Controls.Add(Me.Label71)
        Me.Panel10.Controls.Add(Me.txtDik1)
        Me.Panel10.Controls.Add(Me.Label72)
        Me.Panel10.Controls.Add(Me.txtDik0)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1040, 205)
        Me.Panel10.TabIndex = 1
        '
        'Panel58
        '
        Me.Panel58.BackColor = System.Drawing.Color.White
        Me.Panel58.Location = New System.Drawing.Point(797, 180)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(84, 1)
        Me.Panel58.TabIndex = 392
        '
        'Panel57
        '
        Me.Panel57.BackColor = System.Drawing.Color.White
        Me.Panel57.Location = New System.Drawing.Point(895, 46)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(127, 1)
        Me.Panel57.TabIndex = 391
        '
        'Panel56
        '
        Me.Panel56.BackColor = System.Drawing.Color.White
        Me.Panel56.Location = New System.Drawing.Point(895, 135)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(127, 1)
        Me.Panel56.TabIndex = 390
        '
        'Panel55
        '
        Me.Panel55.BackColor = System.Drawing.Color.White
        Me.Panel55.Location = New System.Drawing.Point(895, 180)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(127, 1)
        Me.Panel55.TabIndex = 389
        '
        'Panel54
        '
        Me.Panel54.BackColor = System.Drawing.Color.White
        Me.Panel54.Location = New System.Drawing.Point(796, 90)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(226, 1)
        Me.Panel54.TabIndex = 388
        '
        'Panel53
        '
        Me.Panel53.BackColor = System.Drawing.Color.White
        Me.Panel53.Location = New System.Drawing.Point(156, 180)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(484, 1)
        Me.Panel53.TabIndex = 387
        '
        'Panel52
        '
        Me.Panel52.BackColor = System.Drawing.Color.White
        Me.Panel52.Location = New System.Drawing.Point(156, 135)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(630, 1)
        Me.Panel52.TabIndex = 386
        '
        'Panel51
        '
        Me.Panel51.BackColor = System.Drawing.Color.White
        Me.Panel51.Location = New System.Drawing.Point(156, 90)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(484, 1)
        Me.Panel51.TabIndex = 385
        '
        'Panel50
        '
        Me.Panel50.BackColor = System.Drawing.Color.White
        Me.Panel50.Location = New System.Drawing.Point(156, 46)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(630, 1)
        Me.Panel50.TabIndex = 384
        '
        'txtDik8
        '
        Me.txtDik8.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.txtDik8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDik8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDik8.ForeColor = System.Drawing.Color.White
        Me.txtDik8.Location = New System.Drawing.Point(895, 152)
        Me.txtDik8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtDik8.Name = "txtDik8"
        Me.txtDik8.Size = New System.Drawing.Size(127, 24)
        Me.txtDik8.TabIndex = 213
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Location = New System.Drawing.Point(659, 153)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(130, 25)
        Me.Label65.TabIndex = 212
        Me.Label65.Text = "Gelar Dp / Blk :"
        '
        'txtDik7
        '
        Me.txtDik7.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.txtDik7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDik7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDik7.ForeColor = System.Drawing.Color.White
        Me.txtDik7.Location = New System.Drawing.Point(797, 152)
        Me.txtDik7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtDik7.Name = "txtDik7"
        Me.txtDik7.Size = New System.Drawing.Size(84, 24)
        Me.txtDik7.TabIndex = 211
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Location = New System.Drawing.Point(9, 153)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(140, 25)
        Me.Label66.TabIndex = 210
        Me.Label66.Text = "Kepala Sekolah :"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Location = New System.Drawing.Point(643, 64)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(146, 25)
        Me.Label67.TabIndex = 209
        Me.Label67.Text = "Tempat Sekolah :"
        '
        'txtDik4
        '
        Me.txtDik4.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.txtDik4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDik4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDik4.ForeColor = System.Drawing.Color.White
        Me.txtDik4.Location = New System.Drawing.Point(156, 107)
        Me.txtDik4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtDik4.Name = "txtDik4"
        Me.txtDik4.Size = New System.Drawing.Size(630, 24)
        Me.txtDik4.TabIndex = 208
        '
        'txtDik3
        '
        Me.txtDik3.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.txtDik3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDik3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDik3.ForeColor = System.Drawing.Color.White
        Me.txtDik3.Location = New System.Drawing.Point(796, 63)
        Me.txtDik3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtDik3.Name = "txtDik3"
        Me.txtDik3.Size = New System.Drawing.Size(226, 24)
        Me.txtDik3.TabIndex = 207
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.Location = New System.Drawing.Point(807, 108)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(82, 25)
        Me.Label68.TabIndex = 206
        Me.Label68.Text = "Tanggal :"
        '
        'txtDik6
        '
        Me.txtDik6.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.txtDik6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDik6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDik6.ForeColor = System.Drawing.Color.White
        Me.txtDik6.Location = New System.Drawing.Point(156, 152)
        Me.txtDik6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtDik6.Name = "txtDik6"
        Me.txtDik6.Size = New System.Drawing.Size(484, 24)
        Me.txtDik6.TabIndex = 205
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.Location = New System.Drawing.Point(57, 108)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(92, 25)
        Me.Label69.TabIndex = 204
        Me.Label69.Text = "No. STTB :"
        '
        'txtDik5
        '
        Me.txtDik5.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.txtDik5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDik5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDik5.ForeColor = System.Drawing.Color.White
        Me.txtDik5.Location = New System.Drawing.Point(895, 107)
        Me.txtDik5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtDik5.Name = "txtDik5"
        Me.txtDik5.Size = New System.Drawing.Size(127, 24)
        Me.txtDik5.TabIndex = 203
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Location = New System.Drawing.Point(14, 64)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(135, 25)
        Me.Label70.TabIndex = 202
        Me.Label70.Text = "Nama Sekolah :"
        '
        'txtDik2
        '
        Me.txtDik2.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.txtDik2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDik2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDik2.ForeColor = System.Drawing.Color.White
        Me.txtDik2.Location = New System.Drawing.Point(156, 63)
        Me.txtDik2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtDik2.Name = "txtDik2"
        Me.txtDik2.Size = New System.Drawing.Size(484, 24)
        Me.txtDik2.TabIndex = 201
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(42, 19)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(107, 25)
        Me.Label71.TabIndex = 200
        Me.Label71.Text = "Pendidikan :"
        '
        'txtDik1
        '
        Me.txtDik1.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.txtDik1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDik1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDik1.ForeColor = System.Drawing.Color.White
        Me.txtDik1.Location = New System.Drawing.Point(895, 18)
        Me.txtDik1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtDik1.Name = "txtDik1"
        Me.txtDik1.Size = New System.Drawing.Size(127, 24)
        Me.txtDik1.TabIndex = 199
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Location = New System.Drawing.Point(811, 19)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(79, 25)
        Me.Label72.TabIndex = 198
        Me.Label72.Text = "Tingkat :"
        '
        'txtDik0
        '
        Me.txtDik0.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.txtDik0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDik0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDik0.ForeColor = System.Drawing.Color.White
        Me.txtDik0.Location = New System.Drawing.Point(156, 18)
        Me.txtDik0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtDik0.Name = "txtDik0"
        Me.txtDik0.Size = New System.Drawing.Size(630, 24)
        Me.txtDik0.TabIndex = 197
        '
        'p1
        '
        Me.p1.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.p1.Controls.Add(Me.Panel9)
        Me.p1.Controls.Add(Me.Panel8)
        Me.p1.Location = New System.Drawing.Point(0, 42)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(930, 10)
        Me.p1.TabIndex = 1
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.grdJab)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(0, 244)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(930, 0)
        Me.Panel9.TabIndex = 2
        '
        'grdJab
        '
        Me.grdJab.AllowUserToAddRows = False
        Me.grdJab.AllowUserToDeleteRows = False
        Me.grdJab.AllowUserToOrderColumns = True
        Me.grdJab.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.grdJab.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdJab.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdJab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdJab.EnableHeadersVisualStyles = False
        Me.grdJab.Location = New System.Drawing.Point(0, 0)
        Me.grdJab.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grdJab.Name = "grdJab"
        Me.grdJab.ReadOnly = True
        Me.grdJab.Size = New System.Drawing.Size(930, 0)
        Me.grdJab.TabIndex = 220
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Panel37)
        Me.Panel8.Controls.Add(Me.Panel36)
        Me.Panel8.Controls.Add(Me.Panel35)
        Me.Panel8.Controls.Add(Me.Panel34)
        Me.Panel8.Controls.Add(Me.Panel33)
        Me.Panel8.Controls.Add(Me.Panel32)
        Me.Panel8.Controls.Add(Me.lblJabatan)
        Me.Panel8.Controls.Add(Me.Label53)
        Me.Panel8.Controls.Add(Me.tJab5)
        Me.Panel8.Controls.Add(Me.Label54)
        Me.Panel8.Controls.Add(Me.tJab2)
        Me.Panel8.Controls.Add(Me.Label55)
        Me.Panel8.Controls.Add(Me.tJab3)
        Me.Panel8.Controls.Add(Me.Label56)
        Me.Panel8.Controls.Add(Me.tJab4)
        Me.Panel8.Controls.Add(Me.Label57)
        Me.Panel8.Controls.Add(Me.tJab1)
        Me.Panel8.Controls.Add(Me.Label58)
        Me.Panel8.Controls.Add(Me.tJab0)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(930, 244)
        Me.Panel8.TabIndex = 1
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.White
        Me.Panel37.Location = New System.Drawing.Point(851, 182)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(127, 1)
        Me.Panel37.TabIndex = 247
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.White
        Me.Panel36.Location = New System.Drawing.Point(611, 182)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(127, 1)
        Me.Panel36.TabIndex = 245
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.White
        Me.Panel35.Location = New System.Drawing.Point(156, 182)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(312, 1)
        Me.Panel35.TabIndex = 245
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.White
        Me.Panel34.Location = New System.Drawing.Point(156, 136)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(823, 1)
        Me.Panel34.TabIndex = 246
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.White
        Me.Panel33.Location = New System.Drawing.Point(156, 92)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(823, 1)
        Me.Panel33.TabIndex = 245
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.White
        Me.Panel32.Location = New System.Drawing.Point(156, 44)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(312, 1)
        Me.Panel32.TabIndex = 244
        '
        'lblJabatan
        '
        Me.lblJabatan.AutoSize = True
        Me.lblJabatan.BackColor = System.Drawing.Color.Transparent
        Me.lblJabatan.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJabatan.ForeColor = System.Drawing.Color.White
        Me.lblJabatan.Location = New System.Drawing.Point(11, 202)
        Me.lblJabatan.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblJabatan.Name = "lblJabatan"
        Me.lblJabatan.Size = New System.Drawing.Size(251, 25)
        Me.lblJabatan.TabIndex = 243
        Me.lblJabatan.Text = "Jumlah Mutasi dalam jabatan :"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(763, 159)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(82, 25)
        Me.Label53.TabIndex = 242
        Me.Label53.Text = "Tanggal :"
        '
        'tJab5
        '
        Me.tJab5.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.tJab5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tJab5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tJab5.ForeColor = System.Drawing.Color.White
        Me.tJab5.Location = New System.Drawing.Point(851, 156)
        Me.tJab5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tJab5.Name = "tJab5"
        Me.tJab5.Size = New System.Drawing.Size(127, 24)
        Me.tJab5.TabIndex = 241
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(14, 159)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(135, 25)
        Me.Label54.TabIndex = 240
        Me.Label54.Text = "No SK Jabatan :"
        '
        'tJab2
        '
        Me.tJab2.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.tJab2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tJab2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tJab2.ForeColor = System.Drawing.Color.White
        Me.tJab2.Location = New System.Drawing.Point(156, 111)
        Me.tJab2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tJab2.Name = "tJab2"
        Me.tJab2.Size = New System.Drawing.Size(823, 24)
        Me.tJab2.TabIndex = 239
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(524, 159)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(82, 25)
        Me.Label55.TabIndex = 238
        Me.Label55.Text = "Tanggal :"
        '
        'tJab3
        '
        Me.tJab3.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.tJab3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tJab3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tJab3.ForeColor = System.Drawing.Color.White
        Me.tJab3.Location = New System.Drawing.Point(156, 156)
        Me.tJab3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tJab3.Name = "tJab3"
        Me.tJab3.Size = New System.Drawing.Size(312, 24)
        Me.tJab3.TabIndex = 237
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(53, 114)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(96, 25)
        Me.Label56.TabIndex = 236
        Me.Label56.Text = "Unit Kerja :"
        '
        'tJab4
        '
        Me.tJab4.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.tJab4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tJab4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tJab4.ForeColor = System.Drawing.Color.White
        Me.tJab4.Location = New System.Drawing.Point(611, 156)
        Me.tJab4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tJab4.Name = "tJab4"
        Me.tJab4.Size = New System.Drawing.Size(127, 24)
        Me.tJab4.TabIndex = 235
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Location = New System.Drawing.Point(68, 70)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(81, 25)
        Me.Label57.TabIndex = 234
        Me.Label57.Text = "Jabatan :"
        '
        'tJab1
        '
        Me.tJab1.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.tJab1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tJab1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tJab1.ForeColor = System.Drawing.Color.White
        Me.tJab1.Location = New System.Drawing.Point(156, 67)
        Me.tJab1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tJab1.Name = "tJab1"
        Me.tJab1.Size = New System.Drawing.Size(823, 24)
        Me.tJab1.TabIndex = 233
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Location = New System.Drawing.Point(26, 22)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(123, 25)
        Me.Label58.TabIndex = 232
        Me.Label58.Text = "Jenis Jabatan :"
        '
        'tJab0
        '
        Me.tJab0.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.tJab0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tJab0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tJab0.ForeColor = System.Drawing.Color.White
        Me.tJab0.Location = New System.Drawing.Point(156, 19)
        Me.tJab0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tJab0.Name = "tJab0"
        Me.tJab0.Size = New System.Drawing.Size(312, 24)
        Me.tJab0.TabIndex = 231
        '
        'P5
        '
        Me.P5.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.P5.Controls.Add(Me.pChart0)
        Me.P5.Controls.Add(Me.pChart1)
        Me.P5.Location = New System.Drawing.Point(25, 106)
        Me.P5.Name = "P5"
        Me.P5.Size = New System.Drawing.Size(1091, 231)
        Me.P5.TabIndex = 5
        '
        'pChart0
        '
        Me.pChart0.BackColor = System.Drawing.Color.White
        Me.pChart0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pChart0.Controls.Add(Me.Chart1)
        Me.pChart0.Controls.Add(Me.Panel79)
        Me.pChart0.Location = New System.Drawing.Point(12, 13)
        Me.pChart0.Name = "pChart0"
        Me.pChart0.Size = New System.Drawing.Size(490, 204)
        Me.pChart0.TabIndex = 392
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.Color.Transparent
        ChartArea9.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea9)
        Me.Chart1.Dock = System.Windows.Forms.DockStyle.Fill
        Legend7.Enabled = False
        Legend7.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend7)
        Me.Chart1.Location = New System.Drawing.Point(0, 50)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Bright
        Series7.ChartArea = "ChartArea1"
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series7.Legend = "Legend1"
        Series7.Name = "Series1"
        Me.Chart1.Series.Add(Series7)
        Me.Chart1.Size = New System.Drawing.Size(488, 152)
        Me.Chart1.TabIndex = 389
        '
        'Panel79
        '
        Me.Panel79.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Panel79.Controls.Add(Me.Panel84)
        Me.Panel79.Controls.Add(Me.Label40)
        Me.Panel79.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel79.Location = New System.Drawing.Point(0, 0)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(488, 50)
        Me.Panel79.TabIndex = 388
        '
        'Panel84
        '
        Me.Panel84.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(126, Byte), Integer))
        Me.Panel84.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel84.Location = New System.Drawing.Point(0, 48)
        Me.Panel84.Name = "Panel84"
        Me.Panel84.Size = New System.Drawing.Size(488, 2)
        Me.Panel84.TabIndex = 387
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Calibri Light", 16.0!)
        Me.Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.Label40.Location = New System.Drawing.Point(5, 4)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(357, 39)
        Me.Label40.TabIndex = 201
        Me.Label40.Text = "Progress Kinerja Per Tahun"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pChart1
        '
        Me.pChart1.BackColor = System.Drawing.Color.White
        Me.pChart1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pChart1.Controls.Add(Me.Chart2)
        Me.pChart1.Controls.Add(Me.Panel81)
        Me.pChart1.Location = New System.Drawing.Point(520, 13)
        Me.pChart1.Name = "pChart1"
        Me.pChart1.Size = New System.Drawing.Size(556, 203)
        Me.pChart1.TabIndex = 390
        '
        'Chart2
        '
        Me.Chart2.BackColor = System.Drawing.Color.Transparent
        ChartArea10.Name = "ChartArea1"
        Me.Chart2.ChartAreas.Add(ChartArea10)
        Me.Chart2.Dock = System.Windows.Forms.DockStyle.Fill
        Legend8.Enabled = False
        Legend8.Name = "Legend1"
        Me.Chart2.Legends.Add(Legend8)
        Me.Chart2.Location = New System.Drawing.Point(0, 50)
        Me.Chart2.Name = "Chart2"
        Me.Chart2.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Bright
        Series8.ChartArea = "ChartArea1"
        Series8.Legend = "Legend1"
        Series8.Name = "Series1"
        Me.Chart2.Series.Add(Series8)
        Me.Chart2.Size = New System.Drawing.Size(554, 151)
        Me.Chart2.TabIndex = 389
        '
        'Panel81
        '
        Me.Panel81.BackColor = System.Drawing.Color.Green
        Me.Panel81.Controls.Add(Me.Panel85)
        Me.Panel81.Controls.Add(Me.lblPresensi)
        Me.Panel81.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel81.Location = New System.Drawing.Point(0, 0)
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Size = New System.Drawing.Size(554, 50)
        Me.Panel81.TabIndex = 388
        '
        'Panel85
        '
        Me.Panel85.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(126, Byte), Integer))
        Me.Panel85.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel85.Location = New System.Drawing.Point(0, 48)
        Me.Panel85.Name = "Panel85"
        Me.Panel85.Size = New System.Drawing.Size(554, 2)
        Me.Panel85.TabIndex = 388
        '
        'lblPresensi
        '
        Me.lblPresensi.AutoSize = True
        Me.lblPresensi.Font = New System.Drawing.Font("Calibri Light", 16.0!)
        Me.lblPresensi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.lblPresensi.Location = New System.Drawing.Point(6, 3)
        Me.lblPresensi.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPresensi.Name = "lblPresensi"
        Me.lblPresensi.Size = New System.Drawing.Size(483, 39)
        Me.lblPresensi.TabIndex = 202
        Me.lblPresensi.Text = "Rekap Presensi Elektronik Bulan Lalu"
        Me.lblPresensi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.txt4)
        Me.Panel4.Controls.Add(Me.txt0)
        Me.Panel4.Controls.Add(Me.Panel1)
        Me.Panel4.Controls.Add(Me.txt1)
        Me.Panel4.Controls.Add(Me.txt3)
        Me.Panel4.Controls.Add(Me.txt2)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.txt7)
        Me.Panel4.Controls.Add(Me.txt5)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.txt6)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1128, 261)
        Me.Panel4.TabIndex = 285
        '
        'txt4
        '
        Me.txt4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.txt4.Font = New System.Drawing.Font("Calibri Light", 10.0!)
        Me.txt4.ForeColor = System.Drawing.Color.Black
        Me.txt4.Location = New System.Drawing.Point(323, 131)
        Me.txt4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt4.Multiline = True
        Me.txt4.Name = "txt4"
        Me.txt4.ReadOnly = True
        Me.txt4.Size = New System.Drawing.Size(462, 75)
        Me.txt4.TabIndex = 277
        '
        'txt0
        '
        Me.txt0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.txt0.Font = New System.Drawing.Font("Calibri Light", 10.0!)
        Me.txt0.ForeColor = System.Drawing.Color.Black
        Me.txt0.Location = New System.Drawing.Point(323, 16)
        Me.txt0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt0.Name = "txt0"
        Me.txt0.ReadOnly = True
        Me.txt0.Size = New System.Drawing.Size(204, 32)
        Me.txt0.TabIndex = 266
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.pic)
        Me.Panel1.Location = New System.Drawing.Point(1, 13)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(194, 236)
        Me.Panel1.TabIndex = 283
        '
        'pic
        '
        Me.pic.Location = New System.Drawing.Point(10, 8)
        Me.pic.Name = "pic"
        Me.pic.Size = New System.Drawing.Size(175, 219)
        Me.pic.TabIndex = 278
        Me.pic.TabStop = False
        '
        'txt1
        '
        Me.txt1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.txt1.Font = New System.Drawing.Font("Calibri Light", 10.0!)
        Me.txt1.ForeColor = System.Drawing.Color.Black
        Me.txt1.Location = New System.Drawing.Point(323, 55)
        Me.txt1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt1.Name = "txt1"
        Me.txt1.ReadOnly = True
        Me.txt1.Size = New System.Drawing.Size(463, 32)
        Me.txt1.TabIndex = 270
        Me.txt1.Text = " "
        '
        'txt3
        '
        Me.txt3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.txt3.Font = New System.Drawing.Font("Calibri Light", 10.0!)
        Me.txt3.ForeColor = System.Drawing.Color.Black
        Me.txt3.Location = New System.Drawing.Point(747, 93)
        Me.txt3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt3.Name = "txt3"
        Me.txt3.ReadOnly = True
        Me.txt3.Size = New System.Drawing.Size(38, 32)
        Me.txt3.TabIndex = 282
        '
        'txt2
        '
        Me.txt2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.txt2.Font = New System.Drawing.Font("Calibri Light", 10.0!)
        Me.txt2.ForeColor = System.Drawing.Color.Black
        Me.txt2.Location = New System.Drawing.Point(323, 212)
        Me.txt2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt2.Name = "txt2"
        Me.txt2.ReadOnly = True
        Me.txt2.Size = New System.Drawing.Size(463, 32)
        Me.txt2.TabIndex = 269
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri Light", 10.0!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(225, 96)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 24)
        Me.Label3.TabIndex = 280
        Me.Label3.Text = "Golongan"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri Light", 10.0!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(214, 215)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 24)
        Me.Label6.TabIndex = 267
        Me.Label6.Text = "Pendidikan"
        '
        'txt7
        '
        Me.txt7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.txt7.Font = New System.Drawing.Font("Calibri Light", 10.0!)
        Me.txt7.ForeColor = System.Drawing.Color.Black
        Me.txt7.Location = New System.Drawing.Point(323, 93)
        Me.txt7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt7.Name = "txt7"
        Me.txt7.ReadOnly = True
        Me.txt7.Size = New System.Drawing.Size(346, 32)
        Me.txt7.TabIndex = 279
        '
        'txt5
        '
        Me.txt5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.txt5.Font = New System.Drawing.Font("Calibri Light", 10.0!)
        Me.txt5.ForeColor = System.Drawing.Color.Black
        Me.txt5.Location = New System.Drawing.Point(655, 156)
        Me.txt5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt5.Name = "txt5"
        Me.txt5.ReadOnly = True
        Me.txt5.Size = New System.Drawing.Size(117, 32)
        Me.txt5.TabIndex = 276
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri Light", 10.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(262, 19)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 24)
        Me.Label2.TabIndex = 271
        Me.Label2.Text = "N I P"
        '
        'txt6
        '
        Me.txt6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.txt6.Font = New System.Drawing.Font("Calibri Light", 10.0!)
        Me.txt6.ForeColor = System.Drawing.Color.Black
        Me.txt6.Location = New System.Drawing.Point(534, 16)
        Me.txt6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt6.Name = "txt6"
        Me.txt6.ReadOnly = True
        Me.txt6.Size = New System.Drawing.Size(251, 32)
        Me.txt6.TabIndex = 275
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri Light", 10.0!)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(679, 96)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(62, 24)
        Me.Label8.TabIndex = 273
        Me.Label8.Text = "Eselon"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri Light", 10.0!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(253, 58)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 24)
        Me.Label1.TabIndex = 268
        Me.Label1.Text = "Nama"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri Light", 10.0!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(240, 136)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 24)
        Me.Label4.TabIndex = 274
        Me.Label4.Text = "Jabatan"
        '
        'pTree
        '
        Me.pTree.Controls.Add(Me.TreeView1)
        Me.pTree.Dock = System.Windows.Forms.DockStyle.Left
        Me.pTree.Location = New System.Drawing.Point(0, 0)
        Me.pTree.Name = "pTree"
        Me.pTree.Size = New System.Drawing.Size(736, 694)
        Me.pTree.TabIndex = 250
        '
        'TreeView1
        '
        Me.TreeView1.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.TreeView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TreeView1.Font = New System.Drawing.Font("Calibri Light", 11.0!)
        Me.TreeView1.Location = New System.Drawing.Point(16, 16)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(704, 415)
        Me.TreeView1.TabIndex = 0
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.pTop.Controls.Add(Me.Label5)
        Me.pTop.Controls.Add(Me.Label9)
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(1864, 96)
        Me.pTop.TabIndex = 220
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("Calibri Light", 20.0!)
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(141, 42)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(1115, 49)
        Me.Label5.TabIndex = 402
        Me.Label5.Text = "PETA JABATAN STRUKTURAL (JPT, ADMINISTRATOR DAN PENGAWAS)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.Font = New System.Drawing.Font("Calibri Light", 14.0!)
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(145, 5)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(417, 35)
        Me.Label9.TabIndex = 401
        Me.Label9.Text = "S  I  S  T  E  M     I  N  F  O  R  M  A  S  I"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PicX
        '
        Me.PicX.Image = My.Resources.Resources.LeftArrowWhite
        Me.PicX.Location = New System.Drawing.Point(7, 5)
        Me.PicX.Name = "PicX"
        Me.PicX.Size = New System.Drawing.Size(86, 85)
        Me.PicX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicX.TabIndex = 306
        Me.PicX.TabStop = False
        '
        'frm45_Petajab
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1864, 790)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm45_Petajab"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel2.ResumeLayout(False)
        Me.pRight.ResumeLayout(False)
        Me.pRiwayat.ResumeLayout(False)
        Me.pHeadRw.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.PicL5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PicL4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PicL3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PicL2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pPendik.ResumeLayout(False)
        Me.pPendik.PerformLayout()
        CType(Me.PicL1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P3.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        CType(Me.DGVLatPim, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.P4.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        CType(Me.grdLat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.P2.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        CType(Me.grdDik, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.p1.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        CType(Me.grdJab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.P5.ResumeLayout(False)
        Me.pChart0.ResumeLayout(False)
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel79.ResumeLayout(False)
        Me.Panel79.PerformLayout()
        Me.pChart1.ResumeLayout(False)
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel81.ResumeLayout(False)
        Me.Panel81.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pTree.ResumeLayout(False)
        Me.pTop.ResumeLayout(False)
        Me.pTop.PerformLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
