Partial Class frm43_Editor
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm43_Editor))
        Me.pTop = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.pLeft0 = New System.Windows.Forms.Panel()
        Me.pDGV0 = New System.Windows.Forms.Panel()
        Me.DGV0 = New System.Windows.Forms.DataGridView()
        Me.pLeft2 = New System.Windows.Forms.Panel()
        Me.btnC1 = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.btnC0 = New System.Windows.Forms.Button()
        Me.tKey = New System.Windows.Forms.TextBox()
        Me.TC3 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.tC1 = New System.Windows.Forms.TextBox()
        Me.tC2 = New System.Windows.Forms.TextBox()
        Me.btnTampil0 = New System.Windows.Forms.Button()
        Me.tC0 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.pLeft1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PicC = New System.Windows.Forms.PictureBox()
        Me.pMain0 = New System.Windows.Forms.Panel()
        Me.p0Disiplin = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PicL3 = New System.Windows.Forms.PictureBox()
        Me.p0Keluarga = New System.Windows.Forms.Panel()
        Me.TabKeluarga = New System.Windows.Forms.TabControl()
        Me.TabOrtu = New System.Windows.Forms.TabPage()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.grdPar = New System.Windows.Forms.DataGridView()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.btnPar2 = New System.Windows.Forms.Button()
        Me.btnPar1 = New System.Windows.Forms.Button()
        Me.btnPar4 = New System.Windows.Forms.Button()
        Me.btnPar3 = New System.Windows.Forms.Button()
        Me.btnPar0 = New System.Windows.Forms.Button()
        Me.dtPar = New System.Windows.Forms.DateTimePicker()
        Me.cbPar2 = New System.Windows.Forms.ComboBox()
        Me.cbPar1 = New System.Windows.Forms.ComboBox()
        Me.cbPar0 = New System.Windows.Forms.ComboBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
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
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.tPar2 = New System.Windows.Forms.TextBox()
        Me.TabIstri = New System.Windows.Forms.TabPage()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.grdIstri = New System.Windows.Forms.DataGridView()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.bI4 = New System.Windows.Forms.Button()
        Me.tIs9 = New System.Windows.Forms.TextBox()
        Me.chkIstri = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.pKet = New System.Windows.Forms.Panel()
        Me.cbI1 = New System.Windows.Forms.ComboBox()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.dtI2 = New System.Windows.Forms.DateTimePicker()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.tIs8 = New System.Windows.Forms.TextBox()
        Me.cbI0 = New System.Windows.Forms.ComboBox()
        Me.Bi5 = New System.Windows.Forms.Button()
        Me.tKabLhr = New System.Windows.Forms.TextBox()
        Me.tIs3 = New System.Windows.Forms.TextBox()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.dtI1 = New System.Windows.Forms.DateTimePicker()
        Me.dtI0 = New System.Windows.Forms.DateTimePicker()
        Me.bI3 = New System.Windows.Forms.Button()
        Me.bI2 = New System.Windows.Forms.Button()
        Me.bI0 = New System.Windows.Forms.Button()
        Me.bI1 = New System.Windows.Forms.Button()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.tIs1 = New System.Windows.Forms.TextBox()
        Me.tIs0 = New System.Windows.Forms.TextBox()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.tIs5 = New System.Windows.Forms.TextBox()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.tIs4 = New System.Windows.Forms.TextBox()
        Me.tIs7 = New System.Windows.Forms.TextBox()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.tIs6 = New System.Windows.Forms.TextBox()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.tIs2 = New System.Windows.Forms.TextBox()
        Me.TabAnak = New System.Windows.Forms.TabPage()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.grdAnak = New System.Windows.Forms.DataGridView()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.bA4 = New System.Windows.Forms.Button()
        Me.tAnak6 = New System.Windows.Forms.TextBox()
        Me.chkAnak = New System.Windows.Forms.CheckBox()
        Me.cAnak3 = New System.Windows.Forms.ComboBox()
        Me.cAnak4 = New System.Windows.Forms.ComboBox()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.tAnak3 = New System.Windows.Forms.TextBox()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.bA5 = New System.Windows.Forms.Button()
        Me.tAnak1 = New System.Windows.Forms.TextBox()
        Me.tAnak2 = New System.Windows.Forms.TextBox()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.dAnak = New System.Windows.Forms.DateTimePicker()
        Me.cAnak2 = New System.Windows.Forms.ComboBox()
        Me.cAnak1 = New System.Windows.Forms.ComboBox()
        Me.cAnak0 = New System.Windows.Forms.ComboBox()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.bA3 = New System.Windows.Forms.Button()
        Me.bA2 = New System.Windows.Forms.Button()
        Me.bA0 = New System.Windows.Forms.Button()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.bA1 = New System.Windows.Forms.Button()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.lblAnak = New System.Windows.Forms.Label()
        Me.tAnak5 = New System.Windows.Forms.TextBox()
        Me.tAnak4 = New System.Windows.Forms.TextBox()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.tAnak0 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PicL2 = New System.Windows.Forms.PictureBox()
        Me.p0Riwayat = New System.Windows.Forms.Panel()
        Me.tabRW = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.pDik1 = New System.Windows.Forms.Panel()
        Me.DGVdik = New System.Windows.Forms.DataGridView()
        Me.pDik0 = New System.Windows.Forms.Panel()
        Me.btDik0 = New System.Windows.Forms.Button()
        Me.lblDik0 = New System.Windows.Forms.Label()
        Me.lblDik = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.tDik0 = New System.Windows.Forms.TextBox()
        Me.tDik9 = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.dtDik0 = New System.Windows.Forms.DateTimePicker()
        Me.tDik10 = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.tDik8 = New System.Windows.Forms.TextBox()
        Me.tDik7 = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.tDik6 = New System.Windows.Forms.TextBox()
        Me.tDik3 = New System.Windows.Forms.TextBox()
        Me.btDik4 = New System.Windows.Forms.Button()
        Me.btDik3 = New System.Windows.Forms.Button()
        Me.btDik2 = New System.Windows.Forms.Button()
        Me.btDik1 = New System.Windows.Forms.Button()
        Me.tDik4 = New System.Windows.Forms.TextBox()
        Me.btnSdik0 = New System.Windows.Forms.Button()
        Me.tDik2 = New System.Windows.Forms.TextBox()
        Me.tDik1 = New System.Windows.Forms.TextBox()
        Me.btnSdik1 = New System.Windows.Forms.Button()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.tDik5 = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.pJab1 = New System.Windows.Forms.Panel()
        Me.DGVjab = New System.Windows.Forms.DataGridView()
        Me.pJab0 = New System.Windows.Forms.Panel()
        Me.cbJab0 = New System.Windows.Forms.ComboBox()
        Me.tJnsJab = New System.Windows.Forms.TextBox()
        Me.tJab3 = New System.Windows.Forms.TextBox()
        Me.tJab4 = New System.Windows.Forms.TextBox()
        Me.btnSjab1 = New System.Windows.Forms.Button()
        Me.cbJab1 = New System.Windows.Forms.ComboBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.tJab10 = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.dtJab4 = New System.Windows.Forms.DateTimePicker()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.dtJab3 = New System.Windows.Forms.DateTimePicker()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.tJab9 = New System.Windows.Forms.TextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.dtJab2 = New System.Windows.Forms.DateTimePicker()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.dtJab1 = New System.Windows.Forms.DateTimePicker()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.cbJab2 = New System.Windows.Forms.ComboBox()
        Me.tJab7 = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.btJab0 = New System.Windows.Forms.Button()
        Me.lblJab = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.tJab0 = New System.Windows.Forms.TextBox()
        Me.tJab8 = New System.Windows.Forms.TextBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.dtJab0 = New System.Windows.Forms.DateTimePicker()
        Me.tJab6 = New System.Windows.Forms.TextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.tJab5 = New System.Windows.Forms.TextBox()
        Me.tJab1 = New System.Windows.Forms.TextBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.btJab4 = New System.Windows.Forms.Button()
        Me.btJab3 = New System.Windows.Forms.Button()
        Me.btJab2 = New System.Windows.Forms.Button()
        Me.btJab1 = New System.Windows.Forms.Button()
        Me.tJab2 = New System.Windows.Forms.TextBox()
        Me.btnSJab0 = New System.Windows.Forms.Button()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.pGol1 = New System.Windows.Forms.Panel()
        Me.DGVgol = New System.Windows.Forms.DataGridView()
        Me.pGol0 = New System.Windows.Forms.Panel()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.cbGol2 = New System.Windows.Forms.ComboBox()
        Me.pGolFun = New System.Windows.Forms.Panel()
        Me.tGol10 = New System.Windows.Forms.TextBox()
        Me.tGol9 = New System.Windows.Forms.TextBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.tGol11 = New System.Windows.Forms.TextBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.tGol8 = New System.Windows.Forms.TextBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.tGol5 = New System.Windows.Forms.TextBox()
        Me.cbGol0 = New System.Windows.Forms.ComboBox()
        Me.tGol0 = New System.Windows.Forms.TextBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.tGol7 = New System.Windows.Forms.TextBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.dtGol2 = New System.Windows.Forms.DateTimePicker()
        Me.tGol4 = New System.Windows.Forms.TextBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.dtGol1 = New System.Windows.Forms.DateTimePicker()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.cbGol1 = New System.Windows.Forms.ComboBox()
        Me.tGol6 = New System.Windows.Forms.TextBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.btGol0 = New System.Windows.Forms.Button()
        Me.lblGol = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.tGol3 = New System.Windows.Forms.TextBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.dtGol0 = New System.Windows.Forms.DateTimePicker()
        Me.tGol1 = New System.Windows.Forms.TextBox()
        Me.btGol4 = New System.Windows.Forms.Button()
        Me.btGol3 = New System.Windows.Forms.Button()
        Me.btGol2 = New System.Windows.Forms.Button()
        Me.btGol1 = New System.Windows.Forms.Button()
        Me.tGol2 = New System.Windows.Forms.TextBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.pLatTek = New System.Windows.Forms.Panel()
        Me.pLatTek1 = New System.Windows.Forms.Panel()
        Me.pDGVlatTek = New System.Windows.Forms.Panel()
        Me.DGVlatTek = New System.Windows.Forms.DataGridView()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.btLatTek0 = New System.Windows.Forms.Button()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.dtLatTek2 = New System.Windows.Forms.DateTimePicker()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.dtLatTek1 = New System.Windows.Forms.DateTimePicker()
        Me.cbLatTek = New System.Windows.Forms.ComboBox()
        Me.lblLatTek = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.tLatTek0 = New System.Windows.Forms.TextBox()
        Me.tLatTek5 = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.dtLatTek0 = New System.Windows.Forms.DateTimePicker()
        Me.tLatTek4 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.tLatTek3 = New System.Windows.Forms.TextBox()
        Me.tLatTek2 = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.btLatTek4 = New System.Windows.Forms.Button()
        Me.btLatTek3 = New System.Windows.Forms.Button()
        Me.btLatTek2 = New System.Windows.Forms.Button()
        Me.btLatTek1 = New System.Windows.Forms.Button()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.tLatTek1 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.PicLatTek = New System.Windows.Forms.PictureBox()
        Me.pLatPim = New System.Windows.Forms.Panel()
        Me.pLatPim0 = New System.Windows.Forms.Panel()
        Me.pDGVlatpim = New System.Windows.Forms.Panel()
        Me.DGVLatPim = New System.Windows.Forms.DataGridView()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.btLatPim0 = New System.Windows.Forms.Button()
        Me.tLatPim3 = New System.Windows.Forms.TextBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.dtLatPim2 = New System.Windows.Forms.DateTimePicker()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.dtLatPim1 = New System.Windows.Forms.DateTimePicker()
        Me.cbLatPim = New System.Windows.Forms.ComboBox()
        Me.lblLatPim = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.tLatPim0 = New System.Windows.Forms.TextBox()
        Me.tLatPim5 = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.dtLatPim0 = New System.Windows.Forms.DateTimePicker()
        Me.tLatPim4 = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.tLatPim2 = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.btLatPim4 = New System.Windows.Forms.Button()
        Me.btLatPim3 = New System.Windows.Forms.Button()
        Me.btLatPim2 = New System.Windows.Forms.Button()
        Me.btLatPim1 = New System.Windows.Forms.Button()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.tLatPim1 = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.picLatPim = New System.Windows.Forms.PictureBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.pGridKGB = New System.Windows.Forms.Panel()
        Me.DGVkgb = New System.Windows.Forms.DataGridView()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.cbKGB1 = New System.Windows.Forms.ComboBox()
        Me.tKGB6 = New System.Windows.Forms.TextBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.tKGB5 = New System.Windows.Forms.TextBox()
        Me.cbKGB0 = New System.Windows.Forms.ComboBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.tKGB4 = New System.Windows.Forms.TextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.dtKGB1 = New System.Windows.Forms.DateTimePicker()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.tKGB3 = New System.Windows.Forms.TextBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.dtKGB0 = New System.Windows.Forms.DateTimePicker()
        Me.tKGB1 = New System.Windows.Forms.TextBox()
        Me.tKGB2 = New System.Windows.Forms.TextBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.btKGB0 = New System.Windows.Forms.Button()
        Me.lblKGB = New System.Windows.Forms.Label()
        Me.tKGB0 = New System.Windows.Forms.TextBox()
        Me.btKGB4 = New System.Windows.Forms.Button()
        Me.btKGB3 = New System.Windows.Forms.Button()
        Me.btKGB2 = New System.Windows.Forms.Button()
        Me.btKGB1 = New System.Windows.Forms.Button()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.pDGVtgstam = New System.Windows.Forms.Panel()
        Me.DGVTgsTam = New System.Windows.Forms.DataGridView()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.tTgsTam2 = New System.Windows.Forms.TextBox()
        Me.lblTgsTam = New System.Windows.Forms.Label()
        Me.tTgsTam1 = New System.Windows.Forms.TextBox()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.dtTgsTam5 = New System.Windows.Forms.DateTimePicker()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.tTgsTam5 = New System.Windows.Forms.TextBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.dtTgsTam4 = New System.Windows.Forms.DateTimePicker()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.dtTgsTam3 = New System.Windows.Forms.DateTimePicker()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.tTgsTam4 = New System.Windows.Forms.TextBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.dtTgsTam2 = New System.Windows.Forms.DateTimePicker()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.dtTgsTam1 = New System.Windows.Forms.DateTimePicker()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.cbTgsTam3 = New System.Windows.Forms.ComboBox()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.tTgsTam3 = New System.Windows.Forms.TextBox()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.dtTgsTam0 = New System.Windows.Forms.DateTimePicker()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.cbTgsTam2 = New System.Windows.Forms.ComboBox()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.cbTgsTam1 = New System.Windows.Forms.ComboBox()
        Me.cbTgsTam0 = New System.Windows.Forms.ComboBox()
        Me.tTgsTam0 = New System.Windows.Forms.TextBox()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.btTgsTam0 = New System.Windows.Forms.Button()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.btTgsTam4 = New System.Windows.Forms.Button()
        Me.btTgsTam3 = New System.Windows.Forms.Button()
        Me.btTgsTam2 = New System.Windows.Forms.Button()
        Me.btTgsTam1 = New System.Windows.Forms.Button()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.pKer1 = New System.Windows.Forms.Panel()
        Me.DGVRWKERJA = New System.Windows.Forms.DataGridView()
        Me.pKer0 = New System.Windows.Forms.Panel()
        Me.tRwKerja4 = New System.Windows.Forms.TextBox()
        Me.cbKerja0 = New System.Windows.Forms.ComboBox()
        Me.tRWkerja6 = New System.Windows.Forms.TextBox()
        Me.tRwKerja0 = New System.Windows.Forms.TextBox()
        Me.tRwKerja3 = New System.Windows.Forms.TextBox()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.dtRwKerja1 = New System.Windows.Forms.DateTimePicker()
        Me.btRwKerja0 = New System.Windows.Forms.Button()
        Me.lblRWKERJA = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.tRwKerja5 = New System.Windows.Forms.TextBox()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.dtRwKerja0 = New System.Windows.Forms.DateTimePicker()
        Me.tRwKerja1 = New System.Windows.Forms.TextBox()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.btRwKerja4 = New System.Windows.Forms.Button()
        Me.btRwKerja3 = New System.Windows.Forms.Button()
        Me.btRwKerja2 = New System.Windows.Forms.Button()
        Me.btRwKerja1 = New System.Windows.Forms.Button()
        Me.tRwKerja2 = New System.Windows.Forms.TextBox()
        Me.btSRwKerja = New System.Windows.Forms.Button()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PicL1 = New System.Windows.Forms.PictureBox()
        Me.p0Personal = New System.Windows.Forms.Panel()
        Me.pP1 = New System.Windows.Forms.Panel()
        Me.lblAktif = New System.Windows.Forms.Label()
        Me.pic = New System.Windows.Forms.PictureBox()
        Me.btnSpeg3 = New System.Windows.Forms.Button()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.tx50 = New System.Windows.Forms.TextBox()
        Me.btnSpeg0 = New System.Windows.Forms.Button()
        Me.tx30 = New System.Windows.Forms.TextBox()
        Me.txkdjab = New System.Windows.Forms.TextBox()
        Me.tx24 = New System.Windows.Forms.TextBox()
        Me.tx23 = New System.Windows.Forms.TextBox()
        Me.tx11 = New System.Windows.Forms.TextBox()
        Me.tx09 = New System.Windows.Forms.TextBox()
        Me.tx19 = New System.Windows.Forms.TextBox()
        Me.tx08 = New System.Windows.Forms.TextBox()
        Me.tx06 = New System.Windows.Forms.TextBox()
        Me.tx05 = New System.Windows.Forms.TextBox()
        Me.btnSpeg1 = New System.Windows.Forms.Button()
        Me.tx17 = New System.Windows.Forms.TextBox()
        Me.tx15 = New System.Windows.Forms.TextBox()
        Me.dt07 = New System.Windows.Forms.DateTimePicker()
        Me.tx48 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.tx49 = New System.Windows.Forms.TextBox()
        Me.tx46 = New System.Windows.Forms.TextBox()
        Me.tx38 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.dt06 = New System.Windows.Forms.DateTimePicker()
        Me.tx45 = New System.Windows.Forms.TextBox()
        Me.tx39 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.btnSpeg4 = New System.Windows.Forms.Button()
        Me.tx43 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.btnSpeg6 = New System.Windows.Forms.Button()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.tx47 = New System.Windows.Forms.TextBox()
        Me.tx44 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.tx32 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.tx41 = New System.Windows.Forms.TextBox()
        Me.tx33 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.tx28 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tx27 = New System.Windows.Forms.TextBox()
        Me.tx42 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.btnSpeg5 = New System.Windows.Forms.Button()
        Me.tx40 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.tx37 = New System.Windows.Forms.TextBox()
        Me.tx13 = New System.Windows.Forms.TextBox()
        Me.tx36 = New System.Windows.Forms.TextBox()
        Me.tx12 = New System.Windows.Forms.TextBox()
        Me.tx16 = New System.Windows.Forms.TextBox()
        Me.tx10 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.tx34 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnSpeg2 = New System.Windows.Forms.Button()
        Me.pKontrol = New System.Windows.Forms.Panel()
        Me.pSuperAdmin = New System.Windows.Forms.Panel()
        Me.btPer1 = New System.Windows.Forms.Button()
        Me.btPer0 = New System.Windows.Forms.Button()
        Me.btPer4 = New System.Windows.Forms.Button()
        Me.btPer3 = New System.Windows.Forms.Button()
        Me.btPer2 = New System.Windows.Forms.Button()
        Me.lblCetakHD = New System.Windows.Forms.Label()
        Me.lblCetakDRH = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.cb0 = New System.Windows.Forms.ComboBox()
        Me.dt05 = New System.Windows.Forms.DateTimePicker()
        Me.cb2 = New System.Windows.Forms.ComboBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.tx21 = New System.Windows.Forms.TextBox()
        Me.dt04 = New System.Windows.Forms.DateTimePicker()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cb9 = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.tx18 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.tx31 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.tx22 = New System.Windows.Forms.TextBox()
        Me.tx35 = New System.Windows.Forms.TextBox()
        Me.cb8 = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.tx29 = New System.Windows.Forms.TextBox()
        Me.cb4 = New System.Windows.Forms.ComboBox()
        Me.dt00 = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cb3 = New System.Windows.Forms.ComboBox()
        Me.tx26 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.tx25 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cb5 = New System.Windows.Forms.ComboBox()
        Me.cb7 = New System.Windows.Forms.ComboBox()
        Me.tx20 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cb1 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.dt03 = New System.Windows.Forms.DateTimePicker()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.dt02 = New System.Windows.Forms.DateTimePicker()
        Me.dt01 = New System.Windows.Forms.DateTimePicker()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.cb6 = New System.Windows.Forms.ComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.tx14 = New System.Windows.Forms.TextBox()
        Me.tx07 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.tx03 = New System.Windows.Forms.TextBox()
        Me.tx04 = New System.Windows.Forms.TextBox()
        Me.tx02 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.tx01 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.tx00 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.PicL0 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.pTop.SuspendLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pLeft0.SuspendLayout()
        Me.pDGV0.SuspendLayout()
        CType(Me.DGV0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pLeft2.SuspendLayout()
        Me.pLeft1.SuspendLayout()
        CType(Me.PicC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pMain0.SuspendLayout()
        Me.p0Disiplin.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PicL3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p0Keluarga.SuspendLayout()
        Me.TabKeluarga.SuspendLayout()
        Me.TabOrtu.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.grdPar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        Me.TabIstri.SuspendLayout()
        Me.Panel13.SuspendLayout()
        CType(Me.grdIstri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        Me.pKet.SuspendLayout()
        Me.TabAnak.SuspendLayout()
        Me.Panel15.SuspendLayout()
        CType(Me.grdAnak, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel16.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PicL2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p0Riwayat.SuspendLayout()
        Me.tabRW.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.pDik1.SuspendLayout()
        CType(Me.DGVdik, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pDik0.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.pJab1.SuspendLayout()
        CType(Me.DGVjab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pJab0.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.pGol1.SuspendLayout()
        CType(Me.DGVgol, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pGol0.SuspendLayout()
        Me.pGolFun.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.pLatTek.SuspendLayout()
        Me.pLatTek1.SuspendLayout()
        Me.pDGVlatTek.SuspendLayout()
        CType(Me.DGVlatTek, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.PicLatTek, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pLatPim.SuspendLayout()
        Me.pLatPim0.SuspendLayout()
        Me.pDGVlatpim.SuspendLayout()
        CType(Me.DGVLatPim, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.picLatPim, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.pGridKGB.SuspendLayout()
        CType(Me.DGVkgb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.pDGVtgstam.SuspendLayout()
        CType(Me.DGVTgsTam, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.pKer1.SuspendLayout()
        CType(Me.DGVRWKERJA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pKer0.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PicL1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p0Personal.SuspendLayout()
        Me.pP1.SuspendLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pKontrol.SuspendLayout()
        Me.pSuperAdmin.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.PicL0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.White
        Me.pTop.Controls.Add(Me.Label1)
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(1839, 96)
        Me.pTop.TabIndex = 231
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 24.0!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(114, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(620, 65)
        Me.Label1.TabIndex = 306
        Me.Label1.Text = "Editor Aparatur Sipil Negara"
        '
        'PicX
        '
        Me.PicX.Image = CType(resources.GetObject("PicX.Image"), System.Drawing.Image)
        Me.PicX.Location = New System.Drawing.Point(4, 5)
        Me.PicX.Name = "PicX"
        Me.PicX.Size = New System.Drawing.Size(86, 85)
        Me.PicX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicX.TabIndex = 304
        Me.PicX.TabStop = False
        '
        'pLeft0
        '
        Me.pLeft0.BackColor = System.Drawing.Color.Azure
        Me.pLeft0.Controls.Add(Me.pDGV0)
        Me.pLeft0.Controls.Add(Me.pLeft2)
        Me.pLeft0.Controls.Add(Me.pLeft1)
        Me.pLeft0.Dock = System.Windows.Forms.DockStyle.Left
        Me.pLeft0.Location = New System.Drawing.Point(0, 96)
        Me.pLeft0.Name = "pLeft0"
        Me.pLeft0.Size = New System.Drawing.Size(504, 954)
        Me.pLeft0.TabIndex = 232
        '
        'pDGV0
        '
        Me.pDGV0.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.pDGV0.Controls.Add(Me.DGV0)
        Me.pDGV0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pDGV0.Location = New System.Drawing.Point(0, 263)
        Me.pDGV0.Name = "pDGV0"
        Me.pDGV0.Size = New System.Drawing.Size(504, 691)
        Me.pDGV0.TabIndex = 3
        '
        'DGV0
        '
        Me.DGV0.AllowUserToAddRows = False
        Me.DGV0.AllowUserToDeleteRows = False
        Me.DGV0.AllowUserToOrderColumns = True
        Me.DGV0.BackgroundColor = System.Drawing.Color.MintCream
        Me.DGV0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGV0.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV0.EnableHeadersVisualStyles = False
        Me.DGV0.Location = New System.Drawing.Point(28, 29)
        Me.DGV0.Name = "DGV0"
        Me.DGV0.ReadOnly = True
        Me.DGV0.RowTemplate.Height = 28
        Me.DGV0.Size = New System.Drawing.Size(179, 112)
        Me.DGV0.TabIndex = 2
        '
        'pLeft2
        '
        Me.pLeft2.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.pLeft2.Controls.Add(Me.btnC1)
        Me.pLeft2.Controls.Add(Me.btnC0)
        Me.pLeft2.Controls.Add(Me.tKey)
        Me.pLeft2.Controls.Add(Me.TC3)
        Me.pLeft2.Controls.Add(Me.Label58)
        Me.pLeft2.Controls.Add(Me.Label50)
        Me.pLeft2.Controls.Add(Me.tC1)
        Me.pLeft2.Controls.Add(Me.tC2)
        Me.pLeft2.Controls.Add(Me.btnTampil0)
        Me.pLeft2.Controls.Add(Me.tC0)
        Me.pLeft2.Controls.Add(Me.Label9)
        Me.pLeft2.Dock = System.Windows.Forms.DockStyle.Top
        Me.pLeft2.Location = New System.Drawing.Point(0, 35)
        Me.pLeft2.Name = "pLeft2"
        Me.pLeft2.Size = New System.Drawing.Size(504, 228)
        Me.pLeft2.TabIndex = 1
        '
        'btnC1
        '
        Me.btnC1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnC1.ForeColor = System.Drawing.Color.Black
        Me.btnC1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnC1.ImageIndex = 5
        Me.btnC1.ImageList = Me.ImageList1
        Me.btnC1.Location = New System.Drawing.Point(305, 8)
        Me.btnC1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnC1.Name = "btnC1"
        Me.btnC1.Size = New System.Drawing.Size(121, 38)
        Me.btnC1.TabIndex = 393
        Me.btnC1.Text = "Cari Nama"
        Me.btnC1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnC1.UseVisualStyleBackColor = True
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
        '
        'btnC0
        '
        Me.btnC0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnC0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnC0.ForeColor = System.Drawing.Color.Black
        Me.btnC0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnC0.ImageIndex = 5
        Me.btnC0.ImageList = Me.ImageList1
        Me.btnC0.Location = New System.Drawing.Point(36, 81)
        Me.btnC0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnC0.Name = "btnC0"
        Me.btnC0.Size = New System.Drawing.Size(74, 38)
        Me.btnC0.TabIndex = 387
        Me.btnC0.Text = "Cari"
        Me.btnC0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnC0.UseVisualStyleBackColor = True
        '
        'tKey
        '
        Me.tKey.BackColor = System.Drawing.Color.White
        Me.tKey.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tKey.Location = New System.Drawing.Point(51, 87)
        Me.tKey.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tKey.MaxLength = 50
        Me.tKey.Name = "tKey"
        Me.tKey.ReadOnly = True
        Me.tKey.Size = New System.Drawing.Size(43, 26)
        Me.tKey.TabIndex = 392
        '
        'TC3
        '
        Me.TC3.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.TC3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TC3.ForeColor = System.Drawing.Color.White
        Me.TC3.Location = New System.Drawing.Point(117, 184)
        Me.TC3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TC3.MaxLength = 50
        Me.TC3.Name = "TC3"
        Me.TC3.Size = New System.Drawing.Size(387, 26)
        Me.TC3.TabIndex = 391
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(47, 187)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(55, 20)
        Me.Label58.TabIndex = 390
        Me.Label58.Text = "NAMA"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(32, 52)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(78, 20)
        Me.Label50.TabIndex = 389
        Me.Label50.Text = "Unit Kerja"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tC1
        '
        Me.tC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tC1.Location = New System.Drawing.Point(87, 84)
        Me.tC1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tC1.MaxLength = 3
        Me.tC1.Name = "tC1"
        Me.tC1.Size = New System.Drawing.Size(10, 26)
        Me.tC1.TabIndex = 388
        '
        'tC2
        '
        Me.tC2.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.tC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tC2.ForeColor = System.Drawing.Color.White
        Me.tC2.Location = New System.Drawing.Point(117, 52)
        Me.tC2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tC2.Multiline = True
        Me.tC2.Name = "tC2"
        Me.tC2.ReadOnly = True
        Me.tC2.Size = New System.Drawing.Size(387, 77)
        Me.tC2.TabIndex = 386
        '
        'btnTampil0
        '
        Me.btnTampil0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTampil0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTampil0.ForeColor = System.Drawing.Color.Black
        Me.btnTampil0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTampil0.ImageIndex = 5
        Me.btnTampil0.ImageList = Me.ImageList1
        Me.btnTampil0.Location = New System.Drawing.Point(387, 136)
        Me.btnTampil0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnTampil0.Name = "btnTampil0"
        Me.btnTampil0.Size = New System.Drawing.Size(117, 41)
        Me.btnTampil0.TabIndex = 374
        Me.btnTampil0.Text = "Tampilkan"
        Me.btnTampil0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnTampil0.UseVisualStyleBackColor = True
        '
        'tC0
        '
        Me.tC0.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.tC0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tC0.ForeColor = System.Drawing.Color.White
        Me.tC0.Location = New System.Drawing.Point(117, 16)
        Me.tC0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tC0.MaxLength = 18
        Me.tC0.Name = "tC0"
        Me.tC0.Size = New System.Drawing.Size(180, 26)
        Me.tC0.TabIndex = 219
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(36, 19)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(73, 20)
        Me.Label9.TabIndex = 218
        Me.Label9.Text = "NIP Baru"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pLeft1
        '
        Me.pLeft1.BackColor = System.Drawing.Color.FromArgb(CType(CType(115, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.pLeft1.Controls.Add(Me.Label2)
        Me.pLeft1.Controls.Add(Me.PicC)
        Me.pLeft1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pLeft1.Location = New System.Drawing.Point(0, 0)
        Me.pLeft1.Name = "pLeft1"
        Me.pLeft1.Size = New System.Drawing.Size(504, 35)
        Me.pLeft1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(50, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(376, 28)
        Me.Label2.TabIndex = 307
        Me.Label2.Text = "Filter dan Pencarian Aparatur Sipil Negara"
        '
        'PicC
        '
        Me.PicC.Dock = System.Windows.Forms.DockStyle.Right
        Me.PicC.Image = My.Resources.Resources.BlueDownArrowTua
        Me.PicC.Location = New System.Drawing.Point(469, 0)
        Me.PicC.Name = "PicC"
        Me.PicC.Size = New System.Drawing.Size(35, 35)
        Me.PicC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicC.TabIndex = 1
        Me.PicC.TabStop = False
        '
        'pMain0
        '
        Me.pMain0.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.pMain0.Controls.Add(Me.p0Disiplin)
        Me.pMain0.Controls.Add(Me.p0Keluarga)
        Me.pMain0.Controls.Add(Me.p0Riwayat)
        Me.pMain0.Controls.Add(Me.p0Personal)
        Me.pMain0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pMain0.Location = New System.Drawing.Point(504, 96)
        Me.pMain0.Name = "pMain0"
        Me.pMain0.Size = New System.Drawing.Size(1335, 954)
        Me.pMain0.TabIndex = 233
        '
        'p0Disiplin
        '
        Me.p0Disiplin.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.p0Disiplin.Controls.Add(Me.Panel2)
        Me.p0Disiplin.Dock = System.Windows.Forms.DockStyle.Top
        Me.p0Disiplin.Location = New System.Drawing.Point(0, 1278)
        Me.p0Disiplin.Name = "p0Disiplin"
        Me.p0Disiplin.Size = New System.Drawing.Size(1335, 268)
        Me.p0Disiplin.TabIndex = 243
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.PicL3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1335, 35)
        Me.Panel2.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(50, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(163, 28)
        Me.Label3.TabIndex = 308
        Me.Label3.Text = "Informasi Disiplin"
        '
        'PicL3
        '
        Me.PicL3.Dock = System.Windows.Forms.DockStyle.Left
        Me.PicL3.Image = My.Resources.Resources.BlackRightArrowTua
        Me.PicL3.Location = New System.Drawing.Point(0, 0)
        Me.PicL3.Name = "PicL3"
        Me.PicL3.Size = New System.Drawing.Size(35, 35)
        Me.PicL3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicL3.TabIndex = 1
        Me.PicL3.TabStop = False
        '
        'p0Keluarga
        '
        Me.p0Keluarga.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.p0Keluarga.Controls.Add(Me.TabKeluarga)
        Me.p0Keluarga.Controls.Add(Me.Panel1)
        Me.p0Keluarga.Dock = System.Windows.Forms.DockStyle.Top
        Me.p0Keluarga.Location = New System.Drawing.Point(0, 1172)
        Me.p0Keluarga.Name = "p0Keluarga"
        Me.p0Keluarga.Size = New System.Drawing.Size(1335, 106)
        Me.p0Keluarga.TabIndex = 242
        '
        'TabKeluarga
        '
        Me.TabKeluarga.Controls.Add(Me.TabOrtu)
        Me.TabKeluarga.Controls.Add(Me.TabIstri)
        Me.TabKeluarga.Controls.Add(Me.TabAnak)
        Me.TabKeluarga.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabKeluarga.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabKeluarga.Location = New System.Drawing.Point(0, 35)
        Me.TabKeluarga.Name = "TabKeluarga"
        Me.TabKeluarga.SelectedIndex = 0
        Me.TabKeluarga.Size = New System.Drawing.Size(1335, 71)
        Me.TabKeluarga.TabIndex = 344
        '
        'TabOrtu
        '
        Me.TabOrtu.Controls.Add(Me.Panel11)
        Me.TabOrtu.Controls.Add(Me.Panel12)
        Me.TabOrtu.Location = New System.Drawing.Point(4, 34)
        Me.TabOrtu.Name = "TabOrtu"
        Me.TabOrtu.Padding = New System.Windows.Forms.Padding(3)
        Me.TabOrtu.Size = New System.Drawing.Size(1327, 33)
        Me.TabOrtu.TabIndex = 0
        Me.TabOrtu.Text = "Data Orang Tua"
        Me.TabOrtu.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.grdPar)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(3, 292)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1321, 0)
        Me.Panel11.TabIndex = 225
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
        Me.grdPar.Size = New System.Drawing.Size(1321, 0)
        Me.grdPar.TabIndex = 223
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel12.Controls.Add(Me.btnPar2)
        Me.Panel12.Controls.Add(Me.btnPar1)
        Me.Panel12.Controls.Add(Me.btnPar4)
        Me.Panel12.Controls.Add(Me.btnPar3)
        Me.Panel12.Controls.Add(Me.btnPar0)
        Me.Panel12.Controls.Add(Me.dtPar)
        Me.Panel12.Controls.Add(Me.cbPar2)
        Me.Panel12.Controls.Add(Me.cbPar1)
        Me.Panel12.Controls.Add(Me.cbPar0)
        Me.Panel12.Controls.Add(Me.Label131)
        Me.Panel12.Controls.Add(Me.Label132)
        Me.Panel12.Controls.Add(Me.Label133)
        Me.Panel12.Controls.Add(Me.Label134)
        Me.Panel12.Controls.Add(Me.Label135)
        Me.Panel12.Controls.Add(Me.tPar10)
        Me.Panel12.Controls.Add(Me.tPar9)
        Me.Panel12.Controls.Add(Me.tPar8)
        Me.Panel12.Controls.Add(Me.tPar7)
        Me.Panel12.Controls.Add(Me.tPar6)
        Me.Panel12.Controls.Add(Me.tPar1)
        Me.Panel12.Controls.Add(Me.tPar0)
        Me.Panel12.Controls.Add(Me.tPar5)
        Me.Panel12.Controls.Add(Me.tPar3)
        Me.Panel12.Controls.Add(Me.tPar4)
        Me.Panel12.Controls.Add(Me.Label136)
        Me.Panel12.Controls.Add(Me.Label137)
        Me.Panel12.Controls.Add(Me.Label138)
        Me.Panel12.Controls.Add(Me.Label139)
        Me.Panel12.Controls.Add(Me.Label140)
        Me.Panel12.Controls.Add(Me.Label141)
        Me.Panel12.Controls.Add(Me.tPar2)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel12.Location = New System.Drawing.Point(3, 3)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(1321, 289)
        Me.Panel12.TabIndex = 224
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
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub


End Class
