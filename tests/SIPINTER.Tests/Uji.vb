''' <summary>
''' What the tests share: the settings pointed at this machine's servers, a user made in the
''' database, the login through frmLogin, reads of the database, and a timer that answers the
''' program's message boxes and keeps their texts.
''' </summary>
Public Module Uji

    Private siap As Boolean

    ''' <summary>Points the settings at 127.0.0.1 (SIPINTER_PG may name another PostgreSQL database).</summary>
    Public Sub Siapkan()
        If siap Then Exit Sub
        siap = True
        With SIPINTER.My.MySettings.Default
            If Environment.GetEnvironmentVariable("SIPINTER_PG") <> "" Then .PgConnection = Environment.GetEnvironmentVariable("SIPINTER_PG")
            .PresensiHost = "127.0.0.1" : .PresensiPort = "3306"
            .PresensiAdminHost = "127.0.0.1" : .PresensiAdminPort = "3306"
            .PetaJabHost = "127.0.0.1" : .PetaJabPort = "3306"
            .PresensiServer = "127.0.0.1"
        End With
    End Sub

    ''' <summary>Runs SQL on the main database with the values as parameters @p0, @p1 ...; a query's rows come back.</summary>
    Public Function Baca(ByVal sql As String, ByVal ParamArray nilai() As Object) As DataTable
        Siapkan()
        Dim t As New DataTable
        Using cn As New NpgsqlConnection(SIPINTER.My.MySettings.Default.PgConnection)
            cn.Open()
            Using cmd As New NpgsqlCommand(sql, cn)
                For i As Integer = 0 To nilai.Length - 1
                    cmd.Parameters.AddWithValue("p" & i, nilai(i))
                Next
                Using da As New NpgsqlDataAdapter(cmd)
                    da.Fill(t)
                End Using
            End Using
        End Using
        Return t
    End Function

    ''' <summary>
    ''' Makes an employee and his account with the given rights; the employee's unit is unor and his
    ''' rank III/c. Earlier rows of the same id or NIP go first.
    ''' </summary>
    Public Sub BuatPengguna(ByVal id As String, ByVal pwd As String, ByVal nip As String, ByVal unor As String, ByVal ParamArray kode() As String)
        Baca("DELETE FROM otoritas WHERE operator = @p0", id)
        Baca("DELETE FROM web_user WHERE user_id = @p0 OR user_nip = @p1", id, nip)
        Baca("DELETE FROM dbpns WHERE pns_pnsnip = @p0", nip)
        Baca("INSERT INTO dbpns (pns_pnsnip, pns_pnsnam, pns_glrblk, pns_pnssex, pns_temlhr, pns_tgllhrdt, pns_kedhuk, pns_statpn, pns_golru, pns_tmtgol, pns_unitor, pns_jnsjab, pns_namjab, pns_tmtcpn, pns_tktdik) " &
             "VALUES (@p0, @p1, 'S.Kom', '1', 'Lanrivik', @p2, '01', '2', '33', '2015-04-01', @p3, '3', 'Pengelola Data', '2010-01-01', '40')",
             nip, "Penguji " & id, New Date(CInt(Mid(nip, 1, 4)), CInt(Mid(nip, 5, 2)), CInt(Mid(nip, 7, 2))), unor)
        Baca("INSERT INTO web_user (user_id, user_name, user_pwd, user_nip, user_unor, user_flag, user_mail) VALUES (@p0, 'Penguji', @p1, @p2, @p3, '0', @p4)",
             id, enkrippass(pwd), nip, unor, id & "@lanrivik.test")
        For Each k In kode
            Baca("INSERT INTO otoritas (operator, kdotoritas, otoritas) VALUES (@p0, @p1, 'Y')", id, k)
        Next
    End Sub

    ''' <summary>Logs in through frmLogin as the program's start does; True when the dialog ends with OK.</summary>
    Public Function Masuk(ByVal id As String, ByVal pwd As String) As Boolean
        Siapkan()
        Using f As New frmLogin
            f.Show()
            f.txtUser.Text = id
            f.txtPwd.Text = pwd
            f.btnLogin.PerformClick()
            Return f.DialogResult = DialogResult.OK
        End Using
    End Function

    ''' <summary>A user with the given rights, logged in.</summary>
    Public Sub MasukSebagai(ByVal id As String, ByVal nip As String, ByVal unor As String, ByVal ParamArray kode() As String)
        ' A new session, as a new start of the program: the screens an earlier test left open are
        ' closed (the main window, whose closing ends the program, is only hidden) and the routing
        ' values are empty.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            If TypeOf f Is frm0_menu Then f.Hide() Else f.Dispose()
        Next
        Jendela = "" : JendelaUser = "" : Cari = ""
        ' The drawing objects of the closed screens are finalized now, while nothing draws:
        ' libgdiplus is not safe against a finalizer freeing them in the middle of a paint.
        GC.Collect()
        GC.WaitForPendingFinalizers()
        BuatPengguna(id, "rahasia", nip, unor, kode)
        If Not Masuk(id, "rahasia") Then Throw New Exception("login failed for " & id)
    End Sub

    ''' <summary>Clicks a control as the user does: its Click event runs whether or not it is a button or shown.</summary>
    Public Sub Klik(ByVal c As Control)
        c.GetType.GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>Raises a grid's cell event as a click of the user on that cell would.</summary>
    Public Sub SelKlik(ByVal g As DataGridView, ByVal kolom As Integer, ByVal baris As Integer, ByVal peristiwa As String)
        g.CurrentCell = g(kolom, baris)
        g.GetType.GetMethod(peristiwa, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {New DataGridViewCellEventArgs(kolom, baris)})
        Application.DoEvents()
    End Sub

    ''' <summary>Closes a screen with its close control x while it is shown, and in any case.</summary>
    Public Sub Tutup(ByVal f As Form, ByVal x As Control)
        If f.Visible Then Klik(x)
        If Not f.IsDisposed Then f.Close()
    End Sub

    ''' <summary>In frm70_SKP: a new contract with the appraiser looked up by NIP, saved; the form stays open.</summary>
    Public Sub BuatKontrak(ByVal f As frm70_SKP, ByVal nipPenilai As String)
        Using j As New Jawab
            Klik(f.btnKon1)
            f.txtP2.Text = nipPenilai
            Klik(f.btnCari)
            Klik(f.btnKon3)
        End Using
    End Sub

    ''' <summary>Picks the row of the open frmBantu whose column kolom holds nilai, as a double click on it does.</summary>
    Public Sub PilihBantu(ByVal nilai As String, Optional ByVal kolom As String = "a")
        Dim b = SIPINTER.My.MyProject.Forms.frmBantu
        Application.DoEvents()
        For i As Integer = 0 To b.DGV.RowCount - 1
            If CStr(b.DGV.Item(kolom, i).Value) = nilai Then
                Dim c = b.DGV.Columns(kolom).Index
                If Not b.DGV.Columns(kolom).Visible Then c = b.DGV.Columns.Cast(Of DataGridViewColumn).First(Function(k) k.Visible).Index
                b.DGV.CurrentCell = b.DGV.Item(c, i)
                b.DGV.GetType.GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(b.DGV, {New DataGridViewCellEventArgs(c, i)})
                Application.DoEvents()
                Return
            End If
        Next
        Throw New Exception("frmBantu (Cari " & Cari & ", Jendela " & Jendela & ") holds no row " & nilai)
    End Sub

    ''' <summary>The grid in which the ReportViewer stand-in inside f shows the data source named sumber.</summary>
    Public Function GridLaporan(ByVal f As Control, ByVal sumber As String) As DataGridView
        Application.DoEvents()
        Return CType(f.Controls.Find(sumber, True).First, DataGridView)
    End Function

    ''' <summary>
    ''' Answers every message box that opens while it lives with the given button, and keeps the
    ''' texts shown. Use: Using j As New Jawab(DialogResult.Yes) ... End Using.
    ''' </summary>
    Public Class Jawab
        Implements IDisposable
        Public ReadOnly Pesan As New List(Of String)
        Private ReadOnly tm As New Timer With {.Interval = 100}
        Private ReadOnly hasil As DialogResult

        Public Sub New(Optional ByVal tombol As DialogResult = DialogResult.OK)
            hasil = tombol
            AddHandler tm.Tick, AddressOf Tutup
            tm.Start()
        End Sub

        Private Sub Tutup(sender As Object, e As EventArgs)
            For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                If f.GetType.Name = "MessageBoxForm" Then
                    Dim teks = f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    Pesan.Add(If(teks Is Nothing, f.Text, CStr(teks.GetValue(f))))
                    f.DialogResult = hasil
                End If
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            tm.Stop()
            tm.Dispose()
        End Sub
    End Class

    ''' <summary>
    ''' Answers every file dialog that opens while it lives with the given file name and its Save
    ''' button, as the user types it. Use: Using s As New Simpan(path) ... End Using.
    ''' </summary>
    Public Class Simpan
        Implements IDisposable
        Private ReadOnly tm As New Timer With {.Interval = 100}
        Private ReadOnly berkas As String

        Public Sub New(ByVal namaBerkas As String)
            berkas = namaBerkas
            If IO.File.Exists(berkas) Then IO.File.Delete(berkas)
            AddHandler tm.Tick, AddressOf Isi
            tm.Start()
        End Sub

        Private Sub Isi(sender As Object, e As EventArgs)
            Const B = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                Dim pemilik = f.GetType.GetField("owner", B)
                If pemilik Is Nothing Then Continue For
                Dim dlg = TryCast(pemilik.GetValue(f), FileDialog)
                If dlg Is Nothing Then Continue For
                CType(GetType(FileDialog).GetField("fileNameComboBox", B).GetValue(dlg), ComboBox).Text = berkas
                Klik(CType(GetType(FileDialog).GetField("openSaveButton", B).GetValue(dlg), Button))
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            tm.Stop()
            tm.Dispose()
        End Sub
    End Class

End Module
