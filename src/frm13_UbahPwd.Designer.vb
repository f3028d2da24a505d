<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm13_UbahPwd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm13_UbahPwd))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BtPBB3 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt6 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt5 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt4 = New System.Windows.Forms.TextBox()
        Me.txt3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.pTop = New System.Windows.Forms.Panel()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.pTop.SuspendLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(427, 427)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 35)
        Me.Button1.TabIndex = 185
        Me.Button1.Text = "&Batal"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'BtPBB3
        '
        Me.BtPBB3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtPBB3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtPBB3.Location = New System.Drawing.Point(272, 427)
        Me.BtPBB3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtPBB3.Name = "BtPBB3"
        Me.BtPBB3.Size = New System.Drawing.Size(112, 35)
        Me.BtPBB3.TabIndex = 183
        Me.BtPBB3.Text = "&Simpan"
        Me.BtPBB3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtPBB3.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(72, 378)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(194, 20)
        Me.Label4.TabIndex = 182
        Me.Label4.Text = "Konfirmasi Password Baru"
        '
        'txt6
        '
        Me.txt6.Location = New System.Drawing.Point(278, 371)
        Me.txt6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt6.MaxLength = 30
        Me.txt6.Name = "txt6"
        Me.txt6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt6.Size = New System.Drawing.Size(188, 26)
        Me.txt6.TabIndex = 181
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(148, 338)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 20)
        Me.Label1.TabIndex = 180
        Me.Label1.Text = "Password Baru"
        '
        'txt5
        '
        Me.txt5.Location = New System.Drawing.Point(278, 331)
        Me.txt5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt5.MaxLength = 30
        Me.txt5.Name = "txt5"
        Me.txt5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt5.Size = New System.Drawing.Size(188, 26)
        Me.txt5.TabIndex = 179
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(146, 161)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(117, 20)
        Me.Label7.TabIndex = 177
        Me.Label7.Text = "Nama Lengkap"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(159, 279)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(105, 20)
        Me.Label6.TabIndex = 176
        Me.Label6.Text = "Alamat e-mail"
        '
        'txt4
        '
        Me.txt4.Location = New System.Drawing.Point(278, 273)
        Me.txt4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt4.MaxLength = 30
        Me.txt4.Name = "txt4"
        Me.txt4.Size = New System.Drawing.Size(290, 26)
        Me.txt4.TabIndex = 173
        '
        'txt3
        '
        Me.txt3.Location = New System.Drawing.Point(278, 235)
        Me.txt3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt3.MaxLength = 30
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(290, 26)
        Me.txt3.TabIndex = 172
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(182, 241)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 20)
        Me.Label3.TabIndex = 175
        Me.Label3.Text = "Pengguna"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(219, 201)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 20)
        Me.Label2.TabIndex = 174
        Me.Label2.Text = "N I P"
        '
        'txt2
        '
        Me.txt2.Enabled = False
        Me.txt2.Location = New System.Drawing.Point(278, 155)
        Me.txt2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt2.Name = "txt2"
        Me.txt2.ReadOnly = True
        Me.txt2.Size = New System.Drawing.Size(438, 26)
        Me.txt2.TabIndex = 178
        '
        'txt1
        '
        Me.txt1.Enabled = False
        Me.txt1.Location = New System.Drawing.Point(278, 195)
        Me.txt1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt1.MaxLength = 18
        Me.txt1.Name = "txt1"
        Me.txt1.ReadOnly = True
        Me.txt1.Size = New System.Drawing.Size(188, 26)
        Me.txt1.TabIndex = 171
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(487, 349)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(187, 24)
        Me.CheckBox1.TabIndex = 329
        Me.CheckBox1.Text = "Perlihatkan Password"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Controls.Add(Me.Label21)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(781, 102)
        Me.pTop.TabIndex = 335
        '
        'PicX
        '
        Me.PicX.Image = My.Resources.Resources.LeftArrowWhite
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
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 28.0!)
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(116, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(540, 74)
        Me.Label21.TabIndex = 307
        Me.Label21.Text = "Ubah User/Password"
        '
        'frmUbahPwd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(781, 490)
        Me.Controls.Add(Me.pTop)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.BtPBB3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt6)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txt5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txt4)
        Me.Controls.Add(Me.txt3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txt2)
        Me.Controls.Add(Me.txt1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmUbahPwd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmUbahPwd"
        Me.pTop.ResumeLayout(False)
        Me.pTop.PerformLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents BtPBB3 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt6 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt5 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents pTop As System.Windows.Forms.Panel
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
End Class
