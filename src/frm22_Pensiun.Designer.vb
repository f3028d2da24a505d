<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm22_Pensiun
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm22_Pensiun))
        Me.pTop = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblNew = New System.Windows.Forms.Label()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.pUtama = New System.Windows.Forms.Panel()
        Me.pRight = New System.Windows.Forms.Panel()
        Me.pRightBot = New System.Windows.Forms.Panel()
        Me.grdDetil = New System.Windows.Forms.DataGridView()
        Me.pLeftTop = New System.Windows.Forms.Panel()
        Me.dtU2 = New System.Windows.Forms.DateTimePicker()
        Me.dtU1 = New System.Windows.Forms.DateTimePicker()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtU4 = New System.Windows.Forms.TextBox()
        Me.txtU24 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtU23 = New System.Windows.Forms.TextBox()
        Me.txtU22 = New System.Windows.Forms.TextBox()
        Me.txtU21 = New System.Windows.Forms.TextBox()
        Me.pic = New System.Windows.Forms.PictureBox()
        Me.txtU20 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtU19 = New System.Windows.Forms.TextBox()
        Me.txtU18 = New System.Windows.Forms.TextBox()
        Me.txtU17 = New System.Windows.Forms.TextBox()
        Me.txtRefresh = New System.Windows.Forms.TextBox()
        Me.btnKeluarga = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtU16 = New System.Windows.Forms.TextBox()
        Me.txtU15 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtU14 = New System.Windows.Forms.TextBox()
        Me.grpAnak = New System.Windows.Forms.GroupBox()
        Me.grdAnak = New System.Windows.Forms.DataGridView()
        Me.grpIstri = New System.Windows.Forms.GroupBox()
        Me.grdIstri = New System.Windows.Forms.DataGridView()
        Me.dtU0 = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtU13 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtU12 = New System.Windows.Forms.TextBox()
        Me.txtU11 = New System.Windows.Forms.TextBox()
        Me.txtU10 = New System.Windows.Forms.TextBox()
        Me.txtU9 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtU8 = New System.Windows.Forms.TextBox()
        Me.txtU7 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnUc = New System.Windows.Forms.Button()
        Me.txtU5 = New System.Windows.Forms.TextBox()
        Me.txtU6 = New System.Windows.Forms.TextBox()
        Me.txtU3 = New System.Windows.Forms.TextBox()
        Me.txtU2 = New System.Windows.Forms.TextBox()
        Me.txtU1 = New System.Windows.Forms.TextBox()
        Me.txtU0 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.btnUh = New System.Windows.Forms.Button()
        Me.btnUb = New System.Windows.Forms.Button()
        Me.btnUs = New System.Windows.Forms.Button()
        Me.btnUr = New System.Windows.Forms.Button()
        Me.btnUu = New System.Windows.Forms.Button()
        Me.btnUt = New System.Windows.Forms.Button()
        Me.pLeft = New System.Windows.Forms.Panel()
        Me.pLeftBot = New System.Windows.Forms.Panel()
        Me.grdUsul = New System.Windows.Forms.DataGridView()
        Me.pRightTop = New System.Windows.Forms.Panel()
        Me.lblJml = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.cbTh = New System.Windows.Forms.ComboBox()
        Me.cb0 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dt0 = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BtnK = New System.Windows.Forms.Button()
        Me.BtnC = New System.Windows.Forms.Button()
        Me.BtnB = New System.Windows.Forms.Button()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.BtnU = New System.Windows.Forms.Button()
        Me.statU = New System.Windows.Forms.TextBox()
        Me.BtnT = New System.Windows.Forms.Button()
        Me.txt0 = New System.Windows.Forms.TextBox()
        Me.BtnH = New System.Windows.Forms.Button()
        Me.BtnS = New System.Windows.Forms.Button()
        Me.pTop.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pUtama.SuspendLayout()
        Me.pRight.SuspendLayout()
        Me.pRightBot.SuspendLayout()
        CType(Me.grdDetil, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pLeftTop.SuspendLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.grpAnak.SuspendLayout()
        CType(Me.grdAnak, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpIstri.SuspendLayout()
        CType(Me.grdIstri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pLeft.SuspendLayout()
        Me.pLeftBot.SuspendLayout()
        CType(Me.grdUsul, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pRightTop.SuspendLayout()
        Me.SuspendLayout()
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.White
        Me.pTop.Controls.Add(Me.PictureBox1)
        Me.pTop.Controls.Add(Me.lblNew)
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(1924, 96)
        Me.pTop.TabIndex = 228
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.SIPINTER.My.Resources.Resources.head
        Me.PictureBox1.Location = New System.Drawing.Point(96, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1053, 85)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 434
        Me.PictureBox1.TabStop = False
        '
        'lblNew
        '
        Me.lblNew.AutoSize = True
        Me.lblNew.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.lblNew.Location = New System.Drawing.Point(1553, 66)
        Me.lblNew.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNew.Name = "lblNew"
        Me.lblNew.Size = New System.Drawing.Size(104, 24)
        Me.lblNew.TabIndex = 432
        Me.lblNew.Text = "Monitoring"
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
        'pUtama
        '
        Me.pUtama.Controls.Add(Me.pRight)
        Me.pUtama.Controls.Add(Me.pLeft)
        Me.pUtama.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pUtama.Location = New System.Drawing.Point(0, 96)
        Me.pUtama.Name = "pUtama"
        Me.pUtama.Size = New System.Drawing.Size(1924, 691)
        Me.pUtama.TabIndex = 229
        '
        'pRight
        '
        Me.pRight.Controls.Add(Me.pRightBot)
        Me.pRight.Controls.Add(Me.pLeftTop)
        Me.pRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pRight.Location = New System.Drawing.Point(587, 0)
        Me.pRight.Name = "pRight"
        Me.pRight.Size = New System.Drawing.Size(1337, 691)
        Me.pRight.TabIndex = 1
        '
        'pRightBot
        '
        Me.pRightBot.Controls.Add(Me.grdDetil)
        Me.pRightBot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pRightBot.Location = New System.Drawing.Point(0, 564)
        Me.pRightBot.Name = "pRightBot"
        Me.pRightBot.Size = New System.Drawing.Size(1337, 127)
        Me.pRightBot.TabIndex = 2
        '
        'grdDetil
        '
        Me.grdDetil.AllowUserToAddRows = False
        Me.grdDetil.AllowUserToDeleteRows = False
        Me.grdDetil.AllowUserToOrderColumns = True
        Me.grdDetil.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.grdDetil.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdDetil.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdDetil.EnableHeadersVisualStyles = False
        Me.grdDetil.Location = New System.Drawing.Point(0, 0)
        Me.grdDetil.Name = "grdDetil"
        Me.grdDetil.ReadOnly = True
        Me.grdDetil.RowTemplate.Height = 28
        Me.grdDetil.Size = New System.Drawing.Size(1337, 127)
        Me.grdDetil.TabIndex = 1
        '
        'pLeftTop
        '
        Me.pLeftTop.BackColor = System.Drawing.Color.LightSteelBlue
        Me.pLeftTop.Controls.Add(Me.dtU2)
        Me.pLeftTop.Controls.Add(Me.dtU1)
        Me.pLeftTop.Controls.Add(Me.Label27)
        Me.pLeftTop.Controls.Add(Me.txtU4)
        Me.pLeftTop.Controls.Add(Me.txtU24)
        Me.pLeftTop.Controls.Add(Me.Label24)
        Me.pLeftTop.Controls.Add(Me.txtU23)
        Me.pLeftTop.Controls.Add(Me.txtU22)
        Me.pLeftTop.Controls.Add(Me.txtU21)
        Me.pLeftTop.Controls.Add(Me.pic)
        Me.pLeftTop.Controls.Add(Me.txtU20)
        Me.pLeftTop.Controls.Add(Me.GroupBox1)
        Me.pLeftTop.Controls.Add(Me.txtRefresh)
        Me.pLeftTop.Controls.Add(Me.btnKeluarga)
        Me.pLeftTop.Controls.Add(Me.Label16)
        Me.pLeftTop.Controls.Add(Me.txtU16)
        Me.pLeftTop.Controls.Add(Me.txtU15)
        Me.pLeftTop.Controls.Add(Me.Label15)
        Me.pLeftTop.Controls.Add(Me.txtU14)
        Me.pLeftTop.Controls.Add(Me.grpAnak)
        Me.pLeftTop.Controls.Add(Me.grpIstri)
        Me.pLeftTop.Controls.Add(Me.dtU0)
        Me.pLeftTop.Controls.Add(Me.Label14)
        Me.pLeftTop.Controls.Add(Me.Label13)
        Me.pLeftTop.Controls.Add(Me.Label12)
        Me.pLeftTop.Controls.Add(Me.txtU13)
        Me.pLeftTop.Controls.Add(Me.Label11)
        Me.pLeftTop.Controls.Add(Me.txtU12)
        Me.pLeftTop.Controls.Add(Me.txtU11)
        Me.pLeftTop.Controls.Add(Me.txtU10)
        Me.pLeftTop.Controls.Add(Me.txtU9)
        Me.pLeftTop.Controls.Add(Me.Label4)
        Me.pLeftTop.Controls.Add(Me.txtU8)
        Me.pLeftTop.Controls.Add(Me.txtU7)
        Me.pLeftTop.Controls.Add(Me.Label3)
        Me.pLeftTop.Controls.Add(Me.btnUc)
        Me.pLeftTop.Controls.Add(Me.txtU5)
        Me.pLeftTop.Controls.Add(Me.txtU6)
        Me.pLeftTop.Controls.Add(Me.txtU3)
        Me.pLeftTop.Controls.Add(Me.txtU2)
        Me.pLeftTop.Controls.Add(Me.txtU1)
        Me.pLeftTop.Controls.Add(Me.txtU0)
        Me.pLeftTop.Controls.Add(Me.Label22)
        Me.pLeftTop.Controls.Add(Me.Label10)
        Me.pLeftTop.Controls.Add(Me.Label21)
        Me.pLeftTop.Controls.Add(Me.Label20)
        Me.pLeftTop.Controls.Add(Me.Label19)
        Me.pLeftTop.Controls.Add(Me.Label18)
        Me.pLeftTop.Controls.Add(Me.Label17)
        Me.pLeftTop.Controls.Add(Me.Label5)
        Me.pLeftTop.Controls.Add(Me.Label23)
        Me.pLeftTop.Controls.Add(Me.Label9)
        Me.pLeftTop.Controls.Add(Me.Label8)
        Me.pLeftTop.Controls.Add(Me.Label25)
        Me.pLeftTop.Controls.Add(Me.btnUh)
        Me.pLeftTop.Controls.Add(Me.btnUb)
        Me.pLeftTop.Controls.Add(Me.btnUs)
        Me.pLeftTop.Controls.Add(Me.btnUr)
        Me.pLeftTop.Controls.Add(Me.btnUu)
        Me.pLeftTop.Controls.Add(Me.btnUt)
        Me.pLeftTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pLeftTop.Location = New System.Drawing.Point(0, 0)
        Me.pLeftTop.Name = "pLeftTop"
        Me.pLeftTop.Size = New System.Drawing.Size(1337, 564)
        Me.pLeftTop.TabIndex = 1
        '
        'dtU2
        '
        Me.dtU2.Enabled = False
        Me.dtU2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtU2.Location = New System.Drawing.Point(347, 107)
        Me.dtU2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtU2.Name = "dtU2"
        Me.dtU2.Size = New System.Drawing.Size(128, 26)
        Me.dtU2.TabIndex = 553
        '
        'dtU1
        '
        Me.dtU1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtU1.Location = New System.Drawing.Point(442, 301)
        Me.dtU1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtU1.Name = "dtU1"
        Me.dtU1.Size = New System.Drawing.Size(128, 26)
        Me.dtU1.TabIndex = 552
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label27.Location = New System.Drawing.Point(316, 306)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(111, 25)
        Me.Label27.TabIndex = 551
        Me.Label27.Text = "TMT Pensiun"
        '
        'txtU4
        '
        Me.txtU4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtU4.Enabled = False
        Me.txtU4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtU4.Location = New System.Drawing.Point(173, 147)
        Me.txtU4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU4.MaxLength = 600
        Me.txtU4.Multiline = True
        Me.txtU4.Name = "txtU4"
        Me.txtU4.ReadOnly = True
        Me.txtU4.Size = New System.Drawing.Size(494, 66)
        Me.txtU4.TabIndex = 521
        '
        'txtU24
        '
        Me.txtU24.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU24.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtU24.Location = New System.Drawing.Point(632, 299)
        Me.txtU24.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU24.MaxLength = 600
        Me.txtU24.Name = "txtU24"
        Me.txtU24.Size = New System.Drawing.Size(36, 31)
        Me.txtU24.TabIndex = 550
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label24.Location = New System.Drawing.Point(582, 306)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(44, 25)
        Me.Label24.TabIndex = 549
        Me.Label24.Text = "BUP"
        '
        'txtU23
        '
        Me.txtU23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU23.Enabled = False
        Me.txtU23.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtU23.Location = New System.Drawing.Point(298, 155)
        Me.txtU23.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU23.MaxLength = 600
        Me.txtU23.Name = "txtU23"
        Me.txtU23.ReadOnly = True
        Me.txtU23.Size = New System.Drawing.Size(50, 31)
        Me.txtU23.TabIndex = 548
        '
        'txtU22
        '
        Me.txtU22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU22.Enabled = False
        Me.txtU22.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtU22.Location = New System.Drawing.Point(269, 155)
        Me.txtU22.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU22.MaxLength = 600
        Me.txtU22.Name = "txtU22"
        Me.txtU22.ReadOnly = True
        Me.txtU22.Size = New System.Drawing.Size(50, 31)
        Me.txtU22.TabIndex = 547
        '
        'txtU21
        '
        Me.txtU21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU21.Enabled = False
        Me.txtU21.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtU21.Location = New System.Drawing.Point(260, 155)
        Me.txtU21.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU21.MaxLength = 600
        Me.txtU21.Name = "txtU21"
        Me.txtU21.ReadOnly = True
        Me.txtU21.Size = New System.Drawing.Size(50, 31)
        Me.txtU21.TabIndex = 546
        '
        'pic
        '
        Me.pic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pic.Location = New System.Drawing.Point(686, 24)
        Me.pic.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pic.Name = "pic"
        Me.pic.Size = New System.Drawing.Size(118, 154)
        Me.pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic.TabIndex = 545
        Me.pic.TabStop = False
        '
        'txtU20
        '
        Me.txtU20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU20.Enabled = False
        Me.txtU20.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtU20.Location = New System.Drawing.Point(236, 155)
        Me.txtU20.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU20.MaxLength = 600
        Me.txtU20.Name = "txtU20"
        Me.txtU20.ReadOnly = True
        Me.txtU20.Size = New System.Drawing.Size(50, 31)
        Me.txtU20.TabIndex = 544
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtU19)
        Me.GroupBox1.Controls.Add(Me.txtU18)
        Me.GroupBox1.Controls.Add(Me.txtU17)
        Me.GroupBox1.Location = New System.Drawing.Point(683, 427)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox1.Size = New System.Drawing.Size(634, 123)
        Me.GroupBox1.TabIndex = 543
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Mengetahui   "
        '
        'txtU19
        '
        Me.txtU19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU19.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtU19.Location = New System.Drawing.Point(12, 69)
        Me.txtU19.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU19.MaxLength = 600
        Me.txtU19.Name = "txtU19"
        Me.txtU19.Size = New System.Drawing.Size(612, 31)
        Me.txtU19.TabIndex = 453
        '
        'txtU18
        '
        Me.txtU18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU18.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtU18.Location = New System.Drawing.Point(200, 28)
        Me.txtU18.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU18.MaxLength = 600
        Me.txtU18.Name = "txtU18"
        Me.txtU18.Size = New System.Drawing.Size(424, 31)
        Me.txtU18.TabIndex = 452
        '
        'txtU17
        '
        Me.txtU17.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU17.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtU17.Location = New System.Drawing.Point(12, 28)
        Me.txtU17.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU17.MaxLength = 600
        Me.txtU17.Name = "txtU17"
        Me.txtU17.ReadOnly = True
        Me.txtU17.Size = New System.Drawing.Size(180, 31)
        Me.txtU17.TabIndex = 451
        '
        'txtRefresh
        '
        Me.txtRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtRefresh.Enabled = False
        Me.txtRefresh.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtRefresh.Location = New System.Drawing.Point(212, 155)
        Me.txtRefresh.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtRefresh.MaxLength = 2
        Me.txtRefresh.Name = "txtRefresh"
        Me.txtRefresh.ReadOnly = True
        Me.txtRefresh.Size = New System.Drawing.Size(50, 31)
        Me.txtRefresh.TabIndex = 542
        '
        'btnKeluarga
        '
        Me.btnKeluarga.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnKeluarga.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKeluarga.Location = New System.Drawing.Point(484, 24)
        Me.btnKeluarga.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnKeluarga.Name = "btnKeluarga"
        Me.btnKeluarga.Size = New System.Drawing.Size(186, 35)
        Me.btnKeluarga.TabIndex = 541
        Me.btnKeluarga.Text = "Ubah Data Keluarga"
        Me.btnKeluarga.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnKeluarga.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label16.Location = New System.Drawing.Point(29, 427)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(135, 25)
        Me.Label16.TabIndex = 540
        Me.Label16.Text = "Alamat pensiun"
        '
        'txtU16
        '
        Me.txtU16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU16.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtU16.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtU16.Location = New System.Drawing.Point(173, 463)
        Me.txtU16.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU16.MaxLength = 600
        Me.txtU16.Name = "txtU16"
        Me.txtU16.Size = New System.Drawing.Size(494, 31)
        Me.txtU16.TabIndex = 539
        '
        'txtU15
        '
        Me.txtU15.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU15.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtU15.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtU15.Location = New System.Drawing.Point(173, 421)
        Me.txtU15.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU15.MaxLength = 600
        Me.txtU15.Name = "txtU15"
        Me.txtU15.Size = New System.Drawing.Size(494, 31)
        Me.txtU15.TabIndex = 496
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label15.Location = New System.Drawing.Point(22, 387)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(144, 25)
        Me.Label15.TabIndex = 538
        Me.Label15.Text = "Alamat sekarang"
        '
        'txtU14
        '
        Me.txtU14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU14.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtU14.Enabled = False
        Me.txtU14.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtU14.Location = New System.Drawing.Point(173, 381)
        Me.txtU14.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU14.MaxLength = 600
        Me.txtU14.Name = "txtU14"
        Me.txtU14.ReadOnly = True
        Me.txtU14.Size = New System.Drawing.Size(494, 31)
        Me.txtU14.TabIndex = 537
        '
        'grpAnak
        '
        Me.grpAnak.Controls.Add(Me.grdAnak)
        Me.grpAnak.Location = New System.Drawing.Point(683, 185)
        Me.grpAnak.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grpAnak.Name = "grpAnak"
        Me.grpAnak.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grpAnak.Size = New System.Drawing.Size(634, 231)
        Me.grpAnak.TabIndex = 536
        Me.grpAnak.TabStop = False
        Me.grpAnak.Text = "Data Anak"
        '
        'grdAnak
        '
        Me.grdAnak.AllowUserToAddRows = False
        Me.grdAnak.AllowUserToDeleteRows = False
        Me.grdAnak.AllowUserToOrderColumns = True
        Me.grdAnak.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.grdAnak.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdAnak.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdAnak.EnableHeadersVisualStyles = False
        Me.grdAnak.Location = New System.Drawing.Point(4, 24)
        Me.grdAnak.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grdAnak.Name = "grdAnak"
        Me.grdAnak.ReadOnly = True
        Me.grdAnak.Size = New System.Drawing.Size(626, 202)
        Me.grdAnak.TabIndex = 0
        '
        'grpIstri
        '
        Me.grpIstri.Controls.Add(Me.grdIstri)
        Me.grpIstri.Location = New System.Drawing.Point(812, 24)
        Me.grpIstri.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grpIstri.Name = "grpIstri"
        Me.grpIstri.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grpIstri.Size = New System.Drawing.Size(505, 162)
        Me.grpIstri.TabIndex = 535
        Me.grpIstri.TabStop = False
        Me.grpIstri.Text = "Data Suami/Istri"
        '
        'grdIstri
        '
        Me.grdIstri.AllowUserToAddRows = False
        Me.grdIstri.AllowUserToDeleteRows = False
        Me.grdIstri.AllowUserToOrderColumns = True
        Me.grdIstri.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.grdIstri.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdIstri.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdIstri.EnableHeadersVisualStyles = False
        Me.grdIstri.Location = New System.Drawing.Point(4, 24)
        Me.grdIstri.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grdIstri.Name = "grdIstri"
        Me.grdIstri.ReadOnly = True
        Me.grdIstri.Size = New System.Drawing.Size(497, 133)
        Me.grdIstri.TabIndex = 0
        '
        'dtU0
        '
        Me.dtU0.Enabled = False
        Me.dtU0.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtU0.Location = New System.Drawing.Point(173, 301)
        Me.dtU0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtU0.Name = "dtU0"
        Me.dtU0.Size = New System.Drawing.Size(128, 26)
        Me.dtU0.TabIndex = 534
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label14.Location = New System.Drawing.Point(70, 306)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(95, 25)
        Me.Label14.TabIndex = 533
        Me.Label14.Text = "TMT CPNS"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label13.Location = New System.Drawing.Point(482, 110)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 25)
        Me.Label13.TabIndex = 532
        Me.Label13.Text = "Gapok"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label12.Location = New System.Drawing.Point(24, 347)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(138, 25)
        Me.Label12.TabIndex = 531
        Me.Label12.Text = "Pendidikan awal"
        '
        'txtU13
        '
        Me.txtU13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU13.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtU13.Enabled = False
        Me.txtU13.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtU13.Location = New System.Drawing.Point(173, 341)
        Me.txtU13.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU13.MaxLength = 600
        Me.txtU13.Name = "txtU13"
        Me.txtU13.ReadOnly = True
        Me.txtU13.Size = New System.Drawing.Size(494, 31)
        Me.txtU13.TabIndex = 530
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label11.Location = New System.Drawing.Point(15, 267)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(222, 25)
        Me.Label11.TabIndex = 529
        Me.Label11.Text = "MK sebelum diangkat PNS"
        '
        'txtU12
        '
        Me.txtU12.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU12.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtU12.Location = New System.Drawing.Point(327, 261)
        Me.txtU12.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU12.MaxLength = 600
        Me.txtU12.Name = "txtU12"
        Me.txtU12.Size = New System.Drawing.Size(36, 31)
        Me.txtU12.TabIndex = 528
        '
        'txtU11
        '
        Me.txtU11.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU11.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtU11.Location = New System.Drawing.Point(252, 261)
        Me.txtU11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU11.MaxLength = 600
        Me.txtU11.Name = "txtU11"
        Me.txtU11.Size = New System.Drawing.Size(36, 31)
        Me.txtU11.TabIndex = 527
        '
        'txtU10
        '
        Me.txtU10.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU10.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtU10.Location = New System.Drawing.Point(605, 261)
        Me.txtU10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU10.MaxLength = 600
        Me.txtU10.Name = "txtU10"
        Me.txtU10.Size = New System.Drawing.Size(36, 31)
        Me.txtU10.TabIndex = 495
        '
        'txtU9
        '
        Me.txtU9.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU9.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtU9.Location = New System.Drawing.Point(526, 261)
        Me.txtU9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU9.MaxLength = 600
        Me.txtU9.Name = "txtU9"
        Me.txtU9.Size = New System.Drawing.Size(36, 31)
        Me.txtU9.TabIndex = 494
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(412, 267)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(105, 25)
        Me.Label4.TabIndex = 526
        Me.Label4.Text = "MK pensiun"
        '
        'txtU8
        '
        Me.txtU8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU8.Enabled = False
        Me.txtU8.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtU8.Location = New System.Drawing.Point(605, 219)
        Me.txtU8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU8.MaxLength = 600
        Me.txtU8.Name = "txtU8"
        Me.txtU8.ReadOnly = True
        Me.txtU8.Size = New System.Drawing.Size(36, 31)
        Me.txtU8.TabIndex = 525
        '
        'txtU7
        '
        Me.txtU7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU7.Enabled = False
        Me.txtU7.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtU7.Location = New System.Drawing.Point(526, 219)
        Me.txtU7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU7.MaxLength = 600
        Me.txtU7.Name = "txtU7"
        Me.txtU7.ReadOnly = True
        Me.txtU7.Size = New System.Drawing.Size(36, 31)
        Me.txtU7.TabIndex = 524
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(17, 112)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(143, 25)
        Me.Label3.TabIndex = 523
        Me.Label3.Text = "Tempat, Tgl Lahir"
        '
        'btnUc
        '
        Me.btnUc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUc.Location = New System.Drawing.Point(575, 513)
        Me.btnUc.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUc.Name = "btnUc"
        Me.btnUc.Size = New System.Drawing.Size(94, 35)
        Me.btnUc.TabIndex = 522
        Me.btnUc.Text = "&Cetak"
        Me.btnUc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUc.UseVisualStyleBackColor = True
        '
        'txtU5
        '
        Me.txtU5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtU5.Enabled = False
        Me.txtU5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtU5.Location = New System.Drawing.Point(173, 219)
        Me.txtU5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU5.MaxLength = 600
        Me.txtU5.Name = "txtU5"
        Me.txtU5.ReadOnly = True
        Me.txtU5.Size = New System.Drawing.Size(238, 31)
        Me.txtU5.TabIndex = 519
        '
        'txtU6
        '
        Me.txtU6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtU6.Location = New System.Drawing.Point(550, 106)
        Me.txtU6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU6.MaxLength = 600
        Me.txtU6.Name = "txtU6"
        Me.txtU6.ReadOnly = True
        Me.txtU6.Size = New System.Drawing.Size(118, 31)
        Me.txtU6.TabIndex = 520
        '
        'txtU3
        '
        Me.txtU3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtU3.Enabled = False
        Me.txtU3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtU3.Location = New System.Drawing.Point(173, 106)
        Me.txtU3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU3.MaxLength = 600
        Me.txtU3.Name = "txtU3"
        Me.txtU3.ReadOnly = True
        Me.txtU3.Size = New System.Drawing.Size(164, 31)
        Me.txtU3.TabIndex = 518
        '
        'txtU2
        '
        Me.txtU2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU2.Enabled = False
        Me.txtU2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtU2.Location = New System.Drawing.Point(173, 64)
        Me.txtU2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU2.MaxLength = 600
        Me.txtU2.Name = "txtU2"
        Me.txtU2.ReadOnly = True
        Me.txtU2.Size = New System.Drawing.Size(494, 31)
        Me.txtU2.TabIndex = 517
        '
        'txtU1
        '
        Me.txtU1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtU1.Location = New System.Drawing.Point(173, 24)
        Me.txtU1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU1.MaxLength = 600
        Me.txtU1.Name = "txtU1"
        Me.txtU1.ReadOnly = True
        Me.txtU1.Size = New System.Drawing.Size(188, 31)
        Me.txtU1.TabIndex = 516
        '
        'txtU0
        '
        Me.txtU0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU0.Enabled = False
        Me.txtU0.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtU0.Location = New System.Drawing.Point(180, 155)
        Me.txtU0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU0.MaxLength = 2
        Me.txtU0.Name = "txtU0"
        Me.txtU0.ReadOnly = True
        Me.txtU0.Size = New System.Drawing.Size(50, 31)
        Me.txtU0.TabIndex = 515
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label22.Location = New System.Drawing.Point(369, 267)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(27, 25)
        Me.Label22.TabIndex = 512
        Me.Label22.Text = "bl"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label10.Location = New System.Drawing.Point(5, 226)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(159, 25)
        Me.Label10.TabIndex = 514
        Me.Label10.Text = "Pangkat/golongan"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label21.Location = New System.Drawing.Point(293, 267)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(28, 25)
        Me.Label21.TabIndex = 513
        Me.Label21.Text = "th"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label20.Location = New System.Drawing.Point(648, 267)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(27, 25)
        Me.Label20.TabIndex = 505
        Me.Label20.Text = "bl"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label19.Location = New System.Drawing.Point(568, 267)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(28, 25)
        Me.Label19.TabIndex = 511
        Me.Label19.Text = "th"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label18.Location = New System.Drawing.Point(648, 226)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(27, 25)
        Me.Label18.TabIndex = 510
        Me.Label18.Text = "bl"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label17.Location = New System.Drawing.Point(568, 226)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(28, 25)
        Me.Label17.TabIndex = 509
        Me.Label17.Text = "th"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label5.Location = New System.Drawing.Point(448, 224)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 25)
        Me.Label5.TabIndex = 508
        Me.Label5.Text = "MK Gol"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label23.Location = New System.Drawing.Point(78, 467)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(86, 25)
        Me.Label23.TabIndex = 507
        Me.Label23.Text = "Unit kerja"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label9.Location = New System.Drawing.Point(94, 155)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 25)
        Me.Label9.TabIndex = 506
        Me.Label9.Text = "Jabatan"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label8.Location = New System.Drawing.Point(106, 66)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 25)
        Me.Label8.TabIndex = 504
        Me.Label8.Text = "Nama"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label25.Location = New System.Drawing.Point(125, 30)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(40, 25)
        Me.Label25.TabIndex = 503
        Me.Label25.Text = "NIP"
        '
        'btnUh
        '
        Me.btnUh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUh.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUh.Location = New System.Drawing.Point(446, 513)
        Me.btnUh.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUh.Name = "btnUh"
        Me.btnUh.Size = New System.Drawing.Size(94, 35)
        Me.btnUh.TabIndex = 502
        Me.btnUh.Text = "&Hapus"
        Me.btnUh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUh.UseVisualStyleBackColor = True
        '
        'btnUb
        '
        Me.btnUb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUb.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUb.Location = New System.Drawing.Point(344, 513)
        Me.btnUb.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUb.Name = "btnUb"
        Me.btnUb.Size = New System.Drawing.Size(94, 35)
        Me.btnUb.TabIndex = 501
        Me.btnUb.Text = "&Batal"
        Me.btnUb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUb.UseVisualStyleBackColor = True
        '
        'btnUs
        '
        Me.btnUs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUs.Location = New System.Drawing.Point(238, 513)
        Me.btnUs.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUs.Name = "btnUs"
        Me.btnUs.Size = New System.Drawing.Size(94, 35)
        Me.btnUs.TabIndex = 500
        Me.btnUs.Text = "&Simpan"
        Me.btnUs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUs.UseVisualStyleBackColor = True
        '
        'btnUr
        '
        Me.btnUr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUr.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnUr.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUr.Location = New System.Drawing.Point(384, 24)
        Me.btnUr.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUr.Name = "btnUr"
        Me.btnUr.Size = New System.Drawing.Size(76, 35)
        Me.btnUr.TabIndex = 498
        Me.btnUr.Text = "Ca&ri"
        Me.btnUr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUr.UseVisualStyleBackColor = True
        '
        'btnUu
        '
        Me.btnUu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUu.Location = New System.Drawing.Point(134, 513)
        Me.btnUu.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUu.Name = "btnUu"
        Me.btnUu.Size = New System.Drawing.Size(94, 35)
        Me.btnUu.TabIndex = 499
        Me.btnUu.Text = "&Ubah"
        Me.btnUu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUu.UseVisualStyleBackColor = True
        '
        'btnUt
        '
        Me.btnUt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUt.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUt.Location = New System.Drawing.Point(32, 513)
        Me.btnUt.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUt.Name = "btnUt"
        Me.btnUt.Size = New System.Drawing.Size(94, 35)
        Me.btnUt.TabIndex = 497
        Me.btnUt.Text = "&Tambah"
        Me.btnUt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUt.UseVisualStyleBackColor = True
        '
        'pLeft
        '
        Me.pLeft.Controls.Add(Me.pLeftBot)
        Me.pLeft.Controls.Add(Me.pRightTop)
        Me.pLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pLeft.Location = New System.Drawing.Point(0, 0)
        Me.pLeft.Name = "pLeft"
        Me.pLeft.Size = New System.Drawing.Size(587, 691)
        Me.pLeft.TabIndex = 0
        '
        'pLeftBot
        '
        Me.pLeftBot.Controls.Add(Me.grdUsul)
        Me.pLeftBot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pLeftBot.Location = New System.Drawing.Point(0, 222)
        Me.pLeftBot.Name = "pLeftBot"
        Me.pLeftBot.Size = New System.Drawing.Size(587, 469)
        Me.pLeftBot.TabIndex = 1
        '
        'grdUsul
        '
        Me.grdUsul.AllowUserToAddRows = False
        Me.grdUsul.AllowUserToDeleteRows = False
        Me.grdUsul.AllowUserToOrderColumns = True
        Me.grdUsul.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.grdUsul.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdUsul.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdUsul.EnableHeadersVisualStyles = False
        Me.grdUsul.Location = New System.Drawing.Point(0, 0)
        Me.grdUsul.Name = "grdUsul"
        Me.grdUsul.ReadOnly = True
        Me.grdUsul.RowTemplate.Height = 28
        Me.grdUsul.Size = New System.Drawing.Size(587, 469)
        Me.grdUsul.TabIndex = 0
        '
        'pRightTop
        '
        Me.pRightTop.BackColor = System.Drawing.Color.SteelBlue
        Me.pRightTop.Controls.Add(Me.lblJml)
        Me.pRightTop.Controls.Add(Me.Label26)
        Me.pRightTop.Controls.Add(Me.cbTh)
        Me.pRightTop.Controls.Add(Me.cb0)
        Me.pRightTop.Controls.Add(Me.Label6)
        Me.pRightTop.Controls.Add(Me.dt0)
        Me.pRightTop.Controls.Add(Me.Label7)
        Me.pRightTop.Controls.Add(Me.txt1)
        Me.pRightTop.Controls.Add(Me.Label2)
        Me.pRightTop.Controls.Add(Me.BtnK)
        Me.pRightTop.Controls.Add(Me.BtnC)
        Me.pRightTop.Controls.Add(Me.BtnB)
        Me.pRightTop.Controls.Add(Me.txt2)
        Me.pRightTop.Controls.Add(Me.BtnU)
        Me.pRightTop.Controls.Add(Me.statU)
        Me.pRightTop.Controls.Add(Me.BtnT)
        Me.pRightTop.Controls.Add(Me.txt0)
        Me.pRightTop.Controls.Add(Me.BtnH)
        Me.pRightTop.Controls.Add(Me.BtnS)
        Me.pRightTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pRightTop.Location = New System.Drawing.Point(0, 0)
        Me.pRightTop.Name = "pRightTop"
        Me.pRightTop.Size = New System.Drawing.Size(587, 222)
        Me.pRightTop.TabIndex = 0
        '
        'lblJml
        '
        Me.lblJml.AutoSize = True
        Me.lblJml.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.lblJml.ForeColor = System.Drawing.Color.White
        Me.lblJml.Location = New System.Drawing.Point(348, 125)
        Me.lblJml.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblJml.Name = "lblJml"
        Me.lblJml.Size = New System.Drawing.Size(142, 24)
        Me.lblJml.TabIndex = 412
        Me.lblJml.Text = "Jumlah Usulan :"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(374, 31)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(61, 24)
        Me.Label26.TabIndex = 411
        Me.Label26.Text = "Tahun"
        '
        'cbTh
        '
        Me.cbTh.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.cbTh.FormattingEnabled = True
        Me.cbTh.Items.AddRange(New Object() {"2019", "2020", "2021", "2022", "2023"})
        Me.cbTh.Location = New System.Drawing.Point(446, 27)
        Me.cbTh.Name = "cbTh"
        Me.cbTh.Size = New System.Drawing.Size(112, 32)
        Me.cbTh.TabIndex = 410
        '
        'cb0
        '
        Me.cb0.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.cb0.FormattingEnabled = True
        Me.cb0.Location = New System.Drawing.Point(110, 102)
        Me.cb0.Name = "cb0"
        Me.cb0.Size = New System.Drawing.Size(201, 32)
        Me.cb0.TabIndex = 409
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(51, 106)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 24)
        Me.Label6.TabIndex = 408
        Me.Label6.Text = "Jenis"
        '
        'dt0
        '
        Me.dt0.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.dt0.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt0.Location = New System.Drawing.Point(110, 64)
        Me.dt0.Name = "dt0"
        Me.dt0.Size = New System.Drawing.Size(133, 32)
        Me.dt0.TabIndex = 407
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(29, 68)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 24)
        Me.Label7.TabIndex = 406
        Me.Label7.Text = "Tanggal"
        '
        'txt1
        '
        Me.txt1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txt1.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txt1.Location = New System.Drawing.Point(110, 27)
        Me.txt1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt1.MaxLength = 600
        Me.txt1.Name = "txt1"
        Me.txt1.ReadOnly = True
        Me.txt1.Size = New System.Drawing.Size(192, 32)
        Me.txt1.TabIndex = 405
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(33, 31)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 24)
        Me.Label2.TabIndex = 404
        Me.Label2.Text = "Nomor"
        '
        'BtnK
        '
        Me.BtnK.BackColor = System.Drawing.Color.Orange
        Me.BtnK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnK.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.BtnK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnK.Location = New System.Drawing.Point(352, 67)
        Me.BtnK.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnK.Name = "BtnK"
        Me.BtnK.Size = New System.Drawing.Size(97, 38)
        Me.BtnK.TabIndex = 402
        Me.BtnK.Text = "&Kirim"
        Me.BtnK.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnK.UseVisualStyleBackColor = False
        '
        'BtnC
        '
        Me.BtnC.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BtnC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnC.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.BtnC.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnC.Location = New System.Drawing.Point(461, 67)
        Me.BtnC.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnC.Name = "BtnC"
        Me.BtnC.Size = New System.Drawing.Size(97, 38)
        Me.BtnC.TabIndex = 403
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
        Me.BtnB.Location = New System.Drawing.Point(352, 165)
        Me.BtnB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnB.Name = "BtnB"
        Me.BtnB.Size = New System.Drawing.Size(97, 38)
        Me.BtnB.TabIndex = 397
        Me.BtnB.Text = "&Batal"
        Me.BtnB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnB.UseVisualStyleBackColor = True
        '
        'txt2
        '
        Me.txt2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2.Location = New System.Drawing.Point(398, 165)
        Me.txt2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt2.MaxLength = 600
        Me.txt2.Name = "txt2"
        Me.txt2.ReadOnly = True
        Me.txt2.Size = New System.Drawing.Size(42, 28)
        Me.txt2.TabIndex = 401
        '
        'BtnU
        '
        Me.BtnU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnU.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.BtnU.ForeColor = System.Drawing.Color.White
        Me.BtnU.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnU.Location = New System.Drawing.Point(135, 165)
        Me.BtnU.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnU.Name = "BtnU"
        Me.BtnU.Size = New System.Drawing.Size(97, 38)
        Me.BtnU.TabIndex = 395
        Me.BtnU.Text = "&Ubah"
        Me.BtnU.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnU.UseVisualStyleBackColor = True
        '
        'statU
        '
        Me.statU.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.statU.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statU.Location = New System.Drawing.Point(168, 171)
        Me.statU.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.statU.MaxLength = 600
        Me.statU.Name = "statU"
        Me.statU.ReadOnly = True
        Me.statU.Size = New System.Drawing.Size(58, 28)
        Me.statU.TabIndex = 400
        '
        'BtnT
        '
        Me.BtnT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnT.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.BtnT.ForeColor = System.Drawing.Color.White
        Me.BtnT.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnT.Location = New System.Drawing.Point(27, 165)
        Me.BtnT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnT.Name = "BtnT"
        Me.BtnT.Size = New System.Drawing.Size(97, 38)
        Me.BtnT.TabIndex = 394
        Me.BtnT.Text = "&Tambah"
        Me.BtnT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnT.UseVisualStyleBackColor = True
        '
        'txt0
        '
        Me.txt0.Enabled = False
        Me.txt0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt0.Location = New System.Drawing.Point(61, 171)
        Me.txt0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt0.MaxLength = 2
        Me.txt0.Name = "txt0"
        Me.txt0.Size = New System.Drawing.Size(54, 28)
        Me.txt0.TabIndex = 399
        '
        'BtnH
        '
        Me.BtnH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnH.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.BtnH.ForeColor = System.Drawing.Color.White
        Me.BtnH.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnH.Location = New System.Drawing.Point(461, 165)
        Me.BtnH.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnH.Name = "BtnH"
        Me.BtnH.Size = New System.Drawing.Size(97, 38)
        Me.BtnH.TabIndex = 398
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
        Me.BtnS.Location = New System.Drawing.Point(242, 165)
        Me.BtnS.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnS.Name = "BtnS"
        Me.BtnS.Size = New System.Drawing.Size(97, 38)
        Me.BtnS.TabIndex = 396
        Me.BtnS.Text = "&Simpan"
        Me.BtnS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnS.UseVisualStyleBackColor = True
        '
        'frm22_Pensiun
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1924, 787)
        Me.Controls.Add(Me.pUtama)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm22_Pensiun"
        Me.Text = "Layanan Proses Pensiun, BUP, Janda Duda dan Atas Permintaan Sendiri"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pTop.ResumeLayout(False)
        Me.pTop.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pUtama.ResumeLayout(False)
        Me.pRight.ResumeLayout(False)
        Me.pRightBot.ResumeLayout(False)
        CType(Me.grdDetil, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pLeftTop.ResumeLayout(False)
        Me.pLeftTop.PerformLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpAnak.ResumeLayout(False)
        CType(Me.grdAnak, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpIstri.ResumeLayout(False)
        CType(Me.grdIstri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pLeft.ResumeLayout(False)
        Me.pLeftBot.ResumeLayout(False)
        CType(Me.grdUsul, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pRightTop.ResumeLayout(False)
        Me.pRightTop.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pTop As System.Windows.Forms.Panel
    Friend WithEvents lblNew As System.Windows.Forms.Label
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents pUtama As System.Windows.Forms.Panel
    Friend WithEvents pRight As System.Windows.Forms.Panel
    Friend WithEvents pRightBot As System.Windows.Forms.Panel
    Friend WithEvents grdDetil As System.Windows.Forms.DataGridView
    Friend WithEvents pLeftTop As System.Windows.Forms.Panel
    Friend WithEvents pLeft As System.Windows.Forms.Panel
    Friend WithEvents pLeftBot As System.Windows.Forms.Panel
    Friend WithEvents grdUsul As System.Windows.Forms.DataGridView
    Friend WithEvents pRightTop As System.Windows.Forms.Panel
    Friend WithEvents cb0 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents dt0 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BtnK As System.Windows.Forms.Button
    Friend WithEvents BtnC As System.Windows.Forms.Button
    Friend WithEvents BtnB As System.Windows.Forms.Button
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents BtnU As System.Windows.Forms.Button
    Friend WithEvents statU As System.Windows.Forms.TextBox
    Friend WithEvents BtnT As System.Windows.Forms.Button
    Friend WithEvents txt0 As System.Windows.Forms.TextBox
    Friend WithEvents BtnH As System.Windows.Forms.Button
    Friend WithEvents BtnS As System.Windows.Forms.Button
    Friend WithEvents dtU2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtU1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtU4 As System.Windows.Forms.TextBox
    Friend WithEvents txtU24 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtU23 As System.Windows.Forms.TextBox
    Friend WithEvents txtU22 As System.Windows.Forms.TextBox
    Friend WithEvents txtU21 As System.Windows.Forms.TextBox
    Friend WithEvents pic As System.Windows.Forms.PictureBox
    Friend WithEvents txtU20 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtU19 As System.Windows.Forms.TextBox
    Friend WithEvents txtU18 As System.Windows.Forms.TextBox
    Friend WithEvents txtU17 As System.Windows.Forms.TextBox
    Friend WithEvents txtRefresh As System.Windows.Forms.TextBox
    Friend WithEvents btnKeluarga As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtU16 As System.Windows.Forms.TextBox
    Friend WithEvents txtU15 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtU14 As System.Windows.Forms.TextBox
    Friend WithEvents grpAnak As System.Windows.Forms.GroupBox
    Friend WithEvents grdAnak As System.Windows.Forms.DataGridView
    Friend WithEvents grpIstri As System.Windows.Forms.GroupBox
    Friend WithEvents grdIstri As System.Windows.Forms.DataGridView
    Friend WithEvents dtU0 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtU13 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtU12 As System.Windows.Forms.TextBox
    Friend WithEvents txtU11 As System.Windows.Forms.TextBox
    Friend WithEvents txtU10 As System.Windows.Forms.TextBox
    Friend WithEvents txtU9 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtU8 As System.Windows.Forms.TextBox
    Friend WithEvents txtU7 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnUc As System.Windows.Forms.Button
    Friend WithEvents txtU5 As System.Windows.Forms.TextBox
    Friend WithEvents txtU6 As System.Windows.Forms.TextBox
    Friend WithEvents txtU3 As System.Windows.Forms.TextBox
    Friend WithEvents txtU2 As System.Windows.Forms.TextBox
    Friend WithEvents txtU1 As System.Windows.Forms.TextBox
    Friend WithEvents txtU0 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents btnUh As System.Windows.Forms.Button
    Friend WithEvents btnUb As System.Windows.Forms.Button
    Friend WithEvents btnUs As System.Windows.Forms.Button
    Friend WithEvents btnUr As System.Windows.Forms.Button
    Friend WithEvents btnUu As System.Windows.Forms.Button
    Friend WithEvents btnUt As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents cbTh As System.Windows.Forms.ComboBox
    Friend WithEvents lblJml As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
