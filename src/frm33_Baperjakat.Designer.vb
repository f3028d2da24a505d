<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm33_Baperjakat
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm33_Baperjakat))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.pDetil = New System.Windows.Forms.Panel()
        Me.pGrdDetil = New System.Windows.Forms.Panel()
        Me.grdDetail = New System.Windows.Forms.DataGridView()
        Me.pIsiAtas = New System.Windows.Forms.Panel()
        Me.pic = New System.Windows.Forms.PictureBox()
        Me.cmbJab = New System.Windows.Forms.ComboBox()
        Me.btnTampilkan = New System.Windows.Forms.Button()
        Me.prog = New System.Windows.Forms.ProgressBar()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cmbRek = New System.Windows.Forms.ComboBox()
        Me.CmbMut = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt6 = New System.Windows.Forms.TextBox()
        Me.txt5 = New System.Windows.Forms.TextBox()
        Me.txt3 = New System.Windows.Forms.TextBox()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.txt8 = New System.Windows.Forms.TextBox()
        Me.txt4 = New System.Windows.Forms.TextBox()
        Me.txtNo = New System.Windows.Forms.TextBox()
        Me.txt0 = New System.Windows.Forms.TextBox()
        Me.txtJabId = New System.Windows.Forms.TextBox()
        Me.txt7 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnCari = New System.Windows.Forms.Button()
        Me.btnRwJab = New System.Windows.Forms.Button()
        Me.btnRwDik = New System.Windows.Forms.Button()
        Me.btnProses = New System.Windows.Forms.Button()
        Me.btnCetak = New System.Windows.Forms.Button()
        Me.btn4 = New System.Windows.Forms.Button()
        Me.btn3 = New System.Windows.Forms.Button()
        Me.btn2 = New System.Windows.Forms.Button()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.btn0 = New System.Windows.Forms.Button()
        Me.pUsul = New System.Windows.Forms.Panel()
        Me.grdUsul = New System.Windows.Forms.DataGridView()
        Me.pBtnLeft = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.progU = New System.Windows.Forms.ProgressBar()
        Me.dt2 = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.dt1 = New System.Windows.Forms.DateTimePicker()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtU2 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Cmb = New System.Windows.Forms.ComboBox()
        Me.dt0 = New System.Windows.Forms.DateTimePicker()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtU1 = New System.Windows.Forms.TextBox()
        Me.txtU0 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.BtnU5 = New System.Windows.Forms.Button()
        Me.btnU4 = New System.Windows.Forms.Button()
        Me.btnU3 = New System.Windows.Forms.Button()
        Me.btnU2 = New System.Windows.Forms.Button()
        Me.btnU1 = New System.Windows.Forms.Button()
        Me.btnU0 = New System.Windows.Forms.Button()
        Me.pRiwayat = New System.Windows.Forms.Panel()
        Me.pRLat = New System.Windows.Forms.Panel()
        Me.grdRlat = New System.Windows.Forms.DataGridView()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.pRdik = New System.Windows.Forms.Panel()
        Me.grdRdik = New System.Windows.Forms.DataGridView()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.pJab = New System.Windows.Forms.Panel()
        Me.grdRjab = New System.Windows.Forms.DataGridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.pBtnRight = New System.Windows.Forms.Panel()
        Me.pTop = New System.Windows.Forms.Panel()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.txtIdUsul = New System.Windows.Forms.TextBox()
        Me.btnUsul = New System.Windows.Forms.Button()
        Me.Panel2.SuspendLayout()
        Me.pDetil.SuspendLayout()
        Me.pGrdDetil.SuspendLayout()
        CType(Me.grdDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pIsiAtas.SuspendLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pUsul.SuspendLayout()
        CType(Me.grdUsul, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.pRiwayat.SuspendLayout()
        Me.pRLat.SuspendLayout()
        CType(Me.grdRlat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.pRdik.SuspendLayout()
        CType(Me.grdRdik, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.pJab.SuspendLayout()
        CType(Me.grdRjab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.pTop.SuspendLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.Panel2.Controls.Add(Me.pDetil)
        Me.Panel2.Controls.Add(Me.pUsul)
        Me.Panel2.Controls.Add(Me.pRiwayat)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 96)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1764, 683)
        Me.Panel2.TabIndex = 223
        '
        'pDetil
        '
        Me.pDetil.Controls.Add(Me.pGrdDetil)
        Me.pDetil.Controls.Add(Me.pIsiAtas)
        Me.pDetil.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pDetil.Location = New System.Drawing.Point(544, 0)
        Me.pDetil.Name = "pDetil"
        Me.pDetil.Size = New System.Drawing.Size(676, 683)
        Me.pDetil.TabIndex = 246
        '
        'pGrdDetil
        '
        Me.pGrdDetil.Controls.Add(Me.grdDetail)
        Me.pGrdDetil.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pGrdDetil.Location = New System.Drawing.Point(0, 285)
        Me.pGrdDetil.Name = "pGrdDetil"
        Me.pGrdDetil.Size = New System.Drawing.Size(676, 398)
        Me.pGrdDetil.TabIndex = 246
        '
        'grdDetail
        '
        Me.grdDetail.AllowUserToAddRows = False
        Me.grdDetail.AllowUserToDeleteRows = False
        Me.grdDetail.BackgroundColor = System.Drawing.Color.Honeydew
        Me.grdDetail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdDetail.Location = New System.Drawing.Point(0, 0)
        Me.grdDetail.Name = "grdDetail"
        Me.grdDetail.ReadOnly = True
        Me.grdDetail.RowTemplate.Height = 28
        Me.grdDetail.Size = New System.Drawing.Size(676, 398)
        Me.grdDetail.TabIndex = 245
        '
        'pIsiAtas
        '
        Me.pIsiAtas.BackColor = System.Drawing.Color.DarkGreen
        Me.pIsiAtas.Controls.Add(Me.pic)
        Me.pIsiAtas.Controls.Add(Me.cmbJab)
        Me.pIsiAtas.Controls.Add(Me.btnTampilkan)
        Me.pIsiAtas.Controls.Add(Me.prog)
        Me.pIsiAtas.Controls.Add(Me.Label7)
        Me.pIsiAtas.Controls.Add(Me.Label9)
        Me.pIsiAtas.Controls.Add(Me.Label14)
        Me.pIsiAtas.Controls.Add(Me.cmbRek)
        Me.pIsiAtas.Controls.Add(Me.CmbMut)
        Me.pIsiAtas.Controls.Add(Me.Label5)
        Me.pIsiAtas.Controls.Add(Me.Label8)
        Me.pIsiAtas.Controls.Add(Me.Label4)
        Me.pIsiAtas.Controls.Add(Me.Label3)
        Me.pIsiAtas.Controls.Add(Me.txt6)
        Me.pIsiAtas.Controls.Add(Me.txt5)
        Me.pIsiAtas.Controls.Add(Me.txt3)
        Me.pIsiAtas.Controls.Add(Me.txt2)
        Me.pIsiAtas.Controls.Add(Me.txt1)
        Me.pIsiAtas.Controls.Add(Me.txt8)
        Me.pIsiAtas.Controls.Add(Me.txt4)
        Me.pIsiAtas.Controls.Add(Me.txtNo)
        Me.pIsiAtas.Controls.Add(Me.txt0)
        Me.pIsiAtas.Controls.Add(Me.txtJabId)
        Me.pIsiAtas.Controls.Add(Me.txt7)
        Me.pIsiAtas.Controls.Add(Me.Label6)
        Me.pIsiAtas.Controls.Add(Me.Label2)
        Me.pIsiAtas.Controls.Add(Me.Label1)
        Me.pIsiAtas.Controls.Add(Me.btnCari)
        Me.pIsiAtas.Controls.Add(Me.btnRwJab)
        Me.pIsiAtas.Controls.Add(Me.btnRwDik)
        Me.pIsiAtas.Controls.Add(Me.btnProses)
        Me.pIsiAtas.Controls.Add(Me.btnCetak)
        Me.pIsiAtas.Controls.Add(Me.btn4)
        Me.pIsiAtas.Controls.Add(Me.btn3)
        Me.pIsiAtas.Controls.Add(Me.btn2)
        Me.pIsiAtas.Controls.Add(Me.btn1)
        Me.pIsiAtas.Controls.Add(Me.btn0)
        Me.pIsiAtas.Dock = System.Windows.Forms.DockStyle.Top
        Me.pIsiAtas.Location = New System.Drawing.Point(0, 0)
        Me.pIsiAtas.Name = "pIsiAtas"
        Me.pIsiAtas.Size = New System.Drawing.Size(676, 285)
        Me.pIsiAtas.TabIndex = 242
        '
        'pic
        '
        Me.pic.Location = New System.Drawing.Point(25, 18)
        Me.pic.Name = "pic"
        Me.pic.Size = New System.Drawing.Size(154, 198)
        Me.pic.TabIndex = 263
        Me.pic.TabStop = False
        '
        'cmbJab
        '
        Me.cmbJab.FormattingEnabled = True
        Me.cmbJab.Location = New System.Drawing.Point(781, 60)
        Me.cmbJab.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbJab.Name = "cmbJab"
        Me.cmbJab.Size = New System.Drawing.Size(684, 28)
        Me.cmbJab.TabIndex = 262
        '
        'btnTampilkan
        '
        Me.btnTampilkan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTampilkan.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnTampilkan.Location = New System.Drawing.Point(682, 224)
        Me.btnTampilkan.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnTampilkan.Name = "btnTampilkan"
        Me.btnTampilkan.Size = New System.Drawing.Size(150, 35)
        Me.btnTampilkan.TabIndex = 261
        Me.btnTampilkan.Text = "&Tampilkan"
        Me.btnTampilkan.UseVisualStyleBackColor = True
        '
        'prog
        '
        Me.prog.Location = New System.Drawing.Point(1080, 230)
        Me.prog.Name = "prog"
        Me.prog.Size = New System.Drawing.Size(390, 23)
        Me.prog.TabIndex = 260
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(1179, 98)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(68, 20)
        Me.Label7.TabIndex = 259
        Me.Label7.Text = "Rekom :"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(879, 132)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(45, 20)
        Me.Label9.TabIndex = 259
        Me.Label9.Text = "Ket. :"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(860, 98)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 20)
        Me.Label14.TabIndex = 259
        Me.Label14.Text = "Mutasi :"
        '
        'cmbRek
        '
        Me.cmbRek.FormattingEnabled = True
        Me.cmbRek.Items.AddRange(New Object() {"Proses", "Dipertimbangkan"})
        Me.cmbRek.Location = New System.Drawing.Point(1250, 94)
        Me.cmbRek.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbRek.Name = "cmbRek"
        Me.cmbRek.Size = New System.Drawing.Size(215, 28)
        Me.cmbRek.TabIndex = 258
        '
        'CmbMut
        '
        Me.CmbMut.FormattingEnabled = True
        Me.CmbMut.Items.AddRange(New Object() {"Horisontal", "Promosi"})
        Me.CmbMut.Location = New System.Drawing.Point(931, 93)
        Me.CmbMut.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CmbMut.Name = "CmbMut"
        Me.CmbMut.Size = New System.Drawing.Size(240, 28)
        Me.CmbMut.TabIndex = 258
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(1352, 31)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 20)
        Me.Label5.TabIndex = 255
        Me.Label5.Text = "Jabatan Baru :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(182, 121)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 20)
        Me.Label8.TabIndex = 255
        Me.Label8.Text = "TMT :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(182, 89)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(119, 20)
        Me.Label4.TabIndex = 255
        Me.Label4.Text = "Jabatan Lama :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(781, 31)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 20)
        Me.Label3.TabIndex = 254
        Me.Label3.Text = "Golongan :"
        '
        'txt6
        '
        Me.txt6.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt6.Location = New System.Drawing.Point(592, 28)
        Me.txt6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt6.Name = "txt6"
        Me.txt6.ReadOnly = True
        Me.txt6.Size = New System.Drawing.Size(181, 26)
        Me.txt6.TabIndex = 256
        '
        'txt5
        '
        Me.txt5.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt5.Location = New System.Drawing.Point(186, 146)
        Me.txt5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt5.Name = "txt5"
        Me.txt5.ReadOnly = True
        Me.txt5.Size = New System.Drawing.Size(108, 26)
        Me.txt5.TabIndex = 256
        '
        'txt3
        '
        Me.txt3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt3.Location = New System.Drawing.Point(781, 96)
        Me.txt3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt3.Name = "txt3"
        Me.txt3.ReadOnly = True
        Me.txt3.Size = New System.Drawing.Size(68, 26)
        Me.txt3.TabIndex = 251
        '
        'txt2
        '
        Me.txt2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt2.Location = New System.Drawing.Point(310, 185)
        Me.txt2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt2.Name = "txt2"
        Me.txt2.ReadOnly = True
        Me.txt2.Size = New System.Drawing.Size(463, 26)
        Me.txt2.TabIndex = 251
        '
        'txt1
        '
        Me.txt1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt1.Location = New System.Drawing.Point(310, 60)
        Me.txt1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt1.Name = "txt1"
        Me.txt1.ReadOnly = True
        Me.txt1.Size = New System.Drawing.Size(463, 26)
        Me.txt1.TabIndex = 251
        Me.txt1.Text = " "
        '
        'txt8
        '
        Me.txt8.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt8.Location = New System.Drawing.Point(932, 129)
        Me.txt8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt8.Multiline = True
        Me.txt8.Name = "txt8"
        Me.txt8.ReadOnly = True
        Me.txt8.Size = New System.Drawing.Size(533, 62)
        Me.txt8.TabIndex = 257
        '
        'txt4
        '
        Me.txt4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt4.Location = New System.Drawing.Point(310, 93)
        Me.txt4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt4.Multiline = True
        Me.txt4.Name = "txt4"
        Me.txt4.ReadOnly = True
        Me.txt4.Size = New System.Drawing.Size(463, 85)
        Me.txt4.TabIndex = 257
        '
        'txtNo
        '
        Me.txtNo.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtNo.Location = New System.Drawing.Point(186, 28)
        Me.txtNo.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtNo.Name = "txtNo"
        Me.txtNo.Size = New System.Drawing.Size(56, 26)
        Me.txtNo.TabIndex = 249
        '
        'txt0
        '
        Me.txt0.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt0.Location = New System.Drawing.Point(310, 28)
        Me.txt0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt0.Name = "txt0"
        Me.txt0.ReadOnly = True
        Me.txt0.Size = New System.Drawing.Size(204, 26)
        Me.txt0.TabIndex = 249
        '
        'txtJabId
        '
        Me.txtJabId.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtJabId.Location = New System.Drawing.Point(310, 98)
        Me.txtJabId.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtJabId.Name = "txtJabId"
        Me.txtJabId.ReadOnly = True
        Me.txtJabId.Size = New System.Drawing.Size(44, 26)
        Me.txtJabId.TabIndex = 253
        '
        'txt7
        '
        Me.txt7.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt7.Location = New System.Drawing.Point(878, 28)
        Me.txt7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt7.Name = "txt7"
        Me.txt7.ReadOnly = True
        Me.txt7.Size = New System.Drawing.Size(293, 26)
        Me.txt7.TabIndex = 253
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(206, 188)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 20)
        Me.Label6.TabIndex = 250
        Me.Label6.Text = "Pendidikan :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(250, 31)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 20)
        Me.Label2.TabIndex = 252
        Me.Label2.Text = "N I P :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(244, 63)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 20)
        Me.Label1.TabIndex = 250
        Me.Label1.Text = "Nama :"
        '
        'btnCari
        '
        Me.btnCari.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCari.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnCari.Location = New System.Drawing.Point(521, 24)
        Me.btnCari.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnCari.Name = "btnCari"
        Me.btnCari.Size = New System.Drawing.Size(63, 35)
        Me.btnCari.TabIndex = 248
        Me.btnCari.Text = "Cari"
        Me.btnCari.UseVisualStyleBackColor = True
        '
        'btnRwJab
        '
        Me.btnRwJab.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRwJab.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnRwJab.Location = New System.Drawing.Point(781, 137)
        Me.btnRwJab.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnRwJab.Name = "btnRwJab"
        Me.btnRwJab.Size = New System.Drawing.Size(68, 35)
        Me.btnRwJab.TabIndex = 248
        Me.btnRwJab.Text = "Jab"
        Me.btnRwJab.UseVisualStyleBackColor = True
        '
        'btnRwDik
        '
        Me.btnRwDik.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRwDik.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnRwDik.Location = New System.Drawing.Point(781, 179)
        Me.btnRwDik.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnRwDik.Name = "btnRwDik"
        Me.btnRwDik.Size = New System.Drawing.Size(68, 35)
        Me.btnRwDik.TabIndex = 248
        Me.btnRwDik.Text = "Pnddk"
        Me.btnRwDik.UseVisualStyleBackColor = True
        '
        'btnProses
        '
        Me.btnProses.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProses.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnProses.Location = New System.Drawing.Point(960, 224)
        Me.btnProses.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnProses.Name = "btnProses"
        Me.btnProses.Size = New System.Drawing.Size(112, 35)
        Me.btnProses.TabIndex = 248
        Me.btnProses.Text = "&Proses"
        Me.btnProses.UseVisualStyleBackColor = True
        '
        'btnCetak
        '
        Me.btnCetak.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCetak.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnCetak.Location = New System.Drawing.Point(840, 224)
        Me.btnCetak.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnCetak.Name = "btnCetak"
        Me.btnCetak.Size = New System.Drawing.Size(112, 35)
        Me.btnCetak.TabIndex = 248
        Me.btnCetak.Text = "&Cetak"
        Me.btnCetak.UseVisualStyleBackColor = True
        '
        'btn4
        '
        Me.btn4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn4.Location = New System.Drawing.Point(505, 224)
        Me.btn4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(112, 35)
        Me.btn4.TabIndex = 248
        Me.btn4.Text = "&Hapus"
        Me.btn4.UseVisualStyleBackColor = True
        '
        'btn3
        '
        Me.btn3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn3.Location = New System.Drawing.Point(385, 224)
        Me.btn3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(112, 35)
        Me.btn3.TabIndex = 248
        Me.btn3.Text = "&Batal"
        Me.btn3.UseVisualStyleBackColor = True
        '
        'btn2
        '
        Me.btn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn2.Location = New System.Drawing.Point(265, 224)
        Me.btn2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(112, 35)
        Me.btn2.TabIndex = 248
        Me.btn2.Text = "&Simpan"
        Me.btn2.UseVisualStyleBackColor = True
        '
        'btn1
        '
        Me.btn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn1.Location = New System.Drawing.Point(145, 224)
        Me.btn1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(112, 35)
        Me.btn1.TabIndex = 248
        Me.btn1.Text = "&Ubah"
        Me.btn1.UseVisualStyleBackColor = True
        '
        'btn0
        '
        Me.btn0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn0.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn0.Location = New System.Drawing.Point(25, 224)
        Me.btn0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(112, 35)
        Me.btn0.TabIndex = 248
        Me.btn0.Text = "&Tambah"
        Me.btn0.UseVisualStyleBackColor = True
        '
        'pUsul
        '
        Me.pUsul.Controls.Add(Me.grdUsul)
        Me.pUsul.Controls.Add(Me.pBtnLeft)
        Me.pUsul.Controls.Add(Me.Panel3)
        Me.pUsul.Dock = System.Windows.Forms.DockStyle.Left
        Me.pUsul.Location = New System.Drawing.Point(0, 0)
        Me.pUsul.Name = "pUsul"
        Me.pUsul.Size = New System.Drawing.Size(544, 683)
        Me.pUsul.TabIndex = 244
        '
        'grdUsul
        '
        Me.grdUsul.AllowUserToAddRows = False
        Me.grdUsul.AllowUserToDeleteRows = False
        Me.grdUsul.AllowUserToOrderColumns = True
        Me.grdUsul.BackgroundColor = System.Drawing.Color.GhostWhite
        Me.grdUsul.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdUsul.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdUsul.Location = New System.Drawing.Point(25, 285)
        Me.grdUsul.Name = "grdUsul"
        Me.grdUsul.ReadOnly = True
        Me.grdUsul.RowTemplate.Height = 28
        Me.grdUsul.Size = New System.Drawing.Size(519, 398)
        Me.grdUsul.TabIndex = 2
        '
        'pBtnLeft
        '
        Me.pBtnLeft.BackColor = System.Drawing.Color.Black
        Me.pBtnLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pBtnLeft.Location = New System.Drawing.Point(0, 285)
        Me.pBtnLeft.Name = "pBtnLeft"
        Me.pBtnLeft.Size = New System.Drawing.Size(25, 398)
        Me.pBtnLeft.TabIndex = 3
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Panel3.Controls.Add(Me.progU)
        Me.Panel3.Controls.Add(Me.dt2)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.dt1)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.txtU2)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.Cmb)
        Me.Panel3.Controls.Add(Me.dt0)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.txtU1)
        Me.Panel3.Controls.Add(Me.txtU0)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.BtnU5)
        Me.Panel3.Controls.Add(Me.btnU4)
        Me.Panel3.Controls.Add(Me.btnU3)
        Me.Panel3.Controls.Add(Me.btnU2)
        Me.Panel3.Controls.Add(Me.btnU1)
        Me.Panel3.Controls.Add(Me.btnU0)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(544, 285)
        Me.Panel3.TabIndex = 1
        '
        'progU
        '
        Me.progU.Location = New System.Drawing.Point(144, 222)
        Me.progU.Name = "progU"
        Me.progU.Size = New System.Drawing.Size(383, 33)
        Me.progU.TabIndex = 272
        '
        'dt2
        '
        Me.dt2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt2.Location = New System.Drawing.Point(391, 124)
        Me.dt2.Name = "dt2"
        Me.dt2.Size = New System.Drawing.Size(137, 26)
        Me.dt2.TabIndex = 271
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(345, 127)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 20)
        Me.Label10.TabIndex = 270
        Me.Label10.Text = "Tgl :"
        '
        'dt1
        '
        Me.dt1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt1.Location = New System.Drawing.Point(188, 127)
        Me.dt1.Name = "dt1"
        Me.dt1.Size = New System.Drawing.Size(137, 26)
        Me.dt1.TabIndex = 271
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(128, 130)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 20)
        Me.Label11.TabIndex = 270
        Me.Label11.Text = "TMT :"
        '
        'txtU2
        '
        Me.txtU2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtU2.Location = New System.Drawing.Point(188, 90)
        Me.txtU2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU2.Name = "txtU2"
        Me.txtU2.ReadOnly = True
        Me.txtU2.Size = New System.Drawing.Size(340, 26)
        Me.txtU2.TabIndex = 268
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(115, 93)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(61, 20)
        Me.Label12.TabIndex = 269
        Me.Label12.Text = "NO SK:"
        '
        'Cmb
        '
        Me.Cmb.FormattingEnabled = True
        Me.Cmb.Items.AddRange(New Object() {"IIa", "IIb", "IIIa", "IIIb", "IVa", "IVb", "V"})
        Me.Cmb.Location = New System.Drawing.Point(431, 49)
        Me.Cmb.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Cmb.Name = "Cmb"
        Me.Cmb.Size = New System.Drawing.Size(97, 28)
        Me.Cmb.TabIndex = 267
        '
        'dt0
        '
        Me.dt0.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt0.Location = New System.Drawing.Point(188, 50)
        Me.dt0.Name = "dt0"
        Me.dt0.Size = New System.Drawing.Size(137, 26)
        Me.dt0.TabIndex = 266
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(100, 53)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(74, 20)
        Me.Label13.TabIndex = 265
        Me.Label13.Text = "Tanggal :"
        '
        'txtU1
        '
        Me.txtU1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtU1.Location = New System.Drawing.Point(188, 13)
        Me.txtU1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU1.Name = "txtU1"
        Me.txtU1.ReadOnly = True
        Me.txtU1.Size = New System.Drawing.Size(340, 26)
        Me.txtU1.TabIndex = 260
        '
        'txtU0
        '
        Me.txtU0.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtU0.Enabled = False
        Me.txtU0.Location = New System.Drawing.Point(33, 16)
        Me.txtU0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU0.Name = "txtU0"
        Me.txtU0.ReadOnly = True
        Me.txtU0.Size = New System.Drawing.Size(24, 26)
        Me.txtU0.TabIndex = 264
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(98, 16)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(76, 20)
        Me.Label15.TabIndex = 263
        Me.Label15.Text = "NO Usul :"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(355, 53)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(66, 20)
        Me.Label16.TabIndex = 261
        Me.Label16.Text = "Eselon :"
        '
        'BtnU5
        '
        Me.BtnU5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnU5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BtnU5.Location = New System.Drawing.Point(33, 220)
        Me.BtnU5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnU5.Name = "BtnU5"
        Me.BtnU5.Size = New System.Drawing.Size(93, 35)
        Me.BtnU5.TabIndex = 255
        Me.BtnU5.Text = "&Proses"
        Me.BtnU5.UseVisualStyleBackColor = True
        '
        'btnU4
        '
        Me.btnU4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnU4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnU4.Location = New System.Drawing.Point(434, 175)
        Me.btnU4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnU4.Name = "btnU4"
        Me.btnU4.Size = New System.Drawing.Size(93, 35)
        Me.btnU4.TabIndex = 255
        Me.btnU4.Text = "&Hapus"
        Me.btnU4.UseVisualStyleBackColor = True
        '
        'btnU3
        '
        Me.btnU3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnU3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnU3.Location = New System.Drawing.Point(332, 175)
        Me.btnU3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnU3.Name = "btnU3"
        Me.btnU3.Size = New System.Drawing.Size(93, 35)
        Me.btnU3.TabIndex = 256
        Me.btnU3.Text = "&Batal"
        Me.btnU3.UseVisualStyleBackColor = True
        '
        'btnU2
        '
        Me.btnU2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnU2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnU2.Location = New System.Drawing.Point(232, 175)
        Me.btnU2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnU2.Name = "btnU2"
        Me.btnU2.Size = New System.Drawing.Size(93, 35)
        Me.btnU2.TabIndex = 257
        Me.btnU2.Text = "&Simpan"
        Me.btnU2.UseVisualStyleBackColor = True
        '
        'btnU1
        '
        Me.btnU1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnU1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnU1.Location = New System.Drawing.Point(132, 175)
        Me.btnU1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnU1.Name = "btnU1"
        Me.btnU1.Size = New System.Drawing.Size(93, 35)
        Me.btnU1.TabIndex = 258
        Me.btnU1.Text = "&Ubah"
        Me.btnU1.UseVisualStyleBackColor = True
        '
        'btnU0
        '
        Me.btnU0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnU0.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnU0.Location = New System.Drawing.Point(33, 175)
        Me.btnU0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnU0.Name = "btnU0"
        Me.btnU0.Size = New System.Drawing.Size(93, 35)
        Me.btnU0.TabIndex = 259
        Me.btnU0.Text = "&Tambah"
        Me.btnU0.UseVisualStyleBackColor = True
        '
        'pRiwayat
        '
        Me.pRiwayat.BackColor = System.Drawing.Color.DarkKhaki
        Me.pRiwayat.Controls.Add(Me.pRLat)
        Me.pRiwayat.Controls.Add(Me.pRdik)
        Me.pRiwayat.Controls.Add(Me.pJab)
        Me.pRiwayat.Controls.Add(Me.pBtnRight)
        Me.pRiwayat.Dock = System.Windows.Forms.DockStyle.Right
        Me.pRiwayat.Location = New System.Drawing.Point(1220, 0)
        Me.pRiwayat.Name = "pRiwayat"
        Me.pRiwayat.Size = New System.Drawing.Size(544, 683)
        Me.pRiwayat.TabIndex = 247
        '
        'pRLat
        '
        Me.pRLat.Controls.Add(Me.grdRlat)
        Me.pRLat.Controls.Add(Me.Panel5)
        Me.pRLat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pRLat.Location = New System.Drawing.Point(0, 516)
        Me.pRLat.Name = "pRLat"
        Me.pRLat.Size = New System.Drawing.Size(517, 167)
        Me.pRLat.TabIndex = 7
        '
        'grdRlat
        '
        Me.grdRlat.BackgroundColor = System.Drawing.Color.Honeydew
        Me.grdRlat.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdRlat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdRlat.Location = New System.Drawing.Point(0, 41)
        Me.grdRlat.Name = "grdRlat"
        Me.grdRlat.RowTemplate.Height = 28
        Me.grdRlat.Size = New System.Drawing.Size(517, 126)
        Me.grdRlat.TabIndex = 4
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.SeaGreen
        Me.Panel5.Controls.Add(Me.Label19)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(517, 41)
        Me.Panel5.TabIndex = 3
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(7, 9)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(159, 20)
        Me.Label19.TabIndex = 255
        Me.Label19.Text = "Riwayat Diklat Teknis"
        '
        'pRdik
        '
        Me.pRdik.Controls.Add(Me.grdRdik)
        Me.pRdik.Controls.Add(Me.Panel4)
        Me.pRdik.Dock = System.Windows.Forms.DockStyle.Top
        Me.pRdik.Location = New System.Drawing.Point(0, 329)
        Me.pRdik.Name = "pRdik"
        Me.pRdik.Size = New System.Drawing.Size(517, 187)
        Me.pRdik.TabIndex = 6
        '
        'grdRdik
        '
        Me.grdRdik.BackgroundColor = System.Drawing.Color.GhostWhite
        Me.grdRdik.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdRdik.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdRdik.Location = New System.Drawing.Point(0, 41)
        Me.grdRdik.Name = "grdRdik"
        Me.grdRdik.RowTemplate.Height = 28
        Me.grdRdik.Size = New System.Drawing.Size(517, 146)
        Me.grdRdik.TabIndex = 2
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.SlateBlue
        Me.Panel4.Controls.Add(Me.Label18)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(517, 41)
        Me.Panel4.TabIndex = 1
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(4, 10)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(200, 20)
        Me.Label18.TabIndex = 254
        Me.Label18.Text = "Riwayat Pendidikan Formal"
        '
        'pJab
        '
        Me.pJab.Controls.Add(Me.grdRjab)
        Me.pJab.Controls.Add(Me.Panel1)
        Me.pJab.Dock = System.Windows.Forms.DockStyle.Top
        Me.pJab.Location = New System.Drawing.Point(0, 0)
        Me.pJab.Name = "pJab"
        Me.pJab.Size = New System.Drawing.Size(517, 329)
        Me.pJab.TabIndex = 5
        '
        'grdRjab
        '
        Me.grdRjab.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.grdRjab.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdRjab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdRjab.Location = New System.Drawing.Point(0, 42)
        Me.grdRjab.Name = "grdRjab"
        Me.grdRjab.RowTemplate.Height = 28
        Me.grdRjab.Size = New System.Drawing.Size(517, 287)
        Me.grdRjab.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(517, 42)
        Me.Panel1.TabIndex = 0
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(7, 11)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(127, 20)
        Me.Label17.TabIndex = 253
        Me.Label17.Text = "Riwayat Jabatan"
        '
        'pBtnRight
        '
        Me.pBtnRight.BackColor = System.Drawing.Color.Black
        Me.pBtnRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pBtnRight.Location = New System.Drawing.Point(517, 0)
        Me.pBtnRight.Name = "pBtnRight"
        Me.pBtnRight.Size = New System.Drawing.Size(27, 683)
        Me.pBtnRight.TabIndex = 4
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Controls.Add(Me.txtIdUsul)
        Me.pTop.Controls.Add(Me.btnUsul)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(1764, 96)
        Me.pTop.TabIndex = 222
        '
        'PicX
        '
        Me.PicX.Image = My.Resources.Resources.LeftArrowWhite
        Me.PicX.Location = New System.Drawing.Point(10, 4)
        Me.PicX.Name = "PicX"
        Me.PicX.Size = New System.Drawing.Size(86, 85)
        Me.PicX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicX.TabIndex = 305
        Me.PicX.TabStop = False
        '
        'txtIdUsul
        '
        Me.txtIdUsul.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtIdUsul.Location = New System.Drawing.Point(561, 39)
        Me.txtIdUsul.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtIdUsul.Name = "txtIdUsul"
        Me.txtIdUsul.ReadOnly = True
        Me.txtIdUsul.Size = New System.Drawing.Size(56, 26)
        Me.txtIdUsul.TabIndex = 249
        '
        'btnUsul
        '
        Me.btnUsul.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUsul.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnUsul.Location = New System.Drawing.Point(445, 35)
        Me.btnUsul.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUsul.Name = "btnUsul"
        Me.btnUsul.Size = New System.Drawing.Size(112, 35)
        Me.btnUsul.TabIndex = 247
        Me.btnUsul.Text = "&Usulan"
        Me.btnUsul.UseVisualStyleBackColor = True
        '
        'frm33_Baperjakat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1764, 779)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm33_Baperjakat"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "| Manajemen Pertimbangan Jabatan"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel2.ResumeLayout(False)
        Me.pDetil.ResumeLayout(False)
        Me.pGrdDetil.ResumeLayout(False)
        CType(Me.grdDetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pIsiAtas.ResumeLayout(False)
        Me.pIsiAtas.PerformLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pUsul.ResumeLayout(False)
        CType(Me.grdUsul, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.pRiwayat.ResumeLayout(False)
        Me.pRLat.ResumeLayout(False)
        CType(Me.grdRlat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.pRdik.ResumeLayout(False)
        CType(Me.grdRdik, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.pJab.ResumeLayout(False)
        CType(Me.grdRjab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pTop.ResumeLayout(False)
        Me.pTop.PerformLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents pTop As System.Windows.Forms.Panel
    Friend WithEvents pIsiAtas As System.Windows.Forms.Panel
    Friend WithEvents txtIdUsul As System.Windows.Forms.TextBox
    Friend WithEvents btnUsul As System.Windows.Forms.Button
    Friend WithEvents btn4 As System.Windows.Forms.Button
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents btn0 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt5 As System.Windows.Forms.TextBox
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents txt0 As System.Windows.Forms.TextBox
    Friend WithEvents txt7 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt6 As System.Windows.Forms.TextBox
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnRwJab As System.Windows.Forms.Button
    Friend WithEvents btnRwDik As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cmbRek As System.Windows.Forms.ComboBox
    Friend WithEvents CmbMut As System.Windows.Forms.ComboBox
    Friend WithEvents prog As System.Windows.Forms.ProgressBar
    Friend WithEvents btnProses As System.Windows.Forms.Button
    Friend WithEvents btnCetak As System.Windows.Forms.Button
    Friend WithEvents btnTampilkan As System.Windows.Forms.Button
    Friend WithEvents cmbJab As System.Windows.Forms.ComboBox
    Friend WithEvents pic As System.Windows.Forms.PictureBox
    Friend WithEvents txtJabId As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnCari As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txt8 As System.Windows.Forms.TextBox
    Friend WithEvents txtNo As System.Windows.Forms.TextBox
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents pUsul As System.Windows.Forms.Panel
    Friend WithEvents grdUsul As System.Windows.Forms.DataGridView
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents dt2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents dt1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtU2 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Cmb As System.Windows.Forms.ComboBox
    Friend WithEvents dt0 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtU1 As System.Windows.Forms.TextBox
    Friend WithEvents txtU0 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents BtnU5 As System.Windows.Forms.Button
    Friend WithEvents btnU4 As System.Windows.Forms.Button
    Friend WithEvents btnU3 As System.Windows.Forms.Button
    Friend WithEvents btnU2 As System.Windows.Forms.Button
    Friend WithEvents btnU1 As System.Windows.Forms.Button
    Friend WithEvents btnU0 As System.Windows.Forms.Button
    Friend WithEvents progU As System.Windows.Forms.ProgressBar
    Friend WithEvents pDetil As System.Windows.Forms.Panel
    Friend WithEvents grdDetail As System.Windows.Forms.DataGridView
    Friend WithEvents pGrdDetil As System.Windows.Forms.Panel
    Friend WithEvents pBtnLeft As System.Windows.Forms.Panel
    Friend WithEvents pRiwayat As System.Windows.Forms.Panel
    Friend WithEvents pBtnRight As System.Windows.Forms.Panel
    Friend WithEvents pJab As System.Windows.Forms.Panel
    Friend WithEvents pRLat As System.Windows.Forms.Panel
    Friend WithEvents pRdik As System.Windows.Forms.Panel
    Friend WithEvents grdRjab As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents grdRdik As System.Windows.Forms.DataGridView
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents grdRlat As System.Windows.Forms.DataGridView
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
End Class
