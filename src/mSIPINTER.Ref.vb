Partial Public Module mSIPINTER

#Region "Pegawai"
    ''' <summary>
    ''' Fills ArrPNS for one employee: (0) full name, (1) education, (2) position, (3) echelon,
    ''' (4) golongan, (5) pangkat, (6) TMT of the position, (7) Diklat Pim level, (8) NIP. The key
    ''' is a NIP, or a structural position code (frm45_Petajab's tree), which finds the active
    ''' employee holding it. An unknown key leaves every slot empty.
    ''' </summary>
    Public Sub CariPNS(ByVal nip As Object)
        For i As Integer = 0 To 8
            ArrPNS(i) = ""
        Next
        Dim t As DataTable = TabelRef("SELECT a.pns_glrdpn,a.pns_pnsnam,a.pns_glrblk,f.nm_penddk,a.pns_namjab,e.ech_echnam,b.nm_gol,b.nm_pkt," &
            "CASE a.pns_jnsjab WHEN '1' THEN a.pns_tmtstr WHEN '2' THEN a.pns_tmtfun END AS tmtjab,a.pns_latstr,a.pns_pnsnip " &
            "FROM dbpns a LEFT JOIN golru b ON a.pns_golru = b.kd_gol LEFT JOIN penddk f ON a.pns_penddk = f.kd_penddk " &
            "LEFT JOIN eselon e ON a.pns_kodesl = e.ech_echcod WHERE a.pns_pnsnip = @p0 OR (a.pns_jabstr = @p0 AND substring(a.pns_kedhuk FROM 1 FOR 1) = '0')", nip & "")
        If t.Rows.Count = 0 Then Exit Sub
        With t.Rows(0)
            ArrPNS(0) = FullName(.Item(0), .Item(1), .Item(2))
            ArrPNS(1) = .Item(3).ToString
            ArrPNS(2) = .Item(4).ToString
            ArrPNS(3) = .Item(5).ToString
            ArrPNS(4) = .Item(6).ToString
            ArrPNS(5) = .Item(7).ToString
            If IsDate(.Item(8)) Then ArrPNS(6) = Format(CDate(.Item(8)), "dd-MM-yyyy") Else ArrPNS(6) = .Item(8).ToString
            ' pns_latstr 1 to 4 name the level as the DUK print does.
            Select Case .Item(9).ToString
                Case "1" : ArrPNS(7) = "Pim I"
                Case "2" : ArrPNS(7) = "Pim II"
                Case "3" : ArrPNS(7) = "Pim III"
                Case "4" : ArrPNS(7) = "Pim IV"
            End Select
            ArrPNS(8) = .Item(10).ToString
        End With
    End Sub

    ''' <summary>
    ''' The position code of the employee, as jab_id() gives it for the position type.
    ''' </summary>
    Public Function KodeJab(ByVal nip As String) As String
        Return NilaiRef("SELECT jab_id(pns_pnsnip,pns_jnsjab) FROM dbpns WHERE pns_pnsnip = @p0", nip)
    End Function

    ''' <summary>
    ''' pns_jnsjab 1, 2 and 3 give "Struktural", "JFT" and "JFU"; anything else gives "".
    ''' </summary>
    Public Function JenisJabatan(ByVal nip As String) As String
        Select Case NilaiRef("SELECT pns_jnsjab FROM dbpns WHERE pns_pnsnip = @p0", nip)
            Case "1" : Return "Struktural"
            Case "2" : Return "JFT"
            Case "3" : Return "JFU"
        End Select
        Return ""
    End Function

    Public Function TugasGuru(ByVal nip As String) As String
        Return NilaiRef("SELECT b.guru_nmtgs FROM dbpns a, tgsguru b WHERE a.pns_tgsgrds = b.guru_idtgs AND a.pns_pnsnip = @p0", nip)
    End Function

    ''' <summary>
    ''' The additional duty (tgstam) of the employee, "" when there is none.
    ''' </summary>
    Public Function NamaKS(ByVal nip As String) As String
        Return NilaiRef("SELECT y.tam_namtam FROM dbpns x, tgstam y WHERE x.pns_tgstam = y.tam_kdtam AND x.pns_pnsnip = @p0", nip)
    End Function

    ''' <summary>
    ''' The parent-unit code (kdinsduk) of the employee's unit.
    ''' </summary>
    Public Function xUnitInduk(ByVal nip As String) As String
        Return NilaiRef("SELECT b.kdinsduk FROM dbpns a, refunkerdetil b WHERE a.pns_unitor = b.kdunker AND a.pns_pnsnip = @p0", nip)
    End Function
#End Region

#Region "Referensi"
    ''' <summary>
    ''' The grade code of a text such as "Penata (III/c)": the part in brackets is matched with
    ''' golru.nm_gol. Text without brackets is matched whole.
    ''' </summary>
    Public Function KodeGol(ByVal pangkatGol As String) As String
        Dim s As String = pangkatGol & ""
        Dim a As Integer = s.LastIndexOf("(")
        Dim b As Integer = s.LastIndexOf(")")
        If a >= 0 And b > a Then s = s.Substring(a + 1, b - a - 1)
        Return NilaiRef("SELECT kd_gol FROM golru WHERE nm_gol = @p0", Trim(s))
    End Function

    Public Function Golru(ByVal kdGol As String) As String
        Return NilaiRef("SELECT nm_gol FROM golru WHERE kd_gol = @p0", kdGol)
    End Function

    ''' <summary>
    ''' The echelon code for an echelon name; the eselon table also holds the names JFT and JFU.
    ''' </summary>
    Public Function kdEselon(ByVal namaEselon As String) As String
        Return NilaiRef("SELECT ech_echcod FROM eselon WHERE ech_echnam = @p0", namaEselon)
    End Function

    ''' <summary>
    ''' The position category that the eselon table gives for an echelon name (ech_jab).
    ''' </summary>
    Public Function JenisJabatanASN(ByVal namaEselon As String) As String
        Return NilaiRef("SELECT ech_jab FROM eselon WHERE ech_echnam = @p0", namaEselon)
    End Function

    Public Function JenisKP(ByVal kode As Object) As String
        Return NilaiRef("SELECT jnskp_nam FROM refjnskp WHERE jnskp_id = @p0", kode & "")
    End Function

    ''' <summary>
    ''' "" when the unit is no school. Otherwise the level digit that starts the teacher task
    ''' codes (2 for an SD in dbsd, 3 for an SMP in dbsmp) followed by the school's id.
    ''' </summary>
    Public Function KodeSekolah(ByVal unit As String) As String
        Return NilaiRef("SELECT '2' || sd_idsd FROM dbsd WHERE sd_idsd = @p0 UNION ALL SELECT '3' || smp_idsmp FROM dbsmp WHERE smp_idsmp = @p0 LIMIT 1", unit)
    End Function

    ''' <summary>
    ''' The parent-agency name (nminsduk) of a unit code, which may be a unit or a parent unit.
    ''' </summary>
    Public Function InsDuk(ByVal unit As String) As String
        Return NilaiRef("SELECT nminsduk FROM refunkerdetil WHERE kdunker = @p0 OR kdinsduk = @p0 ORDER BY kdunker LIMIT 1", unit)
    End Function

    ''' <summary>
    ''' The basic salary of the ThGaji table for a grade and years of service: the cpns column for
    ''' status 1 (CPNS), the pns column otherwise. "0" when the table has no such row.
    ''' </summary>
    Public Function GajiPokok(ByVal kdGol As String, ByVal masaKerja As Decimal, ByVal status As String) As String
        Dim kolom As String = "pns"
        If status = "1" Then kolom = "cpns"
        Dim gaji As String = NilaiRef("SELECT " & kolom & " FROM tabelgaji WHERE gol = @p0 AND mk = @p1 AND tahun = @p2", kdGol, Int(masaKerja).ToString, ThGaji & "")
        If gaji = "" Then Return "0"
        Return gaji
    End Function

    ''' <summary>
    ''' The next running number of a study-permit letter ("IB"), counted per education level and
    ''' per year of the letter date in izinbelajar.
    ''' </summary>
    Public Function AutoNum(ByVal jenjang As Object, ByVal jenis As String) As Integer
        Return CInt(Desimal(NilaiRef("SELECT COALESCE(MAX(a.izin_noauto),0) + 1 FROM izinbelajar a, penddk c " &
            "WHERE a.izin_pnddk_id = c.kd_penddk AND c.kd_tktdik = @p0 AND date_part('year',a.izin_tgl) = @p1", jenjang & "", Year(Now).ToString)))
    End Function

    ''' <summary>
    ''' True while today lies in the proposal period of service kode (mts_refusul.refusul_mulai to
    ''' refusul_sampai). Otherwise it tells the user and gives False.
    ''' </summary>
    Public Function CekJadwal(ByVal kode As String) As Boolean
        Dim t As DataTable = TabelRef("SELECT refusul_name, (CURRENT_DATE BETWEEN refusul_mulai AND refusul_sampai) AS buka FROM mts_refusul WHERE refusul_id = @p0", kode)
        If t.Rows.Count <> 0 AndAlso t.Rows(0).Item(1).ToString = "True" Then Return True
        Dim nama As String = ""
        If t.Rows.Count <> 0 Then nama = t.Rows(0).Item(0).ToString
        MsgBox("Jadwal usul " & nama & " belum dibuka atau sudah ditutup.", MsgBoxStyle.Information, "JADWAL DITUTUP")
        Return False
    End Function
#End Region

#Region "Penilaian"
    ' The band limits below are the government's standard ones as understood here: IPP 91-100
    ' Sangat Tinggi, 81-90 Tinggi, 71-80 Sedang, 61-70 Rendah, up to 60 Sangat Rendah; SKP and
    ' behaviour 91 and up Sangat Baik, 76-90 Baik, 61-75 Cukup, 51-60 Kurang, up to 50 Buruk.

    Public Function KategoriIPP(ByVal skor As Decimal) As String
        If skor > 90 Then Return "Sangat Tinggi"
        If skor > 80 Then Return "Tinggi"
        If skor > 70 Then Return "Sedang"
        If skor > 60 Then Return "Rendah"
        Return "Sangat Rendah"
    End Function

    Public Function Kriteria(ByVal nilai As Decimal) As String
        Return Choose(CInt(NilKriteria(nilai)), "Sangat Baik", "Baik", "Cukup", "Kurang", "Buruk")
    End Function

    ''' <summary>
    ''' The level digit of a behaviour score, 1 (Sangat Baik) to 5 (Buruk), in the bands of
    ''' Kriteria.
    ''' </summary>
    Public Function NilKriteria(ByVal nilai As Decimal) As String
        If nilai > 90 Then Return "1"
        If nilai > 75 Then Return "2"
        If nilai > 60 Then Return "3"
        If nilai > 50 Then Return "4"
        Return "5"
    End Function

    ''' <summary>
    ''' The description of a behaviour criterion id (aspect digit and level digit).
    ''' </summary>
    Public Function Uraian(ByVal kritId As String) As String
        Return NilaiRef("SELECT krit_urai FROM skp_refkrit WHERE krit_id = @p0", kritId)
    End Function
#End Region

#Region "Query"
    ''' <summary>A SELECT on the main database with values bound as @p0, @p1 ...; a failure gives an empty table.</summary>
    Private Function TabelRef(ByVal sql As String, ByVal ParamArray nilai() As Object) As DataTable
        Dim t As New DataTable
        SetTabelPG(t, sql, nilai)
        Return t
    End Function

    ''' <summary>
    ''' The first column of the first row as text, "" when there is none.
    ''' </summary>
    Private Function NilaiRef(ByVal sql As String, ByVal ParamArray nilai() As Object) As String
        Dim t As DataTable = TabelRef(sql, nilai)
        If t.Rows.Count = 0 Then Return ""
        Return t.Rows(0).Item(0).ToString
    End Function
#End Region

End Module
