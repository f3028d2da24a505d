''' <summary>
''' Manages retirement proposals on two levels: a list of proposal headers (mts_usul rows whose type
''' id starts with 09) and, for the selected header, its per-employee detail rows in mts_pensiun.
''' Moving to another header changes txt0 through data binding, which reloads the details, and the
''' detail's name field in turn loads the photo, spouse and child grids. Each level has a
''' browse/edit toggle, the SetBtn and Lock pairs, and an add-or-update flag, x for headers and y
''' for details, which the matching Simpan method reads on save. Headers start at status 1, when
''' they and their details may be edited or deleted; sending sets status 2 on both tables, and only
''' then can the proof be printed. The window is dragged by pTop and returns to frm0_menu through
''' PicX.
''' </summary>
Public Class frm22_Pensiun
    Dim RM As Resources.ResourceManager
    ''' <summary>
    ''' Compared in pTop_MouseMove; dragging is skipped while this reads Maximized.
    ''' </summary>
    Dim m_WindowState As FormWindowState = FormWindowState.Normal
    ''' <summary>
    ''' Drag state: set on pTop mouse-down, refreshed on each move, held in screen coordinates.
    ''' </summary>
    Dim m_MousePressed As Boolean
    Dim m_OldX As Integer
    Dim m_OldY As Integer
    ''' <summary>
    ''' Header table and its binding source. LoadUsul replaces both, so any Filter set on sUsul is
    ''' lost and callers set the year filter again afterwards.
    ''' </summary>
    Dim tUsul As DataTable
    Dim sUsul As BindingSource
    ''' <summary>
    ''' Detail rows of the current header, rebuilt by LoadDetil whenever txt0 changes.
    ''' </summary>
    Dim tDetil As DataTable
    Dim sDetil As BindingSource
    Dim tIstri As DataTable
    Dim tAnak As DataTable
    ''' <summary>
    ''' Evaluated at construction from Pengguna(0) and recomputed in Load. Used as a LIKE prefix on
    ''' usul_idunitor for users for whom CekOtoritas returns False for 020801.
    ''' </summary>
    Dim unit As String = xUnitInduk(Pengguna(0).ToString)
    Dim sa(8) As TextBox
    ''' <summary>
    ''' Filled in Load with txtU0 to txtU24, so MYt(i) is txtU i. The detail methods index it, so it
    ''' must be set before LoadUsul runs.
    ''' </summary>
    Dim MYt() As TextBox
    ''' <summary>
    ''' Colours handed to BtnWarna: ax for most header buttons and for the detail search and print
    ''' buttons, ay for the rest, and bx always as the second colour.
    ''' </summary>
    Dim ax As Color = Color.Orange
    Dim ay As Color = Color.Chartreuse
    Dim bx As Color = Color.WhiteSmoke
    ''' <summary>
    ''' x is True while a new header is being added (BtnT) and False for an edit, and SimpanUsul(x)
    ''' picks INSERT or UPDATE from it; y does the same for details through SimpanDetil.
    ''' </summary>
    Dim x As Boolean = False
    Dim y As Boolean = False
    Dim MyQ As String
    Dim FixFoto As Boolean
    Dim picCopy As Image
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' ORs class-style bit &H200 into the base window parameters before the window is
            ' created; the other bits stay as the base form set them.
            cp.ClassStyle = cp.ClassStyle Or &H200
            Return cp
        End Get
    End Property
    ''' <summary>
    ''' Converting through PointToScreen keeps the coordinates in screen space, so moving the form
    ''' does not shift the reference point between events.
    ''' </summary>
    Private Sub pTop_MouseDown(sender As Object, e As MouseEventArgs) Handles pTop.MouseDown
        ' Record the current mouse position when the
        ' mouse button is pressed. 
        m_OldX = Me.PointToScreen(e.Location).X
        m_OldY = Me.PointToScreen(e.Location).Y
        m_MousePressed = True
    End Sub
    Private Sub pTop_MouseMove(sender As Object, e As MouseEventArgs) Handles pTop.MouseMove

        ' And evaluates both sides; moves are ignored unless the button went down on pTop.
        If m_MousePressed And m_WindowState <> FormWindowState.Maximized Then
            ' Calculate the distance the mouse pointer has 
            'been moved.
            Dim dx As Integer = Me.PointToScreen(e.Location).X - m_OldX
            Dim dy As Integer = Me.PointToScreen(e.Location).Y - m_OldY

            ' Move the form by this amount.
            Me.Location = New Point(Me.Location.X + dx, Me.Location.Y + dy)

            ' Record the current mouse position 
            'for the next move event.
            m_OldX = Me.PointToScreen(e.Location).X
            m_OldY = Me.PointToScreen(e.Location).Y
        End If

    End Sub
    Private Sub ptop_MouseUp(sender As Object, e As MouseEventArgs) Handles pTop.MouseUp
        ' Stop tracking mouse movement.
        m_MousePressed = False

    End Sub
    ''' <summary>
    ''' The three arrow handlers give PicX its pressed, hover and normal pictures. The old image is
    ''' disposed before it is replaced, and a new ResourceManager is built on every event.
    ''' </summary>
    Private Sub PicX_MouseDown(sender As Object, e As MouseEventArgs) Handles PicX.MouseDown
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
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
    ''' <summary>
    ''' Clears Jendela, makes the main menu form visible and usable again, closes this one, and then
    ''' gives focus to the menu.
    ''' </summary>
    Private Sub PicX_Click(sender As Object, e As EventArgs) Handles PicX.Click
        Jendela = ""
        frm0_menu.Visible = True
        frm0_menu.Enabled = True
        Me.Close()
        frm0_menu.Focus()
    End Sub
    ''' <summary>
    ''' Filters only when the header table has rows. The filter matches column h, the creation year
    ''' from LoadUsul's query, against the chosen text, so choosing a year shows only the headers
    ''' created that year; an empty choice removes the filter. Any exception, such as tUsul not yet
    ''' loaded, leaves the count label without a number.
    ''' </summary>
    Private Sub cbTh_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTh.SelectedIndexChanged
        Try
            If tUsul.Rows.Count <> 0 Then
                If cbTh.Text <> "" Then
                    sUsul.Filter = "h = '" & cbTh.Text & "'"
                Else : sUsul.Filter = ""
                End If
                lblJml.Text = "Jumlah usulan: " & grdUsul.RowCount
            End If
        Catch ex As Exception
            lblJml.Text = "Jumlah usulan: "
        End Try

    End Sub

    ''' <summary>
    ''' True is browse mode: add, edit, delete, print and send are on while save and cancel are off.
    ''' False inverts this for editing.
    ''' </summary>
    Private Sub SetBtnUsul(Aktive As Boolean)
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
    ''' Read-only also enables the grid, so the current header cannot be changed while its fields
    ''' are being edited.
    ''' </summary>
    Private Sub LockUsul(rOnly As Boolean)
        txt1.ReadOnly = rOnly
        dt0.Enabled = Not rOnly
        grdUsul.Enabled = rOnly
        cb0.Enabled = Not rOnly
    End Sub

    Private Sub KosongUsul()
        txt1.Text = ""
        cb0.Text = ""
        dt0.Value = Now()
    End Sub

    ''' <summary>
    ''' Users who pass CekOtoritas for 020801 see every pension-type header (type id LIKE '09%');
    ''' others see only those whose usul_idunitor starts with unit. Rows are ordered by status, then
    ''' by newest SK date.
    ''' </summary>
    Public Sub LoadUsul()
        Dim Myq As String
        If CekOtoritas(Pengguna(1), "020801") = True Then
            Myq = "SELECT usul_id,usul_nosk,usul_tglsk,refusul_name,stat_nam, usul_jml,usul_idjenis, " &
           "extract(year from creadt) as h, usul_stat, usul_unitor, usul_idunitor " &
           "from mts_usul a, mts_refusul b, mts_stat x " &
            "WHERE a.usul_idjenis = b.refusul_id And a.usul_stat = x.stat_id " &
           "AND usul_idjenis LIKE '09%' order by usul_stat, usul_tglsk DESC"
        Else : Myq = "SELECT usul_id,usul_nosk,usul_tglsk,refusul_name,stat_nam, usul_jml,usul_idjenis, " &
          "extract(year from creadt) as h, usul_stat, usul_unitor, usul_idunitor " &
          "from mts_usul a, mts_refusul b, mts_stat x " &
           "WHERE a.usul_idjenis = b.refusul_id And a.usul_stat = x.stat_id " &
          "AND usul_idjenis LIKE '09%' AND a.usul_idunitor LIKE '" & unit & "%' order by usul_stat, usul_tglsk DESC"
        End If
        tUsul = New DataTable
        SetTabel(tUsul, Myq, "sebelas")

        ' With rows, a fresh BindingSource is bound and the details are loaded. With no rows,
        ' bindings are removed only if a binding source already exists, and the header fields are
        ' cleared.
        If tUsul.Rows.Count <> 0 Then
            sUsul = New BindingSource
            setBinding(True)
            LoadDetil()
        ElseIf sUsul IsNot Nothing Then
            setBinding(False) : txt0.Text = "" : statU.Text = "" : KosongUsul()
        End If
    End Sub
    ''' <summary>
    ''' Selects the cb0 entry whose value equals column g of the current grid row; grdUsul needs a
    ''' current row.
    ''' </summary>
    Public Sub setCmbU()
        Dim i As Integer
        i = grdUsul.CurrentRow.Index
        cb0.SelectedValue = grdUsul.Item("g", i).Value

    End Sub
    ''' <summary>
    ''' False detaches txt0, txt1, statU and cb0 and empties sUsul. True rebinds every header
    ''' control, including dt0, to sUsul and applies the Usul grid layout. Clearing first avoids
    ''' adding a second binding to the same property, which Windows Forms rejects.
    ''' </summary>
    Private Sub setBinding(Nyambung As Boolean)
        If Nyambung = False Then
            txt0.DataBindings.Clear()
            txt1.DataBindings.Clear()
            statU.DataBindings.Clear()
            cb0.DataBindings.Clear()

            sUsul.DataSource = Nothing
            Exit Sub
        End If

        txt0.DataBindings.Clear()
        txt1.DataBindings.Clear()
        statU.DataBindings.Clear()
        dt0.DataBindings.Clear()
        cb0.DataBindings.Clear()
        sUsul.DataSource = tUsul
        grdUsul.DataSource = sUsul
        ' Formatting is enabled on each binding, and the columns are addressed by the letter names
        ' a, b, i, c and d.
        txt0.DataBindings.Add(New Binding("Text", sUsul, "a", True))
        txt1.DataBindings.Add(New Binding("Text", sUsul, "b", True))
        statU.DataBindings.Add(New Binding("Text", sUsul, "i", True))
        dt0.DataBindings.Add(New Binding("Value", sUsul, "c", True))
        cb0.DataBindings.Add(New Binding("Text", sUsul, "d", True))

        MyHeader(grdUsul, "Usul")

    End Sub
    Public Sub SimpanUsul(Tmb As Boolean)

        Dim MyQ = ""
        Dim usrkode = InsDuk(Pengguna(4))
        If Tmb = True Then
            MyQ = "INSERT INTO mts_usul (usul_nosk,usul_tglsk,usul_idjenis,usul_stat,creaby,creadt,usul_idunitor,usul_unitor) VALUES (@p0,'" &
                   Format(DateValue(dt0.Value), "yyyy-MM-dd") & "','" & cb0.SelectedValue & "',1,'" & Pengguna(1) & "','" & Format(Now(), "yyyy-MM-dd") & "','" & Pengguna(4) & "','" & usrkode & "')"

        Else : MyQ = "UPDATE mts_usul SET usul_nosk = @p0, " &
                       "usul_tglsk = '" & Format(dt0.Value, "yyyy-MM-dd") &
                       "', usul_idjenis = '" & cb0.SelectedValue & "', " &
                       "usul_stat = 1, " &
                       "updtby = '" & Pengguna(1) & "', " &
                       "updtdt = '" & Format(Now(), "yyyy-MM-dd") & "' " &
                       "WHERE usul_id = " & txt0.Text
            ' On update, every detail row of this header is also returned to status 1, and this
            ' runs before the header itself is written.
            Eksekusi("UPDATE mts_pensiun SET pen_stat = 1 WHERE pen_id_mts = " & txt0.Text)
        End If
        Eksekusi(MyQ, txt1.Text)
    End Sub

    ''' <summary>
    ''' Enters add mode with blank fields; x = True, so BtnS inserts.
    ''' </summary>
    Private Sub BtnT_Click(sender As Object, e As EventArgs) Handles BtnT.Click
        SetBtnUsul(False)
        LockUsul(False)
        KosongUsul()
        x = True
        txt1.Focus()
    End Sub

    ''' <summary>
    ''' Edit mode keeps the bound values; x = False, so BtnS updates the row whose id is in txt0.
    ''' </summary>
    Private Sub BtnU_Click(sender As Object, e As EventArgs) Handles BtnU.Click
        SetBtnUsul(False)
        LockUsul(False)
        x = False
        txt1.Focus()
    End Sub

    ''' <summary>
    ''' Saving needs a nomor in txt1. After saving, LoadUsul builds a new binding source, so the
    ''' year filter from cbTh is set again.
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
            sUsul.Filter = "h = '" & cbTh.Text & "'"
        End If

    End Sub

    ''' <summary>
    ''' Cancel discards the edits by reloading from the database rather than restoring the controls.
    ''' </summary>
    Private Sub BtnB_Click(sender As Object, e As EventArgs) Handles BtnB.Click
        SetBtnUsul(True)
        LockUsul(True)
        x = False
        LoadUsul()
        If sUsul IsNot Nothing Then sUsul.Filter = "h = '" & cbTh.Text & "'"
    End Sub

    ''' <summary>
    ''' Only status 1 headers can be deleted, and only after a Yes answer; an empty status means no
    ''' header is selected. The list is reloaded in every case.
    ''' </summary>
    Private Sub BtnH_Click(sender As Object, e As EventArgs) Handles BtnH.Click
        'Konvirmasi Penghapusan
        If statU.Text = "1" Then
            If MsgBox("Konvirmasi data : " & txt1.Text & " akan dihapus ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "KONVIRMASI PENGHAPUSAN") = vbYes Then
                Eksekusi("DELETE FROM mts_usul WHERE usul_id = " & txt0.Text)
                sUsul.Filter = "h = '" & cbTh.Text & "'"
            End If
        ElseIf statU.Text = "" Then
            MsgBox("Data tidak ada")
        Else
            MsgBox("Maaf data yang sudah terkirim tidak dapat dihapus")
        End If
        LoadUsul()
    End Sub

    ''' <summary>
    ''' Fires when the binding moves to another header, since txt0 is bound to its id, which keeps
    ''' the detail grid in step with the current header.
    ''' </summary>
    Private Sub txt0_TextChanged(sender As Object, e As EventArgs) Handles txt0.TextChanged
        LoadDetil()
    End Sub

    ''' <summary>
    ''' Sending needs status 1 and at least one detail row. For a user whose Pengguna(4) is longer
    ''' than three characters and starts with 401, such as 40105, only a notice is shown and nothing
    ''' changes. Otherwise, including 401 alone, the header and its details are set to status 2. The
    ''' list is reloaded afterwards.
    ''' </summary>
    Private Sub BtnK_Click(sender As Object, e As EventArgs) Handles BtnK.Click
        If statU.Text = "1" And tDetil.Rows.Count <> 0 Then
            If MsgBox("Konvirmasi data : " & txt1.Text & " akan dikirim ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "KONVIRMASI PENGIRIMAN") = vbYes Then
                If Len(Pengguna(4).ToString) > 3 And Mid(Pengguna(4).ToString, 1, 3) = "401" Then
                    MsgBox("Usulan telah tersimpan, pengiriman melalui Dinas Pendidikan dan Kebudayaan !", MsgBoxStyle.Information, "Kirim Usulan ke Dinas Pendidikan dan Kebudayaan!")
                Else
                    Eksekusi("UPDATE mts_usul SET usul_stat = 2 WHERE usul_id = " & txt0.Text)
                    Eksekusi("UPDATE mts_pensiun SET pen_stat = 2 WHERE pen_id_mts = " & txt0.Text)
                End If
            End If
        Else
            MsgBox("Maaf data sudah terkirim/silahkan isi detail usulan")
        End If
        LoadUsul()
    End Sub

    Private Sub BtnC_Click(sender As Object, e As EventArgs) Handles BtnC.Click
        ' Printing the proof is offered only once the header is sent (status 2) and has details.
        ' The id comes from column k of the current header. Column 2 of the first detail row and
        ' the detail count go to Pracetak; then this form hides and frmProofUsul is shown, with
        ' Jendela set to Pensiun.
        If statU.Text = "2" And tDetil.Rows.Count <> 0 Then
            Dim idUsul As String

            idUsul = CType(sUsul.Current, DataRowView)("k").ToString

            Pracetak(tDetil.Rows(0)(2).ToString, tDetil.Rows.Count, idUsul, cb0.Text, txt1.Text, dt0.Value)
            Jendela = "Pensiun"
            Me.Hide()
            frmProofUsul.Show()
        Else
            MsgBox("Maaf data belum dikirim/sudah diproses !")
        End If

    End Sub
    Private Sub CariPns()
        Dim xTbl As New DataTable
        Dim xMyQ As String = ""

        Try
            ' Only an 18-character NIP is looked up; any other length shows a message and puts
            ' focus back on txtU1.
            If Len(txtU1.Text) = 18 Then
                xTbl = New DataTable
                xMyQ = "SELECT a.pns_pnsnip,a.pns_glrdpn,a.pns_pnsnam,a.pns_glrblk,b.lhr_namkab," &
                         "a.pns_tgllhrdt,a.pns_namjab,d.nminsduk,e.nm_pkt,e.nm_gol,a.pns_thnker,a.pns_blnker,z.nm_penddk,z.dik_thnlls,a.pns_tmtcpn," &
                         "a.pns_alamat,f.lok_nmkel,f.lok_nmkec,f.lok_nmkab,f.lok_nmprop,a.pns_tmtgol,g.pns,a.pns_unitor,a.pns_jabfun,a.pns_kodesl " &
                         "FROM dbpns a,kablahir b,refunkerdetil d,golru e,lokasi f,tabelgaji g, " &
                         "(select w.kd_tktdik,w.nm_penddk,v.dik_thnlls,v.dik_pnsnip from rwpendik v, penddk w where w.kd_penddk = v.dik_dikkod) z " &
                         "WHERE a.pns_temlhr = b.lhr_kodkab AND a.pns_unitor = d.kdunker " &
                         "AND a.pns_golru = e.kd_gol AND a.pns_kodalm = f.lok_nokel AND z.dik_pnsnip = a.pns_pnsnip AND z.kd_tktdik = a.pns_tktdik " &
                         "AND a.pns_golru = g.gol AND a.pns_thnker = g.mk AND g.tahun = '" & ThGaji & "' AND a.pns_pnsnip = @p0"

                ' The NIP is passed as @p0. The salary column comes from tabelgaji, matched on
                ' grade, working years and year ThGaji. The inner joins drop an employee who has
                ' no matching birthplace, unit, grade, address, education or salary row.
                SetTabelPG(xTbl, xMyQ, txtU1.Text)
                ' Filling MYt(2), MYt(21) and MYt(23) fires their TextChanged handlers, which load
                ' family data, fill the superior's fields and compute the retirement date. dtU2 is
                ' set before MYt(23), so that calculation uses the new birth date.
                If xTbl.Rows.Count > 0 Then
                    With xTbl
                        MYt(1).Text = .Rows(0)(0) 'nip
                        MYt(2).Text = FullName(.Rows(0)(1), .Rows(0)(2), .Rows(0)(3))
                        MYt(3).Text = .Rows(0)(4).ToString 'tempat lahir
                        dtU2.Value = DateValue(.Rows(0)(5)) 'tgl lahir
                        MYt(4).Text = .Rows(0)(6).ToString 'jabatan
                        MYt(16).Text = .Rows(0)(7).ToString 'unit kerja
                        MYt(5).Text = .Rows(0)(8) & " (" & .Rows(0)(9) & ")" 'pangkat
                        MYt(6).Text = .Rows(0)(21).ToString 'gapok
                        MYt(7).Text = Desimal(.Rows(0)(10)) 'thkerja
                        MYt(8).Text = Desimal(.Rows(0)(11)) 'blnkerja
                        MYt(11).Text = "0" 'spn mkth 
                        MYt(12).Text = "0" 'spn mkbl
                        MYt(13).Text = .Rows(0)(12) & ", tahun " & .Rows(0)(13) 'pendidikan awal
                        MYt(14).Text = .Rows(0)(15) & ", " & (.Rows(0)(16)) & " Kec. " & .Rows(0)(17) & " Kab. " & .Rows(0)(18) & " Prov. " & .Rows(0)(19) 'Alamat skrg
                        dtU0.Value = DateValue(.Rows(0)(14)) 'cpns
                        MYt(21).Text = .Rows(0)(22) 'unitor
                        MYt(22).Text = .Rows(0)(23).ToString 'jabfun
                        MYt(23).Text = .Rows(0)(24).ToString 'kodesl
                    End With
                Else
                    MsgBox("Data tidak ada, Cek pengetikan NIP dan isian alamat PNS pada data lainnya", MsgBoxStyle.Information)
                End If

            Else
                MsgBox("Masukkan NIP/Jumlah Digit NIP salah!!!", MsgBoxStyle.Information)
                txtU1.Focus()
            End If
        Catch ex As Exception
            ' Any failure while filling the fields is swallowed, and fields already set keep their
            ' values.
            xTbl = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Runs only in add/edit mode (btnUt disabled), so moving through rows does not recompute. The
    ''' age limit goes into MYt(24). It is 60 when MYt(23) starts with 2. For 99 with a MYt(22)
    ''' value, it is jbf_usipen from jabfun when that is non-empty, else 58. It is 58 in every other
    ''' case.
    ''' </summary>
    Private Sub txtU23_TextChanged(sender As Object, e As EventArgs) Handles txtU23.TextChanged
        If btnUt.Enabled = False Then
            If Mid(MYt(23).Text, 1, 1) = "2" Then
                MYt(24).Text = "60"
            ElseIf MYt(23).Text = "99" And MYt(22).Text <> "" Then
                Dim xTbl = New DataTable
                SetTabel(xTbl, "select jbf_usipen,jbf_kodjab from jabfun where jbf_kodjab = '" & MYt(22).Text & "'", "dua")
                If xTbl.Rows.Count <> 0 Then
                    If xTbl.Rows(0)(0).ToString <> "" Then
                        MYt(24).Text = xTbl.Rows(0)(0).ToString
                    Else
                        MYt(24).Text = "58"
                    End If
                Else
                    MYt(24).Text = "58"
                End If
                xTbl = Nothing
            Else
                MYt(24).Text = "58"
            End If
            ' The date is the first day of the month after the birthday at that age. Born on the
            ' 15th of March with limit 58, this gives the 15th of March 58 years later, then the
            ' 15th of April, then 14 days back to the 1st of April. dt and dtFix take formatted
            ' strings that are converted back to Date.
            Dim i As Integer = Int(MYt(24).Text)
            Dim dt, dtFix As Date
            dt = Format(DateAdd("yyyy", i, DateValue(dtU2.Value)), "yyyy-MM-dd")
            dtFix = Format(DateAdd("M", 1, dt), "yyyy-MM-dd")
            dtU1.Value = DateValue(DateAdd("d", -(DatePart(DateInterval.Day, dtFix) - 1), dtFix))
        End If

    End Sub

    ''' <summary>
    ''' Loads spouse rows flagged si_pen = '1' for the NIP, ordered by position. The grid is emptied
    ''' first and is configured only when rows exist.
    ''' </summary>
    Private Sub LoadIstri(ByVal xNp As String)
        Dim MyQ As String = ""
        MyQ = "SELECT a.si_namasi,a.si_tgllhr,a.si_tglnik,a.si_posisi FROM istri a " &
              "WHERE a.si_pnsnip = '" & SaveSQL(xNp) & "' AND a.si_pen = '1' ORDER BY a.si_posisi"

        tIstri = New DataTable
        SetTabel(tIstri, MyQ, "lima")
        grdIstri.DataSource = Nothing
        grdIstri.Rows.Clear()
        If tIstri.Rows.Count <> 0 Then
            With grdIstri
                .DataSource = tIstri
                .Columns(0).HeaderText = "Nama"
                .Columns(0).Width = 180
                .Columns(1).HeaderText = "Tgl Lahir"
                .Columns(1).Width = 70
                .Columns(2).HeaderText = "Tgl Kawin"
                .Columns(2).Width = 70
                .Columns(3).HeaderText = "Suami/ istri ke"
                .Columns(3).Width = 80
                .Columns(4).Visible = False
                GridColor(grdIstri, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
            End With
        End If
    End Sub

    Private Sub LoadAnak(ByVal xNp As String)
        Dim MyQ As String = ""
        MyQ = "select a.ank_anknam as a,a.ank_tgllhr as b,a.nama_stat as c,b.si_namasi as d FROM " &
                     "(select z.ank_pnsnip,z.ank_istri,z.ank_anknam,z.ank_tgllhr,y.nama_stat from anak z, anak_stat y" &
                     " where z.ank_status = y.id_stat and z.ank_pen = '1' and ank_pnsnip = @p0) a LEFT JOIN" &
                     " (select si_pnsnip,si_namasi,si_posisi from istri where si_pnsnip = @p0 order by si_posisi) b ON a.ank_istri = b.si_posisi order by ank_tgllhr"
        tAnak = New DataTable
        grdAnak.DataSource = Nothing
        grdAnak.Rows.Clear()
        SetTabelPG(tAnak, MyQ, xNp)
        If tAnak.Rows.Count <> 0 Then
            With grdAnak
                .DataSource = tAnak
                .Columns(0).HeaderText = "Nama"
                .Columns(0).Width = 250
                .Columns(1).HeaderText = "Tgl Lahir"
                .Columns(1).Width = 70
                .Columns(2).HeaderText = "Status"
                .Columns(2).Width = 80
                .Columns(3).HeaderText = "Nama Ayah / Ibu"
                .Columns(3).Width = 220
                GridColor(grdAnak, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
            End With
        End If
    End Sub

    ''' <summary>
    ''' Loads the detail rows of the header whose id is in txt0, with their status names. With rows,
    ''' the bindings are rebuilt; without, the grid, the bindings and all detail fields are cleared,
    ''' along with the family grids and the photo.
    ''' </summary>
    Private Sub LoadDetil()
        tDetil = New DataTable
        Dim Myq As String = "SELECT a.pen_id,a.pen_nip,a.pen_nama,a.pen_ttl,a.pen_jabatan,a.pen_gol,a.pen_gapok,a.pen_golmkth,a.pen_golmkbl," &
                            "a.pen_penmkth,a.pen_penmkbl,a.pen_spnmkth,a.pen_spnmkbl,a.pen_pendikawal,a.pen_alamatx,a.pen_alamaty," &
                            "a.pen_unitor,a.pen_atnip,a.pen_atnam,a.pen_atjab,a.pen_stat,b.stat_nam,a.pen_tmtcp,a.pen_bup,a.pen_tgllhr,a.pen_tmtpen " &
                            "FROM mts_pensiun a, mts_stat b WHERE a.pen_stat = b.stat_id AND pen_id_mts = " & txt0.Text & " ORDER BY pen_id"
        SetTabel(tDetil, Myq, "25")
        If tDetil.Rows.Count <> 0 Then
            sDetil = New BindingSource
            setBindingDet(True)
        Else
            grdDetil.DataSource = Nothing
            grdDetil.Rows.Clear()
            sDetil = New BindingSource
            setBindingDet(False)
            KosongDetil()
        End If
    End Sub

    ''' <summary>
    ''' Unbinds all 25 MYt boxes and the three pickers first, so rebinding never stacks. Columns are
    ''' named by two digits; txtU21 to txtU23 stay unbound, txtU24 takes 23, and the pickers take
    ''' 22, 25 and 24.
    ''' </summary>
    Private Sub setBindingDet(Nyambung As Boolean)
        Dim i As Integer
        For i = 0 To 24
            MYt(i).DataBindings.Clear()
        Next
        dtU0.DataBindings.Clear()
        dtU1.DataBindings.Clear()
        dtU2.DataBindings.Clear()

        If Nyambung = True Then
            sDetil.DataSource = tDetil
            grdDetil.DataSource = sDetil

            txtU0.DataBindings.Add(New Binding("Text", sDetil, "00", True))
            txtU1.DataBindings.Add(New Binding("Text", sDetil, "01", True))
            txtU2.DataBindings.Add(New Binding("Text", sDetil, "02", True))
            txtU3.DataBindings.Add(New Binding("Text", sDetil, "03", True))
            txtU4.DataBindings.Add(New Binding("Text", sDetil, "04", True))
            txtU5.DataBindings.Add(New Binding("Text", sDetil, "05", True))
            txtU6.DataBindings.Add(New Binding("Text", sDetil, "06", True))
            txtU7.DataBindings.Add(New Binding("Text", sDetil, "07", True))
            txtU8.DataBindings.Add(New Binding("Text", sDetil, "08", True))

            txtU9.DataBindings.Add(New Binding("Text", sDetil, "09", True))
            txtU10.DataBindings.Add(New Binding("Text", sDetil, "10", True))
            txtU11.DataBindings.Add(New Binding("Text", sDetil, "11", True))
            txtU12.DataBindings.Add(New Binding("Text", sDetil, "12", True))
            txtU13.DataBindings.Add(New Binding("Text", sDetil, "13", True))
            txtU14.DataBindings.Add(New Binding("Text", sDetil, "14", True))
            txtU15.DataBindings.Add(New Binding("Text", sDetil, "15", True))
            txtU16.DataBindings.Add(New Binding("Text", sDetil, "16", True))
            txtU17.DataBindings.Add(New Binding("Text", sDetil, "17", True))
            txtU18.DataBindings.Add(New Binding("Text", sDetil, "18", True))
            txtU19.DataBindings.Add(New Binding("Text", sDetil, "19", True))
            txtU20.DataBindings.Add(New Binding("Text", sDetil, "20", True))
            txtU24.DataBindings.Add(New Binding("Text", sDetil, "23", True))
            dtU0.DataBindings.Add(New Binding("Value", sDetil, "22", True))
            dtU1.DataBindings.Add(New Binding("Value", sDetil, "25", True))
            dtU2.DataBindings.Add(New Binding("Value", sDetil, "24", True))
            MyHeader(grdDetil, "Detil")
        End If
    End Sub

    ''' <summary>
    ''' True is browse mode. False enables save, cancel and the employee search btnUr, and disables
    ''' add, edit, delete and print. btnUt's Enabled state doubles as the edit-mode test in the
    ''' txtU21 and txtU23 handlers.
    ''' </summary>
    Private Sub SetBtnDetil(Aktive As Boolean)
        btnUt.Enabled = Aktive
        btnUu.Enabled = Aktive
        btnUs.Enabled = Not Aktive
        btnUb.Enabled = Not Aktive
        btnUh.Enabled = Aktive
        btnUr.Enabled = Not Aktive
        btnUc.Enabled = Aktive

        BtnWarna(btnUt, ay, bx)
        BtnWarna(btnUu, ay, bx)
        BtnWarna(btnUs, ay, bx)
        BtnWarna(btnUb, ay, bx)
        BtnWarna(btnUh, ay, bx)
        BtnWarna(btnUr, ax, bx)
        BtnWarna(btnUc, ax, bx)
    End Sub

    ''' <summary>
    ''' Unlocks only the fields the user types; the rest come from CariPns and the lookups.
    ''' SimpanDetil's UPDATE writes back most of these fields plus dtU1.
    ''' </summary>
    Private Sub LockDetil(rOnly As Boolean)
        MYt(1).ReadOnly = rOnly 'nip
        MYt(9).ReadOnly = rOnly 'mk tahun pensiun
        MYt(10).ReadOnly = rOnly 'mk bulan pensiun
        MYt(11).ReadOnly = rOnly 'mk tahun sebelum PNS
        MYt(12).ReadOnly = rOnly 'mk bulan sebelum PNS
        MYt(15).ReadOnly = rOnly 'alamat pensiun
        MYt(16).ReadOnly = rOnly 'unit kerja
        MYt(17).ReadOnly = rOnly 'NIP atasan
        MYt(18).ReadOnly = rOnly 'nama atasan
        MYt(19).ReadOnly = rOnly 'Jabatan Atasan
        MYt(24).ReadOnly = rOnly
        dtU1.Enabled = Not rOnly
    End Sub

    ''' <summary>
    ''' Clearing the boxes fires their TextChanged handlers; the empty txtU2 stops the family
    ''' reload.
    ''' </summary>
    Private Sub KosongDetil()
        Dim i As Integer
        For i = 0 To 24
            MYt(i).Text = ""
        Next
        dtU0.Value = Now()
        dtU1.Value = Now()
        dtU2.Value = Now()
        grdIstri.DataSource = Nothing
        grdAnak.DataSource = Nothing
        pic.Image = Nothing
    End Sub
    ''' <summary>
    ''' A detail can be added only while the header is unsent (status 1). The form is blanked and y
    ''' = True, so save inserts.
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

    ''' <summary>
    ''' Edit keeps the bound row and starts at the pension service years field.
    ''' </summary>
    Private Sub btnUu_Click(sender As Object, e As EventArgs) Handles btnUu.Click
        If statU.Text = "1" Then
            SetBtnDetil(False)
            LockDetil(False)
            y = False
            txtU9.Focus()
        Else
            MsgBox("Maaf data sudah terkirim !")
        End If
    End Sub

    ''' <summary>
    ''' A name in txtU2 shows that the search has filled the form. When adding, any earlier proposal
    ''' for the same NIP is reported with its nomor, date and status, and the entry is abandoned.
    ''' After saving, the details are reloaded from the database.
    ''' </summary>
    Private Sub btnUs_Click(sender As Object, e As EventArgs) Handles btnUs.Click
        Dim usn As Boolean = True
        If txtU2.Text = "" Then
            MsgBox("Klik cari untuk menambahkan pegawai !", MsgBoxStyle.Information, "DATA KOSONG!")
            btnUr.Focus()
        Else
            If y = True Then
                Dim sTbl As New DataTable
                MyQ = "SELECT a.pen_nip,a.pen_nama,d.stat_nam,b.usul_nosk,b.usul_tglsk " &
                "FROM mts_pen a,mts_usul b, mts_stat d " &
                "WHERE a.pen_id_mts = b.usul_id AND a.pen_stat = d.stat_id AND a.kar_nip = @p0"
                SetTabelPG(sTbl, MyQ, txtU1.Text)
                If sTbl.Rows.Count <> 0 Then
                    MsgBox("Sudah diusulkan dengan Nomor Usulan: " & sTbl.Rows(0)(3).ToString & " tanggal: " & SebutTanggal(sTbl.Rows(0)(4).ToString) & " dengan status: " & sTbl.Rows(0)(2).ToString, MsgBoxStyle.Information, "SUDAH DIUSULKAN")
                    KosongDetil()
                    btnUr.Focus()
                    Exit Sub
                End If
            End If
            If usn = True Then
                SetBtnDetil(True)
                LockDetil(True)
                SimpanDetil(y)
                y = False
                LoadDetil()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Cancel reloads from the database; if the header has no detail rows, the fields are blanked.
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
    ''' Deletes the current detail row by pen_id after confirmation, but only under an unsent
    ''' header. The details are reloaded in every case.
    ''' </summary>
    Private Sub btnUh_Click(sender As Object, e As EventArgs) Handles btnUh.Click
        If statU.Text = "1" Then
            If MsgBox("Usulan atas nama : " & txtU2.Text & " akan dihapus ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "KONVIRMASI PENGHAPUSAN") = vbYes Then
                Eksekusi("DELETE FROM mts_pensiun WHERE pen_id = " & txtU0.Text)
            End If
        Else
            MsgBox("Maaf data sudah terkirim", MsgBoxStyle.Information)
        End If
        LoadDetil()
    End Sub

    ''' <summary>
    ''' Insert links the row to the current header through Int(txt0.Text), sets status 1, and writes
    ''' the three picker dates as yyyy-MM-dd. Update touches only the user-editable fields and the
    ''' retirement TMT, keyed by MYt(0).
    ''' </summary>
    Public Sub SimpanDetil(Tmb As Boolean)
        Dim MyQ = ""
        If Tmb = True Then
            MyQ = "INSERT INTO mts_pensiun (pen_id_mts,pen_nip,pen_nama,pen_ttl,pen_jabatan,pen_gol,pen_gapok," &
                "pen_golmkth,pen_golmkbl,pen_penmkth,pen_penmkbl,pen_spnmkth,pen_spnmkbl,pen_pendikawal," &
                "pen_alamatx,pen_alamaty,pen_unitor,pen_atnip,pen_atnam,pen_atjab,pen_stat,pen_tmtcp,pen_creaby,pen_creadt,pen_bup,pen_tgllhr,pen_tmtpen) " &
                "VALUES (" & Int(txt0.Text) & ",@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13,@p14," &
                "@p15,@p16,@p17,@p18,@p19,1,'" & Format(dtU0.Value, "yyyy-MM-dd") & "','" & Pengguna(1) & "','" & Format(Now(), "yyyy-MM-dd") & "',@p24,'" & Format(dtU2.Value, "yyyy-MM-dd") & "','" & Format(dtU1.Value, "yyyy-MM-dd") & "')"
        Else : MyQ = "UPDATE mts_pensiun SET pen_penmkth = @p9" &
            ", pen_penmkbl = @p10" &
            ", pen_spnmkth = @p11" &
            ", pen_spnmkbl = @p12" &
            ", pen_alamaty = @p15" &
            ", pen_atnip = @p17" &
            ", pen_atnam = @p18" &
            ", pen_atjab = @p19" &
            ", pen_bup = @p24" &
            ", pen_tmtpen = '" & Format(dtU1.Value, "yyyy-MM-dd") &
            "', pen_updtby = '" & Pengguna(1) &
            "', pen_updtdt = '" & Format(Now(), "yyyy-MM-dd") &
            "' WHERE pen_id = " & MYt(0).Text
        End If
        ' @p0 to @p24 are the texts of MYt(0) to MYt(24).
        Eksekusi(MyQ, MYt.Select(Function(t) t.Text).ToArray)
    End Sub
    ''' <summary>
    ''' Saves the photo as the NIP followed by .JPG under App_Path\asset\foto, creating the folder
    ''' first when it is missing. It then records the NIP in NipFotoCetak and fills the report
    ''' tables.
    ''' </summary>
    Private Sub btnUc_Click(sender As Object, e As EventArgs) Handles btnUc.Click
        Dim foto As String = App_Path & "\asset\foto"
        If IO.Directory.Exists(foto) Then
            pic.Image.Save(IO.Path.Combine(App_Path, "asset", "foto", txtU1.Text & ".JPG"))
        Else
            IO.Directory.CreateDirectory(foto)
            pic.Image.Save(IO.Path.Combine(App_Path, "asset", "foto", txtU1.Text & ".JPG"))
        End If
        NipFotoCetak = txtU1.Text
        SetFormPensiun()
    End Sub

    ''' <summary>
    ''' The report reads from the temp tables. All three are emptied first. Then temp gets one row
    ''' of 19 texts, temp2 one row per spouse and temp3 one row per child, and fRptUsulPensiun is
    ''' shown.
    ''' </summary>
    Private Sub SetFormPensiun()
        'Hapus dulu semua tabel temp 
        EntryData("DELETE FROM temp")
        EntryData("DELETE FROM temp2")
        EntryData("DELETE FROM temp3")
        'masukkan data utama
        Dim sUnit = txtU16.Text 'unit kerja
        Dim sBup = txtU24.Text 'BUP
        Dim sNama = txtU2.Text
        Dim sNip = txtU1.Text
        Dim sTtl = txtU3.Text & ", " & UCase(SebutTanggal(dtU2.Value)) 'tempat, tgl lahir
        Dim sJabatan = txtU4.Text
        Dim sPangkat = txtU5.Text
        Dim sGapok = Format(Val(txtU6.Text), "Rp, ###,###.-")
        ' Service periods are spelled out, so 25 and 3 give 25 TAHUN 3 BULAN.
        Dim kerjUK = txtU7.Text & " TAHUN " & txtU8.Text & " BULAN"
        Dim kerjB = txtU9.Text & " TAHUN " & txtU10.Text & " BULAN"
        Dim MasakerjB = txtU11.Text & " TAHUN " & txtU12.Text & " BULAN"
        Dim kerjJ = txtU13.Text
        Dim tmtC = UCase(SebutTanggal(dtU0.Value)) 'TMT CPNS
        Dim AlmtS = txtU14.Text
        Dim AlmtP = txtU15.Text
        Dim atJab = txtU19.Text
        Dim atNama = txtU18.Text
        Dim atNIP = txtU17.Text
        ' The proposal date from dt0 is spelled out in capitals after a fixed place prefix.
        Dim TGLsekarang = "LANRIVIK, " & UCase(SebutTanggal(dt0.Value))
        MyQ = "INSERT INTO temp(a,b,c,d,e,f,g,h,i,j,k,l,m,n,o,p,q,r,s) " &
              "VALUES(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13,@p14,@p15,@p16,@p17,@p18)"
        EntryData(MyQ, sUnit, sBup, sNama, sNip, sTtl,
                  sJabatan, sPangkat, sGapok, kerjUK, kerjB,
                  MasakerjB, kerjJ, tmtC, AlmtS, AlmtP, atJab,
                  atNama, atNIP, TGLsekarang)

        ' Spouse rows are numbered from 1, and birth and marriage dates are reformatted as
        ' dd-MM-yyyy; appending an empty string turns the cell values into text.
        With grdIstri
            If .Rows.Count <> 0 Then
                Dim n As Integer = .Rows.Count - 1
                Dim i As Integer
                For i = 0 To n
                    MyQ = "INSERT INTO temp2(a,b,c,d,e) " &
                          "VALUES(@p0,@p1,@p2,@p3,@p4)"
                    EntryData(MyQ, i + 1 & "",
                                       .Item(0, i).Value & "",
                               Format(DateValue(.Item(1, i).Value), "dd-MM-yyyy"),
                                Format(DateValue(.Item(2, i).Value), "dd-MM-yyyy"),
                                       .Item(3, i).Value & "")
                Next
            End If
        End With


        ' Children are written the same way, with the status uppercased.
        With grdAnak
            If .Rows.Count <> 0 Then
                Dim n As Integer = .Rows.Count - 1
                Dim i As Integer
                For i = 0 To n
                    MyQ = "INSERT INTO temp3(a,b,c,d,e) " &
                          "VALUES(@p0,@p1,@p2,@p3,@p4)"
                    EntryData(MyQ, i + 1 & "",
                                       .Item(0, i).Value & "",
                               Format(DateValue(.Item(1, i).Value), "dd-MM-yyyy"),
                                UCase(.Item(2, i).Value),
                                       .Item(3, i).Value & "")
                Next
            End If
        End With
        fRptUsulPensiun.Show()
    End Sub

    ''' <summary>
    ''' Runs whenever the bound or searched name changes; an empty name skips the reload.
    ''' </summary>
    Private Sub txtU2_TextChanged(sender As Object, e As EventArgs) Handles txtU2.TextChanged
        If txtU2.Text <> "" Then
            SetFoto(txtU1.Text, pic)
            LoadIstri(txtU1.Text)
            LoadAnak(txtU1.Text)
        End If
    End Sub

    ''' <summary>
    ''' Clicking a detail cell also reloads the photo and family for the NIP of the current row.
    ''' </summary>
    Private Sub grdDetil_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdDetil.CellContentClick
        If txtU2.Text <> "" Then
            SetFoto(txtU1.Text, pic)
            LoadIstri(txtU1.Text)
            LoadAnak(txtU1.Text)
        End If
    End Sub

    ''' <summary>
    ''' Works only in edit mode and derives the unit code from MYt(21). A first digit below 4 uses
    ''' that digit, so 2107 looks up 2; otherwise the first three characters are used, so 4012 looks
    ''' up 401. The first matching refunkerdetil row fills the superior's NIP, full name and
    ''' position. Missing values, or no row at all, leave those fields empty.
    ''' </summary>
    Private Sub txtU21_TextChanged(sender As Object, e As EventArgs) Handles txtU21.TextChanged
        Dim sKriteria As String = ""
        If txtU21.Text <> "" And btnUt.Enabled = False Then
            If Int(Mid(txtU21.Text, 1, 1)) < 4 Then
                sKriteria = "SELECT a.nip,b.pns_glrdpn,b.pns_pnsnam,b.pns_glrblk,a.jab FROM refunkerdetil a LEFT JOIN dbpns b ON a.nip = b.pns_pnsnip where a.kdunker = '" & Mid(txtU21.Text, 1, 1) & "'"
            Else
                sKriteria = "SELECT a.nip,b.pns_glrdpn,b.pns_pnsnam,b.pns_glrblk,a.jab FROM refunkerdetil a LEFT JOIN dbpns b ON a.nip = b.pns_pnsnip where a.kdunker = '" & Mid(txtU21.Text, 1, 3) & "'"
            End If

            Dim sTbl As New DataTable
            SetTabel(sTbl, sKriteria, "lima")
            If sTbl.Rows.Count <> 0 Then
                If sTbl.Rows(0)(0).ToString <> "" Then
                    txtU17.Text = sTbl.Rows(0)(0).ToString
                Else
                    txtU17.Text = ""
                End If
                If sTbl.Rows(0)(2).ToString <> "" Then
                    txtU18.Text = FullName(sTbl.Rows(0)(1).ToString, sTbl.Rows(0)(2).ToString, sTbl.Rows(0)(3).ToString)
                Else
                    txtU18.Text = ""
                End If
                If sTbl.Rows(0)(4).ToString <> "" Then
                    txtU19.Text = sTbl.Rows(0)(4).ToString
                Else
                    txtU19.Text = ""
                End If
            Else
                txtU17.Text = ""
                txtU18.Text = ""
                txtU19.Text = ""
            End If
            sTbl = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Sets the culture to EN-US so formatting and date conversion do not depend on the machine's
    ''' regional settings. MYt must be built before LoadUsul, which binds the detail boxes through
    ''' it.
    ''' </summary>
    Private Sub frm12_Pensiun_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Application.CurrentCulture = New System.Globalization.CultureInfo("EN-US")
        SetLayar(Me)

        MYt = {txtU0, txtU1, txtU2, txtU3, txtU4, txtU5, txtU6, txtU7, txtU8, txtU9, txtU10,
        txtU11, txtU12, txtU13, txtU14, txtU15, txtU16, txtU17, txtU18, txtU19, txtU20, txtU21,
        txtU22, txtU23, txtU24}

        Dim xTbl01 As New DataTable
        ' cb0 lists the proposal types with refusul_kel '5', using column a as the value and
        ' column b as the display text.
        SetTabel(xTbl01, "SELECT refusul_id, refusul_name FROM mts_refusul WHERE refusul_kel = '5' ORDER BY refusul_id", "dua")

        cb0.DataSource = xTbl01
        cb0.ValueMember = "a"
        cb0.DisplayMember = "b"
        unit = xUnitInduk(Pengguna(0))
        Jendela = "Pensiun"
        LoadUsul()
        SetBtnUsul(True)
        SetBtnDetil(True)
        LockUsul(True)
        LockDetil(True)
        xTbl01 = Nothing
        ' The year is set last, after tUsul and sUsul exist, so the filter handler can use them.
        cbTh.Text = Year(Now())
    End Sub

    ''' <summary>
    ''' The Usul layout hides all but nomor, date, type, status and unit. Monitor and the default
    ''' detail layout show NIP, name, position, rank, unit and status, and Monitor also shows column
    ''' 25 as TMT Pensiun.
    ''' </summary>
    Private Sub MyHeader(myGrd As DataGridView, Jen As String)
        With myGrd
            If Jen = "Usul" Then
                .Columns(0).Visible = False
                .Columns(1).HeaderText = "Nomor"
                .Columns(2).HeaderText = "Tanggal"
                .Columns(3).HeaderText = "Jenis Pensiun"
                .Columns(3).Width = 150
                .Columns(4).HeaderText = "Status"
                .Columns(4).Width = 150
                .Columns(5).Visible = False
                .Columns(6).Visible = False
                .Columns(7).Visible = False
                .Columns(8).Visible = False
                .Columns(9).HeaderText = "Unit/Perangkat Daerah"
                .Columns(9).Width = 200
                .Columns(9).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .Columns(10).Visible = False
            ElseIf Jen = "Monitor" Then
                .Columns(0).Visible = False
                .Columns(1).HeaderText = "NIP"
                .Columns(1).Width = 120
                .Columns(2).HeaderText = "Nama"
                .Columns(2).Width = 200
                .Columns(3).Visible = False
                .Columns(4).HeaderText = "Jabatan"
                .Columns(4).Width = 250
                .Columns(4).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .Columns(5).HeaderText = "Pangkat"
                .Columns(5).Width = 100

                .Columns(6).Visible = False
                .Columns(7).Visible = False
                .Columns(8).Visible = False
                .Columns(9).Visible = False
                .Columns(10).Visible = False
                .Columns(11).Visible = False
                .Columns(12).Visible = False
                .Columns(13).Visible = False
                .Columns(14).Visible = False
                .Columns(15).Visible = False
                .Columns(16).HeaderText = "Unit Kerja"
                .Columns(16).Width = 250
                .Columns(16).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .Columns(17).Visible = False
                .Columns(18).Visible = False
                .Columns(19).Visible = False
                .Columns(20).Visible = False
                .Columns(21).HeaderText = "Status"
                .Columns(21).Width = 80
                .Columns(22).Visible = False
                .Columns(23).Visible = False
                .Columns(24).Visible = False
                .Columns(25).HeaderText = "TMT Pensiun"
                .Columns(25).Width = 80
            Else
                .Columns(0).Visible = False
                .Columns(1).HeaderText = "NIP"
                .Columns(1).Width = 120
                .Columns(2).HeaderText = "Nama"
                .Columns(2).Width = 200
                .Columns(3).Visible = False
                .Columns(4).HeaderText = "Jabatan"
                .Columns(4).Width = 250
                .Columns(4).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .Columns(5).HeaderText = "Pangkat"
                .Columns(5).Width = 100

                .Columns(6).Visible = False
                .Columns(7).Visible = False
                .Columns(8).Visible = False
                .Columns(9).Visible = False
                .Columns(10).Visible = False
                .Columns(11).Visible = False
                .Columns(12).Visible = False
                .Columns(13).Visible = False
                .Columns(14).Visible = False
                .Columns(15).Visible = False
                .Columns(16).HeaderText = "Unit Kerja"
                .Columns(16).Width = 250
                .Columns(16).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .Columns(17).Visible = False
                .Columns(18).Visible = False
                .Columns(19).Visible = False
                .Columns(20).Visible = False
                .Columns(21).HeaderText = "Status"
                .Columns(21).Width = 80
                .Columns(22).Visible = False
                .Columns(23).Visible = False
                .Columns(24).Visible = False
                .Columns(25).Visible = False
            End If
            GridColor(myGrd, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
        End With
    End Sub

    ''' <summary>
    ''' Switches to the family form with Jendela set to USULPEN, and hides this form.
    ''' </summary>
    Private Sub btnKeluarga_Click(sender As Object, e As EventArgs) Handles btnKeluarga.Click
        Jendela = "USULPEN"
        frm12_Keluarga.Show()
        frm12_Keluarga.Focus()
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' The search fills the form from the employee record, then moves focus to the first field the
    ''' user types.
    ''' </summary>
    Private Sub btnUr_Click(sender As Object, e As EventArgs) Handles btnUr.Click
        CariPns()
        txtU9.Focus()
    End Sub

    Private Sub txtU1_TextChanged(sender As Object, e As EventArgs) Handles txtU1.TextChanged

    End Sub

    ''' <summary>
    ''' Handling DataError replaces the grid's default error dialog with a short message.
    ''' </summary>
    Private Sub grdUsul_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles grdUsul.DataError
        MsgBox("Data Tidak Ada !", MsgBoxStyle.Information)
    End Sub
End Class
