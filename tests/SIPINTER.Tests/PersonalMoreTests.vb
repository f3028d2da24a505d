''' <summary>frm11_Personal: the teacher-task pick, the SKP and leave charts and the history grids.</summary>
Public Class PersonalMoreTests
    Inherits UjiHome

    ''' <summary>
    ''' Every test in this class logs in with this NIP and seeds histories for it. Siapkan11 resets
    ''' its dbpns row and deletes its history rows, so tests that share the NIP all start alike.
    ''' </summary>
    Private Const Nip As String = "197404052000031401"

    ''' <summary>The user, in unit unor, with only the rows the test adds to his histories.</summary>
    Private Shared Sub Siapkan11(ByVal unor As String)
        MasukSebagai("g14_per", Nip, unor)
        ' Sets the fields the form shows to fixed values and empties pns_tgsgrds, so a teacher
        ' task saved by TeacherTaskPickedAtSchool does not carry over into the next test.
        Baca("UPDATE dbpns SET pns_temlhr = '0001', pns_pnsagm = '1', pns_penddk = '4000', pns_tktdik = '40', pns_pnssex = 'L', pns_stswin = '0', pns_tgsgrds = '' WHERE pns_pnsnip = @p0", Nip)
        ' Each entry is a table and its NIP column, joined into "DELETE FROM <table> WHERE
        ' <column> = @p0". The skp_tabdetil rows are deleted before the skp_tabskp rows they point
        ' to through kon_tab_id.
        For Each t In {"rwjabatan WHERE jab_pnsnip", "rwgolru WHERE gol_pnsnip", "rwpendik WHERE dik_pnsnip", "rwdiklattek WHERE lat_nip", "mts_cuti WHERE mcuti_nip", "skp_tabdetil WHERE kon_tab_nip", "skp_tabskp WHERE tab_nip", "rwdisiplin WHERE hd_pnsnip"}
            Baca("DELETE FROM " & t & " = @p0", Nip)
        Next
    End Sub

    Private Shared Function Buka11() As frm11_Personal
        ' The form is opened from the menu inside a Jawab scope and then taken from the My.Forms
        ' default instance.
        Using j As New Jawab
            Buka(Menu.lbl11)
        End Using
        Return SIPINTER.My.MyProject.Forms.frm11_Personal
    End Function

    Private Shared Function Titik(ByVal c As System.Windows.Forms.DataVisualization.Charting.Chart) As List(Of System.Windows.Forms.DataVisualization.Charting.DataPoint)
        ' Copies the first series' points into a list, so the tests can Select axis labels and Y
        ' values with LINQ.
        Return c.Series(0).Points.Cast(Of System.Windows.Forms.DataVisualization.Charting.DataPoint).ToList
    End Function

    ''' <summary>Clicks a cell of a history grid as the user does.</summary>
    Private Shared Sub KlikBaris(ByVal g As DataGridView, ByVal kolom As Integer, ByVal baris As Integer)
        ' The current cell is set first, so a handler that reads CurrentCell sees the same row and
        ' column as the event arguments.
        g.CurrentCell = g.Item(kolom, baris)
        ' OnCellContentClick is protected, so it is called through reflection. It raises
        ' CellContentClick just as a mouse click on the cell content would.
        g.GetType.GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {New DataGridViewCellEventArgs(kolom, baris)})
        ' Lets the UI work queued by the handler run before the test asserts.
        Application.DoEvents()
    End Sub

    ''' <summary>The SKP score per year: 40% of the behaviour mean (over six items when tab_kep is set, else five) plus 60% of the target mean; five years, newest first, 0 where none.</summary>
    <Fact> Public Sub SkpChartOfFiveYears()
        Siapkan11("50401")
        ' The chart is expected to cover th down to th - 4, newest first.
        Dim th = Now.Year
        ' Year th: five behaviour items of 80 with tab_kep 0 give a mean of 80, and 40% of that is
        ' 32. The targets 85 and 95 give a mean of 90, and 60% of that is 54. So 32 + 54 = 86.
        Dim id1 = Baca("INSERT INTO skp_tabskp (tab_nip, tab_periodth, tab_op, tab_int, tab_kom, tam_dis, tab_kjs, tab_kep) VALUES (@p0, @p1, 80, 80, 80, 80, 80, 0) RETURNING tab_id", Nip, th).Rows(0)(0)
        Baca("INSERT INTO skp_tabdetil (kon_tab_id, kon_tab_nip, kon_tab_nilskp) VALUES (@p0, @p1, 85), (@p0, @p1, 95)", id1, Nip)
        ' Year th - 2: tab_kep 70 makes six items, (5×80 + 70) / 6 = 78.33, and 40% of that is
        ' 31.33. The single target of 80 gives 48. The total, 79.33, is shown to two places. Year
        ' th - 1 has no row, so it is 0.
        Dim id2 = Baca("INSERT INTO skp_tabskp (tab_nip, tab_periodth, tab_op, tab_int, tab_kom, tam_dis, tab_kjs, tab_kep) VALUES (@p0, @p1, 80, 80, 80, 80, 80, 70) RETURNING tab_id", Nip, th - 2).Rows(0)(0)
        Baca("INSERT INTO skp_tabdetil (kon_tab_id, kon_tab_nip, kon_tab_nilskp) VALUES (@p0, @p1, 80)", id2, Nip)
        Dim f = Buka11()
        Dim p = Titik(f.Chart1)
        Assert.Equal(Enumerable.Range(0, 5).Select(Function(i) (th - i).ToString).ToArray, p.Select(Function(x) x.AxisLabel).ToArray)
        Assert.Equal({86.0, 0.0, 79.33, 0.0, 0.0}, p.Select(Function(x) x.YValues(0)).ToArray)
        ' The x, y and z labels follow the chart's order: x is th, y is th - 1 (0) and z is th -
        ' 2.
        Assert.Equal("SKP " & th, f.lblSKPx0.Text)
        Assert.Equal(86D, CDec(f.lblSKPx1.Text))
        Assert.Equal(0D, CDec(f.lblSKPy1.Text))
        Assert.Equal(79.33D, CDec(f.lblSKPz1.Text))
        Tutup(f)
    End Sub

    ''' <summary>Annual leave (type 1) days summed per year, newest first; other leave types left out.</summary>
    <Fact> Public Sub LeaveChartByYear()
        Siapkan11("50401")
        ' 2025 sums 3 + 2 = 5 days. The type 2 row of 10 days and the type 3 row of 2023 are left
        ' out, so 2023 gets no bar at all and only two years appear.
        Baca("INSERT INTO mts_cuti (mcuti_nip, mcuti_jenis, mcuti_thn, mcuti_jml) VALUES (@p0, '1', '2024', 4), (@p0, '1', '2025', 3), (@p0, '1', '2025', 2), (@p0, '2', '2025', 10), (@p0, '3', '2023', 30)", Nip)
        Dim f = Buka11()
        Dim p = Titik(f.Chart3)
        Assert.Equal({"2025", "2024"}, p.Select(Function(x) x.AxisLabel).ToArray)
        Assert.Equal({5.0, 4.0}, p.Select(Function(x) x.YValues(0)).ToArray)
        Tutup(f)
    End Sub

    ''' <summary>The history sections open from their icons, one at a time, each grid holding the user's rows.</summary>
    <Fact> Public Sub HistoriesOpenFromSectionIcons()
        Siapkan11("50401")
        ' Two jobs with TMT 2010 and 2018. The grid is expected newest first, so 'Pengelola Uji'
        ' (2018) leads.
        Baca("INSERT INTO rwjabatan (jab_pnsnip, jab_jnsjab, jab_nmjab, jab_nmunor, jab_noskep, jab_tmtjab, jab_tgskep) VALUES " &
             "(@p0, '3', 'Pengadministrasi Uji', 'Bidang Uji', '821/1', '2010-01-01', '2009-12-20'), (@p0, '3', 'Pengelola Uji', 'Bidang Uji', '821/2', '2018-03-01', '2018-02-20')", Nip)
        Baca("INSERT INTO rwgolru (gol_pnsnip, gol_kodgol, gol_noskep, gol_tmtgol, gol_tgskep, gol_jeniskp, gol_mkth, gol_mkbl) VALUES " &
             "(@p0, '31', '823/1', '2010-01-01', '2009-12-01', '1', 0, 0), (@p0, '32', '823/2', '2014-04-01', '2014-03-01', '2', 4, 0)", Nip)
        ' The test university is deleted and inserted again, so exactly one row has that name and
        ' its fresh id goes into dik_univ_id.
        Baca("DELETE FROM universitas WHERE univ_name = 'Universitas Uji G14'")
        Dim univ = Baca("INSERT INTO universitas (univ_name) VALUES ('Universitas Uji G14') RETURNING univ_id").Rows(0)(0)
        Baca("INSERT INTO rwpendik (dik_pnsnip, dik_tktdik, dik_dikkod, dik_nmsek, dik_kotadik, dik_nosttb, dik_univ_id) VALUES (@p0, '40', '4000', 'Sekolah Tinggi Uji', 'Kota Uji', 'ST/01', @p1)", Nip, univ)
        Baca("INSERT INTO rwdiklattek (lat_nip, lat_jns, lat_namlat, lat_lok, lat_instansi, lat_jam, lat_tglsttp) VALUES (@p0, 'Teknis', 'Diklat Arsip Uji', 'Kota Uji', 'BKD', 30, '2019-05-01')", Nip)
        Dim f = Buka11()
        Klik(f.PicR1)
        ' After PicR1 the job panel is open at 420, while the other sections stay at 40 and pP1 at
        ' 45.
        Assert.Equal({420, 45, 40, 40, 40}, {f.pR1.Height, f.pP1.Height, f.pR2.Height, f.pR3.Height, f.pR4.Height})
        Assert.Equal({"Pengelola Uji", "Pengadministrasi Uji"}, Kolom(f.grdJab, 1))
        Assert.Equal("Jumlah Riwayat Jabatan : 2", f.lblJabatan.Text)
        Klik(f.PicR2)
        ' Opening another section closes the open one back to 40.
        Assert.Equal({40, 420}, {f.pR1.Height, f.pR2.Height})
        ' Rank codes 31 and 32 show as III/a and III/b, the older TMT first, unlike the jobs grid.
        Assert.Equal({"III/a", "III/b"}, Kolom(f.grdGol, 1))
        Assert.Equal("Riwayat Kenaikan Pangkat sebanyak : 2 kali", f.lblPangkat.Text)
        Klik(f.PicR3)
        Assert.Equal({40, 420}, {f.pR2.Height, f.pR3.Height})
        Assert.Equal({"Sekolah Tinggi Uji"}, Kolom(f.grdDik, 4))
        Klik(f.PicR4)
        Assert.Equal({40, 420}, {f.pR3.Height, f.pR4.Height})
        Assert.Equal({"Diklat Arsip Uji"}, Kolom(f.grdLat, 1))
        Assert.Equal("Telah mengikuti diklat teknis dan fungsional sebanyak : 1 kali", f.lblLat.Text)
        ' A second click on the open section's own icon closes it.
        Klik(f.PicR4)
        Assert.Equal(40, f.pR4.Height)
        ' PicP1 opens pP1, which grows to 550 rather than 420.
        Klik(f.PicP1)
        Assert.Equal(550, f.pP1.Height)
        Tutup(f)
    End Sub

    ''' <summary>A history row clicked shows its details in the boxes beside the grid.</summary>
    <Fact> Public Sub HistoryRowDetailsShown()
        Siapkan11("50401")
        Baca("INSERT INTO rwjabatan (jab_pnsnip, jab_jnsjab, jab_nmjab, jab_nmunor, jab_noskep, jab_tmtjab, jab_tgskep) VALUES " &
             "(@p0, '1', 'Kepala Seksi Uji', 'Seksi Uji', '821/3', '2020-01-01', '2019-12-20'), (@p0, '3', 'Pengelola Uji', 'Bidang Uji', '821/2', '2018-03-01', '2018-02-20')", Nip)
        Baca("INSERT INTO rwgolru (gol_pnsnip, gol_kodgol, gol_noskep, gol_tmtgol, gol_tgskep, gol_jeniskp, gol_mkth, gol_mkbl, gol_pejabat) VALUES " &
             "(@p0, '31', '823/1', '2010-01-01', '2009-12-01', '1', 0, 0, 'Bupati Uji'), (@p0, '32', '823/2', '2014-04-01', '2014-03-01', '2', 4, 0, 'Sekda Uji')", Nip)
        Baca("INSERT INTO rwdiklattek (lat_nip, lat_jns, lat_namlat, lat_lok, lat_instansi, lat_jam, lat_tglsttp) VALUES " &
             "(@p0, 'Teknis', 'Diklat Arsip Uji', 'Kota Uji', 'BKD', 30, '2019-05-01'), (@p0, 'Teknis', 'Diklat Data Uji', 'Kota Lain', 'LAN', 40, '2021-05-01')", Nip)
        Dim f = Buka11()
        Klik(f.PicR1)
        ' Row 0 is the newest job (2020). Its type '1' shows as 'Struktural' in tJab0.
        KlikBaris(f.grdJab, 1, 0)
        Assert.Equal({"Struktural", "Kepala Seksi Uji", "Seksi Uji", "821/3"}, {f.tJab0.Text, f.tJab1.Text, f.tJab2.Text, f.tJab3.Text})
        Klik(f.PicR2)
        ' Row 0 of grdGol is the 2010 rank, whose signer 'Bupati Uji' goes into tGol9.
        KlikBaris(f.grdGol, 0, 0)
        Assert.Equal({"III/a", "823/1", "Bupati Uji"}, {f.tGol1.Text, f.tGol2.Text, f.tGol9.Text})
        Klik(f.PicR4)
        ' Row 0 is the 2019 training. Its name, place and agency go into the tDik boxes, not into
        ' boxes of their own.
        KlikBaris(f.grdLat, 1, 0)
        Assert.Equal({"Diklat Arsip Uji", "Kota Uji", "BKD"}, {f.tDik0.Text, f.tDik1.Text, f.tDik2.Text})
        Tutup(f)
    End Sub

    ''' <summary>At a school unit the teacher task is picked from the school's tasks through frmBantu and saved with the other fields.</summary>
    <Fact> Public Sub TeacherTaskPickedAtSchool()
        BuatUnit("G14SD", "SD Negeri Uji G14")
        Baca("DELETE FROM dbsd WHERE sd_idsd = 'G14SD'")
        Baca("INSERT INTO dbsd (sd_idsd, sd_namsd) VALUES ('G14SD', 'SD Negeri Uji G14')")
        ' Both tasks get guru_flag '1', yet the picker is expected to offer 2G14 and leave out
        ' 3G14.
        Baca("DELETE FROM tgsguru WHERE guru_idtgs IN ('2G14', '3G14')")
        Baca("INSERT INTO tgsguru (guru_idtgs, guru_nmtgs, guru_flag) VALUES ('2G14', 'Guru Kelas Uji', '1'), ('3G14', 'Guru Mapel Uji', '1')")
        Siapkan11("G14SD")
        Dim f = Buka11()
        ' BtnUbah puts the form into edit mode before the task search button is used.
        Klik(f.BtnUbah)
        Klik(f.btnCariGr)
        Dim b = SIPINTER.My.MyProject.Forms.frmBantu
        Assert.DoesNotContain("3G14", Kolom(b.DGV, "a"))
        ' Picking in frmBantu fills txtIdGuru and txt26 on f and must give control back to f,
        ' leaving it enabled.
        PilihBantu("2G14")
        Assert.True(f.Enabled)
        Assert.Equal({"2G14", "Guru Kelas Uji"}, {f.txtIdGuru.Text, f.txt26.Text})
        Using j As New Jawab
            Klik(f.BtnSimpan)
        End Using
        ' Saving writes the picked code into pns_tgsgrds, which Siapkan11 had emptied.
        Assert.Equal("2G14", Baca("SELECT pns_tgsgrds FROM dbpns WHERE pns_pnsnip = @p0", Nip).Rows(0)(0))
        Tutup(f)
    End Sub

    ''' <summary>Outside a school unit no teacher task is offered.</summary>
    <Fact> Public Sub NoTeacherTaskOutsideSchool()
        Siapkan11("50401")
        Dim f = Buka11()
        Klik(f.BtnUbah)
        ' At unit 50401 the search button answers with a message containing 'bukan di Sekolah' and
        ' never shows frmBantu.
        Using j As New Jawab
            Klik(f.btnCariGr)
            Assert.Contains(j.Pesan, Function(p) p.Contains("bukan di Sekolah"))
        End Using
        Assert.True(f.Enabled)
        Assert.False(SIPINTER.My.MyProject.Forms.frmBantu.Visible)
        Tutup(f)
    End Sub

    ''' <summary>Without a TMT PNS its box stays empty instead of showing today.</summary>
    <Fact> Public Sub NoTmtPnsLeavesBoxEmpty()
        Siapkan11("50401")
        Dim f = Buka11()
        Assert.Equal("", f.txtPNS.Text)
        Tutup(f)
    End Sub

    ''' <summary>The DRH print saves the shown photo, and its Xfoto parameter is a file URI naming that file.</summary>
    <Fact> Public Sub DrhPhotoParameterNamesSavedPhoto()
        ' The form loads the photo from App_Path\image\foto\<NIP>.JPG, so a 4×4 JPEG saved there
        ' is what appears in pic.
        Dim berkas = IO.Path.Combine(App_Path, "image", "foto", Nip & ".JPG")
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(berkas))
        Using b As New Drawing.Bitmap(4, 4)
            b.Save(berkas, Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        Siapkan11("50401")
        Dim f = Buka11()
        Assert.NotNull(f.pic.Image)
        ' The file is deleted after the form has loaded it, so the File.Exists check below passes
        ' only if printing writes the shown image back to that path.
        IO.File.Delete(berkas)
        Klik(f.lblCetakDRH)
        Dim r = SIPINTER.My.MyProject.Forms.frmRptDRH
        ' The viewer's label texts are split into lines. The line starting with 'Xfoto: ' loses
        ' those 7 characters and its surrounding spaces, which leaves the URI text.
        Dim xfoto = r.ReportViewer1.Controls.OfType(Of Label).SelectMany(Function(l) l.Text.Split(ControlChars.Lf)).First(Function(t) t.StartsWith("Xfoto: ")).Substring(7).Trim
        ' LocalPath turns the file URI back into a path, for comparison with berkas.
        Assert.Equal(berkas, New Uri(xfoto).LocalPath)
        Assert.True(IO.File.Exists(New Uri(xfoto).LocalPath))
        r.Close()
        IO.File.Delete(berkas)
        Tutup(f)
    End Sub

    ''' <summary>A light penalty (code up to 3) does not stop the no-penalty statement.</summary>
    <Fact> Public Sub LightPenaltyStillGetsStatement()
        ' The head row for 'Badan Kepegawaian Daerah' is inserted only when none exists, so
        ' running the test again adds no duplicate.
        Baca("INSERT INTO kepala_pd_plt (a, b, c, d, nminsduk) SELECT '504', @p0, 'Kepala Uji', 'Kepala Badan', 'Badan Kepegawaian Daerah' WHERE NOT EXISTS (SELECT 1 FROM kepala_pd_plt WHERE nminsduk = 'Badan Kepegawaian Daerah')", Nip)
        Siapkan11("50401")
        Dim f = Buka11()
        ' The penalty is inserted after the form is open, so it counts only if Button1 reads
        ' rwdisiplin when clicked. Code '3' is the highest of the light codes.
        Baca("INSERT INTO rwdisiplin (hd_pnsnip, hd_jnshuk, hd_tmthuk) VALUES (@p0, '3', '2020-01-02')", Nip)
        Using j As New Jawab
            Klik(f.Button1)
            ' No message at all means the statement was not refused.
            Assert.Empty(j.Pesan)
        End Using
        ' Column h of the report's first row carries the NIP of the user.
        Assert.Equal(Nip, Laporan(SIPINTER.My.MyProject.Forms.fRptSuperHukdis, "DataSet1").Rows(0)("h"))
        SIPINTER.My.MyProject.Forms.fRptSuperHukdis.Close()
        Tutup(f)
    End Sub
End Class

''' <summary>frm16_IPP: the name filter keeps each shown row's total and category.</summary>
Public Class IppFilterTests
    Inherits UjiHome

    <Fact> Public Sub NameFilterKeepsTotalAndCategory()
        ' Logs in with right 0119 at unit G14Q. The next lines delete every other employee of that
        ' unit, so the grid is expected to hold exactly the two made below.
        MasukSebagai("g14_ipp", "197404052000031402", "G14Q", "0119")
        BuatUnit("G14Q", "Dinas Uji G14")
        Baca("DELETE FROM dbpns WHERE pns_unitor = 'G14Q' AND pns_pnsnip <> '197404052000031402'")
        BuatPegawai("198104012005011401", "Kepala Uji", "G14Q", New Date(1981, 4, 1), "34", "1", "41")
        Baca("UPDATE dbpns SET pns_penddk = '4500', pns_latstr = '4' WHERE pns_pnsnip = '198104012005011401'")
        BuatPegawai("198104022005011402", "Pelaksana Uji", "G14Q", New Date(1981, 4, 2), "32", "3")
        Buka(Menu.lbl16)
        Dim f = SIPINTER.My.MyProject.Forms.frm16_IPP
        ' 'Semua' lists every employee kind before btnTampil0 fills DGV0.
        f.cmbJns.Text = "Semua"
        Klik(f.btnTampil0)
        Dim nip = Kolom(f.DGV0, 0)
        ' Column 12 holds the total and column 13 the category. No total may be blank before
        ' filtering.
        Dim skor = Kolom(f.DGV0, 12)
        Dim kat = Kolom(f.DGV0, 13)
        Assert.Equal(2, nip.Count)
        Assert.DoesNotContain("", skor)
        ' Typing into TC3 filters by name at once, with no further click.
        f.TC3.Text = "Pelaksana"
        ' i is the Pelaksana row's position in the unfiltered grid, so its unfiltered total and
        ' category can be compared with the one filtered row.
        Dim i = nip.IndexOf("198104022005011402")
        Assert.Equal({"198104022005011402"}, Kolom(f.DGV0, 0))
        Assert.Equal({skor(i)}, Kolom(f.DGV0, 12))
        Assert.Equal({kat(i)}, Kolom(f.DGV0, 13))
        ' Clearing the filter must bring both rows back in their first order, with unchanged
        ' totals and categories.
        f.TC3.Text = ""
        Assert.Equal(skor, Kolom(f.DGV0, 12))
        Assert.Equal(kat, Kolom(f.DGV0, 13))
        Tutup(f)
    End Sub
End Class
