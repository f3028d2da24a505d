' Plain stand-in for the Excel interop library: the Excel host program can't be had here, so the workbook keeps the cells the code writes and SaveAs writes them as tab-separated text.
Namespace Microsoft.Office.Interop.Excel

    Public Enum XlBordersIndex
        xlEdgeLeft = 7
        xlEdgeTop = 8
        xlEdgeBottom = 9
        xlEdgeRight = 10
        xlInsideVertical = 11
        xlInsideHorizontal = 12
    End Enum

    Public Enum XlLineStyle
        xlContinuous = 1
    End Enum

    <System.Runtime.InteropServices.ProgId("Excel.Application")>
    Public Class Application
        Private ReadOnly buku As New Workbooks

        Public Property Visible As Boolean
        Public Property DisplayAlerts As Boolean

        Public ReadOnly Property Workbooks As Workbooks
            Get
                Return buku
            End Get
        End Property

        ''' <summary>
        ''' Quit does nothing in this stub, while Excel's Quit ends the Excel application.
        ''' </summary>
        Public Sub Quit()
        End Sub
    End Class

    Public Class Workbooks
        ' A template that is missing starts an empty workbook.
        Public Function Open(Filename As String) As Workbook
            Dim wb As New Workbook
            Dim jalur As String = Berkas.Jalur(Filename)
            If File.Exists(jalur) Then
                Dim isi As String = File.ReadAllText(jalur)
                ' Only the text this stand-in writes can be read; a binary workbook starts empty.
                If isi.IndexOf(ChrW(0)) < 0 Then wb.Templat = Berkas.Baca(isi)
            End If
            Return wb
        End Function
    End Class

    Public Class Workbook
        Friend Templat As New List(Of List(Of String))
        Private ReadOnly lembar As New List(Of Worksheet)
        Private ReadOnly namaLembar As New Dictionary(Of String, Worksheet)(StringComparer.OrdinalIgnoreCase)

        ''' <summary>
        ''' A sheet name not yet seen gives a new sheet filled from the template here, while Excel
        ''' throws for a sheet that does not exist. An index such as 1 is read as the name "1", not
        ''' as a position as in Excel.
        ''' </summary>
        Public ReadOnly Property Worksheets(Index As Object) As Object
            Get
                Dim nama As String = CStr(Index)
                Dim ws As Worksheet = Nothing
                If Not namaLembar.TryGetValue(nama, ws) Then
                    ws = New Worksheet
                    For r As Integer = 0 To Templat.Count - 1
                        For c As Integer = 0 To Templat(r).Count - 1
                            If Templat(r)(c) <> "" Then ws.Cells(r + 1, c + 1) = Templat(r)(c)
                        Next
                    Next
                    namaLembar.Add(nama, ws)
                    lembar.Add(ws)
                End If
                Return ws
            End Get
        End Property

        ''' <summary>
        ''' SaveAs always writes tab-separated text, each sheet right after the other with no break
        ''' between them, whatever format Excel would choose from the file name.
        ''' </summary>
        Public Sub SaveAs(Filename As Object)
            Dim sb As New System.Text.StringBuilder
            For Each ws As Worksheet In lembar
                ws.Tulis(sb)
            Next
            File.WriteAllText(Berkas.Jalur(CStr(Filename)), sb.ToString())
        End Sub

        ''' <summary>
        ''' Close ignores SaveChanges and saves nothing, unlike Excel, which saves the workbook when
        ''' SaveChanges is True.
        ''' </summary>
        Public Sub Close(Optional SaveChanges As Object = Nothing)
        End Sub
    End Class

    Public Class Worksheet
        Private ReadOnly sel As New Dictionary(Of Integer, Dictionary(Of Integer, Object))

        Public Property Cells(RowIndex As Object, ColumnIndex As Object) As Object
            Get
                Dim baris As Dictionary(Of Integer, Object) = Nothing
                Dim nilai As Object = Nothing
                If sel.TryGetValue(CInt(RowIndex), baris) Then baris.TryGetValue(CInt(ColumnIndex), nilai)
                Return nilai
            End Get
            Set(value As Object)
                Dim r As Integer = CInt(RowIndex)
                If Not sel.ContainsKey(r) Then sel.Add(r, New Dictionary(Of Integer, Object))
                sel(r)(CInt(ColumnIndex)) = value
            End Set
        End Property

        Public Function Range(Cell1 As Object, Optional Cell2 As Object = Nothing) As Range
            Dim a As String = CStr(Cell1)
            If Cell2 IsNot Nothing AndAlso Not TypeOf Cell2 Is System.Reflection.Missing Then a &= ":" & CStr(Cell2)
            Return New Range(Me, a)
        End Function

        Default Public ReadOnly Property Item(Cell1 As Object) As Range
            Get
                Return Range(Cell1)
            End Get
        End Property

        ' Rows 1 to the last used row, columns A to the last used column, a tab between cells.
        Friend Sub Tulis(sb As System.Text.StringBuilder)
            If sel.Count = 0 Then Return
            Dim akhirKolom As Integer = 0
            For Each baris In sel.Values
                If baris.Count > 0 Then akhirKolom = Math.Max(akhirKolom, baris.Keys.Max())
            Next
            For r As Integer = 1 To sel.Keys.Max()
                For c As Integer = 1 To akhirKolom
                    If c > 1 Then sb.Append(vbTab)
                    sb.Append(Berkas.Teks(Cells(r, c)))
                Next
                sb.Append(vbCrLf)
            Next
        End Sub
    End Class

    Public Class Range
        Private ReadOnly lembar As Worksheet
        Private ReadOnly r1, c1, r2, c2 As Integer
        Private ReadOnly garis As New Borders

        Friend Sub New(ws As Worksheet, alamat As String)
            lembar = ws
            Dim bagian() As String = alamat.Split(":"c)
            Berkas.Sel(bagian(0), r1, c1)
            r2 = r1 : c2 = c1
            For i As Integer = 1 To bagian.Length - 1
                Dim r, c As Integer
                Berkas.Sel(bagian(i), r, c)
                r1 = Math.Min(r1, r) : r2 = Math.Max(r2, r)
                c1 = Math.Min(c1, c) : c2 = Math.Max(c2, c)
            Next
        End Sub

        Public ReadOnly Property Borders(Optional Index As Object = Nothing) As Object
            Get
                If Index Is Nothing Then Return garis
                Return garis(CType(Index, XlBordersIndex))
            End Get
        End Property

        ''' <summary>
        ''' Value can only be set here, while Excel's Range.Value can also be read.
        ''' </summary>
        Public WriteOnly Property Value As Object
            Set(nilai As Object)
                For r As Integer = r1 To r2
                    For c As Integer = c1 To c2
                        lembar.Cells(r, c) = nilai
                    Next
                Next
            End Set
        End Property
    End Class

    Public Class Borders
        Private ReadOnly garis As New Dictionary(Of XlBordersIndex, Border)

        Default Public ReadOnly Property Item(Index As XlBordersIndex) As Border
            Get
                If Not garis.ContainsKey(Index) Then garis.Add(Index, New Border(Index))
                Return garis(Index)
            End Get
        End Property
    End Class

    Public Class Border
        Friend ReadOnly Index As XlBordersIndex

        Friend Sub New(index As XlBordersIndex)
            Me.Index = index
        End Sub

        ''' <summary>
        ''' LineStyle is only kept here: no border is drawn, and SaveAs does not write it, unlike
        ''' Excel.
        ''' </summary>
        Public Property LineStyle As Object
    End Class

    Friend Module Berkas
        ' Paths come with backslashes; where they name nothing on this system, the slashed form is used.
        Function Jalur(p As String) As String
            If Path.DirectorySeparatorChar = "\"c OrElse p.IndexOf("\"c) < 0 OrElse File.Exists(p) Then Return p
            Dim q As String = p.Replace("\"c, "/"c)
            Dim folder As String = Path.GetDirectoryName(q)
            If File.Exists(q) OrElse (folder <> "" AndAlso Directory.Exists(folder)) Then Return q
            Return p
        End Function

        ' "B12" gives row 12, column 2.
        Sub Sel(alamat As String, ByRef baris As Integer, ByRef kolom As Integer)
            Dim a As String = alamat.Replace("$", "").Trim().ToUpperInvariant()
            Dim i As Integer = 0
            kolom = 0
            Do While i < a.Length AndAlso Char.IsLetter(a(i))
                kolom = kolom * 26 + (AscW(a(i)) - AscW("A"c) + 1)
                i += 1
            Loop
            baris = CInt(a.Substring(i))
        End Sub

        ' A cell holding a tab, a line break or a quote is quoted, its quotes doubled.
        Function Teks(nilai As Object) As String
            If nilai Is Nothing OrElse TypeOf nilai Is DBNull Then Return ""
            Dim s As String = CStr(nilai)
            If s.IndexOfAny({ControlChars.Tab, ControlChars.Cr, ControlChars.Lf, """"c}) >= 0 Then
                s = """" & s.Replace("""", """""") & """"
            End If
            Return s
        End Function

        ' Reads the text Teks and Tulis write back into rows of cells.
        Function Baca(isi As String) As List(Of List(Of String))
            Dim hasil As New List(Of List(Of String))
            Dim baris As New List(Of String)
            Dim sel As New System.Text.StringBuilder
            Dim kutip As Boolean = False
            Dim i As Integer = 0
            Do While i < isi.Length
                Dim ch As Char = isi(i)
                If kutip Then
                    If ch = """"c AndAlso i + 1 < isi.Length AndAlso isi(i + 1) = """"c Then
                        sel.Append(ch) : i += 1
                    ElseIf ch = """"c Then
                        kutip = False
                    Else
                        sel.Append(ch)
                    End If
                ElseIf ch = """"c AndAlso sel.Length = 0 Then
                    kutip = True
                ElseIf ch = ControlChars.Tab Then
                    baris.Add(sel.ToString()) : sel.Clear()
                ElseIf ch = ControlChars.Lf Then
                    baris.Add(sel.ToString()) : sel.Clear()
                    hasil.Add(baris) : baris = New List(Of String)
                ElseIf ch <> ControlChars.Cr Then
                    sel.Append(ch)
                End If
                i += 1
            Loop
            If sel.Length > 0 OrElse baris.Count > 0 Then baris.Add(sel.ToString()) : hasil.Add(baris)
            Return hasil
        End Function
    End Module

End Namespace
