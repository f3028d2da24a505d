<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXaktif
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXaktif))
        Me.pTop = New System.Windows.Forms.Panel()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.cmb = New System.Windows.Forms.ComboBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.dt1 = New System.Windows.Forms.DateTimePicker()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.dt0 = New System.Windows.Forms.DateTimePicker()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.txt0 = New System.Windows.Forms.TextBox()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.lblIns = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.btBatal = New System.Windows.Forms.Button()
        Me.btSimpan = New System.Windows.Forms.Button()
        Me.lblNam = New System.Windows.Forms.Label()
        Me.pTop.SuspendLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.White
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Controls.Add(Me.Label21)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(694, 77)
        Me.pTop.TabIndex = 334
        '
        'PicX
        '
        Me.PicX.Image = My.Resources.Resources.LeftArrowWhite
        Me.PicX.Location = New System.Drawing.Point(8, 8)
        Me.PicX.Name = "PicX"
        Me.PicX.Size = New System.Drawing.Size(60, 60)
        Me.PicX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicX.TabIndex = 308
        Me.PicX.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 24.0!)
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(105, 6)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(549, 65)
        Me.Label21.TabIndex = 307
        Me.Label21.Text = "AKTIF DAN INAKTIF ASN"
        '
        'cmb
        '
        Me.cmb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb.FormattingEnabled = True
        Me.cmb.Items.AddRange(New Object() {"Jabatan Struktural", "Jabatan Fungsional Khusus", "Jabatan Fungsional Umum"})
        Me.cmb.Location = New System.Drawing.Point(236, 162)
        Me.cmb.Name = "cmb"
        Me.cmb.Size = New System.Drawing.Size(308, 28)
        Me.cmb.TabIndex = 438
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.White
        Me.Label100.Location = New System.Drawing.Point(161, 300)
        Me.Label100.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(58, 20)
        Me.Label100.TabIndex = 441
        Me.Label100.Text = "No. SK"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.White
        Me.Label97.Location = New System.Drawing.Point(375, 344)
        Me.Label97.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(40, 20)
        Me.Label97.TabIndex = 440
        Me.Label97.Text = "TGL"
        '
        'dt1
        '
        Me.dt1.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dt1.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dt1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt1.Location = New System.Drawing.Point(428, 341)
        Me.dt1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dt1.Name = "dt1"
        Me.dt1.Size = New System.Drawing.Size(115, 26)
        Me.dt1.TabIndex = 439
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.White
        Me.Label89.Location = New System.Drawing.Point(179, 344)
        Me.Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(40, 20)
        Me.Label89.TabIndex = 437
        Me.Label89.Text = "TMT"
        '
        'dt0
        '
        Me.dt0.CalendarMonthBackground = System.Drawing.Color.MintCream
        Me.dt0.CalendarTitleBackColor = System.Drawing.Color.MintCream
        Me.dt0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dt0.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt0.Location = New System.Drawing.Point(236, 341)
        Me.dt0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dt0.Name = "dt0"
        Me.dt0.Size = New System.Drawing.Size(115, 26)
        Me.dt0.TabIndex = 435
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.White
        Me.Label94.Location = New System.Drawing.Point(74, 165)
        Me.Label94.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(145, 20)
        Me.Label94.TabIndex = 436
        Me.Label94.Text = "Kedudukan Hukum"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt2
        '
        Me.txt2.BackColor = System.Drawing.Color.White
        Me.txt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2.Location = New System.Drawing.Point(236, 300)
        Me.txt2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt2.MaxLength = 100
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(308, 26)
        Me.txt2.TabIndex = 442
        '
        'txt0
        '
        Me.txt0.BackColor = System.Drawing.Color.White
        Me.txt0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt0.Location = New System.Drawing.Point(236, 204)
        Me.txt0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt0.MaxLength = 4
        Me.txt0.Name = "txt0"
        Me.txt0.Size = New System.Drawing.Size(64, 26)
        Me.txt0.TabIndex = 443
        '
        'txt1
        '
        Me.txt1.BackColor = System.Drawing.Color.White
        Me.txt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt1.Location = New System.Drawing.Point(308, 204)
        Me.txt1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt1.MaxLength = 200
        Me.txt1.Multiline = True
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(235, 81)
        Me.txt1.TabIndex = 444
        '
        'lblIns
        '
        Me.lblIns.AutoSize = True
        Me.lblIns.BackColor = System.Drawing.Color.Transparent
        Me.lblIns.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIns.ForeColor = System.Drawing.Color.White
        Me.lblIns.Location = New System.Drawing.Point(102, 210)
        Me.lblIns.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblIns.Name = "lblIns"
        Me.lblIns.Size = New System.Drawing.Size(117, 20)
        Me.lblIns.TabIndex = 445
        Me.lblIns.Text = "Instansi Tujuan"
        Me.lblIns.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'btBatal
        '
        Me.btBatal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btBatal.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btBatal.ForeColor = System.Drawing.Color.White
        Me.btBatal.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btBatal.ImageIndex = 3
        Me.btBatal.ImageList = Me.ImageList1
        Me.btBatal.Location = New System.Drawing.Point(428, 393)
        Me.btBatal.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btBatal.Name = "btBatal"
        Me.btBatal.Size = New System.Drawing.Size(116, 37)
        Me.btBatal.TabIndex = 447
        Me.btBatal.Text = "Batal"
        Me.btBatal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btBatal.UseVisualStyleBackColor = True
        '
        'btSimpan
        '
        Me.btSimpan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btSimpan.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.btSimpan.ForeColor = System.Drawing.Color.White
        Me.btSimpan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btSimpan.ImageIndex = 2
        Me.btSimpan.ImageList = Me.ImageList1
        Me.btSimpan.Location = New System.Drawing.Point(236, 393)
        Me.btSimpan.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btSimpan.Name = "btSimpan"
        Me.btSimpan.Size = New System.Drawing.Size(115, 37)
        Me.btSimpan.TabIndex = 446
        Me.btSimpan.Text = "Simpan"
        Me.btSimpan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btSimpan.UseVisualStyleBackColor = True
        '
        'lblNam
        '
        Me.lblNam.AutoSize = True
        Me.lblNam.BackColor = System.Drawing.Color.Transparent
        Me.lblNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblNam.ForeColor = System.Drawing.Color.White
        Me.lblNam.Location = New System.Drawing.Point(23, 100)
        Me.lblNam.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNam.Name = "lblNam"
        Me.lblNam.Size = New System.Drawing.Size(142, 25)
        Me.lblNam.TabIndex = 448
        Me.lblNam.Text = "Data ASN a.n. "
        Me.lblNam.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmXaktif
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(694, 478)
        Me.Controls.Add(Me.lblNam)
        Me.Controls.Add(Me.btBatal)
        Me.Controls.Add(Me.btSimpan)
        Me.Controls.Add(Me.lblIns)
        Me.Controls.Add(Me.txt1)
        Me.Controls.Add(Me.txt0)
        Me.Controls.Add(Me.txt2)
        Me.Controls.Add(Me.cmb)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.Label97)
        Me.Controls.Add(Me.dt1)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.dt0)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.pTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmXaktif"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmXaktif"
        Me.pTop.ResumeLayout(False)
        Me.pTop.PerformLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pTop As System.Windows.Forms.Panel
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents cmb As System.Windows.Forms.ComboBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents dt1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents dt0 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents txt0 As System.Windows.Forms.TextBox
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents lblIns As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents btBatal As System.Windows.Forms.Button
    Friend WithEvents btSimpan As System.Windows.Forms.Button
    Friend WithEvents lblNam As System.Windows.Forms.Label
End Class
