' Plain stand-in for the report viewer library: no report renderer can be had here, so the viewer shows each data source's rows in a grid and the parameters' values in a label.
Namespace Microsoft.Reporting.WinForms

    Public Enum DisplayMode
        Normal = 0
        PrintLayout = 1
    End Enum

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object

        Public Sub New()
        End Sub

        Public Sub New(name As String, dataSourceValue As Object)
            Me.Name = name
            Value = dataSourceValue
        End Sub
    End Class

    Public Class ReportDataSourceCollection
        Inherits Collection(Of ReportDataSource)
    End Class

    Public Class ReportParameter
        Public ReadOnly Property Name As String
        Friend ReadOnly Nilai As String

        Public Sub New(name As String, value As String)
            Me.Name = name
            Nilai = value
        End Sub
    End Class

    Public Class LocalReport
        Private ReadOnly sumber As New ReportDataSourceCollection
        Friend ReadOnly Parameter As New List(Of ReportParameter)

        Public Property ReportEmbeddedResource As String
        Public Property EnableExternalImages As Boolean

        Public ReadOnly Property DataSources As ReportDataSourceCollection
            Get
                Return sumber
            End Get
        End Property

        ' A parameter set again replaces the earlier value of the same name.
        Public Sub SetParameters(parameter As ReportParameter)
            Me.Parameter.RemoveAll(Function(p) p.Name = parameter.Name)
            Me.Parameter.Add(parameter)
        End Sub
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly laporan As New LocalReport
        Private mode As DisplayMode = DisplayMode.Normal

        Public ReadOnly Property LocalReport As LocalReport
            Get
                Return laporan
            End Get
        End Property

        Public Sub SetDisplayMode(mode As DisplayMode)
            Me.mode = mode
        End Sub

        ' Lays out, top to bottom: the parameters, then per data source its name and a grid of its rows.
        Public Sub RefreshReport()
            SuspendLayout()
            Do While Controls.Count > 0
                Controls(0).Dispose()
            Loop
            Dim isi As New List(Of Control)
            Dim teks As New List(Of String)
            For Each p As ReportParameter In laporan.Parameter
                teks.Add(p.Name & ": " & p.Nilai)
            Next
            isi.Add(New Label With {.Text = String.Join(Environment.NewLine, teks), .AutoSize = True, .Dock = DockStyle.Top})
            Dim n As Integer = laporan.DataSources.Count
            For i As Integer = 0 To n - 1
                Dim ds As ReportDataSource = laporan.DataSources(i)
                isi.Add(New Label With {.Text = ds.Name, .AutoSize = True, .Dock = DockStyle.Top})
                Dim grid As New DataGridView With {.Name = ds.Name, .ReadOnly = True, .AllowUserToAddRows = False,
                                                   .AllowUserToDeleteRows = False, .DataSource = ds.Value}
                If i = n - 1 Then
                    grid.Dock = DockStyle.Fill
                Else
                    grid.Dock = DockStyle.Top
                    grid.Height = Math.Max(100, ClientSize.Height \ n)
                End If
                isi.Add(grid)
            Next
            ' Docking takes the last-added control first, so they go in bottom to top.
            For i As Integer = isi.Count - 1 To 0 Step -1
                Controls.Add(isi(i))
            Next
            ResumeLayout()
        End Sub
    End Class

End Namespace
