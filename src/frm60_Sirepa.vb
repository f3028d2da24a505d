' This form shows a table of job quotas for an organisation unit, per job row, and lists the
' employees who fill the selected row. btn0 calls LoadFormasi, which fills DGVformasi and then
' SetBinding binds the tBind text boxes to its current row. Moving to another row changes tBind3,
' whose TextChanged handler calls LoadDetil with the values in tBind0..tBind2; that fills DGVdetil
' and the tD boxes, and a change in tD0 loads a photo. btnCetak copies the visible quota rows into
' the temp table before opening the report form. The remaining handlers drag the form, give hover
' feedback, toggle a side menu and open sibling forms after a permission check.
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb

Public Class frm60_Sirepa
    ''' <summary>
    ''' ORs bit &amp;H200 into the window class style and keeps every bit the base form already set.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or &H200
            Return cp
        End Get
    End Property

    Private RM As Resources.ResourceManager

    ' MOVE FORM TANPA BORDER
    Dim m_WindowState As FormWindowState = FormWindowState.Normal
    ''' <summary>
    ''' The drag state is shared by the three pTop handlers: MouseDown sets it, MouseMove reads and
    ''' updates it, and MouseUp clears it.
    ''' </summary>
    Dim m_MousePressed As Boolean
    Dim m_OldX As Integer
    Dim m_OldY As Integer
    ''' <summary>
    ''' Stores the press point in screen coordinates. A point relative to the form would shift as
    ''' the form moves under the cursor.
    ''' </summary>
    Private Sub pTop_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        Dim CurMouse As Point = Me.PointToScreen(e.Location)
        m_OldX = CurMouse.X
        m_OldY = CurMouse.Y
        m_MousePressed = True
    End Sub

    ''' <summary>
    ''' Moves the form by the cursor's screen delta since the last event, then makes the current
    ''' point the new reference. For example, old X 500 and cursor X 510 move the form 10 pixels
    ''' right and set m_OldX to 510. No drag happens while m_WindowState is Maximized.
    ''' </summary>
    Private Sub pTop_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        If m_MousePressed Then
            If m_WindowState <> FormWindowState.Maximized Then
                Dim CurMouse As Point = Me.PointToScreen(e.Location)
                Me.Location = New Point(Me.Location.X + (CurMouse.X - m_OldX), Me.Location.Y + (CurMouse.Y - m_OldY))
                m_OldX = CurMouse.X
                m_OldY = CurMouse.Y
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ends the drag, so later moves without a pressed button leave the form where it is.
    ''' </summary>
    Private Sub ptop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub

    ''' <summary>
    ''' Each PicX handler disposes the bitmap it is about to replace before loading a fresh one from
    ''' the resources, so repeated hover events do not pile up undisposed images.
    ''' </summary>
    Private Sub PicX_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicX.MouseDown
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowBlack"), System.Drawing.Bitmap)
    End Sub

    Private Sub PicX_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseMove

        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowGray"), System.Drawing.Bitmap)
    End Sub


    Private Sub PicX_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseLeave

        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowWhite"), System.Drawing.Bitmap)
    End Sub

    ''' <summary>
    ''' Returns to the menu form. The menu is made visible and enabled before this form closes, and
    ''' it gets focus afterwards.
    ''' </summary>
    Private Sub PicX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.Click
        frm0_menu.Visible = True
        frm0_menu.Enabled = True
        Me.Close()
        frm0_menu.Focus()
    End Sub

#Region "FORMASI"

    ''' <summary>
    ''' tFormasi is the quota table from the last load; sFormasi is the BindingSource over it that
    ''' both the grid and the search filters use.
    ''' </summary>
    Private tFormasi As System.Data.DataTable
    Private sFormasi As New BindingSource

    ''' <summary>
    ''' Maps the job-type label to a jnsjab condition. "Semua", and any label not listed, leave
    ''' yKdJab empty, so every type is returned. For example, "Fungsional" with txtUnor "12"
    ''' produces WHERE unitor LIKE '12%' AND jnsjab = '2'.
    ''' </summary>
    Private Sub LoadFormasi(ByVal xJns As String)
        Dim aSQL As String, yKdJab As String = ""
        Try

            Select Case xJns
                Case "Semua"
                    yKdJab = ""
                Case "Struktural"
                    yKdJab = " AND jnsjab = '1' "
                Case "Fungsional"
                    yKdJab = " AND jnsjab = '2' "
                Case "Pelaksana"
                    yKdJab = " AND jnsjab = '3' "
                Case "Tugas Tambahan"
                    yKdJab = " AND jnsjab = '4' "
                Case "Guru"
                    yKdJab = " AND jnsjab = '5' "
            End Select

            ' The unit filter is a prefix match on the escaped txtUnor text, so an empty txtUnor
            ' matches every unit. The keb column is computed in SQL as formasi minus bez. Rows are
            ' ordered by unit, then by class descending, then by job code.
            aSQL = "SELECT id,kdjab,jnsjab,unitor,nmjab,formasi,bez,(formasi-bez) as keb,nminsduk,class " _
                   + "FROM formasi_rekap WHERE unitor LIKE '" + MySqlHelper.EscapeString(txtUnor.Text) + "%'" + yKdJab + " order by unitor, class DESC, kdjab"
            tFormasi = New DataTable
            Call SetTabel(tFormasi, aSQL, "sepuluh")

            ' Errors are swallowed and leave the screen unchanged.
            If tFormasi.Rows.Count <> 0 Then
                sFormasi = New BindingSource
                sFormasi.DataSource = tFormasi
                DGVformasi.DataSource = sFormasi
                SetBinding(sFormasi, "A")
            Else
                ' As in LoadDetil, no match unbinds the grids and clears the detail; tBind3 is
                ' emptied so that the next load reloads its detail.
                sFormasi = New BindingSource
                tBind3.Text = ""
                DGVformasi.DataSource = Nothing
                DGVdetil.DataSource = Nothing
                Kosong()
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' These hold the employee list for the selected quota row. The detail grid and tD0..tD5 both
    ''' read from sDetil.
    ''' </summary>
    Private tDetil As DataTable
    Private sDetil As BindingSource

    ''' <summary>
    ''' Appending "" turns a Nothing argument into an empty string before it is escaped and quoted
    ''' into the SQL.
    ''' </summary>
    Private Sub LoadDetil(ByVal xJab As String, ByVal xJns As String, ByVal xUni As String)
        Dim aSQL As String = ""
        Try
            xJab = MySqlHelper.EscapeString(xJab & "")
            xUni = MySqlHelper.EscapeString(xUni & "")

            ' xJns selects which employee column is compared with xJab. Types 1 and 4 match across
            ' all units. Types 2, 3 and 5 also require the exact unit. Any other value ignores
            ' xJab and lists every employee whose unit starts with xUni.
            Select Case xJns
                ' Every branch keeps only rows with pns_kedhuk '01' and joins to golru,
                ' refunkerdetil and penddk. An employee with no matching row in any of those
                ' tables is left out of the list.
                Case "1"
                    aSQL = "SELECT a.pns_jabstr,a.pns_unitor,a.pns_pnsnip,fullname(a.pns_glrdpn,a.pns_pnsnam,a.pns_glrblk) as nama,a.pns_namjab,b.nm_gol,e.nm_penddk," & _
                           "d.nmunker FROM dbpns a, golru b, refunkerdetil d,penddk e WHERE a.pns_penddk = e.kd_penddk AND a.pns_kedhuk = '01' AND a.pns_golru = b.kd_gol AND a.pns_unitor = d.kdunker AND a.pns_jabstr = '" + xJab + "'" & _
                            " ORDER BY a.pns_unitor,a.pns_jnsjab, a.pns_golru DESC"
                ' This branch, unlike the others, has no ORDER BY, so rows come back in whatever
                ' order the server returns them.
                Case "2"
                    aSQL = "SELECT a.pns_jabfun,a.pns_unitor,a.pns_pnsnip,fullname(a.pns_glrdpn,a.pns_pnsnam,a.pns_glrblk) as nama,a.pns_namjab,b.nm_gol,e.nm_penddk," & _
                           " d.nmunker FROM dbpns a, golru b, refunkerdetil d,penddk e WHERE a.pns_penddk = e.kd_penddk AND a.pns_kedhuk = '01' AND a.pns_golru = b.kd_gol AND a.pns_unitor = d.kdunker AND a.pns_jabfun = '" + xJab + "' AND a.pns_unitor = '" + xUni + "'"
                Case "3"
                    aSQL = "SELECT a.pns_jabfum,a.pns_unitor,a.pns_pnsnip,fullname(a.pns_glrdpn,a.pns_pnsnam,a.pns_glrblk) as nama,a.pns_namjab,b.nm_gol,e.nm_penddk," & _
                           " d.nmunker FROM dbpns a, golru b, refunkerdetil d,penddk e WHERE a.pns_penddk = e.kd_penddk AND a.pns_kedhuk = '01' AND a.pns_golru = b.kd_gol AND a.pns_unitor = d.kdunker AND a.pns_jabfum = '" + xJab + "' AND a.pns_unitor = '" + xUni + "'" & _
                            " ORDER BY a.pns_unitor,a.pns_jnsjab, a.pns_golru DESC"
                Case "4"
                    aSQL = "SELECT a.pns_tgstam,a.pns_unitor,a.pns_pnsnip,fullname(a.pns_glrdpn,a.pns_pnsnam,a.pns_glrblk) as nama,a.pns_namjab,b.nm_gol,e.nm_penddk," & _
                           " d.nmunker FROM dbpns a, golru b, refunkerdetil d,penddk e WHERE a.pns_penddk = e.kd_penddk AND a.pns_kedhuk = '01' AND a.pns_golru = b.kd_gol AND a.pns_unitor = d.kdunker AND a.pns_tgstam = '" + xJab + "'" & _
                            " ORDER BY a.pns_unitor,a.pns_jnsjab, a.pns_golru DESC"
                ' Type 5 matches on pns_TGSGRDS but selects pns_jabfun as its first column. The
                ' first column is hidden in the grid either way.
                Case "5"
                    aSQL = "SELECT a.pns_jabfun,a.pns_unitor,a.pns_pnsnip,fullname(a.pns_glrdpn,a.pns_pnsnam,a.pns_glrblk) as nama,a.pns_namjab,b.nm_gol,e.nm_penddk," & _
                           " d.nmunker FROM dbpns a, golru b, refunkerdetil d,penddk e WHERE a.pns_penddk = e.kd_penddk AND a.pns_kedhuk = '01' AND a.pns_golru = b.kd_gol AND a.pns_unitor = d.kdunker AND a.pns_TGSGRDS = '" + xJab + "' AND a.pns_unitor = '" + xUni + "'" & _
                            " ORDER BY a.pns_unitor,a.pns_jnsjab, a.pns_golru DESC"
                Case Else
                    aSQL = "SELECT a.pns_jabfum,a.pns_unitor,a.pns_pnsnip,fullname(a.pns_glrdpn,a.pns_pnsnam,a.pns_glrblk) as nama,a.pns_namjab,b.nm_gol,e.nm_penddk," & _
                           " d.nmunker FROM dbpns a, golru b, refunkerdetil d,penddk e WHERE a.pns_penddk = e.kd_penddk AND a.pns_kedhuk = '01' AND a.pns_golru = b.kd_gol AND a.pns_unitor = d.kdunker" _
                           & " AND a.pns_unitor LIKE '" + xUni + "%'" & _
                            " ORDER BY a.pns_unitor,a.pns_jnsjab, a.pns_golru DESC"
            End Select

            ' A new table is built on each call, so results from the previous row never mix with
            ' the new ones.
            tDetil = New DataTable
            SetTabel(tDetil, aSQL, "delapan")

            If tDetil.Rows.Count <> 0 Then
                sDetil = New BindingSource
                sDetil.DataSource = tDetil
                DGVdetil.DataSource = sDetil
                SetBinding(sDetil, "B")
            Else
                DGVdetil.DataSource = Nothing
                Kosong()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Blanks the six detail boxes when there is nothing to show. Their bindings are left in place;
    ''' SetBinding clears them on the next successful load.
    ''' </summary>
    Private Sub Kosong()
        tD0.Text = ""
        tD1.Text = ""
        tD2.Text = ""
        tD3.Text = ""
        tD4.Text = ""
        tD5.Text = ""
    End Sub
    ''' <summary>
    ''' Clears a box's old bindings before adding new ones. Adding a second Text binding to the same
    ''' control raises an exception. Formatting is enabled on every binding, so the values are shown
    ''' through the binding's formatting.
    ''' </summary>
    Private Sub SetBinding(ByVal Xsourc As BindingSource, ByVal jns As String)

        Select Case jns
            Case "A"
                ' tBind3 is bound last because that binding raises its TextChanged event, which
                ' calls LoadDetil. By then tBind0..tBind2 already hold the values from the new
                ' current row.
                tBind0.DataBindings.Clear()
                tBind1.DataBindings.Clear()
                tBind2.DataBindings.Clear()
                tBind3.DataBindings.Clear()
                tBind0.DataBindings.Add(New Binding("Text", Xsourc, "b", True))
                tBind1.DataBindings.Add(New Binding("Text", Xsourc, "c", True))
                tBind2.DataBindings.Add(New Binding("Text", Xsourc, "d", True))
                tBind3.DataBindings.Add(New Binding("Text", Xsourc, "a", True))

                Call SetHeader(DGVformasi, jns)

            Case "B"
                tD0.DataBindings.Clear()
                tD1.DataBindings.Clear()
                tD2.DataBindings.Clear()
                tD3.DataBindings.Clear()
                tD4.DataBindings.Clear()
                tD5.DataBindings.Clear()
                tD0.DataBindings.Add(New Binding("Text", Xsourc, "c", True))
                tD1.DataBindings.Add(New Binding("Text", Xsourc, "d", True))
                tD2.DataBindings.Add(New Binding("Text", Xsourc, "e", True))
                tD3.DataBindings.Add(New Binding("Text", Xsourc, "f", True))
                tD4.DataBindings.Add(New Binding("Text", Xsourc, "g", True))
                tD5.DataBindings.Add(New Binding("Text", Xsourc, "h", True))

                Call SetHeader(DGVdetil, jns)
        End Select
    End Sub

    ''' <summary>
    ''' Grid column indexes follow the SELECT order. For "A", the hidden columns are id, kdjab,
    ''' jnsjab, unitor and class, and columns 4 to 8 show the job, quota, filled count, gap and
    ''' unit.
    ''' </summary>
    Private Sub SetHeader(ByVal DGV As DataGridView, ByVal jns As String)
        With DGV
            Select Case jns
                Case "A"
                    .Columns(0).Visible = False
                    .Columns(1).Visible = False
                    .Columns(2).Visible = False
                    .Columns(3).Visible = False
                    .Columns(9).Visible = False
                    .Columns(4).Width = 300
                    .Columns(5).Width = 50
                    .Columns(6).Width = 50
                    .Columns(7).Width = 50
                    .Columns(8).Width = 200
                    .Columns(4).HeaderText = "JABATAN"
                    .Columns(5).HeaderText = "FOR MASI"
                    .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Columns(6).HeaderText = "BEZ ZETING"
                    .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Columns(7).HeaderText = "KEBU TUHAN"
                    .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Columns(8).HeaderText = "UNIT KERJA"
                Case "B"
                    .Columns(0).Visible = False
                    .Columns(1).Visible = False
                    .Columns(2).Width = 130
                    .Columns(3).Width = 190
                    ' Column 4 takes whatever width is left after the NIP column (130) and the
                    ' name column (190), plus 60 more. For example, a 900-pixel grid gives it 520
                    ' pixels. Panel2_Resize repeats this rule.
                    .Columns(4).Width = .Width - 380
                    .Columns(5).Visible = False
                    .Columns(6).Visible = False
                    .Columns(7).Visible = False
                    .Columns(2).HeaderText = "NIP"
                    .Columns(3).HeaderText = "NAMA"
                    .Columns(4).HeaderText = "JABATAN"
                    .Columns(5).HeaderText = "GOL"
                    .Columns(6).HeaderText = "PENDIDIKAN"
                    .Columns(7).HeaderText = "UNIT KERJA"
            End Select
            ' Colours are applied after the columns are set up, by the shared GridColor helper,
            ' for both grid kinds.
            GridColor(DGV, Color.DarkSlateGray, Color.FromArgb(236, 255, 255), Color.DarkSlateGray)
        End With
    End Sub
#End Region

    ''' <summary>
    ''' Clears temp and then inserts one row per grid row, so the report reflects only what
    ''' DGVformasi currently shows. That includes any active search filter. Cells 0, 4, 9, 5, 6 and
    ''' 7 go into temp columns a to f in that order.
    ''' </summary>
    Private Sub btnCetak_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn1.Click
        Me.Cursor = Cursors.WaitCursor

        EntryData("DELETE FROM temp")
        With DGVformasi
            prog.Visible = True
            prog.Minimum = 0
            ' The progress maximum equals the row count, so one step per insert ends the bar
            ' exactly at full.
            prog.Maximum = .Rows.Count
            prog.Value = 0
            For n = 0 To .Rows.Count - 1
                ' Each cell value has "" appended before escaping, so Nothing becomes an empty
                ' string rather than an error. Every row is a separate statement.
                EntryData("INSERT INTO temp(a,b,c,d,e,f) VALUES('" & MySqlHelper.EscapeString(.Item(0, n).Value & "") & "'," & "'" & MySqlHelper.EscapeString(.Item(4, n).Value & "") & "','" & MySqlHelper.EscapeString(.Item(9, n).Value & "") & "','" & MySqlHelper.EscapeString(.Item(5, n).Value & "") & "'," & "'" & MySqlHelper.EscapeString(.Item(6, n).Value & "") & "','" & MySqlHelper.EscapeString(.Item(7, n).Value & "") & "')")
                prog.Value += 1
            Next
        End With

        prog.Visible = False
        Me.Cursor = Cursors.Default
        frmRptFormasi.Show()
    End Sub

    ''' <summary>
    ''' Loads the quota table for the type chosen in cb0. An empty type counts as "Semua".
    ''' </summary>
    Private Sub btn0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn0.Click
        Me.Cursor = Cursors.WaitCursor

        If cb0.Text = "" Then cb0.Text = "Semua"
        ' An unfiltered type with no unit would match every unit, so the user is asked to pick a
        ' unit first and focus moves to the unit search button. Other types are loaded even when
        ' txtUnor is empty.
        If cb0.Text = "Semua" And txtUnor.Text = "" Then
            MsgBox("Silahkan tentukan unit kerja terlebih dahulu!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "PILIH UNIT KERJA")
            btnS.Focus()
        Else
            LoadFormasi(cb0.Text)
        End If


        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Runs whenever the bound current row changes the text of tBind3. Any error from the detail
    ''' load is swallowed.
    ''' </summary>
    Private Sub tBind3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tBind3.TextChanged
        Try
            Call LoadDetil(tBind0.Text, tBind1.Text, tBind2.Text)
        Catch ex As Exception

        End Try
    End Sub

#Region "Pencarian"

    ''' <summary>
    ''' Only one search box applies at a time, because each handler replaces the whole filter.
    ''' Emptying either box removes all filtering. txt0 filters on column i; its text goes through
    ''' LikeText and is wrapped in % for a contains match.
    ''' </summary>
    Private Sub txt0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt0.TextChanged
        If txt0.Text = "" Then
            sFormasi.Filter = ""
            Exit Sub
        End If
        sFormasi.Filter = "i like '%" & LikeText(txt0.Text) & "%'"

    End Sub

    ''' <summary>
    ''' Same as txt0, but it matches on column e.
    ''' </summary>
    Private Sub txt1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt1.TextChanged
        If txt1.Text = "" Then
            sFormasi.Filter = ""
            Exit Sub
        End If
        sFormasi.Filter = "e like '%" & LikeText(txt1.Text) & "%'"
    End Sub
#End Region

    ''' <summary>
    ''' A pTool width of 40 acts as the collapsed flag for the side menu, and the arrow image is
    ''' chosen by that width. The old image is disposed before it is replaced.
    ''' </summary>
    Private Sub picRepa_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picRepa.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If pTool.Width = 40 Then
            If picRepa.Image IsNot Nothing Then picRepa.Image.Dispose()
            picRepa.Image = CType(RM.GetObject("BlueDownArrow"), System.Drawing.Bitmap)
        Else
            If picRepa.Image IsNot Nothing Then picRepa.Image.Dispose()
            picRepa.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Bitmap)
        End If

    End Sub

    Private Sub picRepa_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picRepa.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If pTool.Width = 40 Then
            If picRepa.Image IsNot Nothing Then picRepa.Image.Dispose()
            picRepa.Image = CType(RM.GetObject("BlueDownArrowTua"), System.Drawing.Bitmap)
        Else
            If picRepa.Image IsNot Nothing Then picRepa.Image.Dispose()
            picRepa.Image = CType(RM.GetObject("BlueRightArrowTua"), System.Drawing.Bitmap)
        End If
    End Sub

    ''' <summary>
    ''' Toggles the side menu between 40 and 160 pixels wide. On expanding, the panel of menu labels
    ''' is shown and every label is widened to 160 to fill it. On collapsing, the label panel is
    ''' hidden.
    ''' </summary>
    Private Sub picRepa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picRepa.Click
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If pTool.Width = 40 Then
            pTool.Width = 160
            If picRepa.Image IsNot Nothing Then picRepa.Image.Dispose()
            picRepa.Image = CType(RM.GetObject("BlueDownArrow"), System.Drawing.Bitmap)
            pMenulbl.Visible = True
            pMenulbl.Width = 160
            lblm1.Width = pMenulbl.Width
            lblm2.Width = pMenulbl.Width
            lblm3.Width = pMenulbl.Width
            lblm4.Width = pMenulbl.Width
            lblm5.Width = pMenulbl.Width
        Else
            pTool.Width = 40
            pMenulbl.Visible = False
            If picRepa.Image IsNot Nothing Then picRepa.Image.Dispose()
            picRepa.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Bitmap)
        End If
    End Sub

    ''' <summary>
    ''' Starts with the side menu collapsed and the unit taken from Pengguna(4). The unit search
    ''' button is shown only when permission code 0401 is granted. The job type defaults to "Semua".
    ''' </summary>
    Private Sub frm34_Sirepa_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pTool.Width = 40
        pMenulbl.Visible = False
        picRepa.Width = 40
        picRepa.Height = 40
        Panel3.Height = 40
        txtUnor.Text = Pengguna(4)
        lblUnor.Text = Pengguna(7)

        If CekOtoritas(Pengguna(1), "0401") = False Then btnS.Visible = False

        cb0.Text = "Semua"
    End Sub
    ''' <summary>
    ''' Sets the shared Jendela and Cari values before showing the search form, then hides this form
    ''' rather than closing it, so its state remains when it is shown again.
    ''' </summary>
    Private Sub btnSpeg0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnS.Click
        Jendela = "sirepa"
        Cari = "02"
        frmBantu.Show()
        Me.Visible = False
    End Sub

    Private Sub pFormasi_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles pFormasi.Resize
        SetGridPos(pFormasi, DGVformasi)

    End Sub


    ''' <summary>
    ''' Columns(4) raises an exception while the detail grid has fewer than five columns, for
    ''' example before the first detail load. The Try ignores that case.
    ''' </summary>
    Private Sub Panel2_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel2.Resize
        SetGridPos(Panel2, DGVdetil)
        Try
            DGVdetil.Columns(4).Width = DGVdetil.Width - 380
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Each menu label uses three colours: a base colour on leave, DarkCyan while hovered and
    ''' CadetBlue while pressed.
    ''' </summary>
    Private Sub lblm1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblm1.MouseLeave
        lblm1.BackColor = Color.FromArgb(60, 101, 101)
    End Sub

    Private Sub lblm1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblm1.MouseMove
        lblm1.BackColor = Color.DarkCyan
    End Sub

    Private Sub lblm1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblm1.MouseDown
        lblm1.BackColor = Color.CadetBlue
    End Sub

    Private Sub lblm2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblm2.MouseLeave
        lblm2.BackColor = Color.FromArgb(60, 101, 101)
    End Sub
    Private Sub lblm2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblm2.MouseMove
        lblm2.BackColor = Color.DarkCyan
    End Sub

    Private Sub lblm2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblm2.MouseDown
        lblm2.BackColor = Color.CadetBlue
    End Sub

    Private Sub lblm3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblm3.MouseLeave
        lblm3.BackColor = Color.FromArgb(60, 101, 101)
    End Sub
    Private Sub lblm3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblm3.MouseMove
        lblm3.BackColor = Color.DarkCyan
    End Sub

    Private Sub lblm3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblm3.MouseDown
        lblm3.BackColor = Color.CadetBlue
    End Sub

    Private Sub lblm4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblm4.MouseLeave
        lblm4.BackColor = Color.FromArgb(60, 101, 101)
    End Sub
    Private Sub lblm4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblm4.MouseMove
        lblm4.BackColor = Color.DarkCyan
    End Sub

    Private Sub lblm4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblm4.MouseDown
        lblm4.BackColor = Color.CadetBlue
    End Sub

    Private Sub lblm5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblm5.MouseLeave
        lblm5.BackColor = Color.FromArgb(60, 101, 101)
    End Sub
    Private Sub lblm5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblm5.MouseMove
        lblm5.BackColor = Color.DarkCyan
    End Sub

    Private Sub lblm5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblm5.MouseDown
        lblm5.BackColor = Color.CadetBlue
    End Sub

    ''' <summary>
    ''' tD0 holds the selected employee's bound column c. Every row change passes it to SetFoto,
    ''' which loads the picture into pic.
    ''' </summary>
    Private Sub tD0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tD0.TextChanged
        SetFoto(tD0.Text, pic)
    End Sub

    ''' <summary>
    ''' Each menu label checks its own permission code (0401 to 0405) before opening its form. This
    ''' form is hidden, not closed, so returning to it keeps its loaded data.
    ''' </summary>
    Private Sub lblm1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblm1.Click
        If CekOtoritas(Pengguna(1), "0401") Then
            frm61_Formasi.Show()
            Me.Visible = False
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub lblm2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblm2.Click
        If CekOtoritas(Pengguna(1), "0402") Then
            frm62_Sekolah.Show()
            Me.Visible = False
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub lblm3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblm3.Click
        If CekOtoritas(Pengguna(1), "0403") Then
            frm63_Kurikulum.Show()
            Me.Visible = False
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub lblm4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblm4.Click
        If CekOtoritas(Pengguna(1), "0404") Then
            frm64_TgsGuru.Show()
            Me.Visible = False
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub lblm5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblm5.Click
        If CekOtoritas(Pengguna(1), "0405") Then
            frm65_FormasiGuru.Show()
            Me.Visible = False
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan", MsgBoxStyle.Information)
        End If
    End Sub


End Class
