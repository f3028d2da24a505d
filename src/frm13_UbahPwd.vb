Imports System.Resources
Imports MySql.Data.MySqlClient

Public Class frm13_UbahPwd
    Dim RM As ResourceManager
    Dim m_WindowState As FormWindowState = FormWindowState.Normal
    Dim m_MousePressed As Boolean
    Dim m_OldX As Integer
    Dim m_OldY As Integer

    ''' <summary>
    ''' Adds the Win32 class style 0x200 (CS_NOCLOSE) to the window class, which disables the system
    ''' Close command, so the form is closed only through the code paths below.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or &H200
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' Records the press position in screen coordinates, so later moves can be measured against a
    ''' fixed reference even as the form itself moves.
    ''' </summary>
    Private Sub pTop_MouseDown(sender As Object, e As MouseEventArgs) Handles pTop.MouseDown
        Dim p As Point = Me.PointToScreen(e.Location)
        m_OldX = p.X
        m_OldY = p.Y
        m_MousePressed = True
    End Sub
    ''' <summary>
    ''' Moves the form by the mouse's screen delta since the last event and then resets the
    ''' reference. For example, a press at (100,50) followed by a move to (110,45) shifts the form
    ''' by +10,-5. Dragging is skipped while m_WindowState is Maximized.
    ''' </summary>
    Private Sub pTop_MouseMove(sender As Object, e As MouseEventArgs) Handles pTop.MouseMove
        If m_MousePressed AndAlso m_WindowState <> FormWindowState.Maximized Then
            Dim p As Point = Me.PointToScreen(e.Location)
            Me.Location = New Point(Me.Location.X + (p.X - m_OldX),
            Me.Location.Y + (p.Y - m_OldY))
            m_OldX = p.X
            m_OldY = p.Y
        End If
    End Sub
    Private Sub ptop_MouseUp(sender As Object, e As MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub

    ''' <summary>
    ''' Each PicX handler disposes the image currently shown before assigning a new bitmap from the
    ''' SIPINTER.Resources resource set, so swapping images on hover and press does not pile up
    ''' undisposed images.
    ''' </summary>
    Private Sub PicX_MouseDown(sender As Object, e As MouseEventArgs) Handles PicX.MouseDown
        RM = New ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowBlack"), System.Drawing.Image)
    End Sub
    Private Sub PicX_MouseMove(sender As Object, e As EventArgs) Handles PicX.MouseMove
        RM = New ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowGray"), System.Drawing.Image)
    End Sub
    Private Sub PicX_MouseLeave(sender As Object, e As EventArgs) Handles PicX.MouseLeave
        RM = New ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowWhite"), System.Drawing.Image)
    End Sub
    ''' <summary>
    ''' Re-enables and shows the menu form before closing this one, so focus can return to it.
    ''' </summary>
    Private Sub PicX_Click(sender As Object, e As EventArgs) Handles PicX.Click
        'ON LOAD FORM DASHBOARD
        frm0_menu.Visible = True
        frm0_menu.Enabled = True
        Me.Close()
        frm0_menu.Focus()
    End Sub

    ''' <summary>
    ''' Clears only the four editable fields. txt1 and txt2 keep the values loaded from Pengguna.
    ''' </summary>
    Private Sub Kosong()
        txt3.Text = ""
        txt4.Text = ""
        txt5.Text = ""
        txt6.Text = ""
    End Sub
    Private Sub Kunci(ByVal xe As Boolean)
        txt3.ReadOnly = xe
        txt4.ReadOnly = xe
        txt5.ReadOnly = xe
        txt6.ReadOnly = xe
    End Sub

    ''' <summary>
    ''' Returns "" for Nothing. Otherwise MySqlHelper.EscapeString escapes quotes and backslashes so
    ''' the value can be placed inside the single-quoted SQL literals built below.
    ''' </summary>
    Private Function Esc(ByVal s As String) As String
        If s Is Nothing Then Return ""
        Return MySqlHelper.EscapeString(s)
    End Function

    Private Sub frmUbahPwd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txt1.Text = Pengguna(0)
        txt2.Text = Pengguna(3)
        txt3.Text = Pengguna(1)
        txt4.Text = Pengguna(11)
        ' Both password boxes get the same value, so the confirmation check in Simpan passes
        ' unless the user edits one of them.
        txt5.Text = dekrippass(Pengguna(10))
        txt6.Text = dekrippass(Pengguna(10))
        Kunci(False)
        txt4.Focus()
        ' Setting Checked to False raises CheckedChanged only if the box was checked, so the
        ' initial masking otherwise comes from the designer's PasswordChar setting.
        CheckBox1.Checked = False
    End Sub
    Private Sub Simpan()
        Dim Test As String
        ' Looks for another account, with a different user_nip than this one, that already uses
        ' the user id typed in txt3. The user's own row is excluded, so keeping the current id is
        ' allowed.
        Dim SQL As String = "SELECT user_id,user_name,user_pwd,user_nip,user_unor,user_lastlog,user_flag,user_mail,user_apl FROM web_user WHERE user_id = '" & Esc(txt3.Text) & "' AND user_nip <> '" & Esc(txt1.Text) & "'"
        Dim tabel As DataTable
        Try
            tabel = New DataTable
            'cek apakah kolom yang diisi sudah lengkap
            If txt3.Text = "" Or txt4.Text = "" Or txt5.Text = "" Or txt6.Text = "" Then
                MsgBox("Semua data harus terisi !", vbInformation)
                txt3.Focus()
                Exit Sub
            End If

            'cek apakah user sudah digunakan orang lain
            SetTabel(tabel, SQL, "Pengguna")
            If tabel.Rows.Count <> 0 Then
                MsgBox("User sudah digunakan !", vbInformation, "GANTI NAMA USER")
                txt3.Focus()
                Exit Sub
            End If

            'cek apakah pass sama dengan konfirmasi
            If txt5.Text <> txt6.Text Then
                MsgBox("Konfirmasi password salah !", vbInformation, "PASSWORD SALAH")
                txt6.Focus()
                Exit Sub
            End If
            ' The checks run in a fixed order: all fields filled, id not taken, password equals
            ' confirmation. Only after all three pass are the rows written. The password is passed
            ' through enkrippass before it is stored.
            Test = "UPDATE web_user SET user_id = '" & Esc(txt3.Text) & "', user_pwd = '" & Esc(enkrippass(txt5.Text)) & "', " & _
            "user_mail = '" & Esc(txt4.Text) & "' WHERE user_nip = '" & Esc(txt1.Text) & "'"
            Eksekusi(Test)

            ' Renames the operator entries from the id loaded at form open (Pengguna(1)) to the
            ' new id, so otoritas rows follow the renamed account.
            Eksekusi("UPDATE otoritas SET operator = '" & Esc(txt3.Text) & "' WHERE operator = '" & Esc(Pengguna(1)) & "'")
            MsgBox("Ganti password dan user berhasil", vbInformation)
            frm0_menu.Visible = True
            frm0_menu.Enabled = True
            Me.Close()
            frm0_menu.Focus()
        Catch ex As Exception
            MsgBox("Kesalahan entry data tidak dapat disimpan", vbCritical)
        End Try
    End Sub

    Private Sub BtPBB3_Click(sender As Object, e As EventArgs) Handles BtPBB3.Click
        Simpan()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Kosong()
    End Sub

    ''' <summary>
    ''' A checked box shows both password fields in plain text. An unchecked box masks them with
    ''' "*".
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            txt5.PasswordChar = ""
            txt6.PasswordChar = ""
        Else
            txt5.PasswordChar = "*"
            txt6.PasswordChar = "*"
        End If
    End Sub
End Class
