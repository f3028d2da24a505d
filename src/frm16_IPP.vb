' Builds a per-employee score recap from the MySQL database and shows it in a grid with a summed
' total, a category and an average. The filter inputs feed TampilkanIPP, which builds one SQL
' query and binds its result through sIPP to DGV0 and tKey. TampilkanIPP then appends two unbound
' columns and fills them. TC3 filters the rows already loaded, and btnCetak copies the visible
' rows into the temp table before opening the report form. A dragged top panel and an
' image-swapping exit picture stand in for the window frame.
Imports MySql.Data.MySqlClient
Imports System.ComponentModel

Public Class frm16_IPP
    Dim tIPP As DataTable 'tabel rekap IPP
    Dim sIPP As BindingSource 'sumber data link ke tabel rekap IPP
    Dim RM As Resources.ResourceManager 'Resource Manager untuk Pic Exit
    Dim m_WindowState As FormWindowState = FormWindowState.Normal 'status jendela
    Dim m_MousePressed As Boolean 'status mouse
    Dim m_OldX, m_OldY As Integer 'posisi koordinat mouse

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' The flag is ORed in so that the class styles set by the base class are kept.
            cp.ClassStyle = cp.ClassStyle Or &H200 'menghilangkan tombol menu close pada form
            Return cp
        End Get
    End Property
    ''' <summary>
    ''' The press point is stored in screen coordinates, so later moves are measured against a point
    ''' that does not shift as the form itself moves.
    ''' </summary>
    Private Sub pTop_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        Dim p = Me.PointToScreen(e.Location)
        m_OldX = p.X
        m_OldY = p.Y
        m_MousePressed = True
    End Sub
    Private Sub pTop_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        If m_MousePressed = True AndAlso Not m_WindowState = FormWindowState.Maximized Then
            Dim p = Me.PointToScreen(e.Location)
            ' Worked example: the form is at (100,50), the press was at screen (300,200) and the
            ' mouse is now at (310,195), so the form moves to (110,45). The stored point is then
            ' updated, so each move adds only its own delta.
            Me.Location = New Point(Me.Location.X + (p.X - m_OldX), Me.Location.Y + (p.Y - m_OldY))
            m_OldX = p.X
            m_OldY = p.Y
        End If
    End Sub
    Private Sub ptop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub
    Private Sub PicX_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicX.MouseDown
        RM = New Resources.ResourceManager("SIPINTER.Resources", Reflection.Assembly.GetExecutingAssembly())
        ' The image being replaced is disposed before the new resource image is assigned.
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowBlack")
    End Sub
    Private Sub PicX_MouseMove(sender As Object, e As EventArgs) Handles PicX.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowGray")
    End Sub
    Private Sub PicX_MouseLeave(sender As Object, e As EventArgs) Handles PicX.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowWhite")
    End Sub
    Private Sub PicX_Click(sender As Object, e As EventArgs) Handles PicX.Click
        ' The menu form is shown and enabled before this form closes, so focus has a window to
        ' return to.
        frm0_menu.Visible = True
        frm0_menu.Enabled = True
        Me.Close()
        frm0_menu.Focus()
    End Sub
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles btnC0.Click
        ' Only when CekOtoritas returns True does it set the shared Jendela and Cari values and
        ' open frmBantu.
        If CekOtoritas(Pengguna(1), "011901") Then   'user as administrator
            Jendela = "ipp"
            Cari = "02"
            frmBantu.Show()
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
            Exit Sub
        End If
    End Sub
    Private Sub TampilkanIPP(ByVal Lingkup As String)
        Dim Msql As String = "", sSQL As String = "", bUPT As String = ""
        Dim Th As Integer = 2018

        Me.Cursor = Cursors.WaitCursor
        ' Any other combo text leaves bUPT empty, so no job-type condition is added.
        Select Case cmbJns.Text
            Case "Semua"
                bUPT = ""
            Case "Struktural"
                bUPT = "AND x.pns_jnsjab = '1'"
            Case "Fungsional Tertentu"
                bUPT = "AND x.pns_jnsjab = '2'"
            Case "Pelaksana"
                bUPT = "AND x.pns_jnsjab = '3'"
        End Select
        Dim thnlalu As Integer = Int(cmbTh.Text) - 1
        ' Worked example: year 2018 gives Th = 2014, which is passed with 2018 to bobot_dis. A
        ' non-numeric year text makes Int throw here.
        Th = Int(cmbTh.Text) - 4
        ' The order of checks matters. Scope "Semua" drops every filter. A NIP in tC0 then
        ' overrides both the unit and the job-type filter. Only without a NIP are the bUPT and tC1
        ' conditions used.
        If Lingkup = "Semua" Then
            sSQL = ""
        Else
            If tC0.Text <> "" Then
                sSQL = "AND pns_pnsnip = '" & AmanSQL(tC0.Text) & "'"
            Else
                If tC1.Text = "" Then
                    sSQL = bUPT
                Else    'jika terdapat UPT
                    ' With chkUPT ticked, a prefix match also takes in every unit whose code
                    ' starts with tC1. Otherwise only the exact unit code matches.
                    If chkUPT.Checked Then
                        sSQL = bUPT & " AND z.kdinsduk LIKE '" & AmanSQL(tC1.Text) & "%'"
                    Else
                        sSQL = bUPT & " AND z.kdinsduk = '" & AmanSQL(tC1.Text) & "'"
                    End If
                End If
            End If
        End If
        ' The aliases a to l give twelve columns in a fixed order: 0 to 4 are text, 3 is the unit
        ' name, and 5 to 11 are the scores that are summed below. Later grid code depends on these
        ' index positions.
        Msql = "select x.pns_pnsnip AS a," & _
                "fullname(x.pns_glrdpn,x.pns_pnsnam,x.pns_glrblk) as b, x.pns_namjab as c, z.nminsduk as d," & _
                "y.nm_penddk as e,bobot_dik(y.kd_tktdik) as f, bobot_latpim(x.pns_jnsjab,substring(x.pns_kodesl from 1 for 1)," & _
                "x.pns_latstr) as g, bobot_latfun(x.pns_jnsjab) as h,bobot_lattek(x.pns_jnsjab,x.pns_pnsnip," & Int(cmbTh.Text) & ") as i," & _
                "bobot_latsem(x.pns_jnsjab,x.pns_pnsnip," & Int(cmbTh.Text) & ") as j," & _
                "bobot_skp(x.pns_pnsnip," & Int(cmbTh.Text) & ") as k, bobot_dis(x.pns_pnsnip," & Th & "," & Int(cmbTh.Text) & ") as l " & _
                "FROM dbpns x,penddk y,refunkerdetil z WHERE substring(x.pns_kedhuk FROM 1 FOR 1) = '0' AND x.pns_statpn ='2' AND " & _
                "x.pns_penddk = y.kd_penddk AND x.pns_unitor = z.kdunker " & sSQL & " order by z.kdinsduk,x.pns_golru DESC,x.pns_tmtgol,x.pns_jnsjab"

        tIPP = New DataTable
        SetTabelPG(tIPP, Msql)
        ' With no rows, the grid, lblSkor and tKey are emptied.
        If tIPP.Rows.Count <> 0 Then
            sIPP = New BindingSource
            ' The columns are cleared before rebinding so that the skor and kat columns added by
            ' an earlier run are removed. Otherwise they would be added a second time and the new
            ' ones would not sit at indexes 12 and 13.
            DGV0.DataSource = Nothing
            DGV0.Columns.Clear()
            sIPP.DataSource = tIPP
            DGV0.DataSource = sIPP

            With DGV0
                .Columns(0).Width = 130
                .Columns(1).Width = 220
                .Columns(2).Width = 210
                .Columns(3).Visible = False
                .Columns(4).Width = 180
                .Columns(5).Width = 50
                .Columns(6).Width = 50
                .Columns(7).Width = 50
                .Columns(8).Width = 50
                .Columns(9).Width = 50
                .Columns(10).Width = 50
                .Columns(11).Width = 50
                .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(11).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter


                .Columns(0).HeaderText = "NIP"
                .Columns(1).HeaderText = "NAMA"
                .Columns(2).HeaderText = "JABATAN"
                .Columns(4).HeaderText = "PENDIDIKAN"
                .Columns(4).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .Columns(5).HeaderText = "SKOR DIK"
                .Columns(6).HeaderText = "SKOR PIM"
                .Columns(7).HeaderText = "SKOR FUNG"
                .Columns(8).HeaderText = "SKOR TEK"
                .Columns(9).HeaderText = "SKOR SEMINAR"
                .Columns(10).HeaderText = "SKOR KINERJA"
                .Columns(11).HeaderText = "SKOR DISIPLIN"

                'Total
                Dim clmIPP As New DataGridViewTextBoxColumn
                Dim clmkat As New DataGridViewTextBoxColumn
                .Columns.Add(clmIPP)
                clmIPP.Width = 50
                clmIPP.HeaderText = "TOTAL SKOR"
                clmIPP.Name = "skor"

                .Columns.Add(clmkat)
                clmkat.Width = 100
                clmkat.HeaderText = "KATEGORI"
                clmkat.Name = "kat"

                Dim RRT As Decimal = 0
                ' Worked example: scores 10,5,0,3,2,20,10 give a total of 50, which is written to
                ' column 12. Its category from KategoriIPP goes to column 13.
                For i As Integer = 0 To .RowCount - 1
                    Dim Score As Decimal = 0
                    For kolom As Integer = 5 To 11
                        Score += .Item(kolom, i).Value
                    Next
                    RRT += Score
                    .Item(12, i).Value = Score
                    .Item(13, i).Value = KategoriIPP(Score)
                Next

                'LabelSkor
                RRT = RRT / .RowCount
                lblSkor.Text = "Skor : " & Math.Round(RRT, 2) & " dari " & .RowCount & " PNS"
                GridColor(DGV0, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
            End With

            'Databingding
            tKey.DataBindings.Clear()
            ' tKey follows the current row's NIP (column a) as the selection moves, because the
            ' binding goes through the same BindingSource as the grid.
            tKey.DataBindings.Add(New Binding("Text", sIPP, "a", True))

        Else
            ' With sIPP set to Nothing, the TC3 handler does nothing until data is loaded again.
            sIPP = Nothing
            DGV0.DataSource = Nothing
            DGV0.Columns.Clear()
            lblSkor.Text = ""
            tKey.DataBindings.Clear()
            tKey.Text = ""
        End If
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles btnTampil0.Click
        TampilkanIPP("khusus")
    End Sub
    Private Sub TC3_TextChanged(sender As Object, e As EventArgs) Handles TC3.TextChanged
        ' sIPP stays Nothing until TampilkanIPP has found rows, so typing before that point has no
        ' effect on the grid.
        If sIPP IsNot Nothing Then
            If TC3.Text = "" Then
                sIPP.Filter = ""
            Else
                ' Quotes are doubled and *, %, [ and ] are bracketed to fit the DataView filter
                ' syntax. The match is a substring of the full name.
                sIPP.Filter = "b LIKE '%" & LikeText(TC3.Text) & "%'"
            End If
            ' The filter rebuilds the rows, which empties the unbound skor and kat columns.
            For i As Integer = 0 To DGV0.RowCount - 1
                Dim Score As Decimal = 0
                For kolom As Integer = 5 To 11
                    Score += DGV0.Item(kolom, i).Value
                Next
                DGV0.Item(12, i).Value = Score
                DGV0.Item(13, i).Value = KategoriIPP(Score)
            Next
        End If


        DGV0.Refresh()

    End Sub
    Private Sub frm44_IPP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The unit fields start from the logged-in user's unit in Pengguna(4). The default scope
        ' is all job types for 2018.
        tC1.Text = Pengguna(4)
        tC2.Text = InsDuk(Pengguna(4))
        cmbJns.Text = "Semua"
        cmbTh.Text = "2018"
    End Sub
    Private Sub DGV0_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV0.CellContentDoubleClick
        If tKey.Text = "" Then Exit Sub

    End Sub
    Private Sub btnCetak_Click(sender As Object, e As EventArgs) Handles btnCetak.Click
        Dim SkorKinerja As Decimal
        Me.Cursor = Cursors.WaitCursor
        ' temp is emptied first, so the report only sees the rows written by this run.
        EntryData("DELETE FROM temp")
        With DGV0
            ' The grid rows follow the current TC3 filter, so only the rows now shown are copied.
            For i As Integer = 0 To .Rows.Count - 1
                ' Worked example: PIM 5, FUNG 0, TEK 3 and SEMINAR 2 give a combined value of 10
                ' for column g. DIK, KINERJA and DISIPLIN stay separate.
                SkorKinerja = Desimal(.Item(6, i).Value) + Desimal(.Item(7, i).Value) + Desimal(.Item(8, i).Value) + Desimal(.Item(9, i).Value)
                ' Column a holds the 1-based row position. Each cell value is escaped with AmanSQL
                ' before it is put into the statement.
                EntryData("INSERT INTO temp(a,b,c,d,e,f,g,h,i,j,k) VALUES('" & i + 1 & "','" & AmanSQL(.Item(0, i).Value) & "','" & AmanSQL(.Item(1, i).Value) & "','" & _
                          AmanSQL(.Item(2, i).Value) & "','" & AmanSQL(.Item(3, i).Value) & "','" & AmanSQL(.Item(5, i).Value) & "','" & SkorKinerja & "','" & _
                          AmanSQL(.Item(10, i).Value) & "','" & AmanSQL(.Item(11, i).Value) & "','" & AmanSQL(.Item(12, i).Value) & "','" & AmanSQL(.Item(13, i).Value) & "')")
            Next
        End With
        Me.Cursor = Cursors.Default
        frptIPPrekap.Show()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Only an authorised user who confirms the prompt reaches scope "Semua", which ignores the
        ' NIP, unit and job-type filters.
        If CekOtoritas(Pengguna(1), "011901") Then   'user as administrator
            If MsgBox("Proses perhitungan sekitar 3 menit, apakah anda akan melanjutkan proses?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, _
                  "Anda akan menampilkan rekap IPP semua Pegawai") = MsgBoxResult.Yes Then
                TampilkanIPP("Semua")
            Else
                Exit Sub
            End If

        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
            Exit Sub
        End If
    End Sub

    Private Function AmanSQL(ByVal Nilai As Object) As String
        ' Convert.ToString turns Nothing into an empty string, so null cells still give a string
        ' to escape.
        Return MySqlHelper.EscapeString(Convert.ToString(Nilai))
    End Function
End Class
