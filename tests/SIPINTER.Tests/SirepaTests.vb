''' <summary>
''' SIREPA (staff planning): frm60_Sirepa and the screens of its side menu, frm61_Formasi,
''' frm62_Sekolah, frm63_Kurikulum, frm64_TgsGuru, frm65_FormasiGuru, with the prints
''' frmRptFormasi, frptForGur and fRptForGurSMP; then the teacher formation counts.
''' </summary>
Public Class SirepaTests

    ' An office with two positions, a primary-school district with two schools, a junior high school.
    Private Const Kantor As String = "5099"
    ''' <summary>
    ''' Sd1 and Sd2 are this code followed by "01" and "02", so the prefix deletes in Sekolah (LIKE
    ''' Kecamatan &amp; "%") sweep the district row and both schools, and the primary formation
    ''' tests pick Kecamatan to get both schools at once.
    ''' </summary>
    Private Const Kecamatan As String = "4012990"
    Private Const Sd1 As String = "401299001"
    Private Const Sd2 As String = "401299002"
    ''' <summary>
    ''' Neither "4011990" nor "4012990" is a prefix of the other, so the primary and junior cleanups
    ''' in Sekolah never touch each other's rows.
    ''' </summary>
    Private Const Smp As String = "4011990"

    ''' <summary>
    ''' Tutup closes open forms whose Name is in this list; a form left off it stays open after the
    ''' test until the next MasukSebagai call disposes every open form but frm0_menu.
    ''' </summary>
    Private Shared ReadOnly Layar As String() = {"frm60_Sirepa", "frm61_Formasi", "frm62_Sekolah", "frm63_Kurikulum", "frm64_TgsGuru",
                                                 "frm65_FormasiGuru", "frmBantu", "frmRptFormasi", "frptForGur", "fRptForGurSMP"}

    Private Shared Sub Unit(ByVal kd As String, ByVal nm As String, ByVal induk As String)
        Baca("DELETE FROM refunkerdetil WHERE kdunker = @p0", kd)
        Baca("INSERT INTO refunkerdetil (kdunker, nmunker, nm2, nm3, kdinsduk, nminsduk) VALUES (@p0, @p1, '', '', @p2, @p1)", kd, nm, induk)
    End Sub

    ''' <summary>An active employee of a unit, with his teaching task, extra duty and positions.</summary>
    Private Shared Sub Pegawai(ByVal nip As String, ByVal unor As String, ByVal jab As String, ByVal tgs As String,
                               Optional ByVal tam As String = Nothing, Optional ByVal jabfun As String = Nothing)
        ' Removing the NIP first lets the same employee be made again on every run without a key
        ' clash.
        Baca("DELETE FROM dbpns WHERE pns_pnsnip = @p0", nip)
        ' Every employee gets the same fixed birth data, status and rank '33', and the name
        ' "Pegawai " plus the NIP's last four digits, e.g. "197901012005011101" gives "Pegawai
        ' 1101"; a Nothing task, extra duty or position code is passed as DBNull so the column is
        ' stored as SQL NULL.
        Baca("INSERT INTO dbpns (pns_pnsnip, pns_pnsnam, pns_pnssex, pns_temlhr, pns_tgllhrdt, pns_kedhuk, pns_statpn, pns_golru, pns_unitor, pns_jnsjab, pns_namjab, pns_penddk, pns_tktdik, pns_tgsgrds, pns_tgstam, pns_jabfun) " &
             "VALUES (@p0, @p1, '1', '0001', '1980-01-01', '01', '2', '33', @p2, '2', @p3, '4000', '40', @p4, @p5, @p6)",
             nip, "Pegawai " & Right(nip, 4), unor, jab, If(tgs, CObj(DBNull.Value)), If(tam, CObj(DBNull.Value)), If(jabfun, CObj(DBNull.Value)))
    End Sub

    ''' <summary>The schools, their teachers and the curriculum that the formation counts use.</summary>
    Private Shared Sub Sekolah()
        ' The district row is its own parent and both primary schools hang under it, while the
        ' junior high school is its own parent.
        Unit(Kecamatan, "SDN Kecamatan Sirepauji", Kecamatan)
        Unit(Sd1, "SD Negeri 1 Sirepauji", Kecamatan)
        Unit(Sd2, "SD Negeri 2 Sirepauji", Kecamatan)
        Unit(Smp, "SMPN 99 Sirepauji", Smp)
        ' Every employee under the district or the junior high school is deleted before the
        ' teachers below are made, so the formation counts see only these eight primary and eight
        ' junior teachers.
        Baca("DELETE FROM dbpns WHERE pns_unitor LIKE @p0 OR pns_unitor LIKE @p1", Kecamatan & "%", Smp & "%")
        Baca("DELETE FROM dbsd WHERE sd_idsd LIKE @p0", Kecamatan & "%")
        Baca("DELETE FROM dbsmp WHERE smp_idsmp LIKE @p0", Smp & "%")
        ' Sd1 has 6 classes and 150 pupils, Sd2 has 0 classes and 40 pupils; the total row "Z" in
        ' PrimaryTeacherNeedPerSchool expects 6 classes and 150 + 40 = 190 pupils.
        Baca("INSERT INTO dbsd (sd_idsd, sd_namsd, sd_rbl, sd_jmlsis, sd_alamat) VALUES (@p0, 'SD Negeri 1 Sirepauji', 6, 150, 'Jl. Satu'), (@p1, 'SD Negeri 2 Sirepauji', 0, 40, 'Jl. Dua')", Sd1, Sd2)
        ' Eight classes and 250 pupils in each of the three grades, 750 pupils in all;
        ' JuniorTeacherNeedPerSubject divides those 750 pupils by 150 to get 5 counsellors.
        Baca("INSERT INTO dbsmp (smp_idsmp, smp_namsmp, smp_rbla, smp_rblb, smp_rblc, smp_sisa, smp_sisb, smp_sisc, smp_alamat) VALUES (@p0, 'SMPN 99 Sirepauji', 8, 8, 8, 250, 250, 250, 'Jl. Tiga')", Smp)
        ' Every primary subject other than 201, 203 and 204 is removed, so these three codes are
        ' the only ones that can exist when the primary count runs.
        Baca("DELETE FROM kursd WHERE sd_idmapel NOT IN ('201', '203', '204')")
        ' DO NOTHING means a code that already exists keeps its stored hours; only missing codes
        ' get 24.
        Baca("INSERT INTO kursd (sd_idmapel, sd_mapel, sd_kur) VALUES ('201', 'Guru Kelas', 24), ('203', 'PJOK', 24), ('204', 'PAI', 24) ON CONFLICT (sd_idmapel) DO NOTHING")
        ' DO UPDATE resets the hours on every run, so an earlier run's changes cannot move the
        ' worked numbers: 6 + 6 + 6 = 18 weekly hours for 391 and 2 + 2 + 2 = 6 for 392; other
        ' junior subjects are left in place.
        Baca("INSERT INTO kursmp (smp_idmapel, smp_mapel, smp_1, smp_2, smp_3) VALUES ('391', 'Matematika Uji', 6, 6, 6), ('392', 'Seni Uji', 2, 2, 2) " &
             "ON CONFLICT (smp_idmapel) DO UPDATE SET smp_1 = EXCLUDED.smp_1, smp_2 = EXCLUDED.smp_2, smp_3 = EXCLUDED.smp_3")
        ' The extra duty G9KS must exist for the head of school's row to show its name "Kepala
        ' Sekolah Uji" in frm64_TgsGuru; an existing row is kept.
        Baca("INSERT INTO tgstam (tam_kdtam, tam_namtam) VALUES ('G9KS', 'Kepala Sekolah Uji') ON CONFLICT (tam_kdtam) DO NOTHING")
        ' SD 1: five class teachers, one of them head of school, two PE teachers, one religion teacher; SD 2 none.
        Pegawai("197901012005011101", Sd1, "Guru Kelas", "201", "G9KS")
        ' The NIP is a 17-character prefix plus the single digit i, giving ...1102 to ...1105, all
        ' 18 characters like the others.
        For i = 2 To 5
            Pegawai("19790101200501110" & i, Sd1, "Guru Kelas", "201")
        Next
        ' The task codes 203 and 204 match the primary subjects in kursd, as 201 does for the
        ' class teachers.
        Pegawai("197901012005011106", Sd1, "Guru PJOK", "203")
        Pegawai("197901012005011107", Sd1, "Guru PJOK", "203")
        Pegawai("197901012005011108", Sd1, "Guru PAI", "204")
        ' SMP: four maths, three art, one counselling teacher.
        For i = 1 To 4
            ' Maths teachers ...1201 to ...1204 hold task 391, the code of the maths row seeded in
            ' kursmp.
            Pegawai("19790101200501120" & i, Smp, "Guru Matematika", "391")
        Next
        For i = 5 To 7
            ' Art teachers ...1205 to ...1207 hold task 392; with the maths and counselling
            ' teachers that makes the eight junior rows the tests count.
            Pegawai("19790101200501120" & i, Smp, "Guru Seni", "392")
        Next
        ' Task 313 has no kursmp row here, yet JuniorTeacherNeedPerSubject expects a "313" row
        ' with 1 holder and a need of 5 taken from the pupil numbers.
        Pegawai("197901012005011208", Smp, "Guru BK", "313")
    End Sub

    ''' <summary>Logs in with the rights and opens frm60_Sirepa from the menu's SIREPA tile.</summary>
    Private Shared Function Sirepa(ByVal id As String, ByVal nip As String, ByVal unor As String, ByVal ParamArray kode() As String) As frm60_Sirepa
        ' Right "04" goes first in every call and the caller's side-menu rights follow it.
        MasukSebagai(id, nip, unor, {"04"}.Concat(kode).ToArray)
        ' The menu is shown before its tile is clicked; Klik raises OnClick through reflection and
        ' then pumps messages, so the tile's handler has run before the next line.
        Dim m = SIPINTER.My.MyProject.Forms.frm0_menu
        m.Show()
        Klik(m.picSirepa)
        ' The default instance is returned, and the tests drive it as the screen the tile opened.
        Return SIPINTER.My.MyProject.Forms.frm60_Sirepa
    End Function

    ''' <summary>
    ''' This class's own parameterless Tutup, called from every test's Finally; Uji's Tutup takes a
    ''' form and its close control instead.
    ''' </summary>
    Private Shared Sub Tutup()
        ' OpenForms is copied with ToList first because closing a form removes it from the
        ' collection being enumerated.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            If Layar.Contains(f.Name) Then f.Close()
        Next
        ' Pumping messages lets the close handlers run before the next test logs in.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Isi returns one column's values, looked up by column name, in row order; every cell in that
    ''' column must hold a value, since ToString is called on it.
    ''' </summary>
    Private Shared Function Isi(ByVal g As DataGridView, ByVal kolom As String) As List(Of String)
        Return g.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(kolom).Value.ToString).ToList
    End Function

#Region "frm60_Sirepa"
    ''' <summary>A quota of 3 for a position and one active holder of it in the unit.</summary>
    Private Shared Sub Formasi()
        ' Positions and employees of the office are wiped first, so each test starts with exactly
        ' these two positions and one holder each.
        Unit(Kantor, "Dinas Sirepauji", Kantor)
        Baca("DELETE FROM refformasi WHERE unitor = @p0", Kantor)
        Baca("DELETE FROM dbpns WHERE pns_unitor = @p0", Kantor)
        ' Analis has class 9 and quota 3, Pranata class 7 and quota 2; jnsjab '2' is the kind
        ' FormationSettingsShownForUnit expects to be shown as "Fungsional".
        Baca("INSERT INTO refformasi (unitor, kdjab, jnsjab, nmjab, class, formasi) VALUES (@p0, 'G9A', '2', 'Analis Sirepauji', 9, 3), (@p0, 'G9B', '2', 'Pranata Sirepauji', 7, 2)", Kantor)
        ' Holders are tied to a position by pns_jabfun equal to its kdjab; they have no teaching
        ' task.
        Pegawai("197902022006021101", Kantor, "Analis Sirepauji", Nothing, Nothing, "G9A")
        Pegawai("197902022006021102", Kantor, "Pranata Sirepauji", Nothing, Nothing, "G9B")
    End Sub

    <Fact> Public Sub RecapShowsQuotaHoldersAndNeed()
        Formasi()
        ' A teacher position is filled by the teachers holding that teaching task.
        Baca("INSERT INTO refformasi (unitor, kdjab, jnsjab, nmjab, class, formasi) VALUES (@p0, '209', '5', 'Guru Mulok Sirepauji', 5, 2)", Kantor)
        ' This teacher has no position code, only teaching task 209 equal to the position's kdjab,
        ' and the recap still counts him: quota 2, one holder, need 1.
        Pegawai("197902022006021103", Kantor, "Guru Mulok Sirepauji", "209")
        ' Jawab answers every message box with OK while the test runs, and Using stops its timer
        ' even when an assertion fails.
        Using j As New Jawab
            Try
                ' Each test logs in with its own id and NIP; BuatPengguna deletes earlier rows for
                ' them, so reruns start clean.
                Dim f = Sirepa("g9_rekap", "197903032007031001", Kantor)
                Klik(f.btn0)
                Assert.Equal({"Analis Sirepauji", "Pranata Sirepauji", "Guru Mulok Sirepauji"}, Isi(f.DGVformasi, "e"))
                ' Row 0 is Analis: quota 3 in f, holders 1 in g, need 3 - 1 = 2 in h.
                Assert.Equal({"3", "1", "2"}, {"f", "g", "h"}.Select(Function(c) f.DGVformasi.Rows(0).Cells(c).Value.ToString))
                Assert.Equal({"2", "1", "1"}, {"f", "g", "h"}.Select(Function(c) f.DGVformasi.Rows(2).Cells(c).Value.ToString))
            Finally
                Tutup()
            End Try
        End Using
    End Sub

    <Fact> Public Sub SelectedPositionShowsItsHolders()
        Formasi()
        Using j As New Jawab
            Try
                Dim f = Sirepa("g9_detil", "197903032007031002", Kantor)
                Klik(f.btn0)
                ' After a load the first row is current, so tD0 shows the NIP of Analis's only
                ' holder.
                Assert.Equal("197902022006021101", f.tD0.Text)
                ' Moving the current cell to row 1 (Pranata) and pumping messages lets the
                ' selection handling refill tD0 and the detail grid.
                f.DGVformasi.CurrentCell = f.DGVformasi.Rows(1).Cells(4)
                Application.DoEvents()
                Assert.Equal("197902022006021102", f.tD0.Text)
                Assert.Equal({"197902022006021102"}, Isi(f.DGVdetil, "c"))
            Finally
                Tutup()
            End Try
        End Using
    End Sub

    <Fact> Public Sub RecapFiltersByPositionAndUnit()
        Formasi()
        Using j As New Jawab
            Try
                Dim f = Sirepa("g9_saring", "197903032007031003", Kantor)
                Klik(f.btn0)
                ' The filter applies on the text change alone, with no second click on btn0;
                ' "Pranata" leaves one row.
                f.txt1.Text = "Pranata"
                Assert.Equal({"Pranata Sirepauji"}, Isi(f.DGVformasi, "e"))
                ' txt1 is cleared first so that only the unit text filters; a unit text that
                ' matches nothing leaves the grid empty.
                f.txt1.Text = ""
                f.txt0.Text = "Bukan Dinas"
                Assert.Empty(Isi(f.DGVformasi, "e"))
            Finally
                Tutup()
            End Try
        End Using
    End Sub

    <Fact> Public Sub SearchTypedBeforeLoadIsKept()
        Formasi()
        Using j As New Jawab
            Try
                Dim f = Sirepa("g9_cari", "197903032007031007", Kantor)
                ' Text typed and cleared before any load; the later load must still show both
                ' positions of the office.
                f.txt1.Text = "Pranata"
                f.txt1.Text = ""
                Klik(f.btn0)
                Assert.Equal(2, f.DGVformasi.Rows.Count)
            Finally
                Tutup()
            End Try
        End Using
    End Sub

    <Fact> Public Sub SearchWithNoMatchClearsRecapAndDetail()
        Formasi()
        Using j As New Jawab
            Try
                Dim f = Sirepa("g9_kosong", "197903032007031008", Kantor)
                Klik(f.btn0)
                Assert.Equal("197902022006021101", f.tD0.Text)
                ' The seeded positions have jnsjab '2', so a load limited to "Struktural" finds no
                ' rows, and both grids and tD0 must be emptied.
                f.cb0.Text = "Struktural"
                Klik(f.btn0)
                Assert.Equal(0, f.DGVformasi.Rows.Count)
                Assert.Equal(0, f.DGVdetil.Rows.Count)
                Assert.Equal("", f.tD0.Text)
                ' The search boxes no longer reach the previous result, and the same load shows it again.
                f.txt1.Text = "Analis"
                Assert.Equal("", f.tD0.Text)
                ' Setting the type back to "Semua" and loading again brings back the first holder
                ' in tD0.
                f.cb0.Text = "Semua"
                Klik(f.btn0)
                Assert.Equal("197902022006021101", f.tD0.Text)
            Finally
                Tutup()
            End Try
        End Using
    End Sub

    <Fact> Public Sub UnitPickedInLookup()
        Formasi()
        Using j As New Jawab
            Try
                ' The user's unit "504" is not the office, and "0401" and "010101" are extra
                ' rights on top of "04"; the screen first shows the user's own unit.
                Dim f = Sirepa("g9_unit", "197903032007031004", "504", "0401", "010101")
                Assert.Equal("504", f.txtUnor.Text)
                ' btnS opens frmBantu; PilihBantu double-clicks the row whose column a holds
                ' Kantor and throws if no row holds it.
                Klik(f.btnS)
                PilihBantu(Kantor)
                Assert.Equal(Kantor, f.txtUnor.Text)
                ' Picking from the lookup must leave frm60_Sirepa shown.
                Assert.True(f.Visible)
                Klik(f.btn0)
                Assert.Equal(2, f.DGVformasi.Rows.Count)
            Finally
                Tutup()
            End Try
        End Using
    End Sub

    <Fact> Public Sub RecapPrintShowsGridRows()
        Formasi()
        Using j As New Jawab
            Try
                Dim f = Sirepa("g9_cetak", "197903032007031005", Kantor)
                Klik(f.btn0)
                ' btn1 prints; GridLaporan finds the grid named after the data source "DataSet1"
                ' inside the report viewer.
                Klik(f.btn1)
                Dim g = GridLaporan(SIPINTER.My.MyProject.Forms.frmRptFormasi.ReportViewer1, "DataSet1")
                Assert.Equal({"Analis Sirepauji", "Pranata Sirepauji"}, Isi(g, "b"))
                ' Analis's print row carries class 9, quota 3, holders 1 and need 2 in columns c
                ' to f.
                Assert.Equal({"9", "3", "1", "2"}, {"c", "d", "e", "f"}.Select(Function(c) g.Rows(0).Cells(c).Value.ToString))
            Finally
                Tutup()
            End Try
        End Using
    End Sub

    <Fact> Public Sub SideMenuNeedsEachEntrysRight()
        Using j As New Jawab
            Try
                ' Only right "0404" is added to "04": lblm1 is refused with a message containing
                ' "kewenangan", which Jawab keeps in Pesan, while lblm4 opens frm64_TgsGuru and
                ' hides frm60_Sirepa until PicX closes it.
                Dim f = Sirepa("g9_menu", "197903032007031006", Kantor, "0404")
                Klik(f.lblm1)
                Assert.Contains(j.Pesan, Function(p) p.Contains("kewenangan"))
                Assert.True(f.Visible)
                Klik(f.lblm4)
                Assert.True(SIPINTER.My.MyProject.Forms.frm64_TgsGuru.Visible)
                Assert.False(f.Visible)
                Klik(SIPINTER.My.MyProject.Forms.frm64_TgsGuru.PicX)
                Assert.True(f.Visible)
            Finally
                Tutup()
            End Try
        End Using
    End Sub
#End Region

#Region "frm61_Formasi"
    ''' <summary>
    ''' Formasi61 seeds the office, logs in with right "0401", opens frm61_Formasi from the side
    ''' menu and loads Kantor by typing the code straight into txtUnor.
    ''' </summary>
    Private Shared Function Formasi61(ByVal id As String, ByVal nip As String) As frm61_Formasi
        Formasi()
        Dim s = Sirepa(id, nip, Kantor, "0401")
        Klik(s.lblm1)
        Dim f = SIPINTER.My.MyProject.Forms.frm61_Formasi
        f.txtUnor.Text = Kantor
        Klik(f.btnTampilkan)
        Return f
    End Function

    <Fact> Public Sub FormationSettingsShownForUnit()
        Using j As New Jawab
            Try
                Dim f = Formasi61("g9_f61", "197904042008041001")
                ' Column g lists the position names in the order they were seeded.
                Assert.Equal({"Analis Sirepauji", "Pranata Sirepauji"}, Isi(f.DGV, "g"))
                ' The edit boxes follow the first row: quota 3 in txt7, and position kind '2'
                ' shown as "Fungsional" in txt8.
                Assert.Equal("3", f.txt7.Text)
                Assert.Equal("Fungsional", f.txt8.Text)
            Finally
                Tutup()
            End Try
        End Using
    End Sub

    <Fact> Public Sub FormationQuotaSaved()
        Using j As New Jawab
            Try
                Dim f = Formasi61("g9_f61s", "197904042008041002")
                ' The Pranata row is made current before class and quota are typed, so the save
                ' goes to kdjab G9B.
                f.DGV.CurrentCell = f.DGV.Rows(1).Cells(6)
                f.txt5.Text = "8"
                f.txt7.Text = "4"
                Klik(f.btnSimpan)
                ' Class and quota are read back from refformasi: 8 and 4 saved, and txt7 still
                ' shows 4 afterwards.
                Dim r = Baca("SELECT class, formasi FROM refformasi WHERE unitor = @p0 AND kdjab = 'G9B'", Kantor)
                Assert.Equal({"8", "4"}, {r.Rows(0)(0).ToString, r.Rows(0)(1).ToString})
                Assert.Equal("4", f.txt7.Text)
            Finally
                Tutup()
            End Try
        End Using
    End Sub

    <Fact> Public Sub FormationEditCancelled()
        Using j As New Jawab
            Try
                Dim f = Formasi61("g9_f61b", "197904042008041003")
                ' The quota is changed without saving; btnBatal must restore 3 in the box and
                ' leave the stored 3 untouched.
                f.txt7.Text = "9"
                Klik(f.btnBatal)
                Assert.Equal("3", f.txt7.Text)
                Assert.Equal("3", Baca("SELECT formasi FROM refformasi WHERE unitor = @p0 AND kdjab = 'G9A'", Kantor).Rows(0)(0).ToString)
            Finally
                Tutup()
            End Try
        End Using
    End Sub

    <Fact> Public Sub FormationUnitPickedInLookup()
        Formasi()
        Using j As New Jawab
            Try
                ' The user's unit "504" differs from Kantor, so the office is reached only through
                ' the lookup.
                Dim s = Sirepa("g9_f61u", "197904042008041004", "504", "0401", "010101")
                Klik(s.lblm1)
                Dim f = SIPINTER.My.MyProject.Forms.frm61_Formasi
                Klik(f.btnS)
                PilihBantu(Kantor)
                Assert.Equal(Kantor, f.txtUnor.Text)
                Klik(f.btnTampilkan)
                Assert.Equal(2, f.DGV.Rows.Count)
            Finally
                Tutup()
            End Try
        End Using
    End Sub
#End Region

#Region "frm62_Sekolah"
    ''' <summary>
    ''' Sekolah62 seeds the schools, logs in at the given unit with right "0402" and opens
    ''' frm62_Sekolah, which lists the schools of that unit on opening.
    ''' </summary>
    Private Shared Function Sekolah62(ByVal id As String, ByVal nip As String, ByVal unor As String) As frm62_Sekolah
        Sekolah()
        Dim s = Sirepa(id, nip, unor, "0402")
        Klik(s.lblm2)
        Return SIPINTER.My.MyProject.Forms.frm62_Sekolah
    End Function

    <Fact> Public Sub SchoolProfilesListedForOwnUnit()
        Using j As New Jawab
            Try
                Dim f = Sekolah62("g9_sek", "197905052009051001", Kecamatan)
                ' A district user sees both primary schools in code order, and tSD2 shows the 6
                ' classes of the first one.
                Assert.Equal({Sd1, Sd2}, Isi(f.grdSD, "a"))
                Assert.Equal("6", f.tSD2.Text)
                ' The junior high school's code does not start with Kecamatan, and its grid is
                ' expected to stay empty.
                Assert.Empty(Isi(f.grdSMP, "a"))
            Finally
                Tutup()
            End Try
        End Using
    End Sub

    <Fact> Public Sub PrimarySchoolProfileSavedOrCancelled()
        Using j As New Jawab
            Try
                Dim f = Sekolah62("g9_sd", "197905052009051002", Kecamatan)
                ' btnPar0 starts the edit and btnPar1 saves it; sd_updtby must record the login id
                ' "g9_sd".
                Klik(f.btnPar0)
                f.tSD2.Text = "7" : f.tSD3.Text = "175" : f.tSD4.Text = "Jl. Baru"
                Klik(f.btnPar1)
                Dim r = Baca("SELECT sd_rbl, sd_jmlsis, sd_alamat, sd_updtby FROM dbsd WHERE sd_idsd = @p0", Sd1)
                Assert.Equal({"7", "175", "Jl. Baru", "g9_sd"}, r.Rows(0).ItemArray.Select(Function(x) x.ToString))
                ' A second edit is cancelled with btnPar2: the box goes back to the saved 7 and
                ' becomes read-only again.
                Klik(f.btnPar0)
                f.tSD2.Text = "9"
                Klik(f.btnPar2)
                Assert.Equal("7", f.tSD2.Text)
                Assert.True(f.tSD2.ReadOnly)
                Assert.Equal("7", Baca("SELECT sd_rbl FROM dbsd WHERE sd_idsd = @p0", Sd1).Rows(0)(0).ToString)
            Finally
                Tutup()
            End Try
        End Using
    End Sub

    <Fact> Public Sub JuniorSchoolProfileSavedOrCancelled()
        Using j As New Jawab
            Try
                Dim f = Sekolah62("g9_smp", "197905052009051003", Smp)
                Assert.Equal({Smp}, Isi(f.grdSMP, "a"))
                ' txt2 maps to smp_rbla, txt7 to smp_sisc, txt8 to smp_mail and txt10 to
                ' smp_alamat, as the read-back checks.
                Klik(f.btnSMP0)
                f.txt2.Text = "9" : f.txt7.Text = "260" : f.txt8.Text = "smp@uji" : f.txt10.Text = "Jl. Empat"
                Klik(f.btnSMP1)
                Dim r = Baca("SELECT smp_rbla, smp_sisc, smp_mail, smp_alamat FROM dbsmp WHERE smp_idsmp = @p0", Smp)
                Assert.Equal({"9", "260", "smp@uji", "Jl. Empat"}, r.Rows(0).ItemArray.Select(Function(x) x.ToString))
                ' The cancelled change from 9 to 1 must not reach either the box or the stored
                ' value.
                Klik(f.btnSMP0)
                f.txt2.Text = "1"
                Klik(f.btnSMP2)
                Assert.Equal("9", f.txt2.Text)
                Assert.Equal("9", Baca("SELECT smp_rbla FROM dbsmp WHERE smp_idsmp = @p0", Smp).Rows(0)(0).ToString)
            Finally
                Tutup()
            End Try
        End Using
    End Sub
#End Region

#Region "frm63_Kurikulum"
    ''' <summary>
    ''' Subject 299 is removed so it can be added fresh; 399 is deleted before it is inserted so the
    ''' insert never clashes, and it starts at 2 hours in each grade.
    ''' </summary>
    Private Shared Function Kurikulum(ByVal id As String, ByVal nip As String) As frm63_Kurikulum
        Baca("DELETE FROM kursd WHERE sd_idmapel = '299'")
        Baca("DELETE FROM kursmp WHERE smp_idmapel = '399'")
        Baca("INSERT INTO kursmp (smp_idmapel, smp_mapel, smp_1, smp_2, smp_3) VALUES ('399', 'Prakarya Uji', 2, 2, 2)")
        Dim s = Sirepa(id, nip, Kantor, "0403")
        Klik(s.lblm3)
        Return SIPINTER.My.MyProject.Forms.frm63_Kurikulum
    End Function

    <Fact> Public Sub PrimarySubjectAddedAndDeleted()
        ' Yes answers the delete confirmation so the deletion goes ahead.
        Using j As New Jawab(DialogResult.Yes)
            Try
                Dim f = Kurikulum("g9_kur", "197906062010061001")
                Klik(f.btnTambah)
                f.txt0.Text = "299" : f.txt1.Text = "Muatan Lokal Uji" : f.txt2.Text = "2"
                Klik(f.btnSimpan)
                Assert.Equal("2", Baca("SELECT sd_kur FROM kursd WHERE sd_idmapel = '299'").Rows(0)(0).ToString)
                Assert.Contains("299", Isi(f.grd, "a"))
                ' The row is located by its code in column a; a missing code gives index -1, and
                ' the Rows lookup then fails.
                f.grd.CurrentCell = f.grd.Rows(Isi(f.grd, "a").IndexOf("299")).Cells(1)
                Klik(f.btnHapus)
                Assert.Empty(Baca("SELECT 1 FROM kursd WHERE sd_idmapel = '299'").Rows)
                Assert.DoesNotContain("299", Isi(f.grd, "a"))
            Finally
                ' The added subject is removed even when an assertion failed midway.
                Baca("DELETE FROM kursd WHERE sd_idmapel = '299'")
                Tutup()
            End Try
        End Using
    End Sub

    <Fact> Public Sub JuniorSubjectHoursChangedOrCancelled()
        Using j As New Jawab
            Try
                Dim f = Kurikulum("g9_kur2", "197906062010061002")
                ' Index 1 switches the screen to the junior subjects, where row 399 lives.
                f.cmbJenjang.SelectedIndex = 1
                f.grd.CurrentCell = f.grd.Rows(Isi(f.grd, "a").IndexOf("399")).Cells(1)
                Klik(f.btnUbah)
                ' txt3 holds the second grade's hours, so only smp_2 changes: {"2", "3", "2"}.
                f.txt3.Text = "3"
                Klik(f.btnSimpan)
                Assert.Equal({"2", "3", "2"}, Baca("SELECT smp_1, smp_2, smp_3 FROM kursmp WHERE smp_idmapel = '399'").Rows(0).ItemArray.Select(Function(x) x.ToString))
                f.grd.CurrentCell = f.grd.Rows(Isi(f.grd, "a").IndexOf("399")).Cells(1)
                Klik(f.btnUbah)
                ' txt4 is the third grade's hours; the cancel must leave smp_3 at 2.
                f.txt4.Text = "5"
                Klik(f.btnBatal)
                Assert.Equal("2", Baca("SELECT smp_3 FROM kursmp WHERE smp_idmapel = '399'").Rows(0)(0).ToString)
            Finally
                Baca("DELETE FROM kursmp WHERE smp_idmapel = '399'")
                Tutup()
            End Try
        End Using
    End Sub
#End Region

#Region "frm64_TgsGuru"
    ''' <summary>
    ''' Tasks 209 and 201 must exist with flag '1' for the task lookup; 209's flag is forced back to
    ''' '1' on every run, and the user sits at Sd1 with "0404" plus any extra rights.
    ''' </summary>
    Private Shared Function TugasGuru(ByVal id As String, ByVal nip As String, ByVal ParamArray kode() As String) As frm64_TgsGuru
        Sekolah()
        Baca("INSERT INTO tgsguru (guru_idtgs, guru_nmtgs, guru_flag) VALUES ('209', 'Guru Mulok Uji', '1') ON CONFLICT (guru_idtgs) DO UPDATE SET guru_flag = '1'")
        Baca("INSERT INTO tgsguru (guru_idtgs, guru_nmtgs, guru_flag) VALUES ('201', 'Guru Kelas Uji', '1') ON CONFLICT (guru_idtgs) DO NOTHING")
        Dim s = Sirepa(id, nip, Sd1, {"0404"}.Concat(kode).ToArray)
        Klik(s.lblm4)
        Return SIPINTER.My.MyProject.Forms.frm64_TgsGuru
    End Function

    <Fact> Public Sub TeachersShownWithTasks()
        Using j As New Jawab
            Try
                Dim f = TugasGuru("g9_tg", "197907072011071001")
                ' The screen starts at the user's own unit.
                Assert.Equal(Sd1, f.txtUnor.Text)
                Klik(f.btnTampilkan)
                Dim nip = Isi(f.DGV, "a")
                Assert.Contains("197901012005011108", nip)
                Dim r = f.DGV.Rows(nip.IndexOf("197901012005011101"))
                ' Column e holds the teaching task code and column g the name of the extra duty
                ' G9KS.
                Assert.Equal({"201", "Kepala Sekolah Uji"}, {r.Cells("e").Value.ToString, r.Cells("g").Value.ToString})
            Finally
                Tutup()
            End Try
        End Using
    End Sub

    <Fact> Public Sub TaskPickedInLookupAndSaved()
        ' Yes answers the save confirmation.
        Using j As New Jawab(DialogResult.Yes)
            Try
                Dim f = TugasGuru("g9_tgs", "197907072011071002")
                Klik(f.btnTampilkan)
                Dim guru = "197901012005011108"
                f.DGV.CurrentCell = f.DGV.Rows(Isi(f.DGV, "a").IndexOf(guru)).Cells(0)
                Klik(f.btnEdit)
                ' btnS1 opens the task lookup; picking 209 fills the code into txt4 and its name
                ' into txt5.
                Klik(f.btnS1)
                PilihBantu("209")
                Assert.Equal({"209", "Guru Mulok Uji"}, {f.txt4.Text, f.txt5.Text})
                Klik(f.btnSimpan)
                Assert.Equal("209", Baca("SELECT pns_tgsgrds FROM dbpns WHERE pns_pnsnip = @p0", guru).Rows(0)(0).ToString)
                Dim nip = Isi(f.DGV, "a")
                Assert.Equal("Guru Mulok Uji", f.DGV.Rows(nip.IndexOf(guru)).Cells("f").Value.ToString)
                f.DGV.CurrentCell = f.DGV.Rows(nip.IndexOf(guru)).Cells(0)
                Klik(f.btnEdit)
                ' Saving an empty code clears the task; ToString gives "" for both NULL and an
                ' empty string, so the check accepts either.
                f.txt4.Text = ""
                Klik(f.btnSimpan)
                Assert.Equal("", Baca("SELECT pns_tgsgrds FROM dbpns WHERE pns_pnsnip = @p0", guru).Rows(0)(0).ToString)
            Finally
                Tutup()
            End Try
        End Using
    End Sub

    <Fact> Public Sub TaskEditCancelled()
        Using j As New Jawab
            Try
                Dim f = TugasGuru("g9_tgb", "197907072011071003")
                Klik(f.btnTampilkan)
                Dim guru = "197901012005011106"
                f.DGV.CurrentCell = f.DGV.Rows(Isi(f.DGV, "a").IndexOf(guru)).Cells(0)
                Klik(f.btnEdit)
                f.txt4.Text = "209"
                Klik(f.btnBatal)
                ' After the cancel the edit button is enabled again, and the grid and database
                ' keep task 203.
                Assert.True(f.btnEdit.Enabled)
                Assert.Equal("203", f.DGV.Rows(Isi(f.DGV, "a").IndexOf(guru)).Cells("e").Value.ToString)
                Assert.Equal("203", Baca("SELECT pns_tgsgrds FROM dbpns WHERE pns_pnsnip = @p0", guru).Rows(0)(0).ToString)
            Finally
                Tutup()
            End Try
        End Using
    End Sub

    <Fact> Public Sub TeacherUnitPickedInLookup()
        Using j As New Jawab
            Try
                ' Extra rights "0401" and "010101" are given; after the district is picked in the
                ' lookup, the load must include the Sd1 teacher ...1101.
                Dim f = TugasGuru("g9_tgu", "197907072011071004", "0401", "010101")
                Klik(f.btnS0)
                PilihBantu(Kecamatan)
                Assert.Equal(Kecamatan, f.txtUnor.Text)
                Klik(f.btnTampilkan)
                Assert.Contains("197901012005011101", Isi(f.DGV, "a"))
            Finally
                Tutup()
            End Try
        End Using
    End Sub
#End Region

#Region "frm65_FormasiGuru and its prints"
    ''' <summary>Opens frm65_FormasiGuru, picks the level and school and computes the formation.</summary>
    Private Shared Function FormasiGuru(ByVal id As String, ByVal nip As String, ByVal jenjang As String, ByVal kdSekolah As String) As frm65_FormasiGuru
        ' FormasiGuru logs in at unit "401" with rights "0405" and "0401"; setting the level text
        ' and pumping messages lets the school list fill before cmb1.SelectedValue picks the
        ' school, and btnTampilkan then runs the count.
        Sekolah()
        Dim s = Sirepa(id, nip, "401", "0405", "0401")
        Klik(s.lblm5)
        Dim f = SIPINTER.My.MyProject.Forms.frm65_FormasiGuru
        f.cmb0.Text = jenjang
        Application.DoEvents()
        f.cmb1.SelectedValue = kdSekolah
        Klik(f.btnTampilkan)
        Return f
    End Function

    ''' <summary>
    ''' Baris returns the named columns of the row whose column a equals kunci; a missing key gives
    ''' index -1, and the Rows lookup then fails.
    ''' </summary>
    Private Shared Function Baris(ByVal g As DataGridView, ByVal kunci As String, ByVal ParamArray kolom() As String) As String()
        Dim r = g.Rows(Isi(g, "a").IndexOf(kunci))
        Return kolom.Select(Function(c) r.Cells(c).Value.ToString).ToArray
    End Function

    <Fact> Public Sub PrimaryTeacherNeedPerSchool()
        Using j As New Jawab
            Try
                Dim f = FormasiGuru("g9_fgsd", "197908082012081001", "SD", Kecamatan)
                ' The schools come in code order and are followed by the total row "Z".
                Assert.Equal({Sd1, Sd2, "Z"}, Isi(f.DGV0, "a"))
                Dim k = {"c", "d", "e", "f", "g", "h", "i", "j", "k"}
                ' Six classes, five class teachers of whom the head counts apart: four, two short;
                ' one PE and one religion teacher are needed.
                Assert.Equal({"6", "150", "1", "4", "2", "1", "-2", "1", "0"}, Baris(f.DGV0, Sd1, k))
                ' Sd2 has no classes and no teachers, so every column except its 40 pupils is 0.
                Assert.Equal({"0", "40", "0", "0", "0", "0", "0", "0", "0"}, Baris(f.DGV0, Sd2, k))
                ' The total row adds both schools: 6 + 0 classes and 150 + 40 = 190 pupils, while
                ' the teacher columns equal Sd1's because Sd2 adds zeros.
                Assert.Equal({"6", "190", "1", "4", "2", "1", "-2", "1", "0"}, Baris(f.DGV0, "Z", k))
            Finally
                Tutup()
            End Try
        End Using
    End Sub

    <Fact> Public Sub JuniorTeacherNeedPerSubject()
        Using j As New Jawab
            Try
                Dim f = FormasiGuru("g9_fgsmp", "197908082012081002", "SMP", Smp)
                ' 8 classes a grade: 18 weekly hours need Int(8 * 18 / 24) = 6 teachers, 6 hours 2;
                ' 750 pupils need Int(750 / 150) = 5 counsellors.
                Assert.Equal({"4", "6", "-2"}, Baris(f.DGV0, "391", "c", "d", "e"))
                ' Art's 6 weekly hours over 8 classes need Int(8 * 6 / 24) = 2 teachers; 3 held,
                ' so 3 - 2 = 1 over.
                Assert.Equal({"3", "2", "1"}, Baris(f.DGV0, "392", "c", "d", "e"))
                ' One counsellor held against the 5 needed leaves 1 - 5 = -4.
                Assert.Equal({"1", "5", "-4"}, Baris(f.DGV0, "313", "c", "d", "e"))
            Finally
                Tutup()
            End Try
        End Using
    End Sub

    <Fact> Public Sub TeachersFilteredBySubject()
        Using j As New Jawab
            Try
                Dim f = FormasiGuru("g9_fgmap", "197908082012081003", "SMP", Smp)
                ' Making the 392 row current and pumping messages sets txtMapel and limits the
                ' teacher grid to the three art teachers.
                f.DGV0.CurrentCell = f.DGV0.Rows(Isi(f.DGV0, "a").IndexOf("392")).Cells(1)
                Application.DoEvents()
                Assert.Equal("392", f.txtMapel.Text)
                Assert.Equal({"392", "392", "392"}, Isi(f.DGV1, "e"))
                ' The total row removes the subject limit, so all eight junior teachers show.
                f.DGV0.CurrentCell = f.DGV0.Rows(Isi(f.DGV0, "a").IndexOf("Z")).Cells(1)
                Application.DoEvents()
                Assert.Equal(8, f.DGV1.Rows.Count)
            Finally
                Tutup()
            End Try
        End Using
    End Sub

    <Fact> Public Sub PrimaryFormationPrinted()
        Using j As New Jawab
            Try
                Dim f = FormasiGuru("g9_fgcsd", "197908082012081004", "SD", Kecamatan)
                ' The primary print puts the school name in b, the class-teacher gap -2 in i, and
                ' in m the name given to the district unit row.
                Klik(f.btn1)
                Dim g = GridLaporan(SIPINTER.My.MyProject.Forms.frptForGur.ReportViewer1, "DataSet1")
                Assert.Equal({Sd1, Sd2, "Z"}, Isi(g, "a"))
                Assert.Equal({"SD Negeri 1 Sirepauji", "-2", "SDN Kecamatan Sirepauji"}, {"b", "i", "m"}.Select(Function(c) g.Rows(0).Cells(c).Value.ToString))
            Finally
                Tutup()
            End Try
        End Using
    End Sub

    <Fact> Public Sub JuniorFormationPrintedWithTeachers()
        Using j As New Jawab
            Try
                Dim f = FormasiGuru("g9_fgcsmp", "197908082012081005", "SMP", Smp)
                Klik(f.btn1)
                ' The junior print has two data sources: dsFormasi with the subject rows plus the
                ' school name in f, and dsGuru with the eight teachers, including the counsellor
                ' ...1208 in column b.
                Dim v = SIPINTER.My.MyProject.Forms.fRptForGurSMP.ReportViewer1
                Dim g = GridLaporan(v, "dsFormasi")
                Assert.Equal({"4", "6", "-2", "SMPN 99 Sirepauji"}, Baris(g, "391", "c", "d", "e", "f"))
                Dim t = GridLaporan(v, "dsGuru")
                Assert.Equal(8, t.Rows.Count)
                Assert.Contains("197901012005011208", Isi(t, "b"))
            Finally
                Tutup()
            End Try
        End Using
    End Sub
#End Region

End Class
