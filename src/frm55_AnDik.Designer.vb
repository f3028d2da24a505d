<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm55_AnDik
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm55_AnDik))
        Me.prog = New System.Windows.Forms.ProgressBar()
        Me.chPnddk = New System.Windows.Forms.CheckedListBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtF5 = New System.Windows.Forms.TextBox()
        Me.txtF4 = New System.Windows.Forms.TextBox()
        Me.txtF3 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtF2 = New System.Windows.Forms.TextBox()
        Me.grp0 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Cmb0 = New System.Windows.Forms.ComboBox()
        Me.btnGrp = New System.Windows.Forms.Button()
        Me.TktDik1 = New System.Windows.Forms.CheckBox()
        Me.TktDik9 = New System.Windows.Forms.CheckBox()
        Me.TktDik8 = New System.Windows.Forms.CheckBox()
        Me.TktDik7 = New System.Windows.Forms.CheckBox()
        Me.TktDik6 = New System.Windows.Forms.CheckBox()
        Me.TktDik5 = New System.Windows.Forms.CheckBox()
        Me.TktDik4 = New System.Windows.Forms.CheckBox()
        Me.TktDik3 = New System.Windows.Forms.CheckBox()
        Me.TktDik2 = New System.Windows.Forms.CheckBox()
        Me.TktDik0 = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Cmb2 = New System.Windows.Forms.ComboBox()
        Me.Gol4 = New System.Windows.Forms.CheckBox()
        Me.Gol3 = New System.Windows.Forms.CheckBox()
        Me.Gol2 = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Cmb1 = New System.Windows.Forms.ComboBox()
        Me.gol1 = New System.Windows.Forms.CheckBox()
        Me.Btn4 = New System.Windows.Forms.Button()
        Me.btn0 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.grd = New System.Windows.Forms.DataGridView()
        Me.txt0 = New System.Windows.Forms.TextBox()
        Me.btn2 = New System.Windows.Forms.Button()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt7 = New System.Windows.Forms.TextBox()
        Me.txt4 = New System.Windows.Forms.TextBox()
        Me.txt3 = New System.Windows.Forms.TextBox()
        Me.txt6 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt5 = New System.Windows.Forms.TextBox()
        Me.txtF0 = New System.Windows.Forms.TextBox()
        Me.txtF1 = New System.Windows.Forms.TextBox()
        Me.pTop = New System.Windows.Forms.Panel()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.picSidak = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.pic = New System.Windows.Forms.PictureBox()
        Me.grp0.SuspendLayout()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pTop.SuspendLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSidak, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'prog
        '
        Me.prog.Location = New System.Drawing.Point(824, 360)
        Me.prog.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.prog.Name = "prog"
        Me.prog.Size = New System.Drawing.Size(442, 35)
        Me.prog.TabIndex = 184
        Me.prog.Visible = False
        '
        'chPnddk
        '
        Me.chPnddk.FormattingEnabled = True
        Me.chPnddk.Location = New System.Drawing.Point(14, 192)
        Me.chPnddk.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.chPnddk.Name = "chPnddk"
        Me.chPnddk.Size = New System.Drawing.Size(438, 88)
        Me.chPnddk.TabIndex = 166
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(14, 152)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(160, 20)
        Me.Label13.TabIndex = 165
        Me.Label13.Text = "Rumpun Pendidikan :"
        '
        'txtF5
        '
        Me.txtF5.Location = New System.Drawing.Point(460, 255)
        Me.txtF5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtF5.Name = "txtF5"
        Me.txtF5.Size = New System.Drawing.Size(438, 26)
        Me.txtF5.TabIndex = 164
        '
        'txtF4
        '
        Me.txtF4.Location = New System.Drawing.Point(459, 218)
        Me.txtF4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtF4.Name = "txtF4"
        Me.txtF4.Size = New System.Drawing.Size(438, 26)
        Me.txtF4.TabIndex = 163
        '
        'txtF3
        '
        Me.txtF3.Location = New System.Drawing.Point(459, 182)
        Me.txtF3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtF3.Name = "txtF3"
        Me.txtF3.Size = New System.Drawing.Size(438, 26)
        Me.txtF3.TabIndex = 162
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(374, 151)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(74, 20)
        Me.Label10.TabIndex = 161
        Me.Label10.Text = "Jurusan :"
        '
        'txtF2
        '
        Me.txtF2.Location = New System.Drawing.Point(460, 146)
        Me.txtF2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtF2.Name = "txtF2"
        Me.txtF2.Size = New System.Drawing.Size(436, 26)
        Me.txtF2.TabIndex = 160
        '
        'grp0
        '
        Me.grp0.Controls.Add(Me.chPnddk)
        Me.grp0.Controls.Add(Me.Label13)
        Me.grp0.Controls.Add(Me.txtF5)
        Me.grp0.Controls.Add(Me.txtF4)
        Me.grp0.Controls.Add(Me.txtF3)
        Me.grp0.Controls.Add(Me.Label10)
        Me.grp0.Controls.Add(Me.txtF2)
        Me.grp0.Controls.Add(Me.Label14)
        Me.grp0.Controls.Add(Me.Cmb0)
        Me.grp0.Controls.Add(Me.btnGrp)
        Me.grp0.Controls.Add(Me.TktDik1)
        Me.grp0.Controls.Add(Me.TktDik9)
        Me.grp0.Controls.Add(Me.TktDik8)
        Me.grp0.Controls.Add(Me.TktDik7)
        Me.grp0.Controls.Add(Me.TktDik6)
        Me.grp0.Controls.Add(Me.TktDik5)
        Me.grp0.Controls.Add(Me.TktDik4)
        Me.grp0.Controls.Add(Me.TktDik3)
        Me.grp0.Controls.Add(Me.TktDik2)
        Me.grp0.Controls.Add(Me.TktDik0)
        Me.grp0.Controls.Add(Me.Label12)
        Me.grp0.Controls.Add(Me.Label11)
        Me.grp0.Controls.Add(Me.Cmb2)
        Me.grp0.Controls.Add(Me.Gol4)
        Me.grp0.Controls.Add(Me.Gol3)
        Me.grp0.Controls.Add(Me.Gol2)
        Me.grp0.Controls.Add(Me.Label9)
        Me.grp0.Controls.Add(Me.Label8)
        Me.grp0.Controls.Add(Me.Cmb1)
        Me.grp0.Controls.Add(Me.gol1)
        Me.grp0.Location = New System.Drawing.Point(15, 420)
        Me.grp0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grp0.Name = "grp0"
        Me.grp0.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grp0.Size = New System.Drawing.Size(232, 328)
        Me.grp0.TabIndex = 185
        Me.grp0.TabStop = False
        Me.grp0.Text = "Penyaringan"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(10, 43)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(154, 20)
        Me.Label14.TabIndex = 158
        Me.Label14.Text = "Jenis Kepegawaian :"
        '
        'Cmb0
        '
        Me.Cmb0.FormattingEnabled = True
        Me.Cmb0.Items.AddRange(New Object() {"Semua", "CPNS", "PNS"})
        Me.Cmb0.Location = New System.Drawing.Point(177, 37)
        Me.Cmb0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Cmb0.Name = "Cmb0"
        Me.Cmb0.Size = New System.Drawing.Size(110, 28)
        Me.Cmb0.TabIndex = 157
        '
        'btnGrp
        '
        Me.btnGrp.Location = New System.Drawing.Point(190, 118)
        Me.btnGrp.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnGrp.Name = "btnGrp"
        Me.btnGrp.Size = New System.Drawing.Size(33, 69)
        Me.btnGrp.TabIndex = 156
        Me.btnGrp.Text = ">"
        Me.btnGrp.UseVisualStyleBackColor = True
        '
        'TktDik1
        '
        Me.TktDik1.AutoSize = True
        Me.TktDik1.Location = New System.Drawing.Point(494, 88)
        Me.TktDik1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TktDik1.Name = "TktDik1"
        Me.TktDik1.Size = New System.Drawing.Size(69, 24)
        Me.TktDik1.TabIndex = 154
        Me.TktDik1.Text = "SMP"
        Me.TktDik1.UseVisualStyleBackColor = True
        '
        'TktDik9
        '
        Me.TktDik9.AutoSize = True
        Me.TktDik9.Location = New System.Drawing.Point(987, 88)
        Me.TktDik9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TktDik9.Name = "TktDik9"
        Me.TktDik9.Size = New System.Drawing.Size(55, 24)
        Me.TktDik9.TabIndex = 153
        Me.TktDik9.Text = "S3"
        Me.TktDik9.UseVisualStyleBackColor = True
        '
        'TktDik8
        '
        Me.TktDik8.AutoSize = True
        Me.TktDik8.Location = New System.Drawing.Point(926, 88)
        Me.TktDik8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TktDik8.Name = "TktDik8"
        Me.TktDik8.Size = New System.Drawing.Size(55, 24)
        Me.TktDik8.TabIndex = 152
        Me.TktDik8.Text = "S2"
        Me.TktDik8.UseVisualStyleBackColor = True
        '
        'TktDik7
        '
        Me.TktDik7.AutoSize = True
        Me.TktDik7.Location = New System.Drawing.Point(868, 88)
        Me.TktDik7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TktDik7.Name = "TktDik7"
        Me.TktDik7.Size = New System.Drawing.Size(55, 24)
        Me.TktDik7.TabIndex = 151
        Me.TktDik7.Text = "S1"
        Me.TktDik7.UseVisualStyleBackColor = True
        '
        'TktDik6
        '
        Me.TktDik6.AutoSize = True
        Me.TktDik6.Location = New System.Drawing.Point(808, 88)
        Me.TktDik6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TktDik6.Name = "TktDik6"
        Me.TktDik6.Size = New System.Drawing.Size(56, 24)
        Me.TktDik6.TabIndex = 150
        Me.TktDik6.Text = "D4"
        Me.TktDik6.UseVisualStyleBackColor = True
        '
        'TktDik5
        '
        Me.TktDik5.AutoSize = True
        Me.TktDik5.Location = New System.Drawing.Point(753, 88)
        Me.TktDik5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TktDik5.Name = "TktDik5"
        Me.TktDik5.Size = New System.Drawing.Size(56, 24)
        Me.TktDik5.TabIndex = 149
        Me.TktDik5.Text = "D3"
        Me.TktDik5.UseVisualStyleBackColor = True
        '
        'TktDik4
        '
        Me.TktDik4.AutoSize = True
        Me.TktDik4.Location = New System.Drawing.Point(694, 88)
        Me.TktDik4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TktDik4.Name = "TktDik4"
        Me.TktDik4.Size = New System.Drawing.Size(56, 24)
        Me.TktDik4.TabIndex = 148
        Me.TktDik4.Text = "D2"
        Me.TktDik4.UseVisualStyleBackColor = True
        '
        'TktDik3
        '
        Me.TktDik3.AutoSize = True
        Me.TktDik3.Location = New System.Drawing.Point(639, 88)
        Me.TktDik3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TktDik3.Name = "TktDik3"
        Me.TktDik3.Size = New System.Drawing.Size(56, 24)
        Me.TktDik3.TabIndex = 147
        Me.TktDik3.Text = "D1"
        Me.TktDik3.UseVisualStyleBackColor = True
        '
        'TktDik2
        '
        Me.TktDik2.AutoSize = True
        Me.TktDik2.Location = New System.Drawing.Point(567, 88)
        Me.TktDik2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TktDik2.Name = "TktDik2"
        Me.TktDik2.Size = New System.Drawing.Size(70, 24)
        Me.TktDik2.TabIndex = 146
        Me.TktDik2.Text = "SMA"
        Me.TktDik2.UseVisualStyleBackColor = True
        '
        'TktDik0
        '
        Me.TktDik0.AutoSize = True
        Me.TktDik0.Location = New System.Drawing.Point(436, 88)
        Me.TktDik0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TktDik0.Name = "TktDik0"
        Me.TktDik0.Size = New System.Drawing.Size(58, 24)
        Me.TktDik0.TabIndex = 145
        Me.TktDik0.Text = "SD"
        Me.TktDik0.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(296, 91)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(129, 20)
        Me.Label12.TabIndex = 144
        Me.Label12.Text = "Jen. Pendidikan :"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 91)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(114, 20)
        Me.Label11.TabIndex = 142
        Me.Label11.Text = "Jenis Kelamin :"
        '
        'Cmb2
        '
        Me.Cmb2.FormattingEnabled = True
        Me.Cmb2.Items.AddRange(New Object() {"Semua", "Laki-laki", "Perempuan"})
        Me.Cmb2.Location = New System.Drawing.Point(132, 85)
        Me.Cmb2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Cmb2.Name = "Cmb2"
        Me.Cmb2.Size = New System.Drawing.Size(156, 28)
        Me.Cmb2.TabIndex = 141
        '
        'Gol4
        '
        Me.Gol4.AutoSize = True
        Me.Gol4.Location = New System.Drawing.Point(970, 40)
        Me.Gol4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Gol4.Name = "Gol4"
        Me.Gol4.Size = New System.Drawing.Size(51, 24)
        Me.Gol4.TabIndex = 137
        Me.Gol4.Text = "IV"
        Me.Gol4.UseVisualStyleBackColor = True
        '
        'Gol3
        '
        Me.Gol3.AutoSize = True
        Me.Gol3.Location = New System.Drawing.Point(909, 40)
        Me.Gol3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Gol3.Name = "Gol3"
        Me.Gol3.Size = New System.Drawing.Size(50, 24)
        Me.Gol3.TabIndex = 136
        Me.Gol3.Text = "III"
        Me.Gol3.UseVisualStyleBackColor = True
        '
        'Gol2
        '
        Me.Gol2.AutoSize = True
        Me.Gol2.Location = New System.Drawing.Point(850, 40)
        Me.Gol2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Gol2.Name = "Gol2"
        Me.Gol2.Size = New System.Drawing.Size(45, 24)
        Me.Gol2.TabIndex = 135
        Me.Gol2.Text = "II"
        Me.Gol2.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(700, 43)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(87, 20)
        Me.Label9.TabIndex = 134
        Me.Label9.Text = "Golongan :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(315, 43)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(116, 20)
        Me.Label8.TabIndex = 133
        Me.Label8.Text = "Jenis Jabatan :"
        '
        'Cmb1
        '
        Me.Cmb1.FormattingEnabled = True
        Me.Cmb1.Items.AddRange(New Object() {"Semua", "Struktural", "Fungsional Tertentu", "Fungsional Umum"})
        Me.Cmb1.Location = New System.Drawing.Point(436, 37)
        Me.Cmb1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Cmb1.Name = "Cmb1"
        Me.Cmb1.Size = New System.Drawing.Size(228, 28)
        Me.Cmb1.TabIndex = 132
        '
        'gol1
        '
        Me.gol1.AutoSize = True
        Me.gol1.Location = New System.Drawing.Point(798, 40)
        Me.gol1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.gol1.Name = "gol1"
        Me.gol1.Size = New System.Drawing.Size(40, 24)
        Me.gol1.TabIndex = 131
        Me.gol1.Text = "I"
        Me.gol1.UseVisualStyleBackColor = True
        '
        'Btn4
        '
        Me.Btn4.Location = New System.Drawing.Point(591, 360)
        Me.Btn4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Btn4.Name = "Btn4"
        Me.Btn4.Size = New System.Drawing.Size(102, 35)
        Me.Btn4.TabIndex = 189
        Me.Btn4.Text = "&Ex. RwLkp"
        Me.Btn4.UseVisualStyleBackColor = True
        '
        'btn0
        '
        Me.btn0.Location = New System.Drawing.Point(272, 360)
        Me.btn0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(92, 35)
        Me.btn0.TabIndex = 188
        Me.btn0.Text = "&Pilih Unor"
        Me.btn0.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(308, 240)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 20)
        Me.Label4.TabIndex = 173
        Me.Label4.Text = "Jabatan :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(273, 206)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(105, 20)
        Me.Label3.TabIndex = 171
        Me.Label3.Text = "Gol/Pangkat :"
        '
        'txt2
        '
        Me.txt2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txt2.Location = New System.Drawing.Point(393, 200)
        Me.txt2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt2.Name = "txt2"
        Me.txt2.ReadOnly = True
        Me.txt2.Size = New System.Drawing.Size(70, 26)
        Me.txt2.TabIndex = 170
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(328, 168)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 20)
        Me.Label2.TabIndex = 169
        Me.Label2.Text = "N I P :"
        '
        'txt1
        '
        Me.txt1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txt1.Location = New System.Drawing.Point(705, 162)
        Me.txt1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt1.Name = "txt1"
        Me.txt1.ReadOnly = True
        Me.txt1.Size = New System.Drawing.Size(554, 26)
        Me.txt1.TabIndex = 168
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(639, 168)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 20)
        Me.Label1.TabIndex = 166
        Me.Label1.Text = "Nama :"
        '
        'grd
        '
        Me.grd.AllowUserToAddRows = False
        Me.grd.AllowUserToDeleteRows = False
        Me.grd.AllowUserToOrderColumns = True
        Me.grd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd.Location = New System.Drawing.Point(272, 420)
        Me.grd.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grd.Name = "grd"
        Me.grd.ReadOnly = True
        Me.grd.Size = New System.Drawing.Size(1090, 328)
        Me.grd.TabIndex = 165
        '
        'txt0
        '
        Me.txt0.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txt0.Location = New System.Drawing.Point(393, 162)
        Me.txt0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt0.Name = "txt0"
        Me.txt0.ReadOnly = True
        Me.txt0.Size = New System.Drawing.Size(230, 26)
        Me.txt0.TabIndex = 164
        '
        'btn2
        '
        Me.btn2.Location = New System.Drawing.Point(470, 360)
        Me.btn2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(116, 35)
        Me.btn2.TabIndex = 182
        Me.btn2.Text = "&Ex. RwAkhir"
        Me.btn2.UseVisualStyleBackColor = True
        '
        'btn1
        '
        Me.btn1.Location = New System.Drawing.Point(372, 360)
        Me.btn1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(98, 35)
        Me.btn1.TabIndex = 181
        Me.btn1.Text = "&Tampilkan"
        Me.btn1.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(285, 317)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(95, 20)
        Me.Label7.TabIndex = 180
        Me.Label7.Text = "Pendidikan :"
        '
        'txt7
        '
        Me.txt7.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txt7.Location = New System.Drawing.Point(1188, 312)
        Me.txt7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt7.Name = "txt7"
        Me.txt7.ReadOnly = True
        Me.txt7.Size = New System.Drawing.Size(72, 26)
        Me.txt7.TabIndex = 179
        '
        'txt4
        '
        Me.txt4.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txt4.Location = New System.Drawing.Point(393, 237)
        Me.txt4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt4.Name = "txt4"
        Me.txt4.ReadOnly = True
        Me.txt4.Size = New System.Drawing.Size(866, 26)
        Me.txt4.TabIndex = 177
        '
        'txt3
        '
        Me.txt3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txt3.Location = New System.Drawing.Point(591, 200)
        Me.txt3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt3.Name = "txt3"
        Me.txt3.ReadOnly = True
        Me.txt3.Size = New System.Drawing.Size(121, 26)
        Me.txt3.TabIndex = 176
        '
        'txt6
        '
        Me.txt6.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txt6.Location = New System.Drawing.Point(393, 312)
        Me.txt6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt6.Name = "txt6"
        Me.txt6.ReadOnly = True
        Me.txt6.Size = New System.Drawing.Size(788, 26)
        Me.txt6.TabIndex = 174
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(528, 206)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 20)
        Me.Label6.TabIndex = 178
        Me.Label6.Text = "TMT :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(296, 278)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(86, 20)
        Me.Label5.TabIndex = 175
        Me.Label5.Text = "Unit Kerja :"
        '
        'txt5
        '
        Me.txt5.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txt5.Location = New System.Drawing.Point(393, 274)
        Me.txt5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txt5.Name = "txt5"
        Me.txt5.ReadOnly = True
        Me.txt5.Size = New System.Drawing.Size(866, 26)
        Me.txt5.TabIndex = 172
        '
        'txtF0
        '
        Me.txtF0.Location = New System.Drawing.Point(205, 180)
        Me.txtF0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtF0.Name = "txtF0"
        Me.txtF0.Size = New System.Drawing.Size(16, 26)
        Me.txtF0.TabIndex = 191
        '
        'txtF1
        '
        Me.txtF1.Location = New System.Drawing.Point(211, 164)
        Me.txtF1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtF1.Name = "txtF1"
        Me.txtF1.Size = New System.Drawing.Size(10, 26)
        Me.txtF1.TabIndex = 190
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.pTop.Controls.Add(Me.PicX)
        Me.pTop.Controls.Add(Me.picSidak)
        Me.pTop.Controls.Add(Me.Label15)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(1386, 98)
        Me.pTop.TabIndex = 192
        '
        'PicX
        '
        Me.PicX.Image = My.Resources.Resources.LeftArrowWhite
        Me.PicX.Location = New System.Drawing.Point(7, 6)
        Me.PicX.Name = "PicX"
        Me.PicX.Size = New System.Drawing.Size(86, 85)
        Me.PicX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicX.TabIndex = 307
        Me.PicX.TabStop = False
        '
        'picSidak
        '
        Me.picSidak.Image = My.Resources.Resources.sidak_up
        Me.picSidak.Location = New System.Drawing.Point(101, 6)
        Me.picSidak.Name = "picSidak"
        Me.picSidak.Size = New System.Drawing.Size(225, 85)
        Me.picSidak.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSidak.TabIndex = 306
        Me.picSidak.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(333, 63)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(256, 28)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "| Sistem Analisa Pendidikan.."
        '
        'pic
        '
        Me.pic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pic.Image = CType(resources.GetObject("pic.Image"), System.Drawing.Image)
        Me.pic.Location = New System.Drawing.Point(27, 131)
        Me.pic.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pic.Name = "pic"
        Me.pic.Size = New System.Drawing.Size(220, 278)
        Me.pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic.TabIndex = 163
        Me.pic.TabStop = False
        '
        'frm55_AnDik
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1386, 765)
        Me.Controls.Add(Me.pic)
        Me.Controls.Add(Me.pTop)
        Me.Controls.Add(Me.txtF0)
        Me.Controls.Add(Me.txtF1)
        Me.Controls.Add(Me.prog)
        Me.Controls.Add(Me.grp0)
        Me.Controls.Add(Me.Btn4)
        Me.Controls.Add(Me.btn0)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txt2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txt1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.grd)
        Me.Controls.Add(Me.txt0)
        Me.Controls.Add(Me.btn2)
        Me.Controls.Add(Me.btn1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txt7)
        Me.Controls.Add(Me.txt4)
        Me.Controls.Add(Me.txt3)
        Me.Controls.Add(Me.txt6)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txt5)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "frm55_AnDik"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Analisa Pegawai Berdasarkan Pendidikan Formal"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.grp0.ResumeLayout(False)
        Me.grp0.PerformLayout()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pTop.ResumeLayout(False)
        Me.pTop.PerformLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSidak, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents prog As System.Windows.Forms.ProgressBar
    Friend WithEvents chPnddk As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtF5 As System.Windows.Forms.TextBox
    Friend WithEvents txtF4 As System.Windows.Forms.TextBox
    Friend WithEvents txtF3 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtF2 As System.Windows.Forms.TextBox
    Friend WithEvents grp0 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Cmb0 As System.Windows.Forms.ComboBox
    Friend WithEvents btnGrp As System.Windows.Forms.Button
    Friend WithEvents TktDik1 As System.Windows.Forms.CheckBox
    Friend WithEvents TktDik9 As System.Windows.Forms.CheckBox
    Friend WithEvents TktDik8 As System.Windows.Forms.CheckBox
    Friend WithEvents TktDik7 As System.Windows.Forms.CheckBox
    Friend WithEvents TktDik6 As System.Windows.Forms.CheckBox
    Friend WithEvents TktDik5 As System.Windows.Forms.CheckBox
    Friend WithEvents TktDik4 As System.Windows.Forms.CheckBox
    Friend WithEvents TktDik3 As System.Windows.Forms.CheckBox
    Friend WithEvents TktDik2 As System.Windows.Forms.CheckBox
    Friend WithEvents TktDik0 As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Cmb2 As System.Windows.Forms.ComboBox
    Friend WithEvents Gol4 As System.Windows.Forms.CheckBox
    Friend WithEvents Gol3 As System.Windows.Forms.CheckBox
    Friend WithEvents Gol2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Cmb1 As System.Windows.Forms.ComboBox
    Friend WithEvents gol1 As System.Windows.Forms.CheckBox
    Friend WithEvents Btn4 As System.Windows.Forms.Button
    Friend WithEvents btn0 As System.Windows.Forms.Button
    Friend WithEvents pic As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grd As System.Windows.Forms.DataGridView
    Friend WithEvents txt0 As System.Windows.Forms.TextBox
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txt7 As System.Windows.Forms.TextBox
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents txt6 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt5 As System.Windows.Forms.TextBox
    Friend WithEvents txtF0 As System.Windows.Forms.TextBox
    Friend WithEvents txtF1 As System.Windows.Forms.TextBox
    Friend WithEvents pTop As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents picSidak As System.Windows.Forms.PictureBox
End Class
