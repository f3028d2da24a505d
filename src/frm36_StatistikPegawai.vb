Imports System.Data
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Public Class frm36_StatistikPegawai
    ''' <summary>
    ''' Both views share these two fields, and each load replaces them, so they only hold the table
    ''' of the view loaded most recently.
    ''' </summary>
    Dim tstat As DataTable
    Dim sStat As BindingSource

    'KODINGAN BIAR BISA DIGERAKIN
    Dim RM As System.Resources.ResourceManager
    ''' <summary>
    ''' Dragging is blocked only when this field is Maximized, and nothing in this class assigns it
    ''' after this initialiser.
    ''' </summary>
    Private m_WindowState As FormWindowState = FormWindowState.Normal

    ''' <summary>
    ''' Drag state: MouseDown sets it, MouseUp clears it, and m_OldX/m_OldY keep the last screen
    ''' position so each move applies only the change since the previous event.
    ''' </summary>
    Private m_MousePressed As Boolean
    Private m_OldX As Integer
    Private m_OldY As Integer

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' The CS_NOCLOSE class style disables the window's system close command, so the form
            ' is left through the PicX arrow.
            Const CS_NOCLOSE As Integer = &H200

            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or CS_NOCLOSE
            Return cp
        End Get
    End Property

    Private Sub pTop_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles pTop.MouseDown
        ' Screen coordinates are used because the form moves during the drag, and client
        ' coordinates would shift along with it.
        Dim mp As Point = PointToScreen(e.Location)
        m_OldX = mp.X
        m_OldY = mp.Y
        m_MousePressed = True
    End Sub

    Private Sub pTop_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles pTop.MouseMove
        If m_MousePressed Then
            If Not m_WindowState = FormWindowState.Maximized Then
                Dim mp As Point = PointToScreen(e.Location)
                ' For example, a press at screen (100,50) followed by a move to (110,45) shifts
                ' the form 10 right and 5 up, and (110,45) becomes the new reference point.
                Location = New Point((Me.Location.X + (mp.X - m_OldX)), (Me.Location.Y + (mp.Y - m_OldY)))
                m_OldX = mp.X
                m_OldY = mp.Y
            End If
        End If
    End Sub

    Private Sub ptop_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub

    Private Sub PicX_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicX.MouseDown
        ' Each PicX handler loads a fresh image from resources and disposes the old one first.
        ' MouseMove fires repeatedly, so this swap repeats on every movement over the arrow.
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowBlack")
    End Sub

    Private Sub PicX_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowGray")
    End Sub

    Private Sub PicX_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowWhite")
    End Sub

    Private Sub PicX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.Click
        ' The menu form is shown and enabled again before this form closes, and then it gets
        ' focus.
        frm0_menu.Visible = True
        frm0_menu.Enabled = True
        Me.Close()
        frm0_menu.Focus()
    End Sub

#Region "Fungsi Statistik Pegawai Berdasarkan Golongan"
    ''' <summary>
    ''' The column aliases a to g let the grid work by position: 0 is the hidden unit code, 1 the
    ''' name, 2 to 5 the four groups and 6 the total.
    ''' </summary>
    Private Sub LoadGol()
        Dim xSQL As String
        xSQL = "SELECT x.unor as a,x.nmunker as b,x.gol1 as c,x.gol2 as d,x.gol3 as e,x.gol4 as f,x.total as g FROM rekap_gol_opd x " &
            "ORDER BY x.unor"
        tstat = New DataTable
        Call mSIPINTER.SetTabelPG(tstat, xSQL)
        ' An empty result unbinds the grid, so rows from an earlier load are not left on screen.
        If tstat.Rows.Count <> 0 Then
            sStat = New BindingSource
            sStat.DataSource = tstat
            DGV1.DataSource = sStat
            With DGV1
                If .RowCount <> 0 Then
                    .Columns(0).Visible = False
                    .Columns(2).Width = 80 '042016BKN
                    .Columns(3).Width = 80
                    .Columns(4).Width = 80
                    .Columns(5).Width = 80
                    .Columns(6).Width = 100
                    ' Columns 2 to 6 take 4×80+100 = 420, and the name column gets the grid width
                    ' minus 480. For example, a grid 1000 wide gives a name column 520 wide.
                    .Columns(1).Width = .Width - 480
                    .Columns(1).HeaderText = "PERANGKAT DAERAH"
                    .Columns(2).HeaderText = "GOL I"
                    .Columns(3).HeaderText = "GOL II"
                    .Columns(4).HeaderText = "GOL III"
                    .Columns(5).HeaderText = "GOL IV"
                    .Columns(6).HeaderText = "JML TOTAL"
                    Call mSIPINTER.GridColor(DGV1, _
                                   Color.FromArgb(101, 101, 185), _
                                   Color.FromArgb(222, 220, 241), _
                                   Color.FromArgb(101, 101, 185))
                End If
            End With
        Else
            ' sStat is still Nothing here if no load has bound data yet.
            If sStat IsNot Nothing Then sStat.DataSource = Nothing
            DGV1.DataSource = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Label hover feedback: the text turns red while the pointer moves over it, black on press and
    ''' white when it leaves.
    ''' </summary>
    Private Sub lblGol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblGol.MouseDown
        lblGol.ForeColor = Color.Black
    End Sub

    Private Sub lblGol_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblGol.MouseLeave
        lblGol.ForeColor = Color.White
    End Sub

    Private Sub lblGol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblGol.MouseMove
        lblGol.ForeColor = Color.Red
    End Sub
    Private Sub lblGol_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblGol.Click
        AturStat("Gol")
    End Sub

    ''' <summary>
    ''' A click on any cell charts the whole current row. An empty grid exits early because there
    ''' would be no current row to read.
    ''' </summary>
    Private Sub DGV1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV1.CellContentClick
        If DGV1.RowCount = 0 Then Exit Sub
        SetChart(DGV1, "Gol")
    End Sub
    Private Sub p1c_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles p1c.Resize
        Call mSIPINTER.SetGridPos(p1c, DGV1)
    End Sub
#End Region
#Region "Fungsi Statistik Pegawai Berdasarkan Pendidikan"
    ''' <summary>
    ''' This query returns 13 positional columns: 0 is the hidden code, 1 the name, 2 to 11 the ten
    ''' levels and 12 the total.
    ''' </summary>
    Private Sub LoadDik()
        Dim xSQL As String
        xSQL = "SELECT x.unor as a,x.nmunker as b,x.sd as c,x.smp as d,x.sma as e,x.d1 as f,x.d2 as g,x.d3 as h,x.d4 as i, " &
            "x.s1 as j,x.s2 as k,x.s3 as l, x.total as m FROM rekap_penddk_opd x " &
            "ORDER BY x.unor"
        tstat = New DataTable
        Call mSIPINTER.SetTabelPG(tstat, xSQL)
        If tstat.Rows.Count <> 0 Then
            sStat = New BindingSource
            sStat.DataSource = tstat
            DGV2.DataSource = sStat
            With DGV2
                If .RowCount <> 0 Then
                    .Columns(0).Visible = False
                    .Columns(2).Width = 50
                    .Columns(3).Width = 50
                    .Columns(4).Width = 50
                    .Columns(5).Width = 50
                    .Columns(6).Width = 50
                    .Columns(7).Width = 50
                    .Columns(8).Width = 50
                    .Columns(9).Width = 50
                    .Columns(10).Width = 50
                    .Columns(11).Width = 50
                    .Columns(12).Width = 80
                    ' The ten level columns at 50 plus the total at 80 come to 580, and the name
                    ' column gets the grid width minus 630.
                    .Columns(1).Width = .Width - 630
                    .Columns(1).HeaderText = "PERANGKAT DAERAH"
                    .Columns(2).HeaderText = "SD"
                    .Columns(3).HeaderText = "SMP"
                    .Columns(4).HeaderText = "SMA"
                    .Columns(5).HeaderText = "D1"
                    .Columns(6).HeaderText = "D2"
                    .Columns(7).HeaderText = "D3"
                    .Columns(8).HeaderText = "D4"
                    .Columns(9).HeaderText = "S1"
                    .Columns(10).HeaderText = "S2"
                    .Columns(11).HeaderText = "S3"
                    .Columns(12).HeaderText = "TOTAL"
                    Call mSIPINTER.GridColor(DGV2, _
                                   Color.FromArgb(101, 101, 185), _
                                   Color.FromArgb(222, 220, 241), _
                                   Color.FromArgb(101, 101, 185))
                End If
            End With
        Else
            If sStat IsNot Nothing Then sStat.DataSource = Nothing
            DGV2.DataSource = Nothing
        End If
    End Sub

    Private Sub lblPnddk_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblPnddk.MouseDown
        lblPnddk.ForeColor = Color.Black
    End Sub

    Private Sub lblPnddk_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPnddk.MouseLeave
        lblPnddk.ForeColor = Color.White
    End Sub

    Private Sub lblPnddk_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblPnddk.MouseMove
        lblPnddk.ForeColor = Color.Red
    End Sub
    Private Sub lblPnddk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPnddk.Click
        AturStat("Dik")
    End Sub
    
    Private Sub DGV2_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV2.CellContentClick
        If DGV2.RowCount = 0 Then Exit Sub
        SetChart(DGV2, "Dik")
    End Sub

    Private Sub p2c_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles p2c.Resize
        Call mSIPINTER.SetGridPos(p2c, DGV2)
    End Sub
#End Region
    ''' <summary>
    ''' The chosen panel fills the body and the other shrinks to height 1, which pBody_Resize treats
    ''' as hidden. Any other xStat value changes nothing.
    ''' </summary>
    Private Sub AturStat(ByVal xStat As String)
        Select Case xStat
            Case "Gol"
                p1.Height = pBody.Height
                Call LoadGol()
                p2.Height = 1
            Case "Dik"
                p2.Height = pBody.Height
                Call LoadDik()
                p1.Height = 1
        End Select
    End Sub

    ''' <summary>
    ''' Builds an item/jml table from grid columns 2 to Count−2, which skips the hidden code, the
    ''' name and the last (total) column. The Gol grid (7 columns) gives rows "2" to "5", and the
    ''' Dik grid (13 columns) gives rows "2" to "11". Labels are column indexes, not header text.
    ''' </summary>
    Private Sub SetChart(ByVal DG As DataGridView, ByVal jenis As String)
        Try

            Dim i As Integer
            Dim xrow As Integer
            xrow = DG.CurrentRow.Index

            Dim dtb As New DataTable
            dtb.Columns.Add("item", GetType(String))
            dtb.Columns.Add("jml", GetType(Integer))
            For i = 2 To DG.Columns.Count - 2 Step 1
                ' Each cell value goes into an Integer column. A value that cannot be converted
                ' throws, and the empty Catch below swallows it, leaving the chart as it was.
                dtb.Rows.Add(i.ToString, DG(i, xrow).Value)
            Next

            ' The table can only be empty if the grid has fewer than four columns.
            If dtb.Rows.Count = 0 Then Exit Sub
            ' Any jenis other than "Gol" or "Dik" leaves both charts untouched.
            Select Case jenis
                Case "Gol"
                    Chart1.DataSource = dtb
                    Chart1.Series("Series1").XValueMember = "item"
                    Chart1.Series("Series1").YValueMembers = "jml"
                    Chart1.Series("Series1").IsValueShownAsLabel = True
                    Chart1.ChartAreas(0).AxisX.MajorGrid.Enabled = False
                    Chart1.ChartAreas(0).AxisY.MajorGrid.Enabled = False
                    Chart1.ChartAreas(0).BackColor = Color.Transparent
                    Chart1.DataBind()
                Case "Dik"
                    Chart2.DataSource = dtb
                    Chart2.Series("Series1").XValueMember = "item"
                    Chart2.Series("Series1").YValueMembers = "jml"
                    Chart2.Series("Series1").IsValueShownAsLabel = True
                    Chart2.ChartAreas(0).AxisX.MajorGrid.Enabled = False
                    Chart2.ChartAreas(0).AxisY.MajorGrid.Enabled = False
                    Chart2.ChartAreas(0).BackColor = Color.Transparent
                    Chart2.DataBind()
            End Select
        Catch ex As Exception

        End Try
    End Sub
    Private Sub frm13_StatistikPegawai_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form always opens on the rank-group view.
        Call AturStat("Gol")
    End Sub

    Private Sub pBody_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles pBody.Resize
        ' Only the panel whose height is not 1 is stretched. Its name column is refitted with the
        ' same offsets used at load (480 and 630), so the fixed columns keep their widths.
        If p1.Height <> 1 Then
            p1.Height = pBody.Height
            If DGV1.RowCount <> 0 Then _
            DGV1.Columns(1).Width = DGV1.Width - 480
        End If

        If p2.Height <> 1 Then
            p2.Height = pBody.Height
            If DGV2.RowCount <> 0 Then _
            DGV2.Columns(1).Width = DGV2.Width - 630
        End If
    End Sub
End Class
