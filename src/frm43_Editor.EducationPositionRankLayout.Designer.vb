Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Partial Class frm43_Editor
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(571, 84)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(129, 20)
        Me.Label64.TabIndex = 407
        Me.Label64.Text = "Nama TTD STTB"
        '
        'dtDik0
        '
        Me.dtDik0.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtDik0.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtDik0.Enabled = False
        Me.dtDik0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDik0.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtDik0.Location = New System.Drawing.Point(709, 115)
        Me.dtDik0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtDik0.Name = "dtDik0"
        Me.dtDik0.Size = New System.Drawing.Size(115, 26)
        Me.dtDik0.TabIndex = 110
        '
        'tDik10
        '
        Me.tDik10.BackColor = System.Drawing.Color.GhostWhite
        Me.tDik10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tDik10.Location = New System.Drawing.Point(255, 115)
        Me.tDik10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tDik10.MaxLength = 50
        Me.tDik10.Name = "tDik10"
        Me.tDik10.Size = New System.Drawing.Size(296, 26)
        Me.tDik10.TabIndex = 109
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(169, 118)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(73, 20)
        Me.Label63.TabIndex = 404
        Me.Label63.Text = "No STTB"
        '
        'tDik8
        '
        Me.tDik8.BackColor = System.Drawing.Color.GhostWhite
        Me.tDik8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tDik8.Location = New System.Drawing.Point(454, 81)
        Me.tDik8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tDik8.MaxLength = 10
        Me.tDik8.Name = "tDik8"
        Me.tDik8.Size = New System.Drawing.Size(96, 26)
        Me.tDik8.TabIndex = 107
        '
        'tDik7
        '
        Me.tDik7.BackColor = System.Drawing.Color.GhostWhite
        Me.tDik7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tDik7.Location = New System.Drawing.Point(254, 81)
        Me.tDik7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tDik7.MaxLength = 10
        Me.tDik7.Name = "tDik7"
        Me.tDik7.Size = New System.Drawing.Size(59, 26)
        Me.tDik7.TabIndex = 106
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(327, 84)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(119, 20)
        Me.Label62.TabIndex = 401
        Me.Label62.Text = "Gelar Belakang"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(142, 84)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(100, 20)
        Me.Label61.TabIndex = 401
        Me.Label61.Text = "Gelar Depan"
        '
        'tDik6
        '
        Me.tDik6.BackColor = System.Drawing.Color.GhostWhite
        Me.tDik6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tDik6.Location = New System.Drawing.Point(898, 45)
        Me.tDik6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tDik6.Name = "tDik6"
        Me.tDik6.ReadOnly = True
        Me.tDik6.Size = New System.Drawing.Size(206, 26)
        Me.tDik6.TabIndex = 105
        '
        'tDik3
        '
        Me.tDik3.BackColor = System.Drawing.Color.GhostWhite
        Me.tDik3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tDik3.Location = New System.Drawing.Point(490, 10)
        Me.tDik3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tDik3.MaxLength = 100
        Me.tDik3.Name = "tDik3"
        Me.tDik3.Size = New System.Drawing.Size(614, 26)
        Me.tDik3.TabIndex = 399
        '
        'btDik4
        '
        Me.btDik4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btDik4.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btDik4.ForeColor = System.Drawing.Color.Black
        Me.btDik4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btDik4.ImageIndex = 4
        Me.btDik4.ImageList = Me.ImageList1
        Me.btDik4.Location = New System.Drawing.Point(741, 152)
        Me.btDik4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btDik4.Name = "btDik4"
        Me.btDik4.Size = New System.Drawing.Size(112, 37)
        Me.btDik4.TabIndex = 115
        Me.btDik4.Text = "Hapus"
        Me.btDik4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btDik4.UseVisualStyleBackColor = True
        '
        'btDik3
        '
        Me.btDik3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btDik3.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btDik3.ForeColor = System.Drawing.Color.Black
        Me.btDik3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btDik3.ImageIndex = 3
        Me.btDik3.ImageList = Me.ImageList1
        Me.btDik3.Location = New System.Drawing.Point(621, 152)
        Me.btDik3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btDik3.Name = "btDik3"
        Me.btDik3.Size = New System.Drawing.Size(112, 37)
        Me.btDik3.TabIndex = 114
        Me.btDik3.Text = "Batal"
        Me.btDik3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btDik3.UseVisualStyleBackColor = True
        '
        'btDik2
        '
        Me.btDik2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btDik2.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btDik2.ForeColor = System.Drawing.Color.Black
        Me.btDik2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btDik2.ImageIndex = 2
        Me.btDik2.ImageList = Me.ImageList1
        Me.btDik2.Location = New System.Drawing.Point(499, 152)
        Me.btDik2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btDik2.Name = "btDik2"
        Me.btDik2.Size = New System.Drawing.Size(112, 37)
        Me.btDik2.TabIndex = 113
        Me.btDik2.Text = "Simpan"
        Me.btDik2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btDik2.UseVisualStyleBackColor = True
        '
        'btDik1
        '
        Me.btDik1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btDik1.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btDik1.ForeColor = System.Drawing.Color.Black
        Me.btDik1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btDik1.ImageIndex = 1
        Me.btDik1.ImageList = Me.ImageList1
        Me.btDik1.Location = New System.Drawing.Point(377, 152)
        Me.btDik1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btDik1.Name = "btDik1"
        Me.btDik1.Size = New System.Drawing.Size(112, 37)
        Me.btDik1.TabIndex = 112
        Me.btDik1.Text = "Ubah"
        Me.btDik1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btDik1.UseVisualStyleBackColor = True
        '
        'tDik4
        '
        Me.tDik4.BackColor = System.Drawing.Color.GhostWhite
        Me.tDik4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tDik4.Location = New System.Drawing.Point(296, 45)
        Me.tDik4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tDik4.MaxLength = 5
        Me.tDik4.Name = "tDik4"
        Me.tDik4.Size = New System.Drawing.Size(96, 26)
        Me.tDik4.TabIndex = 103
        '
        'btnSdik0
        '
        Me.btnSdik0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSdik0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSdik0.ForeColor = System.Drawing.Color.Black
        Me.btnSdik0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSdik0.ImageIndex = 5
        Me.btnSdik0.ImageList = Me.ImageList1
        Me.btnSdik0.Location = New System.Drawing.Point(363, 9)
        Me.btnSdik0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnSdik0.Name = "btnSdik0"
        Me.btnSdik0.Size = New System.Drawing.Size(35, 32)
        Me.btnSdik0.TabIndex = 392
        Me.btnSdik0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSdik0.UseVisualStyleBackColor = True
        '
        'tDik2
        '
        Me.tDik2.BackColor = System.Drawing.Color.GhostWhite
        Me.tDik2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tDik2.Location = New System.Drawing.Point(404, 10)
        Me.tDik2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tDik2.MaxLength = 7
        Me.tDik2.Name = "tDik2"
        Me.tDik2.Size = New System.Drawing.Size(75, 26)
        Me.tDik2.TabIndex = 102
        '
        'tDik1
        '
        Me.tDik1.BackColor = System.Drawing.Color.GhostWhite
        Me.tDik1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tDik1.Location = New System.Drawing.Point(253, 9)
        Me.tDik1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tDik1.MaxLength = 2
        Me.tDik1.Name = "tDik1"
        Me.tDik1.Size = New System.Drawing.Size(39, 26)
        Me.tDik1.TabIndex = 101
        '
        'btnSdik1
        '
        Me.btnSdik1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSdik1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSdik1.ForeColor = System.Drawing.Color.Black
        Me.btnSdik1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSdik1.ImageIndex = 5
        Me.btnSdik1.ImageList = Me.ImageList1
        Me.btnSdik1.Location = New System.Drawing.Point(254, 42)
        Me.btnSdik1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnSdik1.Name = "btnSdik1"
        Me.btnSdik1.Size = New System.Drawing.Size(35, 32)
        Me.btnSdik1.TabIndex = 390
        Me.btnSdik1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSdik1.UseVisualStyleBackColor = True
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(30, 12)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(212, 20)
        Me.Label59.TabIndex = 386
        Me.Label59.Text = "Jenjang, Jurusan Pendidikan"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tDik5
        '
        Me.tDik5.BackColor = System.Drawing.Color.GhostWhite
        Me.tDik5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tDik5.Location = New System.Drawing.Point(400, 45)
        Me.tDik5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tDik5.Name = "tDik5"
        Me.tDik5.ReadOnly = True
        Me.tDik5.Size = New System.Drawing.Size(482, 26)
        Me.tDik5.TabIndex = 104
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(67, 48)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(175, 20)
        Me.Label60.TabIndex = 387
        Me.Label60.Text = "Nama Sekolah, Tempat"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.pJab1)
        Me.TabPage2.Controls.Add(Me.pJab0)
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1327, 374)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Jabatan"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'pJab1
        '
        Me.pJab1.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.pJab1.Controls.Add(Me.DGVjab)
        Me.pJab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pJab1.Location = New System.Drawing.Point(3, 310)
        Me.pJab1.Name = "pJab1"
        Me.pJab1.Size = New System.Drawing.Size(1321, 61)
        Me.pJab1.TabIndex = 2
        '
        'DGVjab
        '
        Me.DGVjab.AllowUserToAddRows = False
        Me.DGVjab.AllowUserToDeleteRows = False
        Me.DGVjab.BackgroundColor = System.Drawing.Color.Azure
        Me.DGVjab.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVjab.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVjab.EnableHeadersVisualStyles = False
        Me.DGVjab.Location = New System.Drawing.Point(123, 16)
        Me.DGVjab.Name = "DGVjab"
        Me.DGVjab.ReadOnly = True
        Me.DGVjab.RowTemplate.Height = 28
        Me.DGVjab.Size = New System.Drawing.Size(1198, 27)
        Me.DGVjab.TabIndex = 0
        '
        'pJab0
        '
        Me.pJab0.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.pJab0.Controls.Add(Me.cbJab0)
        Me.pJab0.Controls.Add(Me.tJnsJab)
        Me.pJab0.Controls.Add(Me.tJab3)
        Me.pJab0.Controls.Add(Me.tJab4)
        Me.pJab0.Controls.Add(Me.btnSjab1)
        Me.pJab0.Controls.Add(Me.cbJab1)
        Me.pJab0.Controls.Add(Me.Label100)
        Me.pJab0.Controls.Add(Me.Label101)
        Me.pJab0.Controls.Add(Me.tJab10)
        Me.pJab0.Controls.Add(Me.Label102)
        Me.pJab0.Controls.Add(Me.dtJab4)
        Me.pJab0.Controls.Add(Me.Label96)
        Me.pJab0.Controls.Add(Me.dtJab3)
        Me.pJab0.Controls.Add(Me.Label98)
        Me.pJab0.Controls.Add(Me.tJab9)
        Me.pJab0.Controls.Add(Me.Label99)
        Me.pJab0.Controls.Add(Me.dtJab2)
        Me.pJab0.Controls.Add(Me.Label97)
        Me.pJab0.Controls.Add(Me.dtJab1)
        Me.pJab0.Controls.Add(Me.Label88)
        Me.pJab0.Controls.Add(Me.cbJab2)
        Me.pJab0.Controls.Add(Me.tJab7)
        Me.pJab0.Controls.Add(Me.Label83)
        Me.pJab0.Controls.Add(Me.btJab0)
        Me.pJab0.Controls.Add(Me.lblJab)
        Me.pJab0.Controls.Add(Me.Label89)
        Me.pJab0.Controls.Add(Me.tJab0)
        Me.pJab0.Controls.Add(Me.tJab8)
        Me.pJab0.Controls.Add(Me.Label90)
        Me.pJab0.Controls.Add(Me.dtJab0)
        Me.pJab0.Controls.Add(Me.tJab6)
        Me.pJab0.Controls.Add(Me.Label91)
        Me.pJab0.Controls.Add(Me.tJab5)
        Me.pJab0.Controls.Add(Me.tJab1)
        Me.pJab0.Controls.Add(Me.Label92)
        Me.pJab0.Controls.Add(Me.Label93)
        Me.pJab0.Controls.Add(Me.btJab4)
        Me.pJab0.Controls.Add(Me.btJab3)
        Me.pJab0.Controls.Add(Me.btJab2)
        Me.pJab0.Controls.Add(Me.btJab1)
        Me.pJab0.Controls.Add(Me.tJab2)
        Me.pJab0.Controls.Add(Me.btnSJab0)
        Me.pJab0.Controls.Add(Me.Label94)
        Me.pJab0.Controls.Add(Me.Label95)
        Me.pJab0.Dock = System.Windows.Forms.DockStyle.Top
        Me.pJab0.Location = New System.Drawing.Point(3, 3)
        Me.pJab0.Name = "pJab0"
        Me.pJab0.Size = New System.Drawing.Size(1321, 307)
        Me.pJab0.TabIndex = 1
        '
        'cbJab0
        '
        Me.cbJab0.FormattingEnabled = True
        Me.cbJab0.Items.AddRange(New Object() {"Jabatan Struktural", "Jabatan Fungsional Khusus", "Jabatan Fungsional Umum"})
        Me.cbJab0.Location = New System.Drawing.Point(146, 9)
        Me.cbJab0.Name = "cbJab0"
        Me.cbJab0.Size = New System.Drawing.Size(308, 28)
        Me.cbJab0.TabIndex = 413
        '
        'tJnsJab
        '
        Me.tJnsJab.BackColor = System.Drawing.Color.White
        Me.tJnsJab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tJnsJab.Location = New System.Drawing.Point(401, 10)
        Me.tJnsJab.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tJnsJab.MaxLength = 100
        Me.tJnsJab.Name = "tJnsJab"
        Me.tJnsJab.Size = New System.Drawing.Size(16, 26)
        Me.tJnsJab.TabIndex = 438
        '
        'tJab3
        '
        Me.tJab3.BackColor = System.Drawing.Color.GhostWhite
        Me.tJab3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tJab3.Location = New System.Drawing.Point(186, 80)
        Me.tJab3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tJab3.MaxLength = 10
        Me.tJab3.Name = "tJab3"
        Me.tJab3.Size = New System.Drawing.Size(91, 26)
        Me.tJab3.TabIndex = 113
        '
        'tJab4
        '
        Me.tJab4.BackColor = System.Drawing.Color.GhostWhite
        Me.tJab4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tJab4.Location = New System.Drawing.Point(289, 80)
        Me.tJab4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tJab4.MaxLength = 100
        Me.tJab4.Name = "tJab4"
        Me.tJab4.Size = New System.Drawing.Size(980, 26)
        Me.tJab4.TabIndex = 114
        '
        'btnSjab1
        '
        Me.btnSjab1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSjab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSjab1.ForeColor = System.Drawing.Color.Black
        Me.btnSjab1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSjab1.ImageIndex = 5
        Me.btnSjab1.ImageList = Me.ImageList1
        Me.btnSjab1.Location = New System.Drawing.Point(146, 77)
        Me.btnSjab1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnSjab1.Name = "btnSjab1"
        Me.btnSjab1.Size = New System.Drawing.Size(35, 32)
        Me.btnSjab1.TabIndex = 437
        Me.btnSjab1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSjab1.UseVisualStyleBackColor = True
        '
        'cbJab1
        '
        Me.cbJab1.FormattingEnabled = True
        Me.cbJab1.Location = New System.Drawing.Point(602, 10)
        Me.cbJab1.Name = "cbJab1"
        Me.cbJab1.Size = New System.Drawing.Size(667, 28)
        Me.cbJab1.TabIndex = 434
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Black
        Me.Label100.Location = New System.Drawing.Point(527, 12)
        Me.Label100.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(65, 20)
        Me.Label100.TabIndex = 433
        Me.Label100.Text = "Instansi"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Black
        Me.Label101.Location = New System.Drawing.Point(548, 219)
        Me.Label101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(40, 20)
        Me.Label101.TabIndex = 431
        Me.Label101.Text = "TGL"
        '
        'tJab10
        '
        Me.tJab10.BackColor = System.Drawing.Color.White
        Me.tJab10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tJab10.Location = New System.Drawing.Point(146, 216)
        Me.tJab10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tJab10.MaxLength = 100
        Me.tJab10.Name = "tJab10"
        Me.tJab10.Size = New System.Drawing.Size(381, 26)
        Me.tJab10.TabIndex = 124
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.Transparent
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Black
        Me.Label102.Location = New System.Drawing.Point(67, 219)
        Me.Label102.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(67, 20)
        Me.Label102.TabIndex = 430
        Me.Label102.Text = "NO SPP"
        '
        'dtJab4
        '
        Me.dtJab4.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtJab4.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtJab4.Enabled = False
        Me.dtJab4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtJab4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtJab4.Location = New System.Drawing.Point(600, 216)
        Me.dtJab4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtJab4.Name = "dtJab4"
        Me.dtJab4.Size = New System.Drawing.Size(115, 26)
        Me.dtJab4.TabIndex = 125
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Black
        Me.Label96.Location = New System.Drawing.Point(731, 186)
        Me.Label96.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(40, 20)
        Me.Label96.TabIndex = 427
        Me.Label96.Text = "TGL"
        '
        'dtJab3
        '
        Me.dtJab3.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtJab3.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtJab3.Enabled = False
        Me.dtJab3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtJab3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtJab3.Location = New System.Drawing.Point(784, 183)
        Me.dtJab3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtJab3.Name = "dtJab3"
        Me.dtJab3.Size = New System.Drawing.Size(115, 26)
        Me.dtJab3.TabIndex = 123
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Black
        Me.Label98.Location = New System.Drawing.Point(548, 186)
        Me.Label98.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(40, 20)
        Me.Label98.TabIndex = 425
        Me.Label98.Text = "TMT"
        '
        'tJab9
        '
        Me.tJab9.BackColor = System.Drawing.Color.White
        Me.tJab9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tJab9.Location = New System.Drawing.Point(146, 183)
        Me.tJab9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tJab9.MaxLength = 100
        Me.tJab9.Name = "tJab9"
        Me.tJab9.Size = New System.Drawing.Size(381, 26)
        Me.tJab9.TabIndex = 121
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Black
        Me.Label99.Location = New System.Drawing.Point(55, 186)
        Me.Label99.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(79, 20)
        Me.Label99.TabIndex = 424
        Me.Label99.Text = "NO SPMT"
        '
        'dtJab2
        '
        Me.dtJab2.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtJab2.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtJab2.Enabled = False
        Me.dtJab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtJab2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtJab2.Location = New System.Drawing.Point(600, 183)
        Me.dtJab2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtJab2.Name = "dtJab2"
        Me.dtJab2.Size = New System.Drawing.Size(115, 26)
        Me.dtJab2.TabIndex = 122
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Location = New System.Drawing.Point(731, 152)
        Me.Label97.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(40, 20)
        Me.Label97.TabIndex = 421
        Me.Label97.Text = "TGL"
        '
        'dtJab1
        '
        Me.dtJab1.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtJab1.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtJab1.Enabled = False
        Me.dtJab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtJab1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtJab1.Location = New System.Drawing.Point(784, 149)
        Me.dtJab1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtJab1.Name = "dtJab1"
        Me.dtJab1.Size = New System.Drawing.Size(115, 26)
        Me.dtJab1.TabIndex = 120
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.Location = New System.Drawing.Point(773, 118)
        Me.Label88.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(122, 20)
        Me.Label88.TabIndex = 418
        Me.Label88.Text = "Yg Menetapkan"
        '
        'cbJab2
        '
        Me.cbJab2.FormattingEnabled = True
        Me.cbJab2.Items.AddRange(New Object() {"PRESIDEN RI", "MENTERI", "GUBERNUR JAWA TENGAH", "BUPATI LANRIVIK", "LAINNYA"})
        Me.cbJab2.Location = New System.Drawing.Point(910, 114)
        Me.cbJab2.Name = "cbJab2"
        Me.cbJab2.Size = New System.Drawing.Size(359, 28)
        Me.cbJab2.TabIndex = 417
        '
        'tJab7
        '
        Me.tJab7.BackColor = System.Drawing.Color.White
        Me.tJab7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tJab7.Location = New System.Drawing.Point(600, 115)
        Me.tJab7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tJab7.MaxLength = 50
        Me.tJab7.Name = "tJab7"
        Me.tJab7.Size = New System.Drawing.Size(115, 26)
        Me.tJab7.TabIndex = 117
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Location = New System.Drawing.Point(558, 118)
        Me.Label83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(30, 20)
        Me.Label83.TabIndex = 416
        Me.Label83.Text = "AK"
        '
        'btJab0
        '
        Me.btJab0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btJab0.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btJab0.ForeColor = System.Drawing.Color.Black
        Me.btJab0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btJab0.ImageIndex = 0
        Me.btJab0.ImageList = Me.ImageList1
        Me.btJab0.Location = New System.Drawing.Point(147, 254)
        Me.btJab0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btJab0.Name = "btJab0"
        Me.btJab0.Size = New System.Drawing.Size(110, 37)
        Me.btJab0.TabIndex = 111
        Me.btJab0.Text = "Tambah"
        Me.btJab0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btJab0.UseVisualStyleBackColor = True
        '
        'lblJab
        '
        Me.lblJab.AutoSize = True
        Me.lblJab.BackColor = System.Drawing.Color.Transparent
        Me.lblJab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJab.ForeColor = System.Drawing.Color.Black
        Me.lblJab.Location = New System.Drawing.Point(773, 263)
        Me.lblJab.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblJab.Name = "lblJab"
        Me.lblJab.Size = New System.Drawing.Size(100, 20)
        Me.lblJab.TabIndex = 411
        Me.lblJab.Text = "Jumlah Baris"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Location = New System.Drawing.Point(548, 152)
        Me.Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(40, 20)
        Me.Label89.TabIndex = 410
        Me.Label89.Text = "TMT"
        '
        'tJab0
        '
        Me.tJab0.BackColor = System.Drawing.Color.GhostWhite
        Me.tJab0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tJab0.Location = New System.Drawing.Point(196, 260)
        Me.tJab0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tJab0.MaxLength = 3
        Me.tJab0.Name = "tJab0"
        Me.tJab0.Size = New System.Drawing.Size(17, 26)
        Me.tJab0.TabIndex = 409
        '
        'tJab8
        '
        Me.tJab8.BackColor = System.Drawing.Color.White
        Me.tJab8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tJab8.Location = New System.Drawing.Point(146, 149)
        Me.tJab8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tJab8.MaxLength = 100
        Me.tJab8.Name = "tJab8"
        Me.tJab8.Size = New System.Drawing.Size(381, 26)
        Me.tJab8.TabIndex = 118
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.Black
        Me.Label90.Location = New System.Drawing.Point(77, 152)
        Me.Label90.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(57, 20)
        Me.Label90.TabIndex = 407
        Me.Label90.Text = "NO SK"
        '
        'dtJab0
        '
        Me.dtJab0.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtJab0.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtJab0.Enabled = False
        Me.dtJab0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtJab0.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtJab0.Location = New System.Drawing.Point(600, 149)
        Me.dtJab0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtJab0.Name = "dtJab0"
        Me.dtJab0.Size = New System.Drawing.Size(115, 26)
        Me.dtJab0.TabIndex = 119
        '
        'tJab6
        '
        Me.tJab6.BackColor = System.Drawing.Color.GhostWhite
        Me.tJab6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tJab6.Location = New System.Drawing.Point(351, 115)
        Me.tJab6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tJab6.MaxLength = 50
        Me.tJab6.Name = "tJab6"
        Me.tJab6.Size = New System.Drawing.Size(175, 26)
        Me.tJab6.TabIndex = 116
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Black
        Me.Label91.Location = New System.Drawing.Point(261, 118)
        Me.Label91.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(84, 20)
        Me.Label91.TabIndex = 404
        Me.Label91.Text = "Tunjangan"
        '
        'tJab5
        '
        Me.tJab5.BackColor = System.Drawing.Color.GhostWhite
        Me.tJab5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tJab5.Location = New System.Drawing.Point(146, 115)
        Me.tJab5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tJab5.MaxLength = 10
        Me.tJab5.Name = "tJab5"
        Me.tJab5.Size = New System.Drawing.Size(72, 26)
        Me.tJab5.TabIndex = 115
        '
        'tJab1
        '
        Me.tJab1.BackColor = System.Drawing.Color.GhostWhite
        Me.tJab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tJab1.Location = New System.Drawing.Point(186, 45)
        Me.tJab1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tJab1.MaxLength = 10
        Me.tJab1.Name = "tJab1"
        Me.tJab1.Size = New System.Drawing.Size(91, 26)
        Me.tJab1.TabIndex = 111
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.Location = New System.Drawing.Point(76, 118)
        Me.Label92.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(58, 20)
        Me.Label92.TabIndex = 401
        Me.Label92.Text = "Eselon"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Location = New System.Drawing.Point(67, 84)
        Me.Label93.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(67, 20)
        Me.Label93.TabIndex = 401
        Me.Label93.Text = "Jabatan"
        '
        'btJab4
        '
        Me.btJab4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btJab4.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btJab4.ForeColor = System.Drawing.Color.Black
        Me.btJab4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btJab4.ImageIndex = 4
        Me.btJab4.ImageList = Me.ImageList1
        Me.btJab4.Location = New System.Drawing.Point(646, 254)
        Me.btJab4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btJab4.Name = "btJab4"
        Me.btJab4.Size = New System.Drawing.Size(112, 37)
        Me.btJab4.TabIndex = 115
        Me.btJab4.Text = "Hapus"
        Me.btJab4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btJab4.UseVisualStyleBackColor = True
        '
        'btJab3
        '
        Me.btJab3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btJab3.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btJab3.ForeColor = System.Drawing.Color.Black
        Me.btJab3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btJab3.ImageIndex = 3
        Me.btJab3.ImageList = Me.ImageList1
        Me.btJab3.Location = New System.Drawing.Point(521, 254)
        Me.btJab3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btJab3.Name = "btJab3"
        Me.btJab3.Size = New System.Drawing.Size(112, 37)
        Me.btJab3.TabIndex = 114
        Me.btJab3.Text = "Batal"
        Me.btJab3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btJab3.UseVisualStyleBackColor = True
        '
        'btJab2
        '
        Me.btJab2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btJab2.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btJab2.ForeColor = System.Drawing.Color.Black
        Me.btJab2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btJab2.ImageIndex = 2
        Me.btJab2.ImageList = Me.ImageList1
        Me.btJab2.Location = New System.Drawing.Point(396, 254)
        Me.btJab2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btJab2.Name = "btJab2"
        Me.btJab2.Size = New System.Drawing.Size(112, 37)
        Me.btJab2.TabIndex = 113
        Me.btJab2.Text = "Simpan"
        Me.btJab2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btJab2.UseVisualStyleBackColor = True
        '
        'btJab1
        '
        Me.btJab1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btJab1.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btJab1.ForeColor = System.Drawing.Color.Black
        Me.btJab1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btJab1.ImageIndex = 1
        Me.btJab1.ImageList = Me.ImageList1
        Me.btJab1.Location = New System.Drawing.Point(270, 254)
        Me.btJab1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btJab1.Name = "btJab1"
        Me.btJab1.Size = New System.Drawing.Size(112, 37)
        Me.btJab1.TabIndex = 112
        Me.btJab1.Text = "Ubah"
        Me.btJab1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btJab1.UseVisualStyleBackColor = True
        '
        'tJab2
        '
        Me.tJab2.BackColor = System.Drawing.Color.GhostWhite
        Me.tJab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tJab2.Location = New System.Drawing.Point(289, 45)
        Me.tJab2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tJab2.MaxLength = 5
        Me.tJab2.Name = "tJab2"
        Me.tJab2.Size = New System.Drawing.Size(980, 26)
        Me.tJab2.TabIndex = 112
        '
        'btnSJab0
        '
        Me.btnSJab0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSJab0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSJab0.ForeColor = System.Drawing.Color.Black
        Me.btnSJab0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSJab0.ImageIndex = 5
        Me.btnSJab0.ImageList = Me.ImageList1
        Me.btnSJab0.Location = New System.Drawing.Point(146, 42)
        Me.btnSJab0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnSJab0.Name = "btnSJab0"
        Me.btnSJab0.Size = New System.Drawing.Size(35, 32)
        Me.btnSJab0.TabIndex = 390
        Me.btnSJab0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSJab0.UseVisualStyleBackColor = True
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Black
        Me.Label94.Location = New System.Drawing.Point(26, 12)
        Me.Label94.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(108, 20)
        Me.Label94.TabIndex = 386
        Me.Label94.Text = "Jenis Jabatan"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Black
        Me.Label95.Location = New System.Drawing.Point(17, 48)
        Me.Label95.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(117, 20)
        Me.Label95.TabIndex = 387
        Me.Label95.Text = "Unit Organisasi"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.pGol1)
        Me.TabPage3.Controls.Add(Me.pGol0)
        Me.TabPage3.Location = New System.Drawing.Point(4, 29)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1327, 374)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Pangkat"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'pGol1
        '
        Me.pGol1.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.pGol1.Controls.Add(Me.DGVgol)
        Me.pGol1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pGol1.Location = New System.Drawing.Point(3, 285)
        Me.pGol1.Name = "pGol1"
        Me.pGol1.Size = New System.Drawing.Size(1321, 86)
        Me.pGol1.TabIndex = 3
        '
        'DGVgol
        '
        Me.DGVgol.AllowUserToAddRows = False
        Me.DGVgol.AllowUserToDeleteRows = False
        Me.DGVgol.BackgroundColor = System.Drawing.Color.Azure
        Me.DGVgol.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVgol.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVgol.EnableHeadersVisualStyles = False
        Me.DGVgol.Location = New System.Drawing.Point(157, 19)
        Me.DGVgol.Name = "DGVgol"
        Me.DGVgol.ReadOnly = True
        Me.DGVgol.RowTemplate.Height = 28
        Me.DGVgol.Size = New System.Drawing.Size(655, 36)
        Me.DGVgol.TabIndex = 0
        '
        'pGol0
        '
        Me.pGol0.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.pGol0.Controls.Add(Me.Label112)
        Me.pGol0.Controls.Add(Me.cbGol2)
        Me.pGol0.Controls.Add(Me.pGolFun)
        Me.pGol0.Controls.Add(Me.tGol8)
        Me.pGol0.Controls.Add(Me.Label106)
        Me.pGol0.Controls.Add(Me.tGol5)
        Me.pGol0.Controls.Add(Me.cbGol0)
        Me.pGol0.Controls.Add(Me.tGol0)
        Me.pGol0.Controls.Add(Me.Label104)
        Me.pGol0.Controls.Add(Me.tGol7)
        Me.pGol0.Controls.Add(Me.Label105)
        Me.pGol0.Controls.Add(Me.dtGol2)
        Me.pGol0.Controls.Add(Me.tGol4)
        Me.pGol0.Controls.Add(Me.Label108)
        Me.pGol0.Controls.Add(Me.Label109)
        Me.pGol0.Controls.Add(Me.dtGol1)
        Me.pGol0.Controls.Add(Me.Label110)
        Me.pGol0.Controls.Add(Me.cbGol1)
        Me.pGol0.Controls.Add(Me.tGol6)
        Me.pGol0.Controls.Add(Me.Label111)
        Me.pGol0.Controls.Add(Me.btGol0)
        Me.pGol0.Controls.Add(Me.lblGol)
        Me.pGol0.Controls.Add(Me.Label113)
        Me.pGol0.Controls.Add(Me.TextBox14)
        Me.pGol0.Controls.Add(Me.tGol3)
        Me.pGol0.Controls.Add(Me.Label114)
        Me.pGol0.Controls.Add(Me.dtGol0)
        Me.pGol0.Controls.Add(Me.tGol1)
        Me.pGol0.Controls.Add(Me.btGol4)
        Me.pGol0.Controls.Add(Me.btGol3)
        Me.pGol0.Controls.Add(Me.btGol2)
        Me.pGol0.Controls.Add(Me.btGol1)
        Me.pGol0.Controls.Add(Me.tGol2)
        Me.pGol0.Controls.Add(Me.Label118)
        Me.pGol0.Dock = System.Windows.Forms.DockStyle.Top
        Me.pGol0.Location = New System.Drawing.Point(3, 3)
        Me.pGol0.Name = "pGol0"
        Me.pGol0.Size = New System.Drawing.Size(1321, 282)
        Me.pGol0.TabIndex = 2
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Black
        Me.Label112.Location = New System.Drawing.Point(270, 193)
        Me.Label112.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(90, 20)
        Me.Label112.TabIndex = 446
        Me.Label112.Text = "Pejabat Ttd"
        '
        'cbGol2
        '
        Me.cbGol2.BackColor = System.Drawing.Color.GhostWhite
        Me.cbGol2.FormattingEnabled = True
        Me.cbGol2.Items.AddRange(New Object() {"PRESIDEN RI", "MENTERI", "GUBERNUR JAWA TENGAH", "BUPATI LANRIVIK", "LAINNYA"})
        Me.cbGol2.Location = New System.Drawing.Point(369, 189)
        Me.cbGol2.Name = "cbGol2"
        Me.cbGol2.Size = New System.Drawing.Size(270, 28)
        Me.cbGol2.TabIndex = 138
        '
        'pGolFun
        '
        Me.pGolFun.Controls.Add(Me.tGol10)
        Me.pGolFun.Controls.Add(Me.tGol9)
        Me.pGolFun.Controls.Add(Me.Label107)
        Me.pGolFun.Controls.Add(Me.tGol11)
        Me.pGolFun.Controls.Add(Me.Label103)
        Me.pGolFun.Location = New System.Drawing.Point(658, 12)
        Me.pGolFun.Name = "pGolFun"
        Me.pGolFun.Size = New System.Drawing.Size(481, 138)
        Me.pGolFun.TabIndex = 444
        '
        'tGol10
        '
        Me.tGol10.BackColor = System.Drawing.Color.GhostWhite
        Me.tGol10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tGol10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tGol10.Location = New System.Drawing.Point(9, 31)
        Me.tGol10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tGol10.MaxLength = 100
        Me.tGol10.Multiline = True
        Me.tGol10.Name = "tGol10"
        Me.tGol10.Size = New System.Drawing.Size(463, 60)
        Me.tGol10.TabIndex = 442
        '
        'tGol9
        '
        Me.tGol9.BackColor = System.Drawing.Color.White
        Me.tGol9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tGol9.Location = New System.Drawing.Point(106, 48)
        Me.tGol9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tGol9.MaxLength = 100
        Me.tGol9.Name = "tGol9"
        Me.tGol9.Size = New System.Drawing.Size(29, 26)
        Me.tGol9.TabIndex = 445
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.Color.Transparent
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Black
        Me.Label107.Location = New System.Drawing.Point(10, 101)
        Me.Label107.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(84, 20)
        Me.Label107.TabIndex = 444
        Me.Label107.Text = "Tunjangan"
        '
        'tGol11
        '
        Me.tGol11.BackColor = System.Drawing.Color.GhostWhite
        Me.tGol11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tGol11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tGol11.Location = New System.Drawing.Point(106, 98)
        Me.tGol11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tGol11.MaxLength = 100
        Me.tGol11.Name = "tGol11"
        Me.tGol11.Size = New System.Drawing.Size(366, 26)
        Me.tGol11.TabIndex = 443
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.Color.Transparent
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Black
        Me.Label103.Location = New System.Drawing.Point(4, 6)
        Me.Label103.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(149, 20)
        Me.Label103.TabIndex = 443
        Me.Label103.Text = "Jabatan Fungsional"
        '
        'tGol8
        '
        Me.tGol8.BackColor = System.Drawing.Color.GhostWhite
        Me.tGol8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tGol8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tGol8.Location = New System.Drawing.Point(145, 190)
        Me.tGol8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tGol8.MaxLength = 50
        Me.tGol8.Name = "tGol8"
        Me.tGol8.Size = New System.Drawing.Size(115, 26)
        Me.tGol8.TabIndex = 137
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.BackColor = System.Drawing.Color.Transparent
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Black
        Me.Label106.Location = New System.Drawing.Point(44, 193)
        Me.Label106.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(85, 20)
        Me.Label106.TabIndex = 441
        Me.Label106.Text = "Gaji Pokok"
        '
        'tGol5
        '
        Me.tGol5.BackColor = System.Drawing.Color.GhostWhite
        Me.tGol5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tGol5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tGol5.Location = New System.Drawing.Point(610, 84)
        Me.tGol5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tGol5.MaxLength = 2
        Me.tGol5.Name = "tGol5"
        Me.tGol5.Size = New System.Drawing.Size(29, 26)
        Me.tGol5.TabIndex = 132
        '
        'cbGol0
        '
        Me.cbGol0.BackColor = System.Drawing.Color.GhostWhite
        Me.cbGol0.FormattingEnabled = True
        Me.cbGol0.Items.AddRange(New Object() {"Jabatan Struktural", "Jabatan Fungsional Khusus", "Jabatan Fungsional Umum"})
        Me.cbGol0.Location = New System.Drawing.Point(145, 9)
        Me.cbGol0.Name = "cbGol0"
        Me.cbGol0.Size = New System.Drawing.Size(108, 28)
        Me.cbGol0.TabIndex = 226
        '
        'tGol0
        '
        Me.tGol0.BackColor = System.Drawing.Color.White
        Me.tGol0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tGol0.Location = New System.Drawing.Point(202, 10)
        Me.tGol0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tGol0.MaxLength = 100
        Me.tGol0.Name = "tGol0"
        Me.tGol0.Size = New System.Drawing.Size(16, 26)
        Me.tGol0.TabIndex = 438
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.Color.Transparent
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.Black
        Me.Label104.Location = New System.Drawing.Point(472, 158)
        Me.Label104.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(40, 20)
        Me.Label104.TabIndex = 431
        Me.Label104.Text = "TGL"
        '
        'tGol7
        '
        Me.tGol7.BackColor = System.Drawing.Color.GhostWhite
        Me.tGol7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tGol7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tGol7.Location = New System.Drawing.Point(145, 155)
        Me.tGol7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tGol7.MaxLength = 100
        Me.tGol7.Name = "tGol7"
        Me.tGol7.Size = New System.Drawing.Size(300, 26)
        Me.tGol7.TabIndex = 135
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Black
        Me.Label105.Location = New System.Drawing.Point(47, 158)
        Me.Label105.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(91, 20)
        Me.Label105.TabIndex = 430
        Me.Label105.Text = "Pertek BKN"
        '
        'dtGol2
        '
        Me.dtGol2.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dtGol2.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dtGol2.Enabled = False
        Me.dtGol2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtGol2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtGol2.Location = New System.Drawing.Point(524, 155)
        Me.dtGol2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtGol2.Name = "dtGol2"
        Me.dtGol2.Size = New System.Drawing.Size(115, 26)
        Me.dtGol2.TabIndex = 136
        '
        'tGol4
        '
        Me.tGol4.BackColor = System.Drawing.Color.GhostWhite
        Me.tGol4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tGol4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tGol4.Location = New System.Drawing.Point(568, 84)
        Me.tGol4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tGol4.MaxLength = 2
        Me.tGol4.Name = "tGol4"
        Me.tGol4.Size = New System.Drawing.Size(29, 26)
        Me.tGol4.TabIndex = 131
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.Color.Transparent
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.Black
        Me.Label108.Location = New System.Drawing.Point(477, 87)
        Me.Label108.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label108.Name = "Label108"

    End Sub

End Class
