' Lets the user drag the form by its pTop panel, swaps the PicX arrow image on press, hover and
' leave, and on a PicX click closes the form and returns to frm0_menu. Dragging needs MouseDown to
' record the start point and set m_MousePressed before MouseMove shifts the form, and MouseUp
' clears the flag.
Imports System.Resources
Imports System.ComponentModel

Public Class frm80_nonasn
    Dim RM As ResourceManager
    Dim m_WindowState As FormWindowState = FormWindowState.Normal
    Dim m_MousePressed As Boolean
    Dim m_OldX As Integer
    Dim m_OldY As Integer

    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Const clsStyle As Int32 = &H200
            Dim cp As CreateParams = MyBase.CreateParams
            ' Adds the &H200 class-style bit on top of whatever styles the base form already
            ' requests.
            cp.ClassStyle = cp.ClassStyle Or clsStyle
            Return cp
        End Get
    End Property

    Private Sub pTop_MouseDown(sender As Object, e As MouseEventArgs) Handles pTop.MouseDown
        Dim pointscreen As Point = PointToScreen(e.Location)
        m_OldX = pointscreen.X
        m_OldY = pointscreen.Y
        m_MousePressed = True
    End Sub

    Private Sub pTop_MouseMove(sender As Object, e As MouseEventArgs) Handles pTop.MouseMove
        If (m_MousePressed) AndAlso (Me.m_WindowState <> FormWindowState.Maximized) Then
            Dim PointScreen As Point = Me.PointToScreen(e.Location)
            ' Moves the form by the change in screen position since the last event, for example
            ' old X 100 and new X 112 shifts the form 12 pixels right, and the stored point then
            ' becomes the next reference.
            Me.Location = New Point((Me.Location.X + (PointScreen.X - Me.m_OldX)), (Me.Location.Y + (PointScreen.Y - Me.m_OldY)))
            Me.m_OldX = PointScreen.X
            Me.m_OldY = PointScreen.Y
        End If
    End Sub

    Private Sub ptop_MouseUp(sender As Object, e As MouseEventArgs) Handles pTop.MouseUp
        Me.m_MousePressed = False
    End Sub

    Private Sub PicX_MouseDown(sender As Object, e As MouseEventArgs) Handles PicX.MouseDown
        RM = New ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        ' Disposes the image being replaced; MouseMove and MouseLeave repeat this pattern with the
        ' gray and white arrows.
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowBlack")
    End Sub

    Private Sub PicX_MouseMove(sender As Object, e As EventArgs) Handles PicX.MouseMove
        RM = New ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowGray")
    End Sub

    Private Sub PicX_MouseLeave(sender As Object, e As EventArgs) Handles PicX.MouseLeave
        RM = New ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowWhite")
    End Sub

    Private Sub PicX_Click(sender As Object, e As EventArgs) Handles PicX.Click
        frm0_menu.Visible = True
        frm0_menu.Enabled = True
        ' The menu is made visible and enabled before this form closes, then given focus.
        Me.Close()
        frm0_menu.Focus()
    End Sub

    Private Sub frm80_nonasn_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub frm80_nonasn_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        SetGridPos(PgrdDuk, grdDuk)
    End Sub
End Class
