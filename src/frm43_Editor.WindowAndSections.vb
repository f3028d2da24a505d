' Handles the window behaviour and the collapsible layout of an editor form. A top panel works as
' a drag handle, picture boxes act as toggle buttons, and a left sidebar holds four stacked
' sections that behave as an accordion. A section counts as collapsed when its height is exactly
' 24, and a sub-panel or the sidebar width follows the same rule. Each click, hover and leave
' handler reads that size to choose both the new layout and the arrow image, so the icon always
' follows the size. Opening the history or family section reloads its data for the key in tKey,
' and typing an 18-character key loads the photo and personal data.
Partial Public Class frm43_Editor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes the class style that the base form builds and ORs in one extra bit, so the default
    ''' flags stay in place.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or &H200
            Return cp
        End Get
    End Property
    ''' <summary>
    ''' Dragging starts here. The cursor is stored in screen coordinates because the form moves
    ''' under the cursor, and client coordinates would shift with it.
    ''' </summary>
    Private Sub pTop_MouseDown(sender As Object, e As MouseEventArgs) Handles pTop.MouseDown
        Dim pointAbsolute = PointToScreen(e.Location)
        m_OldX = pointAbsolute.X
        m_OldY = pointAbsolute.Y
        m_MousePressed = True
    End Sub

    ''' <summary>
    ''' Each move shifts the form by the cursor's screen delta since the last event. For example, a
    ''' move from (100,100) to (110,95) moves the form right by 10 and up by 5.
    ''' </summary>
    Private Sub pTop_MouseMove(sender As Object, e As MouseEventArgs) Handles pTop.MouseMove
        ' Nothing moves unless a press was recorded on pTop, and nothing moves while m_WindowState
        ' says the form is maximized.
        If m_MousePressed AndAlso m_WindowState <> FormWindowState.Maximized Then
            Dim pointAbsolute = PointToScreen(e.Location)
            Me.Location = New Point(Me.Location.X + (pointAbsolute.X - m_OldX), Me.Location.Y + (pointAbsolute.Y - m_OldY))
            ' The new position becomes the reference for the next delta. Without it, each move
            ' would add up the total offset again.
            m_OldX = pointAbsolute.X
            m_OldY = pointAbsolute.Y
        End If
    End Sub

    ''' <summary>
    ''' Clearing the flag ends the drag, so later mouse moves over pTop no longer move the form.
    ''' </summary>
    Private Sub ptop_MouseUp(sender As Object, e As MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub

    '1.Setting untuk form 
    Private Sub PicX_MouseDown(sender As Object, e As MouseEventArgs) Handles PicX.MouseDown
        ' The PicX image gives press, hover and leave feedback with black, gray and white arrows.
        ' The old image is disposed before each swap so its resources are released.
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowBlack"), Image)
    End Sub
    Private Sub PicX_MouseMove(sender As Object, e As EventArgs) Handles PicX.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowGray"), Image)
    End Sub
    Private Sub PicX_MouseLeave(sender As Object, e As EventArgs) Handles PicX.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowWhite"), Image)
    End Sub
    ''' <summary>
    ''' Clicking PicC toggles the sidebar pLeft0 between 24 pixels and 350 pixels wide. The
    ''' condition reads the width before it changes, so the chosen image matches the new state.
    ''' </summary>
    Private Sub PicP1_Click(sender As Object, e As EventArgs) Handles PicC.Click
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If pLeft0.Width = 24 Then
            pLeft0.Width = 350
            If PicC.Image IsNot Nothing Then PicC.Image.Dispose()
            PicC.Image = CType(RM.GetObject("BlueRightArrow"), Image)
        Else
            pLeft0.Width = 24
            If PicC.Image IsNot Nothing Then PicC.Image.Dispose()
            PicC.Image = CType(RM.GetObject("BlueDownArrow"), Image)
        End If
    End Sub
    ''' <summary>
    ''' Hovering shows the darker variant of the arrow that matches the current sidebar width. The
    ''' leave handler below restores the normal variant.
    ''' </summary>
    Private Sub PicP1_MouseMove(sender As Object, e As EventArgs) Handles PicC.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If pLeft0.Width = 24 Then
            If PicC.Image IsNot Nothing Then PicC.Image.Dispose()
            PicC.Image = CType(RM.GetObject("BlueDownArrowTua"), Image)
        Else
            If PicC.Image IsNot Nothing Then PicC.Image.Dispose()
            PicC.Image = CType(RM.GetObject("BlueRightArrowTua"), Image)
        End If
    End Sub
    Private Sub PicP1_MouseLeave(sender As Object, e As EventArgs) Handles PicC.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If pLeft0.Width = 24 Then
            If PicC.Image IsNot Nothing Then PicC.Image.Dispose()
            PicC.Image = CType(RM.GetObject("BlueDownArrow"), Image)
        Else
            If PicC.Image IsNot Nothing Then PicC.Image.Dispose()
            PicC.Image = CType(RM.GetObject("BlueRightArrow"), Image)
        End If
    End Sub
    ''' <summary>
    ''' Shows and re-enables frm0_menu before closing this form, then gives the menu the focus.
    ''' </summary>
    Private Sub PicX_Click(sender As Object, e As EventArgs) Handles PicX.Click
        frm0_menu.Visible = True
        frm0_menu.Enabled = True
        Me.Close()
        frm0_menu.Focus()
    End Sub
    'setpanel left
    Private Sub SetPanel(xpanel As String, stat As Boolean)
        ' The expanded height is the main panel's height minus a fixed 72 pixels. For example,
        ' when pMain0 is 600 pixels high, an opened section becomes 528 pixels high.
        Dim mY As Integer = 72
        Dim mMax As Integer = (pMain0.Height) - (mY)

        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        ' The named section is opened or collapsed, and in every case the other three sections are
        ' set to 24 pixels. At most one section is therefore open after a call. A name that
        ' matches no case leaves all heights unchanged.
        Select Case xpanel
            Case "personal"
                If stat Then
                    p0Personal.Height = mMax
                Else
                    p0Personal.Height = 24
                End If
                p0Riwayat.Height = 24
                p0Keluarga.Height = 24
                p0Disiplin.Height = 24
            Case "riwayat"
                If stat Then
                    p0Riwayat.Height = mMax
                Else
                    p0Riwayat.Height = 24
                End If
                p0Personal.Height = 24
                p0Keluarga.Height = 24
                p0Disiplin.Height = 24
            Case "keluarga"
                If stat Then
                    p0Keluarga.Height = mMax
                Else
                    p0Keluarga.Height = 24
                End If
                p0Personal.Height = 24
                p0Riwayat.Height = 24
                p0Disiplin.Height = 24
            Case "disiplin"
                If stat Then
                    p0Disiplin.Height = mMax
                Else
                    p0Disiplin.Height = 24
                End If
                p0Personal.Height = 24
                p0Keluarga.Height = 24
                p0Riwayat.Height = 24
        End Select
    End Sub
    ''' <summary>
    ''' Clicking toggles the personal section, and the current height decides which way. A height of
    ''' 24 opens the section with a down arrow; any other height collapses it with a right arrow.
    ''' </summary>
    Private Sub PicL0_Click(sender As Object, e As EventArgs) Handles PicL0.Click
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If p0Personal.Height = 24 Then
            SetPanel("personal", True)
            If PicL0.Image IsNot Nothing Then PicL0.Image.Dispose()
            PicL0.Image = CType(RM.GetObject("BlueDownArrow"), Image)
        Else
            SetPanel("personal", False)
            If PicL0.Image IsNot Nothing Then PicL0.Image.Dispose()
            PicL0.Image = CType(RM.GetObject("BlueRightArrow"), Image)
        End If
    End Sub
    ''' <summary>
    ''' The hover image depends on p0Personal's height, which the click handler has already set. The
    ''' arrow therefore reflects the section's current state: a dark right arrow when collapsed and
    ''' a dark down arrow when open.
    ''' </summary>
    Private Sub PicL0_MouseMove(sender As Object, e As EventArgs) Handles PicL0.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If p0Personal.Height = 24 Then
            If PicL0.Image IsNot Nothing Then PicL0.Image.Dispose()
            PicL0.Image = CType(RM.GetObject("BlueRightArrowTua"), Image)
        Else
            If PicL0.Image IsNot Nothing Then PicL0.Image.Dispose()
            PicL0.Image = CType(RM.GetObject("BlueDownArrowTua"), Image)
        End If
    End Sub
    Private Sub PicL0_MouseLeave(sender As Object, e As EventArgs) Handles PicL0.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If p0Personal.Height = 24 Then
            If PicL0.Image IsNot Nothing Then PicL0.Image.Dispose()
            PicL0.Image = CType(RM.GetObject("BlueRightArrow"), Image)
        Else
            If PicL0.Image IsNot Nothing Then PicL0.Image.Dispose()
            PicL0.Image = CType(RM.GetObject("BlueDownArrow"), Image)
        End If
    End Sub
    ''' <summary>
    ''' Opening the history section resets both of its sub-panels, pLatPim and pLatTek, to the
    ''' collapsed height. It then reloads all eight history lists for the key currently in tKey.
    ''' </summary>
    Private Sub PicL1_Click(sender As Object, e As EventArgs) Handles PicL1.Click
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If p0Riwayat.Height = 24 Then
            SetPanel("riwayat", True)
            If PicL1.Image IsNot Nothing Then PicL1.Image.Dispose()
            PicL1.Image = CType(RM.GetObject("BlueDownArrow"), Image)
            pLatPim.Height = 24
            pLatTek.Height = 24
            ' The loads run on every opening rather than once, so the lists follow any key entered
            ' since the section was last opened.
            LoadDik(tKey.Text)
            LoadLatTek(tKey.Text)
            LoadLatPim(tKey.Text)
            LoadJab(tKey.Text)
            LoadGol(tKey.Text)
            LoadKGB(tKey.Text)
            LoadTGSTAM(tKey.Text)
            LoadRWKERJA(tKey.Text)
        Else
            SetPanel("riwayat", False)
            If PicL1.Image IsNot Nothing Then PicL1.Image.Dispose()
            PicL1.Image = CType(RM.GetObject("BlueRightArrow"), Image)
        End If
    End Sub
    Private Sub PicL1_MouseMove(sender As Object, e As EventArgs) Handles PicL1.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If p0Riwayat.Height = 24 Then
            If PicL1.Image IsNot Nothing Then PicL1.Image.Dispose()
            PicL1.Image = CType(RM.GetObject("BlueRightArrowTua"), Image)
        Else
            If PicL1.Image IsNot Nothing Then PicL1.Image.Dispose()
            PicL1.Image = CType(RM.GetObject("BlueDownArrowTua"), Image)
        End If
    End Sub
    Private Sub PicL1_MouseLeave(sender As Object, e As EventArgs) Handles PicL1.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If p0Riwayat.Height = 24 Then
            If PicL1.Image IsNot Nothing Then PicL1.Image.Dispose()
            PicL1.Image = CType(RM.GetObject("BlueRightArrow"), Image)
        Else
            If PicL1.Image IsNot Nothing Then PicL1.Image.Dispose()
            PicL1.Image = CType(RM.GetObject("BlueDownArrow"), Image)
        End If
    End Sub
    ''' <summary>
    ''' pLatPim and pLatTek share one area. Opening either one collapses the other and resets that
    ''' panel's arrow to the right-pointing image.
    ''' </summary>
    Private Sub PicLatPim_Click(sender As Object, e As EventArgs) Handles picLatPim.Click
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If pLatPim.Height = 24 Then
            ' The open height is derived from the tab page. For example, a TabPage4 that is 400
            ' pixels high gives a sub-panel 350 pixels high.
            pLatPim.Height = TabPage4.Height - 50
            If picLatPim.Image IsNot Nothing Then picLatPim.Image.Dispose()
            picLatPim.Image = CType(RM.GetObject("BlueDownArrow"), Image)
            pLatTek.Height = 24
            If PicLatTek.Image IsNot Nothing Then PicLatTek.Image.Dispose()
            PicLatTek.Image = CType(RM.GetObject("BlueRightArrow"), Image)
        Else
            pLatPim.Height = 24
            If picLatPim.Image IsNot Nothing Then picLatPim.Image.Dispose()
            picLatPim.Image = CType(RM.GetObject("BlueRightArrow"), Image)
        End If
    End Sub
    Private Sub PicLatPim_MouseMove(sender As Object, e As EventArgs) Handles picLatPim.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If pLatPim.Height = 24 Then
            If picLatPim.Image IsNot Nothing Then picLatPim.Image.Dispose()
            picLatPim.Image = CType(RM.GetObject("BlueRightArrowTua"), Image)
        Else
            If picLatPim.Image IsNot Nothing Then picLatPim.Image.Dispose()
            picLatPim.Image = CType(RM.GetObject("BlueDownArrowTua"), Image)
        End If
    End Sub
    Private Sub PicLatPim_MouseLeave(sender As Object, e As EventArgs) Handles picLatPim.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If pLatPim.Height = 24 Then
            If picLatPim.Image IsNot Nothing Then picLatPim.Image.Dispose()
            picLatPim.Image = CType(RM.GetObject("BlueRightArrow"), Image)
        Else
            If picLatPim.Image IsNot Nothing Then picLatPim.Image.Dispose()
            picLatPim.Image = CType(RM.GetObject("BlueDownArrow"), Image)
        End If
    End Sub
    ''' <summary>
    ''' This handler mirrors the pLatPim handler with the roles swapped. Opening the technical panel
    ''' collapses pLatPim, and clicking it again when open only collapses itself.
    ''' </summary>
    Private Sub PicLatTek_Click(sender As Object, e As EventArgs) Handles PicLatTek.Click
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If pLatTek.Height = 24 Then
            pLatTek.Height = TabPage4.Height - 50
            If PicLatTek.Image IsNot Nothing Then PicLatTek.Image.Dispose()
            PicLatTek.Image = CType(RM.GetObject("BlueDownArrow"), Image)
            pLatPim.Height = 24
            If picLatPim.Image IsNot Nothing Then picLatPim.Image.Dispose()
            picLatPim.Image = CType(RM.GetObject("BlueRightArrow"), Image)
        Else
            pLatTek.Height = 24
            If PicLatTek.Image IsNot Nothing Then PicLatTek.Image.Dispose()
            PicLatTek.Image = CType(RM.GetObject("BlueRightArrow"), Image)
        End If
    End Sub
    Private Sub PicLatTek_MouseMove(sender As Object, e As EventArgs) Handles PicLatTek.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If pLatTek.Height = 24 Then
            If PicLatTek.Image IsNot Nothing Then PicLatTek.Image.Dispose()
            PicLatTek.Image = CType(RM.GetObject("BlueRightArrowTua"), Image)
        Else
            If PicLatTek.Image IsNot Nothing Then PicLatTek.Image.Dispose()
            PicLatTek.Image = CType(RM.GetObject("BlueDownArrowTua"), Image)
        End If
    End Sub
    Private Sub PicLatTek_MouseLeave(sender As Object, e As EventArgs) Handles PicLatTek.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If pLatTek.Height = 24 Then
            If PicLatTek.Image IsNot Nothing Then PicLatTek.Image.Dispose()
            PicLatTek.Image = CType(RM.GetObject("BlueRightArrow"), Image)
        Else
            If PicLatTek.Image IsNot Nothing Then PicLatTek.Image.Dispose()
            PicLatTek.Image = CType(RM.GetObject("BlueDownArrow"), Image)
        End If
    End Sub

    ''' <summary>
    ''' Opening the family section reloads its three lists for the current key. Collapsing it does
    ''' not clear them.
    ''' </summary>
    Private Sub PicL2_Click(sender As Object, e As EventArgs) Handles PicL2.Click
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If p0Keluarga.Height = 24 Then
            SetPanel("keluarga", True)
            If PicL2.Image IsNot Nothing Then PicL2.Image.Dispose()
            PicL2.Image = CType(RM.GetObject("BlueDownArrow"), Image)
            TampilPar(tKey.Text)
            TampilIstri(tKey.Text)
            TampilAnak(tKey.Text)
        Else
            SetPanel("keluarga", False)
            If PicL2.Image IsNot Nothing Then PicL2.Image.Dispose()
            PicL2.Image = CType(RM.GetObject("BlueRightArrow"), Image)
        End If
    End Sub
    Private Sub PicL2_MouseMove(sender As Object, e As EventArgs) Handles PicL2.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If p0Keluarga.Height = 24 Then
            If PicL2.Image IsNot Nothing Then PicL2.Image.Dispose()
            PicL2.Image = CType(RM.GetObject("BlueRightArrowTua"), Image)
        Else
            If PicL2.Image IsNot Nothing Then PicL2.Image.Dispose()
            PicL2.Image = CType(RM.GetObject("BlueDownArrowTua"), Image)
        End If
    End Sub
    Private Sub PicL2_MouseLeave(sender As Object, e As EventArgs) Handles PicL2.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If p0Keluarga.Height = 24 Then
            If PicL2.Image IsNot Nothing Then PicL2.Image.Dispose()
            PicL2.Image = CType(RM.GetObject("BlueRightArrow"), Image)
        Else
            If PicL2.Image IsNot Nothing Then PicL2.Image.Dispose()
            PicL2.Image = CType(RM.GetObject("BlueDownArrow"), Image)
        End If
    End Sub
    ''' <summary>
    ''' The expand branch opens the discipline section through SetPanel. It does not load any data,
    ''' unlike the history and family sections.
    ''' </summary>
    Private Sub PicL3_Click(sender As Object, e As EventArgs) Handles PicL3.Click
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If p0Disiplin.Height = 24 Then
            SetPanel("disiplin", True)
            If PicL3.Image IsNot Nothing Then PicL3.Image.Dispose()
            PicL3.Image = CType(RM.GetObject("BlueDownArrow"), Image)
        Else
            SetPanel("keluarga", False)
            If PicL3.Image IsNot Nothing Then PicL3.Image.Dispose()
            PicL3.Image = CType(RM.GetObject("BlueRightArrow"), Image)
        End If
    End Sub
    ''' <summary>
    ''' The hover and leave icons for the discipline section follow p0Disiplin's height, using the
    ''' same rule as the other sections.
    ''' </summary>
    Private Sub PicL3_MouseMove(sender As Object, e As EventArgs) Handles PicL3.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If p0Disiplin.Height = 24 Then
            If PicL3.Image IsNot Nothing Then PicL3.Image.Dispose()
            PicL3.Image = CType(RM.GetObject("BlueRightArrowTua"), Image)
        Else
            If PicL3.Image IsNot Nothing Then PicL3.Image.Dispose()
            PicL3.Image = CType(RM.GetObject("BlueDownArrowTua"), Image)
        End If
    End Sub
    Private Sub PicL3_MouseLeave(sender As Object, e As EventArgs) Handles PicL3.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If p0Disiplin.Height = 24 Then
            If PicL3.Image IsNot Nothing Then PicL3.Image.Dispose()
            PicL3.Image = CType(RM.GetObject("BlueRightArrow"), Image)
        Else
            If PicL3.Image IsNot Nothing Then PicL3.Image.Dispose()
            PicL3.Image = CType(RM.GetObject("BlueDownArrow"), Image)
        End If
    End Sub
    ''' <summary>
    ''' The event fires on every keystroke, but work happens only when the text is exactly 18
    ''' characters long. At 17 or 19 characters, nothing loads.
    ''' </summary>
    Private Sub tKey_TextChanged(sender As Object, e As EventArgs) Handles tKey.TextChanged
        If Len(tKey.Text) = 18 Then
            ' The photo is set first. The personal section is then opened and its data loaded for
            ' the same key.
            SetFoto(tKey.Text.ToString, pic)
            SetPanel("personal", True)
            LoadPer(tKey.Text)
        End If
    End Sub
    ''' <summary>
    ''' Each element's text is set through late binding, so every element must expose a text
    ''' property at run time. An empty array has an upper bound of -1, so the loop does not run.
    ''' </summary>
    Private Sub KosongTxt(txt As Array)
        Dim i As Integer
        For i = 0 To txt.GetUpperBound(0)
            txt(i).text = ""
        Next i
    End Sub
    ''' <summary>
    ''' Every element's readonly flag is set to the same value. DGV0, btnC0 and btnTampil0 are then
    ''' enabled with that value, so the grid and the two buttons are usable only while the fields
    ''' are locked.
    ''' </summary>
    Private Sub KunciTxt(txt As Array, kunci As Boolean)
        Dim i As Integer
        For i = 0 To txt.GetUpperBound(0)
            txt(i).readonly = kunci
        Next i
        DGV0.Enabled = kunci
        btnC0.Enabled = kunci
        btnTampil0.Enabled = kunci
    End Sub
    ''' <summary>
    ''' The array must hold at least five elements. Elements 0, 1 and 4 take the given state, while
    ''' elements 2 and 3 take the opposite state.
    ''' </summary>
    Private Sub setBtnRw(btn As Array, aktive As Boolean)
        btn(0).Enabled = aktive
        btn(1).Enabled = aktive
        ' For example, when aktive is True, elements 0, 1 and 4 are enabled and elements 2 and 3
        ' are disabled; False reverses all five.
        btn(2).Enabled = Not aktive
        btn(3).Enabled = Not aktive
        btn(4).Enabled = aktive
    End Sub
    ''' <summary>
    ''' When the form is disposed, the table and binding-source fields are set to Nothing so the
    ''' form no longer holds references to them.
    ''' </summary>
    Private Sub frm43_Editor_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        tPeg = Nothing
        sPeg = Nothing
        tPNS = Nothing
        sPNS = Nothing
        tbDik = Nothing
        bsDik = Nothing
        tbGol = Nothing
        bsGol = Nothing
        tbJab = Nothing
        bsJab = Nothing
        tbLatPim = Nothing
        bsLatPim = Nothing
        tbLatTek = Nothing
        bsLatTek = Nothing
    End Sub

    ''' <summary>
    ''' Sets the starting layout: a 350-pixel sidebar with all four sections collapsed to 24 pixels
    ''' and showing right arrows. The other handlers rely on this height to read a section as
    ''' closed.
    ''' </summary>
    Private Sub frm43_Editor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pLeft0.Width = 350
        p0Personal.Height = 24
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicL0.Image IsNot Nothing Then PicL0.Image.Dispose()
        PicL0.Image = CType(RM.GetObject("BlueRightArrow"), Image)
        p0Riwayat.Height = 24
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicL1.Image IsNot Nothing Then PicL1.Image.Dispose()
        PicL1.Image = CType(RM.GetObject("BlueRightArrow"), Image)
        p0Keluarga.Height = 24
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicL2.Image IsNot Nothing Then PicL2.Image.Dispose()
        PicL2.Image = CType(RM.GetObject("BlueRightArrow"), Image)
        p0Disiplin.Height = 24
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicL3.Image IsNot Nothing Then PicL3.Image.Dispose()
        PicL3.Image = CType(RM.GetObject("BlueRightArrow"), Image)
        ' The array setup routines run once, after the layout is set and before any section can be
        ' opened by a click or by a key entered in tKey.
        SetArrayPersonal()
        SetArrayDik()
        SetArrayLatTek()
        SetArrayLatPim()
        SetArrayJab()
        SetArrayGol()
        SetArrayKGB()
        setArrPar()
        setArrIstri()
        setArrAnak()
        SetArrayTGSTAM()
        SetArrayRWKERJA()
    End Sub
End Class
