' Records activities against performance targets, recalculates each target's results and the
' overall score, and saves extra duties. SimpanKeg turns the form's text boxes into an INSERT or
' UPDATE on skp_kondetil, chosen by StatProg and JendelaUser. SetSKP then reads every activity row
' per target in tUrtug, writes totals and an achievement percentage to skp_kontrak, and writes the
' overall score to skp_tabdetil. The buttons set StatProg (1 for add, 0 for edit) and lock or
' unlock the inputs; saving and deleting must call SimpanKeg or the delete before SetSKP so scores
' include the change.
Imports MySql.Data.MySqlClient

Partial Public Class frm70_SKP
    Inherits System.Windows.Forms.Form

    Private Sub SimpanKeg()
        Dim s As String = ""
        Dim hasiladd As Integer = 0
        Dim i As Integer

        For i = 0 To 3
            If txtprog(i + 2).Text <> "" Then
                isi(i) = CDbl(txtprog(i + 2).Text)
            Else
                isi(i) = 0
            End If
        Next
        ' Whatever the loop above put in isi is replaced here, so isi(0) to isi(3) end up as
        ' det_ak, det_kuanout, det_kualmut and det_bea from txt2, txt4, txt6 and txt8, each 0 when
        ' its box is empty.
        If txt2.Text = "" Then
            isi(0) = 0
        Else
            isi(0) = CDbl(txt2.Text)
        End If

        If txt4.Text = "" Then
            isi(1) = 0
        Else
            isi(1) = CDbl(txt4.Text)
        End If

        If txt6.Text = "" Then
            isi(2) = 0
        Else
            isi(2) = CDbl(txt6.Text)
        End If

        If txt8.Text = "" Then
            isi(3) = 0
        Else
            isi(3) = CDbl(txt8.Text)
        End If

        ' Quality is capped, so an entry of 120 is stored as 100.
        If isi(2) > 100 Then isi(2) = 100
        ' StatProg is 1 only after btnKeg1, so this branch inserts a new row; StatProg 0 updates
        ' the row whose id is in txtprog(0).
        If StatProg = 1 Then
            ' When OverTarget reports a positive value, the user chooses: Yes keeps the full
            ' quantity, No removes KlebihanRealisasi and recomputes credit as reduced quantity
            ' times txtT4, e.g. 12 - 2 = 10 and 10 * 0.5 = 5.
            If OverTarget(Int(txtT1.Text), Int(isi(1))) > 0 Then
                If MsgBox("Realisasi " & KlebihanRealisasi & " melebihi target !, apakah anda yakin terealisasi?", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    hasiladd = Int(isi(1))
                Else
                    hasiladd = Int(isi(1)) - KlebihanRealisasi
                    isi(0) = hasiladd * Desimal(txtT4.Text)
                End If
            Else
                ' Assigning the Double to an Integer rounds to nearest (2.5 gives 2), whereas Int
                ' elsewhere truncates.
                hasiladd = isi(1)
            End If

            s = "INSERT INTO skp_kondetil(det_idkon,det_ak,det_kuanout,det_kualmut,det_bea,det_tgl,det_updtdt,det_tab_id,det_kegiatan) VALUES(" &
                Int(txtT1.Text) & "," & isi(0) & "," & hasiladd & "," & isi(2) & "," & isi(3) & ",'" & Format(dtKeg0.Value, "yyyy-MM-dd") & "','" & Format(Now, "yyyy-MM-dd") & "'," &
                Int(tIdTabDet.Text) & ",'" & MySqlHelper.EscapeString(txt1.Text) & "')"
        Else
            ' PNS users overwrite the entered values; any other user writes the verified det_dst*
            ' columns from txtprog(6) to txtprog(9) and stamps det_tglok with today.
            If JendelaUser = "PNS" Then
                s = "UPDATE skp_kondetil SET det_ak =" & isi(0) & ", det_kuanout = " & isi(1) & ", det_kualmut = " & isi(2) _
                    & ", det_bea = " & isi(3) & ", det_tgl = '" & Format(dtKeg0.Value, "yyyy-MM-dd") _
                    & "', det_updtdt = '" & Format(Now, "yyyy-MM-dd") & "', det_kegiatan = '" & MySqlHelper.EscapeString(txt1.Text) _
                    & "', det_tab_id = " & Int(tIdTabDet.Text) _
                    & " WHERE det_idkondetil = " & Int(txtprog(0).Text)
            Else
                For i = 0 To 3
                    If txtprog(i + 6).Text <> "" Then
                        isi(i) = CDbl(txtprog(i + 6).Text)
                    Else
                        isi(i) = 0
                    End If
                Next
                s = "UPDATE skp_kondetil SET det_dstak =" & isi(0) & ", det_dstout = " & isi(1) & ", det_dstmut = " & isi(2) _
                    & ", det_dstbea = " & isi(3) _
                    & ", det_tglok = '" & Format(Now, "yyyy-MM-dd") _
                    & "', det_tab_id = " & Int(tIdTabDet.Text) _
                    & " WHERE det_idkondetil = " & Int(txtprog(0).Text)
            End If
        End If
        Eksekusi(s)
    End Sub

    Private Sub SetSKP()
        Dim sum As Double = 0
        Dim sumx As Double = 0
        Dim sumy As Double = 0
        Dim hitung0 As Integer = 0
        Dim SumPer As Double = 0
        Dim BBL As Integer = 0
        Dim paramEval As Integer = 0
        Dim paramCPmutu As Double = 0
        Dim paramCPwaktu As Double = 0
        Dim paramBBL As Double = 0
        Dim thitung As Integer = 0
        Dim bulanMulai As Integer = 0
        Dim Er As Double = 0
        Dim JmRt As Double = 0
        Dim tpbb As DataTable
        Dim totalCapaian As Double = 0
        Dim SPButir As String
        Dim ProgPBB As Double = 0
        ' Without target rows there is nothing to score and the bound of the progress bar below
        ' would be 0.
        If tUrtug Is Nothing OrElse tUrtug.Rows.Count = 0 Then
            MsgBox("Anda belum melakukan kontrak !", MsgBoxStyle.Critical)
            Exit Sub
        End If
        prog.Visible = True
        prog.Minimum = 0
        prog.Maximum = tUrtug.Rows.Count
        Dim idKontrak As Integer
        Dim s As String
        Dim fb As DataTable
        ' Column "a" of each tUrtug row holds the kon_idkon used to fetch and update that target.
        For urut = 0 To tUrtug.Rows.Count - 1
            idKontrak = 0
            idKontrak = tUrtug.Rows(urut)("a")
            fb = New DataTable
            s = "SELECT det_tab_id as a,det_idkondetil as b,det_idkon as c,kon_nmtgs as d,det_kegiatan as e," _
                & "det_ak as f,det_kuanout as g,det_kualmut as h,det_bea as i,det_tgl as j," _
                & "det_dstak as k,det_dstout as l,det_dstmut as m,det_dstbea as n,det_tglok as o" _
                & " FROM skp_kondetil,skp_kontrak" _
                & " where skp_kondetil.det_idkon = skp_kontrak.kon_idkon" _
                & " and skp_kondetil.det_idkon = " & idKontrak _
                & " ORDER BY det_idkon, det_tgl"
            SetTabelPG(fb, s)
            ' A target with no activity rows has all its result columns reset to 0 and adds
            ' nothing to totalCapaian.
            If fb.Rows.Count = 0 Then
                Eksekusi("UPDATE skp_kontrak SET kon_rkredit = 0, kon_rkuan = 0, kon_rkual = 0, kon_rwaktu = 0, kon_rbea = 0, kon_hitung = 0, kon_capaian = 0 WHERE kon_idkon = " & idKontrak)
            Else
                sum = 0
                sumx = 0
                sumy = 0
                Er = 0
                SumPer = 0
                ProgPBB = 0
                thitung = 0
                paramCPwaktu = 0
                paramCPmutu = 0

                ' Each measure takes the verified value when it is nonzero and otherwise the
                ' entered one; e.g. det_kuanout 5 and det_dstout 4 add 4, while det_dstout 0 adds
                ' 5.
                For row = 0 To fb.Rows.Count - 1
                    '------------------kredit
                    If Desimal(fb.Rows(row)("k")) <> 0 Then
                        sum = sum + Desimal(fb.Rows(row)("k"))
                    ElseIf Desimal(fb.Rows(row)("f")) <> 0 Then
                        sum = sum + Desimal(fb.Rows(row)("f"))
                    Else
                        sum = sum + 0
                    End If
                    '------------------kuantitas
                    If Desimal(fb.Rows(row)("l")) = 0 Then
                        sumx = sumx + Desimal(fb.Rows(row)("g"))
                    Else
                        sumx = sumx + Desimal(fb.Rows(row)("l"))
                    End If
                    '------------------kualitas/mutu
                    If Desimal(fb.Rows(row)("m")) = 0 Then
                        sumy = sumy + Desimal(fb.Rows(row)("h"))
                    Else
                        sumy = sumy + Desimal(fb.Rows(row)("m"))
                    End If
                    '------------------biaya
                    If Desimal(fb.Rows(row)("n")) = 0 Then
                        Er = Er + Desimal(fb.Rows(row)("i"))
                    Else
                        Er = Er + Desimal(fb.Rows(row)("n"))
                    End If
                Next
                ' Quality is averaged over all rows, counting rows whose quality is 0.
                sumy = sumy / (fb.Rows.Count)
                ' Rows are ordered by det_tgl, so the last row gives the latest month; thitung
                ' counts months from the start month in column 13 (1 when 0), e.g. March with
                ' start 1 gives 3.
                hitung0 = Month(DateValue(fb.Rows(fb.Rows.Count - 1)("j")))
                If Desimal(tUrtug.Rows(urut)(13)) <> 0 Then
                    bulanMulai = Desimal(tUrtug.Rows(urut)(13))
                Else
                    bulanMulai = 1
                End If
                thitung = hitung0 + 1 - bulanMulai
                JmRt = 0
                BBL = 0
                ' Target quantity comes from column 5, or column 4 when column 5 is 0; BBL
                ' likewise from column 8, else column 7.
                If Desimal(tUrtug.Rows(urut)(5)) = 0 Then
                    JmRt = Desimal(tUrtug.Rows(urut)(4))
                Else
                    JmRt = Desimal(tUrtug.Rows(urut)(5))
                End If
                If Desimal(tUrtug.Rows(urut)(8)) = 0 Then
                    BBL = Desimal(tUrtug.Rows(urut)(7))
                Else
                    BBL = Desimal(tUrtug.Rows(urut)(8))
                End If

                ' Percentage of target quantity reached, e.g. 8 of 10 gives 80.
                paramCPwaktu = (sumx / JmRt) * 100
                paramCPmutu = (sumy / Desimal(tUrtug.Rows(urut)(6))) * 100

                ' With BBL 12 and thitung 3, 100 - 25 = 75 > 24, so paramEval = 76 - ((21.12 - 3)
                ' / 12 * 100 - 100) = 76 - 51 = 25; with thitung 12 the else branch gives (21.12 -
                ' 12) / 12 * 100 = 76. Being Integer, the result is rounded.
                If ((100 - ((thitung / BBL) * 100)) > 24) Then
                    paramEval = 76 - ((((1.76 * BBL) - thitung) / BBL) * 100 - 100)
                Else
                    paramEval = ((1.76 * BBL) - thitung) / BBL * 100
                End If


                ' Column 10 is the cost base; when it is 0 the cost result is left out of the
                ' average below.
                If Desimal(tUrtug.Rows(urut)(10)) = 0 Then
                    paramBBL = 0
                Else
                    paramBBL = 100 - (Er / Desimal(tUrtug.Rows(urut)(10))) * 100
                End If

                ' With a cost base of 100 and Er 50, the first value is 50 > 24, so paramBBL = 76
                ' - ((176 - 50) / 100 * 100 - 100) = 76 - 26 = 50.
                If (paramBBL > 24) Then
                    paramBBL = 76 - ((1.76 * Desimal(tUrtug.Rows(urut)(10)) - Er) / Desimal(tUrtug.Rows(urut)(10)) * 100 - 100)
                Else
                    paramBBL = ((1.76 * Desimal(tUrtug.Rows(urut)(10))) - Er) / Desimal(tUrtug.Rows(urut)(10)) * 100
                End If

                ' Achievement is the mean of three or four parts, e.g. 80, 90 and 76 give SumPer
                ' 246 and ProgPBB 82.
                If Desimal(tUrtug.Rows(urut)(10)) = 0 Then
                    SumPer = paramCPwaktu + paramCPmutu + paramEval
                    ProgPBB = SumPer / 3
                Else
                    SumPer = paramCPwaktu + paramCPmutu + paramEval + paramBBL
                    ProgPBB = SumPer / 4
                End If

                ' kon_hitung keeps the sum of the parts and kon_capaian their mean.
                Eksekusi("UPDATE skp_kontrak SET kon_rkredit = " & Angka(sum) & ", kon_rkuan = " & Angka(sumx) _
                    & ", kon_rkual = " & Angka(sumy) & ", kon_rwaktu = " & thitung & ", kon_rbea = " & Angka(Er) _
                    & ", kon_hitung = " & Angka(SumPer, "#.##") _
                    & ", kon_capaian = " & Angka(ProgPBB, "#.##") _
                    & " WHERE kon_idkon = " & idKontrak)
                ' totalCapaian collects achievements only from targets that have activity rows.
                totalCapaian = totalCapaian + ProgPBB
            End If
            ' The bar advances once per target, including targets with no rows.
            prog.Value = urut + 1
        Next
        ' Only extra duties with tgstam_ver = 1 for the SKP in tSKP0 count toward the bonus.
        SPButir = "SELECT tgstam_id as a,tgstam_tab_id as b,tgstam_jenis as c,tgstam_nam as d,tgstam_tgl as e,tgstam_ver as f,tgstam_tglver as g" _
                                    & " FROM skp_tgstam" _
                                    & " where tgstam_tab_id = " & Int(tSKP0.Text) _
                                    & " and tgstam_ver = 1" _
                                    & " order by tgstam_tgl"
        tpbb = New DataTable
        SetTabelPG(tpbb, SPButir)
        Dim Potongan As Integer = 0
        ' Bonus by count of verified duties: 1 to 3 give 1, 4 to 6 give 2, 7 or more give 3, none
        ' gives 0.
        If Not tpbb.Rows.Count = 0 Then
            If tpbb.Rows.Count < 4 Then
                Potongan = 1
            ElseIf tpbb.Rows.Count < 7 Then
                Potongan = 2
            Else
                Potongan = 3
            End If
        End If

        Dim UAmbil As Double = 0

        ' The divisor counts every target, including those with no activity rows, which add
        ' nothing to totalCapaian. Example: targets at 88 and 0 with two verified extra duties give 88 / 2
        ' + 1 = 45.
        UAmbil = (totalCapaian / tUrtug.Rows.Count) + Potongan

        ' The final score is written to the skp_tabdetil row in tIdTabDet before the detail view
        ' is reloaded.
        Eksekusi("UPDATE skp_tabdetil SET kon_tab_nilskp = " &
                 Angka(UAmbil, "0.00") &
                 "  WHERE kon_idtabdetil = " &
                 Int(tIdTabDet.Text))

        SetSKPdetil(True)

        prog.Visible = False

    End Sub

    Private Sub btnKeg1_Click(sender As Object, e As EventArgs) Handles btnKeg1.Click
        ' A value of "1" in tSKP10 marks a verified SKP, which blocks adding, editing and
        ' deleting.
        If tSKP10.Text = "1" Then
            MsgBox("mohon maaf, SKP telah diverifikasi, tidak dapat diubah lagi", MsgBoxStyle.Critical, "SKP TELAH SELESAI")
        Else
            SetBtnKeg(False)
            LockKeg(False)
            KosongKeg()
            ' Credit and cost start at "0", while quantity and quality are left as cleared by
            ' KosongKeg.
            txt2.Text = "0"
            txt8.Text = "0"
            txt1.Focus()
            StatProg = 1
            dtKeg0.Value = Now
            dtKeg1.Value = Now
        End If
    End Sub

    Private Sub btnKeg2_Click(sender As Object, e As EventArgs) Handles btnKeg2.Click
        If tSKP10.Text = "1" Then
            MsgBox("mohon maaf, SKP telah diverifikasi, tidak dapat diubah lagi", MsgBoxStyle.Critical, "SKP TELAH SELESAI")
        Else
            ' Edit mode needs at least one activity in the grid to edit.
            If grdUrtugProgDetil.RowCount = 0 Then
                MsgBox("Tekan tombol Tambah !", MsgBoxStyle.Information)
                Exit Sub
            End If
            SetBtnKeg(False)
            LockKeg(False)
            StatProg = 0
        End If
    End Sub

    Private Sub btnKeg3_Click(sender As Object, e As EventArgs) Handles btnKeg3.Click

        Dim bsUH, bsSK As Integer
        bsUH = 0
        bsSK = 0
        ' Saving comes before SetSKP so the new or changed row is included in the recalculated
        ' scores.
        SimpanKeg()
        SetSKP()
        SetSKPdetil(True)
        SetBtnKeg(True)
        LockKeg(True)

        SetProgres(True)
        CariTabelSkp(nipPns)
        StatProg = 0
        ' bsSK and bsUH are both 0, so both lists return to their first record after the refresh.
        bsSKPdet.Position = bsSK
        bsUrtug.Position = bsUH
    End Sub

    Private Sub btnKeg4_Click(sender As Object, e As EventArgs) Handles btnKeg4.Click
        ' Cancels add or edit mode and restores the locked view, clearing the inputs when tProg
        ' has no rows.
        Try
            SetBtnKeg(True)
            LockKeg(True)
            SetProgres(True)
            If tProg.Rows.Count = 0 Then
                KosongKeg()
            End If
            StatProg = 0
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnKeg5_Click(sender As Object, e As EventArgs) Handles btnKeg5.Click
        If tSKP10.Text = "1" Then
            MsgBox("mohon maaf, SKP telah diverifikasi, tidak dapat diubah lagi", MsgBoxStyle.Critical, "SKP TELAH SELESAI")
        Else
            If txt0.Text = "" Then
                MsgBox("Tidak ada Tugas terpilih !")
                Exit Sub
            End If
            ' Recalculation and refresh below run whether or not the delete was confirmed.
            If MsgBox("Yakin anda akan menghapus data ini ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Eksekusi("delete from skp_kondetil where det_idkondetil = " & Int(txt0.Text))
            End If
            SetSKP()
            SetSKPdetil(True)
            SetBtnKeg(True)
            LockKeg(True)
            SetProgres(True)
            StatProg = 0
        End If
    End Sub

    Private Sub txt1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt1.KeyPress
        ' Enter moves to the next control; accepted keys are backspace, digits, '.', space, ',',
        ' '-', delete and codes 65 to 122, which also include the six symbols between Z and a.
        If Asc(e.KeyChar) = 13 Then
            SendKeys.Send("{TAB}")
        ElseIf Asc(e.KeyChar) <> 8 AndAlso Not IsNumeric(e.KeyChar) AndAlso Asc(e.KeyChar) <> 46 AndAlso Asc(e.KeyChar) <> 32 AndAlso Asc(e.KeyChar) <> 44 AndAlso Asc(e.KeyChar) <> 45 AndAlso Asc(e.KeyChar) <> 127 AndAlso Not (Asc(e.KeyChar) >= 65 And Asc(e.KeyChar) < 123) Then
            MessageBox.Show("karakter tidak dapat diterima")
            e.Handled = True
        End If
    End Sub

    Private Sub txt2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt8.KeyPress, txt6.KeyPress, txt4.KeyPress, txt2.KeyPress
        If Asc(e.KeyChar) = 13 Then
            SendKeys.Send("{TAB}")
        ElseIf Asc(e.KeyChar) <> 8 AndAlso Not IsNumeric(e.KeyChar) AndAlso Asc(e.KeyChar) <> 46 AndAlso Asc(e.KeyChar) <> 127 Then
            MessageBox.Show("Ketik angka atau huruf")
            e.Handled = True
        End If
    End Sub

    Private Sub txt4_TextChanged(sender As Object, e As EventArgs) Handles txt4.TextChanged
        Try
            ' btnKeg1 is disabled while adding or editing, so credit then follows txtT4 times
            ' quantity, e.g. 0.5 * 6 = 3; text that cannot be converted makes credit "0".
            If Not btnKeg1.Enabled Then txt2.Text = Desimal(txtT4.Text) * Desimal(txt4.Text)
        Catch ex As Exception
            txt2.Text = "0"
        End Try
    End Sub

    Private Sub KosongTgsTam()
        txtTgsTam0.Text = ""
        txtTgsTam1.Text = ""
        cmbTgs.Text = ""
        dtKeg.Text = ""
        chkTgsTam.Checked = False
    End Sub

    ''' <summary>
    ''' rOnly True locks the extra-duty inputs, False opens them for entry.
    ''' </summary>
    Private Sub LockTgsTam(ByVal rOnly As Boolean)
        txtTgsTam1.ReadOnly = rOnly
        cmbTgs.Enabled = Not rOnly
        dtKeg.Enabled = Not rOnly
        chkTgsTam.Enabled = Not rOnly
    End Sub
    ''' <summary>
    ''' BtPBB3 and BtPBB4 are always in the opposite state to the other three buttons.
    ''' </summary>
    Private Sub SetBtnDet(ByVal Aktive As Boolean)
        BtPBB1.Enabled = Aktive
        BtPBB2.Enabled = Aktive
        BtPBB3.Enabled = Not Aktive
        BtPBB4.Enabled = Not Aktive
        BtPBB5.Enabled = Aktive
    End Sub

    ''' <summary>
    ''' Saves an extra duty: statTgsTam 1 inserts; otherwise PNS users change type, name and date
    ''' while other users set only the verification flag and its date.
    ''' </summary>
    Private Sub SimpanTgsTam()
        Dim s As String = ""
        ' An empty duty name stops the save before any SQL is built.
        If txtTgsTam1.Text = "" Then
            MsgBox("Nama Tugas Tambahan tidak boleh kosong !", MsgBoxStyle.Information)
            txtTgsTam1.Focus()
            Exit Sub
        End If

        Dim verif As Integer = 0
        ' The checkbox maps to tgstam_ver 1 or 0, and only rows with 1 add to the bonus in SetSKP.
        If chkTgsTam.Checked = True Then verif = 1 Else verif = 0

        If statTgsTam = 1 Then
            s = "INSERT INTO skp_tgstam(tgstam_tab_id,tgstam_jenis,tgstam_nam,tgstam_tgl,tgstam_ver) VALUES(" _
                & Int(tSKP0.Text) & ",'" & MySqlHelper.EscapeString(cmbTgs.Text) & "','" & MySqlHelper.EscapeString(txtTgsTam1.Text) _
                & "','" & Format(dtKeg.Value, "yyyy-MM-dd") & "'," & verif & ")"
        Else
            If JendelaUser = "PNS" Then
                s = "UPDATE skp_tgstam SET tgstam_jenis = '" & MySqlHelper.EscapeString(cmbTgs.Text) & "', tgstam_nam = '" & MySqlHelper.EscapeString(txtTgsTam1.Text) _
                    & "', tgstam_tgl = '" & Format(dtKeg.Value, "yyyy-MM-dd") _
                    & "' WHERE tgstam_id = " & Int(txtTgsTam0.Text)
            Else
                s = "UPDATE skp_tgstam SET tgstam_ver =" & verif & ", tgstam_tglver = '" & Format(Now, "yyyy-MM-dd") _
                    & "' WHERE tgstam_id = " & Int(txtTgsTam0.Text)
            End If
        End If
        Eksekusi(s)
    End Sub
End Class
