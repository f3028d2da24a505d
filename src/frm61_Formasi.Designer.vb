<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm61_Formasi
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm61_Formasi))
        Me.pTop = New System.Windows.Forms.Panel()
        Me.pMain = New System.Windows.Forms.Panel()
        Me.pDGV = New System.Windows.Forms.Panel()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.pMainHead = New System.Windows.Forms.Panel()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.txt8 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt7 = New System.Windows.Forms.TextBox()
        Me.txt6 = New System.Windows.Forms.TextBox()
        Me.txt5 = New System.Windows.Forms.TextBox()
        Me.txt4 = New System.Windows.Forms.TextBox()
        Me.txt3 = New System.Windows.Forms.TextBox()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.lblUnor = New System.Windows.Forms.Label()
        Me.prog = New System.Windows.Forms.ProgressBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt0 = New System.Windows.Forms.TextBox()
        Me.txtUnor = New System.Windows.Forms.TextBox()
        Me.btnTampilkan = New System.Windows.Forms.Button()
        Me.btnBatal = New System.Windows.Forms.Button()
        Me.btnSimpan = New System.Windows.Forms.Button()
        Me.btnS = New System.Windows.Forms.Button()
        Me.btnCetak = New System.Windows.Forms.Button()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pTop.SuspendLayout()
        Me.pMain.SuspendLayout()
        Me.pDGV.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pMainHead.SuspendLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.DarkSlateGray
        Me.pTop.Controls.Add(Me.PictureBox1)
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(1337, 96)
        Me.pTop.TabIndex = 231
        '
        'pMain
        '
        Me.pMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.pMain.Controls.Add(Me.pDGV)
        Me.pMain.Controls.Add(Me.pMainHead)
        Me.pMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pMain.Location = New System.Drawing.Point(0, 96)
        Me.pMain.Name = "pMain"
        Me.pMain.Size = New System.Drawing.Size(1337, 618)
        Me.pMain.TabIndex = 232
        '
        'pDGV
        '
        Me.pDGV.Controls.Add(Me.DGV)
        Me.pDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pDGV.Location = New System.Drawing.Point(0, 237)
        Me.pDGV.Name = "pDGV"
        Me.pDGV.Size = New System.Drawing.Size(1337, 381)
        Me.pDGV.TabIndex = 2
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.AllowUserToDeleteRows = False
        Me.DGV.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV.EnableHeadersVisualStyles = False
        Me.DGV.Location = New System.Drawing.Point(34, 26)
        Me.DGV.Name = "DGV"
        Me.DGV.ReadOnly = True
        Me.DGV.RowTemplate.Height = 28
        Me.DGV.Size = New System.Drawing.Size(1266, 364)
        Me.DGV.TabIndex = 1
        '
        'pMainHead
        '
        Me.pMainHead.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.pMainHead.Controls.Add(Me.btnTampilkan)
        Me.pMainHead.Controls.Add(Me.txt8)
        Me.pMainHead.Controls.Add(Me.btnBatal)
        Me.pMainHead.Controls.Add(Me.btnSimpan)
        Me.pMainHead.Controls.Add(Me.Label5)
        Me.pMainHead.Controls.Add(Me.Label4)
        Me.pMainHead.Controls.Add(Me.Label3)
        Me.pMainHead.Controls.Add(Me.txt7)
        Me.pMainHead.Controls.Add(Me.txt6)
        Me.pMainHead.Controls.Add(Me.txt5)
        Me.pMainHead.Controls.Add(Me.txt4)
        Me.pMainHead.Controls.Add(Me.txt3)
        Me.pMainHead.Controls.Add(Me.txt2)
        Me.pMainHead.Controls.Add(Me.lblUnor)
        Me.pMainHead.Controls.Add(Me.btnS)
        Me.pMainHead.Controls.Add(Me.prog)
        Me.pMainHead.Controls.Add(Me.btnCetak)
        Me.pMainHead.Controls.Add(Me.Label1)
        Me.pMainHead.Controls.Add(Me.txt1)
        Me.pMainHead.Controls.Add(Me.Label2)
        Me.pMainHead.Controls.Add(Me.txt0)
        Me.pMainHead.Controls.Add(Me.txtUnor)
        Me.pMainHead.Dock = System.Windows.Forms.DockStyle.Top
        Me.pMainHead.Location = New System.Drawing.Point(0, 0)
        Me.pMainHead.Name = "pMainHead"
        Me.pMainHead.Size = New System.Drawing.Size(1337, 237)
        Me.pMainHead.TabIndex = 1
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
        '
        'txt8
        '
        Me.txt8.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.txt8.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt8.ForeColor = System.Drawing.Color.White
        Me.txt8.Location = New System.Drawing.Point(202, 101)
        Me.txt8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt8.MaxLength = 300
        Me.txt8.Name = "txt8"
        Me.txt8.ReadOnly = True
        Me.txt8.Size = New System.Drawing.Size(280, 31)
        Me.txt8.TabIndex = 456
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!)
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(90, 183)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 25)
        Me.Label5.TabIndex = 453
        Me.Label5.Text = "Formasi"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(49, 104)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 25)
        Me.Label4.TabIndex = 452
        Me.Label4.Text = "Jenis Jabatan"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(490, 104)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(115, 25)
        Me.Label3.TabIndex = 451
        Me.Label3.Text = "Kelas Jabatan"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt7
        '
        Me.txt7.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.txt7.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt7.ForeColor = System.Drawing.Color.White
        Me.txt7.Location = New System.Drawing.Point(170, 180)
        Me.txt7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt7.MaxLength = 3
        Me.txt7.Name = "txt7"
        Me.txt7.Size = New System.Drawing.Size(32, 31)
        Me.txt7.TabIndex = 450
        '
        'txt6
        '
        Me.txt6.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.txt6.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt6.ForeColor = System.Drawing.Color.White
        Me.txt6.Location = New System.Drawing.Point(170, 141)
        Me.txt6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt6.MaxLength = 300
        Me.txt6.Name = "txt6"
        Me.txt6.ReadOnly = True
        Me.txt6.Size = New System.Drawing.Size(757, 31)
        Me.txt6.TabIndex = 449
        '
        'txt5
        '
        Me.txt5.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.txt5.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt5.ForeColor = System.Drawing.Color.White
        Me.txt5.Location = New System.Drawing.Point(613, 101)
        Me.txt5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt5.MaxLength = 3
        Me.txt5.Name = "txt5"
        Me.txt5.Size = New System.Drawing.Size(32, 31)
        Me.txt5.TabIndex = 448
        '
        'txt4
        '
        Me.txt4.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.txt4.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt4.ForeColor = System.Drawing.Color.White
        Me.txt4.Location = New System.Drawing.Point(170, 101)
        Me.txt4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt4.MaxLength = 300
        Me.txt4.Name = "txt4"
        Me.txt4.ReadOnly = True
        Me.txt4.Size = New System.Drawing.Size(24, 31)
        Me.txt4.TabIndex = 447
        '
        'txt3
        '
        Me.txt3.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.txt3.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3.ForeColor = System.Drawing.Color.White
        Me.txt3.Location = New System.Drawing.Point(170, 62)
        Me.txt3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt3.MaxLength = 300
        Me.txt3.Name = "txt3"
        Me.txt3.ReadOnly = True
        Me.txt3.Size = New System.Drawing.Size(757, 31)
        Me.txt3.TabIndex = 446
        '
        'txt2
        '
        Me.txt2.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.txt2.Font = New System.Drawing.Font("Segoe UI Semilight", 7.0!)
        Me.txt2.ForeColor = System.Drawing.Color.White
        Me.txt2.Location = New System.Drawing.Point(222, 14)
        Me.txt2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt2.MaxLength = 300
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(16, 26)
        Me.txt2.TabIndex = 445
        '
        'lblUnor
        '
        Me.lblUnor.AutoSize = True
        Me.lblUnor.Font = New System.Drawing.Font("Segoe UI Semilight", 10.0!)
        Me.lblUnor.ForeColor = System.Drawing.Color.White
        Me.lblUnor.Location = New System.Drawing.Point(368, 13)
        Me.lblUnor.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblUnor.Name = "lblUnor"
        Me.lblUnor.Size = New System.Drawing.Size(163, 28)
        Me.lblUnor.TabIndex = 444
        Me.lblUnor.Text = "Perangkat Daerah"
        Me.lblUnor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'prog
        '
        Me.prog.Location = New System.Drawing.Point(734, 196)
        Me.prog.Name = "prog"
        Me.prog.Size = New System.Drawing.Size(520, 23)
        Me.prog.TabIndex = 439
        Me.prog.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(74, 65)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 25)
        Me.Label1.TabIndex = 212
        Me.Label1.Text = "Unit Kerja"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt1
        '
        Me.txt1.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.txt1.Font = New System.Drawing.Font("Segoe UI Semilight", 7.0!)
        Me.txt1.ForeColor = System.Drawing.Color.White
        Me.txt1.Location = New System.Drawing.Point(211, 14)
        Me.txt1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt1.MaxLength = 300
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(14, 26)
        Me.txt1.TabIndex = 211
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(90, 144)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 25)
        Me.Label2.TabIndex = 210
        Me.Label2.Text = "Jabatan"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt0
        '
        Me.txt0.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.txt0.Font = New System.Drawing.Font("Segoe UI Semilight", 7.0!)
        Me.txt0.ForeColor = System.Drawing.Color.White
        Me.txt0.Location = New System.Drawing.Point(196, 14)
        Me.txt0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt0.MaxLength = 300
        Me.txt0.Name = "txt0"
        Me.txt0.Size = New System.Drawing.Size(18, 26)
        Me.txt0.TabIndex = 209
        '
        'txtUnor
        '
        Me.txtUnor.Font = New System.Drawing.Font("Calibri", 7.0!)
        Me.txtUnor.Location = New System.Drawing.Point(260, 15)
        Me.txtUnor.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtUnor.MaxLength = 300
        Me.txtUnor.Name = "txtUnor"
        Me.txtUnor.Size = New System.Drawing.Size(18, 25)
        Me.txtUnor.TabIndex = 443
        '
        'btnTampilkan
        '
        Me.btnTampilkan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTampilkan.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTampilkan.ForeColor = System.Drawing.Color.White
        Me.btnTampilkan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTampilkan.ImageIndex = 3
        Me.btnTampilkan.ImageList = Me.ImageList1
        Me.btnTampilkan.Location = New System.Drawing.Point(170, 8)
        Me.btnTampilkan.Name = "btnTampilkan"
        Me.btnTampilkan.Size = New System.Drawing.Size(133, 38)
        Me.btnTampilkan.TabIndex = 0
        Me.btnTampilkan.Text = "Tampilkan"
        Me.btnTampilkan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnTampilkan.UseVisualStyleBackColor = True
        '
        'btnBatal
        '
        Me.btnBatal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBatal.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBatal.ForeColor = System.Drawing.Color.White
        Me.btnBatal.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBatal.ImageIndex = 3
        Me.btnBatal.ImageList = Me.ImageList1
        Me.btnBatal.Location = New System.Drawing.Point(449, 183)
        Me.btnBatal.Name = "btnBatal"
        Me.btnBatal.Size = New System.Drawing.Size(118, 38)
        Me.btnBatal.TabIndex = 455
        Me.btnBatal.Text = "Batal"
        Me.btnBatal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBatal.UseVisualStyleBackColor = True
        '
        'btnSimpan
        '
        Me.btnSimpan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSimpan.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSimpan.ForeColor = System.Drawing.Color.White
        Me.btnSimpan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSimpan.ImageIndex = 2
        Me.btnSimpan.ImageList = Me.ImageList1
        Me.btnSimpan.Location = New System.Drawing.Point(306, 183)
        Me.btnSimpan.Name = "btnSimpan"
        Me.btnSimpan.Size = New System.Drawing.Size(118, 38)
        Me.btnSimpan.TabIndex = 454
        Me.btnSimpan.Text = "Simpan"
        Me.btnSimpan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSimpan.UseVisualStyleBackColor = True
        '
        'btnS
        '
        Me.btnS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS.ForeColor = System.Drawing.Color.White
        Me.btnS.ImageIndex = 5
        Me.btnS.ImageList = Me.ImageList1
        Me.btnS.Location = New System.Drawing.Point(325, 11)
        Me.btnS.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnS.Name = "btnS"
        Me.btnS.Size = New System.Drawing.Size(35, 32)
        Me.btnS.TabIndex = 442
        Me.btnS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnS.UseVisualStyleBackColor = True
        '
        'btnCetak
        '
        Me.btnCetak.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCetak.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCetak.ForeColor = System.Drawing.Color.White
        Me.btnCetak.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCetak.ImageIndex = 6
        Me.btnCetak.ImageList = Me.ImageList1
        Me.btnCetak.Location = New System.Drawing.Point(595, 183)
        Me.btnCetak.Name = "btnCetak"
        Me.btnCetak.Size = New System.Drawing.Size(115, 38)
        Me.btnCetak.TabIndex = 1
        Me.btnCetak.Text = "Cetak"
        Me.btnCetak.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCetak.UseVisualStyleBackColor = True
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
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.SIPINTER.My.Resources.Resources.headrepa
        Me.PictureBox1.Location = New System.Drawing.Point(102, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(777, 85)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 436
        Me.PictureBox1.TabStop = False
        '
        'frm61_Formasi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1337, 714)
        Me.Controls.Add(Me.pMain)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm61_Formasi"
        Me.Text = "Pengaturan Formasi"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pTop.ResumeLayout(False)
        Me.pMain.ResumeLayout(False)
        Me.pDGV.ResumeLayout(False)
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pMainHead.ResumeLayout(False)
        Me.pMainHead.PerformLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pTop As System.Windows.Forms.Panel
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents pMain As System.Windows.Forms.Panel
    Friend WithEvents pMainHead As System.Windows.Forms.Panel
    Friend WithEvents lblUnor As System.Windows.Forms.Label
    Friend WithEvents btnS As System.Windows.Forms.Button
    Friend WithEvents prog As System.Windows.Forms.ProgressBar
    Friend WithEvents btnCetak As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt0 As System.Windows.Forms.TextBox
    Friend WithEvents btnTampilkan As System.Windows.Forms.Button
    Friend WithEvents txtUnor As System.Windows.Forms.TextBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents pDGV As System.Windows.Forms.Panel
    Friend WithEvents DGV As System.Windows.Forms.DataGridView
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt7 As System.Windows.Forms.TextBox
    Friend WithEvents txt6 As System.Windows.Forms.TextBox
    Friend WithEvents txt5 As System.Windows.Forms.TextBox
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents btnBatal As System.Windows.Forms.Button
    Friend WithEvents btnSimpan As System.Windows.Forms.Button
    Friend WithEvents txt8 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
