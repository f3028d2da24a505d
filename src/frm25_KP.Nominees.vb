Partial Public Class frm25_KP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the staff record for xNp into the detail fields. The query joins the grade-history row
    ''' for the current grade with a LEFT JOIN, so those columns may be empty. It also reads the
    ''' salary for that grade and service years, for the year in ThGaji.
    ''' </summary>
    Private Sub LoadNew(ByVal xNp As String)
        Dim sSQL As String = "SELECT a.lhr_namkab as a,a.pns_tgllhrdt as b,a.nm_penddk as c," _
             & "a.pns_thnlls as d,(SELECT nm_pkt from golru where kd_gol = a.pns_golru) as e, a.nm_gol as f," _
             & "a.pns_tmtgol as g,a.pns_thnker as h,a.pns_blnker as i," _
             & "(SELECT pns from tabelgaji where gol = a.pns_golru And mk = a.pns_thnker And tahun = '" & ThGaji & "') as j," _
             & "a.jab as k,a.tmt_jab as l,b.gol_mkth as m,b.gol_mkbl as n,b.gol_kredit as o,a.pns_golru as p " _
             & "FROM dukpns a LEFT JOIN rwgolru b ON a.pns_pnsnip = b.gol_pnsnip And b.gol_kodgol = a.pns_golru " _
             & "WHERE a.pns_pnsnip = '" & Kutip(xNp) & "'"

        Dim tbl As New DataTable
        SetTabelPG(tbl, sSQL)

        If tbl.Rows.Count <> 0 Then
            With tbl
                txtU5.Text = .Rows(0).Item("a").ToString
                txtU6.Text = Format(CDate(.Rows(0).Item("b").ToString), "dd-MM-yyyy")
                txtU3.Text = .Rows(0).Item("c").ToString
                txtU4.Text = .Rows(0).Item("d").ToString
                txtU8.Text = .Rows(0).Item("f").ToString & " / " & .Rows(0).Item("e").ToString
                dtU0.Value = Str2date(.Rows(0).Item("g").ToString)
                txtU9.Text = .Rows(0).Item("h").ToString
                txtU10.Text = .Rows(0).Item("i").ToString
                txtU11.Text = .Rows(0).Item("j").ToString
                txtU12.Text = .Rows(0).Item("k").ToString
                dtU1.Value = Str2date(.Rows(0).Item("l").ToString)
                ' The credit value is shown only when cb1's selected value is "0821"; otherwise
                ' the field is blanked.
                If cb1.SelectedValue = "0821" Then
                    txtU13.Text = .Rows(0).Item("o").ToString
                Else
                    txtU13.Text = ""
                End If
                txtU23.Text = .Rows(0).Item("e").ToString & " / " & .Rows(0).Item("f").ToString
                dtU5.Value = Str2date(.Rows(0).Item("g").ToString)
                txtU24.Text = .Rows(0).Item("m").ToString
                txtU25.Text = .Rows(0).Item("n").ToString
                txtOldGol.Text = .Rows(0).Item("p").ToString

                ' Finds the current grade name in tGol and selects the row after it, so tGol's row
                ' order defines the proposed grade. The current grade must not be the last row.
                For i = 0 To tGol.Rows.Count - 1
                    If tGol(i).Item("b").ToString = .Rows(0).Item("f").ToString Then
                        cbGol.Text = tGol(i + 1).Item("b").ToString
                        Exit For
                    End If
                Next
                ' CariAtasan runs only after all the fields above are filled.
                CariAtasan(xNp)
            End With
        End If
    End Sub


    ''' <summary>
    ''' Calls LoadNew only with exactly 18 characters, in add or edit mode (btnUt disabled) and
    ''' while y is True, which only btnUt_Click sets.
    ''' </summary>
    Private Sub tcallnip_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tCallnip.TextChanged
        If Len(tCallnip.Text) = 18 And btnUt.Enabled = False And y = True Then
            LoadNew(tCallnip.Text)
        End If

    End Sub

    ''' <summary>
    ''' Derives the proposed grade name, the service time up to the period date and the resulting
    ''' salary. xMK_null is the number of years deducted: 6 when moving from a grade starting "1" to
    ''' "21", 5 when moving from "2" to "31", and 0 otherwise.
    ''' </summary>
    Private Sub CariGolBaru(ByVal kdGol As String)

        txtPkt.Text = FindValue(tGol, "a = '" & kdGol & "'", 2)
        txtU26.Text = txtPkt.Text & " / " & cbGol.Text
        Dim xMK_null As Integer = 0
        If Mid(txtOldGol.Text, 1, 1) = "1" And cbGol.SelectedValue = "21" Then
            xMK_null = 6
        ElseIf Mid(txtOldGol.Text, 1, 1) = "2" And cbGol.SelectedValue = "31" Then
            xMK_null = 5
        End If

        ' Service runs from dtU5 (the current grade's start, set in LoadNew) to dtU6 (the period
        ' date from cb0). From 2019-04-01 to 2024-10-01 is 66 months, giving Thn 5 and Bln 6.
        Dim Thn As Integer = DateDiff(DateInterval.Month, dtU5.Value, dtU6.Value) \ 12
        Dim Bln As Integer = DateDiff(DateInterval.Month, dtU5.Value, dtU6.Value)

        Bln = Bln Mod 12

        txtU27.Text = Thn
        txtU28.Text = Bln
        txtU29.Text = xMK_null
        txtU30.Text = 0
        ' Months carry into years once. With txtU25 = 8 and Bln = 6, totblnt is 14, so txtU32
        ' becomes 2 and txtU31 gains one extra year. With txtU24 = 10, Thn = 5 and no deduction,
        ' txtU31 becomes 16. txtU30 is fixed at 0.
        Dim totblnt As Integer = Desimal(txtU25.Text) + Desimal(txtU28.Text) - Desimal(txtU30.Text)
        If totblnt > 11 Then
            txtU32.Text = totblnt - 12
            txtU31.Text = Desimal(txtU24.Text) + Desimal(txtU27.Text) - Desimal(txtU29.Text) + 1
        Else
            txtU32.Text = totblnt
            txtU31.Text = Desimal(txtU24.Text) + Desimal(txtU27.Text) - Desimal(txtU29.Text)
        End If
        txtU14.Text = txtU31.Text
        txtU15.Text = txtU32.Text
        ' The salary is looked up in tGaji by the new grade code and the computed years, reading
        ' column index 2.
        txtU16.Text = FindValue(tGaji, "a = '" & kdGol & "' AND b = '" & txtU14.Text & "'", 2)
    End Sub

    ''' <summary>
    ''' Any error in the recalculation is discarded, and the fields keep their previous values.
    ''' </summary>
    Private Sub cbGol_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbGol.SelectedIndexChanged
        Try
            CariGolBaru(cbGol.SelectedValue)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' True is browse mode: add, edit and delete are enabled, while save, cancel and search are
    ''' disabled. False is the reverse. Other handlers read btnUt.Enabled = False as meaning that
    ''' adding or editing is under way.
    ''' </summary>
    Private Sub SetBtnDetil(ByVal Aktive As Boolean)
        btnUt.Enabled = Aktive
        btnUu.Enabled = Aktive
        btnUs.Enabled = Not Aktive
        btnUb.Enabled = Not Aktive
        btnUh.Enabled = Aktive
        btnUr.Enabled = Not Aktive
    End Sub

    ''' <summary>
    ''' Toggles MYt indexes 1–32 only; index 0 keeps its current state.
    ''' </summary>
    Private Sub LockDetil(ByVal rOnly As Boolean)
        For i As Integer = 1 To 32
            MYt(i).ReadOnly = rOnly
        Next
    End Sub

    ''' <summary>
    ''' Blanks MYt 0–32 and the three helper fields. It is called after rejections and whenever a
    ''' load returns no rows.
    ''' </summary>
    Private Sub KosongDetil()
        For i As Integer = 0 To 32
            MYt(i).Text = ""
        Next
        tCallnip.Text = ""
        txtOldGol.Text = ""
        txtKdUnor.Text = ""
    End Sub

    ''' <summary>
    ''' Loads every type '076' row with status above 1 for the period in cb0.Text, joined to its
    ''' proposal for decree number and date. Users with authority "020301" see all units; others see
    ''' only units whose code starts with unit.
    ''' </summary>
    Private Sub LoadSemua()
        tDetil = New DataTable
        Dim sSQL As String
        If CekOtoritas(Pengguna(1), "020301") Then
            sSQL = "SELECT a.kar_id as a,a.kar_id_mts as b,a.kar_nip as c,a.kar_nama as d,a.kar_jab as e," _
           & "a.kar_unor as f,a.kar_gol as g,(SELECT nm_pharga from phargaan where kd_pharga = a.kar_tipe) as h,a.kar_sa1 as i," _
           & "a.kar_sa2 as j,a.kar_sa3 as k,a.kar_sa4 as l,a.kar_sa5 as m,a.kar_sa6 as n,a.kar_sa7 as o,b.stat_nam as p,a.kar_ket as q," _
           & "x.usul_nosk as r, x.usul_tglsk as s, a.kar_nokar as t, a.kar_tgl as u " _
           & "FROM mts_kartu a , mts_stat b,mts_usul x WHERE a.kar_stat = b.stat_id And a.kar_id_mts = x.usul_id And kar_jns = '076' " _
           & "AND x.usul_periode = @p0" _
           & " AND a.kar_stat > 1 ORDER BY a.kar_stat,x.usul_tglsk,x.usul_idunitor"
        Else

            sSQL = "SELECT a.kar_id as a,a.kar_id_mts as b,a.kar_nip as c,a.kar_nama as d,a.kar_jab as e," _
           & "a.kar_unor as f,a.kar_gol as g,(SELECT nm_pharga from phargaan where kd_pharga = a.kar_tipe) as h,a.kar_sa1 as i," _
           & "a.kar_sa2 as j,a.kar_sa3 as k,a.kar_sa4 as l,a.kar_sa5 as m,a.kar_sa6 as n,a.kar_sa7 as o,b.stat_nam as p,a.kar_ket as q," _
           & "x.usul_nosk as r, x.usul_tglsk as s, a.kar_nokar as t, a.kar_tgl as u " _
           & "FROM mts_kartu a , mts_stat b,mts_usul x WHERE a.kar_stat = b.stat_id And a.kar_id_mts = x.usul_id And kar_jns = '076' " _
           & "AND x.usul_periode = @p0 AND a.kar_stat > 1 AND x.usul_idunitor LIKE '" & unit & "%' " _
           & "ORDER BY a.kar_stat,x.usul_tglsk,x.usul_idunitor"
        End If
        ' The period filter compares against cb0's displayed text.
        SetTabelPG(tDetil, sSQL, cb0.Text)
        ' AllData = True makes setBindingDet also bind columns t and u, which only this query
        ' returns.
        AllData = True
        If tDetil.Rows.Count <> 0 Then
            sDetil = New BindingSource
            setBindingDet(True)
            Me.Text = "Menampilkan Data Usul Penghargaan Sejumlah: " & grdDetil.RowCount
        Else
            Me.Text = "Menampilkan Data Usul Penghargaan Sejumlah: ---"
            sDetil = New BindingSource
            setBindingDet(False)
            KosongDetil()
        End If

    End Sub

    ''' <summary>
    ''' Loads the rows of the one proposal whose id is in txt0, with no status filter. AllData is
    ''' False because this query has no t or u columns to bind.
    ''' </summary>
    Public Sub LoadDetil()
        tDetil = New DataTable
        Dim sSQL As String
        sSQL = "SELECT a.kar_id as a,a.kar_id_mts as b,a.kar_nip as c,a.kar_nama as d,a.kar_jab as e," _
       & "a.kar_unor as f,a.kar_gol as g,(SELECT nm_pharga from phargaan where kd_pharga = a.kar_tipe) as h,a.kar_sa1 as i," _
       & "a.kar_sa2 as j,a.kar_sa3 as k,a.kar_sa4 as l,a.kar_sa5 as m,a.kar_sa6 as n,a.kar_sa7 as o,b.stat_nam as p,a.kar_ket as q " _
       & "FROM mts_kartu a , mts_stat b WHERE a.kar_stat = b.stat_id AND kar_id_mts = '" & Kutip(txt0.Text) & "'"

        SetTabelPG(tDetil, sSQL)
        AllData = False
        If tDetil.Rows.Count <> 0 Then
            sDetil = New BindingSource
            setBindingDet(True)
        Else
            sDetil = New BindingSource
            setBindingDet(False)
            KosongDetil()
        End If
    End Sub

    ''' <summary>
    ''' Removes every binding before adding new ones, because adding a second binding to the same
    ''' property of a control throws. Passing False leaves the controls unbound and the grid empty.
    ''' </summary>
    Private Sub setBindingDet(ByVal Nyambung As Boolean)
        For i As Integer = 0 To 7
            MYt(i).DataBindings.Clear()
            If i < 7 Then
                sa(i).DataBindings.Clear()
            End If
        Next
        sa7.DataBindings.Clear()
        txtU8.DataBindings.Clear()
        txStat.DataBindings.Clear()
        dtU0.DataBindings.Clear()
        txTipe.DataBindings.Clear()

        sDetil.DataSource = Nothing
        grdDetil.DataSource = Nothing

        If Nyambung = True Then
            sDetil.DataSource = tDetil
            grdDetil.DataSource = sDetil
            txtU0.DataBindings.Add(New Binding("Text", sDetil, "a", True))
            txtU1.DataBindings.Add(New Binding("Text", sDetil, "c", True))
            txtU2.DataBindings.Add(New Binding("Text", sDetil, "d", True))
            txtU3.DataBindings.Add(New Binding("Text", sDetil, "e", True))
            txtU7.DataBindings.Add(New Binding("Text", sDetil, "f", True))
            txtU6.DataBindings.Add(New Binding("Text", sDetil, "g", True))
            txTipe.DataBindings.Add(New Binding("Text", sDetil, "h", True))
            sa0.DataBindings.Add(New Binding("Text", sDetil, "i", True))
            sa1.DataBindings.Add(New Binding("Text", sDetil, "j", True))
            sa2.DataBindings.Add(New Binding("Text", sDetil, "k", True))
            sa3.DataBindings.Add(New Binding("Text", sDetil, "l", True))
            sa4.DataBindings.Add(New Binding("Text", sDetil, "m", True))
            sa5.DataBindings.Add(New Binding("Text", sDetil, "n", True))
            sa6.DataBindings.Add(New Binding("Text", sDetil, "o", True))
            txStat.DataBindings.Add(New Binding("Text", sDetil, "p", True))
            sa7.DataBindings.Add(New Binding("Text", sDetil, "q", True))
            If AllData = True Then
                txtU8.DataBindings.Add(New Binding("Text", sDetil, "t", True))
                ' When the date column is null, dtU0 shows the current time.
                dtU0.DataBindings.Add(New Binding("Value", sDetil, "u", True, DataSourceUpdateMode.OnValidation, Now))
            End If
            MyHeader(grdDetil, "Detil")
        End If
    End Sub

    ''' <summary>
    ''' Tmb True inserts a new row with type '076' and status 1; False updates the row whose id is
    ''' in MYt(0). The update leaves kar_tipe and kar_stat unchanged and reads position and grade
    ''' from MYt(3) and MYt(6). The insert reads them from MYt(17) and MYt(8) and takes the type
    ''' from cbGol.SelectedValue.
    ''' </summary>
    Public Sub SimpanDetil(ByVal Tmb As Boolean)
        Dim sSQL As String = ""
        If Tmb Then
            sSQL = "INSERT INTO mts_kartu (kar_id_mts,kar_nip,kar_nama,kar_jns,kar_sa1,kar_sa2," _
                                       & "kar_sa3,kar_sa4,kar_sa5,kar_sa6,kar_sa7,kar_tipe,kar_jab,kar_unor,kar_gol,kar_creaby,kar_creadt,kar_stat) " _
                   & "VALUES ('" & Kutip(txt0.Text) & "','" & Kutip(MYt(1).Text) & "','" & Kutip(MYt(2).Text) & "','076','" _
                   & Kutip(sa(0).Text) & "','" & Kutip(sa(1).Text) & "','" & Kutip(sa(2).Text) & "','" & Kutip(sa(3).Text) & "','" _
                   & Kutip(sa(4).Text) & "','" & Kutip(sa(5).Text) & "','" & Kutip(sa(6).Text) & "','" & Kutip(cbGol.SelectedValue) & "','" & Kutip(MYt(17).Text) & "','" _
                   & Kutip(MYt(7).Text) & "','" & Kutip(MYt(8).Text) & "','" & Pengguna(1) & "','" _
                   & Format(Now(), "yyyy-MM-dd") & "',1)"
        Else
            sSQL = "UPDATE mts_kartu SET kar_id_mts = '" & Kutip(txt0.Text) & "', kar_nip = '" & Kutip(MYt(1).Text) & "', kar_nama = '" & Kutip(MYt(2).Text) _
                 & "', kar_jns = '076', kar_sa1 = '" & Kutip(sa(0).Text) & "', kar_sa2 = '" & Kutip(sa(1).Text) & "', kar_sa3 = '" _
                 & Kutip(sa(2).Text) & "', kar_sa4 = '" & Kutip(sa(3).Text) & "', kar_sa5 = '" & Kutip(sa(4).Text) & "', kar_sa6 = '" _
                 & Kutip(sa(5).Text) & "', kar_sa7 = '" & Kutip(sa(6).Text) & "', kar_jab = '" & Kutip(MYt(3).Text) & "', kar_unor = '" _
                 & Kutip(MYt(7).Text) & "', kar_gol = '" & Kutip(MYt(6).Text) & "', kar_updtby = '" & Pengguna(1) & "', kar_updtdt = '" _
                 & Format(Now(), "yyyy-MM-dd") & "' WHERE kar_id = '" & Kutip(MYt(0).Text) & "'"
        End If
        Eksekusi(sSQL)
    End Sub

    ''' <summary>
    ''' The button caption holds the state. "Tampilkan Semua" switches to the period-wide list and
    ''' disables the proposal panels; the other caption restores the panels and empties the detail
    ''' view.
    ''' </summary>
    Private Sub btnTampil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTampil.Click
        Cursor = Cursors.WaitCursor
        If btnTampil.Text = "Tampilkan Semua" Then
            btnTampil.Text = "Tampilkan Usulan"
            pCtrl.Enabled = False
            LoadSemua()
            pUsulTop.Enabled = False
            grdUsul.Enabled = False
            If grdDetil.Rows.Count <> 0 Then
                lblFile.Text = "Jumlah PNS usulan Satyalancana " & grdDetil.Rows.Count
            Else
                lblFile.Text = ""
            End If
        Else
            btnTampil.Text = "Tampilkan Semua"
            pUsulTop.Enabled = True
            grdUsul.Enabled = True
            pCtrl.Enabled = True
            tDetil = New DataTable
            setBindingDet(False)
            KosongDetil()
            lblFile.Text = ""
        End If
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Column 4 takes the width left after 1100 pixels, but never less than its minimum; a
    ''' 1500-pixel grid gives it 400.
    ''' </summary>
    Private Sub pBot_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles pBot.Resize
        SetGridPos(pBot, grdDetil)
        If grdDetil.RowCount <> 0 Then
            grdDetil.Columns(4).Width = Math.Max(grdDetil.Columns(4).MinimumWidth, grdDetil.Width - 1100)
        End If
    End Sub

    ''' <summary>
    ''' Works only in add or edit mode. With 18 characters in txtU1 it fills identity, position,
    ''' unit and grade from the staff table, then calls LoadNew even if no row was found. Otherwise
    ''' it opens frmBantu with Jendela and Cari set and disables this form. Errors are discarded.
    ''' </summary>
    Private Sub btnUr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUr.Click
        If btnUt.Enabled = False Then
            Dim sTbl As New DataTable
            Dim sSQL As String = ""
            Try
                If Len(txtU1.Text) = 18 Then
                    sTbl = New DataTable
                    sSQL = "SELECT a.pns_pnsnip as a,fullname(a.pns_glrdpn,a.pns_pnsnam,a.pns_glrblk) as b," & vbCrLf _
                    & "                        a.jab as c,a.pns_unitor as d,a.nminsduk as e,(SELECT x.nm_pkt from golru x WHERE x.kd_gol = a.pns_golru) as f," & vbCrLf _
                    & "                        nm_gol as g,pns_tmtgol as h FROM dukpns a WHERE a.pns_pnsnip = '" & Kutip(txtU1.Text) & "'"
                    SetTabelPG(sTbl, sSQL)
                    If sTbl.Rows.Count > 0 Then
                        With sTbl
                            MYt(1).Text = .Rows(0).Item("a")
                            MYt(2).Text = .Rows(0).Item("b")
                            MYt(17).Text = .Rows(0).Item("c")
                            txtKdUnor.Text = .Rows(0).Item("d")
                            MYt(7).Text = .Rows(0).Item("e")
                            MYt(8).Text = .Rows(0).Item("f") & " / " & .Rows(0).Item("g")
                            dtU0.Value = Str2date(.Rows(0).Item("h"))
                        End With
                    End If
                    LoadNew(MYt(1).Text)
                Else
                    Jendela = "UsulKP"
                    Cari = "01"
                    frmBantu.Show()
                    Me.Enabled = False
                    txtU1.Focus()
                End If
            Catch ex As Exception
                sTbl = Nothing
            End Try
        Else
            MsgBox("Klik tambah atau ubah terlebih dahulu!!!", 0 & 16, "GAGAL")
        End If
    End Sub

    ''' <summary>
    ''' Starts adding a nominee. It requires at least one proposal row and statU "1", then clears
    ''' the fields and sets y True so that btnUs runs the full checks and inserts.
    ''' </summary>
    Private Sub btnUt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUt.Click
        tCallnip.Text = ""
        btnAtasan.Enabled = True
        If grdUsul.RowCount <> 0 Then
            If statU.Text = "1" Then
                SetBtnDetil(False)
                LockDetil(False)
                KosongDetil()
                y = True
                txtU1.Focus()
            Else
                MsgBox("Maaf data sudah terkirim !")
            End If
        Else
            MsgBox("Tambahkan Usulan Terlebih dahulu", MsgBoxStyle.Information, "Usulan Belum Tersedia")
        End If
    End Sub

    ''' <summary>
    ''' Starts editing the selected nominee. It requires detail rows and statU "1", keeps the field
    ''' contents and sets y False so that btnUs skips the eligibility checks and updates.
    ''' </summary>
    Private Sub btnUu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUu.Click
        btnAtasan.Enabled = True
        tCallnip.Text = ""
        If grdDetil.RowCount <> 0 Then
            If statU.Text = "1" Then
                SetBtnDetil(False)
                LockDetil(False)
                y = False
                txtU1.Focus()
            Else
                MsgBox("Maaf data sudah terkirim !")
            End If
        Else
            MsgBox("Klik Tambah untuk menambahkan PNS baru", MsgBoxStyle.Information, "Data Belum Tersedia")
        End If
    End Sub

End Class
