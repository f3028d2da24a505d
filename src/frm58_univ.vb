''' <summary>
''' Shows universities with their group names in a grid, lets the user add, edit and delete them
''' through text fields and a group combo, and lets the user drag the window by its top panel. Load
''' fills the combo from univ_kel, then LoadData reads universitas joined to univ_kel into tUniv,
''' and setBinding routes it through sUniv to the grid and fields, so moving in the grid moves the
''' fields. Add and edit switch to edit mode through SetBtn and Kunci, with xAdd telling save
''' whether to build an INSERT or an UPDATE. Save and delete reload the table afterwards.
''' </summary>
Public Class frm58_univ
    Dim tUniv As DataTable
    Dim sUniv As BindingSource
    Dim Pos0 As Integer = 0
    Dim xAdd As Boolean = False
    Dim RM As Resources.ResourceManager
    Private m_WindowState As FormWindowState = FormWindowState.Normal 'default state
    Private m_MousePressed As Boolean
    Private m_OldX As Integer
    Private m_OldY As Integer

    ' membuat form digerakkan
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            'Class Style adalah sebuah properti dari form yang berisi kekuatan.. berfungsi untuk mengubah property form tanpa harus merubah dari properties nya,
            'untuk kekuatan2nya bisa dilihat disini : http://msdn.microsoft.com/en-us/library/windows/desktop/ms632679(v=vs.85).aspx
            Dim p As CreateParams = MyBase.CreateParams
            ' The extra bit is ORed onto the base class style rather than assigned, so the styles
            ' the base form already sets are kept.
            p.ClassStyle = p.ClassStyle Or 512
            Return p
        End Get
    End Property
    Private Sub pTop_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        ' The press point is stored in screen coordinates, so the offsets taken while moving stay
        ' correct even though the form itself moves under the cursor.
        Dim tmpPos As Point = Me.PointToScreen(e.Location)
        m_OldX = tmpPos.X
        m_OldY = tmpPos.Y
        m_MousePressed = True

    End Sub

    Private Sub pTop_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        If m_MousePressed Then
            If m_WindowState <> FormWindowState.Maximized Then
                Dim tmpPos As Point = Me.PointToScreen(e.Location)
                ' The form shifts by how far the cursor moved since the last event; for example, a
                ' move from screen x 300 to 310 adds 10 to Location.X. The stored point is then
                ' updated so the next event measures only the new movement.
                Me.Location = New Point((Me.Location.X + (tmpPos.X - m_OldX)), (Me.Location.Y + (tmpPos.Y - m_OldY)))
                m_OldX = tmpPos.X
                m_OldY = tmpPos.Y
            End If
        End If

    End Sub

    Private Sub ptop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub
    Private Sub PicX_MouseDown(sender As Object, e As MouseEventArgs) Handles PicX.MouseDown
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        ' Each hover state loads a fresh image, so the previous one is disposed first to free its
        ' resources.
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowBlack")
    End Sub

    Private Sub PicX_MouseMove(sender As Object, e As EventArgs) Handles PicX.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowGray")
    End Sub

    Private Sub PicX_MouseLeave(sender As Object, e As EventArgs) Handles PicX.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowWhite")
    End Sub
    Private Sub PicX_Click(sender As Object, e As EventArgs) Handles PicX.Click
        frm0_menu.Visible = True
        frm0_menu.Enabled = True
        Me.Close()
        frm0_menu.Focus()
    End Sub
    Private Sub Kosong()
        ' Clears the fields; while they are bound, this can also write blanks into the current
        ' row, which the cancel button's RejectChanges undoes.
        txt0.Text = ""
        txt1.Text = ""
        txt2.Text = ""
        cmb0.Text = ""
    End Sub

    Private Sub SetBtn(ByVal Aktive As Boolean)
        btnTambah.Enabled = Aktive
        BtnUbah.Enabled = Aktive
        ' Save and cancel are only usable in the opposite mode from add, edit and delete, so one
        ' mode's buttons are always disabled.
        BtnSimpan.Enabled = Not Aktive
        BtnBatal.Enabled = Not Aktive
        btnDel.Enabled = Aktive
    End Sub

    Private Sub Kunci(ByVal Key As Boolean)
        txt0.ReadOnly = Key
        txt1.ReadOnly = Key
        txt2.ReadOnly = Key
        cmb0.Enabled = Not Key
        ' In edit mode the grid is disabled so the selected row, and with it the bound fields,
        ' cannot change mid-edit.
        DGV.Enabled = Key
    End Sub

    Private Sub LoadData()
        tUniv = New DataTable
        Dim Query As String

        ' Columns are aliased a to e; the bindings, the grid column indexes 0 to 4 and the filter
        ' all rely on these names and this order.
        Query = "SELECT y.univ_id as a, " & _
                "y.univ_name as b, y.univ_lok as c, " & _
                "y.univ_keluniv_id as d, z.keluniv_nam e " & _
                "FROM universitas y, univ_kel z WHERE y.univ_keluniv_id = z.keluniv_id " & _
                "ORDER BY univ_keluniv_id,univ_id"

        Call SetTabel(tUniv, Query, "lima")
        ' With no rows, bindings are removed and the fields blanked instead of binding to an empty
        ' table.
        If tUniv.Rows.Count = 0 Then
            sUniv = New BindingSource
            Call setBinding(False)
            Kosong()
            DGV.DataSource = Nothing
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        ' This makes the LIKE filter typed in txt3 match case-sensitively.
        tUniv.CaseSensitive = True

        sUniv = New BindingSource

        Call setBinding(True)
        Me.Cursor = Cursors.Default
        lblHeader.Text = "Jumlah Sekolah : " & DGV.RowCount
    End Sub
    Private Sub setBinding(ByVal Nyambung As Boolean)
        ' Old bindings are cleared first, because LoadData runs again after every save and delete,
        ' and adding a second binding to the same property throws.
        txt0.DataBindings.Clear()
        txt1.DataBindings.Clear()
        txt2.DataBindings.Clear()
        cmb0.DataBindings.Clear()
        sUniv.DataSource = Nothing
        If Nyambung = True Then
            sUniv.DataSource = tUniv
            DGV.DataSource = sUniv
            SetGrdUser()
            ' Each field follows sUniv's current row; txt0 carries univ_id, which the update and
            ' delete queries use.
            txt0.DataBindings.Add(New Binding("Text", sUniv, "a", True))
            txt1.DataBindings.Add(New Binding("Text", sUniv, "b", True))
            txt2.DataBindings.Add(New Binding("Text", sUniv, "c", True))
            ' The combo is bound through its Text to the group name, while save reads
            ' SelectedValue, the group id taken from the combo's own list.
            cmb0.DataBindings.Add(New Binding("Text", sUniv, "e", True))
        End If
    End Sub


    Private Sub SetGrdUser()
        With DGV
            If .RowCount = 0 Then Exit Sub
            .Columns(0).Visible = False
            .Columns(1).Width = 500
            .Columns(2).Width = 120
            .Columns(3).Visible = False
            .Columns(4).Visible = False
            .Columns(1).HeaderText = "NAMA SEKOLAH"
            .Columns(2).HeaderText = "LOKASI / KOTA"
            For x As Int32 = 0 To .RowCount - 1
                ' Rows alternate shades: index 0 gives (x + 1) = 1, which is odd, so it gets the
                ' 240 shade; index 1 gets the 220 shade.
                If (x + 1) Mod 2 = 0 Then
                    .Rows(x).DefaultCellStyle.BackColor = Color.FromArgb(220, 220, 255)
                Else
                    .Rows(x).DefaultCellStyle.BackColor = Color.FromArgb(240, 240, 255)
                End If
            Next
        End With
    End Sub

    Private Sub btnTambah_Click(sender As Object, e As EventArgs) Handles btnTambah.Click
        SetBtn(False)
        Kunci(False)
        Kosong()
        txt1.Focus()
        xAdd = True
    End Sub

    Private Sub BtnUbah_Click(sender As Object, e As EventArgs) Handles BtnUbah.Click
        SetBtn(False)
        Kunci(False)
        xAdd = False
    End Sub

    Private Sub BtnSimpan_Click(sender As Object, e As EventArgs) Handles BtnSimpan.Click
        Dim Query As String = ""
        ' Backslashes are doubled, then single quotes are doubled, so a name such as O'Hara
        ' becomes O''Hara inside the quoted SQL literal.
        Dim sNama As String = txt1.Text.Replace("\", "\\").Replace("'", "''")
        Dim sLok As String = txt2.Text.Replace("\", "\\").Replace("'", "''")
        Dim sKel As String = Convert.ToString(cmb0.SelectedValue).Replace("\", "\\").Replace("'", "''")
        Dim sId As String = txt0.Text.Replace("\", "\\").Replace("'", "''")

        If xAdd = True Then
            If DGV.RowCount <> 0 Then
                ' For an insert, the old row count is kept as the target position; with 5 rows,
                ' Pos0 becomes 5, the sixth row's index after the reload.
                Pos0 = DGV.RowCount
            Else
                Pos0 = 0
            End If

            ' univ_id is not supplied in the insert.
            Query = "INSERT INTO universitas(univ_name,univ_lok,univ_keluniv_id) VALUES('" & sNama & "','" & sLok & "','" & sKel & "')"

        Else
            ' For an update, the current position is kept so the same row can be reselected after
            ' the reload.
            Pos0 = sUniv.Position
            Query = "UPDATE universitas SET univ_name = '" & sNama & "', univ_lok = '" & sLok & "', univ_keluniv_id = '" & sKel & "' WHERE univ_id = '" & sId & "'"
        End If
        Call Eksekusi(Query)

        SetBtn(True)
        Kunci(True)
        xAdd = False

        MsgBox("Data berhasil tersimpan!", MsgBoxStyle.Information, "SUKSES!!!")
        LoadData()
        Try
            ' Any exception from restoring the position is ignored, so the save still finishes.
            sUniv.Position = Pos0
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BtnBatal_Click(sender As Object, e As EventArgs) Handles BtnBatal.Click
        ' Undoes any edits the bindings pushed into tUniv's rows during the add or edit.
        tUniv.RejectChanges()
        SetBtn(True)
        Kunci(True)
        xAdd = False
    End Sub

    Private Sub btnDel_Click(sender As Object, e As EventArgs) Handles btnDel.Click
        Dim Query As String
        If MsgBox("Apakah anda akan menghapus sekolah " & txt1.Text & " ?", vbQuestion + vbYesNo) = vbYes Then
            ' Deletes by the id in txt0, the current row's univ_id, after the user confirms by
            ' name.
            Query = "DELETE FROM universitas WHERE univ_id = '" & txt0.Text.Replace("\", "\\").Replace("'", "''") & "'"
            Eksekusi(Query)
            LoadData()
        End If
    End Sub

    Private Sub frm58_univ_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        tUniv = Nothing
        sUniv = Nothing
    End Sub

    Private Sub frm58_univ_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim cmbData As DataTable = New DataTable
        Dim Query As String
        Query = "SELECT keluniv_id as a,keluniv_nam as b FROM univ_kel ORDER BY keluniv_id"

        Call SetTabel(cmbData, Query, "dua")
        If cmbData.Rows.Count <> 0 Then

            ' The combo gets its list before LoadData binds its Text, so the bound group name can
            ' match an item; if univ_kel is empty, the combo stays unbound.
            cmb0.DataSource = cmbData
            cmb0.ValueMember = "a"
            cmb0.DisplayMember = "b"

        End If
        LoadData()
        SetBtn(True)
        Kunci(True)
    End Sub

    Private Sub txt3_TextChanged(sender As Object, e As EventArgs) Handles txt3.TextChanged
        ' The text from LikeText is placed between % wildcards, so any name containing it matches.
        sUniv.Filter = "b LIKE '%" & LikeText(txt3.Text) & "%'"
        DGV.DataSource = sUniv
    End Sub

    Private Sub pDGV_Resize(sender As Object, e As EventArgs) Handles pDGV.Resize
        Call SetGridPos(pDGV, DGV)
    End Sub

    Private Sub pDGVjur_Resize(sender As Object, e As EventArgs) Handles pDGVjur.Resize
        Call SetGridPos(pDGVjur, DGVjur)
    End Sub


End Class
