''' <summary>
''' Shared steps of the g1 tests: the menu as the program starts it after the login, and a menu
''' entry clicked with its message boxes answered.
''' </summary>
Friend Module G1

    ''' <summary>
    ''' A new main menu, shown as Main shows it after the login, so that its Load runs for the user
    ''' now logged in. It is only hidden afterwards: disposing the menu ends the program.
    ''' </summary>
    Public Function MenuBaru() As frm0_menu
        ' Built with New rather than taken from the default instance, so its Load reads the rights
        ' of the user logged in just before.
        Dim m As New frm0_menu
        ' Jawab collects the text of every message box raised while it is in use, and Load should
        ' raise none. Any message box shown during the first Show fails the caller at once and
        ' lists the texts joined by " | ".
        Using j As New Jawab
            m.Show()
            Application.DoEvents()
            If j.Pesan.Count > 0 Then Throw New Exception("menu load: " & String.Join(" | ", j.Pesan))
        End Using
        Return m
    End Function

    Public Sub Sembunyikan(ByVal m As frm0_menu)
        ' The footer timer is stopped before hiding, so its ticks do not keep changing the label
        ' after the test has moved on.
        m.timeFooter.Stop()
        m.Hide()
    End Sub

    ''' <summary>Clicks an entry of the program's menu; the texts of the message boxes shown come back.</summary>
    Public Function Pilih(ByVal entri As Control) As List(Of String)
        ' Pesan is read inside the Using block, so the list holds exactly the message boxes raised
        ' by this one click.
        Using j As New Jawab
            Klik(entri)
            Return j.Pesan
        End Using
    End Function

    ''' <summary>Waits, handling the form's events, until the condition holds or three seconds pass.</summary>
    Public Sub Tunggu(ByVal syarat As Func(Of Boolean))
        ' The deadline is a wall-clock time three seconds ahead. The loop stops on whichever comes
        ' first, so the caller must still assert the condition itself.
        Dim batas = Now.AddSeconds(3)
        Do Until syarat() OrElse Now > batas
            ' DoEvents lets timer ticks and queued events run between checks. The 20 ms sleep
            ' keeps the loop from spinning.
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

End Module

''' <summary>frm0_menu's own jobs: the service recap, the IPP chart, the birthday ticker, the chat, the rights checks.</summary>
Public Class MenuTests

    <Fact> Public Sub RecapCountsThisYearsRequestsByStatus()
        ' The user is logged in first so that MenuBaru's Load runs with this NIP and unit. The two
        ' deletes clear rows this NIP left from earlier runs.
        MasukSebagai("g1_rekap", "197001012000011102", "50401")
        Baca("DELETE FROM mts_cuti WHERE mcuti_nip = @p0", "197001012000011102")
        Baca("DELETE FROM mts_pensiun WHERE pen_nip = @p0", "197001012000011102")
        Dim m = MenuBaru()
        Try
            ' Baselines are read before any insert, because other rows in the shared tables also
            ' count. Only the differences are asserted.
            Dim usul0 = CInt(m.DGV.Rows(0).Cells(1).Value), tms0 = CInt(m.DGV.Rows(0).Cells(4).Value), bkd0 = CInt(m.DGV.Rows(0).Cells(2).Value)
            ' Three of this year's leave rows with statuses 1, 1 and 4. Status 1 is expected in
            ' column 1 and status 4 in column 4, so column 1 should rise by 2 and column 4 by 1.
            For Each s In {1, 1, 4}
                Baca("INSERT INTO mts_cuti (mcuti_nip, mcuti_thn, mcuti_stat) VALUES (@p0, @p1, @p2)", "197001012000011102", CStr(Year(Now)), s)
            Next
            ' A status-1 row from last year must not raise the count. It is why column 1 rises by
            ' 2 and not by 3.
            Baca("INSERT INTO mts_cuti (mcuti_nip, mcuti_thn, mcuti_stat) VALUES (@p0, @p1, 1)", "197001012000011102", CStr(Year(Now) - 1))
            ' A pension request with status 5 dated today shows in row 1, the second service type,
            ' and leaves row 0 unchanged.
            Baca("INSERT INTO mts_pensiun (pen_nip, pen_stat, pen_creadt) VALUES (@p0, 5, @p1)", "197001012000011102", Today)

            ' clicking the total reloads the grid
            Klik(m.lblTot)
            ' Worked numbers: if usul0 was 7, the reloaded cell must read 9, the two current-year
            ' status-1 rows only.
            Assert.Equal(usul0 + 2, CInt(m.DGV.Rows(0).Cells(1).Value))
            Assert.Equal(tms0 + 1, CInt(m.DGV.Rows(0).Cells(4).Value))
            ' No inserted leave row has the status counted in column 2, so that column must keep
            ' its baseline.
            Assert.Equal(bkd0, CInt(m.DGV.Rows(0).Cells(2).Value))
            ' The recap lists five service types; the new-row placeholder is left out of the
            ' count.
            Assert.Equal(5, m.DGV.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))

            ' a row of the grid draws the chart for its service type
            m.DGV.CurrentCell = m.DGV.Rows(1).Cells(0)
            ' Moving CurrentCell raises the grid's selection events only once the message queue is
            ' pumped.
            Application.DoEvents()
            Assert.Equal("Usul Pensiun", m.txtNam.Text)
            Assert.StartsWith("Total Usul Pensiun Sebanyak ", m.lblTot.Text)
            ' Chart point i plots grid column i+1, so point 4 holds column 5. The status-5 pension
            ' row makes that value at least 1.
            Assert.True(m.Chart1.Series(0).Points(4).YValues(0) >= 1)
            Assert.Equal(CDbl(m.DGV.Rows(1).Cells(5).Value), m.Chart1.Series(0).Points(4).YValues(0))
            m.DGV.CurrentCell = m.DGV.Rows(0).Cells(0)
            Application.DoEvents()
            ' Worked order: the six points are columns 1 to 6 of row 0, the two asserted changes
            ' in columns 1 and 4 and the other columns as the grid shows them.
            Assert.Equal({CDbl(usul0 + 2), bkd0, CInt(m.DGV.Rows(0).Cells(3).Value), tms0 + 1, CInt(m.DGV.Rows(0).Cells(5).Value), CInt(m.DGV.Rows(0).Cells(6).Value)},
                         m.Chart1.Series(0).Points.Select(Function(p) p.YValues(0)).ToArray)
            ' lbl0 shows the column-1 figure of the selected row, here the baseline plus 2.
            Assert.Equal("Usulan = " & (usul0 + 2), m.lbl0.Text)
        Finally
            Sembunyikan(m)
        End Try
    End Sub

    <Fact> Public Sub IppChartShowsUsersLastYearScore()
        Dim nip = "197001012000011103"
        MasukSebagai("g1_ipp", nip, "50401")
        Dim th = Year(Now) - 1
        ' The education code is set and the SKP, training and discipline rows of this NIP are
        ' cleared. This makes every part of the score known before the menu computes it.
        Baca("UPDATE dbpns SET pns_penddk = '4000' WHERE pns_pnsnip = @p0", nip)
        Baca("DELETE FROM skp_tabskp WHERE tab_nip = @p0", nip)
        Baca("DELETE FROM rwdiklattek WHERE lat_nip = @p0", nip)
        Baca("DELETE FROM rwdisiplin WHERE hd_pnsnip = @p0", nip)
        ' Last year's SKP value 80 is the period the chart reads, so the label reads "Skor IPP"
        ' followed by that year.
        Baca("INSERT INTO skp_tabskp (tab_nip, tab_periodth, tab_npk) VALUES (@p0, @p1, 80)", nip, th)
        ' A 24-hour technical training dated inside last year is what gives the training part its
        ' 5.
        Baca("INSERT INTO rwdiklattek (lat_nip, lat_jns, lat_jam, lat_tglsttp) VALUES (@p0, 'Teknis', 24, @p1)", nip, New Date(th, 5, 2))
        Dim m = MenuBaru()
        Try
            ' S-1 15, technical training 5, SKP 80 gives 25, no penalty 5
            Dim nilai = m.Chart2.Series(0).Points.Select(Function(p) p.YValues(0)).ToArray
            ' Worked sum: 15 + 5 + 25 + 5 = 50. The fifth point is the total, not a separate part.
            Assert.Equal({15.0, 5.0, 25.0, 5.0, 50.0}, nilai)
            ' With a total of 50 the category label must read "Sangat Rendah", and the performance
            ' label shows the SKP part alone, 25.
            Assert.Equal("50", m.lblIPP0.Text)
            Assert.Equal("Sangat Rendah", m.lblIPP1.Text)
            Assert.Equal("Skor IPP " & th, m.lblIPP2.Text)
            Assert.Equal("Kinerja 25", m.lbIPP3.Text)
        Finally
            Sembunyikan(m)
        End Try
    End Sub

    <Fact> Public Sub FooterGreetsTodaysBirthdaysAndScrolls()
        ' born today in a leap year, so that the date exists on 29 February too
        Dim nip = "1976" & Format(Today, "MMdd") & "200001" & "1104"
        ' The birthday user is created, then another user logs in, so the footer should greet the
        ' first and not the one logged in.
        BuatPengguna("g1_ultah", "rahasia", nip, "50401")
        MasukSebagai("g1_footer", "197001012000011105", "50401")
        Dim m = MenuBaru()
        Try
            Dim awal = m.lblFooter.Text
            Assert.Contains("Selamat Ulang Tahun Kepada : ", awal)
            Assert.Contains("Penguji g1_ultah, S.Kom, Pengelola Data Badan Kepegawaian Daerah * ", awal)
            Assert.DoesNotContain("Penguji g1_footer", awal)
            ' The timer is started only for this wait and stopped again, since Sembunyikan stops
            ' it anyway.
            m.timeFooter.Start()
            Tunggu(Function() m.lblFooter.Text <> awal)
            m.timeFooter.Stop()
            ' the text turns left: the characters scrolled off the front come back at the end
            Assert.NotEqual(awal, m.lblFooter.Text)
            ' A left rotation of the text is always a substring of the text written twice, with
            ' the same length. Worked example: "abc" turned by one is "bca", found inside
            ' "abcabc".
            Assert.Contains(m.lblFooter.Text, awal & awal)
            Assert.Equal(awal.Length, m.lblFooter.Text.Length)
        Finally
            Sembunyikan(m)
        End Try
    End Sub

    <Fact> Public Sub ChatRefreshShowsNewestMessageFirst()
        MasukSebagai("g1_baca", "197001012000011106", "50401")
        Dim m = MenuBaru()
        Try
            ' Now.Ticks makes this message different from any left by earlier runs. The text
            ' follows the "user:" line-break body layout the program writes.
            Baca("INSERT INTO chat (chat_isi, chat_creaby, chat_creadt) VALUES (@p0, 'g1_lain', now())", "g1_lain:" & vbCrLf & "Berkas sudah dikirim " & Now.Ticks)
            ' The newest row is read back by the highest chat_id, not by this insert. Any message
            ' inserted concurrently would be the expected one.
            Dim terbaru = Baca("SELECT chat_isi FROM chat ORDER BY chat_id DESC LIMIT 1").Rows(0)(0).ToString
            ' Text typed but not sent must be cleared by the refresh.
            m.txt1.Text = "belum terkirim"
            Klik(m.btnRefresh)
            Assert.Equal("", m.txt1.Text)
            Assert.Equal(terbaru, m.txtIsi.Text)
            Assert.Equal(terbaru, m.grdChat.Rows(0).Cells(2).Value)
            ' The chat grid holds at most 25 messages. With 10 rows in the table it shows 10, with
            ' 40 it shows 25.
            Assert.Equal(Math.Min(25, CInt(Baca("SELECT count(*) FROM chat").Rows(0)(0))), m.grdChat.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        Finally
            Sembunyikan(m)
        End Try
    End Sub

    <Fact> Public Sub ChatMessageIsSent()
        MasukSebagai("g1_chat", "197001012000011101", "50401")
        Dim m = MenuBaru()
        Try
            m.txt1.Text = "Rapat jam sembilan"
            Klik(m.btnKirim)
            ' The sent message must be the newest chat row, stored with the "user:" line, a line
            ' break and the body, and with the sender as creator.
            Dim t = Baca("SELECT chat_isi, chat_creaby FROM chat ORDER BY chat_id DESC LIMIT 1")
            Assert.Equal("g1_chat:" & vbCrLf & "Rapat jam sembilan", t.Rows(0)(0))
            Assert.Equal("g1_chat", t.Rows(0)(1))
            Assert.Equal("", m.txt1.Text)
            Assert.Equal("g1_chat:" & vbCrLf & "Rapat jam sembilan", m.txtIsi.Text)
        Finally
            Sembunyikan(m)
        End Try
    End Sub

    ''' <summary>A rights code grants only itself: "0203" is not "020301", and the side menu and the click check agree.</summary>
    <Fact> Public Sub RightsCodesMatchExactlyInMenuAndClick()
        ' Holds only "0203", so the entry tied to "0203" shows and the one tied to "020301" stays
        ' hidden.
        MasukSebagai("g1_hak1", "197001012000011107", "50401", "0203")
        Dim m = MenuBaru()
        Try
            Assert.True(m.lbl21.Visible)
            Assert.False(m.lbl31.Visible)
            ' Clicking a hidden entry is still checked on click: it must show the refusal and
            ' leave the menu visible.
            Assert.Contains(Pilih(m.lbl31), Function(p) p.Contains("tidak memiliki kewenangan"))
            Assert.True(m.Visible)
        Finally
            Sembunyikan(m)
        End Try

        ' The second user holds "020301" and "10". Neither a longer nor a shorter code grants
        ' "0203", and "10" does not grant the entry lbl41 stands for.
        MasukSebagai("g1_hak2", "197001012000011108", "50401", "020301", "10")
        m = MenuBaru()
        Try
            Assert.False(m.lbl21.Visible)
            Assert.True(m.lbl31.Visible)
            Assert.False(m.lbl41.Visible)
            Assert.Contains(Pilih(m.lbl21), Function(p) p.Contains("tidak memiliki kewenangan"))
            Assert.Contains(Pilih(m.lbl41), Function(p) p.Contains("tidak memiliki kewenangan"))
            Assert.True(m.Visible)
        Finally
            Sembunyikan(m)
        End Try
    End Sub

End Class

''' <summary>frm13_UbahPwd: the user's own account.</summary>
Public Class UbahPwdTests

    Private Shared Function Buka() As frm13_UbahPwd
        ' The entry is clicked on the default menu instance and must raise no message. The default
        ' frm13_UbahPwd instance is then the window it opened.
        Assert.Empty(Pilih(SIPINTER.My.MyProject.Forms.frm0_menu.lbl13))
        Return SIPINTER.My.MyProject.Forms.frm13_UbahPwd
    End Function

    <Fact> Public Sub ShowsTheAccount()
        MasukSebagai("g1_akun", "197001012000011111", "50401")
        Dim f = Buka()
        Try
            Assert.True(f.Visible)
            Assert.Equal("197001012000011111", f.txt1.Text)
            Assert.Equal("g1_akun", f.txt3.Text)
            Assert.Equal("g1_akun@lanrivik.test", f.txt4.Text)
            ' Both password boxes are filled from the stored password, so txt5 and txt6 match
            ' until the user edits one.
            Assert.Equal("rahasia", f.txt5.Text)
            Assert.Equal("rahasia", f.txt6.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact> Public Sub ChangeRenamesOperatorAndNextLoginTakesNewPassword()
        ' Rights and the account left under the new id by an earlier run are removed, or the
        ' rename would meet a taken id.
        Baca("DELETE FROM otoritas WHERE operator = 'g1_baru'")
        Baca("DELETE FROM web_user WHERE user_id = 'g1_baru'")
        MasukSebagai("g1_ganti", "197001012000011112", "50401", "0901", "1004")
        Dim f = Buka()
        f.txt3.Text = "g1_baru"
        f.txt4.Text = "baru@lanrivik.test"
        f.txt5.Text = "sandi baru"
        f.txt6.Text = "sandi baru"
        Using j As New Jawab
            ' The save renames the user id, sets mail and password, and reports success with a
            ' text containing "berhasil".
            Klik(f.BtPBB3)
            Assert.Contains(j.Pesan, Function(p) p.Contains("berhasil"))
        End Using
        ' After a successful save the window hides itself.
        Assert.False(f.Visible)
        Dim u = Baca("SELECT user_id, user_mail FROM web_user WHERE user_nip = @p0", "197001012000011112")
        Assert.Equal("g1_baru", u.Rows(0)(0))
        Assert.Equal("baru@lanrivik.test", u.Rows(0)(1))
        ' The operator's rights move to the new id unchanged and sorted, and no row is left under
        ' the old id.
        Assert.Equal({"0901", "1004"}, Baca("SELECT kdotoritas FROM otoritas WHERE operator = 'g1_baru' ORDER BY 1").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString).ToArray)
        Assert.Equal(0, Baca("SELECT * FROM otoritas WHERE operator = 'g1_ganti'").Rows.Count)
        Using j As New Jawab
            ' The old password must fail for the new id; Jawab swallows the refusal message.
            Assert.False(Masuk("g1_baru", "rahasia"))
        End Using
        Assert.True(Masuk("g1_baru", "sandi baru"))
    End Sub

    <Fact> Public Sub TakenUserIdAndUnconfirmedPasswordAreRefused()
        BuatPengguna("g1_dipakai", "rahasia", "197001012000011113", "50401")
        MasukSebagai("g1_tolak", "197001012000011114", "50401")
        Dim f = Buka()
        Try
            ' Renaming to an id another account holds is refused before anything is written.
            f.txt3.Text = "g1_dipakai"
            Using j As New Jawab
                Klik(f.BtPBB3)
                Assert.Contains(j.Pesan, Function(p) p.Contains("User sudah digunakan"))
            End Using
            f.txt3.Text = "g1_tolak"
            ' Two different password entries are refused with the confirmation message.
            f.txt5.Text = "satu"
            f.txt6.Text = "dua"
            Using j As New Jawab
                Klik(f.BtPBB3)
                Assert.Contains(j.Pesan, Function(p) p.Contains("Konfirmasi password salah"))
            End Using
            ' After both refusals the stored password is still the encrypted form of the old one,
            ' and the taken account still exists once.
            Assert.Equal(enkrippass("rahasia"), Baca("SELECT user_pwd FROM web_user WHERE user_id = 'g1_tolak'").Rows(0)(0))
            Assert.Equal(1, Baca("SELECT * FROM web_user WHERE user_id = 'g1_dipakai'").Rows.Count)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact> Public Sub FieldsClearAndPasswordShows()
        MasukSebagai("g1_bersih", "197001012000011115", "50401")
        Dim f = Buka()
        Try
            ' The password box starts masked with "*". Ticking CheckBox1 sets PasswordChar to
            ' ChrW(0), which shows the text.
            Assert.Equal("*"c, f.txt5.PasswordChar)
            f.CheckBox1.Checked = True
            Assert.Equal(ChrW(0), f.txt5.PasswordChar)
            ' Button1 empties the editable fields but keeps the NIP in txt1, which identifies the
            ' account.
            Klik(f.Button1)
            Assert.Equal("", f.txt3.Text & f.txt4.Text & f.txt5.Text & f.txt6.Text)
            Assert.Equal("197001012000011115", f.txt1.Text)
        Finally
            f.Close()
        End Try
    End Sub

End Class

''' <summary>frm44_Evaluasi: the operators' entries counted by period.</summary>
Public Class EvaluasiTests

    Private Shared Function Hitung(ByVal f As frm44_Evaluasi) As Dictionary(Of String, Integer)
        Klik(f.btn0)
        ' The grid's first column names the kind of entry and the second its count. Val with & ""
        ' turns an empty or null cell into 0 instead of failing CInt.
        Return f.grdEval.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).ToDictionary(Function(r) r.Cells(0).Value.ToString, Function(r) CInt(Val(r.Cells(1).Value & "")))
    End Function

    <Fact> Public Sub CountsEntriesByYearAndMonthWithChart()
        MasukSebagai("g1_eval", "197001012000011121", "50401", "1004")
        ' The operator's display name is set and every row this operator created is removed, so
        ' the counts below depend only on the inserts.
        Baca("UPDATE web_user SET user_name = 'Operator g1' WHERE user_id = 'g1_eval'")
        Baca("DELETE FROM rwpendik WHERE dik_creaby = 'g1_eval'")
        Baca("DELETE FROM rwgolru WHERE gol_creaby = 'g1_eval'")
        Baca("DELETE FROM rwkerja WHERE kjr_creaby = 'g1_eval'")
        Baca("DELETE FROM efile_auth_user WHERE iduser = 'g1_eval'")
        Baca("DELETE FROM efile_log_file WHERE iduser = 'g1_eval'")
        Dim f As frm44_Evaluasi
        Using j As New Jawab
            ' The evaluation window opens from the default menu instance with no message box.
            Klik(SIPINTER.My.MyProject.Forms.frm0_menu.lbl44)
            Assert.Empty(j.Pesan)
        End Using
        f = SIPINTER.My.MyProject.Forms.frm44_Evaluasi
        Try
            ' Index 0 of cb0 counts a whole year. Text and SelectedItem are both set, so the year
            ' is in place whether the form reads the box's text or its selection.
            f.cb0.SelectedIndex = 0
            f.cb1.Text = "2018"
            f.cb1.SelectedItem = "2018"
            Dim tahun0 = Hitung(f)
            ' Index 1 counts by month and shows the month box. Index 2 of cb2 is the month of the
            ' March dates inserted below.
            f.cb0.SelectedIndex = 1
            Assert.True(f.cb2.Visible)
            f.cb2.SelectedIndex = 2
            Dim maret0 = Hitung(f)

            ' Three education rows: two in March and one in July, so March gains 2 and the year
            ' gains 3.
            For Each d In {New Date(2018, 3, 5), New Date(2018, 3, 20), New Date(2018, 7, 1)}
                Baca("INSERT INTO rwpendik (dik_pnsnip, dik_creaby, dik_creadt) VALUES ('197001012000011121', 'g1_eval', @p0)", d)
            Next
            Baca("INSERT INTO rwgolru (gol_pnsnip, gol_creaby, gol_creadt) VALUES ('197001012000011121', 'g1_eval', @p0)", New Date(2018, 3, 9))
            ' The work-history row is dated November, so it counts for the year but not for March.
            Baca("INSERT INTO rwkerja (krj_nip, kjr_creaby, krj_creadt) VALUES ('197001012000011121', 'g1_eval', @p0)", New Date(2018, 11, 9))
            Baca("INSERT INTO efile_auth_user (iduser, nama) VALUES ('g1_eval', 'Operator g1')")
            ' The upload counts through efile_log_file and needs the efile_auth_user row inserted
            ' just above.
            Baca("INSERT INTO efile_log_file (iduser, pns_pnsnip, tgfile) VALUES ('g1_eval', '197001012000011121', @p0)", New Date(2018, 3, 1))

            Dim maret1 = Hitung(f)
            Assert.Equal(maret0("Riwayat Pendidikan") + 2, maret1("Riwayat Pendidikan"))
            Assert.Equal(maret0("Riwayat Pangkat/Golongan") + 1, maret1("Riwayat Pangkat/Golongan"))
            Assert.Equal(maret0("Riwayat Mutasi Kerja"), maret1("Riwayat Mutasi Kerja"))
            Assert.Equal(maret0("Upload Dokumen Elektronik") + 1, maret1("Upload Dokumen Elektronik"))
            ' Worked March total: education 2 + rank 1 + upload 1 = 4. The November row adds
            ' nothing.
            Assert.Equal(maret0("Jumlah Total") + 4, maret1("Jumlah Total"))
            ' the chart plots the ten kinds, not the total
            Assert.Equal(10, f.Chart1.Series(0).Points.Count)
            Assert.Equal(CDbl(maret1("Riwayat Pendidikan")), f.Chart1.Series(0).Points(0).YValues(0))
            Assert.Equal(CDbl(maret1("Upload Dokumen Elektronik")), f.Chart1.Series(0).Points(9).YValues(0))

            f.cb0.SelectedIndex = 0
            ' Back to yearly counting the month box hides again.
            Assert.False(f.cb2.Visible)
            Dim tahun1 = Hitung(f)
            Assert.Equal(tahun0("Riwayat Pendidikan") + 3, tahun1("Riwayat Pendidikan"))
            Assert.Equal(tahun0("Riwayat Mutasi Kerja") + 1, tahun1("Riwayat Mutasi Kerja"))
            ' Worked yearly total: education 3 + rank 1 + work history 1 + upload 1 = 6.
            Assert.Equal(tahun0("Jumlah Total") + 6, tahun1("Jumlah Total"))
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>The personal report asked for before any count shows nothing.</summary>
    <Fact> Public Sub PersonalReportBeforeAnyCountShowsNothing()
        MasukSebagai("g1_eval", "197001012000011121", "50401", "1004")
        Assert.Empty(Pilih(SIPINTER.My.MyProject.Forms.frm0_menu.lbl44))
        Dim f = SIPINTER.My.MyProject.Forms.frm44_Evaluasi
        Try
            ' Index 1 of cb3 asks for the personal report. With no count run yet, btn0 must leave
            ' the grid without a data source.
            f.cb3.SelectedIndex = 1
            Klik(f.btn0)
            Assert.Null(f.grdEval.DataSource)
        Finally
            f.Close()
        End Try
    End Sub

End Class

''' <summary>frm80_nonasn and frm8_Papan, opened from the menu.</summary>
Public Class PapanTests

    <Fact> Public Sub NonAsnOpensAndCloses()
        ' The rights code "12" lets this user open the non-ASN window from the menu.
        MasukSebagai("g1_nonasn", "197001012000011131", "50401", "12")
        Dim m = SIPINTER.My.MyProject.Forms.frm0_menu
        Assert.Empty(Pilih(m.btn_nonASN))
        Dim f = SIPINTER.My.MyProject.Forms.frm80_nonasn
        Assert.True(f.Visible)
        ' Opening the window hides the menu. Closing it with PicX disposes the window and shows
        ' the menu again, which the test then hides.
        Assert.False(m.Visible)
        Using j As New Jawab
            Klik(f.PicX)
        End Using
        Assert.True(f.IsDisposed)
        Assert.True(m.Visible)
        m.Hide()
    End Sub

    <Fact> Public Sub BoardShowsTheCalledNumberAndCounts()
        MasukSebagai("g1_papan", "197001012000011132", "50401", "05")
        Baca("DELETE FROM layanan_papan")
        ' The board reads its call from the newest layanan_papan row: service name in l5, number
        ' "15" in l6, desk "3" in l7. The Ticks value in l8 makes the row new on every run.
        Baca("INSERT INTO layanan_papan (l1, l2, l3, l4, l5, l6, l7, l8) VALUES ('', '', '', '', 'Mutasi dan Pembinaan', '15', '3', @p0)", Now.Ticks.ToString)
        Baca("DELETE FROM layanan_lay WHERE laylay_no LIKE 'g1-%'")
        ' ON CONFLICT DO NOTHING keeps these group and detail rows from failing when an earlier
        ' run already made them.
        Baca("INSERT INTO layanan_kel (laykel_id, laykel_nam) VALUES ('3', 'Mutasi dan Pembinaan') ON CONFLICT DO NOTHING")
        Baca("INSERT INTO layanan_detil (laydet_id, laydet_laykel_id, laydet_nam) VALUES ('g1', '3', 'Mutasi') ON CONFLICT DO NOTHING")
        ' Baselines for today's entries of group 3: all of them, and those with minutes above 0.
        Dim sebelum = Baca("SELECT count(*) FILTER (WHERE true), count(*) FILTER (WHERE a.laylay_menit > 0) FROM layanan_lay a JOIN layanan_detil x ON a.laylay_laydet_id = x.laydet_id WHERE x.laydet_laykel_id = '3' AND date(a.laylay_date) = current_date").Rows(0)
        ' Three entries, one at 0 minutes and two above 0, so on3 rises by 3 and si3 rises by 1.
        For Each menit In {0, 4, 7}
            Baca("INSERT INTO layanan_lay (laylay_no, laylay_laydet_id, laylay_date, laylay_menit) VALUES (@p0, 'g1', now(), @p1)", "g1-" & menit, menit)
        Next
        Dim f As frm8_Papan = Nothing
        Try
            Assert.Empty(Pilih(SIPINTER.My.MyProject.Forms.frm0_menu.Label4))
            f = SIPINTER.My.MyProject.Forms.frm8_Papan
            Assert.True(f.Visible)
            ' The board fills its labels on a timer, so the test waits until both the called
            ' number and the count are shown.
            Tunggu(Function() f.lblCall2.Text.Contains("15") AndAlso f.on3.Text <> "")
            Assert.Equal("Layanan Mutasi dan Pembinaan", f.lblCall1.Text)
            Assert.Equal("Nomor Antrian 15", f.lblCall2.Text)
            Assert.Equal("Silahkan ke Meja 3", f.lblCall3.Text)
            Assert.Equal(CStr(CInt(sebelum(0)) + 3), f.on3.Text)
            ' Worked numbers: with 10 entries, 6 of them above 0 minutes, on3 reads 13 and si3
            ' reads 13 − 6 − 2 = 5.
            Assert.Equal(CStr(CInt(sebelum(0)) + 3 - CInt(sebelum(1)) - 2), f.si3.Text)
            ' the call is announced: layanan, service 3, antrian, 5, belas, ke meja, 3
            Dim pemutar = f.GetType.GetField("Player", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
            ' The player is private, so reflection reads it, then its playlist, and the file name
            ' of each item's Url, with backslashes turned to slashes first.
            Dim daftar As Object = CType(pemutar, WMPLib.WindowsMediaPlayer).currentPlaylist
            Dim berkas = CType(daftar.GetType.GetField("Item", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(daftar), IEnumerable(Of WMPLib.IWMPMedia)).
                Select(Function(x) IO.Path.GetFileName(CStr(x.GetType.GetField("Url", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(x)).Replace("\", "/"))).ToArray
            ' The number 15 is spoken as "5" then "belas", and the service group and desk, both 3,
            ' use the same file.
            Assert.Equal({"layanan.mp3", "3.mp3", "antrian.mp3", "5.mp3", "belas.mp3", "kemeja.mp3", "3.mp3"}, berkas)
        Finally
            ' closing the board ends the program, as written: it is only hidden here
            If f IsNot Nothing Then
                ' Timer1 is stopped so the hidden board does not keep polling.
                f.Timer1.Stop()
                f.Hide()
            End If
        End Try
    End Sub

End Class

''' <summary>frm41_Otoritas: users, their rights, rights groups and rights by menu.</summary>
Public Class OtoritasTests

    Private Shared Function Buka() As frm41_Otoritas
        ' The rights window opens from the default menu with no message box and must be visible.
        Assert.Empty(Pilih(SIPINTER.My.MyProject.Forms.frm0_menu.lbl41))
        Dim f = SIPINTER.My.MyProject.Forms.frm41_Otoritas
        Assert.True(f.Visible)
        Return f
    End Function

    ''' <summary>Puts the users grid on the row of this user id, as a click on the row does.</summary>
    Private Shared Sub PilihUser(ByVal f As frm41_Otoritas, ByVal id As String)
        ' the first page holds 100 users only: a search for the test's users (Penguji g1_...) first
        f.txtCari.Text = "Penguji " & Split(id, "_")(0) & "_"
        ' Worked example: the id "g1_lama" gives the search "Penguji g1_", which finds all the
        ' test users of that prefix in one page.
        Klik(f.btnS)
        ' another row first, so that the user id changes and the user's rights are read
        f.DGuser.CurrentCell = f.DGuser.Rows.Cast(Of DataGridViewRow).First(Function(x) Not x.IsNewRow AndAlso CStr(x.Cells(2).Value & "") <> id).Cells(0)
        Application.DoEvents()
        Dim r = f.DGuser.Rows.Cast(Of DataGridViewRow).First(Function(x) CStr(x.Cells(2).Value & "") = id)
        f.DGuser.CurrentCell = r.Cells(0)
        Application.DoEvents()
        ' txt2 showing the id proves the row change reached the form.
        Assert.Equal(id, f.txt2.Text)
    End Sub

    Private Shared Function Hak(ByVal id As String) As String()
        ' Rights come back sorted, so the arrays compare in a fixed order.
        Return Baca("SELECT kdotoritas FROM otoritas WHERE operator = @p0 ORDER BY 1", id).Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString).ToArray
    End Function

    Private Shared Sub Centang(ByVal grid As DataGridView, ByVal ParamArray kode() As String)
        For Each r As DataGridViewRow In grid.Rows
            ' Every row's "chk" cell is set from whether its code in column "a" is listed, so
            ' unlisted codes are cleared, not left as they were.
            If Not r.IsNewRow Then r.Cells("chk").Value = kode.Contains(CStr(r.Cells("a").Value))
        Next
    End Sub

    <Fact> Public Sub UsersPageSearchAndPaging()
        MasukSebagai("g1_admin1", "197001012000011141", "50401", "1001")
        ' enough users for a second page
        Baca("DELETE FROM web_user WHERE user_id LIKE 'g1_m%'")
        Baca("DELETE FROM dbpns WHERE pns_pnsnip LIKE '19700202%'")
        ' 101 extra employees and accounts make sure there are more than 100 users, so a second
        ' page exists.
        Baca("INSERT INTO dbpns (pns_pnsnip, pns_pnsnam, pns_unitor, pns_kedhuk) SELECT '19700202' || lpad(i::text, 10, '0'), 'Massal ' || i, '50401', '01' FROM generate_series(1, 101) i")
        Baca("INSERT INTO web_user (user_id, user_nip, user_flag) SELECT 'g1_m' || i, '19700202' || lpad(i::text, 10, '0'), '0' FROM generate_series(1, 101) i")
        Try
            Dim f = Buka()
            Try
                ' The page count uses only accounts whose employee's unit is in refunkerdetil, as
                ' the grid does.
                Dim semua = CInt(Baca("SELECT count(*) FROM web_user a, dbpns b, refunkerdetil d WHERE a.user_nip = b.pns_pnsnip AND b.pns_unitor = d.kdunker").Rows(0)(0))
                Assert.Equal(100, f.DGuser.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
                Assert.Equal("1", f.lblNum.Text)

                f.txtCari.Text = "Penguji g1_admin1"
                Klik(f.btnS)
                Assert.Equal({"g1_admin1"}, f.DGuser.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(2).Value)).ToArray)
                Assert.Equal("197001012000011141", f.txt0.Text)
                Assert.Equal("rahasia", f.txtPwd.Text)
                ' The account is found alone. Its NIP and password fill the form, and a non-admin
                ' flag shows as "Limited".
                Assert.Equal("Limited", f.cmbLvl.Text)

                ' an empty search with Enter goes back to the first page and its page count
                f.txtCari.Text = ""
                ' OnKeyPress is protected, so reflection raises it with ChrW(13) as if Enter were
                ' pressed in the search box.
                Dim tekan = GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                tekan.Invoke(f.txtCari, {New KeyPressEventArgs(ChrW(13))})
                Assert.Equal(100, f.DGuser.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
                ' Worked example: with 250 users the label reads "Jumlah halaman : 3".
                Assert.Equal("Jumlah halaman : " & Math.Ceiling(semua / 100), f.lblTop.Text)

                Klik(f.lblNext)
                Assert.Equal("2", f.lblNum.Text)
                ' Worked example: with 250 users the second page holds Min(100, 150) = 100 rows.
                ' With 160 users it holds 60.
                Assert.Equal(Math.Min(100, semua - 100), f.DGuser.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
                ' lblRew goes back to page 1.
                Klik(f.lblRew)
                Assert.Equal("1", f.lblNum.Text)
                Assert.Equal(100, f.DGuser.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
            Finally
                f.Close()
            End Try
        Finally
            ' The bulk rows are removed again even when an assert above failed.
            Baca("DELETE FROM web_user WHERE user_id LIKE 'g1_m%'")
            Baca("DELETE FROM dbpns WHERE pns_pnsnip LIKE '19700202%'")
        End Try
    End Sub

    <Fact> Public Sub UserAddedEditedAndDeleted()
        MasukSebagai("g1_admin2", "197001012000011142", "50401", "1001")
        ' The helper makes the employee and account, and the account is then deleted. The NIP
        ' still exists when the new account is added for it.
        BuatPengguna("g1_lama", "rahasia", "197001012000011143", "50401")
        Baca("DELETE FROM web_user WHERE user_id = 'g1_lama'")
        Dim f = Buka()
        Try
            Klik(f.btnTambah)
            Assert.False(f.txt2.ReadOnly)
            f.txt0.Text = "197001012000011143"
            f.txt1.Text = "Pengguna Baru"
            f.txt2.Text = "g1_lama"
            f.txtPwd.Text = "kunci satu"
            f.txt4.Text = "baru@lanrivik.test"
            f.txt5.Text = "50401"
            f.cmbLvl.Text = "Admin"
            Using j As New Jawab
                Klik(f.BtnSimpan)
                Assert.Empty(j.Pesan)
            End Using
            Dim u = Baca("SELECT user_name, user_pwd, user_nip, user_unor, user_flag, user_mail FROM web_user WHERE user_id = 'g1_lama'").Rows(0)
            ' The password is stored encrypted, "Admin" is stored as flag "1", and the id becomes
            ' read-only once saved.
            Assert.Equal({"Pengguna Baru", enkrippass("kunci satu"), "197001012000011143", "50401", "1", "baru@lanrivik.test"}, u.ItemArray.Select(Function(x) x.ToString).ToArray)
            Assert.True(f.txt2.ReadOnly)
            Using j As New Jawab
                Assert.True(Masuk("g1_lama", "kunci satu"))
            End Using

            ' the same user id again is refused
            Klik(f.btnTambah)
            f.txt2.Text = "g1_lama"
            Using j As New Jawab
                Klik(f.BtnSimpan)
                ' A second account with the same id is refused with "sudah ada", then the add is
                ' cancelled.
                Assert.Contains(j.Pesan, Function(p) p.Contains("sudah ada"))
            End Using
            Klik(f.BtnBatal)

            PilihUser(f, "g1_lama")
            Klik(f.BtnUbah)
            f.txtPwd.Text = "kunci dua"
            f.cmbLvl.Text = "Limited"
            f.txt4.Text = "ubah@lanrivik.test"
            Klik(f.BtnSimpan)
            u = Baca("SELECT user_pwd, user_flag, user_mail FROM web_user WHERE user_id = 'g1_lama'").Rows(0)
            ' "Limited" is stored as flag "0", and the new password as its encrypted form.
            Assert.Equal({enkrippass("kunci dua"), "0", "ubah@lanrivik.test"}, u.ItemArray.Select(Function(x) x.ToString).ToArray)

            PilihUser(f, "g1_lama")
            ' Jawab answers the delete confirmation with Yes, so the account is removed and its
            ' row leaves the grid.
            Using j As New Jawab(DialogResult.Yes)
                Klik(f.btnDel)
                Assert.Contains(j.Pesan, Function(p) p.Contains("menghapus user"))
            End Using
            Assert.Equal(0, Baca("SELECT * FROM web_user WHERE user_id = 'g1_lama'").Rows.Count)
            Assert.DoesNotContain(f.DGuser.Rows.Cast(Of DataGridViewRow), Function(r) CStr(r.Cells(2).Value & "") = "g1_lama")
        Finally
            f.Close()
        End Try
    End Sub

    <Fact> Public Sub UsersRightsEditedAndSaved()
        MasukSebagai("g1_admin3", "197001012000011144", "50401", "1001")
        BuatPengguna("g1_hak", "rahasia", "197001012000011145", "50401", "0901", "0203")
        Dim f = Buka()
        Try
            PilihUser(f, "g1_hak")
            ' A row counts as ticked only when its "chk" value is True. An empty cell reads as
            ' False.
            Dim dicentang = Function() f.DGoto.Rows.Cast(Of DataGridViewRow).Where(Function(r) CBool(If(r.Cells("chk").Value, False))).Select(Function(r) CStr(r.Cells("a").Value)).ToArray
            Assert.Equal({"0203", "0901"}, dicentang())
            Klik(f.btnUbah2)
            ' btnUbah2 makes the rights grid editable, and saving makes it read-only again.
            Assert.False(f.DGoto.ReadOnly)
            Centang(f.DGoto, "0203", "020301", "1004")
            Using j As New Jawab(DialogResult.OK)
                Klik(f.BtnSimpan2)
            End Using
            ' Saving replaces the user's rights with the ticked codes: "0901" is dropped and
            ' "020301" and "1004" are added.
            Assert.Equal({"0203", "020301", "1004"}, Hak("g1_hak"))
            ' Each right is stored with its menu name as well as its code.
            Assert.Equal("Proses Cuti", Baca("SELECT otoritas FROM otoritas WHERE operator = 'g1_hak' AND kdotoritas = '020301'").Rows(0)(0))
            Assert.Equal({"0203", "020301", "1004"}, dicentang())
            Assert.True(f.DGoto.ReadOnly)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact> Public Sub RightsGroupSavedAndAppliedToUser()
        MasukSebagai("g1_admin4", "197001012000011146", "50401", "1001")
        BuatPengguna("g1_grup", "rahasia", "197001012000011147", "50401", "1001")
        Dim f = Buka()
        Try
            ' Index 2 of the group box is the group stored as grp_grp '2'. Its rights are saved
            ' with the group name on each row.
            f.cbGrp.SelectedIndex = 2
            Klik(f.btnUbah3)
            Centang(f.DGVgrp, "0203", "0901")
            Using j As New Jawab(DialogResult.OK)
                Klik(f.btnSimpan3)
            End Using
            Dim g = Baca("SELECT grp_menuid, grp_nm FROM menu_group WHERE grp_grp = '2' ORDER BY 1")
            Assert.Equal({"0203", "0901"}, g.Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString).ToArray)
            Assert.Equal("Admin UPT", g.Rows(0)(1))

            ' another group shows its own rights, the saved one comes back
            f.cbGrp.SelectedIndex = 1
            ' Moving to another group and back reloads the grid from the table, so the ticks come
            ' from what was saved.
            f.cbGrp.SelectedIndex = 2
            Assert.Equal({"0203", "0901"}, f.DGVgrp.Rows.Cast(Of DataGridViewRow).Where(Function(r) CBool(If(r.Cells("chk").Value, False))).Select(Function(r) CStr(r.Cells("a").Value)).ToArray)

            PilihUser(f, "g1_grup")
            Using j As New Jawab(DialogResult.OK)
                ' btnGroup applies the selected group to the selected user, replacing the rights
                ' it held, here "1001", with the group's codes.
                Klik(f.btnGroup)
            End Using
            Assert.Equal({"0203", "0901"}, Hak("g1_grup"))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact> Public Sub RightsByMenuListHoldersAndRevoke()
        MasukSebagai("g1_admin5", "197001012000011148", "50401", "1001")
        BuatPengguna("g1_cabut", "rahasia", "197001012000011149", "50401", "0907", "0905")
        Dim f = Buka()
        Try
            Klik(f.btnTampil)
            ' The menu list shows one row per row of the menu table.
            Assert.Equal(CInt(Baca("SELECT count(*) FROM menu").Rows(0)(0)), f.grdMenu.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
            Dim baris = f.grdMenu.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = "0907")
            f.grdMenu.CurrentCell = baris.Cells(0)
            Application.DoEvents()
            Assert.Equal("0907", f.tm0.Text)
            Dim pemegang = f.grdUser.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).ToList
            ' The holders of "0907" come from a join of rights, accounts and employees. count(*)
            ' is a bigint, so the row count is compared as a Long.
            Assert.Equal(Baca("SELECT count(*) FROM otoritas y, web_user x, dukpns z WHERE x.user_id = y.operator AND x.user_nip = z.pns_pnsnip AND y.kdotoritas = '0907'").Rows(0)(0), CLng(pemegang.Count))
            f.grdUser.CurrentCell = pemegang.First(Function(r) CStr(r.Cells(2).Value) = "g1_cabut").Cells(0)
            Application.DoEvents()
            ' Selecting a holder fills the user id and the password from that account.
            Assert.Equal("g1_cabut", f.txm2.Text)
            Assert.Equal("rahasia", f.txPwd.Text)
            Using j As New Jawab(DialogResult.Yes)
                Klik(f.btnUh)
                Assert.Contains(j.Pesan, Function(p) p.Contains("berhasil dihapus"))
            End Using
            ' Revoking takes away only "0907": the user keeps "0905" and leaves the holders grid.
            Assert.Equal({"0905"}, Hak("g1_cabut"))
            Assert.DoesNotContain(f.grdUser.Rows.Cast(Of DataGridViewRow), Function(r) CStr(r.Cells(2).Value & "") = "g1_cabut")
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>F1 on a new account's NIP picks the employee in frmBantu; the account is saved with his unit code and can log in.</summary>
    <Fact> Public Sub NewUserPickedWithF1SavedWithUnitCode()
        MasukSebagai("h6_admin", "197001012000016601", "50401", "1001")
        ' The account is created and deleted again, so only the employee row is left for F1 to
        ' find. The update sets the employee fields the help window reads.
        BuatPengguna("h6_baru", "rahasia", "197001012000016602", "50401")
        Baca("DELETE FROM web_user WHERE user_id = 'h6_baru'")
        Baca("UPDATE dbpns SET pns_temlhr = '0001', pns_penddk = '4000' WHERE pns_pnsnip = '197001012000016602'")
        Dim f = Buka()
        Try
            Klik(f.btnTambah)
            ' OnKeyDown is protected, so reflection raises F1 in the NIP box, which opens
            ' frmBantu. PilihBantu then picks the row whose pns_pnsnip is this NIP.
            f.txt0.GetType.GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.txt0, {New KeyEventArgs(Keys.F1)})
            PilihBantu("197001012000016602", "pns_pnsnip")
            Assert.True(f.Enabled)
            ' The choice fills the NIP and the name with its degree, and the rights window is
            ' enabled again.
            Assert.Equal({"197001012000016602", "Penguji h6_baru, S.Kom"}, {f.txt0.Text, f.txt1.Text})
            f.txt2.Text = "h6_baru"
            f.txtPwd.Text = "kunci baru"
            Using j As New Jawab
                Klik(f.BtnSimpan)
            End Using
            ' The unit code was not typed: it is saved from the picked employee's unit.
            Assert.Equal("50401", Baca("SELECT user_unor FROM web_user WHERE user_id = 'h6_baru'").Rows(0)(0))
            Using j As New Jawab
                Assert.True(Masuk("h6_baru", "kunci baru"))
            End Using
        Finally
            f.Close()
        End Try
    End Sub

End Class
