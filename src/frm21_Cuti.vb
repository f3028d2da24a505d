' Designer-side half of a Windows Form class. It releases the form's component container on
' disposal and declares the form's controls along with its data tables, binding sources, colours
' and flags. The constructor builds the controls, and the field initializers run before that.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm21_Cuti
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base Dispose still runs if disposing the component container
        ' throws.
        Try
            ' The container is released only on explicit disposal, not from finalization. The null
            ' check covers forms whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods declared with Handles clauses bind to these controls' events.
    ''' </summary>
    Friend WithEvents txtU2 As System.Windows.Forms.TextBox
    Friend WithEvents txtU1 As System.Windows.Forms.TextBox
    Friend WithEvents txtU0 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnUh As System.Windows.Forms.Button
    Friend WithEvents btnUb As System.Windows.Forms.Button
    Friend WithEvents btnUs As System.Windows.Forms.Button
    Friend WithEvents btnUr As System.Windows.Forms.Button
    Friend WithEvents btnUu As System.Windows.Forms.Button
    Friend WithEvents btnUt As System.Windows.Forms.Button
    Friend WithEvents txtU7 As System.Windows.Forms.TextBox
    Friend WithEvents lblJml As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtC2 As System.Windows.Forms.TextBox
    Friend WithEvents lblC2 As System.Windows.Forms.Label
    Friend WithEvents txtIzin As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtSurat As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnTampil As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents pCtrl As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cbStat As System.Windows.Forms.ComboBox
    Friend WithEvents txtU9 As System.Windows.Forms.TextBox
    Friend WithEvents txtU8 As System.Windows.Forms.TextBox
    Friend WithEvents txtFnam As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label

    Dim tUsul As DataTable
    Dim sUsul As BindingSource

    Dim tDetil As DataTable
    Dim sDetil As BindingSource

    ''' <summary>
    ''' This initializer runs on every construction, before InitializeComponent. If Pengguna has no
    ''' element 0, creating the form throws.
    ''' </summary>
    Dim unit As String = mSIPINTER.xUnitInduk(mSIPINTER.Pengguna(0).ToString)
    ''' <summary>
    ''' VB array bounds are inclusive, so sa(8) holds nine text boxes, indexed 0 to 8.
    ''' </summary>
    Dim sa(8) As TextBox

    Dim MYt() As TextBox
    Dim ax As Color = Color.Orange
    Dim ay As Color = Color.Chartreuse
    Dim bx As Color = Color.WhiteSmoke

    Dim x As Boolean = False
    Dim y As Boolean = False
    Dim MyQ As String
    Dim tDbPNS As DataTable

    ''' <summary>
    ''' ct(7) holds eight integers, indexed 0 to 7.
    ''' </summary>
    Dim ct(7) As Integer
    ''' <summary>
    ''' This is the current year, captured once at construction, so a form left open past New Year
    ''' keeps the old year.
    ''' </summary>
    Dim ThC As Integer = Year(DateValue(Now))

    ''' <summary>
    ''' AL(1) holds two strings.
    ''' </summary>
    Dim AL(1) As String
    Dim RM As System.Resources.ResourceManager
    'membuat form menjadi functioanl
    Private m_WindowState As FormWindowState = FormWindowState.Normal
    ''' <summary>
    ''' These start as False and 0 until set elsewhere.
    ''' </summary>
    Private m_MousePressed As Boolean
    Private m_OldX, m_OldY As Integer

    ''' <summary>
    ''' The field initializers above run before this body, so they must not touch any control.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
