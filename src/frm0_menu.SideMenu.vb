' Builds the collapsible left-hand menu of the main form and routes clicks on its entries to other
' forms. AturMenu is the core: it decides which of the four section panels pLeft1 to pLeft4 is
' open, swaps each section's arrow image, and then re-stacks the panels vertically from their new
' heights. A panel height of exactly 50 marks a collapsed section throughout the file. The arrow
' MouseMove and MouseLeave handlers read that same height to choose a hover or normal arrow, so
' they stay consistent with whatever AturMenu last set. The label handlers give each menu entry
' three background shades for hover, press and leave. Their Click handlers either open a form
' directly or first pass Pengguna(1) and a code string to CekOtoritas.
Partial Public Class frm0_menu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies a menu state named by xMenu. "Nol" collapses every section. "Satu", "Dua", "Tiga"
    ''' and "Empat" toggle sections 1 to 4 and collapse the other three, so at most one section is
    ''' open afterwards. Every path, including an xMenu that matches no case, ends by recomputing
    ''' the Top of panels 2 to 4 from the current heights, so callers only need to pass the name.
    ''' The four arrow Click handlers below are the callers shown here.
    ''' </summary>
    Private Sub AturMenu(xMenu As String)
        ' These three locals only hold the computed Y positions for panels 2 to 4. Their starting
        ' value of 0 is always overwritten before use.
        Dim left2Top As Integer = 0
        Dim left3Top As Integer = 0
        Dim left4Top As Integer = 0

        ' Any exception raised while images load or panels move is caught and dropped. A failure
        ' part-way through leaves whatever heights and images were already set, and the
        ' repositioning step may not run.
        Try
            ' The match is on exact, case-sensitive strings. Any other value skips every branch
            ' but still reaches the repositioning code, which then just restacks the panels at
            ' their current heights.
            Select Case xMenu
                Case "Nol"
                    ' Forces all four sections to the collapsed height of 50 without looking at
                    ' their current state, unlike the toggling cases below.
                    pLeft1.Height = 50
                    pLeft2.Height = 50
                    pLeft3.Height = 50
                    pLeft4.Height = 50

                    ' Only this case places pLeft1. It sits at (10, 10) as the fixed anchor, and
                    ' the repositioning code stacks panels 2 to 4 beneath it.
                    pLeft1.Location = New System.Drawing.Point(10, 10)
                    ' RM is reassigned before each image lookup. Every arrow swap in this file
                    ' disposes the image currently shown, then assigns the image fetched from the
                    ' "SIPINTER.Resources" resource set.
                    RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
                    If picLeft11.Image IsNot Nothing Then picLeft11.Image.Dispose()
                    ' The right-pointing arrow is the collapsed indicator. The hover handlers swap
                    ' it for the "BlueRightArrowTua" variant while the pointer is over it.
                    picLeft11.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)

                    RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
                    If PicLeft21.Image IsNot Nothing Then PicLeft21.Image.Dispose()
                    PicLeft21.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)

                    RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
                    If PicLeft31.Image IsNot Nothing Then PicLeft31.Image.Dispose()
                    PicLeft31.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)

                    RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
                    If PicLeft41.Image IsNot Nothing Then PicLeft41.Image.Dispose()
                    PicLeft41.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)

                    '======================
                    '    Satu Dibuka
                    '======================
                Case "Satu"
                    ' Each opening case copies pSidakUp's height into pSidak. "Nol" leaves pSidak
                    ' untouched.
                    pSidak.Height = pSidakUp.Height
                    ' The other three sections are collapsed before section 1 is toggled. Opening
                    ' one section therefore always closes the rest.
                    pLeft2.Height = 50
                    pLeft3.Height = 50
                    pLeft4.Height = 50

                    ' This is a toggle on the collapsed marker. A height of 50 opens the section
                    ' to 250, and any other height closes it back to 50. Clicking the same arrow
                    ' twice therefore opens and then closes the section.
                    If pLeft1.Height = 50 Then
                        ' Section 1 opens to 250 pixels, while sections 2, 3 and 4 open to 330.
                        ' The panel height is what reveals or clips the entries it contains.
                        pLeft1.Height = 250
                        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
                        If picLeft11.Image IsNot Nothing Then picLeft11.Image.Dispose()
                        ' The down arrow marks an open section. The hover handler picks
                        ' "BlueDownArrowTua" for it because the panel height is no longer 50.
                        picLeft11.Image = CType(RM.GetObject("BlueDownArrow"), System.Drawing.Image)
                    Else
                        pLeft1.Height = 50
                        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
                        If picLeft11.Image IsNot Nothing Then picLeft11.Image.Dispose()
                        picLeft11.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
                    End If

                    ' The arrows of the three sections collapsed above are reset to the right
                    ' arrow. Otherwise a previously opened section would keep showing a down arrow
                    ' after being closed.
                    RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
                    If PicLeft21.Image IsNot Nothing Then PicLeft21.Image.Dispose()
                    PicLeft21.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)

                    RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
                    If PicLeft31.Image IsNot Nothing Then PicLeft31.Image.Dispose()
                    PicLeft31.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)

                    RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
                    If PicLeft41.Image IsNot Nothing Then PicLeft41.Image.Dispose()
                    PicLeft41.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)

                    '======================
                    '    Dua Dibuka
                    '======================
                Case "Dua"
                    ' Same pattern as "Satu", applied to section 2: the others close, then section
                    ' 2 toggles between 50 and 330.
                    pSidak.Height = pSidakUp.Height
                    pLeft1.Height = 50
                    pLeft3.Height = 50
                    pLeft4.Height = 50

                    ' Example: if pLeft2 is at 50 it becomes 330 with a down arrow. A second "Dua"
                    ' call finds 330, which is not 50, and sets it back to 50 with a right arrow.
                    If pLeft2.Height = 50 Then
                        pLeft2.Height = 330
                        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
                        If PicLeft21.Image IsNot Nothing Then PicLeft21.Image.Dispose()
                        PicLeft21.Image = CType(RM.GetObject("BlueDownArrow"), System.Drawing.Image)
                    Else
                        pLeft2.Height = 50
                        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
                        If PicLeft21.Image IsNot Nothing Then PicLeft21.Image.Dispose()
                        PicLeft21.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
                    End If

                    ' The order of these resets does not matter, because each one touches a
                    ' different PictureBox.
                    RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
                    If picLeft11.Image IsNot Nothing Then picLeft11.Image.Dispose()
                    picLeft11.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)

                    RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
                    If PicLeft31.Image IsNot Nothing Then PicLeft31.Image.Dispose()
                    PicLeft31.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)

                    RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
                    If PicLeft41.Image IsNot Nothing Then PicLeft41.Image.Dispose()
                    PicLeft41.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)

                    '======================
                    '    Tiga Dibuka
                    '======================
                Case "Tiga"
                    ' Section 3 follows the same close-others-then-toggle sequence, with an open
                    ' height of 330.
                    pSidak.Height = pSidakUp.Height
                    pLeft1.Height = 50
                    pLeft2.Height = 50
                    pLeft4.Height = 50

                    ' The test is strict equality with 50. A height set anywhere else to, say, 49
                    ' would count as open, and the next click would close it to 50.
                    If pLeft3.Height = 50 Then
                        pLeft3.Height = 330
                        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
                        If PicLeft31.Image IsNot Nothing Then PicLeft31.Image.Dispose()
                        PicLeft31.Image = CType(RM.GetObject("BlueDownArrow"), System.Drawing.Image)
                    Else
                        pLeft3.Height = 50
                        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
                        If PicLeft31.Image IsNot Nothing Then PicLeft31.Image.Dispose()
                        PicLeft31.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
                    End If

                    RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
                    If picLeft11.Image IsNot Nothing Then picLeft11.Image.Dispose()
                    picLeft11.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)

                    RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
                    If PicLeft21.Image IsNot Nothing Then PicLeft21.Image.Dispose()
                    PicLeft21.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)

                    RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
                    If PicLeft41.Image IsNot Nothing Then PicLeft41.Image.Dispose()
                    PicLeft41.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)

                ' Section 4 is the last in the stack, so its height changes only the form's
                ' overall extent, not the position of any other panel.
                Case "Empat"
                    pSidak.Height = pSidakUp.Height
                    pLeft1.Height = 50
                    pLeft2.Height = 50
                    pLeft3.Height = 50

                    ' Toggles section 4 between 50 and 330 in the same way as the other sections.
                    If pLeft4.Height = 50 Then
                        pLeft4.Height = 330
                        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
                        If PicLeft41.Image IsNot Nothing Then PicLeft41.Image.Dispose()
                        PicLeft41.Image = CType(RM.GetObject("BlueDownArrow"), System.Drawing.Image)
                    Else
                        pLeft4.Height = 50
                        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
                        If PicLeft41.Image IsNot Nothing Then PicLeft41.Image.Dispose()
                        PicLeft41.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
                    End If

                    ' Resets the arrows of sections 1 to 3, which were collapsed at the top of
                    ' this case.
                    RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
                    If picLeft11.Image IsNot Nothing Then picLeft11.Image.Dispose()
                    picLeft11.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)

                    RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
                    If PicLeft21.Image IsNot Nothing Then PicLeft21.Image.Dispose()
                    PicLeft21.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)

                    RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
                    If PicLeft31.Image IsNot Nothing Then PicLeft31.Image.Dispose()
                    PicLeft31.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
            End Select

            '============================ ATUR POSISI MENU
            left2Top = 15 + pLeft1.Height
            ' Panels are stacked with a 5-pixel gap below pLeft1, which starts at Y 10. With all
            ' sections collapsed, left2Top = 15 + 50 = 65, left3Top = 65 + 5 + 50 = 120 and
            ' left4Top = 120 + 5 + 50 = 175. With section 1 open at 250, they become 265, 320 and
            ' 375.
            left3Top = left2Top + 5 + pLeft2.Height
            ' Each Top depends on the one above it, so these assignments must run in this order,
            ' after every height change in the Select.
            left4Top = left3Top + 5 + pLeft3.Height
            ' X stays at 10 for every panel, matching pLeft1's left edge. Only the vertical
            ' position is recalculated.
            pLeft2.Location = New System.Drawing.Point(10, left2Top)
            pLeft3.Location = New System.Drawing.Point(10, left3Top)
            pLeft4.Location = New System.Drawing.Point(10, left4Top)

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Restores the non-hover arrow when the pointer leaves. It chooses right or down from
    ''' pLeft1.Height with the same 50 rule AturMenu uses, so it never contradicts the section's
    ''' open state.
    ''' </summary>
    Private Sub picLeft11_MouseLeave(sender As Object, e As EventArgs) Handles picLeft11.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())

        If pLeft1.Height = 50 Then
            If picLeft11.Image IsNot Nothing Then picLeft11.Image.Dispose()
            picLeft11.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
        Else
            If picLeft11.Image IsNot Nothing Then picLeft11.Image.Dispose()
            picLeft11.Image = CType(RM.GetObject("BlueDownArrow"), System.Drawing.Image)
        End If
    End Sub

    ''' <summary>
    ''' Shows the darker "Tua" arrow while the pointer is over the arrow. MouseMove fires on every
    ''' pointer movement, so the image is disposed and reloaded repeatedly while the mouse moves
    ''' across it.
    ''' </summary>
    Private Sub picLeft11_MouseMove(sender As Object, e As MouseEventArgs) Handles picLeft11.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If pLeft1.Height = 50 Then
            If picLeft11.Image IsNot Nothing Then picLeft11.Image.Dispose()
            picLeft11.Image = CType(RM.GetObject("BlueRightArrowTua"), System.Drawing.Image)
        Else
            If picLeft11.Image IsNot Nothing Then picLeft11.Image.Dispose()
            picLeft11.Image = CType(RM.GetObject("BlueDownArrowTua"), System.Drawing.Image)
        End If
    End Sub

    ''' <summary>
    ''' Section 2's version of the leave handler. It restores the normal arrow based on whether
    ''' pLeft2 is at the collapsed height of 50.
    ''' </summary>
    Private Sub picLeft21_MouseLeave(sender As Object, e As EventArgs) Handles PicLeft21.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If pLeft2.Height = 50 Then
            If PicLeft21.Image IsNot Nothing Then PicLeft21.Image.Dispose()
            PicLeft21.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
        Else
            If PicLeft21.Image IsNot Nothing Then PicLeft21.Image.Dispose()
            PicLeft21.Image = CType(RM.GetObject("BlueDownArrow"), System.Drawing.Image)
        End If
    End Sub

    ''' <summary>
    ''' Hover handler for section 2. It picks the right or down "Tua" arrow from pLeft2's current
    ''' height.
    ''' </summary>
    Private Sub picLeft21_MouseMove(sender As Object, e As MouseEventArgs) Handles PicLeft21.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If pLeft2.Height = 50 Then
            If PicLeft21.Image IsNot Nothing Then PicLeft21.Image.Dispose()
            PicLeft21.Image = CType(RM.GetObject("BlueRightArrowTua"), System.Drawing.Image)
        Else
            If PicLeft21.Image IsNot Nothing Then PicLeft21.Image.Dispose()
            PicLeft21.Image = CType(RM.GetObject("BlueDownArrowTua"), System.Drawing.Image)
        End If
    End Sub

    ''' <summary>
    ''' Section 3's leave handler, using pLeft3.Height to choose between the right and down arrows.
    ''' </summary>
    Private Sub PicLeft31_MouseLeave(sender As Object, e As EventArgs) Handles PicLeft31.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If pLeft3.Height = 50 Then
            If PicLeft31.Image IsNot Nothing Then PicLeft31.Image.Dispose()
            PicLeft31.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
        Else
            If PicLeft31.Image IsNot Nothing Then PicLeft31.Image.Dispose()
            PicLeft31.Image = CType(RM.GetObject("BlueDownArrow"), System.Drawing.Image)
        End If
    End Sub

    ''' <summary>
    ''' Section 3's hover handler. The state test must stay in step with the heights AturMenu
    ''' assigns, or the hover arrow would point the wrong way.
    ''' </summary>
    Private Sub PicLeft31_MouseMove(sender As Object, e As MouseEventArgs) Handles PicLeft31.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If pLeft3.Height = 50 Then
            If PicLeft31.Image IsNot Nothing Then PicLeft31.Image.Dispose()
            PicLeft31.Image = CType(RM.GetObject("BlueRightArrowTua"), System.Drawing.Image)
        Else
            If PicLeft31.Image IsNot Nothing Then PicLeft31.Image.Dispose()
            PicLeft31.Image = CType(RM.GetObject("BlueDownArrowTua"), System.Drawing.Image)
        End If
    End Sub

    ''' <summary>
    ''' Section 4's leave handler, using the same 50-pixel collapsed test on pLeft4.
    ''' </summary>
    Private Sub PicLeft41_MouseLeave(sender As Object, e As EventArgs) Handles PicLeft41.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If pLeft4.Height = 50 Then
            If PicLeft41.Image IsNot Nothing Then PicLeft41.Image.Dispose()
            PicLeft41.Image = CType(RM.GetObject("BlueRightArrow"), System.Drawing.Image)
        Else
            If PicLeft41.Image IsNot Nothing Then PicLeft41.Image.Dispose()
            PicLeft41.Image = CType(RM.GetObject("BlueDownArrow"), System.Drawing.Image)
        End If
    End Sub

    ''' <summary>
    ''' Section 4's hover handler. It swaps in the darker arrow variant that matches pLeft4's open
    ''' or closed state.
    ''' </summary>
    Private Sub PicLeft41_MouseMove(sender As Object, e As MouseEventArgs) Handles PicLeft41.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If pLeft4.Height = 50 Then
            If PicLeft41.Image IsNot Nothing Then PicLeft41.Image.Dispose()
            PicLeft41.Image = CType(RM.GetObject("BlueRightArrowTua"), System.Drawing.Image)
        Else
            If PicLeft41.Image IsNot Nothing Then PicLeft41.Image.Dispose()
            PicLeft41.Image = CType(RM.GetObject("BlueDownArrowTua"), System.Drawing.Image)
        End If
    End Sub

    ''' <summary>
    ''' Each menu label uses three background shades: the darkest (7, 7, 95) on MouseDown, a middle
    ''' shade (53, 53, 143) on MouseMove, and the lightest (101, 101, 185) on MouseLeave. Because
    ''' MouseMove also fires while the button is held and the pointer moves, the pressed shade can
    ''' give way to the hover shade before release.
    ''' </summary>
    Private Sub lbl11_MouseDown(sender As Object, e As EventArgs) Handles lbl11.MouseDown
        lbl11.BackColor = Color.FromArgb(7, 7, 95)
    End Sub

    ''' <summary>
    ''' Leaving the label restores the resting shade, which is also the value the other handlers
    ''' treat as the normal state.
    ''' </summary>
    Private Sub lbl11_MouseLeave(sender As Object, e As EventArgs) Handles lbl11.MouseLeave
        lbl11.BackColor = Color.FromArgb(101, 101, 185)
    End Sub

    ''' <summary>
    ''' Applied on every pointer movement over the label, so the hover shade is reapplied
    ''' continuously while the pointer is over it.
    ''' </summary>
    Private Sub lbl11_MouseMove(sender As Object, e As MouseEventArgs) Handles lbl11.MouseMove
        lbl11.BackColor = Color.FromArgb(53, 53, 143)
    End Sub

    ''' <summary>
    ''' lbl12 repeats the same three-shade scheme. Any change to the palette has to be made in every
    ''' label's handlers, since each one hard-codes its own colors.
    ''' </summary>
    Private Sub lbl12_MouseDown(sender As Object, e As EventArgs) Handles lbl12.MouseDown
        lbl12.BackColor = Color.FromArgb(7, 7, 95)
    End Sub

    Private Sub lbl12_MouseLeave(sender As Object, e As EventArgs) Handles lbl12.MouseLeave
        lbl12.BackColor = Color.FromArgb(101, 101, 185)
    End Sub

    Private Sub lbl12_MouseMove(sender As Object, e As MouseEventArgs) Handles lbl12.MouseMove
        lbl12.BackColor = Color.FromArgb(53, 53, 143)
    End Sub

    ''' <summary>
    ''' Pressed shade for lbl13, identical to the other labels.
    ''' </summary>
    Private Sub lbl13_MouseDown(sender As Object, e As EventArgs) Handles lbl13.MouseDown
        lbl13.BackColor = Color.FromArgb(7, 7, 95)
    End Sub

    Private Sub lbl13_MouseLeave(sender As Object, e As EventArgs) Handles lbl13.MouseLeave
        lbl13.BackColor = Color.FromArgb(101, 101, 185)
    End Sub

    Private Sub lbl13_MouseMove(sender As Object, e As MouseEventArgs) Handles lbl13.MouseMove
        lbl13.BackColor = Color.FromArgb(53, 53, 143)
    End Sub

    ''' <summary>
    ''' Pressed shade for lbl14. This label's Click handler is gated by CekOtoritas, but the color
    ''' feedback is applied whether or not access is granted.
    ''' </summary>
    Private Sub lbl14_MouseDown(sender As Object, e As EventArgs) Handles lbl14.MouseDown
        lbl14.BackColor = Color.FromArgb(7, 7, 95)
    End Sub

    Private Sub lbl14_MouseLeave(sender As Object, e As EventArgs) Handles lbl14.MouseLeave
        lbl14.BackColor = Color.FromArgb(101, 101, 185)
    End Sub

    Private Sub lbl14_MouseMove(sender As Object, e As MouseEventArgs) Handles lbl14.MouseMove
        lbl14.BackColor = Color.FromArgb(53, 53, 143)
    End Sub

    ''' <summary>
    ''' lbl15 pressed shade, same values as lbl11.
    ''' </summary>
    Private Sub lbl15_MouseDown(sender As Object, e As EventArgs) Handles lbl15.MouseDown
        lbl15.BackColor = Color.FromArgb(7, 7, 95)
    End Sub

    Private Sub lbl15_MouseLeave(sender As Object, e As EventArgs) Handles lbl15.MouseLeave
        lbl15.BackColor = Color.FromArgb(101, 101, 185)
    End Sub

    Private Sub lbl15_MouseMove(sender As Object, e As MouseEventArgs) Handles lbl15.MouseMove
        lbl15.BackColor = Color.FromArgb(53, 53, 143)
    End Sub

    ''' <summary>
    ''' lbl16 pressed shade. The remaining handlers for this label follow the same pattern.
    ''' </summary>
    Private Sub lbl16_MouseDown(sender As Object, e As EventArgs) Handles lbl16.MouseDown
        lbl16.BackColor = Color.FromArgb(7, 7, 95)
    End Sub

    Private Sub lbl16_MouseLeave(sender As Object, e As EventArgs) Handles lbl16.MouseLeave
        lbl16.BackColor = Color.FromArgb(101, 101, 185)
    End Sub

    Private Sub lbl16_MouseMove(sender As Object, e As MouseEventArgs) Handles lbl16.MouseMove
        lbl16.BackColor = Color.FromArgb(53, 53, 143)
    End Sub

    ''' <summary>
    ''' The section-two labels declare their handlers in Leave, Move, Down order, but the colors are
    ''' the same three values used by the section-one labels.
    ''' </summary>
    Private Sub lbl21_MouseLeave(sender As Object, e As EventArgs) Handles lbl21.MouseLeave
        lbl21.BackColor = Color.FromArgb(101, 101, 185)
    End Sub

    Private Sub lbl21_MouseMove(sender As Object, e As MouseEventArgs) Handles lbl21.MouseMove
        lbl21.BackColor = Color.FromArgb(53, 53, 143)
    End Sub

    Private Sub lbl21_MouseDown(sender As Object, e As EventArgs) Handles lbl21.MouseDown
        lbl21.BackColor = Color.FromArgb(7, 7, 95)
    End Sub

    ''' <summary>
    ''' Resting shade for lbl22.
    ''' </summary>
    Private Sub lbl22_MouseLeave(sender As Object, e As EventArgs) Handles lbl22.MouseLeave
        lbl22.BackColor = Color.FromArgb(101, 101, 185)
    End Sub

    Private Sub lbl22_MouseMove(sender As Object, e As MouseEventArgs) Handles lbl22.MouseMove
        lbl22.BackColor = Color.FromArgb(53, 53, 143)
    End Sub

    Private Sub lbl22_MouseDown(sender As Object, e As EventArgs) Handles lbl22.MouseDown
        lbl22.BackColor = Color.FromArgb(7, 7, 95)
    End Sub

    ''' <summary>
    ''' lbl23 resting shade, unchanged from the shared scheme.
    ''' </summary>
    Private Sub lbl23_MouseLeave(sender As Object, e As EventArgs) Handles lbl23.MouseLeave
        lbl23.BackColor = Color.FromArgb(101, 101, 185)
    End Sub

    Private Sub lbl23_MouseMove(sender As Object, e As MouseEventArgs) Handles lbl23.MouseMove
        lbl23.BackColor = Color.FromArgb(53, 53, 143)
    End Sub

    Private Sub lbl23_MouseDown(sender As Object, e As EventArgs) Handles lbl23.MouseDown
        lbl23.BackColor = Color.FromArgb(7, 7, 95)
    End Sub

    ''' <summary>
    ''' lbl24 resting shade.
    ''' </summary>
    Private Sub lbl24_MouseLeave(sender As Object, e As EventArgs) Handles lbl24.MouseLeave
        lbl24.BackColor = Color.FromArgb(101, 101, 185)
    End Sub

    Private Sub lbl24_MouseMove(sender As Object, e As MouseEventArgs) Handles lbl24.MouseMove
        lbl24.BackColor = Color.FromArgb(53, 53, 143)
    End Sub

    Private Sub lbl24_MouseDown(sender As Object, e As EventArgs) Handles lbl24.MouseDown
        lbl24.BackColor = Color.FromArgb(7, 7, 95)
    End Sub

    ''' <summary>
    ''' lbl25 resting shade.
    ''' </summary>
    Private Sub lbl25_MouseLeave(sender As Object, e As EventArgs) Handles lbl25.MouseLeave
        lbl25.BackColor = Color.FromArgb(101, 101, 185)
    End Sub

    Private Sub lbl25_MouseMove(sender As Object, e As MouseEventArgs) Handles lbl25.MouseMove
        lbl25.BackColor = Color.FromArgb(53, 53, 143)
    End Sub

    Private Sub lbl25_MouseDown(sender As Object, e As EventArgs) Handles lbl25.MouseDown
        lbl25.BackColor = Color.FromArgb(7, 7, 95)
    End Sub

    ''' <summary>
    ''' lbl26 gets the same hover and press feedback as the other labels.
    ''' </summary>
    Private Sub lbl26_MouseLeave(sender As Object, e As EventArgs) Handles lbl26.MouseLeave
        lbl26.BackColor = Color.FromArgb(101, 101, 185)
    End Sub

    Private Sub lbl26_MouseMove(sender As Object, e As MouseEventArgs) Handles lbl26.MouseMove
        lbl26.BackColor = Color.FromArgb(53, 53, 143)
    End Sub

    Private Sub lbl26_MouseDown(sender As Object, e As EventArgs) Handles lbl26.MouseDown
        lbl26.BackColor = Color.FromArgb(7, 7, 95)
    End Sub

    ''' <summary>
    ''' Section-three labels start here and reuse the identical palette.
    ''' </summary>
    Private Sub lbl31_MouseLeave(sender As Object, e As EventArgs) Handles lbl31.MouseLeave
        lbl31.BackColor = Color.FromArgb(101, 101, 185)
    End Sub

    Private Sub lbl31_MouseMove(sender As Object, e As MouseEventArgs) Handles lbl31.MouseMove
        lbl31.BackColor = Color.FromArgb(53, 53, 143)
    End Sub

    Private Sub lbl31_MouseDown(sender As Object, e As EventArgs) Handles lbl31.MouseDown
        lbl31.BackColor = Color.FromArgb(7, 7, 95)
    End Sub

    ''' <summary>
    ''' lbl32 resting shade.
    ''' </summary>
    Private Sub lbl32_MouseLeave(sender As Object, e As EventArgs) Handles lbl32.MouseLeave
        lbl32.BackColor = Color.FromArgb(101, 101, 185)
    End Sub

    Private Sub lbl32_MouseMove(sender As Object, e As MouseEventArgs) Handles lbl32.MouseMove
        lbl32.BackColor = Color.FromArgb(53, 53, 143)
    End Sub

    Private Sub lbl32_MouseDown(sender As Object, e As EventArgs) Handles lbl32.MouseDown
        lbl32.BackColor = Color.FromArgb(7, 7, 95)
    End Sub

    Private Sub lbl33_MouseLeave(sender As Object, e As EventArgs) Handles lbl33.MouseLeave
        lbl33.BackColor = Color.FromArgb(101, 101, 185)
    End Sub

    Private Sub lbl33_MouseMove(sender As Object, e As MouseEventArgs) Handles lbl33.MouseMove
        lbl33.BackColor = Color.FromArgb(53, 53, 143)
    End Sub

    Private Sub lbl33_MouseDown(sender As Object, e As EventArgs) Handles lbl33.MouseDown
        lbl33.BackColor = Color.FromArgb(7, 7, 95)
    End Sub

    ''' <summary>
    ''' lbl34 resting shade, matching every other label.
    ''' </summary>
    Private Sub lbl34_MouseLeave(sender As Object, e As EventArgs) Handles lbl34.MouseLeave
        lbl34.BackColor = Color.FromArgb(101, 101, 185)
    End Sub

    Private Sub lbl34_MouseMove(sender As Object, e As MouseEventArgs) Handles lbl34.MouseMove
        lbl34.BackColor = Color.FromArgb(53, 53, 143)
    End Sub

    Private Sub lbl34_MouseDown(sender As Object, e As EventArgs) Handles lbl34.MouseDown
        lbl34.BackColor = Color.FromArgb(7, 7, 95)
    End Sub

    Private Sub lbl35_MouseLeave(sender As Object, e As EventArgs) Handles lbl35.MouseLeave
        lbl35.BackColor = Color.FromArgb(101, 101, 185)
    End Sub

    Private Sub lbl35_MouseMove(sender As Object, e As MouseEventArgs) Handles lbl35.MouseMove
        lbl35.BackColor = Color.FromArgb(53, 53, 143)
    End Sub

    Private Sub lbl35_MouseDown(sender As Object, e As EventArgs) Handles lbl35.MouseDown
        lbl35.BackColor = Color.FromArgb(7, 7, 95)
    End Sub

    ''' <summary>
    ''' lbl36 resting shade.
    ''' </summary>
    Private Sub lbl36_MouseLeave(sender As Object, e As EventArgs) Handles lbl36.MouseLeave
        lbl36.BackColor = Color.FromArgb(101, 101, 185)
    End Sub

    Private Sub lbl36_MouseMove(sender As Object, e As MouseEventArgs) Handles lbl36.MouseMove
        lbl36.BackColor = Color.FromArgb(53, 53, 143)
    End Sub

    Private Sub lbl36_MouseDown(sender As Object, e As EventArgs) Handles lbl36.MouseDown
        lbl36.BackColor = Color.FromArgb(7, 7, 95)
    End Sub

    ''' <summary>
    ''' lbl37 resting shade, completing the section-three labels' handlers.
    ''' </summary>
    Private Sub lbl37_MouseLeave(sender As Object, e As EventArgs) Handles lbl37.MouseLeave
        lbl37.BackColor = Color.FromArgb(101, 101, 185)
    End Sub

    Private Sub lbl37_MouseMove(sender As Object, e As MouseEventArgs) Handles lbl37.MouseMove
        lbl37.BackColor = Color.FromArgb(53, 53, 143)
    End Sub

    Private Sub lbl37_MouseDown(sender As Object, e As EventArgs) Handles lbl37.MouseDown
        lbl37.BackColor = Color.FromArgb(7, 7, 95)
    End Sub

    ''' <summary>
    ''' Section-four labels reuse the same three shades.
    ''' </summary>
    Private Sub lbl41_MouseLeave(sender As Object, e As EventArgs) Handles lbl41.MouseLeave
        lbl41.BackColor = Color.FromArgb(101, 101, 185)
    End Sub

    Private Sub lbl41_MouseMove(sender As Object, e As MouseEventArgs) Handles lbl41.MouseMove
        lbl41.BackColor = Color.FromArgb(53, 53, 143)
    End Sub

    Private Sub lbl41_MouseDown(sender As Object, e As EventArgs) Handles lbl41.MouseDown
        lbl41.BackColor = Color.FromArgb(7, 7, 95)
    End Sub

    Private Sub lbl42_MouseLeave(sender As Object, e As EventArgs) Handles lbl42.MouseLeave
        lbl42.BackColor = Color.FromArgb(101, 101, 185)
    End Sub

    Private Sub lbl42_MouseMove(sender As Object, e As MouseEventArgs) Handles lbl42.MouseMove
        lbl42.BackColor = Color.FromArgb(53, 53, 143)
    End Sub

    Private Sub lbl42_MouseDown(sender As Object, e As EventArgs) Handles lbl42.MouseDown
        lbl42.BackColor = Color.FromArgb(7, 7, 95)
    End Sub

    ''' <summary>
    ''' lbl43 resting shade.
    ''' </summary>
    Private Sub lbl43_MouseLeave(sender As Object, e As EventArgs) Handles lbl43.MouseLeave
        lbl43.BackColor = Color.FromArgb(101, 101, 185)
    End Sub

    Private Sub lbl43_MouseMove(sender As Object, e As MouseEventArgs) Handles lbl43.MouseMove
        lbl43.BackColor = Color.FromArgb(53, 53, 143)
    End Sub

    Private Sub lbl43_MouseDown(sender As Object, e As EventArgs) Handles lbl43.MouseDown
        lbl43.BackColor = Color.FromArgb(7, 7, 95)
    End Sub

    Private Sub lbl44_MouseLeave(sender As Object, e As EventArgs) Handles lbl44.MouseLeave
        lbl44.BackColor = Color.FromArgb(101, 101, 185)
    End Sub

    Private Sub lbl44_MouseMove(sender As Object, e As MouseEventArgs) Handles lbl44.MouseMove
        lbl44.BackColor = Color.FromArgb(53, 53, 143)
    End Sub

    Private Sub lbl44_MouseDown(sender As Object, e As EventArgs) Handles lbl44.MouseDown
        lbl44.BackColor = Color.FromArgb(7, 7, 95)
    End Sub

    ''' <summary>
    ''' lbl45 resting shade.
    ''' </summary>
    Private Sub lbl45_MouseLeave(sender As Object, e As EventArgs) Handles lbl45.MouseLeave
        lbl45.BackColor = Color.FromArgb(101, 101, 185)
    End Sub

    Private Sub lbl45_MouseMove(sender As Object, e As MouseEventArgs) Handles lbl45.MouseMove
        lbl45.BackColor = Color.FromArgb(53, 53, 143)
    End Sub

    Private Sub lbl45_MouseDown(sender As Object, e As EventArgs) Handles lbl45.MouseDown
        lbl45.BackColor = Color.FromArgb(7, 7, 95)
    End Sub

    ''' <summary>
    ''' lbl46 resting shade, the last label handled for hover and press feedback.
    ''' </summary>
    Private Sub lbl46_MouseLeave(sender As Object, e As EventArgs) Handles lbl46.MouseLeave
        lbl46.BackColor = Color.FromArgb(101, 101, 185)
    End Sub

    Private Sub lbl46_MouseMove(sender As Object, e As MouseEventArgs) Handles lbl46.MouseMove
        lbl46.BackColor = Color.FromArgb(53, 53, 143)
    End Sub

    Private Sub lbl46_MouseDown(sender As Object, e As EventArgs) Handles lbl46.MouseDown
        lbl46.BackColor = Color.FromArgb(7, 7, 95)
    End Sub

    ''' <summary>
    ''' Clicking the pLeft panel switches its width between 65 and 390. Any width other than exactly
    ''' 65, including one set elsewhere, is treated as wide and snaps back to 65.
    ''' </summary>
    Private Sub pLeft_Click(sender As Object, e As EventArgs) Handles pLeft.Click
        If pLeft.Width = 65 Then
            pLeft.Width = 390
        Else
            pLeft.Width = 65
        End If
    End Sub

    ''' <summary>
    ''' Each arrow click only forwards a fixed state name to AturMenu. The toggle, the arrow images
    ''' and the restacking all happen there.
    ''' </summary>
    Private Sub picLeft11_Click(sender As Object, e As EventArgs) Handles picLeft11.Click
        AturMenu("Satu")
    End Sub

    ''' <summary>
    ''' Forwards "Dua" so AturMenu toggles section 2 and collapses the others.
    ''' </summary>
    Private Sub PicLeft21_Click(sender As Object, e As EventArgs) Handles PicLeft21.Click
        AturMenu("Dua")
    End Sub

    ''' <summary>
    ''' Forwards "Tiga" for section 3.
    ''' </summary>
    Private Sub PicLeft31_Click(sender As Object, e As EventArgs) Handles PicLeft31.Click
        AturMenu("Tiga")
    End Sub

    ''' <summary>
    ''' Forwards "Empat" for section 4.
    ''' </summary>
    Private Sub PicLeft41_Click(sender As Object, e As EventArgs) Handles PicLeft41.Click
        AturMenu("Empat")
    End Sub

    ''' <summary>
    ''' The navigation pattern: show the target form, hide this menu, then focus the target. The
    ''' target is shown before this form is hidden, so a window remains on screen throughout. This
    ''' entry and the next two open without a CekOtoritas check.
    ''' </summary>
    Private Sub lbl11_Click(sender As Object, e As EventArgs) Handles lbl11.Click
        frm11_Personal.Show()
        Me.Visible = False
        frm11_Personal.Focus()
    End Sub

    ''' <summary>
    ''' Opens frm12_Keluarga with the same show, hide and focus sequence.
    ''' </summary>
    Private Sub lbl12_Click(sender As Object, e As EventArgs) Handles lbl12.Click
        frm12_Keluarga.Show()
        Me.Visible = False
        frm12_Keluarga.Focus()
    End Sub

    ''' <summary>
    ''' Opens frm13_UbahPwd, also without an authority check.
    ''' </summary>
    Private Sub lbl13_Click(sender As Object, e As EventArgs) Handles lbl13.Click
        frm13_UbahPwd.Show()
        Me.Visible = False
        frm13_UbahPwd.Focus()
    End Sub

    Private Sub lbl14_Click(sender As Object, e As EventArgs) Handles lbl14.Click
        ' The target opens only when CekOtoritas returns True for Pengguna(1) and the code string.
        ' Otherwise a message box appears and the menu stays visible, with no form shown.
        If CekOtoritas(Pengguna(1), "0901") = True Then
            frm14_Duk.Show()
            Me.Visible = False
            frm14_Duk.Focus()
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub lbl15_Click(sender As Object, e As EventArgs) Handles lbl15.Click
        ' Same gate as lbl14, with the code "0903" passed to CekOtoritas.
        If CekOtoritas(Pengguna(1), "0903") = True Then
            frm15_Pensiun.Show()
            Me.Visible = False
            frm15_Pensiun.Focus()
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub lbl16_Click(sender As Object, e As EventArgs) Handles lbl16.Click
        ' Gate for frm16_IPP, using the code "0119".
        If CekOtoritas(Pengguna(1), "0119") = True Then
            frm16_IPP.Show()
            Me.Visible = False
            frm16_IPP.Focus()
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub lbl21_Click(sender As Object, e As EventArgs) Handles lbl21.Click
        ' Section-two entries are gated the same way. This one passes "0203" before opening
        ' frm21_Cuti.
        If CekOtoritas(Pengguna(1), "0203") = True Then
            frm21_Cuti.Show()
            Me.Visible = False
            frm21_Cuti.Focus()
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub lbl22_Click(sender As Object, e As EventArgs) Handles lbl22.Click
        ' Passes "0208". On success frm22_Pensiun is shown and the menu is hidden, with no Focus
        ' call made on the target afterwards.
        If CekOtoritas(Pengguna(1), "0208") = True Then
            frm22_Pensiun.Show()
            Me.Visible = False
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub lbl23_Click(sender As Object, e As EventArgs) Handles lbl23.Click
        ' Gate for frm23_Penghargaan, with the code "0209".
        If CekOtoritas(Pengguna(1), "0209") = True Then
            frm23_Penghargaan.Show()
            Me.Visible = False
            frm23_Penghargaan.Focus()
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub lbl24_Click(sender As Object, e As EventArgs) Handles lbl24.Click
        ' Gate for frm24_Fasilitasi, with the code "0210".
        If CekOtoritas(Pengguna(1), "0210") = True Then
            frm24_Fasilitasi.Show()
            Me.Visible = False
            frm24_Fasilitasi.Focus()
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub lbl25_Click(sender As Object, e As EventArgs) Handles lbl25.Click
        ' Gate for frm25_KP, with the code "0207".
        If CekOtoritas(Pengguna(1), "0207") = True Then
            frm25_KP.Show()
            Me.Visible = False
            frm25_KP.Focus()
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub lbl31_Click(sender As Object, e As EventArgs) Handles lbl31.Click
        ' This entry passes the six-character code "020301" unchanged. The comparison is done
        ' inside CekOtoritas, and the denial path is the same message box as elsewhere.
        If CekOtoritas(Pengguna(1), "020301") = True Then
            frm31_Cuti.Show()
            Me.Visible = False
            frm31_Cuti.Focus()
        Else
            MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
        End If
    End Sub

End Class
