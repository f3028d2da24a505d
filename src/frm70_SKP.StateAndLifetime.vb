Partial Public Class frm70_SKP
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private statKontrak As Integer = 0
    Private statUrtug As Integer = 0
    Private Bulan As Integer = 0
    Private StatProg As Integer = 0
    Private statTgsTam As Integer = 0
    ''' <summary>
    ''' VB bounds are upper indexes, so this holds four values, indexes 0 to 3.
    ''' </summary>
    Dim isi(3) As Double
    Dim ArrKon(1, 1) As String
    Dim KlebihanRealisasi As Integer = 0
    Dim m_WindowState As FormWindowState = FormWindowState.Normal

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is still disposed when disposing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ' Mono validates every bound box on closing and cannot parse an empty score back into its
    ' number column, which would cancel the close; .NET closes.
    Private Sub frm70_SKP_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = False
    End Sub

End Class
