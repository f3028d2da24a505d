' Builds a draggable summary form that counts, per creating user, the records entered into ten
' personnel-history tables and one document-upload log for a chosen year, or for a chosen month of
' that year. LoadData runs one grouped count query per category through SetTabelPG. It folds each
' result into a label and total pair in ArrData, with row 10 holding the grand total. SetChart
' then turns ArrData into a grid and a chart. btn0_Click decides whether to reload before drawing,
' and the pTop handlers share the m_OldX, m_OldY and m_MousePressed fields to move the window by
' hand.
Imports System
Imports System.Data
Imports System.Drawing
Imports System.Resources

Public Class frm44_Evaluasi

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' Starts from the base creation parameters so that every default is kept, and only ORs
            ' one extra class style bit on top before the window is created.
            Dim param As CreateParams = MyBase.CreateParams
            param.ClassStyle = param.ClassStyle Or &H200
            Return param
        End Get
    End Property

    Private Sub pTop_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        ' Positions are kept in screen coordinates because the form itself moves during a drag,
        ' which would make client coordinates drift under the cursor.
        Dim startPoint As Point = Me.PointToScreen(e.Location)
        m_OldX = startPoint.X
        m_OldY = startPoint.Y
        m_MousePressed = True
    End Sub

    Private Sub pTop_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        ' Dragging is ignored while m_WindowState is Maximized. Each move shifts the form by the
        ' cursor's screen delta and then stores the new point, so the next delta is incremental: a
        ' move from x=100 to x=104 shifts the form 4 pixels right.
        If m_MousePressed AndAlso m_WindowState <> FormWindowState.Maximized Then
            Dim movPoint As Point = Me.PointToScreen(e.Location)
            Me.Location = New Point(Me.Location.X + (movPoint.X - m_OldX), Me.Location.Y + (movPoint.Y - m_OldY))
            m_OldX = movPoint.X
            m_OldY = movPoint.Y
        End If
    End Sub

    Private Sub ptop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub

    Dim RM As ResourceManager
    Private m_WindowState As FormWindowState = FormWindowState.Normal
    Private m_MousePressed As Boolean
    Private m_OldX As Integer
    Private m_OldY As Integer

    Private Sub PicX_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicX.MouseDown
        ' The resource manager is rebuilt on each event. The image being replaced is disposed
        ' before the new one is assigned, so the three hover states (press, move, leave) just swap
        ' pictures.
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowBlack"), Image)
    End Sub

    Private Sub PicX_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowGray"), Image)
    End Sub

    Private Sub PicX_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowWhite"), Image)
    End Sub

    Private Sub PicX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.Click
        ' The menu form is shown and re-enabled before this form closes, then focused, so control
        ' returns to it.
        frm0_menu.Visible = True
        frm0_menu.Enabled = True
        Me.Close()
        frm0_menu.Focus()
    End Sub

    Private Sub frm44_Evaluasi_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        ' Drops the references to the ten result tables once the form is disposed.
        tEvaPendik = Nothing
        tEvaBerkala = Nothing
        tEvaLat = Nothing
        tEvaLattek = Nothing
        tEvaGol = Nothing
        tEvaJab = Nothing
        tEvaKerja = Nothing
        tEvaTgsTam = Nothing
        tEvaHukDis = Nothing
        tEvaEfile = Nothing
    End Sub

    Private tEvaPendik As DataTable
    Private tEvaBerkala As DataTable
    Private tEvaLat As DataTable
    Private tEvaLattek As DataTable
    Private tEvaGol As DataTable
    Private tEvaJab As DataTable
    Private tEvaKerja As DataTable
    Private tEvaTgsTam As DataTable
    Private tEvaHukDis As DataTable
    Private tEvaEfile As DataTable

    ''' <summary>
    ''' Holds 11 rows by 2 columns. Rows 0 to 9 are the categories and row 10 is the grand total.
    ''' Column 0 is the label and column 1 is the count stored as a string. Until LoadData runs,
    ''' ArrData(10, 1) stays Nothing, and btn0_Click relies on this.
    ''' </summary>
    Dim ArrData(10, 1) As String

    Private Sub frmEvaluasi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Moving each combo from no selection to index 0 raises its SelectedIndexChanged event, so
        ' cb0's handler sets the month controls' visibility on load.
        cb0.SelectedIndex = 0
        cb1.SelectedIndex = 0
        cb2.SelectedIndex = 0
        cb3.SelectedIndex = 0
    End Sub

    Private Sub cb0_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb0.SelectedIndexChanged
        ' The month selector cb2 and its label only matter for the "Bulanan" period, because
        ' LoadData adds the month filter only in that case.
        If cb0.Text = "Bulanan" Then
            cb2.Visible = True
            lb2.Visible = True
        Else
            cb2.Visible = False
            lb2.Visible = False
        End If
    End Sub

    Private Sub btn0_Click(sender As Object, e As EventArgs) Handles btn0.Click
        ' With cb3 at index 0, the counts are re-queried before drawing. Otherwise the chart is
        ' redrawn from the existing ArrData, but only if a previous load filled the total row. If
        ' nothing was ever loaded, the click does nothing.
        If cb3.SelectedIndex = 0 Then
            LoadData()
        ElseIf ArrData(10, 1) Is Nothing Then
            Exit Sub
        End If
        SetChart()
    End Sub

    Private Sub btn1_Click(sender As Object, e As EventArgs) Handles btn1.Click
    End Sub

    ''' <summary>
    ''' Each block repeats one pattern. It builds the date filter, runs a query that joins the
    ''' history rows to their creating user and counts rows per user, then sums the per-user counts
    ''' into ArrData and adds them to Total. A category with no matching rows stays "0".
    ''' </summary>
    Private Sub LoadData()
        Dim sql As String = ""
        Dim str As String = ""
        Dim idx As Integer = 0
        Dim Total As Integer = 0

        tEvaPendik = New DataTable
        ' Val turns the year text into a number, and the month is cb2.SelectedIndex + 1, so index
        ' 0 filters month 1. In any other cb0 mode, only the year is filtered.
        If cb0.Text = "Bulanan" Then str = "AND date_part('year',dik_creadt) = '" & Val(cb1.Text) & "' AND date_part('month',dik_creadt) = '" & cb2.SelectedIndex + 1 & "'" Else str = "AND date_part('year',dik_creadt) = '" & Val(cb1.Text) & "'"
        sql = "SELECT b.user_name as a, COUNT(b.user_name) AS b FROM (SELECT a.dik_creadt,d.user_name from rwpendik a, web_user d WHERE a.dik_creaby = d.user_id " & str & ") as b GROUP BY user_name ORDER BY b DESC"

        SetTabelPG(tEvaPendik, sql)
        ArrData(0, 0) = "Riwayat Pendidikan"
        ArrData(0, 1) = "0"
        If tEvaPendik.Rows.Count = 0 Then
        Else
            For idx = 0 To tEvaPendik.Rows.Count - 1
                ' Column 1 is the per-user count. It is accumulated through Int conversions of the
                ' stored string: user counts of 5 and 3 take "0" to 5 and then to 8.
                ArrData(0, 1) = Int(ArrData(0, 1)) + Int(tEvaPendik.Rows(idx).Item(1).ToString)
            Next
        End If
        Total += Int(ArrData(0, 1))

        tEvaBerkala = New DataTable
        If cb0.Text = "Bulanan" Then str = "AND date_part('year',creadt) = '" & Val(cb1.Text) & "' AND date_part('month',creadt) = '" & cb2.SelectedIndex + 1 & "'" Else str = "AND date_part('year',creadt) = '" & Val(cb1.Text) & "'"
        sql = "SELECT b.user_name as a, COUNT(b.user_name) AS b FROM (SELECT d.user_name,a.creadt FROM rwberkala a, web_user d WHERE a.creaby = d.user_id " & str & ") as b GROUP BY user_name ORDER BY b DESC"

        SetTabelPG(tEvaBerkala, sql)
        ArrData(1, 0) = "Riwayat Kenaikan Gaji Berkala"
        ArrData(1, 1) = "0"
        If tEvaBerkala.Rows.Count = 0 Then
        Else
            For idx = 0 To tEvaBerkala.Rows.Count - 1
                ArrData(1, 1) = Int(ArrData(1, 1)) + Int(tEvaBerkala.Rows(idx).Item(1).ToString)
            Next
        End If
        Total += Int(ArrData(1, 1))

        tEvaLat = New DataTable
        If cb0.Text = "Bulanan" Then str = "AND date_part('year',lat_creadt) = '" & Val(cb1.Text) & "' AND date_part('month',lat_creadt) = '" & cb2.SelectedIndex + 1 & "'" Else str = "AND date_part('year',lat_creadt) = '" & Val(cb1.Text) & "'"
        sql = "SELECT b.user_name as a, COUNT(b.user_name) AS b FROM (SELECT d.user_name,a.lat_creadt FROM rwdiklat a, web_user d WHERE a.lat_creaby = d.user_id " & str & ") as b GROUP BY user_name ORDER BY b DESC"

        SetTabelPG(tEvaLat, sql)
        ArrData(2, 0) = "Riwayat Diklat Struktural"
        ArrData(2, 1) = "0"
        If tEvaLat.Rows.Count = 0 Then
        Else
            For idx = 0 To tEvaLat.Rows.Count - 1
                ArrData(2, 1) = Int(ArrData(2, 1)) + Int(tEvaLat.Rows(idx).Item(1).ToString)
            Next
        End If
        Total += Int(ArrData(2, 1))

        tEvaLattek = New DataTable
        If cb0.Text = "Bulanan" Then str = "AND date_part('year',lat_creadt) = '" & Val(cb1.Text) & "' AND date_part('month',lat_creadt) = '" & cb2.SelectedIndex + 1 & "'" Else str = "AND date_part('year',lat_creadt) = '" & Val(cb1.Text) & "'"
        sql = "SELECT b.user_name as a, COUNT(b.user_name) AS b FROM (SELECT d.user_name,a.lat_creadt FROM rwdiklattek a, web_user d WHERE a.lat_creaby = d.user_id " & str & ") as b GROUP BY user_name ORDER BY b DESC"

        SetTabelPG(tEvaLattek, sql)
        ArrData(3, 0) = "Riwayat Diklat Teknis/Fungsional"
        ArrData(3, 1) = "0"
        If tEvaLattek.Rows.Count = 0 Then
        Else
            For idx = 0 To tEvaLattek.Rows.Count - 1
                ArrData(3, 1) = Int(ArrData(3, 1)) + Int(tEvaLattek.Rows(idx).Item(1).ToString)
            Next
        End If
        Total += Int(ArrData(3, 1))

        tEvaGol = New DataTable
        If cb0.Text = "Bulanan" Then str = "AND date_part('year',gol_creadt) = '" & Val(cb1.Text) & "' AND date_part('month',gol_creadt) = '" & cb2.SelectedIndex + 1 & "'" Else str = "AND date_part('year',gol_creadt) = '" & Val(cb1.Text) & "'"
        sql = "SELECT b.user_name as a, COUNT(b.user_name) AS b FROM (SELECT d.user_name,a.gol_creadt FROM rwgolru a, web_user d WHERE a.gol_creaby = d.user_id " & str & ") as b GROUP BY user_name ORDER BY b DESC"

        SetTabelPG(tEvaGol, sql)
        ArrData(4, 0) = "Riwayat Pangkat/Golongan"
        ArrData(4, 1) = "0"
        If tEvaGol.Rows.Count = 0 Then
        Else
            For idx = 0 To tEvaGol.Rows.Count - 1
                ArrData(4, 1) = Int(ArrData(4, 1)) + Int(tEvaGol.Rows(idx).Item(1).ToString)
            Next
        End If
        Total += Int(ArrData(4, 1))

        tEvaJab = New DataTable
        If cb0.Text = "Bulanan" Then str = "AND date_part('year',jab_creadt) = '" & Val(cb1.Text) & "' AND date_part('month',jab_creadt) = '" & cb2.SelectedIndex + 1 & "'" Else str = "AND date_part('year',jab_creadt) = '" & Val(cb1.Text) & "'"
        sql = "SELECT b.user_name as a, COUNT(b.user_name) AS b FROM (SELECT d.user_name,a.jab_creadt FROM rwjabatan a, web_user d WHERE a.jab_creaby = d.user_id " & str & ") as b GROUP BY user_name ORDER BY b DESC"

        SetTabelPG(tEvaJab, sql)
        ArrData(5, 0) = "Riwayat Jabatan"
        ArrData(5, 1) = "0"
        If tEvaJab.Rows.Count = 0 Then
        Else
            For idx = 0 To tEvaJab.Rows.Count - 1
                ArrData(5, 1) = Int(ArrData(5, 1)) + Int(tEvaJab.Rows(idx).Item(1).ToString)
            Next
        End If
        Total += Int(ArrData(5, 1))


        tEvaKerja = New DataTable
        If cb0.Text = "Bulanan" Then str = "AND date_part('year',krj_creadt) = '" & Val(cb1.Text) & "' AND date_part('month',krj_creadt) = '" & cb2.SelectedIndex + 1 & "'" Else str = "AND date_part('year',krj_creadt) = '" & Val(cb1.Text) & "'"
        sql = "SELECT b.user_name as a, COUNT(b.user_name) AS b FROM (SELECT d.user_name,a.krj_creadt FROM rwkerja a, web_user d WHERE a.kjr_creaby = d.user_id " & str & ") as b GROUP BY user_name ORDER BY b DESC"

        SetTabelPG(tEvaKerja, sql)
        ArrData(6, 0) = "Riwayat Mutasi Kerja"
        ArrData(6, 1) = "0"
        If tEvaKerja.Rows.Count = 0 Then
        Else
            For idx = 0 To tEvaKerja.Rows.Count - 1
                ArrData(6, 1) = Int(ArrData(6, 1)) + Int(tEvaKerja.Rows(idx).Item(1).ToString)
            Next
        End If
        Total += Int(ArrData(6, 1))

        tEvaTgsTam = New DataTable
        If cb0.Text = "Bulanan" Then str = "AND date_part('year',tgs_creadt) = '" & Val(cb1.Text) & "' AND date_part('month',tgs_creadt) = '" & cb2.SelectedIndex + 1 & "'" Else str = "AND date_part('year',tgs_creadt) = '" & Val(cb1.Text) & "'"
        sql = "SELECT b.user_name as a, COUNT(b.user_name) AS b FROM (SELECT d.user_name,a.tgs_creadt FROM rwtgstam a, web_user d WHERE a.tgs_creaby = d.user_id " & str & ") as b GROUP BY user_name ORDER BY b DESC"

        SetTabelPG(tEvaTgsTam, sql)
        ArrData(7, 0) = "Riwayat Tugas Tambahan"
        ArrData(7, 1) = "0"
        If tEvaTgsTam.Rows.Count = 0 Then
        Else
            For idx = 0 To tEvaTgsTam.Rows.Count - 1
                ArrData(7, 1) = Int(ArrData(7, 1)) + Int(tEvaTgsTam.Rows(idx).Item(1).ToString)
            Next
        End If
        Total += Int(ArrData(7, 1))

        tEvaHukDis = New DataTable
        If cb0.Text = "Bulanan" Then str = "AND date_part('year',hd_creadt) = '" & Val(cb1.Text) & "' AND date_part('month',hd_creadt) = '" & cb2.SelectedIndex + 1 & "'" Else str = "AND date_part('year',hd_creadt) = '" & Val(cb1.Text) & "'"
        sql = "SELECT b.user_name as a, COUNT(b.user_name) AS b FROM (SELECT d.user_name,a.hd_creadt FROM rwdisiplin a, web_user d WHERE a.hd_creaby = d.user_id " & str & ") as b GROUP BY user_name ORDER BY b DESC"

        SetTabelPG(tEvaHukDis, sql)
        ArrData(8, 0) = "Riwayat Hukuman Disiplin"
        ArrData(8, 1) = "0"
        If tEvaHukDis.Rows.Count = 0 Then
        Else
            For idx = 0 To tEvaHukDis.Rows.Count - 1
                ArrData(8, 1) = Int(ArrData(8, 1)) + Int(tEvaHukDis.Rows(idx).Item(1).ToString)
            Next
        End If
        Total += Int(ArrData(8, 1))

        tEvaEfile = New DataTable
        ' Upload records are filtered by the log's tgfile date and grouped by the name from
        ' efile_auth_user, rather than by web_user.
        If cb0.Text = "Bulanan" Then str = "AND date_part('year',a.tgfile) = '" & Val(cb1.Text) & "' AND date_part('month',a.tgfile) = '" & cb2.SelectedIndex + 1 & "'" Else str = "AND date_part('year',a.tgfile) = '" & Val(cb1.Text) & "'"
        sql = "SELECT b.nama as a, COUNT(b.nama) AS b FROM (SELECT a.iduser, d.nama FROM efile_log_file a, efile_auth_user d WHERE a.iduser = d.iduser " & str & ") AS b GROUP BY b.nama ORDER BY b DESC"

        SetTabelPG(tEvaEfile, sql)
        ArrData(9, 0) = "Upload Dokumen Elektronik"
        ArrData(9, 1) = "0"
        If tEvaEfile.Rows.Count = 0 Then
        Else
            For idx = 0 To tEvaEfile.Rows.Count - 1
                ArrData(9, 1) = Int(ArrData(9, 1)) + Int(tEvaEfile.Rows(idx).Item(1).ToString)
            Next
        End If
        Total += Int(ArrData(9, 1))


        ArrData(10, 0) = "Jumlah Total"
        ' Total is converted implicitly to a string. For example, category sums of 8, 2 and 0 with
        ' the rest empty store "10".
        ArrData(10, 1) = Total

    End Sub

    Private Sub SetChart()
        ' Copies all 11 ArrData rows, total included, into a two-column table bound to the grid,
        ' so the grid lists each category plus the grand total.
        Dim dt As DataTable = New DataTable
        Dim bs As BindingSource = New BindingSource
        Dim idx As Integer = 0

        With dt
            .Columns.Add("Uraian")
            .Columns.Add("Jumlah")
        End With

        For i As Integer = 0 To ArrData.GetUpperBound(0)
            dt.Rows.Add(ArrData(i, 0), ArrData(i, 1))
        Next

        If dt.Rows.Count = 0 Then Exit Sub

        bs.DataSource = dt
        grdEval.DataSource = bs
        grdEval.Columns(0).Width = 250
        grdEval.Columns(1).Width = 100
        grdEval.Columns(1).DefaultCellStyle.Format = "##,#"

        Dim Rnd As New System.Random

        Chart1.Series(0).Points.Clear()
        ' The loop runs por from 1 to Count - 1 and plots row por - 1. With 11 rows this covers
        ' rows 0 to 9, so the total row is left off the chart. The old points are cleared first so
        ' that repeated clicks do not stack points.
        For por As Integer = 1 To dt.Rows.Count - 1
            Dim dp As DataVisualization.Charting.DataPoint = Chart1.Series(0).Points.Add(Int(dt.Rows(por - 1).Item(1)))
            ' Each point gets a random colour from one Random instance per call, so colours change
            ' on every redraw.
            Dim clr As Color = Color.FromArgb(Rnd.Next(256), Rnd.Next(256), Rnd.Next(256))
            dp.Color = clr
        Next

        ' Shows each point's value as a label and in the legend. It also hides both major grids
        ' and makes the chart area transparent before binding.
        Chart1.Series("Series1").IsValueShownAsLabel = True
        Chart1.ChartAreas(0).AxisX.MajorGrid.Enabled = False
        Chart1.ChartAreas(0).AxisY.MajorGrid.Enabled = False
        Chart1.ChartAreas(0).BackColor = Color.Transparent
        Chart1.Series("Series1").IsVisibleInLegend = True
        Chart1.DataBind()
    End Sub

End Class
