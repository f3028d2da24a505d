' Runs a filtered search over the dbpns staff table joined to its lookup tables, shows the matches
' in grd, fills a detail panel from a clicked row, and exports the grid to one of two Excel
' templates. The Load handler must run first. It fills chPnddk from pnddk_rumpun and builds the
' control arrays that Tampilkan and the cell-click handler index into. Tampilkan binds a fresh
' tDuk to grd. SetGrd and the cell-click handler then rely on the column positions of its SELECT,
' and both exports rely on its column names. The window is moved by dragging pTop, and PicX closes
' it and returns to frm0_menu.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports Microsoft.Office
Imports Microsoft.Office.Interop

Public Class frm55_AnDik
    ''' <summary>
    ''' tMain holds the eight detail boxes filled on cell click, in the order NIP, full name,
    ''' nm_gol, pns_tmtgol, pns_namjab, nminsduk, nm_penddk, pns_thnlls. In tGol, checkbox position
    ''' i filters on a pns_golru whose first character is i + 1.
    ''' </summary>
    Private tMain() As TextBox, tGol() As CheckBox
    ''' <summary>
    ''' Checkbox positions 0 to 8 map to kd_tktdik codes "01" to "09", and position 9 maps to "10".
    ''' </summary>
    Private tktDik() As CheckBox
    ''' <summary>
    ''' Result of the latest search and the grid's data source; each search replaces it with a new
    ''' table.
    ''' </summary>
    Private tDuk As DataTable
    ''' <summary>
    ''' Each non-empty box adds an OR'ed LIKE '%text%' alternative on nm_penddk.
    ''' </summary>
    Private tJur As TextBox()
    ''' <summary>
    ''' Loaded once at Load; only its second column (rpn_nm) is shown in chPnddk.
    ''' </summary>
    Private tRpnDik As New DataTable
    ''' <summary>
    ''' Recreated on every PicX mouse event before an image is fetched.
    ''' </summary>
    Private RM As Resources.ResourceManager
    ''' <summary>
    ''' While this is Maximized, drag moves on pTop are ignored.
    ''' </summary>
    Private m_WindowState As FormWindowState = FormWindowState.Normal
    Private m_MousePressed As Boolean
    ''' <summary>
    ''' Last pointer position in screen coordinates during a drag; each move applies the difference
    ''' from it and then overwrites it.
    ''' </summary>
    Private m_OldX, m_OldY As Integer

    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim params = MyBase.CreateParams
            ' ORs the &H200 bit into the window class style from the base CreateParams before the
            ' window handle is made.
            params.ClassStyle = params.ClassStyle Or &H200
            Return params
        End Get
    End Property
    Private Sub pTop_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        ' e.Location is relative to pTop but is converted as if relative to the form, so the
        ' absolute point is offset. Only differences between successive points are used, so the
        ' offset cancels out.
        Dim p As Point = Me.PointToScreen(e.Location)
        m_OldX = p.X
        m_OldY = p.Y
        m_MousePressed = True
    End Sub

    Private Sub pTop_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        If m_MousePressed Then
            If m_WindowState = FormWindowState.Maximized Then Exit Sub
            Dim p As Point = Me.PointToScreen(e.Location)
            ' Example: pressed at screen (500, 20), then moved to (510, 25): the form shifts by
            ' +10, +5, and the stored point becomes (510, 25) for the next move.
            Me.Location = New Point(Me.Location.X + (p.X - m_OldX), Me.Location.Y + (p.Y - m_OldY))
            m_OldX = p.X
            m_OldY = p.Y
        End If
    End Sub

    Private Sub ptop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        ' Ending the drag here stops later plain mouse moves over pTop from moving the form.
        m_MousePressed = False
    End Sub

    Private Sub PicX_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicX.MouseDown
        ' PicX shows a black arrow while pressed, a gray one while the pointer moves over it, and
        ' a white one after it leaves. MouseMove fires on every pointer motion, so this
        ' load-and-dispose cycle repeats while hovering.
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowBlack")
    End Sub

    Private Sub PicX_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowGray")
    End Sub

    Private Sub PicX_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowWhite")
    End Sub

    Private Sub PicX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.Click
        ' The menu is made visible and enabled before this form closes, so focus can pass to it.
        frm0_menu.Visible = True
        frm0_menu.Enabled = True
        Me.Close()
        frm0_menu.Focus()
    End Sub

    Private Function SqlText(ByVal s As String) As String
        ' Doubles backslashes and single quotes so user text can sit inside a single-quoted SQL
        ' literal. Example: O'Ne\x becomes O''Ne\\x.
        Return Replace(Replace(s, "\", "\\"), "'", "''")
    End Function

    ''' <summary>
    ''' Builds WHERE fragments that are each empty or begin with " AND ", joins them to fixed join
    ''' conditions, runs the query into tDuk, and binds it to grd.
    ''' </summary>
    Private Sub Tampilkan()
        Dim kondisi, kondisi1 As String
        Dim sql, kondisi2, kondisi3 As String
        Dim pilGol(4), pknddk(9), tkdik, pJur As String
        Dim pKlmpk As String = ""
        Dim pKa, pPg, pSs As String
        Cursor = Cursors.WaitCursor

        ' Sort order appended after the WHERE clause: pns_golru and pns_statpn descending, then
        ' pns_tmtgol ascending, and so on through birth date.
        pKa = " Order by pns_golru desc, pns_statpn desc, pns_tmtgol asc, pns_kodesl asc, pns_thnker desc, pns_blnker desc, pns_jnsjab asc, pns_tgllhrdt asc"

        ' Each filter group below uses the same pattern. The first checked item gives " AND expr".
        ' A second item turns it into " AND (expr OR expr2". Later items append " OR exprN".
        ' Example: gol checkboxes 1 and 3 give " AND (substring(...) = '2' OR substring(...) =
        ' '4'".
        pilGol(0) = ""
        For i = 0 To 3
            If tGol(i).Checked Then
                If pilGol(0) = "" Then pilGol(0) = " AND substring(pns_golru from 1 for 1) = '" & i + 1 & "'" : GoTo 10
                ' Mid(s, 6, Len - 5) keeps the text from the sixth character, dropping the leading
                ' " AND ", before the opening parenthesis is inserted.
                If Mid(pilGol(0), 1, 6) = " AND s" Then
                    pilGol(0) = " AND (" & Mid(pilGol(0), 6, Len(pilGol(0)) - 5) & " OR substring(pns_golru from 1 for 1) = '" & i + 1 & "'"
                Else
                    pilGol(0) = pilGol(0) & " OR substring(pns_golru from 1 for 1) = '" & i + 1 & "'"
                End If
            End If
10:     Next
        ' The sixth character is "(" only when two or more items were combined, so only a grouped
        ' list gets its closing parenthesis. A single item or no item is left as it is.
        If Mid(pilGol(0), 6, 1) = "(" Then pilGol(0) = pilGol(0) & ")"
        '---------------------------------------------------------------------------
        pknddk(0) = ""
        For k = 0 To chPnddk.Items.Count - 1
            ' The code compared with rpn_id comes from the item's position in chPnddk, not from
            ' tRpnDik. Item k gives "0" & k + 1 for k < 9, e.g. "01", and k + 1 otherwise, e.g.
            ' "10".
            If k < 9 Then pknddk(0) = "0" & k + 1 Else pknddk(0) = CInt(k + 1)
            If chPnddk.GetItemCheckState(k) = CheckState.Checked Then
                If pKlmpk = "" Then pKlmpk = " AND rpn_id = '" & pknddk(0) & "'" : GoTo 20
                If Mid(pKlmpk, 1, 6) = " AND r" Then
                    pKlmpk = " AND (" & Mid(pKlmpk, 6, Len(pKlmpk) - 5) & " OR rpn_id = '" & pknddk(0) & "'"
                Else
                    pKlmpk = pKlmpk & " OR rpn_id = '" & pknddk(0) & "'"
                End If
            End If
20:     Next
        If Mid(pKlmpk, 6, 1) = "(" Then pKlmpk = pKlmpk & ")"
        '----------------------------------------------------------------------------
        pPg = ""
        ' Builds pPg as "01" to "09" for i = 0 to 8 and "10" for i = 9, matching the tktDik
        ' positions.
        For i = 0 To 9
            If i = 9 Then
                pPg = "10"
            Else
                pPg = "0" & i + 1
            End If
            If tktDik(i).Checked Then
                ' tkdik is declared without a value; VB's string = treats Nothing as equal to "",
                ' so the first checked box starts the fragment.
                If tkdik = "" Then tkdik = " AND kd_tktdik = '" & pPg & "'" : GoTo 30
                If Mid(tkdik, 1, 6) = " AND k" Then
                    tkdik = " AND (" & Mid(tkdik, 6, Len(tkdik) - 5) & " OR kd_tktdik = '" & pPg & "'"
                Else
                    tkdik = tkdik & " OR kd_tktdik = '" & pPg & "'"
                End If
            End If
30:     Next
        If Mid(tkdik, 6, 1) = "(" Then tkdik = tkdik & ")"
        '----------------------------------------------------------------------------
        pJur = "" : pSs = ""
        For i = 0 To 3
            If tJur(i).Text <> "" Then
                ' Each filled tJur box adds a substring match on nm_penddk, escaped by SqlText.
                If pJur = "" Then pJur = " AND nm_penddk LIKE '%" & SqlText(tJur(i).Text) & "%'" : GoTo 40
                If Mid(pJur, 1, 6) = " AND n" Then
                    pJur = " AND (" & Mid(pJur, 6, Len(pJur) - 5) & " OR nm_penddk LIKE '%" & SqlText(tJur(i).Text) & "%'"
                Else
                    pJur = pJur & " OR nm_penddk LIKE '%" & SqlText(tJur(i).Text) & "%'"
                End If
            End If
40:     Next
        If Mid(pJur, 6, 1) = "(" Then pJur = pJur & ")"
        '----------------------------------------------------------------------------
        If txtF0.Text <> "" Then kondisi1 = " AND kdinsduk like '" & SqlText(Trim(txtF0.Text)) & "'" Else kondisi1 = ""
        ' Index 0 adds no filter. btn1 forces index 0 when a combo is empty; an unselected combo
        ' also leaves its fragment empty.
        Select Case Cmb0.SelectedIndex
            Case 0 : pSs = ""
            Case 1 : pSs = " AND dbpns.pns_statpn = '1'"
            Case 2 : pSs = " AND dbpns.pns_statpn = '2'"
        End Select

        Select Case Cmb1.SelectedIndex
            Case 0 : kondisi2 = ""
            Case 1 : kondisi2 = " AND pns_jnsjab = '1'"
            Case 2 : kondisi2 = " AND pns_jnsjab = '2'"
            Case 3 : kondisi2 = " AND pns_jnsjab = '3'"
        End Select

        Select Case Cmb2.SelectedIndex
            Case 0 : kondisi3 = ""
            Case 1 : kondisi3 = " AND pns_pnssex = 'L'"
            Case 2 : kondisi3 = " AND pns_pnssex = 'P'"
        End Select

        ' pns_kedhuk = '01' and the six-table joins are always applied. The user fragments follow,
        ' and since all are AND'ed, their order does not change the result.
        kondisi = "where pns_kedhuk  = '01' and dbpns.pns_golru = golru.kd_gol and dbpns.pns_temlhr = kablahir.lhr_kodkab" & _
                  " and dbpns.pns_unitor = refunkerdetil.kdunker and dbpns.pns_penddk = penddk.kd_penddk and penddk.kd_rumpun = pnddk_rumpun.rpn_id" & _
                  kondisi1 & pSs & kondisi2 & kondisi3 & pilGol(0) & tkdik & pJur & pKlmpk
        ' Column positions in this SELECT (0 = pns_pnsnip through 24 = rpn_id) are the grid column
        ' indexes used by SetGrd and the cell-click handler. Inserting a column here shifts all of
        ' them.
        sql = "Select pns_pnsnip,pns_glrdpn,pns_pnsnam,pns_glrblk,lhr_namkab,pns_tgllhrdt,nm_gol,pns_tmtgol,pns_statpn,nminsduk,pns_namjab,pns_tmtstr,pns_tmtfun," & _
              "pns_kodesl,pns_thnker,pns_blnker,pns_jnsjab,kdinsduk,pns_latstr,pns_tgllatstr,pns_jamlatstr,nm_penddk,pns_thnlls,kd_tktdik,rpn_id " & _
              "from dbpns,golru,kablahir,refunkerdetil,penddk,pnddk_rumpun " & Trim(kondisi) & pKa
        tDuk = New DataTable
        SetTabel(tDuk, sql, "DUK")
        ' With no rows the grid is unbound and the cursor restored before leaving, so no stale
        ' result stays on screen.
        If tDuk.Rows.Count = 0 Then MsgBox("Data Tidak ada!", MsgBoxStyle.Critical, "Kosong") : grd.DataSource = Nothing : Cursor = Cursors.Default : Exit Sub

        grd.DataSource = tDuk
        SetGrd()
        MsgBox("Ditemukan : " & tDuk.Rows.Count & " pegawai", MsgBoxStyle.Information)
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Sizes and titles columns 0 to 24 by position and hides 8, 13, 16, 17, 23 and 24. It returns
    ''' early when there are no rows. Hidden columns still carry data that the exports and cell
    ''' click read by name.
    ''' </summary>
    Private Sub SetGrd()
        With grd
            If .RowCount = 0 Then Exit Sub
            .Columns(0).Width = 120 : .Columns(1).Width = 40 : .Columns(2).Width = 220 : .Columns(3).Width = 50 : .Columns(4).Width = 80
            .Columns(5).Width = 70 : .Columns(6).Width = 40 : .Columns(7).Width = 70 : .Columns(8).Visible = False
            .Columns(9).Width = 220 : .Columns(10).Width = 250 : .Columns(11).Width = 70 : .Columns(12).Width = 70
            .Columns(13).Visible = False
            .Columns(14).Width = 30 : .Columns(15).Width = 30 : .Columns(16).Visible = False : .Columns(17).Visible = False
            .Columns(18).Width = 30 : .Columns(19).Width = 70 : .Columns(20).Width = 30 : .Columns(21).Width = 200
            .Columns(22).Width = 40 : .Columns(23).Visible = False : .Columns(24).Visible = False
            .Columns(0).HeaderText = "NIP" : .Columns(1).HeaderText = "Glr Dp" : .Columns(2).HeaderText = "NAMA" : .Columns(3).HeaderText = "Glr Bk"
            .Columns(4).HeaderText = "Tmp Lahir" : .Columns(5).HeaderText = "Tgl Lahir" : .Columns(6).HeaderText = "Gol" : .Columns(7).HeaderText = "Tmt Gol"
            .Columns(9).HeaderText = "Unit Kerja" : .Columns(10).HeaderText = "Jabatan" : .Columns(11).HeaderText = "Tmt str" : .Columns(12).HeaderText = "Tmt Fun"
            .Columns(14).HeaderText = "Mk Th" : .Columns(15).HeaderText = "Mk Bl" : .Columns(18).HeaderText = "Lat" : .Columns(19).HeaderText = "Tgl Diklat"
            .Columns(20).HeaderText = "Jam" : .Columns(21).HeaderText = "Pendidikan Akhir" : .Columns(22).HeaderText = "Thn"
            .ColumnHeadersDefaultCellStyle.ForeColor = Color.Gold
            .ColumnHeadersDefaultCellStyle.BackColor = Color.DarkRed
            .RowHeadersDefaultCellStyle.BackColor = Color.DarkOrange
        End With
    End Sub

    Private Sub frmUtama_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Top = 0 : Me.Left = 0
        ' Fills the primary screen's working area.
        Me.Height = Screen.PrimaryScreen.WorkingArea.Height : Me.Width = Screen.PrimaryScreen.WorkingArea.Width
        tRpnDik = New DataTable
        SetTabel(tRpnDik, "SELECT rpn_id, rpn_nm FROM pnddk_rumpun", "dua")
        With tRpnDik
            If .Rows.Count = 0 Then
                MsgBox("tabel rumpun pendidikan belum siap", MsgBoxStyle.Critical)
            Else
                ' Items go into chPnddk in the row order returned, and Tampilkan turns each item's
                ' position into an rpn_id code.
                For i = 0 To .Rows.Count - 1
                    chPnddk.Items.Add(.Rows(i).Item(1))
                Next
            End If
        End With

        ' These arrays fix the order Tampilkan and the cell-click handler rely on; tGol has four
        ' entries and tktDik ten, matching their loop bounds.
        tMain = New TextBox() {txt0, txt1, txt2, txt3, txt4, txt5, txt6, txt7}
        tktDik = New CheckBox() {TktDik0, TktDik1, TktDik2, TktDik3, TktDik4, TktDik5, TktDik6, TktDik7, TktDik8, TktDik9}
        tGol = New CheckBox() {gol1, Gol2, Gol3, Gol4}
        tJur = New TextBox() {txtF2, txtF3, txtF4, txtF5}

    End Sub

    Private Sub frmUtama_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        ' Example: a 1366-wide form with grp0 at 155 gives grd 1366 - (155 + 59) = 1152. grd and
        ' grp0 share the height minus 337, and chPnddk is 134 shorter than grp0.
        grd.Width = Me.Width - (grp0.Width + 59)
        grd.Height = Me.Height - 337
        grp0.Height = Me.Height - 337
        chPnddk.Height = grp0.Height - 134
    End Sub

    Private Sub btnGrp_Click(sender As Object, e As EventArgs) Handles btnGrp.Click
        ' Toggles the filter panel between 155 and 706 wide, moving btnGrp and grd to match. The
        ' grid width is recomputed with the same formula as Resize.
        If grp0.Width = 155 Then
            grp0.Width = 706 : btnGrp.Text = "<" : btnGrp.Location = New System.Drawing.Point(678, 77) : grd.Location = New System.Drawing.Point(738, 273)
            grd.Width = Me.Width - (grp0.Width + 59)
        Else
            grp0.Width = 155 : btnGrp.Text = ">" : btnGrp.Location = New System.Drawing.Point(127, 77) : grd.Location = New System.Drawing.Point(185, 273)
            grd.Width = Me.Width - (grp0.Width + 59)
        End If
    End Sub

    Private Sub btn0_Click(sender As Object, e As EventArgs) Handles btn0.Click
        ' This form is disabled before frmBantu opens, with Cari and Jendela set for it; nothing
        ' in this class re-enables it.
        Me.Enabled = False : Cari = "02" : Jendela = "AnDik"
        frmBantu.Show()
    End Sub

    Private Sub btn1_Click(sender As Object, e As EventArgs) Handles btn1.Click
        ' Sets empty combos to index 0 so each Select Case in Tampilkan takes its no-filter
        ' branch.
        If Cmb0.Text = "" Then Cmb0.SelectedIndex = 0
        If Cmb1.Text = "" Then Cmb1.SelectedIndex = 0
        If Cmb2.Text = "" Then Cmb2.SelectedIndex = 0
        Tampilkan()
    End Sub

    ''' <summary>
    ''' Fills the "data" sheet of RekapPnddkB.xls with one row per grid row, borders the block,
    ''' offers a save, then shows Excel.
    ''' </summary>
    Private Sub ExpExcl()
        Dim xApp As New Excel.Application
        Dim xWB As Object
        Dim xWS As Excel.Worksheet
        Dim jdl1 As String

        Dim i, x As Integer

        Dim dpn, tgh, blk As String

        dpn = "" : tgh = "" : blk = ""
        ' Data starts at sheet row 5, so grid row i goes to sheet row i + 5.
        x = 5
        Cursor = Cursors.WaitCursor
        Try
            xWB = xApp.Workbooks.Open(App_Path & "\report\RekapPnddkB.xls")
            xWS = xWB.Worksheets("data")
            If grd.RowCount = 0 Then GoTo 10

            With xWS
                prog.Maximum = grd.RowCount
                prog.Minimum = 0
                prog.Visible = True
                prog.Value = 0
                For i = 0 To grd.RowCount - 1
                    dpn = "" : tgh = "" : blk = ""
                    ' Missing title or name parts become empty strings before FullName joins them.
                    If Not IsDBNull(grd.Item("pns_glrdpn", i).Value) Then dpn = grd.Item("pns_glrdpn", i).Value
                    If Not IsDBNull(grd.Item("pns_pnsnam", i).Value) Then tgh = grd.Item("pns_pnsnam", i).Value
                    If Not IsDBNull(grd.Item("pns_glrblk", i).Value) Then blk = grd.Item("pns_glrblk", i).Value

                    .Cells(i + x, 1) = i + 1
                    .Cells(i + x, 2) = FullName(dpn, tgh, blk)
                    ' The NIP goes through PisahNIP before it is written to column 3.
                    If Not IsDBNull(grd.Item("pns_pnsnip", i).Value) Then .Cells(i + x, 3) = PisahNIP(grd.Item("pns_pnsnip", i).Value)
                    If Not IsDBNull(grd.Item("lhr_namkab", i).Value) Then .Cells(i + x, 4) = grd.Item("lhr_namkab", i).Value
                    If Not IsDBNull(grd.Item("pns_tgllhrdt", i).Value) Then .Cells(i + x, 5) = grd.Item("pns_tgllhrdt", i).Value
                    If Not IsDBNull(grd.Item("nm_gol", i).Value) Then .Cells(i + x, 6) = grd.Item("nm_gol", i).Value
                    If Not IsDBNull(grd.Item("pns_tmtgol", i).Value) Then .Cells(i + x, 7) = grd.Item("pns_tmtgol", i).Value
                    If Not IsDBNull(grd.Item("pns_namjab", i).Value) Then .Cells(i + x, 8) = grd.Item("pns_namjab", i).Value
                    If Not IsDBNull(grd.Item("nminsduk", i).Value) Then .Cells(i + x, 9) = grd.Item("nminsduk", i).Value
                    If Not IsDBNull(grd.Item("nm_penddk", i).Value) Then .Cells(i + x, 10) = grd.Item("nm_penddk", i).Value
                    If Not IsDBNull(grd.Item("pns_thnlls", i).Value) Then .Cells(i + x, 11) = grd.Item("pns_thnlls", i).Value
                    prog.Value = prog.Value + 1
                Next
            End With
       
10:         jdl1 = "A5:K" & x + grd.RowCount - 1
            ' Example: three grid rows give the range A5:K7, borders inside and around.
            With xWS.Range(jdl1)
                .Borders(Excel.XlBordersIndex.xlEdgeTop).LineStyle = Excel.XlLineStyle.xlContinuous
                .Borders(Excel.XlBordersIndex.xlEdgeBottom).LineStyle = Excel.XlLineStyle.xlContinuous
                .Borders(Excel.XlBordersIndex.xlInsideHorizontal).LineStyle = Excel.XlLineStyle.xlContinuous
                .Borders(Excel.XlBordersIndex.xlInsideVertical).LineStyle = Excel.XlLineStyle.xlContinuous
                .Borders(Excel.XlBordersIndex.xlEdgeLeft).LineStyle = Excel.XlLineStyle.xlContinuous
                .Borders(Excel.XlBordersIndex.xlEdgeRight).LineStyle = Excel.XlLineStyle.xlContinuous
            End With
            prog.Visible = False

            Dim folderPath As String = "C:\"
            Dim fileName As String = "Book1"
            Using sfd As SaveFileDialog = New SaveFileDialog()
                sfd.InitialDirectory = folderPath
                sfd.Title = "Save As"
                sfd.OverwritePrompt = True
                sfd.FileName = fileName
                sfd.DefaultExt = ".xls"
                sfd.Filter = "Excel Workbook(*.xls)|"
                sfd.AddExtension = True
                ' If the dialog is cancelled nothing is saved, but the filled workbook is still
                ' shown in Excel.
                If sfd.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    xWB.SaveAs(sfd.FileName)
                End If
            End Using
            Cursor = Cursors.Default : prog.Visible = False
            xApp.Visible = True
        Catch ex As Exception
            ' DisplayAlerts is switched off first so Quit does not stop to ask about the unsaved
            ' workbook.
            MsgBox("Maaf data tidak dapat diexport !", MsgBoxStyle.Critical)
            xApp.DisplayAlerts = False
            xApp.Quit()
            xApp = Nothing
            xWB = Nothing
            Cursor = Cursors.Default
        End Try
        Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Fills RekapPnddkA.xls with one block per employee. The block holds the grid's basic fields
    ''' plus one row per training record from rwdiklattek and per education record from rwpendik,
    ''' each list looked up by NIP.
    ''' </summary>
    Private Sub ExpExclA()
        Dim xApp As New Excel.Application
        Dim xWB As Object
        Dim xWS As Excel.Worksheet
        Dim jdl1 As String

        Dim tk, rh As DataTable
        Dim i, n, x, z As Integer

        Dim dpn, tgh, blk As String

        dpn = "" : tgh = "" : blk = ""
        Cursor = Cursors.WaitCursor
        Try
            xWB = xApp.Workbooks.Open(App_Path & "\report\RekapPnddkA.xls")
            xWS = xWB.Worksheets("data")
            If grd.RowCount = 0 Then GoTo 10

            With xWS
                x = 5
                prog.Maximum = grd.RowCount
                prog.Minimum = 0
                prog.Visible = True
                prog.Value = 0
                For i = 0 To grd.RowCount - 1
                    ' n and z are reset for each employee, so a list skipped by GoTo counts as
                    ' zero rows when the block height is worked out.
                    dpn = "" : tgh = "" : blk = "" : n = 0 : z = 0
                    If Not IsDBNull(grd.Item("pns_glrdpn", i).Value) Then dpn = grd.Item("pns_glrdpn", i).Value
                    If Not IsDBNull(grd.Item("pns_pnsnam", i).Value) Then tgh = grd.Item("pns_pnsnam", i).Value
                    If Not IsDBNull(grd.Item("pns_glrblk", i).Value) Then blk = grd.Item("pns_glrblk", i).Value

                    ' Each employee gets a block of rows starting at x, as many as his longer list
                    ' and at least one. Training rows go in columns 8 to 10 and education rows in
                    ' columns 11 to 13.
                    .Cells(x, 1) = i + 1
                    .Cells(x, 2) = FullName(dpn, tgh, blk)
                    If Not IsDBNull(grd.Item("pns_pnsnip", i).Value) Then .Cells(x, 3) = PisahNIP(grd.Item("pns_pnsnip", i).Value)
                    If Not IsDBNull(grd.Item("nm_gol", i).Value) Then .Cells(x, 4) = grd.Item("nm_gol", i).Value
                    If Not IsDBNull(grd.Item("pns_tmtgol", i).Value) Then .Cells(x, 5) = grd.Item("pns_tmtgol", i).Value
                    If Not IsDBNull(grd.Item("pns_namjab", i).Value) Then .Cells(x, 6) = grd.Item("pns_namjab", i).Value
                    If Not IsDBNull(grd.Item("nminsduk", i).Value) Then .Cells(x, 7) = grd.Item("nminsduk", i).Value
                    '------------------------------------------------------------------------------
                    rh = New DataTable
                    ' NIP is passed as parameter @p0; trainings come back oldest first.
                    SetTabelPG(rh, "SELECT lat_namlat, lat_tglsttp FROM rwdiklattek WHERE lat_nip = @p0 ORDER BY lat_tglsttp", grd.Item("pns_pnsnip", i).Value)
                    If rh.Rows.Count = 0 Then GoTo 50
                    ' When the loop completes, VB leaves z at rh.Rows.Count, one past the last
                    ' index, and the row advance uses that. Example: 3 trainings and 2 education
                    ' rows leave z = 3 and n = 2, so the next employee starts 3 rows lower.
                    For z = 0 To rh.Rows.Count - 1
                        .Cells(x + z, 8) = z + 1
                        If Not IsDBNull(rh.Rows(z)("lat_namlat").ToString) Then .Cells(x + z, 9) = rh.Rows(z)("lat_namlat").ToString
                        ' Only the year of lat_tglsttp is written.
                        If Not IsDBNull(rh.Rows(z)("lat_tglsttp").ToString) Then .Cells(x + z, 10) = Year(rh.Rows(z)("lat_tglsttp"))
                    Next

50:                 tk = New DataTable
                    SetTabelPG(tk, "SELECT nm_penddk, dik_thnlls FROM rwpendik, penddk WHERE dik_dikkod = kd_penddk AND dik_pnsnip = @p0 ORDER BY dik_thnlls", grd.Item("pns_pnsnip", i).Value)
                    If tk.Rows.Count = 0 Then GoTo 100
                    ' n likewise ends at tk.Rows.Count. With neither list present, both stay 0 and
                    ' x advances by 1.
                    For n = 0 To tk.Rows.Count - 1
                        .Cells(x + n, 11) = n + 1
                        If Not IsDBNull(tk.Rows(n)("nm_penddk").ToString) Then .Cells(x + n, 12) = tk.Rows(n)("nm_penddk").ToString
                        If Not IsDBNull(tk.Rows(n)("dik_thnlls").ToString) Then .Cells(x + n, 13) = tk.Rows(n)("dik_thnlls").ToString
                    Next
100:                If n > z Then x = x + n Else x = x + Math.Max(z, 1)
                    prog.Value = prog.Value + 1
                Next
            End With
10:         jdl1 = "A5:M" & x
            ' Border range runs from row 5 to the current x, after the last block.
            With xWS.Range(jdl1)
                .Borders(Excel.XlBordersIndex.xlEdgeTop).LineStyle = Excel.XlLineStyle.xlContinuous
                .Borders(Excel.XlBordersIndex.xlEdgeBottom).LineStyle = Excel.XlLineStyle.xlContinuous
                .Borders(Excel.XlBordersIndex.xlInsideHorizontal).LineStyle = Excel.XlLineStyle.xlContinuous
                .Borders(Excel.XlBordersIndex.xlInsideVertical).LineStyle = Excel.XlLineStyle.xlContinuous
                .Borders(Excel.XlBordersIndex.xlEdgeLeft).LineStyle = Excel.XlLineStyle.xlContinuous
                .Borders(Excel.XlBordersIndex.xlEdgeRight).LineStyle = Excel.XlLineStyle.xlContinuous
            End With
            prog.Visible = False

            Dim folderPath As String = "C:\"
            Dim fileName As String = "Book1"
            Using sfd As SaveFileDialog = New SaveFileDialog()
                sfd.InitialDirectory = folderPath
                sfd.Title = "Save As"
                sfd.OverwritePrompt = True
                sfd.FileName = fileName
                sfd.DefaultExt = ".xls"
                sfd.Filter = "Excel Workbook(*.xls)|"
                sfd.AddExtension = True
                If sfd.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    xWB.SaveAs(sfd.FileName)
                End If
            End Using

            Cursor = Cursors.Default
            xApp.Visible = True
        Catch ex As Exception
            MsgBox("Maaf data tidak dapat diexport !", MsgBoxStyle.Critical)
            xApp.DisplayAlerts = False
            xApp.Quit()
            xApp = Nothing
            xWB = Nothing
            ' The progress bar is hidden here as well, since a failure can stop the loop midway.
            prog.Visible = False
            Cursor = Cursors.Default
        End Try
        Cursor = Cursors.Default
    End Sub

    Private Sub btn2_Click(sender As Object, e As EventArgs) Handles btn2.Click
        ' btn2 gives the one-row-per-employee export; Btn4 gives the block export with training
        ' and education lists.
        Call ExpExcl()
    End Sub

    Private Sub grd_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles grd.CellContentClick
        ' The row comes from grd.CurrentRow, not e.RowIndex.
        Dim i As Integer = grd.CurrentRow.Index
        Dim dpn, tgh, blk As String
        dpn = "" : tgh = "" : blk = ""
        With grd
            tMain(0).Text = .Item("pns_pnsnip", i).Value
            If Not IsDBNull(.Item("pns_glrdpn", i).Value) Then dpn = .Item("pns_glrdpn", i).Value
            If Not IsDBNull(.Item("pns_pnsnam", i).Value) Then tgh = .Item("pns_pnsnam", i).Value
            If Not IsDBNull(.Item("pns_glrblk", i).Value) Then blk = .Item("pns_glrblk", i).Value
            tMain(1).Text = FullName(dpn, tgh, blk)
            tMain(2).Text = .Item("nm_gol", i).Value
            ' Index 7 is pns_tmtgol. Below, 10 is pns_namjab, 9 nminsduk, 21 nm_penddk and 22
            ' pns_thnlls. Convert.ToString turns DBNull into an empty string.
            If Not IsDBNull(.Item(7, i).Value) Then tMain(3).Text = .Item(7, i).Value Else tMain(3).Text = ""
            tMain(4).Text = Convert.ToString(.Item(10, i).Value)
            tMain(5).Text = Convert.ToString(.Item(9, i).Value)
            tMain(6).Text = Convert.ToString(.Item(21, i).Value)
            tMain(7).Text = Convert.ToString(.Item(22, i).Value)
            ' SetFoto gets the NIP just shown and the pic box.
            SetFoto(tMain(0).Text, pic)
        End With
    End Sub

    Private Sub grd_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles grd.CellContentDoubleClick
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Btn4.Click
        ' Btn4 is wired to this handler.
        Call ExpExclA()
    End Sub

End Class
