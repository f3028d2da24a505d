Partial Class frm70_SKP
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm70_SKP))
        Me.pLeftMenu = New System.Windows.Forms.Panel()
        Me.lblPkp = New System.Windows.Forms.Label()
        Me.lbltgsTam = New System.Windows.Forms.Label()
        Me.lblProgres = New System.Windows.Forms.Label()
        Me.lblUrtug = New System.Windows.Forms.Label()
        Me.lblKontrak = New System.Windows.Forms.Label()
        Me.pTop = New System.Windows.Forms.Panel()
        Me.lblTop = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.pCenter = New System.Windows.Forms.Panel()
        Me.pUtama = New System.Windows.Forms.Panel()
        Me.pLine0 = New System.Windows.Forms.Panel()
        Me.pKontrak = New System.Windows.Forms.Panel()
        Me.PgrdSkpDet = New System.Windows.Forms.Panel()
        Me.grdSkpDet = New System.Windows.Forms.DataGridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.tIdTabDet = New System.Windows.Forms.TextBox()
        Me.tKrit = New System.Windows.Forms.TextBox()
        Me.tCapSKP = New System.Windows.Forms.TextBox()
        Me.txtP5 = New System.Windows.Forms.TextBox()
        Me.btnKon1 = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtY6 = New System.Windows.Forms.TextBox()
        Me.dt2 = New System.Windows.Forms.DateTimePicker()
        Me.btnCari = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtP4 = New System.Windows.Forms.TextBox()
        Me.dt1 = New System.Windows.Forms.DateTimePicker()
        Me.txtY4 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnKon3 = New System.Windows.Forms.Button()
        Me.btnKon5 = New System.Windows.Forms.Button()
        Me.btnKon4 = New System.Windows.Forms.Button()
        Me.btnKon2 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtY5 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtY3 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtY2 = New System.Windows.Forms.TextBox()
        Me.txtY1 = New System.Windows.Forms.TextBox()
        Me.txtP6 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtP3 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtP2 = New System.Windows.Forms.TextBox()
        Me.txtP1 = New System.Windows.Forms.TextBox()
        Me.pUrtug = New System.Windows.Forms.Panel()
        Me.pgrdUrtug = New System.Windows.Forms.Panel()
        Me.grdUrtug = New System.Windows.Forms.DataGridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.pLine1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtUrt7 = New System.Windows.Forms.Button()
        Me.txtT3 = New System.Windows.Forms.TextBox()
        Me.tChk2 = New System.Windows.Forms.TextBox()
        Me.chkUbah = New System.Windows.Forms.CheckBox()
        Me.tChk = New System.Windows.Forms.TextBox()
        Me.tBantu = New System.Windows.Forms.TextBox()
        Me.dtCetak = New System.Windows.Forms.DateTimePicker()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.btnChkAll = New System.Windows.Forms.Button()
        Me.btnGuru = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.cmb3 = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnTampilUrt = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtT4 = New System.Windows.Forms.TextBox()
        Me.chkVerifikasi = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BtUrt6 = New System.Windows.Forms.Button()
        Me.txtT6 = New System.Windows.Forms.TextBox()
        Me.txtT5 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtT7 = New System.Windows.Forms.TextBox()
        Me.txtT2 = New System.Windows.Forms.TextBox()
        Me.txtT9 = New System.Windows.Forms.TextBox()
        Me.txtT8 = New System.Windows.Forms.TextBox()
        Me.txtT1 = New System.Windows.Forms.TextBox()
        Me.txtT11 = New System.Windows.Forms.TextBox()
        Me.txtT10 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.BtUrt5 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.BtUrt4 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.BtUrt3 = New System.Windows.Forms.Button()
        Me.cmb1 = New System.Windows.Forms.ComboBox()
        Me.BtUrt2 = New System.Windows.Forms.Button()
        Me.cmb2 = New System.Windows.Forms.ComboBox()
        Me.BtUrt1 = New System.Windows.Forms.Button()
        Me.pProgres = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.PgrdUrtugProgDetil = New System.Windows.Forms.Panel()
        Me.grdUrtugProgDetil = New System.Windows.Forms.DataGridView()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.pLine3 = New System.Windows.Forms.Panel()
        Me.prog = New System.Windows.Forms.ProgressBar()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.txt6 = New System.Windows.Forms.TextBox()
        Me.btnKeg1 = New System.Windows.Forms.Button()
        Me.btnKeg2 = New System.Windows.Forms.Button()
        Me.btnKeg3 = New System.Windows.Forms.Button()
        Me.btnKeg4 = New System.Windows.Forms.Button()
        Me.txt0 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.btnKeg5 = New System.Windows.Forms.Button()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txt9 = New System.Windows.Forms.TextBox()
        Me.txt4 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txt7 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txt5 = New System.Windows.Forms.TextBox()
        Me.dtKeg1 = New System.Windows.Forms.DateTimePicker()
        Me.dtKeg0 = New System.Windows.Forms.DateTimePicker()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txt8 = New System.Windows.Forms.TextBox()
        Me.txt3 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.PgrdUrtugProg = New System.Windows.Forms.Panel()
        Me.grdUrtugProg = New System.Windows.Forms.DataGridView()
        Me.pTgsTam = New System.Windows.Forms.Panel()
        Me.PgrdTgsTam = New System.Windows.Forms.Panel()
        Me.grdTgsTam = New System.Windows.Forms.DataGridView()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.BtPBB5 = New System.Windows.Forms.Button()
        Me.BtPBB4 = New System.Windows.Forms.Button()
        Me.txtTgsTam2 = New System.Windows.Forms.TextBox()
        Me.chkTgsTam = New System.Windows.Forms.CheckBox()
        Me.txtTgsTam1 = New System.Windows.Forms.TextBox()
        Me.txtTgsTam0 = New System.Windows.Forms.TextBox()
        Me.dtKeg = New System.Windows.Forms.DateTimePicker()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.cmbTgs = New System.Windows.Forms.ComboBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.BtPBB3 = New System.Windows.Forms.Button()
        Me.BtPBB2 = New System.Windows.Forms.Button()
        Me.BtPBB1 = New System.Windows.Forms.Button()
        Me.pSKP = New System.Windows.Forms.Panel()
        Me.pGRDSKP = New System.Windows.Forms.Panel()
        Me.grdSKP = New System.Windows.Forms.DataGridView()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.KritNPK = New System.Windows.Forms.TextBox()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.tSKP10 = New System.Windows.Forms.TextBox()
        Me.tSKP1 = New System.Windows.Forms.TextBox()
        Me.tSKP0 = New System.Windows.Forms.TextBox()
        Me.tSKP2 = New System.Windows.Forms.TextBox()
        Me.tSKP3 = New System.Windows.Forms.TextBox()
        Me.lblT3 = New System.Windows.Forms.Label()
        Me.tSKP4 = New System.Windows.Forms.TextBox()
        Me.lblT4 = New System.Windows.Forms.Label()
        Me.tSKP5 = New System.Windows.Forms.TextBox()
        Me.tSKP6 = New System.Windows.Forms.TextBox()
        Me.tSKP9 = New System.Windows.Forms.TextBox()
        Me.tSKP8 = New System.Windows.Forms.TextBox()
        Me.lblT0 = New System.Windows.Forms.Label()
        Me.tSKP7 = New System.Windows.Forms.TextBox()
        Me.lblT1 = New System.Windows.Forms.Label()
        Me.lblT8 = New System.Windows.Forms.Label()
        Me.lblT2 = New System.Windows.Forms.Label()
        Me.lblT7 = New System.Windows.Forms.Label()
        Me.lblT5 = New System.Windows.Forms.Label()
        Me.lblT6 = New System.Windows.Forms.Label()
        Me.pLeftMenu.SuspendLayout()
        Me.pTop.SuspendLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pCenter.SuspendLayout()
        Me.pUtama.SuspendLayout()
        Me.pKontrak.SuspendLayout()
        Me.PgrdSkpDet.SuspendLayout()
        CType(Me.grdSkpDet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.pUrtug.SuspendLayout()
        Me.pgrdUrtug.SuspendLayout()
        CType(Me.grdUrtug, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.pProgres.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.PgrdUrtugProgDetil.SuspendLayout()
        CType(Me.grdUrtugProgDetil, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.PgrdUrtugProg.SuspendLayout()
        CType(Me.grdUrtugProg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pTgsTam.SuspendLayout()
        Me.PgrdTgsTam.SuspendLayout()
        CType(Me.grdTgsTam, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        Me.pSKP.SuspendLayout()
        Me.pGRDSKP.SuspendLayout()
        CType(Me.grdSKP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'pLeftMenu
        '
        Me.pLeftMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.pLeftMenu.Controls.Add(Me.lblPkp)
        Me.pLeftMenu.Controls.Add(Me.lbltgsTam)
        Me.pLeftMenu.Controls.Add(Me.lblProgres)
        Me.pLeftMenu.Controls.Add(Me.lblUrtug)
        Me.pLeftMenu.Controls.Add(Me.lblKontrak)
        Me.pLeftMenu.Dock = System.Windows.Forms.DockStyle.Left
        Me.pLeftMenu.Location = New System.Drawing.Point(0, 102)
        Me.pLeftMenu.Name = "pLeftMenu"
        Me.pLeftMenu.Size = New System.Drawing.Size(200, 852)
        Me.pLeftMenu.TabIndex = 333
        '
        'lblPkp
        '
        Me.lblPkp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPkp.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lblPkp.ForeColor = System.Drawing.Color.White
        Me.lblPkp.Location = New System.Drawing.Point(0, 569)
        Me.lblPkp.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPkp.Name = "lblPkp"
        Me.lblPkp.Size = New System.Drawing.Size(200, 62)
        Me.lblPkp.TabIndex = 28
        Me.lblPkp.Text = "PENILAIAN STAF"
        Me.lblPkp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltgsTam
        '
        Me.lbltgsTam.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbltgsTam.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lbltgsTam.ForeColor = System.Drawing.Color.White
        Me.lbltgsTam.Location = New System.Drawing.Point(0, 505)
        Me.lbltgsTam.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltgsTam.Name = "lbltgsTam"
        Me.lbltgsTam.Size = New System.Drawing.Size(200, 62)
        Me.lbltgsTam.TabIndex = 28
        Me.lbltgsTam.Text = "TUGAS TAMBAHAN"
        Me.lbltgsTam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProgres
        '
        Me.lblProgres.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblProgres.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lblProgres.ForeColor = System.Drawing.Color.White
        Me.lblProgres.Location = New System.Drawing.Point(0, 442)
        Me.lblProgres.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblProgres.Name = "lblProgres"
        Me.lblProgres.Size = New System.Drawing.Size(200, 62)
        Me.lblProgres.TabIndex = 28
        Me.lblProgres.Text = "PROGRES KERJA"
        Me.lblProgres.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUrtug
        '
        Me.lblUrtug.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblUrtug.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lblUrtug.ForeColor = System.Drawing.Color.White
        Me.lblUrtug.Location = New System.Drawing.Point(0, 375)
        Me.lblUrtug.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblUrtug.Name = "lblUrtug"
        Me.lblUrtug.Size = New System.Drawing.Size(200, 62)
        Me.lblUrtug.TabIndex = 27
        Me.lblUrtug.Text = "URAIAN TUGAS"
        Me.lblUrtug.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblKontrak
        '
        Me.lblKontrak.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblKontrak.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lblKontrak.ForeColor = System.Drawing.Color.White
        Me.lblKontrak.Location = New System.Drawing.Point(0, 311)
        Me.lblKontrak.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblKontrak.Name = "lblKontrak"
        Me.lblKontrak.Size = New System.Drawing.Size(200, 62)
        Me.lblKontrak.TabIndex = 26
        Me.lblKontrak.Text = "KONTRAK KERJA"
        Me.lblKontrak.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.pTop.Controls.Add(Me.lblTop)
        Me.pTop.Controls.Add(Me.Label53)
        Me.pTop.Controls.Add(Me.Label21)
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(1821, 102)
        Me.pTop.TabIndex = 332
        '
        'lblTop
        '
        Me.lblTop.AutoSize = True
        Me.lblTop.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblTop.ForeColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblTop.Location = New System.Drawing.Point(266, 61)
        Me.lblTop.Name = "lblTop"
        Me.lblTop.Size = New System.Drawing.Size(475, 25)
        Me.lblTop.TabIndex = 306
        Me.lblTop.Text = "MENU UTAMA SISTEM INFORMASI MANAJEMEN KINERJA"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(266, 25)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(292, 32)
        Me.Label53.TabIndex = 306
        Me.Label53.Text = "SASARAN KERJA PEGAWAI"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 36.0!)
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(116, 3)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(160, 96)
        Me.Label21.TabIndex = 307
        Me.Label21.Text = "SKP"
        '
        'PicX
        '
        Me.PicX.Image = My.Resources.Resources.LeftArrowWhite
        Me.PicX.Location = New System.Drawing.Point(8, 8)
        Me.PicX.Name = "PicX"
        Me.PicX.Size = New System.Drawing.Size(86, 85)
        Me.PicX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicX.TabIndex = 303
        Me.PicX.TabStop = False
        '
        'pCenter
        '
        Me.pCenter.Controls.Add(Me.pUtama)
        Me.pCenter.Controls.Add(Me.pSKP)
        Me.pCenter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pCenter.Location = New System.Drawing.Point(200, 102)
        Me.pCenter.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pCenter.Name = "pCenter"
        Me.pCenter.Size = New System.Drawing.Size(1621, 852)
        Me.pCenter.TabIndex = 334
        '
        'pUtama
        '
        Me.pUtama.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.pUtama.Controls.Add(Me.pLine0)
        Me.pUtama.Controls.Add(Me.pKontrak)
        Me.pUtama.Controls.Add(Me.pUrtug)
        Me.pUtama.Controls.Add(Me.pProgres)
        Me.pUtama.Controls.Add(Me.pTgsTam)
        Me.pUtama.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pUtama.Location = New System.Drawing.Point(0, 300)
        Me.pUtama.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pUtama.Name = "pUtama"
        Me.pUtama.Size = New System.Drawing.Size(1621, 552)
        Me.pUtama.TabIndex = 1
        '
        'pLine0
        '
        Me.pLine0.BackColor = System.Drawing.Color.White
        Me.pLine0.Location = New System.Drawing.Point(10, 1)
        Me.pLine0.Name = "pLine0"
        Me.pLine0.Size = New System.Drawing.Size(1621, 2)
        Me.pLine0.TabIndex = 332
        '
        'pKontrak
        '
        Me.pKontrak.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.pKontrak.Controls.Add(Me.PgrdSkpDet)
        Me.pKontrak.Controls.Add(Me.Panel1)
        Me.pKontrak.Location = New System.Drawing.Point(4, 8)
        Me.pKontrak.Name = "pKontrak"
        Me.pKontrak.Size = New System.Drawing.Size(1470, 87)
        Me.pKontrak.TabIndex = 329
        '
        'PgrdSkpDet
        '
        Me.PgrdSkpDet.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.PgrdSkpDet.Controls.Add(Me.grdSkpDet)
        Me.PgrdSkpDet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PgrdSkpDet.Location = New System.Drawing.Point(0, 360)
        Me.PgrdSkpDet.Name = "PgrdSkpDet"
        Me.PgrdSkpDet.Size = New System.Drawing.Size(1470, 0)
        Me.PgrdSkpDet.TabIndex = 319
        '
        'grdSkpDet
        '
        Me.grdSkpDet.AllowUserToAddRows = False
        Me.grdSkpDet.AllowUserToDeleteRows = False
        Me.grdSkpDet.AllowUserToOrderColumns = True
        Me.grdSkpDet.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdSkpDet.EnableHeadersVisualStyles = False
        Me.grdSkpDet.Location = New System.Drawing.Point(45, 11)
        Me.grdSkpDet.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grdSkpDet.Name = "grdSkpDet"
        Me.grdSkpDet.ReadOnly = True
        Me.grdSkpDet.Size = New System.Drawing.Size(504, 62)
        Me.grdSkpDet.TabIndex = 318
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Panel1.Controls.Add(Me.tIdTabDet)
        Me.Panel1.Controls.Add(Me.tKrit)
        Me.Panel1.Controls.Add(Me.tCapSKP)
        Me.Panel1.Controls.Add(Me.txtP5)
        Me.Panel1.Controls.Add(Me.btnKon1)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.txtY6)
        Me.Panel1.Controls.Add(Me.dt2)
        Me.Panel1.Controls.Add(Me.btnCari)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.txtP4)
        Me.Panel1.Controls.Add(Me.dt1)
        Me.Panel1.Controls.Add(Me.txtY4)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.btnKon3)
        Me.Panel1.Controls.Add(Me.btnKon5)
        Me.Panel1.Controls.Add(Me.btnKon4)
        Me.Panel1.Controls.Add(Me.btnKon2)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.txtY5)
        Me.Panel1.Controls.Add(Me.Label50)
        Me.Panel1.Controls.Add(Me.Label49)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.txtY3)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.txtY2)
        Me.Panel1.Controls.Add(Me.txtY1)
        Me.Panel1.Controls.Add(Me.txtP6)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.txtP3)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.txtP2)
        Me.Panel1.Controls.Add(Me.txtP1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1470, 360)
        Me.Panel1.TabIndex = 317
        '
        'tIdTabDet
        '
        Me.tIdTabDet.Enabled = False
        Me.tIdTabDet.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tIdTabDet.Location = New System.Drawing.Point(16, 71)
        Me.tIdTabDet.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tIdTabDet.MaxLength = 300
        Me.tIdTabDet.Multiline = True
        Me.tIdTabDet.Name = "tIdTabDet"
        Me.tIdTabDet.ReadOnly = True
        Me.tIdTabDet.Size = New System.Drawing.Size(133, 33)
        Me.tIdTabDet.TabIndex = 358
        '
        'tKrit
        '
        Me.tKrit.Enabled = False
        Me.tKrit.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tKrit.Location = New System.Drawing.Point(1161, 312)
        Me.tKrit.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tKrit.MaxLength = 300
        Me.tKrit.Multiline = True
        Me.tKrit.Name = "tKrit"
        Me.tKrit.ReadOnly = True
        Me.tKrit.Size = New System.Drawing.Size(212, 33)
        Me.tKrit.TabIndex = 357
        '
        'tCapSKP
        '
        Me.tCapSKP.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tCapSKP.Location = New System.Drawing.Point(952, 312)
        Me.tCapSKP.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tCapSKP.MaxLength = 300
        Me.tCapSKP.Multiline = True
        Me.tCapSKP.Name = "tCapSKP"
        Me.tCapSKP.ReadOnly = True
        Me.tCapSKP.Size = New System.Drawing.Size(106, 33)
        Me.tCapSKP.TabIndex = 357
        '
        'txtP5
        '
        Me.txtP5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP5.Location = New System.Drawing.Point(338, 172)
        Me.txtP5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtP5.MaxLength = 300
        Me.txtP5.Multiline = True
        Me.txtP5.Name = "txtP5"
        Me.txtP5.Size = New System.Drawing.Size(421, 61)
        Me.txtP5.TabIndex = 326
        '
        'btnKon1
        '
        Me.btnKon1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnKon1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKon1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.btnKon1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKon1.Location = New System.Drawing.Point(250, 311)
        Me.btnKon1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnKon1.Name = "btnKon1"
        Me.btnKon1.Size = New System.Drawing.Size(94, 35)
        Me.btnKon1.TabIndex = 356
        Me.btnKon1.Text = "Baru"
        Me.btnKon1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnKon1.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(12, 43)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(104, 25)
        Me.Label24.TabIndex = 342
        Me.Label24.Text = "Nomor SKP"
        '
        'txtY6
        '
        Me.txtY6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtY6.Location = New System.Drawing.Point(952, 238)
        Me.txtY6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtY6.MaxLength = 300
        Me.txtY6.Multiline = True
        Me.txtY6.Name = "txtY6"
        Me.txtY6.Size = New System.Drawing.Size(421, 61)
        Me.txtY6.TabIndex = 345
        '
        'dt2
        '
        Me.dt2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dt2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt2.Location = New System.Drawing.Point(12, 269)
        Me.dt2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dt2.Name = "dt2"
        Me.dt2.Size = New System.Drawing.Size(138, 31)
        Me.dt2.TabIndex = 335
        '
        'btnCari
        '
        Me.btnCari.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCari.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCari.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.btnCari.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCari.Location = New System.Drawing.Point(560, 93)
        Me.btnCari.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnCari.Name = "btnCari"
        Me.btnCari.Size = New System.Drawing.Size(92, 35)
        Me.btnCari.TabIndex = 353
        Me.btnCari.Text = "Cari"
        Me.btnCari.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCari.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(12, 238)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(39, 25)
        Me.Label14.TabIndex = 333
        Me.Label14.Text = "s.d."
        '
        'txtP4
        '
        Me.txtP4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP4.Location = New System.Drawing.Point(680, 134)
        Me.txtP4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtP4.MaxLength = 300
        Me.txtP4.Name = "txtP4"
        Me.txtP4.Size = New System.Drawing.Size(78, 31)
        Me.txtP4.TabIndex = 352
        '
        'dt1
        '
        Me.dt1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dt1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt1.Location = New System.Drawing.Point(12, 202)
        Me.dt1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dt1.Name = "dt1"
        Me.dt1.Size = New System.Drawing.Size(138, 31)
        Me.dt1.TabIndex = 331
        '
        'txtY4
        '
        Me.txtY4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtY4.Location = New System.Drawing.Point(1294, 134)
        Me.txtY4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtY4.MaxLength = 300
        Me.txtY4.Name = "txtY4"
        Me.txtY4.Size = New System.Drawing.Size(78, 31)
        Me.txtY4.TabIndex = 351
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(12, 140)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(142, 58)
        Me.Label13.TabIndex = 329
        Me.Label13.Text = "Jangka Waktu Penilaian :"
        '
        'btnKon3
        '
        Me.btnKon3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnKon3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKon3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.btnKon3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKon3.Location = New System.Drawing.Point(459, 311)
        Me.btnKon3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnKon3.Name = "btnKon3"
        Me.btnKon3.Size = New System.Drawing.Size(94, 35)
        Me.btnKon3.TabIndex = 350
        Me.btnKon3.Text = "Simpan"
        Me.btnKon3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnKon3.UseVisualStyleBackColor = True
        '
        'btnKon5
        '
        Me.btnKon5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnKon5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKon5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.btnKon5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKon5.Location = New System.Drawing.Point(666, 311)
        Me.btnKon5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnKon5.Name = "btnKon5"
        Me.btnKon5.Size = New System.Drawing.Size(94, 35)
        Me.btnKon5.TabIndex = 349
        Me.btnKon5.Text = "Hapus"
        Me.btnKon5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnKon5.UseVisualStyleBackColor = True
        '
        'btnKon4
        '
        Me.btnKon4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnKon4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKon4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.btnKon4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKon4.Location = New System.Drawing.Point(562, 311)
        Me.btnKon4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnKon4.Name = "btnKon4"
        Me.btnKon4.Size = New System.Drawing.Size(94, 35)
        Me.btnKon4.TabIndex = 349
        Me.btnKon4.Text = "Batal"
        Me.btnKon4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnKon4.UseVisualStyleBackColor = True
        '
        'btnKon2
        '
        Me.btnKon2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnKon2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKon2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.btnKon2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKon2.Location = New System.Drawing.Point(356, 311)
        Me.btnKon2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnKon2.Name = "btnKon2"
        Me.btnKon2.Size = New System.Drawing.Size(94, 35)
        Me.btnKon2.TabIndex = 348
        Me.btnKon2.Text = "Ubah"
        Me.btnKon2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnKon2.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(998, 22)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(182, 25)
        Me.Label12.TabIndex = 347
        Me.Label12.Text = "II. PNS YANG DINILAI"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(392, 22)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(161, 25)
        Me.Label11.TabIndex = 346
        Me.Label11.Text = "I. PEJABAT PENILAI"
        '
        'txtY5
        '
        Me.txtY5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtY5.Location = New System.Drawing.Point(952, 172)
        Me.txtY5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtY5.MaxLength = 300
        Me.txtY5.Multiline = True
        Me.txtY5.Name = "txtY5"
        Me.txtY5.Size = New System.Drawing.Size(421, 61)
        Me.txtY5.TabIndex = 344
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label50.Location = New System.Drawing.Point(1077, 316)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(77, 25)
        Me.Label50.TabIndex = 343
        Me.Label50.Text = "Sebutan"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label49.Location = New System.Drawing.Point(836, 316)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(110, 25)
        Me.Label49.TabIndex = 343
        Me.Label49.Text = "Capaian SKP"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(859, 243)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(87, 25)
        Me.Label26.TabIndex = 343
        Me.Label26.Text = "Unit Kerja"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(874, 183)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(72, 25)
        Me.Label27.TabIndex = 340
        Me.Label27.Text = "Jabatan"
        '
        'txtY3
        '
        Me.txtY3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtY3.Location = New System.Drawing.Point(952, 134)
        Me.txtY3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtY3.MaxLength = 300
        Me.txtY3.Name = "txtY3"
        Me.txtY3.Size = New System.Drawing.Size(332, 31)
        Me.txtY3.TabIndex = 339
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(887, 60)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(59, 25)
        Me.Label28.TabIndex = 338
        Me.Label28.Text = "Nama"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(906, 98)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(40, 25)
        Me.Label29.TabIndex = 336
        Me.Label29.Text = "NIP"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(777, 137)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(169, 25)
        Me.Label30.TabIndex = 334
        Me.Label30.Text = "Pangkat/Gol. Ruang"
        '
        'txtY2
        '
        Me.txtY2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtY2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtY2.Location = New System.Drawing.Point(952, 95)
        Me.txtY2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtY2.MaxLength = 300
        Me.txtY2.Name = "txtY2"
        Me.txtY2.Size = New System.Drawing.Size(212, 31)
        Me.txtY2.TabIndex = 330
        '
        'txtY1
        '
        Me.txtY1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtY1.Location = New System.Drawing.Point(952, 57)
        Me.txtY1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtY1.MaxLength = 10
        Me.txtY1.Name = "txtY1"
        Me.txtY1.Size = New System.Drawing.Size(421, 31)
        Me.txtY1.TabIndex = 332
        '
        'txtP6
        '
        Me.txtP6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP6.Location = New System.Drawing.Point(338, 238)
        Me.txtP6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtP6.MaxLength = 300
        Me.txtP6.Multiline = True
        Me.txtP6.Name = "txtP6"
        Me.txtP6.Size = New System.Drawing.Size(421, 61)
        Me.txtP6.TabIndex = 327
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(244, 243)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(87, 25)
        Me.Label31.TabIndex = 324
        Me.Label31.Text = "Unit Kerja"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(259, 183)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(72, 25)
        Me.Label32.TabIndex = 323
        Me.Label32.Text = "Jabatan"
        '
        'txtP3
        '
        Me.txtP3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP3.Location = New System.Drawing.Point(338, 134)
        Me.txtP3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtP3.MaxLength = 300
        Me.txtP3.Name = "txtP3"
        Me.txtP3.Size = New System.Drawing.Size(332, 31)
        Me.txtP3.TabIndex = 322
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(272, 60)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(59, 25)
        Me.Label33.TabIndex = 321
        Me.Label33.Text = "Nama"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(291, 98)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(40, 25)
        Me.Label34.TabIndex = 320
        Me.Label34.Text = "NIP"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(162, 137)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(169, 25)
        Me.Label35.TabIndex = 319
        Me.Label35.Text = "Pangkat/Gol. Ruang"
        '
        'txtP2
        '
        Me.txtP2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP2.Location = New System.Drawing.Point(338, 95)
        Me.txtP2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtP2.MaxLength = 18
        Me.txtP2.Name = "txtP2"
        Me.txtP2.Size = New System.Drawing.Size(212, 31)
        Me.txtP2.TabIndex = 317
        '
        'txtP1
        '
        Me.txtP1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP1.Location = New System.Drawing.Point(338, 57)
        Me.txtP1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtP1.MaxLength = 200
        Me.txtP1.Name = "txtP1"
        Me.txtP1.Size = New System.Drawing.Size(421, 31)
        Me.txtP1.TabIndex = 318
        '
        'pUrtug
        '
        Me.pUrtug.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.pUrtug.Controls.Add(Me.pgrdUrtug)
        Me.pUrtug.Controls.Add(Me.Panel2)
        Me.pUrtug.Location = New System.Drawing.Point(8, 103)
        Me.pUrtug.Name = "pUrtug"
        Me.pUrtug.Size = New System.Drawing.Size(1496, 296)
        Me.pUrtug.TabIndex = 328
        '
        'pgrdUrtug
        '
        Me.pgrdUrtug.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.pgrdUrtug.Controls.Add(Me.grdUrtug)
        Me.pgrdUrtug.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pgrdUrtug.Location = New System.Drawing.Point(0, 221)
        Me.pgrdUrtug.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pgrdUrtug.Name = "pgrdUrtug"
        Me.pgrdUrtug.Size = New System.Drawing.Size(1496, 75)
        Me.pgrdUrtug.TabIndex = 333
        '
        'grdUrtug
        '
        Me.grdUrtug.AllowUserToAddRows = False
        Me.grdUrtug.AllowUserToDeleteRows = False
        Me.grdUrtug.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdUrtug.EnableHeadersVisualStyles = False
        Me.grdUrtug.Location = New System.Drawing.Point(184, 17)
        Me.grdUrtug.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grdUrtug.Name = "grdUrtug"
        Me.grdUrtug.ReadOnly = True
        Me.grdUrtug.Size = New System.Drawing.Size(482, 116)
        Me.grdUrtug.TabIndex = 296
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Panel2.Controls.Add(Me.pLine1)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.BtUrt7)
        Me.Panel2.Controls.Add(Me.txtT3)
        Me.Panel2.Controls.Add(Me.tChk2)
        Me.Panel2.Controls.Add(Me.chkUbah)
        Me.Panel2.Controls.Add(Me.tChk)
        Me.Panel2.Controls.Add(Me.tBantu)
        Me.Panel2.Controls.Add(Me.dtCetak)
        Me.Panel2.Controls.Add(Me.Label51)
        Me.Panel2.Controls.Add(Me.btnChkAll)
        Me.Panel2.Controls.Add(Me.btnGuru)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Controls.Add(Me.cmb3)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.btnTampilUrt)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.txtT4)
        Me.Panel2.Controls.Add(Me.chkVerifikasi)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.BtUrt6)
        Me.Panel2.Controls.Add(Me.txtT6)
        Me.Panel2.Controls.Add(Me.txtT5)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.txtT7)
        Me.Panel2.Controls.Add(Me.txtT2)
        Me.Panel2.Controls.Add(Me.txtT9)
        Me.Panel2.Controls.Add(Me.txtT8)
        Me.Panel2.Controls.Add(Me.txtT1)
        Me.Panel2.Controls.Add(Me.txtT11)
        Me.Panel2.Controls.Add(Me.txtT10)
        Me.Panel2.Controls.Add(Me.Label48)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.BtUrt5)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.BtUrt4)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.BtUrt3)
        Me.Panel2.Controls.Add(Me.cmb1)
        Me.Panel2.Controls.Add(Me.BtUrt2)
        Me.Panel2.Controls.Add(Me.cmb2)
        Me.Panel2.Controls.Add(Me.BtUrt1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1496, 221)
        Me.Panel2.TabIndex = 332
        '
        'pLine1
        '
        Me.pLine1.BackColor = System.Drawing.Color.White
        Me.pLine1.Location = New System.Drawing.Point(10, 227)
        Me.pLine1.Name = "pLine1"
        Me.pLine1.Size = New System.Drawing.Size(1621, 2)
        Me.pLine1.TabIndex = 371
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(1025, 137)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 25)
        Me.Label1.TabIndex = 370
        Me.Label1.Text = "SATUAN"
        '
        'BtUrt7
        '
        Me.BtUrt7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtUrt7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtUrt7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtUrt7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtUrt7.Location = New System.Drawing.Point(670, 175)
        Me.BtUrt7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtUrt7.Name = "BtUrt7"
        Me.BtUrt7.Size = New System.Drawing.Size(156, 38)
        Me.BtUrt7.TabIndex = 369
        Me.BtUrt7.Text = "&Cetak Capaian"
        Me.BtUrt7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtUrt7.UseVisualStyleBackColor = True
        '
        'txtT3
        '
        Me.txtT3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT3.Location = New System.Drawing.Point(22, 65)
        Me.txtT3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtT3.MaxLength = 500
        Me.txtT3.Multiline = True
        Me.txtT3.Name = "txtT3"
        Me.txtT3.Size = New System.Drawing.Size(630, 99)
        Me.txtT3.TabIndex = 332
        '
        'tChk2
        '
        Me.tChk2.Location = New System.Drawing.Point(616, 125)
        Me.tChk2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tChk2.Name = "tChk2"
        Me.tChk2.Size = New System.Drawing.Size(30, 26)
        Me.tChk2.TabIndex = 368
        '
        'chkUbah
        '
        Me.chkUbah.AutoSize = True
        Me.chkUbah.Enabled = False
        Me.chkUbah.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUbah.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.chkUbah.Location = New System.Drawing.Point(686, 98)
        Me.chkUbah.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.chkUbah.Name = "chkUbah"
        Me.chkUbah.Size = New System.Drawing.Size(140, 29)
        Me.chkUbah.TabIndex = 367
        Me.chkUbah.Text = "PERUBAHAN"
        Me.chkUbah.UseVisualStyleBackColor = True
        '
        'tChk
        '
        Me.tChk.Location = New System.Drawing.Point(556, 120)
        Me.tChk.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tChk.Name = "tChk"
        Me.tChk.Size = New System.Drawing.Size(30, 26)
        Me.tChk.TabIndex = 366
        '
        'tBantu
        '
        Me.tBantu.Location = New System.Drawing.Point(604, 117)
        Me.tBantu.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tBantu.Name = "tBantu"
        Me.tBantu.Size = New System.Drawing.Size(30, 26)
        Me.tBantu.TabIndex = 365
        '
        'dtCetak
        '
        Me.dtCetak.CalendarFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtCetak.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtCetak.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtCetak.Location = New System.Drawing.Point(914, 175)
        Me.dtCetak.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtCetak.Name = "dtCetak"
        Me.dtCetak.Size = New System.Drawing.Size(136, 31)
        Me.dtCetak.TabIndex = 364
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label51.Location = New System.Drawing.Point(848, 178)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(62, 25)
        Me.Label51.TabIndex = 363
        Me.Label51.Text = "Tgl ttd"
        '
        'btnChkAll
        '
        Me.btnChkAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChkAll.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChkAll.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.btnChkAll.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnChkAll.Location = New System.Drawing.Point(1312, 173)
        Me.btnChkAll.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnChkAll.Name = "btnChkAll"
        Me.btnChkAll.Size = New System.Drawing.Size(80, 35)
        Me.btnChkAll.TabIndex = 362
        Me.btnChkAll.Text = "Setujui"
        Me.btnChkAll.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnChkAll.UseVisualStyleBackColor = True
        Me.btnChkAll.Visible = False
        '
        'btnGuru
        '
        Me.btnGuru.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGuru.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGuru.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.btnGuru.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGuru.Location = New System.Drawing.Point(266, 17)
        Me.btnGuru.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnGuru.Name = "btnGuru"
        Me.btnGuru.Size = New System.Drawing.Size(111, 38)
        Me.btnGuru.TabIndex = 361
        Me.btnGuru.Text = "SKP GURU"
        Me.btnGuru.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGuru.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(1233, 137)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(102, 25)
        Me.Label25.TabIndex = 360
        Me.Label25.Text = "MULAI BLN"
        '
        'cmb3
        '
        Me.cmb3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.cmb3.FormattingEnabled = True
        Me.cmb3.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.cmb3.Location = New System.Drawing.Point(1344, 130)
        Me.cmb3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmb3.Name = "cmb3"
        Me.cmb3.Size = New System.Drawing.Size(46, 33)
        Me.cmb3.TabIndex = 359
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(534, 17)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(117, 38)
        Me.Button1.TabIndex = 358
        Me.Button1.Text = "Buku Kerja"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnTampilUrt
        '
        Me.btnTampilUrt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTampilUrt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTampilUrt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.btnTampilUrt.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTampilUrt.Location = New System.Drawing.Point(386, 17)
        Me.btnTampilUrt.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnTampilUrt.Name = "btnTampilUrt"
        Me.btnTampilUrt.Size = New System.Drawing.Size(140, 38)
        Me.btnTampilUrt.TabIndex = 358
        Me.btnTampilUrt.Text = "Uraian Tugas"
        Me.btnTampilUrt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnTampilUrt.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(20, 28)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(197, 25)
        Me.Label15.TabIndex = 333
        Me.Label15.Text = "Kegiatan Tugas Jabatan"
        '
        'txtT4
        '
        Me.txtT4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.txtT4.Location = New System.Drawing.Point(786, 53)
        Me.txtT4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtT4.MaxLength = 10
        Me.txtT4.Name = "txtT4"
        Me.txtT4.Size = New System.Drawing.Size(85, 31)
        Me.txtT4.TabIndex = 333
        '
        'chkVerifikasi
        '
        Me.chkVerifikasi.AutoSize = True
        Me.chkVerifikasi.Enabled = False
        Me.chkVerifikasi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkVerifikasi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.chkVerifikasi.Location = New System.Drawing.Point(1203, 176)
        Me.chkVerifikasi.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.chkVerifikasi.Name = "chkVerifikasi"
        Me.chkVerifikasi.Size = New System.Drawing.Size(104, 29)
        Me.chkVerifikasi.TabIndex = 357
        Me.chkVerifikasi.Text = "disetujui"
        Me.chkVerifikasi.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(897, 20)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 25)
        Me.Label5.TabIndex = 335
        Me.Label5.Text = "OUTPUT"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BtUrt6
        '
        Me.BtUrt6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtUrt6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtUrt6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtUrt6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtUrt6.Location = New System.Drawing.Point(538, 175)
        Me.BtUrt6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtUrt6.Name = "BtUrt6"
        Me.BtUrt6.Size = New System.Drawing.Size(124, 38)
        Me.BtUrt6.TabIndex = 356
        Me.BtUrt6.Text = "&Cetak SKP"
        Me.BtUrt6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtUrt6.UseVisualStyleBackColor = True
        '
        'txtT6
        '
        Me.txtT6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.txtT6.Location = New System.Drawing.Point(897, 92)
        Me.txtT6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtT6.MaxLength = 10
        Me.txtT6.Name = "txtT6"
        Me.txtT6.Size = New System.Drawing.Size(88, 31)
        Me.txtT6.TabIndex = 336
        Me.txtT6.Visible = False
        '
        'txtT5
        '
        Me.txtT5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.txtT5.Location = New System.Drawing.Point(897, 53)
        Me.txtT5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtT5.MaxLength = 10
        Me.txtT5.Name = "txtT5"
        Me.txtT5.Size = New System.Drawing.Size(88, 31)
        Me.txtT5.TabIndex = 334
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(1058, 178)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(140, 25)
        Me.Label23.TabIndex = 355
        Me.Label23.Text = "Verifikasi Atasan"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(1012, 20)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 25)
        Me.Label6.TabIndex = 337
        Me.Label6.Text = "MUTU"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtT7
        '
        Me.txtT7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.txtT7.Location = New System.Drawing.Point(1012, 53)
        Me.txtT7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtT7.MaxLength = 10
        Me.txtT7.Name = "txtT7"
        Me.txtT7.Size = New System.Drawing.Size(88, 31)
        Me.txtT7.TabIndex = 335
        '
        'txtT2
        '
        Me.txtT2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT2.Location = New System.Drawing.Point(577, 80)
        Me.txtT2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtT2.MaxLength = 10
        Me.txtT2.Name = "txtT2"
        Me.txtT2.Size = New System.Drawing.Size(43, 31)
        Me.txtT2.TabIndex = 353
        '
        'txtT9
        '
        Me.txtT9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.txtT9.Location = New System.Drawing.Point(1128, 92)
        Me.txtT9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtT9.MaxLength = 10
        Me.txtT9.Name = "txtT9"
        Me.txtT9.Size = New System.Drawing.Size(88, 31)
        Me.txtT9.TabIndex = 339
        Me.txtT9.Visible = False
        '
        'txtT8
        '
        Me.txtT8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.txtT8.Location = New System.Drawing.Point(1128, 53)
        Me.txtT8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtT8.MaxLength = 10
        Me.txtT8.Name = "txtT8"
        Me.txtT8.Size = New System.Drawing.Size(88, 31)
        Me.txtT8.TabIndex = 336
        '
        'txtT1
        '
        Me.txtT1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT1.Location = New System.Drawing.Point(508, 81)
        Me.txtT1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtT1.MaxLength = 10
        Me.txtT1.Name = "txtT1"
        Me.txtT1.Size = New System.Drawing.Size(67, 31)
        Me.txtT1.TabIndex = 352
        '
        'txtT11
        '
        Me.txtT11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.txtT11.Location = New System.Drawing.Point(1238, 92)
        Me.txtT11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtT11.MaxLength = 20
        Me.txtT11.Name = "txtT11"
        Me.txtT11.Size = New System.Drawing.Size(152, 31)
        Me.txtT11.TabIndex = 340
        Me.txtT11.Visible = False
        '
        'txtT10
        '
        Me.txtT10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.txtT10.Location = New System.Drawing.Point(1238, 53)
        Me.txtT10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtT10.MaxLength = 20
        Me.txtT10.Name = "txtT10"
        Me.txtT10.Size = New System.Drawing.Size(152, 31)
        Me.txtT10.TabIndex = 337
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label48.Location = New System.Drawing.Point(681, 58)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(107, 25)
        Me.Label48.TabIndex = 351
        Me.Label48.Text = "PENETAPAN"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(766, 137)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(79, 25)
        Me.Label7.TabIndex = 351
        Me.Label7.Text = "SATUAN"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(811, 20)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(34, 25)
        Me.Label8.TabIndex = 341
        Me.Label8.Text = "AK"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BtUrt5
        '
        Me.BtUrt5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtUrt5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtUrt5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtUrt5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtUrt5.Location = New System.Drawing.Point(423, 175)
        Me.BtUrt5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtUrt5.Name = "BtUrt5"
        Me.BtUrt5.Size = New System.Drawing.Size(94, 38)
        Me.BtUrt5.TabIndex = 350
        Me.BtUrt5.Text = "&Hapus"
        Me.BtUrt5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtUrt5.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(1128, 20)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(71, 25)
        Me.Label9.TabIndex = 342
        Me.Label9.Text = "WAKTU"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BtUrt4
        '
        Me.BtUrt4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtUrt4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtUrt4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtUrt4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtUrt4.Location = New System.Drawing.Point(324, 175)
        Me.BtUrt4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtUrt4.Name = "BtUrt4"
        Me.BtUrt4.Size = New System.Drawing.Size(94, 38)
        Me.BtUrt4.TabIndex = 349
        Me.BtUrt4.Text = "&Batal"
        Me.BtUrt4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtUrt4.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(1266, 23)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 20)
        Me.Label10.TabIndex = 343
        Me.Label10.Text = "BIAYA"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BtUrt3
        '
        Me.BtUrt3.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.BtUrt3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtUrt3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtUrt3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtUrt3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtUrt3.Location = New System.Drawing.Point(224, 175)
        Me.BtUrt3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtUrt3.Name = "BtUrt3"
        Me.BtUrt3.Size = New System.Drawing.Size(94, 38)
        Me.BtUrt3.TabIndex = 348
        Me.BtUrt3.Text = "&Simpan"
        Me.BtUrt3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtUrt3.UseVisualStyleBackColor = False
        '
        'cmb1
        '
        Me.cmb1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.cmb1.FormattingEnabled = True
        Me.cmb1.Items.AddRange(New Object() {"Kali", "Laporan", "Berkas", "Dokumen", "Item", "Data", "Kegiatan", "Buku", "Orang", "Program", "Paket", "Sekolah", "Jabatan", "Naskah", "Unit Kerja", "Peraturan", "Surat", "Desa"})
        Me.cmb1.Location = New System.Drawing.Point(856, 130)
        Me.cmb1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmb1.Name = "cmb1"
        Me.cmb1.Size = New System.Drawing.Size(128, 33)
        Me.cmb1.TabIndex = 344
        '
        'BtUrt2
        '
        Me.BtUrt2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtUrt2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtUrt2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtUrt2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtUrt2.Location = New System.Drawing.Point(123, 175)
        Me.BtUrt2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtUrt2.Name = "BtUrt2"
        Me.BtUrt2.Size = New System.Drawing.Size(94, 38)
        Me.BtUrt2.TabIndex = 347
        Me.BtUrt2.Text = "&Ubah"
        Me.BtUrt2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtUrt2.UseVisualStyleBackColor = True
        '
        'cmb2
        '
        Me.cmb2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.cmb2.FormattingEnabled = True
        Me.cmb2.Items.AddRange(New Object() {"Bulan"})
        Me.cmb2.Location = New System.Drawing.Point(1112, 130)
        Me.cmb2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmb2.Name = "cmb2"
        Me.cmb2.Size = New System.Drawing.Size(104, 33)
        Me.cmb2.TabIndex = 345
        '
        'BtUrt1
        '
        Me.BtUrt1.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.BtUrt1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtUrt1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtUrt1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtUrt1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtUrt1.Location = New System.Drawing.Point(22, 175)
        Me.BtUrt1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtUrt1.Name = "BtUrt1"
        Me.BtUrt1.Size = New System.Drawing.Size(94, 38)
        Me.BtUrt1.TabIndex = 346
        Me.BtUrt1.Text = "&Tambah"
        Me.BtUrt1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtUrt1.UseVisualStyleBackColor = False
        '
        'pProgres
        '
        Me.pProgres.Controls.Add(Me.Panel8)
        Me.pProgres.Controls.Add(Me.PgrdUrtugProg)
        Me.pProgres.Location = New System.Drawing.Point(4, 210)
        Me.pProgres.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pProgres.Name = "pProgres"
        Me.pProgres.Size = New System.Drawing.Size(1527, 89)
        Me.pProgres.TabIndex = 330
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.PgrdUrtugProgDetil)
        Me.Panel8.Controls.Add(Me.Panel6)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(632, 0)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(895, 89)
        Me.Panel8.TabIndex = 383
        '
        'PgrdUrtugProgDetil
        '
        Me.PgrdUrtugProgDetil.Controls.Add(Me.grdUrtugProgDetil)
        Me.PgrdUrtugProgDetil.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PgrdUrtugProgDetil.Location = New System.Drawing.Point(0, 215)
        Me.PgrdUrtugProgDetil.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PgrdUrtugProgDetil.Name = "PgrdUrtugProgDetil"
        Me.PgrdUrtugProgDetil.Size = New System.Drawing.Size(895, 0)
        Me.PgrdUrtugProgDetil.TabIndex = 382
        '
        'grdUrtugProgDetil
        '
        Me.grdUrtugProgDetil.AllowUserToAddRows = False
        Me.grdUrtugProgDetil.AllowUserToDeleteRows = False
        Me.grdUrtugProgDetil.AllowUserToOrderColumns = True
        Me.grdUrtugProgDetil.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdUrtugProgDetil.EnableHeadersVisualStyles = False
        Me.grdUrtugProgDetil.Location = New System.Drawing.Point(34, 10)
        Me.grdUrtugProgDetil.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grdUrtugProgDetil.Name = "grdUrtugProgDetil"
        Me.grdUrtugProgDetil.ReadOnly = True
        Me.grdUrtugProgDetil.Size = New System.Drawing.Size(457, 46)
        Me.grdUrtugProgDetil.TabIndex = 362
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.pLine3)
        Me.Panel6.Controls.Add(Me.prog)
        Me.Panel6.Controls.Add(Me.txt1)
        Me.Panel6.Controls.Add(Me.txt6)
        Me.Panel6.Controls.Add(Me.btnKeg1)
        Me.Panel6.Controls.Add(Me.btnKeg2)
        Me.Panel6.Controls.Add(Me.btnKeg3)
        Me.Panel6.Controls.Add(Me.btnKeg4)
        Me.Panel6.Controls.Add(Me.txt0)
        Me.Panel6.Controls.Add(Me.Label36)
        Me.Panel6.Controls.Add(Me.btnKeg5)
        Me.Panel6.Controls.Add(Me.txt2)
        Me.Panel6.Controls.Add(Me.Label37)
        Me.Panel6.Controls.Add(Me.Label45)
        Me.Panel6.Controls.Add(Me.txt9)
        Me.Panel6.Controls.Add(Me.txt4)
        Me.Panel6.Controls.Add(Me.Label38)
        Me.Panel6.Controls.Add(Me.Label44)
        Me.Panel6.Controls.Add(Me.txt7)
        Me.Panel6.Controls.Add(Me.Label43)
        Me.Panel6.Controls.Add(Me.Label39)
        Me.Panel6.Controls.Add(Me.Label46)
        Me.Panel6.Controls.Add(Me.Label42)
        Me.Panel6.Controls.Add(Me.txt5)
        Me.Panel6.Controls.Add(Me.dtKeg1)
        Me.Panel6.Controls.Add(Me.dtKeg0)
        Me.Panel6.Controls.Add(Me.Label40)
        Me.Panel6.Controls.Add(Me.txt8)
        Me.Panel6.Controls.Add(Me.txt3)
        Me.Panel6.Controls.Add(Me.Label41)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(895, 215)
        Me.Panel6.TabIndex = 381
        '
        'pLine3
        '
        Me.pLine3.BackColor = System.Drawing.Color.White
        Me.pLine3.Location = New System.Drawing.Point(10, 206)
        Me.pLine3.Name = "pLine3"
        Me.pLine3.Size = New System.Drawing.Size(900, 2)
        Me.pLine3.TabIndex = 380
        '
        'prog
        '
        Me.prog.Location = New System.Drawing.Point(15, 175)
        Me.prog.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.prog.Name = "prog"
        Me.prog.Size = New System.Drawing.Size(969, 24)
        Me.prog.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.prog.TabIndex = 379
        Me.prog.Visible = False
        '
        'txt1
        '
        Me.txt1.Location = New System.Drawing.Point(204, 16)
        Me.txt1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(778, 26)
        Me.txt1.TabIndex = 346
        '
        'txt6
        '
        Me.txt6.Location = New System.Drawing.Point(628, 51)
        Me.txt6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt6.Name = "txt6"
        Me.txt6.Size = New System.Drawing.Size(88, 26)
        Me.txt6.TabIndex = 348
        '
        'btnKeg1
        '
        Me.btnKeg1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnKeg1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeg1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.btnKeg1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKeg1.Location = New System.Drawing.Point(15, 134)
        Me.btnKeg1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnKeg1.Name = "btnKeg1"
        Me.btnKeg1.Size = New System.Drawing.Size(93, 35)
        Me.btnKeg1.TabIndex = 351
        Me.btnKeg1.Text = "&Tambah"
        Me.btnKeg1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnKeg1.UseVisualStyleBackColor = True
        '
        'btnKeg2
        '
        Me.btnKeg2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnKeg2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeg2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.btnKeg2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKeg2.Location = New System.Drawing.Point(120, 134)
        Me.btnKeg2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnKeg2.Name = "btnKeg2"
        Me.btnKeg2.Size = New System.Drawing.Size(93, 35)
        Me.btnKeg2.TabIndex = 352
        Me.btnKeg2.Text = "&Ubah"
        Me.btnKeg2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnKeg2.UseVisualStyleBackColor = True
        '
        'btnKeg3
        '
        Me.btnKeg3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnKeg3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeg3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.btnKeg3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKeg3.Location = New System.Drawing.Point(226, 134)
        Me.btnKeg3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnKeg3.Name = "btnKeg3"
        Me.btnKeg3.Size = New System.Drawing.Size(93, 35)
        Me.btnKeg3.TabIndex = 353
        Me.btnKeg3.Text = "&Simpan"
        Me.btnKeg3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnKeg3.UseVisualStyleBackColor = True
        '
        'btnKeg4
        '
        Me.btnKeg4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnKeg4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeg4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.btnKeg4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKeg4.Location = New System.Drawing.Point(332, 134)
        Me.btnKeg4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnKeg4.Name = "btnKeg4"
        Me.btnKeg4.Size = New System.Drawing.Size(93, 35)
        Me.btnKeg4.TabIndex = 354
        Me.btnKeg4.Text = "&Batal"
        Me.btnKeg4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnKeg4.UseVisualStyleBackColor = True
        '
        'txt0
        '
        Me.txt0.Location = New System.Drawing.Point(213, 16)
        Me.txt0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt0.Name = "txt0"
        Me.txt0.Size = New System.Drawing.Size(32, 26)
        Me.txt0.TabIndex = 369
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(9, 22)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(141, 25)
        Me.Label36.TabIndex = 377
        Me.Label36.Text = "Rincian Kegiatan"
        '
        'btnKeg5
        '
        Me.btnKeg5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnKeg5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeg5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.btnKeg5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKeg5.Location = New System.Drawing.Point(438, 134)
        Me.btnKeg5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnKeg5.Name = "btnKeg5"
        Me.btnKeg5.Size = New System.Drawing.Size(93, 35)
        Me.btnKeg5.TabIndex = 355
        Me.btnKeg5.Text = "&Hapus"
        Me.btnKeg5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnKeg5.UseVisualStyleBackColor = True
        '
        'txt2
        '
        Me.txt2.Location = New System.Drawing.Point(204, 51)
        Me.txt2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(84, 26)
        Me.txt2.TabIndex = 360
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(771, 91)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(78, 25)
        Me.Label37.TabIndex = 376
        Me.Label37.Text = "disetujui"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label45.Location = New System.Drawing.Point(9, 54)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(184, 25)
        Me.Label45.TabIndex = 364
        Me.Label45.Text = "Realisasi Angka Kredit"
        '
        'txt9
        '
        Me.txt9.Enabled = False
        Me.txt9.Location = New System.Drawing.Point(849, 88)
        Me.txt9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt9.Name = "txt9"
        Me.txt9.Size = New System.Drawing.Size(133, 26)
        Me.txt9.TabIndex = 359
        '
        'txt4
        '
        Me.txt4.Location = New System.Drawing.Point(204, 88)
        Me.txt4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt4.Name = "txt4"
        Me.txt4.Size = New System.Drawing.Size(84, 26)
        Me.txt4.TabIndex = 347
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label38.Location = New System.Drawing.Point(771, 54)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(78, 25)
        Me.Label38.TabIndex = 375
        Me.Label38.Text = "disetujui"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label44.Location = New System.Drawing.Point(9, 91)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(139, 25)
        Me.Label44.TabIndex = 365
        Me.Label44.Text = "Realisasi Output"
        '
        'txt7
        '
        Me.txt7.Enabled = False
        Me.txt7.Location = New System.Drawing.Point(849, 51)
        Me.txt7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt7.Name = "txt7"
        Me.txt7.Size = New System.Drawing.Size(88, 26)
        Me.txt7.TabIndex = 358
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label43.Location = New System.Drawing.Point(502, 54)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(124, 25)
        Me.Label43.TabIndex = 366
        Me.Label43.Text = "Realisasi Mutu"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label39.Location = New System.Drawing.Point(291, 91)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(78, 25)
        Me.Label39.TabIndex = 374
        Me.Label39.Text = "disetujui"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label46.Location = New System.Drawing.Point(754, 140)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(95, 25)
        Me.Label46.TabIndex = 367
        Me.Label46.Text = "diverifikasi"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label42.Location = New System.Drawing.Point(552, 140)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(73, 25)
        Me.Label42.TabIndex = 367
        Me.Label42.Text = "Tanggal"
        '
        'txt5
        '
        Me.txt5.Enabled = False
        Me.txt5.Location = New System.Drawing.Point(369, 88)
        Me.txt5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt5.Name = "txt5"
        Me.txt5.Size = New System.Drawing.Size(88, 26)
        Me.txt5.TabIndex = 357
        '
        'dtKeg1
        '
        Me.dtKeg1.Enabled = False
        Me.dtKeg1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtKeg1.Location = New System.Drawing.Point(849, 136)
        Me.dtKeg1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtKeg1.Name = "dtKeg1"
        Me.dtKeg1.Size = New System.Drawing.Size(133, 26)
        Me.dtKeg1.TabIndex = 361
        '
        'dtKeg0
        '
        Me.dtKeg0.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtKeg0.Location = New System.Drawing.Point(628, 136)
        Me.dtKeg0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtKeg0.Name = "dtKeg0"
        Me.dtKeg0.Size = New System.Drawing.Size(115, 26)
        Me.dtKeg0.TabIndex = 361
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label40.Location = New System.Drawing.Point(291, 54)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(78, 25)
        Me.Label40.TabIndex = 373
        Me.Label40.Text = "disetujui"
        '
        'txt8
        '
        Me.txt8.Location = New System.Drawing.Point(628, 88)
        Me.txt8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt8.Name = "txt8"
        Me.txt8.Size = New System.Drawing.Size(132, 26)
        Me.txt8.TabIndex = 349
        '
        'txt3
        '
        Me.txt3.Enabled = False
        Me.txt3.Location = New System.Drawing.Point(369, 51)
        Me.txt3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(88, 26)
        Me.txt3.TabIndex = 356
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label41.Location = New System.Drawing.Point(502, 91)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(123, 25)
        Me.Label41.TabIndex = 368
        Me.Label41.Text = "Realisasi Biaya"
        '
        'PgrdUrtugProg
        '
        Me.PgrdUrtugProg.Controls.Add(Me.grdUrtugProg)
        Me.PgrdUrtugProg.Dock = System.Windows.Forms.DockStyle.Left
        Me.PgrdUrtugProg.Location = New System.Drawing.Point(0, 0)
        Me.PgrdUrtugProg.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PgrdUrtugProg.Name = "PgrdUrtugProg"
        Me.PgrdUrtugProg.Size = New System.Drawing.Size(632, 89)
        Me.PgrdUrtugProg.TabIndex = 382
        '
        'grdUrtugProg
        '
        Me.grdUrtugProg.AllowUserToAddRows = False
        Me.grdUrtugProg.AllowUserToDeleteRows = False
        Me.grdUrtugProg.AllowUserToOrderColumns = True
        Me.grdUrtugProg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdUrtugProg.EnableHeadersVisualStyles = False
        Me.grdUrtugProg.Location = New System.Drawing.Point(42, 56)
        Me.grdUrtugProg.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grdUrtugProg.Name = "grdUrtugProg"
        Me.grdUrtugProg.ReadOnly = True
        Me.grdUrtugProg.Size = New System.Drawing.Size(564, 89)
        Me.grdUrtugProg.TabIndex = 0
        '
        'pTgsTam
        '
        Me.pTgsTam.Controls.Add(Me.PgrdTgsTam)
        Me.pTgsTam.Controls.Add(Me.Panel11)
        Me.pTgsTam.Location = New System.Drawing.Point(8, 309)
        Me.pTgsTam.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pTgsTam.Name = "pTgsTam"
        Me.pTgsTam.Size = New System.Drawing.Size(1510, 286)
        Me.pTgsTam.TabIndex = 331
        '
        'PgrdTgsTam
        '
        Me.PgrdTgsTam.Controls.Add(Me.grdTgsTam)
        Me.PgrdTgsTam.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PgrdTgsTam.Location = New System.Drawing.Point(0, 202)
        Me.PgrdTgsTam.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PgrdTgsTam.Name = "PgrdTgsTam"
        Me.PgrdTgsTam.Size = New System.Drawing.Size(1510, 84)
        Me.PgrdTgsTam.TabIndex = 1
        '
        'grdTgsTam
        '
        Me.grdTgsTam.AllowUserToAddRows = False
        Me.grdTgsTam.AllowUserToDeleteRows = False
        Me.grdTgsTam.AllowUserToOrderColumns = True
        Me.grdTgsTam.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdTgsTam.EnableHeadersVisualStyles = False
        Me.grdTgsTam.Location = New System.Drawing.Point(0, 10)
        Me.grdTgsTam.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grdTgsTam.Name = "grdTgsTam"
        Me.grdTgsTam.ReadOnly = True
        Me.grdTgsTam.Size = New System.Drawing.Size(1388, 54)
        Me.grdTgsTam.TabIndex = 0
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.BtPBB5)
        Me.Panel11.Controls.Add(Me.BtPBB4)
        Me.Panel11.Controls.Add(Me.txtTgsTam2)
        Me.Panel11.Controls.Add(Me.chkTgsTam)
        Me.Panel11.Controls.Add(Me.txtTgsTam1)
        Me.Panel11.Controls.Add(Me.txtTgsTam0)
        Me.Panel11.Controls.Add(Me.dtKeg)
        Me.Panel11.Controls.Add(Me.Label47)
        Me.Panel11.Controls.Add(Me.Label52)
        Me.Panel11.Controls.Add(Me.cmbTgs)
        Me.Panel11.Controls.Add(Me.Label54)
        Me.Panel11.Controls.Add(Me.BtPBB3)
        Me.Panel11.Controls.Add(Me.BtPBB2)
        Me.Panel11.Controls.Add(Me.BtPBB1)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1510, 202)
        Me.Panel11.TabIndex = 0
        '
        'BtPBB5
        '
        Me.BtPBB5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtPBB5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtPBB5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtPBB5.Location = New System.Drawing.Point(510, 154)
        Me.BtPBB5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtPBB5.Name = "BtPBB5"
        Me.BtPBB5.Size = New System.Drawing.Size(112, 35)
        Me.BtPBB5.TabIndex = 361
        Me.BtPBB5.Text = "&Hapus"
        Me.BtPBB5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtPBB5.UseVisualStyleBackColor = True
        '
        'BtPBB4
        '
        Me.BtPBB4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtPBB4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtPBB4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtPBB4.Location = New System.Drawing.Point(388, 154)
        Me.BtPBB4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtPBB4.Name = "BtPBB4"
        Me.BtPBB4.Size = New System.Drawing.Size(112, 35)
        Me.BtPBB4.TabIndex = 360
        Me.BtPBB4.Text = "&Batal"
        Me.BtPBB4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtPBB4.UseVisualStyleBackColor = True
        '
        'txtTgsTam2
        '
        Me.txtTgsTam2.Location = New System.Drawing.Point(432, 157)
        Me.txtTgsTam2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTgsTam2.Name = "txtTgsTam2"
        Me.txtTgsTam2.Size = New System.Drawing.Size(62, 26)
        Me.txtTgsTam2.TabIndex = 369
        '
        'chkTgsTam
        '
        Me.chkTgsTam.AutoSize = True
        Me.chkTgsTam.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.chkTgsTam.Location = New System.Drawing.Point(472, 102)
        Me.chkTgsTam.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.chkTgsTam.Name = "chkTgsTam"
        Me.chkTgsTam.Size = New System.Drawing.Size(226, 24)
        Me.chkTgsTam.TabIndex = 368
        Me.chkTgsTam.Text = "Disetujui Atasan Langsung"
        Me.chkTgsTam.UseVisualStyleBackColor = True
        '
        'txtTgsTam1
        '
        Me.txtTgsTam1.Location = New System.Drawing.Point(208, 58)
        Me.txtTgsTam1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTgsTam1.Name = "txtTgsTam1"
        Me.txtTgsTam1.Size = New System.Drawing.Size(1252, 26)
        Me.txtTgsTam1.TabIndex = 366
        '
        'txtTgsTam0
        '
        Me.txtTgsTam0.Location = New System.Drawing.Point(530, 157)
        Me.txtTgsTam0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTgsTam0.Name = "txtTgsTam0"
        Me.txtTgsTam0.Size = New System.Drawing.Size(62, 26)
        Me.txtTgsTam0.TabIndex = 365
        '
        'dtKeg
        '
        Me.dtKeg.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtKeg.Location = New System.Drawing.Point(208, 98)
        Me.dtKeg.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtKeg.Name = "dtKeg"
        Me.dtKeg.Size = New System.Drawing.Size(178, 26)
        Me.dtKeg.TabIndex = 356
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label47.Location = New System.Drawing.Point(22, 105)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(133, 20)
        Me.Label47.TabIndex = 364
        Me.Label47.Text = "Tanggal Kegiatan"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label52.Location = New System.Drawing.Point(22, 65)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(133, 20)
        Me.Label52.TabIndex = 363
        Me.Label52.Text = "Tugas Tambahan"
        '
        'cmbTgs
        '
        Me.cmbTgs.FormattingEnabled = True
        Me.cmbTgs.Items.AddRange(New Object() {"SURAT KEPUTUSAN BUPATI", "SURAT KEPUTUSAN KEPALA", "SURAT TUGAS", "LAINNYA"})
        Me.cmbTgs.Location = New System.Drawing.Point(208, 22)
        Me.cmbTgs.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbTgs.Name = "cmbTgs"
        Me.cmbTgs.Size = New System.Drawing.Size(466, 28)
        Me.cmbTgs.TabIndex = 355
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Label54.Location = New System.Drawing.Point(22, 28)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(94, 20)
        Me.Label54.TabIndex = 362
        Me.Label54.Text = "Jenis Tugas"
        '
        'BtPBB3
        '
        Me.BtPBB3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtPBB3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtPBB3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtPBB3.Location = New System.Drawing.Point(267, 154)
        Me.BtPBB3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtPBB3.Name = "BtPBB3"
        Me.BtPBB3.Size = New System.Drawing.Size(112, 35)
        Me.BtPBB3.TabIndex = 359
        Me.BtPBB3.Text = "&Simpan"
        Me.BtPBB3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtPBB3.UseVisualStyleBackColor = True
        '
        'BtPBB2
        '
        Me.BtPBB2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtPBB2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtPBB2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtPBB2.Location = New System.Drawing.Point(146, 154)
        Me.BtPBB2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtPBB2.Name = "BtPBB2"
        Me.BtPBB2.Size = New System.Drawing.Size(112, 35)
        Me.BtPBB2.TabIndex = 358
        Me.BtPBB2.Text = "&Ubah"
        Me.BtPBB2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtPBB2.UseVisualStyleBackColor = True
        '
        'BtPBB1
        '
        Me.BtPBB1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtPBB1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtPBB1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtPBB1.Location = New System.Drawing.Point(24, 154)
        Me.BtPBB1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtPBB1.Name = "BtPBB1"
        Me.BtPBB1.Size = New System.Drawing.Size(112, 35)
        Me.BtPBB1.TabIndex = 357
        Me.BtPBB1.Text = "&Tambah"
        Me.BtPBB1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtPBB1.UseVisualStyleBackColor = True
        '
        'pSKP
        '
        Me.pSKP.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.pSKP.Controls.Add(Me.pGRDSKP)
        Me.pSKP.Controls.Add(Me.Panel4)
        Me.pSKP.Dock = System.Windows.Forms.DockStyle.Top
        Me.pSKP.Location = New System.Drawing.Point(0, 0)
        Me.pSKP.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pSKP.Name = "pSKP"
        Me.pSKP.Size = New System.Drawing.Size(1621, 300)
        Me.pSKP.TabIndex = 0
        '
        'pGRDSKP
        '
        Me.pGRDSKP.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.pGRDSKP.Controls.Add(Me.grdSKP)
        Me.pGRDSKP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pGRDSKP.Location = New System.Drawing.Point(454, 0)
        Me.pGRDSKP.Name = "pGRDSKP"
        Me.pGRDSKP.Size = New System.Drawing.Size(1167, 300)
        Me.pGRDSKP.TabIndex = 3
        '
        'grdSKP
        '
        Me.grdSKP.AllowUserToAddRows = False
        Me.grdSKP.AllowUserToDeleteRows = False
        Me.grdSKP.AllowUserToOrderColumns = True
        Me.grdSKP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdSKP.EnableHeadersVisualStyles = False
        Me.grdSKP.Location = New System.Drawing.Point(40, 25)
        Me.grdSKP.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grdSKP.Name = "grdSKP"
        Me.grdSKP.ReadOnly = True
        Me.grdSKP.Size = New System.Drawing.Size(666, 112)
        Me.grdSKP.TabIndex = 1
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Panel4.Controls.Add(Me.Button2)
        Me.Panel4.Controls.Add(Me.KritNPK)
        Me.Panel4.Controls.Add(Me.btnRefresh)
        Me.Panel4.Controls.Add(Me.tSKP10)
        Me.Panel4.Controls.Add(Me.tSKP1)
        Me.Panel4.Controls.Add(Me.tSKP0)
        Me.Panel4.Controls.Add(Me.tSKP2)
        Me.Panel4.Controls.Add(Me.tSKP3)
        Me.Panel4.Controls.Add(Me.lblT3)
        Me.Panel4.Controls.Add(Me.tSKP4)
        Me.Panel4.Controls.Add(Me.lblT4)
        Me.Panel4.Controls.Add(Me.tSKP5)
        Me.Panel4.Controls.Add(Me.tSKP6)
        Me.Panel4.Controls.Add(Me.tSKP9)
        Me.Panel4.Controls.Add(Me.tSKP8)
        Me.Panel4.Controls.Add(Me.lblT0)
        Me.Panel4.Controls.Add(Me.tSKP7)
        Me.Panel4.Controls.Add(Me.lblT1)
        Me.Panel4.Controls.Add(Me.lblT8)
        Me.Panel4.Controls.Add(Me.lblT2)
        Me.Panel4.Controls.Add(Me.lblT7)
        Me.Panel4.Controls.Add(Me.lblT5)
        Me.Panel4.Controls.Add(Me.lblT6)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(454, 300)
        Me.Panel4.TabIndex = 0
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(216, 254)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(224, 35)
        Me.Button2.TabIndex = 359
        Me.Button2.Text = "&CETAK PRESTASI KERJA"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = True
        '
        'KritNPK
        '
        Me.KritNPK.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.KritNPK.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.KritNPK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.KritNPK.Location = New System.Drawing.Point(14, 211)
        Me.KritNPK.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.KritNPK.MaxLength = 300
        Me.KritNPK.Multiline = True
        Me.KritNPK.Name = "KritNPK"
        Me.KritNPK.ReadOnly = True
        Me.KritNPK.Size = New System.Drawing.Size(185, 31)
        Me.KritNPK.TabIndex = 358
        Me.KritNPK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnRefresh
        '
        Me.btnRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRefresh.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRefresh.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.btnRefresh.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRefresh.Location = New System.Drawing.Point(14, 254)
        Me.btnRefresh.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(185, 35)
        Me.btnRefresh.TabIndex = 352
        Me.btnRefresh.Text = "&REFRESH"
        Me.btnRefresh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'tSKP10
        '
        Me.tSKP10.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.tSKP10.Font = New System.Drawing.Font("Segoe UI", 7.0!)
        Me.tSKP10.Location = New System.Drawing.Point(289, 258)
        Me.tSKP10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tSKP10.MaxLength = 20
        Me.tSKP10.Name = "tSKP10"
        Me.tSKP10.Size = New System.Drawing.Size(13, 26)
        Me.tSKP10.TabIndex = 331
        '
        'tSKP1
        '
        Me.tSKP1.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.tSKP1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.tSKP1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.tSKP1.Location = New System.Drawing.Point(119, 14)
        Me.tSKP1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tSKP1.MaxLength = 10
        Me.tSKP1.Multiline = True
        Me.tSKP1.Name = "tSKP1"
        Me.tSKP1.ReadOnly = True
        Me.tSKP1.Size = New System.Drawing.Size(80, 31)
        Me.tSKP1.TabIndex = 321
        Me.tSKP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tSKP0
        '
        Me.tSKP0.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.tSKP0.Font = New System.Drawing.Font("Segoe UI", 7.0!)
        Me.tSKP0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.tSKP0.Location = New System.Drawing.Point(308, 258)
        Me.tSKP0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tSKP0.MaxLength = 10
        Me.tSKP0.Name = "tSKP0"
        Me.tSKP0.Size = New System.Drawing.Size(13, 26)
        Me.tSKP0.TabIndex = 321
        '
        'tSKP2
        '
        Me.tSKP2.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.tSKP2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.tSKP2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.tSKP2.Location = New System.Drawing.Point(119, 53)
        Me.tSKP2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tSKP2.MaxLength = 10
        Me.tSKP2.Multiline = True
        Me.tSKP2.Name = "tSKP2"
        Me.tSKP2.ReadOnly = True
        Me.tSKP2.Size = New System.Drawing.Size(80, 31)
        Me.tSKP2.TabIndex = 321
        Me.tSKP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tSKP3
        '
        Me.tSKP3.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.tSKP3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.tSKP3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.tSKP3.Location = New System.Drawing.Point(379, 14)
        Me.tSKP3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tSKP3.MaxLength = 10
        Me.tSKP3.Multiline = True
        Me.tSKP3.Name = "tSKP3"
        Me.tSKP3.ReadOnly = True
        Me.tSKP3.Size = New System.Drawing.Size(61, 31)
        Me.tSKP3.TabIndex = 321
        Me.tSKP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblT3
        '
        Me.lblT3.AutoSize = True
        Me.lblT3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblT3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.lblT3.Location = New System.Drawing.Point(263, 56)
        Me.lblT3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblT3.Name = "lblT3"
        Me.lblT3.Size = New System.Drawing.Size(106, 25)
        Me.lblT3.TabIndex = 322
        Me.lblT3.Text = "INTEGRITAS"
        Me.lblT3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tSKP4
        '
        Me.tSKP4.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.tSKP4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.tSKP4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.tSKP4.Location = New System.Drawing.Point(379, 53)
        Me.tSKP4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tSKP4.MaxLength = 10
        Me.tSKP4.Multiline = True
        Me.tSKP4.Name = "tSKP4"
        Me.tSKP4.ReadOnly = True
        Me.tSKP4.Size = New System.Drawing.Size(61, 31)
        Me.tSKP4.TabIndex = 323
        Me.tSKP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblT4
        '
        Me.lblT4.AutoSize = True
        Me.lblT4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblT4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.lblT4.Location = New System.Drawing.Point(266, 95)
        Me.lblT4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblT4.Name = "lblT4"
        Me.lblT4.Size = New System.Drawing.Size(103, 25)
        Me.lblT4.TabIndex = 324
        Me.lblT4.Text = "KOMITMEN"
        Me.lblT4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tSKP5
        '
        Me.tSKP5.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.tSKP5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.tSKP5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.tSKP5.Location = New System.Drawing.Point(379, 92)
        Me.tSKP5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tSKP5.MaxLength = 10
        Me.tSKP5.Multiline = True
        Me.tSKP5.Name = "tSKP5"
        Me.tSKP5.ReadOnly = True
        Me.tSKP5.Size = New System.Drawing.Size(61, 31)
        Me.tSKP5.TabIndex = 325
        Me.tSKP5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tSKP6
        '
        Me.tSKP6.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.tSKP6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.tSKP6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.tSKP6.Location = New System.Drawing.Point(379, 131)
        Me.tSKP6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tSKP6.MaxLength = 10
        Me.tSKP6.Multiline = True
        Me.tSKP6.Name = "tSKP6"
        Me.tSKP6.ReadOnly = True
        Me.tSKP6.Size = New System.Drawing.Size(61, 31)
        Me.tSKP6.TabIndex = 326
        Me.tSKP6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tSKP9
        '
        Me.tSKP9.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.tSKP9.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.tSKP9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.tSKP9.Location = New System.Drawing.Point(14, 134)
        Me.tSKP9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tSKP9.MaxLength = 20
        Me.tSKP9.Multiline = True
        Me.tSKP9.Name = "tSKP9"
        Me.tSKP9.ReadOnly = True
        Me.tSKP9.Size = New System.Drawing.Size(185, 67)
        Me.tSKP9.TabIndex = 327
        Me.tSKP9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tSKP8
        '
        Me.tSKP8.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.tSKP8.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.tSKP8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.tSKP8.Location = New System.Drawing.Point(379, 211)
        Me.tSKP8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tSKP8.MaxLength = 20
        Me.tSKP8.Multiline = True
        Me.tSKP8.Name = "tSKP8"
        Me.tSKP8.ReadOnly = True
        Me.tSKP8.Size = New System.Drawing.Size(61, 31)
        Me.tSKP8.TabIndex = 327
        Me.tSKP8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblT0
        '
        Me.lblT0.AutoSize = True
        Me.lblT0.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblT0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.lblT0.Location = New System.Drawing.Point(41, 17)
        Me.lblT0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblT0.Name = "lblT0"
        Me.lblT0.Size = New System.Drawing.Size(70, 25)
        Me.lblT0.TabIndex = 328
        Me.lblT0.Text = "TAHUN"
        Me.lblT0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tSKP7
        '
        Me.tSKP7.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.tSKP7.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.tSKP7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.tSKP7.Location = New System.Drawing.Point(379, 170)
        Me.tSKP7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tSKP7.MaxLength = 20
        Me.tSKP7.Multiline = True
        Me.tSKP7.Name = "tSKP7"
        Me.tSKP7.ReadOnly = True
        Me.tSKP7.Size = New System.Drawing.Size(61, 31)
        Me.tSKP7.TabIndex = 327
        Me.tSKP7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblT1
        '
        Me.lblT1.AutoSize = True
        Me.lblT1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblT1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.lblT1.Location = New System.Drawing.Point(69, 56)
        Me.lblT1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblT1.Name = "lblT1"
        Me.lblT1.Size = New System.Drawing.Size(42, 25)
        Me.lblT1.TabIndex = 328
        Me.lblT1.Text = "SKP"
        Me.lblT1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblT8
        '
        Me.lblT8.AutoSize = True
        Me.lblT8.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblT8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.lblT8.Location = New System.Drawing.Point(11, 104)
        Me.lblT8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblT8.Name = "lblT8"
        Me.lblT8.Size = New System.Drawing.Size(190, 25)
        Me.lblT8.TabIndex = 330
        Me.lblT8.Text = "NILAI PRESTASI KERJA"
        Me.lblT8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblT2
        '
        Me.lblT2.AutoSize = True
        Me.lblT2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblT2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.lblT2.Location = New System.Drawing.Point(259, 17)
        Me.lblT2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblT2.Name = "lblT2"
        Me.lblT2.Size = New System.Drawing.Size(110, 25)
        Me.lblT2.TabIndex = 328
        Me.lblT2.Text = "PELAYANAN"
        Me.lblT2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblT7
        '
        Me.lblT7.AutoSize = True
        Me.lblT7.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblT7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.lblT7.Location = New System.Drawing.Point(229, 214)
        Me.lblT7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblT7.Name = "lblT7"
        Me.lblT7.Size = New System.Drawing.Size(140, 25)
        Me.lblT7.TabIndex = 330
        Me.lblT7.Text = "KEPEMIMPINAN"
        Me.lblT7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblT5
        '
        Me.lblT5.AutoSize = True
        Me.lblT5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblT5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.lblT5.Location = New System.Drawing.Point(288, 134)
        Me.lblT5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblT5.Name = "lblT5"
        Me.lblT5.Size = New System.Drawing.Size(81, 25)
        Me.lblT5.TabIndex = 329
        Me.lblT5.Text = "DISIPLIN"
        Me.lblT5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblT6
        '
        Me.lblT6.AutoSize = True
        Me.lblT6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblT6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.lblT6.Location = New System.Drawing.Point(258, 173)
        Me.lblT6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblT6.Name = "lblT6"
        Me.lblT6.Size = New System.Drawing.Size(111, 25)
        Me.lblT6.TabIndex = 330
        Me.lblT6.Text = "KERJASAMA"
        Me.lblT6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frm70_SKP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1821, 954)
        Me.Controls.Add(Me.pCenter)
        Me.Controls.Add(Me.pLeftMenu)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "frm70_SKP"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pLeftMenu.ResumeLayout(False)
        Me.pTop.ResumeLayout(False)
        Me.pTop.PerformLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pCenter.ResumeLayout(False)
        Me.pUtama.ResumeLayout(False)
        Me.pKontrak.ResumeLayout(False)
        Me.PgrdSkpDet.ResumeLayout(False)
        CType(Me.grdSkpDet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pUrtug.ResumeLayout(False)
        Me.pgrdUrtug.ResumeLayout(False)
        CType(Me.grdUrtug, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.pProgres.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.PgrdUrtugProgDetil.ResumeLayout(False)
        CType(Me.grdUrtugProgDetil, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.PgrdUrtugProg.ResumeLayout(False)
        CType(Me.grdUrtugProg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pTgsTam.ResumeLayout(False)
        Me.PgrdTgsTam.ResumeLayout(False)
        CType(Me.grdTgsTam, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.pSKP.ResumeLayout(False)
        Me.pGRDSKP.ResumeLayout(False)
        CType(Me.grdSKP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
