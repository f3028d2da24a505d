' Declares the controls and per-instance state of a Windows Forms window, and supplies its
' construction and disposal. The constructor calls InitializeComponent, which by designer
' convention creates the declared controls. None of the WithEvents fields should be used before it
' returns. Dispose releases the component container before handing off to the base form.
Imports MySql.Data.MySqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm23_Penghargaan
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Chk4 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk3 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk2 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk1 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk0 As System.Windows.Forms.CheckBox
    Friend WithEvents lblJml As System.Windows.Forms.Label
    Friend WithEvents lblJenis As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Up0 As System.Windows.Forms.Button
    Friend WithEvents Bro0 As System.Windows.Forms.Button
    Friend WithEvents lblFile As System.Windows.Forms.Label
    Friend WithEvents pTopRight As System.Windows.Forms.Panel
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents pAdmin As System.Windows.Forms.Panel
    Friend WithEvents txtFnam As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents cbStat As ComboBox
    Friend WithEvents btnTampil As Button
    Friend WithEvents Up6 As Button
    Friend WithEvents Bro6 As Button
    Friend WithEvents Up5 As Button
    Friend WithEvents Bro5 As Button
    Friend WithEvents Up4 As Button
    Friend WithEvents Bro4 As Button
    Friend WithEvents Up3 As Button
    Friend WithEvents Bro3 As Button
    Friend WithEvents Up2 As Button
    Friend WithEvents Bro2 As Button
    Friend WithEvents Up1 As Button
    Friend WithEvents Bro1 As Button
    Friend WithEvents Prev6 As Button
    Friend WithEvents Prev5 As Button
    Friend WithEvents Prev4 As Button
    Friend WithEvents Prev3 As Button
    Friend WithEvents Prev2 As Button
    Friend WithEvents Prev1 As Button
    Friend WithEvents Prev0 As Button
    Friend WithEvents pCtrl As Panel
    Friend WithEvents Label4 As Label
    Friend WithEvents btnTolak As Button
    Friend WithEvents btnSimpeg As Button
    Friend WithEvents btnSelesai As Button
    Friend WithEvents btnDownload As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents txNo As TextBox
    Friend WithEvents dtNo As DateTimePicker
    Friend WithEvents txStat As TextBox
    Friend WithEvents txTipe As TextBox

    Dim RM As Resources.ResourceManager
    Dim m_WindowState As FormWindowState = FormWindowState.Normal
    Dim m_MousePressed As Boolean
    Dim m_OldX As Integer
    Dim m_OldY As Integer
    Dim tUsul As DataTable
    Dim sUsul As BindingSource

    Dim tDetil As DataTable
    Dim sDetil As BindingSource

    ''' <summary>
    ''' Field initializers run when the form is constructed, before InitializeComponent, so
    ''' Pengguna(0) must already hold a value when the form is created. If it is Nothing, ToString
    ''' throws and the form cannot be created.
    ''' </summary>
    Dim unit As String = mSIPINTER.xUnitInduk(Pengguna(0).ToString)

    ''' <summary>
    ''' VB array bounds are upper indices, so this holds nine slots, 0 to 8.
    ''' </summary>
    Dim sa(8) As TextBox
    Dim MYt() As TextBox
    Dim myChk() As CheckBox
    ''' <summary>
    ''' Each of these arrays has eight slots, 0 to 7, and each slot holds Nothing until it is
    ''' assigned.
    ''' </summary>
    Dim Bro(7) As Button, Upl(7) As Button, Pre(7) As Button
    Dim x As Boolean = False, y As Boolean = False
    Dim MyQ As String
    Dim tDbPNS As DataTable
    Dim ct(7) As Integer
    Dim xTh(1) As String
    Dim gol As String = ""

    ''' <summary>
    ''' Seven slots each, indices 0 to 6, the same range as the suffixes of the Bro, Up and Prev
    ''' buttons.
    ''' </summary>
    Dim RefDok(6) As String
    Dim LokeFile(6) As String
    Dim AllData As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally guarantees MyBase.Dispose runs even if releasing the components throws.
        Try
            ' Managed components are released only on an explicit Dispose call. When disposing is
            ' False the call comes from finalization, where they must not be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
