''' <summary>
''' Loads columns a to i of the temp table into DataSet1 and shows the local report in print layout,
''' so whatever temp holds when the form loads is what prints.
''' </summary>
Public Class fRptUsul

    ' The one cover-letter row written by frmProofUsul.
    Private Sub fRptUsul_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dt1 As DataTable = New DataTable
        BukaTabel(dt1, "SELECT a,b,c,d,e,f,g,h,i FROM temp")

        With ReportViewer1.LocalReport
            .DataSources.Clear()
            .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", dt1))
        End With

        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
    End Sub
End Class
