Imports Excel = Microsoft.Office.Interop.Excel

''' <summary>
''' Form that loads bap_tabel proposals, shows and edits one proposal's bap_detil rows in grdDetail,
''' and exports those rows to an Excel template; pTop acts as its drag handle.
''' </summary>
Public Class frm33_Baperjakat

#Region "MOVE FORM"
    ''' <summary>
    ''' Holds the resource manager for the PicX arrow images; each PicX mouse handler creates it
    ''' again before reading an image.
    ''' </summary>
    Private RM As System.Resources.ResourceManager
    ''' <summary>
    ''' Checked before each drag step so a maximized form is not moved; it starts as Normal and
    ''' nothing in this class assigns it.
    ''' </summary>
    Private m_WindowState As FormWindowState = FormWindowState.Normal
    Private m_MousePressed As Boolean
    Private m_OldX As Integer
    Private m_OldY As Integer
    ''' <summary>
    ''' WinForms reads CreateParams when it creates the window handle, so the &amp;H200 bit ORed
    ''' into ClassStyle applies from the first show.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim result = MyBase.CreateParams
            result.ClassStyle = result.ClassStyle Or &H200
            Return result
        End Get
    End Property

    ''' <summary>
    ''' Stores the press point in screen coordinates and marks a drag as active. Screen coordinates
    ''' are needed because pTop moves with the form, so its own coordinates would hardly change
    ''' while dragging.
    ''' </summary>
    Private Sub pTop_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        Dim newpoint = Me.PointToScreen(e.Location)
        m_OldX = newpoint.X
        m_OldY = newpoint.Y
        m_MousePressed = True
    End Sub

    ''' <summary>
    ''' Moves the form by the cursor's movement since the last event, then stores the new point. For
    ''' example, a press at (100,100) and a move to (110,95) shifts the form by +10,-5, and the next
    ''' move is measured from (110,95).
    ''' </summary>
    Private Sub pTop_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        If (m_MousePressed) Then
            If m_WindowState <> FormWindowState.Maximized Then
                Dim newpoint = Me.PointToScreen(e.Location)
                Me.Location = New Point(Me.Location.X + (newpoint.X - m_OldX), Me.Location.Y + (newpoint.Y - m_OldY))
                m_OldX = newpoint.X
                m_OldY = newpoint.Y
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ends the drag; later moves over pTop do nothing until the next MouseDown.
    ''' </summary>
    Private Sub ptop_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub

    ''' <summary>
    ''' Each PicX handler disposes the current image before assigning a new one, so switching arrows
    ''' on every mouse event does not build up undisposed bitmaps. The three handlers show the
    ''' black, gray and white arrows for press, hover and leave.
    ''' </summary>
    Private Sub PicX_MouseDown(sender As Object, e As MouseEventArgs) Handles PicX.MouseDown
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowBlack"), System.Drawing.Image)
    End Sub
    Private Sub PicX_MouseMove(sender As Object, e As EventArgs) Handles PicX.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowGray"), System.Drawing.Image)
    End Sub

    Private Sub PicX_MouseLeave(sender As Object, e As EventArgs) Handles PicX.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowWhite"), System.Drawing.Image)
    End Sub

    ''' <summary>
    ''' Makes frm0_menu visible and usable again before this form closes, then gives it focus.
    ''' </summary>
    Private Sub PicX_Click(sender As Object, e As EventArgs) Handles PicX.Click
        frm0_menu.Visible = True
        frm0_menu.Enabled = True
        Me.Close()
        frm0_menu.Focus()
    End Sub

#End Region
#Region "efek colaps"

    ''' <summary>
    ''' Toggles the pUsul panel between the 17-pixel collapsed strip and 380 pixels wide. Any width
    ''' other than 17 counts as open, so a width of 200 collapses it to 17.
    ''' </summary>
    Private Sub pBtnLeft_Click(sender As System.Object, e As System.EventArgs) Handles pBtnLeft.Click
        If pUsul.Width = 17 Then
            pUsul.Width = 380
        Else
            pUsul.Width = 17
        End If
    End Sub

    ''' <summary>
    ''' The three pBtnLeft handlers use three shades of one colour: the darkest when the mouse
    ''' leaves, a middle one while it hovers and the brightest while pressed. The pBtnRight handlers
    ''' below repeat this.
    ''' </summary>
    Private Sub pBtnLeft_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pBtnLeft.MouseLeave
        pBtnLeft.BackColor = Color.FromArgb(0, 12, 12)
    End Sub

    Private Sub pBtnLeft_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pBtnLeft.MouseDown
        pBtnLeft.BackColor = Color.FromArgb(0, 75, 75)
    End Sub

    Private Sub pBtnLeft_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pBtnLeft.MouseMove
        pBtnLeft.BackColor = Color.FromArgb(0, 50, 50)
    End Sub
    Private Sub pBtnRight_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pBtnRight.MouseLeave
        pBtnRight.BackColor = Color.FromArgb(0, 12, 12)
    End Sub

    Private Sub pBtnRight_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pBtnRight.MouseDown
        pBtnRight.BackColor = Color.FromArgb(0, 75, 75)
    End Sub

    Private Sub pBtnRight_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pBtnRight.MouseMove
        pBtnRight.BackColor = Color.FromArgb(0, 50, 50)
    End Sub


    ''' <summary>
    ''' Same 17/380 toggle as pBtnLeft, applied to the pRiwayat panel.
    ''' </summary>
    Private Sub pBtnRight_Click(sender As System.Object, e As System.EventArgs) Handles pBtnRight.Click
        If pRiwayat.Width = 17 Then
            pRiwayat.Width = 380
        Else
            pRiwayat.Width = 17
        End If
    End Sub
#End Region

#Region "SETUP TAMPILAN"
    Dim IdBap As Integer
    ''' <summary>
    ''' tBaperjakat holds the bap_detil rows shown in grdDetail, or Nothing after a failed load.
    ''' tJabatan holds the kode/nama pairs bound to cmbJab.
    ''' </summary>
    Private tBaperjakat, tJabatan As DataTable

    ''' <summary>
    ''' br is the grdDetail row last clicked. tIsi is built in the Load handler from txt0-txt7 and
    ''' txtJabId. Stat is 1 when Simpan should insert and 0 when it should update.
    ''' </summary>
    Dim br As Integer
    Dim tIsi() As TextBox
    Dim Stat As Integer

    ''' <summary>
    ''' Switches between browse mode (True: btn0, btn1 and btn4 on; btn2 and btn3 off) and edit mode
    ''' (False: the reverse), so save and cancel are only available while editing.
    ''' </summary>
    Private Sub SetBtn(ByVal Aktive As Boolean)
        btn0.Enabled = Aktive
        btn1.Enabled = Aktive
        btn2.Enabled = Not (Aktive)
        btn3.Enabled = Not (Aktive)
        btn4.Enabled = Aktive
    End Sub


    ''' <summary>
    ''' Needs tIsi to exist, so it works only after the Load handler has run. It clears the nine
    ''' boxes in tIsi and the two combos; txtNo and txt8 keep their text.
    ''' </summary>
    Private Sub Kosong()
        For i = 0 To 8
            tIsi(i).Text = ""
        Next
        CmbMut.Text = ""
        cmbRek.Text = ""
    End Sub

    ''' <summary>
    ''' In edit mode the combos and btnCari are enabled and grdDetail is disabled, so the user
    ''' cannot click another row and overwrite the fields during an edit. Browse mode reverses this.
    ''' </summary>
    Private Sub LockTxt(ByVal rOnly As Boolean)
        cmbJab.Enabled = Not (rOnly)
        CmbMut.Enabled = Not (rOnly)
        cmbRek.Enabled = Not (rOnly)
        btnCari.Enabled = Not (rOnly)
        grdDetail.Enabled = rOnly
    End Sub

    ''' <summary>
    ''' Fills cmbJab with the positions of echelon Es, with kdjabstr as the value and a built
    ''' display name. When the query returns nothing, the combo is unbound and tJabatan keeps its
    ''' previous table.
    ''' </summary>
    Private Sub GenJabatan(ByVal Es As String)
        Dim tJab As New DataTable
        Dim isi, q As String
        isi = ""
        q = "SELECT a.kdjabstr,a.nmjab,a.lv1,a.lv2 FROM refjabstr a WHERE a.kdesl = '" & Es & "' ORDER BY kdjabstr"
        SetTabel(tJab, q, "empat")
        If tJab.Rows.Count = 0 Then
            cmbJab.DataSource = Nothing
            Exit Sub
        End If
        tJabatan = New DataTable
        tJabatan.Columns.Add("kode", GetType(String))
        tJabatan.Columns.Add("nama", GetType(String))
        With tJab
            ' The display name is nmjab, then " pada " and lv1 when lv1 is not empty, then lv2
            ' only when lv1 was added. For example, nmjab "Kepala", lv1 "Bidang A" and lv2 "Seksi
            ' B" give "Kepala pada Bidang A Seksi B"; an empty lv1 gives "Kepala" even if lv2 is
            ' filled.
            For a = 0 To .Rows.Count - 1
                isi = .Rows(a).Item(1).ToString
                If .Rows(a).Item(2).ToString <> "" Then
                    isi = isi & " pada " & .Rows(a).Item(2).ToString
                    If .Rows(a).Item(3).ToString <> "" Then
                        isi = isi & " " & .Rows(a).Item(3).ToString
                    End If
                End If
                tJabatan.Rows.Add(.Rows(a).Item(0).ToString, isi)
            Next
        End With
        ' ValueMember is kode, so cmbJab.SelectedValue returns kdjabstr. Simpan stores that value,
        ' and the grid click uses it to select a row.
        cmbJab.DataSource = tJabatan
        cmbJab.DisplayMember = "nama"
        cmbJab.ValueMember = "kode"
    End Sub

    ''' <summary>
    ''' Loads the bap_detil rows of proposal idTab into grdDetail. The SELECT column order fixes the
    ''' grid indexes used elsewhere: 1 jab_id, 2 jab_kdjab, 3 jab_nipjabnew, 4 jab_no, 5
    ''' jab_namjabnew, 6 jab_jabold, 7 jab_nmjab, 8 jab_jenis, 9 jab_pert, 10 jab_ket.
    ''' </summary>
    Private Sub SetBap(ByVal idTab As Integer)
        Dim Qstr As String = ""
        Try
            Qstr = "SELECT jab_bap_id,jab_id,jab_kdjab,jab_nipjabnew,jab_no," & _
                   "jab_namjabnew,jab_jabold,jab_nmjab,jab_jenis," & _
                   "jab_pert,jab_ket FROM bap_detil WHERE jab_bap_id = " & _
                   idTab & " ORDER BY jab_kdjab, jab_id"
            tBaperjakat = New DataTable
            SetTabel(tBaperjakat, Qstr, "sebelas")
            ' An empty result is still bound, so tBaperjakat has zero rows rather than being
            ' Nothing. btnTampilkan_Click relies on that difference to offer filling the proposal.
            If tBaperjakat.Rows.Count = 0 Then
                MsgBox("Data masih kosong !", vbInformation)
                grdDetail.DataSource = tBaperjakat
            Else
                grdDetail.DataSource = tBaperjakat
                SetGrd("detail", grdDetail)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
            grdDetail.DataSource = Nothing
            tBaperjakat = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Inserts one bap_detil row into the current proposal for each position of echelon KdEs that
    ''' no employee with a '0'-prefixed pns_kedhuk holds. Any holder whose pns_kedhuk does not start
    ''' with '0' is joined in, and DISTINCT ON keeps one row per position code.
    ''' </summary>
    Private Sub InsJabKosong(ByVal KdEs As String)
        Dim Qstr, tampung, lokasi, pin As String
        tampung = ""
        lokasi = ""
        pin = ""
        Qstr = "SELECT DISTINCT ON(v.kode) v.kode,v.nama,v.lv1,v.lv2,w.pns_pnsnip,w.pns_pnsnam," & _
                    "w.pns_glrdpn,w.pns_glrblk,w.ked_kednam,w.pns_tmtpen FROM (SELECT a.kode,b.nama," & _
                    "b.lv1,b.lv2 FROM (SELECT kdjabstr AS kode FROM refjabstr where kdesl = '" & KdEs & "'" & _
                    " except SELECT pns_jabstr AS kode FROM dbpns where pns_kodesl = '" & KdEs & "'" & _
                    " and substring(pns_kedhuk from 1 for 1) = '0' ORDER BY kode) as a LEFT JOIN" & _
                    " (SELECT x.kdjabstr AS kode,x.nmjab as nama,x.lv1,x.lv2 FROM refjabstr x WHERE" & _
                    " kdesl = '" & KdEs & "' ORDER BY kode) b ON a.kode = b.kode) v LEFT JOIN (SELECT" & _
                    " a.pns_pnsnip,a.pns_pnsnam,a.pns_glrdpn,a.pns_glrblk,b.ked_kednam,a.pns_tmtpen,a.pns_jabstr" & _
                    " FROM dbpns a, kedhuk b where a.pns_kedhuk = b.ked_kedkod AND" & _
                    " substring(a.pns_kedhuk from 1 for 1) <> '0' and a.pns_jabstr <> ''" & _
                    " ORDER BY pns_jabstr,pns_tmtpen DESC) w ON v.kode = w.pns_jabstr"
        Dim t As New DataTable
        SetTabel(t, Qstr, "sepuluh")
        If t.Rows.Count = 0 Then
            MsgBox("Data tidak ada !")
        Else
            With t
                ' The progress bar is sized to the row count and advanced once per inserted row,
                ' so it reaches Maximum after the last insert.
                prog.Maximum = .Rows.Count
                prog.Minimum = 0
                prog.Value = 0
                prog.Visible = True
                For i = 0 To .Rows.Count - 1
                    ' Builds the position name with the same " pada " pattern as GenJabatan, but
                    ' here null lv1 or lv2 are tested with IsDBNull instead of empty strings.
                    tampung = .Rows(i).Item(1).ToString
                    If Not IsDBNull(.Rows(i).Item(2)) Then
                        lokasi = .Rows(i).Item(2).ToString
                        If Not IsDBNull(.Rows(i).Item(3)) Then
                            lokasi = lokasi & " " & .Rows(i).Item(3).ToString
                        End If
                        tampung = tampung & " pada " & lokasi
                    Else
                        lokasi = ""
                    End If
                    ' pin becomes the joined holder's full name from title, name and back title.
                    ' When a holder exists and ked_kednam is not null, ", <kednam> TMT
                    ' <dd-MM-yyyy>" is added from pns_tmtpen. pin is rebuilt on every pass, so no
                    ' text carries over between rows.
                    pin = FullName(SaveSQL(.Rows(i).Item(6).ToString), SaveSQL(.Rows(i).Item(5).ToString), SaveSQL(.Rows(i).Item(7).ToString))
                    If pin <> "" Then
                        If Not IsDBNull(.Rows(i).Item(8)) Then
                            pin &= ", " & SaveSQL(.Rows(i).Item(8).ToString) & " TMT " & Format(CDate(.Rows(i).Item(9).ToString), "dd-MM-yyyy")
                        End If
                    End If
                    ' Every inserted row gets jenis 'Horizontal' and pert 'Proses', the holder's
                    ' NIP as jab_nipjabold, and jab_no i + 1. Three result rows are therefore
                    ' numbered 1, 2, 3 in query order.
                    Eksekusi("INSERT INTO bap_detil(jab_bap_id,jab_kdjab,jab_nmjab,jab_nipjabold,jab_no," & _
                             "jab_jenis,jab_pert,jab_ket) VALUES(" & txtIdUsul.Text & ",'" & _
                             .Rows(i).Item(0).ToString & "','" & SaveSQL(tampung) & "','" & .Rows(i).Item(4).ToString & "','" & _
                             i + 1 & "','Horizontal','Proses','" & pin & "')")
                    prog.Value = prog.Value + 1
                Next
            End With
        End If
        prog.Visible = False
        t = Nothing
    End Sub

    ''' <summary>
    ''' Selects the newest proposal, ordered by bap_tgl descending, into txtIdUsul and its echelon
    ''' into Ese. btnTampilkan_Click and GenJabatan depend on those two values. If the query fails,
    ''' the error is not shown and txtIdUsul and Ese keep their earlier values.
    ''' </summary>
    Private Sub CariData()
        Dim tUsul As DataTable
        Dim qstr As String = ""
        Try
            qstr = "SELECT bap_id,bap_no,bap_tgl,bap_eselon,bap_sk,bap_tmtjab,bap_tglsk" & _
                   " FROM bap_tabel ORDER BY bap_tgl DESC, bap_eselon"
            tUsul = New DataTable
            SetTabel(tUsul, qstr, "SkpPrilaku")
            If tUsul.Rows.Count = 0 Then
                MsgBox("Belum ada Usulan silahkan klik tombol usul!", vbInformation + vbOKOnly, "BAPERJAKAT !")
                grdDetail.DataSource = Nothing
                txtIdUsul.Text = ""
                Ese = ""
            Else
                txtIdUsul.Text = tUsul.Rows(0).Item(0).ToString
                Ese = tUsul.Rows(0).Item(3).ToString
            End If
            tUsul = Nothing
        Catch ex As Exception
            grdDetail.DataSource = Nothing
            tUsul = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Shows the proposal in txtIdUsul. If it has no detail rows and the user agrees, the vacant
    ''' positions for Ese are inserted and reloaded. cmbJab is then rebuilt for Ese either way.
    ''' </summary>
    Private Sub btnTampilkan_Click(sender As Object, e As System.EventArgs) Handles btnTampilkan.Click
        If txtIdUsul.Text = "" Then Exit Sub
        SetBap(Int(txtIdUsul.Text))
        If tBaperjakat IsNot Nothing AndAlso tBaperjakat.Rows.Count = 0 Then
            If MsgBox("Data Masih Kosong, apakah anda akan memasukan jabatan yang kosong ?", vbQuestion + vbYesNo) = vbYes Then
                Cursor = Cursors.WaitCursor
                InsJabKosong(Ese)
                SetBap(Int(txtIdUsul.Text))
                Cursor = Cursors.Default
                cmbJab.DataSource = Nothing
            End If
        End If
        GenJabatan(Ese)
    End Sub


    ''' <summary>
    ''' Copies the clicked grdDetail row into the edit fields, but only in browse mode (btn0
    ''' enabled). Column indexes follow the SetBap query.
    ''' </summary>
    Private Sub grdJab_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdDetail.CellContentClick
        br = grdDetail.CurrentRow.Index
        If btn0.Enabled Then
            With grdDetail
                If Not IsDBNull(.Item(4, br).Value) Then
                    txtNo.Text = .Item(4, br).Value
                Else
                    txtNo.Text = ""
                End If

                If Not IsDBNull(.Item(1, br).Value) Then
                    txtJabId.Text = .Item(1, br).Value
                End If
                If Not IsDBNull(.Item(2, br).Value) Then
                    cmbJab.SelectedValue = .Item(2, br).Value
                End If

                ' CariPNS and SetFoto use the NIP from column 3 to fill txt2-txt7 from ArrPNS and
                ' the photo. txt4 is then overwritten by column 6 a few lines below, so the stored
                ' jab_jabold takes precedence over ArrPNS(2).
                If Not IsDBNull(.Item(3, br).Value) Then
                    txt0.Text = .Item(3, br).Value
                    CariPNS(txt0.Text)
                    SetFoto(txt0.Text, pic)
                    txt2.Text = ArrPNS(1)
                    txt3.Text = ArrPNS(3)
                    txt4.Text = ArrPNS(2)
                    txt5.Text = ArrPNS(6)
                    txt6.Text = ArrPNS(5)
                    txt7.Text = ArrPNS(4)
                End If
                If Not IsDBNull(.Item(5, br).Value) Then
                    txt1.Text = .Item(5, br).Value
                Else
                    txt1.Text = ""
                End If
                If Not IsDBNull(.Item(6, br).Value) Then
                    txt4.Text = .Item(6, br).Value
                Else
                    txt4.Text = ""
                End If
                If Not IsDBNull(.Item(8, br).Value) Then
                    CmbMut.Text = .Item(8, br).Value
                End If
                If Not IsDBNull(.Item(9, br).Value) Then
                    cmbRek.Text = .Item(9, br).Value
                End If
                If Not IsDBNull(.Item(10, br).Value) Then
                    txt8.Text = .Item(10, br).Value
                Else
                    txt8.Text = ""
                End If
            End With
        End If
    End Sub

    Private Sub btnRwJab_Click(sender As Object, e As System.EventArgs) Handles btnRwJab.Click
        If txt1.Text = "" Then
            MsgBox("Maaf nama belum ada, silahkan tambahkan terlebih dahulu !", vbInformation)
            Exit Sub
        End If
    End Sub

    Private Sub btnRwDik_Click(sender As Object, e As System.EventArgs) Handles btnRwDik.Click
        If txt1.Text = "" Then
            MsgBox("Maaf nama belum ada, silahkan tambahkan terlebih dahulu !", vbInformation)
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Sets the shared Jendela and Cari values, opens frmBantu, and disables this form while
    ''' frmBantu is open.
    ''' </summary>
    Private Sub btnCari_Click(sender As Object, e As System.EventArgs) Handles btnCari.Click
        Jendela = "BAPJKT"
        Cari = "01"
        frmBantu.Show()
        Enabled = False
        frmBantu.txt1.Focus()
    End Sub


    ''' <summary>
    ''' Writes the edit fields to bap_detil. With Stat = 1 it inserts a row under the proposal in
    ''' txtIdUsul; otherwise it updates the row whose jab_id is in txtJabId. Every field except
    ''' txtJabId in the WHERE clause goes through SaveSQL. A failure shows a generic message and
    ''' does not say which part failed.
    ''' </summary>
    Private Sub Simpan()
        Try
            Dim Nilai As String
            If Stat = 1 Then
                Nilai = "INSERT INTO bap_detil (jab_bap_id,jab_kdjab,jab_nmjab,jab_nipjabnew," & _
                        "jab_jenis,jab_pert,jab_namjabnew,jab_jabold,jab_no,jab_ket) " & _
                        " VALUES ('" & SaveSQL(txtIdUsul.Text) & "','" & SaveSQL(Convert.ToString(cmbJab.SelectedValue)) & "','" & SaveSQL(cmbJab.Text) & _
                        "','" & SaveSQL(txt0.Text) & "','" & SaveSQL(CmbMut.Text) & "','" & SaveSQL(cmbRek.Text) & "','" & SaveSQL(txt1.Text) & _
                        "','" & SaveSQL(txt4.Text) & "','" & SaveSQL(txtNo.Text) & "','" & SaveSQL(txt8.Text) & "')"
            Else
                Nilai = "UPDATE bap_detil SET jab_kdjab = '" & SaveSQL(Convert.ToString(cmbJab.SelectedValue)) & "', " & _
                    "jab_nmjab = '" & SaveSQL(cmbJab.Text) & "', " & _
                    "jab_nipjabnew = '" & SaveSQL(txt0.Text) & "', " & _
                    "jab_jenis = '" & SaveSQL(CmbMut.Text) & "', " & _
                    "jab_pert = '" & SaveSQL(cmbRek.Text) & "', " & _
                    "jab_namjabnew = '" & SaveSQL(txt1.Text) & "', " & _
                    "jab_no = '" & SaveSQL(txtNo.Text) & "', " & _
                    "jab_ket = '" & SaveSQL(txt8.Text) & "', " & _
                    "jab_jabold = '" & SaveSQL(txt4.Text) & "' " & _
                    "WHERE jab_id = " & txtJabId.Text
            End If
            Eksekusi(Nilai)
            MsgBox("Entry data berhasil", vbInformation)
        Catch ex As Exception
            MsgBox("Kesalahan entry data tidak dapat disimpan", vbCritical)
        End Try
    End Sub

    ''' <summary>
    ''' Starts a new entry: edit mode, empty fields, and Stat = 1, so btn2 inserts.
    ''' </summary>
    Private Sub btn0_Click(sender As Object, e As System.EventArgs) Handles btn0.Click
        SetBtn(False)
        LockTxt(False)
        Kosong()
        Stat = 1
        txt1.Focus()
    End Sub

    ''' <summary>
    ''' Starts editing the row loaded by the last grid click, keeping its fields. Stat = 0, so btn2
    ''' updates by txtJabId.
    ''' </summary>
    Private Sub btn1_Click(sender As Object, e As System.EventArgs) Handles btn1.Click
        SetBtn(False)
        LockTxt(False)
        Stat = 0
        txt1.Focus()
    End Sub

    ''' <summary>
    ''' Saves only when txt1 has text, then reloads the grid and returns to browse mode. When txt1
    ''' is empty the form stays in edit mode. Stat is reset to 0 in both cases.
    ''' </summary>
    Private Sub btn2_Click(sender As Object, e As System.EventArgs) Handles btn2.Click
        If txt1.Text <> "" Then
            Simpan()
            SetBap(Int(txtIdUsul.Text))
            SetBtn(True)
            LockTxt(True)
        Else
            MsgBox("Nomor usul tidak boleh kosong!")
            txt1.Focus()
        End If
        Stat = 0
    End Sub

    ''' <summary>
    ''' Cancels an edit by returning to browse mode and reloading the grid from the database.
    ''' Nothing typed is saved.
    ''' </summary>
    Private Sub btn3_Click(sender As Object, e As System.EventArgs) Handles btn3.Click
        SetBtn(True)
        LockTxt(True)
        SetBap(Int(txtIdUsul.Text))
    End Sub

    ''' <summary>
    ''' Deletes the row whose jab_id is in txtJabId only after the user confirms. The grid reloads
    ''' whether the user confirmed or not.
    ''' </summary>
    Private Sub btn4_Click(sender As Object, e As System.EventArgs) Handles btn4.Click
        If MsgBox("Yakin anda akan menghapus data ini ?", vbQuestion + vbYesNo) = vbYes Then
            Eksekusi("DELETE FROM bap_detil WHERE jab_id = " & txtJabId.Text)
        End If
        SetBap(Int(txtIdUsul.Text))
    End Sub


    Private Sub SetBtnU(ByVal Aktive As Boolean)
        btnU0.Enabled = Aktive
        btnU1.Enabled = Aktive
        btnU2.Enabled = Not (Aktive)
        btnU3.Enabled = Not (Aktive)
        btnU4.Enabled = Aktive
        BtnU5.Enabled = Aktive
    End Sub
    Private Sub LockTxtU(ByVal rOnly As Boolean)
        txtU1.ReadOnly = rOnly
        txtU2.ReadOnly = rOnly
        dt0.Enabled = Not (rOnly)
        dt1.Enabled = Not (rOnly)
        dt2.Enabled = Not (rOnly)
        Cmb.Enabled = Not (rOnly)
    End Sub
    Private Sub KosongU()
        txtU0.Text = ""
        txtU1.Text = ""
        txtU2.Text = ""
        dt0.Value = Now
        dt1.Value = Now
        dt2.Value = Now
        Cmb.Text = ""
    End Sub
    ''' <summary>
    ''' tUsul and sUsul hold the full proposal list for grdUsul. This tUsul field is separate from
    ''' the local tUsul in CariData.
    ''' </summary>
    Dim tUsul As New DataTable
    Dim sUsul As BindingSource
    ''' <summary>
    ''' Loads every proposal, oldest first, into grdUsul; this is the reverse of the order in
    ''' CariData. Old bindings are cleared first because a control can hold only one binding per
    ''' property.
    ''' </summary>
    Private Sub LoadUsul()

        Dim Qstr As String = ""
        Try
            Qstr = "SELECT bap_id,bap_no,bap_tgl,bap_eselon,bap_sk,bap_tmtjab,bap_tglsk" & _
                                         " FROM bap_tabel ORDER BY bap_tgl, bap_eselon"
            tUsul = New DataTable
            SetTabel(tUsul, Qstr, "tujuh")
            grdUsul.DataSource = Nothing
            If tUsul.Rows.Count = 0 Then
                MsgBox("Belum ada data terentry", vbInformation, "IZIN BELAJAR ?")
                KosongU()
            Else
                sUsul = New BindingSource
                sUsul.DataSource = tUsul
                txtU0.DataBindings.Clear()
                txtU1.DataBindings.Clear()
                dt0.DataBindings.Clear()
                dt1.DataBindings.Clear()
                dt2.DataBindings.Clear()
                Cmb.DataBindings.Clear()
                grdUsul.DataSource = sUsul
                txtU0.DataBindings.Add(New Binding("Text", sUsul, "a", True))
                txtU1.DataBindings.Add(New Binding("Text", sUsul, "b", True))
                dt0.DataBindings.Add(New Binding("Text", sUsul, "c", True))
                Cmb.DataBindings.Add(New Binding("Text", sUsul, "d", True))
                txtU2.DataBindings.Add(New Binding("Text", sUsul, "e", True))
                dt1.DataBindings.Add(New Binding("Text", sUsul, "f", True))
                dt2.DataBindings.Add(New Binding("Text", sUsul, "g", True))
                SetGrd("usul", grdUsul)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
            grdUsul.DataSource = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Formats a grid according to jns; only "detail" and "usul" are requested here. Each case does
    ''' nothing for an empty grid. Its column indexes must match the SELECT order of SetBap or
    ''' LoadUsul.
    ''' </summary>
    Private Sub SetGrd(ByVal jns As String, ByVal DGV As DataGridView)
        Select Case jns
            Case "detail"
                With DGV
                    If .RowCount <> 0 Then

                        ' Columns 6, 7 and 10 (old position, new position, remarks) fill the spare
                        ' width and wrap. With AllCells row sizing, long position names grow
                        ' taller rather than being cut off.
                        .Columns(6).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .Columns(7).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .Columns(10).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

                        ' Columns 0-3 hold IDs, the position code and the NIP. They stay in the
                        ' data for the grid click and export, but are hidden from view.
                        .Columns(0).Visible = False
                        .Columns(1).Visible = False
                        .Columns(2).Visible = False
                        .Columns(3).Visible = False
                        .Columns(4).Width = 30
                        .Columns(5).Width = 200
                        .Columns(6).Width = 250
                        .Columns(7).Width = 250
                        .Columns(8).Width = 100
                        .Columns(9).Width = 100
                        .Columns(10).Width = 250
                        If .ColumnCount > 11 Then .Columns(11).Visible = False

                        .Columns(4).HeaderText = "NO"
                        .Columns(5).HeaderText = "PNS YG DIPERTIMBANGKAN"
                        .Columns(6).HeaderText = "JABATAN LAMA"
                        .Columns(7).HeaderText = "JABATAN BARU"
                        .Columns(8).HeaderText = "JENIS MUTASI"
                        .Columns(9).HeaderText = "PERTIMBANGAN"
                        .Columns(10).HeaderText = "KETERANGAN"

                        .Columns(6).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                        .Columns(7).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                        .Columns(10).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                        .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
                    End If
                End With
            Case "usul"
                With DGV
                    If .RowCount <> 0 Then
                        .Columns(0).Visible = False
                        .Columns(1).Width = 180
                        .Columns(2).Width = 80
                        .Columns(3).Width = 80
                        .Columns(4).Width = 180
                        .Columns(5).Width = 80
                        .Columns(6).Width = 80

                        .Columns(1).HeaderText = "NO USUL"
                        .Columns(2).HeaderText = "TGL"
                        .Columns(3).HeaderText = "ESELON"
                        .Columns(4).HeaderText = "NO SK"
                        .Columns(5).HeaderText = "TMT JAB"
                        .Columns(6).HeaderText = "TGL SK"

                    End If
                End With
            Case "rwjab"
                With DGV
                    If .RowCount <> 0 Then
                        .Columns(0).Visible = False
                        .Columns(1).Width = 50
                        .Columns(2).Width = 150
                        .Columns(3).Width = 150
                        .Columns(4).Width = 70

                        .Columns(1).HeaderText = "JNS"
                        .Columns(2).HeaderText = "JABATAN"
                        .Columns(3).HeaderText = "UNOR"
                        .Columns(4).HeaderText = "TMT"

                        .Columns(2).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                        .Columns(3).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                        .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
                    End If
                End With
            Case "rwdik"
                With DGV
                    If .RowCount <> 0 Then
                        .Columns(0).Width = 100
                        .Columns(1).Width = 150
                        .Columns(2).Width = 100
                        .Columns(3).Width = 80

                        .Columns(0).HeaderText = "PENDIDIKAN"
                        .Columns(1).HeaderText = "SEKOLAH"
                        .Columns(2).HeaderText = "TEMPAT"
                        .Columns(3).HeaderText = "TGL"

                        .Columns(0).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                        .Columns(1).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                        .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
                    End If
                End With
            Case "rwlat"
                With DGV
                    If .RowCount <> 0 Then
                        .Columns(0).Width = 150
                        .Columns(1).Width = 150
                        .Columns(2).Width = 100
                        .Columns(3).Width = 80
                        .Columns(4).Width = 80

                        .Columns(0).HeaderText = "DIKLAT"
                        .Columns(1).HeaderText = "PENYELENGGARA"
                        .Columns(2).HeaderText = "TEMPAT"
                        .Columns(3).HeaderText = "MULAI"
                        .Columns(4).HeaderText = "SAMPAI"

                        .Columns(0).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                        .Columns(1).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                        .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
                    End If
                End With
        End Select
    End Sub

#End Region

    ''' <summary>
    ''' tIsi must be built before anything calls Kosong. CariData then fills txtIdUsul and Ese
    ''' before the user can press btnTampilkan. The form opens in browse mode with pUsul open and
    ''' pRiwayat collapsed.
    ''' </summary>
    Private Sub frmBaperjakat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tIsi = New TextBox() {txt0, txt1, txt2, txt3, txt4, txt5, txt6, txt7, txtJabId}
        grdDetail.DataSource = Nothing
        prog.Visible = False
        CariData()
        For i = 0 To 8
            tIsi(i).ReadOnly = True
        Next
        txt8.ReadOnly = True
        SetBtn(True)
        LockTxt(True)
        pUsul.Width = 380
        pRiwayat.Width = 17
        LoadUsul()
    End Sub

    Private Sub CekDataStr()

    End Sub


    ''' <summary>
    ''' Fills the "data" sheet of the Baperjakat.xls template with one sheet row per grdDetail row,
    ''' starting at sheet row 7. Grid columns 4-10 go to sheet columns 1-7. The user is then asked
    ''' where to save, and Excel is shown.
    ''' </summary>
    Private Sub ExpExcl()
        Dim ExcelAppHelp As Excel.Application = New Excel.Application
        Dim xlWorksheet As Excel.Worksheet = New Excel.Worksheet
        Dim i, j As Integer
        Dim xlWorkbook = ExcelAppHelp.Workbooks.Open(App_Path & "\asset\Baperjakat.xls")
        xlWorksheet = xlWorkbook.Worksheets("data")
        i = 7
        Cursor = Cursors.WaitCursor
        With xlWorksheet
            For j = 0 To grdDetail.RowCount - 1
                If Not IsDBNull(grdDetail.Item(4, j).Value) Then
                    .Cells(i, 1) = grdDetail.Item(4, j).Value
                End If
                If Not IsDBNull(grdDetail.Item(5, j).Value) Then

                    ' Loads ArrPNS for this row's NIP. Sheet column 3 below also reads ArrPNS(3)
                    ' and ArrPNS(6), so it uses whatever this call, or the last call made, left
                    ' there.
                    CariPNS(grdDetail.Item(3, j).Value)

                    .Cells(i, 2) = grdDetail.Item(5, j).Value & vbCrLf & _
                                    "NIP : " & PisahNIP(grdDetail.Item(3, j).Value) & vbCrLf & _
                                    ArrPNS(5) & " " & vbCrLf & _
                                    ArrPNS(4) & " " & vbCrLf & _
                                    ArrPNS(1) & " " & vbCrLf & _
                                    ArrPNS(7)
                End If
                If Not IsDBNull(grdDetail.Item(6, j).Value) Then
                    .Cells(i, 3) = grdDetail.Item(6, j).Value & vbCrLf & _
                                    "(Eselon " & ArrPNS(3) & " TMT " & ArrPNS(6) & ")"
                End If
                If Not IsDBNull(grdDetail.Item(7, j).Value) Then
                    .Cells(i, 4) = grdDetail.Item(7, j).Value
                End If
                If Not IsDBNull(grdDetail.Item(8, j).Value) Then
                    .Cells(i, 5) = grdDetail.Item(8, j).Value
                End If
                If Not IsDBNull(grdDetail.Item(9, j).Value) Then
                    .Cells(i, 6) = grdDetail.Item(9, j).Value
                End If
                If Not IsDBNull(grdDetail.Item(10, j).Value) Then
                    .Cells(i, 7) = grdDetail.Item(10, j).Value
                End If
                i += 1
            Next
            ' i is one past the last written row, so the range ends at i - 1. For example, three
            ' grid rows are written to sheet rows 7-9, i ends at 10, and the bordered range is
            ' A7:K9.
            Dim strRange As String = "A7:K" & CStr(i - 1)
            CType(xlWorksheet.Range(strRange, Type.Missing).Borders.Item(Excel.XlBordersIndex.xlEdgeTop), Excel.Border).LineStyle() = Excel.XlLineStyle.xlContinuous
            CType(xlWorksheet.Range(strRange, Type.Missing).Borders.Item(Excel.XlBordersIndex.xlEdgeBottom), Excel.Border).LineStyle() = Excel.XlLineStyle.xlContinuous
            CType(xlWorksheet.Range(strRange, Type.Missing).Borders.Item(Excel.XlBordersIndex.xlInsideHorizontal), Excel.Border).LineStyle() = Excel.XlLineStyle.xlContinuous
            CType(xlWorksheet.Range(strRange, Type.Missing).Borders.Item(Excel.XlBordersIndex.xlInsideVertical), Excel.Border).LineStyle() = Excel.XlLineStyle.xlContinuous
            CType(xlWorksheet.Range(strRange, Type.Missing).Borders.Item(Excel.XlBordersIndex.xlEdgeLeft), Excel.Border).LineStyle() = Excel.XlLineStyle.xlContinuous
            CType(xlWorksheet.Range(strRange, Type.Missing).Borders.Item(Excel.XlBordersIndex.xlEdgeRight), Excel.Border).LineStyle() = Excel.XlLineStyle.xlContinuous
        End With

        ' The dialog starts in C:\ with the name Book1. Saving happens only when the user clicks
        ' OK. Excel is made visible in either case, so the filled workbook stays open for the
        ' user.
        Dim strFolderPath As String = "C:\"
        Dim strFileName As String = "Book1"
        Using sfd As New SaveFileDialog()
            sfd.InitialDirectory = strFolderPath
            sfd.Title = "Save As"
            sfd.OverwritePrompt = True
            sfd.FileName = strFileName
            sfd.DefaultExt = ".xls"
            sfd.Filter = "Excel Workbook(*.xls)|"
            sfd.AddExtension = True
            If sfd.ShowDialog() = DialogResult.OK Then
                xlWorkbook.SaveAs(sfd.FileName)
            End If
        End Using
        ExcelAppHelp.Visible = True
        ExcelAppHelp = Nothing
        Cursor = Cursors.Default
    End Sub

    Private Sub btnCetak_Click(sender As Object, e As System.EventArgs) Handles btnCetak.Click
        ExpExcl()
    End Sub

    ''' <summary>
    ''' When btnU0 is enabled (browse mode) and txtU0 has text, a change in txtU0 reloads grdDetail
    ''' for that proposal id.
    ''' </summary>
    Private Sub txtU0_TextChanged(sender As Object, e As System.EventArgs) Handles txtU0.TextChanged
        If txtU0.Text <> "" And btnU0.Enabled Then
            SetBap(Int(txtU0.Text))
        End If
    End Sub
End Class
