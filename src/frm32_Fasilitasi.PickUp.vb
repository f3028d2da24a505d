' Records the pickup of finished files. The handler first checks that the record status is 5, that
' a pickup number is given and that at least one grid row is ticked. It then sets each ticked row
' to status 6 in the database while writing that row to a receipt sheet opened from an Excel
' template. After the user optionally saves the workbook, Excel is shown, the grid is reloaded for
' the year in cbTH and the binding source filter is rebuilt from cB0 and cBu.
Imports MySql.Data.MySqlClient
Imports Microsoft.Office.Interop
Partial Public Class frm32_Fasilitasi
    Inherits System.Windows.Forms.Form


    Private Sub bTnAmbil1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bTnAmbil1.Click
        Dim xRow As Integer
        Dim xApp As Object
        Dim xWb As Object
        Dim xWs As Object
        Dim myPath As String
        Dim myFile As String

        Cursor = Cursors.WaitCursor
        ' This initial value is always replaced, either by the typed NIP or by t3.Text when that
        ' field is empty.
        Dim xnip As String = "pengambil"

        If txtNipAmbil.Text <> "" Then
            xnip = txtNipAmbil.Text
        Else
            xnip = t3.Text
        End If

        ' Only status 5 may proceed, so a record already set to 6 by an earlier pickup is rejected
        ' here.
        If TxStat.Text <> "5" Then
            MsgBox("Maaf data belum selesai / sudah diambil", MsgBoxStyle.Critical, "OPERASI GAGAL")
            Cursor = Cursors.Default
            Exit Sub
        End If


        If tU6.Text = "" Then
            MsgBox("Nomor pengambilan tidak boleh kosong !", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "NOMOR AMBIL?")
            tU6.Focus()
            Cursor = Cursors.Default
            Exit Sub
        End If

        ' The first pass only counts ticked rows, so the confirmation can show the total and an
        ' empty selection stops before Excel is started.
        Dim j As Integer = myGrd.RowCount - 1
        Dim Ngambil As Integer = 0
        For i = 0 To j
            If myGrd("chk", i).Value = True Then
                Ngambil = Ngambil + 1
            End If
        Next


        If Ngambil = 0 Then
            MsgBox("Silahkan pilih ceklis yang akan diambil pada kolom pilih!", MsgBoxStyle.Information, "PILIH DATA DULU")
            Cursor = Cursors.Default
            Exit Sub
        End If

        If MsgBox("Sejumlah " & Ngambil & " berkas akan diambil ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "CETAK TANDA TERIMA") <> MsgBoxResult.Yes Then
            Cursor = Cursors.Default
            Exit Sub
        End If

        ' Receipt lines start at sheet row 10, which matches the A10 start of the bordered range
        ' below.
        xRow = 10
        'SUDAH TERCEKLIS

        xApp = CreateObject("Excel.Application")
        xWb = xApp.Workbooks.Open(App_Path & "\asset\" & "TandaTerima.xls")
        xWs = xWb.Worksheets("BKD")

        xWs.Cells(1, 2) = txtJenis.Text.ToUpper
        xWs.Cells(5, 4) = "Nomor: " & tU2.Text
        xWs.Cells(5, 5) = "Tanggal: " & SebutTanggal(dtU3.Value)

        Dim xHitung As Integer = 0
        Dim myR As String
        For i = 0 To j
            If myGrd("chk", i).Value = True Then
                xHitung = xHitung + 1
                ' The database update and the sheet row are written in the same pass, so a row is
                ' already marked status 6 even if the save dialog is later cancelled.
                Eksekusi("UPDATE mts_kartu SET kar_noambil = '" & MySqlHelper.EscapeString(tU6.Text) & "', kar_tglambil = '" & Format(dtU3.Value, "yyyy-MM-dd") & "', kar_stat = 6, kar_nipambil = '" & MySqlHelper.EscapeString(xnip) & "', kar_updtby = '" & Pengguna(1) & "', kar_updtdt = '" & Format(Now, "yyyy-MM-dd") & "'  WHERE kar_id = '" & MySqlHelper.EscapeString(Convert.ToString(myGrd(0, i).Value)) & "'")

                xWs.cells(xRow, 1) = xHitung
                If Convert.ToString(myGrd(2, i).Value) <> "" Then xWs.cells(xRow, 2) = myGrd(2, i).Value
                If Convert.ToString(myGrd(1, i).Value) <> "" Then xWs.cells(xRow, 3) = myGrd(1, i).Value
                If Convert.ToString(myGrd(11, i).Value) <> "" Then xWs.cells(xRow, 4) = myGrd(11, i).Value
                If Convert.ToString(myGrd(3, i).Value) <> "" Then xWs.cells(xRow, 5) = myGrd(3, i).Value

                xRow = xRow + 1
            End If
        Next i

        ' xRow has moved one past the last written row, so with three ticked rows it is 13 and the
        ' range is A10:E12.
        myR = "A10:E" & xRow - 1
        xWs.Range(myR).Borders(Excel.XlBordersIndex.xlEdgeTop).LineStyle = Excel.XlLineStyle.xlContinuous
        xWs.Range(myR).Borders(Excel.XlBordersIndex.xlEdgeBottom).LineStyle = Excel.XlLineStyle.xlContinuous
        xWs.Range(myR).Borders(Excel.XlBordersIndex.xlInsideHorizontal).LineStyle = Excel.XlLineStyle.xlContinuous
        xWs.Range(myR).Borders(Excel.XlBordersIndex.xlInsideVertical).LineStyle = Excel.XlLineStyle.xlContinuous

        xWs.Range(myR).Borders(Excel.XlBordersIndex.xlEdgeLeft).LineStyle = Excel.XlLineStyle.xlContinuous
        xWs.Range(myR).Borders(Excel.XlBordersIndex.xlEdgeRight).LineStyle = Excel.XlLineStyle.xlContinuous

        ' The place, date and signature lines sit two and three rows below the table, in column E.
        xWs.Cells(xRow + 2, 5) = "Lanrivik, " & SebutTanggal(Now)
        xWs.Cells(xRow + 3, 5) = "yang mengambil,"

        myPath = "C:\"
        myFile = "Book1"

        Using mysave As New SaveFileDialog
            With mysave
                .InitialDirectory = myPath
                .Title = "Save As"
                .OverwritePrompt = True
                .FileName = myFile
                .DefaultExt = ".xls"
                .Filter = "Excel Workbook(*.xls)|"
                .AddExtension = True
                ' Cancelling the dialog skips SaveAs, but Excel is still made visible with the
                ' unsaved workbook.
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    xWb.SaveAs(.FileName)
                End If
            End With
        End Using

        xApp.Visible = True

        ' The data is reloaded so the grid shows the new status before the filter is set again.
        LoadData(cbTH.Text)

        ' "Semua" drops the type condition (f) and an empty cBu drops the status condition (h),
        ' so the filter shown before reloading is applied again.
        If cB0.Text = "Semua" Then
            '1. INI JIKA KEDUA-DUANYA SEMUA
            If cBu.Text = "" Then
                Bsf.Filter = ""
            Else
                Bsf.Filter = "h = '" & cBu.Text & "'"
            End If

        Else
            If cBu.Text = "" Then
                Bsf.Filter = "f = '" & cB0.Text & "'"

            Else
                Bsf.Filter = "f = '" & cB0.Text & "' AND h = '" & cBu.Text & "'"
            End If

        End If

        Cursor = Cursors.Default
    End Sub


End Class
