' Manages one employee's additional-duty history (rwtgstam rows) on this form, plus a handler that
' deletes a KGB row. SetArrayTGSTAM must run before the other TGSTAM methods, because they reach
' the edit controls through the arrays it fills. LoadTGSTAM queries the rows for a NIP into
' tbTGSTAM, and SetBindingTGSTAM binds them through bsTGSTAM to the grid and the controls. The add
' and edit buttons unlock those controls and disable the grid. Picking a top-level duty in
' cbTgsTam1 rebuilds cbTgsTam2's list in tbRefTgs/bsRefTgs, which also feeds tTgsTam1 and
' tTgsTam2.
Partial Public Class frm43_Editor
    Inherits System.Windows.Forms.Form

    'TUGAS TAMBAHAN'
    Private Sub btKGB4_Click(sender As Object, e As EventArgs) Handles btKGB4.Click
        ' The delete runs only when CekOtoritas grants "010603" for Pengguna(1) and the user
        ' answers Yes. The list is then reloaded for tKey so the removed row disappears.
        If CekOtoritas(Pengguna(1), "010603") = True Then
            Dim x As Object = MsgBox("Apakah anda akan menghapus KGB " & tKGB2.Text & " ?", vbYesNo + vbQuestion)
            If x = vbYes Then
                Eksekusi("DELETE FROM rwberkala WHERE idbrkl = " & Val(tKGB0.Text))
                LoadKGB(tKey.Text)
            End If
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub IsiComboTGSTAM()
        tJnsTgsTam = New DataTable
        ' Only a fixed set of top-level duties is offered: the codes 0101, 010601, 02 and 03, plus
        ' rows matched by name. The aliases a and b serve as value and display members.
        Dim xSQL As String = "SELECT a.tam_kdtam as a,a.tam_namtam as b FROM tgstam a WHERE a.tam_kdtam = '0101' or a.tam_namtam LIKE 'Kepala SD Kecamatan%' or a.tam_namtam = 'Kepala SMP' or a.tam_kdtam = '010601' or a.tam_kdtam = '02' or a.tam_kdtam = '03'"
        SetTabelPG(tJnsTgsTam, xSQL)
        If tJnsTgsTam.Rows.Count <> 0 Then
            cbTgsTam1.DataSource = tJnsTgsTam
            cbTgsTam1.ValueMember = "a"
            cbTgsTam1.DisplayMember = "b"
        Else
            MsgBox("Tabel Tugas Tambahan tidak dapat tersambung!", 0 & 16, "GAGAL LOAD DATA")
        End If
    End Sub

    Private Sub cbTgsTam1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTgsTam1.SelectedIndexChanged
        ' This runs only while btTgsTam0 is disabled and a duty is chosen. Other selection
        ' changes, such as those of a load outside an edit, leave the dependent list untouched.
        If btTgsTam0.Enabled = False And cbTgsTam1.Text <> "" Then
            tbRefTgs = New DataTable
            ' Takes every duty whose code starts with the chosen code and that has a location
            ' code. For example, 02 matches 02, 0201 and so on. Single quotes are doubled so the
            ' value stays inside the literal.
            SetTabelPG(tbRefTgs, "SELECT a.tam_kdtam as a,a.tam_namtam as b, a.tam_kdlok as c,unor_detil(a.tam_kdlok) as d FROM tgstam a WHERE a.tam_kdtam Like '" & Replace(cbTgsTam1.SelectedValue & "", "'", "''") & "%' AND tam_kdlok <> '' ORDER BY tam_kdlok")
            If tbRefTgs.Rows.Count <> 0 Then
                ' cbTgsTam2 and the two text boxes share this new BindingSource. Picking a duty
                ' therefore moves its position, and the boxes show that row's location code c and
                ' its unor_detil text d.
                bsRefTgs = New BindingSource
                bsRefTgs.DataSource = tbRefTgs
                cbTgsTam2.DataSource = bsRefTgs
                cbTgsTam2.ValueMember = "a"
                cbTgsTam2.DisplayMember = "b"

                ' A control accepts only one binding per property, so the bindings from an earlier
                ' pick are removed before new ones are added.
                tTgsTam1.DataBindings.Clear()
                tTgsTam2.DataBindings.Clear()

                tTgsTam1.DataBindings.Add(New Binding("Text", bsRefTgs, "c", True))
                tTgsTam2.DataBindings.Add(New Binding("Text", bsRefTgs, "d", True))
            End If
        End If
    End Sub
    ''' <summary>
    ''' Six text boxes and six pickers, but only four combos, hence the A &lt; 4 guard. st True
    ''' unlocks the controls for entry.
    ''' </summary>
    Private Sub KunciTGSTAM(ByVal st As Boolean)
        For A As Integer = 0 To 5
            txTGSTAM(A).ReadOnly = Not st
            dtTGSTAM(A).Enabled = st
            If A < 4 Then
                cbTGSTAM(A).Enabled = st
            End If
        Next
    End Sub
    Private Sub KosongTGSTAM()
        For A As Integer = 0 To 5
            txTGSTAM(A).Text = ""
            dtTGSTAM(A).Value = Now
            If A < 4 Then
                cbTGSTAM(A).Text = ""
            End If
        Next
    End Sub
    ''' <summary>
    ''' cbTGSTAM has four entries and btTGSTAM five; the loops elsewhere depend on these sizes.
    ''' </summary>
    Private Sub SetArrayTGSTAM()
        txTGSTAM = {tTgsTam0, tTgsTam1, tTgsTam2, tTgsTam3, tTgsTam4, tTgsTam5}
        btTGSTAM = {btTgsTam0, btTgsTam1, btTgsTam2, btTgsTam3, btTgsTam4}
        dtTGSTAM = {dtTgsTam0, dtTgsTam1, dtTgsTam2, dtTgsTam3, dtTgsTam4, dtTgsTam5}
        cbTGSTAM = {cbTgsTam0, cbTgsTam1, cbTgsTam2, cbTgsTam3}
        IsiComboTGSTAM()
    End Sub

    Private Sub LoadTGSTAM(ByVal xNIP As String)
        Me.Cursor = Cursors.WaitCursor
        tbTGSTAM = New DataTable
        ' The subquery pairs each duty code with the name of its parent, the row whose tam_par is
        ' null, as column c. Because of the LEFT JOIN, a history row without such a parent still
        ' appears with an empty c. The aliases a to p are the binding fields and grid columns 0 to
        ' 15.
        SetTabelPG(tbTGSTAM, "SELECT x.tgs_id as a,x.tgs_jnsmts as b,y.induk as c,x.tgs_kdtgs as d,x.tgs_nmtgs as e,x.tgs_pejabat as f, x.tgs_lok As g,x.tgs_nosk As h,x.tgs_spmt As i,x.tgs_spp As j,x.tgs_tmttgs As k,x.tgs_tglsk As l,x.tgs_tmtspmt As m, x.tgs_tglspmt as n,x.tgs_tglspp as o,x.tgs_mtsd p FROM rwtgstam x LEFT JOIN (SELECT a.tam_kdtam,a.tam_namtam, a.tam_par, b.tam_namtam As induk FROM tgstam a, (SELECT tam_kdtam, tam_namtam FROM tgstam  WHERE tam_par IS NULL) b WHERE a.tam_par = b.tam_kdtam) y ON x.tgs_kdtgs = y.tam_kdtam WHERE x.tgs_pnsnip = '" & Replace(xNIP & "", "'", "''") & "' ORDER BY tgs_tmttgs DESC")
        ' When there are no rows, bindings are removed and the fields cleared, so the previous
        ' employee's values are not left on screen.
        If tbTGSTAM.Rows.Count = 0 Then
            SetBindingTGSTAM(False)
            KosongTGSTAM()
            DGVTgsTam.DataSource = Nothing
            lblTgsTam.Text = "Jumlah : 0 baris"
            Me.Cursor = Cursors.Default
        Else
            SetBindingTGSTAM(True)
            Me.Cursor = Cursors.Default
            lblTgsTam.Text = "Jumlah : " & DGVTgsTam.RowCount & " baris"
        End If
        ' Either way the tab ends in view mode: buttons enabled, grid usable, fields locked. This
        ' closes any add or edit in progress.
        setBtnRw(btTGSTAM, True)
        DGVTgsTam.Enabled = True
        KunciTGSTAM(False)
    End Sub

    ''' <summary>
    ''' All arrayed bindings are dropped first so rebinding never duplicates them. With stat False,
    ''' every control stays unbound.
    ''' </summary>
    Private Sub SetBindingTGSTAM(ByVal stat As Boolean)

        For A As Integer = 0 To 5
            txTGSTAM(A).DataBindings.Clear()
            dtTGSTAM(A).DataBindings.Clear()
            If A < 4 Then
                cbTGSTAM(A).DataBindings.Clear()
            End If
        Next
        bsTGSTAM = New BindingSource
        bsTGSTAM.DataSource = Nothing
        DGVTgsTam.DataSource = Nothing
        If stat = True Then
            bsTGSTAM.DataSource = tbTGSTAM
            DGVTgsTam.DataSource = bsTGSTAM
            ' SetDGVTGSTAM addresses columns by index, so it runs only after the grid has its
            ' source.
            SetDGVTGSTAM()


            ' Mapping: a goes to tTgsTam0; b, c, e and f go to the four combos; g to j go to
            ' tTgsTam2 to tTgsTam5; k to p go to the pickers. tTgsTam1 is left unbound here.
            txTGSTAM(0).DataBindings.Add(New Binding("Text", bsTGSTAM, "a", True))
            cbTGSTAM(0).DataBindings.Add(New Binding("Text", bsTGSTAM, "b", True))
            cbTGSTAM(1).DataBindings.Add(New Binding("Text", bsTGSTAM, "c", True))
            cbTGSTAM(2).DataBindings.Add(New Binding("Text", bsTGSTAM, "e", True))
            cbTGSTAM(3).DataBindings.Add(New Binding("Text", bsTGSTAM, "f", True))

            ' Binding cbTGSTAM(1) above may have bound these two boxes to bsRefTgs from the duty
            ' pick list.
            tTgsTam1.DataBindings.Clear()
            tTgsTam2.DataBindings.Clear()
            txTGSTAM(2).DataBindings.Add(New Binding("Text", bsTGSTAM, "g", True))
            txTGSTAM(3).DataBindings.Add(New Binding("Text", bsTGSTAM, "h", True))
            txTGSTAM(4).DataBindings.Add(New Binding("Text", bsTGSTAM, "i", True))
            txTGSTAM(5).DataBindings.Add(New Binding("Text", bsTGSTAM, "j", True))

            ' NullValue Today makes a DBNull date show as today. OnValidation writes an edit back
            ' when the picker validates.
            dtTGSTAM(0).DataBindings.Add(New Binding("Value", bsTGSTAM, "k", True, DataSourceUpdateMode.OnValidation, Today))
            dtTGSTAM(1).DataBindings.Add(New Binding("Value", bsTGSTAM, "l", True, DataSourceUpdateMode.OnValidation, Today))
            dtTGSTAM(2).DataBindings.Add(New Binding("Value", bsTGSTAM, "m", True, DataSourceUpdateMode.OnValidation, Today))
            dtTGSTAM(3).DataBindings.Add(New Binding("Value", bsTGSTAM, "n", True, DataSourceUpdateMode.OnValidation, Today))
            dtTGSTAM(4).DataBindings.Add(New Binding("Value", bsTGSTAM, "o", True, DataSourceUpdateMode.OnValidation, Today))
            dtTGSTAM(5).DataBindings.Add(New Binding("Value", bsTGSTAM, "p", True, DataSourceUpdateMode.OnValidation, Today))
        End If
    End Sub

    ''' <summary>
    ''' Runs on every change, including ones from binding and clearing. The first picker's date,
    ''' with the time dropped by DateValue, goes into pickers 1 to 4, so a value at 10:15 gives the
    ''' same day at 00:00. Picker 5 is left alone.
    ''' </summary>
    Private Sub dtTgsTam0_ValueChanged(sender As Object, e As EventArgs) Handles dtTgsTam0.ValueChanged
        For A As Integer = 1 To 4
            dtTGSTAM(A).Value = DateValue(dtTGSTAM(0).Value)
        Next
    End Sub

    Private Sub SetDGVTGSTAM()
        With DGVTgsTam
            ' Indexes follow the query aliases, so the visible columns are e (duty name), h (SK
            ' number) and the dates k, l and p.
            If .RowCount <> 0 Then
                .Columns(0).Visible = False
                .Columns(1).Visible = False
                .Columns(2).Visible = False
                .Columns(3).Visible = False
                .Columns(4).Width = 250
                .Columns(5).Visible = False
                .Columns(6).Visible = False
                .Columns(7).Width = 120
                .Columns(8).Visible = False
                .Columns(9).Visible = False
                .Columns(10).Width = 70
                .Columns(11).Width = 70
                .Columns(12).Visible = False
                .Columns(13).Visible = False
                .Columns(14).Visible = False
                .Columns(15).Width = 70
                .Columns(4).HeaderText = "TUGAS"
                .Columns(7).HeaderText = "NO SK"
                .Columns(10).HeaderText = "TMT"
                .Columns(11).HeaderText = "TGL"
                .Columns(15).HeaderText = "s/d"

                GridColor(DGVTgsTam, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
            End If
        End With
    End Sub

    Private Sub btTGSTAM0_Click(sender As Object, e As EventArgs) Handles btTgsTam0.Click
        ' Both add and edit require btPer0 to be enabled and tx00 to hold exactly 18 characters.
        ' They check different authority codes.
        If btPer0.Enabled = True And Len(tx00.Text) = 18 Then
            If CekOtoritas(Pengguna(1), "010701") = True Then
                setBtnRw(btTGSTAM, False)
                KosongTGSTAM()
                KunciTGSTAM(True)
                DGVTgsTam.Enabled = False
                cbTgsTam0.Focus()
                ' Only the add path sets PlusTGSTAM True; the edit handler leaves it as it is.
                PlusTGSTAM = True
            Else
                MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
            End If
        Else
            MsgBox("Data tidak ada / ON PROSES!", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub btTGSTAM1_Click(sender As Object, e As EventArgs) Handles btTgsTam1.Click
        If btPer0.Enabled = True And Len(tx00.Text) = 18 Then
            If CekOtoritas(Pengguna(1), "010702") = True Then
                ' The grid is disabled so the current row cannot change while fields are being
                ' edited.
                setBtnRw(btTGSTAM, False)
                DGVTgsTam.Enabled = False
                KunciTGSTAM(True)
                ' The shown parent's duty list is loaded and the shown duty picked in it, as a pick
                ' would, so a save that keeps the duty keeps its code and unit.
                Dim tugas As String = cbTgsTam2.Text
                ' The handler's own guard checks btTgsTam0.Enabled, so the list is rebuilt only if
                ' setBtnRw above left that button disabled.
                cbTgsTam1_SelectedIndexChanged(cbTgsTam1, EventArgs.Empty)
                ' Setting Text selects the matching name in the rebuilt list. Through bsRefTgs
                ' this refills tTgsTam1 and tTgsTam2.
                cbTgsTam2.Text = tugas
                cbTgsTam0.Focus()
            Else
                MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
            End If
        Else
            MsgBox("Data tidak ada / ON PROSES!", MsgBoxStyle.Information)
        End If
    End Sub

End Class
