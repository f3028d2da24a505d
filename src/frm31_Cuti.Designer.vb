<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm31_Cuti
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm31_Cuti))
        Me.pTop = New System.Windows.Forms.Panel()
        Me.lblCuti = New System.Windows.Forms.Label()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.myGrd = New System.Windows.Forms.DataGridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.chkAll = New System.Windows.Forms.CheckBox()
        Me.tU2 = New System.Windows.Forms.TextBox()
        Me.cmbTh = New System.Windows.Forms.ComboBox()
        Me.btnExcel = New System.Windows.Forms.Button()
        Me.txtNama = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.t2 = New System.Windows.Forms.TextBox()
        Me.txtJenis = New System.Windows.Forms.TextBox()
        Me.L2 = New System.Windows.Forms.Label()
        Me.pAmbil = New System.Windows.Forms.Panel()
        Me.chkCetak = New System.Windows.Forms.CheckBox()
        Me.txtNipAmbil = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tU6 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.bTnAmbil1 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.dtU3 = New System.Windows.Forms.DateTimePicker()
        Me.cBu = New System.Windows.Forms.ComboBox()
        Me.btnTampil = New System.Windows.Forms.Button()
        Me.TxStat = New System.Windows.Forms.TextBox()
        Me.cB0 = New System.Windows.Forms.ComboBox()
        Me.btnTMS = New System.Windows.Forms.Button()
        Me.btnSelesai = New System.Windows.Forms.Button()
        Me.btnCetak = New System.Windows.Forms.Button()
        Me.btnSimpan = New System.Windows.Forms.Button()
        Me.t3 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.t1 = New System.Windows.Forms.TextBox()
        Me.dtU5 = New System.Windows.Forms.DateTimePicker()
        Me.dtU4 = New System.Windows.Forms.DateTimePicker()
        Me.dtU2 = New System.Windows.Forms.DateTimePicker()
        Me.t0 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lSatya0 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tU4 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pTop.SuspendLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.myGrd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.pAmbil.SuspendLayout()
        Me.SuspendLayout()
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.pTop.Controls.Add(Me.lblCuti)
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Controls.Add(Me.Label42)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(1863, 98)
        Me.pTop.TabIndex = 372
        '
        'lblCuti
        '
        Me.lblCuti.AutoSize = True
        Me.lblCuti.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lblCuti.ForeColor = System.Drawing.Color.Ivory
        Me.lblCuti.Location = New System.Drawing.Point(120, 64)
        Me.lblCuti.Name = "lblCuti"
        Me.lblCuti.Size = New System.Drawing.Size(73, 28)
        Me.lblCuti.TabIndex = 306
        Me.lblCuti.Text = "Jumlah"
        '
        'PicX
        '
        Me.PicX.Image = My.Resources.Resources.LeftArrowWhite
        Me.PicX.Location = New System.Drawing.Point(12, 7)
        Me.PicX.Name = "PicX"
        Me.PicX.Size = New System.Drawing.Size(86, 85)
        Me.PicX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicX.TabIndex = 305
        Me.PicX.TabStop = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Segoe UI", 24.0!)
        Me.Label42.ForeColor = System.Drawing.Color.Ivory
        Me.Label42.Location = New System.Drawing.Point(114, -4)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(473, 65)
        Me.Label42.TabIndex = 304
        Me.Label42.Text = "Progres Layanan Cuti"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 98)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1863, 575)
        Me.Panel1.TabIndex = 373
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.myGrd)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 251)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1863, 324)
        Me.Panel3.TabIndex = 2
        '
        'myGrd
        '
        Me.myGrd.AllowUserToAddRows = False
        Me.myGrd.AllowUserToDeleteRows = False
        Me.myGrd.AllowUserToOrderColumns = True
        Me.myGrd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.myGrd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.myGrd.EnableHeadersVisualStyles = False
        Me.myGrd.Location = New System.Drawing.Point(0, 0)
        Me.myGrd.Name = "myGrd"
        Me.myGrd.RowTemplate.Height = 28
        Me.myGrd.Size = New System.Drawing.Size(1863, 324)
        Me.myGrd.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.Controls.Add(Me.chkAll)
        Me.Panel2.Controls.Add(Me.tU2)
        Me.Panel2.Controls.Add(Me.cmbTh)
        Me.Panel2.Controls.Add(Me.btnExcel)
        Me.Panel2.Controls.Add(Me.txtNama)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.t2)
        Me.Panel2.Controls.Add(Me.txtJenis)
        Me.Panel2.Controls.Add(Me.L2)
        Me.Panel2.Controls.Add(Me.pAmbil)
        Me.Panel2.Controls.Add(Me.cBu)
        Me.Panel2.Controls.Add(Me.btnTampil)
        Me.Panel2.Controls.Add(Me.TxStat)
        Me.Panel2.Controls.Add(Me.cB0)
        Me.Panel2.Controls.Add(Me.btnTMS)
        Me.Panel2.Controls.Add(Me.btnSelesai)
        Me.Panel2.Controls.Add(Me.btnCetak)
        Me.Panel2.Controls.Add(Me.btnSimpan)
        Me.Panel2.Controls.Add(Me.t3)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.t1)
        Me.Panel2.Controls.Add(Me.dtU5)
        Me.Panel2.Controls.Add(Me.dtU4)
        Me.Panel2.Controls.Add(Me.dtU2)
        Me.Panel2.Controls.Add(Me.t0)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.lSatya0)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.tU4)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1863, 251)
        Me.Panel2.TabIndex = 1
        '
        'chkAll
        '
        Me.chkAll.AutoSize = True
        Me.chkAll.Location = New System.Drawing.Point(1583, 158)
        Me.chkAll.Name = "chkAll"
        Me.chkAll.Size = New System.Drawing.Size(118, 24)
        Me.chkAll.TabIndex = 426
        Me.chkAll.Text = "Pilih Semua"
        Me.chkAll.UseVisualStyleBackColor = True
        '
        'tU2
        '
        Me.tU2.BackColor = System.Drawing.Color.White
        Me.tU2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.tU2.Location = New System.Drawing.Point(508, 39)
        Me.tU2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tU2.MaxLength = 600
        Me.tU2.Name = "tU2"
        Me.tU2.Size = New System.Drawing.Size(323, 31)
        Me.tU2.TabIndex = 407
        '
        'cmbTh
        '
        Me.cmbTh.FormattingEnabled = True
        Me.cmbTh.Items.AddRange(New Object() {"2015", "2016", "2017", "2018", "2019", "2020"})
        Me.cmbTh.Location = New System.Drawing.Point(1325, 68)
        Me.cmbTh.Name = "cmbTh"
        Me.cmbTh.Size = New System.Drawing.Size(117, 28)
        Me.cmbTh.TabIndex = 425
        '
        'btnExcel
        '
        Me.btnExcel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExcel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnExcel.Location = New System.Drawing.Point(1324, 116)
        Me.btnExcel.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(131, 35)
        Me.btnExcel.TabIndex = 424
        Me.btnExcel.Text = "&Exp Excel"
        Me.btnExcel.UseVisualStyleBackColor = True
        '
        'txtNama
        '
        Me.txtNama.BackColor = System.Drawing.Color.White
        Me.txtNama.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtNama.Location = New System.Drawing.Point(1324, 195)
        Me.txtNama.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtNama.MaxLength = 600
        Me.txtNama.Name = "txtNama"
        Me.txtNama.Size = New System.Drawing.Size(437, 31)
        Me.txtNama.TabIndex = 422
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(1319, 158)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 25)
        Me.Label2.TabIndex = 423
        Me.Label2.Text = "Cari Nama"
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
        Me.t2.Size = New System.Drawing.Size(354, 77)
        Me.t2.TabIndex = 407
        '
        'txtJenis
        '
        Me.txtJenis.BackColor = System.Drawing.Color.White
        Me.txtJenis.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtJenis.Location = New System.Drawing.Point(278, 182)
        Me.txtJenis.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtJenis.MaxLength = 600
        Me.txtJenis.Name = "txtJenis"
        Me.txtJenis.ReadOnly = True
        Me.txtJenis.Size = New System.Drawing.Size(82, 31)
        Me.txtJenis.TabIndex = 421
        '
        'L2
        '
        Me.L2.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(104, Byte), Integer))
        Me.L2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2.ForeColor = System.Drawing.Color.White
        Me.L2.Location = New System.Drawing.Point(1078, 15)
        Me.L2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(207, 41)
        Me.L2.TabIndex = 420
        Me.L2.Text = "PENGAMBILAN"
        Me.L2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pAmbil
        '
        Me.pAmbil.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(104, Byte), Integer))
        Me.pAmbil.Controls.Add(Me.chkCetak)
        Me.pAmbil.Controls.Add(Me.txtNipAmbil)
        Me.pAmbil.Controls.Add(Me.Label3)
        Me.pAmbil.Controls.Add(Me.tU6)
        Me.pAmbil.Controls.Add(Me.Label4)
        Me.pAmbil.Controls.Add(Me.bTnAmbil1)
        Me.pAmbil.Controls.Add(Me.Label10)
        Me.pAmbil.Controls.Add(Me.dtU3)
        Me.pAmbil.Location = New System.Drawing.Point(868, 59)
        Me.pAmbil.Name = "pAmbil"
        Me.pAmbil.Size = New System.Drawing.Size(417, 167)
        Me.pAmbil.TabIndex = 419
        '
        'chkCetak
        '
        Me.chkCetak.AutoSize = True
        Me.chkCetak.Location = New System.Drawing.Point(206, 129)
        Me.chkCetak.Name = "chkCetak"
        Me.chkCetak.Size = New System.Drawing.Size(178, 24)
        Me.chkCetak.TabIndex = 418
        Me.chkCetak.Text = "Cetak Tanda Terima"
        Me.chkCetak.UseVisualStyleBackColor = True
        '
        'txtNipAmbil
        '
        Me.txtNipAmbil.BackColor = System.Drawing.Color.White
        Me.txtNipAmbil.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtNipAmbil.Location = New System.Drawing.Point(139, 7)
        Me.txtNipAmbil.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtNipAmbil.MaxLength = 600
        Me.txtNipAmbil.Name = "txtNipAmbil"
        Me.txtNipAmbil.Size = New System.Drawing.Size(261, 31)
        Me.txtNipAmbil.TabIndex = 416
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(92, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 25)
        Me.Label3.TabIndex = 417
        Me.Label3.Text = "Nip"
        '
        'tU6
        '
        Me.tU6.BackColor = System.Drawing.Color.White
        Me.tU6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.tU6.Location = New System.Drawing.Point(140, 45)
        Me.tU6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tU6.MaxLength = 600
        Me.tU6.Name = "tU6"
        Me.tU6.Size = New System.Drawing.Size(261, 31)
        Me.tU6.TabIndex = 407
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(11, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(121, 25)
        Me.Label4.TabIndex = 408
        Me.Label4.Text = "Nomor Ambil"
        '
        'bTnAmbil1
        '
        Me.bTnAmbil1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bTnAmbil1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bTnAmbil1.Location = New System.Drawing.Point(55, 123)
        Me.bTnAmbil1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.bTnAmbil1.Name = "bTnAmbil1"
        Me.bTnAmbil1.Size = New System.Drawing.Size(119, 35)
        Me.bTnAmbil1.TabIndex = 414
        Me.bTnAmbil1.Text = "&Ambil"
        Me.bTnAmbil1.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(59, 85)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(73, 25)
        Me.Label10.TabIndex = 408
        Me.Label10.Text = "Tanggal"
        '
        'dtU3
        '
        Me.dtU3.CalendarFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtU3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtU3.Location = New System.Drawing.Point(140, 82)
        Me.dtU3.Name = "dtU3"
        Me.dtU3.Size = New System.Drawing.Size(142, 26)
        Me.dtU3.TabIndex = 415
        '
        'cBu
        '
        Me.cBu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cBu.FormattingEnabled = True
        Me.cBu.Location = New System.Drawing.Point(982, 81)
        Me.cBu.Name = "cBu"
        Me.cBu.Size = New System.Drawing.Size(297, 33)
        Me.cBu.TabIndex = 417
        '
        'btnTampil
        '
        Me.btnTampil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTampil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTampil.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTampil.Location = New System.Drawing.Point(1098, 191)
        Me.btnTampil.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnTampil.Name = "btnTampil"
        Me.btnTampil.Size = New System.Drawing.Size(181, 45)
        Me.btnTampil.TabIndex = 410
        Me.btnTampil.Text = "&Tampilkan Semua"
        Me.btnTampil.UseVisualStyleBackColor = True
        '
        'TxStat
        '
        Me.TxStat.BackColor = System.Drawing.Color.White
        Me.TxStat.Font = New System.Drawing.Font("Segoe UI", 7.0!)
        Me.TxStat.Location = New System.Drawing.Point(698, 42)
        Me.TxStat.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TxStat.MaxLength = 600
        Me.TxStat.Name = "TxStat"
        Me.TxStat.ReadOnly = True
        Me.TxStat.Size = New System.Drawing.Size(43, 26)
        Me.TxStat.TabIndex = 407
        '
        'cB0
        '
        Me.cB0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cB0.FormattingEnabled = True
        Me.cB0.Location = New System.Drawing.Point(921, 148)
        Me.cB0.Name = "cB0"
        Me.cB0.Size = New System.Drawing.Size(358, 33)
        Me.cB0.TabIndex = 409
        '
        'btnTMS
        '
        Me.btnTMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTMS.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTMS.Location = New System.Drawing.Point(665, 191)
        Me.btnTMS.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnTMS.Name = "btnTMS"
        Me.btnTMS.Size = New System.Drawing.Size(166, 35)
        Me.btnTMS.TabIndex = 414
        Me.btnTMS.Text = "&TMS/ RESET"
        Me.btnTMS.UseVisualStyleBackColor = True
        '
        'btnSelesai
        '
        Me.btnSelesai.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelesai.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSelesai.Location = New System.Drawing.Point(737, 153)
        Me.btnSelesai.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnSelesai.Name = "btnSelesai"
        Me.btnSelesai.Size = New System.Drawing.Size(94, 35)
        Me.btnSelesai.TabIndex = 413
        Me.btnSelesai.Text = "&Selesai"
        Me.btnSelesai.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSelesai.UseVisualStyleBackColor = True
        '
        'btnCetak
        '
        Me.btnCetak.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCetak.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCetak.Location = New System.Drawing.Point(737, 115)
        Me.btnCetak.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnCetak.Name = "btnCetak"
        Me.btnCetak.Size = New System.Drawing.Size(94, 35)
        Me.btnCetak.TabIndex = 413
        Me.btnCetak.Text = "&Cetak"
        Me.btnCetak.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCetak.UseVisualStyleBackColor = True
        '
        'btnSimpan
        '
        Me.btnSimpan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSimpan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSimpan.Location = New System.Drawing.Point(737, 78)
        Me.btnSimpan.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnSimpan.Name = "btnSimpan"
        Me.btnSimpan.Size = New System.Drawing.Size(94, 35)
        Me.btnSimpan.TabIndex = 413
        Me.btnSimpan.Text = "&Simpan"
        Me.btnSimpan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSimpan.UseVisualStyleBackColor = True
        '
        't3
        '
        Me.t3.BackColor = System.Drawing.Color.White
        Me.t3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.t3.Location = New System.Drawing.Point(151, 42)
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
        Me.Label7.Location = New System.Drawing.Point(916, 87)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 25)
        Me.Label7.TabIndex = 416
        Me.Label7.Text = "Status"
        '
        't1
        '
        Me.t1.BackColor = System.Drawing.Color.White
        Me.t1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.t1.Location = New System.Drawing.Point(33, 81)
        Me.t1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t1.MaxLength = 600
        Me.t1.Name = "t1"
        Me.t1.ReadOnly = True
        Me.t1.Size = New System.Drawing.Size(354, 31)
        Me.t1.TabIndex = 407
        '
        'dtU5
        '
        Me.dtU5.CalendarFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtU5.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtU5.Location = New System.Drawing.Point(508, 200)
        Me.dtU5.Name = "dtU5"
        Me.dtU5.Size = New System.Drawing.Size(150, 26)
        Me.dtU5.TabIndex = 415
        '
        'dtU4
        '
        Me.dtU4.CalendarFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtU4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtU4.Location = New System.Drawing.Point(508, 162)
        Me.dtU4.Name = "dtU4"
        Me.dtU4.Size = New System.Drawing.Size(150, 26)
        Me.dtU4.TabIndex = 415
        '
        'dtU2
        '
        Me.dtU2.CalendarFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtU2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtU2.Location = New System.Drawing.Point(508, 82)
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
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(28, 119)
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
        Me.Label1.Location = New System.Drawing.Point(916, 120)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(159, 25)
        Me.Label1.TabIndex = 408
        Me.Label1.Text = "Pilih Jenis Layanan:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(580, 124)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(41, 25)
        Me.Label13.TabIndex = 408
        Me.Label13.Text = "hari"
        '
        'lSatya0
        '
        Me.lSatya0.AutoSize = True
        Me.lSatya0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lSatya0.Location = New System.Drawing.Point(418, 124)
        Me.lSatya0.Name = "lSatya0"
        Me.lSatya0.Size = New System.Drawing.Size(82, 25)
        Me.lSatya0.TabIndex = 408
        Me.lSatya0.Text = "Lamanya"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(429, 201)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(71, 25)
        Me.Label12.TabIndex = 408
        Me.Label12.Text = "Sampai"
        '
        'tU4
        '
        Me.tU4.BackColor = System.Drawing.Color.White
        Me.tU4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.tU4.Location = New System.Drawing.Point(508, 121)
        Me.tU4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tU4.MaxLength = 600
        Me.tU4.Name = "tU4"
        Me.tU4.ReadOnly = True
        Me.tU4.Size = New System.Drawing.Size(65, 31)
        Me.tU4.TabIndex = 407
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(456, 163)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(44, 25)
        Me.Label11.TabIndex = 408
        Me.Label11.Text = "Dari"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(418, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 25)
        Me.Label5.TabIndex = 408
        Me.Label5.Text = "No Surat"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(427, 83)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 25)
        Me.Label6.TabIndex = 408
        Me.Label6.Text = "Tanggal"
        '
        'frm31_Cuti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1863, 673)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm31_Cuti"
        Me.Text = "Pemrosesan Layanan Cuti"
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
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pTop As System.Windows.Forms.Panel
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents t2 As System.Windows.Forms.TextBox
    Friend WithEvents txtJenis As System.Windows.Forms.TextBox
    Friend WithEvents L2 As System.Windows.Forms.Label
    Friend WithEvents pAmbil As System.Windows.Forms.Panel
    Friend WithEvents tU6 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents bTnAmbil1 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents dtU3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents cBu As System.Windows.Forms.ComboBox
    Friend WithEvents btnTampil As System.Windows.Forms.Button
    Friend WithEvents TxStat As System.Windows.Forms.TextBox
    Friend WithEvents cB0 As System.Windows.Forms.ComboBox
    Friend WithEvents btnTMS As System.Windows.Forms.Button
    Friend WithEvents btnSimpan As System.Windows.Forms.Button
    Friend WithEvents t3 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents t1 As System.Windows.Forms.TextBox
    Friend WithEvents dtU2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents t0 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tU2 As System.Windows.Forms.TextBox
    Friend WithEvents lSatya0 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents myGrd As System.Windows.Forms.DataGridView
    Friend WithEvents dtU5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtU4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents tU4 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents btnCetak As System.Windows.Forms.Button
    Friend WithEvents btnSelesai As System.Windows.Forms.Button
    Friend WithEvents txtNama As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnExcel As System.Windows.Forms.Button
    Friend WithEvents cmbTh As System.Windows.Forms.ComboBox
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents txtNipAmbil As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblCuti As System.Windows.Forms.Label
    Friend WithEvents chkCetak As System.Windows.Forms.CheckBox
    Friend WithEvents chkAll As System.Windows.Forms.CheckBox
End Class
