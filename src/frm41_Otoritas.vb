Imports MySql.Data
Imports MySql.Data.MySqlClient

Public Class frm41_Otoritas
    ''' <summary>
    ''' Created anew by each PicX mouse handler before loading an arrow image from the
    ''' "SIPINTER.Resources" set.
    ''' </summary>
    Dim RM As System.Resources.ResourceManager
    ''' <summary>
    ''' Never changed in this class, so it stays Normal and the Maximized check in pTop_MouseMove
    ''' does not stop a drag unless other code sets it.
    ''' </summary>
    Dim m_WindowState As FormWindowState = FormWindowState.Normal
    ''' <summary>
    ''' True only between MouseDown and MouseUp on pTop. MouseMove reads it so that hovering over
    ''' the bar without a button held does not move the form.
    ''' </summary>
    Dim m_MousePressed As Boolean
    ''' <summary>
    ''' Last mouse position in screen coordinates. Each MouseMove moves the form by the difference
    ''' from this point and then stores the new point.
    ''' </summary>
    Dim m_OldX As Integer
    Dim m_OldY As Integer
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' Takes the base window parameters and ORs one extra bit into the window class style
            ' before the handle is created.
            Dim defaultParam As CreateParams = MyBase.CreateParams
            defaultParam.ClassStyle = defaultParam.ClassStyle Or &H200
            Return defaultParam
        End Get
    End Property

    Private Sub pTop_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        ' The press point is taken in screen coordinates so later moves can be measured against it
        ' while the form itself moves under the cursor.
        Dim pMouse As Point = PointToScreen(e.Location)
        m_OldX = pMouse.X
        m_OldY = pMouse.Y
        m_MousePressed = True
    End Sub

    Private Sub pTop_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        If Not m_MousePressed Then Exit Sub
        If m_WindowState = FormWindowState.Maximized Then Exit Sub
        Dim pMouse As Point = PointToScreen(e.Location)
        ' Moves the form by the cursor's change since the last event. For example, a cursor going
        ' from (500,300) to (510,295) shifts the form 10 pixels right and 5 pixels up.
        Location = New Point((Location.X + (pMouse.X - m_OldX)), (Location.Y + (pMouse.Y - m_OldY)))
        ' The new position becomes the base for the next move, so each step adds only the newest
        ' change and the shifts do not add up twice.
        m_OldX = pMouse.X
        m_OldY = pMouse.Y
    End Sub

    Private Sub ptop_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub

    Private Sub PicX_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PicX.MouseDown
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        ' The old image is disposed before it is replaced so each hover or press does not leave an
        ' unused bitmap behind. MouseMove, MouseDown and MouseLeave each swap in a different
        ' arrow.
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowBlack")
    End Sub

    Private Sub PicX_MouseMove(ByVal sender As Object, ByVal e As EventArgs) Handles PicX.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowGray")
    End Sub

    Private Sub PicX_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles PicX.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowWhite")
    End Sub

    Private Sub PicX_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PicX.Click
        ' The menu form is shown and enabled again before this form closes, so focus can pass back
        ' to it.
        frm0_menu.Visible = True
        frm0_menu.Enabled = True
        Me.Close()
        frm0_menu.Focus()
    End Sub

    ''' <summary>
    ''' Sized for 8 boxes here, but frm31_Otoritas_Load replaces it with txt0..txt7. Index i is
    ''' bound to result column a..h in setBinding, so txt2 holds user_id, txt3 the stored password
    ''' and txt7 the flag.
    ''' </summary>
    Dim tMain(7) As TextBox
    ''' <summary>
    ''' Replaced in Load with txm0..txm10. LoadClient binds index i to column a..k of its query.
    ''' </summary>
    Dim tClient(10) As TextBox

    ''' <summary>
    ''' Result of the last TampilUser query. It is the data source behind sUser, DGuser and the
    ''' tMain bindings.
    ''' </summary>
    Dim tUser As DataTable
    Dim sUser3 As BindingSource
    Dim sUser As BindingSource

    ''' <summary>
    ''' Doubles each single quote so the text can sit inside a quoted SQL literal. For example,
    ''' O'Neil becomes O''Neil.
    ''' </summary>
    Private Function AmanSQL(ByVal Teks As String) As String
        Return Replace(Teks, "'", "''")
    End Function

    ''' <summary>
    ''' Clearing tMain fires the TextChanged handlers: txt3 writes a decrypted value into txtPwd,
    ''' txt7 sets cmbLvl to "Limited", and txt2 reloads permissions. The two lines after the loop
    ''' clear those two fields again after the handlers have run.
    ''' </summary>
    Private Sub Kosong()
        For i As Integer = 0 To 7
            tMain(i).Text = ""
        Next
        txtPwd.Text = ""
        cmbLvl.Text = ""
    End Sub

    ''' <summary>
    ''' Aktive=True is browse mode: add, edit and delete are enabled. False is edit mode: only save
    ''' and cancel are enabled.
    ''' </summary>
    Private Sub SetBtn(ByVal Aktive As Boolean)
        btnTambah.Enabled = Aktive
        BtnUbah.Enabled = Aktive
        BtnSimpan.Enabled = Not Aktive
        BtnBatal.Enabled = Not Aktive
        btnDel.Enabled = Aktive
    End Sub

    ''' <summary>
    ''' Key=True locks the detail fields and enables the grid. False does the reverse, so the
    ''' current row cannot change under the bound text boxes while a record is being edited.
    ''' </summary>
    Private Sub Kunci(ByVal Key As Boolean)
        For i As Integer = 0 To 7
            tMain(i).ReadOnly = Key
        Next
        cmbLvl.Enabled = Not Key
        DGuser.Enabled = Key
    End Sub

    ''' <summary>
    ''' Loads the rows for SQL, binds them to the grid and text boxes, and recomputes the page count
    ''' only in paging mode. Every caller passes the same column list aliased a..k.
    ''' </summary>
    Private Sub TampilUser(ByVal SQL As String)
        tUser = New DataTable()
        SetTabelPG(tUser, SQL)
        ' With no rows, the grid is cleared and the method returns before setBinding, so the text
        ' box bindings from the previous load stay as they were.
        If tUser.Rows.Count = 0 Then
            DGuser.DataSource = Nothing
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        tUser.CaseSensitive = True
        sUser = New BindingSource()
        ' sUser is created just before this call because setBinding sets its DataSource first.
        setBinding(True)
        Me.Cursor = Cursors.Default

        ' pCari is visible only in paging mode, set by CariNama when the search box is empty. A
        ' name search leaves the page count untouched.
        If pCari.Visible Then
            Dim t As New DataTable
            ' Counts the full unfiltered join by wrapping the page query as a subquery without
            ' LIMIT. The ORDER BY inside does not change the count.
            Dim xSQL As String = "SELECT COUNT(*) AS a FROM (SELECT " & _
                                "user_nip as a,fullname(b.pns_glrdpn,b.pns_pnsnam,b.pns_glrblk) as b,user_id as c," & _
                                "user_pwd as d,user_mail as e,b.pns_unitor as f," & _
                                "d.nminsduk as g,user_flag as h,user_lastlog as i,user_apl as j,a.user_stat as k " & _
                                "FROM web_user a, dbpns b, refunkerdetil d WHERE a.user_nip = b.pns_pnsnip AND b.pns_unitor = d.kdunker " & _
                                "ORDER BY pns_unitor) x"

            SetTabelPG(t, xSQL)
            Dim jml As Integer = Desimal(t.Rows(0).Item(0))

            ' The / operator gives a Double here, so a partial page rounds up. For example, 250
            ' rows gives 2.5, so JmlHal is 3.
            JmlHal = Math.Ceiling(jml / 100)
            lblTop.Text = "Jumlah halaman : " & JmlHal
        End If
    End Sub

    ''' <summary>
    ''' Total page count from the last count query in TampilUser. lblNext uses it as the upper
    ''' bound.
    ''' </summary>
    Dim JmlHal As Integer = 0
    Dim Hal As Integer = 0
    Private Sub lblRew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRew.Click
        ' lblNum holds the current 1-based page. Page n starts at OFFSET (n-1)*100, so the
        ' previous page is at (n-2)*100. For example, on page 3 the query uses OFFSET 100 and the
        ' label becomes 2.
        If Desimal(lblNum.Text) > 1 Then
            Dim xKueri As String = "SELECT " & _
                                   "user_nip as a,fullname(b.pns_glrdpn,b.pns_pnsnam,b.pns_glrblk) as b,user_id as c," & _
                                   "user_pwd as d,user_mail as e,b.pns_unitor as f," & _
                                   "d.nminsduk as g,user_flag as h,user_lastlog as i,user_apl as j,a.user_stat as k " & _
                                   "FROM web_user a, dbpns b, refunkerdetil d WHERE a.user_nip = b.pns_pnsnip AND b.pns_unitor = d.kdunker " & _
                                   "ORDER BY pns_unitor LIMIT 100 OFFSET " & ((Desimal(lblNum.Text) - 2) * 100)

            TampilUser(xKueri)
            ' The label changes only after the query has run, because the offset above is computed
            ' from the old page number.
            lblNum.Text = Desimal(lblNum.Text) - 1
        Else
            MsgBox("Klik >> untuk halaman selanjutnya!!!", vbInformation)
        End If
    End Sub

    Private Sub lblNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblNext.Click
        ' From page n, the next page starts at OFFSET n*100. For example, page 1 loads rows 100 to
        ' 199 and shows 2. The check stops once n reaches JmlHal.
        If Desimal(lblNum.Text) < JmlHal Then
            Dim xKueri As String = "SELECT " & _
                                   "user_nip as a,fullname(b.pns_glrdpn,b.pns_pnsnam,b.pns_glrblk) as b,user_id as c," & _
                                   "user_pwd as d,user_mail as e,b.pns_unitor as f," & _
                                   "d.nminsduk as g,user_flag as h,user_lastlog as i,user_apl as j,a.user_stat as k " & _
                                   "FROM web_user a, dbpns b, refunkerdetil d WHERE a.user_nip = b.pns_pnsnip AND b.pns_unitor = d.kdunker " & _
                                   "ORDER BY pns_unitor LIMIT 100 OFFSET " & (Desimal(lblNum.Text) * 100)

            TampilUser(xKueri)
            lblNum.Text = Desimal(lblNum.Text) + 1
        Else
            MsgBox("Klik << untuk halaman sebelumnya!!!", vbInformation)
        End If
    End Sub

    ''' <summary>
    ''' Always removes the old text box bindings and detaches sUser first. Adding a second Text
    ''' binding to the same box would throw, and a stale binding would keep pointing at the old
    ''' table.
    ''' </summary>
    Private Sub setBinding(ByVal Nyambung As Boolean)
        For i As Integer = 0 To 7
            tMain(i).DataBindings.Clear()
        Next
        sUser.DataSource = Nothing
        If Nyambung Then
            ' The grid is detached before sUser gets the new table, so the grid builds its columns
            ' fresh from tUser.
            DGuser.DataSource = Nothing
            sUser.DataSource = tUser
            DGuser.DataSource = sUser
            SetGrdUser()
            ' Uses formatting-enabled bindings. Each box follows the BindingSource's current row,
            ' so clicking a grid row updates all eight boxes and sets off their TextChanged
            ' handlers.
            tMain(0).DataBindings.Add(New Binding("Text", sUser, "a", True))
            tMain(1).DataBindings.Add(New Binding("Text", sUser, "b", True))
            tMain(2).DataBindings.Add(New Binding("Text", sUser, "c", True))
            tMain(3).DataBindings.Add(New Binding("Text", sUser, "d", True))
            tMain(4).DataBindings.Add(New Binding("Text", sUser, "e", True))
            tMain(5).DataBindings.Add(New Binding("Text", sUser, "f", True))
            tMain(6).DataBindings.Add(New Binding("Text", sUser, "g", True))
            tMain(7).DataBindings.Add(New Binding("Text", sUser, "h", True))
        End If
    End Sub


    Private Sub SetGrdUser()
        With DGuser
            If .RowCount = 0 Then Exit Sub
            .Columns(0).Width = 120
            .Columns(1).Width = 200
            .Columns(2).Width = 120
            ' Column indexes follow the SELECT order a..k. Hidden are d (stored password), f (unit
            ' code), h (flag) and k (status). They stay in the table and reach the text boxes
            ' through the bindings.
            .Columns(3).Visible = False
            .Columns(4).Width = 120
            .Columns(5).Visible = False
            .Columns(6).Width = 220
            .Columns(7).Visible = False
            .Columns(8).Width = 70
            .Columns(9).Width = 80
            .Columns(10).Visible = False

            .Columns(0).HeaderText = "NIP"
            .Columns(1).HeaderText = "NAMA LENGKAP"
            .Columns(2).HeaderText = "PENGGUNA"
            .Columns(4).HeaderText = "MAIL"
            .Columns(6).HeaderText = "UNIT ORGANISASI"
            .Columns(8).HeaderText = "TERAKHIR LOG"
            .Columns(9).HeaderText = "APLIKASI"

            GridColor(DGuser, Color.FromArgb(101, 101, 185), Color.FromArgb(222, 220, 241), Color.FromArgb(241, 242, 247))
        End With
    End Sub


    Private Sub txt3_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt3.TextChanged
        ' Runs each time the bound password column changes, including on row moves. It fills
        ' txtPwd with the result of dekrippass, and Simpan later passes that value through
        ' enkrippass before writing it back.
        txtPwd.Text = dekrippass(txt3.Text)
    End Sub

    Private Sub txt7_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt7.TextChanged
        ' Only the flag text "1" shows as Admin. Any other value, including empty, shows as
        ' Limited. Simpan maps the combo back to 1 or 0.
        If txt7.Text = "1" Then
            cmbLvl.Text = "Admin"
        Else
            cmbLvl.Text = "Limited"
        End If
    End Sub

    Private Sub txt2_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt2.TextChanged
        ' txt2 is bound to user_id, so moving to another user reloads that user's permission ticks
        ' in DGoto.
        SetOto(txt2.Text)
    End Sub

    ''' <summary>
    ''' Chooses between INSERT (True) and UPDATE (False) in Simpan. Set by the add and edit buttons,
    ''' and reset after save or cancel.
    ''' </summary>
    Dim Xadd As Boolean
    Private Sub btnTambah_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTambah.Click
        SetBtn(False)
        Kunci(False)
        ' Called after Kunci(False) so the boxes are editable when cleared. Kunci(False) also
        ' makes txt2 editable again after a previous edit locked it.
        Kosong()
        Xadd = True
    End Sub

    Private Sub BtnUbah_Click(sender As System.Object, e As System.EventArgs) Handles BtnUbah.Click
        SetBtn(False)
        Kunci(False)
        Xadd = False
        ' The user id is the key in the UPDATE's WHERE clause, so it is locked while editing.
        ' Otherwise the change would target a different row.
        txt2.ReadOnly = True
    End Sub

    Private Sub BtnSimpan_Click(sender As System.Object, e As System.EventArgs) Handles BtnSimpan.Click
        If Xadd Then
            Dim t As New DataTable
            ' Only in add mode: looks up the typed user id, and a hit stops the save before Simpan
            ' runs and before any buttons change state.
            Dim SQL As String = "SELECT user_id,user_name,user_pwd,user_nip,user_unor,user_lastlog,user_flag,user_mail,user_apl FROM web_user WHERE user_id ='" & AmanSQL(txt2.Text) & "'"
            SetTabel(t, SQL, "Pengguna")
            If t.Rows.Count <> 0 Then
                MsgBox("Maaf nama pengguna sudah ada, silahkan ganti !", vbInformation)
                Exit Sub
            End If

        End If
        ' After the save the form returns to browse mode and reloads the first 100 rows. This also
        ' clears the search box.
        Simpan()
        SetBtn(True)
        Kunci(True)
        txtCari.Text = ""
        Xadd = False

        Dim xKueri As String = "SELECT " & _
                               "user_nip as a,fullname(b.pns_glrdpn,b.pns_pnsnam,b.pns_glrblk) as b,user_id as c," & _
                               "user_pwd as d,user_mail as e,b.pns_unitor as f," & _
                               "d.nminsduk as g,user_flag as h,user_lastlog as i,user_apl as j,a.user_stat as k " & _
                               "FROM web_user a, dbpns b, refunkerdetil d WHERE a.user_nip = b.pns_pnsnip AND b.pns_unitor = d.kdunker " & _
                               "ORDER BY pns_unitor LIMIT 100 OFFSET 0"

        TampilUser(xKueri)

    End Sub

    Private Sub BtnBatal_Click(sender As System.Object, e As System.EventArgs) Handles BtnBatal.Click
        SetBtn(True)
        Kunci(True)
        Xadd = False
    End Sub

    Private Sub Simpan()
        ' Each value is built as an SQL-ready fragment. Empty text becomes an empty literal. Name
        ' and mail go through SaveSQL, the other texts through AmanSQL.
        Dim xSQL As String, xNm As String, xPwd As String
        Dim xUnor As String, xLvl As Integer
        Dim xMail As String, xBid As String
        If txt1.Text = "" Then
            xNm = ""
        Else
            xNm = SaveSQL(txt1.Text.ToString)
        End If
        If txt0.Text = "" Then
            xUnor = ""
        Else
            ' The value bound from column a (txt0) goes into user_nip. The value from column f
            ' (txt5) goes into user_unor in both the INSERT and the UPDATE.
            xUnor = AmanSQL(txt0.Text.ToString)
        End If

        If cmbLvl.Text = "Admin" Then
            xLvl = 1
        Else
            xLvl = 0
        End If
        If txt5.Text = "" Then
            xBid = ""
        Else
            xBid = AmanSQL(txt5.Text)
        End If

        If txt4.Text = "" Then
            xMail = ""
        Else
            xMail = SaveSQL(txt4.Text.ToString)
        End If

        If txtPwd.Text = "" Then
            xPwd = ""
        Else
            ' The plain text shown in txtPwd is encrypted with enkrippass before storage. An empty
            ' box stores an empty string.
            xPwd = enkrippass(txtPwd.Text.ToString)
        End If

        If Xadd Then
            ' The column order here must match the value order below: user_id, name, password,
            ' NIP, unit, flag (unquoted number), mail.
            xSQL = "INSERT INTO web_user(user_id,user_name,user_pwd,user_nip,user_unor,user_flag,user_mail) VALUES('" & _
                   AmanSQL(txt2.Text.ToString) & "','" & _
                   xNm & "','" & _
                   xPwd & "','" & _
                   xUnor & "','" & _
                   xBid & "'," & _
                   xLvl & ",'" & xMail & "')"
        Else
            ' The update is keyed only on user_id from txt2, which BtnUbah_Click has made
            ' read-only.
            xSQL = "UPDATE web_user SET user_name = '" & xNm & "', " & _
                    "user_pwd = '" & xPwd & "', " & _
                    "user_nip = '" & xUnor & "', " & _
                    "user_unor = '" & xBid & "', " & _
                    "user_flag = " & xLvl & ", " & _
                    "user_mail = '" & xMail & "' " & _
                   "WHERE user_id = '" & AmanSQL(txt2.Text) & "'"
        End If

        Eksekusi(xSQL)

    End Sub

    Private Sub btnDel_Click(sender As System.Object, e As System.EventArgs) Handles btnDel.Click
        If MsgBox("Apakah anda akan menghapus user " & txt1.Text & " ?", vbQuestion + vbYesNo) = vbYes Then
            ' Deletes by user_id only. The user's rows in otoritas are not touched here. The first
            ' page is then reloaded.
            Dim SQL As String = "DELETE FROM web_user WHERE user_id = '" & AmanSQL(txt2.Text) & "'"
            Eksekusi(SQL)

            Dim xKueri As String = "SELECT " & _
                                  "user_nip as a,fullname(b.pns_glrdpn,b.pns_pnsnam,b.pns_glrblk) as b,user_id as c," & _
                                  "user_pwd as d,user_mail as e,b.pns_unitor as f," & _
                                  "d.nminsduk as g,user_flag as h,user_lastlog as i,user_apl as j,a.user_stat as k " & _
                                  "FROM web_user a, dbpns b, refunkerdetil d WHERE a.user_nip = b.pns_pnsnip AND b.pns_unitor = d.kdunker " & _
                                  "ORDER BY pns_unitor LIMIT 100 OFFSET 0"

            TampilUser(xKueri)
        End If
    End Sub

    Private Sub txtCari_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtCari.KeyPress
        ' Character code 13 is Enter, so pressing Enter runs the search.
        If Asc(e.KeyChar) = 13 Then CariNama()
    End Sub

    Private Sub txtCari_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtCari.TextChanged

    End Sub

    Private Sub CariNama()
        Dim xKueri As String
        ' An empty search returns to paging mode. pCari is shown before TampilUser so the page
        ' count is recomputed, and the page label is reset to 1.
        If txtCari.Text = "" Then
            pCari.Visible = True
            xKueri = "SELECT " & _
                                  "user_nip as a,fullname(b.pns_glrdpn,b.pns_pnsnam,b.pns_glrblk) as b,user_id as c," & _
                                  "user_pwd as d,user_mail as e,b.pns_unitor as f," & _
                                  "d.nminsduk as g,user_flag as h,user_lastlog as i,user_apl as j,a.user_stat as k " & _
                                  "FROM web_user a, dbpns b, refunkerdetil d WHERE a.user_nip = b.pns_pnsnip AND b.pns_unitor = d.kdunker " & _
                                  "ORDER BY pns_unitor LIMIT 100 OFFSET 0"

            lblNum.Text = "1"
        Else
            pCari.Visible = False
            ' A name search matches anywhere in the full name and has no LIMIT, so it returns
            ' every match in one grid with paging hidden.
            xKueri = "SELECT " & _
                                    "user_nip as a,fullname(b.pns_glrdpn,b.pns_pnsnam,b.pns_glrblk) as b,user_id as c," & _
                                    "user_pwd as d,user_mail as e,b.pns_unitor as f," & _
                                    "d.nminsduk as g,user_flag as h,user_lastlog as i,user_apl as j,a.user_stat as k " & _
                                    "FROM web_user a, dbpns b, refunkerdetil d WHERE a.user_nip = b.pns_pnsnip AND b.pns_unitor = d.kdunker " & _
                                    "AND fullname(b.pns_glrdpn,b.pns_pnsnam,b.pns_glrblk) LIKE '%" & AmanSQL(txtCari.Text) & "%' " & _
                                    "ORDER BY pns_unitor"
        End If

        TampilUser(xKueri)
    End Sub

    Private Sub btnS_Click(sender As System.Object, e As System.EventArgs) Handles btnS.Click
        CariNama()
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            ' Checked shows the decrypted password in txtPwd as plain characters. Unchecked masks
            ' each character with an asterisk.
            txtPwd.PasswordChar = ""
        Else
            txtPwd.PasswordChar = "*"
        End If
    End Sub

    Private Sub txt0_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txt0.KeyDown
        ' F1 opens the lookup only while txt0 is editable. This form is disabled and the shared
        ' Cari and Jendela values are set before frmBantu opens. Nothing in this class enables the
        ' form again.
        If Not txt0.ReadOnly And e.KeyValue = Keys.F1 Then
            Me.Enabled = False
            Cari = "01"
            Jendela = "Pengguna"
            frmBantu.Show()
        End If
    End Sub

    Private Sub lblRew_MouseDown(sender As Object, e As System.EventArgs) Handles lblRew.MouseDown
        ' lblRew and lblNext act as buttons: red while pressed, white while the pointer is over
        ' them, black after it leaves.
        lblRew.ForeColor = Color.Red
    End Sub

    Private Sub lblRew_MouseLeave(sender As Object, e As System.EventArgs) Handles lblRew.MouseLeave
        lblRew.ForeColor = Color.Black
    End Sub

    Private Sub lblRew_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblRew.MouseMove
        lblRew.ForeColor = Color.White
    End Sub

    Private Sub lblnext_MouseDown(sender As Object, e As System.EventArgs) Handles lblNext.MouseDown
        lblNext.ForeColor = Color.Red
    End Sub

    Private Sub lblnext_MouseLeave(sender As Object, e As System.EventArgs) Handles lblNext.MouseLeave
        lblNext.ForeColor = Color.Black
    End Sub

    Private Sub lblnext_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblNext.MouseMove
        lblNext.ForeColor = Color.White
    End Sub


    ''' <summary>
    ''' Loads the menu list once and shares the same DataTable between the per-user grid DGoto and
    ''' the group grid DGVgrp.
    ''' </summary>
    Private Sub TampilMenu()
        Dim tMenu As New DataTable
        Dim xSQL As String = "SELECT kd_menu as a, nm_menu as b FROM menu ORDER BY kd_menu"
        SetTabelPG(tMenu, xSQL)
        If tMenu.Rows.Count = 0 Then
            DGoto.DataSource = Nothing
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' Makes column a (kd_menu) the table's key.
        tMenu.PrimaryKey = New DataColumn() {tMenu.Columns("a")}
        DGoto.DataSource = tMenu
        DGVgrp.DataSource = tMenu
        Me.Cursor = Cursors.Default
        ' Each Set call adds its own unbound "chk" column to its own grid, so ticks in DGoto and
        ' DGVgrp stay separate even though both show the same table.
        SetDGoto()
        SetDGVgrp()
    End Sub

    Private Sub SetDGoto()
        With DGoto
            If .RowCount = 0 Then Exit Sub
            ' The check column has no DataPropertyName, so ticks live only in the grid and are
            ' written to the database only by Simpan2.
            Dim Checkbox As New DataGridViewCheckBoxColumn
            .Columns(0).Width = 60
            .Columns(1).Width = 200
            .Columns(1).ReadOnly = True
            .Columns(0).HeaderText = "ID MENU"
            .Columns(1).HeaderText = "NAMA MENU"
            .Columns(1).ReadOnly = True

            .Columns.Add(Checkbox)
            Checkbox.Width = 50
            Checkbox.HeaderText = "OTO"
            Checkbox.Name = "chk"

            GridColor(DGoto, Color.FromArgb(101, 101, 185), Color.FromArgb(222, 220, 241), Color.FromArgb(241, 242, 247))
        End With
    End Sub

    Private Sub SetOto(ByVal Op As String)
        Dim tOto As DataTable
        Try
            ' Clears every tick first so menus the operator no longer holds do not stay ticked
            ' from the previously shown user.
            For i As Integer = 1 To DGoto.RowCount
                DGoto.Item("chk", i - 1).Value = False
            Next
            tOto = New DataTable
            Dim xSQL = "SELECT kdotoritas as a, otoritas as b FROM otoritas WHERE operator = '" & AmanSQL(Op) & "'"
            SetTabelPG(tOto, xSQL)
            If tOto.Rows.Count = 0 Then Exit Sub
            With DGoto
                ' For each permission row of the operator, finds grid rows whose menu code (column
                ' a) equals kdotoritas and ticks them. The cost is rows times grid rows, and
                ' duplicates only tick the same box again.
                For i As Integer = 1 To tOto.Rows.Count
                    For j As Integer = 1 To .RowCount
                        If tOto.Rows.Item(i - 1).Item(0).ToString = .Item("a", j - 1).Value Then
                            .Item("chk", j - 1).Value = True
                        End If
                    Next
                Next
            End With
        Catch ex As Exception
            ' Any failure, in the query or in a grid lookup such as a missing chk column, ends in
            ' the same connection message. Ticks cleared before the failure stay cleared.
            tOto = Nothing
            MsgBox("Periksa Koneksi Internet !", vbCritical)
        End Try

    End Sub

    ''' <summary>
    ''' Same browse/edit pattern as SetBtn, for the permission grid: edit enabled when Aktive, save
    ''' and cancel otherwise.
    ''' </summary>
    Private Sub SetBtn2(ByVal Aktive As Boolean)
        btnUbah2.Enabled = Aktive
        BtnSimpan2.Enabled = Not Aktive
        btnBatal2.Enabled = Not Aktive
    End Sub

    Private Sub Kunci2(ByVal Key As Boolean)
        ' Locks the grid and the tick-all box together, so ticks can change only after btnUbah2.
        DGoto.ReadOnly = Key
        chkAll.Enabled = Not Key
    End Sub


    Private Sub chkAll_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkAll.CheckedChanged
        With DGoto
            ' Applies the tick-all box to every row. Unticking it clears all rows, not only those
            ' it ticked.
            For i As Integer = 0 To .Rows.Count - 1
                If chkAll.Checked Then
                    .Item("chk", i).Value = True
                Else
                    .Item("chk", i).Value = False
                End If
            Next
        End With
    End Sub

    Private Sub btnUbah2_Click(sender As Object, e As System.EventArgs) Handles btnUbah2.Click
        SetBtn2(False)
        Kunci2(False)
    End Sub

    Private Sub BtnSimpan2_Click(sender As System.Object, e As System.EventArgs) Handles BtnSimpan2.Click
        ' Whether or not the user confirms, the grid is locked again and the ticks are reloaded
        ' from the database. A cancelled dialog therefore discards the changes.
        If MsgBox("Anda yakin akan merubah kewenangan " & txt2.Text & " ?", vbQuestion + vbOKCancel) = vbOK Then
            Simpan2()
        End If
        SetBtn2(True)
        Kunci2(True)
        SetOto(txt2.Text)
    End Sub

    Private Sub btnBatal2_Click(sender As System.Object, e As System.EventArgs) Handles btnBatal2.Click
        SetBtn2(True)
        Kunci2(True)
        SetOto(txt2.Text)
    End Sub

    Private Sub Simpan2()
        Dim DataPNS As New BkdWebSrv.evneLin
        PROG.Visible = True
        Try
            ' Replaces rather than merges: all the operator's permission rows are deleted, then
            ' one row is inserted per ticked menu, with code and name copied from columns a and b.
            Eksekusi("DELETE FROM otoritas WHERE operator = '" & AmanSQL(txt2.Text) & "'")
            With DGoto
                ' The progress bar counts every grid row, ticked or not, so it ends at RowCount.
                PROG.Maximum = .RowCount
                PROG.Minimum = 0
                PROG.Value = 0
                For i As Integer = 1 To .RowCount
                    If .Item("chk", i - 1).Value = True Then
                        Eksekusi("INSERT INTO otoritas(operator,kdotoritas,otoritas) VALUES('" & AmanSQL(txt2.Text) & "','" & _
                                 AmanSQL(.Item("a", i - 1).Value & "") & "','" & _
                                  AmanSQL(.Item("b", i - 1).Value & "") & "')")
                    End If
                    ' Each statement goes through its own Eksekusi call. An exception stops the
                    ' loop, and rows already deleted or inserted stay as they are.
                    PROG.Value += 1
                Next
            End With
            PROG.Visible = False

        Catch ex As Exception
            MsgBox("Periksa Koneksi internet !,", vbCritical, "GAGAL MENYIMPAN")
            PROG.Visible = False
        End Try

    End Sub

    Private Sub frm31_Otoritas_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' The arrays must be filled before TampilUser, because setBinding indexes tMain.
        tMain = New TextBox() {txt0, txt1, txt2, txt3, txt4, txt5, txt6, txt7}
        tClient = New TextBox() {txm0, txm1, txm2, txm3, txm4, txm5, txm6, txm7, txm8, txm9, txm10}
        Me.Cursor = Cursors.WaitCursor
        Dim xKueri As String = "SELECT " & _
                               "user_nip as a,fullname(b.pns_glrdpn,b.pns_pnsnam,b.pns_glrblk) as b,user_id as c," & _
                               "user_pwd as d,user_mail as e,b.pns_unitor as f," & _
                               "d.nminsduk as g,user_flag as h,user_lastlog as i,user_apl as j,a.user_stat as k " & _
                               "FROM web_user a, dbpns b, refunkerdetil d WHERE a.user_nip = b.pns_pnsnip AND b.pns_unitor = d.kdunker " & _
                               "ORDER BY pns_unitor LIMIT 100 OFFSET 0"

        TampilUser(xKueri)
        lblNum.Text = "1"

        ' Loads the menu grids after the users.
        TampilMenu()
        SetGrdUser()

        SetBtn(True)
        Kunci(True)
        SetBtn2(True)
        Kunci2(True)

        ' All three sections (user details, user permissions, group permissions) start in browse
        ' mode with their grids locked.
        SetBtn3(True)
        Kunci3(True)

        Xadd = False
        CheckBox1.Checked = False
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub Panel8_Resize(sender As Object, e As System.EventArgs) Handles Panel8.Resize
        ' On each panel resize, the grid is handed to SetGridPos together with its panel.
        SetGridPos(Panel8, DGVuser3)
    End Sub

    Private Sub Panel6_Resize(sender As Object, e As System.EventArgs) Handles Panel6.Resize
        SetGridPos(Panel6, DGVgrp)
    End Sub

    Private Sub btnGroup_Click(sender As System.Object, e As System.EventArgs) Handles btnGroup.Click
        ' Requires a group selection before the confirmation appears.
        If cbGrp.Text = "" Then
            MsgBox("Silahkan Pilih Group dulu", vbInformation)
            Exit Sub
        End If
        If MsgBox("Anda yakin akan merubah kewenangan " & txt2.Text & " dengan Group " & cbGrp.Text, vbQuestion + vbOKCancel) = vbOK Then
            PROG.Visible = True
            Try
                ' Applies the group's ticked menus in DGVgrp to the user in txt2, replacing all of
                ' that user's permission rows the same way Simpan2 does for DGoto.
                Eksekusi("DELETE FROM otoritas WHERE operator = '" & AmanSQL(txt2.Text) & "'")
                With DGVgrp
                    PROG.Maximum = .RowCount
                    PROG.Minimum = 0
                    PROG.Value = 0
                    For i As Integer = 1 To .RowCount
                        If .Item("chk", i - 1).Value = True Then
                            Eksekusi("INSERT INTO otoritas(operator,kdotoritas,otoritas) VALUES('" & AmanSQL(txt2.Text) & "','" & _
                                     AmanSQL(.Item("a", i - 1).Value & "") & "','" & _
                                      AmanSQL(.Item("b", i - 1).Value & "") & "')")
                        End If
                        PROG.Value += 1
                    Next
                End With
                PROG.Visible = False

            Catch ex As Exception
                MsgBox("Periksa Koneksi internet !,", vbCritical, "GAGAL MENYIMPAN")
                PROG.Visible = False
            End Try
        End If
    End Sub

    Private Sub SetDGVgrp()
        With DGVgrp
            ' Mirrors SetDGoto for the group grid, with a slightly narrower name column. The check
            ' column is again named "chk", so the same lookups work on both grids.
            If .RowCount = 0 Then Exit Sub
            Dim Checkbox As New DataGridViewCheckBoxColumn
            .Columns(0).Width = 60
            .Columns(1).Width = 190
            .Columns(1).ReadOnly = True
            .Columns(0).HeaderText = "ID MENU"
            .Columns(1).HeaderText = "NAMA MENU"
            .Columns(1).ReadOnly = True

            .Columns.Add(Checkbox)
            Checkbox.Width = 50
            Checkbox.HeaderText = "OTO"
            Checkbox.Name = "chk"

            GridColor(DGVgrp, Color.FromArgb(101, 101, 185), Color.FromArgb(222, 220, 241), Color.FromArgb(241, 242, 247))
        End With
    End Sub

    ''' <summary>
    ''' Op is the group key; callers pass cbGrp.SelectedIndex, which is turned into text. Clears the
    ''' ticks, then ticks each menu listed for that group in menu_group.
    ''' </summary>
    Private Sub SetOto3(ByVal Op As String)
        Dim tOto As DataTable
        Try
            For i As Integer = 1 To DGoto.RowCount
                DGVgrp.Item("chk", i - 1).Value = False
            Next
            tOto = New DataTable
            Dim xSQL = "SELECT grp_menuid as a, grp_nm as b FROM menu_group WHERE grp_grp = '" & Op & "'"
            SetTabelPG(tOto, xSQL)
            If tOto.Rows.Count = 0 Then Exit Sub
            With DGVgrp
                For i As Integer = 1 To tOto.Rows.Count
                    For j As Integer = 1 To .RowCount
                        ' Compares grp_menuid with the grid's menu code in column a, the same
                        ' match SetOto uses.
                        If tOto.Rows.Item(i - 1).Item(0).ToString = .Item("a", j - 1).Value Then
                            .Item("chk", j - 1).Value = True
                        End If
                    Next
                Next
            End With
        Catch ex As Exception
            tOto = Nothing
            MsgBox("Periksa Koneksi Internet !", vbCritical)
        End Try

    End Sub

    ''' <summary>
    ''' Browse/edit button state for the group section, matching SetBtn2.
    ''' </summary>
    Private Sub SetBtn3(ByVal Aktive As Boolean)
        btnUbah3.Enabled = Aktive
        btnSimpan3.Enabled = Not Aktive
        btnBatal3.Enabled = Not Aktive
    End Sub

    Private Sub Kunci3(ByVal Key As Boolean)
        DGVgrp.ReadOnly = Key
        Chk3.Enabled = Not Key
    End Sub

    Private Sub Chk3_CheckedChanged(sender As Object, e As System.EventArgs) Handles Chk3.CheckedChanged
        With DGVgrp
            For i As Integer = 0 To .Rows.Count - 1
                If Chk3.Checked Then
                    .Item("chk", i).Value = True
                Else
                    .Item("chk", i).Value = False
                End If
            Next
        End With
    End Sub

    Private Sub btnUbah3_Click(sender As System.Object, e As System.EventArgs) Handles btnUbah3.Click
        SetBtn3(False)
        Kunci3(False)
    End Sub

    Private Sub BtnSimpan3_Click(sender As System.Object, e As System.EventArgs) Handles btnSimpan3.Click
        If cbGrp.Text = "" Then
            MsgBox("Pilih Group Pengguna Dulu", vbInformation)
            cbGrp.Focus()
            Exit Sub
        End If
        ' Confirmed or not, the group grid is locked and reloaded from menu_group, so cancelling
        ' discards the ticks.
        If MsgBox("Anda yakin akan merubah kewenangan group pengguna" & cbGrp.Text & " ?", vbQuestion + vbOKCancel) = vbOK Then
            Simpan3()
        End If
        SetBtn3(True)
        Kunci3(True)
        SetOto3(cbGrp.SelectedIndex)
    End Sub

    Private Sub btnBatal3_Click(sender As System.Object, e As System.EventArgs) Handles btnBatal3.Click
        SetBtn3(True)
        Kunci3(True)
        SetOto3(cbGrp.SelectedIndex)
    End Sub

    Private Sub Simpan3()
        Prog3.Visible = True
        Try
            ' Groups are keyed by the combo's position: the third item is stored as "2".
            ' Reordering the combo items would link stored rows to a different group.
            Eksekusi("DELETE FROM menu_group WHERE grp_grp = '" & cbGrp.SelectedIndex & "'")
            With DGVgrp
                Prog3.Maximum = .RowCount
                Prog3.Minimum = 0
                Prog3.Value = 0
                For i As Integer = 1 To .RowCount
                    If .Item("chk", i - 1).Value = True Then
                        ' Each ticked menu becomes one row holding the group index, the group's
                        ' display name and the menu code. The old rows for that index were deleted
                        ' first.
                        Eksekusi("INSERT INTO menu_group(grp_grp,grp_nm,grp_menuid) VALUES('" & cbGrp.SelectedIndex & "','" & AmanSQL(cbGrp.Text) & "','" & _
                                  AmanSQL(.Item("a", i - 1).Value & "") & "')")
                    End If
                    ' Counts every row, ticked or not, like Simpan2.
                    Prog3.Value += 1
                Next
            End With
            Prog3.Visible = False

        Catch ex As Exception
            MsgBox("Periksa Koneksi internet !,", vbCritical, "GAGAL MENYIMPAN")
            Prog3.Visible = False
        End Try

    End Sub

    Private Sub cbGrp_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cbGrp.SelectedIndexChanged
        ' Choosing a group reloads its stored ticks into DGVgrp right away.
        SetOto3(cbGrp.SelectedIndex)
    End Sub

    ''' <summary>
    ''' Column layout for DGVuser3 in the same a..k order as SetGrdUser, with wider unit and
    ''' application columns.
    ''' </summary>
    Private Sub SetGrdUser3()
        With DGVuser3
            If .RowCount = 0 Then Exit Sub
            .Columns(0).Width = 120
            .Columns(1).Width = 200
            .Columns(2).Width = 120
            .Columns(3).Visible = False
            .Columns(4).Width = 120
            .Columns(5).Visible = False
            .Columns(6).Width = 250
            .Columns(7).Visible = False
            .Columns(8).Width = 60
            .Columns(9).Width = 100
            .Columns(10).Visible = False

            .Columns(0).HeaderText = "NIP"
            .Columns(1).HeaderText = "NAMA LENGKAP"
            .Columns(2).HeaderText = "PENGGUNA"
            .Columns(4).HeaderText = "MAIL"
            .Columns(6).HeaderText = "UNIT ORGANISASI"
            .Columns(8).HeaderText = "LOG"
            .Columns(9).HeaderText = "APLIKASI"

            GridColLight(DGuser, Color.DarkSlateBlue, Color.Lavender)
        End With
    End Sub

    ''' <summary>
    ''' Lists all menus in grdMenu. tm0 and tm1 follow the current row, so selecting a menu sets tm0
    ''' and starts LoadClient for that menu code.
    ''' </summary>
    Private Sub LoadMenu()
        Dim xSQL As String = "SELECT kd_menu as a,nm_menu as b FROM menu ORDER BY kd_menu"
        Dim tmn As New DataTable
        SetTabelPG(tmn, xSQL)
        ' The bindings are cleared before the empty check, so an empty result also detaches the
        ' boxes from the old table.
        tm0.DataBindings.Clear()
        tm1.DataBindings.Clear()

        If tmn.Rows.Count = 0 Then
            grdMenu.DataSource = Nothing
            Exit Sub
        End If

        Dim smn As New BindingSource
        smn.DataSource = tmn
        grdMenu.DataSource = smn

        tm0.DataBindings.Add(New Binding("Text", smn, "a", True))
        tm1.DataBindings.Add(New Binding("Text", smn, "b", True))

        With grdMenu
            .Columns(0).Width = 60
            .Columns(1).Width = 210

            .Columns(0).ReadOnly = True
            .Columns(0).HeaderText = "ID MENU"
            .Columns(1).HeaderText = "NAMA MENU"
            .Columns(1).ReadOnly = True
            GridColor(grdMenu, Color.FromArgb(50, 103, 158), Color.FromArgb(198, 214, 232), Color.SteelBlue)
        End With
        ' Shows the number of grid rows as the menu count.
        lblJml.Text = "Jumlah Menu " & grdMenu.RowCount
    End Sub

    Private Sub LoadClient(ByVal xMenu As String)
        ' Lists every user holding the given menu code by joining users, permissions and the
        ' employee table. The flag text '1' shows as Admin, anything else as Limited.
        Dim xSQL As String = "SELECT " & _
                            "z.pns_pnsnip as a, fullname(z.pns_glrdpn,z.pns_pnsnam,pns_glrblk) as b, x.user_id as c,x.user_pwd as d" & _
                             ",z.jab as e,z.nminsduk as f" & _
                             ",x.user_mail as g,x.user_hp as h" & _
                             ",x.user_apl as i,x.user_lastlog as j" & _
                             ",(case when x.user_flag ='1' then 'Admin' else 'Limited' end) as k" & _
                             " FROM web_user x,otoritas y,dukpns z" & _
                             " WHERE x.user_id=y.operator" & _
                             " And x.user_nip = z.pns_pnsnip" & _
                             " And y.kdotoritas = '" & AmanSQL(xMenu) & "'"


        Dim tmn As New DataTable
        SetTabelPG(tmn, xSQL)

        ' Old bindings are removed before the new ones are added, because adding a second Text
        ' binding to the same box would throw.
        For i As Integer = 0 To 10
            tClient(i).DataBindings.Clear()
        Next

        ' The grid is detached from its old source before any leftover rows are cleared and the
        ' new source is set.
        grdUser.DataSource = Nothing
        grdUser.Rows.Clear()
        If tmn.Rows.Count = 0 Then
            grdUser.DataSource = Nothing
            Exit Sub
        End If

        Dim smn As New BindingSource
        smn.DataSource = tmn
        grdUser.DataSource = smn

        ' Index i binds to column a..k. txm1 gets the name, txm2 the user id used by btnUh, and
        ' txm3 the stored password that txm3_TextChanged decrypts.
        tClient(0).DataBindings.Add(New Binding("Text", smn, "a", True))
        tClient(1).DataBindings.Add(New Binding("Text", smn, "b", True))
        tClient(2).DataBindings.Add(New Binding("Text", smn, "c", True))
        tClient(3).DataBindings.Add(New Binding("Text", smn, "d", True))
        tClient(4).DataBindings.Add(New Binding("Text", smn, "e", True))
        tClient(5).DataBindings.Add(New Binding("Text", smn, "f", True))
        tClient(6).DataBindings.Add(New Binding("Text", smn, "g", True))
        tClient(7).DataBindings.Add(New Binding("Text", smn, "h", True))
        tClient(8).DataBindings.Add(New Binding("Text", smn, "i", True))
        tClient(9).DataBindings.Add(New Binding("Text", smn, "j", True))
        tClient(10).DataBindings.Add(New Binding("Text", smn, "k", True))

        With grdUser
            .Columns(0).Width = 120
            .Columns(1).Width = 190
            ' Hides user id, password, mail, phone and level (c, d, g, h, k). They still reach the
            ' detail boxes through the bindings.
            .Columns(2).Visible = False
            .Columns(3).Visible = False
            .Columns(4).Width = 220
            .Columns(5).Width = 220
            .Columns(6).Visible = False
            .Columns(7).Visible = False
            .Columns(8).Width = 100
            .Columns(9).Width = 120
            .Columns(10).Visible = False

            .Columns(0).HeaderText = "NIP"
            .Columns(1).HeaderText = "NAMA"
            .Columns(4).HeaderText = "JABATAN"
            .Columns(5).HeaderText = "UNIT / PERANGKAT DAERAH"
            .Columns(8).HeaderText = "LOGIN APP"
            .Columns(9).HeaderText = "LAST LOG"
            lblmJ.Text = "Jumlah Pengguna " & grdUser.RowCount
            GridColor(grdUser, Color.FromArgb(50, 103, 158), Color.FromArgb(198, 214, 232), Color.SteelBlue)
        End With


    End Sub
    Private Sub pGridMenu_Resize(sender As Object, e As System.EventArgs) Handles pGrdMenu.Resize
        SetGridPos(pGrdMenu, grdMenu)
    End Sub

    Private Sub btnTampil_Click(sender As System.Object, e As System.EventArgs) Handles btnTampil.Click
        LoadMenu()
    End Sub

    Private Sub tm0_TextChanged(sender As System.Object, e As System.EventArgs) Handles tm0.TextChanged
        ' Ignores the empty text that appears while the bindings are cleared or the list is empty,
        ' so no query runs for a blank code.
        If tm0.Text <> "" Then
            LoadClient(tm0.Text)
        End If
    End Sub

    Private Sub txm3_TextChanged(sender As Object, e As System.EventArgs) Handles txm3.TextChanged
        txPwd.Text = dekrippass(txm3.Text)
    End Sub

    Private Sub btnUh_Click(sender As System.Object, e As System.EventArgs) Handles btnUh.Click
        If MsgBox("Apakah kewenangan ", vbQuestion + vbYesNo) = vbYes Then
            ' Removes only the one permission row for the shown user (txm2) and menu (tm0). The
            ' second argument is a text describing the action, built from the menu and user names.
            ' The list is reloaded only when EksekusiPG returns True.
            If EksekusiPG("DELETE FROM otoritas WHERE operator = '" & AmanSQL(txm2.Text) & "' AND kdotoritas = '" & AmanSQL(tm0.Text) & "'", "Hapus Kewenangan " & tm1.Text & " a.n. " & txm1.Text) Then
                MsgBox("Kewenangan berhasil dihapus!!!", vbInformation, "BERHASIL")
                LoadClient(tm0.Text)
            Else
                ' On failure the message shows Err.Description.
                MsgBox("Gagal menghapus " & Err.Description, vbCritical, "GAGAL")
            End If
        End If

    End Sub

    Private Sub cmbLvl_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbLvl.SelectedIndexChanged

    End Sub

    Private Sub pGrdUser_Resize(sender As Object, e As System.EventArgs) Handles pGrdUser.Resize
        SetGridPos(pGrdUser, grdUser)
    End Sub
End Class
