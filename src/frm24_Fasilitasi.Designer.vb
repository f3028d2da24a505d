<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm24_Fasilitasi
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm24_Fasilitasi))
        Me.pTop = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblNew = New System.Windows.Forms.Label()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.pUtama = New System.Windows.Forms.Panel()
        Me.pRight = New System.Windows.Forms.Panel()
        Me.pRightBot = New System.Windows.Forms.Panel()
        Me.grdDetil = New System.Windows.Forms.DataGridView()
        Me.pLeftTop = New System.Windows.Forms.Panel()
        Me.txtU5 = New System.Windows.Forms.TextBox()
        Me.txtKontrolEfile = New System.Windows.Forms.TextBox()
        Me.grpKartu = New System.Windows.Forms.GroupBox()
        Me.btnFile = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Chk7 = New System.Windows.Forms.CheckBox()
        Me.Chk6 = New System.Windows.Forms.CheckBox()
        Me.Chk5 = New System.Windows.Forms.CheckBox()
        Me.Chk4 = New System.Windows.Forms.CheckBox()
        Me.Chk3 = New System.Windows.Forms.CheckBox()
        Me.Chk2 = New System.Windows.Forms.CheckBox()
        Me.Chk1 = New System.Windows.Forms.CheckBox()
        Me.Chk0 = New System.Windows.Forms.CheckBox()
        Me.txtU7 = New System.Windows.Forms.TextBox()
        Me.txtU4 = New System.Windows.Forms.TextBox()
        Me.sa7 = New System.Windows.Forms.TextBox()
        Me.sa6 = New System.Windows.Forms.TextBox()
        Me.sa5 = New System.Windows.Forms.TextBox()
        Me.sa4 = New System.Windows.Forms.TextBox()
        Me.sa3 = New System.Windows.Forms.TextBox()
        Me.sa2 = New System.Windows.Forms.TextBox()
        Me.sa1 = New System.Windows.Forms.TextBox()
        Me.sa0 = New System.Windows.Forms.TextBox()
        Me.txtU6 = New System.Windows.Forms.TextBox()
        Me.txtU3 = New System.Windows.Forms.TextBox()
        Me.txtU2 = New System.Windows.Forms.TextBox()
        Me.txtU1 = New System.Windows.Forms.TextBox()
        Me.txtU0 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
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
        Me.cb1 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblJml = New System.Windows.Forms.Label()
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
        Me.grpKartu.SuspendLayout()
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
        Me.pTop.Size = New System.Drawing.Size(1789, 96)
        Me.pTop.TabIndex = 229
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.head
        Me.PictureBox1.Location = New System.Drawing.Point(96, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1103, 85)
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
        Me.PicX.Image = My.Resources.Resources.LeftArrowWhite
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
        Me.pUtama.Size = New System.Drawing.Size(1789, 703)
        Me.pUtama.TabIndex = 230
        '
        'pRight
        '
        Me.pRight.Controls.Add(Me.pRightBot)
        Me.pRight.Controls.Add(Me.pLeftTop)
        Me.pRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pRight.Location = New System.Drawing.Point(587, 0)
        Me.pRight.Name = "pRight"
        Me.pRight.Size = New System.Drawing.Size(1202, 703)
        Me.pRight.TabIndex = 1
        '
        'pRightBot
        '
        Me.pRightBot.Controls.Add(Me.grdDetil)
        Me.pRightBot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pRightBot.Location = New System.Drawing.Point(0, 336)
        Me.pRightBot.Name = "pRightBot"
        Me.pRightBot.Size = New System.Drawing.Size(1202, 367)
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
        Me.grdDetil.Location = New System.Drawing.Point(0, 0)
        Me.grdDetil.Name = "grdDetil"
        Me.grdDetil.ReadOnly = True
        Me.grdDetil.RowTemplate.Height = 28
        Me.grdDetil.Size = New System.Drawing.Size(1202, 367)
        Me.grdDetil.TabIndex = 1
        '
        'pLeftTop
        '
        Me.pLeftTop.BackColor = System.Drawing.Color.LightSteelBlue
        Me.pLeftTop.Controls.Add(Me.txtU5)
        Me.pLeftTop.Controls.Add(Me.txtKontrolEfile)
        Me.pLeftTop.Controls.Add(Me.grpKartu)
        Me.pLeftTop.Controls.Add(Me.txtU7)
        Me.pLeftTop.Controls.Add(Me.txtU4)
        Me.pLeftTop.Controls.Add(Me.sa7)
        Me.pLeftTop.Controls.Add(Me.sa6)
        Me.pLeftTop.Controls.Add(Me.sa5)
        Me.pLeftTop.Controls.Add(Me.sa4)
        Me.pLeftTop.Controls.Add(Me.sa3)
        Me.pLeftTop.Controls.Add(Me.sa2)
        Me.pLeftTop.Controls.Add(Me.sa1)
        Me.pLeftTop.Controls.Add(Me.sa0)
        Me.pLeftTop.Controls.Add(Me.txtU6)
        Me.pLeftTop.Controls.Add(Me.txtU3)
        Me.pLeftTop.Controls.Add(Me.txtU2)
        Me.pLeftTop.Controls.Add(Me.txtU1)
        Me.pLeftTop.Controls.Add(Me.txtU0)
        Me.pLeftTop.Controls.Add(Me.Label21)
        Me.pLeftTop.Controls.Add(Me.Label10)
        Me.pLeftTop.Controls.Add(Me.Label9)
        Me.pLeftTop.Controls.Add(Me.Label5)
        Me.pLeftTop.Controls.Add(Me.Label8)
        Me.pLeftTop.Controls.Add(Me.btnUh)
        Me.pLeftTop.Controls.Add(Me.btnUb)
        Me.pLeftTop.Controls.Add(Me.btnUs)
        Me.pLeftTop.Controls.Add(Me.btnUr)
        Me.pLeftTop.Controls.Add(Me.btnUu)
        Me.pLeftTop.Controls.Add(Me.btnUt)
        Me.pLeftTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pLeftTop.Location = New System.Drawing.Point(0, 0)
        Me.pLeftTop.Name = "pLeftTop"
        Me.pLeftTop.Size = New System.Drawing.Size(1202, 336)
        Me.pLeftTop.TabIndex = 1
        '
        'txtU5
        '
        Me.txtU5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU5.Enabled = False
        Me.txtU5.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtU5.Location = New System.Drawing.Point(130, 134)
        Me.txtU5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU5.MaxLength = 600
        Me.txtU5.Multiline = True
        Me.txtU5.Name = "txtU5"
        Me.txtU5.ReadOnly = True
        Me.txtU5.Size = New System.Drawing.Size(494, 73)
        Me.txtU5.TabIndex = 450
        '
        'txtKontrolEfile
        '
        Me.txtKontrolEfile.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtKontrolEfile.Enabled = False
        Me.txtKontrolEfile.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtKontrolEfile.Location = New System.Drawing.Point(431, 158)
        Me.txtKontrolEfile.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtKontrolEfile.MaxLength = 600
        Me.txtKontrolEfile.Name = "txtKontrolEfile"
        Me.txtKontrolEfile.ReadOnly = True
        Me.txtKontrolEfile.Size = New System.Drawing.Size(44, 32)
        Me.txtKontrolEfile.TabIndex = 465
        '
        'grpKartu
        '
        Me.grpKartu.Controls.Add(Me.btnFile)
        Me.grpKartu.Controls.Add(Me.Label13)
        Me.grpKartu.Controls.Add(Me.Chk7)
        Me.grpKartu.Controls.Add(Me.Chk6)
        Me.grpKartu.Controls.Add(Me.Chk5)
        Me.grpKartu.Controls.Add(Me.Chk4)
        Me.grpKartu.Controls.Add(Me.Chk3)
        Me.grpKartu.Controls.Add(Me.Chk2)
        Me.grpKartu.Controls.Add(Me.Chk1)
        Me.grpKartu.Controls.Add(Me.Chk0)
        Me.grpKartu.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.grpKartu.Location = New System.Drawing.Point(635, 8)
        Me.grpKartu.Name = "grpKartu"
        Me.grpKartu.Size = New System.Drawing.Size(535, 305)
        Me.grpKartu.TabIndex = 464
        Me.grpKartu.TabStop = False
        Me.grpKartu.Text = "Syarat dan Kelengkapan Berkas"
        '
        'btnFile
        '
        Me.btnFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFile.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnFile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFile.Location = New System.Drawing.Point(27, 238)
        Me.btnFile.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnFile.Name = "btnFile"
        Me.btnFile.Size = New System.Drawing.Size(162, 45)
        Me.btnFile.TabIndex = 420
        Me.btnFile.Text = "&Download eFile"
        Me.btnFile.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnFile.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(27, 202)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(471, 25)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "Dokumen rangkap 2 dan dilegalisir pejabat yg berwenang"
        '
        'Chk7
        '
        Me.Chk7.AutoSize = True
        Me.Chk7.Enabled = False
        Me.Chk7.Location = New System.Drawing.Point(285, 158)
        Me.Chk7.Name = "Chk7"
        Me.Chk7.Size = New System.Drawing.Size(124, 29)
        Me.Chk7.TabIndex = 7
        Me.Chk7.Text = "CheckBox1"
        Me.Chk7.UseVisualStyleBackColor = True
        '
        'Chk6
        '
        Me.Chk6.AutoSize = True
        Me.Chk6.Enabled = False
        Me.Chk6.Location = New System.Drawing.Point(285, 118)
        Me.Chk6.Name = "Chk6"
        Me.Chk6.Size = New System.Drawing.Size(124, 29)
        Me.Chk6.TabIndex = 6
        Me.Chk6.Text = "CheckBox1"
        Me.Chk6.UseVisualStyleBackColor = True
        '
        'Chk5
        '
        Me.Chk5.AutoSize = True
        Me.Chk5.Enabled = False
        Me.Chk5.Location = New System.Drawing.Point(285, 82)
        Me.Chk5.Name = "Chk5"
        Me.Chk5.Size = New System.Drawing.Size(124, 29)
        Me.Chk5.TabIndex = 5
        Me.Chk5.Text = "CheckBox1"
        Me.Chk5.UseVisualStyleBackColor = True
        '
        'Chk4
        '
        Me.Chk4.AutoSize = True
        Me.Chk4.Enabled = False
        Me.Chk4.Location = New System.Drawing.Point(285, 43)
        Me.Chk4.Name = "Chk4"
        Me.Chk4.Size = New System.Drawing.Size(124, 29)
        Me.Chk4.TabIndex = 4
        Me.Chk4.Text = "CheckBox1"
        Me.Chk4.UseVisualStyleBackColor = True
        '
        'Chk3
        '
        Me.Chk3.AutoSize = True
        Me.Chk3.Enabled = False
        Me.Chk3.Location = New System.Drawing.Point(33, 158)
        Me.Chk3.Name = "Chk3"
        Me.Chk3.Size = New System.Drawing.Size(124, 29)
        Me.Chk3.TabIndex = 3
        Me.Chk3.Text = "CheckBox1"
        Me.Chk3.UseVisualStyleBackColor = True
        '
        'Chk2
        '
        Me.Chk2.AutoSize = True
        Me.Chk2.Enabled = False
        Me.Chk2.Location = New System.Drawing.Point(33, 118)
        Me.Chk2.Name = "Chk2"
        Me.Chk2.Size = New System.Drawing.Size(124, 29)
        Me.Chk2.TabIndex = 2
        Me.Chk2.Text = "CheckBox1"
        Me.Chk2.UseVisualStyleBackColor = True
        '
        'Chk1
        '
        Me.Chk1.AutoSize = True
        Me.Chk1.Enabled = False
        Me.Chk1.Location = New System.Drawing.Point(33, 82)
        Me.Chk1.Name = "Chk1"
        Me.Chk1.Size = New System.Drawing.Size(124, 29)
        Me.Chk1.TabIndex = 1
        Me.Chk1.Text = "CheckBox1"
        Me.Chk1.UseVisualStyleBackColor = True
        '
        'Chk0
        '
        Me.Chk0.AutoSize = True
        Me.Chk0.Enabled = False
        Me.Chk0.Location = New System.Drawing.Point(32, 43)
        Me.Chk0.Name = "Chk0"
        Me.Chk0.Size = New System.Drawing.Size(124, 29)
        Me.Chk0.TabIndex = 0
        Me.Chk0.Text = "CheckBox1"
        Me.Chk0.UseVisualStyleBackColor = True
        '
        'txtU7
        '
        Me.txtU7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU7.Enabled = False
        Me.txtU7.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtU7.Location = New System.Drawing.Point(540, 160)
        Me.txtU7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU7.MaxLength = 600
        Me.txtU7.Name = "txtU7"
        Me.txtU7.ReadOnly = True
        Me.txtU7.Size = New System.Drawing.Size(24, 32)
        Me.txtU7.TabIndex = 463
        '
        'txtU4
        '
        Me.txtU4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU4.Enabled = False
        Me.txtU4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtU4.Location = New System.Drawing.Point(144, 153)
        Me.txtU4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU4.MaxLength = 600
        Me.txtU4.Name = "txtU4"
        Me.txtU4.ReadOnly = True
        Me.txtU4.Size = New System.Drawing.Size(54, 31)
        Me.txtU4.TabIndex = 452
        '
        'sa7
        '
        Me.sa7.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.sa7.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.sa7.Location = New System.Drawing.Point(512, 159)
        Me.sa7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sa7.MaxLength = 600
        Me.sa7.Name = "sa7"
        Me.sa7.Size = New System.Drawing.Size(20, 31)
        Me.sa7.TabIndex = 461
        '
        'sa6
        '
        Me.sa6.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.sa6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.sa6.Location = New System.Drawing.Point(483, 160)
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
        Me.sa5.Location = New System.Drawing.Point(454, 160)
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
        Me.sa4.Location = New System.Drawing.Point(428, 160)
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
        Me.sa3.Location = New System.Drawing.Point(399, 159)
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
        Me.sa2.Location = New System.Drawing.Point(370, 159)
        Me.sa2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sa2.MaxLength = 600
        Me.sa2.Name = "sa2"
        Me.sa2.Size = New System.Drawing.Size(20, 31)
        Me.sa2.TabIndex = 456
        '
        'sa1
        '
        Me.sa1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.sa1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.sa1.Location = New System.Drawing.Point(344, 159)
        Me.sa1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sa1.MaxLength = 600
        Me.sa1.Name = "sa1"
        Me.sa1.Size = New System.Drawing.Size(20, 31)
        Me.sa1.TabIndex = 455
        '
        'sa0
        '
        Me.sa0.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.sa0.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.sa0.Location = New System.Drawing.Point(315, 159)
        Me.sa0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sa0.MaxLength = 600
        Me.sa0.Name = "sa0"
        Me.sa0.Size = New System.Drawing.Size(21, 31)
        Me.sa0.TabIndex = 454
        '
        'txtU6
        '
        Me.txtU6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU6.Enabled = False
        Me.txtU6.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtU6.Location = New System.Drawing.Point(130, 213)
        Me.txtU6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU6.MaxLength = 600
        Me.txtU6.Name = "txtU6"
        Me.txtU6.ReadOnly = True
        Me.txtU6.Size = New System.Drawing.Size(282, 32)
        Me.txtU6.TabIndex = 451
        '
        'txtU3
        '
        Me.txtU3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU3.Enabled = False
        Me.txtU3.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtU3.Location = New System.Drawing.Point(130, 97)
        Me.txtU3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU3.MaxLength = 600
        Me.txtU3.Name = "txtU3"
        Me.txtU3.ReadOnly = True
        Me.txtU3.Size = New System.Drawing.Size(494, 32)
        Me.txtU3.TabIndex = 449
        '
        'txtU2
        '
        Me.txtU2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU2.Enabled = False
        Me.txtU2.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtU2.Location = New System.Drawing.Point(130, 60)
        Me.txtU2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU2.MaxLength = 600
        Me.txtU2.Name = "txtU2"
        Me.txtU2.ReadOnly = True
        Me.txtU2.Size = New System.Drawing.Size(494, 32)
        Me.txtU2.TabIndex = 448
        '
        'txtU1
        '
        Me.txtU1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU1.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtU1.Location = New System.Drawing.Point(130, 22)
        Me.txtU1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU1.MaxLength = 600
        Me.txtU1.Name = "txtU1"
        Me.txtU1.ReadOnly = True
        Me.txtU1.Size = New System.Drawing.Size(214, 32)
        Me.txtU1.TabIndex = 447
        '
        'txtU0
        '
        Me.txtU0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtU0.Enabled = False
        Me.txtU0.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtU0.Location = New System.Drawing.Point(149, 166)
        Me.txtU0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU0.MaxLength = 2
        Me.txtU0.Name = "txtU0"
        Me.txtU0.ReadOnly = True
        Me.txtU0.Size = New System.Drawing.Size(50, 31)
        Me.txtU0.TabIndex = 446
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label21.Location = New System.Drawing.Point(28, 136)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(93, 24)
        Me.Label21.TabIndex = 445
        Me.Label21.Text = "Unit Kerja"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label10.Location = New System.Drawing.Point(30, 216)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(91, 24)
        Me.Label10.TabIndex = 444
        Me.Label10.Text = "Golongan"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label9.Location = New System.Drawing.Point(46, 97)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 24)
        Me.Label9.TabIndex = 443
        Me.Label9.Text = "Jabatan"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label5.Location = New System.Drawing.Point(62, 63)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 24)
        Me.Label5.TabIndex = 442
        Me.Label5.Text = "Nama"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label8.Location = New System.Drawing.Point(83, 28)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 24)
        Me.Label8.TabIndex = 441
        Me.Label8.Text = "NIP"
        '
        'btnUh
        '
        Me.btnUh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUh.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUh.Location = New System.Drawing.Point(428, 265)
        Me.btnUh.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUh.Name = "btnUh"
        Me.btnUh.Size = New System.Drawing.Size(94, 35)
        Me.btnUh.TabIndex = 440
        Me.btnUh.Text = "&Hapus"
        Me.btnUh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUh.UseVisualStyleBackColor = True
        '
        'btnUb
        '
        Me.btnUb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUb.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUb.Location = New System.Drawing.Point(329, 265)
        Me.btnUb.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUb.Name = "btnUb"
        Me.btnUb.Size = New System.Drawing.Size(94, 35)
        Me.btnUb.TabIndex = 439
        Me.btnUb.Text = "&Batal"
        Me.btnUb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUb.UseVisualStyleBackColor = True
        '
        'btnUs
        '
        Me.btnUs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUs.Location = New System.Drawing.Point(229, 265)
        Me.btnUs.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUs.Name = "btnUs"
        Me.btnUs.Size = New System.Drawing.Size(94, 35)
        Me.btnUs.TabIndex = 438
        Me.btnUs.Text = "&Simpan"
        Me.btnUs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUs.UseVisualStyleBackColor = True
        '
        'btnUr
        '
        Me.btnUr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUr.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnUr.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUr.Location = New System.Drawing.Point(352, 22)
        Me.btnUr.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUr.Name = "btnUr"
        Me.btnUr.Size = New System.Drawing.Size(76, 35)
        Me.btnUr.TabIndex = 436
        Me.btnUr.Text = "Ca&ri"
        Me.btnUr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUr.UseVisualStyleBackColor = True
        '
        'btnUu
        '
        Me.btnUu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUu.Location = New System.Drawing.Point(129, 265)
        Me.btnUu.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUu.Name = "btnUu"
        Me.btnUu.Size = New System.Drawing.Size(94, 35)
        Me.btnUu.TabIndex = 437
        Me.btnUu.Text = "&Ubah"
        Me.btnUu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUu.UseVisualStyleBackColor = True
        '
        'btnUt
        '
        Me.btnUt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUt.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUt.Location = New System.Drawing.Point(29, 265)
        Me.btnUt.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUt.Name = "btnUt"
        Me.btnUt.Size = New System.Drawing.Size(94, 35)
        Me.btnUt.TabIndex = 435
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
        Me.pLeft.Size = New System.Drawing.Size(587, 703)
        Me.pLeft.TabIndex = 0
        '
        'pLeftBot
        '
        Me.pLeftBot.Controls.Add(Me.grdUsul)
        Me.pLeftBot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pLeftBot.Location = New System.Drawing.Point(0, 220)
        Me.pLeftBot.Name = "pLeftBot"
        Me.pLeftBot.Size = New System.Drawing.Size(587, 483)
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
        Me.grdUsul.Location = New System.Drawing.Point(0, 0)
        Me.grdUsul.Name = "grdUsul"
        Me.grdUsul.ReadOnly = True
        Me.grdUsul.RowTemplate.Height = 28
        Me.grdUsul.Size = New System.Drawing.Size(587, 483)
        Me.grdUsul.TabIndex = 0
        '
        'pRightTop
        '
        Me.pRightTop.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.pRightTop.Controls.Add(Me.cb1)
        Me.pRightTop.Controls.Add(Me.Label3)
        Me.pRightTop.Controls.Add(Me.lblJml)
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
        Me.pRightTop.Size = New System.Drawing.Size(587, 220)
        Me.pRightTop.TabIndex = 0
        '
        'cb1
        '
        Me.cb1.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.cb1.FormattingEnabled = True
        Me.cb1.Items.AddRange(New Object() {"2019", "2020", "2021", "2022", "2023"})
        Me.cb1.Location = New System.Drawing.Point(110, 118)
        Me.cb1.Name = "cb1"
        Me.cb1.Size = New System.Drawing.Size(192, 32)
        Me.cb1.TabIndex = 412
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(49, 122)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 24)
        Me.Label3.TabIndex = 411
        Me.Label3.Text = "Jenis"
        '
        'lblJml
        '
        Me.lblJml.AutoSize = True
        Me.lblJml.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.lblJml.ForeColor = System.Drawing.Color.White
        Me.lblJml.Location = New System.Drawing.Point(324, 126)
        Me.lblJml.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblJml.Name = "lblJml"
        Me.lblJml.Size = New System.Drawing.Size(142, 24)
        Me.lblJml.TabIndex = 410
        Me.lblJml.Text = "Jumlah Usulan :"
        '
        'cb0
        '
        Me.cb0.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.cb0.FormattingEnabled = True
        Me.cb0.Location = New System.Drawing.Point(449, 27)
        Me.cb0.Name = "cb0"
        Me.cb0.Size = New System.Drawing.Size(109, 32)
        Me.cb0.TabIndex = 409
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(335, 31)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(109, 24)
        Me.Label6.TabIndex = 408
        Me.Label6.Text = "Filter Tahun"
        '
        'dt0
        '
        Me.dt0.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.dt0.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt0.Location = New System.Drawing.Point(110, 75)
        Me.dt0.Name = "dt0"
        Me.dt0.Size = New System.Drawing.Size(133, 32)
        Me.dt0.TabIndex = 407
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(27, 79)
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
        Me.Label2.Location = New System.Drawing.Point(28, 31)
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
        Me.BtnK.Location = New System.Drawing.Point(381, 74)
        Me.BtnK.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnK.Name = "BtnK"
        Me.BtnK.Size = New System.Drawing.Size(85, 38)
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
        Me.BtnC.Location = New System.Drawing.Point(473, 74)
        Me.BtnC.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnC.Name = "BtnC"
        Me.BtnC.Size = New System.Drawing.Size(85, 38)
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
        Me.BtnB.Location = New System.Drawing.Point(352, 163)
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
        Me.txt2.Location = New System.Drawing.Point(398, 163)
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
        Me.BtnU.Location = New System.Drawing.Point(135, 163)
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
        Me.statU.Location = New System.Drawing.Point(168, 169)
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
        Me.BtnT.Location = New System.Drawing.Point(27, 163)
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
        Me.txt0.Location = New System.Drawing.Point(61, 169)
        Me.txt0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt0.MaxLength = 2
        Me.txt0.Name = "txt0"
        Me.txt0.Size = New System.Drawing.Size(35, 28)
        Me.txt0.TabIndex = 399
        '
        'BtnH
        '
        Me.BtnH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnH.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.BtnH.ForeColor = System.Drawing.Color.White
        Me.BtnH.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnH.Location = New System.Drawing.Point(461, 163)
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
        Me.BtnS.Location = New System.Drawing.Point(242, 163)
        Me.BtnS.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnS.Name = "BtnS"
        Me.BtnS.Size = New System.Drawing.Size(97, 38)
        Me.BtnS.TabIndex = 396
        Me.BtnS.Text = "&Simpan"
        Me.BtnS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnS.UseVisualStyleBackColor = True
        '
        'frm24_Fasilitasi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1789, 799)
        Me.Controls.Add(Me.pUtama)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm24_Fasilitasi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Layanan Fasilitasi kepegawaian meliputi proses pengurusan Taspen, Karpeg dan K" & _
    "aris/Karsu"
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
        Me.grpKartu.ResumeLayout(False)
        Me.grpKartu.PerformLayout()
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
    Friend WithEvents grpKartu As System.Windows.Forms.GroupBox
    Friend WithEvents btnFile As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Chk7 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk6 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk5 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk4 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk3 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk2 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk1 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk0 As System.Windows.Forms.CheckBox
    Friend WithEvents txtU5 As System.Windows.Forms.TextBox
    Friend WithEvents txtU7 As System.Windows.Forms.TextBox
    Friend WithEvents txtU4 As System.Windows.Forms.TextBox
    Friend WithEvents sa7 As System.Windows.Forms.TextBox
    Friend WithEvents sa6 As System.Windows.Forms.TextBox
    Friend WithEvents sa5 As System.Windows.Forms.TextBox
    Friend WithEvents sa4 As System.Windows.Forms.TextBox
    Friend WithEvents sa3 As System.Windows.Forms.TextBox
    Friend WithEvents sa2 As System.Windows.Forms.TextBox
    Friend WithEvents sa1 As System.Windows.Forms.TextBox
    Friend WithEvents sa0 As System.Windows.Forms.TextBox
    Friend WithEvents txtU6 As System.Windows.Forms.TextBox
    Friend WithEvents txtU3 As System.Windows.Forms.TextBox
    Friend WithEvents txtU2 As System.Windows.Forms.TextBox
    Friend WithEvents txtU1 As System.Windows.Forms.TextBox
    Friend WithEvents txtU0 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnUh As System.Windows.Forms.Button
    Friend WithEvents btnUb As System.Windows.Forms.Button
    Friend WithEvents btnUs As System.Windows.Forms.Button
    Friend WithEvents btnUr As System.Windows.Forms.Button
    Friend WithEvents btnUu As System.Windows.Forms.Button
    Friend WithEvents btnUt As System.Windows.Forms.Button
    Friend WithEvents pLeft As System.Windows.Forms.Panel
    Friend WithEvents pLeftBot As System.Windows.Forms.Panel
    Friend WithEvents grdUsul As System.Windows.Forms.DataGridView
    Friend WithEvents pRightTop As System.Windows.Forms.Panel
    Friend WithEvents lblJml As System.Windows.Forms.Label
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
    Friend WithEvents cb1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtKontrolEfile As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
