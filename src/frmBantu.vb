''' <summary>
''' Implements a lookup dialog that fills a grid with one reference list and hands the chosen row
''' back to another form. On load, the shared mode code mSIPINTER.Cari selects one query: employees,
''' work units, tasks, teacher tasks, locations, regencies, education, universities, positions or
''' agencies. The rows go into Tbantu through mSIPINTER's table helpers and are bound to DGV through
''' the Sourc BindingSource, and a matching Title method then lays out the columns. Typing in txt1
''' narrows the loaded rows through Sourc.Filter, except in mode "01", where btnC reruns the
''' employee query with the typed name. A double-click copies cells into the form chosen by Jendela,
''' with Cari deciding which fields receive them; PicX leaves without copying and re-enables that
''' same form. Load reads Cari, Jendela and, in some modes, CariJab, MySelf or the caller's text
''' boxes, so these must be set before the form is shown.
''' </summary>
Public Class frmBantu
    ''' <summary>
    ''' SQL text shared by Load and btnC_Click; each fetch path assigns it just before handing it to
    ''' the table helper.
    ''' </summary>
    Dim query As String
    ''' <summary>
    ''' Result table for the current lookup. Load and btnC_Click replace it with a new DataTable on
    ''' every fetch, so Sourc has to be pointed at the new instance each time.
    ''' </summary>
    Dim Tbantu As New DataTable
    ''' <summary>
    ''' Sits between Tbantu and DGV so that txt1_TextChanged can narrow the rows with Sourc.Filter
    ''' instead of querying again.
    ''' </summary>
    Dim Sourc As New BindingSource
    ''' <summary>
    ''' Read only by pTop_MouseMove, which skips dragging while it equals Maximized; it starts as
    ''' Normal.
    ''' </summary>
    Private m_WindowState As FormWindowState = FormWindowState.Normal

    ''' <summary>
    ''' Layout for mode "02", whose query returns only the aliases a and b, so index 0 is the code
    ''' and index 1 the name.
    ''' </summary>
    Private Sub TitleUnor()
        Dim a As DataGridView = DGV
        a.Columns(0).Width = 100
        a.Columns(1).Width = 280
        a.Columns(0).HeaderText = "KODE UNOR"
        a.Columns(1).HeaderText = "UNIT KERJA"
    End Sub

    ''' <summary>
    ''' Layout for mode "06" (lhr_kodkab as a, lhr_namkab as b).
    ''' </summary>
    Private Sub TitleKabupaten()
        Dim a As DataGridView = DGV
        a.Columns(0).Width = 100
        a.Columns(1).Width = 280
        a.Columns(0).HeaderText = "KODE KAB"
        a.Columns(1).HeaderText = "NAMA KABUPATEN"
    End Sub
    ''' <summary>
    ''' Layout for mode "04" (guru_idtgs as a, guru_nmtgs as b).
    ''' </summary>
    Private Sub TitleGuru()
        Dim a As DataGridView = DGV
        a.Columns(0).Width = 100
        a.Columns(1).Width = 280
        a.Columns(0).HeaderText = "KODE TGS"
        a.Columns(1).HeaderText = "NAMA TUGAS"
    End Sub

    ''' <summary>
    ''' Layout for mode "05". Column 0 holds the location code; it is hidden but stays bound, so the
    ''' double-click handler still reads it as "a".
    ''' </summary>
    Private Sub TitleLokasi()
        Dim a As DataGridView = DGV
        a.Columns(0).Visible = False
        a.Columns(1).Width = 150
        a.Columns(2).Width = 150
        a.Columns(3).Width = 150
        a.Columns(1).HeaderText = "DESA/KELURAHAN"
        a.Columns(2).HeaderText = "KECAMATAN"
        a.Columns(3).HeaderText = "KABUPATEN"

    End Sub

    ''' <summary>
    ''' Layout for mode "07". The hidden code column 0 is still copied as "a" by the rwjab, rwkerja,
    ''' personal and ProsesSPT branches.
    ''' </summary>
    Private Sub TitleUnorDetil()
        Dim a As DataGridView = DGV
        a.Columns(0).Visible = False
        a.Columns(1).Width = 200
        a.Columns(2).Width = 200
        a.Columns(3).Width = 200
        a.Columns(1).HeaderText = "UNIT KERJA LV3"
        a.Columns(2).HeaderText = "UNIT KERJA LV2"
        a.Columns(3).HeaderText = "UNIT KERJA LV1"
    End Sub
    ''' <summary>
    ''' Layout for mode "03". Column 2 is tgs_detil (alias c); the SKPbaru branch multiplies it into
    ''' txtT4.
    ''' </summary>
    Private Sub TitleTugas()
        Dim a As DataGridView = DGV
        a.Columns(0).Visible = False
        a.Columns(1).Width = 280
        a.Columns(2).Width = 80
        a.Columns(1).HeaderText = "NAMA TUGAS"
        a.Columns(2).HeaderText = "AK"
    End Sub
    ''' <summary>
    ''' Layout for mode "01", called from Load and again after every btnC search. The indexes follow
    ''' the 27-item select list of the employee queries: 0 to 3 are NIP and the three name parts, 12
    ''' is nminsduk and 13 is pns_namjab. Reordering that select list would mislabel the grid.
    ''' </summary>
    Private Sub TitlePns()
        Dim a As DataGridView = DGV
        a.Columns(0).Width = 130
        a.Columns(1).Width = 60
        a.Columns(2).Width = 200
        a.Columns(3).Width = 60
        ' Hides every column from 4 to 26 except 12 and 13. Hidden columns stay bound, so the
        ' double-click handler can still read nm_gol, nm_pkt, pns_tmtgol, nm_penddk and the others
        ' by name. A column added after index 26 would stay visible.
        For i As Integer = 4 To 26
            If i = 12 Or i = 13 Then
            Else
                a.Columns(i).Visible = False
            End If
        Next
        a.Columns(12).Width = 300
        a.Columns(13).Width = 400
        a.Columns(0).HeaderText = "N I P"
        a.Columns(1).HeaderText = "GLR DPN"
        a.Columns(2).HeaderText = "N A M A"
        a.Columns(3).HeaderText = "GLR BLK"
        a.Columns(12).HeaderText = "UNIT KERJA"
        a.Columns(13).HeaderText = "JABATAN"

        ' Colouring for mode "01" happens here rather than at the end of Load, because Load's
        ' final colouring skips mode "01" and btnC rebinds the grid and calls this method again.
        mSIPINTER.GridColor(DGV, Color.FromArgb(56, 68, 79), Color.FromArgb(209, 212, 217), Color.FromArgb(209, 212, 217))
        ' Clears only the local variable; the grid itself is untouched.
        a = Nothing
    End Sub

    ''' <summary>
    ''' Layout for mode "08", whose query returns a = kd_penddk, b = nm_penddk, c = kd_tkdik and d =
    ''' nm_tkdik. The two code columns are hidden but remain readable for the rwdik branch.
    ''' </summary>
    Private Sub TitleDik()
        Dim a As DataGridView = DGV
        a.Columns(0).Visible = False
        a.Columns(1).Width = 260
        a.Columns(2).Visible = False
        a.Columns(3).Width = 60

        a.Columns(1).HeaderText = "PENDIDIKAN"
        a.Columns(3).HeaderText = "JENJANG"

    End Sub
    ''' <summary>
    ''' Layout for mode "09": a = univ_id is hidden, b = univ_name, c = univ_lok.
    ''' </summary>
    Private Sub TitleUniv()
        Dim a As DataGridView = DGV
        a.Columns(0).Visible = False
        a.Columns(1).Width = 260
        a.Columns(2).Width = 60
        a.Columns(1).HeaderText = "UNIVERSITAS"
        a.Columns(2).HeaderText = "KOTA"

    End Sub

    ''' <summary>
    ''' Layout for mode "11". Column 1 takes the grid's width at the moment this runs minus 150; a
    ''' grid 700 pixels wide gives 550.
    ''' </summary>
    Private Sub TitleIns()
        With DGV
            .Columns(0).Width = 100
            .Columns(1).Width = .Width - 150
            .Columns(0).HeaderText = "KODE INSTANSI"
            .Columns(1).HeaderText = "NAMA INSTANSI"
        End With
    End Sub

    ''' <summary>
    ''' Layout for mode "10". All three position queries return a to d in the same shape, so one
    ''' layout serves structural, JFT and JFU lists.
    ''' </summary>
    Private Sub TitleJab()
        Dim a As DataGridView = DGV
        a.Columns(0).Visible = False
        a.Columns(1).Width = 260
        a.Columns(2).Width = 60
        a.Columns(3).Width = 90

        a.Columns(1).HeaderText = "NAMA JABATAN"
        a.Columns(2).HeaderText = "ESELON"
        a.Columns(3).HeaderText = "TUNJANGAN"
        ' Groups thousands and shows no decimals, so 1250000 appears as 1,250,000 with the
        ' separator of the current culture. Format strings apply only to numeric cells, so the
        ' literal '0' text of the JFU query shows unchanged.
        a.Columns(3).DefaultCellStyle.Format = "##,0"
    End Sub

    ''' <summary>
    ''' Copies the chosen row into the form named by Jendela. Cari tells which lookup produced the
    ''' row and therefore which column names exist: "01" rows carry the pns_* employee columns, and
    ''' every other mode has only the aliases a to d (or a to c). Reading a name that the current
    ''' mode lacks throws, which sends control to the Catch.
    ''' </summary>
    Private Sub grdUnor_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellDoubleClick
        ' A double-click on the header row gives RowIndex -1, and an empty grid has no CurrentRow;
        ' both leave without copying or closing.
        If e.RowIndex < 0 OrElse DGV.CurrentRow Is Nothing Then Exit Sub
        ' The row index comes from CurrentRow, not e.RowIndex, and every branch reads its cells by
        ' this index.
        Dim Rw As Integer = DGV.CurrentRow.Index
        ' Hold the front title, the name and the back title. They start empty, so in branches
        ' without an Else a DBNull part adds nothing to FullName.
        Dim Glr0, Glr1, Glr2 As String
        Glr0 = ""
        Glr1 = ""
        Glr2 = ""

        Try
            ' Each Case is one caller. A Jendela value with no Case here copies nothing, but the
            ' dialog still closes.
            Select Case Jendela
                Case "skpnilai"
                    ' Copies only column a, so this caller works with any lookup that aliases a
                    ' column a.
                    frm71_SKPPenilaian.txtUnor.Text = DGV.Item("a", Rw).Value
                    frm71_SKPPenilaian.Enabled = True
                    frm71_SKPPenilaian.Visible = True
                    frm71_SKPPenilaian.btTampil.Focus()

                Case "formasi"
                    With DGV
                        frm61_Formasi.txtUnor.Text = DGV.Item("a", Rw).Value
                        frm61_Formasi.lblUnor.Text = DGV.Item("b", Rw).Value
                        frm61_Formasi.Enabled = True
                        frm61_Formasi.Visible = True
                        frm61_Formasi.btnS.Focus()
                    End With
                Case "sirepa"
                    With DGV
                        frm60_Sirepa.txtUnor.Text = DGV.Item("a", Rw).Value
                        frm60_Sirepa.lblUnor.Text = DGV.Item("b", Rw).Value
                        frm60_Sirepa.Enabled = True
                        frm60_Sirepa.Visible = True
                        frm60_Sirepa.btnS.Focus()
                    End With
                Case "editor"
                    With DGV
                        ' Cari "01" fills only the NIP box, and "02" fills the code and the name
                        ' and moves focus. Any other Cari copies nothing.
                        If mSIPINTER.Cari = "01" Then
                            frm43_Editor.tC0.Text = .Item("pns_pnsnip", Rw).Value
                        ElseIf mSIPINTER.Cari = "02" Then
                            frm43_Editor.tC1.Text = DGV.Item("a", Rw).Value
                            frm43_Editor.tC2.Text = DGV.Item("b", Rw).Value
                            frm43_Editor.btnTampil0.Focus()
                        End If
                    End With
                Case "Cuti"
                    With DGV
                        frm21_Cuti.Enabled = True
                        frm21_Cuti.txtU1.Text = .Item("pns_pnsnip", Rw).Value
                        ' Each name part is tested for DBNull because converting DBNull.Value to
                        ' String throws InvalidCastException. The fields copied without this test
                        ' fail the same way when null.
                        If IsDBNull(.Item("pns_glrdpn", Rw).Value) = False Then
                            Glr0 = .Item("pns_glrdpn", Rw).Value
                        Else
                            Glr0 = ""
                        End If
                        If IsDBNull(.Item("pns_pnsnam", Rw).Value) = False Then
                            Glr1 = .Item("pns_pnsnam", Rw).Value
                        Else
                            Glr1 = ""
                        End If
                        If IsDBNull(.Item("pns_glrblk", Rw).Value) = False Then
                            Glr2 = .Item("pns_glrblk", Rw).Value
                        Else
                            Glr2 = ""
                        End If
                        ' The three parts go to FullName in front, name, back order.
                        frm21_Cuti.txtU2.Text = FullName(Glr0, Glr1, Glr2)
                        frm21_Cuti.txtU3.Text = .Item("pns_namjab", Rw).Value
                        frm21_Cuti.txtU4.Text = .Item("pns_unitor", Rw).Value
                        frm21_Cuti.txtU5.Text = .Item("nminsduk", Rw).Value
                        ' Joins rank and grade as "rank (grade)"; rank P and grade G give "P (G)".
                        frm21_Cuti.txtU6.Text = .Item("nm_pkt", Rw).Value & " (" & .Item("nm_gol", Rw).Value & ")"
                        frm21_Cuti.txtU7.Text = .Item("pns_tmtgol", Rw).Value
                        frm21_Cuti.txtU1.Focus()
                    End With
                Case "Harga"
                    With DGV
                        frm23_Penghargaan.Enabled = True
                        ' Same copy as the Cuti branch, into frm23_Penghargaan's fields.
                        frm23_Penghargaan.txtU1.Text = .Item("pns_pnsnip", Rw).Value
                        If IsDBNull(.Item("pns_glrdpn", Rw).Value) = False Then
                            Glr0 = .Item("pns_glrdpn", Rw).Value
                        Else
                            Glr0 = ""
                        End If
                        If IsDBNull(.Item("pns_pnsnam", Rw).Value) = False Then
                            Glr1 = .Item("pns_pnsnam", Rw).Value
                        Else
                            Glr1 = ""
                        End If
                        If IsDBNull(.Item("pns_glrblk", Rw).Value) = False Then
                            Glr2 = .Item("pns_glrblk", Rw).Value
                        Else
                            Glr2 = ""
                        End If
                        frm23_Penghargaan.txtU2.Text = FullName(Glr0, Glr1, Glr2)
                        frm23_Penghargaan.txtU3.Text = .Item("pns_namjab", Rw).Value
                        frm23_Penghargaan.txtU4.Text = .Item("pns_unitor", Rw).Value
                        frm23_Penghargaan.txtU5.Text = .Item("nminsduk", Rw).Value
                        frm23_Penghargaan.txtU6.Text = .Item("nm_pkt", Rw).Value & " (" & .Item("nm_gol", Rw).Value & ")"
                        frm23_Penghargaan.txtU7.Text = .Item("pns_tmtgol", Rw).Value
                        frm23_Penghargaan.txtU1.Focus()
                    End With
                Case "Fasilitasi"
                    With DGV
                        frm24_Fasilitasi.Enabled = True
                        ' Same copy as the Cuti branch, into frm24_Fasilitasi's fields.
                        frm24_Fasilitasi.txtU1.Text = .Item("pns_pnsnip", Rw).Value
                        If IsDBNull(.Item("pns_glrdpn", Rw).Value) = False Then
                            Glr0 = .Item("pns_glrdpn", Rw).Value
                        Else
                            Glr0 = ""
                        End If
                        If IsDBNull(.Item("pns_pnsnam", Rw).Value) = False Then
                            Glr1 = .Item("pns_pnsnam", Rw).Value
                        Else
                            Glr1 = ""
                        End If
                        If IsDBNull(.Item("pns_glrblk", Rw).Value) = False Then
                            Glr2 = .Item("pns_glrblk", Rw).Value
                        Else
                            Glr2 = ""
                        End If
                        frm24_Fasilitasi.txtU2.Text = FullName(Glr0, Glr1, Glr2)
                        frm24_Fasilitasi.txtU3.Text = .Item("pns_namjab", Rw).Value
                        frm24_Fasilitasi.txtU4.Text = .Item("pns_unitor", Rw).Value
                        frm24_Fasilitasi.txtU5.Text = .Item("nminsduk", Rw).Value
                        frm24_Fasilitasi.txtU6.Text = .Item("nm_pkt", Rw).Value & " (" & .Item("nm_gol", Rw).Value & ")"
                        frm24_Fasilitasi.txtU7.Text = .Item("pns_tmtgol", Rw).Value
                        frm24_Fasilitasi.txtU1.Focus()
                    End With
                Case "ProsesSPTu"
                    With DGV
                        ' Cari "01" fills the employee block, including nm_penddk in txtU8. Any
                        ' other Cari expects a unit row with a to d (mode "07") and fills the unit
                        ' fields without moving focus.
                        If mSIPINTER.Cari = "01" Then
                            frm37_ProsesSPT.Enabled = True
                            frm37_ProsesSPT.txtU1.Text = .Item("pns_pnsnip", Rw).Value
                            If IsDBNull(.Item("pns_glrdpn", Rw).Value) = False Then
                                Glr0 = .Item("pns_glrdpn", Rw).Value
                            Else
                                Glr0 = ""
                            End If
                            If IsDBNull(.Item("pns_pnsnam", Rw).Value) = False Then
                                Glr1 = .Item("pns_pnsnam", Rw).Value
                            Else
                                Glr1 = ""
                            End If
                            If IsDBNull(.Item("pns_glrblk", Rw).Value) = False Then
                                Glr2 = .Item("pns_glrblk", Rw).Value
                            Else
                                Glr2 = ""
                            End If
                            frm37_ProsesSPT.txtU2.Text = FullName(Glr0, Glr1, Glr2)
                            frm37_ProsesSPT.txtU3.Text = .Item("pns_namjab", Rw).Value
                            frm37_ProsesSPT.txtU4.Text = .Item("pns_unitor", Rw).Value
                            frm37_ProsesSPT.txtU5.Text = .Item("nminsduk", Rw).Value
                            frm37_ProsesSPT.txtU6.Text = .Item("nm_pkt", Rw).Value & " (" & .Item("nm_gol", Rw).Value & ")"
                            frm37_ProsesSPT.txtU8.Text = .Item("nm_penddk", Rw).Value
                            frm37_ProsesSPT.txtU1.Focus()
                        Else
                            frm37_ProsesSPT.Enabled = True
                            frm37_ProsesSPT.txtU10.Text = .Item("a", Rw).Value
                            ' Joins the three level names with spaces, and RTrim drops the
                            ' trailing ones: b "X", c "Y", d "" gives "X Y " and then "X Y". An
                            ' empty middle level leaves a double space inside.
                            frm37_ProsesSPT.txtU9.Text = RTrim(.Item("b", Rw).Value & " " & .Item("c", Rw).Value & " " & .Item("d", Rw).Value)
                        End If

                    End With
                Case "ProsesSPTg"
                    With DGV
                        ' Mirrors ProsesSPTu, but writes to the tG fields of the same form.
                        If mSIPINTER.Cari = "01" Then
                            frm37_ProsesSPT.Enabled = True
                            frm37_ProsesSPT.tG1.Text = .Item("pns_pnsnip", Rw).Value
                            If IsDBNull(.Item("pns_glrdpn", Rw).Value) = False Then
                                Glr0 = .Item("pns_glrdpn", Rw).Value
                            Else
                                Glr0 = ""
                            End If
                            If IsDBNull(.Item("pns_pnsnam", Rw).Value) = False Then
                                Glr1 = .Item("pns_pnsnam", Rw).Value
                            Else
                                Glr1 = ""
                            End If
                            If IsDBNull(.Item("pns_glrblk", Rw).Value) = False Then
                                Glr2 = .Item("pns_glrblk", Rw).Value
                            Else
                                Glr2 = ""
                            End If
                            frm37_ProsesSPT.tG2.Text = FullName(Glr0, Glr1, Glr2)
                            frm37_ProsesSPT.tG3.Text = .Item("pns_namjab", Rw).Value
                            frm37_ProsesSPT.tG4.Text = .Item("pns_unitor", Rw).Value
                            frm37_ProsesSPT.tG5.Text = .Item("nminsduk", Rw).Value
                            frm37_ProsesSPT.tG6.Text = .Item("nm_pkt", Rw).Value & " (" & .Item("nm_gol", Rw).Value & ")"
                            frm37_ProsesSPT.tG11.Text = .Item("nm_penddk", Rw).Value
                            frm37_ProsesSPT.tG1.Focus()
                        Else
                            frm37_ProsesSPT.Enabled = True
                            frm37_ProsesSPT.tG7.Text = .Item("a", Rw).Value
                            frm37_ProsesSPT.tG8.Text = RTrim(.Item("b", Rw).Value & " " & .Item("c", Rw).Value & " " & .Item("d", Rw).Value)
                        End If

                    End With
                Case "Pengguna"
                    With DGV
                        frm41_Otoritas.Enabled = True
                        frm41_Otoritas.txt0.Text = .Item("pns_pnsnip", Rw).Value
                        ' Passes the raw cell values, DBNull included, straight to
                        ' mSIPINTER.FullName, so any null handling is left to that function.
                        frm41_Otoritas.txt1.Text = mSIPINTER.FullName(.Item("pns_glrdpn", Rw).Value, .Item("pns_pnsnam", Rw).Value, .Item("pns_glrblk", Rw).Value)
                        frm41_Otoritas.txt5.Text = .Item("pns_unitor", Rw).Value
                        frm41_Otoritas.txt6.Text = .Item("nminsduk", Rw).Value
                        frm41_Otoritas.txt2.Focus()
                    End With
                Case "Personal"
                    With DGV
                        ' Cari "04" is a teacher-task row with two columns; "05" is a location row
                        ' with four. Any other Cari copies nothing.
                        If mSIPINTER.Cari = "04" Then
                            frm11_Personal.Enabled = True
                            frm11_Personal.txtIdGuru.Text = .Item("a", Rw).Value
                            frm11_Personal.txt26.Text = .Item("b", Rw).Value
                            frm11_Personal.txt26.Focus()
                        ElseIf mSIPINTER.Cari = "05" Then
                            frm11_Personal.Enabled = True
                            frm11_Personal.txtIdKel.Text = .Item("a", Rw).Value
                            frm11_Personal.txt15.Text = .Item("b", Rw).Value
                            frm11_Personal.txt16.Text = .Item("c", Rw).Value
                            frm11_Personal.txt17.Text = .Item("d", Rw).Value
                            frm11_Personal.txt28.Focus()
                        End If

                    End With

                Case "DUK"
                    With DGV
                        frm14_Duk.Enabled = True
                        ' Takes code a and name b from a two-column lookup; the same pattern
                        ' repeats for RekPensiun, AnDik, DIKLAT and LATSTR.
                        frm14_Duk.tSD0.Text = .Item("a", Rw).Value
                        frm14_Duk.tSD1.Text = .Item("b", Rw).Value
                        frm14_Duk.btnPar0.Focus()
                    End With

                Case "RekPensiun"
                    With DGV
                        frm15_Pensiun.Enabled = True
                        frm15_Pensiun.t0.Text = .Item("a", Rw).Value
                        frm15_Pensiun.t1.Text = .Item("b", Rw).Value
                        frm15_Pensiun.btnTampil.Focus()
                    End With
                Case "AnDik"
                    With DGV
                        frm55_AnDik.Enabled = True
                        frm55_AnDik.txtF0.Text = .Item("a", Rw).Value
                        frm55_AnDik.txtF1.Text = .Item("b", Rw).Value
                        frm55_AnDik.btn1.Focus()
                    End With
                Case "DIKLAT"
                    With DGV
                        frm56_AnLat.Enabled = True
                        frm56_AnLat.txtF0.Text = .Item("a", Rw).Value
                        frm56_AnLat.txtF1.Text = .Item("b", Rw).Value
                        frm56_AnLat.btn1.Focus()
                    End With
                Case "LATSTR"
                    With DGV
                        frm57_AnLatStr.Enabled = True
                        frm57_AnLatStr.txtF0.Text = .Item("a", Rw).Value
                        frm57_AnLatStr.txtF1.Text = .Item("b", Rw).Value
                        frm57_AnLatStr.btn1.Focus()
                    End With
                Case "rwdik", "rwjab", "editor", "rwkerja"
                    ' A shared Case for history editing. Jendela picks the editor tab, and Cari
                    ' picks which lookup's columns are copied.
                    If Jendela = "rwdik" Then
                        ' For an education row, c (the level code) goes to tDik1, which Load's
                        ' mode "08" reads as its level filter. Picking a programme therefore
                        ' narrows the next education lookup to the same level.
                        If mSIPINTER.Cari = "08" Then
                            frm43_Editor.tDik1.Text = DGV.Item("c", Rw).Value
                            frm43_Editor.lblDik0.Text = DGV.Item("d", Rw).Value
                            frm43_Editor.tDik2.Text = DGV.Item("a", Rw).Value
                            frm43_Editor.tDik3.Text = DGV.Item("b", Rw).Value
                            frm43_Editor.btnSdik1.Focus()
                        Else
                            ' Rows from other lookups fill tDik4 to tDik6 from a, b and c, so they
                            ' must provide at least three columns.
                            frm43_Editor.tDik4.Text = DGV.Item("a", Rw).Value
                            frm43_Editor.tDik5.Text = DGV.Item("b", Rw).Value
                            frm43_Editor.tDik6.Text = DGV.Item("c", Rw).Value
                            frm43_Editor.tDik7.Focus()
                        End If
                    ElseIf Jendela = "rwjab" Then
                        ' Cari "07" takes a unit and joins its level names. Cari "10" takes a
                        ' position, where c is the eselon or the literal JFT/JFU and d is the
                        ' allowance.
                        If mSIPINTER.Cari = "07" Then
                            frm43_Editor.tJab1.Text = DGV.Item("a", Rw).Value
                            frm43_Editor.tJab2.Text = RTrim(DGV.Item("b", Rw).Value & " " & DGV.Item("c", Rw).Value & " " & DGV.Item("d", Rw).Value)
                            frm43_Editor.tJab3.Focus()
                        ElseIf mSIPINTER.Cari = "10" Then
                            frm43_Editor.tJab3.Text = DGV.Item("a", Rw).Value
                            frm43_Editor.tJab4.Text = DGV.Item("b", Rw).Value
                            frm43_Editor.tJab5.Text = DGV.Item("c", Rw).Value
                            frm43_Editor.tJab6.Text = DGV.Item("d", Rw).Value
                            frm43_Editor.tJab7.Focus()
                        End If
                    ElseIf Jendela = "rwkerja" Then
                        ' Only unit rows (Cari "07") are accepted here; other Cari values copy
                        ' nothing.
                        If mSIPINTER.Cari = "07" Then
                            frm43_Editor.tRwKerja1.Text = DGV.Item("a", Rw).Value
                            frm43_Editor.tRwKerja2.Text = RTrim(DGV.Item("b", Rw).Value & " " & DGV.Item("c", Rw).Value & " " & DGV.Item("d", Rw).Value)
                            frm43_Editor.tRwKerja5.Focus()
                        End If
                    End If

                Case "ipp"
                    With DGV
                        frm16_IPP.tC1.Text = .Item("a", Rw).Value
                        frm16_IPP.tC2.Text = .Item("b", Rw).Value
                        frm16_IPP.btnTampil0.Focus()
                    End With
                Case "ORTU"
                    ' "05" copies a four-column location row; "06" copies a two-column regency
                    ' row. Any other Cari leaves frm12_Keluarga untouched.
                    If mSIPINTER.Cari = "05" Then
                        With DGV
                            frm12_Keluarga.Enabled = True
                            frm12_Keluarga.tPar10.Text = .Item("a", Rw).Value
                            frm12_Keluarga.tPar6.Text = .Item("b", Rw).Value
                            frm12_Keluarga.tPar7.Text = .Item("c", Rw).Value
                            frm12_Keluarga.tPar8.Text = .Item("d", Rw).Value
                            frm12_Keluarga.btnPar1.Focus()
                        End With
                    ElseIf mSIPINTER.Cari = "06" Then
                        With DGV
                            frm12_Keluarga.Enabled = True
                            frm12_Keluarga.tPar9.Text = .Item("a", Rw).Value
                            frm12_Keluarga.tPar3.Text = .Item("b", Rw).Value
                            frm12_Keluarga.dtPar.Focus()
                        End With
                    End If

                Case "ISTRI"
                    With DGV
                        frm12_Keluarga.Enabled = True
                        frm12_Keluarga.tKabLhr.Text = .Item("a", Rw).Value
                        frm12_Keluarga.tIs3.Text = .Item("b", Rw).Value
                        frm12_Keluarga.dtI0.Focus()
                    End With

                Case "ANAK"
                    With DGV
                        frm12_Keluarga.Enabled = True
                        frm12_Keluarga.tAnak1.Text = .Item("a", Rw).Value
                        frm12_Keluarga.tAnak2.Text = .Item("b", Rw).Value
                        frm12_Keluarga.dAnak.Focus()
                    End With


                Case "ORTUed"
                    ' Same mapping as ORTU, but into frm43_Editor's parent fields.
                    If mSIPINTER.Cari = "05" Then
                        With DGV
                            frm43_Editor.Enabled = True
                            frm43_Editor.tPar10.Text = .Item("a", Rw).Value
                            frm43_Editor.tPar6.Text = .Item("b", Rw).Value
                            frm43_Editor.tPar7.Text = .Item("c", Rw).Value
                            frm43_Editor.tPar8.Text = .Item("d", Rw).Value
                            frm43_Editor.btnPar1.Focus()
                        End With
                    ElseIf mSIPINTER.Cari = "06" Then
                        With DGV
                            frm43_Editor.Enabled = True
                            frm43_Editor.tPar9.Text = .Item("a", Rw).Value
                            frm43_Editor.tPar3.Text = .Item("b", Rw).Value
                            frm43_Editor.dtPar.Focus()
                        End With
                    End If
                Case "ISTRIed"
                    With DGV
                        frm43_Editor.Enabled = True
                        frm43_Editor.tKabLhr.Text = .Item("a", Rw).Value
                        frm43_Editor.tIs3.Text = .Item("b", Rw).Value
                        frm43_Editor.dtI0.Focus()
                    End With
                Case "ANAKed"
                    With DGV
                        frm43_Editor.Enabled = True
                        frm43_Editor.tAnak1.Text = .Item("a", Rw).Value
                        frm43_Editor.tAnak2.Text = .Item("b", Rw).Value
                        frm43_Editor.dAnak.Focus()
                    End With
                ' Separate from "Personal" above, because Select Case compares strings with the
                ' default binary comparison.
                Case "personal"
                    ' The editor is shown and enabled before filling. Each Cari then maps to a
                    ' different group of its fields: "08" education, "06" regency, "07" unit, "10"
                    ' position, "05" location and "04" teacher task.
                    With frm43_Editor
                        .Visible = True
                        .Enabled = True
                        If mSIPINTER.Cari = "08" Then
                            .tx16.Text = DGV.Item("a", Rw).Value
                            .tx17.Text = DGV.Item("b", Rw).Value
                            .tx18.Focus()
                        ElseIf mSIPINTER.Cari = "06" Then
                            .tx06.Text = DGV.Item("a", Rw).Value
                            .tx07.Text = DGV.Item("b", Rw).Value
                            .dt00.Focus()
                        ElseIf mSIPINTER.Cari = "07" Then
                            .tx19.Text = DGV.Item("a", Rw).Value
                            .tx20.Text = DGV.Item("b", Rw).Value
                            .tx21.Text = DGV.Item("c", Rw).Value
                            .tx22.Text = DGV.Item("d", Rw).Value
                            .tx24.Focus()
                        ElseIf mSIPINTER.Cari = "10" Then
                            .txkdjab.Text = DGV.Item("a", Rw).Value
                            .tx25.Text = DGV.Item("b", Rw).Value
                            .cb3.Focus()
                        ElseIf mSIPINTER.Cari = "05" Then
                            .tx36.Text = DGV.Item("a", Rw).Value
                            .tx37.Text = DGV.Item("b", Rw).Value
                            .tx38.Text = DGV.Item("c", Rw).Value
                            .tx39.Text = DGV.Item("d", Rw).Value
                            .tx40.Focus()
                        ElseIf mSIPINTER.Cari = "04" Then
                            .tx47.Text = DGV.Item("a", Rw).Value
                            .tx48.Text = DGV.Item("b", Rw).Value
                            .btPer2.Focus()
                        End If
                    End With

                Case "IzinBelajar"
                    With DGV
                        ' "01" fills the employee block. "09" fills the university fields. Every
                        ' other Cari (for example "08" education) fills txt12 and txt9. The form
                        ' is enabled and focused in all three cases.
                        If mSIPINTER.Cari = "01" Then
                            frm51_IzinBelajar.txt1.Text = .Item("pns_pnsnip", Rw).Value
                            frm51_IzinBelajar.txt2.Text = mSIPINTER.FullName(.Item("pns_glrdpn", Rw).Value, .Item("pns_pnsnam", Rw).Value, .Item("pns_glrblk", Rw).Value)
                            frm51_IzinBelajar.txt4.Text = .Item("nm_gol", Rw).Value
                            frm51_IzinBelajar.txt5.Text = .Item("pns_namjab", Rw).Value
                            frm51_IzinBelajar.txt6.Text = .Item("nminsduk", Rw).Value
                        ElseIf mSIPINTER.Cari = "09" Then
                            frm51_IzinBelajar.txt13.Text = .Item("a", Rw).Value
                            frm51_IzinBelajar.txt10.Text = .Item("b", Rw).Value
                        Else
                            frm51_IzinBelajar.txt12.Text = .Item("a", Rw).Value
                            frm51_IzinBelajar.txt9.Text = .Item("b", Rw).Value
                        End If
                        frm51_IzinBelajar.Enabled = True
                        frm51_IzinBelajar.Focus()
                    End With

                Case "TugasBelajar"
                    With DGV
                        ' Same three-way split as IzinBelajar, into frm53_TugasBelajar.
                        If mSIPINTER.Cari = "01" Then
                            frm53_TugasBelajar.txt1.Text = .Item("pns_pnsnip", Rw).Value
                            frm53_TugasBelajar.txt2.Text = mSIPINTER.FullName(.Item("pns_glrdpn", Rw).Value, .Item("pns_pnsnam", Rw).Value, .Item("pns_glrblk", Rw).Value)
                            frm53_TugasBelajar.txt4.Text = .Item("nm_gol", Rw).Value
                            frm53_TugasBelajar.txt5.Text = .Item("pns_namjab", Rw).Value
                            frm53_TugasBelajar.txt6.Text = .Item("nminsduk", Rw).Value
                        ElseIf mSIPINTER.Cari = "09" Then
                            frm53_TugasBelajar.txt13.Text = .Item("a", Rw).Value
                            frm53_TugasBelajar.txt10.Text = .Item("b", Rw).Value
                        Else
                            frm53_TugasBelajar.txt12.Text = .Item("a", Rw).Value
                            frm53_TugasBelajar.txt9.Text = .Item("b", Rw).Value
                        End If
                        frm53_TugasBelajar.Enabled = True
                        frm53_TugasBelajar.Focus()
                    End With

                Case "Aktifasi"
                    With DGV
                        frmXaktif.txt0.Text = .Item("a", Rw).Value
                        frmXaktif.txt1.Text = .Item("b", Rw).Value
                    End With
                    frmXaktif.Enabled = True
                    frmXaktif.txt2.Focus()
                    ' Jendela is reset to "Personal" after copying, so a later lookup that does
                    ' not set it again routes to the frm11_Personal branch.
                    mSIPINTER.Jendela = "Personal"
                Case "tgsguru"
                    With DGV
                        ' Cari "04" takes a teacher task. Any other Cari takes a unit into
                        ' txtUnor, and Load's mode "04" later derives its task filter from that
                        ' box.
                        If mSIPINTER.Cari = "04" Then
                            frm64_TgsGuru.txt4.Text = .Item("a", Rw).Value
                            frm64_TgsGuru.txt5.Text = .Item("b", Rw).Value
                        Else
                            frm64_TgsGuru.txtUnor.Text = .Item("a", Rw).Value
                            frm64_TgsGuru.lblUnor.Text = .Item("b", Rw).Value
                        End If
                    End With
                    frm64_TgsGuru.Visible = True
                    frm64_TgsGuru.btnTampilkan.Focus()

                Case "PK"
                    With DGV
                        frm73_SKPPrestasiKerja.Enabled = True
                        frm73_SKPPrestasiKerja.txtA1.Text = .Item("pns_pnsnip", Rw).Value
                        frm73_SKPPrestasiKerja.txtA2.Text = .Item("nm_pkt", Rw).Value
                        frm73_SKPPrestasiKerja.txtA3.Text = .Item("nm_gol", Rw).Value
                        frm73_SKPPrestasiKerja.txtA4.Text = .Item("pns_namjab", Rw).Value
                        frm73_SKPPrestasiKerja.txtA5.Text = .Item("nminsduk", Rw).Value
                        ' There is no Else here, so a DBNull part keeps the empty string set at
                        ' the top of the method.
                        If IsDBNull(.Item("pns_glrdpn", Rw).Value) = False Then
                            Glr0 = .Item("pns_glrdpn", Rw).Value
                        End If
                        If IsDBNull(.Item("pns_pnsnam", Rw).Value) = False Then
                            Glr1 = .Item("pns_pnsnam", Rw).Value
                        End If
                        If IsDBNull(.Item("pns_glrblk", Rw).Value) = False Then
                            Glr2 = .Item("pns_glrblk", Rw).Value
                        End If
                        frm73_SKPPrestasiKerja.txtA0.Text = FullName(Glr0, Glr1, Glr2)
                        frm73_SKPPrestasiKerja.Visible = True
                        frm73_SKPPrestasiKerja.Focus()
                    End With
                Case "SKPbaru"
                    ' "01" fills the employee fields. "03" fills a task row and derives txtT4 from
                    ' it; any other Cari copies nothing.
                    If mSIPINTER.Cari = "01" Then
                        With DGV
                            frm70_SKP.Enabled = True
                            frm70_SKP.txtP2.Text = .Item("pns_pnsnip", Rw).Value
                            frm70_SKP.txtP3.Text = .Item("nm_pkt", Rw).Value
                            frm70_SKP.txtP4.Text = .Item("nm_gol", Rw).Value
                            frm70_SKP.txtP5.Text = .Item("pns_namjab", Rw).Value
                            frm70_SKP.txtP6.Text = .Item("nminsduk", Rw).Value
                            If IsDBNull(.Item("pns_glrdpn", Rw).Value) = False Then
                                Glr0 = .Item("pns_glrdpn", Rw).Value
                            End If
                            If IsDBNull(.Item("pns_pnsnam", Rw).Value) = False Then
                                Glr1 = .Item("pns_pnsnam", Rw).Value
                            End If
                            If IsDBNull(.Item("pns_glrblk", Rw).Value) = False Then
                                Glr2 = .Item("pns_glrblk", Rw).Value
                            End If
                            frm70_SKP.txtP1.Text = FullName(Glr0, Glr1, Glr2)
                            frm70_SKP.Focus()
                        End With
                    ElseIf mSIPINTER.Cari = "03" Then
                        With DGV
                            frm70_SKP.Enabled = True
                            frm70_SKP.txtT2.Text = .Item("a", Rw).Value
                            frm70_SKP.txtT3.Text = .Item("b", Rw).Value
                            ' Only when MySelf(2) is "JFT" does txtT4 get a value from the task's
                            ' c column; other position types get "0". With Desimal(c) of 0.5 and
                            ' Desimal(txtT5) of 4, txtT4 becomes 2. When Desimal(txtT5) is 0,
                            ' txtT4 takes Desimal(c) unchanged.
                            If mSIPINTER.MySelf(2) = "JFT" Then
                                If Desimal(frm70_SKP.txtT5.Text) = 0 Then
                                    frm70_SKP.txtT4.Text = Desimal(.Item("c", Rw).Value)
                                Else
                                    frm70_SKP.txtT4.Text = Desimal(.Item("c", Rw).Value) * Desimal(frm70_SKP.txtT5.Text)
                                End If
                            Else
                                frm70_SKP.txtT4.Text = "0"
                            End If

                            frm70_SKP.Focus()
                        End With
                    End If

                Case "HukDis"
                    With DGV
                        frm46_HukDis.Enabled = True
                        frm46_HukDis.tHukDis1.Text = .Item("pns_pnsnip", Rw).Value
                        frm46_HukDis.tHukDis2.Text = .Item("nm_gol", Rw).Value
                        frm46_HukDis.tHukDis4.Text = .Item("pns_namjab", Rw).Value
                        frm46_HukDis.tHukDis5.Text = .Item("nminsduk", Rw).Value
                        ' Same DBNull handling as PK: missing parts stay empty.
                        If IsDBNull(.Item("pns_glrdpn", Rw).Value) = False Then
                            Glr0 = .Item("pns_glrdpn", Rw).Value
                        End If
                        If IsDBNull(.Item("pns_pnsnam", Rw).Value) = False Then
                            Glr1 = .Item("pns_pnsnam", Rw).Value
                        End If
                        If IsDBNull(.Item("pns_glrblk", Rw).Value) = False Then
                            Glr2 = .Item("pns_glrblk", Rw).Value
                        End If
                        frm46_HukDis.tHukDis3.Text = FullName(Glr0, Glr1, Glr2)
                        frm46_HukDis.Visible = True
                        frm46_HukDis.Focus()
                    End With
                Case "UsulKP"
                    With DGV
                        frm25_KP.Enabled = True
                        frm25_KP.txtU1.Text = .Item("pns_pnsnip", Rw).Value
                        If IsDBNull(.Item("pns_glrdpn", Rw).Value) = False Then
                            Glr0 = .Item("pns_glrdpn", Rw).Value
                        Else
                            Glr0 = ""
                        End If
                        If IsDBNull(.Item("pns_pnsnam", Rw).Value) = False Then
                            Glr1 = .Item("pns_pnsnam", Rw).Value
                        Else
                            Glr1 = ""
                        End If
                        If IsDBNull(.Item("pns_glrblk", Rw).Value) = False Then
                            Glr2 = .Item("pns_glrblk", Rw).Value
                        Else
                            Glr2 = ""
                        End If
                        frm25_KP.txtU2.Text = FullName(Glr0, Glr1, Glr2)
                        frm25_KP.txtU17.Text = .Item("pns_namjab", Rw).Value
                        frm25_KP.txtKdUnor.Text = .Item("pns_unitor", Rw).Value
                        frm25_KP.txtU7.Text = .Item("nminsduk", Rw).Value
                        frm25_KP.txtU8.Text = .Item("nm_pkt", Rw).Value & " (" & .Item("nm_gol", Rw).Value & ")"
                        ' dtU0.Value needs a date; a DBNull or non-date in pns_tmtgol throws and
                        ' ends in the Catch.
                        frm25_KP.dtU0.Value = .Item("pns_tmtgol", Rw).Value
                        ' The NIP is written a second time, into tCallnip.
                        frm25_KP.tCallnip.Text = .Item("pns_pnsnip", Rw).Value
                        frm25_KP.txtU1.Focus()
                    End With
            End Select
            ' Runs only when the chosen branch finished without an exception.
            Close()

        Catch ex As Exception
            ' On failure the error is shown, the dialog closes and control returns to the caller.
            ' Fields copied before the failing line keep their new values.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            ' The main menu form is re-enabled only on this failure path.
            frm0_menu.Enabled = True
            ' Reuses the back-button handler, so a failure restores the caller through the same
            ' Jendela switch as pressing PicX.
            PicX_Click(PicX, EventArgs.Empty)
        End Try

    End Sub

    ''' <summary>
    ''' Only drops the references held in the two fields.
    ''' </summary>
    Private Sub frmBantu_Disposed(sender As Object, e As System.EventArgs) Handles MyBase.Disposed
        Tbantu = Nothing
        Sourc = Nothing
    End Sub

    ''' <summary>
    ''' Each mode follows the same sequence: build the query, fill a fresh Tbantu, bind it through
    ''' Sourc, apply the layout and set Label2. Title methods index DGV.Columns, which the grid
    ''' generates only after DataSource is set, so they must come after binding.
    ''' </summary>
    Private Sub frmUnor_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Dim TmpKod As String = ""


        ' Only mode "01" searches the server by name, so btnC is shown only then.
        If mSIPINTER.Cari = "01" Then
            btnC.Visible = True
        Else
            btnC.Visible = False
        End If

        Tbantu = New DataTable
        Select Case mSIPINTER.Cari
            Case "01"
                Dim filterX As String = ""
                ' Outside the editor, only employees whose pns_kedhuk starts with '0' are listed.
                If Jendela <> "editor" Then
                    filterX = "and substring(pns_kedhuk from 1 for 1) = '0' "
                End If
                ' Or evaluates both operands, so CekOtoritas runs even when Pengguna(5) is "1".
                ' Users who pass this check get every unit, but only the first 25 rows by name.
                ' Others see all rows of units whose code starts with Pengguna(4) (a prefix "12"
                ' matches "1203"), sorted by unit and then name.
                If mSIPINTER.Pengguna(5) = "1" Or mSIPINTER.CekOtoritas(mSIPINTER.Pengguna(1), "010101") Then
                    query = "Select pns_pnsnip,pns_glrdpn,pns_pnsnam,pns_glrblk,lhr_namkab,pns_tgllhrdt,nm_gol,nm_pkt,pns_tmtgol,pns_statpn,pns_jabstr,pns_unitor,unor_detil(pns_unitor) as nminsduk,pns_namjab,pns_tmtstr,pns_tmtfun,pns_kodesl,pns_thnker,pns_blnker,pns_jnsjab,kdinsduk,pns_latstr,pns_tgllatstr,pns_jamlatstr,nm_penddk,pns_thnlls,kd_tktdik from dbpns,golru,kablahir,refunkerdetil,penddk where dbpns.pns_golru = golru.kd_gol " & filterX & "and dbpns.pns_temlhr = kablahir.lhr_kodkab and dbpns.pns_unitor = refunkerdetil.kdunker and dbpns.pns_penddk = penddk.kd_penddk order by pns_pnsnam LIMIT 25 OFFSET 0"
                Else
                    query = "Select pns_pnsnip,pns_glrdpn,pns_pnsnam,pns_glrblk,lhr_namkab,pns_tgllhrdt,nm_gol,nm_pkt,pns_tmtgol,pns_statpn,pns_jabstr,pns_unitor,unor_detil(pns_unitor) as nminsduk,pns_namjab,pns_tmtstr,pns_tmtfun,pns_kodesl,pns_thnker,pns_blnker,pns_jnsjab,kdinsduk,pns_latstr,pns_tgllatstr,pns_jamlatstr,nm_penddk,pns_thnlls,kd_tktdik from dbpns,golru,kablahir,refunkerdetil,penddk where substring(pns_kedhuk from 1 for 1) = '0' and dbpns.pns_golru = golru.kd_gol " & filterX & "and dbpns.pns_temlhr = kablahir.lhr_kodkab and dbpns.pns_unitor = refunkerdetil.kdunker and dbpns.pns_penddk = penddk.kd_penddk AND pns_unitor LIKE '" & SqlText(mSIPINTER.Pengguna(4)) & "%' order by pns_unitor,pns_pnsnam"
                End If
                ' Mode "01" fills through SetTabel with the extra "DUK" argument; every other mode
                ' uses SetTabelPG.
                mSIPINTER.SetTabel(Tbantu, query, "DUK")
                Sourc.DataSource = Tbantu
                ' The grid is bound to Sourc rather than to Tbantu, so Sourc.Filter affects what
                ' is shown.
                DGV.DataSource = Sourc
                Call TitlePns()
                Label2.Text = "N A M A :"

            Case "02"
                ' Same permission rule as mode "01". Restricted users see only agency codes that
                ' start with Pengguna(4); distinct collapses the detail rows to one per code.
                If mSIPINTER.Pengguna(5) = "1" Or mSIPINTER.CekOtoritas(mSIPINTER.Pengguna(1), "010101") Then
                    query = "SELECT distinct(kdinsduk) as a, nminsduk as b FROM public.refunkerdetil order by kdinsduk"
                Else
                    query = "SELECT distinct(kdinsduk) as a, nminsduk as b FROM public.refunkerdetil  WHERE kdinsduk LIKE '" & SqlText(mSIPINTER.Pengguna(4)) & "%' order by kdinsduk"
                End If

                mSIPINTER.SetTabelPG(Tbantu, query)
                Sourc.DataSource = Tbantu
                DGV.DataSource = Sourc
                Call TitleUnor()
                Label2.Text = "UNIT KERJA :"

            Case "03"
                ' The position code comes from MySelf(0), and MySelf(2) chooses the relation type:
                ' '1' structural, '2' JFT, '3' JFU.
                TmpKod = KodeJab(mSIPINTER.MySelf(0))
                Select Case mSIPINTER.MySelf(2)
                    Case "Struktural"
                        query = "SELECT a.tgs_kdtgs as a,a.tgs_nmtugas as b,a.tgs_detil as c FROM skp_tugas a, skp_reltgs b  WHERE b.rel_jab = '" & SqlText(TmpKod) & "' AND b.rel_tgs = a.tgs_kdtgs AND b.rel_jnsjab = '1' ORDER BY tgs_kdtgs"
                    Case "JFT"
                        ' JFT tasks match only the first three characters of the position code;
                        ' "ABC123" is looked up as 'ABC', and a shorter code is used whole.
                        query = "SELECT a.tgs_kdtgs as a,a.tgs_nmtugas as b,a.tgs_detil as c FROM skp_tugas a, skp_reltgs b  WHERE b.rel_jab = '" & SqlText(Mid(TmpKod, 1, 3)) & "' AND b.rel_tgs = a.tgs_kdtgs AND b.rel_jnsjab = '2' ORDER BY tgs_kdtgs"
                    Case "JFU"
                        query = "SELECT a.tgs_kdtgs as a,a.tgs_nmtugas as b,a.tgs_detil as c FROM skp_tugas a, skp_reltgs b  WHERE b.rel_jab = '" & SqlText(TmpKod) & "' AND b.rel_tgs = a.tgs_kdtgs AND b.rel_jnsjab = '3' ORDER BY tgs_kdtgs"
                End Select

                mSIPINTER.SetTabelPG(Tbantu, query)
                Sourc.DataSource = Tbantu
                DGV.DataSource = Sourc
                Call TitleTugas()
                Label2.Text = "TUGAS :"

            Case "04"
                Dim filter As String = ""
                ' The source of the school code depends on the caller: the editor's tx19,
                ' frm64_TgsGuru's txtUnor, or the user's Pengguna(4). Only its first character
                ' filters the tasks, so a school code beginning with "3" lists active tasks whose
                ' guru_idtgs starts with "3".
                If mSIPINTER.Jendela = "personal" Then
                    filter = Mid(KodeSekolah(frm43_Editor.tx19.Text), 1, 1)
                ElseIf mSIPINTER.Jendela = "tgsguru" Then
                    filter = Mid(KodeSekolah(frm64_TgsGuru.txtUnor.Text), 1, 1)
                Else
                    filter = Mid(KodeSekolah(mSIPINTER.Pengguna(4)), 1, 1)
                End If
                query = "SELECT guru_idtgs as a, guru_nmtgs as b FROM tgsguru where substring(guru_idtgs from 1 for 1) = '" & SqlText(filter) & "' and guru_flag='1'"
                mSIPINTER.SetTabelPG(Tbantu, query)
                Sourc.DataSource = Tbantu
                DGV.DataSource = Sourc
                Call TitleGuru()
                Label2.Text = "TUGAS GURU :"

            Case "05"
                ' The location list is limited by the fixed lok_noprop value and ordered by
                ' village code.
                query = "SELECT lok_nokel as a,lok_nmkel as b,lok_nmkec as c,lok_nmkab as d FROM lokasi WHERE lok_noprop ='33' order by lok_nokel"
                mSIPINTER.SetTabelPG(Tbantu, query)
                Sourc.DataSource = Tbantu
                DGV.DataSource = Sourc
                Call TitleLokasi()
                Label2.Text = "DESA/KELURAHAN :"
            Case "06"
                query = "SELECT lhr_kodkab as a,lhr_namkab as b FROM kablahir order by lhr_kodkab"
                mSIPINTER.SetTabelPG(Tbantu, query)
                Sourc.DataSource = Tbantu
                DGV.DataSource = Sourc
                Call TitleKabupaten()
                Label2.Text = "KABUPATEN :"
            Case "07"
                ' Every unit with three name levels. txt1 filters across all three.
                query = "SELECT kdunker as a,nmunker as b,nm2 as c,nm3 as d FROM refunkerdetil ORDER BY kdunker"
                mSIPINTER.SetTabelPG(Tbantu, query)
                Sourc.DataSource = Tbantu
                DGV.DataSource = Sourc
                Call TitleUnorDetil()
                Label2.Text = "Unit Kerja :"
            Case "08"
                Dim Ft As String = ""
                ' Jendela holds one value, so at most one of the three tests sets Ft; when none
                ' does, every education programme is listed.
                If (mSIPINTER.Jendela = "rwdik" And frm43_Editor.tDik1.Text <> "") Then
                    Ft = "WHERE x.kd_tktdik = '" & Replace(frm43_Editor.tDik1.Text, "'", "''") & "'"
                End If
                If (mSIPINTER.Jendela = "IzinBelajar" And frm51_IzinBelajar.Cmb0.Text <> "") Then
                    Ft = "WHERE x.kd_tktdik = '" & SqlText(frm51_IzinBelajar.Cmb0.SelectedValue) & "'"
                End If
                If (mSIPINTER.Jendela = "TugasBelajar" And frm53_TugasBelajar.Cmb0.Text <> "") Then
                    Ft = "WHERE x.kd_tktdik = '" & SqlText(frm53_TugasBelajar.Cmb0.SelectedValue) & "'"
                End If
                ' LEFT JOIN keeps programmes that have no matching level row; their c and d are
                ' then null. Rows sort by level and then by programme code.
                query = "SELECT x.kd_penddk as a,x.nm_penddk as b,y.kd_tkdik as c,y.nm_tkdik as d FROM penddk x LEFT JOIN tingkatdik y ON x.kd_tktdik = y.kd_tkdik " & Ft & " ORDER BY x.kd_tktdik,x.kd_penddk "
                mSIPINTER.SetTabelPG(Tbantu, query)
                Sourc.DataSource = Tbantu
                DGV.DataSource = Sourc
                Call TitleDik()
                Label2.Text = "Pendidikan :"

            Case "09"
                ' Universities are ordered by univ_keluniv_id and then by their id.
                query = "SELECT univ_id as a,univ_name as b,univ_lok as c FROM universitas ORDER BY univ_keluniv_id,univ_id"
                mSIPINTER.SetTabelPG(Tbantu, query)
                Sourc.DataSource = Tbantu
                DGV.DataSource = Sourc
                Call TitleUniv()
                Label2.Text = "Universitas :"

            Case "10"

                ' CariJab(0) "1" lists structural positions planned for unit CariJab(1), with
                ' their eselon and allowance. "2" lists every flagged JFT position. Anything else
                ' lists JFU positions for the unit, with a literal zero allowance.
                If mSIPINTER.CariJab(0) = "1" Then
                    query = "SELECT a.kdjab as a,b.nmjab as b,c.ech_echnam as c,b.tunjangan as d FROM refformasi a, refjabstr b, eselon c WHERE a.kdjab = b.kdjabstr AND a.kdesl = c.ech_echcod AND a.unitor = '" & SqlText(mSIPINTER.CariJab(1)) & "' ORDER BY a.kdjab"
                ElseIf mSIPINTER.CariJab(0) = "2" Then
                    query = "SELECT a.jbf_kodjab as a,a.jbf_namjab as b,'JFT' as c,a.jbf_tunjab as d FROM jabfun a WHERE a.jbf_flag = '1' ORDER BY jbf_kodjab"
                Else
                    query = "SELECT a.kdjab as a,b.nmjab as b,'JFU' as c,'0' as d FROM refformasi a, refjabfum b WHERE a.kdjab = b.kdjabfum AND a.unitor = '" & SqlText(mSIPINTER.CariJab(1)) & "' ORDER BY a.kdjab"
                End If

                mSIPINTER.SetTabelPG(Tbantu, query)
                Sourc.DataSource = Tbantu
                DGV.DataSource = Sourc
                Call TitleJab()
                Label2.Text = "Jabatan :"

            Case "11"
                query = "SELECT ins_inskod as a,ins_namins as b FROM instansi ORDER BY ins_inskod"
                mSIPINTER.SetTabelPG(Tbantu, query)
                Sourc.DataSource = Tbantu
                DGV.DataSource = Sourc
                Call TitleIns()
                Label2.Text = "Instansi :"

        End Select

        ' And evaluates both sides. An unknown Cari leaves the grid unbound with zero rows, so it
        ' is not coloured; mode "01" gets its colours in TitlePns.
        If DGV.RowCount <> 0 And mSIPINTER.Cari <> "01" Then
            mSIPINTER.GridColor(DGV, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
        End If
    End Sub

    ''' <summary>
    ''' Filters the loaded rows as the user types. The filter uses DataColumn expression syntax,
    ''' with single quotes doubled so the typed text stays inside the literal, and *, %, [ and ]
    ''' bracketed so they match as typed. Mode "01" is left out because it searches through btnC.
    ''' </summary>
    Private Sub txt1_TextChanged(sender As Object, e As System.EventArgs) Handles txt1.TextChanged
        Dim Kata As String = LikeText(txt1.Text)
        Select Case mSIPINTER.Cari
            Case "01"

            Case "02", "03", "04", "05", "06", "08", "09", "10", "11"

                ' Keeps rows whose b column contains the typed text anywhere; typing "sem" keeps
                ' any name with "sem" inside it. Case matching follows Tbantu's CaseSensitive
                ' setting.
                Sourc.Filter = "b like '%" & Kata & "%'"

            Case "07"
                ' For units, a match in any of the three level names keeps the row.
                Sourc.Filter = "b like '%" & Kata & "%' OR c like '%" & Kata & "%' OR d like '%" & Kata & "%'"

        End Select

        DGV.Refresh()
    End Sub

    Private Sub txt1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt1.KeyPress
        ' Enter acts like Tab and moves focus to the next control; marking it handled stops the
        ' TextBox from processing the key itself.
        If e.KeyChar = Chr(13) Then
            System.Windows.Forms.SendKeys.Send("{TAB}")
            e.Handled = True
        End If
    End Sub

    Private Sub frmBantu_Resize(sender As Object, e As System.EventArgs) Handles MyBase.Resize

    End Sub

    ''' <summary>
    ''' Leaves without copying. Close does not end this method, so the Select below still runs after
    ''' the dialog closes and re-enables the caller named by Jendela.
    ''' </summary>
    Private Sub PicX_Click(sender As System.Object, e As System.EventArgs) Handles PicX.Click

        Me.Close()
        Select Case Jendela
            Case "skpnilai"
                frm71_SKPPenilaian.Enabled = True
                frm71_SKPPenilaian.Visible = True
                frm71_SKPPenilaian.btTampil.Focus()
            Case "formasi"
                frm61_Formasi.Enabled = True
                frm61_Formasi.Visible = True
                frm61_Formasi.btnS.Focus()
            Case "sirepa"
                frm60_Sirepa.Enabled = True
                frm60_Sirepa.Visible = True
                frm60_Sirepa.btnS.Focus()
            Case "Cuti"
                frm21_Cuti.Enabled = True
                frm21_Cuti.Focus()
            Case "Pensiun"
                frm22_Pensiun.Enabled = True
                frm22_Pensiun.Focus()
            Case "Harga"
                frm23_Penghargaan.Enabled = True
                frm23_Penghargaan.Focus()
            Case "Fasilitasi"
                frm24_Fasilitasi.Enabled = True
                frm24_Fasilitasi.Focus()
            Case "Pengguna"
                frm41_Otoritas.Enabled = True
                frm41_Otoritas.Focus()
            Case "Personal"
                frm11_Personal.Enabled = True
                frm11_Personal.Focus()
            Case "DUK"
                frm14_Duk.Enabled = True
                frm14_Duk.Focus()
            Case "RekPensiun"
                frm15_Pensiun.Enabled = True
                frm15_Pensiun.Focus()
            Case "AnDik"
                frm55_AnDik.Enabled = True
                frm55_AnDik.Focus()
            Case "DIKLAT"
                frm56_AnLat.Enabled = True
                frm56_AnLat.Focus()
            Case "LATSTR"
                frm57_AnLatStr.Enabled = True
                frm57_AnLatStr.Focus()
            Case "rwdik", "rwjab", "editor", "rwkerja"
                frm43_Editor.Enabled = True
                frm43_Editor.Focus()
            Case "ipp"
                frm16_IPP.Enabled = True
                frm16_IPP.Focus()
            Case "personal"
                frm43_Editor.Visible = True
                frm43_Editor.Focus()
            Case "IzinBelajar"
                frm51_IzinBelajar.Visible = True
                frm51_IzinBelajar.Enabled = True
                frm51_IzinBelajar.Focus()
            Case "TugasBelajar"
                frm53_TugasBelajar.Visible = True
                frm53_TugasBelajar.Enabled = True
                frm53_TugasBelajar.Focus()
            Case "SKPbaru"
                frm70_SKP.Visible = True
                frm70_SKP.Enabled = True
                frm70_SKP.Focus()
            Case "PK"
                frm73_SKPPrestasiKerja.Visible = True
                frm73_SKPPrestasiKerja.Enabled = True
                frm73_SKPPrestasiKerja.Focus()
            Case "Aktifasi"
                frmXaktif.Enabled = True
                frmXaktif.cmb.Focus()
                ' Resets Jendela the same way as the double-click Aktifasi branch.
                mSIPINTER.Jendela = "Personal"
            Case "tgsguru"
                frm64_TgsGuru.Visible = True
                frm64_TgsGuru.Enabled = True
                frm64_TgsGuru.Focus()
            Case "ProsesSPTu"
                frm37_ProsesSPT.Visible = True
                frm37_ProsesSPT.Enabled = True
                frm37_ProsesSPT.Focus()
            Case "ProsesSPTg"
                frm37_ProsesSPT.Visible = True
                frm37_ProsesSPT.Enabled = True
                frm37_ProsesSPT.Focus()
            Case "ORTU"
                frm12_Keluarga.Enabled = True
                frm12_Keluarga.Focus()
            Case "ISTRI"
                frm12_Keluarga.Enabled = True
                frm12_Keluarga.Focus()
            Case "ANAK"
                frm12_Keluarga.Enabled = True
                frm12_Keluarga.Focus()
            Case "ORTUed", "ISTRIed", "ANAKed"
                frm43_Editor.Enabled = True
                frm43_Editor.Focus()

            Case "HukDis"
                frm46_HukDis.Enabled = True
                frm46_HukDis.Focus()
            Case "UsulKP"
                frm25_KP.Enabled = True
                frm25_KP.txtU1.Focus()

        End Select
    End Sub

    Private Sub pDGV_Resize(sender As Object, e As System.EventArgs) Handles pDGV.Resize
        ' Placement of DGV inside pDGV is delegated to SetGridPos on every panel resize.
        mSIPINTER.SetGridPos(pDGV, DGV)
    End Sub

    ''' <summary>
    ''' Server-side name search, used only in mode "01". Single quotes are doubled, but typed % and
    ''' _ keep their LIKE wildcard meaning. Users who pass the permission check get up to 100
    ''' matches, while Load shows only 25; restricted users get every match in their unit prefix.
    ''' </summary>
    Private Sub btnC_Click(sender As System.Object, e As System.EventArgs) Handles btnC.Click
        If mSIPINTER.Cari = "01" Then
            Dim filterX As String = ""
            If Jendela <> "editor" Then
                filterX = "and substring(pns_kedhuk from 1 for 1) = '0' "
            End If
            Dim Kata As String = Replace(txt1.Text, "'", "''")
            If mSIPINTER.Pengguna(5) = "1" Or mSIPINTER.CekOtoritas(mSIPINTER.Pengguna(1), "010101") Then
                query = "Select pns_pnsnip,pns_glrdpn,pns_pnsnam,pns_glrblk,lhr_namkab,pns_tgllhrdt,nm_gol,nm_pkt,pns_tmtgol,pns_statpn,pns_jabstr,pns_unitor,unor_detil(pns_unitor) as nminsduk,pns_namjab,pns_tmtstr,pns_tmtfun,pns_kodesl,pns_thnker,pns_blnker,pns_jnsjab,kdinsduk,pns_latstr,pns_tgllatstr,pns_jamlatstr,nm_penddk,pns_thnlls,kd_tktdik from dbpns,golru,kablahir,refunkerdetil,penddk WHERE dbpns.pns_golru = golru.kd_gol " & filterX & "and dbpns.pns_temlhr = kablahir.lhr_kodkab and dbpns.pns_unitor = refunkerdetil.kdunker and dbpns.pns_penddk = penddk.kd_penddk AND pns_pnsnam LIKE '%" & Kata & "%' ORDER by pns_pnsnam LIMIT 100 OFFSET 0"
            Else
                query = "Select pns_pnsnip,pns_glrdpn,pns_pnsnam,pns_glrblk,lhr_namkab,pns_tgllhrdt,nm_gol,nm_pkt,pns_tmtgol,pns_statpn,pns_jabstr,pns_unitor,unor_detil(pns_unitor) as nminsduk,pns_namjab,pns_tmtstr,pns_tmtfun,pns_kodesl,pns_thnker,pns_blnker,pns_jnsjab,kdinsduk,pns_latstr,pns_tgllatstr,pns_jamlatstr,nm_penddk,pns_thnlls,kd_tktdik from dbpns,golru,kablahir,refunkerdetil,penddk where substring(pns_kedhuk from 1 for 1) = '0' and dbpns.pns_golru = golru.kd_gol " & filterX & "and dbpns.pns_temlhr = kablahir.lhr_kodkab and dbpns.pns_unitor = refunkerdetil.kdunker and dbpns.pns_penddk = penddk.kd_penddk AND pns_pnsnam LIKE '%" & Kata & "%' AND pns_unitor LIKE '" & SqlText(mSIPINTER.Pengguna(4)) & "%' order by pns_unitor,pns_pnsnam"
            End If
            ' A fresh table keeps rows from the previous search out of the new result. Rebinding
            ' regenerates the columns, so TitlePns must run again.
            Tbantu = New DataTable
            mSIPINTER.SetTabel(Tbantu, query, "DUK")
            Sourc.DataSource = Tbantu
            DGV.DataSource = Sourc
            Call TitlePns()
        End If
    End Sub

    'Sizing
#Region "MOVING SIZING"
    ''' <summary>
    ''' Adds bit &amp;H200 to the window class style. CreateParams is read when the window handle is
    ''' created, so changes here apply only then.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or &H200
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' Last mouse position in screen coordinates while pTop is dragged.
    ''' </summary>
    Private m_OldX As Integer
    Private m_OldY As Integer
    ''' <summary>
    ''' True only between MouseDown and MouseUp on pTop.
    ''' </summary>
    Private m_MousePressed As Boolean

    Private Sub pTop_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        ' e.Location is relative to pTop but is converted with the form's PointToScreen. The
        ' offset between the two is constant, so it cancels in the deltas that MouseMove uses.
        Dim screenPos As Point = Me.PointToScreen(e.Location)
        m_OldX = screenPos.X
        m_OldY = screenPos.Y
        m_MousePressed = True
    End Sub

    Private Sub pTop_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        If m_MousePressed AndAlso (m_WindowState <> FormWindowState.Maximized) Then
            Dim screenPos As Point = Me.PointToScreen(e.Location)
            ' Moves the form by the mouse's movement since the last event: from (500,300) to
            ' (510,295) shifts it 10 right and 5 up.
            Me.Location = New Point(Me.Location.X + (screenPos.X - m_OldX), Me.Location.Y + (screenPos.Y - m_OldY))

            ' Storing the new position makes each move incremental, so the form does not jump.
            m_OldX = screenPos.X
            m_OldY = screenPos.Y
        End If
    End Sub

    Private Sub ptop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub
#End Region

    'X
    Dim RM As Resources.ResourceManager
    Private Sub PicX_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PicX.MouseDown
        ' A new ResourceManager is created on every event. The previous image is disposed before
        ' the pressed-state arrow is loaded in its place.
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowBlack")
    End Sub

    Private Sub PicX_MouseEnter(sender As Object, e As System.EventArgs) Handles PicX.MouseEnter
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        ' Same swap, loading the white arrow while the pointer is over PicX.
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowWhite")
    End Sub

    Private Sub PicX_MouseLeave(sender As Object, e As System.EventArgs) Handles PicX.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        ' Same swap, loading the gray arrow when the pointer leaves.
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowGray")
    End Sub

    Private Sub DGV_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellContentClick

    End Sub

    ''' <summary>
    ''' Doubles single quotes so a value stays inside an SQL string literal: a'b becomes a''b.
    ''' Convert.ToString turns Nothing and DBNull into an empty string, so a null argument yields
    ''' ''.
    ''' </summary>
    Private Function SqlText(ByVal value As Object) As String
        Return Convert.ToString(value).Replace("'", "''")
    End Function
End Class
