' Lets a user keep proposal records of the four type ids '072' to '075' in mts_usul, each with
' per-employee card rows in mts_kartu, and marks which supporting documents each employee has.
' LoadUsul fills tUsul and binds it through sUsul to grdUsul and the header fields. Because txt0
' is bound to the proposal id, each change of current row fires LoadDetil, which binds that
' proposal's cards to grdDetil, the txtU boxes and the sa flag boxes. The sa boxes and the Chk
' checkboxes mirror each other through their change handlers. Edits run as SQL strings passed to
' Eksekusi; only status "1" may be edited, sending sets status 2, and printing needs status 2.
' Document paths are built from the NIP, either from stored flags (Atur) or from the efile log
' (CekEfile).
Imports System.Windows.Forms
Imports System.Drawing
Public Class frm24_Fasilitasi

    ''' <summary>
    ''' Recreated on every PicX mouse event; it only holds the manager from the latest event.
    ''' </summary>
    Dim RM As Resources.ResourceManager
    ''' <summary>
    ''' Only compared in pTop_MouseMove, where holding Maximized stops the form from being dragged.
    ''' </summary>
    Private m_WindowState As FormWindowState = FormWindowState.Normal
    ''' <summary>
    ''' Drag state for pTop: set on press, updated with the last screen position on each move,
    ''' cleared on release.
    ''' </summary>
    Private m_MousePressed As Boolean
    Private m_OldX As Integer
    Private m_OldY As Integer
    ''' <summary>
    ''' Proposal rows and the BindingSource that feeds grdUsul and the header fields; sUsul is
    ''' replaced by a new instance on every LoadUsul that finds rows.
    ''' </summary>
    Dim tUsul As DataTable
    Dim sUsul As BindingSource
    ''' <summary>
    ''' Cards of the current proposal; BtnK and BtnC read tDetil.Rows.Count, so LoadDetil must have
    ''' run before those buttons are used.
    ''' </summary>
    Dim tDetil As DataTable
    Dim sDetil As BindingSource
    ''' <summary>
    ''' Evaluated when the form instance is constructed, so Pengguna must already be filled by then;
    ''' LoadUsul uses it as a LIKE prefix on usul_idunitor.
    ''' </summary>
    Dim unit As String = xUnitInduk(Pengguna(0).ToString)
    ''' <summary>
    ''' Starts with nine empty slots (upper bound 8) but Load replaces it with the eight boxes sa0
    ''' to sa7; each holds "1" or "0" for the checkbox at the same index and is bound to kar_sa1 to
    ''' kar_sa8.
    ''' </summary>
    Dim sa() As TextBox = New TextBox(8) {}
    ''' <summary>
    ''' txtU0 to txtU7 in order, assigned in Load; index 0 carries kar_id, which SimpanDetil uses as
    ''' the key of an update.
    ''' </summary>
    Dim MYt() As TextBox
    ''' <summary>
    ''' Chk0 to Chk7 in the same order as sa, so myChk(n) and sa(n) describe the same document.
    ''' </summary>
    Dim myChk() As CheckBox
    ''' <summary>
    ''' Relative document paths; an empty string means no document, and btnFile opens each one that
    ''' is not empty.
    ''' </summary>
    Dim eCPNS As String = ""
    Dim ePNS As String = ""
    Dim ePrajab As String = ""
    Dim eGol As String = ""
    Dim eKonv As String = ""
    Dim eSPMT As String = ""
    ''' <summary>
    ''' Passed to BtnWarna: ax for most proposal buttons and btnUr, ay for BtnC, BtnK and the other
    ''' detail buttons, bx as the second colour every time.
    ''' </summary>
    Dim ax As Color = Color.Orange
    Dim ay As Color = Color.Chartreuse
    Dim bx As Color = Color.WhiteSmoke
    ''' <summary>
    ''' True only between BtnT and the next save or cancel, which makes SimpanUsul insert instead of
    ''' update; y plays the same role for SimpanDetil, set by btnUt.
    ''' </summary>
    Dim x As Boolean = False
    Dim y As Boolean = False
    ''' <summary>
    ''' Query text for btnUs_Click; LoadUsul, SimpanUsul, SimpanDetil and CekEfile declare a local
    ''' MyQ that hides this field.
    ''' </summary>
    Dim MyQ As String
    Dim tDbPNS As DataTable
    Dim ct(7) As Integer
    Dim ThC As Integer = Year(DateValue(Now))

    ''' <summary>
    ''' ORs the value 512 into the class style that the base form supplies when its window handle is
    ''' created.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or 512
            Return cp
        End Get
    End Property
    ''' <summary>
    ''' Converts with Me.PointToScreen even though e.Location is relative to pTop; only differences
    ''' between positions are used, so that fixed offset cancels out.
    ''' </summary>
    Private Sub pTop_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        Dim p As Point = e.Location
        p = Me.PointToScreen(p)
        m_OldX = p.X
        m_OldY = p.Y
        m_MousePressed = True
    End Sub

    ''' <summary>
    ''' Screen coordinates are needed because the form moves under the pointer. Example: last point
    ''' (100,200), new point (110,195) gives nx = 10 and ny = -5, so the form shifts right by 10 and
    ''' up by 5, and the stored point becomes (110,195) for the next move.
    ''' </summary>
    Private Sub pTop_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        If (m_MousePressed AndAlso m_WindowState <> FormWindowState.Maximized) Then
            Dim nx As Integer
            Dim ny As Integer
            Dim p As Point = e.Location
            p = Me.PointToScreen(p)
            nx = p.X - m_OldX
            ny = p.Y - m_OldY
            Me.Location = New Point(Me.Location.X + nx, Me.Location.Y + ny)
            m_OldX = p.X
            m_OldY = p.Y
        End If
    End Sub

    Private Sub ptop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub

    ''' <summary>
    ''' The old image is disposed before the new one is assigned so each swap frees the previous
    ''' bitmap; the three PicX handlers load a black, gray or white arrow for press, hover and
    ''' leave.
    ''' </summary>
    Private Sub PicX_MouseDown(sender As Object, e As MouseEventArgs) Handles PicX.MouseDown
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowBlack"), Image)
    End Sub

    Private Sub PicX_MouseMove(sender As Object, e As EventArgs) Handles PicX.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowGray"), Image)
    End Sub

    Private Sub PicX_MouseLeave(sender As Object, e As EventArgs) Handles PicX.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowWhite"), Image)
    End Sub

    ''' <summary>
    ''' The menu form is made visible and enabled before this form closes, so focus has a target to
    ''' return to.
    ''' </summary>
    Private Sub PicX_Click(sender As Object, e As EventArgs) Handles PicX.Click
        frm0_menu.Visible = True
        frm0_menu.Enabled = True
        Me.Close()
        frm0_menu.Focus()
    End Sub

    ''' <summary>
    ''' Both queries return the same aliases a to k, which the bindings, the year filter on h,
    ''' MyHeader and BtnC refer to by name or position, so changing the column order breaks them.
    ''' With authority "021001" every unit is listed; otherwise only units whose id starts with
    ''' unit. Rows sort by status first, then newest date.
    ''' </summary>
    Sub LoadUsul()
        Dim MyQ As String
        If CekOtoritas(Pengguna(1), "021001") Then
            MyQ = "SELECT usul_id as a,usul_nosk as b,usul_tglsk as c,refusul_name as d,stat_nam as e, " & _
                  "usul_jml as f,usul_idjenis as g, extract(year from usul_tglsk) as h, usul_stat as i, " & _
                  "usul_unitor as j, usul_idunitor as k " & _
                    "FROM mts_usul a, mts_refusul b, mts_stat x " & _
                    "WHERE a.usul_idjenis = b.refusul_id And " & _
                    "a.usul_stat = x.stat_id AND " & _
                    "(usul_idjenis = '072' OR usul_idjenis = '073' OR usul_idjenis = '074' OR " & _
                    "usul_idjenis = '075') " & _
                    "order by usul_stat, usul_tglsk DESC"
        Else
            MyQ = "SELECT usul_id as a,usul_nosk as b,usul_tglsk as c,refusul_name as d,stat_nam as e, " & _
                "usul_jml as f,usul_idjenis as g, date_part('year',usul_tglsk) as h, usul_stat as i, " & _
                "usul_unitor as j, usul_idunitor as k " & _
                "FROM mts_usul a, mts_refusul b, mts_stat x " & _
                "WHERE a.usul_idjenis = b.refusul_id And " & _
                "a.usul_stat = x.stat_id AND " & _
                "(usul_idjenis = '072' OR usul_idjenis = '073' OR usul_idjenis = '074' OR " & _
                "usul_idjenis = '075') AND a.usul_idunitor LIKE '" & unit & "%' " & _
                "order by usul_stat, usul_tglsk DESC"
        End If
        ' A fresh table on every call, so rows from an earlier load do not pile up.
        tUsul = New DataTable
        SetTabelPG(tUsul, MyQ)
        ' With no rows, the fields are unbound and emptied, which empties the detail too.
        If tUsul.Rows.Count <> 0 Then
            ' LoadDetil is called directly for the first row; rebinding txt0 can also fire
            ' txt0_TextChanged, so the cards may be loaded twice.
            sUsul = New BindingSource
            setBinding(True)
            LoadDetil()
        ElseIf sUsul IsNot Nothing Then
            setBinding(False) : txt0.Text = "" : statU.Text = "" : KosongUsul()
        End If
    End Sub

    ''' <summary>
    ''' Columns are set by index, so the "Usul" layout needs at least 11 columns and the other
    ''' layout at least 14, otherwise the index throws. Any value other than "Usul" selects the card
    ''' layout.
    ''' </summary>
    Private Sub MyHeader(ByVal myGrd As DataGridView, ByVal Jen As String)
        With myGrd
            If Jen = "Usul" Then
                .Columns(0).Visible = False
                .Columns(1).HeaderText = "Nomor"
                .Columns(1).Width = 100
                .Columns(2).HeaderText = "Tanggal"
                .Columns(2).Width = 70
                .Columns(3).Visible = False
                .Columns(4).HeaderText = "Status"
                .Columns(4).Width = 70
                .Columns(5).Visible = False
                .Columns(6).Visible = False
                .Columns(7).Visible = False
                .Columns(8).Visible = False
                .Columns(9).HeaderText = "Unit/Perangkat Daerah"
                .Columns(9).Width = 150
                .Columns(9).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .Columns(10).Visible = False
            Else
                .Columns(0).Visible = False
                .Columns(1).Visible = False
                .Columns(2).HeaderText = "NIP"
                .Columns(2).Width = 120
                .Columns(3).HeaderText = "Nama"
                .Columns(3).Width = 150
                .Columns(4).HeaderText = "Jabatan"
                .Columns(4).Width = 250
                .Columns(4).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .Columns(5).HeaderText = "Unit Kerja"
                .Columns(5).Width = 250
                .Columns(5).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .Columns(6).HeaderText = "Golongan"
                .Columns(6).Width = 100
                .Columns(7).Visible = False
                .Columns(8).HeaderText = "Mulai"
                .Columns(8).Width = 70
                .Columns(9).HeaderText = "Sampai"
                .Columns(9).Width = 70
                .Columns(10).HeaderText = "Jml"
                .Columns(10).Width = 60
                .Columns(11).Visible = False
                .Columns(12).HeaderText = "Status"
                .Columns(12).Width = 80
                .Columns(13).HeaderText = "Keterangan"
                .Columns(13).Width = 150
                .Columns(13).DefaultCellStyle.WrapMode = DataGridViewTriState.True
            End If
            ' AllCells lets rows grow to fit the columns set to wrap text.
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            .ColumnHeadersDefaultCellStyle.ForeColor = Color.Gold
            .ColumnHeadersDefaultCellStyle.BackColor = Color.DarkRed
            .RowHeadersDefaultCellStyle.BackColor = Color.DarkOrange
        End With
    End Sub

    ''' <summary>
    ''' True is browse mode (new, edit, delete, print, send on; save and cancel off); False is edit
    ''' mode, which reverses each of them.
    ''' </summary>
    Private Sub SetBtnUsul(ByVal Aktive As Boolean)
        BtnT.Enabled = Aktive
        BtnU.Enabled = Aktive
        BtnS.Enabled = Not Aktive
        BtnB.Enabled = Not Aktive
        BtnH.Enabled = Aktive
        BtnC.Enabled = Aktive
        BtnK.Enabled = Aktive
        BtnWarna(BtnT, ax, bx)
        BtnWarna(BtnU, ax, bx)
        BtnWarna(BtnS, ax, bx)
        BtnWarna(BtnB, ax, bx)
        BtnWarna(BtnH, ax, bx)
        BtnWarna(BtnC, ay, bx)
        BtnWarna(BtnK, ay, bx)
    End Sub

    ''' <summary>
    ''' While editing, the grid is disabled so the current row cannot move away from the record
    ''' being typed in.
    ''' </summary>
    Private Sub LockUsul(ByVal rOnly As Boolean)
        txt1.ReadOnly = rOnly
        dt0.Enabled = Not rOnly
        grdUsul.Enabled = rOnly
    End Sub

    ''' <summary>
    ''' Resets the editable header fields for a new entry; dt0 is set to the current date and time.
    ''' </summary>
    Private Sub KosongUsul()
        txt1.Text = ""
        txt2.Text = ""
        cb1.Text = ""
        dt0.Value = Now
    End Sub

    ''' <summary>
    ''' True clears all six bindings before adding them again, because Windows Forms rejects a
    ''' second binding on the same property. False clears only txt0, txt1, txt2 and statU; dt0 and
    ''' cb1 stay bound to sUsul, whose data source is then set to Nothing.
    ''' </summary>
    Private Sub setBinding(ByVal Nyambung As Boolean)
        If Nyambung = False Then
            txt0.DataBindings.Clear()
            txt1.DataBindings.Clear()
            txt2.DataBindings.Clear()
            statU.DataBindings.Clear()
            sUsul.DataSource = Nothing
        Else
            txt0.DataBindings.Clear()
            txt1.DataBindings.Clear()
            txt2.DataBindings.Clear()
            statU.DataBindings.Clear()
            dt0.DataBindings.Clear()
            cb1.DataBindings.Clear()
            sUsul.DataSource = tUsul
            grdUsul.DataSource = sUsul
            txt0.DataBindings.Add(New Binding("Text", sUsul, "a", True))
            txt1.DataBindings.Add(New Binding("Text", sUsul, "b", True))
            txt2.DataBindings.Add(New Binding("Text", sUsul, "g", True))
            statU.DataBindings.Add(New Binding("Text", sUsul, "i", True))
            dt0.DataBindings.Add(New Binding("Value", sUsul, "c", True))
            cb1.DataBindings.Add(New Binding("Text", sUsul, "d", True))
            MyHeader(grdUsul, "Usul")
        End If
    End Sub

    ''' <summary>
    ''' Doubles each single quote so typed text stays inside an SQL string literal, for example
    ''' O'Neil becomes O''Neil. Ids such as txt0.Text are joined in as unquoted numbers without it.
    ''' </summary>
    Private Function Kutip(ByVal Nilai As String) As String
        Return Replace(Nilai, "'", "''")
    End Function

    ''' <summary>
    ''' Tmb True inserts a proposal with status 1, the creator from Pengguna(1), the unit id from
    ''' Pengguna(4) and its name from InsDuk. Tmb False updates the row whose id is in txt0 and also
    ''' forces its status back to 1. Both paths write dates as yyyy-MM-dd text.
    ''' </summary>
    Sub SimpanUsul(ByVal Tmb As Boolean)
        Dim MyQ As String = ""
        Dim MyUor As String = InsDuk(Pengguna(4))
        If Tmb Then
            MyQ = "INSERT INTO mts_usul (usul_nosk,usul_tglsk,usul_idjenis,usul_stat,creaby,creadt,usul_idunitor,usul_unitor) VALUES (" & _
                "'" & Kutip(txt1.Text) & "'," & _
                "'" & Format(dt0.Value, "yyyy-MM-dd") & "'," & _
                "'" & cb1.SelectedValue & "'," & _
                "1," & _
                "'" & Pengguna(1) & "'," & _
                "'" & Format(Now, "yyyy-MM-dd") & "'," & _
                "'" & Pengguna(4) & "'," & _
                "'" & MyUor & "')"
        Else
            MyQ = "UPDATE mts_usul " & _
                "SET usul_nosk = '" & Kutip(txt1.Text) & "', " & _
                "usul_tglsk = '" & Format(dt0.Value, "yyyy-MM-dd") & "', " & _
                "usul_idjenis = '" & cb1.SelectedValue & "', " & _
                "usul_stat = 1, " & _
                "updtby = '" & Pengguna(1) & "', " & _
                "updtdt = '" & Format(Now, "yyyy-MM-dd") & "' " & _
                "WHERE usul_id = " & txt0.Text
            ' On update, the proposal's cards are set back to status 1 before the proposal row
            ' itself; the two statements run one after the other as separate calls.
            Eksekusi("UPDATE mts_kartu SET kar_stat = 1 WHERE kar_id_mts = " & txt0.Text)
        End If
        Eksekusi(MyQ)
    End Sub

    ''' <summary>
    ''' Enters insert mode: fields cleared and x set so the next save inserts.
    ''' </summary>
    Private Sub BtnT_Click(sender As Object, e As EventArgs) Handles BtnT.Click
        SetBtnUsul(False)
        LockUsul(False)
        KosongUsul()
        x = True
        txt1.Focus()
    End Sub

    ''' <summary>
    ''' Enters edit mode on the current row, keeping its values, with x False so the save updates.
    ''' </summary>
    Private Sub BtnU_Click(sender As Object, e As EventArgs) Handles BtnU.Click
        SetBtnUsul(False)
        LockUsul(False)
        x = False
        txt1.Focus()
    End Sub

    ''' <summary>
    ''' Only the number field is checked before saving. LoadUsul builds a new sUsul without a
    ''' filter, so the year filter from cb0 is applied again afterwards; it is also applied when the
    ''' check fails.
    ''' </summary>
    Private Sub BtnS_Click(sender As Object, e As EventArgs) Handles BtnS.Click
        If txt1.Text = "" Then
            MsgBox("Nomor Pengantar tidak boleh kosong !", MsgBoxStyle.Information)
            txt1.Focus()
        Else
            SetBtnUsul(True)
            LockUsul(True)
            SimpanUsul(x)
            x = False
            LoadUsul()
        End If
        If sUsul IsNot Nothing Then sUsul.Filter = "h = '" & cb0.Text & "'"
    End Sub

    ''' <summary>
    ''' Cancelling reloads from the database, which drops any typed values the bindings may already
    ''' have pushed into tUsul.
    ''' </summary>
    Private Sub BtnB_Click(sender As Object, e As EventArgs) Handles BtnB.Click
        SetBtnUsul(True)
        LockUsul(True)
        x = False
        LoadUsul()
        If sUsul IsNot Nothing Then sUsul.Filter = "h = '" & cb0.Text & "'"
    End Sub

    ''' <summary>
    ''' statU holds the bound usul_stat: "1" allows deletion of the proposal and then its cards, ""
    ''' means there is no current row, and any other status is refused.
    ''' </summary>
    Private Sub BtnH_Click(sender As Object, e As EventArgs) Handles BtnH.Click
        If statU.Text = "1" Then
            If MsgBox("Konvirmasi data : " & txt1.Text & " akan dihapus ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "KONVIRMASI PENGHAPUSAN") = vbYes Then
                Eksekusi("DELETE FROM mts_usul WHERE usul_id = " & txt0.Text)
                Eksekusi("DELETE FROM mts_kartu WHERE kar_id_mts = " & txt0.Text)
            End If
        ElseIf statU.Text = "" Then
            MsgBox("Data tidak ada")
        Else
            MsgBox("Maaf data yang sudah terkirim tidak dapat dihapus")
        End If
        LoadUsul()
        If sUsul IsNot Nothing Then sUsul.Filter = "h = '" & cb0.Text & "'"
    End Sub

    ''' <summary>
    ''' Sending needs status "1" and at least one card; it sets the proposal and all its cards to
    ''' status 2. The list is reloaded whatever the answer.
    ''' </summary>
    Private Sub BtnK_Click(sender As Object, e As EventArgs) Handles BtnK.Click
        If statU.Text = "1" And tDetil.Rows.Count <> 0 Then
            If MsgBox("Konvirmasi data : " & txt1.Text & " akan dikirim ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "KONVIRMASI PENGIRIMAN") = vbYes Then
                Eksekusi("UPDATE mts_usul SET usul_stat = 2 WHERE usul_id = " & txt0.Text)
                Eksekusi("UPDATE mts_kartu SET kar_stat = 2 WHERE kar_id_mts = " & txt0.Text)
            End If
        Else
            MsgBox("Maaf data sudah terkirim/silahkan isi detail usulan")
        End If
        LoadUsul()
    End Sub

    ''' <summary>
    ''' Printing needs status "2" and at least one card. Pracetak gets the first card's column 3
    ''' (alias d, the name), the card count, the unit id from column k of the current row, the type
    ''' name, number and date. This form is then hidden and frmProofUsul shown.
    ''' </summary>
    Private Sub BtnC_Click(sender As Object, e As EventArgs) Handles BtnC.Click
        If statU.Text = "2" And tDetil.Rows.Count <> 0 Then
            Dim xU As String = CType(sUsul.Current, DataRowView)("k").ToString
            Pracetak(tDetil.Rows(0).Item(3).ToString, tDetil.Rows.Count, xU, cb1.Text, txt1.Text, dt0.Value)
            Me.Hide()
            frmProofUsul.Show()
        Else
            MsgBox("Maaf data belum dikirim/sudah diproses !")
        End If
    End Sub

    ''' <summary>
    ''' Handling DataError replaces the grid's default error dialog with this short message.
    ''' </summary>
    Private Sub grdUsul_DataError(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles grdUsul.DataError
        MsgBox("Data Tidak Ada !", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Same pattern as SetBtnUsul; btnUr (the NIP lookup) is enabled only in edit mode, together
    ''' with save and cancel.
    ''' </summary>
    Private Sub SetBtnDetil(ByVal Aktive As Boolean)
        btnUt.Enabled = Aktive
        btnUu.Enabled = Aktive
        btnUs.Enabled = Not Aktive
        btnUb.Enabled = Not Aktive
        btnUh.Enabled = Aktive
        btnUr.Enabled = Not Aktive
        BtnWarna(btnUt, ay, bx)
        BtnWarna(btnUu, ay, bx)
        BtnWarna(btnUs, ay, bx)
        BtnWarna(btnUb, ay, bx)
        BtnWarna(btnUh, ay, bx)
        BtnWarna(btnUr, ax, bx)
    End Sub

    ''' <summary>
    ''' Starts at 1, so txtU0, which holds kar_id, is left as it is.
    ''' </summary>
    Private Sub LockDetil(ByVal rOnly As Boolean)
        For n = 1 To 7
            MYt(n).ReadOnly = rOnly
        Next
    End Sub

    ''' <summary>
    ''' Clears all eight boxes, including the id at index 0.
    ''' </summary>
    Private Sub KosongDetil()
        For n = 0 To 7
            MYt(n).Text = ""
        Next
    End Sub

    ''' <summary>
    ''' Loads the cards whose kar_id_mts equals the id in txt0, joined to mts_stat for the status
    ''' name (alias q). Aliases i to p feed sa0 to sa7, and the others feed the txtU boxes and the
    ''' grid by position.
    ''' </summary>
    Sub LoadDetil()
        tDetil = New DataTable
        Dim MyQ As String
        MyQ = "SELECT a.kar_id as a,a.kar_id_mts as b,a.kar_nip as c,a.kar_nama as d,a.kar_jab as e,a.kar_unor as f,a.kar_gol as g,a.kar_jns as h," & _
            "a.kar_sa1 as i,a.kar_sa2 as j,a.kar_sa3 as k,a.kar_sa4 as l,a.kar_sa5 as m,a.kar_sa6 as n,a.kar_sa7 as o,a.kar_sa8 as p,b.stat_nam as q " & _
            "FROM mts_kartu a , mts_stat b " & _
            "WHERE a.kar_stat = b.stat_id " & _
            "AND kar_id_mts = " & txt0.Text
        SetTabelPG(tDetil, MyQ)
        If tDetil.Rows.Count <> 0 Then
            sDetil = New BindingSource
            setBindingDet(True)
        Else
            ' A BindingSource is still created when there are no rows, because setBindingDet sets
            ' its DataSource.
            sDetil = New BindingSource
            setBindingDet(False)
            KosongDetil()
        End If
    End Sub

    ''' <summary>
    ''' All bindings are cleared first so that a reload does not add a second binding to the same
    ''' property. txtU4 and txtU7 are not bound; btnUr_Click fills them.
    ''' </summary>
    Private Sub setBindingDet(ByVal Nyambung As Boolean)
        For n = 0 To 7
            MYt(n).DataBindings.Clear()
            sa(n).DataBindings.Clear()
        Next
        sDetil.DataSource = Nothing
        grdDetil.DataSource = Nothing
        If Nyambung Then
            sDetil.DataSource = tDetil
            grdDetil.DataSource = sDetil
            txtU0.DataBindings.Add(New Binding("Text", sDetil, "a", True))
            txtU1.DataBindings.Add(New Binding("Text", sDetil, "c", True))
            txtU2.DataBindings.Add(New Binding("Text", sDetil, "d", True))
            txtU3.DataBindings.Add(New Binding("Text", sDetil, "e", True))
            txtU5.DataBindings.Add(New Binding("Text", sDetil, "f", True))
            txtU6.DataBindings.Add(New Binding("Text", sDetil, "g", True))
            sa0.DataBindings.Add(New Binding("Text", sDetil, "i", True))
            sa1.DataBindings.Add(New Binding("Text", sDetil, "j", True))
            sa2.DataBindings.Add(New Binding("Text", sDetil, "k", True))
            sa3.DataBindings.Add(New Binding("Text", sDetil, "l", True))
            sa4.DataBindings.Add(New Binding("Text", sDetil, "m", True))
            sa5.DataBindings.Add(New Binding("Text", sDetil, "n", True))
            sa6.DataBindings.Add(New Binding("Text", sDetil, "o", True))
            sa7.DataBindings.Add(New Binding("Text", sDetil, "p", True))
            MyHeader(grdDetil, "Detil")
        End If
    End Sub

    ''' <summary>
    ''' Tmb True inserts a card under the proposal in txt0 with status 1; kar_jns takes the proposal
    ''' type from cb1, and sa(0) to sa(7) go to kar_sa1 to kar_sa8. MYt(4) and MYt(7) are not
    ''' written. The update path uses MYt(0), the kar_id, as its key.
    ''' </summary>
    Sub SimpanDetil(ByVal Tmb As Boolean)
        Dim MyQ As String = ""
        If Tmb Then
            MyQ = "INSERT INTO mts_kartu (kar_id_mts,kar_nip,kar_nama,kar_jns,kar_sa1,kar_sa2,kar_sa3,kar_sa4,kar_sa5,kar_sa6,kar_sa7,kar_sa8,kar_jab,kar_unor,kar_gol,kar_creaby,kar_creadt,kar_stat) VALUES (" & _
                txt0.Text & ",'" & _
                Kutip(MYt(1).Text) & "','" & _
                Kutip(MYt(2).Text) & "','" & _
                cb1.SelectedValue & "'," & _
                "'" & Kutip(sa(0).Text) & "','" & _
                  Kutip(sa(1).Text) & "','" & _
                  Kutip(sa(2).Text) & "','" & _
                  Kutip(sa(3).Text) & "','" & _
                  Kutip(sa(4).Text) & "'," & _
                "'" & Kutip(sa(5).Text) & "','" & _
                  Kutip(sa(6).Text) & "','" & _
                  Kutip(sa(7).Text) & "','" & _
                  Kutip(MYt(3).Text) & "','" & _
                  Kutip(MYt(5).Text) & "','" & _
                  Kutip(MYt(6).Text) & "','" & _
                  Pengguna(1) & "','" & _
                  Format(Now, "yyyy-MM-dd") & "',1)"
        Else
            MyQ = "UPDATE mts_kartu " & _
                "SET kar_id_mts = " & txt0.Text & ", " & _
                "kar_nip = '" & Kutip(MYt(1).Text) & "', " & _
                "kar_nama = '" & Kutip(MYt(2).Text) & "', " & _
                "kar_jns = '" & cb1.SelectedValue & "', " & _
                "kar_sa1 = '" & Kutip(sa(0).Text) & "', " & _
                "kar_sa2 = '" & Kutip(sa(1).Text) & "', " & _
                "kar_sa3 = '" & Kutip(sa(2).Text) & "', " & _
                "kar_sa4 = '" & Kutip(sa(3).Text) & "', " & _
                "kar_sa5 = '" & Kutip(sa(4).Text) & "', " & _
                "kar_sa6 = '" & Kutip(sa(5).Text) & "', " & _
                "kar_sa7 = '" & Kutip(sa(6).Text) & "', " & _
                "kar_sa8 = '" & Kutip(sa(7).Text) & "', " & _
                "kar_jab = '" & Kutip(MYt(3).Text) & "', " & _
                "kar_unor = '" & Kutip(MYt(5).Text) & "', " & _
                "kar_gol = '" & Kutip(MYt(6).Text) & "', " & _
                "kar_updtby = '" & Pengguna(1) & "', " & _
                "kar_updtdt = '" & Format(Now, "yyyy-MM-dd") & "' " & _
                "WHERE kar_id = " & MYt(0).Text
        End If
        Eksekusi(MyQ)
    End Sub

    ''' <summary>
    ''' An 18-character NIP is looked up directly in dukpns; any other length opens frmBantu for a
    ''' search and disables this form while it is shown. The name comes from the database function
    ''' fullname, and the grade is shown as f followed by g in parentheses, such as "X (Y)".
    ''' </summary>
    Private Sub btnUr_Click(sender As Object, e As EventArgs) Handles btnUr.Click
        Dim tPNS As New DataTable
        Dim Myq As String = ""
        Try
            If Len(txtU1.Text) = 18 Then
                tPNS = New DataTable
                Myq = "SELECT a.pns_pnsnip as a,fullname(a.pns_glrdpn,a.pns_pnsnam,a.pns_glrblk) as b," & vbCrLf & _
                        "                        a.jab as c,a.pns_unitor as d,a.nminsduk as e,(SELECT x.nm_pkt from golru x WHERE x.kd_gol = a.pns_golru) as f," & vbCrLf & _
                        "                        nm_gol as g,pns_tmtgol as h FROM dukpns a WHERE a.pns_pnsnip = '" & Kutip(txtU1.Text) & "'"
                SetTabelPG(tPNS, Myq)
                If tPNS.Rows.Count > 0 Then
                    With tPNS
                        ' Items a, b, f and g are used without ToString, so a null value there
                        ' throws and the Catch ends the lookup with the fields only partly filled.
                        MYt(1).Text = .Rows(0).Item("a")
                        MYt(2).Text = .Rows(0).Item("b")
                        MYt(3).Text = .Rows(0).Item("c").ToString
                        MYt(5).Text = .Rows(0).Item("e").ToString
                        MYt(4).Text = .Rows(0).Item("d").ToString
                        MYt(6).Text = .Rows(0).Item("f") & " (" & .Rows(0).Item("g") & ")"
                        If IsDBNull(.Rows(0).Item("h")) = False Then
                            MYt(7).Text = .Rows(0).Item("h")
                        Else
                            MYt(7).Text = ""
                        End If
                    End With
                End If
                ' Refreshes the document checkboxes from the efile log for the NIP that was looked
                ' up.
                AmbilDataEfile()
            Else
                Jendela = "Fasilitasi"
                Cari = "01"
                frmBantu.Show()
                Me.Enabled = False
                txtU1.Focus()
            End If

        Catch ex As Exception
            tPNS = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' New cards can only be added while the proposal still has status "1"; y True makes the next
    ''' save insert.
    ''' </summary>
    Private Sub btnUt_Click(sender As Object, e As EventArgs) Handles btnUt.Click
        If statU.Text = "1" Then
            SetBtnDetil(False)
            LockDetil(False)
            KosongDetil()
            y = True
            txtU1.Focus()
        Else
            MsgBox("Maaf data sudah terkirim !")
        End If
    End Sub

    Private Sub btnUu_Click(sender As Object, e As EventArgs) Handles btnUu.Click
        If statU.Text = "1" Then
            SetBtnDetil(False)
            LockDetil(False)
            y = False
            txtU1.Focus()
        Else
            MsgBox("Maaf data sudah terkirim !")
        End If
    End Sub

    ''' <summary>
    ''' A card can only be saved after a lookup has filled the name. Each type then runs its own
    ''' check, and proses decides whether SimpanDetil runs.
    ''' </summary>
    Private Sub btnUs_Click(sender As Object, e As EventArgs) Handles btnUs.Click

        Dim proses As Boolean = False
        If txtU2.Text = "" Then
            MsgBox("Klik cari untuk menambahkan pegawai !", MsgBoxStyle.Information, "DATA KOSONG!")
            btnUr.Focus()
            Exit Sub
        End If
        Select Case cb1.Text
            Case "Usul Karis"
                ' The 15th character of the NIP decides the card type: "2" is refused for Karis
                ' here, and "1" is refused for Karsu below.
                If Mid(txtU1.Text, 15, 1) = "2" Then
                    MsgBox("Silahkan diusulkan Karsu!", MsgBoxStyle.Critical, "PILIH USUL KARSU")
                Else
                    tDbPNS = New DataTable
                    ' Takes the spouse row with the latest si_tglnik; a value in column 5
                    ' (si_karis) means a card is already on record, and column 2 gives the name
                    ' shown.
                    MyQ = "SELECT a.si_id,a.si_posisi,a.si_namasi,a.si_aktnik,a.si_tglnik,a.si_karis " & _
                        "FROM istri a " & _
                        "WHERE a.si_pnsnip = '" & Kutip(txtU1.Text) & "' " & _
                        "ORDER BY si_tglnik DESC"
                    SetTabelPG(tDbPNS, MyQ)
                    If tDbPNS.Rows.Count = 0 Then
                        MsgBox("Silahkan isi data keluarga (istri dan anak) dulu!", vbInformation, "DATA ISTRI TIDAK ADA")
                    Else
                        If Trim(tDbPNS.Rows(0).Item(5).ToString) <> "" Then
                            MsgBox("Nama istri :" & tDbPNS.Rows(0).Item(2).ToString & " telah memiliki karis", vbInformation, "NO KARIS: " & tDbPNS.Rows(0).Item(5).ToString)
                        Else
                            If MsgBox("Anda akan mengusulkan Karis a/n : " & tDbPNS.Rows(0).Item(2).ToString & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, tDbPNS.Rows(0).Item(2).ToString) = vbYes Then
                                proses = True
                            End If
                        End If
                    End If
                End If
            Case "Usul Karsu"
                If Mid(txtU1.Text, 15, 1) = "1" Then
                    MsgBox("Silahkan diusulkan Karis!", MsgBoxStyle.Critical, "PILIH USUL KARIS")
                Else
                    tDbPNS = New DataTable
                    MyQ = "SELECT a.si_id,a.si_posisi,a.si_namasi,a.si_aktnik,a.si_tglnik,a.si_karis " & _
                        "FROM istri a " & _
                        "WHERE a.si_pnsnip = '" & Kutip(txtU1.Text) & "' " & _
                        "ORDER BY si_tglnik DESC"
                    SetTabelPG(tDbPNS, MyQ)
                    If tDbPNS.Rows.Count = 0 Then
                        MsgBox("Silahkan isi data keluarga (suami dan anak) dulu!", vbInformation, "DATA SUAMI TIDAK ADA")
                    Else
                        If Trim(tDbPNS.Rows(0).Item(5).ToString) <> "" Then
                            MsgBox("Nama suami :" & tDbPNS.Rows(0).Item(2).ToString & " telah memiliki karsu", vbInformation, "NO KARSU: " & tDbPNS.Rows(0).Item(5).ToString)
                        Else
                            If MsgBox("Anda akan mengusulkan Karsu a/n : " & tDbPNS.Rows(0).Item(2).ToString & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, tDbPNS.Rows(0).Item(2).ToString) = vbYes Then
                                proses = True
                            End If
                        End If
                    End If
                End If
            ' Karpeg and Taspen read dbpns by NIP; an empty column 1 (pns_karpeg or pns_taspen) is
            ' the only case that sets proses.
            Case "Usul Karpeg"
                tDbPNS = New DataTable
                MyQ = "SELECT a.pns_pnsnam,a.pns_karpeg FROM dbpns a WHERE a.pns_pnsnip = '" & Kutip(txtU1.Text) & "'"
                SetTabelPG(tDbPNS, MyQ)
                If tDbPNS.Rows.Count = 0 Then
                    MsgBox("Data tidak ada, Cek pengetikan NIP", MsgBoxStyle.Information)
                ElseIf Trim(tDbPNS.Rows(0).Item(1).ToString) = "" Then
                    proses = True
                Else
                    MsgBox("Sudah memiliki Karpeg dengan Nomor: " & tDbPNS.Rows(0).Item(1).ToString, vbInformation, tDbPNS.Rows(0).Item(1).ToString)
                End If
            Case "Usul Taspen"
                tDbPNS = New DataTable
                MyQ = "SELECT a.pns_pnsnam,a.pns_taspen FROM dbpns a WHERE a.pns_pnsnip = '" & Kutip(txtU1.Text) & "'"
                SetTabelPG(tDbPNS, MyQ)
                If tDbPNS.Rows.Count = 0 Then
                    MsgBox("Data tidak ada, Cek pengetikan NIP", MsgBoxStyle.Information)
                ElseIf Trim(tDbPNS.Rows(0).Item(1).ToString) = "" Then
                    proses = True
                Else
                    MsgBox("Sudah memiliki Taspen dengan Nomor: " & tDbPNS.Rows(0).Item(1).ToString, vbInformation, tDbPNS.Rows(0).Item(1).ToString)
                End If
        End Select
        ' Any cb1 text that matches none of the four cases leaves proses False, so nothing is
        ' saved. After a save the cards are reloaded so the grid shows the new row.
        If proses Then
            SetBtnDetil(True)
            LockDetil(True)
            SimpanDetil(y)
            y = False
            LoadDetil()
        End If

    End Sub

    ''' <summary>
    ''' Cancelling a card edit returns to browse mode and reloads the stored values.
    ''' </summary>
    Private Sub btnUb_Click(sender As Object, e As EventArgs) Handles btnUb.Click
        SetBtnDetil(True)
        LockDetil(True)
        y = False
        LoadDetil()
        If tDetil.Rows.Count = 0 Then
            KosongDetil()
        End If
    End Sub

    ''' <summary>
    ''' Deletes only the current card, keyed by txtU0, and only while the proposal status is "1".
    ''' </summary>
    Private Sub btnUh_Click(sender As Object, e As EventArgs) Handles btnUh.Click
        If statU.Text = "1" Then
            If MsgBox("Usulan atas nama : " & txtU2.Text & " akan dihapus ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "KONVIRMASI PENGHAPUSAN") = vbYes Then
                Eksekusi("DELETE FROM mts_kartu WHERE kar_id = " & txtU0.Text)
            End If
        Else
            MsgBox("Maaf data sudah terkirim", MsgBoxStyle.Information)
        End If
        LoadDetil()
    End Sub

    ''' <summary>
    ''' Each change to a flag box, including when the binding moves to another card, copies the
    ''' flags into the checkboxes.
    ''' </summary>
    Private Sub sa0_TextChanged(sender As Object, e As EventArgs) Handles sa7.TextChanged, sa5.TextChanged,
        sa6.TextChanged, sa3.TextChanged, sa4.TextChanged, sa1.TextChanged, sa0.TextChanged, sa2.TextChanged
        CekFileIn()
    End Sub

    ''' <summary>
    ''' Atur first rebuilds the paths from the stored flags, then each non-empty path is joined to
    ''' xSource and opened, up to six documents.
    ''' </summary>
    Private Sub btnFile_Click(sender As Object, e As EventArgs) Handles btnFile.Click
        Atur()
        If eCPNS <> "" Then NavigateWebURL(xSource & eCPNS, "default")
        If ePNS <> "" Then NavigateWebURL(xSource & ePNS, "default")
        If ePrajab <> "" Then NavigateWebURL(xSource & ePrajab, "default")
        If eGol <> "" Then NavigateWebURL(xSource & eGol, "default")
        If eKonv <> "" Then NavigateWebURL(xSource & eKonv, "default")
        If eSPMT <> "" Then NavigateWebURL(xSource & eSPMT, "default")
    End Sub

    ''' <summary>
    ''' Gol is "14_" followed by the code KodeGol gives for txtU6, so a code "X" gives a file ending
    ''' "_14_X.pdf". Each path has the form "/" + first four NIP characters + "/" + NIP + "/" + NIP
    ''' + suffix, for example NIP 123456789012345678 with suffix _02 gives
    ''' /1234/123456789012345678/123456789012345678_02.pdf. Which flag maps to which suffix depends
    ''' on the type. Exceptions are ignored.
    ''' </summary>
    Private Sub Atur()
        Dim Gol As String = "14_" & KodeGol(txtU6.Text)
        Try
            If txtU2.Text = "" Then
                eCPNS = "" : ePNS = "" : ePrajab = "" : eKonv = "" : eSPMT = "" : eGol = ""
            Else
                Select Case cb1.Text
                    Case "Usul Karis", "Usul Karsu"
                        If sa(0).Text = "1" Then
                            myChk(0).Checked = True
                            eCPNS = "/" & Mid(txtU1.Text, 1, 4) & "/" & txtU1.Text & "/" & txtU1.Text & "_02.pdf"
                        Else
                            myChk(0).Checked = False
                            eCPNS = ""
                        End If
                        If sa(1).Text = "1" Then
                            myChk(1).Checked = True
                            ePNS = "/" & Mid(txtU1.Text, 1, 4) & "/" & txtU1.Text & "/" & txtU1.Text & "_03.pdf"
                        Else
                            myChk(1).Checked = False
                            ePNS = ""
                        End If
                        ePrajab = "" : eKonv = "" : eSPMT = "" : eGol = ""
                    Case "Usul Karpeg"
                        If sa(0).Text = "1" Then
                            myChk(0).Checked = True
                            eCPNS = "/" & Mid(txtU1.Text, 1, 4) & "/" & txtU1.Text & "/" & txtU1.Text & "_02.pdf"
                        Else
                            myChk(0).Checked = False
                            eCPNS = ""
                        End If
                        If sa(1).Text = "1" Then
                            myChk(1).Checked = True
                            ePNS = "/" & Mid(txtU1.Text, 1, 4) & "/" & txtU1.Text & "/" & txtU1.Text & "_03.pdf"
                        Else
                            myChk(1).Checked = False
                            ePNS = ""
                        End If
                        If sa(2).Text = "1" Then
                            myChk(2).Checked = True
                            ePrajab = "/" & Mid(txtU1.Text, 1, 4) & "/" & txtU1.Text & "/" & txtU1.Text & "_06.pdf"
                        Else
                            myChk(2).Checked = False
                            ePrajab = ""
                        End If
                        eKonv = "" : eSPMT = "" : eGol = ""
                    Case "Usul Taspen"
                        If sa(0).Text = "1" Then
                            myChk(0).Checked = True
                            eCPNS = "/" & Mid(txtU1.Text, 1, 4) & "/" & txtU1.Text & "/" & txtU1.Text & "_02.pdf"
                        Else
                            myChk(0).Checked = False
                            eCPNS = ""
                        End If
                        If sa(1).Text = "1" Then
                            myChk(1).Checked = True
                            eSPMT = "/" & Mid(txtU1.Text, 1, 4) & "/" & txtU1.Text & "/" & txtU1.Text & "_39.pdf"
                        Else
                            myChk(1).Checked = False
                            eSPMT = ""
                        End If
                        ePNS = "" : ePrajab = "" : eKonv = "" : eGol = ""
                    Case "Usul Satyalancana"
                        If sa(0).Text = "1" Then
                            myChk(0).Checked = True
                            eCPNS = "/" & Mid(txtU1.Text, 1, 4) & "/" & txtU1.Text & "/" & txtU1.Text & "_02.pdf"
                        Else
                            myChk(0).Checked = False
                            eCPNS = ""
                        End If
                        If sa(1).Text = "1" Then
                            myChk(1).Checked = True
                            eGol = "/" & Mid(txtU1.Text, 1, 4) & "/" & txtU1.Text & "/" & txtU1.Text & "_" & Gol & ".pdf"
                        Else
                            myChk(1).Checked = False
                            eGol = ""
                        End If
                        If sa(2).Text = "1" Then
                            myChk(2).Checked = True
                            eKonv = "/" & Mid(txtU1.Text, 1, 4) & "/" & txtU1.Text & "/" & txtU1.Text & "_38.pdf"
                        Else
                            myChk(2).Checked = False
                            eKonv = ""
                        End If
                        ePNS = "" : ePrajab = "" : eSPMT = ""
                End Select
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds the paths from efile_log_file rows (read with SetTabel and "dua"); each idjendok code
    ''' found sets its path, so repeated codes just rebuild the same string.
    ''' </summary>
    Private Sub CekEfile()
        Dim TxPNS As New DataTable
        Dim Gol As String = ""
        eCPNS = "" : ePNS = "" : ePrajab = "" : eKonv = "" : eSPMT = ""
        Gol = "14_" & KodeGol(txtU6.Text)
        Dim MyQ = "SELECT pns_pnsnip, idjendok FROM efile_log_file WHERE pns_pnsnip = '" & Kutip(txtU1.Text) & "'"
        SetTabel(TxPNS, MyQ, "dua")
        If TxPNS.Rows.Count <> 0 Then
            For n = 0 To TxPNS.Rows.Count - 1
                Select Case TxPNS.Rows(n).Item(1).ToString
                    Case "02" : eCPNS = "/" & Mid(txtU1.Text, 1, 4) & "/" & txtU1.Text & "/" & txtU1.Text & "_02.pdf"
                    Case "03" : ePNS = "/" & Mid(txtU1.Text, 1, 4) & "/" & txtU1.Text & "/" & txtU1.Text & "_03.pdf"
                    Case "06" : ePrajab = "/" & Mid(txtU1.Text, 1, 4) & "/" & txtU1.Text & "/" & txtU1.Text & "_06.pdf"
                    ' Gol starts with "14_", so it cannot equal any of the two-character codes
                    ' tested before it.
                    Case Gol : eGol = "/" & Mid(txtU1.Text, 1, 4) & "/" & txtU1.Text & "/" & txtU1.Text & "_" & Gol & ".pdf"
                    Case "38" : eKonv = "/" & Mid(txtU1.Text, 1, 4) & "/" & txtU1.Text & "/" & txtU1.Text & "_38.pdf"
                    Case "39" : eSPMT = "/" & Mid(txtU1.Text, 1, 4) & "/" & txtU1.Text & "/" & txtU1.Text & "_39.pdf"
                End Select
            Next
        End If
        TxPNS = Nothing
    End Sub

    ''' <summary>
    ''' txtKontrolEfile combines name and grade; its own TextChanged, and therefore AmbilDataEfile,
    ''' runs only when the combined text actually changes.
    ''' </summary>
    Private Sub txtU6_TextChanged(sender As Object, e As EventArgs) Handles txtU6.TextChanged
        txtKontrolEfile.Text = txtU2.Text + txtU6.Text
    End Sub

    ''' <summary>
    ''' Reads the efile log only while btnUt is disabled, which is edit mode; in browse mode the
    ''' checkboxes come from the stored flags through CekFileIn. After CekEfile, each checkbox for
    ''' the type is ticked when its path was found, and paths that do not apply to the type are
    ''' cleared.
    ''' </summary>
    Private Sub AmbilDataEfile()
        If txtU2.Text = "" Then
            eCPNS = "" : ePNS = "" : ePrajab = "" : eKonv = "" : eSPMT = "" : eGol = ""
        Else
            If btnUt.Enabled = False Then

                CekEfile()

                Select Case cb1.Text
                    Case "Usul Karis"
                        If eCPNS = "" Then myChk(0).Checked = False Else myChk(0).Checked = True
                        If ePNS = "" Then myChk(1).Checked = False Else myChk(1).Checked = True
                        ePrajab = "" : eKonv = "" : eSPMT = "" : eGol = ""
                    Case "Usul Karsu"
                        If eCPNS = "" Then myChk(0).Checked = False Else myChk(0).Checked = True
                        If ePNS = "" Then myChk(1).Checked = False Else myChk(1).Checked = True
                        ePrajab = "" : eKonv = "" : eSPMT = "" : eGol = ""
                    Case "Usul Karpeg"
                        If eCPNS = "" Then myChk(0).Checked = False Else myChk(0).Checked = True
                        If ePNS = "" Then myChk(1).Checked = False Else myChk(1).Checked = True
                        If ePrajab = "" Then myChk(2).Checked = False Else myChk(2).Checked = True
                        eKonv = "" : eSPMT = "" : eGol = ""
                    Case "Usul Taspen"
                        If eCPNS = "" Then myChk(0).Checked = False Else myChk(0).Checked = True
                        If eSPMT = "" Then myChk(1).Checked = False Else myChk(1).Checked = True
                        ePNS = "" : ePrajab = "" : eKonv = "" : eGol = ""
                    Case "Usul Satyalancana"
                        If eCPNS = "" Then myChk(0).Checked = False Else myChk(0).Checked = True
                        If eGol = "" Then myChk(1).Checked = False Else myChk(1).Checked = True
                        If eKonv = "" Then myChk(2).Checked = False Else myChk(2).Checked = True
                        ePNS = "" : ePrajab = "" : eSPMT = ""
                End Select

            End If
        End If
    End Sub

    Private Sub txtKontrolEfile_TextChanged(sender As Object, e As EventArgs) Handles txtKontrolEfile.TextChanged
        AmbilDataEfile()
    End Sub

    ''' <summary>
    ''' Unchecks and shows all eight boxes, then labels them for the selected type and hides the
    ''' unused ones. A type not listed here keeps the group caption and labels from the last listed
    ''' type.
    ''' </summary>
    Private Sub AturChek()
        For n = 0 To 7
            myChk(n).Checked = False
            myChk(n).Visible = True
        Next
        Select Case cb1.Text
            Case "Usul Karis"
                grpKartu.Visible = True
                grpKartu.Text = "Berkas Usul Karis"
                myChk(0).Text = "FC SK CPNS"
                myChk(1).Text = "FC SK PNS"
                myChk(2).Text = "Form. Laporan Perkawinan"
                myChk(3).Text = "Form. Laporan Penambahan Anak"
                myChk(4).Text = "FC Surat Nikah"
                myChk(5).Text = "FC Akta Kelahiran Anak"
                myChk(6).Text = "Foto BW (3x4) Istri 3 lbr"
                myChk(7).Text = "Foto BW (3x4) PNS 1 lbr"
            Case "Usul Karsu"
                grpKartu.Visible = True
                grpKartu.Text = "Berkas Usul Karsu"
                myChk(0).Text = "FC SK CPNS"
                myChk(1).Text = "FC SK PNS"
                myChk(2).Text = "Form. Laporan Perkawinan"
                myChk(3).Text = "Form. Laporan Penambahan Anak"
                myChk(4).Text = "FC Surat Nikah"
                myChk(5).Text = "FC Akta Kelahiran Anak"
                myChk(6).Text = "Foto BW (3x4) Suami 3 lbr"
                myChk(7).Text = "Foto BW (3x4) PNS 1 lbr"
            Case "Usul Karpeg"
                grpKartu.Visible = True
                grpKartu.Text = "Berkas Usul Karpeg"
                myChk(0).Text = "FC SK CPNS"
                myChk(1).Text = "FC SK PNS"
                myChk(2).Text = "FC STTPL Prajab"
                myChk(3).Text = "Foto BW (2x3) 3 lbr"
                myChk(4).Visible = False
                myChk(5).Visible = False
                myChk(6).Visible = False
                myChk(7).Visible = False
            Case "Usul Taspen"
                grpKartu.Visible = True
                grpKartu.Text = "Berkas Usul Taspen"
                myChk(0).Text = "FC SK CPNS"
                myChk(1).Text = "FC SPMT"
                myChk(2).Text = "FC Kartu Keluarga"
                myChk(3).Visible = False
                myChk(4).Visible = False
                myChk(5).Visible = False
                myChk(6).Visible = False
                myChk(7).Visible = False
        End Select
    End Sub

    ''' <summary>
    ''' Only "1" ticks a box; "0", an empty string or any other value unticks it.
    ''' </summary>
    Private Sub CekFileIn()
        If sa(0).Text = "1" Then myChk(0).Checked = True Else myChk(0).Checked = False
        If sa(1).Text = "1" Then myChk(1).Checked = True Else myChk(1).Checked = False
        If sa(2).Text = "1" Then myChk(2).Checked = True Else myChk(2).Checked = False
        If sa(3).Text = "1" Then myChk(3).Checked = True Else myChk(3).Checked = False
        If sa(4).Text = "1" Then myChk(4).Checked = True Else myChk(4).Checked = False
        If sa(5).Text = "1" Then myChk(5).Checked = True Else myChk(5).Checked = False
        If sa(6).Text = "1" Then myChk(6).Checked = True Else myChk(6).Checked = False
        If sa(7).Text = "1" Then myChk(7).Checked = True Else myChk(7).Checked = False
    End Sub

    ''' <summary>
    ''' Any checkbox change rewrites all eight flag boxes, "1" when ticked and "0" when not, so
    ''' SimpanDetil stores the checkbox state.
    ''' </summary>
    Private Sub Chk0_CheckedChanged(sender As Object, e As EventArgs) Handles Chk1.CheckedChanged, Chk0.CheckedChanged, Chk2.CheckedChanged, Chk3.CheckedChanged,
        Chk4.CheckedChanged, Chk5.CheckedChanged, Chk6.CheckedChanged, Chk7.CheckedChanged
        For n = 0 To 7
            If myChk(n).Checked Then
                sa(n).Text = "1"
            Else
                sa(n).Text = "0"
            End If
        Next
    End Sub

    ''' <summary>
    ''' Filters on the year alias h and shows how many grid rows remain. Setting cb0.Text in Load
    ''' can fire this handler before LoadUsul has created tUsul; the Catch absorbs that and any
    ''' other error.
    ''' </summary>
    Private Sub cb0_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb0.SelectedIndexChanged
        Try
            If tUsul.Rows.Count <> 0 Then
                If cb0.Text <> "" Then
                    sUsul.Filter = "h = '" & cb0.Text & "'"
                Else
                    sUsul.Filter = ""
                End If
                lblJml.Text = "Jumlah usulan: " & grdUsul.RowCount
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Colour feedback for lblNew: black on press, red on hover, light steel blue on leave.
    ''' </summary>
    Private Sub lblNew_MouseDown(sender As Object, e As MouseEventArgs) Handles lblNew.MouseDown
        lblNew.ForeColor = Color.Black
    End Sub

    Private Sub lblNew_MouseMove(sender As Object, e As EventArgs) Handles lblNew.MouseMove
        lblNew.ForeColor = Color.Red
    End Sub

    Private Sub lblNew_MouseLeave(sender As Object, e As EventArgs) Handles lblNew.MouseLeave
        lblNew.ForeColor = Color.LightSteelBlue
    End Sub

    ''' <summary>
    ''' The arrays must be built first, because LoadUsul reaches setBindingDet and LockDetil indexes
    ''' MYt. cb1 gets its type list after LoadUsul; its ValueMember "a" gives the type id that
    ''' SimpanUsul and SimpanDetil write. Jendela is also set by btnUr before opening frmBantu.
    ''' </summary>
    Private Sub frm14_Fasilitasi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MYt = New TextBox() {txtU0, txtU1, txtU2, txtU3, txtU4, txtU5, txtU6, txtU7}
        sa = New TextBox() {sa0, sa1, sa2, sa3, sa4, sa5, sa6, sa7}
        myChk = New CheckBox() {Chk0, Chk1, Chk2, Chk3, Chk4, Chk5, Chk6, Chk7}
        ' With ThSekarang equal to N, the year list is N-4 through N+1, six entries, and N is
        ' preselected.
        For n = ThSekarang - 4 To ThSekarang + 1
            cb0.Items.Add(n.ToString)
        Next
        cb0.Text = ThSekarang.ToString
        LoadUsul()
        SetBtnUsul(True)
        SetBtnDetil(True)
        LockUsul(True)
        LockDetil(True)
        Dim tSrJen = New DataTable
        SetTabelPG(tSrJen, "SELECT refusul_id as a, refusul_name as b " & _
                   "FROM mts_refusul " & _
                   "WHERE refusul_kel = '3' AND " & _
                   "(refusul_id = '072' OR refusul_id = '073' OR refusul_id = '074' OR " & _
                   "refusul_id = '075') " & _
                   "ORDER BY refusul_id")
        cb1.DataSource = tSrJen
        cb1.ValueMember = "a"
        cb1.DisplayMember = "b"
        Jendela = "Fasilitasi"
    End Sub

    ''' <summary>
    ''' txt0 is bound to the proposal id, so moving to another proposal reloads its cards.
    ''' </summary>
    Private Sub txt0_TextChanged(sender As Object, e As EventArgs) Handles txt0.TextChanged
        LoadDetil()
    End Sub

    ''' <summary>
    ''' A change of proposal type relabels the document checkboxes.
    ''' </summary>
    Private Sub cb1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb1.SelectedIndexChanged
        AturChek()
    End Sub

    Private Sub PicX_MouseMove(sender As Object, e As MouseEventArgs) Handles PicX.MouseMove

    End Sub
End Class
