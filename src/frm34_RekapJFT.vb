' Loads civil servants whose pns_jnsjab is '2' into a grid and narrows the list in two stages. The
' unit (cb0) and group (cb1) choices are built into the SQL when btn0 runs LoadData. After that,
' the position (cb2) and level (cb3) choices only set a BindingSource filter on the hidden columns
' i and j, with no new query. LoadData replaces both tRJAB and sRJAB, so the cb2 and cb3 handlers
' act only on the latest load. The top panel drags the window, PicX returns to frm0_menu, and btn1
' prints the grid.
Imports MySql.Data.MySqlClient

Public Class frm34_RekapJFT

    '--TOP
    Private RM As System.Resources.ResourceManager
    Private m_WindowState As FormWindowState = FormWindowState.Normal


#Region "Understated"

    Private tRJAB As DataTable
    Private sRJAB As BindingSource

#End Region

    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' ORs an extra class-style bit into the base parameters; it takes effect when the
            ' window handle is created.
            cp.ClassStyle = cp.ClassStyle Or 512
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' Drops the form's references to the loaded table and binding source.
    ''' </summary>
    Private Sub frm34_RekapJFT_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        tRJAB = Nothing
        sRJAB = Nothing
    End Sub

    Private Sub frm34_RekapJFT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadCombo()
        cb1.Text = ""
    End Sub

    Private Sub frm34_RekapJFT_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        pLine0.Width = DGV.Width
    End Sub
#Region "Function"
    ''' <summary>
    ''' Each query aliases its columns a and b, so every combo binds the same way. If a query
    ''' returns no rows, that combo is left unbound.
    ''' </summary>
    Private Sub LoadCombo()
        Dim tUN = New DataTable
        Dim tJJF = New DataTable
        SetTabelPG(tUN, "SELECT unor as a, nmunker as b FROM rekap_jab_opd ORDER BY unor")

        If tUN.Rows.Count <> 0 Then
            cb0.DataSource = tUN
            cb0.DisplayMember = "b"
            cb0.ValueMember = "a"
        End If

        SetTabelPG(tJJF, "SELECT kd as a,nam as b FROM jabfun_jenjang ORDER BY kd")

        If tJJF.Rows.Count <> 0 Then
            cb3.DataSource = tJJF
            cb3.DisplayMember = "b"
            cb3.ValueMember = "a"
        End If

        tUN = Nothing
        tJJF = Nothing
    End Sub
    ''' <summary>
    ''' "Semua" lists every position group, and any other value lists only the groups in that
    ''' family. An extra "000"/"Semua" row is appended after the ordered rows, so it shows last. It
    ''' is added only when rows exist; otherwise cb2 stays unbound.
    ''' </summary>
    Private Sub LoadJab(ByVal Jns As String)
        Dim tJAB As New DataTable
        Dim Cmd As String = ""
        If Jns = "Semua" Then
            Cmd = "SELECT jft_kelid as a,jft_nam as b FROM jabfun_kel ORDER BY jft_kelid"
        Else
            Cmd = "SELECT jft_kelid as a,jft_nam as b FROM jabfun_kel WHERE jft_kelnam = '" & MySqlHelper.EscapeString(Jns & "") & "' ORDER BY jft_kelid"
        End If

        SetTabelPG(tJAB, Cmd)
        ' Unbinding first clears the previous family's list even when the new query is empty.
        cb2.DataSource = Nothing
        If tJAB.Rows.Count <> 0 Then
            tJAB.Rows.Add("000", "Semua")
            cb2.DataSource = tJAB
            cb2.DisplayMember = "b"
            cb2.ValueMember = "a"
        End If
        tJAB = Nothing
    End Sub
    Private Sub LoadData()
        Dim Qry As String = ""
        Dim F1 As String = ""
        ' This is a prefix match on the unit code, so a selected value "12" also matches units
        ' "1201" and "12045". SelectedValue & "" turns Nothing into an empty prefix, which matches
        ' every unit.
        If cb0.Text <> "Total" Then F1 = "AND a.pns_unitor LIKE '" & MySqlHelper.EscapeString(CStr(cb0.SelectedValue & "")) & "%'"
        ' Both queries return columns a to j in the same order, and BindData styles them by
        ' position. Column i is the position code, whose first three characters join to jft_kelid,
        ' the value cb2 filters on. Column j is the level code that cb3 filters on.
        If cb1.Text = "Semua" Then
            Qry = "SELECT a.pns_pnsnip as a,fullname(a.pns_glrdpn,a.pns_pnsnam,a.pns_glrblk) as b,b.nm_gol c,d.jbf_namjab as d,a.pns_tmtfun as e,f.nminsduk as f, g.jft_kelnam as g, a.pns_unitor as h,a.pns_jabfun as i,e.kdjenjang as j" &
               " FROM dbpns a,golru b,jabfun d,jabfun_reljen e,refunkerdetil f, jabfun_kel g WHERE a.pns_jnsjab = '2' AND a.pns_golru = b.kd_gol AND substring(pns_kedhuk from 1 for 1) = '0'" &
               " AND a.pns_jabfun = d.jbf_kodjab AND a.pns_jabfun = e.kdjab " & F1 & " AND a.pns_unitor = f.kdunker AND substring(a.pns_jabfun from 1 for 3) = g.jft_kelid" &
               " order by pns_unitor,pns_jabfun"

        Else
            Qry = "SELECT a.pns_pnsnip as a,fullname(a.pns_glrdpn,a.pns_pnsnam,a.pns_glrblk) as b,b.nm_gol c,d.jbf_namjab as d,a.pns_tmtfun as e,f.nminsduk as f, g.jft_kelnam as g, a.pns_unitor as h,a.pns_jabfun as i,e.kdjenjang as j" &
               " FROM dbpns a,golru b,jabfun d,jabfun_reljen e,refunkerdetil f, jabfun_kel g WHERE a.pns_jnsjab = '2' AND a.pns_golru = b.kd_gol AND substring(pns_kedhuk from 1 for 1) = '0'" &
               " AND a.pns_jabfun = d.jbf_kodjab AND a.pns_jabfun = e.kdjab AND a.pns_unitor = f.kdunker AND substring(a.pns_jabfun from 1 for 3) = g.jft_kelid" &
               " AND g.jft_kelnam = '" & MySqlHelper.EscapeString(cb1.Text & "") & "' " & F1 & " order by pns_unitor,pns_jabfun"

        End If

        ' A new table means the BindingSource built in BindData starts with no filter. The cb2 and
        ' cb3 choices apply again only when those combos change.
        tRJAB = New DataTable
        SetTabelPG(tRJAB, Qry)
        ' BindData also runs with no rows, so the grid and label show the empty result.
        BindData()
    End Sub
    Private Sub BindData()
        Dim Lbr As Integer
        sRJAB = New BindingSource
        With sRJAB
            .DataSource = tRJAB
        End With
        ' Clearing the source first makes the grid rebuild its columns for the new table.
        DGV.DataSource = Nothing
        DGV.DataSource = sRJAB
        With DGV
            ' Widths and headers are set only when rows exist, because with an empty result the
            ' column indexes below may not be there.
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
                .Columns(8).Visible = False
                .Columns(9).Visible = False

                ' The other visible columns take 690 pixels and 60 more are kept back, so JABATAN
                ' fills the rest. For example, a grid 1200 pixels wide gives this column 450.
                Lbr = .Width
                .Columns(3).Width = Lbr - 750

                .Columns(0).HeaderText = "NIP"
                .Columns(1).HeaderText = "NAMA"
                .Columns(2).HeaderText = "GOL. RUANG"
                .Columns(3).HeaderText = "JABATAN"
                .Columns(4).HeaderText = "TMT JABATAN"
                .Columns(5).HeaderText = "UNIT KERJA"
            End If
        End With
        GridColor(DGV, Color.FromArgb(141, 68, 171), Color.FromArgb(236, 255, 255), Color.FromArgb(141, 68, 171))
        ' RowCount follows the grid, so this count reflects any filter set later.
        lblRekap.Text = "Menampilkan " & DGV.RowCount & " Jabatan"
    End Sub
#End Region

#Region "Top"

    ''' <summary>
    ''' Drag state: the flag is raised on mouse-down on pTop and lowered on mouse-up, and the last
    ''' pointer position is kept in screen coordinates.
    ''' </summary>
    Private m_MousePressed As Boolean
    Private m_OldX, m_OldY As Integer
    Private Sub pTop_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        ' The pointer is converted through the form rather than pTop. Only differences between
        ' positions are used, so the offset between the two cancels out.
        Dim mnPos As Point = Me.PointToScreen(e.Location)
        m_OldX = mnPos.X
        m_OldY = mnPos.Y
        m_MousePressed = True
    End Sub

    Private Sub pTop_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        If Me.m_MousePressed AndAlso Not m_WindowState = FormWindowState.Maximized Then
            Dim mnPos As Point = Me.PointToScreen(e.Location)
            ' Moves the form by the pointer's change since the last event, then makes the current
            ' position the new baseline.
            Me.Location = New Point(Me.Location.X + (mnPos.X - m_OldX), Me.Location.Y + (mnPos.Y - m_OldY))
            m_OldX = mnPos.X
            m_OldY = mnPos.Y
        End If
    End Sub

    Private Sub ptop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub

    ''' <summary>
    ''' The PicX handlers each dispose the current image before loading a new one from the
    ''' resources, so the replaced bitmap is released.
    ''' </summary>
    Private Sub PicX_MouseDown(sender As Object, e As MouseEventArgs) Handles PicX.MouseDown
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowBlack"), System.Drawing.Image)
    End Sub

    Private Sub PicX_MouseMove(sender As Object, e As EventArgs) Handles PicX.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowGray"), System.Drawing.Image)
    End Sub

    Private Sub PicX_MouseLeave(sender As Object, e As EventArgs) Handles PicX.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowWhite"), System.Drawing.Image)
    End Sub

    ''' <summary>
    ''' The menu is shown and enabled again before this form closes, and then it gets focus.
    ''' </summary>
    Private Sub PicX_Click(sender As Object, e As EventArgs) Handles PicX.Click
        frm0_menu.Visible = True
        frm0_menu.Enabled = True
        Me.Close()
        frm0_menu.Focus()
    End Sub

#End Region

    Private Sub pDGV_Resize(sender As Object, e As EventArgs) Handles pDGV.Resize
        Dim Lbr As Integer
        SetGridPos(pDGV, DGV)
        ' Before any data is loaded the grid has no column 3, so that error is swallowed. This
        ' also covers a layout that runs before LoadData.
        Try
            With DGV
                Lbr = .Width
                .Columns(3).Width = Lbr - 750
            End With
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btn0_Click(sender As Object, e As EventArgs) Handles btn0.Click
        Cursor = Cursors.WaitCursor
        LoadData()
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Refills cb2 for the chosen family. Setting its text to "Semua" selects the appended row when
    ''' the list has one.
    ''' </summary>
    Private Sub cb1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb1.SelectedIndexChanged
        LoadJab(cb1.Text)
        cb2.Text = "Semua"
    End Sub

    Private Sub cb2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cb2.SelectedIndexChanged
        ' sRJAB exists only after a load, so filters are applied only once data has been loaded.
        If sRJAB IsNot Nothing Then
            ' Resetting the level first may fire the cb3 handler. The position filter set just
            ' below then replaces whatever that handler set.
            cb3.Text = "Semua"
            If cb2.Text = "Semua" Then
                sRJAB.Filter = ""
            Else
                ' A position group id such as "123" keeps every row whose code in column i starts
                ' with "123".
                sRJAB.Filter = "i LIKE '" & cb2.SelectedValue & "%'"
            End If
        End If
        ' The refresh and label run even before any load, unlike in the cb3 handler.
        DGV.Refresh()
        lblRekap.Text = "Menampilkan " & DGV.RowCount & " Jabatan"
    End Sub

    ''' <summary>
    ''' Combines the two filters. "Semua" or an empty text on either combo drops that part, so there
    ''' are four possible filter shapes.
    ''' </summary>
    Private Sub cb3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cb3.SelectedIndexChanged
        If sRJAB IsNot Nothing Then
            If cb2.Text = "Semua" Then
                If cb3.Text = "" Or cb3.Text = "Semua" Then
                    sRJAB.Filter = ""
                Else
                    sRJAB.Filter = "j LIKE '" & cb3.SelectedValue & "%'"
                End If
            Else
                If cb3.Text = "" Or cb3.Text = "Semua" Then
                    sRJAB.Filter = "i LIKE '" & cb2.SelectedValue & "%'"
                Else
                    sRJAB.Filter = "i LIKE '" & cb2.SelectedValue & "%' AND j LIKE '" & cb3.SelectedValue & "%'"
                End If
            End If
            DGV.Refresh()
            lblRekap.Text = "Menampilkan " & DGV.RowCount & " Jabatan"
        End If
    End Sub

    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        Cursor = Cursors.WaitCursor
        ' Sends the grid in its current filtered state to the print routine, then shows the report
        ' form.
        PrintRkpJab(DGV, "REKAPITULASI JABATAN FUNGSIONAL")
        Cursor = Cursors.Default
        fRptRkpJab.Show()
    End Sub

End Class
