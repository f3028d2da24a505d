''' <summary>
''' The teaching curriculum that frm65_FormasiGuru counts with: the subjects of the primary
''' schools (kursd: id, name, hours) and of the junior high schools (kursmp: id, name and the
''' weekly hours of grades 7, 8 and 9). cmbJenjang switches between the two tables.
''' </summary>
Public Class frm63_Kurikulum
    Dim tKur As DataTable
    Dim bsKur As BindingSource
    Dim statKur As Integer
    Private RM As System.Resources.ResourceManager
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or &H200
            Return cp
        End Get
    End Property
    Private m_OldX As Integer
    Private m_OldY As Integer
    Private m_MousePressed As Boolean
    Private m_WindowState As FormWindowState = FormWindowState.Normal
    Private Sub pTop_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        Dim ptCurrent As Point = Me.PointToScreen(e.Location)
        Me.m_OldX = ptCurrent.X
        Me.m_OldY = ptCurrent.Y
        Me.m_MousePressed = True
    End Sub
    ''' <summary>
    ''' The form moves by the pointer's screen movement since the last event, and the stored point
    ''' is then updated; for example, going from 300,200 to 310,195 moves the form 10 right and 5
    ''' up.
    ''' </summary>
    Private Sub pTop_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        If Me.m_MousePressed AndAlso m_WindowState <> FormWindowState.Maximized Then
            Dim ptCurrent As Point = Me.PointToScreen(e.Location)
            Me.Location = New Point(Me.Location.X + (ptCurrent.X - Me.m_OldX), Me.Location.Y + (ptCurrent.Y - Me.m_OldY))
            Me.m_OldX = ptCurrent.X
            Me.m_OldY = ptCurrent.Y
        End If
    End Sub
    Private Sub ptop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        Me.m_MousePressed = False
    End Sub
    Private Sub PicX_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicX.MouseDown
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        ' The previous arrow image is disposed before it is replaced, so moving the pointer back
        ' and forth does not pile up undisposed bitmaps.
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowBlack")
    End Sub
    Private Sub PicX_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowGray")
    End Sub
    Private Sub PicX_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowWhite")
    End Sub
    ''' <summary>
    ''' frm60_Sirepa is shown and enabled before this form closes, so control goes back to it. It
    ''' then takes focus.
    ''' </summary>
    Private Sub PicX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.Click
        frm60_Sirepa.Visible = True
        frm60_Sirepa.Enabled = True
        Me.Close()
        frm60_Sirepa.Focus()
    End Sub

    ''' <summary>
    ''' Any index other than 1 counts as primary schools, including -1 when nothing is selected.
    ''' Index 0 gives True and index 1 gives False.
    ''' </summary>
    Private Function SD() As Boolean
        Return cmbJenjang.SelectedIndex <> 1
    End Function

    ''' <summary>
    ''' Loads the chosen level's subjects. Both queries alias their columns a to e, so the bindings
    ''' stay the same; kursd has no e and its hours sit in c.
    ''' </summary>
    Private Sub LoadKur()
        ' A new table is made on each load, so the two levels never share columns. Calling LoadKur
        ' after switching levels rebuilds the grid and the bindings from scratch.
        tKur = New DataTable
        If SD() Then
            SetTabelPG(tKur, "SELECT sd_idmapel as a,sd_mapel as b,sd_kur as c FROM kursd ORDER BY sd_idmapel")
        Else
            SetTabelPG(tKur, "SELECT smp_idmapel as a,smp_mapel as b,smp_1 as c,smp_2 as d,smp_3 as e FROM kursmp ORDER BY smp_idmapel")
        End If
        bsKur = New BindingSource
        ' The old bindings are dropped and the boxes emptied. In primary mode txt3 and txt4 get no
        ' new binding, so they would otherwise keep junior high values.
        For Each t As TextBox In {txt0, txt1, txt2, txt3, txt4}
            t.DataBindings.Clear()
            t.Text = ""
        Next
        ' When the query gave the table no columns, the grid is emptied and SetHeader is skipped.
        ' The text boxes stay unbound and blank.
        If tKur.Columns.Count = 0 Then
            grd.DataSource = Nothing
            Exit Sub
        End If
        bsKur.DataSource = tKur
        grd.DataSource = bsKur
        txt0.DataBindings.Add(New Binding("Text", bsKur, "a", True))
        txt1.DataBindings.Add(New Binding("Text", bsKur, "b", True))
        txt2.DataBindings.Add(New Binding("Text", bsKur, "c", True))
        ' kursd has no d or e column, so these bindings are only added for junior high. Binding to
        ' a missing column would fail.
        If Not SD() Then
            txt3.DataBindings.Add(New Binding("Text", bsKur, "d", True))
            txt4.DataBindings.Add(New Binding("Text", bsKur, "e", True))
        End If
        ' SetHeader runs after the grid has its DataSource, because it sizes and titles the
        ' columns the grid generated from a to e.
        SetHeader()
    End Sub
    Private Sub SetHeader()
        lbl3.Visible = Not SD()
        lbl4.Visible = Not SD()
        txt3.Visible = Not SD()
        txt4.Visible = Not SD()
        If SD() Then
            lbl2.Text = "Jam"
        Else
            lbl2.Text = "Kelas 7"
        End If
        ' The labels and boxes above are set even when the grid has no columns. Only the column
        ' formatting is skipped.
        If grd.ColumnCount = 0 Then Exit Sub
        With grd
            .Columns(0).Width = 100
            .Columns(1).Width = 400
            .Columns(0).HeaderText = "KODE"
            .Columns(1).HeaderText = "MATA PELAJARAN"
            If SD() Then
                .Columns(2).HeaderText = "JAM"
            Else
                .Columns(2).HeaderText = "KELAS 7"
                .Columns(3).HeaderText = "KELAS 8"
                .Columns(4).HeaderText = "KELAS 9"
            End If
            ' The hour columns start at index 2. Primary schools format one column (2), and junior
            ' high formats three (2, 3 and 4).
            For i As Integer = 2 To .ColumnCount - 1
                .Columns(i).Width = 90
                .Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            Next
        End With
        GridColor(grd, Color.DarkSlateGray, Color.FromArgb(236, 255, 255), Color.DarkSlateGray)
    End Sub
    ''' <summary>
    ''' True means browse mode: the list and the level switch are usable and the fields are
    ''' read-only. The subject id can only be typed when adding.
    ''' </summary>
    Private Sub SetText(ByVal stat As Boolean)
        ' The id box is writable only when stat is False and statKur is 1. In add mode this gives
        ' Not (True And True) = False. In edit mode, statKur 2 gives Not (True And False) = True,
        ' so the key cannot change. Callers must set statKur before calling this.
        txt0.ReadOnly = Not (Not stat And statKur = 1)
        txt1.ReadOnly = stat : txt2.ReadOnly = stat : txt3.ReadOnly = stat : txt4.ReadOnly = stat
        btnTambah.Enabled = stat : btnUbah.Enabled = stat : btnHapus.Enabled = stat
        btnSimpan.Enabled = Not stat : btnBatal.Enabled = Not stat
        ' The grid and the level switch are locked while editing. This keeps the bound row and
        ' SD() the same from the start of the edit until the save.
        cmbJenjang.Enabled = stat : grd.Enabled = stat
    End Sub
    Private Sub frm63_Kurikulum_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        statKur = 0
        ' Changing the index raises SelectedIndexChanged, which loads the primary list.
        cmbJenjang.SelectedIndex = 0
        SetText(True)
    End Sub
    Private Sub frm63_Kurikulum_Disposed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Disposed
        tKur = Nothing : bsKur = Nothing
    End Sub
    Private Sub cmbJenjang_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbJenjang.SelectedIndexChanged
        LoadKur()
    End Sub
    Private Sub pGRD_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles pGRD.Resize
        SetGridPos(pGRD, grd)
    End Sub
    Private Sub btnTambah_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTambah.Click
        statKur = 1
        ' The bindings are cleared before the boxes are blanked. Otherwise, typing the new subject
        ' would write into the row currently shown in tKur.
        For Each t As TextBox In {txt0, txt1, txt2, txt3, txt4}
            t.DataBindings.Clear()
            t.Text = ""
        Next
        SetText(False)
        txt0.Focus()
    End Sub
    Private Sub btnUbah_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUbah.Click
        ' An empty id means no row is bound, as when the table is empty or a load failed.
        If txt0.Text = "" Then
            MsgBox("Data belum ada", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' statKur is set before SetText, because SetText reads it to decide whether txt0 is
        ' writable.
        statKur = 2
        SetText(False)
        txt1.Focus()
    End Sub
    Private Sub btnSimpan_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSimpan.Click
        ' Only the id and the name are checked here. The hour boxes go to Desimal as typed.
        If txt0.Text = "" Or txt1.Text = "" Then
            MsgBox("Kode dan mata pelajaran tidak boleh kosong !", MsgBoxStyle.Information)
            Exit Sub
        End If
        Try
            If SD() Then
                If statKur = 1 Then
                    Eksekusi("INSERT INTO kursd (sd_idmapel,sd_mapel,sd_kur) VALUES (@p0,@p1,@p2)", txt0.Text, txt1.Text, Desimal(txt2.Text))
                Else
                    ' The key comes from txt0, which is read-only in edit mode, so the WHERE
                    ' clause matches the row that was opened.
                    Eksekusi("UPDATE kursd SET sd_mapel = @p1, sd_kur = @p2 WHERE sd_idmapel = @p0", txt0.Text, txt1.Text, Desimal(txt2.Text))
                End If
            Else
                If statKur = 1 Then
                    Eksekusi("INSERT INTO kursmp (smp_idmapel,smp_mapel,smp_1,smp_2,smp_3) VALUES (@p0,@p1,@p2,@p3,@p4)", txt0.Text, txt1.Text, Desimal(txt2.Text), Desimal(txt3.Text), Desimal(txt4.Text))
                Else
                    Eksekusi("UPDATE kursmp SET smp_mapel = @p1, smp_1 = @p2, smp_2 = @p3, smp_3 = @p4 WHERE smp_idmapel = @p0", txt0.Text, txt1.Text, Desimal(txt2.Text), Desimal(txt3.Text), Desimal(txt4.Text))
                End If
            End If
            MsgBox("Data berhasil disimpan!!!", MsgBoxStyle.Information, "BERHASIL")
        Catch ex As Exception
            MsgBox("Tidak dapat disimpan, ada kesalahan entry !", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "GAGAL !")
            ' On failure the form stays in edit mode with the typed values kept, so the entry can
            ' be corrected and saved again.
            Exit Sub
        End Try
        ' statKur is reset before the reload and before SetText(True), so txt0 becomes read-only
        ' again.
        statKur = 0
        LoadKur()
        SetText(True)
    End Sub
    Private Sub btnBatal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBatal.Click
        ' Reloading discards the typed values. After an add, it also restores the bindings that
        ' btnTambah cleared.
        statKur = 0
        LoadKur()
        SetText(True)
    End Sub
    Private Sub btnHapus_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnHapus.Click
        ' The list is reloaded after the confirmed delete even if the delete failed.
        If txt0.Text = "" Then Exit Sub
        If MsgBox("Yakin anda akan menghapus " & txt1.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                If SD() Then
                    Eksekusi("DELETE FROM kursd WHERE sd_idmapel = @p0", txt0.Text)
                Else
                    Eksekusi("DELETE FROM kursmp WHERE smp_idmapel = @p0", txt0.Text)
                End If
            Catch ex As Exception
                MsgBox("Data tidak dapat dihapus !", MsgBoxStyle.Critical)
            End Try
            LoadKur()
        End If
    End Sub
    ''' <summary>
    ''' The hour fields take digits only; Enter moves on to the next field.
    ''' </summary>
    Private Sub txt2_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txt2.KeyPress, txt3.KeyPress, txt4.KeyPress
        ' Enter is sent on as a Tab. Because Enter is a control character, the check below does
        ' not block it. Backspace passes the check too, while a decimal point or a minus sign is
        ' rejected.
        If Asc(e.KeyChar) = 13 Then SendKeys.Send("{TAB}")
        If Not (Char.IsNumber(e.KeyChar) Or Char.IsControl(e.KeyChar)) Then e.Handled = True
    End Sub
End Class
