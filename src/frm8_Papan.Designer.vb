<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm8_Papan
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm8_Papan))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtUrl = New System.Windows.Forms.TextBox()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.pTop = New System.Windows.Forms.Panel()
        Me.pURL = New System.Windows.Forms.Panel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.lblWatch = New System.Windows.Forms.Label()
        Me.PicX = New System.Windows.Forms.PictureBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.lblFooter = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.lblCall3 = New System.Windows.Forms.Label()
        Me.lblCall2 = New System.Windows.Forms.Label()
        Me.lblCall1 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.si4 = New System.Windows.Forms.Label()
        Me.on4 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.si3 = New System.Windows.Forms.Label()
        Me.on3 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.si2 = New System.Windows.Forms.Label()
        Me.on2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.si1 = New System.Windows.Forms.Label()
        Me.on1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.pTop.SuspendLayout()
        Me.pURL.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.Location = New System.Drawing.Point(598, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(49, 42)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Go"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtUrl
        '
        Me.txtUrl.Location = New System.Drawing.Point(27, 11)
        Me.txtUrl.Name = "txtUrl"
        Me.txtUrl.Size = New System.Drawing.Size(556, 26)
        Me.txtUrl.TabIndex = 2
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(648, 501)
        Me.WebBrowser1.TabIndex = 3
        '
        'pTop
        '
        Me.pTop.BackColor = System.Drawing.Color.DarkSlateGray
        Me.pTop.Controls.Add(Me.pURL)
        Me.pTop.Controls.Add(Me.PictureBox3)
        Me.pTop.Controls.Add(Me.Panel7)
        Me.pTop.Controls.Add(Me.Label42)
        Me.pTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pTop.Location = New System.Drawing.Point(0, 0)
        Me.pTop.Name = "pTop"
        Me.pTop.Size = New System.Drawing.Size(1473, 98)
        Me.pTop.TabIndex = 373
        '
        'pURL
        '
        Me.pURL.Controls.Add(Me.txtUrl)
        Me.pURL.Controls.Add(Me.Button1)
        Me.pURL.Location = New System.Drawing.Point(107, 24)
        Me.pURL.Name = "pURL"
        Me.pURL.Size = New System.Drawing.Size(698, 50)
        Me.pURL.TabIndex = 314
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(14, 5)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(74, 89)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 307
        Me.PictureBox3.TabStop = False
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.lblDate)
        Me.Panel7.Controls.Add(Me.lblWatch)
        Me.Panel7.Controls.Add(Me.PicX)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel7.Location = New System.Drawing.Point(1152, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(321, 98)
        Me.Panel7.TabIndex = 306
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.Font = New System.Drawing.Font("Agency FB", 18.0!)
        Me.lblDate.ForeColor = System.Drawing.Color.Ivory
        Me.lblDate.Location = New System.Drawing.Point(52, 8)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(162, 44)
        Me.lblDate.TabIndex = 305
        Me.lblDate.Text = "00-00-0000"
        Me.lblDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWatch
        '
        Me.lblWatch.AutoSize = True
        Me.lblWatch.Font = New System.Drawing.Font("Agency FB", 18.0!)
        Me.lblWatch.ForeColor = System.Drawing.Color.Ivory
        Me.lblWatch.Location = New System.Drawing.Point(87, 45)
        Me.lblWatch.Name = "lblWatch"
        Me.lblWatch.Size = New System.Drawing.Size(122, 44)
        Me.lblWatch.TabIndex = 305
        Me.lblWatch.Text = "00:00:00"
        Me.lblWatch.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PicX
        '
        Me.PicX.Image = CType(resources.GetObject("PicX.Image"), System.Drawing.Image)
        Me.PicX.Location = New System.Drawing.Point(226, 8)
        Me.PicX.Name = "PicX"
        Me.PicX.Size = New System.Drawing.Size(86, 85)
        Me.PicX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicX.TabIndex = 306
        Me.PicX.TabStop = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Agency FB", 28.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Ivory
        Me.Label42.Location = New System.Drawing.Point(200, 9)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(1410, 67)
        Me.Label42.TabIndex = 304
        Me.Label42.Text = "SELAMAT DATANG DI KANTOR PELAYANAN CONTOH"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Black
        Me.Panel5.Controls.Add(Me.lblFooter)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel5.Location = New System.Drawing.Point(0, 817)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1473, 66)
        Me.Panel5.TabIndex = 375
        '
        'lblFooter
        '
        Me.lblFooter.AutoSize = True
        Me.lblFooter.Font = New System.Drawing.Font("Segoe UI", 17.0!)
        Me.lblFooter.ForeColor = System.Drawing.Color.White
        Me.lblFooter.Location = New System.Drawing.Point(34, 9)
        Me.lblFooter.Name = "lblFooter"
        Me.lblFooter.Size = New System.Drawing.Size(229, 46)
        Me.lblFooter.TabIndex = 36
        Me.lblFooter.Text = "ljahs dbchisad"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel8)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(648, 98)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(825, 719)
        Me.Panel2.TabIndex = 376
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Panel10)
        Me.Panel8.Controls.Add(Me.Panel9)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 95)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(825, 624)
        Me.Panel8.TabIndex = 1
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Panel10.Controls.Add(Me.lblCall3)
        Me.Panel10.Controls.Add(Me.lblCall2)
        Me.Panel10.Controls.Add(Me.lblCall1)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(0, 345)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(825, 279)
        Me.Panel10.TabIndex = 1
        '
        'lblCall3
        '
        Me.lblCall3.AutoSize = True
        Me.lblCall3.Font = New System.Drawing.Font("Agency FB", 32.0!, System.Drawing.FontStyle.Bold)
        Me.lblCall3.ForeColor = System.Drawing.Color.White
        Me.lblCall3.Location = New System.Drawing.Point(24, 282)
        Me.lblCall3.Name = "lblCall3"
        Me.lblCall3.Size = New System.Drawing.Size(442, 77)
        Me.lblCall3.TabIndex = 1
        Me.lblCall3.Text = "Silahkan ke Meja 4"
        Me.lblCall3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCall2
        '
        Me.lblCall2.AutoSize = True
        Me.lblCall2.Font = New System.Drawing.Font("Agency FB", 32.0!, System.Drawing.FontStyle.Bold)
        Me.lblCall2.ForeColor = System.Drawing.Color.White
        Me.lblCall2.Location = New System.Drawing.Point(24, 183)
        Me.lblCall2.Name = "lblCall2"
        Me.lblCall2.Size = New System.Drawing.Size(430, 77)
        Me.lblCall2.TabIndex = 1
        Me.lblCall2.Text = "Nomor Antrian 00"
        Me.lblCall2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCall1
        '
        Me.lblCall1.AutoSize = True
        Me.lblCall1.Font = New System.Drawing.Font("Agency FB", 32.0!, System.Drawing.FontStyle.Bold)
        Me.lblCall1.ForeColor = System.Drawing.Color.White
        Me.lblCall1.Location = New System.Drawing.Point(24, 85)
        Me.lblCall1.Name = "lblCall1"
        Me.lblCall1.Size = New System.Drawing.Size(590, 77)
        Me.lblCall1.TabIndex = 0
        Me.lblCall1.Text = "Layanan Kesekretariatan"
        Me.lblCall1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(825, 345)
        Me.Panel9.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 80.78542!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.21459!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 157.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.si4, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.on4, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.si3, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.on3, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.si2, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.on2, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.si1, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.on1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 2, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 45.83333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 54.16667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(825, 345)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'si4
        '
        Me.si4.AutoSize = True
        Me.si4.BackColor = System.Drawing.Color.CornflowerBlue
        Me.si4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.si4.Font = New System.Drawing.Font("Agency FB", 24.0!, System.Drawing.FontStyle.Bold)
        Me.si4.Location = New System.Drawing.Point(670, 275)
        Me.si4.Name = "si4"
        Me.si4.Size = New System.Drawing.Size(152, 70)
        Me.si4.TabIndex = 14
        Me.si4.Text = "0"
        Me.si4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'on4
        '
        Me.on4.AutoSize = True
        Me.on4.BackColor = System.Drawing.Color.CornflowerBlue
        Me.on4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.on4.Font = New System.Drawing.Font("Agency FB", 24.0!, System.Drawing.FontStyle.Bold)
        Me.on4.Location = New System.Drawing.Point(542, 275)
        Me.on4.Name = "on4"
        Me.on4.Size = New System.Drawing.Size(122, 70)
        Me.on4.TabIndex = 13
        Me.on4.Text = "0"
        Me.on4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("Agency FB", 22.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(3, 275)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(533, 70)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "Pengembangan Aparatur"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'si3
        '
        Me.si3.AutoSize = True
        Me.si3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.si3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.si3.Font = New System.Drawing.Font("Agency FB", 24.0!, System.Drawing.FontStyle.Bold)
        Me.si3.Location = New System.Drawing.Point(670, 203)
        Me.si3.Name = "si3"
        Me.si3.Size = New System.Drawing.Size(152, 72)
        Me.si3.TabIndex = 11
        Me.si3.Text = "0"
        Me.si3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'on3
        '
        Me.on3.AutoSize = True
        Me.on3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.on3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.on3.Font = New System.Drawing.Font("Agency FB", 24.0!, System.Drawing.FontStyle.Bold)
        Me.on3.Location = New System.Drawing.Point(542, 203)
        Me.on3.Name = "on3"
        Me.on3.Size = New System.Drawing.Size(122, 72)
        Me.on3.TabIndex = 10
        Me.on3.Text = "0"
        Me.on3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Agency FB", 22.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.Location = New System.Drawing.Point(3, 203)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(533, 72)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "Mutasi dan Pembinaan"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'si2
        '
        Me.si2.AutoSize = True
        Me.si2.BackColor = System.Drawing.Color.CornflowerBlue
        Me.si2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.si2.Font = New System.Drawing.Font("Agency FB", 24.0!, System.Drawing.FontStyle.Bold)
        Me.si2.Location = New System.Drawing.Point(670, 128)
        Me.si2.Name = "si2"
        Me.si2.Size = New System.Drawing.Size(152, 75)
        Me.si2.TabIndex = 8
        Me.si2.Text = "0"
        Me.si2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'on2
        '
        Me.on2.AutoSize = True
        Me.on2.BackColor = System.Drawing.Color.CornflowerBlue
        Me.on2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.on2.Font = New System.Drawing.Font("Agency FB", 24.0!, System.Drawing.FontStyle.Bold)
        Me.on2.Location = New System.Drawing.Point(542, 128)
        Me.on2.Name = "on2"
        Me.on2.Size = New System.Drawing.Size(122, 75)
        Me.on2.TabIndex = 7
        Me.on2.Text = "0"
        Me.on2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Agency FB", 22.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(3, 128)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(533, 75)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Jabatan dan Penilaian Kinerja"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'si1
        '
        Me.si1.AutoSize = True
        Me.si1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.si1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.si1.Font = New System.Drawing.Font("Agency FB", 24.0!, System.Drawing.FontStyle.Bold)
        Me.si1.Location = New System.Drawing.Point(670, 59)
        Me.si1.Name = "si1"
        Me.si1.Size = New System.Drawing.Size(152, 69)
        Me.si1.TabIndex = 5
        Me.si1.Text = "0"
        Me.si1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'on1
        '
        Me.on1.AutoSize = True
        Me.on1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.on1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.on1.Font = New System.Drawing.Font("Agency FB", 24.0!, System.Drawing.FontStyle.Bold)
        Me.on1.Location = New System.Drawing.Point(542, 59)
        Me.on1.Name = "on1"
        Me.on1.Size = New System.Drawing.Size(122, 69)
        Me.on1.TabIndex = 4
        Me.on1.Text = "0"
        Me.on1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Agency FB", 22.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(3, 59)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(533, 69)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Kesekretariatan"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.SteelBlue
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Agency FB", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(542, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(122, 59)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "JML"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.SteelBlue
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Agency FB", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(533, 59)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "LAYANAN BIDANG"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.SteelBlue
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Agency FB", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(670, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(152, 59)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "SISA"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(825, 95)
        Me.Panel3.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Agency FB", 26.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(111, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(591, 62)
        Me.Label1.TabIndex = 305
        Me.Label1.Text = "ANTRIAN LAYANAN KEPEGAWAIAN"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel6)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 98)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(648, 719)
        Me.Panel1.TabIndex = 377
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.WebBrowser1)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(0, 218)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(648, 501)
        Me.Panel6.TabIndex = 2
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Lavender
        Me.Panel4.Controls.Add(Me.PictureBox2)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(648, 218)
        Me.Panel4.TabIndex = 1
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Image = Global.SIPINTER.My.Resources.Resources.pintarHead
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(648, 218)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 313
        Me.PictureBox2.TabStop = False
        '
        'Timer1
        '
        '
        'frm8_Papan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1473, 883)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.pTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm8_Papan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pTop.ResumeLayout(False)
        Me.pTop.PerformLayout()
        Me.pURL.ResumeLayout(False)
        Me.pURL.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.PicX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtUrl As System.Windows.Forms.TextBox
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents pTop As System.Windows.Forms.Panel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents lblWatch As System.Windows.Forms.Label
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents lblFooter As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents on1 As System.Windows.Forms.Label
    Friend WithEvents si1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents on2 As System.Windows.Forms.Label
    Friend WithEvents si2 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents on3 As System.Windows.Forms.Label
    Friend WithEvents si3 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents on4 As System.Windows.Forms.Label
    Friend WithEvents si4 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents lblCall1 As System.Windows.Forms.Label
    Friend WithEvents lblCall2 As System.Windows.Forms.Label
    Friend WithEvents lblCall3 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents pURL As System.Windows.Forms.Panel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
