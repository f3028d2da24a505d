' Drives a leave form. It loads the proposal batches of the year in cb0 and reloads the detail
' grid of the batch in txt0 after each save, cancel or delete. It prints the leave form of the row
' shown. To print, SetFormCuti first rebuilds the temp table as a single row from the input boxes,
' the employee's dbpns record and the office head; then this form is hidden and frmPreprint is
' shown. The grid's binding source sDetil takes one filter at a time, set by either the status box
' or the name box. Change handlers recompute the day count, the days taken per leave type and the
' annual leave of earlier years as dates and employee boxes change.
Partial Public Class frm21_Cuti
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the one row the printed leave form reads from the temp table, after looking up the
    ''' employee's service record and the office head. False when he has no service record.
    ''' </summary>
    Private Function SetFormCuti() As Boolean
        ' d holds the "Ya" or dash marks written to columns f to j; a holds the service years,
        ' months, phone and unit read from dbpns.
        Dim d(5) As String
        Dim a(3) As String
        Dim tKepala, tPns As DataTable
        tPns = New DataTable : SetTabelPG(tPns, "SELECT b.pns_thnker as a,b.pns_blnker as b,b.pns_telp as c,b.pns_unitor as d FROM dbpns b WHERE b.pns_pnsnip = '" & SqlText(Me.txtU1.Text) & "'")
        If tPns.Rows.Count <> 0 Then
            ' Only the first row is used if the NIP matches more than one.
            a(0) = tPns.Rows(0)(0) : a(1) = tPns.Rows(0)(1) : a(2) = tPns.Rows(0)(2) : a(3) = tPns.Rows(0)(3)
        Else
            ' Stops after the message, so no form is written or printed without service fields.
            MsgBox("Data tidak ada!", MsgBoxStyle.Critical) : tPns = Nothing : tKepala = Nothing
            ' Exit Function leaves the result at its default False, which is what makes
            ' btnUc_Click stop.
            Exit Function
        End If
        tKepala = New DataTable : SetTabelPG(tKepala, "SELECT nip as a,nama as b,jabatan as c FROM kepala_unor where kode = '504'")
        ' Every mark starts as a dash so only the chosen type gets "Ya"; an index outside 0 to 4,
        ' such as -1 with nothing chosen, leaves all five as dashes.
        For f% = 0 To 5 : d(f%) = "-" : Next
        Select Case cbU.SelectedIndex
            Case 0 : d(0) = "Ya"
            Case 1 : d(1) = "Ya"
            Case 2 : d(2) = "Ya"
            Case 3 : d(3) = "Ya"
            Case 4 : d(4) = "Ya"
        End Select

        ' Emptying the temp table first leaves it holding only the row inserted next.
        EntryData("DELETE FROM temp")
        ' Service time is joined as years and months, so 5 and 3 give "5th 3 bl". The day count
        ' gets " hari", and the two dates are joined with " s/d ". Column x takes the head's nama
        ' and y his nip. Column k is always a dash and u a blank.
        EntryData("INSERT INTO temp(a,b,c,d,e,f,g,h,i,j,k,l,m,n,o,p,q,r,s,t,u,v,w,x,y,z,aa,ab,ac,ad,ae) " & _
                  "VALUES('" & SqlText(txtU2.Text) & "','" & SqlText(txtU1.Text) & "','" & SqlText(txtU3.Text) & "','" & SqlText(a(0)) & "th " & SqlText(a(1)) & " bl" & "','" & SqlText(txtU5.Text) & "','" & d(0) & "','" & d(1) & "','" & d(2) & "','" & d(3) & "','" & d(4) & "','-','" & SqlText(txtC0.Text) & " hari" & "','" & SqlText(SebutTanggal(dtC0.Value)) & " s/d " & SqlText(SebutTanggal(dtC1.Value)) & "','" & SqlText(tN2.Text) & "','" & SqlText(tN1.Text) & "','" & SqlText(t1.Text) & "','" & SqlText(t2.Text) & "','" & SqlText(t3.Text) & "','" & SqlText(t4.Text) & "','" & SqlText(t5.Text) & "',' ','" & SqlText(txtU9.Text) & "','" & SqlText(txtU8.Text) & "','" & SqlText(tKepala.Rows(0)(1)) & "','" & SqlText(tKepala.Rows(0)(0)) & "','" & SqlText(txtIzin.Text) & "','" & SqlText(SebutTanggal(dtSurat.Value)) & "','" & SqlText(a(2)) & "','" & SqlText(txtC1.Text) & "','" & SqlText(txtC2.Text) & "','" & SqlText(a(3)) & "')")
        tPns = Nothing : tKepala = Nothing
        Return True
    End Function
    ''' <summary>
    ''' Convert.ToString turns Nothing and DBNull into an empty string, and doubling each apostrophe
    ''' keeps a value that contains one inside its SQL literal.
    ''' </summary>
    Private Function SqlText(ByVal v As Object) As String
        Return Convert.ToString(v).Replace("'", "''")
    End Function
    Private Sub cbU_SelectedValueChanged(sender As Object, e As EventArgs) Handles cbU.SelectedValueChanged
        ' txtC2 is shown only for this one leave type, but SetFormCuti writes its text to column
        ' ad whatever the type.
        If cbU.Text = "Cuti Karena Alasan Penting" Then
            lblC2.Visible = True : txtC2.Visible = True
        Else
            lblC2.Visible = False : txtC2.Visible = False
        End If
    End Sub
    Private Sub pRight_Resize(sender As Object, e As EventArgs) Handles pRight.Resize
        SetGridPos(pRight, grdDetil)
        ' A grid 1500 wide gives column 4 a width of 400 unless its MinimumWidth is larger; with
        ' no rows the column widths are left as they are.
        If grdDetil.RowCount <> 0 Then grdDetil.Columns(4).Width = Math.Max(grdDetil.Columns(4).MinimumWidth, grdDetil.Width - 1100)
    End Sub
    Private Sub btnTampil_Click(sender As Object, e As EventArgs) Handles btnTampil.Click
        Me.Cursor = Cursors.WaitCursor
        ' The caption holds the mode: while it reads "Tampilkan Semua", a click switches to
        ' showing all data and locks the proposal panels.
        If Me.btnTampil.Text = "Tampilkan Semua" Then
            Me.btnTampil.Text = "Tampilkan Usulan"
            Me.pRightTop.Enabled = False
            Me.btnTampil.BackColor = Color.Orange
            Me.pCtrl.Enabled = False
            LoadSemua()
            Me.Panel1.Enabled = True
        Else
            Me.btnTampil.Text = "Tampilkan Semua"
            Me.pRightTop.Enabled = True
            Me.btnTampil.BackColor = Color.SteelBlue
            Me.pCtrl.Enabled = True
            ' Going back empties the detail table, unbinds the detail fields and locks Panel1
            ' again.
            tDetil = New DataTable
            setBindingDet(False) : KosongDetil()
            Panel1.Enabled = False
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub cbStat_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbStat.SelectedIndexChanged
        ' Filtering runs only when there are rows, or when an active filter may be hiding them.
        If grdDetil.RowCount <> 0 OrElse (sDetil IsNot Nothing AndAlso sDetil.Filter <> "") Then
            Me.Cursor = Cursors.WaitCursor
            ' This status removes the filter; any other puts an equality filter on column m,
            ' replacing any name filter set from txtFnam.
            If Me.cbStat.Text = "Proses Usul" Then : Me.sDetil.Filter = ""
            Else : Me.sDetil.Filter = "m = '" & Me.cbStat.Text & "'" : End If
            grdDetil.Refresh()
            Me.Text = "Menampilkan Data Cuti Sejumlah: " & grdDetil.RowCount
            Me.Cursor = Cursors.Default
        End If
    End Sub
    Private Sub txtFnam_TextChanged(sender As Object, e As EventArgs) Handles txtFnam.TextChanged
        If Me.txtFnam.Text <> "" Then
            ' A name search likewise replaces the status filter, so the two never apply together.
            Me.sDetil.Filter = "d LIKE '%" & LikeText(Me.txtFnam.Text) & "%'"
        Else
            Me.sDetil.Filter = ""
        End If
        grdDetil.Refresh()
    End Sub
    Private Sub frm21_Cuti_Load(sender As Object, e As EventArgs) Handles Me.Load
        MYt = {txtU0, txtU1, txtU2, txtU3, txtU4, txtU5, txtU6, txtU7}
        sa = {sa0, sa1, sa2, sa3, sa4, sa5, sa6, sa7}
        LoadStat()
        ' The year box is set from ThC before the batches are loaded.
        cb0.Text = ThC.ToString
        LoadUsul()
        SetBtnUsul(True)
        SetBtnDetil(True)
        LockUsul(True)
        LockDetil(True)
        Jendela = "Cuti"
    End Sub

    Private Sub cb0_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb0.SelectedIndexChanged
        ' LoadUsul selects the batches of the year in cb0.
        LoadUsul()
    End Sub

    Private Sub btnUs_Click(sender As Object, e As EventArgs) Handles btnUs.Click
        ' An empty txtU2 means no employee has been picked with the search button btnUr.
        If txtU2.Text = "" Then
            MsgBox("Klik cari untuk menambahkan pegawai !", MsgBoxStyle.Information, "DATA KOSONG!")
            btnUr.Focus()
            Exit Sub
        End If
        SetBtnDetil(True)
        LockDetil(True)
        ' y is passed to SimpanDetil and then cleared, as it is on cancel in btnUb_Click.
        SimpanDetil(y)
        y = False
        LoadDetil(CInt(Desimal(txt0.Text)))
    End Sub

    Private Sub btnUb_Click(sender As Object, e As EventArgs) Handles btnUb.Click
        SetBtnDetil(True)
        LockDetil(True)
        y = False
        LoadDetil(CInt(Desimal(txt0.Text)))
    End Sub

    Private Sub btnUh_Click(sender As Object, e As EventArgs) Handles btnUh.Click
        ' Only a row with status "1" can be deleted; any other status is reported as already sent.
        ' Either way, the grid is reloaded afterwards.
        If statU.Text = "1" Then
            If MsgBox("Usulan atas nama : " & txtU2.Text & " akan dihapus ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "KONVIRMASI PENGHAPUSAN") = vbYes Then
                Eksekusi("DELETE FROM mts_cuti WHERE mcuti_id = @p0", CInt(Desimal(txtU0.Text)))
            End If
        Else
            MsgBox("Maaf data sudah terkirim", MsgBoxStyle.Information)
        End If
        LoadDetil(CInt(Desimal(txt0.Text)))
    End Sub

    ''' <summary>
    ''' Prints the leave form of the row shown: SetFormCuti stages it, frmPreprint takes the
    ''' signatories and opens frmRptCuti.
    ''' </summary>
    Private Sub btnUc_Click(sender As Object, e As EventArgs) Handles btnUc.Click
        If grdDetil.RowCount <> 0 Then
            ' A False result stops here, before the form is hidden.
            If Not SetFormCuti() Then Exit Sub
            Jendela = "CutiDetil"
            Hide()
            frmPreprint.Show()
        Else
            MsgBox("Silahkan masukkan PNS yg akan cuti !", MsgBoxStyle.OkOnly)
        End If
    End Sub

    ''' <summary>The day count runs from the first to the last day of leave, both included.</summary>
    Private Sub dtC0_ValueChanged(sender As Object, e As EventArgs) Handles dtC0.ValueChanged, dtC1.ValueChanged
        ' Both end dates count: the 1st to the 3rd gives 2 + 1 = 3 days, the same day gives 1, and
        ' an end one day before the start gives 0.
        txtC0.Text = (DateDiff(DateInterval.Day, dtC0.Value.Date, dtC1.Value.Date) + 1).ToString
    End Sub

    ''' <summary>An emptied day count is worked out again from the two dates.</summary>
    Private Sub txtC0_TextChanged(sender As Object, e As EventArgs) Handles txtC0.TextChanged
        ' Rewriting the count from dtC0_ValueChanged fires this handler again, but with text, so
        ' it does not loop.
        If txtC0.Text = "" Then dtC0_ValueChanged(sender, e)
    End Sub

    ''' <summary>
    ''' The employee shown: the leave days he took in the year of the leave, by type 1 to 5
    ''' (tN for type 1, t2 to t5), and his annual leave in the years before (tN1, tN2).
    ''' </summary>
    Private Sub txtU2_TextChanged(sender As Object, e As EventArgs) Handles txtU2.TextChanged
        ' The loop skips tb(0), which is t1; the type 1 days of year N reach t1 through tN and
        ' tN_TextChanged.
        Dim tb() As TextBox = {t1, t2, t3, t4, t5}
        Dim th As Integer = Year(dtC0.Value)
        Dim tJml As New DataTable
        ' The sums per type and year are keyed on txtU1, though the query runs when txtU2 changes,
        ' so txtU1 must already hold the NIP.
        SetTabelPG(tJml, "SELECT mcuti_jenis AS a, mcuti_thn AS b, SUM(mcuti_jml) AS c FROM mts_cuti WHERE mcuti_nip = @p0 GROUP BY mcuti_jenis, mcuti_thn", txtU1.Text)
        For i As Integer = 1 To 4
            ' With leave starting in year N, i = 1 fills t2 with the type 2 days of N, and so on
            ' up to i = 4, which fills t5 with type 5.
            tb(i).Text = Desimal(tJml.Compute("SUM(c)", "a = '" & (i + 1) & "' AND b = '" & th & "'")).ToString
        Next
        tN.Text = Desimal(tJml.Compute("SUM(c)", "a = '1' AND b = '" & th & "'")).ToString
        ' tN1 and tN2 hold the type 1 days of years N-1 and N-2, which SetFormCuti writes to
        ' columns o and n.
        tN1.Text = Desimal(tJml.Compute("SUM(c)", "a = '1' AND b = '" & (th - 1) & "'")).ToString
        tN2.Text = Desimal(tJml.Compute("SUM(c)", "a = '1' AND b = '" & (th - 2) & "'")).ToString
    End Sub

    ''' <summary>The year N's annual leave is the one shown as Cuti Tahunan.</summary>
    Private Sub tN_TextChanged(sender As Object, e As EventArgs) Handles tN.TextChanged
        t1.Text = tN.Text
    End Sub
End Class
