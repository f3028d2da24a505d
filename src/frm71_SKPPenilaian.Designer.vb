<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm71_SKPPenilaian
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm71_SKPPenilaian))
        Me.cmbPnl = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btTampil = New System.Windows.Forms.Button()
        Me.cb = New System.Windows.Forms.ComboBox()
        Me.grdUser = New System.Windows.Forms.DataGridView()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pTop = New System.Windows.Forms.Panel()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.btnHapus = New System.Windows.Forms.Button()
        Me.txtId = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PgrdUser = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cbStat = New System.Windows.Forms.ComboBox()
        Me.txtUnor = New System.Windows.Forms.TextBox()
        Me.btnS = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.dt1 = New System.Windows.Forms.DateTimePicker()
        Me.dt0 = New System.Windows.Forms.DateTimePicker()
        Me.btnUbah = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtVer = New System.Windows.Forms.TextBox()
        Me.prog = New System.Windows.Forms.ProgressBar()
        Me.btnExp = New System.Windows.Forms.Button()
        Me.lblJml = New System.Windows.Forms.Label()
        CType(Me.grdUser, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pTop.SuspendLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.PgrdUser.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmbPnl
        '
        Me.cmbPnl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbPnl.FormattingEnabled = True
        Me.cmbPnl.Items.AddRange(New Object() {"Prilaku Kerja", "Tugas Tambahan"})
        Me.cmbPnl.Location = New System.Drawing.Point(952, 25)
        Me.cmbPnl.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbPnl.Name = "cmbPnl"
        Me.cmbPnl.Size = New System.Drawing.Size(416, 28)
        Me.cmbPnl.TabIndex = 311
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(862, 29)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 20)
        Me.Label1.TabIndex = 312
        Me.Label1.Text = "Penilaian :"
        '
        'btTampil
        '
        Me.btTampil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btTampil.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btTampil.Location = New System.Drawing.Point(267, 22)
        Me.btTampil.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btTampil.Name = "btTampil"
        Me.btTampil.Size = New System.Drawing.Size(139, 35)
        Me.btTampil.TabIndex = 309
        Me.btTampil.Text = "&Tampilkan"
        Me.btTampil.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btTampil.UseVisualStyleBackColor = True
        '
        'cb
        '
        Me.cb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cb.FormattingEnabled = True
        Me.cb.Items.AddRange(New Object() {"2014", "2015", "2016", "2017", "2018", "2019", "2020"})
        Me.cb.Location = New System.Drawing.Point(131, 25)
        Me.cb.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cb.Name = "cb"
        Me.cb.Size = New System.Drawing.Size(112, 28)
        Me.cb.TabIndex = 306
        '
        'grdUser
        '
        Me.grdUser.AllowUserToAddRows = False
        Me.grdUser.AllowUserToDeleteRows = False
        Me.grdUser.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdUser.EnableHeadersVisualStyles = False
        Me.grdUser.Location = New System.Drawing.Point(33, 30)
        Me.grdUser.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grdUser.Name = "grdUser"
        Me.grdUser.ReadOnly = True
        Me.grdUser.Size = New System.Drawing.Size(1220, 367)
        Me.grdUser.TabIndex = 307
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(53, 29)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 20)
        Me.Label2.TabIndex = 308
        Me.Label2.Text = "Tahun : "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Controls.Add(Me.Label21)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(1546, 102)
        Me.pTop.TabIndex = 327
        '
        'PicX
        '
        Me.PicX.Image = Global.SIPINTER.My.Resources.Resources.LeftArrowWhite
        Me.PicX.Location = New System.Drawing.Point(9, 8)
        Me.PicX.Name = "PicX"
        Me.PicX.Size = New System.Drawing.Size(86, 85)
        Me.PicX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicX.TabIndex = 310
        Me.PicX.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 24.0!)
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(116, 17)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(378, 65)
        Me.Label21.TabIndex = 309
        Me.Label21.Text = "PENILAIAN STAF"
        '
        'btnHapus
        '
        Me.btnHapus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHapus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHapus.Location = New System.Drawing.Point(758, 70)
        Me.btnHapus.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnHapus.Name = "btnHapus"
        Me.btnHapus.Size = New System.Drawing.Size(112, 35)
        Me.btnHapus.TabIndex = 328
        Me.btnHapus.Text = "&Hapus"
        Me.btnHapus.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnHapus.UseVisualStyleBackColor = True
        '
        'txtId
        '
        Me.txtId.Location = New System.Drawing.Point(764, 74)
        Me.txtId.Name = "txtId"
        Me.txtId.Size = New System.Drawing.Size(66, 26)
        Me.txtId.TabIndex = 329
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(60, 119)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 20)
        Me.Label3.TabIndex = 312
        Me.Label3.Text = "Nama :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(131, 116)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(438, 26)
        Me.TextBox1.TabIndex = 329
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PgrdUser)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 102)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1546, 689)
        Me.Panel1.TabIndex = 330
        '
        'PgrdUser
        '
        Me.PgrdUser.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.PgrdUser.Controls.Add(Me.grdUser)
        Me.PgrdUser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PgrdUser.Location = New System.Drawing.Point(0, 162)
        Me.PgrdUser.Name = "PgrdUser"
        Me.PgrdUser.Size = New System.Drawing.Size(1546, 527)
        Me.PgrdUser.TabIndex = 331
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.cbStat)
        Me.Panel2.Controls.Add(Me.txtUnor)
        Me.Panel2.Controls.Add(Me.btnS)
        Me.Panel2.Controls.Add(Me.dt1)
        Me.Panel2.Controls.Add(Me.dt0)
        Me.Panel2.Controls.Add(Me.btnUbah)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.txtVer)
        Me.Panel2.Controls.Add(Me.prog)
        Me.Panel2.Controls.Add(Me.btnExp)
        Me.Panel2.Controls.Add(Me.cmbPnl)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.btnHapus)
        Me.Panel2.Controls.Add(Me.lblJml)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.btTampil)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.txtId)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(Me.cb)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1546, 162)
        Me.Panel2.TabIndex = 330
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(55, 77)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 20)
        Me.Label4.TabIndex = 451
        Me.Label4.Text = "Status :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbStat
        '
        Me.cbStat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbStat.FormattingEnabled = True
        Me.cbStat.Items.AddRange(New Object() {"Semua", "Terverifikasi", "Belum Verifikasi"})
        Me.cbStat.Location = New System.Drawing.Point(131, 73)
        Me.cbStat.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbStat.Name = "cbStat"
        Me.cbStat.Size = New System.Drawing.Size(245, 28)
        Me.cbStat.TabIndex = 450
        '
        'txtUnor
        '
        Me.txtUnor.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.txtUnor.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUnor.ForeColor = System.Drawing.Color.White
        Me.txtUnor.Location = New System.Drawing.Point(578, 25)
        Me.txtUnor.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtUnor.MaxLength = 3
        Me.txtUnor.Name = "txtUnor"
        Me.txtUnor.Size = New System.Drawing.Size(83, 31)
        Me.txtUnor.TabIndex = 449
        '
        'btnS
        '
        Me.btnS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS.ForeColor = System.Drawing.Color.Black
        Me.btnS.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnS.ImageIndex = 5
        Me.btnS.ImageList = Me.ImageList1
        Me.btnS.Location = New System.Drawing.Point(422, 23)
        Me.btnS.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnS.Name = "btnS"
        Me.btnS.Size = New System.Drawing.Size(148, 35)
        Me.btnS.TabIndex = 443
        Me.btnS.Text = "Pilih Unit Kerja"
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
        'dt1
        '
        Me.dt1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt1.Location = New System.Drawing.Point(1329, 63)
        Me.dt1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dt1.Name = "dt1"
        Me.dt1.Size = New System.Drawing.Size(145, 26)
        Me.dt1.TabIndex = 335
        '
        'dt0
        '
        Me.dt0.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt0.Location = New System.Drawing.Point(1173, 63)
        Me.dt0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dt0.Name = "dt0"
        Me.dt0.Size = New System.Drawing.Size(145, 26)
        Me.dt0.TabIndex = 335
        '
        'btnUbah
        '
        Me.btnUbah.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUbah.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUbah.Location = New System.Drawing.Point(1297, 110)
        Me.btnUbah.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUbah.Name = "btnUbah"
        Me.btnUbah.Size = New System.Drawing.Size(123, 35)
        Me.btnUbah.TabIndex = 334
        Me.btnUbah.Text = "&Ubah Tahun"
        Me.btnUbah.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUbah.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(1173, 111)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 35)
        Me.Button1.TabIndex = 332
        Me.Button1.Text = "&Verifikasi"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtVer
        '
        Me.txtVer.Location = New System.Drawing.Point(1185, 116)
        Me.txtVer.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtVer.Name = "txtVer"
        Me.txtVer.Size = New System.Drawing.Size(18, 26)
        Me.txtVer.TabIndex = 333
        '
        'prog
        '
        Me.prog.Location = New System.Drawing.Point(604, 112)
        Me.prog.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.prog.Name = "prog"
        Me.prog.Size = New System.Drawing.Size(544, 35)
        Me.prog.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.prog.TabIndex = 331
        Me.prog.Visible = False
        '
        'btnExp
        '
        Me.btnExp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnExp.Location = New System.Drawing.Point(604, 70)
        Me.btnExp.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnExp.Name = "btnExp"
        Me.btnExp.Size = New System.Drawing.Size(112, 35)
        Me.btnExp.TabIndex = 330
        Me.btnExp.Text = "&Eksport"
        Me.btnExp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnExp.UseVisualStyleBackColor = True
        '
        'lblJml
        '
        Me.lblJml.AutoSize = True
        Me.lblJml.Location = New System.Drawing.Point(948, 77)
        Me.lblJml.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblJml.Name = "lblJml"
        Me.lblJml.Size = New System.Drawing.Size(132, 20)
        Me.lblJml.TabIndex = 312
        Me.lblJml.Text = "Jumlah Pegawai: "
        '
        'frm71_SKPPenilaian
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(1546, 791)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm71_SKPPenilaian"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.grdUser, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pTop.ResumeLayout(False)
        Me.pTop.PerformLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.PgrdUser.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmbPnl As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btTampil As System.Windows.Forms.Button
    Friend WithEvents cb As System.Windows.Forms.ComboBox
    Friend WithEvents grdUser As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pTop As System.Windows.Forms.Panel
    Friend WithEvents btnHapus As System.Windows.Forms.Button
    Friend WithEvents txtId As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PgrdUser As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblJml As System.Windows.Forms.Label
    Friend WithEvents btnExp As System.Windows.Forms.Button
    Friend WithEvents prog As System.Windows.Forms.ProgressBar
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtVer As System.Windows.Forms.TextBox
    Friend WithEvents dt1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dt0 As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnUbah As System.Windows.Forms.Button
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents btnS As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents txtUnor As System.Windows.Forms.TextBox
    Friend WithEvents cbStat As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
