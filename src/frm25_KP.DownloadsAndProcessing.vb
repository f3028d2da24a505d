' Handles the detail side of an award-proposal screen for the employee number in txtU1. Preview
' buttons fetch single documents and open them, and a bulk download saves every located document
' into a per-employee folder under Berkas. The reject, finish and collect buttons move the card
' selected in MYt(0) to status 4, 5 or 6 in mts_kartu. After each successful change, LoadSemua
' reloads the grid and the cbStat status filter on sDetil is applied again, with the caption
' showing the visible row count. Other handlers fill the supervisor fields, toggle an admin panel
' after a permission check and filter the grid by name.
Partial Public Class frm25_KP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Looks up the stored location for txtU1 and a fixed form code. An empty result means nothing
    ''' was uploaded for that code. Otherwise the file is downloaded and opened with its associated
    ''' program. Prev3 and Prev4 repeat this with other codes.
    ''' </summary>
    Private Sub Prev2_Click(sender As System.Object, e As System.EventArgs) Handles Prev2.Click
        Cursor = Cursors.WaitCursor
        Dim aKdFrm As String = "38"
        Dim xLok As String
        xLok = Lokasi_eFile_jen(txtU1.Text, aKdFrm)

        If xLok <> "" Then
            If DownloadFile(xLok) = True Then
                ' The opened path is built only from App_Path\File and xLok, so the preview works
                ' only if DownloadFile saved the file under that exact name.
                Process.Start(App_Path & "\File\" & xLok)
            Else
                MsgBox("Gagal Download", 0 + 16, "GAGAL!")
            End If
        Else
            MsgBox("File tidak ada, silahkan upload ulang!!", 0 + 16, "GAGAL!")
        End If

        Cursor = Cursors.Default
    End Sub

    Private Sub Prev3_Click(sender As System.Object, e As System.EventArgs) Handles Prev3.Click
        Cursor = Cursors.WaitCursor
        Dim aKdFrm As String = "07"
        Dim xLok As String
        xLok = Lokasi_eFile_jen(txtU1.Text, aKdFrm)

        If xLok <> "" Then
            If DownloadFile(xLok) = True Then
                Process.Start(App_Path & "\File\" & xLok)
            Else
                MsgBox("Gagal Download", 0 + 16, "GAGAL!")
            End If
        Else
            MsgBox("File tidak ada, silahkan upload ulang!!", 0 + 16, "GAGAL!")
        End If

        Cursor = Cursors.Default
    End Sub
    Private Sub Prev4_Click(sender As System.Object, e As System.EventArgs) Handles Prev4.Click
        Cursor = Cursors.WaitCursor
        Dim aKdFrm As String = "50"
        Dim xLok As String
        xLok = Lokasi_eFile_jen(txtU1.Text, aKdFrm)

        If xLok <> "" Then
            If DownloadFile(xLok) = True Then
                Process.Start(App_Path & "\File\" & xLok)
            Else
                MsgBox("Gagal Download", 0 + 16, "GAGAL!")
            End If
        Else
            MsgBox("File tidak ada, silahkan upload ulang!!", 0 + 16, "GAGAL!")
        End If

        Cursor = Cursors.Default
    End Sub
    Private Sub Prev5_Click(sender As System.Object, e As System.EventArgs) Handles Prev5.Click
        Cursor = Cursors.WaitCursor
        ' The form code is "30_" joined to an xTh entry: Prev5 uses xTh(0) and Prev6 uses xTh(1),
        ' so an entry "X" gives "30_X".
        Dim aKdFrm As String = "30_" & xTh(0)
        Dim xLok As String
        xLok = Lokasi_eFile_jen(txtU1.Text, aKdFrm)

        If xLok <> "" Then
            If DownloadFile(xLok) = True Then
                Process.Start(App_Path & "\File\" & xLok)
            Else
                MsgBox("Gagal Download", 0 + 16, "GAGAL!")
            End If
        Else
            MsgBox("File tidak ada, silahkan upload ulang!!", 0 + 16, "GAGAL!")
        End If

        Cursor = Cursors.Default
    End Sub
    Private Sub Prev6_Click(sender As System.Object, e As System.EventArgs) Handles Prev6.Click
        Cursor = Cursors.WaitCursor
        Dim aKdFrm As String = "30_" & xTh(1)
        Dim xLok As String
        xLok = Lokasi_eFile_jen(txtU1.Text, aKdFrm)

        If xLok <> "" Then
            If DownloadFile(xLok) = True Then
                Process.Start(App_Path & "\File\" & xLok)
            Else
                MsgBox("Gagal Download", 0 + 16, "GAGAL!")
            End If
        Else
            MsgBox("File tidak ada, silahkan upload ulang!!", 0 + 16, "GAGAL!")
        End If

        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Returns True only when every non-empty LokeFile entry from 0 to 6 downloads without an
    ''' exception and entry 6's file then exists in the folder. If entry 6 is empty, the check at
    ''' the end tests the folder path plus a backslash, which File.Exists reports as False, so the
    ''' result is False.
    ''' </summary>
    Private Function DownloadSemua(ByVal xnip As String) As Boolean
        Cursor = Cursors.WaitCursor
        DownloadSemua = False
        Dim xPath = App_Path & "\Berkas\" & xnip
        Dim xAda As Boolean = False
        If (Not System.IO.Directory.Exists(xPath)) Then
            System.IO.Directory.CreateDirectory(xPath)
        End If
        For i = 0 To 6
            ' Empty entries are skipped, so any number of the seven slots may be unused without
            ' failing the loop.
            If LokeFile(i) <> "" Then
                ' A copy left from an earlier run is deleted first, so a file found afterwards
                ' came from this download.
                If System.IO.File.Exists(xPath & "\" & LokeFile(i)) = True Then
                    System.IO.File.Delete(xPath & "\" & LokeFile(i))
                End If
                Try
                    Using wClient As New System.Net.WebClient()
                        wClient.DownloadFile("https://files.example/s1p1nt3r/upload/" & LokeFile(i), xPath & "\" & LokeFile(i))
                    End Using
                Catch ex As Exception
                    ' The first failed download ends the function with the False set above,
                    ' leaving files already saved in the folder.
                    Cursor = Cursors.Default
                    Exit Function
                End Try
            End If
        Next
        If System.IO.File.Exists(xPath & "\" & LokeFile(6)) = True Then
            xAda = True
        End If

        Cursor = Cursors.Default
        If xAda Then DownloadSemua = True
    End Function
    Private Sub cbStat_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cbStat.SelectedIndexChanged
        ' An empty grid keeps its filter and title, unless a filter emptied it.
        If grdDetil.RowCount = 0 AndAlso (sDetil Is Nothing OrElse sDetil.Filter = "") Then Exit Sub
        Cursor = Cursors.WaitCursor
        ' "Proses Usul" clears the filter to show every row; any other status text becomes an
        ' equality filter on column p, so a status "X" gives p = 'X'.
        If cbStat.Text = "Proses Usul" Then
            sDetil.Filter = ""
        Else
            sDetil.Filter = "p = '" + Me.cbStat.Text + "'"
        End If

        grdDetil.Refresh()
        ' The count is read after the filter and refresh, so it reflects only the rows still
        ' visible.
        Me.Text = "Menampilkan Usulan Penghargaan Sejumlah: " & grdDetil.RowCount
        Cursor = Cursors.Default
    End Sub

    Private Sub btnTolak_Click(sender As System.Object, e As System.EventArgs) Handles btnTolak.Click
        Cursor = Cursors.WaitCursor
        ' A rejection needs a reason in sa7. Its quotes are doubled before the reason is stored in
        ' kar_ket with status 4, and the second EksekusiPG argument describes the action by the
        ' name in txtU2.
        If sa7.Text <> "" Then
            If EksekusiPG("UPDATE mts_kartu SET kar_stat = 4,kar_ket = '" & Replace(sa7.Text, "'", "''") & "' WHERE kar_id = " & MYt(0).Text, "Tolak usul penghargaan a.n. " & txtU2.Text) = True Then
                MsgBox("Data berhasil ditolak", 0 + 64)

                LoadSemua()

                ' When the reload returns no rows, the filter is not set and the caption keeps its
                ' previous count.
                If grdDetil.RowCount <> 0 Then
                    If cbStat.Text = "Proses Usul" Then
                        sDetil.Filter = ""
                    Else
                        sDetil.Filter = "p = '" + Me.cbStat.Text + "'"
                    End If
                    grdDetil.Refresh()
                    Me.Text = "Menampilkan Usulan Penghargaan Sejumlah: " & grdDetil.RowCount
                End If
            Else
                MsgBox("Penolakan gagal!!!", 0 + 16)
            End If
        Else
            sa7.Focus()
            MsgBox("Alasan penolakan wajib diisi", 0 + 64)
        End If

        Cursor = Cursors.Default
    End Sub
    Private Sub btnSelesai_Click(sender As System.Object, e As System.EventArgs) Handles btnSelesai.Click
        Cursor = Cursors.WaitCursor
        ' A certificate date equal to today counts as not filled in, so the user must pick a
        ' different date as well as entering a number.
        If txtU8.Text = "" Or dtU0.Value.Date = Today Then
            MsgBox("Nomor & Tgl Sertifikat wajib diisi", 0 + 64)
            txtU8.Focus()
        Else
            ' Status 5 stores the certificate number with its quotes doubled and the date as
            ' yyyy-MM-dd text.
            If EksekusiPG("UPDATE mts_kartu SET kar_stat = 5,kar_nokar = '" & Replace(txtU8.Text, "'", "''") & "', kar_tgl = '" & Format(dtU0.Value, "yyyy-MM-dd") & "' WHERE kar_id = " & MYt(0).Text, "Proses selesai penghargaan a.n. " & txtU2.Text) = True Then
                MsgBox("Berhasil menyelesaikan proses", vbInformation)

                LoadSemua()

                If grdDetil.RowCount <> 0 Then
                    If cbStat.Text = "Proses Usul" Then
                        sDetil.Filter = ""
                    Else
                        sDetil.Filter = "p = '" + Me.cbStat.Text + "'"
                    End If
                    grdDetil.Refresh()
                    Me.Text = "Menampilkan Usulan Penghargaan Sejumlah: " & grdDetil.RowCount
                End If
            Else
                MsgBox("Penyelesaian gagal!!!", vbCritical)
            End If
        End If

        Cursor = Cursors.Default
    End Sub

    Private Sub btnSimpeg_Click(sender As System.Object, e As System.EventArgs) Handles btnSimpeg.Click
        Cursor = Cursors.WaitCursor
        ' The "Sudah diambil" status text blocks collecting the same record twice.
        If txStat.Text = "Sudah diambil" Then
            MsgBox("Data telah diproses!!", vbCritical)
        Else
            ' The status becomes 6 and the history row is inserted in one transaction, so a failed
            ' insert undoes the status too and the record can be collected again.
            EksekusiPG("BEGIN", "Mulai ambil penghargaan a.n. " & txtU2.Text)
            ' A failed status update is rolled back before leaving, so nothing from this click
            ' remains.
            If EksekusiPG("UPDATE mts_kartu SET kar_stat = 6 WHERE kar_id = " & MYt(0).Text, "Proses ambil penghargaan a.n. " & txtU2.Text) = False Then
                EksekusiPG("ROLLBACK", "Batal ambil penghargaan a.n. " & txtU2.Text)
                MsgBox("Gagal menyelesaikan proses", vbCritical, "GAGAL")
                Cursor = Cursors.Default
                Exit Sub
            End If

            ' The new rank (kar_tipe) goes into the rank history with the decree number and date
            ' in txtU8 and dtU0; its TMT is the first day of the batch's period, as LoadUsul reads it.
            Try
                ' The parameters @p0 to @p4 are the card id, the decree number, the decree date,
                ' Pengguna(1) and today's date. A period starting with year YYYY and ending in
                ' April gives a TMT of YYYY-04-01, and any other period gives YYYY-10-01. CInt
                ' throws on a non-numeric MYt(0), which also reaches the rollback.
                Eksekusi("INSERT INTO rwgolru (gol_pnsnip,gol_kodgol,gol_noskep,gol_tmtgol,gol_tgskep,gol_creaby,gol_creadt) SELECT kar_nip,kar_tipe,@p1," &
                         "(substring(usul_periode,1,4) || CASE WHEN usul_periode LIKE '%April' THEN '-04-01' ELSE '-10-01' END)::date,@p2,@p3,@p4 " &
                         "FROM mts_kartu, mts_usul WHERE kar_id_mts = usul_id AND kar_id = @p0", CInt(MYt(0).Text), txtU8.Text, Format(dtU0.Value, "yyyy-MM-dd"), Pengguna(1), Format(Now, "yyyy-MM-dd"))
                ' The commit is reached only when the insert did not throw. An exception from
                ' either statement rolls back the status change as well.
                Eksekusi("COMMIT")
            Catch ex As Exception
                EksekusiPG("ROLLBACK", "Batal ambil penghargaan a.n. " & txtU2.Text)
                MsgBox("Gagal menyimpan ke simpeg", vbCritical, "GAGAL")
                Cursor = Cursors.Default
                Exit Sub
            End Try

            ' The grid is reloaded only after a commit, so it never shows the status of a
            ' rolled-back attempt.
            LoadSemua()

            If grdDetil.RowCount <> 0 Then
                If cbStat.Text = "Proses Usul" Then
                    sDetil.Filter = ""
                Else
                    sDetil.Filter = "p = '" + Me.cbStat.Text + "'"
                End If
                grdDetil.Refresh()
                Me.Text = "Menampilkan Usulan Penghargaan Sejumlah: " & grdDetil.RowCount
            End If

            MsgBox("Penyelesaian berhasil", vbInformation, "BERHASIL")
        End If

        Cursor = Cursors.Default
    End Sub

    Private Sub btnDownload_Click(sender As System.Object, e As System.EventArgs) Handles btnDownload.Click
        If txtU1.Text = "" Then
            MsgBox("Data tidak ada, pilih data yang ada", 0 + 16, "GAGAL")
            Exit Sub
        End If

        ' Before DownloadSemua reads LokeFile, CariEfile is called with the employee number and
        ' with the rank that Golru converts from txtOldGol.
        CariEfile(txtU1.Text, Golru(txtOldGol.Text))

        Dim TrackingStr As String = App_Path & "\Berkas\" & txtU1.Text

        If DownloadSemua(txtU1.Text) = True Then
            MsgBox("Silahkan cek hasil download", vbInformation, "BERHASIL")
            ' Explorer's /n and /e switches open a new window in explorer view at the employee's
            ' download folder.
            System.Diagnostics.Process.Start("explorer.exe", String.Format("/n, /e, {0}", TrackingStr))
        Else
            MsgBox("Download berkas gagal", vbCritical, "GAGAL")
        End If

    End Sub

    Private Sub lblAdmin_MouseLeave(sender As Object, e As System.EventArgs) Handles lblAdmin.MouseLeave
        ' Entering turns the label red, and the first mouse move inside turns it white. Leaving
        ' sets violet.
        lblAdmin.ForeColor = Color.Violet
    End Sub

    Private Sub lblAdmin_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblAdmin.MouseMove
        lblAdmin.ForeColor = Color.White
    End Sub

    Private Sub lblAdmin_MouseEnter(sender As Object, e As System.EventArgs) Handles lblAdmin.MouseEnter
        lblAdmin.ForeColor = Color.Red
    End Sub

    Private Sub lblAdmin_Click(sender As Object, e As System.EventArgs) Handles lblAdmin.Click
        ' The expanded height is four times btnTolak's height. Only a height of exactly 20 counts
        ' as collapsed, so any other height collapses the panel on the next click.
        Dim xLeft As Integer = btnTolak.Height * 4
        ' Users without the permission code see a message, and the panel keeps its current height.
        If CekOtoritas(Pengguna(1), "020701") = True Then
            If pAdmin.Height = 20 Then
                pAdmin.Height = xLeft
                lblAdmin.Text = "Hide"
            Else
                pAdmin.Height = 20
                lblAdmin.Text = "Verifikasi BKD"
            End If
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", vbInformation)
        End If
    End Sub
    Private Sub txPeriod_TextChanged(sender As System.Object, e As System.EventArgs) Handles txPeriod.TextChanged
        ' Empty text is ignored, so clearing txPeriod does not wipe the period shown in cb0.
        If txPeriod.Text <> "" Then
            cb0.Text = txPeriod.Text
        End If
    End Sub
    Private Sub txt2_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt2.TextChanged
        If txt2.Text <> "" Then
            ' The text is used as cb1's SelectedValue, selecting the item whose value matches
            ' txt2, and empty text leaves the selection alone.
            cb1.SelectedValue = txt2.Text
        End If
    End Sub

    Private Sub btnAtasan_Click(sender As System.Object, e As System.EventArgs) Handles btnAtasan.Click
        ' The supervisor NIP must be exactly 18 characters, so an empty box and any other length
        ' both get the message.
        If Len(txtU20.Text) = 18 Then
            Dim dt As New DataTable
            Dim aSQL As String = "SELECT a.pns_pnsnip as a,fullname(a.pns_glrdpn,a.pns_pnsnam,a.pns_glrblk) as b,
                        a.jab as c,a.pns_unitor as d,a.nminsduk as e,(SELECT x.nm_pkt from golru x WHERE x.kd_gol = a.pns_golru) as f,
                        nm_gol as g,pns_tmtgol as h FROM dukpns a WHERE a.pns_pnsnip = '" & Replace(txtU20.Text, "'", "''") & "'"
            SetTabelPG(dt, aSQL)
            ' From the first matching row, name, position, rank and grade fill MYt(19), MYt(22)
            ' and MYt(21), with rank and grade joined by " / ". The rank date goes to dtU4. When
            ' no row matches, the fields stay unchanged.
            If dt.Rows.Count > 0 Then
                With dt
                    MYt(19).Text = .Rows(0).Item("b")
                    MYt(22).Text = .Rows(0).Item("c")
                    MYt(21).Text = .Rows(0).Item("f") & " / " & .Rows(0).Item("g")
                    dtU4.Value = Str2date(.Rows(0).Item("h"))
                End With
            End If
            dt = Nothing
        Else
            MsgBox("NIP atasan tidak boleh kosong")
        End If
    End Sub

    ''' <summary>
    ''' These handlers are empty, so text changes in txtU29 and txtU27 have no effect here.
    ''' </summary>
    Private Sub txtU29_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtU29.TextChanged
    End Sub

    Private Sub txtU27_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtU27.TextChanged
    End Sub
    Private Sub txtFnam_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtFnam.TextChanged
        If Me.txtFnam.Text <> "" Then
            ' The name filter replaces any status filter from cbStat. LikeText prepares the typed
            ' text for the LIKE pattern, and clearing the box removes every filter.
            sDetil.Filter = "d LIKE '%" + LikeText(Me.txtFnam.Text) + "%'"
        Else
            sDetil.Filter = ""
        End If

        grdDetil.Refresh()
    End Sub
End Class
