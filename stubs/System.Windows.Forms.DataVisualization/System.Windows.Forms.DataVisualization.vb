' Plain stand-in for the chart control, a renderer: Mono's own one is not implemented (it throws NotImplementedException), so this one keeps the areas, series and points that the code sets and draws them plainly.
Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum ChartColorPalette
        None = 0
        Bright
        Excel
    End Enum

    Public Enum SeriesChartType
        ''' <summary>
        ''' Column is 0 here and only three types exist; in the library the enum has many more
        ''' members and Column is not its first value, so numeric values differ.
        ''' </summary>
        Column = 0
        Spline
        Doughnut
    End Enum

    Public MustInherit Class ChartNamedElement
        Public Property Name As String = ""
    End Class

    ' Reached by place or by name.
    Public Class ChartNamedElementCollection(Of T As ChartNamedElement)
        Inherits Collection(Of T)

        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                For Each elemen As T In Me
                    If elemen.Name = name Then Return elemen
                Next
                Throw New ArgumentException("'" & name & "' tidak ada dalam koleksi.", NameOf(name))
            End Get
        End Property
    End Class

    Public Class Grid
        Public Property Enabled As Boolean = True
    End Class

    Public Class Axis
        Public ReadOnly Property MajorGrid As New Grid
    End Class

    Public Class ChartArea
        Inherits ChartNamedElement

        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
        Public Property BackColor As Color = Color.Empty
    End Class

    ' Kept, not drawn.
    Public Class Legend
        Inherits ChartNamedElement

        Public Property Enabled As Boolean = True
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
        Public Property AxisLabel As String = ""
        Public Property Color As Color = Color.Empty
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        ''' <summary>
        ''' Returns the new DataPoint itself, whereas the library's Add(params double[]) returns the
        ''' added point's index as an Integer; DataBind below relies on getting the point back.
        ''' </summary>
        Public Overloads Function Add(ParamArray y As Double()) As DataPoint
            Dim titik As New DataPoint With {.YValues = y}
            MyBase.Add(titik)
            Return titik
        End Function
    End Class

    Public Class Series
        Inherits ChartNamedElement

        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        Public Property Color As Color = Color.Empty
        Public Property ShadowOffset As Integer
        Public Property IsValueShownAsLabel As Boolean
        Public Property IsVisibleInLegend As Boolean = True
        Public Property XValueMember As String = ""
        Public Property YValueMembers As String = ""
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class Chart
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Private sedangInit As Boolean

        Public ReadOnly Property ChartAreas As New ChartNamedElementCollection(Of ChartArea)
        Public ReadOnly Property Series As New ChartNamedElementCollection(Of Series)
        Public ReadOnly Property Legends As New ChartNamedElementCollection(Of Legend)
        ''' <summary>
        ''' Starts at None, whereas the library's Chart starts at BrightPastel, which this enum
        ''' lacks; with None and no colour set, WarnaTitik falls back to its own fixed colours.
        ''' </summary>
        Public Property Palette As ChartColorPalette = ChartColorPalette.None
        Public Property DataSource As Object

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
            sedangInit = True
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            sedangInit = False
            Invalidate()
        End Sub

        ' Each series that names its YValueMembers gets one point per row of the DataSource table, in row order:
        ' Y from those columns (a null as 0), X from the XValueMember column, a number as XValue, anything else
        ' as AxisLabel. A series that names no YValueMembers keeps the points it has.
        Public Sub DataBind()
            ' Only a DataTable source is read; any other DataSource, such as a DataView or a list
            ' of objects, leaves every series as it is, while the library's DataBind binds those
            ' as well.
            Dim tabel As DataTable = TryCast(DataSource, DataTable)
            If tabel IsNot Nothing Then
                For Each s As Series In Series
                    If s.YValueMembers = "" Then Continue For
                    Dim kolomY As String() = s.YValueMembers.Split(","c)
                    s.Points.Clear()
                    For Each baris As DataRow In tabel.Rows
                        Dim y(kolomY.Length - 1) As Double
                        For i As Integer = 0 To kolomY.Length - 1
                            Dim v As Object = baris(kolomY(i).Trim())
                            If Not IsDBNull(v) Then y(i) = CDbl(v)
                        Next
                        Dim titik As DataPoint = s.Points.Add(y)
                        If s.XValueMember <> "" Then
                            Dim x As Object = baris(s.XValueMember)
                            If IsDBNull(x) Then
                            ElseIf TypeOf x Is String OrElse Not IsNumeric(x) Then
                                titik.AxisLabel = x.ToString()
                            Else
                                titik.XValue = CDbl(x)
                            End If
                        End If
                    Next
                Next
            End If
            Invalidate()
        End Sub

        ' The areas share the width; a series goes to the area it names, or to the first.
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If sedangInit OrElse ChartAreas.Count = 0 Then Return
            Dim lebar As Integer = ClientSize.Width \ ChartAreas.Count
            For i As Integer = 0 To ChartAreas.Count - 1
                Dim area As ChartArea = ChartAreas(i)
                Dim kotak As New Rectangle(i * lebar, 0, lebar, ClientSize.Height)
                If area.BackColor.A > 0 Then
                    Using kuas As New SolidBrush(area.BackColor)
                        e.Graphics.FillRectangle(kuas, kotak)
                    End Using
                End If
                For j As Integer = 0 To Series.Count - 1
                    Dim s As Series = Series(j)
                    If s.ChartArea = area.Name OrElse (i = 0 AndAlso Not ChartAreas.Any(Function(a) a.Name = s.ChartArea)) Then
                        GambarSeri(e.Graphics, area, s, j, kotak)
                    End If
                Next
            Next
        End Sub

        Private Sub GambarSeri(g As Graphics, area As ChartArea, s As Series, urutan As Integer, kotak As Rectangle)
            Dim n As Integer = s.Points.Count
            If n = 0 Then Return
            Dim tinggiHuruf As Integer = Font.Height
            Dim plot As Rectangle = Rectangle.Inflate(kotak, -4, -(tinggiHuruf + 4))
            If plot.Width <= 0 OrElse plot.Height <= 0 Then Return
            Dim nilai As Double() = s.Points.Select(Function(p) If(p.YValues Is Nothing OrElse p.YValues.Length = 0, 0, p.YValues(0))).ToArray()

            If s.ChartType = SeriesChartType.Doughnut Then
                Dim jumlah As Double = nilai.Where(Function(v) v > 0).Sum()
                If jumlah <= 0 Then Return
                Dim sisi As Integer = Math.Min(plot.Width, plot.Height)
                Dim tebal As Single = sisi / 4.0F
                Dim cincin As New RectangleF(plot.X + (plot.Width - sisi) / 2.0F + tebal / 2, plot.Y + (plot.Height - sisi) / 2.0F + tebal / 2,
                                             sisi - tebal, sisi - tebal)
                Dim mulai As Single = -90
                For k As Integer = 0 To n - 1
                    If nilai(k) <= 0 Then Continue For
                    Dim sapu As Single = CSng(360 * nilai(k) / jumlah)
                    Using pena As New Pen(WarnaTitik(s, k, urutan, True), tebal)
                        g.DrawArc(pena, cincin, mulai, sapu)
                    End Using
                    mulai += sapu
                Next
                Return
            End If

            Dim maks As Double = Math.Max(nilai.Max(), 0)
            If maks = 0 Then maks = 1
            Dim slot As Single = plot.Width / CSng(n)
            Dim dasar As Single = plot.Bottom
            Using pena As New Pen(Color.LightGray)
                If area.AxisY.MajorGrid.Enabled Then
                    For k As Integer = 0 To 4
                        Dim yGaris As Single = dasar - k * plot.Height / 4.0F
                        g.DrawLine(pena, plot.Left, yGaris, plot.Right, yGaris)
                    Next
                End If
                If area.AxisX.MajorGrid.Enabled Then
                    For k As Integer = 0 To n - 1
                        Dim xGaris As Single = plot.Left + (k + 0.5F) * slot
                        g.DrawLine(pena, xGaris, plot.Top, xGaris, dasar)
                    Next
                End If
            End Using

            Dim pusat(n - 1) As PointF
            For k As Integer = 0 To n - 1
                pusat(k) = New PointF(plot.Left + (k + 0.5F) * slot, dasar - CSng(Math.Max(nilai(k), 0) / maks * plot.Height))
            Next
            If s.ChartType = SeriesChartType.Spline Then
                If n > 1 Then
                    Using pena As New Pen(WarnaTitik(s, -1, urutan, False), 2)
                        g.DrawCurve(pena, pusat)
                    End Using
                End If
                For k As Integer = 0 To n - 1
                    Using kuas As New SolidBrush(WarnaTitik(s, k, urutan, False))
                        g.FillEllipse(kuas, pusat(k).X - 3, pusat(k).Y - 3, 6, 6)
                    End Using
                Next
            Else
                For k As Integer = 0 To n - 1
                    Using kuas As New SolidBrush(WarnaTitik(s, k, urutan, False))
                        g.FillRectangle(kuas, pusat(k).X - slot * 0.35F, pusat(k).Y, slot * 0.7F, dasar - pusat(k).Y)
                    End Using
                Next
            End If

            Using kuas As New SolidBrush(ForeColor)
                Dim tengah As New StringFormat With {.Alignment = StringAlignment.Center}
                For k As Integer = 0 To n - 1
                    Dim p As DataPoint = s.Points(k)
                    Dim label As String = If(p.AxisLabel <> "", p.AxisLabel, If(p.XValue <> 0, p.XValue.ToString(), ""))
                    g.DrawString(label, Font, kuas, New RectangleF(pusat(k).X - slot / 2, dasar + 2, slot, tinggiHuruf), tengah)
                    If s.IsValueShownAsLabel Then
                        g.DrawString(nilai(k).ToString(), Font, kuas, New RectangleF(pusat(k).X - slot / 2, pusat(k).Y - tinggiHuruf - 2, slot, tinggiHuruf), tengah)
                    End If
                Next
            End Using
        End Sub

        ' A point's own colour, else the series' colour, else the palette's: per point in a doughnut, per series otherwise.
        Private Function WarnaTitik(s As Series, k As Integer, urutan As Integer, perTitik As Boolean) As Color
            If k >= 0 AndAlso s.Points(k).Color <> Color.Empty Then Return s.Points(k).Color
            If s.Color <> Color.Empty Then Return s.Color
            Dim warna As Color()
            Select Case Palette
                Case ChartColorPalette.Bright
                    warna = {Color.Green, Color.Blue, Color.Purple, Color.Lime, Color.Fuchsia, Color.Teal}
                Case ChartColorPalette.Excel
                    warna = {Color.FromArgb(153, 153, 255), Color.FromArgb(153, 51, 102), Color.FromArgb(255, 255, 204),
                             Color.FromArgb(204, 255, 255), Color.FromArgb(102, 0, 102), Color.FromArgb(255, 128, 128)}
                Case Else
                    warna = {Color.SteelBlue, Color.DarkOrange, Color.SeaGreen, Color.Goldenrod, Color.IndianRed, Color.SlateBlue}
            End Select
            Return warna(If(perTitik, k, urutan) Mod warna.Length)
        End Function
    End Class

End Namespace
