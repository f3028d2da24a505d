<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm51_IzinBelajar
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pTop = New System.Windows.Forms.Panel()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt4 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt5 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt6 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Cmb0 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt9 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txt10 = New System.Windows.Forms.TextBox()
        Me.txt0 = New System.Windows.Forms.TextBox()
        Me.txt3 = New System.Windows.Forms.TextBox()
        Me.txt11 = New System.Windows.Forms.TextBox()
        Me.txt12 = New System.Windows.Forms.TextBox()
        Me.txt13 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txt7 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.dt0 = New System.Windows.Forms.DateTimePicker()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txt14 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txt15 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txt8 = New System.Windows.Forms.TextBox()
        Me.txt17 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Dt1 = New System.Windows.Forms.DateTimePicker()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txt16 = New System.Windows.Forms.TextBox()
        Me.BtPBB1 = New System.Windows.Forms.Button()
        Me.BtPBB2 = New System.Windows.Forms.Button()
        Me.BtPBB3 = New System.Windows.Forms.Button()
        Me.BtPBB4 = New System.Windows.Forms.Button()
        Me.BtPBB5 = New System.Windows.Forms.Button()
        Me.BtPBB6 = New System.Windows.Forms.Button()
        Me.btnSelesai = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cmb1 = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtNama = New System.Windows.Forms.TextBox()
        Me.pGRD = New System.Windows.Forms.Panel()
        Me.grd = New System.Windows.Forms.DataGridView()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pTop.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pGRD.SuspendLayout()
        Me.SuspendLayout()
        '
        'pTop
        '
        Me.pTop.Controls.Add(Me.lblHeader)
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Size = New System.Drawing.Size(1300, 98)
        Me.pTop.TabIndex = 0
        Me.pTop.Name = "pTop"
        '
        'PicX
        '
        Me.PicX.Image = Global.SIPINTER.My.Resources.Resources.LeftArrowWhite
        Me.PicX.Location = New System.Drawing.Point(7, 6)
        Me.PicX.Size = New System.Drawing.Size(86, 85)
        Me.PicX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicX.TabStop = False
        Me.PicX.Name = "PicX"
        '
        'lblHeader
        '
        Me.lblHeader.AutoSize = True
        Me.lblHeader.Font = New System.Drawing.Font("Segoe UI Light", 18.0!)
        Me.lblHeader.ForeColor = System.Drawing.Color.White
        Me.lblHeader.Location = New System.Drawing.Point(114, 20)
        Me.lblHeader.Text = "| Izin Belajar.."
        Me.lblHeader.Name = "lblHeader"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtNama)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.cmb1)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.btnSelesai)
        Me.Panel1.Controls.Add(Me.BtPBB6)
        Me.Panel1.Controls.Add(Me.BtPBB5)
        Me.Panel1.Controls.Add(Me.BtPBB4)
        Me.Panel1.Controls.Add(Me.BtPBB3)
        Me.Panel1.Controls.Add(Me.BtPBB2)
        Me.Panel1.Controls.Add(Me.BtPBB1)
        Me.Panel1.Controls.Add(Me.txt16)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Dt1)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.txt17)
        Me.Panel1.Controls.Add(Me.txt8)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.txt13)
        Me.Panel1.Controls.Add(Me.txt12)
        Me.Panel1.Controls.Add(Me.txt11)
        Me.Panel1.Controls.Add(Me.txt3)
        Me.Panel1.Controls.Add(Me.txt0)
        Me.Panel1.Controls.Add(Me.txt10)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.txt9)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Cmb0)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txt6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txt5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txt4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txt2)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txt1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 98)
        Me.Panel1.Size = New System.Drawing.Size(1300, 335)
        Me.Panel1.TabIndex = 1
        Me.Panel1.Name = "Panel1"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Size = New System.Drawing.Size(130, 26)
        Me.Label1.Text = "NIP"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Name = "Label1"
        '
        'txt1
        '
        Me.txt1.Location = New System.Drawing.Point(145, 10)
        Me.txt1.Size = New System.Drawing.Size(200, 26)
        Me.txt1.TabIndex = 1
        Me.txt1.Name = "txt1"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 45)
        Me.Label2.Size = New System.Drawing.Size(130, 26)
        Me.Label2.Text = "Nama"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2.Name = "Label2"
        '
        'txt2
        '
        Me.txt2.Location = New System.Drawing.Point(145, 45)
        Me.txt2.Size = New System.Drawing.Size(400, 26)
        Me.txt2.TabIndex = 2
        Me.txt2.Name = "txt2"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(10, 80)
        Me.Label3.Size = New System.Drawing.Size(130, 26)
        Me.Label3.Text = "Gol. Ruang"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Name = "Label3"
        '
        'txt4
        '
        Me.txt4.Location = New System.Drawing.Point(145, 80)
        Me.txt4.Size = New System.Drawing.Size(80, 26)
        Me.txt4.TabIndex = 3
        Me.txt4.Name = "txt4"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(10, 115)
        Me.Label4.Size = New System.Drawing.Size(130, 26)
        Me.Label4.Text = "Jabatan"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.Name = "Label4"
        '
        'txt5
        '
        Me.txt5.Location = New System.Drawing.Point(145, 115)
        Me.txt5.Size = New System.Drawing.Size(400, 26)
        Me.txt5.TabIndex = 4
        Me.txt5.Name = "txt5"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(10, 150)
        Me.Label5.Size = New System.Drawing.Size(130, 26)
        Me.Label5.Text = "Unit Kerja"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Name = "Label5"
        '
        'txt6
        '
        Me.txt6.Location = New System.Drawing.Point(145, 150)
        Me.txt6.Size = New System.Drawing.Size(400, 26)
        Me.txt6.TabIndex = 5
        Me.txt6.Name = "txt6"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(10, 185)
        Me.Label6.Size = New System.Drawing.Size(130, 26)
        Me.Label6.Text = "Jenjang"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Name = "Label6"
        '
        'Cmb0
        '
        Me.Cmb0.Location = New System.Drawing.Point(145, 185)
        Me.Cmb0.Size = New System.Drawing.Size(150, 28)
        Me.Cmb0.TabIndex = 6
        Me.Cmb0.Name = "Cmb0"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(10, 220)
        Me.Label7.Size = New System.Drawing.Size(130, 26)
        Me.Label7.Text = "Jurusan"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Name = "Label7"
        '
        'txt9
        '
        Me.txt9.Location = New System.Drawing.Point(145, 220)
        Me.txt9.Size = New System.Drawing.Size(400, 26)
        Me.txt9.TabIndex = 7
        Me.txt9.Name = "txt9"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(10, 255)
        Me.Label8.Size = New System.Drawing.Size(130, 26)
        Me.Label8.Text = "Sekolah"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Name = "Label8"
        '
        'txt10
        '
        Me.txt10.Location = New System.Drawing.Point(145, 255)
        Me.txt10.Size = New System.Drawing.Size(400, 26)
        Me.txt10.TabIndex = 8
        Me.txt10.Name = "txt10"
        '
        'txt0
        '
        Me.txt0.Location = New System.Drawing.Point(360, 10)
        Me.txt0.Size = New System.Drawing.Size(35, 26)
        Me.txt0.TabIndex = 90
        Me.txt0.Visible = False
        Me.txt0.Name = "txt0"
        '
        'txt3
        '
        Me.txt3.Location = New System.Drawing.Point(400, 10)
        Me.txt3.Size = New System.Drawing.Size(35, 26)
        Me.txt3.TabIndex = 91
        Me.txt3.Visible = False
        Me.txt3.Name = "txt3"
        '
        'txt11
        '
        Me.txt11.Location = New System.Drawing.Point(440, 10)
        Me.txt11.Size = New System.Drawing.Size(35, 26)
        Me.txt11.TabIndex = 92
        Me.txt11.Visible = False
        Me.txt11.Name = "txt11"
        '
        'txt12
        '
        Me.txt12.Location = New System.Drawing.Point(480, 10)
        Me.txt12.Size = New System.Drawing.Size(35, 26)
        Me.txt12.TabIndex = 93
        Me.txt12.Visible = False
        Me.txt12.Name = "txt12"
        '
        'txt13
        '
        Me.txt13.Location = New System.Drawing.Point(520, 10)
        Me.txt13.Size = New System.Drawing.Size(35, 26)
        Me.txt13.TabIndex = 94
        Me.txt13.Visible = False
        Me.txt13.Name = "txt13"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txt15)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.txt14)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.dt0)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.txt7)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Location = New System.Drawing.Point(570, 5)
        Me.GroupBox1.Size = New System.Drawing.Size(530, 170)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.Text = "Surat Usulan"
        Me.GroupBox1.Name = "GroupBox1"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(5, 30)
        Me.Label9.Size = New System.Drawing.Size(90, 26)
        Me.Label9.Text = "No"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label9.Name = "Label9"
        '
        'txt7
        '
        Me.txt7.Location = New System.Drawing.Point(100, 30)
        Me.txt7.Size = New System.Drawing.Size(250, 26)
        Me.txt7.TabIndex = 21
        Me.txt7.Name = "txt7"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(5, 65)
        Me.Label10.Size = New System.Drawing.Size(90, 26)
        Me.Label10.Text = "Tgl"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label10.Name = "Label10"
        '
        'dt0
        '
        Me.dt0.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dt0.Location = New System.Drawing.Point(100, 65)
        Me.dt0.Size = New System.Drawing.Size(200, 26)
        Me.dt0.TabIndex = 22
        Me.dt0.Name = "dt0"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(5, 100)
        Me.Label11.Size = New System.Drawing.Size(90, 26)
        Me.Label11.Text = "Jabatan"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label11.Name = "Label11"
        '
        'txt14
        '
        Me.txt14.Location = New System.Drawing.Point(100, 100)
        Me.txt14.Size = New System.Drawing.Size(410, 26)
        Me.txt14.TabIndex = 23
        Me.txt14.Name = "txt14"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(5, 135)
        Me.Label12.Size = New System.Drawing.Size(90, 26)
        Me.Label12.Text = "Perihal"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label12.Name = "Label12"
        '
        'txt15
        '
        Me.txt15.Location = New System.Drawing.Point(100, 135)
        Me.txt15.Size = New System.Drawing.Size(410, 26)
        Me.txt15.TabIndex = 24
        Me.txt15.Name = "txt15"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(570, 185)
        Me.Label13.Size = New System.Drawing.Size(130, 26)
        Me.Label13.Text = "No. Surat Izin"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label13.Name = "Label13"
        '
        'txt8
        '
        Me.txt8.Location = New System.Drawing.Point(710, 185)
        Me.txt8.Size = New System.Drawing.Size(260, 26)
        Me.txt8.TabIndex = 25
        Me.txt8.Name = "txt8"
        '
        'txt17
        '
        Me.txt17.Location = New System.Drawing.Point(980, 185)
        Me.txt17.Size = New System.Drawing.Size(60, 26)
        Me.txt17.TabIndex = 26
        Me.txt17.Name = "txt17"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(570, 220)
        Me.Label14.Size = New System.Drawing.Size(130, 26)
        Me.Label14.Text = "Tgl"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label14.Name = "Label14"
        '
        'Dt1
        '
        Me.Dt1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.Dt1.Location = New System.Drawing.Point(710, 220)
        Me.Dt1.Size = New System.Drawing.Size(200, 26)
        Me.Dt1.TabIndex = 27
        Me.Dt1.Name = "Dt1"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(570, 255)
        Me.Label15.Size = New System.Drawing.Size(130, 26)
        Me.Label15.Text = "Status"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label15.Name = "Label15"
        '
        'txt16
        '
        Me.txt16.Location = New System.Drawing.Point(710, 255)
        Me.txt16.Size = New System.Drawing.Size(260, 26)
        Me.txt16.TabIndex = 28
        Me.txt16.Name = "txt16"
        '
        'BtPBB1
        '
        Me.BtPBB1.Location = New System.Drawing.Point(10, 290)
        Me.BtPBB1.Size = New System.Drawing.Size(110, 34)
        Me.BtPBB1.TabIndex = 40
        Me.BtPBB1.Text = "&Tambah"
        Me.BtPBB1.UseVisualStyleBackColor = True
        Me.BtPBB1.Name = "BtPBB1"
        '
        'BtPBB2
        '
        Me.BtPBB2.Location = New System.Drawing.Point(125, 290)
        Me.BtPBB2.Size = New System.Drawing.Size(110, 34)
        Me.BtPBB2.TabIndex = 41
        Me.BtPBB2.Text = "&Ubah"
        Me.BtPBB2.UseVisualStyleBackColor = True
        Me.BtPBB2.Name = "BtPBB2"
        '
        'BtPBB3
        '
        Me.BtPBB3.Location = New System.Drawing.Point(240, 290)
        Me.BtPBB3.Size = New System.Drawing.Size(110, 34)
        Me.BtPBB3.TabIndex = 42
        Me.BtPBB3.Text = "&Simpan"
        Me.BtPBB3.UseVisualStyleBackColor = True
        Me.BtPBB3.Name = "BtPBB3"
        '
        'BtPBB4
        '
        Me.BtPBB4.Location = New System.Drawing.Point(355, 290)
        Me.BtPBB4.Size = New System.Drawing.Size(110, 34)
        Me.BtPBB4.TabIndex = 43
        Me.BtPBB4.Text = "&Batal"
        Me.BtPBB4.UseVisualStyleBackColor = True
        Me.BtPBB4.Name = "BtPBB4"
        '
        'BtPBB5
        '
        Me.BtPBB5.Location = New System.Drawing.Point(470, 290)
        Me.BtPBB5.Size = New System.Drawing.Size(110, 34)
        Me.BtPBB5.TabIndex = 44
        Me.BtPBB5.Text = "&Hapus"
        Me.BtPBB5.UseVisualStyleBackColor = True
        Me.BtPBB5.Name = "BtPBB5"
        '
        'BtPBB6
        '
        Me.BtPBB6.Location = New System.Drawing.Point(585, 290)
        Me.BtPBB6.Size = New System.Drawing.Size(110, 34)
        Me.BtPBB6.TabIndex = 45
        Me.BtPBB6.Text = "&Cetak"
        Me.BtPBB6.UseVisualStyleBackColor = True
        Me.BtPBB6.Name = "BtPBB6"
        '
        'btnSelesai
        '
        Me.btnSelesai.Location = New System.Drawing.Point(700, 290)
        Me.btnSelesai.Size = New System.Drawing.Size(110, 34)
        Me.btnSelesai.TabIndex = 46
        Me.btnSelesai.Text = "S&elesai"
        Me.btnSelesai.UseVisualStyleBackColor = True
        Me.btnSelesai.Name = "btnSelesai"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(820, 294)
        Me.Label16.Size = New System.Drawing.Size(60, 26)
        Me.Label16.Text = "Tahun"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label16.Name = "Label16"
        '
        'cmb1
        '
        Me.cmb1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb1.Location = New System.Drawing.Point(885, 294)
        Me.cmb1.Size = New System.Drawing.Size(100, 28)
        Me.cmb1.TabIndex = 50
        Me.cmb1.Name = "cmb1"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(990, 294)
        Me.Label17.Size = New System.Drawing.Size(60, 26)
        Me.Label17.Text = "Cari"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label17.Name = "Label17"
        '
        'txtNama
        '
        Me.txtNama.Location = New System.Drawing.Point(1055, 294)
        Me.txtNama.Size = New System.Drawing.Size(220, 26)
        Me.txtNama.TabIndex = 51
        Me.txtNama.Name = "txtNama"
        '
        'pGRD
        '
        Me.pGRD.Controls.Add(Me.grd)
        Me.pGRD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pGRD.Location = New System.Drawing.Point(0, 433)
        Me.pGRD.Size = New System.Drawing.Size(1300, 300)
        Me.pGRD.TabIndex = 2
        Me.pGRD.Name = "pGRD"
        '
        'grd
        '
        Me.grd.AllowUserToAddRows = False
        Me.grd.AllowUserToDeleteRows = False
        Me.grd.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.grd.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd.EnableHeadersVisualStyles = False
        Me.grd.Location = New System.Drawing.Point(20, 10)
        Me.grd.ReadOnly = True
        Me.grd.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd.Size = New System.Drawing.Size(1260, 280)
        Me.grd.TabIndex = 0
        Me.grd.Name = "grd"
        '
        'frm51_IzinBelajar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1300, 733)
        Me.Controls.Add(Me.pGRD)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pTop)
        Me.Name = "frm51_IzinBelajar"
        Me.Text = "Izin Belajar"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pTop.ResumeLayout(False)
        Me.pTop.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pGRD.ResumeLayout(False)
        Me.pGRD.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pTop As System.Windows.Forms.Panel
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt5 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt6 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Cmb0 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txt9 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txt10 As System.Windows.Forms.TextBox
    Friend WithEvents txt0 As System.Windows.Forms.TextBox
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents txt11 As System.Windows.Forms.TextBox
    Friend WithEvents txt12 As System.Windows.Forms.TextBox
    Friend WithEvents txt13 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txt7 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents dt0 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txt14 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txt15 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txt8 As System.Windows.Forms.TextBox
    Friend WithEvents txt17 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Dt1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txt16 As System.Windows.Forms.TextBox
    Friend WithEvents BtPBB1 As System.Windows.Forms.Button
    Friend WithEvents BtPBB2 As System.Windows.Forms.Button
    Friend WithEvents BtPBB3 As System.Windows.Forms.Button
    Friend WithEvents BtPBB4 As System.Windows.Forms.Button
    Friend WithEvents BtPBB5 As System.Windows.Forms.Button
    Friend WithEvents BtPBB6 As System.Windows.Forms.Button
    Friend WithEvents btnSelesai As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cmb1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtNama As System.Windows.Forms.TextBox
    Friend WithEvents pGRD As System.Windows.Forms.Panel
    Friend WithEvents grd As System.Windows.Forms.DataGridView
End Class
