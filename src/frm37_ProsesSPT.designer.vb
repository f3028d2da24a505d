Partial Class frm37_ProsesSPT
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm37_ProsesSPT))
        Me.pTop = New System.Windows.Forms.Panel()
        Me.cbTahun = New System.Windows.Forms.ComboBox()
        Me.txtJnsJab = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TabProses = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.grdJFT = New System.Windows.Forms.DataGridView()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnFtolak = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.tGbezz = New System.Windows.Forms.TextBox()
        Me.tGfor = New System.Windows.Forms.TextBox()
        Me.tG8 = New System.Windows.Forms.TextBox()
        Me.tG12 = New System.Windows.Forms.TextBox()
        Me.cmbStatF = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.BtnFexp = New System.Windows.Forms.Button()
        Me.txtCariNamaF = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnFsel = New System.Windows.Forms.Button()
        Me.lblForGur = New System.Windows.Forms.Label()
        Me.tG9 = New System.Windows.Forms.TextBox()
        Me.tG5 = New System.Windows.Forms.TextBox()
        Me.tG7 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.tG0 = New System.Windows.Forms.TextBox()
        Me.dtF = New System.Windows.Forms.DateTimePicker()
        Me.tG11 = New System.Windows.Forms.TextBox()
        Me.tG10 = New System.Windows.Forms.TextBox()
        Me.tG6 = New System.Windows.Forms.TextBox()
        Me.tG3 = New System.Windows.Forms.TextBox()
        Me.tG2 = New System.Windows.Forms.TextBox()
        Me.tG1 = New System.Windows.Forms.TextBox()
        Me.tG4 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.BtnFp = New System.Windows.Forms.Button()
        Me.BtnFc = New System.Windows.Forms.Button()
        Me.BtnFh = New System.Windows.Forms.Button()
        Me.BtnFb = New System.Windows.Forms.Button()
        Me.BtnFs = New System.Windows.Forms.Button()
        Me.btnFr2 = New System.Windows.Forms.Button()
        Me.btnFr = New System.Windows.Forms.Button()
        Me.BtnFu = New System.Windows.Forms.Button()
        Me.BtnFt = New System.Windows.Forms.Button()
        Me.BtnU = New System.Windows.Forms.Button()
        Me.BtnT = New System.Windows.Forms.Button()
        Me.BtnK = New System.Windows.Forms.Button()
        Me.BtnC = New System.Windows.Forms.Button()
        Me.BtnH = New System.Windows.Forms.Button()
        Me.BtnB = New System.Windows.Forms.Button()
        Me.BtnS = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.grdJFU = New System.Windows.Forms.DataGridView()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.btnUtolak = New System.Windows.Forms.Button()
        Me.txtKelas = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtExtU = New System.Windows.Forms.TextBox()
        Me.txtForU = New System.Windows.Forms.TextBox()
        Me.cmbStatP = New System.Windows.Forms.ComboBox()
        Me.txtCariNama = New System.Windows.Forms.TextBox()
        Me.btnUSel = New System.Windows.Forms.Button()
        Me.txtU5 = New System.Windows.Forms.TextBox()
        Me.t01 = New System.Windows.Forms.TextBox()
        Me.txtU9 = New System.Windows.Forms.TextBox()
        Me.txtU10 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblExt = New System.Windows.Forms.Label()
        Me.lblFor = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtU4 = New System.Windows.Forms.TextBox()
        Me.dtU = New System.Windows.Forms.DateTimePicker()
        Me.cbU = New System.Windows.Forms.ComboBox()
        Me.txtU8 = New System.Windows.Forms.TextBox()
        Me.txtU7 = New System.Windows.Forms.TextBox()
        Me.txtU6 = New System.Windows.Forms.TextBox()
        Me.txtU3 = New System.Windows.Forms.TextBox()
        Me.txtU2 = New System.Windows.Forms.TextBox()
        Me.txtU1 = New System.Windows.Forms.TextBox()
        Me.txtU0 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblBaris = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.BtnUExp = New System.Windows.Forms.Button()
        Me.BtnUp = New System.Windows.Forms.Button()
        Me.btnUc = New System.Windows.Forms.Button()
        Me.btnUh = New System.Windows.Forms.Button()
        Me.btnUb = New System.Windows.Forms.Button()
        Me.btnUs = New System.Windows.Forms.Button()
        Me.btnUr2 = New System.Windows.Forms.Button()
        Me.btnUr = New System.Windows.Forms.Button()
        Me.btnUu = New System.Windows.Forms.Button()
        Me.btnUt = New System.Windows.Forms.Button()
        Me.pTop.SuspendLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TabProses.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.grdJFT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.grdJFU, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.DarkSlateGray
        Me.pTop.Controls.Add(Me.cbTahun)
        Me.pTop.Controls.Add(Me.txtJnsJab)
        Me.pTop.Controls.Add(Me.Label25)
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Controls.Add(Me.Label42)
        resources.ApplyResources(Me.pTop, "pTop")
        Me.pTop.Name = "pTop"
        '
        'cbTahun
        '
        resources.ApplyResources(Me.cbTahun, "cbTahun")
        Me.cbTahun.FormattingEnabled = True
        Me.cbTahun.Name = "cbTahun"
        '
        'txtJnsJab
        '
        Me.txtJnsJab.BackColor = System.Drawing.SystemColors.ButtonHighlight
        resources.ApplyResources(Me.txtJnsJab, "txtJnsJab")
        Me.txtJnsJab.Name = "txtJnsJab"
        Me.txtJnsJab.ReadOnly = True
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label25.Name = "Label25"
        '
        'PicX
        '
        Me.PicX.Image = My.Resources.Resources.LeftArrowWhite
        resources.ApplyResources(Me.PicX, "PicX")
        Me.PicX.Name = "PicX"
        Me.PicX.TabStop = False
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.ForeColor = System.Drawing.Color.Chartreuse
        Me.Label42.Name = "Label42"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TabProses)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'TabProses
        '
        Me.TabProses.Controls.Add(Me.TabPage1)
        Me.TabProses.Controls.Add(Me.TabPage2)
        resources.ApplyResources(Me.TabProses, "TabProses")
        Me.TabProses.Name = "TabProses"
        Me.TabProses.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Controls.Add(Me.Panel4)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.grdJFT)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'grdJFT
        '
        Me.grdJFT.AllowUserToAddRows = False
        Me.grdJFT.AllowUserToDeleteRows = False
        Me.grdJFT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        resources.ApplyResources(Me.grdJFT, "grdJFT")
        Me.grdJFT.EnableHeadersVisualStyles = False
        Me.grdJFT.Name = "grdJFT"
        Me.grdJFT.ReadOnly = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Panel3)
        Me.Panel4.Controls.Add(Me.BtnU)
        Me.Panel4.Controls.Add(Me.BtnT)
        Me.Panel4.Controls.Add(Me.BtnK)
        Me.Panel4.Controls.Add(Me.BtnC)
        Me.Panel4.Controls.Add(Me.BtnH)
        Me.Panel4.Controls.Add(Me.BtnB)
        Me.Panel4.Controls.Add(Me.BtnS)
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Name = "Panel4"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Panel3.Controls.Add(Me.btnFtolak)
        Me.Panel3.Controls.Add(Me.Label27)
        Me.Panel3.Controls.Add(Me.tGbezz)
        Me.Panel3.Controls.Add(Me.tGfor)
        Me.Panel3.Controls.Add(Me.tG8)
        Me.Panel3.Controls.Add(Me.tG12)
        Me.Panel3.Controls.Add(Me.cmbStatF)
        Me.Panel3.Controls.Add(Me.Label24)
        Me.Panel3.Controls.Add(Me.BtnFexp)
        Me.Panel3.Controls.Add(Me.txtCariNamaF)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.btnFsel)
        Me.Panel3.Controls.Add(Me.lblForGur)
        Me.Panel3.Controls.Add(Me.tG9)
        Me.Panel3.Controls.Add(Me.tG5)
        Me.Panel3.Controls.Add(Me.tG7)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.tG0)
        Me.Panel3.Controls.Add(Me.dtF)
        Me.Panel3.Controls.Add(Me.tG11)
        Me.Panel3.Controls.Add(Me.tG10)
        Me.Panel3.Controls.Add(Me.tG6)
        Me.Panel3.Controls.Add(Me.tG3)
        Me.Panel3.Controls.Add(Me.tG2)
        Me.Panel3.Controls.Add(Me.tG1)
        Me.Panel3.Controls.Add(Me.tG4)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.BtnFp)
        Me.Panel3.Controls.Add(Me.BtnFc)
        Me.Panel3.Controls.Add(Me.BtnFh)
        Me.Panel3.Controls.Add(Me.BtnFb)
        Me.Panel3.Controls.Add(Me.BtnFs)
        Me.Panel3.Controls.Add(Me.btnFr2)
        Me.Panel3.Controls.Add(Me.btnFr)
        Me.Panel3.Controls.Add(Me.BtnFu)
        Me.Panel3.Controls.Add(Me.BtnFt)
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.ForeColor = System.Drawing.Color.White
        Me.Panel3.Name = "Panel3"
        '
        'btnFtolak
        '
        Me.btnFtolak.BackColor = System.Drawing.Color.DarkOliveGreen
        resources.ApplyResources(Me.btnFtolak, "btnFtolak")
        Me.btnFtolak.ForeColor = System.Drawing.Color.White
        Me.btnFtolak.Name = "btnFtolak"
        Me.btnFtolak.UseVisualStyleBackColor = False
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Name = "Label27"
        '
        'tGbezz
        '
        Me.tGbezz.BackColor = System.Drawing.SystemColors.ButtonHighlight
        resources.ApplyResources(Me.tGbezz, "tGbezz")
        Me.tGbezz.Name = "tGbezz"
        Me.tGbezz.ReadOnly = True
        '
        'tGfor
        '
        Me.tGfor.BackColor = System.Drawing.SystemColors.ButtonHighlight
        resources.ApplyResources(Me.tGfor, "tGfor")
        Me.tGfor.Name = "tGfor"
        Me.tGfor.ReadOnly = True
        '
        'tG8
        '
        Me.tG8.BackColor = System.Drawing.SystemColors.ButtonHighlight
        resources.ApplyResources(Me.tG8, "tG8")
        Me.tG8.Name = "tG8"
        Me.tG8.ReadOnly = True
        '
        'tG12
        '
        Me.tG12.BackColor = System.Drawing.SystemColors.ButtonHighlight
        resources.ApplyResources(Me.tG12, "tG12")
        Me.tG12.Name = "tG12"
        Me.tG12.ReadOnly = True
        '
        'cmbStatF
        '
        resources.ApplyResources(Me.cmbStatF, "cmbStatF")
        Me.cmbStatF.FormattingEnabled = True
        Me.cmbStatF.Name = "cmbStatF"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Name = "Label24"
        '
        'BtnFexp
        '
        Me.BtnFexp.BackColor = System.Drawing.Color.DarkOliveGreen
        resources.ApplyResources(Me.BtnFexp, "BtnFexp")
        Me.BtnFexp.ForeColor = System.Drawing.Color.White
        Me.BtnFexp.Name = "BtnFexp"
        Me.BtnFexp.UseVisualStyleBackColor = False
        '
        'txtCariNamaF
        '
        Me.txtCariNamaF.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtCariNamaF.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.txtCariNamaF, "txtCariNamaF")
        Me.txtCariNamaF.Name = "txtCariNamaF"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Name = "Label7"
        '
        'btnFsel
        '
        Me.btnFsel.BackColor = System.Drawing.Color.DarkOliveGreen
        resources.ApplyResources(Me.btnFsel, "btnFsel")
        Me.btnFsel.ForeColor = System.Drawing.Color.White
        Me.btnFsel.Name = "btnFsel"
        Me.btnFsel.UseVisualStyleBackColor = False
        '
        'lblForGur
        '
        resources.ApplyResources(Me.lblForGur, "lblForGur")
        Me.lblForGur.ForeColor = System.Drawing.Color.White
        Me.lblForGur.Name = "lblForGur"
        '
        'tG9
        '
        Me.tG9.BackColor = System.Drawing.SystemColors.ButtonHighlight
        resources.ApplyResources(Me.tG9, "tG9")
        Me.tG9.Name = "tG9"
        Me.tG9.ReadOnly = True
        '
        'tG5
        '
        Me.tG5.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.tG5, "tG5")
        Me.tG5.Name = "tG5"
        Me.tG5.ReadOnly = True
        '
        'tG7
        '
        Me.tG7.BackColor = System.Drawing.SystemColors.ButtonHighlight
        resources.ApplyResources(Me.tG7, "tG7")
        Me.tG7.Name = "tG7"
        Me.tG7.ReadOnly = True
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Name = "Label2"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Name = "Label4"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Name = "Label12"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Name = "Label15"
        '
        'tG0
        '
        Me.tG0.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.tG0, "tG0")
        Me.tG0.Name = "tG0"
        Me.tG0.ReadOnly = True
        '
        'dtF
        '
        resources.ApplyResources(Me.dtF, "dtF")
        Me.dtF.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtF.Name = "dtF"
        '
        'tG11
        '
        Me.tG11.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.tG11, "tG11")
        Me.tG11.Name = "tG11"
        Me.tG11.ReadOnly = True
        '
        'tG10
        '
        Me.tG10.BackColor = System.Drawing.SystemColors.ButtonHighlight
        resources.ApplyResources(Me.tG10, "tG10")
        Me.tG10.Name = "tG10"
        '
        'tG6
        '
        Me.tG6.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.tG6, "tG6")
        Me.tG6.Name = "tG6"
        Me.tG6.ReadOnly = True
        '
        'tG3
        '
        Me.tG3.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.tG3, "tG3")
        Me.tG3.Name = "tG3"
        Me.tG3.ReadOnly = True
        '
        'tG2
        '
        Me.tG2.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.tG2, "tG2")
        Me.tG2.Name = "tG2"
        Me.tG2.ReadOnly = True
        '
        'tG1
        '
        Me.tG1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        resources.ApplyResources(Me.tG1, "tG1")
        Me.tG1.Name = "tG1"
        Me.tG1.ReadOnly = True
        '
        'tG4
        '
        Me.tG4.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.tG4, "tG4")
        Me.tG4.Name = "tG4"
        Me.tG4.ReadOnly = True
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Name = "Label16"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Name = "Label17"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Name = "Label18"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Name = "Label19"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Name = "Label20"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Name = "Label22"
        '
        'BtnFp
        '
        Me.BtnFp.BackColor = System.Drawing.Color.DarkOliveGreen
        resources.ApplyResources(Me.BtnFp, "BtnFp")
        Me.BtnFp.ForeColor = System.Drawing.Color.White
        Me.BtnFp.Name = "BtnFp"
        Me.BtnFp.UseVisualStyleBackColor = False
        '
        'BtnFc
        '
        Me.BtnFc.BackColor = System.Drawing.Color.DarkOliveGreen
        resources.ApplyResources(Me.BtnFc, "BtnFc")
        Me.BtnFc.ForeColor = System.Drawing.Color.White
        Me.BtnFc.Name = "BtnFc"
        Me.BtnFc.UseVisualStyleBackColor = False
        '
        'BtnFh
        '
        resources.ApplyResources(Me.BtnFh, "BtnFh")
        Me.BtnFh.ForeColor = System.Drawing.Color.White
        Me.BtnFh.Name = "BtnFh"
        Me.BtnFh.UseVisualStyleBackColor = True
        '
        'BtnFb
        '
        resources.ApplyResources(Me.BtnFb, "BtnFb")
        Me.BtnFb.ForeColor = System.Drawing.Color.White
        Me.BtnFb.Name = "BtnFb"
        Me.BtnFb.UseVisualStyleBackColor = True
        '
        'BtnFs
        '
        resources.ApplyResources(Me.BtnFs, "BtnFs")
        Me.BtnFs.ForeColor = System.Drawing.Color.White
        Me.BtnFs.Name = "BtnFs"
        Me.BtnFs.UseVisualStyleBackColor = True
        '
        'btnFr2
        '
        resources.ApplyResources(Me.btnFr2, "btnFr2")
        Me.btnFr2.ForeColor = System.Drawing.Color.White
        Me.btnFr2.Name = "btnFr2"
        Me.btnFr2.UseVisualStyleBackColor = True
        '
        'btnFr
        '
        resources.ApplyResources(Me.btnFr, "btnFr")
        Me.btnFr.ForeColor = System.Drawing.Color.White
        Me.btnFr.Name = "btnFr"
        Me.btnFr.UseVisualStyleBackColor = True
        '
        'BtnFu
        '
        resources.ApplyResources(Me.BtnFu, "BtnFu")
        Me.BtnFu.ForeColor = System.Drawing.Color.White
        Me.BtnFu.Name = "BtnFu"
        Me.BtnFu.UseVisualStyleBackColor = True
        '
        'BtnFt
        '
        resources.ApplyResources(Me.BtnFt, "BtnFt")
        Me.BtnFt.ForeColor = System.Drawing.Color.White
        Me.BtnFt.Name = "BtnFt"
        Me.BtnFt.UseVisualStyleBackColor = True
        '
        'BtnU
        '
        resources.ApplyResources(Me.BtnU, "BtnU")
        Me.BtnU.Name = "BtnU"
        Me.BtnU.UseVisualStyleBackColor = True
        '
        'BtnT
        '
        resources.ApplyResources(Me.BtnT, "BtnT")
        Me.BtnT.Name = "BtnT"
        Me.BtnT.UseVisualStyleBackColor = True
        '
        'BtnK
        '
        Me.BtnK.BackColor = System.Drawing.Color.Orange
        resources.ApplyResources(Me.BtnK, "BtnK")
        Me.BtnK.Name = "BtnK"
        Me.BtnK.UseVisualStyleBackColor = False
        '
        'BtnC
        '
        Me.BtnC.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.BtnC, "BtnC")
        Me.BtnC.Name = "BtnC"
        Me.BtnC.UseVisualStyleBackColor = False
        '
        'BtnH
        '
        resources.ApplyResources(Me.BtnH, "BtnH")
        Me.BtnH.Name = "BtnH"
        Me.BtnH.UseVisualStyleBackColor = True
        '
        'BtnB
        '
        resources.ApplyResources(Me.BtnB, "BtnB")
        Me.BtnB.Name = "BtnB"
        Me.BtnB.UseVisualStyleBackColor = True
        '
        'BtnS
        '
        resources.ApplyResources(Me.BtnS, "BtnS")
        Me.BtnS.Name = "BtnS"
        Me.BtnS.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel5)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.grdJFU)
        Me.Panel5.Controls.Add(Me.Panel6)
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.Name = "Panel5"
        '
        'grdJFU
        '
        Me.grdJFU.AllowUserToAddRows = False
        Me.grdJFU.AllowUserToDeleteRows = False
        Me.grdJFU.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        resources.ApplyResources(Me.grdJFU, "grdJFU")
        Me.grdJFU.EnableHeadersVisualStyles = False
        Me.grdJFU.Name = "grdJFU"
        Me.grdJFU.ReadOnly = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.LightSlateGray
        Me.Panel6.Controls.Add(Me.btnUtolak)
        Me.Panel6.Controls.Add(Me.txtKelas)
        Me.Panel6.Controls.Add(Me.Label26)
        Me.Panel6.Controls.Add(Me.txtExtU)
        Me.Panel6.Controls.Add(Me.txtForU)
        Me.Panel6.Controls.Add(Me.cmbStatP)
        Me.Panel6.Controls.Add(Me.txtCariNama)
        Me.Panel6.Controls.Add(Me.btnUSel)
        Me.Panel6.Controls.Add(Me.txtU5)
        Me.Panel6.Controls.Add(Me.t01)
        Me.Panel6.Controls.Add(Me.txtU9)
        Me.Panel6.Controls.Add(Me.txtU10)
        Me.Panel6.Controls.Add(Me.Label1)
        Me.Panel6.Controls.Add(Me.Label14)
        Me.Panel6.Controls.Add(Me.lblExt)
        Me.Panel6.Controls.Add(Me.lblFor)
        Me.Panel6.Controls.Add(Me.Label13)
        Me.Panel6.Controls.Add(Me.Label3)
        Me.Panel6.Controls.Add(Me.txtU4)
        Me.Panel6.Controls.Add(Me.dtU)
        Me.Panel6.Controls.Add(Me.cbU)
        Me.Panel6.Controls.Add(Me.txtU8)
        Me.Panel6.Controls.Add(Me.txtU7)
        Me.Panel6.Controls.Add(Me.txtU6)
        Me.Panel6.Controls.Add(Me.txtU3)
        Me.Panel6.Controls.Add(Me.txtU2)
        Me.Panel6.Controls.Add(Me.txtU1)
        Me.Panel6.Controls.Add(Me.txtU0)
        Me.Panel6.Controls.Add(Me.Label23)
        Me.Panel6.Controls.Add(Me.Label6)
        Me.Panel6.Controls.Add(Me.Label11)
        Me.Panel6.Controls.Add(Me.Label21)
        Me.Panel6.Controls.Add(Me.lblBaris)
        Me.Panel6.Controls.Add(Me.Label10)
        Me.Panel6.Controls.Add(Me.Label9)
        Me.Panel6.Controls.Add(Me.Label5)
        Me.Panel6.Controls.Add(Me.Label8)
        Me.Panel6.Controls.Add(Me.BtnUExp)
        Me.Panel6.Controls.Add(Me.BtnUp)
        Me.Panel6.Controls.Add(Me.btnUc)
        Me.Panel6.Controls.Add(Me.btnUh)
        Me.Panel6.Controls.Add(Me.btnUb)
        Me.Panel6.Controls.Add(Me.btnUs)
        Me.Panel6.Controls.Add(Me.btnUr2)
        Me.Panel6.Controls.Add(Me.btnUr)
        Me.Panel6.Controls.Add(Me.btnUu)
        Me.Panel6.Controls.Add(Me.btnUt)
        resources.ApplyResources(Me.Panel6, "Panel6")
        Me.Panel6.Name = "Panel6"
        '
        'btnUtolak
        '
        Me.btnUtolak.BackColor = System.Drawing.Color.LightSlateGray
        resources.ApplyResources(Me.btnUtolak, "btnUtolak")
        Me.btnUtolak.ForeColor = System.Drawing.Color.White
        Me.btnUtolak.Name = "btnUtolak"
        Me.btnUtolak.UseVisualStyleBackColor = False
        '
        'txtKelas
        '
        Me.txtKelas.BackColor = System.Drawing.SystemColors.ButtonHighlight
        resources.ApplyResources(Me.txtKelas, "txtKelas")
        Me.txtKelas.Name = "txtKelas"
        Me.txtKelas.ReadOnly = True
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Name = "Label26"
        '
        'txtExtU
        '
        Me.txtExtU.BackColor = System.Drawing.SystemColors.ButtonHighlight
        resources.ApplyResources(Me.txtExtU, "txtExtU")
        Me.txtExtU.Name = "txtExtU"
        Me.txtExtU.ReadOnly = True
        '
        'txtForU
        '
        Me.txtForU.BackColor = System.Drawing.SystemColors.ButtonHighlight
        resources.ApplyResources(Me.txtForU, "txtForU")
        Me.txtForU.Name = "txtForU"
        Me.txtForU.ReadOnly = True
        '
        'cmbStatP
        '
        resources.ApplyResources(Me.cmbStatP, "cmbStatP")
        Me.cmbStatP.FormattingEnabled = True
        Me.cmbStatP.Name = "cmbStatP"
        '
        'txtCariNama
        '
        Me.txtCariNama.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtCariNama.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.txtCariNama, "txtCariNama")
        Me.txtCariNama.Name = "txtCariNama"
        '
        'btnUSel
        '
        Me.btnUSel.BackColor = System.Drawing.Color.LightSlateGray
        resources.ApplyResources(Me.btnUSel, "btnUSel")
        Me.btnUSel.ForeColor = System.Drawing.Color.White
        Me.btnUSel.Name = "btnUSel"
        Me.btnUSel.UseVisualStyleBackColor = False
        '
        'txtU5
        '
        Me.txtU5.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.txtU5, "txtU5")
        Me.txtU5.Name = "txtU5"
        Me.txtU5.ReadOnly = True
        '
        't01
        '
        Me.t01.BackColor = System.Drawing.SystemColors.ButtonHighlight
        resources.ApplyResources(Me.t01, "t01")
        Me.t01.Name = "t01"
        Me.t01.ReadOnly = True
        '
        'txtU9
        '
        Me.txtU9.BackColor = System.Drawing.SystemColors.ButtonHighlight
        resources.ApplyResources(Me.txtU9, "txtU9")
        Me.txtU9.Name = "txtU9"
        Me.txtU9.ReadOnly = True
        '
        'txtU10
        '
        Me.txtU10.BackColor = System.Drawing.SystemColors.ButtonHighlight
        resources.ApplyResources(Me.txtU10, "txtU10")
        Me.txtU10.Name = "txtU10"
        Me.txtU10.ReadOnly = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Name = "Label1"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Name = "Label14"
        '
        'lblExt
        '
        resources.ApplyResources(Me.lblExt, "lblExt")
        Me.lblExt.ForeColor = System.Drawing.Color.White
        Me.lblExt.Name = "lblExt"
        '
        'lblFor
        '
        resources.ApplyResources(Me.lblFor, "lblFor")
        Me.lblFor.ForeColor = System.Drawing.Color.White
        Me.lblFor.Name = "lblFor"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Name = "Label13"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Name = "Label3"
        '
        'txtU4
        '
        Me.txtU4.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.txtU4, "txtU4")
        Me.txtU4.Name = "txtU4"
        Me.txtU4.ReadOnly = True
        '
        'dtU
        '
        resources.ApplyResources(Me.dtU, "dtU")
        Me.dtU.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtU.Name = "dtU"
        '
        'cbU
        '
        resources.ApplyResources(Me.cbU, "cbU")
        Me.cbU.FormattingEnabled = True
        Me.cbU.Name = "cbU"
        '
        'txtU8
        '
        Me.txtU8.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.txtU8, "txtU8")
        Me.txtU8.Name = "txtU8"
        Me.txtU8.ReadOnly = True
        '
        'txtU7
        '
        Me.txtU7.BackColor = System.Drawing.SystemColors.ButtonHighlight
        resources.ApplyResources(Me.txtU7, "txtU7")
        Me.txtU7.Name = "txtU7"
        '
        'txtU6
        '
        Me.txtU6.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.txtU6, "txtU6")
        Me.txtU6.Name = "txtU6"
        Me.txtU6.ReadOnly = True
        '
        'txtU3
        '
        Me.txtU3.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.txtU3, "txtU3")
        Me.txtU3.Name = "txtU3"
        Me.txtU3.ReadOnly = True
        '
        'txtU2
        '
        Me.txtU2.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.txtU2, "txtU2")
        Me.txtU2.Name = "txtU2"
        Me.txtU2.ReadOnly = True
        '
        'txtU1
        '
        Me.txtU1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        resources.ApplyResources(Me.txtU1, "txtU1")
        Me.txtU1.Name = "txtU1"
        Me.txtU1.ReadOnly = True
        '
        'txtU0
        '
        Me.txtU0.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.txtU0, "txtU0")
        Me.txtU0.Name = "txtU0"
        Me.txtU0.ReadOnly = True
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Name = "Label23"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Name = "Label6"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Name = "Label11"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Name = "Label21"
        '
        'lblBaris
        '
        resources.ApplyResources(Me.lblBaris, "lblBaris")
        Me.lblBaris.ForeColor = System.Drawing.Color.White
        Me.lblBaris.Name = "lblBaris"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Name = "Label10"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Name = "Label9"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Name = "Label5"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Name = "Label8"
        '
        'BtnUExp
        '
        Me.BtnUExp.BackColor = System.Drawing.Color.LightSlateGray
        resources.ApplyResources(Me.BtnUExp, "BtnUExp")
        Me.BtnUExp.ForeColor = System.Drawing.Color.White
        Me.BtnUExp.Name = "BtnUExp"
        Me.BtnUExp.UseVisualStyleBackColor = False
        '
        'BtnUp
        '
        Me.BtnUp.BackColor = System.Drawing.Color.LightSlateGray
        resources.ApplyResources(Me.BtnUp, "BtnUp")
        Me.BtnUp.ForeColor = System.Drawing.Color.White
        Me.BtnUp.Name = "BtnUp"
        Me.BtnUp.UseVisualStyleBackColor = False
        '
        'btnUc
        '
        Me.btnUc.BackColor = System.Drawing.Color.LightSlateGray
        resources.ApplyResources(Me.btnUc, "btnUc")
        Me.btnUc.ForeColor = System.Drawing.Color.White
        Me.btnUc.Name = "btnUc"
        Me.btnUc.UseVisualStyleBackColor = False
        '
        'btnUh
        '
        resources.ApplyResources(Me.btnUh, "btnUh")
        Me.btnUh.ForeColor = System.Drawing.Color.White
        Me.btnUh.Name = "btnUh"
        Me.btnUh.UseVisualStyleBackColor = True
        '
        'btnUb
        '
        resources.ApplyResources(Me.btnUb, "btnUb")
        Me.btnUb.ForeColor = System.Drawing.Color.White
        Me.btnUb.Name = "btnUb"
        Me.btnUb.UseVisualStyleBackColor = True
        '
        'btnUs
        '
        resources.ApplyResources(Me.btnUs, "btnUs")
        Me.btnUs.ForeColor = System.Drawing.Color.White
        Me.btnUs.Name = "btnUs"
        Me.btnUs.UseVisualStyleBackColor = True
        '
        'btnUr2
        '
        resources.ApplyResources(Me.btnUr2, "btnUr2")
        Me.btnUr2.ForeColor = System.Drawing.Color.White
        Me.btnUr2.Name = "btnUr2"
        Me.btnUr2.UseVisualStyleBackColor = True
        '
        'btnUr
        '
        resources.ApplyResources(Me.btnUr, "btnUr")
        Me.btnUr.ForeColor = System.Drawing.Color.White
        Me.btnUr.Name = "btnUr"
        Me.btnUr.UseVisualStyleBackColor = True
        '
        'btnUu
        '
        resources.ApplyResources(Me.btnUu, "btnUu")
        Me.btnUu.ForeColor = System.Drawing.Color.White
        Me.btnUu.Name = "btnUu"
        Me.btnUu.UseVisualStyleBackColor = True
        '
        'btnUt
        '
        resources.ApplyResources(Me.btnUt, "btnUt")
        Me.btnUt.ForeColor = System.Drawing.Color.White
        Me.btnUt.Name = "btnUt"
        Me.btnUt.UseVisualStyleBackColor = True
        '
        'frm37_ProsesSPT
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pTop)
        Me.Name = "frm37_ProsesSPT"
        Me.pTop.ResumeLayout(False)
        Me.pTop.PerformLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.TabProses.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.grdJFT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        CType(Me.grdJFU, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
