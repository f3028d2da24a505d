''' <summary>
''' The siDAK analyses: formal education (frm55_AnDik), technical/functional training
''' (frm56_AnLat) and leadership training (frm57_AnLatStr), each opened from its tile, with the unit
''' lookup, the counts, the photo click and the Excel exports. Three employees of the test's own
''' agency 979 (unit 97901), so every count is the test's own:
''' A: III/c, S.1 Teknik, Struktural, male, Pim IV, echelon 41, two archive trainings;
''' B: IV/a, S.2 Ekonomi, JFT, female, no leadership training, echelon 31;
''' C: II/d, D-III Ekonomi, JFU, male, Pim III, echelon 31, one auditor training.
''' </summary>
Public Class AnalisaTests

    ''' <summary>
    ''' NonPublic and Instance let GetMethod find the protected OnCellDoubleClick and
    ''' OnCellContentClick of DataGridView, so PilihUnit and KlikBaris raise the same events a mouse
    ''' click would.
    ''' </summary>
    Private Const Fl As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
    ''' <summary>
    ''' The NIPs of employees A, B and C; DataUji deletes and reinserts them, so each test sees the
    ''' same three whatever earlier tests changed.
    ''' </summary>
    Private Const NipA As String = "198201012012011201"
    Private Const NipB As String = "198202022012012202"
    Private Const NipC As String = "198203032012011203"

#Region "Helpers"
    Private Shared ReadOnly Property Menu As frm0_menu
        Get
            ' The default instance from My.Forms: each call gives the same menu form until it is
            ' disposed, after which VB creates a new one.
            Return SIPINTER.My.MyProject.Forms.frm0_menu
        End Get
    End Property

    ''' <summary>Makes the test rows, logs in with one right and clicks the siDAK panel, then the tile.</summary>
    Private Shared Sub BukaTile(ByVal id As String, ByVal nip As String, ByVal kode As String, ByVal tile As Func(Of frm0_menu, Control))
        ' The rows are written before the login so the analyses read this test's data; the tile is
        ' fetched through the function only after the siDAK panel has been clicked.
        DataUji()
        MasukSebagai(id, nip, "979", kode)
        Menu.Show()
        ' DoEvents lets the shown menu handle its pending messages before the clicks reach its
        ' controls.
        Application.DoEvents()
        Klik(Menu.picSidak)
        Klik(tile(Menu))
    End Sub

    Private Shared Sub DataUji()
        ' ON CONFLICT DO NOTHING keeps a repeat run from failing on the unit and education rows,
        ' which stay in place, unlike the employees, who are rebuilt every time.
        Baca("INSERT INTO refunkerdetil (kdunker, nmunker, nm2, nm3, kdinsduk, nminsduk) VALUES ('97901','Bagian Uji Analisa G12','','','979','Dinas Uji Analisa G12') ON CONFLICT DO NOTHING")
        Baca("INSERT INTO penddk (kd_penddk, nm_penddk, kd_tktdik, kd_rumpun) VALUES ('G12A','S.1 Teknik Sipil G12','08','03'), " &
             "('G12B','S.2 Ekonomi Pembangunan G12','09','04'), ('G12C','D-III Akuntansi G12','06','04') ON CONFLICT DO NOTHING")
        ' Pegawai deletes an employee's history, so it must run before the Latihan and rwpendik
        ' inserts; the other way round those rows would be wiped straight away.
        Pegawai(NipA, "Andi Analisa", "33", "L", "G12A", "1", "4", "41")
        Pegawai(NipB, "Bunga Analisa", "41", "P", "G12B", "2", Nothing, "31")
        Pegawai(NipC, "Candra Analisa", "24", "L", "G12C", "3", "3", "31")
        Latihan(NipA, "Diklat Teknis Arsip G12", "2019-05-10")
        Latihan(NipA, "Diklat Teknis Arsip Lanjut G12", "2021-06-11")
        Latihan(NipC, "Diklat Fungsional Auditor G12", "2020-07-12")
        ' @p0 is A and @p1 is B: A gets S.1 finished 2008, B gets D-III in 2005 and S.2 in 2012,
        ' and C has no education history; the history export checks these rows.
        Baca("INSERT INTO rwpendik (dik_pnsnip, dik_dikkod, dik_thnlls) VALUES (@p0, 'G12A', '2008'), (@p1, 'G12C', '2005'), (@p1, 'G12B', '2012')", NipA, NipB)
    End Sub

    Private Shared Sub Pegawai(ByVal nip As String, ByVal nama As String, ByVal golru As String, ByVal sex As String, ByVal penddk As String,
                               ByVal jnsjab As String, ByVal latstr As String, ByVal kodesl As String)
        ' History rows go first, then the employee, so the insert below starts from nothing for
        ' this NIP and repeated runs never double the trainings.
        Baca("DELETE FROM rwpendik WHERE dik_pnsnip = @p0", nip)
        Baca("DELETE FROM rwdiklattek WHERE lat_nip = @p0", nip)
        Baca("DELETE FROM dbpns WHERE pns_pnsnip = @p0", nip)
        Baca("INSERT INTO dbpns (pns_pnsnip, pns_pnsnam, pns_pnssex, pns_temlhr, pns_tgllhrdt, pns_kedhuk, pns_statpn, pns_golru, pns_tmtgol, pns_unitor, " &
             "pns_jnsjab, pns_namjab, pns_penddk, pns_thnlls, pns_latstr, pns_kodesl) " &
             "VALUES (@p0, @p1, @p2, '0001', '1982-01-01', '01', '2', @p3, '2016-04-01', '97901', @p4, 'Jabatan Uji G12', @p5, '2008', @p6, @p7)",
             nip, nama, sex, golru, jnsjab, penddk, If(latstr, CObj(DBNull.Value)), kodesl)
    End Sub

    Private Shared Sub Latihan(ByVal nip As String, ByVal nama As String, ByVal tgl As String)
        ' Every training is stored with lat_jns 'Teknis', and the date string is parsed so the
        ' column receives a Date, not text.
        Baca("INSERT INTO rwdiklattek (lat_nip, lat_jns, lat_namlat, lat_tglsttp) VALUES (@p0, 'Teknis', @p1, @p2)", nip, nama, Date.Parse(tgl))
    End Sub

    ''' <summary>Clicks the button and returns the texts of the message boxes it showed.</summary>
    Private Shared Function Tekan(ByVal c As Control) As List(Of String)
        ' Jawab is set up before the click and disposed only after its Pesan has been taken, so
        ' the boxes this click raises are caught while it lives.
        Using j As New Jawab(DialogResult.OK)
            Klik(c)
            Return j.Pesan
        End Using
    End Function

    ''' <summary>The lookup opened by btn0: picks the agency 979 by a double click on its row.</summary>
    Private Shared Sub PilihUnit(ByVal f As Form, ByVal btn0 As Control)
        ' The click must show frmBantu and disable the calling form; the tests check that
        ' f.Enabled is back once the pick is made.
        Klik(btn0)
        Dim b = SIPINTER.My.MyProject.Forms.frmBantu
        Assert.True(b.Visible)
        Assert.False(f.Enabled)
        ' First throws if no row's column a holds 979, so a missing agency fails here; the current
        ' cell is set first so the double click lands on that row.
        Dim r = b.DGV.Rows.Cast(Of DataGridViewRow).First(Function(x) x.Cells("a").Value.ToString = "979")
        b.DGV.CurrentCell = r.Cells(b.DGV.Columns("a").Index)
        ' Column and row index are passed as the grid passes them for a real double click;
        ' DoEvents then lets the lookup's handling reach the calling form.
        b.DGV.GetType.GetMethod("OnCellDoubleClick", Fl).Invoke(b.DGV, {New DataGridViewCellEventArgs(b.DGV.CurrentCell.ColumnIndex, r.Index)})
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks a cell of the row of the NIP in the result grid, as the user does.</summary>
    Private Shared Sub KlikBaris(ByVal grd As DataGridView, ByVal nip As String)
        ' Reads column pns_pnsnip as text, as Nip below does; a row with an empty NIP would throw
        ' on ToString.
        Dim r = grd.Rows.Cast(Of DataGridViewRow).First(Function(x) x.Cells("pns_pnsnip").Value.ToString = nip)
        grd.CurrentCell = r.Cells(0)
        grd.GetType.GetMethod("OnCellContentClick", Fl).Invoke(grd, {New DataGridViewCellEventArgs(0, r.Index)})
        Application.DoEvents()
    End Sub

    Private Shared Function Nip(ByVal grd As DataGridView) As List(Of String)
        ' The NIPs in grid order, so the tests check both which employees were found and the order
        ' they are shown in.
        Return grd.Rows.Cast(Of DataGridViewRow).Select(Function(x) x.Cells("pns_pnsnip").Value.ToString).ToList
    End Function

    ''' <summary>Saves the export under a fresh file name and returns the file's lines.</summary>
    Private Shared Function Ekspor(ByVal btn As Control, ByVal nama As String) As String()
        ' One path per export name in the temp folder; Simpan is given that path for the save, and
        ' the export must raise no message box to pass.
        Dim p = IO.Path.Combine(IO.Path.GetTempPath(), "analisa_" & nama & ".xls")
        Using s As New Simpan(p)
            Dim pesan = Tekan(btn)
            Assert.Empty(pesan)
        End Using
        Assert.True(IO.File.Exists(p))
        ' The tests count four lines before the first data row and split the columns on tabs.
        Return IO.File.ReadAllLines(p)
    End Function

    Private Shared Sub Foto(ByVal nip As String)
        ' A 4 by 4 JPEG named by the NIP under image/foto of App_Path; CreateDirectory does
        ' nothing when the folder exists. Row-click tests write it before opening the form and
        ' then check pic.Image.
        Dim folder = IO.Path.Combine(App_Path, "image", "foto")
        IO.Directory.CreateDirectory(folder)
        Using b As New Drawing.Bitmap(4, 4)
            b.Save(IO.Path.Combine(folder, nip & ".JPG"), Drawing.Imaging.ImageFormat.Jpeg)
        End Using
    End Sub
#End Region

#Region "frm55_AnDik"
    Private Shared Function AnDik() As frm55_AnDik
        Return SIPINTER.My.MyProject.Forms.frm55_AnDik
    End Function

    Private Shared Function CariDik(ByVal f As frm55_AnDik) As List(Of String)
        ' Every search here shows exactly one box, the count or 'Data Tidak ada!', so
        ' Assert.Single fails on none or on a second one.
        Dim p = Tekan(f.btn1)
        Assert.Single(p)
        Return p
    End Function

    <Fact> Public Sub AnDikLoadsEducationGroups()
        BukaTile("g12_dik1", "198001012005011301", "030201", Function(m) m.sidak_pic_5)
        Dim f = AnDik()
        Try
            Assert.True(f.Visible)
            ' The checklist must list rpn_nm in rpn_id order; the counts test picks groups by
            ' position on that basis.
            Dim nama = Baca("SELECT rpn_nm FROM pnddk_rumpun ORDER BY rpn_id").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString).ToList
            Assert.Equal(nama, f.chPnddk.Items.Cast(Of Object).Select(Function(x) x.ToString).ToList)
        Finally
            ' Tutup sits in Finally, here as in every test, so the form is closed even when an
            ' assertion fails.
            Tutup(f, f.PicX)
        End Try
    End Sub

    <Fact> Public Sub AnDikUnitLookupFillsAgency()
        BukaTile("g12_dik2", "198001012005011302", "030201", Function(m) m.sidak_pic_5)
        Dim f = AnDik()
        Try
            PilihUnit(f, f.btn0)
            Assert.True(f.Enabled)
            Assert.Equal("979", f.txtF0.Text)
            Assert.Equal("Dinas Uji Analisa G12", f.txtF1.Text)
        Finally
            Tutup(f, f.PicX)
        End Try
    End Sub

    <Fact> Public Sub AnDikAnalysisShowsAgencyEmployeesHighestRankFirst()
        BukaTile("g12_dik3", "198001012005011303", "030201", Function(m) m.sidak_pic_5)
        Dim f = AnDik()
        Try
            ' Only the agency code is set, so all three of 979 are found; the order B, A, C
            ' follows ranks 41, 33 and 24.
            f.txtF0.Text = "979"
            Assert.Equal({"Ditemukan : 3 pegawai"}, CariDik(f))
            Assert.Equal({NipB, NipA, NipC}, Nip(f.grd))
            Assert.Equal("Pendidikan Akhir", f.grd.Columns(21).HeaderText)
        Finally
            Tutup(f, f.PicX)
        End Try
    End Sub

    <Fact> Public Sub AnDikCountsFollowLevelGroupRankKindSexAndMajor()
        BukaTile("g12_dik4", "198001012005011304", "030201", Function(m) m.sidak_pic_5)
        Dim f = AnDik()
        Try
            f.txtF0.Text = "979"
            ' Levels S.2 ('09') and D-III ('06').
            f.TktDik8.Checked = True : f.TktDik5.Checked = True
            ' Each filter is cleared before the next, so every count below comes from the agency
            ' plus one filter; S.2 and D-III keep B and C, and A's S.1 drops out.
            Assert.Equal({"Ditemukan : 2 pegawai"}, CariDik(f))
            Assert.Equal({NipB, NipC}, Nip(f.grd))
            f.TktDik8.Checked = False : f.TktDik5.Checked = False
            ' Group by list position: the fourth item is rpn_id '04' (Ekonomi), the third '03' (Teknik).
            f.chPnddk.SetItemChecked(3, True)
            ' Ekonomi alone gives B and C; adding Teknik gives all three; Teknik alone leaves A.
            Assert.Equal({"Ditemukan : 2 pegawai"}, CariDik(f))
            f.chPnddk.SetItemChecked(2, True)
            Assert.Equal({"Ditemukan : 3 pegawai"}, CariDik(f))
            f.chPnddk.SetItemChecked(3, False)
            Assert.Equal({"Ditemukan : 1 pegawai"}, CariDik(f))
            Assert.Equal({NipA}, Nip(f.grd))
            f.chPnddk.SetItemChecked(2, False)
            ' Ranks II and III.
            f.Gol2.Checked = True : f.Gol3.Checked = True
            ' III/c and II/d keep A and C, in that order; B at IV/a drops out.
            Assert.Equal({"Ditemukan : 2 pegawai"}, CariDik(f))
            Assert.Equal({NipA, NipC}, Nip(f.grd))
            f.Gol2.Checked = False : f.Gol3.Checked = False
            ' Index 2 of Cmb1 leaves only B; in the data she alone has kind '2' and sex 'P'.
            f.Cmb1.SelectedIndex = 2
            Assert.Equal({"Ditemukan : 1 pegawai"}, CariDik(f))
            Assert.Equal({NipB}, Nip(f.grd))
            f.Cmb1.SelectedIndex = 0
            ' Index 1 of Cmb2 keeps two, matching A and C, the two with sex 'L'.
            f.Cmb2.SelectedIndex = 1
            Assert.Equal({"Ditemukan : 2 pegawai"}, CariDik(f))
            f.Cmb2.SelectedIndex = 0
            ' 'Akuntansi' appears only in C's major name.
            f.txtF3.Text = "Akuntansi"
            Assert.Equal({"Ditemukan : 1 pegawai"}, CariDik(f))
            Assert.Equal({NipC}, Nip(f.grd))
            ' With the major still set, this level matches nobody, so the box reads 'Data Tidak
            ' ada!' and the grid is left with no DataSource.
            f.TktDik7.Checked = True
            Assert.Equal({"Data Tidak ada!"}, CariDik(f))
            Assert.Null(f.grd.DataSource)
        Finally
            Tutup(f, f.PicX)
        End Try
    End Sub

    <Fact> Public Sub AnDikRowClickShowsEmployeeAndPhoto()
        BukaTile("g12_dik5", "198001012005011305", "030201", Function(m) m.sidak_pic_5)
        Foto(NipA)
        Dim f = AnDik()
        Try
            f.txtF0.Text = "979"
            CariDik(f)
            KlikBaris(f.grd, NipA)
            ' txt6 and txt7 show A's S.1 major and the year 2008 he was inserted with.
            Assert.Equal(NipA, f.txt0.Text)
            Assert.Contains("Andi Analisa", f.txt1.Text)
            Assert.Equal("Jabatan Uji G12", f.txt4.Text)
            Assert.Equal("Dinas Uji Analisa G12", f.txt5.Text)
            Assert.Equal("S.1 Teknik Sipil G12", f.txt6.Text)
            Assert.Equal("2008", f.txt7.Text)
            Assert.NotNull(f.pic.Image)
        Finally
            Tutup(f, f.PicX)
        End Try
    End Sub

    <Fact> Public Sub AnDikExportWritesLastEducationPerEmployee()
        BukaTile("g12_dik6", "198001012005011306", "030201", Function(m) m.sidak_pic_5)
        Dim f = AnDik()
        Try
            f.txtF0.Text = "979"
            CariDik(f)
            Dim baris = Ekspor(f.btn2, "dik")
            ' Seven lines: four before the data and one numbered row per employee, B, A, C in grid
            ' order, each with the education set in dbpns.
            Assert.Equal(7, baris.Length)
            Assert.StartsWith("1" & vbTab, baris(4))
            Assert.Contains("Bunga Analisa", baris(4))
            Assert.Contains("S.2 Ekonomi Pembangunan G12", baris(4))
            Assert.Contains("Andi Analisa", baris(5))
            Assert.Contains("Candra Analisa", baris(6))
            Assert.Contains("D-III Akuntansi G12", baris(6))
        Finally
            Tutup(f, f.PicX)
        End Try
    End Sub

    <Fact> Public Sub AnDikHistoryExportWritesTrainingsAndEducationUnderEachEmployee()
        BukaTile("g12_dik7", "198001012005011307", "030201", Function(m) m.sidak_pic_5)
        Dim f = AnDik()
        Try
            f.txtF0.Text = "979"
            CariDik(f)
            ' Each employee takes as many rows as the longer of his two lists: B 2 (no trainings,
            ' two educations), A 2 (two, one), C 1, so B fills rows 4–5, A 6–7, C 8; training name
            ' and year sit in columns 8 and 9, education in 11 and 12.
            Dim sel = Ekspor(f.Btn4, "dikA").Select(Function(b) b.Split(ControlChars.Tab)).ToArray
            ' B (one block of two education rows), then A (two trainings, one education), then C.
            Assert.Contains("Bunga Analisa", sel(4)(1))
            ' B's education rows come in year order, 2005 before 2012.
            Assert.Equal({"D-III Akuntansi G12", "2005"}, {sel(4)(11), sel(4)(12)})
            Assert.Equal({"S.2 Ekonomi Pembangunan G12", "2012"}, {sel(5)(11), sel(5)(12)})
            Assert.Contains("Andi Analisa", sel(6)(1))
            Assert.Equal({"Diklat Teknis Arsip G12", "2019"}, {sel(6)(8), sel(6)(9)})
            Assert.Equal({"S.1 Teknik Sipil G12", "2008"}, {sel(6)(11), sel(6)(12)})
            Assert.Equal({"Diklat Teknis Arsip Lanjut G12", "2021"}, {sel(7)(8), sel(7)(9)})
            Assert.Contains("Candra Analisa", sel(8)(1))
            Assert.Equal("Diklat Fungsional Auditor G12", sel(8)(8))
        Finally
            Tutup(f, f.PicX)
        End Try
    End Sub

    <Fact> Public Sub AnDikHistoryExportGivesEmployeeWithoutHistoryHisOwnRow()
        BukaTile("g12_dik8", "198001012005011308", "030201", Function(m) m.sidak_pic_5)
        ' Without education rows B has no history at all, since DataUji gives her no trainings.
        Baca("DELETE FROM rwpendik WHERE dik_pnsnip = @p0", NipB)
        Dim f = AnDik()
        Try
            f.txtF0.Text = "979"
            CariDik(f)
            Dim sel = Ekspor(f.Btn4, "dikA0").Select(Function(b) b.Split(ControlChars.Tab)).ToArray
            ' B has neither training nor education and still takes one row before A.
            Assert.Contains("Bunga Analisa", sel(4)(1))
            ' A still takes rows 5 and 6, so C lands on row 7.
            Assert.Contains("Andi Analisa", sel(5)(1))
            Assert.Contains("Candra Analisa", sel(7)(1))
        Finally
            Tutup(f, f.PicX)
        End Try
    End Sub
#End Region

#Region "frm56_AnLat"
    Private Shared Function AnLat() As frm56_AnLat
        Return SIPINTER.My.MyProject.Forms.frm56_AnLat
    End Function

    <Fact> Public Sub AnLatUnitLookupFillsAgency()
        BukaTile("g12_lat1", "198001012005011311", "030202", Function(m) m.sidak_pic_6)
        Dim f = AnLat()
        Try
            Assert.True(f.Visible)
            PilihUnit(f, f.btn0)
            Assert.True(f.Enabled)
            Assert.Equal("979", f.txtF0.Text)
            Assert.Equal("Dinas Uji Analisa G12", f.txtF1.Text)
        Finally
            Tutup(f, f.PicX)
        End Try
    End Sub

    <Fact> Public Sub AnLatAnalysisListsEachMatchingTraining()
        BukaTile("g12_lat2", "198001012005011312", "030202", Function(m) m.sidak_pic_6)
        Dim f = AnLat()
        Try
            f.txtF0.Text = "979"
            f.txtF2.Text = "Arsip"
            ' 'Arsip' matches A's two trainings; the count is of rows, so one employee is reported
            ' as 2 and listed twice.
            Assert.Equal({"Ditemukan : 2 pegawai"}, Tekan(f.btn1))
            Assert.Equal({NipA, NipA}, Nip(f.grd))
            Assert.Equal("Diklat", f.grd.Columns(4).HeaderText)
        Finally
            Tutup(f, f.PicX)
        End Try
    End Sub

    <Fact> Public Sub AnLatCountsNeedATrainingNameAndFollowTheFilters()
        BukaTile("g12_lat3", "198001012005011313", "030202", Function(m) m.sidak_pic_6)
        Dim f = AnLat()
        Try
            f.txtF0.Text = "979"
            ' Without a training name the search stops with this box and binds nothing.
            Assert.Equal({"Tentukan Nama Diklat Teknis / Fungsional !"}, Tekan(f.btn1))
            Assert.Null(f.grd.DataSource)
            f.txtF2.Text = "Arsip" : f.txtF3.Text = "Auditor"
            ' Two names widen the search: A's two Arsip rows plus C's Auditor row make 3.
            Assert.Equal({"Ditemukan : 3 pegawai"}, Tekan(f.btn1))
            ' D-III ('06') only.
            f.TktDik5.Checked = True
            Assert.Equal({"Ditemukan : 1 pegawai"}, Tekan(f.btn1))
            Assert.Equal({NipC}, Nip(f.grd))
            f.TktDik5.Checked = False
            ' Rank III keeps A's two rows; C at II/d drops out.
            f.Gol3.Checked = True
            Assert.Equal({"Ditemukan : 2 pegawai"}, Tekan(f.btn1))
            f.Gol3.Checked = False
            f.Cmb1.SelectedIndex = 3
            ' One row is left, which must be C's, since A's rows pass or fail as a pair.
            Assert.Equal({"Ditemukan : 1 pegawai"}, Tekan(f.btn1))
            f.Cmb1.SelectedIndex = 0
            f.Cmb2.SelectedIndex = 2
            ' Neither A's nor C's rows pass this choice.
            Assert.Equal({"Data Tidak ada!"}, Tekan(f.btn1))
            Assert.Null(f.grd.DataSource)
        Finally
            Tutup(f, f.PicX)
        End Try
    End Sub

    <Fact> Public Sub AnLatRowClickShowsEmployeeTrainingAndPhoto()
        BukaTile("g12_lat4", "198001012005011314", "030202", Function(m) m.sidak_pic_6)
        Foto(NipC)
        Dim f = AnLat()
        Try
            f.txtF0.Text = "979"
            f.txtF2.Text = "Auditor"
            Tekan(f.btn1)
            KlikBaris(f.grd, NipC)
            Assert.Equal(NipC, f.txt0.Text)
            Assert.Contains("Candra Analisa", f.txt1.Text)
            ' txt8 shows the training of the clicked row.
            Assert.Equal("Diklat Fungsional Auditor G12", f.txt8.Text)
            Assert.NotNull(f.pic.Image)
        Finally
            Tutup(f, f.PicX)
        End Try
    End Sub

    <Fact> Public Sub AnLatRowClickShowsEmptyPosition()
        BukaTile("g12_lat6", "198001012005011316", "030202", Function(m) m.sidak_pic_6)
        ' A NULL position name must show as an empty text box.
        Baca("UPDATE dbpns SET pns_namjab = NULL WHERE pns_pnsnip = @p0", NipC)
        Dim f = AnLat()
        Try
            f.txtF0.Text = "979"
            f.txtF2.Text = "Auditor"
            Tekan(f.btn1)
            KlikBaris(f.grd, NipC)
            Assert.Equal(NipC, f.txt0.Text)
            Assert.Equal("", f.txt4.Text)
        Finally
            Tutup(f, f.PicX)
        End Try
    End Sub

    <Fact> Public Sub AnLatExportWritesShownRows()
        BukaTile("g12_lat5", "198001012005011315", "030202", Function(m) m.sidak_pic_6)
        Dim f = AnLat()
        Try
            f.txtF0.Text = "979"
            ' 'G12' is in every test training name, so all three rows are found.
            f.txtF2.Text = "G12"
            Tekan(f.btn1)
            Dim sel = Ekspor(f.btn2, "lat").Select(Function(b) b.Split(ControlChars.Tab)).ToArray
            Assert.Equal(7, sel.Length)
            Assert.Equal({"1", "2", "3"}, {sel(4)(0), sel(5)(0), sel(6)(0)})
            ' A's two rows may come in either order, so they are compared sorted; C's row is
            ' third, with the D-III education in column 9.
            Assert.Equal({"Diklat Teknis Arsip G12", "Diklat Teknis Arsip Lanjut G12"}, {sel(4)(3), sel(5)(3)}.OrderBy(Function(x) x))
            Assert.Contains("Andi Analisa", sel(4)(1))
            Assert.Equal("Diklat Fungsional Auditor G12", sel(6)(3))
            Assert.Equal("D-III Akuntansi G12", sel(6)(9))
        Finally
            Tutup(f, f.PicX)
        End Try
    End Sub
#End Region

#Region "frm57_AnLatStr"
    Private Shared Function AnLatStr() As frm57_AnLatStr
        Return SIPINTER.My.MyProject.Forms.frm57_AnLatStr
    End Function

    <Fact> Public Sub AnLatStrUnitLookupFillsAgency()
        BukaTile("g12_str1", "198001012005011321", "030203", Function(m) m.sidak_pic_7)
        Dim f = AnLatStr()
        Try
            Assert.True(f.Visible)
            PilihUnit(f, f.btn0)
            Assert.True(f.Enabled)
            Assert.Equal("979", f.txtF0.Text)
            Assert.Equal("Dinas Uji Analisa G12", f.txtF1.Text)
        Finally
            Tutup(f, f.PicX)
        End Try
    End Sub

    <Fact> Public Sub AnLatStrAnalysisShowsTrainedAtLevelAndCountInHeader()
        BukaTile("g12_str2", "198001012005011322", "030203", Function(m) m.sidak_pic_7)
        Dim f = AnLatStr()
        Try
            f.txtF0.Text = "979"
            f.Cmb0.SelectedIndex = 0
            f.cmb1.SelectedIndex = 2
            ' Index 0 of Cmb0 with index 2 of cmb1 finds C, whose level '3' is shown as 'Diklat
            ' Pim Tk. III'; the header ends with the count as well.
            Assert.Equal({"Ditemukan : 1 pegawai"}, Tekan(f.btn1))
            Assert.Equal({NipC}, Nip(f.grd))
            Assert.Equal("Diklat Pim Tk. III", f.grd.Item("lat_namlat", 0).Value.ToString)
            Assert.EndsWith("ditemukan sejumlah 1 pegawai", f.lblHeader.Text)
        Finally
            Tutup(f, f.PicX)
        End Try
    End Sub

    <Fact> Public Sub AnLatStrCountsFollowLevelPositionAndUntrained()
        BukaTile("g12_str3", "198001012005011323", "030203", Function(m) m.sidak_pic_7)
        Dim f = AnLatStr()
        Try
            f.txtF0.Text = "979"
            f.Cmb0.SelectedIndex = 0
            f.cmb1.SelectedIndex = 3
            ' Index 3 of cmb1 finds A, whose level is '4'.
            Assert.Equal({"Ditemukan : 1 pegawai"}, Tekan(f.btn1))
            Assert.Equal({NipA}, Nip(f.grd))
            ' Pim III held by an administrator (echelon 3x), not by a supervisor (4x).
            f.cmb1.SelectedIndex = 2
            f.Cmb3.SelectedIndex = 2
            Assert.Equal({"Ditemukan : 1 pegawai"}, Tekan(f.btn1))
            f.Cmb3.SelectedIndex = 3
            Assert.Equal({"Data Tidak ada!"}, Tekan(f.btn1))
            Assert.EndsWith("Struktural...", f.lblHeader.Text)
            ' Not yet trained for the position: administrators with none or Pim IV only.
            f.Cmb0.SelectedIndex = 1
            Assert.False(f.cmb1.Enabled)
            f.Cmb3.SelectedIndex = 1
            ' B alone qualifies: echelon 31 with no leadership level, shown as '-'; C, also 31,
            ' already holds Pim III.
            Assert.Equal({"Ditemukan : 1 pegawai"}, Tekan(f.btn1))
            Assert.Equal({NipB}, Nip(f.grd))
            Assert.Equal("-", f.grd.Item("lat_namlat", 0).Value.ToString)
            f.Cmb3.SelectedIndex = 2
            ' Index 2 of Cmb3 finds nobody in this mode.
            Assert.Equal({"Data Tidak ada!"}, Tekan(f.btn1))
        Finally
            Tutup(f, f.PicX)
        End Try
    End Sub

    <Fact> Public Sub AnLatStrRowClickShowsEmployeeAndPhoto()
        BukaTile("g12_str4", "198001012005011324", "030203", Function(m) m.sidak_pic_7)
        Foto(NipA)
        Dim f = AnLatStr()
        Try
            f.txtF0.Text = "979"
            f.Cmb0.SelectedIndex = 0
            ' Same search as the counts test: Pim IV, which only A holds.
            f.cmb1.SelectedIndex = 3
            Tekan(f.btn1)
            KlikBaris(f.grd, NipA)
            Assert.Equal(NipA, f.txt0.Text)
            Assert.Contains("Andi Analisa", f.txt1.Text)
            Assert.Equal("Diklat Pim Tk. IV", f.txt8.Text)
            Assert.NotNull(f.pic.Image)
        Finally
            Tutup(f, f.PicX)
        End Try
    End Sub

    <Fact> Public Sub AnLatStrExportWritesShownRows()
        BukaTile("g12_str5", "198001012005011325", "030203", Function(m) m.sidak_pic_7)
        Dim f = AnLatStr()
        Try
            f.txtF0.Text = "979"
            f.Cmb0.SelectedIndex = 1
            f.Cmb3.SelectedIndex = 1
            Tekan(f.btn1)
            Dim sel = Ekspor(f.btn2, "str").Select(Function(b) b.Split(ControlChars.Tab)).ToArray
            ' Four lines before the data, then B's single row; column 3 holds '-' for no training
            ' and column 8 the agency name.
            Assert.Equal(5, sel.Length)
            Assert.Equal("1", sel(4)(0))
            Assert.Contains("Bunga Analisa", sel(4)(1))
            Assert.Equal("-", sel(4)(3))
            Assert.Equal("Dinas Uji Analisa G12", sel(4)(8))
        Finally
            Tutup(f, f.PicX)
        End Try
    End Sub
#End Region

End Class
