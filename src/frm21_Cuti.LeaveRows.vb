Imports MySql.Data.MySqlClient
Partial Public Class frm21_Cuti
    Inherits System.Windows.Forms.Form

#Region "DetilUsul"
    ''' <summary>
    ''' Sends the batch in txt0 only while statU reads "1" and tDetil has at least one leave row.
    ''' And evaluates both sides, so tDetil must already hold a table when this runs.
    ''' </summary>
    Private Sub BtnK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnK.Click
        If statU.Text = "1" And tDetil.Rows.Count <> 0 Then
            If MsgBox("Konvirmasi data : " & txt1.Text & " akan dikirim ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "KONVIRMASI PENGIRIMAN") = MsgBoxResult.Yes Then
                ' A user whose Pengguna(4) is longer than three characters and starts with "401"
                ' only sees the notice. Neither status is changed for that user.
                If Len(Pengguna(4).ToString) > 3 And Mid(Pengguna(4).ToString, 1, 3) = "401" Then
                    MsgBox("Usulan telah tersimpan, pengiriman melalui Dinas Pendidikan dan Kebudayaan !", MsgBoxStyle.Information, "Kirim Usulan ke Dinas Pendidikan dan Kebudayaan!")
                Else
                    ' The batch and every leave row in it move from status 1 to 2 together. btnUt,
                    ' btnUu and btnUh require status 1, so after this the rows can no longer be
                    ' added to, edited or deleted here. Int drops any fraction of the id text.
                    Eksekusi("UPDATE mts_usul SET usul_stat = 2 WHERE usul_id = " & Int(txt0.Text))
                    Eksekusi("UPDATE mts_cuti SET mcuti_stat = 2 WHERE mcuti_sulct_id = " & Int(txt0.Text))
                End If
            End If
        Else
            MsgBox("Maaf data sudah terkirim/silahkan isi detail usulan", MsgBoxStyle.OkOnly)
        End If
        ' This runs on every path, including refusal and cancel, so the batch list always reflects
        ' the stored status.
        LoadUsul()
    End Sub
    ''' <summary>
    ''' Prints the batch cover sheet. Pracetak gets the name in column 3 (d, mcuti_nama) of the
    ''' first leave row, the number of leave rows, column k of the selected batch, the leave type
    ''' text, and the batch number and date. The form then hides and frmProofUsul opens.
    ''' </summary>
    Private Sub BtnC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnC.Click
        If grdDetil.RowCount <> 0 Then
            ' sUsul.Current is the batch row under the cursor, cast to DataRowView so that column
            ' k can be read by name.
            Dim z As String = CType(sUsul.Current(), DataRowView).Item("k").ToString
            Pracetak(tDetil.Rows(0)(3).ToString, tDetil.Rows.Count, z, cbU.Text, txt1.Text, dt0.Value)
            Jendela = "Cuti"
            Hide()
            frmProofUsul.Show()
        Else
            MsgBox("Silahkan masukkan PNS yg akan cuti !", MsgBoxStyle.OkOnly)
        End If
    End Sub
    ''' <summary>
    ''' Aktive True is browse mode: add, edit and delete are on, and save, cancel and search are
    ''' off. False is edit mode, the exact reverse. btnUr gets the ax colour while the other five
    ''' get ay.
    ''' </summary>
    Private Sub SetBtnDetil(ByVal Aktive As Boolean)
        btnUt.Enabled = Aktive
        btnUu.Enabled = Aktive
        btnUs.Enabled = Not Aktive
        btnUb.Enabled = Not Aktive
        btnUh.Enabled = Aktive
        btnUr.Enabled = Not Aktive

        BtnWarna(btnUt, ay, bx)
        BtnWarna(btnUu, ay, bx)
        BtnWarna(btnUs, ay, bx)
        BtnWarna(btnUb, ay, bx)
        BtnWarna(btnUh, ay, bx)
        BtnWarna(btnUr, ax, bx)
    End Sub
    ''' <summary>
    ''' Index 0 (txtU0, the row id) is left out of the loop, so the id field keeps its own ReadOnly
    ''' setting in both modes.
    ''' </summary>
    Private Sub LockDetil(ByVal rOnly As Boolean)
        For i = 1 To 7
            MYt(i).ReadOnly = rOnly
        Next
        cbU.Enabled = Not rOnly
        dtC0.Enabled = Not rOnly
        dtC1.Enabled = Not rOnly
        txtC0.ReadOnly = rOnly
        txtC1.ReadOnly = rOnly
        txtC2.ReadOnly = rOnly
    End Sub
    ''' <summary>
    ''' Clearing txtU2 (MYt(2)) fires txtU2_TextChanged, which queries totals while txtU1 is already
    ''' empty; the counters are reset to "0" after that. Setting txtC0 to "" fires
    ''' txtC0_TextChanged, which recomputes the count from the two dates just set to Now. The field
    ''' therefore ends at "1" (0 days apart plus 1), not empty.
    ''' </summary>
    Private Sub KosongDetil()
        For i = 0 To 7
            MYt(i).Text = ""
        Next
        tN.Text = "0" : tN1.Text = "0" : tN2.Text = "0"
        t1.Text = "0" : t2.Text = "0" : t3.Text = "0"
        t4.Text = "0" : t5.Text = "0"
        dtC0.Value = Now : dtC1.Value = Now : cbU.Text = "" : txtC0.Text = "" : txtC1.Text = "" : txtC2.Text = ""
    End Sub
    ''' <summary>
    ''' Loads every leave row of the year in cb0 whose status is past 1, that is, rows already sent.
    ''' Users holding right "020301" see all units, and the rest only batches whose usul_idunitor
    ''' starts with unit. Both queries return the same 23 columns a to w as LoadDetil, which
    ''' setBindingDet binds by letter.
    ''' </summary>
    Private Sub LoadSemua()
        tDetil = New DataTable
        Dim sqL As String
        If CekOtoritas(Pengguna(1), "020301") Then
            sqL = "SELECT mcuti_id as a,mcuti_sulct_id as b,mcuti_nip as c," & _
           "mcuti_nama as d,mcuti_jab as e,mcuti_unor as f,mcuti_gol as g," & _
           "d.cuti_jenis as h, mcuti_tglawl as i, mcuti_tglakh as j, mcuti_jml as k, mcuti_thn as l, b.stat_nam as m, mcuti_ket as n,mcuti_alasan as o,mcuti_nosurat as p, mcuti_tglsrt as q,e.usul_nosk as r,e.usul_tglsk as s,e.usul_idunitor as t,a.mcuti_nipal as u,a.mcuti_namal as v,a.mcuti_id as w " & _
       "FROM mts_cuti a, mts_stat b, mts_refcuti d,mts_usul e " & _
       "WHERE a.mcuti_stat <> 1 AND a.mcuti_stat = b.stat_id AND a.mcuti_jenis = d.cuti_id AND mcuti_thn = '" & Replace(cb0.Text, "'", "''") & "' " & _
         "AND a.mcuti_sulct_id = e.usul_id ORDER BY a.mcuti_stat, e.usul_tglsk,e.usul_idunitor"
        Else
            sqL = "SELECT mcuti_id as a,mcuti_sulct_id as b,mcuti_nip as c," & _
          "mcuti_nama as d,mcuti_jab as e,mcuti_unor as f,mcuti_gol as g," & _
          "d.cuti_jenis as h, mcuti_tglawl as i, mcuti_tglakh as j, mcuti_jml as k, mcuti_thn as l, b.stat_nam as m, mcuti_ket as n,mcuti_alasan as o,mcuti_nosurat as p, mcuti_tglsrt as q,e.usul_nosk as r,e.usul_tglsk as s,e.usul_idunitor as t,a.mcuti_nipal as u,a.mcuti_namal as v,a.mcuti_id as w " & _
      "FROM mts_cuti a, mts_stat b, mts_refcuti d,mts_usul e " & _
      "WHERE a.mcuti_stat <> 1 AND a.mcuti_stat = b.stat_id AND a.mcuti_jenis = d.cuti_id AND mcuti_thn = '" & Replace(cb0.Text, "'", "''") & "' " & _
        "AND a.mcuti_sulct_id = e.usul_id AND e.usul_idunitor LIKE '" & Replace(unit, "'", "''") & "%' ORDER BY a.mcuti_stat, e.usul_tglsk,e.usul_idunitor"
        End If
        SetTabelPG(tDetil, sqL)
        ' With no rows, the fields are unbound and cleared, and the title shows "---" in place of
        ' a count.
        If tDetil.Rows.Count <> 0 Then
            ' A fresh BindingSource drops any Filter left from cbStat or txtFnam.
            sDetil = New BindingSource
            setBindingDet(True)
            Text = "Menampilkan Data Cuti Sejumlah: " & grdDetil.RowCount
        Else
            Text = "Menampilkan Data Cuti Sejumlah: ---"
            sDetil = New BindingSource
            setBindingDet(False)
            KosongDetil()
        End If
    End Sub
    ''' <summary>
    ''' Loads the leave rows of one batch, idNya being its usul_id, at any status including 1.
    ''' Unlike LoadSemua, it leaves the window title unchanged when the batch is empty.
    ''' </summary>
    Private Sub LoadDetil(ByVal idNya As Integer)
        tDetil = New DataTable
        Dim sqL As String = "SELECT mcuti_id as a,mcuti_sulct_id as b,mcuti_nip as c," & _
           "mcuti_nama as d,mcuti_jab as e,mcuti_unor as f,mcuti_gol as g," & _
           "d.cuti_jenis as h, mcuti_tglawl as i, mcuti_tglakh as j, mcuti_jml as k, mcuti_thn as l, b.stat_nam as m, mcuti_ket as n,mcuti_alasan as o,mcuti_nosurat as p, mcuti_tglsrt as q,e.usul_nosk as r,e.usul_tglsk as s,e.usul_idunitor as t,a.mcuti_nipal as u,a.mcuti_namal as v,a.mcuti_id as w " & _
       "FROM mts_cuti a, mts_stat b, mts_refcuti d,mts_usul e " & _
       "WHERE a.mcuti_stat = b.stat_id AND a.mcuti_jenis = d.cuti_id AND a.mcuti_sulct_id = e.usul_id AND mcuti_sulct_id = " & idNya
        SetTabelPG(tDetil, sqL)
        If tDetil.Rows.Count <> 0 Then
            sDetil = New BindingSource
            setBindingDet(True)
            Text = "Menampilkan Data Cuti Sejumlah: " & grdDetil.RowCount
        Else
            sDetil = New BindingSource
            setBindingDet(False)
            KosongDetil()
        End If
    End Sub
    ''' <summary>
    ''' Every binding is cleared first, because Windows Forms refuses a second binding on the same
    ''' property and stale bindings would still point at the old source. txtU4, txtU7 and the sa
    ''' boxes are cleared but not rebound here.
    ''' </summary>
    Private Sub setBindingDet(ByVal Nyambung As Boolean)
        For i = 0 To 7
            MYt(i).DataBindings.Clear()
            sa(i).DataBindings.Clear()
        Next
        cbU.DataBindings.Clear()
        dtC1.DataBindings.Clear() : dtC0.DataBindings.Clear()
        txtC0.DataBindings.Clear() : txtC1.DataBindings.Clear() : txtC2.DataBindings.Clear()
        txtU8.DataBindings.Clear() : txtU9.DataBindings.Clear() : txtIzin.DataBindings.Clear() : dtSurat.DataBindings.Clear()
        ' Both sources are detached before reattaching, so the grid and the controls never show
        ' rows of the replaced table.
        sDetil.DataSource = Nothing
        grdDetil.DataSource = Nothing
        If Nyambung Then
            sDetil.DataSource = tDetil
            grdDetil.DataSource = sDetil
            txtU0.DataBindings.Add(New Binding("Text", sDetil, "a", True))
            txtU1.DataBindings.Add(New Binding("Text", sDetil, "c", True))
            txtU2.DataBindings.Add(New Binding("Text", sDetil, "d", True))
            txtU3.DataBindings.Add(New Binding("Text", sDetil, "e", True))
            txtU5.DataBindings.Add(New Binding("Text", sDetil, "f", True))
            txtU6.DataBindings.Add(New Binding("Text", sDetil, "g", True))

            cbU.DataBindings.Add(New Binding("Text", sDetil, "h", True))
            ' The last argument makes a null date display as the current time instead of breaking
            ' the binding.
            dtC0.DataBindings.Add(New Binding("Value", sDetil, "i", True, DataSourceUpdateMode.OnValidation, Now))
            dtC1.DataBindings.Add(New Binding("Value", sDetil, "j", True, DataSourceUpdateMode.OnValidation, Now))
            txtC0.DataBindings.Add(New Binding("Text", sDetil, "k", True))
            txtC1.DataBindings.Add(New Binding("Text", sDetil, "n", True))
            txtC2.DataBindings.Add(New Binding("Text", sDetil, "o", True))
            txtIzin.DataBindings.Add(New Binding("Text", sDetil, "p", True))
            dtSurat.DataBindings.Add(New Binding("Value", sDetil, "q", True, DataSourceUpdateMode.OnValidation, Now))
            txtU8.DataBindings.Add(New Binding("Text", sDetil, "u", True))
            txtU9.DataBindings.Add(New Binding("Text", sDetil, "v", True))
            MyHeader(grdDetil, "Detil")
        End If
    End Sub
    ''' <summary>
    ''' Tmb True inserts a new leave row into batch txt0 with status 1 and the creating user. False
    ''' rewrites the row whose id is in txtU0 (MYt(0)). mcuti_jenis takes cbU.SelectedValue, not its
    ''' text.
    ''' </summary>
    Public Sub SimpanDetil(ByVal Tmb As Boolean)
        Dim sqL As String = ""
        If Tmb Then
            ' mcuti_thn comes from the start date only, so leave running from late December into
            ' January counts against the starting year.
            sqL = "INSERT INTO mts_cuti (mcuti_sulct_id,mcuti_nip,mcuti_nama," & _
          "mcuti_jenis,mcuti_tglawl,mcuti_tglakh,mcuti_jml,mcuti_thn," & _
          "mcuti_stat,mcuti_creaby,mcuti_creadt,mcuti_jab,mcuti_unor," & _
          "mcuti_gol,mcuti_ket,mcuti_alasan,mcuti_nipal,mcuti_namal) " & _
        "VALUES (" & Int(txt0.Text) & ",'" & _
         Replace(MYt(1).Text, "'", "''") & "','" & _
         Replace(MYt(2).Text, "'", "''") & "','" & _
         cbU.SelectedValue & "'," & _
         "'" & Format(dtC0.Value, "yyyy-MM-dd") & "','" & _
         Format(dtC1.Value, "yyyy-MM-dd") & "'," & _
         Int(txtC0.Text) & ",'" & _
         Year(dtC0.Value) & "',1,'" & _
         Pengguna(1) & "','" & Format(Now, "yyyy-MM-dd") & "','" & _
         Replace(MYt(3).Text, "'", "''") & "','" & _
         Replace(MYt(5).Text, "'", "''") & "','" & _
         Replace(MYt(6).Text, "'", "''") & "','" & Replace(txtC1.Text, "'", "''") & "','" & Replace(txtC2.Text, "'", "''") & "','" & Replace(AL(0), "'", "''") & "','" & Replace(AL(1), "'", "''") & "')"
        Else
            ' The update leaves mcuti_stat, the creator fields, and mcuti_nipal and mcuti_namal
            ' (filled from AL(0) and AL(1) only on insert) as they were. It sets mcuti_updtby and
            ' mcuti_updtdt instead.
            sqL = "UPDATE mts_cuti SET mcuti_sulct_id = " & Int(txt0.Text) & ", " & _
                   "mcuti_nip = '" & Replace(MYt(1).Text, "'", "''") & "', " & _
                   "mcuti_nama = '" & Replace(MYt(2).Text, "'", "''") & "', " & _
                   "mcuti_jenis = '" & cbU.SelectedValue & "', " & _
                   "mcuti_tglawl = '" & Format(dtC0.Value, "yyyy-MM-dd") & "', " & _
                   "mcuti_tglakh = '" & Format(dtC1.Value, "yyyy-MM-dd") & "', " & _
                   "mcuti_jml = '" & Int(txtC0.Text) & "', " & _
                   "mcuti_thn = '" & Year(dtC0.Value) & "', " & _
                   "mcuti_updtby = '" & Pengguna(1) & "', " & _
                   "mcuti_updtdt = '" & Format(Now, "yyyy-MM-dd") & "', " & _
                   "mcuti_jab = '" & Replace(MYt(3).Text, "'", "''") & "', " & _
                   "mcuti_unor = '" & Replace(MYt(5).Text, "'", "''") & "', " & _
                   "mcuti_gol = '" & Replace(MYt(6).Text, "'", "''") & "', " & _
                   "mcuti_ket = '" & Replace(txtC1.Text, "'", "''") & "', " & _
                   "mcuti_alasan = '" & Replace(txtC2.Text, "'", "''") & "' " & _
                   "WHERE mcuti_id = " & Int(MYt(0).Text)
        End If
        Eksekusi(sqL)
    End Sub
    ''' <summary>
    ''' With exactly 18 characters in txtU1, the employee is read from the DUK source and copied
    ''' into the fields. Any other length opens frmBantu with Cari "01" and disables this form.
    ''' </summary>
    Private Sub btnUr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUr.Click
        Dim dtU As New DataTable
        Dim sqlU As String = "", GlrD As String = "", HbD As String = "", GlrB As String = ""
        Try
            If Len(txtU1.Text) = 18 Then
                dtU = New DataTable
                ' Only employees whose pns_kedhuk starts with '0' and who have matching rank,
                ' birthplace, unit and education rows are found. Any other NIP leaves the fields
                ' as they were.
                sqlU = "Select pns_pnsnip,pns_glrdpn,pns_pnsnam,pns_glrblk,lhr_namkab,pns_tgllhrdt,nm_gol,nm_pkt,pns_tmtgol,pns_statpn,pns_jabstr,pns_unitor,nminsduk,pns_namjab,pns_tmtstr,pns_tmtfun,pns_kodesl,pns_thnker,pns_blnker,pns_jnsjab,kdinsduk,pns_latstr,pns_tgllatstr,pns_jamlatstr,nm_penddk,pns_thnlls,pns_kredit from dbpns,golru,kablahir,refunkerdetil,penddk where substring(pns_kedhuk from 1 for 1) = '0' and dbpns.pns_golru = golru.kd_gol and dbpns.pns_temlhr = kablahir.lhr_kodkab and dbpns.pns_unitor = refunkerdetil.kdunker and dbpns.pns_penddk = penddk.kd_penddk and pns_pnsnip = '" & Replace(txtU1.Text, "'", "''") & "'"
                SetTabel(dtU, sqlU, "DUK")
                If dtU.Rows.Count > 0 Then
                    With dtU
                        ' These five fields are copied without a DBNull check, so a null in any of
                        ' them raises an exception and lands in the Catch below.
                        MYt(1).Text = .Rows(0)("pns_pnsnip")
                        MYt(3).Text = .Rows(0)("pns_namjab")
                        MYt(5).Text = .Rows(0)("nminsduk")
                        MYt(4).Text = .Rows(0)("pns_unitor")
                        ' Rank and grade are joined as rank, a space, then grade in parentheses,
                        ' so X and Y give "X (Y)".
                        MYt(6).Text = .Rows(0)("nm_pkt") & " (" & .Rows(0)("nm_gol") & ")"
                        If IsDBNull(.Rows(0)("pns_tmtgol")) = False Then
                            MYt(7).Text = .Rows(0)("pns_tmtgol")
                        Else
                            MYt(7).Text = ""
                        End If
                        If IsDBNull(.Rows(0)("pns_glrdpn")) = False Then
                            GlrD = .Rows(0)("pns_glrdpn")
                        Else
                            GlrD = ""
                        End If
                        If IsDBNull(.Rows(0)("pns_pnsnam")) = False Then
                            HbD = .Rows(0)("pns_pnsnam")
                        Else
                            HbD = ""
                        End If
                        If IsDBNull(.Rows(0)("pns_glrblk")) = False Then
                            GlrB = .Rows(0)("pns_glrblk")
                        Else
                            GlrB = ""
                        End If
                        ' MYt(2) is txtU2, so this assignment fires txtU2_TextChanged, which
                        ' totals leave for the NIP already written to txtU1 above. txtU1 must
                        ' therefore be set first.
                        MYt(2).Text = FullName(GlrD, HbD, GlrB)
                    End With
                End If
            Else
                Jendela = "Cuti"
                Cari = "01"
                frmBantu.Show()
                Enabled = False
            End If
        Catch ex As Exception
            ' On failure the NIP stays, and fields 2 to 7 are emptied so that no half-loaded
            ' employee remains.
            dtU = Nothing
            For i = 2 To 7
                MYt(i).Text = ""
            Next
            MsgBox("Data pegawai gagal dimuat : " & ex.Message, MsgBoxStyle.Exclamation, "Cuti")
        End Try
    End Sub
    ''' <summary>
    ''' dtC0 is set to today even when the batch is already sent. For an unsent batch (statU "1")
    ''' the fields unlock and clear, and y True makes btnUs insert rather than update.
    ''' </summary>
    Private Sub btnUt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUt.Click
        dtC0.Value = Now
        If statU.Text = "1" Then
            SetBtnDetil(False)
            LockDetil(False)
            KosongDetil()
            y = True
            txtU1.Focus()
        Else
            MsgBox("Maaf data sudah terkirim !", MsgBoxStyle.OkOnly)
        End If
    End Sub
    ''' <summary>
    ''' Edits the leave row shown. y False makes btnUs run the UPDATE path of SimpanDetil for the id
    ''' in txtU0.
    ''' </summary>
    Private Sub btnUu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUu.Click
        If statU.Text = "1" Then
            SetBtnDetil(False)
            LockDetil(False)
            y = False
            txtU1.Focus()
        Else
            MsgBox("Maaf data sudah terkirim !", MsgBoxStyle.OkOnly)
        End If
    End Sub
#End Region

End Class
