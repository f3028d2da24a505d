''' <summary>
''' frm42_Presensi: the attendance server named on screen, the employees, OPD and unit heads,
''' inactive status and fingerprint status synced to it. Group g10's own unit 583 (OPD 8301).
''' </summary>
Public Class PresensiTests
    Implements IDisposable
    ''' <summary>
    ''' Nip logs in and is also the subject of the fingerprint test. Each of the other four employee
    ''' NIPs plays the role set by its kedhuk and change date in Pegawai. KepalaOpd and KepalaUnit
    ''' appear only as heads in kepala_unor.
    ''' </summary>
    Const Nip As String = "198310102008011001"
    Const NipPindah As String = "198310112008011002"
    Const NipLama As String = "198310122008011003"
    Const NipPensiun As String = "195310132008011004"
    Const NipCltn As String = "198310142008011005"
    Const KepalaOpd As String = "197310152000011006"
    Const KepalaUnit As String = "197410162000011007"

    ''' <summary>Runs SQL on the attendance database daerah_absensi with the values as @p0, @p1 ...</summary>
    Friend Shared Function Absen(ByVal sql As String, ByVal ParamArray nilai() As Object) As DataTable
        Return AbsenDi("daerah_absensi", sql, nilai)
    End Function

    Friend Shared Function AbsenDi(ByVal db As String, ByVal sql As String, ByVal ParamArray nilai() As Object) As DataTable
        Dim t As New DataTable
        ' Each call opens its own connection to the local MySQL server on port 3306, on the
        ' database named by db, separate from the form's MysqlConn.
        Using cn As New MySql.Data.MySqlClient.MySqlConnection("Server=127.0.0.1;Port=3306;User Id=db_user;Password=db_password;Database=" & db)
            cn.Open()
            Using cmd As New MySql.Data.MySqlClient.MySqlCommand(sql, cn)
                ' Values bind by position: nilai(0) to @p0, nilai(1) to @p1, and so on.
                For i As Integer = 0 To nilai.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, nilai(i))
                Next
                Using da As New MySql.Data.MySqlClient.MySqlDataAdapter(cmd)
                    ' Fill runs any statement. DELETE, INSERT and UPDATE leave t empty, while
                    ' SELECT fills it.
                    da.Fill(t)
                End Using
            End Using
        End Using
        Return t
    End Function

    ''' <summary>The attendance server is shared: each test's rows there go when it ends.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit builds a new instance for each test and disposes it afterwards, so this runs after
        ' every test. Only the attendance server rows of these five NIPs are removed.
        For Each n In {Nip, NipPindah, NipLama, NipPensiun, NipCltn}
            Absen("DELETE FROM com_master_pegawai WHERE nip = @p0", n)
            Absen("DELETE FROM com_shift_kerja WHERE nip = @p0", n)
            Absen("DELETE FROM temp WHERE nip = @p0", n)
        Next
        ' The department and unit codes that Unit writes on the server go as well.
        Absen("DELETE FROM com_master_departemen WHERE kode = '8301'")
        Absen("DELETE FROM com_master_departemen_unit WHERE KOLOK IN ('8301000', '8301001')")
    End Sub

    ''' <summary>An employee of unit 58301 (OPD 583), last changed on the given day.</summary>
    Private Sub Pegawai(ByVal nip As String, ByVal nama As String, ByVal kedhuk As String, ByVal diubah As Date)
        ' The tests treat kedhuk '01' as active and '11' or '02' as inactive. pns_updtdt, set from
        ' diubah, decides whether the date range picks the employee up.
        Baca("DELETE FROM dbpns WHERE pns_pnsnip = @p0", nip)
        ' Every employee gets golru 34, kodesl 41 and title 'S.E'. After a sync these show on the
        ' server as 'III/d', 'IV.a' and the name followed by ', S.E'.
        Baca("INSERT INTO dbpns (pns_pnsnip, pns_pnsnam, pns_glrblk, pns_kedhuk, pns_statpn, pns_golru, pns_unitor, pns_kodesl, pns_jnsjab, pns_namjab, pns_updtdt) " &
             "VALUES (@p0, @p1, 'S.E', @p2, '2', '34', '58301', '41', '1', 'Kepala Seksi Uji', @p3)", nip, nama, kedhuk, diubah)
    End Sub

    ''' <summary>The attendance server's rows of an employee: his master row and his shift rows of the given months.</summary>
    Private Sub PegawaiAbsen(ByVal nip As String, ByVal ParamArray bulan() As Date)
        ' The old server rows carry 'NAMA LAMA' and 'OLD', so every field a sync writes shows up
        ' as changed.
        Absen("DELETE FROM com_master_pegawai WHERE nip = @p0", nip)
        Absen("DELETE FROM com_shift_kerja WHERE nip = @p0", nip)
        Absen("INSERT INTO com_master_pegawai (nip, nama, kd_gol, kd_skpd, kolok) VALUES (@p0, 'NAMA LAMA', '31', 'OLD', 'OLD')", nip)
        For Each b In bulan
            ' thn is the year as text and bln the month as two digits; March, for example, becomes
            ' '03'.
            Absen("INSERT INTO com_shift_kerja (nip, thn, bln, nama, kd_skpd, kolok, userupdate) VALUES (@p0, @p1, @p2, 'NAMA LAMA', 'OLD', 'OLD', 1)", nip, CStr(b.Year), Format(b.Month, "00"))
        Next
    End Sub

    ''' <summary>OPD 583 and its unit 58301 in the main database (bridge and heads) and on the attendance server.</summary>
    Private Sub Unit()
        ' 583 is its own parent, and 58301 sits under it.
        Baca("DELETE FROM refunkerdetil WHERE kdunker IN ('583', '58301')")
        Baca("INSERT INTO refunkerdetil (kdunker, nmunker, nm2, nm3, kdinsduk, nminsduk) VALUES ('583', 'Dinas Uji G10', '', '', '583', 'Dinas Uji G10'), ('58301', 'Bidang Uji G10', 'Dinas Uji G10', '', '583', 'Dinas Uji G10')")
        Baca("DELETE FROM bridgepresensi WHERE kdinsduk IN ('583', '58301')")
        ' The bridge maps main codes to server codes: 583 goes to OPD 8301 with unit 8301000, and
        ' 58301 to OPD 8301 with unit 8301001.
        Baca("INSERT INTO bridgepresensi (kdinsduk, opd, unit, nminsduk) VALUES ('583', '8301', '8301000', 'Dinas Uji G10'), ('58301', '8301', '8301001', 'Bidang Uji G10')")
        Baca("DELETE FROM kepala_unor WHERE kode IN ('583', '58301')")
        ' Heads of 583 and 58301 in the main database. The server rows below start with empty
        ' heads, so a head sync is visible.
        Baca("INSERT INTO kepala_unor (kode, nama, nip, jabatan) VALUES ('583', 'Kepala Dinas G10', @p0, 'Kepala Dinas'), ('58301', 'Kepala Bidang G10', @p1, 'Kepala Bidang')", KepalaOpd, KepalaUnit)
        Absen("DELETE FROM com_master_departemen WHERE kode = '8301'")
        Absen("INSERT INTO com_master_departemen (kode, nama, nip_kepala_skpd, nama_kepala_skpd, nm_singkat) VALUES ('8301', 'DINAS UJI G10', '', '', 'DUG10')")
        Absen("DELETE FROM com_master_departemen_unit WHERE KOLOK IN ('8301000', '8301001')")
        Absen("INSERT INTO com_master_departemen_unit (KOLOK, NALOK, NIP_KUDINAS, NM_KUDINAS, NM_SINGKAT) VALUES ('8301000', 'DINAS UJI G10', '', '', 'DUG10'), ('8301001', 'BIDANG UJI G10', '', '', 'BUG10')")
    End Sub

    ''' <summary>Logs in with right 1002 and opens the screen from the C-PANEL menu entry.</summary>
    Private Function Buka(ByVal id As String) As frm42_Presensi
        ' Logs in with right 1002 at unit 58301.
        MasukSebagai(id, Nip, "58301", "1002")
        Dim m = SIPINTER.My.MyProject.Forms.frm0_menu
        Using j As New Jawab
            m.Show()
            Application.DoEvents()
            Klik(m.lbl42)
        End Using
        Dim f = SIPINTER.My.MyProject.Forms.frm42_Presensi
        Assert.True(f.Visible)
        Return f
    End Function

    ''' <summary>Types the attendance server of db/presensi.sql into the boxes and connects.</summary>
    Private Sub Sambung(ByVal f As frm42_Presensi, Optional ByVal pwd As String = "db_password")
        f.txtServer.Text = "127.0.0.1"
        f.txtPort.Text = "3306"
        f.txtUser.Text = "db_user"
        f.txtPwd.Text = pwd
        f.txtDB.Text = "daerah_absensi"
        ' btn0 connects when the form is disconnected and disconnects when it is connected. Its
        ' text switches between 'Sambungkan' and 'Putuskan'.
        Klik(f.btn0)
    End Sub

    Private Function Kolom(ByVal g As DataGridView, ByVal k As Integer) As List(Of String)
        ' Convert.ToString turns Nothing or DBNull cells into "".
        Return g.Rows.Cast(Of DataGridViewRow).Select(Function(r) Convert.ToString(r.Cells(k).Value)).ToList
    End Function

    <Fact> Public Sub ConnectsToTheServerOnScreenAndDisconnects()
        Dim f = Buka("g10_pr1")
        Sambung(f)
        Assert.Equal("Tersambung..", f.lblCon.Text)
        Assert.Equal("Putuskan", f.btn0.Text)
        ' The form works through the shared MysqlConn, opened on the database typed in txtDB.
        Assert.Equal(ConnectionState.Open, MysqlConn.State)
        Assert.Equal("daerah_absensi", MysqlConn.Database)
        Using j As New Jawab
            Klik(f.btn0)
            ' Disconnecting closes MysqlConn but keeps the object. Only closing the form sets it
            ' to Nothing.
            Assert.Contains("Koneksi telah terputus!", j.Pesan)
        End Using
        Assert.Equal("Terputus...", f.lblCon.Text)
        Assert.Equal("Sambungkan", f.btn0.Text)
        Assert.Equal(ConnectionState.Closed, MysqlConn.State)
    End Sub

    <Fact> Public Sub ShowsEmployeesChangedWithinTheDates()
        Unit()
        ' Changed today falls inside the 7-day range below. Changed 40 days ago falls outside it.
        Pegawai(NipPindah, "Pindah G10", "01", Today)
        Pegawai(NipLama, "Lama G10", "01", Today.AddDays(-40))
        Dim f = Buka("g10_pr2")
        f.dt0.Value = Today.AddDays(-7)
        f.dt1.Value = Today
        ' btn0T reads the main database. No connection is made in this test.
        Klik(f.btn0T)
        Dim nip = Kolom(f.DGVdbpns, 0)
        Assert.Contains(NipPindah, nip)
        Assert.DoesNotContain(NipLama, nip)
        Dim r = f.DGVdbpns.Rows(nip.IndexOf(NipPindah))
        ' Cell 1 holds the name with title, cell 3 rank III/d from code 34, cell 7 OPD 8301
        ' through the bridge, and cell 9 the parent office's name.
        Assert.Equal("Pindah G10, S.E", r.Cells(1).Value)
        Assert.Equal("III/d", r.Cells(3).Value)
        Assert.Equal("8301", r.Cells(7).Value)
        Assert.Equal("Dinas Uji G10", r.Cells(9).Value)
        Assert.Equal("Jumlah perubahan data: " & f.DGVdbpns.RowCount, f.lblRow.Text)
    End Sub

    <Fact> Public Sub ShowsInactiveEmployees()
        Unit()
        ' Retired and changed 400 days ago, with no dates set in this test, yet expected in the
        ' inactive list. The active NipPindah must not be in it.
        Pegawai(NipPensiun, "Pensiun G10", "11", Today.AddDays(-400))
        Pegawai(NipPindah, "Pindah G10", "01", Today)
        Dim f = Buka("g10_pr3")
        Klik(f.Button1)
        Dim nip = Kolom(f.DGVdbpns, 0)
        Assert.Contains(NipPensiun, nip)
        Assert.DoesNotContain(NipPindah, nip)
    End Sub

    <Fact> Public Sub ShowsOpdAndUnitHeads()
        Unit()
        Dim f = Buka("g10_pr4")
        ' btn1T lists the OPDs with heads from kepala_unor. Row 8301 gets KepalaOpd and 'Kepala
        ' Dinas G10' in cells 2 and 3.
        Klik(f.btn1T)
        Dim opd = f.DGVopd.Rows(Kolom(f.DGVopd, 0).IndexOf("8301"))
        Assert.Equal(KepalaOpd, opd.Cells(2).Value)
        Assert.Equal("Kepala Dinas G10", opd.Cells(3).Value)
        ' btn2T does the same for units, keyed by the server unit code 8301001.
        Klik(f.btn2T)
        Dim upt = f.DGVupt.Rows(Kolom(f.DGVupt, 0).IndexOf("8301001"))
        Assert.Equal(KepalaUnit, upt.Cells(2).Value)
        Assert.Equal("Kepala Bidang G10", upt.Cells(3).Value)
    End Sub

    <Fact> Public Sub ShowsTheServersDepartmentsAndUnits()
        Unit()
        Dim f = Buka("g10_pr5")
        Sambung(f)
        ' btn1P and btn2P read the server's department and unit tables over the connection.
        Klik(f.btn1P)
        Assert.Contains("8301", Kolom(f.DGVdepart, 0))
        Klik(f.btn2P)
        Assert.Contains("8301001", Kolom(f.DGVdepartUnit, 0))
    End Sub

    <Fact> Public Sub SyncsTransfersToTheServer()
        Unit()
        Pegawai(NipPindah, "Pindah G10", "01", Today)
        ' Server rows start with 'OLD' values, with a shift row for this month only.
        PegawaiAbsen(NipPindah, Today)
        Dim f = Buka("g10_pr6")
        Sambung(f)
        ' A one-day range of today picks up NipPindah, who was changed today.
        f.dt0.Value = Today
        f.dt1.Value = Today
        Using j As New Jawab
            Klik(f.btn0T)
            ' btn0T fills the list of changes and btn0U writes them to the server. The success
            ' message starts with 'Data PNS sebanyak'.
            Klik(f.btn0U)
            Assert.Contains(j.Pesan, Function(p) p.StartsWith("Data PNS sebanyak"))
        End Using
        Dim m = Absen("SELECT nama, kd_gol, nm_gol, kd_esel, nama_esel, jabatan, jenis_jabatan, kd_skpd, kolok FROM com_master_pegawai WHERE nip = @p0", NipPindah).Rows(0)
        ' Expected: name with title, rank 34 as 'III/d', echelon 41 as 'IV.a', jabatan, type '1',
        ' OPD 8301 and kolok 8301000.
        Assert.Equal({"Pindah G10, S.E", "34", "III/d", "41", "IV.a", "Kepala Seksi Uji", "1", "8301", "8301000"}, m.ItemArray.Select(Function(v) CStr(v)).ToArray)
        Dim s = Absen("SELECT nama, kd_skpd, kolok, userupdate FROM com_shift_kerja WHERE nip = @p0", NipPindah).Rows(0)
        ' The shift row of this month gets the same name and codes, and userupdate changes from 1
        ' to 10017.
        Assert.Equal({"Pindah G10, S.E", "8301", "8301000", "10017"}, s.ItemArray.Select(Function(v) CStr(v)).ToArray)
        ' The reloaded grid shows the shift rows stamped by the sync.
        Assert.Contains(NipPindah, Kolom(f.DGVmasterPeg, 0))
    End Sub

    <Fact> Public Sub PushesInactiveStatusToTheServer()
        Unit()
        ' Retired 400 days ago. Its server rows start at 'OLD'.
        Pegawai(NipPensiun, "Pensiun G10", "11", Today.AddDays(-400))
        PegawaiAbsen(NipPensiun, Today)
        Dim f = Buka("g10_pr7")
        Sambung(f)
        ' Only dt0 is set before the inactive list is loaded.
        f.dt0.Value = Today
        Using j As New Jawab
            ' Button1 lists the inactive employees and Button2 pushes them. Both the master row
            ' and the shift row end with kd_skpd 'ZZ' and kolok '-'.
            Klik(f.Button1)
            Klik(f.Button2)
        End Using
        Dim m = Absen("SELECT kd_skpd, kolok FROM com_master_pegawai WHERE nip = @p0", NipPensiun).Rows(0)
        Assert.Equal({"ZZ", "-"}, m.ItemArray.Select(Function(v) CStr(v)).ToArray)
        Dim s = Absen("SELECT kd_skpd, kolok, userupdate FROM com_shift_kerja WHERE nip = @p0", NipPensiun).Rows(0)
        Assert.Equal({"ZZ", "-", "10017"}, s.ItemArray.Select(Function(v) CStr(v)).ToArray)
    End Sub

    <Fact> Public Sub SyncsOpdAndUnitHeadsToTheServer()
        Unit()
        Dim f = Buka("g10_pr8")
        Sambung(f)
        Using j As New Jawab
            ' Each update follows the loading of its own list: btn1T then btn1U for the OPDs,
            ' btn2T then btn2U for the units.
            Klik(f.btn1T)
            Klik(f.btn1U)
            Assert.Contains("Data OPD berhasil diupdate!", j.Pesan)
            Klik(f.btn2T)
            Klik(f.btn2U)
            Assert.Contains("Data UPT berhasil diupdate!", j.Pesan)
        End Using
        ' The empty heads that Unit wrote are now the kepala_unor heads.
        Dim d = Absen("SELECT nip_kepala_skpd, nama_kepala_skpd FROM com_master_departemen WHERE kode = '8301'").Rows(0)
        Assert.Equal({KepalaOpd, "Kepala Dinas G10"}, d.ItemArray.Select(Function(v) CStr(v)).ToArray)
        Dim u = Absen("SELECT NIP_KUDINAS, NM_KUDINAS FROM com_master_departemen_unit WHERE KOLOK = '8301001'").Rows(0)
        Assert.Equal({KepalaUnit, "Kepala Bidang G10"}, u.ItemArray.Select(Function(v) CStr(v)).ToArray)
        ' The presensi grids are reloaded with the new heads.
        Dim r = f.DGVdepart.Rows(Kolom(f.DGVdepart, 0).IndexOf("8301"))
        Assert.Equal(KepalaOpd, r.Cells(2).Value)
    End Sub

    <Fact> Public Sub AppliesAndChecksFingerprintStatus()
        ' Creates only a master row for the login NIP, with no shift rows. temp holds a
        ' fingerprint status of '2' for it.
        PegawaiAbsen(Nip)
        Absen("DELETE FROM temp WHERE nip = @p0", Nip)
        Absen("INSERT INTO temp (nip, stat) VALUES (@p0, '2')", Nip)
        Dim f = Buka("g10_pr9")
        Sambung(f)
        Using j As New Jawab
            ' Button5 shows the temp rows and Button4 copies their status into status_finger.
            ' Later, Button3 lists the result with the status in cell 2.
            Klik(f.Button5)
            Assert.Contains(Nip, Kolom(f.GrdStat, 0))
            Klik(f.Button4)
            Assert.Contains(j.Pesan, Function(p) p.StartsWith("Berhasil update"))
        End Using
        Assert.Equal("2", Absen("SELECT status_finger FROM com_master_pegawai WHERE nip = @p0", Nip).Rows(0)(0))
        Klik(f.Button3)
        Dim r = f.grdHasil.Rows(Kolom(f.grdHasil, 0).IndexOf(Nip))
        Assert.Equal("2", r.Cells(2).Value)
    End Sub

    <Fact> Public Sub ClosingDropsTheConnectionAndReturnsToTheMenu()
        Dim f = Buka("g10_pr10")
        Sambung(f)
        ' PicX must dispose the form, set MysqlConn to Nothing and show the menu again.
        Klik(f.PicX)
        Assert.True(f.IsDisposed)
        Assert.Null(MysqlConn)
        Assert.True(SIPINTER.My.MyProject.Forms.frm0_menu.Visible)
    End Sub

    ' Rules

    <Fact> Public Sub OnlyActiveEmployeesKeepTheirUnitAndOnlyTheFirstMonthsShiftChanges()
        Unit()
        ' awal is the first day of the current month, and the range runs from it to today.
        Dim awal As New Date(Today.Year, Today.Month, 1)
        Pegawai(NipPindah, "Pindah G10", "01", Today)
        Pegawai(NipCltn, "Cltn G10", "02", Today)
        ' NipPindah has shift rows for this month and last month. NipCltn, with kedhuk '02', has
        ' one for this month.
        PegawaiAbsen(NipPindah, awal, awal.AddMonths(-1))
        PegawaiAbsen(NipCltn, awal)
        Dim f = Buka("g10_pr11")
        Sambung(f)
        f.dt0.Value = awal
        f.dt1.Value = Today
        Using j As New Jawab
            Klik(f.btn0T)
            Klik(f.btn0U)
        End Using
        ' The same sync gives the active NipPindah OPD 8301 and sends NipCltn to 'ZZ' and '-'.
        Assert.Equal("8301", Absen("SELECT kd_skpd FROM com_master_pegawai WHERE nip = @p0", NipPindah).Rows(0)(0))
        Assert.Equal({"ZZ", "-"}, Absen("SELECT kd_skpd, kolok FROM com_master_pegawai WHERE nip = @p0", NipCltn).Rows(0).ItemArray.Select(Function(v) CStr(v)).ToArray)
        Dim s = Absen("SELECT bln, kd_skpd FROM com_shift_kerja WHERE nip = @p0 ORDER BY thn, bln", NipPindah)
        ' Only the shift row of awal's month changes, while last month's row keeps 'OLD'. Months
        ' are compared as two-digit text such as '03'.
        Assert.Equal("8301", s.Select("bln = '" & Format(awal.Month, "00") & "'")(0)("kd_skpd"))
        Assert.Equal("OLD", s.Select("bln = '" & Format(awal.AddMonths(-1).Month, "00") & "'")(0)("kd_skpd"))
    End Sub

    <Fact> Public Sub InactivatingLeavesTheChangedEmployeesList()
        Unit()
        Pegawai(NipPindah, "Pindah G10", "01", Today)
        PegawaiAbsen(NipPindah, Today)
        Dim f = Buka("h2_pr13")
        Sambung(f)
        f.dt0.Value = Today
        f.dt1.Value = Today
        Using j As New Jawab
            ' btn0T fills the list of changes, but Button1 is never clicked. Button2 must leave
            ' the listed employee's server row at 'OLD'.
            Klik(f.btn0T)
            Klik(f.Button2)
        End Using
        Assert.Equal("OLD", Absen("SELECT kd_skpd FROM com_master_pegawai WHERE nip = @p0", NipPindah).Rows(0)(0))
    End Sub

    <Fact> Public Sub SyncWaitsForAConnectionAndAWrongPasswordIsRefused()
        Pegawai(NipPindah, "Pindah G10", "01", Today)
        PegawaiAbsen(NipPindah, Today)
        Dim f = Buka("g10_pr12")
        Using j As New Jawab
            ' A wrong password must fail with 'Tidak dapat tersambung ke server!' and leave the
            ' form 'Terputus...'.
            Sambung(f, "bukan")
            Assert.Contains("Tidak dapat tersambung ke server!", j.Pesan)
            Assert.Equal("Terputus...", f.lblCon.Text)
            Klik(f.btn0T)
            Klik(f.btn0U)
            Klik(f.btn1U)
            Klik(f.Button2)
            ' Of the four clicks after that, exactly three answer with a 'belum tersambung'
            ' message, and nothing reaches the server.
            Assert.Equal(3, j.Pesan.Where(Function(p) p.Contains("belum tersambung")).Count)
        End Using
        Assert.Equal("OLD", Absen("SELECT kd_skpd FROM com_master_pegawai WHERE nip = @p0", NipPindah).Rows(0)(0))
    End Sub

End Class

''' <summary>
''' frm45_Petajab: the structural-position tree, the holder with photo and histories, the SKP with
''' attendance from the attendance server (PetaJabHost/PetaJabPort, database kabupaten_absensi).
''' </summary>
Public Class PetajabTests
    Implements IDisposable
    Const Nip As String = "198310202008011010"
    Const Pejabat As String = "198310212008011011"
    Const Mantan As String = "195310222008011012"

    ''' <summary>The holder's attendance row on the shared server goes when a test ends.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' The holder's shift row is on kabupaten_absensi, not daerah_absensi. AbsenDi reaches that
        ' database by name.
        PresensiTests.AbsenDi("kabupaten_absensi", "DELETE FROM com_shift_kerja WHERE nip = @p0", Pejabat)
    End Sub

    ''' <summary>Positions G10A &gt; G10B &gt; G10C; G10X is marked pj, G10Y names a parent that is not there.</summary>
    Private Sub Jabatan()
        ' LIKE 'G10%' clears every test position, G10X and G10Y included.
        Baca("DELETE FROM refjabstr WHERE kdjabstr LIKE 'G10%'")
        ' G10B has pj '' and must still appear in the tree. Only G10X, with pj 'Y', is expected to
        ' be left out. G10Y's parent, G10Z, does not exist.
        Baca("INSERT INTO refjabstr (kdjabstr, nmjab, kdesl, par, pj) VALUES ('G10A', 'KEPALA DINAS UJI G10', '21', NULL, NULL), ('G10B', 'SEKRETARIS UJI G10', '31', 'G10A', ''), " &
             "('G10C', 'KASUBAG UJI G10', '41', 'G10B', NULL), ('G10X', 'JABATAN PJ G10', '31', 'G10A', 'Y'), ('G10Y', 'JABATAN LEPAS G10', '41', 'G10Z', NULL)")
    End Sub

    ''' <summary>The active holder of G10B with a photo, and a retired former holder of it.</summary>
    Private Sub Pemangku()
        ' Both rows hold G10B: Pejabat with kedhuk '01' and Mantan with '11'. Only Pejabat is
        ' expected as the holder.
        For Each n In {Pejabat, Mantan}
            Baca("DELETE FROM dbpns WHERE pns_pnsnip = @p0", n)
        Next
        Baca("INSERT INTO dbpns (pns_pnsnip, pns_pnsnam, pns_glrdpn, pns_kedhuk, pns_statpn, pns_golru, pns_unitor, pns_kodesl, pns_jnsjab, pns_jabstr, pns_namjab, pns_tmtstr, pns_penddk) " &
             "VALUES (@p0, 'Pejabat G10', 'Drs.', '01', '2', '41', '504', '31', '1', 'G10B', 'Sekretaris Uji G10', '2020-01-02', '4000'), " &
             "(@p1, 'Mantan G10', '', '11', '2', '42', '504', '31', '1', 'G10B', 'Sekretaris Uji G10', '2010-01-02', '4000')", Pejabat, Mantan)
        ' The photo is written as <NIP>.JPG under App_Path\image\foto, the path the form shows it
        ' from.
        Dim foto = IO.Path.Combine(App_Path, "image", "foto")
        IO.Directory.CreateDirectory(foto)
        Using b As New Drawing.Bitmap(30, 40)
            b.Save(IO.Path.Combine(foto, Pejabat & ".JPG"), Drawing.Imaging.ImageFormat.Jpeg)
        End Using
    End Sub

    Private Function Buka(ByVal id As String) As frm45_Petajab
        ' Logs in with right 1005 at unit 50401.
        MasukSebagai(id, Nip, "50401", "1005")
        Dim m = SIPINTER.My.MyProject.Forms.frm0_menu
        Using j As New Jawab
            m.Show()
            Application.DoEvents()
            Klik(m.lbl45)
        End Using
        Dim f = SIPINTER.My.MyProject.Forms.frm45_Petajab
        Assert.True(f.Visible)
        Return f
    End Function

    Private Function Simpul(ByVal f As frm45_Petajab, ByVal kode As String) As TreeNode
        ' Find with True searches every level by node Name, which holds the position code.
        ' FirstOrDefault gives Nothing when the code is not in the tree.
        Return f.TreeView1.Nodes.Find(kode, True).FirstOrDefault
    End Function

    ''' <summary>Picks the position in the tree, as the user clicks it.</summary>
    Private Sub Pilih(ByVal f As frm45_Petajab, ByVal kode As String)
        ' Setting SelectedNode raises AfterSelect as a click would, and DoEvents lets the holder's
        ' details load.
        f.TreeView1.SelectedNode = Simpul(f, kode)
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks a history arrow: its handler takes MouseClick.</summary>
    Private Sub KlikPanah(ByVal p As PictureBox)
        ' OnMouseClick is protected, so reflection calls it with a single left click at (5, 5).
        p.GetType.GetMethod("OnMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(p, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
        Application.DoEvents()
    End Sub

    Private Sub KlikSel(ByVal g As DataGridView, ByVal baris As Integer)
        ' The first visible cell becomes current, and its column goes into the event arguments.
        g.CurrentCell = g.Rows(baris).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
        g.GetType.GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {New DataGridViewCellEventArgs(g.CurrentCell.ColumnIndex, baris)})
        Application.DoEvents()
    End Sub

    <Fact> Public Sub TreeShowsThePositionsUnderTheirParents()
        Jabatan()
        Dim f = Buka("g10_pj1")
        Dim a = Simpul(f, "G10A")
        Assert.Equal("KEPALA DINAS UJI G10", a.Text)
        Assert.Null(a.Parent)
        ' Each node hangs under its parent's node: G10A at the root, G10B under it and G10C under
        ' G10B.
        Assert.Equal("G10A", Simpul(f, "G10B").Parent.Name)
        Assert.Equal("G10B", Simpul(f, "G10C").Parent.Name)
    End Sub

    <Fact> Public Sub PickingAPositionShowsItsHolderWithPhoto()
        Jabatan()
        Pemangku()
        Dim f = Buka("g10_pj2")
        Pilih(f, "G10B")
        Assert.Equal(Pejabat, f.txt0.Text)
        Assert.Equal("Drs. Pejabat G10", f.txt1.Text)
        ' Education 4000 shows as 'S-1', echelon 31 as 'III.a' and rank 41 as 'Pembina' and
        ' 'IV/a'. TMT 2020-01-02 follows the position name as 02-01-2020.
        Assert.Equal("S-1", f.txt2.Text)
        Assert.Equal("III.a", f.txt3.Text)
        Assert.Equal("Sekretaris Uji G10, TMT. 02-01-2020", f.txt4.Text)
        Assert.Equal("Pembina", f.txt6.Text)
        Assert.Equal("IV/a", f.txt7.Text)
        Assert.NotNull(f.pic.Image)
    End Sub

    <Fact> Public Sub HistoryPanelsShowTheHoldersRecords()
        Jabatan()
        Pemangku()
        Baca("DELETE FROM rwjabatan WHERE jab_pnsnip = @p0", Pejabat)
        Baca("INSERT INTO rwjabatan (jab_pnsnip, jab_jnsjab, jab_nmjab, jab_nmunor, jab_noskep, jab_tmtjab, jab_tgskep) VALUES " &
             "(@p0, '1', 'Sekretaris Uji G10', 'Dinas Uji', 'SK/2', '2020-01-02', '2019-12-20'), (@p0, '3', 'Pelaksana Uji G10', 'Dinas Uji', 'SK/1', '2012-01-02', '2011-12-20')", Pejabat)
        Baca("DELETE FROM rwpendik WHERE dik_pnsnip = @p0", Pejabat)
        ' The new university id is stored in dik_univ_id, which links the education row to the
        ' name shown in grid column 4.
        Dim univ = Baca("INSERT INTO universitas (univ_name, univ_kel) VALUES ('Universitas Uji G10', '2') RETURNING univ_id").Rows(0)(0)
        Baca("INSERT INTO rwpendik (dik_pnsnip, dik_tktdik, dik_dikkod, dik_nmsek, dik_kotadik, dik_nosttb, dik_univ_id) VALUES (@p0, '40', '4000', 'Universitas Uji G10', 'Lanrivik', 'IJZ-1', @p1)", Pejabat, univ)
        Baca("DELETE FROM rwdiklat WHERE lat_pnsnip = @p0", Pejabat)
        Baca("INSERT INTO rwdiklat (lat_pnsnip, lat_kodlat, lat_lokasi, lat_instansi, lat_angkat, lat_sttpp, lat_jmljam, lat_tmtlat) VALUES (@p0, '3', 'Lanrivik', 'BPSDM', 'II', 'STTPL-3', 360, '2018-05-05')", Pejabat)
        Baca("DELETE FROM rwdiklattek WHERE lat_nip = @p0", Pejabat)
        Baca("INSERT INTO rwdiklattek (lat_nip, lat_namlat, lat_lok, lat_instansi, lat_jam, lat_sttp, lat_tglsttp) VALUES (@p0, 'Diklat Arsip G10', 'Lanrivik', 'ANRI', 40, 'STTP-9', '2019-06-06')", Pejabat)
        Dim f = Buka("g10_pj3")
        Pilih(f, "G10B")
        ' Each arrow opens its own panel and shrinks the one before it to height 1, as p1 does
        ' after PicL2.
        KlikPanah(f.PicL1)
        Assert.Equal(2, f.grdJab.RowCount)
        Assert.Equal("Jumlah Riwayat Jabatan : 2", f.lblJabatan.Text)
        Assert.Equal("Sekretaris Uji G10", f.tJab1.Text)
        Assert.True(f.p1.Height > 1)
        KlikPanah(f.PicL2)
        Assert.Equal("Universitas Uji G10", f.grdDik.Item(4, 0).Value)
        Assert.Equal("S-1", f.txtDik0.Text)
        Assert.Equal(1, f.p1.Height)
        KlikPanah(f.PicL3)
        Assert.Equal(1, f.DGVLatPim.RowCount)
        Assert.Equal("Lanrivik", f.txtPim1.Text)
        KlikPanah(f.PicL4)
        Assert.Equal(1, f.grdLat.RowCount)
        Assert.Equal("Diklat Arsip G10", f.tDik0.Text)
        ' The open panel's arrow closes it.
        KlikPanah(f.PicL4)
        Assert.Equal(1, f.P4.Height)
    End Sub

    ''' <summary>The leadership training grid shows location, agency and batch under their own headers.</summary>
    <Fact> Public Sub LeadershipTrainingColumnsUnderTheirHeaders()
        Jabatan()
        Pemangku()
        Baca("DELETE FROM rwdiklat WHERE lat_pnsnip = @p0", Pejabat)
        Baca("INSERT INTO rwdiklat (lat_pnsnip, lat_kodlat, lat_lokasi, lat_instansi, lat_angkat, lat_sttpp, lat_jmljam, lat_tmtlat) VALUES (@p0, '3', 'Lanrivik', 'BPSDM', 'II', 'STTPL-3', 360, '2018-05-05')", Pejabat)
        Dim f = Buka("g10_pj8")
        Pilih(f, "G10B")
        KlikPanah(f.PicL3)
        Dim g = f.DGVLatPim
        ' Columns are found by header text, not index, so the test checks which header each value
        ' sits under.
        Dim kolom = Function(judul As String) g.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.HeaderText = judul).Index
        Assert.Equal({"Lanrivik", "BPSDM", "II"}, {g.Item(kolom("LOKASI"), 0).Value, g.Item(kolom("INSTANSI"), 0).Value, g.Item(kolom("ANGKATAN"), 0).Value})
    End Sub

    <Fact> Public Sub ClickingAHistoryRowShowsItsDetails()
        Jabatan()
        Pemangku()
        Baca("DELETE FROM rwjabatan WHERE jab_pnsnip = @p0", Pejabat)
        Baca("INSERT INTO rwjabatan (jab_pnsnip, jab_jnsjab, jab_nmjab, jab_nmunor, jab_noskep, jab_tmtjab, jab_tgskep) VALUES " &
             "(@p0, '1', 'Sekretaris Uji G10', 'Dinas Uji', 'SK/2', '2020-01-02', '2019-12-20'), (@p0, '3', 'Pelaksana Uji G10', 'Dinas Uji', 'SK/1', '2012-01-02', '2011-12-20')", Pejabat)
        Dim f = Buka("g10_pj4")
        Pilih(f, "G10B")
        KlikPanah(f.PicL1)
        KlikSel(f.grdJab, 0)
        Assert.Equal("Struktural", f.tJab0.Text)
        Assert.Equal("Sekretaris Uji G10", f.tJab1.Text)
        Assert.Equal("SK/2", f.tJab3.Text)
    End Sub

    <Fact> Public Sub SkpAndLastMonthsAttendanceAreCharted()
        Jabatan()
        Pemangku()
        Dim th = Today.Year
        Baca("DELETE FROM skp_tabskp WHERE tab_nip = @p0", Pejabat)
        ' 87.125 for this year is expected as 87.13 and th - 2 as 80. th - 1, th - 3 and th - 4
        ' have no row and show 0.
        Baca("INSERT INTO skp_tabskp (tab_nip, tab_periodth, tab_npk) VALUES (@p0, @p1, 87.125), (@p0, @p2, 80)", Pejabat, th, th - 2)
        Dim lalu = Today.AddMonths(-1)
        PresensiTests.AbsenDi("kabupaten_absensi", "DELETE FROM com_shift_kerja WHERE nip = @p0", Pejabat)
        ' Statuses for days 1 to 10 of last month: three 1s, one 2, one 3, one 4, two 6s, one 5
        ' and one empty. These are charted as 3, 1, 1, 1 and 2.
        PresensiTests.AbsenDi("kabupaten_absensi", "INSERT INTO com_shift_kerja (nip, thn, bln, status_1, status_2, status_3, status_4, status_5, status_6, status_7, status_8, status_9, status_10) " &
                              "VALUES (@p0, @p1, @p2, '1', '1', '1', '2', '3', '4', '6', '6', '5', '')", Pejabat, CStr(lalu.Year), Format(lalu.Month, "00"))
        Dim f = Buka("g10_pj5")
        Pilih(f, "G10B")
        KlikPanah(f.PicL5)
        ' Five years, newest first; a year without SKP is 0, a score is rounded to two places.
        Dim skp = f.Chart1.Series(0).Points
        Assert.Equal({CStr(th), CStr(th - 1), CStr(th - 2), CStr(th - 3), CStr(th - 4)}, skp.Select(Function(p) p.AxisLabel).ToArray)
        Assert.Equal({87.13, 0, 80, 0, 0}, skp.Select(Function(p) p.YValues(0)).ToArray)
        ' Days by status: 1 present, 2 late, 3 and 4 leaving early, 6 absent; other codes are not counted.
        Dim absen = f.Chart2.Series(0).Points
        Assert.Equal({"Hadir", "Terlambat", "PC", "TPC", "TK"}, absen.Select(Function(p) p.AxisLabel).ToArray)
        Assert.Equal({3.0, 1, 1, 1, 2}, absen.Select(Function(p) p.YValues(0)).ToArray)
        ' The label names last month through NamaBulan, the same month the shift row was written
        ' for.
        Assert.Equal("Rekap Presensi Elektronik Bulan " & NamaBulan(lalu.Month), f.lblPresensi.Text)
    End Sub

    ' Rules

    <Fact> Public Sub TreeLeavesOutPjPositionsAndPositionsWithoutParent()
        Jabatan()
        Dim f = Buka("g10_pj6")
        Assert.Null(Simpul(f, "G10X"))
        Assert.Null(Simpul(f, "G10Y"))
        ' G10C sits at level 2, two levels below the root G10A.
        Assert.Equal(2, Simpul(f, "G10C").Level)
    End Sub

    <Fact> Public Sub ThePositionsHolderIsItsActiveEmployee()
        Jabatan()
        Pemangku()
        Dim f = Buka("g10_pj7")
        Pilih(f, "G10B")
        Assert.Equal(Pejabat, f.txt0.Text)
        ' A position nobody holds shows nobody.
        Pilih(f, "G10C")
        Assert.Equal("", f.txt0.Text)
        Assert.Equal("", f.txt1.Text)
    End Sub

End Class
