''' <summary>
''' Lists the teachers of one school unit from the staff database and lets the user change each
''' teacher's task id, which is written back with an UPDATE keyed on the NIP. LoadGuru fills tGuru,
''' wraps it in sGuru, and binds the grid and the txt0 to txt6 boxes to that one source, so moving
''' through the grid also changes the boxes. SetText switches between viewing and editing. Edit
''' saves the row position in Pos, and Save or Cancel reload the data and then return to that row.
''' The borderless window is dragged by pTop and closed with PicX, which shows frm60_Sirepa again.
''' </summary>
Public Class frm64_TgsGuru

    '==========SET FORM TANPA BORDER
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' ORs the extra class style onto the base parameters, so every style the base already
            ' set is kept.
            cp.ClassStyle = cp.ClassStyle Or &H200
            Return cp
        End Get
    End Property

    '==========MOVE FORM TANPA BORDER
    Private m_OldX As Integer
    ''' <summary>
    ''' m_OldX and m_OldY hold the cursor's last screen position during a drag, and m_MousePressed
    ''' is True only between MouseDown and MouseUp on pTop.
    ''' </summary>
    Private m_OldY As Integer
    Private m_MousePressed As Boolean
    Private Sub pTop_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        ' Screen coordinates are used because they stay fixed while the form itself moves under
        ' the cursor.
        Dim ptCurrent As Point = Me.PointToScreen(e.Location)
        Me.m_OldX = ptCurrent.X
        Me.m_OldY = ptCurrent.Y
        Me.m_MousePressed = True
    End Sub
    Private Sub pTop_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        If Me.m_MousePressed Then
            ' No drag happens while m_WindowState is Maximized.
            If m_WindowState <> FormWindowState.Maximized Then
                Dim ptCurrent As Point = Me.PointToScreen(e.Location)
                ' The form moves by the cursor's offset since the last event. For example, a form
                ' at (100,50), a last point of (300,60) and a cursor now at (310,65) give a new
                ' location of (110,55).
                Me.Location = New Point(Me.Location.X + (ptCurrent.X - Me.m_OldX), Me.Location.Y + (ptCurrent.Y - Me.m_OldY))
                Me.m_OldX = ptCurrent.X
                Me.m_OldY = ptCurrent.Y
            End If
        End If
    End Sub
    Private Sub ptop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        Me.m_MousePressed = False
    End Sub

    '==========DRAG-MINIMIZE-MAXIMIZE-CLOSE FORM
    Private RM As System.Resources.ResourceManager
    Private m_WindowState As FormWindowState = FormWindowState.Normal
    Private Sub PicX_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicX.MouseDown
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        ' Each event loads a fresh image from the resources, so the image already shown is
        ' disposed before it is replaced.
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowBlack")
    End Sub
    Private Sub PicX_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowGray")
    End Sub
    Private Sub PicX_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowWhite")
    End Sub
    Private Sub PicX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.Click
        ' frm60_Sirepa is made visible and enabled before this form closes, so the user is not
        ' left without a window.
        frm60_Sirepa.Visible = True
        frm60_Sirepa.Enabled = True
        Me.Close()
        frm60_Sirepa.Focus()
    End Sub

    '==========SET DAN KLIK
    Dim tGuru As DataTable
    Dim sGuru As BindingSource
    Dim Pos As Integer = 0
    Private Sub LoadGuru(ByVal Unit As String)
        ' The inner query takes the staff whose pns_kedhuk starts with '0' and whose unit code
        ' starts with Unit, and it left-joins the task names. It is then joined to penddk for the
        ' education name d. The aliases a to g are the names that the bindings and SetHeader use.
        Dim s As String = "SELECT x.a,x.b,x.c,y.nm_penddk as d,x.e,x.f,x.g FROM (SELECT a.pns_pnsnip AS a,fullname(a.pns_glrdpn,a.pns_pnsnam,a.pns_glrblk) as b,a.pns_namjab as c,a.pns_tgsgrds as e,b.guru_nmtgs as f,tugas_tam(a.pns_tgstam) as g, a.pns_penddk FROM dbpns a LEFT JOIN tgsguru b on a.pns_tgsgrds = b.guru_idtgs WHERE substring(pns_kedhuk from 1 for 1) = '0' AND a.pns_unitor LIKE '" & Replace(Unit, "'", "''") & "%') x,penddk y WHERE x.pns_penddk = y.kd_penddk ORDER BY g,f,c"
        tGuru = New DataTable
        SetTabelPG(tGuru, s)
        ' The grid is cleared first, so an empty result leaves no rows from an earlier load on
        ' screen.
        DGV.DataSource = Nothing
        If tGuru.Rows.Count <> 0 Then
            sGuru = New BindingSource
            sGuru.DataSource = tGuru
            DGV.DataSource = sGuru
            ' Each load creates a new BindingSource, so the old bindings must be removed first. A
            ' second binding on the same Text property would fail.
            txt0.DataBindings.Clear() : txt1.DataBindings.Clear() : txt2.DataBindings.Clear() : txt3.DataBindings.Clear() : txt4.DataBindings.Clear() : txt5.DataBindings.Clear() : txt6.DataBindings.Clear()
            txt0.DataBindings.Add(New Binding("Text", sGuru, "a", True))
            txt1.DataBindings.Add(New Binding("Text", sGuru, "b", True))
            txt2.DataBindings.Add(New Binding("Text", sGuru, "c", True))
            txt3.DataBindings.Add(New Binding("Text", sGuru, "d", True))
            txt4.DataBindings.Add(New Binding("Text", sGuru, "e", True))
            txt5.DataBindings.Add(New Binding("Text", sGuru, "f", True))
            txt6.DataBindings.Add(New Binding("Text", sGuru, "g", True))
            SetHeader()
        Else
            MsgBox("Data tidak ada!", MsgBoxStyle.Information)
        End If
    End Sub
    Private Sub SetHeader()
        With DGV
            ' Column 4 holds the task id, which is shown only in txt4. The name column takes
            ' whatever width is left, e.g. 1266 - 1000 = 266, and at least 200 on a narrower grid.
            .Columns(4).Visible = False
            .Columns(0).Width = 120 : .Columns(2).Width = 200 : .Columns(3).Width = 300 : .Columns(5).Width = 160 : .Columns(6).Width = 150 : .Columns(1).Width = Math.Max(200, .Width - 1000)
            .Columns(0).HeaderText = "NIP" : .Columns(1).HeaderText = "NAMA" : .Columns(2).HeaderText = "JABATAN" : .Columns(3).HeaderText = "PENDIDIKAN" : .Columns(5).HeaderText = "TUGAS GURU" : .Columns(6).HeaderText = "TUGAS TAMBAHAN"
            GridColor(DGV, Color.DarkSlateGray, Color.FromArgb(236, 255, 255), Color.DarkSlateGray)
        End With
    End Sub
    Private Sub SetText(stat As Boolean)
        ' True gives view mode, with the task boxes read-only and Edit and Print enabled. False
        ' gives edit mode, with only Save and Cancel enabled.
        txt4.ReadOnly = stat : txt5.ReadOnly = stat
        btnEdit.Enabled = stat : btnSimpan.Enabled = Not stat : btnBatal.Enabled = Not stat : btnCetak.Enabled = stat
    End Sub
    Private Sub frm64_TgsGuru_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Users who pass the check can choose a school with btnS0. All other users are fixed to
        ' their own unit, taken from Pengguna.
        If CekOtoritas(Pengguna(1), "0401") Then
            btnS0.Visible = True
        Else
            btnS0.Visible = False
            lblUnor.Text = Pengguna(7)
            txtUnor.Text = Pengguna(4)
        End If
        SetText(True)
    End Sub
    Private Sub frm64_TgsGuru_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        tGuru = Nothing : sGuru = Nothing
    End Sub
    Private Sub pDGV_Resize(sender As Object, e As EventArgs) Handles pDGV.Resize
        SetGridPos(pDGV, DGV)
    End Sub
    Private Sub btnTampilkan_Click(sender As Object, e As EventArgs) Handles btnTampilkan.Click
        ' LoadGuru would otherwise match on an empty prefix.
        If txtUnor.Text = "" Then
            MsgBox("Pilih Nama Sekolah dulu !!!", MsgBoxStyle.Information)
            btnS0.Focus() : Return
        End If
        LoadGuru(txtUnor.Text)
    End Sub
    Private Sub btnS0_Click(sender As Object, e As EventArgs) Handles btnS0.Click
        ' Cari and Jendela are set before frmBantu is shown, and this form is hidden while
        ' frmBantu is open. btnS1 uses "04" instead of "02".
        Cari = "02" : Jendela = "tgsguru"
        frmBantu.Show() : Me.Visible = False : frmBantu.Focus()
    End Sub
    Private Sub btnS1_Click(sender As Object, e As EventArgs) Handles btnS1.Click
        Cari = "04" : Jendela = "tgsguru"
        frmBantu.Show() : Me.Visible = False : frmBantu.Focus()
    End Sub
    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        If DGV.RowCount <> 0 Then
            ' Pos records the current row, so Save or Cancel can return to it after the data is
            ' reloaded.
            SetText(False) : btnS1.Focus() : Try : Pos = sGuru.Position : Catch ex As Exception : End Try
        Else
            MsgBox("Data belum ditampilkan", MsgBoxStyle.Information)
        End If
    End Sub
    Private Sub btnSimpan_Click(sender As Object, e As EventArgs) Handles btnSimpan.Click
        ' A non-empty txt4 is saved as the task id for the NIP in txt0. An empty txt4 clears the
        ' task, but only after the user confirms.
        If txt4.Text <> "" Then
            Eksekusi("UPDATE dbpns SET pns_tgsgrds = '" & Replace(txt4.Text, "'", "''") & "' WHERE pns_pnsnip = '" & Replace(txt0.Text, "'", "''") & "'")
            MsgBox("Data berhasil diupdate!!!", MsgBoxStyle.Information, "BERHASIL")
            ' Reloading replaces sGuru, so the position saved in Pos is set again on the new
            ' source.
            SetText(True) : LoadGuru(txtUnor.Text) : Try : sGuru.Position = Pos : Catch ex As Exception : End Try
        Else
            If MsgBox("Apakah Tugas Guru akan dihapus?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information) = vbYes Then
                Eksekusi("UPDATE dbpns SET pns_tgsgrds = '" & "" & "' WHERE pns_pnsnip = '" & Replace(txt0.Text, "'", "''") & "'")
                MsgBox("Data berhasil diupdate!!!", MsgBoxStyle.Information, "BERHASIL")
                SetText(True) : LoadGuru(txtUnor.Text) : Try : sGuru.Position = Pos : Catch ex As Exception : End Try
            End If
        End If
    End Sub
    Private Sub btnBatal_Click(sender As Object, e As EventArgs) Handles btnBatal.Click
        ' Reloading from the database throws away any unsaved text in the bound boxes.
        LoadGuru(txtUnor.Text)
        SetText(True) : Try : sGuru.Position = Pos : Catch ex As Exception : End Try
    End Sub
    Private Sub btnCetak_Click(sender As Object, e As EventArgs) Handles btnCetak.Click
        MsgBox("Belum tersedia!", MsgBoxStyle.Information)
    End Sub
    '==========  UPDATE 20160829:105
    Private Sub DGV_Resize(sender As Object, e As EventArgs) Handles DGV.Resize
        Try
            ' On grids wider than 1200 the name column takes the width beyond 1000. For example,
            ' 1400 gives 400. The Try covers resizes that happen before any columns exist.
            If DGV.Width > 1200 Then : DGV.Columns(1).Width = DGV.Width - 1000 : End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub pMainHead_Resize(sender As Object, e As EventArgs) Handles pMainHead.Resize
        ' Panel1 is kept 25 pixels narrower than its header panel.
        Panel1.Width = pMainHead.Width - 25
    End Sub

End Class
