' Builds the organization tree from tPetaJab and fills the employee detail and history panels for
' whatever node is selected. CreateTree keys each node by column a, and selecting a node passes
' that key to CariPNS, whose ArrPNS values fill the text boxes and the photo. TampilJabatan,
' Tampildik, TampilLatPim and TampilLat each query one history table for a NIP into a form-level
' DataTable, bind it to a grid, copy one row into a text-box array and then call their SetHead*
' method to format the generated columns. Each grid's CellContentClick handler copies the clicked
' row into the same array. SetTabSKP charts SKP scores for the last five years.
Partial Public Class frm45_Petajab
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps an es code to an index into the ImageList that CreateTree builds, in the order its
    ''' images are added: "21"→0, "22"→1, "31"→2 and so on. x starts at 0, so any code that assigns
    ''' nothing returns 0.
    ''' </summary>
    Private Function FindEsImage(es As String) As Integer
        Dim x As Integer = 0
        Select Case es
            Case "21"
                x = 0
            Case "22"
                x = 1
            Case "31"
                x = 2
            Case "32"
                x = 3
            Case "41"
                x = 4
            Case "42"
                x = 5
            Case "51"
                x = 6
            Case "98"
                x = 7
            Case "99"

        End Select
        Return x
    End Function

    ''' <summary>
    ''' Builds the tree from tPetaJab. Column a is the node key, b its text, c the es code for its
    ''' icon and d the parent's key, which is empty for a root.
    ''' </summary>
    Private Sub CreateTree()
        ' The highest LEVEL bounds the outer loop. Levels are walked upward from 0, so a parent on
        ' a lower level is already in the tree when its children are added.
        Dim maksLevel As Integer = CInt(tPetaJab.Compute("MAX(LEVEL)", ""))
        Dim ImgEs As New ImageList
        ImgEs.ImageSize = New Size(20, 20)
        ' Images are added in the same order as the indexes FindEsImage returns, so reordering
        ' these lines changes which icon each es code shows. Image.FromFile throws if a file is
        ' missing from the asset folder under App_Path.
        ImgEs.Images.Add(Image.FromFile(IO.Path.Combine(App_Path, "asset", "es2a.png")))
        ImgEs.Images.Add(Image.FromFile(IO.Path.Combine(App_Path, "asset", "es2b.png")))
        ImgEs.Images.Add(Image.FromFile(IO.Path.Combine(App_Path, "asset", "es3a.png")))
        ImgEs.Images.Add(Image.FromFile(IO.Path.Combine(App_Path, "asset", "es3b.png")))
        ImgEs.Images.Add(Image.FromFile(IO.Path.Combine(App_Path, "asset", "es4a.png")))
        ImgEs.Images.Add(Image.FromFile(IO.Path.Combine(App_Path, "asset", "es4b.png")))
        ImgEs.Images.Add(Image.FromFile(IO.Path.Combine(App_Path, "asset", "es5.png")))
        TreeView1.ImageList = ImgEs


        For lvl As Integer = 0 To maksLevel Step 1
            ' The filter is built from the level number, for example "LEVEL = 2".
            Dim srcRow As DataRow() = tPetaJab.Select("LEVEL = " & lvl)
            For a As Integer = 0 To srcRow.Count - 1
                Dim n1 As String = srcRow(a).Item("a").ToString
                Dim n2 As String = srcRow(a).Item("b").ToString
                Dim pr As String = srcRow(a).Item("d").ToString
                Dim im As Integer = FindEsImage(srcRow(a).Item("c").ToString)

                ' Rows with an empty d become roots and are added without an image index.
                If pr = "" Then
                    'bikin akar
                    TreeView1.Nodes.Add(n1, n2)
                Else
                    ' Find searches the whole tree by node Name, which is the key taken from
                    ' column a. Only the first match receives the child, and a row whose parent
                    ' key is not found is not added.
                    Dim node As TreeNode() = TreeView1.Nodes.Find(pr, True)
                    If node.Length > 0 Then
                        node(0).Nodes.Add(n1, n2, im)
                    End If
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Runs on every selection: ActiveHystory("0") comes first, then CariPNS with the node key, and
    ''' the boxes below read ArrPNS only after that call.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView1.AfterSelect
        Call ActiveHystory("0")
        Call CariPNS(TreeView1.SelectedNode.Name.ToString)
        txt1.Text = ArrPNS(0)
        txt0.Text = ArrPNS(8)
        txt2.Text = ArrPNS(1)
        txt3.Text = ArrPNS(3)
        ' txt4 joins two values, so ArrPNS(2) "X" and ArrPNS(6) "Y" give "X, TMT. Y".
        txt4.Text = ArrPNS(2) & ", TMT. " & ArrPNS(6)
        txt6.Text = ArrPNS(5)
        txt7.Text = ArrPNS(4)

        ' ArrPNS(8), which is also shown in txt0, is the value passed to SetFoto for the picture
        ' box.
        Call SetFoto(ArrPNS(8), pic)
    End Sub

    ''' <summary>
    ''' Formats grdJab after binding. Its columns follow the order of TampilJabatan's SELECT, so
    ''' jab_jnsjab (column 0) and jab_pnsnip (column 6) are hidden. With no rows, nothing is
    ''' changed.
    ''' </summary>
    Private Sub SetHeadJabatan()
        With grdJab
            If .RowCount = 0 Then

            Else
                .Columns(0).Visible = False
                .Columns(1).Width = 200

                .Columns(3).Width = 120
                .Columns(4).Width = 70
                .Columns(5).Width = 70
                .Columns(6).Visible = False


                ' The unit column takes the grid width less a fixed 520 pixels, so a 900-pixel
                ' grid gives it 380.
                .Columns(2).Width = .Width - 520
                .Columns(1).HeaderText = "NAMA JABATAN"
                .Columns(2).HeaderText = "UNIT KERJA"
                .Columns(3).HeaderText = "NO SK JABATAN"
                .Columns(4).HeaderText = "TMT"
                .Columns(5).HeaderText = "TGL SK"

                Call GridColor(grdJab, Color.FromArgb(51, 204, 204), Color.FromArgb(241, 242, 247), Color.FromArgb(234, 107, 88))
            End If
        End With
    End Sub

    ''' <summary>
    ''' Loads the position history for one NIP into tJabatan, binds it to grdJab and fills tJab(0)
    ''' to tJab(5) from the first row.
    ''' </summary>
    Private Sub TampilJabatan(xNip As String)
        Dim Qjab As String = ""
        ' Single quotes in the NIP are doubled so it stays inside one SQL string literal. The
        ' column order of this SELECT fixes the indexes used by SetHeadJabatan and by both tJab
        ' loops.
        Qjab = "SELECT jab_jnsjab,jab_nmjab,jab_nmunor,jab_noskep,jab_tmtjab,jab_tgskep,jab_pnsnip " &
                "FROM rwjabatan where jab_pnsnip = '" & Replace(xNip, "'", "''") & "' ORDER BY jab_tmtjab DESC"
        tJabatan = New DataTable
        Call SetTabelPG(tJabatan, Qjab)
        ' With no rows the grid is unbound, and the tJab boxes keep whatever they showed before.
        If tJabatan.Rows.Count = 0 Then
            lblJabatan.Text = "Data Anak Tidak ada!"
            grdJab.DataSource = Nothing
        Else
            grdJab.DataSource = tJabatan
            ' Rows are sorted newest TMT first, so the first row is the current position. A DBNull
            ' cell leaves that box's earlier text in place, unlike the click handler, which clears
            ' it.
            For a As Integer = 0 To 5
                If Not IsDBNull(grdJab.Item(a, 0).Value) Then
                    tJab(a).Text = grdJab.Item(a, 0).Value
                End If
            Next
            ' Column 0 holds the position type code. "1", "2" and "3" are replaced by their names,
            ' and any other value stays as stored.
            Select Case tJab(0).Text
                Case "1" : tJab(0).Text = "Struktural"
                Case "2" : tJab(0).Text = "Jabatan Fungsional Tertentu"
                Case "3" : tJab(0).Text = "Jabatan Fungsional Umum"
            End Select
            lblJabatan.Text = "Jumlah Riwayat Jabatan : " & tJabatan.Rows.Count

            ' Runs after binding because SetHeadJabatan indexes the columns that binding
            ' generates.
            Call SetHeadJabatan()
        End If
    End Sub

    ''' <summary>
    ''' Copies the current row into tJab(0) to tJab(5) and clears a box when its cell is DBNull. The
    ''' row comes from CurrentRow, not from e.RowIndex. In column 0, a code other than "1", "2" or
    ''' "3" leaves the box's previous text.
    ''' </summary>
    Private Sub grdJab_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdJab.CellContentClick
        Dim cell As Integer = grdJab.CurrentRow.Index
        For a As Integer = 0 To 5
            If a = 0 Then
                If Not IsDBNull(grdJab.Item(a, cell).Value) Then
                    Select Case grdJab.Item(a, cell).Value
                        Case "1"
                            tJab(a).Text = "Struktural"
                        Case "2"
                            tJab(a).Text = "Jabatan Fungsional Tertentu"
                        Case "3"
                            tJab(a).Text = "Jabatan Fungsional Umum"
                    End Select
                Else
                    tJab(a).Text = ""
                End If
            Else
                If Not IsDBNull(grdJab.Item(a, cell).Value) Then
                    tJab(a).Text = grdJab.Item(a, cell).Value
                Else
                    tJab(a).Text = ""
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Formats grdDik for Tampildik's column order, hiding dik_id, dik_pnsnip and univ_name
    ''' (columns 0, 1 and 11). Wrapped columns plus AllCells row sizing let long school names and
    ''' STTB numbers make a row taller.
    ''' </summary>
    Private Sub SetHeadDik()
        With grdDik
            If .RowCount = 0 Then

            Else
                .Columns(0).Visible = False
                .Columns(1).Visible = False
                .Columns(2).Width = 170
                .Columns(3).Width = 50
                .Columns(4).Width = 150
                .Columns(5).Width = 80
                .Columns(6).Width = 100
                .Columns(7).Width = 70
                .Columns(8).Width = 80
                .Columns(9).Width = 60
                .Columns(10).Width = 60
                .Columns(11).Visible = False

                .Columns(2).HeaderText = "PENDIDIKAN"
                .Columns(2).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .Columns(3).HeaderText = "TING KAT"
                .Columns(4).HeaderText = "NAMA SEKOLAH"
                .Columns(4).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .Columns(5).HeaderText = "KOTA"
                .Columns(6).HeaderText = "NO STTB"
                .Columns(6).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .Columns(7).HeaderText = "TGL"
                .Columns(8).HeaderText = "KEPALA SEKOLAH"
                .Columns(8).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .Columns(9).HeaderText = "GLR DP"
                .Columns(10).HeaderText = "GLR BK"

                .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

                Call GridColor(grdDik, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
            End If
        End With
    End Sub

    ''' <summary>
    ''' Loads the education history for one NIP. The WHERE clause joins rwpendik to penddk,
    ''' tingkatdik and universitas, so a record with no match in any one of them is not returned.
    ''' </summary>
    Private Sub Tampildik(xNIP As String)
        Dim Qdik As String = ""
        Qdik = "SELECT dik_id,dik_pnsnip,nm_penddk,nm_tkdik,dik_nmsek,dik_kotadik," & _
                "dik_nosttb,dik_tglsttb,dik_kepsek,dik_glrdpn,dik_glrblk,univ_name " & _
                "FROM rwpendik,penddk,tingkatdik,universitas " & _
                "Where rwpendik.dik_dikkod = penddk.kd_penddk And rwpendik.dik_tktdik = tingkatdik.kd_tkdik" & _
                " AND rwpendik.dik_univ_id = universitas.univ_id and rwpendik.dik_pnsnip = '" & _
                Replace(xNIP, "'", "''") & "' order by dik_tktdik DESC"
        tPendik = New DataTable
        Call SetTabelPG(tPendik, Qdik)
        ' An empty result shows a message box and unbinds the grid, while the tDik boxes keep
        ' their old text.
        If tPendik.Rows.Count = 0 Then
            MsgBox("Riwayat Pendidikan Tidak ada!", vbCritical, "Kosong")
            grdDik.DataSource = Nothing
        Else
            grdDik.DataSource = tPendik
            ' Rows are ordered by dik_tktdik descending and the last row is read, which is a row
            ' with the lowest dik_tktdik. Columns 2 to 10 map to tDik(0) to tDik(8), so nm_penddk
            ' lands in tDik(0). A DBNull cell leaves its box unchanged.
            For b As Integer = 2 To 10
                If Not IsDBNull(grdDik.Item(b, tPendik.Rows.Count - 1).Value) Then
                    tDik(b - 2).Text = grdDik.Item(b, tPendik.Rows.Count - 1).Value
                End If
            Next

            Call SetHeadDik()
        End If
    End Sub

    ''' <summary>
    ''' Uses the same column mapping as Tampildik, but a DBNull cell clears its box instead of
    ''' leaving it.
    ''' </summary>
    Private Sub grdDik_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdDik.CellContentClick
        Dim cell As Integer = grdDik.CurrentRow.Index
        For b As Integer = 2 To 10
            If Not IsDBNull(grdDik.Item(b, cell).Value) Then
                tDik(b - 2).Text = grdDik.Item(b, cell).Value
            Else
                tDik(b - 2).Text = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Formats DGVLatPim for TampilLatPim's column order, hiding lat_pnsnip (column 0) and lat_id
    ''' (column 10).
    ''' </summary>
    Private Sub SetHeadLatPim()
        With DGVLatPim
            If .RowCount = 0 Then

            Else
                .Columns(0).Visible = False
                .Columns(1).Width = 120
                .Columns(2).Width = 120
                .Columns(3).Width = 100
                .Columns(4).Width = 100
                .Columns(5).Width = 70
                .Columns(6).Width = 70
                .Columns(7).Width = 40
                .Columns(8).Width = 80
                .Columns(9).Width = 70
                .Columns(10).Visible = False

                .Columns(1).HeaderText = "DIKLAT"
                .Columns(2).HeaderText = "LOKASI"
                .Columns(3).HeaderText = "INSTANSI"
                .Columns(4).HeaderText = "ANGKATAN"
                .Columns(5).HeaderText = "MULAI"
                .Columns(6).HeaderText = "SAMPAI"
                .Columns(7).HeaderText = "JML JAM"
                .Columns(8).HeaderText = "NO STTPL"
                .Columns(9).HeaderText = "TGL"

                Call GridColor(DGVLatPim, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
            End If
        End With
    End Sub

    ''' <summary>
    ''' Loads the rwdiklat history for one NIP, ordered by lat_tmtlat ascending. The last row, which
    ''' is the one copied into tLatPim, therefore has the latest lat_tmtlat.
    ''' </summary>
    Private Sub TampilLatPim(xNip As String)
        Dim QlatPim As String = ""
        QlatPim = "SELECT a.lat_pnsnip,a.lat_kodlat,a.lat_lokasi,a.lat_instansi,a.lat_angkat," & _
                "a.lat_mulai,a.lat_selesai,a.lat_jmljam, a.lat_sttpp,a.lat_tmtlat,a.lat_id " & _
                "FROM rwdiklat a where a.lat_pnsnip = '" & Replace(xNip, "'", "''") & "' ORDER BY a.lat_tmtlat"
        tDiklatPim = New DataTable
        Call SetTabelPG(tDiklatPim, QlatPim)
        If tDiklatPim.Rows.Count = 0 Then
            lblLatPim.Text = "Riwayat Diklat Teknis dan Fungsional Tidak ada!"
            DGVLatPim.DataSource = Nothing
        Else
            DGVLatPim.DataSource = tDiklatPim
            ' Columns 1 to 9 map to tLatPim(0) to tLatPim(8), and a DBNull cell leaves its box
            ' unchanged.
            For b As Integer = 1 To 9
                If Not IsDBNull(DGVLatPim.Item(b, tDiklatPim.Rows.Count - 1).Value) Then
                    tLatPim(b - 1).Text = DGVLatPim.Item(b, tDiklatPim.Rows.Count - 1).Value
                End If
            Next

            Call SetHeadLatPim()
            lblLatPim.Text = "Telah mengikuti diklat kepemimpinan sebanyak : " & DGVLatPim.Rows.Count & " kali"
        End If

    End Sub

    ''' <summary>
    ''' Copies columns 1 to 9 of the current row into tLatPim and clears each box whose cell is
    ''' DBNull.
    ''' </summary>
    Private Sub DGVLatPim_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVLatPim.CellContentClick
        Dim cell As Integer = DGVLatPim.CurrentRow.Index
        For b As Integer = 1 To 9
            If Not IsDBNull(DGVLatPim.Item(b, cell).Value) Then
                tLatPim(b - 1).Text = DGVLatPim.Item(b, cell).Value
            Else
                tLatPim(b - 1).Text = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Formats grdLat for TampilLat's column order, hiding lat_nip (column 0) and lat_id (column
    ''' 9). The wrapped text columns make rows taller through AllCells sizing.
    ''' </summary>
    Private Sub SetHeadLat()
        With grdLat
            If .RowCount = 0 Then

            Else
                .Columns(0).Visible = False
                .Columns(1).Width = 220
                .Columns(2).Width = 100
                .Columns(3).Width = 100
                .Columns(4).Width = 70
                .Columns(5).Width = 70
                .Columns(6).Width = 40
                .Columns(7).Width = 80
                .Columns(8).Width = 70
                .Columns(9).Visible = False

                .Columns(1).HeaderText = "DIKLAT"
                .Columns(2).HeaderText = "LOKASI"
                .Columns(3).HeaderText = "INSTANSI"
                .Columns(4).HeaderText = "MULAI"
                .Columns(5).HeaderText = "SAMPAI"
                .Columns(6).HeaderText = "JML JAM"
                .Columns(7).HeaderText = "NO STTPL"
                .Columns(8).HeaderText = "TGL"

                .Columns(1).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .Columns(2).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .Columns(3).DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .Columns(7).DefaultCellStyle.WrapMode = DataGridViewTriState.True

                .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

                Call GridColor(grdLat, Color.FromArgb(56, 68, 79), Color.FromArgb(241, 242, 247), Color.FromArgb(56, 68, 79))
            End If
        End With
    End Sub

    ''' <summary>
    ''' Loads rwdiklattek for one NIP, sorted by lat_tglsttp ascending, so the last row, the one
    ''' copied into tLat, has the latest lat_tglsttp.
    ''' </summary>
    Private Sub TampilLat(xNip As String)
        Dim Qlat As String = ""
        Qlat = "SELECT lat_nip,lat_namlat,lat_lok,lat_instansi,lat_mulai,lat_selesai,lat_jam,lat_sttp,lat_tglsttp,lat_id " & _
                "FROM rwdiklattek where lat_nip = '" & Replace(xNip, "'", "''") & "' ORDER BY lat_tglsttp"
        tDiklat = New DataTable
        Call SetTabelPG(tDiklat, Qlat)
        If tDiklat.Rows.Count = 0 Then
            lblLat.Text = "Riwayat Diklat Teknis dan Fungsional Tidak ada!"
            grdLat.DataSource = Nothing
        Else
            grdLat.DataSource = tDiklat
            ' Columns 1 to 8 go to tLat(0) to tLat(7), and a DBNull cell leaves its box unchanged.
            For b As Integer = 1 To 8
                If Not IsDBNull(grdLat.Item(b, tDiklat.Rows.Count - 1).Value) Then
                    tLat(b - 1).Text = grdLat.Item(b, tDiklat.Rows.Count - 1).Value
                End If
            Next

            Call SetHeadLat()
            lblLat.Text = "Telah mengikuti diklat teknis dan fungsional sebanyak : " & tDiklat.Rows.Count & " kali"
        End If
    End Sub

    ''' <summary>
    ''' Repeats the load step's mapping for the current row, but clears each box whose cell is
    ''' DBNull.
    ''' </summary>
    Private Sub grdLat_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdLat.CellContentClick
        Dim cell As Integer = grdLat.CurrentRow.Index
        For b As Integer = 1 To 8
            If Not IsDBNull(grdLat.Item(b, cell).Value) Then
                tLat(b - 1).Text = grdLat.Item(b, cell).Value
            Else
                tLat(b - 1).Text = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Charts SKP scores for the current year and the four years before it. The query aliases the
    ''' period and the score as a and b so that DataTable.Select can filter on a.
    ''' </summary>
    Private Sub SetTabSKP(nipe As String)
        Dim Qtab As String = "SELECT tab_periodth as a,tab_npk as b FROM skp_tabskp WHERE tab_nip = '" & Replace(nipe, "'", "''") & "' ORDER BY tab_periodth DESC"
        Dim tTab As DataTable

        Try
            tTab = New DataTable
            Call SetTabelPG(tTab, Qtab)
            If tTab.Rows.Count = 0 Then 'Tidak ada data
            Else
                ' tahun is the current year from the system clock. With tahun = Y, the chart rows
                ' are Y, Y-1, Y-2, Y-3 and Y-4, in that order.
                Dim tahun As Integer = Year(DateValue(Now))
                Dim tChart As New DataTable
                tChart.Columns.Add("th", GetType(String))
                tChart.Columns.Add("skp", GetType(Decimal))

                Dim SkpArr(4) As Decimal
                For a As Integer = 0 To 4
                    ' Only the first matching row for each year is charted, and a year with no row
                    ' is plotted as 0.
                    Dim qt() As DataRow = tTab.Select("a='" & (tahun - a).ToString & "'")
                    If qt.Length > 0 Then
                        ' Desimal converts the score, which is then rounded to two places with
                        ' halves away from zero, so 3.145 becomes 3.15 and 3.144 becomes 3.14.
                        SkpArr(a) = Math.Round(Desimal(qt(0).Item("b")), 2, MidpointRounding.AwayFromZero)
                    Else
                        SkpArr(a) = 0
                    End If
                Next
                For a As Integer = 0 To 4
                    ' Every pass adds a row, so tChart always ends with five rows, newest year
                    ' first.
                    tChart.Rows.Add((tahun - a).ToString, SkpArr(a))
                Next

                If tChart.Rows.Count = 0 Then 'kosong, tidak usah di tampilkan
                Else
                    Chart1.DataSource = tChart
                    Chart1.Series("Series1").XValueMember = "th"
                    Chart1.Series("Series1").YValueMembers = "skp"
                    Chart1.Series("Series1").IsValueShownAsLabel = True
                    Chart1.ChartAreas(0).AxisX.MajorGrid.Enabled = False
                    Chart1.ChartAreas(0).AxisY.MajorGrid.Enabled = False
                    Chart1.ChartAreas(0).BackColor = Color.Transparent
                    ' DataBind creates the points, so the colors below must be set after it.
                    ' Points(0) is the current year and Points(4) the oldest.
                    Chart1.DataBind()
                    Chart1.Series(0).Points(0).Color = Color.FromArgb(108, 202, 202)
                    Chart1.Series(0).Points(1).Color = Color.FromArgb(255, 109, 96)
                    Chart1.Series(0).Points(2).Color = Color.FromArgb(248, 212, 72)
                    Chart1.Series(0).Points(3).Color = Color.FromArgb(88, 199, 242)
                    Chart1.Series(0).Points(4).Color = Color.FromArgb(34, 139, 34)
                End If

                tChart = Nothing
            End If
        Catch ex As Exception
            tTab = Nothing
        End Try
        tTab = Nothing
    End Sub
End Class
