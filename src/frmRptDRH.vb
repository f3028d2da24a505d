''' <summary>
''' Reads four staged tables into the report's four data sets, passes the photo file as a report
''' parameter, and shows the report in print layout when the form loads. The tables and the photo
''' must be in place before the form opens, since nothing here fills them.
''' </summary>
Public Class frmRptDRH

    ' The personal data row (temp), rank history (temp2), position history (temp3) and family (temp4)
    ' staged by RptDataUtama, with the photo saved as <NipFotoCetak>.JPG.
    Private Sub frmRptDRH_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dt1 As DataTable = New DataTable
        Dim dt2 As DataTable = New DataTable
        Dim dt3 As DataTable = New DataTable
        Dim dt4 As DataTable = New DataTable
        BukaTabel(dt1, "SELECT a,b,c,d,e,f,g,h,i,j,k,l,m,n,o,p,q,r,s,t FROM temp")
        BukaTabel(dt2, "SELECT a,b,c,d,e,f,g,h,i FROM temp2")
        BukaTabel(dt3, "SELECT a,b,c,d,e,f,g FROM temp3")
        BukaTabel(dt4, "SELECT a,b,c,d,e,f,g,h FROM temp4")

        With ReportViewer1.LocalReport
            ' Clearing first leaves only the four sets added below, under the names DataSet1 to
            ' DataSet4 that the report binds to.
            .DataSources.Clear()
            .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", dt1))
            .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet2", dt2))
            .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet3", dt3))
            .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet4", dt4))
            .EnableExternalImages = True
            ' The photo is passed as a file URI; the report can show that outside file only
            ' because EnableExternalImages is set just above.
            .SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("Xfoto", New Uri(IO.Path.Combine(App_Path, "image", "foto", NipFotoCetak + ".JPG")).AbsoluteUri))
        End With

        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
    End Sub
End Class
