Public Class frmRptPensiun

    ' The rows staged by the pension search; column l is the spelled-out reference date.
    Private Sub frmRptPensiun_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dt1 As DataTable = New DataTable
        BukaTabel(dt1, "SELECT a,b,c,d,e,f,g,h,i,j,k,l FROM temp")

        With ReportViewer1.LocalReport
            .DataSources.Clear()
            .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", dt1))
        End With

        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
    End Sub
End Class
