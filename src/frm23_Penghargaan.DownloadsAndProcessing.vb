' Lets a user open single attachments of the selected record, download all of them into a folder
' for that record, filter the detail grid, and move the record to status 4, 5 or 6 in mts_kartu.
' Each Prev button builds a document key, gets a stored file name from Lokasi_eFile_jen for the
' key in txtU1, fetches it with DownloadFile, and opens it from App_Path\File. btnDownload calls
' CariEfile just before DownloadSemua reads LokeFile slots 0 to 6. After each status change,
' LoadSemua reloads the data and the cbStat filter is applied again to sDetil.
Imports MySql.Data.MySqlClient
Imports System.IO
Partial Public Class frm23_Penghargaan
    Inherits System.Windows.Forms.Form

#Region "Downloader"
    ''' <summary>
    ''' All seven Prev handlers follow the same steps and differ only in the key passed to
    ''' Lokasi_eFile_jen, so a change to one usually belongs in all of them.
    ''' </summary>
    Private Sub Prev0_Click(sender As Object, e As EventArgs) Handles Prev0.Click
        Dim xP As String, yP As String

        Cursor = Cursors.WaitCursor
        xP = "02"
        ' An empty result is taken to mean no stored file for this record and key, which leads to
        ' the re-upload message instead of a download.
        yP = Lokasi_eFile_jen(txtU1.Text, xP)
        If yP <> "" Then
            If DownloadFile(yP) Then
                ' The file opens with its default program from App_Path\File under the name yP, so
                ' it only works if DownloadFile saves it there under that name.
                Process.Start(App_Path & "\File\" & yP)
            Else
                ' 0 & 16 joins into the string "016", which converts to style 16: an OK button
                ' with the critical icon.
                MsgBox("Gagal Download", 0 & 16, "GAGAL!")
            End If
        Else
            MsgBox("File tidak ada, silahkan upload ulang!!", 0 & 16, "GAGAL!")
        End If
        Cursor = Cursors.Default
    End Sub
    Private Sub Prev1_Click(sender As Object, e As EventArgs) Handles Prev1.Click
        Dim xP As String, yP As String

        Cursor = Cursors.WaitCursor
        ' The key joins "14_" with the result of KodeGol for the txtU6 text, so the file looked up
        ' depends on that field as well as on the record.
        xP = "14_" & KodeGol(txtU6.Text)
        yP = Lokasi_eFile_jen(txtU1.Text, xP)
        If yP <> "" Then
            If DownloadFile(yP) Then
                Process.Start(App_Path & "\File\" & yP)
            Else
                MsgBox("Gagal Download", 0 & 16, "GAGAL!")
            End If
        Else
            MsgBox("File tidak ada, silahkan upload ulang!!", 0 & 16, "GAGAL!")
        End If
        Cursor = Cursors.Default
    End Sub
    Private Sub Prev2_Click(sender As Object, e As EventArgs) Handles Prev2.Click
        Dim xP As String, yP As String

        Cursor = Cursors.WaitCursor
        xP = "38"
        yP = Lokasi_eFile_jen(txtU1.Text, xP)
        If yP <> "" Then
            If DownloadFile(yP) Then
                Process.Start(App_Path & "\File\" & yP)
            Else
                MsgBox("Gagal Download", 0 & 16, "GAGAL!")
            End If
        Else
            MsgBox("File tidak ada, silahkan upload ulang!!", 0 & 16, "GAGAL!")
        End If
        Cursor = Cursors.Default
    End Sub
    Private Sub Prev3_Click(sender As Object, e As EventArgs) Handles Prev3.Click
        Dim xP As String, yP As String

        Cursor = Cursors.WaitCursor
        xP = "07"
        yP = Lokasi_eFile_jen(txtU1.Text, xP)
        If yP <> "" Then
            If DownloadFile(yP) Then
                Process.Start(App_Path & "\File\" & yP)
            Else
                MsgBox("Gagal Download", 0 & 16, "GAGAL!")
            End If
        Else
            MsgBox("File tidak ada, silahkan upload ulang!!", 0 & 16, "GAGAL!")
        End If
        Cursor = Cursors.Default
    End Sub
    Private Sub Prev4_Click(sender As Object, e As EventArgs) Handles Prev4.Click
        Dim xP As String, yP As String

        Cursor = Cursors.WaitCursor
        xP = "50"
        yP = Lokasi_eFile_jen(txtU1.Text, xP)
        If yP <> "" Then
            If DownloadFile(yP) Then
                Process.Start(App_Path & "\File\" & yP)
            Else
                MsgBox("Gagal Download", 0 & 16, "GAGAL!")
            End If
        Else
            MsgBox("File tidak ada, silahkan upload ulang!!", 0 & 16, "GAGAL!")
        End If
        Cursor = Cursors.Default
    End Sub
    Private Sub Prev5_Click(sender As Object, e As EventArgs) Handles Prev5.Click
        Dim xP As String, yP As String

        Cursor = Cursors.WaitCursor
        ' Prev5 and Prev6 share the "30_" prefix and take the first and second entries of xTh, so
        ' each opens a different file.
        xP = "30_" & xTh(0)
        yP = Lokasi_eFile_jen(txtU1.Text, xP)
        If yP <> "" Then
            If DownloadFile(yP) Then
                Process.Start(App_Path & "\File\" & yP)
            Else
                MsgBox("Gagal Download", 0 & 16, "GAGAL!")
            End If
        Else
            MsgBox("File tidak ada, silahkan upload ulang!!", 0 & 16, "GAGAL!")
        End If
        Cursor = Cursors.Default
    End Sub
    Private Sub Prev6_Click(sender As Object, e As EventArgs) Handles Prev6.Click
        Dim xP As String, yP As String

        Cursor = Cursors.WaitCursor
        xP = "30_" & xTh(1)
        yP = Lokasi_eFile_jen(txtU1.Text, xP)
        If yP <> "" Then
            If DownloadFile(yP) Then
                Process.Start(App_Path & "\File\" & yP)
            Else
                MsgBox("Gagal Download", 0 & 16, "GAGAL!")
            End If
        Else
            MsgBox("File tidak ada, silahkan upload ulang!!", 0 & 16, "GAGAL!")
        End If
        Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Downloads every non-empty LokeFile entry into App_Path\Berkas\&lt;xnip&gt; and reports True
    ''' only if at least one download ran and none failed.
    ''' </summary>
    Private Function DownloadSemua(xnip As String) As Boolean
        Dim i As Integer
        Dim url As String, folderX As String
        Dim RemoteFile As String, LocalFile As String
        Dim Ok As Boolean, Gagal As Boolean

        Cursor = Cursors.WaitCursor
        Ok = False
        Gagal = False
        folderX = App_Path & "\Berkas\" & xnip
        ' CreateDirectory makes any missing parent folders too, so the first download also creates
        ' Berkas.
        If Not Directory.Exists(folderX) Then
            Directory.CreateDirectory(folderX)
        End If

        ' Seven slots are checked; an empty slot is skipped, not counted as a failure.
        For i = 0 To 6
            If LokeFile(i) <> "" Then
                RemoteFile = LokeFile(i)
                ' The local file keeps the remote name, so two slots with the same name write to
                ' the same file.
                LocalFile = folderX & "\" & LokeFile(i)
                ' Removing an old copy first means a file left over from an earlier download
                ' cannot be taken for a fresh one.
                If File.Exists(LocalFile) Then
                    File.Delete(LocalFile)
                End If
                url = "https://" & "berkas.example/s1p1nt3r/upload/" & RemoteFile

                Try
                    ' Each file gets its own WebClient, disposed at End Using even when the
                    ' download throws.
                    Using WR As New System.Net.WebClient()
                        WR.DownloadFile(url, LocalFile)
                    End Using
                    Ok = True
                Catch ex As Exception
                    ' A failed download is caught and the loop goes on, so later files are still
                    ' tried.
                    Gagal = True
                End Try
            End If
        Next i

        ' Success means at least one file arrived and no download failed.
        If Gagal Then
            Ok = False
        End If

        Cursor = Cursors.Default
        ' Example: slots 0 and 3 filled and slot 3 fails gives Ok True, then Gagal True, so False;
        ' all slots empty gives False because Ok was never set.
        Return Ok
    End Function
#End Region
#Region "Combo"
    Private Sub cbStat_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbStat.SelectedIndexChanged
        ' The filter is applied when the grid has rows or is already filtered, so a filter that
        ' left no rows can still be replaced.
        If grdDetil.RowCount <> 0 OrElse (sDetil IsNot Nothing AndAlso sDetil.Filter <> "") Then
            Cursor = Cursors.WaitCursor
            ' "Proses Usul" clears the filter so every row shows; any other choice keeps only rows
            ' whose p column equals the chosen text.
            If cbStat.Text = "Proses Usul" Then
                sDetil.Filter = ""
            Else
                sDetil.Filter = "p = '" & cbStat.Text & "'"
            End If
            grdDetil.Refresh()
            ' The title shows the row count after filtering, not the total loaded.
            Text = "Menampilkan Usulan Penghargaan Sejumlah: " & grdDetil.RowCount
            Cursor = Cursors.Default
        End If
    End Sub
#End Region
#Region "Manual / Button"
    ''' <summary>
    ''' Rejection needs a reason in sa7; without one the focus goes there and nothing is written.
    ''' </summary>
    Private Sub btnTolak_Click(sender As Object, e As EventArgs) Handles btnTolak.Click
        Cursor = Cursors.WaitCursor
        If sa7.Text <> "" Then
            ' Sets status 4 and stores the escaped reason in kar_ket for the row whose kar_id is
            ' the MYt(0) text; the second argument is a description naming the person in txtU2.
            If EksekusiPG("UPDATE mts_kartu SET kar_stat = 4,kar_ket = '" & MySqlHelper.EscapeString(sa7.Text) & "' WHERE kar_id = '" & MySqlHelper.EscapeString(MYt(0).Text) & "'", "Tolak usul penghargaan a.n. " & txtU2.Text) Then
                MsgBox("Data berhasil ditolak", vbInformation)
                LoadSemua()
                ' Unlike the combo handler, the filter is applied again only when the reload gives
                ' rows.
                If grdDetil.RowCount <> 0 Then
                    If cbStat.Text = "Proses Usul" Then
                        sDetil.Filter = ""
                    Else
                        sDetil.Filter = "p = '" & cbStat.Text & "'"
                    End If
                    grdDetil.Refresh()
                    Text = "Menampilkan Usulan Penghargaan Sejumlah: " & grdDetil.RowCount
                End If
            Else
                MsgBox("Penolakan gagal!!!", vbCritical)
            End If
        Else
            sa7.Focus()
            MsgBox("Alasan penolakan wajib diisi", vbInformation)
        End If
        Cursor = Cursors.Default
    End Sub
    Private Sub btnSelesai_Click(sender As Object, e As EventArgs) Handles btnSelesai.Click
        Cursor = Cursors.WaitCursor
        ' A date still equal to today counts as not filled in, so a certificate dated today is
        ' refused. Or evaluates both sides, which is harmless here.
        If txNo.Text = "" Or dtNo.Value.Date = Now.Date Then
            MsgBox("Nomor & Tgl Sertifikat wajib diisi", vbInformation)
            txNo.Focus()
        Else
            ' Status 5 stores the certificate number and the date as yyyy-MM-dd in kar_nokar and
            ' kar_tgl.
            If EksekusiPG("UPDATE mts_kartu SET kar_stat = 5,kar_nokar = '" & MySqlHelper.EscapeString(txNo.Text) & "', kar_tgl = '" & Format(dtNo.Value, "yyyy-MM-dd") & "' WHERE kar_id = '" & MySqlHelper.EscapeString(MYt(0).Text) & "'", "Proses selesai penghargaan a.n. " & txtU2.Text) Then
                MsgBox("Berhasil menyelesaikan proses", vbInformation)
                LoadSemua()
                If grdDetil.RowCount <> 0 Then
                    If cbStat.Text = "Proses Usul" Then
                        sDetil.Filter = ""
                    Else
                        sDetil.Filter = "p = '" & cbStat.Text & "'"
                    End If
                    grdDetil.Refresh()
                    Text = "Menampilkan Usulan Penghargaan Sejumlah: " & grdDetil.RowCount
                End If
            Else
                MsgBox("Penyelesaian gagal!!!", vbCritical)
            End If
        End If
        Cursor = Cursors.Default
    End Sub
    Private Sub btnSimpeg_Click(sender As Object, e As EventArgs) Handles btnSimpeg.Click
        Cursor = Cursors.WaitCursor
        ' A status text of "Sudah diambil" blocks a second collection, so no second history row is
        ' written for it.
        If txStat.Text = "Sudah diambil" Then
            MsgBox("Data telah diproses!!", vbCritical)
        Else
            ' The status and the history row are written in one transaction, so a failed insert
            ' undoes the status 6 too and the award can be collected again.
            EksekusiPG("BEGIN", "Mulai ambil penghargaan a.n. " & txtU2.Text)
            If EksekusiPG("UPDATE mts_kartu SET kar_stat = 6 WHERE kar_id = '" & MySqlHelper.EscapeString(MYt(0).Text) & "'", "Proses ambil penghargaan a.n. " & txtU2.Text) Then
                ' AndAlso means COMMIT runs only after the insert succeeds. The history row takes
                ' its year and SK date from dtNo, its creator from Pengguna(1) and its creation
                ' date from today.
                If EksekusiPG("INSERT INTO rwharga (har_pnsnip,har_jnshar,har_tahun,har_nosk,har_tglsk,har_creaby,har_creadt) VALUES ('" & MySqlHelper.EscapeString(txtU1.Text) & "','" & MySqlHelper.EscapeString(Convert.ToString(cbH.SelectedValue)) & "','" & Year(dtNo.Value) & "','" & MySqlHelper.EscapeString(txNo.Text) & "','" & Format(dtNo.Value, "yyyy-MM-dd") & "','" & Pengguna(1) & "','" & Format(Now, "yyyy-MM-dd") & "')", "Insert rwharga a.n. " & txtU2.Text) AndAlso EksekusiPG("COMMIT", "Ambil penghargaan a.n. " & txtU2.Text) Then
                    LoadSemua()
                    If grdDetil.RowCount <> 0 Then
                        If cbStat.Text = "Proses Usul" Then
                            sDetil.Filter = ""
                        Else
                            sDetil.Filter = "p = '" & cbStat.Text & "'"
                        End If
                        grdDetil.Refresh()
                        Text = "Menampilkan Usulan Penghargaan Sejumlah: " & grdDetil.RowCount
                    End If
                    ' The success message comes after the reload, so the grid already shows the
                    ' new status.
                    MsgBox("Penyelesaian berhasil", vbInformation, "BERHASIL")
                Else
                    ' Reached when either the insert or the COMMIT fails, so the status 6 update
                    ' is undone.
                    EksekusiPG("ROLLBACK", "Batal ambil penghargaan a.n. " & txtU2.Text)
                    MsgBox("Gagal menyimpan ke simpeg", vbCritical, "GAGAL")
                End If
            Else
                EksekusiPG("ROLLBACK", "Batal ambil penghargaan a.n. " & txtU2.Text)
                MsgBox("Gagal menyelesaikan proses", vbCritical, "GAGAL")
            End If
        End If
        Cursor = Cursors.Default
    End Sub
    Private Sub btnDownload_Click(sender As Object, e As EventArgs) Handles btnDownload.Click
        Dim dLoc As String
        Dim berhasil As Boolean

        ' With no record selected, no folder is made and nothing is downloaded.
        If txtU1.Text = "" Then
            MsgBox("Data tidak ada, pilih data yang ada", vbCritical, "GAGAL")
            Exit Sub
        End If
        ' The record key and the txtU6 text go to CariEfile before DownloadSemua reads LokeFile.
        CariEfile(txtU1.Text, txtU6.Text)

        dLoc = App_Path & "\Berkas\" & txtU1.Text
        berhasil = DownloadSemua(txtU1.Text)
        If berhasil Then
            MsgBox("Silahkan cek hasil download", vbInformation, "BERHASIL")
            ' Explorer opens the record's folder in a new window only after a fully successful
            ' download.
            Process.Start("explorer.exe", String.Format("/n, /e, {0}", dLoc))
        Else
            MsgBox("Download berkas gagal", vbCritical, "GAGAL")
        End If
    End Sub
#End Region
    Private Sub pBot_Paint(sender As Object, e As PaintEventArgs) Handles pBot.Paint

    End Sub
    Private Sub txtFnam_TextChanged(sender As Object, e As EventArgs) Handles txtFnam.TextChanged
        If txtFnam.Text <> "" Then
            ' The search text goes through LikeText and is matched anywhere in column d. This
            ' replaces any status filter chosen in cbStat rather than adding to it.
            sDetil.Filter = "d LIKE '%" & LikeText(txtFnam.Text) & "%'"
        Else
            ' Clearing the search removes every filter, including one set from cbStat.
            sDetil.Filter = ""
        End If
        grdDetil.Refresh()
    End Sub
End Class
