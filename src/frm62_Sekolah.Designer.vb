<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm62_Sekolah
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm62_Sekolah))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.pTop = New System.Windows.Forms.Panel()
        Me.tSD1 = New System.Windows.Forms.TextBox()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.tSD4 = New System.Windows.Forms.TextBox()
        Me.tSD0 = New System.Windows.Forms.TextBox()
        Me.tSD2 = New System.Windows.Forms.TextBox()
        Me.tSD6 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tSD5 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tSD3 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pBody = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.pBodySD = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.grdSD = New System.Windows.Forms.DataGridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.pSMP = New System.Windows.Forms.Panel()
        Me.pGridSMP = New System.Windows.Forms.Panel()
        Me.grdSMP = New System.Windows.Forms.DataGridView()
        Me.pTopSMP = New System.Windows.Forms.Panel()
        Me.txt10 = New System.Windows.Forms.TextBox()
        Me.txt4 = New System.Windows.Forms.TextBox()
        Me.txt7 = New System.Windows.Forms.TextBox()
        Me.txt3 = New System.Windows.Forms.TextBox()
        Me.txt6 = New System.Windows.Forms.TextBox()
        Me.txt9 = New System.Windows.Forms.TextBox()
        Me.txt0 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txt8 = New System.Windows.Forms.TextBox()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.txt5 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.btnPar2 = New System.Windows.Forms.Button()
        Me.btnPar1 = New System.Windows.Forms.Button()
        Me.btnPar0 = New System.Windows.Forms.Button()
        Me.btnSMP2 = New System.Windows.Forms.Button()
        Me.btnSMP1 = New System.Windows.Forms.Button()
        Me.btnSMP0 = New System.Windows.Forms.Button()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pTop.SuspendLayout()
        Me.pBody.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.pBodySD.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.grdSD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.pSMP.SuspendLayout()
        Me.pGridSMP.SuspendLayout()
        CType(Me.grdSMP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pTopSMP.SuspendLayout()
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
        Me.pTop.Size = New System.Drawing.Size(1369, 101)
        Me.pTop.TabIndex = 328
        '
        'tSD1
        '
        Me.tSD1.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.tSD1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tSD1.ForeColor = System.Drawing.Color.White
        Me.tSD1.Location = New System.Drawing.Point(194, 14)
        Me.tSD1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tSD1.MaxLength = 10
        Me.tSD1.Name = "tSD1"
        Me.tSD1.ReadOnly = True
        Me.tSD1.Size = New System.Drawing.Size(551, 31)
        Me.tSD1.TabIndex = 320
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
        'tSD4
        '
        Me.tSD4.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.tSD4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tSD4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tSD4.ForeColor = System.Drawing.Color.White
        Me.tSD4.Location = New System.Drawing.Point(478, 55)
        Me.tSD4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tSD4.MaxLength = 300
        Me.tSD4.Name = "tSD4"
        Me.tSD4.ReadOnly = True
        Me.tSD4.Size = New System.Drawing.Size(572, 31)
        Me.tSD4.TabIndex = 17
        '
        'tSD0
        '
        Me.tSD0.BackColor = System.Drawing.Color.White
        Me.tSD0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tSD0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tSD0.Location = New System.Drawing.Point(194, 14)
        Me.tSD0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tSD0.MaxLength = 10
        Me.tSD0.Name = "tSD0"
        Me.tSD0.ReadOnly = True
        Me.tSD0.Size = New System.Drawing.Size(66, 31)
        Me.tSD0.TabIndex = 320
        '
        'tSD2
        '
        Me.tSD2.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.tSD2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tSD2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tSD2.ForeColor = System.Drawing.Color.White
        Me.tSD2.Location = New System.Drawing.Point(194, 55)
        Me.tSD2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tSD2.MaxLength = 300
        Me.tSD2.Name = "tSD2"
        Me.tSD2.ReadOnly = True
        Me.tSD2.Size = New System.Drawing.Size(103, 31)
        Me.tSD2.TabIndex = 15
        '
        'tSD6
        '
        Me.tSD6.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.tSD6.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tSD6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tSD6.ForeColor = System.Drawing.Color.White
        Me.tSD6.Location = New System.Drawing.Point(478, 135)
        Me.tSD6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tSD6.MaxLength = 300
        Me.tSD6.Name = "tSD6"
        Me.tSD6.ReadOnly = True
        Me.tSD6.Size = New System.Drawing.Size(218, 31)
        Me.tSD6.TabIndex = 19
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(49, 101)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(125, 25)
        Me.Label10.TabIndex = 321
        Me.Label10.Text = "Jumlah Siswa :"
        '
        'tSD5
        '
        Me.tSD5.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.tSD5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tSD5.ForeColor = System.Drawing.Color.White
        Me.tSD5.Location = New System.Drawing.Point(478, 94)
        Me.tSD5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tSD5.MaxLength = 300
        Me.tSD5.Name = "tSD5"
        Me.tSD5.ReadOnly = True
        Me.tSD5.Size = New System.Drawing.Size(327, 31)
        Me.tSD5.TabIndex = 18
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(32, 61)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(142, 25)
        Me.Label1.TabIndex = 322
        Me.Label1.Text = "Jumlah Rombel :"
        '
        'tSD3
        '
        Me.tSD3.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.tSD3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tSD3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tSD3.ForeColor = System.Drawing.Color.White
        Me.tSD3.Location = New System.Drawing.Point(194, 94)
        Me.tSD3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tSD3.MaxLength = 300
        Me.tSD3.Name = "tSD3"
        Me.tSD3.ReadOnly = True
        Me.tSD3.Size = New System.Drawing.Size(103, 31)
        Me.tSD3.TabIndex = 16
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(336, 101)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(124, 25)
        Me.Label2.TabIndex = 321
        Me.Label2.Text = "Alamat email :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(316, 61)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 25)
        Me.Label3.TabIndex = 322
        Me.Label3.Text = "Alamat Sekolah :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(39, 21)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(135, 25)
        Me.Label6.TabIndex = 323
        Me.Label6.Text = "Nama Sekolah :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(316, 142)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 25)
        Me.Label4.TabIndex = 321
        Me.Label4.Text = "Nomor Telepon :"
        '
        'pBody
        '
        Me.pBody.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.pBody.Controls.Add(Me.TabControl1)
        Me.pBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pBody.Location = New System.Drawing.Point(0, 101)
        Me.pBody.Name = "pBody"
        Me.pBody.Size = New System.Drawing.Size(1369, 599)
        Me.pBody.TabIndex = 331
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1369, 599)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.pBodySD)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1361, 566)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "SEKOLAH DASAR"
        '
        'pBodySD
        '
        Me.pBodySD.Controls.Add(Me.Panel2)
        Me.pBodySD.Controls.Add(Me.Panel1)
        Me.pBodySD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pBodySD.Location = New System.Drawing.Point(3, 3)
        Me.pBodySD.Name = "pBodySD"
        Me.pBodySD.Size = New System.Drawing.Size(1355, 560)
        Me.pBodySD.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.grdSD)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 192)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1355, 368)
        Me.Panel2.TabIndex = 332
        '
        'grdSD
        '
        Me.grdSD.AllowUserToAddRows = False
        Me.grdSD.AllowUserToDeleteRows = False
        Me.grdSD.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.grdSD.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdSD.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.grdSD.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdSD.EnableHeadersVisualStyles = False
        Me.grdSD.Location = New System.Drawing.Point(19, 21)
        Me.grdSD.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grdSD.Name = "grdSD"
        Me.grdSD.ReadOnly = True
        Me.grdSD.Size = New System.Drawing.Size(1308, 308)
        Me.grdSD.TabIndex = 309
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.tSD1)
        Me.Panel1.Controls.Add(Me.btnPar2)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.btnPar1)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.tSD4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.btnPar0)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.tSD0)
        Me.Panel1.Controls.Add(Me.tSD3)
        Me.Panel1.Controls.Add(Me.tSD2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.tSD6)
        Me.Panel1.Controls.Add(Me.tSD5)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1355, 192)
        Me.Panel1.TabIndex = 331
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.pSMP)
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1361, 566)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "SEKOLAH MENENGAH PERTAMA"
        '
        'pSMP
        '
        Me.pSMP.Controls.Add(Me.pGridSMP)
        Me.pSMP.Controls.Add(Me.pTopSMP)
        Me.pSMP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pSMP.Location = New System.Drawing.Point(3, 3)
        Me.pSMP.Name = "pSMP"
        Me.pSMP.Size = New System.Drawing.Size(1355, 560)
        Me.pSMP.TabIndex = 0
        '
        'pGridSMP
        '
        Me.pGridSMP.Controls.Add(Me.grdSMP)
        Me.pGridSMP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pGridSMP.Location = New System.Drawing.Point(0, 242)
        Me.pGridSMP.Name = "pGridSMP"
        Me.pGridSMP.Size = New System.Drawing.Size(1355, 318)
        Me.pGridSMP.TabIndex = 2
        '
        'grdSMP
        '
        Me.grdSMP.AllowUserToAddRows = False
        Me.grdSMP.AllowUserToDeleteRows = False
        Me.grdSMP.AllowUserToOrderColumns = True
        Me.grdSMP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdSMP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdSMP.EnableHeadersVisualStyles = False
        Me.grdSMP.Location = New System.Drawing.Point(158, 98)
        Me.grdSMP.Name = "grdSMP"
        Me.grdSMP.ReadOnly = True
        Me.grdSMP.RowTemplate.Height = 28
        Me.grdSMP.Size = New System.Drawing.Size(1197, 220)
        Me.grdSMP.TabIndex = 0
        '
        'pTopSMP
        '
        Me.pTopSMP.Controls.Add(Me.btnSMP2)
        Me.pTopSMP.Controls.Add(Me.btnSMP1)
        Me.pTopSMP.Controls.Add(Me.btnSMP0)
        Me.pTopSMP.Controls.Add(Me.txt10)
        Me.pTopSMP.Controls.Add(Me.txt4)
        Me.pTopSMP.Controls.Add(Me.txt7)
        Me.pTopSMP.Controls.Add(Me.txt3)
        Me.pTopSMP.Controls.Add(Me.txt6)
        Me.pTopSMP.Controls.Add(Me.txt9)
        Me.pTopSMP.Controls.Add(Me.txt0)
        Me.pTopSMP.Controls.Add(Me.Label5)
        Me.pTopSMP.Controls.Add(Me.Label7)
        Me.pTopSMP.Controls.Add(Me.Label8)
        Me.pTopSMP.Controls.Add(Me.Label11)
        Me.pTopSMP.Controls.Add(Me.txt8)
        Me.pTopSMP.Controls.Add(Me.txt2)
        Me.pTopSMP.Controls.Add(Me.txt5)
        Me.pTopSMP.Controls.Add(Me.Label12)
        Me.pTopSMP.Controls.Add(Me.Label13)
        Me.pTopSMP.Controls.Add(Me.txt1)
        Me.pTopSMP.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTopSMP.Location = New System.Drawing.Point(0, 0)
        Me.pTopSMP.Name = "pTopSMP"
        Me.pTopSMP.Size = New System.Drawing.Size(1355, 242)
        Me.pTopSMP.TabIndex = 1
        '
        'txt10
        '
        Me.txt10.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.txt10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt10.ForeColor = System.Drawing.Color.White
        Me.txt10.Location = New System.Drawing.Point(186, 134)
        Me.txt10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt10.Name = "txt10"
        Me.txt10.Size = New System.Drawing.Size(1034, 31)
        Me.txt10.TabIndex = 10
        '
        'txt4
        '
        Me.txt4.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.txt4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt4.ForeColor = System.Drawing.Color.White
        Me.txt4.Location = New System.Drawing.Point(463, 55)
        Me.txt4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt4.MaxLength = 5
        Me.txt4.Name = "txt4"
        Me.txt4.Size = New System.Drawing.Size(81, 31)
        Me.txt4.TabIndex = 4
        '
        'txt7
        '
        Me.txt7.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.txt7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt7.ForeColor = System.Drawing.Color.White
        Me.txt7.Location = New System.Drawing.Point(463, 94)
        Me.txt7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt7.MaxLength = 5
        Me.txt7.Name = "txt7"
        Me.txt7.Size = New System.Drawing.Size(81, 31)
        Me.txt7.TabIndex = 7
        '
        'txt3
        '
        Me.txt3.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.txt3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3.ForeColor = System.Drawing.Color.White
        Me.txt3.Location = New System.Drawing.Point(369, 55)
        Me.txt3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt3.MaxLength = 5
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(81, 31)
        Me.txt3.TabIndex = 3
        '
        'txt6
        '
        Me.txt6.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.txt6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt6.ForeColor = System.Drawing.Color.White
        Me.txt6.Location = New System.Drawing.Point(369, 94)
        Me.txt6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt6.MaxLength = 5
        Me.txt6.Name = "txt6"
        Me.txt6.Size = New System.Drawing.Size(81, 31)
        Me.txt6.TabIndex = 6
        '
        'txt9
        '
        Me.txt9.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.txt9.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt9.ForeColor = System.Drawing.Color.White
        Me.txt9.Location = New System.Drawing.Point(741, 94)
        Me.txt9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt9.Name = "txt9"
        Me.txt9.Size = New System.Drawing.Size(340, 31)
        Me.txt9.TabIndex = 9
        '
        'txt0
        '
        Me.txt0.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt0.Location = New System.Drawing.Point(679, 134)
        Me.txt0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt0.Name = "txt0"
        Me.txt0.Size = New System.Drawing.Size(51, 31)
        Me.txt0.TabIndex = 317
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(632, 97)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 25)
        Me.Label5.TabIndex = 311
        Me.Label5.Text = "Telepon"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(35, 58)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(231, 25)
        Me.Label7.TabIndex = 310
        Me.Label7.Text = "Jumlah Rombel Kelas 7, 8, 9"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(52, 97)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(214, 25)
        Me.Label8.TabIndex = 310
        Me.Label8.Text = "Jumlah Siswa Kelas 7, 8, 9"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(43, 137)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(135, 25)
        Me.Label11.TabIndex = 309
        Me.Label11.Text = "Alamat Sekolah"
        '
        'txt8
        '
        Me.txt8.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.txt8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt8.ForeColor = System.Drawing.Color.White
        Me.txt8.Location = New System.Drawing.Point(741, 55)
        Me.txt8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt8.Name = "txt8"
        Me.txt8.Size = New System.Drawing.Size(479, 31)
        Me.txt8.TabIndex = 8
        '
        'txt2
        '
        Me.txt2.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.txt2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2.ForeColor = System.Drawing.Color.White
        Me.txt2.Location = New System.Drawing.Point(280, 55)
        Me.txt2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt2.MaxLength = 5
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(81, 31)
        Me.txt2.TabIndex = 2
        '
        'txt5
        '
        Me.txt5.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.txt5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt5.ForeColor = System.Drawing.Color.White
        Me.txt5.Location = New System.Drawing.Point(280, 94)
        Me.txt5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt5.MaxLength = 5
        Me.txt5.Name = "txt5"
        Me.txt5.Size = New System.Drawing.Size(81, 31)
        Me.txt5.TabIndex = 5
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(590, 58)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(115, 25)
        Me.Label12.TabIndex = 306
        Me.Label12.Text = "Alamat email"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(52, 18)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(126, 25)
        Me.Label13.TabIndex = 305
        Me.Label13.Text = "Nama Sekolah"
        '
        'txt1
        '
        Me.txt1.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.txt1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt1.ForeColor = System.Drawing.Color.White
        Me.txt1.Location = New System.Drawing.Point(186, 15)
        Me.txt1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt1.Name = "txt1"
        Me.txt1.ReadOnly = True
        Me.txt1.Size = New System.Drawing.Size(1034, 31)
        Me.txt1.TabIndex = 1
        '
        'btnPar2
        '
        Me.btnPar2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPar2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPar2.ForeColor = System.Drawing.Color.White
        Me.btnPar2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPar2.ImageIndex = 3
        Me.btnPar2.ImageList = Me.ImageList1
        Me.btnPar2.Location = New System.Drawing.Point(1081, 133)
        Me.btnPar2.Name = "btnPar2"
        Me.btnPar2.Size = New System.Drawing.Size(158, 42)
        Me.btnPar2.TabIndex = 21
        Me.btnPar2.Text = "Batal"
        Me.btnPar2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPar2.UseVisualStyleBackColor = True
        '
        'btnPar1
        '
        Me.btnPar1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPar1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPar1.ForeColor = System.Drawing.Color.White
        Me.btnPar1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPar1.ImageIndex = 2
        Me.btnPar1.ImageList = Me.ImageList1
        Me.btnPar1.Location = New System.Drawing.Point(898, 133)
        Me.btnPar1.Name = "btnPar1"
        Me.btnPar1.Size = New System.Drawing.Size(158, 42)
        Me.btnPar1.TabIndex = 20
        Me.btnPar1.Text = "Simpan"
        Me.btnPar1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPar1.UseVisualStyleBackColor = True
        '
        'btnPar0
        '
        Me.btnPar0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPar0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPar0.ForeColor = System.Drawing.Color.White
        Me.btnPar0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPar0.ImageIndex = 1
        Me.btnPar0.ImageList = Me.ImageList1
        Me.btnPar0.Location = New System.Drawing.Point(717, 133)
        Me.btnPar0.Name = "btnPar0"
        Me.btnPar0.Size = New System.Drawing.Size(158, 42)
        Me.btnPar0.TabIndex = 17
        Me.btnPar0.Text = "Ubah"
        Me.btnPar0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPar0.UseVisualStyleBackColor = True
        '
        'btnSMP2
        '
        Me.btnSMP2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSMP2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMP2.ForeColor = System.Drawing.Color.White
        Me.btnSMP2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSMP2.ImageIndex = 3
        Me.btnSMP2.ImageList = Me.ImageList1
        Me.btnSMP2.Location = New System.Drawing.Point(552, 182)
        Me.btnSMP2.Name = "btnSMP2"
        Me.btnSMP2.Size = New System.Drawing.Size(158, 42)
        Me.btnSMP2.TabIndex = 12
        Me.btnSMP2.Text = "Batal"
        Me.btnSMP2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSMP2.UseVisualStyleBackColor = True
        '
        'btnSMP1
        '
        Me.btnSMP1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSMP1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMP1.ForeColor = System.Drawing.Color.White
        Me.btnSMP1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSMP1.ImageIndex = 2
        Me.btnSMP1.ImageList = Me.ImageList1
        Me.btnSMP1.Location = New System.Drawing.Point(369, 182)
        Me.btnSMP1.Name = "btnSMP1"
        Me.btnSMP1.Size = New System.Drawing.Size(158, 42)
        Me.btnSMP1.TabIndex = 11
        Me.btnSMP1.Text = "Simpan"
        Me.btnSMP1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSMP1.UseVisualStyleBackColor = True
        '
        'btnSMP0
        '
        Me.btnSMP0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSMP0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMP0.ForeColor = System.Drawing.Color.White
        Me.btnSMP0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSMP0.ImageIndex = 1
        Me.btnSMP0.ImageList = Me.ImageList1
        Me.btnSMP0.Location = New System.Drawing.Point(188, 182)
        Me.btnSMP0.Name = "btnSMP0"
        Me.btnSMP0.Size = New System.Drawing.Size(158, 42)
        Me.btnSMP0.TabIndex = 357
        Me.btnSMP0.Text = "Ubah"
        Me.btnSMP0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSMP0.UseVisualStyleBackColor = True
        '
        'PicX
        '
        Me.PicX.Image = Global.SIPINTER.My.Resources.Resources.LeftArrowWhite
        Me.PicX.Location = New System.Drawing.Point(10, 9)
        Me.PicX.Name = "PicX"
        Me.PicX.Size = New System.Drawing.Size(86, 85)
        Me.PicX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicX.TabIndex = 306
        Me.PicX.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.SIPINTER.My.Resources.Resources.headrepa
        Me.PictureBox1.Location = New System.Drawing.Point(107, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(777, 85)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 436
        Me.PictureBox1.TabStop = False
        '
        'frm62_Sekolah
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1369, 700)
        Me.Controls.Add(Me.pBody)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm62_Sekolah"
        Me.Text = "Profil Sekolah"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pTop.ResumeLayout(False)
        Me.pBody.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.pBodySD.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.grdSD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.pSMP.ResumeLayout(False)
        Me.pGridSMP.ResumeLayout(False)
        CType(Me.grdSMP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pTopSMP.ResumeLayout(False)
        Me.pTopSMP.PerformLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pTop As System.Windows.Forms.Panel
    Friend WithEvents tSD1 As System.Windows.Forms.TextBox
    Friend WithEvents tSD6 As System.Windows.Forms.TextBox
    Friend WithEvents tSD5 As System.Windows.Forms.TextBox
    Friend WithEvents tSD3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tSD4 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tSD2 As System.Windows.Forms.TextBox
    Friend WithEvents tSD0 As System.Windows.Forms.TextBox
    Friend WithEvents btnPar2 As System.Windows.Forms.Button
    Friend WithEvents btnPar1 As System.Windows.Forms.Button
    Friend WithEvents btnPar0 As System.Windows.Forms.Button
    Friend WithEvents pBody As System.Windows.Forms.Panel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents pBodySD As System.Windows.Forms.Panel
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents pSMP As System.Windows.Forms.Panel
    Friend WithEvents pGridSMP As System.Windows.Forms.Panel
    Friend WithEvents grdSMP As System.Windows.Forms.DataGridView
    Friend WithEvents pTopSMP As System.Windows.Forms.Panel
    Friend WithEvents txt10 As System.Windows.Forms.TextBox
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents txt7 As System.Windows.Forms.TextBox
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents txt6 As System.Windows.Forms.TextBox
    Friend WithEvents txt9 As System.Windows.Forms.TextBox
    Friend WithEvents txt0 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txt8 As System.Windows.Forms.TextBox
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents txt5 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents btnSMP2 As System.Windows.Forms.Button
    Friend WithEvents btnSMP1 As System.Windows.Forms.Button
    Friend WithEvents btnSMP0 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents grdSD As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
