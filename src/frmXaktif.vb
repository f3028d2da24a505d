''' <summary>
''' Edits one civil servant's status code, institution and pension decree fields in the dbpns row
''' for a NIP, taking the NIP from whichever calling form the shared Jendela value names. Load binds
''' the status combo from kedhuk, keeps the caller in xJendela and the NIP in xNip, then LoadPen
''' copies the stored row into the controls. Save runs ExecutePen, and then it, Cancel and the PicX
''' click each restore Jendela from xJendela, re-enable and show the caller, and close. Dragging the
''' top panel moves the window through the shared m_OldX, m_OldY and m_MousePressed fields.
''' </summary>
Public Class frmXaktif
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' The bit is ORed in so the class styles the base already set are kept.
            cp.ClassStyle = cp.ClassStyle Or &H200
            Return cp
        End Get
    End Property
    Private RM As Resources.ResourceManager
    Private Sub pTop_MouseDown(sender As Object, e As MouseEventArgs) Handles pTop.MouseDown
        ' Only differences between successive points are used, so any fixed reference works as
        ' long as press and move use the same one.
        Dim mp As Point = PointToScreen(e.Location)
        m_OldX = mp.X
        m_OldY = mp.Y
        m_MousePressed = True
    End Sub
    Private Sub pTop_MouseMove(sender As Object, e As MouseEventArgs) Handles pTop.MouseMove
        ' m_WindowState starts as Normal and nothing in this class changes it, so m_MousePressed
        ' alone decides dragging.
        If m_MousePressed = True AndAlso m_WindowState <> FormWindowState.Maximized Then
            Dim mp As Point = PointToScreen(e.Location)
            ' Example: press at (100,50) and move to (110,55), and the form shifts by (10,5).
            Me.Location = New Point(Me.Location.X + mp.X - m_OldX, Me.Location.Y + mp.Y - m_OldY)
            ' The last point is stored so the next move adds only the new step, not the whole
            ' distance since the press.
            m_OldX = mp.X
            m_OldY = mp.Y
        End If
    End Sub

    Private Sub ptop_MouseUp(sender As Object, e As MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub
    Private Sub PicX_MouseDown(sender As Object, e As MouseEventArgs) Handles PicX.MouseDown
        RM = New Resources.ResourceManager("SIPINTER.Resources", Reflection.Assembly.GetExecutingAssembly())
        ' The previous image is disposed before it is replaced so each swap releases the old
        ' bitmap.
        If Me.PicX.Image IsNot Nothing Then Me.PicX.Image.Dispose()
        Me.PicX.Image = DirectCast(RM.GetObject("LeftArrowBlack"), Image)
    End Sub
    Private Sub PicX_MouseMove(sender As Object, e As EventArgs) Handles PicX.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", Reflection.Assembly.GetExecutingAssembly())
        If Me.PicX.Image IsNot Nothing Then Me.PicX.Image.Dispose()
        Me.PicX.Image = DirectCast(RM.GetObject("LeftArrowGray"), Image)
    End Sub
    Private Sub PicX_MouseLeave(sender As Object, e As EventArgs) Handles PicX.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", Reflection.Assembly.GetExecutingAssembly())
        If Me.PicX.Image IsNot Nothing Then Me.PicX.Image.Dispose()
        Me.PicX.Image = DirectCast(RM.GetObject("LeftArrowWhite"), Image)
    End Sub
    Private Sub PicX_Click(sender As Object, e As EventArgs) Handles PicX.Click
        Jendela = xJendela
        ' Any value other than these two just closes this form.
        If Jendela = "Personal" Then
            frm43_Editor.Enabled = True
            frm43_Editor.Visible = True
            frm43_Editor.Focus()
        ElseIf Jendela = "Pensiun" Then
            frm15_Pensiun.Enabled = True
            frm15_Pensiun.Visible = True
            frm15_Pensiun.Focus()
        End If
        Me.Close()
    End Sub
    Private m_WindowState As FormWindowState = FormWindowState.Normal
    Private m_MousePressed As Boolean
    Private m_OldX, m_OldY As Integer
    Dim xNip As String
    Dim xJendela As String
    Private Sub LoadPen(ByVal xNip As String)
        Dim tnpg As New DataTable
        ' Aliases a to g are read back by name below. The joins are written as WHERE conditions,
        ' so a row with no matching kedhuk or instansi code returns nothing and the controls keep
        ' their defaults.
        Dim Q As String = "SELECT a.pns_kedhuk as a,b.ked_kednam as b,a.pns_insduk as c,d.ins_namins as d,a.pns_skpen as e,a.pns_tmtpen as f,a.pns_tglskpen as g " & _
            "FROM dbpns a, kedhuk b, instansi d WHERE a.pns_kedhuk = b.ked_kedkod AND a.pns_pnsnip = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(xNip) & "' AND a.pns_insduk = d.ins_inskod"
        SetTabelPG(tnpg, Q)
        If tnpg.Rows.Count <> 0 Then
            ' Setting Text on the bound combo selects the item whose display name matches.
            cmb.Text = tnpg.Rows(0)("b")
            txt0.Text = tnpg.Rows(0)("c")
            txt1.Text = tnpg.Rows(0)("d").ToString()
            txt2.Text = tnpg.Rows(0)("e") & ""
            ' Null or non-date values fall back to today.
            If IsDate(tnpg.Rows(0)("f")) Then
                dt0.Value = tnpg.Rows(0)("f")
            Else : dt0.Value = Now()
            End If
            If IsDate(tnpg.Rows(0)("g")) Then
                dt1.Value = tnpg.Rows(0)("g")
            Else : dt1.Value = Now()
            End If

        End If

    End Sub
    Private Sub frmXaktif_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim tnpg As New DataTable
        ' An empty status list is reported as a connection failure, and the combo stays unbound.
        SetTabelPG(tnpg, "SELECT ked_kedkod as a, ked_kednam as b FROM kedhuk ORDER BY ked_kedkod")
        If tnpg.Rows.Count <> 0 Then
            cmb.DataSource = tnpg
            cmb.ValueMember = "a"
            cmb.DisplayMember = "b"
        Else : MsgBox("Cek jaringan, tidak dapat tersambung ke server!!", MsgBoxStyle.Critical)
        End If
        tnpg = Nothing

        ' Jendela is shared and the F1 help overwrites it, so the caller is kept here for the
        ' close handlers.
        xJendela = Jendela
        If Jendela = "Pensiun" Then
            lblNam.Text = "Data ASN a.n. " & frm15_Pensiun.txNam.Text & " / NIP. " & frm15_Pensiun.txNip.Text
            ' This preselection stays only when LoadPen finds no row, because a stored status
            ' replaces it.
            cmb.Text = "Pensiun"
            xNip = frm15_Pensiun.txNip.Text
        Else : lblNam.Text = "Data ASN a.n. " & frm43_Editor.tx04.Text & " / NIP. " & frm43_Editor.tx00.Text
            xNip = frm43_Editor.tx00.Text
        End If
        ' This runs after the combo is bound, so the status name from LoadPen can select an item.
        LoadPen(xNip)
        txt2.Focus()
    End Sub
    Private Sub ExecutePen()
        Dim Q As String
        ' With a status chosen, both dates are written. Otherwise only pns_tmtpen is set, parsed
        ' from dt0's text, and pns_tglskpen is left as stored.
        If cmb.Text <> "" Then
            Q = "UPDATE dbpns Set pns_kedhuk = '" & cmb.SelectedValue & "', " &
                     "pns_insduk = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(txt0.Text) & "', " &
                     "pns_skpen = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(txt2.Text) & "', " &
                     "pns_tmtpen = '" & Format(dt0.Value, "yyyy-MM-dd") & "', " &
                     "pns_tglskpen = '" & Format(dt1.Value, "yyyy-MM-dd") & "', " &
                     "pns_updtby = '" & Pengguna(1) & "', " &
                     "pns_updtdt = '" & Format(Now, "yyyy-MM-dd") & "' " &
                     "WHERE pns_pnsnip = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(xNip) & "'"
        Else : Q = "UPDATE dbpns Set pns_kedhuk = '" & cmb.SelectedValue & "', " &
                     "pns_insduk = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(txt0.Text) & "', " &
                     "pns_skpen = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(txt2.Text) & "', " &
                     "pns_tmtpen = '" & Format(CDate(dt0.Text), "yyyy-MM-dd") & "', " &
                     "pns_updtby = '" & Pengguna(1) & "', " &
                     "pns_updtdt = '" & Format(Now, "yyyy-MM-dd") & "' " &
                     "WHERE pns_pnsnip = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(xNip) & "'"
        End If
        ' Eksekusi runs the single UPDATE, and it is keyed only on the NIP kept at Load.
        Eksekusi(Q)

    End Sub

    Private Sub btBatal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btBatal.Click
        Jendela = xJendela
        If Jendela = "Personal" Then
            frm43_Editor.Enabled = True
            frm43_Editor.Visible = True
            frm43_Editor.Focus()
        ElseIf Jendela = "Pensiun" Then
            frm15_Pensiun.Enabled = True
            frm15_Pensiun.Visible = True
            frm15_Pensiun.Focus()
        End If
        Me.Close()
    End Sub

    Private Sub cmb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb.SelectedIndexChanged
        ' The test compares the display name, and txt0 is still written by ExecutePen while it is
        ' hidden.
        If cmb.Text = "Pindah Instansi" Then
            txt0.Visible = True
            txt1.Visible = True
            lblIns.Visible = True
        Else
            txt0.Visible = False
            txt1.Visible = False
            lblIns.Visible = False
        End If
    End Sub

    Private Sub btSimpan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSimpan.Click
        ' Jendela is restored before saving, so the branch below reaches the form that opened this
        ' one.
        Jendela = xJendela
        ExecutePen()
        If Jendela = "Personal" Then
            frm43_Editor.Enabled = True
            frm43_Editor.Visible = True
            frm43_Editor.Focus()
        ElseIf Jendela = "Pensiun" Then
            frm15_Pensiun.Enabled = True
            frm15_Pensiun.Visible = True
            frm15_Pensiun.Focus()
        End If
        Me.Close()
    End Sub

    Private Sub txt0_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt0.KeyDown
        If e.KeyCode = Keys.F1 Then
            ' Jendela is overwritten here (and frmBantu leaves "Personal" in it). The close handlers
            ' put back the caller's value kept at Load before they read it.
            Jendela = "Aktifasi"
            Cari = "11"
            ' This form is disabled while frmBantu is open, so input goes to the help form.
            Me.Enabled = False
            frmBantu.Show()
            frmBantu.Focus()
        End If
    End Sub
End Class
