<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm63_Kurikulum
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
        Me.lblJenjang = New System.Windows.Forms.Label()
        Me.cmbJenjang = New System.Windows.Forms.ComboBox()
        Me.lbl0 = New System.Windows.Forms.Label()
        Me.txt0 = New System.Windows.Forms.TextBox()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.txt3 = New System.Windows.Forms.TextBox()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.txt4 = New System.Windows.Forms.TextBox()
        Me.btnTambah = New System.Windows.Forms.Button()
        Me.btnUbah = New System.Windows.Forms.Button()
        Me.btnSimpan = New System.Windows.Forms.Button()
        Me.btnBatal = New System.Windows.Forms.Button()
        Me.btnHapus = New System.Windows.Forms.Button()
        Me.pGRD = New System.Windows.Forms.Panel()
        Me.grd = New System.Windows.Forms.DataGridView()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pTop.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pGRD.SuspendLayout()
        Me.SuspendLayout()
        '
        'pTop
        '
        Me.pTop.Controls.Add(Me.lblHeader)
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.BackColor = System.Drawing.Color.DarkSlateGray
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
        Me.lblHeader.Text = "| Kurikulum"
        Me.lblHeader.Name = "lblHeader"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnHapus)
        Me.Panel1.Controls.Add(Me.btnBatal)
        Me.Panel1.Controls.Add(Me.btnSimpan)
        Me.Panel1.Controls.Add(Me.btnUbah)
        Me.Panel1.Controls.Add(Me.btnTambah)
        Me.Panel1.Controls.Add(Me.txt4)
        Me.Panel1.Controls.Add(Me.lbl4)
        Me.Panel1.Controls.Add(Me.txt3)
        Me.Panel1.Controls.Add(Me.lbl3)
        Me.Panel1.Controls.Add(Me.txt2)
        Me.Panel1.Controls.Add(Me.lbl2)
        Me.Panel1.Controls.Add(Me.txt1)
        Me.Panel1.Controls.Add(Me.lbl1)
        Me.Panel1.Controls.Add(Me.txt0)
        Me.Panel1.Controls.Add(Me.lbl0)
        Me.Panel1.Controls.Add(Me.cmbJenjang)
        Me.Panel1.Controls.Add(Me.lblJenjang)
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 98)
        Me.Panel1.Size = New System.Drawing.Size(1300, 200)
        Me.Panel1.TabIndex = 1
        Me.Panel1.Name = "Panel1"
        '
        'lblJenjang
        '
        Me.lblJenjang.Location = New System.Drawing.Point(10, 10)
        Me.lblJenjang.Size = New System.Drawing.Size(130, 26)
        Me.lblJenjang.Text = "Jenjang"
        Me.lblJenjang.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblJenjang.ForeColor = System.Drawing.Color.White
        Me.lblJenjang.Name = "lblJenjang"
        '
        'cmbJenjang
        '
        Me.cmbJenjang.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbJenjang.Items.AddRange(New Object() {"SD", "SMP"})
        Me.cmbJenjang.Location = New System.Drawing.Point(145, 10)
        Me.cmbJenjang.Size = New System.Drawing.Size(120, 28)
        Me.cmbJenjang.TabIndex = 0
        Me.cmbJenjang.Name = "cmbJenjang"
        '
        'lbl0
        '
        Me.lbl0.Location = New System.Drawing.Point(10, 50)
        Me.lbl0.Size = New System.Drawing.Size(130, 26)
        Me.lbl0.Text = "Kode"
        Me.lbl0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl0.ForeColor = System.Drawing.Color.White
        Me.lbl0.Name = "lbl0"
        '
        'txt0
        '
        Me.txt0.Location = New System.Drawing.Point(145, 50)
        Me.txt0.Size = New System.Drawing.Size(120, 26)
        Me.txt0.TabIndex = 1
        Me.txt0.Name = "txt0"
        '
        'lbl1
        '
        Me.lbl1.Location = New System.Drawing.Point(10, 85)
        Me.lbl1.Size = New System.Drawing.Size(130, 26)
        Me.lbl1.Text = "Mata Pelajaran"
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl1.ForeColor = System.Drawing.Color.White
        Me.lbl1.Name = "lbl1"
        '
        'txt1
        '
        Me.txt1.Location = New System.Drawing.Point(145, 85)
        Me.txt1.Size = New System.Drawing.Size(400, 26)
        Me.txt1.TabIndex = 2
        Me.txt1.Name = "txt1"
        '
        'lbl2
        '
        Me.lbl2.Location = New System.Drawing.Point(10, 120)
        Me.lbl2.Size = New System.Drawing.Size(130, 26)
        Me.lbl2.Text = "Jam"
        Me.lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl2.ForeColor = System.Drawing.Color.White
        Me.lbl2.Name = "lbl2"
        '
        'txt2
        '
        Me.txt2.Location = New System.Drawing.Point(145, 120)
        Me.txt2.Size = New System.Drawing.Size(80, 26)
        Me.txt2.TabIndex = 3
        Me.txt2.Name = "txt2"
        '
        'lbl3
        '
        Me.lbl3.Location = New System.Drawing.Point(230, 120)
        Me.lbl3.Size = New System.Drawing.Size(80, 26)
        Me.lbl3.Text = "Kelas 8"
        Me.lbl3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl3.ForeColor = System.Drawing.Color.White
        Me.lbl3.Name = "lbl3"
        '
        'txt3
        '
        Me.txt3.Location = New System.Drawing.Point(315, 120)
        Me.txt3.Size = New System.Drawing.Size(80, 26)
        Me.txt3.TabIndex = 4
        Me.txt3.Name = "txt3"
        '
        'lbl4
        '
        Me.lbl4.Location = New System.Drawing.Point(400, 120)
        Me.lbl4.Size = New System.Drawing.Size(80, 26)
        Me.lbl4.Text = "Kelas 9"
        Me.lbl4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl4.ForeColor = System.Drawing.Color.White
        Me.lbl4.Name = "lbl4"
        '
        'txt4
        '
        Me.txt4.Location = New System.Drawing.Point(485, 120)
        Me.txt4.Size = New System.Drawing.Size(80, 26)
        Me.txt4.TabIndex = 5
        Me.txt4.Name = "txt4"
        '
        'btnTambah
        '
        Me.btnTambah.Location = New System.Drawing.Point(145, 158)
        Me.btnTambah.Size = New System.Drawing.Size(110, 34)
        Me.btnTambah.TabIndex = 10
        Me.btnTambah.Text = "&Tambah"
        Me.btnTambah.UseVisualStyleBackColor = True
        Me.btnTambah.Name = "btnTambah"
        '
        'btnUbah
        '
        Me.btnUbah.Location = New System.Drawing.Point(260, 158)
        Me.btnUbah.Size = New System.Drawing.Size(110, 34)
        Me.btnUbah.TabIndex = 11
        Me.btnUbah.Text = "&Ubah"
        Me.btnUbah.UseVisualStyleBackColor = True
        Me.btnUbah.Name = "btnUbah"
        '
        'btnSimpan
        '
        Me.btnSimpan.Location = New System.Drawing.Point(375, 158)
        Me.btnSimpan.Size = New System.Drawing.Size(110, 34)
        Me.btnSimpan.TabIndex = 12
        Me.btnSimpan.Text = "&Simpan"
        Me.btnSimpan.UseVisualStyleBackColor = True
        Me.btnSimpan.Name = "btnSimpan"
        '
        'btnBatal
        '
        Me.btnBatal.Location = New System.Drawing.Point(490, 158)
        Me.btnBatal.Size = New System.Drawing.Size(110, 34)
        Me.btnBatal.TabIndex = 13
        Me.btnBatal.Text = "&Batal"
        Me.btnBatal.UseVisualStyleBackColor = True
        Me.btnBatal.Name = "btnBatal"
        '
        'btnHapus
        '
        Me.btnHapus.Location = New System.Drawing.Point(605, 158)
        Me.btnHapus.Size = New System.Drawing.Size(110, 34)
        Me.btnHapus.TabIndex = 14
        Me.btnHapus.Text = "&Hapus"
        Me.btnHapus.UseVisualStyleBackColor = True
        Me.btnHapus.Name = "btnHapus"
        '
        'pGRD
        '
        Me.pGRD.Controls.Add(Me.grd)
        Me.pGRD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pGRD.Location = New System.Drawing.Point(0, 298)
        Me.pGRD.Size = New System.Drawing.Size(1300, 400)
        Me.pGRD.TabIndex = 2
        Me.pGRD.Name = "pGRD"
        '
        'grd
        '
        Me.grd.AllowUserToAddRows = False
        Me.grd.AllowUserToDeleteRows = False
        Me.grd.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.grd.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd.EnableHeadersVisualStyles = False
        Me.grd.Location = New System.Drawing.Point(20, 10)
        Me.grd.ReadOnly = True
        Me.grd.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd.Size = New System.Drawing.Size(1260, 380)
        Me.grd.TabIndex = 0
        Me.grd.Name = "grd"
        '
        'frm63_Kurikulum
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1300, 698)
        Me.Controls.Add(Me.pGRD)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pTop)
        Me.Name = "frm63_Kurikulum"
        Me.Text = "Kurikulum"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pTop.ResumeLayout(False)
        Me.pTop.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pGRD.ResumeLayout(False)
        Me.pGRD.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pTop As System.Windows.Forms.Panel
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblJenjang As System.Windows.Forms.Label
    Friend WithEvents cmbJenjang As System.Windows.Forms.ComboBox
    Friend WithEvents lbl0 As System.Windows.Forms.Label
    Friend WithEvents txt0 As System.Windows.Forms.TextBox
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents btnTambah As System.Windows.Forms.Button
    Friend WithEvents btnUbah As System.Windows.Forms.Button
    Friend WithEvents btnSimpan As System.Windows.Forms.Button
    Friend WithEvents btnBatal As System.Windows.Forms.Button
    Friend WithEvents btnHapus As System.Windows.Forms.Button
    Friend WithEvents pGRD As System.Windows.Forms.Panel
    Friend WithEvents grd As System.Windows.Forms.DataGridView
End Class
