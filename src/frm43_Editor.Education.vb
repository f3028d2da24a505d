' Manages an employee's education history in the editor form, next to the save, cancel and view
' handlers for the personal record. LoadDik reads rwpendik rows joined to penddk into tbDik, and
' SetBindingDik connects them through bsDik to the grid and the tDik boxes. btDik0 and btDik1
' unlock the boxes for adding or editing, with the shared PlusDik flag telling which, and btDik2
' validates and writes the row. After a save outside the "88" authority, SetDikHirGlr recomputes
' the combined titles and latest level and writes them to dbpns. SetArrayDik must run before any
' of these, since they index txDik and btDik.
Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing

Partial Public Class frm43_Editor
    Inherits System.Windows.Forms.Form

    Private Sub btPer2_Click(sender As Object, e As EventArgs) Handles btPer2.Click
        ' Users with authority "88" go through UpdateAgen, whose result is not checked, so the
        ' relock and reload happen whatever it returns; the other branch relocks only when
        ' SimpanPer reports True.
        If CekOtoritas(Pengguna(1), "88") = True Then
            UpdateAgen(tx00.Text)
            KunciTxt(tx, True)
            tx50.ReadOnly = True
            setBtnRw(btPer, True)
            KunciM(True)
            Tambah = False
            ' tKey keeps the key of the last saved record, which the cancel handler reloads from.
            tKey.Text = tx00.Text
            LoadPer(tKey.Text)
        Else
            If SimpanPer(tx00.Text) = True Then
                MsgBox("Data Berhasil disimpan !", vbInformation)
                KunciTxt(tx, True)
                setBtnRw(btPer, True)
                KunciM(True)
                Tambah = False
                tKey.Text = tx00.Text
                LoadPer(tKey.Text)
            Else
                MsgBox("Data Gagal tersimpan !", vbCritical)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cancel: relocks the fields and reloads the record for tKey, so any unsaved edits in the
    ''' boxes are overwritten.
    ''' </summary>
    Private Sub btPer3_Click(sender As Object, e As EventArgs) Handles btPer3.Click
        KunciTxt(tx, True)
        tx50.ReadOnly = True
        setBtnRw(btPer, True)
        Tambah = False
        LoadPer(tKey.Text)
        KunciM(True)
    End Sub

    Private Sub btPer4_Click(sender As Object, e As EventArgs) Handles btPer4.Click
        ' Nothing happens while no employee key is loaded.
        If tx00.Text = "" Then Exit Sub
        If CekOtoritas(Pengguna(1), "010303") Then
            ' Jendela is a shared value, assigned before frmXaktif is shown.
            Jendela = "Personal"
            frmXaktif.Show()
            Me.Enabled = False
            frmXaktif.cmb.Focus()
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
        End If
    End Sub

#Region "PENDIDIKAN"
    '--------------
    'PENDIDIKAN
    '--------------
    Private Sub SetArrayDik()
        ' The array position of each box matches its number (txDik(3) is tDik3), and the loops in
        ' this region run 0 to 10 over all eleven boxes.
        txDik = New TextBox() {tDik0, tDik1, tDik2, tDik3, tDik4, tDik5, tDik6, tDik7, tDik8, tDik9, tDik10}
        btDik = New Button() {btDik0, btDik1, btDik2, btDik3, btDik4}
    End Sub
    ''' <summary>
    ''' Loads the education rows for one NIP. The inner join on penddk leaves out rows whose
    ''' dik_dikkod has no matching kd_penddk, and rows come sorted by level code, then certificate
    ''' date.
    ''' </summary>
    Private Sub LoadDik(ByVal xNIP As String)
        Dim CSql As String
        Me.Cursor = Cursors.WaitCursor
        tbDik = New DataTable
        CSql = "SELECT x.dik_dikid as a,x.dik_tktdik as b,x.dik_dikkod as c,y.nm_penddk as d,x.dik_univ_id as e,x.dik_nmsek as f,x.dik_kotadik as g,x.dik_glrdpn as h,x.dik_glrblk as i,x.dik_kepsek as j,x.dik_nosttb as k,x.dik_tglsttb as l FROM rwpendik x, penddk y WHERE x.dik_dikkod = y.kd_penddk AND x.dik_pnsnip = '" & SaveSQL(xNIP) & "' ORDER BY x.dik_tktdik, x.dik_tglsttb"

        SetTabelPG(tbDik, CSql)

        ' With no rows the bindings are dropped and the boxes emptied, so they do not keep showing
        ' the previous employee's data.
        If tbDik.Rows.Count = 0 Then
            SetBindingDik(False)
            KosongTxt(txDik)
            DGVdik.DataSource = Nothing
            Me.Cursor = Cursors.Default
            lblDik.Text = "Jumlah : 0 baris"
        Else
            SetBindingDik(True)
            Me.Cursor = Cursors.Default
            lblDik.Text = "Jumlah : " & DGVdik.RowCount & " baris"
        End If

        ' Every load ends in browse mode: boxes read-only, row buttons reset and the grid usable
        ' again.
        KunciTxt(txDik, True)
        setBtnRw(btDik, True)
        DGVdik.Enabled = True
    End Sub

    ''' <summary>
    ''' Switches the boxes between locked and editable. Clearing the bindings lets edits stay in the
    ''' boxes without writing into tbDik; when editing, the boxes keep the values of the row that
    ''' was selected. Only when PlusDik is True are they blanked and the date set to now.
    ''' </summary>
    Private Sub SetIsiPnddk(ByVal kunci As Boolean, ByVal baru As Boolean)
        Dim n As Integer

        For n = 0 To 10
            txDik(n).ReadOnly = kunci

            txDik(n).DataBindings.Clear()

            If PlusDik = True Then

                txDik(n).Text = ""

            End If
        Next

        If PlusDik = True Then
            dtDik0.Value = Now
        End If


        dtDik0.Enabled = Not kunci

        dtDik0.DataBindings.Clear()
    End Sub

    ''' <summary>
    ''' Rebuilds bsDik from scratch on each load. Clearing every binding first keeps a box from
    ''' holding two bindings to "Text" or "Value", which would fail on Add.
    ''' </summary>
    Private Sub SetBindingDik(ByVal stat As Boolean)
        Dim n As Integer

        For n = 0 To 10
            txDik(n).DataBindings.Clear()
        Next

        dtDik0.DataBindings.Clear()

        bsDik = New BindingSource

        bsDik.DataSource = Nothing
        DGVdik.DataSource = Nothing
        DGVdik.Rows.Clear()

        If stat = True Then

            bsDik.DataSource = tbDik
            DGVdik.DataSource = bsDik
            SetDGVdik()

            ' Each box is bound to a column alias of the LoadDik query: a is dik_dikid, b the
            ' level code, c the education code, through k the certificate number.
            txDik(0).DataBindings.Add(New Binding("Text", bsDik, "a", True))
            txDik(1).DataBindings.Add(New Binding("Text", bsDik, "b", True))
            txDik(2).DataBindings.Add(New Binding("Text", bsDik, "c", True))
            txDik(3).DataBindings.Add(New Binding("Text", bsDik, "d", True))
            txDik(4).DataBindings.Add(New Binding("Text", bsDik, "e", True))
            txDik(5).DataBindings.Add(New Binding("Text", bsDik, "f", True))
            txDik(6).DataBindings.Add(New Binding("Text", bsDik, "g", True))
            txDik(7).DataBindings.Add(New Binding("Text", bsDik, "h", True))
            txDik(8).DataBindings.Add(New Binding("Text", bsDik, "i", True))
            txDik(9).DataBindings.Add(New Binding("Text", bsDik, "j", True))
            txDik(10).DataBindings.Add(New Binding("Text", bsDik, "k", True))
            ' A null certificate date shows as Today, and btDik2 refuses today's date, so saving a
            ' row that had no date requires picking one first.
            dtDik0.DataBindings.Add(New Binding("Value", bsDik, "l", True, DataSourceUpdateMode.OnValidation, Today))

        End If

    End Sub

    ''' <summary>
    ''' Column indexes follow the SELECT alias order a to l. Only 3 (education name), 5 (school), 6
    ''' (city), 10 (certificate number) and 11 (date) stay visible.
    ''' </summary>
    Private Sub SetDGVdik()
        With DGVdik
            If .RowCount = 0 Then
                Exit Sub
            Else
                .Columns(0).Visible = False
                .Columns(1).Visible = False
                .Columns(2).Visible = False
                .Columns(4).Visible = False
                .Columns(3).Width = 200
                .Columns(5).Width = 140
                .Columns(6).Width = 120
                .Columns(7).Visible = False
                .Columns(8).Visible = False
                .Columns(9).Visible = False
                .Columns(10).Width = 120
                .Columns(11).Width = 70

                .Columns(3).HeaderText = "PENDIDIKAN"
                .Columns(5).HeaderText = "NAMA SEKOLAH"
                .Columns(6).HeaderText = "KOTA"
                .Columns(10).HeaderText = "NO STTB"
                .Columns(11).HeaderText = "TANGGAL"

                GridColor(DGVdik, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
            End If
        End With
    End Sub

    Private Sub btnSdik0_Click(sender As Object, e As EventArgs) Handles btnSdik0.Click

        Jendela = "rwdik"

        ' Jendela and Cari are shared values, set before frmBantu is shown; this button uses Cari
        ' "08" and btnSdik1 uses "09".
        Cari = "08"

        frmBantu.Show()

    End Sub

    ''' <summary>
    ''' Turns the level code into the label lblDik0. btDik2 reads that label, so codes "07" to "10"
    ''' (D-IV to S.3) make the university field mandatory. Any other text clears the label.
    ''' </summary>
    Private Sub tDik1_TextChanged(sender As Object, e As EventArgs) Handles tDik1.TextChanged
        Select Case tDik1.Text
            Case "01"
                lblDik0.Text = "SD"
            Case "02"
                lblDik0.Text = "SMP"
            Case "03"
                lblDik0.Text = "SMA"
            Case "04"
                lblDik0.Text = "D-I"
            Case "05"
                lblDik0.Text = "D-II"
            Case "06"
                lblDik0.Text = "D-III"
            Case "07"
                lblDik0.Text = "D-IV"
            Case "08"
                lblDik0.Text = "S.1"
            Case "09"
                lblDik0.Text = "S.2"
            Case "10"
                lblDik0.Text = "S.3"
            Case Else
                lblDik0.Text = ""
        End Select
    End Sub

    Private Sub btnSdik1_Click(sender As Object, e As EventArgs) Handles btnSdik1.Click
        Jendela = "rwdik"

        Cari = "09"

        frmBantu.Show()
    End Sub

    Private Sub btDik0_Click(sender As Object, e As EventArgs) Handles btDik0.Click
        ' Adding needs btPer0 enabled and an 18-character key in tx00. And and Or do not
        ' short-circuit, so both authority checks always run.
        If btPer0.Enabled = True And Len(tx00.Text) = 18 Then
            If CekOtoritas(Pengguna(1), "011001") = True Or CekOtoritas(Pengguna(1), "88") = True Then
                ' PlusDik True marks the next save in btDik2 as an INSERT, and it makes
                ' SetIsiPnddk blank the boxes.
                PlusDik = True
                SetIsiPnddk(False, True)
                setBtnRw(btDik, False)
                DGVdik.Enabled = False

                tDik1.Focus()
            Else
                MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
            End If
        Else
            MsgBox("Data tidak ada/ON PROSES!", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub btDik1_Click(sender As Object, e As EventArgs) Handles btDik1.Click
        If btPer0.Enabled = True And Len(tx00.Text) = 18 Then
            If CekOtoritas(Pengguna(1), "011002") = True Or CekOtoritas(Pengguna(1), "88") = True Then
                ' PlusDik False keeps the selected row's values in the unbound boxes, and btDik2
                ' then runs an UPDATE keyed on tDik0.
                PlusDik = False
                SetIsiPnddk(False, False)
                setBtnRw(btDik, False)
                DGVdik.Enabled = False

                tDik1.Focus()
            Else
                MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
            End If
        Else
            MsgBox("Data tidak ada / ON PROSES!", MsgBoxStyle.Information)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Save path for authority "88". A level above xtkDik, as compared through Desimal, is refused
    ''' before any write. Its UPDATE leaves dik_tktdik and dik_dikkod unchanged, and the dbpns
    ''' summary is not recomputed.
    ''' </summary>
    Private Sub UpdateDikAgent(ByVal Univ As Integer)
        If Desimal(tDik1.Text) > Desimal(xtkDik) Then
            MsgBox("Penambahan Pendidikan tidak boleh lebih tinggi dari tingkat pendidikan terakhir " & xtkDik, vbCritical + vbOKOnly, "GAGAL!")
            Exit Sub
        End If

        If PlusDik = True Then
            ' PosDik is the grid row to select after the reload: the old row count when inserting.
            If DGVdik.RowCount <> 0 Then
                PosDik = DGVdik.RowCount
            Else
                PosDik = 0
            End If

            If (EksekusiPG("INSERT INTO rwpendik (dik_pnsnip,dik_tktdik,dik_dikkod,dik_thnlls,dik_nosttb,dik_nmsek,dik_glrdpn,dik_glrblk,dik_creaby,dik_creadt,dik_tglsttb,dik_kotadik,dik_kepsek,dik_univ_id) VALUES ('" & SaveSQL(tKey.Text) & "','" & SaveSQL(tDik1.Text) & "','" & SaveSQL(tDik2.Text) & "','" & Year(dtDik0.Value) & "','" & SaveSQL(tDik10.Text) & "','" & SaveSQL(tDik5.Text) & "','" & SaveSQL(tDik7.Text) & "','" & SaveSQL(tDik8.Text) & "','" & Pengguna(1) & "','" & Format(Now, "yyyy-MM-dd") & "','" & Format(dtDik0.Value, "yyyy-MM-dd") & "','" & SaveSQL(tDik6.Text) & "','" & SaveSQL(tDik9.Text) & "'," & Univ & ")", "Tambah Pendidikan oleh Agen, NIP " & tKey.Text & " Dik : " & tDik1.Text) = True) Then
                MsgBox("Tambah Pendidikan berhasil", vbInformation + vbOKOnly, "BERHASIL!!!")
            Else
                MsgBox("Tambah Pendidikan gagal!", vbCritical + vbOKOnly, "GAGAL!!!")
            End If
        Else
            If (EksekusiPG("UPDATE rwpendik SET dik_thnlls = '" & Year(dtDik0.Value) & "', dik_nosttb = '" & SaveSQL(tDik10.Text) & "', " & "dik_nmsek = '" & SaveSQL(tDik5.Text) & "', dik_glrdpn = '" & SaveSQL(tDik7.Text) & "', dik_glrblk = '" & SaveSQL(tDik8.Text) & "', " & "dik_updtby = '" & Pengguna(1) & "', dik_updtdt = '" & Format(DateValue(Now), "yyyy-MM-dd") & "', dik_tglsttb = '" & Format(DateValue(dtDik0.Value), "yyyy-MM-dd") & "', dik_kotadik = '" & SaveSQL(tDik6.Text) & "', dik_univ_id = " & Univ & ", dik_kepsek = '" & SaveSQL(tDik9.Text) & "' WHERE dik_dikid = '" & SaveSQL(tDik0.Text) & "'", "Ubah Pendidikan oleh Agen, NIP " & tKey.Text & " Dik : " & tDik1.Text) = True) Then
                MsgBox("Ubah Pendidikan berhasil", vbInformation + vbOKOnly, "BERHASIL!!!")
            Else
                MsgBox("Data Pendidikan gagal diubah!", vbCritical + vbOKOnly, "GAGAL!!!")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Validates the boxes, then saves. idg is the university id written to dik_univ_id. It stays
    ''' 999 unless lblDik0 shows D-IV, S.1, S.2 or S.3; for example, level code "08" gives "S.1", so
    ''' tDik4 must be filled and is converted with Int.
    ''' </summary>
    Private Sub btDik2_Click(sender As Object, e As EventArgs) Handles btDik2.Click
        Dim idg As Integer = 999
        If lblDik0.Text = "D-IV" Or lblDik0.Text = "S.1" Or lblDik0.Text = "S.2" Or lblDik0.Text = "S.3" Then
            If Trim(tDik4.Text) = "" Then
                MsgBox("Universitas tidak boleh kosong !", vbCritical + vbOKOnly, "DATA KOSONG")
                tDik4.Focus()
                Exit Sub
            End If
            idg = Int(tDik4.Text)
        Else
            idg = 999
        End If
        If Trim(tDik3.Text) = "" Then
            MsgBox("Pendidikan tdk boleh kosong !", vbCritical + vbOKOnly, "DATA KOSONG")
            tDik3.Focus()
            Exit Sub
        End If
        If Trim(tDik5.Text) = "" Then
            MsgBox("Nama Sekolah tidak boeh kosong !", vbCritical + vbOKOnly, "DATA KOSONG")
            tDik5.Focus()
            Exit Sub
        End If
        ' SetIsiPnddk sets the date to now for a new row, so a date left untouched equals today
        ' and is refused here.
        If dtDik0.Value.Date = DateValue(Now) Then
            MsgBox("Tanggal STTB tdk boleh kosong/salah !", vbCritical + vbOKOnly, "DATA KOSONG")
            dtDik0.Focus()
            Exit Sub
        End If
        ' Titles get a trailing period when missing: "S.Kom" becomes "S.Kom.", and "Dr." stays as
        ' it is. Blank titles stay blank.
        If Not Trim(tDik7.Text) = "" Then
            If Not Mid(Trim(tDik7.Text), Len(Trim(tDik7.Text)), 1) = "." Then
                tDik7.Text = Trim(tDik7.Text) & "."
            End If
        End If
        If Not Trim(tDik8.Text) = "" Then
            If Not Mid(Trim(tDik8.Text), Len(Trim(tDik8.Text)), 1) = "." Then
                tDik8.Text = Trim(tDik8.Text) & "."
            End If
        End If

        If CekOtoritas(Pengguna(1), "88") = True Then
            UpdateDikAgent(idg)
        Else
            If PlusDik = True Then
                If DGVdik.RowCount <> 0 Then
                    PosDik = DGVdik.RowCount
                Else
                    PosDik = 0
                End If

                If (EksekusiPG("INSERT INTO rwpendik (dik_pnsnip,dik_tktdik,dik_dikkod,dik_thnlls,dik_nosttb,dik_nmsek,dik_glrdpn,dik_glrblk,dik_creaby,dik_creadt,dik_tglsttb,dik_kotadik,dik_kepsek,dik_univ_id) VALUES ('" & SaveSQL(tKey.Text) & "','" & SaveSQL(tDik1.Text) & "','" & SaveSQL(tDik2.Text) & "','" & Year(dtDik0.Value) & "','" & SaveSQL(tDik10.Text) & "','" & SaveSQL(tDik5.Text) & "','" & SaveSQL(tDik7.Text) & "','" & SaveSQL(tDik8.Text) & "','" & Pengguna(1) & "','" & Format(Now, "yyyy-MM-dd") & "','" & Format(dtDik0.Value, "yyyy-MM-dd") & "','" & SaveSQL(tDik6.Text) & "','" & SaveSQL(tDik9.Text) & "'," & idg & ")", "Tambah Pendidikan, NIP " & tKey.Text & " Dik : " & tDik1.Text) = True) Then
                    MsgBox("Tambah Pendidikan berhasil", vbInformation + vbOKOnly, "BERHASIL!!!")
                Else
                    MsgBox("Tambah Pendidikan gagal!", vbCritical + vbOKOnly, "GAGAL!!!")
                End If
            Else
                ' When editing, the current bsDik position is kept so the same index can be
                ' selected again after the reload.
                PosDik = bsDik.Position
                If (EksekusiPG("UPDATE rwpendik SET dik_thnlls = '" & Year(dtDik0.Value) & "', dik_tktdik = '" & SaveSQL(tDik1.Text) & "', dik_dikkod = '" & SaveSQL(tDik2.Text) & "', dik_nosttb = '" & SaveSQL(tDik10.Text) & "', " & "dik_nmsek = '" & SaveSQL(tDik5.Text) & "', dik_glrdpn = '" & SaveSQL(tDik7.Text) & "', dik_glrblk = '" & SaveSQL(tDik8.Text) & "', " & "dik_updtby = '" & Pengguna(1) & "', dik_updtdt = '" & Format(DateValue(Now), "yyyy-MM-dd") & "', dik_tglsttb = '" & Format(DateValue(dtDik0.Value), "yyyy-MM-dd") & "', dik_kotadik = '" & SaveSQL(tDik6.Text) & "', dik_univ_id = " & idg & ", dik_kepsek = '" & SaveSQL(tDik9.Text) & "' WHERE dik_dikid = '" & SaveSQL(tDik0.Text) & "'", "Ubah Pendidikan, NIP " & tKey.Text & " Dik : " & tDik1.Text) = True) Then
                    MsgBox("Ubah Pendidikan berhasil", vbInformation + vbOKOnly, "BERHASIL!!!")
                Else
                    MsgBox("Data Pendidikan gagal diubah!", vbCritical + vbOKOnly, "GAGAL!!!")
                End If
            End If

            ' Runs after the insert or update, whatever its result, so dbpns gets titles and a
            ' latest level rebuilt from the rows stored now.
            SetDikHirGlr()
            Eksekusi("UPDATE dbpns Set pns_tkdikhir = '" & SaveSQL(TkDikHir) & "', pns_penddk = '" & SaveSQL(DikHir) & "', pns_thnlls = '" & SaveSQL(ThDik) & "', pns_glrdpn = '" & SaveSQL(GlrDpFix) & "', pns_glrblk = '" & SaveSQL(GlrBlkFix) & "', pns_updtby = '" & Pengguna(1) & "', pns_updtdt = '" & Format(DateValue(Now), "yyyy-MM-dd") & "' WHERE pns_pnsnip = '" & SaveSQL(tKey.Text) & "'")
        End If

        ' Both save paths end here: boxes relocked, add mode cleared, and both the education list
        ' and the personal record reloaded from the database.
        SetIsiPnddk(True, False)
        setBtnRw(btDik, True)
        DGVdik.Enabled = True
        PlusDik = False
        LoadDik(tKey.Text)
        LoadPer(tKey.Text)
        ' The saved position may not exist in the reloaded list, so any failure when setting it is
        ' ignored and the default selection remains.
        Try
            bsDik.Position = PosDik
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Builds GlrDpFix, GlrBlkFix, DikHir, ThDik and TkDikHir from this employee's rows, sorted by
    ''' level code and then graduation year. With no rows only the two title values are reset; the
    ''' other three are not assigned.
    ''' </summary>
    Private Sub SetDikHirGlr()
        Dim n As Integer
        GlrDpFix = ""
        GlrBlkFix = ""
        Dim tb As New DataTable

        SetTabelPG(tb, "select dik_tktdik as a,dik_glrdpn as b,dik_glrblk as c,dik_dikkod as d,dik_thnlls as e FROM rwpendik Where dik_pnsnip = '" & SaveSQL(tKey.Text) & "' order by dik_tktdik,dik_thnlls")

        With tb
            If .Rows.Count = 0 Then
                GlrDpFix = ""
                GlrBlkFix = ""
            Else
                For n = 0 To .Rows.Count - 1
                    ' Front titles are placed before the ones already collected, so the latest row
                    ' comes first: "Dr." and then "Ir." give "Ir., Dr.".
                    If (Not IsDBNull(.Rows(n)!b.ToString) Or .Rows(n)!b.ToString = "") AndAlso Trim(.Rows(n)!b.ToString) <> "" Then
                        If GlrDpFix = "" Then
                            GlrDpFix = .Rows(n)!b.ToString
                        Else
                            GlrDpFix = .Rows(n)!b.ToString & ", " & GlrDpFix
                        End If
                    End If
                    If Not IsDBNull(.Rows(n)!c.ToString) AndAlso Not .Rows(n)!c.ToString = "" Then
                        ' Back titles from levels other than "07" and "08" are appended: "S.Kom."
                        ' then "M.Kom." give "S.Kom., M.Kom.".
                        If Not .Rows(n)!a.ToString = "07" And Not .Rows(n)!a.ToString = "08" Then
                            If GlrBlkFix = "" Then
                                GlrBlkFix = .Rows(n)!c.ToString
                            Else
                                If Trim(.Rows(n)!c.ToString) = "" Then
                                    GlrBlkFix = GlrBlkFix
                                Else
                                    GlrBlkFix = GlrBlkFix & ", " & .Rows(n)!c.ToString
                                End If

                            End If
                        Else
                            ' A back title from level "07" or "08" replaces everything collected
                            ' so far: "A.Md." followed by "S.T." leaves just "S.T.".
                            GlrBlkFix = .Rows(n)!c.ToString
                        End If

                    End If

                Next
                ' The last row after sorting gives the education code (Item(3) is alias d,
                ' dik_dikkod), its graduation year and its level.
                DikHir = .Rows(.Rows.Count - 1).Item(3).ToString
                ThDik = .Rows(.Rows.Count - 1)!e.ToString
                TkDikHir = .Rows(.Rows.Count - 1)!a.ToString
            End If

        End With
    End Sub

    ''' <summary>
    ''' Cancel: reloading from the database throws away the edits in the boxes and puts the bindings
    ''' back.
    ''' </summary>
    Private Sub btDik3_Click(sender As Object, e As EventArgs) Handles btDik3.Click
        SetIsiPnddk(True, False)
        LoadDik(tKey.Text)
        setBtnRw(btDik, True)
        DGVdik.Enabled = True
        PlusDik = False
        tDik1.Focus()
    End Sub

    Private Sub btDik4_Click(sender As Object, e As EventArgs) Handles btDik4.Click
        ' Only permission "011003" may delete; unlike adding and editing, there is no "88"
        ' alternative.
        If CekOtoritas(Pengguna(1), "011003") = True Then
            If MsgBox("Apakah anda akan menghapus sekolah " & tDik3.Text & " ?", vbQuestion + vbYesNo) = vbYes Then
                ' Deletes by dik_dikid from tDik0. The list is reloaded, but the dbpns summary is
                ' not recomputed here.
                Eksekusi("DELETE FROM rwpendik WHERE dik_dikid = '" & SaveSQL(tDik0.Text) & "'")
                LoadDik(tKey.Text)
            End If
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Sets Enabled to st on all five dtJab controls and on only the first three cbJab controls.
    ''' </summary>
    Private Sub KunciJab(ByVal st As Boolean)
        Dim n As Integer
        For n = 0 To 4
            dtJab(n).Enabled = st
            If n < 3 Then
                cbJab(n).Enabled = st
            End If
        Next
    End Sub
End Class
