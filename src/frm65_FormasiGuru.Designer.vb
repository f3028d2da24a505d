<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm65_FormasiGuru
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm65_FormasiGuru))
        Me.pTop = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.pMain = New System.Windows.Forms.Panel()
        Me.pDGV = New System.Windows.Forms.Panel()
        Me.pDGV1 = New System.Windows.Forms.Panel()
        Me.DGV1 = New System.Windows.Forms.DataGridView()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txt7 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt5 = New System.Windows.Forms.TextBox()
        Me.txt6 = New System.Windows.Forms.TextBox()
        Me.txt4 = New System.Windows.Forms.TextBox()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt3 = New System.Windows.Forms.TextBox()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.txt0 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Line1 = New System.Windows.Forms.Panel()
        Me.pic = New System.Windows.Forms.PictureBox()
        Me.pLeft = New System.Windows.Forms.Panel()
        Me.pDGV0 = New System.Windows.Forms.Panel()
        Me.DGV0 = New System.Windows.Forms.DataGridView()
        Me.txtForm = New System.Windows.Forms.TextBox()
        Me.txtMapel = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.pC = New System.Windows.Forms.Panel()
        Me.cmb0 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmb1 = New System.Windows.Forms.ComboBox()
        Me.prog = New System.Windows.Forms.ProgressBar()
        Me.btnTampilkan = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Line0 = New System.Windows.Forms.Panel()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.pTop.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pMain.SuspendLayout()
        Me.pDGV.SuspendLayout()
        Me.pDGV1.SuspendLayout()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pLeft.SuspendLayout()
        Me.pDGV0.SuspendLayout()
        CType(Me.DGV0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.pC.SuspendLayout()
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
        Me.pTop.Size = New System.Drawing.Size(1799, 96)
        Me.pTop.TabIndex = 232
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.headrepa
        Me.PictureBox1.Location = New System.Drawing.Point(102, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(777, 85)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 436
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
        'pMain
        '
        Me.pMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.pMain.Controls.Add(Me.pDGV)
        Me.pMain.Controls.Add(Me.pLeft)
        Me.pMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pMain.Location = New System.Drawing.Point(0, 96)
        Me.pMain.Name = "pMain"
        Me.pMain.Size = New System.Drawing.Size(1799, 545)
        Me.pMain.TabIndex = 331
        '
        'pDGV
        '
        Me.pDGV.Controls.Add(Me.pDGV1)
        Me.pDGV.Controls.Add(Me.Panel3)
        Me.pDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pDGV.Location = New System.Drawing.Point(676, 0)
        Me.pDGV.Name = "pDGV"
        Me.pDGV.Size = New System.Drawing.Size(1123, 545)
        Me.pDGV.TabIndex = 2
        '
        'pDGV1
        '
        Me.pDGV1.Controls.Add(Me.DGV1)
        Me.pDGV1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pDGV1.Location = New System.Drawing.Point(0, 236)
        Me.pDGV1.Name = "pDGV1"
        Me.pDGV1.Size = New System.Drawing.Size(1123, 309)
        Me.pDGV1.TabIndex = 478
        '
        'DGV1
        '
        Me.DGV1.AllowUserToAddRows = False
        Me.DGV1.AllowUserToDeleteRows = False
        Me.DGV1.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGV1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGV1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV1.EnableHeadersVisualStyles = False
        Me.DGV1.Location = New System.Drawing.Point(26, 24)
        Me.DGV1.Name = "DGV1"
        Me.DGV1.ReadOnly = True
        Me.DGV1.RowTemplate.Height = 28
        Me.DGV1.Size = New System.Drawing.Size(595, 213)
        Me.DGV1.TabIndex = 2
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.txt7)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.txt5)
        Me.Panel3.Controls.Add(Me.txt6)
        Me.Panel3.Controls.Add(Me.txt4)
        Me.Panel3.Controls.Add(Me.txt2)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.txt3)
        Me.Panel3.Controls.Add(Me.txt1)
        Me.Panel3.Controls.Add(Me.txt0)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Line1)
        Me.Panel3.Controls.Add(Me.pic)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1123, 236)
        Me.Panel3.TabIndex = 477
        '
        'txt7
        '
        Me.txt7.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.txt7.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt7.ForeColor = System.Drawing.Color.White
        Me.txt7.Location = New System.Drawing.Point(565, 104)
        Me.txt7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt7.MaxLength = 300
        Me.txt7.Name = "txt7"
        Me.txt7.ReadOnly = True
        Me.txt7.Size = New System.Drawing.Size(284, 31)
        Me.txt7.TabIndex = 490
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!)
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(222, 61)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(58, 25)
        Me.Label7.TabIndex = 489
        Me.Label7.Text = "Nama"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt5
        '
        Me.txt5.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.txt5.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt5.ForeColor = System.Drawing.Color.White
        Me.txt5.Location = New System.Drawing.Point(302, 183)
        Me.txt5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt5.MaxLength = 3
        Me.txt5.Name = "txt5"
        Me.txt5.ReadOnly = True
        Me.txt5.Size = New System.Drawing.Size(255, 31)
        Me.txt5.TabIndex = 483
        '
        'txt6
        '
        Me.txt6.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.txt6.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!)
        Me.txt6.ForeColor = System.Drawing.Color.White
        Me.txt6.Location = New System.Drawing.Point(565, 183)
        Me.txt6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt6.MaxLength = 3
        Me.txt6.Name = "txt6"
        Me.txt6.ReadOnly = True
        Me.txt6.Size = New System.Drawing.Size(284, 31)
        Me.txt6.TabIndex = 488
        '
        'txt4
        '
        Me.txt4.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.txt4.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!)
        Me.txt4.ForeColor = System.Drawing.Color.White
        Me.txt4.Location = New System.Drawing.Point(303, 183)
        Me.txt4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt4.MaxLength = 300
        Me.txt4.Name = "txt4"
        Me.txt4.ReadOnly = True
        Me.txt4.Size = New System.Drawing.Size(41, 31)
        Me.txt4.TabIndex = 487
        '
        'txt2
        '
        Me.txt2.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.txt2.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2.ForeColor = System.Drawing.Color.White
        Me.txt2.Location = New System.Drawing.Point(302, 104)
        Me.txt2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt2.MaxLength = 300
        Me.txt2.Name = "txt2"
        Me.txt2.ReadOnly = True
        Me.txt2.Size = New System.Drawing.Size(256, 31)
        Me.txt2.TabIndex = 486
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!)
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(225, 186)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 25)
        Me.Label5.TabIndex = 485
        Me.Label5.Text = "Tugas"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(209, 107)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 25)
        Me.Label4.TabIndex = 484
        Me.Label4.Text = "Jabatan"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt3
        '
        Me.txt3.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.txt3.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3.ForeColor = System.Drawing.Color.White
        Me.txt3.Location = New System.Drawing.Point(302, 144)
        Me.txt3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt3.MaxLength = 300
        Me.txt3.Name = "txt3"
        Me.txt3.ReadOnly = True
        Me.txt3.Size = New System.Drawing.Size(548, 31)
        Me.txt3.TabIndex = 482
        '
        'txt1
        '
        Me.txt1.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.txt1.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt1.ForeColor = System.Drawing.Color.White
        Me.txt1.Location = New System.Drawing.Point(302, 63)
        Me.txt1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt1.MaxLength = 300
        Me.txt1.Name = "txt1"
        Me.txt1.ReadOnly = True
        Me.txt1.Size = New System.Drawing.Size(546, 31)
        Me.txt1.TabIndex = 481
        '
        'txt0
        '
        Me.txt0.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.txt0.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt0.ForeColor = System.Drawing.Color.White
        Me.txt0.Location = New System.Drawing.Point(302, 22)
        Me.txt0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt0.MaxLength = 300
        Me.txt0.Name = "txt0"
        Me.txt0.ReadOnly = True
        Me.txt0.Size = New System.Drawing.Size(182, 31)
        Me.txt0.TabIndex = 480
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(241, 25)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 25)
        Me.Label1.TabIndex = 479
        Me.Label1.Text = "NIP"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(185, 147)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 25)
        Me.Label2.TabIndex = 478
        Me.Label2.Text = "Pendidikan"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.Color.White
        Me.Line1.Location = New System.Drawing.Point(13, 233)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(956, 1)
        Me.Line1.TabIndex = 477
        '
        'pic
        '
        Me.pic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic.Image = My.Resources.Resources.LogoLanrivik
        Me.pic.Location = New System.Drawing.Point(15, 15)
        Me.pic.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pic.Name = "pic"
        Me.pic.Size = New System.Drawing.Size(163, 199)
        Me.pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic.TabIndex = 476
        Me.pic.TabStop = False
        '
        'pLeft
        '
        Me.pLeft.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.pLeft.Controls.Add(Me.pDGV0)
        Me.pLeft.Controls.Add(Me.Panel2)
        Me.pLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pLeft.Location = New System.Drawing.Point(0, 0)
        Me.pLeft.Name = "pLeft"
        Me.pLeft.Size = New System.Drawing.Size(676, 545)
        Me.pLeft.TabIndex = 1
        '
        'pDGV0
        '
        Me.pDGV0.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.pDGV0.Controls.Add(Me.DGV0)
        Me.pDGV0.Controls.Add(Me.txtForm)
        Me.pDGV0.Controls.Add(Me.txtMapel)
        Me.pDGV0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pDGV0.Location = New System.Drawing.Point(0, 131)
        Me.pDGV0.Name = "pDGV0"
        Me.pDGV0.Size = New System.Drawing.Size(676, 414)
        Me.pDGV0.TabIndex = 475
        '
        'DGV0
        '
        Me.DGV0.AllowUserToAddRows = False
        Me.DGV0.AllowUserToDeleteRows = False
        Me.DGV0.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGV0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGV0.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV0.EnableHeadersVisualStyles = False
        Me.DGV0.Location = New System.Drawing.Point(21, 24)
        Me.DGV0.Name = "DGV0"
        Me.DGV0.ReadOnly = True
        Me.DGV0.RowTemplate.Height = 28
        Me.DGV0.Size = New System.Drawing.Size(630, 365)
        Me.DGV0.TabIndex = 1
        '
        'txtForm
        '
        Me.txtForm.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.txtForm.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtForm.ForeColor = System.Drawing.Color.White
        Me.txtForm.Location = New System.Drawing.Point(272, 39)
        Me.txtForm.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtForm.MaxLength = 300
        Me.txtForm.Name = "txtForm"
        Me.txtForm.ReadOnly = True
        Me.txtForm.Size = New System.Drawing.Size(21, 31)
        Me.txtForm.TabIndex = 473
        '
        'txtMapel
        '
        Me.txtMapel.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.txtMapel.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMapel.ForeColor = System.Drawing.Color.White
        Me.txtMapel.Location = New System.Drawing.Point(243, 49)
        Me.txtMapel.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtMapel.MaxLength = 300
        Me.txtMapel.Name = "txtMapel"
        Me.txtMapel.ReadOnly = True
        Me.txtMapel.Size = New System.Drawing.Size(21, 31)
        Me.txtMapel.TabIndex = 469
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.Panel2.Controls.Add(Me.pC)
        Me.Panel2.Controls.Add(Me.prog)
        Me.Panel2.Controls.Add(Me.btnTampilkan)
        Me.Panel2.Controls.Add(Me.Line0)
        Me.Panel2.Controls.Add(Me.btn1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(676, 131)
        Me.Panel2.TabIndex = 473
        '
        'pC
        '
        Me.pC.Controls.Add(Me.cmb0)
        Me.pC.Controls.Add(Me.Label6)
        Me.pC.Controls.Add(Me.Label3)
        Me.pC.Controls.Add(Me.cmb1)
        Me.pC.Location = New System.Drawing.Point(12, 12)
        Me.pC.Name = "pC"
        Me.pC.Size = New System.Drawing.Size(652, 51)
        Me.pC.TabIndex = 473
        '
        'cmb0
        '
        Me.cmb0.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.cmb0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb0.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!)
        Me.cmb0.ForeColor = System.Drawing.Color.White
        Me.cmb0.FormattingEnabled = True
        Me.cmb0.Items.AddRange(New Object() {"SD", "SMP"})
        Me.cmb0.Location = New System.Drawing.Point(81, 3)
        Me.cmb0.Name = "cmb0"
        Me.cmb0.Size = New System.Drawing.Size(91, 33)
        Me.cmb0.TabIndex = 463
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(194, 7)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 25)
        Me.Label6.TabIndex = 470
        Me.Label6.Text = "Sekolah"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(4, 7)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 25)
        Me.Label3.TabIndex = 468
        Me.Label3.Text = "Jenjang"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmb1
        '
        Me.cmb1.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.cmb1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb1.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!)
        Me.cmb1.ForeColor = System.Drawing.Color.White
        Me.cmb1.FormattingEnabled = True
        Me.cmb1.Items.AddRange(New Object() {"SD", "SMP"})
        Me.cmb1.Location = New System.Drawing.Point(276, 3)
        Me.cmb1.Name = "cmb1"
        Me.cmb1.Size = New System.Drawing.Size(363, 33)
        Me.cmb1.TabIndex = 469
        '
        'prog
        '
        Me.prog.Location = New System.Drawing.Point(312, 72)
        Me.prog.Name = "prog"
        Me.prog.Size = New System.Drawing.Size(339, 38)
        Me.prog.TabIndex = 472
        Me.prog.Visible = False
        '
        'btnTampilkan
        '
        Me.btnTampilkan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTampilkan.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTampilkan.ForeColor = System.Drawing.Color.White
        Me.btnTampilkan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTampilkan.ImageIndex = 3
        Me.btnTampilkan.ImageList = Me.ImageList1
        Me.btnTampilkan.Location = New System.Drawing.Point(20, 72)
        Me.btnTampilkan.Name = "btnTampilkan"
        Me.btnTampilkan.Size = New System.Drawing.Size(124, 38)
        Me.btnTampilkan.TabIndex = 0
        Me.btnTampilkan.Text = "Tampilkan"
        Me.btnTampilkan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnTampilkan.UseVisualStyleBackColor = True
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
        'Line0
        '
        Me.Line0.BackColor = System.Drawing.Color.White
        Me.Line0.Location = New System.Drawing.Point(12, 130)
        Me.Line0.Name = "Line0"
        Me.Line0.Size = New System.Drawing.Size(650, 1)
        Me.Line0.TabIndex = 462
        '
        'btn1
        '
        Me.btn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn1.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.ForeColor = System.Drawing.Color.White
        Me.btn1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn1.ImageIndex = 6
        Me.btn1.ImageList = Me.ImageList1
        Me.btn1.Location = New System.Drawing.Point(169, 72)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(124, 38)
        Me.btn1.TabIndex = 471
        Me.btn1.Text = "Cetak"
        Me.btn1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn1.UseVisualStyleBackColor = True
        '
        'frm65_FormasiGuru
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1799, 641)
        Me.Controls.Add(Me.pMain)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm65_FormasiGuru"
        Me.Text = "Formasi Guru"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pTop.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pMain.ResumeLayout(False)
        Me.pDGV.ResumeLayout(False)
        Me.pDGV1.ResumeLayout(False)
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pLeft.ResumeLayout(False)
        Me.pDGV0.ResumeLayout(False)
        Me.pDGV0.PerformLayout()
        CType(Me.DGV0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.pC.ResumeLayout(False)
        Me.pC.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pTop As Panel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PicX As PictureBox
    Friend WithEvents pMain As Panel
    Friend WithEvents DGV0 As DataGridView
    Friend WithEvents pLeft As Panel
    Friend WithEvents Line0 As Panel
    Friend WithEvents btnTampilkan As Button
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents pDGV As Panel
    Friend WithEvents Label6 As Label
    Friend WithEvents cmb1 As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents cmb0 As ComboBox
    Friend WithEvents prog As ProgressBar
    Friend WithEvents btn1 As Button
    Friend WithEvents pDGV0 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Line1 As Panel
    Friend WithEvents pic As PictureBox
    Friend WithEvents pDGV1 As Panel
    Friend WithEvents DGV1 As DataGridView
    Friend WithEvents txtMapel As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents txt5 As TextBox
    Friend WithEvents txt6 As TextBox
    Friend WithEvents txt4 As TextBox
    Friend WithEvents txt2 As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents txt3 As TextBox
    Friend WithEvents txt1 As TextBox
    Friend WithEvents txt0 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents txt7 As TextBox
    Friend WithEvents txtForm As TextBox
    Friend WithEvents pC As Panel
End Class
