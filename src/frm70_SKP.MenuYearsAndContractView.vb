' Runs a form that lets the user drag the window, return to frm0_menu, switch among four content
' panels and work with yearly records keyed by nipPns. CariTabelSkp loads the yearly rows into
' tSkpTabel and inserts a row for the current year when the newest one is for another year.
' setBindingSKP then binds tSkpTabel to the txtSKP boxes and grdSKP through a shared
' BindingSource. SetSKPdetil loads the detail rows whose kon_tab_id matches tSKP0 into tSKPdetil,
' bound through bsSKPdet. HitungPrilaku combines both into stored scores and reloads.
Imports System.Windows.Forms

Partial Public Class frm70_SKP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Screen coordinates are used because the form moves under the cursor, so client coordinates
    ''' would change meaning between events.
    ''' </summary>
    Private Sub pTop_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        Dim p As Point = Me.PointToScreen(e.Location)
        m_OldX = p.X
        m_OldY = p.Y
        m_MousePressed = True
    End Sub
    ''' <summary>
    ''' Moves the form by the cursor's movement since the last event: a press at (500,300) followed
    ''' by a move to (510,305) shifts the form 10 right and 5 down. Dragging is ignored while
    ''' m_WindowState is Maximized.
    ''' </summary>
    Private Sub pTop_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        If m_MousePressed AndAlso m_WindowState <> FormWindowState.Maximized Then
            Dim p As Point = Me.PointToScreen(e.Location)
            ' The reference point is updated after each move, so every event adds only its own
            ' step.
            Me.Location = New Point((Me.Location.X + (p.X - m_OldX)), (Me.Location.Y + (p.Y - m_OldY)))
            m_OldX = p.X
            m_OldY = p.Y
        End If
    End Sub
    Private Sub ptop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub
    ''' <summary>
    ''' The three image handlers each dispose the current image before assigning the next one: black
    ''' on press, gray on every mouse move, white on leave.
    ''' </summary>
    Private Sub PicX_MouseDown(sender As Object, e As MouseEventArgs) Handles PicX.MouseDown
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowBlack"), Image)
    End Sub
    Private Sub PicX_MouseMove(sender As Object, e As EventArgs) Handles PicX.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowGray"), Image)
    End Sub
    Private Sub PicX_MouseLeave(sender As Object, e As EventArgs) Handles PicX.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowWhite"), Image)
    End Sub
    ''' <summary>
    ''' frm0_menu is made visible and enabled before this form closes, then gets focus.
    ''' </summary>
    Private Sub PicX_Click(sender As Object, e As EventArgs) Handles PicX.Click
        frm0_menu.Visible = True
        frm0_menu.Enabled = True
        Me.Close()
        frm0_menu.Focus()
    End Sub

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' Adding CS_NOCLOSE to the window class style disables the window's Close command.
            Const CS_NOCLOSE As Integer = &H200
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or CS_NOCLOSE
            Return cp
        End Get
    End Property
    ''' <summary>
    ''' Shows the one panel named by Menu, sized to fill pUtama, and hides the other three. The
    ''' matching label gets Warna(0) and the rest Warna(4). lblPkp always gets Warna(4). A string
    ''' other than the four handled ones changes nothing.
    ''' </summary>
    Private Sub SetLeftMenu(ByVal Menu As String)
        If Menu = "Kontrak" Then
            pKontrak.Visible = True
            pUrtug.Visible = False
            pProgres.Visible = False
            pTgsTam.Visible = False

            pKontrak.Location = New Point(0, 0)
            pKontrak.Width = pUtama.Width
            pKontrak.Height = pUtama.Height

            lblKontrak.BackColor = Warna(0)
            lblUrtug.BackColor = Warna(4)
            lblProgres.BackColor = Warna(4)
            lbltgsTam.BackColor = Warna(4)
            lblPkp.BackColor = Warna(4)
        ElseIf Menu = "Urtug" Then
            pUrtug.Visible = True
            pKontrak.Visible = False
            pProgres.Visible = False
            pTgsTam.Visible = False

            pUrtug.Location = New Point(0, 0)
            pUrtug.Width = pUtama.Width
            pUrtug.Height = pUtama.Height

            lblKontrak.BackColor = Warna(4)
            lblUrtug.BackColor = Warna(0)
            lblProgres.BackColor = Warna(4)
            lbltgsTam.BackColor = Warna(4)
            lblPkp.BackColor = Warna(4)
        ElseIf Menu = "Progres" Then
            pUrtug.Visible = False
            pKontrak.Visible = False
            pProgres.Visible = True
            pTgsTam.Visible = False

            pProgres.Location = New Point(0, 0)
            pProgres.Width = pUtama.Width
            pProgres.Height = pUtama.Height

            lblKontrak.BackColor = Warna(4)
            lblUrtug.BackColor = Warna(4)
            lblProgres.BackColor = Warna(0)
            lbltgsTam.BackColor = Warna(4)
            lblPkp.BackColor = Warna(4)
        ElseIf Menu = "TgsTambahan" Then
            pUrtug.Visible = False
            pKontrak.Visible = False
            pProgres.Visible = False
            pTgsTam.Visible = True

            pTgsTam.Location = New Point(0, 0)
            pTgsTam.Width = pUtama.Width
            pTgsTam.Height = pUtama.Height

            lblKontrak.BackColor = Warna(4)
            lblUrtug.BackColor = Warna(4)
            lblProgres.BackColor = Warna(4)
            lbltgsTam.BackColor = Warna(0)
            lblPkp.BackColor = Warna(4)
        End If
    End Sub
    ''' <summary>
    ''' Each left-menu label shows a single border while hovered and drops it on leave; clicking
    ''' calls SetLeftMenu with that label's key.
    ''' </summary>
    Private Sub lblKontrak_Click(sender As Object, e As EventArgs) Handles lblKontrak.Click
        SetLeftMenu("Kontrak")
    End Sub
    Private Sub lblKontrak_MouseEnter(sender As Object, e As EventArgs) Handles lblKontrak.MouseEnter
        lblKontrak.BorderStyle = BorderStyle.FixedSingle
    End Sub
    Private Sub lblKontrak_MouseLeave(sender As Object, e As EventArgs) Handles lblKontrak.MouseLeave
        lblKontrak.BorderStyle = BorderStyle.None
    End Sub
    Private Sub lblUrtug_Click(sender As Object, e As EventArgs) Handles lblUrtug.Click
        SetLeftMenu("Urtug")
    End Sub
    Private Sub lblUrtug_MouseEnter(sender As Object, e As EventArgs) Handles lblUrtug.MouseEnter
        lblUrtug.BorderStyle = BorderStyle.FixedSingle
    End Sub
    Private Sub lblUrtug_MouseLeave(sender As Object, e As EventArgs) Handles lblUrtug.MouseLeave
        lblUrtug.BorderStyle = BorderStyle.None
    End Sub
    Private Sub lblProgres_Click(sender As Object, e As EventArgs) Handles lblProgres.Click
        SetLeftMenu("Progres")
    End Sub
    Private Sub lblProgres_MouseEnter(sender As Object, e As EventArgs) Handles lblProgres.MouseEnter
        lblProgres.BorderStyle = BorderStyle.FixedSingle
    End Sub
    Private Sub lblProgres_MouseLeave(sender As Object, e As EventArgs) Handles lblProgres.MouseLeave
        lblProgres.BorderStyle = BorderStyle.None
    End Sub
    Private Sub lbltgsTam_Click(sender As Object, e As EventArgs) Handles lbltgsTam.Click
        SetLeftMenu("TgsTambahan")
    End Sub
    Private Sub lbltgsTam_MouseEnter(sender As Object, e As EventArgs) Handles lbltgsTam.MouseEnter
        lbltgsTam.BorderStyle = BorderStyle.FixedSingle
    End Sub
    Private Sub lbltgsTam_MouseLeave(sender As Object, e As EventArgs) Handles lbltgsTam.MouseLeave
        lbltgsTam.BorderStyle = BorderStyle.None
    End Sub
    Private Sub lblpkp_MouseEnter(sender As Object, e As EventArgs) Handles lblPkp.MouseEnter
        lblPkp.BorderStyle = BorderStyle.FixedSingle
    End Sub
    Private Sub lblpkp_MouseLeave(sender As Object, e As EventArgs) Handles lblPkp.MouseLeave
        lblPkp.BorderStyle = BorderStyle.None
    End Sub
    ''' <summary>
    ''' Inserts a row for the current year with a period from 1 January to 31 December of that year
    ''' and tab_verif 0. Single quotes in each Pengguna value are doubled so it stays inside its
    ''' string literal.
    ''' </summary>
    Private Sub InputSKPbaru()
        Eksekusi("INSERT INTO skp_tabskp" & _
                 "(tab_nam,tab_nip,tab_pkt,tab_golru,tab_jab,tab_unor,tab_periodth,tab_period1,tab_period2,tab_verif)" & _
                 " VALUES " & _
                 "('" & Replace(Pengguna(3), "'", "''") & "'," & _
                  "'" & Replace(Pengguna(0), "'", "''") & "'," & _
                  "'" & Replace(Pengguna(9), "'", "''") & "'," & _
                  "'" & Replace(Pengguna(8), "'", "''") & "'," & _
                  "'" & Replace(Pengguna(6), "'", "''") & "'," & _
                  "'" & Replace(Pengguna(7), "'", "''") & "'," & _
                  "" & Year(Now) & "," & _
                  "'" & Format(New DateTime(Now.Year, 1, 1), "yyyy-MM-dd") & "'," & _
                  "'" & Format(New DateTime(Now.Year, 12, 31), "yyyy-MM-dd") & "'," & _
                  "" & 0 & ")")
    End Sub
    ''' <summary>
    ''' Replaces tSkpTabel with the rows for NIPNYA and binds them. If there are no rows, or the
    ''' newest row is not for the current year, it first inserts a current-year row and reloads. It
    ''' does not check the table again after that insert.
    ''' </summary>
    Private Sub CariTabelSkp(ByVal NIPNYA As String)
        Dim cari As String
        Dim YearSkrg As Integer = Year(Now)
        tSkpTabel = New DataTable

        ' For each row, C is the average of its detail rows' kon_tab_nilskp rounded to 2 places. j
        ' is 40% of the average of tab_op, tab_int, tab_kom, tam_dis and tab_kjs (divided by 5),
        ' or of all six fields including tab_kep (divided by 6) when tab_kep is non-zero, plus 60%
        ' of that detail average. Example: fields 80,80,80,80,80,0 and a detail average of 90 give
        ' 32 + 54 = 86. With no detail rows the average is NULL, so C and j are NULL.
        cari = "SELECT A.tab_id AS A,A.tab_periodth AS b," &
                    "(SELECT ROUND(avg(kon_tab_nilskp::NUMERIC),2) as c from skp_tabdetil WHERE kon_tab_id = a.tab_id) as C," &
                    "A.tab_op As d,A.tab_int As e,A.tab_kom As f,A.tam_dis As G,A.tab_kjs As h,A.tab_kep As i," &
                    "ROUND((((Select Case When tab_kep :: NUMERIC <> 0 THEN ((A.tab_op :: NUMERIC + A.tab_int :: NUMERIC + A.tab_kom :: NUMERIC + A.tam_dis :: NUMERIC + A.tab_kjs :: NUMERIC + A.tab_kep :: NUMERIC) / 6 ) ELSE ((A.tab_op :: NUMERIC + A.tab_int :: NUMERIC + A.tab_kom :: NUMERIC + A.tam_dis :: NUMERIC + A.tab_kjs :: NUMERIC ) / 5 ) END) * 40 / 100 ) + ( (SELECT avg(kon_tab_nilskp::NUMERIC) from skp_tabdetil WHERE kon_tab_id = a.tab_id) :: NUMERIC * 60 / 100 ))::NUMERIC,2) AS j,A.tab_unor AS K,A.tab_verif AS l FROM skp_tabskp A WHERE A.tab_nip = '" & Replace(NIPNYA, "'", "''") & "' ORDER BY tab_periodth DESC,tab_id DESC"

        SetTabelPG(tSkpTabel, cari)
        If tSkpTabel.Rows.Count = 0 Then
            InputSKPbaru()
            tSkpTabel = New DataTable
            SetTabelPG(tSkpTabel, cari)
            setBindingSKP()
        Else
            ' Rows are sorted by tab_periodth descending, so row 0 holds the newest year.
            Dim KeyYear As String = tSkpTabel.Rows(0).Item(1).ToString
            If Int(KeyYear) <> YearSkrg Then
                InputSKPbaru()
                tSkpTabel = New DataTable
                SetTabelPG(tSkpTabel, cari)
                setBindingSKP()
            Else
                setBindingSKP()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Builds a new BindingSource over tSkpTabel. Existing bindings are cleared first because a
    ''' control cannot hold two bindings for the same Text property.
    ''' </summary>
    Private Sub setBindingSKP()
        bsSKP = New BindingSource
        For I = 0 To 10
            txtSKP(I).DataBindings.Clear()
        Next
        bsSKP.DataSource = tSkpTabel
        ' Binding member names are the lowercase query aliases. Column k (tab_unor) is shown only
        ' in the grid and has no text box.
        txtSKP(0).DataBindings.Add(New Binding("Text", bsSKP, "a", True))
        txtSKP(1).DataBindings.Add(New Binding("Text", bsSKP, "b", True))
        txtSKP(2).DataBindings.Add(New Binding("Text", bsSKP, "c", True))
        txtSKP(3).DataBindings.Add(New Binding("Text", bsSKP, "d", True))
        txtSKP(4).DataBindings.Add(New Binding("Text", bsSKP, "e", True))
        txtSKP(5).DataBindings.Add(New Binding("Text", bsSKP, "f", True))
        txtSKP(6).DataBindings.Add(New Binding("Text", bsSKP, "g", True))
        txtSKP(7).DataBindings.Add(New Binding("Text", bsSKP, "h", True))
        txtSKP(8).DataBindings.Add(New Binding("Text", bsSKP, "i", True))
        txtSKP(9).DataBindings.Add(New Binding("Text", bsSKP, "j", True))
        txtSKP(10).DataBindings.Add(New Binding("Text", bsSKP, "l", True))

        ' grdSKP shares bsSKP with the text boxes, so selecting a grid row moves all eleven boxes
        ' to that record.
        grdSKP.DataSource = bsSKP
        SetTabelSkp()
    End Sub
    ''' <summary>
    ''' Sizes and labels the grid only when it has rows. With the query's twelve columns, column 0
    ''' (the id) and column 11 (l) are hidden.
    ''' </summary>
    Private Sub SetTabelSkp()
        With grdSKP
            If .RowCount <> 0 Then
                .Columns(0).Visible = False
                .Columns(1).Width = 50
                .Columns(2).Width = 65
                .Columns(3).Width = 65
                .Columns(4).Width = 65
                .Columns(5).Width = 65
                .Columns(6).Width = 65
                .Columns(7).Width = 65
                .Columns(8).Width = 65
                .Columns(9).Width = 65
                ' Columns 1 to 9 take 50 + 8×65 = 570 pixels. Column 10 gets the grid width less
                ' 612, so on a 1000-pixel grid it is 388 wide.
                .Columns(10).Width = .Width - 612
                For I = 11 To .ColumnCount - 1
                    .Columns(I).Visible = False
                Next

                .Columns(1).HeaderText = "TAHUN"
                .Columns(2).HeaderText = "NILAI SKP"
                .Columns(3).HeaderText = "ORIENT PEL."
                .Columns(4).HeaderText = "INTE GRITAS"
                .Columns(5).HeaderText = "KOMIT MEN"
                .Columns(6).HeaderText = "DISI PLIN"
                .Columns(7).HeaderText = "KERJA SAMA"
                .Columns(8).HeaderText = "KEPEMIM PINAN"
                .Columns(9).HeaderText = "NILAI PK"
                .Columns(10).HeaderText = "UNIT KERJA AKHIR"

                For I = 1 To 10
                    .Columns(I).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                Next

                GridColor(grdSKP, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
            End If
        End With
    End Sub
    Private Sub pGRDSKP_Resize(sender As Object, e As EventArgs) Handles pGRDSKP.Resize
        SetGridPos(pGRDSKP, grdSKP)
        ' grdSKP can have fewer than eleven columns before data is bound. The resulting exception
        ' is swallowed so resizing still proceeds.
        Try
            grdSKP.Columns(10).Width = grdSKP.Width - 612
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Recomputes one year row from the detail grid and the tSKP3 to tSKP8 boxes, writes the
    ''' results to the row whose tab_id is in tSKP0, then reloads. With no detail rows it only shows
    ''' a message.
    ''' </summary>
    Private Sub HitungPrilaku()
        Dim pem As Integer = 0
        Dim op As Double = 0
        Dim inte As Double = 0
        Dim kom As Double = 0
        Dim tam As Double = 0
        Dim kerja As Double = 0
        Dim pim As Double = 0
        Dim ratakas As Double = 0
        If grdSkpDet.RowCount <> 0 Then
            For I = 0 To grdSkpDet.RowCount - 1
                ' Non-numeric cells add nothing but still count in the divisor: values 80 and "x"
                ' average to 40.
                If IsNumeric(grdSkpDet(13, I).Value) Then
                    ratakas = ratakas + Desimal(grdSkpDet(13, I).Value)
                End If
            Next
            ratakas = ratakas / grdSkpDet.RowCount
            ' The divisor is 6 when tSKP8 is non-zero, otherwise 5. All six fields are summed
            ' either way.
            If Desimal(tSKP8.Text) <> 0 Then
                pem = 6
            Else
                pem = 5
            End If

            op = Desimal(tSKP3.Text)
            inte = Desimal(tSKP4.Text)
            kom = Desimal(tSKP5.Text)
            tam = Desimal(tSKP6.Text)
            kerja = Desimal(tSKP7.Text)
            pim = Desimal(tSKP8.Text)

            Dim rerata As Double
            rerata = (op + inte + kom + tam + kerja + pim) / pem

            Dim SimPan As String
            ' tab_npk is 60% of the detail average plus 40% of rerata. With ratakas 90 and rerata
            ' 80 it stores 54 + 32 = 86, and tab_npk40 stores 32.
            SimPan = "UPDATE skp_tabskp SET tab_nilskp = " & Angka(ratakas, "0.00") & ", tab_nrr = " & Angka(rerata, "0.00") & ", tab_npk40 = " & Angka(rerata * 40 / 100, "0.00") & ", tab_npk = " & Angka((ratakas * 60 / 100) + (rerata * 40 / 100), "0.00") & " WHERE tab_id = " & Int(tSKP0.Text)
            Dim jj As Integer
            jj = 0
            ' Remembers the selected year row so the selection is restored after the reload. It
            ' stays at row 0 when grdSKP has no current row.
            If grdSKP.CurrentRow IsNot Nothing Then
                jj = grdSKP.CurrentRow.Index()
            End If
            ' The update runs before the reload so the reload shows the new values. Rebinding
            ' starts a fresh BindingSource at position 0, so the saved index is applied last.
            Eksekusi(SimPan)
            CariTabelSkp(nipPns)
            setBindingSKP()
            bsSKP.Position = jj
        Else
            MsgBox("Belum ada kontrak!", MsgBoxStyle.Information)
        End If
    End Sub
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        CariTabelSkp(nipPns)
    End Sub
    ''' <summary>
    ''' The text changes whenever bsSKP moves to another row, so KritNPK follows the selected year.
    ''' </summary>
    Private Sub tSKP9_TextChanged(sender As Object, e As EventArgs) Handles tSKP9.TextChanged
        KritNPK.Text = Kriteria(Desimal(tSKP9.Text))
    End Sub

    ''' <summary>
    ''' False clears the detail view and sets tSKPdetil and bsSKPdet to Nothing, but it leaves
    ''' MySelf as it is. True loads the detail rows for the id in tSKP0. An empty or non-numeric id
    ''' gives the cleared state from setBindingSKPdetil(False).
    ''' </summary>
    Private Sub SetSKPdetil(stat As Boolean)
        If stat = False Then
            tSKPdetil = Nothing
            bsSKPdet = Nothing
            grdSkpDet.DataSource = Nothing
            For I = 0 To 13
                txtSKPdet(I).DataBindings.Clear()
                txtSKPdet(I).Text = ""
            Next
            dt1.DataBindings.Clear()
            dt2.DataBindings.Clear()
            dt1.Value = New DateTime(Now.Year, 1, 1)
            dt2.Value = New DateTime(Now.Year, 12, 31)
        Else
            tSKPdetil = New DataTable
            bsSKPdet = New BindingSource
            Dim idTab As Long
            If Not Long.TryParse(tSKP0.Text.Trim(), idTab) Then
                setBindingSKPdetil(False)
                Exit Sub
            End If
            Dim ambil As String
            ' idTab is a parsed Long, so the query uses it as a number and needs no quoting.
            ' Newest detail ids come first.
            ambil = "SELECT a.kon_idtabdetil as a,a.kon_tab_nam as b,a.kon_tab_nip as c,a.kon_tab_pkt as d," & _
                    "a.kon_tab_golru as e,a.kon_tab_jab as f, a.kon_tab_unor as g, a.kon_tab_pennam as h, " & _
                    "a.kon_tab_pennip as i, a.kon_tab_penpkt as j,a.kon_tab_pengolru as k,a.kon_tab_penjab as l, " & _
                    "a.kon_tab_penunor as m, a.kon_tab_nilskp as n, a.kon_tab_period1 as o,a.kon_tab_period2 as p " & _
                    "FROM skp_tabdetil a " & _
                    "WHERE a.kon_tab_id = " & idTab.ToString() & " " & _
                    "ORDER BY a.kon_idtabdetil DESC"
            SetTabelPG(tSKPdetil, ambil)
            If tSKPdetil.Rows.Count <> 0 Then
                setBindingSKPdetil(True)
            Else
                setBindingSKPdetil(False)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Always resets the fourteen boxes, both date pickers (back to 1 January and 31 December of
    ''' the current year), the grid and MySelf. Only when Aktif is True does it bind them to
    ''' tSKPdetil.
    ''' </summary>
    Private Sub setBindingSKPdetil(Aktif As Boolean)
        bsSKPdet = New BindingSource
        For I = 0 To 13
            txtSKPdet(I).DataBindings.Clear()
            txtSKPdet(I).Text = ""
        Next
        dt1.DataBindings.Clear()
        dt2.DataBindings.Clear()
        dt1.Value = New DateTime(Now.Year, 1, 1)
        dt2.Value = New DateTime(Now.Year, 12, 31)
        grdSkpDet.DataSource = Nothing
        MySelf(0) = ""
        MySelf(1) = ""
        MySelf(2) = ""
        MySelf(3) = ""
        If Aktif = True Then
            bsSKPdet.DataSource = tSKPdetil
            txtSKPdet(0).DataBindings.Add(New Binding("Text", bsSKPdet, "a", True))
            txtSKPdet(1).DataBindings.Add(New Binding("Text", bsSKPdet, "b", True))
            txtSKPdet(2).DataBindings.Add(New Binding("Text", bsSKPdet, "c", True))
            txtSKPdet(3).DataBindings.Add(New Binding("Text", bsSKPdet, "d", True))
            txtSKPdet(4).DataBindings.Add(New Binding("Text", bsSKPdet, "e", True))
            txtSKPdet(5).DataBindings.Add(New Binding("Text", bsSKPdet, "f", True))
            txtSKPdet(6).DataBindings.Add(New Binding("Text", bsSKPdet, "g", True))
            txtSKPdet(7).DataBindings.Add(New Binding("Text", bsSKPdet, "h", True))
            txtSKPdet(8).DataBindings.Add(New Binding("Text", bsSKPdet, "i", True))
            txtSKPdet(9).DataBindings.Add(New Binding("Text", bsSKPdet, "j", True))
            txtSKPdet(10).DataBindings.Add(New Binding("Text", bsSKPdet, "k", True))
            txtSKPdet(11).DataBindings.Add(New Binding("Text", bsSKPdet, "l", True))
            txtSKPdet(12).DataBindings.Add(New Binding("Text", bsSKPdet, "m", True))
            txtSKPdet(13).DataBindings.Add(New Binding("Text", bsSKPdet, "n", True))
            ' dt1 and dt2 bind Value to the period columns o and p, which the grid hides.
            dt1.DataBindings.Add(New Binding("Value", bsSKPdet, "o", True))
            dt2.DataBindings.Add(New Binding("Value", bsSKPdet, "p", True))

            grdSkpDet.DataSource = bsSKPdet
            SetTabelSkpDetil()
            ' MySelf is filled only after the bindings exist, so it reflects the current detail
            ' row; when Aktif is False it stays as four empty strings.
            MySelf(0) = txtY2.Text
            MySelf(1) = tIdTabDet.Text
            MySelf(2) = JenisJabatan(txtY2.Text)
            MySelf(3) = Year(dt2.Value)
        End If
    End Sub
    ''' <summary>
    ''' Hides the ids and the c, d, i and j columns (indexes 0 to 3, 8 and 9). It also hides o and
    ''' p, since dt1 and dt2 show those.
    ''' </summary>
    Private Sub SetTabelSkpDetil()
        With grdSkpDet
            If .RowCount <> 0 Then
                .Columns(0).Visible = False
                .Columns(1).Visible = False
                .Columns(2).Visible = False
                .Columns(3).Visible = False
                .Columns(4).Width = 50
                .Columns(5).Width = 200
                .Columns(6).Width = 200
                .Columns(7).Width = 200
                .Columns(8).Visible = False
                .Columns(9).Visible = False
                .Columns(10).Width = 50
                .Columns(11).Width = 200
                .Columns(12).Width = 200
                .Columns(13).Width = 200
                ' Column 13 was just set to 200. This second assignment wins, so Capaian is 60
                ' wide.
                .Columns(13).Width = 60
                For I = 14 To .ColumnCount - 1
                    .Columns(I).Visible = False
                Next

                .Columns(4).HeaderText = "Gol."
                .Columns(5).HeaderText = "Jabatan"
                .Columns(6).HeaderText = "Unit/Perangkat Daerah"
                .Columns(7).HeaderText = "Nama Atasan Langsung"
                .Columns(10).HeaderText = "Gol."
                .Columns(11).HeaderText = "Jabatan"
                .Columns(12).HeaderText = "Unit/Perangkat Daerah"
                .Columns(13).HeaderText = "Capaian"

                GridColor(grdSkpDet, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
            End If
        End With
    End Sub
    Private Sub PgrdSkpDet_Resize(sender As Object, e As EventArgs) Handles PgrdSkpDet.Resize
        SetGridPos(PgrdSkpDet, grdSkpDet)
    End Sub
    ''' <summary>
    ''' Buttons 1, 2 and 5 follow Aktive, while buttons 3 and 4 and btnCari take the opposite state.
    ''' True enables 1, 2 and 5 and disables the others.
    ''' </summary>
    Private Sub SetBtnKon(ByVal Aktive As Boolean)
        btnKon1.Enabled = Aktive
        btnKon2.Enabled = Aktive
        btnKon3.Enabled = Not Aktive
        btnKon4.Enabled = Not Aktive
        btnKon5.Enabled = Aktive
        btnCari.Enabled = Not Aktive
    End Sub
    ''' <summary>
    ''' True makes all fourteen detail boxes read-only and disables both date pickers; False
    ''' reverses both.
    ''' </summary>
    Private Sub LockKontrak(ByVal rOnly As Boolean)
        For I = 0 To 13
            txtSKPdet(I).ReadOnly = rOnly
        Next
        dt1.Enabled = Not rOnly
        dt2.Enabled = Not rOnly
    End Sub
    ''' <summary>
    ''' Clears only the text of the fourteen detail boxes. Their bindings, the date pickers and
    ''' MySelf are left as they are.
    ''' </summary>
    Public Sub KosongKontrak()
        For I = 0 To 13
            txtSKPdet(I).Text = ""
        Next
    End Sub

End Class
