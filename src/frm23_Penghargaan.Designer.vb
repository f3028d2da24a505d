Partial Class frm23_Penghargaan
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm23_Penghargaan))
        Me.pTop = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.pUtama = New System.Windows.Forms.Panel()
        Me.pRight = New System.Windows.Forms.Panel()
        Me.pBot = New System.Windows.Forms.Panel()
        Me.grdDetil = New System.Windows.Forms.DataGridView()
        Me.pMid = New System.Windows.Forms.Panel()
        Me.pTopRight = New System.Windows.Forms.Panel()
        Me.txtU5 = New System.Windows.Forms.TextBox()
        Me.txTipe = New System.Windows.Forms.TextBox()
        Me.btnTampil = New System.Windows.Forms.Button()
        Me.pCtrl = New System.Windows.Forms.Panel()
        Me.btnUu = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.btnUh = New System.Windows.Forms.Button()
        Me.btnUb = New System.Windows.Forms.Button()
        Me.btnUs = New System.Windows.Forms.Button()
        Me.btnUt = New System.Windows.Forms.Button()
        Me.pAdmin = New System.Windows.Forms.Panel()
        Me.btnDownload = New System.Windows.Forms.Button()
        Me.btnSimpeg = New System.Windows.Forms.Button()
        Me.dtNo = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnSelesai = New System.Windows.Forms.Button()
        Me.btnTolak = New System.Windows.Forms.Button()
        Me.txNo = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtFnam = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbStat = New System.Windows.Forms.ComboBox()
        Me.sa7 = New System.Windows.Forms.TextBox()
        Me.cbH = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblJnsHarga = New System.Windows.Forms.Label()
        Me.grpKartu = New System.Windows.Forms.GroupBox()
        Me.Prev6 = New System.Windows.Forms.Button()
        Me.Prev5 = New System.Windows.Forms.Button()
        Me.Prev4 = New System.Windows.Forms.Button()
        Me.Prev3 = New System.Windows.Forms.Button()
        Me.Prev2 = New System.Windows.Forms.Button()
        Me.Prev1 = New System.Windows.Forms.Button()
        Me.Prev0 = New System.Windows.Forms.Button()
        Me.Up6 = New System.Windows.Forms.Button()
        Me.Bro6 = New System.Windows.Forms.Button()
        Me.Up5 = New System.Windows.Forms.Button()
        Me.Bro5 = New System.Windows.Forms.Button()
        Me.Up4 = New System.Windows.Forms.Button()
        Me.Bro4 = New System.Windows.Forms.Button()
        Me.Up3 = New System.Windows.Forms.Button()
        Me.Bro3 = New System.Windows.Forms.Button()
        Me.Up2 = New System.Windows.Forms.Button()
        Me.Bro2 = New System.Windows.Forms.Button()
        Me.Up1 = New System.Windows.Forms.Button()
        Me.Bro1 = New System.Windows.Forms.Button()
        Me.Chk6 = New System.Windows.Forms.CheckBox()
        Me.Chk5 = New System.Windows.Forms.CheckBox()
        Me.Chk4 = New System.Windows.Forms.CheckBox()
        Me.Chk3 = New System.Windows.Forms.CheckBox()
        Me.Up0 = New System.Windows.Forms.Button()
        Me.Chk2 = New System.Windows.Forms.CheckBox()
        Me.Chk1 = New System.Windows.Forms.CheckBox()
        Me.Chk0 = New System.Windows.Forms.CheckBox()
        Me.Bro0 = New System.Windows.Forms.Button()
        Me.btnUr = New System.Windows.Forms.Button()
        Me.lblJenis = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtU7 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtU4 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtU0 = New System.Windows.Forms.TextBox()
        Me.sa6 = New System.Windows.Forms.TextBox()
        Me.txtU1 = New System.Windows.Forms.TextBox()
        Me.sa5 = New System.Windows.Forms.TextBox()
        Me.txtU2 = New System.Windows.Forms.TextBox()
        Me.sa4 = New System.Windows.Forms.TextBox()
        Me.txtU3 = New System.Windows.Forms.TextBox()
        Me.sa3 = New System.Windows.Forms.TextBox()
        Me.txtU6 = New System.Windows.Forms.TextBox()
        Me.lblFile = New System.Windows.Forms.Label()
        Me.sa2 = New System.Windows.Forms.TextBox()
        Me.sa0 = New System.Windows.Forms.TextBox()
        Me.sa1 = New System.Windows.Forms.TextBox()
        Me.txStat = New System.Windows.Forms.TextBox()
        Me.pLeft = New System.Windows.Forms.Panel()
        Me.cb0 = New System.Windows.Forms.ComboBox()
        Me.BtnT = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dt0 = New System.Windows.Forms.DateTimePicker()
        Me.BtnU = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblJml = New System.Windows.Forms.Label()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.grdUsul = New System.Windows.Forms.DataGridView()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BtnK = New System.Windows.Forms.Button()
        Me.BtnS = New System.Windows.Forms.Button()
        Me.BtnC = New System.Windows.Forms.Button()
        Me.BtnH = New System.Windows.Forms.Button()
        Me.txt0 = New System.Windows.Forms.TextBox()
        Me.statU = New System.Windows.Forms.TextBox()
        Me.BtnB = New System.Windows.Forms.Button()
        Me.txt2 = New System.Windows.Forms.TextBox()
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
        Me.pAdmin.SuspendLayout()
        Me.grpKartu.SuspendLayout()
        Me.pLeft.SuspendLayout()
        CType(Me.grdUsul, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.AliceBlue
        Me.pTop.Controls.Add(Me.PictureBox1)
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(1909, 96)
        Me.pTop.TabIndex = 228
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.head
        Me.PictureBox1.Location = New System.Drawing.Point(96, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1103, 85)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 434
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
        Me.pUtama.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pUtama.Location = New System.Drawing.Point(0, 96)
        Me.pUtama.Name = "pUtama"
        Me.pUtama.Size = New System.Drawing.Size(1909, 722)
        Me.pUtama.TabIndex = 229
        '
        'pRight
        '
        Me.pRight.Controls.Add(Me.pBot)
        Me.pRight.Controls.Add(Me.pMid)
        Me.pRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pRight.Location = New System.Drawing.Point(0, 0)
        Me.pRight.Name = "pRight"
        Me.pRight.Size = New System.Drawing.Size(1909, 722)
        Me.pRight.TabIndex = 1
        '
        'pBot
        '
        Me.pBot.Controls.Add(Me.grdDetil)
        Me.pBot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pBot.Location = New System.Drawing.Point(0, 516)
        Me.pBot.Name = "pBot"
        Me.pBot.Size = New System.Drawing.Size(1909, 206)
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
        Me.grdDetil.Location = New System.Drawing.Point(21, 47)
        Me.grdDetil.Name = "grdDetil"
        Me.grdDetil.ReadOnly = True
        Me.grdDetil.RowTemplate.Height = 28
        Me.grdDetil.Size = New System.Drawing.Size(929, 123)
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
        Me.pMid.Size = New System.Drawing.Size(1909, 516)
        Me.pMid.TabIndex = 1
        '
        'pTopRight
        '
        Me.pTopRight.Controls.Add(Me.txtU5)
        Me.pTopRight.Controls.Add(Me.txTipe)
        Me.pTopRight.Controls.Add(Me.btnTampil)
        Me.pTopRight.Controls.Add(Me.pCtrl)
        Me.pTopRight.Controls.Add(Me.pAdmin)
        Me.pTopRight.Controls.Add(Me.cbH)
        Me.pTopRight.Controls.Add(Me.Label8)
        Me.pTopRight.Controls.Add(Me.lblJnsHarga)
        Me.pTopRight.Controls.Add(Me.grpKartu)
        Me.pTopRight.Controls.Add(Me.btnUr)
        Me.pTopRight.Controls.Add(Me.lblJenis)
        Me.pTopRight.Controls.Add(Me.Label5)
        Me.pTopRight.Controls.Add(Me.Label9)
        Me.pTopRight.Controls.Add(Me.txtU7)
        Me.pTopRight.Controls.Add(Me.Label10)
        Me.pTopRight.Controls.Add(Me.txtU4)
        Me.pTopRight.Controls.Add(Me.Label21)
        Me.pTopRight.Controls.Add(Me.txtU0)
        Me.pTopRight.Controls.Add(Me.sa6)
        Me.pTopRight.Controls.Add(Me.txtU1)
        Me.pTopRight.Controls.Add(Me.sa5)
        Me.pTopRight.Controls.Add(Me.txtU2)
        Me.pTopRight.Controls.Add(Me.sa4)
        Me.pTopRight.Controls.Add(Me.txtU3)
        Me.pTopRight.Controls.Add(Me.sa3)
        Me.pTopRight.Controls.Add(Me.txtU6)
        Me.pTopRight.Controls.Add(Me.lblFile)
        Me.pTopRight.Controls.Add(Me.sa2)
        Me.pTopRight.Controls.Add(Me.sa0)
        Me.pTopRight.Controls.Add(Me.sa1)
        Me.pTopRight.Controls.Add(Me.txStat)
        Me.pTopRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pTopRight.Location = New System.Drawing.Point(677, 0)
        Me.pTopRight.Name = "pTopRight"
        Me.pTopRight.Size = New System.Drawing.Size(1232, 516)
        Me.pTopRight.TabIndex = 470
        '
        'txtU5
        '
        Me.txtU5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU5.Enabled = False
        Me.txtU5.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtU5.Location = New System.Drawing.Point(110, 128)
        Me.txtU5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU5.MaxLength = 600
        Me.txtU5.Multiline = True
        Me.txtU5.Name = "txtU5"
        Me.txtU5.ReadOnly = True
        Me.txtU5.Size = New System.Drawing.Size(494, 73)
        Me.txtU5.TabIndex = 450
        '
        'txTipe
        '
        Me.txTipe.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txTipe.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txTipe.Location = New System.Drawing.Point(564, 149)
        Me.txTipe.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txTipe.MaxLength = 600
        Me.txTipe.Name = "txTipe"
        Me.txTipe.Size = New System.Drawing.Size(20, 31)
        Me.txTipe.TabIndex = 499
        '
        'btnTampil
        '
        Me.btnTampil.BackColor = System.Drawing.Color.LightSteelBlue
        Me.btnTampil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTampil.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnTampil.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTampil.Location = New System.Drawing.Point(449, 207)
        Me.btnTampil.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnTampil.Name = "btnTampil"
        Me.btnTampil.Size = New System.Drawing.Size(153, 38)
        Me.btnTampil.TabIndex = 475
        Me.btnTampil.Text = "Tampilkan Semua"
        Me.btnTampil.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnTampil.UseVisualStyleBackColor = False
        '
        'pCtrl
        '
        Me.pCtrl.Controls.Add(Me.btnUu)
        Me.pCtrl.Controls.Add(Me.btnUh)
        Me.pCtrl.Controls.Add(Me.btnUb)
        Me.pCtrl.Controls.Add(Me.btnUs)
        Me.pCtrl.Controls.Add(Me.btnUt)
        Me.pCtrl.Location = New System.Drawing.Point(15, 294)
        Me.pCtrl.Name = "pCtrl"
        Me.pCtrl.Size = New System.Drawing.Size(585, 57)
        Me.pCtrl.TabIndex = 473
        '
        'btnUu
        '
        Me.btnUu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUu.ImageIndex = 1
        Me.btnUu.ImageList = Me.ImageList1
        Me.btnUu.Location = New System.Drawing.Point(133, 11)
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
        Me.ImageList1.Images.SetKeyName(8, "BlueDownArrowTua.png")
        '
        'btnUh
        '
        Me.btnUh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUh.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUh.ImageIndex = 4
        Me.btnUh.ImageList = Me.ImageList1
        Me.btnUh.Location = New System.Drawing.Point(469, 11)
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
        Me.btnUb.Location = New System.Drawing.Point(358, 11)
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
        Me.btnUs.Location = New System.Drawing.Point(246, 11)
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
        Me.btnUt.Location = New System.Drawing.Point(20, 11)
        Me.btnUt.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUt.Name = "btnUt"
        Me.btnUt.Size = New System.Drawing.Size(100, 35)
        Me.btnUt.TabIndex = 435
        Me.btnUt.Text = "&Tambah"
        Me.btnUt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUt.UseVisualStyleBackColor = True
        '
        'pAdmin
        '
        Me.pAdmin.BackColor = System.Drawing.Color.SteelBlue
        Me.pAdmin.Controls.Add(Me.btnDownload)
        Me.pAdmin.Controls.Add(Me.btnSimpeg)
        Me.pAdmin.Controls.Add(Me.dtNo)
        Me.pAdmin.Controls.Add(Me.Label3)
        Me.pAdmin.Controls.Add(Me.btnSelesai)
        Me.pAdmin.Controls.Add(Me.btnTolak)
        Me.pAdmin.Controls.Add(Me.txNo)
        Me.pAdmin.Controls.Add(Me.Label4)
        Me.pAdmin.Controls.Add(Me.txtFnam)
        Me.pAdmin.Controls.Add(Me.Label14)
        Me.pAdmin.Controls.Add(Me.Label1)
        Me.pAdmin.Controls.Add(Me.cbStat)
        Me.pAdmin.Controls.Add(Me.sa7)
        Me.pAdmin.Enabled = False
        Me.pAdmin.Location = New System.Drawing.Point(12, 393)
        Me.pAdmin.Name = "pAdmin"
        Me.pAdmin.Size = New System.Drawing.Size(1111, 114)
        Me.pAdmin.TabIndex = 472
        '
        'btnDownload
        '
        Me.btnDownload.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDownload.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnDownload.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnDownload.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDownload.ImageIndex = 8
        Me.btnDownload.ImageList = Me.ImageList1
        Me.btnDownload.Location = New System.Drawing.Point(914, 6)
        Me.btnDownload.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.Size = New System.Drawing.Size(184, 40)
        Me.btnDownload.TabIndex = 494
        Me.btnDownload.Text = "Download Berkas "
        Me.btnDownload.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDownload.UseVisualStyleBackColor = True
        '
        'btnSimpeg
        '
        Me.btnSimpeg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSimpeg.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnSimpeg.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnSimpeg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSimpeg.ImageIndex = 7
        Me.btnSimpeg.ImageList = Me.ImageList1
        Me.btnSimpeg.Location = New System.Drawing.Point(995, 58)
        Me.btnSimpeg.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnSimpeg.Name = "btnSimpeg"
        Me.btnSimpeg.Size = New System.Drawing.Size(103, 40)
        Me.btnSimpeg.TabIndex = 493
        Me.btnSimpeg.Text = "Simpeg"
        Me.btnSimpeg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSimpeg.UseVisualStyleBackColor = True
        '
        'dtNo
        '
        Me.dtNo.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtNo.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtNo.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.dtNo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtNo.Location = New System.Drawing.Point(751, 62)
        Me.dtNo.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtNo.Name = "dtNo"
        Me.dtNo.Size = New System.Drawing.Size(123, 32)
        Me.dtNo.TabIndex = 497
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(440, 66)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 24)
        Me.Label3.TabIndex = 496
        Me.Label3.Text = "No, tgl."
        '
        'btnSelesai
        '
        Me.btnSelesai.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelesai.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnSelesai.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnSelesai.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSelesai.ImageIndex = 2
        Me.btnSelesai.ImageList = Me.ImageList1
        Me.btnSelesai.Location = New System.Drawing.Point(885, 58)
        Me.btnSelesai.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnSelesai.Name = "btnSelesai"
        Me.btnSelesai.Size = New System.Drawing.Size(103, 40)
        Me.btnSelesai.TabIndex = 492
        Me.btnSelesai.Text = "Selesai"
        Me.btnSelesai.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSelesai.UseVisualStyleBackColor = True
        '
        'btnTolak
        '
        Me.btnTolak.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTolak.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnTolak.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnTolak.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTolak.ImageIndex = 4
        Me.btnTolak.ImageList = Me.ImageList1
        Me.btnTolak.Location = New System.Drawing.Point(345, 58)
        Me.btnTolak.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnTolak.Name = "btnTolak"
        Me.btnTolak.Size = New System.Drawing.Size(79, 40)
        Me.btnTolak.TabIndex = 491
        Me.btnTolak.Text = "Tolak"
        Me.btnTolak.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnTolak.UseVisualStyleBackColor = True
        '
        'txNo
        '
        Me.txNo.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txNo.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txNo.Location = New System.Drawing.Point(511, 63)
        Me.txNo.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txNo.MaxLength = 600
        Me.txNo.Name = "txNo"
        Me.txNo.Size = New System.Drawing.Size(226, 31)
        Me.txNo.TabIndex = 495
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(354, 16)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 24)
        Me.Label4.TabIndex = 474
        Me.Label4.Text = "Alasan"
        '
        'txtFnam
        '
        Me.txtFnam.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtFnam.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtFnam.Location = New System.Drawing.Point(73, 62)
        Me.txtFnam.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtFnam.MaxLength = 600
        Me.txtFnam.Name = "txtFnam"
        Me.txtFnam.Size = New System.Drawing.Size(264, 32)
        Me.txtFnam.TabIndex = 473
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(11, 66)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(59, 24)
        Me.Label14.TabIndex = 472
        Me.Label14.Text = "Nama"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 24)
        Me.Label1.TabIndex = 471
        Me.Label1.Text = "Status"
        '
        'cbStat
        '
        Me.cbStat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbStat.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.cbStat.FormattingEnabled = True
        Me.cbStat.Location = New System.Drawing.Point(73, 12)
        Me.cbStat.Name = "cbStat"
        Me.cbStat.Size = New System.Drawing.Size(264, 32)
        Me.cbStat.TabIndex = 470
        '
        'sa7
        '
        Me.sa7.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.sa7.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.sa7.Location = New System.Drawing.Point(421, 13)
        Me.sa7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sa7.MaxLength = 600
        Me.sa7.Name = "sa7"
        Me.sa7.Size = New System.Drawing.Size(481, 31)
        Me.sa7.TabIndex = 461
        '
        'cbH
        '
        Me.cbH.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.cbH.FormattingEnabled = True
        Me.cbH.Location = New System.Drawing.Point(179, 249)
        Me.cbH.Name = "cbH"
        Me.cbH.Size = New System.Drawing.Size(425, 32)
        Me.cbH.TabIndex = 435
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label8.Location = New System.Drawing.Point(63, 16)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 24)
        Me.Label8.TabIndex = 441
        Me.Label8.Text = "NIP"
        '
        'lblJnsHarga
        '
        Me.lblJnsHarga.AutoSize = True
        Me.lblJnsHarga.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.lblJnsHarga.Location = New System.Drawing.Point(10, 254)
        Me.lblJnsHarga.Name = "lblJnsHarga"
        Me.lblJnsHarga.Size = New System.Drawing.Size(163, 24)
        Me.lblJnsHarga.TabIndex = 8
        Me.lblJnsHarga.Text = "Jenis Penghargaan"
        '
        'grpKartu
        '
        Me.grpKartu.Controls.Add(Me.Prev6)
        Me.grpKartu.Controls.Add(Me.Prev5)
        Me.grpKartu.Controls.Add(Me.Prev4)
        Me.grpKartu.Controls.Add(Me.Prev3)
        Me.grpKartu.Controls.Add(Me.Prev2)
        Me.grpKartu.Controls.Add(Me.Prev1)
        Me.grpKartu.Controls.Add(Me.Prev0)
        Me.grpKartu.Controls.Add(Me.Up6)
        Me.grpKartu.Controls.Add(Me.Bro6)
        Me.grpKartu.Controls.Add(Me.Up5)
        Me.grpKartu.Controls.Add(Me.Bro5)
        Me.grpKartu.Controls.Add(Me.Up4)
        Me.grpKartu.Controls.Add(Me.Bro4)
        Me.grpKartu.Controls.Add(Me.Up3)
        Me.grpKartu.Controls.Add(Me.Bro3)
        Me.grpKartu.Controls.Add(Me.Up2)
        Me.grpKartu.Controls.Add(Me.Bro2)
        Me.grpKartu.Controls.Add(Me.Up1)
        Me.grpKartu.Controls.Add(Me.Bro1)
        Me.grpKartu.Controls.Add(Me.Chk6)
        Me.grpKartu.Controls.Add(Me.Chk5)
        Me.grpKartu.Controls.Add(Me.Chk4)
        Me.grpKartu.Controls.Add(Me.Chk3)
        Me.grpKartu.Controls.Add(Me.Up0)
        Me.grpKartu.Controls.Add(Me.Chk2)
        Me.grpKartu.Controls.Add(Me.Chk1)
        Me.grpKartu.Controls.Add(Me.Chk0)
        Me.grpKartu.Controls.Add(Me.Bro0)
        Me.grpKartu.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.grpKartu.Location = New System.Drawing.Point(613, 12)
        Me.grpKartu.Name = "grpKartu"
        Me.grpKartu.Size = New System.Drawing.Size(510, 375)
        Me.grpKartu.TabIndex = 464
        Me.grpKartu.TabStop = False
        Me.grpKartu.Text = "Syarat dan Kelengkapan Berkas"
        '
        'Prev6
        '
        Me.Prev6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Prev6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Prev6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Prev6.Location = New System.Drawing.Point(411, 318)
        Me.Prev6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Prev6.Name = "Prev6"
        Me.Prev6.Size = New System.Drawing.Size(87, 40)
        Me.Prev6.TabIndex = 490
        Me.Prev6.Text = "Preview"
        Me.Prev6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Prev6.UseVisualStyleBackColor = True
        '
        'Prev5
        '
        Me.Prev5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Prev5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Prev5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Prev5.Location = New System.Drawing.Point(411, 270)
        Me.Prev5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Prev5.Name = "Prev5"
        Me.Prev5.Size = New System.Drawing.Size(87, 40)
        Me.Prev5.TabIndex = 489
        Me.Prev5.Text = "Preview"
        Me.Prev5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Prev5.UseVisualStyleBackColor = True
        '
        'Prev4
        '
        Me.Prev4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Prev4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Prev4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Prev4.Location = New System.Drawing.Point(411, 223)
        Me.Prev4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Prev4.Name = "Prev4"
        Me.Prev4.Size = New System.Drawing.Size(87, 40)
        Me.Prev4.TabIndex = 488
        Me.Prev4.Text = "Preview"
        Me.Prev4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Prev4.UseVisualStyleBackColor = True
        '
        'Prev3
        '
        Me.Prev3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Prev3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Prev3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Prev3.Location = New System.Drawing.Point(411, 174)
        Me.Prev3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Prev3.Name = "Prev3"
        Me.Prev3.Size = New System.Drawing.Size(87, 40)
        Me.Prev3.TabIndex = 487
        Me.Prev3.Text = "Preview"
        Me.Prev3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Prev3.UseVisualStyleBackColor = True
        '
        'Prev2
        '
        Me.Prev2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Prev2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Prev2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Prev2.Location = New System.Drawing.Point(411, 125)
        Me.Prev2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Prev2.Name = "Prev2"
        Me.Prev2.Size = New System.Drawing.Size(87, 40)
        Me.Prev2.TabIndex = 486
        Me.Prev2.Text = "Preview"
        Me.Prev2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Prev2.UseVisualStyleBackColor = True
        '
        'Prev1
        '
        Me.Prev1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Prev1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Prev1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Prev1.Location = New System.Drawing.Point(411, 78)
        Me.Prev1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Prev1.Name = "Prev1"
        Me.Prev1.Size = New System.Drawing.Size(87, 40)
        Me.Prev1.TabIndex = 485
        Me.Prev1.Text = "Preview"
        Me.Prev1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Prev1.UseVisualStyleBackColor = True
        '
        'Prev0
        '
        Me.Prev0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Prev0.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Prev0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Prev0.Location = New System.Drawing.Point(411, 32)
        Me.Prev0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Prev0.Name = "Prev0"
        Me.Prev0.Size = New System.Drawing.Size(87, 40)
        Me.Prev0.TabIndex = 484
        Me.Prev0.Text = "Preview"
        Me.Prev0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Prev0.UseVisualStyleBackColor = True
        '
        'Up6
        '
        Me.Up6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Up6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Up6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Up6.Location = New System.Drawing.Point(313, 318)
        Me.Up6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Up6.Name = "Up6"
        Me.Up6.Size = New System.Drawing.Size(87, 40)
        Me.Up6.TabIndex = 480
        Me.Up6.Text = "&Upload"
        Me.Up6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Up6.UseVisualStyleBackColor = True
        '
        'Bro6
        '
        Me.Bro6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bro6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bro6.Location = New System.Drawing.Point(214, 318)
        Me.Bro6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Bro6.Name = "Bro6"
        Me.Bro6.Size = New System.Drawing.Size(87, 40)
        Me.Bro6.TabIndex = 481
        Me.Bro6.Text = "&Browse"
        Me.Bro6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bro6.UseVisualStyleBackColor = True
        '
        'Up5
        '
        Me.Up5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Up5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Up5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Up5.Location = New System.Drawing.Point(313, 270)
        Me.Up5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Up5.Name = "Up5"
        Me.Up5.Size = New System.Drawing.Size(87, 40)
        Me.Up5.TabIndex = 478
        Me.Up5.Text = "&Upload"
        Me.Up5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Up5.UseVisualStyleBackColor = True
        '
        'Bro5
        '
        Me.Bro5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bro5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bro5.Location = New System.Drawing.Point(214, 270)
        Me.Bro5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Bro5.Name = "Bro5"
        Me.Bro5.Size = New System.Drawing.Size(87, 40)
        Me.Bro5.TabIndex = 479
        Me.Bro5.Text = "&Browse"
        Me.Bro5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bro5.UseVisualStyleBackColor = True
        '
        'Up4
        '
        Me.Up4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Up4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Up4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Up4.Location = New System.Drawing.Point(313, 223)
        Me.Up4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Up4.Name = "Up4"
        Me.Up4.Size = New System.Drawing.Size(87, 40)
        Me.Up4.TabIndex = 476
        Me.Up4.Text = "&Upload"
        Me.Up4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Up4.UseVisualStyleBackColor = True
        '
        'Bro4
        '
        Me.Bro4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bro4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bro4.Location = New System.Drawing.Point(214, 223)
        Me.Bro4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Bro4.Name = "Bro4"
        Me.Bro4.Size = New System.Drawing.Size(87, 40)
        Me.Bro4.TabIndex = 477
        Me.Bro4.Text = "&Browse"
        Me.Bro4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bro4.UseVisualStyleBackColor = True
        '
        'Up3
        '
        Me.Up3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Up3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Up3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Up3.Location = New System.Drawing.Point(313, 174)
        Me.Up3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Up3.Name = "Up3"
        Me.Up3.Size = New System.Drawing.Size(87, 40)
        Me.Up3.TabIndex = 474
        Me.Up3.Text = "&Upload"
        Me.Up3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Up3.UseVisualStyleBackColor = True
        '
        'Bro3
        '
        Me.Bro3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bro3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bro3.Location = New System.Drawing.Point(214, 174)
        Me.Bro3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Bro3.Name = "Bro3"
        Me.Bro3.Size = New System.Drawing.Size(87, 40)
        Me.Bro3.TabIndex = 475
        Me.Bro3.Text = "&Browse"
        Me.Bro3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bro3.UseVisualStyleBackColor = True
        '
        'Up2
        '
        Me.Up2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Up2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Up2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Up2.Location = New System.Drawing.Point(313, 125)
        Me.Up2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Up2.Name = "Up2"
        Me.Up2.Size = New System.Drawing.Size(87, 40)
        Me.Up2.TabIndex = 472
        Me.Up2.Text = "&Upload"
        Me.Up2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Up2.UseVisualStyleBackColor = True
        '
        'Bro2
        '
        Me.Bro2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bro2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bro2.Location = New System.Drawing.Point(214, 125)
        Me.Bro2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Bro2.Name = "Bro2"
        Me.Bro2.Size = New System.Drawing.Size(87, 40)
        Me.Bro2.TabIndex = 473
        Me.Bro2.Text = "&Browse"
        Me.Bro2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bro2.UseVisualStyleBackColor = True
        '
        'Up1
        '
        Me.Up1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Up1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Up1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Up1.Location = New System.Drawing.Point(313, 78)
        Me.Up1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Up1.Name = "Up1"
        Me.Up1.Size = New System.Drawing.Size(87, 40)
        Me.Up1.TabIndex = 470
        Me.Up1.Text = "&Upload"
        Me.Up1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Up1.UseVisualStyleBackColor = True
        '
        'Bro1
        '
        Me.Bro1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bro1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bro1.Location = New System.Drawing.Point(214, 78)
        Me.Bro1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Bro1.Name = "Bro1"
        Me.Bro1.Size = New System.Drawing.Size(87, 40)
        Me.Bro1.TabIndex = 471
        Me.Bro1.Text = "&Browse"
        Me.Bro1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bro1.UseVisualStyleBackColor = True
        '
        'Chk6
        '
        Me.Chk6.AutoSize = True
        Me.Chk6.Enabled = False
        Me.Chk6.Location = New System.Drawing.Point(18, 322)
        Me.Chk6.Name = "Chk6"
        Me.Chk6.Size = New System.Drawing.Size(124, 29)
        Me.Chk6.TabIndex = 6
        Me.Chk6.Text = "CheckBox1"
        Me.Chk6.UseVisualStyleBackColor = True
        '
        'Chk5
        '
        Me.Chk5.AutoSize = True
        Me.Chk5.Enabled = False
        Me.Chk5.Location = New System.Drawing.Point(18, 274)
        Me.Chk5.Name = "Chk5"
        Me.Chk5.Size = New System.Drawing.Size(124, 29)
        Me.Chk5.TabIndex = 5
        Me.Chk5.Text = "CheckBox1"
        Me.Chk5.UseVisualStyleBackColor = True
        '
        'Chk4
        '
        Me.Chk4.AutoSize = True
        Me.Chk4.Enabled = False
        Me.Chk4.Location = New System.Drawing.Point(18, 227)
        Me.Chk4.Name = "Chk4"
        Me.Chk4.Size = New System.Drawing.Size(124, 29)
        Me.Chk4.TabIndex = 4
        Me.Chk4.Text = "CheckBox1"
        Me.Chk4.UseVisualStyleBackColor = True
        '
        'Chk3
        '
        Me.Chk3.AutoSize = True
        Me.Chk3.Enabled = False
        Me.Chk3.Location = New System.Drawing.Point(18, 178)
        Me.Chk3.Name = "Chk3"
        Me.Chk3.Size = New System.Drawing.Size(124, 29)
        Me.Chk3.TabIndex = 3
        Me.Chk3.Text = "CheckBox1"
        Me.Chk3.UseVisualStyleBackColor = True
        '
        'Up0
        '
        Me.Up0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Up0.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Up0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Up0.Location = New System.Drawing.Point(313, 32)
        Me.Up0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Up0.Name = "Up0"
        Me.Up0.Size = New System.Drawing.Size(87, 40)
        Me.Up0.TabIndex = 436
        Me.Up0.Text = "&Upload"
        Me.Up0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Up0.UseVisualStyleBackColor = True
        '
        'Chk2
        '
        Me.Chk2.AutoSize = True
        Me.Chk2.Enabled = False
        Me.Chk2.Location = New System.Drawing.Point(18, 129)
        Me.Chk2.Name = "Chk2"
        Me.Chk2.Size = New System.Drawing.Size(124, 29)
        Me.Chk2.TabIndex = 2
        Me.Chk2.Text = "CheckBox1"
        Me.Chk2.UseVisualStyleBackColor = True
        '
        'Chk1
        '
        Me.Chk1.AutoSize = True
        Me.Chk1.Enabled = False
        Me.Chk1.Location = New System.Drawing.Point(18, 82)
        Me.Chk1.Name = "Chk1"
        Me.Chk1.Size = New System.Drawing.Size(124, 29)
        Me.Chk1.TabIndex = 1
        Me.Chk1.Text = "CheckBox1"
        Me.Chk1.UseVisualStyleBackColor = True
        '
        'Chk0
        '
        Me.Chk0.AutoSize = True
        Me.Chk0.Enabled = False
        Me.Chk0.Location = New System.Drawing.Point(17, 36)
        Me.Chk0.Name = "Chk0"
        Me.Chk0.Size = New System.Drawing.Size(124, 29)
        Me.Chk0.TabIndex = 0
        Me.Chk0.Text = "CheckBox1"
        Me.Chk0.UseVisualStyleBackColor = True
        '
        'Bro0
        '
        Me.Bro0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bro0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bro0.Location = New System.Drawing.Point(214, 32)
        Me.Bro0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Bro0.Name = "Bro0"
        Me.Bro0.Size = New System.Drawing.Size(87, 40)
        Me.Bro0.TabIndex = 467
        Me.Bro0.Text = "&Browse"
        Me.Bro0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bro0.UseVisualStyleBackColor = True
        '
        'btnUr
        '
        Me.btnUr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUr.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnUr.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUr.ImageIndex = 5
        Me.btnUr.ImageList = Me.ImageList1
        Me.btnUr.Location = New System.Drawing.Point(332, 10)
        Me.btnUr.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUr.Name = "btnUr"
        Me.btnUr.Size = New System.Drawing.Size(84, 35)
        Me.btnUr.TabIndex = 436
        Me.btnUr.Text = "Ca&ri"
        Me.btnUr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUr.UseVisualStyleBackColor = True
        '
        'lblJenis
        '
        Me.lblJenis.AutoSize = True
        Me.lblJenis.Location = New System.Drawing.Point(450, 15)
        Me.lblJenis.Name = "lblJenis"
        Me.lblJenis.Size = New System.Drawing.Size(142, 20)
        Me.lblJenis.TabIndex = 465
        Me.lblJenis.Text = "Usul Satyalancana"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label5.Location = New System.Drawing.Point(42, 53)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 24)
        Me.Label5.TabIndex = 442
        Me.Label5.Text = "Nama"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label9.Location = New System.Drawing.Point(26, 89)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 24)
        Me.Label9.TabIndex = 443
        Me.Label9.Text = "Jabatan"
        '
        'txtU7
        '
        Me.txtU7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU7.Enabled = False
        Me.txtU7.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtU7.Location = New System.Drawing.Point(498, 140)
        Me.txtU7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU7.MaxLength = 600
        Me.txtU7.Name = "txtU7"
        Me.txtU7.ReadOnly = True
        Me.txtU7.Size = New System.Drawing.Size(24, 32)
        Me.txtU7.TabIndex = 463
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label10.Location = New System.Drawing.Point(10, 212)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(91, 24)
        Me.Label10.TabIndex = 444
        Me.Label10.Text = "Golongan"
        '
        'txtU4
        '
        Me.txtU4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU4.Enabled = False
        Me.txtU4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtU4.Location = New System.Drawing.Point(124, 149)
        Me.txtU4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU4.MaxLength = 600
        Me.txtU4.Name = "txtU4"
        Me.txtU4.ReadOnly = True
        Me.txtU4.Size = New System.Drawing.Size(54, 31)
        Me.txtU4.TabIndex = 452
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label21.Location = New System.Drawing.Point(8, 130)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(93, 24)
        Me.Label21.TabIndex = 445
        Me.Label21.Text = "Unit Kerja"
        '
        'txtU0
        '
        Me.txtU0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU0.Enabled = False
        Me.txtU0.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtU0.Location = New System.Drawing.Point(129, 162)
        Me.txtU0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU0.MaxLength = 2
        Me.txtU0.Name = "txtU0"
        Me.txtU0.ReadOnly = True
        Me.txtU0.Size = New System.Drawing.Size(50, 31)
        Me.txtU0.TabIndex = 446
        '
        'sa6
        '
        Me.sa6.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.sa6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.sa6.Location = New System.Drawing.Point(463, 156)
        Me.sa6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sa6.MaxLength = 600
        Me.sa6.Name = "sa6"
        Me.sa6.Size = New System.Drawing.Size(20, 31)
        Me.sa6.TabIndex = 460
        '
        'txtU1
        '
        Me.txtU1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU1.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtU1.Location = New System.Drawing.Point(110, 10)
        Me.txtU1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU1.MaxLength = 600
        Me.txtU1.Name = "txtU1"
        Me.txtU1.ReadOnly = True
        Me.txtU1.Size = New System.Drawing.Size(214, 32)
        Me.txtU1.TabIndex = 447
        '
        'sa5
        '
        Me.sa5.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.sa5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.sa5.Location = New System.Drawing.Point(434, 156)
        Me.sa5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sa5.MaxLength = 600
        Me.sa5.Name = "sa5"
        Me.sa5.Size = New System.Drawing.Size(20, 31)
        Me.sa5.TabIndex = 459
        '
        'txtU2
        '
        Me.txtU2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU2.Enabled = False
        Me.txtU2.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtU2.Location = New System.Drawing.Point(110, 50)
        Me.txtU2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU2.MaxLength = 600
        Me.txtU2.Name = "txtU2"
        Me.txtU2.ReadOnly = True
        Me.txtU2.Size = New System.Drawing.Size(494, 32)
        Me.txtU2.TabIndex = 448
        '
        'sa4
        '
        Me.sa4.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.sa4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.sa4.Location = New System.Drawing.Point(408, 156)
        Me.sa4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sa4.MaxLength = 600
        Me.sa4.Name = "sa4"
        Me.sa4.Size = New System.Drawing.Size(20, 31)
        Me.sa4.TabIndex = 458
        '
        'txtU3
        '
        Me.txtU3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU3.Enabled = False
        Me.txtU3.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtU3.Location = New System.Drawing.Point(110, 89)
        Me.txtU3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU3.MaxLength = 600
        Me.txtU3.Name = "txtU3"
        Me.txtU3.ReadOnly = True
        Me.txtU3.Size = New System.Drawing.Size(494, 32)
        Me.txtU3.TabIndex = 449
        '
        'sa3
        '
        Me.sa3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.sa3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.sa3.Location = New System.Drawing.Point(379, 155)
        Me.sa3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sa3.MaxLength = 600
        Me.sa3.Name = "sa3"
        Me.sa3.Size = New System.Drawing.Size(20, 31)
        Me.sa3.TabIndex = 457
        '
        'txtU6
        '
        Me.txtU6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU6.Enabled = False
        Me.txtU6.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtU6.Location = New System.Drawing.Point(110, 209)
        Me.txtU6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU6.MaxLength = 600
        Me.txtU6.Name = "txtU6"
        Me.txtU6.ReadOnly = True
        Me.txtU6.Size = New System.Drawing.Size(282, 32)
        Me.txtU6.TabIndex = 451
        '
        'lblFile
        '
        Me.lblFile.AutoSize = True
        Me.lblFile.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.lblFile.Location = New System.Drawing.Point(17, 363)
        Me.lblFile.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblFile.Name = "lblFile"
        Me.lblFile.Size = New System.Drawing.Size(39, 24)
        Me.lblFile.TabIndex = 468
        Me.lblFile.Text = "File"
        '
        'sa2
        '
        Me.sa2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.sa2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.sa2.Location = New System.Drawing.Point(350, 155)
        Me.sa2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sa2.MaxLength = 600
        Me.sa2.Name = "sa2"
        Me.sa2.Size = New System.Drawing.Size(20, 31)
        Me.sa2.TabIndex = 456
        '
        'sa0
        '
        Me.sa0.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.sa0.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.sa0.Location = New System.Drawing.Point(295, 155)
        Me.sa0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sa0.MaxLength = 600
        Me.sa0.Name = "sa0"
        Me.sa0.Size = New System.Drawing.Size(21, 31)
        Me.sa0.TabIndex = 454
        '
        'sa1
        '
        Me.sa1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.sa1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.sa1.Location = New System.Drawing.Point(324, 155)
        Me.sa1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sa1.MaxLength = 600
        Me.sa1.Name = "sa1"
        Me.sa1.Size = New System.Drawing.Size(20, 31)
        Me.sa1.TabIndex = 455
        '
        'txStat
        '
        Me.txStat.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txStat.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txStat.Location = New System.Drawing.Point(530, 156)
        Me.txStat.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txStat.MaxLength = 600
        Me.txStat.Name = "txStat"
        Me.txStat.Size = New System.Drawing.Size(20, 31)
        Me.txStat.TabIndex = 498
        '
        'pLeft
        '
        Me.pLeft.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.pLeft.Controls.Add(Me.cb0)
        Me.pLeft.Controls.Add(Me.BtnT)
        Me.pLeft.Controls.Add(Me.Label6)
        Me.pLeft.Controls.Add(Me.dt0)
        Me.pLeft.Controls.Add(Me.BtnU)
        Me.pLeft.Controls.Add(Me.Label7)
        Me.pLeft.Controls.Add(Me.lblJml)
        Me.pLeft.Controls.Add(Me.txt1)
        Me.pLeft.Controls.Add(Me.grdUsul)
        Me.pLeft.Controls.Add(Me.Label2)
        Me.pLeft.Controls.Add(Me.BtnK)
        Me.pLeft.Controls.Add(Me.BtnS)
        Me.pLeft.Controls.Add(Me.BtnC)
        Me.pLeft.Controls.Add(Me.BtnH)
        Me.pLeft.Controls.Add(Me.txt0)
        Me.pLeft.Controls.Add(Me.statU)
        Me.pLeft.Controls.Add(Me.BtnB)
        Me.pLeft.Controls.Add(Me.txt2)
        Me.pLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pLeft.Location = New System.Drawing.Point(0, 0)
        Me.pLeft.Name = "pLeft"
        Me.pLeft.Size = New System.Drawing.Size(677, 516)
        Me.pLeft.TabIndex = 0
        '
        'cb0
        '
        Me.cb0.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.cb0.FormattingEnabled = True
        Me.cb0.Location = New System.Drawing.Point(550, 18)
        Me.cb0.Name = "cb0"
        Me.cb0.Size = New System.Drawing.Size(109, 32)
        Me.cb0.TabIndex = 409
        '
        'BtnT
        '
        Me.BtnT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnT.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.BtnT.ForeColor = System.Drawing.Color.White
        Me.BtnT.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnT.ImageIndex = 0
        Me.BtnT.ImageList = Me.ImageList1
        Me.BtnT.Location = New System.Drawing.Point(12, 121)
        Me.BtnT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnT.Name = "BtnT"
        Me.BtnT.Size = New System.Drawing.Size(110, 38)
        Me.BtnT.TabIndex = 394
        Me.BtnT.Text = "&Tambah"
        Me.BtnT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnT.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(429, 22)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(109, 24)
        Me.Label6.TabIndex = 408
        Me.Label6.Text = "Filter Tahun"
        '
        'dt0
        '
        Me.dt0.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.dt0.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt0.Location = New System.Drawing.Point(107, 66)
        Me.dt0.Name = "dt0"
        Me.dt0.Size = New System.Drawing.Size(133, 32)
        Me.dt0.TabIndex = 407
        '
        'BtnU
        '
        Me.BtnU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnU.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.BtnU.ForeColor = System.Drawing.Color.White
        Me.BtnU.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnU.ImageIndex = 1
        Me.BtnU.ImageList = Me.ImageList1
        Me.BtnU.Location = New System.Drawing.Point(145, 121)
        Me.BtnU.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnU.Name = "BtnU"
        Me.BtnU.Size = New System.Drawing.Size(110, 38)
        Me.BtnU.TabIndex = 395
        Me.BtnU.Text = "&Ubah"
        Me.BtnU.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnU.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(12, 70)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 24)
        Me.Label7.TabIndex = 406
        Me.Label7.Text = "Tanggal"
        '
        'lblJml
        '
        Me.lblJml.AutoSize = True
        Me.lblJml.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.lblJml.ForeColor = System.Drawing.Color.White
        Me.lblJml.Location = New System.Drawing.Point(12, 176)
        Me.lblJml.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblJml.Name = "lblJml"
        Me.lblJml.Size = New System.Drawing.Size(142, 24)
        Me.lblJml.TabIndex = 410
        Me.lblJml.Text = "Jumlah Usulan :"
        '
        'txt1
        '
        Me.txt1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txt1.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txt1.Location = New System.Drawing.Point(107, 18)
        Me.txt1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt1.MaxLength = 600
        Me.txt1.Name = "txt1"
        Me.txt1.ReadOnly = True
        Me.txt1.Size = New System.Drawing.Size(314, 32)
        Me.txt1.TabIndex = 405
        '
        'grdUsul
        '
        Me.grdUsul.AllowUserToAddRows = False
        Me.grdUsul.AllowUserToDeleteRows = False
        Me.grdUsul.AllowUserToOrderColumns = True
        Me.grdUsul.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.grdUsul.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdUsul.EnableHeadersVisualStyles = False
        Me.grdUsul.Location = New System.Drawing.Point(9, 209)
        Me.grdUsul.Name = "grdUsul"
        Me.grdUsul.ReadOnly = True
        Me.grdUsul.RowTemplate.Height = 28
        Me.grdUsul.Size = New System.Drawing.Size(659, 296)
        Me.grdUsul.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(12, 22)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 24)
        Me.Label2.TabIndex = 404
        Me.Label2.Text = "Nomor"
        '
        'BtnK
        '
        Me.BtnK.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.BtnK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnK.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.BtnK.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BtnK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnK.ImageIndex = 7
        Me.BtnK.ImageList = Me.ImageList1
        Me.BtnK.Location = New System.Drawing.Point(549, 63)
        Me.BtnK.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnK.Name = "BtnK"
        Me.BtnK.Size = New System.Drawing.Size(110, 38)
        Me.BtnK.TabIndex = 402
        Me.BtnK.Text = "&Kirim"
        Me.BtnK.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnK.UseVisualStyleBackColor = False
        '
        'BtnS
        '
        Me.BtnS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnS.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.BtnS.ForeColor = System.Drawing.Color.White
        Me.BtnS.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnS.ImageIndex = 2
        Me.BtnS.ImageList = Me.ImageList1
        Me.BtnS.Location = New System.Drawing.Point(277, 121)
        Me.BtnS.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnS.Name = "BtnS"
        Me.BtnS.Size = New System.Drawing.Size(110, 38)
        Me.BtnS.TabIndex = 396
        Me.BtnS.Text = "&Simpan"
        Me.BtnS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnS.UseVisualStyleBackColor = True
        '
        'BtnC
        '
        Me.BtnC.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.BtnC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnC.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.BtnC.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BtnC.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnC.ImageIndex = 6
        Me.BtnC.ImageList = Me.ImageList1
        Me.BtnC.Location = New System.Drawing.Point(414, 63)
        Me.BtnC.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnC.Name = "BtnC"
        Me.BtnC.Size = New System.Drawing.Size(110, 38)
        Me.BtnC.TabIndex = 403
        Me.BtnC.Text = "&Cetak"
        Me.BtnC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnC.UseVisualStyleBackColor = False
        '
        'BtnH
        '
        Me.BtnH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnH.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.BtnH.ForeColor = System.Drawing.Color.White
        Me.BtnH.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnH.ImageIndex = 4
        Me.BtnH.ImageList = Me.ImageList1
        Me.BtnH.Location = New System.Drawing.Point(549, 121)
        Me.BtnH.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnH.Name = "BtnH"
        Me.BtnH.Size = New System.Drawing.Size(110, 38)
        Me.BtnH.TabIndex = 398
        Me.BtnH.Text = "&Hapus"
        Me.BtnH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnH.UseVisualStyleBackColor = True
        '
        'txt0
        '
        Me.txt0.Enabled = False
        Me.txt0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt0.Location = New System.Drawing.Point(68, 127)
        Me.txt0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt0.MaxLength = 2
        Me.txt0.Name = "txt0"
        Me.txt0.Size = New System.Drawing.Size(48, 28)
        Me.txt0.TabIndex = 399
        '
        'statU
        '
        Me.statU.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.statU.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statU.Location = New System.Drawing.Point(184, 127)
        Me.statU.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.statU.MaxLength = 600
        Me.statU.Name = "statU"
        Me.statU.ReadOnly = True
        Me.statU.Size = New System.Drawing.Size(56, 28)
        Me.statU.TabIndex = 400
        '
        'BtnB
        '
        Me.BtnB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnB.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.BtnB.ForeColor = System.Drawing.Color.White
        Me.BtnB.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnB.ImageIndex = 3
        Me.BtnB.ImageList = Me.ImageList1
        Me.BtnB.Location = New System.Drawing.Point(414, 121)
        Me.BtnB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnB.Name = "BtnB"
        Me.BtnB.Size = New System.Drawing.Size(110, 38)
        Me.BtnB.TabIndex = 397
        Me.BtnB.Text = "&Batal"
        Me.BtnB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnB.UseVisualStyleBackColor = True
        '
        'txt2
        '
        Me.txt2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2.Location = New System.Drawing.Point(453, 121)
        Me.txt2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt2.MaxLength = 600
        Me.txt2.Name = "txt2"
        Me.txt2.ReadOnly = True
        Me.txt2.Size = New System.Drawing.Size(55, 28)
        Me.txt2.TabIndex = 401
        '
        'frm23_Penghargaan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1909, 818)
        Me.Controls.Add(Me.pUtama)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm23_Penghargaan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Layanan Proses Penghargaan Satyalancana Karya Satya 10, 20 sampai dengan 30 tah" &
    "un"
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
        Me.pAdmin.ResumeLayout(False)
        Me.pAdmin.PerformLayout()
        Me.grpKartu.ResumeLayout(False)
        Me.grpKartu.PerformLayout()
        Me.pLeft.ResumeLayout(False)
        Me.pLeft.PerformLayout()
        CType(Me.grdUsul, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
