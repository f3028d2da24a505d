' Fills the temp table with one report row per grdUrtug line, then totals, extra-task and score
' rows, and opens fRptSKP2 over it. It also loads the skp_kondetil detail rows for the contract in
' txtT1 into tProg and binds them through bsProg to the txtprog boxes, dtKeg0/dtKeg1 and
' grdUrtugProgDetil. The order is SetProgres, then setBindingProgres, then SetTabelProgres: the
' binding reads tProg, and the column layout needs the grid already filled. OverTarget adds a new
' quantity to the output already recorded for a contract and returns how far that total passes the
' target.
Partial Public Class frm70_SKP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Doubles each single quote so the text can sit inside a quoted SQL literal; for example
    ''' O'Neil becomes O''Neil.
    ''' </summary>
    Private Function SqlTeks(ByVal s As String) As String
        Return Replace(s, "'", "''")
    End Function

    ''' <summary>
    ''' Keeps four running sums over the grid rows: sdrAk (col3 × col4), sdrOutput (col10 on rows
    ''' flagged "1" in col23), sdrHslMut (col16 where col3 is nonzero) and sdrBea (col20 on every
    ''' row). These sums feed the "Jumlah" totals row.
    ''' </summary>
    Private Sub InsCapaian()
        Dim i As Integer

        Dim sdrWmp As Double = 0
        Dim sdrAk As Double = 0
        Dim sdrOutput As Double = 0
        Dim sdrHslMut As Double = 0
        Dim sdrBea As Double = 0
        Dim ArKegProg(10, 24) As String
        Try
            ' temp is emptied first, so an empty grid opens the report with no rows instead of the
            ' last print's.
            EntryData("DELETE FROM temp")
            With grdUrtug
                If .Rows.Count <> 0 Then
                ' The first dimension gets upper bound Rows.Count, one more than the loop uses;
                ' second-dimension slots 0 to 22 become temp columns a to w in the INSERT below.
                ReDim ArKegProg(.Rows.Count, 24)

                For i = 0 To grdUrtug.Rows.Count - 1
                    ' The header fields (name, NIP through PisahNIP, rank, position, unit) are
                    ' repeated on every row, so each report row carries them.
                    If Not IsNothing(txtY1.Text) Then ArKegProg(i, 0) = txtY1.Text
                    If Not IsNothing(txtY2.Text) Then ArKegProg(i, 1) = PisahNIP(txtY2.Text)

                    If Not IsNothing(txtY3.Text) Then ArKegProg(i, 2) = txtY3.Text + ", " + txtY4.Text
                    If Not IsNothing(txtY5.Text) Then ArKegProg(i, 3) = txtY5.Text
                    If Not IsNothing(txtY6.Text) Then ArKegProg(i, 4) = txtY6.Text

                    ArKegProg(i, 5) = "Periode penilaian : " + SebutTanggal(dt1.Value) + " s/d " + SebutTanggal(dt2.Value)

                    ' The row number starts at 1, so the first grid row prints as "1".
                    ArKegProg(i, 6) = CStr(i + 1)

                    If Not IsNothing(.Item(3, i).Value) Then
                        If Desimal(.Item(3, i).Value) <> 0 Then
                            ArKegProg(i, 8) = .Item(3, i).Value
                        Else
                            ArKegProg(i, 8) = ""
                        End If
                        ' The product of col3 and col4 is this row's credit value; for example 0.5
                        ' × 4 = 2 prints in slot 8 with three decimals and adds 2 to sdrAk. A zero
                        ' product leaves slot 8 empty and shows col2 without the bracket.
                        sdrWmp = Desimal(.Item(3, i).Value) * Desimal(.Item(4, i).Value)
                        If Not IsNothing(.Item(2, i).Value) Then
                            If sdrWmp = 0 Then
                                ArKegProg(i, 7) = .Item(2, i).Value
                            Else
                                ArKegProg(i, 7) = .Item(2, i).Value & " (" & .Item(3, i).Value & ")"
                            End If
                        End If

                        If sdrWmp = 0 Then
                            ArKegProg(i, 8) = ""
                        Else
                            ArKegProg(i, 8) = FormatNumber(sdrWmp, 3).ToString
                        End If

                    Else
                        ' Resetting here stops the previous row's product from being added to
                        ' sdrAk a second time when col3 is Nothing.
                        sdrWmp = 0
                    End If

                    sdrAk = sdrAk + sdrWmp

                    If Not IsNothing(.Item(6, i).Value) Then
                        ArKegProg(i, 10) = .Item(6, i).Value
                    End If
                    ' Rows with "1" in col23 print the col5, col8 and col10 values, each with the
                    ' matching col4, col7 or col9 value in brackets on a line above when the two
                    ' differ. For example, col4 = 10, col5 = 8 and col11 = "dok" give "(10)", a
                    ' line break, then "8 dok". Only these rows add col10 to sdrOutput.
                    If .Item(23, i).Value = "1" Then
                        If Not IsNothing(.Item(5, i).Value) Then
                            If .Item(5, i).Value <> .Item(4, i).Value Then
                                ArKegProg(i, 9) = "(" & .Item(4, i).Value & ")" & vbCrLf & .Item(5, i).Value & " " & .Item(11, i).Value
                            Else
                                ArKegProg(i, 9) = .Item(5, i).Value & " " & .Item(11, i).Value
                            End If
                        End If

                        If Not IsNothing(.Item(8, i).Value) Then
                            If .Item(8, i).Value <> .Item(7, i).Value Then
                                ArKegProg(i, 11) = "(" & .Item(7, i).Value & ")" & vbCrLf & .Item(8, i).Value & " " & .Item(12, i).Value
                            Else
                                ArKegProg(i, 11) = .Item(8, i).Value & " " & .Item(12, i).Value
                            End If
                        End If

                        If Not IsNothing(.Item(10, i).Value) Then
                            If .Item(10, i).Value <> .Item(9, i).Value Then
                                ArKegProg(i, 12) = "(" & .Item(9, i).Value & ")" & vbCrLf & .Item(10, i).Value
                            Else
                                ArKegProg(i, 12) = .Item(10, i).Value
                            End If
                            If Desimal(.Item(10, i).Value) <> 0 Then
                                sdrOutput = sdrOutput + Desimal(.Item(10, i).Value)
                            End If
                        End If
                    Else
                        'jika kegiatan tidak dihitung harus disusulkan ,dan kolom realisasi dikosongkan
                        ArKegProg(i, 9) = .Item(4, i).Value & " " & .Item(11, i).Value
                        ArKegProg(i, 11) = .Item(7, i).Value & " " & .Item(12, i).Value
                        ArKegProg(i, 12) = .Item(9, i).Value

                    End If

                    If Not IsNothing(.Item(16, i).Value) Then
                        ' A zero col3 forces "0" into slot 13 even when col16 holds a value, and
                        ' keeps that value out of sdrHslMut.
                        If Desimal(.Item(3, i).Value) = 0 Then
                            ArKegProg(i, 13) = "0"
                        Else
                            ArKegProg(i, 13) = FormatNumber(.Item(16, i).Value, 3)
                            sdrHslMut = sdrHslMut + Desimal(.Item(16, i).Value)
                        End If
                    Else
                        ArKegProg(i, 13) = "0"
                    End If
                    If Not IsNothing(.Item(17, i).Value) Then
                        ArKegProg(i, 14) = .Item(17, i).Value & " " & .Item(11, i).Value
                    End If
                    If Not IsNothing(.Item(18, i).Value) Then ArKegProg(i, 15) = FormatNumber(.Item(18, i).Value, 2)

                    If Not IsNothing(.Item(19, i).Value) Then
                        ArKegProg(i, 16) = .Item(19, i).Value & " " & .Item(12, i).Value
                    End If

                    If Not IsNothing(.Item(20, i).Value) Then
                        If Desimal(.Item(20, i).Value) <> 0 Then
                            ' Unlike sdrOutput, the cost sum takes col20 from every row, whatever
                            ' col23 holds.
                            sdrBea = sdrBea + Desimal(.Item(20, i).Value)
                        End If

                        ArKegProg(i, 17) = FormatNumber(.Item(20, i).Value, 0)
                    End If
                    If Not IsNothing(.Item(21, i).Value) Then
                        ArKegProg(i, 18) = FormatNumber(.Item(21, i).Value, 2)
                    End If

                    If Not IsNothing(.Item(22, i).Value) Then
                        ArKegProg(i, 19) = FormatNumber(.Item(22, i).Value, 2)
                    End If

                    ' The place and print date are written on every row; the signer name and NIP
                    ' slots stay Nothing when their boxes are empty.
                    ArKegProg(i, 20) = "Lanrivik, " + SebutTanggal(dtCetak.Value)
                    If txtP1.Text <> "" Then ArKegProg(i, 21) = txtP1.Text
                    If txtP2.Text <> "" Then ArKegProg(i, 22) = "NIP. " + PisahNIP(txtP2.Text)
                    ' Each of the 23 slots is passed through SqlTeks and written in order into
                    ' temp columns a to w, one INSERT per grid row.
                    EntryData("INSERT INTO temp (a,b,c,d,e,f,g,h,i,j,k,l,m,n,o,p,q,r,s,t,u,v,w) VALUES ('" + SqlTeks(ArKegProg(i, 0)) + "','" + SqlTeks(ArKegProg(i, 1)) + "','" + SqlTeks(ArKegProg(i, 2)) + "','" + SqlTeks(ArKegProg(i, 3)) + "','" + SqlTeks(ArKegProg(i, 4)) + "','" + SqlTeks(ArKegProg(i, 5)) + "','" + SqlTeks(ArKegProg(i, 6)) + "','" + SqlTeks(ArKegProg(i, 7)) + "','" + SqlTeks(ArKegProg(i, 8)) + "','" + SqlTeks(ArKegProg(i, 9)) + "','" + SqlTeks(ArKegProg(i, 10)) + "','" + SqlTeks(ArKegProg(i, 11)) + "','" + SqlTeks(ArKegProg(i, 12)) + "','" + SqlTeks(ArKegProg(i, 13)) + "','" + SqlTeks(ArKegProg(i, 14)) + "','" + SqlTeks(ArKegProg(i, 15)) + "','" + SqlTeks(ArKegProg(i, 16)) + "','" + SqlTeks(ArKegProg(i, 17)) + "','" + SqlTeks(ArKegProg(i, 18)) + "','" + SqlTeks(ArKegProg(i, 19)) + "','" + SqlTeks(ArKegProg(i, 20)) + "','" + SqlTeks(ArKegProg(i, 21)) + "','" + SqlTeks(ArKegProg(i, 22)) + "')")
                Next

                ' The "Jumlah" totals row and the extra-task block are written only when tTgsTam
                ' has rows, so with no extra tasks the totals row is left out as well.
                If Not IsNothing(tTgsTam) Then
                    If tTgsTam.Rows.Count <> 0 Then
                        EntryData("INSERT INTO temp (h,i,m,n,r) VALUES ('Jumlah','" + FormatNumber(sdrAk, 3) + "','" + FormatNumber(sdrOutput, 2) + "','" + FormatNumber(sdrHslMut, 3) + "','" + FormatNumber(sdrBea, 2) + "')")
                        EntryData("INSERT INTO temp (h) VALUES ('Tugas Tambahan :')")
                        For i = 0 To tTgsTam.Rows.Count - 1
                            If Not IsNothing(tTgsTam.Rows(i).Item("d")) Then
                                ' The condition holds for i = 0, 3, 6 and so on; those rows also
                                ' get '1' in column t. With five tasks, rows numbered 1 and 4 are
                                ' marked.
                                If i = 0 Or (i + 1) Mod 3 = 1 Then
                                    EntryData("INSERT INTO temp (g,h,t) VALUES ('" + CStr(i + 1) + "','" + SqlTeks(tTgsTam.Rows(i).Item("d").ToString) + "','1')")
                                Else
                                    EntryData("INSERT INTO temp (g,h) VALUES ('" + CStr(i + 1) + "','" + SqlTeks(tTgsTam.Rows(i).Item("d").ToString) + "')")
                                End If
                            End If
                        Next
                    End If
                End If
                ' tTgsTam is dropped after one print, so a later call writes no extra-task rows
                ' until it is filled again.
                tTgsTam = Nothing
                ' A spacer row comes before the SKP score row and the criterion row; both of those
                ' put their text in column t.
                EntryData("INSERT INTO temp (g) VALUES ('  ')")
                EntryData("INSERT INTO temp (h,t) VALUES ('Nilai Capaian SKP :','" + SqlTeks(tCapSKP.Text) + "')")
                EntryData("INSERT INTO temp (h,t) VALUES (' ','" + SqlTeks(tKrit.Text) + "')")
                End If
            End With
            ' The report opens even when the grid was empty; temp was emptied above, so it then
            ' shows no rows.
            fRptSKP2.Show()
        Catch ex As Exception
            ' On any exception the rows already inserted stay in temp, the report is not opened,
            ' and the cursor is set back to default.
            MsgBox("Maaf data tidak dapat ditampilkan !", MsgBoxStyle.Critical)
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Always clears tProg, bsProg, the ten txtprog boxes and the grid first; with stat False it
    ''' stops there, leaving progress empty.
    ''' </summary>
    Private Sub SetProgres(ByVal stat As Boolean)
        Dim sSql As String
        Dim i As Integer
        tProg = Nothing
        bsProg = Nothing
        For i = 0 To 9
            txtprog(i).DataBindings.Clear()
            txtprog(i).Text = ""
        Next
        grdUrtugProgDetil.DataSource = Nothing
        If stat = False Then Exit Sub

        tProg = New DataTable
        bsProg = New BindingSource


        If IsNumeric(txtUrtug(0).Text) Then
            ' The columns are aliased a to l so setBindingProgres can bind by those names; rows
            ' come ordered by det_tgl for the contract id in txtT1.
            sSql = "SELECT a.det_idkondetil as a,a.det_kegiatan as b,a.det_ak as c,a.det_dstak as d,a.det_kuanout as e,a.det_dstout as f,a.det_kualmut as g,a.det_dstmut as h,a.det_bea as i,a.det_dstbea as j,a.det_tgl as k,a.det_tglok as l FROM skp_kondetil a WHERE a.det_idkon = " & Int(txtT1.Text) & " order by a.det_tgl"
            SetTabelPG(tProg, sSql)
            ' With no detail rows, everything is cleared again, as at the start, and no binding is
            ' built.
            If tProg.Rows.Count = 0 Then
                tProg = Nothing
                bsProg = Nothing
                For i = 0 To 9
                    txtprog(i).DataBindings.Clear()
                    txtprog(i).Text = ""
                Next
                grdUrtugProgDetil.DataSource = Nothing
                Exit Sub
            End If
            Call setBindingProgres()
        End If
    End Sub
    ''' <summary>
    ''' Builds a fresh bsProg over tProg. The old bindings are cleared first, because adding a
    ''' second binding to the same control property raises an error.
    ''' </summary>
    Private Sub setBindingProgres()

        bsProg = New BindingSource
        Dim i As Integer

        For i = 0 To 9
            txtprog(i).DataBindings.Clear()
        Next
        dtKeg0.DataBindings.Clear()
        dtKeg1.DataBindings.Clear()

        grdUrtugProgDetil.DataSource = Nothing

        bsProg.DataSource = tProg

        ' txtprog(0) to txtprog(9) take columns a to j in order, with formatting enabled.
        txtprog(0).DataBindings.Add(New Binding("Text", bsProg, "a", True))
        txtprog(1).DataBindings.Add(New Binding("Text", bsProg, "b", True))
        txtprog(2).DataBindings.Add(New Binding("Text", bsProg, "c", True))
        txtprog(3).DataBindings.Add(New Binding("Text", bsProg, "d", True))
        txtprog(4).DataBindings.Add(New Binding("Text", bsProg, "e", True))
        txtprog(5).DataBindings.Add(New Binding("Text", bsProg, "f", True))
        txtprog(6).DataBindings.Add(New Binding("Text", bsProg, "g", True))
        txtprog(7).DataBindings.Add(New Binding("Text", bsProg, "h", True))
        txtprog(8).DataBindings.Add(New Binding("Text", bsProg, "i", True))
        txtprog(9).DataBindings.Add(New Binding("Text", bsProg, "j", True))
        dtKeg0.DataBindings.Add(New Binding("Value", bsProg, "k", True))
        ' When det_tglok is DBNull, dtKeg1 shows the current time (Now) as the null value; edits
        ' are pushed back to the source on validation.
        dtKeg1.DataBindings.Add(New Binding("Value", bsProg, "l", True, DataSourceUpdateMode.OnValidation, Now))

        grdUrtugProgDetil.DataSource = bsProg
        grdUrtugProgDetil.Refresh()
        ' The layout runs after DataSource is set, because SetTabelProgres returns early while the
        ' grid has no rows.
        SetTabelProgres()
    End Sub
    Private Sub SetTabelProgres()
        With grdUrtugProgDetil
            If .RowCount = 0 Then Exit Sub
            ' Column 0 holds the detail id, which is hidden; columns from 12 onward are hidden
            ' too.
            .Columns(0).Visible = False
            .Columns(1).Width = 200
            .Columns(2).Width = 65
            .Columns(3).Width = 65 'setuju
            .Columns(4).Width = 65 'output usul
            .Columns(5).Width = 65
            .Columns(6).Width = 65
            .Columns(7).Width = 65 'setuju mutu
            .Columns(8).Width = 65 'usul bea
            .Columns(9).Width = 65 'setuju
            .Columns(10).Width = 65
            .Columns(11).Width = 65
            Dim i As Integer
            For i = 12 To .ColumnCount - 1
                .Columns(i).Visible = False
            Next
            ' Every value and date column from 2 to 11 is centered; only the detail text in column
            ' 1 keeps its default alignment.
            For i = 2 To 11
                .Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            Next i
            .Columns(1).HeaderText = "DETAIL KEGIATAN"

            .Columns(2).HeaderText = "AK USULAN"
            .Columns(3).HeaderText = "AK SETUJU"
            .Columns(4).HeaderText = "OUTPUT USULAN"
            .Columns(5).HeaderText = "OUTPUT SETUJU"
            .Columns(6).HeaderText = "MUTU USUL"
            .Columns(7).HeaderText = "MUTU SETUJU"
            .Columns(8).HeaderText = "BIAYA USUL"
            .Columns(9).HeaderText = "BIAYA SETUJU"

            .Columns(10).HeaderText = "TGL KEGIATAN"
            .Columns(11).HeaderText = "TGL VERIFIKASI"
            GridColor(grdUrtugProgDetil, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
        End With
    End Sub
    Private Sub PgrdUrtugProgDetil_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles PgrdUrtugProgDetil.Resize
        ' Keeps grdUrtugProgDetil positioned inside its panel whenever the panel is resized.
        Call SetGridPos(PgrdUrtugProgDetil, grdUrtugProgDetil)
    End Sub
    Private Sub Panel6_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel6.Resize
        ' pLine3 is kept 20 pixels narrower than Panel6.
        pLine3.Width = Panel6.Width - 20
    End Sub
    ''' <summary>
    ''' btnKeg3 and btnKeg4 always take the opposite state to btnKeg1, btnKeg2 and btnKeg5.
    ''' </summary>
    Private Sub SetBtnKeg(ByVal Aktive As Boolean)
        btnKeg1.Enabled = Aktive
        btnKeg2.Enabled = Aktive
        btnKeg3.Enabled = Not Aktive
        btnKeg4.Enabled = Not Aktive
        btnKeg5.Enabled = Aktive
    End Sub
    Private Sub LockKeg(ByVal rOnly As Boolean)
        Dim i As Integer
        For i = 0 To 9
            txtprog(i).ReadOnly = rOnly
        Next
    End Sub
    Private Sub KosongKeg()
        Dim i As Integer
        For i = 0 To 9
            txtprog(i).Text = ""
        Next
    End Sub
    ''' <summary>
    ''' Adds kuantitas to the det_kuanout total already recorded for idKontrak and compares the sum
    ''' with the target. The target is txtT6 when chkUbah is checked, otherwise txtT5. Example:
    ''' recorded 7 + 5 with kuantitas 3 gives 15; against a target of 12 it returns 3, otherwise 0.
    ''' </summary>
    Private Function OverTarget(ByVal idKontrak As Integer, ByVal kuantitas As Integer) As Integer

        Dim dtHslKeg As New DataTable
        Dim sdrTGt As Integer = 0
        Dim SdrOutput As Integer = 0
        Dim i As Integer
        ' The reset stops a previous call's excess from being returned when this total is within
        ' the target.
        KlebihanRealisasi = 0
        dtHslKeg = New DataTable
        SetTabelPG(dtHslKeg, "SELECT det_kuanout as a,det_kualmut as b FROM skp_kondetil WHERE det_idkon = " & idKontrak)


        If chkUbah.Checked = True Then
            If Desimal(txtT6.Text) <> 0 Then
                ' A zero or non-numeric target box leaves the target at 0, so any positive total
                ' counts as excess.
                sdrTGt = CType(Desimal(txtT6.Text), Integer)
            Else
                sdrTGt = 0
            End If
        Else
            If Desimal(txtT5.Text) <> 0 Then
                sdrTGt = CType(Desimal(txtT5.Text), Integer)
            Else
                sdrTGt = 0
            End If
        End If
        SdrOutput = 0
        If dtHslKeg.Rows.Count <> 0 Then
            For i = 0 To dtHslKeg.Rows.Count - 1
                SdrOutput = SdrOutput + dtHslKeg.Rows(i).Item(0)
            Next
        End If


        SdrOutput = SdrOutput + kuantitas

        ' This message shows the total and the target on every call, whether or not the target is
        ' passed.
        MsgBox("Realisasi " + CStr(SdrOutput) + ", target " + CStr(sdrTGt), MsgBoxStyle.Information)
        ' The excess is kept in the form field KlebihanRealisasi as well as being returned.
        If SdrOutput > sdrTGt Then KlebihanRealisasi = SdrOutput - sdrTGt

        dtHslKeg = Nothing
        OverTarget = KlebihanRealisasi
    End Function
End Class
