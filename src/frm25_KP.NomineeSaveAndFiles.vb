Partial Public Class frm25_KP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates the nominee in the detail fields and saves through SimpanDetil(y) only if every
    ''' check passes, then reloads the list. When y is True (set only by btnUt_Click) it runs four
    ''' checks before the document check: service length, discipline record, existing award and
    ''' pending proposal. When y is False only the seven document checkboxes are tested. Each
    ''' rejection jumps to SELESAI with xN still False, so nothing is saved.
    ''' </summary>
    Private Sub btnUs_Click(sender As Object, e As EventArgs) Handles btnUs.Click
        btnAtasan.Enabled = False
        Me.Cursor = Cursors.WaitCursor
        Dim xN As Boolean = False
        Dim nDate As Date
        Dim MK As Integer = 0
        Dim jns As Object

        If txtU2.Text = "" Then
            MsgBox("Klik cari untuk menambahkan pegawai !", MsgBoxStyle.Information, "DATA KOSONG!")
            btnUr.Focus()
            GoTo SELESAI
        End If
        ' Reads characters 9–12 of txtU1 as a year and 13–14 as a month, and starts the count on
        ' day 1 of that month. For example, "200503" in those positions gives 2005-03-01. Those
        ' positions must hold digits, or DateValue raises an error.
        nDate = DateValue(Mid(txtU1.Text, 9, 4) & "-" & Mid(txtU1.Text, 13, 2) & "-01")
        If cb1.Text = "" Then
            MsgBox("Pilih jenis penghargaan!", MsgBoxStyle.Information)
            cb1.Focus()
            GoTo SELESAI
        End If

        If y = True Then
            jns = cb1.SelectedValue
            ' The chosen award code sets the required months: 201 gives 120, 202 gives 240 and 203
            ' gives 360. Any other code leaves MK at 0, so any positive month count passes.
            If jns = "201" Then
                MK = 120
            ElseIf jns = "202" Then
                MK = 240
            ElseIf jns = "203" Then
                MK = 360
            End If

            ' The test is "<=", so the count must exceed MK. With a start of 2005-03-01 and code
            ' 201, March 2015 gives 120 months and is rejected, while April 2015 gives 121 and
            ' passes. DateDiff counts month boundaries crossed, not whole elapsed months.
            If DateDiff(DateInterval.Month, nDate, Now) <= MK Then
                Dim bl As String
                bl = DateDiff(DateInterval.Month, nDate, Now)
                MsgBox("Maaf masa kerja tidak memenuhi syarat", MsgBoxStyle.Critical, bl & " Bulan, Syarat " & MK & " bulan")
                KosongDetil()
                btnUr.Focus()
                GoTo SELESAI
            End If

            tDbPNS = New DataTable
            ' Rows are sorted by penalty type descending, so row 0 holds the highest type on
            ' record and one test covers the whole history.
            MyQ = "SELECT a.hd_jnshuk,a.hd_tmthuk FROM rwdisiplin a WHERE a.hd_pnsnip = @p0 ORDER BY hd_jnshuk DESC"
            SetTabelPG(tDbPNS, MyQ, txtU1.Text)
            If tDbPNS.Rows.Count <> 0 Then
                Dim Prkk As Integer = Int(tDbPNS.Rows(0).Item(0).ToString)
                ' A highest type code above 3 rejects the nominee. Codes 1–3, or no rows at all,
                ' pass.
                If Prkk > 3 Then 'bukan ringan
                    MsgBox("a/n : " & txtU2.Text & " pernah dijatuhi hukuman disiplin sedang/berat pada tanggal: " & tDbPNS.Rows(0).Item(1).ToString, MsgBoxStyle.Information, "TMS HUKUMAN DISIPLIN !")
                    KosongDetil()
                    btnUr.Focus()
                    GoTo SELESAI
                End If
            End If

            tDbPNS = New DataTable
            ' Matches on the award name in cb1.Text rather than its code, so an existing row for
            ' the selected award blocks a second proposal for it.
            MyQ = "SELECT a.har_jnshar as a,b.nm_pharga as b,a.har_tahun as c,a.har_nosk as d,a.har_tglsk as e FROM rwharga a, phargaan b WHERE a.har_jnshar = b.kd_pharga AND a.har_pnsnip = @p0 AND nm_pharga = @p1 ORDER BY har_jnshar"
            SetTabelPG(tDbPNS, MyQ, txtU1.Text, cb1.Text)
            If tDbPNS.Rows.Count <> 0 Then
                MsgBox("Sudah mendapat Penghargaan " & cb1.Text & " dengan Nomor: " & tDbPNS.Rows(0).Item(3).ToString & " Tanggal:" & tDbPNS.Rows(0).Item(4).ToString, MsgBoxStyle.Information, "SUDAH ADA")
                KosongDetil()
                btnUr.Focus()
                GoTo SELESAI
            End If

            tDbPNS = New DataTable
            ' Looks in mts_kartu for another type '076' row for this number with status below 4.
            ' The first one found is reported with its creation date and status name.
            MyQ = "SELECT y.stat_nam as a, x.kar_creadt as b FROM mts_kartu x, mts_stat y WHERE x.kar_stat = y.stat_id AND x.kar_nip = @p0 AND x.kar_jns = '076' AND x.kar_stat < 4"
            SetTabelPG(tDbPNS, MyQ, txtU1.Text)
            If tDbPNS.Rows.Count <> 0 Then
                MsgBox("Sedang diusulkan dari tanggal: " & SebutTanggal(tDbPNS.Rows(0).Item("b")) & vbCrLf & "dengan status " & tDbPNS.Rows(0).Item("a"), MsgBoxStyle.Information, "SUDAH ADA")
                KosongDetil()
                btnUr.Focus()
                GoTo SELESAI
            End If
        End If

        ' All seven requirement checkboxes must be ticked. Slot 2 is excused when the year from
        ' characters 9–12 of txtU1 is after 2009; its preview, upload and browse buttons are
        ' disabled instead. For any other unticked slot the handler exits directly and restores
        ' the cursor itself, because it never reaches SELESAI.
        For i As Integer = 0 To 6 Step 1
            If myChk(i).Checked = False Then
                If i = 2 And Int(Mid(txtU1.Text, 9, 4)) > 2009 Then
                    Pre(2).Enabled = False
                    Upl(2).Enabled = False
                    Bro(2).Enabled = False
                Else
                    MsgBox("Persyaratan " & myChk(i).Text & " belum diupload", MsgBoxStyle.Information, myChk(i).Text & "???")
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
            End If
        Next

        xN = True
' Reached both by the GoTo jumps on rejection and by falling through. Only xN = True, set after
' every check, leads to a save.
SELESAI:
        If xN = True Then
            ' Returns to browse mode and read-only fields before saving. SimpanDetil inserts when
            ' y is True and updates otherwise. y is then reset, so a later save through btnUs
            ' updates unless btnUt sets it again.
            SetBtnDetil(True)
            LockDetil(True)
            SimpanDetil(y)
            y = False
            LoadDetil()
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Cancels add or edit. It puts buttons and fields back in browse mode, clears y and reloads
    ''' the current proposal's rows; if none come back, the detail fields are blanked.
    ''' </summary>
    Private Sub btnUb_Click(sender As Object, e As EventArgs) Handles btnUb.Click
        btnAtasan.Enabled = False
        SetBtnDetil(True) 'tOmbol detil
        LockDetil(True)
        y = False
        LoadDetil()
        If tDetil.Rows.Count = 0 Then KosongDetil()
    End Sub

    Private Sub btnUh_Click(sender As Object, e As EventArgs) Handles btnUh.Click
        Dim xNam As String

        ' Deletion is allowed only while statU reads "1"; otherwise only a message is shown. The
        ' list reloads either way, so the grid reflects any row removed.
        If statU.Text = "1" Then
            If MsgBox("Usulan atas nama : " & txtU2.Text & " akan dihapus ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "KONVIRMASI PENGHAPUSAN") = MsgBoxResult.Yes Then
                xNam = "DELETE FROM mts_kartu WHERE kar_id = @p0"
                Eksekusi(xNam, CInt(Desimal(txtU0.Text)))
            End If
        Else
            MsgBox("Maaf data sudah terkirim", MsgBoxStyle.Information)
        End If
        LoadDetil()
    End Sub

    ''' <summary>
    ''' sa0–sa7 carry bound column values, and any change re-derives the checkboxes. CekFileIn reads
    ''' only indexes 0–6, so a change in sa7 alters no checkbox.
    ''' </summary>
    Private Sub sa0_TextChanged(sender As Object, e As EventArgs) Handles sa7.TextChanged, sa6.TextChanged, sa5.TextChanged, sa4.TextChanged, sa3.TextChanged, sa2.TextChanged, sa0.TextChanged, sa1.TextChanged
        CekFileIn()
    End Sub

    ''' <summary>
    ''' Fills LokeFile with the stored file name for each requirement slot from efiling for the
    ''' given number, and ticks a slot's checkbox when a name is found. Slot codes are 0 '02', 1
    ''' '14_' plus KodeGol(xGol), 2 '38', 3 '07', 4 '50', and 5 and 6 '30_' plus the two years in
    ''' xTh. These match the names GetRefDok builds. With no efiling rows the checkboxes keep their
    ''' state; with txtU2 empty they are all cleared.
    ''' </summary>
    Private Sub CariEfile(xNip As String, xGol As String)
        For i As Integer = 0 To 6 Step 1
            LokeFile(i) = ""
        Next

        gol = "14_" + KodeGol(xGol)

        If txtU2.Text <> "" Then
            ' btnUt is disabled only between SetBtnDetil(False) and the next SetBtnDetil(True), so
            ' the lookup runs only while adding or editing.
            If btnUt.Enabled = False Then 'hanya pada saat edit
                Dim dt As New DataTable : Dim dr() As DataRow
                SetTabelPG(dt, "SELECT id as a,idjendok as b,nmfile as c FROM efiling WHERE pns_pnsnip = @p0 ORDER BY idjendok", xNip)
                If dt.Rows.Count <> 0 Then

                    ' Rows are ordered by type code and the first match is used, so when one type
                    ' appears more than once, the first row Select returns wins.
                    dr = dt.Select("b = '02'")
                    If dr.Count > 0 Then
                        LokeFile(0) = dr(0)("c")
                    Else
                        LokeFile(0) = ""
                    End If

                    dr = dt.Select("b = '" + gol + "'")
                    If dr.Count > 0 Then
                        LokeFile(1) = dr(0)("c")
                    Else
                        LokeFile(1) = ""
                    End If

                    dr = dt.Select("b = '38'")
                    If dr.Count > 0 Then
                        LokeFile(2) = dr(0)("c")
                    Else
                        LokeFile(2) = ""
                    End If

                    dr = dt.Select("b = '07'")
                    If dr.Count > 0 Then
                        LokeFile(3) = dr(0)("c")
                    Else
                        LokeFile(3) = ""
                    End If

                    dr = dt.Select("b = '50'")
                    If dr.Count > 0 Then
                        LokeFile(4) = dr(0)("c")
                    Else
                        LokeFile(4) = ""
                    End If

                    dr = dt.Select("b = '30_" + xTh(0) + "'")
                    If dr.Count > 0 Then
                        LokeFile(5) = dr(0)("c")
                    Else
                        LokeFile(5) = ""
                    End If

                    dr = dt.Select("b = '30_" + xTh(1) + "'")
                    If dr.Count > 0 Then
                        LokeFile(6) = dr(0)("c")
                    Else
                        LokeFile(6) = ""
                    End If


                    For i As Integer = 0 To 6 Step 1
                        If LokeFile(i) = "" Then
                            myChk(i).Checked = False
                        Else
                            myChk(i).Checked = True
                        End If
                    Next

                End If
            End If
        Else
            For i As Integer = 0 To 6 Step 1
                myChk(i).Checked = False
            Next
        End If
    End Sub

    ''' <summary>
    ''' Sets the seven requirement captions. These exact strings are the Case labels in GetRefDok,
    ''' so renaming one here breaks its file name lookup. The two appraisal years are the previous
    ''' two calendar years: run in 2024, xTh(0) is "2022" and xTh(1) is "2023".
    ''' </summary>
    Private Sub AturChek()
        xTh(1) = (Year(Now) - 1).ToString()
        xTh(0) = (Year(Now) - 2).ToString()
        myChk(0).Text = "SK CPNS"
        myChk(1).Text = "KP Terakhir"
        myChk(2).Text = "Konversi NIP"
        myChk(3).Text = "Jabatan Terakhir"
        myChk(4).Text = "DRH sesuai edaran"
        myChk(5).Text = "SKP th " + xTh(0)
        myChk(6).Text = "SKP th " + xTh(1)
        Dim dtx As New DataTable
        Dim a As String = "SELECT kd_pharga as a, nm_pharga as b FROM phargaan WHERE kd_pharga LIKE '2%' ORDER BY kd_pharga"
        SetTabelPG(dtx, a)
    End Sub

    ''' <summary>
    ''' Only the exact text "1" ticks a checkbox; anything else, including an empty value, unticks
    ''' it.
    ''' </summary>
    Private Sub CekFileIn()
        If sa(0).Text = "1" Then myChk(0).Checked = True Else myChk(0).Checked = False
        If sa(1).Text = "1" Then myChk(1).Checked = True Else myChk(1).Checked = False
        If sa(2).Text = "1" Then myChk(2).Checked = True Else myChk(2).Checked = False
        If sa(3).Text = "1" Then myChk(3).Checked = True Else myChk(3).Checked = False
        If sa(4).Text = "1" Then myChk(4).Checked = True Else myChk(4).Checked = False
        If sa(5).Text = "1" Then myChk(5).Checked = True Else myChk(5).Checked = False
        If sa(6).Text = "1" Then myChk(6).Checked = True Else myChk(6).Checked = False
    End Sub

    ''' <summary>
    ''' Works in the reverse direction of CekFileIn. Every checkbox writes "1" or "0" back to its sa
    ''' field, which SimpanDetil stores as kar_sa1–kar_sa7, and enables the preview button only for
    ''' ticked slots. All seven slots are rewritten on each change.
    ''' </summary>
    Private Sub Chk0_CheckedChanged(sender As Object, e As EventArgs) Handles Chk6.CheckedChanged, Chk5.CheckedChanged, Chk4.CheckedChanged, Chk3.CheckedChanged, Chk2.CheckedChanged, Chk1.CheckedChanged, Chk0.CheckedChanged
        For i As Integer = 0 To 6
            If myChk(i).Checked = True Then
                sa(i).Text = "1"
                Pre(i).Enabled = True
            Else
                sa(i).Text = "0"
                Pre(i).Enabled = False
            End If
        Next
    End Sub

    Private Sub cb0_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb0.SelectedIndexChanged
        Dim bln As String
        ' Any error, such as a year CDate cannot read, is discarded and leaves the dates as they
        ' were.
        Try
            ' The proposal grid is filtered on column f only while BtnT is enabled. An empty
            ' selection removes the filter, and the count label follows the filtered grid.
            If BtnT.Enabled = True Then
                If tUsul.Rows.Count <> 0 Then
                    If cb0.Text <> "" Then
                        sUsul.Filter = "f = '" + cb0.Text + "'"
                    Else
                        sUsul.Filter = ""
                    End If
                    lblJml.Text = "Jumlah usulan: " & grdUsul.RowCount
                End If
            End If
            If cb0.Text <> "" Then
                bln = "-10-01"
                ' The text is read as a four-digit year, then a month name from character 6
                ' onward. "2024 April" gives 2024-04-01; any other month text, such as "2024
                ' Oktober", gives 2024-10-01. The date goes to dtU2 and to dtU6, which is the end
                ' point of the service count in CariGolBaru.
                If Mid(cb0.Text, 6) = "April" Then bln = "-04-01" Else bln = "-10-01"
                dtPeriode = CDate(Mid(cb0.Text, 1, 4) & bln)
                dtU2.Value = dtPeriode
                dtU6.Value = dtPeriode
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' All seven browse buttons share this handler and the single lblFile label. Whichever upload
    ''' button is clicked next therefore sends the file picked last. The label is cleared first, so
    ''' cancelling the dialog leaves no path and UploadFile refuses to run.
    ''' </summary>
    Private Sub Bro_Click(sender As Object, e As EventArgs) Handles Bro6.Click, Bro5.Click, Bro4.Click, Bro3.Click, Bro2.Click, Bro1.Click, Bro0.Click
        Dim dial As String = "C:\"

        lblFile.Text = ""
        Using ofd As New OpenFileDialog
            ofd.InitialDirectory = dial
            ofd.Title = "Buka File"
            ofd.Filter = "PDF File|*.pdf*|All Files|*.*"
            If ofd.ShowDialog = Windows.Forms.DialogResult.OK Then
                lblFile.Text = ofd.FileName
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Accepts files up to 307200 bytes (300 × 1024); a file of exactly that size passes. FileLen
    ''' raises an error if the path does not exist.
    ''' </summary>
    Private Function CekFile(Xfile As String) As Boolean
        'Membatasi ukuran?
        If FileLen(Xfile) > 307200 Then '300 Kb
            CekFile = False
        Else
            CekFile = True
        End If
    End Function

    ''' <summary>
    ''' Builds the server file name for a requirement caption: the number in txtU1, a type suffix,
    ''' then ".pdf". For some captions it also stores in RefDok the id of the latest matching
    ''' history row. All RefDok slots are cleared first, so afterwards only this caption's slot can
    ''' be non-empty. An unknown caption returns an empty string, and on an error the name built so
    ''' far is returned.
    ''' </summary>
    Private Function GetRefDok(FilePas As String) As String
        Dim xHsl, Xfile As String : Xfile = ""
        Try
            Dim dr As DataTable

            For i As Integer = 0 To 6 Step 1
                RefDok(i) = ""
            Next
            ' gol is "14_" plus the KodeGol code. Mid(gol, 4, 2) below takes the first two
            ' characters of that code, so "14_32" gives "32".
            gol = "14_" + KodeGol(txtU6.Text)

            Select Case FilePas
                Case "SK CPNS"
                    Xfile = txtU1.Text + "_02.pdf"
                    dr = New DataTable
                    SetTabelPG(dr, "SELECT gol_idgol as a FROM rwgolru WHERE gol_pnsnip = @p0 AND gol_jeniskp = '01'", txtU1.Text)
                    If dr.Rows.Count <> 0 Then
                        RefDok(0) = dr.Rows(0).Item(0).ToString
                    End If
                    dr = Nothing
                Case "KP Terakhir"
                    Xfile = txtU1.Text + "_" + gol + ".pdf"
                    dr = New DataTable
                    SetTabelPG(dr, "SELECT gol_idgol as a FROM rwgolru WHERE gol_pnsnip = @p0 AND gol_kodgol = @p1 ORDER BY gol_tmtgol DESC", txtU1.Text, Mid(gol, 4, 2))
                    If dr.Rows.Count <> 0 Then
                        RefDok(1) = dr.Rows(0).Item(0).ToString
                    End If
                    dr = Nothing
                Case "Konversi NIP"
                    Xfile = txtU1.Text + "_38.pdf"
                Case "Jabatan Terakhir"
                    Xfile = txtU1.Text + "_07.pdf"
                    dr = New DataTable
                    SetTabelPG(dr, "SELECT jab_id as a FROM rwjabatan WHERE jab_pnsnip = @p0 AND jab_nmjab = @p1 ORDER BY jab_tmtjab DESC", txtU1.Text, txtU3.Text)
                    If dr.Rows.Count <> 0 Then
                        RefDok(3) = dr.Rows(0).Item(0).ToString
                    End If
                    dr = Nothing
                Case "Bebas Hukdis"
                    Xfile = txtU1.Text + "_40.pdf"
                Case "DRH sesuai edaran"
                    Xfile = txtU1.Text + "_50.pdf"
                ' These two labels are built from xTh, so they match the checkbox captions only
                ' after AturChek has filled xTh.
                Case "SKP th " + xTh(0)
                    Xfile = txtU1.Text + "_30_" + xTh(0) + ".pdf"
                    dr = New DataTable
                    SetTabelPG(dr, "SELECT tab_id as a FROM skp_tabskp WHERE tab_nip = @p0 AND tab_periodth = @p1 ORDER BY tab_id DESC", txtU1.Text, xTh(0))
                    If dr.Rows.Count <> 0 Then
                        RefDok(5) = dr.Rows(0).Item(0).ToString
                    End If
                    dr = Nothing
                Case "SKP th " + xTh(1)
                    Xfile = txtU1.Text + "_30_" + xTh(1) + ".pdf"
                    dr = New DataTable
                    SetTabelPG(dr, "SELECT tab_id as a FROM skp_tabskp WHERE tab_nip = @p0 AND tab_periodth = @p1 ORDER BY tab_id DESC", txtU1.Text, xTh(1))
                    If dr.Rows.Count <> 0 Then
                        RefDok(6) = dr.Rows(0).Item(0).ToString
                    End If
                    dr = Nothing
            End Select
            xHsl = Xfile
        Catch ex As Exception
            xHsl = Xfile
        End Try
        GetRefDok = xHsl
    End Function

    ''' <summary>
    ''' Uploads the file chosen in lblFile for requirement slot v, then records it. The steps run in
    ''' order: path check, size check through CekFile, name from GetRefDok, upload, efiling insert,
    ''' then LokeFile and the checkbox. Ticking the checkbox runs Chk0_CheckedChanged, which sets
    ''' sa(v) to "1". That value reaches mts_kartu only when the proposal is saved through btnUs.
    ''' </summary>
    Private Sub UploadFile(v As Integer)
        ' A path shorter than six characters is treated as no file chosen.
        If Len(lblFile.Text) < 6 Then
            MsgBox("Pilih File dulu, klik tombol browse", MsgBoxStyle.Information, "FILE TIDAK ADA")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        Dim xNF As Boolean = CekFile(lblFile.Text)
        If xNF Then
            Dim xNam As String = GetRefDok(myChk(v).Text)
            If xNam <> "" Then

                Using Client As New System.Net.WebClient()
                    Dim bData As Byte()
                    ' Sends the file as a form upload, with the target name in the query string.
                    ' The reply body must be exactly "sukses" for the upload to count.
                    bData = Client.UploadFile("https://files.example/s1p1nt3r/upload.php?1nd0n3s1aj4y4=UPLOAD_KEY_PLACEHOLDER&namafile=" & xNam, lblFile.Text)
                    Dim Hasil As String = System.Text.Encoding.ASCII.GetString(bData)
                    If Hasil = "sukses" Then
                    Else
                        MsgBox("Upload File galgal", MsgBoxStyle.Critical, "GAGAL UPLOAD")
                        Me.Cursor = Cursors.Default
                        Exit Sub
                    End If
                End Using

                ' An efiling row is inserted only when the slot was unticked, that is, on the
                ' first upload. A re-upload under the same name replaces the server file without
                ' adding a row.
                If myChk(v).Checked = False Then
                    ' Strips ".pdf" and the "number_" prefix to get the type code. A name ending
                    ' "_30_2023.pdf" yields "30_2023", the same code CariEfile searches for.
                    Dim jendok As String = xNam.Replace(".pdf", "") : jendok = jendok.Replace(txtU1.Text & "_", "")

                    Dim qUp As String = "INSERT INTO efiling (pns_pnsnip,idjendok,nmfile,refdok,creaby,creadt) VALUES(@p0,@p1,@p2,@p3,@p4,@p5)"
                    ' RefDok(v) was filled by the GetRefDok call above; for slots 2 and 4 it stays
                    ' empty.
                    Dim xx As Boolean = EksekusiPG(qUp, "Upload " & myChk(v).Text & " dari usul penghargaan", txtU1.Text, jendok, xNam, RefDok(v), Pengguna(1), Format(Now, "yyyy-MM-dd"))
                    If xx = False Then
                        MsgBox("Simpan kedatabase gagal", MsgBoxStyle.Critical, "GAGAL SIMPAN")
                        Me.Cursor = Cursors.Default
                        Exit Sub
                    End If
                End If

                LokeFile(v) = xNam
                If myChk(v).Checked = False Then myChk(v).Checked = True
                MsgBox("Upload File Berhasil", MsgBoxStyle.Information, "BERHASIL")
            Else
                MsgBox("Copy File Gagal", vbOKOnly & vbInformation, "GAGAL!")
            End If
        Else
            MsgBox("File Maksimal 300Kb", vbOKOnly & vbInformation, "FILE TERLALU BESAR!")
        End If
    End Sub

    ''' <summary>
    ''' Each upload button passes its slot index, 0–6, which indexes myChk, LokeFile and RefDok
    ''' alike.
    ''' </summary>
    Private Sub Up0_Click(sender As Object, e As EventArgs) Handles Up0.Click
        Me.Cursor = Cursors.WaitCursor
        UploadFile(0)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Up1_Click(sender As Object, e As EventArgs) Handles Up1.Click
        Me.Cursor = Cursors.WaitCursor
        UploadFile(1)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Up2_Click(sender As Object, e As EventArgs) Handles Up2.Click
        Me.Cursor = Cursors.WaitCursor
        UploadFile(2)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Up3_Click(sender As Object, e As EventArgs) Handles Up3.Click
        Me.Cursor = Cursors.WaitCursor
        UploadFile(3)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Up4_Click(sender As Object, e As EventArgs) Handles Up4.Click
        Me.Cursor = Cursors.WaitCursor
        UploadFile(4)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Up5_Click(sender As Object, e As EventArgs) Handles Up5.Click
        Me.Cursor = Cursors.WaitCursor
        UploadFile(5)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Up6_Click(sender As Object, e As EventArgs) Handles Up6.Click
        Me.Cursor = Cursors.WaitCursor
        UploadFile(6)
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Downloads xNam into a File folder under App_Path and returns True only if the file exists
    ''' afterwards. Any existing local copy is deleted first, so a leftover file cannot make a
    ''' failed download look successful. A download error returns False at once.
    ''' </summary>
    Private Function DownloadFile(xNam As String) As Boolean
        Dim xHsl As Boolean = False
        Dim LokP As String = App_Path + "\File"
        If Not IO.Directory.Exists(LokP) Then
            IO.Directory.CreateDirectory(LokP)
        End If
        If IO.File.Exists(LokP + "\" & xNam) = True Then
            IO.File.Delete(LokP + "\" & xNam)
        End If

        Try
            Using Client As New System.Net.WebClient()
                Client.DownloadFile("https://files.example/s1p1nt3r/upload/" & xNam, LokP + "\" & xNam)
            End Using
        Catch ex As Exception
            Return False
        End Try
        If IO.File.Exists(LokP + "\" & xNam) = True Then
            xHsl = True
        End If

        DownloadFile = xHsl
    End Function

    ''' <summary>
    ''' Previews slot 0 (type '02'). It asks Lokasi_eFile_jen for the stored name using txtU1 and
    ''' that code, downloads the file and opens it with the shell's default program. An empty name
    ''' is reported as nothing uploaded.
    ''' </summary>
    Private Sub Prev0_Click(sender As Object, e As EventArgs) Handles Prev0.Click
        Me.Cursor = Cursors.WaitCursor
        Dim gol As String = "02"
        Dim nFile As String = Lokasi_eFile_jen(txtU1.Text, gol)
        If nFile <> "" Then
            Dim xHsl As Boolean = DownloadFile(nFile)
            If xHsl Then
                Process.Start(App_Path + "\File\" + nFile)
            Else
                MsgBox("Gagal Download", vbOKOnly & vbCritical, "GAGAL!")
            End If
        Else
            MsgBox("File tidak ada, silahkan upload ulang!!", vbOKOnly & vbCritical, "GAGAL!")
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Prev1_Click(sender As Object, e As EventArgs) Handles Prev1.Click
        Me.Cursor = Cursors.WaitCursor
        ' Slot 1 uses the same "14_" plus KodeGol code as CariEfile and GetRefDok, here taken from
        ' txtU6.
        Dim gol As String = "14_" + KodeGol(txtU6.Text)
        Dim nFile As String = Lokasi_eFile_jen(txtU1.Text, gol)
        If nFile <> "" Then
            Dim xHsl As Boolean = DownloadFile(nFile)
            If xHsl Then
                Process.Start(App_Path + "\File\" + nFile)
            Else
                MsgBox("Gagal Download", vbOKOnly & vbCritical, "GAGAL!")
            End If
        Else
            MsgBox("File tidak ada, silahkan upload ulang!!", vbOKOnly & vbCritical, "GAGAL!")
        End If
        Me.Cursor = Cursors.Default
    End Sub

End Class
