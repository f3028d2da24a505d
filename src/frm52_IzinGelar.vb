' Maintains the degree-title stage of study-permit records whose izin_stat is above 2. Matching
' permits are loaded into a grid, and the selected row is bound to an indexed set of text boxes
' and date pickers where the user edits the title and diploma details. SetBtnPBB and LockTxtPBB
' switch the form between browse and edit modes. Every save or status change ends with a reload
' through SetPBB, and the izin_glr_stat codes it writes (3, 5 and 6) drive the grid ordering and
' coloring. A letter is printed by writing one row to izin_bljr and mail-merging it into a Word
' template; the filtered grid can also be exported to an Excel workbook.
Imports MySql.Data.MySqlClient
Imports Microsoft.Office.Interop

Public Class frm52_IzinGelar
    ''' <summary>
    ''' Filled in Load with txt0 through txt18 in order, so index N is always txtN. The binding,
    ''' locking and clearing loops reach the boxes only through this array.
    ''' </summary>
    Dim tIzin() As TextBox
    ''' <summary>
    ''' br is the grid row index that InsertMdb reads from; statPBB is reset to 0 after a save.
    ''' </summary>
    Dim br, statPBB As Integer
    ''' <summary>
    ''' Holds the last SetPBB result, with columns aliased a through w. It is replaced by a new
    ''' table on every reload rather than refilled.
    ''' </summary>
    Dim tabelIzin As DataTable
    Private WithEvents oApp As Word.Application

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' Adds the &H200 bit to the base class style. Class styles are applied when the window
            ' handle is created, so they must be set in this property.
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or &H200
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' A new BindingSource is created on each setBinding. The grid and the text boxes share it, so
    ''' the selected grid row and the fields show the same record, and the combo and name filters
    ''' are applied to it.
    ''' </summary>
    Private bsU As BindingSource
    ''' <summary>
    ''' Five slots filled by SetDikHirGlr: 0 holds front titles, 1 back titles, 2 the education
    ''' code, 3 the graduation year and 4 the education level.
    ''' </summary>
    Private DikHir(4) As String
    Dim RM As System.Resources.ResourceManager
    ''' <summary>
    ''' Dragging is suppressed only while this is Maximized; it starts as Normal.
    ''' </summary>
    Private m_WindowState As System.Windows.Forms.FormWindowState = FormWindowState.Normal
    Private m_MousePressed As Boolean
    Private m_OldX, m_OldY As Integer

    Private Sub pTop_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        ' Screen coordinates are used so the delta stays correct while the form moves under the
        ' cursor.
        Dim pInitial As Point = Me.PointToScreen(e.Location)
        m_OldX = pInitial.X
        m_OldY = pInitial.Y
        m_MousePressed = True
    End Sub

    Private Sub pTop_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        If (m_MousePressed = True AndAlso Not (m_WindowState = FormWindowState.Maximized)) Then
            Dim pCurrent As Point = Me.PointToScreen(e.Location)
            ' Example: pressed at screen (500,10) and moved to (530,25), the form shifts 30 right
            ' and 15 down. The new point then becomes the reference for the next move.
            Me.Location = New Point(Me.Location.X + (pCurrent.X - m_OldX), _
                                    Me.Location.Y + (pCurrent.Y - m_OldY))
            m_OldX = pCurrent.X
            m_OldY = pCurrent.Y
        End If
    End Sub

    Private Sub ptop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        ' Ends the drag, so later movement without a held button leaves the form in place.
        m_MousePressed = False
    End Sub

    Private Sub PicX_MouseDown(sender As Object, e As MouseEventArgs) Handles PicX.MouseDown
        ' Each hover event builds a resource manager over the application resources and swaps the
        ' arrow image. The old image is disposed first so its bitmap is released before the new
        ' one is assigned.
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowBlack")
    End Sub

    Private Sub PicX_MouseMove(sender As Object, e As EventArgs) Handles PicX.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        ' Gray is shown while the pointer moves over the arrow and black while it is pressed.
        PicX.Image = RM.GetObject("LeftArrowGray")
    End Sub

    Private Sub PicX_MouseLeave(sender As Object, e As EventArgs) Handles PicX.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        ' White restores the resting look once the pointer leaves.
        PicX.Image = RM.GetObject("LeftArrowWhite")
    End Sub

    Private Sub PicX_Click(sender As Object, e As EventArgs) Handles PicX.Click
        ' The menu form is shown and re-enabled before this form closes, then given focus.
        frm0_menu.Visible = True
        frm0_menu.Enabled = True
        Me.Close()
        frm0_menu.Focus()
    End Sub

    ''' <summary>
    ''' True is browse mode: buttons 1, 2, 5 and 6 are enabled while save (3) and cancel (4) are
    ''' disabled. False inverts all six for edit mode.
    ''' </summary>
    Private Sub SetBtnPBB(Aktive As Boolean)
        BtPBB1.Enabled = Aktive
        BtPBB2.Enabled = Aktive
        BtPBB3.Enabled = Not (Aktive)
        BtPBB4.Enabled = Not (Aktive)
        BtPBB5.Enabled = Aktive
        BtPBB6.Enabled = Aktive
    End Sub

    Private Sub LockTxtPBB(rOnly As Boolean)
        Dim i As Integer
        ' Only boxes 13 to 17 (bound to p, r, t, u and v) and the title and diploma date pickers
        ' become editable. The identity and permit boxes keep the read-only state set in Load.
        For i = 13 To 17
            tIzin(i).ReadOnly = rOnly
        Next
        Dt2.Enabled = Not (rOnly)
        Dt1.Enabled = Not (rOnly)
    End Sub

    Private Function SqlTeks(ByVal nilai As Object) As String
        ' Concatenating with an empty string turns Nothing or DBNull into "". Doubling each quote
        ' lets the value sit inside a quoted SQL literal, so O'Neil becomes O''Neil.
        Dim teks As String = "" & nilai
        Return Replace(teks, "'", "''")
    End Function

    Private Sub SetHeader()
        ' Indexes follow the aliases of SetPBB's select list (a is 0, s is 18). Reordering that
        ' query means changing these indexes as well.
        With grd
            .Columns(0).Visible = False
            .Columns(1).Width = 120
            .Columns(2).Width = 220
            .Columns(3).Visible = False
            .Columns(4).Width = 40
            .Columns(5).Width = 220
            .Columns(6).Width = 250
            .Columns(7).Width = 200
            .Columns(8).Width = 200
            .Columns(9).Visible = False
            .Columns(10).Visible = False
            .Columns(11).Visible = False
            .Columns(12).Width = 90
            .Columns(13).Width = 70
            .Columns(14).Visible = False
            .Columns(15).Width = 70
            .Columns(16).Width = 70
            .Columns(17).Width = 100
            .Columns(18).Width = 70
            .Columns(19).Visible = False
            .Columns(20).Visible = False
            .Columns(21).Visible = False
            .Columns(1).HeaderText = "NIP"
            .Columns(2).HeaderText = "NAMA"
            .Columns(4).HeaderText = "GOL"
            .Columns(5).HeaderText = "JABATAN"
            .Columns(6).HeaderText = "UNIT KERJA"
            .Columns(7).HeaderText = "JURUSAN"
            .Columns(8).HeaderText = "NAMA SEKOLAH"
            .Columns(12).HeaderText = "NO IZIN"
            .Columns(13).HeaderText = "TGL IZIN"
            .Columns(15).HeaderText = "NO GELAR"
            .Columns(16).HeaderText = "TGL GELAR"
            .Columns(17).HeaderText = "NO IJAZAH"
            .Columns(18).HeaderText = "TGL IJAZAH"
        End With
        ' Column 14 is o, the title status. It stays hidden but is passed to GridColorStat, which
        ' colors the rows from it.
        GridColorStat(grd, 14)
    End Sub

    Private Sub SetPBB()
        Dim Qry As String = ""
        Try
            ' Joins each permit to its employee, grade, unit, education and university. Column w
            ' is the year of the diploma date, which the year filters compare against. Sorting on
            ' izin_glr_stat descending puts the furthest-advanced records first.
            Qry = "SELECT a.izin_id as a,a.izin_nip as b,a.izin_nam as c,d.nm_pkt as d,d.nm_gol as e,b.pns_namjab as f,e.nminsduk as g, " & _
                "c.nm_penddk as h, f.univ_name as i, c.kd_tktdik as j, a.izin_pnddk_id as k,a.izin_univ_id as l, " & _
                "a.izin_no as m, a.izin_tgl as n, a.izin_glr_stat as o, a.izin_glr_no as p,a.izin_glr_tgl as q, " & _
                "a.izin_glr_ijno as r, a.izin_glr_ijtgl as s, a.izin_glr_jab as t,a.izin_glr_dp as u, a.izin_glr_bk as v, " & _
                "date_part('year',a.izin_glr_ijtgl) as w " & _
                "FROM izinbelajar a, dbpns b, penddk c,golru d, refunkerdetil e, universitas f " & _
                "WHERE a.izin_nip = b.pns_pnsnip AND b.pns_golru = d.kd_gol AND b.pns_unitor = e.kdunker AND " & _
                "a.izin_pnddk_id = c.kd_penddk AND a.izin_univ_id = f.univ_id AND " & _
                "a.izin_stat > 2 " & _
                "ORDER BY izin_glr_stat DESC"
            tabelIzin = New DataTable
            SetTabelPG(tabelIzin, Qry)
            ' With no rows, setBinding is not called; the previous bindings stay and only the
            ' field texts are reset.
            If tabelIzin.Rows.Count = 0 Then
                MsgBox("Belum ada data terentry", MsgBoxStyle.Information, "IZIN BELAJAR ?")
                KosongPBB()
            Else
                setBinding(True)
            End If
        Catch ex As Exception
            ' Errors are shown and not rethrown, so callers carry on with whatever tabelIzin now
            ' holds.
            MsgBox("Kesalahan memuat data : " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub setBinding(Nyambung As Boolean)
        Dim i As Integer

        ' A property can carry only one binding, and adding a second one raises an error. So every
        ' binding is removed before new ones are added, and with Nyambung False the controls end
        ' up unbound.
        bsU = New BindingSource

        For i = 0 To 18
            tIzin(i).DataBindings.Clear()
        Next
        dt0.DataBindings.Clear()
        Dt1.DataBindings.Clear()
        Dt2.DataBindings.Clear()

        bsU.DataSource = Nothing
        grd.DataSource = Nothing

        If Nyambung Then
            bsU.DataSource = tabelIzin
            grd.DataSource = bsU
            ' SetHeader runs after grd.DataSource is set because the columns it sizes exist only
            ' once the grid is bound.
            SetHeader()
            tIzin(0).DataBindings.Add(New Binding("Text", bsU, "a", True))
            tIzin(1).DataBindings.Add(New Binding("Text", bsU, "b", True))
            tIzin(2).DataBindings.Add(New Binding("Text", bsU, "c", True))
            tIzin(3).DataBindings.Add(New Binding("Text", bsU, "d", True))
            tIzin(4).DataBindings.Add(New Binding("Text", bsU, "e", True))
            tIzin(5).DataBindings.Add(New Binding("Text", bsU, "f", True))
            tIzin(6).DataBindings.Add(New Binding("Text", bsU, "g", True))
            tIzin(7).DataBindings.Add(New Binding("Text", bsU, "m", True))
            dt0.DataBindings.Add(New Binding("Value", bsU, "n", True))
            tIzin(8).DataBindings.Add(New Binding("Text", bsU, "h", True))
            tIzin(9).DataBindings.Add(New Binding("Text", bsU, "i", True))
            tIzin(10).DataBindings.Add(New Binding("Text", bsU, "j", True))
            tIzin(11).DataBindings.Add(New Binding("Text", bsU, "k", True))
            tIzin(12).DataBindings.Add(New Binding("Text", bsU, "o", True))
            tIzin(13).DataBindings.Add(New Binding("Text", bsU, "p", True))
            ' Now is the NullValue here. A permit without a title date therefore shows today's
            ' date, and saving writes that date.
            Dt1.DataBindings.Add(New Binding("Value", bsU, "q", True, DataSourceUpdateMode.OnValidation, Now))
            tIzin(14).DataBindings.Add(New Binding("Text", bsU, "r", True))
            Dt2.DataBindings.Add(New Binding("Value", bsU, "s", True, DataSourceUpdateMode.OnValidation, Now))
            tIzin(15).DataBindings.Add(New Binding("Text", bsU, "t", True))
            tIzin(16).DataBindings.Add(New Binding("Text", bsU, "u", True))
            tIzin(17).DataBindings.Add(New Binding("Text", bsU, "v", True))
            tIzin(18).DataBindings.Add(New Binding("Text", bsU, "l", True))
        End If
    End Sub

    ''' <summary>
    ''' Updates the record whose id is in txt0 with the editable title fields and sets izin_glr_stat
    ''' to 3. DateValue drops the time part before the yyyy-MM-dd format. Failures are reported here
    ''' and not raised, so BtPBB3 reloads either way.
    ''' </summary>
    Private Sub SimpanPBB()
        Try
            Eksekusi("UPDATE izinbelajar SET " &
                    "izin_glr_no = '" & SqlTeks(txt13.Text) & "', " &
                    "izin_glr_tgl = '" & Format(DateValue(Dt1.Value), "yyyy-MM-dd") & "', " &
                    "izin_glr_ijno = '" & SqlTeks(txt14.Text) & "', " &
                    "izin_glr_ijtgl = '" & Format(DateValue(Dt2.Value), "yyyy-MM-dd") & "', " &
                    "izin_glr_jab = '" & SqlTeks(txt15.Text) & "', " &
                    "izin_glr_dp = '" & SqlTeks(txt16.Text) & "', " &
                    "izin_glr_bk = '" & SqlTeks(txt17.Text) & "', " &
                    "izin_glr_stat = 3, " &
                    "izin_updtby = '" & Pengguna(1) & "', " &
                    "izin_updtdt = '" & Format(DateValue(Now), "yyyy-MM-dd") & "'  " &
                    "WHERE izin_id = '" & SqlTeks(txt0.Text) & "'")
            MsgBox("Entry data berhasil", MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox("Kesalahan entry data tidak dapat disimpan", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub frmTugas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i As Integer
        Me.Top = 0
        Me.Left = 0
        ' The form fills the working area of the primary screen.
        Me.Height = Screen.PrimaryScreen.WorkingArea.Height
        Me.Width = Screen.PrimaryScreen.WorkingArea.Width

        ' The array must exist before SetPBB, because setBinding and KosongPBB index it.
        tIzin = New TextBox() {txt0, txt1, txt2, txt3, txt4, txt5, txt6, txt7, txt8, txt9, txt10, txt11, _
                        txt12, txt13, txt14, txt15, txt16, txt17, txt18}

        ' Boxes 0 to 13 start read-only; from here on, LockTxtPBB governs boxes 13 to 17.
        For i = 0 To 13
            tIzin(i).ReadOnly = True
        Next

        ' SetPBB runs before SetTktDik, so bsU already exists when binding Cmb0 raises its
        ' selection event.
        SetPBB()
        SetTktDik()
        SetBtnPBB(True)
        LockTxtPBB(True)
        Cmb0.Text = "S.1"
        ' "Semua" in Cmb1 means no year condition in any of the filters.
        Cmb1.Text = "Semua"
    End Sub

    ''' <summary>
    ''' Empties all nineteen boxes and resets the three dates to the current time. It is used when
    ''' nothing is loaded and when a blank entry starts.
    ''' </summary>
    Private Sub KosongPBB()
        Dim i As Integer
        For i = 0 To 18
            tIzin(i).Text = ""
        Next
        dt0.Value = Now
        Dt1.Value = Now
        Dt2.Value = Now
    End Sub

    Private Sub BtPBB1_Click(sender As Object, e As EventArgs) Handles BtPBB1.Click
        ' KosongPBB also clears tIzin(1), so BtPBB3 refuses to save until the NIP box has text
        ' again.
        SetBtnPBB(False)
        LockTxtPBB(False)
        KosongPBB()
        tIzin(13).Focus()
    End Sub

    Private Sub BtPBB2_Click(sender As Object, e As EventArgs) Handles BtPBB2.Click
        ' Keeps the current record's values and opens boxes 13 to 17 for editing.
        SetBtnPBB(False)
        LockTxtPBB(False)
        tIzin(13).Focus()
    End Sub

    Private Sub BtPBB3_Click(sender As Object, e As EventArgs) Handles BtPBB3.Click
        ' tIzin(1) is bound to the NIP column b, so a save needs a selected employee.
        If tIzin(1).Text <> "" Then
            SimpanPBB()
            statPBB = 0
            SetPBB()
            SetBtnPBB(True)
            LockTxtPBB(True)
        Else
            MsgBox("Nama tugas tidak boleh kosong !")
            tIzin(1).Focus()
        End If
    End Sub

    Private Sub BtPBB4_Click(sender As Object, e As EventArgs) Handles BtPBB4.Click
        ' Leaves edit mode and reloads from the database, which discards the unsaved edits.
        SetBtnPBB(True)
        LockTxtPBB(True)
        SetPBB()
    End Sub

    Private Sub BtPBB5_Click(sender As Object, e As EventArgs) Handles BtPBB5.Click
        MsgBox("Maaf data tidak dapat dihapus!!!", MsgBoxStyle.Question)
    End Sub

    Private Sub BtPBB6_Click(sender As Object, e As EventArgs) Handles BtPBB6.Click
        ' Printing needs at least one grid row, because InsertMdb reads grd.CurrentRow.
        If grd.RowCount = 0 Then
            MsgBox("Data tidak ada !", MsgBoxStyle.Information, "CETAK IZIN BELAJAR GAGAL")
        Else
            InsertMdb()
        End If
    End Sub

    Private Sub InsertMdb()
        Dim jdk As String = ""
        Dim gelar As String = ""
        ' The table is emptied before the txt0 check, so no rows from an earlier print remain even
        ' when nothing is selected.
        EntryData("DELETE FROM izin_bljr")
        If txt0.Text = "" Then
            MsgBox("Maaf data tidak ada !", MsgBoxStyle.Information, "DATA?")
        Else
            ' Maps level codes 06 to 10 to words. Any other code leaves jdk empty; the row is
            ' still inserted and the final check then reports that only S1 and S2 are supported.
            If txt10.Text = "06" Then
                jdk = "Diploma Tiga"
            ElseIf txt10.Text = "07" Then
                jdk = "Diploma Empat"
            ElseIf txt10.Text = "08" Then
                jdk = "Sarjana"
            ElseIf txt10.Text = "09" Then
                jdk = "Pascasarjana"
            ElseIf txt10.Text = "10" Then
                jdk = "Doktoral"
            End If

            ' The front title is used when present; otherwise the back title is used.
            If txt16.Text = "" Then
                gelar = txt17.Text
            Else
                gelar = txt16.Text
            End If

            With grd
                ' Cells b to f come from the current grid row, while the other values come from
                ' the bound boxes. Both follow the bsU position, so they describe the same record.
                br = .CurrentRow.Index
                EntryData("INSERT INTO izin_bljr(izin_pengusul,izin_nousul,izin_tglusul,izin_nip,izin_nam," & _
                         "izin_gol,izin_jab,izin_unor,izin_nosurat,izin_tglsurat,izin_pnddk,izin_univ," & _
                         "izin_jenjang,izin_noij,izin_tglij,izin_gelar) " & _
                         "VALUES('" & "Kepala " & SqlTeks(txt6.Text) & "','" & _
                         SqlTeks(txt7.Text) & "','" & _
                         SebutTanggal(dt0.Value) & "','" & _
                         PisahNIP(.Item("b", br).Value) & "','" & _
                         SqlTeks(.Item("c", br).Value) & "','" & _
                         SqlTeks(Replace(.Item("d", br).Value, "Tingkat", "Tk.")) & " (" & _
                         SqlTeks(.Item("e", br).Value) & ")','" & _
                         SqlTeks(.Item("f", br).Value) & "','" & _
                         SqlTeks(txt6.Text) & "','" & _
                         SqlTeks(txt13.Text) & "','" & _
                         SebutTanggal(Dt1.Value) & "','" & _
                         SqlTeks(KecilinFont(txt8.Text)) & "','" & _
                         SqlTeks(KecilinFont(txt9.Text)) & "','" & _
                         jdk & "','" & _
                         SqlTeks(txt14.Text) & "','" & _
                         SebutTanggal(Dt2.Value) & "','" & _
                         SqlTeks(gelar) & "')")
            End With
            ' Codes 06, 07 and 08 use the S1 template, and 09 and 10 use the S2 template. Example:
            ' "09" produces "Pascasarjana" and IZINGLRS2.doc.
            If txt10.Text = "08" Or txt10.Text = "07" Or txt10.Text = "06" Then
                Merge("S1")
            ElseIf txt10.Text = "09" Or txt10.Text = "10" Then
                Merge("S2")
            Else
                MsgBox("Aplikasi ini hanya untuk S1 dan S2 saja", 0 + 64, "GAGAL !")
            End If
        End If
    End Sub

    Private Sub Merge(jenjang As String)
        Dim nDokumen As String = ""

        ' A late-bound Word instance is started for each merge.
        Dim oApp As Word.Application = CreateObject("Word.Application")

        If jenjang = "S1" Then
            nDokumen = App_Path & "\report\IZINGLRS1.doc"
        Else
            nDokumen = App_Path & "\report\IZINGLRS2.doc"
        End If

        Try
        With oApp

            Dim oDoc As Word._Document = .Documents.Open(nDokumen)
            ' The template is set up as form letters fed by every row of izin_bljr in report.mdb.
            ' The output goes to a new document, so the template file itself is not altered.
            With oDoc.MailMerge
                .MainDocumentType = Word.WdMailMergeMainDocType.wdFormLetters

                .OpenDataSource(
                    Name:=App_Path & "\report\report.mdb",
                    SQLStatement:="SELECT * FROM `izin_bljr`")
                .Destination = Word.WdMailMergeDestination.wdSendToNewDocument
                .Execute()

            End With
            ' The template closes without saving, leaving only the merged result open. Marking the
            ' Normal template as saved stops Word from asking to save it when it quits.
            oDoc.Close(False)
            .Visible = True
            .NormalTemplate.Saved = True
        End With
        Catch ex As Exception
            ' On failure Word quits without saving, and the exception goes on to the caller.
            oApp.Quit(Word.WdSaveOptions.wdDoNotSaveChanges)
            Throw
        End Try
    End Sub

    Private Sub btnSelesai_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSelesai.Click
        ' After confirmation, status 5 is stored together with the title number and date from the
        ' form.
        If MsgBox("Apakah Penggunaan Gelar sudah dapat diambil?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "SELESAI?") = vbYes Then
            Eksekusi("UPDATE izinbelajar SET " &
                "izin_glr_stat = 5, " &
                "izin_glr_no = '" & SqlTeks(txt13.Text) & "', " &
                "izin_glr_tgl = '" & Format(DateValue(Dt1.Value), "yyyy-MM-dd") & "', " &
                "izin_updtby = '" & Pengguna(1) & "', " &
                "izin_updtdt = '" & Format(DateValue(Now), "yyyy-MM-dd") & "'  " &
                "WHERE izin_id = '" & SqlTeks(txt0.Text) & "'")
            SetPBB()
            SetBtnPBB(True)
            LockTxtPBB(True)
        End If
    End Sub

    Private Sub SetDikHirGlr()
        ' Rebuilds the employee's titles and latest education from every rwpendik row for the NIP
        ' in txt1. The rows are ordered by level, then by year. If there are no rows, all five
        ' DikHir slots stay empty.
        Dim dtb As New DataTable
        DikHir(0) = ""
        DikHir(1) = ""
        DikHir(2) = ""
        DikHir(3) = ""
        DikHir(4) = ""
        SetTabelPG(dtb, "SELECT dik_glrdpn as a,dik_glrblk as b,dik_dikkod as c,dik_thnlls as d,dik_tktdik as e FROM rwpendik " & _
                   "Where dik_pnsnip = '" & SqlTeks(txt1.Text) & "' order by dik_tktdik,dik_thnlls")

        If dtb.Rows.Count <> 0 Then
            With dtb
                For i = 0 To .Rows.Count - 1
                    ' Front titles are prepended, so the newest comes first. Example: "Drs." then
                    ' "Ir." gives "Ir., Drs.".
                    If Trim(.Rows(i)(0).ToString) <> "" Then
                        If DikHir(0) = "" Then
                            DikHir(0) = .Rows(i)(0).ToString
                        Else
                            DikHir(0) = .Rows(i)(0).ToString & ", " & DikHir(0)
                        End If
                    End If
                    ' A back title of only spaces passes this test, but the trimmed test below
                    ' leaves the list unchanged for it.
                    If .Rows(i)(1).ToString <> "" Then
                        ' Column 4 is dik_tktdik; a row at level 07 or 08 replaces the back titles
                        ' gathered so far instead of adding to them. Rows are ordered by level,
                        ' then year, so a later 07/08 row resets the list.
                        If .Rows(i)(4).ToString = "07" Or .Rows(i)(4).ToString = "08" Then
                            DikHir(1) = .Rows(i)(1).ToString
                        ElseIf DikHir(1) = "" Then
                            DikHir(1) = .Rows(i)(1).ToString
                        ElseIf Trim(.Rows(i)(1).ToString) = "" Then
                            DikHir(1) = DikHir(1)
                        Else
                            ' Example: rows 06 "A.Md.", 08 "S.E." and 09 "M.M." give "A.Md.", then
                            ' "S.E." after the reset, then "S.E., M.M.".
                            DikHir(1) = DikHir(1) & ", " & .Rows(i)(1).ToString
                        End If
                    End If
                Next
                ' The last row has the highest level and, within that level, the latest year. It
                ' supplies the code, the year and the level.
                DikHir(2) = dtb.Rows(dtb.Rows.Count - 1).Item(2).ToString
                DikHir(3) = .Rows(dtb.Rows.Count - 1).Item(3).ToString
                DikHir(4) = .Rows(dtb.Rows.Count - 1).Item(4).ToString
            End With
        End If
        dtb = Nothing
    End Sub

    Private Sub BtPBB7_Click(sender As Object, e As EventArgs) Handles BtPBB7.Click
        ' Approval needs a diploma number in txt14.
        If txt14.Text = "" Then
            MsgBox("Ijazah belum terisi!!!", MsgBoxStyle.Information, "IJAZAH!")
        Else
            If MsgBox("Apakah Sudah memenuhi syarat kepegawaian?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "MS Kepegawaian?") = vbYes Then
                '---------------------------------------------------------------------------------------------
                '-------------------------------INSERT TANGGAL PENDIDIKAN-------------------------------------
                Eksekusi("UPDATE izinbelajar SET " &
                    "izin_glr_stat = 6, " &
                    "izin_updtby = '" & Pengguna(1) & "', " &
                    "izin_updtdt = '" & Format(DateValue(Now), "yyyy-MM-dd") & "'  " &
                    "WHERE izin_id = '" & SqlTeks(txt0.Text) & "'")

                ' Adds the new degree to the history. The graduation year is taken from Dt2's year
                ' and the full diploma date from Dt2. txt11 (bound to k) becomes the education
                ' code, and txt18 (bound to l) becomes the university id.
                Eksekusi("INSERT INTO rwpendik (dik_pnsnip,dik_tktdik,dik_dikkod,dik_thnlls," & _
                                         "dik_nosttb,dik_nmsek,dik_glrdpn,dik_glrblk," & _
                                         "dik_creaby,dik_creadt,dik_tglsttb,dik_kepsek,dik_univ_id) " & _
                                 "VALUES ('" & SqlTeks(txt1.Text) & "','" & _
                                            SqlTeks(txt10.Text) & "','" & _
                                            SqlTeks(txt11.Text) & "','" & _
                                            Year(Dt2.Value) & "','" & _
                                            SaveSQL(txt14.Text) & "','" & _
                                            SaveSQL(txt9.Text) & "','" & _
                                            SqlTeks(txt16.Text) & "','" & _
                                            SqlTeks(txt17.Text) & "','" & _
                                            Pengguna(1) & "','" & _
                                            Format(Now, "yyyy-MM-dd") & "','" & _
                                            Format(Dt2.Value, "yyyy-MM-dd") & "','" & _
                                            SaveSQL(txt15.Text) & "','" & _
                                            SqlTeks(txt18.Text) & "')")

                '---------------------------------------------------------------------------------------------
                '-------------------------------UPDATE PENDIDIKAN TERAKHIR------------------------------------

                SetDikHirGlr()

                ' SetDikHirGlr runs after the insert, so the new row counts toward the employee's
                ' titles and latest education written here.
                Eksekusi("UPDATE dbpns " &
                         "Set pns_tkdikhir = '" & SqlTeks(DikHir(4)) & "', " &
                         "pns_penddk = '" & SqlTeks(DikHir(2)) & "', " &
                         "pns_thnlls = '" & SqlTeks(DikHir(3)) & "', " &
                         "pns_glrdpn = '" & SqlTeks(DikHir(0)) & "', " &
                         "pns_glrblk = '" & SqlTeks(DikHir(1)) & "', " &
                         "pns_updtby = '" & Pengguna(1) & "', " &
                         "pns_updtdt = '" & Format(Now, "yyyy-MM-dd") & "' " &
                         "WHERE pns_pnsnip = '" & SqlTeks(txt1.Text) & "'")

                ' The reload shows the record with status 6 and returns the form to browse mode.
                SetPBB()
                SetBtnPBB(True)
                LockTxtPBB(True)
            End If
        End If
    End Sub

    Private Sub Cmb0_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cmb0.SelectedIndexChanged
        Try
            ' The filter uses column j, the level code, and column w, the diploma year. Example:
            ' level value "08" with year "2020" gives "j = '08' AND w = '2020'".
            If Cmb0.Text <> "" Then
                If Cmb1.Text = "Semua" Then
                    bsU.Filter = "j = '" & Cmb0.SelectedValue & "'"
                Else
                    bsU.Filter = "j = '" & Cmb0.SelectedValue & "' AND w = '" & Cmb1.Text & "'"
                End If
            Else
                If Cmb1.Text = "Semua" Then
                    bsU.Filter = ""
                Else
                    bsU.Filter = "w = '" & Cmb1.Text & "'"
                End If
            End If
            grd.DataSource = bsU
            ' The header count is the number of grid rows left after filtering.
            lblHeader.Text = "| IZIN PENGGUNAAN GELAR DITAMPILKAN SEJUMLAH " & grd.RowCount & " PNS"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtNama_TextChanged(sender As Object, e As EventArgs) Handles txtNama.TextChanged
        Try
            ' The name search keeps the level and year filters of the combos.
            Dim saring As String = "c LIKE '%" & LikeText(txtNama.Text) & "%'"
            If Cmb0.Text <> "" Then saring = saring & " AND j = '" & Cmb0.SelectedValue & "'"
            If Cmb1.Text <> "Semua" Then saring = saring & " AND w = '" & Cmb1.Text & "'"
            ' The combo handlers build their filters without the name condition, so changing a
            ' combo drops the name search.
            bsU.Filter = saring
            grd.DataSource = bsU
            GridColorStat(grd, 14)
            lblHeader.Text = "| IZIN PENGGUNAAN GELAR DITAMPILKAN SEJUMLAH " & grd.RowCount & " PNS"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SetTktDik()
        Dim dtb1 As New DataTable
        SetTabelPG(dtb1, "SELECT kd_tkdik as a,nm_tkdik as b FROM tingkatdik " &
                   "ORDER BY kd_tkdik")
        ' Code a is the value the level filters compare to column j, and name b is the text shown.
        Cmb0.DataSource = dtb1
        Cmb0.DisplayMember = "b"
        Cmb0.ValueMember = "a"
        dtb1 = Nothing
    End Sub

    ''' <summary>
    ''' Copies the rows currently in the grid into the RekapGelar.xls template, then offers to save
    ''' the workbook and shows Excel.
    ''' </summary>
    Private Sub EXPexcel()
        Dim xlAppBaru As New Excel.Application
        Dim xlKerja As Excel.Worksheet
        Dim xlBuku As Object
        Dim bar, i As Integer
        Dim rCell As String
        ' Data rows start at worksheet row 7, below the template's heading rows.
        bar = 7
        rCell = "A7:N" & bar - 1

        Try
        xlBuku = xlAppBaru.Workbooks.Open(App_Path & "\report\RekapGelar.xls")
        xlKerja = xlBuku.Worksheets("Sheet1")
        Cursor = Cursors.WaitCursor
            ' A2 records which level the export was filtered to.
            xlKerja.Range("A2").Value = "Jenjang Pendidikan : " & Cmb0.Text

            With grd
                If .RowCount <> 0 Then
                    For j = 0 To .RowCount - 1
                        ' NO URUT==> A
                        xlKerja.Cells(bar, 1) = j + 1
                        xlKerja.Cells(bar, 2) = .Item("c", j).Value
                        xlKerja.Cells(bar, 3) = PisahNIP(.Item("b", j).Value)
                        xlKerja.Cells(bar, 4) = .Item("f", j).Value
                        xlKerja.Cells(bar, 5) = .Item("g", j).Value
                        xlKerja.Cells(bar, 6) = .Item("m", j).Value
                        xlKerja.Cells(bar, 7) = .Item("n", j).Value
                        ' DBNull cells are skipped, leaving those worksheet cells blank.
                        If IsDBNull(.Item("p", j).Value) = False Then
                            xlKerja.Cells(bar, 8) = .Item("p", j).Value
                        End If
                        If IsDBNull(.Item("q", j).Value) = False Then
                            xlKerja.Cells(bar, 9) = .Item("q", j).Value
                        End If
                        If IsDBNull(.Item("i", j).Value) = False Then
                            xlKerja.Cells(bar, 10) = .Item("i", j).Value
                        End If
                        If IsDBNull(.Item("h", j).Value) = False Then
                            xlKerja.Cells(bar, 11) = .Item("h", j).Value
                        End If

                        If IsDBNull(.Item("r", j).Value) = False Then
                            xlKerja.Cells(bar, 12) = .Item("r", j).Value
                        End If
                        If IsDBNull(.Item("s", j).Value) = False Then
                            xlKerja.Cells(bar, 13) = .Item("s", j).Value
                        End If

                        ' Column N holds the back title, falling back to the front title, which is
                        ' the reverse of the preference used in InsertMdb.
                        If IsDBNull(.Item("v", j).Value) = False Then
                            xlKerja.Cells(bar, 14) = .Item("v", j).Value
                        Else
                            xlKerja.Cells(bar, 14) = .Item("u", j).Value
                        End If

                        bar = bar + 1
                    Next
                End If
            End With

            ' After the loop, bar is one past the last row written. With three grid rows it is 10,
            ' giving the range "A7:N9" for the borders.
            rCell = "A7:N" & bar - 1
            With xlKerja.Range(rCell)
                .Borders(Excel.XlBordersIndex.xlEdgeTop).LineStyle = Excel.XlLineStyle.xlContinuous
                .Borders(Excel.XlBordersIndex.xlEdgeBottom).LineStyle = Excel.XlLineStyle.xlContinuous
                .Borders(Excel.XlBordersIndex.xlInsideHorizontal).LineStyle = Excel.XlLineStyle.xlContinuous
                .Borders(Excel.XlBordersIndex.xlInsideVertical).LineStyle = Excel.XlLineStyle.xlContinuous
                .Borders(Excel.XlBordersIndex.xlEdgeLeft).LineStyle = Excel.XlLineStyle.xlContinuous
                .Borders(Excel.XlBordersIndex.xlEdgeRight).LineStyle = Excel.XlLineStyle.xlContinuous
            End With

            Dim location, fileName As String
            location = "C:\"
            fileName = "Book1"
            Using dialog As New SaveFileDialog
                dialog.InitialDirectory = location
                dialog.Title = "Save As"
                dialog.OverwritePrompt = True
                dialog.FileName = fileName
                dialog.DefaultExt = ".xls"
                dialog.Filter = "Excel Workbook(*.xls)|"
                dialog.AddExtension = True
                ' The workbook is saved only when the dialog is confirmed; Excel is shown either
                ' way.
                If dialog.ShowDialog = DialogResult.OK Then
                    xlBuku.SaveAs(dialog.FileName)
                End If
            End Using
            xlAppBaru.Visible = True
        Catch ex As Exception
            ' On error, Excel quits without prompts and the cursor is restored.
            MsgBox("Maaf data tidak dapat diexport !", 0 + 16)
            xlAppBaru.DisplayAlerts = False
            xlAppBaru.Quit()
            xlAppBaru = Nothing
            Cursor = Cursors.Default
        End Try

        xlAppBaru = Nothing
        Cursor = Cursors.Default
    End Sub

    Private Sub btnEks_Click(sender As Object, e As EventArgs) Handles btnEks.Click
        EXPexcel()
    End Sub

    Private Sub Cmb1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cmb1.SelectedIndexChanged
        Try
            With Cmb1
                ' Mirrors Cmb0's handler with the year as the trigger, and also recolors the grid
                ' from column 14.
                If Cmb1.Text <> "Semua" Then
                    If Cmb0.Text = "" Then
                        bsU.Filter = "w = '" & Cmb1.Text & "'"
                    Else
                        bsU.Filter = "j = '" & Cmb0.SelectedValue & "' AND w = '" & Cmb1.Text & "'"
                    End If
                Else
                    If Cmb0.Text = "" Then
                        bsU.Filter = ""
                    Else
                        bsU.Filter = "j = '" & Cmb0.SelectedValue & "'"
                    End If
                End If
            End With
            grd.DataSource = bsU
            GridColorStat(grd, 14)
            lblHeader.Text = "| IZIN PENGGUNAAN GELAR DITAMPILKAN SEJUMLAH " & grd.RowCount & " PNS"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub pGRD_Resize(sender As Object, e As EventArgs) Handles pGRD.Resize
        ' Keeps the grid fitted to its panel on every resize.
        SetGridPos(pGRD, grd)
    End Sub

    Private Sub Panel2_Resize(sender As Object, e As EventArgs) Handles Panel2.Resize
        ' Keeps Panel4 30 pixels narrower than Panel2.
        Panel4.Width = Panel2.Width - 30
    End Sub

    Private Sub PicX_MouseMove(sender As Object, e As MouseEventArgs) Handles PicX.MouseMove

    End Sub
End Class
