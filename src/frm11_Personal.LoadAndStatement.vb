' Sets up the personnel form and runs a discipline check that feeds a report. On load it builds
' arrays over the designer controls, sets the window identifiers and lock state, and loads the
' main record. It then fills the read-only job, rank and education boxes, and the SKP, leave and
' attendance tabs, all keyed by the text in txt0. Button1 looks up discipline records for that
' same key and either stops with a message or writes one row into temp and opens fRptSuperHukdis.
Imports MySql.Data.MySqlClient

Partial Public Class frm11_Personal
    Inherits System.Windows.Forms.Form

    Private Sub frm11_Personal_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Sets the culture for the whole application thread, so later number and date parsing and
        ' formatting use EN-US rules.
        Application.CurrentCulture = New System.Globalization.CultureInfo("EN-US")
        TB = New TextBox() {txt0, txt1, txt2, txt3, txt4, txt5, txt6, txt7, txt8, txt9, txt10, txt11, txt12, txt13, txt14, txt15, txt16, txt17, txt18, txt19, txt20, txt21, txt22, txt23, txt24, txt25, txt26, txt27, txt28, txt29}
        Dt = New DateTimePicker() {DtPik1, DtPik2, DtPik3, DtPik4, DtPik5, DtPik6, DtPik7, DtPik8}
        Cb = New ComboBox() {cb01, cb03, cb04, cb06, cb08, cb10, cb00, cb02, cb05, cb07, cb09}
        Jendela = "Personal"
        JendelaUser = "PNS"
        ' Locks the editable fields before TampilData fills them.
        Kunci(True) : KunciLain(True)
        AturMenuKanan("satu", False)
        TampilData()

        tJab = New TextBox() {tJab0, tJab1, tJab2, tJab3, tJab4, tJab5}
        For x As Integer = 0 To 5
            tJab(x).ReadOnly = True
        Next
        TampilJabatan()

        tGol = New TextBox() {tGol0, tGol1, tGol2, tGol3, tGol4, tGol5, tGol6, tGol7, tGol8, tGol9}
        For x As Integer = 0 To 9
            tGol(x).ReadOnly = True
        Next
        TampilGOL()


        tDik = New TextBox() {txtDik0, txtDik1, txtDik2, txtDik3, txtDik4, txtDik5, txtDik6, txtDik7, txtDik8}
        For x As Integer = 0 To 8
            tDik(x).ReadOnly = True
        Next
        Tampildik()

        ' These run after TampilData, so they use whatever txt0 holds at that point.
        SetTabSKP(txt0.Text)
        SetTabCuti(txt0.Text)
        SetAbsen(txt0.Text)
    End Sub
    Private Sub frm11_Personal_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize
        ' Keeps the chart panels 20 pixels narrower than pRight; for example, a width of 500 gives
        ' 480.
        Dim x As Integer = pRight.Width - 20
        pChart0.Width = x : pChart1.Width = x : pChart2.Width = x
        pLineSKP.Width = x
    End Sub
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        Me.Cursor = Cursors.WaitCursor
        Dim dTable As New DataTable
        ' Sorting descending puts the largest record type in row 0, so only that row is checked
        ' below.
        Dim print As String = "SELECT a.hd_jnshuk as a,a.hd_tmthuk as b FROM rwdisiplin a WHERE a.hd_pnsnip = '" & MySqlHelper.EscapeString(txt0.Text) & "' ORDER BY hd_jnshuk DESC"
        SetTabelPG(dTable, print)
        If dTable.Rows.Count <> 0 Then
            ' If the top value exceeds 3, the date from column b is shown and the method returns
            ' without writing anything.
            If Int(dTable.Rows(0).Item(0).ToString) > 3 Then
                MsgBox("a/n : " & txt3.Text & " pernah dijatuhi hukuman disiplin sedang/berat pada tanggal: " & dTable.Rows(0).Item(1).ToString, MsgBoxStyle.Information, "TMS HUKUMAN DISIPLIN !")
                dTable = Nothing
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
        End If

            dTable = New DataTable
            ' The subquery joins the head's NIP in column b to dbpns and golru to build a "rank,
            ' group" label as column a.
            SetTabelPG(dTable, "SELECT (SELECT CONCAT(y.nm_pkt,', ',y.nm_gol) from dbpns x,golru y WHERE x.pns_pnsnip = b AND x.pns_golru=y.kd_gol) as a,b,c,d,nminsduk as e FROM kepala_pd_plt where nminsduk='Badan Kepegawaian Daerah'")
            ' cek BKD
            EntryData("DELETE FROM temp")
            If dTable.Rows.Count <> 0 Then
                With dTable
                    print = "INSERT INTO temp(b,c,d,e,f,g,h,i,j,k,l) VALUES('" & MySqlHelper.EscapeString(.Rows(0)("c").ToString) & "','" & MySqlHelper.EscapeString(.Rows(0)("b").ToString) & "','" & MySqlHelper.EscapeString(.Rows(0)("a").ToString) & "','" & MySqlHelper.EscapeString(.Rows(0)("d").ToString) & "','" & MySqlHelper.EscapeString(.Rows(0)("e").ToString) & "','" & MySqlHelper.EscapeString(txt3.Text) & "','" & MySqlHelper.EscapeString(txt0.Text) & "','" & MySqlHelper.EscapeString(txtPkt.Text) & "','" & MySqlHelper.EscapeString(txt9.Text) & "','" & MySqlHelper.EscapeString(txt8.Text) & "','Lanrivik,                          " & Year(Now) & "')"
                    EntryData(print)
                End With

                fRptSuperHukdis.Show()
            Else
                ' Restores the cursor before the modal message box appears.
                Me.Cursor = Cursors.Default
                MsgBox("Gagal mengambil data BKD", MsgBoxStyle.Critical, "GAGAL")
            End If
        Me.Cursor = Cursors.Default

    End Sub
    Private Sub pRight_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles pRight.Paint

    End Sub
    Private Sub frm11_Personal_Disposed(sender As Object, e As System.EventArgs) Handles Me.Disposed
        ' Releases the array references built in Load when the form is disposed.
        tUtama = Nothing : tJab = Nothing : tDiklat = Nothing : tPendik = Nothing : tPangkat = Nothing
    End Sub
End Class
