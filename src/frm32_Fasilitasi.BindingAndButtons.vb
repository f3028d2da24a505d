' Drives a form that shows one table of usulan (card and award proposal) records in a grid and a
' set of bound detail boxes through the binding source Bsf, and moves records between status codes
' by running SQL against mts_kartu and related tables. On load the year and both filter combo
' boxes are set before the data is loaded, and the grid columns are set up only after the grid has
' columns generated from tLayanan. The jenis combo filters column f and the status combo filters
' column h, with "Semua" meaning no condition on that column. Each action button checks the status
' code shown in TxStat, asks for confirmation, writes through Eksekusi, then reloads the year's
' data and rebuilds the same filter.
Imports System.Data
Imports System.Data.Odbc
Imports MySql.Data.MySqlClient

Partial Public Class frm32_Fasilitasi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Escapes a value for use inside a single-quoted SQL literal with MySqlHelper.EscapeString,
    ''' turning Nothing into an empty string first so the escape call always receives a string.
    ''' </summary>
    Private Function SqlText(ByVal s As String) As String
        Return MySqlHelper.EscapeString(If(s, ""))
    End Function
#Region " SetBinding "
    ''' <summary>
    ''' Clears every binding first because adding a second Text binding to a control that is already
    ''' bound throws, so the method can be called again without that error. With Nyambung False the
    ''' controls end up unbound and the grid empty.
    ''' </summary>
    Private Sub setBinding(ByVal Nyambung As Boolean)
        t0.DataBindings.Clear()
        t1.DataBindings.Clear()
        t2.DataBindings.Clear()
        t3.DataBindings.Clear()
        TxStat.DataBindings.Clear()
        txtJenis.DataBindings.Clear()
        tU1.DataBindings.Clear()
        tU2.DataBindings.Clear()
        tU3.DataBindings.Clear()
        tU4.DataBindings.Clear()
        dtU1.DataBindings.Clear()
        dtU2.DataBindings.Clear()

        ' Both data sources are detached before the new ones are attached, so the grid regenerates
        ' its columns from tLayanan when it is bound again.
        Bsf.DataSource = Nothing
        myGrd.DataSource = Nothing

        If Nyambung = True Then
            Bsf.DataSource = tLayanan
            myGrd.DataSource = Bsf

            'Binding Usul
            t0.DataBindings.Add(New Binding("Text", Bsf, "a", True))
            ' The True argument turns on formatting, so values that are not text, such as dates,
            ' are converted for display instead of failing the binding.
            t1.DataBindings.Add(New Binding("Text", Bsf, "c", True))
            t3.DataBindings.Add(New Binding("Text", Bsf, "b", True))
            t2.DataBindings.Add(New Binding("Text", Bsf, "d", True))
            TxStat.DataBindings.Add(New Binding("Text", Bsf, "g", True))
            txtJenis.DataBindings.Add(New Binding("Text", Bsf, "f", True))
            tU1.DataBindings.Add(New Binding("Text", Bsf, "i", True))
            tU2.DataBindings.Add(New Binding("Text", Bsf, "l", True))
            tU3.DataBindings.Add(New Binding("Text", Bsf, "n", True))
            tU4.DataBindings.Add(New Binding("Text", Bsf, "k", True))
            dtU1.DataBindings.Add(New Binding("Text", Bsf, "j", True))
            dtU2.DataBindings.Add(New Binding("Text", Bsf, "m", True))

            ' MyHeader addresses columns by index and needs the columns the grid has just
            ' generated from the table, so it must run after the DataSource is assigned.
            MyHeader()
        End If

    End Sub
#End Region

#Region " MyHeader "
    Private Sub MyHeader()
        ' The check box column is unbound; ticks live only in the grid and are read back by
        ' btnU1_Click through the name "chk".
        Dim chk As New DataGridViewCheckBoxColumn()

        With myGrd
            .Columns.Add(chk) : chk.Width = 50 : chk.HeaderText = "Pilih" : chk.Name = "chk"
            ' Column 0 stays hidden because btnU1_Click reads it as the kar_id of each ticked row.
            .Columns(0).Visible = False

            .Columns(1).HeaderText = "NIP" : .Columns(1).Width = 120
            .Columns(2).HeaderText = "NAMA" : .Columns(2).Width = 190 : .Columns(2).DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns(3).HeaderText = "UNIT KERJA" : .Columns(3).Width = 280 : .Columns(3).DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns(4).Visible = False
            .Columns(5).HeaderText = "JENIS USULAN" : .Columns(5).Width = 120
            .Columns(6).Visible = False
            .Columns(7).HeaderText = "STATUS USULAN" : .Columns(7).Width = 155
            .Columns(8).HeaderText = "NO KIRIM" : .Columns(8).Width = 100
            .Columns(9).HeaderText = "TGL KIRIM" : .Columns(9).Width = 80
            .Columns(10).Visible = False
            .Columns(11).HeaderText = "NO KARTU" : .Columns(11).Width = 100
            .Columns(12).Visible = False
            .Columns(13).Visible = False
            .Columns(14).HeaderText = "TGL AMBIL" : .Columns(14).Width = 80
            .Columns(15).HeaderText = "NIP PENGAMBIL" : .Columns(15).Width = 120
            .Columns(16).Visible = False
            .Columns(17).Visible = False
            .Columns(18).Visible = False
            .Columns(19).Visible = False
            .Columns(20).Visible = False
            .Columns(21).Visible = False
            .Columns(22).Visible = False
            .Columns(23).Visible = False
            .Columns(24).Visible = False
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            .ColumnHeadersDefaultCellStyle.ForeColor = Color.Gold
            .ColumnHeadersDefaultCellStyle.BackColor = Color.DarkRed
            .RowHeadersDefaultCellStyle.BackColor = Color.DarkOrange

            ' Only indexes 0 to 24 are locked; the check box column appended above comes after the
            ' bound columns and stays editable so rows can be ticked.
            For n As Integer = 0 To 24
                .Columns(n).ReadOnly = True
            Next
            GridColor()
        End With
    End Sub
#End Region

#Region " MyEvents "
    ''' <summary>
    ''' Choosing "Usul Satyalancana" reveals the extra fields that the Satyalancana branch of
    ''' btnU3_Click writes to kar_instansi and rwharga. Any other choice hides them.
    ''' </summary>
    Private Sub cB0_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cB0.SelectedIndexChanged
        If Not Bsf Is Nothing Then
            If cB0.Text = "Usul Satyalancana" Then
                lSatya0.Visible = True
                lSatya1.Visible = True
                tU3.Visible = True
                tU4.Visible = True
                tU5.Visible = True
            Else
                lSatya0.Visible = False
                lSatya1.Visible = False
                tU3.Visible = False
                tU4.Visible = False
                tU5.Visible = False
            End If
            ' Filters compare displayed text, not the combo's value: with the jenis combo on "Usul
            ' Karpeg" and the status combo on "Semua", the filter becomes f = 'Usul Karpeg'.
            If cBu.Text = "Semua" Then
                Bsf.Filter = "f = '" & cB0.Text & "'"
            Else
                Bsf.Filter = "f = '" & cB0.Text & "' AND h = '" & cBu.Text & "'"
            End If
            myGrd.DataSource = Bsf : GridColor()
        End If
    End Sub

    Private Sub btnU3_Click(sender As Object, e As EventArgs) Handles btnU3.Click
        ' Only a record whose status code is "3" can get its card number; the writes set kar_stat
        ' to 5, so a second click on the same record falls through to the message.
        If TxStat.Text = "3" Then
            If MsgBox("Anda akan mengisi a/n " & t1.Text & " dengan nomor: " & tU2.Text, vbQuestion + vbYesNo, "KONFIRMASI PERUBAHAN USULAN") = vbYes Then

                Select Case txtJenis.Text
                    ' The Karis and Karsu branches run identical statements: the number in tU2
                    ' goes to mts_kartu for the record in t0 and to si_karis in istri for the
                    ' employee number in t3.
                    Case "Usul Karis" : Eksekusi("UPDATE mts_kartu SET kar_nokar = '" & SqlText(tU2.Text) & "', kar_stat = 5, kar_updtby = '" & Pengguna(1) & "', kar_updtdt = '" & Format(Now(), "yyyy-MM-dd") & "'  WHERE kar_id = '" & SqlText(t0.Text) & "'") : Eksekusi("UPDATE istri SET si_karis = '" & SqlText(tU2.Text) & "', si_updtby = '" & Pengguna(1) & "', si_updtdt = '" & Format(Now(), "yyyy-MM-dd") & "'  WHERE si_pnsnip = '" & SqlText(t3.Text) & "'")
                    Case "Usul Karsu" : Eksekusi("UPDATE mts_kartu SET kar_nokar = '" & SqlText(tU2.Text) & "', kar_stat = 5, kar_updtby = '" & Pengguna(1) & "', kar_updtdt = '" & Format(Now(), "yyyy-MM-dd") & "'  WHERE kar_id = '" & SqlText(t0.Text) & "'") : Eksekusi("UPDATE istri SET si_karis = '" & SqlText(tU2.Text) & "', si_updtby = '" & Pengguna(1) & "', si_updtdt = '" & Format(Now(), "yyyy-MM-dd") & "'  WHERE si_pnsnip = '" & SqlText(t3.Text) & "'")
                    ' Karpeg and Taspen differ only in the dbpns column that receives the number,
                    ' pns_karpeg or pns_taspen.
                    Case "Usul Karpeg" : Eksekusi("UPDATE mts_kartu SET kar_nokar = '" & SqlText(tU2.Text) & "', kar_stat = 5, kar_updtby = '" & Pengguna(1) & "', kar_updtdt = '" & Format(Now(), "yyyy-MM-dd") & "'  WHERE kar_id = '" & SqlText(t0.Text) & "'") : Eksekusi("UPDATE dbpns SET pns_karpeg = '" & SqlText(tU2.Text) & "', pns_updtby = '" & Pengguna(1) & "', pns_updtdt = '" & Format(Now(), "yyyy-MM-dd") & "'  WHERE pns_pnsnip = '" & SqlText(t3.Text) & "'")
                    Case "Usul Taspen" : Eksekusi("UPDATE mts_kartu SET kar_nokar = '" & SqlText(tU2.Text) & "', kar_stat = 5, kar_updtby = '" & Pengguna(1) & "', kar_updtdt = '" & Format(Now(), "yyyy-MM-dd") & "'  WHERE kar_id = '" & SqlText(t0.Text) & "'") : Eksekusi("UPDATE dbpns SET pns_taspen = '" & SqlText(tU2.Text) & "', pns_updtby = '" & Pengguna(1) & "', pns_updtdt = '" & Format(Now(), "yyyy-MM-dd") & "'  WHERE pns_pnsnip = '" & SqlText(t3.Text) & "'")
                    Case "Usul Satyalancana"
                        ' Besides the number and status, the award date from dtU2 and the issuing
                        ' body from tU3 are stored on the mts_kartu row.
                        Eksekusi("UPDATE mts_kartu SET kar_nokar = '" & SqlText(tU2.Text) & "', kar_stat = 5, kar_tgl = '" & Format(dtU2.Value, "yyyy-MM-dd") & "', kar_instansi = '" & SqlText(tU3.Text) & "', kar_updtby = '" & Pengguna(1) & "', kar_updtdt = '" & Format(Now(), "yyyy-MM-dd") & "'  WHERE kar_id = '" & SqlText(t0.Text) & "'")
                        ' The new har_id comes from IncrId given the rwharga ids sorted highest
                        ' first; the insert then records the award year taken from dtU2, so a date
                        ' of 2023-08-17 stores har_tahun 2023.
                        Dim xID As Long = IncrId("SELECT har_id,har_jnshar FROM rwharga ORDER BY har_id DESC")
                        Eksekusi("INSERT INTO rwharga (har_id,har_pnsnip,har_jnshar,har_tahun,har_instan,har_nosk,har_tglsk,har_creaby,har_creadt) VALUES (" & xID & ",'" & SqlText(t3.Text) & "','" & SqlText(tU4.Text) & "','" & Year(dtU2.Value) & "','" & SqlText(tU3.Text) & "','" & SqlText(tU2.Text) & "','" & Format(dtU2.Value, "yyyy-MM-dd") & "','" & Pengguna(1) & "','" & Format(Now(), "yyyy-MM-dd") & "')")
                End Select

                ' A jenis text that matches no Case runs no SQL but still reloads. After the
                ' reload the filter is rebuilt, with "Semua" dropping that column: jenis "Semua"
                ' and status X give h = 'X'.
                LoadData(cbTH.Text)
                If cB0.Text = "Semua" Then
                    If cBu.Text = "Semua" Then
                        Bsf.Filter = ""
                    Else
                        Bsf.Filter = "h = '" & cBu.Text & "'"
                    End If
                Else
                    If cBu.Text = "Semua" Then
                        Bsf.Filter = "f = '" & cB0.Text & "'"
                    Else
                        Bsf.Filter = "f = '" & cB0.Text & "' AND h = '" & cBu.Text & "'"
                    End If
                End If
                ' The grid is rebound to Bsf and GridColor is run again after the reload and new
                ' filter.
                myGrd.DataSource = Bsf
                GridColor()

            End If
        Else
            MsgBox("Maaf data sudah diproses!", vbExclamation, "OPERASI GAGAL")
        End If
    End Sub

    Private Sub frm32_Fasilitasi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The year goes in before LoadData because LoadData receives cbTH.Text as its argument.
        cbTH.Text = Year(Now())
        setCombo()
        ' Both combos are set to "Semua" only after setCombo has filled their lists.
        cB0.Text = "Semua" : cBu.Text = "Semua"
        LoadData(cbTH.Text)
        lblCuti.Text = "Jumlah data dalam tabel : " & myGrd.RowCount
        ' Starts with both action panels collapsed.
        AturLayanan(0)
    End Sub

    Sub setCombo()
        ' Both lookups return columns a and b; a is the value member, but the filters and checks
        ' elsewhere use the displayed b text.
        SetTabelPG(tStat, "SELECT stat_id AS a,stat_nam as b FROM mts_stat ORDER BY stat_id") : cBu.DataSource = tStat : cBu.ValueMember = "a" : cBu.DisplayMember = "b"
        SetTabelPG(tJen, "SELECT refusul_id as a,refusul_name as b FROM mts_refusul WHERE refusul_kel = '3' ORDER BY refusul_id") : cB0.DataSource = tJen : cB0.ValueMember = "a" : cB0.DisplayMember = "b"
    End Sub

    ''' <summary>
    ''' With the jenis combo on "Semua" only the status column h is filtered, so choosing status X
    ''' gives h = 'X'.
    ''' </summary>
    Private Sub cBu_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cBu.SelectedIndexChanged
        If Not Bsf Is Nothing Then
            If cB0.Text = "Semua" Then
                Bsf.Filter = "h = '" & cBu.Text & "'"
            Else
                Bsf.Filter = "f = '" & cB0.Text & "' AND h = '" & cBu.Text & "'"
            End If

            myGrd.DataSource = Bsf : GridColor()
        End If
    End Sub

    ''' <summary>
    ''' Returns both combos to "Semua" and reloads the selected year, then recounts the grid rows.
    ''' </summary>
    Private Sub btnU0_Click(sender As Object, e As EventArgs) Handles btnU0.Click
        cBu.Text = "Semua"
        cB0.Text = "Semua"
        LoadData(cbTH.Text)
        lblCuti.Text = "Jumlah data dalam tabel : " & myGrd.RowCount
    End Sub

    Private Sub btnU5_Click(sender As Object, e As EventArgs) Handles btnU5.Click
        ' Status code "4" toggles back: a record already at 4 is reset to 2, and any other record
        ' can be marked as 4 after confirmation.
        If TxStat.Text = "4" Then
            'Directif TMS
            If MsgBox("Apakah anda akan menset ulang data ini ?", vbQuestion + vbYesNo, "RESET?") = vbYes Then
                Eksekusi("UPDATE mts_kartu SET kar_stat = 2, kar_updtby = '" & Pengguna(1) & "', kar_updtdt = '" & Format(Now(), "yyyy-MM-dd") & "'  WHERE kar_id = '" & SqlText(t0.Text) & "'")
            End If
        Else
            'Apakah TMS?
            If MsgBox("Apakah data ini tidak memenuhi syarat ?", vbQuestion + vbYesNo, "TMS?") = vbYes Then
                Eksekusi("UPDATE mts_kartu SET kar_stat = 4, kar_updtby = '" & Pengguna(1) & "', kar_updtdt = '" & Format(Now(), "yyyy-MM-dd") & "'  WHERE kar_id = '" & SqlText(t0.Text) & "'")
            End If
        End If
        ' Both combo texts are blanked before the reload, even when the user answers No and
        ' nothing was written.
        cB0.Text = "" : cBu.Text = ""

        ' The nested checks rebuild the filter from whatever text the two combo boxes hold after
        ' the reload.
        LoadData(cbTH.Text)
        If cB0.Text = "Semua" Then
            If cBu.Text = "Semua" Then
                Bsf.Filter = ""
            Else
                Bsf.Filter = "h = '" & cBu.Text & "'"
            End If
        Else
            If cBu.Text = "Semua" Then
                Bsf.Filter = "f = '" & cB0.Text & "'"
            Else
                Bsf.Filter = "f = '" & cB0.Text & "' AND h = '" & cBu.Text & "'"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mode 0 collapses both panels to height 10; mode 1 opens pUsul to 130 and mode 2 opens pAmbil
    ''' to 130, each highlighting its own label and resetting the other.
    ''' </summary>
    Private Sub AturLayanan(ByVal xL As Integer)
        Select Case xL
            Case 0
                L1.BackColor = Color.WhiteSmoke : L1.ForeColor = Color.Black
                L2.BackColor = Color.WhiteSmoke : L2.ForeColor = Color.Black

                pUsul.Visible = False : pAmbil.Visible = False
                pUsul.Height = 10 : pAmbil.Height = 10

            Case 1
                L1.BackColor = Color.FromArgb(22, 174, 136) : L1.ForeColor = Color.Black
                L2.BackColor = Color.WhiteSmoke : L2.ForeColor = Color.Black

                pUsul.Visible = True : pAmbil.Visible = False
                pUsul.Height = 130 : pAmbil.Height = 10
            Case 2
                L1.BackColor = Color.WhiteSmoke : L1.ForeColor = Color.Black
                L2.BackColor = Color.FromArgb(252, 102, 104) : L2.ForeColor = Color.Black

                pUsul.Visible = False : pAmbil.Visible = True
                pUsul.Height = 10 : pAmbil.Height = 130
        End Select
    End Sub

    Private Sub L1_Click(sender As Object, e As EventArgs) Handles L1.Click
        ' The label's back colour serves as its open state: if it already has the highlight colour
        ' set by mode 1 the click closes both panels, otherwise it opens pUsul.
        If L1.BackColor = Color.FromArgb(22, 174, 136) Then
            AturLayanan(0)
        Else
            AturLayanan(1)
        End If
    End Sub

    Private Sub L2_Click(sender As Object, e As EventArgs) Handles L2.Click
        ' Same toggle for L2 against the colour set by mode 2, opening or closing pAmbil.
        If L2.BackColor = Color.FromArgb(252, 102, 104) Then
            AturLayanan(0)
        Else
            AturLayanan(2)
        End If
    End Sub

    Private Sub L1_MouseEnter(sender As Object, e As EventArgs) Handles L1.MouseEnter
        ' Enter and leave each flip the text between black and white, so a matching pair of events
        ' returns it to its starting colour.
        If L1.ForeColor = Color.Black Then
            L1.ForeColor = Color.White
        Else
            L1.ForeColor = Color.Black
        End If
    End Sub

    Private Sub L1_MouseLeave(sender As Object, e As EventArgs) Handles L1.MouseLeave
        If L1.ForeColor = Color.Black Then
            L1.ForeColor = Color.White
        Else
            L1.ForeColor = Color.Black
        End If
    End Sub

    Private Sub L2_MouseEnter(sender As Object, e As EventArgs) Handles L2.MouseEnter
        If L2.ForeColor = Color.Black Then
            L2.ForeColor = Color.White
        Else
            L2.ForeColor = Color.Black
        End If
    End Sub

    Private Sub L2_MouseLeave(sender As Object, e As EventArgs) Handles L2.MouseLeave
        If L2.ForeColor = Color.Black Then
            L2.ForeColor = Color.White
        Else
            L2.ForeColor = Color.Black
        End If
    End Sub

    Private Sub btn0_Click(sender As Object, e As EventArgs)
        If cBu.SelectedValue <> "" And cB0.SelectedValue <> "" Then
            If tLayanan.Rows.Count = 0 Then MsgBox("Data tidak ada!", MsgBoxStyle.Information) : Exit Sub
            tLayanan.Select("e = '" & cB0.SelectedValue & "'")
            setBinding(True)
            MyHeader()
        Else
            MsgBox("Pilih jenis dan status", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' The update is refused when no jenis is chosen or the number is blank, and it runs only when
    ''' the current row's status code is 2 or 3.
    ''' </summary>
    Private Sub btnU1_Click(sender As Object, e As EventArgs) Handles btnU1.Click
        If cB0.Text = "Semua" Then
            MsgBox("Silahkan pilih jenis layanan terlebih dahulu!", vbInformation, "")
        ElseIf tU1.Text = "" Then
            MsgBox("No usulan tidak boleh kosong!!!", vbInformation, "NO USULAN?")
        ElseIf TxStat.Text = "2" Or TxStat.Text = "3" Then
            If MsgBox("Anda akan merubah semua " & cB0.Text & " dengan no usul: " & tU1.Text, vbQuestion + vbYesNo, "KONFIRMASI PERUBAHAN USULAN") = vbYes Then
                ' ExpSurat runs once before any row is updated.
                ExpSurat()
                Dim rwn As Integer = myGrd.RowCount
                ' n runs from 1 to the row count and each access uses n - 1, so every grid row
                ' from index 0 to the last is visited. Only ticked rows are written; column 0 is
                ' converted with Int to form the unquoted kar_id.
                For n As Integer = 1 To rwn
                    If myGrd.Item("chk", n - 1).Value = True Then
                        ' Each ticked row receives the number from tU1 and the date from dtU1 and
                        ' moves to status 3, which keeps it eligible for btnU3_Click.
                        Eksekusi("UPDATE mts_kartu SET kar_nopros = '" & SqlText(tU1.Text) & "', kar_tglpros = '" & Format(dtU1.Value, "yyyy-MM-dd") & "', kar_stat = 3, kar_updtby = '" & Pengguna(1) & "', kar_updtdt = '" & Format(Now(), "yyyy-MM-dd") & "'  WHERE kar_id = " & Int(myGrd.Item(0, n - 1).Value))

                    End If
                Next
            End If
            ' The reload and filter rebuild run even when the confirmation is declined.
            LoadData(cbTH.Text)
            If cB0.Text = "Semua" Then
                If cBu.Text = "Semua" Then
                    Bsf.Filter = ""
                Else
                    Bsf.Filter = "h = '" & cBu.Text & "'"
                End If
            Else
                If cBu.Text = "Semua" Then
                    Bsf.Filter = "f = '" & cB0.Text & "'"
                Else
                    Bsf.Filter = "f = '" & cB0.Text & "' AND h = '" & cBu.Text & "'"
                End If
            End If
        Else
            MsgBox("Maaf data telah diproses", MsgBoxStyle.Critical, "OPERASI GAGAL")
        End If
    End Sub

    ''' <summary>
    ''' A year change while Bsf exists reloads that year and resets the combos to the first jenis
    ''' entry and the second status entry.
    ''' </summary>
    Private Sub cbTH_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTH.SelectedIndexChanged
        If Not Bsf Is Nothing Then
            LoadData(cbTH.Text)
            cBu.SelectedIndex = 1 : cB0.SelectedIndex = 0
            ' Setting the indexes raises the combos' own handlers, which set filters of their own;
            ' this line runs after them, so its combined filter is the one that stays in effect.
            Bsf.Filter = "f = '" & cB0.Text & "' AND h = '" & cBu.Text & "'"
            lblCuti.Text = "Jumlah data dalam tabel : " & myGrd.RowCount
            AturLayanan(0)
        End If
    End Sub

#End Region

End Class
