Imports MySql.Data.MySqlClient

Partial Public Class frm23_Penghargaan
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Doubles each single quote so the text can sit inside a quoted SQL literal.
    ''' </summary>
    Private Function AmanSql(ByVal s As String) As String
        Return Replace(s, "'", "''")
    End Function

    ''' <summary>
    ''' Loads this form's batches: those of kind '076' still at status 1. Users holding right
    ''' "020901" see every unit, and others only batches whose usul_idunitor starts with unit. The
    ''' newest decree date comes first.
    ''' </summary>
    Sub LoadUsul()
        Dim c As String
        If CekOtoritas(Pengguna(1), "020901") = True Then
            ' Eleven columns are selected, and MyHeader("Usul") styles columns 0 to 10, so the
            ' select list and that method must change together. Bindings and filters name the
            ' columns by letter; h is the decree year that BtnS, BtnB and BtnH filter on with cb0.
            c = "SELECT usul_id,usul_nosk,usul_tglsk,refusul_name,stat_nam, usul_jml," & _
            "usul_idjenis, extract(year from usul_tglsk) as h, usul_stat, usul_unitor, usul_idunitor " & _
            "FROM mts_usul a, mts_refusul b, mts_stat x WHERE a.usul_idjenis = b.refusul_id " & _
            "And a.usul_stat = x.stat_id AND usul_idjenis = '076' AND usul_stat = 1 " & _
            "order by usul_stat, usul_tglsk DESC"

        Else
            c = "SELECT usul_id,usul_nosk,usul_tglsk,refusul_name,stat_nam, usul_jml," & _
            "usul_idjenis, extract(year from usul_tglsk) as h, usul_stat, usul_unitor, usul_idunitor " & _
            "FROM mts_usul a, mts_refusul b, mts_stat x WHERE a.usul_idjenis = b.refusul_id " & _
            "And a.usul_stat = x.stat_id AND usul_idjenis = '076' AND usul_stat = 1 " & _
            "AND a.usul_idunitor LIKE '" & unit & "%' order by usul_stat, usul_tglsk DESC"
        End If
        tUsul = New DataTable
        SetTabel(tUsul, c, "sebelas")
        ' setBinding binds txt0 before LoadDetil runs, so LoadDetil reads the id of the first
        ' batch.
        If tUsul.Rows.Count <> 0 Then
            sUsul = New BindingSource
            setBinding(True)
            LoadDetil()
        Else
            ' With no batches, sUsul is not replaced. The batch bindings are dropped, the grid is
            ' emptied and the batch fields are cleared.
            setBinding(False)
            KosongUsul()
        End If
    End Sub

    ''' <summary>
    ''' Column indexes are fixed. The "Usul" layout expects the eleven batch columns, and any other
    ''' value expects the card table: columns 0 to 16 from LoadDetil, or 0 to 20 from LoadSemua.
    ''' AllData must match the table bound to the grid, or columns 17 to 20 will not exist.
    ''' </summary>
    Private Sub MyHeader(ByVal myGrd As DataGridView, ByVal Jen As String)
        With myGrd
            If Jen = "Usul" Then
                .Columns(0).Visible = False
                .Columns(1).HeaderText = "Nomor"
                .Columns(1).Width = 100
                .Columns(2).HeaderText = "Tanggal"
                .Columns(2).Width = 70
                .Columns(3).Visible = False
                .Columns(4).HeaderText = "Status"
                .Columns(4).Width = 70
                .Columns(5).Visible = False
                .Columns(6).Visible = False
                .Columns(7).Visible = False
                .Columns(8).Visible = False
                .Columns(9).HeaderText = "Unit/Perangkat Daerah"
                .Columns(9).Width = 150
                .Columns(9).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .Columns(10).Visible = False
            Else
                .Columns(0).Visible = False
                .Columns(1).Visible = False
                .Columns(2).HeaderText = "NIP"
                .Columns(2).Width = 120
                .Columns(3).HeaderText = "Nama"
                .Columns(3).Width = 150
                .Columns(4).HeaderText = "Jabatan"
                .Columns(4).Width = 250
                .Columns(4).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .Columns(5).HeaderText = "Unit Kerja"
                .Columns(5).Width = 250
                .Columns(5).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .Columns(6).HeaderText = "Golongan"
                .Columns(6).Width = 100
                .Columns(7).Visible = False
                .Columns(8).Visible = False
                .Columns(9).Visible = False
                .Columns(10).Visible = False
                .Columns(11).Visible = False
                .Columns(12).Visible = False
                .Columns(13).Visible = False
                .Columns(14).Visible = False
                .Columns(15).Width = 100
                .Columns(15).HeaderText = "Status"
                .Columns(16).Width = 200
                .Columns(16).HeaderText = "Alasan"
                .Columns(16).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                ' Columns r to u (17 to 20) exist only in LoadSemua's result. r is hidden, and s,
                ' t and u get their headers.
                If AllData = True Then
                    .Columns(17).Visible = False
                    .Columns(18).Width = 100
                    .Columns(18).HeaderText = "Tgl Usul"
                    .Columns(19).Width = 100
                    .Columns(19).HeaderText = "No Sertifikat"
                    .Columns(20).Width = 70
                    .Columns(20).HeaderText = "Tgl Sertifikat"
                End If
            End If
        End With
        GridColor(myGrd, Color.FromArgb(50, 103, 158), Color.FromArgb(198, 214, 232), Color.SteelBlue)
    End Sub

    ''' <summary>
    ''' MYt and sa are filled before LoadUsul, because LoadUsul leads through LoadDetil to
    ''' setBindingDet and KosongDetil, which index both arrays. sa holds seven boxes; sa7 is handled
    ''' by name.
    ''' </summary>
    Private Sub frm23_Penghargaan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadStat()
        MYt = {txtU0, txtU1, txtU2, txtU3, txtU4, txtU5, txtU6, txtU7}
        sa = {sa0, sa1, sa2, sa3, sa4, sa5, sa6}
        myChk = {Chk0, Chk1, Chk2, Chk3, Chk4, Chk5, Chk6}
        Bro = {Bro0, Bro1, Bro2, Bro3, Bro4, Bro5, Bro6}
        Upl = {Up0, Up1, Up2, Up3, Up4, Up5, Up6}
        Pre = {Prev0, Prev1, Prev2, Prev3, Prev4, Prev5, Prev6}
        ' The year list runs from four years before ThSekarang to one after, six entries. With
        ' ThSekarang = N it holds N-4 through N+1.
        For I As Integer = ThSekarang - 4 To ThSekarang + 1
            cb0.Items.Add(I.ToString)
        Next
        cb0.Text = ThSekarang.ToString

        'Tampilkan tabel
        LoadUsul()
        SetBtnUsul(True)
        SetBtnDetil(True)
        LockUsul(True)
        LockDetil(True)
        Jendela = "Penghargaan"
        AturChek()
        ' The admin panel shows only for users with right "020901". btnTampil later enables or
        ' disables it.
        If CekOtoritas(Pengguna(1), "020901") = True Then
            pAdmin.Visible = True
        Else
            pAdmin.Visible = False
        End If
    End Sub

#Region "Usul"
    ''' <summary>
    ''' Aktive True is browse mode: add, edit, delete, print and send are on, and save and cancel
    ''' are off. False reverses this for editing.
    ''' </summary>
    Private Sub SetBtnUsul(ByVal Aktive As Boolean)
        BtnT.Enabled = Aktive
        BtnU.Enabled = Aktive
        BtnS.Enabled = Not (Aktive)
        BtnB.Enabled = Not (Aktive)
        BtnH.Enabled = Aktive
        BtnC.Enabled = Aktive
        BtnK.Enabled = Aktive
    End Sub

    ''' <summary>
    ''' The batch grid is usable only while the fields are locked, so the current batch cannot
    ''' change in the middle of an edit.
    ''' </summary>
    Private Sub LockUsul(ByVal rOnly As Boolean)
        txt1.ReadOnly = rOnly
        dt0.Enabled = Not (rOnly)
        grdUsul.Enabled = rOnly
    End Sub

    ''' <summary>
    ''' txt0 is not cleared, so the id of the batch in view stays until a reload.
    ''' </summary>
    Private Sub KosongUsul()
        txt1.Text = ""
        txt2.Text = ""
        dt0.Value = Now
    End Sub

    ''' <summary>
    ''' Nyambung False drops the batch bindings, empties the grid and returns. True rebinds to tUsul
    ''' through sUsul, which LoadUsul creates before calling.
    ''' </summary>
    Private Sub setBinding(ByVal Nyambung As Boolean)
        If Nyambung = False Then
            txt0.DataBindings.Clear()

            txt1.DataBindings.Clear()
            txt2.DataBindings.Clear()
            statU.DataBindings.Clear()
            grdUsul.DataSource = Nothing
            ' Rows.Clear runs after the data source is removed, because a bound grid does not
            ' accept it.
            grdUsul.Rows.Clear()
            Exit Sub
        End If
        txt0.DataBindings.Clear()
        txt1.DataBindings.Clear()
        txt2.DataBindings.Clear()
        statU.DataBindings.Clear()
        dt0.DataBindings.Clear()

        sUsul.DataSource = tUsul
        grdUsul.DataSource = sUsul
        txt0.DataBindings.Add(New Binding("Text", sUsul, "a", True))
        txt1.DataBindings.Add(New Binding("Text", sUsul, "b", True))
        txt2.DataBindings.Add(New Binding("Text", sUsul, "g", True))
        ' statU carries the batch status (column i). BtnH and BtnK check it for "1".
        statU.DataBindings.Add(New Binding("Text", sUsul, "i", True))
        dt0.DataBindings.Add(New Binding("Value", sUsul, "c", True))
        MyHeader(grdUsul, "Usul")
    End Sub

    ''' <summary>
    ''' Tmb True inserts a batch of kind '076' at status 1, stamped with the user, the unit code
    ''' Pengguna(4) and the name InsDuk returns for it. False updates the number and date and puts
    ''' the batch back at status 1.
    ''' </summary>
    Sub SimpanUsul(ByVal Tmb As Boolean)
        Dim Snow As String = ""
        Dim Medan As String = InsDuk(Pengguna(4))
        If Tmb = True Then
            Snow = "INSERT INTO mts_usul (usul_nosk,usul_tglsk,usul_idjenis,usul_stat,creaby,creadt,usul_idunitor,usul_unitor) VALUES " & _
            "('" & AmanSql(txt1.Text) & "','" & Format(dt0.Value, "yyyy-MM-dd") & "','076',1,'" & Pengguna(1) & "','" & Format(Now, "yyyy-MM-dd") & "','" & Pengguna(4) & "','" & Medan & "')"
        Else
            Snow = "UPDATE mts_usul SET usul_nosk = '" & AmanSql(txt1.Text) & "', " & _
            "usul_tglsk = '" & Format(dt0.Value, "yyyy-MM-dd") & "', usul_stat = 1, " & _
            "updtby = '" & Pengguna(1) & "', " & _
            "updtdt = '" & Format(Now, "yyyy-MM-dd") & "' " & _
            "WHERE usul_id = " & txt0.Text
            ' Every card of the batch is set back to status 1 before the batch row is written, so
            ' cards and batch stay at the same status.
            Eksekusi("UPDATE mts_kartu SET kar_stat = 1 WHERE kar_id_mts = " & txt0.Text)
        End If
        Eksekusi(Snow)
    End Sub

    ''' <summary>
    ''' CekJadwal("076") must return True for a new batch to start. x True makes BtnS insert.
    ''' </summary>
    Private Sub BtnT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnT.Click
        If CekJadwal("076") = False Then
            Exit Sub
        End If
        SetBtnUsul(False)
        LockUsul(False)
        KosongUsul()
        x = True
        txt1.Focus()
    End Sub

    ''' <summary>
    ''' Editing needs the same CekJadwal check and a batch in the grid. x False makes BtnS update
    ''' the batch in txt0.
    ''' </summary>
    Private Sub BtnU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnU.Click
        If CekJadwal("076") = False Then
            Exit Sub
        End If
        If grdUsul.RowCount = 0 Then
            MsgBox("Klik Tambah untuk menambahkan usulan baru", MsgBoxStyle.Information, "Data Belum Tersedia")
        Else
            SetBtnUsul(False)
            LockUsul(False)
            x = False
            txt1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' An empty number stops the save. After saving, the list is reloaded and filtered to batches
    ''' whose decree year h equals cb0, so a batch dated in another year drops from view.
    ''' </summary>
    Private Sub BtnS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnS.Click
        If txt1.Text = "" Then
            MsgBox("Nomor Pengantar tidak boleh kosong !", MsgBoxStyle.Information)
            txt1.Focus()
        Else
            SetBtnUsul(True)
            LockUsul(True)
            SimpanUsul(x)
            x = False
            LoadUsul()
            sUsul.Filter = "h = '" & cb0.Text & "'"
        End If
    End Sub

    ''' <summary>
    ''' Cancel reloads to undo unsaved edits. The filter is set only when rows exist, since sUsul is
    ''' not replaced when the list is empty.
    ''' </summary>
    Private Sub BtnB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnB.Click
        SetBtnUsul(True)
        LockUsul(True)
        x = False
        LoadUsul()
        If tUsul.Rows.Count = 0 Then Exit Sub
        sUsul.Filter = "h = '" & cb0.Text & "'"
    End Sub

    ''' <summary>
    ''' Only an unsent batch (statU "1") can be deleted, and an empty statU means no batch is
    ''' selected. The batch row goes first, then every card that points to it.
    ''' </summary>
    Private Sub BtnH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnH.Click
        If statU.Text = "1" Then
            If MsgBox("Konvirmasi data : " & txt1.Text & " akan dihapus ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "KONVIRMASI PENGHAPUSAN") = MsgBoxResult.Yes Then
                Eksekusi("DELETE FROM mts_usul WHERE usul_id = " & txt0.Text)
                Eksekusi("DELETE FROM mts_kartu WHERE kar_id_mts = @p0", CInt(txt0.Text))
            End If
        ElseIf statU.Text = "" Then
            MsgBox("Data tidak ada")
        Else
            MsgBox("Maaf data yang sudah terkirim tidak dapat dihapus")
        End If
        LoadUsul()
        If tUsul.Rows.Count = 0 Then Exit Sub
        sUsul.Filter = "h = '" & cb0.Text & "'"
    End Sub

    ''' <summary>
    ''' Sends only an unsent batch that has at least one card, and both the batch and its cards move
    ''' to status 2. And evaluates both sides, so tDetil must hold a table.
    ''' </summary>
    Private Sub BtnK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnK.Click
        If statU.Text = "1" And tDetil.Rows.Count <> 0 Then
            If MsgBox("Konvirmasi data : " & txt1.Text & " akan dikirim ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "KONVIRMASI PENGIRIMAN") = MsgBoxResult.Yes Then
                Eksekusi("UPDATE mts_usul SET usul_stat = 2 WHERE usul_id = " & txt0.Text)
                Eksekusi("UPDATE mts_kartu SET kar_stat = 2 WHERE kar_id_mts = " & txt0.Text)
            End If
        Else
            MsgBox("Maaf data sudah terkirim/silahkan isi detail usulan")
        End If
        LoadUsul()
    End Sub

    ''' <summary>
    ''' Needs cards in the grid. Pracetak gets the name (column 3, d) of the first card, the card
    ''' count, column k of the current batch, the award title, and the batch number and date.
    ''' ListPrint then fills temp2 before this form hides and frmProofUsul opens.
    ''' </summary>
    Private Sub BtnC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnC.Click
        If grdDetil.RowCount <> 0 And tDetil.Rows.Count <> 0 Then
            Dim myUnit = CType(sUsul.Current, DataRowView)("k").ToString
            Pracetak(tDetil.Rows(0)(3).ToString, tDetil.Rows.Count, myUnit, "Penghargaan Satyalancana", txt1.Text, dt0.Value)
            ListPrint()
            Jendela = "Penghargaan"
            Me.Hide()
            frmProofUsul.Show()
        Else
            MsgBox("Maaf data belum dikirim/sudah diproses !")
        End If
    End Sub
#End Region
#Region "Detil"
    ''' <summary>
    ''' Moving through the batch grid changes the bound txt0, so the card list follows the selected
    ''' batch.
    ''' </summary>
    Private Sub txt0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt0.TextChanged
        LoadDetil()
    End Sub

    ''' <summary>
    ''' temp2 is emptied and then gets one row per grid row. e is the running number I+1; f is the
    ''' name (cell 3), a line break, a slash and the NIP (cell 2); then come cells 4, 5 and 7
    ''' (position, unit, award type). The third row, for example, gets e = "3".
    ''' </summary>
    Private Sub ListPrint()
        EntryData("DELETE FROM temp2")
        With grdDetil
            ' Rows are read from the grid, so they print in the order the grid shows them. With no
            ' rows x is -1 and nothing is inserted.
            Dim x As Integer = .RowCount - 1
            Dim They As String
            For I As Integer = 0 To x
                They = "INSERT INTO temp2(b,c,d,e,f,g,h,i) " & _
                "VALUES('Nomor " & AmanSql(txt1.Text) & "','Tanggal " & AmanSql(SebutTanggal(dt0.Value)) & "','PENGHARGAAN SATYALANCANA KARYA SATYA','" & CType(I + 1, String) & "','" & AmanSql(Convert.ToString(.Item(3, I).Value)) & vbCrLf & "/" & AmanSql(Convert.ToString(.Item(2, I).Value)) & "','" & AmanSql(Convert.ToString(.Item(4, I).Value)) & "','" & AmanSql(Convert.ToString(.Item(5, I).Value)) & "','" & AmanSql(Convert.ToString(.Item(7, I).Value)) & "')"
                EntryData(They)
            Next

        End With
    End Sub


    'Lock and Button Aktive
    Private Sub SetBtnDetil(ByVal Aktive As Boolean)
        ' Edit mode (Aktive False) also enables grpKartu, alongside save, cancel and search.
        btnUt.Enabled = Aktive
        btnUu.Enabled = Aktive
        btnUs.Enabled = Not (Aktive)
        btnUb.Enabled = Not (Aktive)
        btnUh.Enabled = Aktive
        btnUr.Enabled = Not (Aktive)
        grpKartu.Enabled = Not (Aktive)
    End Sub

    ''' <summary>
    ''' The card grid is usable only while the fields are locked, so the current card cannot change
    ''' during an edit.
    ''' </summary>
    Private Sub LockDetil(ByVal rOnly As Boolean)
        For I As Integer = 1 To 7
            MYt(I).ReadOnly = rOnly
        Next
        grdDetil.Enabled = rOnly
    End Sub

    ''' <summary>
    ''' sa has seven boxes against eight in MYt, hence the I &lt; 7 guard; sa7 is left as it is.
    ''' </summary>
    Private Sub KosongDetil()
        For I As Integer = 0 To 7
            MYt(I).Text = ""
            If I < 7 Then
                sa(I).Text = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Loads every card of kind '076' past status 1 whose batch decree year equals cb0, across
    ''' batches. Right "020301" sees all units, and others only batches whose usul_idunitor starts
    ''' with unit. Columns r to u add the batch number and date and the card number and date.
    ''' </summary>
    Private Sub LoadSemua()
        tDetil = New DataTable
        Dim c As String
        If CekOtoritas(Pengguna(1), "020301") = True Then
            c = "SELECT a.kar_id as a,a.kar_id_mts as b,a.kar_nip as c,a.kar_nama as d,a.kar_jab as e,a.kar_unor as f," & _
            "a.kar_gol as g,(SELECT nm_pharga from phargaan where kd_pharga = a.kar_tipe) as h,a.kar_sa1 as i,a.kar_sa2 as j,a.kar_sa3 as k,a.kar_sa4 as l,a.kar_sa5 as m,a.kar_sa6 as n,a.kar_sa7 as o," & _
            "b.stat_nam as p,a.kar_ket as q,x.usul_nosk as r, x.usul_tglsk as s, " & _
            "a.kar_nokar as t, a.kar_tgl as u " & _
            "FROM mts_kartu a , mts_stat b,mts_usul x " & _
            "WHERE a.kar_stat = b.stat_id And a.kar_id_mts = x.usul_id " & _
            "And kar_jns = '076' AND date_part('year', x.usul_tglsk) = '" & AmanSql(cb0.Text) & "' AND a.kar_stat > 1 " & _
            "ORDER BY a.kar_stat,x.usul_tglsk,x.usul_idunitor"
        Else
            c = "SELECT a.kar_id as a,a.kar_id_mts as b,a.kar_nip as c,a.kar_nama as d,a.kar_jab as e,a.kar_unor as f," & _
            "a.kar_gol as g,(SELECT nm_pharga from phargaan where kd_pharga = a.kar_tipe) as h,a.kar_sa1 as i,a.kar_sa2 as j,a.kar_sa3 as k,a.kar_sa4 as l,a.kar_sa5 as m,a.kar_sa6 as n,a.kar_sa7 as o," & _
            "b.stat_nam as p,a.kar_ket as q,x.usul_nosk as r, x.usul_tglsk as s, " & _
            "a.kar_nokar as t, a.kar_tgl as u " & _
            "FROM mts_kartu a , mts_stat b,mts_usul x " & _
            "WHERE a.kar_stat = b.stat_id And a.kar_id_mts = x.usul_id " & _
            "And kar_jns = '076' AND date_part('year', x.usul_tglsk) = '" & AmanSql(cb0.Text) & "' AND a.kar_stat > 1 " & _
            "AND x.usul_idunitor LIKE '" & unit & "%' ORDER BY a.kar_stat,x.usul_tglsk,x.usul_idunitor"

        End If

        SetTabelPG(tDetil, c)
        ' AllData is set before setBindingDet, which then binds t and u and lets MyHeader style
        ' columns 17 to 20.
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
    ''' Loads the cards of the batch in txt0 at any status, as the 17 columns a to q. AllData False
    ''' keeps setBindingDet and MyHeader from reaching for r to u.
    ''' </summary>
    Sub LoadDetil()
        tDetil = New DataTable
        Dim ket As String = _
       "SELECT a.kar_id as a,a.kar_id_mts as b,a.kar_nip as c,a.kar_nama as d,a.kar_jab as e,a.kar_unor as f," & _
       "a.kar_gol as g,(SELECT nm_pharga from phargaan where kd_pharga = a.kar_tipe) as h,a.kar_sa1 as i,a.kar_sa2 as j,a.kar_sa3 as k,a.kar_sa4 as l,a.kar_sa5 as m,a.kar_sa6 as n,a.kar_sa7 as o," & _
       "b.stat_nam as p,a.kar_ket as q " & _
       "FROM mts_kartu a , mts_stat b WHERE a.kar_stat = b.stat_id AND kar_id_mts = " & txt0.Text
        SetTabelPG(tDetil, ket)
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
    ''' All bindings are cleared first, because a property cannot take a second binding. txNo and
    ''' dtNo are bound only when AllData is set, since their columns t and u exist only in
    ''' LoadSemua's result; a null u shows today.
    ''' </summary>
    Private Sub setBindingDet(ByVal Nyambung As Boolean)
        For I As Integer = 0 To 7
            MYt(I).DataBindings.Clear()
            If I < 7 Then
                sa(I).DataBindings.Clear()
            End If
        Next
        sa7.DataBindings.Clear()
        txNo.DataBindings.Clear()
        txStat.DataBindings.Clear()
        dtNo.DataBindings.Clear()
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
            txtU5.DataBindings.Add(New Binding("Text", sDetil, "f", True))
            txtU6.DataBindings.Add(New Binding("Text", sDetil, "g", True))
            ' Binding txTipe fires txTipe_TextChanged, which copies the award type name into cbH.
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
                txNo.DataBindings.Add(New Binding("Text", sDetil, "t", True))
                dtNo.DataBindings.Add(New Binding("Value", sDetil, "u", True, DataSourceUpdateMode.OnValidation, Now))
            End If
            MyHeader(grdDetil, "Detil")
        End If
    End Sub

    ''' <summary>
    ''' An empty type leaves cbH's previous choice in place.
    ''' </summary>
    Private Sub txTipe_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txTipe.TextChanged
        If txTipe.Text <> "" Then
            cbH.Text = txTipe.Text
        End If

    End Sub

    ''' <summary>
    ''' Tmb True inserts a card at status 1 into batch txt0, and False rewrites the card whose id is
    ''' in txtU0. kar_tipe takes cbH.SelectedValue, the code, while the type shown comes from name
    ''' column h. sa(0) to sa(6) fill kar_sa1 to kar_sa7; kar_ket, shown in sa7, is not written.
    ''' </summary>
    Sub SimpanDetil(ByVal Tmb As Boolean)
        Dim Snow As String = ""
        If Tmb = True Then
            Snow = "INSERT INTO mts_kartu (kar_id_mts,kar_nip,kar_nama,kar_jns," & _
            "kar_sa1,kar_sa2,kar_sa3,kar_sa4,kar_sa5,kar_sa6,kar_sa7,kar_tipe,kar_jab,kar_unor,kar_gol,kar_creaby,kar_creadt,kar_stat) VALUES " & _
            "(" & txt0.Text & ",'" & AmanSql(MYt(1).Text) & "','" & AmanSql(MYt(2).Text) & "','076','" & AmanSql(sa(0).Text) & _
            "','" & AmanSql(sa(1).Text) & "','" & AmanSql(sa(2).Text) & "','" & AmanSql(sa(3).Text) & "','" & AmanSql(sa(4).Text) & _
            "','" & AmanSql(sa(5).Text) & "','" & AmanSql(sa(6).Text) & "','" & cbH.SelectedValue & "','" & AmanSql(MYt(3).Text) & "','" & AmanSql(MYt(5).Text) & "','" & AmanSql(MYt(6).Text) & "','" & Pengguna(1) & "','" & Format(Now, "yyyy-MM-dd") & "',1)"
        Else
            Snow = "UPDATE mts_kartu SET kar_id_mts = " & txt0.Text & ", kar_nip = '" & AmanSql(MYt(1).Text) & "', " & _
            "kar_nama = '" & AmanSql(MYt(2).Text) & "', kar_jns = '076', kar_sa1 = '" & AmanSql(sa(0).Text) & "', kar_sa2 = '" & AmanSql(sa(1).Text) & "', " & _
            "kar_sa3 = '" & AmanSql(sa(2).Text) & "', kar_sa4 = '" & AmanSql(sa(3).Text) & "', " & _
            "kar_sa5 = '" & AmanSql(sa(4).Text) & "', kar_sa6 = '" & AmanSql(sa(5).Text) & "', kar_sa7 = '" & AmanSql(sa(6).Text) & "', kar_tipe = '" & cbH.SelectedValue & "', " & _
            "kar_jab = '" & AmanSql(MYt(3).Text) & "', " & _
            "kar_unor = '" & AmanSql(MYt(5).Text) & "', " & _
            "kar_gol = '" & AmanSql(MYt(6).Text) & "', " & _
            "kar_updtby = '" & Pengguna(1) & "', " & _
            "kar_updtdt = '" & Format(Now, "yyyy-MM-dd") & "' " & _
            "WHERE kar_id = " & MYt(0).Text
        End If
        Eksekusi(Snow)
    End Sub
#End Region

    ''' <summary>
    ''' The caption holds the toggle state. Showing all loads every sent card, locks the batch side
    ''' and enables pAdmin; switching back empties the card view and disables pAdmin.
    ''' </summary>
    Private Sub btnTampil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTampil.Click
        Me.Cursor = Cursors.WaitCursor

        If btnTampil.Text = "Tampilkan Semua" Then
            btnTampil.Text = "Tampilkan Usulan"
            pLeft.Enabled = False
            pCtrl.Enabled = False
            LoadSemua()
            Me.pAdmin.Enabled = True
            ' lblFile shows the count only when rows were found.
            If grdDetil.Rows.Count <> 0 Then
                lblFile.Text = "Jumlah PNS usulan Satyalancana " & grdDetil.Rows.Count
            Else
                lblFile.Text = ""
            End If
        Else
            btnTampil.Text = "Tampilkan Semua"
            pLeft.Enabled = True
            pCtrl.Enabled = True

            tDetil = New DataTable
            setBindingDet(False)
            KosongDetil()
            Me.pAdmin.Enabled = False
            lblFile.Text = ""
        End If

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Column 4 takes the grid width beyond 1100 pixels but never less than its MinimumWidth: a
    ''' grid 1300 wide gives 200, and a grid 900 wide gives MinimumWidth. Columns exist only when
    ''' rows are loaded.
    ''' </summary>
    Private Sub pBot_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pBot.Resize
        SetGridPos(pBot, grdDetil)
        If grdDetil.RowCount <> 0 Then
            grdDetil.Columns(4).Width = Math.Max(grdDetil.Columns(4).MinimumWidth, grdDetil.Width - 1100)
        End If
    End Sub

End Class
