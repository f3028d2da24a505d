<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm38_ProsesKGB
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm38_ProsesKGB))
        Me.pTop = New System.Windows.Forms.Panel()
        Me.lblBerkala = New System.Windows.Forms.Label()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.txtU5 = New System.Windows.Forms.TextBox()
        Me.txtU6 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtU4 = New System.Windows.Forms.TextBox()
        Me.txtU3 = New System.Windows.Forms.TextBox()
        Me.txtU2 = New System.Windows.Forms.TextBox()
        Me.txtU1 = New System.Windows.Forms.TextBox()
        Me.txtU0 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.BtnUExp = New System.Windows.Forms.Button()
        Me.BtnUp = New System.Windows.Forms.Button()
        Me.btnUc = New System.Windows.Forms.Button()
        Me.btnUh = New System.Windows.Forms.Button()
        Me.btnUb = New System.Windows.Forms.Button()
        Me.btnUs = New System.Windows.Forms.Button()
        Me.btnTampilkan = New System.Windows.Forms.Button()
        Me.btnUu = New System.Windows.Forms.Button()
        Me.btnUt = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.grdBerkala = New System.Windows.Forms.DataGridView()
        Me.cmbTh = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbBln = New System.Windows.Forms.ComboBox()
        Me.pTop.SuspendLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.grdBerkala, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.pTop.Controls.Add(Me.lblBerkala)
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Controls.Add(Me.Label42)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(1388, 98)
        Me.pTop.TabIndex = 373
        '
        'lblBerkala
        '
        Me.lblBerkala.AutoSize = True
        Me.lblBerkala.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lblBerkala.ForeColor = System.Drawing.Color.Ivory
        Me.lblBerkala.Location = New System.Drawing.Point(120, 64)
        Me.lblBerkala.Name = "lblBerkala"
        Me.lblBerkala.Size = New System.Drawing.Size(73, 28)
        Me.lblBerkala.TabIndex = 306
        Me.lblBerkala.Text = "Jumlah"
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
        Me.Label42.Size = New System.Drawing.Size(664, 65)
        Me.Label42.TabIndex = 304
        Me.Label42.Text = "Layanan Kenaikan Gaji Berkala"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.LightSlateGray
        Me.Panel6.Controls.Add(Me.cmbBln)
        Me.Panel6.Controls.Add(Me.Label1)
        Me.Panel6.Controls.Add(Me.cmbTh)
        Me.Panel6.Controls.Add(Me.txtU5)
        Me.Panel6.Controls.Add(Me.txtU6)
        Me.Panel6.Controls.Add(Me.Label10)
        Me.Panel6.Controls.Add(Me.txtU4)
        Me.Panel6.Controls.Add(Me.txtU3)
        Me.Panel6.Controls.Add(Me.txtU2)
        Me.Panel6.Controls.Add(Me.txtU1)
        Me.Panel6.Controls.Add(Me.txtU0)
        Me.Panel6.Controls.Add(Me.Label23)
        Me.Panel6.Controls.Add(Me.Label21)
        Me.Panel6.Controls.Add(Me.Label9)
        Me.Panel6.Controls.Add(Me.Label5)
        Me.Panel6.Controls.Add(Me.Label8)
        Me.Panel6.Controls.Add(Me.BtnUExp)
        Me.Panel6.Controls.Add(Me.BtnUp)
        Me.Panel6.Controls.Add(Me.btnUc)
        Me.Panel6.Controls.Add(Me.btnUh)
        Me.Panel6.Controls.Add(Me.btnUb)
        Me.Panel6.Controls.Add(Me.btnUs)
        Me.Panel6.Controls.Add(Me.btnTampilkan)
        Me.Panel6.Controls.Add(Me.btnUu)
        Me.Panel6.Controls.Add(Me.btnUt)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 98)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1388, 253)
        Me.Panel6.TabIndex = 379
        '
        'txtU5
        '
        Me.txtU5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU5.Enabled = False
        Me.txtU5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.txtU5.Location = New System.Drawing.Point(850, 122)
        Me.txtU5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU5.MaxLength = 600
        Me.txtU5.Multiline = True
        Me.txtU5.Name = "txtU5"
        Me.txtU5.ReadOnly = True
        Me.txtU5.Size = New System.Drawing.Size(494, 61)
        Me.txtU5.TabIndex = 395
        '
        'txtU6
        '
        Me.txtU6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU6.Enabled = False
        Me.txtU6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.txtU6.Location = New System.Drawing.Point(850, 193)
        Me.txtU6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU6.MaxLength = 600
        Me.txtU6.Name = "txtU6"
        Me.txtU6.ReadOnly = True
        Me.txtU6.Size = New System.Drawing.Size(254, 28)
        Me.txtU6.TabIndex = 395
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(755, 196)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(79, 20)
        Me.Label10.TabIndex = 391
        Me.Label10.Text = "Golongan"
        '
        'txtU4
        '
        Me.txtU4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU4.Enabled = False
        Me.txtU4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.txtU4.Location = New System.Drawing.Point(868, 138)
        Me.txtU4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU4.MaxLength = 600
        Me.txtU4.Name = "txtU4"
        Me.txtU4.ReadOnly = True
        Me.txtU4.Size = New System.Drawing.Size(97, 28)
        Me.txtU4.TabIndex = 399
        '
        'txtU3
        '
        Me.txtU3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU3.Enabled = False
        Me.txtU3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.txtU3.Location = New System.Drawing.Point(850, 85)
        Me.txtU3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU3.MaxLength = 600
        Me.txtU3.Name = "txtU3"
        Me.txtU3.ReadOnly = True
        Me.txtU3.Size = New System.Drawing.Size(494, 28)
        Me.txtU3.TabIndex = 395
        '
        'txtU2
        '
        Me.txtU2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU2.Enabled = False
        Me.txtU2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.txtU2.Location = New System.Drawing.Point(850, 48)
        Me.txtU2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU2.MaxLength = 600
        Me.txtU2.Name = "txtU2"
        Me.txtU2.ReadOnly = True
        Me.txtU2.Size = New System.Drawing.Size(494, 28)
        Me.txtU2.TabIndex = 395
        '
        'txtU1
        '
        Me.txtU1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU1.Enabled = False
        Me.txtU1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.txtU1.Location = New System.Drawing.Point(850, 11)
        Me.txtU1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU1.MaxLength = 600
        Me.txtU1.Name = "txtU1"
        Me.txtU1.ReadOnly = True
        Me.txtU1.Size = New System.Drawing.Size(214, 28)
        Me.txtU1.TabIndex = 395
        '
        'txtU0
        '
        Me.txtU0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU0.Enabled = False
        Me.txtU0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.txtU0.Location = New System.Drawing.Point(698, 13)
        Me.txtU0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU0.MaxLength = 2
        Me.txtU0.Name = "txtU0"
        Me.txtU0.ReadOnly = True
        Me.txtU0.Size = New System.Drawing.Size(97, 26)
        Me.txtU0.TabIndex = 392
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(34, 18)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(54, 20)
        Me.Label23.TabIndex = 391
        Me.Label23.Text = "Tahun"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(756, 124)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(78, 20)
        Me.Label21.TabIndex = 391
        Me.Label21.Text = "Unit Kerja"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(767, 85)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 20)
        Me.Label9.TabIndex = 391
        Me.Label9.Text = "Jabatan"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(783, 51)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 20)
        Me.Label5.TabIndex = 391
        Me.Label5.Text = "Nama"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(799, 15)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 20)
        Me.Label8.TabIndex = 390
        Me.Label8.Text = "NIP"
        '
        'BtnUExp
        '
        Me.BtnUExp.BackColor = System.Drawing.Color.LightSlateGray
        Me.BtnUExp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnUExp.ForeColor = System.Drawing.Color.White
        Me.BtnUExp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnUExp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnUExp.Location = New System.Drawing.Point(582, 11)
        Me.BtnUExp.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnUExp.Name = "BtnUExp"
        Me.BtnUExp.Size = New System.Drawing.Size(94, 35)
        Me.BtnUExp.TabIndex = 380
        Me.BtnUExp.Text = "&Eksport"
        Me.BtnUExp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnUExp.UseVisualStyleBackColor = False
        '
        'BtnUp
        '
        Me.BtnUp.BackColor = System.Drawing.Color.LightSlateGray
        Me.BtnUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnUp.ForeColor = System.Drawing.Color.White
        Me.BtnUp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnUp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnUp.Location = New System.Drawing.Point(640, 69)
        Me.BtnUp.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnUp.Name = "BtnUp"
        Me.BtnUp.Size = New System.Drawing.Size(94, 35)
        Me.BtnUp.TabIndex = 380
        Me.BtnUp.Text = "&Proses"
        Me.BtnUp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnUp.UseVisualStyleBackColor = False
        '
        'btnUc
        '
        Me.btnUc.BackColor = System.Drawing.Color.LightSlateGray
        Me.btnUc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUc.ForeColor = System.Drawing.Color.White
        Me.btnUc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUc.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnUc.Location = New System.Drawing.Point(535, 69)
        Me.btnUc.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUc.Name = "btnUc"
        Me.btnUc.Size = New System.Drawing.Size(94, 35)
        Me.btnUc.TabIndex = 380
        Me.btnUc.Text = "&Cetak"
        Me.btnUc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUc.UseVisualStyleBackColor = False
        '
        'btnUh
        '
        Me.btnUh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUh.ForeColor = System.Drawing.Color.White
        Me.btnUh.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUh.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnUh.Location = New System.Drawing.Point(425, 69)
        Me.btnUh.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUh.Name = "btnUh"
        Me.btnUh.Size = New System.Drawing.Size(94, 35)
        Me.btnUh.TabIndex = 380
        Me.btnUh.Text = "&Hapus"
        Me.btnUh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUh.UseVisualStyleBackColor = True
        '
        'btnUb
        '
        Me.btnUb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUb.ForeColor = System.Drawing.Color.White
        Me.btnUb.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUb.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnUb.Location = New System.Drawing.Point(321, 69)
        Me.btnUb.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUb.Name = "btnUb"
        Me.btnUb.Size = New System.Drawing.Size(94, 35)
        Me.btnUb.TabIndex = 379
        Me.btnUb.Text = "&Batal"
        Me.btnUb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUb.UseVisualStyleBackColor = True
        '
        'btnUs
        '
        Me.btnUs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUs.ForeColor = System.Drawing.Color.White
        Me.btnUs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUs.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnUs.Location = New System.Drawing.Point(217, 69)
        Me.btnUs.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUs.Name = "btnUs"
        Me.btnUs.Size = New System.Drawing.Size(94, 35)
        Me.btnUs.TabIndex = 378
        Me.btnUs.Text = "&Simpan"
        Me.btnUs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUs.UseVisualStyleBackColor = True
        '
        'btnTampilkan
        '
        Me.btnTampilkan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTampilkan.ForeColor = System.Drawing.Color.White
        Me.btnTampilkan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTampilkan.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnTampilkan.Location = New System.Drawing.Point(435, 11)
        Me.btnTampilkan.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnTampilkan.Name = "btnTampilkan"
        Me.btnTampilkan.Size = New System.Drawing.Size(139, 35)
        Me.btnTampilkan.TabIndex = 377
        Me.btnTampilkan.Text = "&Tampilkan"
        Me.btnTampilkan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnTampilkan.UseVisualStyleBackColor = True
        '
        'btnUu
        '
        Me.btnUu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUu.ForeColor = System.Drawing.Color.White
        Me.btnUu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUu.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnUu.Location = New System.Drawing.Point(113, 69)
        Me.btnUu.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUu.Name = "btnUu"
        Me.btnUu.Size = New System.Drawing.Size(94, 35)
        Me.btnUu.TabIndex = 377
        Me.btnUu.Text = "&Ubah"
        Me.btnUu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUu.UseVisualStyleBackColor = True
        '
        'btnUt
        '
        Me.btnUt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUt.ForeColor = System.Drawing.Color.White
        Me.btnUt.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUt.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnUt.Location = New System.Drawing.Point(9, 69)
        Me.btnUt.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUt.Name = "btnUt"
        Me.btnUt.Size = New System.Drawing.Size(94, 35)
        Me.btnUt.TabIndex = 376
        Me.btnUt.Text = "&Tambah"
        Me.btnUt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUt.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.grdBerkala)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 351)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1388, 286)
        Me.Panel2.TabIndex = 380
        '
        'grdBerkala
        '
        Me.grdBerkala.AllowUserToAddRows = False
        Me.grdBerkala.AllowUserToDeleteRows = False
        Me.grdBerkala.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdBerkala.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdBerkala.EnableHeadersVisualStyles = False
        Me.grdBerkala.Location = New System.Drawing.Point(0, 0)
        Me.grdBerkala.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grdBerkala.Name = "grdBerkala"
        Me.grdBerkala.ReadOnly = True
        Me.grdBerkala.Size = New System.Drawing.Size(1388, 286)
        Me.grdBerkala.TabIndex = 375
        '
        'cmbTh
        '
        Me.cmbTh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.cmbTh.FormattingEnabled = True
        Me.cmbTh.Location = New System.Drawing.Point(108, 13)
        Me.cmbTh.Name = "cmbTh"
        Me.cmbTh.Size = New System.Drawing.Size(99, 30)
        Me.cmbTh.TabIndex = 420
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(229, 18)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 20)
        Me.Label1.TabIndex = 421
        Me.Label1.Text = "Bulan"
        '
        'cmbBln
        '
        Me.cmbBln.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.cmbBln.FormattingEnabled = True
        Me.cmbBln.Location = New System.Drawing.Point(303, 13)
        Me.cmbBln.Name = "cmbBln"
        Me.cmbBln.Size = New System.Drawing.Size(99, 30)
        Me.cmbBln.TabIndex = 422
        '
        'frm38_ProsesKGB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1388, 637)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm38_ProsesKGB"
        Me.Text = "frm38_ProsesKGB"
        Me.pTop.ResumeLayout(False)
        Me.pTop.PerformLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.grdBerkala, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pTop As System.Windows.Forms.Panel
    Friend WithEvents lblBerkala As System.Windows.Forms.Label
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents txtU5 As System.Windows.Forms.TextBox
    Friend WithEvents txtU4 As System.Windows.Forms.TextBox
    Friend WithEvents txtU6 As System.Windows.Forms.TextBox
    Friend WithEvents txtU3 As System.Windows.Forms.TextBox
    Friend WithEvents txtU2 As System.Windows.Forms.TextBox
    Friend WithEvents txtU1 As System.Windows.Forms.TextBox
    Friend WithEvents txtU0 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents BtnUExp As System.Windows.Forms.Button
    Friend WithEvents BtnUp As System.Windows.Forms.Button
    Friend WithEvents btnUc As System.Windows.Forms.Button
    Friend WithEvents btnUh As System.Windows.Forms.Button
    Friend WithEvents btnUb As System.Windows.Forms.Button
    Friend WithEvents btnUs As System.Windows.Forms.Button
    Friend WithEvents btnTampilkan As System.Windows.Forms.Button
    Friend WithEvents btnUu As System.Windows.Forms.Button
    Friend WithEvents btnUt As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents grdBerkala As System.Windows.Forms.DataGridView
    Friend WithEvents cmbTh As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbBln As System.Windows.Forms.ComboBox
End Class
