Imports MySql.Data.MySqlClient
Imports Microsoft.Office.Interop
Imports System.Resources
Imports System.Reflection

''' <summary>
''' Maintains study-assignment records: it loads rows from izinbelajar whose izin_jns is '2' and
''' izin_stat is below 5, joined with employee, rank, unit, education, university and status tables,
''' into tabelIzin. That table reaches the grid, 21 text boxes, four date pickers and cmb2 through
''' the BindingSource bsU. The filters and the F1 lookup handlers narrow or change what is shown.
''' The buttons switch between a browse mode and an edit mode, with statPBB recording whether a save
''' inserts or updates, and every write to the database is followed by SetPBB, which reloads the
''' table and rebuilds all bindings. Printing writes the selected record into an izin_bljr staging
''' table and mail-merges it into a Word template, and the recap copies the visible grid rows into
''' an Excel template. Load must fill tIzin before anything else runs, because the binding, clearing
''' and locking code all index that array.
''' </summary>
Public Class frm53_TugasBelajar
    ''' <summary>
    ''' tIzin holds txt0 to txt20 in index order and is filled in Load. br is the grid row being
    ''' printed. statPBB is 1 while a new record is being entered, 2 while one is being edited, and
    ''' 0 otherwise. StatJum and StatOrg hold, at index 0, the count and names of rows whose end
    ''' month is close and, at index 1, those that reached six months after their start.
    ''' </summary>
    Dim tIzin(20) As TextBox, br As Integer, statPBB As Integer, tabelIzin As DataTable, _
        bsU As BindingSource, noAuto As Integer, StatJum(1) As Integer, StatOrg(1) As String, RM As ResourceManager
    Private WithEvents oApp As Word.Application
    ''' <summary>
    ''' ORs the 0x200 bit into the class style the base form produces, so the other class style bits
    ''' the base sets stay in place.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim Temp As CreateParams
            Temp = MyBase.CreateParams()
            Temp.ClassStyle = Temp.ClassStyle Or &H200
            Return Temp
        End Get
    End Property
    Dim m_MousePressed As Boolean
    Dim m_OldX, m_OldY As Integer
    Dim m_WindowState As FormWindowState = FormWindowState.Normal
    ''' <summary>
    ''' Drag start for the top panel: the cursor position is kept in screen coordinates, because
    ''' panel-relative coordinates would shift as the form itself moves.
    ''' </summary>
    Private Sub pTop_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        Dim p As Point = Me.PointToScreen(e.Location)
        m_OldX = p.X
        m_OldY = p.Y
        m_MousePressed = True
    End Sub
    Private Sub pTop_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        ' Each move shifts the form by the screen delta since the last event and then stores the
        ' new point, so the deltas add up to the full drag. No drag happens while m_WindowState is
        ' Maximized.
        If m_MousePressed AndAlso m_WindowState <> FormWindowState.Maximized Then
            Dim p As Point = Me.PointToScreen(e.Location)
            Me.Location = New Point(Me.Location.X + (p.X - m_OldX), Me.Location.Y + (p.Y - m_OldY))
            m_OldX = p.X
            m_OldY = p.Y
        End If
    End Sub
    Private Sub ptop_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub
    Private Sub PicX_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicX.MouseDown
        ' Each of the three image handlers builds a ResourceManager over the assembly's
        ' SIPINTER.Resources and disposes the old picture before it replaces it with the arrow
        ' image for that mouse state.
        RM = New ResourceManager("SIPINTER.Resources", Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowBlack")
    End Sub
    Private Sub PicX_MouseMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicX.MouseMove
        RM = New ResourceManager("SIPINTER.Resources", Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowGray")
    End Sub
    Private Sub PicX_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseLeave
        RM = New ResourceManager("SIPINTER.Resources", Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowWhite")
    End Sub
    ''' <summary>
    ''' Shows and re-enables frm0_menu before this form closes, then gives that form the focus.
    ''' </summary>
    Private Sub PicX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.Click
        frm0_menu.Visible = True
        frm0_menu.Enabled = True
        Me.Close()
        frm0_menu.Focus()
    End Sub
    ''' <summary>
    ''' True gives browse mode: new, edit, delete, print, finish, recap and the level combo are
    ''' enabled, and save (BtPBB3) and cancel (BtPBB4) are disabled. False gives the reverse.
    ''' Several handlers read BtPBB1.Enabled = False as meaning the form is in edit mode.
    ''' </summary>
    Private Sub SetBtnPBB(ByVal Aktive As Boolean)
        BtPBB1.Enabled = Aktive
        BtPBB2.Enabled = Aktive
        BtPBB3.Enabled = Not Aktive
        BtPBB4.Enabled = Not Aktive
        BtPBB5.Enabled = Aktive
        BtPBB6.Enabled = Aktive
        btnSelesai.Enabled = Aktive
        btnRekap.Enabled = Aktive
        Cmb0.Enabled = Aktive
    End Sub
    ''' <summary>
    ''' Only these boxes, the date pickers and cmb2 become editable. The other entries of tIzin stay
    ''' read-only as Load set them, so txt1, txt9 and txt10 change only through their F1 handlers or
    ''' code.
    ''' </summary>
    Private Sub LockTxtPBB(ByVal rOnly As Boolean)
        txt7.ReadOnly = rOnly
        txt8.ReadOnly = rOnly
        txt14.ReadOnly = rOnly
        txt15.ReadOnly = rOnly
        txt17.ReadOnly = rOnly
        txt18.ReadOnly = rOnly
        txt19.ReadOnly = rOnly
        txt20.ReadOnly = rOnly
        dt0.Enabled = Not rOnly
        Dt1.Enabled = Not rOnly
        dt2.Enabled = Not rOnly
        dt3.Enabled = Not rOnly
        cmb2.Enabled = Not rOnly
    End Sub
    Private Sub SetPBB()
        Dim strSQL As String = ""
        Try
            ' Aliases a to z name the 26 columns in order, so grid column indexes 0 to 25 match
            ' them. For example, 2 is c (name), 18 is s (status text), 20 is u (start) and 21 is v
            ' (end). SetHeader, TubelGridStat and setBinding all depend on this order. The ORDER
            ' BY groups rows by status and then by the sequence number.
            strSQL = "SELECT a.izin_id as a,a.izin_nip as b,a.izin_nam as c,d.nm_pkt as d,d.nm_gol as e,b.pns_namjab as f,e.nminsduk as g,a.izin_surat as h,a.izin_no as i,c.nm_penddk as j,f.univ_name as k,c.kd_tktdik as l,a.izin_pnddk_id as m,a.izin_univ_id as n,a.izin_pngusul as o,a.izin_hal as p,a.izin_tglsurat as q,a.izin_tgl as r,g.stat_nam as s,date_part('year',a.izin_tglsurat) as t,a.izin_mulai as u, a.izin_sampai as v,a.izin_jnsbea as w,a.izin_pembea as x,a.izin_beapemda as y,a.izin_ket as z " & _
                    "FROM izinbelajar a, dbpns b, penddk c,golru d, refunkerdetil e, universitas f, mts_stat g " & _
                    "WHERE a.izin_nip = b.pns_pnsnip AND b.pns_golru = d.kd_gol AND a.izin_jns = '2' AND a.izin_stat = g.stat_id AND " & _
                    "b.pns_unitor = e.kdunker AND a.izin_pnddk_id = c.kd_penddk AND a.izin_univ_id = f.univ_id AND izin_stat < 5 ORDER BY a.izin_stat,a.izin_noauto"
            ' A fresh table is created on every load, so any edits left in the old bound table are
            ' thrown away. BtPBB4 relies on this to cancel.
            tabelIzin = New DataTable
            SetTabelPG(tabelIzin, strSQL)
            ' With no rows, the controls are cleared and the grid is detached instead of being
            ' bound to an empty table.
            If tabelIzin.Rows.Count = 0 Then
                MsgBox("Belum ada data terentry", MsgBoxStyle.Information, "TUGAS BELAJAR ?")
                KosongPBB()
                grd.DataSource = Nothing
            Else
                setBinding(True)
            End If
        Catch nyem As Exception
            MsgBox(nyem.Message, MsgBoxStyle.Critical, "TUGAS BELAJAR ?")
            grd.DataSource = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Bindings are cleared before they are added, because WinForms refuses a second binding on the
    ''' same control property. A new BindingSource is also created each time, which drops any filter
    ''' that was active. False only detaches the controls.
    ''' </summary>
    Private Sub setBinding(ByVal Nyambung As Boolean)
        Dim x As Int32

        bsU = New BindingSource
        For x = 0 To 20
            tIzin(x).DataBindings.Clear()
        Next
        dt0.DataBindings.Clear()
        Dt1.DataBindings.Clear()
        dt2.DataBindings.Clear()
        dt3.DataBindings.Clear()
        cmb2.DataBindings.Clear()
        bsU.DataSource = Nothing
        grd.DataSource = Nothing
        If Nyambung Then
            bsU.DataSource = tabelIzin
            grd.DataSource = bsU
            tIzin(0).DataBindings.Add(New Binding("Text", bsU, "a", True))
            tIzin(1).DataBindings.Add(New Binding("Text", bsU, "b", True))
            tIzin(2).DataBindings.Add(New Binding("Text", bsU, "c", True))
            tIzin(3).DataBindings.Add(New Binding("Text", bsU, "d", True))
            tIzin(4).DataBindings.Add(New Binding("Text", bsU, "e", True))
            tIzin(5).DataBindings.Add(New Binding("Text", bsU, "f", True))
            tIzin(6).DataBindings.Add(New Binding("Text", bsU, "g", True))
            tIzin(7).DataBindings.Add(New Binding("Text", bsU, "h", True))
            tIzin(8).DataBindings.Add(New Binding("Text", bsU, "i", True))
            tIzin(9).DataBindings.Add(New Binding("Text", bsU, "j", True))
            tIzin(10).DataBindings.Add(New Binding("Text", bsU, "k", True))
            tIzin(11).DataBindings.Add(New Binding("Text", bsU, "l", True))
            tIzin(12).DataBindings.Add(New Binding("Text", bsU, "m", True))
            tIzin(13).DataBindings.Add(New Binding("Text", bsU, "n", True))
            tIzin(14).DataBindings.Add(New Binding("Text", bsU, "o", True))
            tIzin(15).DataBindings.Add(New Binding("Text", bsU, "p", True))
            ' Box 16 shows s, not q, and box 17 stays unbound. It holds the sequence number set by
            ' BtPBB1, and txt17_TextChanged rebuilds txt8 from it.
            tIzin(16).DataBindings.Add(New Binding("Text", bsU, "s", True))
            tIzin(17).Text = ""
            tIzin(18).DataBindings.Add(New Binding("Text", bsU, "y", True))
            tIzin(19).DataBindings.Add(New Binding("Text", bsU, "x", True))
            tIzin(20).DataBindings.Add(New Binding("Text", bsU, "z", True))
            cmb2.DataBindings.Add(New Binding("Text", bsU, "w", True))
            ' The date pickers and cmb2 bind directly: q is the letter date, r the permit date, u
            ' the start and v the end.
            dt0.DataBindings.Add(New Binding("Value", bsU, "q", True))
            Dt1.DataBindings.Add(New Binding("Value", bsU, "r", True))
            dt2.DataBindings.Add(New Binding("Value", bsU, "u", True))
            dt3.DataBindings.Add(New Binding("Value", bsU, "v", True))
            SetHeader()
        End If
    End Sub
    ''' <summary>
    ''' Indexes follow the SELECT alias order. Hidden columns (id, rank name, the letter field h,
    ''' the level and university keys, the proposer, the subject and the year t) are still used by
    ''' filters and by code that reads them from the grid.
    ''' </summary>
    Private Sub SetHeader()
        With grd
            .Columns(0).Visible = False
            .Columns(1).Width = 120
            .Columns(2).Width = 220
            .Columns(3).Visible = False
            .Columns(4).Width = 40
            .Columns(5).Width = 180
            .Columns(6).Width = 180
            .Columns(7).Visible = False
            .Columns(8).Width = 100
            .Columns(9).Width = 180
            .Columns(10).Width = 150
            .Columns(11).Visible = False
            .Columns(12).Visible = False
            .Columns(13).Visible = False
            .Columns(14).Visible = False
            .Columns(15).Visible = False
            .Columns(16).Width = 65
            .Columns(17).Width = 65
            .Columns(18).Width = 120
            .Columns(19).Visible = False
            .Columns(20).Width = 65
            .Columns(21).Width = 65
            .Columns(22).Width = 80
            .Columns(23).Width = 100
            .Columns(24).Width = 80
            .Columns(25).Width = 150

            .Columns(0).HeaderText = ""
            .Columns(1).HeaderText = "NIP"
            .Columns(2).HeaderText = "NAMA"
            .Columns(4).HeaderText = "GOL"
            .Columns(5).HeaderText = "JABATAN"
            .Columns(6).HeaderText = "UNIT KERJA"
            .Columns(8).HeaderText = "NO SURAT"
            .Columns(9).HeaderText = "JURUSAN"
            .Columns(10).HeaderText = "NAMA SEKOLAH"
            .Columns(16).HeaderText = "TGL USUL"
            .Columns(17).HeaderText = "TGL IZIN"
            .Columns(18).HeaderText = "STATUS BERKAS"
            .Columns(20).HeaderText = "TGL MULAI"
            .Columns(21).HeaderText = "TGL SELESAI"
            .Columns(22).HeaderText = "PEMBIAYAAN"
            .Columns(23).HeaderText = "LEMBAGA YG MEMBIAYAI"
            .Columns(24).HeaderText = "DARI PEMDA"
            .Columns(24).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            ' Column 24 is y, the regional-funding amount, shown right-aligned with one decimal.
            .Columns(24).DefaultCellStyle.Format = "##.0"
            .Columns(25).HeaderText = "KETERANGAN"
            TubelGridStat(grd)
        End With
    End Sub
    ''' <summary>
    ''' Colours rows by the exact status text in column 18 and marks the rows that need attention by
    ''' month arithmetic. It also rebuilds StatJum and StatOrg and writes the summary into txtNotif.
    ''' It is reached only through SetHeader after a reload, so filtering does not recompute the
    ''' summary.
    ''' </summary>
    Sub TubelGridStat(ByVal Mygrd As DataGridView)
        With Mygrd

            Dim Bln1 As Integer, Bln2 As Integer, Lama As Integer, x As Integer
            StatJum(0) = 0
            StatJum(1) = 0
            StatOrg(0) = ""
            StatOrg(1) = ""
            For x = 0 To .RowCount - 1
                If .Rows(x).Cells(18).Value = "Proses BKN/Kemendagri/Asmanan" Then
                    .Rows(x).DefaultCellStyle.BackColor = Color.Yellow
                ElseIf .Rows(x).Cells(18).Value = "Tidak Memenuhi Syarat" Then
                    .Rows(x).DefaultCellStyle.BackColor = Color.Red
                ElseIf .Rows(x).Cells(18).Value = "Selesai" Then
                    .Rows(x).DefaultCellStyle.BackColor = Color.LightSkyBlue
                ElseIf .Rows(x).Cells(18).Value = "Sudah diambil" Then
                    .Rows(x).DefaultCellStyle.BackColor = Color.YellowGreen
                End If
                ' Months are counted as year*12+month. For example, an end date in May 2024 gives
                ' 24293, and a current date of July 2024 gives 24295, so Lama is 2.
                Bln1 = DateAndTime.Year(CDate(.Rows(x).Cells(21).Value)) * 12 + DateAndTime.Month(CDate(.Rows(x).Cells(21).Value))
                Bln2 = DateAndTime.Year(Now) * 12 + DateAndTime.Month(Now)
                Lama = Bln2 - Bln1
                ' Lama of 0, 1 or 2 means the end month is the current month or one of the two
                ' before it. Such rows get dark orange text and are counted in slot 0.
                If Lama < 3 And Lama > -1 Then
                    .Rows(x).DefaultCellStyle.ForeColor = Color.DarkOrange
                    StatJum(0) = StatJum(0) + 1
                    StatOrg(0) = StatOrg(0) & "- " & .Rows(x).Cells(2).Value
                Else
                    ' Otherwise, a row whose start month plus six equals the current month is
                    ' counted in slot 1. For example, a start in January 2024 gives 24289+6 =
                    ' 24295, which equals July 2024.
                    If DateAndTime.Year(CDate(.Rows(x).Cells(20).Value)) * 12 + DateAndTime.Month(CDate(.Rows(x).Cells(20).Value)) + 6 = Bln2 Then
                        .Rows(x).DefaultCellStyle.ForeColor = Color.OrangeRed
                        StatJum(1) = StatJum(1) + 1
                        StatOrg(1) = StatOrg(1) & "- " & .Rows(x).Cells(2).Value
                    End If
                End If
            Next
            ' Names are joined as "- name" with no separator between them, so StatOrg reads "- A-
            ' B".
            txtNotif.Text = "Kurang 3 bln: " & StatJum(0) & " " & StatOrg(0) & " 6 bulan Tunjangan: " & StatJum(1) & " " & StatOrg(1)
            .DefaultCellStyle.SelectionBackColor = Color.FromArgb(115, 118, 123)
            .DefaultCellStyle.SelectionForeColor = Color.White
            .ColumnHeadersDefaultCellStyle.ForeColor = Color.White
            .ColumnHeadersDefaultCellStyle.BackColor = Color.FromArgb(56, 68, 79)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .BackgroundColor = Color.FromArgb(56, 68, 79)
            .CellBorderStyle = DataGridViewCellBorderStyle.None

            ' Only visible columns wrap, and AllCells row sizing then grows the rows to fit the
            ' wrapped text.
            For x = 0 To .ColumnCount - 1
                If .Columns(x).Visible Then
                    .Columns(x).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                End If
            Next
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
        End With
    End Sub
    ''' <summary>
    ''' Drops the form's references to the data table, the binding source and the Word field when
    ''' the form is disposed.
    ''' </summary>
    Private Sub frm53_TugasBelajar_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        tabelIzin = Nothing
        bsU = Nothing
        oApp = Nothing
    End Sub
    Private Sub frm53_TugasBelajar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim x As Int32
        ' Must run before SetPBB, because setBinding and KosongPBB loop over indexes 0 to 20 of
        ' this array.
        tIzin = {txt0, txt1, txt2, txt3, txt4, txt5, txt6, txt7, txt8, txt9, txt10, txt11, _
                 txt12, txt13, txt14, txt15, txt16, txt17, txt18, txt19, txt20}
        For x = 0 To 20
            tIzin(x).ReadOnly = True
        Next
        ' The level combo is filled first, so SetPBB and the filters have level values to compare
        ' against. bsU is still Nothing while the combo's DataSource is set, so filter changes
        ' raised at that point end in Cmb0_SelectedIndexChanged's Catch.
        SetTktDik()
        SetBtnPBB(True)
        LockTxtPBB(True)
        cmb1.Text = "Semua"
        Cmb0.Text = "S.1"
        SetPBB()
    End Sub
    Private Sub BtPBB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtPBB1.Click
        ' A level is required, because both AutoNum and the letter number use it.
        If Cmb0.Text = "" Then
            MsgBox("Pilih jenjang pendidikan terlebih dahulu", MsgBoxStyle.Information, "JENJANG PENDIDIKAN?")
            Exit Sub
        End If
        SetBtnPBB(False)
        LockTxtPBB(False)
        KosongPBB()
        ' For example, noAuto 15 with level text S.1 in 2024 gives "892/ 15 /IB S.1/2024". Writing
        ' txt17 already rebuilds txt8 through txt17_TextChanged, and the next line produces the
        ' same text.
        noAuto = AutoNum(Cmb0.SelectedValue, "IB")
        txt17.Text = noAuto
        txt8.Text = "892/ " & noAuto & " /IB " & Cmb0.Text & "/" & Year(Now)
        statPBB = 1
        tIzin(1).Focus()
    End Sub
    Private Sub BtPBB2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtPBB2.Click
        SetBtnPBB(False)
        LockTxtPBB(False)
        ' Edit mode keeps the current bound values and id. statPBB 2 makes SimpanPBB build an
        ' UPDATE keyed on txt0.
        statPBB = 2
        tIzin(1).Focus()
    End Sub
    Private Sub BtPBB3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtPBB3.Click
        ' The check is on tIzin(1), which is txt1 (the NIP, column b), and not on the name box.
        If tIzin(1).Text <> "" Then
            SimpanPBB()
            statPBB = 0
            ' After saving, the list is reloaded, which also rebinds the controls to the stored
            ' values and returns the form to browse mode.
            SetPBB()
            SetBtnPBB(True)
            LockTxtPBB(True)
        Else
            MsgBox("Nama tugas tidak boleh kosong !")
            tIzin(1).Focus()
        End If
    End Sub
    Private Sub BtPBB4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtPBB4.Click
        SetBtnPBB(True)
        LockTxtPBB(True)
        SetPBB()
    End Sub
    Private Sub BtPBB5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtPBB5.Click
        ' The list is reloaded whether or not the user confirms the delete.
        If MsgBox("Yakin anda akan menghapus data ini ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Eksekusi("DELETE FROM izinbelajar WHERE izin_id = " & tIzin(0).Text)
        End If
        SetPBB()
    End Sub
    ''' <summary>
    ''' In edit mode only, F1 sets Jendela and Cari ("01" here, "08" for txt9, "09" for txt10),
    ''' disables this form and opens frmBantu. This form stays disabled until other code enables it
    ''' again.
    ''' </summary>
    Private Sub txt1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt1.KeyDown
        If BtPBB1.Enabled = False Then
            If e.KeyCode = Keys.F1 Then Jendela = "TugasBelajar" : Cari = "01" : Me.Enabled = False : frmBantu.Show() : frmBantu.Focus()
        End If
    End Sub
    Private Sub txt9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt9.KeyDown
        If BtPBB1.Enabled = False Then
            If e.KeyCode = Keys.F1 Then Jendela = "TugasBelajar" : Cari = "08" : Me.Enabled = False : frmBantu.Show() : frmBantu.Focus()
        End If
    End Sub
    Private Sub txt10_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt10.KeyDown
        If BtPBB1.Enabled = False Then
            If e.KeyCode = Keys.F1 Then Jendela = "TugasBelajar" : Cari = "09" : Me.Enabled = False : frmBantu.Show() : frmBantu.Focus()
        End If
    End Sub
    Private Sub BtPBB6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtPBB6.Click
        ' tabelIzin always exists once SetPBB has run, even after a failed load, so the row count
        ' decides whether anything can be printed.
        If tabelIzin.Rows.Count = 0 Then
            MsgBox("Data tidak ada !", MsgBoxStyle.Information, "CETAK TUGAS BELAJAR GAGAL")
            Exit Sub
        End If
        InsertMdb()
    End Sub
    ''' <summary>
    ''' Builds a DataView-style filter: l is the level key from the combo's value and t is the year
    ''' of the letter date. "Semua" in cmb1 means no year filter. Both filters together look like l
    ''' = '7' AND t = '2024'.
    ''' </summary>
    Private Sub Cmb0_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmb0.SelectedIndexChanged
        Try
            If Cmb0.Text <> "" Then
                If cmb1.Text = "Semua" Then
                    bsU.Filter = "l = '" & Cmb0.SelectedValue & "'"
                Else
                    bsU.Filter = "l = '" & Cmb0.SelectedValue & "' AND t = '" & cmb1.Text & "'"
                End If
            Else
                If cmb1.Text = "Semua" Then
                    bsU.Filter = ""
                Else
                    bsU.Filter = "t = '" & cmb1.Text & "'"
                End If
            End If
            grd.DataSource = bsU
            GridStat(grd, 18)
            ' grd.RowCount counts the rows left after filtering.
            lblHeader.Text = "| TUGAS BELAJAR DITAMPILKAN SEJUMLAH " & grd.RowCount & " PNS"
        Catch nyem As Exception

        End Try
    End Sub
    ''' <summary>
    ''' txt11 is bound to l, so moving through the grid pushes the row's level into Cmb0. That fires
    ''' Cmb0_SelectedIndexChanged and narrows the list to that level.
    ''' </summary>
    Private Sub txt11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt11.TextChanged
        If txt11.Text <> "" Then Cmb0.SelectedValue = txt11.Text
    End Sub
    ''' <summary>
    ''' In edit mode, and only while the proposer box txt14 is empty, a proposer title is derived
    ''' from the unit name in txt6. The fixed prefixes are tried in this order before the generic
    ''' rule. For example, "Kecamatan X" becomes "Camat X", and an unknown unit "Badan X" becomes
    ''' "Kepala Badan X". Mid returns the whole text when it is shorter than the prefix.
    ''' </summary>
    Private Sub txt6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt6.TextChanged
        If txt14.Text = "" And BtPBB1.Enabled = False Then
            If Mid(txt6.Text, 1, 4) = "Insp" Then
                txt14.Text = "Inspektur"
            ElseIf Mid(txt6.Text, 1, 4) = "SMPN" Or Mid(txt6.Text, 1, 4) = "SDN " Or _
                Mid(txt6.Text, 1, 4) = "Sang" Or Mid(txt6.Text, 1, 4) = "TK N" Then
                txt14.Text = "Kepala Dinas Pendidikan dan Kebudayaan"
            ElseIf Mid(txt6.Text, 1, 4) = "RSUD" Or Mid(txt6.Text, 1, 4) = "Pusk" Then
                txt14.Text = "Kepala Dinas Kesehatan"
            ElseIf Mid(txt6.Text, 1, 18) = "Unit Pengelola Pen" Then
                txt14.Text = "Kepala Dinas Pendidikan dan Kebudayaan"
            ElseIf Mid(txt6.Text, 1, 18) = "Unit Pelaksana Pas" Then
                txt14.Text = "Kepala Dinas Koperasi, UMKM, Perindustrian dan Perdagangan"
            ElseIf Mid(txt6.Text, 1, 18) = "Unit Pekerjaan Umu" Then
                txt14.Text = "Kepala Dinas Pekerjaan Umum dan Penataan Ruang"
            ElseIf Mid(txt6.Text, 1, 18) = "Unit Terminal Penu" Then
                txt14.Text = "Kepala Dinas Perhubungan"
            ElseIf Mid(txt6.Text, 1, 18) = "Unit Kebersihan da" Then
                txt14.Text = "Kepala Dinas Lingkungan Hidup"
            ElseIf Mid(txt6.Text, 1, 9) = "Kecamatan" Then
                txt14.Text = Replace(txt6.Text, "Kecamatan", "Camat")
            ElseIf Mid(txt6.Text, 1, 9) = "Kelurahan" Then
                txt14.Text = Replace(txt6.Text, "Kelurahan", "Lurah")
            ElseIf Mid(txt6.Text, 1, 11) = "Sekretariat" Then
                txt14.Text = Replace(txt6.Text, "Sekretariat", "Sekretaris")
            Else
                txt14.Text = "Kepala " & txt6.Text
            End If
        End If
    End Sub
    Private Sub btnSelesai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelesai.Click
        ' Status 5 marks the assignment as finished. SetPBB only loads rows with status below 5,
        ' so the record drops out of the list after the reload.
        If MsgBox("Apakah tugas belajar sudah selesai?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "SELESAI?") = MsgBoxResult.Yes Then
            Eksekusi("UPDATE izinbelajar SET izin_stat = 5, izin_no = '" & AmanSQL(txt8.Text) & _
                     "', izin_tgl = '" & Format(DateValue(Dt1.Value), "yyyy-MM-dd") & _
                     "', izin_updtby = '" & Pengguna(1) & _
                     "', izin_updtdt = '" & Format(DateValue(Now), "yyyy-MM-dd") & _
                     "'  WHERE izin_id = " & txt0.Text)
            SetPBB()
            SetBtnPBB(True)
            LockTxtPBB(True)
        End If
    End Sub
    Private Sub btnRekap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRekap.Click
        ExpExcl()
    End Sub
    ''' <summary>
    ''' Every change to txt17, including the clears done by KosongPBB and setBinding, rebuilds txt8
    ''' from the sequence number, the current level text and the current year.
    ''' </summary>
    Private Sub txt17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt17.TextChanged
        txt8.Text = "892/ " & txt17.Text & " /IB " & Cmb0.Text & "/" & Year(Now)
    End Sub
    ''' <summary>
    ''' Searches by name as c LIKE '%text%' and then adds the active level and year filters. It
    ''' exits while bsU does not yet exist.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNama.TextChanged
        If bsU Is Nothing Then Exit Sub
        Dim strFilter As String = "c LIKE '%" & LikeText(txtNama.Text) & "%'"
        If Cmb0.Text <> "" Then strFilter = strFilter & " AND l = '" & Cmb0.SelectedValue & "'"
        If cmb1.Text <> "Semua" Then strFilter = strFilter & " AND t = '" & cmb1.Text & "'"
        bsU.Filter = strFilter
        grd.DataSource = bsU
        GridStat(grd, 18)
        lblHeader.Text = "| TUGAS BELAJAR DITAMPILKAN SEJUMLAH " & grd.RowCount & " PNS"
    End Sub
    Private Sub cmb1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb1.SelectedIndexChanged
        Try
            ' This is the same combination as in Cmb0_SelectedIndexChanged, seen from the year
            ' combo.
            If cmb1.Text <> "Semua" Then
                If Cmb0.Text = "" Then
                    bsU.Filter = "t = '" & cmb1.Text & "'"
                Else
                    bsU.Filter = "l = '" & Cmb0.SelectedValue & "' AND t = " & cmb1.Text
                End If
            Else
                If Cmb0.Text = "" Then
                    bsU.Filter = ""
                Else
                    bsU.Filter = "l = '" & Cmb0.SelectedValue & "'"
                End If
            End If
            grd.DataSource = bsU
            GridStat(grd, 18)
            lblHeader.Text = "| TUGAS BELAJAR DITAMPILKAN SEJUMLAH " & grd.RowCount & " PNS"
        Catch nyem As Exception

        End Try
    End Sub
    Private Sub pGRD_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles pGRD.Resize
        SetGridPos(pGRD, grd)
    End Sub

    Private Sub Panel3_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel3.Resize
        Panel4.Width = Panel3.Width - 30
    End Sub

    ''' <summary>
    ''' Doubles single quotes so a value stays inside a quoted SQL literal, turning it's into it''s.
    ''' Appending "" first turns Nothing or DBNull into an empty string.
    ''' </summary>
    Private Function AmanSQL(ByVal Teks As Object) As String
        Return Replace(CStr(Teks & ""), "'", "''")
    End Function

    Private Sub SimpanPBB()
        Dim strSQL As String
        ' statPBB 1 inserts with status '2', izin_lulus '0' and izin_jns '2', which puts the new
        ' row inside SetPBB's filter. Any other value updates the row whose id is in txt0.
        If statPBB = 1 Then
            strSQL = "INSERT INTO izinbelajar (izin_nip,izin_nam,izin_surat,izin_tglsurat,izin_pnddk_id,izin_univ_id,izin_no,izin_tgl,izin_craeby,izin_creadt,izin_stat,izin_lulus,izin_pngusul,izin_hal,izin_noauto,izin_jns,izin_jnsbea,izin_pembea,izin_beapemda,izin_mulai,izin_sampai,izin_ket) VALUES " & _
                "('" & AmanSQL(txt1.Text) & _
                "','" & AmanSQL(txt2.Text) & _
                "','" & AmanSQL(txt7.Text) & _
                "','" & Format(DateValue(dt0.Value), "yyyy-MM-dd") & _
                "','" & AmanSQL(txt12.Text) & _
                "','" & AmanSQL(txt13.Text) & _
                "','" & AmanSQL(txt8.Text) & _
                "','" & Format(DateValue(Dt1.Value), "yyyy-MM-dd") & _
                "','" & Pengguna(1) & _
                "','" & Format(DateValue(Now), "yyyy-MM-dd") & _
                "','" & "2" & _
                "','" & "0" & _
                "','" & AmanSQL(txt14.Text) & _
                "','" & AmanSQL(txt15.Text) & _
                "'," & Int(txt17.Text) & _
                ",'" & "2" & _
                "','" & AmanSQL(cmb2.Text) & _
                "','" & AmanSQL(txt19.Text) & _
                "'," & Desimal(txt18.Text) & _
                ",'" & Format(dt2.Value, "yyyy-MM-dd") & _
                "','" & Format(dt3.Value, "yyyy-MM-dd") & _
                "','" & AmanSQL(txt20.Text) & _
                "')"
        Else
            strSQL = "UPDATE izinbelajar SET izin_nip = '" & AmanSQL(txt1.Text) & _
                "', izin_nam = '" & AmanSQL(txt2.Text) & _
                "', izin_surat = '" & AmanSQL(txt7.Text) & _
                "', izin_tglsurat = '" & Format(DateValue(dt0.Value), "yyyy-MM-dd") & _
                "', izin_pnddk_id = '" & AmanSQL(txt12.Text) & _
                "', izin_univ_id = '" & AmanSQL(txt13.Text) & _
                "', izin_pngusul = '" & AmanSQL(txt14.Text) & _
                "', izin_hal = '" & AmanSQL(txt15.Text) & _
                "', izin_no = '" & AmanSQL(txt8.Text) & _
                "', izin_tgl = '" & Format(DateValue(Dt1.Value), "yyyy-MM-dd") & _
                "', izin_updtby = '" & Pengguna(1) & _
                "', izin_updtdt = '" & Format(DateValue(Now), "yyyy-MM-dd") & _
                "', izin_jnsbea = '" & AmanSQL(cmb2.Text) & _
                "', izin_pembea = '" & AmanSQL(txt19.Text) & _
                "', izin_beapemda = " & Desimal(txt18.Text) & _
                ", izin_ket = '" & AmanSQL(txt20.Text) & _
                "', izin_mulai = '" & Format(dt2.Value, "yyyy-MM-dd") & _
                "', izin_sampai = '" & Format(dt3.Value, "yyyy-MM-dd") & _
                "'  WHERE izin_id = " & txt0.Text
        End If
        Eksekusi(strSQL)
        MsgBox("Entry data berhasil", MsgBoxStyle.Information)
    End Sub
    ''' <summary>
    ''' Fills the level combo: it displays nm_tkdik (b) and returns kd_tkdik (a) as SelectedValue.
    ''' Setting the local to Nothing only drops this variable. The combo keeps its reference to the
    ''' table.
    ''' </summary>
    Private Sub SetTktDik()
        Dim tabelCmb0 As New DataTable
        SetTabelPG(tabelCmb0, "SELECT kd_tkdik as a,nm_tkdik as b FROM tingkatdik ORDER BY kd_tkdik")
        Cmb0.DataSource = tabelCmb0
        Cmb0.DisplayMember = "b"
        Cmb0.ValueMember = "a"
        tabelCmb0 = Nothing
    End Sub
    ''' <summary>
    ''' Clears all 21 boxes, the id in txt0 included, and sets every date picker to now.
    ''' </summary>
    Private Sub KosongPBB()
        Dim x As Int32
        For x = 0 To 20
            tIzin(x).Text = ""
        Next
        dt0.Value = Now
        Dt1.Value = Now
        dt2.Value = Now
        dt3.Value = Now
        cmb2.Text = ""
    End Sub
    Private Sub InsertMdb()
        ' The staging table is emptied before the check, so it is left empty when no record is
        ' selected. It is named izin_bljr, the same name Merge's data-source query reads.
        EntryData("DELETE FROM izin_bljr")
        If txt0.Text = "" Then
            MsgBox("Maaf data tidak ada !", MsgBoxStyle.Information, "DATA?")
            Exit Sub
        End If
        With grd
            ' The letter number, NIP, name, rank, position and document number come from the
            ' grid's current row by column name. The proposer, unit, study programme, school and
            ' subject come from the bound boxes. For example, d "Pembina Tingkat I" with e "IV/b"
            ' becomes "Pembina Tk. I (IV/b)".
            br = .CurrentRow.Index
            EntryData("INSERT INTO izin_bljr(izin_pengusul,izin_nousul,izin_tglusul,izin_nip,izin_nam,izin_gol,izin_jab,izin_unor,izin_nosurat,izin_tglsurat,izin_pnddk,izin_univ,izin_jenjang,izin_hal) " & _
                      "VALUES('" & AmanSQL(txt14.Text) & _
                      "','" & AmanSQL(.Item("h", br).Value) & _
                      "','" & SebutTanggal(dt0.Value) & _
                      "','" & PisahNIP(.Item("b", br).Value) & _
                      "','" & AmanSQL(.Item("c", br).Value) & _
                      "','" & AmanSQL(Replace(.Item("d", br).Value, "Tingkat", "Tk.")) & " (" & AmanSQL(.Item("e", br).Value) & ")" & _
                      "','" & AmanSQL(.Item("f", br).Value) & _
                      "','" & AmanSQL(txt6.Text) & _
                      "','" & AmanSQL(.Item("i", br).Value) & _
                      "','" & SebutTanggal(Dt1.Value) & _
                      "','" & AmanSQL(KecilinFont(txt9.Text)) & _
                      "','" & AmanSQL(KecilinFont(txt10.Text)) & _
                      "','" & AmanSQL(Cmb0.Text) & _
                      "','" & AmanSQL(txt15.Text) & "')")
        End With
        ' The template is chosen from the numeric level value: above 8 uses S2, below 4 uses SMA,
        ' and 4 to 8 uses S1. For example, 9 gives S2 and 6 gives S1.
        If Int(Cmb0.SelectedValue) > 8 Then
            Call Merge("S2")
        ElseIf Int(Cmb0.SelectedValue) < 4 Then
            Call Merge("SMA")
        Else
            Call Merge("S1")
        End If
    End Sub
    Private Sub Merge(ByVal jenjang As String)
        ' This local oApp hides the form's WithEvents field, so Word events on the field are not
        ' wired to this instance.
        Dim oApp As Word.Application
        Dim docname As String = ""
        oApp = CreateObject("Word.Application")
        Try
        ' Status 3 is written and the list reloaded before the document is opened. If the merge
        ' fails afterwards, the status has already changed.
        Eksekusi("UPDATE izinbelajar SET izin_stat = 3, izin_no = '" & AmanSQL(txt8.Text) & _
                 "', izin_tgl = '" & Format(DateValue(Dt1.Value), "yyyy-MM-dd") & _
                 "', izin_updtby = '" & Pengguna(1) & _
                 "', izin_updtdt = '" & Format(DateValue(Now), "yyyy-MM-dd") & _
                 "'  WHERE izin_id = " & txt0.Text)
        SetPBB()
        SetBtnPBB(True)
        LockTxtPBB(True)
        If jenjang = "S1" Then
            docname = App_Path & "\report\IZINBLJRS1.doc"
        ElseIf jenjang = "S2" Then
            docname = App_Path & "\report\IZINBLJRS2.doc"
        Else
            docname = App_Path & "\report\IZINBLJR.doc"
        End If

        ' Merges the staging table into a new document and then closes the template unsaved. On
        ' failure Word is quit without saving, and the exception is rethrown to the caller.
        With oApp.Documents.Open(docname)
            With .MailMerge
                .MainDocumentType = Word.WdMailMergeMainDocType.wdFormLetters
                .OpenDataSource(App_Path & "\asset\report.mdb", SQLStatement:="SELECT * FROM `izin_bljr`")
                .Destination = Word.WdMailMergeDestination.wdSendToNewDocument
                .Execute()
            End With
            .Close(False)
        End With
        Catch ex As Exception
            oApp.Quit(Word.WdSaveOptions.wdDoNotSaveChanges)
            Throw
        End Try
        ' Word is shown with the merged document. Marking the Normal template as saved stops Word
        ' from asking to save it when it closes.
        oApp.Visible = True
        oApp.NormalTemplate.Saved = True
    End Sub
    ''' <summary>
    ''' Copies the rows currently in the grid, so only the filtered rows are exported. They go into
    ''' the data sheet of the RekapIB.xls template from row 5, with a running number in column 1 and
    ''' ten fields in columns 2 to 11. DBNull cells are left blank.
    ''' </summary>
    Private Sub ExpExcl()
        Dim objAppl As New Excel.Application
        Dim objBooks As Object
        Dim objSheet As Excel.Worksheet
        Dim strFolder As String
        Dim strFile As String
        Dim strRange As String
        Dim xRow As Integer = 5
        Me.Cursor = Cursors.WaitCursor
        Try
            objBooks = objAppl.Workbooks.Open(App_Path & "\report\RekapIB.xls")
            objSheet = objBooks.Worksheets("data")
            If grd.RowCount <> 0 Then
                With objSheet
                    For x As Integer = 0 To grd.RowCount - 1
                        .Cells(x + xRow, 1) = x + 1
                        If Not IsDBNull(grd.Item("c", x).Value) Then .Cells(x + xRow, 2) = grd.Item("c", x).Value
                        If Not IsDBNull(grd.Item("b", x).Value) Then .Cells(x + xRow, 3) = PisahNIP(grd.Item("b", x).Value)
                        If Not IsDBNull(grd.Item("e", x).Value) Then .Cells(x + xRow, 4) = grd.Item("e", x).Value
                        If Not IsDBNull(grd.Item("f", x).Value) Then .Cells(x + xRow, 5) = grd.Item("f", x).Value
                        If Not IsDBNull(grd.Item("g", x).Value) Then .Cells(x + xRow, 6) = grd.Item("g", x).Value
                        If Not IsDBNull(grd.Item("j", x).Value) Then .Cells(x + xRow, 7) = grd.Item("j", x).Value
                        If Not IsDBNull(grd.Item("k", x).Value) Then .Cells(x + xRow, 8) = grd.Item("k", x).Value
                        If Not IsDBNull(grd.Item("i", x).Value) Then .Cells(x + xRow, 9) = grd.Item("i", x).Value
                        If Not IsDBNull(grd.Item("r", x).Value) Then .Cells(x + xRow, 10) = grd.Item("r", x).Value
                        If Not IsDBNull(grd.Item("s", x).Value) Then .Cells(x + xRow, 11) = grd.Item("s", x).Value

                    Next
                End With
            End If
            ' For example, 3 rows give "A5:K7". With no rows the range ends at row 4.
            strRange = "A5:K" & CStr(xRow + grd.RowCount - 1)
            objSheet(strRange).Borders(Excel.XlBordersIndex.xlEdgeTop).LineStyle = Excel.XlLineStyle.xlContinuous
            objSheet(strRange).Borders(Excel.XlBordersIndex.xlEdgeBottom).LineStyle = Excel.XlLineStyle.xlContinuous
            objSheet(strRange).Borders(Excel.XlBordersIndex.xlInsideHorizontal).LineStyle = Excel.XlLineStyle.xlContinuous
            objSheet(strRange).Borders(Excel.XlBordersIndex.xlInsideVertical).LineStyle = Excel.XlLineStyle.xlContinuous
            objSheet(strRange).Borders(Excel.XlBordersIndex.xlEdgeLeft).LineStyle = Excel.XlLineStyle.xlContinuous
            objSheet(strRange).Borders(Excel.XlBordersIndex.xlEdgeRight).LineStyle = Excel.XlLineStyle.xlContinuous

            strFolder = "C:\"
            strFile = "Book1"
            Using dlgSimpan As New SaveFileDialog
                With dlgSimpan
                    .InitialDirectory = strFolder
                    .Title = "Save As"
                    .OverwritePrompt = True
                    .FileName = strFile
                    .DefaultExt = ".xls"
                    .Filter = "Excel Workbook(*.xls)|"
                    .AddExtension = True
                    ' If the dialog is cancelled nothing is saved, but Excel is still made visible
                    ' with the filled workbook.
                    If .ShowDialog() = DialogResult.OK Then
                        objBooks.SaveAs(.FileName)
                    End If
                End With
            End Using
            Me.Cursor = Cursors.Default
            objAppl.Visible = True

        Catch ex As Exception
            MsgBox("Maaf data tidak dapat diexport !", MsgBoxStyle.Critical)
            objAppl.DisplayAlerts = False
            objAppl.Quit()
            objAppl = Nothing
            objBooks = Nothing
            Me.Cursor = Cursors.Default
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' In edit mode, only digits and control keys such as backspace reach the funding box.
    ''' </summary>
    Private Sub txt18_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt18.KeyPress
        If BtPBB1.Enabled = False Then
            If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' In browse mode the bound amount is shown with group separators and no decimals, following
    ''' the current culture. The rewrite raises TextChanged again, but the already formatted text
    ''' formats to the same string, so the second change stops there.
    ''' </summary>
    Private Sub txt18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt18.TextChanged
        If BtPBB1.Enabled = True Then
            If IsNumeric(txt18.Text) = True Then
                txt18.Text = FormatNumber(txt18.Text, 0)
            End If
        End If
    End Sub
End Class
