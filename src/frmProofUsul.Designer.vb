<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProofUsul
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProofUsul))
        Me.txtU4 = New System.Windows.Forms.TextBox()
        Me.txtU5 = New System.Windows.Forms.TextBox()
        Me.txtU3 = New System.Windows.Forms.TextBox()
        Me.txtU2 = New System.Windows.Forms.TextBox()
        Me.txtU1 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtU6 = New System.Windows.Forms.TextBox()
        Me.txtU7 = New System.Windows.Forms.TextBox()
        Me.txtU8 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pTop = New System.Windows.Forms.Panel()
        Me.lblNew = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.BtnC = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.txtU9 = New System.Windows.Forms.TextBox()
        Me.pC = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pTop.SuspendLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pC.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtU4
        '
        Me.txtU4.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.txtU4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtU4.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtU4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU4.Location = New System.Drawing.Point(613, 48)
        Me.txtU4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU4.MaxLength = 600
        Me.txtU4.Name = "txtU4"
        Me.txtU4.ReadOnly = True
        Me.txtU4.Size = New System.Drawing.Size(311, 32)
        Me.txtU4.TabIndex = 460
        '
        'txtU5
        '
        Me.txtU5.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.txtU5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtU5.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtU5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU5.Location = New System.Drawing.Point(194, 90)
        Me.txtU5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU5.MaxLength = 600
        Me.txtU5.Name = "txtU5"
        Me.txtU5.ReadOnly = True
        Me.txtU5.Size = New System.Drawing.Size(730, 32)
        Me.txtU5.TabIndex = 461
        '
        'txtU3
        '
        Me.txtU3.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.txtU3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtU3.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtU3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU3.Location = New System.Drawing.Point(194, 48)
        Me.txtU3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU3.MaxLength = 600
        Me.txtU3.Name = "txtU3"
        Me.txtU3.ReadOnly = True
        Me.txtU3.Size = New System.Drawing.Size(311, 32)
        Me.txtU3.TabIndex = 459
        '
        'txtU2
        '
        Me.txtU2.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.txtU2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtU2.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtU2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU2.Location = New System.Drawing.Point(194, 6)
        Me.txtU2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU2.MaxLength = 600
        Me.txtU2.Name = "txtU2"
        Me.txtU2.Size = New System.Drawing.Size(730, 32)
        Me.txtU2.TabIndex = 458
        '
        'txtU1
        '
        Me.txtU1.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.txtU1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtU1.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtU1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU1.Location = New System.Drawing.Point(211, 111)
        Me.txtU1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU1.MaxLength = 600
        Me.txtU1.Name = "txtU1"
        Me.txtU1.Size = New System.Drawing.Size(730, 32)
        Me.txtU1.TabIndex = 457
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label21.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label21.Location = New System.Drawing.Point(515, 52)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(88, 24)
        Me.Label21.TabIndex = 456
        Me.Label21.Text = "Lampiran"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label10.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label10.Location = New System.Drawing.Point(111, 94)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 24)
        Me.Label10.TabIndex = 455
        Me.Label10.Text = "Perihal"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label9.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label9.Location = New System.Drawing.Point(111, 52)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(68, 24)
        Me.Label9.TabIndex = 454
        Me.Label9.Text = "Nomor"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label5.Location = New System.Drawing.Point(67, 10)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 24)
        Me.Label5.TabIndex = 453
        Me.Label5.Text = "Unit/Satuan"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label8.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label8.Location = New System.Drawing.Point(38, 114)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(158, 24)
        Me.Label8.TabIndex = 452
        Me.Label8.Text = "Perangkat Daerah"
        '
        'txtU6
        '
        Me.txtU6.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.txtU6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtU6.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtU6.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU6.Location = New System.Drawing.Point(194, 132)
        Me.txtU6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU6.MaxLength = 600
        Me.txtU6.Name = "txtU6"
        Me.txtU6.Size = New System.Drawing.Size(730, 32)
        Me.txtU6.TabIndex = 462
        '
        'txtU7
        '
        Me.txtU7.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.txtU7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtU7.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtU7.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU7.Location = New System.Drawing.Point(211, 326)
        Me.txtU7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU7.MaxLength = 600
        Me.txtU7.Name = "txtU7"
        Me.txtU7.Size = New System.Drawing.Size(730, 32)
        Me.txtU7.TabIndex = 463
        '
        'txtU8
        '
        Me.txtU8.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.txtU8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtU8.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtU8.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU8.Location = New System.Drawing.Point(211, 368)
        Me.txtU8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU8.MaxLength = 600
        Me.txtU8.Name = "txtU8"
        Me.txtU8.Size = New System.Drawing.Size(730, 32)
        Me.txtU8.TabIndex = 464
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.Location = New System.Drawing.Point(75, 136)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 465
        Me.Label1.Text = "Jabatan ttd"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label2.Location = New System.Drawing.Point(108, 330)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 24)
        Me.Label2.TabIndex = 466
        Me.Label2.Text = "Nama ttd"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label3.Location = New System.Drawing.Point(129, 372)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 24)
        Me.Label3.TabIndex = 467
        Me.Label3.Text = "NIP ttd"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label4.Location = New System.Drawing.Point(75, 414)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(121, 24)
        Me.Label4.TabIndex = 468
        Me.Label4.Text = "Tanggal Surat"
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.GhostWhite
        Me.pTop.Controls.Add(Me.PictureBox1)
        Me.pTop.Controls.Add(Me.lblNew)
        Me.pTop.Controls.Add(Me.Label42)
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(975, 96)
        Me.pTop.TabIndex = 470
        '
        'lblNew
        '
        Me.lblNew.AutoSize = True
        Me.lblNew.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.lblNew.Location = New System.Drawing.Point(1553, 66)
        Me.lblNew.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNew.Name = "lblNew"
        Me.lblNew.Size = New System.Drawing.Size(104, 24)
        Me.lblNew.TabIndex = 432
        Me.lblNew.Text = "Monitoring"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.Label42.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label42.Location = New System.Drawing.Point(102, 22)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(254, 54)
        Me.Label42.TabIndex = 305
        Me.Label42.Text = "Cetak Usulan"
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
        'BtnC
        '
        Me.BtnC.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.BtnC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnC.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.BtnC.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BtnC.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnC.ImageIndex = 6
        Me.BtnC.ImageList = Me.ImageList1
        Me.BtnC.Location = New System.Drawing.Point(589, 409)
        Me.BtnC.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnC.Name = "BtnC"
        Me.BtnC.Size = New System.Drawing.Size(123, 38)
        Me.BtnC.TabIndex = 471
        Me.BtnC.Text = "&Cetak"
        Me.BtnC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnC.UseVisualStyleBackColor = False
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
        Me.ImageList1.Images.SetKeyName(7, "kirim.png")
        '
        'txtU9
        '
        Me.txtU9.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.txtU9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtU9.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtU9.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtU9.Location = New System.Drawing.Point(211, 410)
        Me.txtU9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtU9.MaxLength = 600
        Me.txtU9.Name = "txtU9"
        Me.txtU9.ReadOnly = True
        Me.txtU9.Size = New System.Drawing.Size(311, 32)
        Me.txtU9.TabIndex = 472
        '
        'pC
        '
        Me.pC.Controls.Add(Me.Label1)
        Me.pC.Controls.Add(Me.Label5)
        Me.pC.Controls.Add(Me.Label9)
        Me.pC.Controls.Add(Me.Label10)
        Me.pC.Controls.Add(Me.Label21)
        Me.pC.Controls.Add(Me.txtU2)
        Me.pC.Controls.Add(Me.txtU3)
        Me.pC.Controls.Add(Me.txtU5)
        Me.pC.Controls.Add(Me.txtU4)
        Me.pC.Controls.Add(Me.txtU6)
        Me.pC.Location = New System.Drawing.Point(17, 147)
        Me.pC.Name = "pC"
        Me.pC.Size = New System.Drawing.Size(938, 171)
        Me.pC.TabIndex = 473
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.ImageIndex = 6
        Me.Button1.ImageList = Me.ImageList1
        Me.Button1.Location = New System.Drawing.Point(747, 410)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(194, 38)
        Me.Button1.TabIndex = 474
        Me.Button1.Text = "&Cetak Lampiran"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.BlankHead
        Me.PictureBox1.Location = New System.Drawing.Point(398, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(567, 85)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 433
        Me.PictureBox1.TabStop = False
        '
        'frmProofUsul
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.ClientSize = New System.Drawing.Size(975, 468)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.pC)
        Me.Controls.Add(Me.txtU9)
        Me.Controls.Add(Me.BtnC)
        Me.Controls.Add(Me.pTop)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtU8)
        Me.Controls.Add(Me.txtU7)
        Me.Controls.Add(Me.txtU1)
        Me.Controls.Add(Me.Label8)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmProofUsul"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.pTop.ResumeLayout(False)
        Me.pTop.PerformLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pC.ResumeLayout(False)
        Me.pC.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtU4 As System.Windows.Forms.TextBox
    Friend WithEvents txtU5 As System.Windows.Forms.TextBox
    Friend WithEvents txtU3 As System.Windows.Forms.TextBox
    Friend WithEvents txtU2 As System.Windows.Forms.TextBox
    Friend WithEvents txtU1 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtU6 As System.Windows.Forms.TextBox
    Friend WithEvents txtU7 As System.Windows.Forms.TextBox
    Friend WithEvents txtU8 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents pTop As System.Windows.Forms.Panel
    Friend WithEvents lblNew As System.Windows.Forms.Label
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents BtnC As System.Windows.Forms.Button
    Friend WithEvents txtU9 As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents pC As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
