''' <summary>
''' Shows two school lists, one read from dbsd and one from dbsmp, each in its own grid, and lets
''' the user edit and save the selected row. Each list has a DataTable, a BindingSource shared by
''' its grid and its text boxes, a text box array, and its own set of search, bind, lock, button and
''' save methods. Editing follows one cycle: the edit button unlocks the fields; save runs an
''' UPDATE, then unbinds, relocks and reloads; cancel does the same without the UPDATE. Load must
''' build the text box arrays before the lock methods index into them. The form is dragged by pTop,
''' and PicX closes it and brings frm60_Sirepa back.
''' </summary>
Public Class frm62_Sekolah
    ''' <summary>
    ''' Holds the dbsd rows with columns aliased a to g. The grid and the tSD text boxes both read
    ''' them through bs.
    ''' </summary>
    Dim TabelSD As DataTable
    ''' <summary>
    ''' Filled in Load in alias order a to g, so index n shows column n. Kunci relies on indices 2
    ''' to 6.
    ''' </summary>
    Dim tSD() As TextBox
    ''' <summary>
    ''' Replaced with a new instance on each CariSD call. The grid and the text boxes must share the
    ''' same instance so that they stay on the same row.
    ''' </summary>
    Private WithEvents bs As BindingSource
    Dim TabelSmp As DataTable
    ''' <summary>
    ''' Holds txt0 to txt10 in order. Up to index 7 the index matches the alias order; indices 8, 9
    ''' and 10 are bound to j, k and i, and SimpanSMP writes them in that same order.
    ''' </summary>
    Dim tSmp() As TextBox
    Private WithEvents bsSmp As BindingSource
    Dim RM As Resources.ResourceManager
    Const CS_NOCLOSE = &H200

    'Perset_mouse
    Dim m_WindowState As FormWindowState = FormWindowState.Normal
    Private m_MousePressed As Boolean    'Mouse ini sedang menekan atau tidak
    Private m_OldX As Integer            'Posisi x dari puncak kiri form sebelum mouse digerakkan
    Private m_OldY As Integer            'Posisi y dari puncak kiri form sebelum mouse digerakkan

    ''' <summary>
    ''' The CS_NOCLOSE class style disables Close on the window menu; the form is left through PicX.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' The Or adds the flag and keeps the class styles the base class already set.
            cp.ClassStyle = cp.ClassStyle Or CS_NOCLOSE
            Return cp
        End Get
    End Property
    Private Sub pTop_MouseDown(sender As Object, e As MouseEventArgs) Handles pTop.MouseDown
        ' e.Location is relative to pTop, but it is converted through the form. This leaves a
        ' constant offset, and since only differences between successive points are used, the
        ' offset cancels.
        Dim CurLocation As Point = Me.PointToScreen(e.Location)
        m_OldX = CurLocation.X
        m_OldY = CurLocation.Y
        m_MousePressed = True
    End Sub
    Private Sub pTop_MouseMove(sender As Object, e As MouseEventArgs) Handles pTop.MouseMove
        If m_MousePressed Then
            If m_WindowState = FormWindowState.Maximized Then Return
            Dim CurLocation As Point = Me.PointToScreen(e.Location)
            ' Moves the form by the mouse delta since the last event. For example, old (500,300)
            ' and current (510,295) move the form 10 right and 5 up.
            Me.Location = New Point(Me.Location.X + (CurLocation.X - m_OldX), Me.Location.Y + (CurLocation.Y - m_OldY))
            ' Saving the new point keeps each move incremental. Without it, every event would add
            ' the whole distance from the press point again.
            m_OldX = CurLocation.X
            m_OldY = CurLocation.Y
        End If
    End Sub
    Private Sub ptop_MouseUp(sender As Object, e As MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub
    Private Sub PicX_MouseDown(sender As Object, e As MouseEventArgs) Handles PicX.MouseDown
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        ' The old image is disposed before it is replaced so that its resources are released. The
        ' same pattern is used in all three PicX handlers.
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowBlack")
    End Sub
    Private Sub PicX_MouseMove(sender As Object, e As EventArgs) Handles PicX.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowGray")
    End Sub
    Private Sub PicX_MouseLeave(sender As Object, e As EventArgs) Handles PicX.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowWhite")
    End Sub
    Private Sub PicX_Click(sender As Object, e As EventArgs) Handles PicX.Click
        ' The parent form is shown and enabled before this form closes, so that Focus can move to
        ' it afterwards.
        frm60_Sirepa.Visible = True
        frm60_Sirepa.Enabled = True
        Me.Close()
        frm60_Sirepa.Focus()
    End Sub

    Private Sub frmSekolah_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The arrays must exist before Kunci and KunciSMP index them. The text box order here
        ' decides which column each index means.
        tSD = {tSD0, tSD1, tSD2, tSD3, tSD4, tSD5, tSD6}
        CariSD(Pengguna(4))
        Kunci(True)
        TompolPar(False)

        tSmp = {txt0, txt1, txt2, txt3, txt4, txt5, txt6, txt7, txt8, txt9, txt10}
        CariSMP(Pengguna(4))
        KunciSMP(True)
        TombolSMP(False)
    End Sub
    ''' <summary>
    ''' Builds a new BindingSource and table on each call. When both CekOtoritas checks return True,
    ''' it selects all rows; when only the first does, it selects rows whose sd_idsd starts with
    ''' unor, so for unor "12" the pattern is '12%'.
    ''' </summary>
    Private Sub CariSD(unor As String)
        bs = New BindingSource
        TabelSD = New DataTable
        Dim sql As String
        '#### apabila dia memiliki kewenangan ADMIN yang meliputi SELURUH WILAYAH maka sql ini yang akan dieksekusi
        '#################################################################################################################################################################
        If CekOtoritas(Pengguna(1), "0402") Then
            '#### otoritas tertinggi di menu ini ADMIN SEKOLAH DATA SD
            If CekOtoritas(Pengguna(1), "010101") = True Then
                sql = "SELECT sd_idsd as a,sd_namsd as b,sd_rbl as c,sd_jmlsis as d,sd_alamat as e,sd_email as f,sd_pon as g FROM dbsd ORDER BY sd_idsd"
                '#### apabila dia memiliki kewenangan sesuai unor nya maka sql ini yang akan dieksekusi
                '#################################################################################################################################################################
            Else
                ' unor goes through SaveSQL before it is placed inside the quoted LIKE pattern.
                sql = "SELECT sd_idsd as a,sd_namsd as b,sd_rbl as c,sd_jmlsis as d,sd_alamat as e,sd_email as f,sd_pon as g FROM dbsd WHERE sd_idsd LIKE '" & SaveSQL(unor) & "%' ORDER BY sd_idsd"
            End If
        End If
        '#################################################################################################################################################################
        SetTabelPG(TabelSD, sql)
        ' On an empty result, the method returns before setBinding. The grid and text boxes then
        ' stay unbound until the next successful search.
        If TabelSD.Rows.Count = 0 Then
            MsgBox("Data Tidak ada !", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        setBinding(True)
    End Sub
    ''' <summary>
    ''' False removes every text box binding and detaches the grid; True attaches everything to the
    ''' current TabelSD. The buttons call it with False before searching again, because adding a
    ''' second Text binding to a control that is already bound throws.
    ''' </summary>
    Private Sub setBinding(Nyambung As Boolean)
        If Nyambung = False Then
            tSD0.DataBindings.Clear()
            tSD1.DataBindings.Clear()
            tSD2.DataBindings.Clear()
            tSD3.DataBindings.Clear()
            tSD4.DataBindings.Clear()
            tSD5.DataBindings.Clear()
            tSD6.DataBindings.Clear()
            bs.DataSource = Nothing
            grdSD.DataSource = Nothing
            Exit Sub
        End If
        bs.DataSource = TabelSD
        ' Passing True enables formatting, so non-text column values such as numbers are converted
        ' for display in the Text property.
        tSD0.DataBindings.Add(New Binding("Text", bs, "a", True))
        tSD1.DataBindings.Add(New Binding("Text", bs, "b", True))
        tSD2.DataBindings.Add(New Binding("Text", bs, "c", True))
        tSD3.DataBindings.Add(New Binding("Text", bs, "d", True))
        tSD4.DataBindings.Add(New Binding("Text", bs, "e", True))
        tSD5.DataBindings.Add(New Binding("Text", bs, "f", True))
        tSD6.DataBindings.Add(New Binding("Text", bs, "g", True))
        ' The grid shares bs with the text boxes, so selecting a grid row moves the current
        ' position and the text boxes show that row.
        grdSD.DataSource = bs
        SetGrdSD()
    End Sub
    Private Sub SetGrdSD()
        With grdSD
            ' A nonzero row count is treated as True. Column 0 is hidden but stays bound to tSD0,
            ' which Simpan uses as the WHERE key.
            If (.RowCount) Then
                .Columns(0).Visible = False
                .Columns(1).Width = 250
                .Columns(2).Width = 90
                .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(3).Width = 90
                .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(5).Width = 100
                .Columns(6).Width = 150
                ' The fixed widths total 680, and the address column takes the grid width minus
                ' 740. For example, a 1000-pixel grid gives an address column of 260.
                .Columns(4).Width = (.Width - 740)
                .Columns(1).HeaderText = "NAMA SEKOLAH"
                .Columns(2).HeaderText = "ROMBEL"
                .Columns(3).HeaderText = "JML SISWA"
                .Columns(4).HeaderText = "ALAMAT SEKOLAH"
                .Columns(5).HeaderText = "EMAIL"
                .Columns(6).HeaderText = "NO TELEPON"
                GridColor(grdSD, System.Drawing.Color.DarkSlateGray, Color.FromArgb(236, 255, 255), System.Drawing.Color.DarkSlateGray)
            End If
        End With
    End Sub
    Private Sub Panel2_Resize(sender As Object, e As EventArgs) Handles Panel2.Resize
        SetGridPos(Panel2, grdSD)
        ' The Try absorbs failures, for example when the grid has no columns yet or is too narrow
        ' for the width minus 740 to be valid.
        Try
            grdSD.Columns(4).Width = (grdSD.Width - 740)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Kunci(diKunci As Boolean)
        ' Only indices 2 to 6 change, so this method never makes the ID or the name editable.
        For a = 2 To 6 Step 1
            tSD(a).ReadOnly = diKunci
        Next
    End Sub
    Private Sub TompolPar(Key As Boolean)
        ' Exactly one mode is active: either edit, or save and cancel.
        btnPar0.Enabled = Not Key
        btnPar1.Enabled = Key
        btnPar2.Enabled = Key
    End Sub
    Private Sub Simpan()
        Me.Cursor = Cursors.WaitCursor
        Try
            ' Each value passes through SaveSQL before it is quoted. The row is found by the
            ' hidden ID in tSD0, and the date is written as a date-only string such as yyyy-MM-dd.
            Eksekusi("UPDATE dbsd SET sd_rbl = '" & SaveSQL(tSD2.Text) & "', sd_jmlsis = '" & SaveSQL(tSD3.Text) & "', sd_alamat = '" & SaveSQL(tSD4.Text) & "', sd_email = '" & SaveSQL(tSD5.Text) & "', sd_pon = '" & SaveSQL(tSD6.Text) & "', sd_updtby = '" & SaveSQL(Pengguna(1)) & "', sd_updtdt = '" & Format(DateValue(Now), "yyyy-MM-dd") & "' WHERE sd_idsd = '" & SaveSQL(tSD0.Text) & "'")
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' The cursor is restored on both paths. A failure shows a message instead of
            ' propagating.
            Me.Cursor = Cursors.Default
            MsgBox("Tidak dapat di update, ada kesalahan entry !", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "GAGAL !")
        End Try
    End Sub

    Private Sub btnPar0_Click(sender As Object, e As EventArgs) Handles btnPar0.Click
        Kunci(False)
        TompolPar(True)
        tSD2.Focus()
    End Sub
    Private Sub btnPar1_Click(sender As Object, e As EventArgs) Handles btnPar1.Click
        ' Saves first and then reloads from the database, so the grid shows stored values and the
        ' position returns to the first row of the new source.
        Simpan()
        setBinding(False)
        Kunci(True)
        TompolPar(False)
        CariSD(Pengguna(4))
    End Sub
    Private Sub btnPar2_Click(sender As Object, e As EventArgs) Handles btnPar2.Click
        ' Cancel discards edits by rebinding to a fresh query. Any values the bindings already
        ' pushed into the old TabelSD are lost with that table.
        setBinding(False)
        Kunci(True)
        TompolPar(False)
        CariSD(Pengguna(4))
    End Sub

    Private Sub tSD2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tSD6.KeyPress, tSD3.KeyPress, tSD2.KeyPress
        ' Enter moves focus to the next control by sending a Tab.
        If Asc(e.KeyChar) = 13 Then
            SendKeys.Send("{TAB}")
        End If
        ' Only digits and control characters such as Backspace are accepted in the rombel, student
        ' count and phone fields.
        If Not (Char.IsNumber(e.KeyChar) Or Char.IsControl(e.KeyChar)) Then e.Handled = True
    End Sub


    ''' <summary>
    ''' The address and email fields get Enter-to-Tab only, with no character filter.
    ''' </summary>
    Private Sub tSD4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tSD5.KeyPress, tSD4.KeyPress
        If Asc(e.KeyChar) = 13 Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern as CariSD for dbsmp, with unor as an ID prefix. It also shows a
    ''' message when the first CekOtoritas check fails.
    ''' </summary>
    Private Sub CariSMP(unor As String)
        bsSmp = New BindingSource
        TabelSD = New DataTable
        Dim sql As String
        '#### apabila dia memiliki kewenangan ADMIN yang meliputi SELURUH WILAYAH maka sql ini yang akan dieksekusi
        '#################################################################################################################################################################
        If CekOtoritas(Pengguna(1), "0402") Then
            '#### otoritas tertinggi di menu ini ADMIN SEKOLAH DATA SMP
            If CekOtoritas(Pengguna(1), "010101") = True Then
                sql = "SELECT smp_idsmp as a,smp_namsmp as b,smp_rbla as c,smp_rblb as d, smp_rblc as e, smp_sisa  as f,smp_sisb as g,smp_sisc as h,smp_alamat as i,smp_mail as j,smp_pon as k" & " FROM dbsmp ORDER BY smp_idsmp"
                '#### apabila dia memiliki kewenangan sesuai unor nya maka sql ini yang akan dieksekusi
                '#################################################################################################################################################################
            Else
                sql = "SELECT smp_idsmp as a,smp_namsmp as b,smp_rbla as c,smp_rblb as d, smp_rblc as e, smp_sisa  as f,smp_sisb as g,smp_sisc as h,smp_alamat as i,smp_mail as j,smp_pon as k" & " FROM dbsmp WHERE smp_idsmp LIKE '" & SaveSQL(unor) & "%' ORDER BY smp_idsmp"
            End If
        Else
            MsgBox("Anda tidak memiliki kewenangan!!!", 0 + 16, "PREVILAGE")
        End If
        '#################################################################################################################################################################
        TabelSmp = New DataTable
        SetTabelPG(TabelSmp, sql)
        ' An empty result returns before binding, so the SMP grid and its text boxes stay unbound.
        If TabelSmp.Rows.Count = 0 Then
            MsgBox("Data Tidak ada !", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        setBindingSMP(True)
    End Sub
    ''' <summary>
    ''' Unbinds or binds the SMP controls in the same way as setBinding. It also replaces the
    ''' BindingSource that CariSMP created before attaching the table.
    ''' </summary>
    Private Sub setBindingSMP(Nyambung As Boolean)
        If Nyambung = False Then
            txt0.DataBindings.Clear()
            txt1.DataBindings.Clear()
            txt2.DataBindings.Clear()
            txt3.DataBindings.Clear()
            txt4.DataBindings.Clear()
            txt5.DataBindings.Clear()
            txt6.DataBindings.Clear()
            txt7.DataBindings.Clear()
            txt8.DataBindings.Clear()
            txt9.DataBindings.Clear()
            txt10.DataBindings.Clear()
            bsSmp.DataSource = Nothing
            grdSMP.DataSource = Nothing

            Exit Sub
        End If
        bsSmp = New BindingSource
        bsSmp.DataSource = TabelSmp
        txt0.DataBindings.Add(New Binding("Text", bsSmp, "a", True))
        txt1.DataBindings.Add(New Binding("Text", bsSmp, "b", True))
        txt2.DataBindings.Add(New Binding("Text", bsSmp, "c", True))
        txt3.DataBindings.Add(New Binding("Text", bsSmp, "d", True))
        txt4.DataBindings.Add(New Binding("Text", bsSmp, "e", True))
        txt5.DataBindings.Add(New Binding("Text", bsSmp, "f", True))
        txt6.DataBindings.Add(New Binding("Text", bsSmp, "g", True))
        txt7.DataBindings.Add(New Binding("Text", bsSmp, "h", True))
        ' txt8 shows j (smp_mail), txt9 shows k (smp_pon) and txt10 shows i (smp_alamat), which is
        ' not the alias order.
        txt8.DataBindings.Add(New Binding("Text", bsSmp, "j", True))
        txt9.DataBindings.Add(New Binding("Text", bsSmp, "k", True))
        txt10.DataBindings.Add(New Binding("Text", bsSmp, "i", True))
        grdSMP.DataSource = bsSmp
        SetGrdSMP()
    End Sub
    Private Sub SetGrdSMP()
        With grdSMP
            If (.RowCount) Then
                .Columns(0).Visible = False
                .Columns(1).Width = 150
                .Columns(2).Width = 60
                .Columns(3).Width = 70
                .Columns(4).Width = 60
                .Columns(5).Width = 70
                .Columns(6).Width = 60
                .Columns(7).Width = 70
                .Columns(9).Width = 130
                .Columns(10).Width = 120
                ' The fixed widths total 790, and the address column takes the grid width minus
                ' 860. For example, a 1200-pixel grid gives 340.
                .Columns(8).Width = (.Width - 860)
                .Columns(1).HeaderText = "NAMA SEKOLAH"
                .Columns(2).HeaderText = "ROM 7"
                .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(3).HeaderText = "ROM 8"
                .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(4).HeaderText = "ROM 9"
                .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(5).HeaderText = "SISWA 7"
                .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(6).HeaderText = "SISWA 8"
                .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(7).HeaderText = "SISWA 9"
                .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(8).HeaderText = "ALAMAT SEKOLAH"
                .Columns(9).HeaderText = "EMAIL"
                .Columns(10).HeaderText = "NO TELEPON"
                GridColor(grdSMP, System.Drawing.Color.DarkSlateGray, Color.FromArgb(236, 255, 255), System.Drawing.Color.DarkSlateGray)
            End If
        End With
    End Sub
    Private Sub pGridSMP_Resize(sender As Object, e As EventArgs) Handles pGridSMP.Resize
        SetGridPos(pGridSMP, grdSMP)
        ' The Try absorbs failures while the grid has no columns or is narrower than the width
        ' minus 860 allows.
        Try
            grdSMP.Columns(8).Width = (grdSMP.Width - 860)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub KunciSMP(diKunci As Boolean)
        ' Unlocks or locks indices 2 to 10. txt0, the ID used by the UPDATE, and txt1, the name,
        ' are left as they are.
        For a = 2 To 10 Step 1
            tSmp(a).ReadOnly = diKunci
        Next
    End Sub
    Private Sub TombolSMP(Key As Boolean)
        btnSMP0.Enabled = Not Key
        btnSMP1.Enabled = Key
        btnSMP2.Enabled = Key
    End Sub
    Private Sub SimpanSMP()
        Me.Cursor = Cursors.WaitCursor
        Try
            ' Uses the txt8 to mail, txt9 to phone and txt10 to address mapping from
            ' setBindingSMP. The row key is the ID in tSmp(0).
            Eksekusi("UPDATE dbsmp SET smp_rbla = '" & SaveSQL(tSmp(2).Text) & "', smp_rblb = '" & SaveSQL(tSmp(3).Text) & "', smp_rblc = '" & SaveSQL(tSmp(4).Text) & "', smp_sisa = '" & SaveSQL(tSmp(5).Text) & "', smp_sisb = '" & SaveSQL(tSmp(6).Text) & "', smp_sisc = '" & SaveSQL(tSmp(7).Text) & "', smp_mail = '" & SaveSQL(tSmp(8).Text) & "', smp_pon = '" & SaveSQL(tSmp(9).Text) & "', smp_alamat = '" & SaveSQL(tSmp(10).Text) & "', smp_updtby = '" & SaveSQL(Pengguna(1)) & "', smp_updtdt = '" & Format(DateValue(Now), "yyyy-MM-dd") & "' WHERE smp_idsmp = '" & SaveSQL(tSmp(0).Text) & "'")
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox("Tidak dapat di update, ada kesalahan entry !", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "GAGAL !")
        End Try
    End Sub
    Private Sub btnSMP0_Click(sender As Object, e As EventArgs) Handles btnSMP0.Click
        KunciSMP(False)
        TombolSMP(True)
        txt2.Focus()
    End Sub
    Private Sub btnsmp1_Click(sender As Object, e As EventArgs) Handles btnSMP1.Click
        ' Saves before unbinding, because SimpanSMP reads the values from the still-bound text
        ' boxes.
        SimpanSMP()
        setBindingSMP(False)
        KunciSMP(True)
        TombolSMP(False)
        CariSMP(Pengguna(4))
    End Sub
    Private Sub btnsmp2_Click(sender As Object, e As EventArgs) Handles btnSMP2.Click
        ' Reloads without saving, so edits in the text boxes are dropped along with the old
        ' TabelSmp.
        setBindingSMP(False)
        KunciSMP(True)
        TombolSMP(False)
        CariSMP(Pengguna(4))
    End Sub

    ''' <summary>
    ''' txt2 to txt7 hold the rombel and student counts, so only digits and control characters get
    ''' through.
    ''' </summary>
    Private Sub txt2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt7.KeyPress, txt6.KeyPress, txt5.KeyPress, txt4.KeyPress, txt3.KeyPress, txt2.KeyPress
        If Asc(e.KeyChar) = 13 Then
            SendKeys.Send("{TAB}")
        End If
        If Not (Char.IsNumber(e.KeyChar) Or Char.IsControl(e.KeyChar)) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Email, phone and address accept any character here, unlike the SD phone field.
    ''' </summary>
    Private Sub txt8_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt8.KeyPress, txt9.KeyPress, txt10.KeyPress
        If Asc(e.KeyChar) = 13 Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

End Class
