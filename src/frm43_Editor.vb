' Partial form class declaring the controls for a work-history section (a DataGridView named
' DGVRWKERJA inside a panel, plus text boxes, a date picker and buttons) and the form-level state
' the rest of the class uses. The Dik, Jab, Gol, LatTek, LatPim, KGB, TGSTAM and RWKERJA groups
' each get a DataTable, a BindingSource and an Integer position. The extra tables trGol, trGolKGB,
' tbRefTgs and tJnsTgsTam sit next to the groups whose prefixes they share. Every field here is
' declared without an initializer, so reference types start as Nothing, numbers as 0 and flags as
' False.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm43_Editor
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblRWKERJA As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents tRwKerja5 As System.Windows.Forms.TextBox
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents dtRwKerja0 As System.Windows.Forms.DateTimePicker
    Friend WithEvents tRwKerja1 As System.Windows.Forms.TextBox
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents btRwKerja4 As System.Windows.Forms.Button
    Friend WithEvents btRwKerja3 As System.Windows.Forms.Button
    Friend WithEvents btRwKerja2 As System.Windows.Forms.Button
    Friend WithEvents btRwKerja1 As System.Windows.Forms.Button
    Friend WithEvents tRwKerja2 As System.Windows.Forms.TextBox
    Friend WithEvents btSRwKerja As System.Windows.Forms.Button
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents pKer1 As System.Windows.Forms.Panel
    Friend WithEvents DGVRWKERJA As System.Windows.Forms.DataGridView
    Friend WithEvents tRWkerja6 As System.Windows.Forms.TextBox
    Friend WithEvents lblCetakHD As System.Windows.Forms.Label
    Friend WithEvents pSuperAdmin As System.Windows.Forms.Panel

    Dim RM As System.Resources.ResourceManager
    ''' <summary>
    ''' This flag and the two coordinates after it record that a mouse button is down and the last
    ''' pointer position; until code sets them they hold False, 0 and 0.
    ''' </summary>
    Private m_MousePressed As Boolean
    Private m_OldX As Integer
    Private m_OldY As Integer

    Dim tPNS As DataTable
    Dim sPNS As BindingSource
    Dim tRefGol As DataTable
    Dim tKedhuk As DataTable

    ''' <summary>
    ''' Nullable, so "no date" stays distinct from Date.MinValue; reading .Value while it is empty
    ''' throws InvalidOperationException, so check HasValue first.
    ''' </summary>
    Dim MtmtGol As Date?
    Dim MGol As Integer
    Dim Mmk As String
    Dim xtkDik As String
    Dim tPeg As DataTable
    Dim sPeg As BindingSource

    Dim picCopy As Image

    Dim tbDik As DataTable
    Dim bsDik As BindingSource
    Dim PosDik As Integer

    Dim tbJab As DataTable
    Dim bsJab As BindingSource
    Dim PosJab As Integer

    Dim tbGol As DataTable
    Dim bsGol As BindingSource
    Dim PosGol As Integer
    Dim trGol As DataTable

    Dim tbLatTek As DataTable
    Dim bsLatTek As BindingSource
    Dim PosLatTek As Integer

    Dim tbLatPim As DataTable
    Dim bsLatPim As BindingSource
    Dim PosLatpIM As Integer

    Dim tbKGB As DataTable
    Dim bsKGB As BindingSource
    Dim PosKGB As Integer
    Dim trGolKGB As DataTable

    Dim tbTGSTAM As DataTable
    Dim bsTGSTAM As BindingSource
    Dim tbRefTgs As DataTable
    Dim bsRefTgs As BindingSource
    Dim PosTGSTAM As Integer
    Dim tJnsTgsTam As DataTable

    Dim tbRWKERJA As DataTable
    Dim bsRWKERJA As BindingSource
    Dim PosRWKERJA As Integer

    ''' <summary>
    ''' These control arrays are declared without bounds, so they are Nothing until they are sized
    ''' or assigned, and indexing one before that throws NullReferenceException.
    ''' </summary>
    Dim tPar() As TextBox
    Dim tIs() As TextBox
    Dim tAnk() As TextBox
    Dim cAnk() As ComboBox
    Dim sAnak As BindingSource
End Class
