Partial Public Module mSIPINTER

    ''' <summary>
    ''' Stages the cover letter of a proposal batch: empties temp and writes the one row that
    ''' frmProofUsul shows for editing, a Perangkat Daerah, b Unit/Satuan, c Nomor, d Lampiran,
    ''' e Perihal, f/g/h the signatory's position, name and NIP, i the letter date. The unit names
    ''' come from refunkerdetil, the signatory from kepala_pd_plt for the unit's Perangkat Daerah.
    ''' </summary>
    Public Sub Pracetak(ByVal namaPertama As String, ByVal jumlah As Integer, ByVal kodeUnit As String, ByVal perihal As String, ByVal nomor As String, ByVal tanggal As Date)
        Dim isi(8) As String
        For i As Integer = 0 To 8 : isi(i) = "" : Next

        Dim tUnit As DataTable = TabelRef("SELECT nminsduk as a,nmunker as b FROM refunkerdetil WHERE kdunker = @p0", kodeUnit)
        If tUnit.Rows.Count <> 0 Then
            isi(0) = tUnit.Rows(0)("a").ToString
            isi(1) = tUnit.Rows(0)("b").ToString
        End If
        isi(2) = nomor
        isi(3) = jumlah & " berkas"
        ' The first employee names the batch; "dkk." stands for the others.
        isi(4) = perihal & " a.n. " & namaPertama & If(jumlah > 1, " dkk.", "")
        Dim tKepala As DataTable = TabelRef("SELECT d as a,c as b,b as c FROM kepala_pd_plt WHERE a = @p0", KunciPD(kodeUnit))
        If tKepala.Rows.Count <> 0 Then
            isi(5) = tKepala.Rows(0)("a").ToString
            isi(6) = tKepala.Rows(0)("b").ToString
            isi(7) = tKepala.Rows(0)("c").ToString
        End If
        isi(8) = SebutTanggal(tanggal)

        EntryData("DELETE FROM temp")
        EntryData("INSERT INTO temp(a,b,c,d,e,f,g,h,i) VALUES(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8)", isi)
    End Sub

    ''' <summary>
    ''' Stages a position recap for fRptRkpJab: empties temp and writes one row per row the grid
    ''' shows (its filter applied), a = number, b to g = the grid's columns 0 to 5 as shown
    ''' (NIP, name, grade, position, TMT, unit), h = the title.
    ''' </summary>
    Public Sub PrintRkpJab(ByVal grid As DataGridView, ByVal judul As String)
        EntryData("DELETE FROM temp")
        Dim no As Integer = 0
        For Each baris As DataGridViewRow In grid.Rows
            If baris.IsNewRow OrElse Not baris.Visible Then Continue For
            no += 1
            Dim isi(7) As String
            isi(0) = no.ToString
            For k As Integer = 0 To 5
                isi(k + 1) = Convert.ToString(baris.Cells(k).FormattedValue)
            Next
            isi(7) = judul
            EntryData("INSERT INTO temp(a,b,c,d,e,f,g,h) VALUES(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7)", isi)
        Next
    End Sub

    ''' <summary>
    ''' Fills Tembusan(0..4), the copy-to lines of the transfer letter: the heads of the old and
    ''' the new Perangkat Daerah, then the heads of the old and the new unit (each position once,
    ''' from kepala_unor), then the employee; unused lines stay "".
    ''' </summary>
    Public Sub yTembusan(ByVal unitLama As String, ByVal unitBaru As String)
        Dim baris As New List(Of String)
        For Each jabatan As String In {KepalaCetak(unitLama, True), KepalaCetak(unitBaru, True), KepalaCetak(unitLama, False), KepalaCetak(unitBaru, False)}
            If jabatan <> "" AndAlso Not baris.Contains(jabatan) Then baris.Add(jabatan)
        Next
        baris.Add("Yang bersangkutan")
        For i As Integer = 0 To 4
            Tembusan(i) = If(i < baris.Count, baris(i), "")
        Next
    End Sub

    ' The Perangkat Daerah key of a unit code, as the head lookups use it: the first character
    ' when it is below 4, otherwise the first three.
    Private Function KunciPD(ByVal unit As String) As String
        unit = If(unit, "")
        If Val(Mid(unit, 1, 1)) < 4 Then Return Mid(unit, 1, 1)
        Return Mid(unit, 1, 3)
    End Function

    ' The position of the head in kepala_unor: of the unit's Perangkat Daerah, or else of the
    ' closest unit on the unit's code (the code itself or its prefix of 1, 3, 5, 7, 8 or 11).
    Private Function KepalaCetak(ByVal unit As String, ByVal pd As Boolean) As String
        If pd Then Return NilaiRef("SELECT jabatan FROM kepala_unor WHERE kode = @p0", KunciPD(unit))
        Return NilaiRef("SELECT jabatan FROM kepala_unor WHERE kode IN (@p0, substring(@p0 from 1 for 1), " &
                        "substring(@p0 from 1 for 3), substring(@p0 from 1 for 5), substring(@p0 from 1 for 7), " &
                        "substring(@p0 from 1 for 8), substring(@p0 from 1 for 11)) ORDER BY kode DESC LIMIT 1", If(unit, ""))
    End Function

End Module
