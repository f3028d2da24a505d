' A Windows Forms window class that declares its designer-managed controls: panels, a data grid,
' text boxes, combo boxes, date pickers, buttons, labels and a picture box. It also holds private
' working state: data tables, a binding source, three colors, a resource manager, a window state,
' and mouse-press tracking with previous X and Y coordinates. The constructor runs
' InitializeComponent, and Dispose releases the component container before handing off to the base
' form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm32_Fasilitasi
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the component container throws.
        Try
            ' Owned components are released only on an explicit Dispose (disposing True), and only
            ' when the container was actually created.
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
    ''' WithEvents lets event handlers attach to these controls through Handles clauses, and Friend
    ''' makes the controls reachable from anywhere in the same assembly.
    ''' </summary>
    Friend WithEvents pTop As System.Windows.Forms.Panel
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents myGrd As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents tU3 As System.Windows.Forms.TextBox
    Friend WithEvents tU2 As System.Windows.Forms.TextBox
    Friend WithEvents cB0 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnU0 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents t0 As System.Windows.Forms.TextBox
    Friend WithEvents tU1 As System.Windows.Forms.TextBox
    Friend WithEvents btnU3 As System.Windows.Forms.Button
    Friend WithEvents dtU1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents lSatya1 As System.Windows.Forms.Label
    Friend WithEvents dtU2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cBu As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents t2 As System.Windows.Forms.TextBox
    Friend WithEvents t1 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnU1 As System.Windows.Forms.Button
    Friend WithEvents btnU5 As System.Windows.Forms.Button
    Friend WithEvents tU5 As System.Windows.Forms.TextBox
    Friend WithEvents tU4 As System.Windows.Forms.TextBox
    Friend WithEvents lSatya0 As System.Windows.Forms.Label
    Friend WithEvents t3 As System.Windows.Forms.TextBox
    Friend WithEvents TxStat As System.Windows.Forms.TextBox
    Friend WithEvents pAmbil As System.Windows.Forms.Panel
    Friend WithEvents tU6 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents bTnAmbil1 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents dtU3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents pUsul As System.Windows.Forms.Panel
    Friend WithEvents L1 As System.Windows.Forms.Label
    Friend WithEvents L2 As System.Windows.Forms.Label
    Friend WithEvents txtJenis As System.Windows.Forms.TextBox
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents txtNipAmbil As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cbTH As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblCuti As System.Windows.Forms.Label

    ''' <summary>
    ''' tLayanan has no New, so it stays Nothing until it is assigned, while tStat and tJen start as
    ''' empty tables when the form is constructed.
    ''' </summary>
    Dim tLayanan As DataTable
    Dim tStat As New DataTable
    Dim tJen As New DataTable
    ''' <summary>
    ''' Bsf also starts as Nothing, so it must be assigned before any member is used on it.
    ''' </summary>
    Dim Bsf As BindingSource
    Dim ax As Color = Color.Orange
    Dim ay As Color = Color.Chartreuse
    Dim bx As Color = Color.WhiteSmoke
    Dim RM As System.Resources.ResourceManager
    ''' <summary>
    ''' The window state starts at Normal and is held separately from the form's own WindowState
    ''' property.
    ''' </summary>
    Dim m_WindowState As FormWindowState = FormWindowState.Normal
    ''' <summary>
    ''' m_MousePressed starts False and m_OldX and m_OldY start at 0, the Visual Basic defaults for
    ''' Boolean and Int32.
    ''' </summary>
    Dim m_MousePressed As Boolean
    Dim m_OldX As Int32
    Dim m_OldY As Int32

    ''' <summary>
    ''' Field initializers such as the new tables and colors run before this body, so they already
    ''' exist when InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
