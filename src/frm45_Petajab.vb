' Declares the fields of a Windows Forms form: designer-placed controls (picture boxes, panels,
' labels, the text boxes txt0 to txt7 and a chart) and private state. That state is made of data
' tables, text box arrays, a resource manager, a saved window state and mouse position fields.
' Only declarations appear here; no member reads or sets any of them.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient

Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm45_Petajab
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents on these controls lets methods of the class attach to their events through
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents PicL2 As System.Windows.Forms.PictureBox
    Friend WithEvents pPendik As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PicL1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txt0 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents pic As System.Windows.Forms.PictureBox
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt7 As System.Windows.Forms.TextBox
    Friend WithEvents txt5 As System.Windows.Forms.TextBox
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt6 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents pChart0 As System.Windows.Forms.Panel
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Panel79 As System.Windows.Forms.Panel
    Friend WithEvents Panel84 As System.Windows.Forms.Panel
    Friend WithEvents Label40 As System.Windows.Forms.Label

    ''' <summary>
    ''' Dim at class level declares Private fields, and these tables start as Nothing until
    ''' assigned.
    ''' </summary>
    Dim tPetaJab As DataTable
    Dim xRW As String

    Dim RM As System.Resources.ResourceManager

    ''' <summary>
    ''' The integers start at zero and the Boolean at False until set.
    ''' </summary>
    Private m_WindowState As FormWindowState
    Private m_MousePressed As Boolean
    Private m_OldX As Integer
    Private m_OldY As Integer

    ''' <summary>
    ''' Each array is declared with no size, so it is Nothing and must be created or assigned before
    ''' any index is used.
    ''' </summary>
    Dim tJab() As TextBox
    Dim tJabatan As DataTable
    Dim tDik() As TextBox
    Dim tPendik As DataTable
    Dim tLatPim() As TextBox
    Dim tDiklatPim As DataTable
    Dim tLat() As TextBox
    Dim tDiklat As DataTable

End Class
