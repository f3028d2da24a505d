Partial Class frm0_menu
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm0_menu))
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.pTop = New System.Windows.Forms.Panel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.btn_nonASN = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.pPan = New System.Windows.Forms.Panel()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblFooter = New System.Windows.Forms.Label()
        Me.pLeft = New System.Windows.Forms.Panel()
        Me.pLeft1 = New System.Windows.Forms.Panel()
        Me.lbl16 = New System.Windows.Forms.Label()
        Me.lbl15 = New System.Windows.Forms.Label()
        Me.lbl14 = New System.Windows.Forms.Label()
        Me.lbl13 = New System.Windows.Forms.Label()
        Me.lbl12 = New System.Windows.Forms.Label()
        Me.lbl11 = New System.Windows.Forms.Label()
        Me.pLeft1Top = New System.Windows.Forms.Panel()
        Me.txtLeft0 = New System.Windows.Forms.TextBox()
        Me.picLeft11 = New System.Windows.Forms.PictureBox()
        Me.picLeft10 = New System.Windows.Forms.PictureBox()
        Me.lbl10 = New System.Windows.Forms.Label()
        Me.pLeft2 = New System.Windows.Forms.Panel()
        Me.lbl26 = New System.Windows.Forms.Label()
        Me.lbl25 = New System.Windows.Forms.Label()
        Me.lbl24 = New System.Windows.Forms.Label()
        Me.lbl23 = New System.Windows.Forms.Label()
        Me.lbl22 = New System.Windows.Forms.Label()
        Me.lbl21 = New System.Windows.Forms.Label()
        Me.pLeft2Top = New System.Windows.Forms.Panel()
        Me.PicLeft21 = New System.Windows.Forms.PictureBox()
        Me.PicLeft20 = New System.Windows.Forms.PictureBox()
        Me.lbl20 = New System.Windows.Forms.Label()
        Me.pLeft3 = New System.Windows.Forms.Panel()
        Me.lbl37 = New System.Windows.Forms.Label()
        Me.lbl36 = New System.Windows.Forms.Label()
        Me.lbl35 = New System.Windows.Forms.Label()
        Me.lbl34 = New System.Windows.Forms.Label()
        Me.lbl33 = New System.Windows.Forms.Label()
        Me.lbl32 = New System.Windows.Forms.Label()
        Me.lbl31 = New System.Windows.Forms.Label()
        Me.pLeft3Top = New System.Windows.Forms.Panel()
        Me.PicLeft31 = New System.Windows.Forms.PictureBox()
        Me.PicLeft30 = New System.Windows.Forms.PictureBox()
        Me.lbl30 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.pSidak = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.sidak_pic_7 = New System.Windows.Forms.PictureBox()
        Me.sidak_pic_6 = New System.Windows.Forms.PictureBox()
        Me.sidak_pic_9 = New System.Windows.Forms.PictureBox()
        Me.sidak_pic_4 = New System.Windows.Forms.PictureBox()
        Me.sidak_pic_8 = New System.Windows.Forms.PictureBox()
        Me.sidak_pic_5 = New System.Windows.Forms.PictureBox()
        Me.sidak_pic_3 = New System.Windows.Forms.PictureBox()
        Me.sidak_pic_2 = New System.Windows.Forms.PictureBox()
        Me.sidak_pic_1 = New System.Windows.Forms.PictureBox()
        Me.pSidakUp = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.picSidak = New System.Windows.Forms.PictureBox()
        Me.pLeft4 = New System.Windows.Forms.Panel()
        Me.lbl46 = New System.Windows.Forms.Label()
        Me.lbl45 = New System.Windows.Forms.Label()
        Me.lbl44 = New System.Windows.Forms.Label()
        Me.lbl43 = New System.Windows.Forms.Label()
        Me.lbl42 = New System.Windows.Forms.Label()
        Me.lbl41 = New System.Windows.Forms.Label()
        Me.pLeft4Top = New System.Windows.Forms.Panel()
        Me.PicLeft41 = New System.Windows.Forms.PictureBox()
        Me.PicLeft40 = New System.Windows.Forms.PictureBox()
        Me.lbl40 = New System.Windows.Forms.Label()
        Me.p0 = New System.Windows.Forms.Panel()
        Me.p0Mid = New System.Windows.Forms.Panel()
        Me.p0Midgrd = New System.Windows.Forms.Panel()
        Me.pChart1 = New System.Windows.Forms.Panel()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.pDGV = New System.Windows.Forms.Panel()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.pChat = New System.Windows.Forms.Panel()
        Me.grdChat = New System.Windows.Forms.DataGridView()
        Me.pChatObrol = New System.Windows.Forms.Panel()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.Gol6 = New System.Windows.Forms.TextBox()
        Me.Gol5 = New System.Windows.Forms.TextBox()
        Me.Gol4 = New System.Windows.Forms.TextBox()
        Me.Gol3 = New System.Windows.Forms.TextBox()
        Me.Gol2 = New System.Windows.Forms.TextBox()
        Me.gol1 = New System.Windows.Forms.TextBox()
        Me.txtIsi = New System.Windows.Forms.TextBox()
        Me.txt0 = New System.Windows.Forms.TextBox()
        Me.btnBls = New System.Windows.Forms.Button()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.btnKirim = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.p0Top = New System.Windows.Forms.Panel()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.pKetX = New System.Windows.Forms.Panel()
        Me.picSimanja = New System.Windows.Forms.PictureBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.picSirepa = New System.Windows.Forms.PictureBox()
        Me.pKetUsul = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.lblTot = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.lbl0 = New System.Windows.Forms.Label()
        Me.txtNam = New System.Windows.Forms.TextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.pIPP = New System.Windows.Forms.Panel()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.lbIPP5 = New System.Windows.Forms.Label()
        Me.lbIPP4 = New System.Windows.Forms.Label()
        Me.lbIPP3 = New System.Windows.Forms.Label()
        Me.lbIPP2 = New System.Windows.Forms.Label()
        Me.lbIPP1 = New System.Windows.Forms.Label()
        Me.lblIPP2 = New System.Windows.Forms.Label()
        Me.lblIPP1 = New System.Windows.Forms.Label()
        Me.pIPP0 = New System.Windows.Forms.Panel()
        Me.lblIPP0 = New System.Windows.Forms.Label()
        Me.Chart2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.timeFooter = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pTop.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel29.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pPan.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.pLeft.SuspendLayout()
        Me.pLeft1.SuspendLayout()
        Me.pLeft1Top.SuspendLayout()
        CType(Me.picLeft11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLeft10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pLeft2.SuspendLayout()
        Me.pLeft2Top.SuspendLayout()
        CType(Me.PicLeft21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLeft20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pLeft3.SuspendLayout()
        Me.pLeft3Top.SuspendLayout()
        CType(Me.PicLeft31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLeft30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pSidak.SuspendLayout()
        CType(Me.sidak_pic_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sidak_pic_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sidak_pic_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sidak_pic_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sidak_pic_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sidak_pic_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sidak_pic_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sidak_pic_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sidak_pic_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pSidakUp.SuspendLayout()
        CType(Me.picSidak, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pLeft4.SuspendLayout()
        Me.pLeft4Top.SuspendLayout()
        CType(Me.PicLeft41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLeft40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p0.SuspendLayout()
        Me.p0Mid.SuspendLayout()
        Me.p0Midgrd.SuspendLayout()
        Me.pChart1.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pDGV.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pChat.SuspendLayout()
        CType(Me.grdChat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pChatObrol.SuspendLayout()
        Me.p0Top.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.pKetX.SuspendLayout()
        CType(Me.picSimanja, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        CType(Me.picSirepa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pKetUsul.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pIPP.SuspendLayout()
        Me.pIPP0.SuspendLayout()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.White
        Me.pTop.Controls.Add(Me.Panel32)
        Me.pTop.Controls.Add(Me.Panel29)
        Me.pTop.Controls.Add(Me.pPan)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(1924, 96)
        Me.pTop.TabIndex = 226
        '
        'Panel32
        '
        Me.Panel32.Controls.Add(Me.Label5)
        Me.Panel32.Controls.Add(Me.Label4)
        Me.Panel32.Controls.Add(Me.Label3)
        Me.Panel32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel32.Location = New System.Drawing.Point(575, 0)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(856, 96)
        Me.Panel32.TabIndex = 320
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("Calibri Light", 36.0!)
        Me.Label5.ForeColor = System.Drawing.Color.Orange
        Me.Label5.Location = New System.Drawing.Point(731, 5)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(115, 88)
        Me.Label5.TabIndex = 401
        Me.Label5.Text = "V4"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("Calibri Light", 20.0!)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(17, 40)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(704, 49)
        Me.Label4.TabIndex = 400
        Me.Label4.Text = "PELAYANAN KEPEGAWAIAN TERINTEGRASI"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Calibri Light", 14.0!)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(21, 3)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(417, 35)
        Me.Label3.TabIndex = 399
        Me.Label3.Text = "S  I  S  T  E  M     I  N  F  O  R  M  A  S  I"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.White
        Me.Panel29.Controls.Add(Me.btn_nonASN)
        Me.Panel29.Controls.Add(Me.PictureBox2)
        Me.Panel29.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel29.Location = New System.Drawing.Point(1431, 0)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(493, 96)
        Me.Panel29.TabIndex = 318
        '
        'btn_nonASN
        '
        Me.btn_nonASN.BackColor = System.Drawing.Color.White
        Me.btn_nonASN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_nonASN.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btn_nonASN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_nonASN.Location = New System.Drawing.Point(10, 14)
        Me.btn_nonASN.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btn_nonASN.Name = "btn_nonASN"
        Me.btn_nonASN.Size = New System.Drawing.Size(157, 61)
        Me.btn_nonASN.TabIndex = 425
        Me.btn_nonASN.Text = "Tenaga Non ASN"
        Me.btn_nonASN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_nonASN.UseVisualStyleBackColor = False
        Me.btn_nonASN.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Enabled = False
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(239, 8)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(245, 67)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 312
        Me.PictureBox2.TabStop = False
        '
        'pPan
        '
        Me.pPan.BackColor = System.Drawing.Color.White
        Me.pPan.Controls.Add(Me.PictureBox13)
        Me.pPan.Controls.Add(Me.PictureBox11)
        Me.pPan.Controls.Add(Me.Panel1)
        Me.pPan.Dock = System.Windows.Forms.DockStyle.Left
        Me.pPan.Location = New System.Drawing.Point(0, 0)
        Me.pPan.Name = "pPan"
        Me.pPan.Size = New System.Drawing.Size(575, 96)
        Me.pPan.TabIndex = 315
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox13.Image = My.Resources.Resources.sipinter_0
        Me.PictureBox13.Location = New System.Drawing.Point(356, 8)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(206, 72)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 390
        Me.PictureBox13.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox11.Image = My.Resources.Resources.siPINTER
        Me.PictureBox11.Location = New System.Drawing.Point(14, 9)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 389
        Me.PictureBox11.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(573, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(2, 96)
        Me.Panel1.TabIndex = 388
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Panel2.Controls.Add(Me.lblFooter)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 1005)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1924, 45)
        Me.Panel2.TabIndex = 328
        '
        'lblFooter
        '
        Me.lblFooter.AutoSize = True
        Me.lblFooter.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.lblFooter.ForeColor = System.Drawing.Color.White
        Me.lblFooter.Location = New System.Drawing.Point(29, 6)
        Me.lblFooter.Name = "lblFooter"
        Me.lblFooter.Size = New System.Drawing.Size(129, 35)
        Me.lblFooter.TabIndex = 35
        Me.lblFooter.Text = "Status bar"
        '
        'pLeft
        '
        Me.pLeft.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.pLeft.Controls.Add(Me.pLeft1)
        Me.pLeft.Controls.Add(Me.pLeft2)
        Me.pLeft.Controls.Add(Me.pLeft3)
        Me.pLeft.Controls.Add(Me.Panel5)
        Me.pLeft.Controls.Add(Me.pSidak)
        Me.pLeft.Controls.Add(Me.pLeft4)
        Me.pLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pLeft.Location = New System.Drawing.Point(0, 96)
        Me.pLeft.Name = "pLeft"
        Me.pLeft.Size = New System.Drawing.Size(575, 909)
        Me.pLeft.TabIndex = 329
        '
        'pLeft1
        '
        Me.pLeft1.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.pLeft1.Controls.Add(Me.lbl16)
        Me.pLeft1.Controls.Add(Me.lbl15)
        Me.pLeft1.Controls.Add(Me.lbl14)
        Me.pLeft1.Controls.Add(Me.lbl13)
        Me.pLeft1.Controls.Add(Me.lbl12)
        Me.pLeft1.Controls.Add(Me.lbl11)
        Me.pLeft1.Controls.Add(Me.pLeft1Top)
        Me.pLeft1.Location = New System.Drawing.Point(13, 10)
        Me.pLeft1.Name = "pLeft1"
        Me.pLeft1.Size = New System.Drawing.Size(550, 85)
        Me.pLeft1.TabIndex = 0
        '
        'lbl16
        '
        Me.lbl16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl16.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.lbl16.ForeColor = System.Drawing.Color.White
        Me.lbl16.Location = New System.Drawing.Point(-1, 330)
        Me.lbl16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl16.Name = "lbl16"
        Me.lbl16.Size = New System.Drawing.Size(550, 45)
        Me.lbl16.TabIndex = 34
        Me.lbl16.Text = " Indeks Profesional ASN"
        Me.lbl16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl15
        '
        Me.lbl15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl15.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.lbl15.ForeColor = System.Drawing.Color.White
        Me.lbl15.Location = New System.Drawing.Point(0, 282)
        Me.lbl15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl15.Name = "lbl15"
        Me.lbl15.Size = New System.Drawing.Size(550, 45)
        Me.lbl15.TabIndex = 33
        Me.lbl15.Text = " Penjagaan Pensiun"
        Me.lbl15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl14
        '
        Me.lbl14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl14.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.lbl14.ForeColor = System.Drawing.Color.White
        Me.lbl14.Location = New System.Drawing.Point(0, 232)
        Me.lbl14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl14.Name = "lbl14"
        Me.lbl14.Size = New System.Drawing.Size(550, 45)
        Me.lbl14.TabIndex = 32
        Me.lbl14.Text = " Daftar Pegawai"
        Me.lbl14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl13
        '
        Me.lbl13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl13.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.lbl13.ForeColor = System.Drawing.Color.White
        Me.lbl13.Location = New System.Drawing.Point(0, 183)
        Me.lbl13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl13.Name = "lbl13"
        Me.lbl13.Size = New System.Drawing.Size(550, 45)
        Me.lbl13.TabIndex = 31
        Me.lbl13.Text = " Ubah Password"
        Me.lbl13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl12
        '
        Me.lbl12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl12.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.lbl12.ForeColor = System.Drawing.Color.White
        Me.lbl12.Location = New System.Drawing.Point(0, 136)
        Me.lbl12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl12.Name = "lbl12"
        Me.lbl12.Size = New System.Drawing.Size(550, 45)
        Me.lbl12.TabIndex = 30
        Me.lbl12.Text = " Data Keluarga"
        Me.lbl12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl11
        '
        Me.lbl11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl11.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.lbl11.ForeColor = System.Drawing.Color.White
        Me.lbl11.Location = New System.Drawing.Point(0, 87)
        Me.lbl11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(550, 45)
        Me.lbl11.TabIndex = 29
        Me.lbl11.Text = " Data Personal"
        Me.lbl11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pLeft1Top
        '
        Me.pLeft1Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.pLeft1Top.Controls.Add(Me.txtLeft0)
        Me.pLeft1Top.Controls.Add(Me.picLeft11)
        Me.pLeft1Top.Controls.Add(Me.picLeft10)
        Me.pLeft1Top.Controls.Add(Me.lbl10)
        Me.pLeft1Top.Dock = System.Windows.Forms.DockStyle.Top
        Me.pLeft1Top.Location = New System.Drawing.Point(0, 0)
        Me.pLeft1Top.Name = "pLeft1Top"
        Me.pLeft1Top.Size = New System.Drawing.Size(550, 74)
        Me.pLeft1Top.TabIndex = 0
        '
        'txtLeft0
        '
        Me.txtLeft0.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.txtLeft0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLeft0.Font = New System.Drawing.Font("Calibri Light", 10.0!)
        Me.txtLeft0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.txtLeft0.Location = New System.Drawing.Point(78, 35)
        Me.txtLeft0.Multiline = True
        Me.txtLeft0.Name = "txtLeft0"
        Me.txtLeft0.Size = New System.Drawing.Size(385, 39)
        Me.txtLeft0.TabIndex = 33
        Me.txtLeft0.Text = "Nama pengguna...."
        '
        'picLeft11
        '
        Me.picLeft11.Image = CType(resources.GetObject("picLeft11.Image"), System.Drawing.Image)
        Me.picLeft11.Location = New System.Drawing.Point(488, 10)
        Me.picLeft11.Name = "picLeft11"
        Me.picLeft11.Size = New System.Drawing.Size(55, 55)
        Me.picLeft11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picLeft11.TabIndex = 32
        Me.picLeft11.TabStop = False
        '
        'picLeft10
        '
        Me.picLeft10.Image = My.Resources.Resources.LoginPerson
        Me.picLeft10.Location = New System.Drawing.Point(5, 10)
        Me.picLeft10.Name = "picLeft10"
        Me.picLeft10.Size = New System.Drawing.Size(55, 55)
        Me.picLeft10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picLeft10.TabIndex = 31
        Me.picLeft10.TabStop = False
        '
        'lbl10
        '
        Me.lbl10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl10.Font = New System.Drawing.Font("Calibri Light", 10.0!)
        Me.lbl10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.lbl10.Location = New System.Drawing.Point(78, 1)
        Me.lbl10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(259, 39)
        Me.lbl10.TabIndex = 30
        Me.lbl10.Text = "HOME"
        Me.lbl10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pLeft2
        '
        Me.pLeft2.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.pLeft2.Controls.Add(Me.lbl26)
        Me.pLeft2.Controls.Add(Me.lbl25)
        Me.pLeft2.Controls.Add(Me.lbl24)
        Me.pLeft2.Controls.Add(Me.lbl23)
        Me.pLeft2.Controls.Add(Me.lbl22)
        Me.pLeft2.Controls.Add(Me.lbl21)
        Me.pLeft2.Controls.Add(Me.pLeft2Top)
        Me.pLeft2.Location = New System.Drawing.Point(13, 103)
        Me.pLeft2.Name = "pLeft2"
        Me.pLeft2.Size = New System.Drawing.Size(550, 89)
        Me.pLeft2.TabIndex = 1
        '
        'lbl26
        '
        Me.lbl26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl26.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.lbl26.ForeColor = System.Drawing.Color.White
        Me.lbl26.Location = New System.Drawing.Point(0, 330)
        Me.lbl26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl26.Name = "lbl26"
        Me.lbl26.Size = New System.Drawing.Size(550, 45)
        Me.lbl26.TabIndex = 34
        Me.lbl26.Text = "  Jabatan Fungsional"
        Me.lbl26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl25
        '
        Me.lbl25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl25.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.lbl25.ForeColor = System.Drawing.Color.White
        Me.lbl25.Location = New System.Drawing.Point(0, 281)
        Me.lbl25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl25.Name = "lbl25"
        Me.lbl25.Size = New System.Drawing.Size(550, 45)
        Me.lbl25.TabIndex = 33
        Me.lbl25.Text = " Kenaikan Pangkat"
        Me.lbl25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl24
        '
        Me.lbl24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl24.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.lbl24.ForeColor = System.Drawing.Color.White
        Me.lbl24.Location = New System.Drawing.Point(0, 233)
        Me.lbl24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl24.Name = "lbl24"
        Me.lbl24.Size = New System.Drawing.Size(550, 45)
        Me.lbl24.TabIndex = 32
        Me.lbl24.Text = " Fasilitasi Taspen, Karpeg, Karis/Karsu"
        Me.lbl24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl23
        '
        Me.lbl23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl23.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.lbl23.ForeColor = System.Drawing.Color.White
        Me.lbl23.Location = New System.Drawing.Point(0, 185)
        Me.lbl23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl23.Name = "lbl23"
        Me.lbl23.Size = New System.Drawing.Size(550, 45)
        Me.lbl23.TabIndex = 31
        Me.lbl23.Text = " Penghargaan Satyalancana Karya Satya"
        Me.lbl23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl22
        '
        Me.lbl22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl22.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.lbl22.ForeColor = System.Drawing.Color.White
        Me.lbl22.Location = New System.Drawing.Point(0, 137)
        Me.lbl22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl22.Name = "lbl22"
        Me.lbl22.Size = New System.Drawing.Size(550, 45)
        Me.lbl22.TabIndex = 30
        Me.lbl22.Text = " Usul Pensiun"
        Me.lbl22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl21
        '
        Me.lbl21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl21.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.lbl21.ForeColor = System.Drawing.Color.White
        Me.lbl21.Location = New System.Drawing.Point(0, 89)
        Me.lbl21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl21.Name = "lbl21"
        Me.lbl21.Size = New System.Drawing.Size(550, 45)
        Me.lbl21.TabIndex = 29
        Me.lbl21.Text = " Cuti Pegawai"
        Me.lbl21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pLeft2Top
        '
        Me.pLeft2Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.pLeft2Top.Controls.Add(Me.PicLeft21)
        Me.pLeft2Top.Controls.Add(Me.PicLeft20)
        Me.pLeft2Top.Controls.Add(Me.lbl20)
        Me.pLeft2Top.Dock = System.Windows.Forms.DockStyle.Top
        Me.pLeft2Top.Location = New System.Drawing.Point(0, 0)
        Me.pLeft2Top.Name = "pLeft2Top"
        Me.pLeft2Top.Size = New System.Drawing.Size(550, 74)
        Me.pLeft2Top.TabIndex = 0
        '
        'PicLeft21
        '
        Me.PicLeft21.Image = My.Resources.Resources.BlueDownArrowTua
        Me.PicLeft21.Location = New System.Drawing.Point(488, 10)
        Me.PicLeft21.Name = "PicLeft21"
        Me.PicLeft21.Size = New System.Drawing.Size(55, 55)
        Me.PicLeft21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicLeft21.TabIndex = 32
        Me.PicLeft21.TabStop = False
        '
        'PicLeft20
        '
        Me.PicLeft20.Image = My.Resources.Resources.Layanan
        Me.PicLeft20.Location = New System.Drawing.Point(5, 10)
        Me.PicLeft20.Name = "PicLeft20"
        Me.PicLeft20.Size = New System.Drawing.Size(55, 55)
        Me.PicLeft20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicLeft20.TabIndex = 31
        Me.PicLeft20.TabStop = False
        '
        'lbl20
        '
        Me.lbl20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl20.Font = New System.Drawing.Font("Calibri Light", 10.0!)
        Me.lbl20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.lbl20.Location = New System.Drawing.Point(78, 18)
        Me.lbl20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl20.Name = "lbl20"
        Me.lbl20.Size = New System.Drawing.Size(325, 39)
        Me.lbl20.TabIndex = 30
        Me.lbl20.Text = "LAYANAN KEPEGAWAIAN"
        Me.lbl20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pLeft3
        '
        Me.pLeft3.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.pLeft3.Controls.Add(Me.lbl37)
        Me.pLeft3.Controls.Add(Me.lbl36)
        Me.pLeft3.Controls.Add(Me.lbl35)
        Me.pLeft3.Controls.Add(Me.lbl34)
        Me.pLeft3.Controls.Add(Me.lbl33)
        Me.pLeft3.Controls.Add(Me.lbl32)
        Me.pLeft3.Controls.Add(Me.lbl31)
        Me.pLeft3.Controls.Add(Me.pLeft3Top)
        Me.pLeft3.Location = New System.Drawing.Point(13, 198)
        Me.pLeft3.Name = "pLeft3"
        Me.pLeft3.Size = New System.Drawing.Size(550, 89)
        Me.pLeft3.TabIndex = 2
        '
        'lbl37
        '
        Me.lbl37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl37.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.lbl37.ForeColor = System.Drawing.Color.White
        Me.lbl37.Location = New System.Drawing.Point(-1, 382)
        Me.lbl37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl37.Name = "lbl37"
        Me.lbl37.Size = New System.Drawing.Size(550, 45)
        Me.lbl37.TabIndex = 35
        Me.lbl37.Text = " Proses SPT Mutasi"
        Me.lbl37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl36
        '
        Me.lbl36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl36.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.lbl36.ForeColor = System.Drawing.Color.White
        Me.lbl36.Location = New System.Drawing.Point(0, 334)
        Me.lbl36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl36.Name = "lbl36"
        Me.lbl36.Size = New System.Drawing.Size(550, 45)
        Me.lbl36.TabIndex = 34
        Me.lbl36.Text = " Statistik Pegawai"
        Me.lbl36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl35
        '
        Me.lbl35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl35.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.lbl35.ForeColor = System.Drawing.Color.White
        Me.lbl35.Location = New System.Drawing.Point(0, 285)
        Me.lbl35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl35.Name = "lbl35"
        Me.lbl35.Size = New System.Drawing.Size(550, 45)
        Me.lbl35.TabIndex = 33
        Me.lbl35.Text = " Rekap Tugas Tambahan"
        Me.lbl35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl34
        '
        Me.lbl34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl34.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.lbl34.ForeColor = System.Drawing.Color.White
        Me.lbl34.Location = New System.Drawing.Point(0, 236)
        Me.lbl34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl34.Name = "lbl34"
        Me.lbl34.Size = New System.Drawing.Size(550, 45)
        Me.lbl34.TabIndex = 32
        Me.lbl34.Text = " Rekap Jabatan Fungsional"
        Me.lbl34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl33
        '
        Me.lbl33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl33.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.lbl33.ForeColor = System.Drawing.Color.White
        Me.lbl33.Location = New System.Drawing.Point(0, 187)
        Me.lbl33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl33.Name = "lbl33"
        Me.lbl33.Size = New System.Drawing.Size(550, 45)
        Me.lbl33.TabIndex = 31
        Me.lbl33.Text = " Rekap Jabatan Struktural"
        Me.lbl33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl32
        '
        Me.lbl32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl32.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.lbl32.ForeColor = System.Drawing.Color.White
        Me.lbl32.Location = New System.Drawing.Point(0, 137)
        Me.lbl32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl32.Name = "lbl32"
        Me.lbl32.Size = New System.Drawing.Size(550, 45)
        Me.lbl32.TabIndex = 30
        Me.lbl32.Text = " Proses Layanan Fasilitasi Kepegawaian"
        Me.lbl32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl31
        '
        Me.lbl31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl31.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.lbl31.ForeColor = System.Drawing.Color.White
        Me.lbl31.Location = New System.Drawing.Point(0, 88)
        Me.lbl31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl31.Name = "lbl31"
        Me.lbl31.Size = New System.Drawing.Size(550, 45)
        Me.lbl31.TabIndex = 29
        Me.lbl31.Text = " Proses Layanan Cuti"
        Me.lbl31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pLeft3Top
        '
        Me.pLeft3Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.pLeft3Top.Controls.Add(Me.PicLeft31)
        Me.pLeft3Top.Controls.Add(Me.PicLeft30)
        Me.pLeft3Top.Controls.Add(Me.lbl30)
        Me.pLeft3Top.Dock = System.Windows.Forms.DockStyle.Top
        Me.pLeft3Top.Location = New System.Drawing.Point(0, 0)
        Me.pLeft3Top.Name = "pLeft3Top"
        Me.pLeft3Top.Size = New System.Drawing.Size(550, 74)
        Me.pLeft3Top.TabIndex = 0
        '
        'PicLeft31
        '
        Me.PicLeft31.Image = My.Resources.Resources.BlueDownArrowTua
        Me.PicLeft31.Location = New System.Drawing.Point(488, 10)
        Me.PicLeft31.Name = "PicLeft31"
        Me.PicLeft31.Size = New System.Drawing.Size(55, 55)
        Me.PicLeft31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicLeft31.TabIndex = 32
        Me.PicLeft31.TabStop = False
        '
        'PicLeft30
        '
        Me.PicLeft30.Image = My.Resources.Resources.Proses
        Me.PicLeft30.Location = New System.Drawing.Point(5, 10)
        Me.PicLeft30.Name = "PicLeft30"
        Me.PicLeft30.Size = New System.Drawing.Size(55, 55)
        Me.PicLeft30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicLeft30.TabIndex = 31
        Me.PicLeft30.TabStop = False
        '
        'lbl30
        '
        Me.lbl30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl30.Font = New System.Drawing.Font("Calibri Light", 10.0!)
        Me.lbl30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.lbl30.Location = New System.Drawing.Point(78, 18)
        Me.lbl30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl30.Name = "lbl30"
        Me.lbl30.Size = New System.Drawing.Size(325, 39)
        Me.lbl30.TabIndex = 30
        Me.lbl30.Text = "PROSES DAN REKAP"
        Me.lbl30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(573, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(2, 777)
        Me.Panel5.TabIndex = 389
        '
        'pSidak
        '
        Me.pSidak.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.pSidak.Controls.Add(Me.Panel6)
        Me.pSidak.Controls.Add(Me.sidak_pic_7)
        Me.pSidak.Controls.Add(Me.sidak_pic_6)
        Me.pSidak.Controls.Add(Me.sidak_pic_9)
        Me.pSidak.Controls.Add(Me.sidak_pic_4)
        Me.pSidak.Controls.Add(Me.sidak_pic_8)
        Me.pSidak.Controls.Add(Me.sidak_pic_5)
        Me.pSidak.Controls.Add(Me.sidak_pic_3)
        Me.pSidak.Controls.Add(Me.sidak_pic_2)
        Me.pSidak.Controls.Add(Me.sidak_pic_1)
        Me.pSidak.Controls.Add(Me.pSidakUp)
        Me.pSidak.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pSidak.Location = New System.Drawing.Point(0, 777)
        Me.pSidak.Name = "pSidak"
        Me.pSidak.Size = New System.Drawing.Size(575, 132)
        Me.pSidak.TabIndex = 4
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel6.Location = New System.Drawing.Point(573, 70)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(2, 62)
        Me.Panel6.TabIndex = 390
        '
        'sidak_pic_7
        '
        Me.sidak_pic_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.sidak_pic_7.Image = My.Resources.Resources.sidak_anlatstr
        Me.sidak_pic_7.Location = New System.Drawing.Point(6, 367)
        Me.sidak_pic_7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sidak_pic_7.Name = "sidak_pic_7"
        Me.sidak_pic_7.Size = New System.Drawing.Size(135, 135)
        Me.sidak_pic_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.sidak_pic_7.TabIndex = 10
        Me.sidak_pic_7.TabStop = False
        '
        'sidak_pic_6
        '
        Me.sidak_pic_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.sidak_pic_6.Image = My.Resources.Resources.sidak_anlat
        Me.sidak_pic_6.Location = New System.Drawing.Point(432, 222)
        Me.sidak_pic_6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sidak_pic_6.Name = "sidak_pic_6"
        Me.sidak_pic_6.Size = New System.Drawing.Size(135, 135)
        Me.sidak_pic_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.sidak_pic_6.TabIndex = 8
        Me.sidak_pic_6.TabStop = False
        '
        'sidak_pic_9
        '
        Me.sidak_pic_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.sidak_pic_9.Image = My.Resources.Resources.sidak_ankop
        Me.sidak_pic_9.Location = New System.Drawing.Point(432, 367)
        Me.sidak_pic_9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sidak_pic_9.Name = "sidak_pic_9"
        Me.sidak_pic_9.Size = New System.Drawing.Size(135, 135)
        Me.sidak_pic_9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.sidak_pic_9.TabIndex = 9
        Me.sidak_pic_9.TabStop = False
        '
        'sidak_pic_4
        '
        Me.sidak_pic_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.sidak_pic_4.ErrorImage = My.Resources.Resources.sidak_tubel
        Me.sidak_pic_4.Image = My.Resources.Resources.sidak_tubel
        Me.sidak_pic_4.Location = New System.Drawing.Point(6, 222)
        Me.sidak_pic_4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sidak_pic_4.Name = "sidak_pic_4"
        Me.sidak_pic_4.Size = New System.Drawing.Size(275, 135)
        Me.sidak_pic_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.sidak_pic_4.TabIndex = 5
        Me.sidak_pic_4.TabStop = False
        '
        'sidak_pic_8
        '
        Me.sidak_pic_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.sidak_pic_8.Location = New System.Drawing.Point(150, 367)
        Me.sidak_pic_8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sidak_pic_8.Name = "sidak_pic_8"
        Me.sidak_pic_8.Size = New System.Drawing.Size(275, 135)
        Me.sidak_pic_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.sidak_pic_8.TabIndex = 6
        Me.sidak_pic_8.TabStop = False
        '
        'sidak_pic_5
        '
        Me.sidak_pic_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.sidak_pic_5.Image = My.Resources.Resources.sidak_andik
        Me.sidak_pic_5.Location = New System.Drawing.Point(290, 222)
        Me.sidak_pic_5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sidak_pic_5.Name = "sidak_pic_5"
        Me.sidak_pic_5.Size = New System.Drawing.Size(135, 135)
        Me.sidak_pic_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.sidak_pic_5.TabIndex = 7
        Me.sidak_pic_5.TabStop = False
        '
        'sidak_pic_3
        '
        Me.sidak_pic_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.sidak_pic_3.Image = My.Resources.Resources.Sidak_sekolah
        Me.sidak_pic_3.Location = New System.Drawing.Point(292, 78)
        Me.sidak_pic_3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sidak_pic_3.Name = "sidak_pic_3"
        Me.sidak_pic_3.Size = New System.Drawing.Size(275, 135)
        Me.sidak_pic_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.sidak_pic_3.TabIndex = 4
        Me.sidak_pic_3.TabStop = False
        '
        'sidak_pic_2
        '
        Me.sidak_pic_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.sidak_pic_2.Image = My.Resources.Resources.sidak_gelar
        Me.sidak_pic_2.Location = New System.Drawing.Point(149, 78)
        Me.sidak_pic_2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sidak_pic_2.Name = "sidak_pic_2"
        Me.sidak_pic_2.Size = New System.Drawing.Size(135, 135)
        Me.sidak_pic_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.sidak_pic_2.TabIndex = 3
        Me.sidak_pic_2.TabStop = False
        '
        'sidak_pic_1
        '
        Me.sidak_pic_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.sidak_pic_1.Image = My.Resources.Resources.sidak_ibel
        Me.sidak_pic_1.Location = New System.Drawing.Point(6, 78)
        Me.sidak_pic_1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sidak_pic_1.Name = "sidak_pic_1"
        Me.sidak_pic_1.Size = New System.Drawing.Size(135, 135)
        Me.sidak_pic_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.sidak_pic_1.TabIndex = 2
        Me.sidak_pic_1.TabStop = False
        '
        'pSidakUp
        '
        Me.pSidakUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.pSidakUp.Controls.Add(Me.Panel7)
        Me.pSidakUp.Controls.Add(Me.picSidak)
        Me.pSidakUp.Dock = System.Windows.Forms.DockStyle.Top
        Me.pSidakUp.Location = New System.Drawing.Point(0, 0)
        Me.pSidakUp.Name = "pSidakUp"
        Me.pSidakUp.Size = New System.Drawing.Size(575, 70)
        Me.pSidakUp.TabIndex = 0
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel7.Location = New System.Drawing.Point(573, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(2, 70)
        Me.Panel7.TabIndex = 390
        '
        'picSidak
        '
        Me.picSidak.Image = My.Resources.Resources.siDAK
        Me.picSidak.Location = New System.Drawing.Point(195, 1)
        Me.picSidak.Name = "picSidak"
        Me.picSidak.Size = New System.Drawing.Size(180, 68)
        Me.picSidak.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSidak.TabIndex = 0
        Me.picSidak.TabStop = False
        '
        'pLeft4
        '
        Me.pLeft4.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.pLeft4.Controls.Add(Me.lbl46)
        Me.pLeft4.Controls.Add(Me.lbl45)
        Me.pLeft4.Controls.Add(Me.lbl44)
        Me.pLeft4.Controls.Add(Me.lbl43)
        Me.pLeft4.Controls.Add(Me.lbl42)
        Me.pLeft4.Controls.Add(Me.lbl41)
        Me.pLeft4.Controls.Add(Me.pLeft4Top)
        Me.pLeft4.Location = New System.Drawing.Point(12, 299)
        Me.pLeft4.Name = "pLeft4"
        Me.pLeft4.Size = New System.Drawing.Size(550, 415)
        Me.pLeft4.TabIndex = 3
        '
        'lbl46
        '
        Me.lbl46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl46.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.lbl46.ForeColor = System.Drawing.Color.White
        Me.lbl46.Location = New System.Drawing.Point(0, 328)
        Me.lbl46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl46.Name = "lbl46"
        Me.lbl46.Size = New System.Drawing.Size(550, 45)
        Me.lbl46.TabIndex = 34
        Me.lbl46.Text = " Hukuman Disiplin"
        Me.lbl46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl45
        '
        Me.lbl45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl45.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.lbl45.ForeColor = System.Drawing.Color.White
        Me.lbl45.Location = New System.Drawing.Point(0, 279)
        Me.lbl45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl45.Name = "lbl45"
        Me.lbl45.Size = New System.Drawing.Size(550, 45)
        Me.lbl45.TabIndex = 33
        Me.lbl45.Text = " Peta Jabatan Struktural"
        Me.lbl45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl44
        '
        Me.lbl44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl44.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.lbl44.ForeColor = System.Drawing.Color.White
        Me.lbl44.Location = New System.Drawing.Point(0, 230)
        Me.lbl44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl44.Name = "lbl44"
        Me.lbl44.Size = New System.Drawing.Size(550, 45)
        Me.lbl44.TabIndex = 32
        Me.lbl44.Text = " Evaluasi Kinerja"
        Me.lbl44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl43
        '
        Me.lbl43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl43.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.lbl43.ForeColor = System.Drawing.Color.White
        Me.lbl43.Location = New System.Drawing.Point(0, 182)
        Me.lbl43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl43.Name = "lbl43"
        Me.lbl43.Size = New System.Drawing.Size(550, 45)
        Me.lbl43.TabIndex = 31
        Me.lbl43.Text = " Editor Pegawai"
        Me.lbl43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl42
        '
        Me.lbl42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl42.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.lbl42.ForeColor = System.Drawing.Color.White
        Me.lbl42.Location = New System.Drawing.Point(0, 133)
        Me.lbl42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl42.Name = "lbl42"
        Me.lbl42.Size = New System.Drawing.Size(550, 45)
        Me.lbl42.TabIndex = 30
        Me.lbl42.Text = " Sinkronisasi Epresensi"
        Me.lbl42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl41
        '
        Me.lbl41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl41.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.lbl41.ForeColor = System.Drawing.Color.White
        Me.lbl41.Location = New System.Drawing.Point(0, 84)
        Me.lbl41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl41.Name = "lbl41"
        Me.lbl41.Size = New System.Drawing.Size(550, 45)
        Me.lbl41.TabIndex = 29
        Me.lbl41.Text = " Manajemen Pengguna"
        Me.lbl41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pLeft4Top
        '
        Me.pLeft4Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.pLeft4Top.Controls.Add(Me.PicLeft41)
        Me.pLeft4Top.Controls.Add(Me.PicLeft40)
        Me.pLeft4Top.Controls.Add(Me.lbl40)
        Me.pLeft4Top.Dock = System.Windows.Forms.DockStyle.Top
        Me.pLeft4Top.Location = New System.Drawing.Point(0, 0)
        Me.pLeft4Top.Name = "pLeft4Top"
        Me.pLeft4Top.Size = New System.Drawing.Size(550, 74)
        Me.pLeft4Top.TabIndex = 0
        '
        'PicLeft41
        '
        Me.PicLeft41.Image = My.Resources.Resources.BlueDownArrowTua
        Me.PicLeft41.Location = New System.Drawing.Point(488, 10)
        Me.PicLeft41.Name = "PicLeft41"
        Me.PicLeft41.Size = New System.Drawing.Size(55, 55)
        Me.PicLeft41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicLeft41.TabIndex = 32
        Me.PicLeft41.TabStop = False
        '
        'PicLeft40
        '
        Me.PicLeft40.Image = My.Resources.Resources.Cpanel
        Me.PicLeft40.Location = New System.Drawing.Point(5, 10)
        Me.PicLeft40.Name = "PicLeft40"
        Me.PicLeft40.Size = New System.Drawing.Size(55, 55)
        Me.PicLeft40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicLeft40.TabIndex = 31
        Me.PicLeft40.TabStop = False
        '
        'lbl40
        '
        Me.lbl40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl40.Font = New System.Drawing.Font("Calibri Light", 10.0!)
        Me.lbl40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.lbl40.Location = New System.Drawing.Point(78, 18)
        Me.lbl40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl40.Name = "lbl40"
        Me.lbl40.Size = New System.Drawing.Size(325, 39)
        Me.lbl40.TabIndex = 30
        Me.lbl40.Text = "C-PANEL"
        Me.lbl40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'p0
        '
        Me.p0.Controls.Add(Me.p0Mid)
        Me.p0.Controls.Add(Me.p0Top)
        Me.p0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.p0.Location = New System.Drawing.Point(575, 96)
        Me.p0.Name = "p0"
        Me.p0.Size = New System.Drawing.Size(1349, 909)
        Me.p0.TabIndex = 330
        '
        'p0Mid
        '
        Me.p0Mid.Controls.Add(Me.p0Midgrd)
        Me.p0Mid.Controls.Add(Me.pChat)
        Me.p0Mid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.p0Mid.Location = New System.Drawing.Point(0, 272)
        Me.p0Mid.Name = "p0Mid"
        Me.p0Mid.Size = New System.Drawing.Size(1349, 637)
        Me.p0Mid.TabIndex = 1
        '
        'p0Midgrd
        '
        Me.p0Midgrd.BackColor = System.Drawing.Color.White
        Me.p0Midgrd.Controls.Add(Me.pChart1)
        Me.p0Midgrd.Controls.Add(Me.pDGV)
        Me.p0Midgrd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.p0Midgrd.Location = New System.Drawing.Point(0, 0)
        Me.p0Midgrd.Name = "p0Midgrd"
        Me.p0Midgrd.Size = New System.Drawing.Size(856, 637)
        Me.p0Midgrd.TabIndex = 4
        '
        'pChart1
        '
        Me.pChart1.Controls.Add(Me.Chart1)
        Me.pChart1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pChart1.Location = New System.Drawing.Point(0, 0)
        Me.pChart1.Name = "pChart1"
        Me.pChart1.Size = New System.Drawing.Size(856, 367)
        Me.pChart1.TabIndex = 59
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.Color.Transparent
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Me.Chart1.Dock = System.Windows.Forms.DockStyle.Fill
        Legend1.Enabled = False
        Legend1.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(0, 0)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Bright
        Series1.ChartArea = "ChartArea1"
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        Series1.ShadowOffset = 2
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Size = New System.Drawing.Size(856, 367)
        Me.Chart1.TabIndex = 57
        '
        'pDGV
        '
        Me.pDGV.Controls.Add(Me.DGV)
        Me.pDGV.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pDGV.Location = New System.Drawing.Point(0, 367)
        Me.pDGV.Name = "pDGV"
        Me.pDGV.Size = New System.Drawing.Size(856, 270)
        Me.pDGV.TabIndex = 58
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.AllowUserToDeleteRows = False
        Me.DGV.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(115, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.DGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV.EnableHeadersVisualStyles = False
        Me.DGV.Location = New System.Drawing.Point(25, 25)
        Me.DGV.Name = "DGV"
        Me.DGV.ReadOnly = True
        Me.DGV.RowTemplate.Height = 28
        Me.DGV.Size = New System.Drawing.Size(809, 226)
        Me.DGV.TabIndex = 0
        '
        'pChat
        '
        Me.pChat.Controls.Add(Me.grdChat)
        Me.pChat.Controls.Add(Me.pChatObrol)
        Me.pChat.Dock = System.Windows.Forms.DockStyle.Right
        Me.pChat.Location = New System.Drawing.Point(856, 0)
        Me.pChat.Name = "pChat"
        Me.pChat.Size = New System.Drawing.Size(493, 637)
        Me.pChat.TabIndex = 3
        '
        'grdChat
        '
        Me.grdChat.AllowUserToAddRows = False
        Me.grdChat.AllowUserToDeleteRows = False
        Me.grdChat.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.grdChat.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdChat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdChat.EnableHeadersVisualStyles = False
        Me.grdChat.Location = New System.Drawing.Point(0, 229)
        Me.grdChat.Name = "grdChat"
        Me.grdChat.ReadOnly = True
        Me.grdChat.RowTemplate.Height = 28
        Me.grdChat.Size = New System.Drawing.Size(493, 408)
        Me.grdChat.TabIndex = 1
        '
        'pChatObrol
        '
        Me.pChatObrol.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.pChatObrol.Controls.Add(Me.txt1)
        Me.pChatObrol.Controls.Add(Me.Gol6)
        Me.pChatObrol.Controls.Add(Me.Gol5)
        Me.pChatObrol.Controls.Add(Me.Gol4)
        Me.pChatObrol.Controls.Add(Me.Gol3)
        Me.pChatObrol.Controls.Add(Me.Gol2)
        Me.pChatObrol.Controls.Add(Me.gol1)
        Me.pChatObrol.Controls.Add(Me.txtIsi)
        Me.pChatObrol.Controls.Add(Me.txt0)
        Me.pChatObrol.Controls.Add(Me.btnBls)
        Me.pChatObrol.Controls.Add(Me.btnRefresh)
        Me.pChatObrol.Controls.Add(Me.btnKirim)
        Me.pChatObrol.Controls.Add(Me.Label1)
        Me.pChatObrol.Dock = System.Windows.Forms.DockStyle.Top
        Me.pChatObrol.Location = New System.Drawing.Point(0, 0)
        Me.pChatObrol.Name = "pChatObrol"
        Me.pChatObrol.Size = New System.Drawing.Size(493, 229)
        Me.pChatObrol.TabIndex = 0
        '
        'txt1
        '
        Me.txt1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt1.Location = New System.Drawing.Point(21, 49)
        Me.txt1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt1.MaxLength = 600
        Me.txt1.Multiline = True
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(453, 113)
        Me.txt1.TabIndex = 423
        '
        'Gol6
        '
        Me.Gol6.Location = New System.Drawing.Point(233, 94)
        Me.Gol6.Name = "Gol6"
        Me.Gol6.Size = New System.Drawing.Size(19, 26)
        Me.Gol6.TabIndex = 434
        '
        'Gol5
        '
        Me.Gol5.Location = New System.Drawing.Point(228, 90)
        Me.Gol5.Name = "Gol5"
        Me.Gol5.Size = New System.Drawing.Size(19, 26)
        Me.Gol5.TabIndex = 433
        '
        'Gol4
        '
        Me.Gol4.Location = New System.Drawing.Point(223, 89)
        Me.Gol4.Name = "Gol4"
        Me.Gol4.Size = New System.Drawing.Size(19, 26)
        Me.Gol4.TabIndex = 432
        '
        'Gol3
        '
        Me.Gol3.Location = New System.Drawing.Point(218, 88)
        Me.Gol3.Name = "Gol3"
        Me.Gol3.Size = New System.Drawing.Size(19, 26)
        Me.Gol3.TabIndex = 431
        '
        'Gol2
        '
        Me.Gol2.Location = New System.Drawing.Point(213, 87)
        Me.Gol2.Name = "Gol2"
        Me.Gol2.Size = New System.Drawing.Size(19, 26)
        Me.Gol2.TabIndex = 430
        '
        'gol1
        '
        Me.gol1.Location = New System.Drawing.Point(208, 87)
        Me.gol1.Name = "gol1"
        Me.gol1.Size = New System.Drawing.Size(19, 26)
        Me.gol1.TabIndex = 429
        '
        'txtIsi
        '
        Me.txtIsi.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtIsi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIsi.Location = New System.Drawing.Point(72, 89)
        Me.txtIsi.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtIsi.MaxLength = 600
        Me.txtIsi.Multiline = True
        Me.txtIsi.Name = "txtIsi"
        Me.txtIsi.Size = New System.Drawing.Size(132, 33)
        Me.txtIsi.TabIndex = 428
        '
        'txt0
        '
        Me.txt0.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txt0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt0.Location = New System.Drawing.Point(74, 75)
        Me.txt0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt0.MaxLength = 600
        Me.txt0.Name = "txt0"
        Me.txt0.ReadOnly = True
        Me.txt0.Size = New System.Drawing.Size(53, 28)
        Me.txt0.TabIndex = 427
        '
        'btnBls
        '
        Me.btnBls.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.btnBls.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBls.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btnBls.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBls.Location = New System.Drawing.Point(189, 172)
        Me.btnBls.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnBls.Name = "btnBls"
        Me.btnBls.Size = New System.Drawing.Size(117, 35)
        Me.btnBls.TabIndex = 426
        Me.btnBls.Text = "Balas"
        Me.btnBls.UseVisualStyleBackColor = False
        '
        'btnRefresh
        '
        Me.btnRefresh.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.btnRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRefresh.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btnRefresh.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRefresh.Location = New System.Drawing.Point(24, 172)
        Me.btnRefresh.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(117, 35)
        Me.btnRefresh.TabIndex = 424
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRefresh.UseVisualStyleBackColor = False
        '
        'btnKirim
        '
        Me.btnKirim.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.btnKirim.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnKirim.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btnKirim.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKirim.Location = New System.Drawing.Point(357, 172)
        Me.btnKirim.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnKirim.Name = "btnKirim"
        Me.btnKirim.Size = New System.Drawing.Size(117, 35)
        Me.btnKirim.TabIndex = 425
        Me.btnKirim.Text = "Kirim >>"
        Me.btnKirim.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnKirim.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri Light", 13.0!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(15, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 32)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Obrolan..."
        '
        'p0Top
        '
        Me.p0Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.p0Top.Controls.Add(Me.Panel36)
        Me.p0Top.Controls.Add(Me.pIPP)
        Me.p0Top.Controls.Add(Me.Panel16)
        Me.p0Top.Controls.Add(Me.Panel9)
        Me.p0Top.Dock = System.Windows.Forms.DockStyle.Top
        Me.p0Top.Location = New System.Drawing.Point(0, 0)
        Me.p0Top.Name = "p0Top"
        Me.p0Top.Size = New System.Drawing.Size(1349, 272)
        Me.p0Top.TabIndex = 0
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.White
        Me.Panel36.Controls.Add(Me.pKetX)
        Me.Panel36.Controls.Add(Me.pKetUsul)
        Me.Panel36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel36.Location = New System.Drawing.Point(0, 2)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(856, 268)
        Me.Panel36.TabIndex = 421
        '
        'pKetX
        '
        Me.pKetX.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.pKetX.Controls.Add(Me.picSimanja)
        Me.pKetX.Controls.Add(Me.Panel11)
        Me.pKetX.Controls.Add(Me.picSirepa)
        Me.pKetX.Location = New System.Drawing.Point(551, 12)
        Me.pKetX.Name = "pKetX"
        Me.pKetX.Size = New System.Drawing.Size(292, 243)
        Me.pKetX.TabIndex = 391
        '
        'picSimanja
        '
        Me.picSimanja.BackColor = System.Drawing.Color.Transparent
        Me.picSimanja.Image = My.Resources.Resources.flat_simanja
        Me.picSimanja.Location = New System.Drawing.Point(47, 112)
        Me.picSimanja.Name = "picSimanja"
        Me.picSimanja.Size = New System.Drawing.Size(242, 90)
        Me.picSimanja.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSimanja.TabIndex = 319
        Me.picSimanja.TabStop = False
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Panel11.Controls.Add(Me.Label2)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(292, 76)
        Me.Panel11.TabIndex = 402
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri Light", 16.0!)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(5, 20)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(348, 39)
        Me.Label2.TabIndex = 398
        Me.Label2.Text = "Aplikasi Kepegawaian Lain"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picSirepa
        '
        Me.picSirepa.BackColor = System.Drawing.Color.Transparent
        Me.picSirepa.Image = My.Resources.Resources.sirepa_icon
        Me.picSirepa.Location = New System.Drawing.Point(10, 112)
        Me.picSirepa.Name = "picSirepa"
        Me.picSirepa.Size = New System.Drawing.Size(242, 93)
        Me.picSirepa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSirepa.TabIndex = 316
        Me.picSirepa.TabStop = False
        '
        'pKetUsul
        '
        Me.pKetUsul.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.pKetUsul.Controls.Add(Me.Panel8)
        Me.pKetUsul.Controls.Add(Me.PictureBox5)
        Me.pKetUsul.Controls.Add(Me.lbl3)
        Me.pKetUsul.Controls.Add(Me.lbl1)
        Me.pKetUsul.Controls.Add(Me.lbl4)
        Me.pKetUsul.Controls.Add(Me.lbl0)
        Me.pKetUsul.Controls.Add(Me.txtNam)
        Me.pKetUsul.Controls.Add(Me.PictureBox3)
        Me.pKetUsul.Controls.Add(Me.lbl5)
        Me.pKetUsul.Controls.Add(Me.PictureBox1)
        Me.pKetUsul.Controls.Add(Me.PictureBox7)
        Me.pKetUsul.Controls.Add(Me.PictureBox8)
        Me.pKetUsul.Controls.Add(Me.lbl2)
        Me.pKetUsul.Controls.Add(Me.PictureBox4)
        Me.pKetUsul.Location = New System.Drawing.Point(14, 12)
        Me.pKetUsul.Name = "pKetUsul"
        Me.pKetUsul.Size = New System.Drawing.Size(520, 243)
        Me.pKetUsul.TabIndex = 390
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Panel8.Controls.Add(Me.lblTot)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(520, 76)
        Me.Panel8.TabIndex = 402
        '
        'lblTot
        '
        Me.lblTot.AutoSize = True
        Me.lblTot.Font = New System.Drawing.Font("Calibri Light", 16.0!)
        Me.lblTot.ForeColor = System.Drawing.Color.White
        Me.lblTot.Location = New System.Drawing.Point(5, 20)
        Me.lblTot.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTot.Name = "lblTot"
        Me.lblTot.Size = New System.Drawing.Size(300, 39)
        Me.lblTot.TabIndex = 398
        Me.lblTot.Text = "Total Usulan sebanyak"
        Me.lblTot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Image = My.Resources.Resources.fail
        Me.PictureBox5.Location = New System.Drawing.Point(260, 94)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 0
        Me.PictureBox5.TabStop = False
        '
        'lbl3
        '
        Me.lbl3.AutoSize = True
        Me.lbl3.Font = New System.Drawing.Font("Calibri", 11.0!)
        Me.lbl3.ForeColor = System.Drawing.Color.White
        Me.lbl3.Location = New System.Drawing.Point(306, 98)
        Me.lbl3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(61, 27)
        Me.lbl3.TabIndex = 200
        Me.lbl3.Text = "99,99"
        Me.lbl3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Font = New System.Drawing.Font("Calibri", 11.0!)
        Me.lbl1.ForeColor = System.Drawing.Color.White
        Me.lbl1.Location = New System.Drawing.Point(55, 145)
        Me.lbl1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(61, 27)
        Me.lbl1.TabIndex = 200
        Me.lbl1.Text = "99,99"
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl4
        '
        Me.lbl4.AutoSize = True
        Me.lbl4.Font = New System.Drawing.Font("Calibri", 11.0!)
        Me.lbl4.ForeColor = System.Drawing.Color.White
        Me.lbl4.Location = New System.Drawing.Point(306, 145)
        Me.lbl4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(61, 27)
        Me.lbl4.TabIndex = 200
        Me.lbl4.Text = "99,99"
        Me.lbl4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl0
        '
        Me.lbl0.AutoSize = True
        Me.lbl0.Font = New System.Drawing.Font("Calibri", 11.0!)
        Me.lbl0.ForeColor = System.Drawing.Color.White
        Me.lbl0.Location = New System.Drawing.Point(55, 98)
        Me.lbl0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl0.Name = "lbl0"
        Me.lbl0.Size = New System.Drawing.Size(61, 27)
        Me.lbl0.TabIndex = 200
        Me.lbl0.Text = "99,99"
        Me.lbl0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNam
        '
        Me.txtNam.BackColor = System.Drawing.SystemColors.InfoText
        Me.txtNam.Location = New System.Drawing.Point(265, 99)
        Me.txtNam.Name = "txtNam"
        Me.txtNam.Size = New System.Drawing.Size(27, 26)
        Me.txtNam.TabIndex = 401
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = My.Resources.Resources.masuk
        Me.PictureBox3.Location = New System.Drawing.Point(12, 141)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'lbl5
        '
        Me.lbl5.AutoSize = True
        Me.lbl5.Font = New System.Drawing.Font("Calibri", 11.0!)
        Me.lbl5.ForeColor = System.Drawing.Color.White
        Me.lbl5.Location = New System.Drawing.Point(306, 192)
        Me.lbl5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(61, 27)
        Me.lbl5.TabIndex = 200
        Me.lbl5.Text = "99,99"
        Me.lbl5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.PictureBox1.Image = My.Resources.Resources.kirim
        Me.PictureBox1.Location = New System.Drawing.Point(12, 94)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.Image = My.Resources.Resources.selesai
        Me.PictureBox7.Location = New System.Drawing.Point(260, 141)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 0
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.Image = My.Resources.Resources.diambil
        Me.PictureBox8.Location = New System.Drawing.Point(260, 188)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 0
        Me.PictureBox8.TabStop = False
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.Font = New System.Drawing.Font("Calibri", 11.0!)
        Me.lbl2.ForeColor = System.Drawing.Color.White
        Me.lbl2.Location = New System.Drawing.Point(55, 192)
        Me.lbl2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(61, 27)
        Me.lbl2.TabIndex = 200
        Me.lbl2.Text = "99,99"
        Me.lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Image = My.Resources.Resources.ttd
        Me.PictureBox4.Location = New System.Drawing.Point(10, 188)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'pIPP
        '
        Me.pIPP.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.pIPP.Controls.Add(Me.Panel35)
        Me.pIPP.Controls.Add(Me.Panel31)
        Me.pIPP.Controls.Add(Me.Panel30)
        Me.pIPP.Controls.Add(Me.Panel17)
        Me.pIPP.Controls.Add(Me.Panel13)
        Me.pIPP.Controls.Add(Me.lbIPP5)
        Me.pIPP.Controls.Add(Me.lbIPP4)
        Me.pIPP.Controls.Add(Me.lbIPP3)
        Me.pIPP.Controls.Add(Me.lbIPP2)
        Me.pIPP.Controls.Add(Me.lbIPP1)
        Me.pIPP.Controls.Add(Me.lblIPP2)
        Me.pIPP.Controls.Add(Me.lblIPP1)
        Me.pIPP.Controls.Add(Me.pIPP0)
        Me.pIPP.Dock = System.Windows.Forms.DockStyle.Right
        Me.pIPP.Location = New System.Drawing.Point(856, 2)
        Me.pIPP.Name = "pIPP"
        Me.pIPP.Size = New System.Drawing.Size(493, 268)
        Me.pIPP.TabIndex = 419
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.White
        Me.Panel35.Location = New System.Drawing.Point(273, 91)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(200, 2)
        Me.Panel35.TabIndex = 426
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.White
        Me.Panel31.Location = New System.Drawing.Point(273, 233)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(200, 2)
        Me.Panel31.TabIndex = 425
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.White
        Me.Panel30.Location = New System.Drawing.Point(273, 198)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(200, 2)
        Me.Panel30.TabIndex = 424
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.White
        Me.Panel17.Location = New System.Drawing.Point(273, 162)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(200, 2)
        Me.Panel17.TabIndex = 423
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.White
        Me.Panel13.Location = New System.Drawing.Point(273, 127)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(200, 2)
        Me.Panel13.TabIndex = 422
        '
        'lbIPP5
        '
        Me.lbIPP5.AutoSize = True
        Me.lbIPP5.Font = New System.Drawing.Font("Calibri Light", 12.0!)
        Me.lbIPP5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.lbIPP5.Location = New System.Drawing.Point(270, 232)
        Me.lbIPP5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbIPP5.Name = "lbIPP5"
        Me.lbIPP5.Size = New System.Drawing.Size(154, 29)
        Me.lbIPP5.TabIndex = 421
        Me.lbIPP5.Text = "Sangat Rendah"
        Me.lbIPP5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbIPP4
        '
        Me.lbIPP4.AutoSize = True
        Me.lbIPP4.Font = New System.Drawing.Font("Calibri Light", 12.0!)
        Me.lbIPP4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.lbIPP4.Location = New System.Drawing.Point(270, 198)
        Me.lbIPP4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbIPP4.Name = "lbIPP4"
        Me.lbIPP4.Size = New System.Drawing.Size(154, 29)
        Me.lbIPP4.TabIndex = 420
        Me.lbIPP4.Text = "Sangat Rendah"
        Me.lbIPP4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbIPP3
        '
        Me.lbIPP3.AutoSize = True
        Me.lbIPP3.Font = New System.Drawing.Font("Calibri Light", 12.0!)
        Me.lbIPP3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.lbIPP3.Location = New System.Drawing.Point(270, 165)
        Me.lbIPP3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbIPP3.Name = "lbIPP3"
        Me.lbIPP3.Size = New System.Drawing.Size(154, 29)
        Me.lbIPP3.TabIndex = 419
        Me.lbIPP3.Text = "Sangat Rendah"
        Me.lbIPP3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbIPP2
        '
        Me.lbIPP2.AutoSize = True
        Me.lbIPP2.Font = New System.Drawing.Font("Calibri Light", 12.0!)
        Me.lbIPP2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.lbIPP2.Location = New System.Drawing.Point(270, 130)
        Me.lbIPP2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbIPP2.Name = "lbIPP2"
        Me.lbIPP2.Size = New System.Drawing.Size(154, 29)
        Me.lbIPP2.TabIndex = 418
        Me.lbIPP2.Text = "Sangat Rendah"
        Me.lbIPP2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbIPP1
        '
        Me.lbIPP1.AutoSize = True
        Me.lbIPP1.Font = New System.Drawing.Font("Calibri Light", 12.0!)
        Me.lbIPP1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.lbIPP1.Location = New System.Drawing.Point(269, 95)
        Me.lbIPP1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbIPP1.Name = "lbIPP1"
        Me.lbIPP1.Size = New System.Drawing.Size(154, 29)
        Me.lbIPP1.TabIndex = 417
        Me.lbIPP1.Text = "Sangat Rendah"
        Me.lbIPP1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblIPP2
        '
        Me.lblIPP2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblIPP2.AutoSize = True
        Me.lblIPP2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblIPP2.Font = New System.Drawing.Font("Calibri", 18.0!)
        Me.lblIPP2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.lblIPP2.Location = New System.Drawing.Point(267, 5)
        Me.lblIPP2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblIPP2.Name = "lblIPP2"
        Me.lblIPP2.Size = New System.Drawing.Size(75, 44)
        Me.lblIPP2.TabIndex = 416
        Me.lblIPP2.Text = "-----"
        Me.lblIPP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIPP1
        '
        Me.lblIPP1.AutoSize = True
        Me.lblIPP1.Font = New System.Drawing.Font("Calibri Light", 14.0!)
        Me.lblIPP1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.lblIPP1.Location = New System.Drawing.Point(267, 53)
        Me.lblIPP1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblIPP1.Name = "lblIPP1"
        Me.lblIPP1.Size = New System.Drawing.Size(182, 35)
        Me.lblIPP1.TabIndex = 199
        Me.lblIPP1.Text = "Sangat Rendah"
        Me.lblIPP1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pIPP0
        '
        Me.pIPP0.BackColor = System.Drawing.Color.Transparent
        Me.pIPP0.Controls.Add(Me.lblIPP0)
        Me.pIPP0.Controls.Add(Me.Chart2)
        Me.pIPP0.Location = New System.Drawing.Point(-7, 3)
        Me.pIPP0.Name = "pIPP0"
        Me.pIPP0.Size = New System.Drawing.Size(278, 260)
        Me.pIPP0.TabIndex = 415
        '
        'lblIPP0
        '
        Me.lblIPP0.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblIPP0.AutoSize = True
        Me.lblIPP0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblIPP0.Font = New System.Drawing.Font("Calibri", 22.0!)
        Me.lblIPP0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.lblIPP0.Location = New System.Drawing.Point(107, 102)
        Me.lblIPP0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblIPP0.Name = "lblIPP0"
        Me.lblIPP0.Size = New System.Drawing.Size(67, 54)
        Me.lblIPP0.TabIndex = 200
        Me.lblIPP0.Text = "99"
        Me.lblIPP0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Chart2
        '
        Me.Chart2.BackColor = System.Drawing.Color.Transparent
        ChartArea2.Name = "ChartArea1"
        Me.Chart2.ChartAreas.Add(ChartArea2)
        Legend2.Enabled = False
        Legend2.Name = "Legend1"
        Me.Chart2.Legends.Add(Legend2)
        Me.Chart2.Location = New System.Drawing.Point(0, 0)
        Me.Chart2.Name = "Chart2"
        Me.Chart2.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Bright
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Doughnut
        Series2.Legend = "Legend1"
        Series2.Name = "Series1"
        Series2.ShadowOffset = 2
        Me.Chart2.Series.Add(Series2)
        Me.Chart2.Size = New System.Drawing.Size(278, 260)
        Me.Chart2.TabIndex = 58
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel16.Location = New System.Drawing.Point(0, 0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(1349, 2)
        Me.Panel16.TabIndex = 401
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel9.Location = New System.Drawing.Point(0, 270)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1349, 2)
        Me.Panel9.TabIndex = 395
        '
        'ToolTip1
        '
        Me.ToolTip1.ToolTipTitle = "Peraturan BKN No.8/2019 tentang Pedoman Tata Cara dan Pelaksanaan Pengukuran Indek" &
    "s Profesionalitas ASN"
        '
        'frm0_menu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1924, 1050)
        Me.Controls.Add(Me.p0)
        Me.Controls.Add(Me.pLeft)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm0_menu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sistem Informasi Pelayanan Kepegawaian Terintegrasi"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pTop.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pPan.ResumeLayout(False)
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.pLeft.ResumeLayout(False)
        Me.pLeft1.ResumeLayout(False)
        Me.pLeft1Top.ResumeLayout(False)
        Me.pLeft1Top.PerformLayout()
        CType(Me.picLeft11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLeft10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pLeft2.ResumeLayout(False)
        Me.pLeft2Top.ResumeLayout(False)
        CType(Me.PicLeft21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLeft20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pLeft3.ResumeLayout(False)
        Me.pLeft3Top.ResumeLayout(False)
        CType(Me.PicLeft31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLeft30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pSidak.ResumeLayout(False)
        CType(Me.sidak_pic_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sidak_pic_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sidak_pic_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sidak_pic_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sidak_pic_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sidak_pic_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sidak_pic_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sidak_pic_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sidak_pic_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pSidakUp.ResumeLayout(False)
        CType(Me.picSidak, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pLeft4.ResumeLayout(False)
        Me.pLeft4Top.ResumeLayout(False)
        CType(Me.PicLeft41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLeft40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.p0.ResumeLayout(False)
        Me.p0Mid.ResumeLayout(False)
        Me.p0Midgrd.ResumeLayout(False)
        Me.pChart1.ResumeLayout(False)
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pDGV.ResumeLayout(False)
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pChat.ResumeLayout(False)
        CType(Me.grdChat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pChatObrol.ResumeLayout(False)
        Me.pChatObrol.PerformLayout()
        Me.p0Top.ResumeLayout(False)
        Me.Panel36.ResumeLayout(False)
        Me.pKetX.ResumeLayout(False)
        CType(Me.picSimanja, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.picSirepa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pKetUsul.ResumeLayout(False)
        Me.pKetUsul.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pIPP.ResumeLayout(False)
        Me.pIPP.PerformLayout()
        Me.pIPP0.ResumeLayout(False)
        Me.pIPP0.PerformLayout()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
