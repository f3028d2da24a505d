<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm14_Duk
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm14_Duk))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel60 = New System.Windows.Forms.Panel()
        Me.btnCari = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.prog = New System.Windows.Forms.ProgressBar()
        Me.chk = New System.Windows.Forms.CheckBox()
        Me.cb2 = New System.Windows.Forms.ComboBox()
        Me.cb1 = New System.Windows.Forms.ComboBox()
        Me.cb0 = New System.Windows.Forms.ComboBox()
        Me.btnCetak = New System.Windows.Forms.Button()
        Me.btnPar0 = New System.Windows.Forms.Button()
        Me.tSD1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tSD0 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PgrdDuk = New System.Windows.Forms.Panel()
        Me.grdDuk = New System.Windows.Forms.DataGridView()
        Me.pTop = New System.Windows.Forms.Panel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.PgrdDuk.SuspendLayout()
        CType(Me.grdDuk, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pTop.SuspendLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(14, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Panel60)
        Me.Panel2.Controls.Add(Me.btnCari)
        Me.Panel2.Controls.Add(Me.prog)
        Me.Panel2.Controls.Add(Me.chk)
        Me.Panel2.Controls.Add(Me.cb2)
        Me.Panel2.Controls.Add(Me.cb1)
        Me.Panel2.Controls.Add(Me.cb0)
        Me.Panel2.Controls.Add(Me.btnCetak)
        Me.Panel2.Controls.Add(Me.btnPar0)
        Me.Panel2.Controls.Add(Me.tSD1)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.tSD0)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1340, 214)
        Me.Panel2.TabIndex = 331
        '
        'Panel60
        '
        Me.Panel60.BackColor = System.Drawing.Color.White
        Me.Panel60.Location = New System.Drawing.Point(214, 59)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(600, 1)
        Me.Panel60.TabIndex = 387
        '
        'btnCari
        '
        Me.btnCari.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCari.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCari.ForeColor = System.Drawing.Color.White
        Me.btnCari.ImageIndex = 5
        Me.btnCari.ImageList = Me.ImageList1
        Me.btnCari.Location = New System.Drawing.Point(841, 27)
        Me.btnCari.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnCari.Name = "btnCari"
        Me.btnCari.Size = New System.Drawing.Size(36, 35)
        Me.btnCari.TabIndex = 358
        Me.btnCari.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCari.UseVisualStyleBackColor = True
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
        '
        'prog
        '
        Me.prog.Location = New System.Drawing.Point(33, 166)
        Me.prog.Name = "prog"
        Me.prog.Size = New System.Drawing.Size(781, 31)
        Me.prog.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.prog.TabIndex = 357
        Me.prog.Visible = False
        '
        'chk
        '
        Me.chk.AutoSize = True
        Me.chk.ForeColor = System.Drawing.Color.White
        Me.chk.Location = New System.Drawing.Point(574, 77)
        Me.chk.Name = "chk"
        Me.chk.Size = New System.Drawing.Size(224, 24)
        Me.chk.TabIndex = 356
        Me.chk.Text = "Tampil dg Unit dibawahnya"
        Me.chk.UseVisualStyleBackColor = True
        '
        'cb2
        '
        Me.cb2.BackColor = System.Drawing.Color.FromArgb(CType(CType(14, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.cb2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cb2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb2.ForeColor = System.Drawing.Color.White
        Me.cb2.FormattingEnabled = True
        Me.cb2.Items.AddRange(New Object() {"SEMUA", "STRUKTURAL", "FUNGSIONAL TERTENTU", "FUNGSIONAL UMUM"})
        Me.cb2.Location = New System.Drawing.Point(574, 115)
        Me.cb2.Name = "cb2"
        Me.cb2.Size = New System.Drawing.Size(240, 33)
        Me.cb2.TabIndex = 355
        '
        'cb1
        '
        Me.cb1.BackColor = System.Drawing.Color.FromArgb(CType(CType(14, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.cb1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cb1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb1.ForeColor = System.Drawing.Color.White
        Me.cb1.FormattingEnabled = True
        Me.cb1.Items.AddRange(New Object() {"SEMUA", "CPNS", "PNS", "PPPK"})
        Me.cb1.Location = New System.Drawing.Point(213, 115)
        Me.cb1.Name = "cb1"
        Me.cb1.Size = New System.Drawing.Size(192, 33)
        Me.cb1.TabIndex = 355
        '
        'cb0
        '
        Me.cb0.BackColor = System.Drawing.Color.FromArgb(CType(CType(14, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.cb0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cb0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb0.ForeColor = System.Drawing.Color.White
        Me.cb0.FormattingEnabled = True
        Me.cb0.Items.AddRange(New Object() {"Pangkat", "NIP", "NAMA"})
        Me.cb0.Location = New System.Drawing.Point(214, 72)
        Me.cb0.Name = "cb0"
        Me.cb0.Size = New System.Drawing.Size(192, 33)
        Me.cb0.TabIndex = 355
        '
        'btnCetak
        '
        Me.btnCetak.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCetak.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCetak.ForeColor = System.Drawing.Color.White
        Me.btnCetak.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCetak.ImageIndex = 6
        Me.btnCetak.ImageList = Me.ImageList1
        Me.btnCetak.Location = New System.Drawing.Point(989, 111)
        Me.btnCetak.Name = "btnCetak"
        Me.btnCetak.Size = New System.Drawing.Size(136, 42)
        Me.btnCetak.TabIndex = 353
        Me.btnCetak.Text = "Cetak"
        Me.btnCetak.UseVisualStyleBackColor = True
        '
        'btnPar0
        '
        Me.btnPar0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPar0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPar0.ForeColor = System.Drawing.Color.White
        Me.btnPar0.Location = New System.Drawing.Point(841, 111)
        Me.btnPar0.Name = "btnPar0"
        Me.btnPar0.Size = New System.Drawing.Size(131, 42)
        Me.btnPar0.TabIndex = 354
        Me.btnPar0.Text = "Tampilkan"
        Me.btnPar0.UseVisualStyleBackColor = True
        '
        'tSD1
        '
        Me.tSD1.BackColor = System.Drawing.Color.FromArgb(CType(CType(14, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.tSD1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tSD1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tSD1.ForeColor = System.Drawing.Color.White
        Me.tSD1.Location = New System.Drawing.Point(214, 33)
        Me.tSD1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tSD1.MaxLength = 10
        Me.tSD1.Name = "tSD1"
        Me.tSD1.ReadOnly = True
        Me.tSD1.Size = New System.Drawing.Size(600, 24)
        Me.tSD1.TabIndex = 320
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(423, 120)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(123, 25)
        Me.Label3.TabIndex = 322
        Me.Label3.Text = "Jenis Jabatan :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(110, 32)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 25)
        Me.Label6.TabIndex = 323
        Me.Label6.Text = "Unit Kerja :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(50, 77)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(156, 25)
        Me.Label1.TabIndex = 322
        Me.Label1.Text = "Urut Berdasarkan :"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(28, 120)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(178, 25)
        Me.Label10.TabIndex = 321
        Me.Label10.Text = "Status Kepegawaian :"
        '
        'tSD0
        '
        Me.tSD0.BackColor = System.Drawing.Color.White
        Me.tSD0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tSD0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tSD0.Location = New System.Drawing.Point(880, 114)
        Me.tSD0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tSD0.MaxLength = 10
        Me.tSD0.Name = "tSD0"
        Me.tSD0.ReadOnly = True
        Me.tSD0.Size = New System.Drawing.Size(20, 31)
        Me.tSD0.TabIndex = 320
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PgrdDuk)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 96)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1340, 587)
        Me.Panel1.TabIndex = 332
        '
        'PgrdDuk
        '
        Me.PgrdDuk.BackColor = System.Drawing.Color.FromArgb(CType(CType(14, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.PgrdDuk.Controls.Add(Me.grdDuk)
        Me.PgrdDuk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PgrdDuk.Location = New System.Drawing.Point(0, 214)
        Me.PgrdDuk.Name = "PgrdDuk"
        Me.PgrdDuk.Size = New System.Drawing.Size(1340, 373)
        Me.PgrdDuk.TabIndex = 332
        '
        'grdDuk
        '
        Me.grdDuk.AllowUserToAddRows = False
        Me.grdDuk.AllowUserToDeleteRows = False
        Me.grdDuk.BackgroundColor = System.Drawing.Color.Honeydew
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdDuk.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.grdDuk.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdDuk.EnableHeadersVisualStyles = False
        Me.grdDuk.Location = New System.Drawing.Point(64, 50)
        Me.grdDuk.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grdDuk.Name = "grdDuk"
        Me.grdDuk.ReadOnly = True
        Me.grdDuk.Size = New System.Drawing.Size(863, 263)
        Me.grdDuk.TabIndex = 309
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.pTop.Controls.Add(Me.Label42)
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(1340, 96)
        Me.pTop.TabIndex = 329
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Segoe UI", 24.0!)
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(118, 12)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(344, 65)
        Me.Label42.TabIndex = 308
        Me.Label42.Text = "Daftar Pegawai"
        '
        'PicX
        '
        Me.PicX.Image = My.Resources.Resources.LeftArrowWhite
        Me.PicX.Location = New System.Drawing.Point(10, 6)
        Me.PicX.Name = "PicX"
        Me.PicX.Size = New System.Drawing.Size(86, 85)
        Me.PicX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicX.TabIndex = 307
        Me.PicX.TabStop = False
        '
        'frm14_Duk
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1340, 683)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm14_Duk"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Daftar Nominatif Pegawai berdasarkan Pangkat, NIP atau Nama"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.PgrdDuk.ResumeLayout(False)
        CType(Me.grdDuk, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pTop.ResumeLayout(False)
        Me.pTop.PerformLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnPar0 As System.Windows.Forms.Button
    Friend WithEvents tSD1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tSD0 As System.Windows.Forms.TextBox
    Friend WithEvents cb2 As System.Windows.Forms.ComboBox
    Friend WithEvents cb1 As System.Windows.Forms.ComboBox
    Friend WithEvents cb0 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents grdDuk As System.Windows.Forms.DataGridView
    Friend WithEvents chk As System.Windows.Forms.CheckBox
    Friend WithEvents prog As System.Windows.Forms.ProgressBar
    Friend WithEvents PgrdDuk As System.Windows.Forms.Panel
    Friend WithEvents btnCetak As System.Windows.Forms.Button
    Friend WithEvents btnCari As System.Windows.Forms.Button
    Friend WithEvents pTop As System.Windows.Forms.Panel
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Panel60 As System.Windows.Forms.Panel

End Class
