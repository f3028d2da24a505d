<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm52_IzinGelar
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm52_IzinGelar))
        Me.pGRD = New System.Windows.Forms.Panel()
        Me.grd = New System.Windows.Forms.DataGridView()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.lblK0 = New System.Windows.Forms.Label()
        Me.lblK1 = New System.Windows.Forms.Label()
        Me.lblK6 = New System.Windows.Forms.Label()
        Me.lblK2 = New System.Windows.Forms.Label()
        Me.lblK5 = New System.Windows.Forms.Label()
        Me.lblK3 = New System.Windows.Forms.Label()
        Me.lblK4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Cmb1 = New System.Windows.Forms.ComboBox()
        Me.txt8 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txt9 = New System.Windows.Forms.TextBox()
        Me.txt5 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txt18 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Dt1 = New System.Windows.Forms.DateTimePicker()
        Me.txt13 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Dt2 = New System.Windows.Forms.DateTimePicker()
        Me.txt14 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txt15 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txt17 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txt16 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtNama = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Cmb0 = New System.Windows.Forms.ComboBox()
        Me.BtPBB1 = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label19 = New System.Windows.Forms.Label()
        Me.btnEks = New System.Windows.Forms.Button()
        Me.txt6 = New System.Windows.Forms.TextBox()
        Me.BtPBB2 = New System.Windows.Forms.Button()
        Me.btnSelesai = New System.Windows.Forms.Button()
        Me.BtPBB3 = New System.Windows.Forms.Button()
        Me.BtPBB7 = New System.Windows.Forms.Button()
        Me.BtPBB4 = New System.Windows.Forms.Button()
        Me.txt12 = New System.Windows.Forms.TextBox()
        Me.BtPBB5 = New System.Windows.Forms.Button()
        Me.txt11 = New System.Windows.Forms.TextBox()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.txt10 = New System.Windows.Forms.TextBox()
        Me.txt7 = New System.Windows.Forms.TextBox()
        Me.BtPBB6 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dt0 = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt0 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt4 = New System.Windows.Forms.TextBox()
        Me.pTop = New System.Windows.Forms.Panel()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.pGRD.SuspendLayout()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pTop.SuspendLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pGRD
        '
        Me.pGRD.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.pGRD.Controls.Add(Me.grd)
        Me.pGRD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pGRD.Location = New System.Drawing.Point(0, 419)
        Me.pGRD.Name = "pGRD"
        Me.pGRD.Size = New System.Drawing.Size(1924, 304)
        Me.pGRD.TabIndex = 1
        '
        'grd
        '
        Me.grd.AllowUserToAddRows = False
        Me.grd.AllowUserToDeleteRows = False
        Me.grd.AllowUserToOrderColumns = True
        Me.grd.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd.EnableHeadersVisualStyles = False
        Me.grd.Location = New System.Drawing.Point(18, 23)
        Me.grd.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grd.Name = "grd"
        Me.grd.ReadOnly = True
        Me.grd.Size = New System.Drawing.Size(1299, 209)
        Me.grd.TabIndex = 282
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel3.Controls.Add(Me.Panel2)
        Me.Panel3.Controls.Add(Me.Panel1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 98)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1924, 321)
        Me.Panel3.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(1505, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(419, 321)
        Me.Panel2.TabIndex = 322
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.Panel4.Controls.Add(Me.Panel11)
        Me.Panel4.Controls.Add(Me.Panel10)
        Me.Panel4.Controls.Add(Me.Panel9)
        Me.Panel4.Controls.Add(Me.Panel8)
        Me.Panel4.Controls.Add(Me.Panel7)
        Me.Panel4.Controls.Add(Me.Panel6)
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Controls.Add(Me.lblK1)
        Me.Panel4.Controls.Add(Me.lblK6)
        Me.Panel4.Controls.Add(Me.lblK2)
        Me.Panel4.Controls.Add(Me.lblK5)
        Me.Panel4.Controls.Add(Me.lblK3)
        Me.Panel4.Controls.Add(Me.lblK4)
        Me.Panel4.Location = New System.Drawing.Point(26, 30)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(498, 263)
        Me.Panel4.TabIndex = 231
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Green
        Me.Panel11.Location = New System.Drawing.Point(18, 229)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(25, 25)
        Me.Panel11.TabIndex = 237
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.SpringGreen
        Me.Panel10.Location = New System.Drawing.Point(18, 197)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(25, 25)
        Me.Panel10.TabIndex = 236
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Red
        Me.Panel9.Location = New System.Drawing.Point(18, 164)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(25, 25)
        Me.Panel9.TabIndex = 235
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.YellowGreen
        Me.Panel8.Location = New System.Drawing.Point(18, 130)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(25, 25)
        Me.Panel8.TabIndex = 234
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Yellow
        Me.Panel7.Location = New System.Drawing.Point(18, 96)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(25, 25)
        Me.Panel7.TabIndex = 233
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Location = New System.Drawing.Point(18, 62)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(25, 25)
        Me.Panel6.TabIndex = 232
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.Panel5.Controls.Add(Me.lblK0)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(498, 54)
        Me.Panel5.TabIndex = 231
        '
        'lblK0
        '
        Me.lblK0.AutoSize = True
        Me.lblK0.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.lblK0.ForeColor = System.Drawing.Color.White
        Me.lblK0.Location = New System.Drawing.Point(12, 10)
        Me.lblK0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblK0.Name = "lblK0"
        Me.lblK0.Size = New System.Drawing.Size(252, 32)
        Me.lblK0.TabIndex = 229
        Me.lblK0.Text = "KETERANGAN WARNA"
        '
        'lblK1
        '
        Me.lblK1.AutoSize = True
        Me.lblK1.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.lblK1.ForeColor = System.Drawing.Color.White
        Me.lblK1.Location = New System.Drawing.Point(56, 64)
        Me.lblK1.Name = "lblK1"
        Me.lblK1.Size = New System.Drawing.Size(111, 20)
        Me.lblK1.TabIndex = 0
        Me.lblK1.Text = "1. Proses Usul"
        '
        'lblK6
        '
        Me.lblK6.AutoSize = True
        Me.lblK6.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.lblK6.ForeColor = System.Drawing.Color.White
        Me.lblK6.Location = New System.Drawing.Point(56, 231)
        Me.lblK6.Name = "lblK6"
        Me.lblK6.Size = New System.Drawing.Size(101, 20)
        Me.lblK6.TabIndex = 5
        Me.lblK6.Text = "6. Sudah MS"
        '
        'lblK2
        '
        Me.lblK2.AutoSize = True
        Me.lblK2.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.lblK2.ForeColor = System.Drawing.Color.White
        Me.lblK2.Location = New System.Drawing.Point(56, 98)
        Me.lblK2.Name = "lblK2"
        Me.lblK2.Size = New System.Drawing.Size(139, 20)
        Me.lblK2.TabIndex = 1
        Me.lblK2.Text = "2. Terkirim ke BKD"
        '
        'lblK5
        '
        Me.lblK5.AutoSize = True
        Me.lblK5.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.lblK5.ForeColor = System.Drawing.Color.White
        Me.lblK5.Location = New System.Drawing.Point(56, 199)
        Me.lblK5.Name = "lblK5"
        Me.lblK5.Size = New System.Drawing.Size(78, 20)
        Me.lblK5.TabIndex = 4
        Me.lblK5.Text = "5. Selesai"
        '
        'lblK3
        '
        Me.lblK3.AutoSize = True
        Me.lblK3.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.lblK3.ForeColor = System.Drawing.Color.White
        Me.lblK3.Location = New System.Drawing.Point(56, 132)
        Me.lblK3.Name = "lblK3"
        Me.lblK3.Size = New System.Drawing.Size(255, 20)
        Me.lblK3.TabIndex = 2
        Me.lblK3.Text = "3. Proses BKN / Penandatanganan"
        '
        'lblK4
        '
        Me.lblK4.AutoSize = True
        Me.lblK4.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.lblK4.ForeColor = System.Drawing.Color.White
        Me.lblK4.Location = New System.Drawing.Point(56, 166)
        Me.lblK4.Name = "lblK4"
        Me.lblK4.Size = New System.Drawing.Size(192, 20)
        Me.lblK4.TabIndex = 3
        Me.lblK4.Text = "4. Tidak Memenuhi Syarat"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Cmb1)
        Me.Panel1.Controls.Add(Me.txt8)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.txt9)
        Me.Panel1.Controls.Add(Me.txt5)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.txt18)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.txtNama)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Cmb0)
        Me.Panel1.Controls.Add(Me.BtPBB1)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.btnEks)
        Me.Panel1.Controls.Add(Me.txt6)
        Me.Panel1.Controls.Add(Me.BtPBB2)
        Me.Panel1.Controls.Add(Me.btnSelesai)
        Me.Panel1.Controls.Add(Me.BtPBB3)
        Me.Panel1.Controls.Add(Me.BtPBB7)
        Me.Panel1.Controls.Add(Me.BtPBB4)
        Me.Panel1.Controls.Add(Me.txt12)
        Me.Panel1.Controls.Add(Me.BtPBB5)
        Me.Panel1.Controls.Add(Me.txt11)
        Me.Panel1.Controls.Add(Me.txt1)
        Me.Panel1.Controls.Add(Me.txt10)
        Me.Panel1.Controls.Add(Me.txt7)
        Me.Panel1.Controls.Add(Me.BtPBB6)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.dt0)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txt0)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txt3)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txt2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.txt4)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1505, 321)
        Me.Panel1.TabIndex = 321
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(838, 29)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 25)
        Me.Label10.TabIndex = 291
        Me.Label10.Text = "Jurusan :"
        '
        'Cmb1
        '
        Me.Cmb1.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.Cmb1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cmb1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Cmb1.ForeColor = System.Drawing.Color.White
        Me.Cmb1.FormattingEnabled = True
        Me.Cmb1.Items.AddRange(New Object() {"Semua", "2016", "2017", "2018", "2019", "2020", "2021"})
        Me.Cmb1.Location = New System.Drawing.Point(705, 257)
        Me.Cmb1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Cmb1.Name = "Cmb1"
        Me.Cmb1.Size = New System.Drawing.Size(109, 33)
        Me.Cmb1.TabIndex = 320
        '
        'txt8
        '
        Me.txt8.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txt8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt8.ForeColor = System.Drawing.Color.White
        Me.txt8.Location = New System.Drawing.Point(930, 26)
        Me.txt8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt8.Name = "txt8"
        Me.txt8.Size = New System.Drawing.Size(546, 31)
        Me.txt8.TabIndex = 285
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(625, 261)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(67, 25)
        Me.Label20.TabIndex = 319
        Me.Label20.Text = "Tahun :"
        '
        'txt9
        '
        Me.txt9.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txt9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt9.ForeColor = System.Drawing.Color.White
        Me.txt9.Location = New System.Drawing.Point(930, 66)
        Me.txt9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt9.Name = "txt9"
        Me.txt9.Size = New System.Drawing.Size(546, 31)
        Me.txt9.TabIndex = 286
        '
        'txt5
        '
        Me.txt5.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txt5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt5.ForeColor = System.Drawing.Color.White
        Me.txt5.Location = New System.Drawing.Point(154, 128)
        Me.txt5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt5.Name = "txt5"
        Me.txt5.Size = New System.Drawing.Size(546, 31)
        Me.txt5.TabIndex = 298
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(835, 69)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(83, 25)
        Me.Label11.TabIndex = 287
        Me.Label11.Text = "Sekolah :"
        '
        'txt18
        '
        Me.txt18.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt18.Location = New System.Drawing.Point(391, 130)
        Me.txt18.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt18.Name = "txt18"
        Me.txt18.Size = New System.Drawing.Size(44, 26)
        Me.txt18.TabIndex = 318
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(211, 261)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(42, 25)
        Me.Label18.TabIndex = 317
        Me.Label18.Text = "Cari"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Dt1)
        Me.GroupBox1.Controls.Add(Me.txt13)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Dt2)
        Me.GroupBox1.Controls.Add(Me.txt14)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.txt15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.txt17)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.txt16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Location = New System.Drawing.Point(825, 108)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(665, 191)
        Me.GroupBox1.TabIndex = 312
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Surat Gelar"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(462, 72)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(38, 25)
        Me.Label16.TabIndex = 306
        Me.Label16.Text = "Tgl."
        '
        'Dt1
        '
        Me.Dt1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dt1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dt1.Location = New System.Drawing.Point(513, 26)
        Me.Dt1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Dt1.Name = "Dt1"
        Me.Dt1.Size = New System.Drawing.Size(135, 31)
        Me.Dt1.TabIndex = 305
        '
        'txt13
        '
        Me.txt13.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txt13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt13.ForeColor = System.Drawing.Color.White
        Me.txt13.Location = New System.Drawing.Point(174, 26)
        Me.txt13.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt13.Name = "txt13"
        Me.txt13.Size = New System.Drawing.Size(270, 31)
        Me.txt13.TabIndex = 284
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(126, 29)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 25)
        Me.Label7.TabIndex = 290
        Me.Label7.Text = "No."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(462, 29)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 25)
        Me.Label9.TabIndex = 293
        Me.Label9.Text = "Tgl."
        '
        'Dt2
        '
        Me.Dt2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dt2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dt2.Location = New System.Drawing.Point(513, 67)
        Me.Dt2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Dt2.Name = "Dt2"
        Me.Dt2.Size = New System.Drawing.Size(135, 31)
        Me.Dt2.TabIndex = 304
        '
        'txt14
        '
        Me.txt14.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txt14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt14.ForeColor = System.Drawing.Color.White
        Me.txt14.Location = New System.Drawing.Point(174, 69)
        Me.txt14.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt14.Name = "txt14"
        Me.txt14.Size = New System.Drawing.Size(270, 31)
        Me.txt14.TabIndex = 283
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(76, 72)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 25)
        Me.Label12.TabIndex = 289
        Me.Label12.Text = "No. Ijazah"
        '
        'txt15
        '
        Me.txt15.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txt15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt15.ForeColor = System.Drawing.Color.White
        Me.txt15.Location = New System.Drawing.Point(174, 108)
        Me.txt15.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt15.Name = "txt15"
        Me.txt15.Size = New System.Drawing.Size(474, 31)
        Me.txt15.TabIndex = 283
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(11, 111)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(155, 25)
        Me.Label14.TabIndex = 289
        Me.Label14.Text = "Pejabat TTD Ijazah"
        '
        'txt17
        '
        Me.txt17.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txt17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt17.ForeColor = System.Drawing.Color.White
        Me.txt17.Location = New System.Drawing.Point(502, 147)
        Me.txt17.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt17.Name = "txt17"
        Me.txt17.Size = New System.Drawing.Size(146, 31)
        Me.txt17.TabIndex = 284
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(363, 150)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(129, 25)
        Me.Label17.TabIndex = 290
        Me.Label17.Text = "Gelar belakang"
        '
        'txt16
        '
        Me.txt16.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txt16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt16.ForeColor = System.Drawing.Color.White
        Me.txt16.Location = New System.Drawing.Point(174, 147)
        Me.txt16.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt16.Name = "txt16"
        Me.txt16.Size = New System.Drawing.Size(110, 31)
        Me.txt16.TabIndex = 284
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(59, 150)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(107, 25)
        Me.Label15.TabIndex = 290
        Me.Label15.Text = "Gelar depan"
        '
        'txtNama
        '
        Me.txtNama.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txtNama.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNama.ForeColor = System.Drawing.Color.White
        Me.txtNama.Location = New System.Drawing.Point(259, 258)
        Me.txtNama.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtNama.Name = "txtNama"
        Me.txtNama.Size = New System.Drawing.Size(337, 31)
        Me.txtNama.TabIndex = 316
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(130, 14)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 25)
        Me.Label2.TabIndex = 288
        Me.Label2.Text = "NIP :"
        '
        'Cmb0
        '
        Me.Cmb0.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.Cmb0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cmb0.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Cmb0.FormattingEnabled = True
        Me.Cmb0.Location = New System.Drawing.Point(100, 257)
        Me.Cmb0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Cmb0.Name = "Cmb0"
        Me.Cmb0.Size = New System.Drawing.Size(93, 33)
        Me.Cmb0.TabIndex = 315
        '
        'BtPBB1
        '
        Me.BtPBB1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtPBB1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtPBB1.ImageIndex = 0
        Me.BtPBB1.ImageList = Me.ImageList1
        Me.BtPBB1.Location = New System.Drawing.Point(28, 210)
        Me.BtPBB1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtPBB1.Name = "BtPBB1"
        Me.BtPBB1.Size = New System.Drawing.Size(105, 35)
        Me.BtPBB1.TabIndex = 276
        Me.BtPBB1.Text = "&Tambah"
        Me.BtPBB1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtPBB1.UseVisualStyleBackColor = True
        Me.BtPBB1.Visible = False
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
        Me.ImageList1.Images.SetKeyName(5, "print.png")
        Me.ImageList1.Images.SetKeyName(6, "selesai.png")
        Me.ImageList1.Images.SetKeyName(7, "kirim.png")
        Me.ImageList1.Images.SetKeyName(8, "masuk.png")
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(17, 261)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(80, 25)
        Me.Label19.TabIndex = 314
        Me.Label19.Text = "Jenjang :"
        '
        'btnEks
        '
        Me.btnEks.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEks.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEks.ImageIndex = 7
        Me.btnEks.ImageList = Me.ImageList1
        Me.btnEks.Location = New System.Drawing.Point(710, 120)
        Me.btnEks.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnEks.Name = "btnEks"
        Me.btnEks.Size = New System.Drawing.Size(104, 35)
        Me.btnEks.TabIndex = 276
        Me.btnEks.Text = "&Eksport"
        Me.btnEks.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEks.UseVisualStyleBackColor = True
        '
        'txt6
        '
        Me.txt6.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txt6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt6.ForeColor = System.Drawing.Color.White
        Me.txt6.Location = New System.Drawing.Point(154, 168)
        Me.txt6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt6.Name = "txt6"
        Me.txt6.Size = New System.Drawing.Size(546, 31)
        Me.txt6.TabIndex = 299
        '
        'BtPBB2
        '
        Me.BtPBB2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtPBB2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtPBB2.ImageIndex = 1
        Me.BtPBB2.ImageList = Me.ImageList1
        Me.BtPBB2.Location = New System.Drawing.Point(141, 210)
        Me.BtPBB2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtPBB2.Name = "BtPBB2"
        Me.BtPBB2.Size = New System.Drawing.Size(105, 35)
        Me.BtPBB2.TabIndex = 277
        Me.BtPBB2.Text = "&Ubah"
        Me.BtPBB2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtPBB2.UseVisualStyleBackColor = True
        '
        'btnSelesai
        '
        Me.btnSelesai.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelesai.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSelesai.ImageIndex = 6
        Me.btnSelesai.ImageList = Me.ImageList1
        Me.btnSelesai.Location = New System.Drawing.Point(710, 165)
        Me.btnSelesai.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnSelesai.Name = "btnSelesai"
        Me.btnSelesai.Size = New System.Drawing.Size(104, 35)
        Me.btnSelesai.TabIndex = 313
        Me.btnSelesai.Text = "&Selesai"
        Me.btnSelesai.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSelesai.UseVisualStyleBackColor = True
        '
        'BtPBB3
        '
        Me.BtPBB3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtPBB3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtPBB3.ImageIndex = 2
        Me.BtPBB3.ImageList = Me.ImageList1
        Me.BtPBB3.Location = New System.Drawing.Point(254, 210)
        Me.BtPBB3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtPBB3.Name = "BtPBB3"
        Me.BtPBB3.Size = New System.Drawing.Size(105, 35)
        Me.BtPBB3.TabIndex = 278
        Me.BtPBB3.Text = "&Simpan"
        Me.BtPBB3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtPBB3.UseVisualStyleBackColor = True
        '
        'BtPBB7
        '
        Me.BtPBB7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtPBB7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtPBB7.Location = New System.Drawing.Point(710, 210)
        Me.BtPBB7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtPBB7.Name = "BtPBB7"
        Me.BtPBB7.Size = New System.Drawing.Size(104, 35)
        Me.BtPBB7.TabIndex = 311
        Me.BtPBB7.Text = "&MS Kepeg"
        Me.BtPBB7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtPBB7.UseVisualStyleBackColor = True
        '
        'BtPBB4
        '
        Me.BtPBB4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtPBB4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtPBB4.ImageIndex = 3
        Me.BtPBB4.ImageList = Me.ImageList1
        Me.BtPBB4.Location = New System.Drawing.Point(368, 210)
        Me.BtPBB4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtPBB4.Name = "BtPBB4"
        Me.BtPBB4.Size = New System.Drawing.Size(105, 35)
        Me.BtPBB4.TabIndex = 279
        Me.BtPBB4.Text = "&Batal"
        Me.BtPBB4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtPBB4.UseVisualStyleBackColor = True
        '
        'txt12
        '
        Me.txt12.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt12.Location = New System.Drawing.Point(370, 130)
        Me.txt12.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt12.Name = "txt12"
        Me.txt12.Size = New System.Drawing.Size(44, 26)
        Me.txt12.TabIndex = 310
        '
        'BtPBB5
        '
        Me.BtPBB5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtPBB5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtPBB5.ImageIndex = 4
        Me.BtPBB5.ImageList = Me.ImageList1
        Me.BtPBB5.Location = New System.Drawing.Point(480, 210)
        Me.BtPBB5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtPBB5.Name = "BtPBB5"
        Me.BtPBB5.Size = New System.Drawing.Size(105, 35)
        Me.BtPBB5.TabIndex = 280
        Me.BtPBB5.Text = "&Hapus"
        Me.BtPBB5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtPBB5.UseVisualStyleBackColor = True
        '
        'txt11
        '
        Me.txt11.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txt11.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt11.ForeColor = System.Drawing.Color.White
        Me.txt11.Location = New System.Drawing.Point(316, 130)
        Me.txt11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt11.Name = "txt11"
        Me.txt11.Size = New System.Drawing.Size(44, 26)
        Me.txt11.TabIndex = 309
        '
        'txt1
        '
        Me.txt1.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txt1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt1.ForeColor = System.Drawing.Color.White
        Me.txt1.Location = New System.Drawing.Point(185, 11)
        Me.txt1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(216, 31)
        Me.txt1.TabIndex = 282
        '
        'txt10
        '
        Me.txt10.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txt10.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt10.ForeColor = System.Drawing.Color.White
        Me.txt10.Location = New System.Drawing.Point(266, 130)
        Me.txt10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt10.Name = "txt10"
        Me.txt10.Size = New System.Drawing.Size(44, 26)
        Me.txt10.TabIndex = 308
        '
        'txt7
        '
        Me.txt7.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txt7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt7.ForeColor = System.Drawing.Color.White
        Me.txt7.Location = New System.Drawing.Point(217, 89)
        Me.txt7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt7.Name = "txt7"
        Me.txt7.Size = New System.Drawing.Size(252, 31)
        Me.txt7.TabIndex = 283
        '
        'BtPBB6
        '
        Me.BtPBB6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtPBB6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtPBB6.ImageIndex = 5
        Me.BtPBB6.ImageList = Me.ImageList1
        Me.BtPBB6.Location = New System.Drawing.Point(592, 210)
        Me.BtPBB6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtPBB6.Name = "BtPBB6"
        Me.BtPBB6.Size = New System.Drawing.Size(105, 35)
        Me.BtPBB6.TabIndex = 306
        Me.BtPBB6.Text = "&Cetak"
        Me.BtPBB6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtPBB6.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(17, 92)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(191, 25)
        Me.Label6.TabIndex = 289
        Me.Label6.Text = "No. Surat Izin / Tugas :"
        '
        'dt0
        '
        Me.dt0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dt0.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt0.Location = New System.Drawing.Point(554, 87)
        Me.dt0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dt0.Name = "dt0"
        Me.dt0.Size = New System.Drawing.Size(146, 31)
        Me.dt0.TabIndex = 304
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(499, 90)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(47, 25)
        Me.Label8.TabIndex = 292
        Me.Label8.Text = "Tgl. :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(53, 171)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 25)
        Me.Label5.TabIndex = 303
        Me.Label5.Text = "Unit Kerja :"
        '
        'txt0
        '
        Me.txt0.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt0.Location = New System.Drawing.Point(165, 130)
        Me.txt0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt0.Name = "txt0"
        Me.txt0.Size = New System.Drawing.Size(44, 26)
        Me.txt0.TabIndex = 294
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(68, 131)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 25)
        Me.Label4.TabIndex = 302
        Me.Label4.Text = "Jabatan :"
        '
        'txt3
        '
        Me.txt3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt3.Location = New System.Drawing.Point(219, 130)
        Me.txt3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(37, 26)
        Me.txt3.TabIndex = 294
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(413, 14)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(108, 25)
        Me.Label3.TabIndex = 301
        Me.Label3.Text = "Gol. Ruang :"
        '
        'txt2
        '
        Me.txt2.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txt2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2.ForeColor = System.Drawing.Color.White
        Me.txt2.Location = New System.Drawing.Point(185, 49)
        Me.txt2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(515, 31)
        Me.txt2.TabIndex = 295
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(111, 52)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 25)
        Me.Label1.TabIndex = 300
        Me.Label1.Text = "Nama :"
        '
        'txt4
        '
        Me.txt4.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txt4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt4.ForeColor = System.Drawing.Color.White
        Me.txt4.Location = New System.Drawing.Point(527, 11)
        Me.txt4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt4.Name = "txt4"
        Me.txt4.Size = New System.Drawing.Size(84, 31)
        Me.txt4.TabIndex = 297
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.pTop.Controls.Add(Me.lblHeader)
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(1924, 98)
        Me.pTop.TabIndex = 221
        '
        'lblHeader
        '
        Me.lblHeader.AutoSize = True
        Me.lblHeader.Font = New System.Drawing.Font("Segoe UI Light", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.Color.White
        Me.lblHeader.Location = New System.Drawing.Point(123, 24)
        Me.lblHeader.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(205, 48)
        Me.lblHeader.TabIndex = 308
        Me.lblHeader.Text = "| Izin Gelar...."
        '
        'PicX
        '
        Me.PicX.Image = CType(resources.GetObject("PicX.Image"), System.Drawing.Image)
        Me.PicX.Location = New System.Drawing.Point(7, 6)
        Me.PicX.Name = "PicX"
        Me.PicX.Size = New System.Drawing.Size(86, 85)
        Me.PicX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicX.TabIndex = 307
        Me.PicX.TabStop = False
        '
        'frm52_IzinGelar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(1924, 723)
        Me.Controls.Add(Me.pGRD)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm52_IzinGelar"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pGRD.ResumeLayout(False)
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pTop.ResumeLayout(False)
        Me.pTop.PerformLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pGRD As System.Windows.Forms.Panel
    Friend WithEvents grd As System.Windows.Forms.DataGridView
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txt12 As System.Windows.Forms.TextBox
    Friend WithEvents txt11 As System.Windows.Forms.TextBox
    Friend WithEvents txt10 As System.Windows.Forms.TextBox
    Friend WithEvents BtPBB6 As System.Windows.Forms.Button
    Friend WithEvents Dt1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dt0 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt6 As System.Windows.Forms.TextBox
    Friend WithEvents txt5 As System.Windows.Forms.TextBox
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents txt0 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt9 As System.Windows.Forms.TextBox
    Friend WithEvents txt8 As System.Windows.Forms.TextBox
    Friend WithEvents txt13 As System.Windows.Forms.TextBox
    Friend WithEvents txt7 As System.Windows.Forms.TextBox
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents BtPBB5 As System.Windows.Forms.Button
    Friend WithEvents BtPBB4 As System.Windows.Forms.Button
    Friend WithEvents BtPBB3 As System.Windows.Forms.Button
    Friend WithEvents BtPBB2 As System.Windows.Forms.Button
    Friend WithEvents BtPBB1 As System.Windows.Forms.Button
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents Dt2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txt15 As System.Windows.Forms.TextBox
    Friend WithEvents txt14 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txt16 As System.Windows.Forms.TextBox
    Friend WithEvents BtPBB7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txt17 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents btnSelesai As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtNama As System.Windows.Forms.TextBox
    Friend WithEvents Cmb0 As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents btnEks As System.Windows.Forms.Button
    Friend WithEvents txt18 As System.Windows.Forms.TextBox
    Friend WithEvents Cmb1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents pTop As System.Windows.Forms.Panel
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents lblK0 As System.Windows.Forms.Label
    Friend WithEvents lblK1 As System.Windows.Forms.Label
    Friend WithEvents lblK6 As System.Windows.Forms.Label
    Friend WithEvents lblK2 As System.Windows.Forms.Label
    Friend WithEvents lblK5 As System.Windows.Forms.Label
    Friend WithEvents lblK3 As System.Windows.Forms.Label
    Friend WithEvents lblK4 As System.Windows.Forms.Label
End Class
