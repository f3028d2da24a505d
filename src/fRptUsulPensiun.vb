''' <summary>
''' Fills three report datasets when the form loads. Columns a to s of temp become DataSet1, and
''' columns a to e of temp2 and temp3 become DataSet2 and DataSet3. External images are enabled so
''' the Xfoto parameter can point the report at a local file path built from App_Path and
''' NipFotoCetak. Both values, and all three tables, must be set before this form opens.
''' </summary>
Public Class fRptUsulPensiun

    ' The proposal row (temp), spouses (temp2) and children (temp3) of SetFormPensiun, with the photo
    ' saved under asset\foto as <NipFotoCetak>.JPG.
    Private Sub fRptUsulPensiun_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dt1 As DataTable = New DataTable
        Dim dt2 As DataTable = New DataTable
        Dim dt3 As DataTable = New DataTable
        BukaTabel(dt1, "SELECT a,b,c,d,e,f,g,h,i,j,k,l,m,n,o,p,q,r,s FROM temp")
        BukaTabel(dt2, "SELECT a,b,c,d,e FROM temp2")
        BukaTabel(dt3, "SELECT a,b,c,d,e FROM temp3")

        With ReportViewer1.LocalReport
            .DataSources.Clear()
            .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", dt1))
            .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet2", dt2))
            .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet3", dt3))
            .EnableExternalImages = True
            .SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("Xfoto", "file:\\\" + App_Path + "\asset\foto\" + NipFotoCetak + ".JPG"))
        End With

        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
    End Sub
End Class
