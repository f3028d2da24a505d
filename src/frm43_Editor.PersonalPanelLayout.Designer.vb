Partial Class frm43_Editor
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.btRwKerja1.ImageIndex = 1
        Me.btRwKerja1.ImageList = Me.ImageList1
        Me.btRwKerja1.Location = New System.Drawing.Point(270, 161)
        Me.btRwKerja1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btRwKerja1.Name = "btRwKerja1"
        Me.btRwKerja1.Size = New System.Drawing.Size(112, 37)
        Me.btRwKerja1.TabIndex = 112
        Me.btRwKerja1.Text = "Ubah"
        Me.btRwKerja1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btRwKerja1.UseVisualStyleBackColor = True
        '
        'tRwKerja2
        '
        Me.tRwKerja2.BackColor = System.Drawing.Color.GhostWhite
        Me.tRwKerja2.Enabled = False
        Me.tRwKerja2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tRwKerja2.Location = New System.Drawing.Point(289, 45)
        Me.tRwKerja2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tRwKerja2.MaxLength = 5
        Me.tRwKerja2.Name = "tRwKerja2"
        Me.tRwKerja2.Size = New System.Drawing.Size(980, 26)
        Me.tRwKerja2.TabIndex = 112
        '
        'btSRwKerja
        '
        Me.btSRwKerja.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btSRwKerja.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSRwKerja.ForeColor = System.Drawing.Color.Black
        Me.btSRwKerja.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btSRwKerja.ImageIndex = 5
        Me.btSRwKerja.ImageList = Me.ImageList1
        Me.btSRwKerja.Location = New System.Drawing.Point(146, 43)
        Me.btSRwKerja.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btSRwKerja.Name = "btSRwKerja"
        Me.btSRwKerja.Size = New System.Drawing.Size(35, 32)
        Me.btSRwKerja.TabIndex = 390
        Me.btSRwKerja.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btSRwKerja.UseVisualStyleBackColor = True
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.BackColor = System.Drawing.Color.Transparent
        Me.Label184.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.ForeColor = System.Drawing.Color.Black
        Me.Label184.Location = New System.Drawing.Point(26, 12)
        Me.Label184.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(108, 20)
        Me.Label184.TabIndex = 386
        Me.Label184.Text = "Jenis Jabatan"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.BackColor = System.Drawing.Color.Transparent
        Me.Label185.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.ForeColor = System.Drawing.Color.Black
        Me.Label185.Location = New System.Drawing.Point(17, 48)
        Me.Label185.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(117, 20)
        Me.Label185.TabIndex = 387
        Me.Label185.Text = "Unit Organisasi"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.PicL1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1335, 35)
        Me.Panel3.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(50, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(210, 28)
        Me.Label5.TabIndex = 308
        Me.Label5.Text = "Informasi Riwayat ASN"
        '
        'PicL1
        '
        Me.PicL1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PicL1.Image = My.Resources.Resources.BlackRightArrowTua
        Me.PicL1.Location = New System.Drawing.Point(0, 0)
        Me.PicL1.Name = "PicL1"
        Me.PicL1.Size = New System.Drawing.Size(35, 35)
        Me.PicL1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicL1.TabIndex = 1
        Me.PicL1.TabStop = False
        '
        'p0Personal
        '
        Me.p0Personal.Controls.Add(Me.pP1)
        Me.p0Personal.Controls.Add(Me.Panel5)
        Me.p0Personal.Dock = System.Windows.Forms.DockStyle.Top
        Me.p0Personal.Location = New System.Drawing.Point(0, 0)
        Me.p0Personal.Name = "p0Personal"
        Me.p0Personal.Size = New System.Drawing.Size(1335, 730)
        Me.p0Personal.TabIndex = 230
        '
        'pP1
        '
        Me.pP1.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.pP1.Controls.Add(Me.lblAktif)
        Me.pP1.Controls.Add(Me.pic)
        Me.pP1.Controls.Add(Me.btnSpeg3)
        Me.pP1.Controls.Add(Me.Label130)
        Me.pP1.Controls.Add(Me.tx50)
        Me.pP1.Controls.Add(Me.btnSpeg0)
        Me.pP1.Controls.Add(Me.tx30)
        Me.pP1.Controls.Add(Me.txkdjab)
        Me.pP1.Controls.Add(Me.tx24)
        Me.pP1.Controls.Add(Me.tx23)
        Me.pP1.Controls.Add(Me.tx11)
        Me.pP1.Controls.Add(Me.tx09)
        Me.pP1.Controls.Add(Me.tx19)
        Me.pP1.Controls.Add(Me.tx08)
        Me.pP1.Controls.Add(Me.tx06)
        Me.pP1.Controls.Add(Me.tx05)
        Me.pP1.Controls.Add(Me.btnSpeg1)
        Me.pP1.Controls.Add(Me.tx17)
        Me.pP1.Controls.Add(Me.tx15)
        Me.pP1.Controls.Add(Me.dt07)
        Me.pP1.Controls.Add(Me.tx48)
        Me.pP1.Controls.Add(Me.Label48)
        Me.pP1.Controls.Add(Me.Label51)
        Me.pP1.Controls.Add(Me.tx49)
        Me.pP1.Controls.Add(Me.tx46)
        Me.pP1.Controls.Add(Me.tx38)
        Me.pP1.Controls.Add(Me.Label17)
        Me.pP1.Controls.Add(Me.dt06)
        Me.pP1.Controls.Add(Me.tx45)
        Me.pP1.Controls.Add(Me.tx39)
        Me.pP1.Controls.Add(Me.Label52)
        Me.pP1.Controls.Add(Me.btnSpeg4)
        Me.pP1.Controls.Add(Me.tx43)
        Me.pP1.Controls.Add(Me.Label49)
        Me.pP1.Controls.Add(Me.Label30)
        Me.pP1.Controls.Add(Me.TextBox6)
        Me.pP1.Controls.Add(Me.btnSpeg6)
        Me.pP1.Controls.Add(Me.Label37)
        Me.pP1.Controls.Add(Me.tx47)
        Me.pP1.Controls.Add(Me.tx44)
        Me.pP1.Controls.Add(Me.Label32)
        Me.pP1.Controls.Add(Me.Label21)
        Me.pP1.Controls.Add(Me.tx32)
        Me.pP1.Controls.Add(Me.Label35)
        Me.pP1.Controls.Add(Me.tx41)
        Me.pP1.Controls.Add(Me.tx33)
        Me.pP1.Controls.Add(Me.Label31)
        Me.pP1.Controls.Add(Me.tx28)
        Me.pP1.Controls.Add(Me.Label6)
        Me.pP1.Controls.Add(Me.tx27)
        Me.pP1.Controls.Add(Me.tx42)
        Me.pP1.Controls.Add(Me.Label29)
        Me.pP1.Controls.Add(Me.btnSpeg5)
        Me.pP1.Controls.Add(Me.tx40)
        Me.pP1.Controls.Add(Me.Label14)
        Me.pP1.Controls.Add(Me.Label26)
        Me.pP1.Controls.Add(Me.tx37)
        Me.pP1.Controls.Add(Me.tx13)
        Me.pP1.Controls.Add(Me.tx36)
        Me.pP1.Controls.Add(Me.tx12)
        Me.pP1.Controls.Add(Me.tx16)
        Me.pP1.Controls.Add(Me.tx10)
        Me.pP1.Controls.Add(Me.Label25)
        Me.pP1.Controls.Add(Me.Label36)
        Me.pP1.Controls.Add(Me.tx34)
        Me.pP1.Controls.Add(Me.Label10)
        Me.pP1.Controls.Add(Me.btnSpeg2)
        Me.pP1.Controls.Add(Me.pKontrol)
        Me.pP1.Controls.Add(Me.Label47)
        Me.pP1.Controls.Add(Me.Label38)
        Me.pP1.Controls.Add(Me.Label45)
        Me.pP1.Controls.Add(Me.cb0)
        Me.pP1.Controls.Add(Me.dt05)
        Me.pP1.Controls.Add(Me.cb2)
        Me.pP1.Controls.Add(Me.Label46)
        Me.pP1.Controls.Add(Me.tx21)
        Me.pP1.Controls.Add(Me.dt04)
        Me.pP1.Controls.Add(Me.Label33)
        Me.pP1.Controls.Add(Me.Label28)
        Me.pP1.Controls.Add(Me.Label16)
        Me.pP1.Controls.Add(Me.cb9)
        Me.pP1.Controls.Add(Me.Label27)
        Me.pP1.Controls.Add(Me.tx18)
        Me.pP1.Controls.Add(Me.Label44)
        Me.pP1.Controls.Add(Me.Label43)
        Me.pP1.Controls.Add(Me.tx31)
        Me.pP1.Controls.Add(Me.Label15)
        Me.pP1.Controls.Add(Me.Label23)
        Me.pP1.Controls.Add(Me.tx22)
        Me.pP1.Controls.Add(Me.tx35)
        Me.pP1.Controls.Add(Me.cb8)
        Me.pP1.Controls.Add(Me.Label22)
        Me.pP1.Controls.Add(Me.Label20)
        Me.pP1.Controls.Add(Me.tx29)
        Me.pP1.Controls.Add(Me.cb4)
        Me.pP1.Controls.Add(Me.dt00)
        Me.pP1.Controls.Add(Me.Label8)
        Me.pP1.Controls.Add(Me.cb3)
        Me.pP1.Controls.Add(Me.tx26)
        Me.pP1.Controls.Add(Me.TextBox26)
        Me.pP1.Controls.Add(Me.tx25)
        Me.pP1.Controls.Add(Me.Label13)
        Me.pP1.Controls.Add(Me.Label19)
        Me.pP1.Controls.Add(Me.cb5)
        Me.pP1.Controls.Add(Me.cb7)
        Me.pP1.Controls.Add(Me.tx20)
        Me.pP1.Controls.Add(Me.Label41)
        Me.pP1.Controls.Add(Me.Label12)
        Me.pP1.Controls.Add(Me.cb1)
        Me.pP1.Controls.Add(Me.Label11)
        Me.pP1.Controls.Add(Me.dt03)
        Me.pP1.Controls.Add(Me.Label40)
        Me.pP1.Controls.Add(Me.Label18)
        Me.pP1.Controls.Add(Me.dt02)
        Me.pP1.Controls.Add(Me.dt01)
        Me.pP1.Controls.Add(Me.Label24)
        Me.pP1.Controls.Add(Me.cb6)
        Me.pP1.Controls.Add(Me.Label34)
        Me.pP1.Controls.Add(Me.tx14)
        Me.pP1.Controls.Add(Me.tx07)
        Me.pP1.Controls.Add(Me.Label39)
        Me.pP1.Controls.Add(Me.Label42)
        Me.pP1.Controls.Add(Me.tx03)
        Me.pP1.Controls.Add(Me.tx04)
        Me.pP1.Controls.Add(Me.tx02)
        Me.pP1.Controls.Add(Me.Label53)
        Me.pP1.Controls.Add(Me.Label54)
        Me.pP1.Controls.Add(Me.Label55)
        Me.pP1.Controls.Add(Me.tx01)
        Me.pP1.Controls.Add(Me.Label56)
        Me.pP1.Controls.Add(Me.tx00)
        Me.pP1.Controls.Add(Me.Label57)
        Me.pP1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pP1.ForeColor = System.Drawing.Color.White
        Me.pP1.Location = New System.Drawing.Point(0, 35)
        Me.pP1.Name = "pP1"
        Me.pP1.Size = New System.Drawing.Size(1335, 695)
        Me.pP1.TabIndex = 331
        '
        'lblAktif
        '
        Me.lblAktif.AutoSize = True
        Me.lblAktif.BackColor = System.Drawing.Color.Transparent
        Me.lblAktif.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.lblAktif.ForeColor = System.Drawing.Color.Red
        Me.lblAktif.Location = New System.Drawing.Point(994, 247)
        Me.lblAktif.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAktif.Name = "lblAktif"
        Me.lblAktif.Size = New System.Drawing.Size(183, 32)
        Me.lblAktif.TabIndex = 393
        Me.lblAktif.Text = "TIDAK AKTIF"
        Me.lblAktif.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblAktif.Visible = False
        '
        'pic
        '
        Me.pic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic.Location = New System.Drawing.Point(996, 59)
        Me.pic.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pic.Name = "pic"
        Me.pic.Size = New System.Drawing.Size(180, 235)
        Me.pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic.TabIndex = 228
        Me.pic.TabStop = False
        '
        'btnSpeg3
        '
        Me.btnSpeg3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSpeg3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSpeg3.ForeColor = System.Drawing.Color.Black
        Me.btnSpeg3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSpeg3.ImageIndex = 5
        Me.btnSpeg3.ImageList = Me.ImageList1
        Me.btnSpeg3.Location = New System.Drawing.Point(888, 341)
        Me.btnSpeg3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnSpeg3.Name = "btnSpeg3"
        Me.btnSpeg3.Size = New System.Drawing.Size(35, 32)
        Me.btnSpeg3.TabIndex = 388
        Me.btnSpeg3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSpeg3.UseVisualStyleBackColor = True
        Me.btnSpeg3.Visible = False
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.BackColor = System.Drawing.Color.Transparent
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.Black
        Me.Label130.Location = New System.Drawing.Point(1127, 617)
        Me.Label130.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(34, 20)
        Me.Label130.TabIndex = 392
        Me.Label130.Text = "File"
        '
        'tx50
        '
        Me.tx50.BackColor = System.Drawing.Color.GhostWhite
        Me.tx50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx50.Location = New System.Drawing.Point(1176, 614)
        Me.tx50.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx50.MaxLength = 6
        Me.tx50.Name = "tx50"
        Me.tx50.Size = New System.Drawing.Size(91, 26)
        Me.tx50.TabIndex = 266
        '
        'btnSpeg0
        '
        Me.btnSpeg0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSpeg0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSpeg0.ForeColor = System.Drawing.Color.Black
        Me.btnSpeg0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSpeg0.ImageIndex = 5
        Me.btnSpeg0.ImageList = Me.ImageList1
        Me.btnSpeg0.Location = New System.Drawing.Point(148, 125)
        Me.btnSpeg0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnSpeg0.Name = "btnSpeg0"
        Me.btnSpeg0.Size = New System.Drawing.Size(35, 32)
        Me.btnSpeg0.TabIndex = 223
        Me.btnSpeg0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSpeg0.UseVisualStyleBackColor = True
        '
        'tx30
        '
        Me.tx30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx30.Location = New System.Drawing.Point(786, 460)
        Me.tx30.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx30.MaxLength = 2
        Me.tx30.Name = "tx30"
        Me.tx30.Size = New System.Drawing.Size(26, 26)
        Me.tx30.TabIndex = 249
        '
        'txkdjab
        '
        Me.txkdjab.BackColor = System.Drawing.Color.GhostWhite
        Me.txkdjab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txkdjab.Location = New System.Drawing.Point(1080, 257)
        Me.txkdjab.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txkdjab.MaxLength = 1
        Me.txkdjab.Name = "txkdjab"
        Me.txkdjab.ReadOnly = True
        Me.txkdjab.Size = New System.Drawing.Size(10, 26)
        Me.txkdjab.TabIndex = 391
        '
        'tx24
        '
        Me.tx24.BackColor = System.Drawing.Color.GhostWhite
        Me.tx24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx24.Location = New System.Drawing.Point(146, 377)
        Me.tx24.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx24.MaxLength = 1
        Me.tx24.Name = "tx24"
        Me.tx24.ReadOnly = True
        Me.tx24.Size = New System.Drawing.Size(29, 26)
        Me.tx24.TabIndex = 240
        '
        'tx23
        '
        Me.tx23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx23.Location = New System.Drawing.Point(905, 345)
        Me.tx23.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx23.MaxLength = 3
        Me.tx23.Name = "tx23"
        Me.tx23.Size = New System.Drawing.Size(10, 26)
        Me.tx23.TabIndex = 389
        Me.tx23.Visible = False
        '
        'tx11
        '
        Me.tx11.BackColor = System.Drawing.Color.GhostWhite
        Me.tx11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx11.Location = New System.Drawing.Point(648, 170)
        Me.tx11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx11.MaxLength = 2
        Me.tx11.Name = "tx11"
        Me.tx11.ReadOnly = True
        Me.tx11.Size = New System.Drawing.Size(33, 26)
        Me.tx11.TabIndex = 229
        '
        'tx09
        '
        Me.tx09.BackColor = System.Drawing.Color.GhostWhite
        Me.tx09.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx09.Location = New System.Drawing.Point(789, 128)
        Me.tx09.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx09.MaxLength = 2
        Me.tx09.Name = "tx09"
        Me.tx09.ReadOnly = True
        Me.tx09.Size = New System.Drawing.Size(33, 26)
        Me.tx09.TabIndex = 226
        '
        'tx19
        '
        Me.tx19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx19.Location = New System.Drawing.Point(190, 309)
        Me.tx19.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx19.MaxLength = 3
        Me.tx19.Name = "tx19"
        Me.tx19.Size = New System.Drawing.Size(94, 26)
        Me.tx19.TabIndex = 239
        '
        'tx08
        '
        Me.tx08.BackColor = System.Drawing.Color.GhostWhite
        Me.tx08.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx08.Location = New System.Drawing.Point(609, 128)
        Me.tx08.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx08.MaxLength = 2
        Me.tx08.Name = "tx08"
        Me.tx08.ReadOnly = True
        Me.tx08.Size = New System.Drawing.Size(24, 26)
        Me.tx08.TabIndex = 225
        '
        'tx06
        '
        Me.tx06.BackColor = System.Drawing.Color.GhostWhite
        Me.tx06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx06.Location = New System.Drawing.Point(164, 128)
        Me.tx06.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx06.MaxLength = 4
        Me.tx06.Name = "tx06"
        Me.tx06.ReadOnly = True
        Me.tx06.Size = New System.Drawing.Size(11, 26)
        Me.tx06.TabIndex = 383
        '
        'tx05
        '
        Me.tx05.BackColor = System.Drawing.Color.GhostWhite
        Me.tx05.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tx05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx05.Location = New System.Drawing.Point(954, 90)
        Me.tx05.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx05.MaxLength = 1
        Me.tx05.Name = "tx05"
        Me.tx05.ReadOnly = True
        Me.tx05.Size = New System.Drawing.Size(30, 26)
        Me.tx05.TabIndex = 222
        '
        'btnSpeg1
        '
        Me.btnSpeg1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSpeg1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSpeg1.ForeColor = System.Drawing.Color.Black
        Me.btnSpeg1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSpeg1.ImageIndex = 5
        Me.btnSpeg1.ImageList = Me.ImageList1
        Me.btnSpeg1.Location = New System.Drawing.Point(148, 271)
        Me.btnSpeg1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnSpeg1.Name = "btnSpeg1"
        Me.btnSpeg1.Size = New System.Drawing.Size(35, 32)
        Me.btnSpeg1.TabIndex = 381
        Me.btnSpeg1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSpeg1.UseVisualStyleBackColor = True
        '
        'tx17
        '
        Me.tx17.Enabled = False
        Me.tx17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx17.Location = New System.Drawing.Point(274, 274)
        Me.tx17.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx17.MaxLength = 100
        Me.tx17.Name = "tx17"
        Me.tx17.Size = New System.Drawing.Size(628, 26)
        Me.tx17.TabIndex = 380
        '
        'tx15
        '
        Me.tx15.BackColor = System.Drawing.Color.GhostWhite
        Me.tx15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx15.Location = New System.Drawing.Point(146, 239)
        Me.tx15.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx15.Name = "tx15"
        Me.tx15.ReadOnly = True
        Me.tx15.Size = New System.Drawing.Size(278, 26)
        Me.tx15.TabIndex = 235
        '
        'dt07
        '
        Me.dt07.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dt07.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dt07.Enabled = False
        Me.dt07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dt07.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt07.Location = New System.Drawing.Point(1062, 649)
        Me.dt07.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dt07.Name = "dt07"
        Me.dt07.Size = New System.Drawing.Size(114, 26)
        Me.dt07.TabIndex = 372
        '
        'tx48
        '
        Me.tx48.BackColor = System.Drawing.Color.GhostWhite
        Me.tx48.Enabled = False
        Me.tx48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx48.Location = New System.Drawing.Point(264, 649)
        Me.tx48.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx48.MaxLength = 5
        Me.tx48.Name = "tx48"
        Me.tx48.Size = New System.Drawing.Size(256, 26)
        Me.tx48.TabIndex = 339
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(542, 652)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(133, 20)
        Me.Label48.TabIndex = 336
        Me.Label48.Text = "Tugas Tambahan"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(74, 242)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(66, 20)
        Me.Label51.TabIndex = 378
        Me.Label51.Text = "SK PNS"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tx49
        '
        Me.tx49.BackColor = System.Drawing.Color.GhostWhite
        Me.tx49.Enabled = False
        Me.tx49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx49.Location = New System.Drawing.Point(687, 649)
        Me.tx49.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx49.MaxLength = 5
        Me.tx49.Name = "tx49"
        Me.tx49.ReadOnly = True
        Me.tx49.Size = New System.Drawing.Size(361, 26)
        Me.tx49.TabIndex = 339
        '
        'tx46
        '
        Me.tx46.BackColor = System.Drawing.SystemColors.Window
        Me.tx46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx46.Location = New System.Drawing.Point(845, 614)
        Me.tx46.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx46.MaxLength = 50
        Me.tx46.Name = "tx46"
        Me.tx46.Size = New System.Drawing.Size(203, 26)
        Me.tx46.TabIndex = 265
        '
        'tx38
        '
        Me.tx38.BackColor = System.Drawing.Color.GhostWhite
        Me.tx38.Enabled = False
        Me.tx38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx38.Location = New System.Drawing.Point(896, 529)
        Me.tx38.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx38.MaxLength = 6
        Me.tx38.Name = "tx38"
        Me.tx38.ReadOnly = True
        Me.tx38.Size = New System.Drawing.Size(181, 26)
        Me.tx38.TabIndex = 375
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(790, 617)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 20)
        Me.Label17.TabIndex = 371
        Me.Label17.Text = "NRG"
        '
        'dt06
        '
        Me.dt06.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dt06.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dt06.Enabled = False
        Me.dt06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dt06.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt06.Location = New System.Drawing.Point(341, 614)
        Me.dt06.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dt06.Name = "dt06"
        Me.dt06.Size = New System.Drawing.Size(113, 26)
        Me.dt06.TabIndex = 263
        Me.dt06.Visible = False
        '
        'tx45
        '
        Me.tx45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx45.Location = New System.Drawing.Point(566, 614)
        Me.tx45.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx45.MaxLength = 50
        Me.tx45.Name = "tx45"
        Me.tx45.Size = New System.Drawing.Size(210, 26)
        Me.tx45.TabIndex = 264
        '
        'tx39
        '
        Me.tx39.BackColor = System.Drawing.Color.GhostWhite
        Me.tx39.Enabled = False
        Me.tx39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx39.Location = New System.Drawing.Point(1084, 529)
        Me.tx39.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx39.MaxLength = 6
        Me.tx39.Name = "tx39"
        Me.tx39.ReadOnly = True
        Me.tx39.Size = New System.Drawing.Size(183, 26)
        Me.tx39.TabIndex = 374
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(493, 617)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(61, 20)
        Me.Label52.TabIndex = 355
        Me.Label52.Text = "NUPTK"
        '
        'btnSpeg4
        '
        Me.btnSpeg4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSpeg4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSpeg4.ForeColor = System.Drawing.Color.Black
        Me.btnSpeg4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSpeg4.ImageIndex = 5
        Me.btnSpeg4.ImageList = Me.ImageList1
        Me.btnSpeg4.Location = New System.Drawing.Point(607, 374)
        Me.btnSpeg4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnSpeg4.Name = "btnSpeg4"
        Me.btnSpeg4.Size = New System.Drawing.Size(35, 32)
        Me.btnSpeg4.TabIndex = 242
        Me.btnSpeg4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSpeg4.UseVisualStyleBackColor = True
        '
        'tx43
        '
        Me.tx43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx43.Location = New System.Drawing.Point(1069, 579)
        Me.tx43.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx43.MaxLength = 50
        Me.tx43.Name = "tx43"
        Me.tx43.Size = New System.Drawing.Size(198, 26)
        Me.tx43.TabIndex = 261
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(884, 414)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(85, 20)
        Me.Label49.TabIndex = 372
        Me.Label49.Text = "Gaji Pokok"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(999, 582)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(62, 20)
        Me.Label30.TabIndex = 352
        Me.Label30.Text = "Taspen"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.GhostWhite
        Me.TextBox6.Enabled = False
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(979, 411)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(201, 26)
        Me.TextBox6.TabIndex = 371
        '
        'btnSpeg6
        '
        Me.btnSpeg6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSpeg6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSpeg6.ForeColor = System.Drawing.Color.Black
        Me.btnSpeg6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSpeg6.ImageIndex = 5
        Me.btnSpeg6.ImageList = Me.ImageList1
        Me.btnSpeg6.Location = New System.Drawing.Point(149, 648)
        Me.btnSpeg6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnSpeg6.Name = "btnSpeg6"
        Me.btnSpeg6.Size = New System.Drawing.Size(33, 29)
        Me.btnSpeg6.TabIndex = 266
        Me.btnSpeg6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSpeg6.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(542, 414)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(32, 20)
        Me.Label37.TabIndex = 370
        Me.Label37.Text = "MK"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tx47
        '
        Me.tx47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx47.Location = New System.Drawing.Point(192, 649)
        Me.tx47.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx47.MaxLength = 6
        Me.tx47.Name = "tx47"
        Me.tx47.Size = New System.Drawing.Size(61, 26)
        Me.tx47.TabIndex = 337
        '
        'tx44
        '
        Me.tx44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx44.Location = New System.Drawing.Point(148, 614)
        Me.tx44.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx44.MaxLength = 50
        Me.tx44.Name = "tx44"
        Me.tx44.Size = New System.Drawing.Size(183, 26)
        Me.tx44.TabIndex = 262
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(85, 617)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(55, 20)
        Me.Label32.TabIndex = 354
        Me.Label32.Text = "NPWP"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(51, 652)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(93, 20)
        Me.Label21.TabIndex = 336
        Me.Label21.Text = "Tugas Guru"
        '
        'tx32
        '
        Me.tx32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx32.Location = New System.Drawing.Point(148, 495)
        Me.tx32.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx32.MaxLength = 50
        Me.tx32.Name = "tx32"
        Me.tx32.Size = New System.Drawing.Size(247, 26)
        Me.tx32.TabIndex = 251
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(72, 498)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(68, 20)
        Me.Label35.TabIndex = 355
        Me.Label35.Text = "NIK KTP"
        '
        'tx41
        '
        Me.tx41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx41.Location = New System.Drawing.Point(485, 579)
        Me.tx41.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx41.MaxLength = 50
        Me.tx41.Name = "tx41"
        Me.tx41.Size = New System.Drawing.Size(210, 26)
        Me.tx41.TabIndex = 259
        '
        'tx33
        '
        Me.tx33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx33.Location = New System.Drawing.Point(872, 495)
        Me.tx33.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx33.MaxLength = 50
        Me.tx33.Name = "tx33"
        Me.tx33.Size = New System.Drawing.Size(183, 26)
        Me.tx33.TabIndex = 254
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(372, 582)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(97, 20)
        Me.Label31.TabIndex = 353
        Me.Label31.Text = "Askes/BPJS"
        '
        'tx28
        '
        Me.tx28.BackColor = System.Drawing.Color.GhostWhite
        Me.tx28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx28.Location = New System.Drawing.Point(623, 411)
        Me.tx28.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx28.Name = "tx28"
        Me.tx28.ReadOnly = True
        Me.tx28.Size = New System.Drawing.Size(29, 26)
        Me.tx28.TabIndex = 245
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(821, 498)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 20)
        Me.Label6.TabIndex = 368
        Me.Label6.Text = "Telp."
        '
        'tx27
        '
        Me.tx27.BackColor = System.Drawing.Color.GhostWhite
        Me.tx27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx27.Location = New System.Drawing.Point(586, 411)
        Me.tx27.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx27.Name = "tx27"
        Me.tx27.ReadOnly = True
        Me.tx27.Size = New System.Drawing.Size(29, 26)
        Me.tx27.TabIndex = 244
        '
        'tx42
        '
        Me.tx42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx42.Location = New System.Drawing.Point(800, 579)
        Me.tx42.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx42.MaxLength = 50
        Me.tx42.Name = "tx42"
        Me.tx42.Size = New System.Drawing.Size(188, 26)
        Me.tx42.TabIndex = 260
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(705, 582)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(84, 20)
        Me.Label29.TabIndex = 351
        Me.Label29.Text = "No Karpeg"
        '
        'btnSpeg5
        '
        Me.btnSpeg5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSpeg5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSpeg5.ForeColor = System.Drawing.Color.Black
        Me.btnSpeg5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSpeg5.ImageIndex = 5
        Me.btnSpeg5.ImageList = Me.ImageList1
        Me.btnSpeg5.Location = New System.Drawing.Point(634, 526)
        Me.btnSpeg5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnSpeg5.Name = "btnSpeg5"
        Me.btnSpeg5.Size = New System.Drawing.Size(35, 32)
        Me.btnSpeg5.TabIndex = 257
        Me.btnSpeg5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSpeg5.UseVisualStyleBackColor = True
        '
        'tx40
        '
        Me.tx40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx40.Location = New System.Drawing.Point(148, 579)
        Me.tx40.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx40.MaxLength = 50
        Me.tx40.Name = "tx40"
        Me.tx40.Size = New System.Drawing.Size(210, 26)
        Me.tx40.TabIndex = 258
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(834, 173)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(70, 20)
        Me.Label14.TabIndex = 367
        Me.Label14.Text = "MK Awal"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(76, 582)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(64, 20)
        Me.Label26.TabIndex = 348
        Me.Label26.Text = "No KPE"
        '
        'tx37
        '
        Me.tx37.BackColor = System.Drawing.Color.GhostWhite
        Me.tx37.Enabled = False
        Me.tx37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx37.Location = New System.Drawing.Point(677, 529)
        Me.tx37.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx37.MaxLength = 6
        Me.tx37.Name = "tx37"
        Me.tx37.ReadOnly = True
        Me.tx37.Size = New System.Drawing.Size(212, 26)
        Me.tx37.TabIndex = 358
        '
        'tx13
        '
        Me.tx13.BackColor = System.Drawing.Color.GhostWhite
        Me.tx13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx13.Location = New System.Drawing.Point(954, 170)
        Me.tx13.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx13.MaxLength = 2
        Me.tx13.Name = "tx13"
        Me.tx13.ReadOnly = True
        Me.tx13.Size = New System.Drawing.Size(29, 26)
        Me.tx13.TabIndex = 231
        '
        'tx36
        '
        Me.tx36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx36.Location = New System.Drawing.Point(645, 529)
        Me.tx36.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx36.MaxLength = 6
        Me.tx36.Name = "tx36"
        Me.tx36.Size = New System.Drawing.Size(20, 26)
        Me.tx36.TabIndex = 357
        '
        'tx12
        '
        Me.tx12.BackColor = System.Drawing.Color.GhostWhite
        Me.tx12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx12.Location = New System.Drawing.Point(917, 170)
        Me.tx12.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx12.MaxLength = 2
        Me.tx12.Name = "tx12"
        Me.tx12.ReadOnly = True
        Me.tx12.Size = New System.Drawing.Size(29, 26)
        Me.tx12.TabIndex = 230
        '
        'tx16
        '
        Me.tx16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx16.Location = New System.Drawing.Point(190, 274)
        Me.tx16.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx16.MaxLength = 3
        Me.tx16.Name = "tx16"
        Me.tx16.Size = New System.Drawing.Size(74, 26)
        Me.tx16.TabIndex = 237
        '
        'tx10
        '
        Me.tx10.BackColor = System.Drawing.Color.GhostWhite
        Me.tx10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx10.Location = New System.Drawing.Point(148, 170)
        Me.tx10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx10.Name = "tx10"
        Me.tx10.ReadOnly = True
        Me.tx10.Size = New System.Drawing.Size(234, 26)
        Me.tx10.TabIndex = 227
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(1065, 498)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(73, 20)
        Me.Label25.TabIndex = 347
        Me.Label25.Text = "KodePos"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(661, 498)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(82, 20)
        Me.Label36.TabIndex = 356
        Me.Label36.Text = "Gol Darah"
        '
        'tx34
        '
        Me.tx34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx34.Location = New System.Drawing.Point(1145, 495)
        Me.tx34.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx34.MaxLength = 5
        Me.tx34.Name = "tx34"
        Me.tx34.Size = New System.Drawing.Size(120, 26)
        Me.tx34.TabIndex = 255
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(25, 173)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(115, 20)
        Me.Label10.TabIndex = 363
        Me.Label10.Text = "CPNS/SK Awal"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnSpeg2
        '
        Me.btnSpeg2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSpeg2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSpeg2.ForeColor = System.Drawing.Color.Black
        Me.btnSpeg2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSpeg2.ImageIndex = 5
        Me.btnSpeg2.ImageList = Me.ImageList1
        Me.btnSpeg2.Location = New System.Drawing.Point(148, 306)
        Me.btnSpeg2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnSpeg2.Name = "btnSpeg2"
        Me.btnSpeg2.Size = New System.Drawing.Size(35, 32)
        Me.btnSpeg2.TabIndex = 362
        Me.btnSpeg2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSpeg2.UseVisualStyleBackColor = True
        '
        'pKontrol
        '
        Me.pKontrol.Controls.Add(Me.pSuperAdmin)
        Me.pKontrol.Controls.Add(Me.lblCetakHD)
        Me.pKontrol.Controls.Add(Me.lblCetakDRH)
        Me.pKontrol.Dock = System.Windows.Forms.DockStyle.Top
        Me.pKontrol.Location = New System.Drawing.Point(0, 0)
        Me.pKontrol.Name = "pKontrol"
        Me.pKontrol.Size = New System.Drawing.Size(1335, 51)
        Me.pKontrol.TabIndex = 329
        '
        'pSuperAdmin
        '
        Me.pSuperAdmin.Controls.Add(Me.btPer1)
        Me.pSuperAdmin.Controls.Add(Me.btPer0)
        Me.pSuperAdmin.Controls.Add(Me.btPer4)
        Me.pSuperAdmin.Controls.Add(Me.btPer3)
        Me.pSuperAdmin.Controls.Add(Me.btPer2)
        Me.pSuperAdmin.Location = New System.Drawing.Point(69, 2)
        Me.pSuperAdmin.Name = "pSuperAdmin"
        Me.pSuperAdmin.Size = New System.Drawing.Size(626, 48)
        Me.pSuperAdmin.TabIndex = 398
        '
        'btPer1
        '
        Me.btPer1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btPer1.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btPer1.ForeColor = System.Drawing.Color.Black
        Me.btPer1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btPer1.ImageIndex = 1
        Me.btPer1.ImageList = Me.ImageList1
        Me.btPer1.Location = New System.Drawing.Point(139, 5)
        Me.btPer1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btPer1.Name = "btPer1"
        Me.btPer1.Size = New System.Drawing.Size(112, 37)
        Me.btPer1.TabIndex = 322
        Me.btPer1.Text = "Ubah"
        Me.btPer1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btPer1.UseVisualStyleBackColor = True
        '
        'btPer0
        '
        Me.btPer0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btPer0.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btPer0.ForeColor = System.Drawing.Color.Black
        Me.btPer0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btPer0.ImageIndex = 0
        Me.btPer0.ImageList = Me.ImageList1
        Me.btPer0.Location = New System.Drawing.Point(17, 5)
        Me.btPer0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btPer0.Name = "btPer0"
        Me.btPer0.Size = New System.Drawing.Size(112, 37)
        Me.btPer0.TabIndex = 325
        Me.btPer0.Text = "Tambah"
        Me.btPer0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btPer0.UseVisualStyleBackColor = True
        '
        'btPer4
        '
        Me.btPer4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btPer4.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btPer4.ForeColor = System.Drawing.Color.Black
        Me.btPer4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btPer4.ImageIndex = 4
        Me.btPer4.ImageList = Me.ImageList1
        Me.btPer4.Location = New System.Drawing.Point(501, 5)
        Me.btPer4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btPer4.Name = "btPer4"
        Me.btPer4.Size = New System.Drawing.Size(112, 37)
        Me.btPer4.TabIndex = 326
        Me.btPer4.Text = "Hapus"
        Me.btPer4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btPer4.UseVisualStyleBackColor = True
        '
        'btPer3
        '
        Me.btPer3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btPer3.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btPer3.ForeColor = System.Drawing.Color.Black
        Me.btPer3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btPer3.ImageIndex = 3
        Me.btPer3.ImageList = Me.ImageList1
        Me.btPer3.Location = New System.Drawing.Point(379, 5)
        Me.btPer3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btPer3.Name = "btPer3"
        Me.btPer3.Size = New System.Drawing.Size(112, 37)
        Me.btPer3.TabIndex = 324
        Me.btPer3.Text = "Batal"
        Me.btPer3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btPer3.UseVisualStyleBackColor = True
        '
        'btPer2
        '
        Me.btPer2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btPer2.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btPer2.ForeColor = System.Drawing.Color.Black
        Me.btPer2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btPer2.ImageIndex = 2
        Me.btPer2.ImageList = Me.ImageList1
        Me.btPer2.Location = New System.Drawing.Point(257, 5)
        Me.btPer2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btPer2.Name = "btPer2"
        Me.btPer2.Size = New System.Drawing.Size(112, 37)
        Me.btPer2.TabIndex = 323
        Me.btPer2.Text = "Simpan"
        Me.btPer2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btPer2.UseVisualStyleBackColor = True
        '
        'lblCetakHD
        '
        Me.lblCetakHD.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblCetakHD.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblCetakHD.ForeColor = System.Drawing.Color.White
        Me.lblCetakHD.Location = New System.Drawing.Point(745, 6)
        Me.lblCetakHD.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCetakHD.Name = "lblCetakHD"
        Me.lblCetakHD.Size = New System.Drawing.Size(235, 37)
        Me.lblCetakHD.TabIndex = 327
        Me.lblCetakHD.Text = "Cetak Bebas HUKDIS"
        Me.lblCetakHD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCetakDRH
        '
        Me.lblCetakDRH.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblCetakDRH.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblCetakDRH.ForeColor = System.Drawing.Color.White
        Me.lblCetakDRH.Location = New System.Drawing.Point(996, 6)
        Me.lblCetakDRH.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCetakDRH.Name = "lblCetakDRH"
        Me.lblCetakDRH.Size = New System.Drawing.Size(180, 37)
        Me.lblCetakDRH.TabIndex = 283
        Me.lblCetakDRH.Text = "Cetak DRH"
        Me.lblCetakDRH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(458, 463)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(81, 20)
        Me.Label47.TabIndex = 284
        Me.Label47.Text = "Tgl. SPMT"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(746, 131)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(41, 20)
        Me.Label38.TabIndex = 282
    End Sub

End Class
