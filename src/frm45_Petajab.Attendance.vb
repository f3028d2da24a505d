' Draws a five-bar attendance summary for one employee from the previous calendar month's shift
' records in MySQL. SetAbsen works out the prior month, connects with ConnMySql, loads the 31
' daily status columns with BukaTabelMySql, counts five status codes, binds the counts to Chart2
' and captions lblPresensi. ConnMySql is called a second time after the work, whether or not the
' first call succeeded.
Imports System.Data.OleDb
Imports System.Web.Services.Description
Imports Microsoft.Win32
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient
Imports MySql.Data.Types
Imports System.Security.Cryptography
Imports System.Data

Imports System.Data.Odbc
Imports System.Web.Services.Discovery
Imports System.Data.SqlClient
Imports System.Globalization.CultureInfo
Partial Public Class frm45_Petajab
    Inherits System.Windows.Forms.Form

#Region "Presensi dan Rekap Presensi"
    Private Sub SetAbsen(ByVal nipe As String)
        Dim tb As New DataTable
        Dim thn = Year(DateValue(Now))
        Dim bln = Month(DateValue(Now))
        Try

            ' The month rolls back one step, wrapping January of year Y to month 12 of year Y-1.
            If bln = 1 Then
                thn = thn - 1
                bln = 12
            Else
                bln = bln - 1
            End If
            ' Work continues only if ConnMySql returns exactly "Koneksi berhasil"; otherwise
            ' neither the chart nor the label changes.
            If ConnMySql(My.Settings.PetaJabHost, "db_user", "db_password", My.Settings.PetaJabPort, "kabupaten_absensi", True) = "Koneksi berhasil" Then
                Dim strsk As String
                ' The columns are listed in day order, so index i in the loop below is day i+1;
                ' the nip is escaped and a null nip becomes an empty string.
                strsk = "SELECT status_1,status_2,status_3,status_4,status_5,status_6,status_7,status_8,status_9,status_10,status_11,status_12,status_13,status_14,status_15,status_16,status_17,status_18,status_19,status_20,status_21,status_22,status_23,status_24,status_25,status_26,status_27,status_28,status_29,status_30,status_31 FROM com_shift_kerja WHERE thn = '" & thn & "' AND bln = '" & Bulan0(bln) & "' AND nip = '" & MySqlHelper.EscapeString(If(nipe, "")) & "'"
                BukaTabelMySql(tb, strsk)

                Dim tbPresensi As New DataTable
                tbPresensi.Columns.Add("stat", GetType(String))
                tbPresensi.Columns.Add("jml", GetType(Integer))
                Dim stat(4) As Integer
                stat(0) = 0
                stat(1) = 0
                stat(2) = 0
                stat(3) = 0
                stat(4) = 0
                ' Only the first returned row is read; with no row, no counts are added.
                If tb.Rows.Count <> 0 Then
                    ' All 31 days are read even in shorter months; any value other than 1, 2, 3, 4
                    ' or 6 (including an empty or DBNull cell, which gives "") is skipped.
                    For i = 0 To 30
                        Select Case tb.Rows(0).Item(i).ToString
                            Case "1"
                                stat(0) = stat(0) + 1
                                Exit Select
                            Case "2"
                                stat(1) = stat(1) + 1
                                Exit Select
                            Case "3"
                                stat(2) = stat(2) + 1
                                Exit Select
                            Case "4"
                                stat(3) = stat(3) + 1
                                Exit Select
                            Case "6"
                                stat(4) = stat(4) + 1
                                Exit Select
                        End Select
                    Next

                    ' Row order sets point order, which the colours below rely on; for example
                    ' codes 1,1,2,6 give Hadir 2, Terlambat 1, PC 0, TPC 0, TK 1.
                    tbPresensi.Rows.Add("Hadir", stat(0))
                    tbPresensi.Rows.Add("Terlambat", stat(1))
                    tbPresensi.Rows.Add("PC", stat(2))
                    tbPresensi.Rows.Add("TPC", stat(3))
                    tbPresensi.Rows.Add("TK", stat(4))
                End If
                ' The five rows are added together, so this holds exactly when a shift row was
                ' found.
                If tbPresensi.Rows.Count <> 0 Then
                    Chart2.DataSource = tbPresensi
                    Chart2.Series("Series1").XValueMember = "stat"
                    Chart2.Series("Series1").YValueMembers = "jml"
                    Chart2.Series("Series1").IsValueShownAsLabel = True
                    Chart2.ChartAreas(0).AxisX.MajorGrid.Enabled = False
                    Chart2.ChartAreas(0).AxisY.MajorGrid.Enabled = False
                    Chart2.ChartAreas(0).BackColor = Color.Transparent
                    Chart2.DataBind()
                    ' Points 0 to 4 exist only after DataBind with the five rows.
                    Chart2.Series(0).Points(0).Color = Color.FromArgb(108, 202, 202)
                    Chart2.Series(0).Points(1).Color = Color.FromArgb(255, 109, 96)
                    Chart2.Series(0).Points(2).Color = Color.FromArgb(248, 212, 72)
                    Chart2.Series(0).Points(3).Color = Color.FromArgb(88, 199, 242)
                    Chart2.Series(0).Points(4).Color = Color.FromArgb(34, 139, 34)

                End If
                tbPresensi = Nothing
                ' The caption is set whenever the connection succeeded, even without data.
                lblPresensi.Text = "Rekap Presensi Elektronik Bulan " & NamaBulan(bln)
            End If
            ConnMySql(My.Settings.PetaJabHost, "db_user", "db_password", My.Settings.PetaJabPort, "kabupaten_absensi", True)
        Catch ex As Exception
            tb = Nothing

        End Try
        tb = Nothing
    End Sub

#End Region
End Class
