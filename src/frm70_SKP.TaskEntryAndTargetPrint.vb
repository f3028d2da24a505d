Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlClient

Partial Public Class frm70_SKP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Seeds an empty contract for a teacher post with default tasks. It picks a credit row from
    ''' pak_guru and up to four linked tasks, inserts one skp_kontrak row (two when guru is "1"),
    ''' and calls SetUrtug(True). Each row is set to 2 Kegiatan, quality 100, 12 Bulan and cost 0.
    ''' </summary>
    Private Sub btnGuru_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuru.Click
        ' tSKP10 holding "1" marks the SKP as verified; every editing button here starts with this
        ' same check and leaves before touching the database.
        If tSKP10.Text = "1" Then
            MsgBox("mohon maaf, SKP telah diverifikasi, tidak dapat diubah lagi", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "SKP TELAH SELESAI")
            Exit Sub
        End If
        Dim hSQL As String = ""
        Dim guru As String = "0"
        Dim Tgs(2) As String
        ' Runs only for a contract with no task rows yet and a position whose first four
        ' characters read GURU in any case; Mid is 1-based, so this takes characters 1 to 4.
        If grdUrtug.RowCount = 0 And Mid(txtY5.Text.ToUpper, 1, 4) = "GURU" Then
            ' A non-empty NamaKS result for the user's NIP picks the pak_stat '1' credit row and
            ' later adds a second contract row; otherwise the pak_stat '0' row is used.
            If NamaKS(Pengguna(0)) <> "" Then
                guru = "1"
                hSQL = "SELECT pak_spb as a,pak_stt as b FROM pak_guru WHERE pak_golru = '" & SqlTeks(txtY4.Text.ToUpper) & "' AND pak_stat = '1'"
            Else
                guru = "0"
                hSQL = "SELECT pak_spb as a,pak_stt as b FROM pak_guru WHERE pak_golru = '" & SqlTeks(txtY4.Text.ToUpper) & "' AND pak_stat = '0'"
            End If
            Dim tmpGuru As New DataTable
            SetTabelPG(tmpGuru, hSQL)
            ' When no credit row exists for the grade in txtY4, the III/A row is used instead,
            ' with no pak_stat filter.
            If tmpGuru.Rows.Count = 0 Then
                hSQL = "SELECT pak_spb as a,pak_stt as b FROM pak_guru WHERE pak_golru = 'III/A'"
                tmpGuru = New DataTable
                SetTabelPG(tmpGuru, hSQL)
            End If

            ' Tasks come from the relation table by the first three characters of the position
            ' code, ordered by task code and capped at four, so the row indexes read below follow
            ' that order.
            hSQL = "SELECT a.tgs_kdtgs as a,a.tgs_nmtugas as b,a.tgs_detil as c FROM skp_tugas a, skp_reltgs b  WHERE b.rel_jab = '" & Mid(KodeJab(MySelf(0)), 1, 3) & "' AND b.rel_tgs = a.tgs_kdtgs ORDER BY tgs_kdtgs LIMIT 4"
            Dim tmpTgs As New DataTable
            SetTabelPG(tmpTgs, hSQL)
            ' perlu is how many task rows the code below reads: 1 for row 0, 2 for BP/BK
            ' counsellors who take row 1, and 4 when guru is "1" because row 3 is read. Being set
            ' last, the 4 wins for a counsellor who is also guru "1".
            Dim perlu As Integer = 1
            If TugasGuru(Pengguna(0)) = "Guru BP/BK" Then perlu = 2
            If guru = "1" Then perlu = 4
            ' Stops without inserting anything when either lookup came back short, so the Rows(1)
            ' and Rows(3) reads below stay inside the table.
            If tmpGuru.Rows.Count = 0 OrElse tmpTgs.Rows.Count < perlu Then
                MsgBox("Data tugas guru tidak ditemukan!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
                Exit Sub
            End If

            If TugasGuru(Pengguna(0)) = "Guru BP/BK" Then
                Tgs(0) = tmpTgs.Rows(1).Item("a")
                Tgs(1) = tmpTgs.Rows(1).Item("b")
            Else
                Tgs(0) = tmpTgs.Rows(0).Item("a")
                Tgs(1) = tmpTgs.Rows(0).Item("b")
            End If
            ' The first row carries the pak_spb credit (column a); kon_tab_id ties it to the SKP
            ' record whose id is in tIdTabDet.
            Eksekusi("INSERT INTO skp_kontrak (kon_kdtgs,kon_nmtgs,kon_kredit,kon_kuanout,kon_satuankuan,kon_kualmut,kon_waktu,kon_satwaktu,kon_bea,kon_tab_id,kon_par,kon_kegbln) " &
                            "VALUES ('" & Tgs(0) & "','" & Tgs(1) & "','" & tmpGuru.Rows(0).Item("a") & "','2','Kegiatan','100','12','Bulan','0'," & Int(tIdTabDet.Text) & ",'1',1)")

            ' The second row uses task row 3 and the pak_stt credit (column b), with the same
            ' defaults as the first.
            If guru = "1" Then
                Eksekusi("INSERT INTO skp_kontrak (kon_kdtgs,kon_nmtgs,kon_kredit,kon_kuanout,kon_satuankuan,kon_kualmut,kon_waktu,kon_satwaktu,kon_bea,kon_tab_id,kon_par,kon_kegbln) " &
                     "VALUES ('" & tmpTgs.Rows(3).Item("a") & "','" & tmpTgs.Rows(3).Item("b") & "','" & tmpGuru.Rows(0).Item("b") & "','2','Kegiatan','100','12','Bulan','0'," & Int(tIdTabDet.Text) & ",'1',1)")
            End If

            tmpGuru = Nothing
            tmpTgs = Nothing
            SetUrtug(True)
        Else
            MsgBox("Tombol ini digunakan khusus Jabatan guru pada awal kontrak!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
        End If

    End Sub
    ''' <summary>
    ''' Hands task selection to frmListTgs: the globals Jendela and Cari tell the list which caller
    ''' and which lookup it serves, and this form is disabled so nothing here can be edited while
    ''' the list is open.
    ''' </summary>
    Private Sub btnTampilUrt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTampilUrt.Click
        If tSKP10.Text = "1" Then
            MsgBox("mohon maaf, SKP telah diverifikasi, tidak dapat diubah lagi", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "SKP TELAH SELESAI")
            Exit Sub
        End If

        SetUrtug(True)
        SetBtnUrtug(True)
        LockTgs(True)
        Jendela = "SKPbaru"
        Cari = "URTUG"
        Me.Enabled = False
        frmListTgs.Show()
        frmListTgs.Focus()
    End Sub
    ''' <summary>
    ''' Prepares the panel for a new task row. statUrtug = 1 makes SimpanUrtug insert and lets
    ''' txtT3_KeyPress accept typing; the defaults are quality 100, the month count as time, and
    ''' zeros elsewhere.
    ''' </summary>
    Private Sub BtUrt1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtUrt1.Click

        If tSKP10.Text = "1" Then
            MsgBox("mohon maaf, SKP telah diverifikasi, tidak dapat diubah lagi", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "SKP TELAH SELESAI")
            Exit Sub
        End If
        ' Counts months by month number alone, ignoring the year: dt1 in March and dt2 in December
        ' give 12 − 3 + 1 = 10.
        Bulan = DateAndTime.Month(dt2.Value) - DateAndTime.Month(dt1.Value) + 1
        ' cmb3 starts at the first month of the period; SimpanUrtug writes it to kon_kegbln.
        cmb3.Text = DateAndTime.Month(dt1.Value)
        SetBtnUrtug(False)
        LockTgs(False)
        KosongTgs()
        txtT10.Text = 0
        txtT4.Text = 0
        txtT8.Text = Bulan
        txtT7.Text = 100
        txtT6.Text = 0
        txtT9.Text = 0
        txtT11.Text = 0
        cmb1.Text = "Kegiatan"
        statUrtug = 1
        txtT3.Focus()
        cmb2.Text = "Bulan"
    End Sub
    ''' <summary>
    ''' Switches the panel to editing the selected row: statUrtug = 0 makes SimpanUrtug issue an
    ''' UPDATE by kon_idkon, and the task name is made read-only so only the targets change.
    ''' </summary>
    Private Sub BtUrt2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtUrt2.Click
        If tSKP10.Text = "1" Then
            MsgBox("mohon maaf, SKP telah diverifikasi, tidak dapat diubah lagi", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "SKP TELAH SELESAI")
            Exit Sub
        End If

        If grdUrtug.RowCount = 0 Then
            MsgBox("Tekan tombol Tambah !", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        SetBtnUrtug(False)
        LockTgs(False)
        txtT3.ReadOnly = True
        statUrtug = 0
        txtT5.Focus()
    End Sub
    ''' <summary>
    ''' Writes the panel to skp_kontrak: an INSERT when statUrtug is 1, otherwise an UPDATE of the
    ''' row whose id is in txtUrtug(0). The three _ubah columns get the original targets (txtT5,
    ''' txtT8, txtT10) when tChk2 reads 0, else the revised ones (txtT6, txtT9, txtT11).
    ''' </summary>
    Private Sub SimpanUrtug()
        Dim hSQl, ubah As String
        ubah = ""

        ' An empty month falls back to the start month of the period, since the INSERT places
        ' cmb3.Text into the SQL unquoted.
        If cmb3.Text = "" Then cmb3.Text = DateAndTime.Month(dt1.Value)
        Dim nilaiUbah(2) As Double
        Try
            If Desimal(tChk2.Text) = 0 Then
                nilaiUbah(0) = Desimal(txtT5.Text)
                nilaiUbah(1) = Desimal(txtT8.Text)
                nilaiUbah(2) = Desimal(txtT10.Text)
            Else
                nilaiUbah(0) = Desimal(txtT6.Text)
                nilaiUbah(1) = Desimal(txtT9.Text)
                nilaiUbah(2) = Desimal(txtT11.Text)
            End If

            ' chkVerifikasi sets kon_par only on UPDATE; a new row always gets '1'.
            If chkVerifikasi.Checked = True Then
                ubah = "1"
            Else
                ubah = "0"
            End If

            If statUrtug = 1 Then
                ' Numbers go through Angka so they reach SQL with a point as decimal separator,
                ' whatever the machine's culture.
                hSQl = "INSERT INTO skp_kontrak (kon_kdtgs,kon_nmtgs,kon_kredit,kon_kuanout,kon_satuankuan,kon_kualmut,kon_waktu,kon_satwaktu,kon_bea,kon_tab_id,kon_par,kon_kuanout_ubah,kon_waktu_ubah,kon_bea_ubah,kon_kegbln,kon_ubah) " &
                                  "VALUES ('" & SqlTeks(txtUrtug(1).Text) & "','" & SqlTeks(txtUrtug(2).Text) & "','" & SqlTeks(txtUrtug(3).Text) & "','" & Angka(Desimal(txtUrtug(4).Text)) & "','" & SqlTeks(cmb1.Text) & "','" & Angka(Desimal(txtUrtug(6).Text)) & "','" & SqlTeks(txtUrtug(7).Text) & "','" & SqlTeks(cmb2.Text) & "'," & Angka(Desimal(txtUrtug(9).Text)) & "," & Angka(Desimal(tIdTabDet.Text)) & ",'1'," & Angka(nilaiUbah(0)) & "," & Angka(nilaiUbah(1)) & "," & Angka(nilaiUbah(2)) & "," & cmb3.Text & "," & Angka(Desimal(tChk2.Text)) & ")"
            Else
                ' Unlike the INSERT, the task code is written as an unquoted number and commas in
                ' the credit become points.
                hSQl = "UPDATE skp_kontrak SET " &
                    "kon_kdtgs = " & Desimal(txtUrtug(1).Text) & ", " &
                    "kon_nmtgs = '" & SqlTeks(txtUrtug(2).Text) & "', " &
                    "kon_kredit = '" & SqlTeks(Replace(txtUrtug(3).Text, ",", ".")) & "', " &
                    "kon_kuanout = '" & Angka(Desimal(txtUrtug(4).Text)) & "', " &
                    "kon_satuankuan = '" & SqlTeks(cmb1.Text) & "', " &
                    "kon_kualmut = '" & Angka(Desimal(txtUrtug(6).Text)) & "', " &
                    "kon_waktu = '" & Angka(Desimal(txtUrtug(7).Text)) & "', " &
                    "kon_satwaktu = '" & SqlTeks(cmb2.Text) & "', " &
                    "kon_bea = '" & Angka(Desimal(txtUrtug(9).Text)) & "', " &
                    "kon_tab_id = " & Desimal(tIdTabDet.Text) & ", " &
                    "kon_par = '" & ubah & "', " &
                    "kon_kuanout_ubah = " & Angka(nilaiUbah(0)) & ", " &
                    "kon_waktu_ubah = " & Angka(nilaiUbah(1)) & ", " &
                    "kon_bea_ubah = " & Angka(nilaiUbah(2)) & ", " &
                    "kon_kegbln = " & Desimal(cmb3.Text) & ", " &
                    "kon_ubah = " & Desimal(tChk2.Text) & " " &
                    "WHERE kon_idkon = " & txtUrtug(0).Text
            End If
            ' Any error while converting input or executing lands in the Catch, which only reports
            ' it; the caller still resets statUrtug and the buttons afterwards.
            Eksekusi(hSQl)
            MsgBox("Entry data berhasil", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
        Catch exp As Exception
            MsgBox("Kesalahan entry data tidak dapat disimpan", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
        End Try
    End Sub
    ''' <summary>
    ''' Formats a value with the invariant culture and an optional pattern, so 1234.5 becomes
    ''' "1234.5" even where the local culture writes "1234,5"; a pattern such as "0.00" gives
    ''' "1234.50".
    ''' </summary>
    Private Function Angka(ByVal nilai As Object, Optional ByVal pola As String = "") As String
        Return String.Format(System.Globalization.CultureInfo.InvariantCulture, "{0:" & pola & "}", nilai)
    End Function
    ''' <summary>
    ''' Saves the add or edit started by BtUrt1 or BtUrt2. It checks the required fields, registers
    ''' a typed-in task name that has no code yet, calls SimpanUrtug and returns the panel to browse
    ''' mode.
    ''' </summary>
    Private Sub BtUrt3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtUrt3.Click
        'hanya digunakan untuk tmbh dan ubah

        For X = 2 To 10
            ' Indexes 5, 8 and 10 are skipped, so fields 2, 3, 4, 6, 7 and 9 are required; each
            ' accepted value has its commas turned into points before saving.
            If (X <> 5 And X <> 8 And X <> 10) Then
                If txtUrtug(X).Text = "" Then
                    MsgBox("Data tidak boleh kosong !", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
                    txtUrtug(X).Focus()
                    Exit Sub
                Else
                    txtUrtug(X).Text = Replace(txtUrtug(X).Text, ",", ".")
                End If
            End If
        Next

        ' A task typed by hand has no code in txtT2, so it is added to skp_tugas and its generated
        ' code read back by name; with several tasks of that name, the first row returned is used.
        If txtT2.Text = "" And statUrtug = 1 Then
            Eksekusi("INSERT INTO skp_tugas(tgs_nmtugas) VALUES('" & SqlTeks(txtT3.Text) & "')")
            Dim tmpTgs As New DataTable
            SetTabelPG(tmpTgs, "SELECT tgs_kdtgs,tgs_nmtugas FROM skp_tugas WHERE tgs_nmtugas = '" & SqlTeks(txtT3.Text) & "'")
            If tmpTgs.Rows.Count <> 0 Then txtT2.Text = tmpTgs.Rows(0).Item(0).ToString()
            tmpTgs = Nothing
        End If

        ' statUrtug is cleared after SimpanUrtug whether the save succeeded or not, because
        ' SimpanUrtug handles its own errors.
        SimpanUrtug()
        statUrtug = 0

        SetUrtug(True)
        SetBtnUrtug(True)
        LockTgs(True)
    End Sub

    ''' <summary>
    ''' Cancels an add or edit by restoring browse mode without saving; statUrtug keeps its value
    ''' until BtUrt1 or BtUrt2 sets it again.
    ''' </summary>
    Private Sub BtUrt4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtUrt4.Click
        SetUrtug(True)
        SetBtnUrtug(True)
        LockTgs(True)
    End Sub

    Private Sub BtUrt5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtUrt5.Click

        If tSKP10.Text = "1" Then
            MsgBox("mohon maaf, SKP telah diverifikasi, tidak dapat diubah lagi", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "SKP TELAH SELESAI")
            Exit Sub
        End If

        ' txtUrtug(0) holds the kon_idkon of the selected row; empty means nothing is selected.
        If txtUrtug(0).Text = "" Then
            MsgBox("Tidak ada Tugas terpilih !", MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If MsgBox("Yakin anda akan menghapus data ini ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Eksekusi("delete from skp_kontrak where kon_idkon = " & txtUrtug(0).Text)
            ' After deleting, both the task list and the SKP summary are reloaded; the buttons
            ' below are reset whether or not the delete was confirmed.
            SetUrtug(True)
            SetSKP()
        End If

        SetBtnUrtug(True)
        LockTgs(True)
    End Sub

    Private Sub BtUrt6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtUrt6.Click
        If grdUrtug.RowCount = 0 Then
            MsgBox("Data tidak ada !", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
            Exit Sub
        Else
            InsTemp()
        End If

    End Sub

    Private Sub BtUrt7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtUrt7.Click
        InsCapaian()
    End Sub

    ''' <summary>
    ''' Filters typing in the task name while it is editable. In add mode, JFT users must pick from
    ''' the list, so their key becomes a backspace; others may type digits, letters and a few
    ''' punctuation marks.
    ''' </summary>
    Private Sub txtT3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtT3.KeyPress
        If txtT3.ReadOnly = False Then
            If statUrtug = 1 Then
                If MySelf(2) = "JFT" Then
                    MsgBox("Pilih Tugas dengan tekan tombol Uraian Tugas", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
                    e.KeyChar = Chr(8)
                    Exit Sub
                ElseIf Asc(e.KeyChar) = Keys.Enter Then
                    SendKeys.Send("{TAB}")
                ElseIf Asc(e.KeyChar) <> 8 Then
                    If IsNumeric(e.KeyChar) = False Then
                        ' Allowed besides digits: '.' 46, space 32, '(' 40, ')' 41, ',' 44, '-' 45
                        ' and DEL 127; backspace 8 was already let through above.
                        If Asc(e.KeyChar) <> 46 AndAlso Asc(e.KeyChar) <> 32 AndAlso Asc(e.KeyChar) <> 40 AndAlso Asc(e.KeyChar) <> 41 AndAlso Asc(e.KeyChar) <> 44 AndAlso Asc(e.KeyChar) <> 45 AndAlso Asc(e.KeyChar) <> 127 Then
                            ' Codes 65 to 122 cover A–Z and a–z plus the six symbols [ \ ] ^ _ `
                            ' that lie between them; any other key is swallowed through e.Handled.
                            If Not (Asc(e.KeyChar) > 64 And Asc(e.KeyChar) < 123) Then
                                MessageBox.Show("karakter tidak dapat diterima")
                                e.Handled = True
                            End If
                        End If
                    End If
                End If
            Else
                If Asc(e.KeyChar) = Keys.Enter Then
                    SendKeys.Send("{TAB}")
                Else
                    MsgBox("Uraian tugas tidak dapat diubah, silahkan hapus dan tambahkan yang baru. ", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
                    txtT3.Text = txtT3.Text
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Prints the target list: it empties temp, writes one temp row per grid row with columns a to
    ''' u from tmpText indexes 0 to 20, then opens fRptSKP1, which reads temp.
    ''' </summary>
    Private Sub InsTemp()
        Dim sumKop As New Double
        Dim kopBulan As New Double
        Dim tmpText(10, 21) As String
        Try
            If grdUrtug.Rows.Count <> 0 Then
                ' The array is resized to the grid's row count; indexes 15 and 18 are never
                ' filled, so columns p and s get no value from here.
                ReDim tmpText(grdUrtug.Rows.Count, 21)

                EntryData("DELETE FROM temp")

                For i = 0 To grdUrtug.Rows.Count - 1
                    ' Indexes 0 to 9 repeat the appraiser (txtP) and employee (txtY) details on
                    ' every row; indexes 2 and 7 join grade and rank with a comma.
                    If Not IsNothing(txtP1.Text) Then tmpText(i, 0) = txtP1.Text
                    If Not IsNothing(txtP2.Text) Then tmpText(i, 1) = PisahNIP(txtP2.Text)

                    If Not IsNothing(txtP3.Text) Then tmpText(i, 2) = txtP3.Text & ", " & txtP4.Text
                    If Not IsNothing(txtP5.Text) Then tmpText(i, 3) = txtP5.Text
                    If Not IsNothing(txtP6.Text) Then tmpText(i, 4) = txtP6.Text

                    If Not IsNothing(txtY1.Text) Then tmpText(i, 5) = txtY1.Text
                    If Not IsNothing(txtY2.Text) Then tmpText(i, 6) = PisahNIP(txtY2.Text)
                    If Not IsNothing(txtY3.Text) Then tmpText(i, 7) = txtY3.Text & ", " & txtY4.Text
                    If Not IsNothing(txtY5.Text) Then tmpText(i, 8) = txtY5.Text
                    If Not IsNothing(txtY6.Text) Then tmpText(i, 9) = txtY6.Text

                    ' Row numbers in column k start at 1.
                    tmpText(i, 10) = (i + 1)

                    With grdUrtug
                        If Not IsNothing(.Item(3, i).Value) Then


                            ' Grid column 3 is the credit per activity; a zero credit prints as
                            ' blank in column m.
                            If Desimal(.Item(3, i).Value) <> 0 Then
                                tmpText(i, 12) = .Item(3, i).Value
                            Else
                                tmpText(i, 12) = ""
                            End If

                            ' Total credit is credit times quantity (grid column 4). For credit
                            ' 0.5 and quantity 12 it is 6, written to n rounded to three decimals
                            ' and shown beside the task name as "name (0.5)".
                            kopBulan = Desimal(.Item(3, i).Value) * Desimal(.Item(4, i).Value)
                            If Not IsNothing(.Item(2, i).Value) Then

                                If kopBulan = 0 Then
                                    tmpText(i, 11) = .Item(2, i).Value
                                Else
                                    tmpText(i, 11) = .Item(2, i).Value & " (" & .Item(3, i).Value & ")"
                                End If

                            End If

                            If kopBulan = 0 Then
                                tmpText(i, 13) = ""
                            Else
                                tmpText(i, 13) = Math.Round(kopBulan, 3).ToString
                            End If

                        Else
                            kopBulan = 0
                        End If

                        sumKop = sumKop + kopBulan
                        ' Column o joins the quantity with its unit from grid column 11, and r
                        ' joins the time with its unit from column 12.
                        If Not IsNothing(.Item(4, i).Value) Then tmpText(i, 14) = .Item(4, i).Value & " " & .Item(11, i).Value
                        If Not IsNothing(.Item(6, i).Value) Then tmpText(i, 16) = .Item(6, i).Value
                        If Not IsNothing(.Item(7, i).Value) Then tmpText(i, 17) = .Item(7, i).Value & " " & .Item(12, i).Value
                        ' Cost prints as "-" when zero, otherwise grouped by thousands with the
                        ' current culture's separator, e.g. 1500000 as 1,500,000 under an English
                        ' culture.
                        If Desimal(.Item(9, i).Value) = 0 Then
                            tmpText(i, 19) = "-"
                        Else
                            tmpText(i, 19) = Format(Val(.Item(9, i).Value), "#,#")
                        End If

                        ' Column u carries the place-and-date line built from dtCetak.
                        tmpText(i, 20) = "Lanrivik, " & SebutTanggal(dtCetak.Value)
                    End With

                    EntryData("INSERT INTO temp (a,b,c,d,e,f,g,h,i,j,k,l,m,n,o,p,q,r,s,t,u) VALUES ('" &
                                 SqlTeks(tmpText(i, 0)) & "','" &
                                 SqlTeks(tmpText(i, 1)) & "','" &
                                 SqlTeks(tmpText(i, 2)) & "','" &
                                 SqlTeks(tmpText(i, 3)) & "','" &
                                 SqlTeks(tmpText(i, 4)) & "','" &
                                 SqlTeks(tmpText(i, 5)) & "','" &
                                 SqlTeks(tmpText(i, 6)) & "','" &
                                 SqlTeks(tmpText(i, 7)) & "','" &
                                 SqlTeks(tmpText(i, 8)) & "','" &
                                 SqlTeks(tmpText(i, 9)) & "','" &
                                 SqlTeks(tmpText(i, 10)) & "','" &
                                 SqlTeks(tmpText(i, 11)) & "','" &
                                 SqlTeks(tmpText(i, 12)) & "','" &
                                 SqlTeks(tmpText(i, 13)) & "','" &
                                 SqlTeks(tmpText(i, 14)) & "','" &
                                 SqlTeks(tmpText(i, 15)) & "','" &
                                 SqlTeks(tmpText(i, 16)) & "','" &
                                 SqlTeks(tmpText(i, 17)) & "','" &
                                 SqlTeks(tmpText(i, 18)) & "','" &
                                 SqlTeks(tmpText(i, 19)) & "','" &
                                 SqlTeks(tmpText(i, 20)) & "')")
                Next
            End If

            Desimal(sumKop)

            fRptSKP1.Show()
        Catch exp As Exception
            ' Any failure while writing temp or opening the report ends here with only a message;
            ' rows already written stay in temp.
            MsgBox("Maaf data tidak dapat diexport !", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
            Cursor = Cursors.Default
        End Try

    End Sub

End Class
