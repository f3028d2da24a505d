<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm41_Otoritas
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm41_Otoritas))
        Me.pTop = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.pDeskBody = New System.Windows.Forms.Panel()
        Me.pDeskLeft = New System.Windows.Forms.Panel()
        Me.DGuser = New System.Windows.Forms.DataGridView()
        Me.pDeskRight = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.DGoto = New System.Windows.Forms.DataGridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.chkAll = New System.Windows.Forms.CheckBox()
        Me.btnBatal2 = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.BtnSimpan2 = New System.Windows.Forms.Button()
        Me.btnUbah2 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pCari = New System.Windows.Forms.Panel()
        Me.lblNum = New System.Windows.Forms.Label()
        Me.lblNext = New System.Windows.Forms.Label()
        Me.lblRew = New System.Windows.Forms.Label()
        Me.lblTop = New System.Windows.Forms.Label()
        Me.btnS = New System.Windows.Forms.Button()
        Me.btnGroup = New System.Windows.Forms.Button()
        Me.PROG = New System.Windows.Forms.ProgressBar()
        Me.cmbLvl = New System.Windows.Forms.ComboBox()
        Me.txt0 = New System.Windows.Forms.TextBox()
        Me.txtPwd = New System.Windows.Forms.TextBox()
        Me.txt7 = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.txt6 = New System.Windows.Forms.TextBox()
        Me.txt5 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnDel = New System.Windows.Forms.Button()
        Me.BtnBatal = New System.Windows.Forms.Button()
        Me.BtnSimpan = New System.Windows.Forms.Button()
        Me.BtnUbah = New System.Windows.Forms.Button()
        Me.btnTambah = New System.Windows.Forms.Button()
        Me.txtCari = New System.Windows.Forms.TextBox()
        Me.txt4 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt3 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.DGVuser3 = New System.Windows.Forms.DataGridView()
        Me.pGLeft = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.DGVgrp = New System.Windows.Forms.DataGridView()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Prog3 = New System.Windows.Forms.ProgressBar()
        Me.Chk3 = New System.Windows.Forms.CheckBox()
        Me.btnBatal3 = New System.Windows.Forms.Button()
        Me.cbGrp = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.btnSimpan3 = New System.Windows.Forms.Button()
        Me.btnUbah3 = New System.Windows.Forms.Button()
        Me.TabOp = New System.Windows.Forms.TabPage()
        Me.pRight = New System.Windows.Forms.Panel()
        Me.pGrdUser = New System.Windows.Forms.Panel()
        Me.grdUser = New System.Windows.Forms.DataGridView()
        Me.pRightTop = New System.Windows.Forms.Panel()
        Me.txm10 = New System.Windows.Forms.TextBox()
        Me.txm5 = New System.Windows.Forms.TextBox()
        Me.txm9 = New System.Windows.Forms.TextBox()
        Me.txm3 = New System.Windows.Forms.TextBox()
        Me.txm8 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txm7 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txm2 = New System.Windows.Forms.TextBox()
        Me.txPwd = New System.Windows.Forms.TextBox()
        Me.lblmJ = New System.Windows.Forms.Label()
        Me.btnUh = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txm0 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txm6 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txm4 = New System.Windows.Forms.TextBox()
        Me.txm1 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txTipe = New System.Windows.Forms.TextBox()
        Me.txtU7 = New System.Windows.Forms.TextBox()
        Me.sa6 = New System.Windows.Forms.TextBox()
        Me.sa5 = New System.Windows.Forms.TextBox()
        Me.sa4 = New System.Windows.Forms.TextBox()
        Me.sa3 = New System.Windows.Forms.TextBox()
        Me.sa2 = New System.Windows.Forms.TextBox()
        Me.sa0 = New System.Windows.Forms.TextBox()
        Me.sa1 = New System.Windows.Forms.TextBox()
        Me.txStat = New System.Windows.Forms.TextBox()
        Me.pLeft = New System.Windows.Forms.Panel()
        Me.pGrdMenu = New System.Windows.Forms.Panel()
        Me.grdMenu = New System.Windows.Forms.DataGridView()
        Me.pLeftTop = New System.Windows.Forms.Panel()
        Me.btnTampil = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.tm1 = New System.Windows.Forms.TextBox()
        Me.BtnT = New System.Windows.Forms.Button()
        Me.BtnB = New System.Windows.Forms.Button()
        Me.BtnU = New System.Windows.Forms.Button()
        Me.lblJml = New System.Windows.Forms.Label()
        Me.tm0 = New System.Windows.Forms.TextBox()
        Me.BtnH = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.pTop.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.pDeskBody.SuspendLayout()
        Me.pDeskLeft.SuspendLayout()
        CType(Me.DGuser, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pDeskRight.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.DGoto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pCari.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.DGVuser3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pGLeft.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.DGVgrp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        Me.TabOp.SuspendLayout()
        Me.pRight.SuspendLayout()
        Me.pGrdUser.SuspendLayout()
        CType(Me.grdUser, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pRightTop.SuspendLayout()
        Me.pLeft.SuspendLayout()
        Me.pGrdMenu.SuspendLayout()
        CType(Me.grdMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pLeftTop.SuspendLayout()
        Me.SuspendLayout()
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.White
        Me.pTop.Controls.Add(Me.PictureBox1)
        Me.pTop.Controls.Add(Me.Label1)
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(1635, 96)
        Me.pTop.TabIndex = 230
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.BlankHead
        Me.PictureBox1.Location = New System.Drawing.Point(520, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(567, 85)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 434
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.Label1.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label1.Location = New System.Drawing.Point(96, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(421, 54)
        Me.Label1.TabIndex = 306
        Me.Label1.Text = "Manajemen Pengguna"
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
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabOp)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 96)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1635, 744)
        Me.TabControl1.TabIndex = 231
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.pDeskBody)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1627, 711)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Desktop App"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'pDeskBody
        '
        Me.pDeskBody.Controls.Add(Me.pDeskLeft)
        Me.pDeskBody.Controls.Add(Me.pDeskRight)
        Me.pDeskBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pDeskBody.Location = New System.Drawing.Point(3, 268)
        Me.pDeskBody.Name = "pDeskBody"
        Me.pDeskBody.Size = New System.Drawing.Size(1621, 440)
        Me.pDeskBody.TabIndex = 1
        '
        'pDeskLeft
        '
        Me.pDeskLeft.Controls.Add(Me.DGuser)
        Me.pDeskLeft.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pDeskLeft.Location = New System.Drawing.Point(0, 0)
        Me.pDeskLeft.Name = "pDeskLeft"
        Me.pDeskLeft.Size = New System.Drawing.Size(1079, 440)
        Me.pDeskLeft.TabIndex = 0
        '
        'DGuser
        '
        Me.DGuser.AllowUserToAddRows = False
        Me.DGuser.AllowUserToDeleteRows = False
        Me.DGuser.AllowUserToOrderColumns = True
        Me.DGuser.BackgroundColor = System.Drawing.Color.Lavender
        Me.DGuser.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGuser.DefaultCellStyle = DataGridViewCellStyle1
        Me.DGuser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGuser.EnableHeadersVisualStyles = False
        Me.DGuser.Location = New System.Drawing.Point(0, 0)
        Me.DGuser.Name = "DGuser"
        Me.DGuser.ReadOnly = True
        Me.DGuser.RowTemplate.Height = 28
        Me.DGuser.Size = New System.Drawing.Size(1079, 440)
        Me.DGuser.TabIndex = 0
        '
        'pDeskRight
        '
        Me.pDeskRight.Controls.Add(Me.Panel3)
        Me.pDeskRight.Controls.Add(Me.Panel2)
        Me.pDeskRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pDeskRight.Location = New System.Drawing.Point(1079, 0)
        Me.pDeskRight.Name = "pDeskRight"
        Me.pDeskRight.Size = New System.Drawing.Size(542, 440)
        Me.pDeskRight.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel3.Controls.Add(Me.DGoto)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 102)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(542, 338)
        Me.Panel3.TabIndex = 3
        '
        'DGoto
        '
        Me.DGoto.AllowUserToAddRows = False
        Me.DGoto.AllowUserToDeleteRows = False
        Me.DGoto.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.DGoto.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGoto.DefaultCellStyle = DataGridViewCellStyle2
        Me.DGoto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGoto.EnableHeadersVisualStyles = False
        Me.DGoto.Location = New System.Drawing.Point(0, 0)
        Me.DGoto.Name = "DGoto"
        Me.DGoto.ReadOnly = True
        Me.DGoto.RowTemplate.Height = 28
        Me.DGoto.Size = New System.Drawing.Size(542, 338)
        Me.DGoto.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel2.Controls.Add(Me.chkAll)
        Me.Panel2.Controls.Add(Me.btnBatal2)
        Me.Panel2.Controls.Add(Me.BtnSimpan2)
        Me.Panel2.Controls.Add(Me.btnUbah2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(542, 102)
        Me.Panel2.TabIndex = 2
        '
        'chkAll
        '
        Me.chkAll.AutoSize = True
        Me.chkAll.Location = New System.Drawing.Point(388, 37)
        Me.chkAll.Name = "chkAll"
        Me.chkAll.Size = New System.Drawing.Size(115, 24)
        Me.chkAll.TabIndex = 234
        Me.chkAll.Text = "Pilih semua"
        Me.chkAll.UseVisualStyleBackColor = True
        '
        'btnBatal2
        '
        Me.btnBatal2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBatal2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBatal2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBatal2.ImageIndex = 3
        Me.btnBatal2.ImageList = Me.ImageList1
        Me.btnBatal2.Location = New System.Drawing.Point(262, 31)
        Me.btnBatal2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnBatal2.Name = "btnBatal2"
        Me.btnBatal2.Size = New System.Drawing.Size(112, 35)
        Me.btnBatal2.TabIndex = 226
        Me.btnBatal2.Text = "&Batal"
        Me.btnBatal2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBatal2.UseVisualStyleBackColor = True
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
        'BtnSimpan2
        '
        Me.BtnSimpan2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSimpan2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSimpan2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnSimpan2.ImageIndex = 2
        Me.BtnSimpan2.ImageList = Me.ImageList1
        Me.BtnSimpan2.Location = New System.Drawing.Point(140, 31)
        Me.BtnSimpan2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnSimpan2.Name = "BtnSimpan2"
        Me.BtnSimpan2.Size = New System.Drawing.Size(112, 35)
        Me.BtnSimpan2.TabIndex = 225
        Me.BtnSimpan2.Text = "&Simpan"
        Me.BtnSimpan2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnSimpan2.UseVisualStyleBackColor = True
        '
        'btnUbah2
        '
        Me.btnUbah2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUbah2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUbah2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUbah2.ImageIndex = 1
        Me.btnUbah2.ImageList = Me.ImageList1
        Me.btnUbah2.Location = New System.Drawing.Point(19, 31)
        Me.btnUbah2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUbah2.Name = "btnUbah2"
        Me.btnUbah2.Size = New System.Drawing.Size(112, 35)
        Me.btnUbah2.TabIndex = 224
        Me.btnUbah2.Text = "&Ubah"
        Me.btnUbah2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUbah2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Lavender
        Me.Panel1.Controls.Add(Me.pCari)
        Me.Panel1.Controls.Add(Me.btnS)
        Me.Panel1.Controls.Add(Me.btnGroup)
        Me.Panel1.Controls.Add(Me.PROG)
        Me.Panel1.Controls.Add(Me.cmbLvl)
        Me.Panel1.Controls.Add(Me.txt0)
        Me.Panel1.Controls.Add(Me.txtPwd)
        Me.Panel1.Controls.Add(Me.txt7)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.txt6)
        Me.Panel1.Controls.Add(Me.txt5)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.btnDel)
        Me.Panel1.Controls.Add(Me.BtnBatal)
        Me.Panel1.Controls.Add(Me.BtnSimpan)
        Me.Panel1.Controls.Add(Me.BtnUbah)
        Me.Panel1.Controls.Add(Me.btnTambah)
        Me.Panel1.Controls.Add(Me.txtCari)
        Me.Panel1.Controls.Add(Me.txt4)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txt3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txt2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txt1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1621, 265)
        Me.Panel1.TabIndex = 0
        '
        'pCari
        '
        Me.pCari.Controls.Add(Me.lblNum)
        Me.pCari.Controls.Add(Me.lblNext)
        Me.pCari.Controls.Add(Me.lblRew)
        Me.pCari.Controls.Add(Me.lblTop)
        Me.pCari.Location = New System.Drawing.Point(188, 223)
        Me.pCari.Name = "pCari"
        Me.pCari.Size = New System.Drawing.Size(563, 39)
        Me.pCari.TabIndex = 447
        '
        'lblNum
        '
        Me.lblNum.AutoSize = True
        Me.lblNum.ForeColor = System.Drawing.Color.Black
        Me.lblNum.Location = New System.Drawing.Point(53, 10)
        Me.lblNum.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNum.Name = "lblNum"
        Me.lblNum.Size = New System.Drawing.Size(18, 20)
        Me.lblNum.TabIndex = 445
        Me.lblNum.Text = "0"
        Me.lblNum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNext
        '
        Me.lblNext.AutoSize = True
        Me.lblNext.ForeColor = System.Drawing.Color.Black
        Me.lblNext.Location = New System.Drawing.Point(108, 10)
        Me.lblNext.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNext.Name = "lblNext"
        Me.lblNext.Size = New System.Drawing.Size(27, 20)
        Me.lblNext.TabIndex = 446
        Me.lblNext.Text = ">>"
        '
        'lblRew
        '
        Me.lblRew.AutoSize = True
        Me.lblRew.ForeColor = System.Drawing.Color.Black
        Me.lblRew.Location = New System.Drawing.Point(14, 10)
        Me.lblRew.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRew.Name = "lblRew"
        Me.lblRew.Size = New System.Drawing.Size(27, 20)
        Me.lblRew.TabIndex = 444
        Me.lblRew.Text = "<<"
        '
        'lblTop
        '
        Me.lblTop.AutoSize = True
        Me.lblTop.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTop.ForeColor = System.Drawing.Color.Black
        Me.lblTop.Location = New System.Drawing.Point(158, 3)
        Me.lblTop.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTop.Name = "lblTop"
        Me.lblTop.Size = New System.Drawing.Size(165, 28)
        Me.lblTop.TabIndex = 249
        Me.lblTop.Text = "Jumlah Pengguna"
        '
        'btnS
        '
        Me.btnS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS.ForeColor = System.Drawing.Color.Black
        Me.btnS.ImageIndex = 5
        Me.btnS.ImageList = Me.ImageList1
        Me.btnS.Location = New System.Drawing.Point(1199, 144)
        Me.btnS.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnS.Name = "btnS"
        Me.btnS.Size = New System.Drawing.Size(35, 32)
        Me.btnS.TabIndex = 443
        Me.btnS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnS.UseVisualStyleBackColor = True
        '
        'btnGroup
        '
        Me.btnGroup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGroup.Location = New System.Drawing.Point(1269, 107)
        Me.btnGroup.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnGroup.Name = "btnGroup"
        Me.btnGroup.Size = New System.Drawing.Size(186, 112)
        Me.btnGroup.TabIndex = 252
        Me.btnGroup.Text = "&Admin PD"
        Me.btnGroup.UseVisualStyleBackColor = True
        '
        'PROG
        '
        Me.PROG.Location = New System.Drawing.Point(761, 229)
        Me.PROG.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PROG.Name = "PROG"
        Me.PROG.Size = New System.Drawing.Size(476, 27)
        Me.PROG.TabIndex = 235
        Me.PROG.Visible = False
        '
        'cmbLvl
        '
        Me.cmbLvl.FormattingEnabled = True
        Me.cmbLvl.Items.AddRange(New Object() {"Admin", "Limited"})
        Me.cmbLvl.Location = New System.Drawing.Point(608, 107)
        Me.cmbLvl.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbLvl.Name = "cmbLvl"
        Me.cmbLvl.Size = New System.Drawing.Size(223, 28)
        Me.cmbLvl.TabIndex = 245
        '
        'txt0
        '
        Me.txt0.BackColor = System.Drawing.Color.AliceBlue
        Me.txt0.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txt0.Location = New System.Drawing.Point(188, 29)
        Me.txt0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt0.MaxLength = 18
        Me.txt0.Name = "txt0"
        Me.txt0.Size = New System.Drawing.Size(205, 31)
        Me.txt0.TabIndex = 225
        '
        'txtPwd
        '
        Me.txtPwd.BackColor = System.Drawing.Color.AliceBlue
        Me.txtPwd.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtPwd.Location = New System.Drawing.Point(217, 146)
        Me.txtPwd.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPwd.Name = "txtPwd"
        Me.txtPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPwd.Size = New System.Drawing.Size(176, 31)
        Me.txtPwd.TabIndex = 251
        '
        'txt7
        '
        Me.txt7.Location = New System.Drawing.Point(686, 107)
        Me.txt7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt7.MaxLength = 50
        Me.txt7.Name = "txt7"
        Me.txt7.Size = New System.Drawing.Size(27, 26)
        Me.txt7.TabIndex = 250
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.CheckBox1.ForeColor = System.Drawing.Color.Black
        Me.CheckBox1.Location = New System.Drawing.Point(404, 144)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(126, 32)
        Me.CheckBox1.TabIndex = 248
        Me.CheckBox1.Text = "Tampilkan"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'txt6
        '
        Me.txt6.BackColor = System.Drawing.Color.Lavender
        Me.txt6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txt6.Location = New System.Drawing.Point(404, 29)
        Me.txt6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt6.MaxLength = 50
        Me.txt6.Name = "txt6"
        Me.txt6.ReadOnly = True
        Me.txt6.Size = New System.Drawing.Size(830, 31)
        Me.txt6.TabIndex = 247
        '
        'txt5
        '
        Me.txt5.Location = New System.Drawing.Point(188, 30)
        Me.txt5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt5.MaxLength = 50
        Me.txt5.Name = "txt5"
        Me.txt5.Size = New System.Drawing.Size(27, 26)
        Me.txt5.TabIndex = 246
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(538, 107)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 28)
        Me.Label6.TabIndex = 244
        Me.Label6.Text = "Level"
        '
        'btnDel
        '
        Me.btnDel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDel.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnDel.ForeColor = System.Drawing.Color.Black
        Me.btnDel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDel.ImageIndex = 4
        Me.btnDel.ImageList = Me.ImageList1
        Me.btnDel.Location = New System.Drawing.Point(1125, 185)
        Me.btnDel.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(112, 35)
        Me.btnDel.TabIndex = 243
        Me.btnDel.Text = "&Hapus"
        Me.btnDel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDel.UseVisualStyleBackColor = True
        '
        'BtnBatal
        '
        Me.BtnBatal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnBatal.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BtnBatal.ForeColor = System.Drawing.Color.Black
        Me.BtnBatal.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnBatal.ImageIndex = 3
        Me.BtnBatal.ImageList = Me.ImageList1
        Me.BtnBatal.Location = New System.Drawing.Point(1003, 185)
        Me.BtnBatal.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnBatal.Name = "BtnBatal"
        Me.BtnBatal.Size = New System.Drawing.Size(112, 35)
        Me.BtnBatal.TabIndex = 242
        Me.BtnBatal.Text = "&Batal"
        Me.BtnBatal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnBatal.UseVisualStyleBackColor = True
        '
        'BtnSimpan
        '
        Me.BtnSimpan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSimpan.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BtnSimpan.ForeColor = System.Drawing.Color.Black
        Me.BtnSimpan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnSimpan.ImageIndex = 2
        Me.BtnSimpan.ImageList = Me.ImageList1
        Me.BtnSimpan.Location = New System.Drawing.Point(882, 185)
        Me.BtnSimpan.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnSimpan.Name = "BtnSimpan"
        Me.BtnSimpan.Size = New System.Drawing.Size(112, 35)
        Me.BtnSimpan.TabIndex = 241
        Me.BtnSimpan.Text = "&Simpan"
        Me.BtnSimpan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnSimpan.UseVisualStyleBackColor = True
        '
        'BtnUbah
        '
        Me.BtnUbah.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnUbah.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BtnUbah.ForeColor = System.Drawing.Color.Black
        Me.BtnUbah.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnUbah.ImageIndex = 1
        Me.BtnUbah.ImageList = Me.ImageList1
        Me.BtnUbah.Location = New System.Drawing.Point(761, 185)
        Me.BtnUbah.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnUbah.Name = "BtnUbah"
        Me.BtnUbah.Size = New System.Drawing.Size(112, 35)
        Me.BtnUbah.TabIndex = 240
        Me.BtnUbah.Text = "&Ubah"
        Me.BtnUbah.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnUbah.UseVisualStyleBackColor = True
        '
        'btnTambah
        '
        Me.btnTambah.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTambah.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnTambah.ForeColor = System.Drawing.Color.Black
        Me.btnTambah.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTambah.ImageIndex = 0
        Me.btnTambah.ImageList = Me.ImageList1
        Me.btnTambah.Location = New System.Drawing.Point(639, 185)
        Me.btnTambah.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnTambah.Name = "btnTambah"
        Me.btnTambah.Size = New System.Drawing.Size(112, 35)
        Me.btnTambah.TabIndex = 239
        Me.btnTambah.Text = "&Tambah"
        Me.btnTambah.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnTambah.UseVisualStyleBackColor = True
        '
        'txtCari
        '
        Me.txtCari.BackColor = System.Drawing.Color.AliceBlue
        Me.txtCari.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCari.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtCari.Location = New System.Drawing.Point(731, 146)
        Me.txtCari.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtCari.MaxLength = 50
        Me.txtCari.Name = "txtCari"
        Me.txtCari.Size = New System.Drawing.Size(449, 31)
        Me.txtCari.TabIndex = 235
        '
        'txt4
        '
        Me.txt4.BackColor = System.Drawing.Color.AliceBlue
        Me.txt4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txt4.Location = New System.Drawing.Point(188, 186)
        Me.txt4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt4.MaxLength = 50
        Me.txt4.Name = "txt4"
        Me.txt4.Size = New System.Drawing.Size(419, 31)
        Me.txt4.TabIndex = 233
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(620, 146)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(103, 28)
        Me.Label10.TabIndex = 237
        Me.Label10.Text = "Cari Nama"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(116, 186)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 28)
        Me.Label5.TabIndex = 238
        Me.Label5.Text = "Email"
        '
        'txt3
        '
        Me.txt3.Location = New System.Drawing.Point(188, 147)
        Me.txt3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt3.MaxLength = 18
        Me.txt3.Name = "txt3"
        Me.txt3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt3.Size = New System.Drawing.Size(21, 26)
        Me.txt3.TabIndex = 231
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(82, 146)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 28)
        Me.Label4.TabIndex = 232
        Me.Label4.Text = "Password"
        '
        'txt2
        '
        Me.txt2.BackColor = System.Drawing.Color.AliceBlue
        Me.txt2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txt2.Location = New System.Drawing.Point(188, 107)
        Me.txt2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(205, 31)
        Me.txt2.TabIndex = 229
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(124, 107)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 28)
        Me.Label3.TabIndex = 230
        Me.Label3.Text = "User"
        '
        'txt1
        '
        Me.txt1.BackColor = System.Drawing.Color.AliceBlue
        Me.txt1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txt1.Location = New System.Drawing.Point(188, 69)
        Me.txt1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(643, 31)
        Me.txt1.TabIndex = 227
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(32, 69)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(143, 28)
        Me.Label2.TabIndex = 228
        Me.Label2.Text = "Nama Lengkap"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(132, 29)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 28)
        Me.Label7.TabIndex = 226
        Me.Label7.Text = "NIP"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel8)
        Me.TabPage3.Controls.Add(Me.pGLeft)
        Me.TabPage3.Location = New System.Drawing.Point(4, 29)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1627, 711)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Grouping"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Lavender
        Me.Panel8.Controls.Add(Me.DGVuser3)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(582, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1045, 711)
        Me.Panel8.TabIndex = 2
        '
        'DGVuser3
        '
        Me.DGVuser3.AllowUserToAddRows = False
        Me.DGVuser3.AllowUserToDeleteRows = False
        Me.DGVuser3.AllowUserToOrderColumns = True
        Me.DGVuser3.BackgroundColor = System.Drawing.Color.LightSteelBlue
        Me.DGVuser3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVuser3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVuser3.EnableHeadersVisualStyles = False
        Me.DGVuser3.Location = New System.Drawing.Point(31, 44)
        Me.DGVuser3.Name = "DGVuser3"
        Me.DGVuser3.ReadOnly = True
        Me.DGVuser3.RowTemplate.Height = 28
        Me.DGVuser3.Size = New System.Drawing.Size(650, 400)
        Me.DGVuser3.TabIndex = 1
        '
        'pGLeft
        '
        Me.pGLeft.BackColor = System.Drawing.Color.SlateBlue
        Me.pGLeft.Controls.Add(Me.Panel6)
        Me.pGLeft.Controls.Add(Me.Panel7)
        Me.pGLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pGLeft.Location = New System.Drawing.Point(0, 0)
        Me.pGLeft.Name = "pGLeft"
        Me.pGLeft.Size = New System.Drawing.Size(582, 711)
        Me.pGLeft.TabIndex = 1
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Lavender
        Me.Panel6.Controls.Add(Me.DGVgrp)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(0, 152)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(582, 559)
        Me.Panel6.TabIndex = 248
        '
        'DGVgrp
        '
        Me.DGVgrp.AllowUserToAddRows = False
        Me.DGVgrp.AllowUserToDeleteRows = False
        Me.DGVgrp.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.DGVgrp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVgrp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVgrp.EnableHeadersVisualStyles = False
        Me.DGVgrp.Location = New System.Drawing.Point(13, 20)
        Me.DGVgrp.Name = "DGVgrp"
        Me.DGVgrp.ReadOnly = True
        Me.DGVgrp.RowTemplate.Height = 28
        Me.DGVgrp.Size = New System.Drawing.Size(501, 372)
        Me.DGVgrp.TabIndex = 246
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Lavender
        Me.Panel7.Controls.Add(Me.Prog3)
        Me.Panel7.Controls.Add(Me.Chk3)
        Me.Panel7.Controls.Add(Me.btnBatal3)
        Me.Panel7.Controls.Add(Me.cbGrp)
        Me.Panel7.Controls.Add(Me.Label17)
        Me.Panel7.Controls.Add(Me.btnSimpan3)
        Me.Panel7.Controls.Add(Me.btnUbah3)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(582, 152)
        Me.Panel7.TabIndex = 247
        '
        'Prog3
        '
        Me.Prog3.Location = New System.Drawing.Point(18, 116)
        Me.Prog3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Prog3.Name = "Prog3"
        Me.Prog3.Size = New System.Drawing.Size(548, 27)
        Me.Prog3.TabIndex = 246
        Me.Prog3.Visible = False
        '
        'Chk3
        '
        Me.Chk3.AutoSize = True
        Me.Chk3.ForeColor = System.Drawing.Color.Black
        Me.Chk3.Location = New System.Drawing.Point(444, 77)
        Me.Chk3.Name = "Chk3"
        Me.Chk3.Size = New System.Drawing.Size(115, 24)
        Me.Chk3.TabIndex = 234
        Me.Chk3.Text = "Pilih semua"
        Me.Chk3.UseVisualStyleBackColor = True
        '
        'btnBatal3
        '
        Me.btnBatal3.Location = New System.Drawing.Point(299, 71)
        Me.btnBatal3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnBatal3.Name = "btnBatal3"
        Me.btnBatal3.Size = New System.Drawing.Size(112, 35)
        Me.btnBatal3.TabIndex = 226
        Me.btnBatal3.Text = "&Batal"
        Me.btnBatal3.UseVisualStyleBackColor = True
        '
        'cbGrp
        '
        Me.cbGrp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbGrp.Font = New System.Drawing.Font("Calibri Light", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbGrp.FormattingEnabled = True
        Me.cbGrp.Items.AddRange(New Object() {"Admin Perangkat Daerah", "Admin Sekolah", "Admin UPT"})
        Me.cbGrp.Location = New System.Drawing.Point(191, 17)
        Me.cbGrp.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbGrp.Name = "cbGrp"
        Me.cbGrp.Size = New System.Drawing.Size(328, 30)
        Me.cbGrp.TabIndex = 245
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(19, 20)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(126, 20)
        Me.Label17.TabIndex = 244
        Me.Label17.Text = "Grup Pengguna:"
        '
        'btnSimpan3
        '
        Me.btnSimpan3.Location = New System.Drawing.Point(160, 71)
        Me.btnSimpan3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnSimpan3.Name = "btnSimpan3"
        Me.btnSimpan3.Size = New System.Drawing.Size(112, 35)
        Me.btnSimpan3.TabIndex = 225
        Me.btnSimpan3.Text = "&Simpan"
        Me.btnSimpan3.UseVisualStyleBackColor = True
        '
        'btnUbah3
        '
        Me.btnUbah3.Location = New System.Drawing.Point(18, 71)
        Me.btnUbah3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUbah3.Name = "btnUbah3"
        Me.btnUbah3.Size = New System.Drawing.Size(112, 35)
        Me.btnUbah3.TabIndex = 224
        Me.btnUbah3.Text = "&Ubah"
        Me.btnUbah3.UseVisualStyleBackColor = True
        '
        'TabOp
        '
        Me.TabOp.Controls.Add(Me.pRight)
        Me.TabOp.Controls.Add(Me.pLeft)
        Me.TabOp.Location = New System.Drawing.Point(4, 29)
        Me.TabOp.Name = "TabOp"
        Me.TabOp.Size = New System.Drawing.Size(1627, 711)
        Me.TabOp.TabIndex = 3
        Me.TabOp.Text = "Menu by Operator"
        Me.TabOp.UseVisualStyleBackColor = True
        '
        'pRight
        '
        Me.pRight.BackColor = System.Drawing.Color.Lavender
        Me.pRight.Controls.Add(Me.pGrdUser)
        Me.pRight.Controls.Add(Me.pRightTop)
        Me.pRight.Controls.Add(Me.txTipe)
        Me.pRight.Controls.Add(Me.txtU7)
        Me.pRight.Controls.Add(Me.sa6)
        Me.pRight.Controls.Add(Me.sa5)
        Me.pRight.Controls.Add(Me.sa4)
        Me.pRight.Controls.Add(Me.sa3)
        Me.pRight.Controls.Add(Me.sa2)
        Me.pRight.Controls.Add(Me.sa0)
        Me.pRight.Controls.Add(Me.sa1)
        Me.pRight.Controls.Add(Me.txStat)
        Me.pRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pRight.Location = New System.Drawing.Point(526, 0)
        Me.pRight.Name = "pRight"
        Me.pRight.Size = New System.Drawing.Size(1101, 711)
        Me.pRight.TabIndex = 471
        '
        'pGrdUser
        '
        Me.pGrdUser.Controls.Add(Me.grdUser)
        Me.pGrdUser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pGrdUser.Location = New System.Drawing.Point(0, 286)
        Me.pGrdUser.Name = "pGrdUser"
        Me.pGrdUser.Size = New System.Drawing.Size(1101, 425)
        Me.pGrdUser.TabIndex = 501
        '
        'grdUser
        '
        Me.grdUser.AllowUserToAddRows = False
        Me.grdUser.AllowUserToDeleteRows = False
        Me.grdUser.AllowUserToOrderColumns = True
        Me.grdUser.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.grdUser.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdUser.EnableHeadersVisualStyles = False
        Me.grdUser.Location = New System.Drawing.Point(21, 25)
        Me.grdUser.Name = "grdUser"
        Me.grdUser.ReadOnly = True
        Me.grdUser.RowTemplate.Height = 28
        Me.grdUser.Size = New System.Drawing.Size(566, 81)
        Me.grdUser.TabIndex = 1
        '
        'pRightTop
        '
        Me.pRightTop.Controls.Add(Me.txm10)
        Me.pRightTop.Controls.Add(Me.txm5)
        Me.pRightTop.Controls.Add(Me.txm9)
        Me.pRightTop.Controls.Add(Me.txm3)
        Me.pRightTop.Controls.Add(Me.txm8)
        Me.pRightTop.Controls.Add(Me.Label9)
        Me.pRightTop.Controls.Add(Me.txm7)
        Me.pRightTop.Controls.Add(Me.Label8)
        Me.pRightTop.Controls.Add(Me.txm2)
        Me.pRightTop.Controls.Add(Me.txPwd)
        Me.pRightTop.Controls.Add(Me.lblmJ)
        Me.pRightTop.Controls.Add(Me.btnUh)
        Me.pRightTop.Controls.Add(Me.Label13)
        Me.pRightTop.Controls.Add(Me.txm0)
        Me.pRightTop.Controls.Add(Me.Label15)
        Me.pRightTop.Controls.Add(Me.txm6)
        Me.pRightTop.Controls.Add(Me.Label16)
        Me.pRightTop.Controls.Add(Me.txm4)
        Me.pRightTop.Controls.Add(Me.txm1)
        Me.pRightTop.Controls.Add(Me.Label18)
        Me.pRightTop.Controls.Add(Me.Label21)
        Me.pRightTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pRightTop.Location = New System.Drawing.Point(0, 0)
        Me.pRightTop.Name = "pRightTop"
        Me.pRightTop.Size = New System.Drawing.Size(1101, 286)
        Me.pRightTop.TabIndex = 500
        '
        'txm10
        '
        Me.txm10.BackColor = System.Drawing.Color.White
        Me.txm10.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txm10.Location = New System.Drawing.Point(748, 70)
        Me.txm10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txm10.MaxLength = 600
        Me.txm10.Name = "txm10"
        Me.txm10.ReadOnly = True
        Me.txm10.Size = New System.Drawing.Size(194, 32)
        Me.txm10.TabIndex = 476
        '
        'txm5
        '
        Me.txm5.BackColor = System.Drawing.Color.White
        Me.txm5.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txm5.Location = New System.Drawing.Point(151, 148)
        Me.txm5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txm5.MaxLength = 600
        Me.txm5.Multiline = True
        Me.txm5.Name = "txm5"
        Me.txm5.ReadOnly = True
        Me.txm5.Size = New System.Drawing.Size(430, 73)
        Me.txm5.TabIndex = 450
        '
        'txm9
        '
        Me.txm9.BackColor = System.Drawing.Color.White
        Me.txm9.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txm9.Location = New System.Drawing.Point(814, 186)
        Me.txm9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txm9.MaxLength = 600
        Me.txm9.Name = "txm9"
        Me.txm9.ReadOnly = True
        Me.txm9.Size = New System.Drawing.Size(184, 32)
        Me.txm9.TabIndex = 475
        '
        'txm3
        '
        Me.txm3.BackColor = System.Drawing.Color.White
        Me.txm3.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txm3.Location = New System.Drawing.Point(193, 180)
        Me.txm3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txm3.MaxLength = 600
        Me.txm3.Name = "txm3"
        Me.txm3.ReadOnly = True
        Me.txm3.Size = New System.Drawing.Size(32, 32)
        Me.txm3.TabIndex = 474
        '
        'txm8
        '
        Me.txm8.BackColor = System.Drawing.Color.White
        Me.txm8.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txm8.Location = New System.Drawing.Point(660, 187)
        Me.txm8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txm8.MaxLength = 600
        Me.txm8.Name = "txm8"
        Me.txm8.ReadOnly = True
        Me.txm8.Size = New System.Drawing.Size(146, 32)
        Me.txm8.TabIndex = 472
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label9.Location = New System.Drawing.Point(611, 188)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 24)
        Me.Label9.TabIndex = 471
        Me.Label9.Text = "Log"
        '
        'txm7
        '
        Me.txm7.BackColor = System.Drawing.Color.White
        Me.txm7.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txm7.Location = New System.Drawing.Point(660, 148)
        Me.txm7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txm7.MaxLength = 600
        Me.txm7.Name = "txm7"
        Me.txm7.ReadOnly = True
        Me.txm7.Size = New System.Drawing.Size(282, 32)
        Me.txm7.TabIndex = 470
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label8.Location = New System.Drawing.Point(586, 151)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 24)
        Me.Label8.TabIndex = 469
        Me.Label8.Text = "Phone"
        '
        'txm2
        '
        Me.txm2.BackColor = System.Drawing.Color.White
        Me.txm2.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txm2.Location = New System.Drawing.Point(151, 70)
        Me.txm2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txm2.MaxLength = 600
        Me.txm2.Name = "txm2"
        Me.txm2.ReadOnly = True
        Me.txm2.Size = New System.Drawing.Size(214, 32)
        Me.txm2.TabIndex = 466
        '
        'txPwd
        '
        Me.txPwd.BackColor = System.Drawing.Color.White
        Me.txPwd.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txPwd.Location = New System.Drawing.Point(377, 70)
        Me.txPwd.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txPwd.MaxLength = 600
        Me.txPwd.Name = "txPwd"
        Me.txPwd.ReadOnly = True
        Me.txPwd.Size = New System.Drawing.Size(363, 32)
        Me.txPwd.TabIndex = 467
        '
        'lblmJ
        '
        Me.lblmJ.AutoSize = True
        Me.lblmJ.Location = New System.Drawing.Point(614, 246)
        Me.lblmJ.Name = "lblmJ"
        Me.lblmJ.Size = New System.Drawing.Size(33, 20)
        Me.lblmJ.TabIndex = 465
        Me.lblmJ.Text = "Jml"
        '
        'btnUh
        '
        Me.btnUh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUh.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUh.ImageIndex = 4
        Me.btnUh.Location = New System.Drawing.Point(151, 231)
        Me.btnUh.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUh.Name = "btnUh"
        Me.btnUh.Size = New System.Drawing.Size(193, 35)
        Me.btnUh.TabIndex = 440
        Me.btnUh.Text = "&Hapus Kewenangan"
        Me.btnUh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUh.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label13.Location = New System.Drawing.Point(47, 32)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(95, 24)
        Me.Label13.TabIndex = 441
        Me.Label13.Text = "NIP, Nama"
        '
        'txm0
        '
        Me.txm0.BackColor = System.Drawing.Color.White
        Me.txm0.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txm0.Location = New System.Drawing.Point(151, 28)
        Me.txm0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txm0.MaxLength = 600
        Me.txm0.Name = "txm0"
        Me.txm0.ReadOnly = True
        Me.txm0.Size = New System.Drawing.Size(214, 32)
        Me.txm0.TabIndex = 447
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label15.Location = New System.Drawing.Point(7, 74)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(135, 24)
        Me.Label15.TabIndex = 442
        Me.Label15.Text = "User, Password"
        '
        'txm6
        '
        Me.txm6.BackColor = System.Drawing.Color.White
        Me.txm6.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txm6.Location = New System.Drawing.Point(660, 109)
        Me.txm6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txm6.MaxLength = 600
        Me.txm6.Name = "txm6"
        Me.txm6.ReadOnly = True
        Me.txm6.Size = New System.Drawing.Size(282, 32)
        Me.txm6.TabIndex = 451
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label16.Location = New System.Drawing.Point(67, 114)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(75, 24)
        Me.Label16.TabIndex = 443
        Me.Label16.Text = "Jabatan"
        '
        'txm4
        '
        Me.txm4.BackColor = System.Drawing.Color.White
        Me.txm4.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txm4.Location = New System.Drawing.Point(151, 109)
        Me.txm4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txm4.MaxLength = 600
        Me.txm4.Name = "txm4"
        Me.txm4.ReadOnly = True
        Me.txm4.Size = New System.Drawing.Size(430, 32)
        Me.txm4.TabIndex = 449
        '
        'txm1
        '
        Me.txm1.BackColor = System.Drawing.Color.White
        Me.txm1.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txm1.Location = New System.Drawing.Point(377, 28)
        Me.txm1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txm1.MaxLength = 600
        Me.txm1.Name = "txm1"
        Me.txm1.ReadOnly = True
        Me.txm1.Size = New System.Drawing.Size(494, 32)
        Me.txm1.TabIndex = 448
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label18.Location = New System.Drawing.Point(602, 112)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(47, 24)
        Me.Label18.TabIndex = 444
        Me.Label18.Text = "Mail"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label21.Location = New System.Drawing.Point(49, 155)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(93, 24)
        Me.Label21.TabIndex = 445
        Me.Label21.Text = "Unit Kerja"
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
        Me.pLeft.Controls.Add(Me.pGrdMenu)
        Me.pLeft.Controls.Add(Me.pLeftTop)
        Me.pLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pLeft.Location = New System.Drawing.Point(0, 0)
        Me.pLeft.Name = "pLeft"
        Me.pLeft.Size = New System.Drawing.Size(526, 711)
        Me.pLeft.TabIndex = 1
        '
        'pGrdMenu
        '
        Me.pGrdMenu.Controls.Add(Me.grdMenu)
        Me.pGrdMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pGrdMenu.Location = New System.Drawing.Point(0, 187)
        Me.pGrdMenu.Name = "pGrdMenu"
        Me.pGrdMenu.Size = New System.Drawing.Size(526, 524)
        Me.pGrdMenu.TabIndex = 413
        '
        'grdMenu
        '
        Me.grdMenu.AllowUserToAddRows = False
        Me.grdMenu.AllowUserToDeleteRows = False
        Me.grdMenu.AllowUserToOrderColumns = True
        Me.grdMenu.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.grdMenu.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdMenu.EnableHeadersVisualStyles = False
        Me.grdMenu.Location = New System.Drawing.Point(11, 18)
        Me.grdMenu.Name = "grdMenu"
        Me.grdMenu.ReadOnly = True
        Me.grdMenu.RowTemplate.Height = 28
        Me.grdMenu.Size = New System.Drawing.Size(473, 81)
        Me.grdMenu.TabIndex = 0
        '
        'pLeftTop
        '
        Me.pLeftTop.Controls.Add(Me.btnTampil)
        Me.pLeftTop.Controls.Add(Me.Button1)
        Me.pLeftTop.Controls.Add(Me.tm1)
        Me.pLeftTop.Controls.Add(Me.BtnT)
        Me.pLeftTop.Controls.Add(Me.BtnB)
        Me.pLeftTop.Controls.Add(Me.BtnU)
        Me.pLeftTop.Controls.Add(Me.lblJml)
        Me.pLeftTop.Controls.Add(Me.tm0)
        Me.pLeftTop.Controls.Add(Me.BtnH)
        Me.pLeftTop.Controls.Add(Me.Label11)
        Me.pLeftTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pLeftTop.Location = New System.Drawing.Point(0, 0)
        Me.pLeftTop.Name = "pLeftTop"
        Me.pLeftTop.Size = New System.Drawing.Size(526, 187)
        Me.pLeftTop.TabIndex = 412
        '
        'btnTampil
        '
        Me.btnTampil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTampil.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.btnTampil.ForeColor = System.Drawing.Color.White
        Me.btnTampil.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTampil.ImageIndex = 0
        Me.btnTampil.Location = New System.Drawing.Point(372, 116)
        Me.btnTampil.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnTampil.Name = "btnTampil"
        Me.btnTampil.Size = New System.Drawing.Size(142, 38)
        Me.btnTampil.TabIndex = 412
        Me.btnTampil.Text = "&Tampilkan"
        Me.btnTampil.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnTampil.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.ImageIndex = 2
        Me.Button1.Location = New System.Drawing.Point(214, 68)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 38)
        Me.Button1.TabIndex = 396
        Me.Button1.Text = "&Simpan"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'tm1
        '
        Me.tm1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.tm1.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.tm1.Location = New System.Drawing.Point(172, 20)
        Me.tm1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tm1.MaxLength = 600
        Me.tm1.Name = "tm1"
        Me.tm1.ReadOnly = True
        Me.tm1.Size = New System.Drawing.Size(344, 32)
        Me.tm1.TabIndex = 411
        '
        'BtnT
        '
        Me.BtnT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnT.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.BtnT.ForeColor = System.Drawing.Color.White
        Me.BtnT.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnT.ImageIndex = 0
        Me.BtnT.Location = New System.Drawing.Point(9, 68)
        Me.BtnT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnT.Name = "BtnT"
        Me.BtnT.Size = New System.Drawing.Size(90, 38)
        Me.BtnT.TabIndex = 394
        Me.BtnT.Text = "&Tambah"
        Me.BtnT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnT.UseVisualStyleBackColor = True
        Me.BtnT.Visible = False
        '
        'BtnB
        '
        Me.BtnB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnB.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.BtnB.ForeColor = System.Drawing.Color.White
        Me.BtnB.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnB.ImageIndex = 3
        Me.BtnB.Location = New System.Drawing.Point(318, 68)
        Me.BtnB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnB.Name = "BtnB"
        Me.BtnB.Size = New System.Drawing.Size(90, 38)
        Me.BtnB.TabIndex = 397
        Me.BtnB.Text = "&Batal"
        Me.BtnB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnB.UseVisualStyleBackColor = True
        Me.BtnB.Visible = False
        '
        'BtnU
        '
        Me.BtnU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnU.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.BtnU.ForeColor = System.Drawing.Color.White
        Me.BtnU.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnU.ImageIndex = 1
        Me.BtnU.Location = New System.Drawing.Point(112, 68)
        Me.BtnU.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnU.Name = "BtnU"
        Me.BtnU.Size = New System.Drawing.Size(90, 38)
        Me.BtnU.TabIndex = 395
        Me.BtnU.Text = "&Ubah"
        Me.BtnU.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnU.UseVisualStyleBackColor = True
        Me.BtnU.Visible = False
        '
        'lblJml
        '
        Me.lblJml.AutoSize = True
        Me.lblJml.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.lblJml.ForeColor = System.Drawing.Color.White
        Me.lblJml.Location = New System.Drawing.Point(5, 151)
        Me.lblJml.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblJml.Name = "lblJml"
        Me.lblJml.Size = New System.Drawing.Size(142, 24)
        Me.lblJml.TabIndex = 410
        Me.lblJml.Text = "Jumlah Usulan :"
        '
        'tm0
        '
        Me.tm0.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.tm0.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.tm0.Location = New System.Drawing.Point(72, 20)
        Me.tm0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tm0.MaxLength = 600
        Me.tm0.Name = "tm0"
        Me.tm0.ReadOnly = True
        Me.tm0.Size = New System.Drawing.Size(92, 32)
        Me.tm0.TabIndex = 405
        '
        'BtnH
        '
        Me.BtnH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnH.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.BtnH.ForeColor = System.Drawing.Color.White
        Me.BtnH.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnH.ImageIndex = 4
        Me.BtnH.Location = New System.Drawing.Point(423, 68)
        Me.BtnH.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnH.Name = "BtnH"
        Me.BtnH.Size = New System.Drawing.Size(90, 38)
        Me.BtnH.TabIndex = 398
        Me.BtnH.Text = "&Hapus"
        Me.BtnH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnH.UseVisualStyleBackColor = True
        Me.BtnH.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(5, 24)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 24)
        Me.Label11.TabIndex = 404
        Me.Label11.Text = "Menu"
        '
        'frm41_Otoritas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1635, 840)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm41_Otoritas"
        Me.Text = "Manajemen Pengguna dan Pengaturan Otoritas"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pTop.ResumeLayout(False)
        Me.pTop.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.pDeskBody.ResumeLayout(False)
        Me.pDeskLeft.ResumeLayout(False)
        CType(Me.DGuser, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pDeskRight.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.DGoto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pCari.ResumeLayout(False)
        Me.pCari.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        CType(Me.DGVuser3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pGLeft.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        CType(Me.DGVgrp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.TabOp.ResumeLayout(False)
        Me.pRight.ResumeLayout(False)
        Me.pRight.PerformLayout()
        Me.pGrdUser.ResumeLayout(False)
        CType(Me.grdUser, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pRightTop.ResumeLayout(False)
        Me.pRightTop.PerformLayout()
        Me.pLeft.ResumeLayout(False)
        Me.pGrdMenu.ResumeLayout(False)
        CType(Me.grdMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pLeftTop.ResumeLayout(False)
        Me.pLeftTop.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pTop As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents pDeskBody As System.Windows.Forms.Panel
    Friend WithEvents pDeskRight As System.Windows.Forms.Panel
    Friend WithEvents pDeskLeft As System.Windows.Forms.Panel
    Friend WithEvents DGuser As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PROG As System.Windows.Forms.ProgressBar
    Friend WithEvents chkAll As System.Windows.Forms.CheckBox
    Friend WithEvents btnBatal2 As System.Windows.Forms.Button
    Friend WithEvents BtnSimpan2 As System.Windows.Forms.Button
    Friend WithEvents btnUbah2 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents txt6 As System.Windows.Forms.TextBox
    Friend WithEvents txt5 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents BtnBatal As System.Windows.Forms.Button
    Friend WithEvents BtnSimpan As System.Windows.Forms.Button
    Friend WithEvents BtnUbah As System.Windows.Forms.Button
    Friend WithEvents btnTambah As System.Windows.Forms.Button
    Friend WithEvents txtCari As System.Windows.Forms.TextBox
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt0 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DGoto As System.Windows.Forms.DataGridView
    Friend WithEvents lblTop As System.Windows.Forms.Label
    Friend WithEvents txt7 As System.Windows.Forms.TextBox
    Friend WithEvents txtPwd As System.Windows.Forms.TextBox
    Friend WithEvents cmbLvl As System.Windows.Forms.ComboBox
    Friend WithEvents btnGroup As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents pGLeft As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents DGVgrp As System.Windows.Forms.DataGridView
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Chk3 As System.Windows.Forms.CheckBox
    Friend WithEvents btnBatal3 As System.Windows.Forms.Button
    Friend WithEvents cbGrp As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents btnSimpan3 As System.Windows.Forms.Button
    Friend WithEvents btnUbah3 As System.Windows.Forms.Button
    Friend WithEvents Prog3 As System.Windows.Forms.ProgressBar
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents DGVuser3 As System.Windows.Forms.DataGridView
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents btnS As System.Windows.Forms.Button
    Friend WithEvents lblNext As System.Windows.Forms.Label
    Friend WithEvents lblNum As System.Windows.Forms.Label
    Friend WithEvents lblRew As System.Windows.Forms.Label
    Friend WithEvents pCari As System.Windows.Forms.Panel
    Friend WithEvents TabOp As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents pLeft As Panel
    Friend WithEvents tm1 As TextBox
    Friend WithEvents BtnT As Button
    Friend WithEvents BtnU As Button
    Friend WithEvents lblJml As Label
    Friend WithEvents tm0 As TextBox
    Friend WithEvents grdMenu As DataGridView
    Friend WithEvents Label11 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents BtnH As Button
    Friend WithEvents BtnB As Button
    Friend WithEvents pRight As Panel
    Friend WithEvents txTipe As TextBox
    Friend WithEvents btnUh As Button
    Friend WithEvents Label13 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents txtU7 As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents sa6 As TextBox
    Friend WithEvents txm0 As TextBox
    Friend WithEvents sa5 As TextBox
    Friend WithEvents txm1 As TextBox
    Friend WithEvents sa4 As TextBox
    Friend WithEvents txm4 As TextBox
    Friend WithEvents sa3 As TextBox
    Friend WithEvents txm6 As TextBox
    Friend WithEvents sa2 As TextBox
    Friend WithEvents sa0 As TextBox
    Friend WithEvents sa1 As TextBox
    Friend WithEvents txStat As TextBox
    Friend WithEvents pRightTop As Panel
    Friend WithEvents lblmJ As Label
    Friend WithEvents pLeftTop As Panel
    Friend WithEvents pGrdMenu As Panel
    Friend WithEvents pGrdUser As Panel
    Friend WithEvents txm5 As TextBox
    Friend WithEvents grdUser As DataGridView
    Friend WithEvents txm2 As TextBox
    Friend WithEvents txPwd As TextBox
    Friend WithEvents txm7 As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents txm8 As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents txm3 As TextBox
    Friend WithEvents txm9 As TextBox
    Friend WithEvents btnTampil As Button
    Friend WithEvents txm10 As TextBox
End Class
