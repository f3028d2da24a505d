' Loads table temp through BukaTabel, binds it as DataSet1 and passes the report the path of a
' logo image as parameter Xfoto before showing it in print layout.
Imports System.Data
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms

Public Class frptIPPrekap

    Private Sub frptIPPrekap_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim dtTemp As DataTable = New DataTable
        BukaTabel(dtTemp, "SELECT a,b,c,d,e,f,g,h,i,j,k FROM temp")

        Dim rds As ReportDataSource = New ReportDataSource("DataSet1", dtTemp)

        With ReportViewer1.LocalReport
            .DataSources.Clear()
            .DataSources.Add(rds)

            ' External images must be enabled for the report to load the logo from the file path
            ' given below.
            .EnableExternalImages = True
            Dim parameter As ReportParameter = New ReportParameter("Xfoto", "file:\\\" + App_Path + "\asset\LogoLanrivik.jpg")
            .SetParameters(parameter)
        End With

        ReportViewer1.Width = -AutoSize
        ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)

        ReportViewer1.RefreshReport()
    End Sub
End Class
