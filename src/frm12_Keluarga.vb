Imports MySql.Data.MySqlClient

Public Class frm12_Keluarga
    ''' <summary>
    ''' The seven child text boxes, indexed in the order set in Load. The first five are locked
    ''' there, and all seven are locked or unlocked together by KunciAnak.
    ''' </summary>
    Dim tAnk() As TextBox
    ''' <summary>
    ''' The five child combo boxes. cAnk(0) lists wives from tIstri. The others are bound to child
    ''' columns in setBindingAnak.
    ''' </summary>
    Dim cAnk() As ComboBox
    ''' <summary>
    ''' The ten spouse boxes. Indexes 0–8 mirror query columns 0–8 of TampilIstri, and index 9 holds
    ''' si_pen (column 15), which is kept in step with chkIstri.
    ''' </summary>
    Dim tIs() As TextBox
    ''' <summary>
    ''' The eleven parent boxes, which mirror query columns 0–10 of TampilPar: id, NIP, name, birth
    ''' regency name, education, KTP, village, district, regency, birth regency code and location
    ''' code.
    ''' </summary>
    Dim tPar() As TextBox
    ''' <summary>
    ''' Spouse rows for NipTampil, rebuilt on every TampilIstri call. It also feeds the item list of
    ''' cAnak0.
    ''' </summary>
    Dim tIstri As New DataTable
    Dim tAnak As New DataTable
    ''' <summary>
    ''' Recreated on each TampilAnak that finds rows. Moving its position through grdAnak is what
    ''' refreshes every bound child control.
    ''' </summary>
    Dim sAnak As BindingSource
    Dim tParents As New DataTable
    ''' <summary>
    ''' True after Add and False after Edit. bI2 reads it to choose between INSERT and UPDATE.
    ''' </summary>
    Dim TambahIs As Boolean = False
    Dim TambahAnak As Boolean = False
    Dim NipTampil As String
    Dim RM As Resources.ResourceManager

    ''' <summary>
    ''' Adds one extra window class style bit to the base CreateParams with Or, so every style the
    ''' base class sets is kept.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or &H200
            Return cp
        End Get
    End Property

    ' OBJEK DRAG AND MOVE FORM
#Region "DRAG AND MOVE FORM"
    ''' <summary>
    ''' Only ever read in pTop_MouseMove. Dragging is skipped while this equals Maximized.
    ''' </summary>
    Private m_WindowState As FormWindowState = FormWindowState.Normal
    Private m_MousePressed As Boolean
    Private m_OldX As Integer
    Private m_OldY As Integer

    ''' <summary>
    ''' Stores the press point in screen coordinates. Later moves are then measured against a point
    ''' that does not shift as the form itself moves.
    ''' </summary>
    Private Sub pTop_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        Dim MousePosition As Point
        MousePosition = PointToScreen(New Point(e.X, e.Y))
        m_OldX = MousePosition.X
        m_OldY = MousePosition.Y
        m_MousePressed = True
    End Sub

    Private Sub pTop_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        ' Ignores moves unless a press on pTop is in progress, so hovering over the title panel
        ' never moves the form.
        If Not (m_MousePressed) = True OrElse Me.m_WindowState = FormWindowState.Maximized Then
            Return
        End If

        Dim MousePosition As Point
        MousePosition = PointToScreen(New Point(e.X, e.Y))
        ' Shifts the form by the mouse delta since the last event. For example, last point
        ' (100,100) and new point (110,95) move the form 10 right and 5 up. The stored point is
        ' then advanced, so the next delta starts from here.
        Me.Location = New Point(Me.Location.X + MousePosition.X - m_OldX, Me.Location.Y + MousePosition.Y - m_OldY)
        m_OldX = MousePosition.X
        m_OldY = MousePosition.Y
    End Sub

    ''' <summary>
    ''' Ends the drag, so the following MouseMove events return at once.
    ''' </summary>
    Private Sub ptop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub
#End Region

    ''' <summary>
    ''' The close arrow switches among three resource images: black while pressed, gray while the
    ''' mouse moves over it, and white when the mouse leaves. The old image is disposed before each
    ''' swap so each bitmap is released instead of building up over many mouse events.
    ''' </summary>
    Private Sub PicX_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicX.MouseDown
        RM = New Resources.ResourceManager("SIPINTER.Resources", Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowBlack")
    End Sub

    Private Sub PicX_MouseMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicX.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowGray")
    End Sub

    Private Sub PicX_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicX.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowWhite")
    End Sub

    ''' <summary>
    ''' Returns to whichever form opened this one, using the shared Jendela value: the retirement
    ''' form for "USULPEN", otherwise the main menu, which is also enabled again. The lookup buttons
    ''' below overwrite Jendela, so after a lookup the value read here is the lookup tag.
    ''' </summary>
    Private Sub PicX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicX.Click
        If Jendela = "USULPEN" Then
            frm22_Pensiun.Visible = True
            frm22_Pensiun.Focus()
        Else
            frm0_menu.Visible = True
            frm0_menu.Enabled = True
            frm0_menu.Focus()
        End If
        ' Drops the three DataTables before closing so this form no longer holds the loaded rows.
        tIstri = Nothing
        tAnak = Nothing
        tParents = Nothing
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds the control arrays first, because every later helper indexes into them, then loads
    ''' children, spouses and parents, and finally puts the parent and spouse sections into
    ''' read-only browse mode.
    ''' </summary>
    Private Sub frm12_Keluarga_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tIs = {tIs0, tIs1, tIs2, tIs3, tIs4, tIs5, tIs6, tIs7, tIs8, tIs9}
        tAnk = {tAnak0, tAnak1, tAnak2, tAnak3, tAnak4, tAnak5, tAnak6}
        cAnk = {cAnak0, cAnak1, cAnak2, cAnak3, cAnak4}
        tPar = {tPar0, tPar1, tPar2, tPar3, tPar4, tPar5, tPar6, tPar7, tPar8, tPar9, tPar10}

        ' Locks spouse boxes 0–8 and child boxes 0–4 before any data appears. The child section
        ' gets no TombolAnak or KunciAnak call here, so its remaining controls keep their designer
        ' state until the first Add, Edit, Save or Cancel.
        For a = 0 To 8
            tIs(a).ReadOnly = True
            If a < 5 Then tAnk(a).ReadOnly = True
        Next
        ' When opened from the retirement form, the NIP comes from that form's text box. Otherwise
        ' it is the first element of Pengguna.
        If Jendela = "USULPEN" Then
            NipTampil = frm22_Pensiun.txtU1.Text
        Else
            NipTampil = Pengguna(0)
        End If
        ' Children load before spouses. cAnak0 therefore receives its Text binding before
        ' TampilIstri assigns its list of wives.
        TampilAnak(NipTampil)
        TampilIstri(NipTampil)
        TampilPar(NipTampil)

        TompolPar(False)
        KunciPar(True)

        TombolIs(False)
        KunciIs(True)
    End Sub

#Region "Data Orang Tua"

    ''' <summary>
    ''' Key=True locks the parent fields and Key=False opens them for editing. The loop covers
    ''' tPar(0)–tPar(8) and leaves tPar(9) and tPar(10) as they are.
    ''' </summary>
    Private Sub KunciPar(ByVal Key As Boolean)
        For a = 0 To 8
            tPar(a).ReadOnly = Key
        Next
        cbPar0.Enabled = Not Key
        cbPar1.Enabled = Not Key
        cbPar2.Enabled = Not Key
        dtPar.Enabled = Not Key
    End Sub

    ''' <summary>
    ''' Key=True is edit mode: Edit is disabled, and Save, Cancel and the two lookup buttons are
    ''' enabled. Key=False reverses all five.
    ''' </summary>
    Private Sub TompolPar(ByVal Key As Boolean)
        btnPar0.Enabled = Not Key
        btnPar1.Enabled = Key
        btnPar2.Enabled = Key
        btnPar3.Enabled = Key
        btnPar4.Enabled = Key
    End Sub

    ''' <summary>
    ''' The column indexes follow the select list of TampilPar. Hidden columns hold ids and codes
    ''' that only the text boxes need. An empty grid is skipped so its columns are never touched.
    ''' </summary>
    Private Sub SetHeadPar()
        With grdPar
            If .RowCount = 0 Then
            Else
                .Columns(0).Visible = False
                .Columns(1).Visible = False
                .Columns(2).Width = 200
                .Columns(3).Visible = False
                .Columns(4).Width = 250
                .Columns(5).Width = 80
                .Columns(6).Width = 150
                .Columns(7).Width = 150
                .Columns(8).Width = 150
                .Columns(9).Visible = False
                .Columns(10).Visible = False
                .Columns(11).Width = 150
                .Columns(12).Width = 100
                .Columns(13).Visible = False
                .Columns(14).Visible = False
                .Columns(2).HeaderText = "NAMA"
                .Columns(4).HeaderText = "PENDIDIKAN"
                .Columns(5).HeaderText = "NO KTP"
                .Columns(6).HeaderText = "ALAMAT DESA"
                .Columns(7).HeaderText = "KECAMATAN"
                .Columns(8).HeaderText = "KABUPATEN"
                .Columns(11).HeaderText = "PEKERJAAN"
                .Columns(12).HeaderText = "STATUS"

                GridColor(grdPar, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
            End If
        End With
    End Sub


    ''' <summary>
    ''' Loads the parents of xNip and fills the edit boxes from the last grid row. The derived
    ''' tables y and z give one birth-regency name and one village/district/regency triple per
    ''' par_id through left joins. The outer joins on par_id keep rows whose codes have no match,
    ''' and DISTINCT ON (par_id) leaves one row per parent.
    ''' </summary>
    Private Sub TampilPar(ByVal xNip As String)
        Dim strQry As String = ""
        strQry = "SELECT DISTINCT ON (par_id) " & _
                "x.par_id,x.par_nip,x.par_nam,y.lhr_namkab,x.par_pnddk,x.par_ktp,z.lok_nmkel,z.lok_nmkec,z.lok_nmkab," & _
                "x.par_tmplhr,x.par_lok,x.par_pekerjaan,x.par_sex,x.par_stat,x.par_tgllhr " & _
                "FROM ortu x,(SELECT a.par_id as lhrid, b.lhr_namkab FROM ortu a left join kablahir b on a.par_tmplhr = b.lhr_kodkab) y," & _
                "(SELECT d.par_id as lokid, e.lok_nmkel, e.lok_nmkec,e.lok_nmkab FROM ortu d left join lokasi e  on d.par_lok =  e.lok_nokel) z " & _
                "WHERE x.par_id = y.lhrid AND x.par_id = z.lokid AND par_pnsnip = @p0 ORDER BY par_id"
        ' A new table is created before each fill, so rows from a previous call never mix with
        ' fresh ones.
        tParents = New DataTable
        SetTabelPG(tParents, strQry, xNip)
        ' The first visit for a NIP creates two blank parent rows, one AYAH and one IBU, then
        ' queries again. Later visits, saves and cancels therefore find at least those rows. These
        ' inserts take NipTampil, which is the value every caller passes as xNip.
        If tParents.Rows.Count = 0 Then
            Eksekusi("INSERT INTO ortu (par_pnsnip,par_sex) VALUES(@p0,'AYAH')", NipTampil)
            Eksekusi("INSERT INTO ortu (par_pnsnip,par_sex) VALUES(@p0,'IBU')", NipTampil)
            tParents = New DataTable
            SetTabelPG(tParents, strQry, xNip)
        End If

        ' After binding, grid cells are read by position: column a of the last row (Rows.Count -
        ' 1) fills tPar(a). DBNull becomes an empty string so the text assignment does not fail.
        grdPar.DataSource = tParents
        For a = 0 To 10
            If IsDBNull(grdPar.Item(a, tParents.Rows.Count - 1).Value) = True Then
                tPar(a).Text = ""
            Else
                tPar(a).Text = grdPar.Item(a, tParents.Rows.Count - 1).Value
            End If
        Next
        ' Columns 11–13 go to the combo boxes: occupation to cbPar0, par_sex to cbPar1 and
        ' par_stat to cbPar2. Column 14, the birth date, goes to dtPar.
        If IsDBNull(grdPar.Item(11, tParents.Rows.Count - 1).Value) = True Then
            cbPar0.Text = ""
        Else
            cbPar0.Text = grdPar.Item(11, tParents.Rows.Count - 1).Value
        End If
        If IsDBNull(grdPar.Item(12, tParents.Rows.Count - 1).Value) = True Then
            cbPar1.Text = ""
        Else
            cbPar1.Text = grdPar.Item(12, tParents.Rows.Count - 1).Value
        End If
        If IsDBNull(grdPar.Item(13, tParents.Rows.Count - 1).Value) = True Then
            cbPar2.Text = ""
        Else
            cbPar2.Text = grdPar.Item(13, tParents.Rows.Count - 1).Value
        End If
        ' IsDate guards DateValue. A NULL or unparsable birth date shows today's date, and a save
        ' without changes would then write today.
        If IsDate(grdPar.Item(14, tParents.Rows.Count - 1).Value) Then
            dtPar.Value = DateValue(grdPar.Item(14, tParents.Rows.Count - 1).Value)
        Else : dtPar.Value = Now
        End If
        SetHeadPar()
    End Sub

    ''' <summary>
    ''' Copies the clicked parent row into the edit boxes using the same column mapping as
    ''' TampilPar, so Save writes back to that row's par_id.
    ''' </summary>
    Private Sub grdPar_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdPar.CellContentClick
        Dim r As Integer
        r = grdPar.CurrentRow.Index
        For a = 0 To 10
            If IsDBNull(grdPar.Item(a, r).Value) = False Then
                tPar(a).Text = grdPar.Item(a, r).Value
            Else : tPar(a).Text = ""
            End If
        Next
        If IsDBNull(grdPar.Item(11, r).Value) = False Then
            cbPar0.Text = grdPar.Item(11, r).Value
        Else : cbPar0.Text = ""
        End If
        If IsDBNull(grdPar.Item(12, r).Value) = False Then

            cbPar1.Text = grdPar.Item(12, r).Value
        Else : cbPar1.Text = ""
        End If
        If IsDBNull(grdPar.Item(13, r).Value) = False Then
            cbPar2.Text = grdPar.Item(13, r).Value
        Else : cbPar2.Text = ""
        End If
        If IsDate(grdPar.Item(14, r).Value) Then
            dtPar.Value = DateValue(grdPar.Item(14, r).Value)
        Else : dtPar.Value = Now
        End If
    End Sub

    ''' <summary>
    ''' Enters parent edit mode. No add or delete exists for parents, only edits to the rows
    ''' TampilPar guarantees.
    ''' </summary>
    Private Sub btnPar0_Click(sender As Object, e As EventArgs) Handles btnPar0.Click
        TompolPar(True)
        KunciPar(False)
    End Sub

    ''' <summary>
    ''' Writes every edit box back to the row whose id is in tPar0. Text values have single quotes
    ''' doubled so they stay inside the SQL literals. The date goes out as yyyy-MM-dd, and Int()
    ''' turns the id text into a number, so an empty tPar0 fails here before anything runs. After
    ''' the write the section is locked again and reloaded from the database.
    ''' </summary>
    Private Sub btnPar1_Click(sender As Object, e As EventArgs) Handles btnPar1.Click
        Eksekusi("UPDATE ortu SET par_nam = '" & Replace(tPar2.Text, "'", "''") & "', par_sex = '" & Replace(cbPar1.Text, "'", "''") _
                     & "', par_nip = '" & Replace(tPar1.Text, "'", "''") & "', par_pnddk = '" & Replace(tPar4.Text, "'", "''") _
                     & "', par_pekerjaan = '" & Replace(cbPar0.Text, "'", "''") & "', par_ktp = '" & Replace(tPar5.Text, "'", "''") & "', par_lok = '" _
                     & Replace(tPar10.Text, "'", "''") & "', par_tgllhr = '" & Format(DateValue(dtPar.Value), "yyyy-MM-dd") & "', par_tmplhr = '" _
                     & Replace(tPar9.Text, "'", "''") & "', par_stat = '" & Replace(cbPar2.Text, "'", "''") & "' " _
                     & "WHERE par_id = " & Int(tPar0.Text))
        TompolPar(False)
        KunciPar(True)
        TampilPar(NipTampil)
    End Sub

    ''' <summary>
    ''' Cancel throws away typed changes by reloading from the database. Nothing is written.
    ''' </summary>
    Private Sub btnPar2_Click(sender As Object, e As EventArgs) Handles btnPar2.Click
        TompolPar(False)
        KunciPar(True)
        TampilPar(NipTampil)

    End Sub

    ''' <summary>
    ''' Opens the lookup helper with tag "ORTU" and search code "05", then disables this form.
    ''' Nothing in this file sets Enabled back, so the helper side must do it.
    ''' </summary>
    Private Sub btnPar4_Click(sender As Object, e As EventArgs) Handles btnPar4.Click
        Jendela = "ORTU"
        Cari = "05"
        frmBantu.Show()
        frmBantu.txt1.Focus()
        Me.Enabled = False
    End Sub

    ''' <summary>
    ''' Same lookup as btnPar4 but with search code "06".
    ''' </summary>
    Private Sub btnPar3_Click(sender As Object, e As EventArgs) Handles btnPar3.Click
        Jendela = "ORTU"
        Cari = "06"
        frmBantu.Show()
        frmBantu.txt1.Focus()
        Me.Enabled = False
    End Sub

#End Region

#Region "Data Istri"

    ''' <summary>
    ''' Key=True locks all ten spouse boxes, the pension checkbox, the occupation combo and the
    ''' three date pickers. Key=False opens them.
    ''' </summary>
    Private Sub KunciIs(ByVal Key As Boolean)
        For a = 0 To 9
            tIs(a).ReadOnly = Key
        Next
        chkIstri.Enabled = Not Key
        cbI0.Enabled = Not Key
        cbI0.Enabled = Not Key
        dtI0.Enabled = Not Key
        dtI1.Enabled = Not Key
        dtI2.Enabled = Not Key
    End Sub

    ''' <summary>
    ''' Clears the spouse fields for a new entry. cbI1 is reset to the "Suami/Istri" marker, which
    ''' bI2 treats as no divorce or death record.
    ''' </summary>
    Private Sub KosongIs()
        For a = 0 To 9
            tIs(a).Text = ""
        Next
        cbI0.Text = ""
        cbI0.Text = ""
        dtI0.Value = Now
        dtI1.Value = Now
        dtI2.Value = Now
        tKabLhr.Text = ""
        cbI1.Text = "Suami/Istri"
    End Sub

    ''' <summary>
    ''' Key=True is edit mode: Add, Edit and Delete are off, and Save, Cancel and the lookup button
    ''' are on. Key=False reverses all six.
    ''' </summary>
    Private Sub TombolIs(ByVal Key As Boolean)
        bI0.Enabled = Not Key
        bI1.Enabled = Not Key
        bI2.Enabled = Key
        bI3.Enabled = Key
        bI4.Enabled = Not Key
        Bi5.Enabled = Key
    End Sub

    ''' <summary>
    ''' The column indexes follow the aliases a–p of TampilIstri. Column 15, si_pen, is shown as
    ''' DPCP.
    ''' </summary>
    Private Sub SetHeadIs()
        With grdIstri
            If .RowCount = 0 Then
            Else
                .Columns(0).Visible = False
                .Columns(1).Visible = False
                .Columns(2).Width = 200
                .Columns(3).Visible = False
                .Columns(4).Width = 100
                .Columns(5).Visible = False
                .Columns(6).Width = 150
                .Columns(7).Width = 150
                .Columns(8).Visible = False
                .Columns(9).Width = 150
                .Columns(10).Width = 150
                .Columns(11).Visible = False
                .Columns(12).Visible = False
                .Columns(13).Visible = False
                .Columns(14).Width = 100
                .Columns(15).Width = 50
                .Columns(2).HeaderText = "NAMA"
                .Columns(4).HeaderText = "NIK KTP"
                .Columns(6).HeaderText = "NO SURAT NIKAH"
                .Columns(7).HeaderText = "NO KARIS/KARSU"
                .Columns(9).HeaderText = "PEKERJAAN"
                .Columns(10).HeaderText = "STATUS"
                .Columns(14).HeaderText = "TGL CERAI/MD"
                .Columns(15).HeaderText = "DPCP"

                GridColor(grdIstri, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
            End If
        End With
    End Sub

    ''' <summary>
    ''' Loads the spouses of xNip, ordered by si_posisi, and shows the last one in the edit boxes.
    ''' The derived table y supplies the birth-regency name through a left join, so spouses without
    ''' a matching regency still appear.
    ''' </summary>
    Private Sub TampilIstri(ByVal xNip As String)
        Dim strQry As String = ""
        strQry = "SELECT x.si_id as a,x.si_nip as b,x.si_namasi as c,y.lhr_namkab as d,x.si_ktp as e,x.si_posisi as f,x.si_aktnik as g," & _
                "x.si_karis as h,x.si_iznnkk as i,x.si_job as j, x.si_iznrai as k, x.si_kablhr as l, x.si_tgllhr as m, x.si_tglnik as n, x.si_tglrai as o,x.si_pen as p " & _
                "FROM istri x, (SELECT a.si_id as lhrid, b.lhr_namkab FROM istri a left join kablahir b on a.si_kablhr = b.lhr_kodkab) y " & _
                "where x.si_id = y.lhrid AND si_pnsnip = @p0 ORDER BY si_posisi"
        tIstri = New DataTable
        SetTabelPG(tIstri, strQry, xNip)
        ' With no spouses the user is warned, the grid is unbound and the fields are cleared. The
        ' early exit also skips loading cAnak0, so that list keeps whatever it held before.
        If tIstri.Rows.Count = 0 Then
            MsgBox("Istri belum terentri !", MsgBoxStyle.Critical, "Kosong")
            grdIstri.DataSource = Nothing
            KosongIs()
            Exit Sub
        End If
        grdIstri.DataSource = tIstri

        ' Aliases a–i (columns 0–8) map directly to tIs(0)–tIs(8). Column 15 is handled separately
        ' because tIs(9) sits outside that run.
        For a = 0 To 8
            If IsDBNull(grdIstri.Item(a, tIstri.Rows.Count - 1).Value) = True Then
                tIs(a).Text = ""
            Else
                tIs(a).Text = grdIstri.Item(a, tIstri.Rows.Count - 1).Value
            End If
        Next

        If IsDBNull(grdIstri.Item(15, tIstri.Rows.Count - 1).Value) = False Then
            tIs(9).Text = grdIstri.Item(15, tIstri.Rows.Count - 1).Value
        Else : tIs(9).Text = ""
        End If

        If IsDBNull(grdIstri.Item(9, tIstri.Rows.Count - 1).Value) = False Then
            cbI0.Text = grdIstri.Item(9, tIstri.Rows.Count - 1).Value
        Else : cbI0.Text = ""
        End If

        ' Column 12 is the birth date and column 13 the marriage date. Either one falls back to
        ' today when it is not a valid date.
        If IsDate(grdIstri.Item(12, tIstri.Rows.Count - 1).Value) = True Then
            dtI0.Value = DateValue(grdIstri.Item(12, tIstri.Rows.Count - 1).Value)
        Else : dtI0.Value = Now
        End If

        If IsDate(grdIstri.Item(13, tIstri.Rows.Count - 1).Value) = True Then
            dtI1.Value = DateValue(grdIstri.Item(13, tIstri.Rows.Count - 1).Value)
        Else : dtI1.Value = Now
        End If


        ' OrElse makes sure the empty-string comparison only runs on non-null values. An empty
        ' si_iznrai hides the divorce/death panel and restores the marker text. Otherwise that
        ' text and the date in column 14 are shown.
        If IsDBNull(grdIstri.Item(10, tIstri.Rows.Count - 1).Value) OrElse grdIstri.Item(10, tIstri.Rows.Count - 1).Value = "" Then
            cbI1.Text = "Suami/Istri"
            pKet.Visible = False
        Else
            pKet.Visible = True
            cbI1.Text = grdIstri.Item(10, tIstri.Rows.Count - 1).Value
            If IsDate(grdIstri.Item(14, tIstri.Rows.Count - 1).Value) = True Then
                dtI2.Value = DateValue(grdIstri.Item(14, tIstri.Rows.Count - 1).Value)
            Else : dtI2.Value = Now
            End If
        End If

        ' 11 -> tKabLhr
        If IsDBNull(grdIstri.Item(11, tIstri.Rows.Count - 1).Value) = False Then
            ' tKabLhr receives the birth regency code, not the name. The name is in tIs(3).
            tKabLhr.Text = grdIstri.Item(11, tIstri.Rows.Count - 1).Value
        Else : tKabLhr.Text = ""
        End If

        SetHeadIs()

        ' cAnak0 lists wives by name (alias c) with si_posisi (alias f) as value. Because rows are
        ' ordered by si_posisi, a list index plus one equals the position only when positions run
        ' 1, 2, 3 without gaps. That is the value bA2 stores.
        cAnak0.DataSource = tIstri
        cAnak0.DisplayMember = "c"
        cAnak0.ValueMember = "f"
    End Sub

    ''' <summary>
    ''' Repeats the field mapping of TampilIstri for the clicked row r, so Edit and Delete act on
    ''' the spouse whose si_id is then in tIs(0).
    ''' </summary>
    Private Sub grdIstri_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdIstri.CellContentClick
        Dim r As Integer
        r = grdIstri.CurrentRow.Index
        For a = 0 To 8
            If IsDBNull(grdIstri.Item(a, r).Value) = False Then
                tIs(a).Text = grdIstri.Item(a, r).Value
            Else : tIs(a).Text = ""
            End If
        Next

        If IsDBNull(grdIstri.Item(15, r).Value) = False Then
            tIs(9).Text = grdIstri.Item(15, r).Value
        Else : tIs(9).Text = ""
        End If

        If IsDBNull(grdIstri.Item(9, r).Value) = False Then
            cbI0.Text = grdIstri.Item(9, r).Value
        Else : cbI0.Text = ""
        End If

        If IsDate(grdIstri.Item(12, r).Value) = True Then
            dtI0.Value = DateValue(grdIstri.Item(12, r).Value)
        Else : dtI0.Value = Now
        End If

        If IsDate(grdIstri.Item(13, r).Value) = True Then
            dtI1.Value = DateValue(grdIstri.Item(13, r).Value)
        Else : dtI1.Value = Now
        End If


        If IsDBNull(grdIstri.Item(10, r).Value) OrElse grdIstri.Item(10, r).Value = "" Then
            cbI1.Text = "Suami/Istri"
            pKet.Visible = False
        Else
            pKet.Visible = True
            cbI1.Text = grdIstri.Item(10, r).Value
            If IsDate(grdIstri.Item(14, r).Value) = True Then
                dtI2.Value = DateValue(grdIstri.Item(14, r).Value)
            Else : dtI2.Value = Now
            End If
        End If

        ' 11 -> tKabLhr
        If IsDBNull(grdIstri.Item(11, r).Value) = False Then
            tKabLhr.Text = grdIstri.Item(11, r).Value
        Else : tKabLhr.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Starts a new spouse entry. The divorce panel is shown so its fields can be filled, but they
    ''' are only saved if cbI1 is changed from the marker.
    ''' </summary>
    Private Sub bI0_Click(sender As Object, e As EventArgs) Handles bI0.Click
        TombolIs(True)
        KunciIs(False)
        TambahIs = True
        KosongIs()
        pKet.Visible = True
    End Sub

    ''' <summary>
    ''' Edits the shown spouse in place. The fields keep the values of the last row loaded or
    ''' clicked.
    ''' </summary>
    Private Sub bI1_Click(sender As Object, e As EventArgs) Handles bI1.Click
        TombolIs(True)
        KunciIs(False)
        TambahIs = False
        pKet.Visible = True
    End Sub

    ''' <summary>
    ''' Builds one of four statements. Add or Edit is chosen by TambahIs, and cbI1 decides whether
    ''' the divorce fields are included. With the "Suami/Istri" marker, si_iznnkk, si_iznrai and
    ''' si_tglrai are left out; any other text writes all three.
    ''' </summary>
    Private Sub bI2_Click(sender As Object, e As EventArgs) Handles bI2.Click
        Dim Eks As String = ""
        If TambahIs = True Then
            ' INSERT fills @p0 from NipTampil, records the user as Pengguna(1) with today's date,
            ' and converts si_posisi with Desimal. UPDATE converts the position with Int() and
            ' keys on si_id from tIs(0).
            If cbI1.Text = "Suami/Istri" Then
                Eks = "INSERT INTO istri (si_pnsnip,si_nip,si_namasi,si_ktp,si_posisi,si_aktnik,si_karis,si_job,si_kablhr,si_tgllhr,si_tglnik,si_creaby,si_creadt,si_pen) " & _
                         "VALUES(@p0,'" & Replace(tIs(1).Text, "'", "''") & "','" & Replace(tIs(2).Text, "'", "''") & "','" & Replace(tIs(4).Text, "'", "''") & "'," & Desimal(tIs(5).Text) & ",'" & Replace(tIs(6).Text, "'", "''") & "','" & Replace(tIs(7).Text, "'", "''") & "','" & Replace(cbI0.Text, "'", "''") & "','" & Replace(tKabLhr.Text, "'", "''") & "','" & Format(DateValue(dtI0.Value), "yyyy-MM-dd") & "','" & Format(DateValue(dtI1.Value), "yyyy-MM-dd") & "','" & Pengguna(1) & "','" & Format(DateValue(Now), "yyyy-MM-dd") & "','" & Replace(tIs(9).Text, "'", "''") & "')"
            Else
                Eks = "INSERT INTO istri (si_pnsnip,si_nip,si_namasi,si_ktp,si_posisi,si_aktnik,si_karis,si_iznnkk,si_job,si_iznrai,si_kablhr,si_tgllhr,si_tglnik,si_tglrai,si_creaby,si_creadt,si_pen)" & _
                         "VALUES(@p0,'" & Replace(tIs(1).Text, "'", "''") & "','" & Replace(tIs(2).Text, "'", "''") & "','" & Replace(tIs(4).Text, "'", "''") & "'," & Desimal(tIs(5).Text) & ",'" & Replace(tIs(6).Text, "'", "''") & "','" & Replace(tIs(7).Text, "'", "''") & "','" & Replace(tIs(8).Text, "'", "''") & "','" & Replace(cbI0.Text, "'", "''") & "','" & Replace(cbI1.Text, "'", "''") & "','" & Replace(tKabLhr.Text, "'", "''") & "','" & Format(DateValue(dtI0.Value), "yyyy-MM-dd") & "','" & Format(DateValue(dtI1.Value), "yyyy-MM-dd") & "','" & Format(DateValue(dtI2.Value), "yyyy-MM-dd") & "','" & Pengguna(1) & "','" & Format(DateValue(Now), "yyyy-MM-dd") & "','" & Replace(tIs(9).Text, "'", "''") & "')"
            End If
        Else
            If cbI1.Text = "Suami/Istri" Then
                Eks = "UPDATE istri SET si_nip = '" & Replace(tIs(1).Text, "'", "''") & "', si_namasi = '" & Replace(tIs(2).Text, "'", "''") & "', si_ktp = '" & Replace(tIs(4).Text, "'", "''") & "', si_posisi = " & Int(tIs(5).Text) & ", " & _
                    "si_aktnik = '" & Replace(tIs(6).Text, "'", "''") & "', " & _
                    "si_karis = '" & Replace(tIs(7).Text, "'", "''") & "', " & _
                    "si_job = '" & Replace(cbI0.Text, "'", "''") & "', " & _
                    "si_kablhr = '" & Replace(tKabLhr.Text, "'", "''") & "', " & _
                    "si_tgllhr = '" & Format(DateValue(dtI0.Value), "yyyy-MM-dd") & "', " & _
                    "si_tglnik = '" & Format(DateValue(dtI1.Value), "yyyy-MM-dd") & "', " & _
                    "si_pen = '" & Replace(tIs(9).Text, "'", "''") & "', " & _
                    "si_updtby = '" & Pengguna(1) & "', " & _
                    "si_updtdt = '" & Format(DateValue(Now), "yyyy-MM-dd") & "' " & _
                    "WHERE si_id = " & Int(tIs(0).Text)
            Else
                Eks = "UPDATE istri SET si_nip = '" & Replace(tIs(1).Text, "'", "''") & "', si_namasi = '" & Replace(tIs(2).Text, "'", "''") & "', si_ktp = '" & Replace(tIs(4).Text, "'", "''") & "', si_posisi = " & Int(tIs(5).Text) & ", " & _
                    "si_aktnik = '" & Replace(tIs(6).Text, "'", "''") & "', " & _
                    "si_karis = '" & Replace(tIs(7).Text, "'", "''") & "', " & _
                    "si_iznnkk = '" & Replace(tIs(8).Text, "'", "''") & "', " & _
                    "si_job = '" & Replace(cbI0.Text, "'", "''") & "', " & _
                    "si_iznrai = '" & Replace(cbI1.Text, "'", "''") & "', " & _
                    "si_kablhr = '" & Replace(tKabLhr.Text, "'", "''") & "', " & _
                    "si_tgllhr = '" & Format(DateValue(dtI0.Value), "yyyy-MM-dd") & "', " & _
                    "si_tglnik = '" & Format(DateValue(dtI1.Value), "yyyy-MM-dd") & "', " & _
                    "si_tglrai = '" & Format(DateValue(dtI2.Value), "yyyy-MM-dd") & "', " & _
                    "si_pen = '" & Replace(tIs(9).Text, "'", "''") & "', " & _
                    "si_updtby = '" & Pengguna(1) & "', " & _
                    "si_updtdt = '" & Format(DateValue(Now), "yyyy-MM-dd") & "' " & _
                    "WHERE si_id = " & Int(tIs(0).Text)
            End If

        End If
        ' NipTampil is passed for every branch. Only the INSERT statements contain @p0. The
        ' section is then locked again and reloaded, so the grid shows what was stored.
        Eksekusi(Eks, NipTampil)
        TombolIs(False)
        KunciIs(True)
        TampilIstri(NipTampil)
    End Sub

    ''' <summary>
    ''' Cancel leaves the database untouched and reloads the spouse data, which also restores any
    ''' fields cleared by Add.
    ''' </summary>
    Private Sub bI3_Click(sender As Object, e As EventArgs) Handles bI3.Click
        TombolIs(False)
        KunciIs(True)
        TampilIstri(NipTampil)
    End Sub

    ''' <summary>
    ''' Deletes the shown spouse by si_id only after an OK in the confirmation box. The reload
    ''' afterwards clears the fields if it was the last one.
    ''' </summary>
    Private Sub bI4_Click(sender As Object, e As EventArgs) Handles bI4.Click
        If (MsgBox("Anda akan menghapus data istri a.n. " & tIs2.Text & " ?", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "KONFIRMASI PENHAPUSAN !") = MsgBoxResult.Ok) Then
            Eksekusi("DELETE FROM istri WHERE si_id = " & Int(tIs0.Text))
            TombolIs(False)
            KunciIs(True)
            TampilIstri(NipTampil)
        End If
    End Sub

    ''' <summary>
    ''' Opens the lookup helper with tag "ISTRI" and code "06", then disables this form until
    ''' something outside this file re-enables it.
    ''' </summary>
    Private Sub bI5_Click(sender As Object, e As EventArgs) Handles Bi5.Click
        Jendela = "ISTRI"
        Cari = "06"
        frmBantu.Show()
        frmBantu.txt1.Focus()
        Me.Enabled = False
    End Sub

    ''' <summary>
    ''' The pension flag is stored as "1" and is mirrored by chkIstri. Setting Checked only raises
    ''' CheckedChanged when the state really changes, so the two handlers stop after one round. If a
    ''' "0" arrives while the box is checked, the box clears and the text becomes an empty string.
    ''' </summary>
    Private Sub tIs9_TextChanged(sender As Object, e As EventArgs) Handles tIs9.TextChanged
        If tIs9.Text = "1" Then
            chkIstri.Checked = True
        Else
            chkIstri.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Writes the flag back into tIs9, so a save stores "1" or an empty string.
    ''' </summary>
    Private Sub chkIstri_CheckedChanged(sender As Object, e As EventArgs) Handles chkIstri.CheckedChanged
        If chkIstri.Checked = True Then
            tIs9.Text = "1"
        Else
            tIs9.Text = ""
        End If
    End Sub

#End Region

#Region "Data Anak"

    ''' <summary>
    ''' Key=True locks all seven child boxes, the five combo boxes, the pension checkbox and the
    ''' birth-date picker. Key=False opens them.
    ''' </summary>
    Private Sub KunciAnak(ByVal Key As Boolean)
        For a = 0 To 6
            tAnk(a).ReadOnly = Key
            If a < 5 Then cAnk(a).Enabled = Not Key
        Next
        chkAnak.Enabled = Not Key
        dAnak.Enabled = Not Key
    End Sub

    ''' <summary>
    ''' Clears the bound child controls for a new entry. Because they are bound, this also changes
    ''' the current row of sAnak until the next TampilAnak rebinds everything.
    ''' </summary>
    Private Sub KosongAnak()
        For a = 0 To 6
            tAnk(a).Text = ""
            If a < 5 Then cAnk(a).Text = ""
        Next
        dAnak.Value = Now
    End Sub

    ''' <summary>
    ''' Key=True is edit mode: Add, Edit and Delete are off, and Save, Cancel and the lookup button
    ''' are on.
    ''' </summary>
    Private Sub TombolAnak(ByVal Key As Boolean)
        bA0.Enabled = Not Key
        bA1.Enabled = Not Key
        bA2.Enabled = Key
        bA3.Enabled = Key
        bA4.Enabled = Not Key
        bA5.Enabled = Key
    End Sub

    ''' <summary>
    ''' The column indexes follow the aliases a–o of TampilAnak. Column 14, ank_pen, is shown as
    ''' DPCP.
    ''' </summary>
    Private Sub SetHeadAnak()
        With grdAnak
            If .RowCount = 0 Then
            Else
                .Columns(0).Visible = False
                .Columns(1).Visible = False
                .Columns(2).Width = 300
                .Columns(3).Visible = False
                .Columns(4).Width = 150
                .Columns(5).Width = 80
                .Columns(6).Width = 40
                .Columns(7).Visible = False
                .Columns(8).Visible = False
                .Columns(9).Width = 60
                .Columns(10).Width = 150
                .Columns(11).Width = 150
                .Columns(12).Visible = False
                .Columns(13).Visible = False
                .Columns(14).Visible = True
                .Columns(2).HeaderText = "NAMA"
                .Columns(4).HeaderText = "TMP LAHIR"
                .Columns(5).HeaderText = "TGL LAHIR"
                .Columns(6).HeaderText = "KELAMIN"
                .Columns(9).HeaderText = "ANAK KE"
                .Columns(10).HeaderText = "PENDIDIKAN"
                .Columns(11).HeaderText = "PEKERJAAN"
                .Columns(14).HeaderText = "DPCP"

                GridColor(grdAnak, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
            End If
        End With
    End Sub

    ''' <summary>
    ''' Loads the children of Xnip, ordered by birth date, with the mother's name attached. The
    ''' inner subquery joins anak to kablahir with a plain join, so a child whose ank_temlhr has no
    ''' kablahir row is not listed. The mother comes through a left join that matches ank_istri to
    ''' si_posisi, not to si_id.
    ''' </summary>
    Private Sub TampilAnak(ByVal Xnip As String)

        Dim Qy As String = ""
        Qy = "select b.si_namasi as a,b.si_posisi as b,a.ank_anknam as c,a.ank_temlhr as d,a.lhr_namkab as e," & _
                                "a.ank_tgllhr as f,a.ank_anksex as g,a.ank_status as h,a.ank_tanggn as i,a.ank_posisi as j," & _
                                "a.ank_pnddk as k,a.ank_job as l,a.ank_anknip as m,a.ank_id as n,a.ank_pen as o FROM " & _
                                "(select z.ank_pnsnip,z.ank_istri,z.ank_posisi,z.ank_anknam,z.ank_temlhr,y.lhr_namkab," & _
                                "z.ank_tgllhr,z.ank_status,z.ank_tanggn,z.ank_anksex,z.ank_pnddk,z.ank_job,z.ank_anknip," & _
                                "z.ank_id,z.ank_pen from anak z, kablahir y where z.ank_temlhr = y.lhr_kodkab and ank_pnsnip = @p0) a " & _
                                "LEFT JOIN (select si_pnsnip,si_namasi,si_posisi from istri where si_pnsnip = @p0 " & _
                                "order by si_posisi) b ON a.ank_istri = b.si_posisi order by ank_tgllhr"
        tAnak = New DataTable
        SetTabelPG(tAnak, Qy, Xnip)
        ' With no children the label says so and the grid is unbound. The bound controls are not
        ' cleared here.
        If tAnak.Rows.Count = 0 Then
            lblAnak.Text = "Data Anak Tidak ada!"
            grdAnak.DataSource = Nothing
            Exit Sub
        End If

        ' Binding replaces the manual copying used for parents and spouses: moving through grdAnak
        ' moves sAnak, and that refreshes every bound control.
        setBindingAnak(True)
        lblAnak.Text = "Jumlah Anak : " & tAnak.Rows.Count
        SetHeadAnak()
    End Sub

    ''' <summary>
    ''' All existing bindings are removed first. Adding a second binding to the same property would
    ''' otherwise raise an exception on the next reload. With Nyambung=False the controls are left
    ''' unbound.
    ''' </summary>
    Private Sub setBindingAnak(ByVal Nyambung As Boolean)
        For a = 0 To 6
            tAnk(a).DataBindings.Clear()
            If a < 5 Then cAnk(a).DataBindings.Clear()
        Next
        dAnak.DataBindings.Clear()
        grdAnak.DataBindings.Clear()
        If Nyambung = True Then
            sAnak = New BindingSource
            sAnak.DataSource = tAnak
            grdAnak.DataSource = sAnak
            ' Aliases map to controls: a mother name, c name, d birth regency code, e its name, f
            ' birth date, g sex, h status, k education, l occupation, m child NIP, j birth order,
            ' n ank_id and o pension flag. Formatting is enabled on each binding, so DBNull
            ' becomes empty text.
            cAnak0.DataBindings.Add(New Binding("Text", sAnak, "a", True))
            tAnak0.DataBindings.Add(New Binding("Text", sAnak, "c", True))
            tAnak1.DataBindings.Add(New Binding("Text", sAnak, "d", True))
            tAnak2.DataBindings.Add(New Binding("Text", sAnak, "e", True))
            dAnak.DataBindings.Add(New Binding("Value", sAnak, "f", True))
            cAnak1.DataBindings.Add(New Binding("Text", sAnak, "g", True))
            cAnak2.DataBindings.Add(New Binding("Text", sAnak, "h", True))
            cAnak3.DataBindings.Add(New Binding("Text", sAnak, "k", True))
            cAnak4.DataBindings.Add(New Binding("Text", sAnak, "l", True))
            tAnak3.DataBindings.Add(New Binding("Text", sAnak, "m", True))
            tAnak4.DataBindings.Add(New Binding("Text", sAnak, "j", True))
            tAnak5.DataBindings.Add(New Binding("Text", sAnak, "n", True))
            tAnak6.DataBindings.Add(New Binding("Text", sAnak, "o", True))
        End If
    End Sub


    ''' <summary>
    ''' Starts a new child entry with all fields cleared.
    ''' </summary>
    Private Sub bA0_Click(sender As Object, e As EventArgs) Handles bA0.Click
        TombolAnak(True)
        KunciAnak(False)
        TambahAnak = True
        KosongAnak()
    End Sub

    ''' <summary>
    ''' Edits the current child. Its ank_id stays in tAnak5 for the WHERE clause.
    ''' </summary>
    Private Sub bA1_Click(sender As Object, e As EventArgs) Handles bA1.Click
        TombolAnak(True)
        KunciAnak(False)
        TambahAnak = False
    End Sub

    ''' <summary>
    ''' A child NIP is kept only when the occupation text is exactly "PNS". Any other occupation
    ''' stores an empty string.
    ''' </summary>
    Private Sub bA2_Click(sender As Object, e As EventArgs) Handles bA2.Click
        Dim a As String = ""
        Dim Eks As String = ""
        ' The mother is saved as cAnak0.SelectedIndex + 1, so picking the second wife in the list
        ' writes 2. Status is cAnak2.SelectedIndex + 1, and sex is the first character of the
        ' cAnak1 text. With no selection the index is -1, so 0 is written.
        If cAnak4.Text = "PNS" Then
            a = tAnak3.Text
        Else
            a = ""
        End If
        If TambahAnak = True Then
            Eks = "INSERT INTO anak (ank_pnsnip,ank_istri,ank_posisi,ank_anknam,ank_temlhr,ank_tgllhr,ank_status,ank_anksex,ank_pnddk,ank_job,ank_anknip,ank_creaby,ank_creadt,ank_pen) " & _
                    "VALUES(@p0," & cAnak0.SelectedIndex + 1 & ",'" & Replace(tAnk(4).Text, "'", "''") & "','" & Replace(tAnk(0).Text, "'", "''") & "','" & Replace(tAnk(1).Text, "'", "''") & "','" & Format(DateValue(dAnak.Value), "yyyy-MM-dd") & "','" & cAnak2.SelectedIndex + 1 & "','" & Mid(cAnak1.Text, 1, 1) & "','" & Replace(cAnak3.Text, "'", "''") & "','" & Replace(cAnak4.Text, "'", "''") & "','" & a & "','" & Pengguna(1) & "','" & Format(DateValue(Now), "yyyy-MM-dd") & "','" & Replace(tAnk(6).Text, "'", "''") & "')"
        Else
            ' UPDATE keys on ank_id from tAnak5. Int() turns that text into a number, so an empty
            ' tAnak5 fails here.
            Eks = "UPDATE anak SET ank_istri = " & cAnak0.SelectedIndex + 1 & ", " &
                  "ank_posisi = '" & Replace(tAnk(4).Text, "'", "''") & "', " &
                  "ank_anknam = '" & Replace(tAnk(0).Text, "'", "''") & "', " &
                  "ank_temlhr = '" & Replace(tAnk(1).Text, "'", "''") & "', " &
                  "ank_tgllhr = '" & Format(DateValue(dAnak.Value), "yyyy-MM-dd") & "', " &
                  "ank_status = '" & cAnak2.SelectedIndex + 1 & "', " &
                  "ank_anksex = '" & Mid(cAnak1.Text, 1, 1) & "', " &
                  "ank_pnddk = '" & Replace(cAnak3.Text, "'", "''") & "', " &
                  "ank_job = '" & Replace(cAnak4.Text, "'", "''") & "', " &
                  "ank_anknip = '" & a & "', " &
                  "ank_pen = '" & Replace(tAnk(6).Text, "'", "''") & "', " &
                  "ank_updtby = '" & Pengguna(1) & "', " &
                  "ank_updtdt = '" & Format(DateValue(Now), "yyyy-MM-dd") & "' " &
                  "WHERE ank_id = " & Int(tAnak5.Text)
        End If
        ' Runs the statement with NipTampil for @p0, locks the section and reloads, so the
        ' bindings point at fresh rows.
        Eksekusi(Eks, NipTampil)
        TombolAnak(False)
        KunciAnak(True)
        TampilAnak(NipTampil)
    End Sub

    ''' <summary>
    ''' Cancel reloads from the database, so the bound controls fall back to stored values.
    ''' </summary>
    Private Sub bA3_Click(sender As Object, e As EventArgs) Handles bA3.Click
        TombolAnak(False)
        KunciAnak(True)
        TampilAnak(NipTampil)
    End Sub

    ''' <summary>
    ''' Deletes the current child by ank_id after an OK in the confirmation box, then reloads the
    ''' list and count.
    ''' </summary>
    Private Sub bA4_Click(sender As Object, e As EventArgs) Handles bA4.Click
        If (MsgBox("Anda akan menghapus data anak a.n. " & tAnak0.Text & " ?", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "KONFIRMASI PENHAPUSAN !") = MsgBoxResult.Ok) Then
            Eksekusi("DELETE FROM anak WHERE ank_id = " & Int(tAnak5.Text))
            TombolAnak(False)
            KunciAnak(True)
            TampilAnak(NipTampil)
        End If
    End Sub

    ''' <summary>
    ''' Opens the lookup helper with tag "ANAK" and code "06", then disables this form until
    ''' something outside this file re-enables it.
    ''' </summary>
    Private Sub bA5_Click(sender As Object, e As EventArgs) Handles bA5.Click
        Jendela = "ANAK"
        Cari = "06"
        frmBantu.Show()
        frmBantu.txt1.Focus()
        Me.Enabled = False
    End Sub

    ''' <summary>
    ''' Keeps chkAnak in step with the bound pension text. Only "1" counts as checked.
    ''' </summary>
    Private Sub tAnak6_TextChanged(sender As Object, e As EventArgs) Handles tAnak6.TextChanged
        If tAnak6.Text = "1" Then
            chkAnak.Checked = True
        Else
            chkAnak.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Writes "1" or an empty string back into tAnak6. Because tAnak6 is bound, this also updates
    ''' the current sAnak row.
    ''' </summary>
    Private Sub chkAnak_CheckedChanged(sender As Object, e As EventArgs) Handles chkAnak.CheckedChanged
        If chkAnak.Checked = True Then
            tAnak6.Text = "1"
        Else
            tAnak6.Text = ""
        End If
    End Sub

#End Region

End Class
