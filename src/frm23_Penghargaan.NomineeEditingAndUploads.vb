' Drives the nominee detail panel of an award proposal: it looks up an employee by an 18-character
' NIP, adds or edits a nominee, checks eligibility before saving, and uploads the supporting PDF
' documents. The add, edit, save and cancel handlers share the flag y, which is True for a new
' entry and False for an edit; btnUs_Click reads y to choose whether to run the eligibility checks
' and passes it to SimpanDetil. Seven document slots are kept in step across myChk, sa, LokeFile,
' RefDok and the Pre/Upl/Bro buttons, and Chk0_CheckedChanged and CekFileIn mirror the check state
' into and out of sa. AturChek fills xTh, the two report years that CariEfile and GetRefDok use to
' build codes and file names. An upload takes two clicks: Bro_Click puts a path into lblFile, then
' an Up button calls UploadFile with its slot index.
Imports System.Net

Partial Public Class frm23_Penghargaan
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Doubles each single quote so the text can sit inside an SQL string literal, so O'Neil
    ''' becomes O''Neil; Nothing gives an empty string.
    ''' </summary>
    Private Function Kutip(ByVal Teks As String) As String
        If Teks Is Nothing Then Return ""
        Return Teks.Replace("'", "''")
    End Function

    ''' <summary>
    ''' With exactly 18 characters in txtU1 this fills MYt(1) to MYt(7) from dukpns; any other
    ''' length opens the frmBantu search instead. Any exception is swallowed and the fields are left
    ''' as they were.
    ''' </summary>
    Private Sub btnUr_Click(sender As Object, e As EventArgs) Handles btnUr.Click
        Dim TabelLoke As New DataTable
        Dim MyQry As String = ""
        Try
            If Len(txtU1.Text) = 18 Then
                TabelLoke = New DataTable
                MyQry = "SELECT a.pns_pnsnip as a,fullname(a.pns_glrdpn,a.pns_pnsnam,a.pns_glrblk) as b,
                        a.jab as c,a.pns_unitor as d,a.nminsduk as e,(SELECT x.nm_pkt from golru x WHERE x.kd_gol = a.pns_golru) as f,
                        nm_gol as g,pns_tmtgol as h FROM dukpns a WHERE a.pns_pnsnip = '" & Kutip(txtU1.Text) & "'"
                SetTabelPG(TabelLoke, MyQry)
                ' When no row matches, the fields keep their previous values.
                If TabelLoke.Rows.Count > 0 Then
                    With TabelLoke
                        MYt(1).Text = .Rows(0).Item("a")
                        MYt(2).Text = .Rows(0).Item("b")
                        MYt(3).Text = .Rows(0).Item("c")
                        MYt(5).Text = .Rows(0).Item("e")
                        MYt(4).Text = .Rows(0).Item("d")
                        ' Shows the rank name followed by the grade code in parentheses.
                        MYt(6).Text = .Rows(0).Item("f") & " (" & .Rows(0).Item("g") & ")"
                        ' Only column h is null-checked here, and a null date becomes an empty
                        ' field.
                        If Not IsDBNull(.Rows(0).Item("h")) Then
                            MYt(7).Text = .Rows(0).Item("h")
                        Else
                            MYt(7).Text = ""
                        End If
                    End With
                End If
            Else
                ' Sets the shared Jendela and Cari values before frmBantu opens, and disables this
                ' form while the helper is showing.
                Jendela = "Harga"
                Cari = "01"
                frmBantu.Show()
                Me.Enabled = False
                txtU1.Focus()
            End If
        Catch ex As Exception
            TabelLoke = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Needs at least one proposal in grdUsul and statU equal to "1". It unlocks and clears the
    ''' detail, and y = True marks the next save as a new nominee.
    ''' </summary>
    Private Sub btnUt_Click(sender As Object, e As EventArgs) Handles btnUt.Click
        If grdUsul.RowCount = 0 Then
            MsgBox("Tambahkan Usulan Terlebih dahulu", MsgBoxStyle.Information, "Usulan Belum Tersedia")
        Else
            If statU.Text = "1" Then
                SetBtnDetil(False)
                LockDetil(False)
                KosongDetil()
                y = True
                txtU1.Focus()
            Else
                MsgBox("Maaf data sudah terkirim !")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlike adding, editing keeps the current field values, and y = False makes the save skip the
    ''' eligibility checks.
    ''' </summary>
    Private Sub btnUu_Click(sender As Object, e As EventArgs) Handles btnUu.Click
        If grdDetil.RowCount = 0 Then
            MsgBox("Klik Tambah untuk menambahkan PNS baru", MsgBoxStyle.Information, "Data Belum Tersedia")
        Else
            If statU.Text = "1" Then
                SetBtnDetil(False)
                LockDetil(False)
                y = False
                txtU1.Focus()
            Else
                MsgBox("Maaf data sudah terkirim !")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each failed check restores the cursor and exits before anything is saved, so the checks run
    ''' in order and the first failure wins.
    ''' </summary>
    Private Sub btnUs_Click(sender As Object, e As EventArgs) Handles btnUs.Click
        Cursor = Cursors.WaitCursor
        Dim MauLanjut As Boolean = False
        Dim MaKerCpns As Integer = 0
        If txtU2.Text = "" Then
            MsgBox("Klik cari untuk menambahkan pegawai !", MsgBoxStyle.Information, "DATA KOSONG!")
            btnUr.Focus()
            Cursor = Cursors.Default
            Exit Sub
        End If
        ' The CPNS start date comes from the NIP: characters 9–12 are the year and 13–14 the
        ' month, with the day fixed to 01. For example, "198501012010031001" gives 2010-03-01.
        Dim tglCpns As Date = DateValue(Mid(txtU1.Text, 9, 4) & "-" & Mid(txtU1.Text, 13, 2) & "-" & "01")

        If cbH.Text = "" Then
            MsgBox("Pilih jenis penghargaan!", MsgBoxStyle.Information)
            cbH.Focus()
            Cursor = Cursors.Default
            Exit Sub
        End If
        ' The eligibility checks run only for new nominees (y True). Edits go straight to the
        ' document checklist.
        If y Then
            ' Maps the award code to the months of service required: 201 needs 120, 202 needs 240
            ' and 203 needs 360. Any other code leaves 0.
            Select Case cbH.SelectedValue
                Case "201" : MaKerCpns = 10 * 12
                Case "202" : MaKerCpns = 20 * 12
                Case "203" : MaKerCpns = 30 * 12
            End Select

            ' Because the test is <=, service must strictly exceed the requirement. For example, a
            ' CPNS date of 2010-03-01 and a current month of March 2020 give 120 months, which
            ' fails for code 201.
            If DateDiff(DateInterval.Month, tglCpns, Now) <= MaKerCpns Then
                MsgBox("Maaf masa kerja tidak memenuhi syarat", MsgBoxStyle.Critical,
                       DateDiff(DateInterval.Month, tglCpns, Now) & " Bulan, Syarat " & MaKerCpns & " bulan")
                KosongDetil()
                btnUr.Focus()
                Cursor = Cursors.Default
                Exit Sub
            End If

            'Syarat ga pernah berat
            tDbPNS = New DataTable
            ' After the descending sort on hd_jnshuk the first row holds the highest type. A value
            ' above 3 rejects the nominee, and the message shows that row's date. This query goes
            ' through SetTabel with "dua" rather than SetTabelPG.
            MyQ = "SELECT a.hd_jnshuk,a.hd_tmthuk FROM rwdisiplin a WHERE a.hd_pnsnip = '" & Kutip(txtU1.Text) & "' ORDER BY hd_jnshuk DESC"
            SetTabel(tDbPNS, MyQ, "dua")
            If tDbPNS.Rows.Count <> 0 Then
                If Int(tDbPNS.Rows(0).Item(0).ToString) > 3 Then
                    MsgBox("a/n : " & txtU2.Text & " pernah dijatuhi hukuman disiplin sedang/berat pada tanggal: " & tDbPNS.Rows(0).Item(1).ToString, MsgBoxStyle.Information, "TMS HUKUMAN DISIPLIN !")
                    KosongDetil()
                    btnUr.Focus()
                    Cursor = Cursors.Default
                    Exit Sub
                End If
            End If

            'Syarat pernah satya
            tDbPNS = New DataTable
            ' Rejects the nominee if rwharga already holds an award with the same name as the one
            ' in cbH. The join to phargaan lets the query compare by name, and the message shows
            ' the SK number and date (columns d and e).
            MyQ = "SELECT a.har_jnshar as a,b.nm_pharga as b,a.har_tahun as c,a.har_nosk as d,a.har_tglsk as e FROM rwharga a, phargaan b WHERE a.har_jnshar = b.kd_pharga AND a.har_pnsnip = '" & Kutip(txtU1.Text) & "' AND nm_pharga = '" & Kutip(cbH.Text) & "' ORDER BY har_jnshar"
            SetTabelPG(tDbPNS, MyQ)
            If tDbPNS.Rows.Count <> 0 Then
                MsgBox("Sudah mendapat Penghargaan " & cbH.Text & " dengan Nomor: " & tDbPNS.Rows(0).Item(3).ToString & " Tanggal:" & tDbPNS.Rows(0).Item(4).ToString, MsgBoxStyle.Information, "SUDAH ADA")
                KosongDetil()
                btnUr.Focus()
                Cursor = Cursors.Default
                Exit Sub
            End If

            'Syarat ga masih ada yang diurus
            tDbPNS = New DataTable
            ' Rejects the nominee while a mts_kartu record of type '076' for this NIP has a status
            ' below 4. The message shows its creation date through SebutTanggal and the status
            ' name.
            MyQ = "SELECT y.stat_nam as a, x.kar_creadt as b FROM mts_kartu x, mts_stat y WHERE x.kar_stat = y.stat_id AND x.kar_nip = '" & Kutip(txtU1.Text) & "' AND x.kar_jns = '076' AND x.kar_stat < 4"
            SetTabelPG(tDbPNS, MyQ)
            If tDbPNS.Rows.Count <> 0 Then
                MsgBox("Sedang diusulkan dari tanggal: " & SebutTanggal(tDbPNS.Rows(0).Item("b")) & vbCrLf &
                       "dengan status " & tDbPNS.Rows(0).Item("a"), MsgBoxStyle.Information, "SUDAH ADA")
                KosongDetil()
                btnUr.Focus()
                Cursor = Cursors.Default
                Exit Sub
            End If
        End If

        'Jika lewat tahap ceklis syarat
        For I = 0 To 6
            If Not myChk(I).Checked Then
                If I = 2 And Int(Mid(txtU1.Text, 9, 4)) > 2009 Then
                    Pre(2).Enabled = False
                    Upl(2).Enabled = False
                    Bro(2).Enabled = False
                Else
                    MsgBox("Persyaratan " & myChk(I).Text & " belum diupload", MsgBoxStyle.Information, myChk(I).Text & "???")
                    Cursor = Cursors.Default
                    Exit Sub
                End If
            End If
        Next
        MauLanjut = True

        If MauLanjut Then
            ' Locks the panel before saving. SimpanDetil receives y so it can tell a new entry
            ' from an edit, then y is reset and LoadDetil refreshes the grid.
            SetBtnDetil(True)
            LockDetil(True)
            SimpanDetil(y)
            y = False
            LoadDetil()
        End If
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Cancelling discards edits by re-locking and reloading the panel, and clears the fields when
    ''' tDetil comes back empty.
    ''' </summary>
    Private Sub btnUb_Click(sender As Object, e As EventArgs) Handles btnUb.Click
        SetBtnDetil(True)
        LockDetil(True)
        y = False
        LoadDetil()
        If tDetil.Rows.Count = 0 Then KosongDetil()
    End Sub

    ''' <summary>
    ''' Deletes the mts_kartu row whose kar_id is Val(txtU0.Text), but only when statU is "1" and
    ''' the user confirms. Val gives 0 for non-numeric text. LoadDetil runs on every path, including
    ''' a No answer.
    ''' </summary>
    Private Sub btnUh_Click(sender As Object, e As EventArgs) Handles btnUh.Click
        If statU.Text = "1" Then
            If MsgBox("Usulan atas nama : " & txtU2.Text & " akan dihapus ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "KONVIRMASI PENGHAPUSAN") = vbYes Then
                Eksekusi("DELETE FROM mts_kartu WHERE kar_id = " & Val(txtU0.Text))
            End If
        Else
            MsgBox("Maaf data sudah terkirim", MsgBoxStyle.Information)
        End If
        LoadDetil()
    End Sub

    ''' <summary>
    ''' A change in any of the eight sa boxes re-syncs the check boxes, though CekFileIn reads only
    ''' sa(0) to sa(6).
    ''' </summary>
    Private Sub sa0_TextChanged(sender As Object, e As EventArgs) Handles sa0.TextChanged, sa1.TextChanged, sa2.TextChanged, sa3.TextChanged, sa4.TextChanged, sa5.TextChanged, sa6.TextChanged, sa7.TextChanged
        CekFileIn()
    End Sub

    ''' <summary>
    ''' Clears LokeFile(0) to LokeFile(6) and computes gol. Then, when a name is shown and btnUt is
    ''' disabled, it loads this NIP's efiling rows and puts the first file for each slot's document
    ''' code into that slot. With no efiling rows the check boxes are left as they were; with no
    ''' name they are all cleared.
    ''' </summary>
    Private Sub CariEfile(ByVal xNip As String, ByVal xGol As String)
        Dim i As Integer = 0
        Do
            LokeFile(i) = ""
            i += 1
        Loop Until i > 6
        gol = "14_" & KodeGol(xGol)

        If txtU2.Text <> "" Then
            If btnUt.Enabled = False Then
                Dim Lacak As New DataTable
                SetTabelPG(Lacak, "SELECT id as a,idjendok as b,nmfile as c FROM efiling WHERE pns_pnsnip = '" & Kutip(xNip) & "' ORDER BY idjendok")
                If Lacak.Rows.Count <> 0 Then
                    ' The codes 02, gol, 38, 07, 50 and 30_<year> match the suffixes that
                    ' GetRefDok builds into file names and that UploadFile stores as idjendok, so
                    ' uploaded files are found here again.
                    Dim R0 As DataRow() = Lacak.Select("b = '02'")
                    If R0.Count > 0 Then
                        LokeFile(0) = R0(0).Item("c")
                    Else
                        LokeFile(0) = ""
                    End If

                    Dim R1 As DataRow() = Lacak.Select("b = '" & gol & "'")
                    If R1.Count > 0 Then
                        LokeFile(1) = R1(0).Item("c")
                    Else
                        LokeFile(1) = ""
                    End If

                    Dim R2 As DataRow() = Lacak.Select("b = '38'")
                    If R2.Count > 0 Then
                        LokeFile(2) = R2(0).Item("c")
                    Else
                        LokeFile(2) = ""
                    End If

                    Dim R3 As DataRow() = Lacak.Select("b = '07'")
                    If R3.Count > 0 Then
                        LokeFile(3) = R3(0).Item("c")
                    Else
                        LokeFile(3) = ""
                    End If

                    Dim R4 As DataRow() = Lacak.Select("b = '50'")
                    If R4.Count > 0 Then
                        LokeFile(4) = R4(0).Item("c")
                    Else
                        LokeFile(4) = ""
                    End If

                    Dim R5 As DataRow() = Lacak.Select("b = '30_" & xTh(0) & "'")
                    If R5.Count > 0 Then
                        LokeFile(5) = R5(0).Item("c")
                    Else
                        LokeFile(5) = ""
                    End If

                    Dim R6 As DataRow() = Lacak.Select("b = '30_" & xTh(1) & "'")
                    If R6.Count > 0 Then
                        LokeFile(6) = R6(0).Item("c")
                    Else
                        LokeFile(6) = ""
                    End If

                    ' A slot is checked only if a file name was found. Checking fires
                    ' Chk0_CheckedChanged, which updates sa and the preview button.
                    Dim j As Integer = 0
                    Do
                        If LokeFile(j) = "" Then
                            myChk(j).Checked = False
                        Else
                            myChk(j).Checked = True
                        End If
                        j += 1
                    Loop Until j > 6
                End If
            End If
        Else
            Dim j As Integer = 0
            Do
                myChk(j).Checked = False
                j += 1
            Loop Until j > 6
        End If
    End Sub

    ''' <summary>
    ''' xTh(1) is last year and xTh(0) the year before, so in 2024 they are "2023" and "2022". The
    ''' check-box labels double as the keys in GetRefDok's Select Case, so a changed label needs the
    ''' matching case changed too.
    ''' </summary>
    Private Sub AturChek()
        xTh(1) = (Year(Now) - 1).ToString
        xTh(0) = (Year(Now) - 2).ToString
        grpKartu.Visible = True
        grpKartu.Text = "Berkas Usul Satyalancana"
        myChk(0).Text = "SK CPNS"
        myChk(1).Text = "KP Terakhir"
        myChk(2).Text = "Konversi NIP"
        myChk(3).Text = "Jabatan Terakhir"
        myChk(4).Text = "DRH sesuai edaran"
        myChk(5).Text = "SKP th " & xTh(0)
        myChk(6).Text = "SKP th " & xTh(1)
        cbH.Visible = True
        lblJnsHarga.Visible = True

        Dim Sumber As New DataTable
        ' Loads only award codes starting with '2' into cbH, with kd_pharga as the value and
        ' nm_pharga as the text.
        SetTabelPG(Sumber, "SELECT kd_pharga as a, nm_pharga as b FROM phargaan WHERE kd_pharga LIKE '2%' ORDER BY kd_pharga")
        cbH.DataSource = Sumber
        cbH.ValueMember = "a"
        cbH.DisplayMember = "b"
    End Sub

    ''' <summary>
    ''' The text "1" checks a slot, and any other text, including empty, unchecks it.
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
    ''' Any box change rewrites all seven sa values and enables the preview button only for checked
    ''' slots.
    ''' </summary>
    Private Sub Chk0_CheckedChanged(sender As Object, e As EventArgs) Handles Chk0.CheckedChanged, Chk1.CheckedChanged, Chk2.CheckedChanged, Chk3.CheckedChanged, Chk4.CheckedChanged, Chk5.CheckedChanged, Chk6.CheckedChanged
        For i = 0 To 6
            If myChk(i).Checked Then
                sa(i).Text = "1" : Pre(i).Enabled = True
            Else
                sa(i).Text = "0" : Pre(i).Enabled = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' Filters sUsul to rows whose column h equals the cb0 text, and an empty choice removes the
    ''' filter. It exits early when tUsul has no rows, ignores errors, and counts from grdUsul after
    ''' filtering.
    ''' </summary>
    Private Sub cb0_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb0.SelectedIndexChanged
        Try
            If tUsul.Rows.Count = 0 Then Exit Sub
            If cb0.Text <> "" Then
                sUsul.Filter = "h = '" & cb0.Text & "'"
            Else
                sUsul.Filter = ""
            End If
            lblJml.Text = "Jumlah usulan: " & grdUsul.RowCount
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' All seven browse buttons share the one lblFile, so the chosen path goes to whichever Up
    ''' button is clicked next. Cancelling the dialog leaves lblFile empty because it is cleared
    ''' first.
    ''' </summary>
    Private Sub Bro_Click(sender As Object, e As EventArgs) Handles Bro0.Click, Bro1.Click, Bro2.Click, Bro3.Click, Bro4.Click, Bro5.Click, Bro6.Click
        Dim Padan As String = "C:\"
        lblFile.Text = ""
        Using Cari As New OpenFileDialog
            Cari.InitialDirectory = Padan
            Cari.Title = "Buka File"
            Cari.Filter = "PDF File|*.pdf*|All Files|*.*"
            If Cari.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                lblFile.Text = Cari.FileName
            End If
        End Using
    End Sub

    ''' <summary>
    ''' 307200 bytes is 300 × 1024, the 300 KB limit named in the message. A file of exactly that
    ''' size is accepted.
    ''' </summary>
    Private Function CekFile(ByVal Xfile As String) As Boolean
        If FileLen(Xfile) > 307200L Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Turns a slot label into the target name "&lt;NIP&gt;_&lt;code&gt;.pdf", such as
    ''' "&lt;NIP&gt;_30_2023.pdf" for an SKP, and looks up a reference id for some slots. Every call
    ''' clears all of RefDok first. An unmatched label returns an empty string, and an exception
    ''' returns whatever name was built so far.
    ''' </summary>
    Private Function GetRefDok(ByVal FilePas As String) As String
        Dim Hsl As String = ""
        Try
            Dim As0 As DataTable
            For i = 0 To 6
                RefDok(i) = ""
            Next
            ' Here gol comes from txtU6, while CariEfile gets its grade as a parameter.
            gol = "14_" & KodeGol(txtU6.Text)
            Select Case FilePas
                Case "SK CPNS"
                    Hsl = txtU1.Text & "_02.pdf" 'Untuk SK CPNS
                    As0 = New DataTable
                    SetTabelPG(As0, "SELECT gol_idgol as a FROM rwgolru WHERE gol_pnsnip = '" & Kutip(txtU1.Text) & "' AND gol_jeniskp = '01'")
                    If As0.Rows.Count <> 0 Then RefDok(0) = As0.Rows(0).Item(0).ToString
                    As0 = Nothing

                Case "KP Terakhir"
                    Hsl = txtU1.Text & "_" & gol & ".pdf" 'Untuk Kenaikan Pangkat Terakhir
                    As0 = New DataTable
                    ' Mid(gol, 4, 2) takes the two characters after the "14_" prefix, to match
                    ' gol_kodgol. The newest record comes first because of the sort.
                    SetTabelPG(As0, "SELECT gol_idgol as a FROM rwgolru WHERE gol_pnsnip = '" & Kutip(txtU1.Text) & "' AND gol_kodgol = '" & Mid(gol, 4, 2) & "' ORDER BY gol_tmtgol DESC")
                    If As0.Rows.Count <> 0 Then RefDok(1) = As0.Rows(0).Item(0).ToString
                    As0 = Nothing

                Case "Konversi NIP"
                    Hsl = txtU1.Text & "_38.pdf" 'Untuk Konversi NIP

                Case "Jabatan Terakhir"
                    Hsl = txtU1.Text & "_07.pdf" 'Untuk JABATAN TERAKHIR
                    As0 = New DataTable
                    SetTabelPG(As0, "SELECT jab_id as a FROM rwjabatan WHERE jab_pnsnip = '" & Kutip(txtU1.Text) & "' AND jab_nmjab = '" & Kutip(txtU3.Text) & "' ORDER BY jab_tmtjab DESC")
                    If As0.Rows.Count <> 0 Then RefDok(3) = As0.Rows(0).Item(0).ToString
                    As0 = Nothing

                Case "Bebas Hukdis"
                    Hsl = txtU1.Text & "_40.pdf"

                Case "DRH sesuai edaran"
                    Hsl = txtU1.Text & "_50.pdf" 'Untuk Surat DRH sesuai edaran

                Case "SKP th " & xTh(0)
                    Hsl = txtU1.Text & "_30_" & xTh(0) & ".pdf" 'Untuk Penilaian Kinerja TH-2
                    As0 = New DataTable
                    SetTabelPG(As0, "SELECT tab_id as a FROM skp_tabskp WHERE tab_nip = '" & Kutip(txtU1.Text) & "' AND tab_periodth = '" & xTh(0) & "' ORDER BY tab_id DESC")
                    If As0.Rows.Count <> 0 Then RefDok(5) = As0.Rows(0).Item(0).ToString
                    As0 = Nothing

                Case "SKP th " & xTh(1)
                    Hsl = txtU1.Text & "_30_" & xTh(1) & ".pdf" 'Untuk Penilaian Kinerja TH-1
                    As0 = New DataTable
                    SetTabelPG(As0, "SELECT tab_id as a FROM skp_tabskp WHERE tab_nip = '" & Kutip(txtU1.Text) & "' AND tab_periodth = '" & xTh(1) & "' ORDER BY tab_id DESC")
                    If As0.Rows.Count <> 0 Then RefDok(6) = As0.Rows(0).Item(0).ToString
                    As0 = Nothing
            End Select
            Return Hsl
        Catch ex As Exception
            Return Hsl
        End Try
    End Function

    ''' <summary>
    ''' The order is: a chosen path, the size check, the target name, the upload, and a required
    ''' "sukses" reply. Only then is a row inserted, and only when the slot was unchecked, so a
    ''' re-upload replaces the file without adding another efiling row.
    ''' </summary>
    Private Sub UploadFile(ByVal v As Integer)
        ' A path shorter than 6 characters counts as no file chosen.
        If Len(lblFile.Text) < 6 Then
            MsgBox("Pilih File dulu, klik tombol browse", MsgBoxStyle.Information, "FILE TIDAK ADA")
            Cursor = Cursors.Default
            Exit Sub
        End If
        If CekFile(lblFile.Text) = True Then
            Dim PDF As String = GetRefDok(myChk(v).Text)
            ' The name must be non-empty and free of slashes and backslashes, otherwise the "Copy
            ' File Gagal" message shows.
            If PDF <> "" AndAlso PDF.IndexOfAny(New Char() {"/"c, "\"c}) < 0 Then
                Using client As WebClient = New WebClient()
                    ' The target name is URL-escaped as a query value, and the local file is sent
                    ' as the upload body.
                    Dim result As Byte() = client.UploadFile("https://simpeg.example/s1p1nt3r/upload.php?1nd0n3s1aj4y4=UPLOAD_KEY_PLACEHOLDER&namafile=" & Uri.EscapeDataString(PDF), lblFile.Text)
                    ' The reply bytes are read as ASCII and must equal "sukses" exactly.
                    If System.Text.Encoding.ASCII.GetString(result) <> "sukses" Then
                        MsgBox("Upload File galgal", MsgBoxStyle.Critical, "GAGAL UPLOAD")
                        Cursor = Cursors.Default
                        Exit Sub
                    End If
                End Using
                If myChk(v).Checked = False Then
                    ' Strips ".pdf" and the "<NIP>_" prefix to get the document code, so
                    ' "<NIP>_30_2023.pdf" becomes "30_2023", which is the code CariEfile searches
                    ' for.
                    Dim MyFin As String = PDF.Replace(".pdf", "")
                    MyFin = MyFin.Replace(txtU1.Text & "_", "")
                    ' The second argument is a description of the action, and the Boolean result
                    ' reports whether the insert succeeded. creadt stores the date only.
                    Dim Simpan As Boolean = EksekusiPG("INSERT INTO efiling (pns_pnsnip,idjendok,nmfile,refdok,creaby,creadt) VALUES('" & Kutip(txtU1.Text) & "','" & Kutip(MyFin) & "','" & Kutip(PDF) & "','" & Kutip(RefDok(v)) & "','" & Kutip(Pengguna(1)) & "','" & Format(Now, "yyyy-MM-dd") & "')", "Upload " & myChk(v).Text & " dari usul penghargaan")
                    If Simpan = False Then
                        MsgBox("Simpan kedatabase gagal", MsgBoxStyle.Critical, "GAGAL SIMPAN")
                        Cursor = Cursors.Default
                        Exit Sub
                    End If
                End If
                LokeFile(v) = PDF
                ' Checking the slot fires Chk0_CheckedChanged, which sets sa to "1" and enables
                ' the preview.
                If myChk(v).Checked = False Then myChk(v).Checked = True
                MsgBox("Upload File Berhasil", MsgBoxStyle.Information, "BERHASIL")
            Else
                MsgBox("Copy File Gagal", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "GAGAL!")
            End If
        Else
            MsgBox("File Maksimal 300Kb", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "FILE TERLALU BESAR!")
        End If
    End Sub

    ''' <summary>
    ''' Each Up button passes its own slot index, and restores the cursor afterwards even on paths
    ''' where UploadFile already has.
    ''' </summary>
    Private Sub Up0_Click(sender As Object, e As EventArgs) Handles Up0.Click
        Cursor = Cursors.WaitCursor
        UploadFile(0)
        Cursor = Cursors.Default
    End Sub

    Private Sub Up1_Click(sender As Object, e As EventArgs) Handles Up1.Click
        Cursor = Cursors.WaitCursor
        UploadFile(1)
        Cursor = Cursors.Default
    End Sub

    Private Sub Up2_Click(sender As Object, e As EventArgs) Handles Up2.Click
        Cursor = Cursors.WaitCursor
        UploadFile(2)
        Cursor = Cursors.Default
    End Sub

    Private Sub Up3_Click(sender As Object, e As EventArgs) Handles Up3.Click
        Cursor = Cursors.WaitCursor
        UploadFile(3)
        Cursor = Cursors.Default
    End Sub

    Private Sub Up4_Click(sender As Object, e As EventArgs) Handles Up4.Click
        Cursor = Cursors.WaitCursor
        UploadFile(4)
        Cursor = Cursors.Default
    End Sub

    Private Sub Up5_Click(sender As Object, e As EventArgs) Handles Up5.Click
        Cursor = Cursors.WaitCursor
        UploadFile(5)
        Cursor = Cursors.Default
    End Sub

    Private Sub Up6_Click(sender As Object, e As EventArgs) Handles Up6.Click
        Cursor = Cursors.WaitCursor
        UploadFile(6)
        Cursor = Cursors.Default
    End Sub

End Class
