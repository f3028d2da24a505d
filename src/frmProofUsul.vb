' Shows one record from the temp table in nine text boxes so the user can check and edit it before
' a report opens. Load fills the boxes, and the report buttons write the boxes back before showing
' a report. The shared mSIPINTER.Jendela value decides both which columns are used and which form
' the back arrow returns to. The pTop panel lets the user drag the form.
Imports MySql.Data.MySqlClient

Public Class frmProofUsul
    Dim RM As Resources.ResourceManager
    Private m_WindowState As FormWindowState = FormWindowState.Normal

    ''' <summary>
    ''' Drag state: the pressed flag and the last mouse position in screen coordinates, set on
    ''' MouseDown and updated on each MouseMove.
    ''' </summary>
    Private m_MousePressed As Boolean
    Private m_OldX As Integer
    Private m_OldY As Integer
    ''' <summary>
    ''' Holds the nine boxes in a fixed order, so index i matches the i-th column of the a..i query
    ''' and insert.
    ''' </summary>
    Private isi() As TextBox

    Private Sub pTop_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        ' Only differences between successive points are used, so any constant offset in the
        ' conversion cancels out.
        Dim ptmp = PointToScreen(e.Location)
        m_OldX = ptmp.X
        m_OldY = ptmp.Y
        m_MousePressed = True
    End Sub

    Private Sub pTop_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        If m_MousePressed AndAlso m_WindowState <> FormWindowState.Maximized Then
            Dim ptmp = PointToScreen(e.Location)
            ' The form moves by the mouse's change since the last event; for example, if the old X
            ' is 100 and the new X is 110, the form shifts 10 pixels right.
            Location = New Point(Location.X + (ptmp.X - m_OldX), Location.Y + (ptmp.Y - m_OldY))
            m_OldX = ptmp.X
            m_OldY = ptmp.Y
        End If
    End Sub

    Private Sub ptop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub

    Private Sub PicX_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicX.MouseDown
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        ' The previous image is disposed before each swap, so the hover images are not kept alive.
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = DirectCast(RM.GetObject("LeftArrowBlack"), Image)
    End Sub

    Private Sub PicX_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = DirectCast(RM.GetObject("LeftArrowGray"), Image)
    End Sub

    Private Sub PicX_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = DirectCast(RM.GetObject("LeftArrowWhite"), Image)
    End Sub

    Private Sub PicX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.Click
        ' Values not listed here leave this form open and do nothing.
        Select Case mSIPINTER.Jendela
            Case "Cuti", "CutiDetil"
                frm21_Cuti.Show()
                frm21_Cuti.Visible = True
                frm21_Cuti.Focus()
                Me.Close()
            Case "Pensiun"
                frm22_Pensiun.Show()
                frm22_Pensiun.Visible = True
                frm22_Pensiun.Focus()
                Me.Close()
            Case "Penghargaan"
                frm23_Penghargaan.Show()
                frm23_Penghargaan.Visible = True
                frm23_Penghargaan.Focus()
                Me.Close()
            Case "Fasilitasi"
                frm24_Fasilitasi.Show()
                frm24_Fasilitasi.Visible = True
                frm24_Fasilitasi.Focus()
                Me.Close()
            Case "UsulKP"
                frm25_KP.Show()
                frm25_KP.Visible = True
                frm25_KP.Focus()
                Me.Close()
        End Select
    End Sub

    Private Sub frmProofUsul_Load(sender As Object, e As EventArgs) Handles Me.Load
        isi = {txtU1, txtU2, txtU3, txtU4, txtU5, txtU6, txtU7, txtU8, txtU9}
        Dim dtTemp As New DataTable
        ' CutiDetil reads only e, v, w and aa into boxes 1, 7, 8 and 9 and hides pC. The other
        ' boxes stay empty.
        If mSIPINTER.Jendela = "CutiDetil" Then
            pC.Visible = False
            BukaTabel(dtTemp, "SELECT e,v,w,aa FROM temp")
            ' Only the first row is read. If the table is empty, all boxes stay blank.
            If dtTemp.Rows.Count <> 0 Then
                txtU1.Text = dtTemp.Rows(0)("e").ToString
                txtU7.Text = dtTemp.Rows(0)("v").ToString
                txtU8.Text = dtTemp.Rows(0)("w").ToString
                txtU9.Text = dtTemp.Rows(0)("aa").ToString
            End If
        Else
            pC.Visible = True
            BukaTabel(dtTemp, "SELECT a,b,c,d,e,f,g,h,i FROM temp")
            If dtTemp.Rows.Count <> 0 Then
                ' Uses column positions, so column a goes to txtU1 and column i goes to txtU9.
                For i As Integer = 0 To 8
                    isi(i).Text = dtTemp.Rows(0)(i).ToString
                Next
            End If
        End If
        dtTemp = Nothing
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Has no WHERE clause, so every row of temp2 gets these values. Text is escaped with
        ' MySqlHelper.EscapeString before it is placed in quotes.
        EntryData("UPDATE temp2 SET a = '" & MySqlHelper.EscapeString(txtU6.Text) & "', j = '" & MySqlHelper.EscapeString(txtU7.Text) & "', k = '" & MySqlHelper.EscapeString(txtU8.Text) & "'")
        fRptListUsul.Show()
    End Sub

    Private Sub BtnC_Click(sender As Object, e As EventArgs) Handles BtnC.Click
        If mSIPINTER.Jendela = "CutiDetil" Then
            ' In CutiDetil mode only v and w are written back, from boxes 7 and 8. This matches
            ' the edits the report reads.
            EntryData("UPDATE temp SET v = '" & MySqlHelper.EscapeString(txtU7.Text) & "', w = '" & MySqlHelper.EscapeString(txtU8.Text) & "'")
            frmRptCuti.Show()
        Else
            ' Deleting first leaves temp with exactly one row, which is the row 0 that Load reads
            ' back next time.
            EntryData("DELETE FROM temp")
            EntryData("INSERT INTO temp(a,b,c,d,e,f,g,h,i) VALUES('" & MySqlHelper.EscapeString(isi(0).Text) & "','" & MySqlHelper.EscapeString(isi(1).Text) & "','" & MySqlHelper.EscapeString(isi(2).Text) & "','" & MySqlHelper.EscapeString(isi(3).Text) & "','" & MySqlHelper.EscapeString(isi(4).Text) & "','" & MySqlHelper.EscapeString(isi(5).Text) & "','" & MySqlHelper.EscapeString(isi(6).Text) & "','" & MySqlHelper.EscapeString(isi(7).Text) & "','" & MySqlHelper.EscapeString(isi(8).Text) & "')")
            fRptUsul.Show()
        End If
    End Sub
End Class
