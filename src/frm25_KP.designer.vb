Partial Class frm25_KP
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm25_KP))
        Me.pTop = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.btnTampil = New System.Windows.Forms.Button()
        Me.pUtama = New System.Windows.Forms.Panel()
        Me.pRight = New System.Windows.Forms.Panel()
        Me.pBot = New System.Windows.Forms.Panel()
        Me.grdDetil = New System.Windows.Forms.DataGridView()
        Me.pMid = New System.Windows.Forms.Panel()
        Me.pTopRight = New System.Windows.Forms.Panel()
        Me.txtU7 = New System.Windows.Forms.TextBox()
        Me.txtOldGol = New System.Windows.Forms.TextBox()
        Me.tCallnip = New System.Windows.Forms.TextBox()
        Me.pCtrl = New System.Windows.Forms.Panel()
        Me.btnUu = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.btnUh = New System.Windows.Forms.Button()
        Me.btnUb = New System.Windows.Forms.Button()
        Me.btnUs = New System.Windows.Forms.Button()
        Me.btnUt = New System.Windows.Forms.Button()
        Me.txtKdDik = New System.Windows.Forms.TextBox()
        Me.pAtasan = New System.Windows.Forms.Panel()
        Me.btnAtasan = New System.Windows.Forms.Button()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.dtU6 = New System.Windows.Forms.DateTimePicker()
        Me.dtU5 = New System.Windows.Forms.DateTimePicker()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.pLeft1 = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.PicA = New System.Windows.Forms.PictureBox()
        Me.txtU32 = New System.Windows.Forms.TextBox()
        Me.txtU22 = New System.Windows.Forms.TextBox()
        Me.txtU31 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtU30 = New System.Windows.Forms.TextBox()
        Me.dtU4 = New System.Windows.Forms.DateTimePicker()
        Me.txtU29 = New System.Windows.Forms.TextBox()
        Me.txtU21 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtU28 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtU27 = New System.Windows.Forms.TextBox()
        Me.txtU20 = New System.Windows.Forms.TextBox()
        Me.txtU25 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtU19 = New System.Windows.Forms.TextBox()
        Me.txtU23 = New System.Windows.Forms.TextBox()
        Me.txtU26 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtU24 = New System.Windows.Forms.TextBox()
        Me.pUpload = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.PicU = New System.Windows.Forms.PictureBox()
        Me.Prev6 = New System.Windows.Forms.Button()
        Me.Bro0 = New System.Windows.Forms.Button()
        Me.Prev5 = New System.Windows.Forms.Button()
        Me.sa0 = New System.Windows.Forms.TextBox()
        Me.Prev4 = New System.Windows.Forms.Button()
        Me.sa1 = New System.Windows.Forms.TextBox()
        Me.Up6 = New System.Windows.Forms.Button()
        Me.Prev3 = New System.Windows.Forms.Button()
        Me.Bro6 = New System.Windows.Forms.Button()
        Me.Prev2 = New System.Windows.Forms.Button()
        Me.Up5 = New System.Windows.Forms.Button()
        Me.Chk0 = New System.Windows.Forms.CheckBox()
        Me.Bro5 = New System.Windows.Forms.Button()
        Me.Chk1 = New System.Windows.Forms.CheckBox()
        Me.Up4 = New System.Windows.Forms.Button()
        Me.Prev1 = New System.Windows.Forms.Button()
        Me.Bro4 = New System.Windows.Forms.Button()
        Me.Up0 = New System.Windows.Forms.Button()
        Me.Chk6 = New System.Windows.Forms.CheckBox()
        Me.Prev0 = New System.Windows.Forms.Button()
        Me.Chk5 = New System.Windows.Forms.CheckBox()
        Me.Bro1 = New System.Windows.Forms.Button()
        Me.Chk4 = New System.Windows.Forms.CheckBox()
        Me.sa6 = New System.Windows.Forms.TextBox()
        Me.Up1 = New System.Windows.Forms.Button()
        Me.sa5 = New System.Windows.Forms.TextBox()
        Me.Up3 = New System.Windows.Forms.Button()
        Me.sa4 = New System.Windows.Forms.TextBox()
        Me.sa2 = New System.Windows.Forms.TextBox()
        Me.lblFile = New System.Windows.Forms.Label()
        Me.Bro3 = New System.Windows.Forms.Button()
        Me.sa3 = New System.Windows.Forms.TextBox()
        Me.Up2 = New System.Windows.Forms.Button()
        Me.Chk2 = New System.Windows.Forms.CheckBox()
        Me.Bro2 = New System.Windows.Forms.Button()
        Me.Chk3 = New System.Windows.Forms.CheckBox()
        Me.grpBaru = New System.Windows.Forms.GroupBox()
        Me.cbGol = New System.Windows.Forms.ComboBox()
        Me.txtU18 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.dtU3 = New System.Windows.Forms.DateTimePicker()
        Me.txtU17 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtU16 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtU15 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtU14 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.dtU2 = New System.Windows.Forms.DateTimePicker()
        Me.txtPkt = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.grpLama = New System.Windows.Forms.GroupBox()
        Me.txtU13 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.dtU1 = New System.Windows.Forms.DateTimePicker()
        Me.txtU12 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtU11 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtU10 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtU9 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.dtU0 = New System.Windows.Forms.DateTimePicker()
        Me.txtU8 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtU4 = New System.Windows.Forms.TextBox()
        Me.txtU6 = New System.Windows.Forms.TextBox()
        Me.txtU5 = New System.Windows.Forms.TextBox()
        Me.txTipe = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnUr = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtKdUnor = New System.Windows.Forms.TextBox()
        Me.txtUY = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtU0 = New System.Windows.Forms.TextBox()
        Me.txtU1 = New System.Windows.Forms.TextBox()
        Me.txtU2 = New System.Windows.Forms.TextBox()
        Me.txtU3 = New System.Windows.Forms.TextBox()
        Me.txStat = New System.Windows.Forms.TextBox()
        Me.pLeft = New System.Windows.Forms.Panel()
        Me.pLeftTop = New System.Windows.Forms.Panel()
        Me.pGrdUsul = New System.Windows.Forms.Panel()
        Me.grdUsul = New System.Windows.Forms.DataGridView()
        Me.pUsulTop = New System.Windows.Forms.Panel()
        Me.BtnH = New System.Windows.Forms.Button()
        Me.BtnS = New System.Windows.Forms.Button()
        Me.BtnC = New System.Windows.Forms.Button()
        Me.BtnU = New System.Windows.Forms.Button()
        Me.cb1 = New System.Windows.Forms.ComboBox()
        Me.txt0 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.statU = New System.Windows.Forms.TextBox()
        Me.cb0 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txPeriod = New System.Windows.Forms.TextBox()
        Me.dt0 = New System.Windows.Forms.DateTimePicker()
        Me.BtnT = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.BtnB = New System.Windows.Forms.Button()
        Me.BtnK = New System.Windows.Forms.Button()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.lblJml = New System.Windows.Forms.Label()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pAdmin = New System.Windows.Forms.Panel()
        Me.lblAdmin = New System.Windows.Forms.Label()
        Me.btnDownload = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtFnam = New System.Windows.Forms.TextBox()
        Me.btnSimpeg = New System.Windows.Forms.Button()
        Me.btnSelesai = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbStat = New System.Windows.Forms.ComboBox()
        Me.btnTolak = New System.Windows.Forms.Button()
        Me.sa7 = New System.Windows.Forms.TextBox()
        Me.pTop.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pUtama.SuspendLayout()
        Me.pRight.SuspendLayout()
        Me.pBot.SuspendLayout()
        CType(Me.grdDetil, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pMid.SuspendLayout()
        Me.pTopRight.SuspendLayout()
        Me.pCtrl.SuspendLayout()
        Me.pAtasan.SuspendLayout()
        Me.pLeft1.SuspendLayout()
        CType(Me.PicA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pUpload.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PicU, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBaru.SuspendLayout()
        Me.grpLama.SuspendLayout()
        Me.pLeft.SuspendLayout()
        Me.pLeftTop.SuspendLayout()
        Me.pGrdUsul.SuspendLayout()
        CType(Me.grdUsul, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pUsulTop.SuspendLayout()
        Me.pAdmin.SuspendLayout()
        Me.SuspendLayout()
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.LavenderBlush
        Me.pTop.Controls.Add(Me.PictureBox1)
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Controls.Add(Me.btnTampil)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(1818, 96)
        Me.pTop.TabIndex = 229
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.SIPINTER.My.Resources.Resources.head
        Me.PictureBox1.Location = New System.Drawing.Point(96, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1077, 85)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 434
        Me.PictureBox1.TabStop = False
        '
        'PicX
        '
        Me.PicX.Image = Global.SIPINTER.My.Resources.Resources.LeftArrowWhite
        Me.PicX.Location = New System.Drawing.Point(4, 5)
        Me.PicX.Name = "PicX"
        Me.PicX.Size = New System.Drawing.Size(86, 85)
        Me.PicX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicX.TabIndex = 304
        Me.PicX.TabStop = False
        '
        'btnTampil
        '
        Me.btnTampil.BackColor = System.Drawing.Color.Transparent
        Me.btnTampil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTampil.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnTampil.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTampil.Location = New System.Drawing.Point(1190, 50)
        Me.btnTampil.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnTampil.Name = "btnTampil"
        Me.btnTampil.Size = New System.Drawing.Size(153, 38)
        Me.btnTampil.TabIndex = 475
        Me.btnTampil.Text = "Tampilkan Semua"
        Me.btnTampil.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnTampil.UseVisualStyleBackColor = False
        '
        'pUtama
        '
        Me.pUtama.Controls.Add(Me.pRight)
        Me.pUtama.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pUtama.Location = New System.Drawing.Point(0, 96)
        Me.pUtama.Name = "pUtama"
        Me.pUtama.Size = New System.Drawing.Size(1818, 701)
        Me.pUtama.TabIndex = 230
        '
        'pRight
        '
        Me.pRight.Controls.Add(Me.pBot)
        Me.pRight.Controls.Add(Me.pMid)
        Me.pRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pRight.Location = New System.Drawing.Point(0, 0)
        Me.pRight.Name = "pRight"
        Me.pRight.Size = New System.Drawing.Size(1818, 701)
        Me.pRight.TabIndex = 1
        '
        'pBot
        '
        Me.pBot.Controls.Add(Me.grdDetil)
        Me.pBot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pBot.Location = New System.Drawing.Point(0, 522)
        Me.pBot.Name = "pBot"
        Me.pBot.Size = New System.Drawing.Size(1818, 179)
        Me.pBot.TabIndex = 2
        '
        'grdDetil
        '
        Me.grdDetil.AllowUserToAddRows = False
        Me.grdDetil.AllowUserToDeleteRows = False
        Me.grdDetil.AllowUserToOrderColumns = True
        Me.grdDetil.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.grdDetil.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdDetil.EnableHeadersVisualStyles = False
        Me.grdDetil.Location = New System.Drawing.Point(129, 21)
        Me.grdDetil.Name = "grdDetil"
        Me.grdDetil.ReadOnly = True
        Me.grdDetil.RowTemplate.Height = 28
        Me.grdDetil.Size = New System.Drawing.Size(1664, 79)
        Me.grdDetil.TabIndex = 1
        '
        'pMid
        '
        Me.pMid.BackColor = System.Drawing.Color.LightSteelBlue
        Me.pMid.Controls.Add(Me.pTopRight)
        Me.pMid.Controls.Add(Me.pLeft)
        Me.pMid.Dock = System.Windows.Forms.DockStyle.Top
        Me.pMid.Location = New System.Drawing.Point(0, 0)
        Me.pMid.Name = "pMid"
        Me.pMid.Size = New System.Drawing.Size(1818, 522)
        Me.pMid.TabIndex = 1
        '
        'pTopRight
        '
        Me.pTopRight.BackColor = System.Drawing.Color.Thistle
        Me.pTopRight.Controls.Add(Me.txtU7)
        Me.pTopRight.Controls.Add(Me.txtOldGol)
        Me.pTopRight.Controls.Add(Me.tCallnip)
        Me.pTopRight.Controls.Add(Me.pCtrl)
        Me.pTopRight.Controls.Add(Me.txtKdDik)
        Me.pTopRight.Controls.Add(Me.pAtasan)
        Me.pTopRight.Controls.Add(Me.pUpload)
        Me.pTopRight.Controls.Add(Me.grpBaru)
        Me.pTopRight.Controls.Add(Me.grpLama)
        Me.pTopRight.Controls.Add(Me.txtU4)
        Me.pTopRight.Controls.Add(Me.txtU6)
        Me.pTopRight.Controls.Add(Me.txtU5)
        Me.pTopRight.Controls.Add(Me.txTipe)
        Me.pTopRight.Controls.Add(Me.Label8)
        Me.pTopRight.Controls.Add(Me.btnUr)
        Me.pTopRight.Controls.Add(Me.Label5)
        Me.pTopRight.Controls.Add(Me.Label9)
        Me.pTopRight.Controls.Add(Me.txtKdUnor)
        Me.pTopRight.Controls.Add(Me.txtUY)
        Me.pTopRight.Controls.Add(Me.Label21)
        Me.pTopRight.Controls.Add(Me.txtU0)
        Me.pTopRight.Controls.Add(Me.txtU1)
        Me.pTopRight.Controls.Add(Me.txtU2)
        Me.pTopRight.Controls.Add(Me.txtU3)
        Me.pTopRight.Controls.Add(Me.txStat)
        Me.pTopRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pTopRight.Location = New System.Drawing.Point(619, 0)
        Me.pTopRight.Name = "pTopRight"
        Me.pTopRight.Size = New System.Drawing.Size(1199, 522)
        Me.pTopRight.TabIndex = 470
        '
        'txtU7
        '
        Me.txtU7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU7.Enabled = False
        Me.txtU7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtU7.Location = New System.Drawing.Point(110, 121)
        Me.txtU7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU7.MaxLength = 600
        Me.txtU7.Multiline = True
        Me.txtU7.Name = "txtU7"
        Me.txtU7.ReadOnly = True
        Me.txtU7.Size = New System.Drawing.Size(335, 61)
        Me.txtU7.TabIndex = 450
        Me.txtU7.Text = "A"
        '
        'txtOldGol
        '
        Me.txtOldGol.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtOldGol.Enabled = False
        Me.txtOldGol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtOldGol.Location = New System.Drawing.Point(478, 126)
        Me.txtOldGol.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtOldGol.MaxLength = 600
        Me.txtOldGol.Name = "txtOldGol"
        Me.txtOldGol.ReadOnly = True
        Me.txtOldGol.Size = New System.Drawing.Size(19, 26)
        Me.txtOldGol.TabIndex = 511
        '
        'tCallnip
        '
        Me.tCallnip.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tCallnip.Enabled = False
        Me.tCallnip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.tCallnip.Location = New System.Drawing.Point(456, 126)
        Me.tCallnip.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tCallnip.MaxLength = 600
        Me.tCallnip.Name = "tCallnip"
        Me.tCallnip.ReadOnly = True
        Me.tCallnip.Size = New System.Drawing.Size(19, 26)
        Me.tCallnip.TabIndex = 510
        '
        'pCtrl
        '
        Me.pCtrl.Controls.Add(Me.btnUu)
        Me.pCtrl.Controls.Add(Me.btnUh)
        Me.pCtrl.Controls.Add(Me.btnUb)
        Me.pCtrl.Controls.Add(Me.btnUs)
        Me.pCtrl.Controls.Add(Me.btnUt)
        Me.pCtrl.Location = New System.Drawing.Point(618, 460)
        Me.pCtrl.Name = "pCtrl"
        Me.pCtrl.Size = New System.Drawing.Size(568, 56)
        Me.pCtrl.TabIndex = 509
        '
        'btnUu
        '
        Me.btnUu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUu.ImageIndex = 1
        Me.btnUu.ImageList = Me.ImageList1
        Me.btnUu.Location = New System.Drawing.Point(120, 12)
        Me.btnUu.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUu.Name = "btnUu"
        Me.btnUu.Size = New System.Drawing.Size(100, 35)
        Me.btnUu.TabIndex = 437
        Me.btnUu.Text = "&Ubah"
        Me.btnUu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUu.UseVisualStyleBackColor = True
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
        'btnUh
        '
        Me.btnUh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUh.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUh.ImageIndex = 4
        Me.btnUh.ImageList = Me.ImageList1
        Me.btnUh.Location = New System.Drawing.Point(456, 12)
        Me.btnUh.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUh.Name = "btnUh"
        Me.btnUh.Size = New System.Drawing.Size(100, 35)
        Me.btnUh.TabIndex = 440
        Me.btnUh.Text = "&Hapus"
        Me.btnUh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUh.UseVisualStyleBackColor = True
        '
        'btnUb
        '
        Me.btnUb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUb.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUb.ImageIndex = 3
        Me.btnUb.ImageList = Me.ImageList1
        Me.btnUb.Location = New System.Drawing.Point(345, 12)
        Me.btnUb.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUb.Name = "btnUb"
        Me.btnUb.Size = New System.Drawing.Size(100, 35)
        Me.btnUb.TabIndex = 439
        Me.btnUb.Text = "&Batal"
        Me.btnUb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUb.UseVisualStyleBackColor = True
        '
        'btnUs
        '
        Me.btnUs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUs.ImageIndex = 2
        Me.btnUs.ImageList = Me.ImageList1
        Me.btnUs.Location = New System.Drawing.Point(233, 12)
        Me.btnUs.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUs.Name = "btnUs"
        Me.btnUs.Size = New System.Drawing.Size(100, 35)
        Me.btnUs.TabIndex = 438
        Me.btnUs.Text = "&Simpan"
        Me.btnUs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUs.UseVisualStyleBackColor = True
        '
        'btnUt
        '
        Me.btnUt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUt.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUt.ImageIndex = 0
        Me.btnUt.ImageList = Me.ImageList1
        Me.btnUt.Location = New System.Drawing.Point(7, 12)
        Me.btnUt.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUt.Name = "btnUt"
        Me.btnUt.Size = New System.Drawing.Size(100, 35)
        Me.btnUt.TabIndex = 435
        Me.btnUt.Text = "&Tambah"
        Me.btnUt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUt.UseVisualStyleBackColor = True
        '
        'txtKdDik
        '
        Me.txtKdDik.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtKdDik.Enabled = False
        Me.txtKdDik.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtKdDik.Location = New System.Drawing.Point(456, 152)
        Me.txtKdDik.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtKdDik.MaxLength = 600
        Me.txtKdDik.Name = "txtKdDik"
        Me.txtKdDik.ReadOnly = True
        Me.txtKdDik.Size = New System.Drawing.Size(19, 26)
        Me.txtKdDik.TabIndex = 508
        '
        'pAtasan
        '
        Me.pAtasan.BackColor = System.Drawing.Color.Plum
        Me.pAtasan.Controls.Add(Me.btnAtasan)
        Me.pAtasan.Controls.Add(Me.Label39)
        Me.pAtasan.Controls.Add(Me.Label38)
        Me.pAtasan.Controls.Add(Me.Label37)
        Me.pAtasan.Controls.Add(Me.Label33)
        Me.pAtasan.Controls.Add(Me.dtU6)
        Me.pAtasan.Controls.Add(Me.dtU5)
        Me.pAtasan.Controls.Add(Me.Label31)
        Me.pAtasan.Controls.Add(Me.pLeft1)
        Me.pAtasan.Controls.Add(Me.txtU32)
        Me.pAtasan.Controls.Add(Me.txtU22)
        Me.pAtasan.Controls.Add(Me.txtU31)
        Me.pAtasan.Controls.Add(Me.Label29)
        Me.pAtasan.Controls.Add(Me.txtU30)
        Me.pAtasan.Controls.Add(Me.dtU4)
        Me.pAtasan.Controls.Add(Me.txtU29)
        Me.pAtasan.Controls.Add(Me.txtU21)
        Me.pAtasan.Controls.Add(Me.Label34)
        Me.pAtasan.Controls.Add(Me.txtU28)
        Me.pAtasan.Controls.Add(Me.Label28)
        Me.pAtasan.Controls.Add(Me.txtU27)
        Me.pAtasan.Controls.Add(Me.txtU20)
        Me.pAtasan.Controls.Add(Me.txtU25)
        Me.pAtasan.Controls.Add(Me.Label14)
        Me.pAtasan.Controls.Add(Me.txtU19)
        Me.pAtasan.Controls.Add(Me.txtU23)
        Me.pAtasan.Controls.Add(Me.txtU26)
        Me.pAtasan.Controls.Add(Me.Label36)
        Me.pAtasan.Controls.Add(Me.Label35)
        Me.pAtasan.Controls.Add(Me.txtU24)
        Me.pAtasan.Location = New System.Drawing.Point(613, 12)
        Me.pAtasan.Name = "pAtasan"
        Me.pAtasan.Size = New System.Drawing.Size(578, 374)
        Me.pAtasan.TabIndex = 507
        '
        'btnAtasan
        '
        Me.btnAtasan.Enabled = False
        Me.btnAtasan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAtasan.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnAtasan.ImageIndex = 5
        Me.btnAtasan.ImageList = Me.ImageList1
        Me.btnAtasan.Location = New System.Drawing.Point(537, 79)
        Me.btnAtasan.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnAtasan.Name = "btnAtasan"
        Me.btnAtasan.Size = New System.Drawing.Size(32, 35)
        Me.btnAtasan.TabIndex = 526
        Me.btnAtasan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAtasan.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label39.Location = New System.Drawing.Point(164, 175)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(97, 20)
        Me.Label39.TabIndex = 525
        Me.Label39.Text = "Pangkat/Gol"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label38.Location = New System.Drawing.Point(526, 175)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(32, 20)
        Me.Label38.TabIndex = 524
        Me.Label38.Text = "Bln"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label37.Location = New System.Drawing.Point(465, 175)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(36, 20)
        Me.Label37.TabIndex = 523
        Me.Label37.Text = "Thn"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label33.Location = New System.Drawing.Point(367, 175)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(40, 20)
        Me.Label33.TabIndex = 522
        Me.Label33.Text = "TMT"
        '
        'dtU6
        '
        Me.dtU6.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtU6.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtU6.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtU6.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtU6.Location = New System.Drawing.Point(327, 258)
        Me.dtU6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtU6.Name = "dtU6"
        Me.dtU6.Size = New System.Drawing.Size(126, 29)
        Me.dtU6.TabIndex = 521
        '
        'dtU5
        '
        Me.dtU5.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtU5.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtU5.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtU5.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtU5.Location = New System.Drawing.Point(327, 200)
        Me.dtU5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtU5.Name = "dtU5"
        Me.dtU5.Size = New System.Drawing.Size(126, 29)
        Me.dtU5.TabIndex = 520
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(380, 333)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(69, 24)
        Me.Label31.TabIndex = 519
        Me.Label31.Text = "Jumlah"
        '
        'pLeft1
        '
        Me.pLeft1.BackColor = System.Drawing.Color.DarkViolet
        Me.pLeft1.Controls.Add(Me.Label30)
        Me.pLeft1.Controls.Add(Me.PicA)
        Me.pLeft1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pLeft1.Location = New System.Drawing.Point(0, 0)
        Me.pLeft1.Name = "pLeft1"
        Me.pLeft1.Size = New System.Drawing.Size(578, 35)
        Me.pLeft1.TabIndex = 511
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(11, 6)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(352, 20)
        Me.Label30.TabIndex = 307
        Me.Label30.Text = "Atasan Langsung dan Penghitungan Masa Kerja"
        '
        'PicA
        '
        Me.PicA.Dock = System.Windows.Forms.DockStyle.Right
        Me.PicA.Image = Global.SIPINTER.My.Resources.Resources.BlueDownArrow
        Me.PicA.Location = New System.Drawing.Point(543, 0)
        Me.PicA.Name = "PicA"
        Me.PicA.Size = New System.Drawing.Size(35, 35)
        Me.PicA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicA.TabIndex = 1
        Me.PicA.TabStop = False
        '
        'txtU32
        '
        Me.txtU32.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtU32.Location = New System.Drawing.Point(523, 332)
        Me.txtU32.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU32.MaxLength = 600
        Me.txtU32.Name = "txtU32"
        Me.txtU32.ReadOnly = True
        Me.txtU32.Size = New System.Drawing.Size(43, 26)
        Me.txtU32.TabIndex = 518
        '
        'txtU22
        '
        Me.txtU22.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtU22.Location = New System.Drawing.Point(89, 121)
        Me.txtU22.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU22.MaxLength = 600
        Me.txtU22.Name = "txtU22"
        Me.txtU22.Size = New System.Drawing.Size(481, 26)
        Me.txtU22.TabIndex = 508
        '
        'txtU31
        '
        Me.txtU31.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtU31.Location = New System.Drawing.Point(465, 332)
        Me.txtU31.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU31.MaxLength = 600
        Me.txtU31.Name = "txtU31"
        Me.txtU31.ReadOnly = True
        Me.txtU31.Size = New System.Drawing.Size(43, 26)
        Me.txtU31.TabIndex = 517
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(6, 124)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(67, 20)
        Me.Label29.TabIndex = 509
        Me.Label29.Text = "Jabatan"
        '
        'txtU30
        '
        Me.txtU30.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtU30.Location = New System.Drawing.Point(523, 295)
        Me.txtU30.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU30.MaxLength = 600
        Me.txtU30.Name = "txtU30"
        Me.txtU30.ReadOnly = True
        Me.txtU30.Size = New System.Drawing.Size(43, 26)
        Me.txtU30.TabIndex = 516
        '
        'dtU4
        '
        Me.dtU4.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtU4.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtU4.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtU4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtU4.Location = New System.Drawing.Point(404, 82)
        Me.dtU4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtU4.Name = "dtU4"
        Me.dtU4.Size = New System.Drawing.Size(126, 29)
        Me.dtU4.TabIndex = 507
        '
        'txtU29
        '
        Me.txtU29.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtU29.Location = New System.Drawing.Point(465, 295)
        Me.txtU29.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU29.MaxLength = 600
        Me.txtU29.Name = "txtU29"
        Me.txtU29.ReadOnly = True
        Me.txtU29.Size = New System.Drawing.Size(43, 26)
        Me.txtU29.TabIndex = 515
        '
        'txtU21
        '
        Me.txtU21.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtU21.Location = New System.Drawing.Point(89, 83)
        Me.txtU21.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU21.MaxLength = 600
        Me.txtU21.Name = "txtU21"
        Me.txtU21.Size = New System.Drawing.Size(307, 26)
        Me.txtU21.TabIndex = 505
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(360, 296)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(89, 24)
        Me.Label34.TabIndex = 509
        Me.Label34.Text = "Dikurangi"
        '
        'txtU28
        '
        Me.txtU28.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtU28.Location = New System.Drawing.Point(523, 259)
        Me.txtU28.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU28.MaxLength = 600
        Me.txtU28.Name = "txtU28"
        Me.txtU28.ReadOnly = True
        Me.txtU28.Size = New System.Drawing.Size(43, 26)
        Me.txtU28.TabIndex = 514
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(6, 86)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(68, 20)
        Me.Label28.TabIndex = 506
        Me.Label28.Text = "Pangkat"
        '
        'txtU27
        '
        Me.txtU27.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtU27.Location = New System.Drawing.Point(465, 259)
        Me.txtU27.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU27.MaxLength = 600
        Me.txtU27.Name = "txtU27"
        Me.txtU27.ReadOnly = True
        Me.txtU27.Size = New System.Drawing.Size(43, 26)
        Me.txtU27.TabIndex = 513
        '
        'txtU20
        '
        Me.txtU20.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtU20.Location = New System.Drawing.Point(404, 45)
        Me.txtU20.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU20.MaxLength = 600
        Me.txtU20.Name = "txtU20"
        Me.txtU20.ReadOnly = True
        Me.txtU20.Size = New System.Drawing.Size(166, 26)
        Me.txtU20.TabIndex = 504
        '
        'txtU25
        '
        Me.txtU25.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtU25.Location = New System.Drawing.Point(523, 201)
        Me.txtU25.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU25.MaxLength = 600
        Me.txtU25.Name = "txtU25"
        Me.txtU25.ReadOnly = True
        Me.txtU25.Size = New System.Drawing.Size(43, 26)
        Me.txtU25.TabIndex = 512
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label14.Location = New System.Drawing.Point(6, 48)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(51, 20)
        Me.Label14.TabIndex = 502
        Me.Label14.Text = "Nama"
        '
        'txtU19
        '
        Me.txtU19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU19.Enabled = False
        Me.txtU19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtU19.Location = New System.Drawing.Point(65, 45)
        Me.txtU19.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU19.MaxLength = 600
        Me.txtU19.Name = "txtU19"
        Me.txtU19.ReadOnly = True
        Me.txtU19.Size = New System.Drawing.Size(331, 26)
        Me.txtU19.TabIndex = 503
        '
        'txtU23
        '
        Me.txtU23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU23.Enabled = False
        Me.txtU23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtU23.Location = New System.Drawing.Point(13, 201)
        Me.txtU23.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU23.MaxLength = 600
        Me.txtU23.Name = "txtU23"
        Me.txtU23.ReadOnly = True
        Me.txtU23.Size = New System.Drawing.Size(303, 26)
        Me.txtU23.TabIndex = 503
        '
        'txtU26
        '
        Me.txtU26.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtU26.Location = New System.Drawing.Point(13, 259)
        Me.txtU26.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU26.MaxLength = 600
        Me.txtU26.Name = "txtU26"
        Me.txtU26.Size = New System.Drawing.Size(303, 26)
        Me.txtU26.TabIndex = 505
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label36.Location = New System.Drawing.Point(13, 175)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(49, 20)
        Me.Label36.TabIndex = 502
        Me.Label36.Text = "Lama"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(13, 234)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(43, 20)
        Me.Label35.TabIndex = 506
        Me.Label35.Text = "Baru"
        '
        'txtU24
        '
        Me.txtU24.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtU24.Location = New System.Drawing.Point(465, 201)
        Me.txtU24.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU24.MaxLength = 600
        Me.txtU24.Name = "txtU24"
        Me.txtU24.ReadOnly = True
        Me.txtU24.Size = New System.Drawing.Size(43, 26)
        Me.txtU24.TabIndex = 504
        '
        'pUpload
        '
        Me.pUpload.BackColor = System.Drawing.Color.Plum
        Me.pUpload.Controls.Add(Me.Panel3)
        Me.pUpload.Controls.Add(Me.Prev6)
        Me.pUpload.Controls.Add(Me.Bro0)
        Me.pUpload.Controls.Add(Me.Prev5)
        Me.pUpload.Controls.Add(Me.sa0)
        Me.pUpload.Controls.Add(Me.Prev4)
        Me.pUpload.Controls.Add(Me.sa1)
        Me.pUpload.Controls.Add(Me.Up6)
        Me.pUpload.Controls.Add(Me.Prev3)
        Me.pUpload.Controls.Add(Me.Bro6)
        Me.pUpload.Controls.Add(Me.Prev2)
        Me.pUpload.Controls.Add(Me.Up5)
        Me.pUpload.Controls.Add(Me.Chk0)
        Me.pUpload.Controls.Add(Me.Bro5)
        Me.pUpload.Controls.Add(Me.Chk1)
        Me.pUpload.Controls.Add(Me.Up4)
        Me.pUpload.Controls.Add(Me.Prev1)
        Me.pUpload.Controls.Add(Me.Bro4)
        Me.pUpload.Controls.Add(Me.Up0)
        Me.pUpload.Controls.Add(Me.Chk6)
        Me.pUpload.Controls.Add(Me.Prev0)
        Me.pUpload.Controls.Add(Me.Chk5)
        Me.pUpload.Controls.Add(Me.Bro1)
        Me.pUpload.Controls.Add(Me.Chk4)
        Me.pUpload.Controls.Add(Me.sa6)
        Me.pUpload.Controls.Add(Me.Up1)
        Me.pUpload.Controls.Add(Me.sa5)
        Me.pUpload.Controls.Add(Me.Up3)
        Me.pUpload.Controls.Add(Me.sa4)
        Me.pUpload.Controls.Add(Me.sa2)
        Me.pUpload.Controls.Add(Me.lblFile)
        Me.pUpload.Controls.Add(Me.Bro3)
        Me.pUpload.Controls.Add(Me.sa3)
        Me.pUpload.Controls.Add(Me.Up2)
        Me.pUpload.Controls.Add(Me.Chk2)
        Me.pUpload.Controls.Add(Me.Bro2)
        Me.pUpload.Controls.Add(Me.Chk3)
        Me.pUpload.Location = New System.Drawing.Point(613, 403)
        Me.pUpload.Name = "pUpload"
        Me.pUpload.Size = New System.Drawing.Size(574, 36)
        Me.pUpload.TabIndex = 506
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.DarkViolet
        Me.Panel3.Controls.Add(Me.Label32)
        Me.Panel3.Controls.Add(Me.PicU)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(574, 35)
        Me.Panel3.TabIndex = 513
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(11, 6)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(161, 20)
        Me.Label32.TabIndex = 307
        Me.Label32.Text = "Upload Dokumen Pdf"
        '
        'PicU
        '
        Me.PicU.Dock = System.Windows.Forms.DockStyle.Right
        Me.PicU.Image = Global.SIPINTER.My.Resources.Resources.BlueDownArrow
        Me.PicU.Location = New System.Drawing.Point(539, 0)
        Me.PicU.Name = "PicU"
        Me.PicU.Size = New System.Drawing.Size(35, 35)
        Me.PicU.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicU.TabIndex = 1
        Me.PicU.TabStop = False
        '
        'Prev6
        '
        Me.Prev6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Prev6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prev6.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Prev6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Prev6.Location = New System.Drawing.Point(462, 324)
        Me.Prev6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Prev6.Name = "Prev6"
        Me.Prev6.Size = New System.Drawing.Size(87, 35)
        Me.Prev6.TabIndex = 490
        Me.Prev6.Text = "Preview"
        Me.Prev6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Prev6.UseVisualStyleBackColor = True
        '
        'Bro0
        '
        Me.Bro0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bro0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bro0.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Bro0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bro0.Location = New System.Drawing.Point(265, 43)
        Me.Bro0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Bro0.Name = "Bro0"
        Me.Bro0.Size = New System.Drawing.Size(87, 35)
        Me.Bro0.TabIndex = 467
        Me.Bro0.Text = "&Browse"
        Me.Bro0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bro0.UseVisualStyleBackColor = True
        '
        'Prev5
        '
        Me.Prev5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Prev5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prev5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Prev5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Prev5.Location = New System.Drawing.Point(462, 276)
        Me.Prev5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Prev5.Name = "Prev5"
        Me.Prev5.Size = New System.Drawing.Size(87, 35)
        Me.Prev5.TabIndex = 489
        Me.Prev5.Text = "Preview"
        Me.Prev5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Prev5.UseVisualStyleBackColor = True
        '
        'sa0
        '
        Me.sa0.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.sa0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sa0.Location = New System.Drawing.Point(239, 48)
        Me.sa0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sa0.MaxLength = 600
        Me.sa0.Name = "sa0"
        Me.sa0.Size = New System.Drawing.Size(18, 26)
        Me.sa0.TabIndex = 454
        '
        'Prev4
        '
        Me.Prev4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Prev4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prev4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Prev4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Prev4.Location = New System.Drawing.Point(462, 229)
        Me.Prev4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Prev4.Name = "Prev4"
        Me.Prev4.Size = New System.Drawing.Size(87, 35)
        Me.Prev4.TabIndex = 488
        Me.Prev4.Text = "Preview"
        Me.Prev4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Prev4.UseVisualStyleBackColor = True
        '
        'sa1
        '
        Me.sa1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.sa1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sa1.Location = New System.Drawing.Point(239, 94)
        Me.sa1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sa1.MaxLength = 600
        Me.sa1.Name = "sa1"
        Me.sa1.Size = New System.Drawing.Size(17, 26)
        Me.sa1.TabIndex = 455
        '
        'Up6
        '
        Me.Up6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Up6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Up6.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Up6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Up6.Location = New System.Drawing.Point(364, 324)
        Me.Up6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Up6.Name = "Up6"
        Me.Up6.Size = New System.Drawing.Size(87, 35)
        Me.Up6.TabIndex = 480
        Me.Up6.Text = "&Upload"
        Me.Up6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Up6.UseVisualStyleBackColor = True
        '
        'Prev3
        '
        Me.Prev3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Prev3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prev3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Prev3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Prev3.Location = New System.Drawing.Point(462, 184)
        Me.Prev3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Prev3.Name = "Prev3"
        Me.Prev3.Size = New System.Drawing.Size(87, 35)
        Me.Prev3.TabIndex = 487
        Me.Prev3.Text = "Preview"
        Me.Prev3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Prev3.UseVisualStyleBackColor = True
        '
        'Bro6
        '
        Me.Bro6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bro6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bro6.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Bro6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bro6.Location = New System.Drawing.Point(265, 324)
        Me.Bro6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Bro6.Name = "Bro6"
        Me.Bro6.Size = New System.Drawing.Size(87, 35)
        Me.Bro6.TabIndex = 481
        Me.Bro6.Text = "&Browse"
        Me.Bro6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bro6.UseVisualStyleBackColor = True
        '
        'Prev2
        '
        Me.Prev2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Prev2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prev2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Prev2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Prev2.Location = New System.Drawing.Point(462, 135)
        Me.Prev2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Prev2.Name = "Prev2"
        Me.Prev2.Size = New System.Drawing.Size(87, 35)
        Me.Prev2.TabIndex = 486
        Me.Prev2.Text = "Preview"
        Me.Prev2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Prev2.UseVisualStyleBackColor = True
        '
        'Up5
        '
        Me.Up5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Up5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Up5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Up5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Up5.Location = New System.Drawing.Point(364, 276)
        Me.Up5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Up5.Name = "Up5"
        Me.Up5.Size = New System.Drawing.Size(87, 35)
        Me.Up5.TabIndex = 478
        Me.Up5.Text = "&Upload"
        Me.Up5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Up5.UseVisualStyleBackColor = True
        '
        'Chk0
        '
        Me.Chk0.AutoSize = True
        Me.Chk0.Enabled = False
        Me.Chk0.ForeColor = System.Drawing.Color.Black
        Me.Chk0.Location = New System.Drawing.Point(14, 47)
        Me.Chk0.Name = "Chk0"
        Me.Chk0.Size = New System.Drawing.Size(116, 24)
        Me.Chk0.TabIndex = 0
        Me.Chk0.Text = "CheckBox1"
        Me.Chk0.UseVisualStyleBackColor = True
        '
        'Bro5
        '
        Me.Bro5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bro5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bro5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Bro5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bro5.Location = New System.Drawing.Point(265, 276)
        Me.Bro5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Bro5.Name = "Bro5"
        Me.Bro5.Size = New System.Drawing.Size(87, 35)
        Me.Bro5.TabIndex = 479
        Me.Bro5.Text = "&Browse"
        Me.Bro5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bro5.UseVisualStyleBackColor = True
        '
        'Chk1
        '
        Me.Chk1.AutoSize = True
        Me.Chk1.Enabled = False
        Me.Chk1.ForeColor = System.Drawing.Color.Black
        Me.Chk1.Location = New System.Drawing.Point(15, 93)
        Me.Chk1.Name = "Chk1"
        Me.Chk1.Size = New System.Drawing.Size(116, 24)
        Me.Chk1.TabIndex = 1
        Me.Chk1.Text = "CheckBox1"
        Me.Chk1.UseVisualStyleBackColor = True
        '
        'Up4
        '
        Me.Up4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Up4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Up4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Up4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Up4.Location = New System.Drawing.Point(364, 229)
        Me.Up4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Up4.Name = "Up4"
        Me.Up4.Size = New System.Drawing.Size(87, 35)
        Me.Up4.TabIndex = 476
        Me.Up4.Text = "&Upload"
        Me.Up4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Up4.UseVisualStyleBackColor = True
        '
        'Prev1
        '
        Me.Prev1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Prev1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prev1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Prev1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Prev1.Location = New System.Drawing.Point(462, 89)
        Me.Prev1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Prev1.Name = "Prev1"
        Me.Prev1.Size = New System.Drawing.Size(87, 35)
        Me.Prev1.TabIndex = 485
        Me.Prev1.Text = "Preview"
        Me.Prev1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Prev1.UseVisualStyleBackColor = True
        '
        'Bro4
        '
        Me.Bro4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bro4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bro4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Bro4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bro4.Location = New System.Drawing.Point(265, 229)
        Me.Bro4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Bro4.Name = "Bro4"
        Me.Bro4.Size = New System.Drawing.Size(87, 35)
        Me.Bro4.TabIndex = 477
        Me.Bro4.Text = "&Browse"
        Me.Bro4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bro4.UseVisualStyleBackColor = True
        '
        'Up0
        '
        Me.Up0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Up0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Up0.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Up0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Up0.Location = New System.Drawing.Point(364, 43)
        Me.Up0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Up0.Name = "Up0"
        Me.Up0.Size = New System.Drawing.Size(87, 35)
        Me.Up0.TabIndex = 436
        Me.Up0.Text = "&Upload"
        Me.Up0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Up0.UseVisualStyleBackColor = True
        '
        'Chk6
        '
        Me.Chk6.AutoSize = True
        Me.Chk6.Enabled = False
        Me.Chk6.ForeColor = System.Drawing.Color.Black
        Me.Chk6.Location = New System.Drawing.Point(15, 328)
        Me.Chk6.Name = "Chk6"
        Me.Chk6.Size = New System.Drawing.Size(116, 24)
        Me.Chk6.TabIndex = 6
        Me.Chk6.Text = "CheckBox1"
        Me.Chk6.UseVisualStyleBackColor = True
        '
        'Prev0
        '
        Me.Prev0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Prev0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prev0.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Prev0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Prev0.Location = New System.Drawing.Point(462, 43)
        Me.Prev0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Prev0.Name = "Prev0"
        Me.Prev0.Size = New System.Drawing.Size(87, 35)
        Me.Prev0.TabIndex = 484
        Me.Prev0.Text = "Preview"
        Me.Prev0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Prev0.UseVisualStyleBackColor = True
        '
        'Chk5
        '
        Me.Chk5.AutoSize = True
        Me.Chk5.Enabled = False
        Me.Chk5.ForeColor = System.Drawing.Color.Black
        Me.Chk5.Location = New System.Drawing.Point(15, 280)
        Me.Chk5.Name = "Chk5"
        Me.Chk5.Size = New System.Drawing.Size(116, 24)
        Me.Chk5.TabIndex = 5
        Me.Chk5.Text = "CheckBox1"
        Me.Chk5.UseVisualStyleBackColor = True
        '
        'Bro1
        '
        Me.Bro1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bro1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bro1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Bro1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bro1.Location = New System.Drawing.Point(265, 89)
        Me.Bro1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Bro1.Name = "Bro1"
        Me.Bro1.Size = New System.Drawing.Size(87, 35)
        Me.Bro1.TabIndex = 471
        Me.Bro1.Text = "&Browse"
        Me.Bro1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bro1.UseVisualStyleBackColor = True
        '
        'Chk4
        '
        Me.Chk4.AutoSize = True
        Me.Chk4.Enabled = False
        Me.Chk4.ForeColor = System.Drawing.Color.Black
        Me.Chk4.Location = New System.Drawing.Point(15, 233)
        Me.Chk4.Name = "Chk4"
        Me.Chk4.Size = New System.Drawing.Size(116, 24)
        Me.Chk4.TabIndex = 4
        Me.Chk4.Text = "CheckBox1"
        Me.Chk4.UseVisualStyleBackColor = True
        '
        'sa6
        '
        Me.sa6.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.sa6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sa6.Location = New System.Drawing.Point(240, 328)
        Me.sa6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sa6.MaxLength = 600
        Me.sa6.Name = "sa6"
        Me.sa6.Size = New System.Drawing.Size(17, 26)
        Me.sa6.TabIndex = 460
        '
        'Up1
        '
        Me.Up1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Up1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Up1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Up1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Up1.Location = New System.Drawing.Point(364, 89)
        Me.Up1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Up1.Name = "Up1"
        Me.Up1.Size = New System.Drawing.Size(87, 35)
        Me.Up1.TabIndex = 470
        Me.Up1.Text = "&Upload"
        Me.Up1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Up1.UseVisualStyleBackColor = True
        '
        'sa5
        '
        Me.sa5.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.sa5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sa5.Location = New System.Drawing.Point(240, 281)
        Me.sa5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sa5.MaxLength = 600
        Me.sa5.Name = "sa5"
        Me.sa5.Size = New System.Drawing.Size(17, 26)
        Me.sa5.TabIndex = 459
        '
        'Up3
        '
        Me.Up3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Up3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Up3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Up3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Up3.Location = New System.Drawing.Point(364, 184)
        Me.Up3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Up3.Name = "Up3"
        Me.Up3.Size = New System.Drawing.Size(87, 35)
        Me.Up3.TabIndex = 474
        Me.Up3.Text = "&Upload"
        Me.Up3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Up3.UseVisualStyleBackColor = True
        '
        'sa4
        '
        Me.sa4.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.sa4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sa4.Location = New System.Drawing.Point(240, 234)
        Me.sa4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sa4.MaxLength = 600
        Me.sa4.Name = "sa4"
        Me.sa4.Size = New System.Drawing.Size(17, 26)
        Me.sa4.TabIndex = 458
        '
        'sa2
        '
        Me.sa2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.sa2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sa2.Location = New System.Drawing.Point(240, 140)
        Me.sa2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sa2.MaxLength = 600
        Me.sa2.Name = "sa2"
        Me.sa2.Size = New System.Drawing.Size(17, 26)
        Me.sa2.TabIndex = 456
        '
        'lblFile
        '
        Me.lblFile.AutoSize = True
        Me.lblFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFile.ForeColor = System.Drawing.Color.Black
        Me.lblFile.Location = New System.Drawing.Point(197, 51)
        Me.lblFile.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblFile.Name = "lblFile"
        Me.lblFile.Size = New System.Drawing.Size(34, 20)
        Me.lblFile.TabIndex = 468
        Me.lblFile.Text = "File"
        '
        'Bro3
        '
        Me.Bro3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bro3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bro3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Bro3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bro3.Location = New System.Drawing.Point(265, 184)
        Me.Bro3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Bro3.Name = "Bro3"
        Me.Bro3.Size = New System.Drawing.Size(87, 35)
        Me.Bro3.TabIndex = 475
        Me.Bro3.Text = "&Browse"
        Me.Bro3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bro3.UseVisualStyleBackColor = True
        '
        'sa3
        '
        Me.sa3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.sa3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sa3.Location = New System.Drawing.Point(240, 186)
        Me.sa3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sa3.MaxLength = 600
        Me.sa3.Name = "sa3"
        Me.sa3.Size = New System.Drawing.Size(17, 26)
        Me.sa3.TabIndex = 457
        '
        'Up2
        '
        Me.Up2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Up2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Up2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Up2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Up2.Location = New System.Drawing.Point(364, 135)
        Me.Up2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Up2.Name = "Up2"
        Me.Up2.Size = New System.Drawing.Size(87, 35)
        Me.Up2.TabIndex = 472
        Me.Up2.Text = "&Upload"
        Me.Up2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Up2.UseVisualStyleBackColor = True
        '
        'Chk2
        '
        Me.Chk2.AutoSize = True
        Me.Chk2.Enabled = False
        Me.Chk2.ForeColor = System.Drawing.Color.Black
        Me.Chk2.Location = New System.Drawing.Point(15, 139)
        Me.Chk2.Name = "Chk2"
        Me.Chk2.Size = New System.Drawing.Size(116, 24)
        Me.Chk2.TabIndex = 2
        Me.Chk2.Text = "CheckBox1"
        Me.Chk2.UseVisualStyleBackColor = True
        '
        'Bro2
        '
        Me.Bro2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bro2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bro2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Bro2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bro2.Location = New System.Drawing.Point(265, 135)
        Me.Bro2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Bro2.Name = "Bro2"
        Me.Bro2.Size = New System.Drawing.Size(87, 35)
        Me.Bro2.TabIndex = 473
        Me.Bro2.Text = "&Browse"
        Me.Bro2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bro2.UseVisualStyleBackColor = True
        '
        'Chk3
        '
        Me.Chk3.AutoSize = True
        Me.Chk3.Enabled = False
        Me.Chk3.ForeColor = System.Drawing.Color.Black
        Me.Chk3.Location = New System.Drawing.Point(15, 188)
        Me.Chk3.Name = "Chk3"
        Me.Chk3.Size = New System.Drawing.Size(116, 24)
        Me.Chk3.TabIndex = 3
        Me.Chk3.Text = "CheckBox1"
        Me.Chk3.UseVisualStyleBackColor = True
        '
        'grpBaru
        '
        Me.grpBaru.Controls.Add(Me.cbGol)
        Me.grpBaru.Controls.Add(Me.txtU18)
        Me.grpBaru.Controls.Add(Me.Label10)
        Me.grpBaru.Controls.Add(Me.Label20)
        Me.grpBaru.Controls.Add(Me.dtU3)
        Me.grpBaru.Controls.Add(Me.txtU17)
        Me.grpBaru.Controls.Add(Me.Label22)
        Me.grpBaru.Controls.Add(Me.txtU16)
        Me.grpBaru.Controls.Add(Me.Label23)
        Me.grpBaru.Controls.Add(Me.Label24)
        Me.grpBaru.Controls.Add(Me.txtU15)
        Me.grpBaru.Controls.Add(Me.Label25)
        Me.grpBaru.Controls.Add(Me.txtU14)
        Me.grpBaru.Controls.Add(Me.Label26)
        Me.grpBaru.Controls.Add(Me.dtU2)
        Me.grpBaru.Controls.Add(Me.txtPkt)
        Me.grpBaru.Controls.Add(Me.Label27)
        Me.grpBaru.Location = New System.Drawing.Point(12, 346)
        Me.grpBaru.Name = "grpBaru"
        Me.grpBaru.Size = New System.Drawing.Size(592, 165)
        Me.grpBaru.TabIndex = 505
        Me.grpBaru.TabStop = False
        Me.grpBaru.Text = "BARU"
        '
        'cbGol
        '
        Me.cbGol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbGol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.cbGol.FormattingEnabled = True
        Me.cbGol.Location = New System.Drawing.Point(98, 16)
        Me.cbGol.Name = "cbGol"
        Me.cbGol.Size = New System.Drawing.Size(86, 28)
        Me.cbGol.TabIndex = 511
        '
        'txtU18
        '
        Me.txtU18.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtU18.Location = New System.Drawing.Point(453, 126)
        Me.txtU18.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU18.MaxLength = 600
        Me.txtU18.Name = "txtU18"
        Me.txtU18.Size = New System.Drawing.Size(126, 26)
        Me.txtU18.TabIndex = 509
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(348, 127)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 24)
        Me.Label10.TabIndex = 510
        Me.Label10.Text = "Jumlah AK"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(98, 127)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(47, 24)
        Me.Label20.TabIndex = 508
        Me.Label20.Text = "TMT"
        '
        'dtU3
        '
        Me.dtU3.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtU3.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtU3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.dtU3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtU3.Location = New System.Drawing.Point(152, 126)
        Me.dtU3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtU3.Name = "dtU3"
        Me.dtU3.Size = New System.Drawing.Size(128, 26)
        Me.dtU3.TabIndex = 507
        '
        'txtU17
        '
        Me.txtU17.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtU17.Location = New System.Drawing.Point(98, 90)
        Me.txtU17.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU17.MaxLength = 600
        Me.txtU17.Name = "txtU17"
        Me.txtU17.Size = New System.Drawing.Size(481, 26)
        Me.txtU17.TabIndex = 505
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(10, 91)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(75, 24)
        Me.Label22.TabIndex = 506
        Me.Label22.Text = "Jabatan"
        '
        'txtU16
        '
        Me.txtU16.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtU16.Location = New System.Drawing.Point(453, 54)
        Me.txtU16.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU16.MaxLength = 600
        Me.txtU16.Name = "txtU16"
        Me.txtU16.Size = New System.Drawing.Size(126, 26)
        Me.txtU16.TabIndex = 503
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(348, 55)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(97, 24)
        Me.Label23.TabIndex = 504
        Me.Label23.Text = "Gaji Pokok"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(274, 55)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(58, 24)
        Me.Label24.TabIndex = 502
        Me.Label24.Text = "Bulan"
        '
        'txtU15
        '
        Me.txtU15.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtU15.Location = New System.Drawing.Point(234, 54)
        Me.txtU15.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU15.MaxLength = 600
        Me.txtU15.Name = "txtU15"
        Me.txtU15.Size = New System.Drawing.Size(36, 26)
        Me.txtU15.TabIndex = 501
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(164, 55)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(61, 24)
        Me.Label25.TabIndex = 500
        Me.Label25.Text = "Tahun"
        '
        'txtU14
        '
        Me.txtU14.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtU14.Location = New System.Drawing.Point(124, 54)
        Me.txtU14.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU14.MaxLength = 600
        Me.txtU14.Name = "txtU14"
        Me.txtU14.Size = New System.Drawing.Size(36, 26)
        Me.txtU14.TabIndex = 498
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(10, 55)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(102, 24)
        Me.Label26.TabIndex = 499
        Me.Label26.Text = "Masa Kerja"
        '
        'dtU2
        '
        Me.dtU2.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtU2.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtU2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.dtU2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtU2.Location = New System.Drawing.Point(453, 17)
        Me.dtU2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtU2.Name = "dtU2"
        Me.dtU2.Size = New System.Drawing.Size(126, 26)
        Me.dtU2.TabIndex = 497
        '
        'txtPkt
        '
        Me.txtPkt.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtPkt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtPkt.Location = New System.Drawing.Point(191, 17)
        Me.txtPkt.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPkt.MaxLength = 600
        Me.txtPkt.Name = "txtPkt"
        Me.txtPkt.Size = New System.Drawing.Size(253, 26)
        Me.txtPkt.TabIndex = 495
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(10, 18)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(76, 24)
        Me.Label27.TabIndex = 496
        Me.Label27.Text = "Pangkat"
        '
        'grpLama
        '
        Me.grpLama.Controls.Add(Me.txtU13)
        Me.grpLama.Controls.Add(Me.Label19)
        Me.grpLama.Controls.Add(Me.Label18)
        Me.grpLama.Controls.Add(Me.dtU1)
        Me.grpLama.Controls.Add(Me.txtU12)
        Me.grpLama.Controls.Add(Me.Label17)
        Me.grpLama.Controls.Add(Me.txtU11)
        Me.grpLama.Controls.Add(Me.Label16)
        Me.grpLama.Controls.Add(Me.Label15)
        Me.grpLama.Controls.Add(Me.txtU10)
        Me.grpLama.Controls.Add(Me.Label13)
        Me.grpLama.Controls.Add(Me.txtU9)
        Me.grpLama.Controls.Add(Me.Label12)
        Me.grpLama.Controls.Add(Me.dtU0)
        Me.grpLama.Controls.Add(Me.txtU8)
        Me.grpLama.Controls.Add(Me.Label3)
        Me.grpLama.Location = New System.Drawing.Point(12, 182)
        Me.grpLama.Name = "grpLama"
        Me.grpLama.Size = New System.Drawing.Size(592, 165)
        Me.grpLama.TabIndex = 504
        Me.grpLama.TabStop = False
        Me.grpLama.Text = "LAMA"
        '
        'txtU13
        '
        Me.txtU13.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtU13.Location = New System.Drawing.Point(453, 126)
        Me.txtU13.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU13.MaxLength = 600
        Me.txtU13.Name = "txtU13"
        Me.txtU13.Size = New System.Drawing.Size(126, 26)
        Me.txtU13.TabIndex = 509
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(348, 129)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(85, 20)
        Me.Label19.TabIndex = 510
        Me.Label19.Text = "Jumlah AK"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(98, 129)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 20)
        Me.Label18.TabIndex = 508
        Me.Label18.Text = "TMT"
        '
        'dtU1
        '
        Me.dtU1.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtU1.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtU1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.dtU1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtU1.Location = New System.Drawing.Point(152, 126)
        Me.dtU1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtU1.Name = "dtU1"
        Me.dtU1.Size = New System.Drawing.Size(128, 26)
        Me.dtU1.TabIndex = 507
        '
        'txtU12
        '
        Me.txtU12.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtU12.Location = New System.Drawing.Point(98, 90)
        Me.txtU12.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU12.MaxLength = 600
        Me.txtU12.Name = "txtU12"
        Me.txtU12.Size = New System.Drawing.Size(481, 26)
        Me.txtU12.TabIndex = 505
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(10, 93)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(67, 20)
        Me.Label17.TabIndex = 506
        Me.Label17.Text = "Jabatan"
        '
        'txtU11
        '
        Me.txtU11.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtU11.Location = New System.Drawing.Point(453, 54)
        Me.txtU11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU11.MaxLength = 600
        Me.txtU11.Name = "txtU11"
        Me.txtU11.Size = New System.Drawing.Size(126, 26)
        Me.txtU11.TabIndex = 503
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(348, 57)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(85, 20)
        Me.Label16.TabIndex = 504
        Me.Label16.Text = "Gaji Pokok"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(275, 57)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(50, 20)
        Me.Label15.TabIndex = 502
        Me.Label15.Text = "Bulan"
        '
        'txtU10
        '
        Me.txtU10.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtU10.Location = New System.Drawing.Point(235, 54)
        Me.txtU10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU10.MaxLength = 600
        Me.txtU10.Name = "txtU10"
        Me.txtU10.Size = New System.Drawing.Size(36, 26)
        Me.txtU10.TabIndex = 501
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(165, 57)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(54, 20)
        Me.Label13.TabIndex = 500
        Me.Label13.Text = "Tahun"
        '
        'txtU9
        '
        Me.txtU9.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtU9.Location = New System.Drawing.Point(125, 54)
        Me.txtU9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU9.MaxLength = 600
        Me.txtU9.Name = "txtU9"
        Me.txtU9.Size = New System.Drawing.Size(36, 26)
        Me.txtU9.TabIndex = 498
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(10, 57)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 20)
        Me.Label12.TabIndex = 499
        Me.Label12.Text = "Masa Kerja"
        '
        'dtU0
        '
        Me.dtU0.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtU0.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtU0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.dtU0.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtU0.Location = New System.Drawing.Point(453, 17)
        Me.dtU0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtU0.Name = "dtU0"
        Me.dtU0.Size = New System.Drawing.Size(126, 26)
        Me.dtU0.TabIndex = 497
        '
        'txtU8
        '
        Me.txtU8.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtU8.Location = New System.Drawing.Point(98, 17)
        Me.txtU8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU8.MaxLength = 600
        Me.txtU8.Name = "txtU8"
        Me.txtU8.Size = New System.Drawing.Size(344, 26)
        Me.txtU8.TabIndex = 495
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(10, 21)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 20)
        Me.Label3.TabIndex = 496
        Me.Label3.Text = "Pangkat"
        '
        'txtU4
        '
        Me.txtU4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU4.Enabled = False
        Me.txtU4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtU4.Location = New System.Drawing.Point(541, 84)
        Me.txtU4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU4.MaxLength = 600
        Me.txtU4.Name = "txtU4"
        Me.txtU4.ReadOnly = True
        Me.txtU4.Size = New System.Drawing.Size(63, 26)
        Me.txtU4.TabIndex = 503
        '
        'txtU6
        '
        Me.txtU6.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtU6.Location = New System.Drawing.Point(495, 47)
        Me.txtU6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU6.MaxLength = 600
        Me.txtU6.Name = "txtU6"
        Me.txtU6.ReadOnly = True
        Me.txtU6.Size = New System.Drawing.Size(109, 26)
        Me.txtU6.TabIndex = 501
        '
        'txtU5
        '
        Me.txtU5.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtU5.Location = New System.Drawing.Point(415, 10)
        Me.txtU5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU5.MaxLength = 600
        Me.txtU5.Name = "txtU5"
        Me.txtU5.ReadOnly = True
        Me.txtU5.Size = New System.Drawing.Size(189, 26)
        Me.txtU5.TabIndex = 500
        '
        'txTipe
        '
        Me.txTipe.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txTipe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txTipe.Location = New System.Drawing.Point(574, 152)
        Me.txTipe.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txTipe.MaxLength = 600
        Me.txTipe.Name = "txTipe"
        Me.txTipe.Size = New System.Drawing.Size(19, 26)
        Me.txTipe.TabIndex = 499
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(65, 14)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 20)
        Me.Label8.TabIndex = 441
        Me.Label8.Text = "NIP"
        '
        'btnUr
        '
        Me.btnUr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.btnUr.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUr.ImageIndex = 5
        Me.btnUr.ImageList = Me.ImageList1
        Me.btnUr.Location = New System.Drawing.Point(332, 6)
        Me.btnUr.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUr.Name = "btnUr"
        Me.btnUr.Size = New System.Drawing.Size(75, 35)
        Me.btnUr.TabIndex = 436
        Me.btnUr.Text = "Ca&ri"
        Me.btnUr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUr.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(49, 51)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 20)
        Me.Label5.TabIndex = 442
        Me.Label5.Text = "Nama"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(13, 88)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(87, 20)
        Me.Label9.TabIndex = 443
        Me.Label9.Text = "Pendidikan"
        '
        'txtKdUnor
        '
        Me.txtKdUnor.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtKdUnor.Enabled = False
        Me.txtKdUnor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtKdUnor.Location = New System.Drawing.Point(528, 152)
        Me.txtKdUnor.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtKdUnor.MaxLength = 600
        Me.txtKdUnor.Name = "txtKdUnor"
        Me.txtKdUnor.ReadOnly = True
        Me.txtKdUnor.Size = New System.Drawing.Size(19, 26)
        Me.txtKdUnor.TabIndex = 463
        '
        'txtUY
        '
        Me.txtUY.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtUY.Enabled = False
        Me.txtUY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtUY.Location = New System.Drawing.Point(505, 152)
        Me.txtUY.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtUY.MaxLength = 600
        Me.txtUY.Name = "txtUY"
        Me.txtUY.ReadOnly = True
        Me.txtUY.Size = New System.Drawing.Size(19, 26)
        Me.txtUY.TabIndex = 452
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(36, 125)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(64, 20)
        Me.Label21.TabIndex = 445
        Me.Label21.Text = "Unit/PD"
        '
        'txtU0
        '
        Me.txtU0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU0.Enabled = False
        Me.txtU0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtU0.Location = New System.Drawing.Point(480, 152)
        Me.txtU0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU0.MaxLength = 2
        Me.txtU0.Name = "txtU0"
        Me.txtU0.ReadOnly = True
        Me.txtU0.Size = New System.Drawing.Size(19, 26)
        Me.txtU0.TabIndex = 446
        '
        'txtU1
        '
        Me.txtU1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtU1.Location = New System.Drawing.Point(110, 10)
        Me.txtU1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU1.MaxLength = 600
        Me.txtU1.Name = "txtU1"
        Me.txtU1.ReadOnly = True
        Me.txtU1.Size = New System.Drawing.Size(214, 26)
        Me.txtU1.TabIndex = 447
        '
        'txtU2
        '
        Me.txtU2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU2.Enabled = False
        Me.txtU2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtU2.Location = New System.Drawing.Point(110, 47)
        Me.txtU2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU2.MaxLength = 600
        Me.txtU2.Name = "txtU2"
        Me.txtU2.ReadOnly = True
        Me.txtU2.Size = New System.Drawing.Size(377, 26)
        Me.txtU2.TabIndex = 448
        '
        'txtU3
        '
        Me.txtU3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU3.Enabled = False
        Me.txtU3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtU3.Location = New System.Drawing.Point(110, 84)
        Me.txtU3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU3.MaxLength = 600
        Me.txtU3.Name = "txtU3"
        Me.txtU3.ReadOnly = True
        Me.txtU3.Size = New System.Drawing.Size(423, 26)
        Me.txtU3.TabIndex = 449
        '
        'txStat
        '
        Me.txStat.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txStat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txStat.Location = New System.Drawing.Point(551, 152)
        Me.txStat.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txStat.MaxLength = 600
        Me.txStat.Name = "txStat"
        Me.txStat.Size = New System.Drawing.Size(19, 26)
        Me.txStat.TabIndex = 498
        '
        'pLeft
        '
        Me.pLeft.BackColor = System.Drawing.Color.DarkViolet
        Me.pLeft.Controls.Add(Me.pLeftTop)
        Me.pLeft.Controls.Add(Me.pAdmin)
        Me.pLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pLeft.Location = New System.Drawing.Point(0, 0)
        Me.pLeft.Name = "pLeft"
        Me.pLeft.Size = New System.Drawing.Size(619, 522)
        Me.pLeft.TabIndex = 0
        '
        'pLeftTop
        '
        Me.pLeftTop.Controls.Add(Me.pGrdUsul)
        Me.pLeftTop.Controls.Add(Me.pUsulTop)
        Me.pLeftTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pLeftTop.Location = New System.Drawing.Point(0, 0)
        Me.pLeftTop.Name = "pLeftTop"
        Me.pLeftTop.Size = New System.Drawing.Size(619, 363)
        Me.pLeftTop.TabIndex = 414
        '
        'pGrdUsul
        '
        Me.pGrdUsul.Controls.Add(Me.grdUsul)
        Me.pGrdUsul.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pGrdUsul.Location = New System.Drawing.Point(0, 190)
        Me.pGrdUsul.Name = "pGrdUsul"
        Me.pGrdUsul.Size = New System.Drawing.Size(619, 173)
        Me.pGrdUsul.TabIndex = 416
        '
        'grdUsul
        '
        Me.grdUsul.AllowUserToAddRows = False
        Me.grdUsul.AllowUserToDeleteRows = False
        Me.grdUsul.AllowUserToOrderColumns = True
        Me.grdUsul.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.grdUsul.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdUsul.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdUsul.EnableHeadersVisualStyles = False
        Me.grdUsul.Location = New System.Drawing.Point(0, 0)
        Me.grdUsul.Name = "grdUsul"
        Me.grdUsul.ReadOnly = True
        Me.grdUsul.RowTemplate.Height = 28
        Me.grdUsul.Size = New System.Drawing.Size(619, 173)
        Me.grdUsul.TabIndex = 0
        '
        'pUsulTop
        '
        Me.pUsulTop.Controls.Add(Me.BtnH)
        Me.pUsulTop.Controls.Add(Me.BtnS)
        Me.pUsulTop.Controls.Add(Me.BtnC)
        Me.pUsulTop.Controls.Add(Me.BtnU)
        Me.pUsulTop.Controls.Add(Me.cb1)
        Me.pUsulTop.Controls.Add(Me.txt0)
        Me.pUsulTop.Controls.Add(Me.Label11)
        Me.pUsulTop.Controls.Add(Me.statU)
        Me.pUsulTop.Controls.Add(Me.cb0)
        Me.pUsulTop.Controls.Add(Me.Label6)
        Me.pUsulTop.Controls.Add(Me.txPeriod)
        Me.pUsulTop.Controls.Add(Me.dt0)
        Me.pUsulTop.Controls.Add(Me.BtnT)
        Me.pUsulTop.Controls.Add(Me.Label7)
        Me.pUsulTop.Controls.Add(Me.BtnB)
        Me.pUsulTop.Controls.Add(Me.BtnK)
        Me.pUsulTop.Controls.Add(Me.txt2)
        Me.pUsulTop.Controls.Add(Me.lblJml)
        Me.pUsulTop.Controls.Add(Me.txt1)
        Me.pUsulTop.Controls.Add(Me.Label2)
        Me.pUsulTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pUsulTop.Location = New System.Drawing.Point(0, 0)
        Me.pUsulTop.Name = "pUsulTop"
        Me.pUsulTop.Size = New System.Drawing.Size(619, 190)
        Me.pUsulTop.TabIndex = 415
        '
        'BtnH
        '
        Me.BtnH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.BtnH.ForeColor = System.Drawing.Color.White
        Me.BtnH.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnH.ImageIndex = 4
        Me.BtnH.ImageList = Me.ImageList1
        Me.BtnH.Location = New System.Drawing.Point(496, 138)
        Me.BtnH.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnH.Name = "BtnH"
        Me.BtnH.Size = New System.Drawing.Size(109, 38)
        Me.BtnH.TabIndex = 398
        Me.BtnH.Text = "&Hapus"
        Me.BtnH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnH.UseVisualStyleBackColor = True
        '
        'BtnS
        '
        Me.BtnS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.BtnS.ForeColor = System.Drawing.Color.White
        Me.BtnS.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnS.ImageIndex = 2
        Me.BtnS.ImageList = Me.ImageList1
        Me.BtnS.Location = New System.Drawing.Point(251, 138)
        Me.BtnS.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnS.Name = "BtnS"
        Me.BtnS.Size = New System.Drawing.Size(109, 38)
        Me.BtnS.TabIndex = 396
        Me.BtnS.Text = "&Simpan"
        Me.BtnS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnS.UseVisualStyleBackColor = True
        '
        'BtnC
        '
        Me.BtnC.BackColor = System.Drawing.Color.Transparent
        Me.BtnC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.BtnC.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BtnC.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnC.ImageIndex = 6
        Me.BtnC.ImageList = Me.ImageList1
        Me.BtnC.Location = New System.Drawing.Point(372, 9)
        Me.BtnC.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnC.Name = "BtnC"
        Me.BtnC.Size = New System.Drawing.Size(109, 38)
        Me.BtnC.TabIndex = 403
        Me.BtnC.Text = "&Cetak"
        Me.BtnC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnC.UseVisualStyleBackColor = False
        '
        'BtnU
        '
        Me.BtnU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.BtnU.ForeColor = System.Drawing.Color.White
        Me.BtnU.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnU.ImageIndex = 1
        Me.BtnU.ImageList = Me.ImageList1
        Me.BtnU.Location = New System.Drawing.Point(130, 138)
        Me.BtnU.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnU.Name = "BtnU"
        Me.BtnU.Size = New System.Drawing.Size(109, 38)
        Me.BtnU.TabIndex = 395
        Me.BtnU.Text = "&Ubah"
        Me.BtnU.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnU.UseVisualStyleBackColor = True
        '
        'cb1
        '
        Me.cb1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cb1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.cb1.FormattingEnabled = True
        Me.cb1.Location = New System.Drawing.Point(94, 96)
        Me.cb1.Name = "cb1"
        Me.cb1.Size = New System.Drawing.Size(345, 28)
        Me.cb1.TabIndex = 412
        '
        'txt0
        '
        Me.txt0.Enabled = False
        Me.txt0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt0.Location = New System.Drawing.Point(502, 141)
        Me.txt0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt0.MaxLength = 2
        Me.txt0.Name = "txt0"
        Me.txt0.Size = New System.Drawing.Size(16, 28)
        Me.txt0.TabIndex = 399
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(12, 100)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(70, 20)
        Me.Label11.TabIndex = 411
        Me.Label11.Text = "Jenis KP"
        '
        'statU
        '
        Me.statU.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.statU.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statU.Location = New System.Drawing.Point(527, 141)
        Me.statU.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.statU.MaxLength = 600
        Me.statU.Name = "statU"
        Me.statU.ReadOnly = True
        Me.statU.Size = New System.Drawing.Size(15, 28)
        Me.statU.TabIndex = 400
        '
        'cb0
        '
        Me.cb0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cb0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.cb0.FormattingEnabled = True
        Me.cb0.Location = New System.Drawing.Point(94, 11)
        Me.cb0.Name = "cb0"
        Me.cb0.Size = New System.Drawing.Size(266, 28)
        Me.cb0.TabIndex = 409
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(13, 15)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 20)
        Me.Label6.TabIndex = 408
        Me.Label6.Text = "Periode"
        '
        'txPeriod
        '
        Me.txPeriod.Enabled = False
        Me.txPeriod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txPeriod.Location = New System.Drawing.Point(568, 145)
        Me.txPeriod.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txPeriod.MaxLength = 2
        Me.txPeriod.Name = "txPeriod"
        Me.txPeriod.Size = New System.Drawing.Size(16, 28)
        Me.txPeriod.TabIndex = 413
        '
        'dt0
        '
        Me.dt0.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.dt0.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt0.Location = New System.Drawing.Point(472, 56)
        Me.dt0.Name = "dt0"
        Me.dt0.Size = New System.Drawing.Size(133, 32)
        Me.dt0.TabIndex = 407
        '
        'BtnT
        '
        Me.BtnT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.BtnT.ForeColor = System.Drawing.Color.White
        Me.BtnT.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnT.ImageIndex = 0
        Me.BtnT.ImageList = Me.ImageList1
        Me.BtnT.Location = New System.Drawing.Point(7, 138)
        Me.BtnT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnT.Name = "BtnT"
        Me.BtnT.Size = New System.Drawing.Size(109, 38)
        Me.BtnT.TabIndex = 394
        Me.BtnT.Text = "&Tambah"
        Me.BtnT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnT.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(370, 60)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(66, 20)
        Me.Label7.TabIndex = 406
        Me.Label7.Text = "Tanggal"
        '
        'BtnB
        '
        Me.BtnB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.BtnB.ForeColor = System.Drawing.Color.White
        Me.BtnB.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnB.ImageIndex = 3
        Me.BtnB.ImageList = Me.ImageList1
        Me.BtnB.Location = New System.Drawing.Point(377, 138)
        Me.BtnB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnB.Name = "BtnB"
        Me.BtnB.Size = New System.Drawing.Size(109, 38)
        Me.BtnB.TabIndex = 397
        Me.BtnB.Text = "&Batal"
        Me.BtnB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnB.UseVisualStyleBackColor = True
        '
        'BtnK
        '
        Me.BtnK.BackColor = System.Drawing.Color.Transparent
        Me.BtnK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.BtnK.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BtnK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnK.ImageIndex = 7
        Me.BtnK.ImageList = Me.ImageList1
        Me.BtnK.Location = New System.Drawing.Point(494, 9)
        Me.BtnK.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnK.Name = "BtnK"
        Me.BtnK.Size = New System.Drawing.Size(109, 38)
        Me.BtnK.TabIndex = 402
        Me.BtnK.Text = "&Kirim"
        Me.BtnK.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnK.UseVisualStyleBackColor = False
        '
        'txt2
        '
        Me.txt2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2.Location = New System.Drawing.Point(550, 141)
        Me.txt2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt2.MaxLength = 600
        Me.txt2.Name = "txt2"
        Me.txt2.ReadOnly = True
        Me.txt2.Size = New System.Drawing.Size(19, 28)
        Me.txt2.TabIndex = 401
        '
        'lblJml
        '
        Me.lblJml.AutoSize = True
        Me.lblJml.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.lblJml.ForeColor = System.Drawing.Color.White
        Me.lblJml.Location = New System.Drawing.Point(461, 100)
        Me.lblJml.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblJml.Name = "lblJml"
        Me.lblJml.Size = New System.Drawing.Size(122, 20)
        Me.lblJml.TabIndex = 410
        Me.lblJml.Text = "Jumlah Usulan :"
        '
        'txt1
        '
        Me.txt1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txt1.Location = New System.Drawing.Point(94, 56)
        Me.txt1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt1.MaxLength = 600
        Me.txt1.Name = "txt1"
        Me.txt1.ReadOnly = True
        Me.txt1.Size = New System.Drawing.Size(266, 26)
        Me.txt1.TabIndex = 405
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(19, 60)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 20)
        Me.Label2.TabIndex = 404
        Me.Label2.Text = "Nomor"
        '
        'pAdmin
        '
        Me.pAdmin.BackColor = System.Drawing.Color.DarkViolet
        Me.pAdmin.Controls.Add(Me.lblAdmin)
        Me.pAdmin.Controls.Add(Me.btnDownload)
        Me.pAdmin.Controls.Add(Me.Label4)
        Me.pAdmin.Controls.Add(Me.txtFnam)
        Me.pAdmin.Controls.Add(Me.btnSimpeg)
        Me.pAdmin.Controls.Add(Me.btnSelesai)
        Me.pAdmin.Controls.Add(Me.Label1)
        Me.pAdmin.Controls.Add(Me.cbStat)
        Me.pAdmin.Controls.Add(Me.btnTolak)
        Me.pAdmin.Controls.Add(Me.sa7)
        Me.pAdmin.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pAdmin.Location = New System.Drawing.Point(0, 363)
        Me.pAdmin.Name = "pAdmin"
        Me.pAdmin.Size = New System.Drawing.Size(619, 159)
        Me.pAdmin.TabIndex = 472
        '
        'lblAdmin
        '
        Me.lblAdmin.AutoSize = True
        Me.lblAdmin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdmin.ForeColor = System.Drawing.Color.Violet
        Me.lblAdmin.Location = New System.Drawing.Point(3, 3)
        Me.lblAdmin.Name = "lblAdmin"
        Me.lblAdmin.Size = New System.Drawing.Size(110, 20)
        Me.lblAdmin.TabIndex = 307
        Me.lblAdmin.Text = "Verifikasi BKD"
        '
        'btnDownload
        '
        Me.btnDownload.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDownload.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnDownload.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnDownload.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDownload.ImageIndex = 8
        Me.btnDownload.Location = New System.Drawing.Point(390, 107)
        Me.btnDownload.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.Size = New System.Drawing.Size(215, 40)
        Me.btnDownload.TabIndex = 494
        Me.btnDownload.Text = "Download Berkas "
        Me.btnDownload.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDownload.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(4, 73)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 20)
        Me.Label4.TabIndex = 474
        Me.Label4.Text = "Alasan"
        '
        'txtFnam
        '
        Me.txtFnam.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtFnam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtFnam.Location = New System.Drawing.Point(319, 32)
        Me.txtFnam.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtFnam.MaxLength = 600
        Me.txtFnam.Name = "txtFnam"
        Me.txtFnam.Size = New System.Drawing.Size(286, 26)
        Me.txtFnam.TabIndex = 473
        '
        'btnSimpeg
        '
        Me.btnSimpeg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSimpeg.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnSimpeg.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnSimpeg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSimpeg.ImageIndex = 7
        Me.btnSimpeg.Location = New System.Drawing.Point(255, 107)
        Me.btnSimpeg.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnSimpeg.Name = "btnSimpeg"
        Me.btnSimpeg.Size = New System.Drawing.Size(109, 40)
        Me.btnSimpeg.TabIndex = 493
        Me.btnSimpeg.Text = "Simpeg"
        Me.btnSimpeg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSimpeg.UseVisualStyleBackColor = True
        '
        'btnSelesai
        '
        Me.btnSelesai.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelesai.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnSelesai.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnSelesai.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSelesai.ImageIndex = 2
        Me.btnSelesai.Location = New System.Drawing.Point(138, 107)
        Me.btnSelesai.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnSelesai.Name = "btnSelesai"
        Me.btnSelesai.Size = New System.Drawing.Size(109, 40)
        Me.btnSelesai.TabIndex = 492
        Me.btnSelesai.Text = "Selesai"
        Me.btnSelesai.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSelesai.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(12, 36)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 20)
        Me.Label1.TabIndex = 471
        Me.Label1.Text = "Filter"
        '
        'cbStat
        '
        Me.cbStat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbStat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.cbStat.FormattingEnabled = True
        Me.cbStat.Location = New System.Drawing.Point(70, 32)
        Me.cbStat.Name = "cbStat"
        Me.cbStat.Size = New System.Drawing.Size(241, 28)
        Me.cbStat.TabIndex = 470
        '
        'btnTolak
        '
        Me.btnTolak.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTolak.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnTolak.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnTolak.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTolak.ImageIndex = 4
        Me.btnTolak.Location = New System.Drawing.Point(20, 107)
        Me.btnTolak.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnTolak.Name = "btnTolak"
        Me.btnTolak.Size = New System.Drawing.Size(109, 40)
        Me.btnTolak.TabIndex = 491
        Me.btnTolak.Text = "Tolak"
        Me.btnTolak.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnTolak.UseVisualStyleBackColor = True
        '
        'sa7
        '
        Me.sa7.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.sa7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.sa7.Location = New System.Drawing.Point(70, 69)
        Me.sa7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sa7.MaxLength = 600
        Me.sa7.Name = "sa7"
        Me.sa7.Size = New System.Drawing.Size(535, 26)
        Me.sa7.TabIndex = 461
        '
        'frm25_KP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1818, 797)
        Me.Controls.Add(Me.pUtama)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm25_KP"
        Me.Text = "Layanan Kenaikan Pangkat"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pTop.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pUtama.ResumeLayout(False)
        Me.pRight.ResumeLayout(False)
        Me.pBot.ResumeLayout(False)
        CType(Me.grdDetil, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pMid.ResumeLayout(False)
        Me.pTopRight.ResumeLayout(False)
        Me.pTopRight.PerformLayout()
        Me.pCtrl.ResumeLayout(False)
        Me.pAtasan.ResumeLayout(False)
        Me.pAtasan.PerformLayout()
        Me.pLeft1.ResumeLayout(False)
        Me.pLeft1.PerformLayout()
        CType(Me.PicA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pUpload.ResumeLayout(False)
        Me.pUpload.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PicU, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBaru.ResumeLayout(False)
        Me.grpBaru.PerformLayout()
        Me.grpLama.ResumeLayout(False)
        Me.grpLama.PerformLayout()
        Me.pLeft.ResumeLayout(False)
        Me.pLeftTop.ResumeLayout(False)
        Me.pGrdUsul.ResumeLayout(False)
        CType(Me.grdUsul, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pUsulTop.ResumeLayout(False)
        Me.pUsulTop.PerformLayout()
        Me.pAdmin.ResumeLayout(False)
        Me.pAdmin.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
