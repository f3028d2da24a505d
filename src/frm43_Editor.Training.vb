' Keeps two training-history lists for the employee whose key is in tKey: technical training rows
' from rwdiklattek and leadership training rows from rwdiklat. Each Load method runs a SELECT with
' single-letter column aliases into a fresh DataTable. The matching SetBinding method wraps that
' table in a new BindingSource that drives both the grid and the detail controls, so moving
' through the grid updates the detail fields. The add and edit buttons check that the employee
' record is ready and that the user holds a permission code, then unlock the detail controls and
' disable the grid. The technical save button validates the fields, builds an INSERT or an UPDATE
' depending on PlusLatTek, runs it and reloads, with the per-list table, binding source, add flag
' and saved position held in shared fields.
Partial Public Class frm43_Editor
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Reads the technical training rows for the given key, ordered by lat_tglsttp, and leaves the
    ''' list in browse state with the grid enabled; the key is passed through SaveSQL before it is
    ''' put into the SQL text.
    ''' </summary>
    Private Sub LoadLatTek(ByVal xNIP As String)
        Me.Cursor = Cursors.WaitCursor

        ' A new table on every call, so rows from an earlier load are not mixed into the new
        ' result.
        tbLatTek = New DataTable

        ' The aliases a to j are what SetBindingLatTek binds by name and what SetDGVLatTek
        ' addresses by position 0 to 9, so renaming or reordering them here must be matched in
        ' both.
        Dim sSQL As String = "SELECT " & _
        "a.lat_id as a," & _
        "a.lat_jns as b," & _
        "a.lat_namlat as c," & _
        "a.lat_lok as d," & _
        "a.lat_instansi as e," & _
        "a.lat_sttp as f," & _
        "a.lat_jam as g," & _
        "a.lat_tglsttp as h," & _
        "a.lat_mulai as i," & _
        "a.lat_selesai as j " & _
        "FROM rwdiklattek a " & _
        "WHERE a.lat_nip = '" & SaveSQL(xNIP) & "' " & _
        "order by a.lat_tglsttp"
        SetTabelPG(tbLatTek, sSQL)

        ' With no rows the grid is detached and the fields are blanked instead of rebinding, so
        ' SetDGVLatTek is not reached with an empty grid.
        If tbLatTek.Rows.Count = 0 Then
            DGVlatTek.DataSource = Nothing

            Me.Cursor = Cursors.Default

            KosongLatTek()

            lblLatTek.Text = "Jumlah : 0 baris"
        Else
            ' Rebinding comes before the count label reads DGVlatTek.RowCount, because the grid
            ' only shows rows once it is bound to the new BindingSource.
            SetBindingLatTek(True)

            Me.Cursor = Cursors.Default

            lblLatTek.Text = "Jumlah : " & DGVlatTek.RowCount & " baris"
        End If

        ' Both branches end with the same calls the save and cancel handlers make, which leave the
        ' add or edit mode entered through btLatTek0 and btLatTek1.
        SetIsiLatek(True, False)
        setBtnRw(btLatTek, True)
        DGVlatTek.Enabled = True
    End Sub

    ''' <summary>
    ''' Rebuilds the link between tbLatTek and the controls; with stat False it only detaches
    ''' everything and leaves the grid empty.
    ''' </summary>
    Private Sub SetBindingLatTek(ByVal stat As Boolean)
        For x = 0 To 5
            ' Old bindings are removed first because WinForms throws when a second binding targets
            ' the same property of a control, and these bindings point at the BindingSource about
            ' to be replaced.
            txLatTek(x).DataBindings.Clear()
        Next
        dtLatTek0.DataBindings.Clear()
        dtLatTek1.DataBindings.Clear()
        dtLatTek2.DataBindings.Clear()

        cbLatTek.DataBindings.Clear()


        ' A fresh BindingSource starts at position 0, so a caller that wants to keep the selected
        ' row must read bsLatTek.Position before this runs and set it again afterwards, as the
        ' save handler does.
        bsLatTek = New BindingSource

        bsLatTek.DataSource = Nothing
        DGVlatTek.DataSource = Nothing
        DGVlatTek.Rows.Clear()

        If stat = True Then
            bsLatTek.DataSource = tbLatTek

            DGVlatTek.DataSource = bsLatTek

            SetDGVLatTek()

            ' Mapping: a is the row id, b the training type in the combo box, c to g the text
            ' fields txLatTek(1) to txLatTek(5), and h, i, j the three date pickers.
            txLatTek(0).DataBindings.Add(New Binding("Text", bsLatTek, "a", True))
            cbLatTek.DataBindings.Add(New Binding("Text", bsLatTek, "b", True))
            txLatTek(1).DataBindings.Add(New Binding("Text", bsLatTek, "c", True))
            txLatTek(2).DataBindings.Add(New Binding("Text", bsLatTek, "d", True))
            txLatTek(3).DataBindings.Add(New Binding("Text", bsLatTek, "e", True))
            txLatTek(4).DataBindings.Add(New Binding("Text", bsLatTek, "f", True))
            txLatTek(5).DataBindings.Add(New Binding("Text", bsLatTek, "g", True))
            ' The last argument is the value shown when the column is null, so a row without a
            ' date displays today at midnight, which the save check then rejects until a real date
            ' is picked.
            dtLatTek0.DataBindings.Add(New Binding("Value", bsLatTek, "h", True, DataSourceUpdateMode.OnValidation, Today))
            dtLatTek1.DataBindings.Add(New Binding("Value", bsLatTek, "i", True, DataSourceUpdateMode.OnValidation, Today))
            dtLatTek2.DataBindings.Add(New Binding("Value", bsLatTek, "j", True, DataSourceUpdateMode.OnValidation, Today))
        End If
    End Sub

    Private Sub SetDGVLatTek()
        With DGVlatTek
            ' Column indexes follow the SELECT alias order; index 0 is the row id.
            If .RowCount <> 0 Then
                .Columns(0).Visible = False               'ID
                .Columns(1).Width = 100
                .Columns(2).Width = 250
                .Columns(3).Width = 100
                .Columns(4).Width = 120
                .Columns(5).Width = 120
                .Columns(6).Width = 70
                .Columns(7).Width = 70
                .Columns(8).Width = 70
                .Columns(9).Width = 70


                .Columns(1).HeaderText = "JENIS DIKLAT"
                .Columns(2).HeaderText = "NAMA DIKLAT"
                .Columns(3).HeaderText = "TEMPAT"
                .Columns(4).HeaderText = "PENYELENGGARA"
                .Columns(5).HeaderText = "NO STTPL"
                .Columns(6).HeaderText = "JAM"
                .Columns(7).HeaderText = "TGL STTPL"
                .Columns(8).HeaderText = "MULAI"
                .Columns(9).HeaderText = "SELESAI"

                GridColor(DGVlatTek, Color.FromArgb(&H38, &H44, &H4F), Color.FromArgb(&HF1, &HF2, &HF7), Color.FromArgb(&H38, &H44, &H4F))
            End If
        End With
    End Sub

    ''' <summary>
    ''' Enter in any of these five text fields acts like Tab and moves focus to the next control;
    ''' tLatTek0 is not in the Handles list.
    ''' </summary>
    Private Sub tLatTek1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tLatTek1.KeyPress, tLatTek2.KeyPress, tLatTek3.KeyPress, tLatTek4.KeyPress, tLatTek5.KeyPress
        If Asc(e.KeyChar) = 13 Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' The first date drives the other two: any change to it, whether typed or set by code or
    ''' binding, copies the same value into the start and end pickers, so those have to be set after
    ''' it.
    ''' </summary>
    Private Sub dtLatTek0_ValueChanged(sender As Object, e As EventArgs) Handles dtLatTek0.ValueChanged
        dtLatTek1.Value = dtLatTek0.Value
        dtLatTek2.Value = dtLatTek0.Value
    End Sub

    Private Sub btLatTek0_Click(sender As Object, e As EventArgs) Handles btLatTek0.Click
        ' The record must be ready, meaning btPer0 is enabled and tx00 holds exactly 18
        ' characters; otherwise only a message is shown.
        If btPer0.Enabled = True And Len(tx00.Text) = 18 Then
            ' Adding needs permission code "010901" for the user in Pengguna(1); editing and
            ' deleting use "010902".
            If CekOtoritas(Pengguna(1), "010901") = True Then
                cbLatTek.Text = "Teknis"

                SetIsiLatek(False, True)
                setBtnRw(btLatTek, False)

                DGVlatTek.Enabled = False

                tLatTek1.Focus()

                ' Set last, so that btLatTek2 builds an INSERT instead of an UPDATE.
                PlusLatTek = True
            Else
                MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
            End If
        Else
            MsgBox("Data tidak ada / ON PROSES!", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Enters edit mode on the current row; PlusLatTek stays False, so the save handler issues an
    ''' UPDATE keyed by the id in txLatTek(0).
    ''' </summary>
    Private Sub btLatTek1_Click(sender As Object, e As EventArgs) Handles btLatTek1.Click

        If btPer0.Enabled = True And Len(tx00.Text) = 18 Then
            If CekOtoritas(Pengguna(1), "010902") = True Then

                SetIsiLatek(False, False)

                DGVlatTek.Enabled = False
                setBtnRw(btLatTek, False)

                tLatTek1.Focus()
            Else
                MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
            End If
        Else
            MsgBox("Data tidak ada / ON PROSES!", MsgBoxStyle.Information)
        End If

    End Sub

    ''' <summary>
    ''' Validates the detail fields, writes the row, then reloads the list and tries to reselect the
    ''' saved row.
    ''' </summary>
    Private Sub btLatTek2_Click(sender As Object, e As EventArgs) Handles btLatTek2.Click
        Dim xSQL As String = ""

        ' One loop covers two checks: for x from 1 to 5 the text fields must not be blank, and for
        ' x from 0 to 2 the date pickers are checked; the first failure focuses that control and
        ' stops the save.
        For x = 0 To 5
            If x > 0 Then
                If Trim(txLatTek(x).Text) = "" Then
                    MsgBox("Data tdk boleh kosong !", MsgBoxStyle.Critical, "DATA KOSONG")
                    txLatTek(x).Focus()
                    Exit Sub
                End If
            End If
            If x < 3 Then
                ' A date equal to today at midnight counts as not filled in; that is the value a
                ' null date is bound to, so a row whose dates came back null fails here.
                If dtLatTek(x).Value = DateValue(Now) Then
                    MsgBox("Tanggal STTB tdk boleh kosong/salah !", MsgBoxStyle.Critical, "DATA KOSONG")
                    dtLatTek(x).Focus()
                    Exit Sub
                End If
            End If
        Next

        ' This check has to pass before Int is applied below, because Int on text that is not
        ' numeric throws.
        If Not IsNumeric(txLatTek(5).Text) Then
            MsgBox("Jumlah jam harus angka !", MsgBoxStyle.Critical, "DATA SALAH")
            txLatTek(5).Focus()
            Exit Sub
        End If

        ' PlusLatTek is set only by the add button and is cleared after a successful save or a
        ' cancel.
        If PlusLatTek = True Then
            ' The expected index of the new row is the current row count, e.g. 4 existing rows
            ' gives position 4; the reload sorts by lat_tglsttp, so the row selected afterwards is
            ' whichever one sorts to that index.
            If DGVlatTek.RowCount <> 0 Then
                PosLatTek = DGVlatTek.RowCount
            Else
                PosLatTek = 0
            End If

            ' Hours are sent unquoted as a whole number. "7.9" is stored as 7, and text that is
            ' not a number is rejected above before any SQL runs.
            xSQL = "INSERT INTO rwdiklattek(lat_nip,lat_jns,lat_namlat,lat_lok,lat_instansi,lat_sttp,lat_jam,lat_tglsttp,lat_mulai,lat_selesai,lat_creaby,lat_creadt) " & _
                "VALUES('" & SaveSQL(tKey.Text) & "'," & _
                "'" & SaveSQL(cbLatTek.Text) & "'," & _
                "'" & SaveSQL(txLatTek(1).Text) & "'," & _
                "'" & SaveSQL(txLatTek(2).Text) & "'," & _
                "'" & SaveSQL(txLatTek(3).Text) & "'," & _
                "'" & SaveSQL(txLatTek(4).Text) & "'," & _
                "" & Int(txLatTek(5).Text) & ",'" & Format(dtLatTek0.Value, "yyyy-MM-dd") & "'," & _
                "'" & Format(dtLatTek1.Value, "yyyy-MM-dd") & "','" & Format(dtLatTek2.Value, "yyyy-MM-dd") & "','" & SaveSQL(Pengguna(1)) & "','" & Format(Now, "yyyy-MM-dd") & "')"
        Else
            ' Captured before the reload, because LoadLatTek creates a new BindingSource that
            ' starts at position 0.
            PosLatTek = bsLatTek.Position

            ' Only the id in txLatTek(0) selects the row and lat_nip is left unchanged; DateValue
            ' strips any time part from the pickers before formatting.
            xSQL = "UPDATE rwdiklattek SET " &
                "lat_jns = '" & SaveSQL(cbLatTek.Text) & "', " &
                "lat_namlat = '" & SaveSQL(txLatTek(1).Text) & "', " &
                "lat_lok = '" & SaveSQL(txLatTek(2).Text) & "', " &
                "lat_instansi = '" & SaveSQL(txLatTek(3).Text) & "', " &
                "lat_sttp = '" & SaveSQL(txLatTek(4).Text) & "', " &
                "lat_jam = " & Int(txLatTek(5).Text) & ", " &
                "lat_tglsttp = '" & Format(DateValue(dtLatTek(0).Value), "yyyy-MM-dd") & "', " &
                "lat_mulai = '" & Format(DateValue(dtLatTek(1).Value), "yyyy-MM-dd") & "', " &
                "lat_selesai = '" & Format(DateValue(dtLatTek(2).Value), "yyyy-MM-dd") & "', " &
                "lat_updtby = '" & SaveSQL(Pengguna(1)) & "', " &
                "lat_updtdt= '" & Format(DateValue(Now), "yyyy-MM-dd") & "' " &
                "WHERE lat_id = '" & SaveSQL(txLatTek(0).Text) & "'"
        End If

        Eksekusi(xSQL)

        ' The form returns to browse state before the success message and the reload.
        SetIsiLatek(True, False)
        setBtnRw(btLatTek, True)
        DGVlatTek.Enabled = True

        ' Cleared so that a later save without pressing add again builds an UPDATE.
        PlusLatTek = False

        MsgBox("Data berhasil tersimpan!", MsgBoxStyle.Information, "SUKSES!!!")

        ' Reloads from the database so the grid shows the stored values, including the id of a
        ' newly inserted row.
        LoadLatTek(tKey.Text)

        ' Any error from setting the position is ignored, leaving whichever row the reload
        ' selected.
        Try
            bsLatTek.Position = PosLatTek
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Cancel: clearing the flag and reloading discards anything typed, because the controls are
    ''' rebound to freshly read rows.
    ''' </summary>
    Private Sub btLatTek3_Click(sender As Object, e As EventArgs) Handles btLatTek3.Click
        PlusLatTek = False

        Call LoadLatTek(tKey.Text)

        SetIsiLatek(True, False)
        setBtnRw(btLatTek, True)
        DGVlatTek.Enabled = True

        tLatTek1.Focus()
    End Sub

    ''' <summary>
    ''' Deleting checks only permission "010902", not the record-ready test used by add and edit,
    ''' and asks for confirmation showing the training name.
    ''' </summary>
    Private Sub btLatTek4_Click(sender As Object, e As EventArgs) Handles btLatTek4.Click
        If CekOtoritas(Pengguna(1), "010902") = True Then
            If MsgBox("Apakah anda akan menghapus Diklat " & tLatTek1.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                ' The id goes through Val and is sent as a number; text with no leading digits
                ' gives 0.
                Eksekusi("DELETE FROM rwdiklattek WHERE lat_id = " & Val(tLatTek0.Text))
                LoadLatTek(tKey.Text)
            End If
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Groups the leadership controls into arrays so loops can reach them by index: text fields 0
    ''' to 5, buttons 0 to 4 and date pickers 0 to 2.
    ''' </summary>
    Private Sub SetArrayLatPim()
        txLatPim = {tLatPim0, tLatPim1, tLatPim2, tLatPim3, tLatPim4, tLatPim5}
        btLatPim = {btLatPim0, btLatPim1, btLatPim2, btLatPim3, btLatPim4}
        dtLatPim = {dtLatPim0, dtLatPim1, dtLatPim2}
    End Sub

    ''' <summary>
    ''' Blanks the six text fields and the type box; the date pickers keep their values.
    ''' </summary>
    Private Sub KosongLatPim()
        For x = 0 To 5
            txLatPim(x).Text = ""
        Next
        cbLatPim.Text = ""
    End Sub

    ''' <summary>
    ''' Same flow as LoadLatTek, but against rwdiklat, keyed by lat_pnsnip and ordered by
    ''' lat_tmtlat.
    ''' </summary>
    Private Sub LoadLatPim(ByVal xNIP As String)
        Me.Cursor = Cursors.WaitCursor

        tbLatPim = New DataTable

        ' Column b comes from the database function latpim_jns applied to lat_kodlat, not from a
        ' stored column.
        Dim sSQL As String = "SELECT " & _
        "x.lat_id as a," & _
        "latpim_jns(x.lat_kodlat) as b," & _
        "x.lat_lokasi as c," & _
        "x.lat_instansi as d," & _
        "x.lat_angkat as e," & _
        "x.lat_sttpp as f," & _
        "x.lat_jmljam as g," & _
        "x.lat_tmtlat as h," & _
        "x.lat_mulai as i," & _
        "x.lat_selesai as j " & _
        "FROM rwdiklat x " & _
        "WHERE x.lat_pnsnip = '" & SaveSQL(xNIP) & "' " & _
        "order by x.lat_tmtlat"

        SetTabelPG(tbLatPim, sSQL)

        If tbLatPim.Rows.Count = 0 Then
            DGVLatPim.DataSource = Nothing

            KosongLatPim()

            lblLatPim.Text = "Jumlah : 0 baris"

            Me.Cursor = Cursors.Default
        Else
            SetBindingLatPim(True)

            Me.Cursor = Cursors.Default

            lblLatPim.Text = "Jumlah : " & DGVLatPim.RowCount & " baris"
        End If

        ' KunciTxt receives the whole text array with True, and the grid is enabled again for
        ' browsing.
        KunciTxt(txLatPim, True)
        setBtnRw(btLatPim, True)
        DGVLatPim.Enabled = True
    End Sub

    ''' <summary>
    ''' Same pattern as SetBindingLatTek; the date bindings are cleared inside the text loop for x
    ''' from 0 to 2.
    ''' </summary>
    Private Sub SetBindingLatPim(ByVal stat As Boolean)
        For x = 0 To 5
            txLatPim(x).DataBindings.Clear()
            If x < 3 Then dtLatPim(x).DataBindings.Clear()
        Next

        cbLatPim.DataBindings.Clear()

        bsLatPim = New BindingSource

        bsLatPim.DataSource = Nothing
        DGVLatPim.DataSource = Nothing
        DGVLatPim.Rows.Clear()

        If stat = True Then
            bsLatPim.DataSource = tbLatPim

            DGVLatPim.DataSource = bsLatPim

            SetDGVLatPim()

            txLatPim(0).DataBindings.Add(New Binding("Text", bsLatPim, "a", True))
            cbLatPim.DataBindings.Add(New Binding("Text", bsLatPim, "b", True))
            txLatPim(1).DataBindings.Add(New Binding("Text", bsLatPim, "c", True))
            txLatPim(2).DataBindings.Add(New Binding("Text", bsLatPim, "d", True))
            txLatPim(3).DataBindings.Add(New Binding("Text", bsLatPim, "e", True))
            txLatPim(4).DataBindings.Add(New Binding("Text", bsLatPim, "f", True))
            txLatPim(5).DataBindings.Add(New Binding("Text", bsLatPim, "g", True))
            dtLatPim0.DataBindings.Add(New Binding("Value", bsLatPim, "h", True, DataSourceUpdateMode.OnValidation, Today))
            dtLatPim1.DataBindings.Add(New Binding("Value", bsLatPim, "i", True, DataSourceUpdateMode.OnValidation, Today))
            dtLatPim2.DataBindings.Add(New Binding("Value", bsLatPim, "j", True, DataSourceUpdateMode.OnValidation, Today))
        End If
    End Sub

    ''' <summary>
    ''' Index 0 is the hidden id; columns 1 to 9 follow aliases b to j.
    ''' </summary>
    Private Sub SetDGVLatPim()
        With DGVLatPim
            If .RowCount <> 0 Then
                .Columns(0).Visible = False               'ID
                .Columns(1).Width = 100
                .Columns(2).Width = 100
                .Columns(3).Width = 130
                .Columns(4).Width = 80
                .Columns(5).Width = 100
                .Columns(6).Width = 70
                .Columns(7).Width = 70
                .Columns(8).Width = 70
                .Columns(9).Width = 70

                .Columns(1).HeaderText = "JENIS DIKLAT"
                .Columns(2).HeaderText = "TEMPAT"
                .Columns(3).HeaderText = "PENYELENGGARA"
                .Columns(4).HeaderText = "ANGKATAN"
                .Columns(5).HeaderText = "NO STTPL"
                .Columns(6).HeaderText = "JAM"
                .Columns(7).HeaderText = "TGL STTPL"
                .Columns(8).HeaderText = "MULAI"
                .Columns(9).HeaderText = "SELESAI"

                GridColor(DGVLatPim, Color.FromArgb(&H38, &H44, &H4F), Color.FromArgb(&HF1, &HF2, &HF7), Color.FromArgb(&H38, &H44, &H4F))
            End If
        End With
    End Sub

    ''' <summary>
    ''' kunci True makes the text fields read-only and disables the pickers and the type box; baru
    ''' True also blanks the fields.
    ''' </summary>
    Private Sub SetIsiPim(ByVal kunci As Boolean, Optional ByVal baru As Boolean = False)
        For x = 0 To 5
            txLatPim(x).ReadOnly = kunci
            ' Every call detaches all bindings, so in edit mode the controls keep the current
            ' row's values, but typing no longer writes into tbLatPim.
            txLatPim(x).DataBindings.Clear()
            If x < 3 Then
                dtLatPim(x).Enabled = Not kunci
                dtLatPim(x).DataBindings.Clear()
            End If

            cbLatPim.DataBindings.Clear()

            If baru = True Then
                txLatPim(x).Text = ""
                ' Setting dtLatPim0 raises dtLatPim0_ValueChanged, which copies the value into the
                ' other two pickers, so all three end at today at midnight.
                If x < 3 Then dtLatPim(x).Value = DateValue(Now)
            End If
        Next
        If baru = True Then cbLatPim.Text = ""
        cbLatPim.Enabled = Not kunci
    End Sub

    ''' <summary>
    ''' Enter acts as Tab in the five editable leadership fields.
    ''' </summary>
    Private Sub tLatPim1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tLatPim1.KeyPress, tLatPim2.KeyPress, tLatPim3.KeyPress, tLatPim4.KeyPress, tLatPim5.KeyPress
        If Asc(e.KeyChar) = 13 Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' Same chaining as the technical pickers: the first date overwrites start and end.
    ''' </summary>
    Private Sub dtLatPim0_ValueChanged(sender As Object, e As EventArgs) Handles dtLatPim0.ValueChanged
        dtLatPim1.Value = dtLatPim0.Value
        dtLatPim2.Value = dtLatPim0.Value
    End Sub

    ''' <summary>
    ''' Uses the same record-ready and "010901" checks as the technical add button, then blanks and
    ''' unlocks the fields and sets PlusLatPIM.
    ''' </summary>
    Private Sub btLatPim0_Click(sender As Object, e As EventArgs) Handles btLatPim0.Click
        If btPer0.Enabled = True And Len(tx00.Text) = 18 Then
            If CekOtoritas(Pengguna(1), "010901") = True Then

                SetIsiPim(False, True)
                setBtnRw(btLatPim, False)
                DGVLatPim.Enabled = False
                tLatPim1.Focus()

                PlusLatPIM = True
            Else
                MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
            End If
        Else
            MsgBox("Data tidak ada / ON PROSES!", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Unlocks the fields with the current row's values kept and leaves PlusLatPIM as it is.
    ''' </summary>
    Private Sub btLatPim1_Click(sender As Object, e As EventArgs) Handles btLatPim1.Click
        If btPer0.Enabled = True And Len(tx00.Text) = 18 Then
            If CekOtoritas(Pengguna(1), "010902") = True Then

                SetIsiPim(False, False)
                setBtnRw(btLatPim, False)
                DGVLatPim.Enabled = False
                tLatPim1.Focus()
            Else
                MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
            End If
        Else
            MsgBox("Data tidak ada / ON PROSES!", MsgBoxStyle.Information)
        End If
    End Sub

End Class
