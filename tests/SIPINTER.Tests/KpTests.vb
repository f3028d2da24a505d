''' <summary>
''' frm25_KP (promotion proposals) beyond the batch itself: its nominees, print, sending, the BKD
''' steps and the period schedule; and frm22_Pensiun's edit and delete of one retiree. Every test
''' works in its own unit 59701 (parent 597).
''' </summary>
Public Class KpTests

    Private Const Unit As String = "59701"
    ''' <summary>
    ''' Each test class instance is built before each test runs, so this menu form is the default
    ''' instance that the My.Forms collection hands out. Every test opens its screens from this
    ''' form.
    ''' </summary>
    Private ReadOnly m As SIPINTER.frm0_menu

    ''' <summary>
    ''' Runs before every test. It seeds the units, seeds the location and clears every batch under
    ''' the 597 prefix, so that batches and nominees left by an earlier run never show up in the
    ''' grids.
    ''' </summary>
    Public Sub New()
        Siapkan()
        ' Both unit rows are needed: '597' is the parent, and '59701' is the unit the tests log in
        ' to and file batches under. ON CONFLICT DO NOTHING lets the insert run before every test
        ' without failing on rows that are already there.
        Baca("INSERT INTO refunkerdetil (kdunker, nmunker, nm2, nm3, kdinsduk, nminsduk, nip, jab) VALUES " &
             "('597', 'Dinas Uji KP', '', '', '597', 'Dinas Uji KP', '', ''), ('59701', 'Subbagian Uji KP', 'Dinas Uji KP', '', '597', 'Dinas Uji KP', '', '') ON CONFLICT DO NOTHING")
        ' Pegawai stores pns_kodalm 'G13KEL', so this location row must exist whenever an employee
        ' is looked up.
        Baca("INSERT INTO lokasi (lok_nokel, lok_nmkel, lok_nmkec, lok_nmkab, lok_noprop, lok_nmprop) VALUES ('G13KEL', 'Kelurahan Uji', 'Kecamatan Uji', 'Lanrivik', '99', 'Provinsi Uji') ON CONFLICT DO NOTHING")
        ' The child tables are cleared before mts_usul because both subqueries find their rows
        ' through mts_usul. If mts_usul were emptied first, the subqueries would match nothing and
        ' the nominee and retiree rows would stay behind.
        Baca("DELETE FROM mts_pensiun WHERE pen_id_mts IN (SELECT usul_id FROM mts_usul WHERE usul_idunitor LIKE '597%')")
        Baca("DELETE FROM mts_kartu WHERE kar_id_mts IN (SELECT usul_id FROM mts_usul WHERE usul_idunitor LIKE '597%')")
        Baca("DELETE FROM mts_usul WHERE usul_idunitor LIKE '597%'")
        m = SIPINTER.My.MyProject.Forms.frm0_menu
    End Sub

    ''' <summary>
    ''' Logs in as the given user with the given rights in the test unit, then shows the menu.
    ''' DoEvents lets the form's pending load and paint messages run before the test clicks
    ''' anything.
    ''' </summary>
    Private Sub Masuk(ByVal id As String, ByVal nip As String, ByVal ParamArray hak() As String)
        MasukSebagai(id, nip, Unit, hak)
        m.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>An active employee of the test unit, rank III/c since 2015, CPNS in March 2000.</summary>
    Private Sub Pegawai(ByVal nip As String, ByVal nama As String)
        ' Rows that hang on the NIP are removed before the dbpns row itself. A test can then
        ' rebuild the same employee on every run and start from the same state.
        Baca("DELETE FROM mts_kartu WHERE kar_nip = @p0", nip)
        Baca("DELETE FROM rwpendik WHERE dik_pnsnip = @p0", nip)
        Baca("DELETE FROM rwdisiplin WHERE hd_pnsnip = @p0", nip)
        Baca("DELETE FROM rwharga WHERE har_pnsnip = @p0", nip)
        Baca("DELETE FROM dbpns WHERE pns_pnsnip = @p0", nip)
        ' The birth date comes from the first eight digits of the NIP. For "197001012000031301",
        ' Mid(nip,1,4)="1970", Mid(nip,5,2)="01" and Mid(nip,7,2)="01", which gives 1 January
        ' 1970.
        Baca("INSERT INTO dbpns (pns_pnsnip, pns_pnsnam, pns_pnssex, pns_temlhr, pns_tgllhrdt, pns_kedhuk, pns_statpn, pns_golru, pns_tmtgol, pns_unitor, pns_jnsjab, pns_namjab, pns_kodesl, pns_jabfun, " &
             "pns_tmtcpn, pns_tktdik, pns_penddk, pns_thnker, pns_blnker, pns_alamat, pns_kodalm) VALUES " &
             "(@p0, @p1, '1', '0001', @p2, '01', '2', '33', '2015-04-01', @p3, '3', 'Penata Uji', '99', '', '2000-03-01', '40', '4000', 20, 3, 'Jalan Uji 1', 'G13KEL')",
             nip, nama, New Date(CInt(Mid(nip, 1, 4)), CInt(Mid(nip, 5, 2)), CInt(Mid(nip, 7, 2))), Unit)
        ' The education row matches pns_tktdik '40' and pns_penddk '4000' stored just above.
        Baca("INSERT INTO rwpendik (dik_pnsnip, dik_tktdik, dik_dikkod, dik_thnlls) VALUES (@p0, '40', '4000', '1993')", nip)
    End Sub

    ''' <summary>The period that the screen offers first: April of next year from November to March, else October.</summary>
    Private Shared Function Periode() As String
        ' In month 11 or 12 of year Y, and in months 1 to 3 of year Y, this returns "(Y+1) April".
        ' In months 4 to 10 of year Y it returns "Y Oktober". The first four characters are always
        ' the year, which other helpers cut out with Mid.
        If Month(Now) > 10 Or Month(Now) < 4 Then Return (Year(Now) + 1) & " April"
        Return Year(Now) & " Oktober"
    End Function

    ''' <summary>An unsent KP batch of the current period with one nominee, as an earlier session left it.</summary>
    Private Function BatchLama(ByVal nosk As String, ByVal nip As String, ByVal nama As String, ByVal stat As Integer) As Integer
        ' RETURNING usul_id gives back the new batch's key in the first cell of the result. The
        ' batch date is 15 January of the period's year. For "Y April" that is 15 January of Y.
        Dim id = CInt(Baca("INSERT INTO mts_usul (usul_nosk, usul_tglsk, usul_idjenis, usul_stat, usul_idunitor, usul_unitor, usul_periode) " &
                           "VALUES (@p0, @p1, '0811', @p2, @p3, 'Dinas Uji KP', @p4) RETURNING usul_id",
                           nosk, New Date(CInt(Mid(Periode(), 1, 4)), 1, 15), stat, Unit, Periode()).Rows(0)(0))
        ' The nominee gets the same status as its batch, so a batch made with stat 2 already
        ' counts as sent on both levels.
        Baca("INSERT INTO mts_kartu (kar_id_mts, kar_nip, kar_nama, kar_jns, kar_tipe, kar_jab, kar_gol, kar_stat) VALUES (@p0, @p1, @p2, '076', '34', 'Penata Uji', 'Penata (III/c)', @p3)",
             id, nip, nama, stat)
        Return id
    End Function

    Private Function BukaKp() As SIPINTER.frm25_KP
        ' Opening the KP screen goes through the menu label, as a user would, rather than showing
        ' the form directly.
        Klik(m.lbl25)
        Return SIPINTER.My.MyProject.Forms.frm25_KP
    End Function

    Private Sub PilihUsul(ByVal f As SIPINTER.frm25_KP, ByVal nosk As String)
        ' The first row whose column 1 holds the batch number is picked. First throws when no row
        ' matches, so a missing batch fails the test right here.
        Dim baris = f.grdUsul.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(1).Value.ToString = nosk)
        ' Making a cell current selects the batch. DoEvents lets the selection handlers fill the
        ' nominee grid before the caller checks it.
        f.grdUsul.CurrentCell = baris.Cells(1)
        Application.DoEvents()
    End Sub

    Private Sub PilihCalon(ByVal f As SIPINTER.frm25_KP, ByVal nama As String)
        ' Rows are matched on the name in column 3, but cell 2 is made current. Any cell of the
        ' row is enough to make it the current row.
        Dim baris = f.grdDetil.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(3).Value.ToString = nama)
        f.grdDetil.CurrentCell = baris.Cells(2)
        Application.DoEvents()
    End Sub

    <Fact> Public Sub KpNomineeIsAddedEditedAndDeleted()
        ' Each test logs in with its own user id and NIP, so the kar_creaby and kar_updtby values
        ' checked later can be told apart.
        Masuk("g13_kp1", "198201012006041301", "0207")
        Pegawai("197001012000031301", "Calon Pangkat")
        ' Jawab stays alive for the whole Using block. The message assertions in these tests read
        ' its Pesan list.
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaKp()
            Klik(f.BtnT)
            f.txt1.Text = "G13/KP/1"
            f.cb1.SelectedValue = "0811"
            Klik(f.BtnS)
            ' The form does not expose the new batch key, so it is read back by its number.
            Dim id = Baca("SELECT usul_id FROM mts_usul WHERE usul_nosk = 'G13/KP/1'").Rows(0)(0)

            Klik(f.btnUt)
            f.txtU1.Text = "197001012000031301"
            Klik(f.btnUr)
            Assert.Equal("Calon Pangkat", f.txtU2.Text)
            ' The lookup proposes III/d, although Pegawai stored pns_golru '33'. The nominee row
            ' saved below carries kar_tipe '34'.
            Assert.Equal("III/d", f.cbGol.Text)
            ' All seven checks are set before saving; kar_sa1 is then expected to be "1".
            For Each c In {f.Chk0, f.Chk1, f.Chk2, f.Chk3, f.Chk4, f.Chk5, f.Chk6}
                c.Checked = True
            Next
            Klik(f.btnUs)
            Dim t = Baca("SELECT kar_id, kar_nama, kar_jns, kar_tipe, kar_sa1, kar_stat, kar_creaby FROM mts_kartu WHERE kar_id_mts = @p0", id)
            Assert.Equal(1, t.Rows.Count)
            Assert.Equal("Calon Pangkat", t.Rows(0)("kar_nama"))
            Assert.Equal("076", t.Rows(0)("kar_jns"))
            Assert.Equal("34", t.Rows(0)("kar_tipe"))
            Assert.Equal("1", t.Rows(0)("kar_sa1"))
            ' A nominee added to an unsent batch starts at status 1.
            Assert.Equal(1, t.Rows(0)("kar_stat"))
            Assert.Equal(1, f.grdDetil.RowCount)

            ' Editing reuses btnUs. The update keeps a single row and stamps kar_updtby with the
            ' logged-in user.
            Klik(f.btnUu)
            f.txtU3.Text = "Penata Uji Baru"
            Klik(f.btnUs)
            t = Baca("SELECT kar_jab, kar_updtby FROM mts_kartu WHERE kar_id_mts = @p0", id)
            Assert.Equal("Penata Uji Baru", t.Rows(0)("kar_jab"))
            Assert.Equal("g13_kp1", t.Rows(0)("kar_updtby"))

            ' Deleting must empty both the table and the grid, because the grid is what the user
            ' sees.
            Klik(f.btnUh)
            Assert.Equal(0, Baca("SELECT 1 FROM mts_kartu WHERE kar_id_mts = @p0", id).Rows.Count)
            Assert.Equal(0, f.grdDetil.RowCount)
            Klik(f.PicX)
        End Using
    End Sub

    ''' <summary>A batch from an earlier session: picked in the list, its proof printed, then sent with its nominees.</summary>
    <Fact> Public Sub KpBatchIsPrintedAndSent()
        Pegawai("197001012000031302", "Calon Kirim")
        ' The batch is written before the login, so the screen finds it already there when it
        ' loads its list.
        Dim id = BatchLama("G13/KP/2", "197001012000031302", "Calon Kirim", 1)
        Masuk("g13_kp2", "198201012006041302", "0207")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaKp()
            PilihUsul(f, "G13/KP/2")
            Assert.Equal(1, f.grdDetil.RowCount)
            Assert.Equal("Calon Kirim", f.txtU2.Text)

            ' Printing opens frmProofUsul and fills temp2. Its columns b, d and f carry the number
            ' line, the title and the nominee text.
            Klik(f.BtnC)
            Dim p = SIPINTER.My.MyProject.Forms.frmProofUsul
            Assert.True(p.Visible)
            Assert.Equal("G13/KP/2", p.txtU3.Text)
            Dim lampiran As New DataTable
            BukaTabel(lampiran, "SELECT b, d, f FROM temp2")
            Assert.Equal(1, lampiran.Rows.Count)
            Assert.Equal("Nomor G13/KP/2", lampiran.Rows(0)("b"))
            Assert.Equal("USUL KENAIKAN PANGKAT", lampiran.Rows(0)("d"))
            Assert.Contains("Calon Kirim", lampiran.Rows(0)("f").ToString)
            p.Close()

            ' Sending moves the batch and its nominee from status 1 to 2. The sent batch then
            ' drops out of the batch list.
            Klik(f.BtnK)
            Assert.Equal(2, Baca("SELECT usul_stat FROM mts_usul WHERE usul_id = @p0", id).Rows(0)(0))
            Assert.Equal(2, Baca("SELECT kar_stat FROM mts_kartu WHERE kar_id_mts = @p0", id).Rows(0)(0))
            Assert.DoesNotContain(f.grdUsul.Rows.Cast(Of DataGridViewRow), Function(r) r.Cells(1).Value.ToString = "G13/KP/2")
            f.Close()
        End Using
    End Sub

    ''' <summary>
    ''' The status steps after sending (2): the BKD rejects (4, with a reason) or finishes (5, with
    ''' the decree number and date), and a finished one is collected (6). An unsent one (1) stays
    ''' out of the BKD list, and a sent batch takes no new nominee.
    ''' </summary>
    <Fact> Public Sub KpStatusStepsAfterSending()
        Pegawai("197001012000031303", "Calon Tolak KP")
        Pegawai("197001012000031304", "Calon Selesai KP")
        Pegawai("197001012000031305", "Calon Belum KP")
        ' Two batches are sent (2) and one is not (1), so the BKD list can be checked for
        ' including the sent ones and leaving out the unsent one.
        BatchLama("G13/KP/3", "197001012000031303", "Calon Tolak KP", 2)
        Dim id = BatchLama("G13/KP/4", "197001012000031304", "Calon Selesai KP", 2)
        BatchLama("G13/KP/5", "197001012000031305", "Calon Belum KP", 1)
        ' The two extra rights passed here make pAdmin visible, as the next assertion checks.
        Masuk("g13_kp3", "198201012006041303", "0207", "020701", "020901")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaKp()
            Assert.True(f.pAdmin.Visible)
            ' The label toggles the admin panel, and its caption becomes "Hide".
            Klik(f.lblAdmin)
            Assert.Equal("Hide", f.lblAdmin.Text)

            PilihUsul(f, "G13/KP/5")
            Klik(f.btnUt)
            Klik(f.btnUb)
            Klik(f.btnTampil)
            ' The BKD list holds the nominees of sent batches only, read from column 3.
            Dim nama = f.grdDetil.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(3).Value.ToString).ToList
            Assert.Contains("Calon Tolak KP", nama)
            Assert.Contains("Calon Selesai KP", nama)
            Assert.DoesNotContain("Calon Belum KP", nama)

            PilihCalon(f, "Calon Tolak KP")
            ' With the reason emptied, the rejection is refused with a message. Only the second
            ' click, with a reason, sets status 4 and stores the reason in kar_ket.
            f.sa7.Text = ""
            Klik(f.btnTolak)
            Assert.Contains(j.Pesan, Function(s) s.Contains("Alasan penolakan wajib diisi"))
            f.sa7.Text = "Berkas KP tidak lengkap"
            Klik(f.btnTolak)
            ' The rejected batch's key was not kept, so its nominee is found by NIP.
            Dim t = Baca("SELECT kar_stat, kar_ket FROM mts_kartu WHERE kar_nip = '197001012000031303'")
            Assert.Equal(4, t.Rows(0)("kar_stat"))
            Assert.Equal("Berkas KP tidak lengkap", t.Rows(0)("kar_ket"))

            PilihCalon(f, "Calon Selesai KP")
            ' Finishing needs the decree number and date. They land in kar_nokar and kar_tgl with
            ' status 5.
            f.txtU8.Text = "KP/823/9"
            f.dtU0.Value = New Date(2026, 10, 1)
            Klik(f.btnSelesai)
            t = Baca("SELECT kar_stat, kar_nokar, kar_tgl FROM mts_kartu WHERE kar_id_mts = @p0", id)
            Assert.Equal(5, t.Rows(0)("kar_stat"))
            Assert.Equal("KP/823/9", t.Rows(0)("kar_nokar"))
            Assert.Equal(New Date(2026, 10, 1), t.Rows(0)("kar_tgl"))

            ' Two clicks switch the view off and back on, which reloads the list so the finished
            ' nominee is shown with its new status before it is collected.
            Klik(f.btnTampil) : Klik(f.btnTampil)
            PilihCalon(f, "Calon Selesai KP")
            Klik(f.btnSimpeg)
            Assert.Equal(6, Baca("SELECT kar_stat FROM mts_kartu WHERE kar_id_mts = @p0", id).Rows(0)(0))
            f.Close()
        End Using
    End Sub

    ''' <summary>A batch is added or edited only while schedule 08 (mts_refusul) is open.</summary>
    <Fact> Public Sub KpBatchOnlyWhileThePeriodIsOpen()
        ' The schedule row '08' is read first, so the Finally block can put its window back for
        ' later tests. Rows(0) throws if that row is missing.
        Dim lama = Baca("SELECT refusul_mulai, refusul_sampai FROM mts_refusul WHERE refusul_id = '08'").Rows(0)
        Masuk("g13_kp4", "198201012006041304", "0207")
        Try
            ' A window that ended yesterday is closed. Adding a batch must warn, leave txt1
            ' read-only and keep BtnS disabled.
            Baca("UPDATE mts_refusul SET refusul_mulai = @p0, refusul_sampai = @p1 WHERE refusul_id = '08'", Today.AddDays(-30), Today.AddDays(-1))
            Using j As New Jawab(DialogResult.Yes)
                Dim f = BukaKp()
                Klik(f.BtnT)
                Assert.Contains(j.Pesan, Function(s) s.Contains("Usul Kenaikan Pangkat belum dibuka atau sudah ditutup"))
                Assert.True(f.txt1.ReadOnly)
                Assert.False(f.BtnS.Enabled)

                ' A window starting and ending today counts as open, so both ends are inclusive.
                ' Pesan is cleared so the Empty check sees only the second click.
                Baca("UPDATE mts_refusul SET refusul_mulai = @p0, refusul_sampai = @p1 WHERE refusul_id = '08'", Today, Today)
                j.Pesan.Clear()
                Klik(f.BtnT)
                Assert.Empty(j.Pesan)
                Assert.False(f.txt1.ReadOnly)
                Assert.True(f.BtnS.Enabled)
                ' BtnB leaves the add mode before the form is closed.
                Klik(f.BtnB)
                f.Close()
            End Using
        Finally
            ' This runs even when an assertion fails, so the shared schedule never stays shifted.
            Baca("UPDATE mts_refusul SET refusul_mulai = @p0, refusul_sampai = @p1 WHERE refusul_id = '08'", lama(0), lama(1))
        End Try
    End Sub

    <Fact> Public Sub PensiunRetireeIsEditedAndDeleted()
        ' This user gets '0208' rather than the KP right, and reaches frm22_Pensiun through lbl22.
        Masuk("g13_pen1", "198201012006041311", "0208")
        Pegawai("196605052000031311", "Pensiunan KP")
        ' The constructor only removes retirees tied to 597 batches. Rows for this NIP under any
        ' other batch are cleared here.
        Baca("DELETE FROM mts_pensiun WHERE pen_nip = '196605052000031311'")
        Using j As New Jawab(DialogResult.Yes)
            Klik(m.lbl22)
            Dim f = SIPINTER.My.MyProject.Forms.frm22_Pensiun
            Klik(f.BtnT)
            f.txt1.Text = "G13/PEN/1"
            f.cb0.SelectedValue = "0901"
            Klik(f.BtnS)
            Klik(f.btnUt)
            f.txtU1.Text = "196605052000031311"
            Klik(f.btnUr)
            Klik(f.btnUs)
            Dim id = Baca("SELECT usul_id FROM mts_usul WHERE usul_nosk = 'G13/PEN/1'").Rows(0)(0)
            Assert.Equal(1, Baca("SELECT 1 FROM mts_pensiun WHERE pen_id_mts = @p0", id).Rows.Count)

            Klik(f.btnUu)
            ' txtU15 maps to pen_alamaty and txtU18 to pen_atnam. The assertions below prove both.
            f.txtU15.Text = "Jalan Pensiun 9"
            f.txtU18.Text = "Atasan Baru"
            Klik(f.btnUs)
            Dim t = Baca("SELECT pen_alamaty, pen_atnam, pen_updtby FROM mts_pensiun WHERE pen_id_mts = @p0", id)
            Assert.Equal(1, t.Rows.Count)
            Assert.Equal("Jalan Pensiun 9", t.Rows(0)("pen_alamaty"))
            Assert.Equal("Atasan Baru", t.Rows(0)("pen_atnam"))
            Assert.Equal("g13_pen1", t.Rows(0)("pen_updtby"))

            Klik(f.btnUh)
            Assert.Equal(0, Baca("SELECT 1 FROM mts_pensiun WHERE pen_id_mts = @p0", id).Rows.Count)
            Assert.Equal(0, f.grdDetil.RowCount)
            ' Deleting the retiree leaves the batch row in place.
            Assert.Equal(1, Baca("SELECT 1 FROM mts_usul WHERE usul_id = @p0", id).Rows.Count)
            Klik(f.PicX)
        End Using
    End Sub

    <Fact> Public Sub KpNomineeSavedWithoutLookupAsksForIt()
        ' The nominee's NIP has no dbpns row. That doesn't matter here, because the test only
        ' needs the batch to exist.
        BatchLama("G13/KP/6", "197001012000031306", "Calon Ada KP", 1)
        Masuk("g13_kp5", "198201012006041305", "0207")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaKp()
            PilihUsul(f, "G13/KP/6")
            Klik(f.btnUt)
            ' Saving after btnUt without the btnUr lookup must stop with a message instead of
            ' writing a nominee.
            Klik(f.btnUs)
            Assert.Contains(j.Pesan, Function(s) s.Contains("Klik cari untuk menambahkan pegawai"))
            f.Close()
        End Using
    End Sub

    ''' <summary>Deleting in a batch without nominees, whose id box is empty, deletes nothing and goes on.</summary>
    <Fact> Public Sub KpNomineeDeleteInAnEmptyBatchDeletesNothing()
        Dim id = BatchLama("G13/KP/13", "197001012000031313", "Calon Kosong KP", 1)
        ' Removing the only nominee leaves an empty batch, so txtU0, the nominee id box, stays
        ' empty when the batch is picked.
        Baca("DELETE FROM mts_kartu WHERE kar_id_mts = @p0", id)
        Masuk("g13_kp9", "198201012006041309", "0207")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaKp()
            PilihUsul(f, "G13/KP/13")
            Assert.Equal("", f.txtU0.Text)
            ' The whole table is counted before and after the delete. Any row removed anywhere,
            ' not only in this batch, would change the count.
            Dim jumlah = Baca("SELECT count(*) FROM mts_kartu").Rows(0)(0)
            Klik(f.btnUh)
            Assert.Equal(jumlah, Baca("SELECT count(*) FROM mts_kartu").Rows(0)(0))
            Assert.Equal(0, f.grdDetil.RowCount)
            f.Close()
        End Using
    End Sub

    ''' <summary>
    ''' A looked-up nominee: the batch keeps its date, the new rank's salary is that of the service
    ''' years just computed, his last-rank e-file and his DRH (stored under code 50, as its upload names it) are found, and he is saved with his position, unit and grade.
    ''' </summary>
    <Fact> Public Sub KpLookedUpNomineeKeepsBatchDateSalaryAndRank()
        Pegawai("197001012000031307", "Calon Cari KP")
        Baca("DELETE FROM efiling WHERE pns_pnsnip = '197001012000031307'")
        ' Two e-files are stored for this NIP under '14_33' and '50'. The checks after the
        ' download attempt show which boxes match the files found.
        Baca("INSERT INTO efiling (pns_pnsnip, idjendok, nmfile) VALUES ('197001012000031307', '14_33', '197001012000031307_14_33.pdf')")
        Baca("INSERT INTO efiling (pns_pnsnip, idjendok, nmfile) VALUES ('197001012000031307', '50', '197001012000031307_50.pdf')")
        ' The batch holds another NIP, so the looked-up employee is not already a nominee in it.
        BatchLama("G13/KP/7", "197001012000031308", "Calon Lain KP", 1)
        Masuk("g13_kp6", "198201012006041306", "0207")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaKp()
            PilihUsul(f, "G13/KP/7")
            Klik(f.btnUt)
            f.txtU1.Text = "197001012000031307"
            Klik(f.btnUr)
            ' The nominee date follows the batch date that BatchLama set, 15 January of the
            ' period's year.
            Assert.Equal(New Date(CInt(Mid(Periode(), 1, 4)), 1, 15), f.dt0.Value.Date)
            Assert.NotEqual(0, CInt(f.txtU14.Text))
            ' The salary must equal the tabelgaji row for gol '34', with mk equal to the service
            ' years in txtU14 and tahun equal to the current year. Rows(0) throws if no such row
            ' exists.
            Assert.Equal(Baca("SELECT pns FROM tabelgaji WHERE gol = '34' AND mk = @p0 AND tahun = @p1", CInt(f.txtU14.Text), CStr(Year(Now))).Rows(0)(0).ToString, f.txtU16.Text)

            Dim pilihSemua = {f.Chk0, f.Chk1, f.Chk2, f.Chk3, f.Chk4, f.Chk5, f.Chk6}
            For Each c In pilihSemua : c.Checked = True : Next
            Try
                Klik(f.btnDownload)
            Catch ex As Exception
                ' The e-file server is not here: the check marks the files found before the download.
            End Try
            Assert.True(f.Chk1.Checked)
            Assert.True(f.Chk4.Checked)
            Assert.False(f.Chk0.Checked)

            ' The download step changed the boxes, so all of them are checked again before saving.
            For Each c In pilihSemua : c.Checked = True : Next
            Klik(f.btnUs)
            Dim t = Baca("SELECT kar_jab, kar_unor, kar_gol FROM mts_kartu WHERE kar_nip = '197001012000031307'")
            Assert.Equal("Penata Uji", t.Rows(0)("kar_jab"))
            Assert.Equal("Dinas Uji KP", t.Rows(0)("kar_unor"))
            ' kar_gol joins the rank and the name of the employee's current rank with " / ".
            Assert.Equal("III/c / Penata", t.Rows(0)("kar_gol"))
            f.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Deleting a batch removes its nominees; "Tampilkan Semua" lists the period's nominees of a
    ''' batch written the year before, and the way back leaves the batch list usable.
    ''' </summary>
    <Fact> Public Sub KpBatchDeletedAndAllNomineesOfThePeriod()
        Dim hapus = BatchLama("G13/KP/9", "197001012000031309", "Calon Hapus KP", 1)
        Dim lalu = BatchLama("G13/KP/10", "197001012000031310", "Calon Lalu KP", 2)
        ' The sent batch's date moves to 1 December of the year before the period's year. For a
        ' period "Y April" that is 1 December of Y−1, and its nominee must still be listed by
        ' btnTampil.
        Baca("UPDATE mts_usul SET usul_tglsk = @p0 WHERE usul_id = @p1", New Date(CInt(Mid(Periode(), 1, 4)) - 1, 12, 1), lalu)
        Masuk("g13_kp7", "198201012006041307", "0207")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaKp()
            PilihUsul(f, "G13/KP/9")
            ' BtnH deletes the picked batch together with its nominees.
            Klik(f.BtnH)
            Assert.Equal(0, Baca("SELECT 1 FROM mts_kartu WHERE kar_id_mts = @p0", hapus).Rows.Count)

            Klik(f.btnTampil)
            Assert.Contains(f.grdDetil.Rows.Cast(Of DataGridViewRow), Function(r) r.Cells(3).Value.ToString = "Calon Lalu KP")
            ' The second click leaves the nominee view and must enable the batch panel and batch
            ' grid again.
            Klik(f.btnTampil)
            Assert.True(f.pUsulTop.Enabled)
            Assert.True(f.grdUsul.Enabled)
            f.Close()
        End Using
    End Sub

    <Fact> Public Sub KpFinishedPromotionGoesIntoTheRankHistory()
        Pegawai("197001012000031312", "Calon Simpeg KP")
        Baca("DELETE FROM rwgolru WHERE gol_pnsnip = '197001012000031312'")
        ' The batch starts finished (5) with a decree number and date, so it can be collected
        ' straight away.
        Dim id = BatchLama("G13/KP/12", "197001012000031312", "Calon Simpeg KP", 5)
        Baca("UPDATE mts_kartu SET kar_nokar = 'KP/823/12', kar_tgl = '2026-10-01' WHERE kar_id_mts = @p0", id)
        Masuk("g13_kp8", "198201012006041308", "0207", "020901")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaKp()
            Klik(f.btnTampil)
            ' Collecting twice, with a reload in between, must still leave exactly one rank
            ' history row. The second pass shows "Data telah diproses!!".
            For Each kali In {1, 2}
                PilihCalon(f, "Calon Simpeg KP")
                Klik(f.btnSimpeg)
                Klik(f.btnTampil) : Klik(f.btnTampil)
            Next
            Assert.Contains("Data telah diproses!!", j.Pesan)
            Dim g = Baca("SELECT gol_kodgol, gol_noskep, gol_tgskep FROM rwgolru WHERE gol_pnsnip = '197001012000031312'")
            Assert.Equal(1, g.Rows.Count)
            Assert.Equal("34", g.Rows(0)("gol_kodgol"))
            Assert.Equal("KP/823/12", g.Rows(0)("gol_noskep"))
            ' The rank history date is compared as text, equal to the kar_tgl text set above.
            Assert.Equal("2026-10-01", g.Rows(0)("gol_tgskep"))
            ' Collecting writes rank history only; no rwharga row appears for this NIP.
            Assert.Equal(0, Baca("SELECT 1 FROM rwharga WHERE har_pnsnip = '197001012000031312'").Rows.Count)
            f.Close()
        End Using
    End Sub

    ''' <summary>A promotion whose rank history row the database refuses stays finished, so it can be collected again.</summary>
    <Fact> Public Sub KpRefusedRankHistoryLeavesTheRecordFinished()
        Pegawai("197001012000031314", "Calon Tolak Simpeg KP")
        Dim id = BatchLama("G13/KP/14", "197001012000031314", "Calon Tolak Simpeg KP", 5)
        Baca("UPDATE mts_kartu SET kar_nokar = 'KP-TOLAK', kar_tgl = '2026-10-01' WHERE kar_id_mts = @p0", id)
        ' Any constraint left from an earlier run is dropped first, so ADD does not fail. NOT
        ' VALID skips existing rows, so only the new insert with 'KP-TOLAK' is refused.
        Baca("ALTER TABLE rwgolru DROP CONSTRAINT IF EXISTS uji_tolak")
        Baca("ALTER TABLE rwgolru ADD CONSTRAINT uji_tolak CHECK (gol_noskep <> 'KP-TOLAK') NOT VALID")
        Masuk("h5_kp10", "198201012006041310", "0207", "020901")
        Try
            Using j As New Jawab(DialogResult.Yes)
                Dim f = BukaKp()
                Klik(f.btnTampil)
                PilihCalon(f, "Calon Tolak Simpeg KP")
                Klik(f.btnSimpeg)
                ' When the insert fails, a message is shown and the nominee keeps status 5.
                Assert.Contains("Gagal menyimpan ke simpeg", j.Pesan)
                Assert.Equal(5, Baca("SELECT kar_stat FROM mts_kartu WHERE kar_id_mts = @p0", id).Rows(0)(0))
                f.Close()
            End Using
        Finally
            ' Dropping the constraint in Finally keeps rwgolru usable for other tests even when an
            ' assertion fails.
            Baca("ALTER TABLE rwgolru DROP CONSTRAINT IF EXISTS uji_tolak")
        End Try
    End Sub

    ''' <summary>
    ''' Rank since November 2015: up to the period (April or October) the service years are whole
    ''' years, one less than the calendar years between, and the months those left over.
    ''' </summary>
    <Fact> Public Sub KpServiceYearsAreWholeYears()
        Pegawai("197001012000031315", "Calon Masa Kerja KP")
        ' The rank date moves to November 2015. For a period "Y April", that leaves Y−2016 whole
        ' years and 5 months. For "Y Oktober", it leaves Y−2016 years and 11 months.
        Baca("UPDATE dbpns SET pns_tmtgol = '2015-11-01' WHERE pns_pnsnip = '197001012000031315'")
        BatchLama("G13/KP/15", "197001012000031316", "Calon Lain KP", 1)
        Masuk("h5_kp11", "198201012006041312", "0207")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaKp()
            PilihUsul(f, "G13/KP/15")
            Klik(f.btnUt)
            f.txtU1.Text = "197001012000031315"
            Klik(f.btnUr)
            Assert.Equal(CStr(CInt(Mid(Periode(), 1, 4)) - 2016), f.txtU27.Text)
            Assert.Equal(If(Periode().EndsWith("April"), "5", "11"), f.txtU28.Text)
            f.Close()
        End Using
    End Sub

    ''' <summary>The nominee grid narrowed below the width its columns take keeps the position column at its minimum.</summary>
    <Fact> Public Sub KpNomineeGridIsNarrowed()
        BatchLama("G13/KP/16", "197001012000031317", "Calon Sempit KP", 1)
        Masuk("h5_kp12", "198201012006041313", "0207")
        Using j As New Jawab(DialogResult.Yes)
            Dim f = BukaKp()
            PilihUsul(f, "G13/KP/16")
            Assert.Equal(1, f.grdDetil.RowCount)
            ' A width of 900 is assumed narrower than the grid's columns need. DataGridView does
            ' not shrink a column below MinimumWidth, so column 4 stops there.
            f.Width = 900
            Assert.Equal(f.grdDetil.Columns(4).MinimumWidth, f.grdDetil.Columns(4).Width)
            f.Close()
        End Using
    End Sub

End Class
