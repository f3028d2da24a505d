<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm46_HukDis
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm46_HukDis))
        Me.pTop = New System.Windows.Forms.Panel()
        Me.lblHukdis = New System.Windows.Forms.Label()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.tHukDis9 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tHukDis10 = New System.Windows.Forms.TextBox()
        Me.tHukDis5 = New System.Windows.Forms.TextBox()
        Me.tHukDis4 = New System.Windows.Forms.TextBox()
        Me.tHukDis3 = New System.Windows.Forms.TextBox()
        Me.tHukDis1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tHukDis2 = New System.Windows.Forms.TextBox()
        Me.btnUr = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.BtnC = New System.Windows.Forms.Button()
        Me.BtnB = New System.Windows.Forms.Button()
        Me.BtnU = New System.Windows.Forms.Button()
        Me.BtnT = New System.Windows.Forms.Button()
        Me.BtnH = New System.Windows.Forms.Button()
        Me.BtnS = New System.Windows.Forms.Button()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.dtHukDis1 = New System.Windows.Forms.DateTimePicker()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.dtHukDis0 = New System.Windows.Forms.DateTimePicker()
        Me.cbHukDis = New System.Windows.Forms.ComboBox()
        Me.tHukDis0 = New System.Windows.Forms.TextBox()
        Me.tHukDis7 = New System.Windows.Forms.TextBox()
        Me.tHukDis6 = New System.Windows.Forms.TextBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.tHukDis8 = New System.Windows.Forms.TextBox()
        Me.pDGV = New System.Windows.Forms.Panel()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.cbTahun = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tCariNama = New System.Windows.Forms.TextBox()
        Me.pTop.SuspendLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.pDGV.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.pTop.Controls.Add(Me.lblHukdis)
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Controls.Add(Me.Label42)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(1335, 98)
        Me.pTop.TabIndex = 374
        '
        'lblHukdis
        '
        Me.lblHukdis.AutoSize = True
        Me.lblHukdis.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lblHukdis.ForeColor = System.Drawing.Color.Ivory
        Me.lblHukdis.Location = New System.Drawing.Point(120, 64)
        Me.lblHukdis.Name = "lblHukdis"
        Me.lblHukdis.Size = New System.Drawing.Size(73, 28)
        Me.lblHukdis.TabIndex = 306
        Me.lblHukdis.Text = "Jumlah"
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
        Me.Label42.Size = New System.Drawing.Size(513, 65)
        Me.Label42.TabIndex = 304
        Me.Label42.Text = "Data Hukuman Disiplin"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Panel6.Controls.Add(Me.Label3)
        Me.Panel6.Controls.Add(Me.tCariNama)
        Me.Panel6.Controls.Add(Me.Label2)
        Me.Panel6.Controls.Add(Me.cbTahun)
        Me.Panel6.Controls.Add(Me.tHukDis9)
        Me.Panel6.Controls.Add(Me.Label1)
        Me.Panel6.Controls.Add(Me.tHukDis10)
        Me.Panel6.Controls.Add(Me.tHukDis5)
        Me.Panel6.Controls.Add(Me.tHukDis4)
        Me.Panel6.Controls.Add(Me.tHukDis3)
        Me.Panel6.Controls.Add(Me.tHukDis1)
        Me.Panel6.Controls.Add(Me.Label8)
        Me.Panel6.Controls.Add(Me.tHukDis2)
        Me.Panel6.Controls.Add(Me.btnUr)
        Me.Panel6.Controls.Add(Me.BtnC)
        Me.Panel6.Controls.Add(Me.BtnB)
        Me.Panel6.Controls.Add(Me.BtnU)
        Me.Panel6.Controls.Add(Me.BtnT)
        Me.Panel6.Controls.Add(Me.BtnH)
        Me.Panel6.Controls.Add(Me.BtnS)
        Me.Panel6.Controls.Add(Me.Label77)
        Me.Panel6.Controls.Add(Me.dtHukDis1)
        Me.Panel6.Controls.Add(Me.Label78)
        Me.Panel6.Controls.Add(Me.dtHukDis0)
        Me.Panel6.Controls.Add(Me.cbHukDis)
        Me.Panel6.Controls.Add(Me.tHukDis0)
        Me.Panel6.Controls.Add(Me.tHukDis7)
        Me.Panel6.Controls.Add(Me.tHukDis6)
        Me.Panel6.Controls.Add(Me.Label85)
        Me.Panel6.Controls.Add(Me.tHukDis8)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 98)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1335, 351)
        Me.Panel6.TabIndex = 375
        '
        'tHukDis9
        '
        Me.tHukDis9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tHukDis9.Enabled = False
        Me.tHukDis9.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.tHukDis9.Location = New System.Drawing.Point(1162, 57)
        Me.tHukDis9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tHukDis9.MaxLength = 600
        Me.tHukDis9.Name = "tHukDis9"
        Me.tHukDis9.ReadOnly = True
        Me.tHukDis9.Size = New System.Drawing.Size(130, 32)
        Me.tHukDis9.TabIndex = 470
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(809, 260)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 24)
        Me.Label1.TabIndex = 469
        Me.Label1.Text = "Kedudukan Hukum"
        '
        'tHukDis10
        '
        Me.tHukDis10.BackColor = System.Drawing.Color.GhostWhite
        Me.tHukDis10.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.tHukDis10.Location = New System.Drawing.Point(985, 256)
        Me.tHukDis10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tHukDis10.MaxLength = 100
        Me.tHukDis10.Name = "tHukDis10"
        Me.tHukDis10.Size = New System.Drawing.Size(309, 32)
        Me.tHukDis10.TabIndex = 468
        '
        'tHukDis5
        '
        Me.tHukDis5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tHukDis5.Enabled = False
        Me.tHukDis5.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.tHukDis5.Location = New System.Drawing.Point(19, 172)
        Me.tHukDis5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tHukDis5.MaxLength = 600
        Me.tHukDis5.Multiline = True
        Me.tHukDis5.Name = "tHukDis5"
        Me.tHukDis5.ReadOnly = True
        Me.tHukDis5.Size = New System.Drawing.Size(494, 62)
        Me.tHukDis5.TabIndex = 467
        '
        'tHukDis4
        '
        Me.tHukDis4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tHukDis4.Enabled = False
        Me.tHukDis4.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.tHukDis4.Location = New System.Drawing.Point(19, 134)
        Me.tHukDis4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tHukDis4.MaxLength = 600
        Me.tHukDis4.Name = "tHukDis4"
        Me.tHukDis4.ReadOnly = True
        Me.tHukDis4.Size = New System.Drawing.Size(494, 32)
        Me.tHukDis4.TabIndex = 466
        '
        'tHukDis3
        '
        Me.tHukDis3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tHukDis3.Enabled = False
        Me.tHukDis3.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.tHukDis3.Location = New System.Drawing.Point(19, 97)
        Me.tHukDis3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tHukDis3.MaxLength = 600
        Me.tHukDis3.Name = "tHukDis3"
        Me.tHukDis3.ReadOnly = True
        Me.tHukDis3.Size = New System.Drawing.Size(494, 32)
        Me.tHukDis3.TabIndex = 465
        '
        'tHukDis1
        '
        Me.tHukDis1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.tHukDis1.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tHukDis1.Location = New System.Drawing.Point(19, 58)
        Me.tHukDis1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tHukDis1.MaxLength = 600
        Me.tHukDis1.Name = "tHukDis1"
        Me.tHukDis1.ReadOnly = True
        Me.tHukDis1.Size = New System.Drawing.Size(214, 32)
        Me.tHukDis1.TabIndex = 464
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label8.Location = New System.Drawing.Point(18, 26)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(334, 24)
        Me.Label8.TabIndex = 460
        Me.Label8.Text = "NIP, Gol, Nama, Jabatan dan Unit Kerja"
        '
        'tHukDis2
        '
        Me.tHukDis2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tHukDis2.Enabled = False
        Me.tHukDis2.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.tHukDis2.Location = New System.Drawing.Point(241, 58)
        Me.tHukDis2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tHukDis2.MaxLength = 600
        Me.tHukDis2.Name = "tHukDis2"
        Me.tHukDis2.ReadOnly = True
        Me.tHukDis2.Size = New System.Drawing.Size(52, 32)
        Me.tHukDis2.TabIndex = 459
        '
        'btnUr
        '
        Me.btnUr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUr.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnUr.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUr.ImageIndex = 5
        Me.btnUr.ImageList = Me.ImageList1
        Me.btnUr.Location = New System.Drawing.Point(311, 57)
        Me.btnUr.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUr.Name = "btnUr"
        Me.btnUr.Size = New System.Drawing.Size(91, 35)
        Me.btnUr.TabIndex = 449
        Me.btnUr.Text = "Ca&ri"
        Me.btnUr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUr.UseVisualStyleBackColor = True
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
        'BtnC
        '
        Me.BtnC.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.BtnC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnC.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.BtnC.ForeColor = System.Drawing.Color.Black
        Me.BtnC.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnC.ImageIndex = 6
        Me.BtnC.ImageList = Me.ImageList1
        Me.BtnC.Location = New System.Drawing.Point(664, 253)
        Me.BtnC.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnC.Name = "BtnC"
        Me.BtnC.Size = New System.Drawing.Size(117, 38)
        Me.BtnC.TabIndex = 422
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
        Me.BtnB.Location = New System.Drawing.Point(373, 253)
        Me.BtnB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnB.Name = "BtnB"
        Me.BtnB.Size = New System.Drawing.Size(108, 38)
        Me.BtnB.TabIndex = 420
        Me.BtnB.Text = "&Batal"
        Me.BtnB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnB.UseVisualStyleBackColor = True
        '
        'BtnU
        '
        Me.BtnU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnU.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.BtnU.ForeColor = System.Drawing.Color.White
        Me.BtnU.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnU.ImageIndex = 1
        Me.BtnU.ImageList = Me.ImageList1
        Me.BtnU.Location = New System.Drawing.Point(137, 253)
        Me.BtnU.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnU.Name = "BtnU"
        Me.BtnU.Size = New System.Drawing.Size(108, 38)
        Me.BtnU.TabIndex = 418
        Me.BtnU.Text = "&Ubah"
        Me.BtnU.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnU.UseVisualStyleBackColor = True
        '
        'BtnT
        '
        Me.BtnT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnT.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.BtnT.ForeColor = System.Drawing.Color.White
        Me.BtnT.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnT.ImageIndex = 0
        Me.BtnT.ImageList = Me.ImageList1
        Me.BtnT.Location = New System.Drawing.Point(20, 253)
        Me.BtnT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnT.Name = "BtnT"
        Me.BtnT.Size = New System.Drawing.Size(108, 38)
        Me.BtnT.TabIndex = 417
        Me.BtnT.Text = "&Tambah"
        Me.BtnT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnT.UseVisualStyleBackColor = True
        '
        'BtnH
        '
        Me.BtnH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnH.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.BtnH.ForeColor = System.Drawing.Color.White
        Me.BtnH.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnH.ImageIndex = 4
        Me.BtnH.ImageList = Me.ImageList1
        Me.BtnH.Location = New System.Drawing.Point(492, 253)
        Me.BtnH.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnH.Name = "BtnH"
        Me.BtnH.Size = New System.Drawing.Size(108, 38)
        Me.BtnH.TabIndex = 421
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
        Me.BtnS.Location = New System.Drawing.Point(255, 253)
        Me.BtnS.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnS.Name = "BtnS"
        Me.BtnS.Size = New System.Drawing.Size(108, 38)
        Me.BtnS.TabIndex = 419
        Me.BtnS.Text = "&Simpan"
        Me.BtnS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnS.UseVisualStyleBackColor = True
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(1108, 101)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(47, 24)
        Me.Label77.TabIndex = 416
        Me.Label77.Text = "TMT"
        '
        'dtHukDis1
        '
        Me.dtHukDis1.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtHukDis1.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtHukDis1.Enabled = False
        Me.dtHukDis1.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.dtHukDis1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtHukDis1.Location = New System.Drawing.Point(1162, 97)
        Me.dtHukDis1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtHukDis1.Name = "dtHukDis1"
        Me.dtHukDis1.Size = New System.Drawing.Size(130, 32)
        Me.dtHukDis1.TabIndex = 149
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(896, 101)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(72, 24)
        Me.Label78.TabIndex = 414
        Me.Label78.Text = "Tanggal"
        '
        'dtHukDis0
        '
        Me.dtHukDis0.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtHukDis0.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtHukDis0.Enabled = False
        Me.dtHukDis0.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.dtHukDis0.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtHukDis0.Location = New System.Drawing.Point(973, 97)
        Me.dtHukDis0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtHukDis0.Name = "dtHukDis0"
        Me.dtHukDis0.Size = New System.Drawing.Size(125, 32)
        Me.dtHukDis0.TabIndex = 148
        '
        'cbHukDis
        '
        Me.cbHukDis.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.cbHukDis.FormattingEnabled = True
        Me.cbHukDis.Location = New System.Drawing.Point(534, 58)
        Me.cbHukDis.Name = "cbHukDis"
        Me.cbHukDis.Size = New System.Drawing.Size(621, 32)
        Me.cbHukDis.TabIndex = 141
        '
        'tHukDis0
        '
        Me.tHukDis0.BackColor = System.Drawing.Color.GhostWhite
        Me.tHukDis0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tHukDis0.Location = New System.Drawing.Point(364, 61)
        Me.tHukDis0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tHukDis0.MaxLength = 3
        Me.tHukDis0.Name = "tHukDis0"
        Me.tHukDis0.Size = New System.Drawing.Size(38, 26)
        Me.tHukDis0.TabIndex = 409
        '
        'tHukDis7
        '
        Me.tHukDis7.BackColor = System.Drawing.Color.GhostWhite
        Me.tHukDis7.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.tHukDis7.Location = New System.Drawing.Point(534, 134)
        Me.tHukDis7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tHukDis7.MaxLength = 100
        Me.tHukDis7.Name = "tHukDis7"
        Me.tHukDis7.Size = New System.Drawing.Size(760, 32)
        Me.tHukDis7.TabIndex = 145
        '
        'tHukDis6
        '
        Me.tHukDis6.BackColor = System.Drawing.Color.GhostWhite
        Me.tHukDis6.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.tHukDis6.Location = New System.Drawing.Point(534, 97)
        Me.tHukDis6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tHukDis6.MaxLength = 100
        Me.tHukDis6.Name = "tHukDis6"
        Me.tHukDis6.Size = New System.Drawing.Size(345, 32)
        Me.tHukDis6.TabIndex = 143
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(530, 26)
        Me.Label85.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(662, 24)
        Me.Label85.TabIndex = 386
        Me.Label85.Text = "Jenis Hukuman, No Keputusan, Ketentuan yang dilanggar, Rincian Pelanggaran"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tHukDis8
        '
        Me.tHukDis8.BackColor = System.Drawing.Color.GhostWhite
        Me.tHukDis8.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.tHukDis8.Location = New System.Drawing.Point(534, 172)
        Me.tHukDis8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tHukDis8.Multiline = True
        Me.tHukDis8.Name = "tHukDis8"
        Me.tHukDis8.ReadOnly = True
        Me.tHukDis8.Size = New System.Drawing.Size(760, 62)
        Me.tHukDis8.TabIndex = 142
        '
        'pDGV
        '
        Me.pDGV.Controls.Add(Me.DGV)
        Me.pDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pDGV.Location = New System.Drawing.Point(0, 449)
        Me.pDGV.Name = "pDGV"
        Me.pDGV.Size = New System.Drawing.Size(1335, 177)
        Me.pDGV.TabIndex = 376
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.AllowUserToDeleteRows = False
        Me.DGV.AllowUserToOrderColumns = True
        Me.DGV.BackgroundColor = System.Drawing.Color.Azure
        Me.DGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV.EnableHeadersVisualStyles = False
        Me.DGV.Location = New System.Drawing.Point(12, 22)
        Me.DGV.Name = "DGV"
        Me.DGV.ReadOnly = True
        Me.DGV.RowTemplate.Height = 28
        Me.DGV.Size = New System.Drawing.Size(1311, 182)
        Me.DGV.TabIndex = 3
        '
        'cbTahun
        '
        Me.cbTahun.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.cbTahun.FormattingEnabled = True
        Me.cbTahun.Location = New System.Drawing.Point(94, 307)
        Me.cbTahun.Name = "cbTahun"
        Me.cbTahun.Size = New System.Drawing.Size(129, 32)
        Me.cbTahun.TabIndex = 471
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(18, 310)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 24)
        Me.Label2.TabIndex = 472
        Me.Label2.Text = "Tahun"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(382, 311)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(97, 24)
        Me.Label3.TabIndex = 474
        Me.Label3.Text = "Cari Nama"
        '
        'tCariNama
        '
        Me.tCariNama.BackColor = System.Drawing.Color.GhostWhite
        Me.tCariNama.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.tCariNama.Location = New System.Drawing.Point(492, 307)
        Me.tCariNama.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tCariNama.MaxLength = 100
        Me.tCariNama.Name = "tCariNama"
        Me.tCariNama.Size = New System.Drawing.Size(492, 32)
        Me.tCariNama.TabIndex = 473
        '
        'frm46_HukDis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1335, 626)
        Me.Controls.Add(Me.pDGV)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm46_HukDis"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pTop.ResumeLayout(False)
        Me.pTop.PerformLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.pDGV.ResumeLayout(False)
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pTop As System.Windows.Forms.Panel
    Friend WithEvents lblHukdis As System.Windows.Forms.Label
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents dtHukDis1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents dtHukDis0 As System.Windows.Forms.DateTimePicker
    Friend WithEvents cbHukDis As System.Windows.Forms.ComboBox
    Friend WithEvents tHukDis7 As System.Windows.Forms.TextBox
    Friend WithEvents tHukDis6 As System.Windows.Forms.TextBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents tHukDis8 As System.Windows.Forms.TextBox
    Friend WithEvents pDGV As System.Windows.Forms.Panel
    Friend WithEvents DGV As System.Windows.Forms.DataGridView
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents BtnC As System.Windows.Forms.Button
    Friend WithEvents BtnB As System.Windows.Forms.Button
    Friend WithEvents BtnU As System.Windows.Forms.Button
    Friend WithEvents BtnT As System.Windows.Forms.Button
    Friend WithEvents BtnH As System.Windows.Forms.Button
    Friend WithEvents BtnS As System.Windows.Forms.Button
    Friend WithEvents tHukDis0 As System.Windows.Forms.TextBox
    Friend WithEvents btnUr As System.Windows.Forms.Button
    Friend WithEvents tHukDis2 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tHukDis1 As System.Windows.Forms.TextBox
    Friend WithEvents tHukDis3 As System.Windows.Forms.TextBox
    Friend WithEvents tHukDis4 As System.Windows.Forms.TextBox
    Friend WithEvents tHukDis5 As System.Windows.Forms.TextBox
    Friend WithEvents tHukDis9 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tHukDis10 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cbTahun As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tCariNama As System.Windows.Forms.TextBox
End Class
