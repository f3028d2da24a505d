''' <summary>
''' The login: the typed user id and password (through enkrippass) must match a web_user row. On a
''' match the session globals are filled and the dialog ends with OK.
''' </summary>
Public Class frmLogin

    ''' <summary>
    ''' The password is passed through enkrippass before comparison, and both values are bound as
    ''' parameters; connection or query errors end in the Catch with the driver's message.
    ''' </summary>
    Private Sub btnLogin_Click(sender As Object, e As EventArgs) Handles btnLogin.Click
        Dim tUser As New DataTable
        Dim tSet As New DataTable
        Try
            Using cn As New NpgsqlConnection(My.Settings.PgConnection)
                cn.Open()
                Using cmd As New NpgsqlCommand("SELECT a.user_nip, a.user_id, a.user_name, fullname(b.pns_glrdpn,b.pns_pnsnam,b.pns_glrblk), a.user_unor, a.user_flag, b.pns_namjab, d.nminsduk, c.nm_gol, c.nm_pkt, a.user_pwd, a.user_mail " & _
                                               "FROM web_user a LEFT JOIN dbpns b ON a.user_nip = b.pns_pnsnip LEFT JOIN golru c ON b.pns_golru = c.kd_gol LEFT JOIN refunkerdetil d ON b.pns_unitor = d.kdunker " & _
                                               "WHERE a.user_id = @id AND a.user_pwd = @pwd", cn)
                    cmd.Parameters.AddWithValue("id", txtUser.Text)
                    cmd.Parameters.AddWithValue("pwd", enkrippass(txtPwd.Text))
                    Using da As New NpgsqlDataAdapter(cmd)
                        da.Fill(tUser)
                    End Using
                End Using
                ' No match clears only the password, so the user id can be tried again.
                If tUser.Rows.Count = 0 Then
                    MsgBox("User ID atau password salah !", vbExclamation, "LOGIN")
                    txtPwd.Text = ""
                    txtPwd.Focus()
                    Exit Sub
                End If
                Using cmd As New NpgsqlCommand("UPDATE web_user SET user_lastlog = now() WHERE user_id = @id", cn)
                    cmd.Parameters.AddWithValue("id", txtUser.Text)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            MsgBox("Tidak dapat login: " & ex.Message, vbCritical, "LOGIN")
            Exit Sub
        End Try

        With tUser.Rows(0)
            ' Index i follows the SELECT order: 0 NIP, 1 user id, 2 account name, 3 full name, up
            ' to 11 the mail column.
            For i As Integer = 0 To 11
                Pengguna(i) = .Item(i).ToString
            Next
        End With
        ' The display name is the employee's full name, or the account's name (item 2) without one.
        If Trim(Pengguna(3)) = "" Then Pengguna(3) = Pengguna(2)
        nipPns = Pengguna(0)

        SetTabelPG(tSet, "SELECT sot as a,nipjab3 as b FROM setting")
        ' Without a setting row, xSeting(5) keeps its previous value.
        If tSet.Rows.Count <> 0 Then xSeting(5) = tSet.Rows(0).Item(1).ToString

        ' Setting DialogResult closes a form shown with ShowDialog and returns OK to its caller.
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
