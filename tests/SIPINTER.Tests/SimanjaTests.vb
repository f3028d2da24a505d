''' <summary>SIMANJA: the yearly SKP (frm70_SKP) and its sub-screens, opened from frm0_menu's picSimanja.</summary>
Public Class SimanjaTests

    ''' <summary>
    ''' Shared handle on the project's default form instances, which the click handlers open and the
    ''' tests read.
    ''' </summary>
    Private Shared ReadOnly Layar As SIPINTER.My.MyProject.MyForms = SIPINTER.My.MyProject.Forms

    ''' <summary>Closes every form a former test left open, all but the menu.</summary>
    Private Sub TutupSisa()
        ' ToList copies the open forms first, because closing a form changes Application.OpenForms
        ' while the loop walks it.
        For Each x As Form In Application.OpenForms.Cast(Of Form).ToList
            ' The menu is kept, because BukaSkp shows it again and opens SIMANJA from its tile.
            If Not TypeOf x Is frm0_menu Then
                x.Close()
                ' A form shown modally is hidden rather than disposed by Close. Disposing it here
                ' makes the next default-instance access build a fresh form.
                If Not x.IsDisposed Then x.Dispose()
            End If
        Next
        ' Lets the messages queued by the closings run before the next login.
        Application.DoEvents()
    End Sub

    ''' <summary>Logs in with a fresh SKP history, opens SIMANJA from the menu tile; frm70_SKP back.</summary>
    Private Function BukaSkp(ByVal id As String, ByVal nip As String, ByVal ParamArray kode() As String) As frm70_SKP
        ' Forms left open by earlier tests are closed first, so Layar.frm70_SKP below is the form
        ' this call opens.
        TutupSisa()
        ' Dropping the employee's SKP history makes opening SIMANJA create this year's SKP anew,
        ' which OpeningCreatesThisYearsSkp relies on.
        Baca("DELETE FROM skp_tabskp WHERE tab_nip = @p0", nip)
        ' Every login in this file uses unit 50401. kode carries right codes such as 0701.
        MasukSebagai(id, nip, "50401", kode)
        Dim m = Layar.frm0_menu
        m.Show()
        Application.DoEvents()
        ' The menu's Load, run once per session, leaves the employee's window; a former test may have left another.
        JendelaUser = "PNS"
        Using j As New Jawab
            Klik(m.picSimanja)
        End Using
        Application.DoEvents()
        Return Layar.frm70_SKP
    End Function

    <Fact> Public Sub OpeningCreatesThisYearsSkp()
        Dim f = BukaSkp("g8_buka", "198501012010011801")
        ' Exactly one row for this year must exist, so opening SIMANJA creates the SKP once.
        Dim t = Baca("SELECT tab_id, tab_verif FROM skp_tabskp WHERE tab_nip = @p0 AND tab_periodth = @p1", "198501012010011801", Year(Now))
        Assert.Equal(1, t.Rows.Count)
        ' tSKP0 shows the tab_id of the row just made.
        Assert.Equal(t.Rows(0)(0).ToString, f.tSKP0.Text)
        ' The contract panel is the one shown on opening.
        Assert.True(f.pKontrak.Visible)
        f.Close()
    End Sub

    ''' <summary>An appraiser in dbpns (unit 50401, rank III/c, a JFU position of its own).</summary>
    Private Sub BuatPenilai(ByVal nip As String, ByVal nama As String)
        ' The position code is G8 plus the nip's last four digits, so each appraiser gets a
        ' position of its own. For example, 197001011995031802 gives G81802. Deleting first lets
        ' reruns insert it again.
        Baca("DELETE FROM refjabfum WHERE kdjabfum = @p0", "G8" & Right(nip, 4))
        Baca("INSERT INTO refjabfum (kdjabfum, nmjab) VALUES (@p0, 'Analis Kinerja')", "G8" & Right(nip, 4))
        Baca("DELETE FROM dbpns WHERE pns_pnsnip = @p0", nip)
        ' pns_jabfum ties the appraiser to that position. The contract test reads its name, Analis
        ' Kinerja, into txtP5.
        Baca("INSERT INTO dbpns (pns_pnsnip, pns_pnsnam, pns_kedhuk, pns_golru, pns_unitor, pns_jnsjab, pns_jabfum) VALUES (@p0, @p1, '01', '33', '50401', '3', @p2)",
             nip, nama, "G8" & Right(nip, 4))
    End Sub

    <Fact> Public Sub ContractIsMadeWithTheAppraiserLookedUp()
        BuatPenilai("197001011995031802", "Atasan Satu")
        Dim f = BukaSkp("g8_kon", "198501012010011802")
        Using j As New Jawab
            Klik(f.btnKon1)
            ' The full nip is typed here, and btnCari fills the appraiser fields at once, with no
            ' row to pick.
            f.txtP2.Text = "197001011995031802"
            Klik(f.btnCari)
            Assert.Equal("Atasan Satu", f.txtP1.Text)
            Assert.Equal("Analis Kinerja", f.txtP5.Text)
            Klik(f.btnKon3)
            Assert.Contains("Entry data berhasil", j.Pesan)
        End Using
        ' The detail row is keyed on tab_id and must carry the appraiser, the employee and this
        ' year.
        Dim d = Baca("SELECT kon_tab_pennip, kon_tab_pennam, kon_tab_nip, kon_tab_periodth FROM skp_tabdetil WHERE kon_tab_id = @p0", CInt(f.tSKP0.Text))
        Assert.Equal(1, d.Rows.Count)
        Assert.Equal("197001011995031802", d.Rows(0)(0))
        Assert.Equal("198501012010011802", d.Rows(0)(2))
        Assert.Equal(Year(Now), d.Rows(0)(3))
        ' Saving the contract also copies the appraiser's name into the SKP row.
        Assert.Equal("Atasan Satu", Baca("SELECT tab_pennam FROM skp_tabskp WHERE tab_id = @p0", CInt(f.tSKP0.Text)).Rows(0)(0))
        Assert.Equal(d.Rows(0)(0), f.txtP2.Text)
        f.Close()
    End Sub

    ''' <summary>Adds a task of the breakdown through the form: name, target output; saved.</summary>
    Private Sub TambahTugas(ByVal f As frm70_SKP, ByVal nama As String, ByVal target As String)
        Using j As New Jawab
            ' The breakdown panel is opened before BtUrt1 starts a new task.
            Klik(f.lblUrtug)
            Klik(f.BtUrt1)
            f.txtT3.Text = nama
            f.txtT5.Text = target
            ' BtUrt3 saves the task: a skp_kontrak row, plus a skp_tugas row named nama that the
            ' contract row points to.
            Klik(f.BtUrt3)
        End Using
    End Sub

    <Fact> Public Sub ContractEditIsSavedAndCancelGoesBack()
        BuatPenilai("197001011995031803", "Atasan Dua")
        Dim f = BukaSkp("g8_ubah", "198501012010011803")
        ' After BuatKontrak, tIdTabDet holds the contract detail id that the tasks hang on.
        BuatKontrak(f, "197001011995031803")
        Dim id = CInt(f.tIdTabDet.Text)
        Using j As New Jawab
            Klik(f.btnKon2)
            f.txtP5.Text = "Kepala Bagian"
            f.dt1.Value = New Date(Year(Now), 3, 1)
            ' The first edit is saved with btnKon3, which stores the new position name and start
            ' date.
            Klik(f.btnKon3)
            Klik(f.btnKon2)
            f.txtP5.Text = "Batal Diubah"
            ' btnKon4 cancels the second edit, so Batal Diubah must neither reach the table nor
            ' stay in the text box.
            Klik(f.btnKon4)
        End Using
        Dim d = Baca("SELECT kon_tab_penjab, kon_tab_period1 FROM skp_tabdetil WHERE kon_idtabdetil = @p0", id)
        Assert.Equal("Kepala Bagian", d.Rows(0)(0))
        Assert.Equal(New Date(Year(Now), 3, 1), d.Rows(0)(1))
        Assert.Equal("Kepala Bagian", f.txtP5.Text)
        ' After saving and cancelling, the form is back in browse mode with btnKon1 enabled.
        Assert.True(f.btnKon1.Enabled)
        f.Close()
    End Sub

    <Fact> Public Sub ContractIsDeleted()
        BuatPenilai("197001011995031804", "Atasan Tiga")
        Dim f = BukaSkp("g8_hapus", "198501012010011804")
        BuatKontrak(f, "197001011995031804")
        Dim id = CInt(f.tIdTabDet.Text)
        Using j As New Jawab(DialogResult.Yes)
            Klik(f.btnKon5)
        End Using
        Assert.Equal(0, Baca("SELECT 1 FROM skp_tabdetil WHERE kon_idtabdetil = @p0", id).Rows.Count)
        ' Deleting the contract also clears the detail id shown on the form.
        Assert.Equal("", f.tIdTabDet.Text)
        f.Close()
    End Sub

    <Fact> Public Sub ContractDeleteWithNoContractDeletesNothing()
        Dim f = BukaSkp("h2_konh", "198501012010011848")
        Using j As New Jawab(DialogResult.Yes)
            ' No contract exists here, so the delete has no detail id to act on and must leave the
            ' form in browse mode.
            Klik(f.btnKon5)
        End Using
        Assert.Equal("", f.tIdTabDet.Text)
        Assert.True(f.btnKon1.Enabled)
        f.Close()
    End Sub

    <Fact> Public Sub SectionLabelsSwitchThePanels()
        Dim f = BukaSkp("g8_menu", "198501012010011805")
        Klik(f.lblUrtug)
        ' Each label shows its own panel and hides the one opened before it.
        Assert.True(f.pUrtug.Visible) : Assert.False(f.pKontrak.Visible)
        Klik(f.lblProgres)
        Assert.True(f.pProgres.Visible) : Assert.False(f.pUrtug.Visible)
        Klik(f.lbltgsTam)
        Assert.True(f.pTgsTam.Visible) : Assert.False(f.pProgres.Visible)
        Klik(f.lblKontrak)
        Assert.True(f.pKontrak.Visible) : Assert.False(f.pTgsTam.Visible)
        f.Close()
    End Sub

    <Fact> Public Sub TaskIsAddedEditedAndCancelled()
        BuatPenilai("197001011995031806", "Atasan Empat")
        Dim f = BukaSkp("g8_tgs", "198501012010011806")
        BuatKontrak(f, "197001011995031806")
        TambahTugas(f, "Menyusun laporan bulanan G8", "12")
        ' Tasks are keyed on the contract detail id, not on the SKP tab_id.
        Dim k = Baca("SELECT kon_idkon, kon_kdtgs, kon_kuanout, kon_kualmut, kon_waktu, kon_satuankuan FROM skp_kontrak WHERE kon_tab_id = @p0", CInt(f.tIdTabDet.Text))
        Assert.Equal(1, k.Rows.Count)
        Assert.Equal(12D, CDec(k.Rows(0)("kon_kuanout")))
        ' Quality 100 and time 12 are stored although TambahTugas fills in only the name and the
        ' target.
        Assert.Equal(100D, CDec(k.Rows(0)("kon_kualmut")))
        Assert.Equal(12D, CDec(k.Rows(0)("kon_waktu")))
        ' The task name is stored in skp_tugas under the code kept in kon_kdtgs.
        Assert.Equal("Menyusun laporan bulanan G8", Baca("SELECT tgs_nmtugas FROM skp_tugas WHERE tgs_kdtgs = @p0", k.Rows(0)("kon_kdtgs")).Rows(0)(0))
        Assert.Equal(1, f.grdUrtug.RowCount)
        Using j As New Jawab
            Klik(f.BtUrt2)
            f.txtT5.Text = "10"
            Klik(f.BtUrt3)
            Klik(f.BtUrt2)
            f.txtT5.Text = "99"
            ' The second edit, with 99, is cancelled with BtUrt4, so the saved 10 must stay in the
            ' table and come back into txtT5.
            Klik(f.BtUrt4)
        End Using
        Assert.Equal(10D, CDec(Baca("SELECT kon_kuanout FROM skp_kontrak WHERE kon_idkon = @p0", k.Rows(0)(0)).Rows(0)(0)))
        Assert.Equal("10", f.txtT5.Text)
        f.Close()
    End Sub

    <Fact> Public Sub TaskIsDeleted()
        BuatPenilai("197001011995031807", "Atasan Lima")
        Dim f = BukaSkp("g8_tgsh", "198501012010011807")
        BuatKontrak(f, "197001011995031807")
        TambahTugas(f, "Tugas Pertama G8", "4")
        TambahTugas(f, "Tugas Kedua G8", "6")
        Assert.Equal(2, f.grdUrtug.RowCount)
        ' txtT1 holds the kon_idkon of the task shown on the form, the second one added here.
        Dim id = CInt(f.txtT1.Text)
        Using j As New Jawab(DialogResult.Yes)
            Klik(f.BtUrt5)
        End Using
        Assert.Equal(0, Baca("SELECT 1 FROM skp_kontrak WHERE kon_idkon = @p0", id).Rows.Count)
        ' Only the task shown is deleted; the other one stays in the grid.
        Assert.Equal(1, f.grdUrtug.RowCount)
        f.Close()
    End Sub

    <Fact> Public Sub ChangeAndApprovalFlagsAreSavedWithTheTask()
        BuatPenilai("197001011995031808", "Atasan Enam")
        Dim f = BukaSkp("g8_flag", "198501012010011808")
        BuatKontrak(f, "197001011995031808")
        TambahTugas(f, "Tugas Diubah G8", "12")
        Using j As New Jawab
            Klik(f.BtUrt2)
            ' Ticking chkUbah sets tChk2 to "1" and shows the change field txtT6.
            f.chkUbah.Checked = True
            Assert.Equal("1", f.tChk2.Text)
            Assert.True(f.txtT6.Visible)
            f.txtT6.Text = "8"
            f.txtT9.Text = "6"
            ' The change flag is saved with txtT6 as kon_kuanout_ubah and txtT9 as kon_waktu_ubah.
            Klik(f.BtUrt3)
        End Using
        Dim k = Baca("SELECT kon_ubah, kon_kuanout_ubah, kon_waktu_ubah FROM skp_kontrak WHERE kon_idkon = @p0", CInt(f.txtT1.Text))
        Assert.Equal("1", k.Rows(0)(0))
        Assert.Equal(8D, CDec(k.Rows(0)(1)))
        Assert.Equal(6D, CDec(k.Rows(0)(2)))
        Assert.True(f.chkUbah.Checked)
        f.Close()
    End Sub

    <Fact> Public Sub PrintingTheSkpFillsTheTargetReport()
        BuatPenilai("197001011995031809", "Atasan Tujuh")
        Dim f = BukaSkp("g8_ctk1", "198501012010011809")
        BuatKontrak(f, "197001011995031809")
        TambahTugas(f, "Tugas Cetak G8", "12")
        Using j As New Jawab
            Klik(f.BtUrt6)
        End Using
        ' The target report's rows are read from fRptSKP1's DataSet1.
        Dim g = GridLaporan(Layar.fRptSKP1, "DataSet1")
        Assert.Equal(1, g.RowCount)
        Assert.Equal("Atasan Tujuh", g("a", 0).Value)
        Assert.Equal("Tugas Cetak G8", g("l", 0).Value)
        ' Column o joins the target output with its unit, as in "12 Kegiatan"; column a holds the
        ' appraiser and column l the task.
        Assert.Equal("12 Kegiatan", g("o", 0).Value)
        Layar.fRptSKP1.Close()
        f.Close()
    End Sub

    <Fact> Public Sub TargetPrintTakesAnAppraiserNameWithAnApostrophe()
        BuatPenilai("197001011995031847", "Ma'ruf Amin")
        Dim f = BukaSkp("h2_ctk1", "198501012010011847")
        BuatKontrak(f, "197001011995031847")
        TambahTugas(f, "Tugas Cetak H2", "12")
        Using j As New Jawab
            Klik(f.BtUrt6)
            ' The apostrophe in the appraiser's name must pass through printing without any
            ' message.
            Assert.Empty(j.Pesan)
        End Using
        Assert.Equal("Ma'ruf Amin", GridLaporan(Layar.fRptSKP1, "DataSet1")("a", 0).Value)
        Layar.fRptSKP1.Close()
        f.Close()
    End Sub

    <Fact> Public Sub PrintingTheAchievementFillsTheScoreReport()
        BuatPenilai("197001011995031810", "Atasan Delapan")
        Dim f = BukaSkp("g8_ctk2", "198501012010011810")
        BuatKontrak(f, "197001011995031810")
        TambahTugas(f, "Tugas Capaian G8", "12")
        Using j As New Jawab
            Klik(f.BtUrt7)
        End Using
        Dim g = GridLaporan(Layar.fRptSKP2, "DataSet1")
        Assert.Equal("Tugas Capaian G8", g("h", 0).Value)
        ' The second-to-last row of the achievement report carries the SKP achievement label;
        ' column v holds the appraiser.
        Assert.Equal("Nilai Capaian SKP :", g("h", g.RowCount - 2).Value)
        Assert.Equal("Atasan Delapan", g("v", 0).Value)
        Layar.fRptSKP2.Close()
        f.Close()
    End Sub

    <Fact> Public Sub ActivityIsRecordedAndScoresAreRecomputed()
        BuatPenilai("197001011995031811", "Atasan Sembilan")
        Dim f = BukaSkp("g8_keg", "198501012010011811")
        BuatKontrak(f, "197001011995031811")
        TambahTugas(f, "Tugas Kegiatan G8", "12")
        Dim kon = CInt(f.txtT1.Text)
        Using j As New Jawab
            Klik(f.lblProgres)
            Klik(f.btnKeg1)
            f.txt1.Text = "Laporan Januari"
            ' txt4 is the quantity, txt6 the quality and dtKeg0 the activity date. btnKeg3 saves
            ' the activity.
            f.txt4.Text = "12"
            f.txt6.Text = "100"
            f.dtKeg0.Value = New Date(Year(Now), 12, 1)
            Klik(f.btnKeg3)
            ' Saving reports the realisation against the target.
            Assert.Contains("Realisasi 12, target 12", j.Pesan)
        End Using
        Dim d = Baca("SELECT det_kegiatan, det_kuanout, det_kualmut FROM skp_kondetil WHERE det_idkon = @p0", kon)
        Assert.Equal(1, d.Rows.Count)
        Assert.Equal(12D, CDec(d.Rows(0)(1)))
        Dim k = Baca("SELECT kon_rkuan, kon_rkual, kon_rwaktu, kon_capaian FROM skp_kontrak WHERE kon_idkon = @p0", kon)
        ' Saving an activity writes its totals into kon_rkuan, kon_rkual and kon_rwaktu.
        Assert.Equal(12D, CDec(k.Rows(0)(0)))
        Assert.Equal(100D, CDec(k.Rows(0)(1)))
        Assert.Equal(12D, CDec(k.Rows(0)(2)))
        ' output 100, quality 100, time: thitung = BBL = 12 gives (1.76 * 12 - 12) / 12 * 100 = 76
        Assert.Equal(92D, CDec(k.Rows(0)(3)))
        ' The same score is copied into the contract detail's kon_tab_nilskp.
        Assert.Equal(92D, CDec(Baca("SELECT kon_tab_nilskp FROM skp_tabdetil WHERE kon_idtabdetil = @p0", CInt(f.tIdTabDet.Text)).Rows(0)(0)))
        Assert.Equal(1, f.grdUrtugProgDetil.RowCount)
        f.Close()
    End Sub

    <Fact> Public Sub AchievementPrintOfAnEmptyBreakdownShowsNoEarlierRows()
        BuatPenilai("197001011995031845", "Atasan Cetak Ulang")
        Dim f = BukaSkp("h2_ctk", "198501012010011845")
        BuatKontrak(f, "197001011995031845")
        TambahTugas(f, "Tugas Cetak Ulang H2", "12")
        Using j As New Jawab(DialogResult.Yes)
            Klik(f.BtUrt7)
            Layar.fRptSKP2.Close()
            ' The report is printed and closed, then the only task is deleted, then the report is
            ' printed again.
            Klik(f.BtUrt5)
            Klik(f.BtUrt7)
        End Using
        ' The second print must carry no rows left over from the first.
        Assert.Equal(0, GridLaporan(Layar.fRptSKP2, "DataSet1").RowCount)
        Layar.fRptSKP2.Close()
        f.Close()
    End Sub

    <Fact> Public Sub ActivityWithAnEmptyQuantityIsSavedAsZero()
        BuatPenilai("197001011995031844", "Atasan Kosong")
        Dim f = BukaSkp("h2_kosong", "198501012010011844")
        BuatKontrak(f, "197001011995031844")
        TambahTugas(f, "Tugas Kosong H2", "12")
        Dim kon = CInt(f.txtT1.Text)
        Using j As New Jawab
            Klik(f.lblProgres)
            Klik(f.btnKeg1)
            f.txt1.Text = "Rapat koordinasi"
            ' The quantity txt4 is left empty on purpose.
            f.txt6.Text = "100"
            Klik(f.btnKeg3)
        End Using
        Dim d = Baca("SELECT det_kuanout FROM skp_kondetil WHERE det_idkon = @p0", kon)
        Assert.Equal(1, d.Rows.Count)
        ' The empty quantity is stored as 0.
        Assert.Equal(0D, CDec(d.Rows(0)(0)))
        f.Close()
    End Sub

    <Fact> Public Sub ActivityIsEditedAndDeleted()
        BuatPenilai("197001011995031812", "Atasan Sepuluh")
        Dim f = BukaSkp("g8_kegh", "198501012010011812")
        BuatKontrak(f, "197001011995031812")
        TambahTugas(f, "Tugas Kegiatan Dua G8", "12")
        Dim kon = CInt(f.txtT1.Text)
        Using j As New Jawab(DialogResult.Yes)
            Klik(f.lblProgres)
            Klik(f.btnKeg1)
            f.txt1.Text = "Laporan Maret"
            f.txt4.Text = "3"
            f.txt6.Text = "90"
            f.dtKeg0.Value = New Date(Year(Now), 3, 1)
            Klik(f.btnKeg3)
            Klik(f.btnKeg2)
            f.txt4.Text = "5"
            ' The activity is edited from 3 to 5 and saved again.
            Klik(f.btnKeg3)
            Assert.Equal(5D, CDec(Baca("SELECT det_kuanout FROM skp_kondetil WHERE det_idkon = @p0", kon).Rows(0)(0)))
            ' kon_rkuan follows the edited activity, not the first value of 3.
            Assert.Equal(5D, CDec(Baca("SELECT kon_rkuan FROM skp_kontrak WHERE kon_idkon = @p0", kon).Rows(0)(0)))
            Klik(f.btnKeg5)
        End Using
        Assert.Equal(0, Baca("SELECT 1 FROM skp_kondetil WHERE det_idkon = @p0", kon).Rows.Count)
        ' After the only activity is deleted, the realisation total goes back to 0.
        Assert.Equal(0D, CDec(Baca("SELECT kon_rkuan FROM skp_kontrak WHERE kon_idkon = @p0", kon).Rows(0)(0)))
        f.Close()
    End Sub

    <Fact> Public Sub ExtraTaskIsAddedEditedAndDeleted()
        BuatPenilai("197001011995031813", "Atasan Sebelas")
        Dim f = BukaSkp("g8_tam", "198501012010011813")
        ' Extra tasks are keyed on the SKP tab_id, not on a contract detail.
        Dim tab = CInt(f.tSKP0.Text)
        Using j As New Jawab(DialogResult.Yes)
            Klik(f.lbltgsTam)
            Klik(f.BtPBB1)
            f.cmbTgs.Text = "SURAT TUGAS"
            f.txtTgsTam1.Text = "Panitia Seleksi"
            f.dtKeg.Value = New Date(Year(Now), 5, 2)
            Klik(f.BtPBB3)
            Dim t = Baca("SELECT tgstam_jenis, tgstam_nam, tgstam_tgl, tgstam_ver FROM skp_tgstam WHERE tgstam_tab_id = @p0", tab)
            Assert.Equal(1, t.Rows.Count)
            Assert.Equal("SURAT TUGAS", t.Rows(0)(0))
            Assert.Equal(New Date(Year(Now), 5, 2), t.Rows(0)(2))
            ' A newly added extra task is stored unapproved, with tgstam_ver 0.
            Assert.Equal(0, t.Rows(0)(3))
            Klik(f.BtPBB2)
            f.txtTgsTam1.Text = "Ketua Panitia Seleksi"
            Klik(f.BtPBB3)
            Assert.Equal("Ketua Panitia Seleksi", Baca("SELECT tgstam_nam FROM skp_tgstam WHERE tgstam_tab_id = @p0", tab).Rows(0)(0))
            Klik(f.BtPBB5)
        End Using
        Assert.Equal(0, Baca("SELECT 1 FROM skp_tgstam WHERE tgstam_tab_id = @p0", tab).Rows.Count)
        f.Close()
    End Sub

    <Fact> Public Sub ExtraTaskEditWithNothingPickedIsRefused()
        Dim f = BukaSkp("h2_tamubah", "198501012010011846")
        Using j As New Jawab
            Klik(f.lbltgsTam)
            Klik(f.BtPBB2)
            f.txtTgsTam1.Text = "Panitia Tanpa Pilih"
            ' BtPBB3 is clicked only when it is enabled. The nothing-picked message must appear
            ' whether BtPBB2 or the save raises it.
            If f.BtPBB3.Enabled Then Klik(f.BtPBB3)
            Assert.Contains(j.Pesan, Function(m) m.Contains("Tidak ada Tugas terpilih"))
        End Using
        f.Close()
    End Sub

    <Fact> Public Sub AppraisalScreenOpensFromTheSkp()
        Dim f = BukaSkp("g8_pkp", "198501012010011814")
        Klik(f.lblPkp)
        Assert.True(Layar.frm71_SKPPenilaian.Visible)
        ' The SKP form is hidden while the appraisal screen is open, and PicX shows it again.
        Assert.False(f.Visible)
        Klik(Layar.frm71_SKPPenilaian.PicX)
        Assert.True(f.Visible)
        f.Close()
    End Sub

    <Fact> Public Sub WorkbookButtonOnlyTellsItIsInProgress()
        Dim f = BukaSkp("g8_buku", "198501012010011815")
        Using j As New Jawab
            Klik(f.Button1)
            ' The workbook button only shows a progress message.
            Assert.Contains("On progres", j.Pesan)
        End Using
        f.Close()
    End Sub

    ''' <summary>
    ''' A staff member (JFU, unit 50401) with this year's SKP appraised by nipPenilai: five behaviour
    ''' scores, and a contract scoring nilai. Gives tab_id.
    ''' </summary>
    Private Function BuatStaf(ByVal nip As String, ByVal nama As String, ByVal nipPenilai As String, ByVal perilaku As Decimal, ByVal nilai As Decimal) As Integer
        Baca("DELETE FROM skp_tabskp WHERE tab_nip = @p0", nip)
        Baca("DELETE FROM dbpns WHERE pns_pnsnip = @p0", nip)
        ' dbpns holds the rank code '32', while the SKP row holds the text III/b.
        Baca("INSERT INTO dbpns (pns_pnsnip, pns_pnsnam, pns_kedhuk, pns_golru, pns_unitor, pns_jnsjab, pns_namjab) VALUES (@p0, @p1, '01', '32', '50401', '3', 'Pengadministrasi')", nip, nama)
        ' All five behaviour columns take perilaku and leadership is 0. The single contract detail
        ' carries nilai.
        Dim id = CInt(Baca("INSERT INTO skp_tabskp (tab_nip, tab_nam, tab_jab, tab_golru, tab_unor, tab_pennip, tab_pennam, tab_periodth, tab_period1, tab_period2, tab_verif, tab_op, tab_int, tab_kom, tam_dis, tab_kjs, tab_kep) " &
                           "VALUES (@p0, @p1, 'Pengadministrasi', 'III/b', 'Sekretariat', @p2, 'Penilai', @p3, @p4, @p5, '0', @p6, @p6, @p6, @p6, @p6, 0) RETURNING tab_id",
                           nip, nama, nipPenilai, Year(Now), New Date(Year(Now), 1, 1), New Date(Year(Now), 12, 31), perilaku).Rows(0)(0))
        Baca("INSERT INTO skp_tabdetil (kon_tab_id, kon_tab_nip, kon_tab_pennip, kon_tab_period1, kon_tab_period2, kon_tab_periodth, kon_tab_nilskp) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6)",
             id, nip, nipPenilai, New Date(Year(Now), 1, 1), New Date(Year(Now), 12, 31), Year(Now), nilai)
        Return id
    End Function

    ''' <summary>Opens the appraisal screen from the SKP and lists this year's records.</summary>
    Private Function BukaPenilaian(ByVal id As String, ByVal nip As String, ByVal ParamArray kode() As String) As frm71_SKPPenilaian
        ' BukaSkp closes leftover forms and logs in. The appraisal screen is then opened from
        ' lblPkp.
        Dim f = BukaSkp(id, nip, kode)
        Klik(f.lblPkp)
        Dim p = Layar.frm71_SKPPenilaian
        ' The year is put in cb before btTampil, so only this year's records are listed.
        p.cb.Text = CStr(Year(Now))
        Klik(p.btTampil)
        Return p
    End Function

    <Fact> Public Sub SkpScoreIsFortyPercentBehaviourAndSixtyPercentTargets()
        Dim f = BukaSkp("g8_nilai", "198501012010011816")
        Dim tab = CInt(f.tSKP0.Text)
        Baca("UPDATE skp_tabskp SET tab_op = 80, tab_int = 80, tab_kom = 80, tam_dis = 80, tab_kjs = 80, tab_kep = 0 WHERE tab_id = @p0", tab)
        ' Two contract details score 90 and 70, which average to 80.
        Baca("INSERT INTO skp_tabdetil (kon_tab_id, kon_tab_nip, kon_tab_period1, kon_tab_period2, kon_tab_nilskp) VALUES (@p0, @p1, @p2, @p3, 90), (@p0, @p1, @p2, @p3, 70)",
             tab, "198501012010011816", New Date(Year(Now), 1, 1), New Date(Year(Now), 12, 31))
        Klik(f.btnRefresh)
        ' Behaviour and targets are both 80, so both fields read 80.00: 80 x 40% + 80 x 60% = 80.
        Assert.Equal("80.00", f.tSKP2.Text)
        Assert.Equal("80.00", f.tSKP9.Text)
        Assert.Equal("Baik", f.KritNPK.Text)
        ' a leadership score makes six parts: (5 x 80 + 92) / 6 = 82; 82 x 40% + 80 x 60% = 80.80
        Baca("UPDATE skp_tabskp SET tab_kep = 92 WHERE tab_id = @p0", tab)
        Klik(f.btnRefresh)
        Assert.Equal("80.80", f.tSKP9.Text)
        ' with targets of 95 and behaviour of 92 the whole reaches 93.80, Sangat Baik
        Baca("UPDATE skp_tabskp SET tab_op = 92, tab_int = 92, tab_kom = 92, tam_dis = 92, tab_kjs = 92, tab_kep = 0 WHERE tab_id = @p0", tab)
        ' Both details are set to 95.
        Baca("UPDATE skp_tabdetil SET kon_tab_nilskp = 95 WHERE kon_tab_id = @p0", tab)
        Klik(f.btnRefresh)
        ' 92 x 40% + 95 x 60% = 36.80 + 57.00 = 93.80.
        Assert.Equal("93.80", f.tSKP9.Text)
        Assert.Equal("Sangat Baik", f.KritNPK.Text)
        f.Close()
    End Sub

    <Fact> Public Sub KriteriaBandsOfTheAchievement()
        Dim f = BukaSkp("g8_krit", "198501012010011817")
        ' The bands are: above 90 is Sangat Baik, 76 to 90 is Baik, 61 to 75 is Cukup, 51 to 60 is
        ' Kurang, and 50 or below is Buruk. The value 90.01 checks the edge just above 90.
        Dim band As New Dictionary(Of String, String) From {
            {"100", "Sangat Baik"}, {"90.01", "Sangat Baik"}, {"90", "Baik"}, {"76", "Baik"}, {"75", "Cukup"}, {"61", "Cukup"},
            {"60", "Kurang"}, {"51", "Kurang"}, {"50", "Buruk"}, {"0", "Buruk"}}
        For Each b In band
            ' tKrit changes as soon as tCapSKP's text is set, without any button.
            f.tCapSKP.Text = b.Key
            Assert.Equal(b.Value, f.tKrit.Text)
        Next
        f.Close()
    End Sub

    ''' <summary>The employee (JFU position G8JF) and two duties of its catalogue.</summary>
    Private Sub BuatKatalog(ByVal nip As String)
        ' The employee is moved onto position G8JF, whose catalogue is built below.
        Baca("UPDATE dbpns SET pns_jabfum = 'G8JF' WHERE pns_pnsnip = @p0", nip)
        Baca("DELETE FROM skp_reltgs WHERE rel_jab = 'G8JF'")
        Baca("DELETE FROM skp_tugas WHERE tgs_kdtgs IN ('G8T1', 'G8T2')")
        ' Two duties, with credits 0.5 and 0.25, are both linked to G8JF with '3'.
        Baca("INSERT INTO skp_tugas VALUES ('G8T1', 'Mengarsip surat masuk', '0.5'), ('G8T2', 'Mengetik konsep surat', '0.25')")
        Baca("INSERT INTO skp_reltgs VALUES ('G8T1', 'G8JF', '3'), ('G8T2', 'G8JF', '3')")
    End Sub

    <Fact> Public Sub CatalogueListsThePositionsDutiesAndFilters()
        BuatPenilai("197001011995031818", "Atasan Katalog")
        Dim f = BukaSkp("g8_kat", "198501012010011818")
        BuatKatalog("198501012010011818")
        BuatKontrak(f, "197001011995031818")
        Klik(f.lblUrtug)
        Klik(f.btnTampilUrt)
        Dim l = Layar.frmListTgs
        Assert.True(l.Visible)
        ' The SKP form is disabled while the duty list is open, and PicX enables it again.
        Assert.False(f.Enabled)
        Assert.Equal(2, l.grdTugas.RowCount)
        ' Typing alone filters the list; no button is clicked.
        l.txt1.Text = "arsip"
        Assert.Equal(1, l.grdTugas.RowCount)
        Assert.Equal("Mengarsip surat masuk", l.grdTugas(1, 0).Value)
        Using j As New Jawab
            ' A double-click without a tick is refused with a message asking for a tick.
            SelKlik(l.grdTugas, 1, 0, "OnCellDoubleClick")
            Assert.Contains(j.Pesan, Function(p) p.Contains("ceklis"))
        End Using
        Klik(l.PicX)
        Assert.True(f.Enabled)
        f.Close()
    End Sub

    <Fact> Public Sub TickedDutiesGoIntoTheContract()
        BuatPenilai("197001011995031819", "Atasan Pilih")
        Dim f = BukaSkp("g8_pilih", "198501012010011819")
        BuatKatalog("198501012010011819")
        BuatKontrak(f, "197001011995031819")
        Klik(f.lblUrtug)
        Klik(f.btnTampilUrt)
        Dim l = Layar.frmListTgs
        ' Row 1 is G8T2, whose credit 0.25 ends up in kon_kredit.
        l.grdTugas("chk", 1).Value = True
        Using j As New Jawab
            Klik(l.btn1)
        End Using
        Dim k = Baca("SELECT kon_kdtgs, kon_nmtgs, kon_kredit, kon_kuanout, kon_waktu FROM skp_kontrak WHERE kon_tab_id = @p0", CInt(f.tIdTabDet.Text))
        Assert.Equal(1, k.Rows.Count)
        Assert.Equal("G8T2", k.Rows(0)(0))
        Assert.Equal(0.25D, CDec(k.Rows(0)(2)))
        Assert.Equal(1, f.grdUrtug.RowCount)
        Assert.True(f.Enabled)
        f.Close()
    End Sub

    <Fact> Public Sub DutiesTickedBeforeASearchStayTicked()
        BuatPenilai("197001011995031841", "Atasan Cari")
        Dim f = BukaSkp("g8_cari", "198501012010011841")
        BuatKatalog("198501012010011841")
        BuatKontrak(f, "197001011995031841")
        Klik(f.lblUrtug)
        Klik(f.btnTampilUrt)
        Dim l = Layar.frmListTgs
        l.grdTugas("chk", 1).Value = True
        ' This filter matches no duty and empties the grid; the tick on row 1 must survive it.
        l.txt1.Text = "10% arsip"
        Assert.Equal(0, l.grdTugas.RowCount)
        l.txt1.Text = "arsip"
        ' With the arsip filter, row 0 is G8T1, which is ticked as well.
        l.grdTugas("chk", 0).Value = True
        Using j As New Jawab
            Klik(l.btn1)
        End Using
        Dim k = Baca("SELECT kon_kdtgs FROM skp_kontrak WHERE kon_tab_id = @p0 ORDER BY kon_kdtgs", CInt(f.tIdTabDet.Text))
        ' Both codes being present proves the tick made before the searches was kept.
        Assert.Equal({"G8T1", "G8T2"}, k.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray)
        f.Close()
    End Sub

    <Fact> Public Sub AppraiserSeesOnlyHisStaffAndFiltersByName()
        BuatStaf("199001012015011820", "Staf Anggrek", "198501012010011820", 80, 85)
        BuatStaf("199001012015011821", "Staf Bougenvil", "198501012010011820", 70, 75)
        ' This staff member has another appraiser and must not be listed.
        BuatStaf("199001012015011822", "Staf Lain", "197001011995031899", 70, 75)
        Dim p = BukaPenilaian("g8_lihat", "198501012010011820")
        Assert.Equal(2, p.grdUser.RowCount)
        ' The count label follows the listed rows.
        Assert.Equal("Jumlah Pegawai: 2", p.lblJml.Text)
        ' behaviour 80 x 40% + targets 85 x 60% = 83.00
        Assert.Equal(83D, CDec(p.grdUser("ae", 0).Value))
        ' TextBox1 narrows the list by part of the name.
        p.TextBox1.Text = "Bougen"
        Assert.Equal(1, p.grdUser.RowCount)
        Assert.Equal("Staf Bougenvil", p.grdUser("b", 0).Value)
        p.Close()
    End Sub

    <Fact> Public Sub VerificationIsToggledWithTheRight()
        Dim id = BuatStaf("199001012015011823", "Staf Verif", "198501012010011823", 80, 85)
        ' Right code 0701 allows verifying, deleting and changing the period.
        Dim p = BukaPenilaian("g8_ver", "198501012010011823", "0701")
        p.TextBox1.Text = "Staf Verif"
        Using j As New Jawab
            Klik(p.Button1)
            ' The first press sets tab_verif to "1", and the second press sets it back to "0".
            Assert.Equal("1", Baca("SELECT tab_verif FROM skp_tabskp WHERE tab_id = @p0", id).Rows(0)(0))
            p.TextBox1.Text = "Staf Verif"
            Klik(p.Button1)
        End Using
        Assert.Equal("0", Baca("SELECT tab_verif FROM skp_tabskp WHERE tab_id = @p0", id).Rows(0)(0))
        p.Close()
    End Sub

    <Fact> Public Sub ActionsWithoutTheRightAreRefused()
        Dim id = BuatStaf("199001012015011824", "Staf Tolak", "198501012010011824", 80, 85)
        Dim p = BukaPenilaian("g8_tolak", "198501012010011824")
        Using j As New Jawab(DialogResult.Yes)
            Klik(p.btnHapus)
            Klik(p.Button1)
            Klik(p.btnUbah)
            ' With no right code, each of the three actions is refused with a message about
            ' authority, and nothing is changed.
            Assert.Equal(3, j.Pesan.Where(Function(m) m.Contains("kewenangan")).Count)
        End Using
        Assert.Equal("0", Baca("SELECT tab_verif FROM skp_tabskp WHERE tab_id = @p0", id).Rows(0)(0))
        ' btnS stays hidden without the right.
        Assert.False(p.btnS.Visible)
        p.Close()
    End Sub

    <Fact> Public Sub SkpIsDeletedWithTheRight()
        Dim id = BuatStaf("199001012015011825", "Staf Hapus", "198501012010011825", 80, 85)
        Dim p = BukaPenilaian("g8_skph", "198501012010011825", "0701")
        p.TextBox1.Text = "Staf Hapus"
        Using j As New Jawab(DialogResult.Yes)
            Klik(p.btnHapus)
        End Using
        Assert.Equal(0, Baca("SELECT 1 FROM skp_tabskp WHERE tab_id = @p0", id).Rows.Count)
        p.Close()
    End Sub

    <Fact> Public Sub YearAndPeriodAreChanged()
        Dim id = BuatStaf("199001012015011826", "Staf Periode", "198501012010011826", 80, 85)
        Dim p = BukaPenilaian("g8_per", "198501012010011826", "0701")
        p.TextBox1.Text = "Staf Periode"
        ' The period is moved into last year before btnUbah saves it.
        p.dt0.Value = New Date(Year(Now) - 1, 7, 1)
        p.dt1.Value = New Date(Year(Now) - 1, 12, 31)
        Using j As New Jawab
            Klik(p.btnUbah)
        End Using
        Dim t = Baca("SELECT tab_periodth, tab_period1 FROM skp_tabskp WHERE tab_id = @p0", id)
        Assert.Equal(Year(Now) - 1, CInt(t.Rows(0)(0)))
        Assert.Equal(New Date(Year(Now) - 1, 7, 1), t.Rows(0)(1))
        ' The year change is carried into the contract detail as well.
        Assert.Equal(Year(Now) - 1, CInt(Baca("SELECT kon_tab_periodth FROM skp_tabdetil WHERE kon_tab_id = @p0", id).Rows(0)(0)))
        p.Close()
    End Sub

    <Fact> Public Sub RecapIsExportedToExcel()
        BuatStaf("199001012015011827", "Staf Ekspor", "198501012010011827", 80, 85)
        Dim p = BukaPenilaian("g8_eks", "198501012010011827")
        Dim berkas = IO.Path.Combine(IO.Path.GetTempPath, "g8_rekapSKP.xls")
        ' File.Delete does not throw when the file is missing. Removing an earlier export means
        ' the text read below comes from this run.
        IO.File.Delete(berkas)
        ' Simpan is given the path for the export's save.
        Using j As New Jawab, s As New Simpan(berkas)
            Klik(p.btnExp)
            Assert.Empty(j.Pesan)
        End Using
        Dim isi = IO.File.ReadAllText(berkas)
        Assert.Contains("Staf Ekspor", isi)
        Assert.Contains("199001012015011827", isi)
        p.Close()
    End Sub

    <Fact> Public Sub BehaviourIsRatedAndTheSkpRecomputed()
        ' Behaviour starts at 0, so the recomputed values below come from the one score entered.
        Dim id = BuatStaf("199001012015011828", "Staf Perilaku", "198501012010011828", 0, 85)
        Dim p = BukaPenilaian("g8_pri", "198501012010011828")
        ' Index 0 of cmbPnl makes a double-click open the behaviour screen; index 1 opens the
        ' extra-task screen.
        p.cmbPnl.SelectedIndex = 0
        Using j As New Jawab
            SelKlik(p.grdUser, 1, 0, "OnCellDoubleClick")
            Dim r = Layar.frm72_SKPPrilaku
            Assert.True(r.Visible)
            ' Opening the behaviour screen creates five skp_prilaku rows for the SKP.
            Assert.Equal(5, Baca("SELECT 1 FROM skp_prilaku WHERE pri_tab_id = @p0", id).Rows.Count)
            Assert.Equal(5, r.grdUser.RowCount)
            ' A content click in column 3 loads row 0 into the editor.
            SelKlik(r.grdUser, 3, 0, "OnCellContentClick")
            Klik(r.BtPBB2)
            r.txt2.Text = "80"
            ' txt3 names the band as soon as the score is typed: 80 gives Baik.
            Assert.Equal("Baik", r.txt3.Text)
            Klik(r.BtPBB3)
            Dim t = Baca("SELECT pri_krit_id, pri_krit_angka, pri_krit_sebutan FROM skp_prilaku WHERE pri_tab_id = @p0 ORDER BY pri_krit_id", id)
            Assert.Equal("12", t.Rows(0)(0))
            Assert.Equal(80D, CDec(t.Rows(0)(1)))
            Dim s = Baca("SELECT tab_op, tab_nrr, tab_npk40 FROM skp_tabskp WHERE tab_id = @p0", id)
            Assert.Equal(80D, CDec(s.Rows(0)(0)))
            ' A score of 80 over five behaviour rows averages 16, and 16 x 40% = 6.4.
            Assert.Equal(16D, CDec(s.Rows(0)(1)))
            Assert.Equal(6.4D, CDec(s.Rows(0)(2)))
            Assert.Equal("16", r.tNilai.Text)
            r.Close()
        End Using
        p.Close()
    End Sub

    <Fact> Public Sub BehaviourScreenShowsTheBehaviourAverage()
        BuatStaf("199001012015011842", "Staf Rerata", "198501012010011842", 80, 85)
        Dim p = BukaPenilaian("g8_rerata", "198501012010011842")
        p.cmbPnl.SelectedIndex = 0
        Using j As New Jawab
            SelKlik(p.grdUser, 1, 0, "OnCellDoubleClick")
            Dim r = Layar.frm72_SKPPrilaku
            ' Five behaviours at 80 average 80, which falls in the Baik band.
            Assert.Equal(80D, Desimal(r.tNilai.Text))
            Assert.Equal("Baik", r.tSebut.Text)
            r.Close()
        End Using
        p.Close()
    End Sub

    <Fact> Public Sub BehaviourScoreIsDeleted()
        Dim id = BuatStaf("199001012015011829", "Staf Hapus Nilai", "198501012010011829", 0, 85)
        Dim p = BukaPenilaian("g8_prih", "198501012010011829")
        p.cmbPnl.SelectedIndex = 0
        Using j As New Jawab(DialogResult.Yes)
            SelKlik(p.grdUser, 1, 0, "OnCellDoubleClick")
            Dim r = Layar.frm72_SKPPrilaku
            SelKlik(r.grdUser, 3, 2, "OnCellContentClick")
            ' txt0 holds the pri_id of the picked row 2.
            Dim pri = CInt(r.txt0.Text)
            Klik(r.BtPBB5)
            Assert.Equal(0, Baca("SELECT 1 FROM skp_prilaku WHERE pri_id = @p0", pri).Rows.Count)
            ' The deleted row leaves four in the grid.
            Assert.Equal(4, r.grdUser.RowCount)
            Klik(r.PicX)
        End Using
        ' Closing the behaviour screen with PicX enables the appraisal screen again.
        Assert.True(p.Enabled)
        p.Close()
    End Sub

    <Fact> Public Sub ExtraTaskIsApprovedByTheAppraiser()
        Dim id = BuatStaf("199001012015011830", "Staf Tambahan", "198501012010011830", 80, 85)
        ' The staff member's SKP gets an unapproved extra task.
        Baca("INSERT INTO skp_tgstam (tgstam_tab_id, tgstam_jenis, tgstam_nam, tgstam_tgl, tgstam_ver) VALUES (@p0, 'SURAT TUGAS', 'Panitia HUT', @p1, 0)", id, New Date(Year(Now), 8, 1))
        Dim p = BukaPenilaian("g8_setuju", "198501012010011830")
        p.cmbPnl.SelectedIndex = 1
        Using j As New Jawab
            SelKlik(p.grdUser, 1, 0, "OnCellDoubleClick")
            Dim t = Layar.frm74_TgsTam
            Assert.True(t.Visible)
            Assert.Equal(1, t.grdSKP.RowCount)
            Klik(t.BtPBB1)
            ' On the appraiser's side, adding extra tasks is refused.
            Assert.Contains(j.Pesan, Function(m) m.Contains("tidak bisa menambah"))
            SelKlik(t.grdSKP, 3, 0, "OnCellContentClick")
            Assert.Equal("Panitia HUT", t.txt1.Text)
            Klik(t.BtPBB2)
            ' Once BtPBB2 starts an edit, the approval box is enabled.
            Assert.True(t.chkVer.Enabled)
            t.chkVer.Checked = True
            Klik(t.BtPBB3)
            Klik(t.PicX)
        End Using
        Dim r = Baca("SELECT tgstam_ver, tgstam_tglver FROM skp_tgstam WHERE tgstam_tab_id = @p0", id)
        Assert.Equal(1, CInt(r.Rows(0)(0)))
        ' Approving stores today as the approval date.
        Assert.Equal(Today, r.Rows(0)(1))
        p.Close()
    End Sub

    <Fact> Public Sub ExtraTaskEditWithoutAPickedRowIsRefused()
        Dim id = BuatStaf("199001012015011843", "Staf Tanpa Pilih", "198501012010011843", 80, 85)
        Baca("INSERT INTO skp_tgstam (tgstam_tab_id, tgstam_jenis, tgstam_nam, tgstam_tgl, tgstam_ver) VALUES (@p0, 'SURAT TUGAS', 'Panitia Lomba', @p1, 0)", id, New Date(Year(Now), 8, 1))
        Dim p = BukaPenilaian("g8_tanpa", "198501012010011843")
        p.cmbPnl.SelectedIndex = 1
        Using j As New Jawab
            SelKlik(p.grdUser, 1, 0, "OnCellDoubleClick")
            Dim t = Layar.frm74_TgsTam
            Klik(t.BtPBB2)
            t.txt1.Text = "Panitia Lomba"
            ' Saving without a picked row is refused, and the save button stays enabled.
            Klik(t.BtPBB3)
            Assert.Contains(j.Pesan, Function(m) m.Contains("Tidak ada Tugas terpilih"))
            Assert.True(t.BtPBB3.Enabled)
            ' BtPBB4 cancels the edit, leaving the task unapproved.
            Klik(t.BtPBB4)
            Klik(t.PicX)
        End Using
        Assert.Equal(0, CInt(Baca("SELECT tgstam_ver FROM skp_tgstam WHERE tgstam_tab_id = @p0", id).Rows(0)(0)))
        p.Close()
    End Sub

    <Fact> Public Sub PerformanceAppraisalIsComputedAndPrinted()
        BuatStaf("199001012015011831", "Staf Prestasi", "198501012010011831", 80, 90)
        Dim f = BukaSkp("g8_pk", "198501012010011831")
        Dim k As frm73_SKPPrestasiKerja
        Using j As New Jawab
            Klik(f.Button2)
            k = Layar.frm73_SKPPrestasiKerja
            Assert.True(k.Visible)
            ' The SKP form is disabled while the achievement screen is open.
            Assert.False(f.Enabled)
            ' what frmBantu hands over for the chosen employee
            k.txtA0.Text = "Staf Prestasi"
            k.txtA1.Text = "199001012015011831"
            Assert.Empty(j.Pesan)
            ' 90 x 60% + 80 x 40% = 86.00
            Assert.Equal("86.00", k.txtNPK.Text)
            ' 86.00 falls in the Baik band.
            Assert.Equal("Baik", k.txtKrit.Text)
            Klik(k.btnCetak)
        End Using
        Dim g = GridLaporan(Layar.fRptSKP2, "DataSet1")
        Assert.Equal("Staf Prestasi", g("a", 0).Value)
        Assert.Equal("Nilai Prestasi Kerja", g("h", g.RowCount - 1).Value)
        ' The last report row carries the performance score of 86.00.
        Assert.Equal("86.00", g("j", g.RowCount - 1).Value)
        Layar.fRptSKP2.Close()
        Klik(k.PicX)
        ' PicX closes the achievement screen and enables the SKP form again.
        Assert.True(f.Enabled)
        f.Close()
    End Sub

    ''' <summary>A teacher's tasks put in by the teacher button print in the achievement report.</summary>
    <Fact> Public Sub TeacherButtonTasksPrintTheAchievement()
        Const Guru As String = "198502022010011831"
        BuatPenilai("197002021995031831", "Atasan Guru")
        Baca("DELETE FROM pak_guru WHERE pak_golru = 'III/C'")
        ' A single credit row for III/C, keyed '0', gives 0.5.
        Baca("INSERT INTO pak_guru VALUES ('III/C', '0', '0.5', '0.75')")
        Baca("DELETE FROM skp_reltgs WHERE rel_jab = 'H2G'")
        Baca("DELETE FROM skp_tugas WHERE tgs_kdtgs = 'H2T1'")
        Baca("INSERT INTO skp_tugas VALUES ('H2T1', 'Mengajar H2', '0')")
        ' H2T1 is linked to position H2G with '3'.
        Baca("INSERT INTO skp_reltgs VALUES ('H2T1', 'H2G', '3')")
        ' The login is done by hand rather than through BukaSkp, because dbpns must be changed
        ' between MasukSebagai and Masuk.
        TutupSisa()
        Baca("DELETE FROM skp_tabskp WHERE tab_nip = @p0", Guru)
        MasukSebagai("h2_guru", Guru, "50401")
        ' Position name Guru Kelas and position H2G make this employee a teacher for the button.
        Baca("UPDATE dbpns SET pns_namjab = 'Guru Kelas', pns_jabfum = 'H2G' WHERE pns_pnsnip = @p0", Guru)
        Assert.True(Masuk("h2_guru", "rahasia"))
        Dim m = Layar.frm0_menu
        m.Show()
        JendelaUser = "PNS"
        Using j As New Jawab
            Klik(m.picSimanja)
        End Using
        Dim f = Layar.frm70_SKP
        BuatKontrak(f, "197002021995031831")
        Klik(f.lblUrtug)
        Using j As New Jawab
            Klik(f.btnGuru)
            Klik(f.BtUrt7)
            ' The teacher button and the print must both run without any message.
            Assert.Empty(j.Pesan)
        End Using
        ' The report row shows the task name followed by its credit in brackets, here 0.5.
        Assert.Equal("Mengajar H2 (0.5)", GridLaporan(Layar.fRptSKP2, "DataSet1")("h", 0).Value)
        Layar.fRptSKP2.Close()
        f.Close()
    End Sub

End Class
