' Handles dragging the window, image feedback on picture-box buttons, an accordion of collapsible
' panels and two database-fed charts. Dragging uses three handlers on pTop that share
' m_MousePressed, m_OldX and m_OldY, so MouseDown must run before MouseMove has any effect. Each
' picture box switches among three resource images for pressed, hovered and idle. Clicking one of
' five of them sends a keyword to AturMenuKanan, which resizes pP1 and pR1 to pR4 so that after a
' click at most one is expanded. SetTabSKP and SetTabCuti each build an SQL query from the
' identifier they receive, pass a DataTable to SetTabel and bind the rows they get back to Chart1
' or Chart3.
Partial Public Class frm11_Personal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds one class-style bit to the creation parameters the base form supplies and keeps every
    ''' other style the base set. The value is read when the window handle is created, so a change
    ''' only applies to a newly created handle.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or &H200
            Return cp
        End Get
    End Property
    ''' <summary>
    ''' Starts a drag by recording the pointer's screen position. m_OldX and m_OldY become the
    ''' reference point that pTop_MouseMove measures each step against.
    ''' </summary>
    Private Sub pTop_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles pTop.MouseDown
        ' e.Location is relative to pTop but is converted through the form, so the stored point is
        ' offset by pTop's position. The move handler uses only differences between two points
        ' converted the same way, so that offset cancels.
        Dim p As Point = Me.PointToScreen(e.Location)
        m_OldX = p.X
        m_OldY = p.Y
        m_MousePressed = True
    End Sub
    Private Sub pTop_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles pTop.MouseMove
        ' Moves only while the button is held and m_WindowState is not Maximized, so a maximized
        ' window stays where it is.
        If m_MousePressed AndAlso m_WindowState <> FormWindowState.Maximized Then
            Dim p As Point = Me.PointToScreen(e.Location)
            ' Shifts the form by how far the pointer moved since the last event. For example, a
            ' last point of (100, 50) and a new point of (110, 55) move the form 10 right and 5
            ' down.
            Me.Location = New Point(Me.Location.X + (p.X - Me.m_OldX), Me.Location.Y + (p.Y - Me.m_OldY))
            ' Updating the reference on every event makes each step incremental. Without it, each
            ' move would add the whole distance from the press point again and the form would run
            ' away from the pointer.
            Me.m_OldX = p.X
            Me.m_OldY = p.Y
        End If
    End Sub
    ''' <summary>
    ''' Ends the drag; without this, later moves over pTop would keep dragging the form after the
    ''' button is released.
    ''' </summary>
    Private Sub ptop_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub
    ''' <summary>
    ''' PicX shows the Black arrow while pressed, the White one while the pointer moves over it and
    ''' the Gray one after it leaves. A new ResourceManager is created on every event.
    ''' </summary>
    Private Sub PicX_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicX.MouseDown
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        ' The current image is disposed before the new object from the resource manager is
        ' assigned. The Nothing check covers a box that has no image yet.
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowBlack")
    End Sub
    ''' <summary>
    ''' MouseMove fires on every pointer movement, including while the button is held. So any
    ''' movement replaces the pressed image with the hover one, and the hover image is reloaded each
    ''' time.
    ''' </summary>
    Private Sub PicX_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowWhite")
    End Sub
    Private Sub PicX_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowGray")
    End Sub
    ''' <summary>
    ''' PicP1 uses the same three-state swap, with resource names ending in 2 for pressed, 1 for
    ''' hover and 0 for idle. PicR1 to PicR6 below follow the same numbering with their own name
    ''' stems.
    ''' </summary>
    Private Sub PicP1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicP1.MouseDown
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicP1.Image IsNot Nothing Then PicP1.Image.Dispose()
        PicP1.Image = RM.GetObject("personal2")
    End Sub
    Private Sub PicP1_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicP1.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicP1.Image IsNot Nothing Then PicP1.Image.Dispose()
        PicP1.Image = RM.GetObject("personal1")
    End Sub
    Private Sub PicP1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicP1.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicP1.Image IsNot Nothing Then PicP1.Image.Dispose()
        PicP1.Image = RM.GetObject("personal0")
    End Sub

    Private Sub PicR1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicR1.MouseDown
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicR1.Image IsNot Nothing Then PicR1.Image.Dispose()
        PicR1.Image = RM.GetObject("jab2")
    End Sub
    Private Sub PicR1_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicR1.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicR1.Image IsNot Nothing Then PicR1.Image.Dispose()
        PicR1.Image = RM.GetObject("jab1")
    End Sub
    Private Sub PicR1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicR1.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicR1.Image IsNot Nothing Then PicR1.Image.Dispose()
        PicR1.Image = RM.GetObject("jab0")
    End Sub

    Private Sub PicR2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicR2.MouseDown
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicR2.Image IsNot Nothing Then PicR2.Image.Dispose()
        PicR2.Image = RM.GetObject("gol2")
    End Sub
    Private Sub PicR2_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicR2.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicR2.Image IsNot Nothing Then PicR2.Image.Dispose()
        PicR2.Image = RM.GetObject("gol1")
    End Sub
    Private Sub PicR2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicR2.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicR2.Image IsNot Nothing Then PicR2.Image.Dispose()
        PicR2.Image = RM.GetObject("gol0")
    End Sub

    Private Sub PicR3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicR3.MouseDown
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicR3.Image IsNot Nothing Then PicR3.Image.Dispose()
        PicR3.Image = RM.GetObject("dik2")
    End Sub
    Private Sub PicR3_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicR3.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicR3.Image IsNot Nothing Then PicR3.Image.Dispose()
        PicR3.Image = RM.GetObject("dik1")
    End Sub
    Private Sub PicR3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicR3.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicR3.Image IsNot Nothing Then PicR3.Image.Dispose()
        PicR3.Image = RM.GetObject("dik0")
    End Sub

    Private Sub PicR4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicR4.MouseDown
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicR4.Image IsNot Nothing Then PicR4.Image.Dispose()
        PicR4.Image = RM.GetObject("lat2")
    End Sub
    Private Sub PicR4_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicR4.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicR4.Image IsNot Nothing Then PicR4.Image.Dispose()
        PicR4.Image = RM.GetObject("lat1")
    End Sub
    Private Sub PicR4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicR4.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicR4.Image IsNot Nothing Then PicR4.Image.Dispose()
        PicR4.Image = RM.GetObject("lat0")
    End Sub
    Private Sub PicR5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicR5.MouseDown
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicR5.Image IsNot Nothing Then PicR5.Image.Dispose()
        PicR5.Image = RM.GetObject("tam2")
    End Sub
    Private Sub PicR5_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicR5.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicR5.Image IsNot Nothing Then PicR5.Image.Dispose()
        PicR5.Image = RM.GetObject("tam1")
    End Sub
    Private Sub PicR5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicR5.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicR5.Image IsNot Nothing Then PicR5.Image.Dispose()
        PicR5.Image = RM.GetObject("tam0")
    End Sub
    Private Sub PicR6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicR6.MouseDown
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicR6.Image IsNot Nothing Then PicR6.Image.Dispose()
        PicR6.Image = RM.GetObject("har2")
    End Sub
    Private Sub PicR6_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicR6.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicR6.Image IsNot Nothing Then PicR6.Image.Dispose()
        PicR6.Image = RM.GetObject("har1")
    End Sub
    Private Sub PicR6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicR6.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicR6.Image IsNot Nothing Then PicR6.Image.Dispose()
        PicR6.Image = RM.GetObject("har0")
    End Sub
    ''' <summary>
    ''' Each click passes a distinct keyword so AturMenuKanan knows which panel to toggle. PicP1
    ''' maps to pP1, and PicR1 to PicR4 map to pR1 to pR4.
    ''' </summary>
    Private Sub PicP1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicP1.Click
        AturMenuKanan("nol", True)
    End Sub
    Private Sub PicR1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicR1.Click
        AturMenuKanan("satu", True)
    End Sub
    Private Sub PicR2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicR2.Click
        AturMenuKanan("dua", True)
    End Sub
    Private Sub PicR3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicR3.Click
        AturMenuKanan("tiga", True)
    End Sub
    Private Sub PicR4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicR4.Click
        AturMenuKanan("empat", True)
    End Sub
    ''' <summary>
    ''' Returns to frm0_menu: the menu is shown and enabled before this form closes, then given
    ''' focus.
    ''' </summary>
    Private Sub PicX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicX.Click
        frm0_menu.Visible = True
        frm0_menu.Enabled = True
        Me.Close()
        frm0_menu.Focus()
    End Sub
    ''' <summary>
    ''' Accordion logic for the side panels: the panel named by kontrol toggles between its
    ''' collapsed and expanded height, and every other panel is forced to collapsed. pP1 uses 45 and
    ''' 550; pR1 to pR4 use 40 and 420. For example, with pR2 at 40, "dua" sets it to 420 and
    ''' collapses the rest; a second "dua" returns it to 40. A keyword outside the five cases
    ''' changes nothing.
    ''' </summary>
    Private Sub AturMenuKanan(ByVal kontrol As String, ByVal stat As Boolean)
        Try
            If stat = True Then
                Select Case kontrol
                    Case "nol"
                        ' The toggle tests for the exact collapsed height. Any other height,
                        ' including one changed by layout, counts as expanded and collapses.
                        If pP1.Height = 45 Then
                            pP1.Height = 550
                        Else
                            pP1.Height = 45
                        End If
                        pR1.Height = 40
                        pR2.Height = 40
                        pR3.Height = 40
                        pR4.Height = 40
                    Case "satu"
                        pP1.Height = 45
                        If pR1.Height = 40 Then
                            pR1.Height = 420
                        Else
                            pR1.Height = 40
                        End If
                        pR2.Height = 40
                        pR3.Height = 40
                        pR4.Height = 40
                    Case "dua"
                        pP1.Height = 45
                        pR1.Height = 40
                        If pR2.Height = 40 Then
                            pR2.Height = 420
                        Else
                            pR2.Height = 40
                        End If
                        pR3.Height = 40
                        pR4.Height = 40
                    Case "tiga"
                        pP1.Height = 45
                        pR1.Height = 40
                        pR2.Height = 40
                        If pR3.Height = 40 Then
                            pR3.Height = 420
                        Else
                            pR3.Height = 40
                        End If
                        pR4.Height = 40
                    Case "empat"
                        pP1.Height = 45
                        pR1.Height = 40
                        pR2.Height = 40
                        pR3.Height = 40
                        If pR4.Height = 40 Then
                            pR4.Height = 420
                        Else
                            pR4.Height = 40
                        End If
                End Select
            Else
                pP1.Height = 45
                pR1.Width = 40
                pR2.Width = 40
                pR3.Width = 40
                pR4.Width = 40
            End If
        Catch ex As Exception
            ' Any exception raised while resizing is caught and shown with this fixed message, so
            ' it never reaches the click handler.
            MsgBox("Maaf layar terlalu kecil!!", MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Builds a five-year series for the given identifier, newest first, binds it to Chart1 and
    ''' shows the current and two previous years in labels. Years with no record still appear with
    ''' value 0, so the chart gets exactly five points whenever the query returns at least one row.
    ''' </summary>
    Private Sub SetTabSKP(ByVal nipe As String)
        Dim strSQL As String
        Dim dt As DataTable
        Dim dr As DataRow()
        ' For each period, b is 40% of the mean of the rating columns plus 60% of the mean of the
        ' matching skp_tabdetil scores, rounded to 2 places. When tab_kep is 0 it is left out, and
        ' five columns are averaged instead of six. For example, five columns of 80 with tab_kep 0
        ' and a detail mean of 90 give 80*0.4 + 90*0.6 = 86. Single quotes in nipe are doubled so
        ' it stays inside the string literal.
        strSQL = "SELECT tab_periodth as a," & _
                 "ROUND((((Select Case When tab_kep :: NUMERIC <> 0 THEN ((A.tab_op :: NUMERIC + A.tab_int :: NUMERIC + A.tab_kom :: NUMERIC + A.tam_dis :: NUMERIC + A.tab_kjs :: NUMERIC + A.tab_kep :: NUMERIC) / 6 ) ELSE ((A.tab_op :: NUMERIC + A.tab_int :: NUMERIC + A.tab_kom :: NUMERIC + A.tam_dis :: NUMERIC + A.tab_kjs :: NUMERIC ) / 5 ) END) * 40 / 100 ) + ( (SELECT avg(kon_tab_nilskp::NUMERIC) from skp_tabdetil WHERE kon_tab_id = a.tab_id) :: NUMERIC * 60 / 100 ))::NUMERIC,2) as b " & _
                 "FROM skp_tabskp a WHERE tab_nip = '" & Replace(nipe, "'", "''") & "' ORDER BY tab_periodth DESC"

        Try
            dt = New DataTable
            SetTabel(dt, strSQL, "dua")
            ' When the query returns no rows, the chart and labels keep whatever they showed
            ' before.
            If dt.Rows.Count <> 0 Then
                ' th is the current calendar year; the loop below looks up years th down to th-4,
                ' matching column a as text.
                Dim th As Integer = Year(DateValue(Now))
                Dim dtx As New DataTable
                dtx.Columns.Add("th", GetType(String))
                dtx.Columns.Add("skp", GetType(Decimal))
                Dim arrnilai(4) As Decimal
                Dim i As Integer = 0
                Do While i <= 4
                    ' If several rows share a period, only the first one returned is used.
                    dr = dt.Select("a='" & (th - i).ToString & "'")
                    If dr.Length > 0 Then
                        ' Rounding is away from zero, so 86.125 becomes 86.13 rather than the
                        ' banker's-rounding result 86.12.
                        arrnilai(i) = Math.Round(Desimal(dr(0)("b")), 2, MidpointRounding.AwayFromZero)
                    Else
                        ' A year missing from the query result is plotted as 0 instead of being
                        ' dropped.
                        arrnilai(i) = 0
                    End If
                    i = i + 1
                Loop
                Dim x As Integer = 0
                Do While x <= 4
                    ' Row x holds year th-x, so row 0 is the current year and row 4 the oldest.
                    dtx.Rows.Add((th - x).ToString, arrnilai(x))
                    x = x + 1
                Loop


                ' dtx always has five rows at this point, so this branch always runs.
                If dtx.Rows.Count <> 0 Then
                    ' untuk chart
                    Chart1.DataSource = dtx
                    Chart1.Series("Series1").XValueMember = "th"
                    Chart1.Series("Series1").YValueMembers = "skp"
                    Chart1.Series("Series1").IsValueShownAsLabel = True
                    Chart1.ChartAreas(0).AxisX.MajorGrid.Enabled = False
                    Chart1.ChartAreas(0).AxisY.MajorGrid.Enabled = False
                    Chart1.ChartAreas(0).BackColor = Color.Transparent
                    ' DataBind fills the Points collection, so it has to run before the points
                    ' below are coloured.
                    Chart1.DataBind()
                    ' Indexes 0 to 4 exist because dtx has exactly five rows. Each position gets a
                    ' fixed colour in row order, from the current year to the oldest.
                    Chart1.Series(0).Points(0).Color = Color.FromArgb(108, 202, 202)
                    Chart1.Series(0).Points(1).Color = Color.FromArgb(255, 109, 96)
                    Chart1.Series(0).Points(2).Color = Color.FromArgb(248, 212, 72)
                    Chart1.Series(0).Points(3).Color = Color.FromArgb(88, 199, 242)
                    Chart1.Series(0).Points(4).Color = Color.FromArgb(34, 139, 34)
                End If

                ' The labels show rows 0 to 2, the current year and the two before it. Each year
                ' is prefixed with "SKP" and its value is shown next to it.
                lblSKPx0.Text = "SKP " & dtx.Rows(0).Item(0).ToString
                lblSKPx1.Text = dtx.Rows(0).Item(1).ToString
                lblSKPy0.Text = "SKP " & dtx.Rows(1).Item(0).ToString
                lblSKPy1.Text = dtx.Rows(1).Item(1).ToString
                lblSKPz0.Text = "SKP " & dtx.Rows(2).Item(0).ToString
                lblSKPz1.Text = dtx.Rows(2).Item(1).ToString

                'SET NULL
                dtx = Nothing
            End If
        Catch exc As Exception
            ' Any failure is reported, though the chart may be left partly configured.
            MsgBox(exc.Message, MsgBoxStyle.Critical)
            dt = Nothing
        End Try
        dt = Nothing
    End Sub
    ''' <summary>
    ''' Sums mcuti_jml per year where mcuti_jenis is '1' for the given identifier and binds the
    ''' result straight to Chart3, newest first. Unlike SetTabSKP, years without records are not
    ''' filled in, so the number of points follows the data. With no rows the chart is left
    ''' unchanged.
    ''' </summary>
    Private Sub SetTabCuti(ByVal nipe As String)
        Dim strSQL As String
        Dim dt As DataTable
        strSQL = "SELECT a.mcuti_thn as a, SUM(a.mcuti_jml) b FROM mts_cuti a WHERE a.mcuti_nip = '" & Replace(nipe, "'", "''") & "' AND a.mcuti_jenis = '1' GROUP BY mcuti_thn ORDER BY mcuti_thn DESC"

        dt = New DataTable
        Try
            SetTabel(dt, strSQL, "dua")
            If dt.Rows.Count <> 0 Then
                Chart3.DataSource = dt
                ' The query's column aliases a and b are the member names the series binds to, so
                ' renaming them in the SQL means changing these two lines as well.
                Chart3.Series("Series1").XValueMember = "a"
                Chart3.Series("Series1").YValueMembers = "b"
                Chart3.Series("Series1").IsValueShownAsLabel = True
                Chart3.ChartAreas(0).AxisX.MajorGrid.Enabled = False
                Chart3.ChartAreas(0).AxisY.MajorGrid.Enabled = False
                Chart3.ChartAreas(0).BackColor = Color.Transparent
                Chart3.DataBind()
            End If
        Catch exc As Exception
            ' Errors are reported to the user here as well.
            MsgBox(exc.Message, MsgBoxStyle.Critical)
            dt = Nothing
        End Try
        dt = Nothing
    End Sub
End Class
