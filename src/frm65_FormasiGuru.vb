''' <summary>
''' Works out teacher staffing ("formasi") for SD or SMP schools and shows the result in two grids:
''' DGV0 holds one computed row per school (SD) or per subject (SMP) plus a closing 'Z' "Jumlah"
''' total row, and DGV1 lists the matching staff. cmb0 picks the level, cmb1 is filled with matching
''' units, and btnTampilkan runs LoadSD or LoadSMP. Each load queries source tables through
''' SetTabelPG, rebuilds the local "temp" table with EntryData, and reads it back through BukaTabel
''' into tForm/sForm. txtMapel is bound to the current DGV0 row, so moving through DGV0 refilters
''' the staff list in DGV1 through txtMapel_TextChanged. The form is moved by dragging pTop, and
''' PicX returns to frm60_Sirepa.
''' </summary>
Public Class frm65_FormasiGuru
    ''' <summary>
    ''' Running totals filled only by LoadSMP: RbA, RbB and RbC sum the c, e and g columns of the
    ''' dbsmp rows, and siA, siB and siC sum the d, f and h columns; they are reset before each
    ''' summing pass.
    ''' </summary>
    Dim RbA, RbB, RbC, siA, siB, siC As Integer

    ''' <summary>
    ''' Staff rows for DGV1 and the txt0..txt7 detail boxes; a new table and BindingSource are made
    ''' on each load.
    ''' </summary>
    Dim tGuru As DataTable
    Dim sGuru As BindingSource

    ''' <summary>
    ''' Computed rows read back from "temp"; sForm feeds DGV0 and the txtForm and txtMapel bindings.
    ''' </summary>
    Dim tForm As DataTable
    Dim sForm As BindingSource

    Dim RM As Resources.ResourceManager

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' Starts from the base parameters and ORs in one extra class-style bit, so every style
            ' the base form already sets is kept.
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or CInt(&H200)
            Return cp
        End Get
    End Property
#Region "Movement"
    Dim m_WindowState As FormWindowState = FormWindowState.Normal
    Dim m_MousePressed As Boolean
    Dim m_OldX As Integer
    Dim m_OldY As Integer

    Private Sub pTop_MouseDown(sender As Object, e As MouseEventArgs) Handles pTop.MouseDown
        ' Screen coordinates are used because the form itself moves while dragging; client
        ' coordinates would shift under the mouse and give a jittery delta.
        Dim m_StartPoint As Point = PointToScreen(e.Location)
        m_OldX = m_StartPoint.X
        m_OldY = m_StartPoint.Y
        m_MousePressed = True
    End Sub

    Private Sub pTop_MouseMove(sender As Object, e As MouseEventArgs) Handles pTop.MouseMove
        If m_MousePressed AndAlso m_WindowState <> FormWindowState.Maximized Then
            Dim m_EndPoint As Point = PointToScreen(e.Location)
            ' Moves the form by the mouse movement since the last event. For example, a move from
            ' screen x 500 to 512 adds 12 to Location.X; the new point then becomes the base for
            ' the next event.
            Me.Location = New Point(Me.Location.X + (m_EndPoint.X - m_OldX), Me.Location.Y + (m_EndPoint.Y - m_OldY))
            m_OldX = m_EndPoint.X
            m_OldY = m_EndPoint.Y
        End If
    End Sub
    Private Sub ptop_MouseUp(sender As Object, e As MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub
#End Region

#Region "MOUSE EVENT"

    Private Sub PicX_MouseDown(sender As Object, e As MouseEventArgs) Handles PicX.MouseDown
        ' The resource manager is rebuilt on each event. The old image is disposed before it is
        ' replaced so each hover change does not leave a bitmap behind.
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = DirectCast(RM.GetObject("LeftArrowBlack"), Image)
    End Sub

    Private Sub PicX_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = DirectCast(RM.GetObject("LeftArrowGray"), Image)
    End Sub

    Private Sub PicX_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = DirectCast(RM.GetObject("LeftArrowWhite"), Image)
    End Sub

    Private Sub PicX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.Click
        ' The other form is made visible and enabled before this one closes, so focus has a target
        ' once this window is gone.
        frm60_Sirepa.Visible = True
        frm60_Sirepa.Enabled = True
        Me.Close()
        frm60_Sirepa.Focus()
    End Sub

#End Region

    Private Sub frm65_FormasiGuru_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' When CekOtoritas grants "0401" for Pengguna(1), the school picker panel pC is shown.
        ' Otherwise the level is fixed from the first four characters of Pengguna(4), and pC stays
        ' hidden. Setting cmb0.Text can raise cmb0_SelectedIndexChanged and fill cmb1.
        If CekOtoritas(Pengguna(1), "0401") = True Then
            pC.Visible = True
        Else
            If Mid(Pengguna(4), 1, 4) = "4011" Then
                cmb0.Text = "SMP"
            Else
                cmb0.Text = "SD"
            End If
            pC.Visible = False
        End If
    End Sub

    Private Sub txt0_TextChanged(sender As Object, e As EventArgs) Handles txt0.TextChanged
        ' Shows the photo for the NIP now bound into txt0, so it follows the current DGV1 row.
        SetFoto(txt0.Text, pic)
    End Sub

    Private Sub pDGV0_Resize(sender As Object, e As EventArgs) Handles pDGV0.Resize
        ' Keeps the underline the same width as the grid after the panel resizes.
        SetGridPos(pDGV0, DGV0)
        Line0.Width = DGV0.Width
    End Sub

    Private Sub pDGV1_Resize(sender As Object, e As EventArgs) Handles pDGV1.Resize
        SetGridPos(pDGV1, DGV1)
        Line1.Width = DGV1.Width
    End Sub

    Private Sub cmb0_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb0.SelectedIndexChanged
        Dim TSek As DataTable
        TSek = New DataTable
        Dim q As String = ""
        ' SD lists only units whose name starts "SDN Kecamatan", and anything else lists units
        ' starting "SMPN ". Both are ordered by unit code, and the columns are aliased a/b to
        ' match ValueMember and DisplayMember.
        If cmb0.Text = "SD" Then
            q = "SELECT kdunker as a,nmunker as b FROM refunkerdetil WHERE nmunker like 'SDN Kecamatan%' ORDER BY kdunker"
        Else
            q = "SELECT kdunker as a,nmunker as b FROM refunkerdetil WHERE nmunker like 'SMPN %' ORDER BY kdunker"
        End If
        SetTabelPG(TSek, q)
        ' An empty result is treated as a connection problem and leaves cmb1 as it was.
        If TSek.Rows.Count <> 0 Then
            If cmb0.Text = "SMP" Then
                ' Only the SMP list gets the extra "Semua" entry. btnTampilkan checks for it by
                ' its display text, not by its "9999" value.
                TSek.Rows.Add("9999", "Semua")
            End If
            cmb1.DataSource = TSek
            cmb1.ValueMember = "a"
            cmb1.DisplayMember = "b"
        Else
            MsgBox("Cek Koneksi !", MsgBoxStyle.Information)
        End If
        TSek = Nothing
    End Sub

    Private Sub btnTampilkan_Click(sender As Object, e As EventArgs) Handles btnTampilkan.Click
        Me.Cursor = Cursors.WaitCursor
        Dim idSekolah As String = ""
        If cmb0.Text = "SD" Then
            ' With pC hidden the user cannot choose a school, so the id comes from Pengguna(4).
            ' Otherwise it is the selected unit code from cmb1.
            If pC.Visible = False Then
                idSekolah = Pengguna(4)
            Else
                idSekolah = cmb1.SelectedValue
            End If
            LoadSD(idSekolah)
        Else
            ' "Semua" passes the prefix "40110", and LoadSMP uses it in LIKE 'prefix%' matches, so
            ' every unit whose code starts with it is included.
            If cmb1.Text = "Semua" Then
                LoadSMP("40110")
            Else
                If pC.Visible = False Then
                    idSekolah = Pengguna(4)
                Else
                    idSekolah = cmb1.SelectedValue
                End If
                LoadSMP(idSekolah)
            End If
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Runs whenever the DGV0 current row changes, because txtMapel is bound to column "a" of sForm
    ''' and txtForm to column "c". Any exception here is caught and nothing is shown.
    ''' </summary>
    Private Sub txtMapel_TextChanged(sender As Object, e As EventArgs) Handles txtMapel.TextChanged
        Try
            ' A "0" in the bound column c means the current DGV0 row has nothing to list, so DGV1
            ' is hidden and the filter is left as it was.
            If txtForm.Text = "0" Then
                MsgBox("Data tidak ada!!!", MsgBoxStyle.Information, "KOSONG")
                DGV1.Visible = False
                Exit Sub
            End If

            ' 'Z' is the code of the total row, so it clears the filter and shows all staff.
            If txtMapel.Text = "Z" Then
                sGuru.Filter = ""
            Else
                ' SD rows are keyed by school code, so the filter matches staff unit column h by
                ' prefix. SMP rows are keyed by subject code, so it matches task column e. For
                ' example, SMP subject "105" keeps staff whose task code starts "105".
                If cmb0.Text = "SD" Then
                    sGuru.Filter = "h LIKE '" & LikeText(txtMapel.Text) & "%'"
                Else
                    sGuru.Filter = "e LIKE '" & LikeText(txtMapel.Text) & "%'"
                End If
            End If
            DGV1.Refresh()
            GridColor(DGV1, Color.DarkSlateGray, Color.FromArgb(241, 242, 247), Color.DarkSlateGray)
            DGV1.Visible = True
        Catch ex As Exception
        End Try


    End Sub

    Private Sub btn1_Click(sender As Object, e As EventArgs) Handles btn1.Click
        ' Opens the report form for the level in cmb0; any other text only shows a message.
        If cmb0.Text = "SD" Then
            frptForGur.Show()
        ElseIf cmb0.Text = "SMP" Then
            fRptForGurSMP.Show()
        Else
            MsgBox("Pilih Formasi!", vbInformation + 0, "GAGAL")
        End If
    End Sub

    ''' <summary>
    ''' Builds the SMP subject table. Staff under the idSMP prefix are loaded into DGV1, and
    ''' per-grade totals are summed over the dbsmp rows. Then one "temp" row is written per kursmp
    ''' subject, plus a "313" BP/BK row and a 'Z' total row.
    ''' </summary>
    Private Sub LoadSMP(idSMP As String)
        Dim tJml, t As DataTable
        tJml = New DataTable
        t = New DataTable

        Dim BeTTGur1 As Double
        Dim BeTGOr, BeTTGOr As Double
        Dim BeTTGPAI, SumTPAI As Double
        Dim jmlBePAI As Integer
        Dim BepTTGrTot, BepTTGOrTot, BepTTPAITot As Double

        BeTTGur1 = 0

        BeTGOr = 0
        BeTTGOr = 0

        jmlBePAI = 0
        BeTTGPAI = 0
        SumTPAI = 0

        BepTTGrTot = 0
        BepTTGOrTot = 0
        BepTTPAITot = 0

        Dim q As String = ""
        Dim tCount As DataTable

        ' Subject list with three hour columns c, d and e; their sum is used in the need formula
        ' below.
        SetTabelPG(tJml, "SELECT smp_idmapel as a,smp_mapel as b,smp_1 as c,smp_2 as d,smp_3 as e FROM kursmp order by smp_idmapel")
        q = "SELECT x.smp_idsmp as a,x.smp_namsmp as b,x.smp_rbla as c,x.smp_sisa as d,x.smp_rblb as e,x.smp_sisb as f,x.smp_rblc as g,x.smp_sisc as h FROM dbsmp x WHERE x.smp_idsmp LIKE '" & SqlText(idSMP) & "%'"

        SetTabelPG(t, q)

        ' Only employees whose kedhuk starts with '0' and whose job title contains "GURU"
        ' (case-insensitive) are kept, joined to their education and unit names. Columns a..i map
        ' to DGV1 columns 0..8.
        q = "SELECT x.a,x.b,x.c,y.nm_penddk as d,x.e,x.f,x.g,x.h,z.nminsduk as i FROM (SELECT a.pns_pnsnip AS a,fullname(a.pns_glrdpn,a.pns_pnsnam,a.pns_glrblk) as b,a.pns_namjab as c,a.pns_tgsgrds as e,b.guru_nmtgs as f,tugas_tam(a.pns_tgstam) as g, a.pns_penddk,a.pns_unitor as h FROM dbpns a LEFT JOIN tgsguru b on a.pns_tgsgrds = b.guru_idtgs WHERE substring(pns_kedhuk from 1 for 1) = '0' AND a.pns_unitor LIKE '" & SqlText(idSMP) & "%') x,penddk y, refunkerdetil z WHERE x.pns_penddk = y.kd_penddk AND x.h = z.kdunker AND UPPER(x.c) LIKE '%GURU%' ORDER BY h,g,e,c"

        tGuru = New DataTable
        SetTabelPG(tGuru, q)
        DGV1.Visible = True

        ' DGV1 is unbound before rows are cleared; Rows.Clear on a bound grid is not allowed.
        DGV1.DataSource = Nothing
        DGV1.Rows.Clear()

        If tGuru.Rows.Count <> 0 Then
            sGuru = New BindingSource
            sGuru.DataSource = tGuru
            DGV1.DataSource = sGuru

            txt0.DataBindings.Clear()
            txt1.DataBindings.Clear()
            txt2.DataBindings.Clear()
            txt3.DataBindings.Clear()
            txt4.DataBindings.Clear()
            txt5.DataBindings.Clear()
            txt6.DataBindings.Clear()
            txt7.DataBindings.Clear()

            txt0.DataBindings.Add("Text", sGuru, "a", True)
            txt1.DataBindings.Add("Text", sGuru, "b", True)
            txt2.DataBindings.Add("Text", sGuru, "c", True)
            txt3.DataBindings.Add("Text", sGuru, "d", True)
            txt4.DataBindings.Add("Text", sGuru, "e", True)
            txt5.DataBindings.Add("Text", sGuru, "f", True)
            txt6.DataBindings.Add("Text", sGuru, "g", True)
            txt7.DataBindings.Add("Text", sGuru, "i", True)
            setHead1()

            ' The numbered export to "temp2" runs only when a single SMP school is chosen. "Semua"
            ' does not start with "SMP", so it skips this step.
            If Mid(cmb1.Text, 1, 3) = "SMP" Then
                EntryData("DELETE * FROM temp2")


                ' The first value is the 1-based row number. Column e of tGuru is left out, so
                ' temp2.e holds tGuru.f and temp2.f holds tGuru.g.
                For i As Integer = 0 To tGuru.Rows.Count - 1
                    q = "INSERT INTO temp2 (a,b,c,d,e,f,g) VALUES ('" & i + 1 & "','" & SqlText(tGuru.Rows(i)("a").ToString) & "','" & SqlText(tGuru.Rows(i)("b").ToString) & "','" & SqlText(tGuru.Rows(i)("c").ToString) & "','" & SqlText(tGuru.Rows(i)("d").ToString) & "','" & SqlText(tGuru.Rows(i)("f").ToString) & "','" & SqlText(tGuru.Rows(i)("g").ToString) & "')"
                    EntryData(q)
                Next
            End If

        End If


        ' The totals are class fields, so they must be reset here; otherwise a second load would
        ' add onto the previous one.
        RbA = 0
        RbB = 0
        RbC = 0
        siA = 0
        siB = 0
        siC = 0

        BeTTGur1 = 0
        BeTGOr = 0
        BeTTGOr = 0

        BepTTGrTot = 0
        BepTTGOrTot = 0
        BepTTPAITot = 0

        With t
            For i As Integer = 0 To .Rows.Count - 1
                ' Null cells are skipped, so a school with a missing figure adds nothing rather
                ' than failing Desimal.
                If Not IsDBNull(.Rows(i)("c")) Then
                    RbA = RbA + Desimal(.Rows(i)("c"))
                End If
                If Not IsDBNull(.Rows(i)("e")) Then
                    RbB = RbB + Desimal(.Rows(i)("e"))
                End If
                If Not IsDBNull(.Rows(i)("g")) Then
                    RbC = RbC + Desimal(.Rows(i)("g"))
                End If
                If Not IsDBNull(.Rows(i)("d")) Then
                    siA = siA + Desimal(.Rows(i)("d"))
                End If
                If Not IsDBNull(.Rows(i)("f")) Then
                    siB = siB + Desimal(.Rows(i)("f"))
                End If
                If Not IsDBNull(.Rows(i)("h")) Then
                    siC = siC + Desimal(.Rows(i)("h"))
                End If
            Next
        End With

        ' "temp" is emptied before the loop so only this run's rows are read back into tForm.
        EntryData("DELETE * FROM temp")

        With tJml
            prog.Visible = True
            prog.Minimum = 1
            ' The maximum is the row count plus one and the value starts at 1, so one step per
            ' subject ends exactly at Maximum.
            prog.Maximum = .Rows.Count + 1
            prog.Value = 1

            For i As Integer = 0 To .Rows.Count - 1

                tCount = New DataTable
                ' Counts working staff under the prefix whose task code starts with this subject's
                ' code. count(*) always returns one row.
                SetTabelPG(tCount, "SELECT count(*) as a FROM dbpns WHERE pns_unitor like '" & SqlText(idSMP) & "%' and substring(pns_kedhuk from 1 for 1) = '0' and pns_tgsgrds like '" & SqlText(.Rows(i)("a").ToString) & "%'")


                If tCount.Rows.Count <> 0 Then
                    BeTTGur1 = Desimal(tCount.Rows(0)("a"))
                End If

                ' Need = Int(average of RbA, RbB, RbC × subject hours / 24). For example, totals
                ' 10, 9 and 11 average 10, and hours 4+4+4 = 12 give Int(10×12/24) = 5. With 7
                ' counted staff, the difference in e is 7−5 = 2; a negative value means a
                ' shortfall.
                BeTGOr = (RbA + RbB + RbC) / 3
                BeTGOr = Int(BeTGOr * (Desimal(.Rows(i)("c")) + Desimal(.Rows(i)("d")) + Desimal(.Rows(i)("e"))) / 24)
                BeTTGOr = BeTTGur1 - BeTGOr
                ' Column i stores characters 2–3 of the subject code as a number, e.g. "105" →
                ' "05" → 5. Columns g and h hold the per-grade totals and their sums as text for
                ' the report.
                q = "INSERT INTO temp (a,b,c,d,e,f,g,h,i) VALUES ('" & SqlText(.Rows(i)("a").ToString) & "','" & SqlText(.Rows(i)("b").ToString) & "','" & BeTTGur1 & "','" & BeTGOr & "','" & Math.Round(BeTTGOr, 0) & "','" & SqlText(cmb1.Text) & "','" & RbA & ", " & RbB & ", " & RbC & " Total: " & RbA + RbB + RbC & "','" & siA & ", " & siB & ", " & siC & " Total: " & siA + siB + siC & "','" & Int(Mid(.Rows(i)("a").ToString, 2, 2)) & "')"
                EntryData(q)

                BepTTGrTot += BeTTGur1
                BepTTGOrTot += BeTGOr
                BepTTPAITot += BeTTGOr
                prog.Value += 1
            Next
        End With

        tCount = New DataTable
        ' The "313" row is counted by exact task code rather than by prefix.
        SetTabelPG(tCount, "SELECT count(*) as a FROM dbpns where pns_unitor like '" & SqlText(idSMP) & "%' and substring(pns_kedhuk from 1 for 1) = '0' and pns_tgsgrds = '313'")

        If tCount.Rows.Count <> 0 Then
            jmlBePAI = Desimal(tCount.Rows(0)("a"))
        End If

        ' Its need comes from the student totals rather than hours: for example, 320 students
        ' gives Int(320/150) = 2.
        BeTTGPAI = Int((siA + siB + siC) / 150)
        SumTPAI = jmlBePAI - BeTTGPAI

        q = "INSERT INTO temp (a,b,c,d,e,i) VALUES ('313','BP/BK','" & jmlBePAI & "','" & Math.Round(BeTTGPAI, 2) & "','" & Math.Round(SumTPAI, 0) & "','13')"
        EntryData(q)

        BepTTGrTot += jmlBePAI
        BepTTGOrTot += BeTTGPAI
        BepTTPAITot += SumTPAI

        ' With text codes, 'Z' sorts after the digit-led subject codes, so the total row comes
        ' last in the read-back ordered by a.
        q = "INSERT INTO temp (a,b,c,d,e) VALUES ('Z','Jumlah','" & BepTTGrTot & "','" & Math.Round(BepTTGOrTot, 2) & "','" & Math.Round(BepTTPAITot, 0) & "')"
        EntryData(q)

        tForm = New DataTable
        ' c and d are swapped in this select, so DGV0 column 2 shows the computed need (d) and
        ' column 3 shows the counted staff (c), matching the setHead0 SMP headers.
        BukaTabel(tForm, "SELECT a,b,d,c,e FROM temp ORDER BY a")

        If tForm.Rows.Count <> 0 Then
            sForm = New BindingSource
            sForm.DataSource = tForm

            DGV0.DataSource = sForm

            txtForm.DataBindings.Clear()
            txtMapel.DataBindings.Clear()

            ' txtForm gets the counted-staff column and txtMapel the code column. Binding txtMapel
            ' fires txtMapel_TextChanged for the first row.
            txtForm.DataBindings.Add("Text", sForm, "c", True)
            txtMapel.DataBindings.Add("Text", sForm, "a", True)
            setHead0()
        Else
            DGV0.DataSource = Nothing
            DGV0.Rows.Clear()
        End If
        prog.Visible = False
    End Sub

    Private Sub setHead0()
        ' Column indexes follow the select order used in LoadSD (11 columns) or LoadSMP (5
        ' columns), so the branch must match the level that was loaded.
        If DGV0.Rows.Count <> 0 Then
            With DGV0
                If cmb0.Text = "SD" Then
                    .Columns(0).Visible = False

                    .Columns(1).Width = 150

                    .Columns(2).Width = 50
                    .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Columns(3).Width = 50
                    .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Columns(4).Width = 30
                    .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                    .Columns(5).Width = 50
                    .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Columns(6).Width = 50
                    .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Columns(7).Width = 50
                    .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Columns(8).Width = 50
                    .Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Columns(9).Width = 50
                    .Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Columns(10).Width = 50
                    .Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                    .Columns(1).HeaderText = "NAMA SD"

                    .Columns(2).HeaderText = "JML ROMBEL"
                    .Columns(3).HeaderText = "JML SISWA"
                    .Columns(4).HeaderText = "KS"

                    .Columns(5).HeaderText = "BEZ GURU KELAS"
                    .Columns(6).HeaderText = "BEZ GURU OR"
                    .Columns(7).HeaderText = "BEZ GURU PAI"

                    .Columns(8).HeaderText = "KEB GURU KELAS"
                    .Columns(9).HeaderText = "KEB GURU OR"
                    .Columns(10).HeaderText = "KEB GURU PAI"
                Else
                    .Columns(0).Visible = False
                    .Columns(1).Width = 210

                    .Columns(2).Width = 60
                    .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Columns(3).Width = 60
                    .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Columns(4).Width = 60
                    .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                    .Columns(1).HeaderText = "MATA PELAJARAN"
                    .Columns(2).HeaderText = "FOR MASI"
                    .Columns(3).HeaderText = "BEZE TTING"
                    .Columns(4).HeaderText = "KEBUTU HAN"
                End If

                GridColor(DGV0, Color.DarkSlateGray, Color.FromArgb(241, 242, 247), Color.DarkSlateGray)
            End With
        End If
    End Sub

    Private Sub setHead1()
        If DGV1.Rows.Count <> 0 Then
            With DGV1
                ' Columns follow tGuru's a..i order. The task code (4) and unit code (7) are
                ' hidden because they are only used by the txtMapel filter.
                .Columns(4).Visible = False

                .Columns(0).Width = 110
                .Columns(2).Width = 100
                .Columns(3).Width = 140
                .Columns(5).Width = 100

                .Columns(6).Width = 70
                .Columns(8).Width = 100

                .Columns(7).Visible = False
                ' The name column takes whatever width is left after the grid width minus 690.
                .Columns(1).Width = (.Width) - 690

                .Columns(0).HeaderText = "NIP"
                .Columns(1).HeaderText = "NAMA"
                .Columns(2).HeaderText = "JABATAN"
                .Columns(3).HeaderText = "PENDIDIKAN"
                .Columns(5).HeaderText = "TUGAS GURU"
                .Columns(6).HeaderText = "TUGAS TAMBAHAN"
                .Columns(8).HeaderText = "SEKOLAH"
            End With
        End If
    End Sub

    ''' <summary>
    ''' For each dbsd school under the idSD prefix, counts working staff per kursd subject, takes
    ''' off one for the first staff row with an extra task, and derives needs from the school's
    ''' class count in column c. One "temp" row is written per school, followed by a 'Z' total row.
    ''' </summary>
    Private Sub LoadSD(idSD As String)
        Dim tJml, tMapel As DataTable

        Dim qry As String = ""

        tJml = New DataTable
        tMapel = New DataTable
        qry = "SELECT x.sd_idsd as a, x.sd_namsd as b,x.sd_rbl as c,x.sd_jmlsis as d FROM dbsd x WHERE sd_idsd Like '" & SqlText(idSD) & "%' ORDER BY sd_idsd"

        SetTabelPG(tJml, qry)
        qry = "SELECT x.a,x.b,x.c,y.nm_penddk as d,x.e,x.f,x.g,x.h,z.nminsduk as i FROM (SELECT a.pns_pnsnip AS a,fullname(a.pns_glrdpn,a.pns_pnsnam,a.pns_glrblk) as b,a.pns_namjab as c,a.pns_tgsgrds as e,b.guru_nmtgs as f,tugas_tam(a.pns_tgstam) as g, a.pns_penddk,a.pns_unitor as h FROM dbpns a LEFT JOIN tgsguru b on a.pns_tgsgrds = b.guru_idtgs WHERE substring(pns_kedhuk from 1 for 1) = '0' AND a.pns_unitor LIKE '" & SqlText(idSD) & "%') x,penddk y, refunkerdetil z WHERE x.pns_penddk = y.kd_penddk AND x.h = z.kdunker AND UPPER(x.c) LIKE '%GURU%' ORDER BY h,g,f,c"

        tGuru = New DataTable
        SetTabelPG(tGuru, qry)
        DGV1.Visible = True

        DGV1.DataSource = Nothing
        DGV1.Rows.Clear()

        If tGuru.Rows.Count <> 0 Then
            sGuru = New BindingSource
            sGuru.DataSource = tGuru
            DGV1.DataSource = sGuru

            txt0.DataBindings.Clear()
            txt1.DataBindings.Clear()
            txt2.DataBindings.Clear()
            txt3.DataBindings.Clear()
            txt4.DataBindings.Clear()
            txt5.DataBindings.Clear()
            txt6.DataBindings.Clear()
            txt7.DataBindings.Clear()

            txt0.DataBindings.Add("Text", sGuru, "a", True)
            txt1.DataBindings.Add("Text", sGuru, "b", True)
            txt2.DataBindings.Add("Text", sGuru, "c", True)
            txt3.DataBindings.Add("Text", sGuru, "d", True)
            txt4.DataBindings.Add("Text", sGuru, "e", True)
            txt5.DataBindings.Add("Text", sGuru, "f", True)
            txt6.DataBindings.Add("Text", sGuru, "g", True)
            txt7.DataBindings.Add("Text", sGuru, "i", True)
            setHead1()
        End If

        tMapel = New DataTable
        SetTabelPG(tMapel, "SELECT x.sd_idmapel as a,x.sd_mapel as b,x.sd_kur as c FROM kursd x ORDER BY sd_idmapel")

        ' Rbl holds per-subject staff counts for the current school, and entries 0–2 are read
        ' below. Sis holds running sums for the total row in slots 1–9. It is declared once, so
        ' the sums cover every school.
        Dim Rbl(2), Sis(9) As Integer
        EntryData("DELETE * FROM temp")

        With tJml
            prog.Visible = True
            prog.Minimum = 1
            prog.Maximum = .Rows.Count + 1
            prog.Value = 1

            Dim t As DataTable
            For i As Integer = 0 To .Rows.Count - 1
                For mp As Integer = 0 To tMapel.Rows.Count - 1

                    '*** JML. GURU GRES
                    t = New DataTable
                    ' The unit is matched with LIKE but no '%', so it compares with one exact
                    ' school code, while the subject is matched by code prefix.
                    qry = "SELECT pns_tgsgrds, pns_tgstam FROM dbpns WHERE pns_unitor like '" & SqlText(.Rows(i)("a").ToString) & "' and substring(pns_kedhuk from 1 for 1) = '0' " &
                        "AND pns_tgsgrds like '" & SqlText(tMapel.Rows(mp)("a").ToString) & "%'"
                    SetTabelPG(t, qry)

                    ' The row count is the number of staff for this subject; an empty result
                    ' stores 0.
                    If t.Rows.Count <> 0 Then
                        Rbl(mp) = t.Rows.Count
                    Else
                        Rbl(mp) = 0
                    End If
                    t = Nothing
                Next


                t = New DataTable
                ' Staff joined to their extra-task record. When any exist, BebGru is 1 and only
                ' the first row's task prefix decides which subject count loses one, since that
                ' person is counted under the extra task.
                SetTabelPG(t, "SELECT pns_pnsnam as a, pns_tgsgrds as b, tam_namtam as c FROM dbpns,tgstam WHERE dbpns.pns_tgstam = tgstam.tam_kdtam and pns_unitor LIKE '" & SqlText(.Rows(i)("a").ToString) & "' and substring(pns_kedhuk from 1 for 1) = '0'")

                Dim BebGru As Integer
                If t.Rows.Count <> 0 Then
                    BebGru = 1
                    If Mid(t.Rows(0)("b").ToString, 1, 3) = "201" Then
                        Rbl(0) = Rbl(0) - 1
                    ElseIf Mid(t.Rows(0)("b").ToString, 1, 3) = "203" Then
                        Rbl(1) = Rbl(1) - 1
                    ElseIf Mid(t.Rows(0)("b").ToString, 1, 3) = "204" Then
                        Rbl(2) = Rbl(2) - 1
                    End If
                Else
                    BebGru = 0
                End If

                '*** KEBUTUHAN GURU
                Dim KebGur, KebGurBa, KebGurPAI As Integer
                KebGur = 0
                KebGurBa = 0
                KebGurPAI = 0

                ' KebGur is subject-0 staff minus the class count. For example, 8 staff and 6
                ' classes give 2, and a negative value is a shortfall.
                KebGur = Rbl(0) - Desimal(.Rows(i)("c").ToString)

                ' A school with zero classes gets 0 for the other two needs. Otherwise each is its
                ' count minus one, e.g. Rbl(1) = 1 gives 0.
                If Desimal(.Rows(i)("c").ToString) = 0 Then
                    KebGurBa = 0
                    KebGurPAI = 0
                Else
                    KebGurBa = Rbl(1) - 1
                    KebGurPAI = Rbl(2) - 1
                End If

                ' Column l stores the 1-based school order, and m stores the cmb1 text.
                qry = "INSERT INTO temp (a,b,c,d,e,f,g,h,i,j,k,l,m) VALUES ('" & SqlText(.Rows(i)("a").ToString) & "','" & SqlText(.Rows(i)("b").ToString) &
                    "','" & .Rows(i)("c").ToString & "','" & .Rows(i)("d").ToString & "','" & BebGru & "','" & Rbl(0) & "','" & Rbl(1) & "','" & Rbl(2) & "','" & KebGur &
                    "','" & KebGurBa & "','" & KebGurPAI & "','" & (i + 1) & "','" & SqlText(cmb1.Text) & "')"
                EntryData(qry)

                ' CDbl fails on an empty or non-numeric class or student cell, unlike the Desimal
                ' calls above.
                Sis(1) += CDbl(.Rows(i)("c").ToString)
                Sis(2) += CDbl(.Rows(i)("d").ToString)
                Sis(3) += BebGru

                Sis(4) += Rbl(0)
                Sis(5) += Rbl(1)
                Sis(6) += Rbl(2)

                Sis(7) += KebGur
                Sis(8) += KebGurBa
                Sis(9) += KebGurPAI
                prog.Value += 1
            Next
        End With


        qry = "INSERT INTO temp (a,b,c,d,e,f,g,h,i,j,k) VALUES ('Z','Jumlah','" & Sis(1) & "','" & Sis(2) & "','" & Sis(3) &
            "','" & Sis(4) & "','" & Sis(5) & "','" & Sis(6) & "','" & Sis(7) & "','" & Sis(8) & "','" & Sis(9) & "')"
        EntryData(qry)

        tForm = New DataTable
        ' All 11 columns are read back in temp order a..k, matching the SD layout in setHead0.
        BukaTabel(tForm, "SELECT a,b,c,d,e,f,g,h,i,j,k FROM temp ORDER BY a")

        If tForm.Rows.Count <> 0 Then
            sForm = New BindingSource
            sForm.DataSource = tForm

            DGV0.DataSource = sForm

            txtForm.DataBindings.Clear()
            txtMapel.DataBindings.Clear()

            txtForm.DataBindings.Add("Text", sForm, "c", True)
            txtMapel.DataBindings.Add("Text", sForm, "a", True)
            setHead0()
        Else
            DGV0.DataSource = Nothing
            DGV0.Rows.Clear()
        End If
        prog.Visible = False
    End Sub

    Private Sub BindingData()
        ' Rebinds the first seven detail boxes to sGuru only when DGV1 has rows.
        If DGV1.Rows.Count <> 0 Then
            txt0.DataBindings.Clear()
            txt1.DataBindings.Clear()
            txt2.DataBindings.Clear()
            txt3.DataBindings.Clear()
            txt4.DataBindings.Clear()
            txt5.DataBindings.Clear()
            txt6.DataBindings.Clear()


            txt0.DataBindings.Add("Text", sGuru, "a", True)
            txt1.DataBindings.Add("Text", sGuru, "b", True)
            txt2.DataBindings.Add("Text", sGuru, "h", True)
            txt3.DataBindings.Add("Text", sGuru, "o", True)
            txt4.DataBindings.Add("Text", sGuru, "a", True)
            txt5.DataBindings.Add("Text", sGuru, "a", True)
            txt6.DataBindings.Add("Text", sGuru, "a", True)
        End If
    End Sub

    Private Function SqlText(ByVal s As String) As String
        ' Doubles each single quote so a value such as a name with an apostrophe stays inside the
        ' SQL string literal it is placed in.
        Return Replace(s, "'", "''")
    End Function

End Class
