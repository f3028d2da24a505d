<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm73_SKPPrestasiKerja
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtA1 = New System.Windows.Forms.TextBox()
        Me.btnCari = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtA0 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtA2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtA3 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtA4 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtA5 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cmbTahun = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtNPK = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtKrit = New System.Windows.Forms.TextBox()
        Me.btnCetak = New System.Windows.Forms.Button()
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
        Me.pTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(79, Byte), Integer))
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
        Me.lblHeader.Text = "| Prestasi Kerja Pegawai"
        Me.lblHeader.Name = "lblHeader"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnCetak)
        Me.Panel1.Controls.Add(Me.txtKrit)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.txtNPK)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.cmbTahun)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.txtA5)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtA4)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtA3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtA2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtA0)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.btnCari)
        Me.Panel1.Controls.Add(Me.txtA1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 98)
        Me.Panel1.Size = New System.Drawing.Size(1300, 230)
        Me.Panel1.TabIndex = 1
        Me.Panel1.Name = "Panel1"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Size = New System.Drawing.Size(130, 26)
        Me.Label1.Text = "N I P"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Name = "Label1"
        '
        'txtA1
        '
        Me.txtA1.Location = New System.Drawing.Point(145, 10)
        Me.txtA1.Size = New System.Drawing.Size(200, 26)
        Me.txtA1.TabIndex = 0
        Me.txtA1.ReadOnly = True
        Me.txtA1.Name = "txtA1"
        '
        'btnCari
        '
        Me.btnCari.Location = New System.Drawing.Point(350, 6)
        Me.btnCari.Size = New System.Drawing.Size(50, 34)
        Me.btnCari.TabIndex = 1
        Me.btnCari.Text = "..."
        Me.btnCari.UseVisualStyleBackColor = True
        Me.btnCari.Name = "btnCari"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 45)
        Me.Label2.Size = New System.Drawing.Size(130, 26)
        Me.Label2.Text = "Nama"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2.Name = "Label2"
        '
        'txtA0
        '
        Me.txtA0.Location = New System.Drawing.Point(145, 45)
        Me.txtA0.Size = New System.Drawing.Size(400, 26)
        Me.txtA0.TabIndex = 2
        Me.txtA0.ReadOnly = True
        Me.txtA0.Name = "txtA0"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(10, 80)
        Me.Label3.Size = New System.Drawing.Size(130, 26)
        Me.Label3.Text = "Pangkat"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Name = "Label3"
        '
        'txtA2
        '
        Me.txtA2.Location = New System.Drawing.Point(145, 80)
        Me.txtA2.Size = New System.Drawing.Size(250, 26)
        Me.txtA2.TabIndex = 3
        Me.txtA2.ReadOnly = True
        Me.txtA2.Name = "txtA2"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(400, 80)
        Me.Label4.Size = New System.Drawing.Size(60, 26)
        Me.Label4.Text = "Gol."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.Name = "Label4"
        '
        'txtA3
        '
        Me.txtA3.Location = New System.Drawing.Point(465, 80)
        Me.txtA3.Size = New System.Drawing.Size(80, 26)
        Me.txtA3.TabIndex = 4
        Me.txtA3.ReadOnly = True
        Me.txtA3.Name = "txtA3"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(10, 115)
        Me.Label5.Size = New System.Drawing.Size(130, 26)
        Me.Label5.Text = "Jabatan"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Name = "Label5"
        '
        'txtA4
        '
        Me.txtA4.Location = New System.Drawing.Point(145, 115)
        Me.txtA4.Size = New System.Drawing.Size(400, 26)
        Me.txtA4.TabIndex = 5
        Me.txtA4.ReadOnly = True
        Me.txtA4.Name = "txtA4"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(10, 150)
        Me.Label6.Size = New System.Drawing.Size(130, 26)
        Me.Label6.Text = "Unit Kerja"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Name = "Label6"
        '
        'txtA5
        '
        Me.txtA5.Location = New System.Drawing.Point(145, 150)
        Me.txtA5.Size = New System.Drawing.Size(400, 26)
        Me.txtA5.TabIndex = 6
        Me.txtA5.ReadOnly = True
        Me.txtA5.Name = "txtA5"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(570, 10)
        Me.Label7.Size = New System.Drawing.Size(150, 26)
        Me.Label7.Text = "Periode (Tahun)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Name = "Label7"
        '
        'cmbTahun
        '
        Me.cmbTahun.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTahun.Location = New System.Drawing.Point(725, 10)
        Me.cmbTahun.Size = New System.Drawing.Size(120, 28)
        Me.cmbTahun.TabIndex = 7
        Me.cmbTahun.Name = "cmbTahun"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(570, 45)
        Me.Label8.Size = New System.Drawing.Size(150, 26)
        Me.Label8.Text = "Nilai Prestasi Kerja"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Name = "Label8"
        '
        'txtNPK
        '
        Me.txtNPK.Location = New System.Drawing.Point(725, 45)
        Me.txtNPK.Size = New System.Drawing.Size(120, 26)
        Me.txtNPK.TabIndex = 8
        Me.txtNPK.ReadOnly = True
        Me.txtNPK.Name = "txtNPK"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(570, 80)
        Me.Label9.Size = New System.Drawing.Size(150, 26)
        Me.Label9.Text = "Sebutan"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label9.Name = "Label9"
        '
        'txtKrit
        '
        Me.txtKrit.Location = New System.Drawing.Point(725, 80)
        Me.txtKrit.Size = New System.Drawing.Size(200, 26)
        Me.txtKrit.TabIndex = 9
        Me.txtKrit.ReadOnly = True
        Me.txtKrit.Name = "txtKrit"
        '
        'btnCetak
        '
        Me.btnCetak.Location = New System.Drawing.Point(725, 185)
        Me.btnCetak.Size = New System.Drawing.Size(110, 34)
        Me.btnCetak.TabIndex = 10
        Me.btnCetak.Text = "&Cetak"
        Me.btnCetak.UseVisualStyleBackColor = True
        Me.btnCetak.Name = "btnCetak"
        '
        'pGRD
        '
        Me.pGRD.Controls.Add(Me.grd)
        Me.pGRD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pGRD.Location = New System.Drawing.Point(0, 328)
        Me.pGRD.Size = New System.Drawing.Size(1300, 370)
        Me.pGRD.TabIndex = 2
        Me.pGRD.Name = "pGRD"
        '
        'grd
        '
        Me.grd.AllowUserToAddRows = False
        Me.grd.AllowUserToDeleteRows = False
        Me.grd.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.grd.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd.EnableHeadersVisualStyles = False
        Me.grd.Location = New System.Drawing.Point(20, 10)
        Me.grd.ReadOnly = True
        Me.grd.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd.Size = New System.Drawing.Size(1260, 350)
        Me.grd.TabIndex = 0
        Me.grd.Name = "grd"
        '
        'frm73_SKPPrestasiKerja
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1300, 698)
        Me.Controls.Add(Me.pGRD)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pTop)
        Me.Name = "frm73_SKPPrestasiKerja"
        Me.Text = "Prestasi Kerja Pegawai"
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtA1 As System.Windows.Forms.TextBox
    Friend WithEvents btnCari As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtA0 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtA2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtA3 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtA4 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtA5 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbTahun As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtNPK As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtKrit As System.Windows.Forms.TextBox
    Friend WithEvents btnCetak As System.Windows.Forms.Button
    Friend WithEvents pGRD As System.Windows.Forms.Panel
    Friend WithEvents grd As System.Windows.Forms.DataGridView
End Class
