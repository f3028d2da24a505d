Partial Class frm32_Fasilitasi
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm32_Fasilitasi))
        Me.pTop = New System.Windows.Forms.Panel()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.myGrd = New System.Windows.Forms.DataGridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.t2 = New System.Windows.Forms.TextBox()
        Me.txtJenis = New System.Windows.Forms.TextBox()
        Me.L2 = New System.Windows.Forms.Label()
        Me.L1 = New System.Windows.Forms.Label()
        Me.pAmbil = New System.Windows.Forms.Panel()
        Me.txtNipAmbil = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tU6 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.bTnAmbil1 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.dtU3 = New System.Windows.Forms.DateTimePicker()
        Me.pUsul = New System.Windows.Forms.Panel()
        Me.tU1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnU1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dtU1 = New System.Windows.Forms.DateTimePicker()
        Me.cBu = New System.Windows.Forms.ComboBox()
        Me.btnU0 = New System.Windows.Forms.Button()
        Me.TxStat = New System.Windows.Forms.TextBox()
        Me.cB0 = New System.Windows.Forms.ComboBox()
        Me.btnU5 = New System.Windows.Forms.Button()
        Me.tU5 = New System.Windows.Forms.TextBox()
        Me.btnU3 = New System.Windows.Forms.Button()
        Me.t3 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.t1 = New System.Windows.Forms.TextBox()
        Me.lSatya1 = New System.Windows.Forms.Label()
        Me.dtU2 = New System.Windows.Forms.DateTimePicker()
        Me.t0 = New System.Windows.Forms.TextBox()
        Me.tU3 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tU2 = New System.Windows.Forms.TextBox()
        Me.lSatya0 = New System.Windows.Forms.Label()
        Me.tU4 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cbTH = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblCuti = New System.Windows.Forms.Label()
        Me.pTop.SuspendLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.myGrd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.pAmbil.SuspendLayout()
        Me.pUsul.SuspendLayout()
        Me.SuspendLayout()
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.pTop.Controls.Add(Me.lblCuti)
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Controls.Add(Me.Label42)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(1383, 98)
        Me.pTop.TabIndex = 371
        '
        'PicX
        '
        Me.PicX.Image = My.Resources.Resources.LeftArrowWhite
        Me.PicX.Location = New System.Drawing.Point(12, 8)
        Me.PicX.Name = "PicX"
        Me.PicX.Size = New System.Drawing.Size(86, 85)
        Me.PicX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicX.TabIndex = 306
        Me.PicX.TabStop = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Segoe UI", 24.0!)
        Me.Label42.ForeColor = System.Drawing.Color.Ivory
        Me.Label42.Location = New System.Drawing.Point(120, 1)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(853, 65)
        Me.Label42.TabIndex = 304
        Me.Label42.Text = "Progres Layanan Fasilitasi Kepegawaian"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 98)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1383, 607)
        Me.Panel1.TabIndex = 372
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.myGrd)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 251)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1383, 356)
        Me.Panel3.TabIndex = 1
        '
        'myGrd
        '
        Me.myGrd.AllowUserToAddRows = False
        Me.myGrd.AllowUserToDeleteRows = False
        Me.myGrd.AllowUserToOrderColumns = True
        Me.myGrd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.myGrd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.myGrd.Location = New System.Drawing.Point(0, 0)
        Me.myGrd.Name = "myGrd"
        Me.myGrd.RowTemplate.Height = 28
        Me.myGrd.Size = New System.Drawing.Size(1383, 356)
        Me.myGrd.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.Controls.Add(Me.pUsul)
        Me.Panel2.Controls.Add(Me.pAmbil)
        Me.Panel2.Controls.Add(Me.cbTH)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.t2)
        Me.Panel2.Controls.Add(Me.txtJenis)
        Me.Panel2.Controls.Add(Me.L2)
        Me.Panel2.Controls.Add(Me.L1)
        Me.Panel2.Controls.Add(Me.cBu)
        Me.Panel2.Controls.Add(Me.btnU0)
        Me.Panel2.Controls.Add(Me.TxStat)
        Me.Panel2.Controls.Add(Me.cB0)
        Me.Panel2.Controls.Add(Me.btnU5)
        Me.Panel2.Controls.Add(Me.tU5)
        Me.Panel2.Controls.Add(Me.btnU3)
        Me.Panel2.Controls.Add(Me.t3)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.t1)
        Me.Panel2.Controls.Add(Me.lSatya1)
        Me.Panel2.Controls.Add(Me.dtU2)
        Me.Panel2.Controls.Add(Me.t0)
        Me.Panel2.Controls.Add(Me.tU3)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.tU2)
        Me.Panel2.Controls.Add(Me.lSatya0)
        Me.Panel2.Controls.Add(Me.tU4)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1383, 251)
        Me.Panel2.TabIndex = 0
        '
        't2
        '
        Me.t2.BackColor = System.Drawing.Color.White
        Me.t2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.t2.Location = New System.Drawing.Point(33, 149)
        Me.t2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t2.MaxLength = 600
        Me.t2.Multiline = True
        Me.t2.Name = "t2"
        Me.t2.ReadOnly = True
        Me.t2.Size = New System.Drawing.Size(354, 76)
        Me.t2.TabIndex = 407
        '
        'txtJenis
        '
        Me.txtJenis.BackColor = System.Drawing.Color.White
        Me.txtJenis.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtJenis.Location = New System.Drawing.Point(334, 185)
        Me.txtJenis.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtJenis.MaxLength = 600
        Me.txtJenis.Name = "txtJenis"
        Me.txtJenis.ReadOnly = True
        Me.txtJenis.Size = New System.Drawing.Size(42, 31)
        Me.txtJenis.TabIndex = 421
        '
        'L2
        '
        Me.L2.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(104, Byte), Integer))
        Me.L2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2.ForeColor = System.Drawing.Color.White
        Me.L2.Location = New System.Drawing.Point(1136, 15)
        Me.L2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(207, 42)
        Me.L2.TabIndex = 420
        Me.L2.Text = "PENGAMBILAN"
        Me.L2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L1
        '
        Me.L1.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.L1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1.ForeColor = System.Drawing.Color.White
        Me.L1.Location = New System.Drawing.Point(926, 15)
        Me.L1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(190, 42)
        Me.L1.TabIndex = 420
        Me.L1.Text = "USULAN"
        Me.L1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pAmbil
        '
        Me.pAmbil.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(104, Byte), Integer))
        Me.pAmbil.Controls.Add(Me.txtNipAmbil)
        Me.pAmbil.Controls.Add(Me.Label11)
        Me.pAmbil.Controls.Add(Me.tU6)
        Me.pAmbil.Controls.Add(Me.Label4)
        Me.pAmbil.Controls.Add(Me.bTnAmbil1)
        Me.pAmbil.Controls.Add(Me.Label10)
        Me.pAmbil.Controls.Add(Me.dtU3)
        Me.pAmbil.Location = New System.Drawing.Point(926, 57)
        Me.pAmbil.Name = "pAmbil"
        Me.pAmbil.Size = New System.Drawing.Size(417, 10)
        Me.pAmbil.TabIndex = 419
        '
        'txtNipAmbil
        '
        Me.txtNipAmbil.BackColor = System.Drawing.Color.White
        Me.txtNipAmbil.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtNipAmbil.Location = New System.Drawing.Point(140, 8)
        Me.txtNipAmbil.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtNipAmbil.MaxLength = 600
        Me.txtNipAmbil.Name = "txtNipAmbil"
        Me.txtNipAmbil.Size = New System.Drawing.Size(261, 31)
        Me.txtNipAmbil.TabIndex = 418
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(93, 14)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 25)
        Me.Label11.TabIndex = 419
        Me.Label11.Text = "Nip"
        '
        'tU6
        '
        Me.tU6.BackColor = System.Drawing.Color.White
        Me.tU6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.tU6.Location = New System.Drawing.Point(140, 45)
        Me.tU6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tU6.MaxLength = 600
        Me.tU6.Name = "tU6"
        Me.tU6.Size = New System.Drawing.Size(260, 31)
        Me.tU6.TabIndex = 407
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(121, 25)
        Me.Label4.TabIndex = 408
        Me.Label4.Text = "Nomor Ambil"
        '
        'bTnAmbil1
        '
        Me.bTnAmbil1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bTnAmbil1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bTnAmbil1.Location = New System.Drawing.Point(56, 123)
        Me.bTnAmbil1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.bTnAmbil1.Name = "bTnAmbil1"
        Me.bTnAmbil1.Size = New System.Drawing.Size(316, 35)
        Me.bTnAmbil1.TabIndex = 414
        Me.bTnAmbil1.Text = "&Simpan dan Cetak Tanda Terima"
        Me.bTnAmbil1.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(58, 86)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(73, 25)
        Me.Label10.TabIndex = 408
        Me.Label10.Text = "Tanggal"
        '
        'dtU3
        '
        Me.dtU3.CalendarFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtU3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtU3.Location = New System.Drawing.Point(140, 83)
        Me.dtU3.Name = "dtU3"
        Me.dtU3.Size = New System.Drawing.Size(142, 26)
        Me.dtU3.TabIndex = 415
        '
        'pUsul
        '
        Me.pUsul.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.pUsul.Controls.Add(Me.tU1)
        Me.pUsul.Controls.Add(Me.Label2)
        Me.pUsul.Controls.Add(Me.btnU1)
        Me.pUsul.Controls.Add(Me.Label3)
        Me.pUsul.Controls.Add(Me.dtU1)
        Me.pUsul.Location = New System.Drawing.Point(926, 57)
        Me.pUsul.Name = "pUsul"
        Me.pUsul.Size = New System.Drawing.Size(417, 20)
        Me.pUsul.TabIndex = 419
        '
        'tU1
        '
        Me.tU1.BackColor = System.Drawing.Color.White
        Me.tU1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.tU1.Location = New System.Drawing.Point(134, 28)
        Me.tU1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tU1.MaxLength = 600
        Me.tU1.Name = "tU1"
        Me.tU1.Size = New System.Drawing.Size(260, 31)
        Me.tU1.TabIndex = 407
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(108, 25)
        Me.Label2.TabIndex = 408
        Me.Label2.Text = "Nomor Usul"
        '
        'btnU1
        '
        Me.btnU1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnU1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnU1.Location = New System.Drawing.Point(58, 123)
        Me.btnU1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnU1.Name = "btnU1"
        Me.btnU1.Size = New System.Drawing.Size(298, 35)
        Me.btnU1.TabIndex = 414
        Me.btnU1.Text = "&Simpan dan Cetak Usulan"
        Me.btnU1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(50, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 25)
        Me.Label3.TabIndex = 408
        Me.Label3.Text = "Tanggal"
        '
        'dtU1
        '
        Me.dtU1.CalendarFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtU1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtU1.Location = New System.Drawing.Point(134, 72)
        Me.dtU1.Name = "dtU1"
        Me.dtU1.Size = New System.Drawing.Size(150, 26)
        Me.dtU1.TabIndex = 415
        '
        'cBu
        '
        Me.cBu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cBu.FormattingEnabled = True
        Me.cBu.Location = New System.Drawing.Point(1040, 82)
        Me.cBu.Name = "cBu"
        Me.cBu.Size = New System.Drawing.Size(296, 33)
        Me.cBu.TabIndex = 417
        '
        'btnU0
        '
        Me.btnU0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnU0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnU0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnU0.Location = New System.Drawing.Point(1155, 191)
        Me.btnU0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnU0.Name = "btnU0"
        Me.btnU0.Size = New System.Drawing.Size(182, 35)
        Me.btnU0.TabIndex = 410
        Me.btnU0.Text = "&Tampilkan Semua"
        Me.btnU0.UseVisualStyleBackColor = True
        '
        'TxStat
        '
        Me.TxStat.BackColor = System.Drawing.Color.White
        Me.TxStat.Font = New System.Drawing.Font("Segoe UI", 7.0!)
        Me.TxStat.Location = New System.Drawing.Point(1065, 85)
        Me.TxStat.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TxStat.MaxLength = 600
        Me.TxStat.Name = "TxStat"
        Me.TxStat.ReadOnly = True
        Me.TxStat.Size = New System.Drawing.Size(37, 26)
        Me.TxStat.TabIndex = 407
        '
        'cB0
        '
        Me.cB0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cB0.FormattingEnabled = True
        Me.cB0.Location = New System.Drawing.Point(978, 148)
        Me.cB0.Name = "cB0"
        Me.cB0.Size = New System.Drawing.Size(358, 33)
        Me.cB0.TabIndex = 409
        '
        'btnU5
        '
        Me.btnU5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnU5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnU5.Location = New System.Drawing.Point(813, 162)
        Me.btnU5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnU5.Name = "btnU5"
        Me.btnU5.Size = New System.Drawing.Size(75, 68)
        Me.btnU5.TabIndex = 414
        Me.btnU5.Text = "&TMS/ RESET"
        Me.btnU5.UseVisualStyleBackColor = True
        '
        'tU5
        '
        Me.tU5.BackColor = System.Drawing.Color.White
        Me.tU5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.tU5.Location = New System.Drawing.Point(566, 122)
        Me.tU5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tU5.MaxLength = 600
        Me.tU5.Name = "tU5"
        Me.tU5.ReadOnly = True
        Me.tU5.Size = New System.Drawing.Size(324, 31)
        Me.tU5.TabIndex = 407
        '
        'btnU3
        '
        Me.btnU3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnU3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnU3.Location = New System.Drawing.Point(794, 78)
        Me.btnU3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnU3.Name = "btnU3"
        Me.btnU3.Size = New System.Drawing.Size(94, 35)
        Me.btnU3.TabIndex = 413
        Me.btnU3.Text = "&Simpan"
        Me.btnU3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnU3.UseVisualStyleBackColor = True
        '
        't3
        '
        Me.t3.BackColor = System.Drawing.Color.White
        Me.t3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.t3.Location = New System.Drawing.Point(152, 42)
        Me.t3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t3.MaxLength = 600
        Me.t3.Name = "t3"
        Me.t3.ReadOnly = True
        Me.t3.Size = New System.Drawing.Size(236, 31)
        Me.t3.TabIndex = 407
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(974, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 25)
        Me.Label7.TabIndex = 416
        Me.Label7.Text = "Status"
        '
        't1
        '
        Me.t1.BackColor = System.Drawing.Color.White
        Me.t1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.t1.Location = New System.Drawing.Point(33, 82)
        Me.t1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t1.MaxLength = 600
        Me.t1.Name = "t1"
        Me.t1.ReadOnly = True
        Me.t1.Size = New System.Drawing.Size(354, 31)
        Me.t1.TabIndex = 407
        '
        'lSatya1
        '
        Me.lSatya1.AutoSize = True
        Me.lSatya1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lSatya1.Location = New System.Drawing.Point(484, 165)
        Me.lSatya1.Name = "lSatya1"
        Me.lSatya1.Size = New System.Drawing.Size(72, 25)
        Me.lSatya1.TabIndex = 408
        Me.lSatya1.Text = "Instansi"
        '
        'dtU2
        '
        Me.dtU2.CalendarFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtU2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtU2.Location = New System.Drawing.Point(566, 82)
        Me.dtU2.Name = "dtU2"
        Me.dtU2.Size = New System.Drawing.Size(150, 26)
        Me.dtU2.TabIndex = 415
        '
        't0
        '
        Me.t0.BackColor = System.Drawing.Color.White
        Me.t0.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.t0.Location = New System.Drawing.Point(243, 155)
        Me.t0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t0.MaxLength = 600
        Me.t0.Name = "t0"
        Me.t0.ReadOnly = True
        Me.t0.Size = New System.Drawing.Size(44, 31)
        Me.t0.TabIndex = 407
        '
        'tU3
        '
        Me.tU3.BackColor = System.Drawing.Color.White
        Me.tU3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.tU3.Location = New System.Drawing.Point(566, 162)
        Me.tU3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tU3.MaxLength = 600
        Me.tU3.Multiline = True
        Me.tU3.Name = "tU3"
        Me.tU3.Size = New System.Drawing.Size(240, 67)
        Me.tU3.TabIndex = 407
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(28, 118)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(91, 25)
        Me.Label9.TabIndex = 408
        Me.Label9.Text = "Unit Kerja:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(28, 45)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(98, 25)
        Me.Label8.TabIndex = 408
        Me.Label8.Text = "NIP/Nama:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(974, 120)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(159, 25)
        Me.Label1.TabIndex = 408
        Me.Label1.Text = "Pilih Jenis Layanan:"
        '
        'tU2
        '
        Me.tU2.BackColor = System.Drawing.Color.White
        Me.tU2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.tU2.Location = New System.Drawing.Point(566, 38)
        Me.tU2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tU2.MaxLength = 600
        Me.tU2.Name = "tU2"
        Me.tU2.Size = New System.Drawing.Size(324, 31)
        Me.tU2.TabIndex = 407
        '
        'lSatya0
        '
        Me.lSatya0.AutoSize = True
        Me.lSatya0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lSatya0.Location = New System.Drawing.Point(504, 125)
        Me.lSatya0.Name = "lSatya0"
        Me.lSatya0.Size = New System.Drawing.Size(49, 25)
        Me.lSatya0.TabIndex = 408
        Me.lSatya0.Text = "Jenis"
        '
        'tU4
        '
        Me.tU4.BackColor = System.Drawing.Color.White
        Me.tU4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.tU4.Location = New System.Drawing.Point(566, 122)
        Me.tU4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tU4.MaxLength = 600
        Me.tU4.Name = "tU4"
        Me.tU4.ReadOnly = True
        Me.tU4.Size = New System.Drawing.Size(28, 31)
        Me.tU4.TabIndex = 407
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(442, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(115, 25)
        Me.Label5.TabIndex = 408
        Me.Label5.Text = "Nomor Kartu"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(484, 83)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 25)
        Me.Label6.TabIndex = 408
        Me.Label6.Text = "Tanggal"
        '
        'cbTH
        '
        Me.cbTH.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTH.FormattingEnabled = True
        Me.cbTH.Items.AddRange(New Object() {"2017", "2018", "2019", "2020", "2021"})
        Me.cbTH.Location = New System.Drawing.Point(1004, 192)
        Me.cbTH.Name = "cbTH"
        Me.cbTH.Size = New System.Drawing.Size(107, 33)
        Me.cbTH.TabIndex = 423
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(938, 198)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(58, 25)
        Me.Label12.TabIndex = 422
        Me.Label12.Text = "Tahun"
        '
        'lblCuti
        '
        Me.lblCuti.AutoSize = True
        Me.lblCuti.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lblCuti.ForeColor = System.Drawing.Color.Ivory
        Me.lblCuti.Location = New System.Drawing.Point(133, 67)
        Me.lblCuti.Name = "lblCuti"
        Me.lblCuti.Size = New System.Drawing.Size(73, 28)
        Me.lblCuti.TabIndex = 307
        Me.lblCuti.Text = "Jumlah"
        '
        'frm32_Fasilitasi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1383, 705)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm32_Fasilitasi"
        Me.Text = "Pemrosesan Layanan Fasilitasi Kepegawaian"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pTop.ResumeLayout(False)
        Me.pTop.PerformLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.myGrd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.pAmbil.ResumeLayout(False)
        Me.pAmbil.PerformLayout()
        Me.pUsul.ResumeLayout(False)
        Me.pUsul.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
