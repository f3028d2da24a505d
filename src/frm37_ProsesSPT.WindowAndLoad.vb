' Provides the form's window behaviour and startup. Dragging the top panel moves the form. An
' arrow picture swaps its image on mouse events and, when clicked, returns to the main menu. The
' Load handler groups the textboxes into arrays, sets button and lock states, fills the year list
' and loads both data sets for the current year. The three pTop handlers share m_OldX, m_OldY and
' m_MousePressed, so a drag only moves the form after MouseDown has recorded a starting point.
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports Microsoft.Office.Interop
Imports System.Drawing.Color
Imports System.Resources

Partial Public Class frm37_ProsesSPT
    Inherits System.Windows.Forms.Form

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim MyCP As CreateParams = MyBase.CreateParams
            ' Adds the &H200 bit to the base class style with Or, so styles set by the base form
            ' are kept.
            MyCP.ClassStyle = (MyCP.ClassStyle Or &H200)
            Return MyCP
        End Get
    End Property

    Private Sub pTop_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles pTop.MouseDown
        Dim loc As Point = PointToScreen(e.Location)
        m_OldX = loc.X
        m_OldY = loc.Y
        m_MousePressed = True
    End Sub

    Private Sub pTop_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles pTop.MouseMove
        If (m_MousePressed) Then
            ' Dragging is ignored while m_WindowState is Maximized, so a maximized form stays in
            ' place.
            If (m_WindowState <> FormWindowState.Maximized) Then
                Dim loc As Point = PointToScreen(e.Location)
                ' Screen coordinates are used so the form moving under the cursor doesn't skew the
                ' delta, e.g. mouse from (100,50) to (110,45) shifts the form by +10,-5.
                Me.Location = New Point(Me.Location.X + (loc.X - m_OldX), Me.Location.Y + (loc.Y - m_OldY))
                m_OldX = loc.X
                m_OldY = loc.Y
            End If
        End If
    End Sub

    Private Sub ptop_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub

    Private Sub PicX_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicX.MouseDown
        RM = New ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        ' Disposes the previous image before replacing it so its GDI resources are released on
        ' each swap.
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowBlack")
    End Sub

    Private Sub PicX_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseMove
        RM = New ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowGray")
    End Sub

    Private Sub PicX_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseLeave
        RM = New ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowWhite")
    End Sub

    Private Sub PicX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.Click
        ' The menu form is made visible and enabled before this form closes, then given focus.
        frm0_menu.Visible = True
        frm0_menu.Enabled = True
        Me.Close()
        frm0_menu.Focus()
    End Sub

    Private Sub frm37_ProsesSPT_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        MYt = New TextBox() {txtU0, txtU1, txtU2, txtU3, txtU4,
                           txtU5, txtU6, txtU7, txtU8, txtU9, txtU10}
        MYf = New TextBox() {tG0, tG1, tG2, tG3, tG4,
                            tG5, tG6, tG7, tG8, tG9, tG10, tG11, tG12}

        Call SetLayar(Me)
        Call SetCMBstat()

        Call SetBtnJFU(True)
        Call LockJFU(True)

        Call SetBtnJFT(True)
        Call LockJFT(True)

        Guru(0) = "" : Guru(1) = ""

        ' With current year Y, the list holds Y-5 through Y+1, seven entries.
        Dim ThnM = DateTime.Now.Year - 5
        Dim ThnP As Integer = DateTime.Now.Year + 1
        For Tahun As Integer = ThnM To ThnP
            cbTahun.Items.Add(Tahun)
        Next
        cbTahun.Text = CStr(DateTime.Now.Year)

        ' Both loads take the year as text from cbTahun.
        Call LoadJFU(cbTahun.Text)

        Call LoadJFT(cbTahun.Text)

        ' Clearing the status combos and both binding-source filters shows all loaded rows.
        cmbStatF.Text = ""
        bsF.Filter = ""

        cmbStatP.Text = ""
        bsD.Filter = ""

    End Sub

End Class
