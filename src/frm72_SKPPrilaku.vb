Option Strict Off
Imports System.Windows.Forms.DataVisualization.Charting
Imports MySql.Data.MySqlClient
Public Class frm72_SKPPrilaku
    ''' <summary>
    ''' Edit mode for Simpan: 1 means the next save inserts a new row, 2 means it updates the row
    ''' whose pri_id is in txt0. BtPBB3 resets it to 0 after saving.
    ''' </summary>
    Dim Stat As Integer = 0
    Dim myQ As String = ""
    ''' <summary>
    ''' Fixed order txt0..txt4, filled in the Load handler, so myT(0) holds pri_id, myT(1)
    ''' pri_krit_id, myT(2) the score, myT(3) pri_krit_sebutan and myT(4) pri_krit_urai.
    ''' </summary>
    Dim myT() As TextBox
    ''' <summary>
    ''' The last result of LoadData. The Load handler counts its rows to decide whether the
    ''' employee's criteria must be reseeded.
    ''' </summary>
    Dim tKriteria As DataTable
    Private RM As Resources.ResourceManager
    ''' <summary>
    ''' Window class style flag that greys out the title-bar close button. The form is closed
    ''' through PicX_Click instead.
    ''' </summary>
    Const CS_NOCLOSE As Int32 = &H200   'disable the close button
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            CreateParams = MyBase.CreateParams
            CreateParams.ClassStyle = CreateParams.ClassStyle Or CS_NOCLOSE
        End Get
    End Property
#Region "Form Position move from the first"
    Private m_WindowState As FormWindowState = FormWindowState.Normal
    ''' <summary>
    ''' Screen coordinates of the last mouse position while pTop is held, used as the reference for
    ''' the next drag step.
    ''' </summary>
    Private m_MousePressed As Boolean
    Private m_OldX As Integer
    Private m_OldY As Integer
#End Region

    ''' <summary>
    ''' Screen coordinates are used because the form itself moves during the drag, which would shift
    ''' any client-relative point.
    ''' </summary>
    Private Sub pTop_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        Dim p As Point = Me.PointToScreen(e.Location)
        m_OldX = p.X
        m_OldY = p.Y
        m_MousePressed = True

    End Sub
    ''' <summary>
    ''' Moves the form by the mouse delta since the last event, then resets the reference point so
    ''' each step adds only the new movement. For example, a move from x=100 to x=105 shifts the
    ''' form 5 pixels right.
    ''' </summary>
    Private Sub pTop_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        If m_MousePressed = True AndAlso Me.m_WindowState <> FormWindowState.Maximized Then
            Dim p As Point = Me.PointToScreen(e.Location)
            Me.Location = New Point(Me.Location.X + (p.X - m_OldX),
                Me.Location.Y + (p.Y - m_OldY))
            m_OldX = p.X
            m_OldY = p.Y

        End If
    End Sub
    Private Sub ptop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False

    End Sub
    ''' <summary>
    ''' Each hover state swaps the arrow image. The previous image is disposed before it is replaced
    ''' so each swap does not leave an undisposed bitmap.
    ''' </summary>
    Private Sub PicX_MouseDown(sender As Object, e As MouseEventArgs) Handles PicX.MouseDown
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowBlack")
    End Sub
    Private Sub PicX_MouseMove(sender As Object, e As EventArgs) Handles PicX.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowGray")
    End Sub
    Private Sub PicX_MouseLeave(sender As Object, e As EventArgs) Handles PicX.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowWhite")
    End Sub

    ''' <summary>
    ''' Reloads the current employee's behaviour criteria, filtered by Pegawai(1) and ordered by
    ''' pri_krit_id, into tKriteria and the grid.
    ''' </summary>
    Private Sub LoadData()
        Dim qUser As String = "SELECT pri_id as a,pri_tab_id as b,pri_krit_id as c,pri_krit_aspek as d,pri_krit_urai as e,pri_krit_angka as f,pri_krit_sebutan as g " & _
        "FROM skp_prilaku " & _
        "WHERE pri_tab_id = " & Pegawai(1) & " ORDER BY pri_krit_id"
        ' Unbinds the grid first, so an empty result leaves the grid blank instead of showing the
        ' previous employee's rows.
        grdUser.DataSource = Nothing : grdUser.Refresh()
        tKriteria = New DataTable
        SetTabelPG(tKriteria, qUser)
        If tKriteria.Rows.Count = 0 Then
            MsgBox("Data tidak ada")
            Exit Sub
        End If
        grdUser.DataSource = tKriteria : MyHeader(grdUser)
    End Sub
    Private Sub Kosong()
        For x As Integer = 0 To 4
            myT(x).Text = ""
        Next : cb1.Text = ""
    End Sub
    ''' <summary>
    ''' Browse mode (True) enables add, edit and delete and disables save and cancel. Edit mode
    ''' (False) does the reverse.
    ''' </summary>
    Private Sub SetBtnPBB(ByVal Aktive As Boolean)
        BtPBB1.Enabled = Aktive
        BtPBB2.Enabled = Aktive
        BtPBB3.Enabled = Not (Aktive)
        BtPBB4.Enabled = Not (Aktive)
        BtPBB5.Enabled = Aktive
    End Sub
    Private Sub LockTxtPBB(ByVal rOnly As Boolean)
        txt2.ReadOnly = rOnly
    End Sub
    ''' <summary>
    ''' Builds either an INSERT or an UPDATE from the text boxes, depending on Stat. Text values are
    ''' escaped, and the score goes through NilaiAngka so the SQL gets a dot decimal.
    ''' </summary>
    Private Sub Simpan()
        If Stat = 1 Then
            myQ = "INSERT INTO skp_prilaku(pri_tab_id,pri_krit_id,pri_krit_aspek,pri_krit_urai,pri_krit_angka,pri_krit_sebutan) " & _
            "VALUES(" & Pegawai(1) & ",'" & MySqlHelper.EscapeString(txt1.Text) & "','" & MySqlHelper.EscapeString(cb1.Text) & "','" & MySqlHelper.EscapeString(txt4.Text) & "'," & NilaiAngka(txt2.Text) & ",'" & MySqlHelper.EscapeString(txt3.Text) & "')"
        Else
            myQ = "UPDATE skp_prilaku SET pri_tab_id = " & Pegawai(1) & ", pri_krit_id = '" & MySqlHelper.EscapeString(txt1.Text) & _
            "', pri_krit_aspek = '" & MySqlHelper.EscapeString(cb1.Text) & "', pri_krit_urai = '" & MySqlHelper.EscapeString(txt4.Text) & "', pri_krit_angka = " & NilaiAngka(txt2.Text) & _
            ", pri_krit_sebutan = '" & MySqlHelper.EscapeString(txt3.Text) & "' WHERE pri_id = " & Int(txt0.Text)
        End If
        ' After writing, the grid is reloaded and the totals are recomputed so skp_tabskp matches
        ' the saved scores.
        Eksekusi(myQ)
        LoadData()
        HitungPrilaku()
    End Sub
    ''' <summary>
    ''' Parses with the current culture, which the Load handler sets to en-US, and prints with the
    ''' invariant culture. For example, "7.5" becomes "7.5" in the SQL regardless of the system
    ''' locale.
    ''' </summary>
    Private Function NilaiAngka(ByVal s As String) As String
        Return CDbl(s).ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function
    ''' <summary>
    ''' Averages the first x scores (6 for Struktural staff, 5 otherwise) and writes the per-aspect
    ''' scores, the total, the average and 40% of the average to the employee's skp_tabskp row. If
    ''' there are fewer rows than x, the row access throws and the catch clears both result boxes.
    ''' </summary>
    Private Sub HitungPrilaku()
        Dim dt As New DataTable
        Dim i, x As Integer
        Dim myTot As Double = 0
        Dim qUser As String = "SELECT pri_id as a,pri_tab_id as b,pri_krit_id as c,pri_krit_aspek as d,pri_krit_urai as e,pri_krit_angka as f,pri_krit_sebutan as g " & _
        "FROM skp_prilaku " & _
        "WHERE pri_tab_id = " & Pegawai(1) & " ORDER BY pri_krit_id"
        Dim idx, ind, iok, ikom, idis, ikjs, j As Double
        Try
            If Pegawai(2) = "Struktural" Then : x = 6 : Else : x = 5 : End If
            dt = New DataTable
            SetTabelPG(dt, qUser)
            For i = 1 To x
                myTot = myTot + Desimal(dt.Rows(i - 1).Item("f"))
                ' The first character of pri_krit_id is the aspect number. The txt2 handler builds
                ' that character as cb1.SelectedIndex + 1.
                Select Case Mid(dt.Rows(i - 1).Item("c"), 1, 1)
                    Case "1" : idx = Desimal(dt.Rows(i - 1).Item("f"))
                    Case "2" : ind = Desimal(dt.Rows(i - 1).Item("f"))
                    Case "3" : iok = Desimal(dt.Rows(i - 1).Item("f"))
                    Case "4" : ikom = Desimal(dt.Rows(i - 1).Item("f"))
                    Case "5" : idis = Desimal(dt.Rows(i - 1).Item("f"))
                    Case "6" : ikjs = Desimal(dt.Rows(i - 1).Item("f"))
                End Select
            Next : j = myTot / x : tNilai.Text = Math.Round(j, 2)
            ' Example: scores 80, 90, 70, 60 and 100 give a total of 400, an average of 400/5 =
            ' 80, and tab_npk40 = 80*40/100 = 32.
            tSebut.Text = Kriteria(Desimal(tNilai.Text))
            dt = Nothing
            Eksekusi("UPDATE skp_tabskp SET tab_op = " & NilaiAngka(idx) & ", tab_int = " & NilaiAngka(ind) & ", tab_kom = " & NilaiAngka(iok) & ", tam_dis = " & NilaiAngka(ikom) & _
            ", tab_kjs = " & NilaiAngka(idis) & ", tab_kep = " & NilaiAngka(ikjs) & ", tab_jum = " & NilaiAngka(myTot) & ", tab_nrr = " & NilaiAngka(tNilai.Text) & _
            ", tab_npk40 = " & NilaiAngka(Math.Round(Desimal(tNilai.Text) * 40 / 100, 2)) & " WHERE tab_id = " & Pegawai(1))
        Catch ex As Exception
            ' A failure here leaves the skp_tabskp row untouched and shows empty results.
            dt = Nothing : tNilai.Text = "" : tSebut.Text = ""
        End Try
    End Sub
    ''' <summary>
    ''' Columns 0–2 (a, b, c) are hidden ids. Column 4 takes the remaining width: 120+60+80 = 260
    ''' for the fixed columns plus a 40-pixel margin, which gives the 300 subtracted.
    ''' </summary>
    Private Sub MyHeader(ByVal myGrd As DataGridView)
        With myGrd
            .Columns(0).Visible = False
            .Columns(1).Visible = False
            .Columns(2).Visible = False
            .Columns(3).Width = 120
            .Columns(5).Width = 60
            .Columns(6).Width = 80
            .Columns(4).Width = .Width - 300
            .Columns(3).HeaderText = "ASPEK"
            .Columns(4).HeaderText = "URAIAN"
            .Columns(5).HeaderText = "NILAI"
            .Columns(6).HeaderText = "KRITERIA"
            GridColor(myGrd, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
        End With
    End Sub


    Private Sub frmPrilaku_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Fixing the culture makes CDbl and IsNumeric accept a dot as the decimal separator.
        Application.CurrentCulture = New System.Globalization.CultureInfo("EN-US")
        myT = New TextBox() {txt0, txt1, txt2, txt3, txt4}
        SetBtnPBB(True) : LockTxtPBB(True) : LoadData()
        If Pegawai(2) = "Struktural" Then
            ' An incomplete criteria set is wiped and reseeded with one row per aspect, so
            ' HitungPrilaku always finds 6 or 5 rows.
            If tKriteria.Rows.Count < 6 Then
                Eksekusi("DELETE FROM skp_prilaku WHERE pri_tab_id = " & Pegawai(1))
                For i = 1 To 6
                    ' Seeded ids are the aspect number followed by "5" ("15", "25", …), the aspect
                    ' name comes from cb1's item list in order, and each score starts at 0.
                    myQ = "INSERT INTO skp_prilaku(pri_tab_id,pri_krit_id,pri_krit_aspek,pri_krit_urai,pri_krit_angka,pri_krit_sebutan) " & _
                    "VALUES(" & Pegawai(1) & ",'" & i.ToString & "5','" & cb1.Items(i - 1).ToString & "','" & txt4.Text & "',0,'')"
                    Eksekusi(myQ)
                Next
            End If
        Else
            If tKriteria.Rows.Count < 5 Then
                Eksekusi("DELETE FROM skp_prilaku WHERE pri_tab_id = " & Pegawai(1))
                For i = 1 To 5
                    myQ = "INSERT INTO skp_prilaku(pri_tab_id,pri_krit_id,pri_krit_aspek,pri_krit_urai,pri_krit_angka,pri_krit_sebutan) " & _
                    "VALUES(" & Pegawai(1) & ",'" & i.ToString & "5','" & cb1.Items(i - 1).ToString & "','" & txt4.Text & "',0,'')"
                    Eksekusi(myQ)
                Next
            End If
        End If
        LoadData()
        If tNilai.Text <> "" Then tSebut.Text = Kriteria(Int(tNilai.Text)) Else tSebut.Text = ""
        ' Selects the first visible column of the first row and copies that row into the edit
        ' boxes.
        grdUser.CurrentCell = grdUser(3, 0) : FillText()
    End Sub

    ''' <summary>
    ''' Add: clears the boxes and starts insert mode, with focus on the aspect combo because txt2
    ''' refuses input until an aspect is chosen.
    ''' </summary>
    Private Sub BtPBB1_Click(sender As System.Object, e As System.EventArgs) Handles BtPBB1.Click
        SetBtnPBB(False) : LockTxtPBB(False) : Kosong() : Stat = 1 : cb1.Focus()
    End Sub

    ''' <summary>
    ''' Edit keeps the loaded values and only unlocks the score box. The update targets pri_id in
    ''' txt0.
    ''' </summary>
    Private Sub BtPBB2_Click(sender As System.Object, e As System.EventArgs) Handles BtPBB2.Click
        SetBtnPBB(False) : LockTxtPBB(False) : Stat = 2 : txt2.Focus()
    End Sub

    Private Sub BtPBB3_Click(sender As System.Object, e As System.EventArgs) Handles BtPBB3.Click
        ' The score must be numeric before saving. Otherwise focus returns to the score box and
        ' edit mode stays on.
        If IsNumeric(myT(2).Text) Then
            Simpan() : Stat = 0 : LoadData() : SetBtnPBB(True) : LockTxtPBB(True)
        Else : MsgBox("Nilai salah !") : myT(2).Focus()
        End If
    End Sub

    ''' <summary>
    ''' Cancel only restores the button and lock state. The boxes keep any typed values until the
    ''' next FillText.
    ''' </summary>
    Private Sub BtPBB4_Click(sender As System.Object, e As System.EventArgs) Handles BtPBB4.Click
        SetBtnPBB(True) : LockTxtPBB(True)
    End Sub


    Private Sub BtPBB5_Click(sender As System.Object, e As System.EventArgs) Handles BtPBB5.Click
        ' Val yields 0 for a non-numeric id. The grid is reloaded whether or not the user
        ' confirms.
        If MsgBox("Yakin anda akan menghapus data ini ?", vbQuestion + vbYesNo) = vbYes Then
            Eksekusi("delete from skp_prilaku where pri_id = " & Val(myT(0).Text))
        End If
        LoadData()
    End Sub

    ''' <summary>
    ''' Copies the current grid row into the edit boxes, but only in browse mode (BtPBB1 enabled),
    ''' so a pending edit is not overwritten. Any error, such as no current row, is ignored.
    ''' </summary>
    Private Sub FillText()
        Try
            Dim a As Integer = grdUser.CurrentRow.Index
            If BtPBB1.Enabled = True Then
                With grdUser
                    If .Rows.Count Then
                        myT(0).Text = .Item("a", a).Value
                        myT(1).Text = .Item("c", a).Value
                        cb1.Text = .Item("d", a).Value
                        myT(4).Text = .Item("e", a).Value
                        ' Assigning the score raises txt2_TextChanged, which recomputes txt1, txt3
                        ' and txt4. The next line then restores txt3 from the grid.
                        myT(2).Text = .Item("f", a).Value
                        myT(3).Text = .Item("g", a).Value
                    End If
                End With
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub txt2_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt2.TextChanged
        ' An aspect must be chosen first because its index forms the leading digit of the
        ' criterion id.
        If cb1.Text = "" Then
            MsgBox("Tentukan Kriteria Penilaian terlebih dahulu !", vbInformation)
            txt2.Text = "" : txt1.Text = "" : Exit Sub
        End If
        If IsNumeric(txt2.Text) Then
            ' Concatenates the aspect number with the NilKriteria result. For example, aspect
            ' index 2 gives a leading "3". The result then feeds Uraian for the description.
            txt1.Text = cb1.SelectedIndex + 1 & NilKriteria(Int(txt2.Text))
            txt3.Text = Kriteria(Int(txt2.Text))
            txt4.Text = Uraian(txt1.Text)
        Else : MsgBox("Nilai harus numeric 1 - 100", vbInformation) : txt1.Text = ""
        End If
    End Sub

    Private Sub PicX_Click(sender As Object, e As EventArgs) Handles PicX.Click
        ' The parent form is re-enabled after this one closes, so it was presumably disabled while
        ' this form was open.
        Me.Close() : frm71_SKPPenilaian.Enabled = True : frm71_SKPPenilaian.Focus()

    End Sub

    Private Sub grdUser_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdUser.CellContentClick
        FillText()
    End Sub

    Private Sub Panel3_Resize(sender As Object, e As EventArgs) Handles Panel3.Resize
        SetGridPos(Panel3, grdUser)
    End Sub
End Class
