' Loads one employee's record into arrays of text boxes, date pickers and combo boxes, turns coded
' fields into readable labels, and builds summary text boxes from the filled controls. A separate
' routine reads last month's daily attendance codes from another MySQL database and charts a count
' for each status. BtnUbah, BtnSimpan and BtnBatal switch between a locked view and an editable
' state, and SimpanLainnya writes back only the personal and identity fields that KunciLain
' unlocks. The search buttons set the shared Cari code, show frmBantu and disable this form.
Imports MySql.Data.MySqlClient
Partial Public Class frm11_Personal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal; for example
    ''' O'Neil becomes O''Neil.
    ''' </summary>
    Private Function SqlTeks(nilai As String) As String
        Return Replace(nilai, "'", "''")
    End Function

    '========================== PRESENSI
    Private Sub SetAbsen(nipe As String)
        Dim tAbsen As New DataTable
        Dim tYr As Integer = Year(Now)
        Dim tMon As Integer = Month(Now)
        Try
            ' Works out the previous month: January rolls back to December of the year before
            ' (January 2024 gives 2023 and 12), and any other month is simply decremented.
            If tMon = 1 Then
                tYr = tYr - 1
                tMon = 12
            Else
                tMon = tMon - 1
            End If
            Dim testKoneksi As String = ConnMySql(My.Settings.PresensiHost, "db_user", "<password_presensi>", My.Settings.PresensiPort, "daerah_absensi", True)
            ' The query and chart run only when ConnMySql returns exactly this text; on any other
            ' result the chart and label keep their earlier contents.
            If testKoneksi = "Koneksi berhasil" Then
                ' Reads the 31 day columns for that year, month (formatted by Bulan0) and NIP; the
                ' NIP is escaped with MySqlHelper.EscapeString.
                Dim strQ As String = "SELECT status_1,status_2,status_3,status_4,status_5,status_6,status_7,status_8,status_9,status_10,status_11,status_12,status_13,status_14,status_15,status_16,status_17,status_18,status_19,status_20,status_21,status_22,status_23,status_24,status_25,status_26,status_27,status_28,status_29,status_30,status_31 FROM com_shift_kerja WHERE thn = '" & tYr & "' AND bln = '" & Bulan0(tMon) & "' AND nip = '" & MySqlHelper.EscapeString(nipe) & "'"
                BukaTabelMySql(tAbsen, strQ)
                Dim tChart As New DataTable
                tChart.Columns.Add("stat", GetType(String))
                tChart.Columns.Add("jml", GetType(Integer))
                ' Counters for five statuses: slots 0 to 3 count codes "1" to "4" and slot 4
                ' counts code "6"; code "5", empty cells and any other value are not counted.
                Dim st(4) As Integer
                st(0) = 0 : st(1) = 0 : st(2) = 0 : st(3) = 0 : st(4) = 0
                If tAbsen.Rows.Count <> 0 Then
                    ' Only the first returned row is read, and columns 0 to 30 are the days in
                    ' query order; for example the codes 1,1,2,6 with the rest empty give Hadir 2,
                    ' Terlambat 1 and TK 1.
                    For i As Integer = 0 To 30
                        Select Case tAbsen.Rows(0).Item(i).ToString
                            Case "1"
                                st(0) += 1
                            Case "2"
                                st(1) += 1
                            Case "3"
                                st(2) += 1
                            Case "4"
                                st(3) += 1
                            Case "6"
                                st(4) += 1
                        End Select
                    Next
                    tChart.Rows.Add("Hadir", st(0))
                    tChart.Rows.Add("Terlambat", st(1))
                    tChart.Rows.Add("PC", st(2))
                    tChart.Rows.Add("TPC", st(3))
                    tChart.Rows.Add("TK", st(4))
                End If
                ' tChart has rows only when a shift record was found, and then exactly five, which
                ' the colouring by point index 0 to 4 below depends on.
                If tChart.Rows.Count <> 0 Then
                    Chart2.DataSource = tChart
                    Chart2.Series("Series1").XValueMember = "stat"
                    Chart2.Series("Series1").YValueMembers = "jml"
                    Chart2.Series("Series1").IsValueShownAsLabel = True
                    Chart2.ChartAreas(0).AxisX.MajorGrid.Enabled = False
                    Chart2.ChartAreas(0).AxisY.MajorGrid.Enabled = False
                    Chart2.ChartAreas(0).BackColor = Color.Transparent
                    ' Points exist only after DataBind, so the colours must be set after this
                    ' call.
                    Chart2.DataBind()
                    Chart2.Series(0).Points(0).Color = Color.FromArgb(108, 202, 202)
                    Chart2.Series(0).Points(1).Color = Color.FromArgb(255, 109, 96)
                    Chart2.Series(0).Points(2).Color = Color.FromArgb(248, 212, 72)
                    Chart2.Series(0).Points(3).Color = Color.FromArgb(88, 199, 242)
                    Chart2.Series(0).Points(4).Color = Color.FromArgb(34, 139, 34)
                End If
                tChart = Nothing
                ' tMon already holds the adjusted month here, so the label names the month that
                ' was charted.
                lblPresensi.Text = "Rekap Presensi Elektronik Bulan " & NamaBulan(tMon)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            tAbsen = Nothing
        Finally
            ' ConnMySql is called again with the second settings whether or not the first
            ' connection succeeded, and also after an exception above.
            ConnMySql(My.Settings.PresensiAdminHost, "db_user", "<password_admin>", My.Settings.PresensiAdminPort, "daerah_absensi", True)
        End Try
        tAbsen = Nothing
    End Sub
    '==========================
    Private Sub Tampilkan()
        Dim nip As String = nipPns
        ' The comma joins to golru, kablahir, agama, tingkatdik, penddk, refunkerdetil and kedhuk
        ' are inner joins, so an employee without a match in any of them returns no row; the
        ' lookups in the derived tables g, j, k and l use left joins and may be null. The row is
        ' filtered by Pengguna(0). TampilData reads columns by position, so the select order must
        ' stay as it is: 0 to 29 for text, 30 to 37 for dates and 38 to 43 for combo boxes.
        Dim Sql As String = "SELECT a.pns_pnsnip, a.pns_niplama, a.pns_glrdpn, fullname(a.pns_glrdpn,a.pns_pnsnam,a.pns_glrblk) as pns_pnsnam, a.pns_glrblk, CONCAT(c.lhr_namkab,', ',a.pns_tgllhrdt) AS lhr_namkab, CONCAT(a.pns_prajab,', ',a.pns_tglprajab) as pns_prajab, CONCAT(f.nm_penddk,', ',a.pns_thnlls) AS nm_penddk, unor_detil(a.pns_unitor) as nmunker, a.pns_namjab, b.nm_pkt, a.pns_nospmt, a.pns_jmlank, a.pns_goldar, a.pns_alamat, g.lok_nmkel, g.lok_nmkec, g.lok_nmkab, a.pns_kodpos, a.pns_telp, a.pns_kpe, a.pns_askes, a.pns_karpeg, a.pns_npwp, a.pns_taspen, a.pns_ktp, k.tgsgur, a.pns_nrg, l.pnsks, a.pns_nuptk, a.pns_tgllhrdt, a.pns_tmtcpn, a.pns_tmtpns, a.pns_tmtgol, a.pns_tglprajab, a.pns_tmttgs, a.pns_tmttgstam, a.pns_tglnpwp, i.ked_kednam, e.nm_tkdik, f.nm_penddk, j.esnm, b.nm_gol, d.nm_agama, a.pns_statpn, a.pns_pnssex, a.pns_jnsjab, a.pns_golawl, a.pns_stswin, a.pns_kodalm, a.pns_tgsgrds, a.pns_unitor, h.nm2, h.nm3 FROM dbpns a, golru b, kablahir c,agama d, tingkatdik e,penddk f, refunkerdetil h, kedhuk i, (SELECT ff.pns_pnsnip as dsnip, gg.lok_nmkel, gg.lok_nmkec, gg.lok_nmkab FROM dbpns ff left join lokasi gg on ff.pns_kodalm = gg.lok_nokel) g,(SELECT aa.pns_pnsnip as esnip, bb.ech_echnam as esnm FROM dbpns aa left join eselon bb on aa.pns_kodesl = bb.ech_echcod) j, (SELECT cc.pns_pnsnip as nipgur, dd.guru_nmtgs as tgsgur FROM public.dbpns cc LEFT JOIN tgsguru dd ON cc.pns_tgsgrds = dd.guru_idtgs) k, (SELECT x.pns_pnsnip as tamnip, y.tam_namtam as pnsks FROM dbpns x left join tgstam y on x.pns_tgstam = y.tam_kdtam) l WHERE a.pns_temlhr = c.lhr_kodkab And a.pns_pnsagm = d.kd_agama And a.pns_tktdik = e.kd_tkdik And a.pns_penddk = f.kd_penddk And a.pns_golru = b.kd_gol AND a.pns_pnsnip = g.dsnip AND a.pns_unitor = h.kdunker AND a.pns_pnsnip = j.esnip AND a.pns_pnsnip = k.nipgur AND a.pns_kedhuk = i.ked_kedkod AND a.pns_pnsnip = l.tamnip AND a.pns_pnsnip = '" & SqlTeks(Pengguna(0)) & "'"
        tUtama = New DataTable
        ' Fills the shared tUtama, which TampilData and btnCariGr_Click both read.
        SetTabel(tUtama, Sql, "PNS")
    End Sub
    Private Sub TampilData()
        ' Reloads tUtama on every call; the code below reads Rows(0) directly, so the query must
        ' return a row.
        Tampilkan()
        Dim tU As DataTable = tUtama
        For i = 0 To 29 'Textbox 0 s/d 29
            If Not IsDBNull(tU.Rows(0).Item(i).ToString) Then
                ' Semicolons in stored values are shown as commas.
                TB(i).Text = Replace(tU.Rows(0).Item(i).ToString, ";", ",")
            Else
                TB(i).Text = ""
            End If
            If i < 8 Then 'Datepicker 0 s/d 7
                Dt(i).Format = DateTimePickerFormat.Custom
                Dt(i).CustomFormat = "dd/MM/yyyy"
                ' Date columns 30 to 37 (pns_tgllhrdt through pns_tglnpwp) feed Dt(0) to Dt(7); a
                ' value that is not a date hides the picker and leaves it set to today.
                If IsDate(tU.Rows(0).Item(i + 30)) Then
                    Dt(i).Value = tU.Rows(0).Item(i + 30)
                    Dt(i).Visible = True
                Else
                    Dt(i).Value = DateValue(Now)
                    Dt(i).Visible = False
                End If
            End If
            If i < 6 Then 'Combobox 0 s/d 5
                ' Columns 38 to 43 (ked_kednam, nm_tkdik, nm_penddk, esnm, nm_gol, nm_agama) fill
                ' Cb(0) to Cb(5).
                Cb(i).Text = tU.Rows(0).Item(i + 38).ToString
            End If
        Next
        'Status Pegawai 1 CPNS 2 PNS
        If Not IsDBNull(tU.Rows(0).Item("pns_statpn").ToString) Then
            ' Any status other than "1" or "2", including an empty one, is shown as PPPK.
            If tU.Rows(0).Item("pns_statpn").ToString = "1" Then
                cb00.Text = "CPNS"
            ElseIf tU.Rows(0).Item("pns_statpn").ToString = "2" Then
                cb00.Text = "PNS"
            Else
                cb00.Text = "PPPK"
            End If
        Else
            cb00.Text = ""
        End If
        If Not IsDBNull(tU.Rows(0).Item("nm2").ToString) Then
            tUnor2.Text = tU.Rows(0).Item("nm2").ToString
        Else
            tUnor2.Text = ""
        End If
        If Not IsDBNull(tU.Rows(0).Item("nm3").ToString) Then
            tUnor3.Text = tU.Rows(0).Item("nm3").ToString
        Else
            tUnor3.Text = ""
        End If

        ' Any value other than "L", including empty, is shown as Perempuan.
        If tU.Rows(0).Item("pns_pnssex").ToString = "L" Then
            cb02.Text = "Laki-laki"
        Else
            cb02.Text = "Perempuan"
        End If
        If Not IsDBNull(tU.Rows(0).Item("pns_stswin").ToString) Then
            ' Spaces are removed before matching, so " 1" reads as Kawin; any value other than 0
            ' or 1, including empty, shows Janda/Duda.
            Select Case Replace(tU.Rows(0).Item("pns_stswin").ToString, " ", "")
                Case "0"
                    cb09.Text = "Tidak Kawin"
                Case "1"
                    cb09.Text = "Kawin"
                Case Else
                    cb09.Text = "Janda/Duda"
            End Select
        End If
        If Not IsDBNull(tU.Rows(0).Item("pns_golawl").ToString) Then
            ' Golru converts the initial rank code into its display text.
            cb07.Text = Golru(tU.Rows(0).Item("pns_golawl").ToString)
        Else
            cb07.Text = ""
        End If
        If Not IsDBNull(tU.Rows(0).Item("esnm").ToString) Then
            cb05.Text = JenisJabatanASN(tU.Rows(0).Item("esnm").ToString)
        Else
            cb05.Text = ""
        End If

        If Not IsDBNull(tU.Rows(0).Item("pns_tgsgrds").ToString) Then
            ' The raw task and village codes are kept here because SimpanLainnya saves these
            ' codes, not the display names.
            txtIdGuru.Text = tU.Rows(0).Item("pns_tgsgrds").ToString
        Else
            txtIdGuru.Text = ""
        End If
        If Not IsDBNull(tU.Rows(0).Item("pns_kodalm").ToString) Then
            txtIdKel.Text = tU.Rows(0).Item("pns_kodalm").ToString
        Else
            txtIdKel.Text = ""
        End If
        tU = Nothing
        ' The photo is looked up by the NIP held in TB(0).
        SetFoto(TB(0).Text.ToString, pic) '=== Foto
        txtJab.Text = cb05.Text & ", " & cb06.Text
        txtDikCpns.Text = cb03.Text
        txtCPNS.Text = cb07.Text & ", TMT " & Format(DtPik2.Value, "yyyy-MM-dd")
        txtSex.Text = cb02.Text
        txtStatPeg.Text = cb00.Text
        txtKedHuk.Text = cb01.Text
        ' A picker showing today's date is treated as holding no date, so the PNS field is left
        ' blank instead of showing today.
        If DateValue(DtPik3.Value) <> DateValue(Now) Then
            txtPNS.Text = Format(DtPik3.Value, "yyyy-MM-dd")
        Else
            txtPNS.Text = ""
        End If
        txtPkt.Text = txt10.Text & ", Gol Ruang " & cb08.Text & ", TMT " & Format(DtPik4.Value, "yyyy-MM-dd")
        txtSPMT.Text = txt11.Text & ", TMT " & Format(DtPik6.Value, "yyyy-MM-dd")
        txtTgsTam.Text = txt28.Text & ", TMT " & Format(DtPik7.Value, "yyyy-MM-dd")
    End Sub
    ''' <summary>
    ''' With Key True, text boxes 0 to 11 become read-only and combo boxes 0 to 10 and pickers 0 to
    ''' 7 are disabled, while txt19, the photo and the search buttons get the opposite state.
    ''' </summary>
    Private Sub Kunci(Key As Boolean)
        For i = 0 To 11
            TB(i).ReadOnly = Key
            If i < 11 Then
                Cb(i).Enabled = Not Key
            End If
            If i < 8 Then
                Dt(i).Enabled = Not Key
            End If
        Next
        txt19.ReadOnly = Not Key
        pic.Enabled = Key
        btnCariGr.Enabled = Key
        btnCariDs.Enabled = Key
    End Sub
    Private Sub KunciLain(ByVal key As Boolean)
        ' Text boxes 12 to 29 are the fields SimpanLainnya writes; the search buttons are hidden
        ' whenever these fields are locked.
        For i = 12 To 29
            TB(i).ReadOnly = key
        Next
        cb09.Enabled = Not key
        cb10.Enabled = Not key
        DtPik7.Enabled = Not key
        DtPik8.Enabled = Not key
        btnCariDs.Visible = Not key
        btnCariGr.Visible = Not key
    End Sub
    Private Sub SimpanLainnya()
        Try
            ' A single UPDATE keyed by txt0: text goes through SqlTeks and the child count through
            ' Desimal. Marital status is stored as the combo index, which matches the 0/1 decoding
            ' in TampilData. Religion is stored as the index plus one, so the first item saves as
            ' 1. The editor from Pengguna(1) and today's date are recorded as well.
            Eksekusi("UPDATE dbpns SET pns_stswin ='" & cb09.SelectedIndex.ToString & "', pns_jmlank ='" & Desimal(txt12.Text.ToString) & "', pns_pnsagm ='" & Desimal(cb10.SelectedIndex.ToString) + 1 & "', pns_goldar ='" & SqlTeks(txt13.Text.ToString) & "', pns_alamat ='" & SqlTeks(txt14.Text.ToString) & "', pns_kodalm ='" & SqlTeks(txtIdKel.Text.ToString) & "', pns_kodpos ='" & SqlTeks(txt18.Text.ToString) & "', pns_telp ='" & SqlTeks(txt19.Text.ToString) & "', pns_kpe ='" & SqlTeks(txt20.Text.ToString) & "', pns_askes ='" & SqlTeks(txt21.Text.ToString) & "', pns_karpeg ='" & SqlTeks(txt22.Text.ToString) & "', pns_npwp ='" & SqlTeks(txt23.Text.ToString) & "', pns_taspen ='" & SqlTeks(txt24.Text.ToString) & "', pns_ktp ='" & SqlTeks(txt25.Text.ToString) & "', pns_tgsgrds ='" & SqlTeks(txtIdGuru.Text.ToString) & "', pns_nuptk ='" & SqlTeks(txt29.Text.ToString) & "', pns_nrg ='" & SqlTeks(txt27.Text.ToString) & "', pns_updtby ='" & SqlTeks(Pengguna(1)) & "', pns_updtdt ='" & Format(DateValue(Now), "yyyy-MM-dd") & "' where pns_pnsnip ='" & SqlTeks(txt0.Text.ToString) & "'")
            MsgBox("Data telah tersimpan", MsgBoxStyle.Information, "SUKSES")
        Catch ex As Exception
            ' Any exception, from the database or from conversion, shows the same generic failure
            ' message, and nothing is retried.
            MsgBox("Gagal menyimpan, cek isian dan koneksi jaringan", MsgBoxStyle.Information, "GAGAL")
        End Try
    End Sub

    Private Sub btnCariGr_Click(sender As System.Object, e As System.EventArgs) Handles btnCariGr.Click
        ' Only a unit that KodeSekolah maps to a non-empty school code may pick a teaching task.
        If KodeSekolah(tUtama.Rows(0).Item("pns_unitor").ToString) = "" Then
            MsgBox("Unit Kerja bukan di Sekolah !", MsgBoxStyle.Information, "BUKAN GURU")
        Else
            KodeSekolah(Pengguna(4))
            ' Cari tells frmBantu which lookup to run; this form is disabled while the helper is
            ' shown.
            Cari = "04"
            frmBantu.Show()
            frmBantu.txt1.Focus()
            Me.Enabled = False
        End If
    End Sub

    Private Sub btnCariDs_Click(sender As System.Object, e As System.EventArgs) Handles btnCariDs.Click
        Cari = "05"
        frmBantu.Show()
        frmBantu.txt1.Focus()
        Me.Enabled = False
    End Sub

    Private Sub BtnUbah_Click(sender As System.Object, e As System.EventArgs) Handles BtnUbah.Click
        ' Enters edit mode: Ubah is disabled, Simpan and Batal are enabled, and the fields written
        ' on save are unlocked.
        AturBtn(False)
        KunciLain(False)
        Tambah = False
    End Sub

    Private Sub BtnSimpan_Click(sender As System.Object, e As System.EventArgs) Handles BtnSimpan.Click
        ' The form is relocked after the save attempt whether or not it succeeded.
        SimpanLainnya()
        AturBtn(True)
        KunciLain(True)
    End Sub

    Private Sub BtnBatal_Click(sender As System.Object, e As System.EventArgs) Handles BtnBatal.Click
        ' Cancel relocks without reloading, so edited text stays on screen until TampilData runs
        ' again.
        AturBtn(True)
        KunciLain(True)
        Tambah = False
    End Sub

    ''' <summary>
    ''' Ubah is enabled only outside edit mode, and Simpan and Batal only inside it.
    ''' </summary>
    Private Sub AturBtn(aktif As Boolean)
        BtnUbah.Enabled = aktif
        BtnSimpan.Enabled = Not aktif
        BtnBatal.Enabled = Not aktif
    End Sub

    Private Sub lblCetakDRH_MouseEnter(sender As Object, e As System.EventArgs) Handles lblCetakDRH.MouseEnter
        ' Hover highlight; MouseLeave restores LightSteelBlue.
        lblCetakDRH.BackColor = Color.DarkSlateGray
    End Sub

    Private Sub lblCetakDRH_MouseLeave(sender As Object, e As System.EventArgs) Handles lblCetakDRH.MouseLeave
        lblCetakDRH.BackColor = Color.LightSteelBlue
    End Sub

    Private Sub lblCetakDRH_Click(sender As System.Object, e As System.EventArgs) Handles lblCetakDRH.Click
        ' The report data is prepared and NipFotoCetak is set from the current NIP before the
        ' report form is shown.
        RptDataUtama()
        NipFotoCetak = txt0.Text

        frmRptDRH.Show()
    End Sub
End Class
