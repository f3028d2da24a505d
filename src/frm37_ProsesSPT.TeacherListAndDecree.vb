Imports Word = Microsoft.Office.Interop.Word
Imports Excel = Microsoft.Office.Interop.Excel


Partial Public Class frm37_ProsesSPT
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles BtnFp. It refuses the request when tG4 shows either of two status texts and requires
    ''' a decree number in tG10. After OK it runs three writes in order: it sets the mts_fun row
    ''' identified by MYf(0) to status 6, adds a work-history row to rwkerja for the NIP in tG1, and
    ''' sets the dbpns unit for that NIP to tG7. LockJFT(True) runs on every path, including a
    ''' refusal or Cancel.
    ''' </summary>
    Private Sub BtnFp_Click(sender As Object, e As EventArgs) Handles BtnFp.Click
        If tG4.Text = "Sudah diambil" Or tG4.Text = "Proses Usul" Then
            MsgBox("maaf posisi data " & tG4.Text, MsgBoxStyle.Information)
        ElseIf tG10.Text = "" Then
            MsgBox("Nomor SK belum diisi!", MsgBoxStyle.Critical)
            tG10.Focus()
        ElseIf MsgBox("Data akan dikirim ke simpeg ?", MsgBoxStyle.OkCancel + MsgBoxStyle.Question) = MsgBoxResult.Ok Then
            ' The unit, unit name and decree number come from MYf(7), MYf(8) and MYf(10) and pass
            ' through SqlTeks. Dates are written as yyyy-MM-dd. The id from MYf(0) is spliced in
            ' without quotes, so it must hold a numeric id.
            Eksekusi("UPDATE mts_fun SET mtsfun_stat = 6, mtsfun_unker = '" & SqlTeks(MYf(7).Text) & "', mtsfun_unitnam = '" & SqlTeks(MYf(8).Text) & "', mtsfun_skfun = '" & SqlTeks(MYf(10).Text) & "', mtsfun_tglnew = '" & Format(dtF.Value, "yyyy-MM-dd") & "', mtsfun_updtby = '" & Pengguna(1) & "', mtsfun_updtdt = '" & Format(Now, "yyyy-MM-dd") & "' WHERE mtsfun_id = " & MYf(0).Text)
            ' dtF fills both krj_tmt and krj_tglsk, so the effective date and the decree date are
            ' stored as the same day. Pengguna(1) is recorded as the creator.
            Eksekusi("INSERT INTO rwkerja (krj_nip,krj_kdunker,krj_nmunker,krj_tmt,krj_sktugas,krj_tglsk,krj_namjab,kjr_creaby,krj_creadt) VALUES ('" & SqlTeks(tG1.Text) & "','" & SqlTeks(tG7.Text) & "','" & SqlTeks(tG8.Text) & "','" & Format(dtF.Value, "yyyy-MM-dd") & "','" & SqlTeks(tG10.Text) & "','" & Format(dtF.Value, "yyyy-MM-dd") & "','" & SqlTeks(tG3.Text) & "','" & Pengguna(1) & "','" & Format(Now, "yyyy-MM-dd") & "')")
            Eksekusi("UPDATE dbpns SET pns_unitor = '" & SqlTeks(tG7.Text) & "',pns_updtby = '" & Pengguna(1) & "',pns_updtdt = '" & Format(Now, "yyyy-MM-dd") & "' WHERE pns_pnsnip = '" & SqlTeks(tG1.Text) & "'")

            MsgBox("Data telah masuk ke simpeg !", MsgBoxStyle.Information)
            ' Reloading for the selected year makes the grid show the status-6 row that was just
            ' written.
            LoadJFT(cbTahun.Text)
        End If
        ' This sits outside the If chain, so the controls are locked whether the data was sent,
        ' refused or cancelled.
        LockJFT(True)
    End Sub

    Private Sub grdJFT_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles grdJFT.CellFormatting
        ' CellFormatting fires once per cell, so GridColor is reapplied on every formatting pass.
        ' An empty grid skips it.
        If grdJFT.RowCount = 0 Then Exit Sub
        GridColor(grdJFT, Color.FromArgb(56, 68, 79), Color.FromArgb(209, 212, 217), Color.FromArgb(209, 212, 217))
    End Sub

    Private Sub btnSelesai_Click(sender As Object, e As EventArgs) Handles btnFsel.Click
        ' The record is set to status 5 only after OK, and the grid is then reloaded for cbTahun's
        ' year.
        If MsgBox("Apakah data sudah siap diambil ?", vbOKCancel + vbQuestion, "SELESAI?") = vbOK Then
            Eksekusi("UPDATE mts_fun SET mtsfun_stat = 5 WHERE mtsfun_id = " & MYf(0).Text)
            LoadJFT(cbTahun.Text)
        End If
    End Sub

    Private Sub btnfTolak_Click(sender As Object, e As EventArgs) Handles btnFtolak.Click
        ' This is the same pattern as the status-5 handler, but it writes status 4.
        If MsgBox("Apakah anda yakin data Tidak Memenuhi Syarat/ditolak?", vbOKCancel + vbQuestion, "TOLAK?") = vbOK Then
            Eksekusi("UPDATE mts_fun SET mtsfun_stat = 4 WHERE mtsfun_id = " & MYf(0).Text)
            LoadJFT(cbTahun.Text)
        End If
    End Sub

    Private Sub txtCariNamaF_TextChanged(sender As Object, e As EventArgs) Handles txtCariNamaF.TextChanged
        ' This is a contains-match on column c. An empty box yields '%%', which matches every row,
        ' so clearing the text removes the filter in effect.
        bsF.Filter = ("c LIKE '%" & LikeText(txtCariNamaF.Text) & "%'")

    End Sub

    Private Sub BtnExpF_Click(sender As Object, e As EventArgs) Handles BtnFexp.Click
        EXPexcel("Guru")

    End Sub

    Private Sub cmbStatF_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbStatF.SelectedIndexChanged
        ' An empty selection clears the filter; otherwise it filters for an exact match on column
        ' m. An exception from a bad filter expression is swallowed, which leaves the previous
        ' filter in place.
        Try
            If cmbStatF.Text = "" Then
                bsF.Filter = ""
            Else
                bsF.Filter = "m = '" & cmbStatF.Text & "'"
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub grdJFT_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles grdJFT.DataError
        ' On a grid data error, this reapplies the same status filter that cmbStatF's handler
        ' would compute.
        bsF.Filter = If(cmbStatF.Text = "", "", "m = '" & cmbStatF.Text & "'")
    End Sub

    Private Sub dtF_ValueChanged(sender As Object, e As EventArgs) Handles dtF.ValueChanged
        ' The date rule is only enforced while BtnFt is disabled.
        If BtnFt.Enabled = True Then Exit Sub

        ' Any day after the 5th is rejected and reset to the 1st of the same month. For example,
        ' 17 March becomes 1 March. Setting dtF.Value raises this event again, but day 1 passes
        ' the check.
        If DateValue(dtF.Value).Day > 5 Then
            MsgBox("Maaf tanggal/TMT SPT tidak boleh lebih dari tanggal 5", 1 + 64, "TANGGAL " & DateValue(dtF.Value).Day & "TIDAK SESUAI")
            dtF.Value = New Date(dtF.Value.Year, dtF.Value.Month, 1)
        End If
    End Sub

    ''' <summary>
    ''' Opens one of two templates from App_Path\asset, chosen by Jns. It writes the status filter
    ''' text into row 3 and copies one grid row per sheet row from row 6 onward. It then borders the
    ''' filled block, offers a save dialog and leaves Excel visible.
    ''' </summary>
    Private Sub EXPexcel(Jns As String)
        Dim oXL As New Excel.Application
        Dim oWB As Object

        ' Excel workbook object
        Dim oSheet As New Excel.Worksheet     ' Excel worksheet object
        Dim i As Integer                      ' row counter
        Dim rCount As Integer
        Dim NilRn As String

        ' Data rows begin at sheet row 6. NilRn is overwritten in both branches before it is used.
        rCount = 6
        NilRn = "A9:Q" & (rCount - 1)

        If Jns = "Guru" Then
            oWB = oXL.Workbooks.Open(App_Path & "\asset\mtsGuru.xls")
        Else
            oWB = oXL.Workbooks.Open(App_Path & "\asset\mtsNonGuru.xls")
        End If

        oSheet = oWB.Worksheets("Sheet1")

        Me.Cursor = Cursors.WaitCursor
        Try
            With oSheet
                .Cells(3, 1) = "Status : " & cmbStatF.Text
                If Jns = "Guru" Then
                    If grdJFT.RowCount <> 0 Then
                        ' Column 1 gets a running number, and column 2 stacks grid column c over b
                        ' on two lines. The other columns take grid columns in the order written.
                        ' With 3 rows, sheet rows 6 to 8 are filled, rCount ends at 9, and NilRn
                        ' becomes "A6:I8".
                        For i = 0 To grdJFT.RowCount - 1
                            .Cells(rCount, 1) = i + 1
                            .Cells(rCount, 2) = grdJFT.Item("c", i).Value & vbNewLine & "/ " & grdJFT.Item("b", i).Value
                            .Cells(rCount, 3) = grdJFT.Item("d", i).Value
                            .Cells(rCount, 4) = grdJFT.Item("q", i).Value
                            .Cells(rCount, 5) = grdJFT.Item("n", i).Value
                            .Cells(rCount, 6) = grdJFT.Item("h", i).Value
                            .Cells(rCount, 7) = grdJFT.Item("e", i).Value
                            .Cells(rCount, 8) = grdJFT.Item("g", i).Value
                            .Cells(rCount, 9) = grdJFT.Item("o", i).Value
                            rCount = rCount + 1
                        Next
                    End If

                    NilRn = "A6:I" & (rCount - 1)
                Else
                    If grdJFU.RowCount <> 0 Then
                        ' The non-Guru layout reads grdJFU and fills ten columns, A to J, instead
                        ' of nine.
                        For i = 0 To grdJFU.RowCount - 1
                            .Cells(rCount, 1) = i + 1
                            .Cells(rCount, 2) = grdJFU.Item("c", i).Value & vbNewLine & "/ " & grdJFU.Item("b", i).Value
                            .Cells(rCount, 3) = grdJFU.Item("f", i).Value
                            .Cells(rCount, 4) = grdJFU.Item("n", i).Value
                            .Cells(rCount, 5) = grdJFU.Item("d", i).Value
                            .Cells(rCount, 6) = grdJFU.Item("e", i).Value
                            .Cells(rCount, 7) = grdJFU.Item("k", i).Value
                            .Cells(rCount, 8) = grdJFU.Item("h", i).Value
                            .Cells(rCount, 9) = grdJFU.Item("g", i).Value
                            .Cells(rCount, 10) = grdJFU.Item("o", i).Value
                            rCount = rCount + 1
                        Next
                    End If

                    NilRn = "A6:J" & (rCount - 1)
                End If
                ' These six lines draw continuous lines on every outer edge and every inner line
                ' of the block.
                .Range(NilRn).Borders(Excel.XlBordersIndex.xlEdgeTop).LineStyle = Excel.XlLineStyle.xlContinuous
                .Range(NilRn).Borders(Excel.XlBordersIndex.xlEdgeBottom).LineStyle = Excel.XlLineStyle.xlContinuous
                .Range(NilRn).Borders(Excel.XlBordersIndex.xlInsideHorizontal).LineStyle = Excel.XlLineStyle.xlContinuous
                .Range(NilRn).Borders(Excel.XlBordersIndex.xlInsideVertical).LineStyle = Excel.XlLineStyle.xlContinuous
                .Range(NilRn).Borders(Excel.XlBordersIndex.xlEdgeLeft).LineStyle = Excel.XlLineStyle.xlContinuous
                .Range(NilRn).Borders(Excel.XlBordersIndex.xlEdgeRight).LineStyle = Excel.XlLineStyle.xlContinuous
            End With
            oSheet = Nothing

            Dim sInitDir As String = "C:\"
            Dim sFilename As String = "Book1"

            ' The workbook is saved only when the user picks OK. Excel is made visible either way,
            ' so a cancelled save still leaves the filled workbook open.
            Using saveDia As New SaveFileDialog()
                saveDia.InitialDirectory = sInitDir
                saveDia.Title = "Save As"
                saveDia.OverwritePrompt = True
                saveDia.FileName = sFilename
                saveDia.DefaultExt = ".xls"
                saveDia.Filter = "Excel Workbook(*.xls)|"
                saveDia.AddExtension = True

                If saveDia.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    oWB.SaveAs(saveDia.FileName)
                End If
            End Using

            oXL.Visible = True
        Catch ex As Exception
            ' On failure, Excel is quit and the cursor is restored here, because the release steps
            ' below run after the Try.
            MsgBox("Maaf data tidak dapat diexport !", MsgBoxStyle.Critical)
            oXL.Quit()
            oXL = Nothing
            Me.Cursor = Cursors.Default
        End Try

        ' The COM references are released after the Try block, so this runs on both the success
        ' and failure paths.
        Call ReleaseObject(oSheet)
        ' release the worksheet object	

        Call ReleaseObject(oWB)
        ' release the workbook object
        oXL = Nothing
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Rebuilds the one-row skMts table that Merge reads. It empties the table, gathers 15 values
    ''' from either the Guru panel (tG*) or the other panel (txtU*) according to cTab, passes each
    ''' value through SqlTeks, inserts the row, and then calls Merge with JenJab.
    ''' </summary>
    Private Sub InsertMdb(JenJab As String)
        Dim dbase(14) As String
        Dim jabnew As String = ""

        ' The delete runs before the empty-name check, so an early exit still leaves skMts empty
        ' and Merge is not reached.
        EntryData("DELETE FROM skMts")

        If cTab = "Guru" Then

            If tG2.Text = "" Then MsgBox("Maaf data tidak ada !", MsgBoxStyle.Information, "DATA?") : Exit Sub

            ' This is called before Tembusan(0) to Tembusan(4) are read into dbase(10) to
            ' dbase(14), so those five fields reflect this record's unit values.
            yTembusan(xUnitor(tG1.Text), tG7.Text)

            ' The new position falls back to the old one in tG3 when tG9 is blank.
            If tG9.Text = "" Then jabnew = tG3.Text Else jabnew = tG9.Text

            dbase(0) = tG2.Text
            dbase(1) = PisahNIP(tG1.Text)
            dbase(2) = tG6.Text
            dbase(3) = tG3.Text
            dbase(4) = tG5.Text
            dbase(5) = jabnew
            dbase(6) = tG8.Text & " Kabupaten Lanrivik"
            dbase(7) = tG11.Text
            dbase(8) = tG10.Text
            ' SebutTanggal formats the decree date from dtF. The other branch uses dtU for this.
            dbase(9) = SebutTanggal(dtF.Value)
            dbase(10) = Tembusan(0)
            dbase(11) = Tembusan(1)
            dbase(12) = Tembusan(2)
            dbase(13) = Tembusan(3)
            dbase(14) = Tembusan(4)
        Else
            If txtU2.Text = "" Then MsgBox("Maaf data tidak ada !", MsgBoxStyle.Information, "DATA?") : Exit Sub

            yTembusan(xUnitor(txtU1.Text), txtU10.Text)

            dbase(0) = txtU2.Text
            dbase(1) = PisahNIP(txtU1.Text)
            dbase(2) = txtU6.Text
            dbase(3) = txtU3.Text
            dbase(4) = txtU5.Text
            dbase(5) = cbU.Text
            dbase(6) = txtU9.Text & " Kabupaten Lanrivik"
            dbase(7) = txtU8.Text
            dbase(8) = txtU7.Text
            dbase(9) = SebutTanggal(dtU.Value)
            dbase(10) = Tembusan(0)
            dbase(11) = Tembusan(1)
            dbase(12) = Tembusan(2)
            dbase(13) = Tembusan(3)
            dbase(14) = Tembusan(4)
        End If

        ' All fifteen values pass through SqlTeks before they are spliced into the INSERT below.
        For k As Integer = 0 To 14
            dbase(k) = SqlTeks(dbase(k))
        Next

        EntryData("INSERT INTO skMts (nama,nip,golru,jabold,unorold,jabnew,unornew,pnddk,nosk,tglsk,temb5,temb6,temb7,temb8,temb9) VALUES('" & dbase(0) & "','" & dbase(1) & "','" & dbase(2) & "','" & dbase(3) & "','" & dbase(4) & "','" & dbase(5) & "','" & dbase(6) & "','" & dbase(7) & "','" & dbase(8) & "','" & dbase(9) & "','" & dbase(10) & "','" & dbase(11) & "','" & dbase(12) & "','" & dbase(13) & "','" & dbase(14) & "')")

        Merge(JenJab)
    End Sub

    ''' <summary>
    ''' Changing the year reloads both grids. It also clears both status selections and their
    ''' binding-source filters, so no stale filter hides rows of the new year.
    ''' </summary>
    Private Sub cbTahun_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTahun.SelectedIndexChanged
        LoadJFU(cbTahun.Text)
        LoadJFT(cbTahun.Text)

        cmbStatF.Text = ""
        bsF.Filter = ""
        cmbStatP.Text = ""
        bsD.Filter = ""
    End Sub

    Private Sub btnFr_Click_1(sender As Object, e As EventArgs) Handles btnFr.Click
        ' The action needs authority code "0205" for Pengguna(1). The globals Jendela and Cari are
        ' set before frmBantu is shown, and this form stays disabled while it is open.
        If CekOtoritas(Pengguna(1), "0205") = False Then Exit Sub

        Jendela = "ProsesSPTg"
        Cari = "01"

        frmBantu.Show()
        Me.Enabled = False
    End Sub

    ''' <summary>
    ''' Starts Word and opens SPJFU.doc when jenis is "3", or SPJFT.doc otherwise. It runs a
    ''' form-letter mail merge from the skMts table in report.mdb into a new document and closes the
    ''' template unsaved. Because the data comes from skMts, InsertMdb must fill that table first.
    ''' </summary>
    Private Sub Merge(jenis As String)
        Dim DocNm As String = ""

        Dim oWord As Word.Application = CreateObject("Word.Application")
        If jenis = "3" Then
            DocNm = App_Path & "\asset\SPJFU.doc"
        Else
            DocNm = App_Path & "\asset\SPJFT.doc"
        End If

        Dim odoc As Word._Document = oWord.Documents.Open(DocNm)
        Dim omm As Word.MailMerge = odoc.MailMerge


        omm.MainDocumentType = Word.WdMailMergeMainDocType.wdFormLetters
        omm.OpenDataSource(App_Path & "\asset\report.mdb", SQLStatement:="SELECT * FROM `skMts`")
        omm.Destination = Word.WdMailMergeDestination.wdSendToNewDocument
        omm.Execute()
        odoc.Close(False)

        oWord.Visible = True
        ' Marking the Normal template as saved stops Word from asking to save it when the user
        ' closes Word.
        oWord.NormalTemplate.Saved = True

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        ' Button1_Click has no Handles clause, so it runs only if the click is wired to it
        ' elsewhere. It passes a fixed file name, folder and full path to Convert.
        Convert("Surat Inspektorat.docx", "C:\Users\staff\Downloads\Telegram Desktop", "C:\Users\staff\Downloads\Telegram Desktop\Surat Inspektorat.docx")
    End Sub

End Class
