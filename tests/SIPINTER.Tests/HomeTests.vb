''' <summary>What the HOME screens' tests share: their units, employees, the menu and the pickers.</summary>
Public MustInherit Class UjiHome

    ''' <summary>A unit of its own (kdunker = kdinsduk = kode), made afresh.</summary>
    Protected Shared Sub BuatUnit(ByVal kode As String, ByVal nama As String)
        ' The code is stored as both kdunker and kdinsduk, with the name repeated in nminsduk.
        ' Deleting first lets each test recreate the unit with its own name.
        Baca("DELETE FROM refunkerdetil WHERE kdunker = @p0", kode)
        Baca("INSERT INTO refunkerdetil (kdunker, nmunker, nm2, nm3, kdinsduk, nminsduk) VALUES (@p0, @p1, '', '', @p0, @p1)", kode, nama)
    End Sub

    ''' <summary>An active civil servant of the unit, born on lahir, with the rank and position type given.</summary>
    Protected Shared Sub BuatPegawai(ByVal nip As String, ByVal nama As String, ByVal unor As String, ByVal lahir As Date, ByVal golru As String,
                           ByVal jnsjab As String, Optional ByVal kodesl As String = "99", Optional ByVal jabfun As String = "")
        ' Deleting before the insert replaces any row an earlier run left for this NIP.
        Baca("DELETE FROM dbpns WHERE pns_pnsnip = @p0", nip)
        ' Shared values: back title 'S.E.' (reports show "Andi, S.E."), rank TMT 2015-04-01, 10
        ' years 2 months of service, birthplace '0001' and pns_kedhuk '01'. pns_namjab is 'Jabatan
        ' ' joined with the name. @p0 to @p7 are nip, nama, lahir, golru, unor, jnsjab, kodesl and
        ' jabfun, with kodesl "99" and jabfun "" when not passed.
        Baca("INSERT INTO dbpns (pns_pnsnip, pns_glrdpn, pns_pnsnam, pns_glrblk, pns_pnssex, pns_temlhr, pns_tgllhrdt, pns_kedhuk, pns_statpn, pns_golru, pns_tmtgol, " &
             "pns_unitor, pns_jnsjab, pns_namjab, pns_tmtstr, pns_tmtfun, pns_kodesl, pns_jabfun, pns_thnker, pns_blnker, pns_latstr, pns_tgllatstr, pns_jamlatstr, " &
             "pns_penddk, pns_tktdik, pns_thnlls, pns_tmtcpn, pns_insduk) " &
             "VALUES (@p0, '', @p1, 'S.E.', '1', '0001', @p2, '01', '2', @p3, '2015-04-01', @p4, @p5, 'Jabatan ' || @p1, '2016-01-01', '2016-01-01', @p6, @p7, 10, 2, '', '2012-05-01', 0, " &
             "'4000', '40', '2000', '2000-01-01', '')",
             nip, nama, lahir, golru, unor, jnsjab, kodesl, jabfun)
    End Sub

    Protected Shared ReadOnly Property Menu As frm0_menu
        Get
            ' This is the default instance. Buka shows it and only hides any other frm0_menu.
            Return SIPINTER.My.MyProject.Forms.frm0_menu
        End Get
    End Property

    ''' <summary>Opens a screen from the menu: the menu is shown, its entry clicked.</summary>
    Protected Shared Sub Buka(ByVal entri As Control)
        ' Any main window is only hidden: disposing one ends the program (Matiin).
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            ' The loop runs over a ToList copy, because disposing a form removes it from
            ' Application.OpenForms while the loop is still going.
            If TypeOf f Is frm0_menu Then
                If f IsNot Menu Then f.Hide()
            Else
                ' Every other form is disposed, including lookups, reports and screens an earlier
                ' test left open, so their default instances are created afresh when next used.
                f.Dispose()
            End If
        Next
        Menu.Show()
        ' The menu handles its pending messages before its entry is clicked.
        Application.DoEvents()
        Klik(entri)
    End Sub

    ''' <summary>The rows a report form's viewer shows for the data source named ds.</summary>
    Protected Shared Function Laporan(ByVal f As Form, ByVal ds As String) As DataTable
        ' GridLaporan finds the grid for ds. The cast throws if that grid's DataSource is not a
        ' DataTable.
        Return CType(GridLaporan(f, ds).DataSource, DataTable)
    End Function

    ''' <summary>The cells of a grid's column, top to bottom.</summary>
    Protected Shared Function Kolom(ByVal g As DataGridView, ByVal nama As Object) As List(Of String)
        Dim l As New List(Of String)
        ' An empty grid gives an empty list. An Integer nama picks the column by index and
        ' anything else picks it by name through CStr; & "" turns Nothing into "". For example,
        ' Kolom(f.DGV0, 0) reads the first column.
        For i As Integer = 0 To g.RowCount - 1
            l.Add(CStr(If(TypeOf nama Is Integer, g.Item(CInt(nama), i).Value, g.Item(CStr(nama), i).Value) & ""))
        Next
        Return l
    End Function

    ''' <summary>Closes a screen with its back arrow, as the user leaves it.</summary>
    Protected Shared Sub Tutup(ByVal f As Form)
        ' Nested controls are searched as well. A form without PicX is closed directly.
        Dim x = f.Controls.Find("PicX", True)
        If x.Length > 0 Then Klik(x(0)) Else f.Close()
        Application.DoEvents()
    End Sub
End Class

''' <summary>frm14_Duk: a unit's nominative list, its order and its print.</summary>
Public Class DukTests
    Inherits UjiHome

    Private Sub Siapkan3()
        ' The login uses unit G2D and right "0901". G2D01 is created as a second unit, which the
        ' tests treat as G2D's sub-unit.
        MasukSebagai("g2_duk", "197001012000011201", "G2D", "0901")
        BuatUnit("G2D", "Dinas Uji DUK")
        BuatUnit("G2D01", "Bidang Uji DUK")
        ' The LIKE patterns remove only the 1975-born test employees in the G2D units.
        Baca("DELETE FROM dbpns WHERE pns_pnsnip LIKE '19751%' AND pns_unitor LIKE 'G2D%'")
        ' Budi and Andi are in G2D and Citra is in G2D01. Andi has rank '41', type '1' and echelon
        ' '41'; Budi and Citra have rank '33'.
        BuatPegawai("197510012000011001", "Budi", "G2D", New Date(1975, 10, 1), "33", "3")
        BuatPegawai("197510022000011002", "Andi", "G2D", New Date(1975, 10, 2), "41", "1", "41")
        BuatPegawai("197510032000011003", "Citra", "G2D01", New Date(1975, 10, 3), "33", "2")
    End Sub

    <Fact> Public Sub UnitListByRankThenPrint()
        Siapkan3()
        Buka(Menu.lbl14)
        Dim f = SIPINTER.My.MyProject.Forms.frm14_Duk
        Klik(f.btnCari)
        ' Picking G2D re-enables the form and fills in the unit name.
        PilihBantu("G2D")
        Assert.True(f.Enabled)
        Assert.Equal("Dinas Uji DUK", f.tSD1.Text)
        Using j As New Jawab
            Klik(f.btnPar0)
            ' Only Budi and Andi are found, because without the sub-unit box Citra in G2D01 is
            ' left out.
            Assert.Contains(j.Pesan, Function(p) p.Contains("Ditemukan sejumlah 2 pegawai"))
        End Using
        ' Andi comes first because his rank '41' is above Budi's '33'.
        Assert.Equal({"197510022000011002", "197510012000011001"}, Kolom(f.grdDuk, "pns_pnsnip"))
        Klik(f.btnCetak)
        Dim r = Laporan(SIPINTER.My.MyProject.Forms.frmRptDUK, "DataSet1")
        Assert.Equal(2, r.Rows.Count)
        ' The report row for Andi joins the name with the back title, and column f shows his rank
        ' as "IV/a".
        Assert.Equal("Andi, S.E.", r.Rows(0)("b"))
        Assert.Equal("IV/a", r.Rows(0)("f"))
        SIPINTER.My.MyProject.Forms.frmRptDUK.Close()
        Tutup(f)
    End Sub

    <Fact> Public Sub SubUnitsAndOrderByName()
        Siapkan3()
        Buka(Menu.lbl14)
        Dim f = SIPINTER.My.MyProject.Forms.frm14_Duk
        Klik(f.btnCari)
        PilihBantu("G2D")
        ' Checking chk brings in the sub-unit and so Citra. cb0 at index 2 then orders the list by
        ' name: Andi, Budi, Citra.
        f.chk.Checked = True
        f.cb0.SelectedIndex = 2
        Using j As New Jawab
            Klik(f.btnPar0)
        End Using
        Assert.Equal({"197510022000011002", "197510012000011001", "197510032000011003"}, Kolom(f.grdDuk, "pns_pnsnip"))
        ' With cb0 back at index 1 and cb2 at index 3, only Budi remains. Citra has the same rank
        ' but position type '2' instead of '3', and Andi differs from Budi in both.
        f.cb0.SelectedIndex = 1
        f.cb2.SelectedIndex = 3
        Using j As New Jawab
            Klik(f.btnPar0)
        End Using
        Assert.Equal({"197510012000011001"}, Kolom(f.grdDuk, "pns_pnsnip"))
        Tutup(f)
    End Sub

    ''' <summary>The DUK order: higher rank first; within a rank the earlier rank TMT, then the echelon, then longer service.</summary>
    <Fact> Public Sub SeniorityOrder()
        Siapkan3()
        ' All three employees get the same rank, TMT, echelon and service. Each of the next three
        ' updates then changes one key for one person.
        Baca("UPDATE dbpns SET pns_golru = '33', pns_tmtgol = '2015-04-01', pns_kodesl = '99', pns_thnker = '10' WHERE pns_unitor LIKE 'G2D%' AND pns_pnsnip LIKE '19751%'")
        Baca("UPDATE dbpns SET pns_tmtgol = '2014-04-01' WHERE pns_pnsnip = '197510032000011003'")
        Baca("UPDATE dbpns SET pns_kodesl = '41' WHERE pns_pnsnip = '197510012000011001'")
        ' Andi's rank '34' puts him first. Citra comes before Budi because her earlier TMT
        ' (2014-04-01) outranks Budi's echelon '41', so the TMT is compared before the echelon.
        Baca("UPDATE dbpns SET pns_golru = '34' WHERE pns_pnsnip = '197510022000011002'")
        Buka(Menu.lbl14)
        Dim f = SIPINTER.My.MyProject.Forms.frm14_Duk
        Klik(f.btnCari)
        PilihBantu("G2D")
        f.chk.Checked = True
        Using j As New Jawab
            Klik(f.btnPar0)
        End Using
        Assert.Equal({"197510022000011002", "197510032000011003", "197510012000011001"}, Kolom(f.grdDuk, "pns_pnsnip"))
        Tutup(f)
    End Sub

    <Fact> Public Sub NoRightNoScreen()
        ' No rights code is given. The menu entry must show a message containing "kewenangan", and
        ' the screen must stay hidden.
        MasukSebagai("g2_duk0", "197001012000011202", "G2D")
        Using j As New Jawab
            Buka(Menu.lbl14)
            Assert.Contains(j.Pesan, Function(p) p.Contains("kewenangan"))
        End Using
        Assert.False(SIPINTER.My.MyProject.Forms.frm14_Duk.Visible)
    End Sub

    <Fact> Public Sub UnitPrintedWithoutLeadershipTraining()
        Siapkan3()
        ' Training fields and the structural TMT are set to NULL in G2D only. The print must turn
        ' them into empty strings rather than fail.
        Baca("UPDATE dbpns SET pns_latstr = NULL, pns_tgllatstr = NULL, pns_jamlatstr = NULL, pns_tmtstr = NULL WHERE pns_unitor = 'G2D' AND pns_pnsnip LIKE '19751%'")
        Buka(Menu.lbl14)
        Dim f = SIPINTER.My.MyProject.Forms.frm14_Duk
        Klik(f.btnCari)
        PilihBantu("G2D")
        Using j As New Jawab
            Klik(f.btnPar0)
        End Using
        Klik(f.btnCetak)
        Dim r = Laporan(SIPINTER.My.MyProject.Forms.frmRptDUK, "DataSet1")
        Assert.Equal(2, r.Rows.Count)
        ' Columns i, m and n of the first row and column o of the second must all be "".
        Assert.Equal({"", "", "", ""}, {r.Rows(0)("i"), r.Rows(0)("m"), r.Rows(0)("n"), r.Rows(1)("o")})
        SIPINTER.My.MyProject.Forms.frmRptDUK.Close()
        Tutup(f)
    End Sub
End Class

''' <summary>frm15_Pensiun: who reaches retirement age by the chosen month, its print, and deactivation through frmXaktif.</summary>
Public Class PensiunTests
    Inherits UjiHome

    Private Sub Siapkan4()
        ' The login uses right "0903". The delete keeps the logged-in user's own row while
        ' clearing every other employee of G2P.
        MasukSebagai("g2_pen", "197001012000011301", "G2P", "0903")
        BuatUnit("G2P", "Dinas Uji Pensiun")
        Baca("DELETE FROM dbpns WHERE pns_unitor = 'G2P' AND pns_pnsnip <> '197001012000011301'")
        Baca("DELETE FROM jabfun WHERE jbf_kodjab = 'G2J1'")
        ' jabfun G2J1 has jbf_usipen 65, and the fourth employee below holds that position.
        Baca("INSERT INTO jabfun (jbf_kodjab, jbf_namjab, jbf_usipen, jbf_tunjab, jbf_flag) VALUES ('G2J1', 'Analis Uji', 65, 0, '1')")
        ' Pelaksana (58): one day past on 2026-06-01, and exactly 58 that day.
        BuatPegawai("196805312000011001", "Lewat", "G2P", New Date(1968, 5, 31), "33", "3")
        ' Pas turns exactly 58 on 2026-06-01, so he is not strictly past the age and is not
        ' listed.
        BuatPegawai("196806012000011002", "Pas", "G2P", New Date(1968, 6, 1), "33", "3")
        ' Echelon II (60): 59 years old.
        BuatPegawai("196701152000011003", "Eselon", "G2P", New Date(1967, 1, 15), "41", "1", "21")
        ' JFT with its own age (65): 65 years and some months.
        BuatPegawai("196103102000011004", "Fungsional", "G2P", New Date(1961, 3, 10), "41", "2", "88", "G2J1")
    End Sub

    ''' <summary>
    ''' Tampil opens the screen, picks G2P, sets a mid-month date and shows the list, with any
    ''' messages taken by Jawab.
    ''' </summary>
    Private Function Tampil() As frm15_Pensiun
        Buka(Menu.lbl15)
        Dim f = SIPINTER.My.MyProject.Forms.frm15_Pensiun
        Klik(f.btnCari)
        PilihBantu("G2P")
        ' RetirementAgeCutOff shows that the form moves this date to 2026-06-01, the first of the
        ' month.
        f.dt0.Value = New Date(2026, 6, 17)
        Using j As New Jawab
            Klik(f.btnTampil)
        End Using
        Return f
    End Function

    ''' <summary>The cut-off: strictly past the age (58, 60 for echelon II, the JFT's own), TMT the first of the next month.</summary>
    <Fact> Public Sub RetirementAgeCutOff()
        Siapkan4()
        Dim f = Tampil()
        Assert.Equal(New Date(2026, 6, 1), f.dt0.Value.Date)
        ' Lewat turns 58 on 2026-05-31, so he is past it on June 1 and his TMT is 01-06-2026. Pas
        ' is exactly 58 and Eselon is 59, under 60, so both are left out. Fungsional turns 65 on
        ' 2026-03-10, giving the first of the next month, 01-04-2026.
        Assert.Equal({"196103102000011004", "196805312000011001"}, Kolom(f.grdPensiun, "a"))
        Assert.Equal({"01-04-2026", "01-06-2026"}, Kolom(f.grdPensiun, "k"))
        Tutup(f)
    End Sub

    ''' <summary>A JFT whose position has no jabfun row takes the general age of 58.</summary>
    <Fact> Public Sub JftWithoutPositionRowTakesGeneralAge()
        Siapkan4()
        ' G2JX has no jabfun row. Born 1967-03-10, he turns 58 on 2025-03-10, which gives TMT
        ' 01-04-2025.
        BuatPegawai("196703102000011005", "Tanpa Jabfun", "G2P", New Date(1967, 3, 10), "41", "2", "88", "G2JX")
        Dim f = Tampil()
        ' His row is found by index because the test does not assert where he falls in the order.
        Dim i = Kolom(f.grdPensiun, "a").IndexOf("196703102000011005")
        Assert.Equal("01-04-2025", Kolom(f.grdPensiun, "k")(i))
        Tutup(f)
    End Sub

    <Fact> Public Sub ListPrinted()
        Siapkan4()
        Dim f = Tampil()
        Klik(f.btnCetak)
        Dim r = Laporan(SIPINTER.My.MyProject.Forms.frmRptPensiun, "DataSet1")
        ' The same two employees are printed. Row 1 is Lewat, with the unit name in e and a 2026
        ' date in l.
        Assert.Equal(2, r.Rows.Count)
        Assert.Equal("Lewat, S.E.", r.Rows(1)("b"))
        Assert.Equal("Dinas Uji Pensiun", r.Rows(1)("e"))
        Assert.Contains("2026", CStr(r.Rows(1)("l")))
        SIPINTER.My.MyProject.Forms.frmRptPensiun.Close()
        Tutup(f)
    End Sub

    <Fact> Public Sub UnitPickedWithF1()
        Siapkan4()
        Buka(Menu.lbl15)
        Dim f = SIPINTER.My.MyProject.Forms.frm15_Pensiun
        ' OnKeyDown is protected, so reflection raises it to deliver F1 to t1. The lookup this
        ' opens then fills t0 with the picked unit.
        f.t1.GetType.GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.t1, {New KeyEventArgs(Keys.F1)})
        PilihBantu("G2P")
        Assert.True(f.Enabled)
        Assert.Equal("G2P", f.t0.Text)
        Tutup(f)
    End Sub

    <Fact> Public Sub DeactivatedThroughXaktif()
        Siapkan4()
        Baca("DELETE FROM instansi WHERE ins_inskod = 'G2I'")
        ' The instansi row is inserted by column position: code, then name.
        Baca("INSERT INTO instansi VALUES ('G2I', 'Instansi Uji')")
        Dim f = Tampil()
        Using j As New Jawab
            ' Row 1 is Lewat, the second entry in the list. CurrentCell is set before the
            ' double-click, so the handler reads that row.
            f.grdPensiun.CurrentCell = f.grdPensiun.Item(0, 1)
            ' The protected OnDoubleClick, reached through reflection, opens frmXaktif for the
            ' current row.
            f.grdPensiun.GetType.GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.grdPensiun, {EventArgs.Empty})
            Application.DoEvents()
            Dim x = SIPINTER.My.MyProject.Forms.frmXaktif
            Assert.Contains("196805312000011001", x.lblNam.Text)
            ' "Pensiun" is the default. Choosing "Pindah Instansi" shows txt0 for the agency code,
            ' and F1 there opens its lookup.
            Assert.Equal("Pensiun", x.cmb.Text)
            x.cmb.Text = "Pindah Instansi"
            Assert.True(x.txt0.Visible)
            x.txt0.GetType.GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(x.txt0, {New KeyEventArgs(Keys.F1)})
            PilihBantu("G2I")
            Assert.Equal("Instansi Uji", x.txt1.Text)
            x.txt2.Text = "800/G2/2026"
            x.dt0.Value = New Date(2026, 6, 1)
            x.dt1.Value = New Date(2026, 5, 20)
            ' btSimpan must show no message, and the pension screen must be enabled again
            ' afterwards.
            Klik(x.btSimpan)
            Assert.Empty(j.Pesan)
        End Using
        Assert.True(f.Enabled)
        Dim r = Baca("SELECT pns_kedhuk, pns_insduk, pns_skpen, pns_tmtpen, pns_tglskpen, pns_updtby FROM dbpns WHERE pns_pnsnip = '196805312000011001'").Rows(0)
        ' This choice stores pns_kedhuk "13", along with the agency, the decree, both dates and
        ' the login id.
        Assert.Equal("13", r("pns_kedhuk"))
        Assert.Equal("G2I", r("pns_insduk"))
        Assert.Equal("800/G2/2026", r("pns_skpen"))
        Assert.Equal(New Date(2026, 6, 1), r("pns_tmtpen"))
        Assert.Equal(New Date(2026, 5, 20), r("pns_tglskpen"))
        Assert.Equal("g2_pen", r("pns_updtby"))
        Tutup(f)
    End Sub

    <Fact> Public Sub XaktifOpensWithoutPensionDecree()
        Siapkan4()
        Baca("DELETE FROM instansi WHERE ins_inskod = 'G2I'")
        Baca("INSERT INTO instansi VALUES ('G2I', 'Instansi Uji')")
        ' With pns_insduk already set, frmXaktif opens showing that agency and its name, and txt2
        ' is empty.
        Baca("UPDATE dbpns SET pns_insduk = 'G2I' WHERE pns_pnsnip = '196805312000011001'")
        Dim f = Tampil()
        f.grdPensiun.CurrentCell = f.grdPensiun.Item(0, 1)
        f.grdPensiun.GetType.GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.grdPensiun, {EventArgs.Empty})
        Application.DoEvents()
        Dim x = SIPINTER.My.MyProject.Forms.frmXaktif
        Assert.Equal({"G2I", "Instansi Uji", ""}, {x.txt0.Text, x.txt1.Text, x.txt2.Text})
        x.Close()
        Tutup(f)
    End Sub

    ''' <summary>frm22_Pensiun's pension form for a retiree without a photo file: the blank picture is saved, the form opens.</summary>
    <Fact> Public Sub PensionFormPrintedWithoutPhoto()
        Const Nip As String = "196607072000011901"
        ' The login uses unit G2R and right "0208".
        MasukSebagai("h1_pen", "198301012006041901", "G2R", "0208")
        BuatUnit("G2R", "Dinas Uji Foto")
        BuatPegawai(Nip, "Tanpa Foto", "G2R", New Date(1966, 7, 7), "33", "3")
        Baca("DELETE FROM lokasi WHERE lok_nokel = 'G2L3'")
        Baca("INSERT INTO lokasi (lok_nokel, lok_nmkel, lok_nmkec, lok_nmkab, lok_noprop) VALUES ('G2L3', 'Desa Foto', 'Kecamatan Foto', 'Kabupaten Foto', '33')")
        ' The address village and one education row give the employee the data the form prints.
        ' Earlier G2R proposals in mts_usul are removed.
        Baca("UPDATE dbpns SET pns_kodalm = 'G2L3' WHERE pns_pnsnip = @p0", Nip)
        Baca("DELETE FROM rwpendik WHERE dik_pnsnip = @p0", Nip)
        Baca("INSERT INTO rwpendik (dik_pnsnip, dik_tktdik, dik_dikkod, dik_thnlls) VALUES (@p0, '40', '4000', '1993')", Nip)
        Baca("DELETE FROM mts_usul WHERE usul_idunitor = 'G2R'")
        ' Jawab(DialogResult.Yes) answers any question asked along the way. No photo file is
        ' written for this NIP.
        Using j As New Jawab(DialogResult.Yes)
            Buka(Menu.lbl22)
            Dim f = SIPINTER.My.MyProject.Forms.frm22_Pensiun
            Klik(f.BtnT)
            f.txt1.Text = "H1/PEN/1"
            f.cb0.SelectedValue = "0901"
            Klik(f.BtnS)
            Klik(f.btnUt)
            f.txtU1.Text = Nip
            Klik(f.btnUr)
            Klik(f.btnUc)
            ' After the print, FixFoto is False and the report row shows the name with its back
            ' title.
            Assert.False(FixFoto)
            Dim r = SIPINTER.My.MyProject.Forms.fRptUsulPensiun
            Assert.Equal("Tanpa Foto, S.E.", GridLaporan(r.ReportViewer1, "DataSet1").Rows(0).Cells("c").Value)
            r.Close()
            Tutup(f)
        End Using
    End Sub
End Class

''' <summary>frm16_IPP with frptIPPrekap: the IPP recap by NIP, unit and position type, the name filter and the print.</summary>
Public Class IppTests
    Inherits UjiHome

    Private Sub Siapkan5()
        ' The login uses right "0119" and unit G2Q. Cleanup works by unit and by the 19800 NIP
        ' prefix.
        MasukSebagai("g2_ipp", "197001012000011401", "G2Q", "0119")
        BuatUnit("G2Q", "Dinas Uji IPP")
        Baca("DELETE FROM dbpns WHERE pns_unitor = 'G2Q' AND pns_pnsnip <> '197001012000011401'")
        Baca("DELETE FROM rwdiklattek WHERE lat_nip LIKE '19800%'")
        Baca("DELETE FROM skp_tabskp WHERE tab_nip LIKE '19800%'")
        Baca("DELETE FROM rwdisiplin WHERE hd_pnsnip LIKE '19800%'")
        ' A head of section with S-2, leadership training IV, 24 hours of technical training, a
        ' seminar and an SKP of 92 in 2018, no penalty.
        BuatPegawai("198001012005011001", "Kepala", "G2Q", New Date(1980, 1, 1), "34", "1", "41")
        ' The head gets education code '4500' and latstr '4'.
        Baca("UPDATE dbpns SET pns_penddk = '4500', pns_latstr = '4' WHERE pns_pnsnip = '198001012005011001'")
        Baca("INSERT INTO rwdiklattek (lat_nip, lat_jns, lat_namlat, lat_jam, lat_tglsttp) VALUES ('198001012005011001', 'Teknis', 'Uji', 24, '2018-03-01'), ('198001012005011001', 'Seminar', 'Uji', 4, '2018-05-01')")
        Baca("INSERT INTO skp_tabskp (tab_nip, tab_periodth, tab_npk) VALUES ('198001012005011001', 2018, 92)")
        ' A clerk with S-1, nothing else, and a heavy penalty in 2016.
        BuatPegawai("198002022005011002", "Pelaksana", "G2Q", New Date(1980, 2, 2), "32", "3")
        ' The clerk gets a single penalty of type '7', dated 2016-02-01.
        Baca("INSERT INTO rwdisiplin (hd_pnsnip, hd_jnshuk, hd_tmthuk) VALUES ('198002022005011002', '7', '2016-02-01')")
    End Sub

    Private Function Tampil(Optional ByVal jns As String = "Semua") As frm16_IPP
        Buka(Menu.lbl16)
        Dim f = SIPINTER.My.MyProject.Forms.frm16_IPP
        ' When the screen opens, tC1 already holds the login's unit G2Q.
        Assert.Equal("G2Q", f.tC1.Text)
        f.cmbJns.Text = jns
        Klik(f.btnTampil0)
        Return f
    End Function

    ''' <summary>The weighting: the seven bobot_* scores summed per row, the category of the sum, the mean over the rows.</summary>
    <Fact> Public Sub IppWeighting()
        Siapkan5()
        Dim f = Tampil()
        Assert.Equal({"198001012005011001", "198002022005011002"}, Kolom(f.DGV0, 0))
        ' Range(5, 7) covers columns 5 to 11, the seven scores. Row 0 gives 20+15+0+5+5+30+5 = 80,
        ' and row 1 has only 15.
        Assert.Equal({"20", "15", "0", "5", "5", "30", "5"}, Enumerable.Range(5, 7).Select(Function(k) CDec(f.DGV0.Item(k, 0).Value).ToString("0")).ToArray)
        Assert.Equal({"15", "0", "0", "0", "0", "0", "0"}, Enumerable.Range(5, 7).Select(Function(k) CDec(f.DGV0.Item(k, 1).Value).ToString("0")).ToArray)
        ' Column 12 holds the sum and column 13 its category: 80 is "Sedang" and 15 is "Sangat
        ' Rendah".
        Assert.Equal({"80", "15"}, Kolom(f.DGV0, 12).Select(Function(s) CDec(s).ToString("0")).ToArray)
        Assert.Equal({"Sedang", "Sangat Rendah"}, Kolom(f.DGV0, 13))
        ' The mean is (80 + 15) / 2 = 47.5. Replacing "," with "." keeps the assert independent of
        ' the culture's decimal separator.
        Assert.Equal("Skor : 47.5 dari 2 PNS", f.lblSkor.Text.Replace(",", "."))
        Tutup(f)
    End Sub

    <Fact> Public Sub ByNipAndByPositionType()
        Siapkan5()
        ' "Pelaksana" leaves only the clerk. A NIP in tC0 then narrows "Semua" to the head alone.
        Dim f = Tampil("Pelaksana")
        Assert.Equal({"198002022005011002"}, Kolom(f.DGV0, 0))
        f.cmbJns.Text = "Semua"
        f.tC0.Text = "198001012005011001"
        Klik(f.btnTampil0)
        Assert.Equal({"198001012005011001"}, Kolom(f.DGV0, 0))
        Tutup(f)
    End Sub

    <Fact> Public Sub SearchWithoutRowsEmptiesTheGrid()
        Siapkan5()
        Dim f = Tampil()
        f.tC0.Text = "199901012020011999"
        Klik(f.btnTampil0)
        ' An unknown NIP gives an empty grid and an empty lblSkor, with no mean computed over zero
        ' rows.
        Assert.Equal(0, f.DGV0.RowCount)
        Assert.Equal("", f.lblSkor.Text)
        Tutup(f)
    End Sub

    <Fact> Public Sub AdminPicksUnitOrTakesAll()
        Siapkan5()
        BuatUnit("G2Q01", "UPT Uji IPP")
        Baca("UPDATE dbpns SET pns_unitor = 'G2Q01' WHERE pns_pnsnip = '198002022005011002'")
        ' The clerk moves to sub-unit G2Q01, and an otoritas row gives g2_ipp code '011901'.
        Baca("INSERT INTO otoritas (operator, kdotoritas, otoritas) VALUES ('g2_ipp', '011901', 'Y')")
        Dim f = Tampil()
        ' The first view covers only G2Q, so only the head is shown.
        Assert.Equal({"198001012005011001"}, Kolom(f.DGV0, 0))
        Klik(f.btnC0)
        PilihBantu("G2Q")
        ' Checking chkUPT after picking G2Q brings the clerk in from the sub-unit.
        f.chkUPT.Checked = True
        Klik(f.btnTampil0)
        Assert.Equal({"198001012005011001", "198002022005011002"}, Kolom(f.DGV0, 0))
        Using j As New Jawab(DialogResult.Yes)
            ' Button1 runs with the answer Yes. Other employees may appear too, so only a lower
            ' bound is asserted.
            Klik(f.Button1)
        End Using
        Assert.True(f.DGV0.RowCount >= 2)
        Assert.Contains("198002022005011002", Kolom(f.DGV0, 0))
        Tutup(f)
    End Sub

    <Fact> Public Sub RecapPrintedThenFiltered()
        Siapkan5()
        Dim f = Tampil()
        Klik(f.btnCetak)
        Dim r = Laporan(SIPINTER.My.MyProject.Forms.frptIPPrekap, "DataSet1")
        Assert.Equal(2, r.Rows.Count)
        Assert.Equal("198002022005011002", r.Rows(1)("b"))
        Assert.Equal("Dinas Uji IPP", r.Rows(1)("e"))
        ' The printed row 0 has g = 25. Row 1 has j = 15 and category "Sangat Rendah", with the
        ' NIP in b and the unit name in e.
        Assert.Equal("25", CDec(r.Rows(0)("g")).ToString("0"))
        Assert.Equal("15", CDec(r.Rows(1)("j")).ToString("0"))
        Assert.Equal("Sangat Rendah", r.Rows(1)("k"))
        SIPINTER.My.MyProject.Forms.frptIPPrekap.Close()
        ' Typing part of a name into TC3 filters the grid straight away, with no button click.
        f.TC3.Text = "Pelak"
        Assert.Equal({"198002022005011002"}, Kolom(f.DGV0, 0))
        Tutup(f)
    End Sub

    <Fact> Public Sub RecapPrintedWithApostropheInName()
        Siapkan5()
        ' Inside an SQL literal, '' stores one apostrophe, so the name becomes MUHAMMAD MA'RUF.
        Baca("UPDATE dbpns SET pns_pnsnam = 'MUHAMMAD MA''RUF' WHERE pns_pnsnip = '198001012005011001'")
        Dim f = Tampil()
        Klik(f.btnCetak)
        Dim r = Laporan(SIPINTER.My.MyProject.Forms.frptIPPrekap, "DataSet1")
        ' Both rows must still be printed in order, with the name intact in c.
        Assert.Equal({"198001012005011001", "198002022005011002"}, r.Rows.Cast(Of DataRow).Select(Function(x) CStr(x("b"))).ToArray)
        Assert.Contains("MUHAMMAD MA'RUF", CStr(r.Rows(0)("c")))
        SIPINTER.My.MyProject.Forms.frptIPPrekap.Close()
        Tutup(f)
    End Sub
End Class

''' <summary>frm12_Keluarga: the user's parents, spouses and children.</summary>
Public Class KeluargaTests
    Inherits UjiHome

    ''' <summary>
    ''' This is the logged-in user's own NIP, and the screen shows his family.
    ''' </summary>
    Private Const Nip As String = "197001012000011501"

    Private Function Buka12() As frm12_Keluarga
        ' The login has no rights code. His family rows are cleared, and birthplace 3399 and
        ' village G2L1 are set up for the lookups. The screen opens inside Jawab so its messages
        ' are taken.
        MasukSebagai("g2_kel", Nip, "G2K")
        Baca("DELETE FROM ortu WHERE par_pnsnip = @p0", Nip)
        Baca("DELETE FROM istri WHERE si_pnsnip = @p0", Nip)
        Baca("DELETE FROM anak WHERE ank_pnsnip = @p0", Nip)
        Baca("DELETE FROM kablahir WHERE lhr_kodkab = '3399'")
        Baca("INSERT INTO kablahir VALUES ('3399', 'KOTA UJI')")
        Baca("DELETE FROM lokasi WHERE lok_nokel = 'G2L1'")
        Baca("INSERT INTO lokasi (lok_nokel, lok_nmkel, lok_nmkec, lok_nmkab, lok_noprop) VALUES ('G2L1', 'Desa Uji', 'Kecamatan Uji', 'Kabupaten Uji', '33')")
        Using j As New Jawab
            Buka(Menu.lbl12)
        End Using
        Return SIPINTER.My.MyProject.Forms.frm12_Keluarga
    End Function

    <Fact> Public Sub ParentsEditedWithPickedPlaces()
        Dim f = Buka12()
        ' The parents were deleted above, yet AYAH and IBU rows now exist in par_id order, so
        ' opening the screen created them.
        Assert.Equal({"AYAH", "IBU"}, Baca("SELECT par_sex FROM ortu WHERE par_pnsnip = @p0 ORDER BY par_id", Nip).Rows.Cast(Of DataRow).Select(Function(x) CStr(x(0))).ToArray)
        Klik(f.btnPar0)
        f.tPar2.Text = "Siti Uji"
        f.cbPar0.Text = "PETANI"
        f.cbPar2.Text = "HIDUP"
        f.dtPar.Value = New Date(1950, 7, 8)
        ' btnPar4 picks the village and fills tPar7, btnPar3 picks the birthplace, and btnPar1
        ' saves the IBU row.
        Klik(f.btnPar4)
        PilihBantu("G2L1")
        Klik(f.btnPar3)
        PilihBantu("3399")
        Assert.Equal("Kecamatan Uji", f.tPar7.Text)
        Klik(f.btnPar1)
        Dim r = Baca("SELECT par_nam, par_sex, par_pekerjaan, par_lok, par_tmplhr, par_tgllhr, par_stat FROM ortu WHERE par_pnsnip = @p0 AND par_sex = 'IBU'", Nip).Rows(0)
        ' The date is formatted so that any time part of the stored value does not matter.
        Assert.Equal({"Siti Uji", "IBU", "PETANI", "G2L1", "3399", "1950-07-08", "HIDUP"}, {r(0), r(1), r(2), r(3), r(4), CDate(r(5)).ToString("yyyy-MM-dd"), r(6)})
        Assert.Equal("KOTA UJI", f.tPar3.Text)
        ' After another edit, btnPar2 puts the saved name back into the field.
        Klik(f.btnPar0)
        f.tPar2.Text = "Batal"
        Klik(f.btnPar2)
        Assert.Equal("Siti Uji", f.tPar2.Text)
        Tutup(f)
    End Sub

    <Fact> Public Sub SpouseAddedEditedDeleted()
        Dim f = Buka12()
        Klik(f.bI0)
        f.tIs2.Text = "Rina Uji"
        ' KTP, position "1", marriage number, job and both dates are filled, and chkIstri is
        ' checked. Bi5 picks birthplace 3399.
        f.tIs4.Text = "3399000000000001"
        f.tIs5.Text = "1"
        f.tIs6.Text = "NIKAH/01"
        f.cbI0.Text = "SWASTA"
        f.dtI0.Value = New Date(1975, 2, 3)
        f.dtI1.Value = New Date(2000, 4, 5)
        f.chkIstri.Checked = True
        Klik(f.Bi5)
        PilihBantu("3399")
        Using j As New Jawab
            ' The save must show no message.
            Klik(f.bI2)
            Assert.Empty(j.Pesan)
        End Using
        Dim r = Baca("SELECT si_namasi, si_posisi, si_kablhr, si_tgllhr, si_pen, si_job FROM istri WHERE si_pnsnip = @p0", Nip)
        Assert.Equal(1, r.Rows.Count)
        ' tIs5 "1" goes to si_posisi, and the checked chkIstri stores si_pen as "1".
        Assert.Equal({"Rina Uji", "1", "3399", "1975-02-03", "1", "SWASTA"}, {r.Rows(0)(0), r.Rows(0)(1).ToString, r.Rows(0)(2), CDate(r.Rows(0)(3)).ToString("yyyy-MM-dd"), r.Rows(0)(4), r.Rows(0)(5)})
        Assert.Equal("Rina Uji", f.tIs2.Text)
        Assert.True(f.chkIstri.Checked)
        Klik(f.bI1)
        f.tIs2.Text = "Rina Ujian"
        ' Unchecking chkIstri stores si_pen as "".
        f.chkIstri.Checked = False
        Using j As New Jawab
            Klik(f.bI2)
        End Using
        r = Baca("SELECT si_namasi, si_pen FROM istri WHERE si_pnsnip = @p0", Nip)
        Assert.Equal({"Rina Ujian", ""}, {r.Rows(0)(0), r.Rows(0)(1)})
        Klik(f.bI1)
        f.tIs2.Text = "Batal"
        Using j As New Jawab
            ' bI3 restores the saved name in place of the edit.
            Klik(f.bI3)
        End Using
        Assert.Equal("Rina Ujian", f.tIs2.Text)
        Using j As New Jawab(DialogResult.OK)
            ' The delete is answered OK and must leave no rows.
            Klik(f.bI4)
        End Using
        Assert.Equal(0, Baca("SELECT * FROM istri WHERE si_pnsnip = @p0", Nip).Rows.Count)
        Tutup(f)
    End Sub

    <Fact> Public Sub ChildAddedEditedDeleted()
        ' No spouse exists when the screen opens. One is inserted afterwards, and Buka12Lagi,
        ' which clears nothing, reopens the screen so it reads that spouse.
        Baca("DELETE FROM istri WHERE si_pnsnip = @p0", Nip)
        Dim f = Buka12()
        Baca("INSERT INTO istri (si_pnsnip, si_namasi, si_posisi, si_iznrai) VALUES (@p0, 'Ibu Uji', 1, '')", Nip)
        Tutup(f)
        f = Buka12Lagi()
        Klik(f.bA0)
        f.tAnak0.Text = "Anak Uji"
        ' Choosing the first spouse stores ank_istri as "1".
        f.cAnak0.SelectedIndex = 0
        f.cAnak1.Text = "Perempuan"
        f.cAnak2.SelectedIndex = 0
        f.cAnak3.Text = "SD"
        f.cAnak4.Text = "PELAJAR"
        f.tAnak4.Text = "1"
        f.dAnak.Value = New Date(2010, 9, 10)
        f.chkAnak.Checked = True
        Klik(f.bA5)
        PilihBantu("3399")
        Klik(f.bA2)
        Dim r = Baca("SELECT ank_anknam, ank_istri, ank_temlhr, ank_tgllhr, ank_anksex, ank_status, ank_pnddk, ank_job, ank_pen FROM anak WHERE ank_pnsnip = @p0", Nip)
        Assert.Equal(1, r.Rows.Count)
        ' "Perempuan" is stored as "P", and the checked chkAnak gives ank_pen "1".
        Assert.Equal({"Anak Uji", "1", "3399", "2010-09-10", "P", "1", "SD", "PELAJAR", "1"},
                     {r.Rows(0)(0), r.Rows(0)(1).ToString, r.Rows(0)(2), CDate(r.Rows(0)(3)).ToString("yyyy-MM-dd"), r.Rows(0)(4), r.Rows(0)(5), r.Rows(0)(6), r.Rows(0)(7), r.Rows(0)(8)})
        Assert.Equal("Jumlah Anak : 1", f.lblAnak.Text)
        Klik(f.bA1)
        f.tAnak0.Text = "Anak Ujian"
        f.chkAnak.Checked = False
        Klik(f.bA2)
        r = Baca("SELECT ank_anknam, ank_pen, ank_temlhr FROM anak WHERE ank_pnsnip = @p0", Nip)
        ' The edit keeps birthplace 3399, and unchecking chkAnak clears ank_pen.
        Assert.Equal({"Anak Ujian", "", "3399"}, {r.Rows(0)(0), r.Rows(0)(1), r.Rows(0)(2)})
        Using j As New Jawab(DialogResult.OK)
            Klik(f.bA4)
        End Using
        Assert.Equal(0, Baca("SELECT * FROM anak WHERE ank_pnsnip = @p0", Nip).Rows.Count)
        ' The label falls back to this text once no child is left.
        Assert.Equal("Data Anak Tidak ada!", f.lblAnak.Text)
        Tutup(f)
    End Sub

    <Fact> Public Sub SpouseWithNullFieldsShownEmptied()
        Dim f = Buka12()
        ' Ibu Satu has every field filled, including si_iznrai ''. Ibu Dua has most fields NULL,
        ' including si_iznrai.
        Baca("INSERT INTO istri (si_pnsnip, si_namasi, si_ktp, si_posisi, si_job, si_kablhr, si_tgllhr, si_iznrai) VALUES (@p0, 'Ibu Satu', '3399000000000001', 1, 'SWASTA', '3399', '1975-02-03', '')", Nip)
        Baca("INSERT INTO istri (si_pnsnip, si_namasi, si_posisi, si_iznrai) VALUES (@p0, 'Ibu Dua', 2, NULL)", Nip)
        Tutup(f)
        f = Buka12Lagi()
        ' The screen opens showing Ibu Dua.
        Assert.Equal({"Ibu Dua", "Suami/Istri"}, {f.tIs2.Text, f.cbI1.Text})
        ' SelKlik raises OnCellContentClick on column 2 of the row. Editing and then cancelling
        ' must refill the fields from Ibu Dua's own row, leaving empty whatever she lacks.
        SelKlik(f.grdIstri, 2, 0, "OnCellContentClick")
        Klik(f.bI1)
        Klik(f.bI3)
        Assert.Equal({"Ibu Dua", "", "", ""}, {f.tIs2.Text, f.tIs4.Text, f.cbI0.Text, f.tKabLhr.Text})
        Assert.NotEqual(New Date(1975, 2, 3), f.dtI0.Value.Date)
        SelKlik(f.grdIstri, 2, 0, "OnCellContentClick")
        ' Moving from row 0 to row 1 must leave none of Ibu Satu's values in the fields.
        SelKlik(f.grdIstri, 2, 1, "OnCellContentClick")
        Assert.Equal({"Ibu Dua", "", "", ""}, {f.tIs2.Text, f.tIs4.Text, f.cbI0.Text, f.tKabLhr.Text})
        Klik(f.bI1)
        ' Saving Ibu Dua stores an empty KTP and not Ibu Satu's birth date.
        Klik(f.bI2)
        Dim r = Baca("SELECT si_ktp, si_tgllhr FROM istri WHERE si_pnsnip = @p0 AND si_posisi = 2", Nip).Rows(0)
        Assert.Equal("", r(0))
        Assert.NotEqual(New Date(1975, 2, 3), CDate(r(1)))
        Tutup(f)
    End Sub

    <Fact> Public Sub ParentShownWithoutTheOtherParentsValues()
        Dim f = Buka12()
        ' The first parent row is selected, edited and saved.
        SelKlik(f.grdPar, 2, 0, "OnCellContentClick")
        Klik(f.btnPar0)
        f.tPar2.Text = "Budi Uji"
        f.tPar5.Text = "3399000000000002"
        f.dtPar.Value = New Date(1945, 1, 2)
        Klik(f.btnPar1)
        ' After the save the form shows IBU with an empty name and KTP. None of the values just
        ' typed carry over, including the 1945-01-02 date.
        Assert.Equal({"IBU", "", ""}, {f.cbPar1.Text, f.tPar2.Text, f.tPar5.Text})
        Assert.NotEqual(New Date(1945, 1, 2), f.dtPar.Value.Date)
        SelKlik(f.grdPar, 2, 0, "OnCellContentClick")
        ' Switching between the two rows must not bring the typed date back either.
        SelKlik(f.grdPar, 2, 1, "OnCellContentClick")
        Assert.NotEqual(New Date(1945, 1, 2), f.dtPar.Value.Date)
        Tutup(f)
    End Sub

    ''' <summary>
    ''' Buka12Lagi reopens the screen without clearing anything, so rows inserted after Buka12 are
    ''' read.
    ''' </summary>
    Private Function Buka12Lagi() As frm12_Keluarga
        Using j As New Jawab
            Buka(Menu.lbl12)
        End Using
        Return SIPINTER.My.MyProject.Forms.frm12_Keluarga
    End Function
End Class

''' <summary>frm11_Personal: the user's own record, its charts, the other fields saved, the prints.</summary>
Public Class PersonalTests
    Inherits UjiHome

    Private Const Nip As String = "197203042000031601"

    Private Function Buka11() As frm11_Personal
        MasukSebagai("g2_per", Nip, "50401")
        ' The user's own row is reset, so the edits in OtherFieldsSavedWithPickedVillage are real
        ' changes. His penalties are cleared, and village G2L2 is set up for the lookup.
        Baca("UPDATE dbpns SET pns_temlhr = '0001', pns_pnsagm = '1', pns_penddk = '4000', pns_tktdik = '40', pns_unitor = '50401', pns_pnssex = 'L', pns_stswin = '0', pns_thnker = 12, pns_blnker = 3 WHERE pns_pnsnip = @p0", Nip)
        Baca("DELETE FROM rwdisiplin WHERE hd_pnsnip = @p0", Nip)
        Baca("DELETE FROM lokasi WHERE lok_nokel = 'G2L2'")
        Baca("INSERT INTO lokasi (lok_nokel, lok_nmkel, lok_nmkec, lok_nmkab, lok_noprop) VALUES ('G2L2', 'Desa Personal', 'Kecamatan Personal', 'Kabupaten Personal', '33')")
        Using j As New Jawab
            Buka(Menu.lbl11)
        End Using
        Return SIPINTER.My.MyProject.Forms.frm11_Personal
    End Function

    <Fact> Public Sub OwnProfileShown()
        Dim f = Buka11()
        Assert.Equal(Nip, f.txt0.Text)
        ' txt3 holds the user's name, which for this login contains "Penguji g2_per".
        Assert.Contains("Penguji g2_per", f.txt3.Text)
        Assert.Equal("PNS", f.txtStatPeg.Text)
        ' pns_pnssex 'L' is shown as "Laki-laki".
        Assert.Equal("Laki-laki", f.txtSex.Text)
        Tutup(f)
    End Sub

    <Fact> Public Sub OtherFieldsSavedWithPickedVillage()
        Dim f = Buka11()
        Klik(f.BtnUbah)
        ' cb09 at index 1 is stored as pns_stswin "1" and cb10 at index 2 as pns_pnsagm "3". The
        ' child count is 2, the blood group is O, and the village lookup also fills txt16.
        f.cb09.SelectedIndex = 1
        f.cb10.SelectedIndex = 2
        f.txt12.Text = "2"
        f.txt13.Text = "O"
        f.txt14.Text = "Jl. Uji 1"
        Klik(f.btnCariDs)
        PilihBantu("G2L2")
        Assert.Equal("Kecamatan Personal", f.txt16.Text)
        Using j As New Jawab
            Klik(f.BtnSimpan)
            Assert.Contains(j.Pesan, Function(p) p.Contains("tersimpan"))
        End Using
        Dim r = Baca("SELECT pns_stswin, pns_pnsagm, pns_jmlank, pns_goldar, pns_alamat, pns_kodalm, pns_updtby FROM dbpns WHERE pns_pnsnip = @p0", Nip).Rows(0)
        Assert.Equal({"1", "3", "2", "O", "Jl. Uji 1", "G2L2", "g2_per"}, {r(0), r(1), r(2).ToString, r(3), r(4), r(5), r(6)})
        ' After the save, the address is read-only again.
        Assert.True(f.txt14.ReadOnly)
        Tutup(f)
    End Sub

    <Fact> Public Sub DrhPrinted()
        Dim f = Buka11()
        Klik(f.lblCetakDRH)
        Dim r = Laporan(SIPINTER.My.MyProject.Forms.frmRptDRH, "DataSet1")
        ' The DRH has one row, and the NIP appears somewhere in it.
        Assert.Equal(1, r.Rows.Count)
        Assert.Contains(Nip, String.Join("|", r.Rows(0).ItemArray.Select(Function(x) x.ToString)))
        SIPINTER.My.MyProject.Forms.frmRptDRH.Close()
        Tutup(f)
    End Sub

    ''' <summary>A name with an apostrophe reaches the DRH print as typed.</summary>
    <Fact> Public Sub DrhPrintedForNameWithApostrophe()
        Dim f = Buka11()
        ' txt3 is changed directly, and the print takes the text from the field, apostrophe
        ' included, into column a.
        f.txt3.Text = "Penguji Ma'ruf"
        Klik(f.lblCetakDRH)
        Assert.Equal("Penguji Ma'ruf", Laporan(SIPINTER.My.MyProject.Forms.frmRptDRH, "DataSet1").Rows(0)("a"))
        SIPINTER.My.MyProject.Forms.frmRptDRH.Close()
        Tutup(f)
    End Sub

    <Fact> Public Sub NoPenaltyStatementOnlyWithoutHeavyPenalty()
        ' The head row is replaced with this user's NIP in b. The report row must show it in h and
        ' the head's name "Kepala Uji" in b.
        Baca("DELETE FROM kepala_pd_plt WHERE nminsduk = 'Badan Kepegawaian Daerah'")
        Baca("INSERT INTO kepala_pd_plt (a, b, c, d, nminsduk) VALUES ('504', @p0, 'Kepala Uji', 'Kepala Badan', 'Badan Kepegawaian Daerah')", Nip)
        Dim f = Buka11()
        Klik(f.Button1)
        Dim r = Laporan(SIPINTER.My.MyProject.Forms.fRptSuperHukdis, "DataSet1")
        Assert.Equal(1, r.Rows.Count)
        Assert.Equal(Nip, r.Rows(0)("h"))
        Assert.Equal("Kepala Uji", r.Rows(0)("b"))
        SIPINTER.My.MyProject.Forms.fRptSuperHukdis.Close()
        ' After a type '4' penalty is stored, the second click is refused with a message instead
        ' of printing.
        Baca("INSERT INTO rwdisiplin (hd_pnsnip, hd_jnshuk, hd_tmthuk) VALUES (@p0, '4', '2020-01-02')", Nip)
        Using j As New Jawab
            Klik(f.Button1)
            Assert.Contains(j.Pesan, Function(p) p.Contains("hukuman disiplin sedang/berat"))
        End Using
        Tutup(f)
    End Sub
    <Fact> Public Sub LastMonthAttendanceChart()
        ' AddMonths(-1) gives the previous month; in January it crosses into December of the year
        ' before.
        Dim lalu = Now.AddMonths(-1)
        ' The attendance data lives in a separate MySQL database, reached directly rather than
        ' through Baca.
        Using cn As New MySql.Data.MySqlClient.MySqlConnection("Server=127.0.0.1;Port=3306;User ID=db_user;Password=<password_presensi>;Database=daerah_absensi")
            cn.Open()
            ' Any earlier row for this NIP is deleted first. thn is the four-digit year and bln
            ' the month as two digits, so March gives "03"; seven daily statuses follow.
            Using c As New MySql.Data.MySqlClient.MySqlCommand("DELETE FROM com_shift_kerja WHERE nip = @n; INSERT INTO com_shift_kerja (nip, thn, bln, status_1, status_2, status_3, status_4, status_5, status_6, status_7) VALUES (@n, @t, @b, '1', '1', '1', '2', '3', '4', '6')", cn)
                c.Parameters.AddWithValue("n", Nip)
                c.Parameters.AddWithValue("t", lalu.Year.ToString)
                c.Parameters.AddWithValue("b", lalu.Month.ToString("00"))
                c.ExecuteNonQuery()
            End Using
        End Using
        Dim f = Buka11()
        ' The label title confirms that the chart covers a month.
        Assert.StartsWith("Rekap Presensi Elektronik Bulan", f.lblPresensi.Text)
        Assert.Equal({"Hadir", "Terlambat", "PC", "TPC", "TK"}, f.Chart2.Series(0).Points.Cast(Of System.Windows.Forms.DataVisualization.Charting.DataPoint).Select(Function(p) p.AxisLabel).ToArray)
        ' Three statuses of '1' and one each of '2', '3', '4' and '6' give the counts 3, 1, 1, 1,
        ' 1 in the chart's label order.
        Assert.Equal({3.0, 1.0, 1.0, 1.0, 1.0}, f.Chart2.Series(0).Points.Cast(Of System.Windows.Forms.DataVisualization.Charting.DataPoint).Select(Function(p) p.YValues(0)).ToArray)
        Tutup(f)
    End Sub
End Class
