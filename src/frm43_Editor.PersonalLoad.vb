' Loads one employee row by identifier into the form's text boxes, date pickers and combo boxes
' through data bindings, fills the lookup combos from reference tables, and keeps several code
' boxes and their descriptive combos in step. SetArrayPersonal must run before LoadPer, KosongM or
' KunciM, because those methods index the tx, Cb, Dt, btPer and btSpeg arrays it builds. It also
' fills the fields tRefGol and tKedhuk, which the tx11, cb3 and tx09 handlers search. LoadPer
' binds the controls to one BindingSource, then derives MtmtGol, MGol, xtkDik and Mmk from the
' bound values and locks the inputs. The btnSpeg buttons and btnC1 put a search context in the
' shared fields Cari and Jendela before showing frmBantu.
Partial Public Class frm43_Editor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These handlers pass a panel and the grid it holds to SetGridPos, so the grid is placed again
    ''' when the panel changes size; the pDik1 handler does the same on Paint.
    ''' </summary>
    Private Sub pGridKGB_Resize(sender As Object, e As EventArgs) Handles pGridKGB.Resize
        SetGridPos(pGridKGB, DGVkgb)
    End Sub

    Private Sub pDGVlatpim_Resize(sender As Object, e As EventArgs) Handles pDGVlatpim.Resize
        SetGridPos(pDGVlatpim, DGVLatPim)
    End Sub

    Private Sub pDGVlattek_Resize(sender As Object, e As EventArgs) Handles pDGVlatTek.Resize
        SetGridPos(pDGVlatTek, DGVlatTek)
    End Sub

    Private Sub pGol1_Resize(sender As Object, e As EventArgs) Handles pGol1.Resize
        SetGridPos(pGol1, DGVgol)
    End Sub

    Private Sub pdgvtgstam_Resize(sender As Object, e As EventArgs) Handles pDGVtgstam.Resize
        SetGridPos(pDGVtgstam, DGVTgsTam)
    End Sub

    Private Sub pKer1_Resize(sender As Object, e As EventArgs) Handles pKer1.Resize
        SetGridPos(pKer1, DGVRWKERJA)
    End Sub

    Private Sub pJab1_Resize(sender As Object, e As EventArgs) Handles pJab1.Resize
        SetGridPos(pJab1, DGVjab)
    End Sub

    Private Sub pDik1_Paint(sender As Object, e As PaintEventArgs) Handles pDik1.Paint
        SetGridPos(pDik1, DGVdik)
    End Sub

    Private Sub pDGV0_Resize(sender As Object, e As EventArgs) Handles pDGV0.Resize
        SetGridPos(pDGV0, DGV0)
    End Sub

    ''' <summary>
    ''' Sets the search context to Jendela "editor" and Cari "01" after blanking tC0. Unlike the
    ''' btnSpeg handlers, it leaves this form visible.
    ''' </summary>
    Private Sub btnC1_Click(sender As Object, e As EventArgs) Handles btnC1.Click
        tC0.Text = ""
        Jendela = "editor"
        Cari = "01"
        frmBantu.Show()
    End Sub

    ''' <summary>
    ''' Matches xNIP against pns_pnsnip, doubling any single quote so it stays inside the SQL
    ''' literal. When no row comes back the bindings are left as they were, but the derived fields
    ''' after the If block are still recomputed from whatever the controls hold, and the inputs are
    ''' locked either way.
    ''' </summary>
    Private Sub LoadPer(xNIP As String)
        Dim Perintah As String

        ' Comma joins to golru, kablahir, agama, tingkatdik, penddk, refunkerdetil and kedhuk are
        ' inner joins, so a code missing from any of those tables returns no row. The four
        ' subqueries left join lokasi, eselon, tgsguru and tgstam, so a missing code there only
        ' gives nulls. Aliases run in order: a to ax feed tx(0) to tx(49), ay to bf feed Dt(0) to
        ' Dt(7), bg to bl feed Cb(0) to Cb(5), and bm feeds txkdjab. The alias "ass" replaces
        ' "as", which is an SQL keyword.
        Perintah = "SELECT a.pns_pnsnip as a,a.pns_niplama as b,a.pns_glrdpn as c,a.pns_glrblk as d,a.pns_pnsnam as e,a.pns_pnssex as f,a.pns_temlhr as g,c.lhr_namkab as h,a.pns_statpn as i,a.pns_kedhuk as j,a.pns_skcpns as k,a.pns_golawl as l,a.pns_mkthcpns as m,pns_mkblcpns as n,a.pns_prajab as o,a.pns_skpns as p,a.pns_penddk as q,f.nm_penddk as r, a.pns_thnlls as s,a.pns_unitor as t,h.nmunker as u,h.nm2 as v,h.nm3 as w,a.pns_loker as x,a.pns_jnsjab as y,a.pns_namjab as z,b.nm_pkt as aa,a.pns_thnker as ab,a.pns_blnker as ac,a.pns_nospmt as ad,a.pns_stswin as ae,a.pns_jmlank as af,a.pns_ktp as ag,a.pns_telp as ah,a.pns_kodpos as ai,a.pns_alamat as aj,a.pns_kodalm as ak,g.lok_nmkel as al,g.lok_nmkec as am,g.lok_nmkab as an,a.pns_kpe as ao,a.pns_askes as ap,a.pns_karpeg as aq,a.pns_taspen as ar,a.pns_npwp as ass,a.pns_nuptk as at,a.pns_nrg as au,a.pns_tgsgrds as av,k.tgsgur as aw,l.pnsks as ax,a.pns_tgllhrdt as ay, a.pns_tmtcpn as az,a.pns_tglprajab as ba,a.pns_tmtpns as bb, a.pns_tmtgol as bc,a.pns_tmttgs as bd,a.pns_tglnpwp as be,a.pns_tmttgstam as bf,i.ked_kednam as bg,e.nm_tkdik as bh,j.esnm as bi,b.nm_gol as bj,d.nm_agama as bk,a.pns_goldar as bl,jab_id(a.pns_pnsnip,a.pns_jnsjab) as bm FROM dbpns a, golru b, kablahir c,agama d, tingkatdik e,penddk f, refunkerdetil h, kedhuk i,(SELECT ff.pns_pnsnip as dsnip, gg.lok_nmkel, gg.lok_nmkec, gg.lok_nmkab FROM dbpns ff left join lokasi gg on ff.pns_kodalm = gg.lok_nokel) g,(SELECT aa.pns_pnsnip as esnip, bb.ech_echnam as esnm FROM dbpns aa left join eselon bb on aa.pns_kodesl = bb.ech_echcod) j, (SELECT cc.pns_pnsnip as nipgur, dd.guru_nmtgs as tgsgur FROM public.dbpns cc LEFT JOIN tgsguru dd ON cc.pns_tgsgrds = dd.guru_idtgs) k, (SELECT x.pns_pnsnip as tamnip, y.tam_namtam as pnsks FROM dbpns x left join tgstam y on x.pns_tgstam = y.tam_kdtam) l WHERE a.pns_temlhr = c.lhr_kodkab And a.pns_pnsagm = d.kd_agama And a.pns_tktdik = e.kd_tkdik And a.pns_penddk = f.kd_penddk And a.pns_golru = b.kd_gol AND a.pns_pnsnip = g.dsnip AND a.pns_unitor = h.kdunker AND a.pns_pnsnip = j.esnip AND a.pns_pnsnip = k.nipgur AND a.pns_kedhuk = i.ked_kedkod AND a.pns_pnsnip = l.tamnip AND a.pns_pnsnip = '" & Replace(xNIP, "'", "''") & "'"

        tPeg = New System.Data.DataTable
        SetTabelPG(tPeg, Perintah)
        ' Rows.Count is used as a Boolean, so any nonzero count counts as found.
        If tPeg.Rows.Count Then
            sPeg = New System.Windows.Forms.BindingSource
            sPeg.DataSource = tPeg

            ' Old bindings are removed first because WinForms throws if a second binding targets
            ' the same property of a control. The loop also clears tx(50), which gets plain text
            ' below instead of a binding. Dt is limited to 8 entries and Cb to the 6 combos
            ' rebound here.
            For i As Integer = 0 To 50
                tx(i).DataBindings.Clear()
                If i < 8 Then
                    Dt(i).DataBindings.Clear()
                End If
                If i < 6 Then
                    Cb(i).DataBindings.Clear()
                End If
            Next
            txkdjab.DataBindings.Clear()
            ' Formatting is enabled, so non-text columns are converted to strings for display.
            tx(0).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "a", True))
            tx(1).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "b", True))
            tx(2).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "c", True))
            tx(3).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "d", True))
            tx(4).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "e", True))
            tx(5).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "f", True))
            tx(6).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "g", True))
            tx(7).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "h", True))
            tx(8).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "i", True))
            tx(9).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "j", True))
            tx(10).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "k", True))
            tx(11).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "l", True))
            tx(12).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "m", True))
            tx(13).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "n", True))
            tx(14).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "o", True))
            tx(15).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "p", True))
            tx(16).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "q", True))
            tx(17).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "r", True))
            tx(18).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "s", True))
            tx(19).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "t", True))
            tx(20).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "u", True))
            tx(21).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "v", True))
            tx(22).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "w", True))
            tx(23).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "x", True))
            tx(24).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "y", True))
            tx(25).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "z", True))
            tx(26).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "aa", True))
            tx(27).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "ab", True))
            tx(28).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "ac", True))
            tx(29).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "ad", True))
            tx(30).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "ae", True))
            tx(31).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "af", True))
            tx(32).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "ag", True))
            tx(33).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "ah", True))
            tx(34).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "ai", True))
            tx(35).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "aj", True))
            tx(36).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "ak", True))
            tx(37).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "al", True))
            tx(38).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "am", True))
            tx(39).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "an", True))
            tx(40).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "ao", True))
            tx(41).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "ap", True))
            tx(42).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "aq", True))
            tx(43).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "ar", True))
            tx(44).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "ass", True))
            tx(45).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "at", True))
            tx(46).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "au", True))
            tx(47).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "av", True))
            tx(48).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "aw", True))
            tx(49).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "ax", True))
            ' DateTimePicker cannot hold null, so the null value Today is given. A record with no
            ' pns_tmtgol therefore shows today's date in Dt(4), and the check after the If block
            ' then copies today into MtmtGol.
            Dt(0).DataBindings.Add(New System.Windows.Forms.Binding("Value", sPeg, "ay", True, DataSourceUpdateMode.OnValidation, Today))
            Dt(1).DataBindings.Add(New System.Windows.Forms.Binding("Value", sPeg, "az", True, DataSourceUpdateMode.OnValidation, Today))
            Dt(2).DataBindings.Add(New System.Windows.Forms.Binding("Value", sPeg, "ba", True, DataSourceUpdateMode.OnValidation, Today))
            Dt(3).DataBindings.Add(New System.Windows.Forms.Binding("Value", sPeg, "bb", True, DataSourceUpdateMode.OnValidation, Today))
            Dt(4).DataBindings.Add(New System.Windows.Forms.Binding("Value", sPeg, "bc", True, DataSourceUpdateMode.OnValidation, Today))
            Dt(5).DataBindings.Add(New System.Windows.Forms.Binding("Value", sPeg, "bd", True, DataSourceUpdateMode.OnValidation, Today))
            Dt(6).DataBindings.Add(New System.Windows.Forms.Binding("Value", sPeg, "be", True, DataSourceUpdateMode.OnValidation, Today))
            Dt(7).DataBindings.Add(New System.Windows.Forms.Binding("Value", sPeg, "bf", True, DataSourceUpdateMode.OnValidation, Today))
            ' The combos are bound by Text, so they receive names from the joined tables rather
            ' than codes. The matching codes sit in text boxes such as tx(9) and tx(11).
            Cb(0).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "bg", True))
            Cb(1).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "bh", True))
            Cb(2).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "bi", True))
            Cb(3).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "bj", True))
            Cb(4).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "bk", True))
            Cb(5).DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "bl", True))
            ' bm is computed in the query by the database function jab_id from the identifier and
            ' pns_jnsjab.
            txkdjab.DataBindings.Add(New System.Windows.Forms.Binding("Text", sPeg, "bm", True))
            ' tx(0) holds alias a, the identifier. pns_file is read by a separate query, and its
            ' second column goes into tx(50), with an empty string for a database null.
            If tx(0).Text <> "" Then
                Dim Tabel As New DataTable
                SetTabelPG(Tabel, "SELECT pns_pnsnip, pns_file FROM dbpns WHERE pns_pnsnip = '" & Replace(tx(0).Text, "'", "''") & "'")
                If Not IsDBNull(Tabel.Rows(0).Item(1)) Then
                    tx(50).Text = Tabel.Rows(0).Item(1).ToString
                Else
                    tx(50).Text = ""
                End If
                Tabel = Nothing
            End If
            ' tx(9) holds pns_kedhuk (alias j). lblAktif is hidden for code "01" and shown for any
            ' other value, including empty.
            If tx(9).Text = "01" Then
                lblAktif.Visible = False
            Else
                lblAktif.Visible = True
            End If

        End If

        If IsDate(Dt(4).Value) Then
            MtmtGol = Dt(4).Value
        Else
            MtmtGol = Nothing
        End If

        ' cb3 is Cb(3), bound to nm_gol, and its ValueMember is kd_gol, so SelectedValue gives the
        ' code of the matching item. "0" stands for no selection.
        If cb3.Text <> "" Then
            MGol = cb3.SelectedValue
        Else
            MGol = "0"
        End If
        ' tx16 is bound to pns_penddk. Its kd_tktdik is looked up in penddk, and xtkDik becomes
        ' "0" when the box is empty or no row matches.
        If tx16.Text <> "" Then
            Dim rTK As New DataTable
            SetTabelPG(rTK, "SELECT kd_tktdik FROM penddk WHERE kd_penddk = '" & Replace(tx16.Text, "'", "''") & "'")
            If rTK.Rows.Count Then
                xtkDik = rTK.Rows(0).Item(0).ToString
            Else
                xtkDik = "0"
            End If
        Else
            xtkDik = "0"
        End If

        ' Combines the years in tx(27) (pns_thnker) and the months in tx(28) (pns_blnker) into
        ' months. If Desimal yields 5 and 3, Mmk is 5*12+3 = 63.
        If tx(27).Text <> "" Then
            Mmk = (Desimal(tx(27).Text) * 12) + Desimal(tx(28).Text)
        Else
            Mmk = 0
        End If
        ' Locks the inputs after loading. KunciM(True) disables the date pickers, the combos and
        ' the btSpeg buttons.
        KunciTxt(tx, True)
        setBtnRw(btPer, True)
        KunciM(True)
    End Sub

    ''' <summary>
    ''' Builds the control arrays whose sizes bound the loops elsewhere: 51 text boxes, 10 combos, 8
    ''' date pickers, 5 btPer and 7 btSpeg buttons. It then fills the lookup combos with code a as
    ''' ValueMember and name b as DisplayMember.
    ''' </summary>
    Private Sub SetArrayPersonal()
        tx = {tx00, tx01, tx02, tx03, tx04, tx05, tx06, tx07, tx08, tx09, tx10, tx11, tx12, tx13, tx14, tx15, tx16, tx17, tx18, tx19, tx20, tx21, tx22, tx23, tx24, tx25, tx26, tx27, tx28, tx29, tx30, tx31, tx32, tx33, tx34, tx35, tx36, tx37, tx38, tx39, tx40, tx41, tx42, tx43, tx44, tx45, tx46, tx47, tx48, tx49, tx50}
        Cb = {cb0, cb1, cb2, cb3, cb4, cb5, cb6, cb7, cb8, cb9}
        Dt = {dt00, dt01, dt02, dt03, dt04, dt05, dt06, dt07}
        btPer = {btPer0, btPer1, btPer2, btPer3, btPer4}
        btSpeg = {btnSpeg0, btnSpeg1, btnSpeg2, btnSpeg3, btnSpeg4, btnSpeg5, btnSpeg6}

        tRefGol = New System.Data.DataTable
        ' tRefGol stays in a field because the tx11 and cb3 handlers search it with FindValue.
        ' They pass column 1 (nm_gol) and column 2 (nm_pkt).
        SetTabelPG(tRefGol, "SELECT kd_gol AS a,nm_gol as b,nm_pkt as c FROM golru ORDER BY kd_gol")
        If tRefGol.Rows.Count Then
            With cb8
                .DataSource = tRefGol
                .ValueMember = "a"
                .DisplayMember = "b"
            End With
        End If

        Dim tRef5 As New System.Data.DataTable
        ' cb3 gets its own table because two combos on one data source share the form's currency
        ' position. Selecting in cb8 would otherwise move cb3 too.
        SetTabelPG(tRef5, "SELECT kd_gol AS a,nm_gol as b FROM golru ORDER BY kd_gol")
        If tRef5.Rows.Count Then
            With cb3
                .DataSource = tRef5
                .ValueMember = "a"
                .DisplayMember = "b"
            End With
        End If

        ' tKedhuk is kept as a field for the tx09 handler's lookup.
        tKedhuk = New System.Data.DataTable
        SetTabelPG(tKedhuk, "SELECT ked_kedkod AS a,ked_kednam as b FROM kedhuk ORDER BY ked_kedkod")
        If tKedhuk.Rows.Count Then
            With cb0
                .DataSource = tKedhuk
                .ValueMember = "a"
                .DisplayMember = "b"
            End With
        End If
        ' Setting the local variable to Nothing leaves cb3's DataSource holding the table, so the
        ' list stays filled.
        tRef5 = Nothing

        Dim tRef As New System.Data.DataTable
        SetTabelPG(tRef, "SELECT kd_tkdik AS a,nm_tkdik as b FROM tingkatdik ORDER BY kd_tkdik")
        If tRef.Rows.Count Then
            With cb1
                .DataSource = tRef
                .ValueMember = "a"
                .DisplayMember = "b"
            End With
        End If
        tRef = Nothing

        Dim tRef1 As New System.Data.DataTable
        SetTabelPG(tRef1, "SELECT ech_echcod AS a,ech_echnam as b FROM eselon ORDER BY ech_echcod")
        If tRef1.Rows.Count Then
            With cb2
                .DataSource = tRef1
                .ValueMember = "a"
                .DisplayMember = "b"
            End With
        End If
        tRef1 = Nothing

        Dim tRef2 As New System.Data.DataTable
        SetTabelPG(tRef2, "SELECT kd_agama AS a,nm_agama as b FROM agama ORDER BY kd_agama")
        If tRef2.Rows.Count Then
            With cb4
                .DataSource = tRef2
                .ValueMember = "a"
                .DisplayMember = "b"
            End With
        End If
        tRef2 = Nothing

    End Sub

    ''' <summary>
    ''' Empties every input for a new entry. Bindings are removed first so the blank values are not
    ''' written back to sPeg. Unlike LoadPer, it clears all ten combos.
    ''' </summary>
    Private Sub KosongM()
        For i As Integer = 0 To 50
            tx(i).DataBindings.Clear()
            tx(i).Text = ""
            If i < 8 Then
                Dt(i).DataBindings.Clear()
                ' DateValue(Now) is today without the time part, the same day the bindings show
                ' for null dates.
                Dt(i).Value = DateValue(Now)
            End If
            If i < 10 Then
                Cb(i).DataBindings.Clear()
                ' The old selection goes too, or picking the item it held would not show.
                Cb(i).SelectedIndex = -1
                Cb(i).Text = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' True disables and False enables the date pickers, all ten combos and the seven btSpeg
    ''' buttons. The 8 and 7 guards keep the shared 0 to 9 loop inside the smaller arrays. btPer is
    ''' not touched here.
    ''' </summary>
    Private Sub KunciM(ByRef kunci As Boolean)
        For i As Integer = 0 To 9
            If i < 8 Then Dt(i).Enabled = Not kunci
            Cb(i).Enabled = Not kunci
            If i < 7 Then btSpeg(i).Enabled = Not kunci

        Next
    End Sub

    ''' <summary>
    ''' Maps the status code in tx08 (alias i) to the cb6 text; unknown codes blank the combo. This
    ''' and the cb6 handler write into each other, but the loop stops because setting Text to the
    ''' value it already has raises no TextChanged.
    ''' </summary>
    Private Sub txt08_TextChanged(sender As Object, e As EventArgs) Handles tx08.TextChanged
        If tx08.Text = "1" Then
            cb6.Text = "CPNS"
        ElseIf tx08.Text = "2" Then
            cb6.Text = "PNS"
        ElseIf tx08.Text = "3" Then
            cb6.Text = "PPPK"
        Else
            cb6.Text = ""
        End If
    End Sub

    Private Sub cb00_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb6.SelectedIndexChanged
        If cb6.Text = "CPNS" Then
            tx08.Text = "1"
        ElseIf cb6.Text = "PNS" Then
            tx08.Text = "2"
        ElseIf cb6.Text = "PPPK" Then
            tx08.Text = "3"
        Else
            tx08.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Any code other than "1" or "2", including an empty box, shows "Fungsional Umum".
    ''' </summary>
    Private Sub tx24_TextChanged(sender As Object, e As EventArgs) Handles tx24.TextChanged
        If tx24.Text = "1" Then
            cb7.Text = "Struktural"
        ElseIf tx24.Text = "2" Then
            cb7.Text = "Fungsional Tertentu"
        Else
            cb7.Text = "Fungsional Umum"
        End If
    End Sub

    ''' <summary>
    ''' The fallback branch also catches empty text, so it writes "3". Choosing either "Fungsional"
    ''' entry also sets the cb2 text to "JFT" or "JFU".
    ''' </summary>
    Private Sub cb7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb7.SelectedIndexChanged
        If cb7.Text = "Struktural" Then
            tx24.Text = "1"
        ElseIf cb7.Text = "Fungsional Tertentu" Then
            tx24.Text = "2"
            cb2.Text = "JFT"
        Else
            tx24.Text = "3"
            cb2.Text = "JFU"
        End If
    End Sub

    ''' <summary>
    ''' "1" shows "Kawin", "0" shows "Tidak Kawin", and anything else, empty included, shows
    ''' "Janda/Duda".
    ''' </summary>
    Private Sub tx40_TextChanged(sender As Object, e As EventArgs) Handles tx30.TextChanged
        If tx30.Text = "1" Then
            cb9.Text = "Kawin"
        ElseIf tx30.Text = "0" Then
            cb9.Text = "Tidak Kawin"
        Else
            cb9.Text = "Janda/Duda"
        End If
    End Sub

    ''' <summary>
    ''' Any text other than the first two entries, empty included, writes "2".
    ''' </summary>
    Private Sub cb9_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb9.SelectedIndexChanged
        If cb9.Text = "Kawin" Then
            tx30.Text = "1"
        ElseIf cb9.Text = "Tidak Kawin" Then
            tx30.Text = "0"
        Else
            tx30.Text = "2"
        End If
    End Sub

    ''' <summary>
    ''' The lookup waits for a two-character code, so a one-character partial entry leaves cb8
    ''' unchanged. The name comes from column 1 of the tRefGol row whose a equals the code.
    ''' </summary>
    Private Sub tx11_TextChanged(sender As Object, e As EventArgs) Handles tx11.TextChanged
        If Len(tx11.Text) = 2 Then
            cb8.Text = FindValue(tRefGol, "a = '" & tx11.Text & "'", 1)
        End If
    End Sub

    ''' <summary>
    ''' The code is copied back into tx11 only while btPer(0) is disabled and cb8 has text. A blank
    ''' cb3 takes cb8's text as a default.
    ''' </summary>
    Private Sub cb8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb8.SelectedIndexChanged
        If (btPer(0).Enabled = False) AndAlso (btPer(0).Enabled = False And cb8.Text <> "") Then
            tx11.Text = cb8.SelectedValue
        End If
        If cb3.Text = "" Then cb3.Text = cb8.Text
    End Sub

    ''' <summary>
    ''' Fills tx26 (bound to nm_pkt) with column 2 of the tRefGol row for the selected kd_gol. This
    ''' happens only while btPer(0) is disabled.
    ''' </summary>
    Private Sub cb3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb3.SelectedIndexChanged
        If (btPer(0).Enabled = False And cb3.Text <> "") Then
            tx26.Text = FindValue(tRefGol, "a = '" & cb3.SelectedValue & "'", 2)
        End If
    End Sub

    ''' <summary>
    ''' Same gate as cb8: the selected kedhuk code goes into tx09 only while btPer(0) is disabled.
    ''' </summary>
    Private Sub cb0_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb0.SelectedIndexChanged
        If btPer(0).Enabled = False And cb0.Text <> "" Then
            tx09.Text = cb0.SelectedValue
        End If

    End Sub

    ''' <summary>
    ''' A two-character code in tx09 selects its name in cb0 through tKedhuk column 1.
    ''' </summary>
    Private Sub tx09_TextChanged(sender As Object, e As EventArgs) Handles tx09.TextChanged
        If Len(tx09.Text) = 2 Then
            cb0.Text = FindValue(tKedhuk, "a = '" & tx09.Text & "'", 1)
        End If
    End Sub

    ''' <summary>
    ''' The btnSpeg handlers leave Jendela "personal" and a Cari code in the shared fields, show
    ''' frmBantu, then hide this form.
    ''' </summary>
    Private Sub btnSpeg1_Click(sender As Object, e As EventArgs) Handles btnSpeg1.Click
        Cari = "08"
        Jendela = "personal"
        frmBantu.Show()
        Me.Visible = False
    End Sub

    Private Sub btnSpeg0_Click(sender As Object, e As EventArgs) Handles btnSpeg0.Click
        Cari = "06"
        Jendela = "personal"
        frmBantu.Show()
        Me.Visible = False
    End Sub

    Private Sub btnSpeg2_Click(sender As Object, e As EventArgs) Handles btnSpeg2.Click
        Cari = "07"
        Jendela = "personal"
        frmBantu.Show()
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' A search here needs both tx20 and cb7 filled. On a blank tx20, focus goes to tx19, the code
    ''' box. CariJab carries the job type code from tx24 and the code in tx19 to frmBantu.
    ''' </summary>
    Private Sub btnSpeg4_Click(sender As Object, e As EventArgs) Handles btnSpeg4.Click
        If tx20.Text = "" Then
            MsgBox("Tentukan Unit Kerja Terlebihdahulu!!!", MsgBoxStyle.Information)
            tx19.Focus()
            Exit Sub
        ElseIf cb7.Text = "" Then
            MsgBox("Tentukan Jenis Jabatan Terlebihdahulu!!!", MsgBoxStyle.Information)
            cb7.Focus()
            Exit Sub
        End If
        Cari = "10"
        CariJab(0) = tx24.Text
        CariJab(1) = tx19.Text
        Jendela = "personal"
        frmBantu.Show()
        Me.Visible = False
    End Sub

    Private Sub btnSpeg5_Click(sender As Object, e As EventArgs) Handles btnSpeg5.Click
        Cari = "05"
        Jendela = "personal"
        frmBantu.Show()
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' Compares the first four characters of tx25 without regard to case. "guru kelas" passes, and
    ''' text shorter than four characters is compared whole, so it fails.
    ''' </summary>
    Private Sub btnSpeg6_Click(sender As Object, e As EventArgs) Handles btnSpeg6.Click
        If Mid(tx25.Text, 1, 4).ToUpper = "GURU" Then
            Cari = "04"
            Jendela = "personal"
            frmBantu.Show()
            Me.Visible = False
        Else
            MsgBox("Jabatan Bukan Guru!!!", MsgBoxStyle.Information)
        End If
    End Sub

End Class
