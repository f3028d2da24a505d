' Declares the editor form's fields, grouped by the sections named in its comments: arrays of text
' boxes, pickers, combo boxes and buttons, plus strings, Boolean flags and data tables. The fields
' start empty, False or with unfilled slots, and New builds the designer controls through
' InitializeComponent.
Partial Public Class frm43_Editor
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim m_WindowState As FormWindowState = FormWindowState.Normal

    'Biodata
    Dim tx(50) As TextBox
    Dim Tambah As Boolean = False
    ''' <summary>
    ''' In Visual Basic the number is the upper bound, so Dt(7) holds eight pickers at indexes 0 to
    ''' 7, and every slot is Nothing until a control is assigned.
    ''' </summary>
    Dim Dt(7) As DateTimePicker
    Dim Cb(9) As ComboBox
    Dim btPer(4) As Button
    Dim btSpeg(5) As Button
    'Dik
    Dim txDik(10) As TextBox
    Dim btDik(5) As Button
    ''' <summary>
    ''' These strings start empty rather than Nothing, so they can be compared or joined without a
    ''' null check.
    ''' </summary>
    Dim GlrBlkFix As String = ""
    Dim GlrDpFix As String = ""
    Dim DikHir As String = ""
    Dim ThDik As String = ""
    Dim TkDikHir As String = ""
    Dim PlusDik As Boolean = False

    'Jabatan
    Dim txJab(10) As TextBox
    Dim dtJab(4) As DateTimePicker
    Dim cbJab(3) As ComboBox
    Dim btJab(5) As Button
    Dim PlusJab As Boolean = False

    'Golongan
    Dim txGol(11) As TextBox
    Dim dtGol(2) As DateTimePicker
    Dim cbGol(2) As ComboBox
    Dim btGol(5) As Button
    Dim PlusGol As Boolean = False

    'LatTek
    Dim txLatTek(10) As TextBox
    Dim dtLatTek(2) As DateTimePicker
    Dim btLatTek(5) As Button
    Dim PlusLatTek As Boolean = False

    'LatPIM
    Dim txLatPim(5) As TextBox
    Dim dtLatPim(2) As DateTimePicker
    Dim btLatPim(5) As Button
    Dim PlusLatPIM As Boolean = False

    'KGB
    Dim txKGB(11) As TextBox
    Dim dtKGB(2) As DateTimePicker
    Dim cbKGB(2) As ComboBox
    Dim btKGB(5) As Button
    Dim PlusKGB As Boolean = False

    'TGSTAFF
    Dim txTGSTAM(11) As TextBox
    Dim dtTGSTAM(2) As DateTimePicker
    Dim cbTGSTAM(2) As ComboBox
    Dim btTGSTAM(5) As Button
    Dim PlusTGSTAM As Boolean = False

    'R WKERJA
    Dim txRWKERJA(6) As TextBox
    Dim dtRWKERJA(1) As DateTimePicker
    Dim btRWKERJA(5) As Button
    Dim PlusRWKERJA As Boolean = False

    'Keluarga
    Dim tParents As New DataTable
    ''' <summary>
    ''' Each table is created with the form, so the field is never Nothing but has no columns or
    ''' rows until filled.
    ''' </summary>
    Dim tIstri As New DataTable
    Dim TambahIs As Boolean = False
    Dim tAnak As New DataTable
    Dim TambahAnak As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block runs the base disposal even if disposing the component list throws.
        Try
            ' The component list is disposed only on an explicit Dispose, not during finalization,
            ' and only when it exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
