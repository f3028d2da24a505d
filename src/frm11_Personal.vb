' Declares a Windows Forms form's designer controls (panels, labels, three charts and a button)
' plus form-level fields: window and mouse state, arrays of input controls, and DataTables. Each
' DataTable is declared beside a TextBox array.
Imports System.ComponentModel
Imports MySql.Data.MySqlClient
Imports WMPLib
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm11_Personal
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods elsewhere in this partial class attach to these controls' events
    ''' through Handles clauses.
    ''' </summary>
    Friend WithEvents pLineSKP As System.Windows.Forms.Panel
    Friend WithEvents pChart2 As System.Windows.Forms.Panel
    Friend WithEvents Panel83 As System.Windows.Forms.Panel
    Friend WithEvents pChart1 As System.Windows.Forms.Panel
    Friend WithEvents Panel81 As System.Windows.Forms.Panel
    Friend WithEvents pChart0 As System.Windows.Forms.Panel
    Friend WithEvents Panel79 As System.Windows.Forms.Panel
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents lblPresensi As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Panel86 As System.Windows.Forms.Panel
    Friend WithEvents Panel85 As System.Windows.Forms.Panel
    Friend WithEvents Panel84 As System.Windows.Forms.Panel
    ''' <summary>
    ''' These charts come from System.Windows.Forms.DataVisualization.Charting, so the project must
    ''' reference that assembly.
    ''' </summary>
    Friend WithEvents Chart3 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart2 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Button1 As System.Windows.Forms.Button

    Dim RM As System.Resources.ResourceManager
    ''' <summary>
    ''' Until assigned, these hold their defaults: FormWindowState.Normal, False, and 0.
    ''' </summary>
    Private m_WindowState As FormWindowState
    Private m_MousePressed As Boolean
    Private m_OldX, m_OldY As Integer
    ''' <summary>
    ''' Arrays declared without a size stay Nothing until assigned, so indexing one before then
    ''' throws NullReferenceException.
    ''' </summary>
    Dim TB() As TextBox
    Dim Tambah As Boolean
    Dim Dt() As DateTimePicker
    Dim Cb() As ComboBox
    Dim picCopy As Image
    ''' <summary>
    ''' Each DataTable field starts as Nothing until it is assigned.
    ''' </summary>
    Dim tUtama As DataTable
    Dim tJab() As TextBox
    Dim tJabatan As DataTable
    Dim tGol() As TextBox
    Dim tPangkat As DataTable
    Dim tDik() As TextBox
    Dim tPendik As DataTable
    Dim tLat() As TextBox
    Dim tDiklat As DataTable
End Class
