' Declares a Windows Forms form's controls and per-instance state: text box arrays, DataTable and
' BindingSource pairs, a ResourceManager, and a Boolean with two integers. No methods exist here,
' so every field starts as Nothing, False or zero.
Imports MySql.Data.MySqlClient
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frm70_SKP
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events through Handles clauses.
    ''' </summary>
    Friend WithEvents BtUrt7 As System.Windows.Forms.Button
    Friend WithEvents KritNPK As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PgrdSkpDet As System.Windows.Forms.Panel
    Friend WithEvents pGRDSKP As System.Windows.Forms.Panel
    Friend WithEvents pLine0 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pLine1 As System.Windows.Forms.Panel
    Friend WithEvents pLine3 As System.Windows.Forms.Panel

#Region "VARIABEL"
    Dim RM As Resources.ResourceManager
    Dim bsSKP As BindingSource

    ''' <summary>
    ''' Declared without bounds, these arrays stay Nothing until assigned, so indexing them before
    ''' then throws NullReferenceException.
    ''' </summary>
    Private txtSKP() As TextBox
    Private txtSKPdet() As TextBox

    Private txtUrtug() As TextBox
    Private txtprog() As TextBox

    Dim tSKPdetil As DataTable
    Dim bsSKPdet As BindingSource

    Dim tUrtug As DataTable
    Dim bsUrtug As BindingSource
    Dim tProg As DataTable
    Dim bsProg As BindingSource

    Dim tTgsTam As DataTable
    Dim bsTgsTam As BindingSource


    Dim tSkpTabel As DataTable

    ''' <summary>
    ''' These start as False, 0 and 0 until something assigns them.
    ''' </summary>
    Dim m_MousePressed As Boolean
    Dim m_OldX As Integer
    Dim m_OldY As Integer
#End Region

End Class
