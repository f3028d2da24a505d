''' <summary>
''' A full-screen form that finds active staff by their structural training status, shows them in a
''' grid, puts one person's details into text boxes, and exports the list to an Excel template. The
''' search path starts at btn1, which fills in any empty combo box, then calls Tampilkan. Tampilkan
''' builds the SQL from the filter controls, loads tDuk, binds it to grd, and lets SetGrd format the
''' columns by position. Cmb0 decides which items Cmb3 holds, so the meaning of a Cmb3 index depends
''' on the Cmb0 mode. Grid clicks read columns by name into tMain, which Load must fill first.
''' </summary>
Public Class frm57_AnLatStr

    ''' <summary>
    ''' Detail boxes filled on a grid click, in this order: 0 NIP, 1 full name, 2 grade name, 3
    ''' grade date, 4 position, 5 unit, 6 education, 7 graduation year, 8 training name.
    ''' </summary>
    Dim tMain() As TextBox
    Dim tGol() As CheckBox
    ''' <summary>
    ''' Holds the result of the latest search. Each search replaces it, and it becomes grd's
    ''' DataSource.
    ''' </summary>
    Dim tDuk As DataTable

    ''' <summary>
    ''' Rebuilt on every PicX mouse event before the arrow image is fetched.
    ''' </summary>
    Dim RM As System.Resources.ResourceManager
    ''' <summary>
    ''' Adds bit &amp;H200 to the window class style of the form. CreateParams is read when the
    ''' window handle is created, so the bit applies from the first display.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or &H200
            Return cp
        End Get
    End Property
    ''' <summary>
    ''' Dragging is blocked only when this field equals Maximized. It is a separate value from the
    ''' form's own WindowState.
    ''' </summary>
    Dim m_WindowState As New FormWindowState
    Dim m_MousePressed As Boolean
    Dim m_OldX As Integer
    Dim m_OldY As Integer
    ''' <summary>
    ''' Starts a drag of the borderless form by its pTop bar. The pointer's screen position becomes
    ''' the baseline. Only differences between later points are used, so the fixed offset caused by
    ''' converting pTop coordinates with the form's PointToScreen cancels out.
    ''' </summary>
    Private Sub pTop_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        Dim newPoint As Point = PointToScreen(e.Location)
        m_OldX = newPoint.X
        m_OldY = newPoint.Y
        m_MousePressed = True
    End Sub
    Private Sub pTop_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        ' Ignores moves when no button is held down, so hovering over pTop never moves the form.
        If Not m_MousePressed OrElse m_WindowState = FormWindowState.Maximized Then Exit Sub
        Dim newPoint As Point = PointToScreen(e.Location)
        ' Moves the form by the pointer's change since the last event. Example: baseline (100,50)
        ' and pointer now at (110,45) gives a move of +10 right and 5 up.
        Location = New Point(Me.Location.X + (newPoint.X - m_OldX), Me.Location.Y + (newPoint.Y - m_OldY))
        ' Resets the baseline so the next move event adds only its own step and does not repeat
        ' this one.
        m_OldX = newPoint.X
        m_OldY = newPoint.Y
    End Sub
    Private Sub ptop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub

    Private Sub PicX_MouseDown(sender As Object, e As MouseEventArgs) Handles PicX.MouseDown
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        ' Disposes the old arrow image before replacing it, so repeated hovering does not keep
        ' piling up bitmaps. MouseMove runs this on every pointer step.
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowBlack"), Image)
    End Sub

    Private Sub PicX_MouseMove(sender As Object, e As EventArgs) Handles PicX.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowGray"), Image)
    End Sub

    Private Sub PicX_MouseLeave(sender As Object, e As EventArgs) Handles PicX.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowWhite"), Image)
    End Sub

    ''' <summary>
    ''' Shows and enables the menu form again before closing this one, then gives the menu focus.
    ''' </summary>
    Private Sub PicX_Click(sender As Object, e As EventArgs) Handles PicX.Click
        My.Forms.frm0_menu.Visible = True
        My.Forms.frm0_menu.Enabled = True
        Me.Close()
        My.Forms.frm0_menu.Focus()
    End Sub

    ''' <summary>
    ''' Builds one SQL query from the filter controls and loads the result into tDuk and grd. Each
    ''' optional filter is a fragment that starts with " AND", so any mix of fragments can be joined
    ''' onto the fixed join conditions.
    ''' </summary>
    Private Sub Tampilkan()
        Dim Filter = ""
        Dim SorTir = ""
        Dim strSQL1 = ""
        Dim strSQL4 As String = ""
        Dim strSQL5 As String = ""
        Dim FilDik1(4) As String
        Dim FilDik2(9) As String
        Dim E0 As String = ""
        Dim E1 As String = ""

        ' The wait cursor is restored on both normal exits: the empty-result branch and the end of
        ' the method.
        Me.Cursor = Cursors.WaitCursor
        ' Orders rows by highest grade first, then status, the earliest grade date, echelon code,
        ' the longest service in years and then months, position type, and birth date.
        SorTir = " Order by pns_golru desc, pns_statpn desc, pns_tmtgol asc, pns_kodesl asc, " _
                 & "pns_thnker desc, pns_blnker desc, pns_jnsjab asc, pns_tgllhrdt asc"

        If Mid(E0, 6, 1) = "(" Then E0 = E0 + ")"

        ' Filter 
        'Cari Unit Organisasi
        If txtF0.Text <> "" Then strSQL5 = " AND kdinsduk like '" & Replace(Replace(Trim(txtF0.Text), "\", "\\"), "'", "''") & "%'" Else strSQL5 = ""

        ' Diklat
        If Cmb0.SelectedIndex = 0 Then
            ' By-level mode. cmb1 index 0 to 3 maps to pns_latstr '1' to '4'. For example, index 2
            ' filters on '3'. Any other index leaves E1 empty, so there is no level filter.
            Dim index1 = cmb1.SelectedIndex
            Select Case index1
                Case 0   ' Pimpinan Tingkat I
                    E1 = " AND pns_latstr = '1'"
                Case 1   ' Pimpinan Tingkat II
                    E1 = " AND pns_latstr = '2'"
                Case 2   ' Pimpinan Tingkat III
                    E1 = " AND pns_latstr = '3'"
                Case 3   ' Pimpinan Tingkat IV
                    E1 = " AND pns_latstr = '4'"
            End Select

            'Jenis Jabatan
            Dim index2 = Cmb3.SelectedIndex
            ' In this mode Cmb3 holds six items, with index 0 meaning all. The first character of
            ' pns_kodesl picks the echelon: a code '31' gives '3', which is Administrator.
            ' Pelaksana matches the whole codes 51 or 98, and Fungsional matches 99.
            Select Case index2
                Case 0 ' Semua
                    E0 = ""
                Case 1 ' Pimpinan Tinggi Pratama
                    E0 = " AND substring(pns_kodesl from 1 for 1) = '2'"
                Case 2 ' Administrator
                    E0 = " AND substring(pns_kodesl from 1 for 1) = '3'"
                Case 3 ' Pengawas
                    E0 = " AND substring(pns_kodesl from 1 for 1) = '4'"
                Case 4 ' Pelaksana
                    E0 = " AND (pns_kodesl = '51' OR pns_kodesl = '98')"
                Case 5 ' Fungsional Tertentu
                    E0 = " AND pns_kodesl = '99'"
            End Select
        Else       'berdasarkan Yang Belum Lat
            ' "Not yet trained" mode. The level filter is dropped, and cmb1 is cleared to match
            ' its disabled state.
            E1 = ""
            cmb1.Text = ""

            'Jenis Jabatan
            Dim index2 = Cmb3.SelectedIndex
            ' Here Cmb3 holds only three items, so index 0 is echelon 2, not "all". Each case
            ' keeps people whose training name is '-' (no matching training row) or a level below
            ' the one their echelon needs. For example, an echelon 3 person with only Tk. IV is
            ' kept.
            Select Case index2
                Case 0 ' Pimpinan Tinggi Pratama
                    E0 = " AND substring(pns_kodesl from 1 for 1) = '2' AND (lat_namlat = '-' OR lat_namlat = 'Diklat Pim Tk. IV' OR lat_namlat = 'Diklat Pim Tk. III')"
                Case 1 ' Administrator
                    E0 = " AND substring(pns_kodesl from 1 for 1) = '3' AND (lat_namlat = '-' OR lat_namlat = 'Diklat Pim Tk. IV')"
                Case 2 ' Pengawas
                    E0 = " AND substring(pns_kodesl from 1 for 1) = '4' AND lat_namlat = '-'"
            End Select

        End If


        'Jenis Kelamin
        Select Case Cmb2.SelectedIndex
            ' Index 0 adds no sex filter, index 1 keeps 'L' rows, and index 2 keeps 'P' rows.
            Case 0
                Filter = ""
            Case 1
                Filter = " AND pns_pnssex = 'L'"
            Case 2
                Filter = " AND pns_pnssex = 'P'"
        End Select

        ' Joins the five tables and the derived table a through WHERE equalities. It always
        ' requires pns_kedhuk '01' and pns_statpn '2', then adds the optional unit, level, echelon
        ' and sex fragments. The unit fragment is a LIKE prefix match on txtF0's trimmed text,
        ' with backslashes and single quotes doubled.
        strSQL1 = "where pns_kedhuk  = '01' and dbpns.pns_golru = golru.kd_gol and dbpns.pns_temlhr = kablahir.lhr_kodkab and " _
                  & "dbpns.pns_unitor = refunkerdetil.kdunker and " _
                  & "dbpns.pns_penddk = penddk.kd_penddk AND dbpns.pns_statpn = '2' and dbpns.pns_pnsnip = a.nip " _
                  & strSQL5 & E1 & E0 & Filter


        ' Sql Utama
        strSQL4 = "Select pns_pnsnip,pns_glrdpn,pns_pnsnam,pns_glrblk,lat_namlat,lhr_namkab,pns_tgllhrdt,nm_gol,pns_tmtgol,pns_statpn," _
                    & "nminsduk,pns_namjab,pns_tmtstr,pns_tmtfun,pns_kodesl,pns_thnker,pns_blnker,pns_jnsjab,kdinsduk,pns_latstr,pns_tgllatstr," _
                    & "pns_jamlatstr,nm_penddk,pns_thnlls,kd_tktdik " _
                    & "from dbpns,golru,kablahir,refunkerdetil,penddk," _
                    & "(select aa.pns_pnsnip as nip, ifnull(bb.lat_nm,'-') as lat_namlat from dbpns aa LEFT JOIN refdiklatstr bb ON aa.pns_latstr = bb.lat_id) a " _
                    & Trim(strSQL1) & SorTir


        ' A new table for each search, so rows from an earlier search never mix in.
        tDuk = New DataTable
        SetTabel(tDuk, strSQL4, "RekapLat")

        ' An empty result clears the grid and resets the header, so no stale rows stay on screen.
        If tDuk.Rows.Count = 0 Then
            MsgBox("Data Tidak ada!", MsgBoxStyle.Critical, "Kosong")
            grd.DataSource = Nothing
            Me.Cursor = Cursors.Default
            lblHeader.Text = "| Sistem Analisa Diklat Struktural..."
            Exit Sub
        End If


        'isi Tabel data pegawai
        grd.DataSource = tDuk
        ' Must run after the binding, because the grid's columns exist only once DataSource is
        ' set.
        SetGrd()
        MsgBox("Ditemukan : " & tDuk.Rows.Count & " pegawai", MsgBoxStyle.Information)
        lblHeader.Text = "| Sistem Analisa Diklat Struktural... ditemukan sejumlah " & grd.RowCount & " pegawai"
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Column indexes follow the SELECT list. Hidden columns 9, 14, 17, 18 and 24 are pns_statpn,
    ''' pns_kodesl, pns_jnsjab, kdinsduk and kd_tktdik. If the SELECT order changes, these widths
    ''' and headers attach to the wrong fields.
    ''' </summary>
    Private Sub SetGrd()
        With grd
            ' With no rows there may be no columns to index, so formatting is skipped.
            If .RowCount = 0 Then Exit Sub
            .Columns(0).Width = 120
            .Columns(1).Width = 40
            .Columns(2).Width = 220
            .Columns(3).Width = 50
            .Columns(4).Width = 150
            .Columns(5).Width = 80
            .Columns(6).Width = 70
            .Columns(7).Width = 40
            .Columns(8).Width = 70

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

            ' Only visible columns get headers. Hidden ones keep their field names.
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

            .ForeColor = Color.Black
        End With
    End Sub

    ''' <summary>
    ''' Sizes the form to the primary screen's working area. It also fixes the tMain order that
    ''' grd_CellContentClick relies on.
    ''' </summary>
    Private Sub frmUtama_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Top = 0
        Me.Left = 0
        Me.Height = Screen.PrimaryScreen.WorkingArea.Height
        Me.Width = Screen.PrimaryScreen.WorkingArea.Width
        tMain = {txt0, txt1, txt2, txt3, txt4, txt5, txt6, txt7, txt8}
    End Sub

    Private Sub frmUtama_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        ' The grid gets the width left over after grp0 plus a 59-pixel margin. Both heights
        ' reserve 337 pixels, so a form 768 pixels high gives 431.
        grd.Width = Me.Width - (grp0.Width + 59)
        grd.Height = Me.Height - 337
        grp0.Height = Me.Height - 337
    End Sub

    ''' <summary>
    ''' Disables this form and sets the shared Cari and Jendela values before opening frmBantu. The
    ''' form stays disabled after this handler returns.
    ''' </summary>
    Private Sub btn0_Click(sender As Object, e As EventArgs) Handles btn0.Click
        Me.Enabled = False
        Cari = "02"
        Jendela = "LATSTR"
        My.Forms.frmBantu.Show()
    End Sub

    Private Sub btn1_Click(sender As Object, e As EventArgs) Handles btn1.Click
        ' Cmb0 must be defaulted first. Setting its index fires Cmb0_SelectedIndexChanged, which
        ' clears and refills Cmb3 and empties its text, so the Cmb3 check below then picks index 0
        ' from the new list.
        If Cmb0.Text = "" Then
            Cmb0.SelectedIndex = 0
        End If
        If cmb1.Text = "" Then
            cmb1.SelectedIndex = 0
        End If
        If Cmb2.Text = "" Then
            Cmb2.SelectedIndex = 0
        End If
        If Cmb3.Text = "" Then
            Cmb3.SelectedIndex = 0
        End If

        Tampilkan()
    End Sub

    Private Sub grd_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles grd.CellContentClick
        ' Uses the current row rather than the clicked cell's row. Columns are read by name, so
        ' hidden columns do not matter.
        Dim i = grd.CurrentRow.Index
        Dim strDepan = ""
        Dim strNama = ""
        Dim strBelakang = ""

        With grd
            tMain(0).Text = CStr(.Item("pns_pnsnip", i).Value)
            ' A DBNull name part becomes an empty string before FullName combines the three parts.
            If Not IsDBNull(.Item("pns_glrdpn", i).Value) Then strDepan = CStr(.Item("pns_glrdpn", i).Value)
            If Not IsDBNull(.Item("pns_pnsnam", i).Value) Then strNama = CStr(.Item("pns_pnsnam", i).Value)
            If Not IsDBNull(.Item("pns_glrblk", i).Value) Then strBelakang = CStr(.Item("pns_glrblk", i).Value)

            tMain(1).Text = FullName(strDepan, strNama, strBelakang)
            tMain(2).Text = CStr(.Item("nm_gol", i).Value)
            If Not IsDBNull(.Item("pns_tmtgol", i).Value) Then tMain(3).Text = CStr(.Item("pns_tmtgol", i).Value) Else tMain(3).Text = ""
            ' Convert.ToString turns DBNull into an empty string, so these fields need no separate
            ' null check.
            tMain(4).Text = Convert.ToString(.Item("pns_namjab", i).Value)
            tMain(5).Text = Convert.ToString(.Item("nminsduk", i).Value)
            tMain(6).Text = Convert.ToString(.Item("nm_penddk", i).Value)
            tMain(7).Text = Convert.ToString(.Item("pns_thnlls", i).Value)
            tMain(8).Text = CStr(.Item("lat_namlat", i).Value)
            Call SetFoto(tMain(0).Text, pic)
        End With
    End Sub

    Private Sub grd_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles grd.CellContentDoubleClick

    End Sub

    ''' <summary>
    ''' Opens the RekapDiklat.xls template from App_Path's asset folder and writes the grid to its
    ''' "data" sheet. It draws borders around the filled block, then offers a Save As dialog.
    ''' </summary>
    Private Sub ExpExcl()
        Dim vLink As Microsoft.Office.Interop.Excel.Application = New Microsoft.Office.Interop.Excel.Application()
        Dim vBook As Object
        Dim vSheet As Microsoft.Office.Interop.Excel.Worksheet
        Dim strDepan As String = ""
        Dim strNama As String = ""
        Dim strBelakang As String = ""
        ' First data row on the sheet. Grid row i goes to sheet row i + 5.
        Dim index As Integer = 5

        Me.Cursor = Cursors.WaitCursor

        Try
            vBook = vLink.Workbooks.Open(App_Path & "\asset\RekapDiklat.xls")
            vSheet = vBook.Worksheets("data")
            If grd.RowCount <> 0 Then
                With vSheet
                    prog.Visible = True
                    prog.Maximum = grd.RowCount
                    prog.Minimum = 0
                    prog.Value = 0

                    ' Column A gets a running number starting at 1, and B gets the full name.
                    ' Other cells stay blank when their value is DBNull.
                    For i As Integer = 0 To grd.RowCount - 1
                        If Not IsDBNull(grd.Item("pns_glrdpn", i).Value) Then strDepan = CStr(grd.Item("pns_glrdpn", i).Value) Else strDepan = ""
                        If Not IsDBNull(grd.Item("pns_pnsnam", i).Value) Then strNama = CStr(grd.Item("pns_pnsnam", i).Value) Else strNama = ""
                        If Not IsDBNull(grd.Item("pns_glrblk", i).Value) Then strBelakang = CStr(grd.Item("pns_glrblk", i).Value) Else strBelakang = ""

                        .Cells(i + index, 1) = i + 1
                        .Cells(i + index, 2) = FullName(strDepan, strNama, strBelakang)
                        If Not IsDBNull(grd.Item("pns_pnsnip", i).Value) Then _
                            .Cells(i + index, 3) = PisahNIP(CStr(grd.Item("pns_pnsnip", i).Value))
                        If Not IsDBNull(grd.Item("lat_namlat", i).Value) Then _
                            .Cells(i + index, 4) = grd.Item("lat_namlat", i).Value
                        If Not IsDBNull(grd.Item("nm_gol", i).Value) Then _
                            .Cells(i + index, 5) = grd.Item("nm_gol", i).Value
                        If Not IsDBNull(grd.Item("pns_tmtgol", i).Value) Then _
                            .Cells(i + index, 6) = grd.Item("pns_tmtgol", i).Value
                        If Not IsDBNull(grd.Item("pns_namjab", i).Value) Then _
                            .Cells(i + index, 7) = grd.Item("pns_namjab", i).Value
                        If Not IsDBNull(grd.Item("pns_tmtstr", i).Value) Then _
                            .Cells(i + index, 8) = grd.Item("pns_tmtstr", i).Value
                        If Not IsDBNull(grd.Item("nminsduk", i).Value) Then _
                            .Cells(i + index, 9) = grd.Item("nminsduk", i).Value
                        If Not IsDBNull(grd.Item("nm_penddk", i).Value) Then _
                            .Cells(i + index, 10) = grd.Item("nm_penddk", i).Value
                        If Not IsDBNull(grd.Item("pns_thnlls", i).Value) Then _
                            .Cells(i + index, 11) = grd.Item("pns_thnlls", i).Value
                        prog.Value = prog.Value + 1
                    Next
                End With
            End If

            ' Covers columns A to K over the written rows. With 3 grid rows this is "A5:K7".
            Dim rang As String = "A" & index & ":K" & index + grd.RowCount - 1

            vSheet.Range(rang).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeTop).LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
            vSheet.Range(rang).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeBottom).LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
            vSheet.Range(rang).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlInsideHorizontal).LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
            vSheet.Range(rang).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlInsideVertical).LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
            vSheet.Range(rang).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeLeft).LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
            vSheet.Range(rang).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeRight).LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous

            prog.Visible = False
            'dialog save
            Dim initPath As String = "C:\"
            Dim saveFileName As String = "Book1"
            Using saveFileDialog1 = New SaveFileDialog
                saveFileDialog1.InitialDirectory = initPath
                saveFileDialog1.Title = "Save As"
                saveFileDialog1.OverwritePrompt = True
                saveFileDialog1.FileName = saveFileName
                saveFileDialog1.DefaultExt = ".xls"
                saveFileDialog1.Filter = "Excel Workbook(*.xls)|"
                saveFileDialog1.AddExtension = True
                ' The workbook is saved only when the user confirms the dialog. Excel is shown
                ' afterwards either way.
                If saveFileDialog1.ShowDialog() = DialogResult.OK Then
                    vBook.SaveAs(saveFileDialog1.FileName)
                End If
            End Using
            Me.Cursor = Cursors.Default
            vLink.Visible = True
            '----end dialog save

        Catch err As Exception
            MsgBox("Maaf data tidak dapat diexport !", MsgBoxStyle.Critical)
            vLink.DisplayAlerts = False
            vLink.Quit()
            vLink = Nothing
            vBook = Nothing
            vSheet = Nothing
            prog.Visible = False
            Me.Cursor = Cursors.Default
        End Try

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub btn2_Click(sender As Object, e As EventArgs) Handles btn2.Click
        Call ExpExcl()
    End Sub

    ''' <summary>
    ''' Rebuilds Cmb3 for the chosen mode. Index 0 gives six items starting with "Semua", and any
    ''' other index gives three echelon items. These lists must stay aligned with the Select Case
    ''' branches in Tampilkan.
    ''' </summary>
    Private Sub Cmb0_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cmb0.SelectedIndexChanged
        If Cmb0.SelectedIndex = 0 Then
            cmb1.Enabled = True
            Cmb3.Items.Clear()
            Cmb3.Items.Add("Semua")
            Cmb3.Items.Add("Pimpinan Tinggi Pratama (Es II)")
            Cmb3.Items.Add("Administrator (Es III)")
            Cmb3.Items.Add("Pengawas (Es IV)")
            Cmb3.Items.Add("Pelaksana (Es V JFU)")
            Cmb3.Items.Add("Fungsional Tertentu")

        Else
            cmb1.Text = ""
            cmb1.Enabled = False
            Cmb3.Items.Clear()
            Cmb3.Items.Add("Pimpinan Tinggi Pratama (Es II)")
            Cmb3.Items.Add("Administrator (Es III)")
            Cmb3.Items.Add("Pengawas (Es IV)")
        End If
    End Sub
    Private Sub lblMin_Click(sender As Object, e As EventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub lblX_Click(sender As Object, e As EventArgs)
        Call Matiin()
    End Sub

End Class
