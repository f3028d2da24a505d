Imports System.IO
Partial Public Class frm11_Personal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ======================================================================
    ''' CETAK REPORT
    ''' ======================================================================    
    ''' </summary>
    Private Sub RptDataUtama()
        ' Holds sixteen text slots (0 to 15).
        Dim IsiUnor(15) As String
        Dim dtab As New DataTable

        Dim tMK, tPensiun As String
        ' Scratch slots reused by every history section below: Diklat(0) and Diklat(1) hold the
        ' two dates of the current row after formatting, whether the row is a rank, a position, a
        ' spouse or a child.
        Dim Diklat(2) As String

        Dim tPangKP As DateTime

        ' Builds a first-of-month date from characters 9–12 (year) and 13–14 (month) of txt0.Text.
        ' For "12345678199003456" the parts are "1990" and "03", giving 1990-03-01. If txt0 is
        ' shorter than 14 characters, or those characters are not digits, DateValue throws.
        tPangKP = DateValue(Mid(txt0.Text, 9, 4) & "-" & Mid(txt0.Text, 13, 2) & "-01")

        ' The wait cursor is set here and put back only at the end of the method.
        Me.Cursor = Cursors.WaitCursor

        '-----------------------------------------
        ' Hapus Dulu Isi File Temp Crystal Report
        '-----------------------------------------

        SetTabelPG(dtab, "SELECT pns_thnker as a, pns_blnker as b FROM dbpns WHERE pns_pnsnip = '" & SqlTeks(txt0.Text) & "'")

        ' The four temp tables are emptied before they are refilled. INSERT only adds rows, so
        ' without this the report would also show rows from an earlier run.
        EntryData("DELETE FROM temp")
        EntryData("DELETE FROM temp2")
        EntryData("DELETE FROM temp3")
        EntryData("DELETE FROM temp4")


        '======================================================================================
        'CP BARU
        '-----------------------------------

        Dim ArrPLT(2) As String
        Dim dtPLT As New DataTable
        Dim keyUnor As String = ""
        ' The unit code picks the key into kepala_pd_plt. If its first digit is below 4, the key
        ' is that one character; otherwise it is the first three characters. "2150" gives "2" and
        ' "4150" gives "415". A first character that is not a digit makes Int fail.
        If tUtama(0)("pns_unitor").ToString <> "" Then
            If Int(Mid(tUtama(0)("pns_unitor").ToString, 1, 1)) < 4 Then
                keyUnor = Mid(tUtama(0)("pns_unitor").ToString, 1, 1)
            Else
                keyUnor = Mid(tUtama(0)("pns_unitor").ToString, 1, 3)
            End If
            ' The aliases reorder the columns, so ArrPLT(0) gets column d, ArrPLT(1) gets column c
            ' and ArrPLT(2) gets column b. Only the first matching row is used.
            SetTabelPG(dtPLT, "SELECT d as a,c as b,b as c FROM kepala_pd_plt WHERE a = '" & keyUnor & "'")
            If dtPLT.Rows.Count <> 0 Then

                ArrPLT(0) = dtPLT.Rows(0)(0).ToString
                ArrPLT(1) = dtPLT.Rows(0)(1).ToString
                ArrPLT(2) = dtPLT.Rows(0)(2).ToString
            Else
                ' When there is no matching row, the three slots are set to empty strings, so the
                ' insert below still fills its last three columns.
                ArrPLT(0) = ""
                ArrPLT(1) = ""
                ArrPLT(2) = ""
            End If

        Else
            ' The same empty fallback applies when the employee has no unit code.
            ArrPLT(0) = ""
            ArrPLT(1) = ""
            ArrPLT(2) = ""
        End If
        '-----------------------------------------------------------------------------
        '------------------------------
        ' MASA KERJA 
        '------------------------------
        tMK = dtab.Rows(0)(0).ToString & " th. " & dtab.Rows(0)(1).ToString & " bl."

        '------------------------------
        ' MASA PENIUNAN
        '------------------------------
        tPensiun = DateDiff(DateInterval.Month, tPangKP, Now) \ 12 & " th. " & DateDiff(DateInterval.Month, tPangKP, Now) Mod 12 & " bl."
        ' By this point tMK is built from row 0 of dtab, which expects the employee to have a
        ' dbpns row. tPensiun counts month boundaries from tPangKP to now and splits them with \
        ' 12 and Mod 12. A start 41 months back gives "3 th. 5 bl.".
        dtab = Nothing


        '------------------------------
        ' UNIT KERJA
        '------------------------------
        Dim unitkerja As String

        ' Joins the unit names with " - ". When tUnor3 has text, all three parts are used even if
        ' tUnor2 is empty, so "A", "" and "C" give "A -  - C".
        If tUnor3.Text <> "" Then
            unitkerja = txt8.Text & " - " & tUnor2.Text & " - " & tUnor3.Text
        Else
            If tUnor2.Text <> "" Then
                unitkerja = txt8.Text & " - " & tUnor2.Text
            Else
                unitkerja = txt8.Text
            End If
        End If

        '------------------------------
        ' Simpan Temp
        '------------------------------


        Dim Qtemp As String = "INSERT INTO temp(a,b,c,d,e,f,g,h,i,j,k,l,m,n,o,p,q) VALUES(" & _
                              "'" & SqlTeks(txt3.Text) & "'," & _
                              "'" & SqlTeks(txt0.Text) & "'," & _
                              "'" & SqlTeks(Mid(txt5.Text, 1, txt5.Text.IndexOf(",")) & ", " & SebutTanggal(DtPik1.Value)) & "'," & _
                              "'" & SqlTeks(cb02.Text) & "'," & _
                              "'" & SqlTeks(cb10.Text) & "'," & _
                              "'" & SqlTeks(txt10.Text & " (" & cb08.Text & ")") & "'," & _
                              "'" & SqlTeks(cb09.Text) & "'," & _
                              "'" & tMK & "'," & _
                              "'" & tPensiun & "'," & _
                              "'" & SqlTeks(unitkerja) & "'," & _
                              "'" & SqlTeks(txt9.Text) & "'," & _
                              "'" & SqlTeks(cb04.Text) & "'," & _
                              "'" & SqlTeks(Trim(txt14.Text) & Chr(13) & Chr(10) & ToProperCase(txt15.Text) & " - " & ToProperCase(txt16.Text) & " - " & ToProperCase(txt17.Text)) & "'," & _
                              "'Lanrivik, " & SebutTanggal(DateValue(Now)) & "'," & _
                              "'" & ArrPLT(0) & "'," & _
                              "'" & ArrPLT(1) & "'," & _
                              "'" & ArrPLT(2) & "')"
        ' Column c takes txt5 up to its first comma, followed by the spelled-out DtPik1 date. If
        ' txt5 has no comma, IndexOf returns -1 and Mid throws on the negative length. Column m
        ' puts txt14 and the three proper-cased address parts on two lines, separated by CR LF.
        EntryData(Qtemp)
        '------------------------------
        ' Simpan Temp Untuk Kepangkatan
        '------------------------------
        Dim tTempPkt As DataTable

        ' Same query as TampilGOL, keyed on Pengguna(0) rather than txt0.Text. It sorts oldest
        ' first, so number 1 in temp2 is the earliest rank.
        Qtemp = "select nm_pkt,nm_gol,gol_noskep,gol_tmtgol,gol_tgskep,gol_jeniskp,gol_mkth,gol_mkbl,gol_kredit,gol_pejabat from " & _
                "rwgolru,golru where rwgolru.gol_kodgol = golru.kd_gol " & _
                "and gol_pnsnip = '" & Pengguna(0) & "' ORDER BY gol_tmtgol asc,gol_kodgol asc"


        tTempPkt = New DataTable
        SetTabel(tTempPkt, Qtemp, "sepuluh")

        With tTempPkt
            If .Rows.Count <> 0 Then
                For i As Integer = 0 To .Rows.Count - 1
                    ' Column 3 (gol_tmtgol) and column 4 (gol_tgskep) are reformatted to
                    ' dd-MM-yyyy. A DBNull cell becomes "" through ToString and stays empty.
                    ' DateValue reads the text under the en-US culture set at load, so
                    ' "1990-03-01" gives "01-03-1990".
                    If .Rows(i).Item(3).ToString = "" Then
                        Diklat(0) = ""
                    Else
                        Diklat(0) = Format(DateValue(.Rows(i).Item(3).ToString), "dd-MM-yyyy")
                    End If

                    If .Rows(i).Item(4).ToString = "" Then
                        Diklat(1) = ""
                    Else
                        Diklat(1) = Format(DateValue(.Rows(i).Item(4).ToString), "dd-MM-yyyy")
                    End If

                    ' Each temp2 row holds a running number (i + 1), the rank name with its grade
                    ' in parentheses, the SK number, the two dates, and the service years and
                    ' months with their suffixes. Columns 5, 8 and 9 of the query are not written.
                    Qtemp = "INSERT INTO temp2(a,b,c,d,e,f,g) VALUES(" & _
                                          "'" & i + 1 & "'," & _
                                          "'" & SqlTeks(.Rows(i).Item(0).ToString & " (" & .Rows(i).Item(1).ToString & ")") & "'," & _
                                          "'" & SqlTeks(.Rows(i).Item(2).ToString) & "'," & _
                                          "'" & Diklat(0) & "'," & _
                                          "'" & Diklat(1) & "'," & _
                                          "'" & .Rows(i).Item(6).ToString & " th.'," & _
                                          "'" & .Rows(i).Item(7).ToString & " bl.')"
                    EntryData(Qtemp)
                Next
            End If
        End With

        '------------------------------
        ' Simpan Temp Untuk JABATAN
        '------------------------------
        Dim tTempJab As DataTable
        ' Positions are sorted newest first here, the reverse of the rank history, so number 1 in
        ' temp3 is the latest position.
        Qtemp = "SELECT jab_jnsjab,jab_nmjab,jab_nmunor,jab_noskep,jab_tmtjab,jab_tgskep,jab_id " & _
                "FROM rwjabatan where jab_pnsnip = '" & Pengguna(0) & "' ORDER BY jab_tmtjab DESC"
        tTempJab = New DataTable
        SetTabel(tTempJab, Qtemp, "tujuh")

        Dim jenis As String
        With tTempJab
            If .Rows.Count <> 0 Then
                For i As Integer = 0 To .Rows.Count - 1
                    ' jenis is cleared on each row, so an empty code, or any code other than 1, 2
                    ' or 3, writes an empty type.
                    jenis = ""
                    If .Rows(i).Item(0).ToString() <> "" Then

                        ' These type labels differ from the ones TampilJabatan and
                        ' grdJab_CellContentClick show for codes 2 and 3.
                        Select Case .Rows(i).Item(0).ToString()
                            Case "1" : jenis = "Struktural"
                            Case "2" : jenis = "Fungsional"
                            Case "3" : jenis = "Pelaksana"
                        End Select

                    End If

                    If .Rows(i).Item(4).ToString = "" Then
                        Diklat(0) = ""
                    Else
                        Diklat(0) = Format(DateValue(.Rows(i).Item(4).ToString), "dd-MM-yyyy")
                    End If

                    If .Rows(i).Item(5).ToString = "" Then
                        Diklat(1) = ""
                    Else
                        Diklat(1) = Format(DateValue(.Rows(i).Item(5).ToString), "dd-MM-yyyy")
                    End If

                    ' In temp3 the unit name (item 2) goes to b, before the position name (item
                    ' 1), which goes to d. The SK number goes to e.
                    Qtemp = "INSERT INTO temp3(a,b,c,d,e,f,g) VALUES(" & _
                            "'" & i + 1 & "'," & _
                            "'" & SqlTeks(.Rows(i).Item(2).ToString) & "'," & _
                            "'" & jenis & "'," & _
                            "'" & SqlTeks(.Rows(i).Item(1).ToString) & "'," & _
                            "'" & SqlTeks(.Rows(i).Item(3).ToString) & "'," & _
                            "'" & Diklat(0) & "'," & _
                            "'" & Diklat(1) & "')"
                    EntryData(Qtemp)
                Next
            End If
        End With
        '----------------------------------------------
        ' Simpan Temp Untuk Pasangan ( Suami / Istri )
        '----------------------------------------------

        Qtemp = "SELECT a.si_namasi,b.lhr_namkab,a.si_tgllhr " & _
                "FROM istri a LEFT JOIN kablahir b ON a.si_kablhr = b.lhr_kodkab " & _
                "WHERE a.si_iznrai = '' AND a.si_pnsnip = '" & Pengguna(0) & "' " & _
                "ORDER BY a.si_posisi DESC"
        ' urut runs across both spouse and children in temp4. With a spouse and two children the
        ' rows are numbered 1, 2, 3; without a spouse the children start at 1.
        Dim tTempPswn As New DataTable
        Dim urut As Integer = 1
        Dim JenisKel(2) As String
        ' The query keeps only spouses whose si_iznrai is empty, ordered by si_posisi descending.
        ' Only row 0 is written below, so at most one spouse appears.
        SetTabel(tTempPswn, Qtemp, "tiga")

        If tTempPswn.Rows.Count <> 0 Then
            ' Character 15 of Pengguna(0) chooses the labels: "1" gives Istri/Perempuan, and
            ' anything else, including a shorter string, gives Suami/Laki-laki.
            If (Mid(Pengguna(0), 15, 1)) = "1" Then
                JenisKel(0) = "Istri"
                JenisKel(1) = "Perempuan"
            Else
                JenisKel(0) = "Suami"
                JenisKel(1) = "Laki-laki"
            End If

            If tTempPswn.Rows(0).Item(2).ToString = "" Then
                Diklat(0) = ""
            Else
                Diklat(0) = Format(DateValue(tTempPswn.Rows(0).Item(2).ToString), "dd-MM-yyyy")
            End If

            ' Column d joins the proper-cased birthplace and the formatted birth date with ", ".
            Qtemp = "INSERT INTO temp4(a,b,c,d,e) VALUES(" & _
                     "'" & urut & "'," & _
                     "'" & SqlTeks(tTempPswn.Rows(0).Item(0).ToString) & "'," & _
                     "'" & JenisKel(0) & "'," & _
                     "'" & SqlTeks(ToProperCase(tTempPswn.Rows(0).Item(1).ToString)) & ", " & Diklat(0) & "'," & _
                     "'" & JenisKel(1) & "')"
            ' urut is raised only when a spouse row was written, so the first child takes the next
            ' number.
            EntryData(Qtemp)
            urut += 1
        End If

        '----------------------------------------------
        ' Simpan Temp Untuk Anak Anak
        '----------------------------------------------

        Qtemp = "SELECT a.ank_anknam,b.lhr_namkab, a.ank_tgllhr,a.ank_anksex,a.ank_posisi FROM " & _
                "anak a LEFT JOIN kablahir b ON a.ank_temlhr = b.lhr_kodkab " & _
                "WHERE a.ank_pnsnip = '" & Pengguna(0) & "' order by a.ank_posisi"
        Dim tTempAnak As New DataTable
        SetTabel(tTempAnak, Qtemp, "lima")

        With tTempAnak
            If .Rows.Count <> 0 Then

                For i As Integer = 0 To .Rows.Count - 1
                    ' Only "L" gives Laki-laki; any other value, including an empty one, gives
                    ' Perempuan.
                    If .Rows(i).Item(3).ToString = "L" Then
                        JenisKel(1) = "Laki-laki"
                    Else
                        JenisKel(1) = "Perempuan"
                    End If
                    If .Rows(i).Item(2).ToString = "" Then
                        Diklat(0) = ""
                    Else
                        Diklat(0) = Format(DateValue(.Rows(i).Item(2).ToString), "dd-MM-yyyy")
                    End If

                    Qtemp = "INSERT INTO temp4(a,b,c,d,e) VALUES(" & _
                            "'" & urut & "'," & _
                            "'" & SqlTeks(.Rows(i).Item(0).ToString) & "'," & _
                            "'Anak'," & _
                            "'" & SqlTeks(ToProperCase(.Rows(i).Item(1).ToString)) & ", " & Diklat(0) & "'," & _
                            "'" & JenisKel(1) & "')"
                    EntryData(Qtemp)

                    urut += 1
                Next
            End If
        End With


        ' When FixFoto is set, the picture is saved as <txt0>.JPG under image\foto in App_Path.
        ' The folder is created first if it is missing, so the Save call runs in both branches.
        If FixFoto = True Then
            '-----------------------------------------------------
            ' Simpan Foto Pada Path Image\Foto 
            '-----------------------------------------------------

            Dim tPath As String = IO.Path.Combine(App_Path, "image", "foto")
            If Directory.Exists(tPath) Then
                pic.Image.Save(IO.Path.Combine(tPath, txt0.Text & ".JPG"))
            Else
                Directory.CreateDirectory(tPath)
                pic.Image.Save(IO.Path.Combine(tPath, txt0.Text & ".JPG"))
            End If
        End If

        ' The wait cursor set at the start is put back here, at the only exit of this method.
        Me.Cursor = Cursors.Default


    End Sub

    ''' <summary>
    ''' ======================================================================
    ''' DATA JABATAN
    ''' ======================================================================    
    ''' </summary>
    Private Sub TampilJabatan()
        Dim tQ As String = ""

        ' Selects seven columns, newest position first. Column 0 holds the type code and column 6
        ' the NIP; SetHeadJabatan hides both.
        tQ = "SELECT jab_jnsjab,jab_nmjab,jab_nmunor,jab_noskep,jab_tmtjab,jab_tgskep,jab_pnsnip " & _
             "FROM rwjabatan where jab_pnsnip = '" & Pengguna(0) & "' ORDER BY jab_tmtjab DESC"

        tJabatan = New DataTable
        SetTabel(tJabatan, tQ, "tujuh")
        ' On an empty result, the label text is set and the grid is unbound. The tJab boxes keep
        ' whatever text they had, and SetHeadJabatan is skipped.
        If tJabatan.Rows.Count = 0 Then
            lblJabatan.Text = "Data Anak Tidak ada!"
            grdJab.DataSource = Nothing
            Exit Sub
        Else
            grdJab.DataSource = tJabatan
            ' Fills tJab(0) to tJab(5) from grid columns 0–5 of row 0, which is the latest
            ' position because of the DESC sort. The grid is indexed (column, row). A DBNull cell
            ' leaves the earlier text in its box.
            For i As Integer = 0 To 5
                If Not IsDBNull(grdJab(i, 0).Value) Then
                    tJab(i).Text = CStr(grdJab(i, 0).Value)
                End If
            Next
            ' Only the code in box 0 is turned into a label. A code outside 1 to 3 stays as it is.
            Select Case tJab(0).Text
                Case "1" : tJab(0).Text = "Struktural"
                Case "2" : tJab(0).Text = "Jabatan Fungsional Tertentu"
                Case "3" : tJab(0).Text = "Jabatan Fungsional Umum"
            End Select

            lblJabatan.Text = "Jumlah Riwayat Jabatan : " & tJabatan.Rows.Count

            ' Column settings need the bound columns, so this call follows the DataSource
            ' assignment.
            SetHeadJabatan()
        End If

    End Sub

    ''' <summary>
    ''' Refills the six boxes from the current row when a cell is clicked. Unlike TampilJabatan, it
    ''' clears a box whose cell is DBNull.
    ''' </summary>
    Private Sub grdJab_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdJab.CellContentClick
        Dim RowIndex As Integer
        ' The row comes from CurrentRow, not from e.RowIndex.
        RowIndex = grdJab.CurrentRow.Index
        For i As Integer = 0 To 5
            If i = 0 Then
                If Not IsDBNull(grdJab(i, RowIndex).Value) Then
                    ' A code outside 1 to 3 matches no case and leaves tJab(0) unchanged.
                    Select Case grdJab(i, RowIndex).Value
                        Case "1" : tJab(i).Text = "Struktural"
                        Case "2" : tJab(i).Text = "Jabatan Fungsional Tertentu"
                        Case "3" : tJab(i).Text = "Jabatan Fungsional Umum"
                    End Select
                Else
                    tJab(i).Text = ""
                End If
            Else
                If Not IsDBNull(grdJab(i, RowIndex).Value) Then
                    tJab(i).Text = CStr(grdJab(i, RowIndex).Value)
                Else
                    tJab(i).Text = ""
                End If

            End If

        Next

    End Sub

    ''' <summary>
    ''' Relies on the seven-column order from TampilJabatan. Column widths are in pixels. Columns 0
    ''' and 6 are hidden but stay bound, so the click handler can still read column 0.
    ''' </summary>
    Private Sub SetHeadJabatan()
        With grdJab
            If .RowCount <> 0 Then
                .Columns(0).Visible = False
                .Columns(1).Width = 200
                .Columns(2).Width = 200
                .Columns(3).Width = 150
                .Columns(4).Width = 70
                .Columns(5).Width = 70
                .Columns(6).Visible = False

                .Columns(1).HeaderText = "NAMA JABATAN"
                .Columns(2).HeaderText = "UNIT KERJA"
                .Columns(3).HeaderText = "NO SK JABATAN"
                .Columns(4).HeaderText = "TMT"
                .Columns(5).HeaderText = "TGL SK"
                .Columns(1).DefaultCellStyle.WrapMode = DataGridViewTriState.[True]
                .Columns(2).DefaultCellStyle.WrapMode = DataGridViewTriState.[True]
                .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

                GridColor(grdJab, Color.FromArgb(56, 68, 79),
                     Color.FromArgb(241, 242, 247),
                     Color.FromArgb(56, 68, 79))

            End If
        End With

    End Sub
    ''' <summary>
    ''' =======================================================================================
    ''' KENAIKAN PANGKAT
    ''' =======================================================================================
    ''' </summary>
    Private Sub TampilGOL()
        Dim tQ As String = ""
        ' Sorted oldest first by TMT and then by grade code, so the last row holds the latest
        ' rank.
        tQ = "select nm_pkt,nm_gol,gol_noskep,gol_tmtgol,gol_tgskep,gol_jeniskp,gol_mkth,gol_mkbl,gol_kredit,gol_pejabat from " & _
                "rwgolru,golru where rwgolru.gol_kodgol = golru.kd_gol " & _
                "and gol_pnsnip = '" & Pengguna(0) & "' ORDER BY gol_tmtgol asc,gol_kodgol asc"


        tPangkat = New DataTable
        SetTabel(tPangkat, tQ, "sepuluh")
        If tPangkat.Rows.Count = 0 Then
            lblPangkat.Text = "Riwayat Kepangkatan Tidak ada!"
            grdGol.DataSource = Nothing
            Exit Sub
        Else
            grdGol.DataSource = tPangkat
            ' Copies all ten columns of the last row, indexed Rows.Count - 1, into tGol. Column 5
            ' is copied as stored here, while the click handler passes it through JenisKP. DBNull
            ' cells leave the earlier text.
            For k As Integer = 0 To 9

                If Not IsDBNull(grdGol(k, tPangkat.Rows.Count - 1).Value) Then
                    tGol(k).Text = CStr(grdGol(k, tPangkat.Rows.Count - 1).Value)
                End If
            Next
            SetHeadGol()
            lblPangkat.Text = "Riwayat Kenaikan Pangkat sebanyak : " & tPangkat.Rows.Count & " kali"
        End If

    End Sub

    Private Sub grdGol_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdGol.CellContentClick
        Dim RowIndex As Integer
        RowIndex = grdGol.CurrentRow.Index

        ' Only column 5 (gol_jeniskp) is passed through JenisKP. The other nine columns are copied
        ' as text, and a DBNull cell clears its box.
        For k As Integer = 0 To 9

            If k = 5 Then
                If Not IsDBNull(grdGol(k, RowIndex).Value) Then
                    tGol(k).Text = JenisKP(grdGol(k, RowIndex).Value)
                Else
                    tGol(k).Text = ""
                End If
            Else
                If Not IsDBNull(grdGol(k, RowIndex).Value) Then
                    tGol(k).Text = CStr(grdGol(k, RowIndex).Value)
                Else
                    tGol(k).Text = ""
                End If
            End If
        Next


    End Sub

    ''' <summary>
    ''' Column 5 is hidden in the grid, yet its value still reaches tGol(5) through the handlers
    ''' above.
    ''' </summary>
    Private Sub SetHeadGol()
        With grdGol
            If .RowCount <> 0 Then
                .Columns(0).Width = 120
                .Columns(1).Width = 50
                .Columns(2).Width = 120
                .Columns(3).Width = 70
                .Columns(4).Width = 70
                .Columns(5).Visible = False
                .Columns(6).Width = 40
                .Columns(7).Width = 40
                .Columns(8).Width = 60
                .Columns(9).Width = 120

                .Columns(0).HeaderText = "PANGKAT"
                .Columns(1).HeaderText = "GOL"
                .Columns(2).HeaderText = "NO SK"
                .Columns(3).HeaderText = "TMT"
                .Columns(4).HeaderText = "TGL SK"
                .Columns(6).HeaderText = "MK TH"
                .Columns(7).HeaderText = "MK BL"
                .Columns(8).HeaderText = "ANGKA KREDIT"
                .Columns(9).HeaderText = "PEJABAT"
                .Columns(2).DefaultCellStyle.WrapMode = DataGridViewTriState.[True]
                .Columns(9).DefaultCellStyle.WrapMode = DataGridViewTriState.[True]
                .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

                GridColor(grdGol, Color.FromArgb(56, 68, 79),
                     Color.FromArgb(241, 242, 247),
                     Color.FromArgb(56, 68, 79))

            End If
        End With

    End Sub

    ''' <summary>
    ''' =======================================================================================
    ''' RIWAYAT PENDIDIKAN
    ''' =======================================================================================
    ''' </summary>
    Private Sub Tampildik()
        Dim tQ As String = ""

        ' The comma joins act as inner joins. A rwpendik row whose codes have no match in penddk,
        ' tingkatdik or universitas is left out. Rows are ordered by dik_tktdik, so the last row
        ' has the highest level code.
        tQ = "select dik_id,dik_pnsnip,nm_penddk,nm_tkdik,dik_nmsek,dik_kotadik,dik_nosttb,dik_tglsttb,dik_kepsek,dik_glrdpn,dik_glrblk,univ_name from rwpendik,penddk,tingkatdik,universitas " & _
             "Where rwpendik.dik_dikkod = penddk.kd_penddk And rwpendik.dik_tktdik = tingkatdik.kd_tkdik " & _
             "AND rwpendik.dik_univ_id = universitas.univ_id and rwpendik.dik_pnsnip = '" & Pengguna(0) & "' order by dik_tktdik"

        tPendik = New DataTable
        SetTabel(tPendik, tQ, "duabelas")
        If tPendik.Rows.Count = 0 Then
            ' An empty result shows a message box rather than a label, and returns before
            ' SetHeadDik.
            MsgBox("Riwayat Pendidikan Tidak ada!", MsgBoxStyle.Critical, "Kosong")
            grdDik.DataSource = Nothing
            Exit Sub
        Else
            grdDik.DataSource = tPendik

            ' Grid columns 2 to 10 map onto tDik(0) to tDik(8) through j - 2. Column 4, dik_nmsek,
            ' lands in tDik(2). Columns 0, 1 and 11 are never copied.
            For j As Integer = 2 To 10
                If Not IsDBNull(grdDik(j, tPendik.Rows.Count - 1).Value) Then
                    tDik(j - 2).Text = CStr(grdDik(j, tPendik.Rows.Count - 1).Value)
                End If
            Next
        End If

        SetHeadDik()

    End Sub

    Private Sub grdDik_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdDik.CellContentClick
        Dim RowIndex As Integer
        ' Like the other click handlers, this reads CurrentRow and clears any box whose cell is
        ' DBNull.
        RowIndex = grdDik.CurrentRow.Index

        For j As Integer = 2 To 10
            If Not IsDBNull(grdDik(j, RowIndex).Value) Then
                tDik(j - 2).Text = CStr(grdDik(j, RowIndex).Value)
            Else
                tDik(j - 2).Text = ""
            End If
        Next

    End Sub

    ''' <summary>
    ''' Hides dik_id, dik_pnsnip and univ_name (columns 0, 1 and 11). Only the nine columns shown in
    ''' the boxes stay visible.
    ''' </summary>
    Private Sub SetHeadDik()
        With grdDik
            If .RowCount <> 0 Then
                .Columns(0).Visible = False
                .Columns(1).Visible = False

                .Columns(2).Width = 170
                .Columns(3).Width = 50
                .Columns(4).Width = 150
                .Columns(5).Width = 80
                .Columns(6).Width = 100
                .Columns(7).Width = 70
                .Columns(8).Width = 80
                .Columns(9).Width = 60
                .Columns(10).Width = 60
                .Columns(11).Visible = False


                .Columns(2).HeaderText = "PENDIDIKAN"
                .Columns(2).DefaultCellStyle.WrapMode = DataGridViewTriState.[True]
                .Columns(3).HeaderText = "TING KAT"
                .Columns(4).HeaderText = "NAMA SEKOLAH"
                .Columns(4).DefaultCellStyle.WrapMode = DataGridViewTriState.[True]

                .Columns(5).HeaderText = "KOTA"
                .Columns(6).HeaderText = "NO STTB"
                .Columns(6).DefaultCellStyle.WrapMode = DataGridViewTriState.[True]

                .Columns(7).HeaderText = "TGL"
                .Columns(8).HeaderText = "KEPALA SEKOLAH"
                .Columns(8).DefaultCellStyle.WrapMode = DataGridViewTriState.[True]


                .Columns(9).HeaderText = "GLR DP"
                .Columns(10).HeaderText = "GLR BK"
                .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

                GridColor(grdDik, Color.FromArgb(56, 68, 79),
                     Color.FromArgb(241, 242, 247),
                     Color.FromArgb(56, 68, 79))
            End If
        End With

    End Sub

    ''' <summary>
    ''' =======================================================================================
    ''' DATA DIKLAT
    ''' =======================================================================================
    ''' </summary>
    Private Sub TampilLat()
        Dim tQ As String = ""

        ' Sorted by certificate date, so the last row holds the most recent course.
        tQ = "SELECT lat_nip,lat_namlat,lat_lok,lat_instansi,lat_mulai,lat_selesai,lat_jam,lat_sttp,lat_tglsttp,lat_id " & _
             "FROM rwdiklattek where lat_nip = '" & Pengguna(0) & "' ORDER BY lat_tglsttp"

        tDiklat = New DataTable
        SetTabel(tDiklat, tQ, "sepuluh")
        If tDiklat.Rows.Count = 0 Then
            lblLat.Text = "Riwayat Diklat Teknis dan Fungsional Tidak ada!"
            grdLat.DataSource = Nothing
            Exit Sub
        Else
            grdLat.DataSource = tDiklat
            ' Grid columns 1 to 8 map onto tLat(0) to tLat(7) through j - 1. lat_nip (column 0)
            ' and lat_id (column 9) are not copied.
            For j As Integer = 1 To 8
                If Not IsDBNull(grdLat(j, tDiklat.Rows.Count - 1).Value) Then
                    tLat(j - 1).Text = CStr(grdLat(j, tDiklat.Rows.Count - 1).Value)
                End If
            Next
        End If

        SetHeadLat()

        ' This line is reached only when rows exist, because the empty case has already returned
        ' with its own label text.
        lblLat.Text = "Telah mengikuti diklat teknis dan fungsional sebanyak : " & tDiklat.Rows.Count & " kali"

    End Sub

    Private Sub grdLat_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdLat.CellContentClick
        Dim RowIndex As Integer
        RowIndex = grdLat.CurrentRow.Index
        For j As Integer = 1 To 8
            If Not IsDBNull(grdLat(j, RowIndex).Value) Then
                tLat(j - 1).Text = CStr(grdLat(j, RowIndex).Value)
            Else
                tLat(j - 1).Text = ""
            End If
        Next

    End Sub

    ''' <summary>
    ''' Hides lat_nip and lat_id. The eight visible columns match the ones copied into tLat.
    ''' </summary>
    Private Sub SetHeadLat()
        With grdLat
            If .RowCount <> 0 Then
                .Columns(0).Visible = False

                .Columns(1).Width = 220
                .Columns(2).Width = 100
                .Columns(3).Width = 100
                .Columns(4).Width = 70
                .Columns(5).Width = 70
                .Columns(6).Width = 40
                .Columns(7).Width = 80
                .Columns(8).Width = 70
                .Columns(9).Visible = False

                .Columns(1).HeaderText = "DIKLAT"
                .Columns(2).HeaderText = "LOKASI"
                .Columns(3).HeaderText = "INSTANSI"
                .Columns(4).HeaderText = "MULAI"
                .Columns(5).HeaderText = "SAMPAI"
                .Columns(6).HeaderText = "JML JAM"
                .Columns(7).HeaderText = "NO STTPL"
                .Columns(8).HeaderText = "TGL"
                .Columns(1).DefaultCellStyle.WrapMode = DataGridViewTriState.[True]
                .Columns(2).DefaultCellStyle.WrapMode = DataGridViewTriState.[True]
                .Columns(3).DefaultCellStyle.WrapMode = DataGridViewTriState.[True]
                .Columns(7).DefaultCellStyle.WrapMode = DataGridViewTriState.[True]
                .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

                GridColor(grdLat, Color.FromArgb(56, 68, 79),
                     Color.FromArgb(241, 242, 247),
                     Color.FromArgb(56, 68, 79))
            End If
        End With

    End Sub

    ''' <summary>
    ''' A second handler for the same Load event as frm11_Personal_Load, so both run when the form
    ''' loads.
    ''' </summary>
    Private Sub frmDiklat_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i As Integer

        ' tLat holds the controls named tDik0 to tDik7. The array tDik holds the separate txtDik0
        ' to txtDik8 controls. tLat has to be filled before TampilLat, which writes into it.
        tLat = {tDik0, tDik1, tDik2, tDik3, tDik4, tDik5, tDik6, tDik7}
        For i = 0 To 7
            tLat(i).ReadOnly = True
        Next

        TampilLat()
        ' frm11_Personal_Load also calls AturMenuKanan on this form, with other arguments.
        AturMenuKanan("nol", True)


    End Sub

End Class
