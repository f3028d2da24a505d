' Loads tables temp and temp2 through BukaTabel, binds them as two data sources of the local
' report and shows the report in print layout.
Imports System.Data
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms

Public Class fRptForGurSMP

    Private Sub fRptForGurSMP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dtTemp As DataTable = New DataTable
        Dim dtTemp2 As DataTable = New DataTable

        BukaTabel(dtTemp, "SELECT a,b,c,d,e,f,g,h,i FROM temp ORDER BY a")
        BukaTabel(dtTemp2, "SELECT a,b,c,d,e,f,g FROM temp2")

        ' The names dsFormasi and dsGuru must match the dataset names the report expects, or the
        ' report cannot bind its data.
        Dim rds As ReportDataSource = New ReportDataSource("dsFormasi", dtTemp)
        Dim rds2 As ReportDataSource = New ReportDataSource("dsGuru", dtTemp2)

        With ReportViewer1.LocalReport
            .DataSources.Clear()
            .DataSources.Add(rds)
            .DataSources.Add(rds2)
        End With

        ReportViewer1.Width = -AutoSize
        ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)

        ReportViewer1.RefreshReport()
    End Sub
End Class
