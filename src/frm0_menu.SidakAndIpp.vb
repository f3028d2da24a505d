' Drives two dashboard panels of the main menu form: a yearly summary of service requests by
' status, shown in a grid and a chart, and a score breakdown for the employee identified by
' Pengguna(0). RekapLayanan runs five counting queries, fills one DataTable with a row per
' service, and binds the grid and seven text boxes through one BindingSource. Moving the grid's
' current row changes txtNam, whose TextChanged handler reads the bound boxes and redraws Chart1
' through SetChart. LoadIpp runs one query, sums its weighted columns into a score and charts the
' parts on Chart2. The remaining handlers recolor tiles and swap images on mouse events, fold or
' unfold the panel, and open other forms after a permission check, hiding this one.
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Text.RegularExpressions
Imports System.Math

Partial Public Class frm0_menu
    Inherits System.Windows.Forms.Form

#Region "pSidak"

    ''' <summary>
    ''' Takes six status counts in the order of the grid columns usul through diambil, writes them
    ''' into six labels and a total, and rebinds Chart1 to a fresh table of label and count. Any
    ''' exception, such as a missing "Series1" series, is caught and dropped, which leaves the chart
    ''' as it was.
    ''' </summary>
    Private Sub SetChart(a As Integer, b As Integer, c As Integer, d As Integer, e As Integer, f As Integer)
        Try
            Dim tbl_clr As New DataTable

            tbl_clr.Columns.Add("gol", GetType(String))
            tbl_clr.Columns.Add("jml", GetType(Integer))

            With tbl_clr
                .Rows.Add("USULAN", a)
                .Rows.Add("MASUK BKD", b)
                .Rows.Add("BKN / ASMANAN", c)
                .Rows.Add("TMS", d)
                .Rows.Add("SELESAI", e)
                .Rows.Add("DIAMBIL", f)

            End With

            lbl0.Text = "Usulan = " & a
            lbl1.Text = "Masuk BKD = " & b
            lbl2.Text = "BKN/Asmanan = " & c
            lbl3.Text = "TMS = " & d
            lbl4.Text = "Selesai = " & e
            lbl5.Text = "Diambil = " & f
            ' The total is the plain sum of the six counts, formatted with a group separator and
            ' no decimals; counts 1200, 30, 4, 0, 0, 0 give 1234, shown as 1,234 where the culture
            ' groups with commas.
            lblTot.Text = "Total " & txtNam.Text & " Sebanyak " & Format(Desimal(a + b + c + d + e + f), "##,0")

            If tbl_clr.Rows.Count <> 0 Then
                Chart1.DataSource = tbl_clr

                Chart1.Series("Series1").XValueMember = "gol"
                Chart1.Series("Series1").YValueMembers = "jml"
                Chart1.Series("Series1").IsValueShownAsLabel = True

                Chart1.ChartAreas(0).AxisX.MajorGrid.Enabled = False
                Chart1.ChartAreas(0).AxisY.MajorGrid.Enabled = False

                Chart1.ChartAreas(0).BackColor = Color.Transparent

                ' Points exist only after DataBind, so the coloring below has to come after this
                ' call.
                Chart1.DataBind()

                ' Indexes 0 to 5 follow the Rows.Add order above; adding or reordering a row
                ' without changing this list colors the wrong bar or raises an error that the
                ' Catch hides.
                Chart1.Series(0).Points(0).Color = Color.FromArgb(108, 202, 202)

                Chart1.Series(0).Points(1).Color = Color.FromArgb(255, 109, 96) 'merah muda 
                Chart1.Series(0).Points(2).Color = Color.FromArgb(248, 212, 72) 'kuni
                Chart1.Series(0).Points(3).Color = Color.FromArgb(88, 199, 242)  'biru
                Chart1.Series(0).Points(4).Color = Color.FromArgb(34, 139, 34) 'ijo
                Chart1.Series(0).Points(5).Color = Color.FromArgb(255, 20, 147)  ' DeepPink

            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Redraws Chart1 from the text boxes, which the bindings made in RekapLayanan keep on the
    ''' grid's current row.
    ''' </summary>
    Private Sub DGV_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellContentClick
        SetChart(Desimal(gol1.Text), Desimal(Gol2.Text), Desimal(Gol3.Text), Desimal(Gol4.Text), _
                 Desimal(Gol5.Text), Desimal(Gol6.Text))
    End Sub

    ''' <summary>
    ''' Gives the first, title column all width beyond a fixed 352 pixels kept for the other
    ''' columns; a 900-pixel grid makes it 548 wide. The RowCount check skips this before data is
    ''' bound, when Columns(0) may not exist.
    ''' </summary>
    Private Sub DGV_Resize(sender As Object, e As EventArgs) Handles DGV.Resize
        With DGV
            If .RowCount <> 0 Then
                .Columns(0).Width = .Width - 352
            End If

        End With

    End Sub
    ''' <summary>
    ''' Builds the service summary for the current year. Each of the five queries returns one row
    ''' per status code with its count, and those counts are spread into the six numeric columns of
    ''' tbltmp under the matching title from jud.
    ''' </summary>
    Private Sub RekapLayanan()

        Dim sql(4), jud(4) As String
        ' The cuti query filters on its stored year column, while the other four use date_part on
        ' their creation timestamps; every query groups by status, so a code comes back at most
        ' once.
        sql(0) = "SELECT a.mcuti_stat, count(a.mcuti_stat) stat FROM mts_cuti a WHERE " & _
                    " a.mcuti_thn = '" & Year(Now) & "' group by a.mcuti_stat order by mcuti_stat"

        sql(1) = "SELECT a.pen_stat, count(a.pen_stat) jml FROM mts_pensiun a WHERE " & _
                    "date_part('year',a.pen_creadt) = '" & Year(Now) & "' group by a.pen_stat order by pen_stat"
        ' The three card queries read the same table and differ only in the kar_jns values they
        ' accept.
        sql(2) = "SELECT a.kar_stat, count(a.kar_stat) stat FROM mts_kartu a WHERE " & _
                    "date_part('year',a.kar_creadt) = '" & Year(Now) & "' AND a.kar_jns = '076' group by a.kar_stat order by kar_stat"
        sql(3) = "SELECT a.kar_stat, count(a.kar_stat) stat FROM mts_kartu a WHERE " & _
            "date_part('year',a.kar_creadt) = '" & Year(Now) & "' AND a.kar_jns = '074' group by a.kar_stat order by kar_stat"
        sql(4) = "SELECT a.kar_stat, count(a.kar_stat) stat FROM mts_kartu a WHERE " & _
                  "date_part('year',a.kar_creadt) = '" & Year(Now) & "' AND (a.kar_jns = '072' OR a.kar_jns = '073')group by a.kar_stat order by kar_stat"

        jud(0) = "Usul Cuti"
        jud(1) = "Usul Pensiun"
        jud(2) = "Usul Satyalancana"
        jud(3) = "Usul Kartu Pegawai"
        jud(4) = "Usul Karis/Karsu"

        ' Data of my table
        Dim tbltmp As New DataTable
        tbltmp.Columns.Add("jenis", GetType(System.String))
        tbltmp.Columns.Add("usul", GetType(Integer))
        tbltmp.Columns.Add("bkd", GetType(Integer))
        tbltmp.Columns.Add("asmanan", GetType(Integer))
        tbltmp.Columns.Add("tms", GetType(Integer))
        tbltmp.Columns.Add("selesai", GetType(Integer))
        tbltmp.Columns.Add("diambil", GetType(Integer))

        Dim tbl As DataTable
        ' Slots 1 to 6 hold the counts for status codes 1 to 6; slot 0 takes code 0 but is never
        ' written to the table.
        Dim usul(6) As Integer
        For v = 0 To 4
            tbl = New DataTable
            SetTabelPG(tbl, sql(v))
            For w = 0 To 6
                ' Cleared for each service so counts from the previous query do not carry into the
                ' next row.
                usul(w) = 0
            Next
            If tbl.Rows.Count <> 0 Then
                For t = 0 To tbl.Rows.Count - 1
                    ' The status value itself is the array index: rows (1, 5) and (3, 2) set
                    ' usul(1)=5 and usul(3)=2, giving the row title, 5, 0, 2, 0, 0, 0. A status
                    ' above 6 or below 0 raises IndexOutOfRangeException, which this method does
                    ' not catch.
                    usul(Int(tbl.Rows(t)(0))) = Int(tbl.Rows(t)(1))
                Next

            End If
            tbltmp.Rows.Add(jud(v), usul(1), usul(2), usul(3), usul(4), usul(5), usul(6))
        Next


        ' One BindingSource feeds both the grid and the text boxes, so selecting a grid row moves
        ' the position that every bound box reads from.
        Dim bnd As New BindingSource

        bnd.DataSource = tbltmp

        DGV.DataSource = bnd

        ' Existing bindings are cleared first because a control cannot take a second binding on
        ' the same Text property; without this, calling the method again would throw.
        txtNam.DataBindings.Clear()
        gol1.DataBindings.Clear()
        Gol2.DataBindings.Clear()
        Gol3.DataBindings.Clear()
        Gol4.DataBindings.Clear()
        Gol5.DataBindings.Clear()
        Gol6.DataBindings.Clear()

        gol1.DataBindings.Add(New Binding("Text", bnd, "usul", True))
        Gol2.DataBindings.Add(New Binding("Text", bnd, "bkd", True))
        Gol3.DataBindings.Add(New Binding("Text", bnd, "asmanan", True))
        Gol4.DataBindings.Add(New Binding("Text", bnd, "tms", True))
        Gol5.DataBindings.Add(New Binding("Text", bnd, "selesai", True))
        Gol6.DataBindings.Add(New Binding("Text", bnd, "diambil", True))

        ' txtNam is bound last: binding it can set its text to the current row's title and raise
        ' TextChanged, and that handler reads gol1 to Gol6, which must already be bound to show
        ' the right counts.
        txtNam.DataBindings.Add(New Binding("Text", bnd, "jenis", True))

        HeadingRekapLayanan()

    End Sub

    ''' <summary>
    ''' The titles in jud are all different, so this fires whenever the current grid row changes and
    ''' redraws Chart1 for that row.
    ''' </summary>
    Private Sub txtNam_TextChanged(sender As Object, e As EventArgs) Handles txtNam.TextChanged

        SetChart(Desimal(gol1.Text), Desimal(Gol2.Text), Desimal(Gol3.Text), Desimal(Gol4.Text), _
                 Desimal(Gol5.Text), Desimal(Gol6.Text))

    End Sub

    ''' <summary>
    ''' Each tile uses three shades: MouseMove sets the hover shade, MouseDown the pressed shade,
    ''' and MouseLeave restores the resting shade. Tiles 1, 7 and 8 share one set of shades, and
    ''' tiles 3 and 4 share another.
    ''' </summary>
    Private Sub sidak_pic_1_MouseDown(sender As Object, e As EventArgs) Handles sidak_pic_1.MouseDown
        sidak_pic_1.BackColor = Color.FromArgb(159, 17, 65)
    End Sub

    Private Sub sidak_pic_1_MouseLeave(sender As Object, e As EventArgs) Handles sidak_pic_1.MouseLeave
        sidak_pic_1.BackColor = Color.FromArgb(209, 17, 65)
    End Sub

    Private Sub sidak_pic_1_MouseMove(sender As Object, e As MouseEventArgs) Handles sidak_pic_1.MouseMove
        sidak_pic_1.BackColor = Color.FromArgb(109, 17, 65)
    End Sub

    Private Sub sidak_pic_2_MouseDown(sender As Object, e As EventArgs) Handles sidak_pic_2.MouseDown
        sidak_pic_2.BackColor = Color.FromArgb(0, 100, 219)
    End Sub

    Private Sub sidak_pic_2_MouseLeave(sender As Object, e As EventArgs) Handles sidak_pic_2.MouseLeave
        sidak_pic_2.BackColor = Color.FromArgb(0, 174, 219)
    End Sub

    Private Sub sidak_pic_2_MouseMove(sender As Object, e As MouseEventArgs) Handles sidak_pic_2.MouseMove
        sidak_pic_2.BackColor = Color.FromArgb(0, 50, 219)
    End Sub

    Private Sub sidak_pic_3_MouseDown(sender As Object, e As EventArgs) Handles sidak_pic_3.MouseDown
        sidak_pic_3.BackColor = Color.SaddleBrown
    End Sub

    Private Sub sidak_pic_3_MouseLeave(sender As Object, e As EventArgs) Handles sidak_pic_3.MouseLeave
        sidak_pic_3.BackColor = Color.DarkOrange
    End Sub

    Private Sub sidak_pic_3_MouseMove(sender As Object, e As MouseEventArgs) Handles sidak_pic_3.MouseMove
        sidak_pic_3.BackColor = Color.Chocolate
    End Sub

    Private Sub sidak_pic_4_MouseDown(sender As Object, e As EventArgs) Handles sidak_pic_4.MouseDown
        sidak_pic_4.BackColor = Color.SaddleBrown
    End Sub

    Private Sub sidak_pic_4_MouseLeave(sender As Object, e As EventArgs) Handles sidak_pic_4.MouseLeave
        sidak_pic_4.BackColor = Color.DarkOrange
    End Sub

    Private Sub sidak_pic_4_MouseMove(sender As Object, e As MouseEventArgs) Handles sidak_pic_4.MouseMove
        sidak_pic_4.BackColor = Color.Chocolate
    End Sub

    Private Sub sidak_pic_5_MouseDown(sender As Object, e As EventArgs) Handles sidak_pic_5.MouseDown
        sidak_pic_5.BackColor = Color.FromArgb(100, 177, 89)
    End Sub

    Private Sub sidak_pic_5_MouseLeave(sender As Object, e As EventArgs) Handles sidak_pic_5.MouseLeave
        sidak_pic_5.BackColor = Color.FromArgb(50, 177, 89)
    End Sub

    Private Sub sidak_pic_5_MouseMove(sender As Object, e As MouseEventArgs) Handles sidak_pic_5.MouseMove
        sidak_pic_5.BackColor = Color.FromArgb(150, 177, 89)
    End Sub

    Private Sub sidak_pic_6_MouseDown(sender As Object, e As EventArgs) Handles sidak_pic_6.MouseDown
        sidak_pic_6.BackColor = Color.FromArgb(255, 196, 50)
    End Sub

    Private Sub sidak_pic_6_MouseLeave(sender As Object, e As EventArgs) Handles sidak_pic_6.MouseLeave
        sidak_pic_6.BackColor = Color.FromArgb(255, 196, 37)
    End Sub

    Private Sub sidak_pic_6_MouseMove(sender As Object, e As MouseEventArgs) Handles sidak_pic_6.MouseMove
        sidak_pic_6.BackColor = Color.FromArgb(255, 196, 150)
    End Sub

    Private Sub sidak_pic_7_MouseDown(sender As Object, e As EventArgs) Handles sidak_pic_7.MouseDown
        sidak_pic_7.BackColor = Color.FromArgb(159, 17, 65)
    End Sub

    Private Sub sidak_pic_7_MouseLeave(sender As Object, e As EventArgs) Handles sidak_pic_7.MouseLeave
        sidak_pic_7.BackColor = Color.FromArgb(209, 17, 65)
    End Sub

    Private Sub sidak_pic_7_MouseMove(sender As Object, e As MouseEventArgs) Handles sidak_pic_7.MouseMove
        sidak_pic_7.BackColor = Color.FromArgb(109, 17, 65)
    End Sub

    Private Sub sidak_pic_8_MouseDown(sender As Object, e As EventArgs) Handles sidak_pic_8.MouseDown
        sidak_pic_8.BackColor = Color.FromArgb(159, 17, 65)
    End Sub

    Private Sub sidak_pic_8_MouseLeave(sender As Object, e As EventArgs) Handles sidak_pic_8.MouseLeave
        sidak_pic_8.BackColor = Color.FromArgb(209, 17, 65)
    End Sub

    Private Sub sidak_pic_8_MouseMove(sender As Object, e As MouseEventArgs) Handles sidak_pic_8.MouseMove
        sidak_pic_8.BackColor = Color.FromArgb(109, 17, 65)
    End Sub

    Private Sub sidak_pic_9_MouseDown(sender As Object, e As EventArgs) Handles sidak_pic_9.MouseDown
        sidak_pic_9.BackColor = Color.Purple
    End Sub

    Private Sub sidak_pic_9_MouseLeave(sender As Object, e As EventArgs) Handles sidak_pic_9.MouseLeave
        sidak_pic_9.BackColor = Color.Magenta
    End Sub

    Private Sub sidak_pic_9_MouseMove(sender As Object, e As MouseEventArgs) Handles sidak_pic_9.MouseMove
        sidak_pic_9.BackColor = Color.DeepPink
    End Sub

    Private Sub picSidak_Click(sender As Object, e As EventArgs) Handles picSidak.Click
        ' The folded state is recognised only by the panel matching pSidakUp's height exactly; any
        ' other height counts as unfolded and folds on click.
        If pSidak.Height = pSidakUp.Height Then
            ' The unfolded height is the header plus the heights of tiles 9, 3 and 6 plus 25
            ' pixels; with 80-pixel tiles and a 40-pixel header that gives 305.
            Dim yy As Integer = sidak_pic_9.Height + sidak_pic_3.Height + sidak_pic_6.Height + (pSidakUp.Height) + 25
            pSidak.Height = yy
            AturMenu("Nol")
        Else
            pSidak.Height = pSidakUp.Height
        End If
    End Sub

    Private Sub picSidak_MouseDown(sender As Object, e As MouseEventArgs) Handles picSidak.MouseDown
        ' picSidak's three mouse handlers each reassign RM and load a named image: sidak_down when
        ' pressed, siDAK on leave and sidak_up while moving. The shown image is disposed before
        ' the new one is assigned, so its GDI resources are released at once rather than at
        ' collection.
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If picSidak.Image IsNot Nothing Then picSidak.Image.Dispose()
        picSidak.Image = CType(RM.GetObject("sidak_down"), System.Drawing.Image)
    End Sub

    Private Sub picSidak_MouseLeave(sender As Object, e As EventArgs) Handles picSidak.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If picSidak.Image IsNot Nothing Then picSidak.Image.Dispose()
        picSidak.Image = CType(RM.GetObject("siDAK"), System.Drawing.Image)
    End Sub

    Private Sub picSidak_MouseMove(sender As Object, e As MouseEventArgs) Handles picSidak.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If picSidak.Image IsNot Nothing Then picSidak.Image.Dispose()
        picSidak.Image = CType(RM.GetObject("sidak_up"), System.Drawing.Image)
    End Sub

    ''' <summary>
    ''' Every tile click follows one pattern: CekOtoritas checks the permission code against
    ''' Pengguna(1). On success the target form is shown and focused and this form is hidden, not
    ''' closed, so it keeps its state; otherwise a message box refuses.
    ''' </summary>
    Private Sub sidak_pic_1_Click(sender As Object, e As EventArgs) Handles sidak_pic_1.Click
        Dim akses As Boolean
        akses = CekOtoritas(Pengguna(1), "030101")
        If akses Then
            frm51_IzinBelajar.Show()
            frm51_IzinBelajar.Focus()
            Me.Visible = False
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub sidak_pic_2_Click(sender As Object, e As EventArgs) Handles sidak_pic_2.Click
        Dim akses As Boolean
        akses = CekOtoritas(Pengguna(1), "030103")
        If akses Then
            frm52_IzinGelar.Show()
            frm52_IzinGelar.Focus()
            Me.Visible = False
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
        End If

    End Sub

    Private Sub sidak_pic_3_Click(sender As Object, e As EventArgs) Handles sidak_pic_3.Click
        Dim akses As Boolean
        akses = CekOtoritas(Pengguna(1), "0304")
        If akses Then
            frm58_univ.Show()
            frm58_univ.Focus()
            Me.Visible = False
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub sidak_pic_4_Click(sender As Object, e As EventArgs) Handles sidak_pic_4.Click
        Dim akses As Boolean
        akses = CekOtoritas(Pengguna(1), "030102")
        If akses Then
            frm53_TugasBelajar.Show()
            frm53_TugasBelajar.Focus()
            Me.Visible = False
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub sidak_pic_5_Click(sender As Object, e As EventArgs) Handles sidak_pic_5.Click
        Dim akses As Boolean
        akses = CekOtoritas(Pengguna(1), "030201")
        If akses Then

            frm55_AnDik.Show()
            frm55_AnDik.Focus()
            Me.Visible = False
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub sidak_pic_6_Click(sender As Object, e As EventArgs) Handles sidak_pic_6.Click
        Dim akses As Boolean
        akses = CekOtoritas(Pengguna(1), "030202")
        If akses Then
            frm56_AnLat.Show()
            frm56_AnLat.Focus()
            Me.Visible = False
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub sidak_pic_7_Click(sender As Object, e As EventArgs) Handles sidak_pic_7.Click
        Dim akses As Boolean
        akses = CekOtoritas(Pengguna(1), "030203")
        If akses Then

            frm57_AnLatStr.Show()
            frm57_AnLatStr.Focus()
            Me.Visible = False
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub sidak_pic_9_Click(sender As Object, e As EventArgs) Handles sidak_pic_9.Click
        Dim akses As Boolean
        akses = CekOtoritas(Pengguna(1), "030203")
        If akses Then

        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
        End If
    End Sub

#End Region

#Region "pIPP"

    ''' <summary>
    ''' Computes a weighted score for the employee whose identifier is Pengguna(0), using the
    ''' previous calendar year. It shows the four parts and the remainder to 100 as labels and as a
    ''' Chart2 series.
    ''' </summary>
    Private Sub LoadIpp()
        ' If the current year is Y, thnsb is Y-1 and thnseb5 is Y-5, so the range passed to
        ' bobot_dis spans the five years Y-5 through Y-1.
        Dim thnsb As Integer = Year(DateValue(Now())) - 1
        Dim thnseb5 As Integer = thnsb - 4

        ' Single quotes in the identifier are doubled so it stays one SQL string literal, while
        ' the year values are integers and go in unquoted. Columns return in alias order a to l,
        ' which the index reads below rely on.
        Dim sql As String = "select x.pns_pnsnip AS a," & _
            "fullname(x.pns_glrdpn,x.pns_pnsnam,x.pns_glrblk) as b, " & _
            "x.pns_namjab as c, z.nminsduk as d,y.nm_penddk as e,bobot_dik(y.kd_tktdik) as f, " & _
            "bobot_latpim(x.pns_jnsjab,substring(x.pns_kodesl from 1 for 1),x.pns_latstr) as g, bobot_latfun(x.pns_jnsjab) as h," & _
            "bobot_lattek(x.pns_jnsjab,x.pns_pnsnip," & thnsb & ") as i," & _
            "bobot_latsem(x.pns_jnsjab,x.pns_pnsnip," & thnsb & ") as j," & _
            "bobot_skp(x.pns_pnsnip," & thnsb & ") as k, " & _
            "bobot_dis(x.pns_pnsnip," & thnseb5 & "," & thnsb & ") as l " & _
            "FROM dbpns x,penddk y,refunkerdetil z WHERE substring(x.pns_kedhuk FROM 1 FOR 1) = '0' AND " & _
            "x.pns_statpn ='2' " & _
            "AND x.pns_penddk = y.kd_penddk AND x.pns_unitor = z.kdunker AND x.pns_pnsnip = '" & Replace(Pengguna(0), "'", "''") & "'"

        Dim tbl As New DataTable
        Dim num(4) As Decimal
        Dim Ipp As Decimal
        SetTabelPG(tbl, sql)
        ' Only the first returned row is read.
        If tbl.Rows.Count <> 0 Then
            Ipp = 0
            num(0) = Desimal(tbl.Rows(0)(5))
            ' Kompetensi is the sum of the four columns g to j; each of the other parts takes a
            ' single column.
            num(1) = Desimal(tbl.Rows(0)(6)) + Desimal(tbl.Rows(0)(7)) + Desimal(tbl.Rows(0)(8)) + Desimal(tbl.Rows(0)(9))
            num(2) = Desimal(tbl.Rows(0)(10))
            num(3) = Desimal(tbl.Rows(0)(11))

            Ipp = num(0) + num(1) + num(2) + num(3)
            ' Kekurangan is what the score lacks from 100, so the five slices always total 100:
            ' parts 20, 30, 25 and 5 give Ipp 80 and Kekurangan 20.
            num(4) = 100 - Ipp

            ' Rounded to two places for display, so 80.456 shows as 80.46.
            lblIPP0.Text = Math.Round(Ipp, 2)
            lblIPP1.Text = KategoriIPP(Ipp)
            lblIPP2.Text = "Skor IPP " & thnsb
            Dim tbl_clr As New DataTable

            tbl_clr.Columns.Add("Dimensi", GetType(String))
            tbl_clr.Columns.Add("Nilai", GetType(Decimal))

            With tbl_clr
                .Rows.Add("Kualifikasi", num(0))
                .Rows.Add("Kompetensi", num(1))
                .Rows.Add("Kinerja", num(2))
                .Rows.Add("Disiplin", num(3))
                .Rows.Add("Kekurangan", num(4))
            End With


            If tbl_clr.Rows.Count <> 0 Then
                Chart2.DataSource = tbl_clr

                Chart2.Series("Series1").XValueMember = "Dimensi"
                Chart2.Series("Series1").YValueMembers = "Nilai"
                Chart2.Series("Series1").IsValueShownAsLabel = True

                Chart2.ChartAreas(0).AxisX.MajorGrid.Enabled = False
                Chart2.ChartAreas(0).AxisY.MajorGrid.Enabled = False

                Chart2.ChartAreas(0).BackColor = Color.Transparent

                Chart2.DataBind()

                ' Point indexes follow the five Rows.Add calls above.
                Chart2.Series(0).Points(0).Color = Color.FromArgb(108, 202, 202)

                Chart2.Series(0).Points(1).Color = Color.FromArgb(255, 109, 96) 'merah muda 
                Chart2.Series(0).Points(2).Color = Color.FromArgb(248, 212, 72) 'kuni
                Chart2.Series(0).Points(3).Color = Color.FromArgb(88, 199, 242)  'biru
                Chart2.Series(0).Points(4).Color = Color.FromArgb(189, 190, 236)

            End If

            tbl_clr = Nothing
        Else
            ' With no matching row Chart2 is not rebound and keeps what it last showed, while num
            ' keeps its default zeros, so the labels below read 0 for every part.
            lblIPP2.Text = "Skor IPP " & thnsb
            lblIPP0.Text = "0"
            lblIPP1.Text = "kosong"
        End If

        ' These run after both branches, so the part labels are refreshed even when the query
        ' returned nothing.
        lbIPP1.Text = "Kualifikasi " & num(0)
        lbIPP2.Text = "Kompetensi " & num(1)
        lbIPP3.Text = "Kinerja " & num(2)
        lbIPP4.Text = "Disiplin " & num(3)
        lbIPP5.Text = "Kekurangan " & num(4)

        tbl = Nothing

    End Sub

    ''' <summary>
    ''' Works with Chart2_MouseMove: the tooltip is shown on every move over the chart and cleared
    ''' here when the pointer leaves.
    ''' </summary>
    Private Sub Chart2_MouseLeave(sender As Object, e As EventArgs) Handles Chart2.MouseLeave
        ToolTip1.RemoveAll()
    End Sub

    Private Sub pKetX_Paint(sender As Object, e As PaintEventArgs) Handles pKetX.Paint

    End Sub

    ''' <summary>
    ''' Same permission pattern as the tile clicks, using code "12".
    ''' </summary>
    Private Sub btn_nonASN_Click(sender As Object, e As EventArgs) Handles btn_nonASN.Click
        Dim akses As Boolean
        akses = CekOtoritas(Pengguna(1), "12")
        If akses Then
            frm80_nonasn.Show()
            frm80_nonasn.Focus()
            Me.Visible = False
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub sidak_pic_7_MouseDown(sender As Object, e As MouseEventArgs)
    End Sub

    Private Sub sidak_pic_6_MouseDown(sender As Object, e As MouseEventArgs)
    End Sub

    Private Sub sidak_pic_9_MouseDown(sender As Object, e As MouseEventArgs)
    End Sub

    Private Sub sidak_pic_4_MouseDown(sender As Object, e As MouseEventArgs)
    End Sub

    Private Sub sidak_pic_8_MouseDown(sender As Object, e As MouseEventArgs)
    End Sub

    Private Sub sidak_pic_5_MouseDown(sender As Object, e As MouseEventArgs)
    End Sub

    Private Sub sidak_pic_3_MouseDown(sender As Object, e As MouseEventArgs)
    End Sub

    Private Sub sidak_pic_2_MouseDown(sender As Object, e As MouseEventArgs)
    End Sub

    Private Sub sidak_pic_1_MouseDown(sender As Object, e As MouseEventArgs)
    End Sub

    Private Sub PictureBox11_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox11.MouseDown
    End Sub

    Private Sub Chart2_MouseMove(sender As Object, e As MouseEventArgs) Handles Chart2.MouseMove
        ' The tooltip is anchored to pIPP0 rather than to the chart that raised the event.
        ToolTip1.Show("Peraturan BKN No.8/2019 tentang Pedoman Tata Cara dan Pelaksanaan Pengukuran Indeks Profesionalitas ASN", pIPP0)


    End Sub

#End Region

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base form is disposed even if disposing the component container
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
