' Lists the duties linked to the current user's position in a grid with a checkbox column, and
' inserts each checked duty as a new row in skp_kontrak for frm70_SKP. On load, SetTugas picks a
' query by MySelf(2), fills Tbantu, binds it to the grid through Sourc, and TitleTgs then adds the
' checkbox column named chk. The checkbox column is not part of the DataTable, so SimpanTanda and
' PulihkanTanda keep checked duty codes in Ditandai around each filter change. btn1 clears the
' filter, restores the checks, inserts the checked duties, then hands control back to frm70_SKP.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Public Class frmListTgs
    Dim query As String
    Dim Tbantu As New DataTable
    Dim Sourc As New BindingSource
    ''' <summary>
    ''' Holds the column 0 codes of checked duties, so checks hidden by the name filter survive
    ''' until btn1 is pressed.
    ''' </summary>
    Dim Ditandai As New HashSet(Of String)
    Dim RM As Resources.ResourceManager
    ''' <summary>
    ''' Dragging is skipped when this is Maximized; it starts as Normal.
    ''' </summary>
    Dim m_WindowState As FormWindowState = FormWindowState.Normal
    Dim m_MousePressed As Boolean
    Dim m_OldX As Integer
    Dim m_OldY As Integer

    ''' <summary>
    ''' The form closes in every case, but frm70_SKP is re-enabled and focused only when Jendela is
    ''' "SKPbaru".
    ''' </summary>
    Private Sub PicX_Click(sender As Object, e As EventArgs) Handles PicX.Click
        Me.Close()
        Select Case Jendela
            Case "SKPbaru"
                frm70_SKP.Enabled = True
                frm70_SKP.Focus()
        End Select
    End Sub

    Private Sub PicX_MouseDown(sender As Object, e As MouseEventArgs) Handles PicX.MouseDown
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        ' The current image is disposed before it is replaced, so each hover change does not keep
        ' the old bitmap alive.
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowBlack")
    End Sub

    Private Sub PicX_MouseEnter(sender As Object, e As EventArgs) Handles PicX.MouseEnter
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowWhite")
    End Sub

    Private Sub PicX_MouseLeave(sender As Object, e As EventArgs) Handles PicX.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowGray")
    End Sub

    ''' <summary>
    ''' Stores the press point in screen coordinates, because the form itself moves while dragging.
    ''' </summary>
    Private Sub pTop_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        Dim p As Point = Me.PointToScreen(e.Location)
        m_OldX = p.X
        m_OldY = p.Y
        m_MousePressed = True
    End Sub

    Private Sub pTop_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        If m_MousePressed Then
            If m_WindowState <> FormWindowState.Maximized Then
                Dim p As Point = Me.PointToScreen(e.Location)
                ' Moves the form by the pointer's screen delta. For example, a press at (100,200)
                ' and a move to (110,195) shift the form by +10 and -5, and the stored point then
                ' becomes (110,195).
                Me.Location = New Point(Me.Location.X + (p.X - m_OldX), Me.Location.Y + (p.Y - m_OldY))
                m_OldX = p.X
                m_OldY = p.Y
            End If
        End If
    End Sub

    Private Sub ptop_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub


#Region "PENGUKURAN DAN TUGAS POKOK"
    ''' <summary>
    ''' Column 0, the duty code, stays hidden but is still read as the row key. The checkbox is
    ''' appended after the query's three columns, and other methods find it by the name chk.
    ''' </summary>
    Private Sub TitleTgs()
        With grdTugas
            Dim chkBoxcolumn As New DataGridViewCheckBoxColumn
            With .Columns(0)
                .Visible = False
            End With
            .Columns(1).Width = 500
            .Columns(2).Width = 50

            .Columns(1).ReadOnly = True
            .Columns(2).ReadOnly = True


            .Columns(1).HeaderText = "NAMA TUGAS"
            .Columns(2).HeaderText = "AK"
            .Columns.Add(chkBoxcolumn)
            With chkBoxcolumn
                .Width = 50
                .HeaderText = "Pilih"
                .Name = "chk"
            End With
            With .Columns(1)
                .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            End With

            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            .ColumnHeadersDefaultCellStyle.ForeColor = Color.Gold
            .ColumnHeadersDefaultCellStyle.BackColor = Color.DarkRed
            .RowHeadersDefaultCellStyle.BackColor = Color.DarkOrange
        End With
    End Sub

    ''' <summary>
    ''' A query is built only for Tug "URTUG" and a known position type. Otherwise query keeps
    ''' whatever it held before.
    ''' </summary>
    Private Sub SetTugas(Tug As String)
        If Tug = "URTUG" Then
            Dim a As String = MySelf(2)
            Select Case a
                Case "Struktural"
                    query = "select a.tgs_kdtgs as a,a.tgs_nmtugas as b,a.tgs_detil as c FROM skp_tugas a, skp_reltgs b " & _
                        " WHERE b.rel_jab = '" & KodeJab(MySelf(0)) & "' AND b.rel_tgs = a.tgs_kdtgs AND b.rel_jnsjab = '1' ORDER BY tgs_kdtgs"
                Case "JFT"
                    ' JFT matches rel_jab on the first three characters of the KodeJab result, so
                    ' "12345" would match '123'. Each position type also filters on its own
                    ' rel_jnsjab value: '1', '2' or '3'.
                    query = "select a.tgs_kdtgs as a,a.tgs_nmtugas as b,a.tgs_detil as c FROM skp_tugas a, skp_reltgs b " & _
                        " WHERE b.rel_jab = '" & Mid(KodeJab(MySelf(0)), 1, 3) & "' AND b.rel_tgs = a.tgs_kdtgs AND b.rel_jnsjab = '2' ORDER BY tgs_kdtgs"
                Case "JFU"
                    query = "select a.tgs_kdtgs as a,a.tgs_nmtugas as b,a.tgs_detil as c FROM skp_tugas a, skp_reltgs b " & _
                        " WHERE b.rel_jab = '" & KodeJab(MySelf(0)) & "' AND b.rel_tgs = a.tgs_kdtgs AND b.rel_jnsjab = '3' ORDER BY tgs_kdtgs"
            End Select
        End If
        Tbantu = New DataTable
        SetTabelPG(Tbantu, query)
        ' A nonzero row count counts as True, so an empty result leaves the grid unbound and
        ' without the chk column.
        If Tbantu.Rows.Count Then
            Sourc.DataSource = Tbantu
            grdTugas.DataSource = Sourc
            Call TitleTgs()
        End If
    End Sub

    ''' <summary>
    ''' Checks are saved before the filter rebuilds the rows and restored after, so typing does not
    ''' clear the selections.
    ''' </summary>
    Private Sub txt1_TextChanged(sender As Object, e As EventArgs) Handles txt1.TextChanged
        ' Column b is the duty name alias from the query. Doubling single quotes keeps a typed
        ' apostrophe from ending the filter's string literal.
        ' Wildcard and bracket characters are wrapped in brackets so they match literally.
        Call SimpanTanda()
        Sourc.Filter = "b like '%" + LikeText(txt1.Text) + "%'"
        Call PulihkanTanda()
        grdTugas.Refresh()
    End Sub

    Private Sub SimpanTanda()
        If Not grdTugas.Columns.Contains("chk") Then Exit Sub
        ' Only rows visible under the current filter are updated; codes of hidden rows keep their
        ' earlier state in Ditandai.
        For i As Integer = 0 To grdTugas.Rows.Count - 1
            Dim k As String = Convert.ToString(grdTugas.Item(0, i).Value)
            If grdTugas.Item("chk", i).Value = True Then Ditandai.Add(k) Else Ditandai.Remove(k)
        Next i
    End Sub

    Private Sub PulihkanTanda()
        If Not grdTugas.Columns.Contains("chk") Then Exit Sub
        For i As Integer = 0 To grdTugas.Rows.Count - 1
            ' Only sets checks to True, since rebuilt rows start unchecked.
            If Ditandai.Contains(Convert.ToString(grdTugas.Item(0, i).Value)) Then grdTugas.Item("chk", i).Value = True
        Next i
    End Sub

    ''' <summary>
    ''' Each checked row inserts one contract with its code, name and credit from columns 0 to 2.
    ''' The remaining fields are fixed values: quantity 1 Kegiatan, quality 100, 12 Bulan and cost
    ''' 0. The contract is linked to frm70_SKP.tIdTabDet.
    ''' </summary>
    Private Sub InTgs()
        With grdTugas
            For i As Integer = 0 To .Rows.Count - 1
                If .Item("chk", i).Value = True Then
                    Call Eksekusi("INSERT INTO skp_kontrak (kon_kdtgs,kon_nmtgs,kon_kredit,kon_kuanout,kon_satuankuan,kon_kualmut,kon_waktu,kon_satwaktu,kon_bea,kon_tab_id,kon_par,kon_kegbln,kon_kuanout_ubah,kon_waktu_ubah,kon_bea_ubah,kon_ubah) " & _
                    "VALUES ('" & MySqlHelper.EscapeString(Convert.ToString(.Item(0, i).Value)) & "','" & MySqlHelper.EscapeString(Convert.ToString(.Item(1, i).Value)) & "','" & MySqlHelper.EscapeString(Convert.ToString(Desimal(.Item(2, i).Value))) & "','1','Kegiatan','100','12','Bulan','0'," & Int(frm70_SKP.tIdTabDet.Text) & ",'1',1,1,12,0,0)")
                End If
            Next i
        End With
    End Sub
#End Region

    ''' <summary>
    ''' Double-clicking does not select a duty; it only tells the user to check rows and press the
    ''' insert button.
    ''' </summary>
    Private Sub grdTugas_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdTugas.CellDoubleClick
        MsgBox("Pilih tugas dengan ceklis pada tabel, kemudian tekan tombol masukkan tugas!", MsgBoxStyle.Information)
    End Sub
    Private Sub x_grdTugas_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs)
        Dim Baris = grdTugas.CurrentRow.Index
        Try
            Select Case Jendela
                Case "SKPbaru"
                    If Cari = "URTUG" Then
                        With grdTugas
                            frm70_SKP.Enabled = True
                            frm70_SKP.txtT2.Text = .Item(0, Baris).Value
                            frm70_SKP.txtT3.Text = .Item(1, Baris).Value
                            If MySelf(2) = "JFT" Then
                                frm70_SKP.txtT4.Text = Desimal(.Item(2, Baris).Value)
                            Else
                                frm70_SKP.txtT4.Text = "0"
                            End If
                            frm70_SKP.Focus()
                        End With
                    End If
            End Select
            Tbantu = Nothing
            Me.Close()
        Catch ex As Exception
            Tbantu = Nothing
            Me.Close()
            frm70_SKP.Enabled = True
            frm70_SKP.Focus()
        End Try
    End Sub
    Private Sub btn1_Click(sender As Object, e As EventArgs) Handles btn1.Click
        ' The filter must be removed and the checks restored before InTgs, which reads only the
        ' grid's current rows. Without this, checked duties hidden by the filter would not be
        ' inserted.
        Call SimpanTanda()
        Sourc.RemoveFilter()
        Call PulihkanTanda()
        Call InTgs()
        Tbantu = Nothing
        Me.Close()
        frm70_SKP.Enabled = True
        frm70_SKP.Focus()
        ' Sets tBantu to "ON" after the inserts, once frm70_SKP is enabled again.
        frm70_SKP.tBantu.Text = "ON"
    End Sub

    Private Sub grdTugas_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdTugas.CellContentClick

    End Sub

    Private Sub frmListTgs_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Cari decides the query; SetTugas builds one only for "URTUG".
        Call SetTugas(Cari)
    End Sub
End Class
