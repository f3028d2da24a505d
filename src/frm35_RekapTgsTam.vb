' A form that lists job-holder rows from the database in DGV. The user can narrow the list and
' send it to a report. LoadCombo fills cb0 when the form loads, and btn0 calls LoadData, which
' queries into tRJAB; BindData then wraps tRJAB in sRJAB and binds it to the grid. The TextBox1
' and cb1 handlers set filters on sRJAB, so they do nothing until btn0 has loaded data once. The
' pTop mouse handlers share m_MousePressed, m_OldX and m_OldY to drag the window, and PicX returns
' the user to frm0_menu.
Imports System.ComponentModel
Imports System.Resources

Public Class frm35_RekapTgsTam
    Dim RM As ResourceManager
    Dim m_WindowState As FormWindowState = FormWindowState.Normal
    Dim m_MousePressed As Boolean
    Dim m_OldX As Integer
    Dim m_OldY As Integer
    Dim tRJAB As DataTable
    Dim sRJAB As BindingSource
    ''' <summary>
    ''' Adds the CS_NOCLOSE class style (&amp;H200), which disables the window's system Close
    ''' command, so the form is left through PicX instead.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            Const CS_NOCLOSE As Int32 = &H200
            cp.ClassStyle = cp.ClassStyle Or CS_NOCLOSE
            Return cp
        End Get
    End Property
    ''' <summary>
    ''' Stores the drag start in screen coordinates, so that moving the form does not distort the
    ''' next offset.
    ''' </summary>
    Private Sub pTop_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        Dim MousePos As New System.Drawing.Point
        MousePos = Me.PointToScreen(e.Location)
        m_OldX = MousePos.X
        m_OldY = MousePos.Y
        Me.m_MousePressed = True
    End Sub
    ''' <summary>
    ''' Moves the form by the change since the last event and then stores the new point, so each
    ''' step is incremental. Example: with the form at (100,50), a pointer move from (300,20) to
    ''' (310,25) places the form at (110,55). Dragging is skipped while m_WindowState is Maximized.
    ''' </summary>
    Private Sub pTop_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        If (m_MousePressed AndAlso m_WindowState <> FormWindowState.Maximized) Then
            Dim MousePos As New System.Drawing.Point
            Dim X As Integer
            Dim Y As Integer
            MousePos = Me.PointToScreen(e.Location)
            X = Me.Location.X + (MousePos.X - Me.m_OldX)
            Y = Me.Location.Y + (MousePos.Y - Me.m_OldY)
            Me.Location = New System.Drawing.Point(X, Y)
            Me.m_OldX = MousePos.X
            Me.m_OldY = MousePos.Y
        End If
    End Sub
    Private Sub ptop_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        Me.m_MousePressed = False
    End Sub
    ''' <summary>
    ''' Each PicX mouse event loads a named image from the resources and disposes the image it
    ''' replaces.
    ''' </summary>
    Private Sub PicX_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PicX.MouseDown
        RM = New ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowBlack")
    End Sub
    Private Sub PicX_MouseMove(sender As Object, e As EventArgs) Handles PicX.MouseMove
        RM = New ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowGray")
    End Sub
    Private Sub PicX_MouseLeave(sender As Object, e As EventArgs) Handles PicX.MouseLeave
        RM = New ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowWhite")
    End Sub
    Private Sub PicX_Click(sender As Object, e As EventArgs) Handles PicX.Click
        ' Shows and enables frm0_menu again before closing this form, then gives it focus.
        frm0_menu.Visible = True : frm0_menu.Enabled = True : Me.Close() : frm0_menu.Focus()
    End Sub
    ''' <summary>
    ''' Builds the cb0 list in memory. Column a holds the code that LoadData uses as a prefix, and
    ''' column b holds the text that is shown.
    ''' </summary>
    Private Sub LoadCombo()
        Dim dtCB As New DataTable
        With dtCB
            .Columns.Add("a", Type.GetType("System.String"))
            .Columns.Add("b", Type.GetType("System.String"))
            .Rows.Add("401", "Dinas Pendidikan dan Kebudayaan")
            .Rows.Add("4010701", "Wilayah Kecamatan Pemalang")
            .Rows.Add("4010702", "Wilayah Kecamatan Taman")
            .Rows.Add("4010703", "Wilayah Kecamatan Petarukan")
            .Rows.Add("4010703", "Wilayah Kecamatan Petarukan")
            .Rows.Add("4010704", "Wilayah Kecamatan Ampelgading")
            .Rows.Add("4010705", "Wilayah Kecamatan Comal")
            .Rows.Add("4010706", "Wilayah Kecamatan Ulujami")
            .Rows.Add("4010707", "Wilayah Kecamatan Bodeh")
            .Rows.Add("4010708", "Wilayah Kecamatan Bantarbolang")
            .Rows.Add("4010709", "Wilayah Kecamatan Randudongkal")
            .Rows.Add("4010710", "Wilayah Kecamatan Warungpring")
            .Rows.Add("4010711", "Wilayah Kecamatan Moga")
            .Rows.Add("4010712", "Wilayah Kecamatan Pulosari")
            .Rows.Add("4010713", "Wilayah Kecamatan Belik")
            .Rows.Add("4010714", "Wilayah Kecamatan Watukumpul")
            .Rows.Add("40109", "Sanggar Kegiatan Belajar")
            .Rows.Add("40110", "SMPN")
            .Rows.Add("40308", "Puskesmas")
        End With
        If dtCB.Rows.Count <> 0 Then
            cb0.DataSource = dtCB
            cb0.DisplayMember = "b"
            cb0.ValueMember = "a"
        End If
        dtCB = Nothing
    End Sub
    Private Sub LoadData()
        Dim vSQL As String = ""
        ' Blank or "Total" loads every row with ese '99'. Any other choice matches kode against
        ' the selected code as a prefix; for example, 401 becomes kode LIKE '401%' and matches
        ' every code that starts with 401. Single quotes are doubled so the value cannot end the
        ' SQL literal early.
        If cb0.Text = "" Or cb0.Text = "Total" Then
            ' Columns are aliased a to h. The grid uses them by position and the filters use them
            ' by letter: b is the name and d is the position.
            vSQL = "SELECT y.nip as a,y.nama as b,x.nm_gol as c,y.jabatan as d,x.pns_tmttgstam as e,y.unor as f,y.kode as g,y.ese as h FROM kepala_unor y LEFT JOIN (SELECT a.pns_pnsnip,b.nm_gol,a.pns_tmttgstam FROM dbpns a,golru b where a.pns_golru = b.kd_gol) x ON y.nip = x.pns_pnsnip WHERE y.ese = '99' ORDER BY kode"
        Else
            vSQL = "SELECT y.nip as a,y.nama as b,x.nm_gol as c,y.jabatan as d,x.pns_tmttgstam as e,y.unor as f,y.kode as g,y.ese as h FROM kepala_unor y LEFT JOIN (SELECT a.pns_pnsnip,b.nm_gol,a.pns_tmttgstam FROM dbpns a,golru b where a.pns_golru = b.kd_gol) x ON y.nip = x.pns_pnsnip WHERE y.kode LIKE '" & _
                Replace(CStr(cb0.SelectedValue), "'", "''") & "%' AND y.ese = '99' ORDER BY kode"
        End If
        tRJAB = New DataTable : SetTabelPG(tRJAB, vSQL)
        ' The grid and the label are rebound even when the query returns no rows.
        BindData()
    End Sub
    Private Sub BindData()
        ' A new BindingSource is made on every load, so a filter set earlier through TextBox1 or
        ' cb1 does not carry over to the new result.
        sRJAB = New BindingSource
        sRJAB.DataSource = tRJAB
        ' Clearing DataSource first makes the grid rebuild its columns from the new table.
        DGV.DataSource = Nothing
        DGV.DataSource = sRJAB
        With DGV
            ' Columns are indexed by position, so the layout is applied only when rows exist.
            ' Columns 6 and 7 (kode, ese) are hidden.
            If .RowCount <> 0 Then
                .Columns(0).Width = 120
                .Columns(1).Width = 230
                .Columns(5).Width = 200
                .Columns(2).Width = 60
                .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(4).Width = 80
                .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(6).Visible = False
                .Columns(7).Visible = False
                ' Column 3 gets whatever width is left after taking 750 pixels from the grid
                ' width. pDGV_Resize repeats this calculation.
                .Columns(3).Width = .Width - 750
                .Columns(0).HeaderText = "NIP"
                .Columns(1).HeaderText = "NAMA"
                .Columns(2).HeaderText = "GOL. RUANG"
                .Columns(3).HeaderText = "JABATAN"
                .Columns(4).HeaderText = "TMT JABATAN"
                .Columns(5).HeaderText = "UNIT KERJA"
            End If
        End With
        GridColor(DGV, Color.FromArgb(141, 68, 171), Color.FromArgb(236, 255, 255), Color.FromArgb(141, 68, 171))
        lblRekap.Text = "Menampilkan " & DGV.RowCount & " Jabatan"
    End Sub
    Private Sub frm35_RekapTgsTam_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        tRJAB = Nothing
        sRJAB = Nothing
    End Sub
    Private Sub frm35_RekapTgsTam_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadCombo()
        ' Setting cb0 to "Total" means the first btn0 click takes the unfiltered query; the grid
        ' stays empty until then.
        cb0.Text = "Total" : cb1.Text = ""
    End Sub
    Private Sub frm35_RekapTgsTam_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        pLine0.Width = DGV.Width
    End Sub
    ''' <summary>
    ''' The Try block absorbs the error raised when the grid has fewer than four columns, as happens
    ''' before the first load.
    ''' </summary>
    Private Sub pDGV_Resize(sender As Object, e As EventArgs) Handles pDGV.Resize
        SetGridPos(pDGV, DGV)
        Try
            DGV.Columns(3).Width = DGV.Width - 750
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btn0_Click(sender As Object, e As EventArgs) Handles btn0.Click
        Me.Cursor = Cursors.WaitCursor : LoadData() : Me.Cursor = Cursors.Default
    End Sub
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' Clearing cb1 here and TextBox1 in cb1's handler keeps the two filters from combining;
        ' the newer one replaces the other.
        cb1.Text = ""
        If sRJAB Is Nothing Then Exit Sub
        If TextBox1.Text = "" Then
            sRJAB.Filter = ""
        Else
            Dim vCari As String = LikeText(TextBox1.Text)
            ' Matches the text anywhere in the position or the name after it passes through
            ' LikeText. For example, "guru" yields d LIKE '%guru%' OR b LIKE '%guru%'.
            sRJAB.Filter = "d LIKE '%" & vCari & "%' OR b LIKE '%" & vCari & "%'"
        End If
        DGV.Refresh()
        ' RowCount reflects only the rows the filter lets through.
        lblRekap.Text = "Menampilkan " & DGV.RowCount & " Tugas"
    End Sub
    Private Sub cb1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb1.SelectedIndexChanged
        TextBox1.Text = ""
        ' The check covers the case where nothing has been loaded yet and sRJAB is
        ' Nothing.
        If sRJAB IsNot Nothing Then
            If cb1.Text = "" Then
                sRJAB.Filter = ""
            Else
                ' Unlike the text search, this filter matches cb1's text only at the start of the
                ' position column.
                sRJAB.Filter = "d LIKE '" & cb1.Text & "%'"
            End If
            DGV.Refresh()
            lblRekap.Text = "Menampilkan " & DGV.RowCount & " Tugas"
        End If
    End Sub
    Private Sub btn1_Click(sender As Object, e As EventArgs) Handles btn1.Click
        Me.Cursor = Cursors.WaitCursor
        ' The grid is passed as it is currently shown, so any active filter limits what
        ' PrintRkpJab receives, and fRptRkpJab is shown afterwards.
        PrintRkpJab(DGV, "REKAPITULASI TUGAS TAMBAHAN")
        Me.Cursor = Cursors.Default
        fRptRkpJab.Show()
    End Sub
End Class
