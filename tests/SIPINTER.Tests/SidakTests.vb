''' <summary>
''' The siDAK tiles of the menu: study permits (frm51), title use (frm52), study assignments
''' (frm53), the education and training analyses (frm55, frm56, frm57) and the schools list (frm58).
''' Employees sit in units of their own (97701 for the proposals, 97801 for the analyses), so counts
''' are the test's own.
''' </summary>
Public Class SidakTests

    ''' <summary>
    ''' Non-public instance flags, because OnKeyDown on a control and OnCellDoubleClick on a
    ''' DataGridView are Protected members; Tekan and PilihBantu find them by reflection with these
    ''' flags and then call them.
    ''' </summary>
    Private Const Fl As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance

#Region "Helpers"
    ''' <summary>
    ''' Returns the default menu instance from My.Forms. While that instance is not disposed, every
    ''' read gives the same form, so BukaTile shows it, clicks it and reads its tiles from one
    ''' object.
    ''' </summary>
    Private Shared ReadOnly Property Menu As frm0_menu
        Get
            Return SIPINTER.My.MyProject.Forms.frm0_menu
        End Get
    End Property

    ''' <summary>Logs in with one right and clicks the siDAK panel, then the tile.</summary>
    Private Shared Sub BukaTile(ByVal id As String, ByVal nip As String, ByVal unor As String, ByVal kode As String, ByVal tile As Func(Of frm0_menu, Control))
        ' The reference rows are made before the login on every tile opening. The frm58 tests,
        ' which never call UnitUji themselves, still get the test university this way.
        UnitUji()
        MasukSebagai(id, nip, unor, kode)
        Menu.Show()
        ' Lets the freshly shown menu handle its pending messages before the clicks below go to
        ' its controls.
        Application.DoEvents()
        ' The panel is clicked before the tile. The tile is passed as a function of the menu, so
        ' the control is only read after the panel click; for frm58 it is Function(m)
        ' m.sidak_pic_3.
        Klik(Menu.picSidak)
        Klik(tile(Menu))
    End Sub

    ''' <summary>The test units, study programmes and university; made once, kept.</summary>
    Private Shared Sub UnitUji()
        ' ON CONFLICT DO NOTHING turns a second run into a no-op for rows that clash with existing
        ' ones. That is why every test can call this helper first. 97701 and 97801 are the two
        ' test units named in the class summary.
        Baca("INSERT INTO refunkerdetil (kdunker, nmunker, nm2, nm3, kdinsduk, nminsduk) VALUES ('97701','Bagian Uji Usul','','','977','Dinas Uji Usul'), " &
             "('97801','Bagian Uji Analisa','','','978','Dinas Uji Analisa') ON CONFLICT DO NOTHING")
        ' G7S1 is at level '08', G7S2 at '09' and G7D3 at '06'. The level combos and the
        ' back-title rules of the tests below depend on these codes.
        Baca("INSERT INTO penddk (kd_penddk, nm_penddk, kd_tktdik, kd_rumpun) VALUES ('G7S1','S.1 Teknik Informatika Uji','08','03'), " &
             "('G7S2','S.2 Manajemen Uji','09','04'), ('G7D3','D-III Akuntansi Uji','06','04') ON CONFLICT DO NOTHING")
        ' The university is looked up by name before it is inserted, so repeated calls add this
        ' name at most once through this helper; UnivUji depends on finding it.
        If Baca("SELECT 1 FROM universitas WHERE univ_name = 'Universitas Uji Sidak'").Rows.Count = 0 Then
            Baca("INSERT INTO universitas (univ_name, univ_lok, univ_keluniv_id) VALUES ('Universitas Uji Sidak', 'Lanrivik', '2')")
        End If
    End Sub

    ''' <summary>
    ''' Id of the test university. It reads Rows(0) of a name lookup, so it throws when UnitUji has
    ''' not run yet; when several rows carry the name, it returns whichever the query gives first.
    ''' </summary>
    Private Shared Function UnivUji() As Integer
        Return CInt(Baca("SELECT univ_id FROM universitas WHERE univ_name = 'Universitas Uji Sidak'").Rows(0)(0))
    End Function

    ''' <summary>An active employee of the unit with the given education.</summary>
    Private Shared Sub Pegawai(ByVal nip As String, ByVal nama As String, ByVal unit As String, ByVal penddk As String,
                               Optional ByVal golru As String = "33", Optional ByVal latstr As String = Nothing, Optional ByVal kodesl As String = "99")
        ' Every earlier row of this NIP is cleared from the study, education and training tables
        ' and from the employee table. The later Rows.Count = 1 checks by NIP then see only what
        ' the current test writes.
        Baca("DELETE FROM izinbelajar WHERE izin_nip = @p0", nip)
        Baca("DELETE FROM rwpendik WHERE dik_pnsnip = @p0", nip)
        Baca("DELETE FROM rwdiklattek WHERE lat_nip = @p0", nip)
        Baca("DELETE FROM dbpns WHERE pns_pnsnip = @p0", nip)
        ' Parameters bind by position to @p0..@p6. The If(...) turns a missing latstr into DBNull
        ' so the column is stored as SQL NULL; the CObj makes both branches Object. The birth
        ' data, status and position are fixed, and only golru (default "33"), unit, education and
        ' kodesl (default "99") vary.
        Baca("INSERT INTO dbpns (pns_pnsnip, pns_pnsnam, pns_pnssex, pns_temlhr, pns_tgllhrdt, pns_kedhuk, pns_statpn, pns_golru, pns_tmtgol, pns_unitor, " &
             "pns_jnsjab, pns_namjab, pns_penddk, pns_thnlls, pns_latstr, pns_kodesl) " &
             "VALUES (@p0, @p1, 'L', '0001', '1985-03-04', '01', '2', @p2, '2016-04-01', @p3, '3', 'Analis Uji', @p4, '2008', @p5, @p6)",
             nip, nama, golru, unit, penddk, If(latstr, CObj(DBNull.Value)), kodesl)
    End Sub

    ''' <summary>A proposal row of izinbelajar; returns its id.</summary>
    Private Shared Function Usul(ByVal nip As String, ByVal nama As String, ByVal jns As String, ByVal stat As Integer, ByVal penddk As String,
                                 Optional ByVal glrstat As String = Nothing) As Integer
        ' Inserts one proposal and returns the new izin_id through RETURNING. The letter number
        ' '800/1/2024' is fixed here, which is why the letter tests expect izin_nousul
        ' "800/1/2024". izin_glr_stat stays NULL unless glrstat is given; the tests pass stat 2, 3
        ' or 5 and glrstat "3" or "5".
        Return CInt(Baca("INSERT INTO izinbelajar (izin_jns, izin_nip, izin_nam, izin_surat, izin_tglsurat, izin_pngusul, izin_hal, izin_pnddk_id, izin_univ_id, " &
                         "izin_no, izin_noauto, izin_tgl, izin_stat, izin_mulai, izin_sampai, izin_glr_stat) VALUES (@p0, @p1, @p2, '800/1/2024', '2024-02-01', " &
                         "'Kepala Dinas Uji Usul', 'Permohonan', @p3, @p4, '892/ 1 /IB S.1/2024', 1, '2024-02-10', @p5, '2023-09-01', '2027-08-31', @p6) RETURNING izin_id",
                         jns, nip, nama, penddk, UnivUji(), stat, If(glrstat, CObj(DBNull.Value))).Rows(0)(0))
    End Function

    ''' <summary>Makes the grid row whose column holds the value the current row, as a click on it does.</summary>
    Private Shared Sub Pilih(ByVal grd As DataGridView, ByVal kolom As String, ByVal nilai As Object)
        ' The current cell is moved to the first visible column, because DataGridView refuses to
        ' make a hidden cell current, and the key column such as "a" may be hidden.
        Dim vis = grd.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Visible).Index
        For Each r As DataGridViewRow In grd.Rows
            ' Values are compared as text, so an Integer id matches a cell holding the same number
            ' in any numeric type; a cell whose Value is Nothing would make ToString throw.
            If r.Cells(kolom).Value.ToString = nilai.ToString Then
                ' Setting CurrentCell raises the grid's current-cell and row events as a user
                ' click would. DoEvents then lets the form refill its detail fields from that row
                ' before the test reads them.
                grd.CurrentCell = r.Cells(vis)
                Application.DoEvents()
                Return
            End If
        Next
        ' A missing row fails the test here, naming the column and value, rather than at a later
        ' assertion on the wrong row.
        Throw New Exception("no row with " & kolom & " = " & nilai.ToString)
    End Sub

    ''' <summary>
    ''' Same text comparison as Pilih, but it leaves the current row alone, so it can check presence
    ''' without firing the form's row events.
    ''' </summary>
    Private Shared Function Ada(ByVal grd As DataGridView, ByVal kolom As String, ByVal nilai As Object) As Boolean
        Return grd.Rows.Cast(Of DataGridViewRow).Any(Function(r) r.Cells(kolom).Value.ToString = nilai.ToString)
    End Function

    ''' <summary>Presses a key in a control, as the user does.</summary>
    Private Shared Sub Tekan(ByVal c As Control, ByVal k As Keys)
        ' OnKeyDown is invoked directly on the control's runtime type, so the KeyDown handlers run
        ' without focus or a real key message. In these tests F1 is always followed by PilihBantu
        ' on the lookup dialog.
        c.GetType.GetMethod("OnKeyDown", Fl).Invoke(c, {New KeyEventArgs(k)})
        Application.DoEvents()
    End Sub

    ''' <summary>Double-clicks the row of the open lookup dialog whose column holds the value.</summary>
    Private Shared Sub PilihBantu(ByVal kolom As String, ByVal nilai As Object)
        ' The default instance of the lookup dialog, which is the one the F1 press opened.
        Dim b = SIPINTER.My.MyProject.Forms.frmBantu
        Pilih(b.DGV, kolom, nilai)
        ' The double-click is raised with the column and row indexes of the cell Pilih just made
        ' current, so the dialog's handler reads the chosen row.
        b.DGV.GetType.GetMethod("OnCellDoubleClick", Fl).Invoke(b.DGV, {New DataGridViewCellEventArgs(b.DGV.CurrentCell.ColumnIndex, b.DGV.CurrentCell.RowIndex)})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The izin_bljr table is only ever read through this helper in these tests, never through
    ''' Baca.
    ''' </summary>
    Private Shared Function Lokal(ByVal sql As String) As DataTable
        Dim t As New DataTable
        BukaTabel(t, sql)
        Return t
    End Function

    ''' <summary>A fresh file name for a saved export.</summary>
    Private Shared Function Berkas(ByVal nama As String) As String
        ' The path is fixed per name, for example Berkas("tubel") gives sidak_tubel.xls in the
        ' temp folder. An earlier file is deleted first, so ReadAllLines sees only what this run's
        ' export wrote.
        Dim p = IO.Path.Combine(IO.Path.GetTempPath(), "sidak_" & nama & ".xls")
        If IO.File.Exists(p) Then IO.File.Delete(p)
        Return p
    End Function
#End Region

#Region "frm58_univ"
    ''' <summary>
    ''' Default instance of the schools form, the same object that the sidak_pic_3 tile opens.
    ''' </summary>
    Private Shared Function Univ() As frm58_univ
        Return SIPINTER.My.MyProject.Forms.frm58_univ
    End Function

    Private Shared Function UnivBaru(ByVal nama As String, ByVal kel As String) As Integer
        ' The LIKE with a trailing % also removes names that start with this one.
        ' UnivBaru("Universitas Uji Batal", ...) therefore also deletes "Universitas Uji Batal
        ' Tambah".
        Baca("DELETE FROM universitas WHERE univ_name LIKE @p0", nama & "%")
        ' Returns the fresh univ_id, which the tests use to find the row in column "a" of the
        ' grid.
        Return CInt(Baca("INSERT INTO universitas (univ_name, univ_lok, univ_keluniv_id) VALUES (@p0, 'Lanrivik', @p1) RETURNING univ_id", nama, kel).Rows(0)(0))
    End Function

    ''' <summary>
    ''' A school made with group "1" must show "Sekolah" in column "e". The group combo, bound to
    ''' DataRowViews, must also offer "Perguruan Tinggi" in its "b" field.
    ''' </summary>
    <Fact> Public Sub UnivListsSchoolsWithTheirGroup()
        UnivBaru("SMA Uji Daftar", "1")
        Using j As New Jawab(DialogResult.OK)
            ' All frm58 tests log in with unor "504" and right "0304", each under its own user id
            ' and NIP.
            BukaTile("g7_univ1", "197701012005011101", "504", "0304", Function(m) m.sidak_pic_3)
            Dim f = Univ()
            Try
                Assert.True(f.Visible)
                Dim r = f.DGV.Rows.Cast(Of DataGridViewRow).First(Function(x) x.Cells("b").Value.ToString = "SMA Uji Daftar")
                Assert.Equal("Sekolah", r.Cells("e").Value.ToString)
                Assert.Contains("Perguruan Tinggi", f.cmb0.Items.Cast(Of DataRowView).Select(Function(x) x("b").ToString))
            Finally
                ' Tutup sits in Finally, so the form is closed after a failed assertion too,
                ' before the next test opens it again.
                Tutup(f, f.PicX)
            End Try
        End Using
    End Sub

    <Fact> Public Sub UnivAddSavesSchool()
        ' Earlier rows with this name are removed so the count check below finds exactly one.
        Baca("DELETE FROM universitas WHERE univ_name = 'Universitas Uji Tambah'")
        Using j As New Jawab(DialogResult.OK)
            BukaTile("g7_univ2", "197701012005011102", "504", "0304", Function(m) m.sidak_pic_3)
            Dim f = Univ()
            Try
                Klik(f.btnTambah)
                f.txt1.Text = "Universitas Uji Tambah"
                f.txt2.Text = "Kota Uji"
                ' The combo value is saved unchanged; the "2" set here is read back from
                ' univ_keluniv_id.
                f.cmb0.SelectedValue = "2"
                Klik(f.BtnSimpan)
                Dim t = Baca("SELECT univ_lok, univ_keluniv_id FROM universitas WHERE univ_name = 'Universitas Uji Tambah'")
                Assert.Equal(1, t.Rows.Count)
                Assert.Equal("Kota Uji", t.Rows(0)(0))
                Assert.Equal("2", t.Rows(0)(1))
                ' Besides the database row, the grid must list the new school after saving.
                Assert.True(Ada(f.DGV, "b", "Universitas Uji Tambah"))
            Finally
                Tutup(f, f.PicX)
            End Try
        End Using
    End Sub

    <Fact> Public Sub UnivEditSavesChangedName()
        ' "Universitas Uji Diubah" does not start with "Universitas Uji Ubah", so UnivBaru's
        ' prefix delete misses it and it is cleared here.
        Baca("DELETE FROM universitas WHERE univ_name = 'Universitas Uji Diubah'")
        Dim id = UnivBaru("Universitas Uji Ubah", "2")
        Using j As New Jawab(DialogResult.OK)
            BukaTile("g7_univ3", "197701012005011103", "504", "0304", Function(m) m.sidak_pic_3)
            Dim f = Univ()
            Try
                ' Column "a" holds the univ_id, so the id from UnivBaru selects the school to
                ' edit.
                Pilih(f.DGV, "a", id)
                Klik(f.BtnUbah)
                f.txt1.Text = "Universitas Uji Diubah"
                Klik(f.BtnSimpan)
                Assert.Equal("Universitas Uji Diubah", Baca("SELECT univ_name FROM universitas WHERE univ_id = @p0", id).Rows(0)(0))
            Finally
                Tutup(f, f.PicX)
            End Try
        End Using
    End Sub

    <Fact> Public Sub UnivCancelKeepsStoredName()
        Dim id = UnivBaru("Universitas Uji Batal", "2")
        Using j As New Jawab(DialogResult.OK)
            BukaTile("g7_univ4", "197701012005011104", "504", "0304", Function(m) m.sidak_pic_3)
            Dim f = Univ()
            Try
                Pilih(f.DGV, "a", id)
                Klik(f.BtnUbah)
                f.txt1.Text = "Tidak Jadi"
                ' After cancelling, the add button must be enabled again and the stored name
                ' unchanged, though txt1 was edited.
                Klik(f.BtnBatal)
                Assert.True(f.btnTambah.Enabled)
                Assert.Equal("Universitas Uji Batal", Baca("SELECT univ_name FROM universitas WHERE univ_id = @p0", id).Rows(0)(0))
            Finally
                Tutup(f, f.PicX)
            End Try
        End Using
    End Sub

    <Fact> Public Sub UnivCancelOfAddKeepsShownSchool()
        Dim id = UnivBaru("Universitas Uji Batal Tambah", "2")
        Using j As New Jawab(DialogResult.OK)
            BukaTile("g7_univ6", "197701012005011106", "504", "0304", Function(m) m.sidak_pic_3)
            Dim f = Univ()
            Try
                Pilih(f.DGV, "a", id)
                Klik(f.btnTambah)
                ' Leaving the cleared name box writes it back into the shown row, as a Tab does.
                f.txt2.Focus()
                Application.DoEvents()
                Klik(f.BtnBatal)
                ' The check is made on the grid's current row, not the database: the cancelled add
                ' must leave the shown row with its name.
                Assert.Equal("Universitas Uji Batal Tambah", f.DGV.CurrentRow.Cells("b").Value)
            Finally
                Tutup(f, f.PicX)
            End Try
        End Using
    End Sub

    <Fact> Public Sub UnivDeleteRemovesSchool()
        Dim id = UnivBaru("Universitas Uji Hapus", "2")
        ' Yes rather than OK is given to Jawab here, as in every test in this class that clicks
        ' btnDel, BtPBB5, btnSelesai or BtPBB7.
        Using j As New Jawab(DialogResult.Yes)
            BukaTile("g7_univ5", "197701012005011105", "504", "0304", Function(m) m.sidak_pic_3)
            Dim f = Univ()
            Try
                Pilih(f.DGV, "a", id)
                Klik(f.btnDel)
                Assert.Equal(0, Baca("SELECT 1 FROM universitas WHERE univ_id = @p0", id).Rows.Count)
                ' The deleted school must be gone from the grid as well as from the table.
                Assert.False(Ada(f.DGV, "a", id))
            Finally
                Tutup(f, f.PicX)
            End Try
        End Using
    End Sub
#End Region

#Region "frm53_TugasBelajar and frm51_IzinBelajar"
    ''' <summary>
    ''' Default instance of the study assignment form, the one the sidak_pic_4 tile opens.
    ''' </summary>
    Private Shared Function Tubel() As frm53_TugasBelajar
        Return SIPINTER.My.MyProject.Forms.frm53_TugasBelajar
    End Function

    ''' <summary>
    ''' Default instance of the study permit form, the one the sidak_pic_1 tile opens.
    ''' </summary>
    Private Shared Function Ib() As frm51_IzinBelajar
        Return SIPINTER.My.MyProject.Forms.frm51_IzinBelajar
    End Function

    Private Shared Sub BukaTubel(ByVal id As String, ByVal nip As String)
        ' Assignments open with unor "977" and right "030102". Level "08" is then chosen, which is
        ' the level of G7S1, so G7S1 proposals are listed.
        BukaTile(id, nip, "977", "030102", Function(m) m.sidak_pic_4)
        Tubel().Cmb0.SelectedValue = "08"
        Application.DoEvents()
    End Sub

    Private Shared Sub BukaIb(ByVal id As String, ByVal nip As String)
        ' Permits use the same unor with right "030101" and the same level "08".
        BukaTile(id, nip, "977", "030101", Function(m) m.sidak_pic_1)
        Ib().Cmb0.SelectedValue = "08"
        Application.DoEvents()
    End Sub

    <Fact> Public Sub TubelAddPicksEmployeeStudyAndSchoolAndSavesWithAutoNumber()
        UnitUji()
        Pegawai("197702022006041201", "Pegawai Tubel Baru", "97701", "4000")
        ' The expected auto number is the highest izin_noauto among this year's level-08 rows plus
        ' one, or 1 when there are none. With a maximum of 4 the form must offer 5.
        Dim nomor = CInt(Baca("SELECT COALESCE(MAX(a.izin_noauto),0) + 1 FROM izinbelajar a, penddk c WHERE a.izin_pnddk_id = c.kd_penddk AND c.kd_tktdik = '08' " &
                              "AND date_part('year',a.izin_tgl) = date_part('year', now())").Rows(0)(0))
        Using j As New Jawab(DialogResult.OK)
            BukaTubel("g7_tb1", "197701012005011201")
            Dim f = Tubel()
            Try
                ' BtPBB1 starts a new entry and must put the next number into txt17.
                Klik(f.BtPBB1)
                Assert.Equal(nomor.ToString, f.txt17.Text)
                ' Employee, study programme and university are each picked through F1 and the
                ' lookup dialog, by NIP, kd_penddk and univ_id.
                Tekan(f.txt1, Keys.F1)
                PilihBantu("pns_pnsnip", "197702022006041201")
                Tekan(f.txt9, Keys.F1)
                PilihBantu("a", "G7S1")
                Tekan(f.txt10, Keys.F1)
                PilihBantu("a", UnivUji())
                f.txt7.Text = "800/77/2024"
                f.txt15.Text = "Tugas belajar S.1"
                Klik(f.BtPBB3)
                ' Pegawai cleared this NIP's rows, so the saved assignment is the only one read
                ' here.
                Dim t = Baca("SELECT izin_jns, izin_stat, izin_noauto, izin_no, izin_pnddk_id, izin_univ_id, izin_surat, izin_pngusul FROM izinbelajar WHERE izin_nip = @p0", "197702022006041201")
                Assert.Equal(1, t.Rows.Count)
                Assert.Equal("2", t.Rows(0)("izin_jns"))
                Assert.Equal("2", t.Rows(0)("izin_stat"))
                Assert.Equal(nomor, CInt(t.Rows(0)("izin_noauto")))
                ' The permit number is built around the auto number: with nomor 5 it reads "892/ 5
                ' /IB S.1/" followed by the current year.
                Assert.Equal("892/ " & nomor & " /IB S.1/" & Now.Year, t.Rows(0)("izin_no"))
                Assert.Equal("G7S1", t.Rows(0)("izin_pnddk_id"))
                Assert.Equal(UnivUji(), CInt(t.Rows(0)("izin_univ_id")))
                Assert.Equal("800/77/2024", t.Rows(0)("izin_surat"))
                ' The expected proposer is "Kepala " followed by the nmunker that UnitUji gives
                ' unit 97701.
                Assert.Equal("Kepala Bagian Uji Usul", t.Rows(0)("izin_pngusul"))
            Finally
                Tutup(f, f.PicX)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Three proposals: a is an assignment (jns "2") at level 08, b an assignment at level 09, and
    ''' c a permit (jns "1") at level 08. Only a may show at level 08, and c at no level of this
    ''' form.
    ''' </summary>
    <Fact> Public Sub TubelListsOpenAssignmentsFilteredByLevelAndName()
        UnitUji()
        Pegawai("197702022006041202", "Pegawai Tubel Satu", "97701", "4000")
        Pegawai("197702022006041203", "Pegawai Tubel Dua", "97701", "4000")
        Dim a = Usul("197702022006041202", "Pegawai Tubel Satu", "2", 2, "G7S1")
        Dim b = Usul("197702022006041203", "Pegawai Tubel Dua", "2", 2, "G7S2")
        Dim c = Usul("197702022006041203", "Pegawai Tubel Dua", "1", 2, "G7S1")
        Using j As New Jawab(DialogResult.OK)
            BukaTubel("g7_tb2", "197701012005011202")
            Dim f = Tubel()
            Try
                f.Cmb0.SelectedValue = "08"
                Application.DoEvents()
                Assert.True(Ada(f.grd, "a", a))
                Assert.False(Ada(f.grd, "a", b))
                Assert.False(Ada(f.grd, "a", c))
                ' Switching to "09" must show b and hide a.
                f.Cmb0.SelectedValue = "09"
                Application.DoEvents()
                Assert.True(Ada(f.grd, "a", b))
                Assert.False(Ada(f.grd, "a", a))
                ' The name filter is checked with no DoEvents after it, so the grid must already
                ' be filtered when the text changes.
                f.txtNama.Text = "Tubel Satu"
                Assert.False(Ada(f.grd, "a", b))
            Finally
                Tutup(f, f.PicX)
            End Try
        End Using
    End Sub

    <Fact> Public Sub TubelEditSavesChangedSubject()
        UnitUji()
        Pegawai("197702022006041204", "Pegawai Tubel Ubah", "97701", "4000")
        Dim a = Usul("197702022006041204", "Pegawai Tubel Ubah", "2", 2, "G7S1")
        Using j As New Jawab(DialogResult.OK)
            BukaTubel("g7_tb3", "197701012005011203")
            Dim f = Tubel()
            Try
                Pilih(f.grd, "a", a)
                Klik(f.BtPBB2)
                f.txt15.Text = "Perihal diubah"
                Klik(f.BtPBB3)
                Assert.Equal("Perihal diubah", Baca("SELECT izin_hal FROM izinbelajar WHERE izin_id = @p0", a).Rows(0)(0))
            Finally
                Tutup(f, f.PicX)
            End Try
        End Using
    End Sub

    <Fact> Public Sub TubelAddClearsRemarksOfShownAssignment()
        UnitUji()
        Pegawai("197702022006041210", "Pegawai Tubel Catatan", "97701", "4000")
        ' izin_ket is set directly in the table so the shown remark comes from the stored row.
        Dim a = Usul("197702022006041210", "Pegawai Tubel Catatan", "2", 3, "G7S1")
        Baca("UPDATE izinbelajar SET izin_ket = 'Catatan lama' WHERE izin_id = @p0", a)
        Using j As New Jawab(DialogResult.OK)
            BukaTubel("g7_tb9", "197701012005011209")
            Dim f = Tubel()
            Try
                Pilih(f.grd, "a", a)
                ' Selecting the row fills txt20 from izin_ket; a new entry must then empty it
                ' rather than keep the old remark.
                Assert.Equal("Catatan lama", f.txt20.Text)
                Klik(f.BtPBB1)
                Assert.Equal("", f.txt20.Text)
            Finally
                Tutup(f, f.PicX)
            End Try
        End Using
    End Sub

    <Fact> Public Sub TubelDeleteRemovesAssignment()
        UnitUji()
        Pegawai("197702022006041205", "Pegawai Tubel Hapus", "97701", "4000")
        Dim a = Usul("197702022006041205", "Pegawai Tubel Hapus", "2", 2, "G7S1")
        Using j As New Jawab(DialogResult.Yes)
            BukaTubel("g7_tb4", "197701012005011204")
            Dim f = Tubel()
            Try
                Pilih(f.grd, "a", a)
                ' BtPBB5 deletes the selected assignment after the Yes answer.
                Klik(f.BtPBB5)
                Assert.Equal(0, Baca("SELECT 1 FROM izinbelajar WHERE izin_id = @p0", a).Rows.Count)
            Finally
                Tutup(f, f.PicX)
            End Try
        End Using
    End Sub

    <Fact> Public Sub TubelLetterFillsStoreAndMarksInProcess()
        UnitUji()
        Pegawai("197702022006041206", "Pegawai Tubel Surat", "97701", "4000")
        Dim a = Usul("197702022006041206", "Pegawai Tubel Surat", "2", 2, "G7S1")
        Using j As New Jawab(DialogResult.OK)
            BukaTubel("g7_tb5", "197701012005011205")
            Dim f = Tubel()
            Try
                Pilih(f.grd, "a", a)
                Klik(f.BtPBB6)
                ' The letter button writes one row into izin_bljr. Its NIP is in PisahNIP form,
                ' its level is "S.1" for G7S1 and its izin_nousul is the izin_surat from Usul; the
                ' proposal moves from status 2 to 3.
                Dim t = Lokal("SELECT izin_nip, izin_nam, izin_jenjang, izin_univ, izin_nousul FROM izin_bljr")
                Assert.Equal(1, t.Rows.Count)
                Assert.Equal(PisahNIP("197702022006041206"), t.Rows(0)("izin_nip"))
                Assert.Equal("Pegawai Tubel Surat", t.Rows(0)("izin_nam"))
                Assert.Equal("S.1", t.Rows(0)("izin_jenjang"))
                Assert.Equal("800/1/2024", t.Rows(0)("izin_nousul"))
                Assert.Equal("3", Baca("SELECT izin_stat FROM izinbelajar WHERE izin_id = @p0", a).Rows(0)(0))
            Finally
                Tutup(f, f.PicX)
            End Try
        End Using
    End Sub

    <Fact> Public Sub TubelFinishClosesAssignment()
        UnitUji()
        Pegawai("197702022006041207", "Pegawai Tubel Selesai", "97701", "4000")
        ' The proposal starts at status 3. Finishing it must store status 5 and drop it from the
        ' grid.
        Dim a = Usul("197702022006041207", "Pegawai Tubel Selesai", "2", 3, "G7S1")
        Using j As New Jawab(DialogResult.Yes)
            BukaTubel("g7_tb6", "197701012005011206")
            Dim f = Tubel()
            Try
                Pilih(f.grd, "a", a)
                Klik(f.btnSelesai)
                Assert.Equal("5", Baca("SELECT izin_stat FROM izinbelajar WHERE izin_id = @p0", a).Rows(0)(0))
                Assert.False(Ada(f.grd, "a", a))
            Finally
                Tutup(f, f.PicX)
            End Try
        End Using
    End Sub

    <Fact> Public Sub TubelRecapExportsShownRows()
        UnitUji()
        Pegawai("197702022006041208", "Pegawai Tubel Rekap", "97701", "4000")
        Usul("197702022006041208", "Pegawai Tubel Rekap", "2", 2, "G7S1")
        Dim b = Berkas("tubel")
        ' Two resources share one Using: Jawab with OK and Simpan given the temp path that the
        ' recap is read back from.
        Using j As New Jawab(DialogResult.OK), s As New Simpan(b)
            BukaTubel("g7_tb7", "197701012005011207")
            Dim f = Tubel()
            Try
                ' The name filter leaves one employee shown, so the recap must hold exactly one
                ' line with that name, carrying the NIP in PisahNIP form and the programme name.
                f.txtNama.Text = "Tubel Rekap"
                Klik(f.btnRekap)
                Dim baris = IO.File.ReadAllLines(b).Where(Function(l) l.Contains("Pegawai Tubel Rekap")).ToList
                Assert.Single(baris)
                Assert.Contains(PisahNIP("197702022006041208"), baris(0))
                Assert.Contains("S.1 Teknik Informatika Uji", baris(0))
            Finally
                Tutup(f, f.PicX)
            End Try
        End Using
    End Sub

    ''' <summary>The assignment's steps: new 2 (received), letter 3 (in process), finished 5 (off the list).</summary>
    <Fact> Public Sub TubelStatusStepsShowInTheList()
        ' Status 2 shows as "Terkirim BKD" in column "s". After the letter the row is looked up
        ' again and must read "Proses BKN/Kemendagri/Asmanan"; after finishing it must be gone.
        UnitUji()
        Pegawai("197702022006041209", "Pegawai Tubel Status", "97701", "4000")
        Dim a = Usul("197702022006041209", "Pegawai Tubel Status", "2", 2, "G7S1")
        Using j As New Jawab(DialogResult.Yes)
            BukaTubel("g7_tb8", "197701012005011208")
            Dim f = Tubel()
            Try
                Pilih(f.grd, "a", a)
                Assert.Equal("Terkirim BKD", f.grd.CurrentRow.Cells("s").Value)
                Klik(f.BtPBB6)
                ' Pilih runs again so that CurrentRow is this proposal's row, whatever row is
                ' current after the letter click.
                Pilih(f.grd, "a", a)
                Assert.Equal("Proses BKN/Kemendagri/Asmanan", f.grd.CurrentRow.Cells("s").Value)
                Klik(f.btnSelesai)
                Assert.False(Ada(f.grd, "a", a))
            Finally
                Tutup(f, f.PicX)
            End Try
        End Using
    End Sub

    <Fact> Public Sub IzinBelajarAddSavesPermitRequest()
        UnitUji()
        Pegawai("197702022006041211", "Pegawai Izin Baru", "97701", "4000")
        Using j As New Jawab(DialogResult.OK)
            BukaIb("g7_ib1", "197701012005011211")
            Dim f = Ib()
            Try
                ' A permit is saved like an assignment but with izin_jns "1", still at status 2.
                Klik(f.BtPBB1)
                Tekan(f.txt1, Keys.F1)
                PilihBantu("pns_pnsnip", "197702022006041211")
                Tekan(f.txt9, Keys.F1)
                PilihBantu("a", "G7S1")
                Tekan(f.txt10, Keys.F1)
                PilihBantu("a", UnivUji())
                f.txt7.Text = "800/88/2024"
                Klik(f.BtPBB3)
                Dim t = Baca("SELECT izin_jns, izin_stat, izin_pnddk_id, izin_surat FROM izinbelajar WHERE izin_nip = @p0", "197702022006041211")
                Assert.Equal(1, t.Rows.Count)
                Assert.Equal("1", t.Rows(0)("izin_jns"))
                Assert.Equal("2", t.Rows(0)("izin_stat"))
                Assert.Equal("G7S1", t.Rows(0)("izin_pnddk_id"))
                Assert.Equal("800/88/2024", t.Rows(0)("izin_surat"))
            Finally
                Tutup(f, f.PicX)
            End Try
        End Using
    End Sub

    <Fact> Public Sub IzinBelajarLetterFillsStoreAndMarksInProcess()
        UnitUji()
        Pegawai("197702022006041212", "Pegawai Izin Surat", "97701", "4000")
        ' A permit at status 2 moves to status 3 once its letter is made, as the assignment does.
        Dim a = Usul("197702022006041212", "Pegawai Izin Surat", "1", 2, "G7S1")
        Using j As New Jawab(DialogResult.OK)
            BukaIb("g7_ib2", "197701012005011212")
            Dim f = Ib()
            Try
                Pilih(f.grd, "a", a)
                Klik(f.BtPBB6)
                Dim t = Lokal("SELECT izin_nip, izin_jenjang FROM izin_bljr")
                Assert.Equal(1, t.Rows.Count)
                Assert.Equal(PisahNIP("197702022006041212"), t.Rows(0)("izin_nip"))
                Assert.Equal("3", Baca("SELECT izin_stat FROM izinbelajar WHERE izin_id = @p0", a).Rows(0)(0))
            Finally
                Tutup(f, f.PicX)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' a, at status 3, is finished and must reach status 5 and leave the grid; b, still at status
    ''' 2, is then deleted. The one Yes answer serves both confirmations.
    ''' </summary>
    <Fact> Public Sub IzinBelajarFinishAndDelete()
        UnitUji()
        Pegawai("197702022006041213", "Pegawai Izin Selesai", "97701", "4000")
        Dim a = Usul("197702022006041213", "Pegawai Izin Selesai", "1", 3, "G7S1")
        Dim b = Usul("197702022006041213", "Pegawai Izin Selesai", "1", 2, "G7S1")
        Using j As New Jawab(DialogResult.Yes)
            BukaIb("g7_ib3", "197701012005011213")
            Dim f = Ib()
            Try
                Pilih(f.grd, "a", a)
                Klik(f.btnSelesai)
                Assert.Equal("5", Baca("SELECT izin_stat FROM izinbelajar WHERE izin_id = @p0", a).Rows(0)(0))
                Assert.False(Ada(f.grd, "a", a))
                Pilih(f.grd, "a", b)
                Klik(f.BtPBB5)
                Assert.Equal(0, Baca("SELECT 1 FROM izinbelajar WHERE izin_id = @p0", b).Rows.Count)
            Finally
                Tutup(f, f.PicX)
            End Try
        End Using
    End Sub
#End Region

#Region "frm52_IzinGelar"
    Private Shared Function Gelar() As frm52_IzinGelar
        Return SIPINTER.My.MyProject.Forms.frm52_IzinGelar
    End Function

    Private Shared Sub BukaGelar(ByVal id As String, ByVal nip As String)
        ' Titles use right "030103", and no level is chosen; the test relies on the form's own
        ' default.
        BukaTile(id, nip, "977", "030103", Function(m) m.sidak_pic_2)
    End Sub

    ''' <summary>
    ''' Only permits past receipt are listed: a at status 3 shows and b at status 2 does not. A name
    ''' with no match must empty the list.
    ''' </summary>
    <Fact> Public Sub GelarListsRequestsPastReceipt()
        UnitUji()
        Pegawai("197702022006041221", "Pegawai Gelar Daftar", "97701", "4000")
        Dim a = Usul("197702022006041221", "Pegawai Gelar Daftar", "1", 3, "G7S1")
        Dim b = Usul("197702022006041221", "Pegawai Gelar Daftar", "1", 2, "G7S1")
        Using j As New Jawab(DialogResult.OK)
            BukaGelar("g7_gl1", "197701012005011221")
            Dim f = Gelar()
            Try
                ' The level combo opens on "S.1" without the test setting it.
                Assert.Equal("S.1", f.Cmb0.Text)
                Assert.True(Ada(f.grd, "a", a))
                Assert.False(Ada(f.grd, "a", b))
                f.txtNama.Text = "Tidak Ada Nama Ini"
                Assert.False(Ada(f.grd, "a", a))
            Finally
                Tutup(f, f.PicX)
            End Try
        End Using
    End Sub

    <Fact> Public Sub GelarSaveStoresTitleLetterData()
        UnitUji()
        Pegawai("197702022006041222", "Pegawai Gelar Simpan", "97701", "4000")
        ' A finished permit (status 5) has its title data entered through BtPBB2 and BtPBB3.
        ' Saving must store each field and set izin_glr_stat to "3".
        Dim a = Usul("197702022006041222", "Pegawai Gelar Simpan", "1", 5, "G7S1")
        Using j As New Jawab(DialogResult.OK)
            BukaGelar("g7_gl2", "197701012005011222")
            Dim f = Gelar()
            Try
                Pilih(f.grd, "a", a)
                Klik(f.BtPBB2)
                f.txt13.Text = "862/5/BKD"
                f.Dt1.Value = New Date(2024, 5, 6)
                f.txt14.Text = "IJZ-001"
                f.Dt2.Value = New Date(2024, 3, 2)
                f.txt15.Text = "Dekan"
                f.txt17.Text = "S.Kom"
                Klik(f.BtPBB3)
                Dim t = Baca("SELECT izin_glr_no, izin_glr_tgl, izin_glr_ijno, izin_glr_ijtgl, izin_glr_bk, izin_glr_stat FROM izinbelajar WHERE izin_id = @p0", a)
                Assert.Equal("862/5/BKD", t.Rows(0)("izin_glr_no"))
                Assert.Equal(New Date(2024, 5, 6), t.Rows(0)("izin_glr_tgl"))
                Assert.Equal("IJZ-001", t.Rows(0)("izin_glr_ijno"))
                Assert.Equal(New Date(2024, 3, 2), t.Rows(0)("izin_glr_ijtgl"))
                Assert.Equal("S.Kom", t.Rows(0)("izin_glr_bk"))
                Assert.Equal("3", t.Rows(0)("izin_glr_stat"))
            Finally
                Tutup(f, f.PicX)
            End Try
        End Using
    End Sub

    <Fact> Public Sub GelarLetterFillsStore()
        UnitUji()
        Pegawai("197702022006041223", "Pegawai Gelar Surat", "97701", "4000")
        ' Title status "3" with letter number, diploma number and title set directly. The letter
        ' row must carry them, with level "Sarjana" for G7S1 where the permit letter used "S.1",
        ' and no message about "S1 dan S2" may appear.
        Dim a = Usul("197702022006041223", "Pegawai Gelar Surat", "1", 5, "G7S1", "3")
        Baca("UPDATE izinbelajar SET izin_glr_no = '862/9/BKD', izin_glr_ijno = 'IJZ-9', izin_glr_bk = 'S.T.' WHERE izin_id = @p0", a)
        Using j As New Jawab(DialogResult.OK)
            BukaGelar("g7_gl3", "197701012005011223")
            Dim f = Gelar()
            Try
                Pilih(f.grd, "a", a)
                Klik(f.BtPBB6)
                Dim t = Lokal("SELECT izin_nip, izin_nosurat, izin_jenjang, izin_noij, izin_gelar FROM izin_bljr")
                Assert.Equal(1, t.Rows.Count)
                Assert.Equal(PisahNIP("197702022006041223"), t.Rows(0)("izin_nip"))
                Assert.Equal("862/9/BKD", t.Rows(0)("izin_nosurat"))
                Assert.Equal("Sarjana", t.Rows(0)("izin_jenjang"))
                Assert.Equal("IJZ-9", t.Rows(0)("izin_noij"))
                Assert.Equal("S.T.", t.Rows(0)("izin_gelar"))
                Assert.DoesNotContain(j.Pesan, Function(p) p.Contains("S1 dan S2"))
            Finally
                Tutup(f, f.PicX)
            End Try
        End Using
    End Sub

    <Fact> Public Sub GelarFinishMarksReady()
        UnitUji()
        Pegawai("197702022006041224", "Pegawai Gelar Selesai", "97701", "4000")
        ' Title status "3" moves to "5" when finished.
        Dim a = Usul("197702022006041224", "Pegawai Gelar Selesai", "1", 5, "G7S1", "3")
        Using j As New Jawab(DialogResult.Yes)
            BukaGelar("g7_gl4", "197701012005011224")
            Dim f = Gelar()
            Try
                Pilih(f.grd, "a", a)
                Klik(f.btnSelesai)
                Assert.Equal("5", Baca("SELECT izin_glr_stat FROM izinbelajar WHERE izin_id = @p0", a).Rows(0)(0))
            Finally
                Tutup(f, f.PicX)
            End Try
        End Using
    End Sub

    <Fact> Public Sub GelarRecordInSimpegAddsEducationAndTitles()
        UnitUji()
        Pegawai("197702022006041225", "Pegawai Gelar Kepeg", "97701", "4000")
        ' Title status "5" becomes "6" when recorded. The education row takes level "08" and code
        ' G7S1 from the programme, the year "2023" from izin_glr_ijtgl, the diploma number and the
        ' university. The employee row takes the same education, level, year and back title.
        Dim a = Usul("197702022006041225", "Pegawai Gelar Kepeg", "1", 5, "G7S1", "5")
        Baca("UPDATE izinbelajar SET izin_glr_ijno = 'IJZ-25', izin_glr_ijtgl = '2023-08-20', izin_glr_bk = 'S.Kom' WHERE izin_id = @p0", a)
        Using j As New Jawab(DialogResult.Yes)
            BukaGelar("g7_gl5", "197701012005011225")
            Dim f = Gelar()
            Try
                Pilih(f.grd, "a", a)
                Klik(f.BtPBB7)
                Assert.Equal("6", Baca("SELECT izin_glr_stat FROM izinbelajar WHERE izin_id = @p0", a).Rows(0)(0))
                Dim r = Baca("SELECT dik_tktdik, dik_dikkod, dik_thnlls, dik_nosttb, dik_glrblk, dik_univ_id FROM rwpendik WHERE dik_pnsnip = @p0", "197702022006041225")
                Assert.Equal(1, r.Rows.Count)
                Assert.Equal("08", r.Rows(0)("dik_tktdik"))
                Assert.Equal("G7S1", r.Rows(0)("dik_dikkod"))
                Assert.Equal("2023", r.Rows(0)("dik_thnlls"))
                Assert.Equal("IJZ-25", r.Rows(0)("dik_nosttb"))
                Assert.Equal(UnivUji(), CInt(r.Rows(0)("dik_univ_id")))
                Dim p = Baca("SELECT pns_penddk, pns_tkdikhir, pns_thnlls, pns_glrblk FROM dbpns WHERE pns_pnsnip = @p0", "197702022006041225")
                Assert.Equal("G7S1", p.Rows(0)("pns_penddk"))
                Assert.Equal("08", p.Rows(0)("pns_tkdikhir"))
                Assert.Equal("2023", p.Rows(0)("pns_thnlls"))
                Assert.Equal("S.Kom", p.Rows(0)("pns_glrblk"))
            Finally
                Tutup(f, f.PicX)
            End Try
        End Using
    End Sub

    ''' <summary>A D-IV or S.1 title replaces the lower back titles; a higher one is added after it.</summary>
    <Fact> Public Sub GelarBackTitleOfDegreeReplacesDiplomaTitle()
        ' The employee starts with a D-III row carrying "A.Md.". Recording the S.1 title must
        ' leave "S.E." alone as the back title. Recording the S.2 after it must give "S.E., M.M."
        ' and level "09".
        UnitUji()
        Pegawai("197702022006041226", "Pegawai Gelar Aturan", "97701", "G7D3")
        Baca("INSERT INTO rwpendik (dik_pnsnip, dik_tktdik, dik_dikkod, dik_thnlls, dik_glrblk) VALUES (@p0, '06', 'G7D3', '2005', 'A.Md.')", "197702022006041226")
        Dim a = Usul("197702022006041226", "Pegawai Gelar Aturan", "1", 5, "G7S1", "5")
        Dim b = Usul("197702022006041226", "Pegawai Gelar Aturan", "1", 5, "G7S2", "5")
        Baca("UPDATE izinbelajar SET izin_glr_ijno = 'IJZ-26', izin_glr_ijtgl = '2012-08-20', izin_glr_bk = 'S.E.' WHERE izin_id = @p0", a)
        Baca("UPDATE izinbelajar SET izin_glr_ijno = 'IJZ-27', izin_glr_ijtgl = '2016-08-20', izin_glr_bk = 'M.M.' WHERE izin_id = @p0", b)
        Using j As New Jawab(DialogResult.Yes)
            BukaGelar("g7_gl6", "197701012005011226")
            Dim f = Gelar()
            Try
                Pilih(f.grd, "a", a)
                Klik(f.BtPBB7)
                Assert.Equal("S.E.", Baca("SELECT pns_glrblk FROM dbpns WHERE pns_pnsnip = @p0", "197702022006041226").Rows(0)(0))
                ' b is at level 09 (G7S2), so the grid is switched to that level before it can be
                ' selected.
                f.Cmb0.SelectedValue = "09"
                Application.DoEvents()
                Pilih(f.grd, "a", b)
                Klik(f.BtPBB7)
                Dim p = Baca("SELECT pns_glrblk, pns_tkdikhir FROM dbpns WHERE pns_pnsnip = @p0", "197702022006041226")
                Assert.Equal("S.E., M.M.", p.Rows(0)(0))
                Assert.Equal("09", p.Rows(0)(1))
            Finally
                Tutup(f, f.PicX)
            End Try
        End Using
    End Sub

    <Fact> Public Sub GelarExportWritesShownRequests()
        UnitUji()
        Pegawai("197702022006041227", "Pegawai Gelar Ekspor", "97701", "4000")
        Dim a = Usul("197702022006041227", "Pegawai Gelar Ekspor", "1", 5, "G7S1", "3")
        ' The letter number and back title are set so the exported line can be checked for both.
        Baca("UPDATE izinbelajar SET izin_glr_no = '862/27/BKD', izin_glr_bk = 'S.Kom' WHERE izin_id = @p0", a)
        Dim bk = Berkas("gelar")
        Using j As New Jawab(DialogResult.OK), s As New Simpan(bk)
            BukaGelar("g7_gl7", "197701012005011227")
            Dim f = Gelar()
            Try
                ' The name filter narrows the export to this one permit, so exactly one line of
                ' the file may name it.
                f.txtNama.Text = "Gelar Ekspor"
                Klik(f.btnEks)
                Dim baris = IO.File.ReadAllLines(bk).Where(Function(l) l.Contains("Pegawai Gelar Ekspor")).ToList
                Assert.Single(baris)
                Assert.Contains("862/27/BKD", baris(0))
                Assert.Contains("S.Kom", baris(0))
            Finally
                Tutup(f, f.PicX)
            End Try
        End Using
    End Sub

    ''' <summary>Printing while the name search shows no request says so instead of failing on the missing grid row.</summary>
    <Fact> Public Sub GelarPrintWithNoShownRequestSaysSo()
        ' No title status is given, and the name filter below leaves the grid without rows when
        ' the print button is clicked.
        UnitUji()
        Pegawai("197702022006041228", "Pegawai Gelar Kosong", "97701", "4000")
        Usul("197702022006041228", "Pegawai Gelar Kosong", "1", 5, "G7S1")
        Using j As New Jawab(DialogResult.OK)
            BukaGelar("g7_gl8", "197701012005011228")
            Dim f = Gelar()
            Try
                f.txtNama.Text = "Tidak Ada Nama Ini"
                Klik(f.BtPBB6)
                ' The printing must end with the "Data tidak ada !" message among those Jawab
                ' recorded.
                Assert.Contains("Data tidak ada !", j.Pesan)
            Finally
                Tutup(f, f.PicX)
            End Try
        End Using
    End Sub
#End Region

End Class
