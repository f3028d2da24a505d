' Saves, cancels and deletes entries in an employee's additional-duty history (rwtgstam), keyed by
' the NIP in tKey, and loads and binds the work history (rwkerja) for the same employee. Saving
' builds a SQL string from the cbTGSTAM, txTGSTAM and dtTGSTAM arrays and runs it through
' mSIPINTER. It then reloads the history with LoadTGSTAM and may copy the newest duty into, or
' clear it from, the main dbpns record. For work history, SetArrayRWKERJA must fill the control
' arrays before any other RWKERJA method indexes them. LoadRWKERJA then fills tbRWKERJA and
' SetBindingRWKERJA binds it to the grid and fields, while tRWkerja6 and cbKerja0 keep each other
' in step.
Imports MySql.Data.MySqlClient
Imports SIPINTER.mSIPINTER
Partial Public Class frm43_Editor
    Inherits Form

    ''' <summary>
    ''' The type in cbTGSTAM(0) picks one of two paths. "Pemberhentian" stores only the type,
    ''' official, SK number and two dates, and writes through Eksekusi. Any other type stores every
    ''' field and writes through EksekusiPG, whose Boolean result decides the messages and the
    ''' main-record sync.
    ''' </summary>
    Private Sub btTGSTAM2_Click(sender As Object, e As EventArgs) Handles btTgsTam2.Click
        Dim qy As String = ""
        ' The value IncrId returns for the highest-tgs_id query becomes the key of an inserted
        ' row; an edit ignores it and takes the key from txTGSTAM(0) instead.
        Dim tgs_id As Integer = CInt(mSIPINTER.IncrId("select tgs_id from rwtgstam order by tgs_id DESC LIMIT 1"))
        If cbTGSTAM(0).Text = "Pemberhentian" Then
            If PlusTGSTAM Then 'Tambah data
                If DGVTgsTam.RowCount <> 0 Then
                    PosTGSTAM = DGVTgsTam.RowCount
                Else
                    PosTGSTAM = 0
                End If
                qy = "INSERT INTO rwtgstam " & _
                "(tgs_id,tgs_pnsnip,tgs_jnsmts,tgs_pejabat,tgs_nosk,tgs_tmttgs,tgs_tglsk,tgs_creaby,tgs_creadt) " & _
                "VALUES (" & tgs_id & ",'" & MySqlHelper.EscapeString(tKey.Text) & "', '" & MySqlHelper.EscapeString(cbTGSTAM(0).Text) & "','" & MySqlHelper.EscapeString(cbTGSTAM(3).Text) & "', '" & _
                MySqlHelper.EscapeString(txTGSTAM(3).Text) & "','" & Format(dtTGSTAM(0).Value, "yyyy-MM-dd") & "', '" & Format(dtTGSTAM(1).Value, "yyyy-MM-dd") & "','" & mSIPINTER.Pengguna(1) & "', '" & _
                Format(Now, "yyyy-MM-dd") & "')"
            Else 'Edit data 
                ' Val turns a blank or non-numeric id into 0, so the WHERE clause then reads
                ' tgs_id = 0.
                qy = "UPDATE rwtgstam SET " & _
                "tgs_jnsmts='" & MySqlHelper.EscapeString(cbTGSTAM(0).Text) & "', " & _
                "tgs_pejabat='" & MySqlHelper.EscapeString(cbTGSTAM(3).Text) & "', " & _
                "tgs_nosk='" & MySqlHelper.EscapeString(txTGSTAM(3).Text) & "', " & _
                "tgs_tmttgs='" & Format(dtTGSTAM(0).Value, "yyyy-MM-dd") & "', " & _
                "tgs_tglsk='" & Format(dtTGSTAM(1).Value, "yyyy-MM-dd") & "', " & _
                "tgs_updtby='" & mSIPINTER.Pengguna(1) & "', tgs_updtdt='" & Format(Now, "yyyy-MM-dd") & "' " & _
                "WHERE tgs_id = " & Val(txTGSTAM(0).Text)
            End If
            mSIPINTER.Eksekusi(qy)
            'Jika mutasi terakhir diupdate maka data utama harus diupdate juga
            setBtnRw(btTGSTAM, True)
            ' Edit mode ends here, before LoadPer and the main-record check, so both of those run
            ' with the fields locked and the grid enabled again.
            KunciTGSTAM(False)
            DGVTgsTam.Enabled = True
            PlusTGSTAM = False
            MsgBox("Data berhasil tersimpan!", MsgBoxStyle.Information, "SUKSES!!!")
            LoadPer(tKey.Text)
            ' With no date in bf the main record's additional-duty fields are always cleared.
            ' Otherwise they are cleared when the entered TMT is on or after bf, the TMT of the
            ' duty the main record holds now (tPeg was just reloaded). The history is reloaded
            ' after this, as the reload moves the picker to the newest row. tPeg must hold at
            ' least one row.
            If Not IsDate(tPeg.Rows(0)("bf")) Then
                'Jika data pns kosong ditik mutasi masih dimungkinkan data utama kosong
                qy = "UPDATE dbpns Set pns_tgstam = '',pns_tmttgstam = null," & _
                "pns_updtby='" & mSIPINTER.Pengguna(1) & "',pns_updtdt='" & Format(Now, "yyyy-MM-dd") & "'" & _
                " Where pns_pnsnip= '" & MySqlHelper.EscapeString(tKey.Text) & "'"
                mSIPINTER.Eksekusi(qy)
            ElseIf DateValue(dtTGSTAM(0).Value) >= DateValue(tPeg.Rows(0)("bf").ToString) Then
                'Jika bukan update data utama kosong
                qy = "UPDATE dbpns Set pns_tgstam = '',pns_tmttgstam = null," & _
                "pns_updtby='" & mSIPINTER.Pengguna(1) & "',pns_updtdt='" & Format(Now, "yyyy-MM-dd") & "'" & _
                " Where pns_pnsnip= '" & MySqlHelper.EscapeString(tKey.Text) & "'"
                mSIPINTER.Eksekusi(qy)
            End If
            ' Reloading last means the history shows the row just written even when the dbpns
            ' update above changed nothing.
            LoadTGSTAM(tKey.Text)
        Else
            If PlusTGSTAM Then 'Tambah data
                If DGVTgsTam.RowCount <> 0 Then
                    PosTGSTAM = DGVTgsTam.RowCount
                Else
                    PosTGSTAM = 0
                End If
                ' The duty code is the SelectedValue of cbTGSTAM(2), and Convert.ToString gives an
                ' empty string when nothing is selected. The name stored next to it is the combo's
                ' display text, so the code and the name come from the same choice.
                qy = "INSERT INTO rwtgstam " &
                "(tgs_id,tgs_pnsnip,tgs_jnsmts,tgs_kdtgs,tgs_nmtgs,tgs_pejabat,tgs_lok,tgs_nosk,tgs_spmt,tgs_spp,tgs_tmttgs,tgs_tglsk,tgs_tmtspmt,tgs_tglspmt,tgs_tglspp,tgs_mtsd,tgs_creaby,tgs_creadt) " &
                "VALUES (" & tgs_id & ",'" & MySqlHelper.EscapeString(tKey.Text) & "', '" & MySqlHelper.EscapeString(cbTGSTAM(0).Text) & "', '" & MySqlHelper.EscapeString(Convert.ToString(cbTGSTAM(2).SelectedValue)) & "', '" & MySqlHelper.EscapeString(cbTGSTAM(2).Text) & "', '" & MySqlHelper.EscapeString(cbTGSTAM(3).Text) & "', '" & MySqlHelper.EscapeString(txTGSTAM(2).Text) & "', '" & MySqlHelper.EscapeString(txTGSTAM(3).Text) & "', '" & MySqlHelper.EscapeString(txTGSTAM(4).Text) & "', '" & MySqlHelper.EscapeString(txTGSTAM(5).Text) & "', '" & Format(dtTGSTAM(0).Value, "yyyy-MM-dd") & _
                "', '" & Format(dtTGSTAM(1).Value, "yyyy-MM-dd") & "', '" & Format(dtTGSTAM(2).Value, "yyyy-MM-dd") & "', '" & Format(dtTGSTAM(3).Value, "yyyy-MM-dd") & "', '" & Format(dtTGSTAM(4).Value, "yyyy-MM-dd") & "', '" & Format(dtTGSTAM(5).Value, "yyyy-MM-dd") & "', '" & mSIPINTER.Pengguna(1) & _
                "', '" & Format(Now, "yyyy-MM-dd") & "')"
            Else 'Edit data 
                ' All columns except tgs_id, tgs_pnsnip and the creation fields are overwritten,
                ' so clearing a field here blanks it in the stored row.
                qy = "UPDATE rwtgstam SET " &
                "tgs_jnsmts='" & MySqlHelper.EscapeString(cbTGSTAM(0).Text) & "', tgs_kdtgs='" & MySqlHelper.EscapeString(Convert.ToString(cbTGSTAM(2).SelectedValue)) & "', " &
                "tgs_nmtgs='" & MySqlHelper.EscapeString(cbTGSTAM(2).Text) & "', " &
                "tgs_pejabat='" & MySqlHelper.EscapeString(cbTGSTAM(3).Text) & "', " &
                "tgs_lok= '" & MySqlHelper.EscapeString(txTGSTAM(2).Text) & "', " &
                "tgs_nosk='" & MySqlHelper.EscapeString(txTGSTAM(3).Text) & "', " &
                "tgs_spmt='" & MySqlHelper.EscapeString(txTGSTAM(4).Text) & "', " &
                "tgs_spp='" & MySqlHelper.EscapeString(txTGSTAM(5).Text) & "', " &
                "tgs_tmttgs='" & Format(dtTGSTAM(0).Value, "yyyy-MM-dd") & "', " &
                "tgs_tglsk='" & Format(dtTGSTAM(1).Value, "yyyy-MM-dd") & "', " &
                "tgs_tmtspmt='" & Format(dtTGSTAM(2).Value, "yyyy-MM-dd") & "', " &
                "tgs_tglspmt='" & Format(dtTGSTAM(3).Value, "yyyy-MM-dd") & "', " &
                "tgs_tglspp='" & Format(dtTGSTAM(4).Value, "yyyy-MM-dd") & "', " &
                "tgs_mtsd='" & Format(dtTGSTAM(5).Value, "yyyy-MM-dd") & "', " &
                "tgs_updtby='" & mSIPINTER.Pengguna(1) & "', " &
                "tgs_updtdt='" & Format(Now, "yyyy-MM-dd") & "' " &
                "WHERE tgs_id = " & Val(txTGSTAM(0).Text)
            End If
            Dim tersimpan As Boolean = mSIPINTER.EksekusiPG(qy, "Update RW TgsTamb Nip: " & tKey.Text & "'")
            If tersimpan Then
                MsgBox("Update RW Tugas tambahan berhasil", vbOKOnly + vbInformation, "BERHASIL!!!")
                ' Captured before LoadTGSTAM rebinds txTGSTAM(0). For example, saving an edit to
                ' id 12 while id 15 is the newest leaves 15 in the field after the reload, so the
                ' main record is not touched.
                Dim idTersimpan As Double = If(PlusTGSTAM, tgs_id, Val(txTGSTAM(0).Text))
                LoadTGSTAM(tKey.Text)
                ' The reload puts the newest entry in the fields. The main record takes its code,
                ' TMT and unit only when it is the entry just saved, so saving an older entry
                ' leaves the main record alone. This step runs only when the history write above
                ' succeeded.
                If Val(txTGSTAM(0).Text) = idTersimpan Then
                    ' The unit code comes from txTGSTAM(1), and pns_namunor gets the same
                    ' txTGSTAM(2) text that was written to tgs_lok.
                    qy = "UPDATE dbpns Set pns_tgstam = '" & MySqlHelper.EscapeString(Convert.ToString(cbTGSTAM(2).SelectedValue)) & "'," &
                    "pns_tmttgstam='" & Format(dtTGSTAM(0).Value, "yyyy-MM-dd") & "'," &
                    "pns_unitor='" & MySqlHelper.EscapeString(txTGSTAM(1).Text) & "'," &
                    "pns_namunor='" & MySqlHelper.EscapeString(txTGSTAM(2).Text) & "'," &
                    "pns_updtby='" & mSIPINTER.Pengguna(1) & "'," &
                    "pns_updtdt='" & Format(Now, "yyyy-MM-dd") & "'" &
                    " Where pns_pnsnip= '" & MySqlHelper.EscapeString(tKey.Text) & "'"
                    If mSIPINTER.EksekusiPG(qy, "Update Data Utama dari RW Tugas Tambahan Nip: " & tKey.Text & "'") Then
                        MsgBox("Update data utama berhasil", vbOKOnly + vbInformation, "BERHASIL!!!")
                    Else
                        MsgBox("Update data utama gagal", vbOKOnly + vbCritical, "GAGAL!!!")
                    End If
                End If
            Else
                MsgBox("Update RW Tugas tambahan gagal", vbOKOnly + vbCritical, "GAGAL!!!")
            End If
            ' The reset runs whether or not the history write succeeded, so a failed save also
            ' leaves edit mode and drops the add flag.
            setBtnRw(btTGSTAM, True)
            KunciTGSTAM(False)
            DGVTgsTam.Enabled = True
            PlusTGSTAM = False
            If tersimpan Then MsgBox("Data berhasil tersimpan!", MsgBoxStyle.Information, "SUKSES!!!")
        End If
        ' PosTGSTAM can point past the last row or be stale from an earlier save; any exception
        ' from setting Position is ignored, so the save still completes.
        Try
            bsTGSTAM.Position = PosTGSTAM
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Cancelling reloads from the database rather than undoing field by field, so every unsaved
    ''' change on the history fields is discarded.
    ''' </summary>
    Private Sub btTGSTAM3_Click(sender As Object, e As EventArgs) Handles btTgsTam3.Click
        'Batal edit tugas tambahan
        PlusTGSTAM = False
        LoadTGSTAM(tKey.Text)
        setBtnRw(btTGSTAM, True)
        DGVTgsTam.Enabled = True
        KunciTGSTAM(False)
        cbTGSTAM(0).Focus()
    End Sub

    Private Sub btTGSTAM4_Click(sender As Object, e As EventArgs) Handles btTgsTam4.Click
        'Hapus data tugas tambahan
        If mSIPINTER.CekOtoritas(mSIPINTER.Pengguna(1), "010703") Then
            If MsgBox("Apakah anda akan menghapus Tugas Tambahan " & cbTgsTam2.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' The prompt and the delete read tTgsTam0 and cbTgsTam2 directly rather than
                ' through the arrays, so they act on the row the bound fields show. Val of a blank
                ' id gives tgs_id = 0.
                If mSIPINTER.EksekusiPG("DELETE FROM rwtgstam WHERE tgs_id = " & Val(tTgsTam0.Text), "Hapus Tugas Tambahan NIP " & tKey.Text) Then
                    MsgBox("Hapus Tugas Tambahan NIP " & tKey.Text, vbOKOnly + vbInformation, "BERHASIL!!!")
                Else
                    MsgBox("Hapus Tugas Tambahan", vbOKOnly + vbCritical, "GAGAL!!!")
                End If
                ' The reload runs after a failed delete as well, so the grid always matches the
                ' database afterwards.
                LoadTGSTAM(tKey.Text)
            End If
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
        End If

    End Sub


#Region "RIWAYAT KERJA"
    ''' <summary>
    ''' Only text boxes 1, 2 and 5 and both pickers follow st; boxes 0, 3, 4 and 6 are left exactly
    ''' as they are.
    ''' </summary>
    Private Sub KunciRWKERJA(st As Boolean)
        txRWKERJA(1).ReadOnly = Not st
        txRWKERJA(2).ReadOnly = Not st
        txRWKERJA(5).ReadOnly = Not st

        dtRWKERJA(0).Enabled = st
        dtRWKERJA(1).Enabled = st

    End Sub
    ''' <summary>
    ''' The i &lt; 2 guard exists because there are seven text boxes but only two pickers. Emptying
    ''' tRWkerja6 matches no case in its TextChanged handler, which is why cbKerja0 is cleared
    ''' explicitly.
    ''' </summary>
    Private Sub KosongRWKERJA()
        For i = 0 To 6
            txRWKERJA(i).Text = ""
            If i < 2 Then dtRWKERJA(i).Value = Now
        Next
        cbKerja0.Text = ""
    End Sub
    ''' <summary>
    ''' Fixes the index order the other methods rely on: index 6 is the job-type code and pickers 0
    ''' and 1 are TMT and SK date.
    ''' </summary>
    Private Sub SetArrayRWKERJA()
        txRWKERJA = New TextBox() {tRwKerja0, tRwKerja1, tRwKerja2, tRwKerja3, tRwKerja4, tRwKerja5, tRWkerja6}
        btRWKERJA = New Button() {btRwKerja0, btRwKerja1, btRwKerja2, btRwKerja3, btRwKerja4}
        dtRWKERJA = New DateTimePicker() {dtRwKerja0, dtRwKerja1}
    End Sub
    Private Sub LoadRWKERJA(xNIP As String)
        Me.Cursor = Cursors.WaitCursor
        tbRWKERJA = New DataTable()
        ' Columns are aliased a to i so SetBindingRWKERJA can bind by letter. Sorting by krj_tmt
        ' DESC makes the first bound row the latest posting, and a Nothing NIP is searched as an
        ' empty string.
        Dim qy As String = "SELECT krj_id as a,krj_jnsjab as b,krj_kdunker as c,krj_nmunker as d,krj_kdjab as e,krj_namjab as f,krj_sktugas as g,krj_tmt as h,krj_tglsk as i FROM rwkerja WHERE krj_nip = '" & MySqlHelper.EscapeString(If(xNIP, "")) & "' ORDER BY krj_tmt DESC"
        mSIPINTER.SetTabelPG(tbRWKERJA, qy)
        ' With no rows the fields are unbound and emptied.
        If tbRWKERJA.Rows.Count = 0 Then
            SetBindingRWKERJA(False)
            KosongRWKERJA()
            DGVRWKERJA.DataSource = Nothing
            Me.Cursor = Cursors.Default
            lblRWKERJA.Text = "Jumlah : 0 baris"
        Else
            SetBindingRWKERJA(True)
            Me.Cursor = Cursors.Default
            lblRWKERJA.Text = "Jumlah : " & DGVRWKERJA.RowCount & " baris"
        End If
        setBtnRw(btRWKERJA, True)
        DGVRWKERJA.Enabled = True
        ' Whatever the result, the section ends in browse state: buttons reset, grid enabled,
        ' fields read-only.
        KunciRWKERJA(False) 'Kunci pada text karena posisi browse

    End Sub
    ''' <summary>
    ''' Clearing every binding first prevents Add from throwing on a property that is already bound.
    ''' A new BindingSource is made on each call, so an earlier bsRWKERJA is no longer shared with
    ''' the controls.
    ''' </summary>
    Private Sub SetBindingRWKERJA(stat As Boolean)
        For i = 0 To 6
            txRWKERJA(i).DataBindings.Clear()
            If i < 2 Then dtRWKERJA(i).DataBindings.Clear()

        Next

        bsRWKERJA = New BindingSource
        bsRWKERJA.DataSource = Nothing
        DGVRWKERJA.DataSource = Nothing
        If stat = True Then
            bsRWKERJA.DataSource = tbRWKERJA
            DGVRWKERJA.DataSource = bsRWKERJA
            SetDGVRWKERJA()

            txRWKERJA(0).DataBindings.Add(New Binding("Text", bsRWKERJA, "a", True))
            ' The type code b goes to box 6, not box 1, which keeps tRWkerja6 and, through its
            ' handler, cbKerja0 in step with the current row.
            txRWKERJA(6).DataBindings.Add(New Binding("Text", bsRWKERJA, "b", True))
            txRWKERJA(1).DataBindings.Add(New Binding("Text", bsRWKERJA, "c", True))
            txRWKERJA(2).DataBindings.Add(New Binding("Text", bsRWKERJA, "d", True))
            txRWKERJA(3).DataBindings.Add(New Binding("Text", bsRWKERJA, "e", True))
            txRWKERJA(4).DataBindings.Add(New Binding("Text", bsRWKERJA, "f", True))
            txRWKERJA(5).DataBindings.Add(New Binding("Text", bsRWKERJA, "g", True))
            ' Today is the null value, so a DBNull date shows as today. OnValidation writes the
            ' picker back to the row only when the control validates.
            dtRWKERJA(0).DataBindings.Add(New Binding("Value", bsRWKERJA, "h", True, DataSourceUpdateMode.OnValidation, Today))
            dtRWKERJA(1).DataBindings.Add(New Binding("Value", bsRWKERJA, "i", True, DataSourceUpdateMode.OnValidation, Today))

        End If
    End Sub
    Private Sub dtRWKERJA0_ValueChanged(sender As Object, e As EventArgs) Handles dtRwKerja0.ValueChanged
        ' DateValue drops the time part, so the SK date becomes the TMT's date at midnight.
        dtRWKERJA(1).Value = DateValue(dtRWKERJA(0).Value)

    End Sub
    Private Sub tRWkerja6_TextChanged(sender As Object, e As EventArgs) Handles tRWkerja6.TextChanged
        ' Codes "3" and "0" both show "Jabatan Pelaksana", but the reverse handler writes only "3"
        ' for that label. Any other code leaves cbKerja0 unchanged.
        Select Case tRWkerja6.Text
            Case "1" : cbKerja0.Text = "Jabatan Struktural"
            Case "2" : cbKerja0.Text = "Jabatan Fungsional Tertentu"
            Case "3", "0" : cbKerja0.Text = "Jabatan Pelaksana"
            Case "4" : cbKerja0.Text = "Tugas Tambahan"
        End Select
    End Sub
    Private Sub cbKerja0_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbKerja0.SelectedIndexChanged
        Select Case cbKerja0.Text
            Case "Jabatan Struktural" : tRWkerja6.Text = "1"
            Case "Jabatan Fungsional Tertentu" : tRWkerja6.Text = "2"
            Case "Jabatan Pelaksana" : tRWkerja6.Text = "3"
            Case "Tugas Tambahan" : tRWkerja6.Text = "4"
        End Select

    End Sub

    Private Sub SetDGVRWKERJA()
        With DGVRWKERJA
            ' The grid has no rows on an empty table, and the column indexes below would fail, so
            ' the method stops early.
            If .RowCount = 0 Then Exit Sub
            ' Columns 0, 1, 2 and 4 hold the id and the code columns a, b, c and e, which the
            ' bound text boxes already carry, so the grid shows only names, SK number and dates.
            .Columns(0).Visible = False
            .Columns(1).Visible = False
            .Columns(2).Visible = False
            .Columns(3).Width = 250
            .Columns(4).Visible = False
            .Columns(5).Width = 250
            .Columns(6).Width = 120
            .Columns(7).Width = 120
            .Columns(8).Width = 120
            .Columns(3).HeaderText = "UNIT/PERANGKAT DAERAH"
            .Columns(5).HeaderText = "JABATAN"
            .Columns(6).HeaderText = "NO SURAT TUGAS"
            .Columns(7).HeaderText = "TMT"
            .Columns(8).HeaderText = "TGL"
            mSIPINTER.GridColor(DGVRWKERJA, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
        End With
    End Sub

    Private Sub btSRwKerja_Click(sender As Object, e As EventArgs) Handles btSRwKerja.Click
        ' Both shared values are set before frmBantu is shown, so the helper form can read them
        ' when it opens.
        mSIPINTER.Jendela = "rwkerja"
        mSIPINTER.Cari = "07"
        frmBantu.Show()
    End Sub


#End Region

End Class
