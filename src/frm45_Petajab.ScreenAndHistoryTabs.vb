' Runs a form that shows a position tree next to a stack of five collapsible history sections. The
' top panel lets the user drag the window, and PicX closes the form and shows frm0_menu again. On
' load, LoadPositionTable builds tPetaJab with a computed LEVEL for each row, the read-only text
' box arrays are gathered, and every section panel is collapsed to a height of 1. Clicking a PicL
' arrow calls ActiveHystory, which records the open section in xRW, swaps the arrow images,
' expands that section's panel and fills it for the code in txt0. Resize and the hover handlers
' read xRW and the height-1 marker to keep the layout and images in step with that shared state.
Imports System.Runtime.InteropServices.Marshal
Imports System.Data.OleDb
Imports System.Math
Imports System.Drawing.Printing
Imports System.Data.DataTableExtensions


Partial Public Class frm45_Petajab
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts from the base window parameters and ORs one extra class style bit into ClassStyle,
    ''' leaving every other setting as the base class built it.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or 512
            Return cp
        End Get
    End Property
    ''' <summary>
    ''' Begins a drag of the form by the top panel. The press point is stored in screen coordinates,
    ''' so the later move deltas do not depend on where the form itself sits.
    ''' </summary>
    Private Sub pTop_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        Dim pclick As Point = Me.PointToScreen(e.Location)
        m_OldX = pclick.X
        m_OldY = pclick.Y
        m_MousePressed = True
    End Sub

    ''' <summary>
    ''' Moves the form by however far the cursor travelled since the last event, then stores the new
    ''' point so the next delta is measured from here. Example: pressed at (100,50), then moved to
    ''' (110,45), shifts the form by +10 and -5. Nothing moves while m_WindowState is Maximized.
    ''' </summary>
    Private Sub pTop_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        If m_MousePressed Then
            If Not m_WindowState = FormWindowState.Maximized Then
                Dim pclick As Point = Me.PointToScreen(e.Location)
                Me.Location = New Point(Me.Location.X + (pclick.X - m_OldX), Location.Y + (pclick.Y - m_OldY))
                m_OldX = pclick.X
                m_OldY = pclick.Y
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ends the drag. Without this reset, any later mouse move over pTop would keep moving the
    ''' form.
    ''' </summary>
    Private Sub ptop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub
    ''' <summary>
    ''' Hover feedback for the close arrow. Each handler disposes the image it replaces and loads
    ''' another named image from the assembly's resources: black while pressed, gray while the
    ''' cursor moves over it, white once it leaves.
    ''' </summary>
    Private Sub PicX_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicX.MouseDown
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowBlack"), System.Drawing.Image)
    End Sub

    Private Sub PicX_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowGray"), System.Drawing.Image)
    End Sub

    Private Sub PicX_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowWhite"), System.Drawing.Image)
    End Sub
    ''' <summary>
    ''' Makes frm0_menu visible and enabled before closing this form, then gives the menu focus so
    ''' the user lands back on it.
    ''' </summary>
    Private Sub PicX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.Click
        frm0_menu.Visible = True
        frm0_menu.Enabled = True
        Me.Close()
        frm0_menu.Focus()
    End Sub

    ''' <summary>
    ''' Drops the reference to the position table when the form is disposed.
    ''' </summary>
    Private Sub frm45_Petajab_Disposed(sender As Object, e As System.EventArgs) Handles Me.Disposed
        tPetaJab = Nothing
    End Sub
    ''' <summary>
    ''' The position table is built before CreateTree is called. xRW "0" means no history section is
    ''' open.
    ''' </summary>
    Private Sub frm45_Petajab_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        LoadPositionTable()
        CreateTree()
        xRW = "0"
        ' A height of 1 marks a section panel as collapsed. The Resize handler leaves panels of
        ' exactly this height alone, so they stay hidden until ActiveHystory opens one.
        p1.Height = 1
        P2.Height = 1
        P3.Height = 1
        P4.Height = 1
        P5.Height = 1
        ' Groups the form's text boxes into arrays, each made read-only. tJab holds 6 boxes, tDik
        ' and tLatPim 9 each, and tLat 8. Note that tLat is built from the controls named tDik0 to
        ' tDik7, while tDik is built from txtDik0 to txtDik8.
        tJab = New TextBox() {tJab0, tJab1, tJab2, tJab3, tJab4, tJab5}
        Dim i As Integer
        For i = 0 To 5
            tJab(i).ReadOnly = True
        Next


        tDik = New TextBox() {txtDik0, txtDik1, txtDik2, txtDik3, txtDik4, txtDik5, txtDik6, txtDik7, txtDik8}
        Dim iDik As Integer
        For iDik = 0 To 8
            tDik(iDik).ReadOnly = True
        Next

        tLatPim = New TextBox() {txtPim0, txtPim1, txtPim2, txtPim3, txtPim4, txtPim5, txtPim6, txtPim7, txtPim8}
        Dim iPim As Integer
        For iPim = 0 To 8
            tLatPim(iPim).ReadOnly = True
        Next

        tLat = New TextBox() {tDik0, tDik1, tDik2, tDik3, tDik4, tDik5, tDik6, tDik7}
        Dim iLat As Integer
        For iLat = 0 To 7
            tLat(iLat).ReadOnly = True
        Next
    End Sub
    ''' <summary>
    ''' Fits the tree to its panel and stretches all five section panels to the header's width,
    ''' placing each just below the header. Only a panel that is not collapsed (height other than 1)
    ''' is made taller. P1 to P4 get the full space under the header. Example: pRiwayat 400 and
    ''' pHeadRw 30 give 400 - 40 = 360. P5 gets half of that, 180.
    ''' </summary>
    Private Sub frm45_Petajab_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize
        TreeView1.Height = pTree.Height - 20
        pHeadRw.Width = pRiwayat.Width - 10
        p1.Width = pHeadRw.Width
        p1.Location = New Point(0, pHeadRw.Height + 2)
        If Not p1.Height = 1 Then
            p1.Height = pRiwayat.Height - (pHeadRw.Height + 10)
        End If
        P2.Width = pHeadRw.Width
        P2.Location = New Point(0, pHeadRw.Height + 2)
        If Not P2.Height = 1 Then
            P2.Height = pRiwayat.Height - (pHeadRw.Height + 10)
        End If
        P3.Width = pHeadRw.Width
        P3.Location = New Point(0, pHeadRw.Height + 2)
        If Not P3.Height = 1 Then
            P3.Height = pRiwayat.Height - (pHeadRw.Height + 10)
        End If
        P4.Width = pHeadRw.Width
        P4.Location = New Point(0, pHeadRw.Height + 2)
        If Not P4.Height = 1 Then
            P4.Height = pRiwayat.Height - (pHeadRw.Height + 10)
        End If
        P5.Width = pHeadRw.Width
        P5.Location = New Point(0, pHeadRw.Height + 2)
        If Not P5.Height = 1 Then
            P5.Height = (pRiwayat.Height - (pHeadRw.Height + 10)) / 2
        End If
    End Sub

    ''' <summary>
    ''' Opens one history section, or closes them all for "0". xRW is stored first so the hover
    ''' handlers pick the right arrow. Every panel is collapsed, then the arrows are reset so that
    ''' only the chosen section shows a down arrow. The chosen panel is grown and then filled from
    ''' the code in txt0. When txt0 is empty the panel opens but no data is loaded.
    ''' </summary>
    Private Sub ActiveHystory(ByVal Hys As String)
        xRW = Hys
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        p1.Height = 1
        P2.Height = 1
        P3.Height = 1
        P4.Height = 1
        P5.Height = 1

        Select Case Hys
            Case "0"
                If PicL1.Image IsNot Nothing Then PicL1.Image.Dispose()
                PicL1.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
                If PicL2.Image IsNot Nothing Then PicL2.Image.Dispose()
                PicL2.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
                If PicL3.Image IsNot Nothing Then PicL3.Image.Dispose()
                PicL3.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
                If PicL4.Image IsNot Nothing Then PicL4.Image.Dispose()
                PicL4.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
                If PicL5.Image IsNot Nothing Then PicL5.Image.Dispose()
                PicL5.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
            Case "1"
                If PicL1.Image IsNot Nothing Then PicL1.Image.Dispose()
                PicL1.Image = CType(RM.GetObject("BlueDownArrow"), System.Drawing.Image)
                If PicL2.Image IsNot Nothing Then PicL2.Image.Dispose()
                PicL2.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
                If PicL3.Image IsNot Nothing Then PicL3.Image.Dispose()
                PicL3.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
                If PicL4.Image IsNot Nothing Then PicL4.Image.Dispose()
                PicL4.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
                If PicL5.Image IsNot Nothing Then PicL5.Image.Dispose()
                PicL5.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
                ' The loop steps the height from 1 up to its limit, so the panel ends at
                ' pRiwayat.Height minus the header height minus 12. Example: 400 and 30 give 358.
                ' This target is 2 pixels shorter than the height the Resize handler sets.
                For i = 1 To pRiwayat.Height - (pHeadRw.Height + 12)
                    p1.Height = i
                Next
                If Not txt0.Text = "" Then
                    TampilJabatan(txt0.Text)
                End If
            Case "2"
                If PicL1.Image IsNot Nothing Then PicL1.Image.Dispose()
                PicL1.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
                If PicL2.Image IsNot Nothing Then PicL2.Image.Dispose()
                PicL2.Image = CType(RM.GetObject("BlueDownArrow"), System.Drawing.Image)
                If PicL3.Image IsNot Nothing Then PicL3.Image.Dispose()
                PicL3.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
                If PicL4.Image IsNot Nothing Then PicL4.Image.Dispose()
                PicL4.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
                If PicL5.Image IsNot Nothing Then PicL5.Image.Dispose()
                PicL5.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
                For i = 1 To pRiwayat.Height - (pHeadRw.Height + 12)
                    P2.Height = i
                Next
                If Not txt0.Text = "" Then
                    Tampildik(txt0.Text)
                End If
            Case "3"
                If PicL1.Image IsNot Nothing Then PicL1.Image.Dispose()
                PicL1.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
                If PicL2.Image IsNot Nothing Then PicL2.Image.Dispose()
                PicL2.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
                If PicL3.Image IsNot Nothing Then PicL3.Image.Dispose()
                PicL3.Image = CType(RM.GetObject("BlueDownArrow"), System.Drawing.Image)
                If PicL4.Image IsNot Nothing Then PicL4.Image.Dispose()
                PicL4.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
                If PicL5.Image IsNot Nothing Then PicL5.Image.Dispose()
                PicL5.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
                For i = 1 To pRiwayat.Height - (pHeadRw.Height + 12)
                    P3.Height = i
                Next
                If Not txt0.Text = "" Then
                    TampilLatPim(txt0.Text)
                End If
            Case "4"
                If PicL1.Image IsNot Nothing Then PicL1.Image.Dispose()
                PicL1.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
                If PicL2.Image IsNot Nothing Then PicL2.Image.Dispose()
                PicL2.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
                If PicL3.Image IsNot Nothing Then PicL3.Image.Dispose()
                PicL3.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
                If PicL4.Image IsNot Nothing Then PicL4.Image.Dispose()
                PicL4.Image = CType(RM.GetObject("BlueDownArrow"), System.Drawing.Image)
                If PicL5.Image IsNot Nothing Then PicL5.Image.Dispose()
                PicL5.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
                For i = 1 To pRiwayat.Height - (pHeadRw.Height + 12)
                    P4.Height = i
                Next
                If Not txt0.Text = "" Then
                    TampilLat(txt0.Text)
                End If
            Case "5"
                If PicL1.Image IsNot Nothing Then PicL1.Image.Dispose()
                PicL1.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
                If PicL2.Image IsNot Nothing Then PicL2.Image.Dispose()
                PicL2.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
                If PicL3.Image IsNot Nothing Then PicL3.Image.Dispose()
                PicL3.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
                If PicL4.Image IsNot Nothing Then PicL4.Image.Dispose()
                PicL4.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
                If PicL5.Image IsNot Nothing Then PicL5.Image.Dispose()
                PicL5.Image = CType(RM.GetObject("BlueDownArrow"), System.Drawing.Image)
                ' P5 grows to only half the space below the header. Example: 400 and 30 give (400
                ' - 42) / 2 = 179. The division produces a Double, which is converted to Integer
                ' as the loop limit. Two loaders run for this section, SetAbsen and then
                ' SetTabSKP.
                For i As Integer = 1 To (pRiwayat.Height - (pHeadRw.Height + 12)) / 2
                    P5.Height = i
                Next
                If Not txt0.Text = "" Then
                    SetAbsen(txt0.Text)
                    SetTabSKP(txt0.Text)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Toggles section 1. Clicking while it is already open (xRW "1") closes everything, and
    ''' clicking otherwise opens it and closes any other section. Sections 2 to 5 follow the same
    ''' pattern below with their own numbers.
    ''' </summary>
    Private Sub PicL1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicL1.MouseClick
        If xRW = "1" Then
            ActiveHystory("0")
        Else
            ActiveHystory("1")
        End If
    End Sub

    ''' <summary>
    ''' Shows the darker ("Tua") version of whichever arrow matches the section's state: down when
    ''' xRW says this section is open, right when it is closed.
    ''' </summary>
    Private Sub PicL1_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicL1.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If xRW = "1" Then
            If PicL1.Image IsNot Nothing Then PicL1.Image.Dispose()
            PicL1.Image = CType(RM.GetObject("BlueDownArrowTua"), System.Drawing.Image)
        Else
            If PicL1.Image IsNot Nothing Then PicL1.Image.Dispose()
            PicL1.Image = CType(RM.GetObject("BlueRightArrowTua"), System.Drawing.Image)
        End If

    End Sub

    ''' <summary>
    ''' Puts back the normal arrow for the section's current state. This must agree with the image
    ''' ActiveHystory chose, or the arrow would flip direction when the cursor leaves.
    ''' </summary>
    Private Sub PicL1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicL1.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If xRW = "1" Then
            If PicL1.Image IsNot Nothing Then PicL1.Image.Dispose()
            PicL1.Image = CType(RM.GetObject("BlueDownArrow"), System.Drawing.Image)
        Else
            If PicL1.Image IsNot Nothing Then PicL1.Image.Dispose()
            PicL1.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
        End If
    End Sub

    ''' <summary>
    ''' Toggles section 2 in the same way: open it, or close all sections if it is already open.
    ''' </summary>
    Private Sub PicL2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicL2.MouseClick
        If xRW = "2" Then
            ActiveHystory("0")
        Else
            ActiveHystory("2")
        End If
    End Sub

    ''' <summary>
    ''' Darker hover arrow for section 2, chosen by whether xRW is "2".
    ''' </summary>
    Private Sub PicL2_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicL2.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If xRW = "2" Then
            If PicL2.Image IsNot Nothing Then PicL2.Image.Dispose()
            PicL2.Image = CType(RM.GetObject("BlueDownArrowTua"), System.Drawing.Image)
        Else
            If PicL2.Image IsNot Nothing Then PicL2.Image.Dispose()
            PicL2.Image = CType(RM.GetObject("BlueRightArrowTua"), System.Drawing.Image)
        End If

    End Sub

    ''' <summary>
    ''' Restores the normal arrow for section 2 to match xRW.
    ''' </summary>
    Private Sub PicL2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicL2.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If xRW = "2" Then
            If PicL2.Image IsNot Nothing Then PicL2.Image.Dispose()
            PicL2.Image = CType(RM.GetObject("BlueDownArrow"), System.Drawing.Image)
        Else
            If PicL2.Image IsNot Nothing Then PicL2.Image.Dispose()
            PicL2.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
        End If
    End Sub

    ''' <summary>
    ''' Toggles section 3. When it is already open, "0" collapses every panel.
    ''' </summary>
    Private Sub PicL3_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicL3.MouseClick
        If xRW = "3" Then
            ActiveHystory("0")
        Else
            ActiveHystory("3")
        End If
    End Sub

    ''' <summary>
    ''' Darker hover arrow for section 3, down when open and right when closed.
    ''' </summary>
    Private Sub PicL3_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicL3.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If xRW = "3" Then
            If PicL3.Image IsNot Nothing Then PicL3.Image.Dispose()
            PicL3.Image = CType(RM.GetObject("BlueDownArrowTua"), System.Drawing.Image)
        Else
            If PicL3.Image IsNot Nothing Then PicL3.Image.Dispose()
            PicL3.Image = CType(RM.GetObject("BlueRightArrowTua"), System.Drawing.Image)
        End If

    End Sub

    ''' <summary>
    ''' Restores the normal arrow for section 3 after hovering.
    ''' </summary>
    Private Sub PicL3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicL3.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If xRW = "3" Then
            If PicL3.Image IsNot Nothing Then PicL3.Image.Dispose()
            PicL3.Image = CType(RM.GetObject("BlueDownArrow"), System.Drawing.Image)
        Else
            If PicL3.Image IsNot Nothing Then PicL3.Image.Dispose()
            PicL3.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
        End If
    End Sub

    ''' <summary>
    ''' Toggles section 4, closing it if it is the one recorded in xRW.
    ''' </summary>
    Private Sub PicL4_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicL4.MouseClick
        If xRW = "4" Then
            ActiveHystory("0")
        Else
            ActiveHystory("4")
        End If
    End Sub

    ''' <summary>
    ''' Darker hover arrow for section 4 based on xRW.
    ''' </summary>
    Private Sub PicL4_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicL4.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If xRW = "4" Then
            If PicL4.Image IsNot Nothing Then PicL4.Image.Dispose()
            PicL4.Image = CType(RM.GetObject("BlueDownArrowTua"), System.Drawing.Image)
        Else
            If PicL4.Image IsNot Nothing Then PicL4.Image.Dispose()
            PicL4.Image = CType(RM.GetObject("BlueRightArrowTua"), System.Drawing.Image)
        End If

    End Sub

    ''' <summary>
    ''' Restores the normal arrow for section 4 to match its open state.
    ''' </summary>
    Private Sub PicL4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicL4.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If xRW = "4" Then
            If PicL4.Image IsNot Nothing Then PicL4.Image.Dispose()
            PicL4.Image = CType(RM.GetObject("BlueDownArrow"), System.Drawing.Image)
        Else
            If PicL4.Image IsNot Nothing Then PicL4.Image.Dispose()
            PicL4.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
        End If
    End Sub

    ''' <summary>
    ''' Toggles section 5, the half-height section that loads two data sets.
    ''' </summary>
    Private Sub PicL5_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicL5.MouseClick
        If xRW = "5" Then
            ActiveHystory("0")
        Else
            ActiveHystory("5")
        End If
    End Sub

    ''' <summary>
    ''' Darker hover arrow for section 5 based on xRW.
    ''' </summary>
    Private Sub PicL5_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicL5.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If xRW = "5" Then
            If PicL5.Image IsNot Nothing Then PicL5.Image.Dispose()
            PicL5.Image = CType(RM.GetObject("BlueDownArrowTua"), System.Drawing.Image)
        Else
            If PicL5.Image IsNot Nothing Then PicL5.Image.Dispose()
            PicL5.Image = CType(RM.GetObject("BlueRightArrowTua"), System.Drawing.Image)
        End If
    End Sub

    ''' <summary>
    ''' Restores the normal arrow for section 5 after hovering.
    ''' </summary>
    Private Sub PicL5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicL5.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If xRW = "5" Then
            If PicL5.Image IsNot Nothing Then PicL5.Image.Dispose()
            PicL5.Image = CType(RM.GetObject("BlueDownArrow"), System.Drawing.Image)
        Else
            If PicL5.Image IsNot Nothing Then PicL5.Image.Dispose()
            PicL5.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
        End If
    End Sub

    ''' <summary>
    ''' Builds tPetaJab from the query, keeping only rows whose pj is null or empty, ordered by
    ''' code. The columns are aliased to short names: a is the code, b the name, c the echelon code,
    ''' d the parent code. A LEVEL column is then added and filled for each row by FindLevel. Each
    ''' call to FindLevel scans every row and recurses once per ancestor.
    ''' </summary>
    Private Sub LoadPositionTable()
        tPetaJab = New DataTable()
        SetTabelPG(tPetaJab, "SELECT kdjabstr as a,nmjab as b,kdesl as c,par as d FROM refjabstr WHERE (pj ISNULL OR pj = '') ORDER BY kdjabstr")
        tPetaJab.Columns.Add("LEVEL", GetType(Integer))
        For i = 0 To tPetaJab.Rows.Count - 1
            tPetaJab.Rows(i)("LEVEL") = FindLevel(tPetaJab.Rows(i)("a").ToString, 0)
        Next
    End Sub
    ''' <summary>
    ''' Keeps both chart panels 15 pixels shorter than P5, and gives pChart1 the width left beside
    ''' pChart0. Example: P5 at 300 by 800 with pChart0 200 wide gives heights of 285 and a pChart1
    ''' width of 800 - 225 = 575.
    ''' </summary>
    Private Sub P5_Resize(sender As Object, e As System.EventArgs) Handles P5.Resize
        pChart0.Height = P5.Height - 15
        pChart1.Height = pChart0.Height
        pChart1.Width = P5.Width - (pChart0.Width + 25)
    End Sub
    ''' <summary>
    ''' Counts how many parent links lead up from ID. Level is passed ByRef, so increments made
    ''' inside the recursive calls carry back to the caller, and the final value is returned.
    ''' Example: X has parent Y and Y's parent is empty, so FindLevel(X, 0) gives 1. If ID matches
    ''' no row, Level comes back unchanged. A parent code that is absent from the table still counts
    ''' as one step, because the increment happens before the lookup.
    ''' </summary>
    Private Function FindLevel(ByVal ID As String, ByRef Level As Int32) As Int32
        Dim s1 As String, s0 As String
        For i = 0 To tPetaJab.Rows.Count - 1
            s1 = tPetaJab.Rows(i)("a").ToString
            s0 = tPetaJab.Rows(i)("d").ToString
            If ID = s1 Then
                If s0 = "" Then
                    Return Level
                Else
                    Level = Level + 1
                    ' The return value is ignored here. The result reaches the caller through the
                    ' ByRef Level, and the loop then carries on scanning the remaining rows.
                    FindLevel(s0, Level)
                End If
            End If
        Next
        Return Level
    End Function

End Class
