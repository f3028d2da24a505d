''' <summary>
''' Shows and edits rows of rwdisiplin, each joined to its dbpns person row and its jhukum type.
''' Load fills the cbHukDis lookup from jhukum, and then LoadData runs the query into tbHukDis.
''' SetBinding wraps tbHukDis in bsHukDis, which drives both DGV and the detail controls, so moving
''' the grid selection moves the detail fields too. The add and edit buttons switch into an edit
''' mode through setBtn, Kunci and PlusHD. Save then runs an INSERT or UPDATE through Eksekusi, may
''' also update dbpns, and reloads everything. The name and year filters act only on bsHukDis, and
''' dragging pTop moves the window.
''' </summary>
Public Class frm46_HukDis
    ''' <summary>
    ''' Both are rebuilt on each LoadData. They are set to Nothing when the query returns no rows,
    ''' which is why the filter handlers test bsHukDis before use.
    ''' </summary>
    Private tbHukDis As DataTable
    Private bsHukDis As BindingSource
    ''' <summary>
    ''' The declared sizes here are not used, because Load replaces these arrays with the form's
    ''' controls; any method that indexes them must run after Load.
    ''' </summary>
    Dim txHD(10) As TextBox
    Dim dtHD(2) As DateTimePicker
    Dim btHD(6) As Button
    ''' <summary>
    ''' True only between the add button and save or cancel; it makes btns_Click run an INSERT
    ''' instead of an UPDATE.
    ''' </summary>
    Dim PlusHD As Boolean = False
    ''' <summary>
    ''' Grid position saved before a save and restored after the reload.
    ''' </summary>
    Dim PosHD As Integer
    Dim RM As Resources.ResourceManager
    ''' <summary>
    ''' Drag is skipped when this is Maximized.
    ''' </summary>
    Dim m_WindowState As FormWindowState = FormWindowState.Normal
    Private m_OldX As Integer
    Private m_OldY As Integer
    Private m_MousePressed As Boolean
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim CP As CreateParams = MyBase.CreateParams
            ' ORs bit &H200 into the class style the base form returns, keeping every existing
            ' bit.
            CP.ClassStyle = CP.ClassStyle Or &H200
            Return CP
        End Get
    End Property
    Private Sub pTop_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        ' Screen coordinates are used, not panel coordinates, so the reference point stays valid
        ' while the form itself moves under the mouse.
        Dim p As Point = PointToScreen(e.Location)
        m_OldX = p.X
        m_OldY = p.Y
        m_MousePressed = True
    End Sub
    Private Sub pTop_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        If m_MousePressed AndAlso m_WindowState <> FormWindowState.Maximized Then
            Dim p As Point = PointToScreen(e.Location)
            ' Moves the form by the mouse delta since the last event. For example, a press at
            ' (100,50) followed by a move to (110,45) shifts the form by +10, -5. The stored point
            ' then advances so the next delta is relative to this one.
            Me.Location = New Point(Me.Location.X + (p.X - m_OldX), Me.Location.Y + (p.Y - m_OldY))
            m_OldX = p.X
            m_OldY = p.Y
        End If
    End Sub
    Private Sub ptop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub
    Private Sub PicX_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicX.MouseDown
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        ' The old image is disposed before each swap, so repeated hovering does not pile up
        ' undisposed bitmaps.
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowBlack")
    End Sub
    Private Sub PicX_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowGray")
    End Sub
    Private Sub PicX_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowWhite")
    End Sub
    Private Sub PicX_Click(sender As Object, e As EventArgs) Handles PicX.Click
        ' Re-shows and re-enables frm0_menu before closing this form, then gives it focus.
        frm0_menu.Visible = True : frm0_menu.Enabled = True : Me.Close() : frm0_menu.Focus()
    End Sub
    ''' <summary>
    ''' Nothing or DBNull becomes an empty string. Any other value has each single quote doubled for
    ''' use inside a quoted SQL literal, so O'Neil becomes O''Neil.
    ''' </summary>
    Private Function SqlTeks(ByVal nilai As Object) As String
        If nilai Is Nothing OrElse IsDBNull(nilai) Then Return ""
        Return CStr(nilai).Replace("'", "''")
    End Function
    Private Sub setBtn(aktive As Boolean)
        ' btHD(0..4) are BtnT, BtnU, BtnS, BtnB and BtnH. True enables add, edit and delete and
        ' disables save and cancel; False does the opposite. BtnC and btnUr are not touched.
        btHD(0).Enabled = aktive
        btHD(1).Enabled = aktive
        btHD(2).Enabled = Not aktive
        btHD(3).Enabled = Not aktive
        btHD(4).Enabled = aktive
    End Sub
    Private Sub frm46_HukDis_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txHD = {tHukDis0, tHukDis1, tHukDis2, tHukDis3, tHukDis4, tHukDis5, tHukDis6, tHukDis7, tHukDis8, tHukDis9, tHukDis10}
        btHD = {BtnT, BtnU, BtnS, BtnB, BtnH, BtnC, btnUr}

        Dim tbjhukum As New DataTable : SetTabelPG(tbjhukum, "SELECT kd_hukum as a,nm_hukum as b FROM jhukum ORDER BY  kd_hukum")
        ' Nothing compared with an Integer is 0, so this tests for at least one row. The record
        ' list loads only when the penalty types are available for the combobox.
        If tbjhukum.Rows.Count <> Nothing Then
            cbHukDis.DataSource = tbjhukum : cbHukDis.DisplayMember = "b" : cbHukDis.ValueMember = "a"
            LoadData()
        Else
            MsgBox("Cek Koneksi, tidak dapat tersambung ke tabel hukuman disiplin!!!", 16 + 0)
        End If

        ' Gives the current year Y and the ten years before it (Y-10 to Y, 11 entries), then
        ' "Semua", which selects all years.
        Dim ThnTerakhir As Integer = Year(Now), ThnAwal As Integer = ThnTerakhir - 10
        For i = ThnAwal To ThnTerakhir
            cbTahun.Items.Add(i)
        Next
        cbTahun.Items.Add("Semua") : cbTahun.Text = "Semua"
    End Sub
    Private Sub Kunci(ByVal st As Boolean)
        ' With st True, only txHD(6) to txHD(8), the decree number and the two text fields after
        ' it, become editable, together with both date pickers and the type combobox. The other
        ' detail fields stay read-only in both modes.
        For j = 6 To 8
            txHD(j).ReadOnly = Not st
            dtHukDis0.Enabled = st
            dtHukDis1.Enabled = st
            cbHukDis.Enabled = st
        Next
    End Sub
    Private Sub Kosong()
        For k = 0 To 10
            txHD(k).Text = ""
        Next
        dtHukDis0.Text = ""
        dtHukDis1.Text = ""
        cbHukDis.Text = ""
    End Sub
    Private Sub SetDGV()
        With DGV
            ' Column indexes follow the SELECT aliases a to o in LoadData, so reordering or adding
            ' a query column shifts every index here. Columns 0, 2, 7 to 10 and 14 (id, grade, two
            ' free-text fields, status, level and year) are hidden.
            If .RowCount <> Nothing Then
                .Columns(0).Visible = False
                .Columns(1).Width = 120
                .Columns(2).Visible = False
                .Columns(3).Width = 180
                .Columns(4).Width = 200
                .Columns(5).Width = 200
                .Columns(6).Width = 120
                .Columns(7).Visible = False
                .Columns(8).Visible = False
                .Columns(9).Visible = False
                .Columns(10).Visible = False
                .Columns(11).Width = 250
                .Columns(12).Width = 70
                .Columns(13).Width = 70
                .Columns(14).Visible = False

                .Columns(1).HeaderText = "NIP"
                .Columns(3).HeaderText = "NAMA"
                .Columns(4).HeaderText = "JABATAN"
                .Columns(5).HeaderText = "UNIT KERJA"
                .Columns(6).HeaderText = "NO KEPUTUSAN"
                .Columns(11).HeaderText = "HUKUMAN DISIPLIN"
                .Columns(12).HeaderText = "TGL SK"
                .Columns(13).HeaderText = "TMT"

                GridColor(DGV, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
            End If
        End With
    End Sub
    Private Sub LoadData()
        Me.Cursor = Cursors.WaitCursor
        ' The LEFT JOIN keeps records whose hd_jnshuk has no jhukum match, with k and l empty. The
        ' inner JOIN drops records with no dbpns row. For status '01', position and unit come from
        ' the jabatan and unor_detil functions; otherwise they come from the stored names. Column
        ' o holds the SK year that the year filter matches. Rows are ordered newest SK date first.
        Dim SQL As String = "SELECT a.hd_id as a, A.hd_pnsnip as b,(select nm_gol from golru WHERE kd_gol=c.pns_golru) as c," & vbCrLf &
            vbTab & "fullname ( C.pns_glrdpn, C.pns_pnsnam, C.pns_glrblk ) AS d," & vbCrLf & "CASE" & vbCrLf &
            vbTab & vbTab & "WHEN C.pns_kedhuk = '01' THEN" & vbCrLf &
            vbTab & vbTab & "jabatan ( C.pns_jnsjab, C.pns_jabstr, C.pns_jabfun, C.pns_jabfum ) ELSE C.pns_namjab " & vbCrLf &
            vbTab & "END AS e," & vbCrLf & "CASE" & vbCrLf &
            vbTab & vbTab & "WHEN C.pns_kedhuk = '01' THEN" & vbCrLf &
            vbTab & vbTab & "unor_detil ( C.pns_unitor ) ELSE C.pns_namunor " & vbCrLf &
            vbTab & "END AS f," & vbCrLf & vbTab & "A.hd_noskep as g," & vbCrLf & vbTab & vbTab & "a.hd_pp as h," & vbCrLf & vbTab & "A.hd_ket as i," & vbCrLf &
            vbTab & "( SELECT ked_kednam from kedhuk WHERE ked_kedkod = C.pns_kedhuk ) AS j," &
            vbCrLf & "b.tkt_hukum as k," &
            vbCrLf & "b.nm_hukum as l," &
            vbCrLf & "A.hd_tgskep as m," & vbCrLf & vbTab & "A.hd_tmthuk as n," & vbCrLf & vbTab & "EXTRACT(YEAR FROM A.hd_tgskep) as o" & vbCrLf &
            "FROM" & vbCrLf & vbTab & "rwdisiplin" & vbCrLf & vbTab & "A LEFT JOIN jhukum b ON A.hd_jnshuk = b.kd_hukum" & vbCrLf &
            vbTab & "JOIN dbpns C ON A.hd_pnsnip = C.pns_pnsnip " & vbCrLf & "ORDER BY" & vbCrLf & vbTab & "A.hd_tgskep DESC," & vbCrLf & vbTab & "C.pns_kedhuk"
        tbHukDis = New DataTable
        SetTabelPG(tbHukDis, SQL)
        If tbHukDis.Rows.Count <> Nothing Then
            SetBinding(True)
            ' The count comes from the grid, not from the table.
            lblHukdis.Text = "Jumlah data Hukuman disiplin = " + CStr(DGV.RowCount)
        Else
            tbHukDis = Nothing : bsHukDis = Nothing : DGV.DataSource = Nothing
        End If
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub SetBinding(ByVal stat As Boolean)
        ' Old bindings are cleared first, because adding a second binding to the same control
        ' property throws, and LoadData calls this on every reload.
        For j = 0 To 10 : txHD(j).DataBindings.Clear() : Next
        cbHukDis.DataBindings.Clear() : dtHukDis0.DataBindings.Clear() : dtHukDis1.DataBindings.Clear()

        bsHukDis = New BindingSource
        DGV.DataSource = Nothing : DGV.Rows.Clear()
        If stat = True Then
            bsHukDis.DataSource = tbHukDis : DGV.DataSource = bsHukDis : SetDGV()
            txHD(0).DataBindings.Add(New Binding("Text", bsHukDis, "a", True))
            txHD(1).DataBindings.Add(New Binding("Text", bsHukDis, "b", True))
            txHD(2).DataBindings.Add(New Binding("Text", bsHukDis, "c", True))
            txHD(3).DataBindings.Add(New Binding("Text", bsHukDis, "d", True))
            txHD(4).DataBindings.Add(New Binding("Text", bsHukDis, "e", True))
            txHD(5).DataBindings.Add(New Binding("Text", bsHukDis, "f", True))
            txHD(6).DataBindings.Add(New Binding("Text", bsHukDis, "g", True))
            txHD(7).DataBindings.Add(New Binding("Text", bsHukDis, "h", True))
            txHD(8).DataBindings.Add(New Binding("Text", bsHukDis, "i", True))
            ' txHD(9) is bound to k and txHD(10) to j, in that crossed order.
            txHD(9).DataBindings.Add(New Binding("Text", bsHukDis, "k", True))
            txHD(10).DataBindings.Add(New Binding("Text", bsHukDis, "j", True))
            cbHukDis.DataBindings.Add(New Binding("Text", bsHukDis, "l", True))
            ' With formatting on, a DBNull date shows the current time as the null value. Edits
            ' are written back to the row on validation.
            dtHukDis0.DataBindings.Add(New Binding("Value", bsHukDis, "m", True, DataSourceUpdateMode.OnValidation, Now))
            dtHukDis1.DataBindings.Add(New Binding("Value", bsHukDis, "n", True, DataSourceUpdateMode.OnValidation, Now))
        End If
    End Sub
    Private Sub btnT_Click(sender As Object, e As EventArgs) Handles BtnT.Click
        If CekOtoritas(Pengguna(1), "011201") = True Then
            setBtn(False)
            Kosong()
            Kunci(True)
            ' The grid is disabled so the binding position cannot change while the user fills in
            ' the new record.
            DGV.Enabled = False
            cbHukDis.Focus()
            PlusHD = True
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
        End If
    End Sub
    Private Sub btnu_Click(sender As Object, e As EventArgs) Handles BtnU.Click
        ' Edit mode leaves PlusHD False, so save updates the row whose hd_id is in tHukDis0.
        If CekOtoritas(Pengguna(1), "011202") = True Then
            setBtn(False)
            DGV.Enabled = False
            Kunci(True)
            cbHukDis.Focus()
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
        End If
    End Sub
    Private Sub btns_Click(sender As Object, e As EventArgs) Handles BtnS.Click
        Dim SQL As String = ""
        If PlusHD = True Then
            If DGV.RowCount <> Nothing Then
                ' On insert, PosHD is the old row count. With 5 rows, index 5 is selected after
                ' reload, which is the sixth row of the date-ordered list and not necessarily the
                ' new record.
                PosHD = DGV.RowCount
            Else
                PosHD = 0
            End If
            SQL = "INSERT INTO rwdisiplin (hd_pnsnip,hd_jnshuk,hd_noskep,hd_pp,hd_ket,hd_tgskep,hd_tmthuk,hd_creaby,hd_creadt) VALUES ('" & SqlTeks(tHukDis1.Text) & "', '" & SqlTeks(cbHukDis.SelectedValue) & "', '" & SqlTeks(tHukDis6.Text) & "', '" & SqlTeks(tHukDis7.Text) & "', '" & SqlTeks(tHukDis8.Text) & "', '" & Format(dtHukDis0.Value, "yyyy-MM-dd") & "', '" & Format(dtHukDis1.Value, "yyyy-MM-dd") & "', '" & SqlTeks(Pengguna(1)) & "', '" & Format(Now, "yyyy-MM-dd") & "')"
        Else
            If bsHukDis IsNot Nothing Then PosHD = bsHukDis.Position Else PosHD = 0
            SQL = "UPDATE rwdisiplin SET hd_jnshuk='" & SqlTeks(cbHukDis.SelectedValue) & "', " &
            "hd_noskep='" & SqlTeks(tHukDis6.Text) & "', " &
            "hd_pp='" & SqlTeks(tHukDis7.Text) & "', " &
            "hd_ket='" & SqlTeks(tHukDis8.Text) & "', " &
            "hd_tgskep='" & Format(dtHukDis0.Value, "yyyy-MM-dd") & "', " &
            "hd_tmthuk='" & Format(dtHukDis1.Value, "yyyy-MM-dd") & "', " &
            "hd_updtby='" & SqlTeks(Pengguna(1)) & "', " &
            "hd_updtdt='" & Format(Now, "yyyy-MM-dd") & "' " &
            "WHERE hd_id = '" & SqlTeks(tHukDis0.Text) & "'"
        End If
        Eksekusi(SQL)

        ' Runs after both insert and update, when the first 13 characters of the chosen type read
        ' "Pemberhentian". It also writes the SK number and both dates onto the person's dbpns
        ' row, found by NIP, and sets pns_kedhuk to '66'.
        If Mid(cbHukDis.Text, 1, 13) = "Pemberhentian" Then
            SQL = "UPDATE dbpns SET pns_kedhuk ='66', " +
            "pns_skpen ='" + SqlTeks(tHukDis6.Text) + "', " +
            "pns_tglskpen ='" + Format(dtHukDis0.Value, "yyyy-MM-dd") + "', " +
            "pns_tmtpen ='" + Format(dtHukDis1.Value, "yyyy-MM-dd") + "', " +
            "pns_updtby ='" + SqlTeks(Pengguna(1)) + "', " +
            "pns_updtdt ='" + Format(Now, "yyyy-MM-dd") + "' WHERE pns_pnsnip ='" + SqlTeks(tHukDis1.Text) + "'"
            Eksekusi(SQL)
        End If

        setBtn(True) : Kunci(False) : DGV.Enabled = True : PlusHD = False
        MsgBox("Data berhasil tersimpan!", 0 + 64, "SUKSES!!!")
        LoadData()
        ' Any failure here is swallowed, including a bsHukDis left as Nothing when the reload
        ' returns no rows.
        Try
            bsHukDis.Position = PosHD
        Catch ex As Exception

        End Try

    End Sub
    Private Sub btnb_Click(sender As Object, e As EventArgs) Handles BtnB.Click
        ' Cancel reloads from the database and rebuilds the bindings, so unsaved edits in the
        ' controls are discarded, and then it restores the browse mode.
        LoadData() : setBtn(True)
        DGV.Enabled = True : Kunci(False) : PlusHD = False
    End Sub
    Private Sub BtnH_Click(sender As Object, e As EventArgs) Handles BtnH.Click
        If CekOtoritas(Pengguna(1), "011203") = True Then
            ' 4+32 is a Yes/No question box; 6 is the Yes answer. The row is deleted by the hd_id
            ' in tHukDis0.
            If MsgBox("Apakah anda akan menghapus hukuman " + cbHukDis.Text + " ?", 4 + 32) = 6 Then
                Eksekusi("DELETE FROM rwdisiplin WHERE hd_id = '" + SqlTeks(tHukDis0.Text) + "'") : LoadData()
            End If
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
        End If
    End Sub
    Private Sub BtnC_Click(sender As Object, e As EventArgs) Handles BtnC.Click
    End Sub
    Private Sub btnUr_Click(sender As Object, e As EventArgs) Handles btnUr.Click
        ' Jendela and Cari are set before frmBantu opens. This form stays disabled after frmBantu
        ' is shown.
        Jendela = "HukDis" : Cari = "01"
        frmBantu.Show() : Me.Enabled = False
    End Sub
    Private Sub tCariNama_TextChanged(sender As Object, e As EventArgs) Handles tCariNama.TextChanged
        If bsHukDis Is Nothing Then Exit Sub
        If tCariNama.Text = "" Then
            bsHukDis.Filter = ""
        Else
            ' Matches the full-name column d anywhere in the text. Assigning Filter replaces any
            ' year filter, and clearing the text removes every filter.
            bsHukDis.Filter = "d LIKE '%" + LikeText(tCariNama.Text) + "%'"
        End If
        DGV.DataSource = bsHukDis
        Try
            lblHukdis.Text = "Jumlah data Hukuman disiplin = " + CStr(DGV.RowCount)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub cbTahun_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTahun.SelectedIndexChanged
        If bsHukDis Is Nothing Then Exit Sub
        If cbTahun.Text = "Semua" Then
            bsHukDis.Filter = ""
        Else
            ' Keeps rows whose SK year, column o, equals the chosen year. "Semua" removes the
            ' filter, and this also replaces any name filter.
            bsHukDis.Filter = "o = '" + SqlTeks(cbTahun.Text) + "'"
        End If
        Try
            lblHukdis.Text = "Jumlah data Hukuman disiplin = " + CStr(DGV.RowCount)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub pDGV_Resize(sender As Object, e As EventArgs) Handles pDGV.Resize
        SetGridPos(pDGV, DGV)
    End Sub
End Class
