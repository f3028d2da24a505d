''' <summary>SIMANJA's lookups through frmBantu, the teacher button and the duty catalogue for teachers.</summary>
Public Class SimanjaMoreTests

    ''' <summary>
    ''' Shared handle on the project's default form instances, so the helpers and the tests read the
    ''' same frm70_SKP, frmBantu or frm71_SKPPenilaian that the click handlers open.
    ''' </summary>
    Private Shared ReadOnly Layar As SIPINTER.My.MyProject.MyForms = SIPINTER.My.MyProject.Forms

    ''' <summary>Logs in with a fresh SKP history, opens SIMANJA from the menu tile; frm70_SKP back. guru makes the user a teacher.</summary>
    Private Function BukaSkp(ByVal id As String, ByVal nip As String, ByVal unor As String, ByVal guru As String, ByVal ParamArray kode() As String) As frm70_SKP
        ' Removing the employee's SKP rows first makes opening SIMANJA start from an empty
        ' history, so the form shows the SKP it makes for this year.
        Baca("DELETE FROM skp_tabskp WHERE tab_nip = @p0", nip)
        MasukSebagai(id, nip, unor, kode)
        ' An empty guru leaves the employee as MasukSebagai made it. Any other value is written
        ' into dbpns as the teacher duty code.
        If guru <> "" Then
            ' pns_tgstam gets G15KS only for the code G15BK and NULL for every other code.
            ' Position kind, group G15GR, position name and rank are forced the same for all
            ' teachers.
            Baca("UPDATE dbpns SET pns_jnsjab = '2', pns_jabfun = 'G15GR', pns_namjab = 'Guru Kelas', pns_golru = '34', pns_tgsgrds = @p1, pns_tgstam = @p2 WHERE pns_pnsnip = @p0",
                 nip, guru, If(guru = "G15BK", CObj("G15KS"), DBNull.Value))
            ' The second login runs after the UPDATE, so the teacher fields are already in dbpns
            ' when it happens. A failed login stops the test and names the user id.
            If Not Masuk(id, "rahasia") Then Throw New Exception("login failed for " & id)
        End If
        Dim m = Layar.frm0_menu
        m.Show()
        Application.DoEvents()
        ' This is set after the menu is shown, since the menu's own loading may leave another
        ' window value. SIMANJA is then opened as the employee.
        JendelaUser = "PNS"
        Using j As New Jawab
            ' The tile is clicked inside a Jawab scope, so any messages raised while SIMANJA opens
            ' are gathered there and not left for the test.
            Klik(m.picSimanja)
        End Using
        Application.DoEvents()
        ' This is the default instance that the tile click just opened. Each test closes it at its
        ' end.
        Return Layar.frm70_SKP
    End Function

    ''' <summary>An employee frmBantu can list: unit 50401, III/c, with birthplace and education.</summary>
    Private Sub BuatPegawai(ByVal nip As String, ByVal nama As String, ByVal jabatan As String)
        ' Deleting first lets the test run again without a duplicate pns_pnsnip.
        Baca("DELETE FROM dbpns WHERE pns_pnsnip = @p0", nip)
        ' Rank code '33' is what the lookup tests later read back as Penata, III/c. Unit 50401,
        ' birthplace and education are filled in so the row qualifies for frmBantu's list.
        Baca("INSERT INTO dbpns (pns_pnsnip, pns_pnsnam, pns_kedhuk, pns_golru, pns_unitor, pns_jnsjab, pns_namjab, pns_temlhr, pns_penddk) VALUES (@p0, @p1, '01', '33', '50401', '3', @p2, '0001', '4000')",
             nip, nama, jabatan)
    End Sub

    ''' <summary>This year's SKP of an employee appraised by nipPenilai, with one contract scoring nilai; gives tab_id.</summary>
    Private Function BuatSkp(ByVal nip As String, ByVal nama As String, ByVal nipPenilai As String, ByVal perilaku As Decimal, ByVal nilai As Decimal) As Integer
        ' Any earlier SKP of the employee is dropped, so only the row made here matches the nip.
        Baca("DELETE FROM skp_tabskp WHERE tab_nip = @p0", nip)
        ' All five behaviour columns take perilaku and tab_kep is 0. The new key comes back
        ' through RETURNING tab_id and is read from the first cell of the result.
        Dim id = CInt(Baca("INSERT INTO skp_tabskp (tab_nip, tab_nam, tab_jab, tab_golru, tab_unor, tab_pennip, tab_pennam, tab_periodth, tab_period1, tab_period2, tab_verif, tab_op, tab_int, tab_kom, tam_dis, tab_kjs, tab_kep) " &
                           "VALUES (@p0, @p1, 'Pengadministrasi', 'III/c', 'Sekretariat', @p2, 'Penilai', @p3, @p4, @p5, '0', @p6, @p6, @p6, @p6, @p6, 0) RETURNING tab_id",
                           nip, nama, nipPenilai, Year(Now), New Date(Year(Now), 1, 1), New Date(Year(Now), 12, 31), perilaku).Rows(0)(0))
        ' A single whole-year contract detail carries nilai as its SKP score. With perilaku 80 and
        ' nilai 90, the achievement screen shows 90 x 60% + 80 x 40% = 86.00.
        Baca("INSERT INTO skp_tabdetil (kon_tab_id, kon_tab_nip, kon_tab_pennip, kon_tab_period1, kon_tab_period2, kon_tab_periodth, kon_tab_nilskp) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6)",
             id, nip, nipPenilai, New Date(Year(Now), 1, 1), New Date(Year(Now), 12, 31), Year(Now), nilai)
        Return id
    End Function

    ''' <summary>In the open frmBantu: types the name, searches (mode 01) when asked, double-clicks the first row.</summary>
    Private Sub Pilih(ByVal nama As String, ByVal kolom As String, ByVal cari As Boolean)
        ' Pilih expects frmBantu to have been opened by the click just before it. DoEvents lets
        ' that form finish loading before the name is typed.
        Dim b = Layar.frmBantu
        Application.DoEvents()
        b.txt1.Text = nama
        ' Without cari, typing the name alone must narrow the grid, as in the unit lookup.
        If cari Then Klik(b.btnC)
        ' The name must leave exactly one row. A duplicate name or no match fails here, before row
        ' 0 is double-clicked.
        Assert.Equal(1, b.DGV.RowCount)
        ' The column is looked up by name, so kolom must exist in frmBantu's grid. The
        ' double-click hands the picked row back to the form that opened the lookup.
        SelKlik(b.DGV, b.DGV.Columns(kolom).Index, 0, "OnCellDoubleClick")
    End Sub

    <Fact> Public Sub AppraiserIsFoundByNameAndGoesIntoTheContract()
        BuatPegawai("197001011995031501", "G15 ATASAN SATU", "Kepala Seksi")
        Dim f = BukaSkp("g15_pen", "198501012010011501", "50401", "")
        Using j As New Jawab
            Klik(f.btnKon1)
            ' Only part of the name is typed here. The full name is typed into frmBantu below.
            f.txtP2.Text = "ATASAN"
            Klik(f.btnCari)
            ' The SKP form is disabled while frmBantu is open and must be enabled again once a row
            ' is picked.
            Assert.False(f.Enabled)
            Pilih("G15 ATASAN SATU", "pns_pnsnam", True)
            Assert.True(f.Enabled)
            Assert.Equal("197001011995031501", f.txtP2.Text)
            Assert.Equal("G15 ATASAN SATU", f.txtP1.Text)
            ' Penata and III/c come from the rank code '33' that BuatPegawai wrote.
            Assert.Equal("Penata", f.txtP3.Text)
            Assert.Equal("III/c", f.txtP4.Text)
            Assert.Equal("Kepala Seksi", f.txtP5.Text)
            ' btnKon3 saves the contract, which puts the picked appraiser into skp_tabdetil.
            Klik(f.btnKon3)
        End Using
        ' Contract details hang on the SKP's tab_id, which the form shows in tSKP0.
        Dim d = Baca("SELECT kon_tab_pennip, kon_tab_pennam FROM skp_tabdetil WHERE kon_tab_id = @p0", CInt(f.tSKP0.Text))
        Assert.Equal(1, d.Rows.Count)
        Assert.Equal("197001011995031501", d.Rows(0)(0))
        f.Close()
    End Sub

    <Fact> Public Sub UnitPickedNarrowsTheAppraisalList()
        ' Both employees are removed first so the insert can run again. One is placed in unit
        ' 50401 and the other in unit 401.
        Baca("DELETE FROM dbpns WHERE pns_pnsnip IN (@p0, @p1)", "199001012015011502", "199001012015011503")
        Baca("INSERT INTO dbpns (pns_pnsnip, pns_pnsnam, pns_kedhuk, pns_golru, pns_unitor, pns_jnsjab, pns_namjab) VALUES (@p0, 'Staf Unit G15', '01', '32', '50401', '3', 'Pengadministrasi'), (@p1, 'Staf Sekolah G15', '01', '32', '401', '3', 'Pengadministrasi')",
             "199001012015011502", "199001012015011503")
        BuatSkp("199001012015011502", "Staf Unit G15", "198501012010011502", 80, 85)
        BuatSkp("199001012015011503", "Staf Sekolah G15", "198501012010011502", 80, 85)
        ' The appraiser logs in with unit 504 and right code 0701. Both staff SKPs name this nip
        ' as appraiser.
        Dim f = BukaSkp("g15_unit", "198501012010011502", "504", "", "0701")
        Klik(f.lblPkp)
        Dim p = Layar.frm71_SKPPenilaian
        Using j As New Jawab
            Klik(p.btnS)
            ' The appraisal screen is hidden while frmBantu lists the units.
            Assert.False(p.Visible)
            ' No search click is made here: typing Kepegawaian alone must leave a single unit,
            ' which is picked from column b.
            Pilih("Kepegawaian", "b", False)
        End Using
        Assert.True(p.Visible)
        ' Picking the unit writes its code into txtUnor.
        Assert.Equal("504", p.txtUnor.Text)
        p.cb.Text = CStr(Year(Now))
        Klik(p.btTampil)
        ' with the right every appraisal of the year is listed, narrowed to the unit picked
        Dim nama = p.grdUser.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("b").Value & "").ToList
        Assert.Contains("Staf Unit G15", nama)
        ' The 401 employee has the same appraiser and year, but its unit is outside 504, so it
        ' must be left out.
        Assert.DoesNotContain("Staf Sekolah G15", nama)
        ' Column d holds the unit code, and every row must begin with 504. For example, 50401
        ' passes and 401 does not.
        Assert.All(p.grdUser.Rows.Cast(Of DataGridViewRow), Sub(r) Assert.StartsWith("504", r.Cells("d").Value & ""))
        p.Close()
    End Sub

    <Fact> Public Sub EmployeeForTheAppraisalIsFoundByName()
        BuatPegawai("199001012015011504", "G15 STAF PRESTASI", "Pengadministrasi Umum")
        BuatSkp("199001012015011504", "G15 STAF PRESTASI", "198501012010011504", 80, 90)
        Dim f = BukaSkp("g15_pk", "198501012010011504", "50401", "")
        Using j As New Jawab
            ' Button2 opens frm73_SKPPrestasiKerja.
            Klik(f.Button2)
            Dim k = Layar.frm73_SKPPrestasiKerja
            Klik(k.btnCari)
            ' The SKP form's own lookup is not used here; the achievement screen opens frmBantu
            ' itself and is disabled until a row is picked.
            Assert.False(k.Enabled)
            Pilih("G15 STAF PRESTASI", "pns_pnsnam", True)
            Assert.True(k.Enabled)
            Assert.Equal("G15 STAF PRESTASI", k.txtA0.Text)
            Assert.Equal("199001012015011504", k.txtA1.Text)
            Assert.Equal("Penata", k.txtA2.Text)
            Assert.Equal("III/c", k.txtA3.Text)
            Assert.Equal("Pengadministrasi Umum", k.txtA4.Text)
            ' Sekretariat is the tab_unor text written by BuatSkp; the dbpns row holds only the
            ' code 50401.
            Assert.Equal("Sekretariat", k.txtA5.Text)
            ' 90 x 60% + 80 x 40% = 86.00
            Assert.Equal("86.00", k.txtNPK.Text)
            ' PicX closes the achievement screen, and the SKP form must then be enabled again.
            Klik(k.PicX)
        End Using
        Assert.True(f.Enabled)
        f.Close()
    End Sub

    ''' <summary>The teachers' catalogue (position group G15, JFT) and the credits of grade III/d.</summary>
    Private Sub BuatGuru()
        ' Each insert in this helper is preceded by a delete of the same keys, so the catalogue
        ' can be rebuilt before every test.
        Baca("DELETE FROM tgsguru WHERE guru_idtgs IN ('G15KL', 'G15BK')")
        Baca("INSERT INTO tgsguru VALUES ('G15KL', 'Guru Kelas', '1'), ('G15BK', 'Guru BP/BK', '1')")
        Baca("DELETE FROM tgstam WHERE tam_kdtam = 'G15KS'")
        Baca("INSERT INTO tgstam (tam_kdtam, tam_namtam) VALUES ('G15KS', 'Kepala Sekolah')")
        Baca("DELETE FROM pak_guru WHERE pak_golru = 'III/D'")
        ' There are two credit rows for III/D, keyed '0' and '1'. The teacher tests read 0.5 from
        ' the first row, and 1.5 and 2.5 from the second.
        Baca("INSERT INTO pak_guru VALUES ('III/D', '0', '0.5', '0.75'), ('III/D', '1', '1.5', '2.5')")
        Baca("DELETE FROM skp_reltgs WHERE rel_jab = 'G15'")
        ' The _ in LIKE matches exactly one character, which covers the five codes G15T1 to G15T5
        ' inserted below.
        Baca("DELETE FROM skp_tugas WHERE tgs_kdtgs LIKE 'G15T_'")
        Baca("INSERT INTO skp_tugas VALUES ('G15T1', 'Mengajar', '0'), ('G15T2', 'Membimbing', '0'), ('G15T3', 'Menilai', '0'), ('G15T4', 'Mengelola sekolah', '0'), ('G15T5', 'Mengarsip', '0')")
        ' Four tasks are linked to group G15 with '2'; G15T5 alone is linked with '3'.
        Baca("INSERT INTO skp_reltgs VALUES ('G15T1', 'G15', '2'), ('G15T2', 'G15', '2'), ('G15T3', 'G15', '2'), ('G15T4', 'G15', '2'), ('G15T5', 'G15', '3')")
    End Sub

    Private Function Tugas(ByVal f As frm70_SKP) As DataTable
        ' Reads the contract's tasks in insertion order by kon_idkon. The key is the contract
        ' detail id held in tIdTabDet, not the SKP id.
        Return Baca("SELECT kon_kdtgs, kon_kredit, kon_kuanout FROM skp_kontrak WHERE kon_tab_id = @p0 ORDER BY kon_idkon", CInt(f.tIdTabDet.Text))
    End Function

    <Fact> Public Sub TeacherButtonPutsTheTeachingTaskIntoTheContract()
        BuatGuru()
        BuatPegawai("197001011995031505", "G15 KEPALA", "Kepala Sekolah")
        Dim f = BukaSkp("g15_guru", "198501012010011505", "50401", "G15KL")
        BuatKontrak(f, "197001011995031505")
        Klik(f.lblUrtug)
        ' Once the breakdown panel is open, the teacher button is shown for this classroom
        ' teacher.
        Assert.True(f.btnGuru.Visible)
        Using j As New Jawab
            Klik(f.btnGuru)
        End Using
        Dim t = Tugas(f)
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal("G15T1", t.Rows(0)(0))
        ' The credit 0.5 matches the '0' row of III/D. The target output is 2.
        Assert.Equal(0.5D, CDec(t.Rows(0)(1)))
        Assert.Equal(2D, CDec(t.Rows(0)(2)))
        Assert.Equal(1, f.grdUrtug.RowCount)
        f.Close()
    End Sub

    <Fact> Public Sub HeadTeacherOfCounsellingGetsBothTasksOnlyAtTheStart()
        BuatGuru()
        BuatPegawai("197001011995031506", "G15 PENGAWAS", "Pengawas Sekolah")
        Dim f = BukaSkp("g15_ks", "198501012010011506", "50401", "G15BK")
        BuatKontrak(f, "197001011995031506")
        Klik(f.lblUrtug)
        Using j As New Jawab
            Klik(f.btnGuru)
            ' The first press, on an empty breakdown, raises no message.
            Assert.Empty(j.Pesan)
            ' a second press finds tasks in the contract
            Klik(f.btnGuru)
            ' The refusal shown once the tasks exist is the same text that non-teachers get.
            Assert.Contains(j.Pesan, Function(m) m.Contains("khusus Jabatan guru"))
        End Using
        Dim t = Tugas(f)
        ' The second press adds nothing, so the two tasks from the first press remain.
        Assert.Equal(2, t.Rows.Count)
        ' counselling teachers take the second task; the head teacher's credits and the school task
        Assert.Equal("G15T2", t.Rows(0)(0))
        Assert.Equal(1.5D, CDec(t.Rows(0)(1)))
        Assert.Equal("G15T4", t.Rows(1)(0))
        Assert.Equal(2.5D, CDec(t.Rows(1)(1)))
        f.Close()
    End Sub

    <Fact> Public Sub TeacherButtonRefusesOtherPositions()
        BuatPegawai("197001011995031507", "G15 ATASAN TUJUH", "Kepala Seksi")
        Dim f = BukaSkp("g15_bukan", "198501012010011507", "50401", "")
        BuatKontrak(f, "197001011995031507")
        Klik(f.lblUrtug)
        ' The button is hidden for a non-teacher, but it is still clicked to prove that its
        ' handler refuses on its own.
        Assert.False(f.btnGuru.Visible)
        Using j As New Jawab
            Klik(f.btnGuru)
            Assert.Contains(j.Pesan, Function(m) m.Contains("khusus Jabatan guru"))
        End Using
        ' A refused press writes no task.
        Assert.Equal(0, Tugas(f).Rows.Count)
        f.Close()
    End Sub

    <Fact> Public Sub CatalogueListsTheTeachersDutiesOfTheirGroup()
        BuatGuru()
        BuatPegawai("197001011995031508", "G15 ATASAN DELAPAN", "Kepala Sekolah")
        Dim f = BukaSkp("g15_kat", "198501012010011508", "50401", "G15KL")
        BuatKontrak(f, "197001011995031508")
        Klik(f.lblUrtug)
        Klik(f.btnTampilUrt)
        Dim l = Layar.frmListTgs
        Assert.True(l.Visible)
        ' Four rows are listed from the five G15 tasks; G15T5 alone is linked with '3'.
        Assert.Equal(4, l.grdTugas.RowCount)
        Assert.Equal("Mengajar", l.grdTugas(1, 0).Value)
        ' Row 3 is ticked, and it must bring G15T4 alone into the contract.
        l.grdTugas("chk", 3).Value = True
        Using j As New Jawab
            Klik(l.btn1)
        End Using
        Assert.Equal("G15T4", Tugas(f).Rows(0)(0))
        Assert.True(f.Enabled)
        f.Close()
    End Sub

    <Fact> Public Sub DeletingTheLastTaskEmptiesTheBreakdown()
        BuatPegawai("197001011995031509", "G15 ATASAN SEMBILAN", "Kepala Seksi")
        Dim f = BukaSkp("g15_akhir", "198501012010011509", "50401", "")
        BuatKontrak(f, "197001011995031509")
        Using j As New Jawab(DialogResult.Yes)
            Klik(f.lblUrtug)
            Klik(f.BtUrt1)
            f.txtT3.Text = "Tugas Terakhir G15"
            f.txtT5.Text = "12"
            Klik(f.BtUrt3)
            ' Exactly one task exists before the delete, so the delete empties the breakdown.
            Assert.Equal(1, f.grdUrtug.RowCount)
            Klik(f.BtUrt5)
        End Using
        Assert.Equal(0, Tugas(f).Rows.Count)
        Assert.Equal(0, f.grdUrtug.RowCount)
        ' With no task left, the add button is enabled again.
        Assert.True(f.BtUrt1.Enabled)
        f.Close()
    End Sub

    <Fact> Public Sub EmployeeAddsExtraTaskAfterTheAppraisalScreen()
        Dim f = BukaSkp("h7_tam", "198501012010017701", "50401", "")
        ' The SKP id is read before leaving for the appraisal screen, because the extra task is
        ' keyed on it.
        Dim tab = CInt(f.tSKP0.Text)
        Klik(f.lblPkp)
        ' The test goes to the appraisal screen and back through PicX before the extra task is
        ' added, so the return path must leave that panel usable.
        Klik(Layar.frm71_SKPPenilaian.PicX)
        Using j As New Jawab
            Klik(f.lbltgsTam)
            Klik(f.BtPBB1)
            ' Starting a new extra task after returning must raise no message.
            Assert.Empty(j.Pesan)
            f.cmbTgs.Text = "SURAT TUGAS"
            f.txtTgsTam1.Text = "Panitia H7"
            Klik(f.BtPBB3)
        End Using
        Assert.Equal("Panitia H7", Baca("SELECT tgstam_nam FROM skp_tgstam WHERE tgstam_tab_id = @p0", tab).Rows(0)(0))
        f.Close()
    End Sub

End Class
