' Shows and edits job formation records by joining refformasi with refunkerdetil, optionally
' filtered by a unit-code prefix. The rows appear in a grid, and the current row is bound to an
' array of text boxes. Load must run before any query, because LoadFormasi and OffBind index the
' tx array that Load fills. Saving writes class and formasi for the bound id, then reloads and
' tries to restore the grid position; cancelling reloads the same way. The top panel drags the
' window, and the close picture swaps images on hover and returns to frm60_Sirepa.
Imports MySql.Data.MySqlClient
Public Class frm61_Formasi
    Dim tFor As DataTable
    Dim sFor As BindingSource
    ''' <summary>
    ''' tx has nine slots (0 to 8): slots 0 to 7 bind to the query aliases a to h, and slot 8 is
    ''' filled only by txt4_TextChanged. Pos carries the BindingSource position across a reload.
    ''' </summary>
    Dim tx(8) As TextBox, Pos As Integer = 0
    Dim RM As Resources.ResourceManager
    Private m_WindowState As FormWindowState = FormWindowState.Normal
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' Adding CS_DBLCLKS to the class style makes the window receive double-click messages.
            Const CS_DBLCLKS As Integer = &H200
            Dim cp As CreateParams
            cp = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or CS_DBLCLKS
            Return cp
        End Get
    End Property
    Private m_OldX As Integer
    Private m_OldY As Integer
    Private m_MousePressed As Boolean 'Keeps track of if the mouse is pressed.

    ''' <summary>
    ''' Screen coordinates are stored so MouseMove can move the form by the distance moved since the
    ''' last event.
    ''' </summary>
    Private Sub pTop_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles pTop.MouseDown
        Dim p As Point = Me.PointToScreen(e.Location)
        m_OldX = p.X
        m_OldY = p.Y
        m_MousePressed = True
    End Sub
    Private Sub pTop_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles pTop.MouseMove
        If m_MousePressed AndAlso m_WindowState <> FormWindowState.Maximized Then
            Dim p As Point = Me.PointToScreen(e.Location)
            ' For example, if the last X was 100 and the pointer is now at 105, the form moves 5
            ' pixels right and 105 becomes the new baseline.
            Me.Location = New Point((Me.Location.X + (p.X - m_OldX)), (Me.Location.Y + (p.Y - m_OldY)))
            m_OldX = p.X
            m_OldY = p.Y
        End If
    End Sub
    Private Sub ptop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub
    Private Sub PicX_MouseDown(sender As Object, e As MouseEventArgs) Handles PicX.MouseDown
        ' Each hover event disposes the current picture before loading a fresh one from the
        ' resources.
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If Me.PicX.Image IsNot Nothing Then Me.PicX.Image.Dispose()
        Me.PicX.Image = CType(RM.GetObject("LeftArrowBlack"), Image)
    End Sub

    Private Sub PicX_MouseMove(sender As Object, e As EventArgs) Handles PicX.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If Me.PicX.Image IsNot Nothing Then Me.PicX.Image.Dispose()
        Me.PicX.Image = CType(RM.GetObject("LeftArrowGray"), Image)
    End Sub

    Private Sub PicX_MouseLeave(sender As Object, e As EventArgs) Handles PicX.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If Me.PicX.Image IsNot Nothing Then Me.PicX.Image.Dispose()
        Me.PicX.Image = CType(RM.GetObject("LeftArrowWhite"), Image)
    End Sub
    Private Sub PicX_Click(sender As Object, e As EventArgs) Handles PicX.Click
        ' frm60_Sirepa is made visible and enabled again before this form closes, so focus can
        ' return to it.
        frm60_Sirepa.Visible = True
        frm60_Sirepa.Enabled = True
        Me.Close()
        frm60_Sirepa.Focus()
    End Sub
    Private Sub Simpan(xid As Integer)
        Dim xSimpan As String
        ' The class and formasi text passes through Desimal, and the row is chosen by the id bound
        ' in tx(0).
        xSimpan = "UPDATE refformasi SET class = " & Desimal(txt5.Text) & ", formasi = " _
                  & Desimal(txt7.Text) & " WHERE id = " & xid

        ' The position is saved first because LoadFormasi builds a new BindingSource, which starts
        ' at the first row.
        Pos = sFor.Position
        Eksekusi(xSimpan)
        MsgBox("Data berhasil disimpan!", MsgBoxStyle.Information, "BERHASIL")
        LoadFormasi(txtUnor.Text)
        ' Any error from restoring the position is ignored.
        Try
            sFor.Position = Pos
        Catch ex As Exception

        End Try
    End Sub
    Private Sub LoadFormasi(ByVal xUnor As String)
        Dim xQ As String

        ' An empty unit means no filter; otherwise it becomes a prefix match, so "12" yields
        ' unitor LIKE '12%', with quotes escaped.
        If xUnor <> "" Then
            xUnor = "AND unitor LIKE '" & MySqlHelper.EscapeString(xUnor) & "%'"
        End If

        ' The aliases a to h are what the bindings and SetHead's column indexes rely on. Rows
        ' whose jnsjab is '-' are excluded, and rows are ordered by unit, then job type, then
        ' class descending.
        xQ = "SELECT id as a,kdjab as b,unitor as c,nminsduk as d,jnsjab as e,class as f,nmjab as g,formasi h " _
            & "FROM refformasi,refunkerdetil " _
            & "WHERE unitor=kdunker AND jnsjab !='-' " _
            & xUnor _
            & " ORDER BY unitor,jnsjab,class desc"
        tFor = New DataTable
        SetTabelPG(tFor, xQ)

        ' The grid and bindings are cleared before the row check, so an empty result leaves a
        ' blank form.
        DGV.DataSource = Nothing
        OffBind()
        ' On an empty result sFor is not replaced, so it still points at the previous source.
        If tFor.Rows.Count = 0 Then Exit Sub
        sFor = New BindingSource
        sFor.DataSource = tFor

        DGV.DataSource = sFor
        tx(0).DataBindings.Add(New Binding("Text", sFor, "a", True))
        tx(1).DataBindings.Add(New Binding("Text", sFor, "b", True))
        tx(2).DataBindings.Add(New Binding("Text", sFor, "c", True))
        tx(3).DataBindings.Add(New Binding("Text", sFor, "d", True))
        tx(4).DataBindings.Add(New Binding("Text", sFor, "e", True))
        tx(5).DataBindings.Add(New Binding("Text", sFor, "f", True))
        tx(6).DataBindings.Add(New Binding("Text", sFor, "g", True))
        tx(7).DataBindings.Add(New Binding("Text", sFor, "h", True))

        SetHead()
    End Sub

    ''' <summary>
    ''' All nine boxes are cleared, including tx(8), which has no binding but shows the label
    ''' derived from txt4.
    ''' </summary>
    Private Sub OffBind()
        For iH = 0 To 8
            tx(iH).DataBindings.Clear()
            tx(iH).Text = ""
        Next
    End Sub

    ''' <summary>
    ''' Column indexes follow the query aliases: 3 is the unit name, 5 the class, 6 the job name and
    ''' 7 the formasi. Column 6 takes the remaining width: with 250, 60 and 60 used, subtracting 430
    ''' leaves a 60-pixel margin.
    ''' </summary>
    Private Sub SetHead()
        With DGV
            .Columns(0).Visible = False
            .Columns(1).Visible = False
            .Columns(2).Visible = False
            .Columns(3).Width = 250
            .Columns(4).Visible = False
            .Columns(5).Width = 60
            .Columns(7).Width = 60
            .Columns(6).Width = .Width - 430

            .Columns(3).HeaderText = "UNIT KERJA"
            .Columns(5).HeaderText = "KELAS JABATAN"
            .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(6).HeaderText = "NAMA JABATAN"
            .Columns(7).HeaderText = "FORMASI"
            .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        End With
        GridColor(DGV, Color.DarkSlateGray, Color.FromArgb(236, 255, 255), Color.DarkSlateGray)

    End Sub

    Private Sub frm61_Formasi_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        tFor = Nothing
        sFor = Nothing
    End Sub

    Private Sub frm61_Formasi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' tx starts as nine Nothing entries, so this assignment must happen before any load.
        tx = {txt0, txt1, txt2, txt3, txt4, txt5, txt6, txt7, txt8}
    End Sub
    Private Sub pDGV_Resize(sender As Object, e As EventArgs) Handles pDGV.Resize
        SetGridPos(pDGV, DGV)
        Try
            ' The Try covers resizes that happen before the grid has columns.
            DGV.Columns(6).Width = DGV.Width - 430
        Catch ex As Exception
        End Try
    End Sub
    Private Sub txt4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt4.TextChanged
        ' The job-type code is turned into a label in txt8; any code not listed leaves txt8
        ' unchanged.
        Select Case txt4.Text
            Case "1"
                txt8.Text = "Struktural"
            Case "2"
                txt8.Text = "Fungsional"
            Case "3"
                txt8.Text = "Pelaksana"
            Case "4"
                txt8.Text = "Tugas Tambahan"
            Case "5"
                txt8.Text = "Guru"
            Case ""
                txt8.Text = ""
        End Select
    End Sub

    Private Sub btnS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnS.Click
        ' Cari and Jendela are set before frmBantu is shown, and this form hides while frmBantu is
        ' open.
        Cari = "02"
        Jendela = "formasi"
        frmBantu.Show()
        Me.Visible = False
        frmBantu.Focus()
    End Sub

    Private Sub btnTampilkan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTampilkan.Click
        ' With no unit chosen, Yes sends the user to btnS without loading, and No loads every
        ' unit.
        If txtUnor.Text = "" Then
            If MsgBox("Anda akan menampilkan pengaturan formasi per-unit kerja, " & vbCrLf &
                      "Klik Yes untuk memilih unit kerja, klik No untuk menampilkan semua",
                      vbYesNo + vbQuestion, "PILIH UNIT KERJA") = vbYes Then
                btnS.Focus()
                Exit Sub
            Else
                LoadFormasi(txtUnor.Text)
                Exit Sub
            End If
        End If
        LoadFormasi(txtUnor.Text)
    End Sub

    Private Sub txt5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt5.KeyPress
        ' Only numeric characters and control keys such as Backspace get through.
        If Not Char.IsNumber(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txt7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt7.KeyPress
        If Not Char.IsNumber(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub btnSimpan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSimpan.Click
        ' And evaluates both sides. The id is converted with CInt from the bound text.
        If DGV.Rows.Count <> 0 And tx(0).Text <> "" Then
            Simpan(CInt(tx(0).Text))
        Else
            MsgBox("Tidak ada Data yang dipilih", MsgBoxStyle.Information, "GAGAL")
        End If
    End Sub

    Private Sub btnBatal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBatal.Click
        ' Reloading replaces the table, which discards edits not yet saved, and the previous row
        ' position is then restored.
        If DGV.Rows.Count <> 0 Then
            Pos = sFor.Position
            LoadFormasi(txtUnor.Text)
            Try
                sFor.Position = Pos
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub PicX_MouseMove(sender As Object, e As MouseEventArgs) Handles PicX.MouseMove

    End Sub
End Class
