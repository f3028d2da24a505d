''' <summary>
''' The module's core: the session globals, data access on the main PostgreSQL database, the local
''' report store and the attendance MySQL server, rights, the password encoding and the start.
''' </summary>
Partial Public Module mSIPINTER

#Region "Global"
    ''' <summary>
    ''' The logged-in user, filled by frmLogin: (0) NIP, (1) login name, (3) display name,
    ''' (4) unit code, (5) admin flag, (6) position, (7) unit name, (8) golongan, (9) pangkat,
    ''' (10) stored password, (11) e-mail. (2), the account's name, is read by no caller.
    ''' </summary>
    Public Pengguna() As String = Enumerable.Repeat("", 12).ToArray
    Public nipPns As String = ""
    Public Jendela As String = ""
    Public JendelaUser As String = ""
    Public Cari As String = ""
    Public CariJab() As String = Enumerable.Repeat("", 2).ToArray
    Public MySelf() As String = Enumerable.Repeat("", 4).ToArray
    Public Pegawai() As String = Enumerable.Repeat("", 4).ToArray
    Public ArrPNS() As String = Enumerable.Repeat("", 9).ToArray
    Public ArrMenu() As String
    Public Tembusan() As String = Enumerable.Repeat("", 5).ToArray
    ''' <summary>(2) the title text after "SIPINTER ", (5) the first text of the menu's footer.</summary>
    Public xSeting() As String = {"", "", "Kabupaten Lanrivik", "", "", "Sistem Informasi Pelayanan Kepegawaian Terintegrasi"}
    ''' <summary>(0) the active tab label, (4) the inactive ones.</summary>
    Public Warna() As Color = {Color.FromArgb(56, 68, 79), Color.Empty, Color.Empty, Color.Empty, Color.FromArgb(62, 91, 113)}
    Public App_Path As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
    Public LokasiSound As String = App_Path & "\asset\sound\"
    ''' <summary>The e-file base URL; callers append "/yyyy/NIP/file".</summary>
    Public xSource As String = "http://127.0.0.1/efile"
    Public ThSekarang As Integer = Year(Now)
    Public ThGaji As String = CStr(Year(Now))
    Public Ese As String = ""
    Public NipFotoCetak As String = ""
    Public FixFoto As Boolean = False
    Public MysqlConn As New MySql.Data.MySqlClient.MySqlConnection

    Private pgConn As NpgsqlConnection
    Private pgString As String
#End Region

#Region "PostgreSQL"
    ''' <summary>
    ''' The one connection to the main database, opened on first use and rebuilt when the
    ''' PgConnection setting has changed.
    ''' </summary>
    Private Function KoneksiPG() As NpgsqlConnection
        If pgConn Is Nothing OrElse pgString <> My.Settings.PgConnection Then
            If pgConn IsNot Nothing Then pgConn.Dispose()
            pgString = My.Settings.PgConnection
            pgConn = New NpgsqlConnection(pgString)
        End If
        If pgConn.State <> ConnectionState.Open Then
            pgConn.Close()
            pgConn.Open()
        End If
        Return pgConn
    End Function

    ''' <summary>
    ''' Binds values as the parameters @p0, @p1 ... of cmd. Text goes untyped, as a quoted literal
    ''' does, so the server fits it to the column; Nothing goes as NULL.
    ''' </summary>
    Private Sub Parameter(ByVal cmd As NpgsqlCommand, ByVal nilai() As Object)
        For i As Integer = 0 To nilai.Length - 1
            If TypeOf nilai(i) Is String Then
                cmd.Parameters.Add("p" & i, NpgsqlTypes.NpgsqlDbType.Unknown).Value = nilai(i)
            Else
                cmd.Parameters.AddWithValue("p" & i, If(nilai(i), DBNull.Value))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Fills table with the result of a SELECT on the main database, replacing its rows. A failure
    ''' leaves it empty. values, when given, are the query's parameters @p0, @p1 ...
    ''' </summary>
    Public Sub SetTabelPG(ByRef table As DataTable, ByVal sql As String, ByVal ParamArray nilai() As Object)
        table.Clear()
        Try
            Using cmd As New NpgsqlCommand(sql, KoneksiPG), da As New NpgsqlDataAdapter(cmd)
                Parameter(cmd, nilai)
                da.Fill(table)
            End Using
        Catch ex As Exception
            table.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' As SetTabelPG, with the columns named by label: a number word ("dua", "lima", "sebelas")
    ''' gives that many columns a, b, c ..., a number n the columns 00 to n; missing columns are
    ''' added empty. Any other label keeps the query's names.
    ''' </summary>
    Public Sub SetTabel(ByRef table As DataTable, ByVal sql As String, ByVal label As String)
        SetTabelPG(table, sql)
        Dim kata() As String = {"satu", "dua", "tiga", "empat", "lima", "enam", "tujuh", "delapan", "sembilan", "sepuluh", "sebelas", "duabelas", "tigabelas", "empatbelas", "limabelas"}
        Dim jumlah As Integer = Array.IndexOf(kata, LCase(label & "")) + 1
        If jumlah = 0 And IsNumeric(label) Then jumlah = CInt(label) + 1
        If jumlah = 0 Then Exit Sub
        For i As Integer = 0 To table.Columns.Count - 1
            table.Columns(i).ColumnName = "_" & i
        Next
        For i As Integer = 0 To Math.Max(jumlah, table.Columns.Count) - 1
            Dim nama As String = If(IsNumeric(label), Format(i, "00"), If(i < 26, ChrW(97 + i).ToString, "_" & i))
            If i < table.Columns.Count Then table.Columns(i).ColumnName = nama Else table.Columns.Add(nama)
        Next
    End Sub

    ''' <summary>
    ''' Runs a statement on the main database, with values as its parameters @p0, @p1 ... when
    ''' given; a failure is thrown to the caller.
    ''' </summary>
    Public Sub Eksekusi(ByVal sql As String, ByVal ParamArray nilai() As Object)
        Using cmd As New NpgsqlCommand(sql, KoneksiPG)
            Parameter(cmd, nilai)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Runs a statement on the main database: True when it ran. On a failure Err holds the
    ''' exception. keterangan describes the change for the reader of the call. values, when given,
    ''' are the statement's parameters @p0, @p1 ...
    ''' </summary>
    Public Function EksekusiPG(ByVal sql As String, ByVal keterangan As String, ByVal ParamArray nilai() As Object) As Boolean
        Dim gagal As Exception = Nothing
        Try
            Eksekusi(sql, nilai)
        Catch ex As Exception
            gagal = ex
        End Try
        If gagal Is Nothing Then Return True
        Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(gagal)
        Return False
    End Function

    ''' <summary>
    ''' Text for a single-quoted literal: quotes are doubled and, as the database reads backslash
    ''' escapes, backslashes too.
    ''' </summary>
    Public Function SaveSQL(ByVal s As String) As String
        Return Replace(Replace(s & "", "\", "\\"), "'", "''")
    End Function

    ''' <summary>The next id: the first column of the query's first row plus 1, or 1 without rows.</summary>
    Public Function IncrId(ByVal sql As String) As Long
        Dim t As New DataTable
        SetTabelPG(t, sql)
        If t.Rows.Count = 0 Then Return 1
        Return CLng(Val(t.Rows(0).Item(0).ToString)) + 1
    End Function

    ''' <summary>Item column of the first row of table matching filter as text, "" when none.</summary>
    Public Function FindValue(ByVal table As DataTable, ByVal filter As String, ByVal column As Integer) As String
        Dim rows() As DataRow = table.Select(filter)
        If rows.Length = 0 Then Return ""
        Return rows(0).Item(column).ToString
    End Function
#End Region

#Region "Report store"
    ''' <summary>
    ''' The local report store (SQLite) at App_Path\ReportStore, created from
    ''' App_Path\asset\report.sql when the file is missing.
    ''' </summary>
    Private Function KoneksiLokal() As SqliteConnection
        Dim berkas As String = My.Settings.ReportStore
        If Not System.IO.Path.IsPathRooted(berkas) Then berkas = App_Path & "\" & berkas
        berkas = Jalur(berkas)
        Dim baru As Boolean = Not System.IO.File.Exists(berkas)
        Dim skema As String = ""
        If baru Then skema = System.IO.File.ReadAllText(Jalur(App_Path & "\asset\report.sql"))
        Dim cn As New SqliteConnection("Data Source=" & berkas & ";Version=3")
        cn.Open()
        If baru Then
            Using cmd As New SqliteCommand(skema, cn)
                cmd.ExecuteNonQuery()
            End Using
        End If
        Return cn
    End Function

    ''' <summary>A backslash path in this system's separators.</summary>
    Private Function Jalur(ByVal p As String) As String
        Return p.Replace("\"c, System.IO.Path.DirectorySeparatorChar)
    End Function

    ''' <summary>
    ''' The statement as SQLite reads it: inside its '...' literals the MySQL-style escapes that the
    ''' callers write (MySqlHelper.EscapeString, AmanSQL) are read: \' becomes '', and \x the character x.
    ''' </summary>
    Private Function SqlLokal(ByVal sql As String) As String
        Return System.Text.RegularExpressions.Regex.Replace(sql, "'(?:''|\\[\s\S]|[^'\\])*'", Function(m) System.Text.RegularExpressions.Regex.Replace(m.Value, "\\([\s\S])", Function(x) If(x.Groups(1).Value = "'", "''", x.Groups(1).Value)))
    End Function

    ''' <summary>
    ''' Runs a statement on the local report store; Access' "DELETE * FROM" is taken as
    ''' "DELETE FROM". values, when given, are the statement's parameters @p0, @p1 ... A failure
    ''' is thrown to the caller.
    ''' </summary>
    Public Sub EntryData(ByVal sql As String, ByVal ParamArray nilai() As Object)
        sql = System.Text.RegularExpressions.Regex.Replace(sql, "^\s*DELETE\s+\*\s+FROM\s", "DELETE FROM ", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
        Using cn As SqliteConnection = KoneksiLokal(), cmd As New SqliteCommand(SqlLokal(sql), cn)
            For i As Integer = 0 To nilai.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(nilai(i), DBNull.Value))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Fills table with the result of a SELECT on the local report store, replacing its rows. A
    ''' failure leaves it empty.
    ''' </summary>
    Public Sub BukaTabel(ByRef table As DataTable, ByVal sql As String)
        table.Clear()
        Try
            Using cn As SqliteConnection = KoneksiLokal(), da As New SqliteDataAdapter(SqlLokal(sql), cn)
                da.Fill(table)
            End Using
        Catch ex As Exception
            table.Clear()
        End Try
    End Sub
#End Region

#Region "MySQL"
    ''' <summary>
    ''' open True: (re)connects MysqlConn to the given server and returns exactly
    ''' "Koneksi berhasil", or the error text. open False: closes MysqlConn.
    ''' </summary>
    Public Function ConnMySql(ByVal server As String, ByVal user As String, ByVal password As String, ByVal port As String, ByVal database As String, ByVal open As Boolean) As String
        Try
            If MysqlConn IsNot Nothing Then MysqlConn.Close()
            If Not open Then Return "Koneksi terputus"
            Dim b As New MySql.Data.MySqlClient.MySqlConnectionStringBuilder
            b.Server = server
            b.UserID = user
            b.Password = password
            b.Port = CUInt(port)
            b.Database = database
            MysqlConn = New MySql.Data.MySqlClient.MySqlConnection(b.ConnectionString)
            MysqlConn.Open()
            Return "Koneksi berhasil"
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Fills table from the attendance server through MysqlConn, replacing its rows. A failure
    ''' leaves it empty.
    ''' </summary>
    Public Sub BukaTabelMySql(ByRef table As DataTable, ByVal sql As String)
        table.Clear()
        Try
            Using da As New MySql.Data.MySqlClient.MySqlDataAdapter(sql, MysqlConn)
                da.Fill(table)
            End Using
        Catch ex As Exception
            table.Clear()
        End Try
    End Sub

    ''' <summary>Runs a statement on the attendance server; a failure is thrown to the caller.</summary>
    Public Sub EksekusiMySql(ByVal sql As String)
        Using cmd As New MySql.Data.MySqlClient.MySqlCommand(sql, MysqlConn)
            cmd.ExecuteNonQuery()
        End Using
    End Sub
#End Region

#Region "Rights and password"
    ''' <summary>True when otoritas holds exactly this operator and code; False on any failure.</summary>
    Public Function CekOtoritas(ByVal operatorName As String, ByVal kode As String) As Boolean
        Return NilaiRef("SELECT 1 FROM otoritas WHERE operator = @p0 AND kdotoritas = @p1 LIMIT 1", operatorName & "", kode & "") <> ""
    End Function

    Private ReadOnly kunciPwd() As Byte = System.Text.Encoding.ASCII.GetBytes("SIPINTER")

    ''' <summary>
    ''' The stored form of a password: its UTF-8 bytes mixed with a fixed key, as hex digits.
    ''' </summary>
    Public Function enkrippass(ByVal plain As String) As String
        Dim b() As Byte = System.Text.Encoding.UTF8.GetBytes(plain & "")
        Dim hasil As New System.Text.StringBuilder
        For i As Integer = 0 To b.Length - 1
            hasil.Append((b(i) Xor kunciPwd(i Mod kunciPwd.Length)).ToString("X2"))
        Next
        Return hasil.ToString
    End Function

    ''' <summary>The password back from enkrippass's form; "" for text not in that form.</summary>
    Public Function dekrippass(ByVal stored As String) As String
        Try
            stored = stored & ""
            If stored.Length Mod 2 <> 0 Then Return ""
            Dim b(stored.Length \ 2 - 1) As Byte
            For i As Integer = 0 To b.Length - 1
                b(i) = Byte.Parse(stored.Substring(i * 2, 2), System.Globalization.NumberStyles.HexNumber) Xor kunciPwd(i Mod kunciPwd.Length)
            Next
            Return System.Text.Encoding.UTF8.GetString(b)
        Catch ex As Exception
            Return ""
        End Try
    End Function
#End Region

#Region "Application"
    ''' <summary>Closes the connections and ends the application.</summary>
    Public Sub Matiin()
        Try
            If pgConn IsNot Nothing Then pgConn.Close()
            If MysqlConn IsNot Nothing Then MysqlConn.Close()
        Catch ex As Exception
        End Try
        Application.Exit()
    End Sub

    ''' <summary>Releases a COM object; anything else is ignored.</summary>
    Public Sub ReleaseObject(ByVal o As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(o)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>The start: the login, then the main menu.</summary>
    Public Sub Main()
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        ' Mono takes user-scoped values only from a user.config, never from SIPINTER.exe.config,
        ' so the exe's values are set here.
        Dim bagian = TryCast(System.Configuration.ConfigurationManager.GetSection("userSettings/SIPINTER.My.MySettings"), System.Configuration.ClientSettingsSection)
        If bagian IsNot Nothing Then
            For Each s As System.Configuration.SettingElement In bagian.Settings
                If s.Value.ValueXml IsNot Nothing Then My.Settings.Item(s.Name) = s.Value.ValueXml.InnerText
            Next
        End If
        If frmLogin.ShowDialog() = DialogResult.OK Then
            Application.Run(frm0_menu)
        End If
    End Sub
#End Region

End Module
