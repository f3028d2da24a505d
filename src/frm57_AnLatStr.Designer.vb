<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm57_AnLatStr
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm57_AnLatStr))
        Me.pTop = New System.Windows.Forms.Panel()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.picSidak = New System.Windows.Forms.PictureBox()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.grp0 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Cmb3 = New System.Windows.Forms.ComboBox()
        Me.txtF1 = New System.Windows.Forms.TextBox()
        Me.txtF0 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Cmb0 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Cmb2 = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cmb1 = New System.Windows.Forms.ComboBox()
        Me.txt6 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt3 = New System.Windows.Forms.TextBox()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt4 = New System.Windows.Forms.TextBox()
        Me.txt5 = New System.Windows.Forms.TextBox()
        Me.grd = New System.Windows.Forms.DataGridView()
        Me.pic = New System.Windows.Forms.PictureBox()
        Me.txt0 = New System.Windows.Forms.TextBox()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.txt8 = New System.Windows.Forms.TextBox()
        Me.prog = New System.Windows.Forms.ProgressBar()
        Me.btn2 = New System.Windows.Forms.Button()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.txt7 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btn0 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pTop.SuspendLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSidak, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.grp0.SuspendLayout()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Controls.Add(Me.picSidak)
        Me.pTop.Controls.Add(Me.lblHeader)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(1402, 98)
        Me.pTop.TabIndex = 218
        '
        'PicX
        '
        Me.PicX.Image = My.Resources.Resources.LeftArrowWhite
        Me.PicX.Location = New System.Drawing.Point(9, 6)
        Me.PicX.Name = "PicX"
        Me.PicX.Size = New System.Drawing.Size(86, 85)
        Me.PicX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicX.TabIndex = 309
        Me.PicX.TabStop = False
        '
        'picSidak
        '
        Me.picSidak.Image = My.Resources.Resources.sidak_up
        Me.picSidak.Location = New System.Drawing.Point(103, 6)
        Me.picSidak.Name = "picSidak"
        Me.picSidak.Size = New System.Drawing.Size(225, 85)
        Me.picSidak.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSidak.TabIndex = 308
        Me.picSidak.TabStop = False
        '
        'lblHeader
        '
        Me.lblHeader.AutoSize = True
        Me.lblHeader.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.Color.White
        Me.lblHeader.Location = New System.Drawing.Point(333, 62)
        Me.lblHeader.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(293, 28)
        Me.lblHeader.TabIndex = 3
        Me.lblHeader.Text = "| Sistem Analisa Diklat Struktural"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Panel2.Controls.Add(Me.grp0)
        Me.Panel2.Controls.Add(Me.txt6)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.txt3)
        Me.Panel2.Controls.Add(Me.txt1)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.txt4)
        Me.Panel2.Controls.Add(Me.txt5)
        Me.Panel2.Controls.Add(Me.grd)
        Me.Panel2.Controls.Add(Me.pic)
        Me.Panel2.Controls.Add(Me.txt0)
        Me.Panel2.Controls.Add(Me.txt2)
        Me.Panel2.Controls.Add(Me.txt8)
        Me.Panel2.Controls.Add(Me.prog)
        Me.Panel2.Controls.Add(Me.btn2)
        Me.Panel2.Controls.Add(Me.btn1)
        Me.Panel2.Controls.Add(Me.txt7)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.btn0)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.ForeColor = System.Drawing.Color.White
        Me.Panel2.Location = New System.Drawing.Point(0, 98)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1402, 688)
        Me.Panel2.TabIndex = 219
        '
        'grp0
        '
        Me.grp0.Controls.Add(Me.Label8)
        Me.grp0.Controls.Add(Me.Cmb3)
        Me.grp0.Controls.Add(Me.txtF1)
        Me.grp0.Controls.Add(Me.txtF0)
        Me.grp0.Controls.Add(Me.Label14)
        Me.grp0.Controls.Add(Me.Cmb0)
        Me.grp0.Controls.Add(Me.Label11)
        Me.grp0.Controls.Add(Me.Cmb2)
        Me.grp0.Controls.Add(Me.Label16)
        Me.grp0.Controls.Add(Me.cmb1)
        Me.grp0.ForeColor = System.Drawing.Color.White
        Me.grp0.Location = New System.Drawing.Point(32, 308)
        Me.grp0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grp0.Name = "grp0"
        Me.grp0.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grp0.Size = New System.Drawing.Size(334, 328)
        Me.grp0.TabIndex = 243
        Me.grp0.TabStop = False
        Me.grp0.Text = "Penyaringan"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(12, 160)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(116, 20)
        Me.Label8.TabIndex = 248
        Me.Label8.Text = "Jenis Jabatan :"
        '
        'Cmb3
        '
        Me.Cmb3.FormattingEnabled = True
        Me.Cmb3.Items.AddRange(New Object() {"Semua", "Pimpinan Tinggi Pratama (Es II)", "Administrator (Es III)", "Pengawas (Es IV)", "Pelaksana (Es V JFU)", "Fungsional Tertentu"})
        Me.Cmb3.Location = New System.Drawing.Point(140, 154)
        Me.Cmb3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Cmb3.Name = "Cmb3"
        Me.Cmb3.Size = New System.Drawing.Size(175, 28)
        Me.Cmb3.TabIndex = 247
        '
        'txtF1
        '
        Me.txtF1.Location = New System.Drawing.Point(152, 269)
        Me.txtF1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtF1.Name = "txtF1"
        Me.txtF1.Size = New System.Drawing.Size(78, 26)
        Me.txtF1.TabIndex = 246
        Me.txtF1.Visible = False
        '
        'txtF0
        '
        Me.txtF0.Location = New System.Drawing.Point(28, 272)
        Me.txtF0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtF0.Name = "txtF0"
        Me.txtF0.Size = New System.Drawing.Size(78, 26)
        Me.txtF0.TabIndex = 245
        Me.txtF0.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(64, 37)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 20)
        Me.Label14.TabIndex = 158
        Me.Label14.Text = "Status :"
        '
        'Cmb0
        '
        Me.Cmb0.FormattingEnabled = True
        Me.Cmb0.Items.AddRange(New Object() {"Yang Sudah", "Yang Belum"})
        Me.Cmb0.Location = New System.Drawing.Point(138, 31)
        Me.Cmb0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Cmb0.Name = "Cmb0"
        Me.Cmb0.Size = New System.Drawing.Size(175, 28)
        Me.Cmb0.TabIndex = 157
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(14, 77)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(114, 20)
        Me.Label11.TabIndex = 142
        Me.Label11.Text = "Jenis Kelamin :"
        '
        'Cmb2
        '
        Me.Cmb2.FormattingEnabled = True
        Me.Cmb2.Items.AddRange(New Object() {"Semua", "Laki-laki", "Perempuan"})
        Me.Cmb2.Location = New System.Drawing.Point(138, 71)
        Me.Cmb2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Cmb2.Name = "Cmb2"
        Me.Cmb2.Size = New System.Drawing.Size(175, 28)
        Me.Cmb2.TabIndex = 141
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(69, 118)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(57, 20)
        Me.Label16.TabIndex = 133
        Me.Label16.Text = "Diklat :"
        '
        'cmb1
        '
        Me.cmb1.FormattingEnabled = True
        Me.cmb1.Items.AddRange(New Object() {"Pim Tk. I", "Pim Tk. II", "Pim Tk. III", "Pim Tk. IV"})
        Me.cmb1.Location = New System.Drawing.Point(138, 112)
        Me.cmb1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmb1.Name = "cmb1"
        Me.cmb1.Size = New System.Drawing.Size(175, 28)
        Me.cmb1.TabIndex = 132
        '
        'txt6
        '
        Me.txt6.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt6.Location = New System.Drawing.Point(402, 188)
        Me.txt6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt6.Name = "txt6"
        Me.txt6.ReadOnly = True
        Me.txt6.Size = New System.Drawing.Size(788, 26)
        Me.txt6.TabIndex = 227
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(316, 115)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 20)
        Me.Label4.TabIndex = 226
        Me.Label4.Text = "Jabatan :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(304, 82)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 20)
        Me.Label3.TabIndex = 224
        Me.Label3.Text = "Golongan :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(304, 154)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(86, 20)
        Me.Label5.TabIndex = 228
        Me.Label5.Text = "Unit Kerja :"
        '
        'txt3
        '
        Me.txt3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt3.Location = New System.Drawing.Point(525, 75)
        Me.txt3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt3.Name = "txt3"
        Me.txt3.ReadOnly = True
        Me.txt3.Size = New System.Drawing.Size(108, 26)
        Me.txt3.TabIndex = 229
        '
        'txt1
        '
        Me.txt1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt1.Location = New System.Drawing.Point(718, 37)
        Me.txt1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt1.Name = "txt1"
        Me.txt1.ReadOnly = True
        Me.txt1.Size = New System.Drawing.Size(550, 26)
        Me.txt1.TabIndex = 221
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(294, 192)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(95, 20)
        Me.Label7.TabIndex = 233
        Me.Label7.Text = "Pendidikan :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(462, 82)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 20)
        Me.Label6.TabIndex = 231
        Me.Label6.Text = "TMT :"
        '
        'txt4
        '
        Me.txt4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt4.Location = New System.Drawing.Point(402, 112)
        Me.txt4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt4.Name = "txt4"
        Me.txt4.ReadOnly = True
        Me.txt4.Size = New System.Drawing.Size(866, 26)
        Me.txt4.TabIndex = 230
        '
        'txt5
        '
        Me.txt5.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt5.Location = New System.Drawing.Point(402, 149)
        Me.txt5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt5.Name = "txt5"
        Me.txt5.ReadOnly = True
        Me.txt5.Size = New System.Drawing.Size(866, 26)
        Me.txt5.TabIndex = 225
        '
        'grd
        '
        Me.grd.AllowUserToAddRows = False
        Me.grd.AllowUserToDeleteRows = False
        Me.grd.AllowUserToOrderColumns = True
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        Me.grd.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.grd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd.DefaultCellStyle = DataGridViewCellStyle8
        Me.grd.Location = New System.Drawing.Point(375, 308)
        Me.grd.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grd.Name = "grd"
        Me.grd.ReadOnly = True
        Me.grd.Size = New System.Drawing.Size(996, 328)
        Me.grd.TabIndex = 219
        '
        'pic
        '
        Me.pic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pic.Image = My.Resources.Resources.LogoLanrivik
        Me.pic.Location = New System.Drawing.Point(28, 20)
        Me.pic.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pic.Name = "pic"
        Me.pic.Size = New System.Drawing.Size(228, 277)
        Me.pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic.TabIndex = 217
        Me.pic.TabStop = False
        '
        'txt0
        '
        Me.txt0.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt0.Location = New System.Drawing.Point(402, 37)
        Me.txt0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt0.Name = "txt0"
        Me.txt0.ReadOnly = True
        Me.txt0.Size = New System.Drawing.Size(230, 26)
        Me.txt0.TabIndex = 218
        '
        'txt2
        '
        Me.txt2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt2.Location = New System.Drawing.Point(402, 75)
        Me.txt2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt2.Name = "txt2"
        Me.txt2.ReadOnly = True
        Me.txt2.Size = New System.Drawing.Size(52, 26)
        Me.txt2.TabIndex = 223
        '
        'txt8
        '
        Me.txt8.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt8.Location = New System.Drawing.Point(718, 75)
        Me.txt8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt8.Name = "txt8"
        Me.txt8.ReadOnly = True
        Me.txt8.Size = New System.Drawing.Size(550, 26)
        Me.txt8.TabIndex = 239
        '
        'prog
        '
        Me.prog.Location = New System.Drawing.Point(658, 248)
        Me.prog.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.prog.Name = "prog"
        Me.prog.Size = New System.Drawing.Size(616, 35)
        Me.prog.TabIndex = 236
        Me.prog.Visible = False
        '
        'btn2
        '
        Me.btn2.ForeColor = System.Drawing.Color.Black
        Me.btn2.Location = New System.Drawing.Point(528, 248)
        Me.btn2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(112, 35)
        Me.btn2.TabIndex = 235
        Me.btn2.Text = "&Exp. Excel"
        Me.btn2.UseVisualStyleBackColor = True
        '
        'btn1
        '
        Me.btn1.ForeColor = System.Drawing.Color.Black
        Me.btn1.Location = New System.Drawing.Point(406, 248)
        Me.btn1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(112, 35)
        Me.btn1.TabIndex = 234
        Me.btn1.Text = "&Tampilkan"
        Me.btn1.UseVisualStyleBackColor = True
        '
        'txt7
        '
        Me.txt7.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt7.Location = New System.Drawing.Point(1197, 188)
        Me.txt7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt7.Name = "txt7"
        Me.txt7.ReadOnly = True
        Me.txt7.Size = New System.Drawing.Size(72, 26)
        Me.txt7.TabIndex = 232
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(338, 43)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 20)
        Me.Label2.TabIndex = 222
        Me.Label2.Text = "N I P :"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(650, 82)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(57, 20)
        Me.Label13.TabIndex = 240
        Me.Label13.Text = "Diklat :"
        '
        'btn0
        '
        Me.btn0.ForeColor = System.Drawing.Color.Black
        Me.btn0.Location = New System.Drawing.Point(280, 248)
        Me.btn0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(112, 35)
        Me.btn0.TabIndex = 238
        Me.btn0.Text = "&Pilih Unor"
        Me.btn0.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(648, 43)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 20)
        Me.Label1.TabIndex = 220
        Me.Label1.Text = "Nama :"
        '
        'frm57_AnLatStr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1402, 786)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "frm57_AnLatStr"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Analisa Pegawai Berdasarkan Diklat Kepemimpinan"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pTop.ResumeLayout(False)
        Me.pTop.PerformLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSidak, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.grp0.ResumeLayout(False)
        Me.grp0.PerformLayout()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pTop As System.Windows.Forms.Panel
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txt6 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents txt5 As System.Windows.Forms.TextBox
    Friend WithEvents grd As System.Windows.Forms.DataGridView
    Friend WithEvents pic As System.Windows.Forms.PictureBox
    Friend WithEvents txt0 As System.Windows.Forms.TextBox
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents txt8 As System.Windows.Forms.TextBox
    Friend WithEvents prog As System.Windows.Forms.ProgressBar
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents txt7 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents btn0 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grp0 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Cmb0 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Cmb2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cmb1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtF1 As System.Windows.Forms.TextBox
    Friend WithEvents txtF0 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Cmb3 As System.Windows.Forms.ComboBox
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents picSidak As System.Windows.Forms.PictureBox
End Class
