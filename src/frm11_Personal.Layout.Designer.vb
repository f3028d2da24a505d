Partial Class frm11_Personal
    Inherits System.Windows.Forms.Form

    'Layout of the form: every control declared in the frm11_Personal designer files is created here.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.pP1 = New System.Windows.Forms.Panel()
        Me.lblCetakDRH = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.cb01 = New System.Windows.Forms.ComboBox()
        Me.txt7 = New System.Windows.Forms.TextBox()
        Me.DtPik1 = New System.Windows.Forms.DateTimePicker()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cb04 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cb03 = New System.Windows.Forms.ComboBox()
        Me.DtPik3 = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.DtPik5 = New System.Windows.Forms.DateTimePicker()
        Me.DtPik2 = New System.Windows.Forms.DateTimePicker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cb00 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.pic = New System.Windows.Forms.PictureBox()
        Me.cb02 = New System.Windows.Forms.ComboBox()
        Me.txt6 = New System.Windows.Forms.TextBox()
        Me.txt5 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt4 = New System.Windows.Forms.TextBox()
        Me.txt3 = New System.Windows.Forms.TextBox()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.txt0 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tUnor3 = New System.Windows.Forms.TextBox()
        Me.tUnor2 = New System.Windows.Forms.TextBox()
        Me.cb06 = New System.Windows.Forms.ComboBox()
        Me.txt8 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.txt9 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cb05 = New System.Windows.Forms.ComboBox()
        Me.DtPik6 = New System.Windows.Forms.DateTimePicker()
        Me.DtPik4 = New System.Windows.Forms.DateTimePicker()
        Me.cb07 = New System.Windows.Forms.ComboBox()
        Me.txt11 = New System.Windows.Forms.TextBox()
        Me.cb08 = New System.Windows.Forms.ComboBox()
        Me.txt10 = New System.Windows.Forms.TextBox()
        Me.pTop = New System.Windows.Forms.Panel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.pP1b = New System.Windows.Forms.Panel()
        Me.txt26 = New System.Windows.Forms.TextBox()
        Me.txt16 = New System.Windows.Forms.TextBox()
        Me.txt17 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.DtPik7 = New System.Windows.Forms.DateTimePicker()
        Me.DtPik8 = New System.Windows.Forms.DateTimePicker()
        Me.txt27 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txt19 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnCariDs = New System.Windows.Forms.Button()
        Me.txt15 = New System.Windows.Forms.TextBox()
        Me.txtIdKel = New System.Windows.Forms.TextBox()
        Me.txt13 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txt29 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.txt25 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txt23 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txt21 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txt24 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txt22 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txt20 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.cb09 = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txt12 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txt14 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txt18 = New System.Windows.Forms.TextBox()
        Me.cb10 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnCariGr = New System.Windows.Forms.Button()
        Me.txtIdGuru = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txt28 = New System.Windows.Forms.TextBox()
        Me.pKontrol = New System.Windows.Forms.Panel()
        Me.BtnBatal = New System.Windows.Forms.Button()
        Me.BtnSimpan = New System.Windows.Forms.Button()
        Me.BtnUbah = New System.Windows.Forms.Button()
        Me.pLeft = New System.Windows.Forms.Panel()
        Me.Pleft0 = New System.Windows.Forms.Panel()
        Me.PicP1 = New System.Windows.Forms.PictureBox()
        Me.pRight = New System.Windows.Forms.Panel()
        Me.PicR3 = New System.Windows.Forms.PictureBox()
        Me.PicR2 = New System.Windows.Forms.PictureBox()
        Me.PicR1 = New System.Windows.Forms.PictureBox()
        Me.PicR6 = New System.Windows.Forms.PictureBox()
        Me.PicR5 = New System.Windows.Forms.PictureBox()
        Me.PicR4 = New System.Windows.Forms.PictureBox()
        Me.pR1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.grdJab = New System.Windows.Forms.DataGridView()
        Me.pR2 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.grdGol = New System.Windows.Forms.DataGridView()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.tGol9 = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.lblPangkat = New System.Windows.Forms.Label()
        Me.tGol8 = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.tGol7 = New System.Windows.Forms.TextBox()
        Me.tGol6 = New System.Windows.Forms.TextBox()
        Me.tGol5 = New System.Windows.Forms.TextBox()
        Me.tGol4 = New System.Windows.Forms.TextBox()
        Me.tGol3 = New System.Windows.Forms.TextBox()
        Me.tGol1 = New System.Windows.Forms.TextBox()
        Me.tGol2 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.tGol0 = New System.Windows.Forms.TextBox()
        Me.pR3 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.grdDik = New System.Windows.Forms.DataGridView()
        Me.txtDik8 = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.txtDik7 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.txtDik4 = New System.Windows.Forms.TextBox()
        Me.txtDik3 = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.txtDik6 = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.txtDik5 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.txtDik2 = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.txtDik1 = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.txtDik0 = New System.Windows.Forms.TextBox()
        Me.pR4 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.grdLat = New System.Windows.Forms.DataGridView()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.lblLat = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.tDik7 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.tDik4 = New System.Windows.Forms.TextBox()
        Me.tDik3 = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.tDik6 = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.tDik5 = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.tDik2 = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.tDik1 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.tDik0 = New System.Windows.Forms.TextBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.txtSex = New System.Windows.Forms.TextBox()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.txtStatPeg = New System.Windows.Forms.TextBox()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.txtKedHuk = New System.Windows.Forms.TextBox()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.txtDikCpns = New System.Windows.Forms.TextBox()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.txtCPNS = New System.Windows.Forms.TextBox()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.txtPNS = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.txtJab = New System.Windows.Forms.TextBox()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtPkt = New System.Windows.Forms.TextBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.txtSPMT = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.txtTgsTam = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.lblJabatan = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.tJab5 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.tJab2 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.tJab3 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.tJab4 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.tJab1 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.tJab0 = New System.Windows.Forms.TextBox()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel47 = New System.Windows.Forms.Panel()
        Me.Panel46 = New System.Windows.Forms.Panel()
        Me.Panel45 = New System.Windows.Forms.Panel()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.Panel43 = New System.Windows.Forms.Panel()
        Me.Panel42 = New System.Windows.Forms.Panel()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.Panel48 = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Panel58 = New System.Windows.Forms.Panel()
        Me.Panel57 = New System.Windows.Forms.Panel()
        Me.Panel56 = New System.Windows.Forms.Panel()
        Me.Panel55 = New System.Windows.Forms.Panel()
        Me.Panel54 = New System.Windows.Forms.Panel()
        Me.Panel53 = New System.Windows.Forms.Panel()
        Me.Panel52 = New System.Windows.Forms.Panel()
        Me.Panel51 = New System.Windows.Forms.Panel()
        Me.Panel50 = New System.Windows.Forms.Panel()
        Me.Panel49 = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Panel66 = New System.Windows.Forms.Panel()
        Me.Panel65 = New System.Windows.Forms.Panel()
        Me.Panel64 = New System.Windows.Forms.Panel()
        Me.Panel63 = New System.Windows.Forms.Panel()
        Me.Panel62 = New System.Windows.Forms.Panel()
        Me.Panel61 = New System.Windows.Forms.Panel()
        Me.Panel60 = New System.Windows.Forms.Panel()
        Me.Panel59 = New System.Windows.Forms.Panel()
        Me.Panel67 = New System.Windows.Forms.Panel()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel71 = New System.Windows.Forms.Panel()
        Me.Panel70 = New System.Windows.Forms.Panel()
        Me.Panel69 = New System.Windows.Forms.Panel()
        Me.Panel68 = New System.Windows.Forms.Panel()
        Me.Panel72 = New System.Windows.Forms.Panel()
        Me.Panel73 = New System.Windows.Forms.Panel()
        Me.lblSKPx0 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lblSKPx1 = New System.Windows.Forms.Label()
        Me.Panel75 = New System.Windows.Forms.Panel()
        Me.lblSKPz1 = New System.Windows.Forms.Label()
        Me.lblSKPz0 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Panel74 = New System.Windows.Forms.Panel()
        Me.lblSKPy1 = New System.Windows.Forms.Label()
        Me.lblSKPy0 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Panel76 = New System.Windows.Forms.Panel()
        Me.pLineSKP = New System.Windows.Forms.Panel()
        Me.pChart2 = New System.Windows.Forms.Panel()
        Me.Panel83 = New System.Windows.Forms.Panel()
        Me.pChart1 = New System.Windows.Forms.Panel()
        Me.Panel81 = New System.Windows.Forms.Panel()
        Me.pChart0 = New System.Windows.Forms.Panel()
        Me.Panel79 = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.lblPresensi = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Panel86 = New System.Windows.Forms.Panel()
        Me.Panel85 = New System.Windows.Forms.Panel()
        Me.Panel84 = New System.Windows.Forms.Panel()
        Me.Chart3 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicP1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicR1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicR2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicR3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicR4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicR5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicR6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdJab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdGol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDik, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdLat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pTop
        '
        Me.pTop.BackColor = Color.FromArgb(36, 47, 61)
        Me.pTop.Controls.Add(Me.Label42)
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Dock = DockStyle.Top
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New Size(1200, 60)
        '
        'PicX
        '
        Me.PicX.Image = My.Resources.Resources.LeftArrowWhite
        Me.PicX.Location = New Point(5, 5)
        Me.PicX.Name = "PicX"
        Me.PicX.Size = New Size(50, 50)
        Me.PicX.SizeMode = PictureBoxSizeMode.StretchImage
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New Font("Segoe UI", 18.0!)
        Me.Label42.ForeColor = Color.Snow
        Me.Label42.Location = New Point(65, 12)
        Me.Label42.Name = "Label42"
        Me.Label42.Text = "Data Personal"
        '
        'pRight: summary, SKP scores and the three charts
        '
        Me.pRight.AutoScroll = True
        Me.pRight.BackColor = Color.White
        Me.pRight.Controls.Add(Me.pChart2)
        Me.pRight.Controls.Add(Me.pChart1)
        Me.pRight.Controls.Add(Me.pChart0)
        Me.pRight.Controls.Add(Me.pLineSKP)
        Me.pRight.Controls.Add(Me.Panel10)
        Me.pRight.Dock = DockStyle.Right
        Me.pRight.Name = "pRight"
        Me.pRight.Size = New Size(500, 640)
        '
        'Panel10: summary rows
        '
        Me.Panel10.Controls.AddRange(New Control() {Me.Panel20, Me.Panel22, Me.Panel19, Me.Panel21, Me.Panel18, Me.Panel26, Me.Panel17, Me.Panel29, Me.Panel16, Me.Panel30, Me.Panel15, Me.Panel28, Me.Panel14, Me.Panel27, Me.Panel13, Me.Panel23, Me.Panel12, Me.Panel25, Me.Panel11, Me.Panel24, Me.Panel31})
        Me.Panel10.Dock = DockStyle.Top
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New Size(483, 300)
        Me.Panel31.BackColor = Color.FromArgb(56, 68, 79)
        Me.Panel31.Controls.Add(Me.Label16)
        Me.Panel31.Dock = DockStyle.Top
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New Size(483, 30)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New Font("Segoe UI", 9.0!, FontStyle.Bold)
        Me.Label16.ForeColor = Color.White
        Me.Label16.Location = New Point(8, 6)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "Ringkasan Kepegawaian"
        Me.Panel24.Controls.Add(Me.txtStatPeg)
        Me.Panel24.Dock = DockStyle.Top
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New Size(483, 26)
        Me.txtStatPeg.BorderStyle = BorderStyle.None
        Me.txtStatPeg.Location = New Point(8, 5)
        Me.txtStatPeg.Name = "txtStatPeg"
        Me.txtStatPeg.ReadOnly = True
        Me.txtStatPeg.Size = New Size(467, 16)
        Me.Panel25.Controls.Add(Me.txtKedHuk)
        Me.Panel25.Dock = DockStyle.Top
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New Size(483, 26)
        Me.txtKedHuk.BorderStyle = BorderStyle.None
        Me.txtKedHuk.Location = New Point(8, 5)
        Me.txtKedHuk.Name = "txtKedHuk"
        Me.txtKedHuk.ReadOnly = True
        Me.txtKedHuk.Size = New Size(467, 16)
        Me.Panel23.Controls.Add(Me.txtSex)
        Me.Panel23.Dock = DockStyle.Top
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New Size(483, 26)
        Me.txtSex.BorderStyle = BorderStyle.None
        Me.txtSex.Location = New Point(8, 5)
        Me.txtSex.Name = "txtSex"
        Me.txtSex.ReadOnly = True
        Me.txtSex.Size = New Size(467, 16)
        Me.Panel27.Controls.Add(Me.txtCPNS)
        Me.Panel27.Dock = DockStyle.Top
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New Size(483, 26)
        Me.txtCPNS.BorderStyle = BorderStyle.None
        Me.txtCPNS.Location = New Point(8, 5)
        Me.txtCPNS.Name = "txtCPNS"
        Me.txtCPNS.ReadOnly = True
        Me.txtCPNS.Size = New Size(467, 16)
        Me.Panel28.Controls.Add(Me.Label2)
        Me.Panel28.Controls.Add(Me.txtPNS)
        Me.Panel28.Dock = DockStyle.Top
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New Size(483, 26)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New Point(8, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "TMT PNS"
        Me.txtPNS.BorderStyle = BorderStyle.None
        Me.txtPNS.Location = New Point(125, 5)
        Me.txtPNS.Name = "txtPNS"
        Me.txtPNS.ReadOnly = True
        Me.txtPNS.Size = New Size(350, 16)
        Me.Panel30.Controls.Add(Me.Label11)
        Me.Panel30.Controls.Add(Me.txtPkt)
        Me.Panel30.Dock = DockStyle.Top
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New Size(483, 26)
        Me.Label11.AutoSize = True
        Me.Label11.Location = New Point(8, 5)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Pangkat"
        Me.txtPkt.BorderStyle = BorderStyle.None
        Me.txtPkt.Location = New Point(125, 5)
        Me.txtPkt.Name = "txtPkt"
        Me.txtPkt.ReadOnly = True
        Me.txtPkt.Size = New Size(350, 16)
        Me.Panel29.Controls.Add(Me.txtJab)
        Me.Panel29.Dock = DockStyle.Top
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New Size(483, 26)
        Me.txtJab.BorderStyle = BorderStyle.None
        Me.txtJab.Location = New Point(8, 5)
        Me.txtJab.Name = "txtJab"
        Me.txtJab.ReadOnly = True
        Me.txtJab.Size = New Size(467, 16)
        Me.Panel26.Controls.Add(Me.txtDikCpns)
        Me.Panel26.Dock = DockStyle.Top
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New Size(483, 26)
        Me.txtDikCpns.BorderStyle = BorderStyle.None
        Me.txtDikCpns.Location = New Point(8, 5)
        Me.txtDikCpns.Name = "txtDikCpns"
        Me.txtDikCpns.ReadOnly = True
        Me.txtDikCpns.Size = New Size(467, 16)
        Me.Panel21.Controls.Add(Me.Label14)
        Me.Panel21.Controls.Add(Me.txtSPMT)
        Me.Panel21.Dock = DockStyle.Top
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New Size(483, 26)
        Me.Label14.AutoSize = True
        Me.Label14.Location = New Point(8, 5)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "SPMT"
        Me.txtSPMT.BorderStyle = BorderStyle.None
        Me.txtSPMT.Location = New Point(125, 5)
        Me.txtSPMT.Name = "txtSPMT"
        Me.txtSPMT.ReadOnly = True
        Me.txtSPMT.Size = New Size(350, 16)
        Me.Panel22.Controls.Add(Me.Label15)
        Me.Panel22.Controls.Add(Me.txtTgsTam)
        Me.Panel22.Dock = DockStyle.Top
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New Size(483, 26)
        Me.Label15.AutoSize = True
        Me.Label15.Location = New Point(8, 5)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Tugas Tambahan"
        Me.txtTgsTam.BorderStyle = BorderStyle.None
        Me.txtTgsTam.Location = New Point(125, 5)
        Me.txtTgsTam.Name = "txtTgsTam"
        Me.txtTgsTam.ReadOnly = True
        Me.txtTgsTam.Size = New Size(350, 16)
        'separator lines between the summary rows
        Me.Panel11.BackColor = Color.Gainsboro
        Me.Panel11.Dock = DockStyle.Top
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New Size(483, 1)
        Me.Panel12.BackColor = Color.Gainsboro
        Me.Panel12.Dock = DockStyle.Top
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New Size(483, 1)
        Me.Panel13.BackColor = Color.Gainsboro
        Me.Panel13.Dock = DockStyle.Top
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New Size(483, 1)
        Me.Panel14.BackColor = Color.Gainsboro
        Me.Panel14.Dock = DockStyle.Top
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New Size(483, 1)
        Me.Panel15.BackColor = Color.Gainsboro
        Me.Panel15.Dock = DockStyle.Top
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New Size(483, 1)
        Me.Panel16.BackColor = Color.Gainsboro
        Me.Panel16.Dock = DockStyle.Top
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New Size(483, 1)
        Me.Panel17.BackColor = Color.Gainsboro
        Me.Panel17.Dock = DockStyle.Top
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New Size(483, 1)
        Me.Panel18.BackColor = Color.Gainsboro
        Me.Panel18.Dock = DockStyle.Top
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New Size(483, 1)
        Me.Panel19.BackColor = Color.Gainsboro
        Me.Panel19.Dock = DockStyle.Top
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New Size(483, 1)
        Me.Panel20.BackColor = Color.Gainsboro
        Me.Panel20.Dock = DockStyle.Top
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New Size(483, 1)
        '
        'pLineSKP: the scores of the three latest years
        '
        Me.pLineSKP.Controls.AddRange(New Control() {Me.Panel75, Me.Panel76, Me.Panel74, Me.Panel72, Me.Panel73})
        Me.pLineSKP.Location = New Point(0, 310)
        Me.pLineSKP.Name = "pLineSKP"
        Me.pLineSKP.Size = New Size(480, 70)
        Me.Panel73.BackColor = Color.WhiteSmoke
        Me.Panel73.Controls.Add(Me.lblSKPx1)
        Me.Panel73.Controls.Add(Me.lblSKPx0)
        Me.Panel73.Controls.Add(Me.PictureBox2)
        Me.Panel73.Dock = DockStyle.Left
        Me.Panel73.Name = "Panel73"
        Me.Panel73.Size = New Size(150, 70)
        Me.PictureBox2.BackColor = Color.FromArgb(108, 202, 202)
        Me.PictureBox2.Dock = DockStyle.Left
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New Size(8, 70)
        Me.lblSKPx0.AutoSize = True
        Me.lblSKPx0.Location = New Point(15, 6)
        Me.lblSKPx0.Name = "lblSKPx0"
        Me.lblSKPx0.Text = "SKP"
        Me.lblSKPx1.AutoSize = True
        Me.lblSKPx1.Font = New Font("Segoe UI", 14.0!, FontStyle.Bold)
        Me.lblSKPx1.Location = New Point(15, 28)
        Me.lblSKPx1.Name = "lblSKPx1"
        Me.lblSKPx1.Text = "-"
        Me.Panel72.Dock = DockStyle.Left
        Me.Panel72.Name = "Panel72"
        Me.Panel72.Size = New Size(15, 70)
        Me.Panel74.BackColor = Color.WhiteSmoke
        Me.Panel74.Controls.Add(Me.lblSKPy1)
        Me.Panel74.Controls.Add(Me.lblSKPy0)
        Me.Panel74.Controls.Add(Me.PictureBox3)
        Me.Panel74.Dock = DockStyle.Left
        Me.Panel74.Name = "Panel74"
        Me.Panel74.Size = New Size(150, 70)
        Me.PictureBox3.BackColor = Color.FromArgb(255, 109, 96)
        Me.PictureBox3.Dock = DockStyle.Left
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New Size(8, 70)
        Me.lblSKPy0.AutoSize = True
        Me.lblSKPy0.Location = New Point(15, 6)
        Me.lblSKPy0.Name = "lblSKPy0"
        Me.lblSKPy0.Text = "SKP"
        Me.lblSKPy1.AutoSize = True
        Me.lblSKPy1.Font = New Font("Segoe UI", 14.0!, FontStyle.Bold)
        Me.lblSKPy1.Location = New Point(15, 28)
        Me.lblSKPy1.Name = "lblSKPy1"
        Me.lblSKPy1.Text = "-"
        Me.Panel76.Dock = DockStyle.Left
        Me.Panel76.Name = "Panel76"
        Me.Panel76.Size = New Size(15, 70)
        Me.Panel75.BackColor = Color.WhiteSmoke
        Me.Panel75.Controls.Add(Me.lblSKPz1)
        Me.Panel75.Controls.Add(Me.lblSKPz0)
        Me.Panel75.Controls.Add(Me.PictureBox4)
        Me.Panel75.Dock = DockStyle.Left
        Me.Panel75.Name = "Panel75"
        Me.Panel75.Size = New Size(150, 70)
        Me.PictureBox4.BackColor = Color.FromArgb(248, 212, 72)
        Me.PictureBox4.Dock = DockStyle.Left
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New Size(8, 70)
        Me.lblSKPz0.AutoSize = True
        Me.lblSKPz0.Location = New Point(15, 6)
        Me.lblSKPz0.Name = "lblSKPz0"
        Me.lblSKPz0.Text = "SKP"
        Me.lblSKPz1.AutoSize = True
        Me.lblSKPz1.Font = New Font("Segoe UI", 14.0!, FontStyle.Bold)
        Me.lblSKPz1.Location = New Point(15, 28)
        Me.lblSKPz1.Name = "lblSKPz1"
        Me.lblSKPz1.Text = "-"
        '
        'pChart0: SKP scores (Chart1)
        '
        Me.pChart0.Controls.Add(Me.Panel84)
        Me.pChart0.Controls.Add(Me.Panel79)
        Me.pChart0.Location = New Point(0, 390)
        Me.pChart0.Name = "pChart0"
        Me.pChart0.Size = New Size(480, 250)
        Me.Panel79.BackColor = Color.FromArgb(56, 68, 79)
        Me.Panel79.Controls.Add(Me.Label40)
        Me.Panel79.Dock = DockStyle.Top
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New Size(480, 28)
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = Color.White
        Me.Label40.Location = New Point(8, 5)
        Me.Label40.Name = "Label40"
        Me.Label40.Text = "Nilai SKP 5 Tahun Terakhir"
        Me.Panel84.Controls.Add(Me.Chart1)
        Me.Panel84.Dock = DockStyle.Fill
        Me.Panel84.Name = "Panel84"
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Me.Chart1.Dock = DockStyle.Fill
        Me.Chart1.Name = "Chart1"
        Series1.ChartArea = "ChartArea1"
        Series1.Name = "Series1"
        Me.Chart1.Series.Add(Series1)
        '
        'pChart1: last month's attendance (Chart2)
        '
        Me.pChart1.Controls.Add(Me.Panel85)
        Me.pChart1.Controls.Add(Me.Panel81)
        Me.pChart1.Location = New Point(0, 650)
        Me.pChart1.Name = "pChart1"
        Me.pChart1.Size = New Size(480, 250)
        Me.Panel81.BackColor = Color.FromArgb(56, 68, 79)
        Me.Panel81.Controls.Add(Me.lblPresensi)
        Me.Panel81.Dock = DockStyle.Top
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Size = New Size(480, 28)
        Me.lblPresensi.AutoSize = True
        Me.lblPresensi.ForeColor = Color.White
        Me.lblPresensi.Location = New Point(8, 5)
        Me.lblPresensi.Name = "lblPresensi"
        Me.lblPresensi.Text = "Rekap Presensi Elektronik"
        Me.Panel85.Controls.Add(Me.Chart2)
        Me.Panel85.Dock = DockStyle.Fill
        Me.Panel85.Name = "Panel85"
        ChartArea2.Name = "ChartArea1"
        Me.Chart2.ChartAreas.Add(ChartArea2)
        Me.Chart2.Dock = DockStyle.Fill
        Me.Chart2.Name = "Chart2"
        Series2.ChartArea = "ChartArea1"
        Series2.Name = "Series1"
        Me.Chart2.Series.Add(Series2)
        '
        'pChart2: yearly leave days (Chart3)
        '
        Me.pChart2.Controls.Add(Me.Panel86)
        Me.pChart2.Controls.Add(Me.Panel83)
        Me.pChart2.Location = New Point(0, 910)
        Me.pChart2.Name = "pChart2"
        Me.pChart2.Size = New Size(480, 250)
        Me.Panel83.BackColor = Color.FromArgb(56, 68, 79)
        Me.Panel83.Controls.Add(Me.Label45)
        Me.Panel83.Dock = DockStyle.Top
        Me.Panel83.Name = "Panel83"
        Me.Panel83.Size = New Size(480, 28)
        Me.Label45.AutoSize = True
        Me.Label45.ForeColor = Color.White
        Me.Label45.Location = New Point(8, 5)
        Me.Label45.Name = "Label45"
        Me.Label45.Text = "Rekap Cuti Tahunan"
        Me.Panel86.Controls.Add(Me.Chart3)
        Me.Panel86.Dock = DockStyle.Fill
        Me.Panel86.Name = "Panel86"
        ChartArea3.Name = "ChartArea1"
        Me.Chart3.ChartAreas.Add(ChartArea3)
        Me.Chart3.Dock = DockStyle.Fill
        Me.Chart3.Name = "Chart3"
        Series3.ChartArea = "ChartArea1"
        Series3.Name = "Series1"
        Me.Chart3.Series.Add(Series3)
        '
        'pLeft: the menu icons, then the sections they open or close (AturMenuKanan), then the
        'fields that BtnUbah opens for editing
        '
        Me.pLeft.AutoScroll = True
        Me.pLeft.BackColor = Color.White
        Me.pLeft.Controls.AddRange(New Control() {Me.pKontrol, Me.pP1b, Me.pR4, Me.Panel71, Me.pR3, Me.Panel70, Me.pR2, Me.Panel69, Me.pR1, Me.Panel68, Me.pP1, Me.Pleft0})
        Me.pLeft.Dock = DockStyle.Fill
        Me.pLeft.Name = "pLeft"
        Me.pLeft.Size = New Size(700, 640)
        '
        'Pleft0: menu icons
        '
        Me.Pleft0.BackColor = Color.WhiteSmoke
        Me.Pleft0.Controls.AddRange(New Control() {Me.PicP1, Me.PicR1, Me.PicR2, Me.PicR3, Me.PicR4, Me.PicR5, Me.PicR6})
        Me.Pleft0.Dock = DockStyle.Top
        Me.Pleft0.Name = "Pleft0"
        Me.Pleft0.Size = New Size(683, 56)
        Me.PicP1.Cursor = Cursors.Hand
        Me.PicP1.Image = My.Resources.Resources.personal0
        Me.PicP1.Location = New Point(10, 4)
        Me.PicP1.Name = "PicP1"
        Me.PicP1.Size = New Size(48, 48)
        Me.PicP1.SizeMode = PictureBoxSizeMode.StretchImage
        Me.PicR1.Cursor = Cursors.Hand
        Me.PicR1.Image = My.Resources.Resources.jab0
        Me.PicR1.Location = New Point(68, 4)
        Me.PicR1.Name = "PicR1"
        Me.PicR1.Size = New Size(48, 48)
        Me.PicR1.SizeMode = PictureBoxSizeMode.StretchImage
        Me.PicR2.Cursor = Cursors.Hand
        Me.PicR2.Image = My.Resources.Resources.gol0
        Me.PicR2.Location = New Point(126, 4)
        Me.PicR2.Name = "PicR2"
        Me.PicR2.Size = New Size(48, 48)
        Me.PicR2.SizeMode = PictureBoxSizeMode.StretchImage
        Me.PicR3.Cursor = Cursors.Hand
        Me.PicR3.Image = My.Resources.Resources.dik0
        Me.PicR3.Location = New Point(184, 4)
        Me.PicR3.Name = "PicR3"
        Me.PicR3.Size = New Size(48, 48)
        Me.PicR3.SizeMode = PictureBoxSizeMode.StretchImage
        Me.PicR4.Cursor = Cursors.Hand
        Me.PicR4.Image = My.Resources.Resources.lat0
        Me.PicR4.Location = New Point(242, 4)
        Me.PicR4.Name = "PicR4"
        Me.PicR4.Size = New Size(48, 48)
        Me.PicR4.SizeMode = PictureBoxSizeMode.StretchImage
        Me.PicR5.Image = My.Resources.Resources.tam0
        Me.PicR5.Location = New Point(300, 4)
        Me.PicR5.Name = "PicR5"
        Me.PicR5.Size = New Size(48, 48)
        Me.PicR5.SizeMode = PictureBoxSizeMode.StretchImage
        Me.PicR6.Image = My.Resources.Resources.har0
        Me.PicR6.Location = New Point(358, 4)
        Me.PicR6.Name = "PicR6"
        Me.PicR6.Size = New Size(48, 48)
        Me.PicR6.SizeMode = PictureBoxSizeMode.StretchImage
        '
        'separators between the sections
        '
        Me.Panel68.BackColor = Color.Gainsboro
        Me.Panel68.Dock = DockStyle.Top
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New Size(683, 4)
        Me.Panel69.BackColor = Color.Gainsboro
        Me.Panel69.Dock = DockStyle.Top
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New Size(683, 4)
        Me.Panel70.BackColor = Color.Gainsboro
        Me.Panel70.Dock = DockStyle.Top
        Me.Panel70.Name = "Panel70"
        Me.Panel70.Size = New Size(683, 4)
        Me.Panel71.BackColor = Color.Gainsboro
        Me.Panel71.Dock = DockStyle.Top
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Size = New Size(683, 4)
        '
        'pP1: main data (45 high closed, 550 open)
        '
        Me.pP1.Controls.AddRange(New Control() {Me.Label38, Me.lblCetakDRH, Me.pic, Me.Label1, Me.txt0, Me.txt1, Me.Label3, Me.txt2, Me.txt3, Me.txt4, Me.Label6, Me.txt5, Me.DtPik1, Me.Label8, Me.cb02, Me.cb00, Me.cb01, Me.Label9, Me.cb07, Me.DtPik2, Me.DtPik3, Me.Label10, Me.txt6, Me.DtPik5, Me.Label12, Me.cb03, Me.cb04, Me.txt7, Me.Label39, Me.txt8, Me.Label41, Me.tUnor2, Me.tUnor3, Me.Label43, Me.cb05, Me.cb06, Me.Label20, Me.txt9, Me.TextBox26, Me.Label19, Me.txt10, Me.cb08, Me.DtPik4, Me.Label13, Me.txt11, Me.DtPik6})
        Me.pP1.Dock = DockStyle.Top
        Me.pP1.Name = "pP1"
        Me.pP1.Size = New Size(683, 45)
        Me.Label38.AutoSize = True
        Me.Label38.Font = New Font("Segoe UI", 9.0!, FontStyle.Bold)
        Me.Label38.Location = New Point(10, 14)
        Me.Label38.Name = "Label38"
        Me.Label38.Text = "DATA UTAMA"
        Me.lblCetakDRH.BackColor = Color.LightSteelBlue
        Me.lblCetakDRH.Cursor = Cursors.Hand
        Me.lblCetakDRH.Location = New Point(560, 8)
        Me.lblCetakDRH.Name = "lblCetakDRH"
        Me.lblCetakDRH.Size = New Size(110, 28)
        Me.lblCetakDRH.Text = "Cetak DRH"
        Me.lblCetakDRH.TextAlign = ContentAlignment.MiddleCenter
        Me.pic.BorderStyle = BorderStyle.FixedSingle
        Me.pic.Location = New Point(540, 50)
        Me.pic.Name = "pic"
        Me.pic.Size = New Size(130, 170)
        Me.pic.SizeMode = PictureBoxSizeMode.StretchImage
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(10, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "NIP / NIP Lama"
        Me.txt0.Location = New Point(150, 50)
        Me.txt0.Name = "txt0"
        Me.txt0.Size = New Size(170, 23)
        Me.txt1.Location = New Point(325, 50)
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New Size(150, 23)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New Point(10, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Nama dan Gelar"
        Me.txt2.Location = New Point(150, 82)
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New Size(50, 23)
        Me.txt3.Location = New Point(205, 82)
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New Size(215, 23)
        Me.txt4.Location = New Point(425, 82)
        Me.txt4.Name = "txt4"
        Me.txt4.Size = New Size(50, 23)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New Point(10, 117)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Tempat, Tgl Lahir"
        Me.txt5.Location = New Point(150, 114)
        Me.txt5.Name = "txt5"
        Me.txt5.Size = New Size(210, 23)
        Me.DtPik1.Location = New Point(365, 114)
        Me.DtPik1.Name = "DtPik1"
        Me.DtPik1.Size = New Size(110, 23)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New Point(10, 149)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Kelamin / Status"
        Me.cb02.Location = New Point(150, 146)
        Me.cb02.Name = "cb02"
        Me.cb02.Size = New Size(110, 23)
        Me.cb00.Location = New Point(265, 146)
        Me.cb00.Name = "cb00"
        Me.cb00.Size = New Size(90, 23)
        Me.cb01.Location = New Point(360, 146)
        Me.cb01.Name = "cb01"
        Me.cb01.Size = New Size(115, 23)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New Point(10, 181)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Gol, TMT CPNS / PNS"
        Me.cb07.Location = New Point(150, 178)
        Me.cb07.Name = "cb07"
        Me.cb07.Size = New Size(90, 23)
        Me.DtPik2.Location = New Point(245, 178)
        Me.DtPik2.Name = "DtPik2"
        Me.DtPik2.Size = New Size(110, 23)
        Me.DtPik3.Location = New Point(365, 178)
        Me.DtPik3.Name = "DtPik3"
        Me.DtPik3.Size = New Size(110, 23)
        Me.Label10.AutoSize = True
        Me.Label10.Location = New Point(10, 213)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Prajabatan"
        Me.txt6.Location = New Point(150, 210)
        Me.txt6.Name = "txt6"
        Me.txt6.Size = New Size(210, 23)
        Me.DtPik5.Location = New Point(365, 210)
        Me.DtPik5.Name = "DtPik5"
        Me.DtPik5.Size = New Size(110, 23)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New Point(10, 245)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Pendidikan"
        Me.cb03.Location = New Point(150, 242)
        Me.cb03.Name = "cb03"
        Me.cb03.Size = New Size(70, 23)
        Me.cb04.Location = New Point(225, 242)
        Me.cb04.Name = "cb04"
        Me.cb04.Size = New Size(160, 23)
        Me.txt7.Location = New Point(390, 242)
        Me.txt7.Name = "txt7"
        Me.txt7.Size = New Size(280, 23)
        Me.Label39.AutoSize = True
        Me.Label39.Location = New Point(10, 277)
        Me.Label39.Name = "Label39"
        Me.Label39.Text = "Unit Kerja"
        Me.txt8.Location = New Point(150, 274)
        Me.txt8.Name = "txt8"
        Me.txt8.Size = New Size(520, 23)
        Me.Label41.AutoSize = True
        Me.Label41.Location = New Point(10, 309)
        Me.Label41.Name = "Label41"
        Me.Label41.Text = "Sub Unit Kerja"
        Me.tUnor2.Location = New Point(150, 306)
        Me.tUnor2.Name = "tUnor2"
        Me.tUnor2.ReadOnly = True
        Me.tUnor2.Size = New Size(255, 23)
        Me.tUnor3.Location = New Point(410, 306)
        Me.tUnor3.Name = "tUnor3"
        Me.tUnor3.ReadOnly = True
        Me.tUnor3.Size = New Size(260, 23)
        Me.Label43.AutoSize = True
        Me.Label43.Location = New Point(10, 341)
        Me.Label43.Name = "Label43"
        Me.Label43.Text = "Jenis Jabatan / Eselon"
        Me.cb05.Location = New Point(150, 338)
        Me.cb05.Name = "cb05"
        Me.cb05.Size = New Size(200, 23)
        Me.cb06.Location = New Point(355, 338)
        Me.cb06.Name = "cb06"
        Me.cb06.Size = New Size(120, 23)
        Me.Label20.AutoSize = True
        Me.Label20.Location = New Point(10, 373)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "Nama Jabatan"
        Me.txt9.Location = New Point(150, 370)
        Me.txt9.Name = "txt9"
        Me.txt9.Size = New Size(520, 23)
        'TextBox26 is read or written by no code in the form
        Me.TextBox26.Location = New Point(150, 370)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Visible = False
        Me.Label19.AutoSize = True
        Me.Label19.Location = New Point(10, 405)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "Pangkat / Gol / TMT"
        Me.txt10.Location = New Point(150, 402)
        Me.txt10.Name = "txt10"
        Me.txt10.Size = New Size(200, 23)
        Me.cb08.Location = New Point(355, 402)
        Me.cb08.Name = "cb08"
        Me.cb08.Size = New Size(70, 23)
        Me.DtPik4.Location = New Point(430, 402)
        Me.DtPik4.Name = "DtPik4"
        Me.DtPik4.Size = New Size(110, 23)
        Me.Label13.AutoSize = True
        Me.Label13.Location = New Point(10, 437)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "No SPMT / TMT"
        Me.txt11.Location = New Point(150, 434)
        Me.txt11.Name = "txt11"
        Me.txt11.Size = New Size(210, 23)
        Me.DtPik6.Location = New Point(365, 434)
        Me.DtPik6.Name = "DtPik6"
        Me.DtPik6.Size = New Size(110, 23)
        '
        'pR1: position history (40 high closed, 420 open)
        '
        Me.pR1.Controls.Add(Me.Panel2)
        Me.pR1.Controls.Add(Me.Panel3)
        Me.pR1.Controls.Add(Me.Panel38)
        Me.pR1.Dock = DockStyle.Top
        Me.pR1.Name = "pR1"
        Me.pR1.Size = New Size(683, 40)
        Me.Panel38.BackColor = Color.FromArgb(56, 68, 79)
        Me.Panel38.Controls.Add(Me.Label24)
        Me.Panel38.Controls.Add(Me.lblJabatan)
        Me.Panel38.Dock = DockStyle.Top
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New Size(683, 40)
        Me.Label24.AutoSize = True
        Me.Label24.Font = New Font("Segoe UI", 9.0!, FontStyle.Bold)
        Me.Label24.ForeColor = Color.White
        Me.Label24.Location = New Point(10, 11)
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "Riwayat Jabatan"
        Me.lblJabatan.AutoSize = True
        Me.lblJabatan.ForeColor = Color.White
        Me.lblJabatan.Location = New Point(180, 11)
        Me.lblJabatan.Name = "lblJabatan"
        Me.Panel3.Controls.AddRange(New Control() {Me.Label58, Me.tJab0, Me.Panel32, Me.Label57, Me.tJab1, Me.Panel33, Me.Label54, Me.tJab2, Me.Panel34, Me.Label55, Me.tJab3, Me.Panel35, Me.Label56, Me.tJab4, Me.Panel36, Me.Label53, Me.tJab5, Me.Panel37})
        Me.Panel3.Dock = DockStyle.Top
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Size(683, 130)
        Me.Label58.AutoSize = True
        Me.Label58.Location = New Point(10, 12)
        Me.Label58.Name = "Label58"
        Me.Label58.Text = "Jenis Jabatan"
        Me.tJab0.BorderStyle = BorderStyle.None
        Me.tJab0.Location = New Point(130, 12)
        Me.tJab0.Name = "tJab0"
        Me.tJab0.Size = New Size(200, 16)
        Me.Panel32.BackColor = Color.Gray
        Me.Panel32.Location = New Point(130, 30)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New Size(200, 1)
        Me.Label57.AutoSize = True
        Me.Label57.Location = New Point(345, 12)
        Me.Label57.Name = "Label57"
        Me.Label57.Text = "Nama Jabatan"
        Me.tJab1.BorderStyle = BorderStyle.None
        Me.tJab1.Location = New Point(465, 12)
        Me.tJab1.Name = "tJab1"
        Me.tJab1.Size = New Size(205, 16)
        Me.Panel33.BackColor = Color.Gray
        Me.Panel33.Location = New Point(465, 30)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New Size(205, 1)
        Me.Label54.AutoSize = True
        Me.Label54.Location = New Point(10, 52)
        Me.Label54.Name = "Label54"
        Me.Label54.Text = "Unit Kerja"
        Me.tJab2.BorderStyle = BorderStyle.None
        Me.tJab2.Location = New Point(130, 52)
        Me.tJab2.Name = "tJab2"
        Me.tJab2.Size = New Size(200, 16)
        Me.Panel34.BackColor = Color.Gray
        Me.Panel34.Location = New Point(130, 70)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New Size(200, 1)
        Me.Label55.AutoSize = True
        Me.Label55.Location = New Point(345, 52)
        Me.Label55.Name = "Label55"
        Me.Label55.Text = "No SK"
        Me.tJab3.BorderStyle = BorderStyle.None
        Me.tJab3.Location = New Point(465, 52)
        Me.tJab3.Name = "tJab3"
        Me.tJab3.Size = New Size(205, 16)
        Me.Panel35.BackColor = Color.Gray
        Me.Panel35.Location = New Point(465, 70)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New Size(205, 1)
        Me.Label56.AutoSize = True
        Me.Label56.Location = New Point(10, 92)
        Me.Label56.Name = "Label56"
        Me.Label56.Text = "TMT Jabatan"
        Me.tJab4.BorderStyle = BorderStyle.None
        Me.tJab4.Location = New Point(130, 92)
        Me.tJab4.Name = "tJab4"
        Me.tJab4.Size = New Size(200, 16)
        Me.Panel36.BackColor = Color.Gray
        Me.Panel36.Location = New Point(130, 110)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New Size(200, 1)
        Me.Label53.AutoSize = True
        Me.Label53.Location = New Point(345, 92)
        Me.Label53.Name = "Label53"
        Me.Label53.Text = "Tgl SK"
        Me.tJab5.BorderStyle = BorderStyle.None
        Me.tJab5.Location = New Point(465, 92)
        Me.tJab5.Name = "tJab5"
        Me.tJab5.Size = New Size(205, 16)
        Me.Panel37.BackColor = Color.Gray
        Me.Panel37.Location = New Point(465, 110)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New Size(205, 1)
        Me.Panel2.Controls.Add(Me.grdJab)
        Me.Panel2.Dock = DockStyle.Fill
        Me.Panel2.Name = "Panel2"
        Me.grdJab.AllowUserToAddRows = False
        Me.grdJab.AllowUserToDeleteRows = False
        Me.grdJab.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdJab.Dock = DockStyle.Fill
        Me.grdJab.Name = "grdJab"
        Me.grdJab.ReadOnly = True
        '
        'pR2: rank history (40 high closed, 420 open)
        '
        Me.pR2.Controls.Add(Me.Panel5)
        Me.pR2.Controls.Add(Me.Panel4)
        Me.pR2.Controls.Add(Me.Panel48)
        Me.pR2.Dock = DockStyle.Top
        Me.pR2.Name = "pR2"
        Me.pR2.Size = New Size(683, 40)
        Me.Panel48.BackColor = Color.FromArgb(56, 68, 79)
        Me.Panel48.Controls.Add(Me.Label33)
        Me.Panel48.Controls.Add(Me.lblPangkat)
        Me.Panel48.Dock = DockStyle.Top
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New Size(683, 40)
        Me.Label33.AutoSize = True
        Me.Label33.Font = New Font("Segoe UI", 9.0!, FontStyle.Bold)
        Me.Label33.ForeColor = Color.White
        Me.Label33.Location = New Point(10, 11)
        Me.Label33.Name = "Label33"
        Me.Label33.Text = "Riwayat Pangkat"
        Me.lblPangkat.AutoSize = True
        Me.lblPangkat.ForeColor = Color.White
        Me.lblPangkat.Location = New Point(180, 11)
        Me.lblPangkat.Name = "lblPangkat"
        Me.Panel4.Controls.AddRange(New Control() {Me.Label59, Me.tGol0, Me.Panel39, Me.tGol1, Me.Panel40, Me.Label62, Me.tGol5, Me.Panel44, Me.Label60, Me.tGol2, Me.Panel41, Me.tGol4, Me.Panel43, Me.Label63, Me.tGol6, Me.Panel45, Me.tGol7, Me.Panel46, Me.Label61, Me.tGol3, Me.Panel42, Me.Label64, Me.tGol8, Me.Panel47, Me.tGol9, Me.Panel49})
        Me.Panel4.Dock = DockStyle.Top
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New Size(683, 130)
        Me.Label59.AutoSize = True
        Me.Label59.Location = New Point(10, 12)
        Me.Label59.Name = "Label59"
        Me.Label59.Text = "Pangkat / Gol"
        Me.tGol0.BorderStyle = BorderStyle.None
        Me.tGol0.Location = New Point(130, 12)
        Me.tGol0.Name = "tGol0"
        Me.tGol0.Size = New Size(130, 16)
        Me.Panel39.BackColor = Color.Gray
        Me.Panel39.Location = New Point(130, 30)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New Size(130, 1)
        Me.tGol1.BorderStyle = BorderStyle.None
        Me.tGol1.Location = New Point(265, 12)
        Me.tGol1.Name = "tGol1"
        Me.tGol1.Size = New Size(65, 16)
        Me.Panel40.BackColor = Color.Gray
        Me.Panel40.Location = New Point(265, 30)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New Size(65, 1)
        Me.Label62.AutoSize = True
        Me.Label62.Location = New Point(345, 12)
        Me.Label62.Name = "Label62"
        Me.Label62.Text = "Jenis KP"
        Me.tGol5.BorderStyle = BorderStyle.None
        Me.tGol5.Location = New Point(465, 12)
        Me.tGol5.Name = "tGol5"
        Me.tGol5.Size = New Size(205, 16)
        Me.Panel44.BackColor = Color.Gray
        Me.Panel44.Location = New Point(465, 30)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New Size(205, 1)
        Me.Label60.AutoSize = True
        Me.Label60.Location = New Point(10, 52)
        Me.Label60.Name = "Label60"
        Me.Label60.Text = "No SK / Tgl SK"
        Me.tGol2.BorderStyle = BorderStyle.None
        Me.tGol2.Location = New Point(130, 52)
        Me.tGol2.Name = "tGol2"
        Me.tGol2.Size = New Size(130, 16)
        Me.Panel41.BackColor = Color.Gray
        Me.Panel41.Location = New Point(130, 70)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New Size(130, 1)
        Me.tGol4.BorderStyle = BorderStyle.None
        Me.tGol4.Location = New Point(265, 52)
        Me.tGol4.Name = "tGol4"
        Me.tGol4.Size = New Size(65, 16)
        Me.Panel43.BackColor = Color.Gray
        Me.Panel43.Location = New Point(265, 70)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New Size(65, 1)
        Me.Label63.AutoSize = True
        Me.Label63.Location = New Point(345, 52)
        Me.Label63.Name = "Label63"
        Me.Label63.Text = "Masa Kerja th / bl"
        Me.tGol6.BorderStyle = BorderStyle.None
        Me.tGol6.Location = New Point(465, 52)
        Me.tGol6.Name = "tGol6"
        Me.tGol6.Size = New Size(100, 16)
        Me.Panel45.BackColor = Color.Gray
        Me.Panel45.Location = New Point(465, 70)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New Size(100, 1)
        Me.tGol7.BorderStyle = BorderStyle.None
        Me.tGol7.Location = New Point(570, 52)
        Me.tGol7.Name = "tGol7"
        Me.tGol7.Size = New Size(100, 16)
        Me.Panel46.BackColor = Color.Gray
        Me.Panel46.Location = New Point(570, 70)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New Size(100, 1)
        Me.Label61.AutoSize = True
        Me.Label61.Location = New Point(10, 92)
        Me.Label61.Name = "Label61"
        Me.Label61.Text = "TMT Golongan"
        Me.tGol3.BorderStyle = BorderStyle.None
        Me.tGol3.Location = New Point(130, 92)
        Me.tGol3.Name = "tGol3"
        Me.tGol3.Size = New Size(200, 16)
        Me.Panel42.BackColor = Color.Gray
        Me.Panel42.Location = New Point(130, 110)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New Size(200, 1)
        Me.Label64.AutoSize = True
        Me.Label64.Location = New Point(345, 92)
        Me.Label64.Name = "Label64"
        Me.Label64.Text = "Kredit / Pejabat"
        Me.tGol8.BorderStyle = BorderStyle.None
        Me.tGol8.Location = New Point(465, 92)
        Me.tGol8.Name = "tGol8"
        Me.tGol8.Size = New Size(60, 16)
        Me.Panel47.BackColor = Color.Gray
        Me.Panel47.Location = New Point(465, 110)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New Size(60, 1)
        Me.tGol9.BorderStyle = BorderStyle.None
        Me.tGol9.Location = New Point(530, 92)
        Me.tGol9.Name = "tGol9"
        Me.tGol9.Size = New Size(140, 16)
        Me.Panel49.BackColor = Color.Gray
        Me.Panel49.Location = New Point(530, 110)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New Size(140, 1)
        Me.Panel5.Controls.Add(Me.grdGol)
        Me.Panel5.Dock = DockStyle.Fill
        Me.Panel5.Name = "Panel5"
        Me.grdGol.AllowUserToAddRows = False
        Me.grdGol.AllowUserToDeleteRows = False
        Me.grdGol.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdGol.Dock = DockStyle.Fill
        Me.grdGol.Name = "grdGol"
        Me.grdGol.ReadOnly = True
        '
        'pR3: education history (40 high closed, 420 open)
        '
        Me.pR3.Controls.Add(Me.Panel6)
        Me.pR3.Controls.Add(Me.Panel7)
        Me.pR3.Controls.Add(Me.Panel67)
        Me.pR3.Dock = DockStyle.Top
        Me.pR3.Name = "pR3"
        Me.pR3.Size = New Size(683, 40)
        Me.Panel67.BackColor = Color.FromArgb(56, 68, 79)
        Me.Panel67.Controls.Add(Me.Label34)
        Me.Panel67.Dock = DockStyle.Top
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New Size(683, 40)
        Me.Label34.AutoSize = True
        Me.Label34.Font = New Font("Segoe UI", 9.0!, FontStyle.Bold)
        Me.Label34.ForeColor = Color.White
        Me.Label34.Location = New Point(10, 11)
        Me.Label34.Name = "Label34"
        Me.Label34.Text = "Riwayat Pendidikan"
        Me.Panel7.Controls.AddRange(New Control() {Me.Label72, Me.txtDik0, Me.Panel50, Me.Label67, Me.txtDik4, Me.Panel54, Me.Label71, Me.txtDik1, Me.Panel51, Me.Label69, Me.txtDik5, Me.Panel55, Me.Label70, Me.txtDik2, Me.Panel52, Me.Label66, Me.txtDik6, Me.Panel56, Me.Label68, Me.txtDik3, Me.Panel53, Me.Label65, Me.txtDik7, Me.Panel57, Me.txtDik8, Me.Panel58})
        Me.Panel7.Dock = DockStyle.Top
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New Size(683, 170)
        Me.Label72.AutoSize = True
        Me.Label72.Location = New Point(10, 12)
        Me.Label72.Name = "Label72"
        Me.Label72.Text = "Pendidikan"
        Me.txtDik0.BorderStyle = BorderStyle.None
        Me.txtDik0.Location = New Point(130, 12)
        Me.txtDik0.Name = "txtDik0"
        Me.txtDik0.Size = New Size(200, 16)
        Me.Panel50.BackColor = Color.Gray
        Me.Panel50.Location = New Point(130, 30)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New Size(200, 1)
        Me.Label67.AutoSize = True
        Me.Label67.Location = New Point(345, 12)
        Me.Label67.Name = "Label67"
        Me.Label67.Text = "No STTB"
        Me.txtDik4.BorderStyle = BorderStyle.None
        Me.txtDik4.Location = New Point(465, 12)
        Me.txtDik4.Name = "txtDik4"
        Me.txtDik4.Size = New Size(205, 16)
        Me.Panel54.BackColor = Color.Gray
        Me.Panel54.Location = New Point(465, 30)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New Size(205, 1)
        Me.Label71.AutoSize = True
        Me.Label71.Location = New Point(10, 52)
        Me.Label71.Name = "Label71"
        Me.Label71.Text = "Tingkat"
        Me.txtDik1.BorderStyle = BorderStyle.None
        Me.txtDik1.Location = New Point(130, 52)
        Me.txtDik1.Name = "txtDik1"
        Me.txtDik1.Size = New Size(200, 16)
        Me.Panel51.BackColor = Color.Gray
        Me.Panel51.Location = New Point(130, 70)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New Size(200, 1)
        Me.Label69.AutoSize = True
        Me.Label69.Location = New Point(345, 52)
        Me.Label69.Name = "Label69"
        Me.Label69.Text = "Tgl STTB"
        Me.txtDik5.BorderStyle = BorderStyle.None
        Me.txtDik5.Location = New Point(465, 52)
        Me.txtDik5.Name = "txtDik5"
        Me.txtDik5.Size = New Size(205, 16)
        Me.Panel55.BackColor = Color.Gray
        Me.Panel55.Location = New Point(465, 70)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New Size(205, 1)
        Me.Label70.AutoSize = True
        Me.Label70.Location = New Point(10, 92)
        Me.Label70.Name = "Label70"
        Me.Label70.Text = "Nama Sekolah"
        Me.txtDik2.BorderStyle = BorderStyle.None
        Me.txtDik2.Location = New Point(130, 92)
        Me.txtDik2.Name = "txtDik2"
        Me.txtDik2.Size = New Size(200, 16)
        Me.Panel52.BackColor = Color.Gray
        Me.Panel52.Location = New Point(130, 110)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New Size(200, 1)
        Me.Label66.AutoSize = True
        Me.Label66.Location = New Point(345, 92)
        Me.Label66.Name = "Label66"
        Me.Label66.Text = "Kepala Sekolah"
        Me.txtDik6.BorderStyle = BorderStyle.None
        Me.txtDik6.Location = New Point(465, 92)
        Me.txtDik6.Name = "txtDik6"
        Me.txtDik6.Size = New Size(205, 16)
        Me.Panel56.BackColor = Color.Gray
        Me.Panel56.Location = New Point(465, 110)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New Size(205, 1)
        Me.Label68.AutoSize = True
        Me.Label68.Location = New Point(10, 132)
        Me.Label68.Name = "Label68"
        Me.Label68.Text = "Kota"
        Me.txtDik3.BorderStyle = BorderStyle.None
        Me.txtDik3.Location = New Point(130, 132)
        Me.txtDik3.Name = "txtDik3"
        Me.txtDik3.Size = New Size(200, 16)
        Me.Panel53.BackColor = Color.Gray
        Me.Panel53.Location = New Point(130, 150)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New Size(200, 1)
        Me.Label65.AutoSize = True
        Me.Label65.Location = New Point(345, 132)
        Me.Label65.Name = "Label65"
        Me.Label65.Text = "Gelar Dpn / Blk"
        Me.txtDik7.BorderStyle = BorderStyle.None
        Me.txtDik7.Location = New Point(465, 132)
        Me.txtDik7.Name = "txtDik7"
        Me.txtDik7.Size = New Size(100, 16)
        Me.Panel57.BackColor = Color.Gray
        Me.Panel57.Location = New Point(465, 150)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New Size(100, 1)
        Me.txtDik8.BorderStyle = BorderStyle.None
        Me.txtDik8.Location = New Point(570, 132)
        Me.txtDik8.Name = "txtDik8"
        Me.txtDik8.Size = New Size(100, 16)
        Me.Panel58.BackColor = Color.Gray
        Me.Panel58.Location = New Point(570, 150)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New Size(100, 1)
        Me.Panel6.Controls.Add(Me.grdDik)
        Me.Panel6.Dock = DockStyle.Fill
        Me.Panel6.Name = "Panel6"
        Me.grdDik.AllowUserToAddRows = False
        Me.grdDik.AllowUserToDeleteRows = False
        Me.grdDik.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdDik.Dock = DockStyle.Fill
        Me.grdDik.Name = "grdDik"
        Me.grdDik.ReadOnly = True
        '
        'pR4: technical training history (40 high closed, 420 open)
        '
        Me.pR4.Controls.Add(Me.Panel9)
        Me.pR4.Controls.Add(Me.Panel8)
        Me.pR4.Controls.Add(Me.Panel1)
        Me.pR4.Dock = DockStyle.Top
        Me.pR4.Name = "pR4"
        Me.pR4.Size = New Size(683, 40)
        Me.Panel1.BackColor = Color.FromArgb(56, 68, 79)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.lblLat)
        Me.Panel1.Dock = DockStyle.Top
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Size(683, 40)
        Me.Label37.AutoSize = True
        Me.Label37.Font = New Font("Segoe UI", 9.0!, FontStyle.Bold)
        Me.Label37.ForeColor = Color.White
        Me.Label37.Location = New Point(10, 11)
        Me.Label37.Name = "Label37"
        Me.Label37.Text = "Riwayat Diklat"
        Me.lblLat.AutoSize = True
        Me.lblLat.ForeColor = Color.White
        Me.lblLat.Location = New Point(180, 11)
        Me.lblLat.Name = "lblLat"
        Me.Panel8.Controls.AddRange(New Control() {Me.Label80, Me.tDik0, Me.Panel59, Me.Label76, Me.tDik4, Me.Panel63, Me.Label79, Me.tDik1, Me.Panel60, Me.Label75, Me.tDik5, Me.Panel64, Me.Label78, Me.tDik2, Me.Panel61, Me.Label74, Me.tDik6, Me.Panel65, Me.Label77, Me.tDik3, Me.Panel62, Me.Label73, Me.tDik7, Me.Panel66})
        Me.Panel8.Dock = DockStyle.Top
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New Size(683, 170)
        Me.Label80.AutoSize = True
        Me.Label80.Location = New Point(10, 12)
        Me.Label80.Name = "Label80"
        Me.Label80.Text = "Nama Diklat"
        Me.tDik0.BorderStyle = BorderStyle.None
        Me.tDik0.Location = New Point(130, 12)
        Me.tDik0.Name = "tDik0"
        Me.tDik0.Size = New Size(200, 16)
        Me.Panel59.BackColor = Color.Gray
        Me.Panel59.Location = New Point(130, 30)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New Size(200, 1)
        Me.Label76.AutoSize = True
        Me.Label76.Location = New Point(345, 12)
        Me.Label76.Name = "Label76"
        Me.Label76.Text = "Selesai"
        Me.tDik4.BorderStyle = BorderStyle.None
        Me.tDik4.Location = New Point(465, 12)
        Me.tDik4.Name = "tDik4"
        Me.tDik4.Size = New Size(205, 16)
        Me.Panel63.BackColor = Color.Gray
        Me.Panel63.Location = New Point(465, 30)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New Size(205, 1)
        Me.Label79.AutoSize = True
        Me.Label79.Location = New Point(10, 52)
        Me.Label79.Name = "Label79"
        Me.Label79.Text = "Lokasi"
        Me.tDik1.BorderStyle = BorderStyle.None
        Me.tDik1.Location = New Point(130, 52)
        Me.tDik1.Name = "tDik1"
        Me.tDik1.Size = New Size(200, 16)
        Me.Panel60.BackColor = Color.Gray
        Me.Panel60.Location = New Point(130, 70)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New Size(200, 1)
        Me.Label75.AutoSize = True
        Me.Label75.Location = New Point(345, 52)
        Me.Label75.Name = "Label75"
        Me.Label75.Text = "Jumlah Jam"
        Me.tDik5.BorderStyle = BorderStyle.None
        Me.tDik5.Location = New Point(465, 52)
        Me.tDik5.Name = "tDik5"
        Me.tDik5.Size = New Size(205, 16)
        Me.Panel64.BackColor = Color.Gray
        Me.Panel64.Location = New Point(465, 70)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New Size(205, 1)
        Me.Label78.AutoSize = True
        Me.Label78.Location = New Point(10, 92)
        Me.Label78.Name = "Label78"
        Me.Label78.Text = "Instansi"
        Me.tDik2.BorderStyle = BorderStyle.None
        Me.tDik2.Location = New Point(130, 92)
        Me.tDik2.Name = "tDik2"
        Me.tDik2.Size = New Size(200, 16)
        Me.Panel61.BackColor = Color.Gray
        Me.Panel61.Location = New Point(130, 110)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New Size(200, 1)
        Me.Label74.AutoSize = True
        Me.Label74.Location = New Point(345, 92)
        Me.Label74.Name = "Label74"
        Me.Label74.Text = "No STTPL"
        Me.tDik6.BorderStyle = BorderStyle.None
        Me.tDik6.Location = New Point(465, 92)
        Me.tDik6.Name = "tDik6"
        Me.tDik6.Size = New Size(205, 16)
        Me.Panel65.BackColor = Color.Gray
        Me.Panel65.Location = New Point(465, 110)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New Size(205, 1)
        Me.Label77.AutoSize = True
        Me.Label77.Location = New Point(10, 132)
        Me.Label77.Name = "Label77"
        Me.Label77.Text = "Mulai"
        Me.tDik3.BorderStyle = BorderStyle.None
        Me.tDik3.Location = New Point(130, 132)
        Me.tDik3.Name = "tDik3"
        Me.tDik3.Size = New Size(200, 16)
        Me.Panel62.BackColor = Color.Gray
        Me.Panel62.Location = New Point(130, 150)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New Size(200, 1)
        Me.Label73.AutoSize = True
        Me.Label73.Location = New Point(345, 132)
        Me.Label73.Name = "Label73"
        Me.Label73.Text = "Tgl STTPL"
        Me.tDik7.BorderStyle = BorderStyle.None
        Me.tDik7.Location = New Point(465, 132)
        Me.tDik7.Name = "tDik7"
        Me.tDik7.Size = New Size(205, 16)
        Me.Panel66.BackColor = Color.Gray
        Me.Panel66.Location = New Point(465, 150)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New Size(205, 1)
        Me.Panel9.Controls.Add(Me.grdLat)
        Me.Panel9.Dock = DockStyle.Fill
        Me.Panel9.Name = "Panel9"
        Me.grdLat.AllowUserToAddRows = False
        Me.grdLat.AllowUserToDeleteRows = False
        Me.grdLat.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdLat.Dock = DockStyle.Fill
        Me.grdLat.Name = "grdLat"
        Me.grdLat.ReadOnly = True
        '
        'pP1b: the other personal data, opened for editing by BtnUbah
        '
        Me.pP1b.Controls.AddRange(New Control() {Me.Label18, Me.cb09, Me.Label17, Me.txt12, Me.Label5, Me.cb10, Me.Label36, Me.txt13, Me.Label52, Me.txt14, Me.Label35, Me.txtIdKel, Me.txt15, Me.btnCariDs, Me.Label32, Me.txt16, Me.txt17, Me.Label31, Me.txt18, Me.Label30, Me.txt19, Me.Label29, Me.txt25, Me.Label28, Me.txt20, Me.Label27, Me.txt21, Me.Label26, Me.txt22, Me.Label25, Me.txt23, Me.DtPik8, Me.Label49, Me.txt24, Me.Label23, Me.txt29, Me.Label22, Me.txt27, Me.Label7, Me.txtIdGuru, Me.txt26, Me.btnCariGr, Me.Label21, Me.txt28, Me.DtPik7})
        Me.pP1b.Dock = DockStyle.Top
        Me.pP1b.Name = "pP1b"
        Me.pP1b.Size = New Size(683, 340)
        Me.Label18.AutoSize = True
        Me.Label18.Location = New Point(10, 13)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "Status Kawin"
        Me.cb09.Location = New Point(125, 10)
        Me.cb09.Name = "cb09"
        Me.cb09.Size = New Size(205, 23)
        Me.cb09.Items.AddRange(New Object() {"Tidak Kawin", "Kawin", "Janda/Duda"})
        Me.Label17.AutoSize = True
        Me.Label17.Location = New Point(10, 45)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "Jumlah Anak"
        Me.txt12.Location = New Point(125, 42)
        Me.txt12.Name = "txt12"
        Me.txt12.Size = New Size(60, 23)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New Point(10, 77)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Agama"
        Me.cb10.Location = New Point(125, 74)
        Me.cb10.Name = "cb10"
        Me.cb10.Size = New Size(205, 23)
        Me.cb10.Items.AddRange(New Object() {"Islam", "Kristen", "Katolik", "Hindu", "Buddha", "Konghucu"})
        Me.Label36.AutoSize = True
        Me.Label36.Location = New Point(10, 109)
        Me.Label36.Name = "Label36"
        Me.Label36.Text = "Golongan Darah"
        Me.txt13.Location = New Point(125, 106)
        Me.txt13.Name = "txt13"
        Me.txt13.Size = New Size(60, 23)
        Me.Label52.AutoSize = True
        Me.Label52.Location = New Point(10, 141)
        Me.Label52.Name = "Label52"
        Me.Label52.Text = "Alamat"
        Me.txt14.Location = New Point(125, 138)
        Me.txt14.Name = "txt14"
        Me.txt14.Size = New Size(205, 23)
        Me.Label35.AutoSize = True
        Me.Label35.Location = New Point(10, 173)
        Me.Label35.Name = "Label35"
        Me.Label35.Text = "Desa / Kelurahan"
        Me.txtIdKel.Location = New Point(125, 170)
        Me.txtIdKel.Name = "txtIdKel"
        Me.txtIdKel.ReadOnly = True
        Me.txtIdKel.Size = New Size(50, 23)
        Me.txt15.Location = New Point(180, 170)
        Me.txt15.Name = "txt15"
        Me.txt15.Size = New Size(100, 23)
        Me.btnCariDs.Location = New Point(285, 169)
        Me.btnCariDs.Name = "btnCariDs"
        Me.btnCariDs.Size = New Size(45, 24)
        Me.btnCariDs.Text = "Cari"
        Me.Label32.AutoSize = True
        Me.Label32.Location = New Point(10, 205)
        Me.Label32.Name = "Label32"
        Me.Label32.Text = "Kec. / Kab."
        Me.txt16.Location = New Point(125, 202)
        Me.txt16.Name = "txt16"
        Me.txt16.Size = New Size(100, 23)
        Me.txt17.Location = New Point(230, 202)
        Me.txt17.Name = "txt17"
        Me.txt17.Size = New Size(100, 23)
        Me.Label31.AutoSize = True
        Me.Label31.Location = New Point(10, 237)
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "Kode Pos"
        Me.txt18.Location = New Point(125, 234)
        Me.txt18.Name = "txt18"
        Me.txt18.Size = New Size(80, 23)
        Me.Label30.AutoSize = True
        Me.Label30.Location = New Point(10, 269)
        Me.Label30.Name = "Label30"
        Me.Label30.Text = "Telepon"
        Me.txt19.Location = New Point(125, 266)
        Me.txt19.Name = "txt19"
        Me.txt19.Size = New Size(205, 23)
        Me.Label29.AutoSize = True
        Me.Label29.Location = New Point(10, 301)
        Me.Label29.Name = "Label29"
        Me.Label29.Text = "No KTP"
        Me.txt25.Location = New Point(125, 298)
        Me.txt25.Name = "txt25"
        Me.txt25.Size = New Size(205, 23)
        Me.Label28.AutoSize = True
        Me.Label28.Location = New Point(345, 13)
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "No KPE"
        Me.txt20.Location = New Point(470, 10)
        Me.txt20.Name = "txt20"
        Me.txt20.Size = New Size(200, 23)
        Me.Label27.AutoSize = True
        Me.Label27.Location = New Point(345, 45)
        Me.Label27.Name = "Label27"
        Me.Label27.Text = "No Askes"
        Me.txt21.Location = New Point(470, 42)
        Me.txt21.Name = "txt21"
        Me.txt21.Size = New Size(200, 23)
        Me.Label26.AutoSize = True
        Me.Label26.Location = New Point(345, 77)
        Me.Label26.Name = "Label26"
        Me.Label26.Text = "No Karpeg"
        Me.txt22.Location = New Point(470, 74)
        Me.txt22.Name = "txt22"
        Me.txt22.Size = New Size(200, 23)
        Me.Label25.AutoSize = True
        Me.Label25.Location = New Point(345, 109)
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "NPWP / Tgl"
        Me.txt23.Location = New Point(470, 106)
        Me.txt23.Name = "txt23"
        Me.txt23.Size = New Size(95, 23)
        Me.DtPik8.Location = New Point(570, 106)
        Me.DtPik8.Name = "DtPik8"
        Me.DtPik8.Size = New Size(100, 23)
        Me.Label49.AutoSize = True
        Me.Label49.Location = New Point(345, 141)
        Me.Label49.Name = "Label49"
        Me.Label49.Text = "No Taspen"
        Me.txt24.Location = New Point(470, 138)
        Me.txt24.Name = "txt24"
        Me.txt24.Size = New Size(200, 23)
        Me.Label23.AutoSize = True
        Me.Label23.Location = New Point(345, 173)
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "NUPTK"
        Me.txt29.Location = New Point(470, 170)
        Me.txt29.Name = "txt29"
        Me.txt29.Size = New Size(200, 23)
        Me.Label22.AutoSize = True
        Me.Label22.Location = New Point(345, 205)
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "NRG"
        Me.txt27.Location = New Point(470, 202)
        Me.txt27.Name = "txt27"
        Me.txt27.Size = New Size(200, 23)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New Point(345, 237)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Tugas Guru"
        Me.txtIdGuru.Location = New Point(470, 234)
        Me.txtIdGuru.Name = "txtIdGuru"
        Me.txtIdGuru.ReadOnly = True
        Me.txtIdGuru.Size = New Size(40, 23)
        Me.txt26.Location = New Point(515, 234)
        Me.txt26.Name = "txt26"
        Me.txt26.Size = New Size(105, 23)
        Me.btnCariGr.Location = New Point(625, 233)
        Me.btnCariGr.Name = "btnCariGr"
        Me.btnCariGr.Size = New Size(45, 24)
        Me.btnCariGr.Text = "Cari"
        Me.Label21.AutoSize = True
        Me.Label21.Location = New Point(345, 269)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "Tgs Tamb. / TMT"
        Me.txt28.Location = New Point(470, 266)
        Me.txt28.Name = "txt28"
        Me.txt28.Size = New Size(95, 23)
        Me.DtPik7.Location = New Point(570, 266)
        Me.DtPik7.Name = "DtPik7"
        Me.DtPik7.Size = New Size(100, 23)
        '
        'pKontrol: edit buttons for pP1b, and the statement of no disciplinary penalty
        '
        Me.pKontrol.Controls.AddRange(New Control() {Me.BtnUbah, Me.BtnSimpan, Me.BtnBatal, Me.Button1})
        Me.pKontrol.Dock = DockStyle.Top
        Me.pKontrol.Name = "pKontrol"
        Me.pKontrol.Size = New Size(683, 50)
        Me.BtnUbah.Location = New Point(125, 8)
        Me.BtnUbah.Name = "BtnUbah"
        Me.BtnUbah.Size = New Size(100, 32)
        Me.BtnUbah.Text = "Ubah"
        Me.BtnSimpan.Enabled = False
        Me.BtnSimpan.Location = New Point(235, 8)
        Me.BtnSimpan.Name = "BtnSimpan"
        Me.BtnSimpan.Size = New Size(100, 32)
        Me.BtnSimpan.Text = "Simpan"
        Me.BtnBatal.Enabled = False
        Me.BtnBatal.Location = New Point(345, 8)
        Me.BtnBatal.Name = "BtnBatal"
        Me.BtnBatal.Size = New Size(100, 32)
        Me.BtnBatal.Text = "Batal"
        Me.Button1.Location = New Point(470, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New Size(200, 32)
        Me.Button1.Text = "Cetak Pernyataan Hukdis"
        '
        'frm11_Personal
        '
        Me.ClientSize = New Size(1200, 700)
        Me.Controls.Add(Me.pLeft)
        Me.Controls.Add(Me.pRight)
        Me.Controls.Add(Me.pTop)
        Me.Font = New Font("Segoe UI", 9.0!)
        Me.Name = "frm11_Personal"
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "Data Personal"
        Me.WindowState = FormWindowState.Maximized
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicP1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicR1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicR2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicR3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicR4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicR5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicR6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdJab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdGol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDik, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdLat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
