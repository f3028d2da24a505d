''' <summary>
''' Builds a list of civil servants who have passed their mandatory retirement age as of the month
''' chosen in dt0, and shows it in grdPensiun for printing. btnTampil_Click calls CariPensiun, which
''' queries candidates older than 57 through SetTabelPG into tPen, then InsertPensiun. InsertPensiun
''' works out each person's mandatory age and retirement start date, rewrites the shared temp table
''' row by row, reads temp back and binds it through bsPen to the grid and two text boxes. The
''' shared Jendela and Cari values are set before helper forms are opened, and Jendela decides at
''' load whether the import group is shown. Custom header dragging, a close-button style and an
''' arrow image that changes with the mouse replace the normal window frame.
''' </summary>
Public Class frm15_Pensiun
    Dim tPen As DataTable
    Dim bsPen As BindingSource
    Dim TglSampai As Date
    Dim RM As System.Resources.ResourceManager
    Private m_WindowState As FormWindowState = FormWindowState.Normal

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' Adding the CS_NOCLOSE class style disables the window's Close command, so the form
            ' is left through PicX instead.
            Dim cp As CreateParams = MyBase.CreateParams
            Const CS_NOCLOSE As Integer = 512
            cp.ClassStyle = cp.ClassStyle Or CS_NOCLOSE
            Return cp
        End Get
    End Property
    Private m_MousePressed As Boolean
    Private m_OldX, m_OldY As Integer
    Private Sub pTop_MouseDown(sender As Object, e As MouseEventArgs) Handles pTop.MouseDown
        ' Screen coordinates are used because the form moves under the cursor, so client
        ' coordinates would shift with every step of the drag.
        Dim pos As Point = PointToScreen(e.Location)
        m_OldX = pos.X
        m_OldY = pos.Y
        m_MousePressed = True
    End Sub

    Private Sub pTop_MouseMove(sender As Object, e As MouseEventArgs) Handles pTop.MouseMove
        ' Each move shifts the form by the cursor's delta since the last event and then stores the
        ' new point, so the offsets never pile up; while the form counts as maximized, dragging is
        ' ignored.
        If m_MousePressed AndAlso m_WindowState <> FormWindowState.Maximized Then
            Dim pos As Point = PointToScreen(e.Location)
            Location = New Point((Location.X + (pos.X - m_OldX)), (Location.Y + (pos.Y - m_OldY)))
            m_OldX = pos.X
            m_OldY = pos.Y
        End If
    End Sub

    Private Sub ptop_MouseUp(sender As Object, e As MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub


    Private Sub PicX_MouseDown(sender As Object, e As MouseEventArgs) Handles PicX.MouseDown
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        ' The previous image is disposed before it is replaced so that each hover or press change
        ' does not leave an undisposed Image behind.
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowBlack")
    End Sub


    Private Sub PicX_MouseMove(sender As Object, e As EventArgs) Handles PicX.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowGray")
    End Sub


    Private Sub PicX_MouseLeave(sender As Object, e As EventArgs) Handles PicX.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowWhite")
    End Sub


    Private Sub PicX_Click(sender As Object, e As EventArgs) Handles PicX.Click
        ' The menu is made visible and enabled before this form closes, so the user returns to it;
        ' focus is set last, once this form is gone.
        frm0_menu.Visible = True
        frm0_menu.Enabled = True
        Me.Close()
        frm0_menu.Focus()
    End Sub
    Private Sub frm2Pensiun_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Forcing EN-US makes the Format and CDate round trips of date strings later in this form
        ' parse the same way on every machine.
        Application.CurrentCulture = New Globalization.CultureInfo("EN-US")
        SetLayar(Me)
        If Jendela = "USULPEN" Then
            grpImport.Visible = True
        Else
            grpImport.Visible = False
        End If

    End Sub

    Private Function SqlText(ByVal nilai As Object) As String
        ' Concatenating with an empty string turns a null value into empty text, and doubling
        ' single quotes lets the value sit inside a quoted SQL literal.
        Return Replace(CStr(nilai & ""), "'", "''")
    End Function

    Private Sub CariPensiun(kdunor As String)
        tPen = New DataTable
        Dim sqlP As String
        Dim X As String = ""
        Dim Umr55 As Date = DateAdd("yyyy", -55, dt0.Value)
        TglSampai = Now
        Dim tampil As String
        Dim St As String = cb0.Text
        ' The job type picked in cb0 becomes an extra pns_jnsjab condition; "Semua" or any other
        ' text adds no condition.
        Select Case St
            Case "Semua"
                X = ""
            Case "Struktural"
                X = "AND pns_jnsjab = '1' "
            Case "Fungsional"
                X = "AND pns_jnsjab = '2' "
            Case "Pelaksana"
                X = "AND pns_jnsjab = '3' "
        End Select
        tampil = ""
        ' An empty unit code means no unit filter. With chk ticked the code is matched as a
        ' prefix, so sub-units are included; otherwise it must match whole.
        If kdunor = "" Then
            tampil = ""
        ElseIf chk.Checked Then
            tampil = " AND refunkerdetil.kdinsduk LIKE '" & SqlText(kdunor) & "%'"
        Else
            tampil = " AND refunkerdetil.kdinsduk LIKE '" & SqlText(kdunor) & "'"
        End If

        ' Ages in years, months and days are measured against dt0, not today. The query keeps only
        ' people whose whole years are above 57 and whose pns_kedhuk starts with 0 or equals 10.
        ' The left join brings jabfun's jbf_usipen for the functional position code, which is null
        ' when no row matches. The outer select renames the columns a..p, which InsertPensiun
        ' reads by index 0..15.
        sqlP = "SELECT a,b,c,d,e,f,g,h,i,j,k,l,uth as m,ubl as n,uhr as o,jbf_usipen as p FROM " & _
            "(Select pns_pnsnip as a,pns_glrdpn as b,pns_pnsnam as c,pns_glrblk as d,pns_tgllhrdt as e," & _
            "nm_gol as f,nminsduk as g,pns_jabfun as x,pns_jnsjab as h,pns_namjab as i,pns_thnker as j,pns_blnker as k," & _
            "pns_kodesl as l,date_part('year',age('" & Format(dt0.Value, "yyyy-MM-dd") & "',pns_tgllhrdt)) AS uth," & _
            "date_part('month',age('" & Format(dt0.Value, "yyyy-MM-dd") & "',pns_tgllhrdt)) AS ubl," & _
            "date_part('day',age('" & Format(dt0.Value, "yyyy-MM-dd") & "',pns_tgllhrdt)) AS uhr " & _
            "from dbpns,golru,refunkerdetil " & _
            "where dbpns.pns_golru = golru.kd_gol " & _
            "and dbpns.pns_unitor = refunkerdetil.kdunker " & _
            "and date_part('year',age('" & Format(dt0.Value, "yyyy-MM-dd") & "',pns_tgllhrdt)) > 57 " & _
            "and (substring(dbpns.pns_kedhuk, 1, 1) = '0' " & _
            "OR (dbpns.pns_kedhuk='10')) " & tampil & X & _
            "order by dbpns.pns_tgllhrdt) aa " & _
            "LEFT JOIN (select jbf_kodjab, jbf_usipen from jabfun) bb ON aa.x = bb.jbf_kodjab"

        SetTabelPG(tPen, sqlP)

        ' InsertPensiun runs only when the query returns rows, so temp is left untouched when the
        ' search finds nobody.
        If tPen.Rows.Count = 0 Then
            MsgBox("Data tidak ada!", MsgBoxStyle.Information)
        Else
            InsertPensiun()
        End If
    End Sub

    Private Sub InsertPensiun()
        Me.Cursor = Cursors.WaitCursor
        ' temp is cleared first because the grid is always filled from the whole of temp, and old
        ' rows would otherwise mix with this run.
        EntryData("DELETE FROM temp")
        Dim ttL As Date
        Dim tbt As DataTable
        Dim usiaWajib As Integer
        With Me.tPen
            Progres.Visible = True
            Progres.Minimum = 0
            Progres.Maximum = .Rows.Count
            Progres.Value = 0
            ' Mandatory age: type "2" with a jbf_usipen from jabfun takes that value, a kodesl
            ' starting with "2" takes 60, and everyone else takes 58.
            For i As Integer = 0 To .Rows.Count - 1
                ' Column 7 is pns_jnsjab and column 15 is jbf_usipen. A type-2 row with a null
                ' jbf_usipen is not caught here and drops to the kodesl test or the default of 58.
                If .Rows(i)(7).ToString = "2" AndAlso Not IsDBNull(.Rows(i)(15)) Then
                    usiaWajib = Desimal(.Rows(i)(15))
                    ' And binds tighter than Or, so this test means "past the mandatory age by at
                    ' least a day". With usiaWajib 58, an age of 58 years 0 months 0 days is
                    ' skipped, 58 years 0 months 3 days is taken, and 59 years is always taken.
                    If Desimal(.Rows(i)(12)) = usiaWajib And _
                        Desimal(.Rows(i)(13)) + Desimal(.Rows(i)(14)) > 0 Or _
                        Desimal(.Rows(i)(12)) > usiaWajib Then
                        ' The retirement start date is the birth date plus the mandatory years,
                        ' plus one month, then snapped to day 1. For a birth on the 15th with age
                        ' 58, the result is the 1st of the month after the birthday month, 58
                        ' years later.
                        ttL = Format(DateAdd("yyyy", usiaWajib, DateValue(.Rows(i)(4))), "yyyy-MM-dd")
                        ttL = Format(DateAdd("M", 1, ttL), "yyyy-MM-dd")
                        ' temp columns a..l hold the ID number, full name, birth date, rank, unit,
                        ' position, service years and months, age years and months, retirement
                        ' start date, and the dt0 date in words.
                        EntryData("INSERT INTO temp (a,b,c,d,e,f,g,h,i,j,k,l) VALUES ('" & _
                          SqlText(.Rows(i)(0)) & "','" & _
                          SqlText(FullName(.Rows(i)(1), .Rows(i)(2), .Rows(i)(3))) & "','" & _
                          Format(DateValue(.Rows(i)(4)), "dd-MM-yyyy") & "','" & _
                          SqlText(.Rows(i)(5)) & "','" & _
                          SqlText(.Rows(i)(6)) & "','" & _
                          SqlText(.Rows(i)(8)) & "','" & _
                          SqlText(.Rows(i)(9)) & "','" & _
                          SqlText(.Rows(i)(10)) & "','" & _
                          SqlText(.Rows(i)(12)) & "','" & _
                          SqlText(.Rows(i)(13)) & "','" & _
                          Format(DateAdd("d", -(DatePart(DateInterval.Day, ttL) - 1), ttL), "dd-MM-yyyy") & "','" & _
                          SqlText(SebutTanggal(dt0.Value)) & "')")
                    End If
                ElseIf Mid(.Rows(i)(11), 1, 1) = "2" Then
                    ' A kodesl whose first character is 2 gives 60; the age test and insert below
                    ' match the type-2 branch exactly.
                    usiaWajib = 60
                    If Desimal(.Rows(i)(12)) = usiaWajib And _
                        Desimal(.Rows(i)(13)) + Desimal(.Rows(i)(14)) > 0 Or _
                        Desimal(.Rows(i)(12)) > usiaWajib Then
                        ttL = Format(DateAdd("yyyy", usiaWajib, DateValue(.Rows(i)(4))), "yyyy-MM-dd")
                        ttL = Format(DateAdd("M", 1, ttL), "yyyy-MM-dd")
                        EntryData("INSERT INTO temp (a,b,c,d,e,f,g,h,i,j,k,l) VALUES ('" & _
                          SqlText(.Rows(i)(0)) & "','" & _
                          SqlText(FullName(.Rows(i)(1), .Rows(i)(2), .Rows(i)(3))) & "','" & _
                          Format(DateValue(.Rows(i)(4)), "dd-MM-yyyy") & "','" & _
                          SqlText(.Rows(i)(5)) & "','" & _
                          SqlText(.Rows(i)(6)) & "','" & _
                          SqlText(.Rows(i)(8)) & "','" & _
                          SqlText(.Rows(i)(9)) & "','" & _
                          SqlText(.Rows(i)(10)) & "','" & _
                          SqlText(.Rows(i)(12)) & "','" & _
                          SqlText(.Rows(i)(13)) & "','" & _
                          Format(DateAdd("d", -(DatePart(DateInterval.Day, ttL) - 1), ttL), "dd-MM-yyyy") & "','" & _
                          SqlText(SebutTanggal(dt0.Value)) & "')")
                    End If
                Else
                    ' Every other row gets 58, which equals the lowest age the SQL lets through,
                    ' so anyone past their 58th birthday by at least one day is listed.
                    usiaWajib = 58
                    If Desimal(.Rows(i)(12)) = usiaWajib And _
                        Desimal(.Rows(i)(13)) + Desimal(.Rows(i)(14)) > 0 Or _
                        Desimal(.Rows(i)(12)) > usiaWajib Then
                        ttL = Format(DateAdd("yyyy", usiaWajib, DateValue(.Rows(i)(4))), "yyyy-MM-dd")
                        ttL = Format(DateAdd("M", 1, ttL), "yyyy-MM-dd")
                        EntryData("INSERT INTO temp (a,b,c,d,e,f,g,h,i,j,k,l) VALUES ('" & _
                          SqlText(.Rows(i)(0)) & "','" & _
                          SqlText(FullName(.Rows(i)(1), .Rows(i)(2), .Rows(i)(3))) & "','" & _
                          Format(DateValue(.Rows(i)(4)), "dd-MM-yyyy") & "','" & _
                          SqlText(.Rows(i)(5)) & "','" & _
                          SqlText(.Rows(i)(6)) & "','" & _
                          SqlText(.Rows(i)(8)) & "','" & _
                          SqlText(.Rows(i)(9)) & "','" & _
                          SqlText(.Rows(i)(10)) & "','" & _
                          SqlText(.Rows(i)(12)) & "','" & _
                          SqlText(.Rows(i)(13)) & "','" & _
                          Format(DateAdd("d", -(DatePart(DateInterval.Day, ttL) - 1), ttL), "dd-MM-yyyy") & "','" & _
                          SqlText(SebutTanggal(dt0.Value)) & "')")
                    End If
                End If

                ' The progress bar's Maximum equals the row count, so i + 1 reaches it exactly on
                ' the last row.
                Progres.Value = i + 1
            Next i
            Progres.Visible = False
            tbt = New DataTable
            ' Column l is left out, so the grid gets eleven columns, and SetTabelPen sizes and
            ' names them by index 0..10.
            BukaTabel(tbt, "SELECT a,b,c,d,e,f,g,h,i,j,k FROM temp")
            Me.Cursor = Cursors.Default
            If tbt.Rows.Count = 0 Then
                MsgBox("Tidak tidak ada!", MsgBoxStyle.Critical, "K O S O N G")
                grdPensiun.DataSource = Nothing
                Me.Text = "Daftar Nominatif Pegawai Menjelang Purna Tugas"
            Else
                ' A new BindingSource is bound each time, and the old text box bindings are
                ' cleared before new ones are added, because WinForms refuses a second binding on
                ' the same Text property.
                bsPen = New BindingSource
                grdPensiun.DataSource = Nothing
                bsPen.DataSource = tbt
                grdPensiun.DataSource = bsPen
                txNip.DataBindings.Clear()
                txNam.DataBindings.Clear()
                txNip.DataBindings.Add(New Binding("Text", bsPen, "a", True))
                txNam.DataBindings.Add(New Binding("Text", bsPen, "b", True))
                SetTabelPen()
                MsgBox("Prediksi pensiun sejumlah " & tbt.Rows.Count & " PNS", MsgBoxStyle.Information)
                Me.Text = "Ditemukan Daftar Nominatif Pegawai Menjelang Purna Tugas Sejumlah " & tbt.Rows.Count & " Pegawai"
            End If
        End With

    End Sub
    Private Sub SetTabelPen()
        With grdPensiun
            ' On an empty grid the widths, headers and colours are skipped, because the column
            ' indexes would not exist.
            If .RowCount <> 0 Then
                .Columns(0).Width = 120
                .Columns(1).Width = 200
                .Columns(2).Width = 70
                .Columns(3).Width = 50
                .Columns(4).Width = 300
                .Columns(5).Width = 300
                .Columns(6).Width = 50
                .Columns(7).Width = 50
                .Columns(8).Width = 50
                .Columns(9).Width = 50
                .Columns(10).Width = 80
                .Columns(0).HeaderText = "NIP"
                .Columns(1).HeaderText = "Nama"
                .Columns(2).HeaderText = "Tgl Lahir"
                .Columns(3).HeaderText = "Gol"
                .Columns(4).HeaderText = "Unit Kerja"
                .Columns(5).HeaderText = "Jabatan"
                .Columns(6).HeaderText = "MKth"
                .Columns(7).HeaderText = "MKbl"
                .Columns(8).HeaderText = "Usia th"
                .Columns(9).HeaderText = "Usia bl"
                .Columns(10).HeaderText = "TMT Pensiun"
                For i As Integer = 0 To 10
                    .Columns(i).ReadOnly = True
                Next
                GridColor(grdPensiun, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
            End If
        End With

    End Sub


    Private Sub btnTampil_Click(sender As Object, e As EventArgs) Handles btnTampil.Click
        grdPensiun.DataSource = Nothing
        grdPensiun.Rows.Clear()
        ' A user who passes the 010101 check may search with no unit, which covers every unit;
        ' other users must first pick a unit through the search form.
        If CekOtoritas(Pengguna(1), "010101") Then
            CariPensiun(t0.Text)
        ElseIf t0.Text = "" Then
            MsgBox("Tentukan Unit kerja dengan klik tombol cari !", MsgBoxStyle.Information)
        Else
            CariPensiun(t0.Text)
        End If
    End Sub

    Private Sub btnCari_Click(sender As Object, e As EventArgs) Handles btnCari.Click
        ' Jendela and Cari tell the shared frmBantu which search to run. This form is disabled
        ' while the helper is open.
        Jendela = "RekPensiun"
        Cari = "02"
        Me.Enabled = False
        frmBantu.Show()
        frmBantu.txt1.Focus()
    End Sub

    Private Sub dt0_ValueChanged(sender As Object, e As EventArgs) Handles dt0.ValueChanged
        ' Any date picked is moved to the first of its month. Setting Value raises this event once
        ' more, but the date is already day 1 then, so the value does not change again.
        Dim d As Date = CDate(Year(dt0.Value) & "-" & Month(dt0.Value) & "-1")
        dt0.Value = d
    End Sub

    ''' <summary>
    ''' F1 in t1 opens the same unit search as btnCari.
    ''' </summary>
    Private Sub t1_KeyDown(sender As Object, e As KeyEventArgs) Handles t1.KeyDown
        If e.KeyCode = Keys.F1 Then
            Jendela = "RekPensiun"
            Cari = "02"
            Me.Enabled = False
            frmBantu.Show()
            frmBantu.txt1.Focus()
        End If
    End Sub

    Private Sub btnCetak_Click(sender As Object, e As EventArgs) Handles btnCetak.Click
        ' The report opens only after a search has filled the grid.
        If grdPensiun.RowCount = 0 Then
            MsgBox("Tampilkan data terlebih dahulu !", MsgBoxStyle.Information)
        Else
            frmRptPensiun.Show()
        End If

    End Sub

    Private Sub chkAll_CheckedChanged(sender As Object, e As EventArgs) Handles chkAll.CheckedChanged
        If chkAll.Checked Then
            ' Every grid row's "chk" cell follows the state of chkAll.
            For i As Integer = 0 To grdPensiun.RowCount - 1
                grdPensiun.Item("chk", i).Value = True
            Next
        Else
            For i As Integer = 0 To grdPensiun.RowCount - 1
                grdPensiun.Item("chk", i).Value = False
            Next
        End If
    End Sub

    Private Sub Panel4_Resize(sender As Object, e As EventArgs) Handles Panel4.Resize
        ' SetGridPos is called on every resize so the grid's position keeps pace with Panel4.
        SetGridPos(Panel4, grdPensiun)
    End Sub

    Private Sub grdPensiun_DoubleClick(sender As Object, e As EventArgs) Handles grdPensiun.DoubleClick
        ' Jendela is set to "Pensiun" before frmXaktif is shown, and this form stays disabled
        ' while that window is open.
        Jendela = "Pensiun"
        frmXaktif.Show()
        Me.Enabled = False
        frmXaktif.cmb.Focus()

    End Sub

    Private Sub btnIn_Click(sender As Object, e As EventArgs) Handles btnIn.Click
    End Sub
End Class
