' Declares one part of a partial Windows Forms form class: the child controls the form holds and
' the private fields that keep its working state. The controls are date pickers, text boxes,
' labels, panels, a group box, picture boxes, a combo box and a button. Each is a Friend
' WithEvents field, so the form's event handlers can attach to them through Handles clauses. None
' of the private fields is assigned here, so each keeps its language default until another part of
' the class sets it.
Imports System.Security.AccessControl

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frm25_KP
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because each control field is WithEvents, assigning a different control to it detaches any
    ''' Handles-clause handlers from the old instance and attaches them to the new one. Friend lets
    ''' other code in the same assembly reach these controls directly.
    ''' </summary>
    Friend WithEvents dtU1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtU12 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtU13 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents grpBaru As System.Windows.Forms.GroupBox
    Friend WithEvents txtU18 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents dtU3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtU17 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtU16 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtU15 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtU14 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents dtU2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtPkt As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents pUpload As System.Windows.Forms.Panel
    Friend WithEvents pAtasan As System.Windows.Forms.Panel
    Friend WithEvents txtU22 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents dtU4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtU21 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtU20 As System.Windows.Forms.TextBox
    Friend WithEvents txtU19 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents pLeft1 As System.Windows.Forms.Panel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents PicA As System.Windows.Forms.PictureBox
    Friend WithEvents lblAdmin As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents PicU As System.Windows.Forms.PictureBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtU26 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtU24 As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtU23 As System.Windows.Forms.TextBox
    Friend WithEvents pLeftTop As System.Windows.Forms.Panel
    Friend WithEvents pUsulTop As System.Windows.Forms.Panel
    Friend WithEvents txtU28 As System.Windows.Forms.TextBox
    Friend WithEvents txtU27 As System.Windows.Forms.TextBox
    Friend WithEvents txtU25 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtU31 As System.Windows.Forms.TextBox
    Friend WithEvents txtU30 As System.Windows.Forms.TextBox
    Friend WithEvents txtU29 As System.Windows.Forms.TextBox
    Friend WithEvents txtU32 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents dtU6 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtU5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents txtKdDik As System.Windows.Forms.TextBox
    Friend WithEvents cbGol As System.Windows.Forms.ComboBox
    Friend WithEvents btnAtasan As System.Windows.Forms.Button
    Friend WithEvents pGrdUsul As System.Windows.Forms.Panel
    Friend WithEvents pCtrl As System.Windows.Forms.Panel
    Friend WithEvents tCallnip As System.Windows.Forms.TextBox
    Friend WithEvents txtOldGol As System.Windows.Forms.TextBox

    Dim RM As System.Resources.ResourceManager
    ''' <summary>
    ''' These three start as False, 0 and 0, so anything that reads them before a first assignment
    ''' sees that resting state.
    ''' </summary>
    Private m_MousePressed As Boolean
    Private m_OldX As Integer
    Private m_OldY As Integer
    ''' <summary>
    ''' Each DataTable declared here sits beside a BindingSource of matching name, and both start as
    ''' Nothing. Reading a member of either before it is created raises a NullReferenceException.
    ''' </summary>
    Private tUsul As DataTable
    Private sUsul As BindingSource
    Private tDetil As DataTable
    Private sDetil As BindingSource
    ''' <summary>
    ''' Both arrays are declared without bounds, so they are Nothing rather than empty. Indexing
    ''' them or reading Length before an array is assigned throws, and once assigned their size is
    ''' fixed unless ReDim is used.
    ''' </summary>
    Private MYt() As TextBox
    Private myChk() As CheckBox
    Private MyQ As String
    Private tDbPNS As DataTable
    ''' <summary>
    ''' Starts False until code in the class sets it.
    ''' </summary>
    Private AllData As Boolean
    ''' <summary>
    ''' These two tables have no BindingSource beside them, unlike the tables above, and are Nothing
    ''' until filled or assigned.
    ''' </summary>
    Private tGol As DataTable
    Private tGaji As DataTable
End Class
