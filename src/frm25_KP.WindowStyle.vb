' Records where a mouse press on the top panel starts, in screen coordinates, and sets a pressed
' flag; also adds one class style bit to the window's creation parameters.
Imports VB = Microsoft.VisualBasic
Imports MySql.Data.MySqlClient
Partial Public Class frm25_KP
    Inherits System.Windows.Forms.Form

#Region "function form"

    Private Sub pTop_MouseDown(sender As Object, e As MouseEventArgs) Handles pTop.MouseDown
        Dim pnt As Point = Me.PointToScreen(e.Location)
        m_OldX = pnt.X
        m_OldY = pnt.Y
        m_MousePressed = True
    End Sub

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim CP As CreateParams = MyBase.CreateParams
            ' Using Or keeps every class style bit the base form already set and only adds this
            ' one.
            CP.ClassStyle = CP.ClassStyle Or &H200
            Return CP
        End Get
    End Property
#End Region
End Class
