<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm60_Sirepa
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm60_Sirepa))
        Me.pTop = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.tBind3 = New System.Windows.Forms.TextBox()
        Me.tBind2 = New System.Windows.Forms.TextBox()
        Me.tBind1 = New System.Windows.Forms.TextBox()
        Me.tBind0 = New System.Windows.Forms.TextBox()
        Me.pTool = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.picRepa = New System.Windows.Forms.PictureBox()
        Me.pMenulbl = New System.Windows.Forms.Panel()
        Me.lblm5 = New System.Windows.Forms.Label()
        Me.lblm4 = New System.Windows.Forms.Label()
        Me.lblm3 = New System.Windows.Forms.Label()
        Me.lblm2 = New System.Windows.Forms.Label()
        Me.lblm1 = New System.Windows.Forms.Label()
        Me.pMain = New System.Windows.Forms.Panel()
        Me.pPeg = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.DGVdetil = New System.Windows.Forms.DataGridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pic = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tD5 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tD4 = New System.Windows.Forms.TextBox()
        Me.tD3 = New System.Windows.Forms.TextBox()
        Me.tD2 = New System.Windows.Forms.TextBox()
        Me.tD1 = New System.Windows.Forms.TextBox()
        Me.tD0 = New System.Windows.Forms.TextBox()
        Me.pFormasi = New System.Windows.Forms.Panel()
        Me.DGVformasi = New System.Windows.Forms.DataGridView()
        Me.pMainHead = New System.Windows.Forms.Panel()
        Me.btnS = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cb0 = New System.Windows.Forms.ComboBox()
        Me.prog = New System.Windows.Forms.ProgressBar()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt0 = New System.Windows.Forms.TextBox()
        Me.btn0 = New System.Windows.Forms.Button()
        Me.txtUnor = New System.Windows.Forms.TextBox()
        Me.lblUnor = New System.Windows.Forms.Label()
        Me.pTop.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pTool.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.picRepa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pMenulbl.SuspendLayout()
        Me.pMain.SuspendLayout()
        Me.pPeg.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.DGVdetil, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pFormasi.SuspendLayout()
        CType(Me.DGVformasi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pMainHead.SuspendLayout()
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
        Me.pTop.Size = New System.Drawing.Size(1924, 96)
        Me.pTop.TabIndex = 230
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.headrepa
        Me.PictureBox1.Location = New System.Drawing.Point(100, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(777, 85)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 435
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
        'tBind3
        '
        Me.tBind3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tBind3.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.tBind3.Location = New System.Drawing.Point(226, 80)
        Me.tBind3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tBind3.MaxLength = 300
        Me.tBind3.Name = "tBind3"
        Me.tBind3.Size = New System.Drawing.Size(37, 32)
        Me.tBind3.TabIndex = 438
        '
        'tBind2
        '
        Me.tBind2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tBind2.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.tBind2.Location = New System.Drawing.Point(213, 80)
        Me.tBind2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tBind2.MaxLength = 300
        Me.tBind2.Name = "tBind2"
        Me.tBind2.Size = New System.Drawing.Size(37, 32)
        Me.tBind2.TabIndex = 437
        '
        'tBind1
        '
        Me.tBind1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tBind1.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.tBind1.Location = New System.Drawing.Point(195, 80)
        Me.tBind1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tBind1.MaxLength = 300
        Me.tBind1.Name = "tBind1"
        Me.tBind1.Size = New System.Drawing.Size(37, 32)
        Me.tBind1.TabIndex = 436
        '
        'tBind0
        '
        Me.tBind0.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tBind0.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.tBind0.Location = New System.Drawing.Point(175, 80)
        Me.tBind0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tBind0.MaxLength = 300
        Me.tBind0.Name = "tBind0"
        Me.tBind0.Size = New System.Drawing.Size(37, 32)
        Me.tBind0.TabIndex = 435
        '
        'pTool
        '
        Me.pTool.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.pTool.Controls.Add(Me.Panel3)
        Me.pTool.Controls.Add(Me.pMenulbl)
        Me.pTool.Dock = System.Windows.Forms.DockStyle.Left
        Me.pTool.Location = New System.Drawing.Point(0, 96)
        Me.pTool.Name = "pTool"
        Me.pTool.Size = New System.Drawing.Size(200, 622)
        Me.pTool.TabIndex = 231
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.picRepa)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(200, 50)
        Me.Panel3.TabIndex = 437
        '
        'picRepa
        '
        Me.picRepa.Dock = System.Windows.Forms.DockStyle.Right
        Me.picRepa.Image = My.Resources.Resources.BlueDownArrow
        Me.picRepa.Location = New System.Drawing.Point(150, 0)
        Me.picRepa.Name = "picRepa"
        Me.picRepa.Size = New System.Drawing.Size(50, 50)
        Me.picRepa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picRepa.TabIndex = 434
        Me.picRepa.TabStop = False
        '
        'pMenulbl
        '
        Me.pMenulbl.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.pMenulbl.Controls.Add(Me.lblm5)
        Me.pMenulbl.Controls.Add(Me.lblm4)
        Me.pMenulbl.Controls.Add(Me.lblm3)
        Me.pMenulbl.Controls.Add(Me.lblm2)
        Me.pMenulbl.Controls.Add(Me.lblm1)
        Me.pMenulbl.Location = New System.Drawing.Point(0, 50)
        Me.pMenulbl.Name = "pMenulbl"
        Me.pMenulbl.Size = New System.Drawing.Size(200, 508)
        Me.pMenulbl.TabIndex = 436
        '
        'lblm5
        '
        Me.lblm5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblm5.Font = New System.Drawing.Font("Segoe UI Semilight", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblm5.ForeColor = System.Drawing.Color.White
        Me.lblm5.Location = New System.Drawing.Point(0, 196)
        Me.lblm5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblm5.Name = "lblm5"
        Me.lblm5.Size = New System.Drawing.Size(200, 45)
        Me.lblm5.TabIndex = 439
        Me.lblm5.Text = " Formasi Guru"
        Me.lblm5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblm4
        '
        Me.lblm4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblm4.Font = New System.Drawing.Font("Segoe UI Semilight", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblm4.ForeColor = System.Drawing.Color.White
        Me.lblm4.Location = New System.Drawing.Point(0, 148)
        Me.lblm4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblm4.Name = "lblm4"
        Me.lblm4.Size = New System.Drawing.Size(200, 45)
        Me.lblm4.TabIndex = 438
        Me.lblm4.Text = " Tugas Guru"
        Me.lblm4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblm3
        '
        Me.lblm3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblm3.Font = New System.Drawing.Font("Segoe UI Semilight", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblm3.ForeColor = System.Drawing.Color.White
        Me.lblm3.Location = New System.Drawing.Point(0, 101)
        Me.lblm3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblm3.Name = "lblm3"
        Me.lblm3.Size = New System.Drawing.Size(200, 45)
        Me.lblm3.TabIndex = 437
        Me.lblm3.Text = " Kurikulum"
        Me.lblm3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblm2
        '
        Me.lblm2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblm2.Font = New System.Drawing.Font("Segoe UI Semilight", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblm2.ForeColor = System.Drawing.Color.White
        Me.lblm2.Location = New System.Drawing.Point(0, 53)
        Me.lblm2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblm2.Name = "lblm2"
        Me.lblm2.Size = New System.Drawing.Size(200, 45)
        Me.lblm2.TabIndex = 436
        Me.lblm2.Text = " Profil Sekolah"
        Me.lblm2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblm1
        '
        Me.lblm1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.lblm1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblm1.Font = New System.Drawing.Font("Segoe UI Semilight", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblm1.ForeColor = System.Drawing.Color.White
        Me.lblm1.Location = New System.Drawing.Point(0, 6)
        Me.lblm1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblm1.Name = "lblm1"
        Me.lblm1.Size = New System.Drawing.Size(200, 45)
        Me.lblm1.TabIndex = 435
        Me.lblm1.Text = " Setting Formasi"
        Me.lblm1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pMain
        '
        Me.pMain.Controls.Add(Me.pPeg)
        Me.pMain.Controls.Add(Me.pFormasi)
        Me.pMain.Controls.Add(Me.pMainHead)
        Me.pMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pMain.Location = New System.Drawing.Point(200, 96)
        Me.pMain.Name = "pMain"
        Me.pMain.Size = New System.Drawing.Size(1724, 622)
        Me.pMain.TabIndex = 232
        '
        'pPeg
        '
        Me.pPeg.Controls.Add(Me.Panel2)
        Me.pPeg.Controls.Add(Me.Panel1)
        Me.pPeg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pPeg.Location = New System.Drawing.Point(895, 132)
        Me.pPeg.Name = "pPeg"
        Me.pPeg.Size = New System.Drawing.Size(829, 490)
        Me.pPeg.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.Panel2.Controls.Add(Me.DGVdetil)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 225)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(829, 265)
        Me.Panel2.TabIndex = 1
        '
        'DGVdetil
        '
        Me.DGVdetil.AllowUserToAddRows = False
        Me.DGVdetil.AllowUserToDeleteRows = False
        Me.DGVdetil.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVdetil.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVdetil.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVdetil.EnableHeadersVisualStyles = False
        Me.DGVdetil.Location = New System.Drawing.Point(25, 44)
        Me.DGVdetil.Name = "DGVdetil"
        Me.DGVdetil.ReadOnly = True
        Me.DGVdetil.RowTemplate.Height = 28
        Me.DGVdetil.Size = New System.Drawing.Size(923, 229)
        Me.DGVdetil.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.Panel1.Controls.Add(Me.pic)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.tD5)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.tD4)
        Me.Panel1.Controls.Add(Me.tD3)
        Me.Panel1.Controls.Add(Me.tD2)
        Me.Panel1.Controls.Add(Me.tD1)
        Me.Panel1.Controls.Add(Me.tD0)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(829, 225)
        Me.Panel1.TabIndex = 0
        '
        'pic
        '
        Me.pic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic.Image = My.Resources.Resources.LogoLanrivik
        Me.pic.Location = New System.Drawing.Point(18, 5)
        Me.pic.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pic.Name = "pic"
        Me.pic.Size = New System.Drawing.Size(171, 212)
        Me.pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic.TabIndex = 224
        Me.pic.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!)
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(213, 169)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(87, 25)
        Me.Label8.TabIndex = 223
        Me.Label8.Text = "Unit Kerja"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tD5
        '
        Me.tD5.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.tD5.Font = New System.Drawing.Font("Segoe UI Semilight", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tD5.ForeColor = System.Drawing.Color.White
        Me.tD5.Location = New System.Drawing.Point(320, 167)
        Me.tD5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tD5.MaxLength = 300
        Me.tD5.Name = "tD5"
        Me.tD5.Size = New System.Drawing.Size(460, 34)
        Me.tD5.TabIndex = 222
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!)
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(203, 132)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(95, 25)
        Me.Label7.TabIndex = 221
        Me.Label7.Text = "Pendidikan"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(586, 19)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 25)
        Me.Label6.TabIndex = 220
        Me.Label6.Text = "Gol"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!)
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(231, 95)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 25)
        Me.Label5.TabIndex = 219
        Me.Label5.Text = "Jabatan"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(245, 57)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 25)
        Me.Label4.TabIndex = 218
        Me.Label4.Text = "Nama"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(268, 19)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 25)
        Me.Label3.TabIndex = 217
        Me.Label3.Text = "NIP"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tD4
        '
        Me.tD4.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.tD4.Font = New System.Drawing.Font("Segoe UI Semilight", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tD4.ForeColor = System.Drawing.Color.White
        Me.tD4.Location = New System.Drawing.Point(320, 130)
        Me.tD4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tD4.MaxLength = 300
        Me.tD4.Name = "tD4"
        Me.tD4.Size = New System.Drawing.Size(460, 34)
        Me.tD4.TabIndex = 216
        '
        'tD3
        '
        Me.tD3.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.tD3.Font = New System.Drawing.Font("Segoe UI Semilight", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tD3.ForeColor = System.Drawing.Color.White
        Me.tD3.Location = New System.Drawing.Point(635, 17)
        Me.tD3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tD3.MaxLength = 300
        Me.tD3.Name = "tD3"
        Me.tD3.Size = New System.Drawing.Size(55, 34)
        Me.tD3.TabIndex = 215
        '
        'tD2
        '
        Me.tD2.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.tD2.Font = New System.Drawing.Font("Segoe UI Semilight", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tD2.ForeColor = System.Drawing.Color.White
        Me.tD2.Location = New System.Drawing.Point(320, 93)
        Me.tD2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tD2.MaxLength = 300
        Me.tD2.Name = "tD2"
        Me.tD2.Size = New System.Drawing.Size(460, 34)
        Me.tD2.TabIndex = 214
        '
        'tD1
        '
        Me.tD1.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.tD1.Font = New System.Drawing.Font("Segoe UI Semilight", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tD1.ForeColor = System.Drawing.Color.White
        Me.tD1.Location = New System.Drawing.Point(320, 55)
        Me.tD1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tD1.MaxLength = 300
        Me.tD1.Name = "tD1"
        Me.tD1.Size = New System.Drawing.Size(460, 34)
        Me.tD1.TabIndex = 213
        '
        'tD0
        '
        Me.tD0.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.tD0.Font = New System.Drawing.Font("Segoe UI Semilight", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tD0.ForeColor = System.Drawing.Color.White
        Me.tD0.Location = New System.Drawing.Point(320, 17)
        Me.tD0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tD0.MaxLength = 300
        Me.tD0.Name = "tD0"
        Me.tD0.Size = New System.Drawing.Size(248, 34)
        Me.tD0.TabIndex = 212
        '
        'pFormasi
        '
        Me.pFormasi.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.pFormasi.Controls.Add(Me.DGVformasi)
        Me.pFormasi.Dock = System.Windows.Forms.DockStyle.Left
        Me.pFormasi.Location = New System.Drawing.Point(0, 132)
        Me.pFormasi.Name = "pFormasi"
        Me.pFormasi.Size = New System.Drawing.Size(895, 490)
        Me.pFormasi.TabIndex = 1
        '
        'DGVformasi
        '
        Me.DGVformasi.AllowUserToAddRows = False
        Me.DGVformasi.AllowUserToDeleteRows = False
        Me.DGVformasi.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVformasi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVformasi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVformasi.EnableHeadersVisualStyles = False
        Me.DGVformasi.Location = New System.Drawing.Point(34, 32)
        Me.DGVformasi.Name = "DGVformasi"
        Me.DGVformasi.ReadOnly = True
        Me.DGVformasi.RowTemplate.Height = 28
        Me.DGVformasi.Size = New System.Drawing.Size(827, 316)
        Me.DGVformasi.TabIndex = 0
        '
        'pMainHead
        '
        Me.pMainHead.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.pMainHead.Controls.Add(Me.lblUnor)
        Me.pMainHead.Controls.Add(Me.btnS)
        Me.pMainHead.Controls.Add(Me.Label9)
        Me.pMainHead.Controls.Add(Me.cb0)
        Me.pMainHead.Controls.Add(Me.prog)
        Me.pMainHead.Controls.Add(Me.btn1)
        Me.pMainHead.Controls.Add(Me.tBind3)
        Me.pMainHead.Controls.Add(Me.tBind2)
        Me.pMainHead.Controls.Add(Me.Label1)
        Me.pMainHead.Controls.Add(Me.tBind1)
        Me.pMainHead.Controls.Add(Me.txt1)
        Me.pMainHead.Controls.Add(Me.tBind0)
        Me.pMainHead.Controls.Add(Me.Label2)
        Me.pMainHead.Controls.Add(Me.txt0)
        Me.pMainHead.Controls.Add(Me.btn0)
        Me.pMainHead.Controls.Add(Me.txtUnor)
        Me.pMainHead.Dock = System.Windows.Forms.DockStyle.Top
        Me.pMainHead.Location = New System.Drawing.Point(0, 0)
        Me.pMainHead.Name = "pMainHead"
        Me.pMainHead.Size = New System.Drawing.Size(1724, 132)
        Me.pMainHead.TabIndex = 0
        '
        'btnS
        '
        Me.btnS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS.ForeColor = System.Drawing.Color.White
        Me.btnS.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnS.ImageIndex = 5
        Me.btnS.ImageList = Me.ImageList1
        Me.btnS.Location = New System.Drawing.Point(309, 7)
        Me.btnS.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnS.Name = "btnS"
        Me.btnS.Size = New System.Drawing.Size(35, 32)
        Me.btnS.TabIndex = 442
        Me.btnS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnS.UseVisualStyleBackColor = True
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
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(30, 25)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 25)
        Me.Label9.TabIndex = 441
        Me.Label9.Text = "Jenis"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cb0
        '
        Me.cb0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cb0.FormattingEnabled = True
        Me.cb0.Items.AddRange(New Object() {"Semua", "Struktural", "Fungsional", "Pelaksana", "Tugas Tambahan", "Guru"})
        Me.cb0.Location = New System.Drawing.Point(87, 23)
        Me.cb0.Name = "cb0"
        Me.cb0.Size = New System.Drawing.Size(189, 28)
        Me.cb0.TabIndex = 440
        '
        'prog
        '
        Me.prog.Location = New System.Drawing.Point(523, 48)
        Me.prog.Name = "prog"
        Me.prog.Size = New System.Drawing.Size(338, 23)
        Me.prog.TabIndex = 439
        Me.prog.Visible = False
        '
        'btn1
        '
        Me.btn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn1.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.ForeColor = System.Drawing.Color.White
        Me.btn1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn1.ImageIndex = 6
        Me.btn1.ImageList = Me.ImageList1
        Me.btn1.Location = New System.Drawing.Point(161, 77)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(115, 38)
        Me.btn1.TabIndex = 1
        Me.btn1.Text = "Cetak"
        Me.btn1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(302, 46)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(187, 25)
        Me.Label1.TabIndex = 212
        Me.Label1.Text = "Unit/Perangkat Daerah"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt1
        '
        Me.txt1.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.txt1.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt1.ForeColor = System.Drawing.Color.White
        Me.txt1.Location = New System.Drawing.Point(913, 81)
        Me.txt1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt1.MaxLength = 300
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(552, 31)
        Me.txt1.TabIndex = 211
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(910, 50)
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
        Me.txt0.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt0.ForeColor = System.Drawing.Color.White
        Me.txt0.Location = New System.Drawing.Point(306, 81)
        Me.txt0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt0.MaxLength = 300
        Me.txt0.Name = "txt0"
        Me.txt0.Size = New System.Drawing.Size(555, 31)
        Me.txt0.TabIndex = 209
        '
        'btn0
        '
        Me.btn0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn0.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn0.ForeColor = System.Drawing.Color.White
        Me.btn0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn0.ImageIndex = 3
        Me.btn0.ImageList = Me.ImageList1
        Me.btn0.Location = New System.Drawing.Point(16, 77)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(123, 38)
        Me.btn0.TabIndex = 0
        Me.btn0.Text = "Tampilkan"
        Me.btn0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn0.UseVisualStyleBackColor = True
        '
        'txtUnor
        '
        Me.txtUnor.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtUnor.Location = New System.Drawing.Point(166, 80)
        Me.txtUnor.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtUnor.MaxLength = 300
        Me.txtUnor.Name = "txtUnor"
        Me.txtUnor.Size = New System.Drawing.Size(25, 32)
        Me.txtUnor.TabIndex = 443
        '
        'lblUnor
        '
        Me.lblUnor.AutoSize = True
        Me.lblUnor.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!)
        Me.lblUnor.ForeColor = System.Drawing.Color.White
        Me.lblUnor.Location = New System.Drawing.Point(352, 8)
        Me.lblUnor.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblUnor.Name = "lblUnor"
        Me.lblUnor.Size = New System.Drawing.Size(148, 25)
        Me.lblUnor.TabIndex = 444
        Me.lblUnor.Text = "Perangkat Daerah"
        Me.lblUnor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frm60_Sirepa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1924, 718)
        Me.Controls.Add(Me.pMain)
        Me.Controls.Add(Me.pTool)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm60_Sirepa"
        Me.Text = "Sistem Informasi Perencanaan Pegawai"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pTop.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pTool.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.picRepa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pMenulbl.ResumeLayout(False)
        Me.pMain.ResumeLayout(False)
        Me.pPeg.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.DGVdetil, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pFormasi.ResumeLayout(False)
        CType(Me.DGVformasi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pMainHead.ResumeLayout(False)
        Me.pMainHead.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pTop As System.Windows.Forms.Panel
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents pTool As System.Windows.Forms.Panel
    Friend WithEvents pMain As System.Windows.Forms.Panel
    Friend WithEvents pMainHead As System.Windows.Forms.Panel
    Friend WithEvents pFormasi As System.Windows.Forms.Panel
    Friend WithEvents pPeg As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents DGVdetil As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DGVformasi As System.Windows.Forms.DataGridView
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents btn0 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt0 As System.Windows.Forms.TextBox
    Friend WithEvents tBind3 As System.Windows.Forms.TextBox
    Friend WithEvents tBind2 As System.Windows.Forms.TextBox
    Friend WithEvents tBind1 As System.Windows.Forms.TextBox
    Friend WithEvents tBind0 As System.Windows.Forms.TextBox
    Friend WithEvents tD4 As System.Windows.Forms.TextBox
    Friend WithEvents tD3 As System.Windows.Forms.TextBox
    Friend WithEvents tD2 As System.Windows.Forms.TextBox
    Friend WithEvents tD1 As System.Windows.Forms.TextBox
    Friend WithEvents tD0 As System.Windows.Forms.TextBox
    Friend WithEvents pMenulbl As System.Windows.Forms.Panel
    Friend WithEvents lblm5 As System.Windows.Forms.Label
    Friend WithEvents lblm4 As System.Windows.Forms.Label
    Friend WithEvents lblm3 As System.Windows.Forms.Label
    Friend WithEvents lblm2 As System.Windows.Forms.Label
    Friend WithEvents lblm1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tD5 As System.Windows.Forms.TextBox
    Friend WithEvents pic As System.Windows.Forms.PictureBox
    Friend WithEvents prog As System.Windows.Forms.ProgressBar
    Friend WithEvents cb0 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents picRepa As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents btnS As System.Windows.Forms.Button
    Friend WithEvents txtUnor As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblUnor As System.Windows.Forms.Label

End Class
