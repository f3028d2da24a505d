' Shows a borderless dialog that reads the pending record from the temp table, looks up officials
' for that record's unit code, lets the user pick two of them, writes the picks back to temp and
' opens frmRptCuti. Load reads temp and calls BukaUnit, which fills cb0 and cb1 with their bound
' text boxes; btnCetak then saves and shows the report. The shared Jendela value picks which
' branch runs in Load, PicX_Click and btnCetak. The pTop mouse handlers drag the form, and PicX
' acts as its close button.
Option Explicit On

Imports System.Data

Public Class frmPreprint
    ''' <summary>
    ''' Each combo gets its own table and BindingSource, so cb0 and cb1 keep separate current rows
    ''' even though both are filled by the same query.
    ''' </summary>
    Dim tBantu, tBantu2 As DataTable, sBantu, sBantu2 As BindingSource
    Dim RM As System.Resources.ResourceManager
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' CS_NOCLOSE disables the window's close command, so the form is left through
            ' PicX_Click.
            Const CS_NOCLOSE As Integer = &H200
            cp.ClassStyle = cp.ClassStyle Or CS_NOCLOSE
            Return cp
        End Get
    End Property
    ''' <summary>
    ''' Dragging is blocked only while this holds Maximized, and only its declaration sets it.
    ''' </summary>
    Private m_WindowState As FormWindowState = FormWindowState.Normal
    Private m_MousePressed As Boolean
    Private m_OldX, m_OldY As Integer
    Private Sub pTop_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        ' Only the change between successive points is used, so any constant offset from
        ' converting through the form cancels out.
        Dim pt As Point = Me.PointToScreen(New Point(e.X(), e.Y()))
        m_OldX = pt.X()
        m_OldY = pt.Y
        m_MousePressed = True
    End Sub
    Private Sub pTop_MouseMove(ByVal sender As System.Object, _
       ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        If m_MousePressed AndAlso m_WindowState <> FormWindowState.Maximized Then
            Dim pt As Point = Me.PointToScreen(New Point(e.X(), e.Y()))
            ' For example, with the form at (100,50), an old point of (300,200) and a new point of
            ' (310,195), the form moves to (110,45).
            Dim x As Integer = Me.Location.X + (pt.X - m_OldX)
            Dim y As Integer = Me.Location.Y + (pt.Y - m_OldY)
            Me.Location = New Point(x, y)
            m_OldX = pt.X
            m_OldY = pt.Y
        End If
    End Sub
    Private Sub ptop_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub
    Private Sub PicX_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicX.MouseDown
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        ' The old image is disposed before the next arrow image is loaded, so hover changes do not
        ' pile up undisposed images.
        If Me.PicX.Image IsNot Nothing Then Me.PicX.Image.Dispose()
        Me.PicX.Image = CType(RM.GetObject("LeftArrowBlack"), Image)
    End Sub
    Private Sub PicX_MouseMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicX.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If Me.PicX.Image IsNot Nothing Then Me.PicX.Image.Dispose()
        Me.PicX.Image = CType(RM.GetObject("LeftArrowGray"), Image)
    End Sub
    Private Sub PicX_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicX.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If Me.PicX.Image IsNot Nothing Then Me.PicX.Image.Dispose()
        Me.PicX.Image = CType(RM.GetObject("LeftArrowWhite"), Image)
    End Sub
    Private Sub PicX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicX.Click
        ' Only "CutiDetil" shows frm21_Cuti again; any other value just closes this form.
        Select Case Jendela
            Case "CutiDetil"
                frm21_Cuti.Visible = True
                frm21_Cuti.Focus()
        End Select
        tBantu = Nothing
        sBantu = Nothing
        tBantu2 = Nothing
        sBantu2 = Nothing
        Me.Close()
    End Sub
    Private Function Kutip(ByVal s As String) As String
        ' Doubles single quotes so the value can sit inside an SQL string literal, so O'Neil
        ' becomes O''Neil.
        Return Replace(s, "'", "''")
    End Function
    Private Sub BukaUnit(ByVal xUnit As String)
        Dim xSQL As String = ""
        tBantu = New DataTable
        xUnit = Kutip(xUnit)
        ' Matches the full code and its prefixes of length 1, 3, 5, 7, 8 and 11. For "12345678",
        ' kodes "1", "123", "12345", "1234567" and "12345678" can match, and ORDER BY puts the
        ' shortest prefix first.
        xSQL = "SELECT x.jabatan as a,x.nama as b,x.nip as c,x.kode as d " & _
               "FROM kepala_unor x " & _
               "WHERE x.kode = '" & xUnit & "' OR " & _
                     "x.kode = substring('" & xUnit & "' FROM 1 FOR 1) OR " & _
                     "x.kode = substring('" & xUnit & "' FROM 1 FOR 3) OR " & _
                     "x.kode = substring('" & xUnit & "' FROM 1 FOR 5) OR " & _
                     "x.kode = substring('" & xUnit & "' FROM 1 FOR 7) OR " & _
                     "x.kode = substring('" & xUnit & "' FROM 1 FOR 8) OR " & _
                     "x.kode = substring('" & xUnit & "' FROM 1 FOR 11) " & _
               "ORDER BY x.kode"
        SetTabelPG(tBantu, xSQL)
        If tBantu.Rows.Count <> 0 Then
            sBantu = New BindingSource
            sBantu.DataSource = tBantu
            ' frmPreprint_Load overwrites txt0 with temp's e right after this call.
            Me.txt0.Text = tBantu.Rows(0)("d").ToString
            Me.cb0.DataSource = sBantu
            Me.cb0.ValueMember = "b"
            Me.cb0.DisplayMember = "a"
            Me.txt2.DataBindings.Clear()
            Me.txt3.DataBindings.Clear()
            Me.txt2.DataBindings.Add(New Binding("Text", sBantu, "b", True))
            Me.txt3.DataBindings.Add(New Binding("Text", sBantu, "c", True))

            tBantu2 = New DataTable
            sBantu2 = New BindingSource
            ' The query runs a second time into its own table, so cb1 moves independently of cb0.
            SetTabelPG(tBantu2, xSQL)
            sBantu2.DataSource = tBantu2
            Me.cb1.DataSource = sBantu2
            Me.cb1.ValueMember = "b"
            Me.cb1.DisplayMember = "a"
            Me.txt4.DataBindings.Clear()
            Me.txt5.DataBindings.Clear()
            Me.txt4.DataBindings.Add(New Binding("Text", sBantu2, "b", True))
            Me.txt5.DataBindings.Add(New Binding("Text", sBantu2, "c", True))
        End If
    End Sub
    Private Sub frmPreprint_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        tBantu = Nothing
        sBantu = Nothing
        tBantu2 = Nothing
        sBantu2 = Nothing
    End Sub
    Private Sub frmPreprint_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim tbl As New DataTable
        ' Rows(0) below needs temp to hold at least one row, or an exception is thrown.
        BukaTabel(tbl, "SELECT e,v,w,aa,ae FROM temp")
        Select Case Jendela
            Case "CutiDetil"
                BukaUnit(tbl.Rows(0)("ae"))
                Me.txt0.Text = tbl.Rows(0)("e")
            Case "HargaDetil"
                BukaUnit(tbl.Rows(0)("ae"))
                Me.txt0.Text = tbl.Rows(0)("e")
        End Select
        tbl = Nothing
    End Sub
    Private Sub btnCetak_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCetak.Click
        Select Case Jendela
            Case "CutiDetil"
                ' With no WHERE clause, every row in temp is updated; w and ae get the combos'
                ' display text, and x, y, af and ag get the bound values.
                EntryData("UPDATE temp SET e = '" & Kutip(UCase(Me.txt0.Text)) & "',w = '" & Kutip(Me.cb0.Text) & "',x = '" & Kutip(Me.txt2.Text) & "',y = '" & Kutip(Me.txt3.Text) & "',ae = '" & Kutip(Me.cb1.Text) & "',af = '" & Kutip(Me.txt4.Text) & "',ag = '" & Kutip(Me.txt5.Text) & "'")
                ' Only "CutiDetil" is handled, so the button does nothing for "HargaDetil".
                frmRptCuti.Show() : frmRptCuti.Focus()
        End Select
    End Sub
End Class
