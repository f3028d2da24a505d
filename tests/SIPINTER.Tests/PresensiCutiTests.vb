''' <summary>Shared steps of group g4: its own unit 57701 (parent 577) and its employees.</summary>
Public Module G4
    ''' <summary>
    ''' The login unit for CutiTests and HukDisTests. Bersihkan finds their batches by the prefix
    ''' '577'.
    ''' </summary>
    Public Const Unit As String = "57701"

    ''' <summary>The unit 57701 under parent 577, its head, and an employee of it who can be picked.</summary>
    Public Sub Pegawai(ByVal nip As String, ByVal nama As String)
        ' The unit row is rebuilt on each call with parent kdinsduk '577' and parent name 'Dinas
        ' Uji'.
        Baca("DELETE FROM refunkerdetil WHERE kdunker = '57701'")
        Baca("INSERT INTO refunkerdetil (kdunker, nmunker, nm2, nm3, kdinsduk, nminsduk) VALUES ('57701', 'Bidang Uji', 'Dinas Uji', '', '577', 'Dinas Uji')")
        ' Heads of 504, of the parent 577 and of the unit itself. The preprint test expects
        ' 'Kepala Dinas', the jabatan stored for 577, as the default signer.
        Baca("DELETE FROM kepala_unor WHERE kode IN ('504', '577', '57701')")
        Baca("INSERT INTO kepala_unor (kode, nama, nip, jabatan) VALUES ('504', 'Kepala BKD', '197001012000011001', 'Kepala Badan'), ('577', 'Kepala Dinas Uji', '197101012000011002', 'Kepala Dinas'), ('57701', 'Kepala Bidang Uji', '197201012000011003', 'Kepala Bidang')")
        ' Delete and insert make the employee row exact on each call, whatever an earlier test
        ' changed in it.
        Baca("DELETE FROM dbpns WHERE pns_pnsnip = @p0", nip)
        Baca("INSERT INTO dbpns (pns_pnsnip, pns_pnsnam, pns_glrblk, pns_pnssex, pns_temlhr, pns_tgllhrdt, pns_kedhuk, pns_statpn, pns_golru, pns_tmtgol, pns_unitor, pns_jnsjab, pns_namjab, pns_tmtcpn, pns_tktdik, pns_penddk, pns_thnker, pns_blnker, pns_telp) " &
             "VALUES (@p0, @p1, '', '1', '0001', '1985-02-02', '01', '2', '33', '2015-04-01', '57701', '3', 'Analis Uji', '2010-01-01', '15', '1500', 12, 3, '0812000')", nip, nama)
    End Sub

    ''' <summary>The menu, shown.</summary>
    Public Function Menu() As frm0_menu
        ' The menu is shown inside a Jawab scope, and DoEvents lets its load finish before a
        ' caller clicks one of its entries.
        Dim m = SIPINTER.My.MyProject.Forms.frm0_menu
        Using j As New Jawab
            m.Show()
            Application.DoEvents()
        End Using
        Return m
    End Function

    ''' <summary>The form of the given type that is open, or Nothing.</summary>
    Public Function Terbuka(Of T As Form)() As T
        ' OfType skips open forms of other types. FirstOrDefault gives Nothing when none is open,
        ' which the tests check with Assert.NotNull.
        Return Application.OpenForms.OfType(Of T).FirstOrDefault
    End Function

    ''' <summary>Double-clicks a grid row as the user does to pick it.</summary>
    Public Sub PilihBaris(ByVal g As DataGridView, ByVal baris As Integer)
        ' WinForms does not allow an invisible cell to be the current cell, so the first visible
        ' cell of the row is taken.
        g.CurrentCell = g.Rows(baris).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
        ' OnCellDoubleClick is protected and is called through reflection. The event always
        ' reports column 0, whatever cell was made current.
        g.GetType.GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {New DataGridViewCellEventArgs(0, baris)})
        Application.DoEvents()
    End Sub

    Public Function Nilai(ByVal g As DataGridView, ByVal baris As Integer, ByVal kolom As String) As String
        ' Convert.ToString gives "" for Nothing or DBNull, so empty cells compare as empty
        ' strings.
        Return Convert.ToString(g.Rows(baris).Cells(kolom).Value)
    End Function
End Module

''' <summary>frm21_Cuti: leave batches, their leave rows, prints through frmProofUsul and frmPreprint, sending.</summary>
Public Class CutiTests
    ''' <summary>
    ''' Nip is the user who logs in. NipCuti is the employee the leave rows belong to.
    ''' </summary>
    Const Nip As String = "198502022010011401"
    Const NipCuti As String = "198603032011011402"

    Private Sub Bersihkan()
        ' Leave rows go first, because once the batches are deleted the subquery could no longer
        ' find which rows were theirs. NipCuti's rows outside any such batch go as well.
        Baca("DELETE FROM mts_cuti WHERE mcuti_sulct_id IN (SELECT usul_id FROM mts_usul WHERE usul_idunitor LIKE '577%') OR mcuti_nip = @p0", NipCuti)
        Baca("DELETE FROM mts_usul WHERE usul_idunitor LIKE '577%'")
        ' Then G4.Pegawai rebuilds the unit, its heads and the NipCuti employee.
        Pegawai(NipCuti, "PEGAWAI CUTI G4")
    End Sub

    ''' <summary>A batch of this year for the unit, with one leave row when a day count is given; its id.</summary>
    Private Function Usul(ByVal nomor As String, Optional ByVal jml As Integer = 0) As Integer
        ' The batch is dated today, with status 1 and unit 57701. RETURNING hands back the new
        ' usul_id.
        Dim id As Integer = CInt(Baca("INSERT INTO mts_usul (usul_nosk, usul_tglsk, usul_idjenis, usul_stat, usul_idunitor, usul_unitor) VALUES (@p0, @p1, '071', 1, '57701', 'Dinas Uji') RETURNING usul_id", nomor, Today).Rows(0)(0))
        If jml > 0 Then
            ' The row runs from today to today + jml - 1 with both ends counted. For example, jml
            ' 3 gives today, +1 and +2, which matches mcuti_jml 3.
            Baca("INSERT INTO mts_cuti (mcuti_sulct_id, mcuti_nip, mcuti_nama, mcuti_jenis, mcuti_tglawl, mcuti_tglakh, mcuti_jml, mcuti_thn, mcuti_stat, mcuti_jab, mcuti_unor, mcuti_gol, mcuti_ket) " &
                 "VALUES (@p0, @p1, 'PEGAWAI CUTI G4', '1', @p2, @p3, @p4, @p5, 1, 'Analis Uji', 'Dinas Uji', 'Penata (III/c)', 'Jalan Uji 1')",
                 id, NipCuti, Today, Today.AddDays(jml - 1), jml, CStr(Year(Today)))
        End If
        Return id
    End Function

    Private Function Buka(ByVal id As String, ParamArray kode() As String) As frm21_Cuti
        ' Setting the My.Forms default instance to Nothing disposes any earlier one, so the menu
        ' click builds a fresh frm21_Cuti.
        SIPINTER.My.MyProject.Forms.frm21_Cuti = Nothing
        ' kode holds the login's rights codes. Every test here passes '0203'.
        MasukSebagai(id, Nip, Unit, kode)
        Dim m = Menu()
        Using j As New Jawab
            Klik(m.lbl21)
        End Using
        Return SIPINTER.My.MyProject.Forms.frm21_Cuti
    End Function

    Private Sub Tutup(ByVal f As Form)
        ' Report, proof and preprint windows opened from the form are closed first. ToList takes a
        ' snapshot, because closing a form changes Application.OpenForms while it is being walked.
        For Each x In Application.OpenForms.Cast(Of Form).Where(Function(k) k.Name.StartsWith("fRpt") OrElse k.Name.StartsWith("frmRpt") OrElse k.Name = "frmPreprint" OrElse k.Name = "frmProofUsul").ToList
            x.Close()
        Next
        f.Close()
        Application.DoEvents()
    End Sub

    <Fact> Public Sub BatchAddedEditedAndDeleted()
        Bersihkan()
        Dim f = Buka("g4_cuti1", "0203")
        ' BtnT starts a new batch and BtnS saves it. The saved batch must have status 1 and stay
        ' shown in txt1.
        Klik(f.BtnT)
        f.txt1.Text = "800/G4/01"
        f.dt0.Value = Today
        Klik(f.BtnS)
        Dim t = Baca("SELECT usul_id, usul_nosk, usul_stat, usul_idjenis FROM mts_usul WHERE usul_idunitor = @p0", Unit)
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal("800/G4/01", t.Rows(0)("usul_nosk"))
        Assert.Equal(1, t.Rows(0)("usul_stat"))
        Assert.Equal("800/G4/01", f.txt1.Text)

        ' BtnU edits the same batch, so there is still one row and only usul_nosk changes.
        Klik(f.BtnU)
        f.txt1.Text = "800/G4/02"
        Klik(f.BtnS)
        Assert.Equal("800/G4/02", Baca("SELECT usul_nosk FROM mts_usul WHERE usul_idunitor = @p0", Unit).Rows(0)(0))

        ' Jawab(DialogResult.Yes) answers the delete question with Yes.
        Using j As New Jawab(DialogResult.Yes)
            Klik(f.BtnH)
        End Using
        Assert.Equal(0, Baca("SELECT 1 FROM mts_usul WHERE usul_idunitor = @p0", Unit).Rows.Count)
        Tutup(f)
    End Sub

    ''' <summary>The leave grid narrowed below the width its columns take keeps the position column at its minimum.</summary>
    <Fact> Public Sub LeaveGridIsNarrowed()
        Bersihkan()
        Usul("800/G4/09", 2)
        Dim f = Buka("g4_cuti9", "0203")
        Assert.Equal(1, f.grdDetil.RowCount)
        ' 900 pixels is narrower than the columns need, so column 4 may shrink only to its
        ' MinimumWidth.
        f.Width = 900
        Assert.Equal(f.grdDetil.Columns(4).MinimumWidth, f.grdDetil.Columns(4).Width)
        Tutup(f)
    End Sub

    <Fact> Public Sub LeaveRowAddedEditedAndDeleted()
        Bersihkan()
        Dim id = Usul("800/G4/03")
        Dim f = Buka("g4_cuti2", "0203")
        Assert.Equal("800/G4/03", f.txt1.Text)
        ' btnUt opens a new leave row. btnUr looks up the employee by the NIP typed into txtU1 and
        ' fills in the name.
        Klik(f.btnUt)
        f.txtU1.Text = NipCuti
        Klik(f.btnUr)
        Assert.Equal("PEGAWAI CUTI G4", f.txtU2.Text)
        f.cbU.SelectedValue = "1"
        ' 2 to 6 March with both ends counted gives 5 days.
        f.dtC0.Value = New Date(Year(Today), 3, 2)
        f.dtC1.Value = New Date(Year(Today), 3, 6)
        f.txtC1.Text = "Jalan Uji 2"
        Klik(f.btnUs)
        Dim t = Baca("SELECT mcuti_id, mcuti_jml, mcuti_jenis, mcuti_ket, mcuti_stat FROM mts_cuti WHERE mcuti_sulct_id = @p0", id)
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal(5, t.Rows(0)("mcuti_jml"))
        Assert.Equal("1", t.Rows(0)("mcuti_jenis"))
        Assert.Equal("Jalan Uji 2", t.Rows(0)("mcuti_ket"))
        Assert.Equal(1, f.grdDetil.RowCount)

        Klik(f.btnUu)
        ' After btnUu, moving the end to 12 March gives 2 to 12 = 11 days, saved over the same
        ' row.
        f.dtC1.Value = New Date(Year(Today), 3, 12)
        Klik(f.btnUs)
        Assert.Equal(11, Baca("SELECT mcuti_jml FROM mts_cuti WHERE mcuti_sulct_id = @p0", id).Rows(0)(0))

        Using j As New Jawab(DialogResult.Yes)
            Klik(f.btnUh)
        End Using
        Assert.Equal(0, Baca("SELECT 1 FROM mts_cuti WHERE mcuti_sulct_id = @p0", id).Rows.Count)
        Tutup(f)
    End Sub

    <Fact> Public Sub CoverLetterAndListPrintedThroughProof()
        Bersihkan()
        Usul("800/G4/04", 3)
        Dim f = Buka("g4_cuti3", "0203")
        ' BtnC opens frmProofUsul with the batch number and the employee list filled in. The
        ' number edited there, not the stored one, must reach report column c.
        Klik(f.BtnC)
        Dim p = Terbuka(Of frmProofUsul)()
        Assert.NotNull(p)
        Assert.Equal("800/G4/04", p.txtU3.Text)
        Assert.Contains("PEGAWAI CUTI G4", p.txtU5.Text)
        p.txtU3.Text = "800/G4/04-A"
        Klik(p.BtnC)
        Dim r = Terbuka(Of fRptUsul)()
        Assert.NotNull(r)
        Assert.Equal("800/G4/04-A", Nilai(GridLaporan(r, "DataSet1"), 0, "c"))
        ' Button1 prints the list report from the same proof window.
        Klik(p.Button1)
        Assert.NotNull(Terbuka(Of fRptListUsul)())
        ' PicX closes the proof and leaves the leave form showing.
        Klik(p.PicX)
        Assert.True(f.Visible)
        Tutup(f)
    End Sub

    <Fact> Public Sub LeaveFormPrintedThroughPreprint()
        Bersihkan()
        Usul("800/G4/05", 4)
        Dim f = Buka("g4_cuti4", "0203")
        Klik(f.btnUc)
        Dim p = Terbuka(Of frmPreprint)()
        Assert.NotNull(p)
        ' The signer defaults to 'Kepala Dinas', the jabatan G4.Pegawai stores for the head of
        ' parent 577.
        Assert.Equal("Kepala Dinas", p.cb0.Text)
        Klik(p.btnCetak)
        Dim g = GridLaporan(Terbuka(Of frmRptCuti)(), "DataSet1")
        Assert.Equal("PEGAWAI CUTI G4", Nilai(g, 0, "a"))
        ' The 4-day row made by Usul prints as '4 hari' in column l.
        Assert.Equal("4 hari", Nilai(g, 0, "l"))
        Assert.Equal("Kepala Dinas", Nilai(g, 0, "w"))
        Tutup(f)
    End Sub

    <Fact> Public Sub BatchSentLeavesTheListWithItsRows()
        Bersihkan()
        Dim id = Usul("800/G4/06", 2)
        Dim f = Buka("g4_cuti5", "0203")
        ' Sending with BtnK, answered Yes, moves both the batch and its leave row to status 2.
        Using j As New Jawab(DialogResult.Yes)
            Klik(f.BtnK)
        End Using
        Assert.Equal(2, Baca("SELECT usul_stat FROM mts_usul WHERE usul_id = @p0", id).Rows(0)(0))
        Assert.Equal(2, Baca("SELECT mcuti_stat FROM mts_cuti WHERE mcuti_sulct_id = @p0", id).Rows(0)(0))
        Tutup(f)
    End Sub

    ''' <summary>Status steps: a batch in status 1 can be changed; sent (2) it leaves the list of batches and its rows show in the list of all leave.</summary>
    <Fact> Public Sub SentBatchIsNoLongerEditableAndShowsAsReceived()
        Bersihkan()
        Dim kirim = Usul("800/G4/07", 2)
        ' The first batch and its row are moved to status 2 by hand. The second batch stays at
        ' status 1 and has no rows.
        Baca("UPDATE mts_usul SET usul_stat = 2 WHERE usul_id = @p0", kirim)
        Baca("UPDATE mts_cuti SET mcuti_stat = 2 WHERE mcuti_sulct_id = @p0", kirim)
        Usul("800/G4/08")
        Dim f = Buka("g4_cuti6", "0203")
        ' Only the status 1 batch is listed, and it is the one shown in txt1.
        Assert.Equal(1, f.grdUsul.RowCount)
        Assert.Equal("800/G4/08", f.txt1.Text)
        ' btnTampil lists all leave. The only row is the sent batch's row, and column m shows the
        ' name of status 2 from mts_stat.
        Klik(f.btnTampil)
        Assert.Equal(1, f.grdDetil.RowCount)
        Assert.Equal(Baca("SELECT stat_nam FROM mts_stat WHERE stat_id = 2").Rows(0)(0), Convert.ToString(f.grdDetil.Rows(0).Cells("m").Value))
        Tutup(f)
    End Sub

    ''' <summary>Leave day counts: the first and last day both count; a count is worked out again when the dates change.</summary>
    <Fact> Public Sub LeaveDaysCountBothEnds()
        Bersihkan()
        Usul("800/G4/09")
        Dim f = Buka("g4_cuti7", "0203")
        Klik(f.btnUt)
        ' 27 Feb alone counts as 1 day. 27 Feb to 1 Mar 2024 is 27, 28 and 29 Feb plus 1 Mar,
        ' which makes 4, with the leap day counted.
        f.dtC0.Value = New Date(2024, 2, 27)
        f.dtC1.Value = New Date(2024, 2, 27)
        Assert.Equal("1", f.txtC0.Text)
        f.dtC1.Value = New Date(2024, 3, 1)
        Assert.Equal("4", f.txtC0.Text)
        ' For a span over the year's end, 30 and 31 Dec plus 1 and 2 Jan make 4. For a moment the
        ' start lies after the old end of 1 Mar 2024.
        f.dtC0.Value = New Date(2024, 12, 30)
        f.dtC1.Value = New Date(2025, 1, 2)
        Assert.Equal("4", f.txtC0.Text)
        ' btnUb drops the unsaved row.
        Klik(f.btnUb)
        Tutup(f)
    End Sub

    ''' <summary>A year without a batch yet: Tambah then Batal, and Hapus, show the empty list.</summary>
    <Fact> Public Sub BatalAndHapusWithoutAnyBatch()
        Bersihkan()
        Dim f = Buka("g4_cuti8", "0203")
        Using j As New Jawab(DialogResult.Yes)
            ' With no batch for the year, Tambah then Batal, and then Hapus, run under a Yes
            ' answer. A message containing 'Data tidak ada' is expected.
            Klik(f.BtnT)
            Klik(f.BtnB)
            Klik(f.BtnH)
            Assert.Contains(j.Pesan, Function(p) p.Contains("Data tidak ada"))
        End Using
        Assert.Equal(0, f.grdUsul.RowCount)
        Tutup(f)
    End Sub

End Class

''' <summary>frm46_HukDis: the penalties list, its filters, picking, adding, editing and deleting.</summary>
Public Class HukDisTests
    ''' <summary>
    ''' Nip logs in. NipHuk is the employee the penalties are recorded for.
    ''' </summary>
    Const Nip As String = "198504042010011403"
    Const NipHuk As String = "198605052011011404"

    Private Function Buka(ByVal id As String, ParamArray kode() As String) As frm46_HukDis
        ' Gives a fresh form, removes all of NipHuk's penalties and rebuilds the employee before
        ' the login.
        SIPINTER.My.MyProject.Forms.frm46_HukDis = Nothing
        Baca("DELETE FROM rwdisiplin WHERE hd_pnsnip = @p0", NipHuk)
        Pegawai(NipHuk, "PEGAWAI HUKDIS G4")
        MasukSebagai(id, Nip, Unit, kode)
        Dim m = Menu()
        Klik(m.lbl46)
        Return SIPINTER.My.MyProject.Forms.frm46_HukDis
    End Function

    <Fact> Public Sub PenaltiesListedAndFiltered()
        Pegawai(NipHuk, "PEGAWAI HUKDIS G4")
        Baca("DELETE FROM rwdisiplin WHERE hd_pnsnip = @p0", NipHuk)
        Baca("INSERT INTO rwdisiplin (hd_pnsnip, hd_jnshuk, hd_noskep, hd_tgskep, hd_tmthuk) VALUES (@p0, '1', 'SK/G4/1', '2021-05-01', '2021-05-02'), (@p0, '2', 'SK/G4/2', '2023-06-01', '2023-06-02')", NipHuk)
        SIPINTER.My.MyProject.Forms.frm46_HukDis = Nothing
        MasukSebagai("g4_huk1", Nip, Unit, "0112")
        Klik(Menu().lbl46)
        Dim f = SIPINTER.My.MyProject.Forms.frm46_HukDis
        f.tCariNama.Text = "HUKDIS G4"
        Assert.Equal(2, f.DGV.RowCount)
        f.tCariNama.Text = ""
        ' The year filter gets 2023 both as text and as selected item. After that, only the 2023
        ' decree SK/G4/2 may appear in column g.
        f.cbTahun.Text = "2023"
        f.cbTahun.SelectedItem = 2023
        Assert.True(f.DGV.Rows.Cast(Of DataGridViewRow).Any(Function(r) Convert.ToString(r.Cells("g").Value) = "SK/G4/2"))
        Assert.False(f.DGV.Rows.Cast(Of DataGridViewRow).Any(Function(r) Convert.ToString(r.Cells("g").Value) = "SK/G4/1"))
        f.Close()
    End Sub

    <Fact> Public Sub PenaltyPickedAddedEditedAndDeleted()
        ' Rights 0112 plus 011201 to 011203 allow adding, editing and deleting.
        Dim f = Buka("g4_huk2", "0112", "011201", "011202", "011203")
        Klik(f.BtnT)
        Klik(f.btnUr)
        Dim b = Terbuka(Of frmBantu)()
        ' Double-clicks the frmBantu row whose pns_pnsnip is NipHuk, which fills the NIP and name
        ' boxes on f.
        PilihBaris(b.DGV, b.DGV.Rows.Cast(Of DataGridViewRow).First(Function(r) Nilai(b.DGV, r.Index, "pns_pnsnip") = NipHuk).Index)
        Assert.Equal(NipHuk, f.tHukDis1.Text)
        Assert.Equal("PEGAWAI HUKDIS G4", f.tHukDis3.Text)
        f.cbHukDis.SelectedValue = "2"
        f.tHukDis6.Text = "SK/G4/3"
        f.tHukDis7.Text = "PP 94/2021"
        f.dtHukDis0.Value = New Date(2024, 7, 1)
        ' The second date, dtHukDis1, is the one stored as hd_tmthuk.
        f.dtHukDis1.Value = New Date(2024, 7, 8)
        Using j As New Jawab
            Klik(f.BtnS)
        End Using
        Dim t = Baca("SELECT hd_id, hd_jnshuk, hd_noskep, hd_tmthuk FROM rwdisiplin WHERE hd_pnsnip = @p0", NipHuk)
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal("2", t.Rows(0)("hd_jnshuk"))
        Assert.Equal(New Date(2024, 7, 8), t.Rows(0)("hd_tmthuk"))

        ' Typing the search again lists the saved row before BtnU and, later, BtnH act on it.
        f.tCariNama.Text = "HUKDIS G4"
        Klik(f.BtnU)
        f.tHukDis6.Text = "SK/G4/3-B"
        Using j As New Jawab
            Klik(f.BtnS)
        End Using
        Assert.Equal("SK/G4/3-B", Baca("SELECT hd_noskep FROM rwdisiplin WHERE hd_pnsnip = @p0", NipHuk).Rows(0)(0))

        f.tCariNama.Text = "HUKDIS G4"
        Using j As New Jawab(DialogResult.Yes)
            Klik(f.BtnH)
        End Using
        Assert.Equal(0, Baca("SELECT 1 FROM rwdisiplin WHERE hd_pnsnip = @p0", NipHuk).Rows.Count)
        f.Close()
    End Sub

    ''' <summary>Tambah then Batal leaves Ubah and Simpan updating the row shown.</summary>
    <Fact> Public Sub EditAfterACancelledAddUpdatesTheRow()
        ' Only the add and edit rights (011201, 011202) are given here.
        Dim f = Buka("h2_huk4", "0112", "011201", "011202")
        Baca("INSERT INTO rwdisiplin (hd_pnsnip, hd_jnshuk, hd_noskep, hd_tgskep, hd_tmthuk) VALUES (@p0, '1', 'SK/H2/1', '2021-05-01', '2021-05-02')", NipHuk)
        f.tCariNama.Text = "HUKDIS G4"
        Klik(f.BtnT)
        Klik(f.BtnB)
        ' Clearing and retyping the search reloads the list after the cancelled add. The edit must
        ' then update the existing row, leaving one row.
        f.tCariNama.Text = ""
        f.tCariNama.Text = "HUKDIS G4"
        Klik(f.BtnU)
        f.tHukDis6.Text = "SK/H2/1-B"
        Using j As New Jawab
            Klik(f.BtnS)
        End Using
        Dim t = Baca("SELECT hd_noskep FROM rwdisiplin WHERE hd_pnsnip = @p0", NipHuk)
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal("SK/H2/1-B", t.Rows(0)(0))
        f.Close()
    End Sub

    ''' <summary>Rights: adding, editing and deleting each need their own code.</summary>
    <Fact> Public Sub ChangesNeedTheirRights()
        Dim f = Buka("g4_huk3", "0112")
        ' With only 0112, each of the three buttons must answer with a message containing
        ' 'kewenangan'.
        For Each b In {f.BtnT, f.BtnU, f.BtnH}
            Using j As New Jawab
                Klik(b)
                Assert.Contains(j.Pesan, Function(p) p.Contains("kewenangan"))
            End Using
        Next
        Assert.True(f.BtnT.Enabled)
        f.Close()
    End Sub
End Class
