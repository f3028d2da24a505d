' Handles the rank-history section of the editor for one NIP. LoadGol reads that NIP's rwgolru
' rows into tbGol, shows them in DGVgol through bsGol, and binds the txGol, cbGol and dtGol
' controls to the current row. The add and edit buttons unlock the fields and, for add, set
' PlusGol. The save button then builds an INSERT or UPDATE from the control arrays, may copy
' values into dbpns, and reloads everything. SetArrayGol must run before the other routines,
' because all of them index the control arrays it builds. A short block at the end sets up, clears
' and locks the technical-education fields.
Imports MySql.Data.MySqlClient
Partial Public Class frm43_Editor
    Inherits Form
#Region "Riwayat Golongan"
    ''' <summary>
    ''' Convert.ToString turns Nothing into an empty string, and MySqlHelper.EscapeString escapes
    ''' the result so it can sit inside single quotes in the concatenated SQL. Numbers pass through
    ''' Desimal or Val and dates through Format instead of this function.
    ''' </summary>
    Private Function AmanSql(nilai As Object) As String
        Return MySqlHelper.EscapeString(Convert.ToString(nilai))
    End Function
    ''' <summary>
    ''' st True unlocks and False locks. All twelve text boxes are covered, but the a &lt; 3 guard
    ''' limits the combo and date work to indexes 0–2, because cbGol and dtGol hold only three
    ''' controls.
    ''' </summary>
    Private Sub KunciGol(st As Boolean)
        For a = 0 To 11
            txGol(a).ReadOnly = Not st
            If a < 3 Then
                cbGol(a).Enabled = st
                dtGol(a).Enabled = st
            End If
        Next
    End Sub
    ''' <summary>
    ''' Touches only text boxes 4–8 (bound to k, l, p, i and m) and combos 1–2 (bound to o and n).
    ''' The grade code, SK number and the dates keep whatever lock state they already had.
    ''' </summary>
    Private Sub KunciGolAgen(st As Boolean)
        For a = 4 To 8
            txGol(a).ReadOnly = Not st
        Next
        cbGol(1).Enabled = st
        cbGol(2).Enabled = st
    End Sub
    ''' <summary>
    ''' Blanks every text box and combo and sets all three date pickers to the current date and
    ''' time. btGol0 uses it so a new row starts from empty fields.
    ''' </summary>
    Private Sub KosongGol()
        For a = 0 To 11
            txGol(a).Text = ""
            If a < 3 Then
                cbGol(a).Text = ""
                dtGol(a).Value = Now
            End If
        Next
    End Sub
    ''' <summary>
    ''' Array positions follow the designer names, so index i is tGol{i}. SetBindingGol and the SQL
    ''' builders rely on these positions, so reordering an array changes which column each control
    ''' shows and saves. IsiComboGol is called only after cbGol exists.
    ''' </summary>
    Private Sub SetArrayGol()
        txGol = New TextBox() {tGol0, tGol1, tGol2, tGol3, tGol4, tGol5, tGol6, tGol7, tGol8, tGol9, tGol10, tGol11}
        btGol = New Button() {btGol0, btGol1, btGol2, btGol3, btGol4}
        dtGol = New DateTimePicker() {dtGol0, dtGol1, dtGol2}
        cbGol = New ComboBox() {cbGol0, cbGol1, cbGol2}
        IsiComboGol()
    End Sub
    ''' <summary>
    ''' The derived table x left-joins refjnskp, so rows with no matching type still appear, with a
    ''' null type name. The inner join to golru on the grade code drops rows whose code has no golru
    ''' entry. Columns are aliased a..p, and SetBindingGol and SetDGVGol depend on those aliases and
    ''' their order.
    ''' </summary>
    Private Sub LoadGol(xNIP As String)
        Me.Cursor = Cursors.WaitCursor
        tbGol = New DataTable
        Dim query00 As String = "SELECT z.gol_idgol as a,x.gol_jeniskp as b,gol_kodgol as c," & _
                                "nm_gol as d,nm_pkt as e,gol_noskep as f,gol_tmtgol as g,gol_tgskep as h," & _
                            "gol_nombkn as i,gol_tglbkn as j,gol_mkth as k,gol_mkbl as l,gol_pokok as m," & _
                            "gol_pejabat as n,jnskp_nam as o,gol_kredit as p FROM rwgolru z,golru," & _
                            "(SELECT a.gol_idgol,a.gol_jeniskp,b.jnskp_nam FROM rwgolru a LEFT JOIN refjnskp b ON a.gol_jeniskp = b.jnskp_id) x " & _
                            "where z.gol_pnsnip = '" & AmanSql(xNIP) & "' AND z.gol_kodgol = golru.kd_gol AND z.gol_idgol = x.gol_idgol  order by gol_tmtgol asc,gol_kodgol asc"

        SetTabelPG(tbGol, query00)

        ' With no rows, the bindings are removed and the fields blanked, so values from a
        ' previously loaded NIP do not remain on screen.
        If tbGol.Rows.Count = 0 Then
            ' Tidak ada baris, kosongkan DGV
            SetBindingGol(False)
            KosongGol()
            DGVgol.DataSource = Nothing
            Me.Cursor = Cursors.Default
            lblGol.Text = "Jumlah : 0 baris"
        Else
            ' Rows come back sorted by TMT and then grade code, so the last grid row holds the
            ' latest TMT.
            SetBindingGol(True)
            Me.Cursor = Cursors.Default
            lblGol.Text = "Jumlah : " & DGVgol.RowCount & " baris"
        End If
        ' Every load ends in the same browsing state: buttons enabled, grid usable, fields locked.
        setBtnRw(btGol, True)
        DGVgol.Enabled = True
        KunciGol(False)
    End Sub
    ''' <summary>
    ''' Each control's bindings are cleared first, because adding a second binding to the same
    ''' property throws an ArgumentException. A new BindingSource is created on every call, so the
    ''' old one stops driving the controls.
    ''' </summary>
    Private Sub SetBindingGol(stat As Boolean)
        ' Pertama, bersihkan DataBindings
        For a = 0 To 11
            txGol(a).DataBindings.Clear()
            If a < 3 Then
                cbGol(a).DataBindings.Clear()
                dtGol(a).DataBindings.Clear()
            End If
        Next

        bsGol = New BindingSource
        bsGol.DataSource = Nothing

        ' Hapus DataGridView
        DGVgol.DataSource = Nothing
        DGVgol.Rows.Clear()

        ' set Source BindingSource-nya
        If stat = True Then
            ' The dates bind with OnValidation and Today as the null value. A NULL date in the
            ' table therefore shows as today's date, and that date is what a later save writes
            ' back.
            bsGol.DataSource = tbGol
            DGVgol.DataSource = bsGol
            SetDGVGol()
            ' bind textbox-nya dengan query terbaru
            txGol(0).DataBindings.Add(New Binding("Text", bsGol, "a", True))
            cbGol(0).DataBindings.Add(New Binding("Text", bsGol, "d", True))
            txGol(1).DataBindings.Add(New Binding("Text", bsGol, "c", True))
            txGol(2).DataBindings.Add(New Binding("Text", bsGol, "e", True))
            txGol(3).DataBindings.Add(New Binding("Text", bsGol, "f", True))
            dtGol(0).DataBindings.Add(New Binding("Value", bsGol, "g", True, DataSourceUpdateMode.OnValidation, Today))
            dtGol(1).DataBindings.Add(New Binding("Value", bsGol, "h", True, DataSourceUpdateMode.OnValidation, Today))
            txGol(4).DataBindings.Add(New Binding("Text", bsGol, "k", True))
            txGol(5).DataBindings.Add(New Binding("Text", bsGol, "l", True))
            cbGol(1).DataBindings.Add(New Binding("Text", bsGol, "o", True))
            txGol(6).DataBindings.Add(New Binding("Text", bsGol, "p", True))
            txGol(7).DataBindings.Add(New Binding("Text", bsGol, "i", True))
            dtGol(2).DataBindings.Add(New Binding("Value", bsGol, "j", True, DataSourceUpdateMode.OnValidation, Today))
            txGol(8).DataBindings.Add(New Binding("Text", bsGol, "m", True))
            cbGol(2).DataBindings.Add(New Binding("Text", bsGol, "n", True))

        End If

    End Sub
    ''' <summary>
    ''' Column indexes 0–15 match the SELECT aliases a..p. Hidden columns are a, b, c, i, j and n:
    ''' id, type id, grade code, BKN number and date, and official. Changing the column order of the
    ''' query shifts every width and header set here.
    ''' </summary>
    Private Sub SetDGVGol()
        With DGVgol
            If .RowCount = 0 Then Exit Sub
            .Columns(0).Visible = False
            .Columns(1).Visible = False
            .Columns(2).Visible = False
            .Columns(3).Width = 40
            .Columns(4).Width = 100
            .Columns(5).Width = 170
            .Columns(6).Width = 70
            .Columns(7).Width = 70
            .Columns(8).Visible = False
            .Columns(9).Visible = False
            .Columns(10).Width = 30
            .Columns(11).Width = 30
            .Columns(12).Width = 80
            .Columns(13).Visible = False
            .Columns(14).Width = 150
            .Columns(15).Width = 70

            .Columns(3).HeaderText = "GOL"
            .Columns(4).HeaderText = "PANGKAT"
            .Columns(5).HeaderText = "NO SK"
            .Columns(6).HeaderText = "TMT"
            .Columns(7).HeaderText = "TGL"
            .Columns(10).HeaderText = "Mk.Th"
            .Columns(11).HeaderText = "Mk.Bl"
            .Columns(12).HeaderText = "GAJI"
            .Columns(14).HeaderText = "JENIS KP"
            .Columns(15).HeaderText = "AK"

            GridColor(DGVgol, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
        End With
    End Sub
    ''' <summary>
    ''' Proceeds only when btPer0 is enabled and tx00 holds exactly 18 characters. Because Or does
    ''' not short-circuit, both CekOtoritas checks always run. Setting PlusGol makes the next save
    ''' insert a new row rather than update one.
    ''' </summary>
    Private Sub btGol0_Click(sender As Object, e As EventArgs) Handles btGol0.Click
        If btPer0.Enabled And Len(tx00.Text) = 18 Then
            If CekOtoritas(Pengguna(1), "010401") Or CekOtoritas(Pengguna(1), "88") Then
                setBtnRw(btGol, False)
                KosongGol()
                KunciGol(True)
                DGVgol.Enabled = False
                tGol1.Focus()
                PlusGol = True
            Else
                MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
            End If
        Else
            MsgBox("Data tidak ada / ON PROSES!", MsgBoxStyle.Information)
        End If
    End Sub
    ''' <summary>
    ''' PlusGol is left unchanged here, and every load, save and cancel path resets it to False. The
    ''' save therefore updates the row whose id is bound in txGol(0). The "88" branch differs only
    ''' in not moving the focus.
    ''' </summary>
    Private Sub btGol1_Click(sender As Object, e As EventArgs) Handles btGol1.Click
        If btPer0.Enabled And Len(tx00.Text) = 18 Then
            If CekOtoritas(Pengguna(1), "010402") Then
                setBtnRw(btGol, False)
                DGVgol.Enabled = False
                KunciGol(True)
                tGol1.Focus()
            ElseIf CekOtoritas(Pengguna(1), "88") Then
                setBtnRw(btGol, False)
                DGVgol.Enabled = False
                KunciGol(True)
            Else
                MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
            End If
        Else
            MsgBox("Data tidak ada / ON PROSES!", MsgBoxStyle.Information)
        End If
    End Sub
    ''' <summary>
    ''' The save path for callers that pass the "88" check. It takes the grade code as a parameter
    ''' and never touches dbpns.
    ''' </summary>
    Private Sub UpdateGolAgen(KodGol As String)
        Dim qupdate As String
        If PlusGol = True Then
            ' An insert is refused when the new code is above MGol. For example, 41 against 32
            ' fails. Exit Sub returns only to btGol2, which still reloads, so the typed values are
            ' discarded.
            If Desimal(tGol1.Text) > Desimal(MGol) Then
                MsgBox("Riwayat golongan tidak boleh lebih tinggi dari data golongan eksisting!", vbOKOnly & vbCritical, "GAGAL!!!")
                Exit Sub
            End If
            ' PosGol records the row count before the insert. btGol2 later tries to move bsGol to
            ' that index after reloading.
            If DGVgol.RowCount <> 0 Then
                PosGol = DGVgol.RowCount
            Else
                PosGol = 0
            End If
            If EksekusiPG("INSERT INTO rwgolru (gol_pnsnip,gol_kodgol,gol_noskep,gol_tmtgol,gol_tgskep," &
                                "gol_mkth,gol_mkbl,gol_nombkn,gol_tglbkn,gol_pokok,gol_pejabat,gol_creaby," &
                                "gol_creadt,gol_jeniskp,gol_kredit) VALUES (" &
                              "'" & AmanSql(tKey.Text) & "', " &
                              "'" & AmanSql(KodGol) & "', " &
                              "'" & AmanSql(txGol(3).Text) & "', " &
                              "'" & Format(dtGol(0).Value, "yyyy-MM-dd") & "', " &
                              "'" & Format(dtGol(1).Value, "yyyy-MM-dd") & "', " &
                              "" & Desimal(txGol(4).Text) & ", " &
                              "" & Desimal(txGol(5).Text) & ", " &
                              "'" & AmanSql(txGol(7).Text) & "', " &
                              "'" & Format(dtGol(2).Value, "yyyy-MM-dd") & "', " &
                              "" & Desimal(txGol(8).Text) & ", " &
                              "'" & AmanSql(cbGol(2).Text) & "', '" & AmanSql(Pengguna(1)) & "', " &
                              "'" & Format(Now, "yyyy-MM-dd") & "', '" & AmanSql(cbGol(1).SelectedValue) & "', ' " & AmanSql(txGol(6).Text) & "')",
                              "Tambah Gol oleh Agen NIP " & tKey.Text & " Gol : " & KodGol) Then
                MsgBox("Tambah data riwayat golongan berhasil", vbOKOnly + vbInformation, "BERHASIL!!!")
            Else
                MsgBox("Data riwayat gagal ditambahkan!", vbOKOnly & vbCritical, "GAGAL!!!")

            End If
        Else
            ' Unlike the update in btGol2, this one leaves gol_kodgol unchanged. The row is
            ' matched by the id bound to txGol(0).
            qupdate = "UPDATE rwgolru SET " &
                            "gol_noskep='" & AmanSql(txGol(3).Text) & "', " &
                            "gol_tmtgol='" & Format(dtGol(0).Value, "yyyy-MM-dd") & "', " &
                            "gol_tgskep='" & Format(dtGol(1).Value, "yyyy-MM-dd") & "', " &
                            "gol_mkth=" & Desimal(txGol(4).Text) & ", " &
                            "gol_mkbl=" & Desimal(txGol(5).Text) & ", " &
                            "gol_nombkn='" & AmanSql(txGol(7).Text) & "', " &
                            "gol_tglbkn='" & Format(dtGol(2).Value, "yyyy-MM-dd") & "', " &
                            "gol_pokok=" & Desimal(txGol(8).Text) & ", " &
                            "gol_pejabat='" & AmanSql(cbGol(2).Text) & "', " &
                            "gol_updtby='" & AmanSql(Pengguna(1)) & "', " &
                            "gol_updtdt='" & Format(Now, "yyyy-MM-dd") & "', " &
                            "gol_kredit='" & AmanSql(txGol(6).Text) & "', " &
                            "gol_jeniskp='" & AmanSql(cbGol(1).SelectedValue) & "' " &
                            "WHERE gol_idgol = " & Desimal(txGol(0).Text)
            If EksekusiPG(qupdate, "Ubah Gol oleh Agen, NIP " & tKey.Text & " Gol : " & KodGol) Then
                MsgBox("Ubah data riwayat golongan berhasil", vbOKOnly + vbInformation, "BERHASIL!!!")
            Else
                MsgBox("Data riwayat golongan gagal diubah!", vbOKOnly & vbCritical, "GAGAL!!!")

            End If
        End If
    End Sub
    ''' <summary>
    ''' Callers passing the "88" check go through UpdateGolAgen and skip the dbpns updates below.
    ''' Everyone else gets the insert or update followed by the dbpns synchronisation.
    ''' </summary>
    Private Sub btGol2_Click(sender As Object, e As EventArgs) Handles btGol2.Click
        Dim qupdate As String = ""
        If CekOtoritas(Pengguna(1), "88") Then
            UpdateGolAgen(txGol(1).Text)
        Else
            If PlusGol = True Then
                If DGVgol.RowCount <> 0 Then
                    PosGol = DGVgol.RowCount
                Else
                    PosGol = 0
                End If
                qupdate = "INSERT INTO rwgolru (gol_pnsnip,gol_kodgol,gol_noskep,gol_tmtgol,gol_tgskep," &
                                "gol_mkth,gol_mkbl,gol_nombkn,gol_tglbkn,gol_pokok,gol_pejabat,gol_creaby," &
                                "gol_creadt,gol_jeniskp,gol_kredit) VALUES (" &
                              "'" & AmanSql(tKey.Text) & "', " &
                              "'" & AmanSql(txGol(1).Text) & "', " &
                              "'" & AmanSql(txGol(3).Text) & "', " &
                              "'" & Format(dtGol(0).Value, "yyyy-MM-dd") & "', " &
                              "'" & Format(dtGol(1).Value, "yyyy-MM-dd") & "', " &
                              "" & Desimal(txGol(4).Text) & ", " &
                              "" & Desimal(txGol(5).Text) & ", " &
                              "'" & AmanSql(txGol(7).Text) & "', " &
                              "'" & Format(dtGol(2).Value, "yyyy-MM-dd") & "', " &
                              "" & Desimal(txGol(8).Text) & ", " &
                              "'" & AmanSql(cbGol(2).Text) & "', '" & AmanSql(Pengguna(1)) & "', " &
                              "'" & Format(Now, "yyyy-MM-dd") & "', '" & AmanSql(cbGol(1).SelectedValue) & "', ' " & AmanSql(txGol(6).Text) & "')"
                If EksekusiPG(qupdate, "Tambah Gol NIP " & tKey.Text & " Gol : " & txGol(1).Text) Then
                    MsgBox("Tambah data riwayat golongan berhasil", vbOKOnly + vbInformation, "BERHASIL!!!")
                Else
                    MsgBox("Data riwayat gagal ditambahkan!", vbOKOnly & vbCritical, "GAGAL!!!")

                End If
            Else
                qupdate = "UPDATE rwgolru SET " &
                            "gol_kodgol='" & AmanSql(txGol(1).Text) & "', " &
                            "gol_noskep='" & AmanSql(txGol(3).Text) & "', " &
                            "gol_tmtgol='" & Format(dtGol(0).Value, "yyyy-MM-dd") & "', " &
                            "gol_tgskep='" & Format(dtGol(1).Value, "yyyy-MM-dd") & "', " &
                            "gol_mkth=" & Desimal(txGol(4).Text) & ", " &
                            "gol_mkbl=" & Desimal(txGol(5).Text) & ", " &
                            "gol_nombkn='" & AmanSql(txGol(7).Text) & "', " &
                            "gol_tglbkn='" & Format(dtGol(2).Value, "yyyy-MM-dd") & "', " &
                            "gol_pokok=" & Desimal(txGol(8).Text) & ", " &
                            "gol_pejabat='" & AmanSql(cbGol(2).Text) & "', " &
                            "gol_updtby='" & AmanSql(Pengguna(1)) & "', " &
                            "gol_updtdt='" & Format(Now, "yyyy-MM-dd") & "', " &
                            "gol_kredit='" & AmanSql(txGol(6).Text) & "', " &
                            "gol_jeniskp='" & AmanSql(cbGol(1).SelectedValue) & "' " &
                            "WHERE gol_idgol = " & Desimal(txGol(0).Text)
                If EksekusiPG(qupdate, "Ubah Gol NIP " & tKey.Text & " Gol : " & txGol(1).Text) Then
                    MsgBox("Ubah riwayat golongan berhasil", vbOKOnly + vbInformation, "BERHASIL!!!")
                Else
                    MsgBox("Riwayat golongan gagal diubah!", vbOKOnly & vbCritical, "GAGAL!!!")

                End If
            End If
            ' Both values are service time in months. For example, 10 years 4 months gives 124 for
            ' the row, and 8 years 11 months in tx27/tx28 gives 107 for the main record.
            Dim mkdata As Integer = Desimal(txGol(4).Text) * 12 + Desimal(txGol(5).Text)
            Dim mkedit As Integer = Desimal(tx27.Text) * 12 + Desimal(tx28.Text)


            ' dbpns is changed only when this row's grade code is numerically above the current
            ' grade in MGol, so older or equal rows leave the main record alone.
            If MGol < Desimal(txGol(1).Text) Then
                ' Continuing that example, 124 > 107, so pns_thnker and pns_blnker are also
                ' overwritten. Otherwise only the grade, TMT and credit are written, and the main
                ' record keeps its own service time.
                If mkdata > mkedit Then
                    qupdate = "UPDATE dbpns SET " &
                         "pns_golru ='" & AmanSql(txGol(1).Text) & "', " &
                         "pns_tmtgol ='" & Format(dtGol(0).Value, "yyyy-MM-dd") & "', " &
                         "pns_kredit='" & AmanSql(txGol(6).Text) & "', " &
                         "pns_thnker =" & Val(txGol(4).Text) & ", " &
                         "pns_blnker =" & Val(txGol(5).Text) & ", " &
                         "pns_updtby ='" & AmanSql(Pengguna(1)) & "', " &
                         "pns_updtdt ='" & Format(Now, "yyyy-MM-dd") & "' " &
                         "WHERE pns_pnsnip ='" & AmanSql(tKey.Text) & "'"
                Else
                    qupdate = "UPDATE dbpns SET " &
                         "pns_golru ='" & AmanSql(txGol(1).Text) & "', " &
                         "pns_tmtgol ='" & Format(dtGol(0).Value, "yyyy-MM-dd") & "', " &
                         "pns_kredit='" & AmanSql(txGol(6).Text) & "', " &
                         "pns_updtby ='" & AmanSql(Pengguna(1)) & "', " &
                         "pns_updtdt ='" & Format(Now, "yyyy-MM-dd") & "' " &
                         "WHERE pns_pnsnip ='" & AmanSql(tKey.Text) & "'"
                End If

                If EksekusiPG(qupdate, "Ubah dbpns melalui riwayat Gol, NIP " & tKey.Text & " Gol : " & txGol(1).Text) Then
                    MsgBox("Ubah data utama berhasil", vbOKOnly + vbInformation, "BERHASIL!!!")
                Else
                    MsgBox("Data utama gagal diubah!", vbOKOnly & vbCritical, "GAGAL!!!")
                End If
            End If

            'SET Golongan CPNS PNS

            If cbGol(1).Text = "CPNS" Then
                ' The CPNS and PNS branches compare the combo's displayed text exactly. They run
                ' whether or not the grade comparison above updated dbpns. They use Eksekusi
                ' rather than EksekusiPG and show no success or failure message.
                qupdate = "UPDATE dbpns set " &
                        "pns_tmtcpn ='" & Format(dtGol(0).Value, "yyyy-MM-dd") & "', " &
                        "pns_tglskcpns ='" & Format(dtGol(1).Value, "yyyy-MM-dd") & "', " &
                        "pns_golawl ='" & AmanSql(Trim(txGol(1).Text)) & "', " &
                        "pns_skcpns ='" & AmanSql(Trim(txGol(3).Text)) & "', " &
                        "pns_mkthcpns ='" & Val(txGol(4).Text) & "', " &
                        "pns_mkblcpns ='" & Val(txGol(5).Text) & "', " &
                        "pns_pejabatcpns ='" & AmanSql(Trim(cbGol(2).Text)) & "' WHERE pns_pnsnip ='" & AmanSql(tKey.Text) & "'"
                Eksekusi(qupdate)
            ElseIf cbGol(1).Text = "PNS" Then
                ' Besides copying the PNS dates, SK number, service time and official, this branch
                ' also sets pns_statpn to '2'.
                qupdate = "UPDATE dbpns set " &
                        "pns_tmtpns ='" & Format(dtGol(0).Value, "yyyy-MM-dd") & "', " &
                        "pns_tglskpns ='" & Format(dtGol(1).Value, "yyyy-MM-dd") & "', " &
                        "pns_statpn ='2', " &
                        "pns_skpns ='" & AmanSql(Trim(txGol(3).Text)) & "', " &
                        "pns_mkthpns ='" & Val(txGol(4).Text) & "', " &
                        "pns_mkblpns ='" & Val(txGol(5).Text) & "', " &
                        "pns_pejabatpns ='" & AmanSql(Trim(cbGol(2).Text)) & "' WHERE pns_pnsnip ='" & AmanSql(tKey.Text) & "'"
                Eksekusi(qupdate)
            End If

        End If

        ' LoadGol ends with KunciGol(False), so the fields finish locked despite the
        ' KunciGol(True) just before it. LoadPer is reloaded because dbpns may have changed above.
        setBtnRw(btGol, True)
        KunciGol(True)
        DGVgol.Enabled = True
        PlusGol = False
        LoadGol(tKey.Text)
        LoadPer(tKey.Text)
        ' Any exception from setting the position is swallowed, so the grid simply stays where
        ' LoadGol left it.
        Try
            bsGol.Position = PosGol
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Reloading rebuilds the table and bindings from the database, which drops any unsaved edits
    ''' in the controls. Clearing PlusGol first keeps the next save from inserting.
    ''' </summary>
    Private Sub btGol3_Click(sender As Object, e As EventArgs) Handles btGol3.Click
        PlusGol = False
        LoadGol(tKey.Text)
        setBtnRw(btGol, True)
        DGVgol.Enabled = True
        KunciGol(False)
        cbGol(0).Focus()
    End Sub
    ''' <summary>
    ''' Unlike add and edit, delete does not check btPer0 or the length of tx00. Only CekOtoritas
    ''' "010403" gates it.
    ''' </summary>
    Private Sub btGol4_Click(sender As Object, e As EventArgs) Handles btGol4.Click
        Dim Peringatan As MsgBoxResult
        If CekOtoritas(Pengguna(1), "010403") Then
            ' The prompt shows tGol2, which is bound to the rank name in column e.
            Peringatan = MsgBox("Apakah anda akan menghapus pangkat " & tGol2.Text & " ?", vbQuestion + vbYesNo)
            If Peringatan = vbYes Then
                ' The row is found by Val of the id in tGol0. Val returns 0 for empty text, so
                ' with no row loaded the WHERE clause compares against 0.
                If EksekusiPG("DELETE FROM rwgolru WHERE gol_idgol = " & Val(tGol0.Text), "Hapus data golongan NIP " & tKey.Text) Then
                    MsgBox("Data golongan berhasil dihapus", vbOKOnly & vbInformation, "BERHASIL")
                Else
                    MsgBox("Data golongan gagal dihapus", vbOKOnly & vbCritical, "GAGAL")
                End If
                LoadGol(tKey.Text)
            End If
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
        End If

    End Sub
#End Region


#Region "Latar Belakang Pendidikan Tehnis"
    ''' <summary>
    ''' Builds the technical-education arrays: six text boxes, five buttons and three date pickers.
    ''' The other LatTek routines rely on these sizes.
    ''' </summary>
    Private Sub SetArrayLatTek()
        txLatTek = New TextBox() {tLatTek0, tLatTek1, tLatTek2, tLatTek3, tLatTek4, tLatTek5}
        btLatTek = New Button() {btLatTek0, btLatTek1, btLatTek2, btLatTek3, btLatTek4}
        dtLatTek = New DateTimePicker() {dtLatTek0, dtLatTek1, dtLatTek2}
    End Sub

    ''' <summary>
    ''' Clears only the six text boxes. The date pickers and cbLatTek keep their values.
    ''' </summary>
    Private Sub KosongLatTek()
        For a = 0 To 5
            txLatTek(a).Text = ""
        Next
    End Sub
    ''' <summary>
    ''' kunci True makes the text boxes read-only and disables the pickers and cbLatTek. baru True
    ''' also blanks the text boxes and the combo and sets the pickers to today's date with no time
    ''' part, because DateValue drops the time. For example, SetIsiLatek(False, True) gives an
    ''' unlocked, empty form for a new entry.
    ''' </summary>
    Private Sub SetIsiLatek(kunci As Boolean, baru As Boolean)
        For a = 0 To 5
            txLatTek(a).ReadOnly = kunci
            If a < 3 Then
                dtLatTek(a).Enabled = Not kunci
            End If

            If baru = True Then
                txLatTek(a).Text = ""
                If a < 3 Then
                    dtLatTek(a).Value = DateValue(Now)
                End If
            End If
        Next
        If baru = True Then cbLatTek.Text = ""
        cbLatTek.Enabled = Not kunci
    End Sub
#End Region

End Class
