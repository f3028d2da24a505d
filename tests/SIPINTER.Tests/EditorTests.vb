''' <summary>What the frm43_Editor tests share: an employee to edit, the editor opened on him, and its close.</summary>
Public MustInherit Class EditorUji

    ''' <summary>An employee to edit with no histories, with the references that the editor's query joins: rank III/b, 4 years 2 months of service.</summary>
    Protected Shared Sub BuatPegawai(ByVal pns As String, ByVal nama As String, ByVal lahir As Date, ByVal cpns As Date, ByVal tktdik As String, ByVal penddk As String)
        ' Each string names a table and the column that holds the NIP, so the loop builds
        ' statements such as "DELETE FROM rwpendik WHERE dik_pnsnip = @p0". The history tables
        ' come first and dbpns comes last. Every call therefore leaves the employee with no
        ' history rows before the fresh insert, whatever an earlier test added.
        For Each t In {"rwpendik WHERE dik_pnsnip", "rwjabatan WHERE jab_pnsnip", "rwgolru WHERE gol_pnsnip", "rwdiklattek WHERE lat_nip",
                       "rwdiklat WHERE lat_pnsnip", "rwberkala WHERE nip", "rwtgstam WHERE tgs_pnsnip", "rwkerja WHERE krj_nip",
                       "ortu WHERE par_pnsnip", "istri WHERE si_pnsnip", "anak WHERE ank_pnsnip", "dbpns WHERE pns_pnsnip"}
            ' Baca runs plain statements as well as queries. @p0 carries pns, so the NIP is passed
            ' as a value and never enters the SQL text.
            Baca("DELETE FROM " & t & " = @p0", pns)
        Next
        ' Several fixed values are relied on elsewhere: rank code '32', shown as III/b; its TMT
        ' 2016-04-01, which OlderRankLeavesTheCurrentGrade checks is kept; unit '50401', the unit
        ' BukaEditor logs in with; and pns_thnker 4, which the KGB save must overwrite. Only @p0
        ' to @p5 vary: NIP, name, birth date, CPNS TMT and the two education codes.
        Baca("INSERT INTO dbpns (pns_pnsnip, pns_pnsnam, pns_pnssex, pns_temlhr, pns_tgllhrdt, pns_pnsagm, pns_statpn, pns_kedhuk, pns_golru, pns_tmtgol, " &
             "pns_unitor, pns_jnsjab, pns_namjab, pns_tmtcpn, pns_tktdik, pns_penddk, pns_golawl, pns_skcpns, pns_mkthcpns, pns_mkblcpns, pns_thnker, pns_blnker, pns_telp) " &
             "VALUES (@p0, @p1, '1', '0001', @p2, '1', '2', '01', '32', '2016-04-01', '50401', '3', 'Analis', @p3, @p4, @p5, '31', 'SK-1', '0', '0', 4, 2, '0800')", pns, nama, lahir, cpns, tktdik, penddk)
    End Sub

    ''' <summary>Logs in with the rights, opens the editor from the menu and the employee pns in it.</summary>
    Protected Shared Function BukaEditor(ByVal pns As String, ByVal id As String, ByVal nipUser As String, ByVal ParamArray kode() As String) As frm43_Editor
        ' "1003" is always put in front of the test's own codes, so a call with no codes still
        ' logs in with that single code. TabsRefuseUserWithoutTheirCodes relies on this: it opens
        ' the editor, then every tab refuses it. The unit is fixed at "50401", the employee's own
        ' unit from BuatPegawai.
        MasukSebagai(id, nipUser, "50401", {"1003"}.Concat(kode).ToArray)
        ' The default instances of My.Forms are used, so the same form objects can carry over from
        ' one test to the next. This is why tKey is emptied below and why Tutup closes the default
        ' editor.
        Dim m = SIPINTER.My.MyProject.Forms.frm0_menu
        m.Show()
        ' Clicking the menu entry opens frm43_Editor. Reading the default instance after the click
        ' gets that same form.
        Klik(m.lbl43)
        Dim f = SIPINTER.My.MyProject.Forms.frm43_Editor
        ' Setting Text to the value it already holds raises no TextChanged, so tKey is emptied
        ' first. Without this, a reused editor that still held this NIP would not reload the row
        ' BuatPegawai has just recreated.
        f.tKey.Text = ""
        f.tKey.Text = pns
        ' Pending window messages are run here, so the editor has finished loading the employee
        ' before the test reads its controls.
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Tutup closes the same default instance that BukaEditor returned, then pumps messages so the
    ''' close has finished before the next test opens the editor again.
    ''' </summary>
    Protected Shared Sub Tutup()
        SIPINTER.My.MyProject.Forms.frm43_Editor.Close()
        Application.DoEvents()
    End Sub
End Class

''' <summary>frm43_Editor, the full employee editor, and the frmBantu lookups it opens.</summary>
Public Class EditorTests
    Inherits EditorUji

    ''' <summary>
    ''' Every test in this class edits this one employee. Buka rebuilds his row and empties his
    ''' histories before each test, so no test sees rows left by another.
    ''' </summary>
    Private Const Nip As String = "198203032008031003"

    Private Shared Function Buka(ByVal id As String, ByVal nipUser As String, ByVal ParamArray kode() As String) As frm43_Editor
        ' Education codes "40" and "4000" are stored here. The birth date 1982-03-03 is the value
        ' that OpensEmployeeWithHisData and PersonalDataEditedAndSaved check against.
        BuatPegawai(Nip, "Pegawai Sunting", New Date(1982, 3, 3), New Date(2008, 3, 1), "40", "4000")
        Return BukaEditor(Nip, id, nipUser, kode)
    End Function

    <Fact> Public Sub OpensEmployeeWithHisData()
        ' Jawab wraps each test, and its Pesan list is read as the messages shown while it lives.
        ' Other tests pass a DialogResult to it, which answers the editor's questions, such as
        ' confirming a delete.
        Using j As New Jawab
            Dim f = Buka("g3_buka", "198101012006041001")
            Assert.Equal("Pegawai Sunting", f.tx04.Text)
            Assert.Equal(Nip, f.tx00.Text)
            ' cb3 shows pns_golru '32' from BuatPegawai as "III/b".
            Assert.Equal("III/b", f.cb3.Text)
            Assert.Equal(New Date(1982, 3, 3), f.dt00.Value.Date)
            Tutup()
        End Using
    End Sub

    <Fact> Public Sub LeadershipTrainingAddedAndDeleted()
        Using j As New Jawab(DialogResult.Yes)
            Dim f = Buka("g3_pim", "198101012006041002", "010901", "010902")
            ' PicL1 opens the part of the editor that holds the history buttons. btLatPim0 starts
            ' a new training row, and btLatPim2 saves it.
            Klik(f.PicL1)
            Klik(f.btLatPim0)
            f.tLatPim1.Text = "Lanrivik" : f.tLatPim2.Text = "BKPSDM" : f.tLatPim3.Text = "IV" : f.tLatPim4.Text = "STTPL-9" : f.tLatPim5.Text = "120"
            f.dtLatPim0.Value = New Date(2019, 5, 6)
            Klik(f.btLatPim2)
            ' Exactly one rwdiklat row must exist, carrying the date that was picked.
            Dim r = Baca("SELECT lat_id, lat_sttpp, lat_tmtlat FROM rwdiklat WHERE lat_pnsnip = @p0", Nip)
            Assert.Equal(1, r.Rows.Count)
            Assert.Equal(New Date(2019, 5, 6), CDate(r.Rows(0)!lat_tmtlat))
            ' tLatPim0 must show the id the database gave the new row. That shown row is what
            ' btLatPim4 then removes, and Jawab(DialogResult.Yes) answers yes to its confirmation.
            Assert.Equal(r.Rows(0)!lat_id.ToString, f.tLatPim0.Text)
            Klik(f.btLatPim4)
            ' Zero rows show that the delete reached the database and did not only clear the form.
            Assert.Equal(0, Baca("SELECT 1 FROM rwdiklat WHERE lat_pnsnip = @p0", Nip).Rows.Count)
            Tutup()
        End Using
    End Sub

    <Fact> Public Sub KgbSalaryComesFromSalaryTable()
        ' This adds tabelgaji rows for rank '32' at 6 and 8 years of service, for the current
        ' year. The NOT EXISTS guard leaves any existing row untouched, so the stored pay may
        ' differ from 2900000 + mk * 25000 (3,050,000 for 6 years, 3,100,000 for 8). That is why
        ' gaji reads the stored value back rather than computing it.
        For Each mk In {6, 8}
            Baca("INSERT INTO tabelgaji (gol, mk, pns, cpns, tahun) SELECT '32', @p0, 2900000 + @p0 * 25000, 2300000, @p1 WHERE NOT EXISTS (SELECT 1 FROM tabelgaji WHERE gol = '32' AND mk = @p0 AND tahun = @p1)", mk, CStr(Year(Now)))
        Next
        ' gaji(mk) returns the stored pay for rank 32, mk years and the current year as text,
        ' which is the form tKGB6 shows. The loop above guarantees the row exists, so Rows(0)
        ' finds it.
        Dim gaji = Function(mk As Integer) Baca("SELECT pns FROM tabelgaji WHERE gol = '32' AND mk = @p0 AND tahun = @p1", mk, CStr(Year(Now))).Rows(0)(0).ToString
        Using j As New Jawab
            Dim f = Buka("g3_kgb", "198101012006041003", "010601")
            Klik(f.PicL1)
            Klik(f.btKGB0)
            ' Typing the rank and the years makes the form fill tKGB6 with the matching pay. With
            ' 8 years tKGB6 must equal gaji(8), and after changing to 6 it must be refreshed to
            ' gaji(6).
            f.tKGB1.Text = "32"
            f.tKGB3.Text = "KGB-7"
            f.tKGB4.Text = "8"
            f.tKGB5.Text = "0"
            Assert.Equal(gaji(8), f.tKGB6.Text)
            f.tKGB4.Text = "6"
            Assert.Equal(gaji(6), f.tKGB6.Text)
            ' The two amounts must differ, so the second assert proves the field was refreshed
            ' rather than left with the value for 8 years.
            Assert.NotEqual(gaji(8), gaji(6))
            ' The TMT is 2022-04-01 and the decree date is 2022-03-01. btKGB2 saves the row.
            f.dtKGB0.Value = New Date(2022, 4, 1) : f.dtKGB1.Value = New Date(2022, 3, 1)
            Klik(f.btKGB2)
            Dim r = Baca("SELECT gol, pokokbrkl, mkth FROM rwberkala WHERE nip = @p0", Nip)
            Assert.Equal(1, r.Rows.Count)
            ' The stored pay is compared as a decimal, so the way the database column formats the
            ' number does not matter.
            Assert.Equal(CDec(gaji(6)), CDec(r.Rows(0)!pokokbrkl))
            ' Saving the KGB also writes its 6 years of service into dbpns, replacing the 4 years
            ' BuatPegawai stored.
            Assert.Equal("6", Baca("SELECT pns_thnker FROM dbpns WHERE pns_pnsnip = @p0", Nip).Rows(0)(0).ToString)
            Tutup()
        End Using
    End Sub

    <Fact> Public Sub SearchByNipListsTheEmployee()
        Using j As New Jawab
            Dim f = Buka("g3_cari", "198101012006041004")
            ' tKey is emptied, so it no longer holds the employee that Buka loaded. The asserts
            ' then prove that the search through tC0 alone found him, refilled tKey and loaded his
            ' name.
            f.tKey.Text = ""
            f.tC0.Text = Nip
            Application.DoEvents()
            Assert.Equal(1, f.DGV0.Rows.Count)
            Assert.Equal(Nip, f.tKey.Text)
            Assert.Equal("Pegawai Sunting", f.tx04.Text)
            Tutup()
        End Using
    End Sub

    <Fact> Public Sub PersonalDataEditedAndSaved()
        Using j As New Jawab
            ' With "010302" added to the rights, btPer1 here is not refused, as it is in
            ' TabsRefuseUserWithoutTheirCodes. btPer2 then saves the two edited fields.
            Dim f = Buka("g3_per", "198101012006041005", "010302")
            Klik(f.btPer1)
            f.tx33.Text = "0811223344"
            f.tx04.Text = "Pegawai Disunting"
            Klik(f.btPer2)
            ' The save must keep the birth date and must set pns_updtby to the login id "g3_per".
            ' It must also show a message containing "Berhasil".
            Dim r = Baca("SELECT pns_telp, pns_pnsnam, pns_tgllhrdt, pns_updtby FROM dbpns WHERE pns_pnsnip = @p0", Nip).Rows(0)
            Assert.Equal("0811223344", r!pns_telp)
            Assert.Equal("Pegawai Disunting", r!pns_pnsnam)
            Assert.Equal(New Date(1982, 3, 3), CDate(r!pns_tgllhrdt))
            Assert.Equal("g3_per", r!pns_updtby)
            Assert.Contains(j.Pesan, Function(p) p.Contains("Berhasil"))
            Tutup()
        End Using
    End Sub

    <Fact> Public Sub TabsRefuseUserWithoutTheirCodes()
        Using j As New Jawab(DialogResult.Yes)
            Dim f = Buka("g3_tolak", "198101012006041006")
            ' These rows give the edit and delete buttons something to act on, so a refusal cannot
            ' come from an empty list.
            Baca("INSERT INTO rwjabatan (jab_pnsnip, jab_nmjab, jab_tmtjab, jab_tgskep) VALUES (@p0, 'Analis', '2016-01-01', '2016-01-01')", Nip)
            Baca("INSERT INTO rwberkala (nip, gol, skbrkl, tmtbrkl, tglbrkl, mkth, mkbl, pokokbrkl) VALUES (@p0, '32', 'KGB-1', '2018-04-01', '2018-03-01', 4, 0, 2900000)", Nip)
            Klik(f.PicL1)
            ' Each button must add at least one message, the last one containing "kewenangan", and
            ' must stay enabled. The refusal is therefore a message, not a disabled button.
            For Each b In {f.btPer0, f.btPer1, f.btDik0, f.btDik1, f.btJab0, f.btJab1, f.btGol0, f.btLatTek0, f.btLatPim0, f.btKGB0, f.btKGB1, f.btTgsTam0, f.btRwKerja0}
                Dim n = j.Pesan.Count
                Klik(b)
                Assert.True(j.Pesan.Count > n, b.Name)
                Assert.Contains("kewenangan", j.Pesan.Last)
                Assert.True(b.Enabled, b.Name)
            Next
            Dim sisa = j.Pesan.Count
            ' The two delete buttons run under Jawab(DialogResult.Yes), which would accept a
            ' confirmation. Rows left in place afterwards therefore show the delete was refused,
            ' not declined.
            Klik(f.btJab4)
            Klik(f.btKGB4)
            Assert.All(j.Pesan.Skip(sisa), Sub(p) Assert.Contains("kewenangan", p))
            Assert.Equal(1, Baca("SELECT 1 FROM rwjabatan WHERE jab_pnsnip = @p0", Nip).Rows.Count)
            Assert.Equal(1, Baca("SELECT 1 FROM rwberkala WHERE nip = @p0", Nip).Rows.Count)
            Tutup()
        End Using
    End Sub

    <Fact> Public Sub SpouseAddedFromFamilyTab()
        Using j As New Jawab(DialogResult.Yes)
            Dim f = Buka("g3_istri", "198101012006041007")
            ' PicL2 opens the family part of the editor. bI0 starts a new spouse and bI2 saves it.
            Klik(f.PicL2)
            Klik(f.bI0)
            f.tIs2.Text = "Istri Pegawai"
            f.cbI1.Text = "Suami/Istri"
            f.tIs5.Text = "1"
            f.dtI0.Value = New Date(1985, 7, 8)
            Klik(f.bI2)
            Dim r = Baca("SELECT si_namasi, si_tgllhr FROM istri WHERE si_pnsnip = @p0", Nip)
            Assert.Equal(1, r.Rows.Count)
            Assert.Equal("Istri Pegawai", r.Rows(0)!si_namasi)
            Assert.Equal(New Date(1985, 7, 8), CDate(r.Rows(0)!si_tgllhr))
            Tutup()
        End Using
    End Sub

    <Fact> Public Sub SpouseAndChildNamedWithApostropheAreSavedAndEdited()
        ' An apostrophe ends a quoted SQL string. These names check that both the add and the
        ' edit, for a spouse and for a child, store the text exactly as typed.
        Using j As New Jawab(DialogResult.OK)
            Dim f = Buka("h3_petik", "198803032012041301")
            Klik(f.PicL2)
            Klik(f.bI0)
            f.tIs2.Text = "Siti O'Neil" : f.cbI1.Text = "Suami/Istri" : f.tIs5.Text = "1"
            Klik(f.bI2)
            Assert.Equal("Siti O'Neil", Baca("SELECT si_namasi FROM istri WHERE si_pnsnip = @p0", Nip).Rows(0)(0))
            Klik(f.bI1)
            f.tIs2.Text = "Siti D'Arcy"
            Klik(f.bI2)
            Assert.Equal("Siti D'Arcy", Baca("SELECT si_namasi FROM istri WHERE si_pnsnip = @p0", Nip).Rows(0)(0))
            Klik(f.bA0)
            ' cAnak2.SelectedIndex = 0 takes the first entry of that list.
            f.tAnak0.Text = "Anak O'Neil" : f.tAnak1.Text = "0001" : f.cAnak1.Text = "Perempuan" : f.cAnak2.SelectedIndex = 0
            Klik(f.bA2)
            Assert.Equal("Anak O'Neil", Baca("SELECT ank_anknam FROM anak WHERE ank_pnsnip = @p0", Nip).Rows(0)(0))
            Klik(f.bA1)
            f.tAnak0.Text = "Anak D'Arcy"
            Klik(f.bA2)
            Assert.Equal("Anak D'Arcy", Baca("SELECT ank_anknam FROM anak WHERE ank_pnsnip = @p0", Nip).Rows(0)(0))
            ' After the save, the text box still shows the edited name.
            Assert.Equal("Anak D'Arcy", f.tAnak0.Text)
            Tutup()
        End Using
    End Sub

    <Fact> Public Sub LookupsFillTheEditorsFields()
        ' The village row is deleted and inserted again, so its names are known whatever an
        ' earlier run left behind.
        Baca("DELETE FROM lokasi WHERE lok_nokel = '9901001'")
        Baca("INSERT INTO lokasi (lok_nokel, lok_nmkel, lok_nmkec, lok_nmkab, lok_noprop) VALUES ('9901001', 'Kelurahan Uji', 'Kecamatan Uji', 'LANRIVIK', '33')")
        Using j As New Jawab
            Dim f = Buka("g3_bantu", "198101012006041008", "010302", "010101")
            Klik(f.btPer1)
            ' Each lookup button opens frmBantu. PilihBantu picks the row with the given code, and
            ' the code and name then land in the editor's fields.
            Klik(f.btnSpeg2)
            PilihBantu("401")
            Assert.Equal("401", f.tx19.Text)
            Assert.Equal("Dinas Pendidikan", f.tx20.Text)
            ' The editor must still be shown after the lookup closes.
            Assert.True(f.Visible)
            Klik(f.btnSpeg0)
            ' "0001" is the birthplace code BuatPegawai stores, and its name shows as "LANRIVIK".
            PilihBantu("0001")
            Assert.Equal("0001", f.tx06.Text)
            Assert.Equal("LANRIVIK", f.tx07.Text)
            Klik(f.btnSpeg1)
            PilihBantu("4500")
            Assert.Equal("4500", f.tx16.Text)
            Klik(f.btnSpeg5)
            ' The village lookup fills tx37 with lok_nmkel from the row inserted above.
            PilihBantu("9901001")
            Assert.Equal("Kelurahan Uji", f.tx37.Text)
            Klik(f.btPer3)
            ' btnC0 picks unit 504 for the search, and the employees it finds are listed in DGV0.
            Klik(f.btnC0)
            PilihBantu("504")
            Assert.Equal("504", f.tC1.Text)
            Assert.True(f.DGV0.Rows.Count > 0)
            Klik(f.btnC1)
            ' The name search types into frmBantu and clicks its own search button before a row is
            ' picked. PilihBantu then picks the row whose pns_pnsnip is Nip.
            SIPINTER.My.MyProject.Forms.frmBantu.txt1.Text = "Pegawai Sunting"
            Klik(SIPINTER.My.MyProject.Forms.frmBantu.btnC)
            PilihBantu(Nip, "pns_pnsnip")
            ' Picking a result fills tC0 and loads that employee into the editor.
            Assert.Equal(Nip, f.tC0.Text)
            Assert.Equal("Pegawai Sunting", f.tx04.Text)
            Tutup()
        End Using
    End Sub

    <Fact> Public Sub DrhPrintShowsTheEmployee()
        Using j As New Jawab
            Dim f = Buka("g3_drh", "198101012006041009")
            ' lblCetakDRH opens frmRptDRH. The assert searches every DataGridView inside its
            ' viewer for a cell containing the name. The expression c.Value & "" turns a Nothing
            ' value into "" before Contains is called.
            Klik(f.lblCetakDRH)
            Dim r = SIPINTER.My.MyProject.Forms.frmRptDRH
            Dim grids = r.ReportViewer1.Controls.OfType(Of DataGridView).ToList
            Assert.Contains(grids, Function(g) g.Rows.Cast(Of DataGridViewRow).Any(Function(x) x.Cells.Cast(Of DataGridViewCell).Any(Function(c) CStr(c.Value & "").Contains("Pegawai Sunting"))))
            r.Close()
            Tutup()
        End Using
    End Sub

    <Fact> Public Sub NoPenaltyStatementPrinted()
        Baca("DELETE FROM rwdisiplin WHERE hd_pnsnip = @p0", Nip)
        ' The head row is inserted only when no row for 'Badan Kepegawaian Daerah' exists, so
        ' reruns do not add duplicates.
        Baca("INSERT INTO kepala_pd_plt (a, b, c, d, nminsduk) SELECT 'Kepala', '198101012006041010', 'Kepala Badan Uji', 'Plt', 'Badan Kepegawaian Daerah' WHERE NOT EXISTS (SELECT 1 FROM kepala_pd_plt WHERE nminsduk = 'Badan Kepegawaian Daerah')")
        Using j As New Jawab
            Dim f = Buka("g3_hd", "198101012006041010")
            Klik(f.lblCetakHD)
            Dim r = SIPINTER.My.MyProject.Forms.fRptSuperHukdis
            ' The messages are joined into the failure text, so if the report is not shown, the
            ' failure says why.
            Assert.True(r.Visible, String.Join("|", j.Pesan))
            Dim grids = r.ReportViewer1.Controls.OfType(Of DataGridView).ToList
            Assert.Contains(grids, Function(g) g.Rows.Cast(Of DataGridViewRow).Any(Function(x) x.Cells.Cast(Of DataGridViewCell).Any(Function(c) CStr(c.Value & "").Contains("Pegawai Sunting"))))
            r.Close()
            Tutup()
        End Using
    End Sub

    <Fact> Public Sub PositionAddedWithUnitLookup()
        Using j As New Jawab(DialogResult.Yes)
            Dim f = Buka("g3_jab", "198101012006041011", "010501")
            Klik(f.PicL1)
            Klik(f.btJab0)
            ' btnSJab0 opens the unit lookup, and picking 50401 fills tJab1.
            Klik(f.btnSJab0)
            PilihBantu("50401")
            Assert.Equal("50401", f.tJab1.Text)
            f.cbJab0.Text = "Jabatan Fungsional Umum"
            f.tJnsJab.Text = "3"
            f.tJab3.Text = "JFU01" : f.tJab4.Text = "Pengadministrasi Umum" : f.tJab8.Text = "SK-JAB-5"
            f.dtJab0.Value = New Date(2020, 2, 1)
            Klik(f.btJab2)
            ' The saved row must carry the picked unit, the name from tJab4, the code from tJab3
            ' in jab_jabfum, and the TMT.
            Dim r = Baca("SELECT jab_kdunor, jab_nmjab, jab_noskep, jab_jabfum, jab_tmtjab FROM rwjabatan WHERE jab_pnsnip = @p0", Nip)
            Assert.Equal(1, r.Rows.Count)
            Assert.Equal("50401", r.Rows(0)!jab_kdunor)
            Assert.Equal("Pengadministrasi Umum", r.Rows(0)!jab_nmjab)
            Assert.Equal("JFU01", r.Rows(0)!jab_jabfum)
            Assert.Equal(New Date(2020, 2, 1), CDate(r.Rows(0)!jab_tmtjab))
            Tutup()
        End Using
    End Sub

    <Fact> Public Sub OlderRankLeavesTheCurrentGrade()
        Using j As New Jawab(DialogResult.Yes)
            Dim f = Buka("h5_gol", "198701012011041501", "010401")
            Klik(f.PicL1)
            Klik(f.btGol0)
            ' This adds rank '31' with TMT 2012-04-01, which is older than the current 2016-04-01
            ' from BuatPegawai. It goes into rwgolru, but dbpns must keep rank '32' and its 2016
            ' TMT.
            f.cbGol0.SelectedValue = "31"
            f.tGol3.Text = "SK-KP-31" : f.tGol4.Text = "2" : f.tGol5.Text = "0" : f.tGol6.Text = "0"
            f.dtGol0.Value = New Date(2012, 4, 1)
            Klik(f.btGol2)
            Assert.Equal("31", Baca("SELECT gol_kodgol FROM rwgolru WHERE gol_pnsnip = @p0", Nip).Rows(0)(0))
            Dim p = Baca("SELECT pns_golru, pns_tmtgol FROM dbpns WHERE pns_pnsnip = @p0", Nip).Rows(0)
            Assert.Equal("32", p!pns_golru)
            Assert.Equal(New Date(2016, 4, 1), CDate(p!pns_tmtgol))
            Tutup()
        End Using
    End Sub

    <Fact> Public Sub LeadershipTrainingKeepsItsLevel()
        Using j As New Jawab(DialogResult.Yes)
            Dim f = Buka("h5_pim", "198701012011041502", "010901")
            Klik(f.PicL1)
            Klik(f.btLatPim0)
            ' The level is chosen by its text. It is saved as lat_kodlat "3", and the combo box
            ' must still show the text after the save.
            f.cbLatPim.Text = "Diklat Pim Tk. III"
            f.tLatPim1.Text = "Lanrivik" : f.tLatPim2.Text = "BKPSDM" : f.tLatPim3.Text = "II" : f.tLatPim4.Text = "STTPL-3" : f.tLatPim5.Text = "90"
            f.dtLatPim0.Value = New Date(2019, 5, 6)
            Klik(f.btLatPim2)
            Assert.Equal("3", Baca("SELECT lat_kodlat FROM rwdiklat WHERE lat_pnsnip = @p0", Nip).Rows(0)(0))
            Assert.Equal("Diklat Pim Tk. III", f.cbLatPim.Text)
            Tutup()
        End Using
    End Sub

    <Fact> Public Sub NewEmployeeSavedFromTheScreen()
        Const Baru As String = "199001012015031001"
        ' The NIP is deleted before the test and again after it, so the test starts with no such
        ' employee and leaves none behind.
        Baca("DELETE FROM dbpns WHERE pns_pnsnip = @p0", Baru)
        Using j As New Jawab
            Dim f = Buka("h5_baru", "198701012011041503", "010301")
            ' btPer0 starts a new employee. The NIP, fields, lists and three lookups below fill
            ' the form before btPer2 saves it.
            Klik(f.btPer0)
            f.tx00.Text = Baru
            f.tx04.Text = "Pegawai Baru" : f.tx05.Text = "L" : f.tx10.Text = "SK-CPNS-9" : f.tx12.Text = "0" : f.tx13.Text = "0"
            f.dt00.Value = New Date(1990, 1, 1)
            f.dt01.Value = New Date(2015, 3, 1)
            f.cb6.Text = "CPNS"
            f.cb0.SelectedValue = "01"
            f.cb8.SelectedValue = "31"
            f.cb3.SelectedValue = "31"
            f.cb1.SelectedValue = "40"
            f.cb7.Text = "Fungsional Umum"
            f.cb4.SelectedValue = "1"
            f.cb2.SelectedValue = "99"
            Klik(f.btnSpeg0)
            PilihBantu("0001")
            Klik(f.btnSpeg1)
            PilihBantu("4500")
            Klik(f.btnSpeg2)
            PilihBantu("401")
            Klik(f.btPer2)
            Assert.Contains(j.Pesan, Function(p) p.Contains("Berhasil"))
            Dim r = Baca("SELECT pns_pnsnam, pns_pnsagm, pns_kodesl, pns_golru, pns_unitor, pns_kedhuk, pns_golawl, pns_jnsjab FROM dbpns WHERE pns_pnsnip = @p0", Baru)
            Assert.Equal(1, r.Rows.Count)
            ' ItemArray follows the SELECT order. cb4 "1" goes to pns_pnsagm, cb2 "99" to
            ' pns_kodesl, cb3 "31" to pns_golru, lookup "401" to pns_unitor, cb0 "01" to
            ' pns_kedhuk and cb8 "31" to pns_golawl. cb7 "Fungsional Umum" is stored as "3" in
            ' pns_jnsjab.
            Assert.Equal({"Pegawai Baru", "1", "99", "31", "401", "01", "31", "3"}, r.Rows(0).ItemArray.Select(Function(x) x.ToString))
            Tutup()
        End Using
        Baca("DELETE FROM dbpns WHERE pns_pnsnip = @p0", Baru)
    End Sub

    <Fact> Public Sub DrhPrintWithRankAndPositionHistory()
        ' The photo lives under App_Path\image\foto as the NIP plus ".JPG". A 4x4 JPEG is written
        ' there, so the file exists when the editor opens.
        Dim foto = IO.Path.Combine(App_Path, "image", "foto", Nip & ".JPG")
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(foto))
        Using b As New Drawing.Bitmap(4, 4)
            b.Save(foto, Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        Using j As New Jawab
            Dim f = Buka("h5_drh", "198701012011041504")
            ' These history rows are inserted after the editor has opened and before PicL1 is
            ' clicked.
            Baca("INSERT INTO rwgolru (gol_pnsnip, gol_kodgol, gol_noskep, gol_tmtgol, gol_mkth, gol_mkbl) VALUES (@p0, '32', 'SK-KP-32', '2016-04-01', 4, 0)", Nip)
            Baca("INSERT INTO rwjabatan (jab_pnsnip, jab_nmjab, jab_tmtjab, jab_tgskep) VALUES (@p0, 'Analis', '2016-01-02', '2016-01-01')", Nip)
            Klik(f.PicL1)
            ' The photo is removed before printing. The asserts below show that the print still
            ' opens and that the file exists again afterwards.
            IO.File.Delete(foto)
            Klik(f.lblCetakDRH)
            Dim r = SIPINTER.My.MyProject.Forms.frmRptDRH
            Assert.True(r.Visible, String.Join("|", j.Pesan))
            ' In the first DataSet2 row, rank TMT 2016-04-01 appears in d as "01-04-2016", and e
            ' is empty.
            Dim gol = CType(GridLaporan(r, "DataSet2").DataSource, DataTable).Rows(0)
            Assert.Equal({"01-04-2016", ""}, {gol!d.ToString, gol!e.ToString})
            Dim jab = CType(GridLaporan(r, "DataSet3").DataSource, DataTable).Rows(0)
            ' The two different dates tell the columns apart: f holds the decree date 2016-01-01
            ' and g holds the TMT 2016-01-02.
            Assert.Equal({"01-01-2016", "02-01-2016"}, {jab!f.ToString, jab!g.ToString})
            Assert.True(IO.File.Exists(foto))
            r.Close()
            Tutup()
        End Using
        ' The photo is deleted so the file does not outlast the test.
        IO.File.Delete(foto)
    End Sub

    <Fact> Public Sub NoPenaltyStatementPrintedWithOnlyALightPenalty()
        Baca("DELETE FROM rwdisiplin WHERE hd_pnsnip = @p0", Nip)
        ' One penalty of type '2' is stored, and the statement still prints with him in DataSet1.
        ' In PersonalTests, by contrast, a type '4' penalty is refused.
        Baca("INSERT INTO rwdisiplin (hd_pnsnip, hd_jnshuk, hd_tmthuk) VALUES (@p0, '2', '2019-02-01')", Nip)
        Baca("INSERT INTO kepala_pd_plt (a, b, c, d, nminsduk) SELECT 'Kepala', '198701012011041505', 'Kepala Badan Uji', 'Plt', 'Badan Kepegawaian Daerah' WHERE NOT EXISTS (SELECT 1 FROM kepala_pd_plt WHERE nminsduk = 'Badan Kepegawaian Daerah')")
        Using j As New Jawab
            Dim f = Buka("h5_hd", "198701012011041505")
            Klik(f.lblCetakHD)
            Dim r = SIPINTER.My.MyProject.Forms.fRptSuperHukdis
            Assert.True(r.Visible, String.Join("|", j.Pesan))
            Assert.Contains("Pegawai Sunting", String.Join("|", CType(GridLaporan(r, "DataSet1").DataSource, DataTable).Rows(0).ItemArray))
            r.Close()
            Tutup()
        End Using
        ' The penalty is removed so later tests start without it.
        Baca("DELETE FROM rwdisiplin WHERE hd_pnsnip = @p0", Nip)
    End Sub

    <Fact> Public Sub OlderPositionLeavesTheCurrentPosition()
        Using j As New Jawab(DialogResult.Yes)
            Dim f = Buka("h4_jab", "198101012006041013", "010501")
            ' There are two positions: an older one in 2016 and the newer 'Analis' in 2021. The
            ' 2018 position added below falls between them.
            Baca("INSERT INTO rwjabatan (jab_pnsnip, jab_nmjab, jab_tmtjab, jab_tgskep) VALUES (@p0, 'Pengadministrasi', '2016-01-01', '2016-01-01'), (@p0, 'Analis', '2021-01-01', '2021-01-01')", Nip)
            Klik(f.PicL1)
            Klik(f.btJab0)
            f.cbJab0.Text = "Jabatan Fungsional Umum"
            f.tJnsJab.Text = "3"
            f.tJab3.Text = "JFU02" : f.tJab4.Text = "Pengelola Data" : f.tJab8.Text = "SK-JAB-6"
            f.dtJab0.Value = New Date(2018, 2, 1)
            Klik(f.btJab2)
            Assert.Equal(3, Baca("SELECT 1 FROM rwjabatan WHERE jab_pnsnip = @p0", Nip).Rows.Count)
            ' pns_namjab must stay "Analis", from the 2021 position, after the older 2018 row is
            ' added.
            Assert.Equal("Analis", Baca("SELECT pns_namjab FROM dbpns WHERE pns_pnsnip = @p0", Nip).Rows(0)(0))
            Tutup()
        End Using
    End Sub

    <Fact> Public Sub KgbEditAfterACancelledAddUpdatesTheRow()
        Using j As New Jawab(DialogResult.Yes)
            Dim f = Buka("h1_kgbbtl", "198101012006041014", "010601", "010602")
            ' This single existing KGB row is what btKGB1 later edits.
            Baca("INSERT INTO rwberkala (nip, gol, skbrkl, tmtbrkl, tglbrkl, mkth, mkbl, pokokbrkl) VALUES (@p0, '32', 'KGB-1', '2018-04-01', '2018-03-01', 4, 0, 2900000)", Nip)
            Klik(f.PicL1)
            Klik(f.btKGB0)
            ' btKGB0 starts an add and btKGB3 cancels it. btKGB1 then edits the existing row, and
            ' the save must update it: one row, decree "KGB-2", with no second row inserted.
            Klik(f.btKGB3)
            Klik(f.btKGB1)
            f.tKGB3.Text = "KGB-2"
            Klik(f.btKGB2)
            Dim r = Baca("SELECT skbrkl FROM rwberkala WHERE nip = @p0", Nip)
            Assert.Equal(1, r.Rows.Count)
            Assert.Equal("KGB-2", r.Rows(0)(0))
            Tutup()
        End Using
    End Sub

End Class
