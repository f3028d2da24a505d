Public Class frmRptFormasi

    ' a = id, b = position, c = class, d = formation, e = holders, f = need, in grid order.
    Private Sub frmRptFormasi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dt1 As DataTable = New DataTable
        BukaTabel(dt1, "SELECT a,b,c,d,e,f FROM temp")

        With ReportViewer1.LocalReport
            .DataSources.Clear()
            .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", dt1))
        End With

        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
    End Sub
End Class
