Partial Class frm43_Editor
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.Label108.Size = New System.Drawing.Size(66, 20)
        Me.Label108.TabIndex = 424
        Me.Label108.Text = "MK th/bl"
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.Color.Transparent
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Black
        Me.Label109.Location = New System.Drawing.Point(274, 87)
        Me.Label109.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(40, 20)
        Me.Label109.TabIndex = 421
        Me.Label109.Text = "TGL"
        Me.dtGol1.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtGol1.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtGol1.Enabled = False
        Me.dtGol1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtGol1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtGol1.Location = New System.Drawing.Point(327, 84)
        Me.dtGol1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtGol1.Name = "dtGol1"
        Me.dtGol1.Size = New System.Drawing.Size(115, 26)
        Me.dtGol1.TabIndex = 230
        Me.Label110.AutoSize = True
        Me.Label110.BackColor = System.Drawing.Color.Transparent
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Black
        Me.Label110.Location = New System.Drawing.Point(68, 124)
        Me.Label110.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(70, 20)
        Me.Label110.TabIndex = 418
        Me.Label110.Text = "Jenis KP"
        Me.cbGol1.BackColor = System.Drawing.Color.GhostWhite
        Me.cbGol1.FormattingEnabled = True
        Me.cbGol1.Location = New System.Drawing.Point(145, 118)
        Me.cbGol1.Name = "cbGol1"
        Me.cbGol1.Size = New System.Drawing.Size(300, 28)
        Me.cbGol1.TabIndex = 133
        Me.tGol6.BackColor = System.Drawing.Color.GhostWhite
        Me.tGol6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tGol6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tGol6.Location = New System.Drawing.Point(524, 118)
        Me.tGol6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tGol6.MaxLength = 50
        Me.tGol6.Name = "tGol6"
        Me.tGol6.Size = New System.Drawing.Size(115, 26)
        Me.tGol6.TabIndex = 134
        Me.Label111.AutoSize = True
        Me.Label111.BackColor = System.Drawing.Color.Transparent
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.Black
        Me.Label111.Location = New System.Drawing.Point(482, 121)
        Me.Label111.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(30, 20)
        Me.Label111.TabIndex = 416
        Me.Label111.Text = "AK"
        Me.btGol0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btGol0.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btGol0.ForeColor = System.Drawing.Color.Black
        Me.btGol0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btGol0.ImageIndex = 0
        Me.btGol0.ImageList = Me.ImageList1
        Me.btGol0.Location = New System.Drawing.Point(142, 230)
        Me.btGol0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btGol0.Name = "btGol0"
        Me.btGol0.Size = New System.Drawing.Size(110, 37)
        Me.btGol0.TabIndex = 111
        Me.btGol0.Text = "Tambah"
        Me.btGol0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btGol0.UseVisualStyleBackColor = True
        Me.lblGol.AutoSize = True
        Me.lblGol.BackColor = System.Drawing.Color.Transparent
        Me.lblGol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGol.ForeColor = System.Drawing.Color.Black
        Me.lblGol.Location = New System.Drawing.Point(768, 238)
        Me.lblGol.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblGol.Name = "lblGol"
        Me.lblGol.Size = New System.Drawing.Size(100, 20)
        Me.lblGol.TabIndex = 411
        Me.lblGol.Text = "Jumlah Baris"
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.Black
        Me.Label113.Location = New System.Drawing.Point(98, 87)
        Me.Label113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(40, 20)
        Me.Label113.TabIndex = 410
        Me.Label113.Text = "TMT"
        Me.TextBox14.BackColor = System.Drawing.Color.GhostWhite
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(191, 235)
        Me.TextBox14.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox14.MaxLength = 3
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(17, 26)
        Me.TextBox14.TabIndex = 409
        Me.tGol3.BackColor = System.Drawing.Color.GhostWhite
        Me.tGol3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tGol3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tGol3.Location = New System.Drawing.Point(145, 46)
        Me.tGol3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tGol3.MaxLength = 100
        Me.tGol3.Name = "tGol3"
        Me.tGol3.Size = New System.Drawing.Size(494, 26)
        Me.tGol3.TabIndex = 228
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.Black
        Me.Label114.Location = New System.Drawing.Point(81, 49)
        Me.Label114.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(57, 20)
        Me.Label114.TabIndex = 407
        Me.Label114.Text = "NO SK"
        Me.dtGol0.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtGol0.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtGol0.Enabled = False
        Me.dtGol0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtGol0.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtGol0.Location = New System.Drawing.Point(145, 84)
        Me.dtGol0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtGol0.Name = "dtGol0"
        Me.dtGol0.Size = New System.Drawing.Size(115, 26)
        Me.dtGol0.TabIndex = 229
        Me.tGol1.BackColor = System.Drawing.Color.GhostWhite
        Me.tGol1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tGol1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tGol1.Location = New System.Drawing.Point(266, 10)
        Me.tGol1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tGol1.MaxLength = 2
        Me.tGol1.Name = "tGol1"
        Me.tGol1.Size = New System.Drawing.Size(44, 26)
        Me.tGol1.TabIndex = 227
        Me.btGol4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btGol4.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btGol4.ForeColor = System.Drawing.Color.Black
        Me.btGol4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btGol4.ImageIndex = 4
        Me.btGol4.ImageList = Me.ImageList1
        Me.btGol4.Location = New System.Drawing.Point(641, 230)
        Me.btGol4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btGol4.Name = "btGol4"
        Me.btGol4.Size = New System.Drawing.Size(112, 37)
        Me.btGol4.TabIndex = 115
        Me.btGol4.Text = "Hapus"
        Me.btGol4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btGol4.UseVisualStyleBackColor = True
        Me.btGol3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btGol3.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btGol3.ForeColor = System.Drawing.Color.Black
        Me.btGol3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btGol3.ImageIndex = 3
        Me.btGol3.ImageList = Me.ImageList1
        Me.btGol3.Location = New System.Drawing.Point(516, 230)
        Me.btGol3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btGol3.Name = "btGol3"
        Me.btGol3.Size = New System.Drawing.Size(112, 37)
        Me.btGol3.TabIndex = 114
        Me.btGol3.Text = "Batal"
        Me.btGol3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btGol3.UseVisualStyleBackColor = True
        Me.btGol2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btGol2.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btGol2.ForeColor = System.Drawing.Color.Black
        Me.btGol2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btGol2.ImageIndex = 2
        Me.btGol2.ImageList = Me.ImageList1
        Me.btGol2.Location = New System.Drawing.Point(391, 230)
        Me.btGol2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btGol2.Name = "btGol2"
        Me.btGol2.Size = New System.Drawing.Size(112, 37)
        Me.btGol2.TabIndex = 113
        Me.btGol2.Text = "Simpan"
        Me.btGol2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btGol2.UseVisualStyleBackColor = True
        Me.btGol1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btGol1.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btGol1.ForeColor = System.Drawing.Color.Black
        Me.btGol1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btGol1.ImageIndex = 1
        Me.btGol1.ImageList = Me.ImageList1
        Me.btGol1.Location = New System.Drawing.Point(265, 230)
        Me.btGol1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btGol1.Name = "btGol1"
        Me.btGol1.Size = New System.Drawing.Size(112, 37)
        Me.btGol1.TabIndex = 112
        Me.btGol1.Text = "Ubah"
        Me.btGol1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btGol1.UseVisualStyleBackColor = True
        Me.tGol2.BackColor = System.Drawing.Color.GhostWhite
        Me.tGol2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tGol2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tGol2.Location = New System.Drawing.Point(327, 10)
        Me.tGol2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tGol2.MaxLength = 100
        Me.tGol2.Name = "tGol2"
        Me.tGol2.Size = New System.Drawing.Size(312, 26)
        Me.tGol2.TabIndex = 103
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.Color.Transparent
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Black
        Me.Label118.Location = New System.Drawing.Point(7, 12)
        Me.Label118.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(131, 20)
        Me.Label118.TabIndex = 386
        Me.Label118.Text = "Golongan Ruang"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TabPage4.Controls.Add(Me.pLatTek)
        Me.TabPage4.Controls.Add(Me.pLatPim)
        Me.TabPage4.Location = New System.Drawing.Point(4, 29)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1327, 374)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Diklat"
        Me.TabPage4.UseVisualStyleBackColor = True
        Me.pLatTek.BackColor = System.Drawing.Color.AliceBlue
        Me.pLatTek.Controls.Add(Me.pLatTek1)
        Me.pLatTek.Controls.Add(Me.Panel8)
        Me.pLatTek.Dock = System.Windows.Forms.DockStyle.Top
        Me.pLatTek.Location = New System.Drawing.Point(3, 305)
        Me.pLatTek.Name = "pLatTek"
        Me.pLatTek.Size = New System.Drawing.Size(1321, 420)
        Me.pLatTek.TabIndex = 241
        Me.pLatTek1.BackColor = System.Drawing.Color.MintCream
        Me.pLatTek1.Controls.Add(Me.pDGVlatTek)
        Me.pLatTek1.Controls.Add(Me.Panel4)
        Me.pLatTek1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pLatTek1.Location = New System.Drawing.Point(0, 35)
        Me.pLatTek1.Name = "pLatTek1"
        Me.pLatTek1.Size = New System.Drawing.Size(1321, 385)
        Me.pLatTek1.TabIndex = 2
        Me.pDGVlatTek.BackColor = System.Drawing.Color.FromArgb(209, 212, 217)
        Me.pDGVlatTek.Controls.Add(Me.DGVlatTek)
        Me.pDGVlatTek.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pDGVlatTek.Location = New System.Drawing.Point(0, 242)
        Me.pDGVlatTek.Name = "pDGVlatTek"
        Me.pDGVlatTek.Size = New System.Drawing.Size(1321, 143)
        Me.pDGVlatTek.TabIndex = 3
        Me.DGVlatTek.AllowUserToAddRows = False
        Me.DGVlatTek.AllowUserToDeleteRows = False
        Me.DGVlatTek.AllowUserToOrderColumns = True
        Me.DGVlatTek.BackgroundColor = System.Drawing.Color.Azure
        Me.DGVlatTek.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVlatTek.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVlatTek.EnableHeadersVisualStyles = False
        Me.DGVlatTek.Location = New System.Drawing.Point(22, 9)
        Me.DGVlatTek.Name = "DGVlatTek"
        Me.DGVlatTek.ReadOnly = True
        Me.DGVlatTek.RowTemplate.Height = 28
        Me.DGVlatTek.Size = New System.Drawing.Size(140, 56)
        Me.DGVlatTek.TabIndex = 2
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(209, 212, 217)
        Me.Panel4.Controls.Add(Me.btLatTek0)
        Me.Panel4.Controls.Add(Me.Label67)
        Me.Panel4.Controls.Add(Me.dtLatTek2)
        Me.Panel4.Controls.Add(Me.Label66)
        Me.Panel4.Controls.Add(Me.dtLatTek1)
        Me.Panel4.Controls.Add(Me.cbLatTek)
        Me.Panel4.Controls.Add(Me.lblLatTek)
        Me.Panel4.Controls.Add(Me.Label68)
        Me.Panel4.Controls.Add(Me.tLatTek0)
        Me.Panel4.Controls.Add(Me.tLatTek5)
        Me.Panel4.Controls.Add(Me.Label69)
        Me.Panel4.Controls.Add(Me.dtLatTek0)
        Me.Panel4.Controls.Add(Me.tLatTek4)
        Me.Panel4.Controls.Add(Me.Label70)
        Me.Panel4.Controls.Add(Me.tLatTek3)
        Me.Panel4.Controls.Add(Me.tLatTek2)
        Me.Panel4.Controls.Add(Me.Label71)
        Me.Panel4.Controls.Add(Me.Label72)
        Me.Panel4.Controls.Add(Me.btLatTek4)
        Me.Panel4.Controls.Add(Me.btLatTek3)
        Me.Panel4.Controls.Add(Me.btLatTek2)
        Me.Panel4.Controls.Add(Me.btLatTek1)
        Me.Panel4.Controls.Add(Me.Label73)
        Me.Panel4.Controls.Add(Me.tLatTek1)
        Me.Panel4.Controls.Add(Me.Label74)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1321, 242)
        Me.Panel4.TabIndex = 1
        Me.btLatTek0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btLatTek0.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btLatTek0.ForeColor = System.Drawing.Color.Black
        Me.btLatTek0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btLatTek0.ImageIndex = 0
        Me.btLatTek0.ImageList = Me.ImageList1
        Me.btLatTek0.Location = New System.Drawing.Point(250, 192)
        Me.btLatTek0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btLatTek0.Name = "btLatTek0"
        Me.btLatTek0.Size = New System.Drawing.Size(112, 37)
        Me.btLatTek0.TabIndex = 397
        Me.btLatTek0.Text = "Tambah"
        Me.btLatTek0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btLatTek0.UseVisualStyleBackColor = True
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(436, 153)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(146, 20)
        Me.Label67.TabIndex = 416
        Me.Label67.Text = "Sampai dengan Tgl"
        Me.dtLatTek2.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtLatTek2.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtLatTek2.Enabled = False
        Me.dtLatTek2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtLatTek2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtLatTek2.Location = New System.Drawing.Point(596, 150)
        Me.dtLatTek2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtLatTek2.Name = "dtLatTek2"
        Me.dtLatTek2.Size = New System.Drawing.Size(115, 26)
        Me.dtLatTek2.TabIndex = 395
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(173, 154)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(71, 20)
        Me.Label66.TabIndex = 414
        Me.Label66.Text = "Mulai Tgl"
        Me.dtLatTek1.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtLatTek1.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtLatTek1.Enabled = False
        Me.dtLatTek1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtLatTek1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtLatTek1.Location = New System.Drawing.Point(255, 150)
        Me.dtLatTek1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtLatTek1.Name = "dtLatTek1"
        Me.dtLatTek1.Size = New System.Drawing.Size(115, 26)
        Me.dtLatTek1.TabIndex = 394
        Me.cbLatTek.FormattingEnabled = True
        Me.cbLatTek.Items.AddRange(New Object() {"Teknis", "Fungsional", "Seminar", "Workshop", "Bintek", "Uji Kompetensi"})
        Me.cbLatTek.Location = New System.Drawing.Point(253, 12)
        Me.cbLatTek.Name = "cbLatTek"
        Me.cbLatTek.Size = New System.Drawing.Size(239, 28)
        Me.cbLatTek.TabIndex = 412
        Me.lblLatTek.AutoSize = True
        Me.lblLatTek.BackColor = System.Drawing.Color.Transparent
        Me.lblLatTek.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLatTek.ForeColor = System.Drawing.Color.Black
        Me.lblLatTek.Location = New System.Drawing.Point(868, 201)
        Me.lblLatTek.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLatTek.Name = "lblLatTek"
        Me.lblLatTek.Size = New System.Drawing.Size(100, 20)
        Me.lblLatTek.TabIndex = 411
        Me.lblLatTek.Text = "Jumlah Baris"
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(740, 118)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(149, 20)
        Me.Label68.TabIndex = 410
        Me.Label68.Text = "Tgl STTPL/Sertifikat"
        Me.tLatTek0.BackColor = System.Drawing.Color.GhostWhite
        Me.tLatTek0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tLatTek0.Location = New System.Drawing.Point(267, 198)
        Me.tLatTek0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tLatTek0.MaxLength = 3
        Me.tLatTek0.Name = "tLatTek0"
        Me.tLatTek0.Size = New System.Drawing.Size(17, 26)
        Me.tLatTek0.TabIndex = 409
        Me.tLatTek5.BackColor = System.Drawing.Color.GhostWhite
        Me.tLatTek5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tLatTek5.Location = New System.Drawing.Point(667, 115)
        Me.tLatTek5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tLatTek5.MaxLength = 4
        Me.tLatTek5.Name = "tLatTek5"
        Me.tLatTek5.Size = New System.Drawing.Size(44, 26)
        Me.tLatTek5.TabIndex = 392
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(580, 118)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(67, 20)
        Me.Label69.TabIndex = 407
        Me.Label69.Text = "Jml Jam"
        Me.dtLatTek0.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtLatTek0.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtLatTek0.Enabled = False
        Me.dtLatTek0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtLatTek0.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtLatTek0.Location = New System.Drawing.Point(897, 115)
        Me.dtLatTek0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtLatTek0.Name = "dtLatTek0"
        Me.dtLatTek0.Size = New System.Drawing.Size(115, 26)
        Me.dtLatTek0.TabIndex = 393
        Me.tLatTek4.BackColor = System.Drawing.Color.GhostWhite
        Me.tLatTek4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tLatTek4.Location = New System.Drawing.Point(255, 115)
        Me.tLatTek4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tLatTek4.MaxLength = 50
        Me.tLatTek4.Name = "tLatTek4"
        Me.tLatTek4.Size = New System.Drawing.Size(296, 26)
        Me.tLatTek4.TabIndex = 391
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(96, 118)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(148, 20)
        Me.Label70.TabIndex = 404
        Me.Label70.Text = "No STTPL/Sertifikat"
        Me.tLatTek3.BackColor = System.Drawing.Color.GhostWhite
        Me.tLatTek3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tLatTek3.Location = New System.Drawing.Point(627, 81)
        Me.tLatTek3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tLatTek3.MaxLength = 100
        Me.tLatTek3.Name = "tLatTek3"
        Me.tLatTek3.Size = New System.Drawing.Size(477, 26)
        Me.tLatTek3.TabIndex = 390
        Me.tLatTek2.BackColor = System.Drawing.Color.GhostWhite
        Me.tLatTek2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tLatTek2.Location = New System.Drawing.Point(254, 81)
        Me.tLatTek2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tLatTek2.MaxLength = 100
        Me.tLatTek2.Name = "tLatTek2"
        Me.tLatTek2.Size = New System.Drawing.Size(238, 26)
        Me.tLatTek2.TabIndex = 389
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(504, 84)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(115, 20)
        Me.Label71.TabIndex = 401
        Me.Label71.Text = "Penyelenggara"
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(181, 84)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(63, 20)
        Me.Label72.TabIndex = 401
        Me.Label72.Text = "Tempat"
        Me.btLatTek4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btLatTek4.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btLatTek4.ForeColor = System.Drawing.Color.Black
        Me.btLatTek4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btLatTek4.ImageIndex = 4
        Me.btLatTek4.ImageList = Me.ImageList1
        Me.btLatTek4.Location = New System.Drawing.Point(736, 192)
        Me.btLatTek4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btLatTek4.Name = "btLatTek4"
        Me.btLatTek4.Size = New System.Drawing.Size(112, 37)
        Me.btLatTek4.TabIndex = 400
        Me.btLatTek4.Text = "Hapus"
        Me.btLatTek4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btLatTek4.UseVisualStyleBackColor = True
        Me.btLatTek3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btLatTek3.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btLatTek3.ForeColor = System.Drawing.Color.Black
        Me.btLatTek3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btLatTek3.ImageIndex = 3
        Me.btLatTek3.ImageList = Me.ImageList1
        Me.btLatTek3.Location = New System.Drawing.Point(616, 192)
        Me.btLatTek3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btLatTek3.Name = "btLatTek3"
        Me.btLatTek3.Size = New System.Drawing.Size(112, 37)
        Me.btLatTek3.TabIndex = 399
        Me.btLatTek3.Text = "Batal"
        Me.btLatTek3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btLatTek3.UseVisualStyleBackColor = True
        Me.btLatTek2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btLatTek2.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btLatTek2.ForeColor = System.Drawing.Color.Black
        Me.btLatTek2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btLatTek2.ImageIndex = 2
        Me.btLatTek2.ImageList = Me.ImageList1
        Me.btLatTek2.Location = New System.Drawing.Point(494, 192)
        Me.btLatTek2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btLatTek2.Name = "btLatTek2"
        Me.btLatTek2.Size = New System.Drawing.Size(112, 37)
        Me.btLatTek2.TabIndex = 398
        Me.btLatTek2.Text = "Simpan"
        Me.btLatTek2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btLatTek2.UseVisualStyleBackColor = True
        Me.btLatTek1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btLatTek1.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btLatTek1.ForeColor = System.Drawing.Color.Black
        Me.btLatTek1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btLatTek1.ImageIndex = 1
        Me.btLatTek1.ImageList = Me.ImageList1
        Me.btLatTek1.Location = New System.Drawing.Point(372, 192)
        Me.btLatTek1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btLatTek1.Name = "btLatTek1"
        Me.btLatTek1.Size = New System.Drawing.Size(112, 37)
        Me.btLatTek1.TabIndex = 397
        Me.btLatTek1.Text = "Ubah"
        Me.btLatTek1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btLatTek1.UseVisualStyleBackColor = True
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(154, 12)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(90, 20)
        Me.Label73.TabIndex = 386
        Me.Label73.Text = "Jenis Diklat"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tLatTek1.BackColor = System.Drawing.Color.GhostWhite
        Me.tLatTek1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tLatTek1.Location = New System.Drawing.Point(253, 47)
        Me.tLatTek1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tLatTek1.Name = "tLatTek1"
        Me.tLatTek1.ReadOnly = True
        Me.tLatTek1.Size = New System.Drawing.Size(851, 26)
        Me.tLatTek1.TabIndex = 388
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(149, 50)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(95, 20)
        Me.Label74.TabIndex = 387
        Me.Label74.Text = "Nama Diklat"
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(115, 118, 123)
        Me.Panel8.Controls.Add(Me.Label76)
        Me.Panel8.Controls.Add(Me.PicLatTek)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1321, 35)
        Me.Panel8.TabIndex = 1
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Location = New System.Drawing.Point(50, 2)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(650, 28)
        Me.Label76.TabIndex = 308
        Me.Label76.Text = "Diklat Fungsional, Teknis, Seminar, Workshop, Uji Kompetensi dan lainnya"
        Me.PicLatTek.Dock = System.Windows.Forms.DockStyle.Left
        Me.PicLatTek.Image = My.Resources.Resources.BlueRightArrow
        Me.PicLatTek.Location = New System.Drawing.Point(0, 0)
        Me.PicLatTek.Name = "PicLatTek"
        Me.PicLatTek.Size = New System.Drawing.Size(35, 35)
        Me.PicLatTek.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicLatTek.TabIndex = 1
        Me.PicLatTek.TabStop = False
        Me.pLatPim.BackColor = System.Drawing.Color.AliceBlue
        Me.pLatPim.Controls.Add(Me.pLatPim0)
        Me.pLatPim.Controls.Add(Me.Panel7)
        Me.pLatPim.Dock = System.Windows.Forms.DockStyle.Top
        Me.pLatPim.Location = New System.Drawing.Point(3, 3)
        Me.pLatPim.Name = "pLatPim"
        Me.pLatPim.Size = New System.Drawing.Size(1321, 302)
        Me.pLatPim.TabIndex = 240
        Me.pLatPim0.BackColor = System.Drawing.Color.MintCream
        Me.pLatPim0.Controls.Add(Me.pDGVlatpim)
        Me.pLatPim0.Controls.Add(Me.Panel6)
        Me.pLatPim0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pLatPim0.Location = New System.Drawing.Point(0, 35)
        Me.pLatPim0.Name = "pLatPim0"
        Me.pLatPim0.Size = New System.Drawing.Size(1321, 267)
        Me.pLatPim0.TabIndex = 2
        Me.pDGVlatpim.Controls.Add(Me.DGVLatPim)
        Me.pDGVlatpim.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pDGVlatpim.Location = New System.Drawing.Point(0, 218)
        Me.pDGVlatpim.Name = "pDGVlatpim"
        Me.pDGVlatpim.Size = New System.Drawing.Size(1321, 49)
        Me.pDGVlatpim.TabIndex = 4
        Me.DGVLatPim.AllowUserToAddRows = False
        Me.DGVLatPim.AllowUserToDeleteRows = False
        Me.DGVLatPim.AllowUserToOrderColumns = True
        Me.DGVLatPim.BackgroundColor = System.Drawing.Color.Azure
        Me.DGVLatPim.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVLatPim.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVLatPim.EnableHeadersVisualStyles = False
        Me.DGVLatPim.Location = New System.Drawing.Point(48, 6)
        Me.DGVLatPim.Name = "DGVLatPim"
        Me.DGVLatPim.ReadOnly = True
        Me.DGVLatPim.RowTemplate.Height = 28
        Me.DGVLatPim.Size = New System.Drawing.Size(465, 21)
        Me.DGVLatPim.TabIndex = 3
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(209, 212, 217)
        Me.Panel6.Controls.Add(Me.btLatPim0)
        Me.Panel6.Controls.Add(Me.tLatPim3)
        Me.Panel6.Controls.Add(Me.Label87)
        Me.Panel6.Controls.Add(Me.Label77)
        Me.Panel6.Controls.Add(Me.dtLatPim2)
        Me.Panel6.Controls.Add(Me.Label78)
        Me.Panel6.Controls.Add(Me.dtLatPim1)
        Me.Panel6.Controls.Add(Me.cbLatPim)
        Me.Panel6.Controls.Add(Me.lblLatPim)
        Me.Panel6.Controls.Add(Me.Label80)
        Me.Panel6.Controls.Add(Me.tLatPim0)
        Me.Panel6.Controls.Add(Me.tLatPim5)
        Me.Panel6.Controls.Add(Me.Label81)
        Me.Panel6.Controls.Add(Me.dtLatPim0)
        Me.Panel6.Controls.Add(Me.tLatPim4)
        Me.Panel6.Controls.Add(Me.Label82)
        Me.Panel6.Controls.Add(Me.tLatPim2)
        Me.Panel6.Controls.Add(Me.Label84)
        Me.Panel6.Controls.Add(Me.btLatPim4)
        Me.Panel6.Controls.Add(Me.btLatPim3)
        Me.Panel6.Controls.Add(Me.btLatPim2)
        Me.Panel6.Controls.Add(Me.btLatPim1)
        Me.Panel6.Controls.Add(Me.Label85)
        Me.Panel6.Controls.Add(Me.tLatPim1)
        Me.Panel6.Controls.Add(Me.Label86)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1321, 218)
        Me.Panel6.TabIndex = 2
        Me.btLatPim0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btLatPim0.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btLatPim0.ForeColor = System.Drawing.Color.Black
        Me.btLatPim0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btLatPim0.ImageIndex = 0
        Me.btLatPim0.ImageList = Me.ImageList1
        Me.btLatPim0.Location = New System.Drawing.Point(250, 157)
        Me.btLatPim0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btLatPim0.Name = "btLatPim0"
        Me.btLatPim0.Size = New System.Drawing.Size(112, 37)
        Me.btLatPim0.TabIndex = 397
        Me.btLatPim0.Text = "Tambah"
        Me.btLatPim0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btLatPim0.UseVisualStyleBackColor = True
        Me.tLatPim3.BackColor = System.Drawing.Color.GhostWhite
        Me.tLatPim3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tLatPim3.Location = New System.Drawing.Point(914, 48)
        Me.tLatPim3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tLatPim3.MaxLength = 10
        Me.tLatPim3.Name = "tLatPim3"
        Me.tLatPim3.Size = New System.Drawing.Size(50, 26)
        Me.tLatPim3.TabIndex = 144
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Location = New System.Drawing.Point(829, 52)
        Me.Label87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(78, 20)
        Me.Label87.TabIndex = 418
        Me.Label87.Text = "Angkatan"
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(436, 121)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(146, 20)
        Me.Label77.TabIndex = 416
        Me.Label77.Text = "Sampai dengan Tgl"
        Me.dtLatPim2.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtLatPim2.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtLatPim2.Enabled = False
        Me.dtLatPim2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtLatPim2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtLatPim2.Location = New System.Drawing.Point(596, 118)
        Me.dtLatPim2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtLatPim2.Name = "dtLatPim2"
        Me.dtLatPim2.Size = New System.Drawing.Size(115, 26)
        Me.dtLatPim2.TabIndex = 149
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(173, 122)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(71, 20)
        Me.Label78.TabIndex = 414
        Me.Label78.Text = "Mulai Tgl"
        Me.dtLatPim1.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtLatPim1.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtLatPim1.Enabled = False
        Me.dtLatPim1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtLatPim1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtLatPim1.Location = New System.Drawing.Point(255, 118)
        Me.dtLatPim1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtLatPim1.Name = "dtLatPim1"
        Me.dtLatPim1.Size = New System.Drawing.Size(115, 26)
        Me.dtLatPim1.TabIndex = 148
        Me.cbLatPim.FormattingEnabled = True
        Me.cbLatPim.Items.AddRange(New Object() {"Diklat Pim Tk. I", "Diklat Pim Tk. II", "Diklat Pim Tk. III", "Diklat Pim Tk. IV"})
        Me.cbLatPim.Location = New System.Drawing.Point(253, 12)
        Me.cbLatPim.Name = "cbLatPim"
        Me.cbLatPim.Size = New System.Drawing.Size(252, 28)
        Me.cbLatPim.TabIndex = 141
        Me.lblLatPim.AutoSize = True
        Me.lblLatPim.BackColor = System.Drawing.Color.Transparent
        Me.lblLatPim.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLatPim.ForeColor = System.Drawing.Color.Black
        Me.lblLatPim.Location = New System.Drawing.Point(868, 166)
        Me.lblLatPim.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLatPim.Name = "lblLatPim"
        Me.lblLatPim.Size = New System.Drawing.Size(100, 20)
        Me.lblLatPim.TabIndex = 411
        Me.lblLatPim.Text = "Jumlah Baris"
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(832, 86)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(149, 20)
        Me.Label80.TabIndex = 410
        Me.Label80.Text = "Tgl STTPL/Sertifikat"
        Me.tLatPim0.BackColor = System.Drawing.Color.GhostWhite
        Me.tLatPim0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tLatPim0.Location = New System.Drawing.Point(278, 163)
        Me.tLatPim0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tLatPim0.MaxLength = 3
        Me.tLatPim0.Name = "tLatPim0"
        Me.tLatPim0.Size = New System.Drawing.Size(33, 26)
        Me.tLatPim0.TabIndex = 409
        Me.tLatPim5.BackColor = System.Drawing.Color.GhostWhite
        Me.tLatPim5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tLatPim5.Location = New System.Drawing.Point(776, 83)
        Me.tLatPim5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tLatPim5.MaxLength = 10
        Me.tLatPim5.Name = "tLatPim5"
        Me.tLatPim5.Size = New System.Drawing.Size(44, 26)
        Me.tLatPim5.TabIndex = 146
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(689, 86)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(67, 20)
        Me.Label81.TabIndex = 407
        Me.Label81.Text = "Jml Jam"
        Me.dtLatPim0.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtLatPim0.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtLatPim0.Enabled = False
        Me.dtLatPim0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtLatPim0.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtLatPim0.Location = New System.Drawing.Point(989, 83)
        Me.dtLatPim0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtLatPim0.Name = "dtLatPim0"
        Me.dtLatPim0.Size = New System.Drawing.Size(115, 26)
        Me.dtLatPim0.TabIndex = 147
        Me.tLatPim4.BackColor = System.Drawing.Color.GhostWhite
        Me.tLatPim4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tLatPim4.Location = New System.Drawing.Point(255, 83)
        Me.tLatPim4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tLatPim4.MaxLength = 100
        Me.tLatPim4.Name = "tLatPim4"
        Me.tLatPim4.Size = New System.Drawing.Size(430, 26)
        Me.tLatPim4.TabIndex = 145
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Location = New System.Drawing.Point(96, 86)
        Me.Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(148, 20)
        Me.Label82.TabIndex = 404
        Me.Label82.Text = "No STTPL/Sertifikat"
        Me.tLatPim2.BackColor = System.Drawing.Color.GhostWhite
        Me.tLatPim2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tLatPim2.Location = New System.Drawing.Point(254, 48)
        Me.tLatPim2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tLatPim2.MaxLength = 100
        Me.tLatPim2.Name = "tLatPim2"
        Me.tLatPim2.Size = New System.Drawing.Size(551, 26)
        Me.tLatPim2.TabIndex = 143
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Location = New System.Drawing.Point(133, 51)
        Me.Label84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(115, 20)
        Me.Label84.TabIndex = 401
        Me.Label84.Text = "Penyelenggara"
        Me.btLatPim4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btLatPim4.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btLatPim4.ForeColor = System.Drawing.Color.Black
        Me.btLatPim4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btLatPim4.ImageIndex = 4
        Me.btLatPim4.ImageList = Me.ImageList1
        Me.btLatPim4.Location = New System.Drawing.Point(736, 157)
        Me.btLatPim4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btLatPim4.Name = "btLatPim4"
        Me.btLatPim4.Size = New System.Drawing.Size(112, 37)
        Me.btLatPim4.TabIndex = 398
        Me.btLatPim4.Text = "Hapus"
        Me.btLatPim4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btLatPim4.UseVisualStyleBackColor = True
        Me.btLatPim3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btLatPim3.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btLatPim3.ForeColor = System.Drawing.Color.Black
        Me.btLatPim3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btLatPim3.ImageIndex = 3
        Me.btLatPim3.ImageList = Me.ImageList1
        Me.btLatPim3.Location = New System.Drawing.Point(616, 157)
        Me.btLatPim3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btLatPim3.Name = "btLatPim3"
        Me.btLatPim3.Size = New System.Drawing.Size(112, 37)
        Me.btLatPim3.TabIndex = 396
        Me.btLatPim3.Text = "Batal"
        Me.btLatPim3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btLatPim3.UseVisualStyleBackColor = True
        Me.btLatPim2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btLatPim2.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btLatPim2.ForeColor = System.Drawing.Color.Black
        Me.btLatPim2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btLatPim2.ImageIndex = 2
        Me.btLatPim2.ImageList = Me.ImageList1
        Me.btLatPim2.Location = New System.Drawing.Point(494, 157)
        Me.btLatPim2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btLatPim2.Name = "btLatPim2"
        Me.btLatPim2.Size = New System.Drawing.Size(112, 37)
        Me.btLatPim2.TabIndex = 395
        Me.btLatPim2.Text = "Simpan"
        Me.btLatPim2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btLatPim2.UseVisualStyleBackColor = True
        Me.btLatPim1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btLatPim1.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btLatPim1.ForeColor = System.Drawing.Color.Black
        Me.btLatPim1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btLatPim1.ImageIndex = 1
        Me.btLatPim1.ImageList = Me.ImageList1
        Me.btLatPim1.Location = New System.Drawing.Point(372, 157)
        Me.btLatPim1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btLatPim1.Name = "btLatPim1"
        Me.btLatPim1.Size = New System.Drawing.Size(112, 37)
        Me.btLatPim1.TabIndex = 394
        Me.btLatPim1.Text = "Ubah"
        Me.btLatPim1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btLatPim1.UseVisualStyleBackColor = True
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(158, 16)
        Me.Label85.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(90, 20)
        Me.Label85.TabIndex = 386
        Me.Label85.Text = "Jenis Diklat"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tLatPim1.BackColor = System.Drawing.Color.GhostWhite
        Me.tLatPim1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tLatPim1.Location = New System.Drawing.Point(690, 12)
        Me.tLatPim1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tLatPim1.Name = "tLatPim1"
        Me.tLatPim1.ReadOnly = True
        Me.tLatPim1.Size = New System.Drawing.Size(414, 26)
        Me.tLatPim1.TabIndex = 142
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Location = New System.Drawing.Point(578, 15)
        Me.Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(107, 20)
        Me.Label86.TabIndex = 387
        Me.Label86.Text = "Tempat Diklat"
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(115, 118, 123)
        Me.Panel7.Controls.Add(Me.Label75)
        Me.Panel7.Controls.Add(Me.picLatPim)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1321, 35)
        Me.Panel7.TabIndex = 1
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Location = New System.Drawing.Point(50, 2)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(200, 28)
        Me.Label75.TabIndex = 308
        Me.Label75.Text = "Diklat Kepemimpinan"
        Me.picLatPim.Dock = System.Windows.Forms.DockStyle.Left
        Me.picLatPim.Image = My.Resources.Resources.BlueRightArrow
        Me.picLatPim.Location = New System.Drawing.Point(0, 0)
        Me.picLatPim.Name = "picLatPim"
        Me.picLatPim.Size = New System.Drawing.Size(35, 35)
        Me.picLatPim.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picLatPim.TabIndex = 1
        Me.picLatPim.TabStop = False
        Me.TabPage5.Controls.Add(Me.pGridKGB)
        Me.TabPage5.Controls.Add(Me.Panel9)
        Me.TabPage5.Location = New System.Drawing.Point(4, 29)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1327, 374)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "KGB"
        Me.TabPage5.UseVisualStyleBackColor = True
        Me.pGridKGB.BackColor = System.Drawing.Color.FromArgb(209, 212, 217)
        Me.pGridKGB.Controls.Add(Me.DGVkgb)
        Me.pGridKGB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pGridKGB.Location = New System.Drawing.Point(3, 221)
        Me.pGridKGB.Name = "pGridKGB"
        Me.pGridKGB.Size = New System.Drawing.Size(1321, 150)
        Me.pGridKGB.TabIndex = 4
        Me.DGVkgb.AllowUserToAddRows = False
        Me.DGVkgb.AllowUserToDeleteRows = False
        Me.DGVkgb.AllowUserToOrderColumns = True
        Me.DGVkgb.BackgroundColor = System.Drawing.Color.LightSteelBlue
        Me.DGVkgb.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVkgb.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVkgb.EnableHeadersVisualStyles = False
        Me.DGVkgb.Location = New System.Drawing.Point(7, 6)
        Me.DGVkgb.Name = "DGVkgb"
        Me.DGVkgb.ReadOnly = True
        Me.DGVkgb.RowTemplate.Height = 28
        Me.DGVkgb.Size = New System.Drawing.Size(1321, 78)
        Me.DGVkgb.TabIndex = 4
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(209, 212, 217)
        Me.Panel9.Controls.Add(Me.Label79)
        Me.Panel9.Controls.Add(Me.cbKGB1)
        Me.Panel9.Controls.Add(Me.tKGB6)
        Me.Panel9.Controls.Add(Me.Label115)
        Me.Panel9.Controls.Add(Me.tKGB5)
        Me.Panel9.Controls.Add(Me.cbKGB0)
        Me.Panel9.Controls.Add(Me.TextBox4)
        Me.Panel9.Controls.Add(Me.tKGB4)
        Me.Panel9.Controls.Add(Me.Label116)
        Me.Panel9.Controls.Add(Me.Label117)
        Me.Panel9.Controls.Add(Me.dtKGB1)
        Me.Panel9.Controls.Add(Me.Label119)
        Me.Panel9.Controls.Add(Me.tKGB3)
        Me.Panel9.Controls.Add(Me.Label120)
        Me.Panel9.Controls.Add(Me.dtKGB0)
        Me.Panel9.Controls.Add(Me.tKGB1)
        Me.Panel9.Controls.Add(Me.tKGB2)
        Me.Panel9.Controls.Add(Me.Label121)
        Me.Panel9.Controls.Add(Me.btKGB0)
        Me.Panel9.Controls.Add(Me.lblKGB)
        Me.Panel9.Controls.Add(Me.tKGB0)
        Me.Panel9.Controls.Add(Me.btKGB4)
        Me.Panel9.Controls.Add(Me.btKGB3)
        Me.Panel9.Controls.Add(Me.btKGB2)
        Me.Panel9.Controls.Add(Me.btKGB1)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
    End Sub

    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents dtGol1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents tGol5 As System.Windows.Forms.TextBox
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents tGol7 As System.Windows.Forms.TextBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents cbGol1 As System.Windows.Forms.ComboBox
    Friend WithEvents tGol6 As System.Windows.Forms.TextBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents btGol0 As System.Windows.Forms.Button
    Friend WithEvents lblGol As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents tGol3 As System.Windows.Forms.TextBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents dtGol0 As System.Windows.Forms.DateTimePicker
    Friend WithEvents tGol1 As System.Windows.Forms.TextBox
    Friend WithEvents btGol4 As System.Windows.Forms.Button
    Friend WithEvents btGol3 As System.Windows.Forms.Button
    Friend WithEvents btGol2 As System.Windows.Forms.Button
    Friend WithEvents btGol1 As System.Windows.Forms.Button
    Friend WithEvents tGol2 As System.Windows.Forms.TextBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Public WithEvents DGVdt_kgb As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents pLatTek As System.Windows.Forms.Panel
    Friend WithEvents pLatTek1 As System.Windows.Forms.Panel
    Friend WithEvents pDGVlatTek As System.Windows.Forms.Panel
    Friend WithEvents DGVlatTek As System.Windows.Forms.DataGridView
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents btLatTek0 As System.Windows.Forms.Button
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents dtLatTek2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents dtLatTek1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents cbLatTek As System.Windows.Forms.ComboBox
    Friend WithEvents lblLatTek As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents tLatTek0 As System.Windows.Forms.TextBox
    Friend WithEvents tLatTek5 As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents dtLatTek0 As System.Windows.Forms.DateTimePicker
    Friend WithEvents tLatTek4 As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents tLatTek3 As System.Windows.Forms.TextBox
    Friend WithEvents tLatTek2 As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents btLatTek4 As System.Windows.Forms.Button
    Friend WithEvents btLatTek3 As System.Windows.Forms.Button
    Friend WithEvents btLatTek2 As System.Windows.Forms.Button
    Friend WithEvents btLatTek1 As System.Windows.Forms.Button
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents tLatTek1 As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents PicLatTek As System.Windows.Forms.PictureBox
    Friend WithEvents pLatPim As System.Windows.Forms.Panel
    Friend WithEvents pLatPim0 As System.Windows.Forms.Panel
    Friend WithEvents pDGVlatpim As System.Windows.Forms.Panel
    Friend WithEvents DGVLatPim As System.Windows.Forms.DataGridView
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents btLatPim0 As System.Windows.Forms.Button
    Friend WithEvents tLatPim3 As System.Windows.Forms.TextBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents dtLatPim2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents dtLatPim1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents cbLatPim As System.Windows.Forms.ComboBox
    Friend WithEvents lblLatPim As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents tLatPim0 As System.Windows.Forms.TextBox
    Friend WithEvents tLatPim5 As System.Windows.Forms.TextBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents dtLatPim0 As System.Windows.Forms.DateTimePicker
    Friend WithEvents tLatPim4 As System.Windows.Forms.TextBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents tLatPim2 As System.Windows.Forms.TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents btLatPim4 As System.Windows.Forms.Button
    Friend WithEvents btLatPim3 As System.Windows.Forms.Button
    Friend WithEvents btLatPim2 As System.Windows.Forms.Button
    Friend WithEvents btLatPim1 As System.Windows.Forms.Button
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents tLatPim1 As System.Windows.Forms.TextBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents picLatPim As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents pGridKGB As System.Windows.Forms.Panel
    Friend WithEvents DGVkgb As System.Windows.Forms.DataGridView
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents cbKGB1 As System.Windows.Forms.ComboBox
    Friend WithEvents tKGB6 As System.Windows.Forms.TextBox
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents tKGB5 As System.Windows.Forms.TextBox
    Friend WithEvents cbKGB0 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents tKGB4 As System.Windows.Forms.TextBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents dtKGB1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents tKGB3 As System.Windows.Forms.TextBox
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents dtKGB0 As System.Windows.Forms.DateTimePicker
    Friend WithEvents tKGB1 As System.Windows.Forms.TextBox
    Friend WithEvents tKGB2 As System.Windows.Forms.TextBox
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents btKGB0 As System.Windows.Forms.Button
    Friend WithEvents lblKGB As System.Windows.Forms.Label
    Friend WithEvents tKGB0 As System.Windows.Forms.TextBox
    Friend WithEvents btKGB4 As System.Windows.Forms.Button
    Friend WithEvents btKGB3 As System.Windows.Forms.Button
    Friend WithEvents btKGB2 As System.Windows.Forms.Button
    Friend WithEvents btKGB1 As System.Windows.Forms.Button

End Class
