Partial Public Module mSIPINTER

#Region "Grid dan tampilan"
    ''' <summary>
    ''' c1 colours the column headers, c2 the rows and c3 the selected row. A call with the grid
    ''' alone uses the colours most screens pass.
    ''' </summary>
    Public Sub GridColor(ByVal grid As DataGridView, Optional ByVal c1 As Color = Nothing, Optional ByVal c2 As Color = Nothing, Optional ByVal c3 As Color = Nothing)
        If c1.IsEmpty Then c1 = Color.FromArgb(56, 68, 79)
        If c2.IsEmpty Then c2 = Color.FromArgb(241, 242, 247)
        If c3.IsEmpty Then c3 = Color.FromArgb(56, 68, 79)
        With grid
            .EnableHeadersVisualStyles = False
            .ColumnHeadersDefaultCellStyle.BackColor = c1
            .ColumnHeadersDefaultCellStyle.ForeColor = WarnaTulisan(c1)
            .DefaultCellStyle.BackColor = c2
            .DefaultCellStyle.ForeColor = Color.Black
            .DefaultCellStyle.SelectionBackColor = c3
            .DefaultCellStyle.SelectionForeColor = WarnaTulisan(c3)
            .BackgroundColor = c2
        End With
    End Sub

    ''' <summary>
    ''' Headers and selection in c1 on white rows, every second row in c2.
    ''' </summary>
    Public Sub GridColLight(ByVal grid As DataGridView, ByVal c1 As Color, ByVal c2 As Color)
        GridColor(grid, c1, Color.White, c1)
        grid.AlternatingRowsDefaultCellStyle.BackColor = c2
    End Sub

    ''' <summary>
    ''' Colours each row by the status code in column kolom: 3 yellow, 4 red, 5 light sky blue
    ''' and 6 yellow-green. Other codes keep the grid's row colour.
    ''' </summary>
    Public Sub GridStat(ByVal grid As DataGridView, ByVal kolom As Integer)
        For i As Integer = 0 To grid.RowCount - 1
            Select Case grid.Rows(i).Cells(kolom).Value & ""
                Case "3"
                    grid.Rows(i).DefaultCellStyle.BackColor = Color.Yellow
                Case "4"
                    grid.Rows(i).DefaultCellStyle.BackColor = Color.Red
                Case "5"
                    grid.Rows(i).DefaultCellStyle.BackColor = Color.LightSkyBlue
                Case "6"
                    grid.Rows(i).DefaultCellStyle.BackColor = Color.YellowGreen
            End Select
        Next
    End Sub

    Public Sub GridColorStat(ByVal grid As DataGridView, ByVal kolom As Integer)
        GridStat(grid, kolom)
    End Sub

    ''' <summary>
    ''' Fits the grid inside its panel with a 10 pixel margin. Resize handlers call it at any
    ''' time, so it never throws.
    ''' </summary>
    Public Sub SetGridPos(ByVal wadah As Control, ByVal grid As DataGridView)
        Try
            grid.SetBounds(10, 10, Math.Max(0, wadah.ClientSize.Width - 20), Math.Max(0, wadah.ClientSize.Height - 20))
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Called right after the button's Enabled is set: c1 when enabled, c2 when disabled.
    ''' </summary>
    Public Sub BtnWarna(ByVal btn As Button, ByVal c1 As Color, ByVal c2 As Color)
        If btn.Enabled Then
            btn.BackColor = c1
        Else
            btn.BackColor = c2
        End If
    End Sub

    ''' <summary>
    ''' Places the form over the whole working area of the primary screen.
    ''' </summary>
    Public Sub SetLayar(ByVal f As Form)
        f.Top = 0
        f.Left = 0
        f.Height = Screen.PrimaryScreen.WorkingArea.Height
        f.Width = Screen.PrimaryScreen.WorkingArea.Width
    End Sub

    ''' <summary>
    ''' Shows App_Path\image\foto\[nip].JPG, the file the DRH print saves, in pic. The file is read
    ''' into memory so that it stays free for that save. With no such file, pic shows the blank
    ''' head. FixFoto tells whether pic now holds a photo.
    ''' </summary>
    Public Sub SetFoto(ByVal nip As String, ByVal pic As PictureBox)
        FixFoto = False
        pic.Image = My.Resources.BlankHead
        Try
            Dim berkas As String = Jalur(App_Path & "\image\foto\" & Trim(nip) & ".JPG")
            If Trim(nip) <> "" AndAlso System.IO.File.Exists(berkas) Then
                pic.Image = Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(berkas)))
                FixFoto = True
            End If
        Catch ex As Exception
            pic.Image = Nothing
        End Try
    End Sub

    Private Function WarnaTulisan(ByVal latar As Color) As Color
        If latar.GetBrightness > 0.6 Then Return Color.Black
        Return Color.White
    End Function
#End Region

#Region "Teks, angka dan tanggal"
    Public Function NamaBulan(ByVal bulan As Integer) As String
        Select Case bulan
            Case 1 : Return "Januari"
            Case 2 : Return "Februari"
            Case 3 : Return "Maret"
            Case 4 : Return "April"
            Case 5 : Return "Mei"
            Case 6 : Return "Juni"
            Case 7 : Return "Juli"
            Case 8 : Return "Agustus"
            Case 9 : Return "September"
            Case 10 : Return "Oktober"
            Case 11 : Return "November"
            Case 12 : Return "Desember"
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' The month as two digits, "01" to "12".
    ''' </summary>
    Public Function Bulan0(ByVal bulan As Integer) As String
        Return Format(bulan, "00")
    End Function

    ''' <summary>
    ''' A date in words, e.g. "14 Maret 2023". A value that is no date gives "".
    ''' </summary>
    Public Function SebutTanggal(ByVal tgl As Object) As String
        If IsDBNull(tgl) OrElse Not IsDate(tgl) Then Return ""
        Dim d As Date = CDate(tgl)
        Return d.Day & " " & NamaBulan(d.Month) & " " & d.Year
    End Function

    ''' <summary>
    ''' A whole number in Indonesian words, lower case, e.g. 12 gives "dua belas".
    ''' </summary>
    Public Function Terbilang(ByVal angka As Object) As String
        Dim n As Long = Int(Math.Abs(Desimal(angka)))
        If n = 0 Then Return "nol"
        Return Eja(n)
    End Function

    Private Function Eja(ByVal n As Long) As String
        Dim satuan() As String = {"", "satu", "dua", "tiga", "empat", "lima", "enam", "tujuh", "delapan", "sembilan", "sepuluh", "sebelas"}
        Dim s As String
        Select Case n
            Case Is < 12 : s = satuan(n)
            Case Is < 20 : s = satuan(n - 10) & " belas"
            Case Is < 100 : s = satuan(n \ 10) & " puluh " & Eja(n Mod 10)
            Case Is < 200 : s = "seratus " & Eja(n - 100)
            Case Is < 1000 : s = satuan(n \ 100) & " ratus " & Eja(n Mod 100)
            Case Is < 2000 : s = "seribu " & Eja(n - 1000)
            Case Is < 1000000 : s = Eja(n \ 1000) & " ribu " & Eja(n Mod 1000)
            Case Is < 1000000000 : s = Eja(n \ 1000000) & " juta " & Eja(n Mod 1000000)
            Case Is < 1000000000000 : s = Eja(n \ 1000000000) & " milyar " & Eja(n Mod 1000000000)
            Case Else : s = Eja(n \ 1000000000000) & " triliun " & Eja(n Mod 1000000000000)
        End Select
        Return Trim(s)
    End Function

    ''' <summary>
    ''' An 18-digit NIP split as birth date, CPNS month, sex and number: "yyyymmdd yyyymm s nnn".
    ''' Any other length is returned as it is.
    ''' </summary>
    Public Function PisahNIP(ByVal nip As Object) As String
        Dim s As String = Trim(nip & "")
        If Len(s) <> 18 Then Return s
        Return Mid(s, 1, 8) & " " & Mid(s, 9, 6) & " " & Mid(s, 15, 1) & " " & Mid(s, 16, 3)
    End Function

    ''' <summary>
    ''' Front title, name and back title as fullname() builds them in SQL, e.g. "Dr. Ani, S.Pd".
    ''' Empty or null parts are left out with their separator.
    ''' </summary>
    Public Function FullName(ByVal gelarDepan As Object, ByVal nama As Object, ByVal gelarBelakang As Object) As String
        Dim hasil As String = Trim(nama & "")
        Dim dpn As String = Trim(gelarDepan & "")
        Dim blk As String = Trim(gelarBelakang & "")
        If dpn <> "" Then hasil = Trim(dpn & " " & hasil)
        If blk <> "" Then
            If hasil <> "" Then hasil &= ", "
            hasil &= blk
        End If
        Return hasil
    End Function

    Public Function ToProperCase(ByVal teks As String) As String
        Return StrConv(teks & "", VbStrConv.ProperCase)
    End Function

    ''' <summary>
    ''' Upper-case reference names (education, university) as they are written in a letter:
    ''' capital initials, the rest lower case.
    ''' </summary>
    Public Function KecilinFont(ByVal teks As String) As String
        Return ToProperCase(teks)
    End Function

    ''' <summary>
    ''' Text typed into a search box, for a DataView LIKE filter: *, %, [ and ] are bracketed so
    ''' they match as typed, and single quotes are doubled so the text stays inside the literal.
    ''' </summary>
    Public Function LikeText(ByVal value As String) As String
        Dim sb As New System.Text.StringBuilder
        For Each ch As Char In Convert.ToString(value)
            If ch = "*"c OrElse ch = "%"c OrElse ch = "["c OrElse ch = "]"c Then
                sb.Append("[").Append(ch).Append("]")
            Else
                sb.Append(ch)
            End If
        Next
        Return sb.ToString().Replace("'", "''")
    End Function

    ''' <summary>
    ''' A number from text, a cell or a field. Nothing, DBNull, "" and text that is no number give 0.
    ''' </summary>
    Public Function Desimal(ByVal nilai As Object) As Decimal
        If nilai Is Nothing OrElse IsDBNull(nilai) Then Return 0
        If Not IsNumeric(nilai) Then Return 0
        Return CDec(nilai)
    End Function

    Public Function GoInt(ByVal teks As String) As Integer
        Return CInt(Desimal(teks))
    End Function

    ''' <summary>
    ''' A date from a field's value or text. An empty or invalid value gives the current time.
    ''' </summary>
    Public Function Str2date(ByVal teks As Object) As Date
        If teks Is Nothing OrElse IsDBNull(teks) OrElse Not IsDate(teks) Then Return Now
        Return CDate(teks)
    End Function
#End Region

#Region "Berkas dan web"
    ''' <summary>
    ''' The stored file name of an employee's e-file with document code kode, or "" when none is
    ''' recorded.
    ''' </summary>
    Public Function Lokasi_eFile_jen(ByVal nip As String, ByVal kode As String) As String
        Return NilaiRef("SELECT nmfile FROM efiling WHERE pns_pnsnip = @p0 AND idjendok = @p1 ORDER BY id LIMIT 1", nip, kode)
    End Function

    ''' <summary>
    ''' Downloads an uploaded e-file into App_Path\File, replacing an older copy. True when the
    ''' file is there afterwards.
    ''' </summary>
    Public Function DownloadFile(ByVal namaFile As String) As Boolean
        Dim lokasi As String = App_Path & "\File"
        Try
            If Not System.IO.Directory.Exists(lokasi) Then System.IO.Directory.CreateDirectory(lokasi)
            If System.IO.File.Exists(lokasi & "\" & namaFile) Then System.IO.File.Delete(lokasi & "\" & namaFile)
            Using klien As New System.Net.WebClient()
                klien.DownloadFile("https://files.example/s1p1nt3r/upload/" & namaFile, lokasi & "\" & namaFile)
            End Using
        Catch ex As Exception
            Return False
        End Try
        Return System.IO.File.Exists(lokasi & "\" & namaFile)
    End Function

    ''' <summary>
    ''' Opens url in the system's default browser ("default") or in the named browser program.
    ''' </summary>
    Public Sub NavigateWebURL(ByVal url As String, ByVal browser As String)
        If browser = "default" Then
            Process.Start(url)
        Else
            Process.Start(browser, url)
        End If
    End Sub
#End Region

End Module
