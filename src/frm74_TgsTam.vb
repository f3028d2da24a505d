' Shows the additional-task rows (skp_tgstam) that belong to one skp_tabel record, and lets the
' user add, edit or delete them or set their verification flag. What is allowed depends on
' JendelaUser: "PNS" users edit their own tasks, and everyone else can only toggle verification.
' For "PNS", Load finds the user's skp_tabel rows through CariTabelSkp and binds txtTabId to them;
' otherwise txtTabId comes from Pegawai(1). Any change to txtTabId reloads the grid through
' setTgsTam. The Stat field, SetBtnDet and the LockT/LockOk pair together switch the form between
' browse mode and edit mode, and Simpan turns the edit into SQL.
Imports MySql.Data.MySqlClient

Public Class frm74_TgsTam

    Dim RM As Resources.ResourceManager
    ''' <summary>
    ''' Edit mode: 0 is browsing, 1 is adding (set by BtPBB1) and 2 is editing (set by BtPBB2).
    ''' Simpan builds an INSERT for 1 and an UPDATE otherwise, and a successful save sets it back to
    ''' 0.
    ''' </summary>
    Dim Stat As Integer = 0
    Dim Tskp As New DataTable
    Dim Ttgstam As New DataTable
    Private bs As BindingSource
    Private tSkpTabel As DataTable
    ''' <summary>
    ''' Simpan clears this at its start and sets it only after Eksekusi returns, so BtPBB3 can tell
    ''' a validation stop from a completed save.
    ''' </summary>
    Private simpanOk As Boolean = False

    Private m_WindowState As FormWindowState = FormWindowState.Normal
    Private m_MousePressed As Boolean
    Private m_OldX As Integer
    Private m_OldY As Integer

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or &H200
            Return cp
        End Get
    End Property
    ''' <summary>
    ''' Starts a title-bar drag by storing the press position in screen coordinates, so later moves
    ''' measure from the same origin.
    ''' </summary>
    Private Sub pTop_MouseDown(sender As Object, e As MouseEventArgs) Handles pTop.MouseDown
        Dim pos As Drawing.Point = Me.PointToScreen(e.Location)
        m_OldX = pos.X
        m_OldY = pos.Y
        m_MousePressed = True
    End Sub

    Private Sub pTop_MouseMove(sender As Object, e As MouseEventArgs) Handles pTop.MouseMove
        If m_MousePressed AndAlso m_WindowState <> FormWindowState.Maximized Then
            Dim pos As Drawing.Point = Me.PointToScreen(e.Location)
            ' Moves the form by the pointer's screen delta and then rebases the origin. For
            ' example, a press at (500,300) followed by a move to (510,305) shifts the form by
            ' (10,5), and the next delta is measured from (510,305).
            Me.Location = New Drawing.Point(Me.Location.X + (pos.X - m_OldX), Me.Location.Y + (pos.Y - m_OldY))
            m_OldX = pos.X
            m_OldY = pos.Y
        End If
    End Sub

    Private Sub ptop_MouseUp(sender As Object, e As MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub

    Private Sub PicX_MouseDown(sender As Object, e As MouseEventArgs) Handles PicX.MouseDown
        ' Each hover handler creates its own ResourceManager and disposes the previous image
        ' before it swaps icons: black while pressed, gray while hovering, white after the pointer
        ' leaves.
        RM = New Resources.ResourceManager("SIPINTER.Resources", Reflection.Assembly.GetExecutingAssembly)
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowBlack")
    End Sub

    Private Sub PicX_MouseMove(sender As Object, e As EventArgs) Handles PicX.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", Reflection.Assembly.GetExecutingAssembly)
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowGray")
    End Sub

    Private Sub PicX_MouseLeave(sender As Object, e As EventArgs) Handles PicX.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", Reflection.Assembly.GetExecutingAssembly)
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowWhite")
    End Sub

    Private Sub PicX_Click(sender As Object, e As EventArgs) Handles PicX.Click

        ' SetBtnDet(False) produces exactly this button state (BtPBB1 off, BtPBB3 on), so the
        ' window cannot close in the middle of an add or edit.
        If BtPBB1.Enabled = False And BtPBB3.Enabled = True Then
            MsgBox("Selesaikan proses terlebih dahulu !", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' Re-enables and focuses the calling form that matches the current role before this one
        ' closes.
        If JendelaUser = "PENILAIAN" Then
            frm71_SKPPenilaian.Enabled = True
            frm71_SKPPenilaian.Focus()
        Else
            frm70_SKP.Enabled = True
            frm70_SKP.Focus()
        End If

        Tskp = Nothing
        Ttgstam = Nothing
        Me.Close()
    End Sub

    ''' <summary>
    ''' Locks or unlocks the name, the task-type combo and the date together. LockOk touches only
    ''' the name box and is used when a non-PNS user starts an edit.
    ''' </summary>
    Private Sub LockT(Ronly As Boolean)
        txt1.ReadOnly = Ronly
        cmbTgs.Enabled = Not (Ronly)
        dtKeg.Enabled = Not (Ronly)
    End Sub

    Private Sub LockOk(Ronly As Boolean)
        txt1.ReadOnly = Ronly
    End Sub

    Private Sub Kosong()
        txt0.Text = ""
        txt1.Text = ""
        txtNip.Text = ""
        cmbTgs.Text = ""
        dtKeg.Text = ""
        chkVer.Checked = False
    End Sub

    ''' <summary>
    ''' True gives browse mode, with add, edit and delete on and save and cancel off. False gives
    ''' the exact inverse for edit mode.
    ''' </summary>
    Private Sub SetBtnDet(Aktive As Boolean)
        BtPBB1.Enabled = Aktive
        BtPBB2.Enabled = Aktive
        BtPBB3.Enabled = Not (Aktive)
        BtPBB4.Enabled = Not (Aktive)
        BtPBB5.Enabled = Aktive
    End Sub

    ''' <summary>
    ''' Doubles each backslash and each single quote before a value goes inside a quoted SQL
    ''' literal. For example, a'b\c becomes a''b\\c.
    ''' </summary>
    Private Function SqlTeks(nilai As String) As String
        Return Replace(Replace(nilai, "\", "\\"), "'", "''")
    End Function

    Private Sub Simpan()

        Dim teks As String = ""
        simpanOk = False

        If txt1.Text = "" Then
            MsgBox("Nama Tugas Tambahan tidak boleh kosong !", MsgBoxStyle.Information)
            txt1.Focus()
            Exit Sub
        End If

        ' An edit needs a selected row, and txt0 holds its tgstam_id, which IsiDetil fills.
        If Stat = 2 And txt0.Text = "" Then
            MsgBox("Tidak ada Tugas terpilih !")
            Exit Sub
        End If

        Dim Ver As Integer = 0
        If chkVer.Checked = True Then
            Ver = 1
        Else
            Ver = 0
        End If

        ' Adding links the new row to the current skp_tabel id in txtTabId. On update, PNS users
        ' rewrite the type, name and date, while other roles write only the verification flag and
        ' stamp today's date as the verification date.
        If Stat = 1 Then
            teks = "INSERT INTO skp_tgstam(tgstam_tab_id,tgstam_jenis,tgstam_nam,tgstam_tgl,tgstam_ver) VALUES(" & Int(txtTabId.Text) & ",'" & SqlTeks(cmbTgs.Text) & "','" & SqlTeks(txt1.Text) & "','" & Format(dtKeg.Value, "yyyy-MM-dd") & "'," & Ver & ")"
        Else
            If JendelaUser = "PNS" Then
                teks = "UPDATE skp_tgstam SET tgstam_jenis = '" & SqlTeks(cmbTgs.Text) & "', tgstam_nam = '" & SqlTeks(txt1.Text) & "', tgstam_tgl = '" & Format(dtKeg.Value, "yyyy-MM-dd") & "' WHERE tgstam_id = " & Int(txt0.Text)
            Else
                teks = "UPDATE skp_tgstam SET tgstam_ver =" & Ver & ", tgstam_tglver = '" & Format(Now, "yyyy-MM-dd") & "' WHERE tgstam_id = " & Int(txt0.Text)
            End If
        End If

        Eksekusi(teks)
        simpanOk = True

    End Sub

    ''' <summary>
    ''' Depends on the column order of the SELECT in setTgsTam: a (task id) and b (skp_tabel id) are
    ''' hidden, and c to g get widths and headers. Skipping an empty grid avoids indexing columns
    ''' that would not exist.
    ''' </summary>
    Private Sub SetGrdSKP()
        With grdSKP
            If .RowCount = 0 Then
                Exit Sub
            End If

            .Columns(0).Visible = False
            .Columns(1).Visible = False

            .Columns(2).Width = 300
            .Columns(3).Width = 500
            .Columns(4).Width = 70
            .Columns(5).Width = 70
            .Columns(6).Width = 70

            .Columns(0).HeaderText = ""
            .Columns(1).HeaderText = ""

            .Columns(2).HeaderText = "JENIS TUGAS"
            .Columns(3).HeaderText = "NAMA TUGAS"
            .Columns(4).HeaderText = "TGL TUGAS"
            .Columns(5).HeaderText = "VERIFIKASI"
            .Columns(6).HeaderText = "TGL VERIFIKASI"

            GridColor(grdSKP, Color.MediumPurple, Color.FromArgb(240, 240, 240), Color.MediumPurple)
        End With
    End Sub

    ''' <summary>
    ''' Copies the grid's current row into the edit controls by column alias, and turns DBNull into
    ''' empty text. The checkbox is ticked only when f equals "1". Column e is assigned directly to
    ''' the date picker, so it must hold a date.
    ''' </summary>
    Private Sub IsiDetil()
        Dim n As Int32 = grdSKP.CurrentRow.Index
        With grdSKP
            If Not IsDBNull(.Item("a", n).Value) Then
                txt0.Text = .Item("a", n).Value
            Else
                txt0.Text = ""
            End If

            If Not IsDBNull(.Item("c", n).Value) Then
                cmbTgs.Text = .Item("c", n).Value
            Else
                cmbTgs.Text = ""
            End If

            If Not IsDBNull(.Item("d", n).Value) Then
                txt1.Text = .Item("d", n).Value
            Else
                txt1.Text = ""
            End If

            If .Item("f", n).Value = "1" Then
                chkVer.Checked = True
            Else
                chkVer.Checked = False
            End If

            dtKeg.Value = .Item("e", n).Value
        End With
    End Sub

    ''' <summary>
    ''' Creates a fresh table on every call and orders tasks by date. An empty result unbinds the
    ''' grid and skips column setup.
    ''' </summary>
    Private Sub setTgsTam(IdTab As String)

        Try

            Dim teks As String = "SELECT tgstam_id as a,tgstam_tab_id as b,tgstam_jenis as c,tgstam_nam as d,tgstam_tgl as e,tgstam_ver as f,tgstam_tglver as g FROM skp_tgstam where tgstam_tab_id = " & Int(IdTab) & " ORDER BY tgstam_tgl"
            Ttgstam = New DataTable
            SetTabelPG(Ttgstam, teks)
            If Ttgstam.Rows.Count = 0 Then
                grdSKP.DataSource = Nothing
                Exit Sub
            End If

            grdSKP.DataSource = Ttgstam
            SetGrdSKP()

        Catch ex As Exception
            ' Any load failure shows an empty grid and reports the error.
            grdSKP.DataSource = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the employee's skp_tabel records with the highest tab_id first. Binding happens only
    ''' when rows exist; Load then checks tSkpTabel itself to handle the empty case.
    ''' </summary>
    Private Sub CariTabelSkp(NIPNYA As String)
        bs = New BindingSource
        tSkpTabel = New DataTable
        Dim teks As String = "SELECT tab_id as a,tab_nam as b,tab_nip as c,tab_pkt as d,tab_golru as e,tab_jab as f,tab_unor as g,tab_pennam as h,tab_pennip as i,tab_penpkt as j,tab_pengolru as k,tab_penjab as l,tab_penunor as m,tab_atpennam as n,tab_atpennip as o,tab_atpenpkt as p,tab_atpengolru as q,tab_atpenjab as r, tab_atpenunor as s,tab_periodth as t, tab_nilskp as u, tab_op as v, tab_int as w, tab_kom as x, tam_dis as y, tab_kjs as z, tab_kep as aa, tab_jum as ab, tab_nrr as ac, tab_npk40 as ad, tab_npk as ae, tab_tgl as af, tab_period1 as ag,tab_period2 as ah,tab_periodenam as ai FROM skp_tabel WHERE tab_nip = '" & SqlTeks(NIPNYA) & "' ORDER by tab_id DESC"
        SetTabelPG(tSkpTabel, teks)
        If tSkpTabel.Rows.Count = 0 Then Exit Sub
        setBinding(True)
    End Sub

    ''' <summary>
    ''' False detaches the text-box bindings and clears the four MySelf slots. True binds the
    ''' controls to the current record of bs, which is the first row and so the newest tab_id.
    ''' </summary>
    Private Sub setBinding(Nyambung As Boolean)
        If Nyambung = False Then
            txtTabId.DataBindings.Clear()
            txtNip.DataBindings.Clear()
            bs.DataSource = Nothing
            MySelf(0) = ""
            MySelf(1) = ""
            MySelf(2) = ""
            MySelf(3) = ""
            Exit Sub
        End If

        bs.DataSource = tSkpTabel
        cb.DataSource = bs
        cb.ValueMember = "a"
        cb.DisplayMember = "a"

        txtTabId.DataBindings.Add(New Binding("Text", bs, "a", True))
        txtNip.DataBindings.Add(New Binding("Text", bs, "c", True))
        dt1.DataBindings.Add(New Binding("Text", bs, "ag", True))
        dt2.DataBindings.Add(New Binding("Text", bs, "ah", True))
        ' These reads come after the bindings are added, so they pick up the bound record's NIP,
        ' id, position type and period-end year.
        MySelf(0) = txtNip.Text
        MySelf(1) = txtTabId.Text
        MySelf(2) = JenisJabatan(txtNip.Text)
        MySelf(3) = Year(dt2.Value)
    End Sub

    ''' <summary>
    ''' Starts in browse mode with everything locked. A PNS user with no skp_tabel row gets a
    ''' message and has add, edit and delete turned off, and Load stops before the grid is
    ''' positioned.
    ''' </summary>
    Private Sub frmTgsTam_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        SetBtnDet(True)
        LockT(True)
        LockOk(True)

        If JendelaUser = "PNS" Then
            Panel1.Visible = True
            CariTabelSkp(nipPns)

            If tSkpTabel.Rows.Count = 0 Then
                MsgBox("Anda Belum Melakukan Kontrak !", MsgBoxStyle.Information)
                BtPBB1.Enabled = False
                BtPBB2.Enabled = False
                BtPBB5.Enabled = False
                Exit Sub
            Else
                setTgsTam(txtTabId.Text)
            End If

        Else
            ' Assigning the id also fires txtTabId_TextChanged, so the list is loaded there as
            ' well as by the explicit call below.
            txtTabId.Text = Pegawai(1)
            Panel1.Visible = False
            setTgsTam(txtTabId.Text)
        End If

        SetGridPos(pGrid, grdSKP)
        ' The verification box stays off until a non-PNS user starts an edit.
        chkVer.Enabled = False

    End Sub

    ''' <summary>
    ''' Only PNS users can add. Clearing the fields here also empties txt0, so the later save
    ''' inserts a new row rather than editing an old one.
    ''' </summary>
    Private Sub BtPBB1_Click(sender As System.Object, e As System.EventArgs) Handles BtPBB1.Click
        If JendelaUser = "PNS" Then
            SetBtnDet(False)
            LockT(False)
            Kosong()
            Stat = 1
            cmbTgs.Focus()
            chkVer.Enabled = False
        Else
            MsgBox("Anda tidak bisa menambah kegiatan !", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub BtPBB2_Click(sender As System.Object, e As System.EventArgs) Handles BtPBB2.Click
        If JendelaUser = "PNS" Then
            SetBtnDet(False)
            LockT(False)
            Stat = 2
            cmbTgs.Focus()
        Else
            ' Non-PNS users get only the name box and the verification checkbox unlocked. Their
            ' save writes just the flag and date, so name changes are not stored.
            Stat = 2
            SetBtnDet(False)
            LockOk(False)
            chkVer.Enabled = True
        End If

    End Sub

    Private Sub BtPBB3_Click(sender As System.Object, e As System.EventArgs) Handles BtPBB3.Click
        Simpan()
        ' A failed validation keeps edit mode, so the user can correct the input and save again.
        If Not simpanOk Then Exit Sub
        Stat = 0
        setTgsTam(txtTabId.Text)
        SetBtnDet(True)
        LockT(True)
        LockOk(True)
        chkVer.Enabled = False
    End Sub

    Private Sub BtPBB4_Click(sender As System.Object, e As System.EventArgs) Handles BtPBB4.Click
        ' Cancel discards the inputs and returns to browse mode without touching the database.
        Kosong()
        SetBtnDet(True)
        LockT(True)
        LockOk(True)
        chkVer.Enabled = False
    End Sub

    Private Sub BtPBB5_Click(sender As System.Object, e As System.EventArgs) Handles BtPBB5.Click
        If JendelaUser = "PNS" Then
            If txt0.Text = "" Then
                MsgBox("Tidak ada Tugas terpilih !")
                Exit Sub
            End If

            If MsgBox("Yakin anda akan menghapus data ini ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                ' The row is removed only after a Yes. The list reload and the return to browse
                ' mode below run whatever the user answers.
                Eksekusi("DELETE FROM skp_tgstam where tgstam_id = " & Int(txt0.Text))
            End If
            setTgsTam(txtTabId.Text)
            SetBtnDet(True)
            LockT(True)
            LockOk(True)
        Else
            MsgBox("Anda tidak diperbolehkan menghapus data ini !", MsgBoxStyle.Information)
        End If
    End Sub
    Private Sub grdSKP_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdSKP.CellContentClick
        ' Clicking cell content loads that row into the edit fields; txt0 is what later edits and
        ' deletes act on.
        IsiDetil()
    End Sub

    Private Sub frmLogBook_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        ' Keeps a 20-pixel margin between the grid and its panel in each dimension.
        grdSKP.Width = pGrid.Width - 20
        grdSKP.Height = pGrid.Height - 20
    End Sub

    Private Sub txtTabId_TextChanged(sender As Object, e As EventArgs) Handles txtTabId.TextChanged
        ' Any non-empty id, whether typed, assigned or pushed through the data binding, reloads
        ' the task list for that skp_tabel record.
        If txtTabId.Text <> "" Then setTgsTam(txtTabId.Text)
    End Sub
End Class
