''' <summary>frm43_Editor's education, rank, technical-training, extra-duty, work-unit, parents and children tabs.</summary>
Public Class EditorMoreTests
    Inherits EditorUji

    ''' <summary>
    ''' Employee whose histories every test fills. Tests then read the history tables by this value
    ''' and expect only the rows they created themselves, for example exactly one rwpendik row after
    ''' a single add.
    ''' </summary>
    Private Const Nip As String = "198404042009041016"

    ''' <summary>
    ''' Creates Nip through BuatPegawai with fixed birth and start dates and the codes "15" and
    ''' "1500", then opens the editor through BukaEditor. The kode list differs per test: the rank
    ''' test passes three codes, the empty-credit test passes one, and the parent test passes none.
    ''' </summary>
    Private Shared Function Buka(ByVal id As String, ByVal nipUser As String, ByVal ParamArray kode() As String) As frm43_Editor
        BuatPegawai(Nip, "Pegawai Riwayat", New Date(1984, 4, 4), New Date(2009, 4, 1), "15", "1500")
        Return BukaEditor(Nip, id, nipUser, kode)
    End Function

    ''' <summary>A second employee without histories, whom a test switches the editor to; HapusLain removes him.</summary>
    Private Const Lain As String = "198404042009041017"

    ''' <summary>
    ''' Lain gets the same dates and codes as Nip. Tests switch tKey to Lain and click the tab
    ''' again, then check that nothing of Nip's shows and that saving leaves Nip's rows alone.
    ''' </summary>
    Private Shared Sub BuatLain()
        BuatPegawai(Lain, "Pegawai Lain", New Date(1984, 4, 4), New Date(2009, 4, 1), "15", "1500")
    End Sub

    ''' <summary>
    ''' ortu rows are removed before the dbpns row. The parent test shows that a freshly created
    ''' employee already has two ortu rows.
    ''' </summary>
    Private Shared Sub HapusLain()
        Baca("DELETE FROM ortu WHERE par_pnsnip = @p0", Lain)
        Baca("DELETE FROM dbpns WHERE pns_pnsnip = @p0", Lain)
    End Sub

    ''' <summary>
    ''' One record is taken through add, edit, cancelled edit and delete. Across the tabs, button 0
    ''' adds, 1 edits, 2 saves, 3 cancels and 4 deletes. The same numbering holds for btDik, btGol,
    ''' btLatTek, btTgsTam, btRwKerja and bA.
    ''' </summary>
    <Fact> Public Sub EducationAddedEditedCancelledAndDeleted()
        Using j As New Jawab(DialogResult.Yes)
            Dim f = Buka("g16_dik", "198601012010041601", "011001", "011002", "011003")
            ' PicL1 brings up the group holding the education, rank, training, duty and work-unit
            ' tabs. PicL2 is used for parents and children. Several tests insert rows after Buka
            ' and before this click, and the rows still appear, so the tab data is read when the
            ' group is shown.
            Klik(f.PicL1)
            Klik(f.btDik0)
            ' Typing the level code fills lblDik0 at once, before anything is saved.
            f.tDik1.Text = "08"
            Assert.Equal("S.1", f.lblDik0.Text)
            f.tDik2.Text = "4000" : f.tDik3.Text = "S-1" : f.tDik4.Text = "12"
            ' The title is typed as "S.Kom" but is stored as "S.Kom." both here and in dbpns, so
            ' saving adds the trailing period. tDik4 is what lands in dik_univ_id.
            f.tDik5.Text = "Universitas Uji" : f.tDik6.Text = "Lanrivik" : f.tDik8.Text = "S.Kom" : f.tDik10.Text = "IJZ-77"
            f.dtDik0.Value = New Date(2006, 8, 1)
            Klik(f.btDik2)
            Dim r = Baca("SELECT dik_dikid, dik_tktdik, dik_dikkod, dik_nmsek, dik_glrblk, dik_univ_id, dik_tglsttb, dik_thnlls FROM rwpendik WHERE dik_pnsnip = @p0", Nip)
            Assert.Equal(1, r.Rows.Count)
            Assert.Equal("Universitas Uji", r.Rows(0)!dik_nmsek)
            Assert.Equal("S.Kom.", r.Rows(0)!dik_glrblk)
            Assert.Equal(12, CInt(r.Rows(0)!dik_univ_id))
            Assert.Equal(New Date(2006, 8, 1), CDate(r.Rows(0)!dik_tglsttb))
            ' Saving education also writes the main record. pns_penddk comes from tDik2 and
            ' pns_tkdikhir from tDik1. pns_thnlls is the year of dtDik0 as text, so 2006-08-01
            ' gives "2006". pns_glrblk gets the same dotted title.
            Dim p = Baca("SELECT pns_penddk, pns_tkdikhir, pns_thnlls, pns_glrblk FROM dbpns WHERE pns_pnsnip = @p0", Nip).Rows(0)
            Assert.Equal("4000", p!pns_penddk)
            Assert.Equal("08", p!pns_tkdikhir)
            Assert.Equal("2006", p!pns_thnlls)
            Assert.Equal("S.Kom.", p!pns_glrblk)
            ' After the save the form shows the new row's id in tDik0 and keeps the entered values
            ' on screen.
            Assert.Equal(r.Rows(0)!dik_dikid.ToString, f.tDik0.Text)
            Assert.Equal("Universitas Uji", f.tDik5.Text)

            Klik(f.btDik1)
            f.tDik5.Text = "Universitas Lanrivik"
            Klik(f.btDik2)
            Assert.Equal("Universitas Lanrivik", Baca("SELECT dik_nmsek FROM rwpendik WHERE dik_pnsnip = @p0", Nip).Rows(0)(0))

            ' Cancel puts the stored value back into the box and writes nothing, so both the
            ' screen and the table still show the edited name.
            Klik(f.btDik1)
            f.tDik5.Text = "Batal"
            Klik(f.btDik3)
            Assert.Equal("Universitas Lanrivik", f.tDik5.Text)
            Assert.Equal("Universitas Lanrivik", Baca("SELECT dik_nmsek FROM rwpendik WHERE dik_pnsnip = @p0", Nip).Rows(0)(0))

            ' Delete removes the only education row for Nip.
            Klik(f.btDik4)
            Assert.Equal(0, Baca("SELECT 1 FROM rwpendik WHERE dik_pnsnip = @p0", Nip).Rows.Count)
            Tutup()
        End Using
    End Sub

    <Fact> Public Sub RankAddedEditedCancelledAndDeleted()
        Using j As New Jawab(DialogResult.Yes)
            Dim f = Buka("g16_gol", "198601012010041602", "010401", "010402", "010403")
            Klik(f.PicL1)
            Klik(f.btGol0)
            ' Picking "33" in cbGol0 fills tGol1 with the same code and tGol2 with "Penata".
            f.cbGol0.SelectedValue = "33"
            Assert.Equal("33", f.tGol1.Text)
            Assert.Equal("Penata", f.tGol2.Text)
            f.cbGol1.SelectedValue = "02"
            f.tGol3.Text = "SK-KP-33" : f.tGol4.Text = "10" : f.tGol5.Text = "2" : f.tGol6.Text = "0"
            f.tGol7.Text = "BKN-33" : f.tGol8.Text = "3500000" : f.cbGol2.Text = "BUPATI"
            ' Only dtGol0 is checked later: it becomes both gol_tmtgol and pns_tmtgol.
            f.dtGol0.Value = New Date(2020, 4, 1) : f.dtGol1.Value = New Date(2020, 3, 2) : f.dtGol2.Value = New Date(2020, 3, 1)
            Klik(f.btGol2)
            Dim r = Baca("SELECT gol_idgol, gol_kodgol, gol_noskep, gol_tmtgol, gol_jeniskp, gol_pokok FROM rwgolru WHERE gol_pnsnip = @p0", Nip)
            Assert.Equal(1, r.Rows.Count)
            Assert.Equal("33", r.Rows(0)!gol_kodgol)
            Assert.Equal("02", r.Rows(0)!gol_jeniskp)
            Assert.Equal(New Date(2020, 4, 1), CDate(r.Rows(0)!gol_tmtgol))
            Assert.Equal(3500000D, CDec(r.Rows(0)!gol_pokok))
            ' Saving a rank also writes pns_golru, pns_tmtgol and pns_thnker. pns_thnker is
            ' compared through ToString, so the check holds whether the column is text or a
            ' number.
            Dim p = Baca("SELECT pns_golru, pns_tmtgol, pns_thnker, pns_blnker FROM dbpns WHERE pns_pnsnip = @p0", Nip).Rows(0)
            Assert.Equal("33", p!pns_golru)
            Assert.Equal(New Date(2020, 4, 1), CDate(p!pns_tmtgol))
            Assert.Equal("10", p!pns_thnker.ToString)
            Assert.Equal(r.Rows(0)!gol_idgol.ToString, f.tGol0.Text)

            Klik(f.btGol1)
            f.tGol3.Text = "SK-KP-33A"
            Klik(f.btGol2)
            Assert.Equal("SK-KP-33A", Baca("SELECT gol_noskep FROM rwgolru WHERE gol_pnsnip = @p0", Nip).Rows(0)(0))

            Klik(f.btGol1)
            f.tGol3.Text = "Batal"
            Klik(f.btGol3)
            Assert.Equal("SK-KP-33A", f.tGol3.Text)
            Assert.Equal("SK-KP-33A", Baca("SELECT gol_noskep FROM rwgolru WHERE gol_pnsnip = @p0", Nip).Rows(0)(0))

            Klik(f.btGol4)
            Assert.Equal(0, Baca("SELECT 1 FROM rwgolru WHERE gol_pnsnip = @p0", Nip).Rows.Count)
            Tutup()
        End Using
    End Sub

    ''' <summary>
    ''' Training follows the same add, edit, cancel and delete sequence. This tab has no main-record
    ''' columns to check.
    ''' </summary>
    <Fact> Public Sub TechnicalTrainingAddedEditedCancelledAndDeleted()
        Using j As New Jawab(DialogResult.Yes)
            Dim f = Buka("g16_tek", "198601012010041603", "010901", "010902")
            Klik(f.PicL1)
            Klik(f.btLatTek0)
            f.cbLatTek.Text = "Teknis"
            f.tLatTek1.Text = "Diklat Arsip" : f.tLatTek2.Text = "Lanrivik" : f.tLatTek3.Text = "BKPSDM" : f.tLatTek4.Text = "STTPL-3" : f.tLatTek5.Text = "40"
            ' dtLatTek0 fills both lat_tglsttp and lat_selesai, and dtLatTek1 fills lat_mulai, as
            ' the assertions below show. tLatTek5 "40" is stored as the number 40 in lat_jam.
            f.dtLatTek0.Value = New Date(2018, 6, 30)
            f.dtLatTek1.Value = New Date(2018, 6, 25)
            Klik(f.btLatTek2)
            Dim r = Baca("SELECT lat_id, lat_jns, lat_namlat, lat_jam, lat_tglsttp, lat_mulai, lat_selesai FROM rwdiklattek WHERE lat_nip = @p0", Nip)
            Assert.Equal(1, r.Rows.Count)
            Assert.Equal("Teknis", r.Rows(0)!lat_jns)
            Assert.Equal(40D, CDec(r.Rows(0)!lat_jam))
            Assert.Equal(New Date(2018, 6, 30), CDate(r.Rows(0)!lat_tglsttp))
            Assert.Equal(New Date(2018, 6, 25), CDate(r.Rows(0)!lat_mulai))
            Assert.Equal(New Date(2018, 6, 30), CDate(r.Rows(0)!lat_selesai))
            Assert.Equal(r.Rows(0)!lat_id.ToString, f.tLatTek0.Text)

            Klik(f.btLatTek1)
            f.tLatTek1.Text = "Diklat Kearsipan"
            Klik(f.btLatTek2)
            Assert.Equal("Diklat Kearsipan", Baca("SELECT lat_namlat FROM rwdiklattek WHERE lat_nip = @p0", Nip).Rows(0)(0))

            Klik(f.btLatTek1)
            f.tLatTek1.Text = "Batal"
            Klik(f.btLatTek3)
            Assert.Equal("Diklat Kearsipan", f.tLatTek1.Text)

            Klik(f.btLatTek4)
            Assert.Equal(0, Baca("SELECT 1 FROM rwdiklattek WHERE lat_nip = @p0", Nip).Rows.Count)
            ' After a delete the form clears its fields rather than keeping the removed values.
            Assert.Equal("", f.tLatTek1.Text)
            Tutup()
        End Using
    End Sub

    ''' <summary>The duty kinds the tab offers: a head-of-school parent and one post under it, in a unit.</summary>
    Private Shared Sub BuatTugas()
        ' The parent '02' is added only if it is missing, because ON CONFLICT leaves an existing
        ' row as it is. The post '02916' is always deleted and inserted again, so its name, its
        ' location '50401' and its parent '02' are known for every duty test.
        Baca("INSERT INTO tgstam (tam_kdtam, tam_namtam, tam_kdlok, tam_par) VALUES ('02', 'Kepala Sekolah', '', NULL) ON CONFLICT (tam_kdtam) DO NOTHING")
        Baca("DELETE FROM tgstam WHERE tam_kdtam = '02916'")
        Baca("INSERT INTO tgstam (tam_kdtam, tam_namtam, tam_kdlok, tam_par) VALUES ('02916', 'Kepala Sekolah Uji', '50401', '02')")
    End Sub

    ''' <summary>
    ''' The new duty's id must be MAX(tgs_id)+1 over the whole table, not over this employee's rows.
    ''' </summary>
    <Fact> Public Sub ExtraDutyAddedWithNextIdEditedCancelledAndDeleted()
        BuatTugas()
        Using j As New Jawab(DialogResult.Yes)
            Dim f = Buka("g16_tgs", "198601012010041604", "010701", "010702", "010703")
            ' A row for another employee is placed at MAX+5 to leave a gap. For example, if the
            ' largest id was 20, that row gets 25, akhir is 25, and the saved duty must get 26.
            Baca("INSERT INTO rwtgstam (tgs_id, tgs_pnsnip, tgs_jnsmts) SELECT COALESCE(MAX(tgs_id), 0) + 5, '198601012010041699', 'Lain' FROM rwtgstam")
            Dim akhir = CInt(Baca("SELECT MAX(tgs_id) FROM rwtgstam").Rows(0)(0))
            Klik(f.PicL1)
            Klik(f.btTgsTam0)
            f.cbTgsTam0.Text = "Pengangkatan Pertama"
            ' Clearing the selection first makes setting "02" a real change even if "02" was
            ' already selected. cbTgsTam2 then offers posts under that parent, such as '02916'.
            f.cbTgsTam1.SelectedIndex = -1
            f.cbTgsTam1.SelectedValue = "02"
            f.cbTgsTam2.SelectedValue = "02916"
            ' Picking the post copies its tam_kdlok into tTgsTam1.
            Assert.Equal("50401", f.tTgsTam1.Text)
            f.cbTgsTam3.Text = "LAINNYA"
            f.tTgsTam3.Text = "SK-TGS-1" : f.tTgsTam4.Text = "SPMT-1" : f.tTgsTam5.Text = "SPP-1"
            f.dtTgsTam0.Value = New Date(2021, 1, 4)
            ' dtTgsTam5 is set to 2025, but tgs_tglspp is expected to be 2021-01-04, the value of
            ' dtTgsTam0.
            f.dtTgsTam5.Value = New Date(2025, 1, 4)
            Klik(f.btTgsTam2)
            Dim r = Baca("SELECT tgs_id, tgs_kdtgs, tgs_nmtgs, tgs_nosk, tgs_tmttgs, tgs_tglspp FROM rwtgstam WHERE tgs_pnsnip = @p0", Nip)
            Assert.Equal(1, r.Rows.Count)
            Assert.Equal(akhir + 1, CInt(r.Rows(0)!tgs_id))
            Assert.Equal("02916", r.Rows(0)!tgs_kdtgs)
            Assert.Equal("Kepala Sekolah Uji", r.Rows(0)!tgs_nmtgs)
            Assert.Equal(New Date(2021, 1, 4), CDate(r.Rows(0)!tgs_tmttgs))
            Assert.Equal(New Date(2021, 1, 4), CDate(r.Rows(0)!tgs_tglspp))
            ' The save also copies the post code, the TMT and the post's location into pns_tgstam,
            ' pns_tmttgstam and pns_unitor.
            Dim p = Baca("SELECT pns_tgstam, pns_tmttgstam, pns_unitor FROM dbpns WHERE pns_pnsnip = @p0", Nip).Rows(0)
            Assert.Equal("02916", p!pns_tgstam)
            Assert.Equal(New Date(2021, 1, 4), CDate(p!pns_tmttgstam))
            Assert.Equal("50401", p!pns_unitor)

            Klik(f.btTgsTam1)
            f.tTgsTam3.Text = "SK-TGS-2"
            Klik(f.btTgsTam2)
            Assert.Equal("SK-TGS-2", Baca("SELECT tgs_nosk FROM rwtgstam WHERE tgs_pnsnip = @p0", Nip).Rows(0)(0))

            Klik(f.btTgsTam1)
            f.tTgsTam3.Text = "Batal"
            Klik(f.btTgsTam3)
            Assert.Equal("SK-TGS-2", f.tTgsTam3.Text)

            Klik(f.btTgsTam4)
            Assert.Equal(0, Baca("SELECT 1 FROM rwtgstam WHERE tgs_pnsnip = @p0", Nip).Rows.Count)
            Tutup()
        End Using
        ' Removes the gap row that was inserted for another employee.
        Baca("DELETE FROM rwtgstam WHERE tgs_pnsnip = '198601012010041699'")
    End Sub

    <Fact> Public Sub WorkUnitAddedFromLookupEditedCancelledAndDeleted()
        Using j As New Jawab(DialogResult.Yes)
            Dim f = Buka("g16_krj", "198601012010041605", "010801", "010802", "010803")
            ' pns_unitor is set to '401' first. The later check that it reads "50401" therefore
            ' proves the save overwrote it.
            Baca("UPDATE dbpns SET pns_unitor = '401' WHERE pns_pnsnip = @p0", Nip)
            Klik(f.PicL1)
            Klik(f.btRwKerja0)
            ' btSRwKerja opens a lookup. PilihBantu chooses "50401" there, which fills the code
            ' box and a non-empty name.
            Klik(f.btSRwKerja)
            PilihBantu("50401")
            Assert.Equal("50401", f.tRwKerja1.Text)
            Assert.NotEqual("", f.tRwKerja2.Text)
            ' Index 2 of cbKerja0 shows "3" in tRWkerja6, and that value is saved as krj_jnsjab.
            f.cbKerja0.SelectedIndex = 2
            Assert.Equal("3", f.tRWkerja6.Text)
            f.tRwKerja4.Text = "Analis Data" : f.tRwKerja5.Text = "ST-01"
            ' dtRwKerja0 supplies both krj_tmt and krj_tglsk.
            f.dtRwKerja0.Value = New Date(2019, 7, 1)
            Klik(f.btRwKerja2)
            Dim r = Baca("SELECT krj_id, krj_kdunker, krj_jnsjab, krj_namjab, krj_sktugas, krj_tmt, krj_tglsk FROM rwkerja WHERE krj_nip = @p0", Nip)
            Assert.Equal(1, r.Rows.Count)
            Assert.Equal("50401", r.Rows(0)!krj_kdunker)
            Assert.Equal("3", r.Rows(0)!krj_jnsjab)
            Assert.Equal("ST-01", r.Rows(0)!krj_sktugas)
            Assert.Equal(New Date(2019, 7, 1), CDate(r.Rows(0)!krj_tmt))
            Assert.Equal(New Date(2019, 7, 1), CDate(r.Rows(0)!krj_tglsk))
            Assert.Equal("50401", Baca("SELECT pns_unitor FROM dbpns WHERE pns_pnsnip = @p0", Nip).Rows(0)(0))
            Assert.Equal(r.Rows(0)!krj_id.ToString, f.tRwKerja0.Text)

            Klik(f.btRwKerja1)
            f.tRwKerja5.Text = "ST-02"
            Klik(f.btRwKerja2)
            Assert.Equal("ST-02", Baca("SELECT krj_sktugas FROM rwkerja WHERE krj_nip = @p0", Nip).Rows(0)(0))

            Klik(f.btRwKerja1)
            f.tRwKerja5.Text = "Batal"
            Klik(f.btRwKerja3)
            Assert.Equal("ST-02", f.tRwKerja5.Text)

            Klik(f.btRwKerja4)
            Assert.Equal(0, Baca("SELECT 1 FROM rwkerja WHERE krj_nip = @p0", Nip).Rows.Count)
            Tutup()
        End Using
    End Sub

    ''' <summary>
    ''' A letter number with backslashes must reach krj_sktugas exactly as typed. The row is
    ''' inserted directly, so only the edit path is exercised.
    ''' </summary>
    <Fact> Public Sub WorkUnitLetterNumberKeepsItsBackslashes()
        Using j As New Jawab(DialogResult.Yes)
            Dim f = Buka("h3_krjbs", "198803032012041302", "010802")
            Baca("INSERT INTO rwkerja (krj_nip, krj_kdunker, krj_nmunker, krj_jnsjab, krj_sktugas, krj_tmt, krj_tglsk) VALUES (@p0, '50401', 'Unit Uji', '3', 'ST-01', '2019-07-01', '2019-07-01')", Nip)
            Klik(f.PicL1)
            Klik(f.btRwKerja1)
            f.tRwKerja5.Text = "800\12\BKD"
            Klik(f.btRwKerja2)
            Assert.Equal("800\12\BKD", Baca("SELECT krj_sktugas FROM rwkerja WHERE krj_nip = @p0", Nip).Rows(0)(0))
            Tutup()
        End Using
    End Sub

    <Fact> Public Sub ParentEditedWithBirthplaceLookupAndCancelled()
        Using j As New Jawab(DialogResult.Yes)
            Dim f = Buka("g16_ortu", "198601012010041606")
            Klik(f.PicL2)
            ' The new employee already has two ortu rows. The form opens on the one with the
            ' higher par_id, Rows(1), which holds par_sex "IBU".
            Dim r = Baca("SELECT par_id, par_sex FROM ortu WHERE par_pnsnip = @p0 ORDER BY par_id", Nip)
            Assert.Equal(2, r.Rows.Count)
            Assert.Equal(r.Rows(1)!par_id.ToString, f.tPar0.Text)
            Klik(f.btnPar0)
            f.tPar2.Text = "Ibu Pegawai" : f.tPar4.Text = "SLTA" : f.cbPar0.Text = "PETANI" : f.cbPar2.Text = "HIDUP"
            ' btnPar3 opens the birthplace lookup. Choosing "0001" puts the code in tPar9 and the
            ' name "LANRIVIK" in tPar3. Only the code is stored in par_tmplhr.
            Klik(f.btnPar3)
            PilihBantu("0001")
            Assert.Equal("0001", f.tPar9.Text)
            Assert.Equal("LANRIVIK", f.tPar3.Text)
            f.dtPar.Value = New Date(1960, 2, 3)
            Klik(f.btnPar1)
            Dim p = Baca("SELECT par_nam, par_sex, par_tmplhr, par_tgllhr, par_pekerjaan, par_stat FROM ortu WHERE par_id = @p0", CInt(r.Rows(1)!par_id)).Rows(0)
            Assert.Equal("Ibu Pegawai", p!par_nam)
            Assert.Equal("IBU", p!par_sex)
            Assert.Equal("0001", p!par_tmplhr)
            Assert.Equal(New Date(1960, 2, 3), CDate(p!par_tgllhr))
            Assert.Equal("PETANI", p!par_pekerjaan)

            ' Cancelling the parent edit restores the saved name on screen and leaves the stored
            ' row unchanged.
            Klik(f.btnPar0)
            f.tPar2.Text = "Batal"
            Klik(f.btnPar2)
            Assert.Equal("Ibu Pegawai", f.tPar2.Text)
            Assert.Equal("Ibu Pegawai", Baca("SELECT par_nam FROM ortu WHERE par_id = @p0", CInt(r.Rows(1)!par_id)).Rows(0)(0))
            Tutup()
        End Using
    End Sub

    <Fact> Public Sub ChildAddedEditedCancelledAndDeleted()
        ' The child and spouse tests run with DialogResult.OK given to Jawab, while the other
        ' tests use Yes.
        Using j As New Jawab(DialogResult.OK)
            Dim f = Buka("g16_anak", "198601012010041607")
            Klik(f.PicL2)
            Klik(f.bA0)
            f.tAnak0.Text = "Anak Pegawai"
            ' bA5 is the birthplace lookup for the child. Its code goes to tAnak1 and is saved as
            ' ank_temlhr.
            Klik(f.bA5)
            PilihBantu("0001")
            Assert.Equal("0001", f.tAnak1.Text)
            f.dAnak.Value = New Date(2012, 9, 10)
            ' "Perempuan" is stored as "P" in ank_anksex, and tAnak4 supplies ank_status.
            f.cAnak1.Text = "Perempuan" : f.cAnak2.SelectedIndex = 0 : f.cAnak3.Text = "SD" : f.cAnak4.Text = "PELAJAR" : f.tAnak4.Text = "1"
            Klik(f.bA2)
            Dim r = Baca("SELECT ank_id, ank_anknam, ank_temlhr, ank_tgllhr, ank_anksex, ank_status FROM anak WHERE ank_pnsnip = @p0", Nip)
            Assert.Equal(1, r.Rows.Count)
            Assert.Equal("P", r.Rows(0)!ank_anksex)
            Assert.Equal("1", r.Rows(0)!ank_status)
            Assert.Equal(New Date(2012, 9, 10), CDate(r.Rows(0)!ank_tgllhr))
            ' After the add, tAnak5 holds the new ank_id and dAnak keeps the entered date.
            Assert.Equal(r.Rows(0)!ank_id.ToString, f.tAnak5.Text)
            Assert.Equal(New Date(2012, 9, 10), f.dAnak.Value.Date)

            ' Editing only the name must keep the birthplace code "0001" in the stored row.
            Klik(f.bA1)
            f.tAnak0.Text = "Anak Disunting"
            Klik(f.bA2)
            r = Baca("SELECT ank_anknam, ank_temlhr FROM anak WHERE ank_pnsnip = @p0", Nip)
            Assert.Equal("Anak Disunting", r.Rows(0)!ank_anknam)
            Assert.Equal("0001", r.Rows(0)!ank_temlhr)
            Assert.Equal("Anak Disunting", f.tAnak0.Text)

            Klik(f.bA1)
            f.tAnak0.Text = "Batal"
            Klik(f.bA3)
            Assert.Equal("Anak Disunting", f.tAnak0.Text)

            Klik(f.bA4)
            Assert.Equal(0, Baca("SELECT 1 FROM anak WHERE ank_pnsnip = @p0", Nip).Rows.Count)
            Tutup()
        End Using
    End Sub

    ''' <summary>
    ''' A rank whose tGol6 is empty must still be saved and still update pns_golru. Only the add
    ''' code is passed to Buka.
    ''' </summary>
    <Fact> Public Sub RankWithEmptyCreditIsSaved()
        Using j As New Jawab(DialogResult.Yes)
            Dim f = Buka("h2_gol", "198602022010041621", "010401")
            Klik(f.PicL1)
            Klik(f.btGol0)
            f.cbGol0.SelectedValue = "33"
            f.cbGol1.SelectedValue = "02"
            f.tGol3.Text = "SK-KP-H2" : f.tGol4.Text = "10" : f.tGol5.Text = "2" : f.tGol6.Text = ""
            f.dtGol0.Value = New Date(2020, 4, 1)
            Klik(f.btGol2)
            Assert.Equal("SK-KP-H2", Baca("SELECT gol_noskep FROM rwgolru WHERE gol_pnsnip = @p0", Nip).Rows(0)(0))
            Assert.Equal("33", Baca("SELECT pns_golru FROM dbpns WHERE pns_pnsnip = @p0", Nip).Rows(0)(0))
            Tutup()
        End Using
    End Sub

    ''' <summary>
    ''' A second parent '03' with a post '03916' is added so that the edit below can switch the
    ''' parent combo to a different value.
    ''' </summary>
    <Fact> Public Sub ExtraDutyEditCancelledAfterAnotherParentIsPicked()
        BuatTugas()
        Baca("DELETE FROM tgstam WHERE tam_kdtam = '03916'")
        Baca("INSERT INTO tgstam (tam_kdtam, tam_namtam, tam_kdlok, tam_par) VALUES ('03916', 'Kepala UPT Uji', '401', '03')")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = Buka("h5_tgsbtl", "198701012011041506", "010702")
            ' The row is inserted after the editor opens. It becomes visible when PicL1 is
            ' clicked, and its stored post '02916' makes the parent combo show '02'.
            Baca("INSERT INTO rwtgstam (tgs_id, tgs_pnsnip, tgs_jnsmts, tgs_kdtgs, tgs_nmtgs, tgs_lok, tgs_nosk, tgs_tmttgs) SELECT COALESCE(MAX(tgs_id), 0) + 1, @p0, 'Pengangkatan Pertama', '02916', 'Kepala Sekolah Uji', 'Dinas Uji', 'SK-TGS-7', '2021-01-04' FROM rwtgstam", Nip)
            Klik(f.PicL1)
            Assert.Equal("02", f.cbTgsTam1.SelectedValue)
            Klik(f.btTgsTam1)
            f.cbTgsTam1.SelectedValue = "03"
            f.tTgsTam3.Text = "SK-KETIK"
            ' Cancel must bring back everything from the stored row: the letter number, the parent
            ' '02' even though '03' was picked, and tTgsTam2 from tgs_lok. It must also return the
            ' tab to read mode, with the edit button enabled and tTgsTam3 read-only.
            Klik(f.btTgsTam3)
            Assert.Equal("SK-TGS-7", f.tTgsTam3.Text)
            Assert.Equal("02", f.cbTgsTam1.SelectedValue)
            Assert.Equal("Dinas Uji", f.tTgsTam2.Text)
            Assert.True(f.btTgsTam1.Enabled)
            Assert.True(f.tTgsTam3.ReadOnly)
            Tutup()
        End Using
    End Sub

    <Fact> Public Sub RefusedExtraDutyIsNotReportedSaved()
        BuatTugas()
        Baca("ALTER TABLE rwtgstam DROP CONSTRAINT IF EXISTS uji_tolak")
        ' NOT VALID makes PostgreSQL check only new or changed rows. Existing duty rows are left
        ' as they are, and any insert with 'SK-TOLAK' fails.
        Baca("ALTER TABLE rwtgstam ADD CONSTRAINT uji_tolak CHECK (tgs_nosk <> 'SK-TOLAK') NOT VALID")
        ' Finally drops the constraint even when an assertion fails, so the other duty tests can
        ' still insert rows.
        Try
            Using j As New Jawab(DialogResult.Yes)
                Dim f = Buka("h3_tgstolak", "198803032012041303", "010701")
                Klik(f.PicL1)
                Klik(f.btTgsTam0)
                f.cbTgsTam0.Text = "Pengangkatan Pertama"
                f.cbTgsTam1.SelectedIndex = -1
                f.cbTgsTam1.SelectedValue = "02"
                f.cbTgsTam2.SelectedValue = "02916"
                f.tTgsTam3.Text = "SK-TOLAK"
                Klik(f.btTgsTam2)
                ' When the insert fails, j.Pesan must hold a message containing "gagal", none
                ' containing "berhasil", and no row may exist for Nip.
                Assert.Contains(j.Pesan, Function(p) p.Contains("gagal"))
                Assert.DoesNotContain(j.Pesan, Function(p) p.Contains("berhasil"))
                Assert.Equal(0, Baca("SELECT 1 FROM rwtgstam WHERE tgs_pnsnip = @p0", Nip).Rows.Count)
                Tutup()
            End Using
        Finally
            Baca("ALTER TABLE rwtgstam DROP CONSTRAINT IF EXISTS uji_tolak")
        End Try
    End Sub

    <Fact> Public Sub OpensWithTheExtraDutyKinds()
        Using j As New Jawab(DialogResult.OK)
            Dim f = Buka("h2_tgs", "198602022010041622")
            ' Opening the editor must raise no message mentioning "Tugas Tambahan".
            Assert.DoesNotContain(j.Pesan, Function(p) p.Contains("Tugas Tambahan"))
            ' The parent combo is bound to rows whose column "a" holds the code. "0101" and "03"
            ' must already be in the database, since BuatTugas creates only '02'.
            Dim kode = f.cbTgsTam1.Items.Cast(Of DataRowView).Select(Function(r) r("a").ToString)
            Assert.Contains("0101", kode)
            Assert.Contains("03", kode)
            Tutup()
        End Using
    End Sub

    <Fact> Public Sub LaterDismissalClearsTheCurrentDuty()
        BuatTugas()
        Using j As New Jawab(DialogResult.Yes)
            Dim f = Buka("h5_tgsbht", "198701012011041507", "010701")
            Baca("INSERT INTO rwtgstam (tgs_id, tgs_pnsnip, tgs_jnsmts, tgs_kdtgs, tgs_nmtgs, tgs_nosk, tgs_tmttgs) SELECT COALESCE(MAX(tgs_id), 0) + 1, @p0, 'Pengangkatan Pertama', '02916', 'Kepala Sekolah Uji', 'SK-TGS-8', '2021-01-04' FROM rwtgstam", Nip)
            ' The employee is given the current duty directly in dbpns.
            Baca("UPDATE dbpns SET pns_tgstam = '02916', pns_tmttgstam = '2021-01-04' WHERE pns_pnsnip = @p0", Nip)
            ' Clearing tKey before setting Nip again makes the Text actually change. Setting the
            ' same value would not raise TextChanged, so the editor would not reload the direct
            ' updates.
            f.tKey.Text = ""
            f.tKey.Text = Nip
            Klik(f.PicL1)
            ' A dismissal dated 2020, before the 2021 appointment, leaves pns_tgstam at '02916'. A
            ' dismissal dated 2023, after it, clears pns_tgstam to "" and pns_tmttgstam to NULL.
            For Each tmt In {New Date(2020, 6, 1), New Date(2023, 6, 1)}
                Klik(f.btTgsTam0)
                f.cbTgsTam0.Text = "Pemberhentian"
                f.tTgsTam3.Text = "SK-BHT-" & tmt.Year
                f.dtTgsTam0.Value = tmt
                Klik(f.btTgsTam2)
                Dim p = Baca("SELECT pns_tgstam, pns_tmttgstam FROM dbpns WHERE pns_pnsnip = @p0", Nip).Rows(0)
                If tmt.Year = 2020 Then
                    Assert.Equal("02916", p!pns_tgstam)
                Else
                    Assert.Equal("", p!pns_tgstam)
                    Assert.True(IsDBNull(p!pns_tmttgstam))
                End If
            Next
            ' Both dismissals are stored as well, so the appointment plus two dismissals gives
            ' three rows.
            Assert.Equal(3, Baca("SELECT 1 FROM rwtgstam WHERE tgs_pnsnip = @p0", Nip).Rows.Count)
            Tutup()
        End Using
    End Sub

    <Fact> Public Sub TechnicalTrainingEditAfterACancelledAddUpdatesTheRow()
        Using j As New Jawab(DialogResult.Yes)
            Dim f = Buka("h4_tekbtl", "198601012010041631", "010901", "010902")
            Baca("INSERT INTO rwdiklattek (lat_nip, lat_jns, lat_namlat, lat_lok, lat_instansi, lat_sttp, lat_jam, lat_tglsttp, lat_mulai, lat_selesai) VALUES (@p0, 'Teknis', 'Diklat Arsip', 'Lanrivik', 'BKPSDM', 'STTPL-3', 40, '2018-06-30', '2018-06-25', '2018-06-30')", Nip)
            Klik(f.PicL1)
            ' An add is started and then cancelled. The edit that follows must update the existing
            ' row rather than insert a new one, so the count stays at one.
            Klik(f.btLatTek0)
            Klik(f.btLatTek3)
            Klik(f.btLatTek1)
            f.tLatTek1.Text = "Diklat Kearsipan"
            Klik(f.btLatTek2)
            Dim r = Baca("SELECT lat_namlat FROM rwdiklattek WHERE lat_nip = @p0", Nip)
            Assert.Equal(1, r.Rows.Count)
            Assert.Equal("Diklat Kearsipan", r.Rows(0)(0))
            Tutup()
        End Using
    End Sub

    <Fact> Public Sub TechnicalTrainingHoursInWordsAreRefused()
        Using j As New Jawab(DialogResult.Yes)
            Dim f = Buka("h4_tekjam", "198601012010041632", "010901")
            Klik(f.PicL1)
            Klik(f.btLatTek0)
            f.cbLatTek.Text = "Teknis"
            ' Hours typed as words must be refused with a message containing "angka", and nothing
            ' is inserted.
            f.tLatTek1.Text = "Diklat Arsip" : f.tLatTek2.Text = "Lanrivik" : f.tLatTek3.Text = "BKPSDM" : f.tLatTek4.Text = "STTPL-3" : f.tLatTek5.Text = "empat puluh"
            f.dtLatTek0.Value = New Date(2018, 6, 30)
            f.dtLatTek1.Value = New Date(2018, 6, 25)
            Klik(f.btLatTek2)
            Assert.Contains(j.Pesan, Function(p) p.Contains("angka"))
            Assert.Equal(0, Baca("SELECT 1 FROM rwdiklattek WHERE lat_nip = @p0", Nip).Rows.Count)
            Tutup()
        End Using
    End Sub

    <Fact> Public Sub ExtraDutyEditForAnEmployeeWithoutDutiesLeavesThePreviousOnesRow()
        BuatTugas()
        BuatLain()
        Using j As New Jawab(DialogResult.Yes)
            Dim f = Buka("h4_tgslain", "198601012010041633", "010702")
            Baca("INSERT INTO rwtgstam (tgs_id, tgs_pnsnip, tgs_jnsmts, tgs_kdtgs, tgs_nmtgs, tgs_nosk, tgs_tmttgs) SELECT COALESCE(MAX(tgs_id), 0) + 1, @p0, 'Pengangkatan Pertama', '02916', 'Kepala Sekolah Uji', 'SK-TGS-9', '2021-01-04' FROM rwtgstam", Nip)
            Klik(f.PicL1)
            Assert.Equal("SK-TGS-9", f.tTgsTam3.Text)
            ' The editor is switched to Lain, who has no duties. The edit and save that follow
            ' must leave Nip's row with 'SK-TGS-9'.
            f.tKey.Text = Lain
            Klik(f.PicL1)
            Klik(f.btTgsTam1)
            f.tTgsTam3.Text = "SK-LAIN"
            Klik(f.btTgsTam2)
            Assert.Equal("SK-TGS-9", Baca("SELECT tgs_nosk FROM rwtgstam WHERE tgs_pnsnip = @p0", Nip).Rows(0)(0))
            Tutup()
        End Using
        HapusLain()
    End Sub

    <Fact> Public Sub OlderExtraDutyEditLeavesTheMainRecord()
        BuatTugas()
        Using j As New Jawab(DialogResult.Yes)
            Dim f = Buka("h1_tgslama", "198701012011041508", "010702")
            ' This is an older appointment, followed by a 2022 dismissal that has no post code.
            Baca("INSERT INTO rwtgstam (tgs_id, tgs_pnsnip, tgs_jnsmts, tgs_kdtgs, tgs_nmtgs, tgs_nosk, tgs_tmttgs) SELECT COALESCE(MAX(tgs_id), 0) + 1, @p0, 'Mutasi', '02916', 'Kepala Sekolah Uji', 'SK-TGS-8', '2021-01-04' FROM rwtgstam", Nip)
            Baca("INSERT INTO rwtgstam (tgs_id, tgs_pnsnip, tgs_jnsmts, tgs_nosk, tgs_tmttgs) SELECT COALESCE(MAX(tgs_id), 0) + 1, @p0, 'Pemberhentian', 'SK-BHT-1', '2022-01-04' FROM rwtgstam", Nip)
            Klik(f.PicL1)
            ' A cell of DGVTgsTam is clicked through OnCellClick so that the edit below targets
            ' the appointment row. The assertion then looks that row up by tgs_jnsmts 'Mutasi'.
            SelKlik(f.DGVTgsTam, 4, 1, "OnCellClick")
            Klik(f.btTgsTam1)
            f.tTgsTam3.Text = "SK-TGS-9"
            Klik(f.btTgsTam2)
            Assert.Equal("SK-TGS-9", Baca("SELECT tgs_nosk FROM rwtgstam WHERE tgs_pnsnip = @p0 AND tgs_jnsmts = 'Mutasi'", Nip).Rows(0)(0))
            Dim p = Baca("SELECT pns_tgstam, pns_tmttgstam, pns_unitor FROM dbpns WHERE pns_pnsnip = @p0", Nip).Rows(0)
            ' Because a later dismissal exists, editing the older appointment leaves pns_tgstam
            ' and pns_tmttgstam empty. pns_unitor reads "50401".
            Assert.Equal({"", "", "50401"}, p.ItemArray.Select(Function(x) x.ToString))
            Tutup()
        End Using
    End Sub

    <Fact> Public Sub ExtraDutyEditKeepsItsCodeAndUnit()
        BuatTugas()
        Using j As New Jawab(DialogResult.Yes)
            Dim f = Buka("h1_tgskode", "198701012011041509", "010702")
            Baca("INSERT INTO rwtgstam (tgs_id, tgs_pnsnip, tgs_jnsmts, tgs_kdtgs, tgs_nmtgs, tgs_nosk, tgs_tmttgs) SELECT COALESCE(MAX(tgs_id), 0) + 1, @p0, 'Mutasi', '02916', 'Kepala Sekolah Uji', 'SK-TGS-8', '2021-01-04' FROM rwtgstam", Nip)
            Baca("UPDATE dbpns SET pns_tgstam = '02916', pns_tmttgstam = '2021-01-04' WHERE pns_pnsnip = @p0", Nip)
            Klik(f.PicL1)
            Klik(f.btTgsTam1)
            f.tTgsTam3.Text = "SK-TGS-9"
            Klik(f.btTgsTam2)
            ' Changing only the letter number keeps tgs_kdtgs '02916'. The main record keeps the
            ' post and the post's location '50401'.
            Assert.Equal({"02916", "SK-TGS-9"}, Baca("SELECT tgs_kdtgs, tgs_nosk FROM rwtgstam WHERE tgs_pnsnip = @p0", Nip).Rows(0).ItemArray.Select(Function(x) x.ToString))
            Assert.Equal({"02916", "50401"}, Baca("SELECT pns_tgstam, pns_unitor FROM dbpns WHERE pns_pnsnip = @p0", Nip).Rows(0).ItemArray.Select(Function(x) x.ToString))
            Tutup()
        End Using
    End Sub

    <Fact> Public Sub TechnicalTrainingFieldsEmptyForAnEmployeeWithout()
        BuatLain()
        Using j As New Jawab(DialogResult.Yes)
            Dim f = Buka("h1_tekkosong", "198701012011041510")
            Baca("INSERT INTO rwdiklattek (lat_nip, lat_jns, lat_namlat, lat_jam, lat_tglsttp) VALUES (@p0, 'Teknis', 'Diklat Arsip', 40, '2018-06-30')", Nip)
            Klik(f.PicL1)
            Assert.Equal("40", f.tLatTek5.Text)
            f.tKey.Text = Lain
            Klik(f.PicL1)
            ' After switching to Lain, the training boxes must be blank rather than still showing
            ' Nip's "Diklat Arsip" and 40 hours.
            Assert.Equal({"", ""}, {f.tLatTek1.Text, f.tLatTek5.Text})
            Tutup()
        End Using
        HapusLain()
    End Sub

    <Fact> Public Sub RankEditForAnEmployeeWithoutRanksLeavesThePreviousOnesRow()
        BuatLain()
        Using j As New Jawab(DialogResult.Yes)
            Dim f = Buka("h1_gollain", "198701012011041511", "010402")
            Baca("INSERT INTO rwgolru (gol_pnsnip, gol_kodgol, gol_noskep, gol_tmtgol, gol_mkth, gol_mkbl) VALUES (@p0, '32', 'SK-KP-32', '2016-04-01', 4, 0)", Nip)
            Klik(f.PicL1)
            Assert.Equal("SK-KP-32", f.tGol3.Text)
            f.tKey.Text = Lain
            Klik(f.PicL1)
            ' For Lain the rank box is empty and the count label reads "Jumlah : 0 baris". Editing
            ' and saving then must not touch Nip's 'SK-KP-32' row.
            Assert.Equal({"", "Jumlah : 0 baris"}, {f.tGol3.Text, f.lblGol.Text})
            Klik(f.btGol1)
            f.tGol3.Text = "SK-LAIN"
            Klik(f.btGol2)
            Assert.Equal("SK-KP-32", Baca("SELECT gol_noskep FROM rwgolru WHERE gol_pnsnip = @p0", Nip).Rows(0)(0))
            Tutup()
        End Using
        HapusLain()
    End Sub

    <Fact> Public Sub OlderWorkUnitAddLeavesTheCurrentUnit()
        Using j As New Jawab(DialogResult.Yes)
            Dim f = Buka("h1_krjlama", "198701012011041512", "010801")
            Baca("INSERT INTO rwkerja (krj_nip, krj_kdunker, krj_nmunker, krj_jnsjab, krj_sktugas, krj_tmt, krj_tglsk) VALUES (@p0, '50401', 'Unit Uji', '3', 'ST-01', '2019-07-01', '2019-07-01')", Nip)
            Klik(f.PicL1)
            Klik(f.btRwKerja0)
            ' The new entry has a TMT of 2015, earlier than the existing 2019 row.
            f.tRwKerja1.Text = "401" : f.tRwKerja2.Text = "Dinas Pendidikan" : f.tRwKerja4.Text = "Guru" : f.tRwKerja5.Text = "ST-00"
            f.cbKerja0.SelectedIndex = 2
            f.dtRwKerja0.Value = New Date(2015, 1, 5)
            Klik(f.btRwKerja2)
            ' The older entry is added as a second row, but pns_unitor stays "50401" rather than
            ' taking its "401".
            Assert.Equal(2, Baca("SELECT 1 FROM rwkerja WHERE krj_nip = @p0", Nip).Rows.Count)
            Assert.Equal("50401", Baca("SELECT pns_unitor FROM dbpns WHERE pns_pnsnip = @p0", Nip).Rows(0)(0))
            Tutup()
        End Using
    End Sub

    <Fact> Public Sub ChildAndSpouseEmptyForAnEmployeeWithout()
        BuatLain()
        Using j As New Jawab(DialogResult.OK)
            Dim f = Buka("h2_ankkosong", "198602022010041623")
            Baca("INSERT INTO anak (ank_pnsnip, ank_anknam, ank_temlhr, ank_tgllhr, ank_anksex, ank_status) VALUES (@p0, 'Anak Lama', '0001', '2012-09-10', 'P', '1')", Nip)
            Klik(f.PicL2)
            Assert.Equal("Anak Lama", f.tAnak0.Text)
            f.tKey.Text = Lain
            Klik(f.PicL2)
            Assert.Equal("", f.tAnak0.Text)
            ' For Lain, an edit and save followed by a delete on the child tab, and the same on
            ' the spouse tab through bI1, bI2 and bI4, must all leave Nip's child row in place.
            Klik(f.bA1)
            f.tAnak0.Text = "Anak Baru" : f.tAnak1.Text = "0001" : f.cAnak1.Text = "Perempuan" : f.cAnak2.SelectedIndex = 0
            Klik(f.bA2)
            Klik(f.bA4)
            Klik(f.bI1) : f.tIs5.Text = "1" : Klik(f.bI2)
            Klik(f.bI4)
            Assert.Equal("Anak Lama", Baca("SELECT ank_anknam FROM anak WHERE ank_pnsnip = @p0", Nip).Rows(0)(0))
            Tutup()
        End Using
        HapusLain()
    End Sub

End Class
