' Declares a Windows Forms window: its designer-managed controls, the data and binding objects,
' colors, flags and Microsoft Word automation handle it keeps as form-level state, and a
' constructor that builds the controls. The MySQL, ComponentModel and Word interop imports make
' those namespaces available to the rest of the partial class. Every field here starts either at
' its type's default or at the initializer shown.
Imports MySql.Data.MySqlClient
Imports System.ComponentModel
Imports Microsoft.Office.Interop

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm37_ProsesSPT
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally guarantees the base form releases its window handle even if disposing the
        ' component container throws.
        Try
            ' Components are released only on an explicit Dispose call (disposing True), never on
            ' the finalizer path, where other managed objects may already be gone.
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
    ''' WithEvents lets Handles clauses bind to these controls' events; each stays Nothing until
    ''' InitializeComponent assigns it.
    ''' </summary>
    Friend WithEvents tG11 As System.Windows.Forms.TextBox
    Friend WithEvents tG10 As System.Windows.Forms.TextBox
    Friend WithEvents tG6 As System.Windows.Forms.TextBox
    Friend WithEvents tG3 As System.Windows.Forms.TextBox
    Friend WithEvents tG2 As System.Windows.Forms.TextBox
    Friend WithEvents tG1 As System.Windows.Forms.TextBox
    Friend WithEvents tG4 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents BtnFp As System.Windows.Forms.Button
    Friend WithEvents BtnFc As System.Windows.Forms.Button
    Friend WithEvents BtnFh As System.Windows.Forms.Button
    Friend WithEvents BtnFb As System.Windows.Forms.Button
    Friend WithEvents BtnFs As System.Windows.Forms.Button
    Friend WithEvents btnFr2 As System.Windows.Forms.Button
    Friend WithEvents btnFr As System.Windows.Forms.Button
    Friend WithEvents BtnFu As System.Windows.Forms.Button
    Friend WithEvents BtnFt As System.Windows.Forms.Button
    Friend WithEvents lblForGur As System.Windows.Forms.Label
    Friend WithEvents btnFsel As System.Windows.Forms.Button
    Friend WithEvents btnUSel As System.Windows.Forms.Button
    Friend WithEvents txtCariNama As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtCariNamaF As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblBaris As System.Windows.Forms.Label
    Friend WithEvents cmbStatP As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents BtnUExp As System.Windows.Forms.Button
    Friend WithEvents cmbStatF As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents BtnFexp As System.Windows.Forms.Button
    Friend WithEvents PicX As System.Windows.Forms.PictureBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents cbTahun As System.Windows.Forms.ComboBox
    Friend WithEvents txtExtU As System.Windows.Forms.TextBox
    Friend WithEvents txtForU As System.Windows.Forms.TextBox
    Friend WithEvents txtKelas As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtJnsJab As System.Windows.Forms.TextBox
    Friend WithEvents tG12 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents tGbezz As System.Windows.Forms.TextBox
    Friend WithEvents tGfor As System.Windows.Forms.TextBox
    Friend WithEvents btnFtolak As System.Windows.Forms.Button
    Friend WithEvents btnUtolak As System.Windows.Forms.Button

    ''' <summary>
    ''' These tables start as Nothing and must be created before any code reads rows from them.
    ''' </summary>
    Dim tJFU As DataTable
    Dim tJFT As DataTable
    ''' <summary>
    ''' Both TextBox arrays are unassigned here, so indexing them before assignment raises a
    ''' NullReferenceException.
    ''' </summary>
    Dim MYt As TextBox()
    Dim MYf As TextBox()
    Dim bsF As BindingSource
    Dim bsD As BindingSource
    ''' <summary>
    ''' Field initializers run when the form is constructed, before the constructor body, so these
    ''' colors are ready before any control exists.
    ''' </summary>
    Dim ax As System.Drawing.Color = Color.Orange
    Dim ay As System.Drawing.Color = Color.Chartreuse
    Dim bx As System.Drawing.Color = Color.WhiteSmoke
    ''' <summary>
    ''' Both flags start False.
    ''' </summary>
    Dim x As Boolean = False
    Dim y As Boolean = False
    ''' <summary>
    ''' WithEvents on the Word interop object allows handlers for Word application events; it is
    ''' Nothing until an instance is assigned.
    ''' </summary>
    Private WithEvents oApp As Word.Application
    ''' <summary>
    ''' VB array bounds are upper indices, so Guru(1) holds two strings, Guru(0) and Guru(1).
    ''' </summary>
    Dim Guru(1) As String
    ''' <summary>
    ''' Starting these strings as "" rather than Nothing lets concatenation and string methods run
    ''' before they are set.
    ''' </summary>
    Dim JnsJab As String = ""
    Dim cTab As String = ""
    Dim RM As System.Resources.ResourceManager
    Dim m_WindowState As FormWindowState = FormWindowState.Normal
    ''' <summary>
    ''' These start at False, 0 and 0 until mouse handling assigns them.
    ''' </summary>
    Private m_MousePressed As Boolean
    Private m_OldX As Integer
    Private m_OldY As Integer

    ''' <summary>
    ''' InitializeComponent must run first, since the WithEvents controls above are Nothing until it
    ''' creates them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
