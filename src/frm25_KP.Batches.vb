' Lists pending proposals and lets the user create, edit, delete, send and print them. Pending
' means mts_usul rows with status 1 and a type id starting with '08'. The form load fills the
' combos, then the proposal list. LoadUsul fills the shared tUsul table, wraps it in sUsul
' filtered by the period chosen in cb0, and setBinding ties the detail controls and grdUsul to
' that source. The grid changes the current row, which rewrites txt0, which reloads the details.
' The add and edit buttons set the shared flag x, which BtnS_Click passes to SimpanUsul to choose
' between INSERT and UPDATE. The same buttons also switch the form between browse and edit mode
' through SetBtnUsul and LockUsul. The top panel drags the window, and the picture boxes swap
' arrow images on hover and toggle two stacked panels that share one expanded height.
Partial Public Class frm25_KP
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Drags the form while m_MousePressed is set, moving it by the cursor's screen-space change
    ''' since the last event. For example, a recorded X of 500 and a cursor now at 510 move the form
    ''' 10 pixels right, then 510 becomes the new reference. Screen coordinates are needed because
    ''' pTop moves with the form, so client coordinates would stay nearly constant during a drag.
    ''' Nothing moves while m_WindowState is Maximized.
    ''' </summary>
    Private Sub pTop_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        If m_MousePressed Then
            If m_WindowState <> FormWindowState.Maximized Then
                Dim m_CurPos As Point = Me.PointToScreen(e.Location)
                Me.Location = New Point(Me.Location.X + (m_CurPos.X - m_OldX), Me.Location.Y + (m_CurPos.Y - m_OldY))
                m_OldX = m_CurPos.X
                m_OldY = m_CurPos.Y
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clearing the flag ends the drag, so later moves over pTop leave the form in place.
    ''' </summary>
    Private Sub ptop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub

    ''' <summary>
    ''' PicX shows the black arrow while pressed, the gray one while hovered and the white one after
    ''' the mouse leaves. Each handler disposes the image it replaces so the old bitmap's resources
    ''' are released rather than left to the finalizer.
    ''' </summary>
    Private Sub PicX_MouseDown(sender As Object, e As MouseEventArgs) Handles PicX.MouseDown
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = DirectCast(RM.GetObject("LeftArrowBlack"), Image)
    End Sub

    Private Sub PicX_MouseMove(sender As Object, e As EventArgs) Handles PicX.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = DirectCast(RM.GetObject("LeftArrowGray"), Image)
    End Sub

    Private Sub PicX_MouseLeave(sender As Object, e As EventArgs) Handles PicX.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = DirectCast(RM.GetObject("LeftArrowWhite"), Image)
    End Sub

    ''' <summary>
    ''' The menu form is shown and enabled again before this form closes, so focus has a visible,
    ''' enabled window to return to.
    ''' </summary>
    Private Sub PicX_Click(sender As Object, e As EventArgs) Handles PicX.Click
        frm0_menu.Visible = True
        frm0_menu.Enabled = True
        Me.Close()
        frm0_menu.Focus()
    End Sub

    ''' <summary>
    ''' A height of 24 is the collapsed state that FrameUpload gives one panel. When pAtasan is
    ''' collapsed, the click expands it and collapses pUpload, and the down arrow marks it as open.
    ''' Otherwise the click swaps the two panels back.
    ''' </summary>
    Private Sub PicA_Click(sender As Object, e As EventArgs) Handles PicA.Click
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If pAtasan.Height = 24 Then
            FrameUpload(True)
            If PicA.Image IsNot Nothing Then PicA.Image.Dispose()
            PicA.Image = DirectCast(RM.GetObject("BlueDownArrow"), Image)
        Else
            FrameUpload(False)
            If PicA.Image IsNot Nothing Then PicA.Image.Dispose()
            PicA.Image = DirectCast(RM.GetObject("BlueRightArrow"), Image)
        End If
    End Sub

    ''' <summary>
    ''' The hover image is the darker variant of the arrow that matches pAtasan's current state:
    ''' right when collapsed, down when expanded.
    ''' </summary>
    Private Sub PicA_MouseMove(sender As Object, e As EventArgs) Handles PicA.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If pAtasan.Height = 24 Then
            If PicA.Image IsNot Nothing Then PicA.Image.Dispose()
            PicA.Image = DirectCast(RM.GetObject("BlueRightArrowTua"), Image)
        Else
            If PicA.Image IsNot Nothing Then PicA.Image.Dispose()
            PicA.Image = DirectCast(RM.GetObject("BlueDownArrowTua"), Image)
        End If
    End Sub

    ''' <summary>
    ''' Leaving restores the normal arrow for the same state, undoing the darker hover image.
    ''' </summary>
    Private Sub PicA_MouseLeave(sender As Object, e As EventArgs) Handles PicA.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If pAtasan.Height = 24 Then
            If PicA.Image IsNot Nothing Then PicA.Image.Dispose()
            PicA.Image = DirectCast(RM.GetObject("BlueRightArrow"), Image)
        Else
            If PicA.Image IsNot Nothing Then PicA.Image.Dispose()
            PicA.Image = DirectCast(RM.GetObject("BlueDownArrow"), Image)
        End If
    End Sub

    ''' <summary>
    ''' Mirrors PicA_Click for pUpload: when pUpload is collapsed at 24, FrameUpload(False) expands
    ''' it and collapses pAtasan.
    ''' </summary>
    Private Sub PicU_Click(sender As Object, e As EventArgs) Handles PicU.Click
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If pUpload.Height = 24 Then
            FrameUpload(False)
            If PicU.Image IsNot Nothing Then PicU.Image.Dispose()
            PicU.Image = DirectCast(RM.GetObject("BlueDownArrow"), Image)
        Else
            FrameUpload(True)
            If PicU.Image IsNot Nothing Then PicU.Image.Dispose()
            PicU.Image = DirectCast(RM.GetObject("BlueRightArrow"), Image)
        End If
    End Sub

    ''' <summary>
    ''' Same state test as the PicA hover, made on pUpload's height.
    ''' </summary>
    Private Sub PicU_MouseMove(sender As Object, e As EventArgs) Handles PicU.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If pUpload.Height = 24 Then
            If PicU.Image IsNot Nothing Then PicU.Image.Dispose()
            PicU.Image = DirectCast(RM.GetObject("BlueRightArrowTua"), Image)
        Else
            If PicU.Image IsNot Nothing Then PicU.Image.Dispose()
            PicU.Image = DirectCast(RM.GetObject("BlueDownArrowTua"), Image)
        End If
    End Sub

    Private Sub PicU_MouseLeave(sender As Object, e As EventArgs) Handles PicU.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If pUpload.Height = 24 Then
            If PicU.Image IsNot Nothing Then PicU.Image.Dispose()
            PicU.Image = DirectCast(RM.GetObject("BlueRightArrow"), Image)
        Else
            If PicU.Image IsNot Nothing Then PicU.Image.Dispose()
            PicU.Image = DirectCast(RM.GetObject("BlueDownArrow"), Image)
        End If
    End Sub

    ''' <summary>
    ''' Gives one panel the expanded height ya and the other the collapsed height 24; Ustat True
    ''' expands pAtasan. ya is twice the sum of the grpLama and sa2 heights, so 150 and 30 give 360.
    ''' It is recomputed on each call, so resizing those controls changes the next expansion.
    ''' </summary>
    Private Sub FrameUpload(Ustat As Boolean)
        Dim ya As Integer = (grpLama.Height + sa2.Height) * 2
        If Ustat Then
            pAtasan.Height = ya
            pUpload.Height = 24
        Else
            pAtasan.Height = 24
            pUpload.Height = ya
        End If
        ' pUpload is placed at pAtasan's X, with a Y of pAtasan's height plus 15. With pAtasan
        ' collapsed it sits at Y 39; expanded to 360, it sits at 375.
        pUpload.Location = New Point(pAtasan.Location.X, pAtasan.Height + 15)
    End Sub

    ''' <summary>
    ''' Fills the period, type, status and rank combos and loads the rank and salary tables. If the
    ''' rank or salary lookup returns no rows, it reports a network failure and returns to the menu.
    ''' </summary>
    Private Sub LoadCombo()
        Dim QCek As New DataTable

        ' Detaching the data sources first matters for cb0: WinForms refuses Items.Add on a combo
        ' that has a DataSource.
        cb0.DataSource = Nothing : cb1.DataSource = Nothing : cbStat.DataSource = Nothing

        ' Adds six periods, April and Oktober for each year from ThSekarang - 1 to ThSekarang + 1,
        ' so with ThSekarang = Y the list runs from "Y-1 April" to "Y+1 Oktober".
        For S As Integer = ThSekarang - 1 To ThSekarang + 1 : cb0.Items.Add(S & " April") : cb0.Items.Add(S & " Oktober") : Next
        ' Preselects a period from the current month. In November, December or January through
        ' March it picks "(ThSekarang + 1) April"; from April through October it picks "ThSekarang
        ' Oktober".
        If (Month(Now) > 10 Or Month(Now) < 4) Then cb0.Text = (ThSekarang + 1) & " April" Else cb0.Text = ThSekarang & " Oktober"

        ' cb1 lists mts_refusul entries in group '4', with the id (alias a) as value and the name
        ' (alias b) as display text. On an empty result it stays unbound.
        SetTabelPG(QCek, "SELECT refusul_id as a, refusul_name as b FROM mts_refusul WHERE refusul_kel = '4' ORDER BY refusul_id")
        If QCek.Rows.Count <> 0 Then
            cb1.DataSource = QCek
            cb1.ValueMember = "a"
            cb1.DisplayMember = "b"
        End If
        QCek = Nothing

        QCek = New DataTable
        ' Only statuses with an id above 1 are offered in cbStat.
        SetTabelPG(QCek, "SELECT stat_id as a, stat_nam as b FROM mts_stat  WHERE stat_id > 1 ORDER BY stat_id")
        If QCek.Rows.Count <> 0 Then
            cbStat.DataSource = QCek
            cbStat.ValueMember = "a"
            cbStat.DisplayMember = "b"
        End If
        QCek = Nothing

        ' tGol is kept in a field, and its rank name column c is loaded even though cbGol displays
        ' only b.
        tGol = New DataTable
        SetTabelPG(tGol, "SELECT kd_gol as a,nm_gol as b,nm_pkt as c FROM golru order by kd_gol")
        If tGol.Rows.Count <> 0 Then
            cbGol.DataSource = tGol
            cbGol.ValueMember = "a"
            cbGol.DisplayMember = "b"


            ' The salary table is fetched only after the ranks load, for year ThGaji, ordered by
            ' rank then years of service. Both failure branches show the same message and hand
            ' control back to the menu.
            tGaji = New DataTable
            SetTabelPG(tGaji, "SELECT gol as a,mk as b,pns as c,cpns as d FROM tabelgaji WHERE tahun = '" & ThGaji & "' ORDER BY gol,mk")
            If tGaji.Rows.Count = 0 Then
                MsgBox("Cek koneksi jaringan, silahkan load ulang", MsgBoxStyle.Critical, "GAGAL JARINGAN!!")
                frm0_menu.Visible = True
                frm0_menu.Enabled = True
                Me.Close()
                frm0_menu.Focus()
            End If

        Else
            MsgBox("Cek koneksi jaringan, silahkan load ulang", MsgBoxStyle.Critical, "GAGAL JARINGAN!!")
            frm0_menu.Visible = True
            frm0_menu.Enabled = True
            Me.Close()
            frm0_menu.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Reloads the pending proposals and rebinds them. When rows come back it filters them to cb0's
    ''' period and derives the period start date; when none come back it unbinds and blanks the
    ''' fields.
    ''' </summary>
    Public Sub LoadUsul()

        Dim Q As String
        ' Users with authority "020701" see every unit's proposals. The other branch keeps only
        ' rows whose usul_idunitor starts with the value of unit.
        If CekOtoritas(Pengguna(1), "020701") Then
            'aktifkan pencarian bawahan sesuai dengan otoritas
            Q = "SELECT usul_id as a,usul_nosk as b,usul_tglsk as c," &
                "refusul_name as d,stat_nam as e, usul_periode as f,usul_idjenis as g, extract(year from usul_tglsk) as h, " &
                "usul_stat as i, usul_unitor as j, usul_idunitor as k " &
                "FROM mts_usul a, mts_refusul b, mts_stat x " &
                " WHERE a.usul_idjenis = b.refusul_id And a.usul_stat = x.stat_id " &
                "And usul_idjenis Like '08%' AND usul_stat = 1 " &
                "order by usul_periode DESC,usul_stat, usul_tglsk DESC"
        Else
            Q = "SELECT usul_id as a,usul_nosk as b,usul_tglsk as c," &
            "refusul_name as d,stat_nam as e, usul_periode as f,usul_idjenis as g, extract(year from usul_tglsk) as h, " &
            "usul_stat as i, usul_unitor as j, usul_idunitor as k " &
            "FROM mts_usul a, mts_refusul b, mts_stat x " &
            " WHERE a.usul_idjenis = b.refusul_id And a.usul_stat = x.stat_id " &
            "And usul_idjenis Like '08%' AND usul_stat = 1 " &
            "AND a.usul_idunitor LIKE '" & unit & "%' order by usul_periode DESC,usul_stat, usul_tglsk DESC"
        End If

        ' A fresh table on each call means every reload rebinds to current database rows rather
        ' than stale ones.
        tUsul = New DataTable
        SetTabelPG(tUsul, Q)
        If tUsul.Rows.Count <> 0 Then
            sUsul = New BindingSource
            ' Keeps only rows whose period column f equals cb0's text exactly, such as "...
            ' April"; the filter is set before setBinding attaches the data.
            sUsul.Filter = "f = '" & cb0.Text & "'"
            setBinding(True)

            ' Takes the text from position 6 onward to tell the season apart. A text ending in
            ' "April" gives "-04-01" and anything else gives "-10-01", and that suffix is appended
            ' to the first four characters, the year.
            If cb0.Text <> "" Then
                Dim d As String = "-10-01"
                If Mid(cb0.Text, 6) = "April" Then d = "-04-01" Else d = "-10-01"
                dtPeriode = Mid(cb0.Text, 1, 4) & d
                dtU2.Value = dtPeriode
                dtU6.Value = dtPeriode
            End If
        Else
            ' With no rows, the grid and controls are unbound and the entry fields blanked so
            ' nothing from the previous load remains visible.
            setBinding(False)
            KosongUsul()
        End If

    End Sub


    ''' <summary>
    ''' Sets column headers, widths and visibility by position, so the indexes must follow the order
    ''' of the SELECT aliases. For "Usul", index 1 is b (number), 2 is c (date), 4 is e (status) and
    ''' 9 is j (unit name). Reordering a query's columns would mislabel or hide the wrong ones. Any
    ''' other Jen uses a 17-column layout.
    ''' </summary>
    Private Sub MyHeader(myGrd As DataGridView, Jen As String)
        With myGrd
            If Jen = "Usul" Then
                .Columns(0).Visible = False

                .Columns(1).HeaderText = "Nomor"
                .Columns(1).Width = 100

                .Columns(2).HeaderText = "Tanggal" : .Columns(2).Width = 70

                .Columns(3).Visible = False

                .Columns(4).HeaderText = "Status" : .Columns(4).Width = 70

                .Columns(5).Visible = False : .Columns(6).Visible = False : .Columns(7).Visible = False
                .Columns(8).Visible = False

                .Columns(9).HeaderText = "Unit/Perangkat Daerah"
                .Columns(9).Width = 150
                .Columns(9).DefaultCellStyle.WrapMode = DataGridViewTriState.True

                .Columns(10).Visible = False
            Else
                .Columns(0).Visible = False : .Columns(1).Visible = False
                .Columns(2).HeaderText = "NIP" : .Columns(2).Width = 120
                .Columns(3).HeaderText = "Nama" : .Columns(3).Width = 150
                .Columns(4).HeaderText = "Jabatan" : .Columns(4).Width = 250 : .Columns(4).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .Columns(5).HeaderText = "Unit Kerja" : .Columns(5).Width = 250 : .Columns(5).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .Columns(6).HeaderText = "Golongan" : .Columns(6).Width = 100

                .Columns(7).Visible = False : .Columns(8).Visible = False : .Columns(9).Visible = False : .Columns(10).Visible = False
                .Columns(11).Visible = False

                .Columns(12).Visible = False : .Columns(13).Visible = False : .Columns(14).Visible = False

                .Columns(15).Width = 100 : .Columns(15).HeaderText = "Status"
                .Columns(16).Width = 200 : .Columns(16).HeaderText = "Alasan"
                .Columns(16).DefaultCellStyle.WrapMode = DataGridViewTriState.True

                ' When AllData is set the grid carries four extra columns, 17 to 20; 17 is hidden
                ' and the rest get usul and certificate headings.
                If AllData Then
                    .Columns(17).Visible = False
                    .Columns(18).Width = 100 : .Columns(18).HeaderText = "Tgl Usul"
                    .Columns(19).Width = 100 : .Columns(19).HeaderText = "No Sertifikat"
                    .Columns(20).Width = 70 : .Columns(20).HeaderText = "Tgl Sertifikat"
                End If
            End If
        End With
        GridColor(myGrd, Color.FromArgb(50, 103, 158), Color.FromArgb(198, 214, 232), Color.SteelBlue)
    End Sub

    ''' <summary>
    ''' LoadCombo runs first because LoadUsul filters on cb0.Text and derives the period date from
    ''' it. The control arrays are filled before LoadUsul because binding txt0 raises TextChanged,
    ''' which runs LoadDetil.
    ''' </summary>
    Private Sub frm25_KP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadCombo()

        MYt = {txtU0, txtU1, txtU2, txtU3, txtU4, txtU5, txtU6, txtU7, txtU8, txtU9, txtU10, txtU11, txtU12, txtU13, txtU14,
               txtU15, txtU16, txtU17, txtU18, txtU19, txtU20, txtU21, txtU22, txtU23, txtU24, txtU25, txtU26, txtU27, txtU28,
               txtU29, txtU30, txtU31, txtU32}

        sa = {sa0, sa1, sa2, sa3, sa4, sa5, sa6}
        myChk = {Chk0, Chk1, Chk2, Chk3, Chk4, Chk5, Chk6}
        Bro = {Bro0, Bro1, Bro2, Bro3, Bro4, Bro5, Bro6}
        Upl = {Up0, Up1, Up2, Up3, Up4, Up5, Up6}
        Pre = {Prev0, Prev1, Prev2, Prev3, Prev4, Prev5, Prev6}
        FrameUpload(True)

        LoadUsul()

        SetBtnUsul(True)
        SetBtnDetil(True)

        LockUsul(True)
        LockDetil(True)

        Jendela = "Penghargaan"

        AturChek()

        ' The admin panel is shown only for authority "020901", and its height of 20 keeps it
        ' small at start.
        If CekOtoritas(Pengguna(1), "020901") Then pAdmin.Visible = True Else pAdmin.Visible = False
        pAdmin.Height = 20

    End Sub

    ''' <summary>
    ''' True is browse mode: add, edit, delete, print and send are enabled and save and cancel are
    ''' disabled. False is edit mode, which flips each of them.
    ''' </summary>
    Private Sub SetBtnUsul(Aktive As Boolean)
        BtnT.Enabled = Aktive
        BtnU.Enabled = Aktive
        BtnS.Enabled = Not Aktive
        BtnB.Enabled = Not Aktive

        BtnH.Enabled = Aktive
        BtnC.Enabled = Aktive
        BtnK.Enabled = Aktive
    End Sub

    ''' <summary>
    ''' Editing unlocks the fields and disables grdUsul, so the current row of the bound source
    ''' cannot change while its bound controls are being edited.
    ''' </summary>
    Private Sub LockUsul(rOnly As Boolean)
        txt1.ReadOnly = rOnly
        dt0.Enabled = Not rOnly
        cb0.Enabled = Not rOnly
        cb1.Enabled = Not rOnly
        grdUsul.Enabled = rOnly
    End Sub

    ''' <summary>
    ''' Blanks the number and type-id fields and resets the date to now before a new entry is typed.
    ''' </summary>
    Private Sub KosongUsul()
        txt1.Text = "" : txt2.Text = ""
        dt0.Value = Now
    End Sub

    ''' <summary>
    ''' Every existing binding is cleared first. WinForms throws if a second binding is added to the
    ''' same property, and LoadUsul calls this on each reload.
    ''' </summary>
    Private Sub setBinding(Nyambung As Boolean)
        txt0.DataBindings.Clear()
        txt1.DataBindings.Clear()
        txt2.DataBindings.Clear()
        statU.DataBindings.Clear()
        txPeriod.DataBindings.Clear()
        dt0.DataBindings.Clear()
        grdUsul.DataSource = Nothing
        grdUsul.Rows.Clear()

        ' Each control shows one alias of the current row: id a in txt0, number b, type id g,
        ' status i, period f and date c. The status text in statU is what BtnK_Click tests.
        If Nyambung Then
            sUsul.DataSource = tUsul
            grdUsul.DataSource = sUsul
            txt0.DataBindings.Add(New Binding("Text", sUsul, "a", True))
            txt1.DataBindings.Add(New Binding("Text", sUsul, "b", True))
            txt2.DataBindings.Add(New Binding("Text", sUsul, "g", True))
            statU.DataBindings.Add(New Binding("Text", sUsul, "i", True))
            txPeriod.DataBindings.Add(New Binding("Text", sUsul, "f", True))
            dt0.DataBindings.Add(New Binding("Value", sUsul, "c", True))
            MyHeader(grdUsul, "Usul")
        End If
    End Sub

    ''' <summary>
    ''' Tmb True inserts a new proposal with status 1, the creator Pengguna(1), the unit id
    ''' Pengguna(4) and its name from InsDuk. False updates the row whose id is in txt0, setting
    ''' status back to 1. Free-text values have single quotes doubled, and dates are written as
    ''' yyyy-MM-dd.
    ''' </summary>
    Public Sub SimpanUsul(Tmb As Boolean)
        Dim Q As String = ""
        Dim Dik As String = InsDuk(Pengguna(4))
        If Tmb Then
            Q = "INSERT INTO mts_usul (usul_nosk,usul_tglsk,usul_idjenis,usul_stat,creaby,creadt,usul_idunitor,usul_unitor,usul_periode) VALUES " &
            "('" & Replace(txt1.Text, "'", "''") & "','" & Format(dt0.Value, "yyyy-MM-dd") & "','" & cb1.SelectedValue & "',1,'" &
            Pengguna(1) & "','" & Format(Now, "yyyy-MM-dd") & "','" & Pengguna(4) & "','" & Dik & "','" &
            Replace(cb0.Text, "'", "''") & "')"
        Else
            Q = "UPDATE mts_usul SET usul_nosk = '" & Replace(txt1.Text, "'", "''") & "', usul_tglsk = '" & Format(dt0.Value, "yyyy-MM-dd") & "', usul_stat = 1, " &
                "usul_idjenis = '" & cb1.SelectedValue & "', " &
                "usul_periode = '" & Replace(cb0.Text, "'", "''") & "', " &
                "updtby = '" & Pengguna(1) & "', " &
                "updtdt = '" & Format(Now, "yyyy-MM-dd") & "' " &
                "WHERE usul_id = " & CLng(txt0.Text)
        End If
        ' Both the insert and the update report their outcome with the same "Update" wording.
        If EksekusiPG(Q, "") Then
            MsgBox("Update Usul berhasil", MsgBoxStyle.Information, "BERHASIL")
        Else
            MsgBox("Update Gagal", MsgBoxStyle.Critical, "GAGAL!!!")
        End If

    End Sub

    ''' <summary>
    ''' Adding is allowed only when CekJadwal("08") returns True. x = True tells BtnS_Click to
    ''' insert rather than update.
    ''' </summary>
    Private Sub BtnT_Click(sender As Object, e As EventArgs) Handles BtnT.Click
        If CekJadwal("08") Then
            SetBtnUsul(False)
            LockUsul(False)
            KosongUsul() : x = True : txt1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Editing needs a selected row, because the update is keyed on the id in txt0; x = False
    ''' selects the UPDATE branch.
    ''' </summary>
    Private Sub BtnU_Click(sender As Object, e As EventArgs) Handles BtnU.Click
        If CekJadwal("08") Then
            If grdUsul.RowCount <> 0 Then
                SetBtnUsul(False)
                LockUsul(False)
                x = False : txt1.Focus()
            Else
                MsgBox("Klik Tambah untuk menambahkan usulan baru", MsgBoxStyle.Information, "Data Belum Tersedia")
            End If
        End If
    End Sub

    Private Sub BtnS_Click(sender As Object, e As EventArgs) Handles BtnS.Click
        ' An empty number keeps the form in edit mode and refocuses the field before anything is
        ' saved.
        If txt1.Text = "" Then MsgBox("Nomor Pengantar tidak boleh kosong !", MsgBoxStyle.Information) : txt1.Focus() : Exit Sub
        SetBtnUsul(True)
        LockUsul(True)
        ' x is read before it is reset, and LoadUsul then rebinds the grid so the saved row
        ' appears.
        SimpanUsul(x)
        x = False
        LoadUsul()
    End Sub

    ''' <summary>
    ''' Cancel discards edits by reloading from the database, which rebinds and overwrites the
    ''' changed bound text.
    ''' </summary>
    Private Sub BtnB_Click(sender As Object, e As EventArgs) Handles BtnB.Click
        SetBtnUsul(True)
        LockUsul(True)
        x = False
        LoadUsul()
    End Sub


    Private Sub BtnH_Click(sender As Object, e As EventArgs) Handles BtnH.Click
        If grdUsul.RowCount = 0 Then Exit Sub
        If MsgBox("Konvirmasi data : " & txt1.Text & " akan dihapus ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "KONVIRMASI PENGHAPUSAN") = MsgBoxResult.Yes Then

            ' The mts_kartu detail rows are deleted only after the proposal delete reports
            ' success. In the style argument, 0 & 64 concatenates to "064", which converts to 64
            ' (Information), and 0 & 16 gives 16 (Critical).
            If EksekusiPG("DELETE FROM mts_usul WHERE usul_id = " & CLng(txt0.Text), "Menghapus usulan KP id " & txt0.Text) Then
                Eksekusi("DELETE FROM mts_kartu WHERE kar_id_mts = @p0", CLng(txt0.Text))
                MsgBox("Usulan KP berhasil dihapus", (0 & 64), "BERHASIL")
            Else
                MsgBox("Usulan gagal dihapus", (0 & 16), "GAGAL!!!")
            End If
        End If
        ' The reload runs whether or not the user confirmed, refreshing the list either way.
        LoadUsul()
    End Sub

    Private Sub BtnK_Click(sender As Object, e As EventArgs) Handles BtnK.Click
        ' Only an unsent proposal (status 1) with at least one detail row can be sent. Sending
        ' sets status 2 on the proposal and on its detail rows in mts_kartu, after which LoadUsul
        ' no longer lists it.
        If statU.Text = "1" And tDetil.Rows.Count <> 0 Then
            If MsgBox("Konvirmasi usulan no : " & txt1.Text & " akan dikirim, pastikan sudah cetak usulan!!!", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Konfirmasi Pengiriman") = MsgBoxResult.Yes Then
                Eksekusi("UPDATE mts_usul SET usul_stat = 2 WHERE usul_id = " & CLng(txt0.Text))
                Eksekusi("UPDATE mts_kartu SET kar_stat = 2 WHERE kar_id_mts = " & CLng(txt0.Text))
            End If
        Else
            MsgBox("Maaf data sudah terkirim/silahkan isi detail usulan")
        End If
        LoadUsul()
    End Sub

    ''' <summary>
    ''' Printing needs detail rows. It passes the current proposal's unit id (alias k), the first
    ''' detail row's fourth column and the detail count to Pracetak, then fills temp2. The form is
    ''' hidden rather than closed, so its state remains when frmProofUsul is done.
    ''' </summary>
    Private Sub BtnC_Click(sender As Object, e As EventArgs) Handles BtnC.Click
        If grdDetil.RowCount <> 0 And tDetil.Rows.Count <> 0 Then
            Dim unitu As String = CType(sUsul.Current, DataRowView)("k").ToString
            Pracetak(tDetil.Rows(0)(3).ToString, tDetil.Rows.Count, unitu, "Usul Kenaikan Pangkat", txt1.Text, dt0.Value)
            ListPrint()
            Jendela = "UsulKP"
            Me.Hide()
            frmProofUsul.Show()
        Else
            MsgBox("Maaf data belum dikirim/sudah diproses !")
        End If
    End Sub

    ''' <summary>
    ''' Every change of id, including row navigation through the binding, reloads the detail rows
    ''' for that proposal.
    ''' </summary>
    Private Sub txt0_TextChanged(sender As Object, e As EventArgs) Handles txt0.TextChanged
        LoadDetil()
    End Sub

    ''' <summary>
    ''' Rebuilds temp2 with one row per detail grid row. Column e holds the 1-based row number (b +
    ''' 1), and column f joins grid columns 3 and 2 with a line break and a slash. Every grid value
    ''' passes through Kutip before it goes into the SQL text.
    ''' </summary>
    Private Sub ListPrint()
        EntryData("DELETE FROM temp2")
        With grdDetil
            For b As Integer = 0 To .RowCount - 1
                EntryData("INSERT INTO temp2(b,c,d,e,f,g,h,i) " &
                          "VALUES('Nomor " & Replace(txt1.Text, "'", "''") & "','Tanggal " & SebutTanggal(dt0.Value) & "','USUL KENAIKAN PANGKAT','" & b + 1 & "','" & Kutip(.Item(3, b).Value) & vbCrLf & "/" & Kutip(.Item(2, b).Value) & "','" & Kutip(.Item(4, b).Value) & "','" & Kutip(.Item(5, b).Value) & "','" & Kutip(.Item(7, b).Value) & "')")
            Next
        End With
    End Sub

    ''' <summary>
    ''' Concatenating with "" turns Nothing into an empty string before single quotes are doubled
    ''' for SQL literals.
    ''' </summary>
    Private Function Kutip(v As Object) As String
        Return Replace(v & "", "'", "''")
    End Function

    ''' <summary>
    ''' Finds the unit head above the given NIP from kepala_unor joined to rank data. For unit codes
    ''' shorter than 4 characters only the head with kode '1' matches. Otherwise a head matches when
    ''' kode equals the whole unit code or its first 1, 3, 5, 7, 8 or 11 characters, excluding the
    ''' employee's own NIP. ORDER BY kode DESC puts the longest matching prefix first, so for a unit
    ''' code "1020304" a head at "1020304" wins over "10203", and LIMIT 1 keeps that one.
    ''' </summary>
    Private Sub CariAtasan(xNIp As String)
        Dim Tabel As New DataTable
        Dim Query As String
        Dim aman As String = Replace(xNIp, "'", "''")
        Query = "SELECT x.nama AS a,x.nip AS b,w.nm_gol as c,w.nm_pkt as d,w.pns_tmtgol as e,x.jabatan as f FROM kepala_unor x," &
            "(SELECT golru.nm_gol,golru.nm_pkt, dukpns.pns_tmtgol, dukpns.pns_pnsnip from dukpns,golru where dukpns.pns_golru = golru.kd_gol) w," &
                "(SELECT pns_unitor FROM dbpns WHERE pns_pnsnip = '" & aman & "' ) v " &
                    "WHERE x.nip = w.pns_pnsnip AND CASE WHEN LENGTH(v.pns_unitor) < 4 THEN x.kode = '1' " &
                        "ELSE (x.kode = v.pns_unitor OR x.kode = SUBSTRING(v.pns_unitor FROM 1 FOR 1) " &
                        "OR x.kode = SUBSTRING(v.pns_unitor FROM 1 FOR 3) " &
                        "OR x.kode = SUBSTRING ( v.pns_unitor FROM 1 FOR 5 ) " &
                        "OR x.kode = SUBSTRING ( v.pns_unitor FROM 1 FOR 7 ) " &
                        "OR x.kode = SUBSTRING ( v.pns_unitor FROM 1 FOR 8 ) " &
                        "OR x.kode = SUBSTRING ( v.pns_unitor FROM 1 FOR 11 )) AND x.nip <> '" & aman & "' " &
                    "END ORDER BY x.kode DESC LIMIT 1"
        SetTabelPG(Tabel, Query)

        ' On a match, name, NIP, rank name and title ("c / d"), rank TMT date and position fill
        ' the fields. With no match they are cleared and the date set to now.
        If Tabel.Rows.Count <> 0 Then
            With Tabel
                txtU19.Text = .Rows(0).Item(0).ToString
                txtU20.Text = .Rows(0).Item(1).ToString
                txtU21.Text = .Rows(0).Item(2).ToString & " / " & .Rows(0).Item(3).ToString
                dtU4.Value = Str2date(.Rows(0).Item(4).ToString)
                txtU22.Text = .Rows(0).Item(5).ToString
            End With
        Else
            txtU19.Text = ""
            txtU20.Text = ""
            txtU21.Text = ""
            dtU4.Value = Now
            txtU22.Text = ""
        End If
        Tabel = Nothing

    End Sub

End Class
