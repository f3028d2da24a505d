<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm74_TgsTam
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm74_TgsTam))
        Me.pTop = New System.Windows.Forms.Panel()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.chkVer = New System.Windows.Forms.CheckBox()
        Me.grdSKP = New System.Windows.Forms.DataGridView()
        Me.txtTabId = New System.Windows.Forms.TextBox()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.txt0 = New System.Windows.Forms.TextBox()
        Me.dtKeg = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbTgs = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BtPBB5 = New System.Windows.Forms.Button()
        Me.BtPBB4 = New System.Windows.Forms.Button()
        Me.BtPBB3 = New System.Windows.Forms.Button()
        Me.BtPBB2 = New System.Windows.Forms.Button()
        Me.BtPBB1 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.dt2 = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.dt1 = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cb = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtNip = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.pGrid = New System.Windows.Forms.Panel()
        Me.pTop.SuspendLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdSKP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pGrid.SuspendLayout()
        Me.SuspendLayout()
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(1358, 98)
        Me.pTop.TabIndex = 328
        '
        'PicX
        '
        Me.PicX.Image = My.Resources.Resources.LeftArrowWhite
        Me.PicX.Location = New System.Drawing.Point(5, 4)
        Me.PicX.Name = "PicX"
        Me.PicX.Size = New System.Drawing.Size(86, 85)
        Me.PicX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicX.TabIndex = 304
        Me.PicX.TabStop = False
        '
        'chkVer
        '
        Me.chkVer.AutoSize = True
        Me.chkVer.Location = New System.Drawing.Point(512, 150)
        Me.chkVer.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.chkVer.Name = "chkVer"
        Me.chkVer.Size = New System.Drawing.Size(226, 24)
        Me.chkVer.TabIndex = 352
        Me.chkVer.Text = "Disetujui Atasan Langsung"
        Me.chkVer.UseVisualStyleBackColor = True
        '
        'grdSKP
        '
        Me.grdSKP.AllowUserToAddRows = False
        Me.grdSKP.AllowUserToDeleteRows = False
        Me.grdSKP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdSKP.EnableHeadersVisualStyles = False
        Me.grdSKP.Location = New System.Drawing.Point(27, 25)
        Me.grdSKP.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grdSKP.Name = "grdSKP"
        Me.grdSKP.ReadOnly = True
        Me.grdSKP.Size = New System.Drawing.Size(1262, 286)
        Me.grdSKP.TabIndex = 340
        '
        'txtTabId
        '
        Me.txtTabId.Location = New System.Drawing.Point(580, 208)
        Me.txtTabId.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTabId.Name = "txtTabId"
        Me.txtTabId.Size = New System.Drawing.Size(13, 26)
        Me.txtTabId.TabIndex = 347
        '
        'txt1
        '
        Me.txt1.Location = New System.Drawing.Point(248, 107)
        Me.txt1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(803, 26)
        Me.txt1.TabIndex = 346
        '
        'txt0
        '
        Me.txt0.Location = New System.Drawing.Point(601, 208)
        Me.txt0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt0.Name = "txt0"
        Me.txt0.Size = New System.Drawing.Size(10, 26)
        Me.txt0.TabIndex = 345
        '
        'dtKeg
        '
        Me.dtKeg.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtKeg.Location = New System.Drawing.Point(248, 147)
        Me.dtKeg.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtKeg.Name = "dtKeg"
        Me.dtKeg.Size = New System.Drawing.Size(178, 26)
        Me.dtKeg.TabIndex = 333
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(56, 153)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(133, 20)
        Me.Label6.TabIndex = 344
        Me.Label6.Text = "Tanggal Kegiatan"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(54, 113)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(133, 20)
        Me.Label3.TabIndex = 343
        Me.Label3.Text = "Tugas Tambahan"
        '
        'cmbTgs
        '
        Me.cmbTgs.FormattingEnabled = True
        Me.cmbTgs.Items.AddRange(New Object() {"SURAT KEPUTUSAN BUPATI", "SURAT KEPUTUSAN KEPALA", "SURAT TUGAS", "LAINNYA"})
        Me.cmbTgs.Location = New System.Drawing.Point(248, 70)
        Me.cmbTgs.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbTgs.Name = "cmbTgs"
        Me.cmbTgs.Size = New System.Drawing.Size(466, 28)
        Me.cmbTgs.TabIndex = 332
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(54, 76)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 20)
        Me.Label2.TabIndex = 342
        Me.Label2.Text = "Jenis Tugas"
        '
        'BtPBB5
        '
        Me.BtPBB5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtPBB5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtPBB5.Location = New System.Drawing.Point(529, 203)
        Me.BtPBB5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtPBB5.Name = "BtPBB5"
        Me.BtPBB5.Size = New System.Drawing.Size(112, 35)
        Me.BtPBB5.TabIndex = 338
        Me.BtPBB5.Text = "&Hapus"
        Me.BtPBB5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtPBB5.UseVisualStyleBackColor = True
        '
        'BtPBB4
        '
        Me.BtPBB4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtPBB4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtPBB4.Location = New System.Drawing.Point(408, 203)
        Me.BtPBB4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtPBB4.Name = "BtPBB4"
        Me.BtPBB4.Size = New System.Drawing.Size(112, 35)
        Me.BtPBB4.TabIndex = 337
        Me.BtPBB4.Text = "&Batal"
        Me.BtPBB4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtPBB4.UseVisualStyleBackColor = True
        '
        'BtPBB3
        '
        Me.BtPBB3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtPBB3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtPBB3.Location = New System.Drawing.Point(287, 203)
        Me.BtPBB3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtPBB3.Name = "BtPBB3"
        Me.BtPBB3.Size = New System.Drawing.Size(112, 35)
        Me.BtPBB3.TabIndex = 336
        Me.BtPBB3.Text = "&Simpan"
        Me.BtPBB3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtPBB3.UseVisualStyleBackColor = True
        '
        'BtPBB2
        '
        Me.BtPBB2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtPBB2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtPBB2.Location = New System.Drawing.Point(165, 203)
        Me.BtPBB2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtPBB2.Name = "BtPBB2"
        Me.BtPBB2.Size = New System.Drawing.Size(112, 35)
        Me.BtPBB2.TabIndex = 335
        Me.BtPBB2.Text = "&Ubah"
        Me.BtPBB2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtPBB2.UseVisualStyleBackColor = True
        '
        'BtPBB1
        '
        Me.BtPBB1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtPBB1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtPBB1.Location = New System.Drawing.Point(43, 203)
        Me.BtPBB1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtPBB1.Name = "BtPBB1"
        Me.BtPBB1.Size = New System.Drawing.Size(112, 35)
        Me.BtPBB1.TabIndex = 334
        Me.BtPBB1.Text = "&Tambah"
        Me.BtPBB1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtPBB1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.dt2)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.dt1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.cb)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Location = New System.Drawing.Point(52, 15)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(946, 38)
        Me.Panel1.TabIndex = 353
        '
        'dt2
        '
        Me.dt2.Enabled = False
        Me.dt2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt2.Location = New System.Drawing.Point(710, 5)
        Me.dt2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dt2.Name = "dt2"
        Me.dt2.Size = New System.Drawing.Size(138, 26)
        Me.dt2.TabIndex = 349
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(674, 9)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(34, 20)
        Me.Label14.TabIndex = 348
        Me.Label14.Text = "s.d."
        '
        'dt1
        '
        Me.dt1.Enabled = False
        Me.dt1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt1.Location = New System.Drawing.Point(501, 5)
        Me.dt1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dt1.Name = "dt1"
        Me.dt1.Size = New System.Drawing.Size(145, 26)
        Me.dt1.TabIndex = 347
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(332, 8)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(131, 20)
        Me.Label4.TabIndex = 346
        Me.Label4.Text = "Waktu Penilaian :"
        '
        'cb
        '
        Me.cb.FormattingEnabled = True
        Me.cb.Location = New System.Drawing.Point(171, 5)
        Me.cb.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cb.Name = "cb"
        Me.cb.Size = New System.Drawing.Size(138, 28)
        Me.cb.TabIndex = 345
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(64, 8)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 20)
        Me.Label5.TabIndex = 344
        Me.Label5.Text = "Nomor :"
        '
        'txtNip
        '
        Me.txtNip.Location = New System.Drawing.Point(616, 208)
        Me.txtNip.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtNip.Name = "txtNip"
        Me.txtNip.Size = New System.Drawing.Size(10, 26)
        Me.txtNip.TabIndex = 354
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.BtPBB5)
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.txtNip)
        Me.Panel2.Controls.Add(Me.cmbTgs)
        Me.Panel2.Controls.Add(Me.txtTabId)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.txt0)
        Me.Panel2.Controls.Add(Me.chkVer)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.BtPBB4)
        Me.Panel2.Controls.Add(Me.dtKeg)
        Me.Panel2.Controls.Add(Me.BtPBB3)
        Me.Panel2.Controls.Add(Me.BtPBB2)
        Me.Panel2.Controls.Add(Me.txt1)
        Me.Panel2.Controls.Add(Me.BtPBB1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 98)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1358, 266)
        Me.Panel2.TabIndex = 355
        '
        'pGrid
        '
        Me.pGrid.Controls.Add(Me.grdSKP)
        Me.pGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pGrid.Location = New System.Drawing.Point(0, 364)
        Me.pGrid.Name = "pGrid"
        Me.pGrid.Size = New System.Drawing.Size(1358, 424)
        Me.pGrid.TabIndex = 356
        '
        'frm74_TgsTam
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(1358, 788)
        Me.Controls.Add(Me.pGrid)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm74_TgsTam"
        Me.Text = " "
        Me.pTop.ResumeLayout(False)
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdSKP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.pGrid.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pTop As System.Windows.Forms.Panel
    Friend WithEvents chkVer As System.Windows.Forms.CheckBox
    Friend WithEvents grdSKP As System.Windows.Forms.DataGridView
    Friend WithEvents txtTabId As System.Windows.Forms.TextBox
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents txt0 As System.Windows.Forms.TextBox
    Friend WithEvents dtKeg As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbTgs As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BtPBB5 As System.Windows.Forms.Button
    Friend WithEvents BtPBB4 As System.Windows.Forms.Button
    Friend WithEvents BtPBB3 As System.Windows.Forms.Button
    Friend WithEvents BtPBB2 As System.Windows.Forms.Button
    Friend WithEvents BtPBB1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents dt2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents dt1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cb As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtNip As System.Windows.Forms.TextBox
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents pGrid As System.Windows.Forms.Panel
End Class
