Public Class frmRptCuti

    ' The one leave-form row of SetFormCuti, with the signatories updated by frmProofUsul or frmPreprint.
    Private Sub frmRptCuti_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dt1 As DataTable = New DataTable
        BukaTabel(dt1, "SELECT a,b,c,d,e,f,g,h,i,j,k,l,m,n,o,p,q,r,s,t,u,v,w,x,y,z,aa,ab,ac,ad,ae,af,ag FROM temp")

        With ReportViewer1.LocalReport
            .DataSources.Clear()
            .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", dt1))
        End With

        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
    End Sub
End Class
