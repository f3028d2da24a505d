' Holds the form's shared state plus its construction and disposal.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient
Partial Public Class frm25_KP
    Inherits System.Windows.Forms.Form

    Dim m_WindowState As FormWindowState = Windows.Forms.FormWindowState.Normal
    ''' <summary>
    ''' Runs when the form is created, before InitializeComponent, reading the first Pengguna entry.
    ''' </summary>
    Dim unit As String = xUnitInduk(Pengguna(0).ToString)
    ''' <summary>
    ''' Bounds are inclusive, so this holds nine text boxes and each button array below holds eight.
    ''' </summary>
    Dim sa(8) As TextBox
    Dim Bro(7) As Button
    Dim Upl(7) As Button
    Dim Pre(7) As Button
    Dim x As Boolean = False
    Dim y As Boolean = False
    Dim ct(7) As Integer
    Dim xTh(1) As String
    Dim gol As String = ""
    Dim RefDok(6) As String
    Dim LokeFile(6) As String
    ''' <summary>
    ''' Builds a text date for 1 April of next year, converted implicitly to Date.
    ''' </summary>
    Dim dtPeriode As Date = CStr(Year(Now) + 1) + "-04-01"

    'Required by the Windows Form Designer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is disposed even if component disposal throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
