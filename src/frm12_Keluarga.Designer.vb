<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm12_Keluarga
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm12_Keluarga))
        Me.pTop = New System.Windows.Forms.Panel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabOrtu = New System.Windows.Forms.TabPage()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.grdPar = New System.Windows.Forms.DataGridView()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.btnPar2 = New System.Windows.Forms.Button()
        Me.btnPar1 = New System.Windows.Forms.Button()
        Me.btnPar4 = New System.Windows.Forms.Button()
        Me.btnPar3 = New System.Windows.Forms.Button()
        Me.btnPar0 = New System.Windows.Forms.Button()
        Me.dtPar = New System.Windows.Forms.DateTimePicker()
        Me.cbPar2 = New System.Windows.Forms.ComboBox()
        Me.cbPar1 = New System.Windows.Forms.ComboBox()
        Me.cbPar0 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tPar10 = New System.Windows.Forms.TextBox()
        Me.tPar9 = New System.Windows.Forms.TextBox()
        Me.tPar8 = New System.Windows.Forms.TextBox()
        Me.tPar7 = New System.Windows.Forms.TextBox()
        Me.tPar6 = New System.Windows.Forms.TextBox()
        Me.tPar1 = New System.Windows.Forms.TextBox()
        Me.tPar0 = New System.Windows.Forms.TextBox()
        Me.tPar5 = New System.Windows.Forms.TextBox()
        Me.tPar3 = New System.Windows.Forms.TextBox()
        Me.tPar4 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tPar2 = New System.Windows.Forms.TextBox()
        Me.TabIstri = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.grdIstri = New System.Windows.Forms.DataGridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.bI4 = New System.Windows.Forms.Button()
        Me.tIs9 = New System.Windows.Forms.TextBox()
        Me.chkIstri = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.pKet = New System.Windows.Forms.Panel()
        Me.cbI1 = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.dtI2 = New System.Windows.Forms.DateTimePicker()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.tIs8 = New System.Windows.Forms.TextBox()
        Me.cbI0 = New System.Windows.Forms.ComboBox()
        Me.Bi5 = New System.Windows.Forms.Button()
        Me.tKabLhr = New System.Windows.Forms.TextBox()
        Me.tIs3 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.dtI1 = New System.Windows.Forms.DateTimePicker()
        Me.dtI0 = New System.Windows.Forms.DateTimePicker()
        Me.bI3 = New System.Windows.Forms.Button()
        Me.bI2 = New System.Windows.Forms.Button()
        Me.bI0 = New System.Windows.Forms.Button()
        Me.bI1 = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.tIs1 = New System.Windows.Forms.TextBox()
        Me.tIs0 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.tIs5 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.tIs4 = New System.Windows.Forms.TextBox()
        Me.tIs7 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.tIs6 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.tIs2 = New System.Windows.Forms.TextBox()
        Me.TabAnak = New System.Windows.Forms.TabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.grdAnak = New System.Windows.Forms.DataGridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.bA4 = New System.Windows.Forms.Button()
        Me.tAnak6 = New System.Windows.Forms.TextBox()
        Me.chkAnak = New System.Windows.Forms.CheckBox()
        Me.cAnak3 = New System.Windows.Forms.ComboBox()
        Me.cAnak4 = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.tAnak3 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.bA5 = New System.Windows.Forms.Button()
        Me.tAnak1 = New System.Windows.Forms.TextBox()
        Me.tAnak2 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.dAnak = New System.Windows.Forms.DateTimePicker()
        Me.cAnak2 = New System.Windows.Forms.ComboBox()
        Me.cAnak1 = New System.Windows.Forms.ComboBox()
        Me.cAnak0 = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.bA3 = New System.Windows.Forms.Button()
        Me.bA2 = New System.Windows.Forms.Button()
        Me.bA0 = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.bA1 = New System.Windows.Forms.Button()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.lblAnak = New System.Windows.Forms.Label()
        Me.tAnak5 = New System.Windows.Forms.TextBox()
        Me.tAnak4 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.tAnak0 = New System.Windows.Forms.TextBox()
        Me.pTop.SuspendLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabOrtu.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.grdPar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.TabIstri.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.grdIstri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.pKet.SuspendLayout()
        Me.TabAnak.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.grdAnak, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.pTop.Controls.Add(Me.Label42)
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(1360, 96)
        Me.pTop.TabIndex = 229
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Segoe UI", 24.0!)
        Me.Label42.ForeColor = System.Drawing.Color.Snow
        Me.Label42.Location = New System.Drawing.Point(112, 11)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(323, 65)
        Me.Label42.TabIndex = 305
        Me.Label42.Text = "Data Keluarga"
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
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabOrtu)
        Me.TabControl1.Controls.Add(Me.TabIstri)
        Me.TabControl1.Controls.Add(Me.TabAnak)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 96)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1360, 469)
        Me.TabControl1.TabIndex = 343
        '
        'TabOrtu
        '
        Me.TabOrtu.Controls.Add(Me.Panel6)
        Me.TabOrtu.Controls.Add(Me.Panel5)
        Me.TabOrtu.Location = New System.Drawing.Point(4, 34)
        Me.TabOrtu.Name = "TabOrtu"
        Me.TabOrtu.Padding = New System.Windows.Forms.Padding(3)
        Me.TabOrtu.Size = New System.Drawing.Size(1352, 431)
        Me.TabOrtu.TabIndex = 0
        Me.TabOrtu.Text = "Data Orang Tua"
        Me.TabOrtu.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.grdPar)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(3, 292)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1346, 136)
        Me.Panel6.TabIndex = 225
        '
        'grdPar
        '
        Me.grdPar.AllowUserToAddRows = False
        Me.grdPar.AllowUserToDeleteRows = False
        Me.grdPar.AllowUserToOrderColumns = True
        Me.grdPar.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdPar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdPar.EnableHeadersVisualStyles = False
        Me.grdPar.Location = New System.Drawing.Point(0, 0)
        Me.grdPar.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grdPar.Name = "grdPar"
        Me.grdPar.ReadOnly = True
        Me.grdPar.Size = New System.Drawing.Size(1346, 136)
        Me.grdPar.TabIndex = 223
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.btnPar2)
        Me.Panel5.Controls.Add(Me.btnPar1)
        Me.Panel5.Controls.Add(Me.btnPar4)
        Me.Panel5.Controls.Add(Me.btnPar3)
        Me.Panel5.Controls.Add(Me.btnPar0)
        Me.Panel5.Controls.Add(Me.dtPar)
        Me.Panel5.Controls.Add(Me.cbPar2)
        Me.Panel5.Controls.Add(Me.cbPar1)
        Me.Panel5.Controls.Add(Me.cbPar0)
        Me.Panel5.Controls.Add(Me.Label12)
        Me.Panel5.Controls.Add(Me.Label1)
        Me.Panel5.Controls.Add(Me.Label10)
        Me.Panel5.Controls.Add(Me.Label2)
        Me.Panel5.Controls.Add(Me.Label3)
        Me.Panel5.Controls.Add(Me.tPar10)
        Me.Panel5.Controls.Add(Me.tPar9)
        Me.Panel5.Controls.Add(Me.tPar8)
        Me.Panel5.Controls.Add(Me.tPar7)
        Me.Panel5.Controls.Add(Me.tPar6)
        Me.Panel5.Controls.Add(Me.tPar1)
        Me.Panel5.Controls.Add(Me.tPar0)
        Me.Panel5.Controls.Add(Me.tPar5)
        Me.Panel5.Controls.Add(Me.tPar3)
        Me.Panel5.Controls.Add(Me.tPar4)
        Me.Panel5.Controls.Add(Me.Label4)
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Controls.Add(Me.Label7)
        Me.Panel5.Controls.Add(Me.tPar2)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(3, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1346, 289)
        Me.Panel5.TabIndex = 224
        '
        'btnPar2
        '
        Me.btnPar2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPar2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPar2.Location = New System.Drawing.Point(568, 226)
        Me.btnPar2.Name = "btnPar2"
        Me.btnPar2.Size = New System.Drawing.Size(158, 42)
        Me.btnPar2.TabIndex = 351
        Me.btnPar2.Text = "Batal"
        Me.btnPar2.UseVisualStyleBackColor = True
        '
        'btnPar1
        '
        Me.btnPar1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPar1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPar1.Location = New System.Drawing.Point(386, 226)
        Me.btnPar1.Name = "btnPar1"
        Me.btnPar1.Size = New System.Drawing.Size(158, 42)
        Me.btnPar1.TabIndex = 351
        Me.btnPar1.Text = "Simpan"
        Me.btnPar1.UseVisualStyleBackColor = True
        '
        'btnPar4
        '
        Me.btnPar4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPar4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPar4.Location = New System.Drawing.Point(1158, 112)
        Me.btnPar4.Name = "btnPar4"
        Me.btnPar4.Size = New System.Drawing.Size(104, 42)
        Me.btnPar4.TabIndex = 351
        Me.btnPar4.Text = "Cari"
        Me.btnPar4.UseVisualStyleBackColor = True
        Me.btnPar4.Visible = False
        '
        'btnPar3
        '
        Me.btnPar3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPar3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPar3.Location = New System.Drawing.Point(514, 112)
        Me.btnPar3.Name = "btnPar3"
        Me.btnPar3.Size = New System.Drawing.Size(62, 42)
        Me.btnPar3.TabIndex = 351
        Me.btnPar3.Text = "Cari"
        Me.btnPar3.UseVisualStyleBackColor = True
        '
        'btnPar0
        '
        Me.btnPar0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPar0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPar0.Location = New System.Drawing.Point(204, 226)
        Me.btnPar0.Name = "btnPar0"
        Me.btnPar0.Size = New System.Drawing.Size(158, 42)
        Me.btnPar0.TabIndex = 351
        Me.btnPar0.Text = "Ubah"
        Me.btnPar0.UseVisualStyleBackColor = True
        '
        'dtPar
        '
        Me.dtPar.Enabled = False
        Me.dtPar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtPar.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtPar.Location = New System.Drawing.Point(584, 118)
        Me.dtPar.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtPar.Name = "dtPar"
        Me.dtPar.Size = New System.Drawing.Size(138, 31)
        Me.dtPar.TabIndex = 350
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
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(801, 35)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(107, 25)
        Me.Label12.TabIndex = 243
        Me.Label12.Text = "Pendidikan :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(802, 212)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 25)
        Me.Label1.TabIndex = 243
        Me.Label1.Text = "Kabupaten :"
        Me.Label1.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(753, 122)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(155, 25)
        Me.Label10.TabIndex = 242
        Me.Label10.Text = "Alamat Desa/Kel. :"
        Me.Label10.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(825, 77)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 25)
        Me.Label2.TabIndex = 242
        Me.Label2.Text = "No. KTP :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(406, 32)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(132, 25)
        Me.Label3.TabIndex = 241
        Me.Label3.Text = "NIP / Jika PNS :"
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
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(801, 168)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(107, 25)
        Me.Label4.TabIndex = 235
        Me.Label4.Text = "Kecamatan :"
        Me.Label4.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(453, 168)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(123, 25)
        Me.Label11.TabIndex = 233
        Me.Label11.Text = "Status Hidup :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(46, 122)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(147, 25)
        Me.Label5.TabIndex = 234
        Me.Label5.Text = "Tempat, tgl lahir :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(51, 168)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(142, 25)
        Me.Label6.TabIndex = 233
        Me.Label6.Text = "Status Keluarga :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(98, 32)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(95, 25)
        Me.Label8.TabIndex = 232
        Me.Label8.Text = "Pekerjaan :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(40, 77)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(153, 25)
        Me.Label7.TabIndex = 232
        Me.Label7.Text = "Nama Orang tua :"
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
        Me.TabIstri.Controls.Add(Me.Panel3)
        Me.TabIstri.Controls.Add(Me.Panel1)
        Me.TabIstri.Location = New System.Drawing.Point(4, 34)
        Me.TabIstri.Name = "TabIstri"
        Me.TabIstri.Padding = New System.Windows.Forms.Padding(3)
        Me.TabIstri.Size = New System.Drawing.Size(1352, 431)
        Me.TabIstri.TabIndex = 1
        Me.TabIstri.Text = "Data Suami / Istri"
        Me.TabIstri.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.grdIstri)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(3, 292)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1346, 136)
        Me.Panel3.TabIndex = 238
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
        Me.grdIstri.Size = New System.Drawing.Size(1346, 136)
        Me.grdIstri.TabIndex = 219
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.bI4)
        Me.Panel1.Controls.Add(Me.tIs9)
        Me.Panel1.Controls.Add(Me.chkIstri)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.pKet)
        Me.Panel1.Controls.Add(Me.cbI0)
        Me.Panel1.Controls.Add(Me.Bi5)
        Me.Panel1.Controls.Add(Me.tKabLhr)
        Me.Panel1.Controls.Add(Me.tIs3)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.dtI1)
        Me.Panel1.Controls.Add(Me.dtI0)
        Me.Panel1.Controls.Add(Me.bI3)
        Me.Panel1.Controls.Add(Me.bI2)
        Me.Panel1.Controls.Add(Me.bI0)
        Me.Panel1.Controls.Add(Me.bI1)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.tIs1)
        Me.Panel1.Controls.Add(Me.tIs0)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.tIs5)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.tIs4)
        Me.Panel1.Controls.Add(Me.tIs7)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.tIs6)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.tIs2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1346, 289)
        Me.Panel1.TabIndex = 237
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
        Me.pKet.Controls.Add(Me.Label25)
        Me.pKet.Controls.Add(Me.dtI2)
        Me.pKet.Controls.Add(Me.Label24)
        Me.pKet.Controls.Add(Me.Label17)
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
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(4, 15)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(159, 25)
        Me.Label25.TabIndex = 360
        Me.Label25.Text = "Status Suami/Istri :"
        '
        'dtI2
        '
        Me.dtI2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtI2.Location = New System.Drawing.Point(908, 9)
        Me.dtI2.Name = "dtI2"
        Me.dtI2.Size = New System.Drawing.Size(150, 31)
        Me.dtI2.TabIndex = 359
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(814, 12)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(82, 25)
        Me.Label24.TabIndex = 358
        Me.Label24.Text = "Tanggal :"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(372, 12)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(91, 25)
        Me.Label17.TabIndex = 357
        Me.Label17.Text = "No Surat :"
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
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(46, 98)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(147, 25)
        Me.Label16.TabIndex = 356
        Me.Label16.Text = "Tempat, tgl lahir :"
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
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(408, 17)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(132, 25)
        Me.Label13.TabIndex = 259
        Me.Label13.Text = "NIP / Jika PNS :"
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
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(99, 17)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(95, 25)
        Me.Label14.TabIndex = 256
        Me.Label14.Text = "Pekerjaan :"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(796, 17)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(129, 25)
        Me.Label20.TabIndex = 254
        Me.Label20.Text = "Suami/Istri ke :"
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
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(790, 57)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(136, 25)
        Me.Label26.TabIndex = 249
        Me.Label26.Text = "No Akta Nikah :"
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
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(111, 142)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(83, 25)
        Me.Label15.TabIndex = 242
        Me.Label15.Text = "NIK KTP :"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(830, 98)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(97, 25)
        Me.Label28.TabIndex = 244
        Me.Label28.Text = "Tgl. Nikah :"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(808, 142)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(118, 25)
        Me.Label29.TabIndex = 242
        Me.Label29.Text = "Karis / Karsu :"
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
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(126, 57)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(68, 25)
        Me.Label30.TabIndex = 240
        Me.Label30.Text = "Nama :"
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
        Me.TabAnak.Controls.Add(Me.Panel4)
        Me.TabAnak.Controls.Add(Me.Panel2)
        Me.TabAnak.Location = New System.Drawing.Point(4, 34)
        Me.TabAnak.Name = "TabAnak"
        Me.TabAnak.Padding = New System.Windows.Forms.Padding(3)
        Me.TabAnak.Size = New System.Drawing.Size(1352, 431)
        Me.TabAnak.TabIndex = 2
        Me.TabAnak.Text = "Data Anak"
        Me.TabAnak.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.grdAnak)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(3, 286)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1346, 142)
        Me.Panel4.TabIndex = 224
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
        Me.grdAnak.Size = New System.Drawing.Size(1346, 142)
        Me.grdAnak.TabIndex = 223
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.bA4)
        Me.Panel2.Controls.Add(Me.tAnak6)
        Me.Panel2.Controls.Add(Me.chkAnak)
        Me.Panel2.Controls.Add(Me.cAnak3)
        Me.Panel2.Controls.Add(Me.cAnak4)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.tAnak3)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.bA5)
        Me.Panel2.Controls.Add(Me.tAnak1)
        Me.Panel2.Controls.Add(Me.tAnak2)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.dAnak)
        Me.Panel2.Controls.Add(Me.cAnak2)
        Me.Panel2.Controls.Add(Me.cAnak1)
        Me.Panel2.Controls.Add(Me.cAnak0)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.bA3)
        Me.Panel2.Controls.Add(Me.bA2)
        Me.Panel2.Controls.Add(Me.bA0)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.bA1)
        Me.Panel2.Controls.Add(Me.Label33)
        Me.Panel2.Controls.Add(Me.lblAnak)
        Me.Panel2.Controls.Add(Me.tAnak5)
        Me.Panel2.Controls.Add(Me.tAnak4)
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel2.Controls.Add(Me.Label39)
        Me.Panel2.Controls.Add(Me.tAnak0)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1346, 283)
        Me.Panel2.TabIndex = 223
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
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(728, 38)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(153, 25)
        Me.Label27.TabIndex = 371
        Me.Label27.Text = "Pendidikan Akhir :"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(748, 123)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(132, 25)
        Me.Label22.TabIndex = 371
        Me.Label22.Text = "NIP / Jika PNS :"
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
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(786, 82)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(95, 25)
        Me.Label23.TabIndex = 368
        Me.Label23.Text = "Pekerjaan :"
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
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(81, 123)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(147, 25)
        Me.Label19.TabIndex = 364
        Me.Label19.Text = "Tempat, tgl lahir :"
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
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(74, 38)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(154, 25)
        Me.Label18.TabIndex = 361
        Me.Label18.Text = "Nama Ibu/Bapak :"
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
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(430, 165)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(114, 25)
        Me.Label21.TabIndex = 243
        Me.Label21.Text = "Status Anak :"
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
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(104, 165)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(125, 25)
        Me.Label33.TabIndex = 243
        Me.Label33.Text = "Jenis Kelamin :"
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
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(796, 165)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(85, 25)
        Me.Label37.TabIndex = 234
        Me.Label37.Text = "Anak Ke :"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(116, 82)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(113, 25)
        Me.Label39.TabIndex = 232
        Me.Label39.Text = "Nama Anak :"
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
        'frm12_Keluarga
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1360, 565)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm12_Keluarga"
        Me.Text = "Informasi Data Keluarga"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pTop.ResumeLayout(False)
        Me.pTop.PerformLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabOrtu.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        CType(Me.grdPar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.TabIstri.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.grdIstri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pKet.ResumeLayout(False)
        Me.pKet.PerformLayout()
        Me.TabAnak.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me.grdAnak, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pTop As System.Windows.Forms.Panel
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabOrtu As System.Windows.Forms.TabPage
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents grdPar As System.Windows.Forms.DataGridView
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents btnPar2 As System.Windows.Forms.Button
    Friend WithEvents btnPar1 As System.Windows.Forms.Button
    Friend WithEvents btnPar4 As System.Windows.Forms.Button
    Friend WithEvents btnPar3 As System.Windows.Forms.Button
    Friend WithEvents btnPar0 As System.Windows.Forms.Button
    Friend WithEvents dtPar As System.Windows.Forms.DateTimePicker
    Friend WithEvents cbPar2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbPar1 As System.Windows.Forms.ComboBox
    Friend WithEvents cbPar0 As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tPar10 As System.Windows.Forms.TextBox
    Friend WithEvents tPar9 As System.Windows.Forms.TextBox
    Friend WithEvents tPar8 As System.Windows.Forms.TextBox
    Friend WithEvents tPar7 As System.Windows.Forms.TextBox
    Friend WithEvents tPar6 As System.Windows.Forms.TextBox
    Friend WithEvents tPar1 As System.Windows.Forms.TextBox
    Friend WithEvents tPar0 As System.Windows.Forms.TextBox
    Friend WithEvents tPar5 As System.Windows.Forms.TextBox
    Friend WithEvents tPar3 As System.Windows.Forms.TextBox
    Friend WithEvents tPar4 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tPar2 As System.Windows.Forms.TextBox
    Friend WithEvents TabIstri As System.Windows.Forms.TabPage
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents grdIstri As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents bI4 As System.Windows.Forms.Button
    Friend WithEvents tIs9 As System.Windows.Forms.TextBox
    Friend WithEvents chkIstri As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents pKet As System.Windows.Forms.Panel
    Friend WithEvents cbI1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents dtI2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents tIs8 As System.Windows.Forms.TextBox
    Friend WithEvents cbI0 As System.Windows.Forms.ComboBox
    Friend WithEvents Bi5 As System.Windows.Forms.Button
    Friend WithEvents tKabLhr As System.Windows.Forms.TextBox
    Friend WithEvents tIs3 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents dtI1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtI0 As System.Windows.Forms.DateTimePicker
    Friend WithEvents bI3 As System.Windows.Forms.Button
    Friend WithEvents bI2 As System.Windows.Forms.Button
    Friend WithEvents bI0 As System.Windows.Forms.Button
    Friend WithEvents bI1 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents tIs1 As System.Windows.Forms.TextBox
    Friend WithEvents tIs0 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents tIs5 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents tIs4 As System.Windows.Forms.TextBox
    Friend WithEvents tIs7 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents tIs6 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents tIs2 As System.Windows.Forms.TextBox
    Friend WithEvents TabAnak As System.Windows.Forms.TabPage
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents grdAnak As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents bA4 As System.Windows.Forms.Button
    Friend WithEvents tAnak6 As System.Windows.Forms.TextBox
    Friend WithEvents chkAnak As System.Windows.Forms.CheckBox
    Friend WithEvents cAnak3 As System.Windows.Forms.ComboBox
    Friend WithEvents cAnak4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents tAnak3 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents bA5 As System.Windows.Forms.Button
    Friend WithEvents tAnak1 As System.Windows.Forms.TextBox
    Friend WithEvents tAnak2 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents dAnak As System.Windows.Forms.DateTimePicker
    Friend WithEvents cAnak2 As System.Windows.Forms.ComboBox
    Friend WithEvents cAnak1 As System.Windows.Forms.ComboBox
    Friend WithEvents cAnak0 As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents bA3 As System.Windows.Forms.Button
    Friend WithEvents bA2 As System.Windows.Forms.Button
    Friend WithEvents bA0 As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents bA1 As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents lblAnak As System.Windows.Forms.Label
    Friend WithEvents tAnak5 As System.Windows.Forms.TextBox
    Friend WithEvents tAnak4 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents tAnak0 As System.Windows.Forms.TextBox
End Class
