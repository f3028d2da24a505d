' Loads table temp, sorted by column a, through BukaTabel, stretches the form over the primary
' screen's working area and shows the rows as the report's DataSet1 in print layout.
Imports System.Data
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms

Public Class frptForGur

    Private Sub frptForGur_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dtTemp As DataTable = New DataTable
        BukaTabel(dtTemp, "SELECT a,b,c,d,e,f,g,h,i,j,k,l,m FROM temp ORDER BY a")

        Me.Top = 0
        Me.Left = 0
        Me.Height = Screen.PrimaryScreen.WorkingArea.Height
        Me.Width = Screen.PrimaryScreen.WorkingArea.Width

        Dim rds As ReportDataSource = New ReportDataSource("DataSet1", dtTemp)

        With ReportViewer1.LocalReport
            ' Clearing first keeps any earlier data source from staying bound alongside the new
            ' one.
            .DataSources.Clear()
            .DataSources.Add(rds)
        End With

        ReportViewer1.Width = -AutoSize
        ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)

        ReportViewer1.RefreshReport()
    End Sub
End Class
