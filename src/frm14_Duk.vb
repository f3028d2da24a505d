''' <summary>
''' Queries staff records, shows them in grdDuk, and copies the shown rows into the temp table for
''' frmRptDUK. Tampilkan builds one SQL statement from the three combo boxes and the tSD0 code, then
''' binds the result to the grid through TabelDUK. TitleDuk and btnCetak both read the grid by the
''' column order of that SELECT, so printing relies on a prior successful Tampilkan. F1 in tSD1 and
''' btnCari both hand control to frmBantu through the Jendela and Cari globals and disable this
''' form. Dragging pTop moves the window, and PicX swaps its image on hover and returns to frm0_menu
''' when clicked.
''' </summary>
Public Class frm14_Duk
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' Starts from the base parameters and ORs in bit &H200, so every class-style bit the
            ' base already set is kept.
            Dim cr As CreateParams = MyBase.CreateParams
            cr.ClassStyle = cr.ClassStyle Or &H200
            Return cr
        End Get
    End Property
    Dim TabelDUK As DataTable
    Dim RM As Resources.ResourceManager
    'pergerakan form
    'Awal Pergerakan Form   

    Dim m_WindowState As FormWindowState = FormWindowState.Normal
    ''' <summary>
    ''' Drag state shared by the three pTop handlers: set on mouse down, used on each move, cleared
    ''' on mouse up.
    ''' </summary>
    Dim m_MousePressed As Boolean = False
    Dim m_OldX, m_OldY As Integer
    Private Sub pTop_MouseDown(sender As Object, e As MouseEventArgs) Handles pTop.MouseDown
        ' The start point is stored in screen coordinates because the form moves under the cursor,
        ' so client coordinates would drift during the drag.
        Dim mouse As Point = PointToScreen(e.Location)
        m_OldX = mouse.X
        m_OldY = mouse.Y
        m_MousePressed = True
    End Sub

    Private Sub pTop_MouseMove(sender As Object, e As MouseEventArgs) Handles pTop.MouseMove
        If m_MousePressed Then
            ' No dragging happens while m_WindowState reads Maximized.
            If m_WindowState = FormWindowState.Maximized Then Exit Sub
            Dim mouse As Point = PointToScreen(e.Location)
            ' Moves the form by the cursor delta since the last event. For example, with old point
            ' 100,200 and cursor 110,195, the form shifts by +10,-5. The old point is then updated
            ' so the next move is also incremental.
            Me.Location = New Point(Me.Location.X + (mouse.X - m_OldX), Me.Location.Y + (mouse.Y - m_OldY))
            m_OldX = mouse.X
            m_OldY = mouse.Y
        End If
    End Sub

    ''' <summary>
    ''' Without clearing the flag, later mouse moves over pTop would keep dragging the form with no
    ''' button held.
    ''' </summary>
    Private Sub ptop_MouseUp(sender As Object, e As MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub
    'Akhir Pergerakan Form

    'Menguhubah Warna Tombol Close
    Private Sub PicX_MouseDown(sender As Object, e As MouseEventArgs) Handles PicX.MouseDown
        ' Mouse down shows LeftArrowBlack, move shows LeftArrowGray and leave shows
        ' LeftArrowWhite. Each handler disposes the image currently shown before assigning the
        ' next one.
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
    Private Sub PicX_Click(sender As Object, e As EventArgs) Handles PicX.Click
        ' The menu is made visible and enabled before this form closes, and then it receives
        ' focus.
        frm0_menu.Visible = True
        frm0_menu.Enabled = True
        Me.Close()
        frm0_menu.Focus()
    End Sub
    Private Sub frmDuk_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Index 0 in each combo box selects the rank ordering, no status filter and no
        ' position-type filter.
        cb0.SelectedIndex = 0
        cb1.SelectedIndex = 0
        cb2.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' The indexes 0 to 26 follow the 27 columns of the SELECT in Tampilkan. This must run after
    ''' the grid is bound, and reordering that SELECT would put widths and headers on the wrong
    ''' fields.
    ''' </summary>
    Private Sub TitleDuk() 'Mengatur lebar kolom dan Header
        With grdDuk
            .Columns(0).Width = 120
            .Columns(1).Width = 40
            .Columns(2).Width = 180
            .Columns(3).Width = 60
            .Columns(4).Width = 80
            .Columns(5).Width = 70
            .Columns(6).Width = 40
            .Columns(7).Visible = False
            .Columns(8).Width = 60
            .Columns(9).Visible = False
            .Columns(10).Visible = False
            .Columns(11).Visible = False
            .Columns(12).Width = 150
            .Columns(13).Width = 150
            .Columns(14).Width = 70
            .Columns(15).Width = 70
            .Columns(16).Visible = False
            .Columns(17).Width = 30
            .Columns(18).Width = 30
            .Columns(19).Visible = False
            .Columns(20).Visible = False
            .Columns(21).Width = 40
            .Columns(22).Width = 70
            .Columns(23).Width = 40
            .Columns(24).Width = 150
            .Columns(25).Width = 40
            .Columns(26).Visible = False

            .Columns(0).HeaderText = "NIP"
            .Columns(1).HeaderText = "G DP"
            .Columns(2).HeaderText = "NAMA"
            .Columns(3).HeaderText = "G BK"
            .Columns(4).HeaderText = "KAB LHR"
            .Columns(5).HeaderText = "TGL LHR"
            .Columns(6).HeaderText = "GOL"
            .Columns(8).HeaderText = "TMT"
            .Columns(12).HeaderText = "UNIT KERJA"
            .Columns(13).HeaderText = "JABATAN"
            .Columns(14).HeaderText = "TMT STR"
            .Columns(15).HeaderText = "TMT FUN"
            .Columns(17).HeaderText = "MK TH"
            .Columns(18).HeaderText = "MK BL"
            .Columns(21).HeaderText = "LAT PIM"
            .Columns(22).HeaderText = "TGL"
            .Columns(23).HeaderText = "JAM"
            .Columns(24).HeaderText = "PENDIDIKAN"
            .Columns(25).HeaderText = "TH"
        End With
        GridColor(grdDuk, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
    End Sub
    Private Sub tSD1_KeyDown(sender As Object, e As KeyEventArgs) Handles tSD1.KeyDown
        ' F1 opens frmBantu in the same way as btnCari, and this form stays disabled while
        ' frmBantu has the input.
        If (e.KeyCode = Keys.F1) Then
            Jendela = "DUK"
            Cari = "02"
            frmBantu.Show()
            frmBantu.txt1.Focus() 'Set focus
            Me.Enabled = False
        End If
    End Sub
    Private Function SqlText(ByVal value As String) As String
        ' Doubles backslashes and single quotes so that text can sit inside a single-quoted SQL
        ' literal. For example, O'Ha\ becomes O''Ha\\.
        Return Replace(Replace(value, "\", "\\"), "'", "''")
    End Function
    Private Sub Tampilkan()
        Dim Urut As String = ""
        Dim SQL2 As String = ""
        Dim BAGIAN1 As String = ""
        Dim BAGIAN2 As String = ""
        Dim BAGIAN3 As String = ""
        Dim TEMP1s As String = ""
        Try
            Me.Cursor = Cursors.WaitCursor
            ' If the index is outside 0 to 2, Urut stays empty and no ORDER BY is added.
            Select Case cb0.SelectedIndex
                Case 0
                    Urut = " Order by pns_golru desc, pns_statpn desc, pns_tmtgol asc, pns_kodesl asc, pns_thnker desc, pns_blnker desc, pns_jnsjab asc, pns_tgllhrdt asc"
                Case 1
                    Urut = " Order by pns_pnsnip"
                Case 2
                    Urut = " Order by pns_pnsnam"
            End Select
            ' All four cases keep rows whose pns_kedhuk starts with '0' and join the five tables.
            ' Indexes 1 to 3 also require pns_statpn to be '1', '2' or '3'.
            Select Case cb1.SelectedIndex
                Case 0
                    BAGIAN1 = "where substring(pns_kedhuk from 1 for 1) = '0' and dbpns.pns_golru = golru.kd_gol and dbpns.pns_temlhr = kablahir.lhr_kodkab and dbpns.pns_unitor = refunkerdetil.kdunker and dbpns.pns_penddk = penddk.kd_penddk"
                Case 1
                    BAGIAN1 = "where substring(pns_kedhuk from 1 for 1) = '0' and dbpns.pns_golru = golru.kd_gol and dbpns.pns_temlhr = kablahir.lhr_kodkab and dbpns.pns_unitor = refunkerdetil.kdunker and dbpns.pns_statpn = '1'  and dbpns.pns_penddk = penddk.kd_penddk"
                Case 2
                    BAGIAN1 = "where substring(pns_kedhuk from 1 for 1) = '0' and dbpns.pns_golru = golru.kd_gol and dbpns.pns_temlhr = kablahir.lhr_kodkab and dbpns.pns_unitor = refunkerdetil.kdunker and dbpns.pns_statpn = '2' and dbpns.pns_penddk = penddk.kd_penddk"
                Case 3
                    BAGIAN1 = "where substring(pns_kedhuk from 1 for 1) = '0' and dbpns.pns_golru = golru.kd_gol and dbpns.pns_temlhr = kablahir.lhr_kodkab and dbpns.pns_unitor = refunkerdetil.kdunker and dbpns.pns_statpn = '3' and dbpns.pns_penddk = penddk.kd_penddk"
            End Select
            ' Index 0 adds no filter, and indexes 1 to 3 restrict pns_jnsjab to that digit.
            Select Case cb2.SelectedIndex
                Case 0
                    BAGIAN2 = ""
                Case 1
                    BAGIAN2 = " and pns_jnsjab = '1'"
                Case 2
                    BAGIAN2 = " and pns_jnsjab = '2'"
                Case 3
                    BAGIAN2 = " and pns_jnsjab = '3'"
            End Select
            ' With chk ticked the code is a prefix match: "12" becomes LIKE '12%' and matches
            ' 1201. Unticked, the LIKE has no added wildcard. An empty tSD0 adds no unit filter.
            If tSD0.Text = "" Then
                BAGIAN3 = ""
            Else
                If chk.Checked = True Then
                    BAGIAN3 = " AND kdinsduk LIKE '" & SqlText(tSD0.Text) & "%'"
                Else
                    BAGIAN3 = " AND kdinsduk LIKE '" & SqlText(tSD0.Text) & "'"
                End If
            End If
            ' Trim only strips the outer spaces. Urut keeps its own leading space, so ORDER BY
            ' stays separated from the WHERE clause.
            TEMP1s = BAGIAN1 + BAGIAN2 + BAGIAN3
            SQL2 = "Select pns_pnsnip,pns_glrdpn,pns_pnsnam,pns_glrblk,lhr_namkab,pns_tgllhrdt,nm_gol,nm_pkt,pns_tmtgol,pns_statpn,pns_jabstr,pns_unitor,nminsduk,pns_namjab,pns_tmtstr,pns_tmtfun,pns_kodesl,pns_thnker,pns_blnker,pns_jnsjab,kdinsduk,pns_latstr,pns_tgllatstr,pns_jamlatstr,nm_penddk,pns_thnlls,kd_tktdik from dbpns,golru,kablahir,refunkerdetil,penddk " & Trim(TEMP1s) & Urut
            TabelDUK = New DataTable
            ' A fresh DataTable is filled each run, so an earlier result is never mixed in.
            SetTabel(TabelDUK, SQL2, "DUK")
            ' With no rows the grid is unbound, yet the count message and title below still run on
            ' both branches, reading the count from the grid.
            If TabelDUK.Rows.Count = 0 Then
                MsgBox("Data tidak ada !", vbCritical)
                TabelDUK = Nothing
                grdDuk.DataSource = Nothing
            Else
                grdDuk.DataSource = TabelDUK
                TitleDuk()
            End If
            Me.Cursor = Cursors.Default
            MsgBox("Ditemukan sejumlah " & grdDuk.RowCount & " pegawai", vbInformation, "DAFTAR PEGAWAI !")
            Me.Text = "Daftar Nominatif Pegawai berdasarkan Pangkat/NIP/Nama, ditemukan sejumlah " & grdDuk.RowCount & " Pegawai"
        Catch ex As Exception
            ' Any failure in building, querying or formatting clears both the grid and TabelDUK
            ' and restores the cursor, and only a generic message is shown.
            MsgBox("Maaf data tidak dapat ditampilkan !", vbCritical)
            grdDuk.DataSource = Nothing
            TabelDUK = Nothing
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub btnPar0_Click(sender As Object, e As EventArgs) Handles btnPar0.Click
        ' A user whose Pengguna(5) is "1" may search with tSD1 empty, and anyone else must first
        ' pick a unit with F1.
        If tSD1.Text = "" And Pengguna(5) <> "1" Then
            MsgBox("Tekan F1 untuk pilih unit kerja", vbInformation)
            tSD1.Focus()
            Exit Sub
        End If
        Tampilkan()
    End Sub
    Private Sub btnCetak_Click(sender As Object, e As EventArgs) Handles btnCetak.Click
        ' temp is emptied first so that the report only sees the rows written in this run.
        EntryData("DELETE FROM temp")
        Dim no, NIP, tLahir, Golru, rTMT, sNama, sTgl, sJam As String
        Dim sTglLat, Jabatan, sTMT, InsDUK, thnker, blnker, lama, sPeg As String
        Dim rPengsiapan As String
        ' One temp row is inserted per grid row, numbered from 1. An empty grid leaves temp empty,
        ' but the report still opens.
        For x = 0 To grdDuk.RowCount - 1
            no = x + 1
            ' Column b gets FullName of grid columns 1 to 3 and c gets PisahNIP of the NIP.
            ' Columns d to h get the birthplace in proper case, birth date, nm_gol, pns_tmtgol and
            ' pns_namjab.
            NIP = FullName(grdDuk.Item(1, x).Value, grdDuk.Item(2, x).Value, grdDuk.Item(3, x).Value)
            tLahir = PisahNIP(grdDuk("pns_pnsnip", x).Value)
            Golru = StrConv(grdDuk("lhr_namkab", x).Value, vbProperCase)
            rTMT = grdDuk("pns_tgllhrdt", x).Value
            sNama = grdDuk("nm_gol", x).Value
            sTgl = grdDuk("pns_tmtgol", x).Value
            Jabatan = grdDuk("pns_namjab", x).Value
            ' pns_jnsjab "1" takes the structural TMT and "2" takes the functional TMT. Any other
            ' value gives a blank TMT.
            If grdDuk("pns_jnsjab", x).Value = "1" Then
                sTMT = grdDuk("pns_tmtstr", x).Value & ""
            ElseIf grdDuk("pns_jnsjab", x).Value = "2" Then
                sTMT = grdDuk("pns_tmtfun", x).Value & ""
            Else
                sTMT = ""
            End If
            ' Apart from the TMT and leadership training cells, which take & "" so that a DBNull
            ' value reads as "", every cell read into a String here must be non-null.
            InsDUK = grdDuk("nminsduk", x).Value
            thnker = grdDuk("pns_thnker", x).Value
            blnker = grdDuk("pns_blnker", x).Value
            ' Training codes 1 to 4 map to "Pim I" through "Pim IV". Any other value, including a
            ' null read as "", gives a blank.
            Select Case grdDuk("pns_latstr", x).Value & ""
                Case "1"
                    rPengsiapan = "Pim I"
                Case "2"
                    rPengsiapan = "Pim II"
                Case "3"
                    rPengsiapan = "Pim III"
                Case "4"
                    rPengsiapan = "Pim IV"
                Case Else
                    rPengsiapan = ""
            End Select
            sTglLat = grdDuk("pns_tgllatstr", x).Value & ""
            sJam = grdDuk("pns_jamlatstr", x).Value & ""
            sPeg = grdDuk("nm_penddk", x).Value
            lama = grdDuk("pns_thnlls", x).Value
            ' Every text value passes through SqlText before it is embedded, and no is the numeric
            ' row counter.
            EntryData("INSERT INTO temp(a,b,c,d,e,f,g,h,i,j,k,l,m,n,o,p,q) VALUES('" & no & "','" & SqlText(NIP) & "','" & SqlText(tLahir) & "','" & SqlText(Golru) & "','" & SqlText(rTMT) & "','" & SqlText(sNama) & "','" & SqlText(sTgl) & "','" & SqlText(Jabatan) & "','" & SqlText(sTMT) & "','" & SqlText(InsDUK) & "','" & SqlText(thnker) & "','" & SqlText(blnker) & "','" & SqlText(rPengsiapan) & "','" & SqlText(sTglLat) & "','" & SqlText(sJam) & "','" & SqlText(sPeg) & "','" & SqlText(lama) & "')")
        Next
        ' The report form opens only after every grid row has been written to temp.
        frmRptDUK.Show()
    End Sub
    Private Sub btnCari_Click(sender As Object, e As EventArgs) Handles btnCari.Click
        ' Sets the same globals as F1 in tSD1 so that frmBantu treats both entries alike.
        Jendela = "DUK"
        Cari = "02"
        frmBantu.Show()
        frmBantu.txt1.Focus() 'Set focus
        Me.Enabled = False
    End Sub
    Private Sub PgrdDuk_Resize(sender As Object, e As EventArgs) Handles PgrdDuk.Resize
        ' Re-runs SetGridPos with PgrdDuk and grdDuk each time the panel changes size.
        SetGridPos(PgrdDuk, grdDuk)
    End Sub
End Class
