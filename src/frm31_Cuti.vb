' Lists leave requests from mts_cuti for one year and one leave type, shows them in a borderless
' WinForms window, and moves them through status values with UPDATE statements. LoadData runs the
' query, and setBinding ties the result to the grid and the detail text boxes through one shared
' BindingSource. Each button handler writes its change and then calls LoadData again, so the grid
' always shows what the database now holds. Bsf stays Nothing until the first LoadData, and the
' combo and year handlers test it to ignore events raised while Load is still setting up. Printing
' puts one row in mtsct and mail-merges it in Word; two other actions fill Excel templates from
' the grid rows.
Imports System.Reflection
Imports System.Resources
Imports Microsoft.Office.Interop
Public Class frm31_Cuti
    ''' <summary>
    ''' Result of the last LoadData query. Each load replaces it with a new table, and the
    ''' BindingSource, grid and detail bindings all read from it.
    ''' </summary>
    Dim tLayanan As DataTable
    ''' <summary>
    ''' Lookup tables for the status and leave-type combos. setCombo fills them once, and their
    ''' columns a and b become ValueMember and DisplayMember.
    ''' </summary>
    Dim tStat, tJen As New DataTable
    ''' <summary>
    ''' Shared by the grid, the detail bindings and the name filter. It stays Nothing until the
    ''' first LoadData, and several handlers test it to skip reloading during form load.
    ''' </summary>
    Dim Bsf As BindingSource
    Dim ax As Color = Color.Orange
    Dim ay As Color = Color.Chartreuse
    Dim bx As Color = Color.WhiteSmoke
    Dim RM As ResourceManager
    ''' <summary>
    ''' Adds the CS_NOCLOSE class style to the window class, which disables Close on the window
    ''' menu. The form is then left through the handlers below that call Me.Close.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Const CS_NOCLOSE As Integer = &H200
            Dim cp As CreateParams = MyBase.CreateParams()
            cp.ClassStyle = cp.ClassStyle Or CS_NOCLOSE
            Return cp
        End Get
    End Property
    ''' <summary>
    ''' Only compared with Maximized while dragging; in that state a drag does not move the form.
    ''' </summary>
    Private m_WindowState As FormWindowState = FormWindowState.Normal
    ''' <summary>
    ''' Set between MouseDown and MouseUp on pTop. MouseMove moves the form only while it is set.
    ''' </summary>
    Private m_MousePressed As Boolean
    ''' <summary>
    ''' Last pointer position in screen coordinates, so each move is applied as a change from the
    ''' previous event.
    ''' </summary>
    Private m_OldX As Integer
    Private m_OldY As Integer

#Region "Moving Border Less Form With Mouse"

    Private Sub pTop_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles pTop.MouseDown

        ' Uses screen coordinates because the form itself moves during the drag, and client
        ' coordinates would shift with it.
        Dim ptMousePos As Point = Me.PointToScreen(e.Location)
        m_OldX = ptMousePos.X
        m_OldY = ptMousePos.Y
        m_MousePressed = True
    End Sub

    Private Sub pTop_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles pTop.MouseMove

        Dim tX As Integer = 0
        Dim tY As Integer = 0
        If m_MousePressed Then
            If m_WindowState <> FormWindowState.Maximized Then
                Dim ptMousePos As Point = Me.PointToScreen(e.Location)
                ' Example: the press was at screen (100,200) and the pointer is now at (110,195),
                ' so the form shifts by (10,-5) and the stored point becomes (110,195).
                tX = ptMousePos.X - m_OldX
                tY = ptMousePos.Y - m_OldY
                Me.Location = New Point(Me.Location.X + tX, Me.Location.Y + tY)
                m_OldX = ptMousePos.X
                m_OldY = ptMousePos.Y
            End If
        End If
    End Sub

    Private Sub ptop_MouseUp(ByVal sender As Object, e As MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub

#End Region

    Private Function EscSql(ByVal s As String) As String
        ' Doubles each single quote so the value stays inside a quoted SQL literal. For example,
        ' O'Neil becomes O''Neil.
        Return Replace(s, "'", "''")
    End Function

    Private Sub PicX_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PicX.MouseDown
        ' Creates a new ResourceManager on each event, reading the project's Resources from this
        ' assembly. The previous image is disposed before it is replaced.
        RM = New ResourceManager("SIPINTER.Resources", Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowBlack")
    End Sub
    ''' <summary>
    ''' MouseMove fires on every pointer move, so the gray arrow is loaded again on each move while
    ''' the pointer hovers. The black arrow from MouseDown lasts only until the next move or leave.
    ''' </summary>
    Private Sub PicX_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PicX.MouseMove
        RM = New ResourceManager("SIPINTER.Resources", Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowGray")
    End Sub
    Private Sub PicX_MouseLeave(sender As Object, e As System.EventArgs) Handles PicX.MouseLeave
        RM = New ResourceManager("SIPINTER.Resources", Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowWhite")
    End Sub
    ''' <summary>
    ''' Shows and enables the menu form before closing this one, then gives it focus, so the user
    ''' always has a window to return to.
    ''' </summary>
    Private Sub PicX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicX.Click
        frm0_menu.Visible = True
        frm0_menu.Enabled = True
        Me.Close()
        frm0_menu.Focus()

    End Sub
    ''' <summary>
    ''' Builds the grid for year xTh, the leave type in cB0 and the status in cBu. Only rows with
    ''' mcuti_stat above 1 are selected. The columns are aliased a to r in select order, so grid
    ''' index 0 is a (mcuti_id) and index 17 is r (mcuti_gol). The rest of the form depends on these
    ''' aliases and positions.
    ''' </summary>
    Public Sub LoadData(xTh As String)
        ' Unbinds and clears the grid first, so the generated columns and the added chk column
        ' from the previous load are not left beside the new ones.
        myGrd.DataSource = Nothing
        myGrd.Refresh()
        myGrd.Columns.Clear()
        myGrd.Rows.Clear()
        tLayanan = New DataTable
        Dim sSqlS As String = ""
        ' With "Semua" the status condition is dropped and every status above 1 is listed. Any
        ' other text must equal a stat_nam value. The year is compared as a quoted string against
        ' EXTRACT(YEAR ...).
        If cBu.Text = "Semua" Then
            sSqlS = "SELECT a.mcuti_id as a,a.mcuti_nip as b,a.mcuti_nama as c,a.mcuti_unor as d,a.mcuti_jenis as e,b.cuti_jenis as f,a.mcuti_stat as g, d.stat_nam as h, a.mcuti_jab as i, a.mcuti_nosurat as j, a.mcuti_tglsrt as k, a.mcuti_jml as l,a.mcuti_tglawl as m, a.mcuti_tglakh as n, a.mcuti_noambil as o, a.mcuti_tglambil as p, a.mcuti_nipambil as q,a.mcuti_gol as r FROM mts_cuti a, mts_refcuti b, mts_stat d WHERE a.mcuti_jenis = b.cuti_id AND a.mcuti_stat = d.stat_id AND a.mcuti_stat > 1 AND EXTRACT(YEAR from mcuti_tglawl) = '" & EscSql(xTh) & "' AND b.cuti_jenis = '" & EscSql(cB0.Text) & "' " &
                "ORDER BY mcuti_stat DESC, mcuti_jenis DESC,mcuti_tglsrt"
        Else
            sSqlS = "SELECT a.mcuti_id as a,a.mcuti_nip as b,a.mcuti_nama as c,a.mcuti_unor as d,a.mcuti_jenis as e,b.cuti_jenis as f,a.mcuti_stat as g, d.stat_nam as h, a.mcuti_jab as i, a.mcuti_nosurat as j, a.mcuti_tglsrt as k, a.mcuti_jml as l,a.mcuti_tglawl as m, a.mcuti_tglakh as n, a.mcuti_noambil as o, a.mcuti_tglambil as p, a.mcuti_nipambil as q,a.mcuti_gol as r FROM mts_cuti a, mts_refcuti b, mts_stat d WHERE a.mcuti_jenis = b.cuti_id AND a.mcuti_stat = d.stat_id AND a.mcuti_stat > 1 AND EXTRACT(YEAR from mcuti_tglawl) = '" & EscSql(xTh) & "' AND b.cuti_jenis = '" & EscSql(cB0.Text) & "' AND d.stat_nam = '" & EscSql(cBu.Text) & "' " &
                "ORDER BY mcuti_stat DESC, mcuti_jenis DESC,mcuti_tglsrt"
        End If
        ' SetTabelPG gets the new empty table and the query. The row count read right after
        ' decides whether bindings are attached.
        SetTabelPG(tLayanan, sSqlS)

        If tLayanan.Rows.Count <> 0 Then
            Bsf = New BindingSource
            setBinding(True)
            ' RowCount is read after setBinding has bound the grid, so it counts the rows just
            ' loaded.
            lblCuti.Text = "Jumlah data dalam tabel : " & myGrd.RowCount
        Else
            ' A new BindingSource is made on both paths, so Bsf is never Nothing after any load.
            ' The handlers rely on this.
            Bsf = New BindingSource
            setBinding(False)
            lblCuti.Text = "Jumlah data dalam tabel : 0"
        End If
    End Sub
    ''' <summary>
    ''' Rebinds every detail control to Bsf. Nyambung False leaves the grid and the controls
    ''' unbound, which is how an empty result clears them.
    ''' </summary>
    Private Sub setBinding(Nyambung As Boolean)
        ' Existing bindings must be removed first, because adding a second Text binding to the
        ' same control throws an exception.
        t0.DataBindings.Clear()
        t1.DataBindings.Clear()
        t2.DataBindings.Clear()
        t3.DataBindings.Clear()
        TxStat.DataBindings.Clear()
        txtJenis.DataBindings.Clear()
        tU2.DataBindings.Clear()
        tU4.DataBindings.Clear()
        tU6.DataBindings.Clear()
        dtU2.DataBindings.Clear()
        dtU3.DataBindings.Clear()
        dtU4.DataBindings.Clear()
        dtU5.DataBindings.Clear()
        Bsf.DataSource = Nothing
        myGrd.DataSource = Nothing

        If Nyambung = True Then
            Bsf.DataSource = tLayanan
            myGrd.DataSource = Bsf
            ' Each control follows the current row by alias: t0 gets a (id), t3 gets b (NIP),
            ' TxStat gets g (status number), txtJenis gets f (type name), and dtU3 gets p (pick-up
            ' date). The handlers read these controls as the values of the selected row.
            t0.DataBindings.Add(New Binding("Text", Bsf, "a", True))
            t1.DataBindings.Add(New Binding("Text", Bsf, "c", True))
            t3.DataBindings.Add(New Binding("Text", Bsf, "b", True))
            t2.DataBindings.Add(New Binding("Text", Bsf, "d", True))
            TxStat.DataBindings.Add(New Binding("Text", Bsf, "g", True))
            txtJenis.DataBindings.Add(New Binding("Text", Bsf, "f", True))
            tU2.DataBindings.Add(New Binding("Text", Bsf, "j", True))

            dtU2.DataBindings.Add(New Binding("Text", Bsf, "k", True))
            tU4.DataBindings.Add(New Binding("Text", Bsf, "l", True))
            dtU3.DataBindings.Add(New Binding("Text", Bsf, "p", True))
            dtU4.DataBindings.Add(New Binding("Text", Bsf, "m", True))
            dtU5.DataBindings.Add(New Binding("Text", Bsf, "n", True))
            tU6.DataBindings.Add(New Binding("Text", Bsf, "o", True))
            ' Must run after the grid is bound, because it styles the generated columns by index.
            MyHeader()
        End If

    End Sub
    ''' <summary>
    ''' Sets the headers and widths by position on the 18 query columns. Hidden columns are 0 (id),
    ''' 4 (type id), 6 (status id), 8 (mcuti_jab) and 13 (end date).
    ''' </summary>
    Private Sub MyHeader()
        Dim cms As New DataGridViewCheckBoxColumn
        With myGrd
            ' Added after the 18 generated columns, so the checkbox column is last. Elsewhere it
            ' is addressed only by its name, chk.
            .Columns.Add(cms)
            cms.Width = 50
            cms.HeaderText = "Pilih"
            cms.Name = "chk"
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "NIP"
            .Columns(1).Width = 120
            .Columns(2).HeaderText = "NAMA"
            .Columns(2).Width = 180
            .Columns(3).HeaderText = "UNIT KERJA"
            .Columns(3).Width = 180
            .Columns(4).Visible = False
            .Columns(5).HeaderText = "JENIS"
            .Columns(5).Width = 100
            .Columns(6).Visible = False
            .Columns(7).HeaderText = "STATUS USULAN"
            .Columns(7).Width = 120
            .Columns(8).Visible = False
            .Columns(9).HeaderText = "NO SURAT"
            .Columns(9).Width = 90
            .Columns(10).HeaderText = "TANGGAL"
            .Columns(10).Width = 65
            .Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(11).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(12).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(13).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(14).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(15).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(11).HeaderText = "JML"
            .Columns(11).Width = 30
            .Columns(12).HeaderText = "MULAI"
            .Columns(12).Width = 65
            .Columns(13).HeaderText = "SAMPAI"
            .Columns(13).Width = 65
            .Columns(13).Visible = False
            .Columns(14).HeaderText = "NO AMBIL"
            .Columns(14).Width = 60
            .Columns(15).HeaderText = "TGL AMBIL"
            .Columns(15).Width = 65
            .Columns(16).HeaderText = "NIP PENGAMBIL"
            .Columns(16).Width = 80
            .Columns(17).Width = 80
            .Columns(17).HeaderText = "PANGKAT"
            ' Makes the 18 data columns read-only, so chk is the only cell the user can edit.
            For i As Integer = 0 To 17
                .Columns(i).ReadOnly = True
            Next
        End With
    End Sub
    Private Sub frm31_Cuti_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cmbTh.Text = Year(Now())
        ' setCombo and the SelectedIndex assignments raise SelectedIndexChanged, but Bsf is still
        ' Nothing at this point, so those handlers do nothing. LoadData then runs once with the
        ' final selections.
        setCombo()
        ' Index 1 is the second row of mts_stat in stat_id order, and index 0 is the first leave
        ' type.
        cBu.SelectedIndex = 1
        cB0.SelectedIndex = 0
        LoadData(cmbTh.Text)
        GridColor(myGrd, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
        ' Starts with the pick-up panel collapsed.
        AturLayanan(0)
    End Sub
    Public Sub setCombo()
        ' Binding DataSource before ValueMember and DisplayMember uses the aliases a (id) and b
        ' (name). cBu.SelectedValue is therefore a stat_id, and chkAll_CheckedChanged tests that
        ' value.
        SetTabelPG(tStat, "SELECT stat_id as a,stat_nam as b FROM mts_stat ORDER BY stat_id")
        cBu.DataSource = tStat
        cBu.ValueMember = "a"
        cBu.DisplayMember = "b"

        SetTabelPG(tJen, "SELECT cuti_id as a,cuti_jenis as b FROM mts_refcuti ORDER BY cuti_id")
        cB0.DataSource = tJen
        cB0.ValueMember = "a"
        cB0.DisplayMember = "b"
    End Sub

    Private Sub cBu_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cBu.SelectedIndexChanged
        ' Skipped during form load, while Bsf is still Nothing. After that, each status change
        ' reloads the grid and colours it again.
        If Bsf IsNot Nothing Then
            LoadData(cmbTh.Text)
            GridColor(myGrd, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
        End If
    End Sub
    Private Sub cB0_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cB0.SelectedIndexChanged
        If Bsf IsNot Nothing Then
            LoadData(cmbTh.Text)
            GridColor(myGrd, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
        End If
    End Sub
    Private Sub btnTampil_Click(sender As Object, e As EventArgs) Handles btnTampil.Click
        ' If an item with that text exists, selecting it can raise cBu_SelectedIndexChanged and
        ' reload once before this explicit load.
        cBu.Text = "Semua"
        LoadData(cmbTh.Text)
    End Sub

    Private Sub btnSimpan_Click(sender As Object, e As EventArgs) Handles btnSimpan.Click
        ' After confirmation, writes the letter number from tU2 and the date from dtU2 to the row
        ' whose id t0 shows. It sets status 3 and stamps the user and today's date as yyyy-MM-dd.
        If MsgBox("Anda akan mengisi a/n " + t1.Text + " dengan nomor: " + tU2.Text, vbQuestion + vbYesNo, "KONFIRMASI PERUBAHAN USULAN") = vbYes Then
            Eksekusi("UPDATE mts_cuti SET " &
                     "mcuti_nosurat = '" & EscSql(tU2.Text) & "', " &
                     "mcuti_tglsrt = '" & Format(dtU2.Value, "yyyy-MM-dd") & "', " &
                     "mcuti_stat = 3, " &
                     "mcuti_updtby = '" & Pengguna(1) & "', " &
                     "mcuti_updtdt = '" & Format(Now(), "yyyy-MM-dd") & "' " &
                     " WHERE mcuti_id = " & t0.Text)

            ' Reloads so the grid shows the new status. With a status filter in cBu, the row may
            ' drop out of the list.
            LoadData(cmbTh.Text)
            myGrd.DataSource = Bsf
        End If
    End Sub
    Private Sub btnU5_Click(sender As Object, e As EventArgs) Handles btnTMS.Click
        ' TxStat holds the mcuti_stat of the current row. At 4 the button offers to set the row
        ' back to 2; at any other value it offers to set 4.
        If TxStat.Text = "4" Then
            If MsgBox("Apakah anda akan menset ulang data ini ?", vbQuestion + vbYesNo, "RESET?") = vbYes Then
                Eksekusi("UPDATE mts_cuti SET " &
                        "mcuti_stat = 2, " &
                        "mcuti_updtby = '" & Pengguna(1) & "', " &
                        "mcuti_updtdt = '" & Format(Now(), "yyyy-MM-dd") & "' " &
                        " WHERE mcuti_id = " & t0.Text)
            End If
        Else
            If MsgBox("Apakah data ini tidak memenuhi syarat ?", vbQuestion + vbYesNo, "TMS?") = vbYes Then
                Eksekusi("UPDATE mts_cuti SET " &
                        "mcuti_stat = 4, " &
                        "mcuti_updtby = '" & Pengguna(1) & "', " &
                        "mcuti_updtdt = '" & Format(Now(), "yyyy-MM-dd") & "' " &
                        " WHERE mcuti_id = " & t0.Text)
            End If
        End If
        ' Reloads even when the user answers No, so the grid is refreshed on both paths.
        LoadData(cmbTh.Text)
        myGrd.DataSource = Bsf
        GridColor(myGrd, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
    End Sub
    Private Sub btnCetak_Click(sender As Object, e As EventArgs) Handles btnCetak.Click
        ' Only rows at status 3 or 5 can produce the merged letter.
        If TxStat.Text = "3" Or TxStat.Text = "5" Then
            InsertMdb()
        Else
            MsgBox("Data yang dapat dicetak hanya yang sudah selesai !", vbInformation, "CEK STATUS")
        End If
    End Sub
    ''' <summary>
    ''' Sets status 5 on the checked rows. The gate reads TxStat, which follows the current row
    ''' only; the loop then acts on the checked rows.
    ''' </summary>
    Private Sub btnSelesai_Click(sender As Object, e As EventArgs) Handles btnSelesai.Click
        If TxStat.Text = "3" Then
            With myGrd
                Dim cnt As Integer = 0
                ' First pass only counts checked rows for the confirmation text.
                For i As Integer = 0 To .RowCount - 1
                    If .Item("chk", i).Value = True Then
                        cnt += 1
                    End If
                Next
                If MsgBox("Sejumlah " & cnt & " telah selesai?", vbQuestion + vbYesNo, "KONFIRMASI SELESAI") = vbYes Then
                    Cursor = Cursors.WaitCursor
                    cnt = 0
                    For i As Integer = 0 To .RowCount - 1
                        ' A checked row is written only when its letter number j is not empty. For
                        ' example, with 4 rows checked and one blank j, the prompt says 4 and the
                        ' result message says 3.
                        If .Item("chk", i).Value = True And .Item("j", i).Value.ToString <> "" Then
                            ' The letter number and date come from the grid cells j and k of that
                            ' row, not from the detail controls. Item(0, i) is column a, the id.
                            Eksekusi("UPDATE mts_cuti SET " &
                                     "mcuti_nosurat = '" & EscSql(.Item("j", i).Value.ToString()) & "', " &
                                     "mcuti_tglsrt = '" & Format(CDate(.Item("k", i).Value), "yyyy-MM-dd") & "', " &
                                     "mcuti_stat = 5, " &
                                     "mcuti_updtby = '" & Pengguna(1) & "', " &
                                     "mcuti_updtdt = '" & Format(Now(), "yyyy-MM-dd") & "' " &
                                     " WHERE mcuti_id = " & .Item(0, i).Value)
                            cnt += 1
                        End If
                    Next
                    MsgBox("Data selesai tersimpan sejumlah " & cnt, vbInformation, "BERHASIL MENYIMPAN")
                    LoadData(cmbTh.Text)
                    myGrd.DataSource = Bsf
                    GridColor(myGrd, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
                End If
            End With
        ElseIf TxStat.Text = "4" Then
            MsgBox("Maaf data TMS silahkan proses ulang!", vbExclamation, "OPERASI GAGAL TMS")
            tU2.Focus()
        Else
            MsgBox("Maaf data sudah diproses!", vbExclamation, "OPERASI GAGAL")
            tU2.Focus()
        End If
        ' Runs on every path through the handler, including the two refusal branches.
        Cursor = Cursors.Default
    End Sub
    Private Sub txtNama_TextChanged(sender As Object, e As EventArgs) Handles txtNama.TextChanged
        If txtNama.Text <> "" Then
            ' Filters Bsf on the name column c with a LIKE pattern around the processed text.
            ' Clearing the box removes the filter. Bsf must already exist, which holds after form
            ' load.
            Bsf.Filter = "c LIKE '%" & LikeText(txtNama.Text) & "%'"
        Else
            Bsf.Filter = ""
        End If
        myGrd.DataSource = Bsf
        GridColor(myGrd, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
    End Sub
    Private Sub btnExcel_Click(sender As Object, e As EventArgs) Handles btnExcel.Click
        ExpExcl()
    End Sub
    Private Sub cmbTh_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbTh.SelectedIndexChanged
        If Bsf IsNot Nothing Then
            LoadData(cmbTh.Text)
            ' Resetting the combos raises their own handlers whenever the index really changes,
            ' and each handler loads again with the new selection.
            cBu.SelectedIndex = 1
            cB0.SelectedIndex = 0
            ' Then limits the rows to the selected type name f and status name h on the
            ' BindingSource.
            Bsf.Filter = "f = '" + EscSql(cB0.Text) + "' AND h = '" & EscSql(cBu.Text) & "'"
            GridColor(myGrd, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
            AturLayanan(0)
        End If
    End Sub
    ''' <summary>
    ''' Cases 0 and 1 collapse pAmbil to height 10 and hide it. Case 2 shows it at height 130 and
    ''' paints L2 red.
    ''' </summary>
    Private Sub AturLayanan(xL As Integer)
        Select Case xL
            Case 0
                L2.BackColor = Color.WhiteSmoke
                L2.ForeColor = Color.Black
                pAmbil.Visible = False
                pAmbil.Height = 10

            Case 1
                L2.BackColor = Color.WhiteSmoke
                L2.ForeColor = Color.Black
                pAmbil.Visible = False
                pAmbil.Height = 10
            Case 2
                L2.BackColor = Color.FromArgb(252, 102, 104)
                L2.ForeColor = Color.Black
                pAmbil.Visible = True
                pAmbil.Height = 130
        End Select
    End Sub
    Private Sub L2_Click(sender As Object, e As EventArgs) Handles L2.Click
        ' The red back colour of L2 serves as the open or closed state, so clicking toggles
        ' between cases 0 and 2.
        If L2.BackColor = Color.FromArgb(252, 102, 104) Then
            AturLayanan(0)
        Else
            AturLayanan(2)
        End If

    End Sub

    ''' <summary>
    ''' Enter and leave both swap the fore colour, so leaving restores the colour that entering
    ''' changed.
    ''' </summary>
    Private Sub L2_MouseEnter(sender As Object, e As EventArgs) Handles L2.MouseEnter
        If L2.ForeColor = Color.Black Then
            L2.ForeColor = Color.White
        Else
            L2.ForeColor = Color.Black
        End If
    End Sub

    Private Sub L2_MouseLeave(sender As Object, e As EventArgs) Handles L2.MouseLeave
        If L2.ForeColor = Color.Black Then
            L2.ForeColor = Color.White
        Else
            L2.ForeColor = Color.Black
        End If
    End Sub
    ''' <summary>
    ''' Records the pick-up for checked rows and sets them to status 6. It can also fill an Excel
    ''' receipt from the template.
    ''' </summary>
    Private Sub bTnAmbil1_Click(sender As Object, e As EventArgs) Handles bTnAmbil1.Click
        Cursor = Cursors.WaitCursor
        ' The pick-up NIP is taken from txtNipAmbil. When that box is empty, it falls back to t3,
        ' the NIP bound to the current row.
        Dim xNipA As String = "pengambil"
        If txtNipAmbil.Text <> "" Then
            xNipA = txtNipAmbil.Text
        Else
            xNipA = t3.Text
        End If
        ' Requires status 5 on the current row and a pick-up number in tU6. It also requires at
        ' least one checked row before it asks for confirmation.
        If TxStat.Text = "5" Then
            If tU6.Text = "" Then
                MsgBox("Nomor pengambilan tidak boleh kosong !", vbInformation, "NOMOR AMBIL?")
                Cursor = Cursors.Default
                tU6.Focus()
                Exit Sub
            End If
            With myGrd
                Dim cnt As Integer = 0
                For i As Integer = 0 To .RowCount - 1
                    If .Item("chk", i).Value = True Then
                        cnt += 1
                    End If
                Next
                If cnt = 0 Then
                    MsgBox("Silahkan pilih ceklis yang akan diambil pada kolom pilih!", vbInformation, "PILIH DATA DULU")
                    Cursor = Cursors.Default
                    Exit Sub
                End If
                If MsgBox("Sejumlah " & cnt & " berkas akan diambil ?", vbQuestion + vbYesNo, "PROSES AMBIL BERKAS") = vbYes Then
                    ' With chkCetak checked, each checked row is written to the database and then
                    ' to the sheet in the same loop. If Excel fails partway, the rows already
                    ' written keep status 6.
                    If chkCetak.Checked = True Then
                        Dim iRow As Integer = 10
                        Dim xA, xB, xC As System.Object
                        xA = CreateObject("Excel.Application")
                        ' Opens the TandaTerima.xls template from the asset folder and fills the
                        ' BKD sheet. The header cells get the type in upper case, the number from
                        ' tU2 and the date from dtU3.
                        xB = xA.Workbooks.Open(App_Path & "\asset\TandaTerima.xls")
                        xC = xB.Worksheets("BKD")
                        xC.Cells(1, 2) = txtJenis.Text.ToUpper
                        xC.Cells(5, 4) = "Nomor: " & tU2.Text
                        xC.Cells(5, 5) = "Tanggal: " & SebutTanggal(dtU3.Value)
                        Dim no As Integer = 0
                        For i As Integer = 0 To .RowCount - 1
                            If .Item("chk", i).Value = True Then
                                no += 1
                                Eksekusi("UPDATE mts_cuti SET " &
                                         "mcuti_noambil = '" & EscSql(tU6.Text) & "', " &
                                         "mcuti_tglambil = '" & Format(dtU3.Value, "yyyy-MM-dd") & "', " &
                                         "mcuti_stat = 6, " &
                                         "mcuti_nipambil = '" & EscSql(xNipA) & "', " &
                                         "mcuti_updtby = '" & Pengguna(1) & "', " &
                                         "mcuti_updtdt = '" & Format(Now(), "yyyy-MM-dd") & "' " &
                                         " WHERE mcuti_id = '" & .Item(0, i).Value & "'")
                                ' Data rows start at row 10. The sheet columns get a running
                                ' number, the name (grid column 2), the NIP (1), the count l (11)
                                ' and the unit (3). Empty cells are skipped.
                                xC.Cells(iRow, 1) = no
                                If Not .Item(2, i).Value.ToString = "" Then
                                    xC.cells(iRow, 2) = .Item(2, i).Value
                                End If
                                If Not .Item(1, i).Value.ToString = "" Then
                                    xC.cells(iRow, 3) = .Item(1, i).Value
                                End If
                                If Not .Item(11, i).Value.ToString = "" Then
                                    xC.cells(iRow, 4) = .Item(11, i).Value
                                End If
                                If Not .Item(3, i).Value.ToString = "" Then
                                    xC.cells(iRow, 5) = .Item(3, i).Value
                                End If
                                iRow += 1
                            End If
                        Next
                        ' After the loop, iRow is one past the last data row. For example, 3
                        ' checked rows fill rows 10 to 12, so the range is "A10:E12".
                        Dim rg As String = "A10:E" & (iRow - 1)
                        xC.Range(rg).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeTop).LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
                        xC.Range(rg).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeBottom).LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
                        xC.Range(rg).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlInsideHorizontal).LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
                        xC.Range(rg).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlInsideVertical).LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
                        xC.Range(rg).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeLeft).LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
                        xC.Range(rg).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeRight).LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
                        ' Continuing that example, iRow is 13, so the place and date line goes to
                        ' row 15 and the signature label to row 16, in column E.
                        xC.Cells(iRow + 2, 5) = "Sukamaju, " & SebutTanggal(Now)
                        xC.Cells(iRow + 3, 5) = "yang mengambil,"
                        Dim myPath As String = "C:\"
                        Dim FileName As String = "Book1"

                        Using mysaveFileDialog As New SaveFileDialog()
                            mysaveFileDialog.InitialDirectory = myPath
                            mysaveFileDialog.Title = "Save As"
                            mysaveFileDialog.OverwritePrompt = True
                            mysaveFileDialog.FileName = FileName
                            mysaveFileDialog.DefaultExt = ".xls"
                            mysaveFileDialog.Filter = "Excel Workbook(*.xls)|"
                            mysaveFileDialog.AddExtension = True
                            ' Saves only when the user confirms the dialog. Either way the
                            ' workbook stays open and Excel is made visible, so the user can keep
                            ' working in it.
                            If mysaveFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                                xB.SaveAs(mysaveFileDialog.FileName)
                            End If
                        End Using

                        xA.Visible = True
                    Else
                        ' Without printing, only the UPDATE runs for each checked row.
                        For i As Integer = 0 To .RowCount - 1
                            If .Item("chk", i).Value = True Then
                                Eksekusi("UPDATE mts_cuti SET " &
                                         "mcuti_noambil = '" & EscSql(tU6.Text) & "', " &
                                         "mcuti_tglambil = '" & Format(dtU3.Value, "yyyy-MM-dd") & "', " &
                                         "mcuti_stat = 6, " &
                                         "mcuti_nipambil = '" & EscSql(xNipA) & "', " &
                                         "mcuti_updtby = '" & Pengguna(1) & "', " &
                                         "mcuti_updtdt = '" & Format(Now(), "yyyy-MM-dd") & "' " &
                                         " WHERE mcuti_id = '" & .Item(0, i).Value & "'")

                            End If
                        Next
                    End If
                Else
                    Cursor = Cursors.Default
                    Exit Sub
                End If
            End With
            ' Reloads only after a confirmed run. Answering No exits earlier, without a reload.
            LoadData(cmbTh.Text)
            ' Clearing the name box raises txtNama_TextChanged, which removes the Bsf filter.
            txtNama.Text = ""
            GridColor(myGrd, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
        Else
            MsgBox("Maaf data belum selesai / sudah diambil", MsgBoxStyle.Critical, "OPERASI GAGAL")
            Cursor = Cursors.Default
        End If
        Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Puts one row of the current record in mtsct and merges it into the Word letter for the
    ''' selected type.
    ''' </summary>
    Private Sub InsertMdb()
        ' The staging table is emptied before the check on t3. Even an early exit leaves mtsct
        ' empty, and the merge source never holds more than one row.
        EntryData("DELETE FROM mtsct")
        If t3.Text = "" Then
            MsgBox("Silahkan pilih data pada tabel !", vbInformation, "DATA?")
            Exit Sub
        End If
        Dim tDataCuti As New DataTable
        Dim sSqlC As String = ""
        ' Cuti Besar joins the template on temb_idinsduk; the other types join on temb_id2.
        ' txtJenis matches cB0 here, because LoadData selects only rows whose type name equals
        ' cB0.Text.
        If txtJenis.Text = "Cuti Besar" Then
            sSqlC = "SELECT b.pns_pnsnip,a.temb_1,a.temb_2,a.temb_3,a.temb_4,a.temb_5,a.temb_6,a.temb_7 " &
                    "FROM mts_temb a, dbpns b, refunkerdetil d " &
                    "WHERE b.pns_unitor = d.kdunker AND a.temb_idinsduk = d.kdinsduk " &
                    "AND b.pns_pnsnip = '" & EscSql(t3.Text) & "'"
        Else
            sSqlC = "SELECT b.pns_pnsnip,a.temb_1,a.temb_2,a.temb_3,a.temb_4,a.temb_5,a.temb_6,a.temb_7 " &
                    "FROM mts_temb a, dbpns b, refunkerdetil d " &
                    "WHERE b.pns_unitor = d.kdunker AND a.temb_id2 = d.kdinsduk " &
                    "AND b.pns_pnsnip = '" & EscSql(t3.Text) & "'"
        End If

        SetTabel(tDataCuti, sSqlC, "delapan")
        ' Without a template row for the employee's unit, nothing is merged. Only Rows(0) is used
        ' when several rows match.
        If tDataCuti.Rows.Count = 0 Then
            MsgBox("Template surat untuk unit kerja ini tidak ditemukan !", vbInformation, "DATA?")
            Exit Sub
        End If

        ' The grid values come from the current row. The text boxes show that same row through the
        ' bindings, so the inserted fields all belong to one record.
        With myGrd
            Dim xRow As Integer = .CurrentRow.Index
            ' Builds the single staging row for the mail merge from the current grid row. The
            ' fields are indexed by position: 17 pangkat, 8 jabatan, 3 unit, 12 start, 13 end, 11
            ' day count and 10 letter date. ct_jmlhr holds the count followed by its wording in
            ' brackets, for example 12 becomes "12 (" & LCase(Trim(Terbilang(12))) & ")". Commas
            ' in temb_1 to temb_6 become semicolons. In temb_3 to temb_7, "Ybs" becomes "Ybs.
            ' (name)".
            EntryData("INSERT INTO mtsct(ct_barcode,ct_no,ct_nama,ct_nip,ct_pangkat,ct_jab,ct_unor,ct_mulai,ct_sampai,ct_jmlhr,ct_tgl,ct_tmb1,ct_tmb2,ct_tmb3,ct_tmb4,ct_tmb5,ct_tmb6,ct_tmb7) VALUES('" & EscSql(t3.Text) & "','" & EscSql(tU2.Text) & "','" & EscSql(t1.Text) & "','" & EscSql(PisahNIP(t3.Text)) & "','" & EscSql(.Item(17, xRow).Value.ToString()) & "','" & EscSql(.Item(8, xRow).Value.ToString()) & "','" & EscSql(.Item(3, xRow).Value.ToString()) & "','" & SebutTanggal(CDate(.Item(12, xRow).Value)) & "','" & SebutTanggal(CDate(.Item(13, xRow).Value)) & "','" & .Item(11, xRow).Value & " (" & LCase(Trim(Terbilang(.Item(11, xRow).Value))) & ")','" & SebutTanggal(CDate(.Item(10, xRow).Value)) & "','" & EscSql(Replace(tDataCuti.Rows(0).Item(1).ToString, ",", ";")) & "','" & EscSql(Replace(tDataCuti.Rows(0).Item(2).ToString, ",", ";")) & "','" & Replace(EscSql(Replace(tDataCuti.Rows(0).Item(3).ToString, ",", ";")), "Ybs", "Ybs. (" & EscSql(t1.Text) & ")") & "','" & Replace(EscSql(Replace(tDataCuti.Rows(0).Item(4).ToString, ",", ";")), "Ybs", "Ybs. (" & EscSql(t1.Text) & ")") & "','" & Replace(EscSql(Replace(tDataCuti.Rows(0).Item(5).ToString, ",", ";")), "Ybs", "Ybs. (" & EscSql(t1.Text) & ")") & "','" & Replace(EscSql(Replace(tDataCuti.Rows(0).Item(6).ToString, ",", ";")), "Ybs", "Ybs. (" & EscSql(t1.Text) & ")") & "','" & Replace(EscSql(tDataCuti.Rows(0).Item(7).ToString), "Ybs", "Ybs. (" & EscSql(t1.Text) & ")") & "')")
        End With
        tDataCuti = Nothing
        ' Passes the combo text, which Merge uses to choose the .doc template.
        Merge(cB0.Text)
    End Sub
    ''' <summary>
    ''' Picks a .doc template in the asset folder by the leave-type name. Five type names are
    ''' recognised.
    ''' </summary>
    Private Sub Merge(jenis As String)
        Dim strDocTypePath As String = ""
        Dim wdApp As Microsoft.Office.Interop.Word.Application = CreateObject("Word.Application")

        If jenis = "Cuti Besar" Then
            strDocTypePath = App_Path & "\asset\cutiBesar.doc"
        ElseIf jenis = "Cuti Melahirkan" Then
            strDocTypePath = App_Path & "\asset\cutiLahir.doc"
        ElseIf jenis = "Cuti Tahunan" Then
            strDocTypePath = App_Path & "\asset\cutiTahun.doc"
        ElseIf jenis = "Cuti Sakit" Then
            strDocTypePath = App_Path & "\asset\cutiSakit.doc"
        ElseIf jenis = "Cuti Karena Alasan Penting" Then
            strDocTypePath = App_Path & "\asset\cutiKAP.doc"
        End If
        Dim oDoc As Microsoft.Office.Interop.Word._Document = wdApp.Documents.Open(strDocTypePath)

        With oDoc.MailMerge
            .MainDocumentType = Microsoft.Office.Interop.Word.WdMailMergeMainDocType.wdFormLetters
            ' The merge source is the mtsct table in report.mdb, which InsertMdb has just filled
            ' with one row.
            .OpenDataSource(App_Path & "\asset\report.mdb",
                        SQLStatement:="SELECT * FROM `mtsct`")
            ' The merged result goes to a new document. The template is then closed without
            ' saving, so it stays unchanged for the next print.
            .Destination = Microsoft.Office.Interop.Word.WdMailMergeDestination.wdSendToNewDocument
            .Execute()
        End With
        oDoc.Close(False)

        wdApp.Visible = True
        ' Marking the Normal template as saved stops Word from asking to save it when the user
        ' quits.
        wdApp.NormalTemplate.Saved = True
    End Sub
    ''' <summary>
    ''' Copies the visible grid rows into RekapCuti.xls (Sheet1), with the year and status in rows 2
    ''' and 3. It then lets the user save the result.
    ''' </summary>
    Private Sub ExpExcl()
        Dim xlApp As Excel.Application
        Dim xlWB As Object
        Dim xlWS As Excel.Worksheet
        ' First data row on the sheet. Grid row i goes to sheet row i + 7.
        Dim BR As Integer = 7

        xlApp = New Excel.Application
        xlWB = xlApp.Workbooks.Open(App_Path & "\asset\RekapCuti.xls")
        xlWS = xlWB.Worksheets("Sheet1")
        Cursor = Cursors.WaitCursor
        Try
            If myGrd.RowCount <> 0 Then
                With xlWS
                    .Cells(2, 1) = "Tahun : " & cmbTh.Text
                    .Cells(3, 1) = "Status Usulan : " & cBu.Text

                    ' Walks the grid, not tLayanan, so only rows left by the Bsf filter are
                    ' exported. The columns b, c, d, f, j, k, l, m and n fill sheet columns 2 to
                    ' 10. DBNull cells are left blank.
                    For i As Integer = 0 To myGrd.RowCount - 1
                        .Cells(i + BR, 1) = i + 1
                        If Not IsDBNull(myGrd.Item("b", i).Value) Then
                            .Cells(i + BR, 2) = PisahNIP(myGrd.Item("b", i).Value)
                        End If
                        If Not IsDBNull(myGrd.Item("c", i).Value) Then
                            .Cells(i + BR, 3) = myGrd.Item("c", i).Value
                        End If
                        If Not IsDBNull(myGrd.Item("d", i).Value) Then
                            .Cells(i + BR, 4) = myGrd.Item("d", i).Value
                        End If
                        If Not IsDBNull(myGrd.Item("f", i).Value) Then
                            .Cells(i + BR, 5) = myGrd.Item("f", i).Value
                        End If
                        If Not IsDBNull(myGrd.Item("j", i).Value) Then
                            .Cells(i + BR, 6) = myGrd.Item("j", i).Value
                        End If
                        If Not IsDBNull(myGrd.Item("k", i).Value) Then
                            .Cells(i + BR, 7) = myGrd.Item("k", i).Value
                        End If
                        If Not IsDBNull(myGrd.Item("l", i).Value) Then
                            .Cells(i + BR, 8) = myGrd.Item("l", i).Value
                        End If
                        If Not IsDBNull(myGrd.Item("m", i).Value) Then
                            .Cells(i + BR, 9) = myGrd.Item("m", i).Value
                        End If
                        If Not IsDBNull(myGrd.Item("n", i).Value) Then
                            .Cells(i + BR, 10) = myGrd.Item("n", i).Value
                        End If
                    Next
                End With
            End If
            Dim dRange As String
            ' The last bordered row is 6 + RowCount. For example, 5 rows give "A7:J11".
            dRange = "A7:J" & (BR + myGrd.RowCount - 1).ToString + ""
            xlWS.Range(dRange).Borders(Excel.XlBordersIndex.xlEdgeTop).LineStyle = Excel.XlLineStyle.xlContinuous
            xlWS.Range(dRange).Borders(Excel.XlBordersIndex.xlEdgeBottom).LineStyle = Excel.XlLineStyle.xlContinuous
            xlWS.Range(dRange).Borders(Excel.XlBordersIndex.xlInsideHorizontal).LineStyle = Excel.XlLineStyle.xlContinuous
            xlWS.Range(dRange).Borders(Excel.XlBordersIndex.xlInsideVertical).LineStyle = Excel.XlLineStyle.xlContinuous
            xlWS.Range(dRange).Borders(Excel.XlBordersIndex.xlEdgeLeft).LineStyle = Excel.XlLineStyle.xlContinuous
            xlWS.Range(dRange).Borders(Excel.XlBordersIndex.xlEdgeRight).LineStyle = Excel.XlLineStyle.xlContinuous
            Dim myPath As String = "C:\"
            Dim FileName As String = "Book1"

            Using mysaveFileDialog As New SaveFileDialog()
                mysaveFileDialog.InitialDirectory = myPath
                mysaveFileDialog.Title = "Save As"
                mysaveFileDialog.OverwritePrompt = True
                mysaveFileDialog.FileName = FileName
                mysaveFileDialog.DefaultExt = ".xls"
                mysaveFileDialog.Filter = "Excel Workbook(*.xls)|"
                mysaveFileDialog.AddExtension = True
                ' Saves only on OK. Excel is made visible either way, with the workbook still
                ' open.
                If mysaveFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    xlWB.SaveAs(mysaveFileDialog.FileName)
                End If
            End Using
            Cursor = Cursors.Default
            xlApp.Visible = True
        Catch ex As Exception
            ' On any failure, the workbook is closed without saving and Excel is quit, so no
            ' hidden instance is left open.
            MsgBox("Maaf data tidak dapat diexport !", MsgBoxStyle.Critical)
            xlWB.Close(False)
            xlApp.Quit()
            xlApp = Nothing
            xlWB = Nothing

            Cursor = Cursors.Default
        End Try
        Cursor = Cursors.Default
    End Sub

    Private Sub Label42_Click(sender As Object, e As EventArgs) Handles Label42.Click
        ' Opens the processing form and closes this one.
        frm31_CutiProses.Show()
        Me.Close()
    End Sub

    Private Sub chkAll_CheckedChanged(sender As Object, e As EventArgs) Handles chkAll.CheckedChanged
        ' Acts only while the selected status has stat_id 3. It sets or clears chk on every grid
        ' row to match chkAll.
        If cBu.SelectedValue = "3" Then
            With myGrd
                If chkAll.Checked = True Then
                    For i As Integer = 0 To myGrd.RowCount - 1
                        .Item("chk", i).Value = True
                    Next
                Else
                    For i As Integer = 0 To myGrd.RowCount - 1
                        .Item("chk", i).Value = False
                    Next
                End If
            End With
        End If
    End Sub
End Class
