' Lets the user browse, add, edit and delete proposal records from mts_usul of type '071' with
' status 1 for the year chosen in cb0, and drag this borderless form by its top panel. LoadUsul
' fills the shared table tUsul, and setBinding attaches it through the shared BindingSource sUsul
' to the grid and the edit fields. Moving to another row changes txt0, whose handler reloads the
' detail list for that id. BtnT and BtnU set the flag x to choose insert or update, and BtnS later
' passes x to SimpanUsul. Saving, cancelling and deleting all reload through LoadUsul before the
' year filter is applied to sUsul.
Partial Public Class frm21_Cuti
    Inherits System.Windows.Forms.Form

#Region "BORDER LESS FORM"
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' ORs an extra class-style bit into the styles Windows reads when it creates the
            ' window handle, keeping the styles the base form already set.
            cp.ClassStyle = cp.ClassStyle Or &H200

            Return cp
        End Get
    End Property

    Private Sub pTop_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        ' Screen coordinates are stored rather than panel coordinates, so the offset stays correct
        ' while the form itself moves under the cursor.
        Dim xy As Point = PointToScreen(e.Location)

        m_OldX = xy.X
        m_OldY = xy.Y

        m_MousePressed = True
    End Sub

    Private Sub pTop_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        ' Dragging is ignored while m_WindowState is Maximized.
        If m_MousePressed = True AndAlso m_WindowState <> FormWindowState.Maximized Then
            Dim xy As Point = PointToScreen(e.Location)

            ' Moves the form by the cursor's change since the last event. For example, old 100,50
            ' and new 110,55 move the form 10 right and 5 down. The new point then becomes the
            ' reference for the next move.
            Me.Location = New Point((Me.Location.X + (xy.X - m_OldX)), (Me.Location.Y + (xy.Y - m_OldY)))

            m_OldX = xy.X
            m_OldY = xy.Y
        End If
    End Sub

    Private Sub ptop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub
#End Region


#Region "Back"
    Private Sub PicX_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PicX.MouseDown
        ' Each hover state swaps the back arrow's image. The old image is disposed before it is
        ' replaced, so repeated mouse events do not pile up undisposed bitmaps.
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = DirectCast(RM.GetObject("LeftArrowBlack"), System.Drawing.Image)
    End Sub

    Private Sub PicX_MouseMove(sender As Object, e As System.EventArgs) Handles PicX.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = DirectCast(RM.GetObject("LeftArrowGray"), System.Drawing.Image)
    End Sub

    Private Sub PicX_MouseLeave(sender As Object, e As System.EventArgs) Handles PicX.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = DirectCast(RM.GetObject("LeftArrowWhite"), System.Drawing.Image)
    End Sub

    Private Sub PicX_Click(sender As Object, e As System.EventArgs) Handles PicX.Click
        ' The menu form is shown again before this form closes, so the application still has a
        ' visible window.
        frm0_menu.Visible = True
        Me.Close()
        frm0_menu.Focus()
    End Sub
#End Region

    Private Sub LoadStat()
        Dim tStat As New DataTable
        ' Columns are aliased to a and b so that the ValueMember and DisplayMember below can name
        ' them. An empty result leaves cbStat unchanged.
        SetTabelPG(tStat, "SELECT stat_id as a, stat_nam as b FROM mts_stat ORDER BY stat_id")
        If tStat.Rows.Count <> 0 Then
            cbStat.DataSource = tStat
            cbStat.ValueMember = "a"
            cbStat.DisplayMember = "b"
        End If
        tStat = Nothing
    End Sub

    Private Sub LoadUsul()
        Dim sy As String

        ' With the 020301 authority, the query returns proposals from every unit. Otherwise it
        ' adds a prefix match on usul_idunitor against unit. Both queries return the same eleven
        ' columns in the order MyHeader expects for the "Usul" layout.
        If CekOtoritas(Pengguna(1), "020301") Then
            sy = "SELECT usul_id,usul_nosk,usul_tglsk,refusul_name,stat_nam, usul_jml,usul_idjenis, " _
                        & "date_part('year',usul_tglsk) as h, usul_stat, usul_unitor, usul_idunitor " _
                        & "FROM mts_usul a, mts_refusul b, mts_stat x " _
                        & "WHERE a.usul_idjenis = b.refusul_id And a.usul_stat = x.stat_id " _
                        & "AND usul_idjenis = '071' AND usul_stat = 1 " _
                        & "AND date_part('year',usul_tglsk) = '" & cb0.Text.Replace("'", "''") & "' " _
                        & "order by usul_stat, usul_tglsk DESC"

        Else
            sy = "SELECT usul_id,usul_nosk,usul_tglsk,refusul_name,stat_nam, usul_jml,usul_idjenis, " _
                        & "date_part('year',usul_tglsk) as tahun, usul_stat, usul_unitor, usul_idunitor " _
                        & "FROM mts_usul a, mts_refusul b, mts_stat x " _
                        & "WHERE a.usul_idjenis = b.refusul_id And a.usul_stat = x.stat_id " _
                        & "AND usul_idjenis = '071' AND usul_stat = 1 " _
                        & "AND date_part('year',usul_tglsk) = '" & cb0.Text.Replace("'", "''") & "' AND a.usul_idunitor LIKE '" & Replace(unit, "'", "''") & "%' " _
                        & "order by usul_stat, usul_tglsk DESC"
        End If


        ' A fresh table replaces the old one, so rows from an earlier year or query never mix in.
        tUsul = New DataTable
        SetTabel(tUsul, sy, "sebelas")

        If tUsul.Rows.Count <> 0 Then
            sUsul = New BindingSource
            setBinding(True)
            ' Loads the detail rows for the proposal that is current after binding, identified by
            ' the id bound to txt0.
            LoadDetil(CInt(Desimal(txt0.Text)))
        Else
            MsgBox("Data tidak ada!!!", vbInformation + vbOKOnly, "BELUM ADA USULAN")
            ' setBinding(False) writes to sUsul.DataSource, so it is called only once sUsul
            ' exists. dt0 is cleared separately because that branch does not unbind it.
            If sUsul IsNot Nothing Then setBinding(False)
            dt0.DataBindings.Clear()
            txt0.Text = ""
            statU.Text = ""
            KosongUsul()
            grdUsul.DataSource = Nothing
        End If

    End Sub

    Private Sub MyHeader(ByVal myGrd As DataGridView, ByVal Jen As String)
        Dim EGrid As DataGridView : EGrid = myGrd

        If Jen = "Usul" Then
            EGrid.Columns(0).Visible = False
            EGrid.Columns(1).HeaderText = "NOMOR"
            EGrid.Columns(1).Width = 100
            EGrid.Columns(2).HeaderText = "TGL"
            EGrid.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            EGrid.Columns(2).Width = 70
            EGrid.Columns(3).Visible = False
            EGrid.Columns(4).HeaderText = "STATUS"
            EGrid.Columns(4).Width = 70
            EGrid.Columns(5).Visible = False
            EGrid.Columns(6).Visible = False
            EGrid.Columns(7).Visible = False
            EGrid.Columns(8).Visible = False
            EGrid.Columns(9).HeaderText = "UNIT/PERANGKAT DAERAH"
            ' The unit column takes whatever width the fixed columns leave. For example, a
            ' 700-pixel grid gives it 400.
            EGrid.Columns(9).Width = EGrid.Width - 300
            EGrid.Columns(10).Visible = False
        Else
            ' The detail layout addresses columns up to index 22, so the grid it is given must
            ' have at least 23 columns.
            EGrid.Columns(0).Visible = False
            EGrid.Columns(1).Visible = False
            EGrid.Columns(2).HeaderText = "NIP"
            EGrid.Columns(2).Width = 120
            EGrid.Columns(3).HeaderText = "NAMA"
            EGrid.Columns(3).Width = 150

            EGrid.Columns(5).HeaderText = "UNIT/PERANGKAT DAERAH"
            EGrid.Columns(5).Width = 140
            EGrid.Columns(6).HeaderText = "GOLONGAN RUANG "
            EGrid.Columns(6).Width = 90
            EGrid.Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            EGrid.Columns(7).Visible = False
            EGrid.Columns(8).HeaderText = "MULAI"
            EGrid.Columns(8).Width = 70
            EGrid.Columns(9).HeaderText = "SAMPAI"
            EGrid.Columns(9).Width = 70
            EGrid.Columns(10).HeaderText = "JML"
            EGrid.Columns(10).Width = 35
            EGrid.Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            EGrid.Columns(11).Visible = False
            EGrid.Columns(12).HeaderText = "STATUS"
            EGrid.Columns(12).Width = 80
            EGrid.Columns(13).HeaderText = "KETERANGAN"
            EGrid.Columns(13).Width = 140
            EGrid.Columns(14).Visible = False
            EGrid.Columns(15).Visible = False
            EGrid.Columns(16).Visible = False
            EGrid.Columns(17).HeaderText = "NO USUL"
            EGrid.Columns(17).Width = 90
            EGrid.Columns(18).HeaderText = "TGL USUL"
            EGrid.Columns(18).Width = 70
            EGrid.Columns(18).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            EGrid.Columns(19).Visible = False
            EGrid.Columns(20).Visible = False
            EGrid.Columns(21).Visible = False
            EGrid.Columns(22).Visible = False
            ' With a 1000-pixel grid, 1000 - 1100 is negative, so Math.Max falls back to the
            ' column's minimum width.
            EGrid.Columns(4).HeaderText = "JABATAN"
            ' Set last and sized as EGrid.Width - 1100, at least the column's minimum width.
            EGrid.Columns(4).Width = Math.Max(EGrid.Columns(4).MinimumWidth, EGrid.Width - 1100)
        End If

        GridColor(myGrd, Color.FromArgb(50, 103, 158), Color.FromArgb(198, 214, 232), Color.SteelBlue)
        EGrid = Nothing
    End Sub

    ''' <summary>
    ''' True is browse mode: add, edit, delete, C and K are enabled, and save and cancel are
    ''' disabled. False reverses this for editing. BtnWarna runs after the Enabled changes,
    ''' presumably so the colours match the new state. C and K use ay instead of ax.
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
    ''' While editing (rOnly False), the grid is disabled so the current row, and with it the bound
    ''' fields, cannot change mid-edit.
    ''' </summary>
    Private Sub LockUsul(ByVal rOnly As Boolean)
        txt1.ReadOnly = rOnly
        dt0.Enabled = Not rOnly
        grdUsul.Enabled = rOnly
    End Sub

    Private Sub KosongUsul()
        txt1.Text = ""
        txt2.Text = ""
        ' The date resets to the current moment rather than to an empty value.
        dt0.Value = Now
    End Sub

    Private Sub setBinding(ByVal Nyambung As Boolean)
        If Nyambung = False Then
            txt0.DataBindings.Clear()
            txt1.DataBindings.Clear()
            txt2.DataBindings.Clear()
            statU.DataBindings.Clear()

            sUsul.DataSource = Nothing
        Else
            ' Existing bindings are cleared first, because WinForms throws if the same property is
            ' bound twice.
            txt0.DataBindings.Clear()
            txt1.DataBindings.Clear()
            txt2.DataBindings.Clear()
            statU.DataBindings.Clear()
            dt0.DataBindings.Clear()

            sUsul.DataSource = tUsul
            grdUsul.DataSource = sUsul

            txt0.DataBindings.Add(New Binding("Text", sUsul, "a", True))
            txt1.DataBindings.Add(New Binding("Text", sUsul, "b", True))
            txt2.DataBindings.Add(New Binding("Text", sUsul, "g", True))
            statU.DataBindings.Add(New Binding("Text", sUsul, "i", True))
            ' OnValidation writes the date back only when the picker validates. Now is shown when
            ' the bound cell is null.
            dt0.DataBindings.Add(New Binding("Value", sUsul, "c", True, DataSourceUpdateMode.OnValidation, Now))

            MyHeader(grdUsul, "Usul")
        End If
    End Sub

    Public Sub SimpanUsul(ByVal Tmb As Boolean)
        Dim sy As String = ""
        ' Lok is derived from Pengguna(4) and stored as usul_unitor on insert only. Updates leave
        ' the unit columns untouched.
        Dim Lok As String = InsDuk(Pengguna(4))

        If Tmb = True Then
            ' New rows always get type '071' and status 1, with the creator taken from
            ' Pengguna(1). Dates are written as yyyy-MM-dd text, and quotes in user text are
            ' doubled.
            sy = "INSERT INTO mts_usul (usul_nosk,usul_tglsk,usul_idjenis,usul_stat," _
                      & "creaby,creadt,usul_idunitor,usul_unitor) " _
                      & "VALUES ('" & txt1.Text.Replace("'", "''") & "','" & Format(dt0.Value, "yyyy-MM-dd") & "','071',1,'" _
                      & Replace(Pengguna(1), "'", "''") & "','" & Format(Now, "yyyy-MM-dd") & "','" & Replace(Pengguna(4), "'", "''") & "','" _
                      & Replace(Lok, "'", "''") & "')"
        Else
            ' The row to update is the one whose id is bound to txt0. The id text goes through
            ' Desimal and then CInt.
            Dim idUsul As Integer = CInt(Desimal(txt0.Text))
            sy = "UPDATE mts_usul SET usul_nosk = '" & txt1.Text.Replace("'", "''") & "', usul_tglsk = '" _
                      & Format(dt0.Value, "yyyy-MM-dd") & "', usul_idjenis = '071', usul_stat = 1, updtby = '" _
                      & Replace(Pengguna(1), "'", "''") & "', updtdt = '" & Format(Now, "yyyy-MM-dd") & "' WHERE usul_id = " & idUsul.ToString()
            ' Before the proposal itself is updated, every mts_cuti row linked to it has its
            ' status set back to 1.
            Eksekusi("UPDATE mts_cuti SET mcuti_stat = 1 WHERE mcuti_sulct_id = " & idUsul.ToString())
        End If
        Eksekusi(sy)
    End Sub
    ''' <summary>
    ''' Add mode: the fields are emptied, and x = True makes the next save insert instead of update.
    ''' </summary>
    Private Sub BtnT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnT.Click
        SetBtnUsul(False)
        LockUsul(False)
        KosongUsul()
        x = True
        txt1.Focus()
    End Sub

    Private Sub BtnU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnU.Click
        SetBtnUsul(False)
        LockUsul(False)
        ' Edit mode keeps the bound values in the fields. x = False makes the save update the
        ' current row.
        x = False
        txt1.Focus()
    End Sub

    Private Sub BtnS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnS.Click
        If txt1.Text = "" Then
            MsgBox("Nomor Pengantar tidak boleh kosong !", vbInformation + vbOKOnly)
            txt1.Focus()
            Exit Sub
        End If
        ' Buttons and field locks return to browse mode before the save, then x resets so the next
        ' save defaults to update.
        SetBtnUsul(True)
        LockUsul(True)
        SimpanUsul(x)
        x = False
        LoadUsul()
        ' After the reload, the binding source is narrowed to rows whose h column equals the
        ' selected year.
        sUsul.Filter = "h = '" & cb0.Text.Replace("'", "''") & "'"
    End Sub

    Private Sub BtnB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnB.Click
        SetBtnUsul(True)
        LockUsul(True)
        x = False
        ' Cancelling discards edits by reloading from the database. The filter is skipped when no
        ' rows came back.
        LoadUsul()
        If tUsul.Rows.Count = 0 Then Exit Sub
        sUsul.Filter = "h = '" & cb0.Text.Replace("'", "''") & "'"
    End Sub

    Private Sub BtnH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnH.Click
        ' Only status "1" rows can be deleted. An empty status means no row is bound, and any
        ' other status is refused. Deletion also removes the mts_cuti rows linked to the proposal.
        If statU.Text = "1" Then
            If MsgBox("Konvirmasi data : " & txt1.Text & " akan dihapus ?", vbQuestion + vbYesNo, "KONVIRMASI PENGHAPUSAN") = vbYes Then
                Dim idUsul As Integer = CInt(Desimal(txt0.Text))
                Eksekusi("DELETE FROM mts_usul WHERE usul_id = " & idUsul.ToString())
                Eksekusi("DELETE FROM mts_cuti WHERE mcuti_sulct_id = " & idUsul.ToString())
            End If
        ElseIf statU.Text = "" Then
            MsgBox("Data tidak ada")
        Else
            MsgBox("Maaf data yang sudah terkirim tidak dapat dihapus")
        End If

        ' The list is reloaded in every branch, including when the user declines the confirmation.
        LoadUsul()
        If tUsul.Rows.Count = 0 Then Exit Sub
        sUsul.Filter = "h = '" & cb0.Text.Replace("'", "''") & "'"
    End Sub

    ''' <summary>
    ''' txt0 changes whenever the binding moves to another row, so this handler refills cbU and
    ''' reloads the details for the new id. It does nothing when txt0 is cleared.
    ''' </summary>
    Private Sub txt0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt0.TextChanged
        Dim tJen As DataTable
        tJen = New DataTable
        If txt0.Text <> "" Then
            SetTabel(tJen, "SELECT cuti_id,cuti_jenis FROM mts_refcuti ORDER BY cuti_id", "dua")

            cbU.DataSource = tJen
            cbU.ValueMember = "a"
            cbU.DisplayMember = "b"
            LoadDetil(CInt(Desimal(txt0.Text)))
        End If
        tJen = Nothing
    End Sub

End Class
