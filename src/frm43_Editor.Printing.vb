' Stages a personnel record into the temp tables before a report form is shown. RptDataUtama
' empties temp through temp4. It then writes one header row into temp from the form fields, one
' row per DGVgol row into temp2 and one per DGVjab row into temp3. Spouse rows and then child
' rows, both read from the database, go into temp4 under one running number. The DRH click runs
' that staging before showing frmRptDRH. The HD click first checks the disciplinary history and
' only then writes one row into temp and shows fRptSuperHukdis.
Imports System.IO
Imports MySql.Data.MySqlClient
Partial Public Class frm43_Editor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Concatenating with "" turns Nothing into an empty string before escaping. Every value in
    ''' this file that lands between single quotes in SQL text passes through here.
    ''' </summary>
    Private Function SqlStr(ByVal v As Object) As String
        Return MySqlHelper.EscapeString("" & v)
    End Function

    ''' <summary>
    ''' tPN is never read here; each staging step below reuses tNg and SQLAdd3 as scratch.
    ''' </summary>
    Private Sub RptDataUtama()
        Dim tPN(15) As String, tNg(2) As String
        Dim Tgl_Lahir As Date = dt01.Value, Usia_Peg, Usia_Plt As String, NmCari As String
        Me.Cursor = Cursors.WaitCursor
        ' All four tables are cleared first, so earlier rows never mix with this record's rows.
        EntryData("DELETE FROM temp") : EntryData("DELETE FROM temp2") : EntryData("DELETE FROM temp3") : EntryData("DELETE FROM temp4")

        Dim Dimint(3) As String, Tabel As New DataTable, NmBid_SLTH As String = ""

        ' The lookup key is the first character of tx19 when that character, read through Desimal,
        ' is below 4, and otherwise the first three characters; for example "3…" gives "3" and
        ' "412…" gives "412".
        If Desimal(Mid(tx19.Text, 1, 1)) < 4.0 Then
            NmBid_SLTH = Mid(tx19.Text, 1, 1)
        Else
            NmBid_SLTH = Mid(tx19.Text, 1, 3)
        End If

        ' The aliases return column d first, so Dimint(0..2) receive d, c and b from the first
        ' matching row only; with no match all three stay blank.
        SetTabelPG(Tabel, "SELECT d as a,c as b,b as c FROM kepala_pd_plt WHERE a = '" & SqlStr(NmBid_SLTH) & "'")
        If Tabel.Rows.Count <> 0 Then
            Dimint(0) = Tabel.Rows(0).Item(0).ToString
            Dimint(1) = Tabel.Rows(0).Item(1).ToString
            Dimint(2) = Tabel.Rows(0).Item(2).ToString
        Else
            Dimint(0) = ""
            Dimint(1) = ""
            Dimint(2) = ""
        End If

        Usia_Peg = tx27.Text & " th. " & tx28.Text & " bl."
        ' Age comes from whole month boundaries crossed since dt01, so the day of the month is
        ' ignored; for example 487 months gives "40 th. 7 bl.".
        Usia_Plt = CStr(DateDiff(DateInterval.Month, Tgl_Lahir, Now) \ 12) & _
                    " th. " & CStr(DateDiff(DateInterval.Month, Tgl_Lahir, Now) Mod 12) & " bl."

        ' Trailing empty parts are dropped, but a filled tx22 always includes tx21, so an empty
        ' tx21 then yields "x -  - z".
        If tx22.Text <> "" Then
            NmCari = tx20.Text + " - " + tx21.Text + " - " + tx22.Text
        Else
            If tx21.Text <> "" Then
                NmCari = tx20.Text + " - " + tx21.Text
            Else
                NmCari = tx20.Text
            End If
        End If

        Dim SexAdm As String = ""

        ' Any value other than "L", including an empty box, is printed as Perempuan.
        If tx05.Text = "L" Then
            SexAdm = "Laki-laki"
        Else
            SexAdm = "Perempuan"
        End If

        ' Exactly one header row with twenty columns, a to t; column n is stamped with today's
        ' date via SebutTanggal.
        Dim SQLAdd3 As String = "INSERT INTO temp(a,b,c,d,e,f,g,h,i,j,k,l,m,n,o,p,q,r,s,t) " & _
            "VALUES('" & SqlStr(FullName(tx02.Text, tx04.Text, tx03.Text)) & _
            "','" & SqlStr(tx00.Text) & "','" & SqlStr(tx07.Text & ", " & SebutTanggal(dt00.Value)) & _
            "','" & SqlStr(SexAdm) & "','" & SqlStr(cb4.Text) & "','" & SqlStr(tx26.Text & " (" & cb3.Text & ")") & _
            "','" & SqlStr(cb9.Text) & "','" & SqlStr(Usia_Peg) & "','" & SqlStr(Usia_Plt) & _
            "','" & SqlStr(NmCari) & "','" & SqlStr(tx25.Text) & "','" & SqlStr(tx17.Text & " th. " & tx18.Text) & "','" & SqlStr(Trim(tx35.Text) & vbCrLf & _
            ToProperCase(tx37.Text) & " - " & ToProperCase(tx38.Text) & " - " & ToProperCase(tx39.Text) & ",  No.HP. " & tx33.Text) & _
            "','" & SqlStr("Lanrivik, " & SebutTanggal(DateValue(Now))) & "','" & SqlStr(Dimint(0)) & "','" & SqlStr(Dimint(1)) & "','" & SqlStr(Dimint(2)) & _
            "','" & SqlStr(tx32.Text) & "','" & SqlStr(tx42.Text) & "','" & SqlStr(tx44.Text) & "')"
        EntryData(SQLAdd3)

        ' The grid columns are read by fixed index, so reordering DGVgol's columns changes what
        ' lands in temp2.
        With DGVgol

            Dim iRow As Integer

            If .Rows.Count <> 0 Then

                For iRow = 0 To .Rows.Count - 1

                    ' A cell without a date gives a blank date. Otherwise the cell's date is
                    ' rewritten as dd-MM-yyyy.
                    If .Item(6, iRow).Value & "" = "" Then
                        tNg(0) = ""
                    Else
                        tNg(0) = Format(DateValue(.Item(6, iRow).Value), "dd-MM-yyyy")
                    End If

                    If .Item(7, iRow).Value & "" = "" Then
                        tNg(1) = ""
                    Else
                        tNg(1) = Format(DateValue(.Item(7, iRow).Value), "dd-MM-yyyy")
                    End If

                    ' Column a is the 1-based grid row number; columns 10 and 11 get " th." and "
                    ' bl." suffixes even when the cells are blank.
                    SQLAdd3 = "INSERT INTO temp2(a,b,c,d,e,f,g,h,i) VALUES('" & (iRow + 1) & _
                                "','" & SqlStr(.Item(4, iRow).Value & " (" & .Item(3, iRow).Value & ")") & _
                                "','" & SqlStr(.Item(5, iRow).Value) & _
                                "','" & SqlStr(tNg(0)) & "','" & SqlStr(tNg(1)) & _
                                "','" & SqlStr(.Item(10, iRow).Value & " th.") & _
                                "','" & SqlStr(.Item(11, iRow).Value & " bl.") & _
                                "','" & SqlStr(.Item(14, iRow).Value) & _
                                "','" & SqlStr(.Item(15, iRow).Value) & "')"
                    EntryData(SQLAdd3)
                Next

            End If

        End With

        ' Same pattern as DGVgol, but the dates come from columns 14 and 15.
        With DGVjab

            Dim iRow As Integer

            If .Rows.Count <> 0 Then

                For iRow = 0 To .Rows.Count - 1

                    If .Item(14, iRow).Value & "" = "" Then
                        tNg(0) = ""
                    Else
                        tNg(0) = Format(DateValue(.Item(14, iRow).Value), "dd-MM-yyyy")
                    End If

                    If .Item(15, iRow).Value & "" = "" Then
                        tNg(1) = ""
                    Else
                        tNg(1) = Format(DateValue(.Item(15, iRow).Value), "dd-MM-yyyy")
                    End If

                    ' Unlike temp2, the later date (column 15) goes into f and the earlier one
                    ' (column 14) into g.
                    SQLAdd3 = "INSERT INTO temp3(a,b,c,d,e,f,g) VALUES('" & (iRow + 1) & _
                                "','" & SqlStr(.Item(4, iRow).Value) & _
                                "','" & SqlStr(.Item(7, iRow).Value) & _
                                "','" & SqlStr(.Item(6, iRow).Value) & _
                                "','" & SqlStr(.Item(11, iRow).Value) & _
                                "','" & SqlStr(tNg(1)) & _
                                "','" & SqlStr(tNg(0)) & "')"
                    EntryData(SQLAdd3)
                Next

            End If

        End With

        ' The LEFT JOIN keeps spouses whose birthplace code has no kablahir match, giving an empty
        ' place; rows follow si_posisi order.
        SQLAdd3 = "SELECT a.si_namasi as a,b.lhr_namkab as b,a.si_tgllhr as c,a.si_iznrai as d,a.si_tglnik as e, a.si_karis as f " & _
                  "FROM istri a LEFT JOIN kablahir b ON a.si_kablhr = b.lhr_kodkab " & _
                  "WHERE a.si_pnsnip = '" & SqlStr(tx00.Text) & "' ORDER BY a.si_posisi"

        ' Ng starts at 1 and is shared with the child loop below, so with two spouses the first
        ' child is numbered 3.
        Dim tblTemp As New DataTable, Ng As Integer = 1, tSex(2) As String

        SetTabelPG(tblTemp, SQLAdd3)

        If tblTemp.Rows.Count <> 0 Then

            ' The 15th character of tKey decides the labels: "1" gives Istri/Perempuan, anything
            ' else Suami/Laki-laki, for every spouse row alike.
            If Mid(tKey.Text, 15, 1) = "1" Then
                tSex(0) = "Istri"
                tSex(1) = "Perempuan"
            Else
                tSex(0) = "Suami"
                tSex(1) = "Laki-laki"
            End If

            With tblTemp
                Dim iRow As Integer
                For iRow = 0 To .Rows.Count - 1

                    If .Rows(iRow).Item(2).ToString = "" Then
                        tNg(0) = ""
                    Else
                        tNg(0) = Format(DateValue(.Rows(iRow).Item(2).ToString), "dd-MM-yyyy")
                    End If

                    ' Column "e" is looked up by alias, the same field as index 4.
                    If .Rows(iRow).Item("e").ToString = "" Then
                        tNg(1) = ""
                    Else
                        tNg(1) = Format(DateValue(.Rows(iRow).Item("e").ToString), "dd-MM-yyyy")
                    End If

                    SQLAdd3 = "INSERT INTO temp4(a,b,c,d,e,f,g,h) VALUES('" & Ng & _
                                "','" & SqlStr(.Rows(iRow).Item(0).ToString) & _
                                "','" & SqlStr(tSex(0)) & _
                                "','" & SqlStr(ToProperCase(.Rows(iRow).Item(1).ToString) & ", " & tNg(0)) & _
                                "','" & SqlStr(tSex(1)) & _
                                "','" & SqlStr(tNg(1)) & _
                                "','" & SqlStr(.Rows(iRow).Item("d").ToString) & _
                                "','" & SqlStr(.Rows(iRow).Item("f").ToString) & "')"
                    EntryData(SQLAdd3)

                    Ng = Ng + 1

                Next

            End With


        End If


        ' Children follow ank_posisi order and also keep unmatched birthplaces through the LEFT
        ' JOIN.
        SQLAdd3 = "SELECT a.ank_anknam as a,b.lhr_namkab as b, a.ank_tgllhr as c,a.ank_anksex as d,a.ank_posisi as e " & _
            "FROM anak a " & _
            "LEFT JOIN kablahir b " & _
            "ON a.ank_temlhr = b.lhr_kodkab " & _
            "WHERE a.ank_pnsnip = '" & SqlStr(tx00.Text) & "' order by a.ank_posisi"

        Dim Tabel01 As New DataTable

        SetTabelPG(Tabel01, SQLAdd3)

        With Tabel01
            Dim iRow As Integer
            If .Rows.Count <> 0 Then

                For iRow = 0 To .Rows.Count - 1

                    ' Only "L" means Laki-laki; any other sex code prints as Perempuan.
                    If .Rows(iRow).Item(3).ToString = "L" Then
                        tSex(1) = "Laki-laki"
                    Else
                        tSex(1) = "Perempuan"
                    End If

                    If .Rows(iRow).Item(2).ToString = "" Then
                        tNg(0) = ""
                    Else
                        tNg(0) = Format(DateValue(.Rows(iRow).Item(2).ToString), "dd-MM-yyyy")
                    End If

                    ' Child rows fill only a to e, so columns f to h stay unset for them.
                    SQLAdd3 = "INSERT INTO temp4(a,b,c,d,e) VALUES('" & Ng & _
                                "','" & SqlStr(.Rows(iRow).Item(0).ToString) & _
                                "','Anak" & _
                                "','" & SqlStr(ToProperCase(.Rows(iRow).Item(1).ToString) & ", " & tNg(0)) & _
                                "','" & SqlStr(tSex(1)) & "')"
                    EntryData(SQLAdd3)

                    Ng = Ng + 1

                Next

            End If

        End With

        ' The photo is written only when FixFoto is set, under a file named by tx00 with a .JPG
        ' suffix; the folder is created first if absent.
        If FixFoto = True Then
            Dim PathDir As String = IO.Path.Combine(App_Path, "image", "foto") 'Determine the directory path.
            If Directory.Exists(PathDir) Then 'Check if directory is there.
                pic.Image.Save(IO.Path.Combine(PathDir, tx00.Text & ".JPG"))
            Else
                System.IO.Directory.CreateDirectory(PathDir)
                pic.Image.Save(IO.Path.Combine(PathDir, tx00.Text & ".JPG"))
            End If

        End If

        ' The wait cursor is restored only after every step above has finished.
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub lblCetakDRH_Click(sender As Object, e As EventArgs) Handles lblCetakDRH.Click
        ' Staging must finish before the report form opens, and NipFotoCetak is set from the same
        ' tx00 value that keyed the staged rows.
        RptDataUtama()
        NipFotoCetak = tx00.Text
        frmRptDRH.Show()
    End Sub

    ''' <summary>
    ''' Pressing, hovering and leaving give the label three background colours, acting as button
    ''' feedback.
    ''' </summary>
    Private Sub lblCetakDRH_MouseDown(sender As Object, e As EventArgs) Handles lblCetakDRH.MouseDown
        lblCetakDRH.BackColor = Color.OrangeRed
    End Sub

    Private Sub lblCetakDRH_MouseMove(sender As Object, e As MouseEventArgs) Handles lblCetakDRH.MouseMove
        lblCetakDRH.BackColor = Color.Orange
    End Sub

    Private Sub lblCetakDRH_MouseLeave(sender As Object, e As EventArgs) Handles lblCetakDRH.MouseLeave
        lblCetakDRH.BackColor = Color.LightSteelBlue
    End Sub

    Private Sub lblCetakHD_Click(sender As Object, e As EventArgs) Handles lblCetakHD.Click
        Me.Cursor = Cursors.WaitCursor
        Dim TblTemp As New DataTable, CmbTemp2 As String
        ' Descending order on hd_jnshuk puts the highest penalty type in row 0, so only that row
        ' needs checking.
        CmbTemp2 = "SELECT a.hd_jnshuk as a,a.hd_tmthuk as b FROM rwdisiplin a WHERE a.hd_pnsnip = '" & SqlStr(tx00.Text) & "' ORDER BY hd_jnshuk DESC"
        SetTabelPG(TblTemp, CmbTemp2)

        If TblTemp.Rows.Count <> 0 Then

            ' A type above 3 shows a message with that row's date and ends the handler before
            ' anything is staged.
            If Int(TblTemp.Rows(0).Item(0).ToString) > 3 Then
                MsgBox("a/n : " & tx04.Text & " pernah dijatuhi hukuman disiplin sedang/berat pada tanggal: " & TblTemp.Rows(0).Item(1).ToString, _
                       MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "TMS HUKUMAN DISIPLIN !")
                TblTemp = Nothing
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

        End If
            ' Reached when the employee has no disciplinary rows or only light ones (type up
            ' to 3).
            TblTemp = New DataTable
            ' The inner SELECT matches column b against pns_pnsnip to build the "rank, group" text
            ' returned as a; only the first returned row is used.
            SetTabelPG(TblTemp, _
                         "SELECT (SELECT CONCAT(y.nm_pkt,', ',y.nm_gol) from dbpns x,golru y " & _
                         "WHERE x.pns_pnsnip = b AND x.pns_golru=y.kd_gol) as a,b,c,d,nminsduk as e " & _
                         "FROM kepala_pd_plt where nminsduk='Badan Kepegawaian Daerah'")

            ' temp is cleared even when the query above returned no rows.
            EntryData("DELETE FROM temp")

            If TblTemp.Rows.Count <> 0 Then

                With TblTemp

                    Dim tPN As String = ""

                    ' Unlike NmCari, the name parts are joined with single spaces.
                    If tx22.Text = "" Then
                        If tx21.Text = "" Then
                            tPN = tx20.Text
                        Else
                            tPN = tx20.Text & " " & tx21.Text
                        End If
                    Else
                        tPN = tx20.Text & " " & tx21.Text & " " & tx22.Text
                    End If

                    ' Column a is left unset; l gets a fixed place label, padding and only the
                    ' current year.
                    CmbTemp2 = "INSERT INTO temp(b,c,d,e,f,g,h,i,j,k,l) VALUES('" & _
                               SqlStr(.Rows(0).Item("c").ToString) & "','" & _
                                SqlStr(.Rows(0).Item("b").ToString) & "','" & _
                                SqlStr(.Rows(0).Item("a").ToString) & "','" & _
                                SqlStr(.Rows(0).Item("d").ToString) & "','" & _
                                SqlStr(.Rows(0).Item("e").ToString) & "','" & _
                                SqlStr(tx04.Text) & "','" & _
                                SqlStr(tx00.Text) & "','" & _
                                SqlStr(tx26.Text & ", " & cb3.Text) & "','" & _
                                SqlStr(tx25.Text) & "','" & _
                                SqlStr(tPN) & "','" & _
                                "Lanrivik,                          " & Year(Now) & "')"
                    EntryData(CmbTemp2)

                End With
                fRptSuperHukdis.Show()
            Else
                ' With no matching row nothing is inserted, the report form stays closed and an
                ' error message is shown.
                Me.Cursor = Cursors.Default
                MsgBox("Gagal mengambil data BKD", MsgBoxStyle.Critical, "GAGAL")
            End If

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub lblCetakHD_MouseDown(sender As Object, e As EventArgs) Handles lblCetakHD.MouseDown
        lblCetakHD.BackColor = Color.OrangeRed
    End Sub

    ''' <summary>
    ''' Same colour feedback as the DRH label.
    ''' </summary>
    Private Sub lblCetakHD_MouseMove(sender As Object, e As MouseEventArgs) Handles lblCetakHD.MouseMove
        lblCetakHD.BackColor = Color.Orange
    End Sub

    Private Sub lblCetakHD_MouseLeave(sender As Object, e As EventArgs) Handles lblCetakHD.MouseLeave
        lblCetakHD.BackColor = Color.LightSteelBlue
    End Sub
End Class
