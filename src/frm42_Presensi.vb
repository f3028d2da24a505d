' Keeps the employee, department and unit data of an attendance database in step with a personnel
' source database. Each tab works the same way: a Load method fills a grid from the source through
' SetTabelPG, and an Update method walks that grid row by row and issues UPDATE statements through
' EksekusiMySql. A matching reload then reads the target tables back into a second grid so the
' result can be checked. The shared state is the text of lblCon, which every update button treats
' as the connection flag, together with the month chosen in dt0 and the bInaktif flag, which
' guards the inactive-employee update.
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Public Class frm42_Presensi
    ''' <summary>
    ''' Rebuilt on every hover event of PicX before an arrow image is fetched, so it never needs
    ''' setting up at load time.
    ''' </summary>
    Private RM As System.Resources.ResourceManager
    ''' <summary>
    ''' Only its initializer sets it in this form, so the maximized check while dragging always lets
    ''' the drag through.
    ''' </summary>
    Private m_WindowState As FormWindowState = FormWindowState.Normal 'Remeber last state
    Private m_MousePressed As Boolean   'Form moving
    Private m_OldX As Integer           'Form moving
    Private m_OldY As Integer           'Form moving

    Private tbMasterPeg, tbdbpns, tbOPD, tbUPT, tbDepart As DataTable
    Private sDepart As BindingSource
    Private tbDepartUnit As DataTable
    Private sDepartUnit As BindingSource
    Private xTh, xBl As String
    ''' <summary>
    ''' True only while DGVdbpns holds the list built by LoadINAKTIVE. Button2_Click_1 refuses to
    ''' run ActInactive otherwise, so the change list from LoadDBPNS can never be mass-moved to "ZZ"
    ''' by mistake.
    ''' </summary>
    Private bInaktif As Boolean
    ''' <summary>
    ''' Adds the class style bit &amp;H200 to the window class parameters, which are read when the
    ''' window handle is created.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim param As CreateParams = MyBase.CreateParams
            param.ClassStyle = param.ClassStyle Or &H200
            Return param
        End Get
    End Property
    ''' <summary>
    ''' Stores the press point in screen coordinates, because the form moves under the cursor and
    ''' client coordinates would drift with it.
    ''' </summary>
    Private Sub pTop_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseDown
        Dim p As Point = Me.PointToScreen(e.Location)
        m_OldX = p.X
        m_OldY = p.Y
        m_MousePressed = True
    End Sub

    Private Sub pTop_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseMove
        If m_MousePressed AndAlso m_WindowState <> FormWindowState.Maximized Then
            Dim p As Point = Me.PointToScreen(e.Location)
            ' Moves the form by the cursor's change since the last event, then stores the new
            ' point so each step adds only its own change. Example: old point 100,50 and new point
            ' 110,47 shift the form 10 right and 3 up.
            Me.Location = New Point(Me.Location.X + (p.X - m_OldX), Me.Location.Y + (p.Y - m_OldY))
            m_OldX = p.X
            m_OldY = p.Y
        End If
    End Sub

    Private Sub ptop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pTop.MouseUp
        m_MousePressed = False
    End Sub

    Private Sub PicX_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicX.MouseDown
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        ' The current image is disposed before it is replaced, so repeated hovering does not pile
        ' up undisposed bitmaps.
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowBlack"), System.Drawing.Image)
    End Sub
    Private Sub PicX_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseMove
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowGray"), System.Drawing.Image)
    End Sub
    Private Sub PicX_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.MouseLeave
        RM = New System.Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = CType(RM.GetObject("LeftArrowWhite"), System.Drawing.Image)
    End Sub
    ''' <summary>
    ''' The menu is shown and enabled before this form closes, so the application keeps a usable
    ''' window after the close.
    ''' </summary>
    Private Sub PicX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicX.Click
        frm0_menu.Visible = True
        frm0_menu.Enabled = True
        Me.Close()
        frm0_menu.Focus()
    End Sub

    ''' <summary>
    ''' Turns a cell value into text for a single-quoted SQL literal. Nothing and DBNull become "",
    ''' so empty cells write empty strings instead of NULL. Backslashes are doubled because MySQL
    ''' treats a backslash as an escape character inside string literals, and single quotes are
    ''' doubled. Example: O'Neil\A becomes O''Neil\\A.
    ''' </summary>
    Private Function SqlText(ByVal value As Object) As String
        If value Is Nothing OrElse IsDBNull(value) Then Return ""
        Return CStr(value).Replace("\", "\\").Replace("'", "''")
    End Function

    ''' <summary>
    ''' Reads employee records whose pns_updtdt falls between awal and akhir, with both ends
    ''' included, as yyyy-MM-dd text. Only unit codes shorter than 8 characters are kept. The order
    ''' of the selected columns is a contract: SetHeader and UpdatePeg read cells by index 0 to 11,
    ''' so adding or reordering columns breaks both.
    ''' </summary>
    Private Sub LoadDBPNS(awal As String, akhir As String)
        Dim Kueri As String = ""

        Try
            Kueri = "SELECT a.pns_pnsnip, fullname(a.pns_glrdpn,a.pns_pnsnam,a.pns_glrblk) as nama,a.pns_golru,d.nm_gol,a.pns_kodesl,e.ech_echnam, a.pns_namjab,f.opd,f.unit,b.nminsduk,a.pns_jnsjab,a.pns_kedhuk FROM dbpns a, refunkerdetil b, golru d, eselon e, bridgepresensi f " &
                    " WHERE a.pns_unitor = b.kdunker AND a.pns_golru = d.kd_gol AND a.pns_kodesl = e.ech_echcod AND char_length(pns_unitor) < 8 AND (a.pns_updtdt BETWEEN '" & awal & "' AND '" & akhir & "') AND b.kdinsduk = f.kdinsduk " &
                    "ORDER BY a.pns_kedhuk DESC, a.pns_unitor"

            ' Cleared before the grid is replaced, so a change list can never pass the
            ' inactive-list check in Button2_Click_1.
            bInaktif = False
            tbdbpns = New DataTable
            SetTabelPG(tbdbpns, Kueri)
            ' On no rows the grid is cleared as well, so UpdatePeg will find nothing to push.
            If tbdbpns.Rows.Count = 0 Then
                MsgBox("Data tidak ada", MsgBoxStyle.Information)
                DGVdbpns.DataSource = Nothing
                Exit Sub
            End If
            DGVdbpns.DataSource = tbdbpns

            SetHeader("dbpns", DGVdbpns)

            lblRow.Text = "Jumlah perubahan data: " & tbdbpns.Rows.Count
        Catch ex As Exception
            tbdbpns = Nothing
            DGVdbpns.DataSource = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same columns as LoadDBPNS, so UpdatePeg, ActInactive and SetHeader can use the same
    ''' indexes. The filter casts pns_kedhuk to integer and keeps values above 10, so a non-numeric
    ''' code makes the query fail and lands in the Catch.
    ''' </summary>
    Private Sub LoadINAKTIVE()
        Dim Kueri As String = ""

        Try
            Kueri = "SELECT a.pns_pnsnip, fullname(a.pns_glrdpn,a.pns_pnsnam,a.pns_glrblk) as nama,a.pns_golru,d.nm_gol,a.pns_kodesl,e.ech_echnam, a.pns_namjab,f.opd,f.unit,b.nminsduk,a.pns_jnsjab,a.pns_kedhuk FROM dbpns a, refunkerdetil b, golru d, eselon e, bridgepresensi f " &
                    " WHERE a.pns_unitor = b.kdunker AND a.pns_golru = d.kd_gol AND a.pns_kodesl = e.ech_echcod AND char_length(pns_unitor) < 8 AND a.pns_kedhuk::INTEGER > 10 AND b.kdinsduk = f.kdinsduk " &
                    "ORDER BY a.pns_kedhuk DESC, a.pns_unitor"

            bInaktif = False
            tbdbpns = New DataTable
            SetTabelPG(tbdbpns, Kueri)
            ' Unlike LoadDBPNS, an empty result leaves the old grid rows in place. bInaktif stays
            ' False, though, so ActInactive cannot be started on them.
            If tbdbpns.Rows.Count = 0 Then
                MsgBox("Data tidak ada", MsgBoxStyle.Information)
                Exit Sub
            End If
            DGVdbpns.DataSource = tbdbpns
            ' Set only after the grid is bound to the inactive rows.
            bInaktif = True

            SetHeader("dbpns", DGVdbpns)

            lblRow.Text = "Jumlah perubahan data: " & tbdbpns.Rows.Count
        Catch ex As Exception
            tbdbpns = Nothing
            DGVdbpns.DataSource = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub LoadOPD()
        Dim Kueri As String = ""

        Try
            ' Lists each department whose kdinsduk is shorter than 4 characters, with its head if
            ' kepala_unor has one with a non-null nip. A department without a head still appears
            ' with empty nip and name cells. UpdateDepart would then write empty strings for those
            ' cells.
            Kueri = "SELECT a.opd,a.nminsduk,b.nip,b.nama,b.jabatan FROM (SELECT opd,nminsduk,kdinsduk FROM bridgepresensi WHERE LENGTH(kdinsduk)<4) a " &
                    "LEFT JOIN (SELECT * FROM kepala_unor WHERE nip IS NOT NULL) b ON a.kdinsduk = b.kode ORDER BY a.opd"

            tbOPD = New DataTable
            SetTabelPG(tbOPD, Kueri)
            If tbOPD.Rows.Count = 0 Then
                MsgBox("Data tidak ada", MsgBoxStyle.Information)
                Exit Sub
            End If
            DGVopd.DataSource = tbOPD

            SetHeader("opd", DGVopd)

        Catch ex As Exception
            tbOPD = Nothing
            DGVopd.DataSource = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub LoadUPT()
        Dim Kueri As String = ""

        Try
            ' Lists units whose code is exactly 7 characters, left-joined to their head. Unlike
            ' LoadOPD, heads with a null nip are not filtered out. Columns 0, 2 and 3 feed
            ' UpdateDepartUnit.
            Kueri = "SELECT a.unit,a.nminsduk,b.nip,b.nama,b.jabatan FROM (SELECT unit,nminsduk,kdinsduk FROM bridgepresensi WHERE char_length(unit) = 7) a " &
                    "LEFT JOIN kepala_unor b ON a.kdinsduk = b.kode ORDER BY a.unit"

            tbUPT = New DataTable
            SetTabelPG(tbUPT, Kueri)
            If tbUPT.Rows.Count = 0 Then
                MsgBox("Data tidak ada", MsgBoxStyle.Information)
                Exit Sub
            End If
            DGVupt.DataSource = tbUPT

            SetHeader("upt", DGVupt)

        Catch ex As Exception
            tbUPT = Nothing
            DGVupt.DataSource = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub LoadMasterPeg()
        Dim Kueri As String = ""

        Try
            ' Reads back the com_shift_kerja rows for dt0's year and month that carry userupdate =
            ' 10017. UpdatePeg and ActInactive stamp that same value, so this grid shows what
            ' those methods just wrote, with department and unit names joined in.
            Kueri = "SELECT x.nip,x.nama,x.kd_gol,x.nm_gol,x.kd_esel,x.nama_esel,x.jabatan,x.kd_skpd,x.opd,x.kolok,y.NALOK as unit FROM " &
                    "(SELECT a.nip,a.nama,a.kd_gol,a.nm_gol,a.kd_esel,a.nama_esel,a.jabatan,a.kd_skpd,b.nama as opd,a.kolok FROM com_shift_kerja a " &
                    "LEFT JOIN com_master_departemen b ON a.kd_skpd = b.kode " &
                    "WHERE a.thn = '" & Year(dt0.Value) & "' and a.bln = '" & Bulan0(Month(dt0.Value)) & "' and a.userupdate = 10017) x " &
                    "LEFT JOIN com_master_departemen_unit y ON x.kolok = y.KOLOK " &
                    "ORDER BY kd_skpd, x.kolok"
            tbMasterPeg = New DataTable
            BukaTabelMySql(tbMasterPeg, Kueri)
            If tbMasterPeg.Rows.Count = 0 Then
                ' An empty result clears the grid, so no stale rows from an earlier month stay on
                ' screen.
                MsgBox("Belum ada data terentry", MsgBoxStyle.Information, "IZIN BELAJAR ?")
                DGVmasterPeg.DataSource = Nothing
                Exit Sub
            End If
            DGVmasterPeg.DataSource = tbMasterPeg
            SetHeader("masterpegawai", DGVmasterPeg)
        Catch ex As Exception
            tbMasterPeg = Nothing
            DGVmasterPeg.DataSource = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the current heads of departments from the target database through a BindingSource. On
    ''' an exception it drops the table and source but leaves the grid as it was and shows no
    ''' message.
    ''' </summary>
    Private Sub LoadDepart()
        Dim Kueri As String = ""
        Kueri = "SELECT kode,nama,nip_kepala_skpd,nama_kepala_skpd,nm_singkat FROM com_master_departemen ORDER BY kode"
        Try
            tbDepart = New DataTable
            BukaTabelMySql(tbDepart, Kueri)
            If tbDepart.Rows.Count = 0 Then
                MsgBox("Data Departemen tidak dapat ditampilkan", MsgBoxStyle.Information, "Server Presensi?")
                DGVdepart.DataSource = Nothing
                Exit Sub
            End If
            sDepart = New BindingSource
            sDepart.DataSource = tbDepart
            DGVdepart.DataSource = sDepart
            ' The five selected columns match what the "opd" layout expects, so it is reused here.
            SetHeader("opd", DGVdepart)
        Catch ex As Exception
            tbDepart = Nothing
            sDepart = Nothing
        End Try
    End Sub
    Private Sub LoadDepart_Unit()
        Dim Kueri As String = ""
        Kueri = "SELECT KOLOK,NALOK,NIP_KUDINAS,NM_KUDINAS,NM_SINGKAT FROM com_master_departemen_unit ORDER BY KOLOK"
        Try
            tbDepartUnit = New DataTable
            BukaTabelMySql(tbDepartUnit, Kueri)
            If tbDepartUnit.Rows.Count = 0 Then
                MsgBox("Data Unit tidak dapat ditampilkan", MsgBoxStyle.Information, "Server Presensi?")
                DGVdepartUnit.DataSource = Nothing
                Exit Sub
            End If
            sDepartUnit = New BindingSource
            sDepartUnit.DataSource = tbDepartUnit
            DGVdepartUnit.DataSource = sDepartUnit
            ' Five columns again, so the "upt" layout's indexes 0 to 4 fit.
            SetHeader("upt", DGVdepartUnit)
        Catch ex As Exception
            tbDepartUnit = Nothing
            sDepartUnit = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Pushes every row of DGVdbpns into two places: the employee master record, and that
    ''' employee's shift row for dt0's year and month. Cells are read by position in the order of
    ''' LoadDBPNS's select list.
    ''' </summary>
    Private Sub UpdatePeg()
        With DGVdbpns
            If .RowCount <> 0 Then
                progPNS.Visible = True
                progPNS.Minimum = 0
                progPNS.Maximum = .RowCount
                progPNS.Value = 0
                For i As Integer = 0 To .RowCount - 1
                    Dim XKueri As String = ""
                    Dim OPD As String = ""
                    Dim UPT As String = ""
                    ' Column 11 is pns_kedhuk. Only code "01" keeps the source department (col 7)
                    ' and unit (col 8). Every other status gets department "ZZ" and unit "-".
                    ' Example: a row with kedhuk "04" is written with kd_skpd "ZZ" and kolok "-".
                    If .Item(11, i).Value = "01" Then
                        OPD = .Item(7, i).Value
                        UPT = .Item(8, i).Value
                    Else
                        OPD = "ZZ"
                        UPT = "-"
                    End If
                    XKueri = "UPDATE com_master_pegawai SET nama = '" & SqlText(.Item(1, i).Value) & "', kd_gol = '" & SqlText(.Item(2, i).Value) & "', nm_gol = '" & SqlText(.Item(3, i).Value) & "', kd_esel = '" & SqlText(.Item(4, i).Value) & "', " &
                                "nama_esel = '" & SqlText(.Item(5, i).Value) & "', jabatan = '" & SqlText(.Item(6, i).Value) & "', kd_skpd = '" & SqlText(OPD) & "', kolok = '" & SqlText(UPT) & "', " &
                                "jenis_jabatan = '" & SqlText(.Item(10, i).Value) & "' WHERE nip = '" & SqlText(.Item(0, i).Value) & "'"
                    ' If the connection is closed, it is reopened with the form's server fields.
                    ' If that reopen does not return the success text, the statement for this row
                    ' is skipped, yet the progress bar still advances.
                    If MysqlConn.State = ConnectionState.Closed Then
                        If ConnMySql(txtServer.Text, txtUser.Text, txtPwd.Text, txtPort.Text, txtDB.Text, True) = "Koneksi berhasil" Then
                            EksekusiMySql(XKueri)
                        End If
                    Else
                        EksekusiMySql(XKueri)
                    End If

                    ' Limited to the year and month of dt0, turned into text the same way as in
                    ' LoadMasterPeg, so the reload finds exactly these rows. Stamping userupdate
                    ' 10017 is what makes them show up in that reload.
                    XKueri = "UPDATE com_shift_kerja SET nama = '" & SqlText(.Item(1, i).Value) & "', kd_gol = '" & SqlText(.Item(2, i).Value) & "', nm_gol = '" & SqlText(.Item(3, i).Value) & "', kd_esel = '" & SqlText(.Item(4, i).Value) & "', " &
                                "nama_esel = '" & SqlText(.Item(5, i).Value) & "', jabatan = '" & SqlText(.Item(6, i).Value) & "', kd_skpd = '" & SqlText(OPD) & "', kolok = '" & SqlText(UPT) & "', userupdate = 10017, updatedate = '" & Format(Now, "yyyy-MM-dd HH:mm:ss") & "' " &
                                "WHERE nip = '" & SqlText(.Item(0, i).Value) & "' AND thn = '" & Year(dt0.Value) & "' AND bln = '" & Bulan0(Month(dt0.Value)) & "'"
                    If MysqlConn.State = ConnectionState.Closed Then
                        If ConnMySql(txtServer.Text, txtUser.Text, txtPwd.Text, txtPort.Text, txtDB.Text, True) = "Koneksi berhasil" Then
                            EksekusiMySql(XKueri)
                        End If
                    Else
                        EksekusiMySql(XKueri)
                    End If
                    progPNS.Value += 1
                Next
            End If
        End With
        ' The count shown is progPNS.Value, which counts rows visited rather than statements that
        ' changed data.
        MsgBox("Data PNS sebanyak " & progPNS.Value & " telah diupdate", MsgBoxStyle.Information, "UPDATE BERHASIL")
        progPNS.Visible = False
    End Sub
    ''' <summary>
    ''' Moves every employee listed in DGVdbpns to department "ZZ" and unit "-" in both the master
    ''' table and the shift row for dt0's month, leaving the other fields alone. It relies on
    ''' Button2_Click_1 having checked that the grid holds the inactive list.
    ''' </summary>
    Private Sub ActInactive()
        With DGVdbpns
            If .RowCount <> 0 Then
                progPNS.Visible = True
                progPNS.Minimum = 0
                progPNS.Maximum = .RowCount
                progPNS.Value = 0
                For i As Integer = 0 To .RowCount - 1
                    Dim XKueri As String = ""
                    Dim OPD As String = ""
                    Dim UPT As String = ""
                    OPD = "ZZ"
                    UPT = "-"
                    ' OPD and UPT are fixed literals here, so they are concatenated without
                    ' SqlText.
                    XKueri = "UPDATE com_master_pegawai SET kd_skpd = '" & OPD & "', kolok = '" & UPT & "' " &
                                "WHERE nip = '" & SqlText(.Item(0, i).Value) & "'"
                    If MysqlConn.State = ConnectionState.Closed Then
                        If ConnMySql(txtServer.Text, txtUser.Text, txtPwd.Text, txtPort.Text, txtDB.Text, True) = "Koneksi berhasil" Then
                            EksekusiMySql(XKueri)
                        End If
                    Else
                        EksekusiMySql(XKueri)
                    End If

                    XKueri = "UPDATE com_shift_kerja SET kd_skpd = '" & OPD & "', kolok = '" & UPT & "', userupdate = 10017, updatedate = '" & Format(Now, "yyyy-MM-dd HH:mm:ss") & "' " &
                                "WHERE nip = '" & SqlText(.Item(0, i).Value) & "' AND thn = '" & Year(dt0.Value) & "' AND bln = '" & Bulan0(Month(dt0.Value)) & "'"
                    If MysqlConn.State = ConnectionState.Closed Then
                        If ConnMySql(txtServer.Text, txtUser.Text, txtPwd.Text, txtPort.Text, txtDB.Text, True) = "Koneksi berhasil" Then
                            EksekusiMySql(XKueri)
                        End If
                    Else
                        EksekusiMySql(XKueri)
                    End If
                    progPNS.Value += 1
                Next
            End If
        End With
        MsgBox("Data PNS sebanyak " & progPNS.Value & " telah diupdate", MsgBoxStyle.Information, "UPDATE BERHASIL")
        progPNS.Visible = False
    End Sub
    ''' <summary>
    ''' Writes each grid row's head NIP (col 2) and name (col 3) into com_master_departemen, keyed
    ''' by col 0. Col 0 is the opd code from LoadOPD, so that code must equal the target's kode for
    ''' a row to match. There is no per-row reconnect check as in UpdatePeg; it relies on the
    ''' caller's lblCon check.
    ''' </summary>
    Private Sub UpdateDepart()
        With DGVopd
            If .RowCount <> 0 Then
                progOPD.Visible = True
                progOPD.Minimum = 0
                progOPD.Maximum = .RowCount
                progOPD.Value = 0
                For i As Integer = 0 To .RowCount - 1
                    Dim XKueri As String = ""
                    XKueri = "UPDATE com_master_departemen SET nip_kepala_skpd = '" & SqlText(.Item(2, i).Value) & "', nama_kepala_skpd = '" & SqlText(.Item(3, i).Value) & "' " &
                                    "WHERE kode = '" & SqlText(.Item(0, i).Value) & "'"
                    EksekusiMySql(XKueri)
                    progOPD.Value += 1
                Next
            End If
        End With
        MsgBox("Data OPD berhasil diupdate!", MsgBoxStyle.Information, "UPDATE BERHASIL")
        progOPD.Visible = False
    End Sub
    ''' <summary>
    ''' Same pattern as UpdateDepart, keyed by the unit code in column 0 against KOLOK.
    ''' </summary>
    Private Sub UpdateDepartUnit()
        With DGVupt
            If .RowCount <> 0 Then
                progUPT.Visible = True
                progUPT.Minimum = 0
                progUPT.Maximum = .RowCount
                progUPT.Value = 0
                For i As Integer = 0 To .RowCount - 1
                    Dim XKueri As String = ""
                    XKueri = "UPDATE com_master_departemen_unit SET NIP_KUDINAS = '" & SqlText(.Item(2, i).Value) & "', NM_KUDINAS = '" & SqlText(.Item(3, i).Value) & "' " &
                                    "WHERE KOLOK = '" & SqlText(.Item(0, i).Value) & "'"
                    EksekusiMySql(XKueri)
                    progUPT.Value += 1
                Next
            End If
        End With
        MsgBox("Data UPT berhasil diupdate!", MsgBoxStyle.Information, "UPDATE BERHASIL")
        progUPT.Visible = False
    End Sub
    ''' <summary>
    ''' Toggles the connection. The resulting label text "Tersambung.." is the flag the update
    ''' buttons check, so it must stay in step with the success test here. Disconnecting calls
    ''' ConnMySql with False and resets the label whatever the call returns.
    ''' </summary>
    Private Sub btn0_Click(sender As Object, e As EventArgs) Handles btn0.Click
        If btn0.Text = "Sambungkan" Then
            If ConnMySql(txtServer.Text, txtUser.Text, txtPwd.Text, txtPort.Text, txtDB.Text, True) = "Koneksi berhasil" Then
                lblCon.Text = "Tersambung.."
                btn0.Text = "Putuskan"
            Else
                lblCon.Text = "Terputus..."
                btn0.Text = "Sambungkan"
                MsgBox("Tidak dapat tersambung ke server!", MsgBoxStyle.Critical)
            End If
        Else
            ConnMySql(txtServer.Text, txtUser.Text, txtPwd.Text, txtPort.Text, txtDB.Text, False)
            lblCon.Text = "Terputus..."
            btn0.Text = "Sambungkan"
            MsgBox("Koneksi telah terputus!", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub btn0T_Click(sender As Object, e As EventArgs) Handles btn0T.Click
        ' Dates are passed as yyyy-MM-dd strings because LoadDBPNS pastes them straight into the
        ' BETWEEN clause.
        LoadDBPNS(Format(dt0.Value, "yyyy-MM-dd"), Format(dt1.Value, "yyyy-MM-dd"))
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles btn1T.Click
        LoadOPD()
    End Sub

    Private Sub btn2T_Click(sender As Object, e As EventArgs) Handles btn2T.Click
        LoadUPT()
    End Sub
    Private Sub btn2P_Click(sender As Object, e As EventArgs) Handles btn2P.Click
        LoadDepart_Unit()
    End Sub
    Private Sub btn1P_Click(sender As Object, e As EventArgs) Handles btn1P.Click
        LoadDepart()
    End Sub
    Private Sub btn0U_Click(sender As Object, e As EventArgs) Handles btn0U.Click
        ' Checks the label rather than MysqlConn.State. After updating, LoadMasterPeg reloads so
        ' the stamped shift rows can be checked.
        If lblCon.Text = "Tersambung.." Then
            UpdatePeg()
            LoadMasterPeg()
        Else
            MsgBox("Server epresensi belum tersambung, klik sambungkan terlebih dahulu", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub btn1U_Click(sender As Object, e As EventArgs) Handles btn1U.Click
        If lblCon.Text = "Tersambung.." Then
            UpdateDepart()
            LoadDepart()
        Else
            MsgBox("Server epresensi belum tersambung, klik sambungkan terlebih dahulu", MsgBoxStyle.Exclamation)
        End If
    End Sub
    Private Sub btn2U_Click(sender As Object, e As EventArgs) Handles btn2U.Click
        If lblCon.Text = "Tersambung.." Then
            UpdateDepartUnit()
            LoadDepart_Unit()
        Else
            MsgBox("Server epresensi belum tersambung, klik sambungkan terlebih dahulu", MsgBoxStyle.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Applies a fixed column layout by index for each query shape. Hidden columns are the raw code
    ''' columns whose names are shown next to them. With no rows it returns before touching Columns,
    ''' and an unknown Head changes nothing. Any change to a select list must be mirrored here.
    ''' </summary>
    Private Sub SetHeader(Head As String, DGV As DataGridView)
        Select Case Head
            Case "masterpegawai"
                With DGV
                    If .RowCount = 0 Then Exit Sub

                    .Columns(0).Width = 100
                    .Columns(1).Width = 200
                    .Columns(2).Visible = False
                    .Columns(3).Width = 70
                    .Columns(4).Visible = False
                    .Columns(5).Width = 70
                    .Columns(6).Width = 200
                    .Columns(7).Visible = False
                    .Columns(8).Width = 200
                    .Columns(9).Width = 70
                    .Columns(10).Width = 200
                    .Columns(0).HeaderText = "NIP"
                    .Columns(1).HeaderText = "NAMA LENGKAP"
                    .Columns(3).HeaderText = "GOL"
                    .Columns(5).HeaderText = "ESELON"
                    .Columns(6).HeaderText = "JABATAN"
                    .Columns(8).HeaderText = "OPD"
                    .Columns(10).HeaderText = "UPT"
                End With
            Case "dbpns"
                With DGV
                    If .RowCount = 0 Then Exit Sub

                    .Columns(0).Width = 120
                    .Columns(1).Width = 200
                    .Columns(2).Visible = False
                    .Columns(3).Width = 50
                    .Columns(4).Visible = False
                    .Columns(5).Width = 50
                    .Columns(6).Width = 200
                    .Columns(7).Width = 40
                    .Columns(8).Width = 50
                    .Columns(9).Width = 200
                    .Columns(10).Visible = False
                    .Columns(11).Visible = False
                    .Columns(0).HeaderText = "NIP"
                    .Columns(1).HeaderText = "NAMA LENGKAP"
                    .Columns(3).HeaderText = "GOL"
                    .Columns(5).HeaderText = "ESE"
                    .Columns(6).HeaderText = "JABATAN"
                    .Columns(7).HeaderText = "OPD"
                    .Columns(8).HeaderText = "UPT"
                    .Columns(9).HeaderText = "PERANGKAT DAERAH"
                End With
            Case "opd"
                With DGV
                    If .RowCount = 0 Then Exit Sub
                    .Columns(0).Visible = False
                    .Columns(1).Width = 200
                    .Columns(2).Width = 120
                    .Columns(3).Width = 150
                    .Columns(4).Width = 200
                    .Columns(1).HeaderText = "OPD"
                    .Columns(2).HeaderText = "NIP"
                    .Columns(3).HeaderText = "NAMA"
                    .Columns(4).HeaderText = "JABATAN"
                End With
            Case "upt"
                With DGV
                    If .RowCount = 0 Then Exit Sub
                    .Columns(0).Visible = False
                    .Columns(1).Width = 200
                    .Columns(2).Width = 120
                    .Columns(3).Width = 150
                    .Columns(4).Width = 200
                    .Columns(1).HeaderText = "UPT"
                    .Columns(2).HeaderText = "NIP"
                    .Columns(3).HeaderText = "NAMA"
                    .Columns(4).HeaderText = "JABATAN"
                End With
        End Select
    End Sub

    Private Sub frm42_Presensi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both pickers start at today, so the first LoadDBPNS call covers a single day, and dt0
        ' also picks the month the updates write to.
        dt0.Value = Now
        dt1.Value = Now

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        LoadINAKTIVE()
    End Sub

    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        ' Both the connection flag and bInaktif must be set, so ActInactive only ever runs on the
        ' list LoadINAKTIVE has just shown.
        If lblCon.Text = "Tersambung.." Then
            If Not bInaktif Then
                MsgBox("Tampilkan daftar pegawai inaktif terlebih dahulu", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            ActInactive()
            LoadMasterPeg()
        Else
            MsgBox("Server epresensi belum tersambung, klik sambungkan terlebih dahulu", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' The select order matters: Button4_Click reads nip from column 0 and stat from column 1.
        Dim Xkueri As String = "SELECT nip,stat FROM temp ORDER BY nip"
        Dim tb = New DataTable
        BukaTabelMySql(tb, Xkueri)
        If tb.Rows.Count = 0 Then
            MsgBox("Data Unit tidak dapat ditampilkan", MsgBoxStyle.Information, "Server Presensi?")
            GrdStat.DataSource = Nothing
            Exit Sub
        End If

        GrdStat.DataSource = tb
    End Sub

    ''' <summary>
    ''' Copies each loaded temp row's stat into status_finger for the matching nip, without a
    ''' connection check. The final count is the number of grid rows, not the number of rows
    ''' matched.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If GrdStat.RowCount = 0 Then Exit Sub
        With GrdStat
            progStat.Visible = True
            progStat.Minimum = 0
            progStat.Maximum = .RowCount
            progStat.Value = 0
            For i = 0 To .RowCount - 1
                EksekusiMySql("UPDATE com_master_pegawai SET status_finger = '" & SqlText(.Item(1, i).Value) & "' WHERE nip = '" & SqlText(.Item(0, i).Value) & "'")
                progStat.Value += 1
            Next
            progStat.Visible = False
            MsgBox("Berhasil update " & .RowCount & " pegawai")
        End With
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Joins the master table to temp by nip so the status_finger values written by
        ' Button4_Click can be checked against the source list.
        Dim Xkueri As String = "SELECT a.nip,a.nama,a.status_finger FROM com_master_pegawai a,temp b WHERE a.nip = b.nip"
        Try
            Dim tb = New DataTable
            BukaTabelMySql(tb, Xkueri)
            If tb.Rows.Count = 0 Then
                MsgBox("Data Unit tidak dapat ditampilkan", MsgBoxStyle.Information, "Server Presensi?")
                grdHasil.DataSource = Nothing
                Exit Sub
            End If

            grdHasil.DataSource = tb
        Catch ex As Exception
            grdHasil.DataSource = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' Drops the table and binding references held by the form, and also sets MysqlConn to Nothing.
    ''' Any later code that reads MysqlConn.State must assign a connection first, or it will hit a
    ''' null reference.
    ''' </summary>
    Private Sub frm42_Presensi_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        tbMasterPeg = Nothing
        tbDepart = Nothing
        sDepart = Nothing
        tbDepartUnit = Nothing
        sDepartUnit = Nothing
        MysqlConn = Nothing
    End Sub
End Class
