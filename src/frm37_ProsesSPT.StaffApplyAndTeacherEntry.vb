Imports MySql.Data.MySqlClient
Imports System.Drawing.Color
Imports Microsoft.Reporting.WinForms
Partial Public Class frm37_ProsesSPT
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends the selected proposal on with three separate writes: it sets mts_fun to status 6, adds
    ''' a work-history row to rwkerja, then updates the employee in dbpns. It is blocked when the
    ''' status name is "Sudah diambil" or "Proses Usul", or when the SK number in txtU7 is empty.
    ''' </summary>
    Private Sub BtnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUp.Click
        If txtU4.Text = "Sudah diambil" Or txtU4.Text = "Proses Usul" Then
            MsgBox("maaf data telah di proses, silahkan hapus di Riwayat Simpeg !", MsgBoxStyle.Information)
        ElseIf txtU7.Text = "" Then
            MsgBox("Nomor SK belum diisi!", MsgBoxStyle.Question) : txtU7.Focus()
        ElseIf MsgBox("Data akan dikirim ke simpeg ?", MsgBoxStyle.OkCancel + MsgBoxStyle.Question) = MsgBoxResult.Ok Then
            ' The proposal row is found by the id in MYt(0). This statement takes its unit code,
            ' unit name and SK number from MYt(10), MYt(9) and MYt(7), while the two statements
            ' below use txtU10, txtU9 and txtU7.
            Eksekusi("UPDATE mts_fun SET mtsfun_stat = 6, mtsfun_unker = '" & SqlTeks(MYt(10).Text) & "', mtsfun_unitnam = '" & SqlTeks(MYt(9).Text) & "', mtsfun_skfun = '" & SqlTeks(MYt(7).Text) & "', mtsfun_kdjbfnew = '" & SqlTeks(cbU.SelectedValue) & "', " & _
                     "mtsfun_jbfnew = '" & SqlTeks(cbU.Text) & "', " & _
                     "mtsfun_tglnew = '" & Format(dtU.Value, "yyyy-MM-dd") & "', " & _
                     "mtsfun_updtby = '" & Pengguna(1) & "', " & _
                     "mtsfun_updtdt = '" & Format(Now, "yyyy-MM-dd") & "' " & _
                     "WHERE mtsfun_id = " & MYt(0).Text)

            ' The date from dtU is written as both the start date (krj_tmt) and the SK date
            ' (krj_tglsk). Each text value goes through SqlTeks, so quotes are doubled inside the
            ' literals.
            Eksekusi("INSERT INTO rwkerja (krj_nip,krj_kdunker,krj_nmunker,krj_tmt,krj_sktugas,krj_tglsk,krj_kdjab,krj_namjab,kjr_creaby,krj_creadt) " & _
             " VALUES ('" & SqlTeks(txtU1.Text) & "','" & SqlTeks(txtU10.Text) & "','" & SqlTeks(txtU9.Text) & "','" & Format(dtU.Value, "yyyy-MM-dd") & "','" & SqlTeks(txtU7.Text) & "','" & Format(dtU.Value, "yyyy-MM-dd") & "','" & SqlTeks(cbU.SelectedValue) & "','" & SqlTeks(cbU.Text) & "','" & Pengguna(1) & "','" & Format(Now, "yyyy-MM-dd") & "')")

            ' The employee row is matched on the NIP in txtU1. Only the unit and post columns and
            ' the audit columns change.
            Eksekusi("UPDATE dbpns SET " & _
            "pns_unitor = '" & SqlTeks(txtU10.Text) & "'," & _
            "pns_namunor = '" & SqlTeks(txtU9.Text) & "'," & _
            "pns_jabfum = '" & SqlTeks(cbU.SelectedValue) & "'," & _
            "pns_namjab = '" & SqlTeks(cbU.Text) & "'," & _
            "pns_updtby = '" & Pengguna(1) & "'," & _
            "pns_updtdt = '" & Format(Now, "yyyy-MM-dd") & "' " & _
            "WHERE pns_pnsnip = '" & SqlTeks(txtU1.Text) & "'")

            MsgBox("Data telah masuk ke simpeg !", MsgBoxStyle.Information)
            ' The reload rebinds the grid and the fields, so the row now shows its new status
            ' name.
            LoadJFU(cbTahun.Text)
        End If
        ' This runs on every branch, including a refusal or Cancel, so the detail fields always
        ' end up read-only.
        LockJFU(True)
    End Sub

    ''' <summary>
    ''' CellFormatting fires for each cell as it is painted, so the row colouring and the row-count
    ''' label are refreshed on every repaint.
    ''' </summary>
    Private Sub grdJFU_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles grdJFU.CellFormatting
        If grdJFU.RowCount <> 0 Then GridColor(grdJFU, FromArgb(56, 68, 79), FromArgb(209, 212, 217), FromArgb(209, 212, 217))
        lblBaris.Text = "Jumlah baris = " & grdJFU.RowCount
    End Sub

    Private Sub btnSelesai2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUSel.Click
        ' Status 5 is set after confirmation. Per LoadJFU's ORDER BY, the row then sorts by its
        ' new stat_id on reload.
        If MsgBox("Apakah data sudah siap diambil ?", MsgBoxStyle.OkCancel + MsgBoxStyle.Question) = MsgBoxResult.Ok Then
            Eksekusi("UPDATE mts_fun SET mtsfun_stat = 5 WHERE mtsfun_id = " & MYt(0).Text)
            LoadJFU(cbTahun.Text)
        End If
    End Sub

    Private Sub btnuTolak_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUtolak.Click
        ' Status 4 marks the proposal as rejected. The id in MYt(0) picks the row.
        If MsgBox("Apakah anda yakin data Tidak Memenuhi Syarat/ditolak?", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "DITOLAK?") = MsgBoxResult.Ok Then
            Eksekusi("UPDATE mts_fun SET mtsfun_stat = 4 WHERE mtsfun_id = " & MYt(0).Text)
            LoadJFU(cbTahun.Text)
        End If
    End Sub

    Private Sub txtCariNama_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCariNama.TextChanged
        ' The filter on column c (the name) has a wildcard on both sides. For example, typing
        ' "adi" keeps every row whose name contains "adi".
        bsD.Filter = "c Like '%" & LikeText(txtCariNama.Text) & "%'"
    End Sub

    Private Sub BtnExpP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUExp.Click
        EXPexcel("NonGuru")
    End Sub

    Private Sub cmbStatP_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStatP.SelectedIndexChanged
        Try
            ' Column m holds the status name, so choosing a status keeps only its rows, and an
            ' empty choice removes the filter. Any exception while setting the filter is ignored.
            If cmbStatP.Text = "" Then bsD.Filter = "" Else bsD.Filter = "m = '" & cmbStatP.Text & "'"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub grdJFU_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles grdJFU.DataError
        ' When the grid reports a data error, the status filter is set again from cmbStatP using
        ' the same rule as the combo handler.
        bsD.Filter = If(cmbStatP.Text = "", "", "m = '" & cmbStatP.Text & "'")
    End Sub

    Private Sub dtU_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtU.ValueChanged
        ' btnUt is enabled only in browse mode (see SetBtnJFU), so the day check below applies
        ' only while a record is being edited.
        If btnUt.Enabled = True Then Exit Sub
        ' A date after the 5th is refused and moved back to the 1st of the same month. For
        ' example, 12 March becomes 1 March.
        If DateValue(dtU.Value).Day > 5 Then
            MsgBox("Maaf tanggal/TMT SPT tidak boleh lebih dari tanggal 5", 1 & 64, "TANGGAL " & DateValue(dtU.Value).Day & "TIDAK SESUAI")
            dtU.Value = New DateTime(dtU.Value.Year, dtU.Value.Month, 1)
            Exit Sub
        End If
    End Sub

#Region "JFT"

    ''' <summary>
    ''' Aktive = True is browse mode. Save (BtnFs), cancel (BtnFb) and the two lookup buttons are
    ''' enabled only while editing.
    ''' </summary>
    Private Sub SetBtnJFT(ByVal Aktive As Boolean)
        BtnFt.Enabled = Aktive
        BtnFu.Enabled = Aktive
        BtnFs.Enabled = Not Aktive
        BtnFb.Enabled = Not Aktive
        BtnFh.Enabled = Aktive
        BtnFc.Enabled = Aktive
        btnFsel.Enabled = Aktive
        BtnFexp.Enabled = Aktive
        btnFr.Enabled = Not Aktive
        btnFr2.Enabled = Not Aktive
    End Sub
    Private Sub LockJFT(ByVal rOnly As Boolean)
        ' Index 0 is never made editable here, and all of indexes 1 to 9 follow rOnly.
        For i As Integer = 1 To 9
            MYf(i).ReadOnly = rOnly
        Next
        dtF.Enabled = Not rOnly
    End Sub
    Private Sub KosongJFT()
        For i As Integer = 0 To 11
            MYf(i).Text = ""
        Next
        dtF.Value = New DateTime(DateTime.Now.Year, DateTime.Now.Month, 1)
    End Sub

    ''' <summary>
    ''' Loads teacher proposals: only rows whose old post starts with "Guru ", with status above 1,
    ''' and whose new date falls in year xt. Columns p and q add the teacher-task code and task name
    ''' from dbpns and tgsguru. Rows are sorted by status, then newest id.
    ''' </summary>
    Public Sub LoadJFT(ByVal xt As String)
        Try
            Dim sSQL As String = "SELECT mtsfun_id as a,mtsfun_nip as b,mtsfun_nama as c,mtsfun_jbfold as d,mtsfun_unitold as e,mtsfun_golru as f,mtsfun_skfun as g,mtsfun_unitnam as h,mtsfun_unker as i,mtsfun_kdjbfnew as j,mtsfun_jbfnew as k,mtsfun_usul_id as l,a.stat_nam as m,mtsfun_pendik as n,mtsfun_tglnew as o," & _
                    "(SELECT pns_tgsgrds from dbpns WHERE pns_pnsnip = y.mtsfun_nip) as p, " & _
                    "(SELECT guru_nmtgs from dbpns v, tgsguru w WHERE v.pns_pnsnip = y.mtsfun_nip AND v.pns_tgsgrds = w.guru_idtgs) as q " & _
                    "FROM mts_fun y, mts_stat a WHERE y.mtsfun_stat = a.stat_id And a.stat_id > 1 And date_part('year',y.mtsfun_tglnew) = '" & xt & "' AND mtsfun_jbfold LIKE 'Guru %' ORDER BY stat_id, mtsfun_id DESC"
            ' A new table on each load means rows from an earlier year never mix with the current
            ' result.
            tJFT = New DataTable
            SetTabelPG(tJFT, sSQL)

            If tJFT.Rows.Count <> 0 Then
                bsF = New BindingSource
                setBindingJFT(True)
            Else
                bsF = New BindingSource
                setBindingJFT(False)
            End If
        Catch ex As Exception
            MsgBox("Data tidak dapat ditampilknan, server sibuk !", MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Bindings are cleared before they are added again, because a second binding on the same
    ''' property throws. When no rows came back, the grid and fields are left unbound.
    ''' </summary>
    Private Sub setBindingJFT(ByVal Nyambung As Boolean)
        For i As Integer = 0 To 12
            MYf(i).DataBindings.Clear()
        Next
        dtF.DataBindings.Clear()
        bsF.DataSource = Nothing
        grdJFT.DataSource = Nothing

        If Nyambung = True Then
            bsF.DataSource = tJFT : grdJFT.DataSource = bsF
            MyHeader(grdJFT, "JFT")

            tG0.DataBindings.Add(New Binding("Text", bsF, "a", True))
            tG1.DataBindings.Add(New Binding("Text", bsF, "b", True))
            tG2.DataBindings.Add(New Binding("Text", bsF, "c", True))
            tG3.DataBindings.Add(New Binding("Text", bsF, "d", True))
            tG4.DataBindings.Add(New Binding("Text", bsF, "m", True))
            tG5.DataBindings.Add(New Binding("Text", bsF, "e", True))
            tG6.DataBindings.Add(New Binding("Text", bsF, "f", True))
            tG7.DataBindings.Add(New Binding("Text", bsF, "i", True))
            tG8.DataBindings.Add(New Binding("Text", bsF, "h", True))
            ' tG7 gets the new unit code (i) and tG12 gets the task code (p). The tG12 binding
            ' fires tG12_TextChanged, which recomputes quota and holders for the current row.
            tG9.DataBindings.Add(New Binding("Text", bsF, "q", True))
            tG10.DataBindings.Add(New Binding("Text", bsF, "g", True))
            tG11.DataBindings.Add(New Binding("Text", bsF, "n", True))
            tG12.DataBindings.Add(New Binding("Text", bsF, "p", True))
            dtF.DataBindings.Add(New Binding("Text", bsF, "o", True))
        End If
    End Sub

    ''' <summary>
    ''' Fills tGfor with the quota (column b) and tGbezz with the current holders (column a,
    ''' counting pns_kedhuk '01'), based on the new unit in tG7 and the task code in tG12. BtnFs
    ''' compares the two. An empty task code sets both to "0".
    ''' </summary>
    Private Sub tG12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tG12.TextChanged
        If tG12.Text = "" Then
            tGfor.Text = "0" : tGbezz.Text = "0"
            Exit Sub
        End If

        Dim Data As New DataTable, sSQL As String = ""
        ' A leading "2" picks a fixed rule by prefix. For "201", the quota is sd_rbl of the unit.
        ' For "203" and "204", the quota is always 1.
        If Mid(tG12.Text, 1, 1) = "2" Then
            If Mid(tG12.Text, 1, 3) = "201" Then
                sSQL = "SELECT COUNT(pns_pnsnip) AS a, (SELECT sd_rbl from dbsd WHERE sd_idsd = @p0) as b FROM dbpns WHERE pns_unitor = @p0 AND pns_kedhuk ='01' AND pns_tgsgrds LIKE '201%'"
            ElseIf tG12.Text = "203" Then
                sSQL = "SELECT COUNT(pns_pnsnip) AS a, 1 as b FROM dbpns WHERE pns_unitor = @p0 AND pns_kedhuk ='01' AND pns_tgsgrds = '203'"
            ElseIf Mid(tG12.Text, 1, 3) = "204" Then
                sSQL = "SELECT COUNT(pns_pnsnip) AS a, 1 as b FROM dbpns WHERE pns_unitor = @p0 AND pns_kedhuk ='01' AND pns_tgsgrds LIKE '204%'"
            End If
        ElseIf Mid(tG12.Text, 1, 1) = "3" Then
            If Mid(tG12.Text, 1, 3) = "313" Then
                ' For "313", the quota is the total pupils divided by 150. For example, 300 + 300
                ' + 300 pupils give 900 / 150 = 6.
                sSQL = "SELECT (SELECT count(pns_pnsnip) from dbpns WHERE pns_unitor LIKE @p0 || '%' AND pns_tgsgrds LIKE '313%' AND pns_kedhuk ='01') as a, ((smp_sisa + smp_sisb + smp_sisc)/150) as b FROM dbsmp WHERE smp_idsmp LIKE @p0 || '%'"
            Else
                ' For other "3" codes, the quota is the average number of classes times the
                ' subject hours, divided by 24. For example, (8 + 8 + 8) / 3 = 8 classes, times 3
                ' + 3 + 3 = 9 hours, gives 72 / 24 = 3.
                sSQL = "SELECT (SELECT count(pns_pnsnip) from dbpns WHERE pns_unitor LIKE @p0 || '%' AND pns_tgsgrds LIKE @p1 || '%' AND pns_kedhuk ='01') as a,((((smp_rbla + smp_rblb + smp_rblc)/3) * ((SELECT (smp_1 + smp_2 + smp_3) from kursmp WHERE smp_idmapel LIKE @p1 || '%')))/24) as b FROM dbsmp WHERE smp_idsmp LIKE @p0 || '%'"
            End If
        Else
            ' Any other first digit gets a fixed quota of 5 and counts holders whose task code
            ' starts with "11".
            sSQL = "SELECT COUNT(pns_pnsnip) AS a, 5 as b FROM dbpns WHERE pns_unitor LIKE @p0 || '%' AND pns_kedhuk ='01' AND pns_tgsgrds LIKE '11%'"
        End If

        ' tG7 and tG12 are passed after the query, which uses the placeholders @p0 and @p1.
        SetTabelPG(Data, sSQL, tG7.Text, tG12.Text)
        If Data.Rows.Count <> 0 Then
            tGfor.Text = Desimal(Data.Rows(0).Item("b")) : tGbezz.Text = Desimal(Data.Rows(0).Item("a"))
        Else
            tGfor.Text = "0" : tGbezz.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Tmb = True inserts with usul_id 39 and status 2. False updates the row whose id is in
    ''' MYf(0). Dates are written as yyyy-MM-dd text.
    ''' </summary>
    Public Sub SimpanJFT(ByVal Tmb As Boolean)
        Dim sSQL As String = ""
        If Tmb = True Then
            sSQL = "INSERT INTO mts_fun (mtsfun_nip,mtsfun_nama,mtsfun_jbfold,mtsfun_unitold,mtsfun_golru,mtsfun_skfun,mtsfun_unitnam,mtsfun_unker,mtsfun_usul_id,mtsfun_stat,mtsfun_tglnew,mtsfun_creaby,mtsfun_creadt,mtsfun_pendik) " & _
                    "VALUES (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,39,2,'" & Format(dtF.Value, "yyyy-MM-dd") & "', '" & Pengguna(1) & "','" & Format(Now, "yyyy-MM-dd") & "',@p8)"
        Else
            sSQL = "UPDATE mts_fun SET " & _
            "mtsfun_nip = @p0, " & _
            "mtsfun_nama = @p1, " & _
            "mtsfun_jbfold = @p2, " & _
            "mtsfun_unitold = @p3, " & _
            "mtsfun_unker = @p7, " & _
            "mtsfun_unitnam = @p6, " & _
            "mtsfun_golru = @p4, " & _
            "mtsfun_skfun = @p5, " & _
            "mtsfun_tglnew = '" & Format(dtF.Value, "yyyy-MM-dd") & "', " & _
            "mtsfun_updtby = '" & Pengguna(1) & "', " & _
            "mtsfun_pendik = @p8, " & _
            "mtsfun_updtdt = '" & Format(Now, "yyyy-MM-dd") & "' " & _
            "WHERE mtsfun_id = " & MYf(0).Text
        End If
        ' Placeholders map to MYf indexes as follows: @p0 to @p4 are 1, 2, 3, 5 and 6; @p5 (skfun)
        ' is 10; @p6 (unitnam) is 8; @p7 (unker) is 7; @p8 (pendik) is 11.
        Eksekusi(sSQL, MYf(1).Text, MYf(2).Text, MYf(3).Text, MYf(5).Text, MYf(6).Text, MYf(10).Text, MYf(8).Text, MYf(7).Text, MYf(11).Text)
    End Sub

    Private Sub btnFt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFt.Click
        SetBtnJFT(False)
        LockJFT(False)
        KosongJFT()
        If tG10.Text = "" Then tG10.Text = "820/        /" & Year(DateValue(Now))
        ' Set to True so that the next save passes True to SimpanJFT, which inserts.
        y = True
        BtnFc.Focus()
    End Sub

    Private Sub BtnFs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFs.Click
        ' Saves at once only when the quota is strictly above the current holders. For example,
        ' quota 2 with 2 holders asks first. Unlike btnUs, there is no exception for "Calon"
        ' posts.
        If Desimal(tGfor.Text) > Desimal(tGbezz.Text) Then
            SetBtnJFT(True)
            LockJFT(True)
            ' Buttons are locked before saving. y is reset only afterwards, because SimpanJFT
            ' needs it to choose between insert and update.
            SimpanJFT(y)
            y = False : txtCariNamaF.Text = "" : cmbStatF.Text = ""
            LoadJFT(cbTahun.Text)
        Else
            If MsgBox("Penempatan melebihi kebutuhan formasi !!! " & vbNewLine & "Apakah anda tetap akan melanjutkan?", MsgBoxStyle.YesNo, "KELEBIHAN PEGAWAI") = MsgBoxResult.Yes Then
                SetBtnJFT(True)
                LockJFT(True)
                SimpanJFT(y)
                y = False : txtCariNamaF.Text = "" : cmbStatF.Text = ""
                LoadJFT(cbTahun.Text)
            End If
        End If
    End Sub

    Private Sub BtnFh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFh.Click
        If tG2.Text <> "" Then
            If MsgBox("Usulan atas nama : " & tG2.Text & " akan dihapus ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "KONVIRMASI PENGHAPUSAN") = vbYes Then
                ' The row is deleted by the id in tG0 only after Yes. The reload below runs either
                ' way.
                Eksekusi("DELETE FROM mts_fun WHERE mtsfun_id = " & tG0.Text)
            End If
        Else
            MsgBox("Dobel klik tabel untuk memilih !", MsgBoxStyle.Information, "Data tidak ada!")
        End If
        LoadJFT(cbTahun.Text)
    End Sub

    Private Sub BtnFb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFb.Click
        SetBtnJFT(True)
        LockJFT(True)
        y = False : txtCariNamaF.Text = "" : cmbStatF.Text = ""
        LoadJFT(cbTahun.Text)
        ' With no rows for the year, the fields would keep the edited values, so they are cleared.
        If tJFT.Rows.Count = 0 Then KosongJFT()
    End Sub
    Private Sub BtnFr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFr2.Click
        ' Opens the helper search form with window tag "ProsesSPTg" and code "07", and disables
        ' this form.
        Jendela = "ProsesSPTg" : Cari = "07"
        frmBantu.Show() : Me.Enabled = False
    End Sub
    Private Sub grdJFT_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdJFT.CellContentClick
        Dim Data As New DataTable
        Try
            ' Only a full 18-character NIP in tG1 triggers the lookup. A missing match clears
            ' Guru(0), Guru(1) and tG9, and errors are ignored.
            If Len(tG1.Text) = 18 Then
                SetTabelPG(Data, "SELECT a.pns_tgsgrds as a,b.guru_nmtgs as b FROM dbpns a, tgsguru b WHERE a.pns_pnsnip = @p0 AND a.pns_tgsgrds = b.guru_idtgs", tG1.Text)
                If Data.Rows.Count = 0 Then : Guru(0) = "" : Guru(1) = "" : tG9.Text = "" : Else : Guru(0) = Data(0).Item(0).ToString : Guru(1) = Data(0).Item(1).ToString : tG9.Text = Guru(1) : End If
            End If
            Data = Nothing
        Catch ex As Exception
            Data = Nothing
        End Try
    End Sub

    Private Sub BtnFc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFc.Click
        Me.Cursor = Cursors.WaitCursor
        ' The post type is fixed to "2" in txtJnsJab, so InsertMdb always receives "2" for teacher
        ' proposals.
        cTab = "Guru" : txtJnsJab.Text = "2"

        ' A proposal still in "Proses Usul" cannot be forwarded, and neither can anything when the
        ' year has no rows.
        If tG4.Text = "Proses Usul" Then
            MsgBox("Data belum dikirim oleh satker !", MsgBoxStyle.Critical)
        ElseIf tJFT.Rows.Count = 0 Then
            MsgBox("Data tidak ada !", MsgBoxStyle.Information, "DATA TIDAK ADA")
        Else
            If tG10.Text = "" Then tG10.Text = "820/     /" & Date.Now.Year

            InsertMdb(txtJnsJab.Text)
            ' The status becomes 3 only after InsertMdb has run. The reload then shows the new
            ' status.
            Eksekusi("UPDATE mts_fun SET mtsfun_stat = 3 WHERE mtsfun_id = " & MYf(0).Text)
            LoadJFT(cbTahun.Text)
        End If
        Me.Cursor = Cursors.Default
    End Sub

#End Region
End Class
