''' <summary>
''' Study-permit proposals (izin belajar): the rows of izinbelajar with izin_jns '1'. The twin of
''' frm53_TugasBelajar, which keeps the study assignments (izin_jns '2') in the same table.
''' </summary>
Public Class frm51_IzinBelajar
    ''' <summary>
    ''' tIzin holds the eighteen text boxes that Load fills in, so txt0 to txt17 can be bound and
    ''' cleared by index. statPBB is 1 while adding, 2 while editing and 0 otherwise, and SimpanPBB
    ''' reads it to choose INSERT or UPDATE. bsU is rebuilt by every setBinding call. br is the grid
    ''' row that InsertMdb copies, and noAuto is the number AutoNum gives a new proposal.
    ''' </summary>
    Dim tIzin(17) As TextBox, br As Integer, statPBB As Integer, tabelIzin As DataTable, _
        bsU As BindingSource, noAuto As Integer, RM As System.Resources.ResourceManager
    ''' <summary>
    ''' The form window is created with one class-style bit ORed into the base parameters, and every
    ''' handle creation reads them again.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim Temp As CreateParams
            Temp = MyBase.CreateParams()
            Temp.ClassStyle = Temp.ClassStyle Or &H200
            Return Temp
        End Get
    End Property
    ''' <summary>
    ''' These three fields drive the drag of the window by pTop. m_WindowState starts as Normal, and
    ''' while it is Maximized the drag is ignored.
    ''' </summary>
    Dim m_MousePressed As Boolean
    Dim m_OldX, m_OldY As Integer
    Dim m_WindowState As FormWindowState = FormWindowState.Normal
    Private Sub pTop_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        ' Only differences between two screen points are used, so turning a pTop-relative location
        ' into screen coordinates through the form still gives the right delta.
        Dim p As Point = Me.PointToScreen(e.Location)
        m_OldX = p.X
        m_OldY = p.Y
        m_MousePressed = True
    End Sub
    Private Sub pTop_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        If m_MousePressed AndAlso m_WindowState <> FormWindowState.Maximized Then
            Dim p As Point = Me.PointToScreen(e.Location)
            ' The form moves by the cursor's travel since the last event. A cursor going from
            ' screen x 300 to 310 shifts the form 10 pixels right, and the stored point is then
            ' updated so the next move is measured from here.
            Me.Location = New Point(Me.Location.X + (p.X - m_OldX), Me.Location.Y + (p.Y - m_OldY))
            m_OldX = p.X
            m_OldY = p.Y
        End If
    End Sub
    Private Sub ptop_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub
    Private Sub PicX_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicX.MouseDown
        ' Each mouse event swaps the close arrow image: black on press, gray while hovering, white
        ' on leave. The old image is disposed before the new one is assigned, because MouseMove
        ' fires many times.
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowBlack")
    End Sub
    Private Sub PicX_MouseMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicX.MouseMove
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
        ' The menu form is shown and enabled before this form closes, so the user always has a
        ' window to go back to.
        frm0_menu.Visible = True
        frm0_menu.Enabled = True
        Me.Close()
        frm0_menu.Focus()
    End Sub

    ''' <summary>
    ''' True gives browse mode, where new, edit, delete, print, finish and the level filter work and
    ''' save and cancel are off. False gives the reverse for data entry.
    ''' </summary>
    Private Sub SetBtnPBB(ByVal Aktive As Boolean)
        BtPBB1.Enabled = Aktive
        BtPBB2.Enabled = Aktive
        BtPBB3.Enabled = Not Aktive
        BtPBB4.Enabled = Not Aktive
        BtPBB5.Enabled = Aktive
        BtPBB6.Enabled = Aktive
        btnSelesai.Enabled = Aktive
        Cmb0.Enabled = Aktive
    End Sub
    ''' <summary>
    ''' Only these five boxes and the two dates are ever typed into. Every other box stays read-only
    ''' from Load and is filled by the bindings or by the F1 lookup.
    ''' </summary>
    Private Sub LockTxtPBB(ByVal rOnly As Boolean)
        txt7.ReadOnly = rOnly
        txt8.ReadOnly = rOnly
        txt14.ReadOnly = rOnly
        txt15.ReadOnly = rOnly
        txt17.ReadOnly = rOnly
        dt0.Enabled = Not rOnly
        Dt1.Enabled = Not rOnly
    End Sub
    ''' <summary>
    ''' Lists the open proposals (status below 5). The aliases a..t are read by the bindings, the
    ''' filters (l, t, c) and the letter; column 18 (s) is the status name.
    ''' </summary>
    Private Sub SetPBB()
        ' The joins sit in the WHERE clause, so a proposal whose employee, rank, unit, education,
        ' university or status has no match is not listed.
        Dim strSQL As String = ""
        Try
            ' The aliases a to t give the grid columns 0 to 19 in this order. SetHeader and the
            ' bindings depend on that order, so adding or moving a column shifts them all.
            strSQL = "SELECT a.izin_id as a,a.izin_nip as b,a.izin_nam as c,d.nm_pkt as d,d.nm_gol as e,b.pns_namjab as f,e.nminsduk as g,a.izin_surat as h,a.izin_no as i,c.nm_penddk as j,f.univ_name as k,c.kd_tktdik as l,a.izin_pnddk_id as m,a.izin_univ_id as n,a.izin_pngusul as o,a.izin_hal as p,a.izin_tglsurat as q,a.izin_tgl as r,g.stat_nam as s,date_part('year',a.izin_tglsurat) as t " & _
                    "FROM izinbelajar a, dbpns b, penddk c,golru d, refunkerdetil e, universitas f, mts_stat g " & _
                    "WHERE a.izin_nip = b.pns_pnsnip AND b.pns_golru = d.kd_gol AND a.izin_jns = '1' AND a.izin_stat = g.stat_id AND " & _
                    "b.pns_unitor = e.kdunker AND a.izin_pnddk_id = c.kd_penddk AND a.izin_univ_id = f.univ_id AND izin_stat < 5 ORDER BY a.izin_stat,a.izin_noauto"
            tabelIzin = New DataTable
            SetTabelPG(tabelIzin, strSQL)
            If tabelIzin.Rows.Count = 0 Then
                ' An empty result unbinds everything and clears the boxes, so txt0 is empty and
                ' the edit, delete and finish buttons refuse to act.
                MsgBox("Belum ada data terentry", MsgBoxStyle.Information, "IZIN BELAJAR ?")
                setBinding(False)
                KosongPBB()
            Else
                setBinding(True)
            End If
        Catch nyem As Exception
            ' On failure the previous bindings and filter are left as they were.
            MsgBox("Data izin belajar tidak dapat ditampilkan !", MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub setBinding(ByVal Nyambung As Boolean)
        ' A new BindingSource is made on every call, which drops any earlier Filter. Callers
        ' therefore run Saring after SetPBB.
        bsU = New BindingSource
        For x As Integer = 0 To 17
            tIzin(x).DataBindings.Clear()
        Next
        dt0.DataBindings.Clear()
        Dt1.DataBindings.Clear()
        grd.DataSource = Nothing
        If Nyambung Then
            ' There are seventeen column names for txt0 to txt16, and txt16 gets "s", the status
            ' name. txt17 is left unbound because it only carries the new auto number while
            ' adding. Because txt11 is bound to l, moving through the grid also moves Cmb0 to that
            ' row's level.
            Dim kolom() As String = {"a", "b", "c", "d", "e", "f", "g", "h", "i", "j", "k", "l", "m", "n", "o", "p", "s"}
            bsU.DataSource = tabelIzin
            grd.DataSource = bsU
            For x As Integer = 0 To 16
                tIzin(x).DataBindings.Add(New Binding("Text", bsU, kolom(x), True))
            Next
            tIzin(17).Text = ""
            dt0.DataBindings.Add(New Binding("Value", bsU, "q", True))
            Dt1.DataBindings.Add(New Binding("Value", bsU, "r", True))
            SetHeader()
        End If
    End Sub
    Private Sub SetHeader()
        With grd
            ' The hidden columns are the id, the rank name, the letter reference, the level and
            ' the education and university ids, the proposer, the subject and the year. The year,
            ' t, is kept only for the filter.
            For Each x As Integer In {0, 3, 7, 11, 12, 13, 14, 15, 19}
                .Columns(x).Visible = False
            Next
            .Columns(1).Width = 120
            .Columns(2).Width = 220
            .Columns(4).Width = 40
            .Columns(5).Width = 180
            .Columns(6).Width = 180
            .Columns(8).Width = 150
            .Columns(9).Width = 180
            .Columns(10).Width = 180
            .Columns(16).Width = 80
            .Columns(17).Width = 80
            .Columns(18).Width = 120
            .Columns(1).HeaderText = "NIP"
            .Columns(2).HeaderText = "NAMA"
            .Columns(4).HeaderText = "GOL"
            .Columns(5).HeaderText = "JABATAN"
            .Columns(6).HeaderText = "UNIT KERJA"
            .Columns(8).HeaderText = "NO IZIN"
            .Columns(9).HeaderText = "JURUSAN"
            .Columns(10).HeaderText = "NAMA SEKOLAH"
            .Columns(16).HeaderText = "TGL USUL"
            .Columns(17).HeaderText = "TGL IZIN"
            .Columns(18).HeaderText = "STATUS BERKAS"
        End With
        GridColor(grd, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
        ' GridStat is given column 18, the status name. Saring calls it again after each filter
        ' because the visible rows change.
        GridStat(grd, 18)
    End Sub
    ''' <summary>
    ''' Applies the level (Cmb0, column l), year (cmb1, column t) and name (txtNama, column c)
    ''' filters together.
    ''' </summary>
    Private Sub Saring()
        ' Saring can fire before any data is loaded, because SetTktDik binds Cmb0 in Load before
        ' SetPBB runs. This guard stops it from filtering a missing BindingSource.
        If bsU Is Nothing OrElse bsU.DataSource Is Nothing Then Exit Sub
        Dim f As String = ""
        ' Each filter that is set is joined with AND. A level value X, the year 2020 and the name
        ' "ani" give: l = 'X' AND t = 2020 AND c LIKE '%ani%'. The year filter is skipped for
        ' "Semua" or non-numeric text.
        If Cmb0.Text <> "" And Cmb0.SelectedValue IsNot Nothing Then f = "l = '" & Replace(Cmb0.SelectedValue.ToString, "'", "''") & "'"
        If cmb1.Text <> "Semua" And IsNumeric(cmb1.Text) Then f = f & IIf(f = "", "", " AND ") & "t = " & Int(cmb1.Text)
        If txtNama.Text <> "" Then f = f & IIf(f = "", "", " AND ") & "c LIKE '%" & LikeText(txtNama.Text) & "%'"
        bsU.Filter = f
        GridStat(grd, 18)
        ' The count is taken after filtering, so it shows only the rows that remain visible.
        lblHeader.Text = "| IZIN BELAJAR DITAMPILKAN SEJUMLAH " & grd.RowCount & " PNS"
    End Sub
    Private Sub frm51_IzinBelajar_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        tabelIzin = Nothing
        bsU = Nothing
    End Sub
    Private Sub frm51_IzinBelajar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The array must be built first, because setBinding and KosongPBB index it and SetPBB
        ' below calls them.
        tIzin = {txt0, txt1, txt2, txt3, txt4, txt5, txt6, txt7, txt8, txt9, txt10, txt11, _
                 txt12, txt13, txt14, txt15, txt16, txt17}
        For x As Integer = 0 To 17
            tIzin(x).ReadOnly = True
        Next
        cmb1.Items.Add("Semua")
        ' The year list runs from the current year down to 2016, newest first, after "Semua".
        For y As Integer = Year(Now) To 2016 Step -1
            cmb1.Items.Add(CStr(y))
        Next
        SetTktDik()
        SetBtnPBB(True)
        LockTxtPBB(True)
        ' The data is loaded after the combos are filled. The two Text assignments then pick
        ' "Semua" and the level shown as "S.1", and the final Saring applies the filter even if
        ' those assignments raised no change event.
        SetPBB()
        cmb1.Text = "Semua"
        Cmb0.Text = "S.1"
        Saring()
    End Sub
    Private Sub BtPBB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtPBB1.Click
        If Cmb0.Text = "" Then
            MsgBox("Pilih jenjang pendidikan terlebih dahulu", MsgBoxStyle.Information, "JENJANG PENDIDIKAN?")
            Exit Sub
        End If
        SetBtnPBB(False)
        LockTxtPBB(False)
        ' Unbinding before clearing keeps the cleared boxes from writing blanks into the row that
        ' was selected.
        setBinding(False)
        KosongPBB()
        noAuto = AutoNum(Cmb0.SelectedValue, "IB")
        ' Setting txt17 fires txt17_TextChanged, which already builds the number in txt8 because
        ' BtPBB1 is now disabled. The next line sets the same value: number 12 at level "S.1"
        ' gives "892/ 12 /IB S.1/" followed by the current year.
        txt17.Text = noAuto
        txt8.Text = "892/ " & noAuto & " /IB " & Cmb0.Text & "/" & Year(Now)
        statPBB = 1
        tIzin(1).Focus()
    End Sub
    Private Sub BtPBB2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtPBB2.Click
        If txt0.Text = "" Then
            MsgBox("Data tidak ada !", MsgBoxStyle.Information)
            Exit Sub
        End If
        SetBtnPBB(False)
        LockTxtPBB(False)
        ' Edit mode keeps the bindings, so the boxes show the selected row and txt0 still holds
        ' its izin_id for the UPDATE.
        statPBB = 2
        tIzin(1).Focus()
    End Sub
    Private Sub BtPBB3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtPBB3.Click
        ' txt12 and txt13 hold the education and university ids that the save writes, so they are
        ' required along with the NIP.
        If tIzin(1).Text = "" Or txt12.Text = "" Or txt13.Text = "" Then
            MsgBox("NIP, jurusan dan sekolah tidak boleh kosong !")
            tIzin(1).Focus()
            Exit Sub
        End If
        ' If the save fails, the form stays in entry mode with the typed values still present.
        If SimpanPBB() Then
            statPBB = 0
            SetBtnPBB(True)
            LockTxtPBB(True)
            SetPBB()
            Saring()
        End If
    End Sub
    Private Sub BtPBB4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtPBB4.Click
        ' Cancelling reloads from the database, and the fresh bindings discard anything typed.
        statPBB = 0
        SetBtnPBB(True)
        LockTxtPBB(True)
        SetPBB()
        Saring()
    End Sub
    Private Sub BtPBB5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtPBB5.Click
        If txt0.Text = "" Then Exit Sub
        If MsgBox("Yakin anda akan menghapus data ini ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                ' txt0 holds izin_id from column a. The list is reloaded whether or not the delete
                ' succeeded.
                Eksekusi("DELETE FROM izinbelajar WHERE izin_id = @p0", CInt(txt0.Text))
            Catch ex As Exception
                MsgBox("Data tidak dapat dihapus !", MsgBoxStyle.Critical)
            End Try
            SetPBB()
            Saring()
        End If
    End Sub
    Private Sub txt1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt1.KeyDown
        If BtPBB1.Enabled = False Then
            ' F1 only works in entry mode, which the disabled BtPBB1 marks. This form is disabled
            ' and frmBantu is opened with Jendela and a per-box Cari code: "01" for the NIP, "08"
            ' for txt9 and "09" for txt10.
            If e.KeyCode = Keys.F1 Then Jendela = "IzinBelajar" : Cari = "01" : Me.Enabled = False : frmBantu.Show() : frmBantu.Focus()
        End If
    End Sub
    Private Sub txt9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt9.KeyDown
        If BtPBB1.Enabled = False Then
            If e.KeyCode = Keys.F1 Then Jendela = "IzinBelajar" : Cari = "08" : Me.Enabled = False : frmBantu.Show() : frmBantu.Focus()
        End If
    End Sub
    Private Sub txt10_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt10.KeyDown
        If BtPBB1.Enabled = False Then
            If e.KeyCode = Keys.F1 Then Jendela = "IzinBelajar" : Cari = "09" : Me.Enabled = False : frmBantu.Show() : frmBantu.Focus()
        End If
    End Sub
    Private Sub BtPBB6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtPBB6.Click
        If tabelIzin Is Nothing OrElse tabelIzin.Rows.Count = 0 Then
            MsgBox("Data tidak ada !", MsgBoxStyle.Information, "CETAK IZIN BELAJAR GAGAL")
            Exit Sub
        End If
        ' InsertMdb checks txt0 again, because rows can exist while the filter hides them all.
        InsertMdb()
    End Sub
    Private Sub Cmb0_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmb0.SelectedIndexChanged
        Saring()
    End Sub
    Private Sub cmb1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb1.SelectedIndexChanged
        Saring()
    End Sub
    Private Sub txtNama_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNama.TextChanged
        Saring()
    End Sub
    Private Sub txt11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt11.TextChanged
        ' This keeps Cmb0 on the selected row's level. Changing it raises SelectedIndexChanged and
        ' so runs Saring, which keeps that row because it filters on the same level.
        If txt11.Text <> "" And Cmb0.DataSource IsNot Nothing Then Cmb0.SelectedValue = txt11.Text
    End Sub
    Private Sub txt17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt17.TextChanged
        ' The letter number follows any edit of the auto number, but only in entry mode.
        If BtPBB1.Enabled = False Then txt8.Text = "892/ " & txt17.Text & " /IB " & Cmb0.Text & "/" & Year(Now)
    End Sub
    ''' <summary>
    ''' Proposes the signing official (txt14) from the unit name of a newly picked employee.
    ''' </summary>
    Private Sub txt6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt6.TextChanged
        ' A value already in txt14 is never overwritten, and browsing does not trigger this. The
        ' four-character prefixes are tested first, then the longer unit names. "Kecamatan Timur"
        ' becomes "Camat Timur", and a name that matches nothing becomes "Kepala " plus the unit
        ' name.
        If txt14.Text = "" And BtPBB1.Enabled = False Then
            If Mid(txt6.Text, 1, 4) = "Insp" Then
                txt14.Text = "Inspektur"
            ElseIf Mid(txt6.Text, 1, 4) = "SMPN" Or Mid(txt6.Text, 1, 4) = "SDN " Or _
                Mid(txt6.Text, 1, 4) = "Sang" Or Mid(txt6.Text, 1, 4) = "TK N" Then
                txt14.Text = "Kepala Dinas Pendidikan dan Kebudayaan"
            ElseIf Mid(txt6.Text, 1, 4) = "RSUD" Or Mid(txt6.Text, 1, 4) = "Pusk" Then
                txt14.Text = "Kepala Dinas Kesehatan"
            ElseIf Mid(txt6.Text, 1, 18) = "Unit Pengelola Pen" Then
                txt14.Text = "Kepala Dinas Pendidikan dan Kebudayaan"
            ElseIf Mid(txt6.Text, 1, 18) = "Unit Pelaksana Pas" Then
                txt14.Text = "Kepala Dinas Koperasi, UMKM, Perindustrian dan Perdagangan"
            ElseIf Mid(txt6.Text, 1, 18) = "Unit Pekerjaan Umu" Then
                txt14.Text = "Kepala Dinas Pekerjaan Umum dan Penataan Ruang"
            ElseIf Mid(txt6.Text, 1, 18) = "Unit Terminal Penu" Then
                txt14.Text = "Kepala Dinas Perhubungan"
            ElseIf Mid(txt6.Text, 1, 18) = "Unit Kebersihan da" Then
                txt14.Text = "Kepala Dinas Lingkungan Hidup"
            ElseIf Mid(txt6.Text, 1, 9) = "Kecamatan" Then
                txt14.Text = Replace(txt6.Text, "Kecamatan", "Camat")
            ElseIf Mid(txt6.Text, 1, 9) = "Kelurahan" Then
                txt14.Text = Replace(txt6.Text, "Kelurahan", "Lurah")
            ElseIf Mid(txt6.Text, 1, 11) = "Sekretariat" Then
                txt14.Text = Replace(txt6.Text, "Sekretariat", "Sekretaris")
            Else
                txt14.Text = "Kepala " & txt6.Text
            End If
        End If
    End Sub
    Private Sub btnSelesai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelesai.Click
        If txt0.Text = "" Then Exit Sub
        If MsgBox("Apakah izin belajar sudah selesai?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "SELESAI?") = MsgBoxResult.Yes Then
            Try
                ' Status 5 takes the proposal out of the list, because SetPBB only loads status
                ' below 5. The letter number and the date in Dt1 are stored with it.
                Eksekusi("UPDATE izinbelajar SET izin_stat = 5, izin_no = @p0, izin_tgl = @p1, izin_updtby = @p2, izin_updtdt = @p3 WHERE izin_id = @p4", _
                              txt8.Text, Dt1.Value.Date, Pengguna(1), Now.Date, CInt(txt0.Text))
            Catch ex As Exception
                MsgBox("Kesalahan entry data tidak dapat disimpan", MsgBoxStyle.Critical)
            End Try
            SetPBB()
            Saring()
            SetBtnPBB(True)
            LockTxtPBB(True)
        End If
    End Sub
    Private Sub pGRD_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles pGRD.Resize
        SetGridPos(pGRD, grd)
    End Sub

    Private Function SimpanPBB() As Boolean
        Try
            If statPBB = 1 Then
                ' A new proposal is stored with izin_jns '1', which puts it in this form's list,
                ' and with status '2' and izin_lulus '0'. The arguments fill @p0 to @p12 in order.
                ' txt17 becomes izin_noauto, and Val turns a non-numeric university id into 0
                ' instead of throwing.
                Eksekusi("INSERT INTO izinbelajar (izin_nip,izin_nam,izin_surat,izin_tglsurat,izin_pnddk_id,izin_univ_id,izin_no,izin_tgl,izin_craeby,izin_creadt,izin_stat,izin_lulus,izin_pngusul,izin_hal,izin_noauto,izin_jns) " & _
                              "VALUES (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,'2','0',@p10,@p11,@p12,'1')", _
                              txt1.Text, txt2.Text, txt7.Text, dt0.Value.Date, txt12.Text, CInt(Val(txt13.Text)), txt8.Text, Dt1.Value.Date, _
                              Pengguna(1), Now.Date, txt14.Text, txt15.Text, CInt(Val(txt17.Text)))
            Else
                ' The update leaves the status, the type and the auto number as they were.
                Eksekusi("UPDATE izinbelajar SET izin_nip = @p0, izin_nam = @p1, izin_surat = @p2, izin_tglsurat = @p3, izin_pnddk_id = @p4, izin_univ_id = @p5, " & _
                              "izin_pngusul = @p6, izin_hal = @p7, izin_no = @p8, izin_tgl = @p9, izin_updtby = @p10, izin_updtdt = @p11 WHERE izin_id = @p12", _
                              txt1.Text, txt2.Text, txt7.Text, dt0.Value.Date, txt12.Text, CInt(Val(txt13.Text)), txt14.Text, txt15.Text, txt8.Text, Dt1.Value.Date, _
                              Pengguna(1), Now.Date, CInt(txt0.Text))
            End If
            MsgBox("Entry data berhasil", MsgBoxStyle.Information)
            Return True
        Catch ex As Exception
            MsgBox("Kesalahan entry data tidak dapat disimpan", MsgBoxStyle.Critical)
            Return False
        End Try
    End Function
    Private Sub SetTktDik()
        Dim tabelCmb0 As New DataTable
        ' Column a, the level code, is the value that Saring, AutoNum and the template choice in
        ' InsertMdb use. Column b is the text shown.
        SetTabelPG(tabelCmb0, "SELECT kd_tkdik as a,nm_tkdik as b FROM tingkatdik ORDER BY kd_tkdik")
        Cmb0.DataSource = tabelCmb0
        Cmb0.DisplayMember = "b"
        Cmb0.ValueMember = "a"
    End Sub
    Private Sub KosongPBB()
        For x As Integer = 0 To 17
            tIzin(x).Text = ""
        Next
        ' Both date pickers are reset to now, because DateTimePicker has no empty value.
        dt0.Value = Now
        Dt1.Value = Now
    End Sub
    ''' <summary>
    ''' Puts the current proposal into izin_bljr of the local store for the letter, then merges it.
    ''' </summary>
    Private Sub InsertMdb()
        If txt0.Text = "" Then
            MsgBox("Maaf data tidak ada !", MsgBoxStyle.Information, "DATA?")
            Exit Sub
        End If
        ' The local izin_bljr table is emptied first, so the merge finds exactly one record and
        ' produces one letter.
        EntryData("DELETE FROM izin_bljr")
        With grd
            ' Grid values are read by alias name from the current row, mixed with text-box values
            ' such as the proposer and unit. A rank "Penata Tingkat I" with group "III/d" becomes
            ' "Penata Tk. I (III/d)".
            br = .CurrentRow.Index
            EntryData("INSERT INTO izin_bljr(izin_pengusul,izin_nousul,izin_tglusul,izin_nip,izin_nam,izin_gol,izin_jab,izin_unor,izin_nosurat,izin_tglsurat,izin_pnddk,izin_univ,izin_jenjang,izin_hal) " & _
                       "VALUES(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13)", _
                       txt14.Text, .Item("h", br).Value.ToString, SebutTanggal(dt0.Value), PisahNIP(.Item("b", br).Value), _
                       .Item("c", br).Value.ToString, Replace(.Item("d", br).Value.ToString, "Tingkat", "Tk.") & " (" & .Item("e", br).Value.ToString & ")", _
                       .Item("f", br).Value.ToString, txt6.Text, .Item("i", br).Value.ToString, SebutTanggal(Dt1.Value), _
                       KecilinFont(txt9.Text), KecilinFont(txt10.Text), Cmb0.Text, txt15.Text)
        End With
        ' The level code picks the template: above 8 gives S2, below 4 gives SMA, and 4 to 8 give
        ' S1. A code of 9 selects IZINBLJRS2.doc.
        If Int(Cmb0.SelectedValue) > 8 Then
            Call Merge("S2")
        ElseIf Int(Cmb0.SelectedValue) < 4 Then
            Call Merge("SMA")
        Else
            Call Merge("S1")
        End If
    End Sub
    ''' <summary>
    ''' Marks the proposal as in process (status 3) and merges the permit letter in Word.
    ''' </summary>
    Private Sub Merge(ByVal jenjang As String)
        Dim oApp As Microsoft.Office.Interop.Word.Application
        Dim docname As String = ""
        ' Word is started before the Try, so the Catch can quit it if the status update or the
        ' merge fails. The exception is then rethrown to the caller.
        oApp = CreateObject("Word.Application")
        Try
        ' Status 3 is written before the template opens, using txt8, Dt1 and txt0 as they stand.
        ' The reload that follows rebinds the boxes, but the letter data is already in izin_bljr.
        Eksekusi("UPDATE izinbelajar SET izin_stat = 3, izin_no = @p0, izin_tgl = @p1, izin_updtby = @p2, izin_updtdt = @p3 WHERE izin_id = @p4", _
                      txt8.Text, Dt1.Value.Date, Pengguna(1), Now.Date, CInt(txt0.Text))
        SetPBB()
        Saring()
        SetBtnPBB(True)
        LockTxtPBB(True)
        If jenjang = "S1" Then
            docname = App_Path & "\report\IZINBLJRS1.doc"
        ElseIf jenjang = "S2" Then
            docname = App_Path & "\report\IZINBLJRS2.doc"
        Else
            docname = App_Path & "\report\IZINBLJR.doc"
        End If

        With oApp.Documents.Open(docname)
            With .MailMerge
                .MainDocumentType = Microsoft.Office.Interop.Word.WdMailMergeMainDocType.wdFormLetters
                ' The merge reads the one row that InsertMdb just wrote to izin_bljr in
                ' report.mdb.
                .OpenDataSource(App_Path & "\asset\report.mdb", SQLStatement:="SELECT * FROM `izin_bljr`")
                .Destination = Microsoft.Office.Interop.Word.WdMailMergeDestination.wdSendToNewDocument
                .Execute()
            End With
            ' The template is closed without saving. The merged letter stays open as a new
            ' document.
            .Close(False)
        End With
        Catch ex As Exception
            oApp.Quit(Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
            Throw
        End Try
        ' Word is shown only after a successful merge. Marking the Normal template as saved stops
        ' Word asking to save it when the user closes Word.
        oApp.Visible = True
        oApp.NormalTemplate.Saved = True
    End Sub
End Class
