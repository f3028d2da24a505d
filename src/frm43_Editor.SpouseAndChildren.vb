Partial Public Class frm43_Editor
    Inherits System.Windows.Forms.Form

    Private Sub bI2_Click(sender As System.Object, e As System.EventArgs) Handles bI2.Click
        Dim ins As String = "" : Dim nilai() As Object
        If TambahIs = True Then
            ' For "Suami/Istri" the row gets no si_iznnkk, si_iznrai or si_tglrai. Any other cbI1
            ' value also stores tIs(8), the cbI1 text itself and the dtI2 date.
            If cbI1.Text = "Suami/Istri" Then
                ' tIs(5) passes through Desimal into si_posisi. Children refer to that number
                ' through ank_istri when TampilAnak joins them to a spouse.
                ins = "INSERT INTO istri (si_pnsnip,si_nip,si_namasi,si_ktp,si_posisi,si_aktnik,si_karis,si_job,si_kablhr,si_tgllhr,si_tglnik,si_creaby,si_creadt,si_pen) " & _
            "VALUES(@p0,@p1,@p2,@p3," & _
                Desimal(tIs(5).Text) & ",@p4,@p5,@p6,@p7,'" & Format(DateValue(dtI0.Value), "yyyy-MM-dd") & "','" & _
                Format(DateValue(dtI1.Value), "yyyy-MM-dd") & "',@p8,'" & Format(DateValue(Now), "yyyy-MM-dd") & "',@p9)"
                ' Maps in order to @p0–@p9. The pairs that are easy to misalign are cbI0 to
                ' si_job, tKabLhr to si_kablhr, Pengguna(1) to si_creaby and tIs(9) to si_pen.
                nilai = {tKey.Text, tIs(1).Text, tIs(2).Text, tIs(4).Text, tIs(6).Text, tIs(7).Text, cbI0.Text, tKabLhr.Text, Pengguna(1), tIs(9).Text}
            Else
                ins = "INSERT INTO istri (si_pnsnip,si_nip,si_namasi,si_ktp,si_posisi,si_aktnik,si_karis,si_iznnkk,si_job,si_iznrai,si_kablhr,si_tgllhr,si_tglnik,si_tglrai,si_creaby,si_creadt,si_pen)" & _
                    "VALUES(@p0,@p1,@p2,@p3," & _
                     Desimal(tIs(5).Text) & ",@p4,@p5,@p6,@p7,@p8,@p9,'" & Format(DateValue(dtI0.Value), "yyyy-MM-dd") & "','" & _
                     Format(DateValue(dtI1.Value), "yyyy-MM-dd") & "','" & Format(DateValue(dtI2.Value), "yyyy-MM-dd") & "',@p10,'" & Format(DateValue(Now), "yyyy-MM-dd") & "',@p11)"
                ' The twelve values map to @p0–@p11. tIs(8) goes to si_iznnkk and cbI1.Text goes
                ' to si_iznrai, which moves si_kablhr, si_creaby and si_pen up to @p9–@p11.
                nilai = {tKey.Text, tIs(1).Text, tIs(2).Text, tIs(4).Text, tIs(6).Text, tIs(7).Text, tIs(8).Text, cbI0.Text, cbI1.Text, tKabLhr.Text, Pengguna(1), tIs(9).Text}
            End If

        Else
            ' Updates never touch si_pnsnip, so the owning employee stays fixed. The row is found
            ' by the id in tIs(0).
            If cbI1.Text = "Suami/Istri" Then
                ' Here si_posisi is taken with Int, which drops any fraction. A value of 2.7 is
                ' stored as 2.
                ins = "UPDATE istri SET si_nip = @p0, si_namasi = @p1, si_ktp = @p2, si_posisi = " & Int(tIs(5).Text) & ", " & _
                                       "si_aktnik = @p3, " & _
                                       "si_karis = @p4, " & _
                                       "si_job = @p5, " & _
                                       "si_kablhr = @p6, " & _
                                       "si_tgllhr = '" & Format(DateValue(dtI0.Value), "yyyy-MM-dd") & "', " & _
                                       "si_tglnik = '" & Format(DateValue(dtI1.Value), "yyyy-MM-dd") & "', " & _
                                       "si_pen = @p7, " & _
                                       "si_updtby = @p8, " & _
                                       "si_updtdt = '" & Format(DateValue(Now), "yyyy-MM-dd") & "' " & _
                    "WHERE si_id = " & Val(tIs(0).Text)
                ' No tKey here, so numbering starts at tIs(1) as @p0. Pengguna(1) comes last as
                ' @p8 for si_updtby.
                nilai = {tIs(1).Text, tIs(2).Text, tIs(4).Text, tIs(6).Text, tIs(7).Text, cbI0.Text, tKabLhr.Text, tIs(9).Text, Pengguna(1)}
            Else
                ins = "UPDATE istri SET si_nip = @p0, si_namasi = @p1, si_ktp = @p2, si_posisi = " & Int(tIs(5).Text) & ", " & _
                                      "si_aktnik = @p3, " & _
                                       "si_karis = @p4, " & _
                                       "si_iznnkk = @p5, " & _
                                       "si_job = @p6, " & _
                                       "si_iznrai = @p7, " & _
                                       "si_kablhr = @p8, " & _
                                       "si_tgllhr = '" & Format(DateValue(dtI0.Value), "yyyy-MM-dd") & "', " & _
                                       "si_tglnik = '" & Format(DateValue(dtI1.Value), "yyyy-MM-dd") & "', " & _
                                       "si_tglrai = '" & Format(DateValue(dtI2.Value), "yyyy-MM-dd") & "', " & _
                                       "si_pen = @p9, " & _
                                       "si_updtby = @p10, " & _
                                       "si_updtdt = '" & Format(DateValue(Now), "yyyy-MM-dd") & "' " & _
                    "WHERE si_id = " & Val(tIs(0).Text)
                ' Same order as the insert's variant without the leading key. cbI1.Text is @p7 for
                ' si_iznrai and Pengguna(1) is @p10.
                nilai = {tIs(1).Text, tIs(2).Text, tIs(4).Text, tIs(6).Text, tIs(7).Text, tIs(8).Text, cbI0.Text, cbI1.Text, tKabLhr.Text, tIs(9).Text, Pengguna(1)}
            End If

        End If
        ' EksekusiPG's Boolean result only chooses the message. The second argument is a
        ' description that names the employee's NIP.
        If EksekusiPG(ins, "Tambah/ubah data suami/istri NIP " & tKey.Text, nilai) Then
            MsgBox("Update/tambah data suami/istri berhasil", MsgBoxStyle.Information, "BERHASIL")
        Else
            MsgBox("Update/tambah data suami/istri gagal", MsgBoxStyle.Critical, "GAGAL")
        End If
        ' These three steps run after success and after failure alike. The buttons go back to
        ' idle, the fields lock, and the list is reloaded, so any unsaved input is replaced by the
        ' stored data.
        TombolIs(False)
        KunciIs(True)
        TampilIstri(tKey.Text)
    End Sub

    ''' <summary>
    ''' Cancel writes nothing. It restores the idle state and reloads from the database, which drops
    ''' the edits.
    ''' </summary>
    Private Sub bI3_Click(sender As System.Object, e As System.EventArgs) Handles bI3.Click
        TombolIs(False)
        KunciIs(True)
        TampilIstri(tKey.Text)
    End Sub

    ''' <summary>
    ''' Deletes the current spouse after the user confirms. Only OK proceeds and Cancel leaves
    ''' everything as it was.
    ''' </summary>
    Private Sub bI4_Click(sender As System.Object, e As System.EventArgs) Handles bI4.Click
        If MsgBox("Anda akan menghapus data istri a.n. " & tIs2.Text & " ?", _
           vbQuestion + vbOKCancel, "KONFIRMASI PENHAPUSAN !") = vbOK Then
            ' Val turns an empty or non-numeric tIs0 into 0, so the WHERE then matches si_id = 0.
            If EksekusiPG("DELETE FROM istri WHERE si_id = " & Val(tIs0.Text), "Hapus data suami/istri NIP " & tKey.Text) Then
                MsgBox("Hapus data suami/istri berhasil", MsgBoxStyle.Information, "BERHASIL")
            Else
                MsgBox("Hapus data suami/istri gagal", MsgBoxStyle.Information, "GAGAL")
            End If

            TombolIs(False)
            KunciIs(True)
            TampilIstri(tKey.Text)
        End If
    End Sub

    ''' <summary>
    ''' Opens the frmBantu lookup. Jendela and Cari are set before Show, and this form is disabled
    ''' while the lookup is open. bA5 uses the same Cari with Jendela "ANAKed".
    ''' </summary>
    Private Sub bI5_Click(sender As System.Object, e As System.EventArgs) Handles bI5.Click
        Jendela = "ISTRIed"
        Cari = "06"
        frmBantu.Show()
        frmBantu.txt1.Focus()
        Me.Enabled = False
    End Sub

    ''' <summary>
    ''' Only the text "1" checks the box. Any other value, such as "0", unchecks it, and chkIstri's
    ''' handler then rewrites the text as "". The loop ends because reassigning an unchanged Checked
    ''' or Text raises no further event.
    ''' </summary>
    Private Sub tIs9_TextChanged(sender As System.Object, e As System.EventArgs) Handles tIs9.TextChanged
        If tIs9.Text = "1" Then chkIstri.Checked = True Else chkIstri.Checked = False
    End Sub

    ''' <summary>
    ''' An unchecked box stores "" rather than "0" in tIs9, and that is the value sent as si_pen.
    ''' </summary>
    Private Sub chkIstri_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkIstri.CheckedChanged
        If chkIstri.Checked = True Then tIs9.Text = "1" Else tIs9.Text = ""
    End Sub
    ''' <summary>
    ''' Must run before KunciAnak, KosongAnak or setBindingAnak. Their loops assume seven text boxes
    ''' and five combos in exactly this order.
    ''' </summary>
    Private Sub setArrAnak()
        tAnk = {tAnak0, tAnak1, tAnak2, tAnak3, tAnak4, tAnak5, tAnak6}
        cAnk = {cAnak0, cAnak1, cAnak2, cAnak3, cAnak4}
    End Sub
    ''' <summary>
    ''' Key True locks the fields, which is the reverse of KunciKGB, where True unlocks them. Text
    ''' boxes become read-only, while the combos, the check box and the date picker are disabled.
    ''' </summary>
    Private Sub KunciAnak(ByVal Key As Boolean)
        For a As Integer = 0 To 6
            tAnk(a).ReadOnly = Key
            If a < 5 Then cAnk(a).Enabled = Not Key
        Next
        chkAnak.Enabled = Not Key : dAnak.Enabled = Not Key
    End Sub
    ''' <summary>
    ''' The birth date resets to now instead of being left empty, because a DateTimePicker always
    ''' holds a value.
    ''' </summary>
    Private Sub KosongAnak()
        For a As Integer = 0 To 6
            tAnk(a).Text = ""
            If a < 5 Then cAnk(a).Text = ""
        Next
        dAnak.Value = Now
    End Sub
    ''' <summary>
    ''' Key True is edit mode: save, cancel and lookup are on, and add, edit and delete are off. Key
    ''' False reverses every one of them.
    ''' </summary>
    Private Sub TombolAnak(ByVal Key As Boolean)
        bA0.Enabled = Not Key : bA1.Enabled = Not Key : bA2.Enabled = Key : bA3.Enabled = Key : bA4.Enabled = Not Key : bA5.Enabled = Key
    End Sub
    ''' <summary>
    ''' Column indexes follow the query's aliases a–o. Index 14 is o (ank_pen), labelled DPCP.
    ''' Without rows the grid has no columns, so it exits early.
    ''' </summary>
    Private Sub SetHeadAnak()
        With grdAnak
            If .RowCount = 0 Then Exit Sub
            .Columns(0).Visible = False
            .Columns(1).Visible = False
            .Columns(2).Width = 300 ' Nama
            .Columns(3).Visible = False
            .Columns(4).Width = 150 ' tempat lahir
            .Columns(5).Width = 80 ' tanggal lahir
            .Columns(6).Width = 40 ' kelamin
            .Columns(7).Visible = False
            .Columns(8).Visible = False
            .Columns(9).Width = 60 ' anak ke
            .Columns(10).Width = 150 ' pendidikan
            .Columns(11).Width = 150 ' pekerjaan
            .Columns(12).Visible = False
            .Columns(13).Visible = False
            .Columns(14).Visible = True ' Keterangan pen
            .Columns(2).HeaderText = "NAMA"
            .Columns(4).HeaderText = "TMP LAHIR"
            .Columns(5).HeaderText = "TGL LAHIR"
            .Columns(6).HeaderText = "KELAMIN"
            .Columns(9).HeaderText = "ANAK KE"
            .Columns(10).HeaderText = "PENDIDIKAN"
            .Columns(11).HeaderText = "PEKERJAAN"
            .Columns(14).HeaderText = "DPCP"
            GridColor(grdAnak, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
        End With
    End Sub
    ''' <summary>
    ''' Reads the employee's children. The inner join with kablahir lists only children whose
    ''' ank_temlhr matches an lhr_kodkab. The LEFT JOIN matches ank_istri to a spouse's si_posisi,
    ''' so a child with no matching spouse still appears, with an empty column a.
    ''' </summary>
    Private Sub TampilAnak(ByVal Xnip As String)
        Dim s As String = ""
        s = "select b.si_namasi as a,b.si_posisi as b,a.ank_anknam as c,a.ank_temlhr as d,a.lhr_namkab as e,a.ank_tgllhr as f," & _
                        "a.ank_anksex as g,a.ank_status as h,a.ank_tanggn as i,a.ank_posisi as j,a.ank_pnddk as k,a.ank_job as l," & _
                    "a.ank_anknip as m,a.ank_id as n,a.ank_pen as o " & _
            "FROM (select z.ank_pnsnip,z.ank_istri,z.ank_posisi,z.ank_anknam,z.ank_temlhr,y.lhr_namkab,z.ank_tgllhr,z.ank_status,z.ank_tanggn,z.ank_anksex,z.ank_pnddk,z.ank_job,z.ank_anknip,z.ank_id,z.ank_pen from anak z, kablahir y where z.ank_temlhr = y.lhr_kodkab and ank_pnsnip = @p0) a LEFT JOIN (select si_pnsnip,si_namasi,si_posisi from istri where si_pnsnip = @p0 order by si_posisi) b ON a.ank_istri = b.si_posisi order by ank_tgllhr"
        tAnak = New DataTable
        ' Xnip fills @p0, which appears in both subqueries.
        SetTabelPG(tAnak, s, Xnip)
        ' Bindings are removed before the fields are cleared, so the emptied controls are not tied
        ' to the previous child list.
        If tAnak.Rows.Count = 0 Then
            setBindingAnak(False)
            KosongAnak()
            lblAnak.Text = "Data Anak Tidak ada!"
            grdAnak.DataSource = Nothing
        Else
            setBindingAnak(True)
            lblAnak.Text = "Jumlah Anak : " & tAnak.Rows.Count
            SetHeadAnak()
        End If
    End Sub

    ''' <summary>
    ''' Always clears every binding first, because adding a second binding for the same property
    ''' throws. Nyambung False leaves the controls unbound.
    ''' </summary>
    Private Sub setBindingAnak(ByVal Nyambung As Boolean)
        For a As Integer = 0 To 6
            tAnk(a).DataBindings.Clear()
            If a < 5 Then cAnk(a).DataBindings.Clear()
        Next
        dAnak.DataBindings.Clear()
        grdAnak.DataBindings.Clear()
        If Nyambung = True Then
            sAnak = New BindingSource
            sAnak.DataSource = tAnak
            grdAnak.DataSource = sAnak
            ' cAnak0 shows the spouse name (a). bA2 then saves its SelectedIndex + 1 as ank_istri.
            cAnak0.DataBindings.Add(New Binding("Text", sAnak, "a", True))
            tAnak0.DataBindings.Add(New Binding("Text", sAnak, "c", True))
            tAnak1.DataBindings.Add(New Binding("Text", sAnak, "d", True))
            tAnak2.DataBindings.Add(New Binding("Text", sAnak, "e", True))

            dAnak.DataBindings.Add(New Binding("Value", sAnak, "f", True))
            cAnak1.DataBindings.Add(New Binding("Text", sAnak, "g", True))
            cAnak2.DataBindings.Add(New Binding("Text", sAnak, "h", True))
            cAnak3.DataBindings.Add(New Binding("Text", sAnak, "k", True))

            cAnak4.DataBindings.Add(New Binding("Text", sAnak, "l", True))
            tAnak3.DataBindings.Add(New Binding("Text", sAnak, "m", True))
            ' tAnak4 holds ank_posisi (j), and tAnak5 holds ank_id (n), which UPDATE and DELETE
            ' use as the key. Columns b and i are not bound.
            tAnak4.DataBindings.Add(New Binding("Text", sAnak, "j", True))
            tAnak5.DataBindings.Add(New Binding("Text", sAnak, "n", True))
            tAnak6.DataBindings.Add(New Binding("Text", sAnak, "o", True))
        End If
    End Sub

    ''' <summary>
    ''' Add mode. TambahAnak True makes bA2 insert, and the fields are emptied for new input.
    ''' </summary>
    Private Sub bA0_Click(sender As System.Object, e As System.EventArgs) Handles bA0.Click
        TombolAnak(True) : KunciAnak(False) : TambahAnak = True : KosongAnak()
    End Sub

    ''' <summary>
    ''' Edit mode keeps the bound values, and TambahAnak False makes bA2 update the row whose id is
    ''' in tAnak5.
    ''' </summary>
    Private Sub bA1_Click(sender As System.Object, e As System.EventArgs) Handles bA1.Click
        TombolAnak(True) : KunciAnak(False) : TambahAnak = False
    End Sub

    ''' <summary>
    ''' Saves a child after the checks below. Each failed check focuses the field and stops before
    ''' any SQL is built.
    ''' </summary>
    Private Sub bA2_Click(sender As System.Object, e As System.EventArgs) Handles bA2.Click
        Dim nipmo As String = "" : Dim ins As String = "" : Dim nilai() As Object

        ' A child's NIP is saved only when the job is "PNS". For any other job an empty string is
        ' stored.
        If cAnak4.Text = "PNS" Then nipmo = tAnak3.Text Else nipmo = ""
        If cAnak1.Text = "" Then MsgBox("Jenis kelamin wajib dipilih!", vbInformation + vbOKOnly, "GAGAL") : cAnak1.Focus() : Exit Sub
        If tAnk(0).Text = "" Then MsgBox("Nama Wajib diisi!", vbInformation + vbOKOnly, "GAGAL") : tAnk(0).Focus() : Exit Sub
        If tAnk(1).Text = "" Then MsgBox("Tempat lahir Wajib diisi!", vbInformation + vbOKOnly, "GAGAL") : tAnk(1).Focus() : Exit Sub
        If cAnak2.Text = "" Then MsgBox("Status anak Wajib diisi!", vbInformation + vbOKOnly, "GAGAL") : cAnak2.Focus() : Exit Sub

        If TambahAnak = True Then
            ' ank_istri is the spouse combo's SelectedIndex + 1. The second spouse (index 1) gives
            ' 2, to match si_posisi in TampilAnak's join. With nothing selected, the index is -1
            ' and 0 is stored. ank_status follows the same +1 rule from cAnak2.
            ins = "INSERT INTO anak (ank_pnsnip,ank_istri,ank_posisi,ank_anknam,ank_temlhr,ank_tgllhr,ank_status,ank_anksex,ank_pnddk,ank_job,ank_anknip,ank_creaby,ank_creadt,ank_pen) " & _
                "VALUES(@p0," & (cAnak0.SelectedIndex + 1) & ",@p1,@p2,@p3,'" & _
                Format(DateValue(dAnak.Value), "yyyy-MM-dd") & "','" & (cAnak2.SelectedIndex + 1) & "',@p4," & _
                "@p5,@p6,@p7," & _
                "@p8,'" & Format(DateValue(Now), "yyyy-MM-dd") & "',@p9)"
            ' Maps to @p0–@p9. tAnk(1) is the birthplace code (ank_temlhr), not the name in
            ' tAnak2. Only the first character of cAnak1 goes to ank_anksex, so a choice "Abc"
            ' stores "A".
            nilai = {tKey.Text, tAnk(4).Text, tAnk(0).Text, tAnk(1).Text, Mid(cAnak1.Text, 1, 1), cAnak3.Text, cAnak4.Text, nipmo, Pengguna(1), tAnk(6).Text}
        Else
            ins = "UPDATE anak SET ank_istri = " & (cAnak0.SelectedIndex + 1) & ", " & _
                      "ank_posisi = @p0, " & _
                      "ank_anknam = @p1, " & _
                      "ank_temlhr = @p2, " & _
                      "ank_tgllhr = '" & Format(DateValue(dAnak.Value), "yyyy-MM-dd") & "', " & _
                      "ank_status = '" & (cAnak2.SelectedIndex + 1) & "', " & _
                       "ank_anksex = @p3, " & _
                       "ank_pnddk = @p4, " & _
                       "ank_job = @p5, " & _
                       "ank_anknip = @p6, " & _
                       "ank_pen = @p7, " & _
                       "ank_updtby = @p8, " & _
                       "ank_updtdt = '" & Format(DateValue(Now), "yyyy-MM-dd") & "' " & _
               "WHERE ank_id = " & Val(tAnak5.Text)
            ' Same order as the insert without tKey, so tAnk(4) is @p0 and Pengguna(1) closes the
            ' list as @p8.
            nilai = {tAnk(4).Text, tAnk(0).Text, tAnk(1).Text, Mid(cAnak1.Text, 1, 1), cAnak3.Text, cAnak4.Text, nipmo, tAnk(6).Text, Pengguna(1)}
        End If
        ' No result is checked and no message is shown. The reload that follows shows what was
        ' actually stored.
        Eksekusi(ins, nilai)
        TombolAnak(False) : KunciAnak(True)
        TampilAnak(tKey.Text)
    End Sub

    ''' <summary>
    ''' Cancel saves nothing and reloads the list, which discards the edits.
    ''' </summary>
    Private Sub bA3_Click(sender As System.Object, e As System.EventArgs) Handles bA3.Click
        TombolAnak(False) : KunciAnak(True) : TampilAnak(tKey.Text)
    End Sub

    Private Sub bA4_Click(sender As System.Object, e As System.EventArgs) Handles bA4.Click
        If MsgBox("Anda akan menghapus data anak a.n. " & tAnak0.Text & " ?", vbQuestion + vbOKCancel, "KONFIRMASI PENHAPUSAN !") = vbOK Then
            ' Deletes by the id bound to tAnak5. Val gives 0 when that box is empty.
            Eksekusi("DELETE FROM anak WHERE ank_id = " & Val(tAnak5.Text))
            TombolAnak(False) : KunciAnak(True) : TampilAnak(tKey.Text)
        End If
    End Sub
    Private Sub bA5_Click(sender As System.Object, e As System.EventArgs) Handles bA5.Click
        Jendela = "ANAKed"
        Cari = "06"
        frmBantu.Show()
        frmBantu.txt1.Focus()
        Me.Enabled = False
    End Sub
    ''' <summary>
    ''' Works like tIs9 and chkIstri: only "1" checks the box, and unchecking rewrites tAnak6 as "",
    ''' which is then saved as ank_pen.
    ''' </summary>
    Private Sub tAnak6_TextChanged(sender As System.Object, e As System.EventArgs) Handles tAnak6.TextChanged
        If tAnak6.Text = "1" Then chkAnak.Checked = True Else chkAnak.Checked = False
    End Sub

    Private Sub chkAnak_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkAnak.CheckedChanged
        If chkAnak.Checked = True Then tAnak6.Text = "1" Else tAnak6.Text = ""
    End Sub

End Class
