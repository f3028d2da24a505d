Partial Class frm43_Editor
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm43_Editor))
        Me.Label38.Text = "Ked."
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(670, 414)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(69, 20)
        Me.Label45.TabIndex = 284
        Me.Label45.Text = "TMT Gol"
        '
        'cb0
        '
        Me.cb0.BackColor = System.Drawing.Color.MintCream
        Me.cb0.Enabled = False
        Me.cb0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb0.FormattingEnabled = True
        Me.cb0.Location = New System.Drawing.Point(830, 127)
        Me.cb0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cb0.Name = "cb0"
        Me.cb0.Size = New System.Drawing.Size(154, 28)
        Me.cb0.TabIndex = 281
        '
        'dt05
        '
        Me.dt05.CalendarMonthBackground = System.Drawing.Color.GhostWhite
        Me.dt05.CalendarTitleBackColor = System.Drawing.Color.GhostWhite
        Me.dt05.Enabled = False
        Me.dt05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dt05.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt05.Location = New System.Drawing.Point(546, 460)
        Me.dt05.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dt05.Name = "dt05"
        Me.dt05.Size = New System.Drawing.Size(121, 26)
        Me.dt05.TabIndex = 248
        '
        'cb2
        '
        Me.cb2.BackColor = System.Drawing.Color.GhostWhite
        Me.cb2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb2.FormattingEnabled = True
        Me.cb2.Location = New System.Drawing.Point(454, 376)
        Me.cb2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cb2.Name = "cb2"
        Me.cb2.Size = New System.Drawing.Size(79, 28)
        Me.cb2.TabIndex = 241
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(60, 463)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(80, 20)
        Me.Label46.TabIndex = 273
        Me.Label46.Text = "No. SPMT"
        '
        'tx21
        '
        Me.tx21.BackColor = System.Drawing.Color.GhostWhite
        Me.tx21.Enabled = False
        Me.tx21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx21.Location = New System.Drawing.Point(786, 309)
        Me.tx21.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx21.Name = "tx21"
        Me.tx21.ReadOnly = True
        Me.tx21.Size = New System.Drawing.Size(394, 26)
        Me.tx21.TabIndex = 283
        '
        'dt04
        '
        Me.dt04.CalendarMonthBackground = System.Drawing.Color.GhostWhite
        Me.dt04.CalendarTitleBackColor = System.Drawing.Color.GhostWhite
        Me.dt04.Enabled = False
        Me.dt04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dt04.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt04.Location = New System.Drawing.Point(750, 411)
        Me.dt04.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dt04.Name = "dt04"
        Me.dt04.Size = New System.Drawing.Size(115, 26)
        Me.dt04.TabIndex = 246
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(391, 380)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(58, 20)
        Me.Label33.TabIndex = 281
        Me.Label33.Text = "Eselon"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(1045, 463)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(74, 20)
        Me.Label28.TabIndex = 350
        Me.Label28.Text = "Jml Anak"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(220, 414)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(68, 20)
        Me.Label16.TabIndex = 273
        Me.Label16.Text = "Pangkat"
        '
        'cb9
        '
        Me.cb9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb9.FormattingEnabled = True
        Me.cb9.Items.AddRange(New Object() {"Kawin", "Tidak Kawin", "Janda/Duda"})
        Me.cb9.Location = New System.Drawing.Point(820, 459)
        Me.cb9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cb9.Name = "cb9"
        Me.cb9.Size = New System.Drawing.Size(216, 28)
        Me.cb9.TabIndex = 344
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(681, 463)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(100, 20)
        Me.Label27.TabIndex = 349
        Me.Label27.Text = "Status Nikah"
        '
        'tx18
        '
        Me.tx18.BackColor = System.Drawing.Color.GhostWhite
        Me.tx18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx18.Location = New System.Drawing.Point(910, 274)
        Me.tx18.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx18.Name = "tx18"
        Me.tx18.ReadOnly = True
        Me.tx18.Size = New System.Drawing.Size(74, 26)
        Me.tx18.TabIndex = 238
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(66, 414)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(74, 20)
        Me.Label44.TabIndex = 272
        Me.Label44.Text = "Gol Akhir"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(785, 347)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(95, 20)
        Me.Label43.TabIndex = 278
        Me.Label43.Text = "Lokasi Kerja"
        Me.Label43.Visible = False
        '
        'tx31
        '
        Me.tx31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx31.Location = New System.Drawing.Point(1127, 460)
        Me.tx31.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx31.MaxLength = 2
        Me.tx31.Name = "tx31"
        Me.tx31.Size = New System.Drawing.Size(53, 26)
        Me.tx31.TabIndex = 250
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(569, 173)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 20)
        Me.Label15.TabIndex = 272
        Me.Label15.Text = "Gol Awal"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(554, 532)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(73, 20)
        Me.Label23.TabIndex = 346
        Me.Label23.Text = "Desa/Kel"
        '
        'tx22
        '
        Me.tx22.BackColor = System.Drawing.Color.GhostWhite
        Me.tx22.Enabled = False
        Me.tx22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx22.Location = New System.Drawing.Point(148, 344)
        Me.tx22.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx22.Name = "tx22"
        Me.tx22.ReadOnly = True
        Me.tx22.Size = New System.Drawing.Size(628, 26)
        Me.tx22.TabIndex = 283
        '
        'tx35
        '
        Me.tx35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx35.Location = New System.Drawing.Point(148, 529)
        Me.tx35.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx35.Name = "tx35"
        Me.tx35.Size = New System.Drawing.Size(401, 26)
        Me.tx35.TabIndex = 256
        '
        'cb8
        '
        Me.cb8.BackColor = System.Drawing.Color.GhostWhite
        Me.cb8.Enabled = False
        Me.cb8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb8.FormattingEnabled = True
        Me.cb8.Location = New System.Drawing.Point(697, 169)
        Me.cb8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cb8.Name = "cb8"
        Me.cb8.Size = New System.Drawing.Size(96, 28)
        Me.cb8.TabIndex = 271
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(81, 532)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(59, 20)
        Me.Label22.TabIndex = 345
        Me.Label22.Text = "Alamat"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(534, 380)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(67, 20)
        Me.Label20.TabIndex = 278
        Me.Label20.Text = "Jabatan"
        '
        'tx29
        '
        Me.tx29.BackColor = System.Drawing.Color.GhostWhite
        Me.tx29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx29.Location = New System.Drawing.Point(148, 460)
        Me.tx29.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx29.Name = "tx29"
        Me.tx29.ReadOnly = True
        Me.tx29.Size = New System.Drawing.Size(306, 26)
        Me.tx29.TabIndex = 247
        '
        'cb4
        '
        Me.cb4.BackColor = System.Drawing.SystemColors.Window
        Me.cb4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb4.FormattingEnabled = True
        Me.cb4.Location = New System.Drawing.Point(469, 494)
        Me.cb4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cb4.Name = "cb4"
        Me.cb4.Size = New System.Drawing.Size(185, 28)
        Me.cb4.TabIndex = 252
        '
        'dt00
        '
        Me.dt00.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dt00.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dt00.Enabled = False
        Me.dt00.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dt00.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt00.Location = New System.Drawing.Point(431, 128)
        Me.dt00.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dt00.Name = "dt00"
        Me.dt00.Size = New System.Drawing.Size(115, 26)
        Me.dt00.TabIndex = 224
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(401, 498)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 20)
        Me.Label8.TabIndex = 340
        Me.Label8.Text = "Agama"
        '
        'cb3
        '
        Me.cb3.BackColor = System.Drawing.Color.GhostWhite
        Me.cb3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb3.FormattingEnabled = True
        Me.cb3.Location = New System.Drawing.Point(148, 410)
        Me.cb3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cb3.Name = "cb3"
        Me.cb3.Size = New System.Drawing.Size(64, 28)
        Me.cb3.TabIndex = 243
        '
        'tx26
        '
        Me.tx26.BackColor = System.Drawing.Color.GhostWhite
        Me.tx26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx26.Location = New System.Drawing.Point(296, 411)
        Me.tx26.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx26.Name = "tx26"
        Me.tx26.ReadOnly = True
        Me.tx26.Size = New System.Drawing.Size(238, 26)
        Me.tx26.TabIndex = 270
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.Color.GhostWhite
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(948, 344)
        Me.TextBox26.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(232, 26)
        Me.TextBox26.TabIndex = 277
        Me.TextBox26.Visible = False
        '
        'tx25
        '
        Me.tx25.BackColor = System.Drawing.Color.GhostWhite
        Me.tx25.Enabled = False
        Me.tx25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx25.Location = New System.Drawing.Point(650, 377)
        Me.tx25.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx25.Name = "tx25"
        Me.tx25.ReadOnly = True
        Me.tx25.Size = New System.Drawing.Size(530, 26)
        Me.tx25.TabIndex = 277
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(20, 277)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(120, 20)
        Me.Label13.TabIndex = 243
        Me.Label13.Text = "Pnddk Akhir, Th"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(32, 380)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(108, 20)
        Me.Label19.TabIndex = 276
        Me.Label19.Text = "Jenis Jabatan"
        '
        'cb5
        '
        Me.cb5.BackColor = System.Drawing.Color.GhostWhite
        Me.cb5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb5.FormattingEnabled = True
        Me.cb5.Items.AddRange(New Object() {"-", "A", "B", "AB", "O"})
        Me.cb5.Location = New System.Drawing.Point(750, 494)
        Me.cb5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cb5.Name = "cb5"
        Me.cb5.Size = New System.Drawing.Size(69, 28)
        Me.cb5.TabIndex = 253
        '
        'cb7
        '
        Me.cb7.BackColor = System.Drawing.Color.GhostWhite
        Me.cb7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb7.FormattingEnabled = True
        Me.cb7.Items.AddRange(New Object() {"Struktural", "Fungsional Tertentu", "Fungsional Umum"})
        Me.cb7.Location = New System.Drawing.Point(183, 376)
        Me.cb7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cb7.Name = "cb7"
        Me.cb7.Size = New System.Drawing.Size(199, 28)
        Me.cb7.TabIndex = 275
        '
        'tx20
        '
        Me.tx20.BackColor = System.Drawing.Color.GhostWhite
        Me.tx20.Enabled = False
        Me.tx20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx20.Location = New System.Drawing.Point(296, 309)
        Me.tx20.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx20.Name = "tx20"
        Me.tx20.ReadOnly = True
        Me.tx20.Size = New System.Drawing.Size(480, 26)
        Me.tx20.TabIndex = 280
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(23, 312)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(117, 20)
        Me.Label41.TabIndex = 279
        Me.Label41.Text = "Unit Organisasi"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(45, 208)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(95, 20)
        Me.Label12.TabIndex = 241
        Me.Label12.Text = "Tk. Dik Awal"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cb1
        '
        Me.cb1.BackColor = System.Drawing.Color.MintCream
        Me.cb1.Enabled = False
        Me.cb1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb1.FormattingEnabled = True
        Me.cb1.Location = New System.Drawing.Point(147, 204)
        Me.cb1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cb1.Name = "cb1"
        Me.cb1.Size = New System.Drawing.Size(137, 28)
        Me.cb1.TabIndex = 232
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(435, 242)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 20)
        Me.Label11.TabIndex = 239
        Me.Label11.Text = "TMT"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dt03
        '
        Me.dt03.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dt03.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dt03.Enabled = False
        Me.dt03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dt03.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt03.Location = New System.Drawing.Point(482, 239)
        Me.dt03.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dt03.Name = "dt03"
        Me.dt03.Size = New System.Drawing.Size(116, 26)
        Me.dt03.TabIndex = 236
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(787, 208)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(66, 20)
        Me.Label40.TabIndex = 237
        Me.Label40.Text = "Tanggal"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(384, 173)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 20)
        Me.Label18.TabIndex = 237
        Me.Label18.Text = "TMT"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dt02
        '
        Me.dt02.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dt02.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dt02.Enabled = False
        Me.dt02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dt02.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt02.Location = New System.Drawing.Point(869, 205)
        Me.dt02.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dt02.Name = "dt02"
        Me.dt02.Size = New System.Drawing.Size(115, 26)
        Me.dt02.TabIndex = 234
        '
        'dt01
        '
        Me.dt01.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dt01.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dt01.Enabled = False
        Me.dt01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dt01.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt01.Location = New System.Drawing.Point(431, 170)
        Me.dt01.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dt01.Name = "dt01"
        Me.dt01.Size = New System.Drawing.Size(116, 26)
        Me.dt01.TabIndex = 228
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(547, 131)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(56, 20)
        Me.Label24.TabIndex = 234
        Me.Label24.Text = "Status"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cb6
        '
        Me.cb6.BackColor = System.Drawing.Color.GhostWhite
        Me.cb6.Enabled = False
        Me.cb6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb6.FormattingEnabled = True
        Me.cb6.Items.AddRange(New Object() {"CPNS", "PNS", "PPPK"})
        Me.cb6.Location = New System.Drawing.Point(645, 127)
        Me.cb6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cb6.Name = "cb6"
        Me.cb6.Size = New System.Drawing.Size(94, 28)
        Me.cb6.TabIndex = 232
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(840, 93)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(106, 20)
        Me.Label34.TabIndex = 230
        Me.Label34.Text = "Jenis Kelamin"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tx14
        '
        Me.tx14.BackColor = System.Drawing.Color.GhostWhite
        Me.tx14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx14.Location = New System.Drawing.Point(425, 205)
        Me.tx14.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx14.Name = "tx14"
        Me.tx14.ReadOnly = True
        Me.tx14.Size = New System.Drawing.Size(320, 26)
        Me.tx14.TabIndex = 233
        '
        'tx07
        '
        Me.tx07.BackColor = System.Drawing.Color.GhostWhite
        Me.tx07.Enabled = False
        Me.tx07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx07.Location = New System.Drawing.Point(192, 128)
        Me.tx07.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx07.Name = "tx07"
        Me.tx07.ReadOnly = True
        Me.tx07.Size = New System.Drawing.Size(225, 26)
        Me.tx07.TabIndex = 225
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(292, 208)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(125, 20)
        Me.Label39.TabIndex = 224
        Me.Label39.Text = "No. STTP Prajab"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(9, 131)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(131, 20)
        Me.Label42.TabIndex = 224
        Me.Label42.Text = "Tempat, Tgl Lahir"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tx03
        '
        Me.tx03.BackColor = System.Drawing.Color.GhostWhite
        Me.tx03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx03.Location = New System.Drawing.Point(864, 60)
        Me.tx03.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx03.Name = "tx03"
        Me.tx03.ReadOnly = True
        Me.tx03.Size = New System.Drawing.Size(120, 26)
        Me.tx03.TabIndex = 220
        '
        'tx04
        '
        Me.tx04.BackColor = System.Drawing.Color.GhostWhite
        Me.tx04.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tx04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx04.Location = New System.Drawing.Point(148, 93)
        Me.tx04.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx04.Name = "tx04"
        Me.tx04.ReadOnly = True
        Me.tx04.Size = New System.Drawing.Size(604, 26)
        Me.tx04.TabIndex = 221
        '
        'tx02
        '
        Me.tx02.BackColor = System.Drawing.Color.GhostWhite
        Me.tx02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx02.Location = New System.Drawing.Point(688, 60)
        Me.tx02.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx02.Name = "tx02"
        Me.tx02.ReadOnly = True
        Me.tx02.Size = New System.Drawing.Size(64, 26)
        Me.tx02.TabIndex = 219
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(779, 63)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(76, 20)
        Me.Label53.TabIndex = 220
        Me.Label53.Text = "Belakang"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(584, 63)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(97, 20)
        Me.Label54.TabIndex = 220
        Me.Label54.Text = "Gelar depan"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(89, 96)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(51, 20)
        Me.Label55.TabIndex = 220
        Me.Label55.Text = "Nama"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tx01
        '
        Me.tx01.BackColor = System.Drawing.Color.GhostWhite
        Me.tx01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx01.Location = New System.Drawing.Point(477, 60)
        Me.tx01.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx01.MaxLength = 9
        Me.tx01.Name = "tx01"
        Me.tx01.Size = New System.Drawing.Size(102, 26)
        Me.tx01.TabIndex = 218
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(394, 63)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(79, 20)
        Me.Label56.TabIndex = 218
        Me.Label56.Text = "NIP Lama"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tx00
        '
        Me.tx00.BackColor = System.Drawing.Color.GhostWhite
        Me.tx00.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx00.Location = New System.Drawing.Point(148, 60)
        Me.tx00.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tx00.MaxLength = 18
        Me.tx00.Name = "tx00"
        Me.tx00.Size = New System.Drawing.Size(234, 26)
        Me.tx00.TabIndex = 217
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(67, 63)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(73, 20)
        Me.Label57.TabIndex = 216
        Me.Label57.Text = "NIP Baru"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.Panel5.Controls.Add(Me.PicL0)
        Me.Panel5.Controls.Add(Me.Label7)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1335, 35)
        Me.Panel5.TabIndex = 4
        '
        'PicL0
        '
        Me.PicL0.Dock = System.Windows.Forms.DockStyle.Left
        Me.PicL0.Image = My.Resources.Resources.BlackRightArrowTua
        Me.PicL0.Location = New System.Drawing.Point(0, 0)
        Me.PicL0.Name = "PicL0"
        Me.PicL0.Size = New System.Drawing.Size(35, 35)
        Me.PicL0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicL0.TabIndex = 308
        Me.PicL0.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(50, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(171, 28)
        Me.Label7.TabIndex = 307
        Me.Label7.Text = "Informasi Personal"
        '
        'frm43_Editor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1839, 1050)
        Me.Controls.Add(Me.pMain0)
        Me.Controls.Add(Me.pLeft0)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm43_Editor"
        Me.Text = "Sistem Informasi Manajemen Pegawai"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pTop.ResumeLayout(False)
        Me.pTop.PerformLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pLeft0.ResumeLayout(False)
        Me.pDGV0.ResumeLayout(False)
        CType(Me.DGV0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pLeft2.ResumeLayout(False)
        Me.pLeft2.PerformLayout()
        Me.pLeft1.ResumeLayout(False)
        Me.pLeft1.PerformLayout()
        CType(Me.PicC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pMain0.ResumeLayout(False)
        Me.p0Disiplin.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PicL3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.p0Keluarga.ResumeLayout(False)
        Me.TabKeluarga.ResumeLayout(False)
        Me.TabOrtu.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        CType(Me.grdPar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.TabIstri.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        CType(Me.grdIstri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.pKet.ResumeLayout(False)
        Me.pKet.PerformLayout()
        Me.TabAnak.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        CType(Me.grdAnak, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PicL2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.p0Riwayat.ResumeLayout(False)
        Me.tabRW.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.pDik1.ResumeLayout(False)
        CType(Me.DGVdik, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pDik0.ResumeLayout(False)
        Me.pDik0.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.pJab1.ResumeLayout(False)
        CType(Me.DGVjab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pJab0.ResumeLayout(False)
        Me.pJab0.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.pGol1.ResumeLayout(False)
        CType(Me.DGVgol, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pGol0.ResumeLayout(False)
        Me.pGol0.PerformLayout()
        Me.pGolFun.ResumeLayout(False)
        Me.pGolFun.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.pLatTek.ResumeLayout(False)
        Me.pLatTek1.ResumeLayout(False)
        Me.pDGVlatTek.ResumeLayout(False)
        CType(Me.DGVlatTek, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.PicLatTek, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pLatPim.ResumeLayout(False)
        Me.pLatPim0.ResumeLayout(False)
        Me.pDGVlatpim.ResumeLayout(False)
        CType(Me.DGVLatPim, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.picLatPim, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.pGridKGB.ResumeLayout(False)
        CType(Me.DGVkgb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.pDGVtgstam.ResumeLayout(False)
        CType(Me.DGVTgsTam, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.pKer1.ResumeLayout(False)
        CType(Me.DGVRWKERJA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pKer0.ResumeLayout(False)
        Me.pKer0.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PicL1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.p0Personal.ResumeLayout(False)
        Me.pP1.ResumeLayout(False)
        Me.pP1.PerformLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pKontrol.ResumeLayout(False)
        Me.pSuperAdmin.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PicL0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
