''' <summary>
''' LAYANAN KEPEGAWAIAN, part 2: pension (frm22), long-service award (frm23), facilitation (frm24)
''' and promotion (frm25) proposals, each opened from its menu entry. Every test works in its own
''' unit 59901 (parent 599), so the batch lists hold only this class's rows.
''' </summary>
Public Class LayananTests

    ''' <summary>
    ''' Unit code that every login and every inserted employee uses; with its parent 599 it matches
    ''' the constructor's LIKE '599%' cleanup, so each test starts with no batches left from either
    ''' code.
    ''' </summary>
    Private Const Unit As String = "59901"
    ''' <summary>
    ''' Default instance of the menu form, read once in the constructor. Masuk shows it, and the
    ''' Buka helpers click its labels to open each screen.
    ''' </summary>
    Private ReadOnly m As SIPINTER.frm0_menu

    ''' <summary>
    ''' xUnit builds a new instance for every test, so this setup runs before each one: it inserts
    ''' the shared reference rows and clears the unit's batches.
    ''' </summary>
    Public Sub New()
        Siapkan()
        ' ON CONFLICT DO NOTHING lets these reference rows be inserted before every test without
        ' failing once they exist. The 59901 row names 599 as its parent, and that parent is the
        ' 'Dinas Uji' the lookups later show as the unit.
        Baca("INSERT INTO refunkerdetil (kdunker, nmunker, nm2, nm3, kdinsduk, nminsduk, nip, jab) VALUES " &
             "('599', 'Dinas Uji', '', '', '599', 'Dinas Uji', '', ''), ('59901', 'Subbagian Uji', 'Dinas Uji', '', '599', 'Dinas Uji', '', '') ON CONFLICT DO NOTHING")
        ' Location keyed G5KEL, the code Pegawai stores as each employee's pns_kodalm, so the
        ' address joins of the lookups find a row.
        Baca("INSERT INTO lokasi (lok_nokel, lok_nmkel, lok_nmkec, lok_nmkab, lok_noprop, lok_nmprop) VALUES ('G5KEL', 'Kelurahan Uji', 'Kecamatan Uji', 'Lanrivik', '99', 'Provinsi Uji') ON CONFLICT DO NOTHING")
        ' Detail rows are deleted before mts_usul because both statements find their rows through
        ' a subquery on mts_usul. With the batches gone first, their pension and card rows could
        ' no longer be matched and would stay behind.
        Baca("DELETE FROM mts_pensiun WHERE pen_id_mts IN (SELECT usul_id FROM mts_usul WHERE usul_idunitor LIKE '599%')")
        Baca("DELETE FROM mts_kartu WHERE kar_id_mts IN (SELECT usul_id FROM mts_usul WHERE usul_idunitor LIKE '599%')")
        Baca("DELETE FROM mts_usul WHERE usul_idunitor LIKE '599%'")
        ' My.Forms gives the project's default instance, so this is the same menu object that the
        ' clicks in every helper act on.
        m = SIPINTER.My.MyProject.Forms.frm0_menu
    End Sub

    ''' <summary>Logs in with the rights and shows the menu.</summary>
    Private Sub Masuk(ByVal id As String, ByVal nip As String, ByVal ParamArray hak() As String)
        ' The session gets only the rights passed along, so each test names the ones its screen
        ' needs; the unit is always the test unit.
        MasukSebagai(id, nip, Unit, hak)
        m.Show()
        ' DoEvents lets the menu handle its pending window messages, such as those raised by Show,
        ' before the first click is sent.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' An active employee of the test unit, born on the date in his NIP, with rank III/c, 20 years
    ''' of service, an S-1 and an address: what the lookups of the screens join.
    ''' </summary>
    Private Sub Pegawai(ByVal nip As String, ByVal nama As String, Optional ByVal jnsjab As String = "3", Optional ByVal kodesl As String = "99", Optional ByVal jabfun As String = "")
        ' Every history table this class fills for a NIP is cleared first, so a rerun starts from
        ' just the rows inserted below; the child tables go before dbpns.
        Baca("DELETE FROM rwpendik WHERE dik_pnsnip = @p0", nip)
        Baca("DELETE FROM istri WHERE si_pnsnip = @p0", nip)
        Baca("DELETE FROM anak WHERE ank_pnsnip = @p0", nip)
        Baca("DELETE FROM rwdisiplin WHERE hd_pnsnip = @p0", nip)
        Baca("DELETE FROM rwharga WHERE har_pnsnip = @p0", nip)
        Baca("DELETE FROM dbpns WHERE pns_pnsnip = @p0", nip)
        ' The birth date is read from the NIP's first eight characters as yyyyMMdd:
        ' 196602022000031511 gives 1966-02-02, so every NIP passed here must begin with a real
        ' date or CInt/New Date throws. pns_unitor is the test unit and pns_kodalm the G5KEL
        ' location; the rank stored is what the asserts later read as 'Penata (III/c)'.
        Baca("INSERT INTO dbpns (pns_pnsnip, pns_pnsnam, pns_pnssex, pns_temlhr, pns_tgllhrdt, pns_kedhuk, pns_statpn, pns_golru, pns_tmtgol, pns_unitor, pns_jnsjab, pns_namjab, pns_kodesl, pns_jabfun, " &
             "pns_tmtcpn, pns_tktdik, pns_penddk, pns_thnker, pns_blnker, pns_alamat, pns_kodalm) VALUES " &
             "(@p0, @p1, '1', '0001', @p2, '01', '2', '33', '2015-04-01', @p3, @p4, 'Penata Uji', @p5, @p6, '1995-03-01', '40', '4000', 20, 3, 'Jalan Uji 1', 'G5KEL')",
             nip, nama, New Date(CInt(Mid(nip, 1, 4)), CInt(Mid(nip, 5, 2)), CInt(Mid(nip, 7, 2))), Unit, jnsjab, kodesl, jabfun)
        ' Education history row with the same level and code as the dbpns row above, so both
        ' records agree.
        Baca("INSERT INTO rwpendik (dik_pnsnip, dik_tktdik, dik_dikkod, dik_thnlls) VALUES (@p0, '40', '4000', '1993')", nip)
    End Sub

#Region "frm22_Pensiun"
    Private Function BukaPensiun() As SIPINTER.frm22_Pensiun
        ' The menu label opens the screen; the default instance read after the click is the one
        ' the assertions work on.
        Klik(m.lbl22)
        Return SIPINTER.My.MyProject.Forms.frm22_Pensiun
    End Function

    ''' <summary>A new pension batch with one retiree, as the user makes it.</summary>
    Private Function UsulPensiun(ByVal f As SIPINTER.frm22_Pensiun, ByVal nosk As String, ByVal nip As String) As Integer
        CariPensiun(f, nosk, nip)
        ' btnUs saves the looked-up retiree into the batch that CariPensiun already saved with
        ' BtnS.
        Klik(f.btnUs)
        ' Rows(0) throws if no batch carries this number; each test uses its own nosk, so exactly
        ' one row is found.
        Return CInt(Baca("SELECT usul_id FROM mts_usul WHERE usul_nosk = @p0", nosk).Rows(0)(0))
    End Function

    ''' <summary>A new pension batch with the retiree looked up in it, not yet saved.</summary>
    Private Sub CariPensiun(ByVal f As SIPINTER.frm22_Pensiun, ByVal nosk As String, ByVal nip As String)
        ' The batch is saved with BtnS before detail entry starts with btnUt. The retiree is then
        ' looked up with btnUr, but nothing is written for him until a later btnUs.
        Klik(f.BtnT)
        f.txt1.Text = nosk
        f.cb0.SelectedValue = "0901"
        Klik(f.BtnS)
        Klik(f.btnUt)
        f.txtU1.Text = nip
        Klik(f.btnUr)
    End Sub

    <Fact> Public Sub PensiunBatchIsAddedEditedAndDeleted()
        Masuk("g5_pen1", "198101012006041501", "0208")
        ' Every screen action runs inside the Jawab scope; the tests that check messages read them
        ' from its Pesan list.
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaPensiun()
            Assert.True(f.Visible)
            Klik(f.BtnT)
            f.txt1.Text = "G5/PEN/1"
            f.cb0.SelectedValue = "0903"
            Klik(f.BtnS)
            ' The saved batch is read back by its number. usul_stat 1 marks a batch saved but not
            ' yet sent, since BtnK later raises it to 2.
            Dim t = Baca("SELECT usul_id, usul_idjenis, usul_stat, usul_idunitor, creaby FROM mts_usul WHERE usul_nosk = 'G5/PEN/1'")
            Assert.Equal(1, t.Rows.Count)
            Assert.Equal("0903", t.Rows(0)("usul_idjenis"))
            Assert.Equal(1, t.Rows(0)("usul_stat"))
            Assert.Equal(Unit, t.Rows(0)("usul_idunitor"))
            Assert.Equal("G5/PEN/1", f.txt1.Text)

            ' BtnU edits the current batch: the same usul_id must now carry the new number, which
            ' shows an update rather than a second insert.
            Klik(f.BtnU)
            f.txt1.Text = "G5/PEN/1a"
            Klik(f.BtnS)
            Assert.Equal(1, Baca("SELECT 1 FROM mts_usul WHERE usul_id = @p0 AND usul_nosk = 'G5/PEN/1a'", t.Rows(0)("usul_id")).Rows.Count)

            ' BtnH removes the batch row itself, so the count by id drops from 1 to 0.
            Klik(f.BtnH)
            Assert.Equal(0, Baca("SELECT 1 FROM mts_usul WHERE usul_id = @p0", t.Rows(0)("usul_id")).Rows.Count)
            Klik(f.PicX)
        End Using
    End Sub

    <Fact> Public Sub PensiunRetireeIsLookedUpAndSaved()
        Masuk("g5_pen2", "198101012006041502", "0208")
        Pegawai("196602022000031511", "Pensiunan Satu")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaPensiun()
            Dim id = UsulPensiun(f, "G5/PEN/2", "196602022000031511")
            ' The pension row is tied to the batch by pen_id_mts. Worked date: NIP
            ' 196602022000031511 gives a birth date of 1966-02-02; at a BUP of 58 the birthday
            ' falls on 2024-02-02, and retirement starts on the first of the next month,
            ' 2024-03-01.
            Dim t = Baca("SELECT pen_nama, pen_gol, pen_gapok, pen_bup, pen_tmtpen, pen_stat, pen_unitor FROM mts_pensiun WHERE pen_id_mts = @p0", id)
            Assert.Equal(1, t.Rows.Count)
            Assert.Equal("Pensiunan Satu", t.Rows(0)("pen_nama"))
            Assert.Equal("Penata (III/c)", t.Rows(0)("pen_gol"))
            Assert.Equal("58", t.Rows(0)("pen_bup"))
            Assert.Equal(New Date(2024, 3, 1), t.Rows(0)("pen_tmtpen"))
            ' pen_stat follows the batch state, here 1 while the batch is unsent.
            Assert.Equal(1, t.Rows(0)("pen_stat"))
            Assert.Equal(1, f.grdDetil.RowCount)
            Klik(f.PicX)
        End Using
    End Sub

    <Fact> Public Sub PensiunBatchIsSentAndPrinted()
        Masuk("g5_pen3", "198101012006041503", "0208")
        Pegawai("196603032000031512", "Pensiunan Dua")
        ' Superior row for parent unit 599. ON CONFLICT lets the several tests that add it share
        ' one row.
        Baca("INSERT INTO kepala_pd_plt (a, b, c, d, nminsduk) VALUES ('599', '197001012000031999', 'Kepala Uji', 'Kepala Dinas Uji', 'Dinas Uji') ON CONFLICT DO NOTHING")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaPensiun()
            Dim id = UsulPensiun(f, "G5/PEN/3", "196603032000031512")
            ' BtnK sends the batch, and both the batch and its pension row move from 1 to 2.
            Klik(f.BtnK)
            Assert.Equal(2, Baca("SELECT usul_stat FROM mts_usul WHERE usul_id = @p0", id).Rows(0)(0))
            Assert.Equal(2, Baca("SELECT pen_stat FROM mts_pensiun WHERE pen_id_mts = @p0", id).Rows(0)(0))
            ' BtnC after sending opens the proof screen; closing that screen with its PicX must
            ' bring the pension screen back.
            Klik(f.BtnC)
            Dim p = SIPINTER.My.MyProject.Forms.frmProofUsul
            Assert.True(p.Visible)
            Assert.Equal("G5/PEN/3", p.txtU3.Text)
            Assert.Contains("Pensiunan Dua", p.txtU5.Text)
            Klik(p.PicX)
            Assert.True(f.Visible)
            Klik(f.PicX)
        End Using
    End Sub

    <Fact> Public Sub PensiunFormIsPrintedWithFamilyAndPhoto()
        Masuk("g5_pen4", "198101012006041504", "0208")
        Pegawai("196604042000031513", "Pensiunan Tiga")
        ' One wife and one child give grdIstri and grdAnak one row each, and the first rows of
        ' DataSet2 and DataSet3 in the report.
        Baca("INSERT INTO istri (si_pnsnip, si_namasi, si_posisi, si_tgllhr, si_tglnik, si_pen) VALUES (@p0, 'Istri Uji', 1, '1968-05-05', '1990-06-06', '1')", "196604042000031513")
        Baca("INSERT INTO anak (ank_pnsnip, ank_istri, ank_anknam, ank_tgllhr, ank_status, ank_pen) VALUES (@p0, 1, 'Anak Uji', '2005-07-07', '1', '1')", "196604042000031513")
        ' The photo is read from App_Path\image\foto under the NIP with a .JPG name. The
        ' asset\foto folder only has to exist; the print step must leave a copy there.
        Dim foto = IO.Path.Combine(App_Path, "image", "foto")
        IO.Directory.CreateDirectory(foto)
        IO.Directory.CreateDirectory(IO.Path.Combine(App_Path, "asset", "foto"))
        ' A blank 30 by 40 bitmap is enough, because the checks are only that an image loads and
        ' that the file is copied.
        Using b As New Drawing.Bitmap(30, 40)
            b.Save(IO.Path.Combine(foto, "196604042000031513.JPG"), Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaPensiun()
            UsulPensiun(f, "G5/PEN/4", "196604042000031513")
            ' The user picks the saved retiree in the detail grid, which shows his photo and family.
            f.grdDetil.GetType.GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.grdDetil, {New DataGridViewCellEventArgs(0, 0)})
            Assert.NotNull(f.pic.Image)
            Assert.Equal(1, f.grdIstri.RowCount)
            Assert.Equal(1, f.grdAnak.RowCount)
            ' btnUc works on the retiree picked in the grid, so the grid click must come first.
            Klik(f.btnUc)
            Assert.True(IO.File.Exists(IO.Path.Combine(App_Path, "asset", "foto", "196604042000031513.JPG")))
            Dim r = SIPINTER.My.MyProject.Forms.fRptUsulPensiun
            Assert.True(r.Visible)
            ' GridLaporan reads one report data source as a grid. DataSet1 holds the retiree, with
            ' c for the name and b for the retirement age; DataSet2 holds the wife and DataSet3
            ' the child, each with the name in b.
            Dim utama = GridLaporan(r.ReportViewer1, "DataSet1")
            Assert.Equal("Pensiunan Tiga", utama.Rows(0).Cells("c").Value)
            Assert.Equal("58", utama.Rows(0).Cells("b").Value)
            Assert.Equal("Istri Uji", GridLaporan(r.ReportViewer1, "DataSet2").Rows(0).Cells("b").Value)
            Assert.Equal("Anak Uji", GridLaporan(r.ReportViewer1, "DataSet3").Rows(0).Cells("b").Value)
            ' The report window is closed on its own, separately from the pension screen.
            r.Close()
            Klik(f.PicX)
        End Using
    End Sub

    <Fact> Public Sub PensiunOpensTheRetireesFamily()
        Masuk("g5_pen5", "198101012006041505", "0208")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaPensiun()
            ' btnKeluarga hides the pension screen while the family screen is open, and Jendela
            ' carries USULPEN during that time; after the family screen's PicX the pension screen
            ' is visible again.
            Klik(f.btnKeluarga)
            Dim k = SIPINTER.My.MyProject.Forms.frm12_Keluarga
            Assert.True(k.Visible)
            Assert.False(f.Visible)
            Assert.Equal("USULPEN", Jendela)
            Klik(k.PicX)
            Assert.True(f.Visible)
            Klik(f.PicX)
        End Using
    End Sub

    ''' <summary>
    ''' The retirement age (BUP) as the screen works it out from the position: 60 for echelon II,
    ''' the JFT's own age from jabfun, 58 otherwise; retirement starts the month after the birthday.
    ''' </summary>
    <Fact> Public Sub PensiunAgeFollowsThePosition()
        Masuk("g5_pen6", "198101012006041506", "0208")
        ' Two functional positions: G5JF1 has its own retirement age of 60, and G5JF2 has none
        ' (NULL), so it must fall back to 58.
        Baca("INSERT INTO jabfun (jbf_kodjab, jbf_namjab, jbf_usipen) VALUES ('G5JF1', 'Guru Uji', 60), ('G5JF2', 'Analis Uji', NULL) ON CONFLICT DO NOTHING")
        ' The arguments after the name are jnsjab, kodesl and jabfun. The four employees differ
        ' only in these and share the birth date 1965-05-15.
        Pegawai("196505152000031521", "Eselon Dua", "1", "21")
        Pegawai("196505152000031522", "Eselon Tiga", "1", "31")
        Pegawai("196505152000031523", "Guru Fungsional", "2", "99", "G5JF1")
        Pegawai("196505152000031524", "Analis Fungsional", "2", "99", "G5JF2")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaPensiun()
            Klik(f.BtnT)
            f.txt1.Text = "G5/PEN/6"
            f.cb0.SelectedValue = "0901"
            Klik(f.BtnS)
            ' Worked dates for a birth date of 1965-05-15: at 60 the birthday is 2025-05-15, so
            ' retirement starts 01-06-2025; at 58 it is 2023-05-15, giving 01-06-2023.
            For Each c In {New With {.nip = "196505152000031521", .bup = "60", .tmt = "01-06-2025"},
                           New With {.nip = "196505152000031522", .bup = "58", .tmt = "01-06-2023"},
                           New With {.nip = "196505152000031523", .bup = "60", .tmt = "01-06-2025"},
                           New With {.nip = "196505152000031524", .bup = "58", .tmt = "01-06-2023"}}
                ' Each employee is looked up into the same saved batch. btnUb then ends the entry
                ' without btnUs, so nothing is written and the next pass begins with btnUt again.
                Klik(f.btnUt)
                f.txtU1.Text = c.nip
                Klik(f.btnUr)
                Assert.Equal(c.bup, f.txtU24.Text)
                Assert.Equal(c.tmt, Format(f.dtU1.Value, "dd-MM-yyyy"))
                Klik(f.btnUb)
            Next
            Klik(f.PicX)
        End Using
    End Sub

    ''' <summary>
    ''' Apostrophes, as in a name like O'Neil, go through as typed: in the cover letter number, the
    ''' retiree's name, the pension address and the superior's name, when saved, edited and printed.
    ''' </summary>
    <Fact> Public Sub PensiunApostrophesAreSavedAndPrinted()
        Masuk("h1_pen8", "198101012006041508", "0208")
        Pegawai("196608082000031515", "Pensiunan O'Neil")
        ' The doubled quote in the SQL literal stores Siti Nur'aini, the value the report must
        ' show later.
        Baca("INSERT INTO istri (si_pnsnip, si_namasi, si_posisi, si_tgllhr, si_tglnik, si_pen) VALUES (@p0, 'Siti Nur''aini', 1, '1968-05-05', '1990-06-06', '1')", "196608082000031515")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaPensiun()
            Klik(f.BtnT)
            ' The number is saved and then edited, each time with an apostrophe, so both the
            ' insert and the update of the batch are covered.
            f.txt1.Text = "G5/PEN/8/'24"
            f.cb0.SelectedValue = "0901"
            Klik(f.BtnS)
            Klik(f.BtnU)
            f.txt1.Text = "G5/PEN/8/'25"
            Klik(f.BtnS)
            ' The batch is looked up with the edited number passed as a parameter, so the
            ' apostrophe needs no escaping here.
            Dim id = Baca("SELECT usul_id FROM mts_usul WHERE usul_nosk = @p0", "G5/PEN/8/'25").Rows(0)(0)
            Klik(f.btnUt)
            f.txtU1.Text = "196608082000031515"
            Klik(f.btnUr)
            ' txtU15 and txtU18 are typed after the lookup, so they are what goes into pen_alamaty
            ' and pen_atnam. The row is saved, edited with btnUu and saved again, covering both
            ' paths for the detail row.
            f.txtU15.Text = "Gang Ma'ruf 2"
            f.txtU18.Text = "Drs. Ma'ruf"
            Klik(f.btnUs)
            Klik(f.btnUu)
            f.txtU15.Text = "Gang Ma'ruf 3"
            Klik(f.btnUs)
            Dim t = Baca("SELECT pen_nama, pen_alamaty, pen_atnam FROM mts_pensiun WHERE pen_id_mts = @p0", id)
            Assert.Equal({"Pensiunan O'Neil", "Gang Ma'ruf 3", "Drs. Ma'ruf"}, {t.Rows(0)(0), t.Rows(0)(1), t.Rows(0)(2)})
            ' Picks the first grid row, as in the photo test, so that btnUc prints this retiree.
            f.grdDetil.GetType.GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.grdDetil, {New DataGridViewCellEventArgs(0, 0)})
            Klik(f.btnUc)
            Dim r = SIPINTER.My.MyProject.Forms.fRptUsulPensiun
            Dim utama = GridLaporan(r.ReportViewer1, "DataSet1").Rows(0)
            ' In DataSet1, columns c, o and q carry the name, the pension address and the
            ' superior's name.
            Assert.Equal({"Pensiunan O'Neil", "Gang Ma'ruf 3", "Drs. Ma'ruf"}, {utama.Cells("c").Value, utama.Cells("o").Value, utama.Cells("q").Value})
            Assert.Equal("Siti Nur'aini", GridLaporan(r.ReportViewer1, "DataSet2").Rows(0).Cells("b").Value)
            r.Close()
            Klik(f.PicX)
        End Using
    End Sub

    ''' <summary>frm22: a NIP typed with a stray apostrophe still opens the family screen.</summary>
    <Fact> Public Sub PensiunFamilyOfANipWithApostrophe()
        ' No employee row exists for this NIP: only the typed text reaches the family screen, and
        ' btnUr is never clicked.
        Const Nip As String = "19660909200003'516"
        Masuk("h1_pen9", "198101012006041509", "0208")
        ' ortu rows for this NIP are cleared before the run and again at the end.
        Baca("DELETE FROM ortu WHERE par_pnsnip = @p0", Nip)
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaPensiun()
            Klik(f.BtnT)
            f.txt1.Text = "G5/PEN/9"
            f.cb0.SelectedValue = "0901"
            Klik(f.BtnS)
            Klik(f.btnUt)
            f.txtU1.Text = Nip
            Klik(f.btnKeluarga)
            Dim k = SIPINTER.My.MyProject.Forms.frm12_Keluarga
            Assert.True(k.Visible)
            Klik(k.PicX)
            Klik(f.PicX)
        End Using
        Baca("DELETE FROM ortu WHERE par_pnsnip = @p0", Nip)
    End Sub

    ''' <summary>frm22: Batal after Tambah, while no batch exists yet, goes back to the empty list.</summary>
    <Fact> Public Sub PensiunCancelWithoutAnyBatch()
        Masuk("h5_pen1", "198101012006041516", "0208")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaPensiun()
            Klik(f.BtnT)
            Klik(f.BtnB)
            Assert.True(f.BtnT.Enabled)
            Klik(f.PicX)
        End Using
    End Sub

    ''' <summary>frm22: an employee whose position is empty in the database is looked up in full, with his retirement age.</summary>
    <Fact> Public Sub PensiunLookupOfAnEmployeeWithoutPosition()
        Masuk("h3_pen2", "198101012006041532", "0208")
        Pegawai("196608082000031532", "Pensiunan Tanpa Jabatan")
        ' Pegawai always sets a position name, so it is cleared here afterwards. The lookup must
        ' still fill the unit ('Dinas Uji', from the refunkerdetil parent) and the age of 58.
        Baca("UPDATE dbpns SET pns_namjab = NULL WHERE pns_pnsnip = '196608082000031532'")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaPensiun()
            CariPensiun(f, "H3/PEN/2", "196608082000031532")
            Assert.Equal("Dinas Uji", f.txtU16.Text)
            Assert.Equal("58", f.txtU24.Text)
            Klik(f.PicX)
        End Using
    End Sub

#End Region

#Region "frm23_Penghargaan"
    Private Function BukaHarga() As SIPINTER.frm23_Penghargaan
        ' The menu label opens the award screen, and the default instance read after the click is
        ' the one the helpers below work on.
        Klik(m.lbl23)
        Return SIPINTER.My.MyProject.Forms.frm23_Penghargaan
    End Function

    ''' <summary>Looks the nominee up, picks the award, ticks the documents and saves.</summary>
    Private Sub Calon(ByVal f As SIPINTER.frm23_Penghargaan, ByVal nip As String, ByVal jenis As String)
        ' The lookup comes before btnUs, and the award kind is chosen in cbH after it. All seven
        ' document boxes are ticked, so that part stays the same in every test that uses this
        ' helper.
        Klik(f.btnUt)
        f.txtU1.Text = nip
        Klik(f.btnUr)
        f.cbH.SelectedValue = jenis
        For Each c In {f.Chk0, f.Chk1, f.Chk2, f.Chk3, f.Chk4, f.Chk5, f.Chk6}
            c.Checked = True
        Next
        Klik(f.btnUs)
    End Sub

    ''' <summary>A batch sent to the BKD with one nominee for award 202 at the given status.</summary>
    Private Sub Terkirim(ByVal nip As String, ByVal nama As String, ByVal nomor As String, ByVal stat As Integer)
        Pegawai(nip, nama)
        ' Builds the BKD-side state without the screen: a batch of kind 076 already at usul_stat
        ' 2, the value BtnK sets when a batch is sent. RETURNING gives the new usul_id for the
        ' nominee row.
        Dim id = Baca("INSERT INTO mts_usul (usul_nosk, usul_tglsk, usul_idjenis, usul_stat, usul_idunitor) VALUES (@p0, CURRENT_DATE, '076', 2, @p1) RETURNING usul_id", nomor, Unit).Rows(0)(0)
        ' The nominee gets award 202 and the status passed in, such as 2 for sent or 5 for
        ' finished, so a test can start at any step of the BKD flow.
        Baca("INSERT INTO mts_kartu (kar_id_mts, kar_nip, kar_nama, kar_jns, kar_tipe, kar_stat) VALUES (@p0, @p1, @p2, '076', '202', @p3)", id, nip, nama, stat)
    End Sub

    ''' <summary>Picks the nominee's row in the detail grid.</summary>
    Private Sub Pilih(ByVal f As SIPINTER.frm23_Penghargaan, ByVal nama As String)
        ' Column 3 of the grid holds the name, and First throws if no row matches. Setting
        ' CurrentCell to column 2 of that row selects it; the screen then shows that nominee, as
        ' the txtU2 check in HargaBkdRejectsFinishesAndCollects confirms.
        f.grdDetil.CurrentCell = f.grdDetil.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(3).Value.ToString = nama).Cells(2)
    End Sub

    <Fact> Public Sub HargaBatchWithNomineeIsPrintedAndSent()
        Masuk("g5_har1", "198101012006041511", "0209")
        Pegawai("197001012000031531", "Calon Satya")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaHarga()
            Klik(f.BtnT)
            f.txt1.Text = "G5/HAR/1"
            Klik(f.BtnS)
            ' The award screen has no kind combo, yet the batch is found only if it was saved with
            ' kind 076 at status 1.
            Dim id = Baca("SELECT usul_id FROM mts_usul WHERE usul_nosk = 'G5/HAR/1' AND usul_idjenis = '076' AND usul_stat = 1").Rows(0)(0)
            Calon(f, "197001012000031531", "202")
            Dim t = Baca("SELECT kar_nama, kar_jns, kar_tipe, kar_gol, kar_sa1, kar_stat FROM mts_kartu WHERE kar_id_mts = @p0", id)
            Assert.Equal(1, t.Rows.Count)
            Assert.Equal("Calon Satya", t.Rows(0)("kar_nama"))
            Assert.Equal("076", t.Rows(0)("kar_jns"))
            Assert.Equal("202", t.Rows(0)("kar_tipe"))
            ' kar_gol is filled from the looked-up rank, not typed.
            Assert.Equal("Penata (III/c)", t.Rows(0)("kar_gol"))
            Assert.Equal("1", t.Rows(0)("kar_sa1"))

            Klik(f.BtnC)
            Dim p = SIPINTER.My.MyProject.Forms.frmProofUsul
            Assert.True(p.Visible)
            Assert.Equal("G5/HAR/1", p.txtU3.Text)
            Dim lampiran As New DataTable
            ' The proof fills temp2 with its attachment lines. With one nominee there is one row:
            ' b holds the cover number and f the nominee's name.
            BukaTabel(lampiran, "SELECT b, f FROM temp2")
            Assert.Equal(1, lampiran.Rows.Count)
            Assert.Equal("Nomor G5/HAR/1", lampiran.Rows(0)("b"))
            Assert.Contains("Calon Satya", lampiran.Rows(0)("f").ToString)
            Klik(p.PicX)

            ' Sending after printing moves both the batch and the nominee from 1 to 2.
            Klik(f.BtnK)
            Assert.Equal(2, Baca("SELECT usul_stat FROM mts_usul WHERE usul_id = @p0", id).Rows(0)(0))
            Assert.Equal(2, Baca("SELECT kar_stat FROM mts_kartu WHERE kar_id_mts = @p0", id).Rows(0)(0))
            Klik(f.PicX)
        End Using
    End Sub

    ''' <summary>
    ''' A nominee needs the years of service of the award (from the CPNS month in his NIP), no
    ''' penalty above level 3, and no earlier award of the same kind.
    ''' </summary>
    <Fact> Public Sub HargaNomineeMustBeEligible()
        Masuk("g5_har2", "198101012006041512", "0209")
        ' All three nominees share the birth date and the characters 9 to 14 of the NIP (200003).
        ' Only the award kind and the history rows inserted below therefore decide each refusal.
        Pegawai("197001012000031532", "Calon Muda")
        Pegawai("197001012000031533", "Calon Hukuman")
        Pegawai("197001012000031534", "Calon Berulang")
        ' A disciplinary penalty of kind 5 from 2020 for the second nominee.
        Baca("INSERT INTO rwdisiplin (hd_pnsnip, hd_jnshuk, hd_tmthuk) VALUES ('197001012000031533', '5', '2020-01-01')")
        ' An earlier award of kind 201 with SK number KEP/1 for the third nominee; the refusal
        ' message must quote that number.
        Baca("INSERT INTO rwharga (har_pnsnip, har_jnshar, har_tahun, har_nosk, har_tglsk) VALUES ('197001012000031534', '201', '2012', 'KEP/1', '2012-08-17')")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaHarga()
            Klik(f.BtnT)
            f.txt1.Text = "G5/HAR/2"
            Klik(f.BtnS)
            Dim id = Baca("SELECT usul_id FROM mts_usul WHERE usul_nosk = 'G5/HAR/2'").Rows(0)(0)
            ' Award 203 is refused on years of service, while award 202 is accepted later for a
            ' NIP with the same dates, so 203 asks for more service than this NIP gives.
            Calon(f, "197001012000031532", "203")
            Assert.Contains(j.Pesan, Function(s) s.Contains("masa kerja tidak memenuhi syarat"))
            ' btnUb after each refusal ends the entry, so the next nominee starts clean; no card
            ' row may exist after the three refusals.
            Klik(f.btnUb)
            Calon(f, "197001012000031533", "201")
            Assert.Contains(j.Pesan, Function(s) s.Contains("hukuman disiplin"))
            Klik(f.btnUb)
            Calon(f, "197001012000031534", "201")
            Assert.Contains(j.Pesan, Function(s) s.Contains("KEP/1"))
            Klik(f.btnUb)
            Assert.Equal(0, Baca("SELECT 1 FROM mts_kartu WHERE kar_id_mts = @p0", id).Rows.Count)
            ' The employee refused for 201 is accepted for 202, so the earlier-award check applies
            ' per kind.
            Calon(f, "197001012000031534", "202")
            Assert.Equal(1, Baca("SELECT 1 FROM mts_kartu WHERE kar_id_mts = @p0", id).Rows.Count)
            Klik(f.PicX)
        End Using
    End Sub

    ''' <summary>A sent nominee as the BKD sees it: rejected with a reason, finished with the certificate, collected into rwharga.</summary>
    <Fact> Public Sub HargaBkdRejectsFinishesAndCollects()
        ' Both nominees are inserted at status 2 before the login, so the list btnTampil loads
        ' already holds them.
        Pegawai("197001012000031535", "Calon Tolak")
        Pegawai("197001012000031536", "Calon Selesai")
        Dim id = Baca("INSERT INTO mts_usul (usul_nosk, usul_tglsk, usul_idjenis, usul_stat, usul_idunitor) VALUES ('G5/HAR/3', CURRENT_DATE, '076', 2, @p0) RETURNING usul_id", Unit).Rows(0)(0)
        Baca("INSERT INTO mts_kartu (kar_id_mts, kar_nip, kar_nama, kar_jns, kar_tipe, kar_stat) VALUES (@p0, '197001012000031535', 'Calon Tolak', '076', '201', 2), (@p0, '197001012000031536', 'Calon Selesai', '076', '202', 2)", id)
        ' The extra right 020901 is given only in the tests that use btnTampil and the BKD
        ' buttons.
        Masuk("g5_har3", "198101012006041513", "0209", "020901")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaHarga()
            Klik(f.btnTampil)
            ' The count of 2 relies on the constructor having cleared this unit's batches from
            ' earlier runs.
            Assert.Equal(2, f.grdDetil.RowCount)
            Pilih(f, "Calon Tolak")
            Assert.Equal("Calon Tolak", f.txtU2.Text)
            f.sa7.Text = "Berkas tidak lengkap"
            ' Rejection writes the reason from sa7 into kar_ket, and the row must then be found by
            ' its NIP at status 4.
            Klik(f.btnTolak)
            Assert.Equal("Berkas tidak lengkap", Baca("SELECT kar_ket FROM mts_kartu WHERE kar_nip = '197001012000031535' AND kar_stat = 4").Rows(0)(0))

            Pilih(f, "Calon Selesai")
            f.txNo.Text = "SLKS/202/1"
            f.dtNo.Value = New Date(2024, 8, 17)
            ' Finishing needs the certificate number and a date other than today (see
            ' HargaFinishNeedsTheCertificateDate). It sets kar_stat 5 and stores the number in
            ' kar_nokar.
            Klik(f.btnSelesai)
            Dim t = Baca("SELECT kar_stat, kar_nokar, kar_tgl FROM mts_kartu WHERE kar_nip = '197001012000031536'")
            Assert.Equal(5, t.Rows(0)("kar_stat"))
            Assert.Equal("SLKS/202/1", t.Rows(0)("kar_nokar"))

            ' Two btnTampil clicks go into the all-data view and out again before the finished
            ' nominee is picked.
            Klik(f.btnTampil) : Klik(f.btnTampil)
            Pilih(f, "Calon Selesai")
            ' Collecting copies the award into rwharga and sets kar_stat 6. Worked: award 202 with
            ' certificate date 2024-08-17 gives har_jnshar 202 and har_tahun 2024, and har_nosk is
            ' the SLKS/202/1 number typed above.
            Klik(f.btnSimpeg)
            Assert.Equal(6, Baca("SELECT kar_stat FROM mts_kartu WHERE kar_nip = '197001012000031536'").Rows(0)(0))
            Dim h = Baca("SELECT har_jnshar, har_tahun, har_nosk, har_tglsk FROM rwharga WHERE har_pnsnip = '197001012000031536'")
            Assert.Equal(1, h.Rows.Count)
            Assert.Equal("202", h.Rows(0)("har_jnshar"))
            Assert.Equal("2024", h.Rows(0)("har_tahun"))
            Assert.Equal("SLKS/202/1", h.Rows(0)("har_nosk"))
            Klik(f.PicX)
        End Using
    End Sub
    ''' <summary>Back from the all-data view, sending the batch shows a message instead of failing.</summary>
    <Fact> Public Sub HargaSendAfterTheAllDataView()
        Masuk("h2_har2", "198101012006041592", "0209", "020901")
        Pegawai("197001012000031592", "Calon Kembali")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaHarga()
            Klik(f.BtnT)
            f.txt1.Text = "H2/HAR/2"
            Klik(f.BtnS)
            Calon(f, "197001012000031592", "202")
            ' After leaving the all-data view, BtnK must answer with the 'silahkan isi detail
            ' usulan' message rather than raise an error.
            Klik(f.btnTampil) : Klik(f.btnTampil)
            Klik(f.BtnK)
            Assert.Contains(j.Pesan, Function(s) s.Contains("silahkan isi detail usulan"))
            Klik(f.PicX)
        End Using
    End Sub

    ''' <summary>The DRH is stored under code 50 on upload, so the file lookup finds it and keeps its box ticked.</summary>
    <Fact> Public Sub HargaDrhFileIsFoundUnderItsUploadCode()
        ' The nominee starts as sent (status 2), with kar_sa5 set.
        Terkirim("197001012000031593", "Calon Berkas", "H5/HAR/1", 2)
        Baca("UPDATE mts_kartu SET kar_sa5 = '1' WHERE kar_nip = '197001012000031593'")
        ' Old efiling rows of this NIP are deleted, so the code 50 row named after the NIP is the
        ' only file on record.
        Baca("DELETE FROM efiling WHERE pns_pnsnip = '197001012000031593'")
        Baca("INSERT INTO efiling (pns_pnsnip, idjendok, nmfile) VALUES ('197001012000031593', '50', '197001012000031593_50.pdf')")
        Masuk("h5_har1", "198101012006041593", "0209", "020901")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaHarga()
            Klik(f.btnTampil)
            Pilih(f, "Calon Berkas")
            ' btnDownload works on the picked nominee, and Chk4 must still be ticked after it.
            Klik(f.btnDownload)
            Assert.True(f.Chk4.Checked)
            Klik(f.PicX)
        End Using
    End Sub

    ''' <summary>Finishing with a number but the date picker left at today asks for the certificate date.</summary>
    <Fact> Public Sub HargaFinishNeedsTheCertificateDate()
        ' Only the number is filled in: dtNo keeps its default of today, which must be refused and
        ' leaves kar_stat at 2.
        Terkirim("197001012000031594", "Calon Tanpa Tanggal", "H5/HAR/2", 2)
        Masuk("h5_har2", "198101012006041594", "0209", "020901")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaHarga()
            Klik(f.btnTampil)
            Pilih(f, "Calon Tanpa Tanggal")
            f.txNo.Text = "SLKS/H5/2"
            Klik(f.btnSelesai)
            Assert.Contains(j.Pesan, Function(s) s.Contains("Nomor & Tgl Sertifikat wajib diisi"))
            Assert.Equal(2, Baca("SELECT kar_stat FROM mts_kartu WHERE kar_nip = '197001012000031594'").Rows(0)(0))
            Klik(f.PicX)
        End Using
    End Sub

    ''' <summary>Deleting a batch removes its nominees, which would otherwise count as still proposed.</summary>
    <Fact> Public Sub HargaBatchDeleteRemovesItsNominees()
        Masuk("h5_har5", "198101012006041597", "0209")
        Pegawai("197001012000031597", "Calon Hapus Usul")
        ' Card rows of this NIP in any batch are removed first, so no leftover row can make the
        ' nominee count as already proposed.
        Baca("DELETE FROM mts_kartu WHERE kar_nip = '197001012000031597'")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaHarga()
            Klik(f.BtnT)
            f.txt1.Text = "H5/HAR/5"
            Klik(f.BtnS)
            Dim id = Baca("SELECT usul_id FROM mts_usul WHERE usul_nosk = 'H5/HAR/5'").Rows(0)(0)
            Calon(f, "197001012000031597", "202")
            Assert.Equal(1, Baca("SELECT 1 FROM mts_kartu WHERE kar_id_mts = @p0", id).Rows.Count)
            ' BtnH must remove the batch's card rows too, so the count goes from 1 to 0.
            Klik(f.BtnH)
            Assert.Equal(0, Baca("SELECT 1 FROM mts_kartu WHERE kar_id_mts = @p0", id).Rows.Count)
            Klik(f.PicX)
        End Using
    End Sub

    ''' <summary>The nominee grid narrowed below the width its columns take keeps the position column at its minimum.</summary>
    <Fact> Public Sub HargaNomineeGridIsNarrowed()
        Masuk("h5_har3", "198101012006041595", "0209")
        Pegawai("197001012000031595", "Calon Sempit")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaHarga()
            Klik(f.BtnT)
            f.txt1.Text = "H5/HAR/3"
            Klik(f.BtnS)
            Calon(f, "197001012000031595", "202")
            Assert.Equal(1, f.grdDetil.RowCount)
            ' 900 is narrower than the grid's columns need, so column 4 must stop at its
            ' MinimumWidth instead of shrinking below it.
            f.Width = 900
            Assert.Equal(f.grdDetil.Columns(4).MinimumWidth, f.grdDetil.Columns(4).Width)
            Klik(f.PicX)
        End Using
    End Sub

    ''' <summary>An award whose history row the database refuses stays finished, so it can be collected again.</summary>
    <Fact> Public Sub HargaRefusedHistoryLeavesTheAwardFinished()
        Terkirim("197001012000031596", "Calon Tolak Simpeg", "H5/HAR/4", 5)
        ' A finished award numbered SLKS-TOLAK; the check constraint below makes only this number
        ' fail when it is inserted into rwharga.
        Baca("UPDATE mts_kartu SET kar_nokar = 'SLKS-TOLAK', kar_tgl = '2024-08-17' WHERE kar_nip = '197001012000031596'")
        ' A constraint left behind by an aborted run is dropped first, so the ADD below does not
        ' fail.
        Baca("ALTER TABLE rwharga DROP CONSTRAINT IF EXISTS uji_tolak")
        ' NOT VALID skips checking the rows already in rwharga, so the constraint applies only to
        ' new inserts such as the one btnSimpeg makes.
        Baca("ALTER TABLE rwharga ADD CONSTRAINT uji_tolak CHECK (har_nosk <> 'SLKS-TOLAK') NOT VALID")
        Masuk("h5_har4", "198101012006041596", "0209", "020901")
        ' Finally removes the constraint even when an assertion fails, so later tests can still
        ' write to rwharga.
        Try
            Using j As New Jawab(DialogResult.Yes)
                Dim f = BukaHarga()
                Klik(f.btnTampil)
                Pilih(f, "Calon Tolak Simpeg")
                Klik(f.btnSimpeg)
                ' This Assert.Contains needs an element equal to the text, not one that merely
                ' contains it. kar_stat stays at 5, so the award can be collected again.
                Assert.Contains("Gagal menyimpan ke simpeg", j.Pesan)
                Assert.Equal(5, Baca("SELECT kar_stat FROM mts_kartu WHERE kar_nip = '197001012000031596'").Rows(0)(0))
                Klik(f.PicX)
            End Using
        Finally
            Baca("ALTER TABLE rwharga DROP CONSTRAINT IF EXISTS uji_tolak")
        End Try
    End Sub
#End Region

#Region "frm24_Fasilitasi"
    Private Function BukaFasilitasi() As SIPINTER.frm24_Fasilitasi
        ' The menu label opens the facilitation screen, and the default instance read after the
        ' click is the one the helpers work on.
        Klik(m.lbl24)
        Return SIPINTER.My.MyProject.Forms.frm24_Fasilitasi
    End Function

    Private Function UsulKartu(ByVal f As SIPINTER.frm24_Fasilitasi, ByVal nosk As String, ByVal jenis As String, ByVal nip As String) As Integer
        ' Looks up through CariKartu and then saves. The batch id is returned even when the save
        ' is refused, as FasilitasiRefusesWhatTheEmployeeHas relies on.
        Dim id = CariKartu(f, nosk, jenis, nip)
        Klik(f.btnUs)
        Return id
    End Function

    ''' <summary>A new batch of the type jenis with the employee looked up in it, not yet saved; returns the batch id.</summary>
    Private Function CariKartu(ByVal f As SIPINTER.frm24_Fasilitasi, ByVal nosk As String, ByVal jenis As String, ByVal nip As String) As Integer
        Klik(f.BtnT)
        f.txt1.Text = nosk
        f.cb1.SelectedValue = jenis
        Klik(f.BtnS)
        ' Read right after BtnS, so the batch exists before any employee is looked up in it;
        ' Rows(0) throws if the save did not happen.
        Dim id = CInt(Baca("SELECT usul_id FROM mts_usul WHERE usul_nosk = @p0", nosk).Rows(0)(0))
        Klik(f.btnUt)
        f.txtU1.Text = nip
        Klik(f.btnUr)
        Return id
    End Function

    <Fact> Public Sub FasilitasiKarpegBatchIsSavedSentAndPrinted()
        Masuk("g5_fas1", "198101012006041521", "0210")
        Pegawai("198505052010011541", "Calon Karpeg")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaFasilitasi()
            ' Kind 074 is stored both on the batch (usul_idjenis) and on the card row (kar_jns).
            Dim id = UsulKartu(f, "G5/FAS/1", "074", "198505052010011541")
            Assert.Equal("074", Baca("SELECT usul_idjenis FROM mts_usul WHERE usul_id = @p0", id).Rows(0)(0))
            Dim t = Baca("SELECT kar_nama, kar_jns, kar_gol, kar_stat FROM mts_kartu WHERE kar_id_mts = @p0", id)
            Assert.Equal(1, t.Rows.Count)
            Assert.Equal("074", t.Rows(0)("kar_jns"))
            Assert.Equal("Penata (III/c)", t.Rows(0)("kar_gol"))
            ' Sending moves both the batch and the card from 1 to 2.
            Klik(f.BtnK)
            Assert.Equal(2, Baca("SELECT usul_stat FROM mts_usul WHERE usul_id = @p0", id).Rows(0)(0))
            Assert.Equal(2, Baca("SELECT kar_stat FROM mts_kartu WHERE kar_id_mts = @p0", id).Rows(0)(0))
            Klik(f.BtnC)
            Dim p = SIPINTER.My.MyProject.Forms.frmProofUsul
            Assert.True(p.Visible)
            Assert.Contains("Calon Karpeg", p.txtU5.Text)
            Klik(p.PicX)
            Klik(f.PicX)
        End Using
    End Sub

    <Fact> Public Sub FasilitasiBatchDeleteRemovesItsRows()
        Masuk("g5_fas2", "198101012006041522", "0210")
        Pegawai("198505052010011542", "Calon Taspen")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaFasilitasi()
            Dim id = UsulKartu(f, "G5/FAS/2", "075", "198505052010011542")
            Assert.Equal(1, Baca("SELECT 1 FROM mts_kartu WHERE kar_id_mts = @p0", id).Rows.Count)
            ' BtnH deletes the batch together with its card rows.
            Klik(f.BtnH)
            Assert.Equal(0, Baca("SELECT 1 FROM mts_usul WHERE usul_id = @p0", id).Rows.Count)
            Assert.Equal(0, Baca("SELECT 1 FROM mts_kartu WHERE kar_id_mts = @p0", id).Rows.Count)
            Klik(f.PicX)
        End Using
    End Sub

    ''' <summary>A card is proposed only once: Karpeg or Taspen not when the number exists, Karis not for a woman's NIP.</summary>
    <Fact> Public Sub FasilitasiRefusesWhatTheEmployeeHas()
        Masuk("g5_fas3", "198101012006041523", "0210")
        Pegawai("198505052010011543", "Punya Karpeg")
        ' A Karpeg number already on record, so proposing 074 for this employee must be refused
        ' with a message quoting it.
        Baca("UPDATE dbpns SET pns_karpeg = 'K-123' WHERE pns_pnsnip = '198505052010011543'")
        ' This NIP differs from the others at character 15 (2 instead of 1); it is the case the
        ' Karis refusal covers.
        Pegawai("198505052010012544", "Pegawai Wanita")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaFasilitasi()
            Dim id = UsulKartu(f, "G5/FAS/3", "074", "198505052010011543")
            Assert.Contains(j.Pesan, Function(s) s.Contains("K-123"))
            Klik(f.btnUb)
            ' The batch is switched to 072 by editing it with BtnU and then BtnS, so the second
            ' refusal comes from the same batch id.
            Klik(f.BtnU)
            f.cb1.SelectedValue = "072"
            Klik(f.BtnS)
            Klik(f.btnUt)
            f.txtU1.Text = "198505052010012544"
            Klik(f.btnUr)
            Klik(f.btnUs)
            Assert.Contains(j.Pesan, Function(s) s.Contains("Karsu"))
            ' Both saves were refused, so the batch has no card rows.
            Assert.Equal(0, Baca("SELECT 1 FROM mts_kartu WHERE kar_id_mts = @p0", id).Rows.Count)
            Klik(f.PicX)
        End Using
    End Sub

    ''' <summary>Simpan with an empty number, Batal and Hapus while no batch exists yet only show their messages.</summary>
    <Fact> Public Sub FasilitasiWithoutAnyBatch()
        Masuk("h5_fas1", "198101012006041524", "0210")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaFasilitasi()
            Klik(f.BtnT)
            Klik(f.BtnS)
            Assert.Contains(j.Pesan, Function(s) s.Contains("Nomor Pengantar tidak boleh kosong"))
            Klik(f.BtnB)
            Klik(f.BtnH)
            ' Equality rather than Contains: the message must be exactly 'Data tidak ada'.
            Assert.Contains(j.Pesan, Function(s) s = "Data tidak ada")
            Klik(f.PicX)
        End Using
    End Sub

    ''' <summary>Files of a Karis row: only what its own flags name is opened, not the files of an employee looked up before.</summary>
    <Fact> Public Sub FasilitasiKarisOpensOnlyItsOwnFiles()
        Masuk("h3_fas1", "198101012006041531", "0210")
        Pegawai("198505052010011531", "Pegawai Tanpa Berkas")
        Pegawai("198505052010011532", "Pegawai Berkas")
        ' A wife row for the first employee. The second employee has no wife row but gets one
        ' efile_log_file entry of code 02.
        Baca("INSERT INTO istri (si_pnsnip, si_namasi, si_posisi, si_tgllhr, si_tglnik) VALUES ('198505052010011531', 'Istri Uji', 1, '1988-05-05', '2012-06-06')")
        Baca("DELETE FROM efile_log_file WHERE pns_pnsnip = '198505052010011532'")
        Baca("INSERT INTO efile_log_file (pns_pnsnip, idjendok) VALUES ('198505052010011532', '02')")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaFasilitasi()
            ' The first employee is saved under Karis (072). The second is then only looked up,
            ' and after btnUb the fields show the saved employee again.
            UsulKartu(f, "H3/FAS/1", "072", "198505052010011531")
            Klik(f.btnUt)
            f.txtU1.Text = "198505052010011532"
            Klik(f.btnUr)
            Klik(f.btnUb)
            Assert.Equal("198505052010011531", f.txtU1.Text)
            ' btnFile must go by the saved row's own flags. The code 02 entry belongs to the
            ' second employee, so Chk0 stays unticked.
            Klik(f.btnFile)
            Assert.False(f.Chk0.Checked)
            Klik(f.PicX)
        End Using
    End Sub

    ''' <summary>Karpeg for a NIP changed after the lookup to one with no employee record: refused with a message, nothing saved.</summary>
    <Fact> Public Sub FasilitasiKarpegForAnUnknownNip()
        Masuk("h3_fas2", "198101012006041532", "0210")
        Pegawai("198505052010011533", "Calon Karpeg")
        ' Makes sure 198505052010011599 has no employee row.
        Baca("DELETE FROM dbpns WHERE pns_pnsnip = '198505052010011599'")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaFasilitasi()
            CariKartu(f, "H3/FAS/2", "074", "198505052010011533")
            ' The NIP is changed after the lookup, so btnUs gets a NIP the lookup never checked.
            ' It must answer 'Data tidak ada' and write nothing.
            f.txtU1.Text = "198505052010011599"
            Klik(f.btnUs)
            Assert.Contains(j.Pesan, Function(s) s.Contains("Data tidak ada"))
            Assert.Equal(0, Baca("SELECT 1 FROM mts_kartu WHERE kar_nip = '198505052010011599'").Rows.Count)
            Klik(f.PicX)
        End Using
    End Sub

    ''' <summary>An employee whose position is empty in the database is looked up in full.</summary>
    <Fact> Public Sub FasilitasiLookupOfAnEmployeeWithoutPosition()
        Masuk("h3_fas3", "198101012006041533", "0210")
        Pegawai("198505052010011534", "Pegawai Tanpa Jabatan")
        Baca("UPDATE dbpns SET pns_namjab = NULL WHERE pns_pnsnip = '198505052010011534'")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaFasilitasi()
            CariKartu(f, "H3/FAS/3", "074", "198505052010011534")
            ' txtU5 and txtU6 show the unit and the rank, and both must be filled even though
            ' pns_namjab is NULL.
            Assert.Equal("Dinas Uji", f.txtU5.Text)
            Assert.Equal("Penata (III/c)", f.txtU6.Text)
            Klik(f.PicX)
        End Using
    End Sub
#End Region

#Region "frm25_KP"
    <Fact> Public Sub KpBatchIsAddedForThePeriodAndDeleted()
        Masuk("g5_kp1", "198101012006041531", "0207")
        Using j As New Jawab(DialogResult.Yes)
            Klik(m.lbl25)
            Dim f = SIPINTER.My.MyProject.Forms.frm25_KP
            Assert.True(f.Visible)
            Klik(f.BtnT)
            f.txt1.Text = "G5/KP/1"
            ' 0811 is the batch kind. The period comes from whatever cb0 shows when the batch is
            ' saved, so the assert compares against cb0.Text rather than a fixed value.
            f.cb1.SelectedValue = "0811"
            Klik(f.BtnS)
            Dim t = Baca("SELECT usul_id, usul_idjenis, usul_stat, usul_periode FROM mts_usul WHERE usul_nosk = 'G5/KP/1'")
            Assert.Equal(1, t.Rows.Count)
            Assert.Equal("0811", t.Rows(0)("usul_idjenis"))
            Assert.Equal(1, t.Rows(0)("usul_stat"))
            Assert.Equal(f.cb0.Text, t.Rows(0)("usul_periode"))
            Assert.Equal("G5/KP/1", f.txt1.Text)
            Klik(f.BtnH)
            Assert.Equal(0, Baca("SELECT 1 FROM mts_usul WHERE usul_id = @p0", t.Rows(0)("usul_id")).Rows.Count)
            Klik(f.PicX)
        End Using
    End Sub
#End Region

    ''' <summary>frm23: Simpan with an empty number, Batal and Hapus when no batch exists yet only show their messages.</summary>
    <Fact> Public Sub HargaWithoutAnyBatch()
        Masuk("g5_har4", "198101012006041514", "0209")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaHarga()
            Klik(f.BtnT)
            Klik(f.BtnS)
            Assert.Contains(j.Pesan, Function(s) s.Contains("Nomor Pengantar tidak boleh kosong"))
            Klik(f.BtnB)
            ' BtnH with no batch must only show its message.
            Klik(f.BtnH)
            Assert.Contains(j.Pesan, Function(s) s = "Data tidak ada")
            Klik(f.PicX)
        End Using
    End Sub

    ''' <summary>frm22: after the family screen, the proof's back arrow still returns to the pension screen.</summary>
    <Fact> Public Sub PensiunProofReturnsAfterTheFamily()
        Masuk("g5_pen7", "198101012006041507", "0208")
        Pegawai("196607072000031514", "Pensiunan Empat")
        Baca("INSERT INTO kepala_pd_plt (a, b, c, d, nminsduk) VALUES ('599', '197001012000031999', 'Kepala Uji', 'Kepala Dinas Uji', 'Dinas Uji') ON CONFLICT DO NOTHING")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaPensiun()
            UsulPensiun(f, "G5/PEN/7", "196607072000031514")
            ' The family screen is opened and closed between sending and printing, and the proof's
            ' PicX must still lead back to the pension screen.
            Klik(f.BtnK)
            Klik(f.btnKeluarga)
            Klik(SIPINTER.My.MyProject.Forms.frm12_Keluarga.PicX)
            Klik(f.BtnC)
            Dim p = SIPINTER.My.MyProject.Forms.frmProofUsul
            Assert.True(p.Visible)
            Klik(p.PicX)
            Assert.True(f.Visible)
            Klik(f.PicX)
        End Using
    End Sub

    ''' <summary>frm25: the proof's back arrow returns to the promotion screen.</summary>
    <Fact> Public Sub KpProofReturnsToTheScreen()
        Masuk("g5_kp2", "198101012006041532", "0207")
        Pegawai("197001012000031537", "Calon Pangkat Uji")
        Using j As New Jawab(DialogResult.Yes)
            Klik(m.lbl25)
            Dim f = SIPINTER.My.MyProject.Forms.frm25_KP
            Klik(f.BtnT)
            f.txt1.Text = "G5/KP/2"
            f.cb1.SelectedValue = "0811"
            Klik(f.BtnS)
            Klik(f.btnUt)
            f.txtU1.Text = "197001012000031537"
            Klik(f.btnUr)
            ' All seven document boxes are ticked before the nominee is saved, the same way Calon
            ' does it on the award screen.
            For Each c In {f.Chk0, f.Chk1, f.Chk2, f.Chk3, f.Chk4, f.Chk5, f.Chk6}
                c.Checked = True
            Next
            Klik(f.btnUs)
            Klik(f.BtnC)
            Dim p = SIPINTER.My.MyProject.Forms.frmProofUsul
            Assert.True(p.Visible)
            Klik(p.PicX)
            Assert.True(f.Visible)
            ' The proof must be hidden after its PicX, not just covered by the promotion screen.
            Assert.False(p.Visible)
            Klik(f.PicX)
        End Using
    End Sub

    ''' <summary>frm23: saving a nominee before one is looked up asks for the lookup.</summary>
    <Fact> Public Sub HargaNomineeWithoutEmployeeAsksForLookup()
        Masuk("g5_har5", "198101012006041515", "0209")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaHarga()
            Klik(f.BtnT)
            f.txt1.Text = "G5/HAR/5"
            Klik(f.BtnS)
            Klik(f.btnUt)
            ' btnUs straight after btnUt, with no btnUr in between, must ask for the lookup.
            Klik(f.btnUs)
            Assert.Contains(j.Pesan, Function(s) s.Contains("Klik cari"))
            Klik(f.PicX)
        End Using
    End Sub

    ''' <summary>A collected award is refused a second time, so it keeps one history row.</summary>
    <Fact> Public Sub HargaCollectedTwiceKeepsOneHistoryRow()
        ' Starts finished (status 5), with the number and date that btnSimpeg copies set just
        ' below. Pegawai inside Terkirim cleared rwharga for this NIP, so the count starts at 0.
        Terkirim("197001012000031591", "Calon Dua Kali", "H2/HAR/1", 5)
        Baca("UPDATE mts_kartu SET kar_nokar = 'SLKS/H2/1', kar_tgl = '2024-08-17' WHERE kar_nip = '197001012000031591'")
        Masuk("h2_har", "198101012006041591", "0209", "020901")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaHarga()
            Klik(f.btnTampil)
            ' The first pass collects the award. The second pass, on the row now at status 6, must
            ' be answered 'Data telah diproses!!' and add nothing.
            For Each kali In {1, 2}
                Pilih(f, "Calon Dua Kali")
                Klik(f.btnSimpeg)
                Klik(f.btnTampil) : Klik(f.btnTampil)
            Next
            Assert.Contains("Data telah diproses!!", j.Pesan)
            Assert.Equal(1, Baca("SELECT 1 FROM rwharga WHERE har_pnsnip = '197001012000031591'").Rows.Count)
            Klik(f.PicX)
        End Using
    End Sub

End Class
