' Declares a menu window's controls and lets the user drag the window by its top panel. Pressing
' the mouse on pTop stores the cursor's screen position and raises a pressed flag. Each mouse move
' while the flag is set shifts the form by the cursor's travel since the last event, then stores
' the new position. Releasing the button clears the flag. The three handlers share m_MousePressed,
' m_OldX and m_OldY, so a move only takes effect between a press and its release.
Imports MySql.Data.MySqlClient
Imports System.Drawing
Imports Microsoft.Reporting.WinForms
Imports System.Windows.Forms
Imports System.Threading
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm0_menu
    Inherits System.Windows.Forms.Form

    Private RM As Resources.ResourceManager
    Dim tbChat As DataTable
    Dim bs As BindingSource

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Gol5 As System.Windows.Forms.TextBox
    Friend WithEvents pLeft3 As System.Windows.Forms.Panel
    Friend WithEvents lbl36 As System.Windows.Forms.Label
    Friend WithEvents lbl35 As System.Windows.Forms.Label
    Friend WithEvents lbl34 As System.Windows.Forms.Label
    Friend WithEvents lbl33 As System.Windows.Forms.Label
    Friend WithEvents lbl32 As System.Windows.Forms.Label
    Friend WithEvents lbl31 As System.Windows.Forms.Label
    Friend WithEvents pLeft3Top As System.Windows.Forms.Panel
    Friend WithEvents PicLeft31 As System.Windows.Forms.PictureBox
    Friend WithEvents PicLeft30 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl30 As System.Windows.Forms.Label
    Friend WithEvents timeFooter As System.Windows.Forms.Timer
    Friend WithEvents pLeft4 As System.Windows.Forms.Panel
    Friend WithEvents lbl46 As System.Windows.Forms.Label
    Friend WithEvents lbl45 As System.Windows.Forms.Label
    Friend WithEvents lbl44 As System.Windows.Forms.Label
    Friend WithEvents lbl43 As System.Windows.Forms.Label
    Friend WithEvents lbl42 As System.Windows.Forms.Label
    Friend WithEvents lbl41 As System.Windows.Forms.Label
    Friend WithEvents pLeft4Top As System.Windows.Forms.Panel
    Friend WithEvents PicLeft41 As System.Windows.Forms.PictureBox
    Friend WithEvents PicLeft40 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl40 As System.Windows.Forms.Label
    Friend WithEvents lbl14 As System.Windows.Forms.Label
    Friend WithEvents lbl15 As System.Windows.Forms.Label
    Friend WithEvents pSidak As System.Windows.Forms.Panel
    Friend WithEvents pSidakUp As System.Windows.Forms.Panel
    Friend WithEvents picSidak As System.Windows.Forms.PictureBox
    Friend WithEvents sidak_pic_3 As System.Windows.Forms.PictureBox
    Friend WithEvents sidak_pic_2 As System.Windows.Forms.PictureBox

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Move Form"
    ''' <summary>
    ''' Dragging is refused while this holds Maximized; it starts as Normal.
    ''' </summary>
    Private m_WindowState As FormWindowState = FormWindowState.Normal
    Private m_MousePressed As Boolean
    Private m_OldX As Integer
    Private m_OldY As Integer

    Private Sub pTop_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        ' Converting to screen coordinates keeps the baseline steady while the form itself moves.
        ' Only differences between positions are used, so the fixed offset between pTop and the
        ' form cancels out.
        Dim CurPos As Point = Me.PointToScreen(e.Location)
        m_OldX = CurPos.X
        m_OldY = CurPos.Y
        m_MousePressed = True
    End Sub

    Private Sub pTop_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        If m_MousePressed AndAlso m_WindowState <> FormWindowState.Maximized Then
            Dim CurPos As Point = Me.PointToScreen(e.Location)
            ' Example: with a baseline of (500, 300) and the cursor now at (510, 295), the form's
            ' location shifts by +10, -5.
            Me.Location = New Point(Me.Location.X + (CurPos.X - m_OldX), Me.Location.Y + (CurPos.Y - m_OldY))
            ' Resetting the baseline makes each move add only the new travel, not the whole
            ' distance since the press.
            m_OldX = CurPos.X
            m_OldY = CurPos.Y
        End If
    End Sub

    Private Sub ptop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        ' Without clearing the flag, simply hovering over pTop would keep dragging the form.
        m_MousePressed = False
    End Sub
#End Region

End Class
