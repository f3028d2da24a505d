' Manages yearly proposals to move staff into new functional posts, kept as rows of mts_fun, on a
' form with a grid and a detail panel. LoadJFU reads one year's rows into tJFU, and setBindingDet
' links tJFU through bsD to both grdJFU and the detail fields. Add and edit buttons switch the
' panel into edit mode through SetBtnJFU and LockJFU. btnUs_Click saves through SimpanJFU, and
' btnUb_Click cancels; both then reload the year chosen in cbTahun. Typing a unit code in txtU10
' loads that unit's vacancy list into cbU and the count boxes. btnUs_Click checks those counts
' before it saves.
Partial Public Class frm37_ProsesSPT
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns a value into text for a quoted SQL literal. Nothing and DBNull become "", and each
    ''' single quote is doubled, so a'b becomes a''b.
    ''' </summary>
    Private Function SqlTeks(ByVal Nilai As Object) As String
        If Nilai Is Nothing OrElse IsDBNull(Nilai) Then Return ""
        Return CStr(Nilai).Replace("'", "''")
    End Function

    ''' <summary>
    ''' Both branches set the same 15-column layout. Indices 0 to 14 follow the aliases a to o of
    ''' LoadJFU's query, so column 12 is alias m, the status name. Columns 0, 5, 8, 9, 11 and 13 are
    ''' hidden. The grid must already have at least 15 columns.
    ''' </summary>
    Private Sub MyHeader(myGrd As DataGridView, Jen As String)
        With myGrd
            If Jen = "JFT" Then
                .Columns(0).Visible = False
                .Columns(1).HeaderText = "NIP"
                .Columns(1).Width = 120
                .Columns(2).HeaderText = "Nama"
                .Columns(2).Width = 140
                .Columns(3).HeaderText = "Jabatan Lama"
                .Columns(3).Width = 150
                .Columns(4).HeaderText = "Unit Lama"
                .Columns(4).Width = 180
                .Columns(5).Visible = False
                .Columns(6).Width = 100
                .Columns(6).HeaderText = "NO Surat Tugas"
                .Columns(7).HeaderText = "Unit Baru"
                .Columns(7).Width = 180
                .Columns(8).Visible = False
                .Columns(9).Visible = False
                .Columns(10).HeaderText = "Jabatan Baru"
                .Columns(10).Width = 150
                .Columns(11).Visible = False
                .Columns(12).HeaderText = "Status Usul"
                .Columns(12).Width = 100
                .Columns(13).Visible = False
                .Columns(14).HeaderText = "Tanggal SK"
                .Columns(14).Width = 70
            Else
                .Columns(0).Visible = False
                .Columns(1).HeaderText = "NIP"
                .Columns(1).Width = 120
                .Columns(2).HeaderText = "Nama"
                .Columns(2).Width = 140
                .Columns(3).HeaderText = "Jabatan Lama"
                .Columns(3).Width = 150
                .Columns(4).HeaderText = "Unit Lama"
                .Columns(4).Width = 180
                .Columns(5).Visible = False
                .Columns(6).Width = 100
                .Columns(6).HeaderText = "NO Surat Tugas"
                .Columns(7).HeaderText = "Unit Baru"
                .Columns(7).Width = 180
                .Columns(8).Visible = False
                .Columns(9).Visible = False
                .Columns(10).HeaderText = "Jabatan Baru"
                .Columns(10).Width = 150
                .Columns(11).Visible = False
                .Columns(12).HeaderText = "Status Usul"
                .Columns(12).Width = 100
                .Columns(13).Visible = False
                .Columns(14).HeaderText = "Tanggal SK"
                .Columns(14).Width = 70
            End If
        End With
        GridColor(myGrd, Color.FromArgb(56, 68, 79), Color.FromArgb(209, 212, 217), Color.FromArgb(209, 212, 217))
    End Sub
    ''' <summary>
    ''' Returns pns_unitor from the first dbpns row that matches the NIP, or "" when no row matches.
    ''' </summary>
    Public Function xUnitor(ByVal xNip As String) As String
        Dim tUnit As New DataTable
        Dim sUnitor As String = ""
        SetTabelPG(tUnit, "SELECT pns_pnsnip as a,pns_unitor as b FROM dbpns WHERE pns_pnsnip = '" & SqlTeks(xNip) & "'")
        If tUnit.Rows.Count <> 0 Then
            sUnitor = tUnit.Rows(0).Item(1).ToString
        End If
        Return sUnitor
    End Function
    ''' <summary>
    ''' True puts the buttons in browse mode, with add, edit, delete, process, export and the others
    ''' on. False puts them in edit mode, where only save, cancel and the two lookup buttons are on.
    ''' </summary>
    Private Sub SetBtnJFU(Aktive As Boolean)
        btnUt.Enabled = Aktive
        btnUu.Enabled = Aktive
        btnUs.Enabled = Not Aktive
        btnUb.Enabled = Not Aktive
        btnUh.Enabled = Aktive
        btnUc.Enabled = Aktive
        BtnUp.Enabled = Aktive
        btnUSel.Enabled = Aktive
        BtnUExp.Enabled = Aktive
        btnUr.Enabled = Not Aktive
        btnUr2.Enabled = Not Aktive
    End Sub
    ''' <summary>
    ''' Index 0 and index 7 are skipped, so their ReadOnly state is never changed here.
    ''' </summary>
    Private Sub LockJFU(rOnly As Boolean)
        For i As Integer = 1 To 10
            If i <> 7 Then
                MYt(i).ReadOnly = rOnly
            End If
        Next
        cbU.Enabled = Not rOnly
        dtU.Enabled = Not rOnly
    End Sub
    Private Sub KosongJFU()
        For i As Integer = 0 To 10
            MYt(i).Text = ""
        Next
        ' The date resets to the first day of the current month, not to today.
        dtU.Value = New Date(Now.Year, Now.Month, 1)
        cbU.Text = ""
    End Sub
    ''' <summary>
    ''' xt is the year compared with date_part('year', mtsfun_tglnew). Rows whose new post starts
    ''' with "Guru " are left out. Rows are sorted by status id, then newest date, then newest id.
    ''' On an exception only a message is shown, and the old bindings stay in place.
    ''' </summary>
    Public Sub LoadJFU(ByVal xt As String)
        Try
            Dim Qry As String = "SELECT mtsfun_id as a,mtsfun_nip as b,mtsfun_nama as c,mtsfun_jbfold as d,mtsfun_unitold as e,mtsfun_golru as f," _
            & "mtsfun_skfun as g,mtsfun_unitnam as h,mtsfun_unker as i,mtsfun_kdjbfnew as j,mtsfun_jbfnew as k,mtsfun_usul_id as l,stat_nam as m,mtsfun_pendik as n,mtsfun_tglnew as o " _
            & "FROM mts_fun y, mts_stat a WHERE y.mtsfun_stat = a.stat_id AND mtsfun_jbfnew NOT LIKE 'Guru %' AND date_part('year',mtsfun_tglnew) = '" & SqlTeks(xt) & "' ORDER BY stat_id,mtsfun_tglnew DESC, mtsfun_id DESC"
            tJFU = New DataTable
            SetTabelPG(tJFU, Qry)

            ' Either way a fresh BindingSource is made. The row count only decides whether
            ' setBindingDet rebinds or leaves everything unbound.
            If tJFU.Rows.Count <> 0 Then
                bsD = New BindingSource
                setBindingDet(True)
            Else
                bsD = New BindingSource
                setBindingDet(False)
            End If
        Catch ex As Exception
            MsgBox("Data tidak dapat ditampilknan, server sibuk !", MsgBoxStyle.Critical)
        End Try
    End Sub
    Public Sub setCmbJFU()
        Try
            Dim r As Integer = grdJFU.CurrentRow.Index
            ' Column 9 is alias j, mtsfun_kdjbfnew, the code of the new post. It becomes cbU's
            ' SelectedValue. With no current row, CurrentRow is Nothing, and the catch shows
            ' "Err".
            cbU.SelectedValue = grdJFU.Item(9, r).Value
        Catch ex As Exception
            MsgBox("Err")
        End Try
    End Sub
    Private Sub SetCMBstat()
        Dim t As New DataTable
        Try
            SetTabelPG(t, "SELECT stat_id as a, stat_nam as b FROM mts_stat ORDER BY stat_id")
            If t.Rows.Count <> 0 Then
                ' Both combos share the same DataTable and use the status name as both value and
                ' display. Setting t to Nothing later only drops the local reference, because the
                ' combos still hold the table.
                cmbStatF.DataSource = t
                cmbStatF.ValueMember = "b"
                cmbStatF.DisplayMember = "b"

                cmbStatP.DataSource = t
                cmbStatP.ValueMember = "b"
                cmbStatP.DisplayMember = "b"
            End If
        Catch ex As Exception
            t = Nothing
        End Try
        t = Nothing
    End Sub
    ''' <summary>
    ''' Every existing binding is cleared first, because adding a second binding to the same Text
    ''' property raises an ArgumentException. With Nyambung False, the grid and the fields are left
    ''' unbound and keep whatever text they last showed.
    ''' </summary>
    Private Sub setBindingDet(ByVal Nyambung As Boolean)
        For i As Integer = 0 To 10
            MYt(i).DataBindings.Clear()
        Next
        cbU.DataBindings.Clear()
        dtU.DataBindings.Clear()

        bsD.DataSource = Nothing
        grdJFU.DataSource = Nothing
        If Nyambung Then
            bsD.DataSource = tJFU
            grdJFU.DataSource = bsD
            txtU0.DataBindings.Add(New Binding("Text", bsD, "a", True))
            txtU1.DataBindings.Add(New Binding("Text", bsD, "b", True))
            txtU2.DataBindings.Add(New Binding("Text", bsD, "c", True))
            txtU3.DataBindings.Add(New Binding("Text", bsD, "d", True))
            ' txtU4 shows the status name (m), not the old unit. btnUc_Click relies on this when
            ' it compares it with "Proses Usul".
            txtU4.DataBindings.Add(New Binding("Text", bsD, "m", True))
            txtU5.DataBindings.Add(New Binding("Text", bsD, "e", True))
            txtU6.DataBindings.Add(New Binding("Text", bsD, "f", True))
            txtU7.DataBindings.Add(New Binding("Text", bsD, "g", True))
            txtU8.DataBindings.Add(New Binding("Text", bsD, "n", True))
            txtU9.DataBindings.Add(New Binding("Text", bsD, "h", True))
            txtU10.DataBindings.Add(New Binding("Text", bsD, "i", True))
            cbU.DataBindings.Add(New Binding("Text", bsD, "k", True))
            dtU.DataBindings.Add(New Binding("Text", bsD, "o", True))
            ' This runs only when the grid has been given data, because MyHeader needs the 15
            ' bound columns.
            MyHeader(grdJFU, "JFU")
        End If
    End Sub

    ''' <summary>
    ''' Tmb True inserts a new row, and False updates the row whose id is in MYt(0).
    ''' cbU.SelectedValue is stored as the new post code and cbU.Text as the new post name. Dates
    ''' are written as yyyy-MM-dd.
    ''' </summary>
    Public Sub SimpanJFU(ByVal Tmb As Boolean)
        Dim Qry As String = ""
        If Tmb Then
            ' MYt(4) is not written, so the status field is never saved from the form. mtsfun_id
            ' is not listed, so the database gives the new row its id.
            Qry = "INSERT INTO mts_fun (mtsfun_nip,mtsfun_nama,mtsfun_jbfold,mtsfun_unitold,mtsfun_golru,mtsfun_skfun,mtsfun_unitnam,mtsfun_unker," _
            & "mtsfun_kdjbfnew,mtsfun_jbfnew,mtsfun_usul_id,mtsfun_stat,mtsfun_tglnew,mtsfun_creaby,mtsfun_creadt,mtsfun_pendik) " _
            & "VALUES ('" & SqlTeks(MYt(1).Text) & "','" & SqlTeks(MYt(2).Text) & "','" & SqlTeks(MYt(3).Text) & "','" & SqlTeks(MYt(5).Text) & "','" & SqlTeks(MYt(6).Text) & "','" & SqlTeks(MYt(7).Text) & "','" & SqlTeks(MYt(9).Text) _
            & "','" & SqlTeks(MYt(10).Text) & "','" & SqlTeks(cbU.SelectedValue) & "',"
            ' A new row always gets the fixed usul id 39 and status 2, and the user in Pengguna(1)
            ' is recorded as its creator.
            Qry = Qry & "'" & SqlTeks(cbU.Text) & "',39,2,'" & Format(dtU.Value, "yyyy-MM-dd") & "', '" & Pengguna(1) & "','" & Format(Now, "yyyy-MM-dd") & "','" _
            & SqlTeks(MYt(8).Text) & "')"
        Else
            ' An update leaves mtsfun_stat and mtsfun_usul_id as they are. The id goes into WHERE
            ' without quotes, so MYt(0) must hold a number.
            Qry = "UPDATE mts_fun SET mtsfun_nip = '" & SqlTeks(MYt(1).Text) & "', mtsfun_nama = '" & SqlTeks(MYt(2).Text) & "', mtsfun_jbfold = '" & SqlTeks(MYt(3).Text) & "', mtsfun_unitold = '" _
            & SqlTeks(MYt(5).Text) & "', mtsfun_unker = '" & SqlTeks(MYt(10).Text) & "', mtsfun_unitnam = '" & SqlTeks(MYt(9).Text) & "', mtsfun_golru = '" & SqlTeks(MYt(6).Text) & "', mtsfun_skfun = '" _
            & SqlTeks(MYt(7).Text) & "', mtsfun_kdjbfnew = '" & SqlTeks(cbU.SelectedValue) & "', "
            Qry = Qry & "mtsfun_jbfnew = '" & SqlTeks(cbU.Text) & "', " _
            & "mtsfun_tglnew = '" & Format(dtU.Value, "yyyy-MM-dd") & "', " _
            & "mtsfun_updtby = '" & Pengguna(1) & "', " _
            & "mtsfun_pendik = '" & SqlTeks(MYt(8).Text) & "', " _
            & "mtsfun_updtdt = '" & Format(Now, "yyyy-MM-dd") & "' " _
            & "WHERE mtsfun_id = " & MYt(0).Text
        End If
        Eksekusi(Qry)
    End Sub

    ''' <summary>
    ''' This is the JFT counterpart of btnUu_Click. It uses the JFT button and lock helpers and
    ''' pre-fills tG10 with a template that ends in the current year.
    ''' </summary>
    Private Sub BtnFu_Click(sender As System.Object, e As System.EventArgs) Handles BtnFu.Click
        If MYf(0).Text = "" Then
            MsgBox("Data tidak ada !", MsgBoxStyle.Information, "DATA TIDAK ADA")
            Exit Sub
        End If
        SetBtnJFT(false)
        LockJFT(false)
        If tG10.Text = "" Then tG10.Text = "820/         /" & Year(DateValue(Now))
        y=false
        BtnFc.Focus
    End Sub

    Private Sub btnUr_Click(sender As Object, e As EventArgs) Handles btnUr.Click
        Dim t As New DataTable
        Dim sQry as String = ""
        Dim dNmL As String = ""
        Dim dNmDep As String = ""
        Dim dNmBel As String = ""

        Try
            ' Without permission "0205" for the current user, nothing happens.
            If CekOtoritas(Pengguna(1),"0205") = False Then
                Exit Sub
            End If
            ' An entry of exactly 18 characters is looked up at once as a full NIP. Any other
            ' length opens frmBantu to search instead.
            If Len(txtU1.Text) = 18 Then
                t = New DataTable
                ' Only employees whose pns_kedhuk starts with '0' match. The joins also drop any
                ' employee who has no matching golru, kablahir, refunkerdetil or penddk row.
                sQry = "Select pns_pnsnip,pns_glrdpn,pns_pnsnam,pns_glrblk,lhr_namkab,pns_tgllhrdt,nm_gol,nm_pkt,pns_tmtgol,pns_statpn,pns_jabstr,pns_unitor,nminsduk," & _
                    "pns_namjab,pns_tmtstr,pns_tmtfun,pns_kodesl,pns_thnker,pns_blnker,pns_jnsjab,kdinsduk,pns_latstr,pns_tgllatstr,pns_jamlatstr,nm_penddk,pns_thnlls,pns_kredit " & _
                    "from dbpns,golru,kablahir,refunkerdetil,penddk " & _
                    "where substring(pns_kedhuk from 1 for 1) = '0' and dbpns.pns_golru = golru.kd_gol and dbpns.pns_temlhr = kablahir.lhr_kodkab and " & _
                    "dbpns.pns_unitor = refunkerdetil.kdunker and dbpns.pns_penddk = penddk.kd_penddk " & _
                    "and pns_pnsnip = '" & SqlTeks(txtU1.Text) & "'"
                SetTabel(t, sQry, "DUK")
                If t.Rows.Count > 0 Then
                    With t
                        MYt(1).Text = .Rows(0)("pns_pnsnip")
                        MYt(3).Text = .Rows(0)("pns_namjab").ToString
                        MYt(5).Text = .Rows(0)("nminsduk")
                        MYt(4).Text = .Rows(0)("pns_unitor")
                        ' Rank and grade are joined as "rank (grade)".
                        MYt(6).Text = .Rows(0)("nm_pkt") & " (" & .Rows(0)("nm_gol") & ")"
                        MYt(8).Text = .Rows(0)("nm_penddk").ToString
                        If Not IsDBNull(.Rows(0)("pns_glrdpn"))
                            dNmDep = .Rows(0)("pns_glrdpn")
                        Else
                            dNmDep=""
                        End If
                        If Not IsDBNull(.Rows(0)("pns_pnsnam"))
                            dNmL = .Rows(0)("pns_pnsnam")
                        Else
                            dNmL=""
                        End If
                        If Not IsDBNull(.Rows(0)("pns_glrblk"))
                            dNmBel = .Rows(0)("pns_glrblk")
                        Else
                            dNmBel=""
                        End If
                    End With
                End If
                ' The name is built from front title, name and back title, and a missing part
                ' counts as "". This runs even when no row was found, so the name field is
                ' overwritten with the result for three empty parts.
                MYt(2).Text = FullName(dNmDep, dNmL, dNmBel)
            Else
                Jendela = "ProsesSPTu"
                Cari = "01"
                frmBantu.Show
                Me.Enabled = False
            End If
        Catch ex As Exception
            t = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Enters add mode on a cleared panel. SimpanJFU receives the flag set here (True) through
    ''' btnUs_Click.
    ''' </summary>
    Private Sub btnUt_Click(sender As Object, e As EventArgs) Handles btnUt.Click
        SetBtnJFU(False)
        LockJFU(False)
        KosongJFU()
        y = True
        ' txtU7 is bound to mtsfun_skfun, the letter number. It is pre-filled with a fixed
        ' template that ends in the current year.
        If txtU7.Text = "" Then txtU7.Text = ("820/     /" & DateTime.Now.Year)
        dtU.Value= New Date(Now.Year, Now.Month, 1)
        txtU1.Enabled = True
        txtU1.Focus
    End Sub

    ''' <summary>
    ''' Enters edit mode on the bound row. The False set here makes the next save an UPDATE.
    ''' </summary>
    Private Sub btnUu_Click(sender As Object, e As EventArgs) Handles btnUu.Click
        If MYt(0).Text = "" Then
            MsgBox("Data tidak ada !", MsgBoxStyle.Information, "DATA TIDAK ADA")
            Exit Sub
        End If
        SetBtnJFU(False)
        LockJFU(False)
        If txtU7.Text = "" Then txtU7.Text = ("820/     /" & DateTime.Now.Year)
        y=False
        txtU1.Focus
    End Sub

    Private Sub btnUs_Click(sender As Object, e As EventArgs) Handles btnUs.Click
        ' The save goes ahead without asking when the vacancy count in txtForU (formasi) is
        ' greater than the filled count in txtExtU, both converted by Desimal, or when the post
        ' name starts with "Calon". For example, 5 vacancies with 4 filled saves at once, while 4
        ' with 4 asks first.
        If Desimal(txtForU.Text) > (Desimal(txtExtU.Text)) or Mid(cbU.Text,1,5) = "Calon" Then
            SetBtnJFU(True)
            LockJFU(True)
            SimpanJFU(y)
            y = false
            ' The reload rebuilds the bindings, so the grid shows the saved row in the order the
            ' query gives it.
            LoadJFU(cbTahun.Text)
        Else
            If MsgBox("Penempatan melebihi kebutuhan formasi !!! " & Chr(13) & Chr(10) & "Apakah anda tetap akan melanjutkan?", MsgBoxStyle.YesNo, "KELEBIHAN PEGAWAI") = MsgBoxResult.Yes
                SetBtnJFU(True)
                LockJFU(True)
                SimpanJFU(y)
                y = false
                LoadJFU(cbTahun.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The reload replaces tJFU and rebinds, which throws away any unsaved edits in the panel. If
    ''' the year has no rows the fields would keep stale text, so KosongJFU clears them.
    ''' </summary>
    Private Sub btnUb_Click(sender As Object, e As EventArgs) Handles btnUb.Click
        SetBtnJFU(True)
        LockJFU(True)
        y = false
        LoadJFU(cbTahun.Text)
        If tJFU.Rows.Count = 0
            KosongJFU()
        End If
    End Sub

    Private Sub btnUh_Click(sender As Object, e As EventArgs) Handles btnUh.Click
        ' txtU2, the name, serves as the check that a row is bound. The DELETE uses the id in
        ' txtU0.
        If txtU2.Text <> "" Then
            If MsgBox("Usulan atas nama : " & txtU2.Text & " akan dihapus ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "KONVIRMASI PENGHAPUSAN") = MsgBoxResult.Yes
                Eksekusi("DELETE FROM mts_fun WHERE mtsfun_id = " & txtU0.Text)
            End If
        Else
            MsgBox("Dobel klik tabel untuk memilih !",MsgBoxStyle.Information,"Data tidak ada!")
        End If
        ' The reload runs whether or not anything was deleted.
        LoadJFU(cbTahun.Text)
    End Sub

    Private Sub grdJFU_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdJFU.CellContentClick

    End Sub

    ''' <summary>
    ''' Opens the same helper form as the NIP search, but with search code "07", and disables this
    ''' form while it is open.
    ''' </summary>
    Private Sub btnUr2_Click(sender As Object, e As EventArgs) Handles btnUr2.Click
        Jendela = "ProsesSPTu"
        Cari = "07"
        frmBantu.Show
        Me.Enabled = False
    End Sub

    ''' <summary>
    ''' Runs on every change to txtU10, including changes made by the binding when another grid row
    ''' is selected. Each run re-queries the unit's posts of job type '2' or '3', sorted by class
    ''' from highest down.
    ''' </summary>
    Private Sub txtU10_TextChanged(sender As Object, e As EventArgs) Handles txtU10.TextChanged
        If txtU10.Text <> "" Then
            Dim sQry As String
            Dim tUnitor As New DataTable
            Dim bsUnitor As New BindingSource

            ' For each post, d counts the unit's employees with pns_kedhuk '01' who hold it. Type
            ' '2' posts are matched on pns_jabfun and all other posts on pns_jabfum.
            sQry = "SELECT a.kdunker as a,unor_detil(a.kdunker) as b,b.formasi as c," _
            & "CASE WHEN b.jnsjab = '2' THEN " _
            & "(SELECT COUNT(pns_pnsnam) as a from dbpns where pns_unitor = '" & SqlTeks(txtU10.Text) & "' And pns_jabfun = b.kdjab And pns_kedhuk = '01') " _
            & "Else (Select COUNT(pns_pnsnam) As a from dbpns where pns_unitor = '" & SqlTeks(txtU10.Text) & "' And pns_jabfum = b.kdjab And pns_kedhuk = '01')" _
            & "End As d," & " b.kdjab As e,TRIM(b.nmjab) As f, b.class as g,b.jnsjab as h " _
            & "FROM refunkerdetil a, refformasi b " _
            & "WHERE a.kdunker = b.unitor And a.kdunker = '" & SqlTeks(txtU10.Text) & "' And (b.jnsjab = '2' OR b.jnsjab = '3') " _
            & "ORDER BY b.class DESC"
            SetTabelPG(tUnitor, sQry)

            txtU9.DataBindings.Clear()
            txtForU.DataBindings.Clear()
            txtExtU.DataBindings.Clear()
            txtKelas.DataBindings.Clear()
            txtJnsJab.DataBindings.Clear()
            If tUnitor.Rows.Count <> 0 Then
                ' cbU and the five text boxes share bsUnitor. Choosing a post in cbU therefore
                ' moves the vacancy (c), filled (d), class (g) and job type (h) boxes to that
                ' post, which btnUs_Click and btnUc_Click then read.
                bsUnitor.DataSource = tUnitor
                cbU.DataSource = bsUnitor
                cbU.ValueMember = "e"
                cbU.DisplayMember = "f"

                txtU9.DataBindings.Add(New Binding("Text", bsUnitor, "b", True))
                txtForU.DataBindings.Add(New Binding("Text", bsUnitor, "c", True))
                txtExtU.DataBindings.Add(New Binding("Text", bsUnitor, "d", True))
                txtKelas.DataBindings.Add(New Binding("Text", bsUnitor, "g", True))
                txtJnsJab.DataBindings.Add(New Binding("Text", bsUnitor, "h", True))
            Else
                cbU.DataSource = Nothing
                cbU.Text = ""
                txtU9.Text = ""
                txtForU.Text = ""
                txtExtU.Text = ""
                txtKelas.Text = ""
                txtJnsJab.Text = ""
            End If
            Releaseobject(tUnitor)
        Else
            cbU.DataSource = Nothing
            cbU.Text = ""
            txtU9.Text = ""
            txtForU.Text = ""
            txtExtU.Text = ""
            txtKelas.Text = ""
            txtJnsJab.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Refuses rows whose status is "Proses Usul" and refuses an empty year. Otherwise it passes
    ''' the current job type to InsertMdb, then sets the row's status to 3 and reloads.
    ''' </summary>
    Private Sub btnUc_Click(sender As Object, e As EventArgs) Handles btnUc.Click
        cTab = ""
        If txtU4.Text = "Proses Usul" Then
            MsgBox("Data belum dikirim oleh satker !", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If tJFU.Rows.Count = 0 Then
            MsgBox("Data tidak ada !", MsgBoxStyle.Information, "DATA TIDAK ADA")
            Exit Sub
        End If
        If txtU7.Text = "" Then txtU7.Text = ("820/     /" & DateTime.Now.Year)
        ' InsertMdb runs before the status UPDATE. The status changes only if InsertMdb returns
        ' without throwing.
        InsertMdb(txtJnsJab.Text)
        Eksekusi("UPDATE mts_fun SET mtsfun_stat = 3 WHERE mtsfun_id = " & MYt(0).Text)
        LoadJFU(cbTahun.Text)
    End Sub

End Class
