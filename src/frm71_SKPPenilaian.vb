' Lists SKP assessment records for one period year in a grid, and lets users holding authority
' "0701" narrow them by unit code, verify or unverify, delete, or change the period dates. They
' can also export the visible scores into an Excel template. LoadData builds one of two SQL
' queries, fills tSkpTabel with it and binds that table to grdUser through Sourc. MyHeader then
' sets up columns by position, so the query's select list and the grid column indices must change
' together. txtId and txtVer are bound to Sourc's current row, and the verify and date-change
' handlers read the record id and status from them. A double click hands the row to other forms
' through the shared Pegawai array and disables this form.
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Runtime.InteropServices
Imports System.Globalization

Public Class frm71_SKPPenilaian
    ''' <summary>
    ''' Replaced by a new table on every LoadData, while Sourc is kept, so the txtId and txtVer
    ''' bindings and the TextBox1 name filter keep pointing at the same BindingSource.
    ''' </summary>
    Dim tSkpTabel As DataTable
    Dim Sourc As BindingSource = New BindingSource
    Private RM As System.Resources.ResourceManager
    ''' <summary>
    ''' Takes the base window parameters and ORs one extra class-style bit onto them before the
    ''' window is created.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or &H200
            Return myCp
        End Get
    End Property
    Dim m_WindowState As FormWindowState = FormWindowState.Normal
    ''' <summary>
    ''' m_MousePressed is true between MouseDown and MouseUp on pTop, and m_OldX and m_OldY hold the
    ''' last screen position of the pointer during that drag.
    ''' </summary>
    Dim m_MousePressed As Boolean
    Dim m_OldX, m_OldY As Integer

    Private Sub pTop_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        ' The pointer position is kept in screen coordinates because moving the form shifts its
        ' client coordinates, which would skew the next delta.
        Dim oldPosition As Point = Me.PointToScreen(e.Location)
        m_OldX = oldPosition.X
        m_OldY = oldPosition.Y
        m_MousePressed = True
    End Sub
    Private Sub pTop_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        If m_MousePressed Then
            If m_WindowState <> FormWindowState.Maximized Then
                Dim newPosition As Point = Me.PointToScreen(e.Location)
                ' Moves the form by the pointer's movement since the last event. For example, a
                ' pointer going from screen (500,300) to (510,295) shifts the form 10 pixels right
                ' and 5 up, and the new point becomes the base for the next move.
                Me.Location = New Point(Me.Location.X + (newPosition.X - m_OldX), Me.Location.Y + (newPosition.Y - m_OldY))
                m_OldX = newPosition.X
                m_OldY = newPosition.Y
            End If
        End If
    End Sub

    Private Sub ptop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub

    Private Sub PicX_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicX.MouseDown
        ' Each PicX pointer event loads a different arrow image from the "SIPINTER.Resources"
        ' resources, disposing the image it replaces: black while pressed, gray while hovering,
        ' white after the pointer leaves.
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowBlack"), System.Drawing.Image)
    End Sub
    Private Sub PicX_MouseMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicX.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowGray"), System.Drawing.Image)
    End Sub
    Private Sub PicX_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowWhite"), System.Drawing.Image)
    End Sub
    Private Sub PicX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicX.Click
        ' Returns to frm70_SKP: it is marked "PNS", made visible and enabled again, and focused
        ' after this form closes.
        JendelaUser = "PNS"
        frm70_SKP.Visible = True
        frm70_SKP.Enabled = True
        Me.Close()
        frm70_SKP.Focus()
    End Sub

    ''' <summary>
    ''' Refills the grid for the year in cb. The verification filter comes from cbStat: "Belum
    ''' Verifikasi" keeps tab_verif '0', "Terverifikasi" keeps '1', and any other text, such as
    ''' "Semua", adds no condition.
    ''' </summary>
    Public Sub LoadData()
        Dim Query As String
        Dim vHapus As String
        Dim mUnor As String

        If cbStat.Text = "Belum Verifikasi" Then
            vHapus = " AND tab_verif = '0'"
        ElseIf cbStat.Text = "Terverifikasi" Then
            vHapus = " AND tab_verif = '1'"
        Else
            vHapus = ""
        End If

        ' Holders of authority "0701" see every record of the year, optionally narrowed by a
        ' prefix match of txtUnor on b.kdinsduk. Everyone else sees only records whose tab_pennip
        ' equals nipPns.
        If CekOtoritas(Pengguna(1), "0701") = True Then
            mUnor = ""
            If Not txtUnor.Text = "" Then
                mUnor = " AND b.kdinsduk LIKE '" & Replace(txtUnor.Text, "'", "''") & "%'"
            End If
            ' The aliases a to ai give columns 0 to 34 in order, and MyHeader, the export and the
            ' bindings rely on those positions. u is the detail-score average rounded to 2 places.
            ' ab sums the six behaviour scores. ac divides that sum by 6 when tab_kep is nonzero,
            ' otherwise it averages the first five, so scores of 80 each with tab_kep 0 give 80.
            ' ad is 40% of ac. ae adds 40% of the unrounded behaviour average to 60% of the
            ' unrounded detail average, rounding once: 81 and 85 give 32.4 + 51 = 83.4.
            Query = "SELECT tab_id as a," & _
                        "tab_nam as b," & _
                        "tab_nip as c," & _
                        "b.kdinsduk as d," & _
                        "tab_golru as e," & _
                        "tab_jab as f," & _
                        "tab_unor as g," & _
                        "tab_pennam as h," & _
                        "tab_pennip as i," & _
                        "tab_penpkt as j," & _
                        "tab_pengolru as k," & _
                        "tab_penjab as l," & _
                        "tab_penunor as m," & _
                        "tab_atpennam as n, " & _
                        "tab_atpennip as o, " & _
                        "tab_atpenpkt as p, " & _
                        "tab_atpengolru as q," & _
                        "tab_atpenjab as r," & _
                        "tab_atpenunor as s, " & _
                        "tab_periodth as t, " & _
                        "(SELECT ROUND(avg(kon_tab_nilskp::NUMERIC),2) from skp_tabdetil WHERE kon_tab_id = tab_id) as u, " & _
                        "tab_op as v, " & _
                        "tab_int as w, " & _
                        "tab_kom as x," & _
                        "tam_dis as y, " & _
                        "tab_kjs as z, " & _
                        "tab_kep as aa, " & _
                        "(tab_op::NUMERIC + tab_int::NUMERIC + tab_kom::NUMERIC + tam_dis::NUMERIC + tab_kjs::NUMERIC + tab_kep::NUMERIC) as ab, " & _
                        "ROUND((SELECT CASE WHEN tab_kep :: NUMERIC <> 0 THEN ((tab_op :: NUMERIC + tab_int :: NUMERIC + tab_kom :: NUMERIC + tam_dis :: NUMERIC + tab_kjs :: NUMERIC + tab_kep :: NUMERIC) / 6) ELSE ((tab_op :: NUMERIC + tab_int :: NUMERIC + tab_kom :: NUMERIC + tam_dis :: NUMERIC + tab_kjs :: NUMERIC ) / 5 ) END),2) as ac, " & _
                        "ROUND(((SELECT CASE WHEN tab_kep :: NUMERIC <> 0 THEN ((tab_op :: NUMERIC + tab_int :: NUMERIC + tab_kom :: NUMERIC + tam_dis :: NUMERIC + tab_kjs :: NUMERIC + tab_kep :: NUMERIC) / 6 ) ELSE ((tab_op :: NUMERIC + tab_int :: NUMERIC + tab_kom :: NUMERIC + tam_dis :: NUMERIC + tab_kjs :: NUMERIC ) / 5 ) END) * 40 / 100 ),2) as ad, " & _
                        "ROUND(((SELECT CASE WHEN tab_kep :: NUMERIC <> 0 THEN ((tab_op :: NUMERIC + tab_int :: NUMERIC + tab_kom :: NUMERIC + tam_dis :: NUMERIC + tab_kjs :: NUMERIC + tab_kep :: NUMERIC) / 6 ) ELSE ((tab_op :: NUMERIC + tab_int :: NUMERIC + tab_kom :: NUMERIC + tam_dis :: NUMERIC + tab_kjs :: NUMERIC ) / 5 ) END) * 40 / 100 ) + " & _
                        "( (SELECT avg(kon_tab_nilskp::NUMERIC) from skp_tabdetil WHERE kon_tab_id = tab_id) :: NUMERIC * 60 / 100 ),2) as ae,tab_tgl as af,tab_period1 as ag," & _
                        "tab_period2 as ah,tab_verif as ai " & _
                        "FROM skp_tabskp, dbpns a,refunkerdetil b WHERE tab_nip = a.pns_pnsnip " & _
                        "And a.pns_unitor = b.kdunker " & _
                        "And tab_periodth = " & Int(cb.Text) & mUnor & vHapus & _
                        " ORDER BY a.pns_unitor,a.pns_jnsjab,a.pns_golru desc,tab_nam, tab_id DESC"
        Else
            ' Same select list as the branch above, so both branches produce the same 35 columns.
            ' The only differences are the appraiser NIP condition in place of the unit prefix
            ' filter.
            Query = "SELECT tab_id as a," & _
                        "tab_nam as b," & _
                        "tab_nip as c," & _
                        "b.kdinsduk as d," & _
                        "tab_golru as e," & _
                        "tab_jab as f," & _
                        "tab_unor as g," & _
                        "tab_pennam as h," & _
                        "tab_pennip as i," & _
                        "tab_penpkt as j," & _
                        "tab_pengolru as k," & _
                        "tab_penjab as l," & _
                        "tab_penunor as m," & _
                        "tab_atpennam as n, " & _
                        "tab_atpennip as o, " & _
                        "tab_atpenpkt as p, " & _
                        "tab_atpengolru as q," & _
                        "tab_atpenjab as r," & _
                        "tab_atpenunor as s, " & _
                        "tab_periodth as t, " & _
                        "(SELECT ROUND(avg(kon_tab_nilskp::NUMERIC),2) from skp_tabdetil WHERE kon_tab_id = tab_id) as u, " & _
                        "tab_op as v, " & _
                        "tab_int as w, " & _
                        "tab_kom as x," & _
                        "tam_dis as y, " & _
                        "tab_kjs as z, " & _
                        "tab_kep as aa, " & _
                        "(tab_op::NUMERIC + tab_int::NUMERIC + tab_kom::NUMERIC + tam_dis::NUMERIC + tab_kjs::NUMERIC + tab_kep::NUMERIC) as ab, " & _
                        "ROUND((SELECT CASE WHEN tab_kep :: NUMERIC <> 0 THEN ((tab_op :: NUMERIC + tab_int :: NUMERIC + tab_kom :: NUMERIC + tam_dis :: NUMERIC + tab_kjs :: NUMERIC + tab_kep :: NUMERIC) / 6) ELSE ((tab_op :: NUMERIC + tab_int :: NUMERIC + tab_kom :: NUMERIC + tam_dis :: NUMERIC + tab_kjs :: NUMERIC ) / 5 ) END),2) as ac, " & _
                        "ROUND(((SELECT CASE WHEN tab_kep :: NUMERIC <> 0 THEN ((tab_op :: NUMERIC + tab_int :: NUMERIC + tab_kom :: NUMERIC + tam_dis :: NUMERIC + tab_kjs :: NUMERIC + tab_kep :: NUMERIC) / 6 ) ELSE ((tab_op :: NUMERIC + tab_int :: NUMERIC + tab_kom :: NUMERIC + tam_dis :: NUMERIC + tab_kjs :: NUMERIC ) / 5 ) END) * 40 / 100 ),2) as ad, " & _
                        "ROUND(((SELECT CASE WHEN tab_kep :: NUMERIC <> 0 THEN ((tab_op :: NUMERIC + tab_int :: NUMERIC + tab_kom :: NUMERIC + tam_dis :: NUMERIC + tab_kjs :: NUMERIC + tab_kep :: NUMERIC) / 6 ) ELSE ((tab_op :: NUMERIC + tab_int :: NUMERIC + tab_kom :: NUMERIC + tam_dis :: NUMERIC + tab_kjs :: NUMERIC ) / 5 ) END) * 40 / 100 ) + " & _
                        "( (SELECT avg(kon_tab_nilskp::NUMERIC) from skp_tabdetil WHERE kon_tab_id = tab_id) :: NUMERIC * 60 / 100 ),2) as ae,tab_tgl as af,tab_period1 as ag," & _
                        "tab_period2 as ah,tab_verif as ai " & _
                        "FROM skp_tabskp, dbpns a,refunkerdetil b WHERE tab_nip = a.pns_pnsnip " & _
                        "And a.pns_unitor = b.kdunker " & _
                        "And tab_pennip = '" & Replace(nipPns, "'", "''") & "' AND tab_periodth = " & Int(cb.Text) & vHapus & _
                        " ORDER BY a.pns_unitor,a.pns_jnsjab,a.pns_golru desc,tab_nam, tab_id DESC"
        End If
        ' A fresh DataTable is filled through SetTabelPG and bound through Sourc, and the columns
        ' are laid out again because the grid regenerates them on each bind.
        tSkpTabel = New DataTable()
        SetTabelPG(tSkpTabel, Query)
        Sourc.DataSource = tSkpTabel
        grdUser.DataSource = Sourc

        MyHeader(grdUser)
    End Sub

    ''' <summary>
    ''' Indices follow the query aliases: 1 b name, 2 c NIP, 5 f position, 6 g unit, 20 u SKP score,
    ''' 21 to 26 v to aa behaviour scores, 30 ae performance result, 34 ai verification flag.
    ''' </summary>
    Private Sub MyHeader(ByVal myGrd As DataGridView)
        With myGrd
            .Columns(0).Visible = False
            .Columns(1).Width = 180
            .Columns(2).Width = 130
            .Columns(3).Visible = False
            .Columns(4).Visible = False
            .Columns(5).Width = 180
            For N As Integer = 7 To 33
                ' And binds tighter than Or, so this reads (N > 19 And N < 27) Or N = 30. Columns
                ' 20 to 26 and 30 are shown 60 wide, and the rest of 7 to 33 are hidden.
                If N > 19 And N < 27 Or N = 30 Then
                    .Columns(N).Width = 60
                Else
                    .Columns(N).Visible = False
                End If
            Next
            .Columns(34).Width = 40

            ' The unit column takes the width left over beyond 1070 pixels, so a 1400-pixel grid
            ' gives it 330. Grids of 1070 or less give it a fixed 200.
            If .Width > 1070 Then
                .Columns(6).Width = .Width - 1070
            Else
                .Columns(6).Width = 200
            End If

            .Columns(1).HeaderText = "N A M A"
            .Columns(2).HeaderText = "N I P"
            .Columns(5).HeaderText = "JABATAN"
            .Columns(6).HeaderText = "UNIT KERJA"
            .Columns(20).HeaderText = "NILAI SKP"
            .Columns(21).HeaderText = "O. PELA YANAN"
            .Columns(22).HeaderText = "INTE GRITAS"
            .Columns(23).HeaderText = "KOMIT MEN"
            .Columns(24).HeaderText = "DISI PLIN"
            .Columns(25).HeaderText = "KERJA SAMA"
            .Columns(26).HeaderText = "KEPEMIM PINAN"
            .Columns(30).HeaderText = "PRESTASI KERJA"
            .Columns(34).HeaderText = "VER"

            For c As Integer = 20 To 26
                .Columns(c).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            Next
            .Columns(30).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(34).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            GridColor(myGrd, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
        End With
    End Sub

    Private Sub btTampil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btTampil.Click
        Me.Cursor = Cursors.WaitCursor
        ' cb must be numeric because LoadData passes its text through Int into the query.
        If IsNumeric(cb.Text) Then
            LoadData()
            If grdUser.RowCount <> 0 Then
                ' The bindings are cleared before being added again because DataBindings.Add
                ' throws when Text is already bound. The rebinding makes txtId and txtVer follow
                ' the selected row's columns a and ai.
                txtId.DataBindings.Clear()
                txtVer.DataBindings.Clear()
                lblJml.Text = "Jumlah Pegawai: " & grdUser.RowCount
                txtId.DataBindings.Add(New Binding("Text", Sourc, "a", True))
                txtVer.DataBindings.Add(New Binding("Text", Sourc, "ai", True))
            Else
                lblJml.Text = "Jumlah Pegawai: 0"
            End If
            Me.Cursor = Cursors.Default
        Else
            Me.Cursor = Cursors.Default
            MsgBox("Tentukan Tahun Periode !", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
        End If
    End Sub

    Private Sub grdUser_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdUser.CellDoubleClick
        Dim rowIndex As Integer
        ' The row comes from CurrentRow, not from the event's RowIndex.
        rowIndex = grdUser.CurrentRow.Index
        With grdUser
            ' Fills the shared Pegawai array for the opened form: 0 the NIP, 1 the record id, 2
            ' the position type derived from the NIP by JenisJabatan, 3 the period year.
            Pegawai(0) = .Item("c", rowIndex).Value
            Pegawai(1) = .Item("a", rowIndex).Value
            Pegawai(2) = JenisJabatan(.Item("c", rowIndex).Value)
            Pegawai(3) = .Item("t", rowIndex).Value

            Select Case cmbPnl.SelectedIndex
                Case 0
                    frm72_SKPPrilaku.Show()
                    frm72_SKPPrilaku.Text = "PENILAIAN PRILAKU KERJA a.n. " & .Item("b", rowIndex).Value & " | JENIS JABATAN : " & Pegawai(2)

                    ' ac is NULL when any behaviour score is NULL, so the score shown on the entry
                    ' screen falls back to 0.
                    If Not IsDBNull(.Item("ac", rowIndex).Value) Then
                        frm72_SKPPrilaku.tNilai.Text = .Item("ac", rowIndex).Value
                    Else
                        frm72_SKPPrilaku.tNilai.Text = 0
                    End If
                    ' The wording for the score is derived from the score text by passing it
                    ' through Desimal and then Kriteria.
                    frm72_SKPPrilaku.tSebut.Text = Kriteria(Desimal(frm72_SKPPrilaku.tNilai.Text))
                Case 1
                    frm74_TgsTam.Show()
            End Select
            ' This form is disabled whichever entry cmbPnl selects, so only the opened form takes
            ' input.
            Me.Enabled = False
        End With
    End Sub

    Private Sub frmNilPrilaku_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Switching to en-US fixes the decimal and date conventions used by the numeric checks,
        ' Int conversions and Format calls in this form.
        Application.CurrentCulture = New CultureInfo("EN-US")
        SetLayar(Me)
        JendelaUser = "PENILAIAN"
        ' Defaults: "Semua" applies no verification filter, and the first entries of cmbPnl and cb
        ' are selected, so a year is ready before Tampil is pressed.
        cbStat.Text = "Semua"
        cmbPnl.SelectedIndex = 0
        cb.SelectedIndex = 0

        ' The unit filter box and its lookup button are only offered to authority "0701", matching
        ' the branch in LoadData that reads txtUnor.
        If CekOtoritas(Pengguna(1), "0701") = True Then
            btnS.Visible = True
            txtUnor.Visible = True
            txtUnor.Text = ""
        Else
            btnS.Visible = False
            txtUnor.Visible = False
        End If
    End Sub

    Private Sub btnHapus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHapus.Click
        If CekOtoritas(Pengguna(1), "0701") = True Then

            Dim rowIndex As Integer
            If grdUser.CurrentRow Is Nothing Then Exit Sub
            rowIndex = grdUser.CurrentRow.Index

            With grdUser
                ' The id is copied from the current row into txtId. A value that does not parse as
                ' a whole number ends the handler without a prompt.
                txtId.Text = .Item("a", rowIndex).Value
                Dim t As String = .Item("b", rowIndex).Value
                Dim tabId As Long
                If Not Long.TryParse(txtId.Text, tabId) Then Exit Sub
                If MsgBox("Yakin anda akan menghapus SKP No/a.n : " & txtId.Text & " / " & t, MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' Only the skp_tabskp row with that id is deleted here, and the grid is
                    ' reloaded afterwards.
                    Eksekusi("delete from skp_tabskp where tab_id = " & tabId.ToString(CultureInfo.InvariantCulture))
                    LoadData()
                End If
            End With
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' The name filter is a contains match on column b. Quotes are doubled for the DataView
        ' expression syntax, and wildcard and bracket characters are bracketed to match literally.
        Sourc.Filter = "b like '%" & LikeText(TextBox1.Text) & "%'"
    End Sub

    Private Sub btnExp_Click(sender As Object, e As EventArgs) Handles btnExp.Click
        ExpNilai()
    End Sub

    ''' <summary>
    ''' Fills the rekapSKP.xlsx template under App_Path\asset from row 5 of "Sheet1", one line per
    ''' grid row. The columns are A running number, B name, C NIP, D position, E unit, F SKP score,
    ''' and H to M the six behaviour scores. This code writes nothing to G or N.
    ''' </summary>
    Private Sub ExpNilai()
        Dim excelApp As New Excel.Application
        Dim excelWorkBook As Object
        Dim excelWorkSheet As New Excel.Worksheet
        Dim brs As Integer = 5

        ' The template is opened before the Try below; a failure here closes Excel and shows the
        ' export message.
        Try
            ' The template is opened inside this Try, and if opening fails the export stops before
            ' any rows are written.
            excelWorkBook = excelApp.Workbooks.Open(App_Path & "\asset\rekapSKP.xlsx")
            excelWorkSheet = excelWorkBook.Worksheets("Sheet1")
        Catch ex As Exception
            ' DisplayAlerts is turned off so Quit cannot stop on a save prompt, and ReleaseObject
            ' frees the COM reference to Excel.
            excelApp.DisplayAlerts = False
            excelApp.Quit()
            ReleaseObject(excelApp)
            excelApp = Nothing
            MsgBox("Maaf data tidak dapat diexport !", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical)
            Exit Sub
        End Try

        Me.Cursor = Cursors.WaitCursor
        Try
            If grdUser.RowCount <> 0 Then
                prog.Visible = True
                prog.Maximum = grdUser.RowCount
                prog.Minimum = 0
                prog.Value = 0
                With excelWorkSheet
                    Dim i As Integer
                    ' Reads the grid as displayed, so a name filter set through TextBox1 also
                    ' limits the exported rows. Cells whose grid value is Nothing are left as the
                    ' template has them.
                    For i = 0 To grdUser.RowCount - 1
                        .Cells(brs + i, 1) = i + 1
                        If Not IsNothing(grdUser(1, i).Value) Then
                            .Cells(brs + i, 2) = grdUser(1, i).Value
                        End If
                        If Not IsNothing(grdUser(2, i).Value) Then
                            .Cells(brs + i, 3) = grdUser(2, i).Value
                        End If

                        If Not IsNothing(grdUser(5, i).Value) Then
                            .Cells(brs + i, 4) = grdUser(5, i).Value
                        End If
                        If Not IsNothing(grdUser(6, i).Value) Then
                            .Cells(brs + i, 5) = grdUser(6, i).Value
                        End If
                        If Not IsNothing(grdUser(20, i).Value) Then
                            .Cells(brs + i, 6) = grdUser(20, i).Value
                        End If
                        If Not IsNothing(grdUser(21, i).Value) Then
                            .Cells(brs + i, 8) = grdUser(21, i).Value
                        End If
                        If Not IsNothing(grdUser(22, i).Value) Then
                            .Cells(brs + i, 9) = grdUser(22, i).Value
                        End If
                        If Not IsNothing(grdUser(23, i).Value) Then
                            .Cells(brs + i, 10) = grdUser(23, i).Value
                        End If
                        If Not IsNothing(grdUser(24, i).Value) Then
                            .Cells(brs + i, 11) = grdUser(24, i).Value
                        End If
                        If Not IsNothing(grdUser(25, i).Value) Then
                            .Cells(brs + i, 12) = grdUser(25, i).Value
                        End If
                        If Not IsNothing(grdUser(26, i).Value) Then
                            .Cells(brs + i, 13) = grdUser(26, i).Value
                        End If
                        prog.Value = prog.Value + 1
                    Next i
                    ' After the loop i equals the row count, so brs becomes the last written row.
                    ' With 3 rows, i is 3 and brs is 5 + 3 - 1 = 7, which gives the range A5:N7.
                    brs = brs + i - 1
                    ' Borders cover columns A to N of the written rows and are only drawn when the
                    ' grid has rows.
                    With .Range("A5:N" & brs)
                        .Borders(Excel.XlBordersIndex.xlEdgeTop).LineStyle = Excel.XlLineStyle.xlContinuous
                        .Borders(Excel.XlBordersIndex.xlEdgeBottom).LineStyle = Excel.XlLineStyle.xlContinuous
                        .Borders(Excel.XlBordersIndex.xlInsideHorizontal).LineStyle = Excel.XlLineStyle.xlContinuous
                        .Borders(Excel.XlBordersIndex.xlInsideVertical).LineStyle = Excel.XlLineStyle.xlContinuous
                        .Borders(Excel.XlBordersIndex.xlEdgeLeft).LineStyle = Excel.XlLineStyle.xlContinuous
                        .Borders(Excel.XlBordersIndex.xlEdgeRight).LineStyle = Excel.XlLineStyle.xlContinuous
                    End With

                End With

            End If
            prog.Visible = False

            Dim initialDirectory As String
            initialDirectory = "C:\"
            Dim FileName1 As String
            FileName1 = "Book1"

            Using dialog As New System.Windows.Forms.SaveFileDialog()
                dialog.InitialDirectory = initialDirectory
                dialog.Title = "Save As"
                dialog.OverwritePrompt = True
                dialog.FileName = FileName1
                dialog.DefaultExt = ".xlsx"
                dialog.Filter = "Excel Workbook(*.xlsx)|*.xlsx"
                dialog.AddExtension = True

                ' Cancelling the dialog leaves the workbook unsaved, but Excel is still made
                ' visible so the user can deal with it.
                If dialog.ShowDialog() = DialogResult.OK Then
                    excelWorkBook.SaveAs(dialog.FileName)
                End If
            End Using
            ' On success Excel is left running and visible; the references below are only cleared,
            ' without calling Quit.
            excelApp.Visible = True
        Catch ex As Exception
            MsgBox("Maaf data tidak dapat diexport !", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical)
            prog.Visible = False
            ' On a failure during filling or saving, Excel is closed without prompts and released,
            ' and the cursor and progress bar are reset.
            excelApp.DisplayAlerts = False
            excelApp.Quit()
            ReleaseObject(excelApp)
            excelApp = Nothing
            excelWorkBook = Nothing
            excelWorkSheet = Nothing
            Me.Cursor = Cursors.Default
            prog.Visible = False
            prog.Value = 0
        End Try

        ' Clears the references and restores the cursor and progress bar after both the success
        ' and the failure path.
        excelApp = Nothing
        excelWorkBook = Nothing
        excelWorkSheet = Nothing
        Me.Cursor = Cursors.Default
        prog.Visible = False
        prog.Value = 0
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Toggles verification on the record in txtId: a txtVer of "1" sets tab_verif to 0, and
        ' any other value sets it to 1. Each change asks for confirmation and reloads the grid.
        If CekOtoritas(Pengguna(1), "0701") = True Then
            Dim tabId As Long
            ' txtId must hold a whole number, normally bound to the selected row by
            ' btTampil_Click, or nothing happens.
            If Not Long.TryParse(txtId.Text, tabId) Then Exit Sub
            If txtVer.Text = "1" Then
                If MsgBox("Telah diverrifikasi, Batalkan verifikasi?", MsgBoxStyle.OkCancel Or MsgBoxStyle.Question) = MsgBoxResult.Ok Then
                    Eksekusi("UPDATE skp_tabskp SET tab_verif = 0 WHERE tab_id = " & tabId.ToString(CultureInfo.InvariantCulture))
                    LoadData()
                End If
            Else
                If MsgBox("SKP sudah sesuai?", MsgBoxStyle.OkCancel Or MsgBoxStyle.Question) = MsgBoxResult.Ok Then
                    Eksekusi("UPDATE skp_tabskp SET tab_verif = 1 WHERE tab_id = " & tabId.ToString(CultureInfo.InvariantCulture))
                    LoadData()
                End If
            End If
        Else
            MsgBox("Mohon maaf anda tidak memiliki kewenangan !", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical)
        End If

    End Sub

    Private Sub btnUbah_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUbah.Click
        Dim rowIndex As Integer
        If grdUser.CurrentRow Is Nothing Then Exit Sub
        rowIndex = grdUser.CurrentRow.Index
        Dim b As String
        ' The name shown in the prompt comes from the current row, while the id that is updated
        ' comes from txtId.
        b = grdUser.Item("b", rowIndex).Value

        If CekOtoritas(Pengguna(1), "0701") = True Then
            Dim tabId As Long
            If Not Long.TryParse(txtId.Text, tabId) Then
                ' When txtId holds no whole number this prompt is only informational, and either
                ' answer ends the handler.
                MsgBox("Pilih data?", MsgBoxStyle.OkCancel Or MsgBoxStyle.Question)
            Else
                If MsgBox("Anda akan mengubah tahun dan tanggal, No SKP " & txtId.Text & " / " & b, MsgBoxStyle.OkCancel Or MsgBoxStyle.Question) = MsgBoxResult.Ok Then
                    ' The period year is taken from the end date dt1, and both dates are written
                    ' as yyyy-MM-dd. The header and its detail rows are updated with the same
                    ' values so they stay consistent. A record moved to another year drops out of
                    ' the list on reload, because the list is filtered by the year in cb.
                    Eksekusi("UPDATE skp_tabskp SET tab_periodth = '" & Year(dt1.Value) & "', tab_period1 = '" & Format(dt0.Value, "yyyy-MM-dd") & "', tab_period2 = '" & Format(dt1.Value, "yyyy-MM-dd") & "' WHERE tab_id = " & tabId.ToString(CultureInfo.InvariantCulture))
                    Eksekusi("UPDATE skp_tabdetil SET kon_tab_periodth = '" & Year(dt1.Value) & "', kon_tab_period1 = '" & Format(dt0.Value, "yyyy-MM-dd") & "', kon_tab_period2 = '" & Format(dt1.Value, "yyyy-MM-dd") & "' WHERE kon_tab_id = " & tabId.ToString(CultureInfo.InvariantCulture))
                    LoadData()
                End If
            End If
        Else
            MsgBox("Mohon maaf anda tidak memiliki kewenangan !", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub PgrdUser_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PgrdUser.Resize
        ' Keeps the grid fitted to its panel whenever the panel resizes.
        SetGridPos(PgrdUser, grdUser)
    End Sub

    Private Sub btnS_Click(sender As Object, e As EventArgs) Handles btnS.Click
        ' Sets the shared lookup mode "02" and the caller key "skpnilai", then hides this form
        ' while frmBantu is in front.
        Cari = "02"
        Jendela = "skpnilai"
        frmBantu.Show()
        Me.Visible = False
        frmBantu.Focus()
    End Sub
End Class
