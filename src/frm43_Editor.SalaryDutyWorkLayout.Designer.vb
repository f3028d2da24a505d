Partial Class frm43_Editor
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.Panel9.Location = New System.Drawing.Point(3, 3)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1321, 218)
        Me.Panel9.TabIndex = 3
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(326, 123)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(90, 20)
        Me.Label79.TabIndex = 464
        Me.Label79.Text = "Pejabat Ttd"
        '
        'cbKGB1
        '
        Me.cbKGB1.BackColor = System.Drawing.Color.GhostWhite
        Me.cbKGB1.FormattingEnabled = True
        Me.cbKGB1.Items.AddRange(New Object() {"PRESIDEN RI", "MENTERI", "GUBERNUR JAWA TENGAH", "BUPATI PEMALANG", "LAINNYA"})
        Me.cbKGB1.Location = New System.Drawing.Point(425, 119)
        Me.cbKGB1.Name = "cbKGB1"
        Me.cbKGB1.Size = New System.Drawing.Size(270, 28)
        Me.cbKGB1.TabIndex = 463
        '
        'tKGB6
        '
        Me.tKGB6.BackColor = System.Drawing.Color.GhostWhite
        Me.tKGB6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tKGB6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tKGB6.Location = New System.Drawing.Point(201, 120)
        Me.tKGB6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tKGB6.MaxLength = 50
        Me.tKGB6.Name = "tKGB6"
        Me.tKGB6.Size = New System.Drawing.Size(115, 26)
        Me.tKGB6.TabIndex = 461
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.Black
        Me.Label115.Location = New System.Drawing.Point(100, 123)
        Me.Label115.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(85, 20)
        Me.Label115.TabIndex = 462
        Me.Label115.Text = "Gaji Pokok"
        '
        'tKGB5
        '
        Me.tKGB5.BackColor = System.Drawing.Color.GhostWhite
        Me.tKGB5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tKGB5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tKGB5.Location = New System.Drawing.Point(666, 85)
        Me.tKGB5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tKGB5.MaxLength = 2
        Me.tKGB5.Name = "tKGB5"
        Me.tKGB5.Size = New System.Drawing.Size(29, 26)
        Me.tKGB5.TabIndex = 460
        '
        'cbKGB0
        '
        Me.cbKGB0.BackColor = System.Drawing.Color.GhostWhite
        Me.cbKGB0.FormattingEnabled = True
        Me.cbKGB0.Items.AddRange(New Object() {"Jabatan Struktural", "Jabatan Fungsional Khusus", "Jabatan Fungsional Umum"})
        Me.cbKGB0.Location = New System.Drawing.Point(201, 10)
        Me.cbKGB0.Name = "cbKGB0"
        Me.cbKGB0.Size = New System.Drawing.Size(108, 28)
        Me.cbKGB0.TabIndex = 454
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.White
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(258, 11)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox4.MaxLength = 100
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(16, 26)
        Me.TextBox4.TabIndex = 459
        '
        'tKGB4
        '
        Me.tKGB4.BackColor = System.Drawing.Color.GhostWhite
        Me.tKGB4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tKGB4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tKGB4.Location = New System.Drawing.Point(624, 85)
        Me.tKGB4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tKGB4.MaxLength = 2
        Me.tKGB4.Name = "tKGB4"
        Me.tKGB4.Size = New System.Drawing.Size(29, 26)
        Me.tKGB4.TabIndex = 457
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.Color.Transparent
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.Black
        Me.Label116.Location = New System.Drawing.Point(533, 88)
        Me.Label116.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(66, 20)
        Me.Label116.TabIndex = 458
        Me.Label116.Text = "MK th/bl"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.Black
        Me.Label117.Location = New System.Drawing.Point(330, 88)
        Me.Label117.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(40, 20)
        Me.Label117.TabIndex = 456
        Me.Label117.Text = "TGL"
        '
        'dtKGB1
        '
        Me.dtKGB1.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtKGB1.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtKGB1.Enabled = False
        Me.dtKGB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtKGB1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtKGB1.Location = New System.Drawing.Point(383, 85)
        Me.dtKGB1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtKGB1.Name = "dtKGB1"
        Me.dtKGB1.Size = New System.Drawing.Size(115, 26)
        Me.dtKGB1.TabIndex = 455
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.Transparent
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Black
        Me.Label119.Location = New System.Drawing.Point(154, 88)
        Me.Label119.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(40, 20)
        Me.Label119.TabIndex = 453
        Me.Label119.Text = "TMT"
        '
        'tKGB3
        '
        Me.tKGB3.BackColor = System.Drawing.Color.GhostWhite
        Me.tKGB3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tKGB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tKGB3.Location = New System.Drawing.Point(201, 47)
        Me.tKGB3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tKGB3.MaxLength = 100
        Me.tKGB3.Name = "tKGB3"
        Me.tKGB3.Size = New System.Drawing.Size(494, 26)
        Me.tKGB3.TabIndex = 449
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.Color.Transparent
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.Black
        Me.Label120.Location = New System.Drawing.Point(137, 50)
        Me.Label120.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(57, 20)
        Me.Label120.TabIndex = 452
        Me.Label120.Text = "NO SK"
        '
        'dtKGB0
        '
        Me.dtKGB0.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtKGB0.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtKGB0.Enabled = False
        Me.dtKGB0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtKGB0.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtKGB0.Location = New System.Drawing.Point(201, 85)
        Me.dtKGB0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtKGB0.Name = "dtKGB0"
        Me.dtKGB0.Size = New System.Drawing.Size(115, 26)
        Me.dtKGB0.TabIndex = 450
        '
        'tKGB1
        '
        Me.tKGB1.BackColor = System.Drawing.Color.GhostWhite
        Me.tKGB1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tKGB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tKGB1.Location = New System.Drawing.Point(322, 11)
        Me.tKGB1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tKGB1.MaxLength = 2
        Me.tKGB1.Name = "tKGB1"
        Me.tKGB1.Size = New System.Drawing.Size(44, 26)
        Me.tKGB1.TabIndex = 448
        '
        'tKGB2
        '
        Me.tKGB2.BackColor = System.Drawing.Color.GhostWhite
        Me.tKGB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tKGB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tKGB2.Location = New System.Drawing.Point(383, 11)
        Me.tKGB2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tKGB2.MaxLength = 100
        Me.tKGB2.Name = "tKGB2"
        Me.tKGB2.Size = New System.Drawing.Size(312, 26)
        Me.tKGB2.TabIndex = 447
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.BackColor = System.Drawing.Color.Transparent
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.Black
        Me.Label121.Location = New System.Drawing.Point(63, 13)
        Me.Label121.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(131, 20)
        Me.Label121.TabIndex = 451
        Me.Label121.Text = "Golongan Ruang"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btKGB0
        '
        Me.btKGB0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btKGB0.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btKGB0.ForeColor = System.Drawing.Color.Black
        Me.btKGB0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btKGB0.ImageIndex = 0
        Me.btKGB0.ImageList = Me.ImageList1
        Me.btKGB0.Location = New System.Drawing.Point(97, 160)
        Me.btKGB0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btKGB0.Name = "btKGB0"
        Me.btKGB0.Size = New System.Drawing.Size(113, 37)
        Me.btKGB0.TabIndex = 397
        Me.btKGB0.Text = "Tambah"
        Me.btKGB0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btKGB0.UseVisualStyleBackColor = True
        '
        'lblKGB
        '
        Me.lblKGB.AutoSize = True
        Me.lblKGB.BackColor = System.Drawing.Color.Transparent
        Me.lblKGB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKGB.ForeColor = System.Drawing.Color.Black
        Me.lblKGB.Location = New System.Drawing.Point(716, 169)
        Me.lblKGB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblKGB.Name = "lblKGB"
        Me.lblKGB.Size = New System.Drawing.Size(100, 20)
        Me.lblKGB.TabIndex = 411
        Me.lblKGB.Text = "Jumlah Baris"
        '
        'tKGB0
        '
        Me.tKGB0.BackColor = System.Drawing.Color.GhostWhite
        Me.tKGB0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tKGB0.Location = New System.Drawing.Point(126, 166)
        Me.tKGB0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tKGB0.MaxLength = 3
        Me.tKGB0.Name = "tKGB0"
        Me.tKGB0.Size = New System.Drawing.Size(33, 26)
        Me.tKGB0.TabIndex = 409
        '
        'btKGB4
        '
        Me.btKGB4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btKGB4.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btKGB4.ForeColor = System.Drawing.Color.Black
        Me.btKGB4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btKGB4.ImageIndex = 4
        Me.btKGB4.ImageList = Me.ImageList1
        Me.btKGB4.Location = New System.Drawing.Point(584, 160)
        Me.btKGB4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btKGB4.Name = "btKGB4"
        Me.btKGB4.Size = New System.Drawing.Size(112, 37)
        Me.btKGB4.TabIndex = 398
        Me.btKGB4.Text = "Hapus"
        Me.btKGB4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btKGB4.UseVisualStyleBackColor = True
        '
        'btKGB3
        '
        Me.btKGB3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btKGB3.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btKGB3.ForeColor = System.Drawing.Color.Black
        Me.btKGB3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btKGB3.ImageIndex = 3
        Me.btKGB3.ImageList = Me.ImageList1
        Me.btKGB3.Location = New System.Drawing.Point(464, 160)
        Me.btKGB3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btKGB3.Name = "btKGB3"
        Me.btKGB3.Size = New System.Drawing.Size(112, 37)
        Me.btKGB3.TabIndex = 396
        Me.btKGB3.Text = "Batal"
        Me.btKGB3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btKGB3.UseVisualStyleBackColor = True
        '
        'btKGB2
        '
        Me.btKGB2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btKGB2.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btKGB2.ForeColor = System.Drawing.Color.Black
        Me.btKGB2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btKGB2.ImageIndex = 2
        Me.btKGB2.ImageList = Me.ImageList1
        Me.btKGB2.Location = New System.Drawing.Point(342, 160)
        Me.btKGB2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btKGB2.Name = "btKGB2"
        Me.btKGB2.Size = New System.Drawing.Size(112, 37)
        Me.btKGB2.TabIndex = 395
        Me.btKGB2.Text = "Simpan"
        Me.btKGB2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btKGB2.UseVisualStyleBackColor = True
        '
        'btKGB1
        '
        Me.btKGB1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btKGB1.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btKGB1.ForeColor = System.Drawing.Color.Black
        Me.btKGB1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btKGB1.ImageIndex = 1
        Me.btKGB1.ImageList = Me.ImageList1
        Me.btKGB1.Location = New System.Drawing.Point(220, 160)
        Me.btKGB1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btKGB1.Name = "btKGB1"
        Me.btKGB1.Size = New System.Drawing.Size(112, 37)
        Me.btKGB1.TabIndex = 394
        Me.btKGB1.Text = "Ubah"
        Me.btKGB1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btKGB1.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.pDGVtgstam)
        Me.TabPage6.Controls.Add(Me.Panel10)
        Me.TabPage6.Location = New System.Drawing.Point(4, 29)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1327, 374)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Tugas Tambahan"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'pDGVtgstam
        '
        Me.pDGVtgstam.BackColor = System.Drawing.Color.MintCream
        Me.pDGVtgstam.Controls.Add(Me.DGVTgsTam)
        Me.pDGVtgstam.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pDGVtgstam.Location = New System.Drawing.Point(3, 298)
        Me.pDGVtgstam.Name = "pDGVtgstam"
        Me.pDGVtgstam.Size = New System.Drawing.Size(1321, 73)
        Me.pDGVtgstam.TabIndex = 5
        '
        'DGVTgsTam
        '
        Me.DGVTgsTam.AllowUserToAddRows = False
        Me.DGVTgsTam.AllowUserToDeleteRows = False
        Me.DGVTgsTam.AllowUserToOrderColumns = True
        Me.DGVTgsTam.BackgroundColor = System.Drawing.Color.LightSteelBlue
        Me.DGVTgsTam.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVTgsTam.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVTgsTam.EnableHeadersVisualStyles = False
        Me.DGVTgsTam.Location = New System.Drawing.Point(7, 6)
        Me.DGVTgsTam.Name = "DGVTgsTam"
        Me.DGVTgsTam.ReadOnly = True
        Me.DGVTgsTam.RowTemplate.Height = 28
        Me.DGVTgsTam.Size = New System.Drawing.Size(1321, 78)
        Me.DGVTgsTam.TabIndex = 4
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.MintCream
        Me.Panel10.Controls.Add(Me.tTgsTam2)
        Me.Panel10.Controls.Add(Me.lblTgsTam)
        Me.Panel10.Controls.Add(Me.tTgsTam1)
        Me.Panel10.Controls.Add(Me.Label168)
        Me.Panel10.Controls.Add(Me.dtTgsTam5)
        Me.Panel10.Controls.Add(Me.Label122)
        Me.Panel10.Controls.Add(Me.tTgsTam5)
        Me.Panel10.Controls.Add(Me.Label123)
        Me.Panel10.Controls.Add(Me.dtTgsTam4)
        Me.Panel10.Controls.Add(Me.Label124)
        Me.Panel10.Controls.Add(Me.dtTgsTam3)
        Me.Panel10.Controls.Add(Me.Label125)
        Me.Panel10.Controls.Add(Me.tTgsTam4)
        Me.Panel10.Controls.Add(Me.Label126)
        Me.Panel10.Controls.Add(Me.dtTgsTam2)
        Me.Panel10.Controls.Add(Me.Label129)
        Me.Panel10.Controls.Add(Me.dtTgsTam1)
        Me.Panel10.Controls.Add(Me.Label165)
        Me.Panel10.Controls.Add(Me.cbTgsTam3)
        Me.Panel10.Controls.Add(Me.Label166)
        Me.Panel10.Controls.Add(Me.tTgsTam3)
        Me.Panel10.Controls.Add(Me.Label167)
        Me.Panel10.Controls.Add(Me.dtTgsTam0)
        Me.Panel10.Controls.Add(Me.Label164)
        Me.Panel10.Controls.Add(Me.cbTgsTam2)
        Me.Panel10.Controls.Add(Me.Label163)
        Me.Panel10.Controls.Add(Me.cbTgsTam1)
        Me.Panel10.Controls.Add(Me.cbTgsTam0)
        Me.Panel10.Controls.Add(Me.tTgsTam0)
        Me.Panel10.Controls.Add(Me.Label127)
        Me.Panel10.Controls.Add(Me.Label128)
        Me.Panel10.Controls.Add(Me.btTgsTam0)
        Me.Panel10.Controls.Add(Me.TextBox10)
        Me.Panel10.Controls.Add(Me.btTgsTam4)
        Me.Panel10.Controls.Add(Me.btTgsTam3)
        Me.Panel10.Controls.Add(Me.btTgsTam2)
        Me.Panel10.Controls.Add(Me.btTgsTam1)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(3, 3)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1321, 295)
        Me.Panel10.TabIndex = 4
        '
        'tTgsTam2
        '
        Me.tTgsTam2.BackColor = System.Drawing.Color.GhostWhite
        Me.tTgsTam2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tTgsTam2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tTgsTam2.Location = New System.Drawing.Point(200, 79)
        Me.tTgsTam2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tTgsTam2.MaxLength = 100
        Me.tTgsTam2.Name = "tTgsTam2"
        Me.tTgsTam2.Size = New System.Drawing.Size(762, 26)
        Me.tTgsTam2.TabIndex = 449
        '
        'lblTgsTam
        '
        Me.lblTgsTam.AutoSize = True
        Me.lblTgsTam.BackColor = System.Drawing.Color.Transparent
        Me.lblTgsTam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTgsTam.ForeColor = System.Drawing.Color.Black
        Me.lblTgsTam.Location = New System.Drawing.Point(992, 232)
        Me.lblTgsTam.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTgsTam.Name = "lblTgsTam"
        Me.lblTgsTam.Size = New System.Drawing.Size(100, 20)
        Me.lblTgsTam.TabIndex = 491
        Me.lblTgsTam.Text = "Jumlah Baris"
        '
        'tTgsTam1
        '
        Me.tTgsTam1.BackColor = System.Drawing.Color.GhostWhite
        Me.tTgsTam1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tTgsTam1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tTgsTam1.Location = New System.Drawing.Point(204, 79)
        Me.tTgsTam1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tTgsTam1.MaxLength = 100
        Me.tTgsTam1.Name = "tTgsTam1"
        Me.tTgsTam1.Size = New System.Drawing.Size(21, 26)
        Me.tTgsTam1.TabIndex = 490
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.BackColor = System.Drawing.Color.Transparent
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.ForeColor = System.Drawing.Color.Black
        Me.Label168.Location = New System.Drawing.Point(841, 188)
        Me.Label168.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(121, 20)
        Me.Label168.TabIndex = 489
        Me.Label168.Text = "Masa Tugas s/d"
        Me.Label168.Visible = False
        '
        'dtTgsTam5
        '
        Me.dtTgsTam5.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtTgsTam5.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtTgsTam5.Enabled = False
        Me.dtTgsTam5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtTgsTam5.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtTgsTam5.Location = New System.Drawing.Point(847, 219)
        Me.dtTgsTam5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtTgsTam5.Name = "dtTgsTam5"
        Me.dtTgsTam5.Size = New System.Drawing.Size(115, 26)
        Me.dtTgsTam5.TabIndex = 488
        Me.dtTgsTam5.Visible = False
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.Color.Transparent
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.Black
        Me.Label122.Location = New System.Drawing.Point(602, 184)
        Me.Label122.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(40, 20)
        Me.Label122.TabIndex = 487
        Me.Label122.Text = "TGL"
        '
        'tTgsTam5
        '
        Me.tTgsTam5.BackColor = System.Drawing.Color.White
        Me.tTgsTam5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tTgsTam5.Location = New System.Drawing.Point(200, 181)
        Me.tTgsTam5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tTgsTam5.MaxLength = 100
        Me.tTgsTam5.Name = "tTgsTam5"
        Me.tTgsTam5.Size = New System.Drawing.Size(381, 26)
        Me.tTgsTam5.TabIndex = 476
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.BackColor = System.Drawing.Color.Transparent
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.Black
        Me.Label123.Location = New System.Drawing.Point(121, 184)
        Me.Label123.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(67, 20)
        Me.Label123.TabIndex = 486
        Me.Label123.Text = "NO SPP"
        '
        'dtTgsTam4
        '
        Me.dtTgsTam4.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtTgsTam4.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtTgsTam4.Enabled = False
        Me.dtTgsTam4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtTgsTam4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtTgsTam4.Location = New System.Drawing.Point(654, 181)
        Me.dtTgsTam4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtTgsTam4.Name = "dtTgsTam4"
        Me.dtTgsTam4.Size = New System.Drawing.Size(115, 26)
        Me.dtTgsTam4.TabIndex = 477
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.Color.Transparent
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.Black
        Me.Label124.Location = New System.Drawing.Point(791, 151)
        Me.Label124.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(40, 20)
        Me.Label124.TabIndex = 485
        Me.Label124.Text = "TGL"
        '
        'dtTgsTam3
        '
        Me.dtTgsTam3.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtTgsTam3.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtTgsTam3.Enabled = False
        Me.dtTgsTam3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtTgsTam3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtTgsTam3.Location = New System.Drawing.Point(847, 148)
        Me.dtTgsTam3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtTgsTam3.Name = "dtTgsTam3"
        Me.dtTgsTam3.Size = New System.Drawing.Size(115, 26)
        Me.dtTgsTam3.TabIndex = 475
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.Color.Transparent
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.Black
        Me.Label125.Location = New System.Drawing.Point(602, 151)
        Me.Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(40, 20)
        Me.Label125.TabIndex = 484
        Me.Label125.Text = "TMT"
        '
        'tTgsTam4
        '
        Me.tTgsTam4.BackColor = System.Drawing.Color.White
        Me.tTgsTam4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tTgsTam4.Location = New System.Drawing.Point(200, 148)
        Me.tTgsTam4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tTgsTam4.MaxLength = 100
        Me.tTgsTam4.Name = "tTgsTam4"
        Me.tTgsTam4.Size = New System.Drawing.Size(381, 26)
        Me.tTgsTam4.TabIndex = 473
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.BackColor = System.Drawing.Color.Transparent
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.Black
        Me.Label126.Location = New System.Drawing.Point(109, 151)
        Me.Label126.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(79, 20)
        Me.Label126.TabIndex = 483
        Me.Label126.Text = "NO SPMT"
        '
        'dtTgsTam2
        '
        Me.dtTgsTam2.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtTgsTam2.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtTgsTam2.Enabled = False
        Me.dtTgsTam2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtTgsTam2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtTgsTam2.Location = New System.Drawing.Point(654, 148)
        Me.dtTgsTam2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtTgsTam2.Name = "dtTgsTam2"
        Me.dtTgsTam2.Size = New System.Drawing.Size(115, 26)
        Me.dtTgsTam2.TabIndex = 474
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.BackColor = System.Drawing.Color.Transparent
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.Black
        Me.Label129.Location = New System.Drawing.Point(791, 117)
        Me.Label129.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(40, 20)
        Me.Label129.TabIndex = 482
        Me.Label129.Text = "TGL"
        '
        'dtTgsTam1
        '
        Me.dtTgsTam1.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtTgsTam1.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtTgsTam1.Enabled = False
        Me.dtTgsTam1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtTgsTam1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtTgsTam1.Location = New System.Drawing.Point(847, 114)
        Me.dtTgsTam1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtTgsTam1.Name = "dtTgsTam1"
        Me.dtTgsTam1.Size = New System.Drawing.Size(115, 26)
        Me.dtTgsTam1.TabIndex = 472
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.BackColor = System.Drawing.Color.Transparent
        Me.Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.ForeColor = System.Drawing.Color.Black
        Me.Label165.Location = New System.Drawing.Point(558, 47)
        Me.Label165.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(122, 20)
        Me.Label165.TabIndex = 481
        Me.Label165.Text = "Yg Menetapkan"
        '
        'cbTgsTam3
        '
        Me.cbTgsTam3.FormattingEnabled = True
        Me.cbTgsTam3.Items.AddRange(New Object() {"PRESIDEN RI", "MENTERI", "GUBERNUR JAWA TENGAH", "BUPATI PEMALANG", "LAINNYA"})
        Me.cbTgsTam3.Location = New System.Drawing.Point(695, 43)
        Me.cbTgsTam3.Name = "cbTgsTam3"
        Me.cbTgsTam3.Size = New System.Drawing.Size(267, 28)
        Me.cbTgsTam3.TabIndex = 480
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.BackColor = System.Drawing.Color.Transparent
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.Black
        Me.Label166.Location = New System.Drawing.Point(602, 117)
        Me.Label166.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(40, 20)
        Me.Label166.TabIndex = 479
        Me.Label166.Text = "TMT"
        '
        'tTgsTam3
        '
        Me.tTgsTam3.BackColor = System.Drawing.Color.White
        Me.tTgsTam3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tTgsTam3.Location = New System.Drawing.Point(200, 114)
        Me.tTgsTam3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tTgsTam3.MaxLength = 100
        Me.tTgsTam3.Name = "tTgsTam3"
        Me.tTgsTam3.Size = New System.Drawing.Size(381, 26)
        Me.tTgsTam3.TabIndex = 470
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.BackColor = System.Drawing.Color.Transparent
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.ForeColor = System.Drawing.Color.Black
        Me.Label167.Location = New System.Drawing.Point(131, 117)
        Me.Label167.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(57, 20)
        Me.Label167.TabIndex = 478
        Me.Label167.Text = "NO SK"
        '
        'dtTgsTam0
        '
        Me.dtTgsTam0.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtTgsTam0.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtTgsTam0.Enabled = False
        Me.dtTgsTam0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtTgsTam0.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtTgsTam0.Location = New System.Drawing.Point(654, 114)
        Me.dtTgsTam0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtTgsTam0.Name = "dtTgsTam0"
        Me.dtTgsTam0.Size = New System.Drawing.Size(115, 26)
        Me.dtTgsTam0.TabIndex = 471
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.BackColor = System.Drawing.Color.Transparent
        Me.Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.ForeColor = System.Drawing.Color.Black
        Me.Label164.Location = New System.Drawing.Point(95, 46)
        Me.Label164.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(99, 20)
        Me.Label164.TabIndex = 469
        Me.Label164.Text = "Nama Tugas"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbTgsTam2
        '
        Me.cbTgsTam2.BackColor = System.Drawing.Color.GhostWhite
        Me.cbTgsTam2.FormattingEnabled = True
        Me.cbTgsTam2.Items.AddRange(New Object() {"Jabatan Struktural", "Jabatan Fungsional Khusus", "Jabatan Fungsional Umum"})
        Me.cbTgsTam2.Location = New System.Drawing.Point(200, 43)
        Me.cbTgsTam2.Name = "cbTgsTam2"
        Me.cbTgsTam2.Size = New System.Drawing.Size(347, 28)
        Me.cbTgsTam2.TabIndex = 468
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.BackColor = System.Drawing.Color.Transparent
        Me.Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.ForeColor = System.Drawing.Color.Black
        Me.Label163.Location = New System.Drawing.Point(559, 11)
        Me.Label163.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(94, 20)
        Me.Label163.TabIndex = 467
        Me.Label163.Text = "Jenis Tugas"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbTgsTam1
        '
        Me.cbTgsTam1.BackColor = System.Drawing.Color.GhostWhite
        Me.cbTgsTam1.FormattingEnabled = True
        Me.cbTgsTam1.Items.AddRange(New Object() {"Jabatan Struktural", "Jabatan Fungsional Khusus", "Jabatan Fungsional Umum"})
        Me.cbTgsTam1.Location = New System.Drawing.Point(664, 7)
        Me.cbTgsTam1.Name = "cbTgsTam1"
        Me.cbTgsTam1.Size = New System.Drawing.Size(298, 28)
        Me.cbTgsTam1.TabIndex = 466
        '
        'cbTgsTam0
        '
        Me.cbTgsTam0.BackColor = System.Drawing.Color.GhostWhite
        Me.cbTgsTam0.FormattingEnabled = True
        Me.cbTgsTam0.Items.AddRange(New Object() {"Pengangkatan Pertama", "Penugasan Kembali", "Perpanjangan Masa Tugas", "Perpindahan", "Pemberhentian"})
        Me.cbTgsTam0.Location = New System.Drawing.Point(200, 7)
        Me.cbTgsTam0.Name = "cbTgsTam0"
        Me.cbTgsTam0.Size = New System.Drawing.Size(347, 28)
        Me.cbTgsTam0.TabIndex = 454
        '
        'tTgsTam0
        '
        Me.tTgsTam0.BackColor = System.Drawing.Color.White
        Me.tTgsTam0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tTgsTam0.Location = New System.Drawing.Point(258, 8)
        Me.tTgsTam0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tTgsTam0.MaxLength = 100
        Me.tTgsTam0.Name = "tTgsTam0"
        Me.tTgsTam0.Size = New System.Drawing.Size(16, 26)
        Me.tTgsTam0.TabIndex = 459
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.BackColor = System.Drawing.Color.Transparent
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.Black
        Me.Label127.Location = New System.Drawing.Point(56, 85)
        Me.Label127.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(117, 20)
        Me.Label127.TabIndex = 452
        Me.Label127.Text = "Unit Organisasi"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.BackColor = System.Drawing.Color.Transparent
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.Black
        Me.Label128.Location = New System.Drawing.Point(92, 11)
        Me.Label128.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(97, 20)
        Me.Label128.TabIndex = 451
        Me.Label128.Text = "Jenis Mutasi"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btTgsTam0
        '
        Me.btTgsTam0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btTgsTam0.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btTgsTam0.ForeColor = System.Drawing.Color.Black
        Me.btTgsTam0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btTgsTam0.ImageIndex = 0
        Me.btTgsTam0.ImageList = Me.ImageList1
        Me.btTgsTam0.Location = New System.Drawing.Point(100, 223)
        Me.btTgsTam0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btTgsTam0.Name = "btTgsTam0"
        Me.btTgsTam0.Size = New System.Drawing.Size(113, 37)
        Me.btTgsTam0.TabIndex = 397
        Me.btTgsTam0.Text = "Tambah"
        Me.btTgsTam0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btTgsTam0.UseVisualStyleBackColor = True
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.GhostWhite
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(129, 229)
        Me.TextBox10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox10.MaxLength = 3
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(33, 26)
        Me.TextBox10.TabIndex = 409
        '
        'btTgsTam4
        '
        Me.btTgsTam4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btTgsTam4.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btTgsTam4.ForeColor = System.Drawing.Color.Black
        Me.btTgsTam4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btTgsTam4.ImageIndex = 4
        Me.btTgsTam4.ImageList = Me.ImageList1
        Me.btTgsTam4.Location = New System.Drawing.Point(587, 223)
        Me.btTgsTam4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btTgsTam4.Name = "btTgsTam4"
        Me.btTgsTam4.Size = New System.Drawing.Size(112, 37)
        Me.btTgsTam4.TabIndex = 398
        Me.btTgsTam4.Text = "Hapus"
        Me.btTgsTam4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btTgsTam4.UseVisualStyleBackColor = True
        '
        'btTgsTam3
        '
        Me.btTgsTam3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btTgsTam3.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btTgsTam3.ForeColor = System.Drawing.Color.Black
        Me.btTgsTam3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btTgsTam3.ImageIndex = 3
        Me.btTgsTam3.ImageList = Me.ImageList1
        Me.btTgsTam3.Location = New System.Drawing.Point(467, 223)
        Me.btTgsTam3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btTgsTam3.Name = "btTgsTam3"
        Me.btTgsTam3.Size = New System.Drawing.Size(112, 37)
        Me.btTgsTam3.TabIndex = 396
        Me.btTgsTam3.Text = "Batal"
        Me.btTgsTam3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btTgsTam3.UseVisualStyleBackColor = True
        '
        'btTgsTam2
        '
        Me.btTgsTam2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btTgsTam2.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btTgsTam2.ForeColor = System.Drawing.Color.Black
        Me.btTgsTam2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btTgsTam2.ImageIndex = 2
        Me.btTgsTam2.ImageList = Me.ImageList1
        Me.btTgsTam2.Location = New System.Drawing.Point(345, 223)
        Me.btTgsTam2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btTgsTam2.Name = "btTgsTam2"
        Me.btTgsTam2.Size = New System.Drawing.Size(112, 37)
        Me.btTgsTam2.TabIndex = 395
        Me.btTgsTam2.Text = "Simpan"
        Me.btTgsTam2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btTgsTam2.UseVisualStyleBackColor = True
        '
        'btTgsTam1
        '
        Me.btTgsTam1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btTgsTam1.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btTgsTam1.ForeColor = System.Drawing.Color.Black
        Me.btTgsTam1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btTgsTam1.ImageIndex = 1
        Me.btTgsTam1.ImageList = Me.ImageList1
        Me.btTgsTam1.Location = New System.Drawing.Point(223, 223)
        Me.btTgsTam1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btTgsTam1.Name = "btTgsTam1"
        Me.btTgsTam1.Size = New System.Drawing.Size(112, 37)
        Me.btTgsTam1.TabIndex = 394
        Me.btTgsTam1.Text = "Ubah"
        Me.btTgsTam1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btTgsTam1.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.pKer1)
        Me.TabPage7.Controls.Add(Me.pKer0)
        Me.TabPage7.Location = New System.Drawing.Point(4, 29)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(1327, 374)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Riwayat Kerja"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'pKer1
        '
        Me.pKer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.pKer1.Controls.Add(Me.DGVRWKERJA)
        Me.pKer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pKer1.Location = New System.Drawing.Point(3, 223)
        Me.pKer1.Name = "pKer1"
        Me.pKer1.Size = New System.Drawing.Size(1321, 148)
        Me.pKer1.TabIndex = 3
        '
        'DGVRWKERJA
        '
        Me.DGVRWKERJA.AllowUserToAddRows = False
        Me.DGVRWKERJA.AllowUserToDeleteRows = False
        Me.DGVRWKERJA.BackgroundColor = System.Drawing.Color.Azure
        Me.DGVRWKERJA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVRWKERJA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVRWKERJA.EnableHeadersVisualStyles = False
        Me.DGVRWKERJA.Location = New System.Drawing.Point(123, 16)
        Me.DGVRWKERJA.Name = "DGVRWKERJA"
        Me.DGVRWKERJA.ReadOnly = True
        Me.DGVRWKERJA.RowTemplate.Height = 28
        Me.DGVRWKERJA.Size = New System.Drawing.Size(1198, 27)
        Me.DGVRWKERJA.TabIndex = 0
        '
        'pKer0
        '
        Me.pKer0.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.pKer0.Controls.Add(Me.tRwKerja4)
        Me.pKer0.Controls.Add(Me.cbKerja0)
        Me.pKer0.Controls.Add(Me.tRWkerja6)
        Me.pKer0.Controls.Add(Me.tRwKerja0)
        Me.pKer0.Controls.Add(Me.tRwKerja3)
        Me.pKer0.Controls.Add(Me.Label175)
        Me.pKer0.Controls.Add(Me.dtRwKerja1)
        Me.pKer0.Controls.Add(Me.btRwKerja0)
        Me.pKer0.Controls.Add(Me.lblRWKERJA)
        Me.pKer0.Controls.Add(Me.Label179)
        Me.pKer0.Controls.Add(Me.TextBox9)
        Me.pKer0.Controls.Add(Me.tRwKerja5)
        Me.pKer0.Controls.Add(Me.Label180)
        Me.pKer0.Controls.Add(Me.dtRwKerja0)
        Me.pKer0.Controls.Add(Me.tRwKerja1)
        Me.pKer0.Controls.Add(Me.Label183)
        Me.pKer0.Controls.Add(Me.btRwKerja4)
        Me.pKer0.Controls.Add(Me.btRwKerja3)
        Me.pKer0.Controls.Add(Me.btRwKerja2)
        Me.pKer0.Controls.Add(Me.btRwKerja1)
        Me.pKer0.Controls.Add(Me.tRwKerja2)
        Me.pKer0.Controls.Add(Me.btSRwKerja)
        Me.pKer0.Controls.Add(Me.Label184)
        Me.pKer0.Controls.Add(Me.Label185)
        Me.pKer0.Dock = System.Windows.Forms.DockStyle.Top
        Me.pKer0.Location = New System.Drawing.Point(3, 3)
        Me.pKer0.Name = "pKer0"
        Me.pKer0.Size = New System.Drawing.Size(1321, 220)
        Me.pKer0.TabIndex = 2
        '
        'tRwKerja4
        '
        Me.tRwKerja4.BackColor = System.Drawing.Color.GhostWhite
        Me.tRwKerja4.Enabled = False
        Me.tRwKerja4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tRwKerja4.Location = New System.Drawing.Point(186, 80)
        Me.tRwKerja4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tRwKerja4.MaxLength = 5
        Me.tRwKerja4.Name = "tRwKerja4"
        Me.tRwKerja4.Size = New System.Drawing.Size(1083, 26)
        Me.tRwKerja4.TabIndex = 114
        '
        'cbKerja0
        '
        Me.cbKerja0.Enabled = False
        Me.cbKerja0.FormattingEnabled = True
        Me.cbKerja0.Items.AddRange(New Object() {"Jabatan Struktural", "Jabatan Fungsional Tertentu", "Jabatan Pelaksana", "Tugas Tambahan"})
        Me.cbKerja0.Location = New System.Drawing.Point(146, 9)
        Me.cbKerja0.Name = "cbKerja0"
        Me.cbKerja0.Size = New System.Drawing.Size(380, 28)
        Me.cbKerja0.TabIndex = 413
        '
        'tRWkerja6
        '
        Me.tRWkerja6.BackColor = System.Drawing.Color.White
        Me.tRWkerja6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tRWkerja6.Location = New System.Drawing.Point(497, 10)
        Me.tRWkerja6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tRWkerja6.MaxLength = 100
        Me.tRWkerja6.Name = "tRWkerja6"
        Me.tRWkerja6.Size = New System.Drawing.Size(16, 26)
        Me.tRWkerja6.TabIndex = 439
        '
        'tRwKerja0
        '
        Me.tRwKerja0.BackColor = System.Drawing.Color.White
        Me.tRwKerja0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tRwKerja0.Location = New System.Drawing.Point(462, 10)
        Me.tRwKerja0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tRwKerja0.MaxLength = 100
        Me.tRwKerja0.Name = "tRwKerja0"
        Me.tRwKerja0.Size = New System.Drawing.Size(16, 26)
        Me.tRwKerja0.TabIndex = 438
        '
        'tRwKerja3
        '
        Me.tRwKerja3.BackColor = System.Drawing.Color.GhostWhite
        Me.tRwKerja3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tRwKerja3.Location = New System.Drawing.Point(186, 80)
        Me.tRwKerja3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tRwKerja3.MaxLength = 10
        Me.tRwKerja3.Name = "tRwKerja3"
        Me.tRwKerja3.Size = New System.Drawing.Size(91, 26)
        Me.tRwKerja3.TabIndex = 113
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.BackColor = System.Drawing.Color.Transparent
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.ForeColor = System.Drawing.Color.Black
        Me.Label175.Location = New System.Drawing.Point(731, 121)
        Me.Label175.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(40, 20)
        Me.Label175.TabIndex = 421
        Me.Label175.Text = "TGL"
        '
        'dtRwKerja1
        '
        Me.dtRwKerja1.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtRwKerja1.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtRwKerja1.Enabled = False
        Me.dtRwKerja1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtRwKerja1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtRwKerja1.Location = New System.Drawing.Point(784, 118)
        Me.dtRwKerja1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtRwKerja1.Name = "dtRwKerja1"
        Me.dtRwKerja1.Size = New System.Drawing.Size(115, 26)
        Me.dtRwKerja1.TabIndex = 120
        '
        'btRwKerja0
        '
        Me.btRwKerja0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btRwKerja0.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btRwKerja0.ForeColor = System.Drawing.Color.Black
        Me.btRwKerja0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btRwKerja0.ImageIndex = 0
        Me.btRwKerja0.ImageList = Me.ImageList1
        Me.btRwKerja0.Location = New System.Drawing.Point(147, 161)
        Me.btRwKerja0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btRwKerja0.Name = "btRwKerja0"
        Me.btRwKerja0.Size = New System.Drawing.Size(110, 37)
        Me.btRwKerja0.TabIndex = 111
        Me.btRwKerja0.Text = "Tambah"
        Me.btRwKerja0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btRwKerja0.UseVisualStyleBackColor = True
        '
        'lblRWKERJA
        '
        Me.lblRWKERJA.AutoSize = True
        Me.lblRWKERJA.BackColor = System.Drawing.Color.Transparent
        Me.lblRWKERJA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRWKERJA.ForeColor = System.Drawing.Color.Black
        Me.lblRWKERJA.Location = New System.Drawing.Point(773, 170)
        Me.lblRWKERJA.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRWKERJA.Name = "lblRWKERJA"
        Me.lblRWKERJA.Size = New System.Drawing.Size(100, 20)
        Me.lblRWKERJA.TabIndex = 411
        Me.lblRWKERJA.Text = "Jumlah Baris"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.BackColor = System.Drawing.Color.Transparent
        Me.Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.ForeColor = System.Drawing.Color.Black
        Me.Label179.Location = New System.Drawing.Point(548, 121)
        Me.Label179.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(40, 20)
        Me.Label179.TabIndex = 410
        Me.Label179.Text = "TMT"
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.GhostWhite
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(196, 167)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox9.MaxLength = 3
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(17, 26)
        Me.TextBox9.TabIndex = 409
        '
        'tRwKerja5
        '
        Me.tRwKerja5.BackColor = System.Drawing.Color.White
        Me.tRwKerja5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tRwKerja5.Location = New System.Drawing.Point(146, 118)
        Me.tRwKerja5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tRwKerja5.MaxLength = 100
        Me.tRwKerja5.Name = "tRwKerja5"
        Me.tRwKerja5.Size = New System.Drawing.Size(381, 26)
        Me.tRwKerja5.TabIndex = 118
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.BackColor = System.Drawing.Color.Transparent
        Me.Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.ForeColor = System.Drawing.Color.Black
        Me.Label180.Location = New System.Drawing.Point(77, 121)
        Me.Label180.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(57, 20)
        Me.Label180.TabIndex = 407
        Me.Label180.Text = "NO SK"
        '
        'dtRwKerja0
        '
        Me.dtRwKerja0.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtRwKerja0.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtRwKerja0.Enabled = False
        Me.dtRwKerja0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtRwKerja0.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtRwKerja0.Location = New System.Drawing.Point(600, 118)
        Me.dtRwKerja0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtRwKerja0.Name = "dtRwKerja0"
        Me.dtRwKerja0.Size = New System.Drawing.Size(115, 26)
        Me.dtRwKerja0.TabIndex = 119
        '
        'tRwKerja1
        '
        Me.tRwKerja1.BackColor = System.Drawing.Color.GhostWhite
        Me.tRwKerja1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tRwKerja1.Location = New System.Drawing.Point(186, 45)
        Me.tRwKerja1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tRwKerja1.MaxLength = 10
        Me.tRwKerja1.Name = "tRwKerja1"
        Me.tRwKerja1.Size = New System.Drawing.Size(91, 26)
        Me.tRwKerja1.TabIndex = 111
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.BackColor = System.Drawing.Color.Transparent
        Me.Label183.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.ForeColor = System.Drawing.Color.Black
        Me.Label183.Location = New System.Drawing.Point(67, 84)
        Me.Label183.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(67, 20)
        Me.Label183.TabIndex = 401
        Me.Label183.Text = "Jabatan"
        '
        'btRwKerja4
        '
        Me.btRwKerja4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btRwKerja4.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btRwKerja4.ForeColor = System.Drawing.Color.Black
        Me.btRwKerja4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btRwKerja4.ImageIndex = 4
        Me.btRwKerja4.ImageList = Me.ImageList1
        Me.btRwKerja4.Location = New System.Drawing.Point(646, 161)
        Me.btRwKerja4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btRwKerja4.Name = "btRwKerja4"
        Me.btRwKerja4.Size = New System.Drawing.Size(112, 37)
        Me.btRwKerja4.TabIndex = 115
        Me.btRwKerja4.Text = "Hapus"
        Me.btRwKerja4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btRwKerja4.UseVisualStyleBackColor = True
        '
        'btRwKerja3
        '
        Me.btRwKerja3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btRwKerja3.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btRwKerja3.ForeColor = System.Drawing.Color.Black
        Me.btRwKerja3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btRwKerja3.ImageIndex = 3
        Me.btRwKerja3.ImageList = Me.ImageList1
        Me.btRwKerja3.Location = New System.Drawing.Point(521, 161)
        Me.btRwKerja3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btRwKerja3.Name = "btRwKerja3"
        Me.btRwKerja3.Size = New System.Drawing.Size(112, 37)
        Me.btRwKerja3.TabIndex = 114
        Me.btRwKerja3.Text = "Batal"
        Me.btRwKerja3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btRwKerja3.UseVisualStyleBackColor = True
        '
        'btRwKerja2
        '
        Me.btRwKerja2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btRwKerja2.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btRwKerja2.ForeColor = System.Drawing.Color.Black
        Me.btRwKerja2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btRwKerja2.ImageIndex = 2
        Me.btRwKerja2.ImageList = Me.ImageList1
        Me.btRwKerja2.Location = New System.Drawing.Point(396, 161)
        Me.btRwKerja2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btRwKerja2.Name = "btRwKerja2"
        Me.btRwKerja2.Size = New System.Drawing.Size(112, 37)
        Me.btRwKerja2.TabIndex = 113
        Me.btRwKerja2.Text = "Simpan"
        Me.btRwKerja2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btRwKerja2.UseVisualStyleBackColor = True
        '
        'btRwKerja1
        '
        Me.btRwKerja1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btRwKerja1.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btRwKerja1.ForeColor = System.Drawing.Color.Black
        Me.btRwKerja1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    End Sub

End Class
