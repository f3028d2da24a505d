<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm33_RekapStr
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm33_RekapStr))
        Me.pTop = New System.Windows.Forms.Panel()
        Me.lblRekap = New System.Windows.Forms.Label()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.pDGV = New System.Windows.Forms.Panel()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.cb1 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Progres = New System.Windows.Forms.ProgressBar()
        Me.btn0 = New System.Windows.Forms.Button()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.pLine0 = New System.Windows.Forms.Panel()
        Me.cb0 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.pLine = New System.Windows.Forms.Panel()
        Me.pTop.SuspendLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pDGV.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pLine.SuspendLayout()
        Me.SuspendLayout()
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(171, Byte), Integer))
        Me.pTop.Controls.Add(Me.lblRekap)
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Controls.Add(Me.Label42)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(1412, 98)
        Me.pTop.TabIndex = 374
        '
        'lblRekap
        '
        Me.lblRekap.AutoSize = True
        Me.lblRekap.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lblRekap.ForeColor = System.Drawing.Color.Ivory
        Me.lblRekap.Location = New System.Drawing.Point(120, 64)
        Me.lblRekap.Name = "lblRekap"
        Me.lblRekap.Size = New System.Drawing.Size(73, 28)
        Me.lblRekap.TabIndex = 306
        Me.lblRekap.Text = "Jumlah"
        '
        'PicX
        '
        Me.PicX.Image = Global.SIPINTER.My.Resources.Resources.LeftArrowWhite
        Me.PicX.Location = New System.Drawing.Point(12, 7)
        Me.PicX.Name = "PicX"
        Me.PicX.Size = New System.Drawing.Size(86, 85)
        Me.PicX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicX.TabIndex = 305
        Me.PicX.TabStop = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Segoe UI", 24.0!)
        Me.Label42.ForeColor = System.Drawing.Color.Ivory
        Me.Label42.Location = New System.Drawing.Point(114, -4)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(670, 65)
        Me.Label42.TabIndex = 304
        Me.Label42.Text = "Rekapitulasi Jabatan Struktural"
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
        'pDGV
        '
        Me.pDGV.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pDGV.Controls.Add(Me.DGV)
        Me.pDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pDGV.Location = New System.Drawing.Point(0, 255)
        Me.pDGV.Name = "pDGV"
        Me.pDGV.Size = New System.Drawing.Size(1412, 370)
        Me.pDGV.TabIndex = 376
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.AllowUserToDeleteRows = False
        Me.DGV.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(171, Byte), Integer))
        Me.DGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV.EnableHeadersVisualStyles = False
        Me.DGV.Location = New System.Drawing.Point(34, 32)
        Me.DGV.Name = "DGV"
        Me.DGV.ReadOnly = True
        Me.DGV.RowTemplate.Height = 28
        Me.DGV.Size = New System.Drawing.Size(1311, 316)
        Me.DGV.TabIndex = 0
        '
        'cb1
        '
        Me.cb1.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.cb1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cb1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cb1.ForeColor = System.Drawing.Color.White
        Me.cb1.FormattingEnabled = True
        Me.cb1.Location = New System.Drawing.Point(255, 59)
        Me.cb1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cb1.Name = "cb1"
        Me.cb1.Size = New System.Drawing.Size(262, 33)
        Me.cb1.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(87, 21)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(151, 25)
        Me.Label4.TabIndex = 330
        Me.Label4.Text = "Perangkat Daerah"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(175, 64)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 25)
        Me.Label1.TabIndex = 330
        Me.Label1.Text = "Eselon"
        '
        'Progres
        '
        Me.Progres.Location = New System.Drawing.Point(536, 109)
        Me.Progres.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Progres.Name = "Progres"
        Me.Progres.Size = New System.Drawing.Size(601, 31)
        Me.Progres.TabIndex = 355
        Me.Progres.Visible = False
        '
        'btn0
        '
        Me.btn0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn0.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn0.ForeColor = System.Drawing.Color.White
        Me.btn0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn0.ImageIndex = 3
        Me.btn0.ImageList = Me.ImageList1
        Me.btn0.Location = New System.Drawing.Point(253, 106)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(123, 38)
        Me.btn0.TabIndex = 444
        Me.btn0.Text = "Tampilkan"
        Me.btn0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn0.UseVisualStyleBackColor = True
        '
        'btn1
        '
        Me.btn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn1.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.ForeColor = System.Drawing.Color.White
        Me.btn1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn1.ImageIndex = 6
        Me.btn1.ImageList = Me.ImageList1
        Me.btn1.Location = New System.Drawing.Point(398, 106)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(115, 38)
        Me.btn1.TabIndex = 445
        Me.btn1.Text = "Cetak"
        Me.btn1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn1.UseVisualStyleBackColor = True
        '
        'pLine0
        '
        Me.pLine0.BackColor = System.Drawing.Color.White
        Me.pLine0.Location = New System.Drawing.Point(15, 156)
        Me.pLine0.Name = "pLine0"
        Me.pLine0.Size = New System.Drawing.Size(1313, 1)
        Me.pLine0.TabIndex = 446
        '
        'cb0
        '
        Me.cb0.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.cb0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cb0.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cb0.ForeColor = System.Drawing.Color.White
        Me.cb0.FormattingEnabled = True
        Me.cb0.Items.AddRange(New Object() {"Semua", "Struktural", "Fungsional", "Pelaksana"})
        Me.cb0.Location = New System.Drawing.Point(255, 13)
        Me.cb0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cb0.Name = "cb0"
        Me.cb0.Size = New System.Drawing.Size(882, 33)
        Me.cb0.TabIndex = 447
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(532, 64)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(124, 25)
        Me.Label2.TabIndex = 448
        Me.Label2.Text = "Nama Jabatan"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.TextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox1.Location = New System.Drawing.Point(669, 65)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(468, 31)
        Me.TextBox1.TabIndex = 449
        '
        'pLine
        '
        Me.pLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pLine.Controls.Add(Me.TextBox1)
        Me.pLine.Controls.Add(Me.Label2)
        Me.pLine.Controls.Add(Me.cb0)
        Me.pLine.Controls.Add(Me.pLine0)
        Me.pLine.Controls.Add(Me.btn1)
        Me.pLine.Controls.Add(Me.btn0)
        Me.pLine.Controls.Add(Me.Progres)
        Me.pLine.Controls.Add(Me.Label1)
        Me.pLine.Controls.Add(Me.Label4)
        Me.pLine.Controls.Add(Me.cb1)
        Me.pLine.Dock = System.Windows.Forms.DockStyle.Top
        Me.pLine.Location = New System.Drawing.Point(0, 98)
        Me.pLine.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pLine.Name = "pLine"
        Me.pLine.Size = New System.Drawing.Size(1412, 157)
        Me.pLine.TabIndex = 375
        '
        'frm33_RekapStr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1412, 625)
        Me.Controls.Add(Me.pDGV)
        Me.Controls.Add(Me.pLine)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm33_RekapStr"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pTop.ResumeLayout(False)
        Me.pTop.PerformLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pDGV.ResumeLayout(False)
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pLine.ResumeLayout(False)
        Me.pLine.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pTop As System.Windows.Forms.Panel
    Friend WithEvents lblRekap As System.Windows.Forms.Label
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents pDGV As System.Windows.Forms.Panel
    Friend WithEvents DGV As System.Windows.Forms.DataGridView
    Friend WithEvents cb1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Progres As System.Windows.Forms.ProgressBar
    Friend WithEvents btn0 As System.Windows.Forms.Button
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents pLine0 As System.Windows.Forms.Panel
    Friend WithEvents cb0 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents pLine As System.Windows.Forms.Panel
End Class
