' Lists civil servants who took a given technical or functional training, then lets the user
' inspect one row or export the list to an Excel template. Tampilkan turns the checkboxes, text
' boxes and combo boxes into one SQL WHERE clause and fills grd through SetTabel, and SetGrd then
' sizes and labels the grid's columns by position. The control arrays built in the Load handler
' are shared by the query builder, the row click handler and the button handlers, so Load must run
' before any of them. ExpExcl reads back whatever the grid currently shows rather than querying
' again.
Imports Microsoft.Office.Interop
Imports System.Drawing.Printing
Public Class frm56_AnLat

    ' Menonaktifkan tombol close form
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' The bit is ORed into the inherited class style, so the base form's other class style
            ' bits are kept.
            cp.ClassStyle = cp.ClassStyle Or &H200
            Return cp
        End Get
    End Property
    ' Menggerakkan Form
    Private m_MousePressed As Boolean
    ''' <summary>
    ''' Last pointer position in screen coordinates; each MouseMove moves the form by the change
    ''' since this point and then updates it.
    ''' </summary>
    Private m_OldX As Integer
    Private m_OldY As Integer
    ' Mengatur Form berdasarkan ukuran layar
    Private m_WindowState As FormWindowState = FormWindowState.Normal

    ''' <summary>
    ''' Detail text boxes filled from the clicked grid row, in the order set in the Load handler (0
    ''' is the NIP, 8 the training name).
    ''' </summary>
    Private tMain() As TextBox
    Private tGol() As CheckBox
    Private tktDik() As CheckBox
    Private tDuk As DataTable
    Private tJur() As TextBox
    Private fixFoto As Boolean
    Private RM As Resources.ResourceManager

    ''' <summary>
    ''' Screen coordinates are stored rather than e.Location, because e.Location is relative to the
    ''' panel, which moves with the form while dragging.
    ''' </summary>
    Private Sub pTop_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        Dim frmPos As Point = Me.PointToScreen(e.Location)

        m_OldX = frmPos.X
        m_OldY = frmPos.Y
        m_MousePressed = True

    End Sub

    Private Sub pTop_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        If m_MousePressed AndAlso Not m_WindowState = FormWindowState.Maximized Then
            Dim frmPos As Point = Me.PointToScreen(e.Location)

            ' Applies only the change since the previous event. Example: pointer moving from
            ' screen x 300 to 310 shifts the form 10 pixels right.
            Me.Location = New Point(Me.Location.X + (frmPos.X - m_OldX), Me.Location.Y + (frmPos.Y - m_OldY))
            m_OldX = frmPos.X
            m_OldY = frmPos.Y
        End If
    End Sub

    Private Sub ptop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub

    Private Sub PicX_MouseDown(sender As Object, e As MouseEventArgs) Handles PicX.MouseDown
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        ' The old image is disposed before the swap so each hover state change does not leave a
        ' bitmap undisposed.
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowBlack")
    End Sub

    Private Sub PicX_MouseMove(sender As Object, e As EventArgs) Handles PicX.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowGray")
    End Sub

    Private Sub PicX_MouseLeave(sender As Object, e As EventArgs) Handles PicX.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowWhite")
    End Sub

    Private Sub PicX_Click(sender As Object, e As EventArgs) Handles PicX.Click
        ' The menu form is shown and enabled before this form closes, so focus has a visible
        ' window to go to.
        frm0_menu.Visible = True
        frm0_menu.Enabled = True
        Me.Close()
        frm0_menu.Focus()
    End Sub

    Private Function SqlText(ByVal nilai As String) As String
        ' Doubles backslashes first and then single quotes, so typed text can sit inside a
        ' single-quoted SQL literal. Example: O'Neil\A becomes O''Neil\\A.
        Return Replace(Replace(nilai, "\", "\\"), "'", "''")
    End Function

    Private Sub Tampilkan()
        ' Each filter variable holds either an empty string or a fragment starting with " AND ",
        ' so the fragments can be joined onto the WHERE clause in any order.
        Dim sqlAnd, sqlCom, sqlDb, keDik, jenKel, pangkat, kdDik, kdinDuk, Jur, gol As String
        Dim kodeDiklat As String

        sqlCom = "" : keDik = "" : jenKel = "" : pangkat = "" : kdDik = "" : kdinDuk = "" : Jur = "" : gol = ""
        Cursor = Cursors.WaitCursor
        'sorting berdasarkan golongan tertinggi
        sqlAnd = " Order by pns_golru desc, pns_statpn desc, pns_tmtgol asc, pns_kodesl asc, pns_thnker desc, pns_blnker desc, pns_jnsjab asc, pns_tgllhrdt asc"
        For i As Integer = 0 To 3
            If tGol(i).Checked = True Then
                If gol = "" Then
                    gol = " AND substring(pns_golru from 1 for 1) = '" & i + 1 & "'"
                ElseIf Mid(gol, 1, 6) = " AND s" Then
                    gol = " AND (" & Mid(gol, 6, Len(gol) - 5) & " OR substring(pns_golru from 1 for 1) = '" & i + 1 & "'"
                Else
                    gol = gol & " OR substring(pns_golru from 1 for 1) = '" & i + 1 & "'"
                End If
            End If
        Next
        ' A bracket is only opened when two or more boxes are ticked, so position 6 is "(" exactly
        ' in that case. A single condition is left unbracketed.
        If Mid(gol, 6, 1) = "(" Then gol = gol & ")"

        'untuk id diklat
        kodeDiklat = ""
        ' Checkbox index o maps to a two-digit code: 0 to 8 give "01" to "09", and 9 gives "10".
        For o As Integer = 0 To 9
            If o = 9 Then
                kodeDiklat = "10"
            Else
                kodeDiklat = "0" & (o + 1)
            End If
            If tktDik(o).Checked = True Then
                If kdDik = "" Then
                    kdDik = " AND kd_tktdik = '" & kodeDiklat & "'"
                ElseIf Mid(kdDik, 1, 6) = " AND k" Then
                    kdDik = " AND (" & Mid(kdDik, 6, Len(kdDik) - 5) & " OR kd_tktdik = '" & kodeDiklat & "'"
                Else
                    kdDik = kdDik & " OR kd_tktdik = '" & kodeDiklat & "'"
                End If
            End If

        Next
        If Mid(kdDik, 6, 1) = "(" Then kdDik = kdDik & ")"

        ' Each non-empty training name box adds a LIKE with wildcards on both sides, so any part
        ' of lat_namlat can match. The boxes are combined with OR in the same way as the
        ' checkboxes.
        For k As Integer = 0 To 3
            If tJur(k).Text <> "" Then
                If Jur = "" Then
                    Jur = " AND lat_namlat LIKE '%" & SqlText(tJur(k).Text) & "%'"
                ElseIf Mid(Jur, 1, 6) = " AND l" Then
                    Jur = " AND (" & Mid(Jur, 6, Len(Jur) - 5) & " OR lat_namlat LIKE '%" & SqlText(tJur(k).Text) & "%'"
                Else
                    Jur = Jur & " OR lat_namlat LIKE '%" & SqlText(tJur(k).Text) & "%'"
                End If
            End If
        Next
        If Mid(Jur, 6, 1) = "(" Then Jur = Jur & ")"


        If txtF0.Text <> "" Then
            ' Trailing % makes this a prefix match on the unit code, so a short code also selects
            ' every code that begins with it.
            kdinDuk = " AND kdinsduk like '" & SqlText(Trim(txtF0.Text)) & "%'"
        Else
            kdinDuk = ""
        End If

        ' Index 0 means no filter. If no item is selected, the index is -1, no case matches, and
        ' the variable keeps the empty string it was given earlier.
        Select Case Cmb0.SelectedIndex
            Case Is = 0
                keDik = ""
            Case 1
                keDik = " AND dbpns.pns_statpn = '1'"
            Case 2
                keDik = " AND dbpns.pns_statpn = '2'"
        End Select

        Select Case Cmb1.SelectedIndex
            Case Is = 0
                pangkat = ""
            Case 1
                pangkat = " AND pns_jnsjab = '1'"
            Case 2
                pangkat = " AND pns_jnsjab = '2'"
            Case 3
                pangkat = " AND pns_jnsjab = '3'"
        End Select

        Select Case Cmb2.SelectedIndex
            Case Is = 0
                jenKel = ""
            Case 1
                jenKel = " AND pns_pnssex = 'L'"
            Case 2
                jenKel = " AND pns_pnssex = 'P'"
        End Select

        ' The equalities join the six tables listed in the FROM clause. pns_kedhuk = '01' is
        ' always applied, and the optional fragments are appended after it.
        sqlCom = "where pns_kedhuk  = '01' and dbpns.pns_golru = golru.kd_gol and dbpns.pns_temlhr = kablahir.lhr_kodkab and dbpns.pns_unitor = refunkerdetil.kdunker and dbpns.pns_penddk = penddk.kd_penddk and dbpns.pns_pnsnip = rwdiklattek.lat_nip" & kdinDuk & keDik & pangkat & jenKel & gol & kdDik & Jur
        ' The column order here fixes the grid column indices that SetGrd relies on, and
        ' reordering it would mislabel columns.
        sqlDb = "Select pns_pnsnip,pns_glrdpn,pns_pnsnam,pns_glrblk,lat_namlat,lhr_namkab,pns_tgllhrdt,nm_gol,pns_tmtgol,pns_statpn,nminsduk,pns_namjab,pns_tmtstr,pns_tmtfun,pns_kodesl,pns_thnker,pns_blnker,pns_jnsjab,kdinsduk,pns_latstr,pns_tgllatstr,pns_jamlatstr,nm_penddk,pns_thnlls,kd_tktdik from dbpns,golru,kablahir,refunkerdetil,penddk,rwdiklattek " & Trim(sqlCom) & sqlAnd

        tDuk = New DataTable
        ' The new table is filled by SetTabel, and its row count decides whether the grid is
        ' shown.
        SetTabel(tDuk, sqlDb, "RekapLat")

        ' This early exit resets the cursor itself, because it skips the reset at the end of the
        ' method.
        If tDuk.Rows.Count = 0 Then
            MsgBox("Data Tidak ada!", vbCritical, "Kosong")
            grd.DataSource = Nothing
            Cursor = Cursors.Default
            Exit Sub
        End If
        grd.DataSource = tDuk
        Call SetGrd()

        MsgBox("Ditemukan : " & tDuk.Rows.Count & " pegawai", vbInformation)
        Cursor = Cursors.Default
    End Sub

    Private Sub SetGrd()
        With grd
            ' An Integer compared with Nothing is compared with 0, so this returns when the grid
            ' has no rows and its columns may not exist.
            If .RowCount = Nothing Then Exit Sub
            .Columns(0).Width = 120
            .Columns(1).Width = 40
            .Columns(2).Width = 220
            .Columns(3).Width = 50
            .Columns(4).Width = 220
            .Columns(5).Width = 80
            .Columns(6).Width = 70
            .Columns(7).Width = 40
            .Columns(8).Width = 70
            ' Hidden columns 9, 14, 17, 18 and 24 are status, echelon code, position type, unit
            ' code and training level. They are selected for sorting and filtering, but they are
            ' not shown.
            .Columns(9).Visible = False
            .Columns(10).Width = 220
            .Columns(11).Width = 250
            .Columns(12).Width = 70
            .Columns(13).Width = 70
            .Columns(14).Visible = False
            .Columns(15).Width = 30
            .Columns(16).Width = 30
            .Columns(17).Visible = False
            .Columns(18).Visible = False
            .Columns(19).Width = 30
            .Columns(20).Width = 70
            .Columns(21).Width = 30
            .Columns(22).Width = 200
            .Columns(23).Width = 40
            .Columns(24).Visible = False

            .Columns(0).HeaderText = "NIP"
            .Columns(1).HeaderText = "Glr Dp"
            .Columns(2).HeaderText = "NAMA"
            .Columns(3).HeaderText = "Glr Bk"
            .Columns(4).HeaderText = "Diklat"
            .Columns(5).HeaderText = "Tmp Lahir"
            .Columns(6).HeaderText = "Tgl Lahir"
            .Columns(7).HeaderText = "Gol"
            .Columns(8).HeaderText = "Tmt Gol"
            .Columns(10).HeaderText = "Unit Kerja"
            .Columns(11).HeaderText = "Jabatan"
            .Columns(12).HeaderText = "Tmt str"
            .Columns(13).HeaderText = "Tmt Fun"
            .Columns(15).HeaderText = "Mk Th"
            .Columns(16).HeaderText = "Mk Bl"
            .Columns(19).HeaderText = "Lat"
            .Columns(20).HeaderText = "Tgl Diklat"
            .Columns(21).HeaderText = "Jam"
            .Columns(22).HeaderText = "Pendidikan Akhir"
            .Columns(23).HeaderText = "Thn"

            .ColumnHeadersDefaultCellStyle.ForeColor = Color.Gold
            .ColumnHeadersDefaultCellStyle.BackColor = Color.DarkRed
            .RowHeadersDefaultCellStyle.BackColor = Color.DarkOrange

        End With
    End Sub

    Private Sub btnGrp_Click(sender As Object, e As EventArgs) Handles btnGrp.Click
        ' Switches the filter panel between 155 and 502 pixels wide and moves the grid to sit just
        ' right of it. Example: on a form 1366 wide, the expanded panel gives a grid 1366 - 561 =
        ' 805 pixels wide.
        If grp0.Width = 155 Then
            grp0.Width = 502
            btnGrp.Text = "<"
            grd.Location = New Point(524, 273)
            grd.Width = Me.Width - (grp0.Width + 59)
        Else
            grp0.Width = 155
            btnGrp.Text = ">"
            grd.Location = New Point(185, 273)
            grd.Width = Me.Width - (grp0.Width + 59)
        End If
    End Sub

    Private Sub frmUtama_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The form takes the primary screen's working area, which leaves the taskbar uncovered.
        Me.Top = 0
        Me.Left = 0
        Me.Height = Screen.PrimaryScreen.WorkingArea.Height
        Me.Width = Screen.PrimaryScreen.WorkingArea.Width
        ' The order of each array matters: tGol index i stands for rank group i+1, and tktDik
        ' index o stands for the code built in Tampilkan.
        tMain = New TextBox() {txt0, txt1, txt2, txt3, txt4, txt5, txt6, txt7, txt8}
        tktDik = New CheckBox() {TktDik0, TktDik1, TktDik2, TktDik3, TktDik4, TktDik5, TktDik6, TktDik7, TktDik8, TktDik9}
        tGol = New CheckBox() {gol1, Gol2, Gol3, Gol4}
        tJur = New TextBox() {txtF2, txtF3, txtF4, txtF5}
    End Sub

    Private Sub frmUtama_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Uses the same width formula as btnGrp_Click, so the grid keeps the space right of the
        ' panel. The 337 pixels cover the area above the grid and panel.
        grd.Width = Me.Width - (grp0.Width + 59)
        grd.Height = Me.Height - 337
        grp0.Height = Me.Height - 337
    End Sub

    Private Sub btn0_Click(sender As Object, e As EventArgs) Handles btn0.Click
        ' Cari and Jendela are set before Show so they already hold these values when frmBantu
        ' opens.
        Me.Enabled = False
        Cari = "02"
        Jendela = "DIKLAT"
        frmBantu.Show()
    End Sub

    Private Sub btn1_Click(sender As Object, e As EventArgs) Handles btn1.Click
        ' The four training name boxes are joined only to test for emptiness. Any single filled
        ' box lets the search run.
        Dim tUnor As String = ""
        For i As Integer = 0 To 3
            tUnor = tUnor & tJur(i).Text
        Next

        If tUnor = "" Then
            MsgBox("Tentukan Nama Diklat Teknis / Fungsional !", MsgBoxStyle.Information)
            tJur(0).Focus()
            Exit Sub
        End If

        ' Blank combo boxes are set to index 0, so the Select Case blocks in Tampilkan pick "no
        ' filter".
        If Cmb0.Text = "" Then Cmb0.SelectedIndex = 0
        If Cmb1.Text = "" Then Cmb1.SelectedIndex = 0
        If Cmb2.Text = "" Then Cmb2.SelectedIndex = 0

        Call Tampilkan()
    End Sub

    Private Sub grd_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles grd.CellContentClick
        Dim Rws As Int32
        Dim Glr1, Nama, Glr2 As String
        Glr2 = "" : Nama = "" : Glr1 = ""
        ' Takes the row from CurrentRow rather than e.RowIndex, and reads cells by column name, so
        ' it does not depend on column order.
        Rws = grd.CurrentRow.Index
        With grd
            Me.tMain(0).Text = .Item("pns_pnsnip", Rws).Value
            ' Title and name cells are checked for DBNull before the name is built.
            ' Convert.ToString below turns DBNull into an empty string instead.
            If Not IsDBNull(.Item("pns_glrdpn", Rws).Value) Then Glr1 = .Item("pns_glrdpn", Rws).Value
            If Not IsDBNull(.Item("pns_pnsnam", Rws).Value) Then Nama = .Item("pns_pnsnam", Rws).Value
            If Not IsDBNull(.Item("pns_glrblk", Rws).Value) Then Glr2 = .Item("pns_glrblk", Rws).Value
            Me.tMain(1).Text = FullName(Glr1, Nama, Glr2)
            Me.tMain(2).Text = .Item("nm_gol", Rws).Value
            If Not IsDBNull(.Item("pns_tmtgol", Rws).Value) Then
                Me.tMain(3).Text = .Item("pns_tmtgol", Rws).Value
            Else
                Me.tMain(3).Text = ""
            End If
            Me.tMain(4).Text = Convert.ToString(.Item("pns_namjab", Rws).Value)
            Me.tMain(5).Text = Convert.ToString(.Item("nminsduk", Rws).Value)
            Me.tMain(6).Text = Convert.ToString(.Item("nm_penddk", Rws).Value)
            Me.tMain(7).Text = Convert.ToString(.Item("pns_thnlls", Rws).Value)
            Me.tMain(8).Text = .Item("lat_namlat", Rws).Value
            ' The photo is looked up by the NIP just written into tMain(0).
            Call SetFoto(Me.tMain(0).Text, pic)


        End With

    End Sub

    Private Sub grd_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles grd.CellContentDoubleClick
    End Sub

    Private Sub ExpExcl()
        Dim excelApp As New Excel.Application
        Dim wb As Object
        Dim ws As Excel.Worksheet
        Dim t, glr1, nama, glr2 As String
        Dim baris As Integer


        glr1 = "" : nama = "" : glr2 = ""
        ' The template's data starts at row 5, so grid row i goes to sheet row i + 5 and column A
        ' holds the running number i + 1.
        baris = 5
        Cursor = Cursors.WaitCursor
        Try
            wb = excelApp.Workbooks.Open(App_Path & "\report\RekapDiklat.xls")
            ws = wb.Worksheets("data")
            If grd.RowCount <> 0 Then
                With ws
                    prog.Visible = True
                    ' The progress bar maximum equals the row count and is advanced once per row,
                    ' so it is full after the last row.
                    prog.Maximum = grd.RowCount
                    prog.Minimum = 0
                    prog.Value = 0
                    For i As Integer = 0 To grd.RowCount - 1
                        glr1 = "" : nama = "" : glr2 = ""
                        If Not IsDBNull(grd.Item("pns_glrdpn", i).Value) Then glr1 = grd.Item("pns_glrdpn", i).Value
                        If Not IsDBNull(grd.Item("pns_pnsnam", i).Value) Then nama = grd.Item("pns_pnsnam", i).Value
                        If Not IsDBNull(grd.Item("pns_glrblk", i).Value) Then glr2 = grd.Item("pns_glrblk", i).Value


                        .Cells(i + baris, 1) = i + 1


                        .Cells(i + baris, 2) = FullName(glr1, nama, glr2)


                        ' The NIP goes through PisahNIP before it is written. The other cells are
                        ' copied as they are, and null cells leave the template cell untouched.
                        If Not IsDBNull(grd.Item("pns_pnsnip", i).Value) Then _
                            .Cells(i + baris, 3) = PisahNIP((grd.Item("pns_pnsnip", i).Value))


                        If Not IsDBNull(grd.Item("lat_namlat", i).Value) Then _
                            .Cells(i + baris, 4) = grd.Item("lat_namlat", i).Value


                        If Not IsDBNull(grd.Item("nm_gol", i).Value) Then _
                            .Cells(i + baris, 5) = grd.Item("nm_gol", i).Value

                        If Not IsDBNull(grd.Item("pns_tmtgol", i).Value) Then _
                            .Cells(i + baris, 6) = grd.Item("pns_tmtgol", i).Value


                        If Not IsDBNull(grd.Item("pns_namjab", i).Value) Then _
                            .Cells(i + baris, 7) = grd.Item("pns_namjab", i).Value

                        If Not IsDBNull(grd.Item("pns_tmtstr", i).Value) Then _
                            .Cells(i + baris, 8) = grd.Item("pns_tmtstr", i).Value

                        If Not IsDBNull(grd.Item("nminsduk", i).Value) Then _
                            .Cells(i + baris, 9) = grd.Item("nminsduk", i).Value

                        If Not IsDBNull(grd.Item("nm_penddk", i).Value) Then _
                            .Cells(i + baris, 10) = grd.Item("nm_penddk", i).Value

                        If Not IsDBNull(grd.Item("pns_thnlls", i).Value) Then _
                            .Cells(i + baris, 11) = grd.Item("pns_thnlls", i).Value


                        prog.Value += 1
                    Next
                End With
            End If
            ' Border range covering all written rows. Example: 12 rows give A5:K16.
            t = "A5:K" & (baris + grd.RowCount - 1)
            ws.Range(t).Borders(Excel.XlBordersIndex.xlEdgeTop).LineStyle = Excel.XlLineStyle.xlContinuous
            ws.Range(t).Borders(Excel.XlBordersIndex.xlEdgeBottom).LineStyle = Excel.XlLineStyle.xlContinuous
            ws.Range(t).Borders(Excel.XlBordersIndex.xlInsideHorizontal).LineStyle = Excel.XlLineStyle.xlContinuous
            ws.Range(t).Borders(Excel.XlBordersIndex.xlInsideVertical).LineStyle = Excel.XlLineStyle.xlContinuous
            ws.Range(t).Borders(Excel.XlBordersIndex.xlEdgeLeft).LineStyle = Excel.XlLineStyle.xlContinuous
            ws.Range(t).Borders(Excel.XlBordersIndex.xlEdgeRight).LineStyle = Excel.XlLineStyle.xlContinuous
            prog.Visible = False

            Dim folderPath As String = "C:\"
            Dim fileName As String = "Book1"
            Using sfd As New SaveFileDialog()
                sfd.InitialDirectory = folderPath
                sfd.Title = "Save As"
                sfd.OverwritePrompt = True
                sfd.FileName = fileName
                sfd.DefaultExt = ".xls"
                sfd.Filter = "Excel Workbook(*.xls)|"
                sfd.AddExtension = True
                ' Excel is made visible whether or not the user saves, so a cancelled dialog still
                ' leaves the filled workbook open.
                If sfd.ShowDialog() = DialogResult.OK Then
                    wb.SaveAs(sfd.FileName)
                End If
            End Using

            Cursor = Cursors.Default
            excelApp.Visible = True

        Catch ex As Exception
            MsgBox("Maaf data tidak dapat diexport !", MsgBoxStyle.Critical)
            ' On any failure, alerts are turned off so Quit does not stop to ask about unsaved
            ' changes, and the progress bar and cursor are reset.
            excelApp.DisplayAlerts = False
            excelApp.Quit()
            excelApp = Nothing
            wb = Nothing
            prog.Visible = False
            Cursor = Cursors.Default
        End Try
        Cursor = Cursors.Default
    End Sub

    Private Sub btn2_Click(sender As Object, e As EventArgs) Handles btn2.Click
        ' Exports the rows currently in the grid, which are those from the last search.
        Call ExpExcl()
    End Sub


End Class
