Imports MySql.Data.MySqlClient
Partial Public Class frm43_Editor
    Inherits System.Windows.Forms.Form

    Private Function AmanSql(ByVal teks As String) As String
        Return SaveSQL(teks)
    End Function

    ''' <summary>
    ''' Starts adding a work-history entry. It needs the personal record's Add button to be enabled,
    ''' an 18-character NIP in tx00 and then permission 010801, before it clears the inputs and
    ''' switches the panel into add mode.
    ''' </summary>
    Private Sub btRWKERJA0_Click(sender As Object, e As EventArgs) Handles btRwKerja0.Click
        If btPer0.Enabled = True And Len(tx00.Text) = 18 Then
            If CekOtoritas(Pengguna(1), "010801") = True Then
                setBtnRw(btRWKERJA, False)
                ' Only inputs 1, 2 and 5 are cleared. txRWKERJA(3) and txRWKERJA(4), which are
                ' saved as krj_kdjab and krj_namjab, keep whatever the previously selected row put
                ' there.
                txRWKERJA(1).Text = ""
                txRWKERJA(2).Text = ""
                txRWKERJA(5).Text = ""
                ' Both pickers start at today's date with the time part dropped, so a picker left
                ' untouched saves today.
                dtRwKerja0.Value = DateValue(Now)
                dtRwKerja1.Value = DateValue(Now)
                KunciRWKERJA(True)
                txRWKERJA(1).Focus()
                ' The grid stays disabled for the whole edit, so the selected row and the fields
                ' loaded from it cannot change until save or cancel re-enables it.
                DGVRWKERJA.Enabled = False
                btSRwKerja.Focus()
                ' This flag decides whether btRWKERJA2_Click builds an INSERT or an UPDATE, and
                ' whether it refreshes the main record's unit. Save and cancel both reset it to
                ' False.
                PlusRWKERJA = True
            Else
                MsgBox("Maaf anda tidak memiliki kewenangan !", vbInformation)
            End If
        Else
            MsgBox("Data tidak ada / ON PROSES!", vbInformation)
        End If
    End Sub

    ''' <summary>
    ''' Starts editing the selected entry under permission 010802. The inputs keep the selected
    ''' row's values and PlusRWKERJA stays False, so saving updates the row whose id is in
    ''' txRWKERJA(0).
    ''' </summary>
    Private Sub btRWKERJA1_Click(sender As Object, e As EventArgs) Handles btRwKerja1.Click
        If btPer0.Enabled = True And Len(tx00.Text) = 18 Then
            If CekOtoritas(Pengguna(1), "010802") = True Then
                setBtnRw(btRWKERJA, False)
                DGVRWKERJA.Enabled = False
                KunciRWKERJA(True)
                btSRwKerja.Focus()
            Else
                MsgBox("Maaf anda tidak memiliki kewenangan !", vbInformation)
            End If
        Else
            MsgBox("Data tidak ada / ON PROSES!", vbInformation)
        End If
    End Sub

    ''' <summary>
    ''' Saves the work-history panel, then returns it to view mode and reloads the list for the NIP
    ''' in tKey.
    ''' </summary>
    Private Sub btRWKERJA2_Click(sender As Object, e As EventArgs) Handles btRwKerja2.Click
        Dim isi As String = ""
        If PlusRWKERJA = True Then
            ' In add mode the row to reselect after the reload is index RowCount, one past the
            ' current last row. With 3 rows listed it is position 3, which is the fourth row if
            ' the new entry is listed last.
            If DGVRWKERJA.RowCount <> 0 Then
                PosRWKERJA = DGVRWKERJA.RowCount
            Else
                PosRWKERJA = 0
            End If
            ' The job type is stored as SelectedIndex + 1. Because + binds tighter than &, the
            ' first item gives '1', and no selection (index -1) gives '0'.
            isi = "INSERT INTO rwkerja (krj_nip,krj_kdunker,krj_nmunker,krj_tmt,krj_sktugas,krj_tglsk,krj_jnsjab," &
                        "krj_kdjab,krj_namjab,kjr_creaby,krj_creadt) " &
                        " VALUES (" &
                        "'" & AmanSql(tKey.Text) & "'" &
                        ",'" & AmanSql(txRWKERJA(1).Text) & "'" &
                        ",'" & AmanSql(txRWKERJA(2).Text) & "'" &
                        ",'" & Format(dtRWKERJA(0).Value, "yyyy-MM-dd") & "'" &
                        ",'" & AmanSql(txRWKERJA(5).Text) & "'" &
                        ",'" & Format(dtRWKERJA(1).Value, "yyyy-MM-dd") & "'" &
                        ",'" & cbKerja0.SelectedIndex + 1 & "'" &
                        ",'" & AmanSql(txRWKERJA(3).Text) & "'" &
                        ",'" & AmanSql(txRWKERJA(4).Text) & "'" &
                        ",'" & AmanSql(Pengguna(1)) & "'" &
                        ",'" & Format(Now, "yyyy-MM-dd") & "'" &
                        ")"
            If EksekusiPG(isi, "Insert Riwayat Kerja NIP " & tKey.Text) = True Then
                MsgBox("Tambah Riwayat Kerja berhasil", vbInformation, "BERHASIL!!!")
            Else
                MsgBox("Tambah Riwayat Kerja gagal", vbCritical, "GAGAL!!!")
            End If
        Else
            Dim idKerja As Long
            ' If txRWKERJA(0) does not parse as a Long, idKerja stays 0 and idValid is False.
            Dim idValid As Boolean = Long.TryParse(txRWKERJA(0).Text, idKerja)
            isi = "UPDATE rwkerja SET krj_kdunker='" & AmanSql(txRWKERJA(1).Text) &
                "', krj_nmunker='" & AmanSql(txRWKERJA(2).Text) &
                "', krj_sktugas='" & AmanSql(txRWKERJA(5).Text) &
                "', krj_tmt='" & Format(dtRWKERJA(0).Value, "yyyy-MM-dd") &
                "', krj_tglsk='" & Format(dtRWKERJA(1).Value, "yyyy-MM-dd") &
                "', krj_jnsjab='" & cbKerja0.SelectedIndex + 1 &
                "', krj_kdjab='" & AmanSql(txRWKERJA(3).Text) &
                "', krj_namjab='" & AmanSql(txRWKERJA(4).Text) &
                "', krj_updtby='" & AmanSql(Pengguna(1)) &
                "', krj_updtdt='" & Format(Now, "yyyy-MM-dd") &
                "' WHERE krj_id = " & idKerja
            ' AndAlso stops the UPDATE from running at all when the id is not valid, and that case
            ' is reported as a failure.
            If idValid AndAlso EksekusiPG(isi, "Update Riwayat Kerja NIP " & tKey.Text) = True Then
                MsgBox("Update Riwayat Kerja berhasil", vbInformation, "BERHASIL!!!")
            Else
                MsgBox("Update Riwayat Kerja gagal", vbCritical, "GAGAL!!!")
            End If
        End If
        If PlusRWKERJA = True Then
            ' The main record takes the new unit only when no work unit of the employee has a
            ' later TMT, so adding an older entry leaves the current unit alone.
            isi = "UPDATE dbpns SET pns_unitor = '" & AmanSql(txRWKERJA(1).Text) &
                    "',pns_updtby = '" & AmanSql(Pengguna(1)) &
                    "',pns_updtdt = '" & Format(Now, "yyyy-MM-dd") &
                    "' WHERE pns_pnsnip = '" & AmanSql(tKey.Text) & "'" &
                    " AND NOT EXISTS (SELECT 1 FROM rwkerja WHERE krj_nip = pns_pnsnip AND krj_tmt > @p0)"
            ' The entered TMT, without its time part, goes with the statement for the @p0
            ' comparison. The statement runs after the INSERT, and the new row's own TMT is equal
            ' rather than later, so it does not block the update. For example, with entries at
            ' 2019 and 2021, adding 2020 leaves pns_unitor unchanged, while adding 2022 sets it.
            Eksekusi(isi, DateValue(dtRWKERJA(0).Value))
        End If
        setBtnRw(btRWKERJA, True)
        KunciRWKERJA(False)
        DGVRWKERJA.Enabled = True
        PlusRWKERJA = False
        LoadRWKERJA(tKey.Text)
        ' Any exception raised while restoring the list position is ignored.
        Try
            bsRWKERJA.Position = PosRWKERJA
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Cancel throws away unsaved input by reloading the list from the database, not by restoring
    ''' field values, and then returns the panel to view mode.
    ''' </summary>
    Private Sub btRWKERJA3_Click(sender As Object, e As EventArgs) Handles btRwKerja3.Click
        PlusRWKERJA = False
        LoadRWKERJA(tKey.Text)
        setBtnRw(btRWKERJA, True)
        DGVRWKERJA.Enabled = True
        KunciRWKERJA(False)
        btRWKERJA(0).Focus()
    End Sub

    ''' <summary>
    ''' Deletes the entry whose id is in tRwKerja0, after permission 010803 and a Yes on a prompt
    ''' naming the unit from txRWKERJA(2). A non-numeric id is reported as a failure without running
    ''' the DELETE. After a Yes, the list is reloaded whether or not the delete succeeded.
    ''' </summary>
    Private Sub btRWKERJA4_Click(sender As Object, e As EventArgs) Handles btRwKerja4.Click
        If CekOtoritas(Pengguna(1), "010803") = True Then
            If MsgBox("Apakah anda akan menghapus Riwayat Kerja " & txRWKERJA(2).Text & " ?", vbQuestion + vbYesNo) = vbYes Then
                Dim idKerja As Long
                If Long.TryParse(tRwKerja0.Text, idKerja) AndAlso EksekusiPG("DELETE FROM rwkerja WHERE krj_id = " & idKerja, "Hapus Riwayat Kerja NIP " & tKey.Text) = True Then
                    MsgBox("Hapus Riwayat Kerja berhasil", vbInformation, "BERHASIL!!!")
                Else
                    MsgBox("Hapus Riwayat Kerja gagal", vbCritical, "GAGAL!!!")
                End If
                LoadRWKERJA(tKey.Text)
            End If
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", vbInformation)
        End If
    End Sub

    ''' <summary>
    ''' The order matters because tPar(i) receives grid column i in TampilPar and
    ''' grdPar_CellContentClick, so this must run before either of them.
    ''' </summary>
    Private Sub setArrPar()
        tPar = New TextBox() {tPar0, tPar1, tPar2, tPar3, tPar4, tPar5, tPar6, tPar7,
                    tPar8, tPar9, tPar10}
    End Sub

    ''' <summary>
    ''' True locks and False unlocks. Only tPar(0) to tPar(8) are switched, so tPar(9) and tPar(10)
    ''' keep whatever ReadOnly state they already have.
    ''' </summary>
    Private Sub KunciPar(Key As Boolean)
        For i As Integer = 0 To 8
            tPar(i).ReadOnly = Key
        Next
        cbPar0.Enabled = Not Key
        cbPar1.Enabled = Not Key
        cbPar2.Enabled = Not Key
        dtPar.Enabled = Not Key
    End Sub

    ''' <summary>
    ''' True is edit mode: btnPar0 is disabled and btnPar1 to btnPar4 are enabled. False is the
    ''' reverse.
    ''' </summary>
    Private Sub TompolPar(Key As Boolean)
        btnPar0.Enabled = Not Key
        btnPar1.Enabled = Key
        btnPar2.Enabled = Key
        btnPar3.Enabled = Key
        btnPar4.Enabled = Key
    End Sub

    ''' <summary>
    ''' Column indexes follow the aliases a to o in TampilPar's SELECT. Column 2 is the name, 4
    ''' education, 5 KTP, 6 to 8 the village, district and regency names, 11 occupation and 12
    ''' par_sex. The layout and colours are applied only when rows exist.
    ''' </summary>
    Private Sub SetHeadPar()
        With grdPar
            If .RowCount <> 0 Then
                .Columns(0).Visible = False
                .Columns(1).Visible = False
                .Columns(2).Width = 200
                .Columns(3).Visible = False
                .Columns(4).Width = 250
                .Columns(5).Width = 80
                .Columns(6).Width = 150
                .Columns(7).Width = 150
                .Columns(8).Width = 150
                .Columns(9).Visible = False
                .Columns(10).Visible = False
                .Columns(11).Width = 150
                .Columns(12).Width = 100
                .Columns(13).Visible = False
                .Columns(14).Visible = False
                .Columns(2).HeaderText = "NAMA"
                .Columns(4).HeaderText = "PENDIDIKAN"
                .Columns(5).HeaderText = "NO KTP"
                .Columns(6).HeaderText = "ALAMAT DESA"
                .Columns(7).HeaderText = "KECAMATAN"
                .Columns(8).HeaderText = "KABUPATEN"
                .Columns(11).HeaderText = "PEKERJAAN"
                .Columns(12).HeaderText = "STATUS"
                GridColor(grdPar, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247),
                            Color.FromArgb(56, 68, 79))
            End If
        End With
    End Sub

    Private Sub TampilPar(xNip As String)
        Dim str As String = ""
        ' DISTINCT ON (par_id) is PostgreSQL syntax that keeps one row per parent id. The two
        ' derived tables left-join the birth regency name and the location names, so a parent with
        ' no matching code still appears, with nulls in d and in g to i.
        str = "SELECT DISTINCT ON (par_id) x.par_id as a,x.par_nip as b,x.par_nam as c,y.lhr_namkab as d," &
                                "x.par_pnddk as e,x.par_ktp as f,z.lok_nmkel as g,z.lok_nmkec as h," &
                                "z.lok_nmkab as i,x.par_tmplhr as j,x.par_lok as k,x.par_pekerjaan as l," &
                                "x.par_sex as m,x.par_stat as n,x.par_tgllhr as o " &
                                "FROM ortu x, " &
                                "(SELECT a.par_id as lhrid, b.lhr_namkab FROM ortu a left join kablahir b on a.par_tmplhr = b.lhr_kodkab) y," &
                                "(SELECT d.par_id as lokid, e.lok_nmkel, e.lok_nmkec,e.lok_nmkab FROM ortu d left join lokasi e  on d.par_lok =  e.lok_nokel) z " &
                                "WHERE x.par_id = y.lhrid And x.par_id = z.lokid And " &
                                "par_pnsnip = '" & AmanSql(xNip) & "' ORDER BY par_id"
        tParents = New DataTable
        SetTabelPG(tParents, str)
        ' If a NIP has no parent rows, an AYAH row and an IBU row are inserted and the query runs
        ' again, so the panel has rows to show. The editor itself only updates existing rows by
        ' par_id.
        If tParents.Rows.Count = 0 Then
            Eksekusi("INSERT INTO ortu (par_pnsnip,par_sex) VALUES('" & AmanSql(xNip) & "','AYAH')")
            Eksekusi("INSERT INTO ortu (par_pnsnip,par_sex) VALUES('" & AmanSql(xNip) & "','IBU')")
            tParents = New DataTable
            SetTabelPG(tParents, str)
        End If
        grdPar.DataSource = tParents
        ' The inputs are filled from the last row in par_id order. A null cell leaves the previous
        ' text in place here, while the grid click handler blanks it.
        For i As Integer = 0 To 10
            If Not IsDBNull(grdPar(i, tParents.Rows.Count - 1).Value) Then
                tPar(i).Text = grdPar(i, tParents.Rows.Count - 1).Value
            End If
        Next
        If Not IsDBNull(grdPar(11, tParents.Rows.Count - 1).Value) Then
            cbPar0.Text = grdPar(11, tParents.Rows.Count - 1).Value
        Else
            cbPar0.Text = ""
        End If
        If Not IsDBNull(grdPar(12, tParents.Rows.Count - 1).Value) Then
            cbPar1.Text = grdPar(12, tParents.Rows.Count - 1).Value
        Else
            cbPar1.Text = ""
        End If
        If Not IsDBNull(grdPar(13, tParents.Rows.Count - 1).Value) Then
            cbPar2.Text = grdPar(13, tParents.Rows.Count - 1).Value
        Else
            cbPar2.Text = ""
        End If
        ' IsDate rejects a null cell, so a missing birth date leaves dtPar at its previous value.
        If IsDate(grdPar(14, tParents.Rows.Count - 1).Value) Then
            dtPar.Value = DateValue(grdPar(14, tParents.Rows.Count - 1).Value)
        End If
        SetHeadPar()
    End Sub

    Private Sub grdPar_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdPar.CellContentClick
        ' Uses the grid's current row, not e.RowIndex, with the same column-to-control mapping as
        ' TampilPar. Null text and combo cells are blanked here.
        Dim i As Integer = grdPar.CurrentRow.Index
        For k As Integer = 0 To 10
            If Not IsDBNull(grdPar(k, i).Value) Then
                tPar(k).Text = grdPar(k, i).Value
            Else
                tPar(k).Text = ""
            End If
        Next
        If Not IsDBNull(grdPar(11, i).Value) Then
            cbPar0.Text = grdPar(11, i).Value
        Else
            cbPar0.Text = ""
        End If
        If Not IsDBNull(grdPar(12, i).Value) Then
            cbPar1.Text = grdPar(12, i).Value
        Else
            cbPar1.Text = ""
        End If
        If Not IsDBNull(grdPar(13, i).Value) Then
            cbPar2.Text = grdPar(13, i).Value
        Else
            cbPar2.Text = ""
        End If
        If IsDate(grdPar(14, i).Value) Then
            dtPar.Value = DateValue(grdPar(14, i).Value)
        End If
    End Sub

    ''' <summary>
    ''' Enters edit mode for the parent currently shown in the inputs.
    ''' </summary>
    Private Sub btnPar0_Click(sender As Object, e As EventArgs) Handles btnPar0.Click
        TompolPar(True)
        KunciPar(False)
    End Sub

    Private Sub btnPar1_Click(sender As Object, e As EventArgs) Handles btnPar1.Click
        ' Writes the inputs back to the row whose par_id is in tPar0. The mapping differs from the
        ' grid order: cbPar1 feeds par_sex, cbPar0 par_pekerjaan and cbPar2 par_stat, while tPar9
        ' and tPar10 supply the birthplace and location codes. The panel is then relocked and
        ' reloaded.
        Eksekusi("UPDATE ortu SET par_nam = '" & AmanSql(tPar2.Text) & "', " &
                    "par_sex = '" & AmanSql(cbPar1.Text) & "', " &
                    "par_nip = '" & AmanSql(tPar1.Text) & "', " &
                    "par_pnddk = '" & AmanSql(tPar4.Text) & "', " &
                    "par_pekerjaan = '" & AmanSql(cbPar0.Text) & "', " &
                    "par_ktp = '" & AmanSql(tPar5.Text) & "', " &
                    "par_lok = '" & AmanSql(tPar10.Text) & "', " &
                    "par_tgllhr = '" & Format(DateValue(dtPar.Value), "yyyy-MM-dd") & "', " &
                    "par_tmplhr = '" & AmanSql(tPar9.Text) & "', " &
                    "par_stat = '" & AmanSql(cbPar2.Text) &
                    "' WHERE par_id = " & Int(tPar0.Text))
        TompolPar(False)
        KunciPar(True)
        TampilPar(tKey.Text)
    End Sub

    ''' <summary>
    ''' Cancel relocks the panel and reloads it from the database, which also restores the inputs.
    ''' </summary>
    Private Sub btnPar2_Click(sender As Object, e As EventArgs) Handles btnPar2.Click
        TompolPar(False)
        KunciPar(True)
        TampilPar(tKey.Text)
    End Sub

    ''' <summary>
    ''' Sets Jendela to ORTUed and Cari to 05, opens frmBantu with its first text box focused, and
    ''' disables this form while the helper is shown.
    ''' </summary>
    Private Sub btnPar4_Click(sender As Object, e As EventArgs) Handles btnPar4.Click
        Jendela = "ORTUed"
        Cari = "05"
        frmBantu.Show()
        frmBantu.txt1.Focus()
        Me.Enabled = False
    End Sub

    ''' <summary>
    ''' Same as btnPar4_Click, with Cari set to 06.
    ''' </summary>
    Private Sub btnPar3_Click(sender As Object, e As EventArgs) Handles btnPar3.Click
        Jendela = "ORTUed"
        Cari = "06"
        frmBantu.Show()
        frmBantu.txt1.Focus()
        Me.Enabled = False
    End Sub

    ''' <summary>
    ''' tIs(0) to tIs(8) take grid columns 0 to 8, while tIs(9) takes column 15 rather than 9.
    ''' </summary>
    Private Sub setArrIstri()
        tIs = New TextBox() {tIs0, tIs1, tIs2, tIs3, tIs4, tIs5, tIs6, tIs7,
                    tIs8, tIs9}
    End Sub

    ''' <summary>
    ''' True locks and False unlocks all ten spouse text boxes, chkIstri, both combos and the three
    ''' date pickers.
    ''' </summary>
    Private Sub KunciIs(Key As Boolean)
        For i As Integer = 0 To 9
            tIs(i).ReadOnly = Key
        Next
        chkIstri.Enabled = Not Key
        cbI0.Enabled = Not Key
        cbI1.Enabled = Not Key
        dtI0.Enabled = Not Key
        dtI1.Enabled = Not Key
        dtI2.Enabled = Not Key
    End Sub

    ''' <summary>
    ''' Resets the spouse inputs for a new entry. The dates go to now, and cbI1 gets the default
    ''' text Suami/Istri, the same text TampilIstri shows when no status is stored.
    ''' </summary>
    Private Sub KosongIs()
        For i As Integer = 0 To 9
            tIs(i).Text = ""
        Next
        cbI0.Text = ""
        cbI0.Text = ""
        dtI0.Value = Now
        dtI1.Value = Now
        dtI2.Value = Now
        tKabLhr.Text = ""
        cbI1.Text = "Suami/Istri"
    End Sub

    ''' <summary>
    ''' True is edit mode: bI0, bI1 and bI4 are disabled while bI2, bI3 and Bi5 are enabled. False
    ''' is the reverse.
    ''' </summary>
    Private Sub TombolIs(Key As Boolean)
        bI0.Enabled = Not Key
        bI1.Enabled = Not Key
        bI2.Enabled = Key
        bI3.Enabled = Key
        bI4.Enabled = Not Key
        Bi5.Enabled = Key
    End Sub

    ''' <summary>
    ''' Column indexes follow the aliases a to p in TampilIstri's SELECT. Column 4 is si_ktp, 6
    ''' si_aktnik, 7 si_karis, 9 si_job, 10 si_iznrai (shown as STATUS), 14 si_tglrai and 15 si_pen
    ''' (shown as DPCP).
    ''' </summary>
    Private Sub SetHeadIs()
        With grdIstri
            If .RowCount <> 0 Then
                .Columns(0).Visible = False
                .Columns(1).Visible = False
                .Columns(2).Width = 200
                .Columns(3).Visible = False
                .Columns(4).Width = 100
                .Columns(5).Visible = False
                .Columns(6).Width = 150
                .Columns(7).Width = 150
                .Columns(8).Visible = False
                .Columns(9).Width = 150
                .Columns(10).Width = 150
                .Columns(11).Visible = False
                .Columns(12).Visible = False
                .Columns(13).Visible = False
                .Columns(14).Width = 100
                .Columns(15).Width = 50
                .Columns(2).HeaderText = "NAMA"
                .Columns(4).HeaderText = "NIK KTP"
                .Columns(6).HeaderText = "NO SURAT NIKAH"
                .Columns(7).HeaderText = "NO KARIS/KARSU"
                .Columns(9).HeaderText = "PEKERJAAN"
                .Columns(10).HeaderText = "STATUS"
                .Columns(14).HeaderText = "TGL CERAI/MD"
                .Columns(15).HeaderText = "DPCP"
                GridColor(grdIstri, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247),
                            Color.FromArgb(56, 68, 79))
            End If
        End With
    End Sub

    Private Sub TampilIstri(xNip As String)
        Dim str As String = ""
        ' Rows are ordered by si_posisi, so the row that fills the inputs below is the last one in
        ' that order. The derived table left-joins the birth regency name, so rows without a
        ' matching code still appear.
        str = "SELECT x.si_id as a,x.si_nip as b,x.si_namasi as c,y.lhr_namkab as d," &
                                "x.si_ktp as e,x.si_posisi as f,x.si_aktnik as g," &
                                "x.si_karis as h,x.si_iznnkk as i,x.si_job as j, x.si_iznrai as k," &
                                " x.si_kablhr as l, x.si_tgllhr as m, x.si_tglnik as n, x.si_tglrai as o,x.si_pen as p " &
                                "FROM istri x, " &
                                "(SELECT a.si_id as lhrid, b.lhr_namkab FROM istri a left join kablahir b on a.si_kablhr = b.lhr_kodkab) y " &
                                "where x.si_id = y.lhrid AND si_pnsnip = '" & AmanSql(xNip) & "' ORDER BY si_posisi"
        tIstri = New DataTable
        SetTabelPG(tIstri, str)
        ' With no spouse rows the grid is unbound and the inputs are cleared. cAnak0 keeps
        ' whatever source it had before.
        If tIstri.Rows.Count = 0 Then
            MsgBox("Istri belum terentri !", vbCritical, "Kosong")
            grdIstri.DataSource = Nothing
            KosongIs()
        Else
            grdIstri.DataSource = tIstri

            ' Null cells keep the previous text in the matching input.
            For i As Integer = 0 To 8
                If Not IsDBNull(grdIstri(i, tIstri.Rows.Count - 1).Value) Then
                    tIs(i).Text = grdIstri(i, tIstri.Rows.Count - 1).Value
                End If
            Next

            If Not IsDBNull(grdIstri(15, tIstri.Rows.Count - 1).Value) Then
                tIs(9).Text = grdIstri(15, tIstri.Rows.Count - 1).Value
            End If
            If Not IsDBNull(grdIstri(9, tIstri.Rows.Count - 1).Value) Then
                cbI0.Text = grdIstri(9, tIstri.Rows.Count - 1).Value
            End If

            If IsDate(grdIstri(12, tIstri.Rows.Count - 1).Value) Then
                dtI0.Value = DateValue(grdIstri(12, tIstri.Rows.Count - 1).Value)
            End If
            If IsDate(grdIstri(13, tIstri.Rows.Count - 1).Value) Then
                dtI1.Value = DateValue(grdIstri(13, tIstri.Rows.Count - 1).Value)
            End If

            ' An empty si_iznrai means no status is stored, so the combo shows the default and
            ' pKet is hidden. Otherwise pKet shows the status, and also its date when column 14
            ' holds one.
            If grdIstri(10, tIstri.Rows.Count - 1).Value = "" Then
                cbI1.Text = "Suami/Istri"
                pKet.Visible = False
            Else
                pKet.Visible = True
                cbI1.Text = grdIstri(10, tIstri.Rows.Count - 1).Value
                If IsDate(grdIstri(14, tIstri.Rows.Count - 1).Value) Then
                    dtI2.Value = DateValue(grdIstri(14, tIstri.Rows.Count - 1).Value)
                End If
            End If

            ' Column 11 is the raw si_kablhr code, which goes to tKabLhr; the grid shows the
            ' joined regency name instead.
            If Not IsDBNull(grdIstri(11, tIstri.Rows.Count - 1).Value) Then
                tKabLhr.Text = grdIstri(11, tIstri.Rows.Count - 1).Value
            End If

            SetHeadIs()
            ' The children panel's spouse picker is bound to the same table. It shows the name (c)
            ' and uses si_posisi (f) as its value.
            cAnak0.DataSource = tIstri
            cAnak0.DisplayMember = "c"
            cAnak0.ValueMember = "f"
        End If
    End Sub

    ''' <summary>
    ''' Uses the same mapping as TampilIstri for the current row. Unlike the parent grid, null cells
    ''' keep the previous input values instead of being blanked.
    ''' </summary>
    Private Sub grdIstri_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdIstri.CellContentClick
        Dim i As Integer = grdIstri.CurrentRow.Index
        For k As Integer = 0 To 8
            If Not IsDBNull(grdIstri(k, i).Value) Then
                tIs(k).Text = grdIstri(k, i).Value
            End If
        Next
        If Not IsDBNull(grdIstri(15, i).Value) Then
            tIs(9).Text = grdIstri(15, i).Value
        End If
        If Not IsDBNull(grdIstri(9, i).Value) Then
            cbI0.Text = grdIstri(9, i).Value
        End If

        If IsDate(grdIstri(12, i).Value) Then
            dtI0.Value = DateValue(grdIstri(12, i).Value)
        End If
        If IsDate(grdIstri(13, i).Value) Then
            dtI1.Value = DateValue(grdIstri(13, i).Value)
        End If

        If grdIstri(10, i).Value = "" Then
            cbI1.Text = "Suami/Istri"
            pKet.Visible = False
        Else
            pKet.Visible = True
            cbI1.Text = grdIstri(10, i).Value
            If IsDate(grdIstri(14, i).Value) Then
                dtI2.Value = DateValue(grdIstri(14, i).Value)
            End If
        End If

        If Not IsDBNull(grdIstri(11, i).Value) Then
            tKabLhr.Text = grdIstri(11, i).Value
        End If
    End Sub

    ''' <summary>
    ''' Add mode: TambahIs is set to True, the inputs are cleared and the status panel is shown.
    ''' </summary>
    Private Sub bI0_Click(sender As Object, e As EventArgs) Handles bI0.Click
        TombolIs(True)
        KunciIs(False)
        TambahIs = True
        KosongIs()
        pKet.Visible = True
    End Sub

    ''' <summary>
    ''' Edit mode keeps the loaded values and sets TambahIs to False.
    ''' </summary>
    Private Sub bI1_Click(sender As Object, e As EventArgs) Handles bI1.Click
        TombolIs(True)
        KunciIs(False)
        TambahIs = False
        pKet.Visible = True
    End Sub
End Class
