<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm16_IPP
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm16_IPP))
        Me.pTop = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblSkor = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.btnCetak = New System.Windows.Forms.Button()
        Me.tC2 = New System.Windows.Forms.TextBox()
        Me.chkUPT = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbTh = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbJns = New System.Windows.Forms.ComboBox()
        Me.btnC0 = New System.Windows.Forms.Button()
        Me.btnTampil0 = New System.Windows.Forms.Button()
        Me.tKey = New System.Windows.Forms.TextBox()
        Me.TC3 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.tC1 = New System.Windows.Forms.TextBox()
        Me.tC0 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.DGV0 = New System.Windows.Forms.DataGridView()
        Me.pTop.SuspendLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.DGV0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.pTop.Controls.Add(Me.Label1)
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(1310, 96)
        Me.pTop.TabIndex = 232
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri Light", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(114, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(849, 59)
        Me.Label1.TabIndex = 306
        Me.Label1.Text = "Index Profesionalitas Aparatur Sipil Negara"
        '
        'PicX
        '
        Me.PicX.Image = My.Resources.Resources.LeftArrowWhite
        Me.PicX.Location = New System.Drawing.Point(4, 5)
        Me.PicX.Name = "PicX"
        Me.PicX.Size = New System.Drawing.Size(86, 85)
        Me.PicX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicX.TabIndex = 304
        Me.PicX.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(14, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Panel1.Controls.Add(Me.lblSkor)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.btnCetak)
        Me.Panel1.Controls.Add(Me.tC2)
        Me.Panel1.Controls.Add(Me.chkUPT)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.cmbTh)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.cmbJns)
        Me.Panel1.Controls.Add(Me.btnC0)
        Me.Panel1.Controls.Add(Me.btnTampil0)
        Me.Panel1.Controls.Add(Me.tKey)
        Me.Panel1.Controls.Add(Me.TC3)
        Me.Panel1.Controls.Add(Me.Label58)
        Me.Panel1.Controls.Add(Me.Label50)
        Me.Panel1.Controls.Add(Me.tC1)
        Me.Panel1.Controls.Add(Me.tC0)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 96)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1310, 165)
        Me.Panel1.TabIndex = 233
        '
        'lblSkor
        '
        Me.lblSkor.AutoSize = True
        Me.lblSkor.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.lblSkor.ForeColor = System.Drawing.Color.White
        Me.lblSkor.Location = New System.Drawing.Point(1001, 22)
        Me.lblSkor.Name = "lblSkor"
        Me.lblSkor.Size = New System.Drawing.Size(55, 54)
        Me.lblSkor.TabIndex = 412
        Me.lblSkor.Text = "--"
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.ImageIndex = 5
        Me.Button1.ImageList = Me.ImageList1
        Me.Button1.Location = New System.Drawing.Point(526, 55)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(99, 41)
        Me.Button1.TabIndex = 411
        Me.Button1.Text = "Semua"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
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
        'btnCetak
        '
        Me.btnCetak.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCetak.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCetak.ForeColor = System.Drawing.Color.White
        Me.btnCetak.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCetak.ImageIndex = 6
        Me.btnCetak.ImageList = Me.ImageList1
        Me.btnCetak.Location = New System.Drawing.Point(1010, 99)
        Me.btnCetak.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnCetak.Name = "btnCetak"
        Me.btnCetak.Size = New System.Drawing.Size(142, 41)
        Me.btnCetak.TabIndex = 410
        Me.btnCetak.Text = "Cetak"
        Me.btnCetak.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCetak.UseVisualStyleBackColor = True
        '
        'tC2
        '
        Me.tC2.BackColor = System.Drawing.Color.White
        Me.tC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tC2.Location = New System.Drawing.Point(112, 58)
        Me.tC2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tC2.Multiline = True
        Me.tC2.Name = "tC2"
        Me.tC2.ReadOnly = True
        Me.tC2.Size = New System.Drawing.Size(387, 64)
        Me.tC2.TabIndex = 396
        '
        'chkUPT
        '
        Me.chkUPT.AutoSize = True
        Me.chkUPT.ForeColor = System.Drawing.Color.White
        Me.chkUPT.Location = New System.Drawing.Point(113, 131)
        Me.chkUPT.Name = "chkUPT"
        Me.chkUPT.Size = New System.Drawing.Size(215, 24)
        Me.chkUPT.TabIndex = 409
        Me.chkUPT.Text = "Dengan UPT dibawahnya"
        Me.chkUPT.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(751, 61)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 20)
        Me.Label3.TabIndex = 408
        Me.Label3.Text = "Pilih Tahun"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbTh
        '
        Me.cmbTh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTh.FormattingEnabled = True
        Me.cmbTh.Items.AddRange(New Object() {"2019", "2018", "2017"})
        Me.cmbTh.Location = New System.Drawing.Point(844, 58)
        Me.cmbTh.Name = "cmbTh"
        Me.cmbTh.Size = New System.Drawing.Size(128, 28)
        Me.cmbTh.TabIndex = 407
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(584, 25)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(108, 20)
        Me.Label2.TabIndex = 406
        Me.Label2.Text = "Jenis Jabatan"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbJns
        '
        Me.cmbJns.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbJns.FormattingEnabled = True
        Me.cmbJns.Items.AddRange(New Object() {"Semua", "Struktural", "Fungsional Tertentu", "Pelaksana"})
        Me.cmbJns.Location = New System.Drawing.Point(705, 22)
        Me.cmbJns.Name = "cmbJns"
        Me.cmbJns.Size = New System.Drawing.Size(267, 28)
        Me.cmbJns.TabIndex = 405
        '
        'btnC0
        '
        Me.btnC0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnC0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnC0.ForeColor = System.Drawing.Color.White
        Me.btnC0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnC0.ImageIndex = 5
        Me.btnC0.ImageList = Me.ImageList1
        Me.btnC0.Location = New System.Drawing.Point(66, 90)
        Me.btnC0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnC0.Name = "btnC0"
        Me.btnC0.Size = New System.Drawing.Size(33, 32)
        Me.btnC0.TabIndex = 404
        Me.btnC0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnC0.UseVisualStyleBackColor = True
        '
        'btnTampil0
        '
        Me.btnTampil0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTampil0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTampil0.ForeColor = System.Drawing.Color.White
        Me.btnTampil0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTampil0.ImageIndex = 5
        Me.btnTampil0.ImageList = Me.ImageList1
        Me.btnTampil0.Location = New System.Drawing.Point(379, 8)
        Me.btnTampil0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnTampil0.Name = "btnTampil0"
        Me.btnTampil0.Size = New System.Drawing.Size(120, 41)
        Me.btnTampil0.TabIndex = 403
        Me.btnTampil0.Text = "Tampilkan"
        Me.btnTampil0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnTampil0.UseVisualStyleBackColor = True
        '
        'tKey
        '
        Me.tKey.BackColor = System.Drawing.Color.White
        Me.tKey.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tKey.Location = New System.Drawing.Point(428, 73)
        Me.tKey.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tKey.MaxLength = 50
        Me.tKey.Name = "tKey"
        Me.tKey.ReadOnly = True
        Me.tKey.Size = New System.Drawing.Size(43, 26)
        Me.tKey.TabIndex = 402
        '
        'TC3
        '
        Me.TC3.BackColor = System.Drawing.Color.White
        Me.TC3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TC3.Location = New System.Drawing.Point(586, 106)
        Me.TC3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TC3.MaxLength = 50
        Me.TC3.Name = "TC3"
        Me.TC3.Size = New System.Drawing.Size(387, 26)
        Me.TC3.TabIndex = 401
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Location = New System.Drawing.Point(522, 109)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(51, 20)
        Me.Label58.TabIndex = 400
        Me.Label58.Text = "Nama"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(27, 58)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(78, 20)
        Me.Label50.TabIndex = 399
        Me.Label50.Text = "Unit Kerja"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tC1
        '
        Me.tC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tC1.Location = New System.Drawing.Point(82, 90)
        Me.tC1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tC1.MaxLength = 3
        Me.tC1.Name = "tC1"
        Me.tC1.Size = New System.Drawing.Size(10, 26)
        Me.tC1.TabIndex = 398
        '
        'tC0
        '
        Me.tC0.BackColor = System.Drawing.Color.White
        Me.tC0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tC0.Location = New System.Drawing.Point(112, 22)
        Me.tC0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tC0.MaxLength = 18
        Me.tC0.Name = "tC0"
        Me.tC0.Size = New System.Drawing.Size(200, 26)
        Me.tC0.TabIndex = 394
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(31, 25)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(73, 20)
        Me.Label9.TabIndex = 393
        Me.Label9.Text = "NIP Baru"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.DGV0)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 261)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1310, 244)
        Me.Panel2.TabIndex = 234
        '
        'DGV0
        '
        Me.DGV0.AllowUserToAddRows = False
        Me.DGV0.AllowUserToDeleteRows = False
        Me.DGV0.BackgroundColor = System.Drawing.Color.Honeydew
        Me.DGV0.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV0.EnableHeadersVisualStyles = False
        Me.DGV0.Location = New System.Drawing.Point(0, 0)
        Me.DGV0.Name = "DGV0"
        Me.DGV0.ReadOnly = True
        Me.DGV0.RowTemplate.Height = 28
        Me.DGV0.Size = New System.Drawing.Size(1310, 244)
        Me.DGV0.TabIndex = 0
        '
        'frm16_IPP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1310, 505)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm16_IPP"
        Me.Text = "Rekap Profesionalitas Aparatur Sipil Negara"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pTop.ResumeLayout(False)
        Me.pTop.PerformLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.DGV0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pTop As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents DGV0 As System.Windows.Forms.DataGridView
    Friend WithEvents tKey As System.Windows.Forms.TextBox
    Friend WithEvents TC3 As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents tC1 As System.Windows.Forms.TextBox
    Friend WithEvents tC2 As System.Windows.Forms.TextBox
    Friend WithEvents tC0 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents btnC0 As System.Windows.Forms.Button
    Friend WithEvents btnTampil0 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbJns As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbTh As System.Windows.Forms.ComboBox
    Friend WithEvents chkUPT As System.Windows.Forms.CheckBox
    Friend WithEvents btnCetak As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lblSkor As System.Windows.Forms.Label
End Class
