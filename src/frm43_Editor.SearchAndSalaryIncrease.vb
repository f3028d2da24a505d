' Handles three parts of the employee editor: saving, cancelling and deleting structural training
' (rwdiklat) rows, searching employees into DGV0, and adding or editing periodic salary increase
' (rwberkala) rows. The search binds tKey to the NIP of the current DGV0 row, and every history
' load and insert here uses tKey.Text, so the selected grid row decides whose history is touched.
' Each history section follows the same cycle. An add or edit button unlocks the inputs and sets
' or leaves the Plus flag. The save button then builds an INSERT or UPDATE from that flag, runs it
' through Eksekusi, reloads the grid and tries to return to the saved position. SetArrayKGB must
' run before any KGB method, because they all index the txKGB, cbKGB, dtKGB and btKGB arrays it
' builds.
Partial Public Class frm43_Editor
    Inherits Form

#Region "Riwayat Diklat_Struktural(9)"
    '========RIWAYAT DIKLATSTRUKTURAL
    Private Sub btLatPim2_Click(sender As System.Object, e As System.EventArgs) Handles btLatPim2.Click
        Dim Query As String = ""
        '**** CEK KEKOSONGAN ***
        For s = 0 To 5
            If s > 0 Then
                If Trim(txLatPim(s).Text) = "" Then
                    MsgBox("Data tdk boleh kosong !", MsgBoxStyle.Critical, "DATA KOSONG")
                    txLatPim(s).Focus()
                    Exit Sub
                End If
            End If

            If s < 3 Then
                ' A picker still showing today's date is treated as never set, so a training dated
                ' today is rejected.
                If dtLatPim(s).Value = DateValue(Now()) Then
                    MsgBox("Tanggal STTB tdk boleh kosong/salah !", MsgBoxStyle.Critical, "DATA KOSONG")
                    dtLatPim(s).Focus()
                    Exit Sub
                End If
            End If

        Next
        '**** CEK KEKOSONGAN ***
        If PlusLatPIM Then
            ' On insert the position to return to is the current row count, e.g. 4 rows give
            ' position 4, the index a fifth row would have after the reload.
            If DGVLatPim.RowCount <> 0 Then
                PosLatpIM = DGVLatPim.RowCount
            Else
                PosLatpIM = 0
            End If

            ' cbLatPim lists refdiklatstr's names in code order, so the chosen item's position
            ' plus one is its lat_kodlat code.
            Query = "INSERT INTO rwdiklat (lat_pnsnip,lat_kodlat,lat_lokasi,lat_instansi,lat_angkat,lat_sttpp,lat_jmljam,lat_tmtlat,lat_mulai,lat_selesai,lat_creaby,lat_creadt) " & _
                              "VALUES('" & SaveSQL(tKey.Text) & "','" & SaveSQL(CStr(cbLatPim.Items.IndexOf(cbLatPim.Text) + 1)) & "','" & SaveSQL(txLatPim(1).Text) & "','" & SaveSQL(txLatPim(2).Text) & "','" & SaveSQL(txLatPim(3).Text) & "','" & SaveSQL(txLatPim(4).Text) & "'," & Desimal(txLatPim(5).Text) & "," & _
                              "'" & Format(dtLatPim0.Value, "yyyy-MM-dd") & "','" & Format(dtLatPim1.Value, "yyyy-MM-dd") & "','" & Format(dtLatPim2.Value, "yyyy-MM-dd") & "','" & SaveSQL(Pengguna(1)) & "','" & Format(Now, "yyyy-MM-dd") & "')"
        Else
            ' On update the current row's index is kept so the reload can return to the same row.
            PosLatpIM = bsLatPim.Position
            ' Only the row whose lat_id is in txLatPim(0) is updated; lat_kodlat is derived from
            ' the combo position exactly as in the insert.
            Query = "UPDATE rwdiklat SET lat_kodlat = '" & SaveSQL(CStr(cbLatPim.Items.IndexOf(cbLatPim.Text) + 1)) & "', " & _
                   "lat_lokasi = '" & SaveSQL(txLatPim(1).Text) & "', " & _
                   "lat_instansi = '" & SaveSQL(txLatPim(2).Text) & "', " & _
                   "lat_angkat = '" & SaveSQL(txLatPim(3).Text) & "', " & _
                   "lat_sttpp = '" & SaveSQL(txLatPim(4).Text) & "', " & _
                   "lat_jmljam = " & Desimal(txLatPim(5).Text) & ", " & _
                   "lat_tmtlat = '" & Format(DateValue(dtLatPim(0).Value), "yyyy-MM-dd") & "', " & _
                   "lat_mulai = '" & Format(DateValue(dtLatPim(1).Value), "yyyy-MM-dd") & "', " & _
                   "lat_selesai = '" & Format(DateValue(dtLatPim(2).Value), "yyyy-MM-dd") & "', " & _
                   "lat_updtby = '" & SaveSQL(Pengguna(1)) & "', " & _
                   "lat_updtdt= '" & Format(DateValue(Now), "yyyy-MM-dd") & "' " & _
                   "WHERE lat_id = " & Desimal(txLatPim(0).Text)
        End If

        Eksekusi(Query)

        setBtnRw(btLatPim, True)
        SetIsiPim(True)
        DGVLatPim.Enabled = True

        ' Clearing PlusLatPIM puts the next save back into UPDATE mode until an add action sets it
        ' again.
        PlusLatPIM = False
        MsgBox("Data berhasil tersimpan!", MsgBoxStyle.Information, "SUKSES!!!")
        ' The training list and then LoadPer are both reloaded from the database after the write.
        LoadLatPim(tKey.Text)

        LoadPer(tKey.Text)
        ' Any exception from restoring the position is ignored; the data is already written by
        ' this point.
        Try
            bsLatPim.Position = PosLatpIM
        Catch ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' Cancel leaves add mode and reloads from the database, which discards whatever was typed into
    ''' the bound inputs.
    ''' </summary>
    Private Sub btLatPim3_Click(sender As System.Object, e As System.EventArgs) Handles btLatPim3.Click
        PlusLatPIM = False
        SetIsiPim(True)
        LoadLatPim(tKey.Text)

        setBtnRw(btLatPim, True)
        DGVLatPim.Enabled = True
        tLatPim1.Focus()
    End Sub

    Private Sub btLatPim4_Click(sender As System.Object, e As System.EventArgs) Handles btLatPim4.Click
        ' Deleting needs authority code 010902 for the user in Pengguna(1); the prompt names the
        ' training shown in tLatPim1, and the row is removed by the lat_id in tLatPim0.
        If CekOtoritas(Pengguna(1), "010902") Then
            If MsgBox("Apakah anda akan menghapus Diklat " & tLatPim1.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = vbYes Then
                Eksekusi("DELETE FROM rwdiklat WHERE lat_id = " & Desimal(tLatPim0.Text))
                LoadLatPim(tKey.Text)
            End If
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", 64)
            Exit Sub
        End If
    End Sub
#End Region
#Region "BANTUAN"

    ''' <summary>
    ''' Sets the module-level Jendela and Cari values and clears tC0 before opening frmBantu; an
    ''' empty tC0 does not reach the 18-character length that starts a search.
    ''' </summary>
    Private Sub btnC0_Click(sender As System.Object, e As System.EventArgs) Handles btnC0.Click
        Jendela = "editor"
        Cari = "02"
        tC0.Text = ""
        frmBantu.Show()
    End Sub

    ''' <summary>
    ''' Builds the WHERE filter from the inputs and reloads tPNS: an NIP in tC0 wins and narrows the
    ''' list to one employee, otherwise it lists employees whose pns_kedhuk starts with '0',
    ''' optionally limited to the unit code in tC1.
    ''' </summary>
    Private Sub CariData()
        Dim Query As String = ""
        Dim Saringan As String = ""
        ' With an exact NIP the other criteria are cleared and the name filter TC3 is disabled,
        ' since the result is at most one person.
        If tC0.Text <> "" Then
            Saringan = "AND pns_pnsnip = '" & SaveSQL(tC0.Text) & "'"
            tC1.Text = ""
            tC2.Text = ""
            TC3.Text = ""
            TC3.Enabled = False
        Else

            If tC1.Text = "" Then
                Saringan = "AND substring(pns_kedhuk from 1 for 1) = '0'"

            Else
                Saringan = "AND substring(pns_kedhuk from 1 for 1) = '0' AND b.kdinsduk = '" & SaveSQL(tC1.Text) & "'"
            End If
            TC3.Text = ""
            TC3.Enabled = True
        End If

        ' Aliases a to e fix the column order that the width, header and binding code below
        ' depends on; a is the NIP and e, the unit code, is hidden.
        Query = "SELECT a.pns_pnsnip as a,fullname(a.pns_glrdpn,a.pns_pnsnam,a.pns_glrblk) as b,a.pns_namjab as c,b.nminsduk as d,b.kdinsduk as e FROM dbpns a,refunkerdetil b where a.pns_unitor = b.kdunker " & Saringan & " Order by b.kdinsduk, pns_golru desc, pns_statpn desc,pns_tmtgol asc,pns_kodesl asc, pns_thnker desc, pns_blnker desc,pns_jnsjab asc, pns_tgllhrdt asc"
        tPNS = New DataTable
        SetTabelPG(tPNS, Query)
        If tPNS.Rows.Count <> 0 Then
            sPNS = New BindingSource
            sPNS.DataSource = tPNS
            With DGV0
                .DataSource = sPNS
                .Columns(0).Width = 120
                .Columns(1).Width = 200
                .Columns(2).Width = 200
                .Columns(3).Width = 150
                .Columns(4).Visible = False
                .Columns(0).HeaderText = "NIP"
                .Columns(1).HeaderText = "NAMA"
                .Columns(2).HeaderText = "JABATAN"
                .Columns(3).HeaderText = "UNITOR"
            End With
            GridColor(DGV0)
            tKey.DataBindings.Clear()
            ' Binding tKey to column a makes the NIP of whichever DGV0 row is current flow into
            ' tKey, which the history loaders and inserts use as the employee key.
            tKey.DataBindings.Add(New Binding("Text", sPNS, "a", True))
        Else
            ' With no rows, tPNS is left empty while DGV0 keeps its earlier source, so
            ' TC3_TextChanged will then refuse to filter.
            MsgBox("Data tidak ada!", 64)
        End If
    End Sub
    Private Sub btnTampil0_Click(sender As System.Object, e As System.EventArgs) Handles btnTampil0.Click
        CariData()
    End Sub

    Private Sub tC0_TextChanged(sender As System.Object, e As System.EventArgs) Handles tC0.TextChanged
        ' An NIP is searched automatically once 18 characters are typed, the same length btKGB0
        ' and btKGB1 require of tx00.
        If Len(tC0.Text) = 18 Then CariData()
    End Sub

    Private Sub tC2_TextChanged(sender As System.Object, e As System.EventArgs) Handles tC2.TextChanged
        ' A value in tC2 clears tC0 so CariData takes the unit path instead of the NIP path; tC2
        ' itself is not part of the query.
        If tC2.Text <> "" Then
            tC0.Text = ""
            CariData()
        End If
    End Sub

    Private Sub TC3_TextChanged(sender As System.Object, e As System.EventArgs) Handles TC3.TextChanged
        ' Filters the loaded rows in memory on the name column b, with % on both sides so any name
        ' containing the text matches; an empty box removes the filter.
        If tPNS.Rows.Count <> 0 Then
            If TC3.Text = "" Then
                sPNS.Filter = ""
            Else
                sPNS.Filter = "b LIKE '%" & LikeText(TC3.Text) & "%'"
            End If

            DGV0.DataSource = sPNS
        Else
            MsgBox("Silahkan cari unit kerja terlebih dahulu!, Klik Cari", vbOKOnly & vbInformation, "KLIK CARI")
        End If
    End Sub
#End Region
#Region "KGB(6)"
    '=======KGB

    Private Sub IsiComboKGB()
        ' trGolKGB also serves as the lookup table for tKGB1_TextChanged, so it must be loaded
        ' before a grade code is entered.
        trGolKGB = New DataTable
        SetTabelPG(trGolKGB, "select kd_gol as a,nm_gol as b,nm_pkt as c FROM golru order by kd_gol")
        cbKGB0.DataSource = trGolKGB
        cbKGB0.ValueMember = "a"
        cbKGB0.DisplayMember = "b"
    End Sub
    Private Sub tKGB1_TextChanged(sender As System.Object, e As System.EventArgs) Handles tKGB1.TextChanged
        If tKGB1.Text <> "" Then
            ' Column 1 of trGolKGB is the grade name and column 2 the rank name, following the
            ' column order in IsiComboKGB's SELECT.
            cbKGB(0).Text = FindValue(trGolKGB, "a = '" & tKGB1.Text & "'", 1)
            txKGB(2).Text = FindValue(trGolKGB, "a = '" & tKGB1.Text & "'", 2)
        End If

        ' A disabled btKGB0 is taken as the sign that add or edit is in progress, so the salary is
        ' recalculated only then and not while a bound row is just being shown.
        If btKGB0.Enabled = False Then
            If tKGB4.Text <> "" And tKGB1.Text <> "" Then tKGB6.Text = GajiPokok(tKGB1.Text, Desimal(tKGB4.Text), tx08.Text)
        End If
    End Sub

    ''' <summary>
    ''' Handles both the year and month boxes, but only tKGB1 and the years in tKGB4 go into
    ''' GajiPokok along with tx08, so a change in months reruns the same calculation; with no years
    ''' or grade the salary becomes 0.
    ''' </summary>
    Private Sub tKGB5_TextChanged(sender As System.Object, e As System.EventArgs) Handles tKGB5.TextChanged, tKGB4.TextChanged
        If btKGB0.Enabled = False Then
            If tKGB4.Text <> "" And tKGB1.Text <> "" Then
                tKGB6.Text = GajiPokok(tKGB1.Text, Desimal(tKGB4.Text), tx08.Text)
            Else
                tKGB6.Text = "0"
            End If
        End If

    End Sub

    ''' <summary>
    ''' True unlocks all seven text boxes and both combos and pickers; only indices below 2 are used
    ''' for cbKGB and dtKGB because those arrays hold two controls.
    ''' </summary>
    Private Sub KunciKGB(st As Boolean)
        For s = 0 To 6

            txKGB(s).ReadOnly = Not (st)
            If s < 2 Then
                cbKGB(s).Enabled = st
                dtKGB(s).Enabled = st
            End If

        Next
    End Sub
    Private Sub KosongKGB()
        For s = 0 To 6
            txKGB(s).Text = ""
            If s < 2 Then
                cbKGB(s).Text = ""
                dtKGB(s).Value = Now
            End If

        Next

        ' After clearing, the grade code is seeded from cb3's selected value, which raises
        ' tKGB1_TextChanged and fills in the grade and rank names.
        tKGB1.Text = cb3.SelectedValue
    End Sub
    Private Sub SetArrayKGB()
        ' Array positions match the columns bound in SetBindingKGB: 0 id, 1 grade code, 2 rank, 3
        ' SK number, 4 years, 5 months, 6 basic salary.
        txKGB = New TextBox() {tKGB0, tKGB1, tKGB2, tKGB3, tKGB4, tKGB5, tKGB6}
        btKGB = New Button() {btKGB0, btKGB1, btKGB2, btKGB3, btKGB4}
        dtKGB = New DateTimePicker() {dtKGB0, dtKGB1}
        cbKGB = New ComboBox() {cbKGB0, cbKGB1}
        IsiComboKGB()
    End Sub

    Private Sub LoadKGB(xNIP As String)
        Me.Cursor = Cursors.WaitCursor
        tbKGB = New DataTable
        ' Aliases a to k fix the column order that SetBindingKGB and SetDGVKGB index by; rows come
        ' sorted by grade code, then TMT date.
        Dim Query As String = "SELECT x.idbrkl AS a,y.nm_gol as b,x.gol as c,y.nm_pkt as d,x.skbrkl as e,x.tmtbrkl as f,x.tglbrkl as g,x.mkth as h,x.mkbl as i,x.pokokbrkl as j,x.pejabat as k FROM rwberkala x LEFT JOIN golru y ON x.gol = y.kd_gol WHERE x.nip =  '" & SaveSQL(xNIP) & "' ORDER BY gol,tmtbrkl"
        SetTabelPG(tbKGB, Query)
        If tbKGB.Rows.Count = 0 Then
            SetBindingKGB(False)
            KosongTxt(txKGB)
            DGVkgb.DataSource = Nothing
            Cursor = Cursors.Default
            lblKGB.Text = "Jumlah : 0 baris"

        Else
            SetBindingKGB(True)
            Cursor = Cursors.Default
            lblKGB.Text = "Jumlah : " & DGVkgb.RowCount & " baris"
        End If


        setBtnRw(btKGB, True)
        DGVkgb.Enabled = True

        ' Every load ends with the inputs read-only, whatever state the caller left them in.
        KunciKGB(False)
    End Sub

    Private Sub SetBindingKGB(stat As Boolean)
        For s = 0 To 6
            ' Old bindings are removed first because binding the same control property twice
            ' raises an exception, and the new BindingSource starts at the first row.
            txKGB(s).DataBindings.Clear()
            If s < 2 Then
                cbKGB(s).DataBindings.Clear()
                dtKGB(s).DataBindings.Clear()
            End If
        Next

        bsKGB = New BindingSource
        bsKGB.DataSource = Nothing

        DGVkgb.DataSource = Nothing

        If stat Then

            bsKGB.DataSource = tbKGB
            DGVkgb.DataSource = bsKGB
            SetDGVKGB()

            txKGB(0).DataBindings.Add(New Binding("Text", bsKGB, "a", True))
            cbKGB(0).DataBindings.Add(New Binding("Text", bsKGB, "b", True))
            txKGB(1).DataBindings.Add(New Binding("Text", bsKGB, "c", True))
            txKGB(2).DataBindings.Add(New Binding("Text", bsKGB, "d", True))
            txKGB(3).DataBindings.Add(New Binding("Text", bsKGB, "e", True))
            ' Today is the value shown when the date column is null.
            dtKGB(0).DataBindings.Add(New Binding("Value", bsKGB, "f", True, DataSourceUpdateMode.OnValidation, Today))
            dtKGB(1).DataBindings.Add(New Binding("Value", bsKGB, "g", True, DataSourceUpdateMode.OnValidation, Today))
            txKGB(4).DataBindings.Add(New Binding("Text", bsKGB, "h", True))
            txKGB(5).DataBindings.Add(New Binding("Text", bsKGB, "i", True))
            txKGB(6).DataBindings.Add(New Binding("Text", bsKGB, "j", True))
            cbKGB(1).DataBindings.Add(New Binding("Text", bsKGB, "k", True))


        End If

    End Sub

    Private Sub SetDGVKGB()
        With DGVkgb
            ' Columns are touched only when rows exist; the hidden ones are the id a, the grade
            ' code c and the rank name d.
            If .RowCount <> 0 Then
                .Columns(0).Visible = False
                .Columns(1).Width = 40
                .Columns(2).Visible = False
                .Columns(3).Visible = False
                .Columns(4).Width = 120

                .Columns(5).Width = 70
                .Columns(6).Width = 70
                .Columns(7).Width = 30
                .Columns(8).Width = 30
                .Columns(9).Width = 80
                .Columns(10).Width = 150


                .Columns(1).HeaderText = "GOL"
                .Columns(4).HeaderText = "NO SK"
                .Columns(5).HeaderText = "TMT"
                .Columns(6).HeaderText = "TGL"
                .Columns(7).HeaderText = "TH"
                .Columns(8).HeaderText = "BK"
                .Columns(9).HeaderText = "GAJI POKOK"
                .Columns(10).HeaderText = "PEJABAT TTD"
                GridColor(DGVkgb)
            End If

        End With
    End Sub

    Private Sub btKGB0_Click(sender As System.Object, e As System.EventArgs) Handles btKGB0.Click
        ' Adding is allowed only when btPer0 is enabled and tx00 holds an 18-character NIP, and
        ' then only with authority 010601; PlusKGB makes the next save an INSERT.
        If btPer0.Enabled And Len(tx00.Text) = 18 Then
            If CekOtoritas(Pengguna(1), "010601") Then
                setBtnRw(btKGB, False)
                KosongKGB()
                KunciKGB(True)
                DGVkgb.Enabled = False
                tKGB1.Focus()

                PlusKGB = True
            Else
                MsgBox("Maaf anda tidak memiliki kewenangan !", 64)
                Exit Sub
            End If
        Else
            MsgBox("Data tidak ada / ON PROSES!", 64)
        End If

    End Sub

    Private Sub btKGB1_Click(sender As System.Object, e As System.EventArgs) Handles btKGB1.Click
        If btPer0.Enabled And Len(tx00.Text) = 18 Then
            ' Editing needs authority 010602 and leaves PlusKGB False, so the next save updates
            ' the row whose idbrkl is in txKGB(0).
            If CekOtoritas(Pengguna(1), "010602") Then
                setBtnRw(btKGB, False)
                DGVkgb.Enabled = False

                KunciKGB(True)
                tKGB1.Focus()
            Else
                MsgBox("Maaf anda tidak memiliki kewenangan !", 64)
                Exit Sub
            End If
        Else
            MsgBox("Data tidak ada / ON PROSES!", 64)
        End If

    End Sub

    Private Sub btKGB2_Click(sender As System.Object, e As System.EventArgs) Handles btKGB2.Click
        Dim Query As String = ""
        If PlusKGB Then
            If DGVkgb.RowCount <> 0 Then
                ' Same position rule as for training, e.g. 4 rows give position 4.
                PosKGB = DGVkgb.RowCount
            Else
                PosKGB = 0
            End If
            Query = "INSERT INTO rwberkala (nip,gol,skbrkl,tmtbrkl,tglbrkl,mkth,mkbl,pokokbrkl,pejabat,creaby,creadt) " & _
                   "VALUES ('" & SaveSQL(tKey.Text) & "', '" & SaveSQL(txKGB(1).Text) & "', '" & SaveSQL(txKGB(3).Text) & "', " & _
                   "'" & Format(dtKGB(0).Value, "yyyy-MM-dd") & "', '" & Format(dtKGB(1).Value, "yyyy-MM-dd") & "', " & _
                   "" & Desimal(txKGB(4).Text) & ", " & Desimal(txKGB(5).Text) & ", " & Desimal(txKGB(6).Text) & ", '" & SaveSQL(cbKGB(1).Text) & "', '" & SaveSQL(Pengguna(1)) & "', '" & Format(Now, "yyyy-MM-dd") & "')"
        Else
            Query = "UPDATE rwberkala SET gol='" & SaveSQL(txKGB(1).Text) & "', " & _
                   "skbrkl='" & SaveSQL(txKGB(3).Text) & "', " & _
                   "tmtbrkl='" & Format(dtKGB(0).Value, "yyyy-MM-dd") & "', " & _
                   "tglbrkl='" & Format(dtKGB(1).Value, "yyyy-MM-dd") & "', " & _
                   "mkth=" & Desimal(txKGB(4).Text) & ", " & _
                   "mkbl=" & Desimal(txKGB(5).Text) & ", " & _
                   "pokokbrkl=" & Desimal(txKGB(6).Text) & ", " & _
                   "pejabat='" & SaveSQL(cbKGB(1).Text) & "', " & _
                   "updtby='" & SaveSQL(Pengguna(1)) & "', " & _
                   "updtdt='" & Format(Now, "yyyy-MM-dd") & "' " & _
                   "WHERE idbrkl = " & Desimal(txKGB(0).Text)
        End If
        Eksekusi(Query)
        ' Total months of service from the saved row, e.g. 10 years and 4 months give 10*12+4 =
        ' 124.
        Dim rab As Integer = (Desimal(txKGB(4).Text) * 12) + Desimal(txKGB(5).Text)
        ' Only the first character of each grade code is compared. With the same leading digit,
        ' the years and months in dbpns are overwritten only when rab exceeds Mmk, e.g. 124
        ' against 120. With a higher leading digit they are overwritten regardless, and a lower
        ' one leaves dbpns unchanged.
        If Val(Mid(MGol, 1, 1)) = Val(Mid(txKGB(1).Text, 1, 1)) Then
            If rab > Mmk Then
                Query = "UPDATE dbpns set pns_thnker =" & Desimal(txKGB(4).Text) & ", pns_blnker =" & Desimal(txKGB(5).Text) & ", " & _
                       "pns_updtby ='" & SaveSQL(Pengguna(1)) & "', pns_updtdt ='" & Format(Now, "yyyy-MM-dd") & "' WHERE pns_pnsnip ='" & SaveSQL(tKey.Text) & "'"
                Eksekusi(Query)
            End If
        ElseIf Val(Mid(MGol, 1, 1)) < Val(Mid(txKGB(1).Text, 1, 1)) Then
            Query = "UPDATE dbpns set pns_thnker =" & Desimal(txKGB(4).Text) & ", pns_blnker =" & Desimal(txKGB(5).Text) & ", " & _
                   "pns_updtby ='" & SaveSQL(Pengguna(1)) & "', pns_updtdt ='" & Format(Now, "yyyy-MM-dd") & "' WHERE pns_pnsnip ='" & SaveSQL(tKey.Text) & "'"
            Eksekusi(Query)
        End If

        setBtnRw(btKGB, True)
        ' LoadKGB runs after this and locks the inputs again, so the form ends read-only.
        KunciKGB(True)
        DGVkgb.Enabled = True

        PlusKGB = False
        MsgBox("Data berhasil tersimpan!", MsgBoxStyle.Information, "SUKSES!!!")
        LoadKGB(tKey.Text)

        LoadPer(tKey.Text)
        Try
            bsKGB.Position = PosKGB
        Catch ex As Exception
        End Try


    End Sub

    ''' <summary>
    ''' Cancel leaves add mode and reloads, discarding typed values, and the inputs end locked.
    ''' </summary>
    Private Sub btKGB3_Click(sender As System.Object, e As System.EventArgs) Handles btKGB3.Click
        PlusKGB = False
        LoadKGB(tKey.Text)

        setBtnRw(btKGB, True)
        DGVkgb.Enabled = True
        KunciKGB(False)
        cbKGB(0).Focus()
    End Sub
#End Region


End Class
