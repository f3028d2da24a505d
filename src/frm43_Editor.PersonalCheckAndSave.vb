Partial Public Class frm43_Editor
    Inherits System.Windows.Forms.Form

    'Pegawai

    Private Function CekIsi(ByVal xNip As String) As Boolean

        ' Validation stops at the first failed check: it shows that check's message, focuses the
        ' control to fix, and returns False. True is returned only when every check passes.
        CekIsi = True

        Dim a As Integer
        Dim x As Boolean

        ' The NIP must be exactly 18 characters and each one must be a digit; the Like pattern is
        ' 18 # wildcards.
        If Len(xNip) <> 18 OrElse Not (xNip Like New String("#"c, 18)) Then
            MsgBox("NIP Salah!!!", MsgBoxStyle.Critical)
            tx00.Focus()
            Return False
        End If

        ' The duplicate lookup runs only when adding. An update targets the NIP it was given.
        If Tambah = True Then
            Dim ds As New DataTable
            Call SetTabelPG(ds, "SELECT pns_pnsnip as a,pns_pnsnam as b FROM dbpns WHERE pns_pnsnip = '" & SaveSQL(xNip) & "'")

            If ds.Rows.Count <> 0 Then
                MsgBox("NIP sudah ada atas nama " & ds.Rows(0).Item(1).ToString, MsgBoxStyle.Critical)
                tx00.Focus()
                Return False
            End If

            ds = Nothing
        End If

        ' A picker still on today's date counts as unfilled, so a birth date equal to today is
        ' rejected.
        If DateValue(dt00.Value) = DateValue(Now) Then
            MsgBox("Tanggal lahir diisi dulu!!!", MsgBoxStyle.Information)
            dt00.Focus()
            Return False
        End If

        ' The NIP encodes the birth date in characters 1 to 8 (yyyyMMdd) and the CPNS TMT year and
        ' month in characters 9 to 14. For NIP 197805122003121004, the birth date must be 12 May
        ' 1978 and the TMT must fall in December 2003.
        Dim NipPns, Tl, Bl, Hr, Tm, Bm, Ht As Integer
        NipPns = Int(Mid(xNip, 1, 4))
        Tl = Int(Mid(xNip, 5, 2))
        Hr = Int(Mid(xNip, 7, 2))

        x = (Year(dt00.Value) = NipPns And Month(dt00.Value) = Tl And DatePart("d", dt00.Value) = Hr)
        If x = False Then
            MsgBox("NIP dan Tanggal lahir tidak sesuai!!!", MsgBoxStyle.Information)
            dt00.Focus()
            Return False
        End If

        ' The same today-means-empty rule applies to the TMT CPNS picker.
        If DateValue(dt01.Value) = DateValue(Now) Then
            MsgBox("TMT CPNS diisi dulu!!!", MsgBoxStyle.Information)
            dt01.Focus()
            Return False
        End If

        Tm = Int(Mid(xNip, 9, 4))
        Bm = Int(Mid(xNip, 13, 2))

        ' Only the year and month of the TMT are compared; any day in that month passes.
        x = (Year(dt01.Value) = Tm And Month(dt01.Value) = Bm)

        If x = False Then
            MsgBox("NIP dan TMT CPNS tidak sesuai!!!", MsgBoxStyle.Information)
            dt01.Focus()
            Return False
        End If

        ' tx(4) to tx(13) are all required, and the first empty one receives the focus.
        For a = 4 To 13
            If tx(a).Text = "" Then
                MsgBox("Data tidak boleh kosong!!!", MsgBoxStyle.Critical)
                tx(a).Focus()
                Return False
            End If
        Next

        ' Only the first empty item in this chain is reported. For tx17 and tx20, the focus goes
        ' to btnSpeg1 and btnSpeg2 rather than to the text boxes.
        If cb1.Text = "" Then
            MsgBox("Pendidikan tidak boleh kosong!!!", MsgBoxStyle.Critical)
            cb1.Focus()
            Return False
        ElseIf tx17.Text = "" Then
            MsgBox("Pendidikan tidak boleh kosong!!!", MsgBoxStyle.Critical)
            btnSpeg1.Focus()
            Return False
        ElseIf tx20.Text = "" Then
            MsgBox("Unit Kerja tidak boleh kosong!!!", MsgBoxStyle.Critical)
            btnSpeg2.Focus()
            Return False
        ElseIf cb7.Text = "" Then
            MsgBox("Jenis Jabatan tidak boleh kosong!!!", MsgBoxStyle.Critical)
            cb7.Focus()
            Return False
        ElseIf cb4.Text = "" Then
            MsgBox("Agama tidak boleh kosong!!!", MsgBoxStyle.Critical)
            cb4.Focus()
            Return False
        End If
    End Function

    ''' <summary>
    ''' Updates only the agent-level columns: tx(29) to tx(36), tx(40) to tx(47), the blood type
    ''' from cb5, and the update audit pair. The Boolean from EksekusiPG decides which message box
    ''' appears.
    ''' </summary>
    Private Sub UpdateAgen(ByVal NipE As String)

        If EksekusiPG("UPDATE dbpns SET pns_nospmt = '" & SaveSQL(tx(29).Text) & "'," &
        "pns_stswin = '" & SaveSQL(tx(30).Text) & "'," &
        "pns_jmlank = '" & SaveSQL(tx(31).Text) & "'," &
        "pns_ktp = '" & SaveSQL(tx(32).Text) & "'," &
        "pns_telp = '" & SaveSQL(tx(33).Text) & "'," &
        "pns_kodpos = '" & SaveSQL(tx(34).Text) & "'," &
        "pns_alamat = '" & SaveSQL(tx(35).Text) & "'," &
        "pns_kodalm = '" & SaveSQL(tx(36).Text) & "'," &
        "pns_kpe = '" & SaveSQL(tx(40).Text) & "'," &
        "pns_askes = '" & SaveSQL(tx(41).Text) & "'," &
        "pns_karpeg = '" & SaveSQL(tx(42).Text) & "'," &
        "pns_taspen = '" & SaveSQL(tx(43).Text) & "'," &
        "pns_npwp = '" & SaveSQL(tx(44).Text) & "'," &
        "pns_nuptk = '" & SaveSQL(tx(45).Text) & "'," &
        "pns_nrg = '" & SaveSQL(tx(46).Text) & "'," &
        "pns_tgsgrds = '" & SaveSQL(tx(47).Text) & "'," &
        "pns_goldar = '" & SaveSQL(cb5.Text) & "'," &
        "pns_updtby = '" & Pengguna(1) & "'," &
        "pns_updtdt = '" & Format(Now, "yyyy-MM-dd") & "'" &
        " WHERE pns_pnsnip = '" & SaveSQL(NipE) & "'", "Update data utama oleh Agen") = True Then
            MsgBox("Update data berhasil!!!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "BERHASIL")
        Else
            MsgBox("Update data gagal!!!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "GAGAL")
        End If

    End Sub

    ''' <summary>
    ''' Validates with CekIsi, then builds an INSERT when Tambah is True, or otherwise an UPDATE
    ''' keyed on nipE. Afterwards it writes the position code into one of three columns. The return
    ''' value reflects validation only, because the results of the Eksekusi calls are not checked
    ''' here.
    ''' </summary>
    Private Function SimpanPer(ByVal nipE As String) As Boolean

        SimpanPer = True
        If CekIsi(nipE) = False Then Return False

        Dim xd As String
        Dim xx(4) As String

        ' Each optional date becomes an unquoted SQL NULL when its picker is on today, and a
        ' quoted literal otherwise. For example, dt02 left on today stores NULL, while 1 March
        ' 2005 stores '2005-03-01'. xx(0) to xx(4) feed pns_tglprajab, pns_tmtpns, pns_tmtgol,
        ' pns_tmttgs and pns_tglnpwp, in that order.
        If DateValue(dt02.Value) = DateValue(Now) Then
            xx(0) = "NULL"
        Else
            xx(0) = "'" & Format(dt02.Value, "yyyy-MM-dd") & "'"
        End If

        If DateValue(dt03.Value) = DateValue(Now) Then
            xx(1) = "NULL"
        Else
            xx(1) = "'" & Format(dt03.Value, "yyyy-MM-dd") & "'"
        End If

        If DateValue(dt04.Value) = DateValue(Now) Then
            xx(2) = "NULL"
        Else
            xx(2) = "'" & Format(dt04.Value, "yyyy-MM-dd") & "'"
        End If

        If DateValue(dt05.Value) = DateValue(Now) Then
            xx(3) = "NULL"
        Else
            xx(3) = "'" & Format(dt05.Value, "yyyy-MM-dd") & "'"
        End If

        If DateValue(dt06.Value) = DateValue(Now) Then
            xx(4) = "NULL"
        Else
            xx(4) = "'" & Format(dt06.Value, "yyyy-MM-dd") & "'"
        End If

        If Tambah = True Then
            ' xtm keeps the five optional dates in the same order as the last five columns of the
            ' INSERT list.
            Dim xtm As String = xx(0) & "," & xx(1) & "," & xx(2) & "," & xx(3) & "," & xx(4)
            ' The values follow the column list one to one. The Desimal results for tx(12),
            ' tx(13), tx(27) and tx(28) are joined in without quotes, as numbers.
            xd = "INSERT INTO dbpns(pns_pnsnip,pns_niplama,pns_glrdpn,pns_glrblk,pns_file,pns_pnsnam,pns_pnssex,pns_temlhr,pns_statpn,pns_kedhuk,pns_skcpns,pns_golawl,pns_mkthcpns,pns_mkblcpns,pns_prajab,pns_skpns,pns_penddk,pns_thnlls,pns_unitor,pns_jnsjab,pns_namjab,pns_thnker,pns_blnker,pns_nospmt,pns_stswin, pns_jmlank, pns_ktp, pns_telp, pns_kodpos, pns_alamat, pns_kodalm, pns_kpe, pns_askes, pns_karpeg, pns_taspen, pns_npwp, pns_nuptk, pns_nrg,pns_tgsgrds,pns_tktdik,pns_kodesl,pns_golru,pns_pnsagm,pns_goldar,pns_creaby,pns_creadt,pns_tgllhrdt,pns_tmtcpn,pns_tglprajab,pns_tmtpns,pns_tmtgol,pns_tmttgs,pns_tglnpwp) VALUES" &
            "('" & SaveSQL(nipE) & "'," &
            "'" & SaveSQL(tx(1).Text) & "'," &
            "'" & SaveSQL(tx(2).Text) & "'," &
            "'" & SaveSQL(tx(3).Text) & "'," &
            "'" & SaveSQL(tx(50).Text) & "'," &
            "'" & SaveSQL(tx(4).Text) & "'," &
            "'" & SaveSQL(tx(5).Text) & "'," &
            "'" & SaveSQL(tx(6).Text) & "'," &
            "'" & SaveSQL(tx(8).Text) & "'," &
            "'" & SaveSQL(tx(9).Text) & "'," &
            "'" & SaveSQL(tx(10).Text) & "'," &
            "'" & SaveSQL(tx(11).Text) & "'," &
            "" & Desimal(tx(12).Text) & "," &
            "" & Desimal(tx(13).Text) & "," &
            "'" & SaveSQL(tx(14).Text) & "'," &
            "'" & SaveSQL(tx(15).Text) & "'," &
            "'" & SaveSQL(tx(16).Text) & "'," &
            "'" & SaveSQL(tx(18).Text) & "'," &
            "'" & SaveSQL(tx(19).Text) & "'," &
            "'" & SaveSQL(tx(24).Text) & "'," &
            "'" & SaveSQL(tx(25).Text) & "'," &
            "" & Desimal(tx(27).Text) & "," &
            "" & Desimal(tx(28).Text) & "," &
            "'" & SaveSQL(tx(29).Text) & "'," &
            "'" & SaveSQL(tx(30).Text) & "'," &
            "'" & SaveSQL(tx(31).Text) & "'," &
            "'" & SaveSQL(tx(32).Text) & "'," &
            "'" & SaveSQL(tx(33).Text) & "'," &
            "'" & SaveSQL(tx(34).Text) & "'," &
            "'" & SaveSQL(tx(35).Text) & "'," &
            "'" & SaveSQL(tx(36).Text) & "'," &
            "'" & SaveSQL(tx(40).Text) & "'," &
            "'" & SaveSQL(tx(41).Text) & "'," &
            "'" & SaveSQL(tx(42).Text) & "'," &
            "'" & SaveSQL(tx(43).Text) & "'," &
            "'" & SaveSQL(tx(44).Text) & "'," &
            "'" & SaveSQL(tx(45).Text) & "'," &
            "'" & SaveSQL(tx(46).Text) & "'," &
            "'" & SaveSQL(tx(47).Text) & "'," &
            "'" & SaveSQL(Convert.ToString(cb1.SelectedValue)) & "'," &
            "'" & SaveSQL(Convert.ToString(cb2.SelectedValue)) & "'," &
            "'" & SaveSQL(Convert.ToString(cb3.SelectedValue)) & "'," &
            "'" & SaveSQL(Convert.ToString(cb4.SelectedValue)) & "'," &
            "'" & SaveSQL(cb5.Text) & "'," &
            "'" & Pengguna(1) & "'," &
            "'" & Format(Now, "yyyy-MM-dd") & "'," &
            "'" & Format(dt00.Value, "yyyy-MM-dd") & "'," &
            "'" & Format(dt01.Value, "yyyy-MM-dd") & "'," & xtm & ")"
        Else
            ' The UPDATE sets the same columns as the INSERT, except pns_pnsnip. The creation
            ' audit pair is replaced by pns_updtby and pns_updtdt.
            xd = "UPDATE dbpns SET " &
            "pns_niplama = '" & SaveSQL(tx(1).Text) & "'," &
            "pns_glrdpn = '" & SaveSQL(tx(2).Text) & "'," &
            "pns_glrblk = '" & SaveSQL(tx(3).Text) & "'," &
            "pns_pnsnam = '" & SaveSQL(tx(4).Text) & "'," &
            "pns_pnssex = '" & SaveSQL(tx(5).Text) & "'," &
            "pns_temlhr = '" & SaveSQL(tx(6).Text) & "'," &
            "pns_statpn = '" & SaveSQL(tx(8).Text) & "'," &
            "pns_kedhuk = '" & SaveSQL(tx(9).Text) & "'," &
            "pns_skcpns = '" & SaveSQL(tx(10).Text) & "'," &
            "pns_golawl = '" & SaveSQL(tx(11).Text) & "'," &
            "pns_mkthcpns = " & Desimal(tx(12).Text) & "," &
            "pns_mkblcpns = " & Desimal(tx(13).Text) & "," &
            "pns_prajab = '" & SaveSQL(tx(14).Text) & "'," &
            "pns_skpns = '" & SaveSQL(tx(15).Text) & "'," &
            "pns_penddk = '" & SaveSQL(tx(16).Text) & "'," &
            "pns_thnlls = '" & SaveSQL(tx(18).Text) & "'," &
            "pns_unitor = '" & SaveSQL(tx(19).Text) & "'," &
            "pns_jnsjab = '" & SaveSQL(tx(24).Text) & "'," &
            "pns_namjab = '" & SaveSQL(tx(25).Text) & "'," &
            "pns_thnker = " & Desimal(tx(27).Text) & "," &
            "pns_blnker = " & Desimal(tx(28).Text) & "," &
            "pns_nospmt = '" & SaveSQL(tx(29).Text) & "'," &
            "pns_stswin = '" & SaveSQL(tx(30).Text) & "'," &
            "pns_jmlank = '" & SaveSQL(tx(31).Text) & "'," &
            "pns_ktp = '" & SaveSQL(tx(32).Text) & "'," &
            "pns_telp = '" & SaveSQL(tx(33).Text) & "'," &
            "pns_kodpos = '" & SaveSQL(tx(34).Text) & "'," &
            "pns_alamat = '" & SaveSQL(tx(35).Text) & "'," &
            "pns_kodalm = '" & SaveSQL(tx(36).Text) & "'," &
            "pns_kpe = '" & SaveSQL(tx(40).Text) & "'," &
            "pns_askes = '" & SaveSQL(tx(41).Text) & "'," &
            "pns_karpeg = '" & SaveSQL(tx(42).Text) & "'," &
            "pns_taspen = '" & SaveSQL(tx(43).Text) & "'," &
            "pns_npwp = '" & SaveSQL(tx(44).Text) & "'," &
            "pns_nuptk = '" & SaveSQL(tx(45).Text) & "'," &
            "pns_nrg = '" & SaveSQL(tx(46).Text) & "'," &
            "pns_tgsgrds = '" & SaveSQL(tx(47).Text) & "'," &
            "pns_file = '" & SaveSQL(tx(50).Text) & "'," &
            "pns_tktdik = '" & SaveSQL(Convert.ToString(cb1.SelectedValue)) & "'," &
            "pns_kodesl = '" & SaveSQL(Convert.ToString(cb2.SelectedValue)) & "'," &
            "pns_golru = '" & SaveSQL(Convert.ToString(cb3.SelectedValue)) & "'," &
            "pns_pnsagm = '" & SaveSQL(Convert.ToString(cb4.SelectedValue)) & "'," &
            "pns_goldar = '" & SaveSQL(cb5.Text) & "'," &
            "pns_updtby = '" & Pengguna(1) & "'," &
            "pns_updtdt = '" & Format(Now, "yyyy-MM-dd") & "'," &
            "pns_tgllhrdt = '" & Format(dt00.Value, "yyyy-MM-dd") & "'," &
            "pns_tmtcpn = '" & Format(dt01.Value, "yyyy-MM-dd") & "'," &
            "pns_tglprajab = " & xx(0) & "," &
            "pns_tmtpns = " & xx(1) & "," &
            "pns_tmtgol = " & xx(2) & "," &
            "pns_tmttgs = " & xx(3) & "," &
            "pns_tglnpwp = " & xx(4) &
            " WHERE pns_pnsnip = '" & SaveSQL(nipE) & "'"
        End If

        ' The main row is written first, so the position-code UPDATE below has a row to change
        ' when adding.
        Call Eksekusi(xd)

        ' The position code goes into exactly one column, chosen by tx24: "1" fills pns_jabstr,
        ' "2" fills pns_jabfun, and any other value fills pns_jabfum, with the other two blanked.
        ' Exit Function stops the later statements from overwriting that choice.
        If tx24.Text = "1" Then
            Call Eksekusi("UPDATE dbpns SET pns_jabstr = '" & SaveSQL(txkdjab.Text) & "', pns_jabfun = '', pns_jabfum = '' WHERE pns_pnsnip = '" & SaveSQL(nipE) & "'")
            Exit Function
        End If

        If tx24.Text = "2" Then
            Call Eksekusi("UPDATE dbpns SET pns_jabfun = '" & SaveSQL(txkdjab.Text) & "', pns_jabstr = '', pns_jabfum = '' WHERE pns_pnsnip = '" & SaveSQL(nipE) & "'")
            Exit Function
        End If

        Call Eksekusi("UPDATE dbpns SET pns_jabfum = '" & SaveSQL(txkdjab.Text) & "', pns_jabfun = '', pns_jabstr = '' WHERE pns_pnsnip = '" & SaveSQL(nipE) & "'")

    End Function

    ''' <summary>
    ''' Pressing Enter moves focus to the next control by sending a Tab. Keys.Enter is 13, the
    ''' character code of the carriage return that Enter produces. The next four handlers do the
    ''' same for tx10 to tx47.
    ''' </summary>
    Private Sub tx00_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tx00.KeyPress, tx01.KeyPress, tx02.KeyPress, tx03.KeyPress, _
    tx04.KeyPress, tx05.KeyPress, tx06.KeyPress, tx07.KeyPress, tx08.KeyPress, tx09.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub tx10_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tx10.KeyPress, tx11.KeyPress, tx12.KeyPress, tx13.KeyPress, _
    tx14.KeyPress, tx15.KeyPress, tx16.KeyPress, tx17.KeyPress, tx18.KeyPress, tx19.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub tx20_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tx20.KeyPress, tx21.KeyPress, tx22.KeyPress, tx23.KeyPress, _
    tx24.KeyPress, tx25.KeyPress, tx26.KeyPress, tx27.KeyPress, tx28.KeyPress, tx29.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub tx30_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tx30.KeyPress, tx31.KeyPress, tx32.KeyPress, tx33.KeyPress, _
    tx34.KeyPress, tx35.KeyPress, tx36.KeyPress, tx37.KeyPress, tx38.KeyPress, tx39.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub tx40_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tx40.KeyPress, tx41.KeyPress, tx42.KeyPress, tx43.KeyPress, _
    tx44.KeyPress, tx45.KeyPress, tx46.KeyPress, tx47.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' Starts a new record under permission 010301. The inputs are cleared and txkdjab's bindings
    ''' are removed before it is blanked. Everything is then unlocked, and Tambah is set so that
    ''' CekIsi and SimpanPer treat the save as an insert.
    ''' </summary>
    Private Sub btPer0_Click(sender As Object, e As EventArgs) Handles btPer0.Click
        If CekOtoritas(Pengguna(1), "010301") = False Then
            MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
            Exit Sub
        End If

        Call KosongM()
        txkdjab.DataBindings.Clear()
        txkdjab.Text = ""

        Call KunciTxt(tx, False)
        tx50.ReadOnly = False

        KunciM(False)
        Call setBtnRw(btPer, False)
        Tambah = True

        tx00.Focus()
    End Sub

    ''' <summary>
    ''' True locks and False unlocks only the agent-editable controls: tx(31) to tx(46), cb5, cb9,
    ''' btnSpeg5 and btnSpeg6.
    ''' </summary>
    Private Sub KunciAgen(ByVal gembok As Boolean)
        Dim a As Integer
        For a = 31 To 46
            tx(a).ReadOnly = gembok
        Next

        cb5.Enabled = Not gembok
        cb9.Enabled = Not gembok

        btnSpeg5.Enabled = Not gembok
        btnSpeg6.Enabled = Not gembok
    End Sub

    ''' <summary>
    ''' Full edit permission 010302 is checked first and unlocks the whole form. Failing that,
    ''' permission 88 unlocks only the agent subset, and a user with neither gets the refusal
    ''' message. Both edit paths set Tambah to False, so a save becomes an UPDATE.
    ''' </summary>
    Private Sub btPer1_Click(sender As Object, e As EventArgs) Handles btPer1.Click
        If CekOtoritas(Pengguna(1), "010302") = True Then
            Call KunciTxt(tx, False)
            tx50.ReadOnly = False
            Call setBtnRw(btPer, False)
            KunciM(False)
            Tambah = False

            tx00.Focus()
            Exit Sub
        End If

        If CekOtoritas(Pengguna(1), "88") = True Then
            Call KunciAgen(False)
            Call setBtnRw(btPer, False)
            Tambah = False

            cb9.Focus()
            Exit Sub
        End If

        MsgBox("Maaf anda tidak memiliki kewenangan !", MsgBoxStyle.Information)
    End Sub

End Class
