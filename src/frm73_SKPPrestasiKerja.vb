''' <summary>
''' The performance appraisal (prestasi kerja) of one employee for one SKP year record: 60% of the
''' average contract score (skp_tabdetil) plus 40% of the average behaviour score (skp_tabskp),
''' as frm70_SKP computes it. Printed through temp into fRptSKP2.
''' </summary>
Public Class frm73_SKPPrestasiKerja
    ''' <summary>
    ''' Year records of the chosen employee, bound to cmbTahun, so cmbTahun.SelectedIndex doubles as
    ''' a row index into this table for Hitung and btnCetak.
    ''' </summary>
    Dim tSkp As DataTable
    ''' <summary>
    ''' Score table built by Hitung, shown in grd and copied row by row into temp by btnCetak;
    ''' Nothing means no record has been scored yet.
    ''' </summary>
    Dim tNilai As DataTable
    Private RM As System.Resources.ResourceManager
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' The extra class style bit is ORed in so the base form's own class styles are kept.
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or &H200
            Return myCp
        End Get
    End Property
    Dim m_WindowState As FormWindowState = FormWindowState.Normal
    ''' <summary>
    ''' Drag state for moving the form by its top panel: set on mouse down, cleared on mouse up,
    ''' while m_OldX and m_OldY hold the last cursor position in screen coordinates.
    ''' </summary>
    Dim m_MousePressed As Boolean
    Dim m_OldX, m_OldY As Integer

    Private Sub pTop_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        ' Screen coordinates are used because the panel moves with the form; client coordinates
        ' would not change while dragging.
        Dim oldPosition As Point = Me.PointToScreen(e.Location)
        m_OldX = oldPosition.X
        m_OldY = oldPosition.Y
        m_MousePressed = True
    End Sub
    Private Sub pTop_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        If m_MousePressed AndAlso m_WindowState <> FormWindowState.Maximized Then
            Dim newPosition As Point = Me.PointToScreen(e.Location)
            ' The form moves by the cursor's travel since the last event: going from (100, 50) to
            ' (110, 45) shifts it 10 right and 5 up.
            Me.Location = New Point(Me.Location.X + (newPosition.X - m_OldX), Me.Location.Y + (newPosition.Y - m_OldY))
            m_OldX = newPosition.X
            m_OldY = newPosition.Y
        End If
    End Sub
    Private Sub ptop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub
    Private Sub PicX_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicX.MouseDown
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        ' The previous image is disposed before each swap so the replaced bitmap is released;
        ' pressing shows the black arrow, hovering the gray one, leaving the white one.
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowBlack"), System.Drawing.Image)
    End Sub
    Private Sub PicX_MouseMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicX.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowGray"), System.Drawing.Image)
    End Sub
    Private Sub PicX_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowWhite"), System.Drawing.Image)
    End Sub
    Private Sub PicX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicX.Click
        ' frm70_SKP is shown and enabled again before this form closes, then given focus.
        frm70_SKP.Visible = True
        frm70_SKP.Enabled = True
        Me.Close()
        frm70_SKP.Focus()
    End Sub

    Private Sub btnCari_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCari.Click
        ' Jendela and Cari are globals frmBantu reads to know its caller and lookup; this form
        ' stays disabled while the helper is open.
        Jendela = "PK"
        Cari = "01"
        Me.Enabled = False
        frmBantu.Show()
        frmBantu.Focus()
    End Sub

    ''' <summary>
    ''' Loads the chosen employee's SKP year records, newest first, into cmbTahun. Column e is the
    ''' average contract score; f to k are the six behaviour scores; l and m the appraiser.
    ''' </summary>
    Private Sub txtA1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtA1.TextChanged
        ' Everything from the previous employee is cleared first, so an empty id, a failed query
        ' or no records leaves an empty screen.
        cmbTahun.DataSource = Nothing
        grd.DataSource = Nothing
        tNilai = Nothing
        txtNPK.Text = ""
        txtKrit.Text = ""
        tSkp = New DataTable
        If txtA1.Text = "" Then Exit Sub
        Try
            ' The NIP is passed as parameter @p0; the year is cast to text for display, and within
            ' one year the newest tab_id comes first.
            SetTabelPG(tSkp, "SELECT tab_id as a,tab_periodth::TEXT as b,tab_period1 as c,tab_period2 as d," & _
                   "(SELECT avg(kon_tab_nilskp::NUMERIC) FROM skp_tabdetil WHERE kon_tab_id = tab_id) as e," & _
                   "tab_op as f,tab_int as g,tab_kom as h,tam_dis as i,tab_kjs as j,tab_kep as k,tab_pennam as l,tab_pennip as m " & _
                   "FROM skp_tabskp WHERE tab_nip = @p0 ORDER BY tab_periodth DESC,tab_id DESC", txtA1.Text)
        Catch ex As Exception
            MsgBox("Maaf data SKP tidak dapat dibaca !", MsgBoxStyle.Critical)
            Exit Sub
        End Try
        If tSkp.Rows.Count = 0 Then
            MsgBox("Belum ada SKP untuk pegawai ini", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' Hitung is also called directly, because setting SelectedIndex to the value it already
        ' has raises no SelectedIndexChanged.
        cmbTahun.DataSource = tSkp
        cmbTahun.DisplayMember = "b"
        cmbTahun.ValueMember = "a"
        cmbTahun.SelectedIndex = 0
        Hitung()
    End Sub

    Private Sub cmbTahun_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTahun.SelectedIndexChanged
        Hitung()
    End Sub

    ''' <summary>
    ''' Builds the score table of the chosen record. The behaviour average divides by 6 when the
    ''' leadership score is non-zero, otherwise by 5; the appraisal is SKP × 60% + behaviour × 40%.
    ''' </summary>
    Private Sub Hitung()
        ' SelectedIndexChanged also fires while the combo is being bound or cleared, so scoring
        ' waits until table, binding and selection all exist.
        If tSkp Is Nothing OrElse cmbTahun.DataSource Is Nothing OrElse cmbTahun.SelectedIndex < 0 Then Exit Sub
        Dim r As DataRow = tSkp.Rows(cmbTahun.SelectedIndex)
        Dim unsur() As String = {"a. Orientasi Pelayanan", "b. Integritas", "c. Komitmen", "d. Disiplin", "e. Kerja Sama", "f. Kepemimpinan"}
        Dim skp As Decimal = Desimal(r("e"))
        Dim n(5) As Decimal, jml As Decimal = 0
        For x As Integer = 0 To 5
            ' Columns 5 to 10 are f to k by position, so the SELECT order decides which score
            ' lands under which aspect.
            n(x) = Desimal(r(5 + x))
            jml = jml + n(x)
        Next
        ' Five scores of 80 with leadership 0 give 400 / 5 = 80; with leadership 90 the sum 490 is
        ' divided by 6, giving 81.67. With SKP 85 and behaviour 80, the appraisal is 51 + 32 = 83.
        Dim pem As Integer = IIf(n(5) <> 0, 6, 5)
        Dim rerata As Decimal = jml / pem
        Dim npk As Decimal = (skp * 60 / 100) + (rerata * 40 / 100)

        tNilai = New DataTable
        ' The column names match the temp columns btnCetak inserts into.
        For Each c As String In {"g", "h", "i", "j", "t"}
            tNilai.Columns.Add(c, GetType(String))
        Next
        tNilai.Rows.Add("1", "Sasaran Kerja Pegawai (SKP)", FormatNumber(skp, 2), FormatNumber(skp * 60 / 100, 2), Kriteria(skp))
        tNilai.Rows.Add("2", "Perilaku Kerja", "", "", "")
        ' When the divisor is 5, the leadership line is left out of the table.
        For x As Integer = 0 To pem - 1
            tNilai.Rows.Add("", unsur(x), FormatNumber(n(x), 2), "", Kriteria(n(x)))
        Next
        tNilai.Rows.Add("", "Jumlah", FormatNumber(jml, 2), "", "")
        tNilai.Rows.Add("", "Nilai rata-rata", FormatNumber(rerata, 2), FormatNumber(rerata * 40 / 100, 2), Kriteria(rerata))
        tNilai.Rows.Add("3", "Nilai Prestasi Kerja", "", FormatNumber(npk, 2), Kriteria(npk))

        grd.DataSource = tNilai
        With grd
            .Columns(0).Width = 50
            .Columns(1).Width = 350
            .Columns(2).Width = 100
            .Columns(3).Width = 100
            .Columns(4).Width = 150
            .Columns(0).HeaderText = "NO"
            .Columns(1).HeaderText = "UNSUR YANG DINILAI"
            .Columns(2).HeaderText = "NILAI"
            .Columns(3).HeaderText = "BOBOT"
            .Columns(4).HeaderText = "SEBUTAN"
            For x As Integer = 2 To 4
                .Columns(x).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            Next
        End With
        GridColor(grd, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
        txtNPK.Text = FormatNumber(npk, 2)
        txtKrit.Text = Kriteria(npk)
    End Sub

    ''' <summary>
    ''' Writes the score table into temp, one row per line, each with the employee header (a to f)
    ''' and the signature (u date line, v and w the appraiser), and opens fRptSKP2.
    ''' </summary>
    Private Sub btnCetak_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCetak.Click
        If tNilai Is Nothing OrElse tNilai.Rows.Count = 0 Then
            MsgBox("Pilih pegawai dan periode penilaian terlebih dahulu !", MsgBoxStyle.Information)
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Try
            ' The same selected record that Hitung scored.
            Dim r As DataRow = tSkp.Rows(cmbTahun.SelectedIndex)
            Dim periode As String
            ' The period shows both dates when both are stored, otherwise only the year text.
            If IsDBNull(r("c")) Or IsDBNull(r("d")) Then
                periode = "Periode penilaian : " & r("b").ToString
            Else
                periode = "Periode penilaian : " & SebutTanggal(r("c")) & " s/d " & SebutTanggal(r("d"))
            End If
            Dim nipPenilai As String = r("m").ToString
            If nipPenilai <> "" Then nipPenilai = "NIP. " & PisahNIP(nipPenilai)
            EntryData("DELETE FROM temp")
            For Each b As DataRow In tNilai.Rows
                ' Every score line repeats the employee header, period and signature block; the
                ' fourteen values fill @p0 to @p13 in order.
                EntryData("INSERT INTO temp (a,b,c,d,e,f,g,h,i,j,t,u,v,w) VALUES (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13)", _
                           txtA0.Text, PisahNIP(txtA1.Text), txtA2.Text & ", " & txtA3.Text, txtA4.Text, txtA5.Text, periode, _
                           b("g"), b("h"), b("i"), b("j"), b("t"), "Lanrivik, " & SebutTanggal(Now), r("l").ToString, nipPenilai)
            Next
            ' The cursor is reset on both paths, before the report opens and in the Catch.
            Me.Cursor = Cursors.Default
            fRptSKP2.Show()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox("Maaf data tidak dapat ditampilkan !", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub pGRD_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles pGRD.Resize
        SetGridPos(pGRD, grd)
    End Sub
    Private Sub frm73_SKPPrestasiKerja_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Drops the table references when the form is disposed.
        tSkp = Nothing
        tNilai = Nothing
    End Sub
End Class
