<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm42_Presensi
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm42_Presensi))
        Me.pTop = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtPort = New System.Windows.Forms.TextBox()
        Me.txtUser = New System.Windows.Forms.TextBox()
        Me.btn0 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblCon = New System.Windows.Forms.Label()
        Me.txtServer = New System.Windows.Forms.TextBox()
        Me.txtPwd = New System.Windows.Forms.TextBox()
        Me.txtDB = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.MyTab = New System.Windows.Forms.TabControl()
        Me.TabPeg = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.pRight = New System.Windows.Forms.Panel()
        Me.DGVmasterPeg = New System.Windows.Forms.DataGridView()
        Me.pLeft = New System.Windows.Forms.Panel()
        Me.DGVdbpns = New System.Windows.Forms.DataGridView()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.dt1 = New System.Windows.Forms.DateTimePicker()
        Me.dt0 = New System.Windows.Forms.DateTimePicker()
        Me.progPNS = New System.Windows.Forms.ProgressBar()
        Me.lblRow = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btn0U = New System.Windows.Forms.Button()
        Me.txt01 = New System.Windows.Forms.TextBox()
        Me.btn0T = New System.Windows.Forms.Button()
        Me.txt00 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabPD = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.p1Right = New System.Windows.Forms.Panel()
        Me.DGVdepart = New System.Windows.Forms.DataGridView()
        Me.p1Left = New System.Windows.Forms.Panel()
        Me.DGVopd = New System.Windows.Forms.DataGridView()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.btn1P = New System.Windows.Forms.Button()
        Me.progOPD = New System.Windows.Forms.ProgressBar()
        Me.btn1U = New System.Windows.Forms.Button()
        Me.btn1T = New System.Windows.Forms.Button()
        Me.TabUnitPD = New System.Windows.Forms.TabPage()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.DGVdepartUnit = New System.Windows.Forms.DataGridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DGVupt = New System.Windows.Forms.DataGridView()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.btn2P = New System.Windows.Forms.Button()
        Me.progUPT = New System.Windows.Forms.ProgressBar()
        Me.btn2U = New System.Windows.Forms.Button()
        Me.btn2T = New System.Windows.Forms.Button()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.grdHasil = New System.Windows.Forms.DataGridView()
        Me.GrdStat = New System.Windows.Forms.DataGridView()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.progStat = New System.Windows.Forms.ProgressBar()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.pTop.SuspendLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MyTab.SuspendLayout()
        Me.TabPeg.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pRight.SuspendLayout()
        CType(Me.DGVmasterPeg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pLeft.SuspendLayout()
        CType(Me.DGVdbpns, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.TabPD.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.p1Right.SuspendLayout()
        CType(Me.DGVdepart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p1Left.SuspendLayout()
        CType(Me.DGVopd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.TabUnitPD.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.DGVdepartUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.DGVupt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.grdHasil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrdStat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        Me.SuspendLayout()
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.White
        Me.pTop.Controls.Add(Me.Label12)
        Me.pTop.Controls.Add(Me.txtPort)
        Me.pTop.Controls.Add(Me.txtUser)
        Me.pTop.Controls.Add(Me.btn0)
        Me.pTop.Controls.Add(Me.Label4)
        Me.pTop.Controls.Add(Me.Label3)
        Me.pTop.Controls.Add(Me.Label5)
        Me.pTop.Controls.Add(Me.Label11)
        Me.pTop.Controls.Add(Me.lblCon)
        Me.pTop.Controls.Add(Me.txtServer)
        Me.pTop.Controls.Add(Me.txtPwd)
        Me.pTop.Controls.Add(Me.txtDB)
        Me.pTop.Controls.Add(Me.Label1)
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(1400, 96)
        Me.pTop.TabIndex = 231
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(1069, 18)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 20)
        Me.Label12.TabIndex = 318
        Me.Label12.Text = "Port"
        '
        'txtPort
        '
        Me.txtPort.Location = New System.Drawing.Point(1149, 14)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Size = New System.Drawing.Size(62, 26)
        Me.txtPort.TabIndex = 317
        Me.txtPort.Text = "3306"
        '
        'txtUser
        '
        Me.txtUser.Location = New System.Drawing.Point(632, 52)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Size = New System.Drawing.Size(146, 26)
        Me.txtUser.TabIndex = 316
        Me.txtUser.Text = "root"
        '
        'btn0
        '
        Me.btn0.Location = New System.Drawing.Point(1065, 46)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(146, 39)
        Me.btn0.TabIndex = 307
        Me.btn0.Text = "Sambungkan"
        Me.btn0.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(803, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 20)
        Me.Label4.TabIndex = 311
        Me.Label4.Text = "Database"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(804, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 20)
        Me.Label3.TabIndex = 312
        Me.Label3.Text = "Password"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(575, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 20)
        Me.Label5.TabIndex = 313
        Me.Label5.Text = "User"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(563, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(55, 20)
        Me.Label11.TabIndex = 314
        Me.Label11.Text = "Server"
        '
        'lblCon
        '
        Me.lblCon.AutoSize = True
        Me.lblCon.Location = New System.Drawing.Point(1236, 52)
        Me.lblCon.Name = "lblCon"
        Me.lblCon.Size = New System.Drawing.Size(84, 20)
        Me.lblCon.TabIndex = 315
        Me.lblCon.Text = "Terputus..."
        '
        'txtServer
        '
        Me.txtServer.Location = New System.Drawing.Point(632, 17)
        Me.txtServer.Name = "txtServer"
        Me.txtServer.Size = New System.Drawing.Size(146, 26)
        Me.txtServer.TabIndex = 308
        Me.txtServer.Text = My.Settings.PresensiServer
        '
        'txtPwd
        '
        Me.txtPwd.Location = New System.Drawing.Point(893, 17)
        Me.txtPwd.Name = "txtPwd"
        Me.txtPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPwd.Size = New System.Drawing.Size(146, 26)
        Me.txtPwd.TabIndex = 309
        Me.txtPwd.Text = "YOUR_PASSWORD"
        '
        'txtDB
        '
        Me.txtDB.Location = New System.Drawing.Point(893, 49)
        Me.txtDB.Name = "txtDB"
        Me.txtDB.Size = New System.Drawing.Size(146, 26)
        Me.txtDB.TabIndex = 310
        Me.txtDB.Text = "lanrivik_absensi"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 24.0!)
        Me.Label1.ForeColor = System.Drawing.Color.Orange
        Me.Label1.Location = New System.Drawing.Point(114, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(423, 65)
        Me.Label1.TabIndex = 306
        Me.Label1.Text = "Presensi Elektronik"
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
        'MyTab
        '
        Me.MyTab.Controls.Add(Me.TabPeg)
        Me.MyTab.Controls.Add(Me.TabPD)
        Me.MyTab.Controls.Add(Me.TabUnitPD)
        Me.MyTab.Controls.Add(Me.TabPage1)
        Me.MyTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyTab.Location = New System.Drawing.Point(0, 96)
        Me.MyTab.Name = "MyTab"
        Me.MyTab.SelectedIndex = 0
        Me.MyTab.Size = New System.Drawing.Size(1400, 614)
        Me.MyTab.TabIndex = 382
        '
        'TabPeg
        '
        Me.TabPeg.Controls.Add(Me.Panel2)
        Me.TabPeg.Controls.Add(Me.Panel4)
        Me.TabPeg.Location = New System.Drawing.Point(4, 29)
        Me.TabPeg.Name = "TabPeg"
        Me.TabPeg.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPeg.Size = New System.Drawing.Size(1392, 581)
        Me.TabPeg.TabIndex = 0
        Me.TabPeg.Text = "Sinkron Mutasi"
        Me.TabPeg.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.pRight)
        Me.Panel2.Controls.Add(Me.pLeft)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 115)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1386, 463)
        Me.Panel2.TabIndex = 377
        '
        'pRight
        '
        Me.pRight.Controls.Add(Me.DGVmasterPeg)
        Me.pRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pRight.Location = New System.Drawing.Point(928, 0)
        Me.pRight.Name = "pRight"
        Me.pRight.Size = New System.Drawing.Size(458, 463)
        Me.pRight.TabIndex = 377
        '
        'DGVmasterPeg
        '
        Me.DGVmasterPeg.AllowUserToAddRows = False
        Me.DGVmasterPeg.AllowUserToDeleteRows = False
        Me.DGVmasterPeg.AllowUserToOrderColumns = True
        Me.DGVmasterPeg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVmasterPeg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVmasterPeg.Location = New System.Drawing.Point(0, 0)
        Me.DGVmasterPeg.Name = "DGVmasterPeg"
        Me.DGVmasterPeg.ReadOnly = True
        Me.DGVmasterPeg.RowTemplate.Height = 28
        Me.DGVmasterPeg.Size = New System.Drawing.Size(458, 463)
        Me.DGVmasterPeg.TabIndex = 0
        '
        'pLeft
        '
        Me.pLeft.Controls.Add(Me.DGVdbpns)
        Me.pLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pLeft.Location = New System.Drawing.Point(0, 0)
        Me.pLeft.Name = "pLeft"
        Me.pLeft.Size = New System.Drawing.Size(928, 463)
        Me.pLeft.TabIndex = 376
        '
        'DGVdbpns
        '
        Me.DGVdbpns.AllowUserToAddRows = False
        Me.DGVdbpns.AllowUserToDeleteRows = False
        Me.DGVdbpns.AllowUserToOrderColumns = True
        Me.DGVdbpns.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVdbpns.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVdbpns.Location = New System.Drawing.Point(0, 0)
        Me.DGVdbpns.Name = "DGVdbpns"
        Me.DGVdbpns.ReadOnly = True
        Me.DGVdbpns.RowTemplate.Height = 28
        Me.DGVdbpns.Size = New System.Drawing.Size(928, 463)
        Me.DGVdbpns.TabIndex = 1
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FloralWhite
        Me.Panel4.Controls.Add(Me.Button2)
        Me.Panel4.Controls.Add(Me.Button1)
        Me.Panel4.Controls.Add(Me.dt1)
        Me.Panel4.Controls.Add(Me.dt0)
        Me.Panel4.Controls.Add(Me.progPNS)
        Me.Panel4.Controls.Add(Me.lblRow)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.btn0U)
        Me.Panel4.Controls.Add(Me.txt01)
        Me.Panel4.Controls.Add(Me.btn0T)
        Me.Panel4.Controls.Add(Me.txt00)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(3, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1386, 112)
        Me.Panel4.TabIndex = 376
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(896, 27)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(111, 35)
        Me.Button2.TabIndex = 400
        Me.Button2.Text = "&Act Inaktive"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(739, 27)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(136, 35)
        Me.Button1.TabIndex = 399
        Me.Button1.Text = "&Show Inaktive"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'dt1
        '
        Me.dt1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt1.Location = New System.Drawing.Point(295, 33)
        Me.dt1.Name = "dt1"
        Me.dt1.Size = New System.Drawing.Size(117, 26)
        Me.dt1.TabIndex = 398
        '
        'dt0
        '
        Me.dt0.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt0.Location = New System.Drawing.Point(86, 33)
        Me.dt0.Name = "dt0"
        Me.dt0.Size = New System.Drawing.Size(117, 26)
        Me.dt0.TabIndex = 397
        '
        'progPNS
        '
        Me.progPNS.Location = New System.Drawing.Point(663, 70)
        Me.progPNS.Name = "progPNS"
        Me.progPNS.Size = New System.Drawing.Size(601, 23)
        Me.progPNS.TabIndex = 396
        Me.progPNS.Visible = False
        '
        'lblRow
        '
        Me.lblRow.AutoSize = True
        Me.lblRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRow.Location = New System.Drawing.Point(100, 75)
        Me.lblRow.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRow.Name = "lblRow"
        Me.lblRow.Size = New System.Drawing.Size(77, 22)
        Me.lblRow.TabIndex = 395
        Me.lblRow.Text = "Jumlah :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(36, 35)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 22)
        Me.Label6.TabIndex = 391
        Me.Label6.Text = "Dari"
        '
        'btn0U
        '
        Me.btn0U.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn0U.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn0U.Location = New System.Drawing.Point(581, 27)
        Me.btn0U.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btn0U.Name = "btn0U"
        Me.btn0U.Size = New System.Drawing.Size(112, 35)
        Me.btn0U.TabIndex = 377
        Me.btn0U.Text = "&Update"
        Me.btn0U.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn0U.UseVisualStyleBackColor = True
        '
        'txt01
        '
        Me.txt01.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txt01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt01.Location = New System.Drawing.Point(580, 69)
        Me.txt01.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt01.MaxLength = 600
        Me.txt01.Name = "txt01"
        Me.txt01.ReadOnly = True
        Me.txt01.Size = New System.Drawing.Size(58, 28)
        Me.txt01.TabIndex = 390
        '
        'btn0T
        '
        Me.btn0T.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn0T.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn0T.Location = New System.Drawing.Point(440, 27)
        Me.btn0T.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btn0T.Name = "btn0T"
        Me.btn0T.Size = New System.Drawing.Size(111, 35)
        Me.btn0T.TabIndex = 376
        Me.btn0T.Text = "&Tampilkan"
        Me.btn0T.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn0T.UseVisualStyleBackColor = True
        '
        'txt00
        '
        Me.txt00.Enabled = False
        Me.txt00.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt00.Location = New System.Drawing.Point(457, 69)
        Me.txt00.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt00.MaxLength = 2
        Me.txt00.Name = "txt00"
        Me.txt00.Size = New System.Drawing.Size(54, 28)
        Me.txt00.TabIndex = 384
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(219, 35)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 22)
        Me.Label2.TabIndex = 381
        Me.Label2.Text = "Sampai"
        '
        'TabPD
        '
        Me.TabPD.Controls.Add(Me.Panel3)
        Me.TabPD.Location = New System.Drawing.Point(4, 29)
        Me.TabPD.Name = "TabPD"
        Me.TabPD.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPD.Size = New System.Drawing.Size(1392, 581)
        Me.TabPD.TabIndex = 1
        Me.TabPD.Text = "Perangkat Daerah"
        Me.TabPD.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.p1Right)
        Me.Panel3.Controls.Add(Me.p1Left)
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1386, 575)
        Me.Panel3.TabIndex = 378
        '
        'p1Right
        '
        Me.p1Right.Controls.Add(Me.DGVdepart)
        Me.p1Right.Dock = System.Windows.Forms.DockStyle.Fill
        Me.p1Right.Location = New System.Drawing.Point(875, 113)
        Me.p1Right.Name = "p1Right"
        Me.p1Right.Size = New System.Drawing.Size(511, 462)
        Me.p1Right.TabIndex = 381
        '
        'DGVdepart
        '
        Me.DGVdepart.AllowUserToAddRows = False
        Me.DGVdepart.AllowUserToDeleteRows = False
        Me.DGVdepart.AllowUserToOrderColumns = True
        Me.DGVdepart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVdepart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVdepart.Location = New System.Drawing.Point(0, 0)
        Me.DGVdepart.Name = "DGVdepart"
        Me.DGVdepart.ReadOnly = True
        Me.DGVdepart.RowTemplate.Height = 28
        Me.DGVdepart.Size = New System.Drawing.Size(511, 462)
        Me.DGVdepart.TabIndex = 0
        '
        'p1Left
        '
        Me.p1Left.Controls.Add(Me.DGVopd)
        Me.p1Left.Dock = System.Windows.Forms.DockStyle.Left
        Me.p1Left.Location = New System.Drawing.Point(0, 113)
        Me.p1Left.Name = "p1Left"
        Me.p1Left.Size = New System.Drawing.Size(875, 462)
        Me.p1Left.TabIndex = 380
        '
        'DGVopd
        '
        Me.DGVopd.AllowUserToAddRows = False
        Me.DGVopd.AllowUserToDeleteRows = False
        Me.DGVopd.AllowUserToOrderColumns = True
        Me.DGVopd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVopd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVopd.Location = New System.Drawing.Point(0, 0)
        Me.DGVopd.Name = "DGVopd"
        Me.DGVopd.ReadOnly = True
        Me.DGVopd.RowTemplate.Height = 28
        Me.DGVopd.Size = New System.Drawing.Size(875, 462)
        Me.DGVopd.TabIndex = 1
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Honeydew
        Me.Panel6.Controls.Add(Me.btn1P)
        Me.Panel6.Controls.Add(Me.progOPD)
        Me.Panel6.Controls.Add(Me.btn1U)
        Me.Panel6.Controls.Add(Me.btn1T)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1386, 113)
        Me.Panel6.TabIndex = 378
        '
        'btn1P
        '
        Me.btn1P.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn1P.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn1P.Location = New System.Drawing.Point(626, 21)
        Me.btn1P.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btn1P.Name = "btn1P"
        Me.btn1P.Size = New System.Drawing.Size(216, 35)
        Me.btn1P.TabIndex = 381
        Me.btn1P.Text = "&Tampilkan Data Presensi"
        Me.btn1P.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn1P.UseVisualStyleBackColor = True
        '
        'progOPD
        '
        Me.progOPD.Location = New System.Drawing.Point(25, 64)
        Me.progOPD.Name = "progOPD"
        Me.progOPD.Size = New System.Drawing.Size(820, 29)
        Me.progOPD.TabIndex = 380
        Me.progOPD.Visible = False
        '
        'btn1U
        '
        Me.btn1U.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn1U.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn1U.Location = New System.Drawing.Point(166, 17)
        Me.btn1U.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btn1U.Name = "btn1U"
        Me.btn1U.Size = New System.Drawing.Size(112, 35)
        Me.btn1U.TabIndex = 379
        Me.btn1U.Text = "&Update"
        Me.btn1U.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn1U.UseVisualStyleBackColor = True
        '
        'btn1T
        '
        Me.btn1T.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn1T.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn1T.Location = New System.Drawing.Point(25, 17)
        Me.btn1T.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btn1T.Name = "btn1T"
        Me.btn1T.Size = New System.Drawing.Size(111, 35)
        Me.btn1T.TabIndex = 378
        Me.btn1T.Text = "&Tampilkan"
        Me.btn1T.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn1T.UseVisualStyleBackColor = True
        '
        'TabUnitPD
        '
        Me.TabUnitPD.Controls.Add(Me.Panel7)
        Me.TabUnitPD.Controls.Add(Me.Panel8)
        Me.TabUnitPD.Location = New System.Drawing.Point(4, 29)
        Me.TabUnitPD.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabUnitPD.Name = "TabUnitPD"
        Me.TabUnitPD.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabUnitPD.Size = New System.Drawing.Size(1392, 581)
        Me.TabUnitPD.TabIndex = 2
        Me.TabUnitPD.Text = "Unit Perangkat Daerah"
        Me.TabUnitPD.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Panel5)
        Me.Panel7.Controls.Add(Me.Panel1)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(4, 110)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1384, 466)
        Me.Panel7.TabIndex = 1
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.DGVdepartUnit)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(891, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(493, 466)
        Me.Panel5.TabIndex = 1
        '
        'DGVdepartUnit
        '
        Me.DGVdepartUnit.AllowUserToAddRows = False
        Me.DGVdepartUnit.AllowUserToDeleteRows = False
        Me.DGVdepartUnit.AllowUserToOrderColumns = True
        Me.DGVdepartUnit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVdepartUnit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVdepartUnit.Location = New System.Drawing.Point(0, 0)
        Me.DGVdepartUnit.Name = "DGVdepartUnit"
        Me.DGVdepartUnit.ReadOnly = True
        Me.DGVdepartUnit.RowTemplate.Height = 28
        Me.DGVdepartUnit.Size = New System.Drawing.Size(493, 466)
        Me.DGVdepartUnit.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.DGVupt)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(891, 466)
        Me.Panel1.TabIndex = 0
        '
        'DGVupt
        '
        Me.DGVupt.AllowUserToAddRows = False
        Me.DGVupt.AllowUserToDeleteRows = False
        Me.DGVupt.AllowUserToOrderColumns = True
        Me.DGVupt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVupt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVupt.Location = New System.Drawing.Point(0, 0)
        Me.DGVupt.Name = "DGVupt"
        Me.DGVupt.ReadOnly = True
        Me.DGVupt.RowTemplate.Height = 28
        Me.DGVupt.Size = New System.Drawing.Size(891, 466)
        Me.DGVupt.TabIndex = 1
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Azure
        Me.Panel8.Controls.Add(Me.btn2P)
        Me.Panel8.Controls.Add(Me.progUPT)
        Me.Panel8.Controls.Add(Me.btn2U)
        Me.Panel8.Controls.Add(Me.btn2T)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(4, 5)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1384, 105)
        Me.Panel8.TabIndex = 0
        '
        'btn2P
        '
        Me.btn2P.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn2P.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn2P.Location = New System.Drawing.Point(640, 20)
        Me.btn2P.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btn2P.Name = "btn2P"
        Me.btn2P.Size = New System.Drawing.Size(216, 35)
        Me.btn2P.TabIndex = 383
        Me.btn2P.Text = "&Tampilkan Data Presensi"
        Me.btn2P.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn2P.UseVisualStyleBackColor = True
        '
        'progUPT
        '
        Me.progUPT.Location = New System.Drawing.Point(36, 63)
        Me.progUPT.Name = "progUPT"
        Me.progUPT.Size = New System.Drawing.Size(820, 29)
        Me.progUPT.TabIndex = 382
        Me.progUPT.Visible = False
        '
        'btn2U
        '
        Me.btn2U.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn2U.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn2U.Location = New System.Drawing.Point(177, 16)
        Me.btn2U.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btn2U.Name = "btn2U"
        Me.btn2U.Size = New System.Drawing.Size(112, 35)
        Me.btn2U.TabIndex = 381
        Me.btn2U.Text = "&Update"
        Me.btn2U.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn2U.UseVisualStyleBackColor = True
        '
        'btn2T
        '
        Me.btn2T.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn2T.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn2T.Location = New System.Drawing.Point(36, 16)
        Me.btn2T.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btn2T.Name = "btn2T"
        Me.btn2T.Size = New System.Drawing.Size(111, 35)
        Me.btn2T.TabIndex = 380
        Me.btn2T.Text = "&Tampilkan"
        Me.btn2T.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn2T.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.grdHasil)
        Me.TabPage1.Controls.Add(Me.GrdStat)
        Me.TabPage1.Controls.Add(Me.Panel9)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1392, 581)
        Me.TabPage1.TabIndex = 3
        Me.TabPage1.Text = "StatusFinger"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'grdHasil
        '
        Me.grdHasil.AllowUserToAddRows = False
        Me.grdHasil.AllowUserToDeleteRows = False
        Me.grdHasil.AllowUserToOrderColumns = True
        Me.grdHasil.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdHasil.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdHasil.Location = New System.Drawing.Point(393, 108)
        Me.grdHasil.Name = "grdHasil"
        Me.grdHasil.ReadOnly = True
        Me.grdHasil.RowTemplate.Height = 28
        Me.grdHasil.Size = New System.Drawing.Size(996, 470)
        Me.grdHasil.TabIndex = 3
        '
        'GrdStat
        '
        Me.GrdStat.AllowUserToAddRows = False
        Me.GrdStat.AllowUserToDeleteRows = False
        Me.GrdStat.AllowUserToOrderColumns = True
        Me.GrdStat.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdStat.Dock = System.Windows.Forms.DockStyle.Left
        Me.GrdStat.Location = New System.Drawing.Point(3, 108)
        Me.GrdStat.Name = "GrdStat"
        Me.GrdStat.ReadOnly = True
        Me.GrdStat.RowTemplate.Height = 28
        Me.GrdStat.Size = New System.Drawing.Size(390, 470)
        Me.GrdStat.TabIndex = 2
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Azure
        Me.Panel9.Controls.Add(Me.Button3)
        Me.Panel9.Controls.Add(Me.progStat)
        Me.Panel9.Controls.Add(Me.Button4)
        Me.Panel9.Controls.Add(Me.Button5)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(3, 3)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1386, 105)
        Me.Panel9.TabIndex = 1
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(640, 20)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(216, 35)
        Me.Button3.TabIndex = 383
        Me.Button3.Text = "&Tampilkan Data Presensi"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.UseVisualStyleBackColor = True
        '
        'progStat
        '
        Me.progStat.Location = New System.Drawing.Point(36, 63)
        Me.progStat.Name = "progStat"
        Me.progStat.Size = New System.Drawing.Size(820, 29)
        Me.progStat.TabIndex = 382
        Me.progStat.Visible = False
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(177, 16)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(112, 35)
        Me.Button4.TabIndex = 381
        Me.Button4.Text = "&Update"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(36, 16)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(111, 35)
        Me.Button5.TabIndex = 380
        Me.Button5.Text = "&Tampilkan"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.UseVisualStyleBackColor = True
        '
        'frm42_Presensi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1400, 710)
        Me.Controls.Add(Me.MyTab)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm42_Presensi"
        Me.Text = "Sinkronisasi Data Presensi Elektronik"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pTop.ResumeLayout(False)
        Me.pTop.PerformLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MyTab.ResumeLayout(False)
        Me.TabPeg.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.pRight.ResumeLayout(False)
        CType(Me.DGVmasterPeg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pLeft.ResumeLayout(False)
        CType(Me.DGVdbpns, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TabPD.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.p1Right.ResumeLayout(False)
        CType(Me.DGVdepart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.p1Left.ResumeLayout(False)
        CType(Me.DGVopd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.TabUnitPD.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        CType(Me.DGVdepartUnit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.DGVupt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.grdHasil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrdStat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pTop As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents MyTab As System.Windows.Forms.TabControl
    Friend WithEvents TabPeg As System.Windows.Forms.TabPage
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents btn0U As System.Windows.Forms.Button
    Friend WithEvents txt01 As System.Windows.Forms.TextBox
    Friend WithEvents btn0T As System.Windows.Forms.Button
    Friend WithEvents txt00 As System.Windows.Forms.TextBox
    Friend WithEvents TabPD As System.Windows.Forms.TabPage
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents TabUnitPD As System.Windows.Forms.TabPage
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtPort As System.Windows.Forms.TextBox
    Friend WithEvents txtUser As System.Windows.Forms.TextBox
    Friend WithEvents btn0 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblCon As System.Windows.Forms.Label
    Friend WithEvents txtServer As System.Windows.Forms.TextBox
    Friend WithEvents txtPwd As System.Windows.Forms.TextBox
    Friend WithEvents txtDB As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pLeft As System.Windows.Forms.Panel
    Friend WithEvents pRight As System.Windows.Forms.Panel
    Friend WithEvents DGVdbpns As System.Windows.Forms.DataGridView
    Friend WithEvents DGVmasterPeg As System.Windows.Forms.DataGridView
    Friend WithEvents p1Right As System.Windows.Forms.Panel
    Friend WithEvents DGVopd As System.Windows.Forms.DataGridView
    Friend WithEvents p1Left As System.Windows.Forms.Panel
    Friend WithEvents DGVdepart As System.Windows.Forms.DataGridView
    Friend WithEvents btn1U As System.Windows.Forms.Button
    Friend WithEvents btn1T As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents DGVdepartUnit As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DGVupt As System.Windows.Forms.DataGridView
    Friend WithEvents lblRow As System.Windows.Forms.Label
    Friend WithEvents btn2U As System.Windows.Forms.Button
    Friend WithEvents btn2T As System.Windows.Forms.Button
    Friend WithEvents progPNS As System.Windows.Forms.ProgressBar
    Friend WithEvents progOPD As System.Windows.Forms.ProgressBar
    Friend WithEvents progUPT As System.Windows.Forms.ProgressBar
    Friend WithEvents btn1P As System.Windows.Forms.Button
    Friend WithEvents btn2P As System.Windows.Forms.Button
    Friend WithEvents dt1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dt0 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GrdStat As System.Windows.Forms.DataGridView
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents progStat As System.Windows.Forms.ProgressBar
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents grdHasil As System.Windows.Forms.DataGridView
End Class
