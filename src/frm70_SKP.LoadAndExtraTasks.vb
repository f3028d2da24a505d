' Partial form code that wires the form's text boxes into control arrays on load, then keeps a
' grid and its detail fields in step with the record whose id sits in tSKP0. Whenever tSKP0
' changes, setTgsTam rebuilds a DataTable from skp_tgstam and binds the grid and the detail
' controls to one shared BindingSource, so moving through the grid moves the fields too. The BtPBB
' buttons switch between browse and edit state, with statTgsTam set to 1 for a new row and 0 for
' an existing one before SimpanTgsTam runs. Saving and deleting both finish by calling
' setTgsTam(True), so the grid always reflects the table again.
Partial Public Class frm70_SKP
    Inherits System.Windows.Forms.Form

    '/* Tugas Tambahan Declaration

#Region "Procedure"

#Region "Setting DataGridView Tugas Tambahan"
    Private Sub SetGrdTgsTam()
        With grdTgsTam
            ' Columns are only touched when rows exist, because setTgsTam binds no source on an
            ' empty result and Columns(0) to Columns(6) would then be out of range; the seven
            ' columns are the aliases a to g of the query.
            If .RowCount <> 0 Then
                ' Columns 0 and 1 carry tgstam_id and tgstam_tab_id, which stay bound to the
                ' fields but are hidden from the grid.
                .Columns(0).Visible = False
                .Columns(1).Visible = False
                .Columns(2).Width = 250
                .Columns(3).Width = 400
                .Columns(4).Width = 65
                .Columns(5).Width = 65
                .Columns(6).Width = 65
                .Columns(0).HeaderText = ""
                .Columns(1).HeaderText = ""
                .Columns(2).HeaderText = "JENIS TUGAS"
                .Columns(3).HeaderText = "NAMA TUGAS"
                .Columns(4).HeaderText = "TGL TUGAS"
                .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(5).HeaderText = "VERIFIKASI"
                .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(6).HeaderText = "TGL VERIFIKASI"
                .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                GridColor(grdTgsTam, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
            End If
        End With
    End Sub
#End Region

#Region "set tgs tambahan"

    ''' <summary>
    ''' Passing False tears everything down; passing True reloads the rows for the current tSKP0 id,
    ''' sorted by tgstam_tgl, and rebinds the grid and the fields.
    ''' </summary>
    Private Sub setTgsTam(ByVal stat As Boolean)

        ' Bindings are cleared first because WinForms throws when a second Binding is added to a
        ' property that is already bound, and this method runs again on every id change, save and
        ' delete.
        txtTgsTam0.DataBindings.Clear()
        txtTgsTam1.DataBindings.Clear()
        txtTgsTam2.DataBindings.Clear()
        cmbTgs.DataBindings.Clear()
        dtKeg.DataBindings.Clear()

        If Not stat Then
            tTgsTam = Nothing
            bsTgsTam = Nothing
            grdTgsTam.DataSource = Nothing
            txtTgsTam0.DataBindings.Clear()
            txtTgsTam1.DataBindings.Clear()
            txtTgsTam2.DataBindings.Clear()
            cmbTgs.DataBindings.Clear()
            dtKeg.DataBindings.Clear()
            Exit Sub
        End If

        tTgsTam = New DataTable
        bsTgsTam = New BindingSource

        ' Int() turns the tSKP0 text into a number, so text that cannot be read as a number raises
        ' a conversion error here. The tSKP0 handler only passes True when the text is not empty.
        Dim SQL As String = "SELECT tgstam_id as a,tgstam_tab_id as b,tgstam_jenis as c,tgstam_nam as d,tgstam_tgl as e,tgstam_ver as f,tgstam_tglver as g FROM skp_tgstam where tgstam_tab_id = " & Int(tSKP0.Text) & " ORDER BY tgstam_tgl"
        tTgsTam = New DataTable
        SetTabelPG(tTgsTam, SQL)
        ' An empty result leaves the table, binding source and grid source all Nothing, so
        ' SetGrdTgsTam is never reached and the fields stay unbound.
        If tTgsTam.Rows.Count = 0 Then
            tTgsTam = Nothing
            bsTgsTam = Nothing

            grdTgsTam.DataSource = Nothing

            txtTgsTam0.DataBindings.Clear()
            txtTgsTam1.DataBindings.Clear()
            txtTgsTam2.DataBindings.Clear()
            cmbTgs.DataBindings.Clear()
            dtKeg.DataBindings.Clear()

            Exit Sub
        End If
        bsTgsTam.DataSource = tTgsTam

        ' Each field binds to a query alias: c to the combo, a (the id) to txtTgsTam0, d to
        ' txtTgsTam1, f to txtTgsTam2 and e to the date picker's Value. Formatting is enabled so
        ' non-text values convert.
        cmbTgs.DataBindings.Add(New Binding("Text", bsTgsTam, "c", True))
        txtTgsTam0.DataBindings.Add(New Binding("Text", bsTgsTam, "a", True))
        txtTgsTam1.DataBindings.Add(New Binding("Text", bsTgsTam, "d", True))
        txtTgsTam2.DataBindings.Add(New Binding("Text", bsTgsTam, "f", True))
        dtKeg.DataBindings.Add(New Binding("Value", bsTgsTam, "e", True))

        ' The grid is bound only after the fields, so one BindingSource position drives both.
        grdTgsTam.DataSource = bsTgsTam
        SetGrdTgsTam()
    End Sub
#End Region

#End Region

#Region "Form"


    Private Sub frmSKPbaru_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting the culture before anything is loaded fixes number and date parsing and
        ' formatting to en-US, for example the period as decimal separator.
        Application.CurrentCulture = New System.Globalization.CultureInfo("EN-US")
        SetLayar(Me)
        ' ReDim txtSKP(10) gives eleven slots, 0 to 10, matching tSKP0 to tSKP10; the arrays below
        ' follow the same rule, so txtSKPdet holds fourteen and txtprog ten.
        ReDim txtSKP(10)
        txtSKP(0) = tSKP0
        txtSKP(1) = tSKP1
        txtSKP(2) = tSKP2
        txtSKP(3) = tSKP3
        txtSKP(4) = tSKP4
        txtSKP(5) = tSKP5
        txtSKP(6) = tSKP6
        txtSKP(7) = tSKP7
        txtSKP(8) = tSKP8
        txtSKP(9) = tSKP9
        txtSKP(10) = tSKP10

        ReDim txtSKPdet(13)
        txtSKPdet(0) = tIdTabDet
        txtSKPdet(1) = txtY1
        txtSKPdet(2) = txtY2
        txtSKPdet(3) = txtY3
        txtSKPdet(4) = txtY4
        txtSKPdet(5) = txtY5
        txtSKPdet(6) = txtY6
        txtSKPdet(7) = txtP1
        txtSKPdet(8) = txtP2
        txtSKPdet(9) = txtP3
        txtSKPdet(10) = txtP4
        txtSKPdet(11) = txtP5
        txtSKPdet(12) = txtP6
        txtSKPdet(13) = tCapSKP

        ReDim txtUrtug(10)
        txtUrtug(0) = txtT1
        txtUrtug(1) = txtT2
        txtUrtug(2) = txtT3
        txtUrtug(3) = txtT4
        txtUrtug(4) = txtT5
        txtUrtug(5) = txtT6
        txtUrtug(6) = txtT7
        txtUrtug(7) = txtT8
        txtUrtug(8) = txtT9
        txtUrtug(9) = txtT10
        txtUrtug(10) = txtT11

        ReDim txtprog(9)
        txtprog(0) = txt0
        txtprog(1) = txt1
        txtprog(2) = txt2
        txtprog(3) = txt3
        txtprog(4) = txt4
        txtprog(5) = txt5
        txtprog(6) = txt6
        txtprog(7) = txt7
        txtprog(8) = txt8
        txtprog(9) = txt9

        ' The control arrays are all filled before any of the calls below run.
        CariTabelSkp(nipPns)

        setBindingSKP()
        LockKontrak(True)
        SetBtnKon(True)

        SetBtnUrtug(True)

        LockTgs(True)
        SetBtnKeg(True)
        LockKeg(True)

        SetBtnDet(True)
        LockTgsTam(True)

        ' The form starts in browse state, with every section locked and its buttons in their
        ' default state.
        SetLeftMenu("Kontrak")
        btnRefresh.Focus()
    End Sub

#End Region

#Region "Kontrak"

    Private Sub tSKP0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tSKP0.TextChanged
        ' An empty id means no record is selected, so both dependent sections are cleared instead
        ' of queried.
        If tSKP0.Text = "" Then
            SetSKPdetil(False)
            setTgsTam(False)
            Exit Sub
        End If
        SetSKPdetil(True)
        setTgsTam(True)
    End Sub

    Private Sub tIdTabDet_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tIdTabDet.TextChanged
        If tIdTabDet.Text = "" Then
            SetUrtug(False)
            Exit Sub
        End If
        SetUrtug(True)
        ' Only the month parts count: dt1 in March and dt2 in June give 6 - 3 + 1 = 4, and years
        ' are ignored.
        Bulan = Month(dt2.Value) - Month(dt1.Value) + 1
    End Sub

    Private Sub lblPkp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPkp.Click
        frm71_SKPPenilaian.Show()
        ' The form is disabled and hidden while frm71_SKPPenilaian is shown.
        Me.Enabled = False : Me.Visible = False
    End Sub

#End Region

#Region "Deskripsi"

    Private Sub txtT1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtT1.TextChanged
        If txtT1.Text = "" Then
            SetProgres(False)
            Exit Sub
        End If
        SetProgres(True)
    End Sub

#End Region

#Region "Urtug"

    ''' <summary>
    ''' Empty text is ignored; any other value reloads the Urtug section and then calls SetSKP.
    ''' </summary>
    Private Sub tBantu_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tBantu.TextChanged
        If tBantu.Text <> "" Then
            SetUrtug(True)
            SetSKP()
        End If
    End Sub

#End Region

#Region "Lampiran"

    '/* Print PDF SKP
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Both branches show a message and exit, so nothing else happens on this click.
        If tSKP10.Text = "1" Then
            MsgBox("mohon maaf, SKP telah diverifikasi, tidak dapat diubah lagi", MsgBoxStyle.Critical, "SKP TELAH SELESAI")
            Exit Sub
        Else : MsgBox("On progres", MsgBoxStyle.Critical, "DALAM PENGEMBANGAN") : Exit Sub
        End If


    End Sub

    '/* Print PDF Prestasi Pegawai
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        frm73_SKPPrestasiKerja.Show()
        Me.Enabled = False
    End Sub

#End Region

#Region "Tugas Tambahan"

    Private Sub BtPBB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtPBB1.Click

        ' Only the PNS user may add; statTgsTam = 1 marks the pending save as a new row.
        If JendelaUser = "PNS" Then
            SetBtnDet(False)
            LockTgsTam(False)
            KosongTgsTam()
            statTgsTam = 1
            cmbTgs.Focus()
            chkTgsTam.Enabled = False
        Else
            MsgBox("Anda tidak bisa menambah kegiatan !", MsgBoxStyle.Information)
        End If

    End Sub

    Private Sub BtPBB2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtPBB2.Click
        ' txtTgsTam0 is bound to the id column, so empty text means no grid row is current.
        If txtTgsTam0.Text = "" Then
            MsgBox("Tidak ada Tugas terpilih !")
            Exit Sub
        End If
        ' Both branches open the row for editing with statTgsTam = 0; only the non-PNS branch
        ' enables chkTgsTam, and only the PNS branch focuses the combo.
        If JendelaUser = "PNS" Then
            SetBtnDet(False)
            LockTgsTam(False)
            statTgsTam = 0
            cmbTgs.Focus()
            chkTgsTam.Enabled = False
        Else
            statTgsTam = 0
            SetBtnDet(False)
            LockTgsTam(False)
            chkTgsTam.Enabled = True
        End If

    End Sub

    Private Sub BtPBB3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtPBB3.Click
        ' After saving, the table is reloaded from the database so the grid shows the stored row,
        ' then the section returns to browse state.
        SimpanTgsTam()
        statTgsTam = 0
        setTgsTam(True)
        SetBtnDet(True)
        LockTgsTam(True)
        chkTgsTam.Enabled = False
    End Sub

    Private Sub BtPBB4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtPBB4.Click
        ' Cancel restores button and lock state without saving or reloading.
        SetBtnDet(True)
        LockTgsTam(True)
        chkTgsTam.Enabled = False
    End Sub

    Private Sub BtPBB5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtPBB5.Click
        If JendelaUser = "PNS" Then
            If txtTgsTam0.Text = "" Then
                MsgBox("Tidak ada Tugas terpilih !")
                Exit Sub
            End If
            ' The delete runs only on Yes, but the reload and browse state that follow run on
            ' either answer.
            If MsgBox("Yakin anda akan menghapus data ini ?", vbQuestion + vbYesNo) = vbYes Then
                Eksekusi("delete from skp_tgstam where tgstam_id = " & Int(txtTgsTam0.Text))
            End If
            setTgsTam(True)
            SetBtnDet(True)
            LockTgsTam(True)
        Else
            MsgBox("Anda tidak diperbolehkan menghapus data ini !", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub txtTgsTam1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTgsTam1.KeyPress
        ' Enter moves focus as Tab does, and backspace (8) always passes.
        If Asc(e.KeyChar) = 13 Then SendKeys.Send("{TAB}") : Exit Sub
        If Asc(e.KeyChar) <> 8 Then
            If Not IsNumeric(e.KeyChar) Then
                ' Besides digits, this accepts '.', space, ',', DEL and codes 66 to 122; the range
                ' is strict, so 'A' (65) is refused while 'B' to 'Z', the symbols between them and
                ' 'a', and 'a' to 'z' pass.
                If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> 32) And (Asc(e.KeyChar) <> 44) And (Asc(e.KeyChar) <> 127) And (Not (Asc(e.KeyChar) > 65 And Asc(e.KeyChar) < 123)) Then
                    MessageBox.Show("karakter tidak dapat diterima")
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    Private Sub txtTgsTam2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTgsTam2.TextChanged
        ' Text of exactly "0" clears the check box; any other text, including empty, ticks it.
        If txtTgsTam2.Text = "0" Then
            chkTgsTam.Checked = False
        Else
            chkTgsTam.Checked = True
        End If
    End Sub
#End Region

#Region "Lampiran"

    Private Sub pUtama_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pUtama.Resize
        ' Both line panels stay 20 pixels narrower than pUtama at every size.
        pLine0.Width = pUtama.Width - 20
        pLine1.Width = pUtama.Width - 20
    End Sub

    Private Sub PgrdTgsTam_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PgrdTgsTam.Resize
        SetGridPos(PgrdTgsTam, grdTgsTam)
    End Sub

#End Region

    Private Sub grdUrtug_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles grdUrtug.CellFormatting
        ' This runs on every cell formatting event, so GridKet is called once for each cell the
        ' grid formats.
        GridKet(grdUrtug)
    End Sub

    ''' <summary>
    ''' One handler serves seven boxes: it accepts digits, '.', backspace and DEL, turns Enter into
    ''' Tab, and refuses every other key.
    ''' </summary>
    Private Sub txtT4_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtT4.KeyPress, txtT5.KeyPress, txtT7.KeyPress, txtT8.KeyPress, txtT10.KeyPress, txtT6.KeyPress, txtT9.KeyPress
        If Asc(e.KeyChar) = 13 Then SendKeys.Send("{TAB}") : Exit Sub
        If Asc(e.KeyChar) <> 8 Then
            If Not IsNumeric(e.KeyChar) Then
                If Asc(e.KeyChar) <> 46 Then
                    If (Asc(e.KeyChar) <> 127) Then
                        MessageBox.Show("Ketik angka atau huruf")
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

End Class
