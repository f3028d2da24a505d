''' <summary>
''' Lists structural position holders from kepala_unor, joined to rank and appointment date, in a
''' borderless window dragged by its top panel. Loading runs LoadCombo on form load, then LoadData
''' and BindData when btn0 is clicked. tRJAB and sRJAB hold the loaded rows and their view. TextBox1
''' and cb1 only filter that view, and each clears the other, so one criterion applies at a time.
''' The back arrow closes the form and hands control back to frm0_menu, and btn1 prints the grid as
''' currently filtered.
''' </summary>
Public Class frm33_RekapStr

#Region "Pemintah Aplikasi"
    Private RM As Resources.ResourceManager
    Private m_WindowState As FormWindowState = FormWindowState.Normal
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or &H200
            Return cp
        End Get
    End Property
    Private m_MousePressed As Boolean
    Private m_OldX, m_OldY As Integer
    Private Sub pTop_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        ' Screen coordinates are used because e.Location is relative to the moving form, so client
        ' deltas would drift during the drag.
        Dim point As Point = PointToScreen(e.Location)
        m_OldX = point.X
        m_OldY = point.Y
        m_MousePressed = True
    End Sub
    Private Sub pTop_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        If m_MousePressed Then
            If Me.m_WindowState <> FormWindowState.Maximized Then
                Dim maxBounds As Point = PointToScreen(e.Location)
                ' The form moves by the cursor's screen delta since the last event, e.g. old X 500
                ' and new X 512 shifts Location.X by 12; the stored point is then updated so the
                ' next move is incremental.
                Me.Location = New Point((Me.Location.X + (maxBounds.X - m_OldX)), (Me.Location.Y + (maxBounds.Y - m_OldY)))
                m_OldX = maxBounds.X
                m_OldY = maxBounds.Y
            End If
        End If
    End Sub
    Private Sub ptop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub
    Private Sub PicX_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicX.MouseDown
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        ' The previous arrow image is disposed before it is replaced, so repeated hovering does
        ' not pile up undisposed bitmaps.
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowBlack"), Drawing.Image)
    End Sub
    Private Sub PicX_MouseMove(sender As Object, e As System.EventArgs) Handles PicX.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowGray"), Drawing.Image)
    End Sub
    Private Sub PicX_MouseLeave(sender As Object, e As System.EventArgs) Handles PicX.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowWhite"), Drawing.Image)
    End Sub
    Private Sub PicX_Click(sender As Object, e As System.EventArgs) Handles PicX.Click
        ' The menu is shown and enabled before this form closes, so focus can return to it.
        frm0_menu.Visible = True
        frm0_menu.Enabled = True
        Me.Close()
        frm0_menu.Focus()
    End Sub
#End Region

    Private Sub LoadCombo()
        Dim dHeader As New DataTable
        Dim dEse As New DataTable
        ' The aliases a and b are the columns the combo binds as value and display; the combo
        ' stays unbound if the query returns no rows.
        SetTabelPG(dHeader, "SELECT unor as a, nmunker as b FROM rekap_jab_opd ORDER BY unor")
        If dHeader.Rows.Count <> 0 Then
            cb0.DataSource = dHeader
            cb0.DisplayMember = "b"
            cb0.ValueMember = "a"
        End If

        ' ech_echcod values become cb1's SelectedValue, which cb1_SelectedIndexChanged compares
        ' with column g (y.ese) of the loaded rows.
        SetTabelPG(dEse, "SELECT ech_echcod as a, CONCAT(ech_jab,' (',ech_echnam,')') as b FROM eselon WHERE ech_tunjab > 10000  ORDER BY ech_echcod")
        If dEse.Rows.Count <> 0 Then
            cb1.DataSource = dEse
            cb1.DisplayMember = "b"
            cb1.ValueMember = "a"
        End If
        dHeader = Nothing
        dEse = Nothing
    End Sub
    Dim tRJAB As DataTable
    Dim sRJAB As BindingSource
    Private Sub LoadData()
        Dim SQL As String = ""
        ' An empty selection or "Total" loads every unit; otherwise only rows whose kode starts
        ' with the selected unor are kept.
        If cb0.Text = "" Or cb0.Text = "Total" Then
            SQL = "SELECT y.nip as a,y.nama as b,x.nm_gol as c,y.jabatan as d,x.pns_tmtstr as e," & _
                    "y.unor as f,y.ese as g,y.kode as h" & _
                  " FROM kepala_unor y LEFT JOIN (SELECT a.pns_pnsnip,b.nm_gol,a.pns_tmtstr" & _
                  " FROM dbpns a,golru b where a.pns_golru = b.kd_gol) x ON y.nip = x.pns_pnsnip" & _
                  " WHERE y.ese <> '99' ORDER BY kode"
        Else
            SQL = "SELECT y.nip as a,y.nama as b,x.nm_gol as c,y.jabatan as d,x.pns_tmtstr as e," & _
                  "y.unor as f,y.ese as g,y.kode as h" & _
                  " FROM kepala_unor y LEFT JOIN (SELECT a.pns_pnsnip,b.nm_gol,a.pns_tmtstr" & _
                  " FROM dbpns a,golru b where a.pns_golru = b.kd_gol) x ON y.nip = x.pns_pnsnip" & _
                  " WHERE y.kode LIKE '" & Replace(CStr(cb0.SelectedValue), "'", "''") & "%' AND y.ese <> '99' ORDER BY kode"
        End If

        ' A fresh table per load means BindData rebinds a new, unfiltered BindingSource rather
        ' than reusing the previous view.
        tRJAB = New DataTable

        SetTabelPG(tRJAB, SQL)
        ' BindData also runs on zero rows, so the grid and lblRekap show the empty result.
        BindData()
    End Sub
    Private Sub BindData()
        ' The grid is unbound first so columns from the previous result are rebuilt from the new
        ' source.
        sRJAB = New BindingSource
        sRJAB.DataSource = tRJAB
        DGV.DataSource = Nothing
        DGV.DataSource = sRJAB
        With DGV
            ' Columns are sized and renamed only when rows exist; an empty result keeps its
            ' default columns and appearance.
            If .RowCount <> 0 Then
                .Columns(0).Width = 120
                .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(1).Width = 250
                .Columns(2).Width = 60
                .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(4).Width = 80
                .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(5).Width = 200
                .Columns(6).Visible = False

                ' JABATAN takes the width left over, e.g. a 1200-pixel grid gives 1200 - 760 =
                ' 440.
                .Columns(3).Width = .Width - 760

                .Columns(0).HeaderText = "NIP"
                .Columns(1).HeaderText = "NAMA"
                .Columns(2).HeaderText = "GOL. RUANG"
                .Columns(3).HeaderText = "JABATAN"
                .Columns(4).HeaderText = "TMT JABATAN"
                .Columns(5).HeaderText = "UNIT KERJA"
                .Columns(6).Visible = False
            End If
        End With
        GridColor(DGV, Color.FromArgb(141, 68, 171), Color.FromArgb(236, 255, 255), Color.FromArgb(141, 68, 171))
        lblRekap.Text = "Menampilkan " & DGV.RowCount & " Jabatan"
    End Sub
    Private Sub frm33_RekapStr_Disposed(sender As Object, e As System.EventArgs) Handles Me.Disposed
        tRJAB = Nothing
        sRJAB = Nothing
    End Sub
    Private Sub frm33_RekapStr_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        LoadCombo()
        cb1.Text = ""
        ' The divider line is kept as wide as the grid, and pDGV_Resize repeats this when the grid
        ' changes size.
        pLine0.Width = DGV.Width
    End Sub
    Private Sub pDGV_Resize(sender As Object, e As System.EventArgs) Handles pDGV.Resize
        SetGridPos(pDGV, DGV)
        pLine0.Width = DGV.Width
        Try
            ' The Try guards against resizes before the grid has a fourth column, and against a
            ' grid too narrow for a valid width.
            DGV.Columns(3).Width = DGV.Width - 760
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btn0_Click(sender As Object, e As System.EventArgs) Handles btn0.Click
        Me.Cursor = Cursors.WaitCursor
        LoadData()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As System.EventArgs) Handles TextBox1.TextChanged
        cb1.Text = ""
        ' No filter is possible before the first load, because sRJAB is still Nothing then.
        If sRJAB Is Nothing Then Exit Sub
        If TextBox1.Text = "" Then
            sRJAB.Filter = ""
        Else
            ' Rows are filtered on column d (jabatan) containing the typed text; LikeText prepares
            ' the text for the LIKE expression.
            sRJAB.Filter = "d LIKE '%" & LikeText(TextBox1.Text) & "%'"
        End If
        DGV.Refresh()
        ' DGV.RowCount now counts only the rows that pass the filter, so the label shows the
        ' filtered total.
        lblRekap.Text = "Menampilkan " & DGV.RowCount & " Jabatan"
    End Sub

    Private Sub cb1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cb1.SelectedIndexChanged
        TextBox1.Text = ""
        If sRJAB Is Nothing Then Exit Sub
        If cb1.Text = "" Then
            sRJAB.Filter = ""
        Else
            ' Matches column g (ese) exactly against the chosen echelon code.
            sRJAB.Filter = "g = '" & cb1.SelectedValue & "'"
        End If
        DGV.Refresh()
        lblRekap.Text = "Menampilkan " & DGV.RowCount & " Jabatan"
    End Sub

    Private Sub btn1_Click(sender As Object, e As System.EventArgs) Handles btn1.Click
        Me.Cursor = Cursors.WaitCursor
        ' The grid is passed as shown, so the report reflects the current filter and column
        ' layout.
        PrintRkpJab(DGV, "REKAPITULASI JABATAN STRUKTURAL")
        fRptRkpJab.Show()
        Me.Cursor = Cursors.Default
    End Sub
End Class
