Public Class fRptSuperHukdis

    ' The one statement row; column a is not written by the callers.
    Private Sub fRptSuperHukdis_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dt1 As DataTable = New DataTable
        BukaTabel(dt1, "SELECT b,c,d,e,f,g,h,i,j,k,l FROM temp")

        With ReportViewer1.LocalReport
            .DataSources.Clear()
            .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", dt1))
        End With

        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
    End Sub
End Class
