' Provides the window behaviour for this form. It removes the system close command, lets the user
' drag the form by the pTop panel, and swaps the arrow image on PicX as the pointer presses, moves
' over or leaves it. Clicking PicX closes the form and hands control back to frm0_menu. Dragging
' depends on m_OldX, m_OldY and m_MousePressed, which the pTop handlers share and which expect the
' order down, move, up. LoadStat fills cbStat from the mts_stat table.
Imports System.Windows.Forms
Imports System.Drawing

Partial Public Class frm23_Penghargaan
    Inherits System.Windows.Forms.Form

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            ' The CS_NOCLOSE class style disables the Close menu item and the close button, which
            ' leaves PicX_Click to close the form.
            Const CS_NOCLOSE As Integer = 512
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or CS_NOCLOSE
            Return cp
        End Get
    End Property

    Private Sub pTop_MouseDown(ByVal sender As Object, _
       ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        ' Screen coordinates are stored so that moving the form itself does not shift the
        ' reference point.
        Dim MyPoint As Point = PointToScreen(e.Location)
        m_OldX = MyPoint.X
        m_OldY = MyPoint.Y
        m_MousePressed = True
    End Sub

    Private Sub pTop_MouseMove(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        If m_MousePressed AndAlso m_WindowState <> FormWindowState.Maximized Then
            Dim MyPoint As Point = PointToScreen(e.Location)
            ' Shifts the form by the pointer's travel since the last event; for example, an old X
            ' of 100 and a new X of 110 move the form 10 pixels right, and resetting the old point
            ' keeps each step relative.
            Location = New Point((Me.Location.X + (MyPoint.X - m_OldX)), (Me.Location.Y + (MyPoint.Y - m_OldY)))
            m_OldX = MyPoint.X
            m_OldY = MyPoint.Y
        End If
    End Sub

    Private Sub ptop_MouseUp(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub

    Private Sub PicX_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicX.MouseDown
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        ' The previous image is disposed before it is replaced, so each state change releases the
        ' bitmap it swaps out.
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowBlack"), System.Drawing.Image)
    End Sub
    Private Sub PicX_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowGray"), System.Drawing.Image)
    End Sub
    Private Sub PicX_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowWhite"), System.Drawing.Image)
    End Sub
    Private Sub PicX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.Click
        ' The menu is restored before this form closes, so it is visible when it receives focus.
        frm0_menu.Visible = True
        frm0_menu.Enabled = True
        Me.Close()
        frm0_menu.Focus()
    End Sub

    Private Sub LoadStat()
        'Cbo Stat
        Dim dt20 As New DataTable
        ' The aliases a and b must match ValueMember and DisplayMember, and stat_id > 1 leaves out
        ' the lowest ids.
        SetTabelPG(dt20, "SELECT stat_id as a, stat_nam as b FROM mts_stat  WHERE stat_id > 1 ORDER BY stat_id")
        ' With no rows, the combo box keeps whatever binding it already had.
        If dt20.Rows.Count <> 0 Then
            cbStat.DataSource = dt20
            cbStat.ValueMember = "a"
            cbStat.DisplayMember = "b"
        End If
        dt20 = Nothing
    End Sub

End Class
