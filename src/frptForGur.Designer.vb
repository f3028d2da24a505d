<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frptForGur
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
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frptForGur))
        Me.tempBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.reportDataSet1 = New SIPINTER.reportDataSet1()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.tempTableAdapter = New SIPINTER.reportDataSet1TableAdapters.tempTableAdapter()
        CType(Me.tempBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.reportDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tempBindingSource
        '
        Me.tempBindingSource.DataMember = "temp"
        Me.tempBindingSource.DataSource = Me.reportDataSet1
        '
        'reportDataSet1
        '
        Me.reportDataSet1.DataSetName = "reportDataSet1"
        Me.reportDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource2.Name = "DataSet1"
        ReportDataSource2.Value = Me.tempBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "SIPINTER.rptForGur.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(930, 567)
        Me.ReportViewer1.TabIndex = 2
        '
        'tempTableAdapter
        '
        Me.tempTableAdapter.ClearBeforeFill = True
        '
        'frptForGur
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(930, 567)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frptForGur"
        CType(Me.tempBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.reportDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents tempBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents reportDataSet1 As SIPINTER.reportDataSet1
    Friend WithEvents tempTableAdapter As SIPINTER.reportDataSet1TableAdapters.tempTableAdapter
End Class
