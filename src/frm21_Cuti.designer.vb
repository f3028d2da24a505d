Partial Class frm21_Cuti
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm21_Cuti))
        Me.pTop = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.pUtama = New System.Windows.Forms.Panel()
        Me.pRight = New System.Windows.Forms.Panel()
        Me.grdDetil = New System.Windows.Forms.DataGridView()
        Me.pLeft = New System.Windows.Forms.Panel()
        Me.pLeftTop = New System.Windows.Forms.Panel()
        Me.btnUc = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.txtU9 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtFnam = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cbStat = New System.Windows.Forms.ComboBox()
        Me.pCtrl = New System.Windows.Forms.Panel()
        Me.btnUt = New System.Windows.Forms.Button()
        Me.btnUu = New System.Windows.Forms.Button()
        Me.btnUs = New System.Windows.Forms.Button()
        Me.btnUb = New System.Windows.Forms.Button()
        Me.btnUh = New System.Windows.Forms.Button()
        Me.txtU8 = New System.Windows.Forms.TextBox()
        Me.btnTampil = New System.Windows.Forms.Button()
        Me.dtSurat = New System.Windows.Forms.DateTimePicker()
        Me.txtIzin = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtC2 = New System.Windows.Forms.TextBox()
        Me.lblC2 = New System.Windows.Forms.Label()
        Me.txtU5 = New System.Windows.Forms.TextBox()
        Me.txtC1 = New System.Windows.Forms.TextBox()
        Me.txtU7 = New System.Windows.Forms.TextBox()
        Me.tN = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.tN2 = New System.Windows.Forms.TextBox()
        Me.tN1 = New System.Windows.Forms.TextBox()
        Me.t4 = New System.Windows.Forms.TextBox()
        Me.t5 = New System.Windows.Forms.TextBox()
        Me.t3 = New System.Windows.Forms.TextBox()
        Me.t2 = New System.Windows.Forms.TextBox()
        Me.t1 = New System.Windows.Forms.TextBox()
        Me.C4 = New System.Windows.Forms.Label()
        Me.C2 = New System.Windows.Forms.Label()
        Me.C5 = New System.Windows.Forms.Label()
        Me.C3 = New System.Windows.Forms.Label()
        Me.C1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtU4 = New System.Windows.Forms.TextBox()
        Me.lblJab = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.sa7 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sa6 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.sa5 = New System.Windows.Forms.TextBox()
        Me.dtC0 = New System.Windows.Forms.DateTimePicker()
        Me.sa4 = New System.Windows.Forms.TextBox()
        Me.dtC1 = New System.Windows.Forms.DateTimePicker()
        Me.sa3 = New System.Windows.Forms.TextBox()
        Me.cbU = New System.Windows.Forms.ComboBox()
        Me.sa2 = New System.Windows.Forms.TextBox()
        Me.txtC0 = New System.Windows.Forms.TextBox()
        Me.sa1 = New System.Windows.Forms.TextBox()
        Me.sa0 = New System.Windows.Forms.TextBox()
        Me.txtU6 = New System.Windows.Forms.TextBox()
        Me.txtU3 = New System.Windows.Forms.TextBox()
        Me.txtU2 = New System.Windows.Forms.TextBox()
        Me.txtU1 = New System.Windows.Forms.TextBox()
        Me.txtU0 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnUr = New System.Windows.Forms.Button()
        Me.pRightTop = New System.Windows.Forms.Panel()
        Me.grdUsul = New System.Windows.Forms.DataGridView()
        Me.lblJml = New System.Windows.Forms.Label()
        Me.cb0 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dt0 = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BtnK = New System.Windows.Forms.Button()
        Me.BtnC = New System.Windows.Forms.Button()
        Me.BtnB = New System.Windows.Forms.Button()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.BtnU = New System.Windows.Forms.Button()
        Me.statU = New System.Windows.Forms.TextBox()
        Me.BtnT = New System.Windows.Forms.Button()
        Me.txt0 = New System.Windows.Forms.TextBox()
        Me.BtnH = New System.Windows.Forms.Button()
        Me.BtnS = New System.Windows.Forms.Button()
        Me.pTop.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pUtama.SuspendLayout()
        Me.pRight.SuspendLayout()
        CType(Me.grdDetil, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pLeft.SuspendLayout()
        Me.pLeftTop.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pCtrl.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pRightTop.SuspendLayout()
        CType(Me.grdUsul, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.White
        Me.pTop.Controls.Add(Me.PictureBox1)
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(1924, 96)
        Me.pTop.TabIndex = 227
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.head
        Me.PictureBox1.Location = New System.Drawing.Point(96, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1037, 85)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 433
        Me.PictureBox1.TabStop = False
        '
        'PicX
        '
        Me.PicX.Image = My.Resources.Resources.LeftArrowWhite
        Me.PicX.Location = New System.Drawing.Point(4, 5)
        Me.PicX.Name = "PicX"
        Me.PicX.Size = New System.Drawing.Size(86, 85)
        Me.PicX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicX.TabIndex = 304
        Me.PicX.TabStop = False
        '
        'pUtama
        '
        Me.pUtama.Controls.Add(Me.pRight)
        Me.pUtama.Controls.Add(Me.pLeft)
        Me.pUtama.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pUtama.Location = New System.Drawing.Point(0, 96)
        Me.pUtama.Name = "pUtama"
        Me.pUtama.Size = New System.Drawing.Size(1924, 704)
        Me.pUtama.TabIndex = 228
        '
        'pRight
        '
        Me.pRight.Controls.Add(Me.grdDetil)
        Me.pRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pRight.Location = New System.Drawing.Point(0, 504)
        Me.pRight.Name = "pRight"
        Me.pRight.Size = New System.Drawing.Size(1924, 200)
        Me.pRight.TabIndex = 1
        '
        'grdDetil
        '
        Me.grdDetil.AllowUserToAddRows = False
        Me.grdDetil.AllowUserToDeleteRows = False
        Me.grdDetil.AllowUserToOrderColumns = True
        Me.grdDetil.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.grdDetil.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdDetil.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdDetil.EnableHeadersVisualStyles = False
        Me.grdDetil.Location = New System.Drawing.Point(12, 17)
        Me.grdDetil.Name = "grdDetil"
        Me.grdDetil.ReadOnly = True
        Me.grdDetil.RowTemplate.Height = 28
        Me.grdDetil.Size = New System.Drawing.Size(1335, 185)
        Me.grdDetil.TabIndex = 1
        '
        'pLeft
        '
        Me.pLeft.Controls.Add(Me.pLeftTop)
        Me.pLeft.Controls.Add(Me.pRightTop)
        Me.pLeft.Dock = System.Windows.Forms.DockStyle.Top
        Me.pLeft.Location = New System.Drawing.Point(0, 0)
        Me.pLeft.Name = "pLeft"
        Me.pLeft.Size = New System.Drawing.Size(1924, 504)
        Me.pLeft.TabIndex = 0
        '
        'pLeftTop
        '
        Me.pLeftTop.BackColor = System.Drawing.Color.LightSteelBlue
        Me.pLeftTop.Controls.Add(Me.btnUc)
        Me.pLeftTop.Controls.Add(Me.txtU9)
        Me.pLeftTop.Controls.Add(Me.Panel1)
        Me.pLeftTop.Controls.Add(Me.pCtrl)
        Me.pLeftTop.Controls.Add(Me.txtU8)
        Me.pLeftTop.Controls.Add(Me.btnTampil)
        Me.pLeftTop.Controls.Add(Me.dtSurat)
        Me.pLeftTop.Controls.Add(Me.txtIzin)
        Me.pLeftTop.Controls.Add(Me.Label1)
        Me.pLeftTop.Controls.Add(Me.txtC2)
        Me.pLeftTop.Controls.Add(Me.lblC2)
        Me.pLeftTop.Controls.Add(Me.txtU5)
        Me.pLeftTop.Controls.Add(Me.txtC1)
        Me.pLeftTop.Controls.Add(Me.txtU7)
        Me.pLeftTop.Controls.Add(Me.tN)
        Me.pLeftTop.Controls.Add(Me.GroupBox1)
        Me.pLeftTop.Controls.Add(Me.Label3)
        Me.pLeftTop.Controls.Add(Me.txtU4)
        Me.pLeftTop.Controls.Add(Me.lblJab)
        Me.pLeftTop.Controls.Add(Me.Label11)
        Me.pLeftTop.Controls.Add(Me.sa7)
        Me.pLeftTop.Controls.Add(Me.Label4)
        Me.pLeftTop.Controls.Add(Me.sa6)
        Me.pLeftTop.Controls.Add(Me.Label12)
        Me.pLeftTop.Controls.Add(Me.sa5)
        Me.pLeftTop.Controls.Add(Me.dtC0)
        Me.pLeftTop.Controls.Add(Me.sa4)
        Me.pLeftTop.Controls.Add(Me.dtC1)
        Me.pLeftTop.Controls.Add(Me.sa3)
        Me.pLeftTop.Controls.Add(Me.cbU)
        Me.pLeftTop.Controls.Add(Me.sa2)
        Me.pLeftTop.Controls.Add(Me.txtC0)
        Me.pLeftTop.Controls.Add(Me.sa1)
        Me.pLeftTop.Controls.Add(Me.sa0)
        Me.pLeftTop.Controls.Add(Me.txtU6)
        Me.pLeftTop.Controls.Add(Me.txtU3)
        Me.pLeftTop.Controls.Add(Me.txtU2)
        Me.pLeftTop.Controls.Add(Me.txtU1)
        Me.pLeftTop.Controls.Add(Me.txtU0)
        Me.pLeftTop.Controls.Add(Me.Label21)
        Me.pLeftTop.Controls.Add(Me.Label10)
        Me.pLeftTop.Controls.Add(Me.Label9)
        Me.pLeftTop.Controls.Add(Me.Label5)
        Me.pLeftTop.Controls.Add(Me.Label8)
        Me.pLeftTop.Controls.Add(Me.btnUr)
        Me.pLeftTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pLeftTop.Location = New System.Drawing.Point(692, 0)
        Me.pLeftTop.Name = "pLeftTop"
        Me.pLeftTop.Size = New System.Drawing.Size(1232, 504)
        Me.pLeftTop.TabIndex = 1
        '
        'btnUc
        '
        Me.btnUc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUc.ImageIndex = 6
        Me.btnUc.ImageList = Me.ImageList1
        Me.btnUc.Location = New System.Drawing.Point(944, 400)
        Me.btnUc.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUc.Name = "btnUc"
        Me.btnUc.Size = New System.Drawing.Size(117, 38)
        Me.btnUc.TabIndex = 462
        Me.btnUc.Text = "&Cetak"
        Me.btnUc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUc.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "pac01.png")
        Me.ImageList1.Images.SetKeyName(1, "pac02.png")
        Me.ImageList1.Images.SetKeyName(2, "pac03.png")
        Me.ImageList1.Images.SetKeyName(3, "pac04.png")
        Me.ImageList1.Images.SetKeyName(4, "pac05.png")
        Me.ImageList1.Images.SetKeyName(5, "find1.png")
        Me.ImageList1.Images.SetKeyName(6, "print.png")
        Me.ImageList1.Images.SetKeyName(7, "kirim.png")
        '
        'txtU9
        '
        Me.txtU9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU9.Enabled = False
        Me.txtU9.Font = New System.Drawing.Font("Calibri", 8.0!)
        Me.txtU9.Location = New System.Drawing.Point(1011, 407)
        Me.txtU9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU9.MaxLength = 600
        Me.txtU9.Name = "txtU9"
        Me.txtU9.ReadOnly = True
        Me.txtU9.Size = New System.Drawing.Size(13, 27)
        Me.txtU9.TabIndex = 473
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel1.Controls.Add(Me.txtFnam)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.cbStat)
        Me.Panel1.Enabled = False
        Me.Panel1.Location = New System.Drawing.Point(136, 443)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(942, 55)
        Me.Panel1.TabIndex = 471
        '
        'txtFnam
        '
        Me.txtFnam.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtFnam.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtFnam.Location = New System.Drawing.Point(502, 11)
        Me.txtFnam.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtFnam.MaxLength = 600
        Me.txtFnam.Name = "txtFnam"
        Me.txtFnam.Size = New System.Drawing.Size(423, 32)
        Me.txtFnam.TabIndex = 473
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(433, 16)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(59, 24)
        Me.Label14.TabIndex = 472
        Me.Label14.Text = "Nama"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(9, 16)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(62, 24)
        Me.Label13.TabIndex = 471
        Me.Label13.Text = "Status"
        '
        'cbStat
        '
        Me.cbStat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbStat.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.cbStat.FormattingEnabled = True
        Me.cbStat.Location = New System.Drawing.Point(78, 11)
        Me.cbStat.Name = "cbStat"
        Me.cbStat.Size = New System.Drawing.Size(322, 32)
        Me.cbStat.TabIndex = 470
        '
        'pCtrl
        '
        Me.pCtrl.Controls.Add(Me.btnUt)
        Me.pCtrl.Controls.Add(Me.btnUu)
        Me.pCtrl.Controls.Add(Me.btnUs)
        Me.pCtrl.Controls.Add(Me.btnUb)
        Me.pCtrl.Controls.Add(Me.btnUh)
        Me.pCtrl.Location = New System.Drawing.Point(648, 291)
        Me.pCtrl.Name = "pCtrl"
        Me.pCtrl.Size = New System.Drawing.Size(430, 101)
        Me.pCtrl.TabIndex = 470
        '
        'btnUt
        '
        Me.btnUt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUt.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUt.ImageIndex = 0
        Me.btnUt.ImageList = Me.ImageList1
        Me.btnUt.Location = New System.Drawing.Point(21, 7)
        Me.btnUt.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUt.Name = "btnUt"
        Me.btnUt.Size = New System.Drawing.Size(117, 38)
        Me.btnUt.TabIndex = 435
        Me.btnUt.Text = "&Tambah"
        Me.btnUt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUt.UseVisualStyleBackColor = True
        '
        'btnUu
        '
        Me.btnUu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUu.ImageIndex = 1
        Me.btnUu.ImageList = Me.ImageList1
        Me.btnUu.Location = New System.Drawing.Point(159, 6)
        Me.btnUu.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUu.Name = "btnUu"
        Me.btnUu.Size = New System.Drawing.Size(117, 38)
        Me.btnUu.TabIndex = 437
        Me.btnUu.Text = "&Ubah"
        Me.btnUu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUu.UseVisualStyleBackColor = True
        '
        'btnUs
        '
        Me.btnUs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUs.ImageIndex = 2
        Me.btnUs.ImageList = Me.ImageList1
        Me.btnUs.Location = New System.Drawing.Point(295, 7)
        Me.btnUs.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUs.Name = "btnUs"
        Me.btnUs.Size = New System.Drawing.Size(117, 38)
        Me.btnUs.TabIndex = 438
        Me.btnUs.Text = "&Simpan"
        Me.btnUs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUs.UseVisualStyleBackColor = True
        '
        'btnUb
        '
        Me.btnUb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUb.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUb.ImageIndex = 3
        Me.btnUb.ImageList = Me.ImageList1
        Me.btnUb.Location = New System.Drawing.Point(22, 55)
        Me.btnUb.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUb.Name = "btnUb"
        Me.btnUb.Size = New System.Drawing.Size(117, 38)
        Me.btnUb.TabIndex = 439
        Me.btnUb.Text = "&Batal"
        Me.btnUb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUb.UseVisualStyleBackColor = True
        '
        'btnUh
        '
        Me.btnUh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUh.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUh.ImageIndex = 4
        Me.btnUh.ImageList = Me.ImageList1
        Me.btnUh.Location = New System.Drawing.Point(159, 55)
        Me.btnUh.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUh.Name = "btnUh"
        Me.btnUh.Size = New System.Drawing.Size(117, 38)
        Me.btnUh.TabIndex = 440
        Me.btnUh.Text = "&Hapus"
        Me.btnUh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUh.UseVisualStyleBackColor = True
        '
        'txtU8
        '
        Me.txtU8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU8.Enabled = False
        Me.txtU8.Font = New System.Drawing.Font("Calibri", 8.0!)
        Me.txtU8.Location = New System.Drawing.Point(1022, 407)
        Me.txtU8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU8.MaxLength = 600
        Me.txtU8.Name = "txtU8"
        Me.txtU8.ReadOnly = True
        Me.txtU8.Size = New System.Drawing.Size(13, 27)
        Me.txtU8.TabIndex = 472
        '
        'btnTampil
        '
        Me.btnTampil.BackColor = System.Drawing.Color.DarkOrange
        Me.btnTampil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTampil.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTampil.Location = New System.Drawing.Point(761, 400)
        Me.btnTampil.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnTampil.Name = "btnTampil"
        Me.btnTampil.Size = New System.Drawing.Size(163, 38)
        Me.btnTampil.TabIndex = 469
        Me.btnTampil.Text = "Tampilkan Semua"
        Me.btnTampil.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnTampil.UseVisualStyleBackColor = False
        '
        'dtSurat
        '
        Me.dtSurat.CalendarFont = New System.Drawing.Font("Calibri", 10.0!)
        Me.dtSurat.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtSurat.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtSurat.Location = New System.Drawing.Point(940, 27)
        Me.dtSurat.Name = "dtSurat"
        Me.dtSurat.Size = New System.Drawing.Size(138, 32)
        Me.dtSurat.TabIndex = 468
        '
        'txtIzin
        '
        Me.txtIzin.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtIzin.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIzin.Location = New System.Drawing.Point(647, 27)
        Me.txtIzin.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtIzin.MaxLength = 600
        Me.txtIzin.Name = "txtIzin"
        Me.txtIzin.ReadOnly = True
        Me.txtIzin.Size = New System.Drawing.Size(265, 32)
        Me.txtIzin.TabIndex = 467
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(500, 31)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 24)
        Me.Label1.TabIndex = 466
        Me.Label1.Text = "NO PERTEK BKD"
        '
        'txtC2
        '
        Me.txtC2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtC2.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtC2.Location = New System.Drawing.Point(136, 403)
        Me.txtC2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtC2.MaxLength = 500
        Me.txtC2.Name = "txtC2"
        Me.txtC2.ReadOnly = True
        Me.txtC2.Size = New System.Drawing.Size(587, 32)
        Me.txtC2.TabIndex = 464
        '
        'lblC2
        '
        Me.lblC2.AutoSize = True
        Me.lblC2.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.lblC2.Location = New System.Drawing.Point(20, 406)
        Me.lblC2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblC2.Name = "lblC2"
        Me.lblC2.Size = New System.Drawing.Size(104, 24)
        Me.lblC2.TabIndex = 465
        Me.lblC2.Text = "Alasan Cuti"
        '
        'txtU5
        '
        Me.txtU5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU5.Enabled = False
        Me.txtU5.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtU5.Location = New System.Drawing.Point(138, 140)
        Me.txtU5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU5.MaxLength = 600
        Me.txtU5.Multiline = True
        Me.txtU5.Name = "txtU5"
        Me.txtU5.ReadOnly = True
        Me.txtU5.Size = New System.Drawing.Size(494, 68)
        Me.txtU5.TabIndex = 450
        '
        'txtC1
        '
        Me.txtC1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtC1.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtC1.Location = New System.Drawing.Point(136, 334)
        Me.txtC1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtC1.MaxLength = 500
        Me.txtC1.Multiline = True
        Me.txtC1.Name = "txtC1"
        Me.txtC1.ReadOnly = True
        Me.txtC1.Size = New System.Drawing.Size(494, 62)
        Me.txtC1.TabIndex = 417
        '
        'txtU7
        '
        Me.txtU7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU7.Enabled = False
        Me.txtU7.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtU7.Location = New System.Drawing.Point(441, 162)
        Me.txtU7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU7.MaxLength = 600
        Me.txtU7.Name = "txtU7"
        Me.txtU7.ReadOnly = True
        Me.txtU7.Size = New System.Drawing.Size(24, 32)
        Me.txtU7.TabIndex = 463
        '
        'tN
        '
        Me.tN.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.tN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.tN.Location = New System.Drawing.Point(138, 362)
        Me.tN.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tN.MaxLength = 600
        Me.tN.Name = "tN"
        Me.tN.Size = New System.Drawing.Size(48, 31)
        Me.tN.TabIndex = 437
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.tN2)
        Me.GroupBox1.Controls.Add(Me.tN1)
        Me.GroupBox1.Controls.Add(Me.t4)
        Me.GroupBox1.Controls.Add(Me.t5)
        Me.GroupBox1.Controls.Add(Me.t3)
        Me.GroupBox1.Controls.Add(Me.t2)
        Me.GroupBox1.Controls.Add(Me.t1)
        Me.GroupBox1.Controls.Add(Me.C4)
        Me.GroupBox1.Controls.Add(Me.C2)
        Me.GroupBox1.Controls.Add(Me.C5)
        Me.GroupBox1.Controls.Add(Me.C3)
        Me.GroupBox1.Controls.Add(Me.C1)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(648, 66)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(430, 220)
        Me.GroupBox1.TabIndex = 427
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Total Cuti yang diambil dalam tahun yang bersangkutan "
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label16.Location = New System.Drawing.Point(313, 80)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(39, 24)
        Me.Label16.TabIndex = 436
        Me.Label16.Text = "N-2"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label15.Location = New System.Drawing.Point(207, 80)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(39, 24)
        Me.Label15.TabIndex = 435
        Me.Label15.Text = "N-1"
        '
        'tN2
        '
        Me.tN2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.tN2.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.tN2.Location = New System.Drawing.Point(365, 74)
        Me.tN2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tN2.MaxLength = 600
        Me.tN2.Name = "tN2"
        Me.tN2.ReadOnly = True
        Me.tN2.Size = New System.Drawing.Size(48, 32)
        Me.tN2.TabIndex = 434
        '
        'tN1
        '
        Me.tN1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.tN1.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.tN1.Location = New System.Drawing.Point(256, 74)
        Me.tN1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tN1.MaxLength = 600
        Me.tN1.Name = "tN1"
        Me.tN1.ReadOnly = True
        Me.tN1.Size = New System.Drawing.Size(48, 32)
        Me.tN1.TabIndex = 433
        '
        't4
        '
        Me.t4.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.t4.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.t4.Location = New System.Drawing.Point(146, 161)
        Me.t4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t4.MaxLength = 600
        Me.t4.Name = "t4"
        Me.t4.ReadOnly = True
        Me.t4.Size = New System.Drawing.Size(48, 32)
        Me.t4.TabIndex = 432
        '
        't5
        '
        Me.t5.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.t5.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.t5.Location = New System.Drawing.Point(365, 161)
        Me.t5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t5.MaxLength = 600
        Me.t5.Name = "t5"
        Me.t5.ReadOnly = True
        Me.t5.Size = New System.Drawing.Size(48, 32)
        Me.t5.TabIndex = 432
        '
        't3
        '
        Me.t3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.t3.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.t3.Location = New System.Drawing.Point(365, 114)
        Me.t3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t3.MaxLength = 600
        Me.t3.Name = "t3"
        Me.t3.ReadOnly = True
        Me.t3.Size = New System.Drawing.Size(48, 32)
        Me.t3.TabIndex = 432
        '
        't2
        '
        Me.t2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.t2.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.t2.Location = New System.Drawing.Point(146, 116)
        Me.t2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t2.MaxLength = 600
        Me.t2.Name = "t2"
        Me.t2.ReadOnly = True
        Me.t2.Size = New System.Drawing.Size(48, 32)
        Me.t2.TabIndex = 432
        '
        't1
        '
        Me.t1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.t1.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.t1.Location = New System.Drawing.Point(146, 74)
        Me.t1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t1.MaxLength = 600
        Me.t1.Name = "t1"
        Me.t1.ReadOnly = True
        Me.t1.Size = New System.Drawing.Size(48, 32)
        Me.t1.TabIndex = 432
        '
        'C4
        '
        Me.C4.AutoSize = True
        Me.C4.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.C4.Location = New System.Drawing.Point(264, 120)
        Me.C4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.C4.Name = "C4"
        Me.C4.Size = New System.Drawing.Size(88, 24)
        Me.C4.TabIndex = 427
        Me.C4.Text = "Cuti Sakit"
        '
        'C2
        '
        Me.C2.AutoSize = True
        Me.C2.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.C2.Location = New System.Drawing.Point(43, 122)
        Me.C2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.C2.Name = "C2"
        Me.C2.Size = New System.Drawing.Size(94, 24)
        Me.C2.TabIndex = 428
        Me.C2.Text = "Cuti Besar"
        '
        'C5
        '
        Me.C5.AutoSize = True
        Me.C5.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.C5.Location = New System.Drawing.Point(282, 167)
        Me.C5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.C5.Name = "C5"
        Me.C5.Size = New System.Drawing.Size(70, 24)
        Me.C5.TabIndex = 429
        Me.C5.Text = "Cuti AP"
        '
        'C3
        '
        Me.C3.AutoSize = True
        Me.C3.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.C3.Location = New System.Drawing.Point(32, 167)
        Me.C3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.C3.Name = "C3"
        Me.C3.Size = New System.Drawing.Size(105, 24)
        Me.C3.TabIndex = 430
        Me.C3.Text = "Melahirkan"
        '
        'C1
        '
        Me.C1.AutoSize = True
        Me.C1.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.C1.Location = New System.Drawing.Point(17, 80)
        Me.C1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.C1.Name = "C1"
        Me.C1.Size = New System.Drawing.Size(120, 24)
        Me.C1.TabIndex = 431
        Me.C1.Text = "Cuti Tahunan"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label3.Location = New System.Drawing.Point(18, 337)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(108, 24)
        Me.Label3.TabIndex = 425
        Me.Label3.Text = "Alamat Cuti"
        '
        'txtU4
        '
        Me.txtU4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU4.Enabled = False
        Me.txtU4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtU4.Location = New System.Drawing.Point(152, 154)
        Me.txtU4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU4.MaxLength = 600
        Me.txtU4.Name = "txtU4"
        Me.txtU4.ReadOnly = True
        Me.txtU4.Size = New System.Drawing.Size(54, 31)
        Me.txtU4.TabIndex = 452
        '
        'lblJab
        '
        Me.lblJab.AutoSize = True
        Me.lblJab.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.lblJab.Location = New System.Drawing.Point(38, 259)
        Me.lblJab.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblJab.Name = "lblJab"
        Me.lblJab.Size = New System.Drawing.Size(88, 24)
        Me.lblJab.TabIndex = 424
        Me.lblJab.Text = "Jenis Cuti"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label11.Location = New System.Drawing.Point(562, 297)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 25)
        Me.Label11.TabIndex = 422
        Me.Label11.Text = "hari"
        '
        'sa7
        '
        Me.sa7.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.sa7.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.sa7.Location = New System.Drawing.Point(600, 171)
        Me.sa7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sa7.MaxLength = 600
        Me.sa7.Name = "sa7"
        Me.sa7.Size = New System.Drawing.Size(20, 31)
        Me.sa7.TabIndex = 461
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(68, 297)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 24)
        Me.Label4.TabIndex = 422
        Me.Label4.Text = "Mulai"
        '
        'sa6
        '
        Me.sa6.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.sa6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.sa6.Location = New System.Drawing.Point(571, 172)
        Me.sa6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sa6.MaxLength = 600
        Me.sa6.Name = "sa6"
        Me.sa6.Size = New System.Drawing.Size(20, 31)
        Me.sa6.TabIndex = 460
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label12.Location = New System.Drawing.Point(277, 297)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(71, 25)
        Me.Label12.TabIndex = 423
        Me.Label12.Text = "Sampai"
        '
        'sa5
        '
        Me.sa5.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.sa5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.sa5.Location = New System.Drawing.Point(542, 172)
        Me.sa5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sa5.MaxLength = 600
        Me.sa5.Name = "sa5"
        Me.sa5.Size = New System.Drawing.Size(20, 31)
        Me.sa5.TabIndex = 459
        '
        'dtC0
        '
        Me.dtC0.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.dtC0.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtC0.Location = New System.Drawing.Point(136, 294)
        Me.dtC0.Name = "dtC0"
        Me.dtC0.Size = New System.Drawing.Size(134, 32)
        Me.dtC0.TabIndex = 420
        '
        'sa4
        '
        Me.sa4.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.sa4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.sa4.Location = New System.Drawing.Point(516, 167)
        Me.sa4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sa4.MaxLength = 600
        Me.sa4.Name = "sa4"
        Me.sa4.Size = New System.Drawing.Size(20, 31)
        Me.sa4.TabIndex = 458
        '
        'dtC1
        '
        Me.dtC1.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.dtC1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtC1.Location = New System.Drawing.Point(350, 294)
        Me.dtC1.Name = "dtC1"
        Me.dtC1.Size = New System.Drawing.Size(132, 32)
        Me.dtC1.TabIndex = 421
        '
        'sa3
        '
        Me.sa3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.sa3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.sa3.Location = New System.Drawing.Point(487, 166)
        Me.sa3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sa3.MaxLength = 600
        Me.sa3.Name = "sa3"
        Me.sa3.Size = New System.Drawing.Size(20, 31)
        Me.sa3.TabIndex = 457
        '
        'cbU
        '
        Me.cbU.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.cbU.FormattingEnabled = True
        Me.cbU.Location = New System.Drawing.Point(136, 254)
        Me.cbU.Name = "cbU"
        Me.cbU.Size = New System.Drawing.Size(494, 32)
        Me.cbU.TabIndex = 419
        '
        'sa2
        '
        Me.sa2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.sa2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.sa2.Location = New System.Drawing.Point(458, 166)
        Me.sa2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sa2.MaxLength = 600
        Me.sa2.Name = "sa2"
        Me.sa2.Size = New System.Drawing.Size(20, 31)
        Me.sa2.TabIndex = 456
        '
        'txtC0
        '
        Me.txtC0.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtC0.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtC0.Location = New System.Drawing.Point(502, 294)
        Me.txtC0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtC0.MaxLength = 3
        Me.txtC0.Name = "txtC0"
        Me.txtC0.ReadOnly = True
        Me.txtC0.Size = New System.Drawing.Size(52, 32)
        Me.txtC0.TabIndex = 418
        '
        'sa1
        '
        Me.sa1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.sa1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.sa1.Location = New System.Drawing.Point(432, 166)
        Me.sa1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sa1.MaxLength = 600
        Me.sa1.Name = "sa1"
        Me.sa1.Size = New System.Drawing.Size(20, 31)
        Me.sa1.TabIndex = 455
        '
        'sa0
        '
        Me.sa0.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.sa0.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.sa0.Location = New System.Drawing.Point(403, 166)
        Me.sa0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sa0.MaxLength = 600
        Me.sa0.Name = "sa0"
        Me.sa0.Size = New System.Drawing.Size(20, 31)
        Me.sa0.TabIndex = 454
        '
        'txtU6
        '
        Me.txtU6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU6.Enabled = False
        Me.txtU6.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtU6.Location = New System.Drawing.Point(138, 214)
        Me.txtU6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU6.MaxLength = 600
        Me.txtU6.Name = "txtU6"
        Me.txtU6.ReadOnly = True
        Me.txtU6.Size = New System.Drawing.Size(282, 32)
        Me.txtU6.TabIndex = 451
        '
        'txtU3
        '
        Me.txtU3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU3.Enabled = False
        Me.txtU3.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtU3.Location = New System.Drawing.Point(138, 103)
        Me.txtU3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU3.MaxLength = 600
        Me.txtU3.Name = "txtU3"
        Me.txtU3.ReadOnly = True
        Me.txtU3.Size = New System.Drawing.Size(494, 32)
        Me.txtU3.TabIndex = 449
        '
        'txtU2
        '
        Me.txtU2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU2.Enabled = False
        Me.txtU2.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtU2.Location = New System.Drawing.Point(138, 66)
        Me.txtU2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU2.MaxLength = 600
        Me.txtU2.Name = "txtU2"
        Me.txtU2.ReadOnly = True
        Me.txtU2.Size = New System.Drawing.Size(494, 32)
        Me.txtU2.TabIndex = 448
        '
        'txtU1
        '
        Me.txtU1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU1.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtU1.Location = New System.Drawing.Point(138, 28)
        Me.txtU1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU1.MaxLength = 600
        Me.txtU1.Name = "txtU1"
        Me.txtU1.ReadOnly = True
        Me.txtU1.Size = New System.Drawing.Size(214, 32)
        Me.txtU1.TabIndex = 447
        '
        'txtU0
        '
        Me.txtU0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU0.Enabled = False
        Me.txtU0.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtU0.Location = New System.Drawing.Point(157, 167)
        Me.txtU0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU0.MaxLength = 2
        Me.txtU0.Name = "txtU0"
        Me.txtU0.ReadOnly = True
        Me.txtU0.Size = New System.Drawing.Size(50, 31)
        Me.txtU0.TabIndex = 446
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label21.Location = New System.Drawing.Point(33, 137)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(93, 24)
        Me.Label21.TabIndex = 445
        Me.Label21.Text = "Unit Kerja"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label10.Location = New System.Drawing.Point(35, 217)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(91, 24)
        Me.Label10.TabIndex = 444
        Me.Label10.Text = "Golongan"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label9.Location = New System.Drawing.Point(51, 103)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 24)
        Me.Label9.TabIndex = 443
        Me.Label9.Text = "Jabatan"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label5.Location = New System.Drawing.Point(67, 69)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 24)
        Me.Label5.TabIndex = 442
        Me.Label5.Text = "Nama"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label8.Location = New System.Drawing.Point(88, 34)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 24)
        Me.Label8.TabIndex = 441
        Me.Label8.Text = "NIP"
        '
        'btnUr
        '
        Me.btnUr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUr.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnUr.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUr.ImageIndex = 5
        Me.btnUr.ImageList = Me.ImageList1
        Me.btnUr.Location = New System.Drawing.Point(360, 27)
        Me.btnUr.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUr.Name = "btnUr"
        Me.btnUr.Size = New System.Drawing.Size(105, 35)
        Me.btnUr.TabIndex = 436
        Me.btnUr.Text = "Ca&ri"
        Me.btnUr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUr.UseVisualStyleBackColor = True
        '
        'pRightTop
        '
        Me.pRightTop.BackColor = System.Drawing.Color.SteelBlue
        Me.pRightTop.Controls.Add(Me.grdUsul)
        Me.pRightTop.Controls.Add(Me.lblJml)
        Me.pRightTop.Controls.Add(Me.cb0)
        Me.pRightTop.Controls.Add(Me.Label6)
        Me.pRightTop.Controls.Add(Me.dt0)
        Me.pRightTop.Controls.Add(Me.Label7)
        Me.pRightTop.Controls.Add(Me.txt1)
        Me.pRightTop.Controls.Add(Me.Label2)
        Me.pRightTop.Controls.Add(Me.BtnK)
        Me.pRightTop.Controls.Add(Me.BtnC)
        Me.pRightTop.Controls.Add(Me.BtnB)
        Me.pRightTop.Controls.Add(Me.txt2)
        Me.pRightTop.Controls.Add(Me.BtnU)
        Me.pRightTop.Controls.Add(Me.statU)
        Me.pRightTop.Controls.Add(Me.BtnT)
        Me.pRightTop.Controls.Add(Me.txt0)
        Me.pRightTop.Controls.Add(Me.BtnH)
        Me.pRightTop.Controls.Add(Me.BtnS)
        Me.pRightTop.Dock = System.Windows.Forms.DockStyle.Left
        Me.pRightTop.Location = New System.Drawing.Point(0, 0)
        Me.pRightTop.Name = "pRightTop"
        Me.pRightTop.Size = New System.Drawing.Size(692, 504)
        Me.pRightTop.TabIndex = 0
        '
        'grdUsul
        '
        Me.grdUsul.AllowUserToAddRows = False
        Me.grdUsul.AllowUserToDeleteRows = False
        Me.grdUsul.AllowUserToOrderColumns = True
        Me.grdUsul.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.grdUsul.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdUsul.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdUsul.EnableHeadersVisualStyles = False
        Me.grdUsul.Location = New System.Drawing.Point(13, 198)
        Me.grdUsul.Name = "grdUsul"
        Me.grdUsul.ReadOnly = True
        Me.grdUsul.RowTemplate.Height = 28
        Me.grdUsul.Size = New System.Drawing.Size(665, 295)
        Me.grdUsul.TabIndex = 0
        '
        'lblJml
        '
        Me.lblJml.AutoSize = True
        Me.lblJml.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.lblJml.ForeColor = System.Drawing.Color.White
        Me.lblJml.Location = New System.Drawing.Point(106, 107)
        Me.lblJml.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblJml.Name = "lblJml"
        Me.lblJml.Size = New System.Drawing.Size(142, 24)
        Me.lblJml.TabIndex = 413
        Me.lblJml.Text = "Jumlah Usulan :"
        '
        'cb0
        '
        Me.cb0.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.cb0.FormattingEnabled = True
        Me.cb0.Items.AddRange(New Object() {"2018", "2019", "2020", "2021", "2022", "2023"})
        Me.cb0.Location = New System.Drawing.Point(453, 13)
        Me.cb0.Name = "cb0"
        Me.cb0.Size = New System.Drawing.Size(105, 32)
        Me.cb0.TabIndex = 409
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(371, 17)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 24)
        Me.Label6.TabIndex = 408
        Me.Label6.Text = "Tahun"
        '
        'dt0
        '
        Me.dt0.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.dt0.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt0.Location = New System.Drawing.Point(110, 61)
        Me.dt0.Name = "dt0"
        Me.dt0.Size = New System.Drawing.Size(133, 32)
        Me.dt0.TabIndex = 407
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(27, 65)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 24)
        Me.Label7.TabIndex = 406
        Me.Label7.Text = "Tanggal"
        '
        'txt1
        '
        Me.txt1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txt1.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txt1.Location = New System.Drawing.Point(110, 13)
        Me.txt1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt1.MaxLength = 600
        Me.txt1.Name = "txt1"
        Me.txt1.ReadOnly = True
        Me.txt1.Size = New System.Drawing.Size(192, 32)
        Me.txt1.TabIndex = 405
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(28, 17)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 24)
        Me.Label2.TabIndex = 404
        Me.Label2.Text = "Nomor"
        '
        'BtnK
        '
        Me.BtnK.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnK.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.BtnK.ForeColor = System.Drawing.Color.Black
        Me.BtnK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnK.ImageIndex = 7
        Me.BtnK.ImageList = Me.ImageList1
        Me.BtnK.Location = New System.Drawing.Point(531, 56)
        Me.BtnK.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnK.Name = "BtnK"
        Me.BtnK.Size = New System.Drawing.Size(117, 38)
        Me.BtnK.TabIndex = 402
        Me.BtnK.Text = "&Kirim"
        Me.BtnK.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnK.UseVisualStyleBackColor = False
        '
        'BtnC
        '
        Me.BtnC.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnC.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.BtnC.ForeColor = System.Drawing.Color.Black
        Me.BtnC.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnC.ImageIndex = 6
        Me.BtnC.ImageList = Me.ImageList1
        Me.BtnC.Location = New System.Drawing.Point(406, 55)
        Me.BtnC.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnC.Name = "BtnC"
        Me.BtnC.Size = New System.Drawing.Size(117, 38)
        Me.BtnC.TabIndex = 403
        Me.BtnC.Text = "&Cetak"
        Me.BtnC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnC.UseVisualStyleBackColor = False
        '
        'BtnB
        '
        Me.BtnB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnB.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.BtnB.ForeColor = System.Drawing.Color.White
        Me.BtnB.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnB.ImageIndex = 3
        Me.BtnB.ImageList = Me.ImageList1
        Me.BtnB.Location = New System.Drawing.Point(406, 148)
        Me.BtnB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnB.Name = "BtnB"
        Me.BtnB.Size = New System.Drawing.Size(117, 38)
        Me.BtnB.TabIndex = 397
        Me.BtnB.Text = "&Batal"
        Me.BtnB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnB.UseVisualStyleBackColor = True
        '
        'txt2
        '
        Me.txt2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2.Location = New System.Drawing.Point(456, 151)
        Me.txt2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt2.MaxLength = 600
        Me.txt2.Name = "txt2"
        Me.txt2.ReadOnly = True
        Me.txt2.Size = New System.Drawing.Size(54, 28)
        Me.txt2.TabIndex = 401
        '
        'BtnU
        '
        Me.BtnU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnU.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.BtnU.ForeColor = System.Drawing.Color.White
        Me.BtnU.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnU.ImageIndex = 1
        Me.BtnU.ImageList = Me.ImageList1
        Me.BtnU.Location = New System.Drawing.Point(156, 148)
        Me.BtnU.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnU.Name = "BtnU"
        Me.BtnU.Size = New System.Drawing.Size(117, 38)
        Me.BtnU.TabIndex = 395
        Me.BtnU.Text = "&Ubah"
        Me.BtnU.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnU.UseVisualStyleBackColor = True
        '
        'statU
        '
        Me.statU.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.statU.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statU.Location = New System.Drawing.Point(193, 156)
        Me.statU.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.statU.MaxLength = 600
        Me.statU.Name = "statU"
        Me.statU.ReadOnly = True
        Me.statU.Size = New System.Drawing.Size(70, 28)
        Me.statU.TabIndex = 400
        '
        'BtnT
        '
        Me.BtnT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnT.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.BtnT.ForeColor = System.Drawing.Color.White
        Me.BtnT.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnT.ImageIndex = 0
        Me.BtnT.ImageList = Me.ImageList1
        Me.BtnT.Location = New System.Drawing.Point(30, 148)
        Me.BtnT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnT.Name = "BtnT"
        Me.BtnT.Size = New System.Drawing.Size(117, 38)
        Me.BtnT.TabIndex = 394
        Me.BtnT.Text = "&Tambah"
        Me.BtnT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnT.UseVisualStyleBackColor = True
        '
        'txt0
        '
        Me.txt0.Enabled = False
        Me.txt0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt0.ForeColor = System.Drawing.Color.Black
        Me.txt0.Location = New System.Drawing.Point(551, 61)
        Me.txt0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt0.MaxLength = 2
        Me.txt0.Name = "txt0"
        Me.txt0.Size = New System.Drawing.Size(54, 28)
        Me.txt0.TabIndex = 399
        '
        'BtnH
        '
        Me.BtnH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnH.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.BtnH.ForeColor = System.Drawing.Color.White
        Me.BtnH.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnH.ImageIndex = 4
        Me.BtnH.ImageList = Me.ImageList1
        Me.BtnH.Location = New System.Drawing.Point(531, 148)
        Me.BtnH.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnH.Name = "BtnH"
        Me.BtnH.Size = New System.Drawing.Size(117, 38)
        Me.BtnH.TabIndex = 398
        Me.BtnH.Text = "&Hapus"
        Me.BtnH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnH.UseVisualStyleBackColor = True
        '
        'BtnS
        '
        Me.BtnS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnS.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.BtnS.ForeColor = System.Drawing.Color.White
        Me.BtnS.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnS.ImageIndex = 2
        Me.BtnS.ImageList = Me.ImageList1
        Me.BtnS.Location = New System.Drawing.Point(280, 148)
        Me.BtnS.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnS.Name = "BtnS"
        Me.BtnS.Size = New System.Drawing.Size(117, 38)
        Me.BtnS.TabIndex = 396
        Me.BtnS.Text = "&Simpan"
        Me.BtnS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnS.UseVisualStyleBackColor = True
        '
        'frm21_Cuti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1924, 800)
        Me.Controls.Add(Me.pUtama)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm21_Cuti"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Layanan Proses Cuti meliputi Cuti Tahunan, Cuti Melahirkan, Cuti Besar dan C" & _
    "uti Alasan Penting"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pTop.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pUtama.ResumeLayout(False)
        Me.pRight.ResumeLayout(False)
        CType(Me.grdDetil, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pLeft.ResumeLayout(False)
        Me.pLeftTop.ResumeLayout(False)
        Me.pLeftTop.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pCtrl.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pRightTop.ResumeLayout(False)
        Me.pRightTop.PerformLayout()
        CType(Me.grdUsul, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
