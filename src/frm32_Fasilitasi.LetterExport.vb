' Fills an Excel template with the employees ticked in the form's grid and lets the user save the
' result as a proposal attachment. ExpSurat uses the text of cB0 to pick the template and, for
' Karpeg and Taspen, a SQL prefix. It opens the template's DUK sheet through late-bound Excel
' automation and writes one sheet row per checked grid row, starting at row 10. Each row combines
' grid values, a per-employee lookup through SetTabel or SetTabelPG, and flag columns from the
' grid; the filled block is then bordered and a place-and-date footer is written below it. Both
' Select Case blocks must be driven by the same cB0 text, because the second relies on the
' template and sp chosen by the first. Finally a save dialog offers to write the workbook, and
' Excel is shown whether or not the user saves.
Imports MySql.Data.MySqlClient
Imports Microsoft.Office.Interop.Excel

Partial Public Class frm32_Fasilitasi
    Inherits System.Windows.Forms.Form

    Private Sub ExpSurat()
        ' rc is the next sheet row to fill. Data starts at row 10, under the header on row 9, and
        ' column A gets rc - 9, so the first exported employee is numbered 1, the second 2, and so
        ' on.
        Dim rc As Integer = 10
        Dim tmp, s As String
        Dim dt As System.Data.DataTable
        Dim obook, osheet, oapp As Object
        Dim sp, sf As String
        tmp = ""
        ' s is the mark written for a grid flag whose text equals "1"; any other flag value writes
        ' "-" instead.
        s = "v"
        sp = ""
        ' Excel is created by ProgID and used late-bound through Object variables, so calls on
        ' oapp, obook and osheet are resolved at run time. The Interop import here supplies the
        ' border enums used below.
        oapp = CreateObject("Excel.Application")
        ' This first Select Case picks the template under App_Path\asset, and Karis and Karsu
        ' share one template. Only Karpeg and Taspen set sp, a query prefix ending inside an open
        ' quote, so the escaped NIP and a closing quote can be appended for each row.
        Select Case cB0.Text
            Case "Usul Cuti"
                tmp = "\asset\UsulCuti.xls"
            Case "Usul Karpeg"
                tmp = "\asset\karpeg.xls"
                sp = "SELECT a.pns_pnsnip,a.pns_skpns,a.pns_tglskpns,a.pns_tmtpns,d.nminsduk FROM dbpns a, refunkerdetil d WHERE a.pns_unitor = d.kdunker AND a.pns_pnsnip = '"
            Case "Usul Karis"
                tmp = "\asset\karisu.xls"
            Case "Usul Karsu"
                tmp = "\asset\karisu.xls"
            Case "Usul Taspen"
                tmp = "\asset\taspen.xls"
                ' Same shape as the Karpeg prefix, but it reads pns_skcpns, pns_tglskcpns and
                ' pns_tmtcpn, which land in sheet columns D to F.
                sp = "SELECT a.pns_pnsnip,a.pns_skcpns,a.pns_tglskcpns,a.pns_tmtcpn,d.nminsduk FROM dbpns a, refunkerdetil d WHERE a.pns_unitor = d.kdunker AND a.pns_pnsnip = '"
            Case "Usul Satyalancana"
                tmp = "\asset\harga.xls"
        End Select
        ' Every template must contain a worksheet named DUK, which receives all the cells written
        ' below.
        obook = oapp.Workbooks.Open(App_Path & tmp)
        osheet = obook.Worksheets("DUK")
        ' The wait cursor covers the filling and the save dialog, and is set back to Default after
        ' Excel is shown.
        Me.Cursor = Cursors.WaitCursor
        With osheet
            ' Each branch of this second Select Case writes cells at the positions its template
            ' expects, and Karpeg and Taspen reuse the sp set above, so the case texts must match
            ' the first Select Case.
            Select Case cB0.Text
                Case "Usul Cuti"
                    ' Nothing is written for Usul Cuti. After the message, control still reaches
                    ' the save dialog and shows Excel with the template unchanged.
                    MsgBox("Data tidak ada, silahkan isi dulu di tab Detail Usulan", vbInformation, "KOSONG")
                Case "Usul Karpeg"
                    If Not IsNothing(tU1.Text) Then
                        ' Karpeg header: the text of tU1 goes to K4 and the dtU1 date, rendered by
                        ' SebutTanggal, goes to K5, in line with the last data column K.
                        .Cells(4, 11) = tU1.Text
                    End If
                    .Cells(5, 11) = SebutTanggal(dtU1.Value)
                    ' If tLayanan has no rows, no cells are filled and only the empty-data message
                    ' appears; the save dialog still follows.
                    If tLayanan.Rows.Count <> 0 Then
                        For i As Integer = 0 To myGrd.Rows.Count - 1
                            ' Only rows whose chk cell is True are written, and rc advances only
                            ' for them, so the sheet rows stay contiguous. For example, ticking
                            ' grid rows 0 and 3 writes sheet rows 10 and 11, numbered 1 and 2.
                            If myGrd("chk", i).Value = True Then
                                .Cells(rc, 1) = rc - 9
                                dt = New System.Data.DataTable
                                ' `& ""` turns the grid value into a string before escaping. A NIP
                                ' with no dbpns row joined to refunkerdetil gets an empty row, so
                                ' its record cells stay blank.
                                SetTabel(dt, sp & MySqlHelper.EscapeString(myGrd.Item(1, i).Value & "") & "'", "lima")
                                If dt.Rows.Count = 0 Then dt.Rows.Add(dt.NewRow())
                                If Not IsDBNull(myGrd.Item(3, i)) Then
                                    ' Column B takes the name from grid column 2, and column C
                                    ' takes the NIP from grid column 1 as returned by PisahNIP.
                                    .Cells(rc, 2) = myGrd.Item(2, i).Value
                                End If
                                If Not IsDBNull(myGrd.Item(2, i)) Then
                                    .Cells(rc, 3) = PisahNIP(myGrd.Item(1, i).Value)
                                End If
                                ' Query columns 1 to 3 fill D to F. Column 0, the NIP, is selected
                                ' but not written from the query.
                                If Not IsDBNull(dt(0)(1)) Then
                                    .Cells(rc, 4) = dt(0)(1).ToString
                                End If
                                If Not IsDBNull(dt(0)(2)) Then
                                    .Cells(rc, 5) = dt(0)(2).ToString
                                End If
                                If Not IsDBNull(dt(0)(3)) Then
                                    .Cells(rc, 6) = dt(0)(3).ToString
                                End If
                                ' Grid columns 17 to 20 are compared as text against "1" and fill
                                ' G to J with s or "-".
                                If myGrd.Item(17, i).Value.ToString = "1" Then
                                    .Cells(rc, 7) = s
                                Else
                                    .Cells(rc, 7) = "-"
                                End If
                                If myGrd.Item(18, i).Value.ToString = "1" Then
                                    .Cells(rc, 8) = s
                                Else
                                    .Cells(rc, 8) = "-"
                                End If
                                If myGrd.Item(19, i).Value.ToString = "1" Then
                                    .Cells(rc, 9) = s
                                Else
                                    .Cells(rc, 9) = "-"
                                End If
                                If myGrd.Item(20, i).Value.ToString = "1" Then
                                    .Cells(rc, 10) = s
                                Else
                                    .Cells(rc, 10) = "-"
                                End If
                                ' Query column 4, nminsduk from refunkerdetil, fills the last
                                ' column, K.
                                If Not IsDBNull(dt(0)(4)) Then
                                    .Cells(rc, 11) = dt(0)(4).ToString
                                End If
                                rc = rc + 1
                            End If
                        Next
                        ' The border range runs from header row 9 to the last written row. With
                        ' three ticked rows rc ends at 13 and sf is "A9:K12"; with none ticked it
                        ' is "A9:K9", which borders the header row only.
                        sf = "A9:K" & rc - 1
                        ' All six border kinds are set to continuous, so the outer edges and every
                        ' inner line of the block are drawn.
                        osheet.Range(sf).Borders(XlBordersIndex.xlEdgeTop).LineStyle = XlLineStyle.xlContinuous
                        osheet.Range(sf).Borders(XlBordersIndex.xlEdgeBottom).LineStyle = XlLineStyle.xlContinuous
                        osheet.Range(sf).Borders(XlBordersIndex.xlInsideHorizontal).LineStyle = XlLineStyle.xlContinuous
                        osheet.Range(sf).Borders(XlBordersIndex.xlInsideVertical).LineStyle = XlLineStyle.xlContinuous
                        osheet.Range(sf).Borders(XlBordersIndex.xlEdgeLeft).LineStyle = XlLineStyle.xlContinuous
                        osheet.Range(sf).Borders(XlBordersIndex.xlEdgeRight).LineStyle = XlLineStyle.xlContinuous
                        ' The footer starts two rows below the block, leaving one blank row. With
                        ' rc = 13, the place and today's date go to K15 and the signing line to
                        ' K16.
                        .Cells(rc + 2, 11) = "Lanrivik, " & SebutTanggal(Now)
                        .Cells(rc + 3, 11) = "Kepala Unit,"
                    Else
                        MsgBox("Data tidak ada, silahkan isi dulu di tab Detail Usulan", vbInformation, "KOSONG")
                    End If
                ' Karis and Karsu write a fourteen-column table, so their header goes to N4 and
                ' N5. There is no tLayanan check here, so the loop runs whatever tLayanan holds.
                Case "Usul Karis"
                    If Not IsNothing(tU1.Text) Then
                        .Cells(4, 14) = tU1.Text
                    End If
                    .Cells(5, 14) = SebutTanggal(dtU1.Value)
                    ' The same chk filter as Karpeg decides which grid rows are exported; RowCount
                    ' bounds the loop.
                    For i As Integer = 0 To myGrd.RowCount - 1
                        If myGrd.Item("chk", i).Value = True Then
                            .Cells(rc, 1) = rc - 9
                            dt = New System.Data.DataTable
                            ' The query is rebuilt per row. ORDER BY si_tglnik DESC puts the
                            ' spouse record with the latest si_tglnik first, and that is the only
                            ' row read. An employee with no istri row still has dt(0), with the
                            ' spouse columns null.
                            sp = "SELECT a.pns_pnsnam,a.pns_pnsnip,a.pns_pnssex,e.nm_gol,b.si_namasi,b.si_aktnik,b.si_tglnik,d.nminsduk FROM dbpns a LEFT JOIN istri b ON a.pns_pnsnip = b.si_pnsnip, refunkerdetil d, golru e WHERE a.pns_unitor = d.kdunker And a.pns_golru = e.kd_gol AND a.pns_pnsnip = '" & MySqlHelper.EscapeString(myGrd.Item(1, i).Value & "") & "' ORDER BY si_tglnik DESC"
                            SetTabel(dt, sp, "delapan")
                            If dt.Rows.Count = 0 Then dt.Rows.Add(dt.NewRow())
                            If Not IsDBNull(myGrd.Item(3, i)) Then
                                .Cells(rc, 2) = myGrd.Item(2, i).Value
                            End If
                            If Not IsDBNull(myGrd.Item(2, i)) Then
                                .Cells(rc, 3) = PisahNIP(myGrd.Item(1, i).Value)
                            End If
                            ' Query column 2, pns_pnssex, fills D; nm_gol fills E; the spouse name
                            ' si_namasi fills F. Column 5, si_aktnik, is skipped, and si_tglnik
                            ' fills G.
                            If Not IsDBNull(dt(0)(2)) Then
                                .Cells(rc, 4) = dt(0)(2).ToString
                            End If
                            If Not IsDBNull(dt(0)(3)) Then
                                .Cells(rc, 5) = dt(0)(3).ToString
                            End If
                            If Not IsDBNull(dt(0)(4)) Then
                                .Cells(rc, 6) = dt(0)(4).ToString
                            End If
                            If Not IsDBNull(dt(0)(6)) Then
                                .Cells(rc, 7) = dt(0)(6).ToString
                            End If
                            ' Six flags here, grid columns 17 to 22, fill H to M, one column
                            ' further right than in the Karpeg layout.
                            If myGrd.Item(17, i).Value.ToString = "1" Then
                                .Cells(rc, 8) = s
                            Else
                                .Cells(rc, 8) = "-"
                            End If
                            If myGrd.Item(18, i).Value.ToString = "1" Then
                                .Cells(rc, 9) = s
                            Else
                                .Cells(rc, 9) = "-"
                            End If
                            If myGrd.Item(19, i).Value.ToString = "1" Then
                                .Cells(rc, 10) = s
                            Else
                                .Cells(rc, 10) = "-"
                            End If
                            If myGrd.Item(20, i).Value.ToString = "1" Then
                                .Cells(rc, 11) = s
                            Else
                                .Cells(rc, 11) = "-"
                            End If
                            If myGrd.Item(21, i).Value.ToString = "1" Then
                                .Cells(rc, 12) = s
                            Else
                                .Cells(rc, 12) = "-"
                            End If
                            If myGrd.Item(22, i).Value.ToString = "1" Then
                                .Cells(rc, 13) = s
                            Else
                                .Cells(rc, 13) = "-"
                            End If
                            ' The unit name from query column 7 closes the row in N.
                            If Not IsDBNull(dt(0)(7)) Then
                                .Cells(rc, 14) = dt(0)(7).ToString
                            End If
                            rc = rc + 1
                        End If
                    Next
                    ' Same border and footer rules as Karpeg, over columns A to N. The signature
                    ' block is three lines, written to N from row rc + 2 to rc + 4.
                    sf = "A9:N" & rc - 1
                    osheet.Range(sf).Borders(XlBordersIndex.xlEdgeTop).LineStyle = XlLineStyle.xlContinuous
                    osheet.Range(sf).Borders(XlBordersIndex.xlEdgeBottom).LineStyle = XlLineStyle.xlContinuous
                    osheet.Range(sf).Borders(XlBordersIndex.xlInsideHorizontal).LineStyle = XlLineStyle.xlContinuous
                    osheet.Range(sf).Borders(XlBordersIndex.xlInsideVertical).LineStyle = XlLineStyle.xlContinuous
                    osheet.Range(sf).Borders(XlBordersIndex.xlEdgeLeft).LineStyle = XlLineStyle.xlContinuous
                    osheet.Range(sf).Borders(XlBordersIndex.xlEdgeRight).LineStyle = XlLineStyle.xlContinuous
                    .Cells(rc + 2, 14) = "Lanrivik, " & SebutTanggal(Now)
                    .Cells(rc + 3, 14) = "KEPALA BADAN KEPEGAWAIAN DAERAH"
                    .Cells(rc + 4, 14) = "KABUPATEN LANRIVIK"
                ' Karsu repeats the Karis branch cell for cell on the same template, so a layout
                ' change to one must be made in both.
                Case "Usul Karsu"
                    If Not IsNothing(tU1.Text) Then
                        .Cells(4, 14) = tU1.Text
                    End If
                    .Cells(5, 14) = SebutTanggal(dtU1.Value)
                    For i As Integer = 0 To myGrd.RowCount - 1
                        If myGrd.Item("chk", i).Value = True Then
                            .Cells(rc, 1) = rc - 9
                            dt = New System.Data.DataTable
                            ' The same query as Karis, rebuilt for each row with the escaped NIP
                            ' from grid column 1 and ordered so the latest si_tglnik comes first.
                            sp = "SELECT a.pns_pnsnam,a.pns_pnsnip,a.pns_pnssex,e.nm_gol,b.si_namasi,b.si_aktnik,b.si_tglnik,d.nminsduk FROM dbpns a LEFT JOIN istri b ON a.pns_pnsnip = b.si_pnsnip, refunkerdetil d, golru e WHERE a.pns_unitor = d.kdunker And a.pns_golru = e.kd_gol AND a.pns_pnsnip = '" & MySqlHelper.EscapeString(myGrd.Item(1, i).Value & "") & "' ORDER BY si_tglnik DESC"
                            SetTabel(dt, sp, "delapan")
                            ' Padding an empty result with one blank row lets the dt(0) reads
                            ' below see nulls rather than a missing row.
                            If dt.Rows.Count = 0 Then dt.Rows.Add(dt.NewRow())
                            If Not IsDBNull(myGrd.Item(3, i)) Then
                                .Cells(rc, 2) = myGrd.Item(2, i).Value
                            End If
                            If Not IsDBNull(myGrd.Item(2, i)) Then
                                .Cells(rc, 3) = PisahNIP(myGrd.Item(1, i).Value)
                            End If
                            If Not IsDBNull(dt(0)(2)) Then
                                .Cells(rc, 4) = dt(0)(2).ToString
                            End If
                            If Not IsDBNull(dt(0)(3)) Then
                                .Cells(rc, 5) = dt(0)(3).ToString
                            End If
                            If Not IsDBNull(dt(0)(4)) Then
                                .Cells(rc, 6) = dt(0)(4).ToString
                            End If
                            If Not IsDBNull(dt(0)(6)) Then
                                .Cells(rc, 7) = dt(0)(6).ToString
                            End If
                            If myGrd.Item(17, i).Value.ToString = "1" Then
                                .Cells(rc, 8) = s
                            Else
                                .Cells(rc, 8) = "-"
                            End If
                            If myGrd.Item(18, i).Value.ToString = "1" Then
                                .Cells(rc, 9) = s
                            Else
                                .Cells(rc, 9) = "-"
                            End If
                            If myGrd.Item(19, i).Value.ToString = "1" Then
                                .Cells(rc, 10) = s
                            Else
                                .Cells(rc, 10) = "-"
                            End If
                            If myGrd.Item(20, i).Value.ToString = "1" Then
                                .Cells(rc, 11) = s
                            Else
                                .Cells(rc, 11) = "-"
                            End If
                            If myGrd.Item(21, i).Value.ToString = "1" Then
                                .Cells(rc, 12) = s
                            Else
                                .Cells(rc, 12) = "-"
                            End If
                            If myGrd.Item(22, i).Value.ToString = "1" Then
                                .Cells(rc, 13) = s
                            Else
                                .Cells(rc, 13) = "-"
                            End If
                            If Not IsDBNull(dt(0)(7)) Then
                                .Cells(rc, 14) = dt(0)(7).ToString
                            End If
                            rc = rc + 1
                        End If
                    Next
                    sf = "A9:N" & rc - 1
                    osheet.Range(sf).Borders(XlBordersIndex.xlEdgeTop).LineStyle = XlLineStyle.xlContinuous
                    osheet.Range(sf).Borders(XlBordersIndex.xlEdgeBottom).LineStyle = XlLineStyle.xlContinuous
                    osheet.Range(sf).Borders(XlBordersIndex.xlInsideHorizontal).LineStyle = XlLineStyle.xlContinuous
                    osheet.Range(sf).Borders(XlBordersIndex.xlInsideVertical).LineStyle = XlLineStyle.xlContinuous
                    osheet.Range(sf).Borders(XlBordersIndex.xlEdgeLeft).LineStyle = XlLineStyle.xlContinuous
                    osheet.Range(sf).Borders(XlBordersIndex.xlEdgeRight).LineStyle = XlLineStyle.xlContinuous
                    .Cells(rc + 2, 14) = "Lanrivik, " & SebutTanggal(Now)
                    .Cells(rc + 3, 14) = "KEPALA BADAN KEPEGAWAIAN DAERAH"
                    .Cells(rc + 4, 14) = "KABUPATEN LANRIVIK"
                Case "Usul Taspen"
                    ' Taspen uses the Karpeg layout, columns A to K with the header in K4 and K5,
                    ' fed by the sp prefix chosen for Taspen above.
                    If Not IsNothing(tU1.Text) Then
                        .Cells(4, 11) = tU1.Text
                    End If
                    .Cells(5, 11) = SebutTanggal(dtU1.Value)
                    If tLayanan.Rows.Count <> 0 Then
                        ' Only rows ticked in the "chk" column are exported, as for Karpeg.
                        For i As Integer = 0 To myGrd.Rows.Count - 1
                            If myGrd("chk", i).Value = True Then
                                .Cells(rc, 1) = rc - 9
                                dt = New System.Data.DataTable
                                ' The NIP comes from grid column 1. Without a joined record it
                                ' gets an empty row, as for Karpeg.
                                SetTabel(dt, sp & MySqlHelper.EscapeString(myGrd.Item(1, i).Value & "") & "'", "lima")
                                If dt.Rows.Count = 0 Then dt.Rows.Add(dt.NewRow())
                                ' In this branch the grid values are null-checked and converted
                                ' with ToString before they are written, the name to B and the NIP
                                ' to C.
                                If Not IsDBNull(myGrd.Item(2, i).Value) Then
                                    .Cells(rc, 2) = myGrd.Item(2, i).Value.ToString
                                End If
                                If Not IsDBNull(myGrd.Item(1, i).Value) Then
                                    .Cells(rc, 3) = PisahNIP(myGrd.Item(1, i).Value.ToString)
                                End If
                                If Not IsDBNull(dt(0)(1)) Then
                                    .Cells(rc, 4) = dt(0)(1).ToString
                                End If
                                If Not IsDBNull(dt(0)(2)) Then
                                    .Cells(rc, 5) = dt(0)(2).ToString
                                End If
                                If Not IsDBNull(dt(0)(3)) Then
                                    .Cells(rc, 6) = dt(0)(3).ToString
                                End If
                                ' Flags from grid columns 17 to 20 fill G to J, and the unit from
                                ' query column 4 follows in K, as for Karpeg.
                                If myGrd.Item(17, i).Value.ToString = "1" Then
                                    .Cells(rc, 7) = s
                                Else
                                    .Cells(rc, 7) = "-"
                                End If
                                If myGrd.Item(18, i).Value.ToString = "1" Then
                                    .Cells(rc, 8) = s
                                Else
                                    .Cells(rc, 8) = "-"
                                End If
                                If myGrd.Item(19, i).Value.ToString = "1" Then
                                    .Cells(rc, 9) = s
                                Else
                                    .Cells(rc, 9) = "-"
                                End If
                                If myGrd.Item(20, i).Value.ToString = "1" Then
                                    .Cells(rc, 10) = s
                                Else
                                    .Cells(rc, 10) = "-"
                                End If
                                If Not IsDBNull(dt(0)(4)) Then
                                    .Cells(rc, 11) = dt(0)(4).ToString
                                End If
                                rc = rc + 1
                            End If
                        Next
                        ' Borders and footer follow the Karpeg rules. For example, two ticked rows
                        ' give rc = 12, sf = "A9:K11", and a footer in K14 and K15.
                        sf = "A9:K" & rc - 1
                        osheet.Range(sf).Borders(XlBordersIndex.xlEdgeTop).LineStyle = XlLineStyle.xlContinuous
                        osheet.Range(sf).Borders(XlBordersIndex.xlEdgeBottom).LineStyle = XlLineStyle.xlContinuous
                        osheet.Range(sf).Borders(XlBordersIndex.xlInsideHorizontal).LineStyle = XlLineStyle.xlContinuous
                        osheet.Range(sf).Borders(XlBordersIndex.xlInsideVertical).LineStyle = XlLineStyle.xlContinuous
                        osheet.Range(sf).Borders(XlBordersIndex.xlEdgeLeft).LineStyle = XlLineStyle.xlContinuous
                        osheet.Range(sf).Borders(XlBordersIndex.xlEdgeRight).LineStyle = XlLineStyle.xlContinuous
                        .Cells(rc + 2, 11) = "Lanrivik, " & SebutTanggal(Now)
                        .Cells(rc + 3, 11) = "Kepala Unit,"
                    Else
                        MsgBox("Data tidak ada, silahkan isi dulu di tab Detail Usulan", vbInformation, "KOSONG")
                    End If
                Case "Usul Satyalancana"
                    ' Satyalancana writes twelve columns, so its header goes to L4 and L5.
                    If Not IsNothing(tU1.Text) Then
                        .Cells(4, 12) = tU1.Text
                    End If
                    .Cells(5, 12) = SebutTanggal(dtU1.Value)
                    If tLayanan.Rows.Count <> 0 Then
                        ' Only ticked rows are exported. Position and grade come from the proposal
                        ' row in mts_kartu.
                        For i As Integer = 0 To myGrd.Rows.Count - 1
                            If myGrd("chk", i).Value = True Then
                                .Cells(rc, 1) = rc - 9
                                dt = New System.Data.DataTable
                                ' This lookup is parameterised: grid column 0 is bound to @p0 and
                                ' matched against kar_id. dt(0) is read with no padding, so a
                                ' mts_kartu row must exist for that id.
                                SetTabelPG(dt, "SELECT kar_jab, kar_gol FROM mts_kartu WHERE kar_id = @p0", myGrd.Item(0, i).Value)
                                If Not IsDBNull(myGrd.Item(2, i).Value) Then
                                    .Cells(rc, 2) = myGrd.Item(2, i).Value.ToString
                                End If
                                If Not IsDBNull(myGrd.Item(1, i).Value) Then
                                    .Cells(rc, 3) = PisahNIP(myGrd.Item(1, i).Value.ToString)
                                End If
                                ' kar_jab fills D and kar_gol fills E, both read from the single
                                ' looked-up row.
                                If Not IsDBNull(dt(0)(0)) Then
                                    .Cells(rc, 4) = dt(0)(0).ToString
                                End If
                                If Not IsDBNull(dt(0)(1)) Then
                                    .Cells(rc, 5) = dt(0)(1).ToString
                                End If
                                ' Grid flag columns 17 to 22 map to sheet columns F to K. The unit
                                ' goes to L after the flags.
                                If myGrd.Item(17, i).Value.ToString = "1" Then
                                    .Cells(rc, 6) = s
                                Else
                                    .Cells(rc, 6) = "-"
                                End If
                                If myGrd.Item(18, i).Value.ToString = "1" Then
                                    .Cells(rc, 7) = s
                                Else
                                    .Cells(rc, 7) = "-"
                                End If
                                If myGrd.Item(19, i).Value.ToString = "1" Then
                                    .Cells(rc, 8) = s
                                Else
                                    .Cells(rc, 8) = "-"
                                End If
                                If myGrd.Item(20, i).Value.ToString = "1" Then
                                    .Cells(rc, 9) = s
                                Else
                                    .Cells(rc, 9) = "-"
                                End If
                                If myGrd.Item(21, i).Value.ToString = "1" Then
                                    .Cells(rc, 10) = s
                                Else
                                    .Cells(rc, 10) = "-"
                                End If
                                If myGrd.Item(22, i).Value.ToString = "1" Then
                                    .Cells(rc, 11) = s
                                Else
                                    .Cells(rc, 11) = "-"
                                End If
                                ' The unit name here comes from grid column 3 rather than from a
                                ' query.
                                If Not IsDBNull(myGrd.Item(3, i).Value) Then
                                    .Cells(rc, 12) = myGrd.Item(3, i).Value.ToString
                                End If
                                rc = rc + 1
                            End If
                        Next
                        ' Borders span A to L. With two ticked rows, rc ends at 12, sf is
                        ' "A9:L11", and the footer lands in L14 and L15.
                        sf = "A9:L" & rc - 1
                        osheet.Range(sf).Borders(XlBordersIndex.xlEdgeTop).LineStyle = XlLineStyle.xlContinuous
                        osheet.Range(sf).Borders(XlBordersIndex.xlEdgeBottom).LineStyle = XlLineStyle.xlContinuous
                        osheet.Range(sf).Borders(XlBordersIndex.xlInsideHorizontal).LineStyle = XlLineStyle.xlContinuous
                        osheet.Range(sf).Borders(XlBordersIndex.xlInsideVertical).LineStyle = XlLineStyle.xlContinuous
                        osheet.Range(sf).Borders(XlBordersIndex.xlEdgeLeft).LineStyle = XlLineStyle.xlContinuous
                        osheet.Range(sf).Borders(XlBordersIndex.xlEdgeRight).LineStyle = XlLineStyle.xlContinuous
                        .Cells(rc + 2, 12) = "Lanrivik, " & SebutTanggal(Now)
                        .Cells(rc + 3, 12) = "Kepala Unit,"
                    Else
                        MsgBox("Data tidak ada, silahkan isi dulu di tab Detail Usulan", vbInformation, "KOSONG")
                    End If
            End Select
        End With
        ' The save dialog opens in C:\ with the name Book1. It adds .xls when the typed name has
        ' no extension, and OverwritePrompt asks before replacing an existing file.
        Dim myPath As String = "C:\"
        Dim myFile As String = "Book1"
        Using sfd As New SaveFileDialog With {.InitialDirectory = myPath,
                                                        .Title = "Save As",
                                                        .OverwritePrompt = True,
                                                        .FileName = myFile,
                                                        .DefaultExt = ".xls",
                                                        .Filter = "Excel Workbook(*.xls)|",
                                                        .AddExtension = True}
            If sfd.ShowDialog = DialogResult.OK Then
                ' SaveAs gets only the chosen path, with no file format argument. Cancelling the
                ' dialog skips saving, but the filled workbook is still shown below.
                obook.SaveAs(sfd.FileName)
            End If
        End Using
        ' Excel is made visible so the user can inspect, edit or print the filled workbook.
        ' Clearing the Object references afterwards does not close it; the visible application
        ' stays open for the user.
        oapp.Visible = True
        oapp = Nothing
        obook = Nothing
        osheet = Nothing
        Me.Cursor = Cursors.Default
        ' dt is cleared last. On the Cuti path, and when no rows are ticked, it was never
        ' assigned, so this only resets the variable.
        dt = Nothing
    End Sub
End Class
