<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm36_StatistikPegawai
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
        Dim ChartArea9 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend9 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series9 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea10 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend10 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series10 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm36_StatistikPegawai))
        Me.pTop = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblPnddk = New System.Windows.Forms.Label()
        Me.lblGol = New System.Windows.Forms.Label()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.pBody = New System.Windows.Forms.Panel()
        Me.p2 = New System.Windows.Forms.Panel()
        Me.p2c = New System.Windows.Forms.Panel()
        Me.DGV2 = New System.Windows.Forms.DataGridView()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Chart2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.p1 = New System.Windows.Forms.Panel()
        Me.p1c = New System.Windows.Forms.Panel()
        Me.DGV1 = New System.Windows.Forms.DataGridView()
        Me.p1b = New System.Windows.Forms.Panel()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.pTop.SuspendLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pBody.SuspendLayout()
        Me.p2.SuspendLayout()
        Me.p2c.SuspendLayout()
        CType(Me.DGV2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p1.SuspendLayout()
        Me.p1c.SuspendLayout()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p1b.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.pTop.Controls.Add(Me.Label3)
        Me.pTop.Controls.Add(Me.Label2)
        Me.pTop.Controls.Add(Me.lblPnddk)
        Me.pTop.Controls.Add(Me.lblGol)
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Controls.Add(Me.Label21)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(1864, 102)
        Me.pTop.TabIndex = 334
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(1315, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(185, 32)
        Me.Label3.TabIndex = 312
        Me.Label3.Text = "Statistik Jabatan"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(1146, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(148, 32)
        Me.Label2.TabIndex = 311
        Me.Label2.Text = "Statistik Usia"
        '
        'lblPnddk
        '
        Me.lblPnddk.AutoSize = True
        Me.lblPnddk.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.lblPnddk.ForeColor = System.Drawing.Color.White
        Me.lblPnddk.Location = New System.Drawing.Point(906, 52)
        Me.lblPnddk.Name = "lblPnddk"
        Me.lblPnddk.Size = New System.Drawing.Size(221, 32)
        Me.lblPnddk.TabIndex = 310
        Me.lblPnddk.Text = "Statistik Pendidikan"
        '
        'lblGol
        '
        Me.lblGol.AutoSize = True
        Me.lblGol.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.lblGol.ForeColor = System.Drawing.Color.White
        Me.lblGol.Location = New System.Drawing.Point(678, 52)
        Me.lblGol.Name = "lblGol"
        Me.lblGol.Size = New System.Drawing.Size(208, 32)
        Me.lblGol.TabIndex = 309
        Me.lblGol.Text = "Statistik Golongan"
        '
        'PicX
        '
        Me.PicX.Image = Global.SIPINTER.My.Resources.Resources.LeftArrowWhite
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
        Me.Label21.Size = New System.Drawing.Size(537, 91)
        Me.Label21.TabIndex = 307
        Me.Label21.Text = "Statistik Pegawai"
        '
        'pBody
        '
        Me.pBody.Controls.Add(Me.p2)
        Me.pBody.Controls.Add(Me.p1)
        Me.pBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pBody.Location = New System.Drawing.Point(0, 102)
        Me.pBody.Name = "pBody"
        Me.pBody.Size = New System.Drawing.Size(1864, 738)
        Me.pBody.TabIndex = 335
        '
        'p2
        '
        Me.p2.Controls.Add(Me.p2c)
        Me.p2.Controls.Add(Me.Panel3)
        Me.p2.Dock = System.Windows.Forms.DockStyle.Top
        Me.p2.Location = New System.Drawing.Point(0, 21)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(1864, 648)
        Me.p2.TabIndex = 1
        '
        'p2c
        '
        Me.p2c.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.p2c.Controls.Add(Me.DGV2)
        Me.p2c.Dock = System.Windows.Forms.DockStyle.Fill
        Me.p2c.Location = New System.Drawing.Point(0, 436)
        Me.p2c.Name = "p2c"
        Me.p2c.Size = New System.Drawing.Size(1864, 212)
        Me.p2c.TabIndex = 1
        '
        'DGV2
        '
        Me.DGV2.AllowUserToAddRows = False
        Me.DGV2.AllowUserToDeleteRows = False
        Me.DGV2.AllowUserToOrderColumns = True
        Me.DGV2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV2.EnableHeadersVisualStyles = False
        Me.DGV2.Location = New System.Drawing.Point(12, 16)
        Me.DGV2.Name = "DGV2"
        Me.DGV2.ReadOnly = True
        Me.DGV2.RowTemplate.Height = 28
        Me.DGV2.Size = New System.Drawing.Size(1732, 220)
        Me.DGV2.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Panel3.Controls.Add(Me.Chart2)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1864, 436)
        Me.Panel3.TabIndex = 2
        '
        'Chart2
        '
        Me.Chart2.BackColor = System.Drawing.Color.Transparent
        ChartArea9.Name = "ChartArea1"
        Me.Chart2.ChartAreas.Add(ChartArea9)
        Me.Chart2.Dock = System.Windows.Forms.DockStyle.Fill
        Legend9.Enabled = False
        Legend9.Name = "Legend1"
        Me.Chart2.Legends.Add(Legend9)
        Me.Chart2.Location = New System.Drawing.Point(0, 0)
        Me.Chart2.Name = "Chart2"
        Me.Chart2.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Excel
        Series9.ChartArea = "ChartArea1"
        Series9.Legend = "Legend1"
        Series9.Name = "Series1"
        Series9.ShadowOffset = 2
        Me.Chart2.Series.Add(Series9)
        Me.Chart2.Size = New System.Drawing.Size(1864, 436)
        Me.Chart2.TabIndex = 58
        '
        'p1
        '
        Me.p1.Controls.Add(Me.p1c)
        Me.p1.Controls.Add(Me.p1b)
        Me.p1.Dock = System.Windows.Forms.DockStyle.Top
        Me.p1.Location = New System.Drawing.Point(0, 0)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(1864, 21)
        Me.p1.TabIndex = 0
        '
        'p1c
        '
        Me.p1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.p1c.Controls.Add(Me.DGV1)
        Me.p1c.Dock = System.Windows.Forms.DockStyle.Fill
        Me.p1c.Location = New System.Drawing.Point(0, 436)
        Me.p1c.Name = "p1c"
        Me.p1c.Size = New System.Drawing.Size(1864, 0)
        Me.p1c.TabIndex = 1
        '
        'DGV1
        '
        Me.DGV1.AllowUserToAddRows = False
        Me.DGV1.AllowUserToDeleteRows = False
        Me.DGV1.AllowUserToOrderColumns = True
        Me.DGV1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV1.EnableHeadersVisualStyles = False
        Me.DGV1.Location = New System.Drawing.Point(12, 16)
        Me.DGV1.Name = "DGV1"
        Me.DGV1.ReadOnly = True
        Me.DGV1.RowTemplate.Height = 28
        Me.DGV1.Size = New System.Drawing.Size(1732, 220)
        Me.DGV1.TabIndex = 0
        '
        'p1b
        '
        Me.p1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.p1b.Controls.Add(Me.Chart1)
        Me.p1b.Dock = System.Windows.Forms.DockStyle.Top
        Me.p1b.Location = New System.Drawing.Point(0, 0)
        Me.p1b.Name = "p1b"
        Me.p1b.Size = New System.Drawing.Size(1864, 436)
        Me.p1b.TabIndex = 2
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.Color.Transparent
        ChartArea10.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea10)
        Me.Chart1.Dock = System.Windows.Forms.DockStyle.Fill
        Legend10.Enabled = False
        Legend10.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend10)
        Me.Chart1.Location = New System.Drawing.Point(0, 0)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Excel
        Series10.ChartArea = "ChartArea1"
        Series10.Legend = "Legend1"
        Series10.Name = "Series1"
        Series10.ShadowOffset = 2
        Me.Chart1.Series.Add(Series10)
        Me.Chart1.Size = New System.Drawing.Size(1864, 436)
        Me.Chart1.TabIndex = 58
        '
        'frm36_StatistikPegawai
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1864, 840)
        Me.Controls.Add(Me.pBody)
        Me.Controls.Add(Me.pTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm36_StatistikPegawai"
        Me.Text = "STATISTIK PEGAWAI NEGERI SIPIL"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pTop.ResumeLayout(False)
        Me.pTop.PerformLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pBody.ResumeLayout(False)
        Me.p2.ResumeLayout(False)
        Me.p2c.ResumeLayout(False)
        CType(Me.DGV2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.p1.ResumeLayout(False)
        Me.p1c.ResumeLayout(False)
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.p1b.ResumeLayout(False)
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pTop As System.Windows.Forms.Panel
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents pBody As System.Windows.Forms.Panel
    Friend WithEvents p1 As System.Windows.Forms.Panel
    Friend WithEvents p1c As System.Windows.Forms.Panel
    Friend WithEvents DGV1 As System.Windows.Forms.DataGridView
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents p1b As System.Windows.Forms.Panel
    Friend WithEvents lblGol As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblPnddk As System.Windows.Forms.Label
    Friend WithEvents p2 As System.Windows.Forms.Panel
    Friend WithEvents p2c As System.Windows.Forms.Panel
    Friend WithEvents DGV2 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Chart2 As System.Windows.Forms.DataVisualization.Charting.Chart
End Class
