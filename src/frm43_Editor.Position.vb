' Keeps one employee's position history (rwjabatan) in step with the grid and edit controls, and
' fills the rank pickers. LoadJab queries the history, with every column renamed to a letter alias
' a–t. It binds the result through bsJab so that picking a grid row fills the text, combo and date
' fields. The add and edit buttons unlock the fields and set PlusJab, and btJab2_Click then builds
' an INSERT or an UPDATE, may copy the position into dbpns, and reloads. SetArrayJab must run
' first, because every other routine reaches the controls through the txJab, dtJab, cbJab and
' btJab arrays it builds. In the rank region, trGol is filled once and then used as a lookup so
' that the code box and the rank combo mirror each other.
Partial Public Class frm43_Editor
    Inherits System.Windows.Forms.Form

#Region "JABATAN"
    ''' <summary>
    ''' Doubles backslashes and single quotes so the value can sit inside a single-quoted SQL
    ''' literal: O'Neil becomes O''Neil and a\b becomes a\\b. Nothing and DBNull both become an
    ''' empty string.
    ''' </summary>
    Private Function SqlTeks(ByVal nilai As Object) As String
        If nilai Is Nothing OrElse IsDBNull(nilai) Then Return ""
        Return CStr(nilai).Replace("\", "\\").Replace("'", "''")
    End Function
    ''' <summary>
    ''' Sets all five date pickers to today's date (DateValue drops the time part) and clears only
    ''' the first three combos, because cbJab has three elements.
    ''' </summary>
    Private Sub KosongJab()
        For i = 0 To 4
            dtJab(i).Value = DateValue(Now)
            If i < 3 Then : cbJab(i).Text = "" : End If
        Next
    End Sub
    ''' <summary>
    ''' The order inside each array fixes the index every other routine uses, so txJab(3) is tJab3
    ''' and dtJab(4) is dtJab4. The institution combo binds its value to the code (a) and shows the
    ''' name (b), and it is left unbound when the query returns no rows.
    ''' </summary>
    Private Sub SetArrayJab()
        txJab = {tJab0, tJab1, tJab2, tJab3, tJab4, tJab5, tJab6, tJab7, tJab8, tJab9, tJab10}
        btJab = {btJab0, btJab1, btJab2, btJab3, btJab4}
        dtJab = {dtJab0, dtJab1, dtJab2, dtJab3, dtJab4}
        cbJab = {cbJab0, cbJab1, cbJab2}
        Dim dtOPD As New DataTable
        SetTabelPG(dtOPD, "SELECT ins_inskod as a, ins_namins as b FROM instansi ORDER BY ins_inskod")
        If dtOPD.Rows.Count() <> 0 Then
            cbJab1.DataSource = dtOPD
            cbJab1.ValueMember = "a"
            cbJab1.DisplayMember = "b"
        End If
        ' Only the local reference is dropped; the table stays alive as cbJab1's DataSource.
        dtOPD = Nothing
    End Sub
    ''' <summary>
    ''' Maps the type code to its combo label; any other code clears the combo.
    ''' cbJab0_SelectedIndexChanged maps back the other way, and because the mapping is one-to-one
    ''' the echo writes back the value already there.
    ''' </summary>
    Private Sub tJnsJab_TextChanged(sender As Object, e As EventArgs) Handles tJnsJab.TextChanged
        If tJnsJab.Text = "1" Then
            cbJab0.Text = "Jabatan Struktural"
        ElseIf tJnsJab.Text = "2" Then
            cbJab0.Text = "Jabatan Fungsional Khusus"
        ElseIf tJnsJab.Text = "3" Then
            cbJab0.Text = "Jabatan Fungsional Umum"
        Else
            cbJab0.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' The reverse of tJnsJab_TextChanged: a label outside the three known ones leaves the type
    ''' code empty, and btJab2 then treats that row as the third type.
    ''' </summary>
    Private Sub cbJab0_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbJab0.SelectedIndexChanged
        If cbJab0.Text = "Jabatan Struktural" Then
            tJnsJab.Text = "1"
        ElseIf cbJab0.Text = "Jabatan Fungsional Khusus" Then
            tJnsJab.Text = "2"
        ElseIf cbJab0.Text = "Jabatan Fungsional Umum" Then
            tJnsJab.Text = "3"
        Else
            tJnsJab.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' When the start date changes and history rows are loaded, it is copied into the four other
    ''' date pickers. tbJab must already exist, which LoadJab ensures.
    ''' </summary>
    Private Sub dtJab0_ValueChanged(sender As Object, e As EventArgs) Handles dtJab0.ValueChanged
        If tbJab.Rows.Count <> 0 Then
            For i = 1 To 4
                dtJab(i).Value = dtJab(0).Value
            Next
        End If
    End Sub
    ''' <summary>
    ''' The aliases a..t are what SetBindingJab binds to and what SetDGVJab reaches by column index
    ''' 0..19. Column f joins the three title columns, and the DESC order on the SK date puts the
    ''' latest SK in grid row 0.
    ''' </summary>
    Private Sub LoadJab(xNIP As String)
        Me.Cursor = Cursors.WaitCursor
        ' A new table on every load, so rows from the previously shown employee never remain.
        tbJab = New DataTable
        Dim Query As String
        Query = "SELECT a.jab_id as a,a.jab_jnsjab as b,a.jab_nminst as c,a.jab_kdunor as d,a.jab_nmunor as e," &
            "CONCAT(a.jab_jabstr,a.jab_jabfun,a.jab_jabfum) AS f,a.jab_nmjab as g,b.ech_echnam as h,a.jab_tunjab as i," &
            "a.jab_kredit as j,a.jab_pejabat as k,a.jab_noskep as l,a.jab_spmt as m,a.jab_nospp as n," &
            "a.jab_tmtjab as o,a.jab_tgskep as p,a.jab_tmtspmt as q,a.jab_tglspmt as r,a.jab_tmtpel as s,a.jab_nomjab as t" &
            " FROM rwjabatan a LEFT JOIN eselon b ON a.jab_kodesl = b.ech_echcod WHERE a.jab_pnsnip = '" & SqlTeks(xNIP) & "' ORDER BY jab_tgskep DESC"
        SetTabelPG(tbJab, Query)
        ' With rows, the fields are rebound; without rows, the bindings are removed and the fields
        ' and dates are emptied by hand, because no binding will overwrite them.
        If tbJab.Rows.Count() <> 0 Then
            SetBindingJab(True)
            Me.Cursor = Cursors.Default
            ' Counted from the grid after binding, so the label matches what is displayed.
            lblJab.Text = "Jumlah : " & DGVjab.RowCount & " baris"
        Else
            SetBindingJab(False)
            DGVjab.DataSource = Nothing
            Me.Cursor = Cursors.Default
            lblJab.Text = "Jumlah : 0 baris"
            KosongTxt(txJab)
            KosongJab()
        End If
        ' Whichever branch ran, the form ends in read-only browse mode with the row buttons
        ' enabled.
        KunciTxt(txJab, True)
        setBtnRw(btJab, True)
        DGVjab.Enabled = True
        KunciJab(False)
    End Sub
    ''' <summary>
    ''' Every binding is cleared before any is added, because adding a second binding to the same
    ''' property throws. Each call therefore starts from a clean state, even when called repeatedly.
    ''' </summary>
    Private Sub SetBindingJab(ByVal stat As Boolean)
        For i = 0 To 10
            txJab(i).DataBindings.Clear()
            If i < 5 Then : dtJab(i).DataBindings.Clear() : End If
            If i < 3 Then : cbJab(i).DataBindings.Clear() : End If
        Next
        tJnsJab.DataBindings.Clear()
        bsJab = New BindingSource
        bsJab.DataSource = Nothing
        DGVjab.DataSource = Nothing
        ' Clears rows left in the grid once it is no longer bound to a data source.
        DGVjab.Rows.Clear()
        If stat = True Then
            bsJab.DataSource = tbJab
            DGVjab.DataSource = bsJab
            SetDGVJab()
            ' Field mapping: txJab(0)=id, txJab(1)/(2)=unit code/name, txJab(3)=title,
            ' txJab(4)=position name, txJab(5)=eselon name, txJab(6)=allowance, txJab(7)=credit,
            ' txJab(8)=SK number, txJab(9)/(10)=SPMT fields; cbJab(1)=institution name,
            ' cbJab(2)=signing official. Column t is shown in no field.
            txJab(0).DataBindings.Add(New Binding("Text", bsJab, "a", True))
            tJnsJab.DataBindings.Add(New Binding("Text", bsJab, "b", True))
            cbJab(1).DataBindings.Add(New Binding("Text", bsJab, "c", True))
            txJab(1).DataBindings.Add(New Binding("Text", bsJab, "d", True))
            txJab(2).DataBindings.Add(New Binding("Text", bsJab, "e", True))
            txJab(3).DataBindings.Add(New Binding("Text", bsJab, "f", True))
            txJab(4).DataBindings.Add(New Binding("Text", bsJab, "g", True))
            txJab(5).DataBindings.Add(New Binding("Text", bsJab, "h", True))
            txJab(6).DataBindings.Add(New Binding("Text", bsJab, "i", True))
            txJab(7).DataBindings.Add(New Binding("Text", bsJab, "j", True))
            cbJab(2).DataBindings.Add(New Binding("Text", bsJab, "k", True))
            txJab(8).DataBindings.Add(New Binding("Text", bsJab, "l", True))
            txJab(9).DataBindings.Add(New Binding("Text", bsJab, "m", True))
            txJab(10).DataBindings.Add(New Binding("Text", bsJab, "n", True))
            ' The date bindings use Today as the null value, so a DBNull date shows as today's
            ' date. OnValidation writes an edit back to the row when the picker is validated.
            dtJab(0).DataBindings.Add(New Binding("Value", bsJab, "o", True, DataSourceUpdateMode.OnValidation, Today))
            dtJab(1).DataBindings.Add(New Binding("Value", bsJab, "p", True, DataSourceUpdateMode.OnValidation, Today))
            dtJab(2).DataBindings.Add(New Binding("Value", bsJab, "q", True, DataSourceUpdateMode.OnValidation, Today))
            dtJab(3).DataBindings.Add(New Binding("Value", bsJab, "r", True, DataSourceUpdateMode.OnValidation, Today))
            dtJab(4).DataBindings.Add(New Binding("Value", bsJab, "s", True, DataSourceUpdateMode.OnValidation, Today))
        End If
    End Sub
    ''' <summary>
    ''' Column index n is alias letter n (0=a … 19=t). Only e, g, h, j, l, o and p stay visible:
    ''' unit, position, eselon, credit, SK number, start date and SK date.
    ''' </summary>
    Private Sub SetDGVJab()
        With DGVjab
            If .RowCount <> 0 Then
                .Columns(0).Visible = False : .Columns(1).Visible = False : .Columns(2).Visible = False : .Columns(3).Visible = False
                .Columns(4).Width = 150 : .Columns(5).Visible = False : .Columns(6).Width = 250 : .Columns(7).Width = 60
                .Columns(8).Visible = False : .Columns(9).Width = 60 : .Columns(10).Visible = False : .Columns(11).Width = 120
                .Columns(12).Visible = False : .Columns(13).Visible = False : .Columns(14).Width = 70 : .Columns(15).Width = 70
                .Columns(16).Visible = False : .Columns(17).Visible = False : .Columns(18).Visible = False : .Columns(19).Visible = False
                .Columns(4).HeaderText = "UNIT ORGANISASI" : .Columns(6).HeaderText = "JABATAN" : .Columns(7).HeaderText = "ESELON"
                .Columns(9).HeaderText = "AK" : .Columns(11).HeaderText = "NO SK" : .Columns(14).HeaderText = "TMT"
                .Columns(15).HeaderText = "TGL"
                GridColor(DGVjab, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
            End If
        End With
    End Sub
    ''' <summary>
    ''' Leaves the values in the shared Jendela and Cari variables for frmBantu before showing it.
    ''' </summary>
    Private Sub btnSJab0_Click(sender As Object, e As EventArgs) Handles btnSJab0.Click
        Jendela = "rwjab" : Cari = "07" : frmBantu.Show()
    End Sub
    Private Sub btnSjab1_Click(sender As Object, e As EventArgs) Handles btnSjab1.Click
        ' Also passes the current type code and unit code through CariJab(0) and CariJab(1).
        Jendela = "rwjab" : Cari = "10"
        CariJab(0) = tJnsJab.Text : CariJab(1) = txJab(1).Text
        frmBantu.Show()
    End Sub
    ''' <summary>
    ''' Adding needs btPer0 enabled, a 18-character value in tx00 and authority code 010501. It
    ''' empties and unlocks the fields, locks the grid so the bound row cannot change while typing,
    ''' and sets PlusJab so that save inserts. The institution combo is preselected by display text.
    ''' </summary>
    Private Sub btJab0_Click(sender As Object, e As EventArgs) Handles btJab0.Click
        If btPer0.Enabled = True And Len(tx00.Text) = 18 Then
            If CekOtoritas(Pengguna(1), "010501") = True Then
                KosongTxt(txJab)
                KunciTxt(txJab, False)
                cbJab0.Enabled = True
                setBtnRw(btJab, False)
                KosongJab()
                KunciJab(True)
                DGVjab.Enabled = False
                tJab1.Focus()
                PlusJab = True
                cbJab1.Text = "Dinas Contoh"
            Else
                MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
            End If
        Else
            MsgBox("Data tidak ada / ON PROSES!", MsgBoxStyle.Information)
        End If
    End Sub
    ''' <summary>
    ''' Editing keeps the bound values in place and clears PlusJab, so save updates the row whose id
    ''' is in txJab(0); it needs authority code 010502.
    ''' </summary>
    Private Sub btJab1_Click(sender As Object, e As EventArgs) Handles btJab1.Click
        If btPer0.Enabled = True And Len(tx00.Text) = 18 Then
            If CekOtoritas(Pengguna(1), "010502") = True Then
                KunciTxt(txJab, False)
                setBtnRw(btJab, False)
                cbJab0.Enabled = True
                DGVjab.Enabled = False
                KunciJab(True)
                tJab1.Focus()
                PlusJab = False
            Else
                MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
            End If
        Else
            MsgBox("Data tidak ada / ON PROSES!", MsgBoxStyle.Information)
        End If
    End Sub
    ''' <summary>
    ''' For an insert, sVar(0) adds extra column names and sVar(1) adds their values. sVar(1) starts
    ''' with "','" so that it closes the SK-date literal; for type 2 the tail becomes
    ''' '2021-05-01','Title') once the final "')" is appended. Type 1 also writes the five SPMT
    ''' fields. Every code other than 1 and 2, the empty one included, writes jab_jabfum.
    ''' </summary>
    Private Sub btJab2_Click(sender As Object, e As EventArgs) Handles btJab2.Click
        Dim Query As String = ""
        Dim sVar(1) As String : sVar(0) = "" : sVar(1) = ""
        If PlusJab = True Then
            If tJnsJab.Text = "1" Then
                sVar(0) = ",jab_spmt,jab_nospp,jab_jabstr,jab_tmtspmt,jab_tglspmt,jab_tmtpel"
                sVar(1) = "','" & SqlTeks(txJab(9).Text) & "','" & SqlTeks(txJab(10).Text) & "','" & SqlTeks(txJab(3).Text) & "','" & Format(dtJab(2).Value, "yyyy-MM-dd") & "','" & Format(dtJab(3).Value, "yyyy-MM-dd") & "','" & Format(dtJab(4).Value, "yyyy-MM-dd")
            ElseIf tJnsJab.Text = "2" Then
                sVar(0) = ",jab_jabfun"
                sVar(1) = "','" & SqlTeks(txJab(3).Text)
            Else
                sVar(0) = ",jab_jabfum"
                sVar(1) = "','" & SqlTeks(txJab(3).Text)
            End If
            ' The new jab_nomjab is the row count plus one: with 3 rows, the row gets 4 and PosJab
            ' becomes 3.
            If DGVjab.RowCount <> 0 Then : PosJab = DGVjab.RowCount : Else : PosJab = 0 : End If
            Query = "INSERT INTO rwjabatan (jab_pnsnip,jab_nomjab,jab_jnsjab,jab_instan,jab_nminst,jab_kdunor,jab_nmunor,jab_nmjab,jab_kodesl,jab_tunjab,jab_kredit,jab_pejabat,jab_noskep,jab_creaby,jab_creanip,jab_creadt,jab_tmtjab,jab_tgskep" & sVar(0) & ") VALUES ('" & SqlTeks(tx00.Text) & "'," & PosJab + 1 & ",'" & SqlTeks(tJnsJab.Text) & "','" & SqlTeks(cbJab(1).SelectedValue) & "','" & SqlTeks(cbJab(1).Text) & "','" & SqlTeks(txJab(1).Text) & "','" & SqlTeks(txJab(2).Text) & "','" & SqlTeks(txJab(4).Text) & "','" & kdEselon(txJab(5).Text) & "'," & Desimal(txJab(6).Text) & ",'" & SqlTeks(txJab(7).Text) & "','" & SqlTeks(cbJab(2).Text) & "','" & SqlTeks(txJab(8).Text) & "','" & SqlTeks(Pengguna(1)) & "','" & SqlTeks(Pengguna(0)) & "','" & Format(Now(), "yyyy-MM-dd") & "','" & Format(dtJab(0).Value, "yyyy-MM-dd") & "','" & Format(dtJab(1).Value, "yyyy-MM-dd") & sVar(1) & "')"
        Else
            ' For an update, sVar(0) ends with an open quote that the "' WHERE" after it closes.
            ' For type 2 this gives jab_jabfun = 'Title' WHERE jab_id = '…'.
            If tJnsJab.Text = "1" Then
                sVar(0) = "jab_jabstr = '" & SqlTeks(txJab(3).Text) & "',jab_spmt = '" & SqlTeks(txJab(9).Text) & "',jab_nospp = '" & SqlTeks(txJab(10).Text) & "',jab_tmtspmt = '" & Format(dtJab(2).Value, "yyyy-MM-dd") & "',jab_tglspmt = '" & Format(dtJab(3).Value, "yyyy-MM-dd") & "',jab_tmtpel = '" & Format(dtJab(4).Value, "yyyy-MM-dd")
            ElseIf tJnsJab.Text = "2" Then
                sVar(0) = "jab_jabfun = '" & SqlTeks(txJab(3).Text)
            Else
                sVar(0) = "jab_jabfum = '" & SqlTeks(txJab(3).Text)
            End If
            ' Remembers the edited row's binding position so it can be reselected after the
            ' reload.
            PosJab = bsJab.Position
            Query = "UPDATE rwjabatan SET jab_jnsjab = '" & SqlTeks(tJnsJab.Text) & "',jab_instan = '" & SqlTeks(cbJab(1).SelectedValue) & "'," &
                "jab_nminst = '" & SqlTeks(cbJab(1).Text) & "'," &
                "jab_kdunor = '" & SqlTeks(txJab(1).Text) & "'," &
                "jab_nmunor = '" & SqlTeks(txJab(2).Text) & "'," &
                "jab_nmjab = '" & SqlTeks(txJab(4).Text) & "'," &
                "jab_kodesl = '" & kdEselon(txJab(5).Text) & "'," &
                "jab_tunjab = " & Desimal(txJab(6).Text) & "," &
                "jab_kredit = '" & SqlTeks(txJab(7).Text) & "'," &
                "jab_pejabat = '" & SqlTeks(cbJab(2).Text) & "'," &
                "jab_noskep = '" & SqlTeks(txJab(8).Text) & "'," &
                "jab_updtby = '" & SqlTeks(Pengguna(1)) & "'," &
                "jab_updtnip = '" & SqlTeks(Pengguna(0)) & "'," &
                "jab_updtdt = '" & Format(Now(), "yyyy-MM-dd") & "'," &
                "jab_tmtjab = '" & Format(dtJab(0).Value, "yyyy-MM-dd") & "'," &
                "jab_tgskep = '" & Format(dtJab(1).Value, "yyyy-MM-dd") & "'," &
                sVar(0) & "' WHERE jab_id = '" & SqlTeks(txJab(0).Text) & "'"
        End If
        Eksekusi(Query)
        ' The grid still shows the rows from before the save, and column 14 of row 0 is the start
        ' date of the row with the latest SK. dbpns is updated only when the entered start date is
        ' on or after it: for example 2021-03-01 against 2020-01-01 updates it, while 2019-06-01
        ' does not. With no rows, dbpns is always updated.
        If DGVjab.RowCount <> 0 Then
            If dtJab(0).Value >= CDate(DGVjab(14, 0).Value) Then
                UpdateDBPNSjab(tJnsJab.Text)
            End If
        Else
            UpdateDBPNSjab(tJnsJab.Text)
        End If
        KunciTxt(txJab, True)
        setBtnRw(btJab, True)
        KunciJab(True)
        DGVjab.Enabled = True
        PlusJab = False
        MsgBox("Data berhasil tersimpan!", MsgBoxStyle.Information, "SUKSES!!!")
        ' The reload rebuilds bsJab, so the position is set afterwards, and any exception from
        ' restoring it is ignored.
        LoadJab(tKey.Text)
        LoadPer(tKey.Text)
        Try
            bsJab.Position = PosJab
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Writes the current position into the employee's dbpns row, chosen by tx00. The title goes
    ''' into the column matching the type and the other title columns are blanked. Type 1 sets the
    ''' structural start date and nulls the functional one, type 2 does the reverse, and the default
    ''' nulls both. Only type 1 clears pns_tgsgrds.
    ''' </summary>
    Private Sub UpdateDBPNSjab(ByVal JnsJab As String)
        Dim Query As String = ""
        If JnsJab = "1" Then
            Query = "UPDATE dbpns SET pns_jnsjab = '" & SqlTeks(JnsJab) & "', pns_unitor = '" & SqlTeks(txJab(1).Text) & "', pns_namunor = '" & SqlTeks(txJab(2).Text) & "', pns_jabstr = '" & SqlTeks(txJab(3).Text) & "', " &
                "pns_kodesl = '" & kdEselon(txJab(5).Text) & "', pns_tmtstr = '" & Format(dtJab(0).Value, "yyyy-MM-dd") & "', pns_jabfun = '', pns_tmtfun = NULL, pns_jabfum = '', pns_namjab = '" & SqlTeks(txJab(4).Text) & "', " &
                "pns_tgsgrds = '', pns_updtby = '" & SqlTeks(Pengguna(1)) & "', pns_updtdt = '" & Format(Now(), "yyyy-MM-dd") & "' WHERE pns_pnsnip = '" & SqlTeks(tx00.Text) & "'"
        ElseIf JnsJab = "2" Then
            Query = "UPDATE dbpns SET pns_jnsjab = '" & SqlTeks(JnsJab) & "', pns_unitor = '" & SqlTeks(txJab(1).Text) & "', pns_namunor = '" & SqlTeks(txJab(2).Text) & "', pns_jabfun = '" & SqlTeks(txJab(3).Text) & "', " &
                "pns_kodesl = '" & kdEselon(txJab(5).Text) & "', pns_tmtfun = '" & Format(dtJab(0).Value, "yyyy-MM-dd") & "', pns_jabstr = '', pns_tmtstr = NULL, pns_jabfum = '', pns_namjab = '" & SqlTeks(txJab(4).Text) & "', " &
                "pns_updtby = '" & SqlTeks(Pengguna(1)) & "', pns_updtdt = '" & Format(Now(), "yyyy-MM-dd") & "' WHERE pns_pnsnip = '" & SqlTeks(tx00.Text) & "'"
        Else
            Query = "UPDATE dbpns SET pns_jnsjab = '" & SqlTeks(JnsJab) & "', pns_unitor = '" & SqlTeks(txJab(1).Text) & "', pns_namunor = '" & SqlTeks(txJab(2).Text) & "', pns_jabfum = '" & SqlTeks(txJab(3).Text) & "', " &
                "pns_kodesl = '" & kdEselon(txJab(5).Text) & "', pns_tmtfun = NULL, pns_jabstr = '', pns_tmtstr = NULL, pns_jabfun = '', pns_namjab = '" & SqlTeks(txJab(4).Text) & "', " &
                "pns_updtby = '" & SqlTeks(Pengguna(1)) & "', pns_updtdt = '" & Format(Now(), "yyyy-MM-dd") & "' WHERE pns_pnsnip = '" & SqlTeks(tx00.Text) & "'"
        End If
        Eksekusi(Query)
    End Sub
    ''' <summary>
    ''' Reloading discards unsaved edits, because the bindings and field values are rebuilt from the
    ''' database.
    ''' </summary>
    Private Sub btJab3_Click(sender As Object, e As EventArgs) Handles btJab3.Click
        LoadJab(tKey.Text)
        KunciTxt(txJab, True)
        setBtnRw(btJab, True)
        DGVjab.Enabled = True
        KunciJab(False)
        tJab1.Focus()
    End Sub
    ''' <summary>
    ''' Needs authority code 010503 and a Yes answer, then deletes by the id in tJab0. dbpns is left
    ''' unchanged here.
    ''' </summary>
    Private Sub btJab4_Click(sender As Object, e As EventArgs) Handles btJab4.Click
        Dim Response As Integer
        If CekOtoritas(Pengguna(1), "010503") = True Then
            Response = MsgBox("Apakah anda akan menghapus jabatan " & tJab4.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question)
            If Response = MsgBoxResult.Yes Then
                Eksekusi("DELETE FROM rwjabatan WHERE jab_id = '" & SqlTeks(tJab0.Text) & "'")
                LoadJab(tKey.Text)
            End If
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
        End If
    End Sub
#End Region
#Region "GOLONGAN"
    ''' <summary>
    ''' trGol is kept in a field because both rank handlers look names up in it: a is the code, b
    ''' the rank name and c the nm_pkt value. cbGol1 is filled from refjnskp with the same value and
    ''' display layout.
    ''' </summary>
    Private Sub IsiComboGol()
        trGol = New DataTable
        SetTabelPG(trGol, "select kd_gol as a,nm_gol as b,nm_pkt as c FROM golru order by kd_gol")
        cbGol0.DataSource = trGol
        cbGol0.ValueMember = "a"
        cbGol0.DisplayMember = "b"
        Dim IsiGol As New DataTable
        SetTabelPG(IsiGol, "select jnskp_id as a, jnskp_nam as b FROM refjnskp order by jnskp_id")
        cbGol1.DataSource = IsiGol
        cbGol1.ValueMember = "a"
        cbGol1.DisplayMember = "b"
        IsiGol = Nothing
    End Sub
    ''' <summary>
    ''' Acts only while btGol(0) is disabled and a rank is shown. It copies the selected code into
    ''' txGol(1) and looks up column index 2 (c) of trGol with a filter on a for txGol(2).
    ''' </summary>
    Private Sub cbGol0_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbGol0.SelectedIndexChanged
        If btGol(0).Enabled = False Then
            If cbGol0.Text <> "" Then
                txGol(1).Text = cbGol(0).SelectedValue
                txGol(2).Text = FindValue(trGol, "a = '" & cbGol(0).SelectedValue & "'", 2)
            End If
        End If
    End Sub
    ''' <summary>
    ''' The reverse direction: a typed code sets the combo to the matching name (index 1) and fills
    ''' txGol(2) from column c.
    ''' </summary>
    Private Sub tGol1_TextChanged(sender As Object, e As EventArgs) Handles tGol1.TextChanged
        If tGol1.Text <> "" Then
            cbGol(0).Text = FindValue(trGol, "a = '" & tGol1.Text & "'", 1)
            txGol(2).Text = FindValue(trGol, "a = '" & tGol1.Text & "'", 2)
        End If
    End Sub
#End Region
End Class
