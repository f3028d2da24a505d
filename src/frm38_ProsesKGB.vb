''' <summary>
''' Lists employees from dukpns whose ID digits match a chosen year's parity and a chosen month,
''' next to their newest rwberkala record and a matching rwgolru grade record, and shows them in a
''' grid. LoadData builds the query and fills the shared tBerkala through SetTabelPG, SetBindingKGB
''' binds that table through a fresh sBerkala, and SetDGVKGB then hides and labels columns by
''' position. The top panel drags the window, the PicX picture swaps arrow images on hover, and
''' clicking it returns to frm0_menu. The load handler fills the year and month choices.
''' </summary>
Public Class frm38_ProsesKGB

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' Adding the Win32 CS_NOCLOSE class style (&H200) disables the window's Close command,
            ' so PicX is the way back to the menu.
            cp.ClassStyle = cp.ClassStyle Or &H200
            Return cp
        End Get
    End Property

    Dim RM As Resources.ResourceManager

    Private m_WindowState As System.Windows.Forms.FormWindowState = System.Windows.Forms.FormWindowState.Normal
    Private m_MousePressed As Boolean
    Private m_OldX As Integer
    Private m_OldY As Integer

    Dim tBerkala As DataTable
    Dim sBerkala As BindingSource

    Private Sub pTop_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        ' Screen coordinates are stored so the reference point stays fixed while the form itself
        ' moves under the cursor.
        Dim pos As Point = Me.PointToScreen(e.Location)
        m_OldX = pos.X
        m_OldY = pos.Y
        m_MousePressed = True
    End Sub

    Private Sub pTop_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        ' No drag happens when m_WindowState is Maximized.
        If m_MousePressed AndAlso m_WindowState <> System.Windows.Forms.FormWindowState.Maximized Then
            Dim pos As Point = Me.PointToScreen(e.Location)
            ' The form moves by the cursor's change since the last event, e.g. pressed at (100,50)
            ' and now at (110,55) shifts the form by (10,5).
            Me.Location = New Point(Me.Location.X + (pos.X - Me.m_OldX), Me.Location.Y + (pos.Y - Me.m_OldY))
            Me.m_OldX = pos.X
            Me.m_OldY = pos.Y
        End If
    End Sub

    Private Sub ptop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        Me.m_MousePressed = False
    End Sub
    'Untuk mengganti warna (LeftArrowBlack.png dan LeftArrowGray.png) jika panah kiri di hover atau ditunjuki cursor
    Private Sub PicX_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicX.MouseDown
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        ' The old image is disposed before it is replaced, so repeated hover events do not pile up
        ' undisposed bitmaps.
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowBlack")
    End Sub
    Private Sub PicX_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowGray") 'saat diarahkan pointer
    End Sub
    Private Sub PicX_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowWhite") 'saat tidak diarahkan pointer
    End Sub

    Private Sub frm38_ProsesKGB_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only the current year and the next one are offered, with months 1 to 12.
        Dim thn As Integer = Year(Now())
        cmbTh.Items.Add(thn)
        cmbTh.Items.Add(thn + 1)
        For i As Integer = 1 To 12
            cmbBln.Items.Add(i)
        Next
    End Sub
    Private Sub PicX_Click(sender As Object, e As EventArgs) Handles PicX.Click
        ' The menu is shown and re-enabled before this form closes, then given focus.
        frm0_menu.Visible = True : frm0_menu.Enabled = True : Me.Close() : frm0_menu.Focus()
    End Sub
    Private Sub LoadData(ByVal Th As Integer, ByVal bl As Integer)
        Me.Cursor = Cursors.WaitCursor
        Dim strQuery As String
        tBerkala = New DataTable

        Dim ket As Integer = 0
        ' An even year gives ket 0 and an odd year gives 1, so Th=2024 keeps IDs whose characters
        ' 9 to 12, read as an integer, are even.
        If Th Mod 2 = 0 Then
            ket = 0
        Else
            ket = 1
        End If
        ' DISTINCT ON(nip) with ORDER BY nip, tmtbrkl DESC keeps only the latest rwberkala row per
        ' ID, and the LEFT JOINs keep employees who have no such row or no matching rwgolru
        ' record, leaving those columns null. Characters 13 and 14 of the ID must equal bl, so
        ' bl=3 matches "03".
        strQuery = "SELECT z.a,z.b,z.c,z.d,z.e,z.f,z.g,z.h,z.i,z.j,y.gol_tmtgol AS k,y.gol_noskep AS l,
            y.gol_tgskep AS m,y.gol_mkth AS n,y.gol_mkbl AS o,y.gol_pejabat, z.pejabat,z.tmtbrkl,z.skbrkl,z.tglbrkl,z.mkth,z.mkbl,z.pokokbrkl 
            FROM (SELECT m.pns_pnsnip as a, fullname(m.pns_glrdpn,m.pns_pnsnam,m.pns_glrblk) as b,
            m.lhr_namkab AS c,m.pns_tgllhrdt AS d,m.nm_gol AS e,m.pns_tmtgol AS f,m.pns_thnker AS g,
            m.pns_blnker AS h,m.jab AS i,m.nminsduk AS j,n.pejabat,n.tmtbrkl,n.skbrkl,n.tglbrkl,n.mkth,n.mkbl,n.pokokbrkl,
            m.pns_golru,m.pns_unitor,m.pns_jnsjab 
            FROM dukpns m LEFT JOIN (SELECT DISTINCT ON(nip) pejabat,nip,tmtbrkl,skbrkl,tglbrkl,mkth,mkbl,pokokbrkl 
            FROM rwberkala ORDER BY nip, tmtbrkl DESC) n ON m.pns_pnsnip = n.nip 
            WHERE CAST(SUBSTRING(m.pns_pnsnip FROM 9 FOR 4) AS INTEGER) % 2 = " & ket & " AND 
            CAST(SUBSTRING(m.pns_pnsnip FROM 13 FOR 2) AS INTEGER) = " & bl & ") z 
            LEFT JOIN rwgolru y ON z.a = y.gol_pnsnip AND z.pns_golru = y.gol_kodgol 
            AND y.gol_jeniskp <> '02' ORDER BY z.pns_unitor,z.pns_golru DESC,
            z.f,z.pns_jnsjab,z.g DESC,z.h DESC"

        SetTabelPG(tBerkala, strQuery)
        ' With no rows the grid is unbound and the count label shows zero.
        If tBerkala.Rows.Count = 0 Then
            grdBerkala.DataSource = Nothing
            lblBerkala.Text = "Jumlah : 0 baris"
            Me.Cursor = Cursors.Default
        Else
            SetBindingKGB(True)
            Me.Cursor = Cursors.Default
            ' The count is read from the grid after binding, so it reflects the bound rows.
            lblBerkala.Text = "Jumlah : " & grdBerkala.RowCount & " baris"
        End If
        grdBerkala.Enabled = True
    End Sub

    Private Sub SetBindingKGB(ByVal stat As Boolean)
        ' Each call makes a new BindingSource, and stat False leaves the grid unbound.
        sBerkala = New BindingSource

        sBerkala.DataSource = Nothing
        grdBerkala.DataSource = Nothing

        If stat Then
            sBerkala.DataSource = tBerkala
            grdBerkala.DataSource = sBerkala

            SetDGVKGB()

        End If
    End Sub

    Private Sub SetDGVKGB()
        With grdBerkala
            ' Column indexes follow the SELECT order (0 a, 2 c, 3 d, 4 e, 16 pejabat, 17 tmtbrkl
            ' to 22 pokokbrkl), so reordering the query's columns changes which ones are hidden
            ' and renamed.
            If .RowCount <> 0 Then
                .Columns(0).Visible = False
                .Columns(4).Width = 40
                .Columns(2).Visible = False
                .Columns(3).Visible = False
                .Columns(18).Width = 120
                .Columns(17).Width = 70
                .Columns(19).Width = 70
                .Columns(20).Width = 30
                .Columns(21).Width = 30
                .Columns(22).Width = 80
                .Columns(16).Width = 150
                .Columns(4).HeaderText = "GOL"
                .Columns(18).HeaderText = "NO SK"
                .Columns(17).HeaderText = "TMT"
                .Columns(19).HeaderText = "TGL"
                .Columns(20).HeaderText = "TH"
                .Columns(21).HeaderText = "BK"
                .Columns(22).HeaderText = "GAJI POKOK"
                .Columns(16).HeaderText = "PEJABAT TTD"

                GridColor(grdBerkala, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
            End If
        End With
    End Sub

End Class
