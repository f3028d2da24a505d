<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm15_Pensiun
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm15_Pensiun))
        Me.pTop = New System.Windows.Forms.Panel()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.grdPensiun = New System.Windows.Forms.DataGridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txNam = New System.Windows.Forms.TextBox()
        Me.txNip = New System.Windows.Forms.TextBox()
        Me.chk = New System.Windows.Forms.CheckBox()
        Me.grpImport = New System.Windows.Forms.GroupBox()
        Me.btnIn = New System.Windows.Forms.Button()
        Me.chkAll = New System.Windows.Forms.CheckBox()
        Me.t1 = New System.Windows.Forms.TextBox()
        Me.Progres = New System.Windows.Forms.ProgressBar()
        Me.btnCetak = New System.Windows.Forms.Button()
        Me.btnTampil = New System.Windows.Forms.Button()
        Me.btnCari = New System.Windows.Forms.Button()
        Me.t0 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dt0 = New System.Windows.Forms.DateTimePicker()
        Me.cb0 = New System.Windows.Forms.ComboBox()
        Me.pTop.SuspendLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.grdPensiun, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.grpImport.SuspendLayout()
        Me.SuspendLayout()
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Controls.Add(Me.Label21)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(1370, 102)
        Me.pTop.TabIndex = 333
        '
        'PicX
        '
        Me.PicX.Image = My.Resources.Resources.LeftArrowWhite
        Me.PicX.Location = New System.Drawing.Point(12, 9)
        Me.PicX.Name = "PicX"
        Me.PicX.Size = New System.Drawing.Size(86, 85)
        Me.PicX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicX.TabIndex = 308
        Me.PicX.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 34.0!)
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(116, 5)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(596, 91)
        Me.Label21.TabIndex = 307
        Me.Label21.Text = "Penjagaan Pensiun"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 102)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1370, 647)
        Me.Panel1.TabIndex = 334
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.Panel4.Controls.Add(Me.grdPensiun)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 209)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1370, 438)
        Me.Panel4.TabIndex = 1
        '
        'grdPensiun
        '
        Me.grdPensiun.AllowUserToAddRows = False
        Me.grdPensiun.AllowUserToDeleteRows = False
        Me.grdPensiun.AllowUserToOrderColumns = True
        Me.grdPensiun.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdPensiun.EnableHeadersVisualStyles = False
        Me.grdPensiun.Location = New System.Drawing.Point(79, 79)
        Me.grdPensiun.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grdPensiun.Name = "grdPensiun"
        Me.grdPensiun.Size = New System.Drawing.Size(1095, 275)
        Me.grdPensiun.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.Panel2.Controls.Add(Me.btnCetak)
        Me.Panel2.Controls.Add(Me.txNam)
        Me.Panel2.Controls.Add(Me.txNip)
        Me.Panel2.Controls.Add(Me.chk)
        Me.Panel2.Controls.Add(Me.grpImport)
        Me.Panel2.Controls.Add(Me.t1)
        Me.Panel2.Controls.Add(Me.Progres)
        Me.Panel2.Controls.Add(Me.btnTampil)
        Me.Panel2.Controls.Add(Me.btnCari)
        Me.Panel2.Controls.Add(Me.t0)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.dt0)
        Me.Panel2.Controls.Add(Me.cb0)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1370, 209)
        Me.Panel2.TabIndex = 0
        '
        'txNam
        '
        Me.txNam.Location = New System.Drawing.Point(668, 114)
        Me.txNam.Name = "txNam"
        Me.txNam.Size = New System.Drawing.Size(23, 26)
        Me.txNam.TabIndex = 359
        '
        'txNip
        '
        Me.txNip.Location = New System.Drawing.Point(650, 114)
        Me.txNip.Name = "txNip"
        Me.txNip.Size = New System.Drawing.Size(23, 26)
        Me.txNip.TabIndex = 358
        '
        'chk
        '
        Me.chk.AutoSize = True
        Me.chk.Location = New System.Drawing.Point(540, 68)
        Me.chk.Name = "chk"
        Me.chk.Size = New System.Drawing.Size(224, 24)
        Me.chk.TabIndex = 357
        Me.chk.Text = "Tampil dg Unit dibawahnya"
        Me.chk.UseVisualStyleBackColor = True
        '
        'grpImport
        '
        Me.grpImport.Controls.Add(Me.btnIn)
        Me.grpImport.Controls.Add(Me.chkAll)
        Me.grpImport.Location = New System.Drawing.Point(897, 72)
        Me.grpImport.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grpImport.Name = "grpImport"
        Me.grpImport.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grpImport.Size = New System.Drawing.Size(360, 112)
        Me.grpImport.TabIndex = 356
        Me.grpImport.TabStop = False
        '
        'btnIn
        '
        Me.btnIn.BackColor = System.Drawing.Color.Orange
        Me.btnIn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnIn.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIn.ForeColor = System.Drawing.Color.Black
        Me.btnIn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnIn.Location = New System.Drawing.Point(212, 42)
        Me.btnIn.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnIn.Name = "btnIn"
        Me.btnIn.Size = New System.Drawing.Size(116, 52)
        Me.btnIn.TabIndex = 415
        Me.btnIn.Text = "&Import"
        Me.btnIn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnIn.UseVisualStyleBackColor = False
        '
        'chkAll
        '
        Me.chkAll.AutoSize = True
        Me.chkAll.Location = New System.Drawing.Point(33, 68)
        Me.chkAll.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.chkAll.Name = "chkAll"
        Me.chkAll.Size = New System.Drawing.Size(118, 24)
        Me.chkAll.TabIndex = 416
        Me.chkAll.Text = "Pilih Semua"
        Me.chkAll.UseVisualStyleBackColor = True
        '
        't1
        '
        Me.t1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1.Location = New System.Drawing.Point(255, 20)
        Me.t1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t1.MaxLength = 10
        Me.t1.Name = "t1"
        Me.t1.Size = New System.Drawing.Size(884, 31)
        Me.t1.TabIndex = 329
        '
        'Progres
        '
        Me.Progres.Location = New System.Drawing.Point(255, 154)
        Me.Progres.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Progres.Name = "Progres"
        Me.Progres.Size = New System.Drawing.Size(466, 31)
        Me.Progres.TabIndex = 355
        Me.Progres.Visible = False
        '
        'btnCetak
        '
        Me.btnCetak.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCetak.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCetak.ForeColor = System.Drawing.Color.Black
        Me.btnCetak.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCetak.Location = New System.Drawing.Point(610, 109)
        Me.btnCetak.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnCetak.Name = "btnCetak"
        Me.btnCetak.Size = New System.Drawing.Size(111, 35)
        Me.btnCetak.TabIndex = 354
        Me.btnCetak.Text = "Ceta&k"
        Me.btnCetak.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCetak.UseVisualStyleBackColor = True
        '
        'btnTampil
        '
        Me.btnTampil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTampil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTampil.ForeColor = System.Drawing.Color.Black
        Me.btnTampil.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTampil.Location = New System.Drawing.Point(464, 109)
        Me.btnTampil.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnTampil.Name = "btnTampil"
        Me.btnTampil.Size = New System.Drawing.Size(116, 35)
        Me.btnTampil.TabIndex = 354
        Me.btnTampil.Text = "&Tampilkan"
        Me.btnTampil.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnTampil.UseVisualStyleBackColor = True
        '
        'btnCari
        '
        Me.btnCari.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCari.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCari.ForeColor = System.Drawing.Color.Black
        Me.btnCari.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCari.Location = New System.Drawing.Point(1150, 20)
        Me.btnCari.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnCari.Name = "btnCari"
        Me.btnCari.Size = New System.Drawing.Size(75, 35)
        Me.btnCari.TabIndex = 353
        Me.btnCari.Text = "&Cari"
        Me.btnCari.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCari.UseVisualStyleBackColor = True
        '
        't0
        '
        Me.t0.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t0.Location = New System.Drawing.Point(722, 20)
        Me.t0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t0.MaxLength = 10
        Me.t0.Name = "t0"
        Me.t0.Size = New System.Drawing.Size(32, 29)
        Me.t0.TabIndex = 331
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(128, 117)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(111, 25)
        Me.Label2.TabIndex = 330
        Me.Label2.Text = "TMT Pensiun"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(130, 72)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(114, 25)
        Me.Label1.TabIndex = 330
        Me.Label1.Text = "Jenis Jabatan"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(52, 26)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(190, 25)
        Me.Label4.TabIndex = 330
        Me.Label4.Text = "Unit/Perangkat Daerah"
        '
        'dt0
        '
        Me.dt0.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.dt0.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dt0.Location = New System.Drawing.Point(255, 109)
        Me.dt0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dt0.Name = "dt0"
        Me.dt0.Size = New System.Drawing.Size(149, 31)
        Me.dt0.TabIndex = 1
        '
        'cb0
        '
        Me.cb0.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cb0.FormattingEnabled = True
        Me.cb0.Items.AddRange(New Object() {"Semua", "Struktural", "Fungsional", "Pelaksana"})
        Me.cb0.Location = New System.Drawing.Point(255, 65)
        Me.cb0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cb0.Name = "cb0"
        Me.cb0.Size = New System.Drawing.Size(264, 33)
        Me.cb0.TabIndex = 0
        '
        'frm15_Pensiun
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1370, 749)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "frm15_Pensiun"
        Me.Text = "Daftar nominatif Pegawai Menjelang Purna Tugas"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pTop.ResumeLayout(False)
        Me.pTop.PerformLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me.grdPensiun, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.grpImport.ResumeLayout(False)
        Me.grpImport.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pTop As System.Windows.Forms.Panel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents grdPensiun As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents dt0 As System.Windows.Forms.DateTimePicker
    Friend WithEvents cb0 As System.Windows.Forms.ComboBox
    Friend WithEvents t0 As System.Windows.Forms.TextBox
    Friend WithEvents t1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnCetak As System.Windows.Forms.Button
    Friend WithEvents btnTampil As System.Windows.Forms.Button
    Friend WithEvents btnCari As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Progres As System.Windows.Forms.ProgressBar
    Friend WithEvents grpImport As System.Windows.Forms.GroupBox
    Friend WithEvents btnIn As System.Windows.Forms.Button
    Friend WithEvents chkAll As System.Windows.Forms.CheckBox
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents chk As System.Windows.Forms.CheckBox
    Friend WithEvents txNam As System.Windows.Forms.TextBox
    Friend WithEvents txNip As System.Windows.Forms.TextBox
End Class
