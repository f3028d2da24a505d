<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListTgs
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
        Me.pTop = New System.Windows.Forms.Panel()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.pBody = New System.Windows.Forms.Panel()
        Me.pGrid = New System.Windows.Forms.Panel()
        Me.grdTugas = New System.Windows.Forms.DataGridView()
        Me.pFilter = New System.Windows.Forms.Panel()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.pTop.SuspendLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pBody.SuspendLayout()
        Me.pGrid.SuspendLayout()
        CType(Me.grdTugas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pFilter.SuspendLayout()
        Me.SuspendLayout()
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(1356, 98)
        Me.pTop.TabIndex = 327
        '
        'PicX
        '
        Me.PicX.Location = New System.Drawing.Point(8, 8)
        Me.PicX.Name = "PicX"
        Me.PicX.Size = New System.Drawing.Size(86, 85)
        Me.PicX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicX.TabIndex = 303
        Me.PicX.TabStop = False
        '
        'pBody
        '
        Me.pBody.Controls.Add(Me.pGrid)
        Me.pBody.Controls.Add(Me.pFilter)
        Me.pBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pBody.Location = New System.Drawing.Point(0, 98)
        Me.pBody.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pBody.Name = "pBody"
        Me.pBody.Size = New System.Drawing.Size(1356, 585)
        Me.pBody.TabIndex = 328
        '
        'pGrid
        '
        Me.pGrid.Controls.Add(Me.grdTugas)
        Me.pGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pGrid.Location = New System.Drawing.Point(0, 100)
        Me.pGrid.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pGrid.Name = "pGrid"
        Me.pGrid.Size = New System.Drawing.Size(1356, 485)
        Me.pGrid.TabIndex = 1
        '
        'grdTugas
        '
        Me.grdTugas.AllowUserToAddRows = False
        Me.grdTugas.AllowUserToDeleteRows = False
        Me.grdTugas.AllowUserToOrderColumns = True
        Me.grdTugas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdTugas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdTugas.Location = New System.Drawing.Point(0, 0)
        Me.grdTugas.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grdTugas.Name = "grdTugas"
        Me.grdTugas.Size = New System.Drawing.Size(1356, 485)
        Me.grdTugas.TabIndex = 0
        '
        'pFilter
        '
        Me.pFilter.Controls.Add(Me.btn1)
        Me.pFilter.Controls.Add(Me.Label2)
        Me.pFilter.Controls.Add(Me.txt1)
        Me.pFilter.Dock = System.Windows.Forms.DockStyle.Top
        Me.pFilter.Location = New System.Drawing.Point(0, 0)
        Me.pFilter.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pFilter.Name = "pFilter"
        Me.pFilter.Size = New System.Drawing.Size(1356, 100)
        Me.pFilter.TabIndex = 0
        '
        'btn1
        '
        Me.btn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.ForeColor = System.Drawing.Color.Black
        Me.btn1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn1.Location = New System.Drawing.Point(840, 23)
        Me.btn1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(172, 57)
        Me.btn1.TabIndex = 359
        Me.btn1.Text = "Masukkan Tugas"
        Me.btn1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(36, 42)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 20)
        Me.Label2.TabIndex = 208
        Me.Label2.Text = "Nama Tugas"
        '
        'txt1
        '
        Me.txt1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt1.Location = New System.Drawing.Point(147, 37)
        Me.txt1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt1.MaxLength = 300
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(666, 26)
        Me.txt1.TabIndex = 207
        '
        'frmListTgs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1356, 683)
        Me.Controls.Add(Me.pBody)
        Me.Controls.Add(Me.pTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "frmListTgs"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmListTgs"
        Me.pTop.ResumeLayout(False)
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pBody.ResumeLayout(False)
        Me.pGrid.ResumeLayout(False)
        CType(Me.grdTugas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pFilter.ResumeLayout(False)
        Me.pFilter.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pTop As System.Windows.Forms.Panel
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents pBody As System.Windows.Forms.Panel
    Friend WithEvents pGrid As System.Windows.Forms.Panel
    Friend WithEvents pFilter As System.Windows.Forms.Panel
    Friend WithEvents grdTugas As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents btn1 As System.Windows.Forms.Button
End Class
