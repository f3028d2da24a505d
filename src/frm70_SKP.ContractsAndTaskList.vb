' Manages one employee's SKP contract and its list of tasks on this form. The contract buttons set
' `statKontrak`: btnKon1 sets it to 1 and SimpanSKP then inserts a new `skp_tabdetil` row, while
' btnKon2 sets it to 0 and SimpanSKP updates the row whose id is in `txtSKPdet(0)`; each save also
' rewrites the matching `skp_tabskp` header. The task side works in three steps: SetUrtug loads
' the `skp_kontrak` rows for `tIdTabDet` into `tUrtug`, setBindingUrtug ties that table to one
' BindingSource shared by the text boxes, combos and both grids, and SetTabelUrtug lays out the
' grid columns. The hidden `tChk` and `tChk2` text boxes carry two bound flags, kept in step with
' two check boxes.
Imports System.Runtime.InteropServices
Imports MySql.Data.MySqlClient

Partial Public Class frm70_SKP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rejects a period that spans two years. Otherwise it writes the detail row (insert or update,
    ''' chosen by `statKontrak`) and then updates the `skp_tabskp` header, both through Eksekusi.
    ''' Any exception from either statement, or from `Int()` on non-numeric text, lands in the
    ''' single Catch.
    ''' </summary>
    Private Sub SimpanSKP()
        Dim strSQL As String

        Try
            ' Example: a start in December of one year and an end in January of the next gives
            ' different years, so nothing is saved and focus returns to `dt1`.
            If Year(dt1.Value) <> Year(dt2.Value) Then
                MsgBox("Jangka waktu penilaian harus di tahun yang sama dan SKP hanya untuk tahun berjalan !", MsgBoxStyle.Critical)
                dt1.Focus()
            Else
                ' Only btnKon1 sets the value 1; every other value takes the update branch.
                If statKontrak = 1 Then 'buat baru
                    ' The new row is linked to the header through `kon_tab_id` taken from `tSKP0`.
                    ' Text fields pass through SqlTeks before being quoted, dates are written as
                    ' yyyy-MM-dd, `kon_tab_periodth` is the end year (equal to the start year
                    ' after the check), and `kon_tab_nilskp` starts at 0.
                    strSQL = "INSERT INTO skp_tabdetil (kon_tab_id,kon_tab_nam,kon_tab_nip,kon_tab_pkt,kon_tab_golru," & _
                            "kon_tab_jab,kon_tab_unor,kon_tab_pennam,kon_tab_pennip,kon_tab_penpkt,kon_tab_pengolru," & _
                            "kon_tab_penjab,kon_tab_penunor,kon_tab_period1,kon_tab_period2,kon_tab_periodth,kon_tab_nilskp)" & _
                            " VALUES (" & Int(tSKP0.Text) & ",'" & SqlTeks(txtSKPdet(1).Text) & "','" & SqlTeks(txtSKPdet(2).Text) & "','" & SqlTeks(txtSKPdet(3).Text) & "','" & SqlTeks(txtSKPdet(4).Text) & "','" &
                            SqlTeks(txtSKPdet(5).Text) & "','" & SqlTeks(txtSKPdet(6).Text) & "','" & SqlTeks(txtSKPdet(7).Text) & "','" & SqlTeks(txtSKPdet(8).Text) & "','" & SqlTeks(txtSKPdet(9).Text) & "','" & SqlTeks(txtSKPdet(10).Text) & "','" &
                            SqlTeks(txtSKPdet(11).Text) & "','" & SqlTeks(txtSKPdet(12).Text) & "','" & Format(dt1.Value, "yyyy-MM-dd") & "','" & Format(dt2.Value, "yyyy-MM-dd") & "','" & Year(dt2.Value) & "',0)"
                Else 'UPDATE tabdetil
                    ' The update rewrites evaluator fields 7–12, the period, and employee fields
                    ' 3–6. It leaves fields 1 and 2 and `kon_tab_id` unchanged.
                    strSQL = "UPDATE skp_tabdetil SET kon_tab_pennam = '" & SqlTeks(txtSKPdet(7).Text) & "', " &
                    "kon_tab_pennip = '" & SqlTeks(txtSKPdet(8).Text) & "', " &
                    "kon_tab_penpkt = '" & SqlTeks(txtSKPdet(9).Text) & "', " &
                    "kon_tab_pengolru = '" & SqlTeks(txtSKPdet(10).Text) & "', " &
                    "kon_tab_penjab = '" & SqlTeks(txtSKPdet(11).Text) & "', " &
                    "kon_tab_penunor = '" & SqlTeks(txtSKPdet(12).Text) & "', " &
                    "kon_tab_period1 = '" & Format(dt1.Value, "yyyy-MM-dd") & "', " &
                    "kon_tab_period2 = '" & Format(dt2.Value, "yyyy-MM-dd") & "', " &
                    "kon_tab_periodth = '" & Year(dt2.Value) & "', " &
                    "kon_tab_pkt = '" & SqlTeks(txtSKPdet(3).Text) & "', " &
                    "kon_tab_golru = '" & SqlTeks(txtSKPdet(4).Text) & "', " &
                    "kon_tab_jab = '" & SqlTeks(txtSKPdet(5).Text) & "', " &
                    "kon_tab_unor = '" & SqlTeks(txtSKPdet(6).Text) & "' WHERE kon_idtabdetil = " & Int(txtSKPdet(0).Text)
                End If

                Call Eksekusi(strSQL)

                'UPDATE TABEL SKP 
                strSQL = "UPDATE skp_tabskp SET tab_pennam = '" & SqlTeks(txtSKPdet(7).Text) & "', " &
                           "tab_pennip = '" & SqlTeks(txtSKPdet(8).Text) & "', " &
                           "tab_penpkt = '" & SqlTeks(txtSKPdet(9).Text) & "', " &
                           "tab_pengolru = '" & SqlTeks(txtSKPdet(10).Text) & "', " &
                           "tab_penjab = '" & SqlTeks(txtSKPdet(11).Text) & "', " &
                           "tab_nam = '" & SqlTeks(txtY1.Text) & "', " &
                            "tab_jab = '" & SqlTeks(txtY5.Text) & "', " &
                            "tab_pkt = '" & SqlTeks(txtY3.Text) & "', " &
                            "tab_golru = '" & SqlTeks(txtY4.Text) & "', " &
                            "tab_unor = '" & SqlTeks(txtY6.Text) & "', " &
                            "tab_penunor = '" & SqlTeks(txtSKPdet(12).Text) & "' WHERE tab_id = " & Int(tSKP0.Text)
                ' This runs after the detail write in both branches. Employee fields come from
                ' `txtY1`–`txtY6`, while evaluator fields come from `txtSKPdet(7..12)`. If either
                ' statement throws, the success message is skipped.
                Call Eksekusi(strSQL)
                MsgBox("Entry data berhasil", MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            ' The exception text is not shown here, unlike in btnCari_Click.
            MsgBox("Kesalahan entry data tidak dapat disimpan", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Starts a new contract. It sets `statKontrak` to 1, so the next save inserts, clears the task
    ''' fields and unlocks the contract fields.
    ''' </summary>
    Private Sub btnKon1_Click(sender As Object, e As EventArgs) Handles btnKon1.Click
        'buat baru

        KosongKontrak()
        txtP2.Focus()
        statKontrak = 1
        KosongTgs()
        SetBtnKon(False)
        KosongKontrak()
        LockKontrak(False)
        SetSKPdetil(False)
        ' For the current year this gives 1 January to 31 December, which always passes
        ' SimpanSKP's same-year check.
        dt1.Value = New DateTime(Now.Year, 1, 1)
        dt2.Value = New DateTime(Now.Year, 12, 31)

        ' Employee fields are copied from `Pengguna` (indices 0,3,9,8,6,7) only when `txtY2` is
        ' empty, so an employee already loaded is kept.
        If txtY2.Text = "" Then
            txtY2.Text = Pengguna(0)
            txtY1.Text = Pengguna(3)
            txtY3.Text = Pengguna(9)
            txtY4.Text = Pengguna(8)
            txtY5.Text = Pengguna(6)
            txtY6.Text = Pengguna(7)
            txtP2.ReadOnly = False
            txtP2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Edit mode. With `statKontrak` at 0, SimpanSKP updates the row identified by `txtSKPdet(0)`
    ''' instead of inserting.
    ''' </summary>
    Private Sub btnKon2_Click(sender As Object, e As EventArgs) Handles btnKon2.Click
        statKontrak = 0
        SetBtnKon(False)
        LockKontrak(False)
    End Sub

    ''' <summary>
    ''' Saves only when `txtP1` (the evaluator name filled by btnCari) is non-empty, then reloads
    ''' the contract list for `nipPns` and rebinds. In both cases the buttons are restored,
    ''' `statKontrak` goes back to 0 and the fields are locked.
    ''' </summary>
    Private Sub btnKon3_Click(sender As Object, e As EventArgs) Handles btnKon3.Click
        If txtP1.Text <> "" Then
            SimpanSKP()
            CariTabelSkp(nipPns)
            setBindingSKP()
            SetSKPdetil(True)

        Else
            MsgBox("Tentukan Pejabat Penilai !", MsgBoxStyle.Critical)
        End If
        SetBtnKon(True)
        statKontrak = 0
        ' Example: a position of "guru kelas" upper-cases to a text starting with "GURU", so
        ' `btnGuru` shows. "GUR" yields all three letters from Mid, does not match, and hides it.
        If Mid(txtY5.Text.ToUpper, 1, 4) = "GURU" Then
            btnGuru.Visible = True
        Else
            btnGuru.Visible = False
        End If
        LockKontrak(True)
    End Sub

    ''' <summary>
    ''' Cancelling reloads no data. It only resets the buttons, the detail view and `statKontrak`,
    ''' so a later save defaults to update.
    ''' </summary>
    Private Sub btnKon4_Click(sender As Object, e As EventArgs) Handles btnKon4.Click
        'BATAL
        SetBtnKon(True)
        SetSKPdetil(True)
        SetSKPdetil(True)
        statKontrak = 0
    End Sub

    ''' <summary>
    ''' The prompt shows `tIdTabDet`; the row removed is the `skp_tabdetil` row whose id is in
    ''' `txtSKPdet(0)`, converted by GoInt.
    ''' </summary>
    Private Sub btnKon5_Click(sender As Object, e As EventArgs) Handles btnKon5.Click
        If MsgBox("Nomor SKP " & tIdTabDet.Text & " akan dihapus?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Call Eksekusi("DELETE FROM skp_tabdetil WHERE kon_idtabdetil = " & GoInt(txtSKPdet(0).Text))
            SetSKPdetil(True)
        End If
    End Sub

    ''' <summary>
    ''' Looks up the evaluator. An entry of exactly 18 characters is queried directly against
    ''' `dbpns`, joined to `refunkerdetil` and `golru`. Any other length opens frmBantu with
    ''' `Jendela` and `Cari` set for its search.
    ''' </summary>
    Private Sub btnCari_Click(sender As Object, e As EventArgs) Handles btnCari.Click
        Dim SQL As String = ""
        Dim tbl As New DataTable
        Try

            ' Example: an 18-character entry runs the query; a 10-character partial entry opens
            ' the search window instead.
            If Len(txtP2.Text) = 18 Then

                SQL = "SELECT fullname(x.pns_glrdpn,x.pns_pnsnam,x.pns_glrblk) as a,x.pns_pnsnip as b,z.nm_pkt as c,z.nm_gol as d," &
                          "jabatan(x.pns_jnsjab,x.pns_jabstr,x.pns_jabfun,x.pns_jabfum) as e, y.nminsduk as f " &
                          "FROM dbpns x,refunkerdetil y,golru z " &
                          "WHERE x.pns_unitor = y.kdunker AND x.pns_golru = z.kd_gol " &
                          "AND pns_pnsnip = '" & SqlTeks(txtP2.Text) + "'"
                SetTabelPG(tbl, SQL)
                ' With no match the `txtP` fields keep their previous values. With several matches
                ' only the first row is used.
                If tbl.Rows.Count > 0 Then
                    With tbl
                        ' The aliases a–f from the SELECT map in order to `txtP1`–`txtP6`.
                        txtP1.Text = .Rows(0)("a")
                        txtP2.Text = .Rows(0)("b")
                        txtP3.Text = .Rows(0)("c")
                        txtP4.Text = .Rows(0)("d")
                        txtP5.Text = .Rows(0)("e")
                        txtP6.Text = .Rows(0)("f")
                    End With
                End If
            Else
                Jendela = "SKPbaru"
                Cari = "01"
                frmBantu.Show()
                ' This form stays disabled while frmBantu is open; nothing in this method enables
                ' it again.
                Me.Enabled = False
            End If

        Catch ex As Exception
            ' Lookup errors are reported to the user with a message.
            tbl = Nothing
            ' Unlike SimpanSKP, the exception message is appended for the user.
            MsgBox("Data pejabat penilai tidak dapat dimuat: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub tCapSKP_TextChanged(sender As Object, e As EventArgs) Handles tCapSKP.TextChanged
        ' Recomputes the category label each time the achievement value changes, converting the
        ' text with Desimal before Kriteria.
        tKrit.Text = Kriteria(Desimal(tCapSKP.Text))
    End Sub
    'URAIAN TUGAS

    Private Sub SetUrtug(stat As Boolean)
        ' Clears the previous contract's table, bindings, text and grid sources first, so nothing
        ' stale remains. A stat of False stops at this cleared state.
        tUrtug = Nothing
        bsUrtug = Nothing
        For i As Integer = 0 To 10
            txtUrtug(i).DataBindings.Clear()
            txtUrtug(i).Text = ""
        Next
        grdUrtug.DataSource = Nothing
        grdUrtugProg.DataSource = Nothing
        grdUrtugProgDetil.DataSource = Nothing

        If stat = True Then
            tUrtug = New DataTable
            bsUrtug = New BindingSource

            ' Non-numeric `tIdTabDet` loads nothing and leaves the new empty table unbound.
            If IsNumeric(tIdTabDet.Text) Then
                ' Columns are aliased a–x in order, so bindings use the letters and SetTabelUrtug
                ' uses the positions 0–23.
                Dim strSQL As String = "SELECT kon_idkon as a,kon_kdtgs as b,kon_nmtgs as c,kon_kredit as d,kon_kuanout as e," &
                                "kon_kuanout_ubah as f,kon_kualmut as g,kon_waktu as h,kon_waktu_ubah as i,kon_bea as j," &
                                "kon_bea_ubah as k,kon_satuankuan as l,kon_satwaktu as m,kon_kegbln as n,kon_par as o," &
                                "kon_tab_id as p,kon_rkredit as q,kon_rkuan as r,kon_rkual as s,kon_rwaktu as t,kon_rbea as u,kon_hitung as v," &
                                "kon_capaian as w,kon_ubah as x FROM skp_kontrak where kon_tab_id =" & Int(tIdTabDet.Text) &
                                        " order by kon_idkon"
                SetTabelPG(tUrtug, strSQL)

                ' With no task rows everything is cleared again and the method exits before any
                ' binding is made.
                If tUrtug.Rows.Count = 0 Then
                    tUrtug = Nothing
                    bsUrtug = Nothing
                    For i As Integer = 0 To 10
                        txtUrtug(i).DataBindings.Clear()
                        txtUrtug(i).Text = ""
                    Next
                    grdUrtug.DataSource = Nothing
                    grdUrtug.Rows.Clear()
                    grdUrtugProg.DataSource = Nothing
                    Exit Sub
                End If

                setBindingUrtug()
            End If
        End If
    End Sub

    ''' <summary>
    ''' True enables buttons 1, 2 and 5–7 and disables 3 and 4; False does the reverse.
    ''' </summary>
    Private Sub SetBtnUrtug(Aktive As Boolean)
        BtUrt1.Enabled = Aktive
        BtUrt2.Enabled = Aktive
        BtUrt3.Enabled = Not (Aktive)
        BtUrt4.Enabled = Not (Aktive)
        BtUrt5.Enabled = Aktive
        BtUrt6.Enabled = Aktive
        BtUrt7.Enabled = Aktive
    End Sub

    ''' <summary>
    ''' Colors each row by the Kriteria label of cell 22 (alias w, `kon_capaian`). Labels other than
    ''' the three listed leave the row white. The font is reassigned only when it differs.
    ''' </summary>
    Private Sub GridKet(grd As DataGridView)
        If Not grd.Font.Equals(New System.Drawing.Font("Segoe UI", 9.0!)) Then grd.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        For baris As Integer = 0 To grd.RowCount - 1
            If Kriteria(Desimal(grd.Rows(baris).Cells(22).Value)) = "Baik" Then
                grd.Rows(baris).DefaultCellStyle.BackColor = Color.YellowGreen
            ElseIf Kriteria(Desimal(grd.Rows(baris).Cells(22).Value)) = "Cukup" Then
                grd.Rows(baris).DefaultCellStyle.BackColor = Color.Yellow
            ElseIf Kriteria(Desimal(grd.Rows(baris).Cells(22).Value)) = "Sangat Baik" Then
                grd.Rows(baris).DefaultCellStyle.BackColor = Color.ForestGreen
            Else
                grd.Rows(baris).DefaultCellStyle.BackColor = Color.White
            End If
        Next
    End Sub

    Private Sub setBindingUrtug()
        ' All controls below share this one BindingSource, so moving the grid selection changes
        ' the row shown in the text boxes and combos.
        bsUrtug = New BindingSource

        ' Existing bindings are cleared first; WinForms throws when a second binding is added to
        ' the same control property.
        For i As Integer = 0 To 10
            txtUrtug(i).DataBindings.Clear()
        Next
        grdUrtug.DataSource = Nothing
        grdUrtugProg.DataSource = Nothing
        cmb1.DataBindings.Clear()
        cmb2.DataBindings.Clear()
        cmb3.DataBindings.Clear()
        tChk.DataBindings.Clear()
        tChk2.DataBindings.Clear()

        bsUrtug.DataSource = tUrtug
        ' `txtUrtug(0)` to `txtUrtug(10)` bind in order to aliases a to k, with formatting
        ' enabled.
        txtUrtug(0).DataBindings.Add(New Binding("Text", bsUrtug, "a", True))
        txtUrtug(1).DataBindings.Add(New Binding("Text", bsUrtug, "b", True))
        txtUrtug(2).DataBindings.Add(New Binding("Text", bsUrtug, "c", True))
        txtUrtug(3).DataBindings.Add(New Binding("Text", bsUrtug, "d", True))
        txtUrtug(4).DataBindings.Add(New Binding("Text", bsUrtug, "e", True))
        txtUrtug(5).DataBindings.Add(New Binding("Text", bsUrtug, "f", True))
        txtUrtug(6).DataBindings.Add(New Binding("Text", bsUrtug, "g", True))
        txtUrtug(7).DataBindings.Add(New Binding("Text", bsUrtug, "h", True))
        txtUrtug(8).DataBindings.Add(New Binding("Text", bsUrtug, "i", True))
        txtUrtug(9).DataBindings.Add(New Binding("Text", bsUrtug, "j", True))
        txtUrtug(10).DataBindings.Add(New Binding("Text", bsUrtug, "k", True))

        cmb1.DataBindings.Add(New Binding("Text", bsUrtug, "l", True))
        cmb2.DataBindings.Add(New Binding("Text", bsUrtug, "m", True))
        cmb3.DataBindings.Add(New Binding("Text", bsUrtug, "n", True))
        ' These hidden boxes hold `kon_par` (o) and `kon_ubah` (x); their TextChanged handlers
        ' turn the values into check box states.
        tChk.DataBindings.Add(New Binding("Text", bsUrtug, "o", True))
        tChk2.DataBindings.Add(New Binding("Text", bsUrtug, "x", True))

        grdUrtug.DataSource = bsUrtug
        grdUrtugProg.DataSource = bsUrtug
        ' This runs after both grids get their DataSource, so their columns already exist when the
        ' layout indices are applied.
        SetTabelUrtug()
    End Sub
    ''' <summary>
    ''' Column indices follow the alias order (a=0 … x=23); for example 22 is w, `kon_capaian`,
    ''' headed "CAPAIAN". A grid with no rows is left unformatted.
    ''' </summary>
    Private Sub SetTabelUrtug()

        With grdUrtug
            If .RowCount <> 0 Then
                .Columns(0).Visible = False
                .Columns(1).Visible = False
                .Columns(2).Width = 350
                .Columns(3).Width = 40
                .Columns(4).Width = 50
                .Columns(5).Width = 50
                .Columns(6).Width = 50
                .Columns(7).Width = 50
                .Columns(8).Width = 50
                .Columns(9).Width = 100
                .Columns(10).Width = 100
                .Columns(16).Width = 50
                .Columns(17).Width = 50
                .Columns(18).Width = 50
                .Columns(19).Width = 50
                .Columns(20).Width = 100
                .Columns(21).Width = 50
                .Columns(22).Width = 50
                ' Hides columns 11–15 (aliases l–p), whose values appear through `cmb1`–`cmb3` and
                ' `tChk` instead.
                For r As Integer = 11 To 15
                    .Columns(r).Visible = False
                Next
                ' Column 23 is alias x, shown through `chkUbah` rather than in the grid.
                .Columns(23).Visible = False

                .Columns(2).HeaderText = "III. KEGIATAN TUGAS JABATAN"
                .Columns(3).HeaderText = "AK"
                .Columns(4).HeaderText = "OUTPUT AWAL"
                .Columns(5).HeaderText = "OUTPUT UBAH"
                .Columns(6).HeaderText = "MUTU"
                .Columns(7).HeaderText = "WAKTU AWAL"
                .Columns(8).HeaderText = "WAKTU UBAH"
                .Columns(9).HeaderText = "BIAYA AWAL"
                .Columns(10).HeaderText = "BIAYA UBAH"

                .Columns(16).HeaderText = "REAL AK"
                .Columns(17).HeaderText = "REAL OUTPU"
                .Columns(18).HeaderText = "REAL MUTU"
                .Columns(19).HeaderText = "REAL WAKTU"
                .Columns(20).HeaderText = "REAL BIAYA"
                .Columns(21).HeaderText = "PERHI TUNGAN"
                .Columns(22).HeaderText = "CAPAIAN"

                ' Centers every numeric column from 3 to 22.
                For c As Integer = 3 To 22
                    .Columns(c).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                Next

                .Columns(2).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
                .DefaultCellStyle.SelectionBackColor = Color.FromArgb(115, 118, 123)
                .DefaultCellStyle.SelectionForeColor = Color.White
                .ColumnHeadersDefaultCellStyle.ForeColor = Color.White
                .ColumnHeadersDefaultCellStyle.BackColor = Color.FromArgb(56, 68, 79)
                .BackgroundColor = Color.FromArgb(56, 68, 79)
                .DefaultCellStyle.Font = New Font("Calibri Light", 9)
                .CellBorderStyle = DataGridViewCellBorderStyle.None
                .ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.None
                .BorderStyle = BorderStyle.None
            End If
        End With

        ' This grid shares `bsUrtug` but shows only column 2, column 5 (alias f) and column 8
        ' (alias i). The loop hides every other column from 3 onward.
        With grdUrtugProg
            If .RowCount <> 0 Then
                .Columns(0).Visible = False
                .Columns(1).Visible = False
                .Columns(2).Width = 250
                .Columns(5).Width = 50
                .Columns(8).Width = 50
                For c As Integer = 3 To .ColumnCount - 1
                    If c = 5 Or c = 8 Then
                        .Columns(c).Width = 50
                    Else
                        .Columns(c).Visible = False
                    End If
                Next
                .Columns(2).HeaderText = "URAIAN TUGAS / KEGIATAN TUGAS JABATAN"
                .Columns(5).HeaderText = "TARGET"
                .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(8).HeaderText = "WAKTU"
                .Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(2).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
                GridColor(grdUrtugProg, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
            End If
        End With
    End Sub


    ''' <summary>
    ''' Re-places each grid inside its panel whenever the panel is resized.
    ''' </summary>
    Private Sub pgrdUrtug_Resize(sender As Object, e As EventArgs) Handles pgrdUrtug.Resize
        SetGridPos(pgrdUrtug, grdUrtug)
    End Sub

    Private Sub PgrdUrtugProg_Resize(sender As Object, e As EventArgs) Handles PgrdUrtugProg.Resize
        SetGridPos(PgrdUrtugProg, grdUrtugProg)
    End Sub

    Private Sub tChk_TextChanged(sender As Object, e As EventArgs) Handles tChk.TextChanged
        ' `tChk` and `chkVerifikasi` update each other. The cycle stops because a CheckBox raises
        ' CheckedChanged only when Checked actually changes.
        If tChk.Text = "1" Then chkVerifikasi.Checked = True Else chkVerifikasi.Checked = False
    End Sub

    Private Sub tChk2_TextChanged(sender As Object, e As EventArgs) Handles tChk2.TextChanged
        If tChk2.Text = "1" Then chkUbah.Checked = True Else chkUbah.Checked = False
    End Sub


    Private Sub chkVerifikasi_CheckedChanged(sender As Object, e As EventArgs) Handles chkVerifikasi.CheckedChanged
        If chkVerifikasi.Checked = True Then tChk.Text = "1" Else tChk.Text = "0"
    End Sub

    Private Sub chkUbah_CheckedChanged(sender As Object, e As EventArgs) Handles chkUbah.CheckedChanged
        ' Besides setting the bound flag, this shows or hides `txtT6`, `txtT9` and `txtT11`
        ' together.
        If chkUbah.Checked = True Then
            tChk2.Text = "1"
            txtT6.Visible = True
            txtT9.Visible = True
            txtT11.Visible = True
        Else
            tChk2.Text = "0"
            txtT6.Visible = False
            txtT9.Visible = False
            txtT11.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Sets read-only on the eleven task text boxes and disables the combos and `chkUbah`.
    ''' `chkVerifikasi` changes only when `JendelaUser` is "PENILAIAN"; otherwise its Enabled state
    ''' is left as it was.
    ''' </summary>
    Private Sub LockTgs(rOnly As Boolean)
        For i As Integer = 0 To 10
            txtUrtug(i).ReadOnly = rOnly
        Next
        cmb1.Enabled = Not rOnly
        cmb2.Enabled = Not rOnly
        cmb3.Enabled = Not rOnly
        chkUbah.Enabled = Not rOnly
        If JendelaUser = "PENILAIAN" Then chkVerifikasi.Enabled = Not rOnly
    End Sub
    ''' <summary>
    ''' Clears only the eleven task text boxes; the combos and check boxes are left unchanged.
    ''' </summary>
    Private Sub KosongTgs()
        For i As Integer = 0 To 10
            txtUrtug(i).Text = ""
        Next
    End Sub

End Class
