' Main menu form logic: on load it collapses the side panel, loads recent chat, builds a scrolling
' footer from a settings value and today's birthdays, reads the operator's authority codes into
' ArrMenu, and hides side labels whose code is missing. Label and picture click handlers check
' authority with CekOtoritas before showing a target form and hiding this one. The four left
' pictures and PictureBox11 toggle the side panel, using its current width as the open/closed
' state. Chat rows are bound through BindingSource bs to grdChat and two text boxes, and sending
' inserts a row and then reloads the chat. Pengguna(1) is the operator key in every query here.
Imports System.Globalization

Partial Public Class frm0_menu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each lblNN handler below repeats one pattern: CekOtoritas is asked about Pengguna(1) and one
    ''' authority code, and only on success is the target form shown and this menu hidden. The check
    ''' runs on every click, so access does not depend only on SetMenuSamping having hidden the
    ''' label.
    ''' </summary>
    Private Sub lbl32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl32.Click
        If CekOtoritas(Pengguna(1), "021001") Then
            frm32_Fasilitasi.Show()
            ' Hiding rather than closing keeps this form from being disposed, so its Disposed
            ' handler (which calls Matiin) does not run when the user moves to another form.
            Me.Visible = False
            frm32_Fasilitasi.Focus()
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", vbInformation)
        End If
    End Sub

    Private Sub lbl33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl33.Click
        If CekOtoritas(Pengguna(1), "0905") Then
            frm33_RekapStr.Show()
            Me.Visible = False
            frm33_RekapStr.Focus()
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", vbInformation)
        End If
    End Sub

    Private Sub lbl34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl34.Click
        If CekOtoritas(Pengguna(1), "0906") Then
            frm34_RekapJFT.Show()
            Me.Visible = False
            frm34_RekapJFT.Focus()
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", vbInformation)
        End If
    End Sub

    Private Sub lbl35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl35.Click
        If CekOtoritas(Pengguna(1), "0907") Then
            frm35_RekapTgsTam.Show()
            Me.Visible = False
            frm35_RekapTgsTam.Focus()
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", vbInformation)
        End If
    End Sub

    ''' <summary>
    ''' lbl36 has no authority check and no entry in SetMenuSamping, so it stays visible and opens
    ''' for every operator.
    ''' </summary>
    Private Sub lbl36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl36.Click
        frm36_StatistikPegawai.Show()
        Me.Visible = False
        frm36_StatistikPegawai.Focus()
    End Sub

    Private Sub lbl37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl37.Click
        If CekOtoritas(Pengguna(1), "0205") Then
            frm37_ProsesSPT.Show()
            Me.Visible = False
            frm37_ProsesSPT.Focus()
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", vbInformation)
        End If
    End Sub

    Private Sub lbl41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl41.Click
        If CekOtoritas(Pengguna(1), "1001") Then
            frm41_Otoritas.Show()
            Me.Visible = False
            frm41_Otoritas.Focus()
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", vbInformation)
        End If
    End Sub

    Private Sub lbl42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl42.Click
        If CekOtoritas(Pengguna(1), "1002") Then
            frm42_Presensi.Show()
            Me.Visible = False
            frm42_Presensi.Focus()
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", vbInformation)
        End If
    End Sub

    Private Sub lbl43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl43.Click
        If CekOtoritas(Pengguna(1), "1003") Then
            frm43_Editor.Show()
            Me.Visible = False
            frm43_Editor.Focus()
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", vbInformation)
        End If
    End Sub

    Private Sub lbl44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl44.Click
        If CekOtoritas(Pengguna(1), "1004") Then
            frm44_Evaluasi.Show()
            Me.Visible = False
            frm44_Evaluasi.Focus()
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", vbInformation)
        End If
    End Sub

    Private Sub lbl45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl45.Click
        If CekOtoritas(Pengguna(1), "1005") Then
            frm45_Petajab.Show()
            Me.Visible = False
            frm45_Petajab.Focus()
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", vbInformation)
        End If
    End Sub

    Private Sub lbl46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl46.Click
        If CekOtoritas(Pengguna(1), "0112") Then
            frm46_HukDis.Show()
            Me.Visible = False
            frm46_HukDis.Focus()
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", vbInformation)
        End If
    End Sub

    ''' <summary>
    ''' Runs only when the menu itself is disposed; navigating away only hides it.
    ''' </summary>
    Private Sub frm0_menu_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Matiin()
    End Sub

    ''' <summary>
    ''' Fills ArrMenu with the operator's authority codes, taken from column 1 (alias b, kdotoritas)
    ''' of the otoritas rows. CekMenu and SetMenuSamping read ArrMenu, so this must run before them.
    ''' </summary>
    Private Sub LoadMenu()
        Dim SQL As String
        Dim tbLoadMenu As DataTable

        ' Single quotes in the operator value are doubled so it stays inside the SQL string
        ' literal, e.g. O'Neil becomes O''Neil.
        SQL = "SELECT operator as a,kdotoritas as b FROM otoritas where operator = '" & Replace(Pengguna(1), "'", "''") & "' ORDER BY kdotoritas"

        tbLoadMenu = New DataTable
        SetTabelPG(tbLoadMenu, SQL)

        If tbLoadMenu.Rows.Count <> 0 Then
            ' VB array bounds are inclusive, so ReDim to the row count gives one extra slot that
            ' stays Nothing; with 3 rows, indexes 0 to 2 hold codes and index 3 is empty.
            ReDim ArrMenu(tbLoadMenu.Rows.Count)
            For i = 0 To tbLoadMenu.Rows.Count - 1
                ArrMenu(i) = tbLoadMenu.Rows(i)(1).ToString
            Next
        Else
            ' No rows gives a two-slot array of Nothing, so CekMenu returns False for every code
            ' and SetMenuSamping hides all the labels it checks.
            ReDim ArrMenu(1)
        End If
    End Sub

    ''' <summary>
    ''' Exact string membership test on ArrMenu, so "0203" does not match "020301" or the reverse.
    ''' </summary>
    Private Function CekMenu(ByVal idMenu As String) As Boolean
        CekMenu = False
        If ArrMenu.Contains(idMenu) Then
            CekMenu = True
        Else
            CekMenu = False
        End If
    End Function

    ''' <summary>
    ''' Hides each side label whose code CekMenu does not find. It only ever sets Visible to False
    ''' and never back to True, so a label hidden once stays hidden even if ArrMenu is reloaded with
    ''' more codes.
    ''' </summary>
    Private Sub SetMenuSamping()

        If CekMenu("0901") = False Then
            lbl14.Visible = False
        End If

        If CekMenu("0903") = False Then
            lbl15.Visible = False
        End If

        If CekMenu("0119") = False Then
            lbl16.Visible = False
        End If

        If CekMenu("0203") = False Then
            lbl21.Visible = False
        End If

        If CekMenu("0208") = False Then
            lbl22.Visible = False
        End If

        If CekMenu("0209") = False Then
            lbl23.Visible = False
        End If

        If CekMenu("0210") = False Then
            lbl24.Visible = False
        End If

        If CekMenu("0207") = False Then
            lbl25.Visible = False
        End If

        If CekMenu("0211") = False Then
            lbl26.Visible = False
        End If

        ' lbl31 needs the longer code 020301 itself; holding 0203, which gates lbl21, is not
        ' enough because the match is exact.
        If CekMenu("020301") = False Then
            lbl31.Visible = False
        End If

        If CekMenu("021001") = False Then
            lbl32.Visible = False
        End If

        If CekMenu("0905") = False Then
            lbl33.Visible = False
        End If

        If CekMenu("0906") = False Then
            lbl34.Visible = False
        End If

        If CekMenu("0907") = False Then
            lbl35.Visible = False
        End If

        If CekMenu("0205") = False Then
            lbl37.Visible = False
        End If

        If CekMenu("1001") = False Then
            lbl41.Visible = False
        End If

        If CekMenu("1002") = False Then
            lbl42.Visible = False
        End If

        If CekMenu("1003") = False Then
            lbl43.Visible = False
        End If

        If CekMenu("1004") = False Then
            lbl44.Visible = False
        End If

        If CekMenu("1005") = False Then
            lbl45.Visible = False
        End If

        If CekMenu("0112") = False Then
            lbl46.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Startup order matters: the panel is collapsed before the rest of the layout, the chat and
    ''' the footer are filled, and LoadMenu must finish before SetMenuSamping reads ArrMenu.
    ''' </summary>
    Private Sub frm0_menu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim LagiDiBawah As String = ""
        Dim NamaUlangTahun As DataTable
        Dim SQLLoadNama As String

        ' Setting the thread culture first makes later formatting on the UI thread use en-US
        ' rules, including the ":" time separator in the chat timestamp pattern.
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("EN-US")

        ' A failure in any step shows its message and skips every later step. An exception in
        ' RekapLayanan, for example, leaves the footer, the title and menu filtering undone, so
        ' every side label stays visible.
        Try

            SetLeftPanel(False)

            pSidak.Height = pSidakUp.Height

            AturMenu("Nol")

            LoadChat()
            txtLeft0.Text = Pengguna(3)
            txt1.Focus()

            RekapLayanan()

            ' The footer always starts with settings item 5 and a separator, so it is never empty
            ' even when nobody has a birthday today.
            LagiDiBawah = xSeting(5) + "  *  "

            NamaUlangTahun = New DataTable

            ' Matches the month and day of the birth date against today and ignores the year, so
            ' anyone born on this calendar day in any year is listed. Rows are ordered by
            ' pns_unitor, pns_jnsjab and pns_kodesl.
            SQLLoadNama = "SELECT fullname(pns_glrdpn,pns_pnsnam,pns_glrblk) as nama, jab, nminsduk FROM dukpns WHERE EXTRACT(MONTH from date(pns_tgllhrdt)) = EXTRACT(MONTH from DATE(NOW())) AND EXTRACT(DAY from date(pns_tgllhrdt)) = EXTRACT(DAY from DATE(NOW())) ORDER BY pns_unitor,pns_jnsjab,pns_kodesl"

            SetTabelPG(NamaUlangTahun, SQLLoadNama)

            If NamaUlangTahun.Rows.Count <> 0 Then

                LagiDiBawah = LagiDiBawah & "Selamat Ulang Tahun Kepada : "

                For i = 0 To NamaUlangTahun.Rows.Count - 1
                    ' Each person adds "name, jab nminsduk * "; a row holding A, B and C appends
                    ' "A, B C * ".
                    LagiDiBawah = LagiDiBawah & NamaUlangTahun.Rows(i)(0).ToString & ", " & NamaUlangTahun.Rows(i)(1).ToString & " " & NamaUlangTahun.Rows(i)(2).ToString & " * "
                Next

            End If

            NamaUlangTahun = Nothing

            lblFooter.Text = LagiDiBawah
            ' The timer's Tick handler rotates this text to make it scroll.
            timeFooter.Enabled = True
            timeFooter.Start()

            Me.Text = "SIPINTER " & xSeting(2) & ", Pengguna: " & Pengguna(3)

            LoadIpp()

            JendelaUser = "PNS"

            ' LoadMenu then SetMenuSamping; reversing them would test against an unfilled ArrMenu.
            LoadMenu()

            SetMenuSamping()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Moves the first character to the end on each tick, so "ABC" becomes "BCA" and the text
    ''' appears to scroll left. The footer set in Load is never shorter than its separator, so Len -
    ''' 1 is not negative.
    ''' </summary>
    Private Sub timeFooter_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timeFooter.Tick
        Dim ss, sk As String

        Try
            ss = Strings.Left(lblFooter.Text, 1)
            sk = Strings.Right(lblFooter.Text, Len(lblFooter.Text) - 1)
            lblFooter.Text = sk & ss

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Failures from SetGridPos are swallowed here, unlike in pDGV_Resize below, which calls it
    ''' without a Try.
    ''' </summary>
    Private Sub frm0_menu_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Try
            SetGridPos(pDGV, DGV)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub pDGV_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pDGV.Resize
        SetGridPos(pDGV, DGV)
    End Sub

    ''' <summary>
    ''' True opens the panel to 390 px with 370 px sub-panels and a lavender header colour. False
    ''' shrinks it to 65 px with 45 px sub-panels, resets pSidak to its header height and calls
    ''' AturMenu("Nol"). The toggle handlers compare pLeft.Width with 65 to decide which way to
    ''' switch, so the collapsed width and those comparisons must change together.
    ''' </summary>
    Private Sub SetLeftPanel(ByVal stat As Boolean)
        If stat = True Then
            pLeft.Width = 390
            pPan.Width = 390
            pLeft1.Size = New Size(370, 50)
            pLeft1Top.BackColor = Color.FromArgb(222, 220, 241)
            pLeft2.Size = New Size(370, 50)
            pLeft2Top.BackColor = Color.FromArgb(222, 220, 241)
            pLeft3.Size = New Size(370, 50)
            pLeft3Top.BackColor = Color.FromArgb(222, 220, 241)
            pLeft4.Size = New Size(370, 50)
            pLeft4Top.BackColor = Color.FromArgb(222, 220, 241)
        Else
            pLeft.Width = 65
            pPan.Width = 65
            pSidak.Height = pSidakUp.Height
            pLeft1.Size = New Size(45, 50)
            pLeft1Top.BackColor = Color.FromArgb(241, 242, 247)
            pLeft2.Size = New Size(45, 50)
            pLeft2Top.BackColor = Color.FromArgb(241, 242, 247)
            pLeft3.Size = New Size(45, 50)
            pLeft3Top.BackColor = Color.FromArgb(241, 242, 247)
            pLeft4.Size = New Size(45, 50)
            pLeft4Top.BackColor = Color.FromArgb(241, 242, 247)
            AturMenu("Nol")
        End If
    End Sub

    ''' <summary>
    ''' PictureBox11 and picLeft10 through PicLeft40 share this toggle: a closed panel is opened and
    ''' any other width closes it.
    ''' </summary>
    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        If pLeft.Width = 65 Then
            SetLeftPanel(True)
        Else
            SetLeftPanel(False)
        End If
    End Sub

    ''' <summary>
    ''' Hover feedback used by every picture button here: MouseMove sets a single border, MouseDown
    ''' a 3D border and MouseLeave none. MouseMove fires again after a press, so moving while held
    ''' switches back to the single border.
    ''' </summary>
    Private Sub PictureBox11_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox11.MouseDown
        PictureBox11.BorderStyle = BorderStyle.Fixed3D
    End Sub

    Private Sub PictureBox11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox11.MouseLeave
        PictureBox11.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox11_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox11.MouseMove
        PictureBox11.BorderStyle = BorderStyle.FixedSingle
    End Sub

    ''' <summary>
    ''' Moving over the surrounding panel also clears the border, in case MouseLeave was missed.
    ''' </summary>
    Private Sub pPan_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pPan.MouseMove
        PictureBox11.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' When pKetX is wider than 150 px, the two pictures are placed side by side below Panel11,
    ''' each half the usable width with a 2.7:1 aspect. Example: width 430, height 170, Panel11
    ''' height 40 gives wpx 400 and hpx 100, a ratio of 4, so each picture becomes 200 by Int(74.07)
    ''' = 74 and picSimanja sits at x 220. Sizes change only when wpx / hpx is below 6.1; otherwise
    ''' the previous sizes are kept. VB "/" is floating-point division, so hpx = 0 gives Infinity or
    ''' NaN rather than an exception, and the sizes stay unchanged.
    ''' </summary>
    Private Sub pKetX_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles pKetX.Resize
        With pKetX
            Dim wpx As Integer = .Width - 30
            Dim hpx As Integer = .Height - (Panel11.Height + 30)

            If .Width > 150 Then
                picSirepa.Visible = True
                picSimanja.Visible = True
                picSirepa.Location = New Point(15, Panel11.Height + 10)
                If (wpx / hpx) < 6.1 Then
                    picSirepa.Width = Int(wpx / 2)
                    picSirepa.Height = Int(picSirepa.Width / 2.7)

                    picSimanja.Width = Int(wpx / 2)
                    picSimanja.Height = Int(picSimanja.Width / 2.7)
                End If
                picSimanja.Location = New Point(20 + picSirepa.Width, Panel11.Height + 10)
            Else
                picSirepa.Visible = False
                picSimanja.Visible = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Gated by the short code "04", unlike the longer codes used by the side labels.
    ''' </summary>
    Private Sub picSirepa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picSirepa.Click
        If CekOtoritas(Pengguna(1), "04") Then
            frm60_Sirepa.Show()
            frm60_Sirepa.Focus()
            Me.Visible = False
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", vbInformation)
        End If
    End Sub

    Private Sub picSirepa_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picSirepa.MouseDown
        picSirepa.BorderStyle = BorderStyle.Fixed3D
    End Sub

    Private Sub picSirepa_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picSirepa.MouseLeave
        picSirepa.BorderStyle = BorderStyle.None
    End Sub

    Private Sub picSirepa_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picSirepa.MouseMove
        picSirepa.BorderStyle = BorderStyle.FixedSingle
    End Sub

    ''' <summary>
    ''' Opens frm70_SKP for every operator; there is no authority check.
    ''' </summary>
    Private Sub picSimanja_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picSimanja.Click
        frm70_SKP.Show()
        frm70_SKP.Focus()
        Me.Visible = False
    End Sub

    Private Sub picSimanja_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picSimanja.MouseDown
        picSimanja.BorderStyle = BorderStyle.Fixed3D
    End Sub

    Private Sub picSimanja_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picSimanja.MouseLeave
        picSimanja.BorderStyle = BorderStyle.None
    End Sub

    Private Sub picSimanja_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picSimanja.MouseMove
        picSimanja.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub picLeft10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picLeft10.Click
        If pLeft.Width = 65 Then
            SetLeftPanel(True)
        Else
            SetLeftPanel(False)
        End If
    End Sub

    Private Sub picLeft10_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picLeft10.MouseDown
        picLeft10.BorderStyle = BorderStyle.Fixed3D
    End Sub

    Private Sub picLeft10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picLeft10.MouseLeave
        picLeft10.BorderStyle = BorderStyle.None
    End Sub

    Private Sub picLeft10_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picLeft10.MouseMove
        picLeft10.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub picLeft20_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicLeft20.MouseDown
        PicLeft20.BorderStyle = BorderStyle.Fixed3D
    End Sub

    Private Sub PicLeft20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicLeft20.Click
        If pLeft.Width = 65 Then
            SetLeftPanel(True)
        Else
            SetLeftPanel(False)
        End If
    End Sub

    Private Sub PicLeft20_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicLeft20.MouseLeave
        PicLeft20.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PicLeft20_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicLeft20.MouseMove
        PicLeft20.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub picLeft30_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicLeft30.MouseDown
        PicLeft30.BorderStyle = BorderStyle.Fixed3D
    End Sub

    Private Sub PicLeft30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicLeft30.Click
        If pLeft.Width = 65 Then
            SetLeftPanel(True)
        Else
            SetLeftPanel(False)
        End If
    End Sub

    Private Sub PicLeft30_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicLeft30.MouseLeave
        PicLeft30.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PicLeft30_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicLeft30.MouseMove
        PicLeft30.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub picLeft40_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicLeft40.MouseDown
        PicLeft40.BorderStyle = BorderStyle.Fixed3D
    End Sub

    Private Sub PicLeft40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicLeft40.Click
        If pLeft.Width = 65 Then
            SetLeftPanel(True)
        Else
            SetLeftPanel(False)
        End If
    End Sub

    Private Sub PicLeft40_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicLeft40.MouseLeave
        PicLeft40.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PicLeft40_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicLeft40.MouseMove
        PicLeft40.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub pLeft1Top_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pLeft1Top.MouseMove
        picLeft10.BorderStyle = BorderStyle.None
    End Sub

    Private Sub pLeft2Top_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pLeft2Top.MouseMove
        PicLeft20.BorderStyle = BorderStyle.None
    End Sub

    Private Sub pLeft3Top_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pLeft3Top.MouseMove
        PicLeft30.BorderStyle = BorderStyle.None
    End Sub

    Private Sub pLeft4Top_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pLeft4Top.MouseMove
        PicLeft40.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Clicking the total label reruns RekapLayanan to refresh the summary.
    ''' </summary>
    Private Sub lblTot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTot.Click
        RekapLayanan()
    End Sub

    Private Sub lblTot_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTot.MouseDown
        lblTot.ForeColor = Color.Black
    End Sub

    Private Sub lblTot_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTot.MouseLeave
        lblTot.ForeColor = Color.White
    End Sub

    Private Sub lblTot_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTot.MouseMove
        lblTot.ForeColor = Color.Red
    End Sub

    ''' <summary>
    ''' Gated by code "05". Unlike the other handlers, this one does not call Focus on the opened
    ''' form.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        If CekOtoritas(Pengguna(1), "05") Then
            frm8_Papan.Show()
            Me.Visible = False
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", vbInformation)
        End If
    End Sub

    Private Sub Label4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label4.MouseDown
        Label4.ForeColor = Color.Black
    End Sub

    Private Sub Label4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.MouseLeave
        Label4.ForeColor = Color.FromArgb(75, 75, 74)
    End Sub

    Private Sub Label4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label4.MouseMove
        Label4.ForeColor = Color.Red
    End Sub

#Region "Chat"

    ''' <summary>
    ''' Loads the 25 newest messages, highest chat_id first, through SetTabel with "lima" rather
    ''' than SetTabelPG. A new BindingSource is created only when rows come back; with no rows,
    ''' tbChat is replaced but the existing bs and its bindings are left as they were.
    ''' </summary>
    Public Sub LoadChat()

        Dim SQL As String
        SQL = "SELECT chat_id,chat_creaby,chat_isi,chat_creadt FROM chat order by chat_id DESC LIMIT 25"
        tbChat = New DataTable
        SetTabel(tbChat, SQL, "lima")

        If tbChat.Rows.Count <> 0 Then
            bs = New BindingSource
            setBinding(True)
        End If

    End Sub

    ''' <summary>
    ''' False removes all bindings and detaches bs; True points bs at the current tbChat, binds the
    ''' grid and the two text boxes, and applies the grid headings.
    ''' </summary>
    Private Sub setBinding(ByVal Nyambung As Boolean)
        If Nyambung = False Then
            txt0.DataBindings.Clear()
            txtIsi.DataBindings.Clear()
            grdChat.DataBindings.Clear()

            bs.DataSource = Nothing
            Exit Sub
        End If

        bs.DataSource = tbChat
        ' Existing bindings are cleared first because WinForms throws when a second binding is
        ' added to the same control property.
        txt0.DataBindings.Clear()
        txtIsi.DataBindings.Clear()
        grdChat.DataSource = bs
        txt0.DataBindings.Add(New Binding("Text", bs, "a", True))
        txtIsi.DataBindings.Add(New Binding("Text", bs, "c", True))
        MyHeader()
    End Sub

    ''' <summary>
    ''' Hides columns 0 and 1 and sizes the message column to 250 px and the date column to 65 px.
    ''' Column 1 still gets a header so it reads correctly if shown.
    ''' </summary>
    Private Sub MyHeader()
        With grdChat
            .Columns(0).Visible = False
            .Columns(1).Visible = False

            .Columns(1).HeaderText = "Operator"

            .Columns(2).Width = 250
            .Columns(2).HeaderText = "Chat..."

            .Columns(3).Width = 65
            .Columns(3).HeaderText = "Tgl"

            .Columns(4).Visible = False

        End With

        GridColor(grdChat, Color.FromArgb(101, 101, 185), Color.FromArgb(222, 220, 241), Color.FromArgb(241, 242, 247))

    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        LoadChat()
        txt1.Text = ""
    End Sub

    Private Sub btnBls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBls.Click
        ' Starts a reply with "@", the first 20 characters of the selected message and "..."; Mid
        ' returns the whole text when it is shorter, so "hi" gives "@hi...".
        txt1.Text = "@" + Mid(txtIsi.Text, 1, 20) + "..." + vbCrLf
        txt1.Focus()
    End Sub

    ''' <summary>
    ''' Only an empty string is rejected, so whitespace-only text is still sent. The stored body is
    ''' the operator, ":", a line break and the text, passed through SaveSQL, with a timestamp in
    ''' yyyy-MM-dd HH:mm:ss. The input is then cleared and the chat reloaded, so the new message
    ''' appears at the top.
    ''' </summary>
    Private Sub btnUh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKirim.Click
        If Not txt1.Text = "" Then
            Eksekusi("INSERT INTO chat (chat_isi,chat_creaby,chat_creadt) VALUES('" & SaveSQL(Pengguna(1) & ":" + vbCrLf + txt1.Text) & "','" & Replace(Pengguna(1), "'", "''") & "','" & Format(Now(), "yyyy-MM-dd HH:mm:ss") & "')")
            txt1.Text = ""
            LoadChat()
        End If
    End Sub

#End Region

#Region "RekapLayanan"
    ''' <summary>
    ''' Runs only when DGV has rows. The six count columns take 5 × 50 + 60 = 310 px, and column 0
    ''' gets the grid width minus 352, leaving 42 px spare; an 800 px grid gives column 0 a width of
    ''' 448. A grid narrow enough to push that value below the column's minimum width makes the
    ''' Width setter throw.
    ''' </summary>
    Private Sub HeadingRekapLayanan()
        With DGV
            If .RowCount <> 0 Then
                .Columns(1).Width = 50
                .Columns(2).Width = 50
                .Columns(3).Width = 50
                .Columns(4).Width = 50
                .Columns(5).Width = 50
                .Columns(6).Width = 60
                .Columns(0).Width = .Width - 352

                .Columns(0).HeaderText = "JENIS LAYANAN"
                .Columns(1).HeaderText = "USUL"
                .Columns(2).HeaderText = "MASUK BKD"
                .Columns(3).HeaderText = "BKN / TTD"
                .Columns(4).HeaderText = "TMS"
                .Columns(5).HeaderText = "SELESAI"
                .Columns(6).HeaderText = "DIAMBIL"

                GridColor(DGV, Color.FromArgb(101, 101, 185), Color.FromArgb(222, 220, 241), Color.FromArgb(101, 101, 185))
            End If
        End With
    End Sub

    ''' <summary>
    ''' Sizes pKetX to fill the space beside pKetUsul with a 30 px margin; the width change raises
    ''' pKetX_Resize, which then lays out the two pictures again.
    ''' </summary>
    Private Sub Panel36_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel36.Resize
        pKetX.Width = Panel36.Width - (pKetUsul.Width + 30)
    End Sub
#End Region

End Class
