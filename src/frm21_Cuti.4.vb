Partial Public Class frm21_Cuti
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the one row the printed leave form reads from the temp table, after looking up the
    ''' employee's service record and the office head.
    ''' </summary>
    Private Sub SetFormCuti()
        Dim d(5) As String
        Dim a(3) As String
        Dim tKepala, tPns As DataTable
        ' Reads years and months of service, phone and unit for the NIP typed in txtU1.
        tPns = New DataTable : SetTabelPG(tPns, "SELECT b.pns_thnker as a,b.pns_blnker as b,b.pns_telp as c,b.pns_unitor as d FROM dbpns b WHERE b.pns_pnsnip = '" & SqlText(Me.txtU1.Text) & "'")
        If tPns.Rows.Count <> 0 Then
            a(0) = tPns.Rows(0)(0) : a(1) = tPns.Rows(0)(1) : a(2) = tPns.Rows(0)(2) : a(3) = tPns.Rows(0)(3)
        Else
            ' Execution goes on after the message, so the service fields in the row come out
            ' empty.
            MsgBox("Data tidak ada!", MsgBoxStyle.Critical) : tPns = Nothing : tKepala = Nothing
        End If
        ' The insert reads row 0 of this result, so this query must return at least one row.
        tKepala = New DataTable : SetTabelPG(tKepala, "SELECT nip as a,nama as b,jabatan as c FROM kepala_unor where kode = '504'")
        ' "-" marks an unticked leave type. Only the selected index 0 to 4 gets "Ya". With no
        ' selection, every box stays "-".
        For f% = 0 To 5 : d(f%) = "-" : Next
        Select Case cbU.SelectedIndex
            Case 0 : d(0) = "Ya"
            Case 1 : d(1) = "Ya"
            Case 2 : d(2) = "Ya"
            Case 3 : d(3) = "Ya"
            Case 4 : d(4) = "Ya"
        End Select

        ' temp holds only the current form, so it is cleared first and the report never shows an
        ' earlier row.
        EntryData("DELETE FROM temp")
        ' Values follow columns a to ae in order. For example, service 12 and 3 becomes "12th 3
        ' bl", and 5 days becomes "5 hari".
        EntryData("INSERT INTO temp(a,b,c,d,e,f,g,h,i,j,k,l,m,n,o,p,q,r,s,t,u,v,w,x,y,z,aa,ab,ac,ad,ae) " & _
                  "VALUES('" & SqlText(txtU2.Text) & "','" & SqlText(txtU1.Text) & "','" & SqlText(txtU3.Text) & "','" & SqlText(a(0)) & "th " & SqlText(a(1)) & " bl" & "','" & SqlText(txtU5.Text) & "','" & d(0) & "','" & d(1) & "','" & d(2) & "','" & d(3) & "','" & d(4) & "','-','" & SqlText(txtC0.Text) & " hari" & "','" & SqlText(SebutTanggal(dtC0.Value)) & " s/d " & SqlText(SebutTanggal(dtC1.Value)) & "','" & SqlText(tN2.Text) & "','" & SqlText(tN1.Text) & "','" & SqlText(t1.Text) & "','" & SqlText(t2.Text) & "','" & SqlText(t3.Text) & "','" & SqlText(t4.Text) & "','" & SqlText(t5.Text) & "',' ','" & SqlText(txtU9.Text) & "','" & SqlText(txtU8.Text) & "','" & SqlText(tKepala(0)(1)) & "','" & SqlText(tKepala(0)(0)) & "','" & SqlText(txtIzin.Text) & "','" & SqlText(SebutTanggal(dtSurat.Value)) & "','" & SqlText(a(2)) & "','" & SqlText(txtC1.Text) & "','" & SqlText(txtC2.Text) & "','" & SqlText(a(3)) & "')")
        tPns = Nothing : tKepala = Nothing
    End Sub
    ''' <summary>
    ''' Doubles single quotes for SQL literals. Nothing becomes "".
    ''' </summary>
    Private Function SqlText(ByVal v As Object) As String
        Return Convert.ToString(v).Replace("'", "''")
    End Function
    Private Sub cbU_SelectedValueChanged(sender As Object, e As EventArgs) Handles cbU.SelectedValueChanged
        ' Depends on the exact item text of cbU.
        If cbU.Text = "Cuti Karena Alasan Penting" Then
            lblC2.Visible = True : txtC2.Visible = True
        Else
            lblC2.Visible = False : txtC2.Visible = False
        End If
    End Sub
    Private Sub pRight_Resize(sender As Object, e As EventArgs) Handles pRight.Resize
        SetGridPos(pRight, grdDetil)
        ' Column 4 takes the width left after 1100 pixels, so a grid 1500 wide gives it 400.
        ' Columns exist only once rows are loaded.
        If grdDetil.RowCount <> 0 Then grdDetil.Columns(4).Width = grdDetil.Width - 1100
    End Sub
    Private Sub btnTampil_Click(sender As Object, e As EventArgs) Handles btnTampil.Click
        Me.Cursor = Cursors.WaitCursor
        ' The button caption holds the toggle state, so these strings must match the ones set
        ' below.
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
            tDetil = Nothing
            setBindingDet(False) : KosongDetil()
            Panel1.Enabled = False
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub cbStat_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbStat.SelectedIndexChanged
        If grdDetil.RowCount <> 0 Then
            Me.Cursor = Cursors.WaitCursor
            ' "Proses Usul" shows every row. Any other status filters on column m.
            If Me.cbStat.Text = "Proses Usul" Then : Me.sDetil.Filter = ""
            Else : Me.sDetil.Filter = "m = '" & Me.cbStat.Text & "'" : End If
            grdDetil.Refresh()
            Me.Text = "Menampilkan Data Cuti Sejumlah: " & grdDetil.RowCount
            Me.Cursor = Cursors.Default
        End If
    End Sub
    Private Sub txtFnam_TextChanged(sender As Object, e As EventArgs) Handles txtFnam.TextChanged
        If Me.txtFnam.Text <> "" Then
            ' This replaces the status filter, because the two filters share one Filter property.
            Me.sDetil.Filter = "d LIKE '%" & Me.txtFnam.Text.Replace("'", "''") & "%'"
        Else
            Me.sDetil.Filter = ""
        End If
        grdDetil.Refresh()
    End Sub
End Class
