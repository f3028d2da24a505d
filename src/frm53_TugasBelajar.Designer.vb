<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm53_TugasBelajar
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm53_TugasBelajar))
        Me.pTop = New System.Windows.Forms.Panel()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.txtNotif = New System.Windows.Forms.TextBox()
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
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txt20 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txt19 = New System.Windows.Forms.TextBox()
        Me.txt18 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cmb2 = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.dt3 = New System.Windows.Forms.DateTimePicker()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.dt2 = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txt15 = New System.Windows.Forms.TextBox()
        Me.txt14 = New System.Windows.Forms.TextBox()
        Me.dt0 = New System.Windows.Forms.DateTimePicker()
        Me.txt7 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.BtPBB1 = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Cmb0 = New System.Windows.Forms.ComboBox()
        Me.BtPBB2 = New System.Windows.Forms.Button()
        Me.cmb1 = New System.Windows.Forms.ComboBox()
        Me.BtPBB3 = New System.Windows.Forms.Button()
        Me.txt9 = New System.Windows.Forms.TextBox()
        Me.BtPBB4 = New System.Windows.Forms.Button()
        Me.txt10 = New System.Windows.Forms.TextBox()
        Me.BtPBB5 = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txt6 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.txt17 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txt8 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtNama = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.BtPBB6 = New System.Windows.Forms.Button()
        Me.btnSelesai = New System.Windows.Forms.Button()
        Me.Dt1 = New System.Windows.Forms.DateTimePicker()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt4 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnRekap = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt5 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pGRD = New System.Windows.Forms.Panel()
        Me.grd = New System.Windows.Forms.DataGridView()
        Me.txt16 = New System.Windows.Forms.TextBox()
        Me.txt0 = New System.Windows.Forms.TextBox()
        Me.txt3 = New System.Windows.Forms.TextBox()
        Me.txt11 = New System.Windows.Forms.TextBox()
        Me.txt12 = New System.Windows.Forms.TextBox()
        Me.txt13 = New System.Windows.Forms.TextBox()
        Me.pTop.SuspendLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pGRD.SuspendLayout()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Controls.Add(Me.lblHeader)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(1924, 98)
        Me.pTop.TabIndex = 253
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
        'lblHeader
        '
        Me.lblHeader.AutoSize = True
        Me.lblHeader.Font = New System.Drawing.Font("Segoe UI Light", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.Color.White
        Me.lblHeader.Location = New System.Drawing.Point(114, 20)
        Me.lblHeader.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(243, 48)
        Me.lblHeader.TabIndex = 3
        Me.lblHeader.Text = "| Tugas Belajar.."
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 98)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1924, 430)
        Me.Panel1.TabIndex = 254
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Panel12)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(1379, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(545, 430)
        Me.Panel3.TabIndex = 241
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.Panel12.Controls.Add(Me.txtNotif)
        Me.Panel12.Location = New System.Drawing.Point(23, 295)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(498, 120)
        Me.Panel12.TabIndex = 232
        '
        'txtNotif
        '
        Me.txtNotif.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txtNotif.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNotif.ForeColor = System.Drawing.Color.White
        Me.txtNotif.Location = New System.Drawing.Point(9, 10)
        Me.txtNotif.Multiline = True
        Me.txtNotif.Name = "txtNotif"
        Me.txtNotif.Size = New System.Drawing.Size(477, 100)
        Me.txtNotif.TabIndex = 0
        Me.txtNotif.Text = "Notifikasi"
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
        Me.Panel4.Location = New System.Drawing.Point(23, 16)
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
        Me.lblK6.Size = New System.Drawing.Size(126, 20)
        Me.lblK6.TabIndex = 5
        Me.lblK6.Text = "6. Sudah diambil"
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
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.txt20)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.txt19)
        Me.Panel2.Controls.Add(Me.txt18)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.cmb2)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.dt3)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.dt2)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.BtPBB1)
        Me.Panel2.Controls.Add(Me.Cmb0)
        Me.Panel2.Controls.Add(Me.BtPBB2)
        Me.Panel2.Controls.Add(Me.cmb1)
        Me.Panel2.Controls.Add(Me.BtPBB3)
        Me.Panel2.Controls.Add(Me.txt9)
        Me.Panel2.Controls.Add(Me.BtPBB4)
        Me.Panel2.Controls.Add(Me.txt10)
        Me.Panel2.Controls.Add(Me.BtPBB5)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.txt6)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.txt1)
        Me.Panel2.Controls.Add(Me.txt17)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.txt8)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.txtNama)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.BtPBB6)
        Me.Panel2.Controls.Add(Me.btnSelesai)
        Me.Panel2.Controls.Add(Me.Dt1)
        Me.Panel2.Controls.Add(Me.txt2)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.txt4)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.btnRekap)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.txt5)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1379, 430)
        Me.Panel2.TabIndex = 240
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(681, 291)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(101, 25)
        Me.Label22.TabIndex = 264
        Me.Label22.Text = "Keterangan"
        '
        'txt20
        '
        Me.txt20.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txt20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt20.ForeColor = System.Drawing.Color.White
        Me.txt20.Location = New System.Drawing.Point(794, 288)
        Me.txt20.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt20.Multiline = True
        Me.txt20.Name = "txt20"
        Me.txt20.Size = New System.Drawing.Size(544, 70)
        Me.txt20.TabIndex = 234
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(581, 249)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(90, 25)
        Me.Label21.TabIndex = 262
        Me.Label21.Text = "Anggaran"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(52, 330)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(88, 25)
        Me.Label20.TabIndex = 261
        Me.Label20.Text = "Pembiaya"
        '
        'txt19
        '
        Me.txt19.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txt19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt19.ForeColor = System.Drawing.Color.White
        Me.txt19.Location = New System.Drawing.Point(149, 327)
        Me.txt19.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt19.Name = "txt19"
        Me.txt19.Size = New System.Drawing.Size(525, 31)
        Me.txt19.TabIndex = 233
        '
        'txt18
        '
        Me.txt18.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txt18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt18.ForeColor = System.Drawing.Color.White
        Me.txt18.Location = New System.Drawing.Point(505, 285)
        Me.txt18.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt18.Name = "txt18"
        Me.txt18.Size = New System.Drawing.Size(169, 31)
        Me.txt18.TabIndex = 232
        Me.txt18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(33, 288)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(107, 25)
        Me.Label19.TabIndex = 258
        Me.Label19.Text = "Pembiayaan"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmb2
        '
        Me.cmb2.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.cmb2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmb2.ForeColor = System.Drawing.Color.White
        Me.cmb2.FormattingEnabled = True
        Me.cmb2.Items.AddRange(New Object() {"Pemerintah Daerah", "Cost-sharing", "Penyelenggara"})
        Me.cmb2.Location = New System.Drawing.Point(151, 285)
        Me.cmb2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmb2.Name = "cmb2"
        Me.cmb2.Size = New System.Drawing.Size(331, 33)
        Me.cmb2.TabIndex = 231
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(311, 249)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(98, 25)
        Me.Label18.TabIndex = 256
        Me.Label18.Text = "Sampai Tgl"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dt3
        '
        Me.dt3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dt3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt3.Location = New System.Drawing.Point(421, 245)
        Me.dt3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dt3.Name = "dt3"
        Me.dt3.Size = New System.Drawing.Size(129, 31)
        Me.dt3.TabIndex = 230
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(58, 245)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(82, 25)
        Me.Label17.TabIndex = 252
        Me.Label17.Text = "Mulai Tgl"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dt2
        '
        Me.dt2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dt2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt2.Location = New System.Drawing.Point(151, 242)
        Me.dt2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dt2.Name = "dt2"
        Me.dt2.Size = New System.Drawing.Size(129, 31)
        Me.dt2.TabIndex = 229
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.txt15)
        Me.GroupBox1.Controls.Add(Me.txt14)
        Me.GroupBox1.Controls.Add(Me.dt0)
        Me.GroupBox1.Controls.Add(Me.txt7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Location = New System.Drawing.Point(698, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(667, 142)
        Me.GroupBox1.TabIndex = 244
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Surat Usulan"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(23, 106)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(63, 25)
        Me.Label14.TabIndex = 239
        Me.Label14.Text = "Perihal"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(14, 26)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 25)
        Me.Label13.TabIndex = 238
        Me.Label13.Text = "Jabatan"
        '
        'txt15
        '
        Me.txt15.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txt15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt15.ForeColor = System.Drawing.Color.White
        Me.txt15.Location = New System.Drawing.Point(95, 103)
        Me.txt15.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt15.Name = "txt15"
        Me.txt15.Size = New System.Drawing.Size(547, 31)
        Me.txt15.TabIndex = 237
        '
        'txt14
        '
        Me.txt14.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txt14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt14.ForeColor = System.Drawing.Color.White
        Me.txt14.Location = New System.Drawing.Point(95, 24)
        Me.txt14.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt14.Name = "txt14"
        Me.txt14.Size = New System.Drawing.Size(547, 31)
        Me.txt14.TabIndex = 236
        '
        'dt0
        '
        Me.dt0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dt0.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt0.Location = New System.Drawing.Point(506, 64)
        Me.dt0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dt0.Name = "dt0"
        Me.dt0.Size = New System.Drawing.Size(134, 31)
        Me.dt0.TabIndex = 235
        '
        'txt7
        '
        Me.txt7.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txt7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt7.ForeColor = System.Drawing.Color.White
        Me.txt7.Location = New System.Drawing.Point(95, 64)
        Me.txt7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt7.Name = "txt7"
        Me.txt7.Size = New System.Drawing.Size(320, 31)
        Me.txt7.TabIndex = 227
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(50, 67)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 25)
        Me.Label6.TabIndex = 228
        Me.Label6.Text = "No"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(462, 67)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(34, 25)
        Me.Label8.TabIndex = 228
        Me.Label8.Text = "Tgl"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(98, 17)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 25)
        Me.Label2.TabIndex = 228
        Me.Label2.Text = "NIP"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(713, 244)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(71, 25)
        Me.Label12.TabIndex = 241
        Me.Label12.Text = "Jenjang"
        '
        'BtPBB1
        '
        Me.BtPBB1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtPBB1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtPBB1.ImageIndex = 0
        Me.BtPBB1.ImageList = Me.ImageList1
        Me.BtPBB1.Location = New System.Drawing.Point(30, 378)
        Me.BtPBB1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtPBB1.Name = "BtPBB1"
        Me.BtPBB1.Size = New System.Drawing.Size(100, 35)
        Me.BtPBB1.TabIndex = 221
        Me.BtPBB1.Text = "&Tambah"
        Me.BtPBB1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtPBB1.UseVisualStyleBackColor = True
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
        Me.ImageList1.Images.SetKeyName(7, "selesai.png")
        '
        'Cmb0
        '
        Me.Cmb0.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.Cmb0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cmb0.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Cmb0.ForeColor = System.Drawing.Color.White
        Me.Cmb0.FormattingEnabled = True
        Me.Cmb0.Location = New System.Drawing.Point(794, 240)
        Me.Cmb0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Cmb0.Name = "Cmb0"
        Me.Cmb0.Size = New System.Drawing.Size(100, 33)
        Me.Cmb0.TabIndex = 242
        '
        'BtPBB2
        '
        Me.BtPBB2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtPBB2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtPBB2.ImageIndex = 1
        Me.BtPBB2.ImageList = Me.ImageList1
        Me.BtPBB2.Location = New System.Drawing.Point(139, 378)
        Me.BtPBB2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtPBB2.Name = "BtPBB2"
        Me.BtPBB2.Size = New System.Drawing.Size(100, 35)
        Me.BtPBB2.TabIndex = 222
        Me.BtPBB2.Text = "&Ubah"
        Me.BtPBB2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtPBB2.UseVisualStyleBackColor = True
        '
        'cmb1
        '
        Me.cmb1.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.cmb1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmb1.ForeColor = System.Drawing.Color.White
        Me.cmb1.FormattingEnabled = True
        Me.cmb1.Items.AddRange(New Object() {"Semua", "2016", "2017", "2018", "2019", "2020", "2021"})
        Me.cmb1.Location = New System.Drawing.Point(1053, 240)
        Me.cmb1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmb1.Name = "cmb1"
        Me.cmb1.Size = New System.Drawing.Size(110, 33)
        Me.cmb1.TabIndex = 251
        '
        'BtPBB3
        '
        Me.BtPBB3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtPBB3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtPBB3.ImageIndex = 2
        Me.BtPBB3.ImageList = Me.ImageList1
        Me.BtPBB3.Location = New System.Drawing.Point(248, 378)
        Me.BtPBB3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtPBB3.Name = "BtPBB3"
        Me.BtPBB3.Size = New System.Drawing.Size(100, 35)
        Me.BtPBB3.TabIndex = 223
        Me.BtPBB3.Text = "&Simpan"
        Me.BtPBB3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtPBB3.UseVisualStyleBackColor = True
        '
        'txt9
        '
        Me.txt9.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txt9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt9.ForeColor = System.Drawing.Color.White
        Me.txt9.Location = New System.Drawing.Point(794, 159)
        Me.txt9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt9.Name = "txt9"
        Me.txt9.Size = New System.Drawing.Size(546, 31)
        Me.txt9.TabIndex = 227
        '
        'BtPBB4
        '
        Me.BtPBB4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtPBB4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtPBB4.ImageIndex = 3
        Me.BtPBB4.ImageList = Me.ImageList1
        Me.BtPBB4.Location = New System.Drawing.Point(357, 378)
        Me.BtPBB4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtPBB4.Name = "BtPBB4"
        Me.BtPBB4.Size = New System.Drawing.Size(100, 35)
        Me.BtPBB4.TabIndex = 224
        Me.BtPBB4.Text = "&Batal"
        Me.BtPBB4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtPBB4.UseVisualStyleBackColor = True
        '
        'txt10
        '
        Me.txt10.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txt10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt10.ForeColor = System.Drawing.Color.White
        Me.txt10.Location = New System.Drawing.Point(794, 201)
        Me.txt10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt10.Name = "txt10"
        Me.txt10.Size = New System.Drawing.Size(546, 31)
        Me.txt10.TabIndex = 227
        '
        'BtPBB5
        '
        Me.BtPBB5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtPBB5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtPBB5.ImageIndex = 4
        Me.BtPBB5.ImageList = Me.ImageList1
        Me.BtPBB5.Location = New System.Drawing.Point(465, 378)
        Me.BtPBB5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtPBB5.Name = "BtPBB5"
        Me.BtPBB5.Size = New System.Drawing.Size(100, 35)
        Me.BtPBB5.TabIndex = 225
        Me.BtPBB5.Text = "&Hapus"
        Me.BtPBB5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtPBB5.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(989, 244)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(58, 25)
        Me.Label16.TabIndex = 250
        Me.Label16.Text = "Tahun"
        '
        'txt6
        '
        Me.txt6.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txt6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt6.ForeColor = System.Drawing.Color.White
        Me.txt6.Location = New System.Drawing.Point(149, 131)
        Me.txt6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt6.Multiline = True
        Me.txt6.Name = "txt6"
        Me.txt6.Size = New System.Drawing.Size(525, 62)
        Me.txt6.TabIndex = 233
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(713, 162)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(71, 25)
        Me.Label10.TabIndex = 228
        Me.Label10.Text = "Jurusan"
        '
        'txt1
        '
        Me.txt1.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txt1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt1.ForeColor = System.Drawing.Color.White
        Me.txt1.Location = New System.Drawing.Point(149, 14)
        Me.txt1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(207, 31)
        Me.txt1.TabIndex = 227
        '
        'txt17
        '
        Me.txt17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt17.Location = New System.Drawing.Point(151, 145)
        Me.txt17.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt17.MaxLength = 5
        Me.txt17.Name = "txt17"
        Me.txt17.Size = New System.Drawing.Size(73, 31)
        Me.txt17.TabIndex = 247
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(710, 204)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(74, 25)
        Me.Label11.TabIndex = 228
        Me.Label11.Text = "Sekolah"
        '
        'txt8
        '
        Me.txt8.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txt8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt8.ForeColor = System.Drawing.Color.White
        Me.txt8.Location = New System.Drawing.Point(149, 202)
        Me.txt8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt8.Name = "txt8"
        Me.txt8.Size = New System.Drawing.Size(207, 31)
        Me.txt8.TabIndex = 227
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(740, 383)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(42, 25)
        Me.Label15.TabIndex = 249
        Me.Label15.Text = "Cari"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(2, 205)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(138, 25)
        Me.Label7.TabIndex = 228
        Me.Label7.Text = "No. Surat Tugas"
        '
        'txtNama
        '
        Me.txtNama.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txtNama.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNama.ForeColor = System.Drawing.Color.White
        Me.txtNama.Location = New System.Drawing.Point(792, 380)
        Me.txtNama.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtNama.Name = "txtNama"
        Me.txtNama.Size = New System.Drawing.Size(546, 31)
        Me.txtNama.TabIndex = 248
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(375, 205)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(34, 25)
        Me.Label9.TabIndex = 228
        Me.Label9.Text = "Tgl"
        '
        'BtPBB6
        '
        Me.BtPBB6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtPBB6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtPBB6.ImageIndex = 6
        Me.BtPBB6.ImageList = Me.ImageList1
        Me.BtPBB6.Location = New System.Drawing.Point(574, 378)
        Me.BtPBB6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtPBB6.Name = "BtPBB6"
        Me.BtPBB6.Size = New System.Drawing.Size(100, 35)
        Me.BtPBB6.TabIndex = 236
        Me.BtPBB6.Text = "&Cetak"
        Me.BtPBB6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtPBB6.UseVisualStyleBackColor = True
        '
        'btnSelesai
        '
        Me.btnSelesai.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelesai.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSelesai.ImageIndex = 7
        Me.btnSelesai.ImageList = Me.ImageList1
        Me.btnSelesai.Location = New System.Drawing.Point(574, 201)
        Me.btnSelesai.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnSelesai.Name = "btnSelesai"
        Me.btnSelesai.Size = New System.Drawing.Size(100, 35)
        Me.btnSelesai.TabIndex = 245
        Me.btnSelesai.Text = "&Selesai"
        Me.btnSelesai.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSelesai.UseVisualStyleBackColor = True
        '
        'Dt1
        '
        Me.Dt1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dt1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dt1.Location = New System.Drawing.Point(421, 202)
        Me.Dt1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Dt1.Name = "Dt1"
        Me.Dt1.Size = New System.Drawing.Size(129, 31)
        Me.Dt1.TabIndex = 228
        '
        'txt2
        '
        Me.txt2.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txt2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2.ForeColor = System.Drawing.Color.White
        Me.txt2.Location = New System.Drawing.Point(149, 53)
        Me.txt2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(525, 31)
        Me.txt2.TabIndex = 230
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(51, 133)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 25)
        Me.Label5.TabIndex = 234
        Me.Label5.Text = "Unit Kerja"
        '
        'txt4
        '
        Me.txt4.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txt4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt4.ForeColor = System.Drawing.Color.White
        Me.txt4.Location = New System.Drawing.Point(476, 14)
        Me.txt4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt4.Name = "txt4"
        Me.txt4.Size = New System.Drawing.Size(74, 31)
        Me.txt4.TabIndex = 232
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(66, 95)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 25)
        Me.Label4.TabIndex = 234
        Me.Label4.Text = "Jabatan"
        '
        'btnRekap
        '
        Me.btnRekap.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRekap.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRekap.Location = New System.Drawing.Point(574, 12)
        Me.btnRekap.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnRekap.Name = "btnRekap"
        Me.btnRekap.Size = New System.Drawing.Size(100, 35)
        Me.btnRekap.TabIndex = 243
        Me.btnRekap.Text = "&Rekap"
        Me.btnRekap.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRekap.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(369, 17)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 25)
        Me.Label3.TabIndex = 234
        Me.Label3.Text = "Gol. Ruang"
        '
        'txt5
        '
        Me.txt5.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.txt5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt5.ForeColor = System.Drawing.Color.White
        Me.txt5.Location = New System.Drawing.Point(149, 92)
        Me.txt5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt5.Name = "txt5"
        Me.txt5.Size = New System.Drawing.Size(525, 31)
        Me.txt5.TabIndex = 233
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(79, 56)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 25)
        Me.Label1.TabIndex = 234
        Me.Label1.Text = "Nama"
        '
        'pGRD
        '
        Me.pGRD.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.pGRD.Controls.Add(Me.grd)
        Me.pGRD.Controls.Add(Me.txt16)
        Me.pGRD.Controls.Add(Me.txt0)
        Me.pGRD.Controls.Add(Me.txt3)
        Me.pGRD.Controls.Add(Me.txt11)
        Me.pGRD.Controls.Add(Me.txt12)
        Me.pGRD.Controls.Add(Me.txt13)
        Me.pGRD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pGRD.Location = New System.Drawing.Point(0, 528)
        Me.pGRD.Name = "pGRD"
        Me.pGRD.Size = New System.Drawing.Size(1924, 161)
        Me.pGRD.TabIndex = 255
        '
        'grd
        '
        Me.grd.AllowUserToAddRows = False
        Me.grd.AllowUserToDeleteRows = False
        Me.grd.AllowUserToOrderColumns = True
        Me.grd.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.grd.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd.EnableHeadersVisualStyles = False
        Me.grd.Location = New System.Drawing.Point(25, 22)
        Me.grd.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grd.Name = "grd"
        Me.grd.ReadOnly = True
        Me.grd.Size = New System.Drawing.Size(606, 160)
        Me.grd.TabIndex = 226
        '
        'txt16
        '
        Me.txt16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt16.Location = New System.Drawing.Point(124, 79)
        Me.txt16.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt16.Name = "txt16"
        Me.txt16.Size = New System.Drawing.Size(55, 31)
        Me.txt16.TabIndex = 246
        '
        'txt0
        '
        Me.txt0.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt0.Location = New System.Drawing.Point(70, 84)
        Me.txt0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt0.Name = "txt0"
        Me.txt0.Size = New System.Drawing.Size(46, 26)
        Me.txt0.TabIndex = 229
        '
        'txt3
        '
        Me.txt3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3.Location = New System.Drawing.Point(124, 80)
        Me.txt3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(46, 31)
        Me.txt3.TabIndex = 231
        '
        'txt11
        '
        Me.txt11.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt11.Location = New System.Drawing.Point(55, 99)
        Me.txt11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt11.Name = "txt11"
        Me.txt11.Size = New System.Drawing.Size(80, 26)
        Me.txt11.TabIndex = 238
        '
        'txt12
        '
        Me.txt12.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt12.Location = New System.Drawing.Point(247, 84)
        Me.txt12.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt12.Name = "txt12"
        Me.txt12.Size = New System.Drawing.Size(46, 26)
        Me.txt12.TabIndex = 239
        '
        'txt13
        '
        Me.txt13.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt13.Location = New System.Drawing.Point(301, 84)
        Me.txt13.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt13.Name = "txt13"
        Me.txt13.Size = New System.Drawing.Size(46, 26)
        Me.txt13.TabIndex = 240
        '
        'frm53_TugasBelajar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1924, 689)
        Me.Controls.Add(Me.pGRD)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm53_TugasBelajar"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pTop.ResumeLayout(False)
        Me.pTop.PerformLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pGRD.ResumeLayout(False)
        Me.pGRD.PerformLayout()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pTop As System.Windows.Forms.Panel
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txt15 As System.Windows.Forms.TextBox
    Friend WithEvents txt14 As System.Windows.Forms.TextBox
    Friend WithEvents dt0 As System.Windows.Forms.DateTimePicker
    Friend WithEvents txt7 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents BtPBB1 As System.Windows.Forms.Button
    Friend WithEvents Cmb0 As System.Windows.Forms.ComboBox
    Friend WithEvents BtPBB2 As System.Windows.Forms.Button
    Friend WithEvents cmb1 As System.Windows.Forms.ComboBox
    Friend WithEvents BtPBB3 As System.Windows.Forms.Button
    Friend WithEvents txt9 As System.Windows.Forms.TextBox
    Friend WithEvents BtPBB4 As System.Windows.Forms.Button
    Friend WithEvents txt10 As System.Windows.Forms.TextBox
    Friend WithEvents BtPBB5 As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txt6 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents txt17 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txt8 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtNama As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents BtPBB6 As System.Windows.Forms.Button
    Friend WithEvents btnSelesai As System.Windows.Forms.Button
    Friend WithEvents Dt1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnRekap As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt5 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pGRD As System.Windows.Forms.Panel
    Friend WithEvents grd As System.Windows.Forms.DataGridView
    Friend WithEvents txt16 As System.Windows.Forms.TextBox
    Friend WithEvents txt0 As System.Windows.Forms.TextBox
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents txt11 As System.Windows.Forms.TextBox
    Friend WithEvents txt12 As System.Windows.Forms.TextBox
    Friend WithEvents txt13 As System.Windows.Forms.TextBox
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
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents dt3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents dt2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmb2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txt19 As System.Windows.Forms.TextBox
    Friend WithEvents txt18 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txt20 As System.Windows.Forms.TextBox
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents txtNotif As System.Windows.Forms.TextBox
End Class
