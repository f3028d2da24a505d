<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm72_SKPPrilaku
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm72_SKPPrilaku))
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.grdUser = New System.Windows.Forms.DataGridView()
        Me.BtPBB5 = New System.Windows.Forms.Button()
        Me.BtPBB4 = New System.Windows.Forms.Button()
        Me.BtPBB3 = New System.Windows.Forms.Button()
        Me.BtPBB2 = New System.Windows.Forms.Button()
        Me.BtPBB1 = New System.Windows.Forms.Button()
        Me.txt4 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt3 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.cb1 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt0 = New System.Windows.Forms.TextBox()
        Me.gr1 = New System.Windows.Forms.GroupBox()
        Me.tSebut = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tNilai = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pTop = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        CType(Me.grdUser, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gr1.SuspendLayout()
        Me.pTop.SuspendLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt2
        '
        Me.txt2.Location = New System.Drawing.Point(150, 58)
        Me.txt2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt2.MaxLength = 2
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(74, 26)
        Me.txt2.TabIndex = 358
        '
        'grdUser
        '
        Me.grdUser.AllowUserToAddRows = False
        Me.grdUser.AllowUserToDeleteRows = False
        Me.grdUser.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.grdUser.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdUser.EnableHeadersVisualStyles = False
        Me.grdUser.Location = New System.Drawing.Point(13, 22)
        Me.grdUser.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grdUser.Name = "grdUser"
        Me.grdUser.ReadOnly = True
        Me.grdUser.Size = New System.Drawing.Size(1389, 333)
        Me.grdUser.TabIndex = 357
        '
        'BtPBB5
        '
        Me.BtPBB5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtPBB5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtPBB5.Location = New System.Drawing.Point(516, 188)
        Me.BtPBB5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtPBB5.Name = "BtPBB5"
        Me.BtPBB5.Size = New System.Drawing.Size(112, 35)
        Me.BtPBB5.TabIndex = 355
        Me.BtPBB5.Text = "&Hapus"
        Me.BtPBB5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtPBB5.UseVisualStyleBackColor = True
        Me.BtPBB5.Visible = False
        '
        'BtPBB4
        '
        Me.BtPBB4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtPBB4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtPBB4.Location = New System.Drawing.Point(396, 188)
        Me.BtPBB4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtPBB4.Name = "BtPBB4"
        Me.BtPBB4.Size = New System.Drawing.Size(112, 35)
        Me.BtPBB4.TabIndex = 354
        Me.BtPBB4.Text = "&Batal"
        Me.BtPBB4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtPBB4.UseVisualStyleBackColor = True
        '
        'BtPBB3
        '
        Me.BtPBB3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtPBB3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtPBB3.Location = New System.Drawing.Point(273, 188)
        Me.BtPBB3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtPBB3.Name = "BtPBB3"
        Me.BtPBB3.Size = New System.Drawing.Size(112, 35)
        Me.BtPBB3.TabIndex = 353
        Me.BtPBB3.Text = "&Simpan"
        Me.BtPBB3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtPBB3.UseVisualStyleBackColor = True
        '
        'BtPBB2
        '
        Me.BtPBB2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtPBB2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtPBB2.Location = New System.Drawing.Point(152, 188)
        Me.BtPBB2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtPBB2.Name = "BtPBB2"
        Me.BtPBB2.Size = New System.Drawing.Size(112, 35)
        Me.BtPBB2.TabIndex = 352
        Me.BtPBB2.Text = "&Ubah"
        Me.BtPBB2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtPBB2.UseVisualStyleBackColor = True
        '
        'BtPBB1
        '
        Me.BtPBB1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtPBB1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtPBB1.Location = New System.Drawing.Point(30, 188)
        Me.BtPBB1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtPBB1.Name = "BtPBB1"
        Me.BtPBB1.Size = New System.Drawing.Size(112, 35)
        Me.BtPBB1.TabIndex = 351
        Me.BtPBB1.Text = "&Tambah"
        Me.BtPBB1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtPBB1.UseVisualStyleBackColor = True
        Me.BtPBB1.Visible = False
        '
        'txt4
        '
        Me.txt4.Location = New System.Drawing.Point(150, 98)
        Me.txt4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt4.MaxLength = 600
        Me.txt4.Multiline = True
        Me.txt4.Name = "txt4"
        Me.txt4.ReadOnly = True
        Me.txt4.Size = New System.Drawing.Size(1162, 70)
        Me.txt4.TabIndex = 349
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(81, 98)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 20)
        Me.Label6.TabIndex = 350
        Me.Label6.Text = "Uraian"
        '
        'txt3
        '
        Me.txt3.Location = New System.Drawing.Point(315, 57)
        Me.txt3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt3.MaxLength = 2
        Me.txt3.Name = "txt3"
        Me.txt3.ReadOnly = True
        Me.txt3.Size = New System.Drawing.Size(190, 26)
        Me.txt3.TabIndex = 348
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(237, 60)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 20)
        Me.Label5.TabIndex = 347
        Me.Label5.Text = "Sebutan"
        '
        'txt1
        '
        Me.txt1.Location = New System.Drawing.Point(346, 109)
        Me.txt1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt1.MaxLength = 2
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(46, 26)
        Me.txt1.TabIndex = 346
        '
        'cb1
        '
        Me.cb1.FormattingEnabled = True
        Me.cb1.Items.AddRange(New Object() {"Orientasi Pelayanan", "Integritas", "Komitmen", "Disiplin", "Kerjasama", "Kepemimpinan"})
        Me.cb1.Location = New System.Drawing.Point(150, 18)
        Me.cb1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cb1.Name = "cb1"
        Me.cb1.Size = New System.Drawing.Size(355, 28)
        Me.cb1.TabIndex = 343
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 25)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(117, 20)
        Me.Label3.TabIndex = 345
        Me.Label3.Text = "Aspek yg dinilai"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(96, 62)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 20)
        Me.Label2.TabIndex = 344
        Me.Label2.Text = "Nilai"
        '
        'txt0
        '
        Me.txt0.Location = New System.Drawing.Point(285, 109)
        Me.txt0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt0.MaxLength = 2
        Me.txt0.Name = "txt0"
        Me.txt0.Size = New System.Drawing.Size(46, 26)
        Me.txt0.TabIndex = 342
        '
        'gr1
        '
        Me.gr1.Controls.Add(Me.tSebut)
        Me.gr1.Controls.Add(Me.Label4)
        Me.gr1.Controls.Add(Me.tNilai)
        Me.gr1.Controls.Add(Me.Label1)
        Me.gr1.Location = New System.Drawing.Point(694, 12)
        Me.gr1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.gr1.Name = "gr1"
        Me.gr1.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.gr1.Size = New System.Drawing.Size(620, 80)
        Me.gr1.TabIndex = 359
        Me.gr1.TabStop = False
        '
        'tSebut
        '
        Me.tSebut.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.tSebut.Location = New System.Drawing.Point(376, 26)
        Me.tSebut.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tSebut.MaxLength = 2
        Me.tSebut.Name = "tSebut"
        Me.tSebut.ReadOnly = True
        Me.tSebut.Size = New System.Drawing.Size(224, 26)
        Me.tSebut.TabIndex = 333
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(297, 32)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 20)
        Me.Label4.TabIndex = 332
        Me.Label4.Text = "Sebutan"
        '
        'tNilai
        '
        Me.tNilai.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.tNilai.Location = New System.Drawing.Point(172, 28)
        Me.tNilai.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tNilai.MaxLength = 2
        Me.tNilai.Name = "tNilai"
        Me.tNilai.ReadOnly = True
        Me.tNilai.Size = New System.Drawing.Size(97, 26)
        Me.tNilai.TabIndex = 331
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(30, 32)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 20)
        Me.Label1.TabIndex = 330
        Me.Label1.Text = "Total Nilai Prilaku"
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.pTop.Controls.Add(Me.Label21)
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(1514, 98)
        Me.pTop.TabIndex = 360
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 24.0!)
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(120, 12)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(355, 65)
        Me.Label21.TabIndex = 309
        Me.Label21.Text = "PRILAKU KERJA"
        '
        'PicX
        '
        Me.PicX.Image = My.Resources.Resources.LeftArrowWhite
        Me.PicX.Location = New System.Drawing.Point(8, 8)
        Me.PicX.Name = "PicX"
        Me.PicX.Size = New System.Drawing.Size(86, 85)
        Me.PicX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicX.TabIndex = 303
        Me.PicX.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 98)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1514, 631)
        Me.Panel1.TabIndex = 361
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Panel3.Controls.Add(Me.grdUser)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 246)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1514, 385)
        Me.Panel3.TabIndex = 361
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Panel2.Controls.Add(Me.gr1)
        Me.Panel2.Controls.Add(Me.txt4)
        Me.Panel2.Controls.Add(Me.BtPBB3)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.BtPBB4)
        Me.Panel2.Controls.Add(Me.BtPBB2)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.BtPBB5)
        Me.Panel2.Controls.Add(Me.txt0)
        Me.Panel2.Controls.Add(Me.BtPBB1)
        Me.Panel2.Controls.Add(Me.cb1)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.txt1)
        Me.Panel2.Controls.Add(Me.txt2)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.txt3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1514, 246)
        Me.Panel2.TabIndex = 360
        '
        'frm72_SKPPrilaku
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(1514, 729)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm72_SKPPrilaku"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.grdUser, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gr1.ResumeLayout(False)
        Me.gr1.PerformLayout()
        Me.pTop.ResumeLayout(False)
        Me.pTop.PerformLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents grdUser As System.Windows.Forms.DataGridView
    Friend WithEvents BtPBB5 As System.Windows.Forms.Button
    Friend WithEvents BtPBB4 As System.Windows.Forms.Button
    Friend WithEvents BtPBB3 As System.Windows.Forms.Button
    Friend WithEvents BtPBB2 As System.Windows.Forms.Button
    Friend WithEvents BtPBB1 As System.Windows.Forms.Button
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents cb1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt0 As System.Windows.Forms.TextBox
    Friend WithEvents gr1 As System.Windows.Forms.GroupBox
    Friend WithEvents tSebut As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tNilai As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pTop As System.Windows.Forms.Panel
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
End Class
