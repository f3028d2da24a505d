<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frptIPPrekap
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frptIPPrekap))
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.reportDataSet = New SIPINTER.reportDataSet()
        Me.tempBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tempTableAdapter = New SIPINTER.reportDataSetTableAdapters.tempTableAdapter()
        CType(Me.reportDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tempBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.tempBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "SIPINTER.rptIPPrekap.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1282, 503)
        Me.ReportViewer1.TabIndex = 1
        '
        'reportDataSet
        '
        Me.reportDataSet.DataSetName = "reportDataSet"
        Me.reportDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tempBindingSource
        '
        Me.tempBindingSource.DataMember = "temp"
        Me.tempBindingSource.DataSource = Me.reportDataSet
        '
        'tempTableAdapter
        '
        Me.tempTableAdapter.ClearBeforeFill = True
        '
        'frptIPPrekap
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1282, 503)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frptIPPrekap"
        Me.Text = "Laporan Indeks Profesionalitas ASN"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.reportDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tempBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents tempBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents reportDataSet As SIPINTER.reportDataSet
    Friend WithEvents tempTableAdapter As SIPINTER.reportDataSetTableAdapters.tempTableAdapter
End Class
