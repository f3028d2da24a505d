' Provides the window behaviour and record list for this form. The top panel drags the form using
' the shared fields m_OldX, m_OldY and m_MousePressed: MouseDown sets them, MouseMove reads and
' updates them, and MouseUp clears the flag. PicX acts as a back button that swaps its image on
' press, hover and leave. LoadData fills tLayanan through mSIPINTER.SetTabelPG for one year and
' hands a new BindingSource to setBinding. GridColor then colours the grid rows by the value in
' the seventh column.
Imports MySql.Data.MySqlClient
Imports System.Text.RegularExpressions
Imports System.Drawing.Printing
Imports SIPINTER.ClassModul

Partial Public Class frm32_Fasilitasi
    Inherits System.Windows.Forms.Form

    '========================================================================================================================================================
    ' Form, Panel MouseDown, MouseMove, MouseUp

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' 512 is the Windows CS_NOCLOSE class style, which disables the title-bar close
            ' button, so the form is left through PicX instead.
            Const CS_NOCLOSE As Integer = 512
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or CS_NOCLOSE
            Return cp
        End Get
    End Property

    Private Sub pTop_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        ' Screen coordinates are stored so the offsets stay correct while the form itself moves
        ' under the cursor.
        Dim pos As Point = Me.PointToScreen(e.Location)
        m_OldX = pos.X
        m_OldY = pos.Y
        m_MousePressed = True
    End Sub

    Private Sub pTop_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        ' Dragging is skipped while m_WindowState is Maximized.
        If m_MousePressed AndAlso Not m_WindowState = FormWindowState.Maximized Then
            Dim pos As Point = Me.PointToScreen(e.Location)
            ' Sets the location to the current cursor position minus the recorded point
            Me.Location = New Point(Me.Location.X + (pos.X - m_OldX),
            Me.Location.Y + (pos.Y - m_OldY))
            ' The anchor is reset after each move so the next event adds only the new offset, e.g.
            ' cursor 100 to 105 moves the form 5 pixels right.
            m_OldX = pos.X
            m_OldY = pos.Y
        End If
    End Sub

    Private Sub ptop_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub

    Private Sub PicX_MouseDown(sender As Object, e As MouseEventArgs) Handles PicX.MouseDown
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        ' The old image is disposed before it is replaced, because this handler runs on every
        ' press.
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = DirectCast(RM.GetObject("LeftArrowBlack"), Image)
    End Sub

    Private Sub PicX_MouseMove(sender As Object, e As EventArgs) Handles PicX.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = DirectCast(RM.GetObject("LeftArrowGray"), Image)
    End Sub

    Private Sub PicX_MouseLeave(sender As Object, e As EventArgs) Handles PicX.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = DirectCast(RM.GetObject("LeftArrowWhite"), Image)
    End Sub

    Private Sub PicX_Click(sender As Object, e As EventArgs) Handles PicX.Click
        ' The menu is shown and enabled before this form closes, so focus can then return to it.
        frm0_menu.Visible = True
        frm0_menu.Enabled = True
        Me.Close()
        frm0_menu.Focus()
    End Sub

    Public Sub LoadData(ByVal xTH As String)
        Try
            ' The grid is unbound and its columns and rows cleared, so a reload never mixes old
            ' and new layouts.
            myGrd.DataSource = Nothing
            myGrd.Refresh()
            myGrd.Columns.Clear()
            myGrd.Rows.Clear()
            tLayanan = New DataTable

            ' All non-digits are removed from the year text, e.g. "a1b2" becomes "12".
            Dim safeTH As String = Regex.Replace(If(xTH, ""), "[^0-9]", "")

            ' The single-letter aliases fix the column order, so alias g (kar_stat) is the seventh
            ' column. The joins add the status and reference names, and only statuses above 1 are
            ' kept, highest first.
            Dim str As String = "SELECT a.kar_id as a,a.kar_nip as b,a.kar_nama as c," +
                "a.kar_unor as d,a.kar_jns as e,d.refusul_name as f,a.kar_stat as g," +
                "b.stat_nam as h,a.kar_nopros as i,a.kar_tglpros as j,a.kar_tipe as k," +
                "a.kar_nokar as l,a.kar_tgl as m,a.kar_instansi as n,a.kar_tglambil as o," +
                "a.kar_nipambil as p,a.kar_noambil as q,kar_sa1 as r,kar_sa2 as s,kar_sa3 as t," +
                "kar_sa4 as u,kar_sa5 as v,kar_sa6 as w,kar_sa7 as x,kar_sa8 as y " +
                 "FROM mts_kartu a, mts_stat b, mts_refusul d WHERE EXTRACT(YEAR FROM a.kar_tglpros) = '" + safeTH + "'" +
                 "AND a.kar_jns = d.refusul_id AND a.kar_stat = b.stat_id AND a.kar_stat > 1 " +
                 "ORDER BY kar_stat DESC"

            Call mSIPINTER.SetTabelPG(Me.tLayanan, str)

            ' Both branches create a fresh BindingSource; the flag tells setBinding whether any
            ' rows came back.
            If tLayanan.Rows.Count <> 0 Then
                Bsf = New BindingSource
                setBinding(True)
            Else
                Bsf = New BindingSource
                setBinding(False)
            End If

        Catch ex As Exception
            ' Any failure in clearing, querying or binding ends here with only this message.
            MsgBox("Data tidak dapat ditampilknan, server sibuk !", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub GridColor()
        myGrd.Font = New Font("Segoe UI", 9)
        For i As Integer = 0 To myGrd.RowCount - 1
            ' Cells(6) is kar_stat when the columns follow the query order. The values "3" to "6"
            ' each get a colour, and other values keep the default style.
            If myGrd.Rows(i).Cells(6).Value = "3" Then
                myGrd.Rows(i).DefaultCellStyle.BackColor = Color.Yellow
            ElseIf myGrd.Rows(i).Cells(6).Value = "4" Then
                myGrd.Rows(i).DefaultCellStyle.BackColor = Color.Red
            ElseIf myGrd.Rows(i).Cells(6).Value = "5" Then
                myGrd.Rows(i).DefaultCellStyle.BackColor = Color.LightSkyBlue
            ElseIf myGrd.Rows(i).Cells(6).Value = "6" Then
                myGrd.Rows(i).DefaultCellStyle.BackColor = Color.YellowGreen
            End If
        Next
    End Sub
End Class
