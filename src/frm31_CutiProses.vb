' Lists leave requests (mts_cuti rows with status above 1) for a chosen year, leave type and
' status, binds the selected row to text boxes, and moves a request between statuses: 3 when
' numbered, 4 when rejected and back to 2, 5 when finished, and 6 when picked up. Each status
' change is an UPDATE keyed on the id in t0, followed by LoadData, which rebuilds tLayanan, a
' fresh BindingSource Bsf, the grid columns and the field bindings from a new query. For rows in
' status 3 or 5 it fills the mtsct table and runs a Word mail merge from report.mdb to produce the
' letter. It also writes Excel workbooks for a recap and a pick-up receipt. Bsf stays Nothing
' until the first LoadData, and the combo handlers use that to tell start-up from user changes.
Imports Word = Microsoft.Office.Interop.Word
Imports Excel = Microsoft.Office.Interop.Excel

Public Class frm31_CutiProses
    ''' <summary>
    ''' Holds the rows of the last LoadData query. Its columns carry the one-letter aliases a to o,
    ''' which also serve as the grid column names, the binding members and the Bsf filter fields
    ''' used below.
    ''' </summary>
    Dim tLayanan As DataTable
    ''' <summary>
    ''' tStat and tJen are the lookup tables behind the status and leave-type combos. setCombo fills
    ''' them, and each row has an id a and a name b.
    ''' </summary>
    Dim tStat As New DataTable
    Dim tJen As New DataTable
    ''' <summary>
    ''' Replaced by a new BindingSource on every LoadData. Its current position drives every bound
    ''' text box, so the buttons act on whichever row the grid has selected.
    ''' </summary>
    Dim Bsf As BindingSource
    Dim RM As Resources.ResourceManager
    ''' <summary>
    ''' ORs an extra bit into the window class style. Windows Forms reads this property when it
    ''' creates the window handle, so the style applies from creation.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or 512
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' Dragging is skipped while this holds Maximized. Nothing in this form changes it from Normal.
    ''' </summary>
    Dim m_WindowState As FormWindowState = FormWindowState.Normal
    Private m_MousePressed As Boolean
    ''' <summary>
    ''' Last pointer position in screen coordinates. Screen rather than client coordinates are used
    ''' because the form itself moves under the pointer during the drag.
    ''' </summary>
    Private m_OldX, m_OldY As Integer

    ''' <summary>
    ''' Starts a drag of the form by its top panel by recording where the pointer was pressed.
    ''' </summary>
    Private Sub pTop_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        Dim xmouse As Point = Me.PointToScreen(e.Location)
        m_OldX = xmouse.X
        m_OldY = xmouse.Y
        m_MousePressed = True
    End Sub

    Private Sub pTop_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        If m_MousePressed AndAlso m_WindowState <> FormWindowState.Maximized Then
            Dim xmouse As Point = Me.PointToScreen(e.Location)
            ' Moves the form by the pointer's change since the last event. For example, going from
            ' (400,300) to (410,295) moves the form 10 right and 5 up. The new position is stored
            ' so the next change is measured from here.
            Me.Location = New Point(Me.Location.X + (xmouse.X - m_OldX), Me.Location.Y + (xmouse.Y - m_OldY))
            m_OldX = xmouse.X
            m_OldY = xmouse.Y
        End If
    End Sub

    Private Sub ptop_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub

    Private Sub PicX_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PicX.MouseDown
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        ' The previous image is disposed before the next one is loaded, because these handlers
        ' fire on every mouse move over the picture.
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowBlack")
    End Sub

    Private Sub PicX_MouseMove(sender As Object, e As System.EventArgs) Handles PicX.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowGray")
    End Sub

    Private Sub PicX_MouseLeave(sender As Object, e As System.EventArgs) Handles PicX.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowWhite")
    End Sub

    ''' <summary>
    ''' Shows the menu form again, closes this one and hands focus back to the menu.
    ''' </summary>
    Private Sub PicX_Click(sender As Object, e As System.EventArgs) Handles PicX.Click
        frm0_menu.Visible = True
        Me.Close()
        frm0_menu.Focus()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid and bindings for year xTh, using the leave type in cB0 and the status in
    ''' cBu.
    ''' </summary>
    Public Sub LoadData(xTh As String)
        myGrd.DataSource = Nothing
        myGrd.Refresh()
        ' MyHeader appends a new chk column on every load, so the columns must be cleared first.
        ' Otherwise each reload would add one more checkbox column.
        myGrd.Columns.Clear()
        myGrd.Rows.Clear()
        tLayanan = New DataTable
        Dim Str As String = ""

        ' "Semua" drops the status condition. Otherwise the status name must equal cBu.Text. Both
        ' queries keep only statuses above 1, start dates in year xTh and the leave type named in
        ' cB0, and sort the highest status first.
        If cBu.Text = "Semua" Then
            Str = "SELECT a.mcuti_id as a,a.mcuti_nip as b,a.mcuti_nama as c,a.mcuti_unor as d,a.mcuti_jenis as e,b.cuti_jenis as f,a.mcuti_stat as g, d.stat_nam as h, a.mcuti_jab as i, a.mcuti_nosurat as j, a.mcuti_tglsrt as k, a.mcuti_jml as l,a.mcuti_tglawl as m, a.mcuti_tglakh as n,a.mcuti_gol as o FROM mts_cuti a, mts_refcuti b, mts_stat d WHERE a.mcuti_jenis = b.cuti_id AND a.mcuti_stat = d.stat_id AND a.mcuti_stat > 1 AND EXTRACT(YEAR FROM mcuti_tglawl) = '" & SqlStr(xTh) & "' AND b.cuti_jenis = '" & SqlStr(cB0.Text) & "' ORDER BY mcuti_stat DESC, mcuti_jenis DESC"
        Else
            Str = "SELECT a.mcuti_id as a,a.mcuti_nip as b,a.mcuti_nama as c,a.mcuti_unor as d,a.mcuti_jenis as e,b.cuti_jenis as f,a.mcuti_stat as g, d.stat_nam as h, a.mcuti_jab as i, a.mcuti_nosurat as j, a.mcuti_tglsrt as k, a.mcuti_jml as l,a.mcuti_tglawl as m, a.mcuti_tglakh as n,a.mcuti_gol as o FROM mts_cuti a, mts_refcuti b, mts_stat d WHERE a.mcuti_jenis = b.cuti_id AND a.mcuti_stat = d.stat_id AND a.mcuti_stat > 1 AND EXTRACT(YEAR FROM mcuti_tglawl) = '" & SqlStr(xTh) & "' AND b.cuti_jenis = '" & SqlStr(cB0.Text) & "' AND d.stat_nam = '" & SqlStr(cBu.Text) & "' ORDER BY mcuti_stat DESC, mcuti_jenis DESC"
        End If
        ' An empty result leaves the grid and boxes unbound rather than bound to an empty table.
        SetTabelPG(tLayanan, Str)
        If tLayanan.Rows.Count <> 0 Then
            Bsf = New BindingSource
            setBinding(True)
        Else
            Bsf = New BindingSource
            setBinding(False)
        End If
    End Sub

    ''' <summary>
    ''' Nyambung chooses between binding to tLayanan and leaving every control unbound.
    ''' </summary>
    Private Sub setBinding(ByVal Nyambung As Boolean)
        ' Old bindings are cleared first. Adding a second Text binding to the same control raises
        ' an error, and the old ones would still point at the previous BindingSource.
        t0.DataBindings.Clear()
        t1.DataBindings.Clear()
        t2.DataBindings.Clear()
        t3.DataBindings.Clear()
        TxStat.DataBindings.Clear()
        txtJenis.DataBindings.Clear()
        tU2.DataBindings.Clear()
        tU4.DataBindings.Clear()
        dtU2.DataBindings.Clear()
        dtU4.DataBindings.Clear()
        dtU5.DataBindings.Clear()

        Bsf.DataSource = Nothing
        myGrd.DataSource = Nothing
        ' When Nyambung is False, Bsf keeps no data source and MyHeader is not called, so no chk
        ' column exists.
        If Nyambung = True Then
            Bsf.DataSource = tLayanan
            myGrd.DataSource = Bsf

            ' t0 gets the id, t1 the name, t3 the NIP and t2 the unit. TxStat gets the numeric
            ' status and txtJenis the type name. tU2 and dtU2 get the letter number and date, tU4
            ' the day count, and dtU4 and dtU5 the start and end dates. The buttons read t0, t1,
            ' t3, tU2 and TxStat from here.
            t0.DataBindings.Add(New Binding("Text", Bsf, "a", True))
            t1.DataBindings.Add(New Binding("Text", Bsf, "c", True))
            t3.DataBindings.Add(New Binding("Text", Bsf, "b", True))
            t2.DataBindings.Add(New Binding("Text", Bsf, "d", True))
            TxStat.DataBindings.Add(New Binding("Text", Bsf, "g", True))
            txtJenis.DataBindings.Add(New Binding("Text", Bsf, "f", True))
            tU2.DataBindings.Add(New Binding("Text", Bsf, "j", True))
            dtU2.DataBindings.Add(New Binding("Text", Bsf, "k", True))
            tU4.DataBindings.Add(New Binding("Text", Bsf, "l", True))
            dtU4.DataBindings.Add(New Binding("Text", Bsf, "m", True))
            dtU5.DataBindings.Add(New Binding("Text", Bsf, "n", True))
            MyHeader()
        End If
    End Sub

    Private Sub MyHeader()
        Dim CekBoxColumn As New DataGridViewCheckBoxColumn
        With myGrd
            .Columns.Add(CekBoxColumn)
            With CekBoxColumn
                .Width = 50
                .HeaderText = "Pilih"
                .Name = "chk"
            End With
            ' Column 0 is the id, and 4, 6 and 8 are the type id, status id and position. They are
            ' hidden but still readable: InsertMdb takes the position from column 8.
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "NIP"
            .Columns(1).Width = 120
            .Columns(2).HeaderText = "NAMA"
            .Columns(2).Width = 190
            .Columns(2).DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns(3).HeaderText = "UNIT KERJA"
            .Columns(3).Width = 280
            .Columns(3).DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns(4).Visible = False
            .Columns(5).HeaderText = "JENIS"
            .Columns(5).Width = 120
            .Columns(6).Visible = False
            .Columns(7).HeaderText = "STATUS USULAN"
            .Columns(7).Width = 155
            .Columns(8).Visible = False
            .Columns(9).HeaderText = "NO SURAT"
            .Columns(9).Width = 100
            .Columns(10).HeaderText = "TANGGAL"
            .Columns(10).Width = 80
            .Columns(11).HeaderText = "JML"
            .Columns(11).Width = 60
            .Columns(12).HeaderText = "MULAI"
            .Columns(12).Width = 80
            .Columns(13).HeaderText = "SAMPAI"
            .Columns(13).Width = 80
            .Columns(14).HeaderText = "GOLONGAN"
            .Columns(14).Width = 120
            ' Only the data columns are locked, so chk stays editable and rows can be ticked for
            ' pick-up.
            For k = 0 To 14
                .Columns(k).ReadOnly = True
            Next
        End With
    End Sub

    ''' <summary>
    ''' The order matters. The combos are filled and positioned while Bsf is still Nothing, so their
    ''' change handlers skip reloading. LoadData then runs once, with the current year, status index
    ''' 1 and the first leave type.
    ''' </summary>
    Private Sub frm31_CutiProses_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        cmbTh.Text = (Year(Now))
        setCombo()
        cBu.SelectedIndex = 1
        cB0.SelectedIndex = 0
        LoadData(cmbTh.Text)
        GridColor(myGrd, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
        lblCuti.Text = "Jumlah data dalam tabel : " & myGrd.RowCount
    End Sub

    ''' <summary>
    ''' Fills both combos, showing name b and keeping id a as the selected value. btnGenerate uses
    ''' cB0.SelectedValue as the leave-type id.
    ''' </summary>
    Public Sub setCombo()
        SetTabelPG(tStat, "SELECT stat_id as a,stat_nam as b FROM mts_stat ORDER BY stat_id")
        cBu.DataSource = tStat
        cBu.ValueMember = "a"
        cBu.DisplayMember = "b"
        SetTabelPG(tJen, "SELECT cuti_id as a,cuti_jenis as b FROM mts_refcuti ORDER BY cuti_id")
        cB0.DataSource = tJen
        cB0.ValueMember = "a"
        cB0.DisplayMember = "b"
    End Sub

    ''' <summary>
    ''' After start-up, any status change reloads the grid, recolours it and updates the row count.
    ''' </summary>
    Private Sub cBu_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cBu.SelectedIndexChanged
        If Bsf IsNot Nothing Then
            LoadData(cmbTh.Text)
            GridColor(myGrd, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
            lblCuti.Text = "Jumlah data dalam tabel : " & myGrd.RowCount
        End If
    End Sub

    Private Sub cB0_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cB0.SelectedIndexChanged
        If Bsf IsNot Nothing Then
            LoadData(cmbTh.Text)
            GridColor(myGrd, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
            lblCuti.Text = "Jumlah data dalam tabel : " & myGrd.RowCount
        End If
    End Sub

    ''' <summary>
    ''' Switches the status combo to "Semua" so the reload covers every status above 1.
    ''' </summary>
    Private Sub btnTampil_Click(sender As System.Object, e As System.EventArgs) Handles btnTampil.Click
        cBu.Text = "Semua"
        LoadData(cmbTh.Text)
    End Sub

    ''' <summary>
    ''' Writes the letter number and date from tU2 and dtU2, sets status 3, and records the user and
    ''' today's date for the id in t0. This happens whatever the current status is, then the grid is
    ''' reloaded.
    ''' </summary>
    Private Sub btnSimpan_Click(sender As System.Object, e As System.EventArgs) Handles btnSimpan.Click
        If MsgBox("Anda akan mengisi a/n " & t1.Text & " dengan nomor: " & tU2.Text, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "KONFIRMASI PERUBAHAN USULAN") = MsgBoxResult.Yes Then
            Eksekusi("UPDATE mts_cuti SET mcuti_nosurat = '" & SqlStr(tU2.Text) & "', mcuti_tglsrt = '" & Format(dtU2.Value, "yyyy-MM-dd") & "', mcuti_stat = 3, mcuti_updtby = '" & SqlStr(Pengguna(1)) & "', mcuti_updtdt = '" & Format(Now, "yyyy-MM-dd") & "'  WHERE mcuti_id = " & t0.Text)
            LoadData(cmbTh.Text)
            ' Reattaches the grid to the Bsf that LoadData just created.
            myGrd.DataSource = Bsf
            lblCuti.Text = "Jumlah data dalam tabel : " & myGrd.RowCount
        End If
    End Sub

    ''' <summary>
    ''' A request in status 4 can be reset to 2. Any other status is set to 4 after confirmation.
    ''' The reload runs even when the user answers No.
    ''' </summary>
    Private Sub btnU5_Click(sender As System.Object, e As System.EventArgs) Handles btnTMS.Click
        If TxStat.Text = "4" Then
            If MsgBox("Apakah anda akan menset ulang data ini ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "RESET?") = MsgBoxResult.Yes Then
                Eksekusi("UPDATE mts_cuti SET mcuti_stat = 2, mcuti_updtby = '" & SqlStr(Pengguna(1)) & "', mcuti_updtdt = '" & Format(Now, "yyyy-MM-dd") & "'  WHERE mcuti_id = " & t0.Text)
            End If
        Else
            If MsgBox("Apakah data ini tidak memenuhi syarat ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "TMS?") = MsgBoxResult.Yes Then
                Eksekusi("UPDATE mts_cuti SET mcuti_stat = 4, mcuti_updtby = '" & SqlStr(Pengguna(1)) & "', mcuti_updtdt = '" & Format(Now, "yyyy-MM-dd") & "'  WHERE mcuti_id = " & t0.Text)
            End If
        End If
        LoadData(cmbTh.Text)
        myGrd.DataSource = Bsf
        GridColor(myGrd, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
        lblCuti.Text = "Jumlah data dalam tabel : " & myGrd.RowCount
    End Sub

    Private Sub btnCetak_Click(sender As System.Object, e As System.EventArgs) Handles btnCetak.Click
        ' Only statuses 3 and 5 go on to build the letter.
        If TxStat.Text = "3" Or TxStat.Text = "5" Then
            InsertMdb()
        Else
            MsgBox("Data yang dapat dicetak hanya yang sudah selesai !", MsgBoxStyle.Information, "CEK STATUS")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Finishing is allowed only from status 3 to 5, and it also rewrites the letter number and
    ''' date. Other statuses get a message instead: below 3 is not yet processed, 4 is rejected, and
    ''' anything above is already done.
    ''' </summary>
    Private Sub btnSelesai_Click(sender As System.Object, e As System.EventArgs) Handles btnSelesai.Click
        If TxStat.Text = "3" Then
            If MsgBox("Anda akan mengisi a/n " & t1.Text & " dengan nomor: " & tU2.Text, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "KONFIRMASI PERUBAHAN USULAN") = MsgBoxResult.Yes Then
                Eksekusi("UPDATE mts_cuti SET mcuti_nosurat = '" & SqlStr(tU2.Text) & "', mcuti_tglsrt = '" & Format(dtU2.Value, "yyyy-MM-dd") & "', mcuti_stat = 5, mcuti_updtby = '" & SqlStr(Pengguna(1)) & "', mcuti_updtdt = '" & Format(Now, "yyyy-MM-dd") & "'  WHERE mcuti_id = " & t0.Text)
                LoadData(cmbTh.Text)
                myGrd.DataSource = Bsf
            End If
        Else
            ' TxStat.Text is converted to a number here, so a row must be bound when this button
            ' is pressed.
            If Int(TxStat.Text) < 3 Then
                MsgBox("Maaf belum diproses!", MsgBoxStyle.Exclamation, "OPERASI GAGAL")
                tU2.Focus()
                Exit Sub
            Else
                If TxStat.Text = "4" Then
                    MsgBox("Maaf data TMS silahkan proses ulang!", MsgBoxStyle.Exclamation, "OPERASI GAGAL TMS")
                    tU2.Focus()
                    Exit Sub
                Else
                    MsgBox("Maaf data sudah diproses!", MsgBoxStyle.Exclamation, "OPERASI GAGAL")
                    tU2.Focus()
                    Exit Sub
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Filters Bsf on the name column c, with LikeText's result placed between % wildcards. Empty
    ''' text removes the filter. The row count, the Excel export and the pick-up loops all see only
    ''' the rows that pass this filter.
    ''' </summary>
    Private Sub txtNama_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtNama.TextChanged
        Dim cari As String = txtNama.Text
        If cari <> "" Then
            Bsf.Filter = "c LIKE '%" & LikeText(cari) & "%'"
        Else
            Bsf.Filter = ""
        End If
        myGrd.DataSource = Bsf
        GridColor(myGrd, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
        lblCuti.Text = "Jumlah data dalam tabel : " & myGrd.RowCount
    End Sub

    Private Sub btnExcel_Click(sender As System.Object, e As System.EventArgs) Handles btnExcel.Click
        ExpExcl()
    End Sub

    ''' <summary>
    ''' Reloads for the new year, then resets both combos. Because Bsf exists, those resets run the
    ''' combos' own reload whenever the index actually changes. Finally Bsf is filtered on the type
    ''' name f and status name h shown in the combos.
    ''' </summary>
    Private Sub cmbTh_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbTh.SelectedIndexChanged
        If Bsf IsNot Nothing Then
            LoadData(cmbTh.Text)
            cBu.SelectedIndex = 1
            cB0.SelectedIndex = 0
            Bsf.Filter = "f = '" & cB0.Text & "' AND h = '" & cBu.Text & "'"
            GridColor(myGrd, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
            lblCuti.Text = "Jumlah data dalam tabel : " & myGrd.RowCount
        End If
    End Sub

    ''' <summary>
    ''' Proposes the next letter number, but only while the status filter is "Terkirim BKD".
    ''' </summary>
    Private Sub btnGenerate_Click(sender As System.Object, e As System.EventArgs) Handles btnGenerate.Click
        If cBu.Text = "Terkirim BKD" Then
            If tU2.Text = "" Then
                ' Finds the largest second segment of mcuti_nosurat among letters of this
                ' leave-type id dated in the chosen year. The regex check casts only all-digit
                ' segments, and any other segment counts as 0.
                Dim Str As String = "SELECT CASE WHEN split_part(mcuti_nosurat,'/',2)~E'^\\d+$' THEN CAST(split_part(mcuti_nosurat,'/',2) as INTEGER) ELSE 0 END as a,mcuti_nosurat as b,mcuti_tglsrt as c,mcuti_nip as d,mcuti_nama as e, mts_refcuti.cuti_no as f FROM mts_cuti,mts_refcuti WHERE  mcuti_jenis = cuti_id AND mcuti_jenis = '" & SqlStr(cB0.SelectedValue) & "' AND date_part('year',mcuti_tglsrt) = '" & SqlStr(cmbTh.Text) & "' " &
                "ORDER BY a DESC LIMIT 1"
                Dim Nom As Integer = 1
                Dim iFrm As New DataTable
                Dim init As String = ""
                SetTabelPG(iFrm, Str)
                If iFrm.Rows.Count <> 0 Then
                    ' For example, if the letters are "P/41/BKD" and "P/7/BKD", the query returns
                    ' 41, so Nom becomes 42 and the prefix comes from cuti_no.
                    Nom = Desimal(iFrm.Rows(0).Item(0)) + Nom
                    init = iFrm.Rows(0).Item("f").ToString
                Else
                    ' No letter of this type exists in that year, so Nom stays 1 and the prefix is
                    ' read from mts_refcuti. If that also finds nothing, the number starts with a
                    ' bare "/".
                    iFrm = New DataTable
                    SetTabelPG(iFrm, "SELECT cuti_id as a, cuti_no as b FROM mts_refcuti WHERE cuti_id = '" & SqlStr(cB0.SelectedValue) & "'")
                    If iFrm.Rows.Count <> 0 Then
                        init = iFrm.Rows(0).Item("b").ToString
                    End If
                End If
                ' This only fills tU2. The number is saved later by btnSimpan or btnSelesai.
                tU2.Text = init & "/" & Nom & "/BKD"
            Else
                ' If a number is already present, the user may clear it so the next click
                ' generates a fresh one.
                If MsgBox("Nomor akan dikosongkan!", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, Nothing) = MsgBoxResult.Ok Then
                    tU2.Text = ""
                End If
            End If
        Else
            MsgBox("Data telah diproses!", MsgBoxStyle.Information, Nothing)
        End If
    End Sub

    Private Sub InsertMdb()
        ' Proses pemindahan data ke MDB
        EntryData("DELETE FROM mtsct")
        ' mtsct is emptied above before this check. So even on an early exit, the merge source
        ' never holds a leftover row, and after the insert below it holds just the selected
        ' request.
        If t3.Text = "" Then
            MsgBox("Silahkan pilih data pada tabel !", MsgBoxStyle.Information, "DATA?")
            Exit Sub
        End If
        Dim iNip As New DataTable
        Dim Str As String = ""
        ' For "Cuti Besar", the letter template is matched on temb_idinsduk, and for the other
        ' types on temb_id2. Both routes reach the unit's kdinsduk through the NIP in t3, dbpns
        ' and refunkerdetil.
        If txtJenis.Text = "Cuti Besar" Then
            Str = "SELECT b.pns_pnsnip,a.temb_1,a.temb_2,a.temb_3,a.temb_4,a.temb_5,a.temb_6,a.temb_7 FROM mts_temb a, dbpns b, refunkerdetil d WHERE b.pns_unitor = d.kdunker AND a.temb_idinsduk = d.kdinsduk AND b.pns_pnsnip = '" & SqlStr(t3.Text) & "'"
        Else
            Str = "SELECT b.pns_pnsnip,a.temb_1,a.temb_2,a.temb_3,a.temb_4,a.temb_5,a.temb_6,a.temb_7 FROM mts_temb a, dbpns b, refunkerdetil d WHERE b.pns_unitor = d.kdunker AND a.temb_id2 = d.kdinsduk AND b.pns_pnsnip = '" & SqlStr(t3.Text) & "'"
        End If

        SetTabelPG(iNip, Str)
        ' Without a template row for the unit, nothing is inserted and no letter is merged.
        If iNip.Rows.Count = 0 Then
            MsgBox("Template surat untuk unit kerja ini tidak ditemukan !", MsgBoxStyle.Information, "DATA?")
            Exit Sub
        End If
        With myGrd
            ' The grid's current row is the same row the bound boxes show, because Bsf follows the
            ' grid's position.
            Dim baris As Integer = .CurrentRow.Index
            ' The rank comes from column 14, the position from column 8 and the unit from column
            ' 3. The dates in columns 12, 13 and 10 go through SebutTanggal. The day count is
            ' followed by Terbilang's text of it, trimmed and lower-cased, in parentheses. In
            ' template texts 1 to 6, commas become semicolons. In texts 3 to 7, "Ybs" becomes
            ' "Ybs. (" plus the name in t1 plus ")".
            EntryData("INSERT INTO mtsct(ct_barcode,ct_no,ct_nama,ct_nip,ct_pangkat,ct_jab,ct_unor,ct_mulai,ct_sampai,ct_jmlhr,ct_tgl,ct_tmb1,ct_tmb2,ct_tmb3,ct_tmb4,ct_tmb5,ct_tmb6,ct_tmb7) " &
                      "VALUES('" & SqlStr(t3.Text) & "','" & SqlStr(tU2.Text) & "','" & SqlStr(t1.Text) & "','" & SqlStr(PisahNIP(t3.Text)) & "','" & SqlStr(.Item(14, baris).Value) & "','" & SqlStr(.Item(8, baris).Value) & "','" & SqlStr(.Item(3, baris).Value) & "','" & SqlStr(SebutTanggal(CDate(.Item(12, baris).Value))) & "','" & SqlStr(SebutTanggal(CDate(.Item(13, baris).Value))) & "','" & SqlStr(.Item(11, baris).Value & " (" & LCase(Trim(Terbilang(.Item(11, baris).Value))) & ")") & "','" & SqlStr(SebutTanggal(CDate(.Item(10, baris).Value))) & "','" & SqlStr(Replace(iNip.Rows(0).Item(1).ToString, ",", ";")) & "','" & SqlStr(Replace(iNip.Rows(0).Item(2).ToString, ",", ";")) & "','" & SqlStr(Replace(Replace(iNip.Rows(0).Item(3).ToString, ",", ";"), "Ybs", "Ybs. (" & t1.Text & ")")) & "','" & SqlStr(Replace(Replace(iNip.Rows(0).Item(4).ToString, ",", ";"), "Ybs", "Ybs. (" & t1.Text & ")")) & "','" & SqlStr(Replace(Replace(iNip.Rows(0).Item(5).ToString, ",", ";"), "Ybs", "Ybs. (" & t1.Text & ")")) & "','" & SqlStr(Replace(Replace(iNip.Rows(0).Item(6).ToString, ",", ";"), "Ybs", "Ybs. (" & t1.Text & ")")) & "','" & SqlStr(Replace(iNip.Rows(0).Item(7).ToString, "Ybs", "Ybs. (" & t1.Text & ")")) & "')")
        End With
        ' cB0.Text matches the row's type, because LoadData only loads rows of the type named in
        ' cB0.
        Merge(cB0.Text)
    End Sub

    ''' <summary>
    ''' Only the five type names below map to a .doc template in the asset folder.
    ''' </summary>
    Private Sub Merge(jenis As String)
        Dim nSuratDok As String = ""
        Dim WordApp As Word.Application = CreateObject("Word.Application")
        If jenis = "Cuti Besar" Then
            nSuratDok = App_Path & "\asset\" & "cutiBesar.doc"
        ElseIf jenis = "Cuti Melahirkan" Then
            nSuratDok = App_Path & "\asset\" & "cutiLahir.doc"
        ElseIf jenis = "Cuti Tahunan" Then
            nSuratDok = App_Path & "\asset\" & "cutiTahun.doc"
        ElseIf jenis = "Cuti Sakit" Then
            nSuratDok = App_Path & "\asset\" & "cutiSakit.doc"
        ElseIf jenis = "Cuti Karena Alasan Penting" Then
            nSuratDok = App_Path & "\asset\" & "cutiKAP.doc"
        End If
        Dim wordDoc As Word._Document = WordApp.Documents.Open(nSuratDok)

        With wordDoc
            ' Proses merge dari MDB
            Dim rs As Word.MailMerge = .MailMerge
            With rs
                ' Runs a form-letter merge against report.mdb, selecting all of mtsct (the single
                ' row InsertMdb wrote), into a new document. The template itself is then closed
                ' without saving, so the file on disk stays unchanged.
                .MainDocumentType = Word.WdMailMergeMainDocType.wdFormLetters
                .OpenDataSource(App_Path & "\asset\report.mdb", , , , , , , , , , , , "SELECT * FROM `mtsct`")
                .Destination = Word.WdMailMergeDestination.wdSendToNewDocument
                .Execute()
            End With
            .Close(False) ' Tutup Doc Layanan
        End With
        ' The merged document is left open in a visible Word. Marking the Normal template as saved
        ' stops Word from asking to save it when it exits.
        WordApp.Visible = True
        WordApp.NormalTemplate.Saved = True
    End Sub

    Private Sub bTnAmbil1_Click(sender As System.Object, e As System.EventArgs) Handles bTnAmbil1.Click
        ' As in frm31_Cuti: when the current row is finished (5), each ticked row gets the pick-up
        ' number and date, the taker (the requester when no NIP is typed) and status 6, and with
        ' chkCetak the receipt lists them from row 10 of the TandaTerima template.
        If TxStat.Text <> "5" Then
            MsgBox("Maaf data belum selesai / sudah diambil", MsgBoxStyle.Critical, "OPERASI GAGAL")
            Exit Sub
        End If
        If tU6.Text = "" Then
            MsgBox("Nomor pengambilan tidak boleh kosong !", MsgBoxStyle.Information, "NOMOR AMBIL?")
            tU6.Focus()
            Exit Sub
        End If
        ' The taker's NIP defaults to the requester in t3 when txtNipAmbil is empty.
        Dim xNipA As String = If(txtNipAmbil.Text <> "", txtNipAmbil.Text, t3.Text)
        Dim cnt As Integer = 0
        ' Counts ticked rows first, so nothing is written when none are ticked or the user
        ' declines.
        For i As Integer = 0 To myGrd.RowCount - 1
            If myGrd.Item("chk", i).Value = True Then cnt += 1
        Next
        If cnt = 0 Then
            MsgBox("Silahkan pilih ceklis yang akan diambil pada kolom pilih!", MsgBoxStyle.Information, "PILIH DATA DULU")
            Exit Sub
        End If
        If MsgBox("Sejumlah " & cnt & " berkas akan diambil ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "PROSES AMBIL BERKAS") <> MsgBoxResult.Yes Then Exit Sub
        ' Receipt rows start at row 10 of the template. The running number is iRow - 9, so row 10
        ' shows 1.
        Dim iRow As Integer = 10
        Dim xA, xB, xC As System.Object
        If chkCetak.Checked Then
            ' Excel is used late-bound through Object variables, so these calls are resolved at
            ' run time.
            xA = CreateObject("Excel.Application")
            xB = xA.Workbooks.Open(App_Path & "\asset\TandaTerima.xls")
            xC = xB.Worksheets("BKD")
            ' The header takes the leave type in capitals, the letter number of the current row
            ' and the pick-up date from dtU3.
            xC.Cells(1, 2) = cB0.Text.ToUpper
            xC.Cells(5, 4) = "Nomor: " & tU2.Text
            xC.Cells(5, 5) = "Tanggal: " & SebutTanggal(dtU3.Value)
        End If
        For i As Integer = 0 To myGrd.RowCount - 1
            If myGrd.Item("chk", i).Value = True Then
                ' Each ticked row gets the pick-up number, date, taker and status 6, with its id
                ' read from the hidden column 0.
                Eksekusi("UPDATE mts_cuti SET mcuti_noambil = @p0, mcuti_tglambil = @p1, mcuti_stat = 6, mcuti_nipambil = @p2, mcuti_updtby = @p3, mcuti_updtdt = @p4 WHERE mcuti_id = @p5",
                         tU6.Text, Format(dtU3.Value, "yyyy-MM-dd"), xNipA, Pengguna(1), Format(Now, "yyyy-MM-dd"), myGrd.Item(0, i).Value)
                If chkCetak.Checked Then
                    ' Receipt columns A to E: running number, name, NIP, day count and unit.
                    xC.Cells(iRow, 1) = iRow - 9
                    xC.Cells(iRow, 2) = myGrd.Item(2, i).Value & ""
                    xC.Cells(iRow, 3) = myGrd.Item(1, i).Value & ""
                    xC.Cells(iRow, 4) = myGrd.Item(11, i).Value & ""
                    xC.Cells(iRow, 5) = myGrd.Item(3, i).Value & ""
                    iRow += 1
                End If
            End If
        Next
        If chkCetak.Checked Then
            ' Frames the filled rows. For example, three ticked rows occupy rows 10 to 12, so the
            ' range is A10:E12.
            For Each garis In {Excel.XlBordersIndex.xlEdgeTop, Excel.XlBordersIndex.xlEdgeBottom, Excel.XlBordersIndex.xlInsideHorizontal, Excel.XlBordersIndex.xlInsideVertical, Excel.XlBordersIndex.xlEdgeLeft, Excel.XlBordersIndex.xlEdgeRight}
                xC.Range("A10:E" & (iRow - 1)).Borders(garis).LineStyle = Excel.XlLineStyle.xlContinuous
            Next
            ' The place-and-date line and the taker's caption go two and three rows below the last
            ' entry, in column E.
            xC.Cells(iRow + 2, 5) = "Sukamaju, " & SebutTanggal(Now)
            xC.Cells(iRow + 3, 5) = "yang mengambil,"
            Using dlg As New SaveFileDialog With {.InitialDirectory = "C:\", .Title = "Save As", .OverwritePrompt = True, .FileName = "Book1", .DefaultExt = ".xls", .Filter = "Excel Workbook(*.xls)|", .AddExtension = True}
                ' The workbook is saved only if the dialog is confirmed. Excel is shown either
                ' way, with the workbook still open.
                If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then xB.SaveAs(dlg.FileName)
            End Using
            xA.Visible = True
        End If
        ' Reloads so the new statuses appear, and clears the name filter.
        LoadData(cmbTh.Text)
        txtNama.Text = ""
        GridColor(myGrd, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
    End Sub

    ''' <summary>
    ''' Copies the grid's visible rows into the RekapCuti template and offers to save it.
    ''' </summary>
    Private Sub ExpExcl()
        Dim appXL As Excel.Application
        Dim wbXl As Excel.Workbook
        Dim shXL As Excel.Worksheet
        appXL = New Excel.Application
        ' The template's data rows start at row 7.
        Dim r As Integer = 7
        wbXl = appXL.Workbooks.Open(App_Path & "\asset\RekapCuti.xls")
        shXL = wbXl.Worksheets("Sheet1")
        Me.Cursor = Cursors.WaitCursor
        Try
            If myGrd.RowCount <> 0 Then
                With shXL
                    .Cells(2, 1) = "Tahun : " & cmbTh.Text
                    .Cells(3, 1) = "Status Usulan : " & cBu.Text
                    For i = 0 To myGrd.RowCount - 1
                        .Cells(i + r, 1) = i + 1 '...baris
                        ' Columns A to J get the running number, NIP via PisahNIP, name, unit,
                        ' type, letter number, letter date, days, start and end. A DBNull value
                        ' leaves its cell blank.
                        If Not IsDBNull(myGrd.Item("b", i).Value) Then .Cells(i + r, 2) = PisahNIP(myGrd.Item("b", i).Value)
                        If Not IsDBNull(myGrd.Item("c", i).Value) Then .Cells(i + r, 3) = myGrd.Item("c", i).Value
                        If Not IsDBNull(myGrd.Item("d", i).Value) Then .Cells(i + r, 4) = myGrd.Item("d", i).Value
                        If Not IsDBNull(myGrd.Item("f", i).Value) Then .Cells(i + r, 5) = myGrd.Item("f", i).Value
                        If Not IsDBNull(myGrd.Item("j", i).Value) Then .Cells(i + r, 6) = myGrd.Item("j", i).Value
                        If Not IsDBNull(myGrd.Item("k", i).Value) Then .Cells(i + r, 7) = myGrd.Item("k", i).Value
                        If Not IsDBNull(myGrd.Item("l", i).Value) Then .Cells(i + r, 8) = myGrd.Item("l", i).Value
                        If Not IsDBNull(myGrd.Item("m", i).Value) Then .Cells(i + r, 9) = myGrd.Item("m", i).Value
                        If Not IsDBNull(myGrd.Item("n", i).Value) Then .Cells(i + r, 10) = myGrd.Item("n", i).Value
                    Next
                End With
            End If
            ' The last row is r + RowCount - 1. For example, 12 rows give "A7:J18".
            Dim StrLast As String = "A7:J" & r + myGrd.RowCount - 1
            With shXL
                .Range(StrLast).Borders(Excel.XlBordersIndex.xlEdgeTop).LineStyle = Excel.XlLineStyle.xlContinuous
                .Range(StrLast).Borders(Excel.XlBordersIndex.xlEdgeBottom).LineStyle = Excel.XlLineStyle.xlContinuous
                .Range(StrLast).Borders(Excel.XlBordersIndex.xlInsideHorizontal).LineStyle = Excel.XlLineStyle.xlContinuous
                .Range(StrLast).Borders(Excel.XlBordersIndex.xlInsideVertical).LineStyle = Excel.XlLineStyle.xlContinuous
                .Range(StrLast).Borders(Excel.XlBordersIndex.xlEdgeLeft).LineStyle = Excel.XlLineStyle.xlContinuous
                .Range(StrLast).Borders(Excel.XlBordersIndex.xlEdgeRight).LineStyle = Excel.XlLineStyle.xlContinuous
            End With

            Dim pth As String = "C:\"
            Dim namafile As String = "Book1"
            Using dlg As New SaveFileDialog
                dlg.InitialDirectory = pth
                dlg.Title = "Save As"
                dlg.OverwritePrompt = True
                dlg.FileName = namafile
                dlg.DefaultExt = ".xls"
                dlg.Filter = "Excel Workbook(*.xls)|"
                dlg.AddExtension = True
                ' The workbook is saved only when the dialog returns OK. Excel is then made
                ' visible in either case.
                If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                    wbXl.SaveAs(dlg.FileName)
                End If
            End Using
            Me.Cursor = Cursors.Default
            appXL.Visible = True
        Catch ex As Exception
            MsgBox("Maaf data tidak dapat diexport !", MsgBoxStyle.Critical)
            wbXl.Close(False)
            appXL.Quit()
            appXL = Nothing
            wbXl = Nothing
            Me.Cursor = Cursors.Default
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Doubles each single quote so the text can sit inside a quoted SQL literal. Convert.ToString
    ''' turns Nothing and DBNull into empty text.
    ''' </summary>
    Private Function SqlStr(ByVal nilai As Object) As String
        Return Replace(Convert.ToString(nilai), "'", "''")
    End Function
End Class
