Partial Class frm43_Editor
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'cbPar2
        '
        Me.cbPar2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPar2.FormattingEnabled = True
        Me.cbPar2.Items.AddRange(New Object() {"HIDUP", "MENINGGAL"})
        Me.cbPar2.Location = New System.Drawing.Point(584, 165)
        Me.cbPar2.Name = "cbPar2"
        Me.cbPar2.Size = New System.Drawing.Size(182, 33)
        Me.cbPar2.TabIndex = 244
        '
        'cbPar1
        '
        Me.cbPar1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPar1.FormattingEnabled = True
        Me.cbPar1.Items.AddRange(New Object() {"AYAH", "IBU"})
        Me.cbPar1.Location = New System.Drawing.Point(204, 165)
        Me.cbPar1.Name = "cbPar1"
        Me.cbPar1.Size = New System.Drawing.Size(235, 33)
        Me.cbPar1.TabIndex = 244
        '
        'cbPar0
        '
        Me.cbPar0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPar0.FormattingEnabled = True
        Me.cbPar0.Items.AddRange(New Object() {"PNS", "TNI", "POLRI", "BUMN/BUMD", "SWASTA", "PENGUSAHA", "PETANI", "PEDAGANG", "LAINNYA"})
        Me.cbPar0.Location = New System.Drawing.Point(204, 28)
        Me.cbPar0.Name = "cbPar0"
        Me.cbPar0.Size = New System.Drawing.Size(188, 33)
        Me.cbPar0.TabIndex = 244
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(801, 35)
        Me.Label131.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(107, 25)
        Me.Label131.TabIndex = 243
        Me.Label131.Text = "Pendidikan :"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(802, 212)
        Me.Label132.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(106, 25)
        Me.Label132.TabIndex = 243
        Me.Label132.Text = "Kabupaten :"
        Me.Label132.Visible = False
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.BackColor = System.Drawing.Color.Transparent
        Me.Label133.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(753, 122)
        Me.Label133.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(155, 25)
        Me.Label133.TabIndex = 242
        Me.Label133.Text = "Alamat Desa/Kel. :"
        Me.Label133.Visible = False
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.BackColor = System.Drawing.Color.Transparent
        Me.Label134.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(825, 77)
        Me.Label134.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(83, 25)
        Me.Label134.TabIndex = 242
        Me.Label134.Text = "No. KTP :"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(406, 32)
        Me.Label135.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(132, 25)
        Me.Label135.TabIndex = 241
        Me.Label135.Text = "NIP / Jika PNS :"
        '
        'tPar10
        '
        Me.tPar10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tPar10.Location = New System.Drawing.Point(1168, 118)
        Me.tPar10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tPar10.Name = "tPar10"
        Me.tPar10.Size = New System.Drawing.Size(26, 31)
        Me.tPar10.TabIndex = 240
        Me.tPar10.Visible = False
        '
        'tPar9
        '
        Me.tPar9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tPar9.Location = New System.Drawing.Point(525, 118)
        Me.tPar9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tPar9.Name = "tPar9"
        Me.tPar9.Size = New System.Drawing.Size(28, 31)
        Me.tPar9.TabIndex = 240
        '
        'tPar8
        '
        Me.tPar8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tPar8.Location = New System.Drawing.Point(916, 209)
        Me.tPar8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tPar8.Name = "tPar8"
        Me.tPar8.Size = New System.Drawing.Size(235, 31)
        Me.tPar8.TabIndex = 240
        Me.tPar8.Visible = False
        '
        'tPar7
        '
        Me.tPar7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tPar7.Location = New System.Drawing.Point(916, 165)
        Me.tPar7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tPar7.Name = "tPar7"
        Me.tPar7.Size = New System.Drawing.Size(235, 31)
        Me.tPar7.TabIndex = 240
        Me.tPar7.Visible = False
        '
        'tPar6
        '
        Me.tPar6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tPar6.Location = New System.Drawing.Point(916, 118)
        Me.tPar6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tPar6.Name = "tPar6"
        Me.tPar6.Size = New System.Drawing.Size(235, 31)
        Me.tPar6.TabIndex = 240
        Me.tPar6.Visible = False
        '
        'tPar1
        '
        Me.tPar1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tPar1.Location = New System.Drawing.Point(548, 29)
        Me.tPar1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tPar1.Name = "tPar1"
        Me.tPar1.Size = New System.Drawing.Size(218, 31)
        Me.tPar1.TabIndex = 239
        '
        'tPar0
        '
        Me.tPar0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tPar0.Location = New System.Drawing.Point(548, 29)
        Me.tPar0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tPar0.Name = "tPar0"
        Me.tPar0.Size = New System.Drawing.Size(66, 31)
        Me.tPar0.TabIndex = 239
        '
        'tPar5
        '
        Me.tPar5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tPar5.Location = New System.Drawing.Point(916, 74)
        Me.tPar5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tPar5.Name = "tPar5"
        Me.tPar5.Size = New System.Drawing.Size(235, 31)
        Me.tPar5.TabIndex = 238
        '
        'tPar3
        '
        Me.tPar3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tPar3.Location = New System.Drawing.Point(204, 118)
        Me.tPar3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tPar3.Name = "tPar3"
        Me.tPar3.Size = New System.Drawing.Size(295, 31)
        Me.tPar3.TabIndex = 237
        '
        'tPar4
        '
        Me.tPar4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tPar4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tPar4.Location = New System.Drawing.Point(916, 29)
        Me.tPar4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tPar4.MaxLength = 10
        Me.tPar4.Name = "tPar4"
        Me.tPar4.Size = New System.Drawing.Size(374, 31)
        Me.tPar4.TabIndex = 236
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(801, 168)
        Me.Label136.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(107, 25)
        Me.Label136.TabIndex = 235
        Me.Label136.Text = "Kecamatan :"
        Me.Label136.Visible = False
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(453, 168)
        Me.Label137.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(123, 25)
        Me.Label137.TabIndex = 233
        Me.Label137.Text = "Status Hidup :"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(46, 122)
        Me.Label138.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(147, 25)
        Me.Label138.TabIndex = 234
        Me.Label138.Text = "Tempat, tgl lahir :"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(51, 168)
        Me.Label139.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(142, 25)
        Me.Label139.TabIndex = 233
        Me.Label139.Text = "Status Keluarga :"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(98, 32)
        Me.Label140.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(95, 25)
        Me.Label140.TabIndex = 232
        Me.Label140.Text = "Pekerjaan :"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(40, 77)
        Me.Label141.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(153, 25)
        Me.Label141.TabIndex = 232
        Me.Label141.Text = "Nama Orang tua :"
        '
        'tPar2
        '
        Me.tPar2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tPar2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tPar2.Location = New System.Drawing.Point(204, 74)
        Me.tPar2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tPar2.Name = "tPar2"
        Me.tPar2.Size = New System.Drawing.Size(458, 31)
        Me.tPar2.TabIndex = 231
        '
        'TabIstri
        '
        Me.TabIstri.Controls.Add(Me.Panel13)
        Me.TabIstri.Controls.Add(Me.Panel14)
        Me.TabIstri.Location = New System.Drawing.Point(4, 34)
        Me.TabIstri.Name = "TabIstri"
        Me.TabIstri.Padding = New System.Windows.Forms.Padding(3)
        Me.TabIstri.Size = New System.Drawing.Size(1327, 33)
        Me.TabIstri.TabIndex = 1
        Me.TabIstri.Text = "Data Suami / Istri"
        Me.TabIstri.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.grdIstri)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(3, 292)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1321, 0)
        Me.Panel13.TabIndex = 238
        '
        'grdIstri
        '
        Me.grdIstri.AllowUserToAddRows = False
        Me.grdIstri.AllowUserToDeleteRows = False
        Me.grdIstri.AllowUserToOrderColumns = True
        Me.grdIstri.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdIstri.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdIstri.EnableHeadersVisualStyles = False
        Me.grdIstri.Location = New System.Drawing.Point(0, 0)
        Me.grdIstri.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grdIstri.Name = "grdIstri"
        Me.grdIstri.ReadOnly = True
        Me.grdIstri.Size = New System.Drawing.Size(1321, 0)
        Me.grdIstri.TabIndex = 219
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel14.Controls.Add(Me.bI4)
        Me.Panel14.Controls.Add(Me.tIs9)
        Me.Panel14.Controls.Add(Me.chkIstri)
        Me.Panel14.Controls.Add(Me.Button2)
        Me.Panel14.Controls.Add(Me.pKet)
        Me.Panel14.Controls.Add(Me.cbI0)
        Me.Panel14.Controls.Add(Me.Bi5)
        Me.Panel14.Controls.Add(Me.tKabLhr)
        Me.Panel14.Controls.Add(Me.tIs3)
        Me.Panel14.Controls.Add(Me.Label145)
        Me.Panel14.Controls.Add(Me.dtI1)
        Me.Panel14.Controls.Add(Me.dtI0)
        Me.Panel14.Controls.Add(Me.bI3)
        Me.Panel14.Controls.Add(Me.bI2)
        Me.Panel14.Controls.Add(Me.bI0)
        Me.Panel14.Controls.Add(Me.bI1)
        Me.Panel14.Controls.Add(Me.Label146)
        Me.Panel14.Controls.Add(Me.tIs1)
        Me.Panel14.Controls.Add(Me.tIs0)
        Me.Panel14.Controls.Add(Me.Label147)
        Me.Panel14.Controls.Add(Me.Label148)
        Me.Panel14.Controls.Add(Me.tIs5)
        Me.Panel14.Controls.Add(Me.Label149)
        Me.Panel14.Controls.Add(Me.tIs4)
        Me.Panel14.Controls.Add(Me.tIs7)
        Me.Panel14.Controls.Add(Me.Label150)
        Me.Panel14.Controls.Add(Me.Label151)
        Me.Panel14.Controls.Add(Me.Label152)
        Me.Panel14.Controls.Add(Me.tIs6)
        Me.Panel14.Controls.Add(Me.Label153)
        Me.Panel14.Controls.Add(Me.tIs2)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel14.Location = New System.Drawing.Point(3, 3)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(1321, 289)
        Me.Panel14.TabIndex = 237
        '
        'bI4
        '
        Me.bI4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bI4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bI4.Location = New System.Drawing.Point(861, 240)
        Me.bI4.Name = "bI4"
        Me.bI4.Size = New System.Drawing.Size(158, 42)
        Me.bI4.TabIndex = 352
        Me.bI4.Text = "Hapus"
        Me.bI4.UseVisualStyleBackColor = True
        '
        'tIs9
        '
        Me.tIs9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tIs9.Location = New System.Drawing.Point(974, 242)
        Me.tIs9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tIs9.Name = "tIs9"
        Me.tIs9.Size = New System.Drawing.Size(36, 31)
        Me.tIs9.TabIndex = 375
        '
        'chkIstri
        '
        Me.chkIstri.AutoSize = True
        Me.chkIstri.Location = New System.Drawing.Point(1053, 248)
        Me.chkIstri.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.chkIstri.Name = "chkIstri"
        Me.chkIstri.Size = New System.Drawing.Size(225, 29)
        Me.chkIstri.TabIndex = 374
        Me.chkIstri.Text = "Calon Penerima Pensiun"
        Me.chkIstri.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(706, 48)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(62, 42)
        Me.Button2.TabIndex = 362
        Me.Button2.Text = "Cari"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'pKet
        '
        Me.pKet.Controls.Add(Me.cbI1)
        Me.pKet.Controls.Add(Me.Label142)
        Me.pKet.Controls.Add(Me.dtI2)
        Me.pKet.Controls.Add(Me.Label143)
        Me.pKet.Controls.Add(Me.Label144)
        Me.pKet.Controls.Add(Me.tIs8)
        Me.pKet.Location = New System.Drawing.Point(30, 178)
        Me.pKet.Name = "pKet"
        Me.pKet.Size = New System.Drawing.Size(1100, 55)
        Me.pKet.TabIndex = 361
        '
        'cbI1
        '
        Me.cbI1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbI1.FormattingEnabled = True
        Me.cbI1.Items.AddRange(New Object() {"Suami/Istri", "Cerai", "Meninggal Dunia"})
        Me.cbI1.Location = New System.Drawing.Point(176, 12)
        Me.cbI1.Name = "cbI1"
        Me.cbI1.Size = New System.Drawing.Size(184, 33)
        Me.cbI1.TabIndex = 361
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(4, 15)
        Me.Label142.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(159, 25)
        Me.Label142.TabIndex = 360
        Me.Label142.Text = "Status Suami/Istri :"
        '
        'dtI2
        '
        Me.dtI2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtI2.Location = New System.Drawing.Point(908, 9)
        Me.dtI2.Name = "dtI2"
        Me.dtI2.Size = New System.Drawing.Size(150, 31)
        Me.dtI2.TabIndex = 359
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(814, 12)
        Me.Label143.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(82, 25)
        Me.Label143.TabIndex = 358
        Me.Label143.Text = "Tanggal :"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(372, 12)
        Me.Label144.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(91, 25)
        Me.Label144.TabIndex = 357
        Me.Label144.Text = "No Surat :"
        '
        'tIs8
        '
        Me.tIs8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tIs8.Location = New System.Drawing.Point(474, 9)
        Me.tIs8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tIs8.Name = "tIs8"
        Me.tIs8.Size = New System.Drawing.Size(264, 31)
        Me.tIs8.TabIndex = 356
        '
        'cbI0
        '
        Me.cbI0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbI0.FormattingEnabled = True
        Me.cbI0.Items.AddRange(New Object() {"PNS", "TNI", "POLRI", "BUMN/BUMD", "SWASTA", "PENGUSAHA", "PETANI", "PEDAGANG", "LAINNYA"})
        Me.cbI0.Location = New System.Drawing.Point(206, 12)
        Me.cbI0.Name = "cbI0"
        Me.cbI0.Size = New System.Drawing.Size(188, 33)
        Me.cbI0.TabIndex = 360
        '
        'Bi5
        '
        Me.Bi5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bi5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bi5.Location = New System.Drawing.Point(486, 89)
        Me.Bi5.Name = "Bi5"
        Me.Bi5.Size = New System.Drawing.Size(62, 42)
        Me.Bi5.TabIndex = 359
        Me.Bi5.Text = "Cari"
        Me.Bi5.UseVisualStyleBackColor = True
        '
        'tKabLhr
        '
        Me.tKabLhr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tKabLhr.Location = New System.Drawing.Point(496, 95)
        Me.tKabLhr.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tKabLhr.Name = "tKabLhr"
        Me.tKabLhr.Size = New System.Drawing.Size(28, 31)
        Me.tKabLhr.TabIndex = 358
        '
        'tIs3
        '
        Me.tIs3.Enabled = False
        Me.tIs3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tIs3.Location = New System.Drawing.Point(206, 95)
        Me.tIs3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tIs3.Name = "tIs3"
        Me.tIs3.Size = New System.Drawing.Size(260, 31)
        Me.tIs3.TabIndex = 357
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(46, 98)
        Me.Label145.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(147, 25)
        Me.Label145.TabIndex = 356
        Me.Label145.Text = "Tempat, tgl lahir :"
        '
        'dtI1
        '
        Me.dtI1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtI1.Location = New System.Drawing.Point(938, 95)
        Me.dtI1.Name = "dtI1"
        Me.dtI1.Size = New System.Drawing.Size(150, 31)
        Me.dtI1.TabIndex = 355
        '
        'dtI0
        '
        Me.dtI0.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtI0.Location = New System.Drawing.Point(562, 95)
        Me.dtI0.Name = "dtI0"
        Me.dtI0.Size = New System.Drawing.Size(150, 31)
        Me.dtI0.TabIndex = 355
        '
        'bI3
        '
        Me.bI3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bI3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bI3.Location = New System.Drawing.Point(698, 240)
        Me.bI3.Name = "bI3"
        Me.bI3.Size = New System.Drawing.Size(158, 42)
        Me.bI3.TabIndex = 352
        Me.bI3.Text = "Batal"
        Me.bI3.UseVisualStyleBackColor = True
        '
        'bI2
        '
        Me.bI2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bI2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bI2.Location = New System.Drawing.Point(532, 240)
        Me.bI2.Name = "bI2"
        Me.bI2.Size = New System.Drawing.Size(158, 42)
        Me.bI2.TabIndex = 353
        Me.bI2.Text = "Simpan"
        Me.bI2.UseVisualStyleBackColor = True
        '
        'bI0
        '
        Me.bI0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bI0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bI0.Location = New System.Drawing.Point(206, 240)
        Me.bI0.Name = "bI0"
        Me.bI0.Size = New System.Drawing.Size(158, 42)
        Me.bI0.TabIndex = 354
        Me.bI0.Text = "Tambah"
        Me.bI0.UseVisualStyleBackColor = True
        '
        'bI1
        '
        Me.bI1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bI1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bI1.Location = New System.Drawing.Point(369, 240)
        Me.bI1.Name = "bI1"
        Me.bI1.Size = New System.Drawing.Size(158, 42)
        Me.bI1.TabIndex = 354
        Me.bI1.Text = "Ubah"
        Me.bI1.UseVisualStyleBackColor = True
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(408, 17)
        Me.Label146.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(132, 25)
        Me.Label146.TabIndex = 259
        Me.Label146.Text = "NIP / Jika PNS :"
        '
        'tIs1
        '
        Me.tIs1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tIs1.Location = New System.Drawing.Point(548, 14)
        Me.tIs1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tIs1.Name = "tIs1"
        Me.tIs1.Size = New System.Drawing.Size(220, 31)
        Me.tIs1.TabIndex = 257
        '
        'tIs0
        '
        Me.tIs0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tIs0.Location = New System.Drawing.Point(548, 14)
        Me.tIs0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tIs0.Name = "tIs0"
        Me.tIs0.Size = New System.Drawing.Size(66, 31)
        Me.tIs0.TabIndex = 258
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(99, 17)
        Me.Label147.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(95, 25)
        Me.Label147.TabIndex = 256
        Me.Label147.Text = "Pekerjaan :"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(796, 17)
        Me.Label148.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(129, 25)
        Me.Label148.TabIndex = 254
        Me.Label148.Text = "Suami/Istri ke :"
        '
        'tIs5
        '
        Me.tIs5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tIs5.Location = New System.Drawing.Point(938, 14)
        Me.tIs5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tIs5.Name = "tIs5"
        Me.tIs5.Size = New System.Drawing.Size(72, 31)
        Me.tIs5.TabIndex = 253
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(790, 57)
        Me.Label149.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(136, 25)
        Me.Label149.TabIndex = 249
        Me.Label149.Text = "No Akta Nikah :"
        '
        'tIs4
        '
        Me.tIs4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tIs4.Location = New System.Drawing.Point(206, 138)
        Me.tIs4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tIs4.Name = "tIs4"
        Me.tIs4.Size = New System.Drawing.Size(260, 31)
        Me.tIs4.TabIndex = 247
        '
        'tIs7
        '
        Me.tIs7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tIs7.Location = New System.Drawing.Point(938, 138)
        Me.tIs7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tIs7.Name = "tIs7"
        Me.tIs7.Size = New System.Drawing.Size(204, 31)
        Me.tIs7.TabIndex = 247
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(111, 142)
        Me.Label150.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(83, 25)
        Me.Label150.TabIndex = 242
        Me.Label150.Text = "NIK KTP :"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(830, 98)
        Me.Label151.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(97, 25)
        Me.Label151.TabIndex = 244
        Me.Label151.Text = "Tgl. Nikah :"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(808, 142)
        Me.Label152.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(118, 25)
        Me.Label152.TabIndex = 242
        Me.Label152.Text = "Karis / Karsu :"
        '
        'tIs6
        '
        Me.tIs6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tIs6.Location = New System.Drawing.Point(938, 54)
        Me.tIs6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tIs6.Name = "tIs6"
        Me.tIs6.Size = New System.Drawing.Size(289, 31)
        Me.tIs6.TabIndex = 241
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(126, 57)
        Me.Label153.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(68, 25)
        Me.Label153.TabIndex = 240
        Me.Label153.Text = "Nama :"
        '
        'tIs2
        '
        Me.tIs2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tIs2.Location = New System.Drawing.Point(206, 54)
        Me.tIs2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tIs2.Name = "tIs2"
        Me.tIs2.Size = New System.Drawing.Size(402, 31)
        Me.tIs2.TabIndex = 237
        '
        'TabAnak
        '
        Me.TabAnak.Controls.Add(Me.Panel15)
        Me.TabAnak.Controls.Add(Me.Panel16)
        Me.TabAnak.Location = New System.Drawing.Point(4, 34)
        Me.TabAnak.Name = "TabAnak"
        Me.TabAnak.Padding = New System.Windows.Forms.Padding(3)
        Me.TabAnak.Size = New System.Drawing.Size(1327, 33)
        Me.TabAnak.TabIndex = 2
        Me.TabAnak.Text = "Data Anak"
        Me.TabAnak.UseVisualStyleBackColor = True
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.grdAnak)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel15.Location = New System.Drawing.Point(3, 286)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(1321, 0)
        Me.Panel15.TabIndex = 224
        '
        'grdAnak
        '
        Me.grdAnak.AllowUserToAddRows = False
        Me.grdAnak.AllowUserToDeleteRows = False
        Me.grdAnak.AllowUserToOrderColumns = True
        Me.grdAnak.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdAnak.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdAnak.EnableHeadersVisualStyles = False
        Me.grdAnak.Location = New System.Drawing.Point(0, 0)
        Me.grdAnak.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grdAnak.Name = "grdAnak"
        Me.grdAnak.ReadOnly = True
        Me.grdAnak.Size = New System.Drawing.Size(1321, 0)
        Me.grdAnak.TabIndex = 223
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel16.Controls.Add(Me.bA4)
        Me.Panel16.Controls.Add(Me.tAnak6)
        Me.Panel16.Controls.Add(Me.chkAnak)
        Me.Panel16.Controls.Add(Me.cAnak3)
        Me.Panel16.Controls.Add(Me.cAnak4)
        Me.Panel16.Controls.Add(Me.Label154)
        Me.Panel16.Controls.Add(Me.Label155)
        Me.Panel16.Controls.Add(Me.tAnak3)
        Me.Panel16.Controls.Add(Me.Label156)
        Me.Panel16.Controls.Add(Me.bA5)
        Me.Panel16.Controls.Add(Me.tAnak1)
        Me.Panel16.Controls.Add(Me.tAnak2)
        Me.Panel16.Controls.Add(Me.Label157)
        Me.Panel16.Controls.Add(Me.dAnak)
        Me.Panel16.Controls.Add(Me.cAnak2)
        Me.Panel16.Controls.Add(Me.cAnak1)
        Me.Panel16.Controls.Add(Me.cAnak0)
        Me.Panel16.Controls.Add(Me.Label158)
        Me.Panel16.Controls.Add(Me.bA3)
        Me.Panel16.Controls.Add(Me.bA2)
        Me.Panel16.Controls.Add(Me.bA0)
        Me.Panel16.Controls.Add(Me.Label159)
        Me.Panel16.Controls.Add(Me.bA1)
        Me.Panel16.Controls.Add(Me.Label160)
        Me.Panel16.Controls.Add(Me.lblAnak)
        Me.Panel16.Controls.Add(Me.tAnak5)
        Me.Panel16.Controls.Add(Me.tAnak4)
        Me.Panel16.Controls.Add(Me.Label161)
        Me.Panel16.Controls.Add(Me.Label162)
        Me.Panel16.Controls.Add(Me.tAnak0)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel16.Location = New System.Drawing.Point(3, 3)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(1321, 283)
        Me.Panel16.TabIndex = 223
        '
        'bA4
        '
        Me.bA4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bA4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bA4.Location = New System.Drawing.Point(940, 223)
        Me.bA4.Name = "bA4"
        Me.bA4.Size = New System.Drawing.Size(158, 42)
        Me.bA4.TabIndex = 355
        Me.bA4.Text = "Hapus"
        Me.bA4.UseVisualStyleBackColor = True
        '
        'tAnak6
        '
        Me.tAnak6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tAnak6.Location = New System.Drawing.Point(1047, 228)
        Me.tAnak6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tAnak6.Name = "tAnak6"
        Me.tAnak6.Size = New System.Drawing.Size(31, 31)
        Me.tAnak6.TabIndex = 374
        '
        'chkAnak
        '
        Me.chkAnak.AutoSize = True
        Me.chkAnak.Location = New System.Drawing.Point(982, 163)
        Me.chkAnak.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.chkAnak.Name = "chkAnak"
        Me.chkAnak.Size = New System.Drawing.Size(225, 29)
        Me.chkAnak.TabIndex = 373
        Me.chkAnak.Text = "Calon Penerima Pensiun"
        Me.chkAnak.UseVisualStyleBackColor = True
        '
        'cAnak3
        '
        Me.cAnak3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cAnak3.FormattingEnabled = True
        Me.cAnak3.Items.AddRange(New Object() {"BLM SEKOLAH", "SD", "SLTP", "SLTA", "D1", "D2", "D3", "D4", "S1", "S2", "S3"})
        Me.cAnak3.Location = New System.Drawing.Point(886, 35)
        Me.cAnak3.Name = "cAnak3"
        Me.cAnak3.Size = New System.Drawing.Size(162, 33)
        Me.cAnak3.TabIndex = 372
        '
        'cAnak4
        '
        Me.cAnak4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cAnak4.FormattingEnabled = True
        Me.cAnak4.Items.AddRange(New Object() {"PNS", "PELAJAR", "TNI", "POLRI", "BUMN/BUMD", "SWASTA", "PENGUSAHA", "PETANI", "PEDAGANG", "LAINNYA"})
        Me.cAnak4.Location = New System.Drawing.Point(886, 77)
        Me.cAnak4.Name = "cAnak4"
        Me.cAnak4.Size = New System.Drawing.Size(220, 33)
        Me.cAnak4.TabIndex = 372
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(728, 38)
        Me.Label154.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(153, 25)
        Me.Label154.TabIndex = 371
        Me.Label154.Text = "Pendidikan Akhir :"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(748, 123)
        Me.Label155.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(132, 25)
        Me.Label155.TabIndex = 371
        Me.Label155.Text = "NIP / Jika PNS :"
        '
        'tAnak3
        '
        Me.tAnak3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tAnak3.Location = New System.Drawing.Point(886, 120)
        Me.tAnak3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tAnak3.Name = "tAnak3"
        Me.tAnak3.Size = New System.Drawing.Size(220, 31)
        Me.tAnak3.TabIndex = 369
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(786, 82)
        Me.Label156.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(95, 25)
        Me.Label156.TabIndex = 368
        Me.Label156.Text = "Pekerjaan :"
        '
        'bA5
        '
        Me.bA5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bA5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bA5.Location = New System.Drawing.Point(474, 114)
        Me.bA5.Name = "bA5"
        Me.bA5.Size = New System.Drawing.Size(62, 42)
        Me.bA5.TabIndex = 367
        Me.bA5.Text = "Cari"
        Me.bA5.UseVisualStyleBackColor = True
        '
        'tAnak1
        '
        Me.tAnak1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tAnak1.Location = New System.Drawing.Point(484, 120)
        Me.tAnak1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tAnak1.Name = "tAnak1"
        Me.tAnak1.Size = New System.Drawing.Size(28, 31)
        Me.tAnak1.TabIndex = 366
        '
        'tAnak2
        '
        Me.tAnak2.Enabled = False
        Me.tAnak2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tAnak2.Location = New System.Drawing.Point(238, 120)
        Me.tAnak2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tAnak2.Name = "tAnak2"
        Me.tAnak2.Size = New System.Drawing.Size(228, 31)
        Me.tAnak2.TabIndex = 365
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(81, 123)
        Me.Label157.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(147, 25)
        Me.Label157.TabIndex = 364
        Me.Label157.Text = "Tempat, tgl lahir :"
        '
        'dAnak
        '
        Me.dAnak.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dAnak.Location = New System.Drawing.Point(550, 120)
        Me.dAnak.Name = "dAnak"
        Me.dAnak.Size = New System.Drawing.Size(150, 31)
        Me.dAnak.TabIndex = 363
        '
        'cAnak2
        '
        Me.cAnak2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cAnak2.FormattingEnabled = True
        Me.cAnak2.Items.AddRange(New Object() {"Anak Kandung", "Anak Tiri", "Anak Angkat"})
        Me.cAnak2.Location = New System.Drawing.Point(550, 162)
        Me.cAnak2.Name = "cAnak2"
        Me.cAnak2.Size = New System.Drawing.Size(150, 33)
        Me.cAnak2.TabIndex = 362
        '
        'cAnak1
        '
        Me.cAnak1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cAnak1.FormattingEnabled = True
        Me.cAnak1.Items.AddRange(New Object() {"Laki-laki", "Perempuan"})
        Me.cAnak1.Location = New System.Drawing.Point(238, 162)
        Me.cAnak1.Name = "cAnak1"
        Me.cAnak1.Size = New System.Drawing.Size(170, 33)
        Me.cAnak1.TabIndex = 362
        '
        'cAnak0
        '
        Me.cAnak0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cAnak0.FormattingEnabled = True
        Me.cAnak0.Location = New System.Drawing.Point(238, 35)
        Me.cAnak0.Name = "cAnak0"
        Me.cAnak0.Size = New System.Drawing.Size(462, 33)
        Me.cAnak0.TabIndex = 362
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(74, 38)
        Me.Label158.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(154, 25)
        Me.Label158.TabIndex = 361
        Me.Label158.Text = "Nama Ibu/Bapak :"
        '
        'bA3
        '
        Me.bA3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bA3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bA3.Location = New System.Drawing.Point(776, 223)
        Me.bA3.Name = "bA3"
        Me.bA3.Size = New System.Drawing.Size(158, 42)
        Me.bA3.TabIndex = 356
        Me.bA3.Text = "Batal"
        Me.bA3.UseVisualStyleBackColor = True
        '
        'bA2
        '
        Me.bA2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bA2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bA2.Location = New System.Drawing.Point(612, 223)
        Me.bA2.Name = "bA2"
        Me.bA2.Size = New System.Drawing.Size(158, 42)
        Me.bA2.TabIndex = 357
        Me.bA2.Text = "Simpan"
        Me.bA2.UseVisualStyleBackColor = True
        '
        'bA0
        '
        Me.bA0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bA0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bA0.Location = New System.Drawing.Point(284, 223)
        Me.bA0.Name = "bA0"
        Me.bA0.Size = New System.Drawing.Size(158, 42)
        Me.bA0.TabIndex = 358
        Me.bA0.Text = "Tambah"
        Me.bA0.UseVisualStyleBackColor = True
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(430, 165)
        Me.Label159.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(114, 25)
        Me.Label159.TabIndex = 243
        Me.Label159.Text = "Status Anak :"
        '
        'bA1
        '
        Me.bA1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bA1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bA1.Location = New System.Drawing.Point(448, 223)
        Me.bA1.Name = "bA1"
        Me.bA1.Size = New System.Drawing.Size(158, 42)
        Me.bA1.TabIndex = 359
        Me.bA1.Text = "Ubah"
        Me.bA1.UseVisualStyleBackColor = True
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(104, 165)
        Me.Label160.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(125, 25)
        Me.Label160.TabIndex = 243
        Me.Label160.Text = "Jenis Kelamin :"
        '
        'lblAnak
        '
        Me.lblAnak.AutoSize = True
        Me.lblAnak.BackColor = System.Drawing.Color.Transparent
        Me.lblAnak.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnak.Location = New System.Drawing.Point(38, 232)
        Me.lblAnak.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAnak.Name = "lblAnak"
        Me.lblAnak.Size = New System.Drawing.Size(121, 25)
        Me.lblAnak.TabIndex = 242
        Me.lblAnak.Text = "Jumlah Anak :"
        '
        'tAnak5
        '
        Me.tAnak5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tAnak5.Location = New System.Drawing.Point(302, 229)
        Me.tAnak5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tAnak5.MaxLength = 2
        Me.tAnak5.Name = "tAnak5"
        Me.tAnak5.Size = New System.Drawing.Size(40, 31)
        Me.tAnak5.TabIndex = 237
        '
        'tAnak4
        '
        Me.tAnak4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tAnak4.Location = New System.Drawing.Point(886, 162)
        Me.tAnak4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tAnak4.MaxLength = 2
        Me.tAnak4.Name = "tAnak4"
        Me.tAnak4.Size = New System.Drawing.Size(40, 31)
        Me.tAnak4.TabIndex = 237
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(796, 165)
        Me.Label161.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(85, 25)
        Me.Label161.TabIndex = 234
        Me.Label161.Text = "Anak Ke :"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(116, 82)
        Me.Label162.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(113, 25)
        Me.Label162.TabIndex = 232
        Me.Label162.Text = "Nama Anak :"
        '
        'tAnak0
        '
        Me.tAnak0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tAnak0.Location = New System.Drawing.Point(238, 78)
        Me.tAnak0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tAnak0.Name = "tAnak0"
        Me.tAnak0.Size = New System.Drawing.Size(462, 31)
        Me.tAnak0.TabIndex = 231
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.PicL2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1335, 35)
        Me.Panel1.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(50, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(175, 28)
        Me.Label4.TabIndex = 308
        Me.Label4.Text = "Informasi Keluarga"
        '
        'PicL2
        '
        Me.PicL2.Dock = System.Windows.Forms.DockStyle.Left
        Me.PicL2.Image = My.Resources.Resources.BlackRightArrowTua
        Me.PicL2.Location = New System.Drawing.Point(0, 0)
        Me.PicL2.Name = "PicL2"
        Me.PicL2.Size = New System.Drawing.Size(35, 35)
        Me.PicL2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicL2.TabIndex = 1
        Me.PicL2.TabStop = False
        '
        'p0Riwayat
        '
        Me.p0Riwayat.BackColor = System.Drawing.Color.AliceBlue
        Me.p0Riwayat.Controls.Add(Me.tabRW)
        Me.p0Riwayat.Controls.Add(Me.Panel3)
        Me.p0Riwayat.Dock = System.Windows.Forms.DockStyle.Top
        Me.p0Riwayat.Location = New System.Drawing.Point(0, 730)
        Me.p0Riwayat.Name = "p0Riwayat"
        Me.p0Riwayat.Size = New System.Drawing.Size(1335, 442)
        Me.p0Riwayat.TabIndex = 241
        '
        'tabRW
        '
        Me.tabRW.Controls.Add(Me.TabPage1)
        Me.tabRW.Controls.Add(Me.TabPage2)
        Me.tabRW.Controls.Add(Me.TabPage3)
        Me.tabRW.Controls.Add(Me.TabPage4)
        Me.tabRW.Controls.Add(Me.TabPage5)
        Me.tabRW.Controls.Add(Me.TabPage6)
        Me.tabRW.Controls.Add(Me.TabPage7)
        Me.tabRW.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabRW.Location = New System.Drawing.Point(0, 35)
        Me.tabRW.Name = "tabRW"
        Me.tabRW.SelectedIndex = 0
        Me.tabRW.Size = New System.Drawing.Size(1335, 407)
        Me.tabRW.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.pDik1)
        Me.TabPage1.Controls.Add(Me.pDik0)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1327, 374)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Pendidikan"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'pDik1
        '
        Me.pDik1.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.pDik1.Controls.Add(Me.DGVdik)
        Me.pDik1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pDik1.Location = New System.Drawing.Point(3, 208)
        Me.pDik1.Name = "pDik1"
        Me.pDik1.Size = New System.Drawing.Size(1321, 163)
        Me.pDik1.TabIndex = 1
        '
        'DGVdik
        '
        Me.DGVdik.AllowUserToAddRows = False
        Me.DGVdik.AllowUserToDeleteRows = False
        Me.DGVdik.AllowUserToOrderColumns = True
        Me.DGVdik.BackgroundColor = System.Drawing.Color.Azure
        Me.DGVdik.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVdik.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVdik.EnableHeadersVisualStyles = False
        Me.DGVdik.Location = New System.Drawing.Point(29, 25)
        Me.DGVdik.Name = "DGVdik"
        Me.DGVdik.ReadOnly = True
        Me.DGVdik.RowTemplate.Height = 28
        Me.DGVdik.Size = New System.Drawing.Size(1054, 99)
        Me.DGVdik.TabIndex = 0
        '
        'pDik0
        '
        Me.pDik0.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.pDik0.Controls.Add(Me.btDik0)
        Me.pDik0.Controls.Add(Me.lblDik0)
        Me.pDik0.Controls.Add(Me.lblDik)
        Me.pDik0.Controls.Add(Me.Label65)
        Me.pDik0.Controls.Add(Me.tDik0)
        Me.pDik0.Controls.Add(Me.tDik9)
        Me.pDik0.Controls.Add(Me.Label64)
        Me.pDik0.Controls.Add(Me.dtDik0)
        Me.pDik0.Controls.Add(Me.tDik10)
        Me.pDik0.Controls.Add(Me.Label63)
        Me.pDik0.Controls.Add(Me.tDik8)
        Me.pDik0.Controls.Add(Me.tDik7)
        Me.pDik0.Controls.Add(Me.Label62)
        Me.pDik0.Controls.Add(Me.Label61)
        Me.pDik0.Controls.Add(Me.tDik6)
        Me.pDik0.Controls.Add(Me.tDik3)
        Me.pDik0.Controls.Add(Me.btDik4)
        Me.pDik0.Controls.Add(Me.btDik3)
        Me.pDik0.Controls.Add(Me.btDik2)
        Me.pDik0.Controls.Add(Me.btDik1)
        Me.pDik0.Controls.Add(Me.tDik4)
        Me.pDik0.Controls.Add(Me.btnSdik0)
        Me.pDik0.Controls.Add(Me.tDik2)
        Me.pDik0.Controls.Add(Me.tDik1)
        Me.pDik0.Controls.Add(Me.btnSdik1)
        Me.pDik0.Controls.Add(Me.Label59)
        Me.pDik0.Controls.Add(Me.tDik5)
        Me.pDik0.Controls.Add(Me.Label60)
        Me.pDik0.Dock = System.Windows.Forms.DockStyle.Top
        Me.pDik0.Location = New System.Drawing.Point(3, 3)
        Me.pDik0.Name = "pDik0"
        Me.pDik0.Size = New System.Drawing.Size(1321, 205)
        Me.pDik0.TabIndex = 0
        '
        'btDik0
        '
        Me.btDik0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btDik0.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btDik0.ForeColor = System.Drawing.Color.Black
        Me.btDik0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btDik0.ImageIndex = 0
        Me.btDik0.ImageList = Me.ImageList1
        Me.btDik0.Location = New System.Drawing.Point(255, 152)
        Me.btDik0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btDik0.Name = "btDik0"
        Me.btDik0.Size = New System.Drawing.Size(112, 37)
        Me.btDik0.TabIndex = 111
        Me.btDik0.Text = "Tambah"
        Me.btDik0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btDik0.UseVisualStyleBackColor = True
        '
        'lblDik0
        '
        Me.lblDik0.AutoSize = True
        Me.lblDik0.BackColor = System.Drawing.Color.Transparent
        Me.lblDik0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDik0.ForeColor = System.Drawing.Color.Black
        Me.lblDik0.Location = New System.Drawing.Point(300, 13)
        Me.lblDik0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDik0.Name = "lblDik0"
        Me.lblDik0.Size = New System.Drawing.Size(44, 20)
        Me.lblDik0.TabIndex = 412
        Me.lblDik0.Text = "SMA"
        Me.lblDik0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDik
        '
        Me.lblDik.AutoSize = True
        Me.lblDik.BackColor = System.Drawing.Color.Transparent
        Me.lblDik.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDik.ForeColor = System.Drawing.Color.Black
        Me.lblDik.Location = New System.Drawing.Point(873, 161)
        Me.lblDik.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDik.Name = "lblDik"
        Me.lblDik.Size = New System.Drawing.Size(100, 20)
        Me.lblDik.TabIndex = 411
        Me.lblDik.Text = "Jumlah Baris"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(626, 118)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(74, 20)
        Me.Label65.TabIndex = 410
        Me.Label65.Text = "Tgl STTB"
        '
        'tDik0
        '
        Me.tDik0.BackColor = System.Drawing.Color.GhostWhite
        Me.tDik0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tDik0.Location = New System.Drawing.Point(304, 158)
        Me.tDik0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tDik0.MaxLength = 3
        Me.tDik0.Name = "tDik0"
        Me.tDik0.Size = New System.Drawing.Size(17, 26)
        Me.tDik0.TabIndex = 409
        '
        'tDik9
        '
        Me.tDik9.BackColor = System.Drawing.Color.GhostWhite
        Me.tDik9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tDik9.Location = New System.Drawing.Point(708, 81)
        Me.tDik9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tDik9.MaxLength = 50
        Me.tDik9.Name = "tDik9"
        Me.tDik9.Size = New System.Drawing.Size(396, 26)
        Me.tDik9.TabIndex = 108
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Transparent
    End Sub
End Class
